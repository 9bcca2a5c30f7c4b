Imports System.Diagnostics
Imports System.Net
Imports System.Net.Sockets

''' <summary>
''' Starts slapd (stubs/ActiveDirectory, standing in for the domain controller) on a free port of 127.0.0.1,
''' with its configuration and data in a temp folder, and points the setting that host-less LDAP paths
''' follow at it; stops it at the end.
''' </summary>
Public Class SlapdFixture
    Implements IDisposable

    Private ReadOnly _folder As String = Path.Combine(Path.GetTempPath(), "selvirex-slapd-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly _slapd As Process

    Public Sub New()
        Dim oSource = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ActiveDirectory")
        Directory.CreateDirectory(Path.Combine(_folder, "data"))
        File.Copy(Path.Combine(oSource, "ad.schema"), Path.Combine(_folder, "ad.schema"))
        Dim oConfig = Path.Combine(_folder, "slapd.conf")
        File.WriteAllText(oConfig, File.ReadAllText(Path.Combine(oSource, "slapd.conf")).Replace("@DIR@", _folder))
        Run("/usr/sbin/slapadd", $"-f ""{oConfig}"" -l ""{Path.Combine(oSource, "seed.ldif")}""").WaitForExit()

        Dim oFree As New TcpListener(IPAddress.Loopback, 0)
        oFree.Start()
        Dim oPort = CType(oFree.LocalEndpoint, IPEndPoint).Port
        oFree.Stop()
        _slapd = Run("/usr/sbin/slapd", $"-d 0 -f ""{oConfig}"" -h ldap://127.0.0.1:{oPort}/")

        For i = 1 To 100
            Try
                Using oClient As New TcpClient("127.0.0.1", oPort)
                End Using
                Exit For
            Catch ex As SocketException
                Threading.Thread.Sleep(100)
            End Try
        Next
        AppDomain.CurrentDomain.SetData("System.DirectoryServices.DefaultLdapHost", "127.0.0.1")
        AppDomain.CurrentDomain.SetData("System.DirectoryServices.DefaultLdapPort", oPort.ToString())
    End Sub

    Private Shared Function Run(FileName As String, Arguments As String) As Process
        Return Process.Start(New ProcessStartInfo(FileName, Arguments) With {.UseShellExecute = False, .RedirectStandardError = False})
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        _slapd.Kill()
        _slapd.WaitForExit()
        Directory.Delete(_folder, True)
    End Sub
End Class
