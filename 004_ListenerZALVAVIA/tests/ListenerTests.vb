Imports System.IO
Imports System.Text.RegularExpressions
Imports CommonLibrary
Imports CommonLibrary.ITAssetTool.DataType

' The module's state is shared, so the tests run one after the other.
<Collection("listener")>
Public Class AlertTests
    Shared ReadOnly Pc As New Computer("PC1", "user1", "ACME", "M1", "x64", "8192", "S1", "True")

    Shared Function Rule(name As String, query As String) As Alert
        Return New Alert("Computer", name, query, "ops@test.local", "", True, 5, "Daily", False)
    End Function

    ' The rule check that the OS, software, service, user, audit and disk alerts share.
    <Fact>
    Sub ComputerRules_MatchOnlyTheComputerTheyDescribe()
        Assert.True(Invoke("VerificaAlertComputer", Rule("a", "Manufacturer = 'acme'"), Pc))
        Assert.False(Invoke("VerificaAlertComputer", Rule("b", "Name = 'OTHER-PC'"), Pc))
        Assert.True(Invoke("VerificaAlertComputer", Rule("c", "Name <> 'OTHER-PC'"), Pc))
        Assert.True(Invoke("VerificaAlertComputer", Rule("d", "Model Start 'M%'"), Pc))
        Assert.False(Invoke("VerificaAlertComputer", Rule("e", "Enable = 'False'"), Pc))
    End Sub

    ' A pattern with the wildcard at both ends matches its text inside the field, not only at its start or end.
    <Fact>
    Sub ComputerRules_WithWildcardsOnBothEnds_MatchTextInsideTheField()
        Assert.True(Invoke("VerificaAlertComputer", Rule("f", "Manufacturer Start '%cm%'"), Pc))
        Assert.True(Invoke("VerificaAlertComputer", Rule("g", "Name Start '%C%'"), Pc))
        Assert.True(Invoke("VerificaAlertComputer", Rule("h", "PhisycalMemoryPerc Start '%19%'"), Pc))
        Assert.False(Invoke("VerificaAlertComputer", Rule("i", "Manufacturer Start '%XY%'"), Pc))
    End Sub

    ' A computer alert that matches stops before its mail at Get_Last_User_Used_a_Computer (a hidden
    ' query); the notice it would send reaches the configured SMTP server.
    <Fact>
    Sub AlertNotice_ArrivesAtTheLocalSmtpServer()
        Using smtp As New LocalSmtp
            SetField("config", NewConfig(smtp.Port))
            Invoke("Send_Mail", "ops@test.local", "Contoso - Found new At Risk :vendor-watch", "<!DOCTYPE html><html><body>PC1 -> Manufacturer = 'ACME'")
            Dim mails = smtp.Mails()
            Assert.Single(mails)
            Assert.Contains("To: ops@test.local", mails(0))
            Assert.Contains("Subject: Contoso - Found new At Risk :vendor-watch", mails(0))
            Assert.Contains("text/html", mails(0))
        End Using
    End Sub

    Shared ReadOnly AcmeTools As New Software(7, "Acme Tools", "1.0", "Acme", False, "0")

    Shared Function SoftwareRule(name As String, query As String, Optional enabled As Boolean = True) As Alert
        Return New Alert("Software", name, query, "ops@test.local", "", enabled, 5, "Daily", False)
    End Function

    ' Runs AlertSoftware on PC1 with Acme Tools installed: tells whether the alert went as far as its mail.
    Shared Function SoftwareAlertReachesTheMail(rules As List(Of Alert), ParamArray tabvarRows() As String) As Boolean
        SetField("db", NewDatabase(TempFile("alerts.sqlite"), {ComputerTable, TabVarTable}.Concat(tabvarRows).ToArray()))
        SetField("config", NewConfig(25))
        SetField("AlertList", rules)
        Return ReachesTheMail("AlertSoftware", rules.Select(Function(r) r.Name).Distinct().ToList(), New List(Of Software) From {AcmeTools}, Pc, 1)
    End Function

    ' A disabled alert of another name later in the list leaves the alert before it alone.
    <Fact>
    Sub SoftwareAlert_IsSentAlthoughADisabledAlertFollows()
        Assert.True(SoftwareAlertReachesTheMail(New List(Of Alert) From {
            SoftwareRule("acme-watch", "Name Start 'Acme%'"),
            SoftwareRule("old-tools", "Name Start 'Old%'", enabled:=False)}))
    End Sub

    ' The repeat counter that limits an alert is the alert's own: another alert's counter at its
    ' limit does not hold this one back.
    <Fact>
    Sub SoftwareAlert_IsSentWhenAnotherAlertsCounterIsAtTheLimit()
        Assert.True(SoftwareAlertReachesTheMail(New List(Of Alert) From {SoftwareRule("acme-watch", "Name Start 'Acme%'")},
                                         "INSERT INTO tabvar (Code, Field, Value) VALUES ('alert_c_PC1', 'old-tools', '5')"))
    End Sub

    ' A computer rule joined by OR that does not match leaves the matching software rule's result.
    <Fact>
    Sub SoftwareAlert_IsSentWhenAnOrJoinedComputerRuleDoesNotMatch()
        Assert.True(SoftwareAlertReachesTheMail(New List(Of Alert) From {
            SoftwareRule("acme-watch", "Name Start 'Acme%'"),
            New Alert("Computer", "acme-watch", "Name = 'OTHER-PC'", "ops@test.local", "OR", True, 5, "Daily", False)}))
    End Sub

    ' A memory rule compares amounts: 8192 MB is not more than 10000 MB.
    <Fact>
    Sub MemoryRule_ComparesTheAmountsAsNumbers()
        Assert.False(Invoke("VerificaAlertComputer", Rule("m", "PhisycalMemoryPerc > '10000'"), Pc))
    End Sub

    ' A disabled rule of another alert does not hold back a computer alert that matches.
    <Fact>
    Sub ComputerAlert_IsNotHeldBackByAnotherAlertsDisabledRule()
        SetField("db", NewDatabase(TempFile("alert-computer.sqlite"), ComputerTable, TabVarTable))
        SetField("AlertList", New List(Of Alert) From {
            Rule("vendor-watch", "Manufacturer = 'acme'"),
            New Alert("Computer", "retired", "Model = 'M9'", "ops@test.local", "", False, 5, "Daily", False)})
        Assert.True(ReachesTheMail("AlertComputer", New List(Of String) From {"vendor-watch", "retired"}, Pc, 1))
    End Sub

    ' A computer alert whose pattern has the wildcard at both ends matches its text inside the field.
    <Fact>
    Sub ComputerAlert_WithWildcardsOnBothEnds_MatchesTextInsideTheField()
        SetField("db", NewDatabase(TempFile("alert-computer-like.sqlite"), ComputerTable, TabVarTable))
        SetField("AlertList", New List(Of Alert) From {Rule("vendor-like", "Manufacturer Start '%cm%'")})
        Assert.True(ReachesTheMail("AlertComputer", New List(Of String) From {"vendor-like"}, Pc, 1))
    End Sub

    ' Runs the audit alert on its own thread and waits up to the given seconds for a mail: the
    ' routine goes on past its mail, or waits at Database.GetAlert when it sends none.
    Private Shared Sub RunAuditAlert(smtp As LocalSmtp, name As String, ev As Evento, seconds As Integer)
        Dim args As Object() = {New List(Of String) From {name}, New List(Of Evento) From {ev}, Pc, 1}
        Dim t As New Threading.Thread(Sub()
                                          Try
                                              Invoke("AlertAudit", args)
                                          Catch
                                          End Try
                                      End Sub) With {.IsBackground = True}
        t.Start()
        Dim until = DateTime.Now.AddSeconds(seconds)
        Do While smtp.Mails().Count = 0 AndAlso DateTime.Now < until
            Threading.Thread.Sleep(100)
        Loop
    End Sub

    ' An audit rule whose pattern has the wildcard at both ends matches (Start) or fails to match
    ' (NotStart) an event holding its text inside the field. Each run stops after its first event's
    ' mail, or waits at Database.GetAlert when it sends none, so the not-like run goes first and
    ' the like run's mail shows how far both have come.
    <Fact>
    Sub AuditAlert_WithWildcardsOnBothEnds_MatchesTextInsideTheField()
        Dim ev As New Evento("1", "4625", "Audit Failure", "An account failed to log on", "jdoe", "CONTOSO", "", "Security", "", "", "")
        Using smtp As New LocalSmtp
            SetField("config", NewConfig(smtp.Port))
            SetField("AlertList", New List(Of Alert) From {
                New Alert("Audit", "not-failed", "Description NotStart '%failed%'", "ops@test.local", "", True, 5, "Daily", False),
                New Alert("Audit", "failed", "Description Start '%failed%'", "ops@test.local", "", True, 5, "Daily", False)})
            For Each name In {"not-failed", "failed"}
                SetField("db", NewDatabase(TempFile("alert-audit-" & name & ".sqlite"), ComputerTable, TabVarTable))
                RunAuditAlert(smtp, name, ev, If(name = "failed", 30, 3))
            Next
            Dim mails = smtp.Mails()
            Assert.Single(mails)
            Assert.Contains("Subject: Contoso - Found new At Risk :failed", mails(0))
        End Using
    End Sub

    ' An ordering rule on the event id compares numbers: event 4625 is above 999.
    <Fact>
    Sub AuditAlert_ComparesTheEventIdAsANumber()
        Dim ev As New Evento("1", "4625", "3", "An account failed to log on", "jdoe", "CONTOSO", "", "Security", "", "", "")
        Using smtp As New LocalSmtp
            SetField("config", NewConfig(smtp.Port))
            SetField("db", NewDatabase(TempFile("alert-audit-id.sqlite"), ComputerTable, TabVarTable))
            SetField("AlertList", New List(Of Alert) From {
                New Alert("Audit", "high-ids", "IdEvent > '999'", "ops@test.local", "", True, 5, "Daily", False)})
            RunAuditAlert(smtp, "high-ids", ev, 30)
            Dim mails = smtp.Mails()
            Assert.Single(mails)
            Assert.Contains("Subject: Contoso - Found new At Risk :high-ids", mails(0))
        End Using
    End Sub

    ' A free-space rule compares amounts: 5 000 000 000 bytes free is less than 10 000 000 000.
    <Fact>
    Sub DiskAlert_ComparesFreeSpaceAsNumbers()
        SetField("db", NewDatabase(TempFile("alert-disk.sqlite"), ComputerTable, TabVarTable))
        SetField("AlertList", New List(Of Alert) From {
            New Alert("Disk", "low-space", "Free < '10000000000'", "ops@test.local", "", True, 5, "Daily", False)})
        Dim disks As New List(Of Disk) From {New Disk(1, "C:", 20000000000.0, 5000000000.0, 0.0)}
        Assert.True(ReachesTheMail("AlertDisk", New List(Of String) From {"low-space"}, disks, Pc, 1))
    End Sub
