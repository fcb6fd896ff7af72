Imports System.Text.RegularExpressions
Imports CommonLibrary
Imports CommonLibrary.ITAssetTool.DataType
Imports System.ComponentModel
Partial Public Class FormServer
    Inherits System.Windows.Forms.Form

#Region "syslog"

    ''' <summary>
    ''' Either removes matching syslog configs from the selected group, or deletes the whole group
    ''' with its host and group entries, depending on whether any stored config passes the Template
    ''' test.
    ''' </summary>
    Private Sub Button32_Click(sender As System.Object, e As System.EventArgs) Handles Button32.Click
        If AES.AES_Decrypt(LoginForm.role, pippa) = Traduci.DemoModeRO Then
            MsgBox(Traduci.FunctionNotAvailableDemoMode, MsgBoxStyle.OkOnly, Traduci.Reset)
        Else
            Dim dbpp As Database
            Dim configpp As ZALVAVIAConfig = DatabasePassword.GetInstance().GetConfig()
            ' GetInstance gets True only when both an instance name and a SQL user are set;
            ' otherwise the same config is passed with False.
            If configpp.MSSqlIstance.ToString.Length > 0 And configpp.SQLUser.Length > 0 Then
                dbpp = Database.GetInstance(True, configpp)
            Else
                dbpp = Database.GetInstance(False, configpp)
            End If
            ' Reads back the configuration the Database instance holds, so the emptiness check
            ' below tests what dbpp will use. Only a configuration with instance, password and
            ' user all empty is rejected.
            configpp = dbpp.GetConfig
            If VerificaKey(Key, True) = True Then
                If (configpp.MSSqlIstance.Length = 0) And (configpp.SQLPassword.Length = 0) And (configpp.SQLUser.Length = 0) Then
                    MsgBox(Traduci.ConfigureMssqlFirst, MsgBoxStyle.OkOnly, Traduci.Errore)
                    Exit Sub
                End If
            Else
                RequestKey.Show()
                Exit Sub
            End If
            ' ListBox12.SelectedItems(0) below assumes a group is selected whenever the list has
            ' items.
            If ListBox12.Items.Count > 0 Then
                ' The first TabVar row's Id identifies the group; the config filter is built as
                ' "idTabVar = " plus that Id plus Traduci.SearchByTemplate.
                Dim TabVar_id_w As List(Of TabVar) = dbpp.GetTabVar(Traduci.MainConfig, Nothing, ListBox12.SelectedItems(0), Nothing, Traduci.SyslogDescription_Group)
                Dim Syslogconfigs As List(Of SyslogConfig) = dbpp.GetSyslogConfig(("idTabVar = " & TabVar_id_w.Item(0).Id & Traduci.SearchByTemplate), 0)
                ' Becomes True at the first config whose Template passes the test; that choice
                ' sends the click to partial removal instead of deleting the group.
                Dim check_uncheck As Boolean = False
                For Each item As SyslogConfig In Syslogconfigs
                    If Trim(item.Template) = True Then
                        check_uncheck = True
                        Exit For
                    End If
                Next
                If check_uncheck = True Then
                    If (MsgBox(Traduci.ModifyGroupSyslog, MsgBoxStyle.YesNo, Traduci.modify_group_syslog) = MsgBoxResult.Yes) Then
                        ' Removes the configs matching Syslog_Name_remove within this group, then
                        ' resets the name so a later click does not reuse it.
                        dbpp.RemoveSyslogConfig_DescGroup(Syslog_Name_remove, TabVar_id_w.Item(0).Id)
                        Syslog_Name_remove = Traduci.SyslogDescription_Group

                        DataGridView8.CurrentCell = Nothing
                    End If
                Else
                    If (MsgBox(Traduci.ConfirmDeleteHosts & ListBox12.SelectedItems(0) & Traduci.SyslogDataModify, MsgBoxStyle.YesNo, Traduci.modify_group_syslog) = MsgBoxResult.Yes) Then
                        ' The whole-group path runs in a set order: the group's syslog configs go
                        ' first, then the host entry, then the Groups entry.
                        If TabVar_id_w.Count > 0 Then
                            dbpp.RemoveSyslogConfigByIdGroup(TabVar_id_w.Item(0).Id)
                        End If
                        Dim Config_assigned As String
                        ' CheckBox16 decides which key, Traduci.defaultLwrCase or Traduci.Config,
                        ' identifies the host entry to remove.
                        If CheckBox16.Checked = True Then
                            Config_assigned = Traduci.defaultLwrCase
                        Else
                            Config_assigned = Traduci.Config
                        End If

                        dbpp.RemoveTabVar(Traduci.MainConfig, Config_assigned, ListBox12.SelectedItems(0)) 'Hosts
                        dbpp.RemoveTabVar(Traduci.Groups, ListBox12.SelectedItems(0), Traduci.SyslogDescription_Group) 'Groups
                        SyslogGroupNotSaved = False
                        ListBox12.Items.Remove(ListBox12.SelectedItems(0))
                        ' Selecting the first remaining group leaves a current item for the next
                        ' action; when none remain, the host list and the two detail boxes are
                        ' reset to Traduci.SyslogDescription_Group.
                        If ListBox12.Items.Count >= 1 Then
                            ListBox12.SelectedIndex = 0
                        Else
                            ListBox13.Items.Clear()
                            RichTextBox4.Text = Traduci.SyslogDescription_Group
                            TextBox13.Text = Traduci.SyslogDescription_Group
                        End If
                    End If
                End If
            Else
                MsgBox(Traduci.NoSyslogGroup, MsgBoxStyle.OkOnly, Traduci.Errore)
            End If
        End If
    End Sub
    ''' <summary>
    ''' ListBox13 allows several selected hosts, so a click changes the selection by one entry. If
    ''' the selection grew, the first selected name not in list_host_of_group is the new one and is
    ''' added. Otherwise, the first remembered name no longer selected is removed. Example:
    ''' remembered {A,B}, selected {A,B,C} gives C; selected {A} gives B. The host found this way is
    ''' shown through the helper script.
    ''' </summary>
    Private Sub ListBox13_Click(sender As System.Object, e As System.EventArgs) Handles ListBox13.Click
        ' Marks "no host found"; the script runs only when a real name has replaced it.
        Dim selected_item2 As String = Traduci.SyslogDescription_Group
        If ListBox13.SelectedItems.Count > list_host_of_group.Count Then
            For Each item In ListBox13.SelectedItems
                Dim aggiunto As Boolean = False
                For Each item2 In list_host_of_group
                    If item2 = item Then
                        aggiunto = True
                        Exit For
                    End If
                Next
                If aggiunto = False Then
                    selected_item2 = item
                    list_host_of_group.Add(selected_item2)
                    Exit For
                End If
            Next
        Else
            ' Shrunk selection: walk the remembered names and look for one that is no longer
            ' selected.
            For Each item In list_host_of_group
                Dim esiste As Boolean = True
                For Each item2 In ListBox13.SelectedItems
                    If item2 = item Then
                        esiste = False
                        Exit For
                    End If
                Next
                If esiste = True Then
                    selected_item2 = item
                    ' Removes the deselected name from the remembered list; the outer loop then
                    ' stops once a real host has been found.
                    For Each item3 In list_host_of_group
                        If item3 = selected_item2 Then
                            list_host_of_group.Remove(item3)
                            Exit For
                        End If
                    Next

                    If selected_item2 <> Traduci.SyslogDescription_Group Then
                        Exit For
                    End If
                End If
            Next
        End If
        ' Runs the script named by Traduci.UtilityHostScript with the host name as its only
        ' argument and shows its standard output in RichTextBox4. UseShellExecute must be False
        ' for RedirectStandardOutput to be allowed.
        If selected_item2 <> Traduci.SyslogDescription_Group Then
            Dim ScriptPath As String = Traduci.UtilityHostScript
            Dim Proc As New Process()
            Dim StartInfo As New ProcessStartInfo()
            StartInfo.RedirectStandardOutput = True
            StartInfo.Arguments = selected_item2
            StartInfo.FileName = ScriptPath
            StartInfo.UseShellExecute = False
            Proc.StartInfo = StartInfo
            Proc.Start()
            ' Waits at most 100 milliseconds for the script to exit before continuing.
            Proc.WaitForExit(100)
            Dim Line As IO.StreamReader = Proc.StandardOutput
            Proc.Close()
            RichTextBox4.Text = Line.ReadToEnd
            Line.Dispose()
        End If
        ' Recomputed from scratch: True when ListBox13's first selected item equals any name in
        ' SyslogGroupListNotSaved.
        SyslogGroupNotSaved = False
        For Each item In SyslogGroupListNotSaved
            If ListBox13.SelectedItem = item Then
                SyslogGroupNotSaved = True
            End If
        Next
    End Sub


    ''' <summary>
    ''' Process.Start with a web address opens it through the shell's default handler, which in .NET
    ''' Framework is used by default.
    ''' </summary>
    Private Sub LinkLabel2_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Process.Start("https://git.example/rsyslog-docs/Rsyslog-Documentation-reference.git")
    End Sub

