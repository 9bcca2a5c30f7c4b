Imports System.Text

''' <summary>
''' Writes a one-page PDF whose EmbeddedFiles name tree holds the given attachments.
''' </summary>
Public Module TestPdf
    Public Function Build(ParamArray Attachments As KeyValuePair(Of String, Byte())()) As Byte()
        ' Latin-1 maps each character to one byte, so the structure text is written byte for byte
        ' and stream positions count bytes.
        Dim oLatin1 = Encoding.GetEncoding("ISO-8859-1")
        Dim oOffsets As New List(Of Long)
        Using oStream As New MemoryStream()
            Dim Write = Sub(Text As String)
                            Dim oBytes = oLatin1.GetBytes(Text)
                            oStream.Write(oBytes, 0, oBytes.Length)
                        End Sub
            ' Records where each object starts. Calls must come in object order, because the list
            ' position gives the object its place in the xref table.
            Dim StartObject = Sub() oOffsets.Add(oStream.Position)

            Write("%PDF-1.7" & vbLf)
            ' Objects 1 to 3 are fixed, and each attachment takes two objects, a file
            ' specification and its stream. So attachment i is object 4 + 2i; two attachments give
            ' objects 4 and 6.
            Dim oNames = String.Join(" ", Attachments.Select(Function(a, i) $"({a.Key}) {4 + 2 * i} 0 R"))
            StartObject()
            ' With no attachments the catalog gets no Names entry, which yields a PDF without any
            ' embedded file.
            Write("1 0 obj << /Type /Catalog /Pages 2 0 R" & If(Attachments.Any, $" /Names << /EmbeddedFiles << /Names [{oNames}] >> >>", "") & " >> endobj" & vbLf)
            StartObject()
            Write("2 0 obj << /Type /Pages /Kids [3 0 R] /Count 1 >> endobj" & vbLf)
            StartObject()
            Write("3 0 obj << /Type /Page /Parent 2 0 R /MediaBox [0 0 595 842] >> endobj" & vbLf)
            For i = 0 To Attachments.Length - 1
                Dim oNumber = 4 + 2 * i
                StartObject()
                Write($"{oNumber} 0 obj << /Type /Filespec /F ({Attachments(i).Key}) /UF ({Attachments(i).Key}) /EF << /F {oNumber + 1} 0 R >> >> endobj" & vbLf)
                StartObject()
                ' Length is the byte count of the contents alone; the line feeds after stream and
                ' before endstream lie outside it.
                Write($"{oNumber + 1} 0 obj << /Type /EmbeddedFile /Length {Attachments(i).Value.Length} >> stream" & vbLf)
                oStream.Write(Attachments(i).Value, 0, Attachments(i).Value.Length)
                Write(vbLf & "endstream endobj" & vbLf)
            Next

            Dim oXref = oStream.Position
            ' Entry 0 is the free-list head the PDF format requires, so the count is one more than
            ' the objects written. Two attachments give 7 objects and a count of 8.
            Write($"xref{vbLf}0 {oOffsets.Count + 1}{vbLf}0000000000 65535 f {vbLf}")
            For Each oOffset In oOffsets
                ' A 10-digit offset plus the trailing space and line feed keeps every entry at the
                ' 20 bytes the format expects.
                Write($"{oOffset:0000000000} 00000 n {vbLf}")
            Next
            ' startxref points back at the byte offset where the xref keyword was written.
            Write($"trailer << /Size {oOffsets.Count + 1} /Root 1 0 R >>{vbLf}startxref{vbLf}{oXref}{vbLf}%%EOF{vbLf}")
            Return oStream.ToArray()
        End Using
    End Function

    Public Function Attachment(Name As String, Contents As Byte()) As KeyValuePair(Of String, Byte())
        Return New KeyValuePair(Of String, Byte())(Name, Contents)
    End Function
End Module
