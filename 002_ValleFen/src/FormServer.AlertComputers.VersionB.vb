Imports CommonLibrary.ITAssetTool.DataType

Partial Public Class FormServer
    Inherits System.Windows.Forms.Form

    Public DDate As String
    Public DManufacturer As String
    Public DModel As String
    Public DSystemType As String
    Public DPhisycalMemory As String
    Public DWinFirewall As String
    Public DAntivirus As String
    Public DOffice As String
    Public DResolution As String
    Public DMonitorSize As String
    Public DEnable As String
    Public DNotebook As String
    Public DWarranty As String
    Public DPurcaseDate As String
    Public DLastUser As String
    Public DDomain As String

    Private Sub Button41_Click(sender As Object, e As EventArgs) Handles Button41.Click
        If ListBox18.SelectedItem IsNot Nothing AndAlso ListBox18.SelectedItem.ToString.Length > 0 Then
            If MsgBox(RemoveGlobalVariables & ListBox18.SelectedItem & QMark, MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                db.RemoveTabVar(TTYPE_GLOBALS, TFIELD_MODULE, _
                        CStr(ListBox18.SelectedItem))
                Dim vars = db.GetTabVar(TTYPE_GLOBALS, TFIELD_MODULE,
                                Nothing, Nothing, ActionEmpty)

                ListBox18.Items.Clear()
                For Each var In vars
                    ListBox18.Items.Add(var.Value)
                Next
                TextBox22.Text = ""
                TextBox23.Text = ""
            End If
        End If
    End Sub

    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click
        PictureBox3.Visible = False
        Label123.Visible = False
        Panel2.Visible = False
    End Sub

    Private Sub LinkLabel4_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        System.Diagnostics.Process.Start(VersionUrl)
    End Sub

    Private Sub populate_computer_extra_Tick(sender As Object, e As EventArgs) Handles populate_computer_extra.Tick
        Dim computers As Computer()
        computers = db.GetComputer(ComputerWhereName & DComputerName & WhereString, False)

        If config.MSSqlIstance.ToString.Length > 0 And config.SQLUser.Length > 0 Then
            Instance.ComputerDataGrid2.PopulatingNetwork(SelNetworkID & computers(0).Id & NewString)
            Instance.ComputerDataGrid2.PopulatingDisk(SelNetworkID & computers(0).Id & NewString)
            Instance.ComputerDataGrid2.PopulatingPhysicalDisk(SelPhysicalDiskID & computers(0).Id & NewString)
            Instance.ComputerDataGrid2.PopulatingVideo(SelVideoID & computers(0).Id & NewString)
            Instance.ComputerDataGrid2.PopulatingProcessor(SelProcessorID & computers(0).Id & WhereString1)
            Instance.ComputerDataGrid2.PopulatingDisplay(SelDisplayID & computers(0).Id & WhereString1)
            Instance.ComputerDataGrid2.PopulatingBIOS(SelBIOSID & computers(0).Id & WhereString)
        Else
            Instance.ComputerDataGrid2.PopulatingNetwork(SelNetwork & computers(0).Id & WhereNetworkId & computers(0).Id & NewString)
            Instance.ComputerDataGrid2.PopulatingDisk(SelNetwork & computers(0).Id & WhereDiskId & computers(0).Id & NewString1)
            Instance.ComputerDataGrid2.PopulatingPhysicalDisk(SelNetwork & computers(0).Id & WherePhysicalDiskId & computers(0).Id & NewString1)
            Instance.ComputerDataGrid2.PopulatingVideo(SelNetwork & computers(0).Id & WhereVideoId & computers(0).Id & WhereString2)
            Instance.ComputerDataGrid2.PopulatingProcessor(SelNetwork & computers(0).Id & WhereProcessorId & computers(0).Id & NewString1)
            Instance.ComputerDataGrid2.PopulatingDisplay(SelNetwork & computers(0).Id & WhereDisplayId & computers(0).Id & NewString1)
            Instance.ComputerDataGrid2.PopulatingBIOS(SelBIOSID & computers(0).Id & WhereString)
        End If
        populate_computer_extra.Enabled = False
    End Sub

    Private Sub ListBox19_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox19.SelectedIndexChanged
        Label127.Visible = False
        Panel3.Visible = False

        If WhoChangeAlert = FormServerListBox19_SelectedIndexChanged Then
            Dim computers As Computer()
            computers = db.GetComputer(AlertComputerString & ListBox19.SelectedItem & WhereString, True)
            If computers.Length > 0 Then

                Dim alerts = db.GetTabVar(TTYPE_ALERTS, computers(0).Id, Nothing, Nothing, ActionEmpty)
                DataGridView3.ClearSelection()
                For Each alert1 In alerts
                    Dim Count As Integer = 0
                    For Each row In DataGridView3.Rows
                        If alert1.Value.Split("|")(0) = row.Cells(0).Value Then
                            DataGridView3.Rows(Count).Selected = True
                        End If
                        Count = Count + 1
                    Next
                Next
            End If

        End If
    End Sub

    Private Sub ListBox19_DoubleClick(sender As Object, e As EventArgs) Handles ListBox19.DoubleClick
        DComputerName = ActionEmpty
        DManufacturer = ActionEmpty
        DModel = ActionEmpty
        DSystemType = ActionEmpty
        DPhisycalMemory = ActionEmpty
        DDate = ActionEmpty
        DLastUser = ActionEmpty
        DDomain = ActionEmpty
        DOffice = ActionEmpty
        DAntivirus = ActionEmpty
        DWinFirewall = ActionEmpty
        DResolution = ActionEmpty
        DEnable = ActionEmpty

        For i As Integer = 0 To ListBox19.SelectedItems.Count - 1
            DComputerName = ListBox19.SelectedIndices(i).ToString
        Next
        If ListBox19.SelectedItems.Count = 0 Then Exit Sub
        DComputerName = ListBox19.SelectedItems(0).ToString
        If DComputerName.ToString.Length Then
            Dim temp = ListBox19.SelectedItems(0).ToString
            Dim computers = db.GetComputer(ComputerWhereNameFull & temp & WhereString, True)
            Dim lastuser = db.Get_Last_User_Used_a_Computer(db.Get_Last_Id_ComputerName(temp)).ToString
            Dim users = db.GetUser(UserWhereName & lastuser & WhereString, Nothing, Nothing, Nothing)

            DManufacturer = computers(0).Manufacturer
            DModel = computers(0).Model
            DSystemType = computers(0).SystemType
            DPhisycalMemory = computers(0).PhisycalMemory
            DDate = CommonLibrary.ManagementDate.EpochToDateTime(computers(0).PcDate).ToString
            DOffice = computers(0).Office
            DAntivirus = computers(0).Antivirus
            DWinFirewall = computers(0).WinFirewall
            DResolution = computers(0).Resolution
            DEnable = computers(0).Enable
            DNotebook = computers(0).Notebook
            DMonitorSize = computers(0).MonitorSize
            Dim days As Integer
            Dim vars = New List(Of TabVar)
            vars = db.GetTabVar(TTYPE_WARRANTY, computers(0).Id, Nothing, Nothing, ActionEmpty)
            If vars.Count = 0 Then
                days = 365
            Else
                days = vars(0).Value * 365
            End If

            Dim warranty = ComputerNoWarranty

            If computers(0).PurchaseDate <= 0 Then
                warranty = ComputerEmpty
            Else
                If DateDiff(DateInterval.Day, CommonLibrary.ManagementDate.EpochToDateTime(computers(0).PurchaseDate), Now) <= days Then
                    warranty = ComputerWarranty
                Else
                    warranty = ComputerNoWarranty
                End If
            End If
            DWarranty = warranty
            DPurcaseDate = computers(0).PurchaseDate

            If users.Length > 0 Then
                If Not users(0).Username = UsernameEmpty Then
                    DLastUser = users(0).Username
                End If
                If Not users(0).Domain = "" Then

                    DDomain = users(0).Domain
                End If
            Else
                DLastUser = Empty
                DDomain = Empty
            End If

            If Not ctrl Then
                Asset.Show()
                Asset.Focus()
            End If
        End If
    End Sub

    Private Sub ComboBox5_TextUpdate(sender As Object, e As EventArgs) Handles ComboBox5.TextUpdate
        If ComboBox5.Text.Length > 0 Then
            If Not IsNumeric(ComboBox5.Text) Then
                MsgBox(ValueOnlyNumber)
                ComboBox5.Text = 250
            End If
        End If
    End Sub

    Private Sub ComboBox9_TextUpdate(sender As Object, e As EventArgs) Handles ComboBox9.TextUpdate
        If ComboBox9.Text.Length > 0 Then
            If Not IsNumeric(ComboBox9.Text) Then
                MsgBox(ValueOnlyNumber)
                ComboBox9.Text = 250
            End If
        End If
    End Sub

    Private Sub ComboBox10_TextUpdate(sender As Object, e As EventArgs) Handles ComboBox10.TextUpdate
        If ComboBox10.Text.Length > 0 Then
            If Not IsNumeric(ComboBox10.Text) Then
                MsgBox(ValueOnlyNumber)
                ComboBox10.Text = 250
            End If
        End If
    End Sub

    Private Sub ComboBox23_TextUpdate(sender As Object, e As EventArgs) Handles ComboBox23.TextUpdate
        If ComboBox23.Text.Length > 0 Then
            If Not IsNumeric(ComboBox23.Text) Then
                MsgBox(ValueOnlyNumber)
                ComboBox23.Text = 250
            End If
        End If
    End Sub

    Private Sub ListBox19_KeyUp(sender As Object, e As KeyEventArgs) Handles ListBox19.KeyUp
        If e.KeyCode = Keys.Delete And ListBox19.Focused Then
            If Not ListBox19.SelectedItem Is Nothing Then
                If MsgBox(RemoveAlertsList & ListBox19.SelectedItem.ToString & QMark, MsgBoxStyle.YesNo, RemoveAlertsListText) = MsgBoxResult.Yes Then
                    Dim computers = db.GetComputer(AlertComputerString & ListBox19.SelectedItem.ToString & WhereString, True)

                    db.RemoveTabVar(TTYPE_ALERTS, computers(0).Id, ActionEmpty)
                    db.ClearTabVar(ComputerSpaceProfile & computers(0).ComputerName)
                    Dim vars = db.GetTabVar(TTYPE_ALERTS, Nothing, Nothing, Nothing, ActionEmpty)
                    Dim comp = db.GetComputer(Nothing, True)
                    ListBox19.Items.Clear()

                    For Each var In vars
                        For Each com In comp
                            If com.Id = var.Field Then
                                If Not ListBox19.Items.Contains(com.ComputerName) Then
                                    ListBox19.Items.Add(com.ComputerName)
                                End If
                            End If
                        Next
                    Next

                End If
            End If
        End If
    End Sub

    Private Sub Button42_Click(sender As Object, e As EventArgs) Handles Button42.Click
        If (AES.AES_Decrypt(LoginForm.role, pippa) = LocalStrings.ReadOperator) Then
            MsgBox(LocalStrings.ReadOperator_No_Write, MsgBoxStyle.OkOnly, ALertText)
            Exit Sub
        End If
        If (ListBox9.SelectedItem = NumericOperator1 Or ListBox9.SelectedItem = NumericOperator2 Or ListBox9.SelectedItem = NumericOperator3 Or ListBox9.SelectedItem = NumericOperator4) _
            AndAlso Not IsNumeric(TextBox7.Text) Then
            MsgBox(LocalStrings.Number_Date_Enable, MsgBoxStyle.OkOnly, ALertText)
            Exit Sub
        End If
        alert_Name_remove = ActionAlertT

        If TextBox7.Text.Contains(OwnerKeyChar) Or TextBox7.Text.Contains(MonitorKeyChar) Or TextBox7.Text.Contains(SpaceKeyChar) Or TextBox7.Text.Contains(CDriveKeyChar) Or TextBox7.Text.Contains(LicenseKeyChar) Or TextBox7.Text.Contains(VmKeyChar) Or TextBox7.Text.Contains(IpKeyChar) Or TextBox7.Text.Contains(MacKeyChar) Then
            MsgBox(LocalStrings.Alert_Variable_Value, MsgBoxStyle.OkOnly, ALertText)
            Exit Sub
        End If

        If AlertValue.ToString.Length = 0 Then
            MsgBox(LocalStrings.Enter_Value, MsgBoxStyle.OkOnly, ALertText)
            Exit Sub
        End If
        If DataGridView4.Rows.Count > 0 And ComboBox15.Text.Trim.Length = 0 Then
            Dim Flag = False
            For Each row In DataGridView4.Rows
                If row.Cells(0).Value = ActionEmpty Then
                    Flag = True
                End If
            Next
            If Flag Then
                If MsgBox(LocalStrings.Alert_Not_Saved, MsgBoxStyle.YesNo, ALertText) = MsgBoxResult.No Then
                    Exit Sub
                End If
            End If
        End If

        If DataGridView4.Rows.Count > 0 And ComboBox15.Text.Trim.Length = 0 Then
            Dim Flag = False
            For Each row In DataGridView4.Rows
                If row.Cells(0).Value = ActionEmpty Then
                    Flag = True
                End If
            Next
            Dim count = 0
            For Each row In DataGridView4.Rows
                If row.cells(0).Value = ActionEmpty Then
                    count = count + 1
                End If
            Next
            If Flag And count > 1 Then
                MsgBox(LocalStrings.Duplicate_Alert, MsgBoxStyle.OkOnly, ALertText)
                Exit Sub
            End If
        End If
        populate_alert_update = False
        AlertOperator = ListBox9.SelectedItem.ToString & WhereStringComia
        AlertValue = TextBox7.Text.ToString
        Dim AlertOld = AlertItem & AlertOperator & WhereString & AlertValue & WhereString

        Dim Action = ActionEmpty
        If DataGridView4.Rows.Count > 0 And DataGridView3.Rows.Count > 0 Then

            Dim precise_index
            Try
                precise_index = DataGridView3.CurrentRow.Index
            Catch ex As Exception

            End Try

            Try
                Action = DataGridView4.SelectedCells(2).Value
            Catch ex As Exception
                Action = 0
            End Try

        End If

        If DataGridView4.SelectedCells.Count < 3 Then Exit Sub
        Dim alert_value As String = DataGridView4.SelectedCells(2).Value.ToString.Split("'")(0) & WhereString & TextBox7.Text & WhereString
        DataGridView4.SelectedCells(2).Value = alert_value
        DataGridView4.SelectedCells(0).Value = ComboBox15.Text
        db.UpdateAlert(DataGridView4.SelectedCells(1).Value, TextBox8.Text, alert_value,
                               ComboBox15.Text, CheckBox13.Checked, ComboBox16.Text, ComboBox17.Text, CheckBox20.Checked, Action)

        Dim remember_current_row As Integer = 0
        Button22.Enabled = True
        Button42.Enabled = True
        Try
            remember_current_row = DataGridView3.CurrentCell.RowIndex
        Catch ex As Exception
            remember_current_row = DataGridView3.Rows.Count
        End Try

        PopulatingAlert(remember_current_row)

        If DataGridView3.Rows.Count > 0 Then
            Try
                DataGridView3.Rows(remember_current_row).Cells(0).Selected = True
                If remember_current_row <> 0 Then DataGridView3.Rows(0).Cells(0).Selected = False
            Catch ex As Exception
                DataGridView3.Rows(0).Cells(0).Selected = True
                DataGridView3_CellClick(Nothing, New DataGridViewCellEventArgs(0, 0))
            End Try
        End If

        alert_update = False
    End Sub

    Private Sub ListBox19_Click(sender As Object, e As EventArgs) Handles ListBox19.Click
        WhoChangeAlert = FormServerListBox19_SelectedIndexChanged
        ListBox19.SelectionMode = SelectionMode.One
    End Sub
End Class
