Imports CommonLibrary
Imports CommonLibrary.ITAssetTool.DataType

' Events of FormServer that no code handled.
Partial Public Class FormServer
    Inherits System.Windows.Forms.Form

    ' The grids track the Ctrl key as DataGridView1 does (FormServer.AuditAndAlertLists.vb): EasyQuery.AddWhere reads
    ' ctrl to add a clicked cell to the filter instead of replacing it.
    Private Sub Grid_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles ComputerDataGrid2.KeyDown, PrinterGrid.KeyDown, ProcessDataGrid2.KeyDown, ReportDataGrid2.KeyDown, ReportPCDataGrid2.KeyDown, ShareGrid.KeyDown, SoftwareDataGrid3.KeyDown, StartupGrid.KeyDown, gridOS.KeyDown, gridProcess.KeyDown, gridUser.KeyDown
        If e.KeyValue = Keys.ControlKey Then ctrl = True
    End Sub

    Private Sub Grid_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles ComputerDataGrid2.KeyUp, PrinterGrid.KeyUp, ProcessDataGrid2.KeyUp, ReportDataGrid2.KeyUp, ReportPCDataGrid2.KeyUp, ShareGrid.KeyUp, SoftwareDataGrid3.KeyUp, StartupGrid.KeyUp, gridOS.KeyUp, gridProcess.KeyUp, gridUser.KeyUp
        If e.KeyValue = Keys.ControlKey Then ctrl = False
    End Sub

    ' Every second: once a query found the SQL Server unreachable (Database.SQLServerDown), the
    ' waiting dialog SQL_Connection takes over; it disables this window until the server answers.
    Private Sub Timer_SQLServerDown_Tick(sender As Object, e As EventArgs) Handles Timer_SQLServerDown.Tick
        If Database.SQLServerDown Then
            Timer_SQLServerDown.Enabled = False
            SQL_Connection.Show()
        End If
    End Sub

    ' SQL_Connection starts Timer2 when the server answers again: the down flag is cleared and the
    ' watch starts over.
    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        Timer2.Enabled = False
        Database.SQLServerDown = False
        Timer_SQLServerDown.Enabled = True
    End Sub

    ' The 20-minute timer closes the console.
    Private Sub TimerClose_Tick(sender As Object, e As EventArgs) Handles TimerClose.Tick
        TimerClose.Enabled = False
        Me.Close()
    End Sub

    ' A click on a computer fills its detail grids (disks, network, ...) through the
    ' populate_computer_extra timer, as the grid's older copy (ComputerDataGrid.Repeat.vb) started it.
    Private Sub ComputerDataGrid2_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles ComputerDataGrid2.CellClick, ComputerDataGrid2.CellContentClick
        populate_computer_extra.Stop()
        populate_computer_extra.Start()
    End Sub

