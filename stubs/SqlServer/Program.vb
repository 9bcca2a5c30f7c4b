' Stands in for Microsoft SQL Server: starts the TDS listener of TdsServer.vb.
' Usage: SqlServer.exe PORT DATABASE_FILE   (port 0 takes a free one; the port is printed)
Imports System.Threading

Module Program
    Sub Main(Args As String())
        Dim oServer As New TdsServer(CInt(Args(0)), Args(1))
        oServer.Start()
        Console.WriteLine("Listening on 127.0.0.1:{0}, database {1}", oServer.Port, Args(1))
        Thread.Sleep(Timeout.Infinite)
    End Sub
End Module
