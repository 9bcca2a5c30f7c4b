Imports System.Diagnostics
Imports System.Net
Imports System.Net.Sockets
Imports System.Security.Cryptography.X509Certificates
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

''' <summary>
''' Makes a certificate with openssl and puts it into CurrentUser\My, and starts the GraphQL stand-in on a
''' free loopback port; takes the certificate out again and stops the stand-in afterwards.
''' </summary>
Public Class GraphQLFixture
    Implements IDisposable

    Public ReadOnly Certificate As X509Certificate2
    Public ReadOnly BaseUrl As String
    Private ReadOnly _service As GraphQLService.GraphQLListener

    Sub New()
        Dim oFolder = Path.Combine(Path.GetTempPath(), "selvirex-tests")
        Dim oCertFile = Path.Combine(oFolder, "graphql-client.cer"), oKeyFile = Path.Combine(oFolder, "graphql-client.key")
        Directory.CreateDirectory(oFolder)
        Dim oStart As New ProcessStartInfo("openssl", $"req -x509 -newkey rsa:2048 -nodes -days 1 -subj /CN=SelviRexGraphQLTest -keyout ""{oKeyFile}"" -outform DER -out ""{oCertFile}""") With {.UseShellExecute = False, .RedirectStandardError = True}
        Using oOpenssl = Process.Start(oStart)
            oOpenssl.StandardError.ReadToEnd()
            oOpenssl.WaitForExit()
        End Using
        File.Delete(oKeyFile)
        Certificate = New X509Certificate2(oCertFile)
        Using oStore As New X509Store(StoreName.My, StoreLocation.CurrentUser)
            oStore.Open(OpenFlags.ReadWrite)
            oStore.Add(Certificate)
        End Using

        Dim oProbe As New TcpListener(IPAddress.Loopback, 0)
        oProbe.Start()
        BaseUrl = $"http://127.0.0.1:{CType(oProbe.LocalEndpoint, IPEndPoint).Port}"
        oProbe.Stop()
        _service = New GraphQLService.GraphQLListener(BaseUrl & "/", Path.Combine(Path.GetDirectoryName(GetType(GraphQLFixture).Assembly.Location), "data", "graphql.json"))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        _service.Dispose()
        Using oStore As New X509Store(StoreName.My, StoreLocation.CurrentUser)
            oStore.Open(OpenFlags.ReadWrite)
            oStore.Remove(Certificate)
        End Using
    End Sub
End Class

Public Class GraphQLInterfaceTests
    Implements IClassFixture(Of GraphQLFixture)

    Private ReadOnly _fixture As GraphQLFixture

    Sub New(Fixture As GraphQLFixture)
        _fixture = Fixture
    End Sub

    Private Function Client(Fingerprint As String) As GraphQLInterface
        Return New GraphQLInterface(TestLog.Config, _fixture.BaseUrl, "clerk@example.org", "s3cret", Fingerprint)
    End Function

    <Fact>
    Public Sub Certificate_FoundByFingerprint_NothingForAnUnknownOneThatStillLogsIn()
        Assert.Equal(_fixture.Certificate.Thumbprint, Client(_fixture.Certificate.Thumbprint).Certificate?.Thumbprint)
        Dim oWithout = Client(New String("0"c, 40))
        Assert.Null(oWithout.Certificate)
        Using oResponse = oWithout.Login()
            Assert.Equal(HttpStatusCode.OK, oResponse.StatusCode)
        End Using
    End Sub

    <Fact>
    Public Sub LoginQueryLogout_AnswersRequestedFields_RefusesQueryAfterLogout()
        Const QUERY = "query Invoices { invoices { number seller { name } } }"
        Dim oApi = Client(_fixture.Certificate.Thumbprint)
        Using oResponse = oApi.Login()
            Assert.Equal(HttpStatusCode.OK, oResponse.StatusCode)
        End Using

        Dim oAnswer As JObject
        Using oResponse = oApi.GetData(QUERY, "Invoices"), oReader As New StreamReader(oResponse.GetResponseStream())
            oAnswer = JObject.Parse(oReader.ReadToEnd())
        End Using
        Assert.Equal("{""data"":{""invoices"":[{""number"":""R-1"",""seller"":{""name"":""Acme GmbH""}},{""number"":""R-2"",""seller"":{""name"":""Gamma KG""}}]}}",
                     oAnswer.ToString(Formatting.None))
        Assert.True(oApi.ReadJSONPathFragmented(oAnswer, "data.invoices[1].seller.name"))
        Assert.False(oApi.ReadJSONPathFragmented(oAnswer, "data.invoices[0].buyer.name"))

        oApi.Logout().Close()
        Dim oRefused = Assert.Throws(Of WebException)(Function() oApi.GetData(QUERY, "Invoices"))
        Assert.Equal(HttpStatusCode.Unauthorized, CType(oRefused.Response, HttpWebResponse).StatusCode)
    End Sub
End Class
