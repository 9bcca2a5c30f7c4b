Imports SelviRex.Modules.Interfaces.ZUGFeRD
Namespace Global.SelviRex.Modules.Interfaces
Public Class AttributeMapping
    ''' <summary>
    ''' Name of attribute
    ''' </summary>
    Public AttributeName As String
    ''' <summary>
    ''' Firebird syskey
    ''' </summary>
    Public FirebirdSyskey As String
    ''' <summary>
    ''' Name of column in MSSQL database
    ''' </summary>
    Public MSSQLColumn As String
End Class
End Namespace
