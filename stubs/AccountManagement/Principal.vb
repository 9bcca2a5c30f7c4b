' Stands in for System.DirectoryServices.AccountManagement's Principal, UserPrincipal and GroupPrincipal
' (Windows only): entries of the domain read through System.DirectoryServices.
Imports System.Security.Principal
Imports System.Text.RegularExpressions

Public MustInherit Class Principal
    Implements IDisposable

    Private _samAccountName As String
    Friend Result As SearchResult

    Public ReadOnly Property Context As PrincipalContext

    Protected Sub New(Context As PrincipalContext)
        Me.Context = Context
    End Sub

    Public Property SamAccountName As String
        Get
            Return If(_samAccountName, Value("sAMAccountName"))
        End Get
        Set(value As String)
            _samAccountName = value
        End Set
    End Property

    Public ReadOnly Property DistinguishedName As String
        Get
            Return Result?.Path.Substring("LDAP://".Length)
        End Get
    End Property

    Public ReadOnly Property Sid As SecurityIdentifier
        Get
            Dim oValue = ExtensionGet("objectSid").FirstOrDefault()
            Return If(oValue Is Nothing, Nothing, New SecurityIdentifier(DirectCast(oValue, Byte()), 0))
        End Get
    End Property

    Public ReadOnly Property Guid As Guid?
        Get
            Dim oValue = ExtensionGet("objectGUID").FirstOrDefault()
            Return If(oValue Is Nothing, CType(Nothing, Guid?), New Guid(DirectCast(oValue, Byte())))
        End Get
    End Property

    Protected Function ExtensionGet(AttributeName As String) As Object()
        Return If(Result Is Nothing, New Object() {}, Result.Properties(AttributeName).ToArray())
    End Function

    Friend Function Value(AttributeName As String) As String
        Return ExtensionGet(AttributeName).Select(Function(v) CStr(v)).FirstOrDefault()
    End Function

    Protected Shared Function FindByIdentityWithType(Context As PrincipalContext, PrincipalType As Type, IdentityValue As String) As Principal
        ' Only sAMAccountName and name are matched in this stub, while the library's
        ' FindByIdentity also accepts a SID, a GUID, a user principal name or a distinguished
        ' name.
        Return FindWithFilter(Context, PrincipalType, $"(|(sAMAccountName={Escape(IdentityValue)})(name={Escape(IdentityValue)}))")
    End Function

    Protected Shared Function FindByIdentityWithType(Context As PrincipalContext, PrincipalType As Type, IdentityType As IdentityType, IdentityValue As String) As Principal
        Dim oAttribute = If(IdentityType = IdentityType.Name, "name", "sAMAccountName")
        Return FindWithFilter(Context, PrincipalType, $"({oAttribute}={Escape(IdentityValue)})")
    End Function

    Private Shared Function Escape(Value As String) As String
        Return Regex.Replace(Value, "[\\*()\x00]", Function(m) "\" & AscW(m.Value(0)).ToString("x2"))
    End Function

    ''' <summary>
    ''' The first entry of the type's object class (DirectoryObjectClass) matching the filter, as that type; Nothing if none.
    ''' </summary>
    Private Shared Function FindWithFilter(Context As PrincipalContext, PrincipalType As Type, Filter As String) As Principal
        Dim oClass = PrincipalType.GetCustomAttributes(GetType(DirectoryObjectClassAttribute), True).Cast(Of DirectoryObjectClassAttribute)().First().ObjectClass
        Dim oResult = Context.Find($"(&(objectClass={oClass}){Filter})")
        If oResult Is Nothing Then Return Nothing

        Dim oPrincipal = DirectCast(Activator.CreateInstance(PrincipalType, Context), Principal)
        oPrincipal.Result = oResult
        Return oPrincipal
    End Function

    Public Overrides Function ToString() As String
        Return Value("name")
    End Function

    ''' <summary>
    ''' Releases nothing in this stub, while the library's Principal.Dispose releases its underlying
    ''' directory objects.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
    End Sub
End Class

<DirectoryObjectClass("user")>
Public Class UserPrincipal
    Inherits Principal

    Public Sub New(Context As PrincipalContext)
        MyBase.New(Context)
    End Sub

    ''' <summary>
    ''' A new user, not yet saved.
    ''' </summary>
    Public Sub New(Context As PrincipalContext, SamAccountName As String, Password As String, Enabled As Boolean)
        ' The Password and Enabled arguments are ignored in this stub, unlike the library's
        ' UserPrincipal, which keeps them for the save that creates the account.
        MyBase.New(Context)
        Me.SamAccountName = SamAccountName
    End Sub

    Public ReadOnly Property GivenName As String
        Get
            Return Value("givenName")
        End Get
    End Property

    Public ReadOnly Property MiddleName As String
        Get
            Return Value("middleName")
        End Get
    End Property

    Public ReadOnly Property Surname As String
        Get
            Return Value("sn")
        End Get
    End Property

    Public ReadOnly Property EmailAddress As String
        Get
            Return Value("mail")
        End Get
    End Property
End Class

<DirectoryObjectClass("group")>
Public Class GroupPrincipal
    Inherits Principal

    Public Sub New(Context As PrincipalContext)
        MyBase.New(Context)
    End Sub

    Public Shared Function FindByIdentity(Context As PrincipalContext, IdentityType As IdentityType, IdentityValue As String) As GroupPrincipal
        Return DirectCast(FindByIdentityWithType(Context, GetType(GroupPrincipal), IdentityType, IdentityValue), GroupPrincipal)
    End Function

    ''' <summary>
    ''' The group's members; with Recursive, the members of nested groups in place of those groups.
    ''' </summary>
    Public Function GetMembers(Recursive As Boolean) As PrincipalSearchResult(Of Principal)
        Dim oMembers As New List(Of Principal)
        CollectMembers(Recursive, oMembers, New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {Result.Path})
        Return New PrincipalSearchResult(Of Principal)(oMembers)
    End Function

    Private Sub CollectMembers(Recursive As Boolean, Members As List(Of Principal), Seen As HashSet(Of String))
        For Each oDn As String In ExtensionGet("member")
            Dim oResult = Context.Find("(objectClass=*)", oDn)
            If oResult Is Nothing OrElse Not Seen.Add(oResult.Path) Then Continue For

            Dim oClasses = oResult.Properties("objectClass").Cast(Of String)()
            ' Members of any class other than group or user are skipped. A computer, whose classes
            ' include user, comes back as a UserPrincipal here, while the library returns it as a
            ' ComputerPrincipal.
            If oClasses.Contains("group", StringComparer.OrdinalIgnoreCase) Then
                Dim oGroup As New GroupPrincipal(Context) With {.Result = oResult}
                If Recursive Then oGroup.CollectMembers(True, Members, Seen) Else Members.Add(oGroup)
            ElseIf oClasses.Contains("user", StringComparer.OrdinalIgnoreCase) Then
                Members.Add(New UserPrincipal(Context) With {.Result = oResult})
            End If
        Next
    End Sub
End Class
