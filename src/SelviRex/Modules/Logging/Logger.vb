Imports System.IO

Namespace Global.SelviRex.Modules.Logging
    ''' <summary>
    ''' Writes one timestamped line per message, with its level, to the file its LogConfig names.
    ''' </summary>
    Public Class Logger
        Private ReadOnly _logConfig As LogConfig

        Public Sub New(LogConfig As LogConfig)
            _logConfig = LogConfig
        End Sub

        Public Sub Debug(Message As String, ParamArray Args As Object())
            Write("DEBUG", Message, Args)
        End Sub

        Public Sub Info(Message As String, ParamArray Args As Object())
            Write("INFO", Message, Args)
        End Sub

        Public Sub Warn(Message As String, ParamArray Args As Object())
            Write("WARN", Message, Args)
        End Sub

        Public Sub [Error](Exception As Exception)
            Write("ERROR", Exception.ToString, Nothing)
        End Sub

        Private Sub Write(Level As String, Message As String, Args As Object())
            ' A message without arguments is written as it is, so braces in it need no escaping.
            If Args IsNot Nothing AndAlso Args.Length > 0 Then Message = String.Format(Message, Args)
            Dim oLine = $"{DateTime.Now:yyyy-MM-dd HH:mm:ss.fff}|{Level}|{Message}{Environment.NewLine}"
            SyncLock _logConfig.WriteLock
                File.AppendAllText(_logConfig.LogPath, oLine)
            End SyncLock
        End Sub
    End Class
End Namespace
