Imports System.IO
Imports System.Reflection
Imports System.Runtime.Serialization
Imports System.Data.SQLite
Imports CommonLibrary
Imports CommonLibrary.ITAssetTool.DataType

' Mono crashes when test classes load native libraries (SQLite, dllmap) on several threads at once.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Joins the listener's module state the way Sub Main does, behind its wall (the password
' database's constructor) and behind the licence check.
Module TestSupport
    Public ReadOnly Listener As Type = GetType(ListenerZALVAVIA.TABLE).Assembly.GetType("ListenerZALVAVIA.listener")
    Const Flags As BindingFlags = BindingFlags.Static Or BindingFlags.Public Or BindingFlags.NonPublic

    Sub SetField(name As String, value As Object)
        Listener.GetField(name, Flags).SetValue(Nothing, value)
    End Sub

    Function GetField(name As String) As Object
        Return Listener.GetField(name, Flags).GetValue(Nothing)
    End Function

    Function Invoke(name As String, ParamArray args() As Object) As Object
        Try
            Return Listener.GetMethod(name, Flags).Invoke(Nothing, args)
        Catch ex As TargetInvocationException
            Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(ex.InnerException).Throw()
            Return Nothing
        End Try
    End Function

    ' Runs an alert routine on its own thread and tells whether it went as far as its mail: there it
    ' stops at Get_Last_User_Used_a_Computer (a hidden query). A routine that sends nothing goes on to
    ' Database.GetAlert, whose Catch waits on a message box, so the wait is bounded.
    Function ReachesTheMail(routine As String, ParamArray args() As Object) As Boolean
        Dim stopped As Exception = Nothing
        Dim t As New Threading.Thread(Sub()
                                          Try
                                              Invoke(routine, args)
                                          Catch ex As Exception
                                              stopped = ex
                                          End Try
                                      End Sub) With {.IsBackground = True}
        t.Start()
        Return t.Join(30000) AndAlso stopped IsNot Nothing AndAlso stopped.StackTrace.Contains("Get_Last_User_Used_a_Computer")
    End Function

    ' A Database on a SQLite file of the test's own: only what its constructor would have set.
    Function NewDatabase(file As String, ParamArray tables() As String) As Database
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
        Dim inst = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public
        t.GetField("Connessione_", inst).SetValue(db, New SQLiteConnection("Data Source=" & file))
        t.GetField("Path_", inst).SetValue(db, file)
        t.GetField("AES", inst).SetValue(db, New AES_Encryptor)
        t.GetField("queueList", inst).SetValue(db, New Queue)
        Return db
    End Function

    Function Rows(file As String, query As String) As List(Of String)
        Dim result As New List(Of String)
        Using c As New SQLiteConnection("Data Source=" & file)
            c.Open()
            Using cmd = c.CreateCommand()
                cmd.CommandText = query
                Using r = cmd.ExecuteReader()
                    While r.Read()
                        result.Add(r(0).ToString())
                    End While
                End Using
            End Using
        End Using
        Return result
    End Function

    Function NewConfig(smtpPort As Integer) As ZALVAVIAConfig
        Return New ZALVAVIAConfig("0", "30", False, "127.0.0.1", smtpPort, "", "", 1, False, "listener@test.local", "False",
                                  "", "", "", "", "", "False", "", "", "", "0", "", "")
    End Function

    Function FreePort() As Integer
        Dim l As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        l.Start()
        FreePort = CType(l.LocalEndpoint, Net.IPEndPoint).Port
        l.Stop()
    End Function

    Function TempFile(name As String) As String
        Dim dir = Path.Combine(Path.GetTempPath(), "listener-tests-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        Return Path.Combine(dir, name)
    End Function

    Public Const ComputerTable As String = "CREATE TABLE Computer (Id INTEGER PRIMARY KEY AUTOINCREMENT, Computername TEXT, UserName TEXT, Manufacturer TEXT, Model TEXT, SystemType TEXT, PhisycalMemory TEXT, Serial TEXT, Firewall TEXT, Antivirus TEXT, Enabled TEXT, AntivirusUpdated TEXT, BIOSManufacturer TEXT, BIOSVersion TEXT, BIOSDate TEXT, Office TEXT, Resolution TEXT, Notebook TEXT, MonitorSize TEXT, LastRebootTime INTEGER, PurchaseDateDefine TEXT, LastUpdatedBy TEXT, DateLastedUpdate INTEGER, UpTime TEXT, PurchaseDate INTEGER, Warranty TEXT, Enable TEXT)"
    Public Const ConnectedTable As String = "CREATE TABLE connected (Id INTEGER PRIMARY KEY AUTOINCREMENT, ComputerName TEXT, UserName TEXT, Connected TEXT, DatePC INTEGER)"
    Public Const TabVarTable As String = "CREATE TABLE tabvar (Id INTEGER PRIMARY KEY AUTOINCREMENT, Code TEXT, Field TEXT, Value TEXT, Time INTEGER)"
End Module

' The local SMTP server (Debian's python3-aiosmtpd) on a free loopback port, writing each mail
' it receives into a Maildir.
Class LocalSmtp
    Implements IDisposable
    Public ReadOnly Port As Integer
    Public ReadOnly MailDir As String
    Private ReadOnly server As Process

    Sub New()
        Port = FreePort()
        MailDir = TempFile("maildir")
        server = Process.Start(New ProcessStartInfo("/usr/bin/python3", "-m aiosmtpd -n -l 127.0.0.1:" & Port & " -c aiosmtpd.handlers.Mailbox " & MailDir) With {.UseShellExecute = False})
        Dim until = DateTime.Now.AddSeconds(20)
        Do
            Try
                Using c As New Net.Sockets.TcpClient("127.0.0.1", Port)
                    Exit Do
                End Using
            Catch ex As Exception
                If DateTime.Now > until Then Throw
                Threading.Thread.Sleep(200)
            End Try
        Loop
    End Sub

    Function Mails() As List(Of String)
        Dim newDir = Path.Combine(MailDir, "new")
        If Not Directory.Exists(newDir) Then Return New List(Of String)
        Return Directory.GetFiles(newDir).Select(Function(f) File.ReadAllText(f)).ToList()
    End Function

    Sub Dispose() Implements IDisposable.Dispose
        Try
            server.Kill()
        Catch
        End Try
    End Sub
End Class