#Region "Computer list and date of the Processes, Startup and Shares tabs"
    ' As ListBox16 and ComboBox24 do on the Printers tab (FormServer.CredentialsAndPrinters.vb): the chosen computer
    ' starts the tab's filter and lists its scan dates; a chosen date is added to the filter.
    Private Function ComputerFilter(filter As String, list As ListBox, dates As Object, dateCombo As ComboBox) As String
        Dim selectedItem = CStr(list.SelectedItem)
        dateCombo.Text = ZALVAVIAConst.empty
        If filter <> Nothing AndAlso Len(Trim(filter)) > 0 Then
            filter &= ZALVAVIAConst.AND_condition
        End If
        If filter <> Nothing AndAlso filter.Contains(ZALVAVIAConst.computer_end) Then
            filter = Nothing
        End If
        filter = filter & ZALVAVIAConst.computer_end & selectedItem & ZALVAVIAConst.filter_end
        dateCombo.Items.Clear()
        For Each item In dates
            dateCombo.Items.Add(ManagementDate.EpochToDateTime(CInt(item)))
        Next
        TextBox1.Text = filter
        Return filter
    End Function

    Private Function DateFilter(filter As String, dateCombo As ComboBox) As String
        Dim filterValue As String = CStr(dateCombo.SelectedItem)
        If filter <> Nothing AndAlso Len(Trim(filter)) > 0 Then
            filter &= ZALVAVIAConst.AND_condition
        End If
        If filter <> Nothing AndAlso filter.ToUpper.Contains(ZALVAVIAString.computer_name) Then
            filter = Mid(filter, 1, filter.IndexOf(ZALVAVIAString.computer_name, 0)) & ZALVAVIAConst.equal & filterValue & ZALVAVIAConst.filter_end
        Else
            filter = filter & ZALVAVIAString.date_selected & filterValue & ZALVAVIAConst.filter_end
        End If
        TextBox1.Text = filter
        Return filter
    End Function

    Private Sub ListBox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox2.SelectedIndexChanged
        If ListBox2.SelectedItem Is Nothing Then Exit Sub
        process_filter = ComputerFilter(process_filter, ListBox2, db.GetDateProcess(CStr(ListBox2.SelectedItem)), ComboBox3)
        PopulatingProcess()
    End Sub

    Private Sub ComboBox3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox3.SelectedIndexChanged
        If ComboBox3.SelectedItem Is Nothing Then Exit Sub
        process_filter = DateFilter(process_filter, ComboBox3)
        PopulatingProcess()
    End Sub

    Private Sub ListBox21_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox21.SelectedIndexChanged
        If ListBox21.SelectedItem Is Nothing Then Exit Sub
        startup_filter = ComputerFilter(startup_filter, ListBox21, db.GetDateStartup(CStr(ListBox21.SelectedItem)), ComboBox29)
        PopulatingStartup()
    End Sub

    Private Sub ComboBox29_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox29.SelectedIndexChanged
        If ComboBox29.SelectedItem Is Nothing Then Exit Sub
        startup_filter = DateFilter(startup_filter, ComboBox29)
        PopulatingStartup()
    End Sub

    Private Sub ListBox22_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox22.SelectedIndexChanged
        If ListBox22.SelectedItem Is Nothing Then Exit Sub
        Share_filter = ComputerFilter(Share_filter, ListBox22, db.GetDateShare(CStr(ListBox22.SelectedItem)), ComboBox32)
        PopulatingShare()
    End Sub

    ' The record-count combos of the Printers and Startup tabs (checked as numbers on TextUpdate)
    ' reload their grid when a count is chosen or typed in.
    Private Sub ComboBox23_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox23.SelectedIndexChanged, ComboBox23.Leave
        If db Is Nothing Then Exit Sub ' the designer sets the count before Load opens the database
        PopulatingPrinter()
    End Sub

    Private Sub ComboBox28_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox28.SelectedIndexChanged, ComboBox28.Leave
        If db Is Nothing Then Exit Sub
        PopulatingStartup()
    End Sub
#End Region

    ' The Users tab's "filtered out" box reloads the grid while the tab is shown.
    Private Sub CheckBox4_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox4.CheckedChanged
        If ShareGridReportPCSoftware.SelectedIndex = 5 Then PopulatingUser()
    End Sub

    ' Dashboard list: the chosen computer is the one the OS/User menu (VNC) and Asset act on.
    Private Sub ListView1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListView1.SelectedIndexChanged
        If ListView1.SelectedItems.Count > 0 Then DComputerName = ListView1.SelectedItems(0).Text
    End Sub

    Private Sub ListView1_DoubleClick(sender As Object, e As EventArgs) Handles ListView1.DoubleClick
        If ListView1.SelectedItems.Count > 0 AndAlso ctrl = False Then
            Asset.Show()
            Asset.Focus()
        End If
    End Sub

#Region "Export"
    ' Opens the file that the selected tab wrote (Computers, Software, SAM, Audit, Syslog) with
    ' the program the shell gives it (a spreadsheet for these lists).
    Private Sub Bt_excel_Click(sender As Object, e As EventArgs) Handles Bt_excel.Click
        Dim file As String = Nothing
        Select Case ShareGridReportPCSoftware.SelectedIndex
            Case 1
                ComputerDataGrid2.GenerateReportComputer()
                file = Texts.ComputerReportFile
            Case 4
                file = baa.bae.Gf
            Case 11
                file = My.Resources.Str.LM
            Case 13
                file = IO.Path.Combine(IO.Path.GetTempPath(), "CevSoftware.txt")
            Case 15
                file = MainPath & CurrentServer.Id & ".typ"
        End Select
        If file IsNot Nothing Then Process.Start(file)
    End Sub

    ' "Excel" of the software report: the software list file that SoftwareDataGrid writes.
    Private Sub Button49_Click(sender As Object, e As EventArgs) Handles Button49.Click
        Process.Start(baa.bae.Gf)
    End Sub
