Imports System.Security.Cryptography
Imports System.Threading
Imports System.DirectoryServices
Imports System.Math
Imports Microsoft.Win32
Imports System.Management
Imports MimeKit
Imports MailKit
Imports MailKit.Net.Imap
Imports System.IO.Ports
Imports CommonLibrary
Imports Newtonsoft
Imports Newtonsoft.Json
Imports System.Security.Permissions

Partial Public Class FormServer
    Inherits System.Windows.Forms.Form

    Friend WithEvents Timer1 As System.Windows.Forms.Timer

#Region " ALERT "
    Public alert_Name_remove As String
    Dim WhoChangeAlert As String
    Private Sub Button26_Click(sender As Object, e As EventArgs) Handles Button26.Click

        If AES.AES_Decrypt(LoginForm.role, pippa) = My.Resources.GuestRole Then
            MsgBox(My.Resources.ChangeUserPrivilage, , My.Resources.ZALVAVIA_Error)
            Exit Sub
        End If

        If ListBox9.SelectedItem Is Nothing Or ListBox8.SelectedItem Is Nothing Then
            MsgBox(My.Resources.choose_an_item, , My.Resources.ZALVAVIA_Error)
            Exit Sub
        Else
            If ListBox9.SelectedItem = My.Resources.Major Or ListBox9.SelectedItem = My.Resources.MajorOrEqual Or ListBox9.SelectedItem = My.Resources.minor Or ListBox9.SelectedItem = My.Resources.minorOrEqual Then
                If IsNumeric(TextBox7.Text) = False Then
                    MsgBox(My.Resources.value_must_be_a_number, , My.Resources.ZALVAVIA_Error)
                    Exit Sub
                End If
            End If
        End If

        alert_Name_remove = My.Resources.None

        AlertOperator = ListBox9.SelectedItem.ToString & My.Resources.vbnewline
        AlertValue = TextBox7.Text
        AlertItem = ListBox8.SelectedItem.ToString & My.Resources.vbnewline

        If TextBox8.Text.Length = 0 Then
            MsgBox(My.Resources.not_blank_names, , My.Resources.ZALVAVIA_Error)
            Exit Sub
        End If

        If TextBox9.Text.Length = 0 Or EmailAddressCheck(TextBox9.Text) = False Then
            MsgBox(My.Resources.invalid_email, , My.Resources.ZALVAVIA_Error)
            Exit Sub
        End If

        If TextBox7.Text.Contains("'") Or TextBox7.Text.Contains("""") Or TextBox7.Text.Contains(")") Or TextBox7.Text.Contains("(") Or TextBox7.Text.Contains(";") Or TextBox7.Text.Contains(":") Or TextBox7.Text.Contains("#") Or TextBox7.Text.Contains("/") Then
            MsgBox(My.Resources.alert_value_cannot_contain_the_following_symbols_, , My.Resources.ZALVAVIA_Error)
            Exit Sub
        End If

        If AlertValue.ToString().Length = 0 Then
            MsgBox(My.Resources.alert_value_cannot_be_empty, , My.Resources.ZALVAVIA_Error)
            Exit Sub
        Else

            If DataGridView4.Rows.Count > 0 And Trim(ComboBox15.Text.Length) = 0 Then
                Dim contains_none As Boolean = False
                For Each r In DataGridView4.Rows()
                    If r.Cells(0).Value = My.Resources.none Then
                        contains_none = True
                    End If
                Next
                If contains_none = True Then
                    If MsgBox(My.Resources.It_s_already_present_an_alert_with_none_as_as_concatenation_function__Are_you_sure_to_continue_, MsgBoxStyle.YesNo, My.Resources.ZALVAVIA_Error) = MsgBoxResult.No Then
                        Exit Sub
                    End If
                End If
            End If

            If DataGridView4.Rows.Count = 0 And ComboBox15.Text.Trim().Length <> 0 Then
                MsgBox(My.Resources.choose_first__none__concatenation_function, , My.Resources.ZALVAVIA_Error)
                Exit Sub
            End If

            If DataGridView4.Rows.Count > 0 And ComboBox15.Text.Length = 1 Then
                Dim is_concatenated As Boolean = False
                For Each r In DataGridView4.Rows()
                    If r.Cells(0).Value = My.Resources.none Then 'è già presente almeno un allarme senza concatenazione
                        is_concatenated = True
                    End If
                Next

                Dim counter_event As Integer
                For Each r In DataGridView4.Rows()
                    If r.Cells(0).Value = My.Resources.none Then
                        counter_event += 1
                    End If
                Next

                If is_concatenated = True And counter_event >= 1 Then
                    MsgBox(My.Resources.no_switch__the_operations_of_alerts_already_in_the_list_, , My.Resources.ZALVAVIA_Error)
                    Exit Sub
                End If
            End If

            populate_alert_update = False

            Dim all As String = AlertItem & AlertOperator & My.Resources.apice & AlertValue & My.Resources.apice

            If Trim(ComboBox15.Text) = My.Resources.none Then
                DataGridView4.Rows.Insert(0, Trim(ComboBox15.Text), ListBox7.Text, all)
            Else
                DataGridView4.Rows.Add(Trim(ComboBox15.Text), ListBox7.Text, all)
            End If

            Button22.Enabled = True
            Button42.Enabled = True

            Dim cat2 As Boolean = True

            ListBox7.Items.Clear()

            For Each r In DataGridView4.Rows
                If r.Cells(1).Value <> My.Resources.Event Then
                    ListBox7.Items.Add(r.Cells(1).Value)
                    cat2 = False
                    Exit For
                End If
            Next

            If cat2 = False Then

                ListBox7.Items.Add(My.Resources.Event)
            Else


                ListBox7.Items.Add(My.Resources.Event)

                ListBox7.Items.Add(My.Resources.Services)
                ListBox7.Items.Add(My.Resources.Racks)
                ListBox7.Items.Add(My.Resources.Processes)
                ListBox7.Items.Add(My.Resources.LicenseKey)
                ListBox7.Items.Add(My.Resources.ProductKey)
                ListBox7.Items.Add(My.Resources.Applications)
                ListBox7.Items.Add(My.Resources.Variables)
            End If
            ComboBox15.Text = My.Resources.none
            ListBox8.Items.Clear()
            ListBox9.Items.Clear()
            TextBox7.Text = My.Resources.none

            If DataGridView4.Rows.Count > 0 Then
                ComboBox15.Enabled = True
            End If
            Button26.Enabled = False

            alert_update = False
            populate_alert_update = True
            Timer1.Enabled = True
            db.RemoveAlert(TextBox8.Text)

            For Each r In DataGridView4.Rows
                db.AddAlert(r.Cells(1).Value,
                            TextBox8.Text,
                            r.Cells(2).Value,
                            TextBox9.Text,
                            r.Cells(0).Value,
                            CheckBox13.Checked,
                            ComboBox16.Text,
                            ComboBox17.Text,
                            CheckBox20.Checked
                    )
            Next
            Dim current_selected_raw As Integer
            Try
                current_selected_raw = DataGridView3.CurrentCell.RowIndex
            Catch ex As Exception
                current_selected_raw = DataGridView3.Rows.Count 'in this condition user has just deleted all alerts, the current selected row index is set to cause an exception in PopulatingAlert() - populate_DataGridView3.RowCount <= row - and then populate automaticaly to first alert 
            End Try
            PopulatingAlert(current_selected_raw)

            If DataGridView3.Rows.Count > 0 Then
                Try
                    DataGridView3.Rows(current_selected_raw).Cells(0).Selected = True
                    If current_selected_raw <> 0 Then DataGridView3.Rows(0).Cells(0).Selected = False
                Catch ex As Exception
                    DataGridView3.Rows(0).Cells(0).Selected = True 'when add an alert already present in database update it
                    DataGridView3_CellClick(Nothing, New System.Windows.Forms.DataGridViewCellEventArgs(0, 0))
                End Try
            End If
            alert_update = False
            AlertObject = My.Resources.None
            AlertItem = My.Resources.None
            AlertOperator = My.Resources.None
            AlertValue = My.Resources.None
            ListBox19.Enabled = True
            Button42.Enabled = True
        End If
    End Sub
    Private Sub Button22_Click(sender As Object, e As EventArgs) Handles Button22.Click
        If AES.AES_Decrypt(LoginForm.role, pippa) = My.Resources.GuestRole Then
            MsgBox(My.Resources.ChangeUserPrivilage, , My.Resources.ZALVAVIA_Error)
            Exit Sub
        End If

        alert_Name_remove = My.Resources.None

        If DataGridView4.Rows.Count = 0 Then
            MsgBox(My.Resources.add_at_least_one_filter, , My.Resources.ZALVAVIA_Error)
            Exit Sub
        Else

            If TextBox8.Text.Length = 0 Then
                MsgBox(My.Resources.not_blank_names, , My.Resources.ZALVAVIA_Error)
                Exit Sub
            End If

            If TextBox9.Text.Length = 0 Or EmailAddressCheck(TextBox9.Text) = False Then
                MsgBox(My.Resources.invalid_email, , My.Resources.ZALVAVIA_Error)
                Exit Sub
            End If

            If ComboBox16.Text.Length = 0 Or ComboBox17.Text.Length = 0 Then
                MsgBox(My.Resources.type_or_check_time, , My.Resources.ZALVAVIA_Error)
                Exit Sub
            End If

            alert_update = False
            populate_alert_update = True
            Timer1.Enabled = True
            db.RemoveAlert(TextBox8.Text)

            For Each r In DataGridView4.Rows
                db.AddAlert(r.Cells(1).Value,
                            TextBox8.Text,
                            r.Cells(2).Value,
                            TextBox9.Text,
                            r.Cells(0).Value,
                            CheckBox13.Checked,
                            ComboBox16.Text,
                            ComboBox17.Text,
                            CheckBox20.Checked
                    )
            Next

            PopulatingAlert(0)
            alert_update = False


            AlertObject = My.Resources.None
            AlertItem = My.Resources.None
            AlertOperator = My.Resources.None
            AlertValue = My.Resources.None
            ListBox19.Enabled = True
        End If
    End Sub
    Private Sub DataGridView3_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView3.CellClick
        WhoChangeAlert = My.Resources.name_who_change


        ListBox19.SelectionMode = SelectionMode.MultiExtended
        If e.RowIndex >= 0 Then
            If alert_update = True And populate_alert_update = False Then
                If MsgBox(My.Resources.whantchangealert, MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    alert_update = False
                    populate_alert_update = True
                    Timer1.Enabled = True
                    alert_update = False
                    alert_Name_remove = DataGridView3.Rows(e.RowIndex).Cells(0).Value
                    DataGridView4.Rows.Clear()
                    Dim cur1 As String = DataGridView3.Rows(DataGridView3.CurrentRow.Index).Cells(0).Value
                    Dim cur2 As String = DataGridView3.Rows(DataGridView3.CurrentRow.Index).Cells(1).Value
                    Dim cur3 As String = DataGridView3.Rows(DataGridView3.CurrentRow.Index).Cells(2).Value
                    Dim cur4 As String = DataGridView3.Rows(DataGridView3.CurrentRow.Index).Cells(3).Value
                    Dim cur5 As String = DataGridView3.Rows(DataGridView3.CurrentRow.Index).Cells(4).Value
                    Dim cur6 As String = DataGridView3.Rows(DataGridView3.CurrentRow.Index).Cells(5).Value
                    Dim cur7 As String = DataGridView3.Rows(DataGridView3.CurrentRow.Index).Cells(6).Value
                    Dim l_alert As New List(Of ITAssetTool.DataType.Alert)
                    l_alert = db.GetAlert(My.Resources.concatenation_name & cur1.Replace("'", "''") & My.Resources.apice)
                    Dim contains_event As Boolean = False
                    For Each alert In l_alert
                        DataGridView4.Rows.Add(alert.Concatenation, alert.ObjectTM, alert.Query)
                        If alert.ObjectTM = My.Resources.Event Then contains_event = True
                    Next
                    TextBox8.Text = cur1
                    TextBox9.Text = cur5
                    CheckBox13.Checked = CBool(cur6)
                    CheckBox20.Checked = CBool(cur7)
                    ComboBox16.Text = cur4
                    ComboBox17.Text = Trim(cur3)
                    ComboBox15.Enabled = True
                    If DataGridView4.Rows.Count > 0 Then
                        DataGridView4.Rows(0).Cells(0).Selected = True
                        DataGridView4.CurrentCell = DataGridView4.Rows(0).Cells(0)
                        DataGridView4_CellClick(sender, New System.Windows.Forms.DataGridViewCellEventArgs(0, 0))

                        Button42.Enabled = True

                    Else
                        Button42.Enabled = False
                    End If
                    If contains_event = True Then
                        CheckBox20.Checked = CBool(cur7)
                        CheckBox20.Enabled = False
                    Else
                        CheckBox20.Checked = CBool(cur7)
                        CheckBox20.Enabled = True
                    End If
                    ListBox19.Enabled = True
                End If
            Else
                alert_update = False
                populate_alert_update = True
                Timer1.Enabled = True


                alert_Name_remove = DataGridView3.Rows(e.RowIndex).Cells(0).Value
                DataGridView4.Rows.Clear()
                Dim cur1 As String = DataGridView3.Rows(DataGridView3.CurrentRow.Index).Cells(0).Value
                Dim cur2 As String = DataGridView3.Rows(DataGridView3.CurrentRow.Index).Cells(1).Value
                Dim cur3 As String = DataGridView3.Rows(DataGridView3.CurrentRow.Index).Cells(2).Value
                Dim cur4 As String = DataGridView3.Rows(DataGridView3.CurrentRow.Index).Cells(3).Value
                Dim cur5 As String = DataGridView3.Rows(DataGridView3.CurrentRow.Index).Cells(4).Value
                Dim cur6 As String = DataGridView3.Rows(DataGridView3.CurrentRow.Index).Cells(5).Value
                Dim cur7 As String = CBool(DataGridView3.Rows(DataGridView3.CurrentRow.Index).Cells(6).Value)


                Dim l_alert As New List(Of ITAssetTool.DataType.Alert)
                l_alert = db.GetAlert(My.Resources.concatenation_name & cur1.Replace("'", "''") & My.Resources.apice)
                Dim contains_event As Boolean = False
                For Each alert In l_alert
                    DataGridView4.Rows.Add(alert.Concatenation, alert.ObjectTM, alert.Query)
                    If alert.ObjectTM = My.Resources.Event Then contains_event = True
                Next

                If DataGridView4.Rows.Count > 0 Then
                    Button42.Enabled = True
                Else
                    Button42.Enabled = False
                End If

                TextBox8.Text = cur1
                TextBox9.Text = cur5
                CheckBox13.Checked = CBool(cur6)
                CheckBox20.Checked = CBool(cur7)
                ComboBox16.Text = cur4
                ComboBox17.Text = cur3.Trim()
                ComboBox15.Enabled = True
                DataGridView4.Rows(0).Cells(0).Selected = True
                DataGridView4.CurrentCell = DataGridView4.Rows(0).Cells(0)
                DataGridView4_CellClick(sender, New System.Windows.Forms.DataGridViewCellEventArgs(0, 0))
                If contains_event = True Then
                    CheckBox20.Checked = CBool(cur7)
                    CheckBox20.Enabled = False
                Else
                    CheckBox20.Checked = CBool(cur7)
                    CheckBox20.Enabled = True
                End If

            End If
        End If

        Label127.Visible = False
        Panel3.Visible = False
        Dim var As New List(Of ITAssetTool.DataType.TabVar)
        var = db.GetTabVar(My.Resources.name_wh_change, Nothing, DataGridView3.CurrentRow.Cells(0).Value & My.Resources.alert_root_tab, Nothing, My.Resources.None)
        ListBox19.ClearSelected()
        For Each v In var
            Dim computers As ITAssetTool.DataType.Computer() = db.GetComputer(My.Resources.root_tab & v.Field & My.Resources.apice, True)

            For ind As Integer = 0 To ListBox19.Items.Count - 1
                If ListBox19.Items(ind) = computers(0).ComputerName Then
                    ListBox19.SetSelected(ind, True)
                End If

            Next
        Next
    End Sub

#End Region

End Class
