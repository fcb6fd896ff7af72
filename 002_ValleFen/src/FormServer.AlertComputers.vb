Imports CommonLibrary
Imports CommonLibrary.ITAssetTool.DataType
Imports CommonLibrary.ITAssetTool

Imports System
Imports System.Windows.Forms.DataVisualization.Charting

Imports SnmpSharpNet

Imports System.ServiceProcess
Imports System.Drawing.Printing

Imports MigraDoc.DocumentObjectModel
Imports MigraDoc.Rendering
Imports MigraDoc.DocumentObjectModel.Tables
Imports CommonLibrary.ITAssetTool.[Function].Launcher
Imports MailKit.Net.Smtp
Imports MailKit
Imports MimeKit
Partial Public Class FormServer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Acts only when Delete is pressed while the list has focus and an item is selected, and only
    ''' after the user answers Yes.
    ''' </summary>
    Private Sub ListBox19_KeyUp(sender As Object, e As KeyEventArgs) Handles ListBox19.KeyUp
        If e.KeyCode = Keys.Delete And ListBox19.Focused = True Then


            If ListBox19.SelectedItem IsNot Nothing Then

                Dim msgResult As MsgBoxResult
                msgResult = MsgBox(My.Resources.Item(524) & ListBox19.SelectedItem.ToString & My.Resources.Item(525), MsgBoxStyle.YesNo, My.Resources.Item(1))
                If msgResult = vbYes Then
                    ' Single quotes in the computer name are doubled because the name is joined
                    ' into the filter text passed to GetComputer.
                    Dim pc As Computer() = db.GetComputer(My.Resources.Item(526) & ListBox19.SelectedItem.ToString.Replace("'", "''") & My.Resources.Item(1360), True)
                    db.RemoveTabVar(My.Resources.Item(519), pc(0).Id, My.Resources.Item(1376))
                    db.ClearTabVar(My.Resources.Item(1377) & pc(0).ComputerName)

                    ' Rebuilds the list from the entries that remain, matching each entry's Field
                    ' against every computer Id. The Contains check keeps a name from appearing
                    ' twice, so two entries whose Field is "7" add computer 7 only once.
                    Dim TabVarList As List(Of TabVar) = db.GetTabVar(My.Resources.Item(519), Nothing, Nothing, Nothing, My.Resources.Item(1376))
                    Dim pclist As Computer() = db.GetComputer(Nothing, True)

                    ListBox19.Items.Clear()
                    For Each var As TabVar In TabVarList
                        For Each comp As Computer In pclist
                            Dim v As TabVar = var
                            ' CDbl throws if Field holds text that is not numeric.
                            If comp.Id = CDbl(v.Field) Then
                                If Not ListBox19.Items.Contains(comp.ComputerName) Then
                                    ListBox19.Items.Add(comp.ComputerName)
                                End If
                            End If
                        Next
                    Next
                End If
            End If
        End If
    End Sub

    Private Sub Button42_Click(sender As Object, e As EventArgs) Handles Button42.Click
        ' The role is stored encrypted. If it decrypts with pippa to this one resource value, the
        ' update is refused before any other check runs.
        If AES.AES_Decrypt(LoginForm.role, pippa) = My.Resources.Item(534) Then
            MsgBox(My.Resources.Item(2398), MsgBoxStyle.OkOnly, My.Resources.Item(1))
            Exit Sub
        End If

        ' These four operator choices need a numeric value, so "12.5" passes and "abc" is
        ' rejected.
        If ListBox9.SelectedItem = My.Resources.Item(213) Or ListBox9.SelectedItem = My.Resources.Item(144) Or ListBox9.SelectedItem = My.Resources.Item(319) Or ListBox9.SelectedItem = My.Resources.Item(175) Then
            If IsNumeric(TextBox7.Text) = False Then
                MsgBox(My.Resources.Item(1349), MsgBoxStyle.OkOnly, My.Resources.Item(1))
                Exit Sub
            End If
        End If

        alert_Name_remove = My.Resources.Item(2130)
        ' Rejects the value if it contains any of eight resource substrings.
        If TextBox7.Text.Contains(My.Resources.Item(152)) = True Or TextBox7.Text.Contains(My.Resources.Item(153)) = True Or TextBox7.Text.Contains(My.Resources.Item(537)) = True Or TextBox7.Text.Contains(My.Resources.Item(538)) = True _
            Or TextBox7.Text.Contains(My.Resources.Item(217)) = True Or TextBox7.Text.Contains(My.Resources.Item(218)) = True Or TextBox7.Text.Contains(My.Resources.Item(2399)) = True Or TextBox7.Text.Contains(My.Resources.Item(2400)) = True Then

            MsgBox(My.Resources.Item(2401) + My.Resources.Item(147) + My.Resources.Item(148), MsgBoxStyle.OkOnly, My.Resources.Item(1))
            Exit Sub
        End If
        If TextBox7.Text.Length = 0 Then
            MsgBox(My.Resources.Item(2160), MsgBoxStyle.OkOnly, My.Resources.Item(1))
            Exit Sub
        End If

        ' Applies when ComboBox15 is blank and at least one row's first cell equals the marker
        ' value. The user must confirm, and No cancels the update.
        If DataGridView4.Rows.Count > 0 And ComboBox15.Text.Trim().Length = 0 Then
            Dim Duplicate_server As Boolean = False
            For Each row In DataGridView4.Rows
                If row.Cells(0).Value = My.Resources.Item(1376) Then
                    Duplicate_server = True
                End If
            Next

            If Duplicate_server = True Then
                If MsgBox(My.Resources.Item(2402), MsgBoxStyle.YesNo, My.Resources.Item(1)) = MsgBoxResult.No Then
                    Exit Sub
                End If
            End If
        End If

        ' Repeats the same scan. More than one matching row stops the update here with a message
        ' even after a Yes above.
        If DataGridView4.Rows.Count > 0 And ComboBox15.Text.Trim().Length = 0 Then
            Dim Duplicate_server As Boolean = False
            For Each row In DataGridView4.Rows
                If row.Cells(0).Value = My.Resources.Item(1376) Then
                    Duplicate_server = True
                End If
            Next

            Dim file_result_Count As Integer = 0
            For Each row In DataGridView4.Rows
                If row.Cells(0).Value = My.Resources.Item(1376) Then
                    file_result_Count += 1

                End If
            Next

            If Duplicate_server = True And file_result_Count > 1 Then
                MsgBox(My.Resources.Item(2403), MsgBoxStyle.OkOnly, My.Resources.Item(1))
                Exit Sub
            End If
        End If

        populate_alert_update = False
        ' The operator text gets a resource suffix, and TextBox7 becomes the new AlertValue.
        AlertOperator = ListBox9.SelectedItem.ToString + My.Resources.Item(1361)
        AlertValue = TextBox7.Text

        Dim TempAlert As String = AlertItem + AlertOperator + My.Resources.Item(1360) + AlertValue + My.Resources.Item(1360)

        ' Starts from the marker value. It takes the third selected cell's value only when both
        ' grids have rows, and it becomes 0 if reading that cell throws.
        Dim Duplicate_result As String = My.Resources.Item(1376)

        If DataGridView4.Rows.Count > 0 And DataGridView3.Rows.Count > 0 Then
            Try
                If DataGridView3.CurrentRow.Index Then
                End If
            Catch ex As Exception

            End Try

            Try
                Duplicate_result = DataGridView4.SelectedCells(2).Value
            Catch ex As Exception
                Duplicate_result = 0
            End Try
        End If
        ' Keeps the text before the first apostrophe in the third selected cell and wraps the new
        ' value in resource 1360 on each side. For a cell holding A'5', the prefix A is kept and
        ' the new value replaces 5.
        If DataGridView4.SelectedCells.Count < 3 Then Exit Sub
        Dim File_name() As String = DataGridView4.SelectedCells(2).Value.ToString.Split("'")
        Dim AlertResult As String = File_name(0) + My.Resources.Item(1360) + TextBox7.Text + My.Resources.Item(1360)
        ' The grid cells are changed in place before the database write, so the row shows the new
        ' condition and delivery value at once.
        DataGridView4.SelectedCells(2).Value = AlertResult

        DataGridView4.SelectedCells(0).Value = ComboBox15.Text
        ' The second selected cell supplies the first argument that identifies the alert in
        ' UpdateAlert.
        db.UpdateAlert(DataGridView4.SelectedCells(1).Value, TextBox8.Text, AlertResult, ComboBox15.Text, CheckBox13.Checked, ComboBox16.Text, ComboBox17.Text, CheckBox20.Checked, Duplicate_result)

        Dim index As Integer = 0

        Button22.Enabled = True

        Button42.Enabled = True
        ' Remembers the current DataGridView3 row before the reload. With no current cell the
        ' index becomes Rows.Count, one past the last row.
        Try
            index = DataGridView3.CurrentCell.RowIndex
        Catch ex As Exception

            index = DataGridView3.Rows.Count
        End Try

        ' Reloads DataGridView3 with the remembered index.
        PopulatingAlert(index)

        ' An index that is out of range lands in the Catch. There the first row is selected and
        ' its CellClick handler is called as if row 0 had been clicked.
        If DataGridView3.Rows.Count > 0 Then
            Try
                DataGridView3.Rows(index).Cells(0).Selected = True
                If index <> 0 Then DataGridView3.Rows(0).Cells(0).Selected = False
            Catch ex As Exception

                DataGridView3.Rows(0).Cells(0).Selected = True
                DataGridView3_CellClick(Nothing, New DataGridViewCellEventArgs(0, 0))
            End Try
        End If

        alert_update = False
    End Sub

    Private Sub ListBox19_Click(sender As Object, e As EventArgs) Handles ListBox19.Click
        ' A click records where the change came from and forces single selection, so the Delete
        ' handler works on one SelectedItem.
        WhoChangeAlert = My.Resources.Item(2389)
        ListBox19.SelectionMode = SelectionMode.One
    End Sub
End Class