#End Region

#Region "Software report"
    ' "Refresh": builds the software report again (the Software report tab's own code).
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        force_update = True
        TabControl1_Selected(ShareGridReportPCSoftware, Nothing)
    End Sub

    ' CheckBox24 switches the software report between grouping by Id and by name: the report and
    ' its columns are rebuilt as Refresh does.
    Private Sub CheckBox24_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox24.CheckedChanged
        Button3_Click(sender, e)
    End Sub

    ' "Refresh" of the process report (tab 12), as Button3 refreshes the software report: the list
    ' that PopulatingReportProcess appends to is emptied and the tab filled again. CheckBox9 limits
    ' it to approved processes (PopolaDatagrid reads the box).
    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click, CheckBox9.CheckedChanged
        PopulatedRepProcess.Clear()
        PopolaDatagrid()
    End Sub

    ' The date from which ProcessDataGrid lists the computers of a process: the current process
    ' row is clicked again (a column other than Approved). Nothing in the code fills its dates.
    Private Sub ComboBox8_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox8.SelectedIndexChanged
        If ProcessDataGrid2.CurrentRow Is Nothing Then Exit Sub
        ProcessDataGrid2.simula_clic(New DataGridViewCellEventArgs(0, ProcessDataGrid2.CurrentRow.Index))
    End Sub

    ' The hide-excluded choice is kept in the tab variable that the tab loads it from.
    Private Sub CheckBox5_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox5.CheckedChanged
        SaveTabVar(Language.GetInstance().ModuleAppName, Language.GetInstance().SoftwareVendor_HideExcluded, CheckBox5.Checked.ToString)
    End Sub

    ' Uninstalls the software selected in ReportDataGrid2 from the computer that
    ' ReportPCDataGrid.OnCellMouseDown put in PC_TO_Uninstall (it enables these items only when the
    ' computer's agent port is open): the uninstall command is sent to that agent.
    Private Sub UninstallToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UninstallToolStripMenuItem.Click, ToolStripMenuItem1.Click
        Dim fullsw As Software() = db.GetSoftware(baa.bai.Hj & Escape(ReportDataGrid2.SoftwareSelected) & baa.bai.HK & Escape(ReportDataGrid2.VersioneSelected) & baa.bai.Hk & Escape(ReportDataGrid2.VendorSelected) & baa.bai.bb, Nothing, Nothing, False)
        For Each riga As Computer In PC_TO_Uninstall
            Dim uninst As Uninstall = db.GetUninstallString(riga, fullsw(0).Id_Software, False)
            If uninst IsNot Nothing Then
                Dim utente As String = db.Get_Last_User_Used_a_Computer(riga.Id)
                Dim userRecords As ZALVAVIAUser()
                If db.GetIsMSSQL = False Then
                    userRecords = db.GetUser(baa.bai.HL & Escape(utente) & baa.bai.Hl, Nothing, Nothing, Nothing)
                Else
                    userRecords = db.GetUser(baa.bai.HL & Escape(utente) & baa.bai.bb, Nothing, Nothing, Nothing)
                End If
                Dim agent As New SocketClient()
                If agent.Connect(userRecords(0).IP, baa.bai.HM) Then agent.SendObject(uninst)
            End If
        Next
    End Sub
#End Region

