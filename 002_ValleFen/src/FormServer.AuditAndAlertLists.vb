Imports System.ComponentModel
Imports System.DirectoryServices
Imports CommonLibrary
Imports SnmpSharpNet
Imports System.Drawing.Printing
Imports ValleFen.FormServer.XlsxReport
Imports System.Runtime.Versioning

Partial Public Class FormServer
    Inherits System.Windows.Forms.Form

    Public AlertObject As String
    Public AlertItem As String
    Public AlertOperator As String
    Public AlertValue As String
    Private alert_update, populate_alert_update As Object

    Private Sub CheckBox11_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox11.CheckedChanged
        If DataGridView2.CurrentRow Is Nothing OrElse DataGridView2.CurrentCell Is Nothing Then Exit Sub
        If CheckBox11.Checked = True Then
            DatagridViewUserReportSam.Rows.Clear()
            Dim y = DataGridView2.CurrentRow.Index
            Dim row = db.GetSAM(XlsxReportConfig.SoftwareParentCategoryFilter & DataGridView2.Rows(DataGridView2.CurrentCell.RowIndex).Cells(0).Value.ToString & XlsxReportConfig.SoftwareParentCategoryFilter_close, Localization.TextMissing)
            For Each samEntry As ITAssetTool.DataType.SAM In row
                Dim software() As ITAssetTool.DataType.Software = db.GetSoftware(samEntry.Filter, Nothing, Nothing, False)
                Dim comp() As ITAssetTool.DataType.Computer = db.GetComputer(Nothing, True)
                Dim ComputerWithApps As New List(Of ITAssetTool.DataType.Computer)
                For Each soft In software
                    Dim ComputerWithOneApp As List(Of ITAssetTool.DataType.Computer) = db.GetResulSAM(XlsxReportConfig.SoftwareIdFilter & soft.Id_Software & XlsxReportConfig.SoftwareIdFilter_close)
                    For Each s In ComputerWithOneApp
                        ComputerWithApps.Add(s)
                    Next
                Next
                For Each ct In comp
                    Dim find As Boolean = False
                    For Each ctwa In ComputerWithApps
                        If ct.ComputerName = ctwa.ComputerName Then
                            find = True
                            Exit For
                        End If
                    Next
                    If find = False Then
                        Dim LastUser As String = db.Get_Last_User_Used_a_Computer(ct.Id)
                        If LastUser = ITAssetTool.CL.ComputerUnlockSession Then
                            LastUser = ITAssetTool.CL.ComputerUnlockSessionT8
                        End If

                        DatagridViewUserReportSam.Rows.Add(ct.ComputerName, LastUser, ITAssetTool.CL.Norecord, ITAssetTool.CL.Norecord, ManagementDate.EpochToDateTime(ct.PcDate))
                    End If

                Next
            Next

        Else

            DatagridViewUserReportSam.Rows.Clear()
            Dim y = DataGridView2.CurrentRow.Index
            Dim row = db.GetSAM(XlsxReportConfig.SoftwareParentCategoryFilter & DataGridView2.Rows(DataGridView2.CurrentCell.RowIndex).Cells(0).Value.ToString & XlsxReportConfig.SoftwareParentCategoryFilter_close, Localization.TextMissing)
            For Each samEntry As ITAssetTool.DataType.SAM In row
                Dim software() As ITAssetTool.DataType.Software = db.GetSoftware(samEntry.Filter, Nothing, Nothing, False)
                Dim comp() As ITAssetTool.DataType.Computer = db.GetComputer(Nothing, True)
                Dim ComputerWithApps As New List(Of ITAssetTool.DataType.Computer)
                For Each soft In software
                    Dim ComputerWithOneApp As List(Of ITAssetTool.DataType.Computer) = db.GetResulSAM(XlsxReportConfig.SoftwareIdFilter & soft.Id_Software & XlsxReportConfig.SoftwareIdFilter_close)
                    For Each s In ComputerWithOneApp
                        ComputerWithApps.Add(s)
                    Next
                Next
                For Each ct In comp
                    Dim find As Boolean = False
                    For Each ctwa In ComputerWithApps
                        If ct.ComputerName = ctwa.ComputerName Then
                            find = True
                            Exit For
                        End If
                    Next
                    If find = True Then
                        Dim LastUser As String = db.Get_Last_User_Used_a_Computer(ct.Id)
                        If LastUser = ITAssetTool.CL.ComputerUnlockSession Then
                            LastUser = ITAssetTool.CL.ComputerUnlockSessionT8
                        End If
                        DatagridViewUserReportSam.Rows.Add(ct.ComputerName, LastUser, ITAssetTool.CL.Norecord, ITAssetTool.CL.Norecord, ManagementDate.EpochToDateTime(ct.PcDate))
                    End If
                Next
            Next
        End If
    End Sub

    Private Sub ComboBox12_DropDown(sender As Object, e As EventArgs) Handles ComboBox12.DropDown
        If ComboBox12.Items.Count <= 1 Then
            Dialog2.Show()
            System.Windows.Forms.Application.DoEvents()
            config = dbpw.GetConfig

            If config.MSSqlIstance.ToString().Length > 0 And config.SQLUser.Length > 0 Then
                db = Database.GetInstance(True, config)
            Else
                db = Database.GetInstance(False, config)
            End If
            config = db.GetConfig(False)
            ComboBox12.Items.Clear()
            For Each Item As String In db.GetSoftwareDetection(Nothing, 99999)
                ComboBox12.Items.Add(Item)
            Next
            Dialog2.Close()
        End If
    End Sub

    Private Sub ComboBox13_DropDown(sender As Object, e As EventArgs) Handles ComboBox13.DropDown
        If ComboBox13.Items.Count <= 1 Then
            config = dbpw.GetConfig
            If config.MSSqlIstance.ToString().Length > 0 And config.SQLUser.Length > 0 Then
                db = Database.GetInstance(True, config)
            Else
                db = Database.GetInstance(False, config)
            End If
            config = db.GetConfig(False)
            Dim item1 As New List(Of ITAssetTool.DataType.TabVar)

            item1 = db.GetTabVar(XlsxReportConfig.SoftwareParentCategory, XlsxReportConfig.SoftwareParentCategoryType, Nothing, Nothing, Localization.TextMissing)

            ComboBox13.Items.Clear()

            For Each item In item1
                ComboBox13.Items.Add(item.Value)
            Next

        End If
    End Sub

    Private Function ValidateActiveDirectoryLogin(ByVal Domain As String, ByVal Username As String, ByVal Password As String) As Boolean
        Dim success As Boolean = False
        Dim entry As New DirectoryEntry(DBA_Stuff.BackendDefinitions.LDAP_string & Domain, Username, Password)
        Dim Searcher As New DirectorySearcher(entry)
        Searcher.SearchScope = SearchScope.OneLevel
        Try
            Dim Results As SearchResult = Searcher.FindOne
            success = Not (Results Is Nothing)
        Catch ex As Exception
            success = False
        Finally
            Searcher.Dispose()
            entry.Dispose()
        End Try
        Return success
    End Function

    Private Sub TB_Domain_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_Domain.TextChanged
        Button20.Enabled = True
    End Sub
    Private Sub TB_Admin_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_Admin.TextChanged
        Button20.Enabled = True
    End Sub
    Private Sub TB_Password_AD_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_Password_AD.TextChanged
        Button20.Enabled = True
    End Sub

    Private Sub ComboBox14_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox14.SelectedIndexChanged
    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        Audit = EasyQuery.AddWhere(sender, Audit, ctrl).ToString
        TextBox1.Text = Audit
        If TextBox1.Text = Localization.SearchQuery Then
        Else
            TextBox1.ForeColor = Color.Black
        End If
        If DataGridView1.Rows.Count = 1 Then
            DataGridView1_SelectionChanged(sender, e)
        End If
    End Sub

    Private Sub DataGridView1_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown
        If e.KeyValue = Keys.ControlKey Then ctrl = True
    End Sub
    Private Sub DataGridView1_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyUp
        If e.KeyValue = Keys.ControlKey Then ctrl = False
    End Sub

    Private Sub CheckBox12_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox12.CheckedChanged
        Dim dbCredential As String = Localization.TextMissing
        If CheckBox12.Checked = True Then
            If config.MSSqlIstance.Length < 3 Then
                MsgBox(Localization.MS_SQL_No_CredentialToAudit, MsgBoxStyle.OkOnly, Localization.attention)
                CheckBox12.Checked = False
                Exit Sub
            End If
            Dim CredentialToAudit = db.GetCredentialToAudit
            Dim sep As String = Localization.TextMissing
            For Each Cred In CredentialToAudit
                If dbCredential.Length > 0 Then
                    sep = ","
                End If
                dbCredential = dbCredential & sep & "'" & Strings.Replace(Cred.Full_Computer_Name, "'", "''") & "'"
            Next
        End If
        DataGridView1.Rows.Clear()
        Update_Audit = True
        AuditUndecrypted = db.GetTabVar(XlsxReportConfig.SametabVarUsedToDecryptSam, Nothing, Nothing, Nothing, Localization.TextMissing)
        Dim decrypted As Boolean = False
        If AuditUndecrypted.Count > 0 Then
            decrypted = AuditUndecrypted.Item(0).Value
        End If

        Dim FilterComputerOrDomain As String = Localization.TextMissing
        Dim UserConn As String = Localization.TextMissing
        If CheckBox21.Checked = True Then
            FilterComputerOrDomain = XlsxReportConfig.FilterComputerOrDomain
        End If
        If Audit.Length > 0 Then
            If decrypted = True Then
                If dbCredential.Length = 0 Then
                    If Trim(Audit.Length) > 0 And FilterComputerOrDomain.Length > 0 Then
                        UserConn = Localization.and_operatore
                    End If
                    popola_AuditDatagrid_Unencrypted(XlsxReportConfig.SoftwareTypeFilter & Audit & XlsxReportConfig.SoftwareTypeFilter_close & UserConn & FilterComputerOrDomain)
                Else
                    If Trim(Audit.Length + dbCredential.Length) > 0 And FilterComputerOrDomain.Length > 0 Then
                        UserConn = Localization.and_operatore
                    End If
                    popola_AuditDatagrid_Unencrypted(XlsxReportConfig.SoftwareTypeFilter & Audit & XlsxReportConfig.SoftwareTypeFiltermedium & dbCredential & XlsxReportConfig.SoftwareTypeFilter_close & UserConn & FilterComputerOrDomain)
                End If
            Else
                If dbCredential.Length = 0 Then
                    If Trim(Audit.Length) > 0 And FilterComputerOrDomain.Length > 0 Then
                        UserConn = Localization.and_operatore
                    End If
                    popola_AuditDatagrid(XlsxReportConfig.SoftwareTypeFilter & Audit & XlsxReportConfig.SoftwareTypeFilter_close & UserConn & FilterComputerOrDomain)
                Else
                    If Trim(Audit.Length + dbCredential.Length) > 0 And FilterComputerOrDomain.Length > 0 Then
                        UserConn = Localization.and_operatore
                    End If
                    popola_AuditDatagrid(XlsxReportConfig.SoftwareTypeFilter & Audit & XlsxReportConfig.SoftwareTypeFiltermedium & dbCredential & XlsxReportConfig.SoftwareTypeFilter_close & UserConn & FilterComputerOrDomain)
                End If
            End If
        Else
            If Trim(dbCredential.Length) > 0 And FilterComputerOrDomain.Length > 0 Then
                UserConn = Localization.and_operatore
            End If
            If decrypted = True Then
                popola_AuditDatagrid_Unencrypted(dbCredential & UserConn & FilterComputerOrDomain)
            Else
                popola_AuditDatagrid(dbCredential & UserConn & FilterComputerOrDomain)
            End If
        End If
        Update_Audit = False
        DataGridView1.Sort(DataGridView1.Columns(9), System.ComponentModel.ListSortDirection.Descending)

    End Sub

    Private Sub ListBox7_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox7.SelectedIndexChanged
        ListBox8.Items.Clear()
        AlertObject = ListBox7.SelectedItem.ToString & Localization.nulla

        If ListBox7.SelectedItem.ToString = Localization.Asset_Computer Then
            ListBox8.Items.Add(ITAssetTool.CL.Asset_Comp_Last_Date_scan)
            ListBox8.Items.Add(ITAssetTool.CL.Asset_Comp_Last_Ip_Class_C_Address)
            ListBox8.Items.Add(ITAssetTool.CL.Asset_Comp_cputhread)
            ListBox8.Items.Add(ITAssetTool.CL.Asset_Comp_DiskSpaceLeft)
            ListBox8.Items.Add(ITAssetTool.CL.Asset_Comp_DiskSpaceLeftPercent)
            ListBox8.Items.Add(ITAssetTool.CL.Asset_Comp_InstallDate)
            ListBox8.Items.Add(ITAssetTool.CL.Asset_Comp_Pc_Date)
            ListBox8.Items.Add(ITAssetTool.CL.TotalRam)
        End If

        If ListBox7.SelectedItem.ToString = Localization.Mobile_phone Then
            ListBox8.Items.Add(ITAssetTool.CL.Asset_Mobile_Brand)
            ListBox8.Items.Add(ITAssetTool.CL.Asset_Mobile_IMEI)
            ListBox8.Items.Add(ITAssetTool.CL.Asset_Mobile_IMSI)
            ListBox8.Items.Add(ITAssetTool.CL.Asset_Mobile_OS)
        End If

        If ListBox7.SelectedItem.ToString = Localization.Asset_Domain Then
            ListBox8.Items.Add(ITAssetTool.CL.Asset_Domain_Level)
            ListBox8.Items.Add(ITAssetTool.CL.Asset_Domain_State)
        End If


        If ListBox7.SelectedItem.ToString = Localization.Asset_router Then
            ListBox8.Items.Add(ITAssetTool.CL.Asset_Router_SoftwareVersion)
            ListBox8.Items.Add(ITAssetTool.CL.Asset_Router_SystemUpTime)
            ListBox8.Items.Add(ITAssetTool.CL.Asset_Net_IndexRouting)
            ListBox8.Items.Add(ITAssetTool.CL.Asset_Router_Model)
        End If

        If ListBox7.SelectedItem.ToString = Localization.Asset_Detect_network_device Then
            ListBox8.Items.Add(ITAssetTool.CL.Asset_Net_IndexPortOnSwith)
            ListBox8.Items.Add(ITAssetTool.CL.Asset_Net_PortStatus)
            ListBox8.Items.Add(ITAssetTool.CL.Asset_Net_idvlan)
        End If

        If ListBox7.SelectedItem.ToString = Localization.Print Then
            ListBox8.Items.Add(ITAssetTool.CL.Asset_Domain_Level)
            ListBox8.Items.Add(ITAssetTool.CL.Asset_Printer_Capacity)
            ListBox8.Items.Add(ITAssetTool.CL.Asset_Printer_DeviceType)
            ListBox8.Items.Add(ITAssetTool.CL.Asset_Printer_Status)
        End If

        If ListBox7.SelectedItem.ToString = Localization.Asset_Detect_person Then
            ListBox8.Items.Add(ITAssetTool.CL.Asset_Pers_Name)
            ListBox8.Items.Add(ITAssetTool.CL.Asset_Pers_Role)
            ListBox8.Items.Add(ITAssetTool.CL.Asset_Pers_User)
            ListBox8.Items.Add(ITAssetTool.CL.Asset_Net_IndexPortOnSwith)
            ListBox8.Items.Add(ITAssetTool.CL.Asset_Net_PortStatus)
            ListBox8.Items.Add(ITAssetTool.CL.Asset_Pers_LoginDomain)
            ListBox8.Items.Add(ITAssetTool.CL.Asset_Pers_WorkerID)
            CheckBox20.Checked = False
            CheckBox20.Enabled = False
        End If
        If ListBox7.SelectedItem.ToString = Localization.Asset_virtual_Machine Then
            ListBox8.Items.Add(ITAssetTool.CL.Asset_VM_CPU_CORE)
            ListBox8.Items.Add(ITAssetTool.CL.Asset_VM_SHARED_PATH)
            ListBox8.Items.Add(ITAssetTool.CL.Asset_VM_SNAPSHOT)
            ListBox8.Items.Add(ITAssetTool.CL.Asset_VM_DYNAMIC_MEMORY)
        End If

        Dim i As Integer = 0
        For Each Item As Object In ListBox8.Items
            If Item = Trim(AlertItem) Then
                ListBox8.SelectedIndex = i
                Exit For
            End If
            i = i + 1
        Next


        ListBox9.ClearSelected()
    End Sub
    Private Sub ListBox8_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox8.SelectedIndexChanged
        If ListBox8.SelectedItem Is Nothing Then Exit Sub
        AlertItem = ListBox8.SelectedItem.ToString & Localization.backslash_n

        If ListBox8.SelectedItem.ToString = ITAssetTool.CL.Asset_Comp_DiskSpaceLeftPercent Or ListBox8.SelectedItem.ToString = ITAssetTool.CL.TotalRam Or ListBox8.SelectedItem.ToString = ITAssetTool.CL.Asset_Mobile_IMEI Or ListBox8.SelectedItem.ToString = ITAssetTool.CL.Asset_Mobile_IMSI Or ListBox8.SelectedItem.ToString = ITAssetTool.CL.Asset_Mobile_OS Or ListBox8.SelectedItem.ToString = ITAssetTool.CL.Asset_Domain_State Or ListBox8.SelectedItem.ToString = ITAssetTool.CL.Asset_Pers_Name Or ListBox8.SelectedItem.ToString = ITAssetTool.CL.Asset_Pers_Role Or ListBox8.SelectedItem.ToString = ITAssetTool.CL.Asset_Pers_WorkerID Then
            ListBox9.Items.Clear()
            ListBox9.Items.Add(ITAssetTool.CL.more_than)
            ListBox9.Items.Add(ITAssetTool.CL.less_equal_than)
            ListBox9.Items.Add(ITAssetTool.CL.Asset_Comp_expire_in_days_equal_less_than)
            ListBox9.Items.Add(ITAssetTool.CL.going_to_reach_the_last_Value_within_the_next_days)
            ListBox9.Items.Add(ITAssetTool.CL.Asset_Comp_elapsed_more_than_days)
            ListBox9.Items.Add(ITAssetTool.CL.going_to_reach_the_last_Value_before_the_next_days)
            ListBox9.Items.Add(ITAssetTool.CL.contains_list)
            ListBox9.Items.Add(ITAssetTool.CL.not_contains_list)

        Else
            ListBox9.Items.Clear()
            ListBox9.Items.Add(ITAssetTool.CL.more_than)
            ListBox9.Items.Add(ITAssetTool.CL.less_equal_than)
            ListBox9.Items.Add(ITAssetTool.CL.contains_list)
            ListBox9.Items.Add(ITAssetTool.CL.not_contains_list)

        End If

        Dim i As Integer = 0

        For Each Item As Object In ListBox9.Items
            If Item = Trim(AlertOperator) Then
                ListBox9.SelectedIndex = i
                Exit For
            End If
            i = i + 1
        Next
    End Sub

    Private Sub ListBox9_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox9.SelectedIndexChanged
        Try
            AlertOperator = ListBox9.SelectedItem.ToString & Localization.backslash_n
        Catch ex As Exception

        End Try

    End Sub

    Private Sub TextBox7_TextChanged(sender As Object, e As EventArgs) Handles TextBox7.TextChanged
        AlertValue = TextBox7.Text

        If populate_alert_update = False Then
            alert_update = True
        End If
        Button26.Enabled = True
    End Sub

End Class
