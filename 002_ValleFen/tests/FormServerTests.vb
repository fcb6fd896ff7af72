Imports System.IO
Imports System.Reflection
Imports System.Runtime.Serialization
Imports System.Data.SQLite
Imports CommonLibrary
Imports CommonLibrary.ITAssetTool.DataType
Imports ValleFen

''' <summary>
''' The main window of 002 and its start, behind the wall of the start (the password database's
''' constructor and its hidden configuration query): FormServer is built by its own designer code,
''' and the tabs are filled by their own fill methods from a SQLite file that CommonLibrary's own
''' writers fill.
''' </summary>
<Collection("WinForms")>
Public Class FormServerTests
    Const Flags As BindingFlags = BindingFlags.Instance Or BindingFlags.Static Or BindingFlags.Public Or BindingFlags.NonPublic

    ''' <summary>A Database on a SQLite file of the test's own: only what its constructor would have set.</summary>
    Shared Function NewDatabase(ParamArray tables() As String) As Database
        Dim file = Path.Combine(Path.GetTempPath(), "vallefen-" & Guid.NewGuid().ToString("N") & ".db")
        Using c As New SQLiteConnection("Data Source=" & file)
            c.Open()
            For Each statement As String In tables
                Using cmd = c.CreateCommand()
                    cmd.CommandText = statement
                    cmd.ExecuteNonQuery()
                End Using
            Next
        End Using
        Dim db = CType(FormatterServices.GetUninitializedObject(GetType(Database)), Database)
        Dim t = GetType(Database)
        t.GetField("Connessione_", Flags).SetValue(db, New SQLiteConnection("Data Source=" & file))
        t.GetField("Path_", Flags).SetValue(db, file)
        t.GetField("AES", Flags).SetValue(db, New AES_Encryptor)
        t.GetField("queueList", Flags).SetValue(db, New Queue)
        Return db
    End Function

    Shared Sub Invoke(o As Object, name As String, ParamArray args As Object())
        Try
            o.GetType().GetMethod(name, Flags).Invoke(o, args)
        Catch ex As TargetInvocationException
            Throw ex.InnerException
        End Try
    End Sub

    ''' <summary>Runs action and returns the text of every message box it showed, answering each.</summary>
    Shared Function Messages(action As Action) As List(Of String)
        Dim seen As New List(Of String)
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   If f.GetType().Name = "MessageBoxForm" Then
                                       seen.Add(CStr(f.GetType().GetField("msgbox_text", Flags).GetValue(f)))
                                       f.DialogResult = DialogResult.OK
                                   End If
                               Next
                           End Sub
        t.Start()
        Try
            action()
        Finally
            t.Stop()
            t.Dispose()
        End Try
        Return seen
    End Function

    Shared Function Cells(row As DataGridViewRow) As String()
        Return row.Cells.Cast(Of DataGridViewCell).Select(Function(c) Convert.ToString(c.Value)).ToArray()
    End Function

    <Fact>
    Public Sub FormServer_builds_its_tabs_and_grids()
        Using f As New FormServer
            Dim tabs = f.ShareGridReportPCSoftware.TabPages.Cast(Of TabPage).ToList()
            ' Dashboard, Computers, OS, Processes, Software, Users, Services, Printers, Startup, Shares,
            ' Software report, SAM, Process report, Audit, Alerts, Syslog, SNMP, Settings, Licence.
            Assert.Equal({f.TabPage6, f.TabPage1, f.TabPage2, f.TabPage3, f.TabPage4, f.TabPage5, f.TabPage17, f.TabPage25,
                          f.TabPage30, f.TabPage31, f.TabPage7, f.TabPage12, f.TabPage8, f.TabPage11, f.TabPage18,
                          f.TabPage19, f.TabPage27, f.TabPage10, f.TabPage9}, tabs.ToArray())
            Assert.Same(f.TabPage2, f.gridOS.Parent)
            Assert.Same(f.TabPage9, f.BT_AcceptLicence.Parent)
            Assert.Same(f.TabPage9, f.RichTextBox1.Parent)
            ' The settings pages written for version A hold their boxes and the boxes their controls.
            Assert.Equal(6, f.TabControl2.TabPages.Count)
            Assert.Same(f.TabPage16, f.GroupBox16.Parent)
            Assert.Same(f.GroupBox16, f.TB_SQLPassword.Parent)
            Assert.Same(f.TabPage24, f.GroupBox23.Parent)
            Assert.Same(f.GroupBox23, f.ListBox5.Parent)
            Assert.Same(f.TabPage29, f.GroupBox32.Parent)

            ' The Load code's column set-up (Form3_Load) gives the grids their columns once.
            Invoke(f, "Form3_Load", f, EventArgs.Empty)
            Assert.Equal(4, f.gridProcess.Columns.Count)
            Assert.Equal(5, f.StartupGrid.Columns.Count)
            Assert.Equal(5, f.ShareGrid.Columns.Count)
            Assert.Equal(8, f.ScheduleDatagrid.Columns.Count)
            Assert.False(f.DataGridView1.Columns(0).Visible)
        End Using
    End Sub

    <Fact>
    Public Sub Sign_in_refuses_a_wrong_password_and_keeps_the_main_window_closed()
        Dim db = NewDatabase()
        Using login As New LoginForm
            login.UsernameTextBox.Text = "admin"
            login.PasswordTextBox.Text = "not-the-password"
            Dim shown = Messages(Sub() login.SignIn(db))
            Assert.Contains("Wrong user name or password.", shown)
            Assert.Equal("", login.PasswordTextBox.Text)
            Assert.Null(login.role)
            Assert.False(Application.OpenForms.OfType(Of FormServer).Any(Function(x) x.Visible))
        End Using
    End Sub

    <Fact>
    Public Sub Shares_tab_fills_from_the_database()
        ' Database.AddShare stops at a hidden table name (AlreadyExist): the rows are test data.
        Dim db = NewDatabase("CREATE TABLE share (Id INTEGER PRIMARY KEY AUTOINCREMENT, Id_Computer INTEGER, Name TEXT, Description TEXT, Folder TEXT, LastModified INTEGER)",
                             "INSERT INTO share (Id_Computer, Name, Description, Folder, LastModified) VALUES (7, 'docs', 'Documents', 'C:\docs', 1700000000), (8, 'pub', 'Public', 'D:\pub', 1700000100)")
        Using f As New FormServer
            Invoke(f, "Form3_Load", f, EventArgs.Empty)
            f.db = db
            f.PopulatingShare()
            Assert.Equal(2, f.PopulatedShare.Count)
            Assert.Equal(2, f.ShareGrid.Rows.Count)
            Assert.Contains("docs", Cells(f.ShareGrid.Rows(0)))
            Assert.Contains("pub", Cells(f.ShareGrid.Rows(1)))
        End Using
    End Sub

    <Fact>
    Public Sub Startup_tab_fills_from_the_database()
        Dim db = NewDatabase("CREATE TABLE startup (Id INTEGER PRIMARY KEY AUTOINCREMENT, Id_Computer INTEGER, Name TEXT, Caption TEXT, Description TEXT, Command TEXT, Location TEXT, User TEXT, DatePC INTEGER)")
        db.AddStartup(3, "agent", "Agent", "Update agent", "agent.exe /quiet", "HKLM\Run", "SYSTEM", 1700000000)
        Using f As New FormServer
            Invoke(f, "Form3_Load", f, EventArgs.Empty)
            f.db = db
            f.PopulatingStartup()
            Assert.Single(f.PopulatedStartup)
            Assert.Equal(1, f.StartupGrid.Rows.Count)
            Assert.Contains("agent.exe /quiet", Cells(f.StartupGrid.Rows(0)))
        End Using
    End Sub

    <Fact>
    Public Sub Printers_tab_fills_from_the_database()
        Dim db = NewDatabase("CREATE TABLE printer (Id INTEGER PRIMARY KEY AUTOINCREMENT, Id_Computer INTEGER, Name TEXT, Description TEXT, Location TEXT, Status TEXT, Port TEXT, Network TEXT, SharedName TEXT, DriverVersion TEXT, [Default] TEXT, DatePC INTEGER)")
        db.AddPrinter(5, "Laser-2", "Office laser", "Floor 2", "Idle", "IP_10.0.0.9", "True", "laser2", "6.1", "True", 1700000000)
        Using f As New FormServer
            f.db = db
            f.PopulatingPrinter()
            Assert.Single(f.PopulatedPrinter)
            Assert.Equal(1, f.PrinterGrid.Rows.Count)
            Assert.Contains("Laser-2", Cells(f.PrinterGrid.Rows(0)))
        End Using
    End Sub

    <Fact>
    Public Sub A_tab_filter_reaches_the_query()
        ' Database.AddShare stops at a hidden table name (AlreadyExist): the rows are test data.
        Dim db = NewDatabase("CREATE TABLE share (Id INTEGER PRIMARY KEY AUTOINCREMENT, Id_Computer INTEGER, Name TEXT, Description TEXT, Folder TEXT, LastModified INTEGER)",
                             "INSERT INTO share (Id_Computer, Name, Description, Folder, LastModified) VALUES (7, 'docs', 'Documents', 'C:\docs', 1700000000), (8, 'pub', 'Public', 'D:\pub', 1700000100)")
        Using f As New FormServer
            Invoke(f, "Form3_Load", f, EventArgs.Empty)
            f.db = db
            f.Share_filter = "Name = 'pub'"
            f.PopulatingShare()
            Assert.Equal(1, f.ShareGrid.Rows.Count)
            Assert.Contains("pub", Cells(f.ShareGrid.Rows(0)))
        End Using
    End Sub
End Class