#Region "Remote connection"
    ' Computers menu (version A's remote-connection item; version B's Computers menu had
    ' VnCConnectionToolStripMenuItem instead) and the OS/User grids' menu (ToolStripMenuItem3). RdpShellLogin opens on the clicked computer's
    ' profile; when it closes, the connection tool of the profile's type starts with its user and
    ' port: Windows through mstsc, SSH through ssh.
    Private Sub RdpSSHConnectionToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RdpSSHConnectionToolStripMenuItem.Click, ToolStripMenuItem3.Click
        If String.IsNullOrEmpty(DComputerName) Then Exit Sub
        RdpShellLogin.ShowDialog()
        Dim port As String = RdpShellLogin.NumericUpDown1.Value.ToString
        If RdpShellLogin.ComboBox1.Text = "Windows" Then
            Process.Start("mstsc", "/v:" & DComputerName & ":" & port)
        ElseIf RdpShellLogin.ComboBox1.Text = "SSH" Then
            Process.Start("ssh", "-p " & port & " " & RdpShellLogin.TextBox1.Text & "@" & DComputerName)
        End If
    End Sub

    ' The stored connection profiles (RdpShellLogin).
    Private Sub PasswordManagerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PasswordManagerToolStripMenuItem.Click
        RdpShellLogin.Show()
    End Sub

    ' OS and Users grids, dashboard list: VNC viewer on the clicked computer.
    Private Sub VNCConnectionToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles VNCConnectionToolStripMenuItem1.Click
        If String.IsNullOrEmpty(DComputerName) Then Exit Sub
        Process.Start("vncviewer", DComputerName)
    End Sub
#End Region

