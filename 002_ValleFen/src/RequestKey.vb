''' <summary>
''' Tells a user without report rights where to get a licence. On load it attaches
''' RRM.way_web_obt_ass to the whole link text, which Process.Start opens when clicked, and enables
''' Timer1. OK closes the dialog with DialogResult.OK.
''' </summary>
Public Class RequestKey

    Private Sub OK_Button_Click(sender As System.Object, e As System.EventArgs) Handles OK_Button.Click

        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start(e.Link.LinkData.ToString)

    End Sub

    Private Sub RequestKey_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        LinkLabel1.Links.Add(0, LinkLabel1.Text.Length, RRM.way_web_obt_ass)
        Timer1.Enabled = True

    End Sub
End Class
