''' <summary>
''' Opened by the syslog settings when the chosen configuration already exists.
''' </summary>
Public Class Re_Import
    Inherits Form

    Friend WithEvents Label1 As New Label
    Friend WithEvents OK_Button As New Button

    Public Sub New()
        Text = "Re-import"
        Size = New Size(420, 254)
        Label1.Dock = DockStyle.Fill
        Label1.TextAlign = ContentAlignment.MiddleCenter
        Label1.Text = "This syslog configuration already exists: its log is imported again with the next import."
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
