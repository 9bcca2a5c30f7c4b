' Reads an e-invoice as XML, either from a standalone XML file or from an XML attachment pulled
' out of a PDF, validates it, and then finds which generated invoice type it deserializes into.
' For PDFs, the path runs from ExtractZUGFeRDFileWithGDPicture through
' ValidateZUGFeRDFileWithGDPicture and HandleEmbeddedFiles to ValidateZUGFeRDDocument and
' SerializeZUGFeRDDocument. Each step receives and returns a ZugferdResult that is filled in stage
' by stage. The options fixed at construction decide which attachment names and which schema types
' are accepted. Failures surface as ZUGFeRDExecption with an error code, or as ValidationException
' carrying the validator's error list.
Imports SelviRex.Modules.Interfaces.ZUGFeRD
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Xml
Imports System.Xml.Linq
Imports System.Xml.Serialization
Imports SelviRex.Modules.Logging
Imports SelviRex.Modules.Interfaces.ZUGFeRD.Version1_0
Imports SelviRex.Modules.Interfaces.ZUGFeRD.Version2_0
Imports SelviRex.Modules.Interfaces.ZUGFeRD.Version2_1_1
Imports Newtonsoft.Json
Imports System.Text.Encoding
Imports SelviRex.Modules.Interfaces.ZUGFeRD.Version2_2_FacturX
Imports SelviRex.Modules.Interfaces.ZUGFeRD.Version2_3_FacturX
Imports SelviRex.Modules.Interfaces.ZUGFeRD.Version2_3_3_FacturX
Imports SelviRex.Modules.Interfaces.UBL_21_Invoice
Imports SelviRex.Modules.Interfaces.UBL_21_CreditNote