End Class

<Collection("listener")>
Public Class ReceiveTests
    ' An agent's inventory as the agent fills it (test data, set on the clsWMI it sends).
    Shared Function Inventory(name As String, serial As String) As clsWMI
        Dim w As New clsWMI
        Dim values As New Dictionary(Of String, Object) From {
            {"m_Computer", New Computer(name, "user1", "ACME", "M1", "x64", "8192", serial, "True")},
            {"m_OperatingSystem", New ZALVAVIAOperatingSystem(0, "Windows 10", "10.0", "", "C:\Windows", "64")},
            {"m_User", New ZALVAVIAUser(0, "user1", "DOM", "1", "10.0.0.1", "", "True")},
            {"m_Bios", New BIOS("ACME", "1.0", "2020")},
            {"m_Antivirus", New List(Of Antivirus)}, {"m_ProcessList", New List(Of ZALVAVIAProcess)},
            {"m_SoftwareList", New List(Of Software)}, {"m_Disk", New List(Of Disk)},
            {"m_Processor", New List(Of Processor)}, {"m_Video", New List(Of Video)},
            {"m_Security", New List(Of Evento)}, {"m_Services", New List(Of Service)},
            {"m_Display", New List(Of Display)}, {"m_Startup", New List(Of Startup)},
            {"m_Network", New List(Of Network)}, {"m_Printer", New List(Of Printer)},
            {"m_Share", New List(Of Share)}, {"m_PurchaseDate", "-1"},
            {"m_Office", ""}, {"m_Resolution", "1920x1080"}, {"m_Notebook", ""}, {"m_MonitorSize", ""}}
        For Each kv In values
            GetType(clsWMI).GetField(kv.Key, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).SetValue(w, kv.Value)
        Next
        Return w
    End Function

    ' The agent path up to the store: two agents' connections are tracked, their inventories cross the socket,
    ' reach ServerObjectReceived and are taken off the queue by esegui_queue, which hands each to
    ' Database.AddComputer. There the store stops (AlreadyExist reads a hidden column), so no row is
    ' written; esegui_queue logs that stop for each inventory and goes on with the next.
    <Fact>
    Sub TwoAgentsInventories_AreReceivedAndHandedToTheStore()
        Dim file = TempFile("receive.sqlite")
        SetField("db", NewDatabase(file, ComputerTable, TabVarTable))
        SetField("config", NewConfig(25))
        SetField("SUBSRIPTION_ACTIVE", True) ' the test begins behind the licence check (the stand-in refuses)
        SetField("ConnectedClientList", New Dictionary(Of Integer, String))
        SetField("db_occupato", False)
        SetField("poller_occupato", False)
        Dim port = FreePort()
        ' Sub Main's joins: listen on the port, hand each received object to ServerObjectReceived.
        Dim server As New SocketServerWMI
        Assert.True(server.Listen(port))
        AddHandler server.OnClientConnect, Sub(id) Invoke("ServerClientConnected", id)
        AddHandler server.OnObjectReceived, Sub(o, id) Invoke("ServerObjectReceived", o, id)
        Dim output As New IO.StringWriter
        Dim console0 = Console.Out
        Console.SetOut(TextWriter.Synchronized(output))
        Try
            ' One inventory at a time: one that arrives while esegui_queue is still busy waits in the queue
            ' for the next polling round, which this test does not run.
            Dim sent = 0
            For Each pc In {"PC-ONE", "PC-TWO"}
                Dim agent As New SocketClient
                Assert.True(agent.Connect("127.0.0.1", port.ToString()))
                sent += 1
                Dim until = DateTime.Now.AddSeconds(30)
                ' The server takes a connection's data once it has registered the connection.
                Do While CType(GetField("ConnectedClientList"), Dictionary(Of Integer, String)).Count < sent AndAlso DateTime.Now < until
                    Threading.Thread.Sleep(50)
                Loop
                agent.SendObject(Inventory(pc, "S-" & pc))
                Do While (Regex.Matches(output.ToString(), "at CommonLibrary.Database.AddComputer").Count < sent OrElse CBool(GetField("poller_occupato"))) AndAlso DateTime.Now < until
                    Threading.Thread.Sleep(200)
                Loop
            Next
        Finally
            Console.SetOut(console0)
        End Try
        Assert.Equal(2, Regex.Matches(output.ToString(), "at CommonLibrary.Database.AddComputer").Count)
        Assert.Equal(0, CType(GetField("queueOBJList"), Queue).Count)
        Assert.Equal(2, CType(GetField("ConnectedClientList"), Dictionary(Of Integer, String)).Count)
        Assert.Empty(Rows(file, "SELECT Computername FROM Computer"))
    End Sub
