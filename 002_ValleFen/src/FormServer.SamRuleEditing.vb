' Keeps the SAM rule editor on the server form consistent, and guards its add-holder and delete
' actions. Change_type reacts to the license-type radio buttons: it enables, forces or locks
' options in the related radio groups and the cost and date fields, depending on whether
' DataGridViewReference has rows. VariazioneCampoSam and VariazioneCampoReference compare values
' held in class fields with what the controls now show, and return True on any difference. The
' add-holder handler uses VariazioneCampoSam to ask before opening Target, and the delete handler
' removes a rule's rows by the id found for the name in tbNameRuleSam. Both handlers stop first on
' the role check, then on the key and database-configuration checks.
Imports System.Data.SqlClient
Imports CommonLibrary
Imports CommonLibrary.ITAssetTool.DataType
Partial Public Class FormServer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the reference values that VariazioneCampoReference compares against the reference
    ''' controls to detect edits.
    ''' </summary>
    Public QtySam As Integer
    Public DateAcqSam As Date
    Public DateexprySam As Date
    Public ContractSam As String
    Public VendorSam As String
    Public LicenceSam As String
    Public NoteSam As String
    Public PurchaseCostSam As Decimal
    Public MantenanceCostSam As Decimal



#Region "SAM"
    ''' <summary>
    ''' Every GroupBox13 radio is re-enabled first, so any earlier disabling is undone on each call
    ''' and comes back only if the GroupBox12 condition below still holds.
    ''' </summary>
    Private Sub Change_type()
        For Each group As RadioButton In GroupBox13.Controls.OfType(Of RadioButton)
            group.Enabled = True
        Next

        ' With at least one reference row and any of these license types, the expiry date and
        ' maintenance cost are locked while the purchase cost stays editable; nothing in this
        ' method re-enables them when the condition stops holding.
        If DataGridViewReference.Rows.Count > 0 AndAlso (RbSubscriprion.Checked = True Or RbVolumeLicence.Checked = True Or RbNamedUser.Checked = True Or RbConcurred.Checked = True Or RbClientAccess.Checked = True Or RbFPP.Checked = True Or RbNodeLocked.Checked = True Or (RbPerpetual.Checked) = True) Then
            DateTimePicker2.Enabled = False
            tbMantenanceCostSam.Enabled = False
            tbPurchaseCostSam.Enabled = True


        End If

        ' OEM locks the same two fields but leaves tbPurchaseCostSam as it was.
        If DataGridViewReference.Rows.Count > 0 AndAlso RbOEM.Checked = True Then
            DateTimePicker2.Enabled = False
            tbMantenanceCostSam.Enabled = False


        End If


        ' btAddHolder is only ever enabled here, for a perpetual type with no references; this
        ' method never disables it.
        If DataGridViewReference.Rows.Count = 0 AndAlso RbPerpetual.Checked = True Then
            btAddHolder.Enabled = True
        End If
        For Each group As RadioButton In GroupBox12.Controls.OfType(Of RadioButton)
            ' A checked GroupBox12 radio matching either text forces the GroupBox13 option whose
            ' text is baa.bai.cm(), and unchecks and disables the one whose text is baa.bai.kW().
            If (group.Text = baa.bai.LG() Or group.Text = baa.bai.Lg()) AndAlso group.Checked Then

                For Each group1 As RadioButton In GroupBox13.Controls.OfType(Of RadioButton)
                    If group1.Text = baa.bai.cm() Then
                        group1.Checked = True
                        group1.Enabled = True

                    End If
                    If group1.Text = baa.bai.kW() Then
                        group1.Checked = False
                        group1.Enabled = False

                    End If
                Next

            End If

            ' When the LH radio is checked, GroupBox15 is forced to the GL option, the other two
            ' options are disabled, and btAddReference is disabled as well.
            If group.Text = baa.bai.LH() Then

                If group.Checked Then
                    For Each group2 As RadioButton In GroupBox15.Controls.OfType(Of RadioButton)
                        If group2.Text = baa.bai.GL() Then
                            group2.Checked = True
                            group2.Enabled = True

                        End If
                        If group2.Text = baa.bai.kY() Then
                            group2.Checked = False
                            group2.Enabled = False

                        End If
                        If group2.Text = baa.bai.kx() Then
                            group2.Checked = False
                            group2.Enabled = False

                        End If
                    Next
                    btAddReference.Enabled = False
                End If
            Else

                ' This branch runs for every radio other than LH, but only a checked one acts: it
                ' re-enables all three GroupBox15 options and resets the selection to kY, undoing
                ' what the LH branch set.
                For Each group2 As RadioButton In GroupBox15.Controls.OfType(Of RadioButton)
                    If group.Checked Then

                        If group2.Text = baa.bai.GL() Then
                            group2.Checked = False
                            group2.Enabled = True

                        End If
                        If group2.Text = baa.bai.kY() Then
                            group2.Checked = True
                            group2.Enabled = True

                        End If
                        If group2.Text = baa.bai.kx() Then
                            group2.Checked = False
                            group2.Enabled = True

                        End If

                    End If
                Next

            End If
        Next
    End Sub
    ''' <summary>
    ''' Returns False without comparing when NameSam or FilterSam is empty, so a rule that was never
    ''' loaded counts as unchanged; otherwise any mismatch with a control makes it True.
    ''' </summary>
    Private Function VariazioneCampoSam() As Boolean
        Dim Variazione = False

        If NameSam.Length > 0 AndAlso FilterSam.Length > 0 Then


            If FilterSam <> tbFilterSam.Text Then
                Variazione = True
            End If

            If NameSam <> tbNameRuleSam.Text Then
                Variazione = True
            End If
            If DescSam <> TextBox6.Text Then
                Variazione = True

            End If

            Dim numtr1 = 0
            Dim numfor1 = 0
            ' If no radio in the group is checked, the type stays baa.bai.bH(); if several are
            ' checked, the last one in Controls order wins.
            Dim type1 = baa.bai.bH()
            For Each group As RadioButton In GroupBox12.Controls.OfType(Of RadioButton)
                If group.Checked Then
                    numtr1 = numtr1 + 1
                    type1 = group.Text
                End If

                numfor1 = numfor1 + 1
            Next
            Dim numtr2 = 0
            Dim numfor2 = 0
            Dim type2 = baa.bai.bH()
            For Each group2 As RadioButton In GroupBox15.Controls.OfType(Of RadioButton)
                If group2.Checked Then
                    numtr2 = numtr2 + 1
                    type2 = group2.Text
                End If

                numfor2 = numfor2 + 1
            Next
            Dim numtr5 = 0
            Dim numfor5 = 0
            Dim type5 = baa.bai.bH()

            For Each group5 As RadioButton In GroupBox13.Controls.OfType(Of RadioButton)
                If group5.Checked Then
                    numtr5 = numtr5 + 1
                    type5 = group5.Text
                End If

                numfor5 = numfor5 + 1
            Next

            ' Mode_ck pairs with GroupBox13, TypeSam with GroupBox12, and Multiplier with
            ' GroupBox15.
            If Mode_ck <> type5 Then
                Variazione = True
            End If
            If TypeSam <> type1 Then
                Variazione = True
            End If
            If Multiplier <> type2 Then
                Variazione = True
            End If
            If CoreSam <> NumericUpDown6.Value Then
                Variazione = True
            End If

        End If
        Return Variazione
    End Function

    Private Function VariazioneCampoReference() As Boolean


        Dim Variazione = False
        ' The comparison runs only when both the stored contract and the contract text box are
        ' non-empty; otherwise the result is False.
        If ContractSam.Length > 0 And tbContractNumberSam.Text.Length > 0 Then


            If QtySam <> NumericUpDown4.Value Then
                Variazione = True
            End If
            ' Dates are compared as strings formatted with baa.bai.Lh(), so a difference in a
            ' component the format leaves out is not reported as a change.
            If DateAcqSam.ToString(baa.bai.Lh()) <> DateTimePicker1.Value.ToString(baa.bai.Lh()) Then
                Variazione = True
            End If
            If DateexprySam.ToString(baa.bai.Lh()) <> DateTimePicker2.Value.ToString(baa.bai.Lh()) Then
                Variazione = True
            End If
            If ContractSam <> tbContractNumberSam.Text Then
                Variazione = True

            End If
            If VendorSam <> tbVendorSam.Text Then
                Variazione = True

            End If
            If LicenceSam <> tbInvoiceReferenceSam.Text Then
                Variazione = True

            End If
            If NoteSam <> tbNoteReference.Text Then
                Variazione = True

            End If
            ' The stored decimals are compared directly with the text box strings, which relies on
            ' Visual Basic's implicit conversion of the text.
            If PurchaseCostSam <> tbPurchaseCostSam.Text Then
                Variazione = True

            End If
            If MantenanceCostSam <> tbMantenanceCostSam.Text Then
                Variazione = True

            End If

        End If
        Return Variazione
    End Function

