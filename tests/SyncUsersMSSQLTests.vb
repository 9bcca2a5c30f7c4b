Imports System.Security.Principal
Imports SelviRex.Modules.Interfaces.SyncUsers

Public Class SyncUsersMSSQLTests
    Implements IDisposable

    ''' <summary>
    ''' Each xUnit test gets its own instance, so every test starts with a fresh database, which
    ''' Dispose releases. The syncer is built on that same database.
    ''' </summary>
    Private ReadOnly _db As New SqlServerStandIn()
    Private ReadOnly _syncer As New SyncUsersMSSQL(TestLog.Config, _db.MSSQL)

    ''' <summary>
    ''' Inserts a group row and returns the value the tests use as its key. AdSync and Active are
    ''' the flags that the second test sets to 0 to keep a group out of the sync.
    ''' </summary>
    Private Function Group(Name As String, AdSync As Integer, Active As Integer) As Long
        Return _db.Execute("INSERT INTO TBDD_GROUPS (NAME, AD_SYNC, ACTIVE) VALUES (@p0, @p1, @p2)", Name, AdSync, Active)
    End Function

    Private Function User(UserName As String, GroupIds As Long()) As Long
        ' Seeds the names and email with Old values so the test can see the sync overwrite them.
        ' DEPARTMENT, ADDED_WHO and CHANGED_WHO are left NULL.
        Dim oUserId = _db.Execute("INSERT INTO TBDD_USER (USERNAME, PRENAME, NAME, EMAIL) VALUES (@p0, 'Old', 'Old', 'old@example.com')", UserName)
        For Each oGroupId In GroupIds
            _db.Execute("INSERT INTO TBDD_GROUPS_USER (USER_ID, GROUP_ID) VALUES (@p0, @p1)", oUserId, oGroupId)
        Next
        Return oUserId
    End Function

    Private Shared Function ADUser(Name As String, Given As String, Surname As String, Rid As Integer, ParamArray Attributes As ADUser.CustomAttribute()) As ADUser
        ' The email is built from the account name, and Rid becomes the last part of the SID, so
        ' each directory user gets a distinct one.
        Return New ADUser With {.samAccountName = Name, .GivenName = Given, .Surname = Surname, .Email = $"{Name}@example.com",
            .SId = New SecurityIdentifier($"S-1-5-21-1004336348-1177238915-682003330-{Rid}"), .CustomAttributes = Attributes.ToList()}
    End Function

    Private Function Members(GroupId As Long) As String()
        ' Ordering by the user name makes the array comparison independent of insert order.
        Return _db.Query("SELECT u.USERNAME FROM TBDD_GROUPS_USER gu JOIN TBDD_USER u ON u.GUID = gu.USER_ID WHERE gu.GROUP_ID = @p0 ORDER BY 1", GroupId) _
            .Select(Function(r) CStr(r(0))).ToArray()
    End Function

    <Fact>
    Public Sub SyncUsers_CreatesAndUpdatesUsersAndKeepsGroupMembersInLineWithDirectory()
        Dim oSales = Group("Sales", 1, 1)
        Dim oOther = Group("Other", 0, 1)
        Dim oAlice = User("ALICE", {oSales})
        User("BOB", {oSales, oOther})
        Dim oDepartment As New ADUser.CustomAttribute With {.Name = "department", .Value = "O'Brien & Co", .MSSQLColumn = "DEPARTMENT"}

        ' The group name and the directory names are lower case, while the tables hold upper-case
        ' names. The test expects them to match, and new users to be stored in upper case.
        Dim oSynced = _syncer.SyncUsers("sales", New List(Of ADUser) From {
            ADUser("alice", "Alice", "Smith", 1101), ADUser("carol", "Carol", "Jones", 1102, oDepartment)}, New List(Of AttributeMapping))

        Assert.Equal({"alice", "carol"}, oSynced.Select(Function(u) u.samAccountName).ToArray())
        ' The user absent from the directory list loses the Sales membership but keeps the one in
        ' Other, whose AD_SYNC is 0. Their user row also stays, giving three rows.
        Assert.Equal({"ALICE", "CAROL"}, Members(oSales))
        Assert.Equal({"BOB"}, Members(oOther))
        Dim oUsers = _db.Query("SELECT GUID, USERNAME, PRENAME, NAME, EMAIL, DEPARTMENT, ADDED_WHO, CHANGED_WHO FROM TBDD_USER ORDER BY GUID")
        Assert.Equal(3, oUsers.Count)
        ' The existing user keeps a NULL ADDED_WHO and gets only CHANGED_WHO set. Having no custom
        ' attribute, their DEPARTMENT stays NULL.
        Assert.Equal({oAlice, "ALICE", "Alice", "Smith", "alice@example.com", DBNull.Value, DBNull.Value, "Active Directory Sync"}, oUsers(0))
        ' Ordering by GUID puts the newly inserted user last, and Skip(1) drops its generated key.
        ' The department text, with its apostrophe and ampersand, must arrive unchanged.
        Assert.Equal({"CAROL", "Carol", "Jones", "carol@example.com", "O'Brien & Co", "Active Directory Sync", "Active Directory Sync"}, oUsers(2).Skip(1))
    End Sub

    <Fact>
    Public Sub SyncUsers_SyncsNobodyIntoGroupsNotSyncedOrNotActive()
        Dim oManual = Group("Manual", 0, 1)
        Dim oRetired = Group("Retired", 1, 0)
        User("BOB", {oManual, oRetired})
        ' Neither a group with AD_SYNC 0 nor one with ACTIVE 0 yields synced users. No user row is
        ' created, and the existing member is not removed.
        For Each oName In {"Manual", "Retired"}
            Assert.Empty(_syncer.SyncUsers(oName, New List(Of ADUser) From {ADUser("carol", "Carol", "Jones", 1102)}, New List(Of AttributeMapping)))
        Next
        Assert.Single(_db.Query("SELECT GUID FROM TBDD_USER"))
        Assert.Equal({"BOB"}, Members(oManual))
        Assert.Equal({"BOB"}, Members(oRetired))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        _db.Dispose()
    End Sub
End Class
