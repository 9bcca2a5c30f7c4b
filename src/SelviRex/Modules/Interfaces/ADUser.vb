Imports SelviRex.Modules.Interfaces.ZUGFeRD
Imports System.Security.Principal

Namespace Global.SelviRex.Modules.Interfaces
Public Class ADUser
    Public Property GUID As Guid
    Public Property samAccountName As String
    Public Property SId As SecurityIdentifier
    Public Property Surname As String
    Public Property GivenName As String
    Public Property Middlename As String
    Public Property Email As String
    Public Property Language As String

    ''' <summary>
    ''' Carries one extra directory attribute for a user; SyncUsersMSSQL writes Value into the
    ''' column named by MSSQLColumn, and Name appears only in its failure log.
    ''' </summary>
    Public Class CustomAttribute
        Public Name As String
        Public Value As Object
        Public MSSQLColumn As String
        Public FirebirdSyskey As String
    End Class
    Public CustomAttributes As List(Of CustomAttribute)

    ''' <summary>
    ''' Users are equal when their samAccountName strings match exactly, ordinal and case-sensitive,
    ''' so "jdoe" and "JDoe" differ; other properties are ignored, and Nothing or a non-ADUser gives
    ''' False.
    ''' </summary>
    Public Overrides Function Equals(ByVal obj As Object) As Boolean
        Dim user As ADUser = TryCast(obj, ADUser)
        If user Is Nothing Then Return False
        Return String.Equals(samAccountName, user.samAccountName)
    End Function

    Public Overrides Function ToString() As String
        Return samAccountName
    End Function
End Class
End Namespace
