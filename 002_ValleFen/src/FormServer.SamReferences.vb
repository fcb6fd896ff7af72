Imports AxMSTSCLib
Imports CommonLibrary
Imports CommonLibrary.ITAssetTool
Imports CommonLibrary.ITAssetTool.DataType
Imports Newtonsoft.Json.Linq

Partial Public Class FormServer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds two kinds of licence report into DatagridViewUserReportSam and manages the licence
    ''' reference records of the SAM entry chosen by filter text and mode. Clicking column 4 of
    ''' DataGridView2 lists the machines or users where matching software or operating systems were
    ''' found. Clicking column 5 lists the targets assigned to the SAM instead. PopulateReference
    ''' fills DataGridViewReference and switches the editing controls between an add state and an
    ''' edit state. btSaveReference_Click validates input, then adds a reference or overwrites an
    ''' existing one, and stores the saved values in the QtySam…NotCount fields before reloading the
    ''' grid. The selection handler uses VariazioneCampoReference and the ReferenceUndo flag to ask
    ''' before unsaved edits are replaced by another row's values.
    ''' </summary>
    Private Sub DataGridView2_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellClick
        ' CurrentCell and CurrentRow are read only after this check, so clicking an empty grid
        ' does nothing.
        If DataGridView2.Rows.Count <> 0 Then
            Dim index As Integer = DataGridView2.CurrentCell.ColumnIndex
            ' The checkbox is cleared on every click; only the software branch of the column 4
            ' report enables it again.
            CheckBox11.Checked = False
            If index = 4 Then
                DatagridViewUserReportSam.Rows.Clear()
                Dim colIndex As Integer = DataGridView2.CurrentRow.Index
                ' The SAM is looked up by the text in cell 0 of the clicked row, escaped before it
                ' is joined into the query text.
                Dim listSam As List(Of CommonLibrary.ITAssetTool.DataType.SAM) = db.GetSAM(p.Lx + Escape(DataGridView2.Rows.Item(colIndex).Cells(0).Value.ToString()) + p.bg, p.bg)
                For Each Sam As CommonLibrary.ITAssetTool.DataType.SAM In listSam
                    ' A filter containing p.bJ is handled as an operating-system filter through
                    ' GetOs; any other filter is matched against software.
                    If Sam.Filter.Contains(p.bJ) = False Then
                        CheckBox11.Enabled = True
                        Dim nomeSoftware As DataType.Software() = db.GetSoftware(Sam.Filter, Nothing, Nothing, False)
                        ' Shared by every software item matched by this SAM, so each computer gets
                        ' at most one row even when several matching titles are installed on it.
                        Dim listmanagedPc As New List(Of Computer)
                        For Each FoundSoftware As Software In nomeSoftware
                            ' Mode p.cj gives one row per computer; any other mode gives one row
                            ' per last user, checked against the user column of rows already in
                            ' the grid.
                            If Sam.Mode = p.cj Then
                                Dim listf As List(Of Computer) = db.GetResulSAM(p.Lt & FoundSoftware.Id_Software & p.bg)
                                For Each PC As Computer In listf
                                    If listmanagedPc.Contains(PC) = False Then
                                        ' For example, if titles A and B are both on PC1, only A's
                                        ' row is added, because PC1 is already in listmanagedPc
                                        ' when B is processed.
                                        DatagridViewUserReportSam.Rows.Add(PC.ComputerName, db.Get_Last_User_Used_a_Computer(PC.Id), FoundSoftware.NomeSoftware, FoundSoftware.VersioneSoftware, ManagementDate.EpochToDateTime(FoundSoftware.DatePC))
                                        listmanagedPc.Add(PC)
                                    End If
                                Next
                            Else
                                Dim listM As List(Of Computer) = db.GetResulSAM(p.Lt & FoundSoftware.Id_Software & p.bg)
                                For Each PC As Computer In listM
                                    Dim findUser As Boolean = False
                                    Dim user As String = db.Get_Last_User_Used_a_Computer(PC.Id)
                                    ' The scan covers every row in the grid, including rows added
                                    ' for earlier SAM entries in listSam, so a user appears once
                                    ' in the whole report.
                                    For Each row1 As Object In DatagridViewUserReportSam.Rows
                                        If row1.Cells(1).Value = user Then
                                            findUser = True
                                            Exit For
                                        End If
                                    Next
                                    If findUser = False Then
                                        DatagridViewUserReportSam.Rows.Add(PC.ComputerName, user, FoundSoftware.NomeSoftware, FoundSoftware.VersioneSoftware, ManagementDate.EpochToDateTime(FoundSoftware.DatePC))
                                        listmanagedPc.Add(PC)
                                    End If
                                Next
                            End If
                        Next
                    Else
                        CheckBox11.Enabled = False
                        Dim ListOs As DataType.ZALVAVIAOperatingSystem() = db.GetOs(Sam.Filter, Nothing)

                        ' Same split as for software: p.cj adds one row per operating-system
                        ' record, and the other mode keeps only the first row per last user.
                        If Sam.Mode = p.cj Then
                            For Each os As DataType.ZALVAVIAOperatingSystem In ListOs
                                Dim pc As Computer() = db.GetComputer(p.dv + os.Id_Computer + p.bg, True)
                                ' The first column gets os.Id_Computer rather than the
                                ' ComputerName of the looked-up computer; pc(0) is used only to
                                ' find the last user.
                                DatagridViewUserReportSam.Rows.Add(os.Id_Computer, db.Get_Last_User_Used_a_Computer(pc(0).Id), os.NameOS, os.VersionOS, ManagementDate.EpochToDateTime(os.OPSDate))
                            Next
                        Else
                            For Each os As DataType.ZALVAVIAOperatingSystem In ListOs
                                Dim findUser As Boolean = False
                                Dim pc As Computer() = db.GetComputer(p.dy + os.Id_Computer + p.bg, True)
                                ' The last user is read here for the duplicate check and read
                                ' again below when the row is added.
                                Dim user As String = db.Get_Last_User_Used_a_Computer(pc(0).Id)
                                For Each row1 As Object In DatagridViewUserReportSam.Rows
                                    If row1.Cells(1).Value = user Then
                                        findUser = True
                                        Exit For
                                    End If
                                Next
                                If findUser = False Then
                                    DatagridViewUserReportSam.Rows.Add(os.Id_Computer, db.Get_Last_User_Used_a_Computer(pc(0).Id), os.NameOS, os.VersionOS, ManagementDate.EpochToDateTime(os.OPSDate))
                                End If
                            Next
                        End If
                    End If
                Next

            End If
            ' Column 5 reports from the targets stored for the SAM rather than from discovered
            ' installations, and the checkbox stays disabled for it.
            If index = 5 Then
                CheckBox11.Enabled = False
                DatagridViewUserReportSam.Rows.Clear()
                Dim colIndex As Integer = DataGridView2.CurrentRow.Index
                Dim listSam As List(Of CommonLibrary.ITAssetTool.DataType.SAM) = db.GetSAM(p.Lx + Escape(DataGridView2.Rows.Item(colIndex).Cells(0).Value.ToString()) + p.bg, p.bg)
                For Each Sam As CommonLibrary.ITAssetTool.DataType.SAM In listSam
                    If Sam.Filter.Contains(p.bJ) = False Then
                        Dim nomeSoftware As DataType.Software() = db.GetSoftware(Sam.Filter, Nothing, Nothing, False)
                        Dim listmanagedPc As New List(Of Computer)
                        Dim listmanagedUser As New List(Of CommonLibrary.ITAssetTool.DataType.ZALVAVIAUser)
                        For Each FoundSoftware As Software In nomeSoftware
                            ' Targets of kind p.ek are read again for every matching software
                            ' item.
                            Dim listTarget As List(Of String) = db.GetTarget(Sam.Id, p.ek)
                            'Show at utente has installed software
                            If listTarget.Count > 0 Then
                                ' The entries are treated as computer ids only when the first one
                                ' is numeric; otherwise nothing is listed for this software, and
                                ' the user targets below are not tried either.
                                If IsNumeric(listTarget(0)) Then
                                    For Each target As String In listTarget
                                        Dim PC As Computer() = db.GetComputer(p.Lu + target, True)
                                        Dim hasFound As Boolean = db.GetSoftwareInstalled(FoundSoftware.Id_Software, target)
                                        ' A computer is marked as handled even when the software
                                        ' was not found on it, so a later matching title cannot
                                        ' add a row for that computer.
                                        If listmanagedPc.Contains(PC(0)) = False Then
                                            If hasFound Then
                                                DatagridViewUserReportSam.Rows.Add(PC(0).ComputerName, db.Get_Last_User_Used_a_Computer(PC(0).Id), FoundSoftware.NomeSoftware, FoundSoftware.VersioneSoftware, ManagementDate.EpochToDateTime(FoundSoftware.DatePC))
                                            End If
                                            listmanagedPc.Add(PC(0))
                                        End If
                                    Next
                                End If
                            Else
                                'Show pc where the user use his software (that is installed there)
                                listTarget = db.GetTarget(Sam.Id, p.cn)
                                If listTarget.Count > 0 Then
                                    For Each target As String In listTarget
                                        Dim user As CommonLibrary.ITAssetTool.DataType.ZALVAVIAUser() = db.GetUser(p.LU + target + p.bg, Nothing, Nothing, Nothing)
                                        ' The user's Id_Computer selects the machine that is
                                        ' checked for the installation.
                                        Dim pc As Computer() = db.GetComputer(p.Lv + user(0).Id_Computer + p.bg, True)
                                        Dim hasFound As Boolean = db.GetSoftwareInstalled(FoundSoftware.Id_Software, pc(0).Id)
                                        ' Duplicates are checked per user here, unlike the
                                        ' per-computer check in the branch above.
                                        If listmanagedUser.Contains(user(0)) = False Then
                                            If hasFound Then
                                                DatagridViewUserReportSam.Rows.Add(user(0).Id_Computer, user(0).Username, FoundSoftware.NomeSoftware, FoundSoftware.VersioneSoftware, ManagementDate.EpochToDateTime(FoundSoftware.DatePC))
                                            End If
                                            listmanagedUser.Add(user(0))
                                        End If
                                    Next
                                End If

                            End If
                        Next
                    Else
                        ' For an operating-system SAM, every p.ek target is listed whether or not
                        ' its system matches the filter.
                        Dim listTarget As List(Of String) = db.GetTarget(Sam.Id, p.ek)
                        For Each PC As String In listTarget
                            Dim Computer As Computer() = db.GetComputer(p.Lw + PC + p.bg, True)
                            ' Only the first operating-system record of the target computer is
                            ' shown.
                            Dim GetOsPC As DataType.ZALVAVIAOperatingSystem() = db.GetOs(p.LP & Computer(0).Id, Nothing)
                            DatagridViewUserReportSam.Rows.Add(Computer(0).ComputerName, db.Get_Last_User_Used_a_Computer(Computer(0).Id), GetOsPC(0).NameOS, GetOsPC(0).VersionOS, ManagementDate.EpochToDateTime(GetOsPC(0).OPSDate))
                            ' The row starts red and is switched to black below if the computer's
                            ' name is among the Id_Computer values of systems matching the filter.
                            ' For example, a target PC7 whose system does not match the filter
                            ' stays red.
                            DatagridViewUserReportSam.Rows(DatagridViewUserReportSam.Rows.Count - 1).DefaultCellStyle.ForeColor = Color.Red
                            ' This query does not depend on the target, so every pass of the loop
                            ' returns the same list.
                            Dim ListOs As DataType.ZALVAVIAOperatingSystem() = db.GetOs(Sam.Filter, Nothing)
                            For i As Integer = 0 To ListOs.Length - 1 Step 1
                                If ListOs(i).Id_Computer = Computer(0).ComputerName Then
                                    DatagridViewUserReportSam.Rows(DatagridViewUserReportSam.Rows.Count - 1).DefaultCellStyle.ForeColor = Color.Black
                                End If
                            Next
                        Next
                    End If
                Next

            End If
        End If
    End Sub

    ''' <summary>
    ''' The handler runs on both checking and unchecking RbCPU, and the mode buttons plus the expiry
    ''' and maintenance cost controls are reset either way.
    ''' </summary>
    Private Sub RadioButton13_CheckedChanged(sender As Object, e As EventArgs) Handles RbCPU.CheckedChanged
        If RbCPU.Checked Then
            NumericUpDown6.Enabled = True
        Else
            NumericUpDown6.Enabled = False
        End If

        ' Radio buttons are matched by their Text: the p.cn button is cleared and disabled, and
        ' the p.cj button is checked and enabled.
        For Each r As RadioButton In GroupBox13.Controls.OfType(Of RadioButton)()
            If r.Text = p.cn Then
                r.Checked = False
                r.Enabled = False
            End If
            If r.Text = p.cj Then
                r.Checked = True
                r.Enabled = True
            End If

        Next
        DateTimePicker2.Enabled = False
        tbMantenanceCostSam.Enabled = False
    End Sub

    ''' <summary>
    ''' Reloads the reference grid for the SAM selected by tbFilterSam and the mode radio buttons,
    ''' then sets which editing controls are usable.
    ''' </summary>
    Private Sub PopulateReference()
        DataGridViewReference.Rows.Clear()
        Button23.Enabled = True
        Dim count As Integer = 0
        Dim index As Integer = 0
        Dim mode As String = p.bg
        Dim typeM As String
        ' If several radio buttons are checked, the last one in control order wins; if none is
        ' checked, mode stays p.bg.
        For Each r As RadioButton In GroupBox13.Controls.OfType(Of RadioButton)()
            If r.Checked Then
                count += 1
                mode = r.Text
            End If
            index += 1
        Next
        typeM = p.bg
        ' Any mode other than p.cn, including p.bg, queries the SAM with type p.cj.
        If mode = p.cn Then
            typeM = p.cn
        Else
            typeM = p.cj
        End If
        ' Only the first matching SAM is used; if none matches, the grid stays empty and only the
        ' checks at the end of the method run.
        Dim Sam As List(Of SAM) = db.GetSAM(p.LV + Escape(tbFilterSam.Text) + p.Lv + typeM + p.bg, p.bg)
        If Sam.Count > 0 Then
            Dim list As List(Of Reference) = db.GetReference(p.LW & Sam(0).Id & p.bg)
            For Each ref As Reference In list
                DataGridViewReference.Rows.Add(ref.ContractNumber, ref.Qty, ref.PurcahaseCost, ref.MantenanceCost, ref.InvoiceReference, ref.Vendor, ManagementDate.EpochToDateTime(ref.Phurchase), ManagementDate.EpochToDateTime(ref.Expry), ref.Note, ref.NotCount)
            Next
            ' With no references the form goes to the add state: the inputs are disabled and
            ' cleared, and the saved-value fields are reset to match them.
            If list.Count = 0 Then
                GroupBox12.Enabled = True
                tbContractNumberSam.Enabled = False
                cbTypeReference.Enabled = False
                cbTypeReference.Items.Clear()
                CheckBox8.Enabled = False
                DateTimePicker1.Enabled = False
                DateTimePicker2.Enabled = False
                tbVendorSam.Enabled = False
                tbInvoiceReferenceSam.Enabled = False
                tbNoteReference.Enabled = False
                NumericUpDown4.Enabled = False
                btAddReference.Enabled = True
                tbContractNumberSam.Text = p.bg
                cbTypeReference.Text = p.bg
                tbPurchaseCostSam.Text = p.Lw
                tbMantenanceCostSam.Text = p.Lw
                NumericUpDown4.Value = 1
                tbVendorSam.Text = p.bg
                tbInvoiceReferenceSam.Text = p.bg
                tbNoteReference.Text = p.bg
                ' These fields hold the last saved values; clearing them here keeps them equal to
                ' the cleared controls.
                QtySam = 0
                DateAcqSam = Nothing
                DateexprySam = Nothing
                ContractSam = p.bg
                VendorSam = p.bg
                LicenceSam = p.bg
                NoteSam = p.bg
                NotCount = False
                PurchaseCostSam = p.Lw
                MantenanceCostSam = p.Lw
                tbPurchaseCostSam.Enabled = False
                tbMantenanceCostSam.Enabled = False
            Else
                GroupBox12.Enabled = False
                tbContractNumberSam.Enabled = True
                cbTypeReference.Enabled = True
                DateTimePicker1.Enabled = True
                ' A reference of type p.LD, unless TypeSam is p.lU, uses the purchase cost and no
                ' expiry date. Every other case uses the expiry date and maintenance cost. The
                ' cost box not named in the chosen branch keeps its previous Enabled state.
                If cbTypeReference.Text = p.LD And TypeSam <> p.lU Then
                    DateTimePicker2.Enabled = False
                    tbPurchaseCostSam.Enabled = True
                Else
                    DateTimePicker2.Enabled = True
                    tbMantenanceCostSam.Enabled = True
                End If
                CheckBox8.Enabled = True
                tbVendorSam.Enabled = True
                tbInvoiceReferenceSam.Enabled = True
                tbNoteReference.Enabled = True
                NumericUpDown4.Enabled = True
                btSaveReference.Enabled = True
                btDeleteReference.Enabled = True
            End If
        End If

        ' This runs even when no SAM matched, leaving only Add usable whenever the grid is empty.
        If DataGridViewReference.Rows.Count = 0 Then
            btSaveReference.Enabled = False
            btDeleteReference.Enabled = False
            btAddReference.Enabled = True
        End If
        ' An empty reference type disables both cost boxes, overriding the branch above.
        If cbTypeReference.Text = p.bg Then
            tbMantenanceCostSam.Enabled = False
            tbPurchaseCostSam.Enabled = False
        End If
    End Sub

    Private Sub btSaveReference_Click(sender As Object, e As EventArgs) Handles btSaveReference.Click
        ' The role is decrypted with the pippa key; the p.dk role gets a message and nothing is
        ' saved.
        If AES.AES_Decrypt(LoginForm.role, pippa) = p.dk Then
            MsgBox("Your license doesn't have editor version. You must upgrade a premium license to use this feature", vbOKOnly, p.dl)
        Else
            ' This local db shadows the form's db for the rest of the handler.
            Dim db As Database
            Dim DBConfig As ZALVAVIAConfig = DatabasePassword.GetInstance.GetConfig()

            ' True is passed to Database.GetInstance only when both an instance name and an SQL
            ' user are set; the configuration is then read again through the chosen database.
            If DBConfig.MSSqlIstance.ToString.Length > 0 AndAlso DBConfig.SQLUser.Length > 0 Then
                db = Database.GetInstance(True, DBConfig)
                DBConfig = db.GetConfig(False)
            Else
                db = Database.GetInstance(False, DBConfig)
                DBConfig = db.GetConfig(False)
            End If
            ' An invalid key opens RequestKey and stops the save. A valid key still needs a
            ' configuration with at least one of instance, password or user set.
            If VerificaKey(Key, True) Then
                If DBConfig.MSSqlIstance.Length = 0 AndAlso DBConfig.SQLPassword.Length = 0 AndAlso DBConfig.SQLUser.Length = 0 Then
                    MsgBox(p.Lk, vbOKOnly, p.dQ)
                    Exit Sub
                End If
            Else
                RequestKey.Show()
                Exit Sub
            End If

            ' Saving requires at least one entry in ListBox4.
            If ListBox4.Items.Count = 0 Then
                MsgBox(p.lY, vbOKOnly, p.dQ)
                Exit Sub
            End If
            If tbContractNumberSam.Text.Length > 0 Then
                ' Blank or non-numeric costs become 0 so the CDbl and CDec conversions below
                ' cannot fail. For example, "abc" is saved as 0.
                If tbPurchaseCostSam.Text = p.bg Or Not IsNumeric(tbPurchaseCostSam.Text) Then tbPurchaseCostSam.Text = 0
                If tbMantenanceCostSam.Text = p.bg Or Not IsNumeric(tbMantenanceCostSam.Text) Then tbMantenanceCostSam.Text = 0
                ' At least one of the two costs must be above zero, otherwise p.lz is shown.
                If CDbl(tbPurchaseCostSam.Text) > CDbl(0) Or CDbl(tbMantenanceCostSam.Text) > CDbl(0) Then
                    ' Like PopulateReference, this lookup uses the filter text and the type from
                    ' the mode radio buttons, and takes the first SAM found.
                    Dim mode As String = p.bg
                    For Each r As RadioButton In GroupBox13.Controls.OfType(Of RadioButton)()
                        If r.Checked Then mode = r.Text
                    Next
                    Dim typeM As String = If(mode = p.cn, p.cn, p.cj)
                    Dim Sam As List(Of SAM) = db.GetSAM(p.LV + Escape(tbFilterSam.Text) + p.Lv + typeM + p.bg, p.bg)
                    If Sam.Count = 0 Then Exit Sub
                    ' The contract number is unique within a SAM: a count of 0 means add, and
                    ' anything else means overwrite.
                    Dim resultReference As Integer = db.AlreadyExist(TableList.Reference, p.Lx & Sam(0).Id & p.lZ & Escape(tbContractNumberSam.Text) & p.bg, Nothing, Nothing)
                    ' A positive maintenance cost needs a start date strictly before the expiry.
                    ' For example, 1 March to 1 March is rejected.
                    If CDbl(tbMantenanceCostSam.Text) > CDbl(0) And DateTimePicker1.Value >= DateTimePicker2.Value Then
                        MsgBox(p.lx, vbOKOnly, p.dQ)
                        Exit Sub
                    End If

                    If resultReference = 0 Then
                        ' A p.LD reference stores only the purchase cost and passes p.bg for
                        ' maintenance; every other type stores only the maintenance cost.
                        If cbTypeReference.Text = p.LD Then
                            db.AddReference(Sam(0).Id, NumericUpDown4.Value, DateTimePicker1.Value, DateTimePicker2.Value, tbContractNumberSam.Text, tbVendorSam.Text, tbPurchaseCostSam.Text, p.bg, tbNoteReference.Text, tbInvoiceReferenceSam.Text, CheckBox8.Checked)
                            tbMantenanceCostSam.Enabled = False
                        Else
                            db.AddReference(Sam(0).Id, NumericUpDown4.Value, DateTimePicker1.Value, DateTimePicker2.Value, tbContractNumberSam.Text, tbVendorSam.Text, p.bg, tbMantenanceCostSam.Text, tbNoteReference.Text, tbInvoiceReferenceSam.Text, CheckBox8.Checked)
                            tbPurchaseCostSam.Enabled = False
                        End If
                    Else
                        ' The overwrite passes ContractSam, the last saved contract number,
                        ' together with the new values, and both costs have commas replaced by
                        ' dots.
                        If MsgBox(p.ly, vbYesNo) = vbYes Then
                            db.UpdateReference(Sam(0).Id, NumericUpDown4.Value, DateTimePicker1.Value, DateTimePicker2.Value, tbContractNumberSam.Text, tbVendorSam.Text, tbPurchaseCostSam.Text.Replace(",", "."), tbMantenanceCostSam.Text.Replace(",", "."), tbNoteReference.Text, tbInvoiceReferenceSam.Text, ContractSam, CheckBox8.Checked)
                        Else
                            ' Declining skips the saved-value update, the reload and the button
                            ' re-enabling, so the form stays exactly as edited.
                            GoTo jump
                        End If
                    End If
                    ' These fields are the baseline that later edits are compared against when the
                    ' grid selection changes.
                    QtySam = NumericUpDown4.Value
                    DateAcqSam = DateTimePicker1.Value
                    DateexprySam = DateTimePicker2.Value
                    ContractSam = tbContractNumberSam.Text
                    VendorSam = tbVendorSam.Text
                    LicenceSam = tbInvoiceReferenceSam.Text
                    NoteSam = tbNoteReference.Text
                    PurchaseCostSam = CDec(tbPurchaseCostSam.Text)
                    MantenanceCostSam = CDec(tbMantenanceCostSam.Text)
                    NotCount = CheckBox8.Checked
                    ' The reload also resets the editing controls for the new grid contents.
                    PopulateReference()
                Else
                    MsgBox(p.lz, vbOKOnly, p.dQ)
                End If
            Else
                MsgBox(p.lA, vbOKOnly, p.dQ)

            End If
            ' Reached after a save and after either validation message, so Delete and Add become
            ' usable in all those cases.
            btDeleteReference.Enabled = True
            btAddReference.Enabled = True
        End If
jump:
    End Sub

    Private Sub NumericUpDown4_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown4.ValueChanged
        ' Any quantity change, including one made while loading a row, makes Save usable again.
        btSaveReference.Enabled = True
    End Sub

    Private Sub DataGridView3_SelectionChanged(sender As Object, e As EventArgs) Handles DataGridViewReference.SelectionChanged
        ' When VariazioneCampoReference reports unsaved edits, Yes loads the newly selected row
        ' and discards them. No selects again the row whose contract number matches the text box.
        If VariazioneCampoReference() Then
            Dim result As Integer = MsgBox(p.LE, vbYesNo, p.lb)
            If result = vbYes Then
                DataGridViewReference_changer()
                btDeleteReference.Enabled = True
                btAddReference.Enabled = True
            Else
                Dim index As Integer = 0
                For Each row As Object In DataGridViewReference.Rows
                    If row.Cells(0).Value = tbContractNumberSam.Text Then
                        ' Selecting the row again raises SelectionChanged once more; this flag
                        ' makes that call skip loading the row, so the edited values stay in the
                        ' fields.
                        ReferenceUndo = True
                        DataGridViewReference.Rows(index).Selected = True
                        Exit Sub
                    End If
                    index += 1
                Next
            End If
        Else
            ' Without pending edits the selected row is loaded, unless the flag is set by the undo
            ' above, in which case it is only cleared.
            If ReferenceUndo = False Then
                DataGridViewReference_changer()
            Else
                ReferenceUndo = False
            End If
        End If
    End Sub
End Class
