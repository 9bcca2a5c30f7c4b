Imports System.IO

Namespace Global.SelviRex.Modules.Logging
    ''' <summary>
    ''' Names the log file that every Logger made from this config appends to.
    ''' </summary>
    Public Class LogConfig
        Friend ReadOnly WriteLock As New Object

        Public ReadOnly Property LogPath As String

        Public Sub New(LogPath As String)
            Me.LogPath = LogPath
            Dim oDirectory = Path.GetDirectoryName(Path.GetFullPath(LogPath))
            Directory.CreateDirectory(oDirectory)
        End Sub

        Public Function GetLogger() As Logger
            Return New Logger(Me)
        End Function
    End Class
End Namespace
