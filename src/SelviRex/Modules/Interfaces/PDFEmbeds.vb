Imports SelviRex.Modules.Interfaces.ZUGFeRD
Imports System.IO
Imports GdPicture14
Imports SelviRex.Modules.Logging

Namespace Global.SelviRex.Modules.Interfaces
    ''' <summary>
    ''' Reads the files embedded in a PDF through GdPicture.
    ''' </summary>
    Public Class PDFEmbeds
        Private ReadOnly _logger As Logger

        ''' <summary>
        ''' One matched attachment, holding the name as stored in the PDF and the bytes
        ''' ExtractEmbeddedFile returned for it.
        ''' </summary>
        Public Class EmbeddedFile
            Public FileName As String
            Public FileContents As Byte()
        End Class

        Public Sub New(LogConfig As LogConfig)
            _logger = LogConfig.GetLogger()
        End Sub

        ''' <summary>
        ''' Returns the embedded files whose extension (without the dot, any case) is in
        ''' AllowedExtensions. Throws when the PDF cannot be loaded.
        ''' </summary>
        Public Function Extract(FilePath As String, AllowedExtensions As List(Of String)) As List(Of EmbeddedFile)
            ' The Using disposes the GdPicturePDF once DoExtract returns, and the result keeps
            ' only names and byte arrays, not the document.
            Using oPDF As New GdPicturePDF()
                Return DoExtract(oPDF, oPDF.LoadFromFile(FilePath, True), AllowedExtensions)
            End Using
        End Function

        Public Function Extract(Stream As Stream, AllowedExtensions As List(Of String)) As List(Of EmbeddedFile)
            Using oPDF As New GdPicturePDF()
                Return DoExtract(oPDF, oPDF.LoadFromStream(Stream, True), AllowedExtensions)
            End Using
        End Function

        ''' <summary>
        ''' Both overloads load the PDF first and pass the load status here, so the status check and
        ''' the filtering are written only once.
        ''' </summary>
        Private Function DoExtract(PDF As GdPicturePDF, LoadStatus As GdPictureStatus, AllowedExtensions As List(Of String)) As List(Of EmbeddedFile)
            If LoadStatus <> GdPictureStatus.OK Then
                Throw New ApplicationException($"PDF could not be loaded: [{LoadStatus}]")
            End If

            ' Uppercasing both sides makes the match case-insensitive. An allowed entry written
            ' with a dot, such as ".xml", never matches, because the dot is trimmed only from the
            ' attachment's extension.
            Dim oExtensions = AllowedExtensions.Select(Function(e) e.ToUpper).ToList
            Dim oResults As New List(Of EmbeddedFile)
            Dim oCount = PDF.GetEmbeddedFileCount()
            _logger.Debug("PDF has [{0}] embedded files", oCount)

            For i As Integer = 0 To oCount - 1
                Dim oName = PDF.GetEmbeddedFileName(i)
                ' An attachment name without an extension gives an empty string here, so that
                ' attachment is skipped unless the allowed list holds an empty entry.
                Dim oExtension = Path.GetExtension(oName).TrimStart("."c).ToUpper
                If Not oExtensions.Contains(oExtension) Then
                    _logger.Debug("Embedded file [{0}] skipped, extension not allowed", oName)
                    Continue For
                End If

                Dim oData As Byte() = Nothing
                ' ExtractEmbeddedFile fills oData through its ByRef argument.
                PDF.ExtractEmbeddedFile(i, oData)
                oResults.Add(New EmbeddedFile With {.FileName = oName, .FileContents = oData})
            Next

            ' The list is empty, not Nothing, when the PDF has no attachments or none of them
            ' match.
            Return oResults
        End Function
    End Class
End Namespace
