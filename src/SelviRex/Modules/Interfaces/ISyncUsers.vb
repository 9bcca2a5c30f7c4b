' Contract for copying directory users into an application group. SyncUsers takes the group name,
' the users and the attribute mappings, and returns a user list. The other members work on one
' user at a time by integer id: they look users up, create them, add them to groups and extend
' them.
Imports SelviRex.Modules.Interfaces.ZUGFeRD
Imports System.Security.Principal
Imports System.DirectoryServices.AccountManagement
Imports System.DirectoryServices

Namespace Global.SelviRex.Modules.Interfaces
    Public Interface ISyncUsers
        Function SyncUsers(GroupName As String, Users As List(Of ADUser), PropertyMapping As List(Of AttributeMapping)) As List(Of ADUser)
        Function GetGroupId(GroupName As String) As Integer
        Function GetUserId(UserName As String) As Integer
        Function CreateUser(User As ADUser) As Integer
        Function AddUserToGroup(UserId As Integer, GroupId As Integer) As Boolean
        Sub AddCustomAttributesToUser(User As ADUser, UserId As Integer)
    End Interface
End Namespace
