Imports System.Runtime.CompilerServices

Namespace Global.SelviRex.Modules.Base
    Public Module StringEx
        ''' <summary>
        ''' Doubles single quotes, so the value can stand inside a quoted SQL string literal.
        ''' Nothing gives an empty string.
        ''' </summary>
        <Extension()>
        Public Function EscapeForSQL(Value As String) As String
            Return If(Value, String.Empty).Replace("'", "''")
        End Function
    End Module
End Namespace
