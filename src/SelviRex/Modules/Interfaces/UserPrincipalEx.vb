Imports SelviRex.Modules.Interfaces.ZUGFeRD
Imports System.DirectoryServices.AccountManagement

Namespace Global.SelviRex.Modules.Interfaces
''' <summary>
''' The attributes make AccountManagement treat this principal as objectClass Person with a CN
''' naming prefix, which ExtensionGet needs to read extra attributes.
''' </summary>
<DirectoryRdnPrefix("CN")>
<DirectoryObjectClassAttribute("Person")>
Public Class UserPrincipalEx
    Inherits UserPrincipal
    Public Sub New(Context As PrincipalContext)
        MyBase.New(Context)
    End Sub

    Public Sub New(context As PrincipalContext, samAccountName As String, Password As String, Enabled As Boolean)
        MyBase.New(context, samAccountName, Password, Enabled)
    End Sub

    ''' <summary>
    ''' Both overloads pass this type to FindByIdentityWithType so the result comes back as a
    ''' UserPrincipalEx; when no match exists, the result is Nothing.
    ''' </summary>
    Public Overloads Shared Function FindByIdentity(ByVal Context As PrincipalContext,
            ByVal IdentityValue As String) As UserPrincipalEx
        Return CType(FindByIdentityWithType(Context,
            GetType(UserPrincipalEx), IdentityValue), UserPrincipalEx)
    End Function
    Public Overloads Shared Function FindByIdentity(ByVal Context As PrincipalContext,
            ByVal IdentityType As IdentityType,
            ByVal IdentityValue As String) As UserPrincipalEx
        Return CType(FindByIdentityWithType(Context,
            GetType(UserPrincipalEx), IdentityType, IdentityValue), UserPrincipalEx)
    End Function

    Function GetAttributeValue(ByVal AttributeName As String) As String
        Return TryGetAttribute(AttributeName)
    End Function

    ''' <summary>
    ''' ExtensionGet returns every value of the attribute; only an attribute with exactly one value
    ''' yields text, while none or several give an empty string.
    ''' </summary>
    Private Function TryGetAttribute(ByVal AttributeName As String) As String
        Dim attributes As Object() = ExtensionGet(AttributeName)

        If attributes.Length <> 1 Then
            Return String.Empty
        Else
            Return CStr(attributes(0))
        End If
    End Function
End Class
End Namespace