Namespace Global.SelviRex.Modules.Interfaces


    ''' <summary>
    ''' Holds the options and the derived list of accepted attachment names; both are set once in
    ''' the constructor and never change afterwards.
    ''' </summary>
    Public Class ZUGFeRDInterface
        Private ReadOnly _logConfig As LogConfig
        Private ReadOnly _logger As Logger
        ''' <summary>
        ''' Never Nothing after construction, because a default ZugferdOptions is substituted;
        ''' ApplyFilenameOptions and SerializeZUGFeRDDocument both read it.
        ''' </summary>
        Private ReadOnly _Options As ZugferdOptions
        Private ReadOnly _Validator As Validator


        ''' <summary>
        ''' Both are built from the same log config in the constructor and exposed read-only.
        ''' </summary>
        Public ReadOnly Property FileGroup As FileGroups
        Public ReadOnly Property PropertyValues As PropertyValues
        ''' <summary>
        ''' Options must be resolved before ApplyFilenameOptions runs, since that method reads them
        ''' to build AllowedFilenames. A failed license registration is only logged, so construction
        ''' still succeeds.
        ''' </summary>
        Public Sub New(pLogConfig As LogConfig, pGDPictureKey As String, Optional pOptions As ZugferdOptions = Nothing)
            _logConfig = pLogConfig
            _logger = _logConfig.GetLogger()
            _Validator = New Validator(_logConfig)

            If pOptions Is Nothing Then
                _Options = New ZugferdOptions
            Else
                _Options = pOptions
            End If

            ApplyFilenameOptions(_Options)

            FileGroup = New FileGroups(_logConfig)
            PropertyValues = New PropertyValues(_logConfig)

            'Register GDpicture Key
            Try
                Dim LicenseManager As New GdPicture14.LicenseManager()
                LicenseManager.RegisterKEY(pGDPictureKey)
            Catch ex As Exception
                _logger.Warn("GDPicture License could not be registered!")
                _logger.Error(ex)
            End Try
        End Sub

        ''' <summary>
        ''' By default, every filename and every ZUGFeRD/Factur-X schema family is accepted, while
        ''' the UBL types stay off until AllowPeppol_3_x_Schema is set.
        ''' </summary>
        Public Class ZugferdOptions
            Public Property AllowFacturX_Filename As Boolean = True
            Public Property AllowXRechnung_Filename As Boolean = True
            Public Property AllowZugferd_1_0_Schema As Boolean = True
            Public Property AllowZugferd_2_x_Schema As Boolean = True
            Public Property AllowZugferd_2_3_x_Schema As Boolean = True
            Public Property AllowPeppol_3_x_Schema As Boolean = False
        End Class

        ''' <summary>
        ''' Specification values are stored in ZugferdResult.Specification and matched by
        ''' FilterPropertyMap; several schema versions share one specification, so all three 2.0 to
        ''' 2.2 types map to ZUGFERD_2x.
        ''' </summary>
        Public Const ZUGFERD_SPEC_DEFAULT As String = "DEFAULT"
        Public Const ZUGFERD_SPEC_10 As String = "ZUGFERD_10"
        Public Const ZUGFERD_SPEC_2x As String = "ZUGFERD_2x"
        Public Const ZUGFERD_SPEC_2_3x As String = "ZUGFERD_2_3x"
        Public Const UBL_SPEC_21 As String = "UBL_21"
        ''' <summary>
        ''' Schema labels are recorded in ZugferdResult.UsedXMLSchema to tell which exact generated
        ''' type matched the document.
        ''' </summary>
        Public Const XMLSCHEMA_ZUGFERD_10 As String = "Version1_0"
        Public Const XMLSCHEMA_ZUGFERD_20 As String = "Version2_0"
        Public Const XMLSCHEMA_ZUGFERD_211 As String = "Version2_1_1"
        Public Const XMLSCHEMA_ZUGFERD_22 As String = "Version2_2_FacturX"

        Public Const XMLSCHEMA_ZUGFERD_23 As String = "Version2_3_FacturX"
        Public Const XMLSCHEMA_ZUGFERD_233 As String = "Version2_3_3_FacturX"

        Public Const XMLSCHEMA_UBL_21_INVOICE As String = "UBL2_1_INVOICE"
        Public Const XMLSCHEMA_UBL_21_CREDITNOTE As String = "UBL2_1_CREDITNOTE"

        ''' <summary>
        ''' Candidate values for ZugferdResult.ReceiptFileType; this class itself never assigns that
        ''' property.
        ''' </summary>
        Public Const RECEIPT_TYPE_XML As String = "XML"
        Public Const RECEIPT_TYPE_PDF As String = "PDF"

        ''' <summary>
        ''' Pairs a type for XmlSerializer with the specification and schema labels to record when
        ''' that type deserializes the document.
        ''' </summary>
        Private Class AllowedType
            Public SchemaType As Type
            Public Specification As String
            Public XMLSchema As String
        End Class

        Public Enum ErrorType
            NoValidFile
            NoZugferd
            NoValidZugferd
            MissingProperties
            UnsupportedFormat
            FileTooBig
            UnknownError
            NotInUse
        End Enum

        ''' <summary>
        ''' Names are stored upper-cased and compared against FileName.ToUpper, so the match ignores
        ''' case: an attachment named "Factur-X.XML" becomes "FACTUR-X.XML" and matches.
        ''' </summary>
        Private ReadOnly ValidFilenames As List(Of String) = New List(Of String) From {"ZUGFeRD-invoice.xml".ToUpper, "xrechnung.xml".ToUpper, "factur-x.xml".ToUpper}
        ''' <summary>
        ''' Subset of ValidFilenames left after the options are applied; HandleEmbeddedFiles uses it
        ''' to reject known but disabled names.
        ''' </summary>
        Private AllowedFilenames As List(Of String) = New List(Of String)

        ''' <summary>
        ''' Except builds a new list, so ValidFilenames itself is never altered; if no option
        ''' disables a name, AllowedFilenames is simply the same list instance. With
        ''' AllowFacturX_Filename off, the result is the ZUGFeRD and XRechnung names only. The
        ''' ZUGFeRD name cannot be disabled here.
        ''' </summary>
        Private Sub ApplyFilenameOptions(pOptions As ZugferdOptions)
            Dim lList = ValidFilenames
            If Not pOptions.AllowFacturX_Filename Then lList = lList.Except(New List(Of String) From {"factur-x.xml".ToUpper}).ToList
            If Not pOptions.AllowXRechnung_Filename Then lList = lList.Except(New List(Of String) From {"xrechnung.xml".ToUpper}).ToList

            AllowedFilenames = lList
        End Sub

        ''' <summary>
        ''' Returns a Map of XMLItemProperties containing only the entries for the specific Zugferd Specification given in ZugferdSpecification
        ''' </summary>
        ''' <param name="pPropertyMapList">List of Items to be filtered</param>
        Public Function FilterPropertyMap(pPropertyMapList As List(Of XmlItemProperty), pSpecification As String) As Dictionary(Of String, XmlItemProperty)
            _logger.Debug("Filtering Property map list for Specification [{0}]", pSpecification)
            ' Only specification 1.0 also pulls in DEFAULT entries. For a map holding A
            ' (ZUGFERD_10), B (DEFAULT) and C (ZUGFERD_2x), asking for ZUGFERD_10 yields A and B,
            ' while asking for ZUGFERD_2x yields only C.
            If pSpecification = ZUGFERD_SPEC_10 Then

                Try
                    _logger.Debug("Special Case [{0}], including [{1}]", ZUGFERD_SPEC_10, ZUGFERD_SPEC_DEFAULT)
                    ' The count only feeds the debug log; the dictionary below filters the list
                    ' again.
                    Dim lPropertyCount = pPropertyMapList.Where(Function(x) x.Specification = pSpecification Or x.Specification = ZUGFERD_SPEC_DEFAULT).Count
                    _logger.Debug("Property map list contains [{0}] elements for specification [{1}]", lPropertyCount, pSpecification)
                    ' Keys are XMLPath, so two selected entries with the same path make
                    ' ToDictionary throw; the catch logs it and the method returns Nothing instead
                    ' of a partial map.
                    Return pPropertyMapList.Where(Function(kv) kv.Specification = pSpecification Or kv.Specification = ZUGFERD_SPEC_DEFAULT).ToDictionary(Of String, XmlItemProperty)(Function(kv) kv.XMLPath, Function(kv) kv)
                Catch ex As Exception
                    _logger.Error(ex)
                End Try
            Else
                Try
                    Dim lPropertyCount = pPropertyMapList.Where(Function(x) x.Specification = pSpecification).Count
                    _logger.Debug("Property map list contains [{0}] elements for specification [{1}]", lPropertyCount, pSpecification)
                    Return pPropertyMapList.Where(Function(kv) kv.Specification = pSpecification).ToDictionary(Of String, XmlItemProperty)(Function(kv) kv.XMLPath, Function(kv) kv)
                Catch ex As Exception
                    _logger.Error(ex)
                End Try
            End If

            ' Reached only after one of the catches above, so callers must handle Nothing.
            Return Nothing
        End Function

        ''' <summary>
        ''' Returns a deserialized eInvoice read from an XML file
        ''' </summary>
        ''' <param name="oFileInfo"></param>
        Public Function GetSerializedXMLContentFromFile(oFileInfo As FileInfo) As ZugferdResult
            ' Reads the whole file into memory and parses it as XML. Unlike the PDF path, the file
            ' name is not checked against the allowed names. Any parse or read failure becomes
            ' UnsupportedFerdException.
            Dim lZugferdResult As ZugferdResult = New ZugferdResult
            Dim lErrorText = String.Empty
            Try
                Dim fileSize As Integer = CInt(oFileInfo.Length)
                Dim lFileContentBinaryBuffer = File.ReadAllBytes(oFileInfo.FullName)

                ' Wrapping the bytes in an EmbeddedFile gives the standalone XML the same shape
                ' the PDF attachments have.
                Dim lEmbeddedFile As New PDFEmbeds.EmbeddedFile With {.FileName = oFileInfo.Name, .FileContents = lFileContentBinaryBuffer}
                Using lStream = New MemoryStream(lEmbeddedFile.FileContents)
                    lZugferdResult = New ZUGFeRDInterface.ZugferdResult With {
                        .DataFileName = lEmbeddedFile.FileName,
                        .XElementObject = XElement.Load(lStream)
                    }
                End Using
            Catch ex As Exceptions.ZUGFeRDExecption
                ' Lets an already coded ZUGFeRDExecption pass without being replaced by the
                ' generic code below.
                Throw ex
            Catch ex As Exception
                _logger.Error(ex)
                Throw New Exceptions.ZUGFeRDExecption(ErrorCodes.UnsupportedFerdException, "Datei ist eine ungültige XML Datei.")
            End Try

            ' The loaded XML is validated first, and only a document without errors goes on to
            ' deserialization.
            lZugferdResult = ValidateZUGFeRDDocument(lZugferdResult)
            ' ValidationErrors starts as an empty list in ZugferdResult, so Any reports only
            ' errors the validator added; deserialization is skipped whenever errors exist.
            If lZugferdResult.ValidationErrors.Any Then
                Throw New Exceptions.ValidationException With {.ValidationErrors = lZugferdResult.ValidationErrors}
            Else
                Return SerializeZUGFeRDDocument(lZugferdResult)
            End If

        End Function

        ''' <summary>
        ''' Same extract, validate and deserialize sequence as the stream overload, but without
        ''' logging each validation error.
        ''' </summary>
        Public Function ExtractZUGFeRDFileWithGDPicture(Path As String) As ZugferdResult
            Dim lResult As ZugferdResult = ValidateZUGFeRDFileWithGDPicture(Path)
            lResult = ValidateZUGFeRDDocument(lResult)
            If lResult.ValidationErrors.Any Then
                Throw New Exceptions.ValidationException With {.ValidationErrors = lResult.ValidationErrors}
            Else
                Return SerializeZUGFeRDDocument(lResult)
            End If
        End Function

        ''' <summary>
        ''' Before throwing, each validation error is written to the Info log with its field, value
        ''' and message.
        ''' </summary>
        Public Function ExtractZUGFeRDFileWithGDPicture(Stream As Stream) As ZugferdResult
            Dim lResult As ZugferdResult = ValidateZUGFeRDFileWithGDPicture(Stream)
            lResult = ValidateZUGFeRDDocument(lResult)
            If lResult.ValidationErrors.Any Then
                _logger.Info("Validation found [{0}] errors", lResult.ValidationErrors.Count)
                lResult.ValidationErrors.ForEach(
                    Sub(e)
                        _logger.Info("Field [{0}] with value [{1}] has error: [{2}]", e.ElementName, e.ElementValue, e.ErrorMessage)
                    End Sub
                )
                Throw New Exceptions.ValidationException With {.ValidationErrors = lResult.ValidationErrors}
            Else
                Return SerializeZUGFeRDDocument(lResult)
            End If
        End Function

        ''' <summary>
        ''' Extraction is limited to attachments matching "xml", and HandleEmbeddedFiles then picks
        ''' the invoice XML from them. Non-ZUGFeRD exceptions are logged and rethrown as they are.
        ''' </summary>
        Public Function ValidateZUGFeRDFileWithGDPicture(pStream As Stream) As ZugferdResult
            Dim lPDF As New PDFEmbeds(_logConfig)

            Try
                Dim extractResults = lPDF.Extract(pStream, New List(Of String) From {"xml"})
                Return HandleEmbeddedFiles(extractResults)
            Catch ex As Exceptions.ZUGFeRDExecption
                Throw ex
            Catch ex As System.Exception
                _logger.Warn("Error while validating eInvoice file with GDPicture")
                _logger.Error(ex)
                Throw ex
            End Try
        End Function

        Public Function ValidateZUGFeRDFileWithGDPicture(pPath As String) As ZugferdResult
            Dim lPDF As New PDFEmbeds(_logConfig)

            Try
                Dim extractResults = lPDF.Extract(pPath, New List(Of String) From {"xml"})
                Return HandleEmbeddedFiles(extractResults)
            Catch ex As Exceptions.ZUGFeRDExecption
                Throw ex
            Catch ex As System.Exception
                _logger.Warn("Error while validating eInvoice file with GDPicture")
                _logger.Error(ex)
                Throw ex
            End Try
        End Function

        ''' <summary>
        ''' Checks run in a fixed order so the error tells the cases apart: no XML attachment at
        ''' all, no attachment with a known invoice name, or a known name that the options disabled.
        ''' For example, a PDF whose only attachment is factur-x.xml, with AllowFacturX_Filename
        ''' off, passes the second check and fails the third, and that error carries the name
        ''' "factur-x.xml".
        ''' </summary>
        Private Function HandleEmbeddedFiles(pResults As List(Of PDFEmbeds.EmbeddedFile)) As ZugferdResult
            If pResults Is Nothing OrElse pResults.Count = 0 Then
                Throw New Exceptions.ZUGFeRDExecption(ErrorCodes.InvalidFerdNoXMLAttachmentFound, "Die Datei ist keine gültige ZUGFeRD-Datei, es wurde kein passender XML-Anhang gefunden.")
            End If

            ' If several attachments qualify, the first one in the extracted order is taken.
            Dim lValidFile As PDFEmbeds.EmbeddedFile = pResults.Where(Function(f) ValidFilenames.Contains(f.FileName.ToUpper)).FirstOrDefault
            If lValidFile Is Nothing Then
                Throw New Exceptions.ZUGFeRDExecption(ErrorCodes.InvalidFerdNoXMLAttachmentFound, "Die Datei ist keine ZUGFeRD Datei, weil keine passende XML-Datei gefunden wurde.")
            End If

            Dim lAllowedFile As PDFEmbeds.EmbeddedFile = pResults.Where(Function(f) AllowedFilenames.Contains(f.FileName.ToUpper)).FirstOrDefault
            If lAllowedFile Is Nothing Then
                Throw New Exceptions.ZUGFeRDExecption(ErrorCodes.InvalidFerdNoXMLAttachmentFound, "Datei enthält einen XML-Anhang mit einem ungültigen Dateinamen.", lValidFile.FileName)
            End If

            Dim lResult As ZugferdResult
            Try
                Using lStream = New MemoryStream(lAllowedFile.FileContents)
                    lResult = New ZUGFeRDInterface.ZugferdResult With {
                        .DataFileName = lAllowedFile.FileName,
                        .XElementObject = XElement.Load(lStream)
                    }
                End Using
            Catch ex As Exceptions.ZUGFeRDExecption
                Throw ex
            Catch ex As Exception
                _logger.Error(ex)
                ' An allowed attachment that is not well-formed XML ends here with
                ' InvalidFerdException.
                Throw New Exceptions.ZUGFeRDExecption(ErrorCodes.InvalidFerdException, "XML-Datei konnte nicht gelesen werden.")
            End Try

            Return lResult
        End Function

        ''' <summary>
        ''' Delegates to Validator; callers continue with the returned result, not the one passed
        ''' in.
        ''' </summary>
        Public Function ValidateZUGFeRDDocument(pResult As ZugferdResult) As ZUGFeRDInterface.ZugferdResult
            Return _Validator.ValidateZUGFeRDDocument(pResult)
        End Function

        ''' <summary>
        ''' Builds the candidate types in a fixed order from the options: 1.0, then 2.0, 2.1.1 and
        ''' 2.2, then 2.3.3 before 2.3, and finally UBL Invoice and CreditNote. Each candidate is
        ''' tried in turn, and the first that deserializes without throwing wins. XmlSerializer
        ''' throws when the root element or namespace does not fit, so the order decides among types
        ''' that accept the same root.
        ''' </summary>
        Public Function SerializeZUGFeRDDocument(pResult As ZugferdResult) As ZugferdResult

            Try
                Dim lXmlReader As XmlReader
                Dim lSchemaObject = Nothing
                Dim lSpecification As String = Nothing
                Dim lXMLSchema As String = Nothing

                Dim lAllowedTypes As New List(Of AllowedType)

                If _Options.AllowZugferd_1_0_Schema Then
                    lAllowedTypes.Add(New AllowedType With {.SchemaType = GetType(ZUGFeRD.Version1_0.CrossIndustryDocumentType), .Specification = ZUGFERD_SPEC_10, .XMLSchema = XMLSCHEMA_ZUGFERD_10})

                End If

                If _Options.AllowZugferd_2_x_Schema Then
                    lAllowedTypes.AddRange(New List(Of AllowedType) From {
                        New AllowedType() With {.SchemaType = GetType(ZUGFeRD.Version2_0.CrossIndustryInvoiceType), .Specification = ZUGFERD_SPEC_2x, .XMLSchema = XMLSCHEMA_ZUGFERD_20},
                        New AllowedType() With {.SchemaType = GetType(ZUGFeRD.Version2_1_1.CrossIndustryInvoiceType), .Specification = ZUGFERD_SPEC_2x, .XMLSchema = XMLSCHEMA_ZUGFERD_211},
                        New AllowedType() With {.SchemaType = GetType(ZUGFeRD.Version2_2_FacturX.CrossIndustryInvoiceType), .Specification = ZUGFERD_SPEC_2x, .XMLSchema = XMLSCHEMA_ZUGFERD_22}
                    })
                End If

                If _Options.AllowZugferd_2_3_x_Schema Then
                    lAllowedTypes.AddRange(New List(Of AllowedType) From {
                        New AllowedType() With {.SchemaType = GetType(ZUGFeRD.Version2_3_3_FacturX.CrossIndustryInvoiceType), .Specification = ZUGFERD_SPEC_2_3x, .XMLSchema = XMLSCHEMA_ZUGFERD_233},
                        New AllowedType() With {.SchemaType = GetType(ZUGFeRD.Version2_3_FacturX.CrossIndustryInvoiceType), .Specification = ZUGFERD_SPEC_2_3x, .XMLSchema = XMLSCHEMA_ZUGFERD_23}
                    })
                End If

                If _Options.AllowPeppol_3_x_Schema Then
                    lAllowedTypes.AddRange(New List(Of AllowedType) From {
                        New AllowedType() With {.SchemaType = GetType(UBL_21_Invoice.InvoiceType), .Specification = UBL_SPEC_21, .XMLSchema = XMLSCHEMA_UBL_21_INVOICE},
                        New AllowedType() With {.SchemaType = GetType(UBL_21_CreditNote.CreditNoteType), .Specification = UBL_SPEC_21, .XMLSchema = XMLSCHEMA_UBL_21_CREDITNOTE}
                    })
                End If

                ' A new reader is created from the XElement for each attempt, because a failed
                ' attempt leaves its reader partly consumed.
                For Each lAllowedType In lAllowedTypes
                    Dim lAllowedTypeName = lAllowedType.SchemaType.FullName
                    Dim lSerializer = New XmlSerializer(lAllowedType.SchemaType)
                    _logger.Debug("Trying Type [{0}]", lAllowedTypeName)
                    Try
                        lXmlReader = pResult.XElementObject.CreateReader
                        lSchemaObject = lSerializer.Deserialize(lXmlReader)
                        lSpecification = lAllowedType.Specification
                        lXMLSchema = lAllowedType.XMLSchema
                        _logger.Debug("Serializing with type [{0}] succeeded", lAllowedTypeName)
                        Exit For
                    Catch ex As Exception
                        _logger.Debug("Serializing with type [{0}] failed", lAllowedTypeName)
                        _logger.Debug(ex.Message)
                        If Not IsNothing(ex.InnerException) Then
                            _logger.Debug(ex.InnerException.Message)
                        End If
                    End Try
                Next

                ' Also reached when every schema option is off, because the candidate list is then
                ' empty and nothing is tried.
                If lSchemaObject Is Nothing Then
                    Throw New Exceptions.ZUGFeRDExecption(ErrorCodes.UnsupportedFerdException, "Unsupported Format")
                Else
                    ' The input result itself is updated and returned, so SchemaObject's runtime
                    ' type is the SchemaType whose labels are recorded alongside it.
                    pResult.Specification = lSpecification
                    pResult.UsedXMLSchema = lXMLSchema
                    pResult.SchemaObject = lSchemaObject
                    Return pResult
                End If

            Catch ex As Exceptions.ZUGFeRDExecption
                _logger.Error(ex)
                Throw ex
            Catch ex As Exception
                _logger.Error(ex)
                Dim lErrorMessage As String = "Datei ist eine ungültige Datei oder das Format wird nicht unterstüzt, oder das Format ist deaktiviert."
                Throw New Exceptions.ZUGFeRDExecption(ErrorCodes.UnsupportedFerdException, lErrorMessage)
            End Try
        End Function

        ''' <summary>
        ''' Filled in stages: DataFileName and XElementObject at load time, ValidationErrors by the
        ''' validator, and Specification, UsedXMLSchema and SchemaObject by
        ''' SerializeZUGFeRDDocument.
        ''' </summary>
        Public Class ZugferdResult
            Public Property DataFileName As String

            ''' <summary>
            ''' The Xml Documents of the eInvoice
            ''' </summary>
            Public Property XElementObject As XElement
            ''' <summary>
            ''' Typed as Object because it holds whichever generated invoice type matched;
            ''' UsedXMLSchema tells which one.
            ''' </summary>
            Public Property SchemaObject As Object

            Public Property Specification As String
            Public Property UsedXMLSchema As String
            Public Property ReceiptFileType As String

            Public Property ValidationErrors As List(Of ZugferdValidationError) = New List(Of ZugferdValidationError)
        End Class

        ''' <summary>
        ''' One entry per validation finding, with the element's name and value and a message in
        ''' English plus a German one.
        ''' </summary>
        Public Class ZugferdValidationError
            Public ElementName As String
            Public ElementValue As String
            Public ErrorMessage As String
            Public ErrorMessageDE As String
        End Class
    End Class

End Namespace
