' Stand-in for GdPicture.NET 14's PDF document class: loading a PDF, and listing and extracting its
' embedded files. The PDF reading is handed on to PdfPig.
Imports System.IO
Imports UglyToad.PdfPig
Imports UglyToad.PdfPig.Content

Public Enum GdPictureStatus
    OK = 0
    GenericError = 1
End Enum

Public Class GdPicturePDF
    Implements IDisposable

    Private _embeddedFiles As IReadOnlyList(Of EmbeddedFile) = New List(Of EmbeddedFile)

    Public Function LoadFromFile(FilePath As String, LoadInMemory As Boolean) As GdPictureStatus
        Return Load(Function() PdfDocument.Open(FilePath))
    End Function

    Public Function LoadFromStream(Stream As Stream, LoadInMemory As Boolean) As GdPictureStatus
        Return Load(Function() PdfDocument.Open(Stream))
    End Function

    Private Function Load(Open As Func(Of PdfDocument)) As GdPictureStatus
        Try
            Using oDocument = Open()
                Dim oFiles As IReadOnlyList(Of EmbeddedFile) = Nothing
                _embeddedFiles = If(oDocument.Advanced.TryGetEmbeddedFiles(oFiles), oFiles, New List(Of EmbeddedFile))
            End Using
            Return GdPictureStatus.OK
        Catch ex As Exception
            _embeddedFiles = New List(Of EmbeddedFile)
            Return GdPictureStatus.GenericError
        End Try
    End Function

    Public Function GetEmbeddedFileCount() As Integer
        Return _embeddedFiles.Count
    End Function

    ''' <summary>
    ''' The file specification's name, else the key in the document's EmbeddedFiles name tree.
    ''' </summary>
    Public Function GetEmbeddedFileName(Index As Integer) As String
        Dim oFile = _embeddedFiles(Index)
        Return If(String.IsNullOrEmpty(oFile.FileSpecification), oFile.Name, oFile.FileSpecification)
    End Function

    Public Function ExtractEmbeddedFile(Index As Integer, ByRef Data As Byte()) As GdPictureStatus
        Data = _embeddedFiles(Index).Bytes.ToArray()
        Return GdPictureStatus.OK
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        _embeddedFiles = New List(Of EmbeddedFile)
    End Sub
End Class
