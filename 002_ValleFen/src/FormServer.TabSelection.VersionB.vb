' Reacts to a change of the selected page in ShareGridReportPCSoftware. It sets the update, Excel,
' print and filter buttons and the two search boxes to suit the new page, and loads that page's
' data where needed. Most pages put their remembered search text back into TextBox1 from a form
' field such as computer or os, and show the gray SearchText hint in place of the Searchhere
' placeholder. The software report page builds ReportSoftware rows from four TabVar lists read
' through db. The settings page reloads the configuration, may replace db with a new instance, and
' fills its controls from the result.
Imports SnmpSharpNet
Imports System.Xml.Serialization
Imports System.Management
Imports System.Runtime.InteropServices
Imports Microsoft.Win32
Imports System.Threading
Imports System.ServiceProcess
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices.ComTypes
Imports MigraDoc
Imports MimeKit
Imports CommonLibrary.ITAssetTool.DataType
Imports CommonLibrary.ITAssetTool.DataType.Enum
Imports CommonLibrary.ITAssetTool
Imports MailKit
Imports System.Data.OleDb

Partial Public Class FormServer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each If tests SelectedIndex on its own rather than through ElseIf, so normally only the
    ''' block for the new page takes effect. An index above 18 changes nothing except the filter
    ''' button, which is switched off.
    ''' </summary>
    Private Sub TabControl1_Selected(sender As Object, e As TabControlEventArgs) Handles ShareGridReportPCSoftware.Selected

        ' The filter button is switched off first so that it stays off unless the block for the
        ' new page turns it back on, which happens only for pages 2, 4, 10 and 11.
        Bt_filter.Enabled = False

        If ShareGridReportPCSoftware.SelectedIndex = 0 Then
            ' Every block sets ctrl to False both when it starts and before it ends, so ctrl is
            ' False after any page change.
            ctrl = False
            Bt_Update.Enabled = True
            TextBox2.Visible = False
            Bt_excel.Enabled = False
            Bt_print.Enabled = False
            Bt_filter.Enabled = False
            ' Page 0 writes the raw Searchhere text and does not apply the gray hint that the
            ' other pages use.
            TextBox1.Text = lang.Searchhere
            ctrl = False
        End If

        If ShareGridReportPCSoftware.SelectedIndex = 1 Then
            ctrl = False
            Bt_Update.Enabled = True
            TextBox2.Visible = False
            Bt_excel.Enabled = True
            Bt_print.Enabled = True
            Bt_filter.Enabled = False
            ' The search text remembered for computers is put back. If it is still the Searchhere
            ' placeholder, it is shown as the gray SearchText hint instead. ForeColor changes only
            ' in that case, so a real filter keeps the color the box already had.
            TextBox1.Text = computer
            If TextBox1.Text = lang.Searchhere Then
                TextBox1.Text = lang.SearchText
                TextBox1.ForeColor = Color.Gray
            End If
            ctrl = False
        End If

        If ShareGridReportPCSoftware.SelectedIndex = 2 Then
            ctrl = False
            Bt_Update.Enabled = True
            Bt_excel.Enabled = True
            Bt_print.Enabled = True
            Bt_filter.Enabled = True
            TextBox2.Visible = False
            ' This block uses the same restore pattern as page 1, with the saved os filter.
            TextBox1.Text = os
            If TextBox1.Text = lang.Searchhere Then
                TextBox1.Text = lang.SearchText
                TextBox1.ForeColor = Color.Gray
            End If
            Bt_filter.Enabled = True
            ctrl = False
        End If

        If ShareGridReportPCSoftware.SelectedIndex = 3 Then
            ctrl = False
            Bt_Update.Enabled = True
            Bt_excel.Enabled = True
            Bt_print.Enabled = True
            Bt_filter.Enabled = False
            TextBox2.Visible = False
            TextBox1.Text = process_filter
            If TextBox1.Text = lang.Searchhere Then
                TextBox1.Text = lang.SearchText
                TextBox1.ForeColor = Color.Gray
            End If
            ctrl = False
        End If

        If ShareGridReportPCSoftware.SelectedIndex = 4 Then
            ctrl = False
            Bt_Update.Enabled = True
            Bt_excel.Enabled = True
            Bt_print.Enabled = True
            Bt_filter.Enabled = True
            TextBox2.Visible = False
            TextBox1.Text = software
            If TextBox1.Text = lang.Searchhere Then
                TextBox1.Text = lang.SearchText
                TextBox1.ForeColor = Color.Gray
            End If
            Bt_filter.Enabled = True
            ctrl = False
        End If

        ' On page 5, export and print are disabled while the update button stays enabled.
        If ShareGridReportPCSoftware.SelectedIndex = 5 Then
            ctrl = False
            Bt_Update.Enabled = True
            TextBox2.Visible = False
            Bt_excel.Enabled = False
            Bt_print.Enabled = False
            Bt_filter.Enabled = False
            TextBox1.Text = user
            If TextBox1.Text = lang.Searchhere Then
                TextBox1.Text = lang.SearchText
                TextBox1.ForeColor = Color.Gray
            End If
            ctrl = False
        End If

        If ShareGridReportPCSoftware.SelectedIndex = 6 Then
            ctrl = False
            Bt_Update.Enabled = True
            TextBox2.Visible = False
            Bt_excel.Enabled = True
            Bt_print.Enabled = True
            Bt_filter.Enabled = False
            TextBox1.Text = Service
            If TextBox1.Text = lang.Searchhere Then
                TextBox1.Text = lang.SearchText
                TextBox1.ForeColor = Color.Gray
            End If
            ctrl = False
        End If

        If ShareGridReportPCSoftware.SelectedIndex = 7 Then
            ctrl = False
            Bt_Update.Enabled = True
            Bt_excel.Enabled = True
            Bt_print.Enabled = True
            Bt_filter.Enabled = False
            TextBox2.Visible = False
            TextBox1.Text = printer_filter
            If TextBox1.Text = lang.Searchhere Then
                TextBox1.Text = lang.SearchText
                TextBox1.ForeColor = Color.Gray
            End If
            ctrl = False
        End If

        If ShareGridReportPCSoftware.SelectedIndex = 8 Then
            ctrl = False
            Bt_Update.Enabled = True
            Bt_excel.Enabled = True
            Bt_print.Enabled = True
            Bt_filter.Enabled = False
            TextBox2.Visible = False
            TextBox1.Text = startup_filter
            If TextBox1.Text = lang.Searchhere Then
                TextBox1.Text = lang.SearchText
                TextBox1.ForeColor = Color.Gray
            End If
            ctrl = False
        End If

        If ShareGridReportPCSoftware.SelectedIndex = 9 Then
            ctrl = False
            Bt_Update.Enabled = True
            Bt_excel.Enabled = True
            Bt_print.Enabled = True
            Bt_filter.Enabled = False
            TextBox2.Visible = False
            TextBox1.Text = Share_filter
            If TextBox1.Text = lang.Searchhere Then
                TextBox1.Text = lang.SearchText
                TextBox1.ForeColor = Color.Gray
            End If
            ctrl = False
        End If

        ' Page 10 is the software report. It shows a second search box and disables update, export
        ' and print until the report has been built.
        If ShareGridReportPCSoftware.SelectedIndex = 10 Then
            ctrl = False
            Bt_Update.Enabled = False
            Bt_excel.Enabled = False
            Bt_print.Enabled = False
            TextBox2.Visible = True
            ' TextBox2 is sized from the grid and placed just left of the update button. For
            ' example, a grid 800 wide gives a width of 635, and with Bt_Update.Left at 900 the
            ' box starts at 260, leaving a gap of 5 before the button.
            TextBox2.Width = ReportPCDataGrid2.Width - 165
            TextBox2.Left = Bt_Update.Left - TextBox2.Width - 5
            TextBox1.Text = Reportsoftware

            If TextBox1.Text = lang.Searchhere Then
                TextBox1.Text = lang.SearchText
                TextBox1.ForeColor = Color.Gray
            End If

            Bt_filter.Enabled = True

            ' The second box gets back the per-computer software filter, and TextBox1 keeps the
            ' software filter.
            TextBox2.Text = ReportPCsoftware
            ctrl = False


            ' Without a verified key, the grid and the report list keep whatever they held before,
            ' and export and print stay disabled.
            If VerificatedKey = True Then
                ' Both the report list and the grid are cleared so that each visit rebuilds the
                ' report instead of appending to it.
                ReportDataGrid.InternalSoftwareReportList.Clear()
                ReportDataGrid2.Rows.Clear()
                Dim Win As New List(Of TabVar)
                Dim Win_Domain As New List(Of TabVar)
                Dim WinAdmin As New List(Of TabVar)
                Dim WinAdmin_Domain As New List(Of TabVar)

                ' Each list holds one kind of TabVar row, read with no further filter. Win drives
                ' the loop, and the other three supply the computers linked to each software by
                ' matching their Field to the software Id.
                Win = db.GetTabVar(Win_User, Nothing, Nothing, Nothing, LANG.NothingText)
                Win_Domain = db.GetTabVar(Win_User_Domain, Nothing, Nothing, Nothing, LANG.NothingText)
                WinAdmin = db.GetTabVar(Win_Admin, Nothing, Nothing, Nothing, LANG.NothingText)
                WinAdmin_Domain = db.GetTabVar(Win_Admin_Domain, Nothing, Nothing, Nothing, LANG.NothingText)

                ' AllComputer is the lookup table used to turn the computer ids stored in the
                ' TabVar values into Computer objects.
                Dim AllComputer() As Computer = db.GetComputer(Nothing, True)
                TMPSoftwareReportList.Clear()
                ' When Win is empty, nothing is added and export and print stay disabled as set at
                ' the top of this block.
                If Win.Count > 0 Then
                    Dim db1 = db.GetDBMemoryBackupConnection()
                    Dim AllComp() As Computer = db.GetComputer(Nothing, True)
                    For Each tv As TabVar In Win
                        ' The query text is tv.Field appended to install_software_by. Only the
                        ' first match, sw(0), is used even if several programs match.
                        Dim sw() As Software = db.GetSoftware(install_software_by & tv.Field & " ", Nothing, Nothing, False)
                        ' tv.Value must split on "|" into at least three parts that convert to
                        ' Integer; these fill the three numeric grid columns. For example, "5|2|1"
                        ' gives 5, 2 and 1. Fewer parts or non-numeric text throws and ends the
                        ' handler.
                        Dim tmpstr() As String = tv.Value.Split("|")
                        Dim win_list As New List(Of Computer)
                        Dim win_admin_list As New List(Of Computer)
                        Dim win_system_list As New List(Of Computer)

                        win_list.Clear()
                        win_admin_list.Clear()
                        win_system_list.Clear()

                        ' An entry in Win with no matching software is skipped here, and the
                        ' remaining entries are still listed.
                        If sw.Length = 0 Then
                            Continue For
                        End If

                        ReportDataGrid2.Rows.Add(sw(0).NomeSoftware, sw(0).Vendor, sw(0).VersioneSoftware, CInt(tmpstr(0)), CInt(tmpstr(1)), CInt(tmpstr(2)), True)

                        ' Win_Domain entries whose Field, read as a number, equals the software Id
                        ' carry computer ids separated by "|". Tokens equal to NothingText are
                        ' skipped, and each other id adds the first computer in AllComputer with
                        ' that Id. For example, "12|7" adds computers 12 and 7 to win_system_list.
                        ' An id not found is dropped silently, and a repeated id adds the computer
                        ' twice.
                        For Each a As TabVar In Win_Domain
                            If CDbl(a.Field) = sw(0).Id_Software Then
                                Dim a_ary As String() = a.Value.ToString.Split("|")
                                For Each pc As String In a_ary
                                    If Not pc = LANG.NothingText Then
                                        For Each c As Computer In AllComputer
                                            If c.Id = CDbl(pc) Then
                                                win_system_list.Add(c)
                                                Exit For
                                            End If
                                        Next
                                    End If
                                Next
                            End If
                        Next
                        ' WinAdmin entries go through the same matching and fill win_list.
                        For Each a As TabVar In WinAdmin
                            If CDbl(a.Field) = sw(0).Id_Software Then
                                Dim a_ary As String() = a.Value.ToString.Split("|")
                                For Each pc As String In a_ary
                                    If Not pc = LANG.NothingText Then
                                        For Each c As Computer In AllComputer
                                            If c.Id = CDbl(pc) Then
                                                win_list.Add(c)
                                                Exit For
                                            End If
                                        Next
                                    End If
                                Next
                            End If

                        Next
                        ' WinAdmin_Domain entries go through the same matching and fill
                        ' win_admin_list.
                        For Each a As TabVar In WinAdmin_Domain
                            If CDbl(a.Field) = sw(0).Id_Software Then
                                Dim a_ary As String() = a.Value.ToString.Split("|")
                                For Each pc As String In a_ary
                                    If Not pc = LANG.NothingText Then
                                        For Each c As Computer In AllComputer
                                            If c.Id = CDbl(pc) Then
                                                win_admin_list.Add(c)
                                                Exit For
                                            End If
                                        Next
                                    End If
                                Next
                            End If
                        Next
                        ' The lists are passed in the order win_system_list, win_list,
                        ' win_admin_list, together with the Monitor value of the matched software.
                        ' The Id is set separately afterwards.
                        Dim rs As New ReportSoftware(sw(0).NomeSoftware, sw(0).VersioneSoftware, sw(0).Vendor, win_system_list, win_list, win_admin_list, sw(0).Monitor)
                        rs.SetIdSoftware(sw(0).Id_Software)
                        ReportDataGrid.InternalSoftwareReportList.Add(rs)
                    Next
                    ' Export and print are re-enabled only after every Win entry has been
                    ' processed.
                    Bt_excel.Enabled = True
                    Bt_print.Enabled = True
                End If
            End If
        End If

        ' Page 11 keeps TextBox1's current text and only swaps the placeholder for the hint.
        ' Export and print keep the state left by the previous page.
        If ShareGridReportPCSoftware.SelectedIndex = 11 Then
            ctrl = False
            Bt_Update.Enabled = False
            If TextBox1.Text = lang.Searchhere Then
                TextBox1.Text = lang.SearchText
                TextBox1.ForeColor = Color.Gray
            End If
            Bt_filter.Enabled = True
            ctrl = False
        End If

        ' Page 12 resets the process chart. The series is cleared and rebuilt on every visit.
        If ShareGridReportPCSoftware.SelectedIndex = 12 Then
            ctrl = False
            Bt_Update.Enabled = True
            Bt_excel.Enabled = False
            Bt_print.Enabled = False
            Bt_print.Enabled = False
            Bt_filter.Enabled = False

            TextBox1.Text = Reportprocess
            If TextBox1.Text = lang.Searchhere Then
                TextBox1.Text = lang.SearchText
                TextBox1.ForeColor = Color.Gray
            End If
            Chart3.Series.Clear()
            ' A title is added only when the chart has none, so repeated visits do not stack
            ' titles.
            If Chart3.Titles.Count < 1 Then
                Chart3.Titles.Add(lang.PcSwitched)
            End If

            Dim seriesKPL As New DataVisualization.Charting.Series

            seriesKPL.Name = lang.PX
            seriesKPL.ChartType = DataVisualization.Charting.SeriesChartType.Column
            seriesKPL.BorderWidth = 3

            Chart3.ChartAreas(0).AxisX.IntervalType = DataVisualization.Charting.DateTimeIntervalType.Days
            Chart3.ChartAreas(0).AxisX.LabelStyle.Format = lang.dateFormatddMM
            seriesKPL.Points.Clear()
            ' The loop runs i from 0 to 7, giving eight points: today and each of the seven days
            ' before it. Each point has a Y value of 0 and is labelled by day with dateFormatddMM.
            For i As Integer = 0 To 7
                seriesKPL.Points.AddXY(Now.AddDays(-i), 0)
            Next
            Chart3.Series.Add(seriesKPL)

            Chart3.ChartAreas(0).AxisY.MajorGrid.LineColor = Color.LightSkyBlue
            Chart3.ChartAreas(0).AxisX.MajorGrid.LineColor = Color.LightSkyBlue
            ctrl = False
        End If

        ' Page 13 reloads the audit data. The filter button stays off from the reset at the top.
        If ShareGridReportPCSoftware.SelectedIndex = 13 Then
            ctrl = False
            Bt_Update.Enabled = True
            Bt_excel.Enabled = True
            Bt_print.Enabled = True
            TextBox1.Text = Audit
            TextBox2.Visible = False
            Populatingeventpc()
            ' Update_Audit is True only while the audit grid's rows are cleared and is set back to
            ' False right after. Any code that reads the flag sees it set just during this clear.
            Update_Audit = True
            DataGridView1.Rows.Clear()
            Update_Audit = False
            ' The grid is sorted descending on the column at index 9, so it must have at least ten
            ' columns.
            DataGridView1.Sort(DataGridView1.Columns(9), System.ComponentModel.ListSortDirection.Descending)
            ctrl = False
        End If

        ' Searchhere is written and then at once swapped for the gray hint, so page 14 always
        ' starts with an empty-looking search box. alert_Name_remove is reset to the same
        ' placeholder.
        If ShareGridReportPCSoftware.SelectedIndex = 14 Then
            ctrl = False
            Bt_Update.Enabled = False
            Bt_excel.Enabled = False
            Bt_print.Enabled = False
            TextBox1.Text = lang.Searchhere
            If TextBox1.Text = lang.Searchhere Then
                TextBox1.Text = lang.SearchText
                TextBox1.ForeColor = Color.Gray
            End If
            TextBox2.Visible = False
            Button26.Enabled = True
            Button27.Enabled = True
            alert_Name_remove = lang.Searchhere
            ctrl = False
        End If

        ' Pages 15 and 16 only reset the search box to the hint and enable update, export and
        ' print.
        If ShareGridReportPCSoftware.SelectedIndex = 15 Then
            ctrl = False
            Bt_Update.Enabled = True
            Bt_excel.Enabled = True
            Bt_print.Enabled = True
            TextBox1.Text = lang.Searchhere
            If TextBox1.Text = lang.Searchhere Then
                TextBox1.Text = lang.SearchText
                TextBox1.ForeColor = Color.Gray
            End If
            TextBox2.Visible = False
            ctrl = False
        End If

        If ShareGridReportPCSoftware.SelectedIndex = 16 Then
            ctrl = False
            Bt_Update.Enabled = True
            Bt_excel.Enabled = True
            Bt_print.Enabled = True
            TextBox1.Text = lang.Searchhere
            If TextBox1.Text = lang.Searchhere Then
                TextBox1.Text = lang.SearchText
                TextBox1.ForeColor = Color.Gray
            End If
            TextBox2.Visible = False
            ctrl = False
        End If

        ' The settings page leaves Bt_Update as the previous page set it.
        If ShareGridReportPCSoftware.SelectedIndex = 17 Then
            Bt_excel.Enabled = False
            Bt_print.Enabled = False
            Bt_filter.Enabled = False
            ctrl = False
            ' Configuration is read once from the current db only to choose the instance type. If
            ' both MSSqlIstance and SQLUser are non-empty, a new instance is created with True;
            ' otherwise it is created with False. Both sides of And are always evaluated.
            config = db.GetConfig(False)

            If config.MSSqlIstance.ToString.Length > 0 And config.SQLUser.Length > 0 Then
                db = CommonLibrary.Database.GetInstance(True, config)
            Else
                db = CommonLibrary.Database.GetInstance(False, config)
            End If
            ' Configuration is read again from the new db, so every control below shows values
            ' from that instance.
            config = db.GetConfig(True)

            ' Any exception while setting ComboBox12 is discarded, and the combo box keeps its
            ' previous text.
            If config.Antivirus.Length > 0 Then
                Try
                    ComboBox12.Text = config.Antivirus
                Catch ex As Exception
                End Try

            End If

            Dim Antivirus As New List(Of TabVar)
            ' Only the first matching entry is used; with none, ComboBox13 is left as it was.
            Antivirus = db.GetTabVar(TimeWaitAV, FornoServer, Nothing, Nothing, LANG.NothingText)
            If Antivirus.Count > 0 Then
                ComboBox13.Text = Antivirus.Item(0).Value
            End If

            Dim Firewall As New List(Of TabVar)
            Firewall = db.GetTabVar(TimeWaitAV, NumeroGiorniFW, Nothing, Nothing, LANG.NothingText)

            ctrl = False
            TB_ServerPort.Text = config.ServerPort
            TB_MaxDayToKeep.Text = config.MaxDayToKeep
            TB_SmtpServer.Text = config.SmtpServer
            NumericUpDown13.Value = config.SQLPort
            TB_SmtpPort.Text = config.SmtpPort
            TB_SmtpUser.Text = config.SmtpUser
            ' The SMTP, SQL and AD passwords are stored encrypted and shown here after AES_Decrypt
            ' with pippa.
            TB_SmtpPassword.Text = AES_Decrypt(config.SmtpPassword, pippa)
            TB_MailForm.Text = config.MailFrom.ToString


            ' Each trimmed text value is converted implicitly to Boolean, so it must read as True,
            ' False or a number, or the conversion throws.
            CB_RegistryLog.Checked = Trim(config.RegistryLog)
            CB_SSLTSL.Checked = Trim(config.SSLTSL)
            CB_Persistence.Checked = Trim(config.Persistence)


            TB_MSSqlIstance.Text = config.MSSqlIstance
            TB_SQLUser.Text = config.SQLUser
            ' A SQL user equal to NothingText selects the Windows login label in ComboBox21; any
            ' other value selects the SQL login label.
            If TB_SQLUser.Text = LANG.NothingText Then
                ComboBox21.Text = LANG.WIN_User
            Else
                ComboBox21.Text = LANG.SQL_User
            End If
            Sql_password = AES_Decrypt(config.SQLPassword, pippa)
            TB_SQLPassword.Text = Sql_password

            Dim Sql_timeout As New List(Of TabVar)
            Sql_timeout = db.GetTabVar(SQlTimeout, Fonte_Settings, Nothing, Nothing, LANG.NothingText)
            If Sql_timeout.Count > 0 Then
                TextBox18.Text = Sql_timeout.Item(0).Value
            End If

            ' Button17 is disabled once a SQL password is present and enabled while none is
            ' stored.
            If TB_SQLPassword.Text.Length > 0 Then
                Button17.Enabled = False
            Else
                Button17.Enabled = True
            End If
            TextBox4.Enabled = True

            Dim credentialtoaudit = db.GetCredentialToAudit()

            ListBox5.Items.Clear()

            For Each item In credentialtoaudit
                ListBox5.Items.Add(item)
            Next

            Try
                ' Both persistence values are read only when a SQL password is present. Any
                ' failure falls back to 1 and 12, such as no entry (Item(0) on an empty list),
                ' non-numeric text or a value outside the control's range. With no password, both
                ' controls keep their previous values.
                If TB_SQLPassword.Text.Length > 0 Then
                    Dim pc_persistence As String = db.GetTabVar(Persistence_login, Fonte_Settings, Nothing, Nothing, LANG.NothingText).Item(0).Value
                    NumericUpDown8.Value = pc_persistence
                End If
            Catch ex As Exception
                NumericUpDown8.Value = 1 ' nr pc on server
            End Try
            Try
                If TB_SQLPassword.Text.Length > 0 Then
                    Dim cyc_min_persistence As String = db.GetTabVar(Persistence_pc, Fonte_Settings, Nothing, Nothing, LANG.NothingText).Item(0).Value
                    NumericUpDown9.Value = cyc_min_persistence
                End If
            Catch ex As Exception
                NumericUpDown9.Value = 12 ' hours
            End Try


            TB_Admin.Text = config.Admin_AD
            TB_Domain.Text = config.Domain_AD
            TB_Password_AD.Text = AES_Decrypt(config.Password_AD, pippa)
            NumericUpDown7.Value = config.Pooling_minutes

            ' Button20 is disabled when both domain and admin are set, and it is not re-enabled
            ' here otherwise.
            If TB_Domain.Text.Length > 0 And TB_Admin.Text.Length > 0 Then
                Button20.Enabled = False
            End If

            ' Four ErrorLevel constants map to their message levels in ComboBox7. Any other value
            ' shows No_Msg.
            Select Case config.ErrorLevel.ToString
                Case Error_debug
                    ComboBox7.Text = LANG.All_MSG
                Case Error_all
                    ComboBox7.Text = LANG.Normal_MSG
                Case Warning
                    ComboBox7.Text = LANG.Minimum_Msg
                Case Error_Level_Error
                    ComboBox7.Text = LANG.Error_Msg
                Case Else
                    ComboBox7.Text = LANG.No_Msg
            End Select

            Dim Registry As List(Of TabVar) = db.GetTabVar(Registry_Selective, Nothing, Nothing, Nothing, LANG.NothingText)
            Dim Registry_semi_selective As List(Of TabVar) = db.GetTabVar(Registry_Semi_Selective, Nothing, Nothing, Nothing, LANG.NothingText)
            ' Only the first entry counts, and its Value is converted to Boolean. If there is no
            ' entry, the check box keeps its current state.
            If Registry.Count > 0 Then
                If Registry.Item(0).Value Then
                    CheckBox_Unencrypt.CheckState = CheckState.Checked
                Else
                    CheckBox_Unencrypt.CheckState = CheckState.Unchecked
                End If
            End If

            If Registry_semi_selective.Count > 0 Then
                If Registry_semi_selective.Item(0).Value Then
                    CheckBox_Selective.CheckState = CheckState.Checked
                Else
                    CheckBox_Selective.CheckState = CheckState.Unchecked
                End If
            End If

            ' Backup and restore settings take the first entry of each list, and the NumericUpDown
            ' values are converted from text.
            Dim Backup_db As List(Of TabVar) = db.GetTabVar(GG_Backup_SqlServer, GG, Nothing, Nothing, LANG.NothingText)
            Dim Backup_Count As List(Of TabVar) = db.GetTabVar(GG_Backup_SqlServer, Time_day, Nothing, Nothing, LANG.NothingText)
            If Backup_db.Count > 0 Then
                ComboBox27.Text = Backup_db.Item(0).Value
            End If

            If Backup_Count.Count > 0 Then
                NumericUpDown11.Value = Backup_Count.Item(0).Value
            End If

            Dim Restore_db As List(Of TabVar) = db.GetTabVar(GG_Restore_SqlServer, NumeroGiorniBackupAllarme, Nothing, Nothing, LANG.NothingText)
            Dim Restore_Count As List(Of TabVar) = db.GetTabVar(GG_Restore_SqlServer, Time_day, Nothing, Nothing, LANG.NothingText)
            If Restore_db.Count > 0 Then
                ComboBox30.Text = Restore_db.Item(0).Value
            End If

            If Restore_Count.Count > 0 Then
                NumericUpDown12.Value = Restore_Count.Item(0).Value
            End If

            ' The schedule and exclusion lists are refilled, and the exclusion list is called with
            ' NothingText.
            PopulatingSchedule()
            PopulatingExclusion(LANG.NothingText)



            ' The welcome window opens only when no computer is stored and the licence has been
            ' accepted.
            If db.GetComputer(Nothing, True).Length = 0 And licence_accepted = True Then
                Welcome.Height = 254
                Welcome.FormBorderStyle = FormBorderStyle.FixedSingle
                Welcome.Show()
            End If


            Dim utenti = db.GetLogin()
            ListBox14.Items.Clear()
            For Each item In utenti
                Dim itemName As String = AES_Decrypt(item, pippa)
                ' Duplicates are checked after decryption, so two stored entries that decrypt to
                ' the same name appear once. ListBox17 below adds every entry without this check.
                If Not ListBox14.Items.Contains(itemName) Then
                    ListBox14.Items.Add(itemName)
                End If
            Next
            Dim utenti_AUTH = db.GetLoginAuth()
            ListBox17.Items.Clear()
            For Each item In utenti_AUTH
                ListBox17.Items.Add(AES_Decrypt(item, pippa))
            Next

            Dim TabVar As List(Of TabVar) = db.GetTabVar(Single_email, Report_TimeIns, Nothing, Nothing, LANG.NothingText)
            ListBox18.Items.Clear()
            For Each item In TabVar
                ListBox18.Items.Add(item.Value)
            Next


            ' The GroupBox24 controls are usable only with a verified key.
            If VerificatedKey = False Then
                GroupBox24.Enabled = False
            Else
                GroupBox24.Enabled = True
            End If

            TextBox1.Text = LANG.Searchhere
            If TextBox1.Text = LANG.Searchhere Then
                TextBox1.Text = LANG.SearchText
                TextBox1.ForeColor = Color.Gray
            End If
            TextBox2.Visible = False
        End If

        ' When the product is licensed, the licence buttons are disabled. They are not re-enabled
        ' here when it is not licensed.
        If ShareGridReportPCSoftware.SelectedIndex = 18 Then
            ctrl = False
            TextBox2.Visible = False
            If db.GetIfIsLicensed() Then
                Button2.Enabled = False
                BT_AcceptLicence.Enabled = False
            End If
        End If
    End Sub

End Class
