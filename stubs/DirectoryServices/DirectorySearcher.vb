' Stands in for System.DirectoryServices.DirectorySearcher and its results (ADSI on Windows), over Mono's
' Novell.Directory.Ldap.
Imports System.Text.RegularExpressions
Imports Novell.Directory.Ldap

Public Enum SearchScope
    Base = 0
    Subtree = 2
End Enum

Public Class DirectorySearcher
    Inherits System.ComponentModel.Component

    ' Octet-string attributes: their values come as byte arrays, all others as strings.
    Private Shared ReadOnly BinaryAttributes As String() = {"objectSid", "objectGUID"}

    Public Property SearchRoot As DirectoryEntry
    Public Property Filter As String = "(objectClass=*)"
    Public Property SearchScope As SearchScope = SearchScope.Subtree
    Public Property SizeLimit As Integer

    Public Sub New(SearchRoot As DirectoryEntry)
        Me.SearchRoot = SearchRoot
    End Sub

    Public Sub New(SearchRoot As DirectoryEntry, Filter As String)
        Me.SearchRoot = SearchRoot
        Me.Filter = Filter
    End Sub

    Public Function FindOne() As SearchResult
        Return FindAll().FirstOrDefault()
    End Function

    ''' <summary>
    ''' Without a search root, searches the process's domain. Entries beyond SizeLimit are dropped.
    ''' </summary>
    Public Function FindAll() As SearchResultCollection
        Dim oRoot = If(SearchRoot, New DirectoryEntry(""))
        Dim oResults As New SearchResultCollection()
        Dim oConnection = oRoot.Connect()
        Try
            Dim oConstraints = oConnection.SearchConstraints
            oConstraints.MaxResults = SizeLimit
            ' ADSI takes blanks between the parts of a filter, Novell's parser does not.
            Dim oFilter = Regex.Replace(Filter, "\)\s+\(", ")(")
            Dim oSearch = oConnection.Search(oRoot.BaseDn(oConnection), SearchScope, oFilter, Nothing, False, oConstraints)
            Do While oSearch.hasMore()
                Dim oEntry As LdapEntry
                Try
                    oEntry = oSearch.next()
                Catch ex As LdapException When ex.ResultCode = LdapException.SIZE_LIMIT_EXCEEDED
                    Exit Do
                End Try

                Dim oServer = oRoot.Server()
                Dim oResult As New SearchResult($"LDAP://{If(oServer = "", "", oServer & "/")}{DirectoryEntry.AdDn(oEntry.DN)}")
                For Each oAttribute As LdapAttribute In oEntry.getAttributeSet()
                    Dim oValues = oResult.Properties(oAttribute.Name)
                    If BinaryAttributes.Contains(oAttribute.Name, StringComparer.OrdinalIgnoreCase) Then
                        oValues.AddRange(oAttribute.ByteValueArray.Select(Function(v) CObj(DirectCast(CObj(v), Byte()))))
                    Else
                        oValues.AddRange(oAttribute.StringValueArray)
                    End If
                Next
                oResults.Add(oResult)
            Loop
        Finally
            DirectoryEntry.Unbind(oConnection)
        End Try
        Return oResults
    End Function
End Class

Public Class SearchResultCollection
    Inherits List(Of SearchResult)
    Implements IDisposable

    ''' <summary>
    ''' The results are read in full before FindAll returns, so nothing is left to release.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
    End Sub
End Class

Public Class SearchResult
    Public ReadOnly Property Path As String
    Public ReadOnly Property Properties As New ResultPropertyCollection()

    Friend Sub New(Path As String)
        Me.Path = Path
    End Sub
End Class

''' <summary>
''' Values by attribute name, any case; an attribute the entry lacks gives an empty collection.
''' </summary>
Public Class ResultPropertyCollection
    Private ReadOnly _values As New Dictionary(Of String, ResultPropertyValueCollection)(StringComparer.OrdinalIgnoreCase)

    Default Public ReadOnly Property Item(Name As String) As ResultPropertyValueCollection
        Get
            If Not _values.ContainsKey(Name) Then _values(Name) = New ResultPropertyValueCollection()
            Return _values(Name)
        End Get
    End Property
End Class

Public Class ResultPropertyValueCollection
    Inherits List(Of Object)
End Class
