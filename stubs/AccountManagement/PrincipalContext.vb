' Stands in for System.DirectoryServices.AccountManagement's PrincipalContext, ContextType, IdentityType,
' PrincipalSearchResult and the DirectoryRdnPrefix and DirectoryObjectClass attributes (Windows only).
Public Enum ContextType
    Domain = 1
End Enum

Public Enum IdentityType
    SamAccountName = 0
    Name = 1
End Enum

''' <summary>
''' The process's domain, bound as the process identity: System.DirectoryServices' path with no server.
''' </summary>
Public Class PrincipalContext
    Implements IDisposable

    Public Sub New(ContextType As ContextType)
    End Sub

    Friend Function Find(Filter As String, Optional Dn As String = "") As SearchResult
        Dim oRoot As New DirectoryEntry("LDAP://" & Dn) With {.AuthenticationType = AuthenticationTypes.Secure}
        Return New DirectorySearcher(oRoot, Filter) With {.SearchScope = If(Dn = "", SearchScope.Subtree, SearchScope.Base)}.FindOne()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
    End Sub
End Class

Public Class PrincipalSearchResult(Of T)
    Implements IEnumerable(Of T), IDisposable

    Private ReadOnly _items As List(Of T)

    Friend Sub New(Items As List(Of T))
        _items = Items
    End Sub

    Public Function GetEnumerator() As IEnumerator(Of T) Implements IEnumerable(Of T).GetEnumerator
        Return _items.GetEnumerator()
    End Function

    Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
        Return GetEnumerator()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
    End Sub
End Class

<AttributeUsage(AttributeTargets.Class)>
Public NotInheritable Class DirectoryRdnPrefixAttribute
    Inherits Attribute

    Public ReadOnly Property RdnPrefix As String

    Public Sub New(RdnPrefix As String)
        Me.RdnPrefix = RdnPrefix
    End Sub
End Class

''' <summary>
''' The object class a principal type is searched by.
''' </summary>
<AttributeUsage(AttributeTargets.Class)>
Public NotInheritable Class DirectoryObjectClassAttribute
    Inherits Attribute

    Public ReadOnly Property ObjectClass As String

    Public Sub New(ObjectClass As String)
        Me.ObjectClass = ObjectClass
    End Sub
End Class
