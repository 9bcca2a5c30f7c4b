' Stands in for System.DirectoryServices.DirectoryEntry (ADSI on Windows), over Mono's Novell.Directory.Ldap.
' Paths take ADSI's forms "LDAP://server/DN", "LDAP://server", "LDAP://DN" and "". A path naming no server, or
' naming the process's domain (Environment.UserDomainName), reaches the domain controller that Mono's own
' System.DirectoryServices takes for such paths: the AppDomain data System.DirectoryServices.DefaultLdapHost and
' ...DefaultLdapPort, else the keys servername and port of the config section mainsoft.directoryservices/settings,
' else localhost:389.
Imports System.Collections.Specialized
Imports System.Configuration
Imports System.Text.RegularExpressions
Imports Novell.Directory.Ldap

Public Enum AuthenticationTypes
    Secure = 1
End Enum

Public Class DirectoryEntry
    Inherits System.ComponentModel.Component

    Private Const LDAP_PREFIX As String = "LDAP://"

    Public Property Path As String
    Public Property Username As String
    Public Property Password As String
    Public Property AuthenticationType As AuthenticationTypes

    Public Sub New(Path As String)
        Me.Path = Path
    End Sub

    ''' <summary>
    ''' Binds and reads the entry: a failed bind or a missing entry throws.
    ''' </summary>
    Public Sub RefreshCache()
        Dim oConnection = Connect()
        Try
            oConnection.Read(BaseDn(oConnection))
        Finally
            Unbind(oConnection)
        End Try
    End Sub

    ''' <summary>
    ''' Ends the session with an unbind and leaves closing the socket to the server. Disconnect would close the
    ''' stream under the library's reader thread, which may then fail outside any handler and end the process.
    ''' </summary>
    Friend Shared Sub Unbind(Connection As LdapConnection)
        Connection.SendRequest(New LdapUnbindRequest(Nothing), Nothing)
    End Sub

    ''' <summary>
    ''' The server part of the path, "" when it names none.
    ''' </summary>
    Friend Function Server() As String
        Dim oRest = PathRest()
        If oRest.Contains("/") Then Return oRest.Substring(0, oRest.IndexOf("/"))
        Return If(oRest.Contains("="), "", oRest)
    End Function

    Private Function PathRest() As String
        Dim oPath = If(Path, "")
        Return If(oPath.StartsWith(LDAP_PREFIX, StringComparison.OrdinalIgnoreCase), oPath.Substring(LDAP_PREFIX.Length), oPath)
    End Function

    ''' <summary>
    ''' The entry's DN; with none in the path, the domain's naming context from the root DSE.
    ''' </summary>
    Friend Function BaseDn(Connection As LdapConnection) As String
        Dim oRest = PathRest()
        If oRest.Contains("/") Then Return oRest.Substring(oRest.IndexOf("/") + 1)
        If oRest.Contains("=") Then Return oRest
        Dim oRootDse = Connection.Read("", {"defaultNamingContext", "namingContexts"})
        Return If(oRootDse.getAttribute("defaultNamingContext"), oRootDse.getAttribute("namingContexts")).StringValue
    End Function

    ''' <summary>
    ''' Connects and binds with Username and Password; without them anonymously, which stands in for the
    ''' process identity. A user name that is no DN (name or DOMAIN\name) is looked up by sAMAccountName.
    ''' </summary>
    Friend Function Connect() As LdapConnection
        Dim oHost = Server()
        Dim oPort = 389
        If oHost = "" OrElse oHost.Equals(Environment.UserDomainName, StringComparison.OrdinalIgnoreCase) Then
            oHost = Setting("Host", "servername", "localhost")
            oPort = CInt(Setting("Port", "port", "389"))
        ElseIf oHost.Contains(":") Then
            oPort = CInt(oHost.Substring(oHost.IndexOf(":") + 1))
            oHost = oHost.Substring(0, oHost.IndexOf(":"))
        End If

        Dim oConnection As New LdapConnection()
        oConnection.Connect(oHost, oPort)
        Try
            Dim oUser As String = Username
            If Not String.IsNullOrEmpty(oUser) AndAlso Not oUser.Contains("=") Then
                Dim oName = oUser.Substring(oUser.IndexOf("\") + 1)
                Dim oFound = oConnection.Search(BaseDn(oConnection), LdapConnection.SCOPE_SUB, $"(sAMAccountName={EscapeFilterValue(oName)})", {"1.1"}, False)
                If oFound.hasMore() Then oUser = oFound.next().DN
            End If
            ' A domain controller refuses a named bind with an empty password (LDAP takes it as anonymous) and a
            ' disabled account's bind (userAccountControl bit 2, ACCOUNTDISABLE), as invalid credentials.
            Dim oRefused = Not String.IsNullOrEmpty(oUser) AndAlso String.IsNullOrEmpty(Password)
            If Not oRefused Then
                oConnection.Bind(LdapConnection.Ldap_V3, oUser, CStr(Password))
                If Not String.IsNullOrEmpty(oUser) Then
                    Dim oControl = oConnection.Read(oUser, {"userAccountControl"}).getAttribute("userAccountControl")
                    oRefused = oControl IsNot Nothing AndAlso (CInt(oControl.StringValue) And 2) <> 0
                End If
            End If
            If oRefused Then Throw New LdapException("Invalid Credentials", LdapException.INVALID_CREDENTIALS, Nothing)
        Catch
            Unbind(oConnection)
            Throw
        End Try
        Return oConnection
    End Function

    Private Shared Function Setting(AppDomainKey As String, ConfigKey As String, DefaultValue As String) As String
        Dim oValue = TryCast(AppDomain.CurrentDomain.GetData("System.DirectoryServices.DefaultLdap" & AppDomainKey), String)
        Dim oSection = TryCast(ConfigurationManager.GetSection("mainsoft.directoryservices/settings"), NameValueCollection)
        If oValue Is Nothing AndAlso oSection IsNot Nothing Then oValue = oSection(ConfigKey)
        Return If(oValue, DefaultValue)
    End Function

    Friend Shared Function EscapeFilterValue(Value As String) As String
        Return Regex.Replace(Value, "[\\*()\x00]", Function(m) "\" & AscW(m.Value(0)).ToString("x2"))
    End Function

    ''' <summary>
    ''' Active Directory spells the naming attributes of a DN in capitals (CN=, OU=, DC=), slapd in small letters.
    ''' </summary>
    Friend Shared Function AdDn(Dn As String) As String
        Return Regex.Replace(Dn, "(^|(?<!\\),)\s*([A-Za-z][\w-]*)=", Function(m) m.Groups(1).Value & m.Groups(2).Value.ToUpperInvariant() & "=")
    End Function
End Class
