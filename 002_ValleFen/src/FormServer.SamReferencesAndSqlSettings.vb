Imports CommonLibrary
Imports CommonLibrary.ITAssetTool.DataType
Imports System.Threading

Partial Public Class FormServer
    Inherits System.Windows.Forms.Form

    Dim port As Integer

    ''' <summary>
    ''' Copies the current DataGridViewReference row into the edit controls by column index: 0
    ''' contract, 1 quantity, 2 purchase cost, 3 maintenance cost, 4 invoice reference, 5 vendor, 6
    ''' and 7 dates, 8 note, 9 not-count flag. A missing current row, a null cell or a value that
    ''' cannot be converted raises an exception, the catch ignores it, and the fields not yet
    ''' reached keep their earlier values.
    ''' </summary>
    Private Sub DataGridViewReference_changer()

        Try
            'popolamento
            tbContractNumberSam.Text = DataGridViewReference.Rows(DataGridViewReference.CurrentRow.Index).Cells(0).Value.ToString()
            ' The string is converted implicitly to Decimal, and a quantity outside the control's
            ' Minimum and Maximum throws, which stops the rest of the copy.
            NumericUpDown4.Value = DataGridViewReference.Rows(DataGridViewReference.CurrentRow.Index).Cells(1).Value.ToString()
            tbInvoiceReferenceSam.Text = DataGridViewReference.Rows(DataGridViewReference.CurrentRow.Index).Cells(4).Value.ToString()
            tbVendorSam.Text = DataGridViewReference.Rows(DataGridViewReference.CurrentRow.Index).Cells(5).Value.ToString()
            DateTimePicker1.Value = DataGridViewReference.Rows(DataGridViewReference.CurrentRow.Index).Cells(6).Value.ToString()
            DateTimePicker2.Value = DataGridViewReference.Rows(DataGridViewReference.CurrentRow.Index).Cells(7).Value.ToString()

            ' The row's type is inferred from its costs: purchase 500 and maintenance 0 counts as
            ' a purchase, purchase 0 and maintenance 120 as maintenance, and equal values such as
            ' 0 and 0 also count as a purchase.
            If DataGridViewReference.Rows(DataGridViewReference.CurrentRow.Index).Cells(2).Value >= DataGridViewReference.Rows(DataGridViewReference.CurrentRow.Index).Cells(3).Value Then
                Dim found As Boolean = False
                ' The type is added to the list first if it is absent, so FindStringExact finds it
                ' and SelectedIndex is not set to -1.
                For Each license As Object In cbTypeReference.Items
                    If license = Literals.PurchaseType Then
                        found = True
                    End If
                Next

                If Not found Then
                    cbTypeReference.Items.Add(Literals.PurchaseType)
                End If

                cbTypeReference.SelectedIndex = cbTypeReference.FindStringExact(Literals.PurchaseType)

                ' A purchase reference keeps its expiry date fixed, so only the purchase cost box
                ' is opened.
                DateTimePicker2.Enabled = False
                tbPurchaseCostSam.Enabled = True

            Else

                Dim found As Boolean = False
                For Each license As Object In cbTypeReference.Items
                    If license = Literals.MaintenanceType Then
                        found = True
                    End If
                Next

                If Not found Then
                    cbTypeReference.Items.Add(Literals.MaintenanceType)
                End If

                cbTypeReference.SelectedIndex = cbTypeReference.FindStringExact(Literals.MaintenanceType)
                tbMantenanceCostSam.Enabled = True
            End If

            ' The costs are written after the type is chosen. Setting the maintenance text raises
            ' tbMantenanceCostSam_TextChanged, which applies the type again: a purchase row has
            ' its maintenance box reset to the zero-cost literal, and a maintenance row has its
            ' purchase box reset.
            tbPurchaseCostSam.Text = DataGridViewReference.Rows(DataGridViewReference.CurrentRow.Index).Cells(2).Value.ToString()
            tbMantenanceCostSam.Text = DataGridViewReference.Rows(DataGridViewReference.CurrentRow.Index).Cells(3).Value.ToString()
            tbNoteReference.Text = DataGridViewReference.Rows(DataGridViewReference.CurrentRow.Index).Cells(8).Value.ToString()
            ' The cell text, such as "True", is converted implicitly to Boolean, so any other text
            ' throws.
            CheckBox8.Checked = DataGridViewReference.Rows(DataGridViewReference.CurrentRow.Index).Cells(9).Value.ToString()
            QtySam = NumericUpDown4.Value
            DateAcqSam = DateTimePicker1.Value
            DateexprySam = DateTimePicker2.Value
            ContractSam = tbContractNumberSam.Text
            VendorSam = tbVendorSam.Text
            LicenceSam = tbInvoiceReferenceSam.Text
            NoteSam = tbNoteReference.Text
            ' The implicit String to Decimal conversion follows the current culture, and a
            ' non-numeric cost throws.
            PurchaseCostSam = tbPurchaseCostSam.Text
            MantenanceCostSam = tbMantenanceCostSam.Text
            NotCount = CheckBox8.Checked


            ' A maintenance-only item cannot hold a purchase reference. If the row resolved to a
            ' purchase, the list is changed to maintenance, the expiry date and maintenance cost
            ' are enabled, and assigning Text selects the newly added item.
            If cbTypeReference.Text = Literals.PurchaseType And TypeSam = Literals.SamTypeMaintenanceOnly Then
                DateTimePicker2.Enabled = True
                tbPurchaseCostSam.Enabled = False
                tbMantenanceCostSam.Enabled = True
                DateTimePicker1.Enabled = True
                cbTypeReference.Items.Remove(Literals.PurchaseType)
                cbTypeReference.Items.Add(Literals.MaintenanceType)
                cbTypeReference.Text = Literals.MaintenanceType
            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Runs only once the SAM filter holds at least four characters. It finds the SAMs that match
    ''' the filter and, when none match, empties the reference grid; when one matches, the first is
    ''' looked up by its Id together with the escaped contract number.
    ''' </summary>
    Private Sub tbContractNumberSam_TextChanged(sender As Object, e As EventArgs) Handles tbContractNumberSam.TextChanged
        If tbFilterSam.Text.Length >= 4 Then
            ' The user text is run through Escape before it is placed between the filter literals.
            Dim sams As List(Of CommonLibrary.ITAssetTool.DataType.SAM) = db.GetSAM(Literals.SamFilterStart & Escape(tbFilterSam.Text) & Literals.FilterEnd, Literals.EmptyText)
            If sams.Count > 0 Then
                Dim reference As List(Of CommonLibrary.ITAssetTool.DataType.Reference) = db.GetReference(Literals.ReferenceFilterStart & sams.Item(0).Id & Literals.ReferenceContractFilter & Escape(tbContractNumberSam.Text) & Literals.FilterEnd)
                If reference.Count > 0 Then
                    'confronto
                    Dim storedContractNumber = reference.Item(0).ContractNumber
                End If

            Else

                'controllo che il blocco non sia null
                Try
                    ' The clear is wrapped so that an exception from the grid does not escape the
                    ' TextChanged event.
                    DataGridViewReference.Rows.Clear()

                Catch ex As Exception
                End Try
            End If


        End If
    End Sub

    ''' <summary>
    ''' Checks, in order, the read-only role, the database configuration, the key and any unsaved
    ''' edits, then resets the edit panel to a blank reference of the type allowed by TypeSam.
    ''' </summary>
    Private Sub btAddReference_Click(sender As Object, e As EventArgs) Handles btAddReference.Click

        If AES.AES_Decrypt(LoginForm.role, pippa) = Literals.ReadOnlyRole Then
            MsgBox(Literals.ReadOnlyMessage, vbOKOnly, Literals.ReadOnlyTitle)
            Exit Sub
        End If

        Dim db_tmp As Database


        Dim config As ZALVAVIAConfig = DatabasePassword.GetInstance.GetConfig()
        ' Passes True to GetInstance only when the stored config has both an instance and a user.
        ' The config is then read again from the instance that was returned, and the checks below
        ' use that copy.
        If config.MSSqlIstance.ToString.Length > 0 AndAlso config.SQLUser.Length > 0 Then
            db_tmp = Database.GetInstance(True, config)
        Else
            db_tmp = Database.GetInstance(False, config)
        End If

        config = db_tmp.GetConfig(False)

        ' A failed VerificaKey opens RequestKey and stops. A valid key still stops if the
        ' instance, user and password are all empty.
        If VerificaKey(Key, True) = True Then
            If (config.MSSqlIstance.Length = 0 AndAlso config.SQLPassword.Length = 0 AndAlso config.SQLUser.Length = 0) Then
                MsgBox(Literals.DatabaseNotConfiguredMessage, vbOKOnly, Literals.MessageTitle)
                Exit Sub
            End If
        Else
            RequestKey.Show()
            Exit Sub
        End If

        ' If VariazioneCampoSam reports edits, Yes runs Button24_Click with the same arguments
        ' before the form is cleared; any other answer cancels the add.
        If VariazioneCampoSam() Then
            Dim msgresult = MsgBox(Literals.UnsavedChangesMessage, vbYesNo, Literals.UnsavedChangesTitle)
            If msgresult <> MsgBoxResult.Yes Then
                Exit Sub
            End If
            Button24_Click(sender, e)
        End If

        ' While a new reference is being entered, GroupBox12 is disabled, Add and Delete are
        ' turned off and Save is turned on.
        GroupBox12.Enabled = False
        tbContractNumberSam.Enabled = True
        cbTypeReference.Enabled = True
        tbPurchaseCostSam.Enabled = True
        tbMantenanceCostSam.Enabled = False
        DateTimePicker1.Enabled = True
        CheckBox8.Enabled = True
        CheckBox8.Checked = False
        tbVendorSam.Enabled = True
        tbInvoiceReferenceSam.Enabled = True
        tbNoteReference.Enabled = True
        NumericUpDown4.Enabled = True
        tbContractNumberSam.Text = Literals.EmptyText
        tbPurchaseCostSam.Text = Literals.ZeroCost
        tbMantenanceCostSam.Text = Literals.ZeroCost
        NumericUpDown4.Value = 1
        tbVendorSam.Text = Literals.EmptyText
        tbInvoiceReferenceSam.Text = Literals.EmptyText
        tbNoteReference.Text = Literals.EmptyText
        btAddReference.Enabled = False
        btDeleteReference.Enabled = False
        btSaveReference.Enabled = True
        ' The type list is rebuilt from nothing. By default it offers purchase only; a
        ' maintenance-only item swaps that for maintenance; the five with-maintenance types add
        ' maintenance next to purchase.
        cbTypeReference.Items.Clear()
        cbTypeReference.Items.Add(Literals.PurchaseType)
        cbTypeReference.Text = Literals.PurchaseType
        DateTimePicker2.Enabled = False
        tbPurchaseCostSam.Enabled = True
        If TypeSam = Literals.SamTypeMaintenanceOnly Then
            DateTimePicker2.Enabled = True
            tbPurchaseCostSam.Enabled = False
            tbMantenanceCostSam.Enabled = True
            DateTimePicker1.Enabled = True
            cbTypeReference.Items.Remove(Literals.PurchaseType)
            cbTypeReference.Items.Add(Literals.MaintenanceType)
            cbTypeReference.Text = Literals.MaintenanceType
        End If
        If TypeSam = Literals.SamTypeWithMaintenance1 Or TypeSam = Literals.SamTypeWithMaintenance2 Or TypeSam = Literals.SamTypeWithMaintenance3 Or TypeSam = Literals.SamTypeWithMaintenance4 Or TypeSam = Literals.SamTypeWithMaintenance5 Then
            cbTypeReference.Items.Add(Literals.MaintenanceType)
        End If
    End Sub

    ''' <summary>
    ''' Items that are not maintenance-only get the cost box matching the chosen type enabled and
    ''' the other box reset to zero; an empty type disables both. The expiry date is then handled
    ''' for every item type.
    ''' </summary>
    Private Sub cbTypeReference_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbTypeReference.SelectedIndexChanged
        If TypeSam <> Literals.SamTypeMaintenanceOnly Then
            If cbTypeReference.Text = Literals.PurchaseType Then
                tbPurchaseCostSam.Enabled = True
                tbMantenanceCostSam.Enabled = False
                tbMantenanceCostSam.Text = Literals.ZeroCost
            End If
            If cbTypeReference.Text = Literals.MaintenanceType Then
                tbPurchaseCostSam.Enabled = False
                tbMantenanceCostSam.Enabled = True
                tbPurchaseCostSam.Text = Literals.ZeroCost
            End If
            If cbTypeReference.Text = Literals.EmptyText Then
                tbMantenanceCostSam.Enabled = False
                tbPurchaseCostSam.Enabled = False
                DateTimePicker2.Enabled = False
            End If
        End If

        ' The expiry date is locked only for a purchase on an item that is not maintenance-only.
        ' For example, a maintenance-only item with "purchase" text still gets it enabled.
        If cbTypeReference.Text = Literals.PurchaseType And TypeSam <> Literals.SamTypeMaintenanceOnly Then
            DateTimePicker2.Enabled = False
        Else
            DateTimePicker2.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Uses the same role, configuration and key checks as adding. It then needs a contract number
    ''' and a Yes answer, and it acts only on the first SAM that matches the filter text; if no SAM
    ''' matches, nothing is deleted.
    ''' </summary>
    Private Sub btDeleteReference_Click(sender As Object, e As EventArgs) Handles btDeleteReference.Click

        If AES.AES_Decrypt(LoginForm.role, pippa) = Literals.ReadOnlyRole Then
            MsgBox(Literals.ReadOnlyMessage, vbOKOnly, Literals.ReadOnlyTitle)
            Exit Sub
        End If

        Dim db_tmp As Database

        Dim config As ZALVAVIAConfig = DatabasePassword.GetInstance.GetConfig()
        If config.MSSqlIstance.ToString.Length > 0 And config.SQLUser.Length > 0 Then
            db_tmp = Database.GetInstance(True, config)
        Else
            db_tmp = Database.GetInstance(False, config)
        End If

        config = db_tmp.GetConfig(False)

        If VerificaKey(Key, True) = True Then
            If (config.MSSqlIstance.Length = 0 And config.SQLPassword.Length = 0 And config.SQLUser.Length = 0) Then
                MsgBox(Literals.DatabaseNotConfiguredMessage, vbOKOnly, Literals.MessageTitle)
                Exit Sub
            End If
        Else
            RequestKey.Show()
            Exit Sub
        End If

        If tbContractNumberSam.Text.Length > 0 Then

            Dim resp As MsgBoxResult = MsgBox(Literals.DeleteReferenceMessageStart & tbContractNumberSam.Text & Literals.DeleteReferenceMessageEnd, vbYesNo, Literals.DeleteReferenceTitle)
            If resp = MsgBoxResult.Yes Then

                Dim sams As List(Of CommonLibrary.ITAssetTool.DataType.SAM) = db_tmp.GetSAM(Literals.SamFilterStart & Escape(tbFilterSam.Text) & Literals.FilterEnd, Literals.EmptyText)
                If sams.Count > 0 Then
                    ' For that SAM Id, the reference is deleted first and then the target rows.
                    ' The target grid is then cleared and the reference list is reloaded.
                    db_tmp.DeleteReference(sams.Item(0).Id, tbContractNumberSam.Text)
                    db_tmp.DeleteTargetSAM(sams.Item(0).Id)
                    TargetDatagridSam.Rows.Clear()
                    PopulateReference()
                End If


            End If
        End If

    End Sub

    ''' <summary>
    ''' Applies the type rules again on every change to the maintenance cost. With the purchase
    ''' type, the box is forced back to zero. A second assignment of the same text raises no further
    ''' TextChanged, so the reset does not loop.
    ''' </summary>
    Private Sub tbMantenanceCostSam_TextChanged(sender As Object, e As EventArgs) Handles tbMantenanceCostSam.TextChanged
        If cbTypeReference.Text = Literals.PurchaseType Then
            tbPurchaseCostSam.Enabled = True
            tbMantenanceCostSam.Enabled = False
            DateTimePicker2.Enabled = False
            tbMantenanceCostSam.Text = Literals.ZeroCost
        End If
        If cbTypeReference.Text = Literals.MaintenanceType Then
            tbPurchaseCostSam.Enabled = False
            tbMantenanceCostSam.Enabled = True
            DateTimePicker2.Enabled = True
            tbPurchaseCostSam.Text = Literals.ZeroCost
        End If
        If cbTypeReference.Text = Literals.EmptyText Then
            tbMantenanceCostSam.Enabled = False
            tbPurchaseCostSam.Enabled = False
            DateTimePicker2.Enabled = False
        End If
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Process.Start hands the link data to the shell, which opens it with the program
        ' registered for it.
        System.Diagnostics.Process.Start(e.Link.LinkData.ToString())
    End Sub

    Private Sub TB_MailForm_TextChanged(sender As Object, e As EventArgs) Handles TB_MailForm.TextChanged


    End Sub

    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click
        Change_password.Show()
    End Sub

    ''' <summary>
    ''' Returns True when a TCP connection to host and port opens. After a failure it waits two
    ''' seconds and tries once more. A blank host returns False without any attempt, and the calling
    ''' thread is blocked for the attempts and the pause.
    ''' </summary>
    Private Function testSelectedPort(ByVal host As String, ByVal port As Integer) As Boolean
        If host.Trim.Length > 0 Then
            Dim tcp As New System.Net.Sockets.TcpClient()
            Try
                tcp.Connect(host, port)
                tcp.Close()
                Return True
            Catch ex As Exception
                Thread.Sleep(2000)
                Try
                    tcp.Connect(host, port)
                    tcp.Close()
                    Return True
                Catch ex1 As Exception
                    'non raggiungibile
                    Return False
                End Try
            Finally
                tcp.Close()
            End Try
        End If
        Return False

    End Function


    Private Sub ListBox5_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox5.SelectedIndexChanged
        ' Copies the chosen list entry into TextBox4 for editing.
        TextBox4.Text = ListBox5.SelectedItem
    End Sub

    ''' <summary>
    ''' Tests the SQL Server settings. It removes the check file under the startup path if it
    ''' exists, validates the authentication choice, port and credentials, checks that the TCP port
    ''' answers, and only then tries the login. On success, Button17 is disabled and TextBox4,
    ''' ListBox5, Button12 and Button4 are enabled.
    ''' </summary>
    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click

        If AES.AES_Decrypt(LoginForm.role, pippa) = Literals.ReadOnlyRole Then
            MsgBox(Literals.ReadOnlyMessage, vbOKOnly, Literals.ReadOnlyTitle)
            Exit Sub
        End If


        Try
            Dim sqlCheckFile As String = Application.StartupPath & Literals.SqlCheckFileName
            ' Dir returns an empty string when nothing matches, so the file is deleted only if it
            ' exists; any error in this step is ignored.
            Dim Check_File3 As String = Dir(sqlCheckFile)      ' Recupero il primo file del percorso.
            If Check_File3.Length <> 0 Then 'Se il file esiste
                My.Computer.FileSystem.DeleteFile(sqlCheckFile)
            End If
        Catch ex As Exception
        End Try

        If ComboBox21.Text.Length = 0 Then
            MsgBox(Literals.AuthenticationMissingMessage, vbOKOnly, Literals.MessageTitle)
            Exit Sub
        End If

        ' A user-based login cannot be tested while the password box is disabled, so RequestKey is
        ' shown on top instead.
        If TB_SQLPassword.Enabled = False And ComboBox21.Text <> Literals.AuthenticationWithoutUser Then
            RequestKey.Show()
            RequestKey.TopMost = True
            Exit Sub
        End If
        If NumericUpDown13.Value = 0 Then
            MsgBox(Literals.PortMissingMessage, vbOKOnly, Literals.MessageTitle)
            Exit Sub
        End If
        ' And binds tighter than Or, so this reads as (user, instance and password all filled) Or
        ' authentication without a user. In the second case an empty instance still passes, gives
        ' an empty host, and ends with the unreachable message.
        If TB_SQLUser.Text.Trim.Length > 0 And TB_MSSqlIstance.Text.Trim.Length > 0 And TB_SQLPassword.Text.Length > 0 Or ComboBox21.Text = Literals.AuthenticationWithoutUser Then
            ' Only the host part before the first backslash is probed: "srv01\SQLEXPRESS" gives
            ' "srv01", and the port comes from NumericUpDown13.
            Dim find_ist As String() = TB_MSSqlIstance.Text.Split("\"c)
            Dim selected_ip As String = find_ist(0)
            Dim selected_port As Integer = NumericUpDown13.Value

            If testSelectedPort(selected_ip, selected_port) Then
                Dim test_successfull As String = Literals.EmptyText
                If ComboBox21.Text = Literals.AuthenticationWithoutUser Then
                    ' Without a user, the authentication text is passed where the user name would
                    ' go.
                    test_successfull = db.Test_credential_sql(ComboBox21.Text, TB_SQLPassword.Text, TB_MSSqlIstance.Text, NumericUpDown13.Value)
                Else
                    test_successfull = db.Test_credential_sql(TB_SQLUser.Text, TB_SQLPassword.Text, TB_MSSqlIstance.Text, NumericUpDown13.Value)
                End If

                ' Any result other than the success literal is appended to the failure message, so
                ' the user sees it.
                If test_successfull = Literals.CredentialTestSucceeded Then
                    MsgBox(Literals.ConnectionSucceededMessage, vbOKOnly, Literals.MessageTitle)
                    Button17.Enabled = False
                    TextBox4.Enabled = True
                    ListBox5.Enabled = True
                    Button12.Enabled = True
                    Button4.Enabled = True

                Else
                    MsgBox(Literals.ConnectionFailedMessage & test_successfull, vbOKOnly, Literals.MessageTitle)
                End If
            Else
                'non raggiungibile
                MsgBox(Literals.ServerUnreachableMessage, vbOKOnly, Literals.MessageTitle)
            End If
        Else
            'errore credenziali
            MsgBox(Literals.CredentialsMissingMessage, vbOKOnly, Literals.MessageTitle)
        End If

    End Sub

    ''' <summary>
    ''' Editing the instance, user or password enables Button17 again, so the changed settings can
    ''' be tested after an earlier success turned it off.
    ''' </summary>
    Private Sub TB_MSSqlIstance_TextChanged(sender As Object, e As EventArgs) Handles TB_MSSqlIstance.TextChanged
        Button17.Enabled = True

    End Sub

    Private Sub TB_SQLUser_TextChanged(sender As Object, e As EventArgs) Handles TB_SQLUser.TextChanged
        Button17.Enabled = True
    End Sub

    Private Sub TB_SQLPassword_TextChanged(sender As Object, e As EventArgs) Handles TB_SQLPassword.TextChanged
        Button17.Enabled = True
    End Sub

    ''' <summary>
    ''' Starts a new service filter. If the filter already holds a service clause, the whole filter
    ''' is discarded, including any date clause. For example, "service X plus date" becomes only the
    ''' clause for the newly chosen service. ComboBox11 is then refilled with that service's dates.
    ''' </summary>
    Private Sub ListBox6_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox6.SelectedIndexChanged

        Dim servicename As String = ListBox6.SelectedItem

        Dim MyEventList As Object = db.GetDateService(servicename)

        ComboBox11.Text = Literals.EmptyText
        If Service <> Nothing AndAlso Len(Trim(Service)) > 0 Then
            Service = Service & Literals.FilterSeparator
        End If

        ' The separator appended just above is also thrown away when the reset happens, so a reset
        ' filter never starts with a separator.
        If Service.Contains(Literals.ServiceFilterStart) Then
            Service = Nothing
        End If

        Service = Service & Literals.ServiceFilterStart & servicename & Literals.FilterClose

        ComboBox11.Items.Clear()

        ' Each record is converted with EpochToDateTime, and Items.Contains skips repeats, so each
        ' date appears only once.
        For Each record In MyEventList
            If Not ComboBox11.Items.Contains(CommonLibrary.ManagementDate.EpochToDateTime(record)) Then
                ComboBox11.Items.Add(CommonLibrary.ManagementDate.EpochToDateTime(record))
            End If
        Next

        TextBox1.Text = Service
        force_update = True
        PopulatingServices()
    End Sub

    ''' <summary>
    ''' Adds a date clause to the filter or replaces the existing one, then shows the filter in
    ''' TextBox1 and reloads the services.
    ''' </summary>
    Private Sub ComboBox11_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox11.SelectedIndexChanged
        Dim textdate As String = ComboBox11.SelectedItem.ToString()

        If Service <> Nothing AndAlso Len(Trim(Service)) > 0 Then
            Service = Service & Literals.FilterSeparator
        End If

        ' Mid is 1-based, so taking position characters keeps exactly the text before the first
        ' marker. For the filter "service clause, separator, old date clause" plus the separator
        ' just appended, the cut leaves "service clause, separator", and the new date clause
        ' follows it.
        If Service.Contains(Literals.DateFilterMarker) Then

            Dim searchString As String = Literals.DateFilterMarker
            Dim position As Integer = Service.IndexOf(searchString, 0)
            Dim servicepart As String = Mid(Service, 1, position)

            Service = servicepart & Literals.DateFilterStart & textdate & Literals.FilterClose
        Else
            ' With no earlier date, the clause goes after the separator added above, or at the
            ' start if the filter was blank.
            Service = Service & Literals.DateFilterStart & textdate & Literals.FilterClose


        End If

        TextBox1.Text = Service
        PopulatingServices()

    End Sub

End Class
