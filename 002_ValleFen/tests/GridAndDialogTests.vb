Imports CommonLibrary
Imports CommonLibrary.ITAssetTool.DataType
Imports ValleFen

''' <summary>
''' Jobs of 002's grid controls and dialogs, run through their own handlers on the program's default
''' form instances (the handlers reach FormServer and LoginForm through My.Forms). Helpers are
''' FormServerTests' (a Database on a SQLite file of the test, message boxes recorded and answered).
''' </summary>
<Collection("WinForms")>
Public Class GridAndDialogTests
    Const Key As String = "test key"

    ''' <summary>FormServer as its Load leaves it: Instance, AES, the key and the database.</summary>
    Shared Function MainWindow(ParamArray tables As String()) As FormServer
        Dim fs = Global.ValleFen.My.MyProject.Forms.FormServer
        FormServer.Instance = fs
        fs.db = FormServerTests.NewDatabase(tables)
        fs.pippa = Key
        fs.AES = New AES_Encryptor()
        Return fs
    End Function

    Shared Sub SignedInAs(role As String)
        Global.ValleFen.My.MyProject.Forms.LoginForm.role = New AES_Encryptor().AES_Encrypt(role, Key)
    End Sub

    <Fact>
    Public Sub Password_change_refuses_short_or_unequal_passwords()
        Dim f As New Change_password
        f.PasswordTextBox.Text = "abc1234" : f.ConfirmTextBox.Text = "abc1234"
        Assert.Equal({ProgramText.PasswordTooShortMessage()}, FormServerTests.Messages(Sub() FormServerTests.Invoke(f, "OK_Click", Nothing, EventArgs.Empty)))
        f.PasswordTextBox.Text = "abcd1234" : f.ConfirmTextBox.Text = "abcd1235"
        Assert.Equal({ProgramText.PasswordMismatchMessage()}, FormServerTests.Messages(Sub() FormServerTests.Invoke(f, "OK_Click", Nothing, EventArgs.Empty)))
    End Sub

    <Fact>
    Public Sub Credential_profile_is_refused_to_a_read_only_user()
        MainWindow()
        Dim f As New RdpShellLogin
        SignedInAs(ZALVAVIA_PWX.ToolRoles.Viewer.ToString())
        Assert.Equal({"You have no permissions to change anything"}, FormServerTests.Messages(Sub() FormServerTests.Invoke(f, "Button1_Click", Nothing, EventArgs.Empty)))
        SignedInAs(ZALVAVIA_PWX.ToolRoles.Admin.ToString())
        Assert.Equal({"Please type at least 4 characters to identify this config"}, FormServerTests.Messages(Sub() FormServerTests.Invoke(f, "Button1_Click", Nothing, EventArgs.Empty)))
    End Sub

    <Fact>
    Public Sub Computer_grid_fills_the_disks_of_the_clicked_computer()
        Dim fs = MainWindow("CREATE TABLE Disk (Id_Computer INTEGER, Label TEXT, Size REAL, Free REAL, DatePC INTEGER)")
        fs.db.AddDisk(7, "C:", 100.0 * 1024 ^ 3, 25.0 * 1024 ^ 3, 1)
        fs.db.AddDisk(7, "D:", 50.0 * 1024 ^ 3, 40.0 * 1024 ^ 3, 1)
        fs.db.AddDisk(8, "C:", 10.0 * 1024 ^ 3, 1.0 * 1024 ^ 3, 1)
        ' The computer list itself stops at a hidden query (Database.GetComputer); it hands the grid its database.
        FormServerTests.Messages(Sub() fs.ComputerDataGrid2.PopulatingComputer())
        fs.ComputerDataGrid2.PopulatingDisk(Texts.SqlDiskByComputer & 7 & Texts.SqlByComputerEnd)
        Assert.Equal({"C:|100|25|25", "D:|50|40|80"}, fs.DataGridDisk.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) String.Join("|", FormServerTests.Cells(r))))
        Assert.Equal("100", fs.DHDTot)
        Assert.Equal("25", fs.DHDFree)
    End Sub

    <Fact>
    Public Sub Print_options_dialog_sets_the_list_the_software_report_prints()
        Dim fs = MainWindow()
        Dim d As New Dialog1
        Assert.Equal({"Seleziona un tipo di stampa"}, FormServerTests.Messages(Sub() FormServerTests.Invoke(d, "OK_Button_Click", Nothing, EventArgs.Empty)))
        d.ComboBox1.SelectedIndex = 1
        FormServerTests.Invoke(d, "OK_Button_Click", Nothing, EventArgs.Empty)
        Assert.Equal(1, fs.print_option)
        Assert.Equal(DialogResult.OK, d.DialogResult)
        FormServerTests.Invoke(New Dialog1, "Cancel_Button_Click", Nothing, EventArgs.Empty)
        Assert.Equal(-1, fs.print_option)
    End Sub
End Class
