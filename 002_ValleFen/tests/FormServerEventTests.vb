Imports System.Reflection
Imports CommonLibrary
Imports ValleFen

''' <summary>
''' FormServer's event handlers (issue 4), run through the events of its own controls: each control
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
            Throw ex.InnerException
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
End Class