#End Region






#Region "File Locking"

    ''' <summary>
    ''' Once the role, key and configuration gates pass, Target opens at once, unless the rule is
    ''' new (SAMCreation) or VariazioneCampoSam reports edits; in that case the user must answer Yes
    ''' first.
    ''' </summary>
    Private Sub Button22_Click_1(sender As Object, e As EventArgs) Handles btAddHolder.Click
        ' A role equal to baa.bai.dH() is refused with a message before any database work.
        If AES.AES_Decrypt(LoginForm.role, pippa) = baa.bai.dH() Then
            MsgBox(baa.bai.FC(), MsgBoxStyle.OkOnly, baa.bai.dI())
            Exit Sub
        End If
        Dim conf1 = DatabasePassword.GetInstance().GetConfig()
        Dim db1 As Database
        ' Database.GetInstance receives True only when both the SQL instance and the SQL user are
        ' set.
        If conf1.MSSqlIstance.ToString().Length > 0 And conf1.SQLUser.Length > 0 Then
            db1 = Database.GetInstance(True, conf1)
        Else
            db1 = Database.GetInstance(False, conf1)
        End If
        Dim conf = db1.GetConfig(False)
        ' An invalid key opens RequestKey and stops; a valid key with no instance, password and
        ' user configured shows a message and stops.
        If VerificaKey(Key, True) Then
            If conf.MSSqlIstance.Length = 0 And conf.SQLPassword.Length = 0 And conf.SQLUser.Length = 0 Then
                MsgBox(baa.bai.jc(), MsgBoxStyle.OkOnly, baa.bai.dJ())
                Exit Sub
            End If
        Else
            RequestKey.Show()
            Exit Sub
        End If


        If SAMCreation = True Or VariazioneCampoSam() Then

            If MsgBox(baa.bai.LI(), vbYesNo, baa.bai.Lf()) = vbYes Then
                Target.ShowDialog()
            End If

        Else

            Target.ShowDialog()

        End If

    End Sub

    Private Sub Button23_Click(sender As Object, e As EventArgs) Handles Button23.Click
        If AES.AES_Decrypt(LoginForm.role, pippa) = baa.bai.dH() Then
            MsgBox(baa.bai.FC(), MsgBoxStyle.OkOnly, baa.bai.dI())
            Exit Sub
        End If
        Dim conf = dbpw.GetConfig
        ' The shared Key field is overwritten with the value from the dbpw configuration before it
        ' is checked.
        Key = AES.AES_Decrypt(conf.KEY, pippa)
        ' Unlike the add-holder handler, a failed key or configuration check exits here without
        ' any message.
        If VerificaKey(Key, True) Then

            If conf.MSSqlIstance.Length = 0 And conf.SQLPassword.Length = 0 And conf.SQLUser.Length = 0 Then
                Exit Sub
            End If
        Else
            Exit Sub
        End If

        If tbNameRuleSam.Text.Length > 0 Then
            Dim response As MsgBoxResult = MsgBox(baa.bai.Li() & tbNameRuleSam.Text & baa.bai.LJ(), vbYesNo, baa.bai.Lj())
            If response = vbYes Then
                ' The rule's id is looked up by its name wrapped in baa.bai.ky() and baa.bai.bb(),
                ' and is then passed to DeleteSAM, DeleteReference and DeleteTargetSAM.
                Dim res1 As Integer = db.AlreadyExist(TableList.SAM, baa.bai.ky() & tbNameRuleSam.Text & baa.bai.bb(), Nothing, Nothing)
                db.DeleteSAM(res1)
                db.DeleteReference(res1, Nothing)
                ' Removes whichever ListBox4 entry is selected, not one matched by name; the
                ' references are then repopulated and, if any entries remain, the first one is
                ' selected.
                ListBox4.Items.Remove(ListBox4.SelectedItem)
                db.DeleteTargetSAM(res1)
                PopulateReference()
                If ListBox4.Items.Count >= 1 Then
                    ListBox4.SetSelected(0, True)
                End If

            End If


        End If
    End Sub
#End Region

End Class
