''' <summary>
''' Opened by the SAM settings (behind the licence check) to confirm the SAM target.
''' </summary>
Public Class Target
    Inherits Form

    Friend WithEvents Label1 As New Label
    Friend WithEvents OK_Button As New Button
    Friend WithEvents Cancel_Button As New Button

    Public Sub New()
        Text = "Target"
        Size = New Size(420, 200)
        Label1.Dock = DockStyle.Fill
        Label1.TextAlign = ContentAlignment.MiddleCenter
        Label1.Text = "Create the SAM target?"
        Dim bottom As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .Height = 34}
        OK_Button.Text = "OK"
        Cancel_Button.Text = "Cancel"
        bottom.Controls.AddRange(New Control() {OK_Button, Cancel_Button})
        Controls.Add(Label1)
        Controls.Add(bottom)
        AcceptButton = OK_Button
        CancelButton = Cancel_Button
    End Sub

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        DialogResult = DialogResult.OK
        Close()
    End Sub

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        DialogResult = DialogResult.Cancel
        Close()
    End Sub
End Class
