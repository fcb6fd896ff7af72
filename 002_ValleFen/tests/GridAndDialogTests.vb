Imports CommonLibrary
Imports ValleFen

''' <summary>
''' Jobs of 002's grid controls and dialogs, run through their own handlers. The handlers reach
''' FormServer and LoginForm through their default instances (My.Forms). Helpers are FormServerTests'
''' (FormServer behind the wall of its start, a Database on a SQLite file of the test, message boxes
''' recorded and answered).
''' </summary>
<Collection("WinForms")>
Public Class GridAndDialogTests
    Const Key As String = "test key"

    ''' <summary>The default FormServer with what its Load sets: Instance, AES, the key and the database.</summary>
    Shared Function MainWindow(ParamArray tables As String()) As FormServer
        Dim fs = FormServerTests.FormServerBehindTheWall()
        FormServerTests.UseAsDefaultInstance(fs)
        FormServer.Instance = fs
        fs.db = FormServerTests.NewDatabase(tables)
        fs.pippa = Key
        fs.AES = New AES_Encryptor()
        Return fs
    End Function

    Shared Sub SignedInAs(role As String)
        Global.ValleFen.My.MyProject.Forms.LoginForm.role = New AES_Encryptor().AES_Encrypt(role, Key)
    End Sub

    Shared Function Click(form As Object, handler As String) As List(Of String)
        Return FormServerTests.Messages(Sub() FormServerTests.Invoke(form, handler, Nothing, EventArgs.Empty))
    End Function

    <Fact>
    Public Sub Password_change_refuses_short_or_unequal_passwords()
        Dim f As New Change_password
        f.PasswordTextBox.Text = "abc1234" : f.ConfirmTextBox.Text = "abc1234"
        Assert.Equal({ProgramText.PasswordTooShortMessage()}, Click(f, "OK_Click"))
        f.PasswordTextBox.Text = "abcd1234" : f.ConfirmTextBox.Text = "abcd1235"
        Assert.Equal({ProgramText.PasswordMismatchMessage()}, Click(f, "OK_Click"))
    End Sub

    <Fact>
    Public Sub Credential_profile_is_refused_to_a_read_only_user()
        MainWindow()
        Dim f As New RdpShellLogin
        SignedInAs(ZALVAVIA_PWX.ToolRoles.Viewer.ToString())
        Assert.Equal({"You have no permissions to change anything"}, Click(f, "Button1_Click"))
        SignedInAs(ZALVAVIA_PWX.ToolRoles.Admin.ToString())
        Assert.Equal({"Please type at least 4 characters to identify this config"}, Click(f, "Button1_Click"))
    End Sub

    <Fact>
    Public Sub Credential_profile_grid_ignores_a_click_on_its_empty_list()
        Dim f As New RdpShellLogin
        FormServerTests.Invoke(f, "DataGridView1_CellClick", f.DataGridView1, New DataGridViewCellEventArgs(0, -1))
        Assert.Equal("", f.TextBox3.Text)
    End Sub

    <Fact>
    Public Sub Computer_grid_fills_the_disks_of_the_clicked_computer()
        Dim fs = MainWindow("CREATE TABLE Disk (Id_Computer INTEGER, Label TEXT, Size REAL, Free REAL, DatePC INTEGER)")
        fs.ShareGridReportPCSoftware.TabPages.Add(fs.TabPage1) ' the Computers tab and the disk grid's columns, as the designer makes them
        For Each c In {"Label", "Size", "Free", "Free %"}
            fs.DataGridDisk.Columns.Add(c, c)
        Next
        fs.db.AddDisk(7, "C:", 100.0 * 1024 ^ 3, 25.0 * 1024 ^ 3, 1)
        fs.db.AddDisk(7, "D:", 50.0 * 1024 ^ 3, 40.0 * 1024 ^ 3, 1)
        fs.db.AddDisk(8, "C:", 10.0 * 1024 ^ 3, 1.0 * 1024 ^ 3, 1)
        ' The computer list itself stops at a hidden query (Database.GetComputer); it hands the grid its database.
        FormServerTests.Messages(Sub() fs.ComputerDataGrid2.PopulatingComputer())
        fs.ComputerDataGrid2.PopulatingDisk(Texts.SqlDiskByComputer & 7 & Texts.SqlByComputerEnd)
        Assert.Equal({"C:|100|25|25", "D:|50|40|80"}, FormServerTests.DataRows(fs.DataGridDisk).Select(Function(r) String.Join("|", FormServerTests.Cells(r))))
        Assert.Equal("100", fs.DHDTot)
        Assert.Equal("25", fs.DHDFree)
    End Sub

    <Fact>
    Public Sub Print_options_dialog_sets_the_list_the_software_report_prints()
        Dim fs = MainWindow()
        Dim d As New Dialog1
        Assert.Equal({"Seleziona un tipo di stampa"}, Click(d, "OK_Button_Click"))
        d.ComboBox1.SelectedIndex = 1
        Click(d, "OK_Button_Click")
        Assert.Equal(1, fs.print_option)
        Assert.Equal(DialogResult.OK, d.DialogResult)
        Click(New Dialog1, "Cancel_Button_Click")
        Assert.Equal(-1, fs.print_option)
    End Sub

    <Fact>
    Public Sub Computer_grid_refuses_the_enable_toggle_to_a_read_only_user()
        Dim fs = MainWindow()
        Dim grid = fs.ComputerDataGrid2
        fs.Controls.Add(grid) ' the grid makes its columns when it gets its parent
        grid.Rows.Add("PC-1", "bob", "Acme", "Desktop", "M1", "x64", 8L, "S1", "True", "AV", "True", "True", "Office", "1920x1080", "24", True, Now, "1", TimeSpan.Zero, False, Nothing)
        fs.populate_computer_extra.Stop() ' started by the first cell's click: it fills the detail grids
        SignedInAs(Texts.RestrictedRole)
        Assert.Equal({Texts.NotAdminMessage}, FormServerTests.Messages(Sub() grid.CurrentCell = grid.Rows(0).Cells(15)))
        Assert.Equal(True, grid.Rows(0).Cells(15).Value)
        Assert.Equal("PC-1", fs.DComputerName)
    End Sub

    <Fact>
    Public Sub Software_grid_leaves_monitoring_alone_on_a_click_on_the_monitor_header()
        Dim fs = MainWindow("CREATE TABLE Software (Id INTEGER PRIMARY KEY, Name TEXT, Version TEXT, Vendor TEXT, Monitor INTEGER)",
                            "CREATE TABLE SoftwarePc (Id_Software INTEGER, Id_Computer INTEGER, RegID TEXT, DatePC INTEGER)",
                            "INSERT INTO Software VALUES (1, 'Editor', '1.0', 'Acme', 0)",
                            "INSERT INTO SoftwarePc VALUES (1, 7, '12', 1700000000)")
        SignedInAs(ZALVAVIA_PWX.ToolRoles.Admin.ToString())
        Dim grid = fs.SoftwareDataGrid1
        fs.Controls.Add(grid) ' the grid makes its columns when it gets its parent
        grid.Rows.Add("Editor", "Acme", "1.0", Now, False)
        grid.CurrentCell = grid.Rows(0).Cells(4)
        FormServerTests.Invoke(grid, "OnCellClick", New DataGridViewCellEventArgs(4, -1))
        Using dr = fs.db.QueryReaderStart("SELECT Monitor FROM Software WHERE Id = 1")
            dr.Read()
            Assert.Equal(0L, CLng(dr(0)))
        End Using
        Assert.Equal(False, grid.Rows(0).Cells(4).Value)
    End Sub

    <Fact>
    Public Sub Pc_report_grid_finds_a_closed_port_closed()
        Dim listener As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        listener.Start()
        Dim port = CType(listener.LocalEndpoint, Net.IPEndPoint).Port
        listener.Stop()
        Dim open = GetType(ReportPCDataGrid).GetMethod("IsPortOpen", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(New ReportPCDataGrid, {"127.0.0.1", port})
        Assert.False(CBool(open))
    End Sub
End Class