#Region "Settings"
    ' A setting of the Settings tab is one tab variable: updated when it exists, added otherwise.
    Private Sub SaveTabVar(code As String, field As String, value As String)
        If db Is Nothing Then Return ' the designer sets the controls before Load opens the database
        If db.GetTabVar(code, field, Nothing, Nothing, Language.GetInstance().NotAssigned).Count > 0 Then
            db.UpdateTabVar(code, field, value)
        Else
            db.AddTabVar(code, field, value)
        End If
    End Sub

    ' Saved where the Settings tab loads them from (FormServer.TabSelection.vb, tab 17).
    Private Sub ComboBox13_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox13.SelectedIndexChanged
        SaveTabVar(Language.GetInstance().ModuleAlert, Language.GetInstance().OSAntiVirusDefinitionText, ComboBox13.Text)
    End Sub

    Private Sub ComboBox30_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox30.SelectedIndexChanged
        SaveTabVar(Language.GetInstance().LogFilter, Language.GetInstance().Filter, ComboBox30.Text)
    End Sub

    ' Saves the server settings (port, days kept, SMTP, log level) with the rest of the stored
    ' configuration, as Bt_Register does; the antivirus chosen in ComboBox12 (its page has no save
    ' button) is saved the same way.
    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click, ComboBox12.SelectedIndexChanged
        If AES.AES_Decrypt(LoginForm.role, pippa) = baa.bai.dH() Then
            MsgBox(baa.bai.FC(), MsgBoxStyle.OkOnly, baa.bai.dI())
            Exit Sub
        End If
        db.SetConfig(TB_ServerPort.Text, TB_MaxDayToKeep.Text, baa.bai.Bm(), TB_SmtpServer.Text, TB_SmtpPort.Text, TB_SmtpUser.Text, AES.AES_Encrypt(TB_SmtpPassword.Text, pippa), ComboBox7.Text, CB_RegistryLog.Checked, TB_MailForm.Text, CB_SSLTSL.Checked, config.Guid, TB_MSSqlIstance.Text, TB_SQLUser.Text, AES.AES_Encrypt(TB_SQLPassword.Text, pippa), Key, CB_Persistence.Checked, TB_Domain.Text, TB_Admin.Text, AES.AES_Encrypt(TB_Password_AD.Text, pippa), NumericUpDown7.Value, ComboBox12.Text, NumericUpDown13.Value)
        config = db.GetConfig(False)
    End Sub

    ' The listener service (its state decides which of Button9, Button10, Button13 and Button14
    ' is usable, as Button13_Click sets them): Button14 starts it.
    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        If AES.AES_Decrypt(LoginForm.role, pippa) = baa.bai.dH() Then
            MsgBox(baa.bai.FC(), MsgBoxStyle.OkOnly, baa.bai.dI())
            Exit Sub
        End If
        Dim controller As New System.ServiceProcess.ServiceController(baa.bai.iS())
        Try
            controller.Start()
        Catch ex As Exception
            MsgBox(baa.bai.kM(), MsgBoxStyle.OkOnly, baa.bai.dI())
        End Try
        Threading.Thread.Sleep(2500)
        If StatoServizio(baa.bai.iS()) = baa.bai.Bm() Then
            Button14.Enabled = False
            Button13.Enabled = True
            Button9.Enabled = False
            Button10.Enabled = False
        End If
    End Sub

    ' Button9 installs the listener service (the listener beside the program), Button10 removes
    ' it, through the system's service tool; the buttons then follow the new state.
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        ServiceTool("create " & baa.bai.iS() & " binPath= """ & IO.Path.Combine(Application.StartupPath, "ListenerZALVAVIA.exe") & """", True)
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        ServiceTool("delete " & baa.bai.iS(), False)
    End Sub

    Private Sub ServiceTool(arguments As String, installed As Boolean)
        If AES.AES_Decrypt(LoginForm.role, pippa) = baa.bai.dH() Then
            MsgBox(baa.bai.FC(), MsgBoxStyle.OkOnly, baa.bai.dI())
            Exit Sub
        End If
        Try
            Process.Start("sc", arguments).WaitForExit()
        Catch ex As Exception
            MsgBox(baa.bai.kM(), MsgBoxStyle.OkOnly, baa.bai.dI())
            Exit Sub
        End Try
        Button14.Enabled = installed
        Button13.Enabled = False
        Button9.Enabled = Not installed
        Button10.Enabled = installed
    End Sub

    ' Schedules of the reports: Button7 stores the one in the fields, Button8 deletes it; a
    ' click on a row of the list puts that schedule in the fields.
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        db.Setschedule(TextBox11.Text, ComboBox1.Text, ComboBox2.Text, NumericUpDown1.Value, NumericUpDown2.Value, NumericUpDown3.Value, TextBox25.Text, NumericUpDown10.Value)
        PopulatingSchedule()
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        db.Deleteschedule(TextBox11.Text, ComboBox1.Text, ComboBox2.Text, NumericUpDown1.Value, NumericUpDown2.Value, NumericUpDown3.Value, TextBox25.Text)
        PopulatingSchedule()
    End Sub

    Private Sub ScheduleDatagrid_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles ScheduleDatagrid.CellClick, ScheduleDatagrid.CellContentClick
        If e.RowIndex < 0 Then Exit Sub
        Dim row As DataGridViewRow = ScheduleDatagrid.Rows(e.RowIndex)
        TextBox11.Text = CStr(row.Cells(1).Value)
        ComboBox1.Text = CStr(row.Cells(2).Value)
        ComboBox2.Text = CStr(row.Cells(3).Value)
        NumericUpDown1.Value = row.Cells(4).Value
        Dim time() As String = CStr(row.Cells(5).Value).Split(":"c)
        NumericUpDown2.Value = time(0)
        NumericUpDown3.Value = time(1)
        TextBox25.Text = CStr(row.Cells(6).Value)
    End Sub

    ' Connection test of a host (TextBox24) with the directory credentials; ListBox20 shows the
    ' outcome (FormServer.RemoteChecks.vb's Test and read_event_new write to it).
    Private Sub Button44_Click(sender As Object, e As EventArgs) Handles Button44.Click
        ListBox20.Items.Clear()
        Try
            If Test(TextBox24.Text, TB_Admin.Text, TB_Password_AD.Text, TB_Domain.Text) Then
                read_event_new(TextBox24.Text, TB_Admin.Text, TB_Password_AD.Text, TB_Domain.Text)
            End If
        Catch ex As Exception
            ListBox20.Items.Add(ex.Message)
        End Try
    End Sub

    ' The credential lists of one protocol: Button39 deletes the selected entry of whichever list
    ' holds a selection, so choosing in one list clears the others.
    Private Sub ListBox17_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox17.SelectedIndexChanged
        If ListBox17.SelectedIndex < 0 Then Exit Sub
        ListBox23.SelectedIndex = -1
        ListBox24.SelectedIndex = -1
    End Sub

    Private Sub ListBox23_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox23.SelectedIndexChanged
        If ListBox23.SelectedIndex < 0 Then Exit Sub
        ListBox17.SelectedIndex = -1
        ListBox24.SelectedIndex = -1
    End Sub

    ' Syslog templates: a change of the Auto-Decode mode rebuilds the template grid it shapes.
    Private Sub CheckBox15_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox15.CheckedChanged
        If DataGridView7.Rows.Count > 0 Then Button28_Click(sender, e)
    End Sub
#End Region

#Region "Excluded hosts"
    ' GroupBox19: Button54 adds the host in TextBox26, Button53 deletes the host chosen in
    ' ListBox25 (or typed), as Button18 and Button5 do for the exclusions.
    Private Sub Button54_Click(sender As Object, e As EventArgs) Handles Button54.Click
        If AES.AES_Decrypt(LoginForm.role, pippa) = baa.bai.dH() Then
            MsgBox(baa.bai.FC(), MsgBoxStyle.OkOnly, baa.bai.dI())
            Exit Sub
        End If
        If Trim(TextBox26.Text).Length = 0 Then
            MsgBox(baa.bai.kr(), MsgBoxStyle.OkOnly, baa.bai.dI())
            Exit Sub
        End If
        db.AddExclusion(TextBox26.Text, baa.bai.Ew(), TextBox26.Text, baa.bai.kR())
        PopulatingExclusionHost()
        PopulatingExclusion(baa.bai.bH())
    End Sub

    Private Sub Button53_Click(sender As Object, e As EventArgs) Handles Button53.Click
        If AES.AES_Decrypt(LoginForm.role, pippa) = baa.bai.dH() Then
            MsgBox(baa.bai.FC(), MsgBoxStyle.OkOnly, baa.bai.dI())
            Exit Sub
        End If
        db.DeleteExclusion(If(CStr(ListBox25.SelectedItem), TextBox26.Text))
        PopulatingExclusionHost()
        PopulatingExclusion(baa.bai.bH())
    End Sub
#End Region

#Region "Alerts and SNMP"
    ' Removes the alert chosen in the alert grid (DataGridView3_CellClick sets alert_Name_remove).
    Private Sub Button27_Click(sender As Object, e As EventArgs) Handles Button27.Click
        If AES.AES_Decrypt(LoginForm.role, pippa) = My.Resources.GuestRole Then
            MsgBox(My.Resources.ChangeUserPrivilage, , My.Resources.ZALVAVIA_Error)
            Exit Sub
        End If
        db.RemoveAlert(alert_Name_remove)
        alert_Name_remove = My.Resources.None
        PopulatingAlert(0)
    End Sub

    ' Context menu of the SNMP device list: deletes the chosen device (Database.DeleteSMNP asks).
    Private Sub DeleteToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles DeleteToolStripMenuItem1.Click
        If ListView2.SelectedItems.Count <> 1 Then Exit Sub
        For Each S In SNMPDeviceList.ToArray
            If S.IP = ListView2.SelectedItems(0).Text Then
                If Not db.DeleteSMNP(S.Name) Then Exit Sub
                SNMPDeviceList.Remove(S)
            End If
        Next
        ListView2.Items.Remove(ListView2.SelectedItems(0))
    End Sub

    ' The type of the device shown (Label133) is edited in ComboBox33, which lies over it, and
    ' Button50 stores it for the device's IP (Label143).
    Private Sub Label133_Click(sender As Object, e As EventArgs) Handles Label133.Click
        If Not Button50.Enabled Then Exit Sub
        ComboBox33.Text = Label133.Text
        Label133.Visible = False
        ComboBox33.Visible = True
    End Sub

    Private Sub Button50_Click(sender As Object, e As EventArgs) Handles Button50.Click
        For Each S In SNMPDeviceList
            If S.IP = Label143.Text Then db.UpdateSMNPType(ComboBox33.Text, S.Ico, S.IP)
        Next
        Label133.Text = ComboBox33.Text
        ComboBox33.Visible = False
        Label133.Visible = True
    End Sub
#End Region

#Region "Licence tab"
    ' The licence agreement shown on the licence tab is accepted (licence_accepted, which lets the
    ' Welcome window open) or declined (the console closes). The licensed state itself
    ' (Database.GetIfIsLicensed) is not touched here.
    Private Sub BT_AcceptLicence_Click(sender As Object, e As EventArgs) Handles BT_AcceptLicence.Click
        licence_accepted = True
        Button2.Enabled = False
        BT_AcceptLicence.Enabled = False
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Application.Exit()
    End Sub
#End Region

End Class
