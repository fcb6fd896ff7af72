Imports System.Reflection
Imports CommonLibrary
Imports CommonLibrary.ITAssetTool.DataType
Imports ValleFen

''' <summary>
''' The fill methods of the tabs whose reader and writer use plain SQL, behind the wall of the start
''' (FormServerTests' helpers). The other tabs read their SQL or columns from hidden strings.
''' </summary>
<Collection("WinForms")>
Public Class FormServerTabTests

    <Fact>
    Public Sub Processes_tab_fills_through_PopolaDatagrid()
        Dim db = FormServerTests.NewDatabase("CREATE TABLE computer (Id INTEGER PRIMARY KEY, ComputerName TEXT)",
                                             "CREATE TABLE process (Id INTEGER PRIMARY KEY AUTOINCREMENT, Id_Computer INTEGER, Name TEXT, Memory INTEGER, DatePC INTEGER)",
                                             "INSERT INTO computer (Id, ComputerName) VALUES (4, 'PC-04')")
        ' The scan's own writer and its write path (AddSoftwareAndProcessIfNotExists hands the SQL to FastWrite).
        FormServerTests.Invoke(db, "FastWrite", db.AddProcess(4, New ZALVAVIAProcess(4, "Explorer.exe", 2048), 1700000000))
        Using f = FormServerTests.FormServerBehindTheWall()
            FormServerTests.Invoke(f, "Form3_Load", f, EventArgs.Empty)
            f.db = db
            For i = 0 To 3
                f.ShareGridReportPCSoftware.TabPages.Add(New TabPage)
            Next
            f.ShareGridReportPCSoftware.SelectedIndex = 3
            Assert.Empty(FormServerTests.Messages(Sub() f.PopolaDatagrid()))
            Dim rows = FormServerTests.DataRows(f.gridProcess)
            Assert.Single(rows)
            Assert.Equal({"4", "explorer.exe", "2048"}, FormServerTests.Cells(rows(0)).Take(3).ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub Syslog_tab_lists_each_source_once()
        Dim db = FormServerTests.NewDatabase("CREATE TABLE syslog (Id INTEGER PRIMARY KEY AUTOINCREMENT, Source TEXT, Facility TEXT, Level TEXT, Priority TEXT, Message TEXT, DatePC INTEGER)")
        ' The syslog import's own path: the messages' SQL joined and written by AddSyslogFile.
        db.AddSyslogFile(db.AddSyslog("10.0.0.5", "local0", "warning", "4", "disk full", 1700000000) &
                         db.AddSyslog("10.0.0.7", "auth", "info", "6", "login", 1700000050) &
                         db.AddSyslog("10.0.0.5", "local0", "error", "3", "disk failed", 1700000100))
        Using f = FormServerTests.FormServerBehindTheWall()
            f.db = db
            Assert.Empty(FormServerTests.Messages(Sub() f.PopulatingSyslog()))
            Assert.Equal({"10.0.0.5", "10.0.0.7"}, f.ListBox11.Items.Cast(Of String).ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub Alerts_tab_fills_and_selects_the_given_row()
        ' Database.AddAlert takes its SQL from the hidden table: the rows are test data, in the
        ' columns GetAlert's plain query reads (GUID = name, TITLE = query, IS_SOLVED = reset ...).
        Dim db = FormServerTests.NewDatabase(
            "CREATE TABLE alert_history (ALERT_ID TEXT, GUID TEXT, TITLE TEXT, CONTENT TEXT, ALERT_DATE TEXT, STATUS TEXT, TYPE TEXT, IS_SOLVED TEXT, CHOOSE_DETAILS_ALERT TEXT)",
            "INSERT INTO alert_history VALUES ('computer', 'Low disk', 'FreeSpace < 10', 'it@example.org', 'AND', 'True', '60', '1440', 'True'), " &
            "('process', 'Bad process', 'Name = ''x.exe''', 'sec@example.org', 'OR', 'False', '5', '0', 'False')")
        Using f = FormServerTests.FormServerBehindTheWall()
            f.DataGridView3.Columns.AddRange(Enumerable.Range(0, 7).Select(Function(i) CType(New DataGridViewTextBoxColumn, DataGridViewColumn)).ToArray())
            f.db = db
            Assert.Empty(FormServerTests.Messages(Sub() f.PopulatingAlert(1)))
            Dim rows = FormServerTests.DataRows(f.DataGridView3)
            Assert.Equal(2, rows.Count)
            Assert.Equal({"Low disk", "FreeSpace < 10", "1440", "60", "it@example.org", "True", "True"}, FormServerTests.Cells(rows(0)))
            Assert.Equal({"Bad process", "Name = 'x.exe'", "0", "5", "sec@example.org", "False", "False"}, FormServerTests.Cells(rows(1)))
            Assert.True(rows(1).Selected)
        End Using
    End Sub
    <Fact>
    Public Sub Software_tab_reads_the_list_the_reports_print_and_stops_at_the_hidden_export_file()
        ' Database.AddSoftware stops at a hidden table name (AlreadyExist): the rows are test data.
        Dim f = GridAndDialogTests.MainWindow("CREATE TABLE Software (Id INTEGER PRIMARY KEY, Name TEXT, Version TEXT, Vendor TEXT)",
                                              "CREATE TABLE SoftwarePc (Id_Software INTEGER, Id_Computer INTEGER, RegID INTEGER, DatePC INTEGER)",
                                              "INSERT INTO Software VALUES (1, '7-Zip', '19.00', 'Igor Pavlov'), (2, 'Notepad++', '8.5', 'Notepad++ Team')",
                                              "INSERT INTO SoftwarePc VALUES (1, 4, 1, 1700000000), (2, 4, 0, 1700000000), (1, 5, 1, 1700000000)")
        Using f
            For i = 0 To 4
                f.ShareGridReportPCSoftware.TabPages.Add(New TabPage)
            Next
            f.ShareGridReportPCSoftware.SelectedIndex = 4
            ' 7-Zip is on two computers and is listed once. The grid's export file name is a hidden
            ' string: the grid stops there with its message.
            Assert.Single(FormServerTests.Messages(Sub() f.PopolaDatagrid()))
            Assert.Equal({"7-Zip", "Notepad++"}, f.PopulatedSoftwares.Select(Function(s) s.NomeSoftware).ToArray())
            Assert.Equal("19.00", f.PopulatedSoftwares(0).VersioneSoftware)
            Assert.True(f.Bt_excel.Enabled)
        End Using
        FormServerTests.UseAsDefaultInstance(Nothing)
    End Sub

    <Fact>
    Public Sub Process_report_refresh_reads_each_approval_and_stops_at_the_grids_configuration()
        Dim db = FormServerTests.NewDatabase("CREATE TABLE wmi_Win32_Process (NameProcess TEXT, MemoryKB INTEGER, ThreadCount INTEGER, Span TEXT, CreationDate INTEGER)",
                                             "CREATE TABLE wkf_dwh_software (NameProcess TEXT, Approved TEXT)",
                                             "INSERT INTO wmi_Win32_Process VALUES ('agent.exe', 2048, 4, '3', 1700000000), ('miner.exe', 4096, 9, '1', 1700000000)",
                                             "INSERT INTO wkf_dwh_software VALUES ('agent.exe', '1'), ('miner.exe', '0')")
        Using f = FormServerTests.FormServerBehindTheWall()
            f.db = db
            For i = 0 To 12
                f.ShareGridReportPCSoftware.TabPages.Add(New TabPage)
            Next
            f.ShareGridReportPCSoftware.SelectedIndex = 12
            f.PopulatedRepProcess.Add(New ReportProcess("old.exe", 1, 1, "1", True))
            f.CheckBox9 = New CheckBox()
            ' "Approved only" refreshes the report: the printed list is emptied and the processes
            ' read; the grid then reads its configuration through DatabasePassword (hidden
            ' connection string) and stops there.
            Dim wall = Assert.ThrowsAny(Of Exception)(Sub() f.CheckBox9.Checked = True).ToString()
            Assert.Contains("DatabasePassword", wall)
            Assert.Contains("PopulatingReportProcess", wall)
            Assert.Empty(f.PopulatedRepProcess)
            ' What the tab hands the grid: each process with its approval, or the approved ones.
            Assert.Equal({"agent.exe True", "miner.exe False"}, db.GetNewProcess(New Database.GetNewProcessOptions).Select(Function(p) p.NameProcess & " " & p.Approved))
            Assert.Equal({"agent.exe"}, db.GetNewProcess(New Database.GetNewProcessOptions With {.Approved = True}).Select(Function(p) p.NameProcess))
        End Using
    End Sub
End Class
