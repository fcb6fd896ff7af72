' Handles the syslog part of the server form: listing syslog hosts and their messages filtered by
' a regular expression, loading a saved syslog configuration into the editor, deleting
' configurations when their grid row is removed, and importing configurations from a downloaded
' file. Most handlers first build a Database from the saved connection settings, reload the
' settings from it, and stop unless the key check passes and at least one SQL setting is set.
' Query filters are built by clicking grid cells, and the ctrl field tracks the Control key
' between KeyDown and KeyUp. Deletion relies on DataGridView8_CellClick storing the row name in
' Syslog_Name_remove before the row is removed.
Imports System.ComponentModel
Imports System.Runtime.InteropServices
Imports CommonLibrary
Imports CommonLibrary.Main

Imports CommonLibrary.ITAssetTool.DataType
Imports MimeKit
Imports SnmpSharpNet
Imports System.Text.RegularExpressions
Imports System.IO
Imports MigraDoc
Imports MigraDoc.DocumentObjectModel
Imports MigraDoc.DocumentObjectModel.Tables
Imports MigraDoc.Rendering
Imports Logger
Imports Newtonsoft.Json
Imports PdfSharp


Partial Public Class FormServer
    Inherits Form

    ''' <summary>
    ''' Refreshes the list of syslog hosts and shows the messages of the selected host that match the filter.
    ''' </summary>
    Private Sub Button33_Click(sender As Object, e As EventArgs) Handles Button33.Click
        ' A local Database is built here instead of using the form-level db. Server mode is chosen
        ' only when both the instance name and the SQL user are non-empty. VB's And evaluates both
        ' sides, so both settings must be non-Nothing.
        Dim db As Database
        Dim config As ZALVAVIAConfig = DatabasePassword.GetInstance.GetConfig()
        If config.MSSqlIstance.ToString.Length > 0 And config.SQLUser.Length > 0 Then
            db = Database.GetInstance(True, config)
        Else
            db = Database.GetInstance(False, config)
        End If

        ' The settings are read again through the chosen Database, so the checks below use what
        ' that database holds rather than the first copy.
        config = db.GetConfig(False)

        ' The order is key check first, then settings check. A failed key opens RequestKey. A
        ' valid key with instance, password and user all empty shows an information message.
        ' Either way nothing is refreshed.
        If VerificaKey(Key, True) = True Then
            If config.MSSqlIstance.Length = 0 And config.SQLPassword.Length = 0 And config.SQLUser.Length = 0 Then
                MsgBox(Language.language_syslog_1, , Language.information)
                Exit Sub
            End If
        Else
            RequestKey.Show()
            Exit Sub
        End If

        ' The selected host is saved before the list is cleared, so the same host can be selected
        ' again after the rebuild.
        Dim CurrentSyslogHost As String = ListBox11.SelectedItem
        Dim index As Integer = 0
        If ListBox11.SelectedItem IsNot Nothing Then
            Dim Syslog_Host As New List(Of Syslog)
            Syslog_Host = db.GetSyslog(Syslog, Nothing, "")
            ListBox11.Items.Clear()
            ' Builds the list of distinct sources. The inner loop marks a source as already
            ' present, and a matching source records its new position. If the saved host is no
            ' longer returned, index stays 0 and the first entry is selected.
            For Each Sy In Syslog_Host
                Dim flag_add As Boolean = False
                For Each IT In ListBox11.Items
                    If IT = Sy.Source Then
                        flag_add = True
                    End If
                Next
                If flag_add = False Then
                    ListBox11.Items.Add(Sy.Source.ToString)
                End If
                If Sy.Source = CurrentSyslogHost Then
                    index = ListBox11.Items.IndexOf(Sy.Source.ToString)
                End If
            Next
            ' SetSelected(0) on an empty list would throw. This branch is only reached when
            ' something was selected before the refresh.
            ListBox11.SetSelected(index, True)

            'populating syslog

            DataGridView6.Rows.Clear()

            Dim syslogMessage As New List(Of Syslog)

            ' Messages are fetched by a key made of "Message", the saved host name and "_IdGroup",
            ' together with the ComboBox20 text. For a host "srv1" the key is
            ' "Messagesrv1_IdGroup".
            syslogMessage = db.GetSyslog("Message" & CurrentSyslogHost & "_IdGroup", ComboBox20.Text, "")


            ' Building a Regex once is only a check of the pattern. ArgumentException means the
            ' pattern is invalid, and the handler returns before the loop would throw on every
            ' message.
            Try
                Dim check As New Regex(TextBox14.Text)
            Catch ex As ArgumentException
                Exit Sub
            End Try
            For Each S As Syslog In syslogMessage
                ' TextBox14 is used as a regular expression, not as plain text. An empty pattern
                ' matches every message. An invalid pattern leaves the grid empty.
                If Regex.Match(S.Message, TextBox14.Text).Success Then
                    ' Datepc goes through ManagementDate.EpochToDateTime and is parsed back into a
                    ' Date, so the second grid column holds date values.
                    DataGridView6.Rows.Add(New Object() {S.Message, Date.Parse(ManagementDate.EpochToDateTime(S.Datepc))})
                End If
            Next


        Else

            ' When no host is selected, only the distinct host list is rebuilt and the first entry
            ' is selected. Selecting it can lead to the message branch on the next refresh.
            Dim Syslog_Host As List(Of Syslog)

            Syslog_Host = db.GetSyslog(Syslog, 0, "")
            ListBox11.Items.Clear()
            For Each S In Syslog_Host
                If Not ListBox11.Items.Contains(S.Source) Then
                    ListBox11.Items.Add(S.Source.ToString)
                End If
            Next
            If ListBox11.Items.Count > 0 Then
                ListBox11.SetSelected(0, True)
            End If
        End If


    End Sub

    ''' <summary>
    ''' Pressing Enter in the filter box runs the same refresh as Button33, so the typed regular
    ''' expression is applied straight away.
    ''' </summary>
    Private Sub TextBox14_KeyUp(sender As Object, e As KeyEventArgs) Handles TextBox14.KeyUp

        If e.KeyCode = Keys.Enter Then
            Button33_Click(sender, e)
        End If

    End Sub
    ''' <summary>
    ''' Refreshes the syslog tab.
    ''' </summary>
    Private Sub TabControl4_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl4.SelectedIndexChanged

        PopulatingSyslog()
    End Sub
    ''' <summary>
    ''' Refreshes the syslog tab.
    ''' </summary>
    Private Sub TabControl3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl3.SelectedIndexChanged
        PopulatingSyslog()
    End Sub
    ''' <summary>
    ''' Loads the selected syslog configuration to edit it, with its columns, its hosts and the syslog messages.
    ''' </summary>
    Private Sub DataGridView8_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView8.CellDoubleClick
        Dim tabvargroup As New List(Of TabVar)
        ' Looks up the group entry named by the first selected item in ListBox12. Its Id is part
        ' of the key for the configuration lookup below, and the handler stops if no entry is
        ' found.
        tabvargroup = db.GetTabVar(DesGroup, Nothing, ListBox12.SelectedItems(0), Nothing, "")

        If tabvargroup.Count = 0 Then
            Exit Sub
        End If
        ' The key joins the text of the first cell of the selected row with the group Id. Only the
        ' first returned configuration, syslogConfigs(0), is used for everything below.
        Dim syslogConfigs As List(Of SyslogConfig) = db.GetSyslogConfig("SyslogConfigIdGroup" & DataGridView8.SelectedRows(0).Cells(0).Value & "_IdGroup" & tabvargroup(0).Id, 0)
        ' editSyslogConfig is True while the editor controls are filled and is set back to False
        ' at the end of this handler.
        editSyslogConfig = True
        TabControl4.SelectedIndex = 1
        TextBox12.Text = syslogConfigs(0).Description

        'Populating device tabpage

        Dim tabvars As List(Of TabVar) = db.GetTabVar(DesGroup, "Type", Nothing, syslogConfigs(0).IdGroup, "")
        ' ComboBox19 is not cleared before the types are added, and the text is then set to the
        ' first type returned.
        For Each TV As TabVar In tabvars
            ComboBox19.Items.Add(TV.Value)
        Next
        ComboBox19.Text = tabvars(0).Value
        TextBox10.Text = syslogConfigs(0).RegEx
        Dim Sync As Boolean
        ' A blank value or 0 means unchecked and anything else means checked. The same rule is
        ' used for Enabled below. Enable = 1 converts to True.
        If Trim(syslogConfigs(0).Sync) = "" OrElse Trim(syslogConfigs(0).Sync) = 0 Then
            Sync = 0
        Else
            Sync = 1
        End If
        Dim Enable As Boolean
        If syslogConfigs(0).Enabled = "" OrElse syslogConfigs(0).Enabled = 0 Then
            Enable = False
        Else
            Enable = 1
        End If
        CheckBox17.Checked = Sync
        CheckBox14.Checked = Enable

        ' Colums holds column names separated by "|". For "Date | Host" the grid gets two rows,
        ' "Date" and "Host", each trimmed and paired with "0" in the second cell.
        Dim s = syslogConfigs(0).Colums.Split("|")
        DataGridView7.Rows.Clear()
        For Each Co In s
            DataGridView7.Rows.Add(Trim(Co), "0")
        Next
        Dim syslogs As New List(Of Syslog)

        'Listbox 11 is the list of the syslog hosts

        ListBox11.Items.Clear()
        Dim devices As New List(Of String)

        Dim syslogHosts_group As List(Of TabVar)
        ' Two lists are read here: the host entries of this configuration's group and every known
        ' syslog host.
        syslogHosts_group = db.GetTabVar("SyslogHostIdGroup", syslogConfigs(0).IdGroup, Nothing, Nothing, "")
        devices = db.GetSyslogHost(Nothing)

        ' A host is listed only if it is known and also belongs to the group. The Contains check
        ' keeps duplicates out, and Exit For stops scanning the group once a match is found.
        For Each hostsys As String In devices
            If Not ListBox11.Items.Contains(hostsys) Then
                For Each hostgr In syslogHosts_group
                    If hostgr.Value = hostsys Then
                        ListBox11.Items.Add(hostsys)
                        Exit For
                    End If
                Next

            End If
        Next

        'populating syslog

        syslogs = db.GetSyslog(Syslog, ComboBox20.Text, "")
        DataGridView6.Rows.Clear()

        For Each SL As Syslog In syslogs
            DataGridView6.Rows.Add(New Object() {Trim(SL.Message), Date.Parse(ManagementDate.EpochToDateTime(SL.Datepc))})
        Next

        ' The first host is selected only after the list is filled, so the selection sees the
        ' complete list.
        If ListBox11.Items.Count > 0 Then
            ListBox11.SelectedIndex = 0
        End If
        editSyslogConfig = False
    End Sub
    ''' <summary>
    ''' Saves the name of the selected syslog configuration
    ''' </summary>
    Private Sub DataGridView8_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView8.CellClick
        ' Clicks on the column header arrive with RowIndex -1 and are ignored, so they do not
        ' overwrite the stored name.
        If e.RowIndex >= 0 Then
            Syslog_Name_remove = DataGridView8.Rows(e.RowIndex).Cells(0).Value
        End If

    End Sub
    ''' <summary>
    ''' If no name is saved, selects the first row. Otherwise asks the user whether to delete the syslog configuration with the saved name,
    ''' with a different message when it is a template.
    ''' </summary>
    Private Sub DataGridView8_RowsRemoved(sender As Object, e As DataGridViewRowsRemovedEventArgs) Handles DataGridView8.RowsRemoved
        ' An empty stored name means no row was clicked before the removal. In that case the first
        ' remaining row is selected and the click handler is run by hand, which stores that row's
        ' name for the next removal. Any exception there is discarded.
        If Syslog_Name_remove = "" Then
            If DataGridView8.Rows.Count > 0 Then
                Try
                    DataGridView8.Rows(0).Cells(0).Selected = True
                    DataGridView8.CurrentCell = DataGridView8.Rows(0).Cells(0)
                    DataGridView8_CellClick(sender, New DataGridViewCellEventArgs(0, 0))
                Catch ex As Exception

                End Try
            End If
            Exit Sub
        End If
        Dim tabvargroup As List(Of TabVar)
        tabvargroup = db.GetTabVar(DesGroup, Nothing, ListBox12.SelectedItems(0), Nothing, "")


        Dim syslogConfigs As List(Of SyslogConfig)
        ' Reads all configurations of the selected group so the removed name can be checked
        ' against the template flag.
        syslogConfigs = db.GetSyslogConfig("SyslogConfigIdGroup" & tabvargroup(0).Id & "_IdGroup", 0)
        Dim flag_temp As Boolean = False

        For Each S As SyslogConfig In syslogConfigs
            If Trim(S.Template) And S.Description = Syslog_Name_remove Then
                flag_temp = True
                Exit For
            End If

        Next


        ' The template flag only chooses which confirmation text is shown, and both branches
        ' behave the same way. On Yes the configuration with this description and group is removed
        ' and the stored name is cleared. On No the list is reloaded through PopulatingSyslog,
        ' because the grid has already dropped the row by the time RowsRemoved fires.
        If flag_temp = True Then
            If (MsgBox(Language.language_syslog_2, vbYesNo, Language.language_syslog_3) = vbYes) Then
                db.RemoveSyslogConfig_DescGroup(Syslog_Name_remove, tabvargroup(0).Id)
                Syslog_Name_remove = ""
                DataGridView8.CurrentCell = Nothing
                Exit Sub
            Else
                Syslog_Name_remove = ""
                PopulatingSyslog()
                DataGridView8.CurrentCell = Nothing
            End If
        Else
            If (MsgBox("You are deleting since you don't have other Key that have the same reference for the name: " & Syslog_Name_remove & ", do you want to continue deleting it?", vbYesNo, "Deleting tabobjects") = vbYes) Then
                db.RemoveSyslogConfig_DescGroup(Syslog_Name_remove, tabvargroup(0).Id)
                Syslog_Name_remove = ""
                DataGridView8.CurrentCell = Nothing
                Exit Sub
            Else
                Syslog_Name_remove = ""
                PopulatingSyslog()
                DataGridView8.CurrentCell = Nothing
            End If
        End If

    End Sub
    ''' <summary>
    '''  Add a filter with the keyword of the clicked item
    ''' </summary>
    Private Sub DataGridView5_CellClick_1(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView5.CellClick
        ' EasyQuery.AddWhere adds a condition from the clicked cell to the current syslog query.
        ' ctrl, set while Control is held, is passed along with it. The result is kept in SyslogQ
        ' and shown in TextBox1.
        SyslogQ = EasyQuery.AddWhere(sender, SyslogQ, ctrl).ToString
        TextBox1.Text = SyslogQ

        If TextBox1.Text.ToString.Contains(Language.grid_range_IP) = Nothing Then
            TextBox1.ForeColor = System.Drawing.Color.Black
            Exit Sub
        End If
        Exit Sub


    End Sub

    Private Sub DataGridView5_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView5.SelectionChanged
        ' Returns early when there is no host or no current row, because both are needed to find
        ' the message.
        If ListBox10.SelectedItem Is Nothing OrElse DataGridView5.CurrentRow Is Nothing Then
            Exit Sub
        End If
        Dim H As String = ListBox10.SelectedItem.ToString
        If H.Length > 0 Then
            ' Looks up the full message text by the value in the first cell of the current row and
            ' shows it in RichTextBox3.
            Dim msg As String = SyslogList_Message(DataGridView5.Rows(DataGridView5.CurrentRow.Index).Cells(0).Value.ToString)


            RichTextBox3.Text = msg

        End If
        Exit Sub

    End Sub
    ''' <summary>
    ''' When the Re-import Button is clicked Verify if the tasklist name is existing on SQL, or if there is any error on the database configuration
    ''' </summary>
    Private Sub Button34_Click(sender As Object, e As EventArgs) Handles Button34.Click
        ' The decrypted role is compared with Language.operator, and a match stops the handler
        ' with an error message before any database work.
        If AES.AES_Decrypt(LoginForm.role, pippa) = Language.operator Then
            MsgBox(Language.language_12, , Language.user_error)
            Exit Sub
        End If

        Dim db As Database
        Dim config As ZALVAVIAConfig = DatabasePassword.GetInstance.GetConfig()
        If config.MSSqlIstance.ToString.Length > 0 And config.SQLUser.Length > 0 Then
            db = Database.GetInstance(True, config)
        Else
            db = Database.GetInstance(False, config)
        End If

        config = db.GetConfig(False)


        If VerificaKey(Key, True) = True Then
            If config.MSSqlIstance.Length = 0 And config.SQLPassword.Length = 0 And config.SQLUser.Length = 0 Then
                MsgBox(Language.language_syslog_1, , Language.information)
                Exit Sub
            End If
        Else
            RequestKey.Show()
            Exit Sub
        End If

        Dim TV As New List(Of TabVar)
        ' Finds the group whose Type matches ComboBox19. Re_Import opens only if that group
        ' already has a configuration whose description equals TextBox12. If the group exists but
        ' no description matches, a message is shown. If no group matches, nothing happens.
        TV = db.GetTabVar(DesGroup, "Type", ComboBox19.Text, Nothing, "")
        If TV.Count > 0 Then
            Dim syslogs As List(Of SyslogConfig) = db.GetSyslogConfig("SyslogConfigIdGroup" & TV(0).Id & "_IdGroup", 0)
            For Each S As SyslogConfig In syslogs
                If S.Description = TextBox12.Text Then
                    Re_Import.Show()
                    Exit Sub
                End If
            Next
            MsgBox(Language.language_syslog_4, , Language.information)


        End If

    End Sub
    ''' <summary>
    ''' Invoke Button17_Click sub when Enter is pressed
    ''' </summary>
    Private Sub TB_SQLPassword_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TB_SQLPassword.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            Button17_Click(sender, e)

        End If
    End Sub
    ''' <summary>
    ''' Marks the syslog group as not saved when a restricted group gets unchecked.
    ''' </summary>
    Private Sub CheckBox16_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox16.CheckedChanged
        Dim db As Database
        Dim config As ZALVAVIAConfig = DatabasePassword.GetInstance.GetConfig()
        If config.MSSqlIstance.ToString.Length > 0 And config.SQLUser.Length > 0 Then
            db = Database.GetInstance(True, config)
        Else
            db = Database.GetInstance(False, config)
        End If

        config = db.GetConfig(False)

        ' The key check result is also stored in VerificatedKey. RequestKey is shown only while
        ' the form is visible, because this event can also fire while the form is hidden.
        VerificatedKey = VerificaKey(Key, True)
        If VerificatedKey = True Then
            If config.MSSqlIstance.Length = 0 And config.SQLPassword.Length = 0 And config.SQLUser.Length = 0 Then
                MsgBox(Language.language_syslog_1, , Language.information)
                Exit Sub
            End If
        Else
            If Me.Visible Then
                RequestKey.Show()
            End If

            Exit Sub
        End If

        Dim Tabvar_group As List(Of TabVar) = db.GetTabVar(DesGroup, Nothing, ListBox12.SelectedItems(0), Nothing, "")
        ' SyslogGroupNotSaved is True only when the selected group's Field is "Restricted" and the
        ' box is unchecked. Every other case sets it back to False.
        If Tabvar_group(0).Field = "Restricted" And Not CheckBox16.Checked Then
            SyslogGroupNotSaved = True
        Else
            SyslogGroupNotSaved = False
        End If


    End Sub
    ''' <summary>
    ''' Downloads the syslog configurations file and imports it: adds the groups that don't exist, adds or updates the syslog configurations
    ''' and removes the template configurations that are no longer in the file.
    ''' </summary>
    Private Sub Button35_Click(sender As Object, e As EventArgs) Handles Button35.Click
        Dim db As Database
        Dim config As ZALVAVIAConfig = DatabasePassword.GetInstance.GetConfig()
        If config.MSSqlIstance.ToString.Length > 0 And config.SQLUser.Length > 0 Then
            db = Database.GetInstance(True, config)
        Else
            db = Database.GetInstance(False, config)
        End If

        config = db.GetConfig(False)


        If VerificaKey(Key, True) = True Then
            If config.MSSqlIstance.Length = 0 And config.SQLPassword.Length = 0 And config.SQLUser.Length = 0 Then
                MsgBox(Language.language_syslog_1, , Language.information)
                Exit Sub
            End If
        Else
            RequestKey.Show()
            Exit Sub
        End If

        'GET TODATABASE BY JSON FILE AND IMPORT IT INTO MSSQL DATABASE

        Try
            ' Any previous copy is deleted first, because DownloadFile does not overwrite an
            ' existing file by default. A failed delete is ignored, and a failed download stops
            ' the import and shows the error message.
            My.Computer.FileSystem.DeleteFile(Application.StartupPath & "\Tabobjects.json")
        Catch ex As Exception

        End Try

        Try
            My.Computer.Network.DownloadFile("https://updates.example/Tabobjects.json", Application.StartupPath & "\Tabobjects.json")
        Catch ex As Exception
            MsgBox(Language.language_syslog_5 & ex.Message, , Language.information)
            Exit Sub
        End Try

        Dim jsonFile As String
        ' Open the StreamReader with the path of the file
        Using file As New StreamReader(Application.StartupPath & "\Tabobjects.json")
            'Read the file to the end of the file
            jsonFile = ""
            Dim index As Integer = 0
            Dim GroupId As Integer = 0
            Dim jsonName As Integer = 0

            Dim tabs As New List(Of String)
            Do
                'read the lines of the file
                jsonFile = file.ReadLine
                'The first line holds the id of the file, the other lines hold the groups and the syslog inputs
                If index = 0 Then
                    ' The stored id comes from the JSON/Mesh_id entry. If that entry does not
                    ' exist, it is created with an empty value and jsonName stays 0.
                    Dim Mesh_id As List(Of TabVar)
                    Mesh_id = db.GetTabVar("JSON", "Mesh_id", Nothing, Nothing, "")
                    If Mesh_id.Count > 0 Then
                        jsonName = CType(Mesh_id(0).Value, Integer)
                    Else
                        db.AddTabVar("JSON", "Mesh_id", "")
                    End If


                    ' The import stops only when the first line equals the stored id and is not 0.
                    ' A first line of 0 is always imported. A line that is not numeric makes CDbl
                    ' throw.
                    If CDbl(jsonFile) = jsonName And Not CDbl(jsonFile) = 0 Then
                        file.Close()
                        MsgBox(Language.language_syslog_6, , Language.information)
                        Exit Sub
                    End If
                End If
                If Not jsonFile Is Nothing And index >= 1 Then

                    If Not jsonFile Is Nothing Then

                        ' A line whose second field equals DesGroup describes a group, and its
                        ' fourth field names it. GroupId stays set across lines, so each
                        ' configuration line belongs to the nearest group line above it in the
                        ' file.
                        Dim temp As String() = jsonFile.Split("§")
                        If temp(1) = DesGroup Then
                            GroupId = db.AlreadyExist(TableList.TabVar, "JSON_Mesh_id" & temp(3) & "_IdGroup", Nothing, Nothing)
                            ' When the group is not found, it is added and then looked up again,
                            ' so GroupId holds the new entry's id for the lines that follow.
                            If GroupId = 0 Then
                                db.AddTabVar(temp(1), temp(2), temp(3))
                                GroupId = db.AlreadyExist(TableList.TabVar, "JSON_Mesh_id" & temp(3) & "_IdGroup", Nothing, Nothing)
                            End If
                        End If


                        'Interpretation the values
                        If Not temp.Length = 4 And Not temp(1) = DesGroup Then
                            ' Lines that are neither 4 fields long nor group lines are
                            ' configuration lines using fields 1, 4 and 5. Each one is recorded as
                            ' "name§GroupId" so the cleanup below keeps it.
                            tabs.Add(temp(1) & "§" & GroupId)
                            Dim result = db.AlreadyExist(TableList.SyslogHost, "SyslogHostName" & temp(1) & "_Name_and_IdGroup" & CType(GroupId, String) & "_IdGroup", Nothing, Nothing)
                            ' A lookup result of 0 means the configuration is new, and it is added
                            ' with 1 in the third and sixth arguments. Otherwise the stored
                            ' Enabled and Sync values are passed back unchanged, so only the
                            ' fields taken from the file are replaced.
                            If result = 0 Then
                                db.AddSyslogConfig(temp(1), GroupId, 1, temp(4), temp(5), 1, "")
                            Else
                                Dim Conf As List(Of SyslogConfig) = db.GetSyslogConfig("SyslogConfigName" & result & "_IdGroup", 0)
                                db.UpdateSyslogConfig(temp(1), GroupId, Conf(0).Enabled, temp(4), temp(5), Trim(Conf(0).Sync), "")
                            End If
                        End If
                    End If
                End If

                index += 1
            Loop Until jsonFile Is Nothing

            file.Close()
            ' Cleanup pass over all configurations. Example: if tabs holds only "A§7", a template
            ' "B" in group 7 is removed, while "A" in group 7 and any configuration that is not a
            ' template are kept.
            Dim H = db.GetSyslogConfig(Nothing, 0)
            For Each J In H
                Dim flag_temp As Boolean = False

                For Each I As String In tabs
                    Dim Tabb As String() = I.Split("§")
                    If J.Description = Tabb(0) And J.IdGroup = Tabb(1) Then
                        flag_temp = True
                    End If

                Next
                If flag_temp = False And Trim(J.Template) Then
                    db.RemoveSyslogConfig_DescGroup(J.Description, J.IdGroup)

                End If

            Next
        End Using

        ' This message is shown whenever the loop finishes. The only early exits are a failed
        ' download and an id that was already imported.
        MsgBox(Language.language_syslog_7, , Language.information)

        'JSON IMPORT END
    End Sub
    ''' <summary>
    ''' Make the rename button clickable if the current text is different from the tasklist name
    ''' </summary>
    Private Sub TextBox13_TextChanged(sender As Object, e As EventArgs) Handles TextBox13.TextChanged
        ' When the text differs from the selected group, renaming is allowed and Button31 offers
        ' "Add New". When they match, rename is disabled and Button31 shows the Duplicate label.
        If (TextBox13.Text <> ListBox12.SelectedItem) Then

            Button30.Enabled = True

            Button31.Text = "Add New"

            Exit Sub

        End If
        Button30.Enabled = False

        Button31.Text = Language.Duplicate
    End Sub
    ''' <summary>
    ''' Fills in the user, the password and the mssql instance on the proper textboxes
    ''' </summary>
    Private Sub ComboBox21_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox21.SelectedIndexChanged
        ' The local/Windows authentication option needs no credentials, so both boxes are cleared
        ' and disabled while Button17 stays enabled.
        If (ComboBox21.Text = "localDB;server windows authentication") Then
            TB_SQLUser.Text = ""
            TB_SQLPassword.Text = ""
            TB_SQLUser.Enabled = False
            TB_SQLPassword.Enabled = False
            Button17.Enabled = True
        Else
            ' The form-level config is loaded from the form-level db only the first time it is
            ' needed.
            If config Is Nothing Then
                config = db.GetConfig(False)
            End If


            ' Saved credentials fill the boxes, and the server instance is read from the
            ' MSSqlIstance/ServerIstance entry. With no saved user, all three boxes are cleared.
            If config.SQLUser <> "" Then
                TB_SQLUser.Text = config.SQLUser
                TB_SQLPassword.Text = config.SQLPassword

                Dim TV As New List(Of TabVar)
                TV = db.GetTabVar("MSSqlIstance", "ServerIstance", Nothing, Nothing, "")
                If TV.Count > 0 Then
                    TextBox18.Text = TV(0).Value

                End If

            Else
                TB_SQLUser.Text = ""
                TB_SQLPassword.Text = ""
                TextBox18.Text = ""
            End If

            ' The credential boxes and Button17 are enabled only while the instance box itself is
            ' enabled.
            If TB_MSSqlIstance.Enabled = True Then
                TB_SQLUser.Enabled = True
                TB_SQLPassword.Enabled = True
                Button17.Enabled = True
            End If
        End If
    End Sub

    Private Sub DataGridView5_KeyDown(sender As Object, e As KeyEventArgs) Handles DataGridView5.KeyDown
        ' Key value 17 is the Control key. Holding it sets ctrl, which is passed to
        ' EasyQuery.AddWhere when a cell is clicked.
        If e.KeyValue = 17 Then
            ctrl = True
        End If
    End Sub

    Private Sub DataGridView5_KeyUp(sender As Object, e As KeyEventArgs) Handles DataGridView5.KeyUp
        If e.KeyValue = 17 Then
            ctrl = False
        End If
    End Sub

    Private Sub ListBox10_SelectedValueChanged(sender As Object, e As EventArgs) Handles ListBox10.SelectedValueChanged
        ' The syslog query is reset whenever the selected host differs from syslogQdisplay, so a
        ' filter built for one host is not kept for another.
        If syslogQdisplay <> ListBox10.SelectedItem Then
            SyslogQ = ""
            TextBox1.Text = ""

        End If
    End Sub
    ''' <summary>
    ''' Make like the filters of the syslog view also the process filters, to restric or allow values.
    ''' </summary>
    Private Sub ProcessDataGrid2_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles ProcessDataGrid2.CellContentClick
        ' Builds the process filter the same way as the syslog filter, keeps it in Reportprocess
        ' and shows it in the same TextBox1 that also shows SyslogQ.
        Reportprocess = EasyQuery.AddWhere(sender, Reportprocess, ctrl).ToString

        TextBox1.Text = Reportprocess

        Exit Sub

    End Sub


End Class
