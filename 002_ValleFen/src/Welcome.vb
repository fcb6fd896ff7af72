''' <summary>
''' Shown by the main window when the inventory holds no computer yet.
''' </summary>
Public Class Welcome
    Inherits Form

    Friend WithEvents Label1 As New Label
    Friend WithEvents OK_Button As New Button

    Public Sub New()
        Text = "Welcome"
        Size = New Size(420, 254)
        Label1.Dock = DockStyle.Fill
        Label1.TextAlign = ContentAlignment.MiddleCenter
        Label1.Text = "Welcome. The inventory holds no computer yet: start the agents or a network scan to fill it."
        OK_Button.Text = "OK"
        OK_Button.Dock = DockStyle.Bottom
        Controls.Add(Label1)
        Controls.Add(OK_Button)
        AcceptButton = OK_Button
    End Sub

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        DialogResult = DialogResult.OK
        Close()
    End Sub
End Class
