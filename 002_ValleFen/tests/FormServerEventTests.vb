Imports System.Reflection
Imports CommonLibrary
Imports ValleFen

''' <summary>
''' FormServer's event handlers, run through the events of its own controls: each control
''' is given to FormServer through its WithEvents member, which joins the Handles clauses, and the
''' control then raises the event as a user's action would. Helpers are FormServerTests'.
''' </summary>
<Collection("WinForms")>
Public Class FormServerEventTests
    Const Flags As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public

    Shared Sub Raise(control As Object, onEvent As String, args As EventArgs)
        Dim m = control.GetType().GetMethod(onEvent, Flags, Nothing, {args.GetType()}, Nothing)
        Try
            m.Invoke(control, {args})
        Catch ex As TargetInvocationException
            System.Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(ex.InnerException).Throw()
        End Try
    End Sub

    <Fact>
    Public Sub Ctrl_on_a_grid_turns_the_multi_select_filter_on_and_off()
        Using f = FormServerTests.FormServerBehindTheWall()
            f.gridProcess = New DataGridView()
            f.ShareGrid = New DataGridView()
            Raise(f.gridProcess, "OnKeyDown", New KeyEventArgs(Keys.ControlKey))
            Assert.True(f.ctrl)
            Raise(f.ShareGrid, "OnKeyUp", New KeyEventArgs(Keys.ControlKey))
            Assert.False(f.ctrl)
            Raise(f.gridProcess, "OnKeyDown", New KeyEventArgs(Keys.A))
            Assert.False(f.ctrl)
        End Using
    End Sub

    <Fact>
    Public Sub Choosing_a_computer_lists_its_scan_dates_and_starts_the_tab_filter()
        Dim db = FormServerTests.NewDatabase(
            "CREATE TABLE computer (Id INTEGER PRIMARY KEY, ComputerName TEXT)",
            "CREATE TABLE startup (Id INTEGER PRIMARY KEY AUTOINCREMENT, Id_Computer INTEGER, Name TEXT, Caption TEXT, Description TEXT, Command TEXT, Location TEXT, User TEXT, DatePC INTEGER)",
            "INSERT INTO computer (Id, ComputerName) VALUES (4, 'PC-04'), (5, 'PC-05')",
            "INSERT INTO startup (Id_Computer, Name, DatePC) VALUES (4, 'a', 1700000000), (4, 'b', 1700000000), (4, 'c', 1700086400), (5, 'd', 1600000000)")
        Using f = FormServerTests.FormServerBehindTheWall()
            FormServerTests.Invoke(f, "Form3_Load", f, EventArgs.Empty)
            f.db = db
            f.ListBox21 = New ListBox()
            f.ComboBox29 = New ComboBox()
            f.ListBox21.Items.AddRange({"PC-04", "PC-05"})
            f.ListBox21.SelectedIndex = 0
            Assert.Equal({ManagementDate.EpochToDateTime(1700086400), ManagementDate.EpochToDateTime(1700000000)}, f.ComboBox29.Items.Cast(Of Object).ToArray())
            Assert.Contains("PC-04", f.startup_filter)
            Assert.Equal(f.startup_filter, f.TextBox1.Text)
            f.ComboBox29.SelectedIndex = 1
            Assert.Contains(ManagementDate.EpochToDateTime(1700000000).ToString, f.startup_filter)
        End Using
    End Sub

    <Fact>
    Public Sub First_computer_pick_on_the_printers_and_shares_tabs_lists_its_dates()
        Dim db = FormServerTests.NewDatabase("CREATE TABLE computer (Id INTEGER PRIMARY KEY, ComputerName TEXT)",
                                             "INSERT INTO computer VALUES (7, 'PC-07')",
                                             "CREATE TABLE softwarepc (Id_Software INTEGER, Id_Computer INTEGER, RegID INTEGER, DatePC INTEGER)",
                                             "INSERT INTO softwarepc VALUES (1, 7, 1, 1700000100)",
                                             "CREATE TABLE share (Id INTEGER PRIMARY KEY AUTOINCREMENT, Id_Computer INTEGER, Name TEXT, Description TEXT, Folder TEXT, LastModified INTEGER)",
                                             "INSERT INTO share (Id_Computer, Name, Description, Folder, LastModified) VALUES (7, 'docs', 'Documents', 'C:\docs', 1700000000)")
        Using f = FormServerTests.FormServerBehindTheWall()
            FormServerTests.Invoke(f, "Form3_Load", f, EventArgs.Empty)
            f.db = db
            f.ListBox16 = New ListBox()
            f.ListBox22 = New ListBox()
            f.ListBox16.Items.Add("PC-07")
            f.ListBox22.Items.Add("PC-07")
            ' The grids' reload that follows reads the filter (its computer part is not given).
            FormServerTests.Messages(Sub() f.ListBox16.SelectedIndex = 0)
            Assert.Contains("PC-07", f.printer_filter)
            Assert.Equal({ManagementDate.EpochToDateTime(1700000100)}, f.ComboBox24.Items.Cast(Of Object))
            FormServerTests.Messages(Sub() f.ListBox22.SelectedIndex = 0)
            Assert.Contains("PC-07", f.Share_filter)
            Assert.Equal({ManagementDate.EpochToDateTime(1700000000)}, f.ComboBox32.Items.Cast(Of Object))
        End Using
    End Sub

    <Fact>
    Public Sub A_settings_choice_is_stored_in_the_tab_variable_the_tab_loads_it_from()
        Dim db = FormServerTests.NewDatabase(
            "CREATE TABLE tabvar (Id INTEGER PRIMARY KEY AUTOINCREMENT, Code TEXT, Field TEXT, Value TEXT, Time INTEGER)",
            "INSERT INTO tabvar (Code, Field, Value) VALUES ('" & Language.ModuleAlert & "', '" & Language.OSAntiVirusDefinitionText & "', 'Old AV')")
        Using f = FormServerTests.FormServerBehindTheWall()
            f.db = db
            f.ComboBox13 = New ComboBox()
            f.ComboBox13.Items.AddRange({"Old AV", "New AV"})
            f.ComboBox13.SelectedIndex = 1
            Dim stored = db.GetTabVar(Language.ModuleAlert, Language.OSAntiVirusDefinitionText)
            Assert.Equal({"New AV"}, stored.Select(Function(t) CStr(t.Value)).ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub Timer2_clears_the_SQL_Server_down_flag_and_restarts_the_watch()
        Using f = FormServerTests.FormServerBehindTheWall()
            f.Timer2 = New Timer()
            f.Timer2.Enabled = True
            Database.SQLServerDown = True
            Try
                Raise(f.Timer2, "OnTick", EventArgs.Empty)
                Assert.False(Database.SQLServerDown)
                Assert.False(f.Timer2.Enabled)
                Assert.True(f.Timer_SQLServerDown.Enabled)
            Finally
                Database.SQLServerDown = False
                f.Timer_SQLServerDown.Enabled = False
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub A_click_on_a_schedule_puts_it_in_the_fields_the_schedule_buttons_read()
        Using f = FormServerTests.FormServerBehindTheWall()
            f.ScheduleDatagrid = New DataGridView()
            f.ScheduleDatagrid.Columns.AddRange(Enumerable.Range(0, 8).Select(Function(i) CType(New DataGridViewTextBoxColumn, DataGridViewColumn)).ToArray())
            ' A row as PopulatingSchedule writes it: Id, destination, type, frequency, day, hour:minute, filter, status.
            f.ScheduleDatagrid.Rows.Add(1, "it@example.org", "Software", "Weekly", 3, "7:30", "Vendor = 'X'", "ACTIVE")
            Raise(f.ScheduleDatagrid, "OnCellClick", New DataGridViewCellEventArgs(2, 0))
            Assert.Equal("it@example.org", f.TextBox11.Text)
            Assert.Equal("Weekly", f.ComboBox2.Text)
            Assert.Equal({3D, 7D, 30D}, {f.NumericUpDown1.Value, f.NumericUpDown2.Value, f.NumericUpDown3.Value})
            Assert.Equal("Vendor = 'X'", f.TextBox25.Text)
        End Using
    End Sub

    <Fact>
    Public Sub An_excluded_host_is_refused_when_empty_and_otherwise_handed_to_the_exclusions()
        Using f = GridAndDialogTests.MainWindow()
            GridAndDialogTests.SignedInAs(ZALVAVIA_PWX.ToolRoles.Admin.ToString())
            f.Button54 = New Button()
            f.TextBox26.Text = " "
            Dim shown = FormServerTests.Messages(Sub() Raise(f.Button54, "OnClick", EventArgs.Empty))
            Assert.Equal({baa.bai.kr()}, shown)
            f.TextBox26.Text = "10.0.0.9"
            ' A host goes to Database.AddExclusion, whose parameter names are hidden: it stops there.
            Dim wall = Assert.Throws(Of ArgumentException)(Sub() Raise(f.Button54, "OnClick", EventArgs.Empty))
            Assert.Contains("AddExclusion", wall.StackTrace)
        End Using
        FormServerTests.UseAsDefaultInstance(Nothing)
    End Sub

    <Fact>
    Public Sub The_unused_software_box_with_no_category_chosen_lists_nothing()
        Using f = FormServerTests.FormServerBehindTheWall()
            f.CheckBox11 = New CheckBox()
            f.CheckBox11.Checked = True
            Assert.Empty(FormServerTests.DataRows(f.DatagridViewUserReportSam))
        End Using
    End Sub

    <Fact>
    Public Sub Saving_a_credential_with_an_empty_user_name_asks_for_one()
        Using f = GridAndDialogTests.MainWindow()
            GridAndDialogTests.SignedInAs(ZALVAVIA_PWX.ToolRoles.Admin.ToString())
            f.ComboBox26.Text = ZALVAVIAString.protocol7
            f.TextBox21.Text = ""
            Assert.Equal({ZALVAVIAString.user_length_vpn}, GridAndDialogTests.Click(f, "Button38_Click"))
        End Using
        FormServerTests.UseAsDefaultInstance(Nothing)
    End Sub

    <Fact>
    Public Sub A_double_click_on_the_empty_computer_list_does_nothing()
        Using f = GridAndDialogTests.MainWindow()
            FormServerTests.Invoke(f, "ListBox19_DoubleClick", f, EventArgs.Empty)
        End Using
        FormServerTests.UseAsDefaultInstance(Nothing)
    End Sub
End Class
