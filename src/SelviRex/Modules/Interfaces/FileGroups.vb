Imports SelviRex.Modules.Interfaces.ZUGFeRD
Imports SelviRex.Modules.Logging

Namespace Global.SelviRex.Modules.Interfaces
    ''' <summary>
    ''' Stores only the LogConfig passed in and holds no other state.
    ''' </summary>
    Public Class FileGroups
        Private ReadOnly _logConfig As LogConfig

        Public Sub New(LogConfig As LogConfig)
            _logConfig = LogConfig
        End Sub
    End Class
End Namespace
