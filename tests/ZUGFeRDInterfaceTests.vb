Imports System.Text
Imports SelviRex.Modules.Interfaces.ZUGFeRD

Public Class ZUGFeRDInterfaceTests
    Private Shared ReadOnly DataFolder As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data")
    ''' <summary>
    ''' Read once for the class. Tests that alter the invoice work on a decoded string copy, so
    ''' these bytes stay unchanged.
    ''' </summary>
    Private Shared ReadOnly Invoice As Byte() = File.ReadAllBytes(Path.Combine(DataFolder, "invoice-cii.xml"))

    Private Shared Function NewInterface(Optional Options As ZUGFeRDInterface.ZugferdOptions = Nothing) As ZUGFeRDInterface
        ' Options left as Nothing give the interface its defaults. The tests below show that the
        ' defaults accept a factur-x.xml attachment and the CII 2.x types but refuse UBL.
        Return New ZUGFeRDInterface(TestLog.Config, "no-key", Options)
    End Function

    Private Shared Function TempFile(Name As String, Contents As Byte()) As String
        ' A fresh GUID prefix keeps files from repeated or parallel tests apart, while the given
        ' name stays at the end so its extension survives.
        Dim oPath = Path.Combine(Path.GetTempPath(), "selvirex-tests", Guid.NewGuid().ToString("N") & "-" & Name)
        File.WriteAllBytes(oPath, Contents)
        Return oPath
    End Function

    Private Shared Function Prop(Path As String, Column As String, Specification As String, Optional Grouped As Boolean = False) As XmlItemProperty
        ' All entries share table T. Only grouped entries get the POS group scope, which yields
        ' one value per line item.
        Return New XmlItemProperty With {.XMLPath = Path, .TableColumn = Column, .TableName = "T", .Specification = Specification, .IsGrouped = Grouped, .GroupScope = If(Grouped, "POS", Nothing)}
    End Function

    Private Shared Function Fails(Of T As Exception)(Action As Action) As T
        ' Taking an Action lets callers pass Sub lambdas that call functions and drop their
        ' results. The typed exception is returned so its fields can be checked.
        Return Assert.Throws(Of T)(Sub() Action())
    End Function

    <Fact>
    Public Sub PdfByPathAndStream_IsReadAndItsValuesMapped()
        Dim oInterface = NewInterface()
        Dim oPdf = TestPdf.Build(TestPdf.Attachment("factur-x.xml", Invoice))
        Dim oByPath = oInterface.ExtractZUGFeRDFileWithGDPicture(TempFile("invoice.pdf", oPdf))
        ' The same bytes go in once as a temp file path and once as a stream, and both results
        ' must match.
        Dim oByStream = oInterface.ExtractZUGFeRDFileWithGDPicture(New MemoryStream(oPdf))

        For Each oResult In {oByPath, oByStream}
            Assert.Equal("factur-x.xml", oResult.DataFileName)
            ' The sample also deserializes into the 2.1.1, 2.2, 2.3 and 2.3.3 types. Yet under the
            ' defaults the 2.x spec with the 2.0 schema is reported, so 2.0 is the type chosen.
            Assert.Equal(ZUGFeRDInterface.ZUGFERD_SPEC_2x, oResult.Specification)
            Assert.Equal(ZUGFeRDInterface.XMLSCHEMA_ZUGFERD_20, oResult.UsedXMLSchema)
            Assert.IsType(Of Version2_0.CrossIndustryInvoiceType)(oResult.SchemaObject)
        Next

        ' The third entry shares the first one's path but carries the 2.3 spec, so filtering for
        ' 2.x drops it. Had it stayed, the duplicate path would make the map Nothing, as the last
        ' test shows.
        Dim oMap = oInterface.FilterPropertyMap(New List(Of XmlItemProperty) From {
            Prop("ExchangedDocument.ID.Value", "INVOICE_NUMBER", ZUGFeRDInterface.ZUGFERD_SPEC_2x),
            Prop("SupplyChainTradeTransaction.IncludedSupplyChainTradeLineItem.SpecifiedTradeProduct.Name.Value", "POSITION_NAME", ZUGFeRDInterface.ZUGFERD_SPEC_2x, True),
            Prop("ExchangedDocument.ID.Value", "OTHER", ZUGFeRDInterface.ZUGFERD_SPEC_2_3x)}, oByPath.Specification)
        ' Besides the invoice number, the grouped path yields one value per line item, two here.
        ' The results are sorted so their order does not matter.
        Dim oValues = oInterface.PropertyValues.CheckPropertyValues(oByPath.SchemaObject, oMap, "M1").ValidProperties

        Assert.Equal({"INVOICE_NUMBER=RE-2024-0815", "POSITION_NAME=Kugelschreiber blau", "POSITION_NAME=Notizblock A5"},
                     oValues.Select(Function(v) $"{v.TableColumn}={v.Value}").OrderBy(Function(s) s).ToArray())
    End Sub

    <Fact>
    Public Sub XmlFile_IsRead()
        Dim oResult = NewInterface().GetSerializedXMLContentFromFile(New FileInfo(Path.Combine(DataFolder, "invoice-cii.xml")))
        ' DataFileName holds the file name without its folder.
        Assert.Equal("invoice-cii.xml", oResult.DataFileName)
        Assert.Equal(ZUGFeRDInterface.XMLSCHEMA_ZUGFERD_20, oResult.UsedXMLSchema)
    End Sub

    <Fact>
    Public Sub BadAttachmentsAndContents_AreRefused()
        Dim oInterface = NewInterface()

        ' A PDF with no embedded file gets the same error code as one whose attachment name is not
        ' accepted.
        Dim oNoAttachment = Fails(Of Exceptions.ZUGFeRDExecption)(Sub() oInterface.ExtractZUGFeRDFileWithGDPicture(New MemoryStream(TestPdf.Build())))
        Assert.Equal(ErrorCodes.InvalidFerdNoXMLAttachmentFound, oNoAttachment.ErrorCode)

        Dim oOtherName = Fails(Of Exceptions.ZUGFeRDExecption)(Sub() oInterface.ExtractZUGFeRDFileWithGDPicture(New MemoryStream(TestPdf.Build(TestPdf.Attachment("invoice.xml", Invoice)))))
        Assert.Equal(ErrorCodes.InvalidFerdNoXMLAttachmentFound, oOtherName.ErrorCode)
        ' When no accepted attachment name is found, FileName stays Nothing.
        Assert.Null(oOtherName.FileName)

        Dim oNoFacturX = NewInterface(New ZUGFeRDInterface.ZugferdOptions With {.AllowFacturX_Filename = False})
        Dim oDisallowed = Fails(Of Exceptions.ZUGFeRDExecption)(Sub() oNoFacturX.ExtractZUGFeRDFileWithGDPicture(New MemoryStream(TestPdf.Build(TestPdf.Attachment("factur-x.xml", Invoice)))))
        Assert.Equal(ErrorCodes.InvalidFerdNoXMLAttachmentFound, oDisallowed.ErrorCode)
        ' With factur-x.xml names turned off, the attachment is refused, but FileName still
        ' reports the name that was seen.
        Assert.Equal("factur-x.xml", oDisallowed.FileName)

        Dim oMalformed = Encoding.UTF8.GetBytes("<rsm:CrossIndustryInvoice")
        Dim oBadPdf = Fails(Of Exceptions.ZUGFeRDExecption)(Sub() oInterface.ExtractZUGFeRDFileWithGDPicture(New MemoryStream(TestPdf.Build(TestPdf.Attachment("xrechnung.xml", oMalformed)))))
        ' The same malformed XML gives InvalidFerdException when it comes from a PDF attachment,
        ' but UnsupportedFerdException when read from a file.
        Assert.Equal(ErrorCodes.InvalidFerdException, oBadPdf.ErrorCode)
        Dim oBadXml = Fails(Of Exceptions.ZUGFeRDExecption)(Sub() oInterface.GetSerializedXMLContentFromFile(New FileInfo(TempFile("bad.xml", oMalformed))))
        Assert.Equal(ErrorCodes.UnsupportedFerdException, oBadXml.ErrorCode)

        ' Input that is not a PDF only has to throw; the exception type is not pinned down.
        Assert.ThrowsAny(Of Exception)(Sub() oInterface.ExtractZUGFeRDFileWithGDPicture(New MemoryStream(Encoding.ASCII.GetBytes("not a pdf"))))
    End Sub

    <Fact>
    Public Sub BadDateAndBadAmount_AreValidationErrors()
        ' 20241350 is not a valid date. The comma also makes invalid amounts of both totals that
        ' held 119.00. ZUGFeRD-invoice.xml is another accepted attachment name.
        Dim oXml = Encoding.UTF8.GetString(Invoice).Replace(">20240315<", ">20241350<").Replace(">119.00<", ">119,00<")
        Dim oPdf = TestPdf.Build(TestPdf.Attachment("ZUGFeRD-invoice.xml", Encoding.UTF8.GetBytes(oXml)))

        Dim oError = Fails(Of Exceptions.ValidationException)(Sub() NewInterface().ExtractZUGFeRDFileWithGDPicture(New MemoryStream(oPdf)))
        Fails(Of Exceptions.ValidationException)(Sub() NewInterface().GetSerializedXMLContentFromFile(New FileInfo(TempFile("bad-date.xml", Encoding.UTF8.GetBytes(oXml)))))

        Assert.Equal(ErrorCodes.ValidationException, oError.ErrorCode)
        ' Errors are gathered rather than thrown at the first one. Three elements fail: the date
        ' and the two totals that both carried 119.00.
        Assert.Equal({"DateTimeString=20241350", "DuePayableAmount=119,00", "GrandTotalAmount=119,00"},
                     oError.ValidationErrors.Select(Function(e) $"{e.ElementName}={e.ElementValue}").OrderBy(Function(s) s).ToArray())
        ' Every error must have both ErrorMessage and ErrorMessageDE filled.
        Assert.All(oError.ValidationErrors, Sub(e) Assert.False(String.IsNullOrEmpty(e.ErrorMessage) OrElse String.IsNullOrEmpty(e.ErrorMessageDE)))
    End Sub

    <Fact>
    Public Sub SchemaOptions_PickTheTypesTried()
        Dim oAllOff = NewInterface(New ZUGFeRDInterface.ZugferdOptions With {.AllowZugferd_1_0_Schema = False, .AllowZugferd_2_x_Schema = False, .AllowZugferd_2_3_x_Schema = False})
        ' With the three ZUGFeRD schema options off, the attachment is still found, but no type
        ' may read it, so the error is UnsupportedFerdException.
        Dim oUnsupported = Fails(Of Exceptions.ZUGFeRDExecption)(Sub() oAllOff.ExtractZUGFeRDFileWithGDPicture(New MemoryStream(TestPdf.Build(TestPdf.Attachment("factur-x.xml", Invoice)))))
        Assert.Equal(ErrorCodes.UnsupportedFerdException, oUnsupported.ErrorCode)

        Dim oOnly23 = NewInterface(New ZUGFeRDInterface.ZugferdOptions With {.AllowZugferd_2_x_Schema = False})
        ' With 2.x off, the 2.3.x types are tried and accept the same sample, which is then
        ' reported with the 2.3.3 schema.
        Dim o23 = oOnly23.GetSerializedXMLContentFromFile(New FileInfo(Path.Combine(DataFolder, "invoice-cii.xml")))
        Assert.Equal(ZUGFeRDInterface.ZUGFERD_SPEC_2_3x, o23.Specification)
        Assert.Equal(ZUGFeRDInterface.XMLSCHEMA_ZUGFERD_233, o23.UsedXMLSchema)

        ' UBL is refused under the defaults. It is read as a UBL 2.1 invoice only once
        ' AllowPeppol_3_x_Schema is set.
        Dim oUblFile = New FileInfo(Path.Combine(DataFolder, "invoice-ubl.xml"))
        Assert.Equal(ErrorCodes.UnsupportedFerdException, Fails(Of Exceptions.ZUGFeRDExecption)(Sub() NewInterface().GetSerializedXMLContentFromFile(oUblFile)).ErrorCode)
        Dim oUbl = NewInterface(New ZUGFeRDInterface.ZugferdOptions With {.AllowPeppol_3_x_Schema = True}).GetSerializedXMLContentFromFile(oUblFile)
        Assert.Equal(ZUGFeRDInterface.UBL_SPEC_21, oUbl.Specification)
        Assert.Equal(ZUGFeRDInterface.XMLSCHEMA_UBL_21_INVOICE, oUbl.UsedXMLSchema)
    End Sub

    <Fact>
    Public Sub FilterPropertyMap_TakesDefaultEntriesOnlyForZugferd10()
        Dim oInterface = NewInterface()
        Dim oList As New List(Of XmlItemProperty) From {
            Prop("A", "A", ZUGFeRDInterface.ZUGFERD_SPEC_10),
            Prop("B", "B", ZUGFeRDInterface.ZUGFERD_SPEC_DEFAULT),
            Prop("C", "C", ZUGFeRDInterface.ZUGFERD_SPEC_2x)}

        ' Entries with the default spec are added for 1.0 only, so a 2.x filter returns just the
        ' 2.x entry.
        Assert.Equal({"A", "B"}, oInterface.FilterPropertyMap(oList, ZUGFeRDInterface.ZUGFERD_SPEC_10).Keys.OrderBy(Function(k) k).ToArray())
        Assert.Equal({"C"}, oInterface.FilterPropertyMap(oList, ZUGFeRDInterface.ZUGFERD_SPEC_2x).Keys.ToArray())
        oList.Add(Prop("A", "A2", ZUGFeRDInterface.ZUGFERD_SPEC_DEFAULT))
        ' Both A entries pass the 1.0 filter, and this second entry for path A makes the whole
        ' result Nothing instead of a map.
        Assert.Null(oInterface.FilterPropertyMap(oList, ZUGFeRDInterface.ZUGFERD_SPEC_10))
    End Sub
End Class
