' Event handlers of the server form for three areas: a SAM report that lists computers with or
' without the software a SAM filter matches, a check that turns on Active Directory management,
' and the audit and alert editors. The form-level fields db and config are shared by all handlers,
' and the two combo box drop-downs rebuild db from dbpw's configuration before loading their
' lists. The audit grid is reloaded from the Audit filter text, which clicks on DataGridView1
' extend through EasyQuery.AddWhere while the ctrl flag follows the Control key. The alert editor
' is a chain: choosing an object in ListBox7 fills ListBox8, choosing an item there fills
' ListBox9, and AlertObject, AlertItem, AlertOperator and AlertValue collect the choices.
Imports System.DirectoryServices
Imports System.Text.RegularExpressions
Imports System.Security.Cryptography
Imports System.Net.Mail
Imports Microsoft.VisualBasic.CallType
Imports CommonLibrary
Imports CommonLibrary.ITAssetTool
Imports CommonLibrary.ITAssetTool.DataType


Partial Public Class FormServer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills DatagridViewUserReportSam for the SAM named in column 0 of DataGridView2's current
    ''' row. When checked it lists the computers on which none of the SAM's software was found; when
    ''' unchecked it lists those on which it was found. Both branches run the same lookup and differ
    ''' only in the test before a row is added.
    ''' </summary>
    Private Sub CheckBox11_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox11.CheckedChanged
        ' Nothing is selected in DataGridView2, so there is no SAM name to look up and the grid is
        ' left as it is.
        If DataGridView2.CurrentRow Is Nothing OrElse DataGridView2.CurrentCell Is Nothing Then Exit Sub
        If CheckBox11.Checked Then
            DatagridViewUserReportSam.Rows.Clear()
            Dim SelectedRow As Integer
            SelectedRow = DataGridView2.CurrentRow.Index
            Dim CurrentSAM As List(Of SAM)
            ' Single quotes in the SAM name are doubled so it fits inside the quoted literal.
            CurrentSAM = db.GetSAM("Where SAM = '" & Replace(DataGridView2.Rows(DataGridView2.CurrentCell.RowIndex).Cells(0).Value.ToString, "'", "''") & strings.FieldEqualsClose, "")
            ' Several SAM records can share a name, and each one is handled on its own, so a
            ' computer can appear once for each matching record.
            For Each entry In CurrentSAM
                Dim CurrentSoftware() As Software = db.GetSoftware(entry.Filter)
                ' The full computer list is fetched again for each SAM record and compared by
                ' ComputerName against the computers that have any software matched by the
                ' record's Filter.
                Dim PcAllCollection() As Computer = db.GetComputer(Nothing, True)
                Dim PcOnlySoftware As New List(Of Computer)
                For Each SingleSoftware In CurrentSoftware
                    ' A computer with several matching software entries is added several times
                    ' here, but the membership test below only asks whether the name occurs, so
                    ' the duplicates do not add extra grid rows.
                    Dim FromResultList As List(Of Computer) = (db.GetResulSAM("Where id_software=" & SingleSoftware.Id_Software & strings.FieldEqualsClose))
                    For Each ResultComputer In FromResultList
                        PcOnlySoftware.Add(ResultComputer)
                    Next
                Next
                ' Now you have two list PcAll and PcOnlySoftware
                For Each AllPc In PcAllCollection
                    ' Despite its name, Nosoftwareon becomes True when the computer is found among
                    ' the computers that have the software.
                    Dim Nosoftwareon As Boolean = False
                    For Each PcSoftware In PcOnlySoftware
                        If AllPc.ComputerName = PcSoftware.ComputerName Then
                            Nosoftwareon = True
                            Exit For
                        End If
                    Next
                    ' Checked mode keeps only computers that were not matched. For example, with
                    ' 50 computers of which 12 have the software, 38 rows are added.
                    If Nosoftwareon = False Then
                        Dim UserNameApproved = db.Get_Last_User_Used_a_Computer(AllPc.Id)
                        ' An empty last-user result is shown as strings.NotEvaluable so the user
                        ' column is never blank.
                        If UserNameApproved = "" Then UserNameApproved = strings.NotEvaluable
                        ' Populate the grid with not used Computers from the SAM
                        DatagridViewUserReportSam.Rows.Add(AllPc.ComputerName, UserNameApproved, strings.Empty, strings.Empty, ManagementDate.EpochToDateTime(AllPc.PcDate))
                    End If
                Next
            Next
        Else
            ' Unchecked mode repeats the same lookup as above and keeps the opposite set of
            ' computers.
            DatagridViewUserReportSam.Rows.Clear()
            Dim SelectedRow As Integer
            SelectedRow = DataGridView2.CurrentRow.Index
            Dim CurrentSAM As List(Of SAM)
            CurrentSAM = db.GetSAM("Where SAM = '" & Replace(DataGridView2.Rows(DataGridView2.CurrentCell.RowIndex).Cells(0).Value.ToString, "'", "''") & strings.FieldEqualsClose, "")
            For Each entry In CurrentSAM
                Dim CurrentSoftware() As Software = db.GetSoftware(entry.Filter)
                Dim PcAllCollection() As Computer = db.GetComputer(Nothing, True)
                Dim PcOnlySoftware As New List(Of Computer)
                For Each SingleSoftware In CurrentSoftware
                    Dim FromResultList As List(Of Computer) = (db.GetResulSAM("Where id_software=" & SingleSoftware.Id_Software & strings.FieldEqualsClose))
                    For Each ResultComputer In FromResultList
                        PcOnlySoftware.Add(ResultComputer)
                    Next
                Next
                ' Now you have two list PcAll and PcOnlySoftware
                For Each AllPc In PcAllCollection
                    Dim Nosoftwareon As Boolean = False
                    For Each PcSoftware In PcOnlySoftware
                        If AllPc.ComputerName = PcSoftware.ComputerName Then
                            Nosoftwareon = True
                            Exit For
                        End If
                    Next
                    ' Only computers that have at least one of the SAM's software entries are
                    ' listed here.
                    If Nosoftwareon Then
                        Dim UserNameApproved = db.Get_Last_User_Used_a_Computer(AllPc.Id)
                        If UserNameApproved = "" Then UserNameApproved = strings.NotEvaluable
                        DatagridViewUserReportSam.Rows.Add(AllPc.ComputerName, UserNameApproved, strings.Empty, strings.Empty, ManagementDate.EpochToDateTime(AllPc.PcDate))
                    End If
                Next
            Next
        End If
    End Sub

    ''' <summary>
    ''' Loads the software detection list only while the combo holds at most one item, so the
    ''' database is queried on the first drop-down and not again once the list is filled.
    ''' </summary>
    Private Sub ComboBox12_DropDown(sender As Object, e As EventArgs) Handles ComboBox12.DropDown
        If ComboBox12.Items.Count <= 1 Then
            Dialog2.Show()
            ' Lets Dialog2 paint before the database work blocks the UI thread.
            Application.DoEvents()
            config = dbpw.GetConfig()
            ' db is opened with the explicit SQL Server option only when both the instance name
            ' and the SQL user are set; otherwise the default GetInstance overload is used with
            ' the same config.
            If config.MSSqlIstance.ToString.Length > 0 And config.SQLUser.Length > 0 Then
                db = Database.GetInstance(True, config)
            Else
                db = Database.GetInstance(, config)
            End If
            ' config is replaced with the copy held by the new database instance, so later
            ' handlers read the settings the connection was opened with.
            config = db.GetConfig
            ComboBox12.Items.Clear()
            For Each line In db.GetSoftwareDetection
                ComboBox12.Items.Add(line)
            Next
            Dialog2.Close()
        End If
    End Sub

    ''' <summary>
    ''' Same lazy load as ComboBox12, without the wait dialog, filling the list with the stored
    ''' operating system values from the TabVar table.
    ''' </summary>
    Private Sub ComboBox13_DropDown(sender As Object, e As EventArgs) Handles ComboBox13.DropDown
        If ComboBox13.Items.Count <= 1 Then
            config = dbpw.GetConfig()
            If config.MSSqlIstance.ToString.Length > 0 And config.SQLUser.Length > 0 Then
                db = Database.GetInstance(True, config)
            Else
                db = Database.GetInstance(, config)
            End If
            config = db.GetConfig
            Dim PCnames As New List(Of TabVar)
            PCnames = db.GetTabVar(strings.OperatingSystem, strings.Value, Nothing, Nothing, strings.Empty)
            ComboBox13.Items.Clear()
            For Each line In PCnames
                ComboBox13.Items.Add(line.Value)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Returns True only when binding with the given credentials succeeds and a one-level search
    ''' under the domain root returns at least one entry.
    ''' </summary>
    Private Function ValidateActiveDirectoryLogin(Domain As String, Username As String, Password As String) As Boolean
        Dim Success As Boolean = False
        Using Entry As New System.DirectoryServices.DirectoryEntry(strings.ldap + Domain, Username, Password)
        Using Searcher As New System.DirectoryServices.DirectorySearcher(Entry)
        ' OneLevel limits the search to the direct children of the root, which is enough to show
        ' the bind worked without walking the whole directory.
        Searcher.SearchScope = DirectoryServices.SearchScope.OneLevel
        Try
            Dim Results As System.DirectoryServices.SearchResult = Searcher.FindOne
            Success = Not (Results Is Nothing)
        Catch ex As Exception
            Success = False
        End Try
        End Using
        End Using
        Return Success
    End Function

    ''' <summary>
    ''' Checks the administrator credentials entered for Active Directory management. When all three
    ''' fields are empty the button is disabled until one of the TextChanged handlers below enables
    ''' it again; a single missing field only shows a message.
    ''' </summary>
    Private Sub Button20_Click_1(sender As Object, e As EventArgs)
        If TB_Domain.TextLength = 0 And TB_Admin.TextLength = 0 And TB_Password_AD.TextLength = 0 Then
            MsgBox(strings.TryingAddNoCredential, , strings.NotAdded)
            Button20.Enabled = False
            Exit Sub
        ElseIf TB_Domain.TextLength = 0 Then
            MsgBox(strings.NoDomainCredential, , strings.NotAdded)
            Exit Sub
        ElseIf TB_Admin.TextLength = 0 Then
            MsgBox(strings.NoAdministratorEntered, , strings.NotAdded)
            Exit Sub
        ElseIf TB_Password_AD.TextLength = 0 Then
            MsgBox(strings.ValidAdPassword, , strings.NotAdded)
            Exit Sub
        End If

        ' Proceed with using Active Directory because credentials were supplied
        Dim Domain_Switched As String() = TB_Domain.Text.Split(".")
        ' Turns a dotted domain into a distinguished-name path. For example, "corp.local" becomes
        ' strings.DcDc & "corp" & strings.Dc & "local"; the separator is added after every part
        ' except the last.
        Dim Domain_structure As String = strings.DcDc
        Dim countt As Integer = 0
        For Each Domain_ring In Domain_Switched
            countt = countt + 1
            Domain_structure = Domain_structure & Domain_ring
            If countt < Domain_Switched.Length Then Domain_structure = Domain_structure & strings.Dc
        Next
        Dim pc_count As Integer = 0

        Try
            Using entry As System.DirectoryServices.DirectoryEntry =
                New System.DirectoryServices.DirectoryEntry(strings.ldap + Domain_structure)
                Using mySearcher As System.DirectoryServices.DirectorySearcher =
                New System.DirectoryServices.DirectorySearcher(entry)
                ' strings.ObjectLdap is the search filter used to list the domain's computer
                ' objects.
                mySearcher.Filter = strings.ObjectLdap
                Dim pc As System.DirectoryServices.SearchResult
                Using pcResults As System.DirectoryServices.SearchResultCollection = mySearcher.FindAll
                For Each pc In pcResults
                    ' Count the Pc in domain to  use in the error message if not added
                    pc_count = pc_count + 1
                    ' Drops the first three characters of the directory entry name, such as an
                    ' "CN=" prefix, so the rest can be compared with a host name.
                    Dim PcCompleteName As String = (Mid(pc.GetDirectoryEntry.Name.ToString, 4))
                    Dim ADMIN As String = TB_Admin.Text
                    Dim ADMIN_PASSWORD As String = TB_Password_AD.Text
                    Dim Success As Boolean = False
                    Dim obj As Object = CreateObject(strings.AssetToolEngine)
                    ' A remote computer is tested with a WMI query through the AssetToolEngine COM
                    ' object. The machine running this form is tested with a direct directory bind
                    ' through ValidateActiveDirectoryLogin.
                    If System.Net.Dns.GetHostName.ToString.ToUpper <> PcCompleteName.ToString.ToUpper Then
                        Try
                            ' Success depends only on this call returning without an exception;
                            ' its return value is not read.
                            OBJ.AssetToolEngine(PcCompleteName,
                                                strings.QueryWMI,
                                                 ADMIN,
                                            ADMIN_PASSWORD,
                                                strings.CIMV2,
                                                strings.LDAPADD + TB_Domain.Text)
                            Success = True
                        Catch ex As Exception
                            MsgBox(strings.errorWMI + ex.Message, , strings.NotAdded)
                            Exit Sub
                        End Try
                    Else
                        Success = ValidateActiveDirectoryLogin(TB_Domain.Text, ADMIN, ADMIN_PASSWORD)
                        If Success = False Then
                            MsgBox(strings.ValidAdd, , strings.NotAdded)
                            Exit Sub
                        End If
                    End If
                    ' Each branch above either exits on failure or reaches this exit on success,
                    ' so only the first computer returned by the search is ever tested.
                    If Success Then
                        MsgBox(strings.AdMngActivated, , strings.SuccessNotice)
                        Button20.Enabled = False
                        Exit Sub
                    End If
                Next
                End Using
                End Using
            End Using
            ' No computer objects were found under the domain path, so strings.TheDomain is shown
            ' together with the domain name.
            If pc_count = 0 Then
                MsgBox(strings.TheDomain + TB_Domain.Text, , strings.SuccessNotice)
                Exit Sub
            End If
        Catch ex As Exception
            ' The domain message is shown when the failure came before any computer was counted;
            ' otherwise the error itself is reported.
            If pc_count = 0 Then
                MsgBox(strings.TheDomain + TB_Domain.Text, , strings.SuccessNotice)
                Exit Sub
            End If
            ' Reached only when at least one computer was counted before the error, so the
            ' underlying message is shown instead of the domain notice.
            MsgBox(ex.Message, , strings.NotAdded)
        End Try
    End Sub

    ''' <summary>
    ''' Any edit to the domain, administrator or password box enables Button20 again after it was
    ''' disabled by a success or by empty input.
    ''' </summary>
    Private Sub TB_Domain_TextChanged(sender As Object, e As EventArgs) Handles TB_Domain.TextChanged
        Button20.Enabled = True
    End Sub

    Private Sub TB_Admin_TextChanged(sender As Object, e As EventArgs) Handles TB_Admin.TextChanged
        Button20.Enabled = True
    End Sub

    Private Sub TB_Password_AD_TextChanged(sender As Object, e As EventArgs) Handles TB_Password_AD.TextChanged
        Button20.Enabled = True
    End Sub

    Private Sub ComboBox14_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox14.SelectedIndexChanged
    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        ' AddWhere builds on the current Audit filter with the clicked cell, and the ctrl flag
        ' tells it whether Control is held, so the filter text is rebuilt on every click.
        Audit = EasyQuery.AddWhere(sender, Audit, ctrl).ToString
        TextBox1.Text = Audit
        If TextBox1.Text <> strings.Empty Then TextBox1.ForeColor = Color.Black
        ' When the grid holds a single row the selection handler is called here directly.
        If DataGridView1.Rows.Count = 1 Then DataGridView1_SelectionChanged(sender, e)
    End Sub

    Private Sub DataGridView1_KeyDown(sender As Object, e As KeyEventArgs) Handles DataGridView1.KeyDown
        ' Key value 17 is the Control key; ctrl stays True until it is released and is read by the
        ' cell click handler.
        If e.KeyValue = 17 Then ctrl = True
    End Sub

    Private Sub DataGridView1_KeyUp(sender As Object, e As KeyEventArgs) Handles DataGridView1.KeyUp
        If e.KeyValue = 17 Then ctrl = False
    End Sub

    ''' <summary>
    ''' Rebuilds the audit grid. It combines the Audit text filter, an optional OR list of the
    ''' usernames marked for credential auditing, the display mode stored in TabVar and the sort
    ''' order from CheckBox21.
    ''' </summary>
    Private Sub CheckBox12_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox12.CheckedChanged
        ' ################ Renew Datagrid on any CheckBox status change ##############
        ' Search if User has added credentials in the filter
        Dim AuditCredentials As String = strings.Empty
        If CheckBox12.Checked = True Then
            ' Credential auditing needs an SQL Server instance name of at least three characters.
            ' Unchecking the box here raises this handler again in the unchecked state, which
            ' reloads the grid without credentials.
            If config.MSSqlIstance.Length < 3 Then
                MsgBox(strings.nomssqlmanagement, , strings.SuccessNotice)
                CheckBox12.Checked = False
                Exit Sub
            End If
            Dim CredentialAuditList = db.GetCredentialToAudit
            Dim JoinOr = strings.Empty
            For Each Credential In CredentialAuditList
                ' JoinOr stays empty for the first username and becomes strings.OrJoin afterwards.
                ' Users "a" and "b" give WhereAuditCreds a FieldEqualsClose OrJoin WhereAuditCreds
                ' b FieldEqualsClose, with single quotes doubled in each name.
                If AuditCredentials.Length > 0 Then JoinOr = strings.OrJoin
                AuditCredentials = AuditCredentials & JoinOr & strings.WhereAuditCreds & Replace(CStr(Credential.Username), "'", "''") & strings.FieldEqualsClose
            Next
        End If
        DataGridView1.Rows.Clear()
        ' Update_Audit is True only while the grid is being refilled and is reset after the fill
        ' below.
        Update_Audit = True

        AuditUndecrypted = db.GetTabVar(strings.updateHowtoShow)
        Dim UnEncrypt As Boolean = False
        ' Only the first stored updateHowtoShow value is read, and it is converted to Boolean to
        ' choose between the decrypted and the plain fill routine.
        If AuditUndecrypted.Count > 0 Then UnEncrypt = AuditUndecrypted.Item(0).Value

        ' Order Descending i order Ascending
        Dim Order As String = ""
        Dim LimitTop = strings.Empty
        ' Order stays empty unless CheckBox21 asks for descending order, and LimitTop below is
        ' added only when Order is set.
        If CheckBox21.Checked = True Then Order = strings.Descending

        ' avoid "Where" clause duplication (1° WHERE in the filter in the textbox)
        '(2° WHERE in the checkboxes)
        If Audit.Length > 0 Then
            If UnEncrypt Then
                If AuditCredentials.Length = 0 Then
                    ' Audit is non-empty in this branch, so LimitTop depends only on whether a
                    ' descending order was chosen.
                    If Trim(Audit.Length) > 0 And Order.Length > 0 Then
                        LimitTop = strings.Top
                    End If
                    popola_AuditDatagrid_Unencrypted(strings.SelectTop + Audit + strings.Order + LimitTop + Order)
                Else
                    If Trim((Audit.Length + AuditCredentials.Length)) > 0 And Order.Length > 0 Then
                        LimitTop = strings.Top
                    End If
                    ' With both a text filter and credentials, the credential OR list is appended
                    ' through strings.WHEREAND, so only one WHERE keyword appears in the query.
                    popola_AuditDatagrid_Unencrypted(strings.SelectTop + Audit + strings.WHEREAND + AuditCredentials + strings.LimitAudit + LimitTop + Order)
                End If
            Else
                If AuditCredentials.Length = 0 Then
                    If Trim(Audit.Length) > 0 And Order.Length > 0 Then
                        LimitTop = strings.Top
                    End If
                    popola_AuditDatagrid(strings.SelectTop + Audit + strings.Order + LimitTop + Order)
                Else
                    If Trim((Audit.Length + AuditCredentials.Length)) > 0 And Order.Length > 0 Then
                        LimitTop = strings.Top
                    End If
                    popola_AuditDatagrid(strings.SelectTop + Audit + strings.WHEREAND + AuditCredentials + strings.LimitAudit + LimitTop + Order)
                End If
            End If
        Else
            ' Without a text filter, the credential list alone forms the query tail; when it is
            ' empty too, LimitTop stays empty and only Order is passed.
            If Trim(AuditCredentials.Length) > 0 And Order.Length > 0 Then
                LimitTop = strings.Top
            End If
            If UnEncrypt Then
                popola_AuditDatagrid_Unencrypted(AuditCredentials + LimitTop + Order)
            Else
                popola_AuditDatagrid(AuditCredentials + LimitTop + Order)
            End If
        End If

        Update_Audit = False
        ' Whatever order was requested, the filled grid is finally sorted descending on its tenth
        ' column.
        DataGridView1.Sort(DataGridView1.Columns(9), System.ComponentModel.ListSortDirection.Descending)
    End Sub

    Private Sub ListBox7_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox7.SelectedIndexChanged
        ' Populate ListBox8 AND  Operator List box depending on Object selected
        ListBox8.Items.Clear()
        ' AlertObject keeps the chosen object followed by strings.Space. ListBox8 is cleared first
        ' so each object shows only its own attributes.
        AlertObject = ListBox7.SelectedItem.ToString & strings.Space
        ' Populate  ListBox8 Items depending on the Object
        ' WARNING!!!!!!! BELOW CODE MUST MATCH WITH THE SERVICE CODE THAT algo checks the Items so if you modify or add something in one add it in the other.
        If ListBox7.SelectedItem.ToString = strings.PC Then
            ListBox8.Items.Add(strings.AuditDateConvert)
            ListBox8.Items.Add(strings.PcName)
            ListBox8.Items.Add(strings.DnsName)
            ListBox8.Items.Add(strings.Win32Domain)
            ListBox8.Items.Add(strings.IpAddress)
            ListBox8.Items.Add(strings.Ou)
            ListBox8.Items.Add(strings.OperatingSystem)
            ListBox8.Items.Add(strings.PcDate)
        End If
        If ListBox7.SelectedItem.ToString = strings.Monitor Then
            ListBox8.Items.Add(strings.Sn)
            ListBox8.Items.Add(strings.Brand)
            ListBox8.Items.Add(strings.Model)
            ListBox8.Items.Add(strings.MonitorPurchaseDate)
        End If
        If ListBox7.SelectedItem.ToString = strings.Printer Then
            ListBox8.Items.Add(strings.Ip)
            ListBox8.Items.Add(strings.PortNumber)
        End If
        If ListBox7.SelectedItem.ToString = strings.Motherboard Then
            ListBox8.Items.Add(strings.Manufacturer)
            ListBox8.Items.Add(strings.Product)
            ListBox8.Items.Add(strings.Version)
            ListBox8.Items.Add(strings.SerialNumber)
        End If
        If ListBox7.SelectedItem.ToString = strings.Cpu Then
            ListBox8.Items.Add(strings.Socket)
            ListBox8.Items.Add(strings.MaxSpeed)
            ListBox8.Items.Add(strings.LoadPercentage)
        End If
        If ListBox7.SelectedItem.ToString = strings.DiskDrive Then
            ListBox8.Items.Add(strings.Ip)
            ListBox8.Items.Add(strings.Size)
            ListBox8.Items.Add(strings.DiskModel)
            ListBox8.Items.Add(strings.Hard_Drive_SMART)
        End If
        If ListBox7.SelectedItem.ToString = strings.NetworkAdapter Then
            ListBox8.Items.Add(strings.AdapterName)
            ListBox8.Items.Add(strings.OsInstallationDate)
            ListBox8.Items.Add(strings.ConnectionId)
            ListBox8.Items.Add(strings.Socket)
            ListBox8.Items.Add(strings.MaxSpeed)
            ListBox8.Items.Add(strings.LastBootUptime)
            ListBox8.Items.Add(strings.OsName)
            ' Choosing the network adapter object also unchecks and disables CheckBox20.
            CheckBox20.Checked = False
            CheckBox20.Enabled = False
        End If
        If ListBox7.SelectedItem.ToString = strings.logicalDisk Then
            ListBox8.Items.Add(strings.LogicalDiskDeviceId)
            ListBox8.Items.Add(strings.age)
            ListBox8.Items.Add(strings.Rotational)
            ListBox8.Items.Add(strings.SmartFail)
        End If
        ' ################################ END TOCCO ########################

        Dim countListbox7 As Integer = 0
        ' After the list is rebuilt, the attribute chosen earlier is selected again if it exists
        ' for the new object. Setting SelectedIndex raises ListBox8's handler, which refills the
        ' operator list.
        For Each obj In ListBox8.Items
            If obj = Trim(AlertItem) Then
                ListBox8.SelectedIndex = countListbox7
                Exit For
            End If
            countListbox7 = countListbox7 + 1
        Next
        ' The operator selection is cleared so an operator chosen for another attribute is not
        ' kept on screen.
        ListBox9.ClearSelected()
    End Sub

    Private Sub ListBox8_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox8.SelectedIndexChanged
        If ListBox8.SelectedItem Is Nothing Then Exit Sub
        ' AlertItem keeps the attribute followed by strings.SpaceDash. The handler returns early
        ' when the list was just cleared and has no selection.
        AlertItem = ListBox8.SelectedItem.ToString + strings.SpaceDash
        ' These attributes get the full set of comparison operators; every other attribute gets
        ' only the two lower-than operators plus strings.int and strings.nint.
        If ListBox8.SelectedItem.ToString = strings.IpAddress Or ListBox8.SelectedItem.ToString = strings.PcDate Or
                ListBox8.SelectedItem.ToString = strings.Brand Or ListBox8.SelectedItem.ToString = strings.Model Or
                ListBox8.SelectedItem.ToString = strings.MonitorPurchaseDate Or ListBox8.SelectedItem.ToString = strings.PortNumber Or
                ListBox8.SelectedItem.ToString = strings.AdapterName Or ListBox8.SelectedItem.ToString = strings.OsInstallationDate Or
                ListBox8.SelectedItem.ToString = strings.OsName Then

            ListBox9.Items.Clear()
            ListBox9.Items.Add(strings.MinorSign)
            ListBox9.Items.Add(strings.MinorOrEqual)
            ListBox9.Items.Add(strings.Equal)
            ListBox9.Items.Add(strings.Different)
            ListBox9.Items.Add(strings.Major)
            ListBox9.Items.Add(strings.MajorOrEqual)
            ListBox9.Items.Add(strings.int)
            ListBox9.Items.Add(strings.nint)
        Else
            ' Clearing the items also clears ListBox9's selection and raises its handler with no
            ' selected item.
            ListBox9.Items.Clear()
            ListBox9.Items.Add(strings.MinorSign)
            ListBox9.Items.Add(strings.MinorOrEqual)
            ListBox9.Items.Add(strings.int)
            ListBox9.Items.Add(strings.nint)
        End If

        ' Selects the saved operator again when the new list contains it, in the same way as the
        ' attribute is selected again in ListBox7's handler.
        Dim countListbox9 As Integer = 0
        For Each obj In ListBox9.Items
            If obj = Trim(AlertOperator) Then
                ListBox9.SelectedIndex = countListbox9
                Exit For
            End If
            countListbox9 = countListbox9 + 1
        Next
    End Sub

    Private Sub ListBox9_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox9.SelectedIndexChanged
        ' When the selection was cleared, SelectedItem is Nothing and ToString throws. The
        ' exception is ignored, so AlertOperator keeps its previous value.
        Try
            AlertOperator = ListBox9.SelectedItem.ToString + strings.SpaceDash
        Catch ex As Exception
        End Try

    End Sub

    Private Sub TextBox7_TextChanged(sender As Object, e As EventArgs) Handles TextBox7.TextChanged
        AlertValue = TextBox7.Text.ToString
        ' alert_update is set only for edits made while populate_alert_update is False, so filling
        ' the box from a saved alert does not mark the alert as changed, while Button26 is enabled
        ' in both cases.
        If populate_alert_update = False Then
            alert_update = True
        End If
        Button26.Enabled = True
    End Sub
End Class
