''' <summary>
''' Tells that the licence has expired; Subscribe stays hidden while it is shown.
''' </summary>
Public Class Expried
    Inherits Form

    Friend WithEvents Label1 As New Label
    Friend WithEvents OK_Button As New Button

    Public Sub New()
        Text = "Licence expired"
        Size = New Size(420, 254)
        Label1.Dock = DockStyle.Fill
        Label1.TextAlign = ContentAlignment.MiddleCenter
        Label1.Text = "The licence has expired."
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
