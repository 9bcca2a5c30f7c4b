Imports SelviRex.Modules.Interfaces.ZUGFeRD
Imports System.Text.RegularExpressions
Imports SelviRex.Modules.Base
Imports SelviRex.Modules.Database
Imports SelviRex.Modules.Logging

Namespace Global.SelviRex.Modules.Interfaces.SyncUsers
''' <summary>
''' Implementation of the <see cref="ISyncUsers"/> interface for MSSQL. 
''' </summary>
Public Class SyncUsersMSSQL
    Implements ISyncUsers

    Private _logConfig As LogConfig

    Private _logger As Logger

    Private _mssql As MSSQLServer

    ''' <summary>
    ''' Stamp written into ADDED_WHO on inserts and into CHANGED_WHO on updates, so rows touched by
    ''' the sync can be told apart from others.
    ''' </summary>
    Private Const ADDED_WHO As String = "Active Directory Sync"

    ''' <summary>
    ''' Returns an instance of <see cref="SyncUsersMSSQL"/>.
    ''' </summary>
    ''' <param name="LogConfig">An instance of <see cref="LogConfig"/>.</param>
    ''' <param name="MSSQL">An instance of <see cref="MSSQLServer"/>.</param>
    Public Sub New(LogConfig As LogConfig, MSSQL As MSSQLServer)
        _logConfig = LogConfig
        ' The logger is taken once here and reused by every method of the instance.
        _logger = LogConfig.GetLogger()
        _mssql = MSSQL
    End Sub

    ''' <summary>
    ''' Syncs a group of users to the MSSQL database.
    ''' </summary>
    ''' <param name="GroupName">Name of the group to sync.</param>
    ''' <param name="Users">A List of instances of <see cref="ADUser"/>.</param>
    ''' <param name="PropertyMapping">An instance of <see cref="AttributeMapping"/>.</param>
    ''' <returns>A List of instances of <see cref="ADUser"/>.</returns>
    Public Function SyncUsers(GroupName As String, Users As List(Of ADUser), PropertyMapping As List(Of AttributeMapping)) As List(Of ADUser) Implements ISyncUsers.SyncUsers
        ' addedUsers collects only users that got through create or update and the group link;
        ' usersInGroup collects the database ids whose membership must survive the cleanup delete
        ' at the end.
        Dim addedUsers As List(Of ADUser) = New List(Of ADUser)
        Dim usersInGroup As List(Of Long) = New List(Of Long)

        Dim groupId As Integer
        Try
            _logger.Debug("Getting group Id for group {0}", GroupName)
            ' GetGroupId returns 0 when the group is missing or not flagged AD_SYNC and ACTIVE;
            ' then the method returns an empty list before any user is written and before any
            ' membership is deleted.
            groupId = GetGroupId(GroupName)
            If groupId = 0 Then
                _logger.Debug("Group {0} does not exist in database. Exiting.", GroupName)
                Return addedUsers
            End If
            _logger.Debug("Using group Id {0}", groupId)
        Catch ex As Exception
            _logger.Error(ex)
            Return addedUsers
        End Try

        Dim newUsers As List(Of ADUser) = New List(Of ADUser)
        Dim updatedUsers As List(Of ADUser) = New List(Of ADUser)

        ' Each user goes through lookup, create or update, custom attributes and group link in
        ' that order; a failure in lookup, create/update or link skips only that user through
        ' Continue For.
        For Each currentUser As ADUser In Users
            Dim userId As Long
            Dim userExists As Boolean
            Try
                _logger.Debug("Checking if user [{0}] exists", currentUser)
                userId = GetUserId(currentUser.samAccountName)
                userExists = userId > 0
                _logger.Debug("User [{0}] exists in database: [{1}]", currentUser, userExists)
            Catch ex As Exception
                _logger.Error(ex)
                _logger.Warn("Could not get UserId for user. Skipping.")
                Continue For
            End Try

            ' An existing user's id is kept before the update runs, so even when UpdateUser throws
            ' and the user is skipped, the user's link is not removed by the cleanup delete.
            If userExists Then usersInGroup.Add(userId)

            Try
                If Not userExists Then
                    _logger.Debug("Creating new user for [{0}]", currentUser)
                    ' A new user's id joins usersInGroup only after CreateUser returns; if the
                    ' insert throws, the id is never added.
                    userId = CreateUser(currentUser)
                    usersInGroup.Add(userId)
                    _logger.Debug("User created with Id [{0}]", userId)
                    _logger.Info("Added new User [{0}]", currentUser)
                    newUsers.Add(currentUser)
                Else
                    _logger.Debug("Updating user [{0}]", currentUser)
                    ' The id returned by UpdateUser replaces userId and is used for the attributes
                    ' and the group link below; a return of 0 only keeps the user out of
                    ' updatedUsers.
                    userId = UpdateUser(currentUser)
                    If Not userId = 0 Then
                        _logger.Debug("User created with Id [{0}]", userId)
                        _logger.Info("Updated User [{0}]", currentUser)
                        updatedUsers.Add(currentUser)
                    End If
                End If
            Catch ex As Exception
                _logger.Error(ex)
                _logger.Warn("Could Not create/update user [{0}]. Skipping.", currentUser)
                Continue For
            End Try

            Try
                ' Failures here are logged and swallowed, so a user with bad custom attributes
                ' still reaches the group link and addedUsers.
                AddCustomAttributesToUser(currentUser, userId)
            Catch ex As Exception
                _logger.Error(ex)
                _logger.Debug("Could Not add custom attributes to user {0}. Continuing.", currentUser)
            End Try

            Try
                ' AddUserToGroup returns False when the link already exists, so the info line
                ' appears only for a newly created link; an exception skips the user.
                If AddUserToGroup(userId, groupId) Then _logger.Info("User [{0}] added to group [{1}]", currentUser, GroupName)
            Catch ex As Exception
                _logger.Error(ex)
                _logger.Warn("Could Not add user {0} to group {1}. Skipping.", currentUser, GroupName)
                Continue For
            End Try

            addedUsers.Add(currentUser)

        Next

        ' Ids become a comma list for the NOT IN clause, e.g. ids 3 and 8 give "3,8"; an empty
        ' list is replaced by 0 so the clause still has one value.
        Dim usersInGroupString As String = String.Join(",", usersInGroup)
        If usersInGroup.Count = 0 Then
            _logger.Info("Group {0} does not contain any users.", GroupName)
            usersInGroupString = 0
        End If

        ' Removes every link of this group whose user id is not in the list, and SELECT @@ROWCOUNT
        ' returns the deleted count as the scalar; e.g. group 5 linked to users 3, 8 and 12 with
        ' list "3,8" loses the row for 12 and yields 1.
        Dim deleteQuery As String = "DELETE FROM TBDD_GROUPS_USER WHERE USER_ID NOT IN ({0}) AND GROUP_ID = {1}; SELECT @@ROWCOUNT"
        deleteQuery = String.Format(deleteQuery, usersInGroupString, groupId)
        Dim deleteResult = _mssql.GetScalarValue(deleteQuery)

        If newUsers.Count > 0 Then
            _logger.Info("Created [{0}] new users", newUsers.Count)
        End If
        _logger.Info("Updated [{0}] users", updatedUsers.Count)
        ' The removal count is logged only when at least one link was deleted.
        If deleteResult > 0 Then _logger.Info("Removed [{0}] users from Group [{1}]", deleteResult, GroupName)

        Return addedUsers
    End Function

    ''' <summary>
    ''' Connects a user with a group.
    ''' </summary>
    ''' <param name="UserId">Id of the user to connect.</param>
    ''' <param name="GroupId">Id of the group to connect.</param>
    ''' <returns>True if successful; Excpetion otherwise.</returns>
    Private Function AddUserToGroup(UserId As Integer, GroupId As Integer) As Boolean Implements ISyncUsers.AddUserToGroup
        Try
            ' Counting first means an existing link is never inserted a second time; a count of 0
            ' leads to the insert, any other count returns False.
            Dim query As String = "SELECT COUNT(*) FROM TBDD_GROUPS_USER WHERE USER_ID = {0} And GROUP_ID = {1}"
            query = String.Format(query, UserId, GroupId)
            Dim result As Boolean = True
            Dim count = _mssql.GetScalarValue(query)

            If count = 0 Then
                query = "INSERT INTO TBDD_GROUPS_USER (USER_ID, GROUP_ID, ADDED_WHO) VALUES ({0}, {1}, '{2}')"
                query = String.Format(query, UserId, GroupId, ADDED_WHO)
                result = _mssql.ExecuteNonQuery(query)
            Else
                _logger.Debug(String.Format("UserGroup-Relation [{0}/{1}] already existing", UserId, GroupId))
                Return False
            End If

            ' A False result from ExecuteNonQuery is turned into an exception, so the caller sees
            ' either True or an exception for a new link.
            If Not result Then Throw New Exception("Error while adding user to group!")

            Return True
        Catch ex As Exception
            ' Every error is logged here and thrown again, leaving the skip decision to SyncUsers.
            _logger.Error(ex)
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Gets the Id of a group.
    ''' </summary>
    ''' <param name="GroupName">Name of the group.</param>
    ''' <returns>Id of the group if successful; Excpetion otherwise.</returns>
    Private Function GetGroupId(GroupName As String) As Integer Implements ISyncUsers.GetGroupId
        Try
            Dim groupGuid As Object
            ' Names match case-insensitively because both sides go through UPPER, and only groups
            ' with AD_SYNC = 1 and ACTIVE = 1 are found.
            Dim query As String = "SELECT GUID FROM TBDD_GROUPS WHERE UPPER(NAME) = UPPER('{0}')" &
                " AND AD_SYNC = 1 AND ACTIVE = 1"
            ' A Nothing name becomes an empty string and single quotes are doubled so the name
            ' stays inside the SQL literal.
            query = String.Format(query, If(GroupName, String.Empty).Replace("'", "''"))
            groupGuid = _mssql.GetScalarValue(query)

            ' A DBNull or 0 scalar is reported as 0, which callers read as no group.
            If IsDBNull(groupGuid) OrElse groupGuid = 0 Then
                _logger.Debug("Group {0} not found in database.", GroupName)
                Return 0
            End If

            Return groupGuid
        Catch ex As Exception
            _logger.Error(ex)
            Throw ex
        End Try


    End Function

    ''' <summary>
    ''' Gets the Id of a user.
    ''' </summary>
    ''' <param name="UserName">Name of the user.</param>
    ''' <returns>Id of the user if successful; Excpetion otherwise.</returns>
    Private Function GetUserId(UserName As String) As Integer Implements ISyncUsers.GetUserId
        Try
            ' Usernames match case-insensitively; this also finds the uppercased USERNAME that
            ' CreateUser stores, whatever casing the directory returns.
            Dim query As String = "SELECT GUID FROM TBDD_USER WHERE UPPER(USERNAME) = UPPER('{0}')"
            query = String.Format(query, If(UserName, String.Empty).Replace("'", "''"))
            Dim userGuid = _mssql.GetScalarValue(query)
            ' Nothing, DBNull and 0 all map to 0, the value callers treat as no such user.
            If (IsDBNull(userGuid) OrElse IsNothing(userGuid)) OrElse userGuid = 0 Then
                _logger.Debug("User [{0}] does not exist", UserName)
                Return 0
            Else
                Return userGuid
            End If
        Catch ex As Exception
            _logger.Error(ex)
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Creates a user.
    ''' </summary>
    ''' <param name="User">An instance of <see cref="ADUser"/>.</param>
    ''' <returns>Id of the created user if successful; Excpetion otherwise.</returns>
    Private Function CreateUser(User As ADUser) As Integer Implements ISyncUsers.CreateUser
        Try
            ' A Nothing user raises ArgumentNullException, which the catch below logs and throws
            ' on.
            If User Is Nothing Then
                _logger.Warn("Argument [User] is nothing. Exiting.")
                Throw New ArgumentNullException("User")
            End If
            ' Existence is checked again here, so calling CreateUser for a name already stored
            ' returns that id instead of inserting a second row.
            Dim userId As Integer = GetUserId(User.samAccountName)
            _logger.Debug("UserId of User [{0}] is [{1}]", User, userId)
            If userId = 0 Then
                Dim query As String

                ' Each value goes through EscapeForSQL before it is placed between quotes in the
                ' insert.
                Dim prename As String = User.GivenName.EscapeForSQL
                Dim surname As String = User.Surname.EscapeForSQL
                Dim username As String = User.samAccountName.EscapeForSQL
                Dim email As String = User.Email.EscapeForSQL

                ' USERNAME is stored uppercased by UPPER in the statement, whatever casing
                ' samAccountName has.
                query = "INSERT INTO TBDD_USER (PRENAME, NAME, USERNAME, EMAIL, ADDED_WHO) VALUES ('{0}', '{1}', UPPER('{2}'), '{3}', '{4}')"
                query = String.Format(query, prename, surname, username, email, ADDED_WHO)
                Dim result As Boolean = _mssql.ExecuteNonQuery(query)
                If result Then
                    ' The new id is read back by a second name lookup, not taken from the insert
                    ' itself.
                    userId = GetUserId(User.samAccountName)
                    Return userId
                Else
                    Throw New Exception(String.Format("Error while inserting user {0}!", User.samAccountName))
                End If
            Else
                Return userId
            End If

        Catch ex As Exception
            _logger.Error(ex)
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Updates a user.
    ''' </summary>
    ''' <param name="User">An instance of <see cref="ADUser"/>.</param>
    ''' <returns>Id of the updated user if successful; Excpetion otherwise.</returns>
    Private Function UpdateUser(User As ADUser) As Integer
        Try
            ' A Nothing user returns Nothing, which as Integer is 0, so SyncUsers does not count
            ' it as updated.
            If User Is Nothing Then
                _logger.Warn("Error in UpdateUser - User object is nothing")
                Return Nothing
            End If

            ' Exit Function returns the default 0 here as well.
            If User.samAccountName Is Nothing Then
                _logger.Warn("Error in UpdateUser - User samAccountName is nothing")
                Exit Function
            End If

            Dim userId As Integer = GetUserId(User.samAccountName)

            If Not IsNothing(userId) Then
                ' The update runs only for an id above 0; otherwise userId, which is then 0, is
                ' returned unchanged.
                If userId > 0 Then
                    Dim query As String
                    Dim prename As String = User.GivenName.EscapeForSQL
                    Dim surname As String = User.Surname.EscapeForSQL
                    Dim email As String = User.Email.EscapeForSQL
                    ' Only first name, surname and email are rewritten, matched by GUID; USERNAME
                    ' keeps its stored value.
                    query = "UPDATE TBDD_USER SET PRENAME = '{0}', NAME = '{1}', EMAIL = '{2}', CHANGED_WHO = '{3}' WHERE GUID = {4}"
                    query = String.Format(query, prename, surname, email, ADDED_WHO, userId)
                    Dim result As Boolean = _mssql.ExecuteNonQuery(query)

                    If Not result Then
                        Throw New Exception(String.Format("Error while updating user {0}!", User.samAccountName))
                    End If

                End If

                Return userId
            Else
                _logger.Warn("Error in UpdateUser - Could not get a userid for samAccountName: " & User.samAccountName)
                Return False
            End If

        Catch ex As Exception
            _logger.Error(ex)
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Adds custom attributes to a user.
    ''' </summary>
    ''' <param name="User">An instance of <see cref="ADUser"/>.</param>
    ''' <param name="UserId">Id of the user to add the custom attributes to.</param>
    Public Sub AddCustomAttributesToUser(User As ADUser, UserId As Integer) Implements ISyncUsers.AddCustomAttributesToUser
        ' If CustomAttributes is Nothing, reading Count throws, and SyncUsers logs that and moves
        ' on.
        Dim attributes As List(Of ADUser.CustomAttribute) = User.CustomAttributes
        _logger.Debug("Adding {0} Custom Attributes to User {1}", attributes.Count, User)
        For Each attribute As ADUser.CustomAttribute In attributes
            _logger.Debug("Adding Custom Attribute [{0}] with value [{1}] to User [{2}]", attribute.MSSQLColumn, attribute.Value, User)
            ' String.Format turns a Nothing value into an empty string and any other value into
            ' its text; single quotes are then doubled.
            Dim attributeValue As String = String.Format("{0}", attribute.Value).Replace("'", "''")
            ' The column name comes from MSSQLColumn as an identifier, and one UPDATE runs per
            ' attribute, each also setting CHANGED_WHO.
            Dim attributeInsertQuery = "UPDATE TBDD_USER SET {0} = '{1}', CHANGED_WHO = '{2}' WHERE GUID = {3}"
            attributeInsertQuery = String.Format(attributeInsertQuery, attribute.MSSQLColumn, attributeValue, ADDED_WHO, UserId)
            Dim attributeInsertResult As Boolean = _mssql.ExecuteNonQuery(attributeInsertQuery)
            ' A failed update is only logged at debug level and the loop goes on with the next
            ' attribute.
            If Not attributeInsertResult Then
                _logger.Debug("Custom Attribute {0} could not be added to user {1}", attribute.Name, User.samAccountName)
            End If
        Next
    End Sub

End Class
End Namespace
