Imports System.Reflection
Imports System.Runtime.Serialization
Imports System.Data.SQLite
Imports CommonLibrary
Imports CommonLibrary.ITAssetTool.DataType
Imports ValleFen
Imports Xunit

''' <summary>
''' Jobs of 002's grid controls and dialogs, run through their own handlers. Message boxes they open
''' are recorded and answered by a timer, so nothing waits for a user.
''' </summary>
<Collection("WinForms")>
Public Class GridAndDialogTests
    Const Flags As BindingFlags = BindingFlags.Instance Or BindingFlags.Static Or BindingFlags.Public Or BindingFlags.NonPublic
    Const Key As String = "test key"

    ''' <summary>Runs action and returns the text of every message box it showed, answering each.</summary>
    Shared Function Messages(action As Action, Optional answer As DialogResult = DialogResult.OK) As List(Of String)
        Dim seen As New List(Of String)
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   If f.GetType().Name = "MessageBoxForm" Then
                                       seen.Add(CStr(f.GetType().GetField("msgbox_text", Flags).GetValue(f)))
                                       f.DialogResult = answer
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

    Shared Function Member(Of T)(o As Object, name As String) As T
        Dim p = o.GetType().GetProperty(name, Flags)
        If p IsNot Nothing Then Return CType(p.GetValue(o), T)
        Return CType(o.GetType().GetField(name, Flags).GetValue(o), T)
    End Function

    Shared Sub SetField(type As Type, o As Object, name As String, value As Object)
        type.GetField(name, Flags).SetValue(o, value)
    End Sub

    Shared Sub Invoke(o As Object, name As String, ParamArray args As Object())
        o.GetType().GetMethod(name, Flags).Invoke(o, args)
    End Sub

    ''' <summary>The program's default instance of a form (My.Forms), as its own code reaches it.</summary>
    Shared Function DefaultForm(Of T)() As T
        Dim forms = GetType(FormServer).Assembly.GetType("ValleFen.My.MyProject").GetProperty("Forms", Flags).GetValue(Nothing)
        Return CType(forms.GetType().GetProperty(GetType(T).Name, Flags).GetValue(forms), T)
    End Function

    ''' <summary>
    ''' FormServer as the start leaves it: Instance set, the AES key and a Database on a SQLite file
    ''' of the test (Database's constructor runs the passphrase routine, so it is not run).
    ''' </summary>
    Shared Function MainWindow(ParamArray ddl As String()) As FormServer
        Dim file = IO.Path.GetTempFileName()
        Using c As New SQLiteConnection("Data Source=" & file)
            c.Open()
            For Each s In ddl
                Using cmd = c.CreateCommand()
                    cmd.CommandText = s
                    cmd.ExecuteNonQuery()
                End Using
            Next
        End Using
        Dim db = CType(FormatterServices.GetUninitializedObject(GetType(Database)), Database)
        SetField(GetType(Database), db, "Connessione_", New SQLiteConnection())
        SetField(GetType(Database), db, "Path_", file)
        SetField(GetType(Database), db, "AES", New AES_Encryptor())
        SetField(GetType(Database), Nothing, "instanceSqlite_", db)
        Dim fs = DefaultForm(Of FormServer)()
        FormServer.Instance = fs
        fs.db = db
        fs.pippa = Key
        fs.AES = New AES_Encryptor()
        Return fs
    End Function

    Shared Sub SignedInAs(role As String)
        DefaultForm(Of LoginForm)().role = New AES_Encryptor().AES_Encrypt(role, Key)
    End Sub

    <Fact>
    Public Sub Password_change_refuses_short_or_unequal_passwords()
        Dim f As New Change_password
        Dim pw = Member(Of TextBox)(f, "PasswordTextBox"), confirm = Member(Of TextBox)(f, "ConfirmTextBox")
        pw.Text = "abc1234" : confirm.Text = "abc1234"
        Assert.Equal({ProgramText.PasswordTooShortMessage()}, Messages(Sub() Invoke(f, "OK_Click", Nothing, EventArgs.Empty)))
        pw.Text = "abcd1234" : confirm.Text = "abcd1235"
        Assert.Equal({ProgramText.PasswordMismatchMessage()}, Messages(Sub() Invoke(f, "OK_Click", Nothing, EventArgs.Empty)))
    End Sub

    <Fact>
    Public Sub Credential_profile_is_refused_to_a_read_only_user()
        MainWindow()
        Dim f As New RdpShellLogin
        SignedInAs(ZALVAVIA_PWX.ToolRoles.Viewer.ToString())
        Assert.Equal({"You have no permissions to change anything"}, Messages(Sub() Invoke(f, "Button1_Click", Nothing, EventArgs.Empty)))
        SignedInAs(ZALVAVIA_PWX.ToolRoles.Admin.ToString())
        Assert.Equal({"Please type at least 4 characters to identify this config"}, Messages(Sub() Invoke(f, "Button1_Click", Nothing, EventArgs.Empty)))
    End Sub

    <Fact>
    Public Sub Computer_grid_fills_the_disk_grid_of_the_clicked_computer()
        Dim fs = MainWindow("CREATE TABLE Disk (Id_Computer INTEGER, Label TEXT, Size REAL, Free REAL, DatePC INTEGER)")
        fs.db.AddDisk(7, "C:", 100.0 * 1024 ^ 3, 25.0 * 1024 ^ 3, 1)
        fs.db.AddDisk(7, "D:", 50.0 * 1024 ^ 3, 40.0 * 1024 ^ 3, 1)
        fs.db.AddDisk(8, "C:", 10.0 * 1024 ^ 3, 1.0 * 1024 ^ 3, 1)
        Dim grid = Member(Of ComputerDataGrid)(fs, "ComputerDataGrid2")
        Messages(Sub() grid.PopulatingComputer())
        grid.PopulatingDisk(Texts.SqlDiskByComputer & 7 & Texts.SqlByComputerEnd)
        Dim rows = Member(Of DataGridView)(fs, "DataGridDisk").Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) String.Join("|", r.Cells.Cast(Of DataGridViewCell).Select(Function(c) CStr(c.Value)))).ToList()
        Assert.Equal({"C:|100|25|25", "D:|50|40|80"}, rows)
        Assert.Equal("100", fs.DHDTot)
        Assert.Equal("25", fs.DHDFree)
    End Sub
End Class
