Imports SelviRex.Modules.Interfaces.ZUGFeRD
Namespace Global.SelviRex.Modules.Interfaces
Public Class UserEqualityComparer
    Implements IEqualityComparer(Of ADUser)

    Public Overloads Function Equals(x As ADUser, y As ADUser) As Boolean Implements IEqualityComparer(Of ADUser).Equals
        ' Check whether the compared objects reference the same data.
        If Object.ReferenceEquals(x, y) Then
            Return True
        End If

        ' Check whether any of the compared objects is null.
        If x Is Nothing Or y Is Nothing Then
            Return False
        End If

        Return x.SId = y.SId

    End Function

    Public Overloads Function GetHashCode(obj As ADUser) As Integer Implements IEqualityComparer(Of ADUser).GetHashCode

        If obj Is Nothing Then
            Return 0
        End If
        Dim hashUserSid As Integer = obj.SId.GetHashCode()
        Return hashUserSid

    End Function
End Class
End Namespace
