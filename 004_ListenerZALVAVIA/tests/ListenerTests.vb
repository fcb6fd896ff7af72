Imports CommonLibrary
Imports CommonLibrary.ITAssetTool.DataType

' The module's state is shared, so the tests run one after the other.
<Collection("listener")>
Public Class AlertTests
    <Fact>
    Sub ComputerAlert_MailsTheRuleThatMatches_AndNotTheOther()
        Dim file = TempFile("alerts.sqlite")
        Using smtp As New LocalSmtp
            SetField("db", NewDatabase(file, ComputerTable, TabVarTable))
            SetField("config", NewConfig(smtp.Port))
            SetField("AlertList", New List(Of Alert) From {
                New Alert("Computer", "vendor-watch", "Manufacturer = 'ACME'", "ops@test.local", "", True, 5, "Daily", False),
                New Alert("Computer", "name-watch", "Name = 'OTHER-PC'", "ops@test.local", "", True, 5, "Daily", False)})
            Dim pc As New Computer("PC1", "user1", "ACME", "M1", "x64", "8192", "S1", "True")

            Invoke("AlertComputer", New List(Of String) From {"vendor-watch", "name-watch"}, pc, 1)

            Dim mails = smtp.Mails()
            Assert.Single(mails)
            Assert.Contains("vendor-watch", mails(0))
            Assert.Contains("PC1", mails(0))
            Assert.Contains("ops@test.local", mails(0))
            Assert.Equal({"1"}, Rows(file, "SELECT Value FROM tabvar WHERE Code = 'alert_c_PC1' AND Field = 'vendor-watch'"))
        End Using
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

    <Fact>
    Sub TwoAgentsInventories_AreReceivedAndStored()
        Dim file = TempFile("receive.sqlite")
        SetField("db", NewDatabase(file, ComputerTable, TabVarTable))
        SetField("config", NewConfig(25))
        SetField("SUBSRIPTION_ACTIVE", True)
        SetField("ConnectedClientList", New Dictionary(Of Integer, String))
        Dim port = FreePort()
        ' Sub Main's joins: listen on the port, hand each received object to ServerObjectReceived.
        Dim server As New SocketServerWMI
        Assert.True(server.Listen(port))
        AddHandler server.OnClientConnect, Sub(id) Invoke("ServerClientConnected", id)
        AddHandler server.OnObjectReceived, Sub(o, id) Invoke("ServerObjectReceived", o, id)

        Dim agent As New SocketClient
        Assert.True(agent.Connect("127.0.0.1", port.ToString()))
        agent.SendObject(Inventory("PC-ONE", "S-1"))
        agent.SendObject(Inventory("PC-TWO", "S-2"))

        Dim stored As List(Of String) = Nothing
        Dim until = DateTime.Now.AddSeconds(30)
        Do
            stored = Rows(file, "SELECT Computername FROM Computer ORDER BY Computername")
            If stored.Count >= 2 OrElse DateTime.Now > until Then Exit Do
            Threading.Thread.Sleep(200)
        Loop
        Assert.Equal({"PC-ONE", "PC-TWO"}, stored)
    End Sub
End Class
