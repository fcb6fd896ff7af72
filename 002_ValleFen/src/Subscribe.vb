''' <summary>
''' Shows a centered, always-on-top form with a button and a link, each of which starts an external
''' target through the shell. The link's target is attached at load from Global.baa.bae.BKS(), and
''' the button's target comes from Global.baa.bae.CR(). The form hides itself when the button is
''' used, or at load when the Expried form is showing.
''' </summary>
Public Class Subscribe

    ' #################################################################### SUBSCRIBE #########################################################################
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        System.Diagnostics.Process.Start(Global.baa.bae.CR())
        Me.Hide()
    End Sub

    Private Sub Subscribe_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' Hiding here does not return early, so the rest of the setup below still runs.
        If My.Forms.Expried.Visible = True Then
            Me.Hide()
        End If


        Me.TopMost = True
        Me.CenterToScreen()
        ' The link spans the whole text, from index 0 for Text.Length characters, so a click
        ' anywhere on it hands this LinkData to LinkLabel1_LinkClicked.
        LinkLabel1.Links.Add(0, LinkLabel1.Text.Length, Global.baa.bae.BKS())

    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start(e.Link.LinkData.ToString)
    End Sub

    ' #################################################################### SUBSCRIBE #########################################################################
End Class
