Imports System.IO
Imports System.Reflection
Imports System.Threading
Imports System.Data.SQLite
Imports System.Runtime.Serialization

' Mono crashes when test classes load native libraries (SQLite, dllmap) on several threads at once.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class AesTests
    <Fact>
    Public Sub EncryptThenDecryptGivesTheTextBack()
        Dim aes As New AES_Encryptor
        Dim cipher = aes.AES_Encrypt("pàssword 123", "key")
        Assert.NotEqual("pàssword 123", cipher)
        Assert.Equal("pàssword 123", aes.AES_Decrypt(cipher, "key"))
    End Sub

    <Fact>
    Public Sub DecryptWithAnotherKeyOrNonCipherTextReturnsTheInput()
        Dim aes As New AES_Encryptor
        Dim cipher = aes.AES_Encrypt("secret", "key")
        Assert.Equal(cipher, aes.AES_Decrypt(cipher, "other key"))
        Assert.Equal("not base64!", aes.AES_Decrypt("not base64!", "key"))
    End Sub
End Class

<Serializable>
Public Class Payload
    Public Name As String
    Public Values As List(Of Integer)
End Class

Public Class SocketTests
    Private Shared Function FreePort() As Integer
        Dim l As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        l.Start()
        Dim port = CType(l.LocalEndpoint, Net.IPEndPoint).Port
        l.Stop()
        Return port
    End Function

    <Fact>
    Public Sub ObjectSentByClientArrivesAtServer()
        Dim server As New SocketServerWMI
        Dim received As Object = Nothing
        Dim done As New ManualResetEventSlim(False)
        AddHandler server.OnObjectReceived, Sub(o, id)
                                                received = o
                                                done.Set()
                                            End Sub
        Dim connected As New ManualResetEventSlim(False)
        AddHandler server.OnClientConnect, Sub(id) connected.Set()
        Dim port = FreePort()
        Assert.True(server.Listen(port))
        Dim client As New SocketClient
        Assert.True(client.Connect("127.0.0.1", port.ToString))
        ' The server takes a connection's data once it has registered the connection.
        Assert.True(connected.Wait(10000))
        client.SendObject(New Payload With {.Name = "pc-01", .Values = New List(Of Integer) From {1, 2, 3}})
        Assert.True(done.Wait(10000))
        Dim p = Assert.IsType(Of Payload)(received)
        Assert.Equal("pc-01", p.Name)
        Assert.Equal({1, 2, 3}, p.Values)
    End Sub

    <Fact>
    Public Sub PacketSplitAcrossReceivesIsReassembled()
        Dim data = ObjectConverter.ObjectToByteArray("hello")
        Dim header(ObjectConverter.packetLengthSize - 1) As Byte
        Array.Copy(BitConverter.GetBytes(data.Length), header, 4)
        Dim whole = header.Concat(data).ToArray()
        Dim converter As New ObjectConverter
        Assert.Null(converter.riassembla(New ByteBuffer(whole.Take(5).ToArray())))
        Assert.Null(converter.riassembla(New ByteBuffer(whole.Skip(5).Take(10).ToArray())))
        Dim packet = converter.riassembla(New ByteBuffer(whole.Skip(15).ToArray()))
        Assert.Equal("hello", ObjectConverter.ByteArrayToObject(packet.PacketBuffer))
        Assert.Null(converter.riassembla(New ByteBuffer(Nothing)))
    End Sub

    <Fact>
    Public Sub ClientThatClosesIsReportedDisconnected()
        Dim server As New SocketServer
        Dim connected As New ManualResetEventSlim(False)
        Dim gone As New ManualResetEventSlim(False)
        AddHandler server.OnClientConnect, Sub(id) connected.Set()
        AddHandler server.OnClientDisconnect, Sub(id) gone.Set()
        Dim port = FreePort()
        Assert.True(server.Listen(port))
        Dim client As New SocketClient
        Assert.True(client.Connect("127.0.0.1", port.ToString))
        Assert.True(connected.Wait(10000))
        client.Disconnect()
        Assert.True(gone.Wait(10000))
    End Sub

    <Fact>
    Public Sub UnreadablePacketRaisesDisconnectForError()
        Dim server As New SocketServerWMI
        Dim failed As Integer = -1
        AddHandler server.OnClientDisconnectForError, Sub(id) failed = id
        server.InternalClientConnected(7)
        Dim junk = New Byte() {1, 2, 3, 4}
        Dim header(ObjectConverter.packetLengthSize - 1) As Byte
        Array.Copy(BitConverter.GetBytes(junk.Length), header, 4)
        server.InternalDataReceived(header.Concat(junk).ToArray(), 7)
        Assert.Equal(7, failed)
    End Sub
