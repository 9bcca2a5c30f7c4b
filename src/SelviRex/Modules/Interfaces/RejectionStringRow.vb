' Holds one rejection text row as public fields: module name, title, caption, language and
' String1.
Imports SelviRex.Modules.Interfaces.ZUGFeRD
Namespace Global.SelviRex.Modules.Interfaces
Public Class RejectionStringRow
    Public ModuleName As String
    Public Title As String
    Public Caption As String
    Public Language As String
    Public String1 As String
End Class
End Namespace
