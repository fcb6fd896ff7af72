''' <summary>
''' Dialog form whose only handler, Load, runs no code.
''' </summary>
Public Class Dialog2
    Private Sub Dialog2_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
