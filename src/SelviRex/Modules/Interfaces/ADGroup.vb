Imports SelviRex.Modules.Interfaces.ZUGFeRD
Namespace Global.SelviRex.Modules.Interfaces
Public Class ADGroup
    Public Property SAMAccountName As String
    Public Property ObjectClass As String
    Public Property CN As String
    Public Property Description As String
    Public Property DistinguishedName As String
    Public Property Name As String
    Public Property ObjectCategory As String

    ''' <summary>
    ''' ToString yields only SAMAccountName, so a group is shown by its account name wherever it is
    ''' formatted or logged, and by nothing while that property is unset.
    ''' </summary>
    Public Overrides Function ToString() As String
        Return SAMAccountName
    End Function
End Class
End Namespace
