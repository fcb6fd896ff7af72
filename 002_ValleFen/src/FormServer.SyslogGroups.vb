Imports System.Security.Cryptography
Imports MigraDoc.DocumentObjectModel
Imports MigraDoc.DocumentObjectModel.Styles
Imports MigraDoc.Rendering
Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports System.Linq
Imports System.Data.OleDb
Imports System.Runtime.InteropServices
Imports SnmpSharpNet
Imports System.Net.Mail
Imports System.Data.SqlClient
Imports CommonLibrary
Imports CommonLibrary.ITAssetTool
Imports CommonLibrary.ITAssetTool.DataType
Imports System.DirectoryServices
Imports System.Text.RegularExpressions
Imports Newtonsoft.Json
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Management
Imports System.Threading
Imports MimeKit
Imports MimeKit.Text
Imports MailKit.Net.Smtp
Imports MailKit.Security
Imports System.ServiceProcess


Partial Public Class FormServer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' True when the SAM rule was seeded from the OS grid (tab index 2) and False when seeded from
    ''' tabs 4 or 8; it chooses between db.GetOs and db.GetSoftware. Any other tab leaves the
    ''' previous value in place.
    ''' </summary>
    Public OSSAM As Boolean
    ''' <summary>
    ''' Emptied at the start of every group selection.
    ''' </summary>
    Public Syslog_Name_remove As String
    ''' <summary>
    ''' When True and no undo is pending, choosing another group asks for confirmation first.
    ''' Creating, saving and selecting a group all reset it to False.
    ''' </summary>
    Public SyslogGroupNotSaved As Boolean
    ''' <summary>
    ''' Cleared on every group selection and refilled with each device listed in ListBox13 on the
    ''' unprompted path. It must be constructed before the first selection, because Clear is called
    ''' unconditionally.
    ''' </summary>
    Private SyslogGroupListNotSaved As List(Of String)
    ''' <summary>
    ''' Set when the user declines to leave the current group, so that the reselection which follows
    ''' skips the confirmation prompt. It is reset only after a group with a member list is loaded
    ''' on the unprompted path.
    ''' </summary>
    Private SyslogUndoNotSaved As Boolean

    ''' <summary>
    ''' Names of the devices that are members of the selected group, rebuilt on each selection from
    ''' the stored host rows.
    ''' </summary>
    Private list_host_of_group As List(Of String)
    ''' <summary>
    ''' Index of the group last loaded; restored when the user declines to leave a group with
    ''' unsaved changes.
    ''' </summary>
    Private group_selected_after_undo As Integer

    ''' <summary>
    ''' Apply exception and update the exception datagrid
    ''' </summary>
    Private Sub Bt_filter_Click(sender As System.Object, e As System.EventArgs) Handles Bt_filter.Click
        ' On SQL Server the user chooses in Dialog3 between a software exclusion and seeding a SAM
        ' rule; on other databases only the exclusion is offered, through a yes/no box.
        If db.Is_MSSQL = True Then
            ' Text must be longer than 7 characters and must not be the AddException placeholder.
            ' For example "Adobe" (5) shows ExclutionInvalid, while "Adobe Reader" (12) passes.
            If TextBox1.Text.Length > 7 AndAlso TextBox1.Text <> My.Resources.Resource1.AddException Then

                If Dialog3.ShowDialog() = System.Windows.Forms.DialogResult.OK Then

                    ' Any Dialog3 choice other than Software leads to the SAM rule branch.
                    If Dialog3.ComboBox1.Text = My.Resources.Resource1.Software Then
                        ' The exclusion is stored with scope All, then the exclusion list is
                        ' reloaded and the input emptied.
                        db.AddExclusion(TextBox1.Text, My.Resources.Resource1.Software, My.Resources.Resource1.Exception, My.Resources.Resource1.All)
                        PopulatingExclusion(My.Resources.Resource1.Empty)
                        TextBox1.Text = My.Resources.Resource1.Empty
                    Else
                        ' The filter text moves to the SAM filter box, which is the text later
                        ' queried by GetSoftware or GetOs.
                        tbFilterSam.Text = TextBox1.Text
                        TextBox1.Text = My.Resources.Resource1.Empty

                        ' Editing grids are emptied, and the holder, reference and Button23
                        ' controls are disabled, so that only the rule details in GroupBox12 can
                        ' be edited until the rule exists.
                        TargetDatagridSam.Rows.Clear()
                        DataGridViewReference.Rows.Clear()
                        SamSoftware.Rows.Clear()
                        btAddHolder.Enabled = False
                        SAMCreation = True
                        Button23.Enabled = False
                        GroupBox12.Enabled = True
                        GroupBoxReference.Enabled = False
                        ' The rule name comes from the current row of the grid on the active tab:
                        ' column 0 for tabs 4 and 8, column 1 for the OS tab 2.
                        Try
                            If ShareGridReportPCSoftware.SelectedIndex = 4 Then

                                tbNameRuleSam.Text = SoftwareDataGrid3.Rows(SoftwareDataGrid3.CurrentRow.Index).Cells(0).Value.ToString
                                OSSAM = False
                            End If


                            If ShareGridReportPCSoftware.SelectedIndex = 8 Then
                                tbNameRuleSam.Text = ReportDataGrid2.Rows(ReportDataGrid2.CurrentRow.Index).Cells(0).Value.ToString
                                OSSAM = False
                            End If

                            If ShareGridReportPCSoftware.SelectedIndex = 2 Then

                                tbNameRuleSam.Text = gridOS.Rows(gridOS.CurrentRow.Index).Cells(1).Value.ToString
                                OSSAM = True
                            End If

                        Catch ex As Exception
                            ' Reached when a grid has no current row or a null cell; the name then
                            ' becomes SamRuleName followed by today's date as text.
                            tbNameRuleSam.Text = My.Resources.Resource1.SamRuleName & Date.Now.Date
                        End Try

                        ' Switches to the SAM tab and resets the contract fields: quantity 1,
                        ' validity from now until one year later, Checkbox7 checked, and text
                        ' fields emptied.
                        ShareGridReportPCSoftware.SelectedTab = TabPage12
                        TabControl1.SelectedTab = TabPage14
                        TextBox6.Text = My.Resources.Resource1.Empty
                        NumericUpDown4.Value = 1
                        DateTimePicker1.Value = Now
                        DateTimePicker2.Value = Now.AddYears(1)
                        tbContractNumberSam.Text = My.Resources.Resource1.Empty
                        tbInvoiceReferenceSam.Text = My.Resources.Resource1.Empty
                        tbVendorSam.Text = My.Resources.Resource1.Empty
                        CheckBox7.Checked = True
                        tbNoteReference.Text = My.Resources.Resource1.Empty
                        ' References can be attached only when a rule with this name already
                        ' appears in ListBox4; for a new name, the reference group stays locked.
                        If ListBox4.Items.Contains(tbNameRuleSam.Text) = False Then
                            GroupBoxReference.Enabled = False
                        Else
                            GroupBoxReference.Enabled = True
                        End If


                        If OSSAM = False Then
                            ' Lists every software record matching the filter as name, vendor and
                            ' version, then selects the last row.
                            Dim list_soft As CommonLibrary.ITAssetTool.DataType.Software() = db.GetSoftware(tbFilterSam.Text, Nothing, Nothing, False)
                            SamSoftware.Rows.Clear()
                            For Each row As CommonLibrary.ITAssetTool.DataType.Software In list_soft
                                SamSoftware.Rows.Add(row.NomeSoftware, row.Vendor, row.VersioneSoftware)
                            Next
                            If SamSoftware.RowCount > 0 Then SamSoftware.Rows(SamSoftware.RowCount - 1).Selected = True
                        Else

                            ' Keeps one row per distinct VersionOS, and the first record of each
                            ' version supplies the name. Five records spread over two versions
                            ' give two rows, each with the Microsoft resource as vendor.
                            Dim list_os As CommonLibrary.ITAssetTool.DataType.ZALVAVIAOperatingSystem() = db.GetOs(tbFilterSam.Text, Nothing)
                            SamSoftware.Rows.Clear()
                            Dim os_list As New List(Of String)
                            For Each row As CommonLibrary.ITAssetTool.DataType.ZALVAVIAOperatingSystem In list_os

                                If Not os_list.Contains(row.VersionOS) Then
                                    SamSoftware.Rows.Add(row.NameOS, My.Resources.Resource1.Microsoft, row.VersionOS)
                                    os_list.Add(row.VersionOS)
                                End If
                            Next
                            If SamSoftware.RowCount > 0 Then SamSoftware.Rows(SamSoftware.RowCount - 1).Selected = True
                        End If
                    End If
                End If
            Else
                MsgBox(My.Resources.Resource1.ExclutionInvalid, MsgBoxStyle.OkOnly, My.Resources.Resource1.Attention)
            End If
        Else
            ' Both sides of And are evaluated here; the accepted input is the same as on the SQL
            ' Server path.
            If TextBox1.Text.Length > 7 And TextBox1.Text <> My.Resources.Resource1.AddException Then

                ' Only an exclusion can be added on this path; no SAM rule is started.
                If MsgBox(My.Resources.Resource1.AddExclution, MsgBoxStyle.YesNo, My.Resources.Resource1.ADD) = MsgBoxResult.Yes Then
                    db.AddExclusion(TextBox1.Text, My.Resources.Resource1.Software, My.Resources.Resource1.Exception, My.Resources.Resource1.All)
                    PopulatingExclusion(My.Resources.Resource1.Empty)
                    TextBox1.Text = My.Resources.Resource1.Empty
                End If

            Else
                MsgBox(My.Resources.Resource1.ExclutionInvalid, MsgBoxStyle.OkOnly, My.Resources.Resource1.Attention)
            End If
        End If
    End Sub
    ''' <summary>
    ''' The same pattern as the other alert controls: a change marks the settings dirty only when
    ''' the controls are not being populated, and Button22 is enabled either way.
    ''' </summary>
    Private Sub TextBox8_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox8.TextChanged
        If populate_alert_update = False Then
            alert_update = True
            Button22.Enabled = True
        End If
        Button22.Enabled = True
    End Sub

    Private Sub TextBox9_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox9.TextChanged
        If populate_alert_update = False Then
            alert_update = True
        End If
        Button22.Enabled = True
    End Sub

    Private Sub ComboBox17_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox17.SelectedIndexChanged
        If populate_alert_update = False Then
            alert_update = True
        End If
        Button22.Enabled = True
    End Sub

    Private Sub ComboBox16_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox16.SelectedIndexChanged
        If populate_alert_update = False Then
            alert_update = True
        End If
        Button22.Enabled = True
    End Sub

    Private Sub CheckBox13_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox13.CheckedChanged
        If populate_alert_update = False Then
            alert_update = True
        End If
        Button22.Enabled = True
    End Sub

    Private Sub DataGridView4_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView4.CellContentClick

    End Sub


    ''' <summary>
    ''' Fires once: it ends the populating window, discards any dirty mark raised during it, and
    ''' stops the timer.
    ''' </summary>
    Private Sub Timer1_Tick_1(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        populate_alert_update = False
        alert_update = False
        Timer1.Enabled = False
    End Sub
    Private Sub Button30_Click(sender As System.Object, e As System.EventArgs) Handles Button30.Click
        ' Operators are blocked before any database work.
        If AES.AES_Decrypt(LoginForm.role, pippa) = My.Resources.Resource1.Operator Then
            MsgBox(My.Resources.Resource1.Demo, MsgBoxStyle.OkOnly, My.Resources.Resource1.Attention)
            Exit Sub
        End If
        Dim my_db As Database
        ' SQL Server is used when both the instance and the user are non-empty; otherwise the
        ' local database is used. The configuration is then read back from that database.
        Dim db_config As ZALVAVIAConfig = DatabasePassword.GetInstance().GetConfig()

        If db_config.MSSqlIstance.ToString.Length > 0 And db_config.SQLUser.Length > 0 Then
            my_db = Database.GetInstance(True, db_config)
        Else
            my_db = Database.GetInstance(False, db_config)
        End If

        db_config = my_db.GetConfig(False)
        ' With a valid key, a configuration with empty instance, user and password is rejected
        ' with USE_LOCAL_DB, so groups are created only on SQL Server.
        If VerificaKey(Key, True) = True Then
            If db_config.MSSqlIstance.Length = 0 And db_config.SQLPassword.Length = 0 And db_config.SQLUser.Length = 0 Then
                MsgBox(My.Resources.Resource1.USE_LOCAL_DB, MsgBoxStyle.OkOnly, My.Resources.Resource1.Attention)
                Exit Sub
            End If
        Else
            RequestKey.Show()
            Exit Sub
        End If

        ' Names of three characters or fewer are rejected: "Web" fails, "Core" passes.
        If TextBox13.Text.Length <= 3 Then
            MsgBox(My.Resources.Resource1.INVALID_GROUP_NAM, MsgBoxStyle.OkOnly, My.Resources.Resource1.Attention)
            Exit Sub
        End If

        ' A name equal to a listed group stops creation before the database is queried.
        For Each k In ListBox12.Items
            If k = TextBox13.Text Then
                MsgBox(My.Resources.Resource1.ALREADY_EXIST, MsgBoxStyle.OkOnly, My.Resources.Resource1.Attention)
                Exit Sub
            End If
        Next k
        ' The stored visibility is ENABLE when at least one host is selected in ListBox13,
        ' otherwise DISABLE.
        Dim app_vis As String = My.Resources.Resource1.DISABLE
        If ListBox13.SelectedItems.Count > 0 Then
            app_vis = My.Resources.Resource1.ENABLE
        End If

        ' Apostrophes are doubled before the name goes into the condition string, so "Bob's"
        ' becomes "Bob''s". The row is added only when the count is 0, and selecting the new entry
        ' fires the group selection handler.
        If my_db.AlreadyExist(TableList.TabVar, My.Resources.Resource1.GROUP_NAME & TextBox13.Text.Replace("'", "''") & My.Resources.Resource1.SINGLE_COMMA, Nothing, Nothing) = 0 Then
            my_db.AddTabVar(My.Resources.Resource1.GROUP_NAME, app_vis, TextBox13.Text)

            ListBox12.Items.Add(TextBox13.Text)
            ListBox12.SelectedIndex = ListBox12.Items.Count - 1
            MsgBox(My.Resources.Resource1.Created, MsgBoxStyle.OkOnly, My.Resources.Resource1.Attention)
        End If


        ' Cleared even when the database already held the name and nothing was added.
        SyslogGroupNotSaved = False
    End Sub


    Private Sub ListBox12_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ListBox12.SelectedIndexChanged
        ' Per-selection state is reset before deciding whether the user must confirm leaving
        ' unsaved changes.
        Syslog_Name_remove = String.Empty
        SyslogGroupListNotSaved.Clear()
        Dim device_list As List(Of TabVar)
        ' Unsaved changes with no undo pending lead to a prompt; otherwise any valid selection is
        ' loaded directly.
        If SyslogGroupNotSaved = True And SyslogUndoNotSaved = False Then
            If MsgBox(My.Resources.Resource1.Confirm_Select_Group, MsgBoxStyle.YesNo, My.Resources.Resource1.Select_Group) = MsgBoxResult.Yes Then
                group_selected_after_undo = ListBox12.SelectedIndex
                ListBox13.Items.Clear()
                ' The group row is found by name; its Id keys the member host rows under Tabtable,
                ' while device_list holds every known device under ZALVAVIA_S08.
                Dim tab_table As List(Of TabVar) = db.GetTabVar(My.Resources.Resource1.GROUP_NAME, Nothing, ListBox12.SelectedItems(0), Nothing, My.Resources.Resource1.Empty)
                Dim list_host As List(Of TabVar)
                If tab_table.Count > 0 Then
                    list_host = db.GetTabVar(My.Resources.Resource1.Tabtable & My.Resources.Resource1.TAG_COMMA, tab_table(0).Id, Nothing, Nothing, My.Resources.Resource1.Empty)

                End If
                device_list = db.GetTabVar(My.Resources.Resource1.Tabtable & My.Resources.Resource1.TAG_COMMA, My.Resources.Resource1.ZALVAVIA_S08, Nothing, Nothing, My.Resources.Resource1.DEVICE_VALUE)
                list_host_of_group.Clear()


                ' A group row field equal to ENABLE checks CheckBox16; any other value clears it.
                If tab_table(0).Field = My.Resources.Resource1.ENABLE Then
                    CheckBox16.Checked = True
                Else
                    CheckBox16.Checked = False
                End If
                ' Each device is listed once, and members are also selected and recorded. With
                ' devices A, B and C and member B, the list shows A, B and C with B selected.
                If list_host.Count > 0 Then
                    For Each i In device_list
                        Dim flag As Boolean = False
                        For Each j In list_host
                            If i.Value = j.Value Then
                                flag = True
                            End If
                        Next j
                        If Not ListBox13.Items.Contains(i.Value) Then
                            If flag = True Then
                                ListBox13.Items.Add(i.Value)
                                ListBox13.SelectedIndex = ListBox13.Items.Count - 1
                                list_host_of_group.Add(i.Value)

                            Else
                                ListBox13.Items.Add(i.Value)
                            End If
                        End If


                    Next i
                    SyslogGroupNotSaved = False
                Else
                    For Each i In device_list
                        If Not ListBox13.Items.Contains(i.Value) Then
                            ListBox13.Items.Add(i.Value)
                        End If
                    Next i

                    ' When the group has no host rows, all devices are listed unselected and the
                    ' group's syslog configurations fill DataGridView8.
                    Dim select_group As New List(Of TabVar)

                    select_group = db.GetTabVar(My.Resources.Resource1.GROUP_NAME, Nothing, ListBox12.SelectedItem, Nothing, My.Resources.Resource1.Empty)

                    DataGridView8.Rows.Clear()
                    If select_group.Count > 0 Then
                        Dim list_syslog_group As List(Of SyslogConfig) = New List(Of SyslogConfig)


                        ' Configurations are fetched by a condition string built from App_ID, the
                        ' group Id and SINGLE_COMMA; the enabled column gets True only when
                        ' Enabled equals 1.
                        list_syslog_group = db.GetSyslogConfig(My.Resources.Resource1.App_ID & select_group(0).Id & My.Resources.Resource1.SINGLE_COMMA, 0)
                        Dim templ As Boolean = False
                        For Each syslog_type In list_syslog_group

                            If syslog_type.Enabled = 1 Then
                                templ = True
                            Else
                                templ = False
                            End If
                            DataGridView8.Rows.Add(syslog_type.Description, ListBox12.SelectedItem, templ, CBool(syslog_type.Sync), syslog_type.Colums, syslog_type.RegEx)
                        Next
                    End If

                    SyslogGroupNotSaved = False
                End If
            Else
                ' On No, the previous index is restored. That assignment re-enters this handler,
                ' which skips the prompt because of the undo flag and reloads the previous group.
                SyslogUndoNotSaved = True
                ListBox12.SelectedIndex = group_selected_after_undo

            End If
        ElseIf ListBox12.SelectedIndex >= 0 Then
            ' Unprompted load, used for normal selections and for the reselection after a declined
            ' prompt.
            group_selected_after_undo = ListBox12.SelectedIndex
            ListBox13.Items.Clear()

            Dim list_host As List(Of TabVar)
            Dim tab_table As List(Of TabVar)
            ' When SelectedItem is Nothing, the group is looked up by the text in TextBox13
            ' instead.
            If ListBox12.SelectedItem IsNot Nothing Then
                tab_table = db.GetTabVar(My.Resources.Resource1.GROUP_NAME, Nothing, ListBox12.SelectedItem, Nothing, My.Resources.Resource1.Empty)
            Else
                tab_table = db.GetTabVar(My.Resources.Resource1.GROUP_NAME, Nothing, TextBox13.Text, Nothing, My.Resources.Resource1.Empty)
            End If

            If tab_table(0).Field = My.Resources.Resource1.ENABLE Then
                CheckBox16.Checked = True
            Else
                CheckBox16.Checked = False
            End If
            If tab_table.Count > 0 Then
                list_host = db.GetTabVar(My.Resources.Resource1.Tabtable & My.Resources.Resource1.TAG_COMMA, tab_table(0).Id, Nothing, Nothing, My.Resources.Resource1.Empty)

            End If
            device_list = db.GetTabVar(My.Resources.Resource1.Tabtable & My.Resources.Resource1.TAG_COMMA, My.Resources.Resource1.ZALVAVIA_S08, Nothing, Nothing, My.Resources.Resource1.DEVICE_VALUE)


            list_host_of_group.Clear()
            ' Same merge of devices and members as in the prompted path, but every listed device
            ' is also added to SyslogGroupListNotSaved.
            If Not list_host Is Nothing Then
                For Each i In device_list
                    Dim flag As Boolean = False
                    For Each j In list_host
                        If i.Value = j.Value Then
                            flag = True
                        End If
                    Next j
                    If Not ListBox13.Items.Contains(i.Value) Then
                        If flag = True Then
                            If Not ListBox13.Items.Contains(i.Value) Then
                                ListBox13.Items.Add(i.Value)
                                ListBox13.SelectedIndex = ListBox13.Items.Count - 1
                                list_host_of_group.Add(i.Value)
                                SyslogGroupListNotSaved.Add(i.Value)
                            End If

                        Else
                            If Not ListBox13.Items.Contains(i.Value) Then
                                ListBox13.Items.Add(i.Value)
                                SyslogGroupListNotSaved.Add(i.Value)
                            End If

                        End If
                    End If
                Next
                Dim select_group As New List(Of TabVar)

                select_group = db.GetTabVar(My.Resources.Resource1.GROUP_NAME, Nothing, ListBox12.SelectedItem, Nothing, My.Resources.Resource1.Empty)

                DataGridView8.Rows.Clear()
                If select_group.Count > 0 Then
                    Dim list_syslog_group As List(Of SyslogConfig) = New List(Of SyslogConfig)
                    list_syslog_group = db.GetSyslogConfig(My.Resources.Resource1.App_ID & select_group(0).Id & My.Resources.Resource1.SINGLE_COMMA, 0)

                    For Each syslog_type In list_syslog_group
                        ' Here the enabled column holds the ENABLED or DISABLED resource text
                        ' rather than a Boolean, and Colums is trimmed.
                        If syslog_type.Enabled Then
                            DataGridView8.Rows.Add(syslog_type.Description, ListBox12.SelectedItem, My.Resources.Resource1.ENABLED, CBool(syslog_type.Sync), Trim(syslog_type.Colums), syslog_type.RegEx)
                        Else
                            DataGridView8.Rows.Add(syslog_type.Description, ListBox12.SelectedItem, My.Resources.Resource1.DISABLED, CBool(syslog_type.Sync), Trim(syslog_type.Colums), syslog_type.RegEx)

                        End If
                    Next
                End If


                SyslogUndoNotSaved = False
            Else

                ' Without host rows, every device is listed unselected and recorded in
                ' SyslogGroupListNotSaved.
                For Each i In device_list
                    ListBox13.Items.Add(i.Value)
                    SyslogGroupListNotSaved.Add(i.Value)
                Next

                Dim select_group2 As New List(Of TabVar)

                select_group2 = db.GetTabVar(My.Resources.Resource1.GROUP_NAME, Nothing, ListBox12.SelectedItem, Nothing, My.Resources.Resource1.Empty)

                DataGridView8.Rows.Clear()
                If select_group2.Count > 0 Then
                    Dim list_syslog_group As List(Of SyslogConfig) = New List(Of SyslogConfig)
                    list_syslog_group = db.GetSyslogConfig(My.Resources.Resource1.App_ID & select_group2(0).Id & My.Resources.Resource1.SINGLE_COMMA, 0)
                    For Each syslog_type In list_syslog_group
                        ' Enabled and Sync are converted with CBool, so any non-zero value shows
                        ' as True.
                        DataGridView8.Rows.Add(syslog_type.Description, ListBox12.SelectedItem, CBool(syslog_type.Enabled), CBool(syslog_type.Sync), Trim(syslog_type.Colums), syslog_type.RegEx)
                    Next
                End If
            End If
        End If

        ' Every path ends clean, and TextBox13 mirrors the selected name, which lets a later save
        ' detect a rename by comparing the two.
        SyslogGroupNotSaved = False
        TextBox13.Text = ListBox12.SelectedItem
    End Sub


    Private Sub Button31_Click(sender As System.Object, e As System.EventArgs) Handles Button31.Click
        ' Same role, database and key checks as group creation.
        If AES.AES_Decrypt(LoginForm.role, pippa) = My.Resources.Resource1.Operator Then
            MsgBox(My.Resources.Resource1.Demo, MsgBoxStyle.OkOnly, My.Resources.Resource1.Attention)
            Exit Sub
        End If

        Dim my_db As Database
        Dim db_config As ZALVAVIAConfig = DatabasePassword.GetInstance().GetConfig()

        If db_config.MSSqlIstance.ToString.Length > 0 And db_config.SQLUser.Length > 0 Then
            my_db = Database.GetInstance(True, db_config)
        Else
            my_db = Database.GetInstance(False, db_config)
        End If

        db_config = my_db.GetConfig(False)

        If VerificaKey(Key, True) = True Then
            If db_config.MSSqlIstance.Length = 0 And db_config.SQLPassword.Length = 0 And db_config.SQLUser.Length = 0 Then
                MsgBox(My.Resources.Resource1.USE_LOCAL_DB, MsgBoxStyle.OkOnly, My.Resources.Resource1.Attention)
                Exit Sub
            End If
        Else
            RequestKey.Show()
            Exit Sub
        End If


        ' Visibility comes from CheckBox16 here, whereas creation derives it from the host
        ' selection.
        Dim app_vis As String = My.Resources.Resource1.DISABLE
        If CheckBox16.Checked Then
            app_vis = My.Resources.Resource1.ENABLE
        End If
        If ListBox12.SelectedItems.Count = 0 Then
            Exit Sub
        End If
        ' check holds the count of rows matching GROUP_NAME_SYSLOG for the selected name, with
        ' apostrophes doubled; it is kept as Object and compared with 0 below.
        Dim check As Object = my_db.AlreadyExist(TableList.TabVar, My.Resources.Resource1.GROUP_NAME_SYSLOG & CStr(ListBox12.SelectedItems(0)).Replace("'", "''") & My.Resources.Resource1.SINGLE_COMMA, Nothing, Nothing)
        ' The group row's Id selects both its syslog configurations and its member host rows.
        Dim select_group As List(Of TabVar) = (my_db.GetTabVar(My.Resources.Resource1.GROUP_NAME, Nothing, ListBox12.SelectedItems(0), Nothing, My.Resources.Resource1.Empty))


        Dim list_syslog_group As List(Of SyslogConfig) = my_db.GetSyslogConfig(My.Resources.Resource1.GROUP_ID & select_group(0).Id & My.Resources.Resource1.SINGLE_COMMA, 0)

        Dim templ As Boolean = False
        ' templ becomes True as soon as one configuration's trimmed Template text converts to
        ' True. The String-to-Boolean conversion accepts "True", "False" or numbers and throws on
        ' other text.
        For Each syslog_type In list_syslog_group
            If Trim(syslog_type.Template) Then
                templ = True
                Exit For
            End If
        Next



        ' A missing group row is inserted; an existing one gets its field updated with the new
        ' visibility.
        If check = 0 Then
            my_db.AddTabVar(My.Resources.Resource1.GROUP_NAME, app_vis, ListBox12.SelectedItems(0))
        Else
            my_db.UpdateFieldTabVar(My.Resources.Resource1.GROUP_NAME, app_vis, ListBox12.SelectedItems(0))
        End If

        ' Membership is replaced as a whole: all host rows of the group are removed, then one row
        ' is added per selected device. Selecting A and C where B was stored leaves rows A and C.
        my_db.RemoveTabVar(My.Resources.Resource1.Tabtable & My.Resources.Resource1.TAG_COMMA, select_group(0).Id, My.Resources.Resource1.Empty)

        For Each host In ListBox13.SelectedItems
            my_db.AddTabVar(My.Resources.Resource1.Tabtable & My.Resources.Resource1.TAG_COMMA, select_group(0).Id, host)
        Next
        ' A rename is refused when any configuration is a template; Exit Sub then skips the
        ' reload, but the field and host rows above are already saved.
        If ListBox12.SelectedItems(0) <> TextBox13.Text Then
            If Not templ Then
                my_db.UpdateTabVar(My.Resources.Resource1.GROUP_NAME, app_vis, TextBox13.Text, select_group(0).Id)
                MsgBox(My.Resources.Resource1.GroupRenamed, MsgBoxStyle.OkOnly, My.Resources.Resource1.Attention)
            Else
                MsgBox(My.Resources.Resource1.GroupRenamedTemplate, MsgBoxStyle.OkOnly, My.Resources.Resource1.Advertencia)
                Exit Sub

            End If

        Else
            MsgBox(My.Resources.Resource1.GROUP_SAVED, MsgBoxStyle.OkOnly, My.Resources.Resource1.Attention)
        End If
        ' The name is kept before PopulatingSyslog reloads the list. The matching entry is then
        ' reselected by index, which fires the selection handler; if no entry matches, none is
        ' selected.
        SyslogGroupNotSaved = False
        Dim select_group_name As String = TextBox13.Text
        PopulatingSyslog()
        Dim i As Integer = 0
        For Each element In ListBox12.Items
            If element = select_group_name Then
                ListBox12.SelectedIndex = i
                Exit Sub
            End If
            i += 1
        Next
    End Sub

End Class
