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

    ''' <summary>
    ''' FormServer behind its wall: its designer code stops at the hidden configuration query
    ''' (CheckBox16.Checked = True runs CheckBox16_CheckedChanged, which reads
    ''' DatabasePassword.GetConfig). The test creates the window without its constructor, runs
    ''' Form's own constructor, and gives each control field the object that InitializeComponent
    ''' would have created (without the designer's layout).
    ''' </summary>
    Shared Function FormServerBehindTheWall() As FormServer
        Dim f = CType(FormatterServices.GetUninitializedObject(GetType(FormServer)), FormServer)
        GetType(Form).GetConstructor(Type.EmptyTypes).Invoke(f, Nothing)
        For Each field In GetType(FormServer).GetFields(BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.DeclaredOnly)
            If GetType(System.ComponentModel.Component).IsAssignableFrom(field.FieldType) AndAlso Not field.FieldType.IsAbstract AndAlso
               field.FieldType.GetConstructor(Type.EmptyTypes) IsNot Nothing AndAlso field.FieldType IsNot GetType(FormServer) Then
                field.SetValue(f, Activator.CreateInstance(field.FieldType))
            ElseIf field.FieldType.IsGenericType AndAlso field.FieldType.GetGenericTypeDefinition() Is GetType(List(Of)) Then
                field.SetValue(f, Activator.CreateInstance(field.FieldType))
            End If
        Next
        Return f
    End Function

    Shared Sub Invoke(o As Object, name As String, ParamArray args As Object())
        Try
            o.GetType().GetMethod(name, Flags).Invoke(o, args)
        Catch ex As TargetInvocationException
            System.Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(ex.InnerException).Throw()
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

    Shared Function DataRows(grid As DataGridView) As List(Of DataGridViewRow)
        Return grid.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).ToList()
    End Function

    Shared Function Cells(row As DataGridViewRow) As String()
        Return row.Cells.Cast(Of DataGridViewCell).Select(Function(c) Convert.ToString(c.Value)).ToArray()
    End Function

    ''' <summary>
    ''' The window's own designer code: InitializeComponent stops at the wall (CheckBox16.Checked
    ''' runs the hidden configuration query); the designer parts after it lay out the rest, and the
    ''' window shows its 19 tabs.
    ''' </summary>
    <Fact>
    Public Sub Designer_code_lays_out_the_tabs_and_the_window_shows()
        Dim f = CType(FormatterServices.GetUninitializedObject(GetType(FormServer)), FormServer)
        GetType(Form).GetConstructor(Type.EmptyTypes).Invoke(f, Nothing)
        Dim wall = Assert.Throws(Of TargetInvocationException)(Sub() GetType(FormServer).GetMethod("InitializeComponent", Flags).Invoke(f, Nothing))
        Assert.Contains("DatabasePassword", wall.InnerException.StackTrace)
        For part = 13 To 31
            Invoke(f, "InitializeComponentPart" & part)
        Next
        Using f
            Assert.Equal(19, f.ShareGridReportPCSoftware.TabPages.Count)
            Assert.Same(f.ShareGridReportPCSoftware, f.TabPage9.Parent)
            Assert.Contains(f.ShareGridReportPCSoftware, f.Controls.Cast(Of Control))
            f.Show()
            Application.DoEvents()
            Assert.True(f.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub Load_gives_the_grids_their_columns()
        Using f = FormServerBehindTheWall()
            ' The Load code's column set-up (Form3_Load).
            Invoke(f, "Form3_Load", f, EventArgs.Empty)
            Assert.Equal(4, f.gridProcess.Columns.Count)
            Assert.Equal(5, f.StartupGrid.Columns.Count)
            Assert.Equal(5, f.ShareGrid.Columns.Count)
            Assert.Equal(8, f.ScheduleDatagrid.Columns.Count)
            Assert.False(f.DataGridView1.Columns(0).Visible)
        End Using
    End Sub

    ''' <summary>Makes f the default instance My.Forms.FormServer (its property accepts only Nothing).</summary>
    Shared Sub UseAsDefaultInstance(f As FormServer)
        Dim forms = GetType(FormServer).Assembly.GetType("ValleFen.My.MyProject").GetProperty("Forms", Flags).GetValue(Nothing)
        forms.GetType().GetField("m_FormServer", Flags).SetValue(forms, f)
    End Sub

    <Fact>
    Public Sub First_sign_in_asks_for_a_password_first()
        Dim db = NewDatabase("CREATE TABLE CheckLogin (Id INTEGER)")
        Using f = FormServerBehindTheWall(), login As New LoginForm
            UseAsDefaultInstance(f)
            login.UsernameTextBox.Text = "admin"
            login.PasswordTextBox.Text = "whatever"
            login.SignIn(db)
            Dim change = Application.OpenForms.OfType(Of Change_password).FirstOrDefault()
            Assert.NotNull(change)
            change.Close()
            Assert.Equal(0.0, login.Opacity)
            Assert.Null(login.role)
            UseAsDefaultInstance(Nothing)
        End Using
    End Sub

    <Fact>
    Public Sub Sign_in_refuses_a_wrong_password_and_keeps_the_main_window_closed()
        Dim db = NewDatabase("CREATE TABLE CheckLogin (Id INTEGER)", "INSERT INTO CheckLogin (Id) VALUES (1)")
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
        Using f = FormServerBehindTheWall()
            Invoke(f, "Form3_Load", f, EventArgs.Empty)
            f.db = db
            f.PopulatingShare()
            Assert.Equal(2, f.PopulatedShare.Count)
            Assert.Equal(2, DataRows(f.ShareGrid).Count)
            Assert.Contains("docs", Cells(DataRows(f.ShareGrid)(0)))
            Assert.Contains("pub", Cells(DataRows(f.ShareGrid)(1)))
        End Using
    End Sub

    <Fact>
    Public Sub Startup_tab_fills_from_the_database()
        Dim db = NewDatabase("CREATE TABLE startup (Id INTEGER PRIMARY KEY AUTOINCREMENT, Id_Computer INTEGER, Name TEXT, Caption TEXT, Description TEXT, Command TEXT, Location TEXT, User TEXT, DatePC INTEGER)")
        db.AddStartup(3, "agent", "Agent", "Update agent", "agent.exe /quiet", "HKLM\Run", "SYSTEM", 1700000000)
        Using f = FormServerBehindTheWall()
            Invoke(f, "Form3_Load", f, EventArgs.Empty)
            f.db = db
            f.PopulatingStartup()
            Assert.Single(f.PopulatedStartup)
            Assert.Equal(1, DataRows(f.StartupGrid).Count)
            Assert.Contains("agent.exe /quiet", Cells(DataRows(f.StartupGrid)(0)))
        End Using
    End Sub

    <Fact>
    Public Sub Printers_tab_fills_from_the_database()
        Dim db = NewDatabase("CREATE TABLE printer (Id INTEGER PRIMARY KEY AUTOINCREMENT, Id_Computer INTEGER, Name TEXT, Description TEXT, Location TEXT, Status TEXT, Port TEXT, Network TEXT, SharedName TEXT, DriverVersion TEXT, [Default] TEXT, DatePC INTEGER)")
        db.AddPrinter(5, "Laser-2", "Office laser", "Floor 2", "Idle", "IP_10.0.0.9", "True", "laser2", "6.1", "True", 1700000000)
        Using f = FormServerBehindTheWall()
            f.PrinterGrid.Columns.AddRange(Enumerable.Range(0, 11).Select(Function(i) CType(New DataGridViewTextBoxColumn, DataGridViewColumn)).ToArray())
            f.db = db
            f.PopulatingPrinter()
            Assert.Single(f.PopulatedPrinter)
            Assert.Equal(1, DataRows(f.PrinterGrid).Count)
            Assert.Contains("Laser-2", Cells(DataRows(f.PrinterGrid)(0)))
        End Using
    End Sub

    <Fact>
    Public Sub A_tab_filter_reaches_the_query()
        ' Database.AddShare stops at a hidden table name (AlreadyExist): the rows are test data.
        Dim db = NewDatabase("CREATE TABLE share (Id INTEGER PRIMARY KEY AUTOINCREMENT, Id_Computer INTEGER, Name TEXT, Description TEXT, Folder TEXT, LastModified INTEGER)",
                             "INSERT INTO share (Id_Computer, Name, Description, Folder, LastModified) VALUES (7, 'docs', 'Documents', 'C:\docs', 1700000000), (8, 'pub', 'Public', 'D:\pub', 1700000100)")
        Using f = FormServerBehindTheWall()
            Invoke(f, "Form3_Load", f, EventArgs.Empty)
            f.db = db
            f.Share_filter = "Name = 'pub'"
            f.PopulatingShare()
            Assert.Equal(1, DataRows(f.ShareGrid).Count)
            Assert.Contains("pub", Cells(DataRows(f.ShareGrid)(0)))
        End Using
    End Sub
End Class
