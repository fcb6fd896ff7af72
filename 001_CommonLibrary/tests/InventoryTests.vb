Imports System.IO

''' <summary>Records what clsWMI stores through the database it is handed (Save, GetKey).</summary>
Public Class AlertRecorder
    Public ReadOnly Saved As New List(Of String)
    Public Sub Save(message As Object, category As Object, datepc As Object)
        Saved.Add(CStr(message))
    End Sub
    Public Function GetKey() As List(Of String)
        Return New List(Of String)
    End Function
End Class

''' <summary>
''' clsWMI computes an inventory from what the WMI locator reports for a host; here the locator is
''' the stand-in of stubs/, reading the host from tests/scanned-host.wmi.txt.
''' </summary>
Public Class InventoryTests
    Private Shared ReadOnly HostFile As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "scanned-host.wmi.txt")

    <Fact>
    Public Sub InventoryIsComputedFromWhatTheHostReports()
        Environment.SetEnvironmentVariable("WMI_STANDIN_FILE", HostFile)
        Dim wmi As New clsWMI
        Dim db As New AlertRecorder
        wmi.CollectData_new("scanned-host", "admin", "user", "pw", "DOMAIN", "KEY-1", New List(Of String) From {"WinDefend"}, "1600000000", Nothing, db, False)

        Assert.Equal("Microsoft Windows 10 Pro", wmi.GetOperatingSystem.NameOS)
        Assert.Equal("KEY-1", wmi.GetOperatingSystem.OSKey)
        Assert.Equal({"wuauserv", "WinDefend"}, CType(wmi.GetServices, List(Of ITAssetTool.DataType.Service)).Select(Function(s) s.Name).ToArray())
        Assert.Equal("LENOVO", wmi.GetBios.Brand)
        Assert.Equal("1920x1080", wmi.GetResolution)
        Dim processes = CType(wmi.GetProcessList, List(Of ITAssetTool.DataType.ZALVAVIAProcess))
        Assert.Equal({"explorer.exe", "winword.exe"}, processes.Select(Function(p) p.NameProcess).ToArray())
        Assert.Equal("102400", processes(0).MemoryProcess)
        Dim software = CType(wmi.GetSoftwareList, List(Of ITAssetTool.DataType.Software))
        Assert.Equal({"Microsoft Office Professional Plus 2016", "7-Zip 19.00"}, software.Select(Function(s) s.NomeSoftware).ToArray())
        ' Next comes the Office version, read from the host's registry after a Windows logon
        ' (LogonUser, remote registry): Mono has neither, so the run stops there, stores the
        ' error as an alert and leaves no computer record.
        Assert.Null(wmi.GetComputer)
        Assert.Contains(db.Saved, Function(m) m.Contains(Constants_ErrorReadingData) AndAlso m.Contains("scanned-host"))
    End Sub

    <Fact>
    Public Sub HostDevicesAreReadThroughTheLocator()
        Environment.SetEnvironmentVariable("WMI_STANDIN_FILE", HostFile)
        Dim video = CType(Searcher.GetVideo_new("scanned-host", "user", "pw", "DOMAIN"), List(Of ITAssetTool.DataType.Video)).Single()
        Assert.Equal("1073741824", video.Ram)
        Assert.Equal("27.20.100.8681", video.DriverVersion)
        Dim disks = Searcher.GetDisk_new("scanned-host", "user", "pw", "DOMAIN")
        Assert.Equal({"C:"}, CType(disks, List(Of ITAssetTool.DataType.Disk)).Select(Function(d) d.Label).ToArray())
        Dim shares = CType(Searcher.GetShare_new("scanned-host", "user", "pw", "DOMAIN"), List(Of ITAssetTool.DataType.Share))
        Assert.Equal({"C:\Data"}, shares.Select(Function(s) s.Folder).ToArray())
        Dim printer = Searcher.GetPrinter_New("scanned-host", "user", "pw", "DOMAIN").Single()
        Assert.Equal("IP_10.0.0.5", printer.Port)
        Assert.Equal("HPLJ", printer.SharedName)
        Assert.Equal("True", printer.DefaultA)
        Dim pc = CType(Searcher.GetComputer_new("scanned-host", "user", "pw", "DOMAIN", "", "", "", "", "", ""), ITAssetTool.DataType.Computer)
        Assert.Equal("16384", pc.PhisycalMemory)
        Assert.Equal("PF1ABCDE", pc.Serial)
    End Sub

    Private Const Constants_ErrorReadingData As String = " Error reading data: "

    <Fact>
    Public Sub HostWithoutSoftwareCountsAsUnreachable()
        Dim empty = Path.Combine(Path.GetTempPath(), "empty-host-" & Guid.NewGuid().ToString("N") & ".wmi.txt")
        File.WriteAllLines(empty, File.ReadAllLines(HostFile).TakeWhile(Function(l) l <> "[Win32_Process]"))
        Environment.SetEnvironmentVariable("WMI_STANDIN_FILE", empty)
        Try
            Dim wmi As New clsWMI
            Dim db As New AlertRecorder
            wmi.CollectData_new("scanned-host", "admin", "user", "pw", "DOMAIN", "KEY-1", New List(Of String) From {"WinDefend"}, "never", Nothing, db, False)
            Assert.Null(wmi.GetComputer)
            Assert.Empty(CType(wmi.GetSoftwareList, List(Of ITAssetTool.DataType.Software)))
            Assert.Single(db.Saved)
            Assert.Contains("No software installed", db.Saved(0))

            wmi.CollectData_new("scanned-host", "admin", "user", "pw", "DOMAIN", "KEY-1", New List(Of String) From {"WinDefend"}, "1600000000", Nothing, db, False)
            Assert.Single(db.Saved)
        Finally
            File.Delete(empty)
        End Try
    End Sub

    <Fact>
    Public Sub ActiveUpToDateAntivirusIsReportedSo()
        Dim host = Path.Combine(Path.GetTempPath(), "av-host-" & Guid.NewGuid().ToString("N") & ".wmi.txt")
        File.WriteAllLines(host, {"[AntiVirusProduct]", "displayName=Defender", "productState=397568"})
        Environment.SetEnvironmentVariable("WMI_STANDIN_FILE", host)
        Try
            Dim av = CType(Searcher.GetAntivirus_new("scanned-host", "user", "pw", "DOMAIN"), List(Of ITAssetTool.DataType.Antivirus)).Single()
            Assert.Equal({"Defender", "True", "True"}, {av.Name, av.Enabled, av.Updated})
        Finally
            File.Delete(host)
        End Try
    End Sub
End Class

Public Class ComputerRecordTests
    <Fact>
    Public Sub ComputerIsReadFromTheDatabaseBesideTheProgramWhateverTheWorkingFolder()
        ' The library names the database beside the program in Main.GetDatabase.
        Dim dbFile = Main.GetDatabase().Substring("Data Source=".Length).TrimEnd(";"c)
        Assert.False(File.Exists(dbFile))
        Dim elsewhere = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "cwd-" & Guid.NewGuid().ToString("N"))).FullName
        Dim cwd = Environment.CurrentDirectory
        Try
            Using c As New System.Data.SQLite.SQLiteConnection("Data Source=" & dbFile & ";")
                c.Open()
                Using cmd = c.CreateCommand()
                    cmd.CommandText = "CREATE TABLE computer (Id INTEGER PRIMARY KEY, ComputerName TEXT, Manufacturer TEXT, Model TEXT, SystemType TEXT, PhisycalMemory TEXT, Date INTEGER);" &
                                      "INSERT INTO computer VALUES (1, 'pc-01', 'LENOVO', 'T480', 'x64', '16384', 1600000000)"
                    cmd.ExecuteNonQuery()
                End Using
            End Using
            Environment.CurrentDirectory = elsewhere
            Dim pc As New PCData.Computer(1)
            Assert.Equal({"pc-01", "LENOVO", "16384"}, {pc.ComputerName, pc.Manufacturer, pc.PhisycalMemory})
        Finally
            Environment.CurrentDirectory = cwd
            System.Data.SQLite.SQLiteConnection.ClearAllPools()
            File.Delete(dbFile)
            Directory.Delete(elsewhere, True)
        End Try
    End Sub
End Class

''' <summary>Partial dates of a query: a missing part widens the range up to the end of that part.</summary>
Public Class PartialDateTests
    <Fact>
    Public Sub DateWithoutYearSpansEveryYear()
        Dim result = ManagementDate.ManagementDate("Fine precedente isnull(x) = 'AS12:00AS15AS03AS0'", Nothing, True)
        Assert.Contains("'1970-03-15' and 9999-03-15'", result)
    End Sub

    <Fact>
    Public Sub DateAndTimeWithoutYearSpansEveryYear()
        Dim result = ManagementDate.ManagementDate("Fine precedente isnull(x) = 'AS12:45:00.0AS15AS03AS0AS.AS10AS20'", Nothing, True)
        Assert.Contains("'1971.03.15' and 9999.03.15'", result)
    End Sub

    <Fact>
    Public Sub DateWithoutYearKeepsItsText()
        Dim result = ManagementDate.ManagementDate_bk("isnull(DatePC) < '15/03/.'", Nothing, True)
        Assert.Contains("'15/03/.'", result)
    End Sub
End Class

''' <summary>Packets the listener's socket hands to the converter, several to a received chunk.</summary>
Public Class PacketStreamTests
    Private Shared Function Framed(obj As Object) As Byte()
        Dim data = ObjectConverter.ObjectToByteArray(obj)
        Dim header(ObjectConverter.packetLengthSize - 1) As Byte
        Array.Copy(BitConverter.GetBytes(data.Length), header, 4)
        Return header.Concat(data).ToArray()
    End Function

    <Fact>
    Public Sub EveryPacketOfOneChunkIsReceived()
        Dim server As New SocketServerWMI
        Dim received As New List(Of Object)
        AddHandler server.OnObjectReceived, Sub(o, id) received.Add(o)
        server.InternalClientConnected(3)
        server.InternalDataReceived(Framed("first").Concat(Framed("second")).ToArray(), 3)
        Assert.Equal({"first", "second"}, received.Cast(Of String).ToArray())
    End Sub
End Class