#End Region
    ''' <summary>
    ''' Loads the first stored config for the chosen config name and fills the template grid with
    ''' one row per name from its Colums text, split on "|" and trimmed. Example: "a | b" gives rows
    ''' "a" and "b", each with Traduci.LogFileCombobox in column 1. When no config exists, the grid
    ''' is left as it was.
    ''' </summary>
    Private Sub ComboBox19_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox19.SelectedIndexChanged
        Dim TabVar_id_w As List(Of TabVar) = db.GetTabVar(Traduci.MainConfig, Nothing, ComboBox19.Text, Nothing, Traduci.SyslogDescription_Group)
        Dim Syslogconfigs As List(Of SyslogConfig) = db.GetSyslogConfig(("idTabVar = " & TabVar_id_w.Item(0).Id & Traduci.SearchByTemplate), 0)
        If Syslogconfigs.Count > 0 Then
            Dim arr_col As Object = Syslogconfigs.Item(0).Colums.Split("|")
            DataGridView7.Rows.Clear()
            For Each riga In arr_col
                DataGridView7.Rows.Add(Trim(riga), Traduci.LogFileCombobox)
            Next
        End If
    End Sub

    Private Sub ComboBox19_Click(sender As Object, e As EventArgs) Handles ComboBox19.Click
    End Sub

    ''' <summary>
    ''' Builds template rows from the capture groups that the regular expression in TextBox10 finds
    ''' in the selected host name. The template grid's columns are rebuilt first, existing names are
    ''' collected or loaded from the stored config, then each capture group becomes one row.
    ''' </summary>
    Private Sub Button28_Click(sender As Object, e As EventArgs) Handles Button28.Click
        Dim dbpp As Database
        Dim configpp As ZALVAVIAConfig = DatabasePassword.GetInstance().GetConfig()
        If configpp.MSSqlIstance.ToString.Length > 0 And configpp.SQLUser.Length > 0 Then
            dbpp = Database.GetInstance(True, configpp)
        Else
            dbpp = Database.GetInstance(False, configpp)
        End If
        configpp = dbpp.GetConfig
        If VerificaKey(Key, True) = True Then
            If (configpp.MSSqlIstance.Length = 0) And (configpp.SQLPassword.Length = 0) And (configpp.SQLUser.Length = 0) Then
                MsgBox(Traduci.ConfigureMssqlFirst, MsgBoxStyle.OkOnly, Traduci.Errore)
                Exit Sub
            End If
        Else
            RequestKey.Show()
            Exit Sub
        End If
        ' Validation order: a host row must exist with a non-empty name, the pattern must be at
        ' least five characters long, and a config name must be chosen.
        If DataGridView6.Rows.Count = 0 Then
            MsgBox(Traduci.SelectHostBeforeChangeGroup, MsgBoxStyle.OkOnly, Traduci.Errore)
            Exit Sub
        End If
        Dim arr_Template As New List(Of String)
        Dim contieneLogMask As Boolean = False
        Dim host As String = DataGridView6.CurrentRow.Cells(0).Value
        If String.IsNullOrEmpty(host) Then
            MsgBox(Traduci.NoRowSelected, MsgBoxStyle.OkOnly, Traduci.Errore)
            Exit Sub
        End If
        If TextBox10.Text.Length <= 4 Then
            MsgBox(Traduci.RegExpLenghtError, MsgBoxStyle.OkOnly, Traduci.Errore)
            Exit Sub
        End If
        If ComboBox19.Text.Length <= 0 Then
            MsgBox(Traduci.ConfigRequiredForSyslog, MsgBoxStyle.OkOnly, Traduci.Errore)
            Exit Sub
        End If
        ' With CheckBox15 checked, column 0 becomes an editable combo holding the fixed command
        ' items, followed by the stored column names not already in the list. Unchecked, both
        ' columns are plain text.
        If CheckBox15.Checked = True Then
            DataGridView7.Columns.Clear()
            DataGridView7.Rows.Clear()
            'Syslog config
            Dim TabVar_id_w As List(Of TabVar) = dbpp.GetTabVar(Traduci.MainConfig, Nothing, ComboBox19.Text, Nothing, Traduci.SyslogDescription_Group)
            ' Single quotes in the description are doubled so that one typed in TextBox12 stays
            ' inside the SQL string literal of the filter.
            Dim Syslogconfigs As New List(Of SyslogConfig)
            If TabVar_id_w.Count > 0 Then
                Syslogconfigs = dbpp.GetSyslogConfig(("idTabVar = " & TabVar_id_w.Item(0).Id & Traduci.SearchByDescription & TextBox12.Text.Replace("'", "''") & Traduci.SearchByTemplate), 0)
            End If

            Dim t1 As New DataGridViewComboBoxColumn
            t1.Name = Traduci.Template
            t1.HeaderText = Traduci.TemplateHeader

            'lista standard da gestire su stored procedure
            t1.Items.Add(Traduci.TRUNCATE_OLD_TEMP_ITEM)
            t1.Items.Add(Traduci.RESETCONFIGURATION_ITEM)
            t1.Items.Add(Traduci.BKP_USER_CONFIG_ITEM)
            t1.Items.Add(Traduci.CHOWN_ITEM)
            t1.Items.Add(Traduci.CHMOD_ITEM)
            t1.Items.Add(Traduci.CPTOTEMPFOLDER_ITEM)
            t1.Items.Add(Traduci.RESTARTSERVERNOW_ITEM)
            t1.Items.Add(Traduci.SERVICESTOP_ITEM)
            t1.Items.Add(Traduci.SERVICESTART_ITEM)
            If Syslogconfigs.Count > 0 Then
                Dim arr_col As Object = Syslogconfigs.Item(0).Colums.Split("|")
                For Each riga In arr_col
                    If t1.Items.Contains(Trim(riga)) = False Then
                        t1.Items.Add(riga)
                    End If
                Next
            End If

            t1.ReadOnly = False
            DataGridView7.Columns.Add(t1)

            Dim t2 As New DataGridViewTextBoxColumn
            t2.Name = Traduci.descrManualCommand
            t2.HeaderText = Traduci.descrManualCommandHeader
            DataGridView7.Columns.Add(t2)
        Else
            DataGridView7.Columns.Clear()

            Dim t1 As New DataGridViewTextBoxColumn
            t1.Name = Traduci.Template
            t1.HeaderText = Traduci.TemplateHeader
            DataGridView7.Columns.Add(t1)
            Dim t2 As New DataGridViewTextBoxColumn
            t2.Name = Traduci.descrManualCommand
            t2.HeaderText = Traduci.descrManualCommandHeader
            DataGridView7.Columns.Add(t2)

        End If
        Dim lista_to_add As New List(Of String)
        ' Each existing row must have a name; names go into arr_Template and duplicates are
        ' rejected. Because every row overwrites contieneLogMask, it ends up reflecting only the
        ' last row.
        If DataGridView7.Rows.Count > 0 Then
            For Each riga As DataGridViewRow In DataGridView7.Rows
                If riga.Cells.Item(0).Value = Nothing Then
                    MsgBox(Traduci.RephraseTemplate, MsgBoxStyle.OkOnly, Traduci.Errore)
                    Exit Sub
                End If
                arr_Template.Add(riga.Cells.Item(0).Value)
                If riga.Cells.Item(0).Value.ToString.Contains(Traduci.LogMask) = False Then
                    contieneLogMask = False
                Else
                    contieneLogMask = True
                End If
                For Each item In lista_to_add
                    If riga.Cells.Item(0).Value = item Then
                        MsgBox(Traduci.AlreadySelectedLogMask, MsgBoxStyle.OkOnly, Traduci.Errore)
                        Exit Sub
                    End If
                Next

                lista_to_add.Add(riga.Cells.Item(0).Value)
            Next
        Else
            ' With no rows, the stored column names are loaded into the grid and arr_Template, and
            ' the flag is cleared so the recommendation prompt below can appear.
            Dim TabVar_id_w As List(Of TabVar) = dbpp.GetTabVar(Traduci.MainConfig, Nothing, ComboBox19.Text, Nothing, Traduci.SyslogDescription_Group)
            Dim Syslogconfigs As New List(Of SyslogConfig)
            If TabVar_id_w.Count > 0 Then
                Syslogconfigs = dbpp.GetSyslogConfig(("idTabVar = " & TabVar_id_w.Item(0).Id & Traduci.SearchByDescription & TextBox12.Text.Replace("'", "''") & Traduci.SearchByTemplate), 0)
            End If
            If Syslogconfigs.Count > 0 Then
                Dim arr_col As Object = Syslogconfigs.Item(0).Colums.Split("|")
                DataGridView7.Rows.Clear()
                arr_Template.Clear()
                For Each riga In arr_col
                    DataGridView7.Rows.Add(Trim(riga), Traduci.LogFileCombobox)
                    arr_Template.Add(Trim(riga))
                Next
                contieneLogMask = False
            End If
        End If

        ' An invalid pattern makes Regex.Match throw an ArgumentException; the catch shows its
        ' message instead of ending the handler.
        Try
            Dim hostMatch As Match = Regex.Match(host, TextBox10.Text)
            ' The rows are cleared and rebuilt from the match; arr_Template keeps the names
            ' collected above.
            DataGridView7.Rows.Clear()
            Dim passed_first As Boolean = False
            Dim j As Integer = 0
            If hostMatch.Success Then
                ' AndAlso shows the prompt only while the flag is False; answering Yes switches to
                ' reusing the names in arr_Template.
                If contieneLogMask = False AndAlso MessageBox.Show(Traduci.AddLogMaskRecommendations, Traduci.Reset, MessageBoxButtons.YesNo) = DialogResult.Yes Then
                    contieneLogMask = True
                End If
                ' Groups(0) is the whole match and is skipped through passed_first, so j counts
                ' capture groups from 0. Example: pattern "^(\D+)(\d+)$" on host "web01" gives
                ' Traduci.LogMask & 0 with "web" and Traduci.LogMask & 1 with "01".
                For Each grp In hostMatch.Groups
                    If passed_first = True And hostMatch.Groups.Count > 1 Then
                        If contieneLogMask = False Then

                            If CheckBox15.Checked = False Then
                                DataGridView7.Rows.Add(Traduci.LogMask & j, grp.Value)
                            Else
                                ' The name is added to the combo column's Items before the row,
                                ' because a combo cell whose value is missing from Items fails
                                ' validation when displayed.
                                With DirectCast(DataGridView7.Columns(0), DataGridViewComboBoxColumn)
                                    .Items.Add(Traduci.LogMask & j)
                                End With

                                DataGridView7.Rows.Add(Traduci.LogMask & j, grp.Value)

                            End If
                        Else
                            ' Uses the j-th collected name while j is inside arr_Template and
                            ' falls back to Traduci.LogMask & j after that. Example: two names and
                            ' three groups give rows name0, name1, Traduci.LogMask & 2.
                            If arr_Template.Count > j - 1 And j < arr_Template.Count Then 'se ho esistenti già...
                                If CheckBox15.Checked = True Then
                                    With DirectCast(DataGridView7.Columns(0), DataGridViewComboBoxColumn)
                                        If .Items.Contains(arr_Template(j)) = False Then
                                            .Items.Add(arr_Template(j))
                                        End If
                                    End With
                                End If

                                DataGridView7.Rows.Add(arr_Template(j), grp.Value)
                            Else
                                If CheckBox15.Checked = False Then
                                    DataGridView7.Rows.Add(Traduci.LogMask & j, grp.Value)
                                Else
                                    With DirectCast(DataGridView7.Columns(0), DataGridViewComboBoxColumn)
                                        .Items.Add(Traduci.LogMask & j)
                                    End With
                                    DataGridView7.Rows.Add(Traduci.LogMask & j, grp.Value)
                                End If
                            End If
                        End If
                        j = j + 1
                    End If
                    passed_first = True
                Next
            Else
                ' The pattern is valid but does not match the host, so no rows are built.
                MsgBox(Traduci.rewriteRegExp, MsgBoxStyle.OkOnly, Traduci.Errore)
            End If
        Catch ex As Exception
            MsgBox(Traduci.regExpErrorException & ex.Message, MsgBoxStyle.OkOnly, Traduci.Errore)
        End Try
    End Sub

    ''' <summary>
    ''' Saves the template grid as a syslog config for the chosen config name: inserting a new one,
    ''' or updating the one with the same description if the user agrees.
    ''' </summary>
    Private Sub Button29_Click(sender As Object, e As EventArgs) Handles Button29.Click
        If AES.AES_Decrypt(LoginForm.role, pippa) = Traduci.DemoModeRO Then
            MsgBox(Traduci.FunctionNotAvailableDemoMode, MsgBoxStyle.OkOnly, Traduci.Reset)
        Else
            Dim dbpp As Database
            Dim configpp As ZALVAVIAConfig = DatabasePassword.GetInstance().GetConfig()
            If configpp.MSSqlIstance.ToString.Length > 0 And configpp.SQLUser.Length > 0 Then
                dbpp = Database.GetInstance(True, configpp)
            Else
                dbpp = Database.GetInstance(False, configpp)
            End If
            configpp = dbpp.GetConfig
            If VerificaKey(Key, True) = True Then
                If (configpp.MSSqlIstance.Length = 0) And (configpp.SQLPassword.Length = 0) And (configpp.SQLUser.Length = 0) Then
                    MsgBox(Traduci.ConfigureMssqlFirst, MsgBoxStyle.OkOnly, Traduci.Errore)
                    Exit Sub
                End If
            Else
                RequestKey.Show()
                Exit Sub
            End If
            Dim host As String = Traduci.SyslogDescription_Group
            If DataGridView6.Rows.Count > 0 Then
                host = DataGridView6.CurrentRow.Cells(0).Value
            Else
                MsgBox(Traduci.EmptyHostConfig, MsgBoxStyle.OkOnly, Traduci.Errore)
                Exit Sub
            End If
            ' The config name must be longer than three characters and the description longer than
            ' four.
            If ComboBox19.Text.Length <= 3 Then
                MsgBox(Traduci.InsertConfig, MsgBoxStyle.OkOnly, Traduci.Errore)
                Exit Sub
            End If
            If TextBox12.Text.Length <= 4 Then
                MsgBox(Traduci.InsertSyslogDescr, MsgBoxStyle.OkOnly, Traduci.Errore)
                Exit Sub
            End If
            ' Stays Traduci.Inserito unless an update is actually performed; it is used in the
            ' closing message.
            Dim insert_update = Traduci.Inserito
            ' A pattern of up to two characters reaches the else branch and gets the length
            ' message; longer patterns go on to the save.
            If TextBox10.Text.Length > 2 Then
                Dim hostMatch As Match
                Try
                    hostMatch = Regex.Match(host, TextBox10.Text)
                Catch ex As ArgumentException
                    MsgBox(Traduci.regExpErrorException & ex.Message, MsgBoxStyle.OkOnly, Traduci.Errore)
                    Exit Sub
                End Try
                ' Thanks to OrElse, the prompt appears only when the host does not match; the save
                ' continues unless the user answers No.
                If hostMatch.Success = True OrElse MsgBox(Traduci.RegExpError, MsgBoxStyle.YesNo, Traduci.Errore) <> MsgBoxResult.No Then

                    'inserimento hosts
                    Dim arr_TabVar As New List(Of TabVar)
                    ' The host entry is looked up under Traduci.defaultLwrCase; when it returns no
                    ' row, no config is written.
                    arr_TabVar = dbpp.GetTabVar(Traduci.MainConfig, Traduci.defaultLwrCase, ComboBox19.Text, Nothing, Traduci.SyslogDescription_Group)
                    ' Column text is built from a start marker: before the first name the marker
                    ' is appended again, and Traduci.InsertedParameter is appended before each
                    ' later name.
                    Dim arr_TempColum As String = Traduci.SyslogDescription_Group
                    Dim InsertedText As String = Traduci.SyslogDescription_Group

                    Dim lista_To_add As New List(Of String)
                    For Each riga As DataGridViewRow In DataGridView7.Rows
                        ' Duplicate names stop the save before anything is written.
                        If lista_To_add.Contains(riga.Cells(0).Value) = False Then
                            lista_To_add.Add(riga.Cells(0).Value)
                        Else
                            MsgBox(Traduci.DuplicateTemplateColumn, MsgBoxStyle.OkOnly, Traduci.Errore)
                            Exit Sub
                        End If
                        arr_TempColum = arr_TempColum & InsertedText & riga.Cells(0).Value
                        InsertedText = Traduci.InsertedParameter
                    Next
                    If arr_TabVar.Count > 0 Then
                        ' For every stored config with the same description, the user chooses: Yes
                        ' updates it, No adds another config with that description. If none has
                        ' that description, a new config is added.
                        Dim SyslogConfig_double As List(Of SyslogConfig) = dbpp.GetSyslogConfig("idtabvar=" & arr_TabVar.Item(0).Id & Traduci.SearchByTemplate, 0)
                        If SyslogConfig_double.Count > 0 Then 'c'è già una configurazione per il medesimo host e syslog selezionato
                            Dim inserire_no_update As Boolean = True
                            For Each syslogco In SyslogConfig_double
                                If syslogco.Description = TextBox12.Text Then
                                    inserire_no_update = False
                                    If MsgBox(Traduci.syslogconfigExistsReplace, MsgBoxStyle.YesNo, Traduci.Errore) = MsgBoxResult.Yes Then
                                        ' CheckState can be Unchecked, Checked or Indeterminate,
                                        ' while CheckBox17 passes only its Boolean Checked value.
                                        dbpp.UpdateSyslogConfig(TextBox12.Text, arr_TabVar.Item(0).Id, CheckBox14.CheckState, TextBox10.Text, arr_TempColum, CheckBox17.Checked, Traduci.no) '0 se non deve ruotare
                                        insert_update = Traduci.Aggiornato
                                    Else
                                        dbpp.AddSyslogConfig(TextBox12.Text, arr_TabVar.Item(0).Id, CheckBox14.CheckState, TextBox10.Text, arr_TempColum, CheckBox17.Checked, Traduci.no) '0 se non deve ruotare
                                    End If
                                End If
                            Next
                            If inserire_no_update = True Then
                                dbpp.AddSyslogConfig(TextBox12.Text, arr_TabVar.Item(0).Id, CheckBox14.CheckState, TextBox10.Text, arr_TempColum, CheckBox17.Checked, Traduci.no) '0 se non deve ruotare

                            End If
                        Else
                            dbpp.AddSyslogConfig(TextBox12.Text, arr_TabVar.Item(0).Id, CheckBox14.CheckState, TextBox10.Text, arr_TempColum, CheckBox17.Checked, Traduci.no) '0 se non deve ruotare
                        End If


                    Else
                        MsgBox(Traduci.EmptyHostConfig, MsgBoxStyle.OkOnly, Traduci.Errore)
                        Exit Sub
                    End If
                    ' Reports whether the config was inserted or updated, using insert_update.
                    MsgBox(Traduci.Syslog + insert_update + Traduci.HostDBModified, MsgBoxStyle.OkOnly, Traduci.Errore)
                End If
            Else
                If TextBox10.Text.Length <= 4 Then
                    MsgBox(Traduci.RegExpLenghtError, MsgBoxStyle.OkOnly, Traduci.Errore)
                End If
            End If
        End If
    End Sub

End Class
