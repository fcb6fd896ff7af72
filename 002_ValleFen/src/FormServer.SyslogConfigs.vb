Imports System.IO
Imports System.Text.RegularExpressions
Imports CommonLibrary
Imports CommonLibrary.ITAssetTool.DataType
Imports ValleFen.EasyQuery

Partial Public Class FormServer
    Inherits System.Windows.Forms.Form

    Private Sub Button33_Click(sender As Object, e As EventArgs) Handles Button33.Click
        Dim db As Database
        Dim _config As ZALVAVIAConfig = CommonLibrary.DatabasePassword.GetInstance.GetConfig
        If _config.MSSqlIstance.ToString.Length > 0 And _config.SQLUser.Length > 0 Then
            db = Database.GetInstance(True, _config)
        Else
            db = Database.GetInstance(False, _config)
        End If
        _config = db.GetConfig(False)

        If VerificaKey(Key, True) Then
            If _config.MSSqlIstance.Length = 0 And _config.SQLPassword.Length = 0 And _config.SQLUser.Length = 0 Then
                MsgBox(baa.bai.Lk, , baa.bai.dJ)
                Exit Sub
            End If
        Else
            RequestKey.Show()
            Exit Sub
        End If

        Dim selectedI As String = ListBox11.SelectedItem
        Dim index As Integer = 0

        If ListBox11.SelectedItem IsNot Nothing Then
            ' If a specific item is selected

            Dim sourcelist As New List(Of Syslog)
            Dim sourcedateList As New List(Of Syslog)
            sourcelist = db.GetSyslog(Syslog, , baa.bai.mU)
            ListBox11.Items.Clear()
            For Each i As Syslog In sourcelist
                Dim found As Boolean = False
                For Each source As Object In ListBox11.Items
                    If source = i.Source Then found = True
                Next
                If Not found Then ListBox11.Items.Add(i.Source.ToString)
                If i.Source = selectedI And index = 0 Then
                    index = ListBox11.Items.IndexOf(i.Source.ToString)
                End If
            Next
            If ListBox11.Items.Count > 0 Then ListBox11.SetSelected(index, True)
            DataGridView6.Rows.Clear()
            sourcedateList = db.GetSyslog(baa.bai.mm & selectedI & baa.bai.bb,
                    ComboBox20.Text, baa.bai.JC)
            For Each i As Syslog In sourcedateList
                Try
                    If Regex.Match(i.Message, TextBox14.Text).Success Then DataGridView6.Rows.Add(i.Message,
                                             Date.Parse(ManagementDate.EpochToDateTime(i.Datepc)))
                Catch ex As Exception
                    MsgBox(baa.bai.mu, , baa.bai.dJ)
                    Exit Sub
                End Try

            Next
        Else
            ' If no item is selected, fetch the sources and select the first one

            Dim sourceList As List(Of Syslog)
            sourceList = db.GetSyslog(Syslog, 0, baa.bai.JC)
            ListBox11.Items.Clear()
            For Each i As Syslog In sourceList
                If Not ListBox11.Items.Contains(i.Source) Then
                    ListBox11.Items.Add(i.Source.ToString)
                End If
            Next

            If ListBox11.Items.Count > 0 Then
                ListBox11.SetSelected(0, True)
            End If

        End If

    End Sub
    Private Sub TextBox14_KeyUp(sender As Object, e As KeyEventArgs) Handles TextBox14.KeyUp
        If e.KeyCode = Keys.Enter Then
            Button33_Click(sender, e)
        End If

    End Sub

    Private Sub TabControl4_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl4.SelectedIndexChanged
        PopulatingSyslog()
    End Sub

    Private Sub TabControl3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl3.SelectedIndexChanged
        PopulatingSyslog()
    End Sub

    Private Sub DataGridView8_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView8.CellDoubleClick
        Dim _TabVars As New List(Of TabVar)
        _TabVars = db.GetTabVar(baa.bai.EW(),,
        ListBox12.SelectedItems(0),,
                        baa.bai.bH)
        If _TabVars.Count <> 0 Then

            Dim syco As List(Of SyslogConfig) = db.GetSyslogConfig(baa.bai.mV & DataGridView8.SelectedRows(0).Cells(0).Value & baa.bai.mv & _TabVars(0).Id, 0)
            editSyslogConfig = True
            TabControl4.SelectedIndex = 1
            TextBox12.Text = syco(0).Description

            Dim listTvar As List(Of TabVar) = db.GetTabVar(baa.bai.EW(), baa.bai.Ew,, syco(0).IdGroup, baa.bai.bH)
            For Each t As TabVar In listTvar
                ComboBox19.Items.Add(t.Value)
            Next

            ComboBox19.Text = listTvar(0).Value
            TextBox10.Text = syco(0).RegEx
            Dim syncb, enab As Boolean
            If Trim(syco(0).Sync) = baa.bai.bH OrElse Trim(syco(0).Sync) = 0 Then
                syncb = False
            Else
                syncb = True
            End If
            If syco(0).Enabled = baa.bai.bH Or syco(0).Enabled = 0 Then
                enab = False
            Else
                enab = True
            End If
            CheckBox17.Checked = syncb
            CheckBox14.Checked = enab
            Dim dat As Object = syco(0).Colums.Split("|")
            DataGridView7.Rows.Clear()
            For Each d As Object In dat
                DataGridView7.Rows.Add(Trim(d), baa.bai.mA)
            Next
            Dim myList As New List(Of Syslog)
            ListBox11.Items.Clear()

            Dim hostList As List(Of String) = New List(Of String)()
            Dim tabVars As List(Of TabVar) = db.GetTabVar(baa.bai.hu(), syco(0).IdGroup,,, baa.bai.bH())

            hostList = db.GetSyslogHost()
            For Each host As String In hostList
                If Not ListBox11.Items.Contains(host) Then
                    For Each tv As TabVar In tabVars
                        If tv.Value = host Then
                            ListBox11.Items.Add(host)
                            Exit For
                        End If
                    Next
                End If
            Next
            myList = db.GetSyslog(Syslog, ComboBox20.Text, baa.bai.JC)
            DataGridView6.Rows.Clear()
            For i As Integer = myList.Count - 1 To 0 Step -1
                Dim Syslg As Syslog = myList(i)
                DataGridView6.Rows.Add(Trim(Syslg.Message), Date.Parse(ManagementDate.EpochToDateTime(Syslg.Datepc)))
            Next


            If ListBox11.Items.Count > 0 Then ListBox11.SelectedIndex = 0
            editSyslogConfig = False
        End If

    End Sub
    Private Sub DataGridView8_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView8.CellClick
        If e.RowIndex >= 0 Then
            Syslog_Name_remove = DataGridView8.Rows(e.RowIndex).Cells(0).Value
        End If
    End Sub
    Private Sub DataGridView8_RowsRemoved(sender As Object, e As DataGridViewRowsRemovedEventArgs) Handles DataGridView8.RowsRemoved
        If Syslog_Name_remove = baa.bai.bH Then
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

        Dim _TabVar As List(Of TabVar) = db.GetTabVar(baa.bai.EW(),,
                                                      ListBox12.SelectedItems(0),,baa.bai.bH)
        Dim Syslc As List(Of SyslogConfig) = db.GetSyslogConfig(baa.bai.Mt() & _TabVar(0).Id & baa.bai.bb, 0)

        Dim myCheck As Boolean = False
        For Each sy As SyslogConfig In Syslc
            If Trim(sy.Template) And sy.Description = Syslog_Name_remove Then
                myCheck = True
                Exit For
            End If
        Next

        If myCheck Then
            Dim Msg As MsgBoxResult = MsgBox(baa.bai.MW, MsgBoxStyle.YesNo, baa.bai.Mw)
            If Msg = MsgBoxResult.Yes Then
                db.RemoveSyslogConfig_DescGroup(Syslog_Name_remove, _TabVar(0).Id)
                Syslog_Name_remove = baa.bai.bH
                DataGridView8.CurrentCell = Nothing
            Else
                Syslog_Name_remove = baa.bai.bH
                PopulatingSyslog()
                DataGridView8.CurrentCell = Nothing
            End If
        Else
            Dim Msg As MsgBoxResult = MsgBox(baa.bai.mW & Syslog_Name_remove & baa.bai.LJ, MsgBoxStyle.YesNo, baa.bai.MO)
            If Msg = MsgBoxResult.Yes Then
                db.RemoveSyslogConfig_DescGroup(Syslog_Name_remove, _TabVar(0).Id)
                Syslog_Name_remove = baa.bai.bH
                DataGridView8.CurrentCell = Nothing
            Else
                Syslog_Name_remove = baa.bai.bH
                PopulatingSyslog()
                DataGridView8.CurrentCell = Nothing
            End If

        End If
    End Sub

    Private Sub DataGridView5_CellClick_1(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView5.CellClick
        SyslogQ = EasyQuery.AddWhere(sender, SyslogQ, ctrl).ToString
        TextBox1.Text = SyslogQ
        If Not TextBox1.Text.Contains(baa.bai.Js) Then TextBox1.ForeColor = Color.Black
    End Sub

    Private Sub DataGridView5_SelectionChanged(sender As Object, e As EventArgs) Handles DataGridView5.SelectionChanged
        If ListBox10.SelectedItem Is Nothing OrElse DataGridView5.CurrentRow Is Nothing Then Exit Sub
        If ListBox10.SelectedItem.ToString.Length > 0 Then
            RichTextBox3.Text = CStr(DataGridView5.CurrentRow.Cells("SyslogMessage").Value)

        End If
    End Sub

    Private Sub Button34_Click(sender As Object, e As EventArgs) Handles Button34.Click
        If (AES.AES_Decrypt(LoginForm.role, pippa) = baa.bai.dH) Then
            MsgBox(baa.bai.FC, , baa.bai.dI)
            Exit Sub
        End If
        Dim db As Database
        Dim _config As ZALVAVIAConfig = CommonLibrary.DatabasePassword.GetInstance.GetConfig
        If _config.MSSqlIstance.ToString.Length > 0 And _config.SQLUser.Length > 0 Then
            db = Database.GetInstance(True, _config)
        Else
            db = Database.GetInstance(False, _config)
        End If
        _config = db.GetConfig(False)
        If VerificaKey(Key, True) Then
            If _config.MSSqlIstance.Length = 0 And _config.SQLPassword.Length = 0 And _config.SQLUser.Length = 0 Then
                MsgBox(baa.bai.Lk, , baa.bai.dJ)
                Exit Sub
            End If
        Else
            RequestKey.Show()
            Exit Sub
        End If

        Dim _TabVars As New List(Of TabVar)
        _TabVars = db.GetTabVar(baa.bai.EW(), baa.bai.Ew, ComboBox19.Text,, baa.bai.bH)
        If _TabVars.Count > 0 Then
            Dim syco As List(Of SyslogConfig) = db.GetSyslogConfig(baa.bai.EX & _TabVars(0).Id & baa.bai.bb, 0)
            For Each syc As SyslogConfig In syco
                If syc.Description = TextBox12.Text Then
                    Re_Import.Show()
                    Exit Sub
                End If
            Next
            MsgBox(baa.bai.mw, , baa.bai.dJ)
        End If
    End Sub

    Private Sub TB_SQLPassword_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TB_SQLPassword.KeyPress
        If e.KeyChar = vbCr Then Button17_Click(sender, e)
    End Sub

    Private Sub CheckBox16_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox16.CheckedChanged
        Dim db As Database
        Dim _config As ZALVAVIAConfig = CommonLibrary.DatabasePassword.GetInstance.GetConfig
        If _config.MSSqlIstance.ToString.Length > 0 And _config.SQLUser.Length > 0 Then
            db = Database.GetInstance(True, _config)
        Else
            db = Database.GetInstance(False, _config)
        End If
        _config = db.GetConfig(False)

        VerificatedKey = VerificaKey(Key, True)
        If VerificatedKey Then
            If _config.MSSqlIstance.Length = 0 And _config.SQLPassword.Length = 0 And _config.SQLUser.Length = 0 Then
                MsgBox(baa.bai.Lk, , baa.bai.dJ)
                Exit Sub
            End If
        Else
            If Me.Visible Then
                RequestKey.Show()
            End If

            Exit Sub
        End If

        Dim _tab As List(Of TabVar) = db.GetTabVar(baa.bai.EW(),, ListBox12.SelectedItems(0),, baa.bai.bH)

        If _tab(0).Field = baa.bai.Br() And Not CheckBox16.Checked Then
            SyslogGroupNotSaved = True
            Exit Sub
        End If
        SyslogGroupNotSaved = False
    End Sub

    Private Sub Button35_Click(sender As Object, e As EventArgs) Handles Button35.Click
        Dim db As Database
        Dim _config As ZALVAVIAConfig = CommonLibrary.DatabasePassword.GetInstance.GetConfig
        If _config.MSSqlIstance.ToString.Length > 0 And _config.SQLUser.Length > 0 Then
            db = Database.GetInstance(True, _config)
        Else
            db = Database.GetInstance(False, _config)
        End If
        _config = db.GetConfig(False)
        If VerificaKey(Key, True) Then
            If _config.MSSqlIstance.Length = 0 And _config.SQLPassword.Length = 0 And _config.SQLUser.Length = 0 Then
                MsgBox(baa.bai.Lk, , baa.bai.dJ)
                Exit Sub
            End If
        Else
            RequestKey.Show()
            Exit Sub
        End If

        Try
            My.Computer.FileSystem.DeleteFile(Application.StartupPath & baa.bai.mX)
        Catch ex As Exception
        End Try

        Try
            My.Computer.Network.DownloadFile(baa.bai.mx,
                       Application.StartupPath & baa.bai.mX)
        Catch ex As Exception
            MsgBox(baa.bai.mY & ex.Message, , baa.bai.dJ)
            Exit Sub
        End Try

        Using sr As New System.IO.StreamReader(Application.StartupPath & baa.bai.mX)
            Dim line As String = baa.bai.bH
            Dim idGroup As Integer = 0
            Dim i As Integer = 0
            Dim Vers As Integer = 0
            Dim l As List(Of String) = New List(Of String)
            Do
                line = sr.ReadLine()
                If i = 0 Then
                    Dim _tabvers As List(Of TabVar) = db.GetTabVar(baa.bai.my, baa.bai.mZ,,, baa.bai.bH)
                    If _tabvers.Count > 0 Then
                        Vers = _tabvers(0).Value
                    Else
                        db.AddTabVar(baa.bai.my, baa.bai.mZ, baa.bai.bE)
                    End If
                    If line = Vers And line <> 0 Then
                        sr.Close()
                        MsgBox(baa.bai.mz, , baa.bai.dJ)
                        Exit Sub
                    End If
                End If

                If line IsNot Nothing And i >= 1 Then
                    Dim Tab() As String = line.Split("§")
                    If Tab(1) = baa.bai.EW Then
                        idGroup = db.AlreadyExist(TableList.TabVar, baa.bai.NA & Tab(3) & baa.bai.bb)
                        If idGroup = Nothing Then
                            db.AddTabVar(Tab(1), Tab(2), Tab(3))
                            idGroup = db.AlreadyExist(TableList.TabVar, baa.bai.NA & Tab(3) & baa.bai.bb)
                        End If
                    End If

                    If Tab.Length <> 4 And Tab(1) <> baa.bai.EW Then

                        l.Add(Tab(1) & baa.bai.Na & idGroup)
                        Dim Synco As Object = db.AlreadyExist(TableList.SyslogConfig, baa.bai.cr & Tab(1) & baa.bai.NB & idGroup & baa.bai.eT)

                        If Synco = 0 Then
                            db.AddSyslogConfig(Tab(1), idGroup, 1, Tab(4), Tab(5), 1, baa.bai.Bm)
                        Else
                            Dim _syslogconf As List(Of SyslogConfig) = db.GetSyslogConfig(baa.bai.fU & Synco & baa.bai.bb, 0)
                            db.UpdateSyslogConfig(Tab(1), idGroup, _syslogconf(0).Enabled, Tab(4), Tab(5), Trim(_syslogconf(0).Sync), baa.bai.Bm)
                        End If
                    End If
                End If
                i = i + 1
            Loop Until line Is Nothing
            sr.Close()
            Dim _synco As List(Of SyslogConfig) = db.GetSyslogConfig(, 0)
            For Each syco As SyslogConfig In _synco
                Dim trovato As Boolean = False
                For Each l1 As String In l
                    Dim Tab1() As String = l1.Split("§")
                    If syco.Description = Tab1(0) And syco.IdGroup = Tab1(1) Then
                        trovato = True
                    End If
                Next
                If Not trovato And Trim(syco.Template) Then
                    db.RemoveSyslogConfig_DescGroup(syco.Description, syco.IdGroup)
                End If
            Next
        End Using

        MsgBox(baa.bai.Nb, , baa.bai.dJ)
    End Sub

    Private Sub TextBox13_TextChanged(sender As Object, e As EventArgs) Handles TextBox13.TextChanged
        If TextBox13.Text <> ListBox12.SelectedItem Then
            Button30.Enabled = True
            Button31.Text = baa.bai.NC
        Else
            Button30.Enabled = False
            Button31.Text = baa.bai.Nc
        End If
    End Sub

    Private Sub ComboBox21_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox21.SelectedIndexChanged
        If ComboBox21.Text = baa.bai.Iz Then
            TB_SQLUser.Text = baa.bai.ao
            TB_SQLPassword.Text = baa.bai.ao
            TB_SQLUser.Enabled = False
            TB_SQLPassword.Enabled = False
            Button17.Enabled = True
        Else
            If config Is Nothing Then config = db.GetConfig(False)
            If config.SQLUser <> baa.bai.ao Then
                TB_SQLUser.Text = config.SQLUser
                TB_SQLPassword.Text = config.SQLPassword
                Dim TabGlobalPort As List(Of TabVar) = New List(Of TabVar)
                TabGlobalPort = db.GetTabVar(baa.bai.ia, baa.bai.iB,,, baa.bai.bH)
                If TabGlobalPort.Count > 0 Then
                    TextBox18.Text = TabGlobalPort(0).Value
                End If
            Else
                TB_SQLUser.Text = baa.bai.bH
                TB_SQLPassword.Text = baa.bai.bH
                TextBox18.Text = baa.bai.bH
            End If

            If TB_MSSqlIstance.Enabled Then
                TB_SQLUser.Enabled = True
                TB_SQLPassword.Enabled = True
                Button17.Enabled = True
            End If
        End If
    End Sub

    Private Sub DataGridView5_KeyDown(sender As Object, e As KeyEventArgs) Handles DataGridView5.KeyDown

        If (e.KeyValue = Keys.ControlKey) Then
            ctrl = True
        End If
    End Sub

    Private Sub DataGridView5_KeyUp(sender As Object, e As KeyEventArgs) Handles DataGridView5.KeyUp
        If (e.KeyValue = Keys.ControlKey) Then
            ctrl = False
        End If
    End Sub

    Private Sub ListBox10_SelectedValueChanged(sender As Object, e As EventArgs) Handles ListBox10.SelectedValueChanged
        If syslogQdisplay <> ListBox10.SelectedItem Then
            SyslogQ = baa.bai.bH
            TextBox1.Text = baa.bai.bH
        End If
    End Sub
    Private Sub ProcessDataGrid2_CellContentClick(sender As Object, e As DataGridViewCellEventArgs)
        Reportprocess = EasyQuery.AddWhere(sender, Reportprocess, ctrl).ToString
        TextBox1.Text = Reportprocess
    End Sub

End Class
