' Stands in for the GraphQL service that GraphQLInterface talks to. POST /login takes {email, token} and,
' for a user of the data file, sets a session cookie; POST /logout ends the session; POST /graphql answers
' a signed-in session's query with {"data": ...}, selected from the data file. Requests without a session
' get 401. The data file: {"users": [{"email": ..., "token": ...}], "data": {...}}.
' Queries: optional "query Name", then braces and field names with nested selections; no arguments.
Imports System.Net
Imports System.Text
Imports System.Text.RegularExpressions
Imports System.Threading
Imports Newtonsoft.Json.Linq

Public Class GraphQLListener
    Implements IDisposable

    Private ReadOnly _listener As New HttpListener
    Private ReadOnly _store As JObject
    Private ReadOnly _sessions As New HashSet(Of String)

    Sub New(Prefix As String, DataFile As String)
        _store = JObject.Parse(File.ReadAllText(DataFile))
        _listener.Prefixes.Add(Prefix)
        _listener.Start()
        Dim worker As New Thread(AddressOf Serve) With {.IsBackground = True}
        worker.Start()
    End Sub

    Private Sub Serve()
        While _listener.IsListening
            Dim context As HttpListenerContext
            Try
                context = _listener.GetContext()
            Catch ex As Exception
                Return ' the listener was closed
            End Try
            Dim response = context.Response
            Dim answer As JToken = Nothing
            Try
                answer = Handle(context.Request, response)
                response.StatusCode = If(answer Is Nothing, 401, 200)
            Catch ex As Exception
                response.StatusCode = 400
            End Try
            Dim bytes = Encoding.UTF8.GetBytes(If(answer, New JObject).ToString(Newtonsoft.Json.Formatting.None))
            response.ContentType = "application/json"
            response.ContentLength64 = bytes.Length
            response.OutputStream.Write(bytes, 0, bytes.Length)
            response.Close()
        End While
    End Sub

    ''' <summary>
    ''' Returns the answer, or Nothing to refuse the request.
    ''' </summary>
    Private Function Handle(Request As HttpListenerRequest, Response As HttpListenerResponse) As JToken
        Dim body = JObject.Parse(New StreamReader(Request.InputStream, Encoding.UTF8).ReadToEnd())
        Dim session = Request.Cookies("session")?.Value
        Dim signedIn = session IsNot Nothing AndAlso _sessions.Contains(session)
        Select Case Request.Url.AbsolutePath
            Case "/login"
                If Not _store("users").Any(Function(u) u.Value(Of String)("email") = body.Value(Of String)("email") AndAlso
                                                    u.Value(Of String)("token") = body.Value(Of String)("token")) Then Return Nothing
                session = Guid.NewGuid().ToString("N")
                _sessions.Add(session)
                Response.SetCookie(New Cookie("session", session, "/"))
                Return New JObject
            Case "/logout"
                Return If(signedIn AndAlso _sessions.Remove(session), New JObject, Nothing)
            Case "/graphql"
                If Not signedIn Then Return Nothing
                Dim tokens = Regex.Matches(body.Value(Of String)("query"), "[A-Za-z_][A-Za-z0-9_]*|[{}]").Cast(Of Match).Select(Function(m) m.Value).ToList()
                Dim position = tokens.IndexOf("{") ' skips "query Name"
                Return New JObject(New JProperty("data", SelectFields(_store("data"), ParseSelection(tokens, position))))
        End Select
        Throw New ArgumentException("Unknown path " & Request.Url.AbsolutePath)
    End Function

    ''' <summary>
    ''' Reads "{ field field { ... } }" from Position on; maps each field to its own selection, or to
    ''' Nothing for a leaf.
    ''' </summary>
    Private Shared Function ParseSelection(Tokens As List(Of String), ByRef Position As Integer) As Dictionary(Of String, Object)
        Dim selection As New Dictionary(Of String, Object)
        Position += 1
        While Tokens(Position) <> "}"
            Dim name = Tokens(Position)
            Position += 1
            selection(name) = If(Tokens(Position) = "{", ParseSelection(Tokens, Position), Nothing)
        End While
        Position += 1
        Return selection
    End Function

    Private Shared Function SelectFields(Source As JToken, Selection As Dictionary(Of String, Object)) As JToken
        If TypeOf Source Is JArray Then Return New JArray(Source.Select(Function(item) SelectFields(item, Selection)))
        If TypeOf Source IsNot JObject Then Return JValue.CreateNull()
        Dim result As New JObject
        For Each field In Selection
            Dim value = If(Source(field.Key), JValue.CreateNull())
            result(field.Key) = If(field.Value Is Nothing, value.DeepClone(), SelectFields(value, field.Value))
        Next
        Return result
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        _listener.Close()
    End Sub
End Class
