' Reads groups and group members from Active Directory and can copy the members it finds into an
' MSSQL database. Authenticate binds a root DirectoryEntry, using either the process identity or
' given credentials, and stores it in _rootNode. The ListGroups overload without a root searches
' that stored node, so Authenticate has to succeed before it is called. ListUsers does not use
' _rootNode: it walks a group through a domain PrincipalContext and keeps each member user that
' FindUserWithFilter accepts. SyncUsersForGroup chains ListUsers with SyncUsersMSSQL.
Imports SelviRex.Modules.Interfaces.ZUGFeRD
Imports System.ComponentModel
Imports System.DirectoryServices
Imports System.DirectoryServices.AccountManagement
Imports SelviRex.Modules.Base
Imports SelviRex.Modules.Database
Imports SelviRex.Modules.Logging
Imports SelviRex.Modules.Interfaces.SyncUsers

Namespace Global.SelviRex.Modules.Interfaces
    Public Class ActiveDirectoryInterface
        ''' <summary>
        ''' Kept after construction because SyncUsersForGroup passes it to each SyncUsersMSSQL it
        ''' creates.
        ''' </summary>
        Private _logConfig As LogConfig
        Private _logger As Logger
        Private ReadOnly _rootPath As String
        ''' <summary>
        ''' Stays Nothing until an Authenticate call binds successfully. Only BindRootNode replaces
        ''' it.
        ''' </summary>
        Private _rootNode As DirectoryEntry

        ''' <summary>
        ''' Used as the DirectorySearcher SizeLimit in ListGroups.
        ''' </summary>
        Private Const SEARCH_LIMIT As Integer = 50000
        ''' <summary>
        ''' These attribute names are read from each group search result in GroupResultsToList.
        ''' </summary>
        Private Const SAMACCOUNTNAME As String = "samaccountname"
        Private Const OBJECTCLASS As String = "objectClass"
        Private Const CN As String = "cn"
        Private Const DESCRIPTION As String = "description"
        Private Const DISINGUISHEDNAME As String = "distinguishedName"
        Private Const NAME As String = "name"
        Private Const OBJECTCATEGORY As String = "objectCategory"

        Public Const DEFAULT_USER_FILTER As String = "(&(objectClass=user)(samAccountName=@SAMACCOUNTNAME)(!(UserAccountControl:1.2.840.113556.1.4.803:=2)))"
        ''' <summary>
        ''' Matches every group object that has any samAccountName.
        ''' </summary>
        Public Const DEFAULT_GROUP_FILTER As String = "(&(objectClass=group) (samAccountName=*))"

        Public Sub New(LogConfig As LogConfig, Optional RootPath As String = Nothing)
            Me._logConfig = LogConfig
            Me._logger = Me._logConfig.GetLogger()
            If RootPath Is Nothing Then
                Me._rootPath = $"LDAP://{Environment.UserDomainName}"
            Else
                Me._rootPath = RootPath
            End If

            Me._logger.Info("Using RootPath {0}", Me._rootPath)
        End Sub

        ''' <summary>
        ''' Uses no attribute mappings and the default user filter. Any exception from the other
        ''' overload, including one thrown by SyncUsers, is logged and turns into Nothing.
        ''' </summary>
        Public Function SyncUsersForGroup(GroupName As String, MSSQL As MSSQLServer) As List(Of ADUser)
            Try
                Return SyncUsersForGroup(GroupName, New List(Of AttributeMapping), MSSQL, DEFAULT_USER_FILTER)
            Catch e As Exception
                Me._logger.Error(e)
                Return Nothing
            End Try
        End Function

        ''' <summary>
        ''' The users read from the directory are returned whether or not the database sync runs.
        ''' The synced list is only used for logging, and exceptions from SyncUsers are not caught
        ''' here.
        ''' </summary>
        Public Function SyncUsersForGroup(GroupName As String, AttributeMappings As List(Of AttributeMapping), MSSQL As MSSQLServer, Optional Filter As String = "(&(objectClass=user)(samAccountName=@SAMACCOUNTNAME)(!(UserAccountControl:1.2.840.113556.1.4.803:=2)))") As List(Of ADUser)
            Dim collectedUsers As New List(Of ADUser)
            Dim syncedUsers As New List(Of ADUser)
            Dim groupId As Long = 0

            Dim syncer As New SyncUsersMSSQL(Me._logConfig, MSSQL)

            Try
                Me._logger.Debug("Fetching users from ActiveDirectory")
                collectedUsers = Me.ListUsers(GroupName, AttributeMappings, Filter)
                Me._logger.Debug("Found {0} users", collectedUsers.Count)
            Catch a As Exception
                Me._logger.Error(a)
                Return Nothing
            End Try

            ' A Nothing MSSQL makes this a read-only listing.
            If MSSQL IsNot Nothing Then
                syncedUsers = syncer.SyncUsers(GroupName, collectedUsers, AttributeMappings)
                If syncedUsers.Count > 0 Then
                    Me._logger.Debug("Synced {0} users to MSSQLServer", syncedUsers.Count)
                End If
            Else
                Me._logger.Debug("SyncUsersForGroup: _mssql is nothing.")
            End If

            Return collectedUsers
        End Function

        Public Function Authenticate() As Boolean
            Try
                Dim root As DirectoryEntry = GetRootNode()
                ' A DirectoryEntry does not contact the server when it is constructed.
                ' RefreshCache forces the bind, so bad credentials or an unreachable path surface
                ' here.
                ' _rootNode is set only after a successful bind. Until then it stays Nothing.
                BindRootNode(root)

                Return True
            Catch a As Exception
                Me._logger.Error(a)
                Me._logger.Warn("Could not authenticate with Active Directory.")

                Return False
            End Try
        End Function

        ''' <summary>
        ''' Same as the parameterless overload, but it binds with explicit credentials. If the bind
        ''' fails, BindRootNode disposes only the new root, so an earlier successful _rootNode stays
        ''' in use.
        ''' </summary>
        Public Function Authenticate(Username As String, Password As String) As Boolean
            Try
                Dim root As DirectoryEntry = GetRootNode(Username, Password)
                BindRootNode(root)

                Return True
            Catch a As Exception
                Me._logger.Error(a)
                Me._logger.Warn("Could not authenticate with Active Directory.")

                Return False
            End Try
        End Function

        ''' <summary>
        ''' Binds Root. A root that fails to bind is disposed; one that binds replaces _rootNode, and the
        ''' previous root is disposed.
        ''' </summary>
        Private Sub BindRootNode(Root As DirectoryEntry)
            Try
                Root.RefreshCache()
            Catch
                Root.Dispose()
                Throw
            End Try

            ' The old root is disposed only after the new one has bound, so a failed bind never
            ' leaves _rootNode pointing at a disposed entry.
            Me._rootNode?.Dispose()
            Me._rootNode = Root
        End Sub

        ''' <summary>
        ''' Searches the node stored by Authenticate.
        ''' </summary>
        Public Function ListGroups(Optional Query As String = DEFAULT_GROUP_FILTER) As List(Of ADGroup)
            Return Me.ListGroups(Me._rootNode, Query)
        End Function

        ''' <summary>
        ''' Searches the whole subtree below RootNode. An exception is logged and returns an empty
        ''' list, the same result as finding no groups.
        ''' </summary>
        Public Function ListGroups(RootNode As DirectoryEntry, Optional Query As String = "(&(objectClass=group) (samAccountName=*))") As List(Of ADGroup)
            Dim resultGroups As New List(Of ADGroup)
            Try
                Using searcher As New DirectorySearcher(RootNode)
                    searcher.SearchScope = SearchScope.Subtree
                    searcher.SizeLimit = SEARCH_LIMIT

                    searcher.Filter = Query

                    Using results = searcher.FindAll()

                        Me._logger.Info("Found {0} Groups.", results.Count)

                        ' The Return sits inside the Using, so GroupResultsToList copies every
                        ' property into strings before the result collection is disposed.
                        Return Me.GroupResultsToList(results)
                    End Using
                End Using
            Catch e As Exception
                Me._logger.Error(e)
                Return resultGroups
            End Try
        End Function

        Public Function ListUsers(GroupName As String, Optional Filter As String = "(&(objectClass=user)(samAccountName=@SAMACCOUNTNAME)(!(UserAccountControl:1.2.840.113556.1.4.803:=2)))") As List(Of ADUser)
            Return ListUsers(GroupName, New List(Of AttributeMapping), Filter)
        End Function

        ''' <summary>
        ''' PrincipalContext(ContextType.Domain) uses the current domain and process identity and
        ''' ignores _rootPath and _rootNode. A group name that cannot be found yields an empty list,
        ''' and so does any outer exception.
        ''' </summary>
        Public Function ListUsers(GroupName As String, AttributeMappings As List(Of AttributeMapping), Optional Filter As String = "(&(objectClass=user)(samAccountName=@SAMACCOUNTNAME)(!(UserAccountControl:1.2.840.113556.1.4.803:=2)))") As List(Of ADUser)
            Dim resultUsers As New List(Of ADUser)
            Try
                Using context As New PrincipalContext(ContextType.Domain)
                    Using group As GroupPrincipal = GroupPrincipal.FindByIdentity(context, IdentityType.Name, GroupName)
                        If group Is Nothing Then
                            Me._logger.Debug("Group {0} does not exist.", GroupName)
                            Return resultUsers
                        Else
                            Me._logger.Debug("Listing members of Group {0}", GroupName)
                            ' GetMembers(True) is recursive, so users in nested groups are listed
                            ' as members too.
                            Using members As PrincipalSearchResult(Of Principal) = group.GetMembers(True)
                                For Each member As Principal In members
                                    ' The per-member Try keeps one failing member from ending the
                                    ' loop. The failure is logged and the member is skipped.
                                    Try
                                        ' Members that are not UserPrincipal are ignored.
                                        If TypeOf member Is UserPrincipal Then
                                            Dim oUser As UserPrincipal = TryCast(member, UserPrincipal)
                                            ' The user is looked up again as UserPrincipalEx so
                                            ' that extra directory attributes can be read for the
                                            ' mappings.
                                            Using ADUserEx As UserPrincipalEx = UserPrincipalEx.FindByIdentity(context, IdentityType.SamAccountName, oUser.SamAccountName)
                                                Dim oCustomAttributes As New List(Of ADUser.CustomAttribute)

                                                Dim pass As Boolean = ADUserEx Is Nothing OrElse FindUserWithFilter(ADUserEx, Filter)

                                                If pass = False Then
                                                    Me._logger.Debug("User [{0}] was skipped out due to user filter.", ADUserEx.SamAccountName)
                                                    Continue For
                                                Else
                                                    Me._logger.Debug("User [{0}] passed the filter.", oUser.SamAccountName)
                                                End If

                                                If ADUserEx IsNot Nothing Then
                                                    For Each Mapping As AttributeMapping In AttributeMappings
                                                        Dim attributeValue As String = ADUserEx.GetAttributeValue(Mapping.AttributeName)

                                                        ' In VB, comparing Nothing with String.Empty using
                                                        ' <> treats them as equal, so both missing and empty
                                                        ' values are left out.
                                                        If attributeValue <> String.Empty Then
                                                            Me._logger.Debug("Attribute [{0}] is not empty.", Mapping.AttributeName)
                                                            oCustomAttributes.Add(New ADUser.CustomAttribute() With {
                                                                    .Name = Mapping.AttributeName,
                                                                    .Value = attributeValue,
                                                                    .FirebirdSyskey = Mapping.FirebirdSyskey,
                                                                    .MSSQLColumn = Mapping.MSSQLColumn})
                                                        Else
                                                            Me._logger.Debug("Attribute [{0}] is empty.", Mapping.AttributeName)
                                                            ' This only moves on to the next mapping. The user
                                                            ' is still added with the attributes collected so
                                                            ' far.
                                                            Continue For
                                                        End If
                                                    Next
                                                Else
                                                    Me._logger.Debug("Could not fetch CustomAttributes for user [{0}]", oUser)
                                                End If

                                                Me._logger.Debug("Trying to add User [{0}] to user list", oUser)

                                                ' Guid is nullable, so .Value throws when it has no
                                                ' value. The per-member Catch then skips that user.
                                                Dim u As New ADUser() With {.SId = oUser.Sid, .samAccountName = oUser.SamAccountName, .Middlename = oUser.MiddleName, .GivenName = oUser.GivenName, .Surname = oUser.Surname, .GUID = oUser.Guid.Value, .Email = oUser.EmailAddress, .CustomAttributes = oCustomAttributes}
                                                resultUsers.Add(u)
                                            End Using

                                        End If
                                    Catch ex As Exception
                                        Me._logger.Warn("User could not be processed")
                                        Me._logger.Error(ex)
                                        Continue For
                                    End Try
                                Next
                                Return resultUsers
                            End Using
                        End If
                    End Using
                End Using
            Catch a As Exception
                Me._logger.Error(a)

                Return resultUsers
            End Try
        End Function

        ''' <summary>
        ''' Returns the distinguished name from the first "OU=" onward. For example,
        ''' "CN=User1,OU=Sales,DC=corp,DC=local" gives "OU=Sales,DC=corp,DC=local". A name without
        ''' "OU=" gives the sentinel text, which FindUserWithFilter then puts into its LDAP path.
        ''' </summary>
        Private Function GetPartFromFirstOU(dnString As String) As String
            Dim oOUPrefix As String = "OU="

            Dim i = dnString.IndexOf(oOUPrefix)
            If i <> -1 Then
                Return dnString.Substring(i)
            Else
                Return "No_Result_from_GetPartFromFirstOU"
            End If
        End Function

        Public Function FindUserWithFilter(pUser As UserPrincipalEx, pFilter As String) As Boolean
            Try
                Dim oRootPath As String = GetPartFromFirstOU(pUser.DistinguishedName)

                Me._logger.Debug("FindUserWithFilter: pUser.DistinguishedName: [{0}]", pUser.DistinguishedName)
                Me._logger.Debug("FindUserWithFilter: oRootPath from User.DistinguishedName: [{0}]", oRootPath)
                Dim sPlaceholder As String = "@SAMACCOUNTNAME"
                Dim sLDAPPath As String = "LDAP://"

                ' Secure authentication with Nothing credentials runs the search under the process
                ' identity.
                Using oDirectoryEntry As New DirectoryEntry(sLDAPPath & oRootPath) With {.Username = Nothing, .Password = Nothing, .AuthenticationType = AuthenticationTypes.Secure}

                    Me._logger.Debug("FindUserWithFilter: got oDirectoryEntry (Path): [{0}]", sLDAPPath & oRootPath)

                    If pFilter = String.Empty Then
                        Me._logger.Debug("FindUserWithFilter: Filter was empty, returning True for User [{0}]", pUser.SamAccountName)
                        Return True
                    End If

                    If pFilter.Contains(sPlaceholder) Then
                        ' Replace substitutes every occurrence of the placeholder, not only the
                        ' first.
                        pFilter = pFilter.Replace(sPlaceholder, pUser.SamAccountName)
                        Me._logger.Debug("FindUserWithFilter: Filter.Contains(oPlaceholder) [{0}]", pFilter)
                    Else
                        ' Without the placeholder, the filter is used unchanged. The user then
                        ' passes only if the first entry found under the OU happens to be this
                        ' user.
                        Me._logger.Warn("FindUserWithFilter: Placeholder [{0}] was not found in filter. Results may not be correct.")
                    End If

                    Using oDirectorySearcher As New DirectorySearcher(oDirectoryEntry, pFilter)

                        Me._logger.Debug("FindUserWithFilter: oSearcher created! Now executing DirectoryServices.SearchResult with .FindOne ...")

                        ' FindOne returns only the first match, so when several entries match, a
                        ' hit on another entry makes this user fail.
                        Dim oResult As SearchResult = oDirectorySearcher.FindOne()

                        If oResult IsNot Nothing Then

                            If oResult.Path.Replace(sLDAPPath, String.Empty) = pUser.DistinguishedName Then
                                Me._logger.Debug("FindUserWithFilter: We have an oResult - oResult.Path: [{0}]", oResult.Path)
                                Return True
                            End If
                        End If

                    End Using
                End Using

                Return False

            Catch ex As Exception
                Me._logger.Warn("FindUserWithFilter: Unhandled exception.")
                Me._logger.Error(ex)
                Return False
            End Try
        End Function

        ''' <summary>
        ''' With Secure authentication and Nothing for both credentials, the bind uses the identity
        ''' of the running process.
        ''' </summary>
        Private Function GetRootNode() As DirectoryEntry
            Dim root As New DirectoryEntry(Me._rootPath)
            root.AuthenticationType = AuthenticationTypes.Secure
            root.Password = Nothing
            root.Username = Nothing

            Return root
        End Function

        Private Function GetRootNode(Username As String, Password As String) As DirectoryEntry
            Dim root As New DirectoryEntry(Me._rootPath)
            root.AuthenticationType = AuthenticationTypes.Secure
            root.Password = Password
            root.Username = Username

            Return root
        End Function

        ''' <summary>
        ''' Each search result becomes one ADGroup. Properties that are missing come back as empty
        ''' strings from TryGetProperty.
        ''' </summary>
        Private Function GroupResultsToList(Results As SearchResultCollection) As List(Of ADGroup)
            Dim resultList As New List(Of ADGroup)
            For Each result As SearchResult In Results
                Dim group As New ADGroup() With {
                    .Name = Me.TryGetProperty(result, Me.NAME),
                    .SAMAccountName = Me.TryGetProperty(result, Me.SAMACCOUNTNAME),
                    .CN = Me.TryGetProperty(result, Me.CN),
                    .Description = Me.TryGetProperty(result, Me.DESCRIPTION),
                    .DistinguishedName = Me.TryGetProperty(result, Me.DISINGUISHEDNAME),
                    .ObjectCategory = Me.TryGetProperty(result, Me.OBJECTCATEGORY),
                    .ObjectClass = Me.TryGetProperty(result, Me.OBJECTCLASS)
                }

                resultList.Add(group)
            Next
            Return resultList
        End Function

        ''' <summary>
        ''' Only the first value is returned, so multi-valued properties such as objectClass lose
        ''' their other values. When indexing fails, the failure is logged at Debug level and
        ''' String.Empty is returned.
        ''' </summary>
        Private Function TryGetProperty(Result As SearchResult, PropertyName As String) As String
            Try
                Return Result.Properties(PropertyName).Item(0)
            Catch ex As Exception
                Me._logger.Debug("Property {0} not found", PropertyName)
                Return String.Empty
            End Try
        End Function

        ''' <summary>
        ''' Runs ListGroups on a thread-pool thread. It searches _rootNode, so Authenticate still
        ''' has to succeed first.
        ''' </summary>
        Public Async Function ListGroupsAsync(Optional Query As String = "(&(objectClass=group) (samAccountName=*))") As Task(Of List(Of ADGroup))
            Return Await Task.Run(Function() Me.ListGroups(Query))
        End Function

        ''' <summary>
        ''' Runs the ListUsers overload without attribute mappings on a thread-pool thread, so the
        ''' returned users have empty CustomAttributes lists.
        ''' </summary>
        Public Async Function ListUsersAsync(GroupName As String, Optional Filter As String = "(&(objectClass=user)(samAccountName=@SAMACCOUNTNAME)(!(UserAccountControl:1.2.840.113556.1.4.803:=2)))") As Task(Of List(Of ADUser))
            Return Await Task.Run(Function() Me.ListUsers(GroupName, Filter))
        End Function

    End Class
End Namespace