End Class

<Collection("listener")>
Public Class PurgeTests
    ' Purge_Tick ends with the archive purge: of the archive files (named ..........DDMMYYYY.ext)
    ' it keeps this month's up to today and the months the ArchiveMonthToKeep setting names, and
    ' deletes the older ones of the year.
    <Fact>
    Sub Purge_KeepsTheArchiveDaysItShould()
        Dim file = TempFile("purge.sqlite")
        SetField("db", NewDatabase(file, ComputerTable, TabVarTable, "INSERT INTO tabvar (Code, Field, Value) VALUES ('ArchiveMonthToKeep', 'ArchiveMonth', '0')"))
        SetField("config", NewConfig(25))
        SetField("db_occupato", False)
        Dim archive = IO.Path.Combine(IO.Path.GetDirectoryName(GetType(Database).Assembly.Location), "Archive")
        IO.Directory.CreateDirectory(archive)
        Dim name = Function(d As Date) IO.Path.Combine(archive, "software__" & d.ToString("ddMMyyyy") & ".db3")
        Dim today = name(Date.Today)
        Dim old = If(Date.Today.Month > 1, name(New Date(Date.Today.Year, 1, 1)), If(Date.Today.Day > 1, name(Date.Today.AddDays(-1)), Nothing))
        For Each f In {today, old}
            If f IsNot Nothing Then IO.File.WriteAllText(f, "")
        Next

        Invoke("Purge_Tick", Nothing, Nothing)

        Assert.True(IO.File.Exists(today))
        If old IsNot Nothing Then Assert.False(IO.File.Exists(old))
    End Sub

    ' With the default of twelve months kept, an archive of two years ago is deleted.
    <Fact>
    Sub Purge_DeletesAnArchiveOfTwoYearsAgo()
        SetField("db", NewDatabase(TempFile("purge2.sqlite"), ComputerTable, TabVarTable))
        SetField("config", NewConfig(25))
        SetField("db_occupato", False)
        Dim archive = IO.Path.Combine(IO.Path.GetDirectoryName(GetType(Database).Assembly.Location), "Archive")
        IO.Directory.CreateDirectory(archive)
        Dim old = IO.Path.Combine(archive, "software__" & Date.Today.AddYears(-2).ToString("ddMMyyyy") & ".db3")
        IO.File.WriteAllText(old, "")

        Invoke("Purge_Tick", Nothing, Nothing)

        Assert.False(IO.File.Exists(old))
    End Sub

    ' A connection check that fails (it fires before the database is set up) still frees the busy
    ' flag, so the next purge or check runs.
    <Fact>
    Sub ConnectionCheck_ThatFails_FreesTheBusyFlag()
        SetField("db", Nothing)
        SetField("config", NewConfig(25))
        SetField("db_occupato", False)
        SetField("ConnectedClientList", New Dictionary(Of Integer, String))
        Assert.ThrowsAny(Of NullReferenceException)(Sub() Invoke("CheckConnectedTimer_Tick", Nothing, Nothing))
        Assert.False(CBool(GetField("db_occupato")))
    End Sub
End Class

<Collection("listener")>
Public Class LicenceTests
    ' The licence server (its stand-in here, which always refuses) answers, so VerificaKey reports no
    ' licence even where the code would count an unreachable server as licensed.
    <Fact>
    Sub LicenceCheck_RefusedByTheServer_IsNotLicensed()
        Dim exe = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "LicenceServer.exe")
        Using server = Process.Start(New ProcessStartInfo("mono", """" & exe & """ 8766") With {.UseShellExecute = False})
            Try
                Dim until = DateTime.Now.AddSeconds(20)
                Do
                    Try
                        Using c As New Net.Sockets.TcpClient("127.0.0.1", 8766)
                            Exit Do
                        End Using
                    Catch ex As Exception
                        If DateTime.Now > until Then Throw
                        Threading.Thread.Sleep(200)
                    End Try
                Loop
                Assert.False(Invoke("VerificaKey", "user@test.local", True))
            Finally
                server.Kill()
            End Try
        End Using
    End Sub
End Class
