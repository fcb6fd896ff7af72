Imports CommonLibrary
Imports CommonLibrary.ITAssetTool.DataType

Partial Public Class ComputerDataGrid
    Inherits System.Windows.Forms.DataGridView


    Private Const ResolutionColumnIndex As Integer = 13
    Private Const MonitorSizeColumnIndex As Integer = 14
    Private Const EnableColumnIndex As Integer = 15
    Private Const DateColumnIndex As Integer = 16
    Private Const WarrantyColumnIndex As Integer = 17
    Private Const UptimeColumIndex As Integer = 18
    Private Const MassiveApprovedSoftwareColumnIndex As Integer = 19
    Private Const NoteColumnIndex As Integer = 20



    Public Sub New()

    End Sub

    Protected Overrides Sub OnParentChanged(e As EventArgs)
        MyBase.OnParentChanged(e)
        If Not Me.DesignMode Then
            Me.inizializza_Datagrid()
        End If
    End Sub



    Public Sub Clear()
        Rows.Clear()
    End Sub

    Public Sub PopulatingComputer()
        If updating = False And updating_sub_tab = False Then

            If (FormServer.Instance.Last_Refresh.AddSeconds(180) >= Now And Me.Rows.Count > 0 And FormServer.Instance.force_update = False) Then
                Exit Sub
            End If

            Dim dataRecords() As Computer
            updating = True
            FormServer.Bt_excel.Enabled = False
            FormServer.PopulatedComputers.Clear()

            config = FormServer.Instance.config
            db = FormServer.Instance.db

            Try

                dataRecords = db.GetComputer(FormServer.Instance.computer, False)

                Rows.Clear()


                Dim tutte_note() As CommonLibrary.ITAssetTool.DataType.Note = db.GetNote(Nothing, Nothing)
                For Each rec As Computer In dataRecords


                    FormServer.Instance.PopulatedComputers.Add(rec)
                    Dim approvingRed As Boolean = False
                    If rec.FullApproved = 0 Then
                        approvingRed = True
                    End If

                    ' carica una riga di griglia
                    Dim data As String = String.Format(Texts.DateFormat, DateTime.Parse((ManagementDate.EpochToDateTime(rec.PcDate).ToString)))
                    'default Warranty
                    Dim warrantyText As String = Texts.WarrantyDefault
                    If rec.Warranty.ToString <> Texts.NotAvailable Then
                        warrantyText = rec.Warranty
                    End If
                    Dim HasNote As Boolean = False
                    For Each ntte As CommonLibrary.ITAssetTool.DataType.Note In tutte_note
                        If ntte.Id_Computer = rec.Id Then
                            HasNote = True
                            Exit For
                        End If
                    Next
                    If HasNote = False Then
                        Rows.Add(rec.ComputerName, rec.UserName, rec.Manufacturer, rec.Notebook,
                                 rec.Model, rec.SystemType,
                                 Convert.ToInt64(rec.PhisycalMemory), rec.Serial, rec.WinFirewall.ToString,
                                 rec.Antivirus.ToString, rec.AntivirusEnabled.ToString, rec.AntivirusUpdated.ToString,
                                 rec.Office, rec.Resolution.ToString, rec.MonitorSize.ToString, rec.Enable, DateTime.Parse(data),
                                 warrantyText, New TimeSpan(rec.UpTime.Days, rec.UpTime.Hours, rec.UpTime.Minutes,
                                                        rec.UpTime.Seconds),
                                 approvingRed, My.Resources.Resources._nothing)
                    Else
                        Rows.Add(rec.ComputerName, rec.UserName, rec.Manufacturer,
                                 rec.Notebook, rec.Model, rec.SystemType,
                                 Convert.ToInt64(rec.PhisycalMemory),
                                 rec.Serial, rec.WinFirewall.ToString, rec.Antivirus.ToString,
                                 rec.AntivirusEnabled.ToString, rec.AntivirusUpdated.ToString, rec.Office,
                                 rec.Resolution.ToString, rec.MonitorSize.ToString, rec.Enable, DateTime.Parse(data),
                                 warrantyText, New TimeSpan(rec.UpTime.Days, rec.UpTime.Hours, rec.UpTime.Minutes,
                                                        rec.UpTime.Seconds),
                                 approvingRed, My.Resources.Resources.Notes_icon_zalvavia)
                    End If
                    ' Set the width of the button columns

                    Columns(NoteColumnIndex).Width = 60
                    Dim buttonColumnIndexApprovedSoftware As Integer = ComputerDataGrid.MassiveApprovedSoftwareColumnIndex
                    Columns(buttonColumnIndexApprovedSoftware).Width = 150
                Next
                If FormServer.Instance.ShareGridReportPCSoftware.SelectedTab.Text = Texts.PcSoftwareTab Then
                    FormServer.Instance.Bt_excel.Enabled = True
                End If
                Me.InternalComputerList = dataRecords
                updating = False
                FormServer.Instance.Last_Refresh = Now
                FormServer.Instance.force_update = False
            Catch ex As Exception


                If FormServer.Instance.ShareGridReportPCSoftware.SelectedTab.Text = Texts.PcSoftwareTab Then
                    FormServer.Instance.Bt_excel.Enabled = True
                End If
                Me.InternalComputerList = dataRecords
                updating = False
                MsgBox(ex.Message, MsgBoxStyle.OkOnly, Texts.WarningCaption)
            End Try

        End If

    End Sub

    Public Sub GenerateReportComputer()
        Dim dataRecords() As Computer


        Dim sr As IO.StreamWriter

        If updating = False And updating_sub_tab = False Then

            FormServer.Instance.Bt_excel.Enabled = False

            Try

                sr = IO.File.CreateText(Texts.ComputerReportFile)

                dataRecords = db.GetComputer(FormServer.computer, False)

                'scrive l'intestazione
                sr.WriteLine(Texts.ComputerReportHeader)

                For Each rec As Computer In dataRecords


                    Dim IsApproved As Boolean = db.GetIfCompletlyApproved(rec)
                    Dim data As String = String.Format(Texts.DateFormat, DateTime.Parse((ManagementDate.EpochToDateTime(rec.PcDate).ToString)))
                    Dim OS() As ZALVAVIAOperatingSystem = db.GetOs(Texts.SqlOsByComputer & rec.Id & Texts.SqlClose, Nothing)

                    Dim UserLastLogin As String

                    UserLastLogin = Texts.NotAvailable
                    db.GetUser(Texts.SqlUserByComputer & rec.Id & Texts.SqlClose, Nothing, Nothing, Nothing)
                    Dim DiskList() As Disk = db.GetDisk(Texts.SqlDiskByComputer & rec.Id & Texts.SqlByComputerEnd)
                    'recupero Disco fisso
                    Dim HdTot As String = Texts.Placeholder
                    Dim HdFree As String = Texts.Placeholder
                    For Each DHD As Disk In DiskList
                        If DHD.Label = Texts.SystemDiskLabel Then
                            HdFree = (Math.Round(CDbl(DHD.Free) / 1024 / 1024 / 1024, 2)).ToString
                            HdTot = (Math.Round(CDbl(DHD.Size) / 1024 / 1024 / 1024, 2) - HdFree)
                            Exit For
                        End If
                    Next
                    Dim PhysicalDiskList() As PhysicalDisk = db.GetPhysicalDisk(Texts.SqlPhysicalDiskByComputer & rec.Id & Texts.SqlByComputerEnd)

                    Dim PhysicalDiskName As String = Texts.NotAvailable
                    Dim PhysicalDiskType As String = Texts.NotAvailable
                    Dim PhysicalDiskFirmware As String = Texts.NotAvailable
                    Dim PhysicalDiskSize As String = Texts.NotAvailable
                    Dim PhysicalDiskSerial As String = Texts.NotAvailable
                    For Each PhysicalDisk As PhysicalDisk In PhysicalDiskList
                        PhysicalDiskName = PhysicalDisk.FriendlyName
                        PhysicalDiskType = PhysicalDisk.MediaType
                        PhysicalDiskFirmware = PhysicalDisk.FirmwareVersion
                        PhysicalDiskSize = CStr(Math.Round(CDbl(PhysicalDisk.Size), 2))
                        PhysicalDiskSerial = PhysicalDisk.SerialNumber
                        Exit For
                    Next
                    Dim VideoList() As Video = db.GetVideo(Texts.SqlVideoByComputer & rec.Id & Texts.SqlByComputerEnd)

                    Dim VideoName As String = Texts.NotAvailable
                    Dim VideoDriverVersion As String = Texts.NotAvailable
                    Dim VideoDriverDate As String = Texts.NotAvailable

                    For Each Video_ As Video In VideoList
                        VideoName = Video_.Name
                        VideoDriverVersion = Video_.DriverVersion
                        VideoDriverDate = Video_.DriverDate
                        Exit For
                    Next

                    Dim NetworkList() As Network = db.GetNetwork(Texts.SqlNetworkByComputer & rec.Id & Texts.SqlByComputerEnd)

                    Dim NetworkName As String = Texts.NotAvailable
                    Dim Netmask As String = Texts.NotAvailable
                    Dim Gatway As String = Texts.NotAvailable
                    Dim DNS As String = Texts.NotAvailable
                    Dim MacAddress As String = Texts.NotAvailable
                    For Each netCard As Network In NetworkList
                        If netCard.Enabled Then
                            NetworkName = netCard.Name
                            If UserLastLogin.Length = 0 Then
                                UserLastLogin = netCard.IPAddress
                            End If
                            Netmask = netCard.IPSubnet
                            Gatway = netCard.DefaultIPGateway
                            DNS = netCard.DNS
                            MacAddress = netCard.MACAddress
                            Exit For
                        End If
                    Next
                    Dim ProcessorList() As Processor = db.GetProcessor(Texts.SqlProcessorByComputer & rec.Id & Texts.SqlProcessorEnd)

                    Dim ProcessorName As String = Texts.NotAvailable

                    For Each Processor_ As Processor In ProcessorList
                        ProcessorName = Processor_.Name
                        Exit For
                    Next
                    Dim DisplayList As Display() = db.GetLastDisplay(rec.Id)
                    If config.MSSqlIstance.ToString.Length > 0 And config.SQLUser.Length > 0 Then
                        DisplayList = db.GetDisplay(Texts.SqlDisplayByComputer & rec.Id & Texts.SqlDisplayJoin & rec.Id & Texts.SqlDisplayEnd)
                    Else
                        DisplayList = db.GetDisplay(Texts.OdbcDisplayByComputer & rec.Id & Texts.OdbcDisplayJoin & rec.Id & Texts.OdbcDisplayEnd)
                    End If
                    Dim DisplayName As String = Texts.NotAvailable
                    Dim DisplayBrand As String = Texts.NotAvailable
                    Dim DisplayManufacturer As String = Texts.NotAvailable
                    Dim DisplaySerial As String = Texts.NotAvailable

                    For Each Display As Display In DisplayList
                        If DisplayName = Texts.NotAvailable Then

                            DisplayName = Display.Manifacturer & Texts.NameSeparator & Display.Name
                            DisplaySerial = Display.Serial
                        Else
                            DisplayBrand = Display.Manifacturer & Texts.NameSeparator & Display.Name
                            DisplayManufacturer = Display.Serial
                        End If
                    Next
                    Dim listavarY As New List(Of ITAssetTool.DataType.TabVar)
                    listavarY = db.GetTabVar(Texts.WarrantyColumn, CStr(rec.Id), Nothing, Nothing, Texts.NotAvailable)
                    Dim Monthlist As Integer = 0
                    Dim Yearlist As Integer = 0

                    If listavarY.Count = 0 Then
                        Monthlist = 1
                        Yearlist = 365 * Monthlist
                    Else
                        Yearlist = CInt(365 * CDbl(listavarY(0).Value))
                        Monthlist = listavarY(0).Value
                    End If
                    Dim AssetStatus As Boolean = False
                    If DateDiff(DateInterval.Day, ManagementDate.EpochToDateTime(rec.PurchaseDate), Now,
                                FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1) > Yearlist Then
                        AssetStatus = CBool(Texts.FlagTextA)
                    Else
                        AssetStatus = CBool(Texts.FlagTextB)
                    End If
                    If OS.Length = 0 Then
                        sr.WriteLine(rec.ComputerName & Texts.Separator & rec.UserName & Texts.Separator & rec.Manufacturer & Texts.Separator &
                                     rec.BIOSManufacturer.ToString & Texts.Separator & rec.BIOSVersion.ToString & Texts.Separator &
                                     rec.BIOSDate.ToString & Texts.Separator & rec.Notebook & Texts.Separator & rec.Model & Texts.Separator &
                                     rec.SystemType & Texts.Separator & Convert.ToInt64(rec.PhisycalMemory) & Texts.Separator &
                                     ProcessorName & Texts.Separator & VideoName & Texts.Separator & VideoDriverVersion & Texts.Separator &
                                     VideoDriverDate.ToString() & Texts.Separator & PhysicalDiskName.ToString & Texts.Separator &
                                     PhysicalDiskType.ToString & Texts.Separator & PhysicalDiskSerial.ToString & Texts.Separator &
                                     PhysicalDiskFirmware.ToString & Texts.Separator & PhysicalDiskSize.ToString & Texts.Separator &
                                     HdTot & Texts.Separator & HdFree & Texts.Separator & rec.Serial &
                                     Texts.SerialSeparatorNoOs & NetworkName & Texts.Separator &
                                     UserLastLogin & Texts.Separator &
                                     Netmask & Texts.Separator & Gatway & Texts.Separator & DNS.Replace(Texts.Separator, Texts.SeparatorReplacement) & Texts.Separator & MacAddress & Texts.Separator &
                                     rec.WinFirewall & Texts.Separator & rec.Antivirus & Texts.Separator & rec.AntivirusEnabled & Texts.Separator &
                                     rec.AntivirusUpdated & Texts.Separator & rec.Office & Texts.Separator & DisplayName & Texts.Separator &
                                     DisplaySerial & Texts.Separator &
                                     DisplayBrand & Texts.Separator & DisplayManufacturer & Texts.Separator & rec.Resolution & Texts.Separator &
                                     rec.MonitorSize & Texts.Separator & rec.Enable & Texts.Separator & Date.Parse(data) & Texts.Separator & Monthlist &
                                     Texts.Separator & AssetStatus & Texts.Separator & rec.UpTime.ToString & Texts.Separator & IsApproved.ToString)
                    Else
                        sr.WriteLine(rec.ComputerName & Texts.Separator & rec.UserName & Texts.Separator & rec.Manufacturer & Texts.Separator &
                                     rec.BIOSManufacturer.ToString & Texts.Separator & rec.BIOSVersion.ToString & Texts.Separator &
                                     rec.BIOSDate.ToString & Texts.Separator & rec.Notebook & Texts.Separator & rec.Model & Texts.Separator &
                                     rec.SystemType & Texts.Separator & Convert.ToInt64(rec.PhisycalMemory) & Texts.Separator &
                                     ProcessorName & Texts.Separator & VideoName & Texts.Separator & VideoDriverVersion & Texts.Separator &
                                     VideoDriverDate.ToString() & Texts.Separator & PhysicalDiskName.ToString & Texts.Separator &
                                     PhysicalDiskType.ToString & Texts.Separator & PhysicalDiskSerial.ToString & Texts.Separator &
                                     PhysicalDiskFirmware.ToString & Texts.Separator & PhysicalDiskSize.ToString & Texts.Separator &
                                     HdTot & Texts.Separator & HdFree & Texts.Separator & rec.Serial &
                                     Texts.Separator & OS(0).NameOS & Texts.Separator & NetworkName & Texts.Separator & UserLastLogin & Texts.Separator &
                                     Netmask & Texts.Separator & Gatway & Texts.Separator & DNS.Replace(Texts.Separator, Texts.SeparatorReplacement) & Texts.Separator &
                                     MacAddress & Texts.Separator & rec.WinFirewall & Texts.Separator & rec.Antivirus & Texts.Separator &
                                     rec.AntivirusEnabled & Texts.Separator & rec.AntivirusUpdated & Texts.Separator & rec.Office & Texts.Separator &
                                     DisplayName & Texts.Separator & DisplaySerial & Texts.Separator & DisplayBrand & Texts.Separator & DisplayManufacturer &
                                     Texts.Separator & rec.Resolution & Texts.Separator & rec.MonitorSize & Texts.Separator & rec.Enable & Texts.Separator &
                                     Date.Parse(data) & Texts.Separator & Monthlist & Texts.Separator & AssetStatus & Texts.Separator & rec.UpTime.ToString & Texts.Separator & IsApproved.ToString)
                    End If
                Next
                sr.Close()
                If FormServer.Instance.ShareGridReportPCSoftware.SelectedTab.Text = Texts.PcSoftwareTab Then
                    FormServer.Instance.Bt_excel.Enabled = True
                End If
                Me.InternalComputerList = dataRecords
                updating = False
                FormServer.Instance.Last_Refresh = Now
                FormServer.Instance.force_update = False
            Catch ex As Exception

                If sr IsNot Nothing Then
                    sr.Close()
                End If
                If FormServer.Instance.ShareGridReportPCSoftware.SelectedTab.Text = Texts.PcSoftwareTab Then
                    FormServer.Instance.Bt_excel.Enabled = True
                End If
                Me.InternalComputerList = dataRecords
                updating = False
                MsgBox(ex.Message, MsgBoxStyle.OkOnly, Texts.WarningCaption)
            End Try
            FormServer.Instance.Bt_excel.Enabled = True
        End If
    End Sub

    Public Sub PopulatingDisk(ByVal where As String)
        Dim dataRecords() As Disk

        Try


            If where = Nothing Then

                dataRecords = db.GetDisk(Nothing)
            Else
                dataRecords = db.GetDisk(where)
            End If

            FormServer.Instance.DataGridDisk.Rows.Clear()
            For Each rec As Disk In dataRecords


                FormServer.Instance.DataGridDisk.Rows.Add(rec.Label, ((Math.Round(CDbl(rec.Size) / 1024 / 1024 / 1024, 2))).ToString, ((Math.Round(CDbl(rec.Free) / 1024 / 1024 / 1024, 2))).ToString, ((Math.Round(CDbl(rec.Free) / CDbl(rec.Size) * 100, 1))).ToString)
                If rec.Label = Texts.SystemDiskLabel Then
                    FormServer.Instance.DHDTot = ((Math.Round(CDbl(rec.Size) / 1024 / 1024 / 1024, 2))).ToString
                    FormServer.Instance.DHDFree = ((Math.Round(CDbl(rec.Free) / 1024 / 1024 / 1024, 2))).ToString

                End If
            Next

        Catch ex As Exception

        End Try
    End Sub
    Public Sub PopulatingPhysicalDisk(ByVal where As String)
        Dim dataRecords() As PhysicalDisk

        Try


            If where = Nothing Then

                dataRecords = db.GetPhysicalDisk(Nothing)
            Else
                dataRecords = db.GetPhysicalDisk(where)
            End If

            FormServer.Instance.DataGridPhysicalDisk.Rows.Clear()
            For Each rec As PhysicalDisk In dataRecords


                FormServer.Instance.DataGridPhysicalDisk.Rows.Add(rec.FriendlyName, rec.MediaType,
                                                                  Trim(rec.SerialNumber),
                                                                  Trim(rec.FirmwareVersion),
                                                                  ((Math.Round(CDbl(rec.Size), 2))).ToString)
            Next

        Catch ex As Exception

        End Try
    End Sub
    Public Sub PopulatingVideo(ByVal where As String)
        Dim dataRecords() As Video

        Try

            If where = Nothing Then

                dataRecords = db.GetVideo(Nothing)

            Else
                dataRecords = db.GetVideo(where)
            End If

            FormServer.Instance.DataGridVideo.Rows.Clear()
            For Each rec As Video In dataRecords


                FormServer.Instance.DataGridVideo.Rows.Add(rec.Name, ((Math.Round(CDbl(rec.Ram) / 1024 / 1024, 0))).ToString,
                                                           rec.DriverVersion.ToString, rec.DriverDate.ToString)
                FormServer.Instance.DVideo = rec.Name

            Next

        Catch ex As Exception


        End Try

    End Sub
    Public Sub PopulatingNetwork(ByVal where As String)
        Dim dataRecords() As Network

        Try

            If where = Nothing Then

                dataRecords = db.GetNetwork(Nothing)
            Else

                dataRecords = db.GetNetwork(where)
            End If

            FormServer.Instance.DataGridNetwork.Rows.Clear()
            For Each rec As Network In dataRecords


                FormServer.Instance.DataGridNetwork.Rows.Add(rec.Name, rec.Enabled.ToString, rec.DHCPEnabled.ToString,
                                                             rec.IPAddress, rec.IPSubnet, rec.DefaultIPGateway,
                                                             rec.DNS, rec.MACAddress)
            Next

        Catch ex As Exception

        End Try

    End Sub

    Public Sub PopulatingProcessor(ByVal where As String)
        Dim dataRecords() As Processor

        Try
            If where = Nothing Then

                dataRecords = db.GetProcessor(Nothing)
            Else
                dataRecords = db.GetProcessor(where)
            End If

            FormServer.Instance.DataGridProcessor.Rows.Clear()
            For Each rec As Processor In dataRecords


                FormServer.Instance.DataGridProcessor.Rows.Add(rec.Id_Processor, rec.Name, rec.MaxClockSpeed,
                                                               rec.L2CacheSize)
                FormServer.Instance.DProcessor = rec.Name
            Next

        Catch ex As Exception

        End Try

    End Sub
    Public Sub PopulatingBIOS(ByVal where As String)
        Dim dataRecords() As Computer
        Try

            If where <> Nothing Then

                dataRecords = db.GetComputer(where, True)
            End If

            FormServer.Instance.DataGridBios.Rows.Clear()
            For Each rec As Computer In dataRecords


                FormServer.Instance.DataGridBios.Rows.Add(rec.BIOSManufacturer, rec.BIOSVersion, rec.BIOSDate)
                FormServer.Instance.DBIOSManufacturer = rec.BIOSManufacturer
                FormServer.Instance.DBIOSVersion = rec.BIOSVersion
                FormServer.Instance.DBiosDate = rec.BIOSDate
            Next

        Catch ex As Exception

        End Try

    End Sub
    Public Sub PopulatingDisplay(ByVal where As String)
        Dim dataRecords() As Display

        Try
            If where = Nothing Then

                dataRecords = db.GetDisplay(Nothing)
            Else
                dataRecords = db.GetDisplay(where)
            End If


            FormServer.Instance.DisplayDataGrid.Rows.Clear()
            For Each rec As Display In dataRecords


                FormServer.Instance.DisplayDataGrid.Rows.Add(rec.Name, rec.Manifacturer, rec.Serial)

            Next

        Catch ex As Exception

        End Try

    End Sub
    Protected Overrides Sub OnSelectionChanged(ByVal e As System.EventArgs)

        If updating = False And updating_sub_tab = False Then


            Dim position As Integer
            Try
                position = CurrentRow.Index
                ComputerSelected = Rows(position).Cells(ComputerNameColumnIndex).Value.ToString()

            Catch ex As Exception

            End Try


        End If

    End Sub


    Protected Overrides Sub OnRowsRemoved(ByVal e As DataGridViewRowsRemovedEventArgs)

        Try
            If ComputerSelected <> Nothing And Me.Enabled And Me.Visible And updating = False Then
                If MessageBox.Show(Texts.ErasePcQuestion & ComputerSelected & Texts.ErasePcQuestionEnd,
                                   Texts.ConfirmCaption,
                                   MessageBoxButtons.YesNo) = System.Windows.Forms.DialogResult.Yes Then


                    CommonLibrary.Database.GetInstance(False, Nothing).EresePC(ComputerSelected)

                    ComputerSelected = Nothing
                Else
                    Me.Enabled = False
                    Me.PopulatingComputer()
                    Me.Enabled = True
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, Texts.WarningCaption)
        End Try


    End Sub
    Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)


        If e.Button = MouseButtons.Right Then
            Dim currentMouseOverRow As Integer = 0
            Try
                currentMouseOverRow = HitTest(e.Location.X, e.Location.Y).RowIndex

                Rows(currentMouseOverRow).Cells(0).Selected = True
            Catch ex As Exception

            End Try

        End If
        Try
            MyBase.OnMouseDown(e)

        Catch ex As Exception

        End Try

    End Sub


    Protected Overrides Sub OnCellEnter(e As DataGridViewCellEventArgs)
        MyBase.OnCellEnter(e)
        Try
            If (e.ColumnIndex <> MassiveApprovedSoftwareColumnIndex And e.ColumnIndex <> EnableColumnIndex) Or Control.MouseButtons = MouseButtons.None Then
                Me.OnCellClick(e)
            End If

        Catch ex As Exception

        End Try
    End Sub

    Public Function rombo(var As Object) As String


        If var.ToString.Contains(Texts.SwapTextA) Then
            var = var.ToString.Replace(Texts.SwapTextA, Texts.SwapTextB)
        Else
            var = var.ToString.Replace(Texts.SwapTextB, Texts.SwapTextA)
        End If


        Return var

    End Function

    Public Function cerchio(var As Object, Numero As Object) As String
        Dim role As String() = var.ToString.Split("o"c)

        Dim punto As Integer = Numero + 2
        Return (role(CInt(punto / 2)))

    End Function

    Public Function linea(var1 As Object, var2 As Object, var3 As Object) As String
        Dim lenght As String = var1
        If var3 <> var1 Then


            lenght = lenght + Texts.LineSeparator + var2


        End If

        If var2 = var1 And var1 = var2 Then
            lenght = lenght & Texts.LineEqualMark

        Else
            lenght = lenght + Texts.LineSeparator + var3

        End If
        Return lenght & Texts.LineSeparator
    End Function

    Public Function decypher(to_cypher As String) As String
        Dim cludo As String = rombo(to_cypher)
        Dim result As String
        Dim maingiustified As String = Texts.NotAvailable
        For x = 1 To Len(cludo)
            If Int(x / 2) = x / 2 Then ' Numero pari
                If Asc(Mid(cludo, x, 1)) - 1 = 47 Then
                    maingiustified = maingiustified & Texts.SwapTextB
                Else
                    maingiustified = maingiustified & Chr(Asc(Mid(cludo, x, 1)) - 1)
                End If

            Else
                If Asc(Mid(cludo, x, 1)) + 1 = 58 Then
                    maingiustified = maingiustified & Texts.Placeholder
                Else
                    maingiustified = maingiustified & Chr(Asc(Mid(cludo, x, 1)) + 1)
                End If


            End If
        Next


        result = maingiustified

        Return result
    End Function


    Protected Overrides Sub OnCellClick(ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)


        Dim DescrizioneRecurr As String
        Try
            If updating = False Then
                If db Is Nothing Or config Is Nothing Then
                    config = FormServer.Instance.config
                    db = FormServer.Instance.db
                End If

                Dim position As Integer
                If Rows.Count = 0 Then
                    Exit Sub
                End If
                position = 0
                position = CurrentRow.Index
                Dim ComputerName = Rows(position).Cells(ComputerNameColumnIndex).Value.ToString()
                Dim UserName = Rows(position).Cells(UserNameColumnIndex).Value.ToString()
                Dim Manufacturer = Rows(position).Cells(ManufacturerColumnIndex).Value.ToString()
                Dim Format = Rows(position).Cells(FormatColumnIndex).Value.ToString()
                Dim Model = Rows(position).Cells(ModelColumnIndex).Value.ToString()
                Dim SystemType = Rows(position).Cells(SystemTypeColumnIndex).Value.ToString()
                Dim PhisycalMemory = Rows(position).Cells(PhisycalMemoryColumnIndex).Value.ToString()
                Dim Serial = Rows(position).Cells(SerialColumnIndex).Value.ToString()
                Dim WinFirewall = Rows(position).Cells(WinFirewallColumnIndex).Value.ToString()
                Dim Antivirus = Rows(position).Cells(AntivirusColumnIndex).Value.ToString()
                Dim AVEnabled = Rows(position).Cells(AVEnabledColumnIndex).Value.ToString()
                Dim AVUpdated = Rows(position).Cells(AVUpdatedColumnIndex).Value.ToString()
                Dim Office = Rows(position).Cells(OfficeColumnIndex).Value.ToString()
                Dim Resolution = Rows(position).Cells(ResolutionColumnIndex).Value.ToString()
                Dim MonitorSize = Rows(position).Cells(MonitorSizeColumnIndex).Value.ToString()
                Dim Enable = Rows(position).Cells(EnableColumnIndex).Value.ToString()
                Dim DateMemory = Rows(position).Cells(DateColumnIndex).Value.ToString()
                Dim Warranty = Rows(position).Cells(WarrantyColumnIndex).Value.ToString()
                Dim Uptime = Rows(position).Cells(UptimeColumIndex).Value.ToString()
                Dim MassiveApprovedSoftware As Boolean = Rows(position).Cells(MassiveApprovedSoftwareColumnIndex).Value.ToString()


                FormServer.DComputerName = ComputerName


                FormServer.DManufacturer = Manufacturer
                FormServer.DNotebook = Format
                FormServer.DModel = Model
                FormServer.DSystemType = SystemType
                FormServer.DPhisycalMemory = PhisycalMemory

                FormServer.DDate = DateMemory

                FormServer.DWinFirewall = WinFirewall
                FormServer.DAntivirus = Antivirus
                FormServer.DAntivirusEnabled = AVEnabled
                FormServer.DAntivirusUpdated = AVUpdated
                FormServer.DOffice = Office
                FormServer.DResolution = Resolution
                FormServer.DMonitorSize = MonitorSize
                FormServer.DEnable = Enable

                FormServer.DWarranty = Warranty
                FormServer.DUptime = Uptime

                Dim valore_cella As String = Texts.NotAvailable
                valore_cella = CurrentCell.Value.ToString()
                Dim sel As Integer = CurrentCellAddress.X
                Dim colName As String = Me.Columns(sel).Name

                If FormServer.Instance.ctrl Then
                    Dim q_f As New EasyQueryClass
                    FormServer.Instance.computer = q_f.AddWhere(Me, FormServer.Instance.computer, FormServer.Instance.ctrl).ToString
                    FormServer.Instance.TextBox1.Text = FormServer.Instance.computer
                End If

                If e.ColumnIndex = MassiveApprovedSoftwareColumnIndex AndAlso e.RowIndex >= 0 Then
                    If FormServer.AES.AES_Decrypt(LoginForm.role, FormServer.pippa) = Texts.RestrictedRole Then
                        MsgBox(Texts.NotAdminMessage, MsgBoxStyle.OkOnly, Texts.WarningCaption)
                        Exit Sub
                    Else
                        If MassiveApprovedSoftware = False Then
                            DescrizioneRecurr = Texts.DisapproveText
                        Else
                            DescrizioneRecurr = Texts.ApproveText
                        End If

                        Dim blockopen As Integer = MsgBox(Texts.ConfirmPrefix & DescrizioneRecurr & Texts.ApproveForComputer & ComputerName & Texts.ConfirmSuffix, MsgBoxStyle.YesNo, Texts.MassiveApproveCaption)
                        If blockopen = 6 Then  ' yes
                            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

                            Dim Test As Computer() = FindListedComputer(ComputerName)
                            Dim getlist As List(Of String) = db.GetSoftwareNotApproved(Test(0).Id)

                            For Each sw As String In getlist
                                If DescrizioneRecurr = Texts.DisapproveText Then
                                    db.ChangeApprovedSoftware(Test(0).Id, sw, 1, False)
                                End If
                                If DescrizioneRecurr = Texts.ApproveText Then
                                    db.ChangeApprovedSoftware(Test(0).Id, sw, 0, False)
                                End If
                            Next
                            If Not CBool(valore_cella) Then

                                CurrentCell.Value = True

                            Else
                                CurrentCell.Value = False

                            End If
                            System.Windows.Forms.Cursor.Current = Cursors.Default
                        End If
                    End If
                End If

                If e.ColumnIndex = EnableColumnIndex AndAlso e.RowIndex >= 0 Then
                    If CurrentCell.Value.ToString <> Texts.FlagTextA And CurrentCell.Value.ToString <> Texts.FlagTextB Then
                        Exit Sub
                    End If

                    If FormServer.AES.AES_Decrypt(LoginForm.role, FormServer.pippa) = Texts.RestrictedRole Then
                        MsgBox(Texts.NotAdminMessage, MsgBoxStyle.OkOnly, Texts.WarningCaption)
                        Exit Sub
                    Else
                        If CurrentCell.Value.ToString = Texts.FlagTextA Then
                            DescrizioneRecurr = Texts.EnableColumn
                        Else
                            DescrizioneRecurr = Texts.DisableText
                        End If

                        Dim blockopenEnable As Integer = MsgBox(Texts.ConfirmPrefix & DescrizioneRecurr & Texts.EnableForComputer & ComputerName & Texts.ConfirmSuffix, MsgBoxStyle.YesNo, DescrizioneRecurr & Texts.QuestionCaptionSuffix)
                        If blockopenEnable = 6 Then  ' yes
                            Dim getPC As Computer() = FindListedComputer(ComputerName)

                            If Not CBool(valore_cella) Then
                                CurrentCell.Value = True
                                db.SetStatusPC(CStr(getPC(0).Id), CBool(Texts.FlagTextB))
                            Else
                                CurrentCell.Value = False
                                db.SetStatusPC(CStr(getPC(0).Id), CBool(Texts.FlagTextA))
                            End If
                        End If
                    End If
                End If

                If e.ColumnIndex <> MassiveApprovedSoftwareColumnIndex And e.ColumnIndex <> EnableColumnIndex Then
                    If updating_sub_tab = False Then
                        updating_sub_tab = True
                        FormServer.populate_computer_extra.Stop()
                        FormServer.populate_computer_extra.Start()
                        updating_sub_tab = False
                    End If

                End If
            End If

        Catch ex As Exception

        End Try

    End Sub


    Private Function FindListedComputer(name As String) As Computer()
        If InternalComputerList Is Nothing Then
            Return New Computer() {}
        End If
        Return Array.FindAll(InternalComputerList, Function(c) String.Equals(CStr(c.ComputerName), name))
    End Function


    Protected Overrides Sub OnCellDoubleClick(e As DataGridViewCellEventArgs)

        If FormServer.Instance.ctrl = False Then
            Dim sel As Integer
            Dim column_name As String = Texts.NotAvailable
            If Rows.Count <> 0 Then
                Try


                    Dim valore_cella As String

                    valore_cella = CurrentCell.Value.ToString()

                    sel = CurrentCellAddress.X

                    column_name = Columns(sel).Name
                Catch ex As Exception

                End Try
                If column_name = Texts.NoteColumn Then

                    If FormServer.Instance.DComputerName.Length > 0 Then
                        FormNote.ShowDialog()
                    End If
                Else
                    If FormServer.Instance.DComputerName.ToString.Length <> 0 Then
                        Asset.Show()

                        Asset.Focus()
                    End If

                End If
            End If
        End If

    End Sub

End Class
