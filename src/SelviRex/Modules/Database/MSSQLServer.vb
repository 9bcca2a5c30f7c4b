Imports System.Data.SqlClient
Imports SelviRex.Modules.Logging

Namespace Global.SelviRex.Modules.Database
    ''' <summary>
    ''' Runs single statements against SQL Server, a new connection for each call.
    ''' </summary>
    Public Class MSSQLServer
        Private ReadOnly _logger As Logger
        Private ReadOnly _connectionString As String

        Public Sub New(LogConfig As LogConfig, ConnectionString As String)
            _logger = LogConfig.GetLogger()
            _connectionString = ConnectionString
        End Sub

        ''' <summary>
        ''' Returns the first column of the first row, Nothing when there is none or on error.
        ''' </summary>
        Public Function GetScalarValue(SqlCommand As String) As Object
            Try
                Using oConnection As New SqlConnection(_connectionString)
                    oConnection.Open()
                    Using oCommand As New SqlCommand(SqlCommand, oConnection)
                        Return oCommand.ExecuteScalar()
                    End Using
                End Using
            Catch ex As Exception
                _logger.Warn("Error in GetScalarValue with command [{0}]", SqlCommand)
                _logger.Error(ex)
                Return Nothing
            End Try
        End Function

        ''' <summary>
        ''' Returns True when the statement ran, False on error.
        ''' </summary>
        Public Function ExecuteNonQuery(SqlCommand As String) As Boolean
            Try
                Using oConnection As New SqlConnection(_connectionString)
                    oConnection.Open()
                    Using oCommand As New SqlCommand(SqlCommand, oConnection)
                        oCommand.ExecuteNonQuery()
                        Return True
                    End Using
                End Using
            Catch ex As Exception
                _logger.Warn("Error in ExecuteNonQuery with command [{0}]", SqlCommand)
                _logger.Error(ex)
                Return False
            End Try
        End Function
    End Class
End Namespace
