' Wraps a GraphQL HTTP service that is reached with a client certificate and a session cookie. The
' constructor looks up the certificate by thumbprint in the Windows certificate stores. Login,
' Logout and GetData each serialize a small JSON payload, build a POST through GetRequest, write
' the body and hand the raw response back to the caller. Every request shares one cookie
' container, so cookies returned by the login response are sent again with later GetData and
' Logout calls. ReadJSONPathFragmented is a separate helper that reports how far a dotted path
' resolves in a parsed response.
Imports SelviRex.Modules.Interfaces.ZUGFeRD
Imports System.Net
Imports System.IO
Imports System.Text
Imports SelviRex.Modules.Logging
Imports System.Security.Cryptography
Imports System.Security.Cryptography.X509Certificates
Imports Newtonsoft.Json
Imports System.Security.Principal
Imports Newtonsoft.Json.Linq

Namespace Global.SelviRex.Modules.Interfaces
    Public Class GraphQLInterface

        Private _logConfig As LogConfig
        Private _logger As Logger
        Private _baseUrl As String
        Private _userEmail As String
        Private _userPassword As String
        Private _certificate As X509Certificate2
        ''' <summary>
        ''' Created on first use by GetCookies and reused by every request, which is how session
        ''' cookies outlive a single call.
        ''' </summary>
        Private _cookieJar As CookieContainer
        Private _Encoding As New UTF8Encoding

        ''' <summary>
        ''' When this is Nothing, requests bypass any proxy, including the system default one.
        ''' </summary>
        Public Property Proxy As WebProxy
        Public Property Credentials As NetworkCredential
        ''' <summary>
        ''' Only Login raises this event, to report its progress to subscribers.
        ''' </summary>
        Public Event LogRequested As EventHandler(Of String)

        ''' <summary>
        ''' These three limits are passed to the CookieContainer constructor: 300 cookies in total,
        ''' 20 per domain and 32768 bytes per cookie.
        ''' </summary>
        Const MAX_COOKIE_SIZE = 32768
        Const MAX_COOKIE_COUNT = 300
        Const MAX_COOKIE_COUNT_PER_DOMAIN = 20

        ''' <summary>
        ''' Stays Nothing when the constructor finds no match, and requests are then sent without a
        ''' client certificate.
        ''' </summary>
        ReadOnly Property Certificate As X509Certificate2
            Get
                Return _certificate
            End Get
        End Property

        ''' <summary>
        ''' Searches CurrentUser before LocalMachine and, within each, Root before My, keeping the
        ''' first match. If one certificate sits in both LocalMachine/Root and CurrentUser/My, the
        ''' CurrentUser/My copy wins because the location loop is the outer one. Exceptions are
        ''' logged and not rethrown, so construction never fails because of the lookup.
        ''' </summary>
        Sub New(LogConfig As LogConfig, BaseUrl As String, Email As String, Password As String, CertificateFingerprint As String)
            Try
                _logConfig = LogConfig
                _logger = LogConfig.GetLogger
                _baseUrl = BaseUrl
                _userEmail = Email
                _userPassword = Password

                ' Find stores
                Dim storeNames As New List(Of System.Security.Cryptography.X509Certificates.StoreName) From {StoreName.Root, StoreName.My}
                Dim storeLocations As New List(Of System.Security.Cryptography.X509Certificates.StoreLocation) From {StoreLocation.CurrentUser, StoreLocation.LocalMachine}
                Dim certificate As X509Certificate2 = Nothing

                For Each storeLocation In storeLocations
                    _logger.Debug("Checking Stores in Location [{0}]", storeLocation.ToString)
                    For Each storeName In storeNames
                        ' Passing False lets expired or untrusted certificates match as well.
                        certificate = FindCertificateByFingerprint(storeLocation, storeName, CertificateFingerprint, False)
                        If certificate IsNot Nothing Then
                            _logger.Info("Certificate found in Store [{0}]/[{1}]!", storeName.ToString, storeLocation.ToString)
                            Exit For
                        End If
                    Next
                    ' The inner Exit For only leaves the store loop, so this check is needed to
                    ' stop the location loop too.
                    If certificate IsNot Nothing Then Exit For
                Next

                If certificate Is Nothing Then
                    _logger.Warn("Certificate could not be found! Exiting.")
                    Exit Sub
                End If

                _certificate = certificate
            Catch ex As Exception
                _logger.Error(ex)
            End Try
        End Sub

        ' FindCertificateByFingerprint
        ' returns Nothing, if certificate was not found.
        Private Function FindCertificateByFingerprint(pLocation As StoreLocation, pStoreName As StoreName, pFingerprint As String, pValidOnly As Boolean) As X509Certificate2
            Try
                Dim store = New X509Store(pStoreName, pLocation)
                Dim locationName = pLocation.ToString

                _logger.Info("Opening Store [{0}]/[{1}]..", locationName, store.Name)
                store.Open(OpenFlags.ReadOnly)
                _logger.Info("Available Certificates in Store [{0}]/[{1}]: [{2}]", locationName, store.Name, store.Certificates.Count)
                For Each cert In store.Certificates
                    _logger.Debug("FriendlyName: {0}", cert.FriendlyName)
                    _logger.Debug("IssuerName: {0}", cert.IssuerName.Name)
                    _logger.Debug("SubjectName: {0}", cert.SubjectName.Name)
                    _logger.Debug("Fingerprint: {0}", cert.Thumbprint)
                Next
                _logger.Debug("Looking for Certificate with Fingerprint [{0}]", pFingerprint)
                Dim certificates = store.Certificates.Find(X509FindType.FindByThumbprint, pFingerprint, pValidOnly)
                _logger.Debug("Closing store..")
                store.Close()

                ' The collection returned by Find stays usable after the store has been closed.
                If certificates.Count = 0 Then
                    _logger.Debug("Certificate with Fingerprint [{0}] not found in Store [{1}]/[{2}]", pFingerprint, locationName, store.Name)
                    Return Nothing
                Else
                    Return certificates.Item(0)
                End If
            Catch ex As Exception
                _logger.Warn("Unexpected error while searching for certificate with Fingerprint [{0}].", pFingerprint)
                _logger.Error(ex)
                Return Nothing
            End Try
        End Function

        ''' <summary>
        ''' CookieContainer.Add throws if the cookie has no Domain, so callers must supply a
        ''' complete cookie.
        ''' </summary>
        Sub SaveCookies(Cookie As System.Net.Cookie)
            GetCookies.Add(Cookie)
        End Sub

        ''' <summary>
        ''' Posts the email and password to /login. Call it before GetData so that the session
        ''' cookies are in the shared jar. The caller owns the returned response. Errors are logged
        ''' and then thrown again.
        ''' </summary>
        Function Login() As HttpWebResponse
            Try
                RaiseEvent LogRequested(Me, $"Login started with user: [{_userEmail}]")


                ' The password is sent under the JSON key "token".
                Dim data = New LoginData With {.email = _userEmail, .token = _userPassword}
                Dim postData = ToBytes(JsonConvert.SerializeObject(data))
                Dim request = GetRequest("/login", postData)
                RaiseEvent LogRequested(Me, "Sending HTTP request to GraphQL")
                RaiseEvent LogRequested(Me, $"Request Host: [{request.Host}]")
                RaiseEvent LogRequested(Me, $"Request Address: [{request.Address}]")
                RaiseEvent LogRequested(Me, $"Request Method: [{request.Method}]")
                RaiseEvent LogRequested(Me, $"Request ContentType: [{request.ContentType}]")

                ' Write the request to the server
                Using reqStream As Stream = request.GetRequestStream
                    ' The body has to be fully written before GetResponse is called, and its
                    ' length must equal the ContentLength that GetRequest set.
                    reqStream.Write(postData, 0, postData.Length)
                End Using

                ' Return
                Return request.GetResponse


            Catch ex As Exception
                ' Error handling
                _logger.Error(ex)
                Throw ex
            End Try
        End Function

        ''' <summary>
        ''' Sends only the email, and relies on the session cookie in the shared jar to identify the
        ''' session.
        ''' </summary>
        Function Logout() As HttpWebResponse
            Try
                ' Set Parameters
                Dim data = New LogoutData With {.email = _userEmail}
                Dim postData = ToBytes(JsonConvert.SerializeObject(data))
                Dim request = GetRequest("/logout", postData)

                ' Write the request to the server
                Using reqStream As Stream = request.GetRequestStream
                    reqStream.Write(postData, 0, postData.Length)
                End Using

                ' Return
                Return request.GetResponse

            Catch ex As Exception
                ' Error
                _logger.Error(ex)
                Throw ex
            End Try
        End Function

        ''' <summary>
        ''' Produces a body such as {"query":"...","operationName":"...","variables":{}}. Variables
        ''' are always an empty object, so any values must be written into the query text itself.
        ''' </summary>
        Function GetData(Query As String, OperationName As String) As HttpWebResponse
            Try
                ' Set Parameters
                Dim queryData = New QueryData With {.operationName = OperationName, .query = Query, .variables = New Object}
                Dim rawJSON = JsonConvert.SerializeObject(queryData)
                Dim postData = ToBytes(rawJSON)
                Dim request = GetRequest("/graphql", postData)

                ' Write the request to the server
                Using reqStream As Stream = request.GetRequestStream
                    reqStream.Write(postData, 0, postData.Length)
                End Using

                ' Return
                Return request.GetResponse

            Catch ex As Exception
                ' Error
                _logger.Error(ex)
                Throw ex
            End Try
        End Function


        ''' <summary>
        ''' Resolves the path one prefix at a time: for "data.items.name" it tries "data", then
        ''' "data.items", then "data.items.name". It returns False at the first prefix that is
        ''' missing and logs that prefix; it returns True only when every prefix resolves.
        ''' </summary>
        Function ReadJSONPathFragmented(pObject As JObject, pJsonPath As String)
            Dim remainingJsonPath As List(Of String) = pJsonPath.Split(".").ToList
            Dim goodPath As String = String.Empty
            For Each pathStep In remainingJsonPath
                If goodPath = String.Empty Then goodPath = pathStep Else goodPath &= "." & pathStep
                _logger.Debug("Selecting Path Fragment [{0}]", goodPath)
                Try
                    ' Passing True makes SelectToken throw when nothing matches, and that
                    ' exception is what signals a missing fragment.
                    pObject.SelectToken(goodPath, True)
                Catch ex As Exception
                    _logger.Warn("Path Fragment [{0}] did not return a valid token", goodPath)
                    Return False
                End Try
            Next
            Return True
        End Function

        Private Function GetRequest(Url As String, PostData As Byte()) As HttpWebRequest
            Try
                Dim request As HttpWebRequest = WebRequest.Create($"{_baseUrl}{Url}")
                request.Method = "POST"
                request.ContentType = "application/json"
                request.ContentLength = PostData.Length
                If _certificate IsNot Nothing Then request.ClientCertificates.Add(_certificate)
                ' Attaching the shared container makes cookies set by the response land in it as
                ' well.
                request.CookieContainer = GetCookies()
                request.Proxy = Nothing
                If Me.Proxy Is Nothing Then
                    request.Proxy = Nothing
                Else
                    request.Proxy = Me.Proxy
                    ' Credentials are only attached to the proxy when a proxy is set.
                    If Me.Credentials IsNot Nothing Then request.Proxy.Credentials = Me.Credentials
                End If
                Return request

            Catch ex As Exception
                ' Error
                _logger.Error(ex)
                Throw ex
            End Try
        End Function

        ''' <summary>
        ''' ServicePointManager settings apply to the whole process and only affect connections
        ''' opened after they are set.
        ''' </summary>
        Private Sub SetSecurityOptions()
            System.Net.ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls Or SecurityProtocolType.Tls11 Or SecurityProtocolType.Tls12 ' Current maximum security
        End Sub

        Private Sub SetSecurityOptionsInsecure()
            System.Net.ServicePointManager.SecurityProtocol = SecurityProtocolType.Ssl3 Or SecurityProtocolType.Tls Or SecurityProtocolType.Tls11 Or SecurityProtocolType.Tls12 ' Allow old versions
        End Sub

        Private Sub SetSecurityOptionsModern()
            System.Net.ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12 ' Allow only modern and current versions
        End Sub

        ''' <summary>
        ''' Lazily creates the single container using the limits above.
        ''' </summary>
        Private Function GetCookies() As CookieContainer
            If _cookieJar Is Nothing Then
                _cookieJar = New CookieContainer(MAX_COOKIE_COUNT, MAX_COOKIE_COUNT_PER_DOMAIN, MAX_COOKIE_SIZE)
            End If
            Return _cookieJar
        End Function

        Private Function ToBytes(Str As String) As Byte()
            Return _Encoding.GetBytes(Str)
        End Function

    End Class

    ''' <summary>
    ''' Newtonsoft uses member names as JSON keys, so these lowercase field names are the exact keys
    ''' the server receives.
    ''' </summary>
    Public Class LoginData
        Public email As String
        Public token As String
    End Class
    Public Class LogoutData
        Public email As String
    End Class
    Public Class QueryData
        Public query As String
        Public operationName As String
        ''' <summary>
        ''' Declared without a type, this field is an Object, and a bare Object serializes as {}.
        ''' </summary>
        Public variables = New Object
    End Class

End Namespace