End Class

Public Class ManagementDateTests
    <Fact>
    Public Sub EpochConversionsRoundTrip()
        Dim d As New DateTime(2021, 3, 4, 5, 6, 7)
        Dim epoch = ManagementDate.DateTimeToEpoch(d)
        Assert.Equal(1614834367, epoch)
        Assert.Equal(d, ManagementDate.EpochToDateTime(epoch))
    End Sub

    <Fact>
    Public Sub OutOfRangeValuesMapToTheirMarkers()
        Assert.Equal(New DateTime(1970, 1, 1), ManagementDate.EpochToDateTime(-5))
        Assert.Throws(Of OverflowException)(Function() ManagementDate.DateTimeToEpoch(New DateTime(2100, 1, 1)))
    End Sub

    <Fact>
    Public Sub QuotedTimestampInWhereBecomesEpoch()
        Dim epoch = ManagementDate.DateTimeToEpoch(CDate("2021/03/04 05:06:07"))
        Dim result = ManagementDate.ManagementDate("DatePC > '2021/03/04 05:06:07'", Nothing, False)
        Assert.Contains(epoch.ToString, result)
        Assert.DoesNotContain("2021/03/04", result)
    End Sub

    <Fact>
    Public Sub WhereWithoutQuotesIsLeftAsItIs()
        Assert.Equal("Id_Computer = 5", ManagementDate.ManagementDate("Id_Computer = 5", Nothing, False))
    End Sub
End Class

