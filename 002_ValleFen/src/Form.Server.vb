' Handles part of the server form's events: stopping a Windows service, saving or clearing a key
' together with the server configuration, opening the asset view for a computer picked from three
' grids or a list, filtering the software grid, and adding, updating or deleting exclusions. Each
' admin handler first decrypts LoginForm.role with pippa and stops with a message when the result
' equals baa.bai.dH(). The detail handlers fill the shared D-prefixed fields from db and only then
' show Asset. Configuration is written through db.SetConfig on the instance returned by
' CommonLibrary.Database.GetInstance, and config is reloaded from db after writing.
Imports System.Data.SqlClient
Imports System.IO.Ports
Imports System.Math
Imports System.Management
Imports System.Threading
Imports CommonLibrary
Imports CommonLibrary.ITAssetTool.DataType
Imports CommonLibrary.ManagementDate
Imports Newtonsoft.Json

Partial Public Class FormServer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Stops the service named by baa.bai.iS() and then sets the four service buttons from the
    ''' status that StatoServizio reports. The role check comes first, so a matching role never
    ''' reaches the service.
    ''' </summary>
    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        If AES.AES_Decrypt(LoginForm.role, pippa) = baa.bai.dH() Then
            MsgBox(baa.bai.FC(), MsgBoxStyle.OkOnly, baa.bai.dI())
            Exit Sub
        End If
        Dim controller As New System.ServiceProcess.ServiceController(baa.bai.iS())
        Try
            controller.Stop()
        Catch ex As Exception
            ' A failed Stop only shows a message and execution falls through, so the controller is
            ' still disposed and the status is still read.
            MsgBox(baa.bai.kM(), MsgBoxStyle.OkOnly, baa.bai.dI())
        End Try
        controller.Dispose()
        ' Waits 2.5 seconds before querying the status, because ServiceController.Stop returns
        ' without waiting for the service to reach the stopped state. Without the pause, the old
        ' state could be read and the buttons set from it.
        Thread.Sleep(2500)
        Dim Stato As String = StatoServizio(baa.bai.iS())
        ' Each compared status value maps to one enable pattern. If the status matches none of the
        ' three values, the buttons keep their current state.
        If Stato = baa.bai.BN() Then
            Button14.Enabled = True
            Button13.Enabled = False
            Button9.Enabled = False
            Button10.Enabled = True
        End If
        If Stato = baa.bai.Bm() Then
            Button14.Enabled = False
            Button13.Enabled = True
            Button9.Enabled = False
            Button10.Enabled = False
        End If
        If Stato = baa.bai.IC() Then
            Button14.Enabled = False
            Button13.Enabled = False
            Button10.Enabled = False
            Button9.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Works in two modes chosen by the button text. When the text equals baa.bai.km(), the key in
    ''' Tb_Key is checked and, if accepted, stored with the configuration, and the settings controls
    ''' are unlocked. Any other text asks for confirmation, clears the stored key, rewrites the
    ''' configuration, restarts the service and restarts the application.
    ''' </summary>
    Private Sub Bt_Register_Click(sender As Object, e As EventArgs) Handles Bt_Register.Click
        If AES.AES_Decrypt(LoginForm.role, pippa) = baa.bai.dH() Then
            MsgBox(baa.bai.FC(), MsgBoxStyle.OkOnly, baa.bai.dI())
            Exit Sub
        End If
        If Bt_Register.Text = baa.bai.km() Then

            Try
                ' Both substrings must be present in the key text. If either one is missing, a
                ' message is shown and nothing is changed.
                If Tb_Key.Text.ToString.Contains(baa.bai.kN()) = False Or Tb_Key.Text.ToString.Contains(baa.bai.cy()) = False Then
                    MsgBox(baa.bai.kn(), MsgBoxStyle.OkOnly, baa.bai.dJ())
                    Exit Sub
                End If
                ' On success the settings controls are enabled, Tb_Key is locked and the button
                ' text is switched, so the next click takes the other branch.
                If VerificaKey(Tb_Key.Text.ToString, False) = True Then
                    TextBox15.Enabled = True
                    TextBox16.Enabled = True
                    TextBox17.Enabled = True
                    ComboBox22.Enabled = True
                    Button36.Enabled = True
                    Button37.Enabled = True
                    ListBox14.Enabled = True
                    TB_MSSqlIstance.Enabled = True
                    TB_SQLUser.Enabled = True
                    ComboBox21.Enabled = True
                    TB_SQLPassword.Enabled = True
                    Label51.Visible = True
                    CB_Persistence.Checked = True
                    ListBox5.Enabled = True
                    Button17.Enabled = True
                    TB_Domain.Enabled = True
                    TextBox18.Enabled = True
                    Button20.Enabled = True
                    TB_Admin.Enabled = True
                    TB_Password_AD.Enabled = True
                    NumericUpDown7.Enabled = True
                    NumericUpDown8.Enabled = True
                    NumericUpDown9.Enabled = True
                    TextBox4.Enabled = True
                    Label53.Visible = True
                    Button13.Enabled = False
                    Tb_Key.Enabled = False
                    Bt_Register.Text = baa.bai.[If]()
                    ' The domain value is picked from ComboBox7's text among four cases, with
                    ' baa.bai.jy() used for any other text.
                    Dim PropostoDominio As String = baa.bai.bH()
                    Select Case ComboBox7.Text
                        Case baa.bai.iF()
                            PropostoDominio = baa.bai.iD()
                        Case baa.bai.[if]()
                            PropostoDominio = baa.bai.id()
                        Case baa.bai.iG()
                            PropostoDominio = baa.bai.iE()
                        Case baa.bai.ig()
                            PropostoDominio = baa.bai.ie()
                        Case Else
                            PropostoDominio = baa.bai.jy()
                    End Select
                    Dim Guid As String = baa.bai.bH()
                    Dim PassWordProposto As String = baa.bai.bH()
                    Dim SmtpPASSWORDProposta As String = baa.bai.bH()
                    Dim SqlPasswordProposto As String = baa.bai.bH()
                    ' Each password is encrypted with pippa only when its box has text. An empty
                    ' box keeps the default from baa.bai.bH() instead of an encryption of empty
                    ' text.
                    If TB_Password_AD.Text.Length > 0 Then
                        PassWordProposto = AES.AES_Encrypt(TB_Password_AD.Text, pippa)
                    End If
                    If TB_SmtpPassword.Text.Length > 0 Then
                        SmtpPASSWORDProposta = AES.AES_Encrypt(TB_SmtpPassword.Text, pippa)
                    End If
                    If TB_SQLPassword.Text.Length > 0 Then
                        SqlPasswordProposto = AES.AES_Encrypt(TB_SQLPassword.Text, pippa)
                    End If
                    ' When no config is loaded, this branch only loads it from db. None of the
                    ' entered values are written and Key is left unchanged.
                    If config Is Nothing Then
                        config = db.GetConfig(False)
                    Else
                        ' For MSSQL the same settings are written twice. The first write goes
                        ' through GetInstance(True, config); config is then reloaded, and the
                        ' second write goes through GetInstance(False, config), which is built
                        ' from the freshly stored values. Guid is taken from the existing config,
                        ' so both writes keep it.
                        If db.Is_MSSQL Then
                            Key = AES.AES_Encrypt(Tb_Key.Text.ToString, pippa)
                            Guid = config.Guid
                            db = CommonLibrary.Database.GetInstance(True, config)
                            db.SetConfig(TB_ServerPort.Text, TB_MaxDayToKeep.Text, baa.bai.Bm(), TB_SmtpServer.Text, TB_SmtpPort.Text, TB_SmtpUser.Text, SmtpPASSWORDProposta, PropostoDominio, CB_RegistryLog.Checked, TB_MailForm.Text, CB_SSLTSL.Checked, Guid, TB_MSSqlIstance.Text, TB_SQLUser.Text, SqlPasswordProposto, Key, CB_Persistence.Checked, TB_Domain.Text, TB_Admin.Text, PassWordProposto, NumericUpDown7.Value, ComboBox12.Text, NumericUpDown13.Value)
                            config = db.GetConfig(False)
                            db = CommonLibrary.Database.GetInstance(False, config)
                            db.SetConfig(TB_ServerPort.Text, TB_MaxDayToKeep.Text, baa.bai.Bm(), TB_SmtpServer.Text, TB_SmtpPort.Text, TB_SmtpUser.Text, SmtpPASSWORDProposta, PropostoDominio, CB_RegistryLog.Checked, TB_MailForm.Text, CB_SSLTSL.Checked, Guid, TB_MSSqlIstance.Text, TB_SQLUser.Text, SqlPasswordProposto, Key, CB_Persistence.Checked, TB_Domain.Text, TB_Admin.Text, PassWordProposto, NumericUpDown7.Value, ComboBox12.Text, NumericUpDown13.Value)
                        Else
                            ' Without MSSQL, only the GetInstance(False, config) instance is
                            ' written, again carrying over the existing Guid.
                            Guid = config.Guid
                            Key = AES.AES_Encrypt(Tb_Key.Text.ToString, pippa)
                            db = CommonLibrary.Database.GetInstance(False, config)
                            db.SetConfig(TB_ServerPort.Text, TB_MaxDayToKeep.Text, baa.bai.Bm(), TB_SmtpServer.Text, TB_SmtpPort.Text, TB_SmtpUser.Text, SmtpPASSWORDProposta, PropostoDominio, CB_RegistryLog.Checked, TB_MailForm.Text, CB_SSLTSL.Checked, Guid, TB_MSSqlIstance.Text, TB_SQLUser.Text, SqlPasswordProposto, Key, CB_Persistence.Checked, TB_Domain.Text, TB_Admin.Text, PassWordProposto, NumericUpDown7.Value, ComboBox12.Text, NumericUpDown13.Value)
                        End If
                    End If
                    MsgBox(baa.bai.kO(), MsgBoxStyle.Information, baa.bai.kl())
                    TabControl2.SelectedTab = TabPage16
                    LinkLabel2.Visible = False
                    Label75.Visible = False
                    Label145.Visible = False
                Else
                    ' Reached when VerificaKey returns False: the user is told and the RequestKey
                    ' form is opened.
                    If Bt_Register.Text = baa.bai.km() Then
                        MsgBox(baa.bai.kn(), MsgBoxStyle.OkOnly, baa.bai.dJ())
                        RequestKey.Show()
                    End If
                End If
            Catch ex As Exception
                ' Any exception during validation or saving shows a warning and also opens
                ' RequestKey. Controls already enabled before the exception stay enabled.
                MsgBox(baa.bai.ko(), MsgBoxStyle.Exclamation, baa.bai.kl())
                RequestKey.Show()
            End Try
        Else
            ' Only a Yes answer proceeds. The key becomes baa.bai.bH() instead of an encrypted
            ' key, Tb_Key is unlocked and the button text is set back to baa.bai.km().
            If MsgBox(baa.bai.kP(), MsgBoxStyle.YesNo, baa.bai.kp()) = vbYes Then
                Try
                    Dim PropostoDominio As String = baa.bai.bH()
                    Select Case ComboBox7.Text
                        Case baa.bai.iF()
                            PropostoDominio = baa.bai.iD()
                        Case baa.bai.[if]()
                            PropostoDominio = baa.bai.id()
                        Case baa.bai.iG()
                            PropostoDominio = baa.bai.iE()
                        Case baa.bai.ig()
                            PropostoDominio = baa.bai.ie()
                        Case Else

                            PropostoDominio = baa.bai.jy()
                    End Select
                    Tb_Key.Enabled = True
                    Bt_Register.Text = baa.bai.km()
                    Dim PassWordProposto As String = baa.bai.bH()
                    Dim SmtpPASSWORDProposta As String = baa.bai.bH()
                    Dim SqlPasswordProposto As String = baa.bai.bH()
                    If TB_Password_AD.Text.Length > 0 Then
                        PassWordProposto = AES.AES_Encrypt(TB_Password_AD.Text, pippa)
                    End If
                    If TB_SmtpPassword.Text.Length > 0 Then
                        SmtpPASSWORDProposta = AES.AES_Encrypt(TB_SmtpPassword.Text, pippa)
                    End If
                    If TB_SQLPassword.Text.Length > 0 Then
                        SqlPasswordProposto = AES.AES_Encrypt(TB_SQLPassword.Text, pippa)
                    End If
                    Dim guid As String = baa.bai.bH()

                    If config Is Nothing Then
                        config = db.GetConfig(False)
                    Else
                        ' Same double write as in the registration branch. config is reloaded
                        ' after the first write, and the last instance assigned,
                        ' GetInstance(False, config), receives the second write.
                        If db.Is_MSSQL Then
                            Key = baa.bai.bH()
                            guid = config.Guid
                            db = CommonLibrary.Database.GetInstance(True, config)
                            db.SetConfig(TB_ServerPort.Text, TB_MaxDayToKeep.Text, baa.bai.Bm(), TB_SmtpServer.Text, TB_SmtpPort.Text, TB_SmtpUser.Text, SmtpPASSWORDProposta, PropostoDominio, CB_RegistryLog.Checked, TB_MailForm.Text, CB_SSLTSL.Checked, guid, TB_MSSqlIstance.Text, TB_SQLUser.Text, SqlPasswordProposto, Key, CB_Persistence.Checked, TB_Domain.Text, TB_Admin.Text, PassWordProposto, NumericUpDown7.Value, ComboBox12.Text, NumericUpDown13.Value)
                            config = db.GetConfig(False)
                            db = CommonLibrary.Database.GetInstance(True, config)
                            db = CommonLibrary.Database.GetInstance(False, config)
                            db.SetConfig(TB_ServerPort.Text, TB_MaxDayToKeep.Text, baa.bai.Bm(), TB_SmtpServer.Text, TB_SmtpPort.Text, TB_SmtpUser.Text, SmtpPASSWORDProposta, PropostoDominio, CB_RegistryLog.Checked, TB_MailForm.Text, CB_SSLTSL.Checked, guid, TB_MSSqlIstance.Text, TB_SQLUser.Text, SqlPasswordProposto, Key, CB_Persistence.Checked, TB_Domain.Text, TB_Admin.Text, PassWordProposto, NumericUpDown7.Value, ComboBox12.Text, NumericUpDown13.Value)
                        Else
                            guid = config.Guid
                            Key = baa.bai.bH()
                            ' Here the SQL password box is encrypted whatever its length,
                            ' replacing the value computed above.
                            SqlPasswordProposto = AES.AES_Encrypt(TB_SQLPassword.Text, pippa)
                            db = CommonLibrary.Database.GetInstance(False, config)
                            db.SetConfig(TB_ServerPort.Text, TB_MaxDayToKeep.Text, baa.bai.Bm(), TB_SmtpServer.Text, TB_SmtpPort.Text, TB_SmtpUser.Text, SmtpPASSWORDProposta, PropostoDominio, CB_RegistryLog.Checked, TB_MailForm.Text, CB_SSLTSL.Checked, guid, TB_MSSqlIstance.Text, TB_SQLUser.Text, SqlPasswordProposto, Key, CB_Persistence.Checked, TB_Domain.Text, TB_Admin.Text, PassWordProposto, NumericUpDown7.Value, ComboBox12.Text, NumericUpDown13.Value)
                        End If
                    End If

                    ' Stop and Start each swallow their own errors, so Start is attempted even
                    ' when Stop fails, with a 3.5 second pause between the two calls.
                    Dim g02p As New System.ServiceProcess.ServiceController(baa.bai.iS())
                    Try
                        g02p.Stop()
                    Catch ex As Exception
                    End Try
                    Thread.Sleep(3500)
                    Try
                        g02p.Start()
                    Catch ex As Exception
                    End Try
                    MsgBox(baa.bai.kQ(), MsgBoxStyle.OkOnly, baa.bai.dI())
                    ' Application.Restart closes and relaunches the program. The empty outer Catch
                    ' means any failure in this branch ends without a message.
                    Application.Restart()
                Catch ex As Exception
                End Try
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shared by the OS, process and user grids. Takes the computer name from the first column of
    ''' the current row, loads that computer and its last user from db, fills the D-prefixed fields
    ''' and shows Asset unless ctrl is True.
    ''' </summary>
    Private Sub gridOS_CellContentDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles gridOS.CellContentDoubleClick, gridProcess.CellContentDoubleClick, gridUser.CellContentDoubleClick
        ' Thirteen fields are cleared here. DNotebook, DMonitorSize, DWarranty and DPurcaseDate
        ' are not cleared, so they keep earlier values if the handler returns before a record is
        ' found.
        DComputerName = baa.bai.bH()
        DManufacturer = baa.bai.bH()
        DModel = baa.bai.bH()
        DSystemType = baa.bai.bH()
        DPhisycalMemory = baa.bai.bH()
        DDate = baa.bai.bH()
        DLastUser = baa.bai.bH()
        DDomain = baa.bai.bH()
        DOffice = baa.bai.bH()
        DAntivirus = baa.bai.bH()
        DWinFirewall = baa.bai.bH()
        DResolution = baa.bai.bH()
        DEnable = baa.bai.bH()
        If sender.Rows.Count > 0 Then
            ' sender is typed as Object, so Rows and CurrentRow are resolved by late binding at
            ' run time. An empty name returns before any database call.
            Dim CodiceHAshSelezionato As String = sender.Rows(sender.CurrentRow.Index).Cells(0).Value.ToString
            If CodiceHAshSelezionato.Length = 0 Then

                Return
            End If
            ' The filter wraps the name between baa.bai.bB() and baa.bai.bb(). Only the first
            ' returned record is used below.
            Dim comput() = db.GetComputer(baa.bai.bB() & CodiceHAshSelezionato & baa.bai.bb(), True)
            If comput Is Nothing OrElse comput.Length = 0 Then
                Return
            End If
            ' The last user is found in two steps: first the last id recorded for this computer
            ' name, then the user linked to that id.
            Dim ultimoutente As String = db.Get_Last_User_Used_a_Computer(db.Get_Last_Id_ComputerName(CodiceHAshSelezionato)).ToString

            Dim userInfo() As ITAssetTool.DataType.ZALVAVIAUser
            ' The prefix of the user filter depends on whether config.SQLUser has text, choosing
            ' baa.bai.be() or baa.bai.bF().
            If config.SQLUser.Length > 0 Then
                userInfo = db.GetUser(baa.bai.be() & ultimoutente & baa.bai.bb(), Nothing, Nothing, Nothing)
            Else
                userInfo = db.GetUser(baa.bai.bF() & ultimoutente & baa.bai.bb(), Nothing, Nothing, Nothing)
            End If
            DComputerName = CodiceHAshSelezionato
            DManufacturer = comput(0).Manufacturer()
            DModel = comput(0).Model()
            DSystemType = comput(0).SystemType()
            DPhisycalMemory = comput(0).PhisycalMemory()
            DDate = (EpochToDateTime(comput(0).PcDate())).ToString
            DOffice = comput(0).Office
            DAntivirus = comput(0).Antivirus
            DWinFirewall = comput(0).WinFirewall
            DResolution = comput(0).Resolution
            DEnable = comput(0).Enable
            DNotebook = comput(0).Notebook()
            DMonitorSize = comput(0).MonitorSize()
            Dim myTags As New List(Of TabVar)()
            ' Looks up a per-computer entry by baa.bai.bg() and the record Id. Its first entry's
            ' Value is read as a number of years.
            myTags = db.GetTabVar(baa.bai.bg(), CType(comput(0), DbRecord).Id, Nothing, Nothing, baa.bai.bH())
            Dim years As Integer
            ' years actually holds days. With no entry it is 365. A value of 3 gives CInt(365 * 3)
            ' = 1095. A value of 1.5 gives 547.5, which CInt rounds to the even 548.
            If myTags.Count = 0 Then
                years = 365
            Else
                years = (CInt(365 * CDbl(myTags(0).Value)))
            End If
            Dim warranty As String = baa.bai.BN()

            ' A PurchaseDate of zero or below gives baa.bai.Bn(); otherwise the days from purchase
            ' to now decide. For example, 700 days with the default 365 gives baa.bai.BN(), while
            ' 700 days with a value of 2 (730 days) gives baa.bai.Bm().
            If comput(0).PurchaseDate <= 0 Then
                warranty = baa.bai.Bn()

            Else

                If DateDiff(DateInterval.Day, EpochToDateTime(comput(0).PurchaseDate), Now) <= years Then
                    warranty = baa.bai.Bm()
                Else
                    warranty = baa.bai.BN()
                End If
            End If
            DWarranty = warranty
            DPurcaseDate = comput(0).PurchaseDate
            If userInfo.Length > 0 Then
                ' The username is kept only when it differs from baa.bai.bE(), and the domain only
                ' when it differs from baa.bai.bH(). When no user is found, both fields get
                ' baa.bai.ao().
                If userInfo(0).Username() <> baa.bai.bE() Then
                    DLastUser = userInfo(0).Username()
                End If
                If userInfo(0).Domain <> baa.bai.bH() Then
                    DDomain = userInfo(0).Domain()
                End If
            Else
                DLastUser = baa.bai.ao()
                DDomain = baa.bai.ao()
            End If

            If ctrl = False Then
                Asset.Show()
                Asset.Focus()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Keeps TextBox2 130 pixels narrower than ReportPCDataGrid2, with its right edge 5 pixels left
    ''' of Bt_Update. For a 600-pixel grid the box is 470 wide and starts 475 pixels left of the
    ''' button.
    ''' </summary>
    Private Sub SplitContainer1_SplitterMoved(sender As Object, e As SplitterEventArgs) Handles SplitContainer1.SplitterMoved
        TextBox2.Width = ReportPCDataGrid2.Width - 130
        TextBox2.Left = Bt_Update.Left - TextBox2.Width - 5
    End Sub

    ''' <summary>
    ''' Opens the note dialog modally, and only when DComputerName has text.
    ''' </summary>
    Private Sub NoteToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NoteToolStripMenuItem.Click
        If DComputerName.Length > 0 Then
            FormNote.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Same lookup and field filling as the grid handler. Here the computer name comes from the
    ''' first selected item of ListBox2, and the computer filter uses baa.bai.KI() as its prefix
    ''' instead of baa.bai.bB().
    ''' </summary>
    Private Sub ListBox2_DoubleClick(sender As Object, e As EventArgs) Handles ListBox2.DoubleClick
        DComputerName = baa.bai.bH()
        DManufacturer = baa.bai.bH()
        DModel = baa.bai.bH()
        DSystemType = baa.bai.bH()
        DPhisycalMemory = baa.bai.bH()
        DDate = baa.bai.bH()
        DLastUser = baa.bai.bH()
        DDomain = baa.bai.bH()
        DOffice = baa.bai.bH()
        DAntivirus = baa.bai.bH()
        DWinFirewall = baa.bai.bH()
        DResolution = baa.bai.bH()
        DEnable = baa.bai.bH()
        For i = 0 To ListBox2.SelectedItems.Count - 1
            DComputerName = ListBox2.SelectedIndices(i).ToString
        Next
        ' The first selected item is the computer used from here on. Empty text returns before any
        ' database call.
        DComputerName = ListBox2.SelectedItems(0).ToString
        If DComputerName.ToString.Length = 0 Then
            Return
        End If
        Dim CodiceHAshSelezionato As String = ListBox2.SelectedItems(0).ToString
        Dim comput() = db.GetComputer(baa.bai.KI() & CodiceHAshSelezionato & baa.bai.bb(), True)
        If comput Is Nothing OrElse comput.Length = 0 Then
            Return
        End If
        Dim ultimoutente As String = db.Get_Last_User_Used_a_Computer(db.Get_Last_Id_ComputerName(CodiceHAshSelezionato)).ToString
        Dim userInfo() As ITAssetTool.DataType.ZALVAVIAUser
        If config.SQLUser.Length > 0 Then
            userInfo = db.GetUser(baa.bai.be() & ultimoutente & baa.bai.bb(), Nothing, Nothing, Nothing)
        Else
            userInfo = db.GetUser(baa.bai.bF() & ultimoutente & baa.bai.bb(), Nothing, Nothing, Nothing)
        End If


        DManufacturer = comput(0).Manufacturer()
        DModel = comput(0).Model()
        DSystemType = comput(0).SystemType()
        DPhisycalMemory = comput(0).PhisycalMemory()
        DDate = (EpochToDateTime(comput(0).PcDate())).ToString
        DOffice = comput(0).Office
        DAntivirus = comput(0).Antivirus
        DWinFirewall = comput(0).WinFirewall
        DResolution = comput(0).Resolution
        DEnable = comput(0).Enable
        DNotebook = comput(0).Notebook()
        DMonitorSize = comput(0).MonitorSize()
        Dim myTags As New List(Of TabVar)()
        myTags = db.GetTabVar(baa.bai.bg(), CType(comput(0), DbRecord).Id, Nothing, Nothing, baa.bai.bH())
        ' Same day count and warranty rule as the grid handler: 365 days by default, or 365 times
        ' the stored value.
        Dim years As Integer
        If myTags.Count = 0 Then
            years = 365
        Else
            years = (CInt(365 * CDbl(myTags(0).Value)))
        End If
        Dim warranty As String = baa.bai.BN()

        If comput(0).PurchaseDate <= 0 Then
            warranty = baa.bai.Bn()

        Else

            If DateDiff(DateInterval.Day, EpochToDateTime(comput(0).PurchaseDate), Now) <= years Then
                warranty = baa.bai.Bm()
            Else
                warranty = baa.bai.BN()
            End If
        End If
        DWarranty = warranty
        DPurcaseDate = comput(0).PurchaseDate
        If userInfo.Length > 0 Then
            If userInfo(0).Username() <> baa.bai.bE() Then
                DLastUser = userInfo(0).Username()
            End If
            If userInfo(0).Domain <> baa.bai.bH() Then
                DDomain = userInfo(0).Domain()
            End If
        Else
            DLastUser = baa.bai.ao()
            DDomain = baa.bai.ao()
        End If

        If ctrl = False Then
            Asset.Show()
            Asset.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Adds the text in TextBox3 as an exclusion when it is longer than seven characters and, after
    ''' trimming, starts with one of three values from baa.bai. Otherwise it shows the same message
    ''' as for text that is too short.
    ''' </summary>
    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        If AES.AES_Decrypt(LoginForm.role, pippa) = baa.bai.dH() Then
            MsgBox(baa.bai.FC(), MsgBoxStyle.OkOnly, baa.bai.dI())
            Exit Sub
        End If
        If TextBox3.Text.Length > 7 Then
            If Trim(TextBox3.Text).StartsWith(baa.bai.CC()) = True Or Trim(TextBox3.Text).StartsWith(baa.bai.CD()) = True Or Trim(TextBox3.Text).StartsWith(baa.bai.Cc()) Then
                ' The prefix test uses the trimmed text, but the untrimmed text is what gets
                ' stored. The grid is then refilled through PopulatingExclusion.
                db.AddExclusion(TextBox3.Text, baa.bai.Ew(), baa.bai.kq(), baa.bai.kR())
                PopulatingExclusion(baa.bai.bH())
            Else
                MsgBox(baa.bai.kr(), MsgBoxStyle.OkOnly, baa.bai.dI())
            End If
        Else
            MsgBox(baa.bai.kr(), MsgBoxStyle.OkOnly, baa.bai.dI())
        End If
    End Sub


    ''' <summary>
    ''' Deletes the exclusion matching TextBox3 after only the length check: eight characters pass,
    ''' seven do not, and no prefix test is made.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        If AES.AES_Decrypt(LoginForm.role, pippa) = baa.bai.dH() Then
            MsgBox(baa.bai.FC(), MsgBoxStyle.OkOnly, baa.bai.dI())
            Exit Sub
        End If
        If TextBox3.Text.Length > 7 Then
            db.DeleteExclusion(TextBox3.Text)
            PopulatingExclusion(baa.bai.bH())

        Else
            MsgBox(baa.bai.kr(), MsgBoxStyle.OkOnly, baa.bai.dI())
        End If
    End Sub

    ''' <summary>
    ''' Copies the clicked cell, from any column, into TextBox3 unless it equals baa.bai.Ew() or
    ''' baa.bai.Ff(). An empty cell makes ToString throw, and the empty Catch ignores it.
    ''' </summary>
    Private Sub ExclusionDatagrid_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles ExclusionDatagrid.CellContentClick
        Try
            Dim CodiceHash As String = ExclusionDatagrid.Rows(ExclusionDatagrid.CurrentRow.Index).Cells(e.ColumnIndex).Value.ToString
            If Not CodiceHash = baa.bai.Ew() Then
                If Not CodiceHash = baa.bai.Ff() Then
                    TextBox3.Text = CodiceHash
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Runs only while the form is visible. When the box is checked, the filter is baa.bai.ks()
    ''' followed by software, joined with baa.bai.kS() only when software has non-blank text. When
    ''' unchecked, software is used alone.
    ''' </summary>
    Private Sub CheckBox10_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox10.CheckedChanged
        If Me.Visible Then
            Cursor.Current = Cursors.WaitCursor
            ' DoEvents lets the wait cursor appear before the query blocks the UI thread.
            Application.DoEvents()
            Dim myList As New List(Of Software)
            Dim value As String = software
            Dim filtro2 As String = baa.bai.bH()
            If software.ToString.Trim.Length > 0 Then
                filtro2 = baa.bai.kS()
            End If
            If CheckBox10.Checked Then
                value = baa.bai.ks() & filtro2 & software
            End If
            Dim mysoft() = db.GetSoftware(value, baa.bai.HF(), Nothing, False)

            ' PopulatedSoftwares is cleared and rebuilt with the same records passed to the grid,
            ' so both hold the latest result.
            PopulatedSoftwares.Clear()
            For Each myrecord In mysoft
                myList.Add(myrecord)
                PopulatedSoftwares.Add(myrecord)
            Next
            SoftwareDataGrid3.PopulatingSoftware(myList)
            Cursor.Current = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' Updates the exclusion in the first column of the current row to the text in TextBox3. It
    ''' needs more than seven characters and a current row, and leaves rows whose value equals
    ''' baa.bai.Ew() or baa.bai.Ff() untouched.
    ''' </summary>
    Private Sub Button21_Click(sender As Object, e As EventArgs) Handles Button21.Click
        If AES.AES_Decrypt(LoginForm.role, pippa) = baa.bai.dH() Then
            MsgBox(baa.bai.FC(), MsgBoxStyle.OkOnly, baa.bai.dI())
            Exit Sub
        End If
        If TextBox3.Text.Length > 7 Then
            If ExclusionDatagrid.CurrentRow Is Nothing Then
                Exit Sub
            End If
            Dim CodiceHash As String = ExclusionDatagrid.Rows(ExclusionDatagrid.CurrentRow.Index).Cells(0).Value.ToString
            If Not CodiceHash = baa.bai.Ew() Then
                If Not CodiceHash = baa.bai.Ff() Then
                    ' The new text is passed first and the old value from the grid last. The list
                    ' is then refilled so the grid shows the change.
                    db.UpdateExclusion(TextBox3.Text, baa.bai.Ew(), CodiceHash)
                    PopulatingExclusion(baa.bai.bH())
                End If
            End If

        Else
            MsgBox(baa.bai.kr(), MsgBoxStyle.OkOnly, baa.bai.dJ())
        End If
    End Sub

End Class
