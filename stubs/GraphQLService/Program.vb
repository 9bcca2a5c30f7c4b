' Stands in for the GraphQL service that GraphQLInterface talks to (see GraphQLListener.vb).
Imports System.Threading

Module Program
    ''' <summary>
    ''' Arguments: a listener prefix (http://127.0.0.1:8080/) or only a port, and the JSON data file.
    ''' </summary>
    Sub Main(args As String())
        Dim prefix = If(args(0).StartsWith("http"), args(0), $"http://127.0.0.1:{args(0)}/")
        Dim listener As New GraphQLListener(prefix, args(1))
        Console.WriteLine("Listening on {0}", prefix)
        Thread.Sleep(Timeout.Infinite)
    End Sub
End Module
