Imports System.Text.RegularExpressions
Imports CommonLibrary
Partial Public Class FormServer
    Inherits System.Windows.Forms.Form

    Public Syslog As String

    Private Sub ListBox11_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox11.SelectedIndexChanged
        ' Clearing first means the grid shows only this selection's entries, and stays empty when
        ' the selection is blank.
        DataGridView6.Rows.Clear()
        If ListBox11.SelectedItem IsNot Nothing AndAlso ListBox11.SelectedItem.ToString.Length > 0 Then
            Dim syslogss As List(Of CommonLibrary.ITAssetTool.DataType.Syslog) = New List(Of CommonLibrary.ITAssetTool.DataType.Syslog)
            ' The selected item is wrapped between lang.mm and lang.bb before lookup, and
            ' ComboBox20's current text is passed with lang.JC.
            syslogss = db.GetSyslog(lang.mm & ListBox11.SelectedItem & lang.bb, ComboBox20.Text, lang.JC)
            For Each logEntry As ITAssetTool.DataType.Syslog In syslogss
                Try
                    ' Regex.Match succeeds on a match anywhere in the message, not only a
                    ' whole-message match.
                    Dim test As Match = Regex.Match(logEntry.Message, TextBox14.Text)
                    If test.Success Then
                        Dim row As Object() = New Object() {logEntry.Message, DateTime.Parse(ManagementDate.EpochToDateTime(logEntry.Datepc))}
                        DataGridView6.Rows.Add(row)
                    End If
                Catch ex As Exception
                    ' Any exception, from an invalid pattern or from date parsing, shows one
                    ' message and ends the loop, keeping rows already added.
                    MsgBox(lang.mN, , lang.dJ)
                    Exit Sub
                End Try
            Next
        End If
    End Sub
End Class