Public Class EasyQueryTests
    Public Class Item
        Public Property Text As String
    End Class
    Public Class Field
        Public Property DataValueField As String
    End Class
    Public Class Selector
        Public Property SelectedIndex As Integer
    End Class
    ''' <summary>The filter control a grid hands to AddWhere: field, operator list and chosen operator.</summary>
    Public Class Sender
        Public Property slctCtrl As New Field
        Public Property slctOPRTR As New Selector
        Public Property OperatorItems As New List(Of Item) From {New Item With {.Text = "="}, New Item With {.Text = "LIKE '%"}}
    End Class

    <Fact>
    Public Sub AddWhereAddsTheFieldWithItsOperator()
        Dim q As New EasyQueryClass
        Dim s As New Sender
        s.slctCtrl.DataValueField = "ComputerName"
        s.slctOPRTR.SelectedIndex = 1
        Assert.Equal("LIKE % ComputerName'", q.AddWhere(s, "", True))
        s.slctCtrl.DataValueField = "Model"
        s.slctOPRTR.SelectedIndex = 0
        Assert.Equal("ComputerName='a' OR = Model'", q.AddWhere(s, "ComputerName='a'", True))
    End Sub

    <Fact>
    Public Sub AddWhereKeepsTheFilterWhenFieldIsThereOrNotAsked()
        Dim q As New EasyQueryClass
        Dim s As New Sender
        s.slctCtrl.DataValueField = "Model"
        Assert.Equal("Model='x'", q.AddWhere(s, "Model='x'", True))
        Assert.Equal("Name='x'", q.AddWhere(s, "Name='x'", False))
        Assert.Equal("ProhibitWildCard", q.AddWhere(s, "ProhibitWildCard", True))
    End Sub
End Class

''' <summary>
''' Database's constructor stops at the passphrase routine (hidden strings): the tests create it
''' without its constructor and set what the constructor sets, a connection to a SQLite file of
''' their own.
''' </summary>
Public Class DatabaseTests
    Implements IDisposable
    Private ReadOnly file As String = Path.Combine(Path.GetTempPath(), "commonlibrary-" & Guid.NewGuid().ToString("N") & ".sqlite")
    Private ReadOnly db As Database

    Public Sub New()
        Database.TEST_SetDatabaseDirectory(Path.GetDirectoryName(file))
        db = CType(FormatterServices.GetUninitializedObject(GetType(Database)), Database)
        SetField("Connessione_", New SQLiteConnection("Data Source=" & file & ";"))
        SetField("Path_", file)
        SetField("AES", New AES_Encryptor)
        Exec("CREATE TABLE tabvar (Id INTEGER PRIMARY KEY, Code TEXT, Field TEXT, Value TEXT)",
             "CREATE TABLE printer (Id INTEGER PRIMARY KEY, Id_Computer INTEGER, Name TEXT, Description TEXT, Location TEXT, Status TEXT, Port TEXT, Network TEXT, SharedName TEXT, DriverVersion TEXT, [Default] TEXT, DatePC INTEGER)")
    End Sub

    Private Sub SetField(name As String, value As Object)
        GetType(Database).GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(db, value)
    End Sub

    Private Sub Exec(ParamArray sql() As String)
        Using c As New SQLiteConnection("Data Source=" & file & ";")
            c.Open()
            For Each s In sql
                Using cmd = c.CreateCommand()
                    cmd.CommandText = s
                    cmd.ExecuteNonQuery()
                End Using
            Next
        End Using
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        SQLiteConnection.ClearAllPools()
        Try
            IO.File.Delete(file)
        Catch
        End Try
    End Sub

    <Fact>
    Public Sub TabVarUpdateIsReadBack()
        Exec("INSERT INTO tabvar (Code, Field, Value) VALUES ('Mail', 'Server', 'old')", "INSERT INTO tabvar (Code, Field, Value) VALUES ('Mail', 'Port', '25')")
        Assert.Equal(1, db.UpdateTabVar("Mail", "Server", "smtp.o'neil.test"))
        Dim rows = db.GetTabVar("Mail", "Server")
        Assert.Single(rows)
        Assert.Equal("smtp.o'neil.test", rows(0).Value)
        Assert.Equal("25", db.GetTabVar("Mail", "Port")(0).Value)
    End Sub

    <Fact>
    Public Sub TabVarValueWithPercentIsMatchedAsPattern()
        Exec("INSERT INTO tabvar (Code, Field, Value) VALUES ('Av', 'Name', 'Defender')", "INSERT INTO tabvar (Code, Field, Value) VALUES ('Av', 'Name', 'Sophos')")
        Assert.Equal({"Defender"}, db.GetTabVar("Av", Nothing, "Def%").Select(Function(t) t.Value).ToArray())
        Assert.Empty(db.GetTabVar("Av", Nothing, "Def"))
    End Sub

    <Fact>
    Public Sub ProcessesAreReadWithTheirComputer()
        Exec("CREATE TABLE computer (Id INTEGER PRIMARY KEY, ComputerName TEXT)",
             "CREATE TABLE process (Id INTEGER PRIMARY KEY, Id_Computer INTEGER, Name TEXT, Memory INTEGER, DatePC INTEGER)",
             "INSERT INTO computer (Id, ComputerName) VALUES (4, 'PC-04')",
             "INSERT INTO process (Id_Computer, Name, Memory, DatePC) VALUES (4, 'explorer.exe', 2048, 1700000000), (4, 'svchost.exe', 1024, 1700000000), (9, 'orphan.exe', 1, 1)")
        Dim all = db.GetProcess()
        Assert.Equal({"explorer.exe", "svchost.exe"}, all.Select(Function(p) p.NameProcess).ToArray())
        Assert.Equal("4", all(0).Id_Computer)
        Assert.Equal("2048", all(0).MemoryProcess)
        Assert.Equal("1700000000", all(0).DateProcess)
        Assert.Equal({"svchost.exe"}, db.GetProcess("Name = 'svchost.exe'").Select(Function(p) p.NameProcess).ToArray())
    End Sub

    <Fact>
    Public Sub SoftwareIsReadWithoutAFilter()
        Exec("CREATE TABLE Software (Id INTEGER PRIMARY KEY, Name TEXT, Version TEXT, Vendor TEXT)",
             "CREATE TABLE SoftwarePc (Id INTEGER PRIMARY KEY, Id_Software INTEGER, Id_Computer INTEGER, RegID INTEGER, DatePC INTEGER)",
             "INSERT INTO Software VALUES (1, '7-Zip', '19.00', 'Igor Pavlov')",
             "INSERT INTO SoftwarePc (Id_Software, Id_Computer, RegID, DatePC) VALUES (1, 4, 0, 1700000000)")
        Assert.Equal({"7-Zip"}, db.GetSoftware().Select(Function(s) s.NomeSoftware).ToArray())
    End Sub

    <Fact>
    Public Sub PrinterStoredIsReadBack()
        Assert.True(db.AddPrinter(3, "HP LaserJet", "Office printer", "Floor 2", "OK", "IP_10.0.0.5", "True", "HPLJ", "6.1", "False", 1614834367))
        Dim printers = db.GetPrinter()
        Dim p = Assert.Single(printers)
        Assert.Equal("HP LaserJet", p.Name)
        Assert.Equal("3", p.Id_Computer)
        Assert.Equal("IP_10.0.0.5", p.Port)
        Assert.Equal("HPLJ", p.SharedName)
        Assert.Equal("6.1", p.DriverVersion)
    End Sub

    Private Sub CreateReportTable()
        Exec("CREATE TABLE Report (Id INTEGER PRIMARY KEY, Destination TEXT, type TEXT, frequency TEXT, day TEXT, hour TEXT, minute TEXT, filter TEXT, Qta TEXT)",
             "INSERT INTO Report (Destination, type, frequency, day, hour, minute, filter, Qta) VALUES ('it@example.com', 'Software', 'Daily', '1', '8', '30', 'Vendor = ''O''Brien''', '5')",
             "INSERT INTO Report (Destination, type, frequency, day, hour, minute, filter, Qta) VALUES ('it@example.com', 'Hardware', 'Daily', '1', '8', '30', '', '5')")
    End Sub

    Private Function ReportRows() As List(Of String)
        Dim rows As New List(Of String)
        Using c As New SQLiteConnection("Data Source=" & file & ";")
            c.Open()
            Using cmd = c.CreateCommand()
                cmd.CommandText = "SELECT Destination, type, frequency, day, hour, minute, filter, Qta FROM Report ORDER BY Id"
                Using r = cmd.ExecuteReader()
                    While r.Read()
                        rows.Add(String.Join("|", Enumerable.Range(0, 8).Select(Function(i) r(i).ToString)))
                    End While
                End Using
            End Using
        End Using
        Return rows
    End Function

    <Fact>
    Public Sub ScheduleUpdateStoresTheValuesAsGiven()
        CreateReportTable()
        Assert.True(db.Setschedule("it@example.com", "Software", "Daily", 2, 9, 15, "Vendor = 'O'Brien Ltd'", 10))
        Assert.Equal({"it@example.com|Software|Daily|2|9|15|Vendor = 'O'Brien Ltd'|10", "it@example.com|Hardware|Daily|1|8|30||5"}, ReportRows())
    End Sub

    <Fact>
    Public Sub PasswordChangeEventKeepsItsCategory()
        ' Not ciphertext: AES_Decrypt hands the message back as it is.
        Dim message = String.Join(vbCrLf, Enumerable.Range(0, 14).Select(Function(i) "Field" & i & ": v" & i))
        Dim ev = db.Convert_event_to_new_Unencrypted("PC-04", "Security" & vbCrLf & "4723", message, 1700000000)
        Assert.Equal("v13", ev.Source)
    End Sub
End Class
