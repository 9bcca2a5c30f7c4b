' Stand-in for GdPicture.NET 14's licence manager. No licence server or key list stands behind it:
' every key is refused.
Public Class LicenseManager
    Public Function RegisterKEY(Key As String) As Boolean
        Return False
    End Function
End Class
