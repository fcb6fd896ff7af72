Imports CommonLibrary
Imports CommonLibrary.ITAssetTool
Imports CommonLibrary.ITAssetTool.DataType

Partial Public Class FormServer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Supplies the ZALVAVIAConfig that is read again on every save, before anything is written.
    ''' </summary>
    Dim dbpw As DatabasePassword
    Public Key As String
    ''' <summary>
    ''' Targets gathered for the rule being saved, keyed by integer. Button24_Click checks the last
    ''' value of the first entry to choose between the EJECTED and ANY_MATCH target flags, then
    ''' passes the whole dictionary to AddTargetIfNotExists. When the dictionary is empty, saving a
    ''' software rule removes all of its targets instead.
    ''' </summary>
    Public lista_target As Dictionary(Of Integer, List(Of String))
    ''' <summary>
    ''' Row index of the SamSoftware current row, captured in Listbox4_changer only when every cell
    ''' of that grid is selected.
    ''' </summary>
    Public indexsam_software As Integer
    ''' <summary>
    ''' While True, changing the ListBox4 selection asks for confirmation. A save sets it to False,
    ''' and so does confirming a switch away from a rule being created.
    ''' </summary>
    Public SAMCreation As Boolean
    ''' <summary>
    ''' NameSam, DescSam, TypeSam, CoreSam, Multiplier and Mode_ck form a snapshot of the rule last
    ''' loaded or saved, refreshed after every load and save. NameSam is used to put the ListBox4
    ''' selection back when the user declines a switch.
    ''' </summary>
    Public NameSam As String
    Public DescSam As String
    Public TypeSam As String
    Public CoreSam As String
    Public Multiplier As String
    Public Mode_ck As String
    ''' <summary>
    ''' Set just before ListBox4_SelectedIndexChanged reselects the previous rule in code. The event
    ''' raised by that reselection is then swallowed once, instead of prompting again or reloading.
    ''' Listbox4_changer clears it.
    ''' </summary>
    Dim SamUndo As Boolean
    ''' <summary>
    ''' Shared, so every FormServer instance sees the filter of the rule last loaded or saved.
    ''' </summary>
    Public Shared FilterSam As String

    ''' <summary>
    ''' Flips the current exclusion row between INCLUSION and EXCLUSION and reloads the grid. Column
    ''' 0 holds the scope passed to UpdateExclusion and column 1 holds the status. Rows whose status
    ''' is neither value are left untouched.
    ''' </summary>
    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click
        ' Operators are refused. The role is kept encrypted in LoginForm.role and compared only
        ' after decrypting it.
        If AES.AES_Decrypt(LoginForm.role, pippa) = Role.Operator Then
            MsgBox(My.Resources.NOT_AUTORIZED, vbOKOnly, My.Resources.INVALID_PRIVILEGE)
            Exit Sub
        End If

        ' A filter longer than 7 characters must be present before any exclusion change. This is
        ' the same threshold Button24_Click uses to treat a filter as entered.
        If (TextBox3.Text.Length > 7) Then
            ' ExclusionDatagrid must have a current row with non-empty cells, since both values
            ' are read from it directly; with no current row nothing is changed.
            If ExclusionDatagrid.CurrentRow Is Nothing Then Exit Sub
            Dim nomeesclusion As String = ExclusionDatagrid.Rows(ExclusionDatagrid.CurrentRow.Index).Cells(1).Value.ToString()
            Dim scope As String = ExclusionDatagrid.Rows(ExclusionDatagrid.CurrentRow.Index).Cells(0).Value.ToString()

            If nomeesclusion = My.Resources.INCLUSION Or nomeesclusion = My.Resources.EXCLUSION Then
                ' Example: a row showing INCLUSION is written back as EXCLUSION, and a row showing
                ' EXCLUSION is written back as INCLUSION.
                Dim new_status As String = My.Resources.INCLUSION
                If nomeesclusion = My.Resources.INCLUSION Then
                    new_status = My.Resources.EXCLUSION
                End If
                db.UpdateExclusion(scope, new_status, scope)
                ' The grid is refilled from the database so the toggled status is what the user
                ' sees.
                PopulatingExclusion(My.Resources.TUTI)
            End If
        Else
            MsgBox(My.Resources.FILTER_MISSING, vbOKOnly, My.Resources.SAM_EDITING)
        End If
    End Sub

    ''' <summary>
    ''' Saves the rule shown in the form. It checks role, rule name, licence key, SQL settings and
    ''' filter, then reads the three radio groups. It inserts a new rule or updates the existing one
    ''' with the same name. Finally it rebuilds the rule's targets against the software or operating
    ''' systems its filter matches.
    ''' </summary>
    Private Sub Button24_Click(sender As Object, e As EventArgs) Handles Button24.Click
        If AES.AES_Decrypt(LoginForm.role, pippa) = Role.Operator Then
            MsgBox(My.Resources.NOT_AUTORIZED, vbOKOnly, My.Resources.INVALID_PRIVILEGE)
            Exit Sub
        End If

        If Trim(tbNameRuleSam.Text.Length()) = 0 Then
            MsgBox(My.Resources.EMPTY_RULE_NAME, vbOKOnly, My.Resources.SAM_EDITING)
            Exit Sub

        End If
        Dim conf As ZALVAVIAConfig = dbpw.GetConfig()

        ' The key from the config is decrypted and checked by VerificaKey before any rule is
        ' written; an invalid key ends the save.
        Key = AES.AES_Decrypt(conf.KEY, pippa)
        If VerificaKey(Key, True) = True Then
            ' SQL settings count as missing only when instance, password and user are all empty;
            ' any one of them being set lets the save continue.
            If conf.MSSqlIstance.Length = 0 And conf.SQLPassword.Length = 0 And conf.SQLUser.Length = 0 Then
                MsgBox(My.Resources.SQLCONF_ERROR, vbOKOnly, My.Resources.SAM_EDITING)
                Exit Sub
            End If
        Else
            MsgBox(My.Resources.LICENSE_INVALID, vbOKOnly, My.Resources.SAM_EDITING)
            Exit Sub
        End If

        ' The lower-cased filter must contain the OS_TYPE or SOFTWARE resource text, otherwise the
        ' save stops before the length checks below.
        If Not tbFilterSam.Text.ToLower.Contains(My.Resources.OS_TYPE) And Not tbFilterSam.Text.ToLower.Contains(My.Resources.SOFTWARE) Then
            MsgBox(My.Resources.ERROR_WILDCARD1, vbOKOnly, My.Resources.SAM_EDITING)
            Exit Sub
        End If


        If tbFilterSam.Text.Length() > 7 Then 'filtro inserito
            If tbNameRuleSam.Text.Length() > 5 Then 'regola inserita
                Dim checkedCount As Integer = 0
                Dim index As Integer = 0
                Dim checkedMode As String = My.Resources.TUTI
                ' GroupBox13 holds the match mode. The text of the last checked button wins, and
                ' with none checked checkedMode keeps its default.
                For Each rb As RadioButton In GroupBox13.Controls.OfType(Of RadioButton)()
                    If rb.Checked Then
                        checkedCount = checkedCount + 1
                        checkedMode = rb.Text
                    End If

                    index = index + 1

                Next

                Dim mode As String = My.Resources.TUTI
                ' Only ANY_MATCH is kept as it is. Any other mode text, including no selection at
                ' all, is saved as EXACT_MATCH.
                If checkedMode = My.Resources.ANY_MATCH Then
                    mode = My.Resources.ANY_MATCH
                Else
                    mode = My.Resources.EXACT_MATCH
                End If

                Dim count_mult As Integer = 0
                Dim index_mult As Integer = 0
                Dim Mult As String = My.Resources.TUTI
                Dim lista_sam As New List(Of SAM)
                ' GroupBox12 holds the licence type. Its checked text becomes both Mult and
                ' TypeSam, and with no button checked the save stops below.
                For Each m As RadioButton In GroupBox12.Controls.OfType(Of RadioButton)()
                    If m.Checked Then
                        count_mult = count_mult + 1
                        Mult = m.Text
                        TypeSam = Mult
                    End If

                    index_mult = index_mult + 1

                Next

                If count_mult = 0 Then

                    MsgBox(My.Resources.ERROR_TYPE_SAM, vbOKOnly, My.Resources.SAM_EDITING)
                    Exit Sub
                Else
                    Try

                        SAMCreation = False
                        Dim insert_cal_multiplier As Integer = 1
                        Dim index_cal_multiplier As Integer = 0
                        Dim multiplier_ck As String = My.Resources.TUTI
                        Dim count_cal_multiplier As Integer = 0

                        ' GroupBox15 holds the way the multiplier is calculated; the text of the
                        ' checked button becomes multiplier_ck.
                        For Each cm As RadioButton In GroupBox15.Controls.OfType(Of RadioButton)()
                            If cm.Checked Then
                                index_cal_multiplier = index_cal_multiplier + 1
                                multiplier_ck = cm.Text
                            End If

                            count_cal_multiplier = count_cal_multiplier + 1

                        Next

                        Dim multiplierValue As String = My.Resources.TUTI
                        ' Only the named-user licence stores the NumericUpDown6 count as
                        ' multiplierValue. For every other type the control is reset to 1 and
                        ' multiplierValue keeps its default.
                        If Mult = My.Resources.LICENSE_NAMED_USER Then
                            multiplierValue = NumericUpDown6.Value
                        Else
                            NumericUpDown6.Value = 1
                        End If

                        For Each rb As RadioButton In GroupBox13.Controls.OfType(Of RadioButton)()
                            If rb.Checked Then
                                checkedMode = rb.Text
                            End If
                        Next
                        ' Maps the chosen kind to the stored integer. Per computer stores
                        ' NumericUpDown5, for example 4. The actual-multiplier choice stores 0,
                        ' per user stores 1, and no choice keeps 1. Listbox4_changer reverses this
                        ' mapping: 0 is actual, 1 is per user and above 1 is per computer.
                        If multiplier_ck = My.Resources.CALCULATE_MULTIPLIER_PER_COMPUTER Then
                            insert_cal_multiplier = Convert.ToInt32(NumericUpDown5.Value)
                        End If
                        If multiplier_ck = My.Resources.LICENSE_ACTUAL_MULTIPLIER Then 'Non so piu cosa sia questo blocco
                            insert_cal_multiplier = 0
                        End If
                        If multiplier_ck = My.Resources.CALCULATE_MULTIPLIER_PER_USER Then
                            insert_cal_multiplier = 1
                        End If

                        ' The rule name is the lookup key, with quotes doubled by Escape. A result
                        ' of 0 means a new rule; any other value is passed on to UpdateSAM.
                        ' lista_sam keeps the stored row from before the update, so its mode can
                        ' be compared afterwards.
                        Dim already As Integer = db.AlreadyExist(TableList.SAM, My.Resources.REGOLA_SAM + Escape(tbNameRuleSam.Text) + My.Resources.Quote, Nothing, Nothing)
                        lista_sam = db.GetSAM(My.Resources.SAM_BY_NAME + Escape(tbNameRuleSam.Text) + My.Resources.Quote, My.Resources.TUTI)
                        If already = 0 Then 'nuova insert con check rule sam

                            Dim doppio As Boolean = False
                            ' doppio is True when the filter contains OS_TYPE_KEY. It is passed to
                            ' AddSAM together with the filter, name, description, type, multiplier
                            ' values and mode.
                            If tbFilterSam.Text.Contains(My.Resources.OS_TYPE_KEY) Then doppio = True
                            db.AddSAM(tbFilterSam.Text, CheckBox7.Checked, tbNameRuleSam.Text, doppio, TextBox6.Text, Mult, insert_cal_multiplier, multiplierValue, mode) 'check anche isOs
                            Dim ctrl As New List(Of SAM)
                            ' The rule names are reloaded grouped and ordered by post, so ListBox4
                            ' shows each name once and in order.
                            ctrl = db.GetSAM(My.Resources.TUTI, "SELECT post FROM {0} Group By post Order by post asc")
                            ListBox4.Items.Clear()
                            For Each sam_ck As SAM In ctrl
                                ListBox4.Items.Add(sam_ck.Name)
                            Next


                            ' The snapshot is filled before the new rule is selected, because
                            ' setting SelectedIndex raises ListBox4_SelectedIndexChanged, which
                            ' reads these fields and may prompt or reload.
                            Mode_ck = checkedMode
                            FilterSam = tbFilterSam.Text

                            NameSam = tbNameRuleSam.Text
                            DescSam = TextBox6.Text
                            TypeSam = Mult
                            CoreSam = NumericUpDown6.Value
                            Multiplier = multiplier_ck
                            Dim i As Integer = 0
                            For Each sam_item In ListBox4.Items
                                If sam_item = tbNameRuleSam.Text Then
                                    ListBox4.SelectedIndex = i
                                    Exit For
                                End If
                                i = i + 1
                            Next
                            ' The reference group is enabled once the rule exists in the database.
                            GroupBoxReference.Enabled = True
                        Else 'già esistente
                            ' An existing name that GetSAM cannot return aborts with a generic
                            ' error, because the mode comparison below needs lista_sam(0).
                            If lista_sam.Count = 0 Then
                                MsgBox(My.Resources.ERRORE_COMPLETAMENTE_GENERICO, vbOKOnly, My.Resources.SAM_EDITING)
                                Exit Sub
                            End If

                            db.UpdateSAM(tbFilterSam.Text, CheckBox7.CheckState, tbNameRuleSam.Text, TextBox6.Text, Mult, insert_cal_multiplier, multiplierValue, mode, already)
                            'confronto e cancello target se modificato
                            If mode <> lista_sam(0).Mode Then
                                ' Targets depend on the match mode. A mode change therefore
                                ' deletes the stored targets for that rule id and empties the
                                ' grid. The comparison uses the mode read before UpdateSAM ran.
                                db.DeleteTargetSAM(lista_sam(0).Id)
                                TargetDatagridSam.Rows.Clear()
                            End If
                        End If

                        ' The snapshot is refreshed for both new and existing rules, so later
                        ' selection changes compare against what was just saved.
                        FilterSam = tbFilterSam.Text
                        NameSam = tbNameRuleSam.Text
                        DescSam = TextBox6.Text
                        TypeSam = Mult
                        CoreSam = NumericUpDown6.Value
                        Multiplier = multiplier_ck
                        Mode_ck = mode
                        ' The rule is read again by name, so the id and OS flag of a just-inserted
                        ' rule are known.
                        lista_sam = db.GetSAM("post = '" + Escape(tbNameRuleSam.Text) + My.Resources.Quote, My.Resources.TUTI)
                        If Not CBool(lista_sam(0).OS) Then 'SOFTWARE

                            ' Every installed software record matching the filter is passed along,
                            ' so targets are applied across all of them.
                            Dim All_software As Software() = db.GetSoftware(tbFilterSam.Text, Nothing, Nothing, False)

                            ' When targets were gathered they are added if not already present;
                            ' without any, every target of this rule is removed for the matched
                            ' software.
                            If lista_target.Count() > 0 Then 'c'è inserimento target nella regola
                                Dim flag As String = My.Resources.TUTI

                                If lista_target.Count() > 0 Then
                                    ' Only the first entry is examined, since both branches leave
                                    ' the loop. Within it the last value decides. Example: values
                                    ' "12" and "37" end on 37, which is numeric, so the flag is
                                    ' EJECTED. A username fails Int, stays a string and gives
                                    ' ANY_MATCH. An empty list leaves Nothing, which IsNumeric
                                    ' treats as non-numeric.
                                    For Each kvp As KeyValuePair(Of Integer, List(Of String)) In lista_target
                                        Dim valeurFin As Object = Nothing
                                        For Each Val As String In kvp.Value
                                            Try
                                                valeurFin = Int(Val)
                                            Catch ex As Exception
                                                valeurFin = Val
                                            End Try
                                        Next
                                        If IsNumeric(valeurFin) Then
                                            flag = My.Resources.EJECTED
                                            Exit For

                                        Else
                                            flag = My.Resources.ANY_MATCH
                                            Exit For
                                        End If
                                    Next
                                    db.AddTargetIfNotExists(lista_sam(0).Id, All_software, Escape(flag), lista_target, lista_sam(0).OS)
                                End If

                            Else
                                db.RemoveAllTarget(lista_sam(0).Id, All_software)
                            End If

                        Else 'OS
                            ' For operating system rules the id comes from a lookup by the rule
                            ' name, and targets are always added with the EJECTED flag
                            ' against the matching OS records.
                            Dim lista_sam_tmp As List(Of SAM) = db.GetSAM("post = '" + Escape(tbNameRuleSam.Text) + My.Resources.Quote, My.Resources.TUTI)
                            Dim All_software As ZALVAVIAOperatingSystem() = db.GetOs(tbFilterSam.Text, Nothing)
                            db.AddTargetIfNotExists(lista_sam_tmp(0).Id, All_software, My.Resources.EJECTED, lista_target, lista_sam(0).OS)

                        End If


                        ' Holders can be added only after a save has reached this point.
                        btAddHolder.Enabled = True

                    Catch ex As Exception
                        ' Any failure during the save is reported with the full exception text;
                        ' earlier database writes in this attempt are not undone here.
                        MsgBox(My.Resources.ERROR_SAM + ex.ToString, vbOKOnly, My.Resources.SAM_EDITING)
                    End Try
                End If

            Else
                MsgBox(My.Resources.COMPILED_RULE_NAME, vbOKOnly, My.Resources.SAM_EDITING)
                Exit Sub

            End If
        Else
            MsgBox(My.Resources.COMPILED_FILTER, vbOKOnly, My.Resources.SAM_EDITING)
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Doubles single quotes so names and filters can sit inside quoted SQL literals; Nothing is
    ''' returned unchanged. Example: O'Brien becomes O''Brien.
    ''' </summary>
    Private Function Escape(str As String) As String
        If str Is Nothing Then
            Return str
        End If

        Return str.Replace("'", "''")
    End Function

    ''' <summary>
    ''' Loads the rule named by the ListBox4 text into the form. It fills the fields and radio
    ''' groups, the snapshot fields, the software or OS rows matched by the filter and the target
    ''' grid, then calls PopulateReference. Any exception ends the load with a message, possibly with the
    ''' form only partly filled.
    ''' </summary>
    Private Sub Listbox4_changer()
        ' Clears the reselection guard so the next selection change is handled normally.
        SamUndo = False
        Dim listasam As New List(Of SAM)
        listasam = db.GetSAM("post Like '" + Escape(ListBox4.Text) + My.Resources.QUOTE_FINE, My.Resources.TUTI)
        ' The current SamSoftware row is remembered only when every cell is selected; a missing
        ' current row is ignored.
        If SamSoftware.Rows.Count > 0 And SamSoftware.AreAllCellsSelected(True) = True Then
            Try
                indexsam_software = SamSoftware.CurrentRow.Index
            Catch ex As Exception
            End Try
        End If
        Try
            If listasam.Count > 0 Then
                tbFilterSam.Text = listasam(0).Filter
                CheckBox7.Checked = listasam(0).Status
                tbNameRuleSam.Text = listasam(0).Name
                TextBox6.Text = listasam(0).Description
                ' A core equal to the TUTI resource value is shown as 1 rather than parsed.
                If Trim(listasam(0).Core) <> My.Resources.TUTI Then
                    NumericUpDown6.Value = listasam(0).Core
                Else
                    NumericUpDown6.Value = 1
                End If
                TargetDatagridSam.Rows.Clear()

                ' Each radio group is restored by matching button text to the stored value, so
                ' renaming a button's text breaks the match.
                For Each rb As RadioButton In GroupBox12.Controls.OfType(Of RadioButton)()

                    If rb.Text = listasam(0).Type Then rb.Checked = True

                Next


                For Each rb As RadioButton In GroupBox13.Controls.OfType(Of RadioButton)()

                    If rb.Text = listasam(0).Mode Then
                        rb.Checked = True
                        Mode_ck = rb.Text
                    End If
                Next

                ' The stored integer is mapped back to a radio choice: 0 is actual, 1 is per user
                ' and above 1 is per computer, so 4 selects per computer. Buttons whose text
                ' differs copy the stored number into NumericUpDown5 until the match is found. A
                ' stored TUTI value selects nothing.
                For Each rb As RadioButton In GroupBox15.Controls.OfType(Of RadioButton)()
                    Dim multi_ck As String = My.Resources.TUTI
                    If listasam(0).Multiplier <> My.Resources.TUTI Then
                        If CInt(listasam(0).Multiplier) = 0 Then 'ACTUAL ALWAYS 0
                            multi_ck = My.Resources.LICENSE_ACTUAL_MULTIPLIER
                        End If
                        If CInt(listasam(0).Multiplier) = 1 Then 'ONE PER USER ALWAYS 1
                            multi_ck = My.Resources.CALCULATE_MULTIPLIER_PER_USER
                        End If
                        If CInt(listasam(0).Multiplier) > 1 Then 'ONE PER COMPUTER ALWAYS >1
                            multi_ck = My.Resources.CALCULATE_MULTIPLIER_PER_COMPUTER
                        End If

                        If rb.Text = multi_ck Then
                            rb.Checked = True
                            Multiplier = rb.Text
                            Exit For
                        Else
                            NumericUpDown5.Text = listasam(0).Multiplier
                        End If
                    Else
                        multi_ck = My.Resources.CALCULATE_MULTIPLIER_PER_USER

                    End If


                Next
                FilterSam = tbFilterSam.Text
                NameSam = tbNameRuleSam.Text
                DescSam = TextBox6.Text
                TypeSam = listasam(0).Type
                CoreSam = NumericUpDown6.Value

                ' Columns are rebuilt on every load, because the target grid shows either computer
                ' columns or user columns.
                TargetDatagridSam.Columns.Clear()
                TargetDatagridSam.Rows.Clear()
                ' Targets are looked up with ANY_MATCH first and, if there are none, with EJECTED,
                ' the two flags Button24_Click writes.
                Dim listaTarget As List(Of String) = db.GetTarget(listasam.Item(0).Id, My.Resources.ANY_MATCH)
                If listaTarget.Count() = 0 Then
                    listaTarget = db.GetTarget(listasam.Item(0).Id, My.Resources.EJECTED)
                End If
                If Not CBool(listasam(0).OS) Then 'SE è DI TIPO SOFTWARE

                    ' Software rows show name, vendor and version for every record the filter
                    ' matches.
                    Dim software_all As Software() = db.GetSoftware(tbFilterSam.Text, Nothing, Nothing, False)
                    If software_all.Length > 0 Then
                        SamSoftware.Rows.Clear()
                        For Each softwareEntry As Software In software_all
                            SamSoftware.Rows.Add(softwareEntry.NomeSoftware, softwareEntry.Vendor, softwareEntry.VersioneSoftware)
                        Next
                        If SamSoftware.Rows.Count > 0 Then
                            SamSoftware.Rows(SamSoftware.RowCount - 1).Selected = True
                        End If
                    End If

                Else 'SE è DI TIPO OS
                    ' OS rows are kept unique by version. For example, three records with versions
                    ' A, A and B give two rows, each with ALL in the vendor column.
                    Dim os_all As ZALVAVIAOperatingSystem() = db.GetOs(tbFilterSam.Text, Nothing)
                    SamSoftware.Rows.Clear()
                    Dim listedVersions As New List(Of String)
                    If os_all.Length > 0 Then

                        For Each osEntry As ZALVAVIAOperatingSystem In os_all
                            If listedVersions.Contains(osEntry.VersionOS) = False Then
                                SamSoftware.Rows.Add(osEntry.NameOS, My.Resources.ALL, osEntry.VersionOS)
                                listedVersions.Add(osEntry.VersionOS)
                            End If

                        Next
                        If SamSoftware.Rows.Count > 0 Then
                            SamSoftware.Rows(SamSoftware.RowCount - 1).Selected = True
                        End If
                    End If

                End If
                ' The last row is selected so the most recent entry is the one shown.
                If SamSoftware.RowCount > 0 Then
                    SamSoftware.Rows(SamSoftware.RowCount - 1).Selected = True 'ultimo elemento visualizzato
                End If

                If listaTarget.Count > 0 Then
                    ' Only the first target decides the layout: a numeric value means computer
                    ' ids, anything else means usernames.
                    If IsNumeric(listaTarget.Item(0)) Then ' se la lista è composta da ID computer, già inseriti nel db senza quelli da escludere

                        TargetDatagridSam.Columns.Add(My.Resources.NAME, My.Resources.NAME)
                        TargetDatagridSam.Columns.Add(My.Resources.PRODUCER_NAME, My.Resources.PRODUCER_NAME)
                        TargetDatagridSam.Columns.Add(My.Resources.MODEL_COMP, My.Resources.MODEL_COMP)
                        TargetDatagridSam.Columns.Add(My.Resources.CPU_ARCHITECTURE_NAME, My.Resources.CPU_ARCHITECTURE_NAME)
                        TargetDatagridSam.Columns.Add(My.Resources.PHYSICAL_MEMORY, My.Resources.PHYSICAL_MEMORY)
                        TargetDatagridSam.Columns.Add(My.Resources.SERIAL, My.Resources.SERIAL)

                        TargetDatagridSam.RowsDefaultCellStyle.BackColor = Color.Azure
                        TargetDatagridSam.AlternatingRowsDefaultCellStyle.BackColor = Color.White
                        TargetDatagridSam.RowsDefaultCellStyle.SelectionBackColor = Color.SkyBlue

                        ' check_dupli keeps each computer id once, so two targets that resolve to
                        ' the same computer give a single row; ids with no matching computer are
                        ' skipped.
                        Dim check_dupli As New List(Of String)
                        For Each intero In listaTarget
                            Dim computer_detail_target As Computer() = db.GetComputer(My.Resources.ID_COMPUTER_SSS + Escape(intero) + Chr(39), True)
                            If computer_detail_target.Length > 0 Then
                                If Not check_dupli.Contains(DirectCast(computer_detail_target(0), DbRecord).Id) Then
                                    check_dupli.Add(DirectCast(computer_detail_target(0), DbRecord).Id)
                                    TargetDatagridSam.Rows.Add(computer_detail_target(0).ComputerName, computer_detail_target(0).Manufacturer, computer_detail_target(0).Model, computer_detail_target(0).SystemType, Convert.ToInt64(computer_detail_target(0).PhisycalMemory), computer_detail_target(0).Serial)
                                End If
                            End If
                        Next
                    Else ' se la lista è composta da id Utente

                        TargetDatagridSam.Columns.Add(My.Resources.NAME, My.Resources.NAME)
                        TargetDatagridSam.Columns.Add(My.Resources.USERNAME, My.Resources.USERNAME)
                        TargetDatagridSam.Columns.Add(My.Resources.DOMAIN_NAME, My.Resources.DOMAIN_NAME)
                        TargetDatagridSam.Columns.Add(My.Resources.ROLE_DOMAIN, My.Resources.ROLE_DOMAIN)
                        TargetDatagridSam.Columns.Add(My.Resources.IP, My.Resources.IP)

                        TargetDatagridSam.RowsDefaultCellStyle.BackColor = Color.Azure
                        TargetDatagridSam.AlternatingRowsDefaultCellStyle.BackColor = Color.White
                        TargetDatagridSam.RowsDefaultCellStyle.SelectionBackColor = Color.SkyBlue

                        For Each intero In listaTarget
                            ' Users are looked up by username and skipped when not found. The
                            ' first column shows Id_Computer under the NAME header.
                            Dim user_detail_target As ZALVAVIAUser() = db.GetUser(My.Resources.USERNAME_SSS + Escape(intero) + Chr(39), Nothing, Nothing, Nothing)
                            If user_detail_target.Count > 0 Then
                                TargetDatagridSam.Rows.Add(user_detail_target(0).Id_Computer, user_detail_target(0).Username, user_detail_target(0).Domain, user_detail_target(0).DomainRole, user_detail_target(0).IP)
                            End If
                        Next


                    End If
                End If
                ' References are populated only after the target grid is filled, and only when the
                ' rule was found.
                PopulateReference()
            End If
        Catch ex As Exception
            MsgBox(My.Resources.ERRORE_COMPLETAMENTE_GENERICO + ex.ToString, vbOKOnly, My.Resources.SAM_EDITING)
        End Try
    End Sub

    ''' <summary>
    ''' Guards switching between rules. When a new rule is pending or VariazioneCampoSam returns
    ''' True, the user must confirm before the form is reloaded. Declining reselects the item equal
    ''' to NameSam with SamUndo set. The event raised by that reselection is then consumed without a
    ''' prompt or reload.
    ''' </summary>
    Private Sub ListBox4_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox4.SelectedIndexChanged
        If SAMCreation = True Or VariazioneCampoSam() = True Then

            If Not SamUndo Then
                Dim dialogo As New MsgBoxResult
                dialogo = MsgBox(My.Resources.CONFIRM_VALUE_CONFLICT_SAM, MsgBoxStyle.YesNo, My.Resources.BOX_WARN_CONFIRM)
                If dialogo = MsgBoxResult.Yes Then
                    Listbox4_changer()
                    btAddHolder.Enabled = True
                    ' Confirming while a rule is being created abandons the creation and
                    ' re-enables the reference group.
                    If SAMCreation = True Then
                        GroupBoxReference.Enabled = True
                        SAMCreation = False
                    End If


                Else

                    ' If NameSam is not in the list, nothing is reselected and the new item stays
                    ' selected without loading.
                    Dim itemIndex As Integer = 0
                    For Each binaccia As String In ListBox4.Items
                        If binaccia = NameSam Then
                            SamUndo = True
                            ListBox4.SelectedIndex = itemIndex
                            Exit For
                        End If
                        itemIndex = itemIndex + 1
                    Next

                End If
            Else
                ' This call is the echo of a reselection made in code, so the guard is reset and
                ' nothing is loaded.
                SamUndo = False
            End If

        Else
            ' With nothing pending, a selection change loads the rule directly, unless it is the
            ' echo of a reselection made in code.
            If Not SamUndo Then
                Listbox4_changer()
            Else
                SamUndo = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Every licence-type button calls Change_type on CheckedChanged. That event fires for the
    ''' button being cleared and for the one being checked, so each switch runs Change_type twice.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RbPerpetual.CheckedChanged
        Change_type()
    End Sub
    Private Sub RadioButton5_CheckedChanged(sender As Object, e As EventArgs) Handles RbNodeLocked.CheckedChanged
        Change_type()
    End Sub
    Private Sub RadioButton9_CheckedChanged(sender As Object, e As EventArgs) Handles RbFPP.CheckedChanged
        Change_type()
    End Sub
    Private Sub RadioButton6_CheckedChanged(sender As Object, e As EventArgs) Handles RbOEM.CheckedChanged
        Change_type()
    End Sub
    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RbClientAccess.CheckedChanged
        Change_type()
    End Sub
    Private Sub RadioButton4_CheckedChanged(sender As Object, e As EventArgs) Handles RbNamedUser.CheckedChanged
        Change_type()
    End Sub
    Private Sub RadioButton8_CheckedChanged(sender As Object, e As EventArgs) Handles RbConcurred.CheckedChanged
        Change_type()
    End Sub
    Private Sub RadioButton3_CheckedChanged(sender As Object, e As EventArgs) Handles RbSubscriprion.CheckedChanged
        Change_type()
    End Sub
    Private Sub RadioButton7_CheckedChanged(sender As Object, e As EventArgs) Handles RbVolumeLicence.CheckedChanged
        Change_type()
    End Sub
    ''' <summary>
    ''' RadioButton3 is wired the same way as the named licence-type buttons above.
    ''' </summary>
    Private Sub RadioButton3_CheckedChanged_1(sender As Object, e As EventArgs) Handles RadioButton3.CheckedChanged
        Change_type()
    End Sub
End Class
