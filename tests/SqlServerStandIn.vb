Imports Mono.Data.Sqlite
Imports SelviRex.Modules.Database
Imports SqlServer

''' <summary>
''' The SQL Server stand-in (stubs/SqlServer) on a free loopback port with a fresh SQLite file holding
''' the TBDD schema; Execute (giving the last inserted row id) and Query reach that file directly,
''' with parameters @p0, @p1, ...
''' </summary>
Public Class SqlServerStandIn
    Implements IDisposable

    Private ReadOnly _server As TdsServer
    Public ReadOnly MSSQL As MSSQLServer

    Public Sub New()
        _server = New TdsServer(0, Path.Combine(Path.GetTempPath(), $"selvirex-{Guid.NewGuid():N}.db"))
        _server.Start()
        MSSQL = New MSSQLServer(TestLog.Config, $"Data Source=127.0.0.1,{_server.Port};Initial Catalog=SELVIREX;User ID=sa;Password=sa")
        Dim oSchema = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "TBDD_Schema.sql")
        If Not MSSQL.ExecuteNonQuery(File.ReadAllText(oSchema)) Then Throw New Exception("Schema not created")
    End Sub

    Public Function Execute(Sql As String, ParamArray Values As Object()) As Long
        Using oConnection = Open(), oCommand = Command(oConnection, Sql & "; SELECT last_insert_rowid()", Values)
            Return oCommand.ExecuteScalar()
        End Using
    End Function

    Public Function Query(Sql As String, ParamArray Values As Object()) As List(Of Object())
        Dim oRows As New List(Of Object())
        Using oConnection = Open(), oCommand = Command(oConnection, Sql, Values), oReader = oCommand.ExecuteReader()
            While oReader.Read()
                Dim oRow(oReader.FieldCount - 1) As Object
                oReader.GetValues(oRow)
                oRows.Add(oRow)
            End While
        End Using
        Return oRows
    End Function

    Private Function Open() As SqliteConnection
        Dim oConnection As New SqliteConnection("Data Source=" & _server.DatabaseFile)
        oConnection.Open()
        Return oConnection
    End Function

    Private Shared Function Command(Connection As SqliteConnection, Sql As String, Values As Object()) As SqliteCommand
        Dim oCommand As New SqliteCommand(Sql, Connection)
        For i = 0 To Values.Length - 1
            oCommand.Parameters.AddWithValue($"@p{i}", Values(i))
        Next
        Return oCommand
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        _server.Stop()
        File.Delete(_server.DatabaseFile)
    End Sub
End Class
