''' <summary>
''' Dialog that asks for a print type in ComboBox1. OK shows a warning and stays open when nothing
''' is selected; otherwise it passes the selected item's text to FormServer.Set_print_option and
''' closes with OK. Cancel passes Nothing to it instead and closes with Cancel.
''' </summary>
Public Class Dialog1
    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        If ComboBox1.SelectedItem Is Nothing Then
            MsgBox("Seleziona un tipo di stampa", , "Attenzione")
            Exit Sub
        End If
        FormServer.Set_print_option(ComboBox1.SelectedItem.ToString)
        DialogResult = Windows.Forms.DialogResult.OK
        Close()
    End Sub
    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        FormServer.Set_print_option(Nothing)
        DialogResult = Windows.Forms.DialogResult.Cancel
        Close()
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged

    End Sub

    Private Sub Dialog1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
