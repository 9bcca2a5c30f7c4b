Public Class ActiveDirectoryTests
    Implements IClassFixture(Of SlapdFixture)

    Private ReadOnly _ad As New ActiveDirectoryInterface(TestLog.Config)

    <Fact>
    Public Sub Authenticate_AsProcessIdentityOrWithUserNameAndPassword()
        Assert.True(_ad.Authenticate())
        Assert.True(_ad.Authenticate("anna", "anna-secret"))
        Assert.False(_ad.Authenticate("anna", "wrong"))
        Assert.False(_ad.Authenticate("anna", ""))
        Assert.False(_ad.Authenticate("bernd", "bernd-secret"))
        Assert.False(New ActiveDirectoryInterface(TestLog.Config, "LDAP://OU=Nowhere,DC=selvirex,DC=local").Authenticate())
    End Sub

    <Fact>
    Public Sub ListGroups_FindsGroupsWithTheirAttributes()
        Assert.True(_ad.Authenticate())
        Dim oGroups = _ad.ListGroups()
        Assert.Equal({"Accounting", "Auditors"}, oGroups.Select(Function(g) g.SAMAccountName).OrderBy(Function(n) n).ToArray())
        Dim oAccounting = oGroups.Single(Function(g) g.Name = "Accounting")
        Assert.Equal("Accounting staff", oAccounting.Description)
        Assert.Equal("CN=Accounting,OU=Staff,DC=selvirex,DC=local", oAccounting.DistinguishedName)
        Assert.Equal("", oGroups.Single(Function(g) g.CN = "Auditors").Description)
        Assert.Equal(2, _ad.ListGroupsAsync().Result.Count)
    End Sub

    <Fact>
    Public Sub ListUsers_ExpandsNestedGroupsAndLeavesDisabledUsersOut()
        Dim oUsers = _ad.ListUsers("Accounting")
        Assert.Equal({"anna", "carla"}, oUsers.Select(Function(u) u.samAccountName).OrderBy(Function(n) n).ToArray())
        Dim oAnna = oUsers.Single(Function(u) u.samAccountName = "anna")
        Assert.Equal({"Anna", "Maria", "Berg", "anna@selvirex.local"}, {oAnna.GivenName, oAnna.Middlename, oAnna.Surname, oAnna.Email})
        Assert.Equal("S-1-5-21-1-2-3-1101", oAnna.SId.Value)
        Assert.Equal(New Guid("00000000-0000-0000-0000-00000000044d"), oAnna.GUID)
        Assert.Equal(2, oUsers.Concat(_ad.ListUsersAsync("Accounting").Result).Distinct(New UserEqualityComparer()).Count())
        Assert.Contains(New ADUser With {.samAccountName = "carla"}, oUsers)
        Assert.Empty(_ad.ListUsers("NoSuchGroup"))
    End Sub

    <Fact>
    Public Sub ListUsers_MapsAttributesLeavingEmptyOnesOutAndAnEmptyFilterPassesAll()
        Dim oMappings As New List(Of AttributeMapping) From {
            New AttributeMapping With {.AttributeName = "mail", .MSSQLColumn = "EMAIL"},
            New AttributeMapping With {.AttributeName = "description", .MSSQLColumn = "COMMENT"}}
        Dim oUsers = _ad.ListUsers("Accounting", oMappings, "")
        Assert.Equal({"anna", "bernd", "carla"}, oUsers.Select(Function(u) u.samAccountName).OrderBy(Function(n) n).ToArray())
        Dim oAttributes = oUsers.ToDictionary(Function(u) u.samAccountName, Function(u) String.Join(";", u.CustomAttributes.Select(Function(a) $"{a.MSSQLColumn}={a.Value}")))
        Assert.Equal("EMAIL=anna@selvirex.local", oAttributes("anna"))
        Assert.Equal("", oAttributes("bernd"))
        Assert.Equal("COMMENT=Auditor", oAttributes("carla"))
    End Sub

    <Fact>
    Public Sub SyncUsersForGroup_WritesTheGroupsUsersIntoTheDatabase()
        Using oDb As New SqlServerStandIn()
            Dim oGroupId = oDb.Execute("INSERT INTO TBDD_GROUPS (NAME, AD_SYNC, ACTIVE) VALUES (@p0, 1, 1)", "Accounting")
            Dim oMappings As New List(Of AttributeMapping) From {New AttributeMapping With {.AttributeName = "description", .MSSQLColumn = "DEPARTMENT"}}

            Dim oUsers = _ad.SyncUsersForGroup("Accounting", oMappings, oDb.MSSQL)

            Assert.Equal({"anna", "carla"}, oUsers.Select(Function(u) u.samAccountName).OrderBy(Function(n) n).ToArray())
            Dim oRows = oDb.Query("SELECT u.USERNAME, u.PRENAME, u.EMAIL, u.DEPARTMENT FROM TBDD_GROUPS_USER gu JOIN TBDD_USER u ON u.GUID = gu.USER_ID WHERE gu.GROUP_ID = @p0 ORDER BY 1", oGroupId)
            Assert.Equal({"ANNA|Anna|anna@selvirex.local|", "CARLA|Carla||Auditor"}, oRows.Select(Function(r) String.Join("|", r)).ToArray())
        End Using
    End Sub
End Class
