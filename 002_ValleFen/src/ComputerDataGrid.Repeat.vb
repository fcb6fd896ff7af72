Imports CommonLibrary
Imports CommonLibrary.ITAssetTool.DataType

Partial Public Class ComputerDataGrid
    Inherits DataGridView

    Private Const ComputerNameColumnIndex As Integer = 0
    Private Const UserNameColumnIndex As Integer = 1
    Private Const ManufacturerColumnIndex As Integer = 2
    Private Const FormatColumnIndex As Integer = 3
    Private Const ModelColumnIndex As Integer = 4
    Private Const SystemTypeColumnIndex As Integer = 5
    Private Const PhisycalMemoryColumnIndex As Integer = 6
    Private Const SerialColumnIndex As Integer = 7
    Private Const WinFirewallColumnIndex As Integer = 8
    Private Const AntivirusColumnIndex As Integer = 9
    Private Const AVEnabledColumnIndex As Integer = 10
    Private Const AVUpdatedColumnIndex As Integer = 11
    Private Const OfficeColumnIndex As Integer = 12
    Private Const ResolutionColumnIndex = 13
    Private Const MonitorSizeColumnIndex = 14
    Private Const EnableColumnIndex = 15
    Private Const DateColumnIndex = 16
    Private Const WarrantyColumnIndex = 17
    Private Const UptimeColumIndex = 18
    Private Const MassiveApprovedSoftwareColumnIndex = 19
    Private Const NoteColumnIndex = 20

    Private InternalComputerList As Computer()

    Public ComputerSelected As String
    Dim updating As Boolean
    Dim updating_sub_tab As Boolean
    Dim db As CommonLibrary.Database

    Dim config As CommonLibrary.ITAssetTool.DataType.ZALVAVIAConfig
    Dim inaggiornamento As Boolean = False

    Public Sub inizializza_Datagrid()
        updating = False
        updating_sub_tab = False

        DataGridView1 = New System.Windows.Forms.DataGridView()
        ComputerName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        UserName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Manufacturer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Format = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Model = New System.Windows.Forms.DataGridViewTextBoxColumn()
        SystemType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        PhisycalMemory = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Serial = New System.Windows.Forms.DataGridViewTextBoxColumn()
        WinFirewall = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Antivirus = New System.Windows.Forms.DataGridViewTextBoxColumn()

        AvEnabled = New System.Windows.Forms.DataGridViewTextBoxColumn()
        AvUpdated = New System.Windows.Forms.DataGridViewTextBoxColumn()

        Office = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Resolution = New System.Windows.Forms.DataGridViewTextBoxColumn()
        MonitorSize = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Enable = New System.Windows.Forms.DataGridViewCheckBoxColumn()

        Note = New System.Windows.Forms.DataGridViewImageColumn()

        Uptime = New System.Windows.Forms.DataGridViewTextBoxColumn()
        DateMemory = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Warranty = New System.Windows.Forms.DataGridViewTextBoxColumn()

        MassiveApprovedSoftware = New System.Windows.Forms.DataGridViewCheckBoxColumn()

        CType(DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()

        ' 
        ' DataGridView 
        ' 
        RowsDefaultCellStyle.BackColor = System.Drawing.Color.Azure
        RowsDefaultCellStyle.SelectionBackColor = System.Drawing.Color.SkyBlue
        AlternatingRowsDefaultCellStyle.BackColor = System.Drawing.Color.White


        CType(DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout()
        PerformLayout()
    End Sub

    Public Sub New()
    End Sub

    Protected Overrides Sub OnParentChanged(ByVal e As EventArgs)
        MyBase.OnParentChanged(e)
        If DesignMode Then
            Return
        End If
        inizializza_Datagrid()
    End Sub

    Public Sub Clear()
        Rows.Clear()
    End Sub

    Public Sub PopulatingComputer()

        If updating Or updating_sub_tab Then
            Return
        End If

        If FormServer.Instance.Last_Refresh.AddSeconds(180) >= Now() Then
            If Rows.Count > 0 Then
                If Not FormServer.Instance.force_update Then
                    Return
                End If
            End If
        End If

        updating = True
        FormServer.Bt_excel.Enabled = False
        FormServer.PopulatedComputers.Clear()
        config = FormServer.Instance.config
        db = FormServer.Instance.db
        Try

            '--------------------------------------------------------------------------------
            'Load data from the SQL server and populate the DataGridView with the information
            '--------------------------------------------------------------------------------

            Dim All_computers As Computer() = db.GetComputer(FormServer.Instance.computer)
            Dim all_notes As Note() = db.GetNote()

            Dim _table As New DataTable()
            _table.Columns.Add(Computer_name, GetType(String))
            _table.Columns.Add(User_name, GetType(String))
            _table.Columns.Add(Manufacturer_string, GetType(String))
            _table.Columns.Add(Model_Type_string, GetType(String))
            _table.Columns.Add(Model_string, GetType(String))
            _table.Columns.Add(System_Type_string, GetType(String))
            _table.Columns.Add(Ram_string, GetType(Int64))
            _table.Columns.Add(Serial_string, GetType(String))
            _table.Columns.Add(WinFirewall_string, GetType(String))
            _table.Columns.Add(Antivirus_string, GetType(String))
            _table.Columns.Add(AVEnabler_string, GetType(String))
            _table.Columns.Add(AV_UpDated, GetType(String))
            _table.Columns.Add(Office_string, GetType(String))
            _table.Columns.Add(Resolution_string, GetType(String))
            _table.Columns.Add(MonitorSize_string, GetType(String))
            _table.Columns.Add(EnablePC, GetType(Boolean))
            _table.Columns.Add(Date_Of_Purchase, GetType(DateTime))
            _table.Columns.Add(Warranty_string, GetType(String))
            _table.Columns.Add(UpTime_string, GetType(TimeSpan))
            _table.Columns.Add(Massive_Approved_Software, GetType(Boolean))
            _table.Columns.Add(Note_string, GetType(Image))

            ' Prepare data from database
            ' For some reason in case a computer has more than one note the hashset contains only that computer once
            Dim computer_with_note As New HashSet(Of Integer)(all_notes.Select(Function(item As Note) CInt(item.Id_Computer)))

            For Each Computer In All_computers
                FormServer.Instance.PopulatedComputers.Add(Computer)

                Dim purchase_date As DateTime = DateTime.Parse(ManagementDate.EpochToDateTime(Computer.PcDate).ToString)
                Dim warranty_text As String = If(String.IsNullOrEmpty(Computer.Warranty), NoWarranty, Computer.Warranty)
                Dim is_approved As Boolean = Computer.FullApproved = 0

                Dim has_note As Boolean = computer_with_note.Contains(Computer.Id)


                Dim computer_uptime As New TimeSpan(Computer.UpTime.Days, Computer.UpTime.Hours, Computer.UpTime.Minutes, Computer.UpTime.Seconds)
                Dim iconToAdd As Image = If(has_note, My.Resources.Notes_icon_zalvavia, My.Resources._nothing)

                _table.Rows.Add(New Object() {Computer.ComputerName, Computer.UserName, Computer.Manufacturer, Computer.Notebook, Computer.Model,
                                              Computer.SystemType, Convert.ToInt64(Computer.PhisycalMemory),
                                              Computer.Serial, Computer.WinFirewall.ToString, Computer.Antivirus.ToString,
                                              Computer.AntivirusEnabled.ToString,
                                              Computer.AntivirusUpdated.ToString, Computer.Office, Computer.Resolution.ToString,
                                              Computer.MonitorSize.ToString, Computer.Enable, purchase_date, warranty_text, computer_uptime, is_approved, iconToAdd})

            Next


            DataSource = _table

            If FormServer.Instance.ShareGridReportPCSoftware.SelectedTab.Text = Tab_Computer Then
                FormServer.Bt_excel.Enabled = True
            End If


            InternalComputerList = All_computers

            FormServer.Instance.Last_Refresh = Now()
            FormServer.Instance.force_update = False

            updating = False

        Catch ex As Exception
            MsgBox(Loading_error, MsgBoxStyle.Critical)
            updating = False
        End Try

    End Sub

    Public Sub GenerateReportComputer()
        If updating = True Or updating_sub_tab = True Then
            Return
        End If
        FormServer.Instance.Bt_excel.Enabled = False
        Dim csv_file As System.IO.StreamWriter = Nothing
        Dim computers_found As Computer() = Nothing
        Try

            '--------------------------------------------------------------------------------
            'Load data from the SQL server and save those values in the report file
            '--------------------------------------------------------------------------------

            csv_file = System.IO.File.CreateText(file_export_csv)
            computers_found = db.GetComputer(FormServer.computer)

            '----------------- label ------------------
            csv_file.WriteLine(report_csv_header_computer)
            '-----------------------------------------

            For Each _computer In computers_found

                Dim approvazione As Boolean = db.GetIfCompletlyApproved(_computer)

                Dim purchase_date As String = String.Format(report_csv_date_purchase, DateTime.Parse(ManagementDate.EpochToDateTime(_computer.PcDate).ToString))
                Dim operating_system As ZALVAVIAOperatingSystem() = db.GetOs(Query__OS_With & _computer.Id & Tail)
                Dim computer_user_IP As String = nulling
                Dim users As User() = db.GetUser(Query__USER_With & _computer.Id & Tail)

                Dim disco As Disk() = db.GetDisk(Query__HDD_With & _computer.Id & Tail2)
                Dim Size_disco As String = zero_string
                Dim free_disk As String = zero_string

                For Each d As Disk In disco
                    If d.Label = Letterc Then
                        free_disk = Math.Round(CDbl(d.Free) / 1024 / 1024 / 1024, 2).ToString
                        Size_disco = Math.Round(CDbl(d.Size) / 1024 / 1024 / 1024, 2) - CDbl(free_disk)
                        Exit For
                    End If
                Next


                '-----------------------------------------------------------
                '----------------- Physical disk info ----------------------
                '-----------------------------------------------------------
                Dim physical_disks As PhysicalDisk() = db.GetPhysicalDisk(Query__PhysicalDISKs_With & _computer.Id & Tail2)

                Dim Pdisk_Name As String = nulling
                Dim Pdisk_MediaType As String = nulling
                Dim Pdisk_firmware As String = nulling
                Dim Pdisk_sizeGB As String = nulling
                Dim Pdisk_serialNumber As String = nulling

                If physical_disks IsNot Nothing AndAlso physical_disks.Count > 0 Then
                    Dim firstDisk As PhysicalDisk = physical_disks(0)

                    Pdisk_Name = firstDisk.FriendlyName
                    Pdisk_MediaType = firstDisk.MediaType
                    Pdisk_firmware = firstDisk.FirmwareVersion
                    Pdisk_sizeGB = Math.Round(CDbl(firstDisk.Size), 2)
                    Pdisk_serialNumber = firstDisk.SerialNumber

                Else
                    Console.WriteLine(PhysicalDisk_not_found)
                End If

                '-----------------------------------------------------------
                '-----------------------------------------------------------
                '-----------------------------------------------------------



                Dim VM As Video() = db.GetVideo(Query__VIDEO_With & _computer.Id & Tail2)
                Dim V_name As String = nulling
                Dim V_driver As String = nulling
                Dim V_Date As String = nulling

                For Each v As Video In VM

                    V_name = v.Name
                    V_driver = v.DriverVersion
                    V_Date = v.DriverDate
                    Exit For

                Next

                Dim nets As Network() = db.GetNetwork(Query__NET_With & _computer.Id & Tail2)
                Dim Name_net As String = nulling
                Dim Net_Subnet As String = nulling
                Dim Net_Gate As String = nulling
                Dim Net_DNS As String = nulling
                Dim MAC_Address As String = nulling

                For Each n As Network In nets

                    If n.Enabled Then
                        Name_net = n.Name

                        If computer_user_IP.Length = 0 Then
                            computer_user_IP = n.IPAddress
                        End If


                        Net_Subnet = n.IPSubnet
                        Net_Gate = n.DefaultIPGateway
                        Net_DNS = n.DNS
                        MAC_Address = n.MACAddress

                        Exit For
                    End If
                Next

                Dim cpus As Processor() = db.GetProcessor(Query__PROCESSOR_With & _computer.Id & query__processor_rac)
                Dim P_name As String = nulling

                For Each c As Processor In cpus
                    P_name = c.Name
                    Exit For
                Next

                '--------------------------------------------------------------------------------
                'check if you want to insert the mondo quary or display from computer 
                '--------------------------------------------------------------------------------
                Dim displays As Display()
                displays = db.GetLastDisplay(_computer.Id)

                If config.MSSqlIstance.ToString.Length > 0 And config.SQLUser.Length > 0 Then
                    displays = db.GetDisplay(Query__MON_With & _computer.Id & Query__mon_with2 & _computer.Id & Query__GetDisplayByIDPC)
                Else
                    displays = db.GetDisplay(raccordo_1 & _computer.Id & racc_3 & _computer.Id & Query__Display_from_compuer)
                End If
                Dim d1 As String = nulling
                Dim d2 As String = nulling
                Dim s1 As String = nulling
                Dim s2 As String = nulling

                For Each d As Display In displays

                    If d1 = nulling Then
                        d1 = d.Manifacturer & Query__DisplayName & d.Name
                        s1 = d.Serial
                    Else
                        d2 = d.Manifacturer & Query__DisplayName & d.Name
                        s2 = d.Serial
                    End If
                Next

                Dim technologySlot As New List(Of TabVar)()

                technologySlot = db.GetTabVar(Warranty_string, _computer.Id, Nothing, Nothing, nulling)

                Dim slotTechnology As Integer = Nothing
                Dim years As Integer = Nothing

                If technologySlot.Count = 0 Then
                    years = 1
                    slotTechnology = 365 * years
                Else
                    slotTechnology = 365 * technologySlot(0).Value
                    years = technologySlot(0).Value
                End If

                Dim possibleOldPc As Boolean = False

                If DateDiff(DateInterval.Day, (ManagementDate.EpochToDateTime(_computer.PurchaseDate)), Now) > slotTechnology Then
                    possibleOldPc = _enable
                Else
                    possibleOldPc = _disable
                End If

                If operating_system.Length = 0 Then
                    csv_file.WriteLine(_computer.ComputerName & x & _computer.UserName & x & _computer.Manufacturer & x & _computer.BIOSManufacturer.ToString & x &
                                   _computer.BIOSVersion.ToString & x & _computer.BIOSDate.ToString & x & _computer.Notebook & x & _computer.Model & x & _computer.SystemType & x &
                                       Convert.ToInt64(_computer.PhisycalMemory) & x &
                                       P_name & x & V_name & x & V_driver & x & V_Date.ToString & x & Pdisk_Name.ToString & x & Pdisk_MediaType.ToString & x & Pdisk_serialNumber.ToString & x & Pdisk_firmware.ToString & x & Pdisk_sizeGB.ToString & x &
                                       Size_disco & x & free_disk & x & _computer.Serial & x_no_os & Name_net & x & computer_user_IP & x & Net_Subnet & x & Net_Gate & x & Net_DNS.Replace(x, Virgola) & x & MAC_Address & x & _computer.WinFirewall & x & _computer.Antivirus & x &
                                       _computer.AntivirusEnabled & x & _computer.AntivirusUpdated & x & _computer.Office & x & d1 & x & s1 & x & d2 & x & s2 &
                                       x & _computer.Resolution & x & _computer.MonitorSize & x & _computer.Enable & x & DateTime.Parse(purchase_date) & x & years & x & possibleOldPc & x & _computer.UpTime.ToString & x & approvazione.ToString)

                Else
                    csv_file.WriteLine(_computer.ComputerName & x & _computer.UserName & x & _computer.Manufacturer & x & _computer.BIOSManufacturer.ToString & x &
                                   _computer.BIOSVersion.ToString & x & _computer.BIOSDate.ToString & x & _computer.Notebook & x & _computer.Model & x & _computer.SystemType & x &
                                        Convert.ToInt64(_computer.PhisycalMemory) & x &
                                        P_name & x & V_name & x & V_driver & x & V_Date.ToString & x & Pdisk_Name.ToString & x & Pdisk_MediaType.ToString & x & Pdisk_serialNumber.ToString & x & Pdisk_firmware.ToString & x & Pdisk_sizeGB.ToString & x &
                                        Size_disco & x & free_disk & x & _computer.Serial & x & operating_system(0).NameOS & x & Name_net & x & computer_user_IP & x & Net_Subnet & x & Net_Gate & x & Net_DNS.Replace(x, Virgola) & x & MAC_Address & x & _computer.WinFirewall & x & _computer.Antivirus & x &
                                        _computer.AntivirusEnabled & x & _computer.AntivirusUpdated & x & _computer.Office & x & d1 & x & s1 & x & d2 & x & s2 &
                                        x & _computer.Resolution & x & _computer.MonitorSize & x & _computer.Enable & x & DateTime.Parse(purchase_date) & x & years & x & possibleOldPc & x & _computer.UpTime.ToString & x & approvazione.ToString)


                End If
            Next

            csv_file.Close()

            If FormServer.Instance.ShareGridReportPCSoftware.SelectedTab.Text = Tab_Computer Then
                FormServer.Instance.Bt_excel.Enabled = True
            End If


            InternalComputerList = computers_found
            updating = False
            FormServer.Instance.Last_Refresh = Now()
            FormServer.Instance.force_update = False

        Catch ex As Exception
            If csv_file IsNot Nothing Then
                csv_file.Close()
            End If

            If FormServer.Instance.ShareGridReportPCSoftware.SelectedTab.Text = Tab_Computer Then
                FormServer.Instance.Bt_excel.Enabled = True
            End If
            InternalComputerList = computers_found
            updating = False
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, _attention)
        End Try

        FormServer.Instance.Bt_excel.Enabled = True
    End Sub

    Public Sub PopulatingDisk(ByVal where As String)
        Try

            '----------------------------------------------------------
            'populate the datagrid with the disk information of the PC
            '----------------------------------------------------------
            Dim dis As Disk()
            If where = Nothing Then
                dis = db.GetDisk()
            Else
                dis = db.GetDisk(where)
            End If

            FormServer.Instance.DataGridDisk.Rows.Clear()
            For Each d As Disk In dis

                FormServer.Instance.DataGridDisk.Rows.Add(New Object() {d.Label, Math.Round(CDbl(d.Size) / 1024 / 1024 / 1024, 2).ToString, Math.Round(CDbl(d.Free) / 1024 / 1024 / 1024, 2).ToString, Math.Round(CDbl(d.Free) / CDbl(d.Size) * 100, 1).ToString})

                If d.Label = Letterc Then
                    FormServer.Instance.DHDTot = Math.Round(CDbl(d.Size) / 1024 / 1024 / 1024, 2).ToString
                    FormServer.Instance.DHDFree = Math.Round(CDbl(d.Free) / 1024 / 1024 / 1024, 2).ToString
                End If

            Next

        Catch ex As Exception

        End Try
    End Sub

    Public Sub PopulatingPhysicalDisk(ByVal where As String)
        Try

            '----------------------------------------------------------
            'populate the datagrid with the physical disk information of the PC
            '----------------------------------------------------------
            Dim pdisk As PhysicalDisk()
            If where = Nothing Then
                pdisk = db.GetPhysicalDisk()
            Else
                pdisk = db.GetPhysicalDisk(where)
            End If

            FormServer.Instance.DataGridPhysicalDisk.Rows.Clear()
            For Each d As PhysicalDisk In pdisk

                FormServer.Instance.DataGridPhysicalDisk.Rows.Add(New Object() {d.FriendlyName, d.MediaType, Trim(d.SerialNumber), Trim(d.FirmwareVersion), Math.Round(CDbl(d.Size), 2).ToString})
            Next

        Catch ex As Exception

        End Try
    End Sub

    Public Sub PopulatingVideo(ByVal where As String)
        Try

            '----------------------------------------------------------
            'populate the datagrid with the video information of the PC
            '----------------------------------------------------------
            Dim Vid As Video()
            If where = Nothing Then
                Vid = db.GetVideo()
            Else
                Vid = db.GetVideo(where)
            End If

            FormServer.Instance.DataGridVideo.Rows.Clear()
            For Each d As Video In Vid
                FormServer.Instance.DataGridVideo.Rows.Add(New Object() {d.Name, Math.Round(CDbl(d.Ram) / 1024 / 1024, 0).ToString, d.DriverVersion.ToString, d.DriverDate.ToString})
                FormServer.Instance.DVideo = d.Name
            Next

        Catch ex As Exception

        End Try
    End Sub

    Public Sub PopulatingNetwork(ByVal where As String)
        Try

            '----------------------------------------------------------
            'populate the datagrid with the Network information of the PC
            '----------------------------------------------------------
            Dim Net As Network()
            If where = Nothing Then
                Net = db.GetNetwork()
            Else
                Net = db.GetNetwork(where)
            End If


            FormServer.Instance.DataGridNetwork.Rows.Clear()
            For Each d As Network In Net
                FormServer.Instance.DataGridNetwork.Rows.Add(New Object() {d.Name, d.Enabled.ToString, d.DHCPEnabled.ToString, d.IPAddress, d.IPSubnet, d.DefaultIPGateway, d.DNS, d.MACAddress})
            Next

        Catch ex As Exception

        End Try
    End Sub

    Public Sub PopulatingProcessor(ByVal where As String)
        Try

            '----------------------------------------------------------
            'populate the datagrid with the processor information of the PC
            '----------------------------------------------------------
            Dim cpu As Processor()
            If where = Nothing Then
                cpu = db.GetProcessor()
            Else
                cpu = db.GetProcessor(where)
            End If

            FormServer.Instance.DataGridProcessor.Rows.Clear()
            For Each d As Processor In cpu
                FormServer.Instance.DataGridProcessor.Rows.Add(New Object() {d.Id_Processor, d.Name, d.MaxClockSpeed, d.L2CacheSize})
                FormServer.Instance.DProcessor = d.Name
            Next

        Catch ex As Exception

        End Try
    End Sub

    Public Sub PopulatingBIOS(ByVal where As String)
        Try

            '----------------------------------------------------------
            'populate the datagrid with the BIOS information of the PC
            '----------------------------------------------------------

            Dim dat As Computer()

            If where <> Nothing Then
                dat = db.GetComputer(where, True)
            End If

            FormServer.Instance.DataGridBios.Rows.Clear()
            For Each d As Computer In dat
                FormServer.Instance.DataGridBios.Rows.Add(New Object() {d.BIOSManufacturer, d.BIOSVersion, d.BIOSDate})
                FormServer.Instance.DBIOSManufacturer = d.BIOSManufacturer ' BIOS Brand
                FormServer.Instance.DBIOSVersion = d.BIOSVersion 'bios version
                FormServer.Instance.DBiosDate = d.BIOSDate 'bios date
            Next

        Catch ex As Exception

        End Try
    End Sub


    Public Sub PopulatingDisplay(ByVal where As String)
        Try

            '----------------------------------------------------------
            'populate the datagrid with the Display information of the PC
            '----------------------------------------------------------
            Dim disp As Display()
            If where = Nothing Then
                disp = db.GetDisplay()
            Else
                disp = db.GetDisplay(where)
            End If


            FormServer.Instance.DisplayDataGrid.Rows.Clear()
            For Each d As Display In disp
                FormServer.Instance.DisplayDataGrid.Rows.Add(New Object() {d.Name, d.Manifacturer, d.Serial})
            Next

        Catch ex As Exception

        End Try
    End Sub

    Protected Overrides Sub OnSelectionChanged(ByVal e As System.EventArgs)

        '-------------------------------------------------------
        'save the name of the PC selected
        '-------------------------------------------------------

        If updating Or updating_sub_tab Then
            Return
        End If
        Try
            Dim index As Integer
            index = CurrentRow.Index
            ComputerSelected = Rows(index).Cells(0).Value.ToString
        Catch ex As Exception

        End Try
    End Sub

    Dim isSorting As Boolean = False

    Protected Overrides Sub OnRowsRemoved(ByVal e As System.Windows.Forms.DataGridViewRowsRemovedEventArgs)

        '-------------------------------------------------------
        'delete the selected PC at press of Del key 
        '-------------------------------------------------------
        Try
            If isSorting Then
                Return ' Non fare nulla se stiamo ordinando le colonne
            End If

            If ComputerSelected <> Nothing And Enabled And Visible And Not updating Then

                If MessageBox.Show(confirme_delete_machine & ComputerSelected & check_message, _attention, MessageBoxButtons.YesNo) = System.Windows.Forms.DialogResult.Yes Then

                    Database.GetInstance().EresePC(ComputerSelected)
                    ComputerSelected = Nothing

                Else
                    Enabled = False
                    PopulatingComputer()
                    Enabled = True
                End If

            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, _attention)
        End Try
    End Sub

    Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
        '-------------------------------------------------------
        'select the line under the mouse
        '-------------------------------------------------------


        If e.Button = System.Windows.Forms.MouseButtons.Right Then

            'set point of control
            Dim s As New BindingSource

            Dim index As Integer = 0
            Try
                index = Me.HitTest(e.Location.X, e.Location.Y).RowIndex
                Rows(index).Cells(0).Selected = True
            Catch ex As Exception

            End Try

        End If


        Try
            MyBase.OnMouseDown(e)
        Catch ex As Exception

        End Try
    End Sub

    Protected Overrides Sub OnCellEnter(ByVal e As DataGridViewCellEventArgs)
        MyBase.OnCellEnter(e)
        Try
            If (e.ColumnIndex <> MassiveApprovedSoftwareColumnIndex And e.ColumnIndex <> EnableColumnIndex) Or Control.MouseButtons = MouseButtons.None Then Me.OnCellClick(e)
        Catch ex As Exception

        End Try
    End Sub

    Public Function rombo(ByVal var) As String
        If var.ToString.Contains(trianguloPieno) Then
            var = var.ToString.Replace(trianguloPieno, trianguloVuoto)
        Else
            var = var.ToString.Replace(trianguloVuoto, trianguloPieno)
        End If
        Return var
    End Function


    Public Function cerchio(ByVal var As Object, ByVal numero As Object) As String
        Dim tmp() As String = var.ToString.Split("o")
        Dim tmpInteger As Integer
        tmpInteger = numero + 2
        tmpInteger = tmpInteger / 2
        Return tmp(tmpInteger)
    End Function

    Public Function linea(ByVal var1 As Object, ByVal var2 As Object, ByVal var3 As Object) As String
        Dim stringResult As String = var1
        If var3 <> var1 Then
            stringResult = stringResult + trattino + var2
        End If
        If var2 = var1 And var1 = var2 Then
            stringResult += lineaOrizzontale
        Else
            stringResult = stringResult + trattino + var3
        End If
        stringResult = stringResult + trattino
        Return stringResult

    End Function

    Public Function decypher(ByVal to_cypher As String) As String

        to_cypher = rombo(to_cypher)
        Dim risp As String
        Dim cypher As String = nulling

        For i = 1 To Len(to_cypher)
            If Int(i / 2) = i / 2 Then
                If Asc(Mid(to_cypher, i, 1)) - 1 = 47 Then
                    cypher = cypher & trianguloVuoto
                Else
                    cypher = cypher & Chr(Asc(Mid(to_cypher, i, 1)) - 1)
                End If
            Else
                If Asc(Mid(to_cypher, i, 1)) + 1 = 58 Then
                    cypher = cypher & zero_string
                Else
                    cypher = cypher & Chr(Asc(Mid(to_cypher, i, 1)) + 1)
                End If
            End If
        Next i
        risp = cypher
        Return risp
    End Function

    Protected Overrides Sub OnCellClick(ByVal e As DataGridViewCellEventArgs)
        Try


            If updating Then
                Return
            End If

            If db Is Nothing Or config Is Nothing Then
                config = FormServer.Instance.config
                db = FormServer.Instance.db
            End If

            If Rows.Count = 0 Then
                Return
            End If

            Dim index As Integer = 0
            index = CurrentRow.Index
            Dim pc_name As String = Rows(index).Cells(0).Value.ToString
            Dim pc_user As String = Rows(index).Cells(1).Value.ToString

            Dim manifucturer As String = Rows(index).Cells(2).Value.ToString
            Dim Noteboook As String = Rows(index).Cells(3).Value.ToString
            Dim pc_model As String = Rows(index).Cells(4).Value.ToString

            Dim system_type As String = Rows(index).Cells(5).Value.ToString
            Dim phisical_ram As String = Rows(index).Cells(6).Value.ToString
            Dim pc_serial As String = Rows(index).Cells(7).Value.ToString
            Dim win_firewall As String = Rows(index).Cells(8).Value.ToString
            Dim antivirus_value As String = Rows(index).Cells(9).Value.ToString

            Dim AV_Enabled As String = Rows(index).Cells(AVEnabledColumnIndex).Value.ToString
            Dim AV_Updated As String = Rows(index).Cells(AVUpdatedColumnIndex).Value.ToString


            Dim office_version As String = Rows(index).Cells(OfficeColumnIndex).Value.ToString
            Dim Resolution As String = Rows(index).Cells(ResolutionColumnIndex).Value.ToString
            Dim MonitorSize As String = Rows(index).Cells(MonitorSizeColumnIndex).Value.ToString
            Dim Enable As String = Rows(index).Cells(EnableColumnIndex).Value.ToString

            Dim purchase_date As String = Rows(index).Cells(DateColumnIndex).Value.ToString
            Dim Warranty As String = Rows(index).Cells(WarrantyColumnIndex).Value.ToString
            Dim Uptime As String = Rows(index).Cells(UptimeColumIndex).Value.ToString
            Dim massive_approved As Boolean = CBool(Rows(index).Cells(MassiveApprovedSoftwareColumnIndex).Value.ToString)

            FormServer.DComputerName = pc_name
            FormServer.DManufacturer = manifucturer
            FormServer.DNotebook = Noteboook
            FormServer.DModel = pc_model
            FormServer.DSystemType = system_type
            FormServer.DPhisycalMemory = phisical_ram
            FormServer.DDate = purchase_date
            FormServer.DWinFirewall = win_firewall
            FormServer.DAntivirus = antivirus_value
            FormServer.DAntivirusEnabled = AV_Enabled
            FormServer.DAntivirusUpdated = AV_Updated
            FormServer.DOffice = office_version
            FormServer.DResolution = Resolution
            FormServer.DMonitorSize = MonitorSize
            FormServer.DEnable = Enable
            FormServer.DWarranty = Warranty
            FormServer.DUptime = Uptime

            Dim var As String = nulling
            var = CurrentCell.Value.ToString
            Dim column As Integer
            Dim valor_column As String
            column = CurrentCellAddress.X
            valor_column = Columns(column).Name


            'ctrl+click
            If FormServer.Instance.ctrl Then
                Dim query = New EasyQueryClass
                FormServer.Instance.computer = query.AddWhere(Me, FormServer.Instance.computer, FormServer.Instance.ctrl).ToString
                FormServer.Instance.TextBox1.Text = FormServer.Instance.computer

            End If

            If e.ColumnIndex = MassiveApprovedSoftwareColumnIndex AndAlso e.RowIndex >= 0 Then
                If FormServer.AES.AES_Decrypt(LoginForm.role, FormServer.pippa) = sola_lettura Then
                    MsgBox(no_user_role, MsgBoxStyle.OkOnly, Attenzione)
                    Return
                End If

                Dim approva As String
                If Not massive_approved Then
                    approva = Approve
                Else
                    approva = Unapprove
                End If

                If (MsgBox(Check_mess_sx & approva & All_sowftware_of & pc_name & checkmess_dx, MsgBoxStyle.YesNo, Attenzione_Affermativo)) = MsgBoxResult.Yes Then

                    Cursor.Current = Cursors.WaitCursor
                    Dim software_selected As New List(Of Software)
                    Dim All_computers_with_name As Computer() = db.GetComputer(Select_computer_with_name & pc_name.Replace("'", "''") & whereComputerNameLikeRac)
                    Dim software_not_approved As List(Of String)

                    If FormServer.CheckBox24.Checked Then
                        software_not_approved = db.GetSoftwareNotApprovedT(All_computers_with_name(0).Id)
                    Else
                        software_not_approved = db.GetSoftwareNotApproved(All_computers_with_name(0).Id)
                    End If

                    For Each sw In software_not_approved
                        If approva = Approve Then
                            db.ChangeApprovedSoftware(All_computers_with_name(0), sw, 1, False)
                        End If
                        If approva = Unapprove Then
                            db.ChangeApprovedSoftware(All_computers_with_name(0), sw, 0, False)
                        End If
                    Next
                    If Not CBool(var) Then
                        CurrentCell.Value = True
                    Else
                        CurrentCell.Value = False
                    End If
                    Cursor.Current = Cursors.Default
                End If
            End If


            If e.ColumnIndex = EnableColumnIndex AndAlso e.RowIndex >= 0 Then
                If CurrentCell.Value.ToString <> _enable Then
                    If CurrentCell.Value.ToString <> _disable Then
                        Return
                    End If
                End If

                If FormServer.AES.AES_Decrypt(LoginForm.role, FormServer.pippa) = sola_lettura Then
                    MsgBox(no_user_role, MsgBoxStyle.OkOnly, Attenzione)
                    Return
                End If

                Dim statto_status As String
                If CurrentCell.Value.ToString = _enable Then
                    statto_status = EnablePC
                Else
                    statto_status = DisablePC

                End If

                If MsgBox(Check_mess_sx & statto_status & change_stats_of & pc_name & checkmess_dx, MsgBoxStyle.YesNo, statto_status & Db_approved) = MsgBoxResult.Yes Then
                    Dim All_computers_with_name As Computer() = db.GetComputer(Select_computer_with_name & pc_name.Replace("'", "''") & whereComputerNameLikeRac)
                    If Not CBool(var) Then

                        CurrentCell.Value = True
                        db.SetStatusPC(All_computers_with_name(0).Id, _enable)

                    Else

                        CurrentCell.Value = False
                        db.SetStatusPC(All_computers_with_name(0).Id, _disable)
                    End If
                End If
            End If

            If e.ColumnIndex <> MassiveApprovedSoftwareColumnIndex And e.ColumnIndex <> EnableColumnIndex Then
                If Not updating_sub_tab Then
                    updating_sub_tab = True
                    FormServer.populate_computer_extra.Stop()
                    FormServer.populate_computer_extra.Start()
                    updating_sub_tab = False
                End If
            End If

        Catch ex As Exception

        End Try
    End Sub

    Protected Overrides Sub OnColumnHeaderMouseClick(ByVal e As DataGridViewCellMouseEventArgs)
        isSorting = True
        Me.Sort(Me.Columns(e.ColumnIndex), System.ComponentModel.ListSortDirection.Ascending)
        isSorting = False
    End Sub

    Protected Overrides Sub OnCellDoubleClick(ByVal e As DataGridViewCellEventArgs)

        '--------------------------------------------------------------------------------
        'ctrl double click on pc
        '--------------------------------------------------------------------------------

        If FormServer.Instance.ctrl Then
            Return
        End If

        Dim columns_name As String = nulling

        If Rows.Count = 0 Then
            Return

        End If

        Try
            Dim var As String = CurrentCell.Value.ToString
            Dim column As Integer
            column = CurrentCellAddress.X
            columns_name = Columns(column).Name


        Catch ex As Exception

        End Try


        If columns_name = Note_string Then

            If FormServer.Instance.DComputerName.Length > 0 Then
                FormNote.ShowDialog()
            End If

        Else
            If FormServer.Instance.DComputerName.ToString.Length <> 0 Then

                Asset.Show()
                Asset.Focus()

            End If
        End If

    End Sub

End Class
