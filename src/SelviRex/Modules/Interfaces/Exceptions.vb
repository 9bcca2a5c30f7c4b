Imports SelviRex.Modules.Interfaces.ZUGFeRD
Namespace Global.SelviRex.Modules.Interfaces
    Public Class Exceptions

        ''' <summary>
        ''' An e-invoice could not be read. ErrorCode tells why; FileName names the attachment
        ''' concerned, where there is one.
        ''' </summary>
        Public Class ZUGFeRDExecption
            Inherits Exception

            Public ReadOnly Property ErrorCode As ErrorCodes
            Public ReadOnly Property FileName As String

            Public Sub New(ErrorCode As ErrorCodes, Message As String, Optional FileName As String = Nothing)
                MyBase.New(Message)
                Me.ErrorCode = ErrorCode
                Me.FileName = FileName
            End Sub
        End Class

        ''' <summary>
        ''' The e-invoice holds values that fail validation, one entry per element.
        ''' </summary>
        Public Class ValidationException
            Inherits ZUGFeRDExecption

            Public Property ValidationErrors As List(Of ZUGFeRDInterface.ZugferdValidationError) = New List(Of ZUGFeRDInterface.ZugferdValidationError)

            Public Sub New()
                MyBase.New(ErrorCodes.ValidationException, "Die Datei enthält ungültige Werte.")
            End Sub
        End Class
    End Class
End Namespace
