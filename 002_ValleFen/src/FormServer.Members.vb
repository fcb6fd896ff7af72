Imports CommonLibrary
Imports CommonLibrary.ITAssetTool
Imports CommonLibrary.ITAssetTool.DataType

' Members of FormServer that its own code, the grids and the reports use: the
' lists of what each tab shows, the fill methods of the tabs and a few helpers.
Partial Public Class FormServer
    Inherits System.Windows.Forms.Form

    ' What each tab shows; the reports (Report.vb) print these lists.
    Public PopulatedComputers As New List(Of Computer)
    Public PopulatedOS As New List(Of ZALVAVIAOperatingSystem)
    Public PopulatedProcess As New List(Of ZALVAVIAProcess)
    Public PopulatedSoftwares As New List(Of Software)
    Public PopulatedUsers As New List(Of ZALVAVIAUser)
    Public PopulatedServices As New List(Of Service)
    Public PopulatedPrinter As New List(Of Printer)
    Public PopulatedStartup As New List(Of Startup)
    Public PopulatedShare As New List(Of Share)
    Public PopulatedRepProcess As New List(Of ReportProcess)
    Public TMPSoftwareReportList As New List(Of ReportSoftware)
    Public PC_TO_Uninstall As New List(Of Computer)

    ' Details of the clicked computer (set with DComputerName and the D* fields of FormServer.FromVersionB.vb).
    Public DProcessor As String
    Public DVideo As String
    Public DHDTot As String
    Public DHDFree As String
    Public DBIOSManufacturer As String
    Public DBIOSVersion As String
    Public DBiosDate As String
    Public DUptime As String
    Public DAntivirusEnabled As String
    Public DAntivirusUpdated As String

    Public string_pc_software As String = ""
    Public nomeprocesso As String
    Public Update_process_report As Boolean
    ' The default value handed to Database.GetTabVar for a missing variable.
    Public defaultZone As String = String.Empty
    ' Set when the licence of the licence tab is accepted.
    Public licence_accepted As Boolean
    Public Sql_password As String
    Public ReferenceUndo As Boolean

    ' Syslog tab state.
    Public SyslogList_Message As New List(Of String)
    Public syslogQdisplay As String
    Public editSyslogConfig As Boolean
    Public CurrentServer As TabVar
    Public MainPath As String = Application.StartupPath & "\"
    ' Tokens of the syslog query that ListBox10_SelectedIndexChanged splits and tests.
    Public Const VarTab As String = vbTab
    Public Const VarAnd As String = "AND"
    Public Const VarOr As String = "OR"
    Public Const VarEq As String = "="
    Public Const SignEq As String = "<>"
    Public Const VarLike As String = "LIKE"
    Public Const VarPoc As String = "%"
    Public Const VarEb As String = "'"

    ' SNMP tab state.
    Public SNMPDeviceList As New List(Of ITAssetTool.DataType.SNMP)
    Public ListOfMIB As New List(Of MIB)

    ''' <summary>The filter text of a tab, or Nothing when it is empty (then every record is read).</summary>
    Private Shared Function FilterOf(ByVal filter As String) As String
        If String.IsNullOrEmpty(filter) Then Return Nothing
        Return filter
    End Function

    ''' <summary>
    ''' Computer names by computer Id, from the computers the Computers tab read, for the grids that
    ''' show the name of a record's computer (an unknown Id shows as itself).
    ''' </summary>
    Private Function ComputerNames() As Dictionary(Of String, String)
        Dim names As New Dictionary(Of String, String)
        For Each c As Computer In PopulatedComputers
            names(CStr(c.Id)) = c.ComputerName
        Next
        Return names
    End Function

    Private Shared Function NameOf_(ByVal names As Dictionary(Of String, String), ByVal id As Object) As String
        Dim name As String = Nothing
        If names.TryGetValue(CStr(id), name) Then Return name
        Return CStr(id)
    End Function

    ''' <summary>Fills the grid of the selected tab (the handlers call it on a tab change and on Update).</summary>
    Public Sub PopolaDatagrid()
        Select Case ShareGridReportPCSoftware.SelectedIndex
            Case 1
                ComputerDataGrid2.PopulatingComputer()
            Case 2
                PopulatingOS()
            Case 3
                PopulatingProcess()
            Case 4
                PopulatedSoftwares = New List(Of Software)(db.GetSoftware(If(software, String.Empty)))
                SoftwareDataGrid3.PopulatingSoftware(PopulatedSoftwares)
            Case 5
                PopulatingUser()
            Case 6
                PopulatingServices()
            Case 7
                PopulatingPrinter()
            Case 8
                PopulatingStartup()
            Case 9
                PopulatingShare()
            Case 12
                ProcessDataGrid2.PopulatingReportProcess(db.GetNewProcess(New Database.GetNewProcessOptions With {.Approved = If(CheckBox9.Checked, True, New Boolean?)}))
            Case 13
                Populatingeventpc()
        End Select
    End Sub

    Public Sub PopulatingOS()
        PopulatedOS = New List(Of ZALVAVIAOperatingSystem)(db.GetOs(FilterOf(os)))
        gridOS.DataSource = PopulatedOS
    End Sub

    Public Sub PopulatingProcess()
        PopulatedProcess = New List(Of ZALVAVIAProcess)(db.GetProcess(FilterOf(process_filter)))
        Dim names = ComputerNames()
        gridProcess.Rows.Clear()
        For Each p As ZALVAVIAProcess In PopulatedProcess
            gridProcess.Rows.Add(NameOf_(names, p.Id_Computer), p.NameProcess, p.MemoryProcess, ManagementDate.EpochToDateTime(p.DateProcess))
        Next
    End Sub

    Public Sub PopulatingUser()
        PopulatedUsers = New List(Of ZALVAVIAUser)(db.GetUser(FilterOf(user)))
        gridUser.DataSource = PopulatedUsers
    End Sub

    Public Sub PopulatingServices()
        PopulatedServices = New List(Of Service)(db.GetService(FilterOf(Service)))
        ServiceDataGrid1.DataSource = PopulatedServices
    End Sub

    Public Sub PopulatingPrinter()
        PopulatedPrinter = New List(Of Printer)(db.GetPrinter(FilterOf(printer_filter)))
        PrinterGrid.Rows.Clear()
        For Each p As Printer In PopulatedPrinter
            PrinterGrid.Rows.Add(p.ServerName, p.Name, p.Status, p.Port, p.Network, p.SharedName, p.DriverVersion, p.DefaultA, p.Description, p.Location, ManagementDate.EpochToDateTime(p.Datepc))
        Next
    End Sub

    Public Sub PopulatingStartup()
        PopulatedStartup = New List(Of Startup)(db.GetStartup(FilterOf(startup_filter)))
        Dim names = ComputerNames()
        StartupGrid.Rows.Clear()
        For Each s As Startup In PopulatedStartup
            StartupGrid.Rows.Add(NameOf_(names, s.Id_Computer), s.Description, s.Command, s.Location, ManagementDate.EpochToDateTime(s.Datepc))
        Next
    End Sub

    Public Sub PopulatingShare()
        PopulatedShare = New List(Of Share)(db.GetShare(FilterOf(Share_filter)))
        Dim names = ComputerNames()
        ShareGrid.Rows.Clear()
        For Each s As Share In PopulatedShare
            ShareGrid.Rows.Add(NameOf_(names, s.Id_Computer), s.Name, s.Description, s.Folder, ManagementDate.EpochToDateTime(s.Datepc))
        Next
    End Sub

    ''' <summary>Reads the audit events of the Audit filter into PopulatedAudit.</summary>
    Public Sub Populatingeventpc()
        PopulatedAudit = New List(Of Evento)(db.GetEvento(FilterOf(Audit)))
    End Sub

    Public Sub PopulatingExclusion(ByVal where As String)
        ExclusionDatagrid.Rows.Clear()
        For Each ex As Exclusion In db.GetExclusion(FilterOf(where))
            ExclusionDatagrid.Rows.Add(ex.Filter, ex.status)
        Next
    End Sub

    ''' <summary>Fills the list of excluded hosts (ListBox25) from the exclusions of type host.</summary>
    Public Sub PopulatingExclusionHost()
        ListBox25.Items.Clear()
        For Each ex As Exclusion In db.GetExclusion()
            If Not ListBox25.Items.Contains(ex.enviroment) AndAlso Not String.IsNullOrEmpty(ex.enviroment) Then ListBox25.Items.Add(ex.enviroment)
        Next
    End Sub

    Public Sub PopulatingSchedule()
        ScheduleDatagrid.Rows.Clear()
        For Each s As SCHEDULE In db.Getschedule()
            ScheduleDatagrid.Rows.Add(s.Id, s.destination, s.type, s.frequency, s.day, s.hour & ":" & s.minute, s.filter, s.status)
        Next
    End Sub

    ''' <summary>Fills the syslog sources list (ListBox11) from the stored syslog messages.</summary>
    Public Sub PopulatingSyslog()
        ListBox11.Items.Clear()
        For Each s As Syslog In db.GetSyslog(Nothing, 0, "")
            If Not ListBox11.Items.Contains(s.Source.ToString) Then ListBox11.Items.Add(s.Source.ToString)
        Next
    End Sub

    ''' <summary>Fills the alert grid (DataGridView3) and selects the row at index.</summary>
    Public Sub PopulatingAlert(ByVal index As Integer)
        DataGridView3.Rows.Clear()
        For Each a As Alert In db.GetAlert()
            DataGridView3.Rows.Add(a.Name, a.Query, a.Reset, a.Recurrence, a.Email, a.Enabled, a.Recover)
        Next
        If index >= 0 AndAlso index < DataGridView3.Rows.Count Then DataGridView3.Rows(index).Selected = True
    End Sub

    ''' <summary>Draws on Chart3 how many times a month the process was seen.</summary>
    Public Sub Populate_chart_process(ByVal nome As String)
        Chart3.Series(0).Points.Clear()
        For Each point As Object() In db.GetDataChart_Process(nome)
            Chart3.Series(0).Points.AddXY(point(0), point(1))
        Next
    End Sub

    ''' <summary>The state of a Windows service by name (for example "Running"), compared by the service buttons.</summary>
    Public Function StatoServizio(ByVal nomeServizio As String) As String
        Using service As New System.ServiceProcess.ServiceController(nomeServizio)
            Return service.Status.ToString
        End Using
    End Function

    ''' <summary>The computer of the selected audit row becomes the clicked computer (DComputerName).</summary>
    Private Sub DataGridView1_SelectionChanged(sender As Object, e As EventArgs) Handles DataGridView1.SelectionChanged
        If DataGridView1.CurrentRow IsNot Nothing AndAlso DataGridView1.Columns.Count > 1 Then
            DComputerName = CStr(DataGridView1.CurrentRow.Cells(1).Value)
        End If
    End Sub

    Public Function EmailAddressCheck(ByVal emailAddress As String) As Boolean
        Return System.Text.RegularExpressions.Regex.IsMatch(emailAddress, "^[^@\s]+@[^@\s]+\.[^@\s]+$")
    End Function

    ''' <summary>Replaces only the first occurrence of search in text.</summary>
    Public Shared Function ReplaceFirst(ByVal text As String, ByVal search As String, ByVal replace As String) As String
        Dim pos As Integer = text.IndexOf(search)
        If pos < 0 Then Return text
        Return text.Substring(0, pos) & replace & text.Substring(pos + search.Length)
    End Function

End Class
