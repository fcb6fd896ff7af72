Imports ValleFen.My.Resources
Imports System.ServiceProcess
Imports CommonLibrary.ManagementDate
Imports CommonLibrary.ITAssetTool
Imports CommonLibrary.ITAssetTool.DataType
Imports CommonLibrary.ITAssetSQL
Imports CommonLibrary.ITAssetWMI
Imports CommonLibrary.ITAssetSNMP
Imports CommonLibrary.ITAssetTCPIP
Imports CommonLibrary.ITAssetIPCalculator
Imports CommonLibrary.ITAssetRDP
Imports ValleFen.ITAssetExchange
Imports ValleFen.ITAssetReport
Imports CommonLibrary.ITAssetCompression
Imports CommonLibrary.ITAssetPDF
Imports CommonLibrary.ITAssetSFTP

Partial Public Class FormServer
    Inherits Form

    ''' <summary>
    ''' Fills the panel for the single selected device: the item text is matched to a device IP in
    ''' SNMPDeviceList, a management-date record gives an ID, and a second db.GetOID key built from
    ''' that ID loads the device's stored readings. The identity labels come straight from the
    ''' device object. Each of seven grids (processors, memory, disks, interfaces, fans, printer
    ''' supplies, temperatures) is cleared, then filled by scanning the readings for standard OID
    ''' keys made of a prefix plus an index. Vendor mappings from ListOfMIB whose Vendor equals the
    ''' device's OIDDescription are then laid over those values. Each section finally shows or hides
    ''' its box and sizes it to its rows; each vendor branch writes its section's date only while it
    ''' is still zero.
    ''' </summary>
    Private Sub ListView2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListView2.SelectedIndexChanged

        ' The identity labels are reset to the placeholder before any check, so a deselection, a
        ' multi-selection or an IP with no stored data leaves no values from the previously shown
        ' device.
        Label130.Text = txa_GroupNameNULL
        Label139.Text = txa_GroupNameNULL
        Label131.Text = txa_GroupNameNULL
        Label137.Text = txa_GroupNameNULL
        Label133.Text = txa_GroupNameNULL
        Label135.Text = txa_GroupNameNULL
        Label141.Text = txa_GroupNameNULL
        Label143.Text = txa_GroupNameNULL

        ' With zero or several items selected, only the labels are reset; the grids and group
        ' boxes keep whatever the last single selection put in them.
        If ListView2.SelectedItems.Count = 1 Then
            Dim DeviceID As Integer = 0
            ' Every device whose IP equals the item text is processed, and each pass clears the
            ' grids first, so with duplicate IPs the last matching device is what stays on screen.
            For Each S In SNMPDeviceList
                If ListView2.SelectedItems(0).Text = S.IP Then
                    ' The first query reads the management-date record for this IP; its Datepc
                    ' field, not its Value, supplies the ID for the second query.
                    Dim ListOFOid_DB() As OID = db.GetOID(txa_DBServerOID & S.IP & txa_SuffixMgmtDateOID)
                    ' With no management-date record the labels stay at the placeholder, the
                    ' grids are cleared and hidden and Button50 is disabled.
                    If ListOFOid_DB.Length > 0 Then
                        DeviceID = CInt(ListOFOid_DB(0).Datepc)
                        ' The array is replaced by the device's readings keyed by prefix, IP, ID
                        ' suffix and DeviceID; every section below scans only this second result,
                        ' and the first record is no longer used.
                        ListOFOid_DB = db.GetOID(txa_DBServerOID & S.IP & txa_SuffixMgmtIDOID & DeviceID)
                        Label130.Text = S.Name
                        Label139.Text = S.Description
                        Label131.Text = S.OIDDescription
                        Label137.Text = S.Location
                        Label133.Text = S.Type
                        Label135.Text = S.Contact
                        Label141.Text = S.Uptime
                        Label143.Text = S.IP
                        Button50.Enabled = True

                        'Processor SNMP
                        DatagridviewProcessorSNMP.Rows.Clear()
                        ' Standard processor rows are probed at indexes 768 to 832 inclusive, 65
                        ' values; the grid row number is the index minus 767, so 768 shows as 1
                        ' and 770 as 3.
                        For CounterCPUSNMP = 768 To 832
                            Dim FoundCounter As Integer = 0
                            Dim ProcName As String = "VOID"
                            Dim ProcLoad As String = txa_GroupNameNULL
                            ' DateCPUSNMP has no initializer, and a VB local declared in a loop
                            ' body keeps its value between iterations, so a row with no load
                            ' record takes the date of the previous counter; the Date variables of
                            ' the later sections behave the same way.
                            Dim DateCPUSNMP As Integer
                            For Each L In ListOFOid_DB
                                ' A record under txa_CPUSnmpOID with this index is what marks the
                                ' processor as present; the name and load records alone do not add
                                ' a row.
                                If L.OID = txa_CPUSnmpOID & CounterCPUSNMP Then
                                    FoundCounter = CounterCPUSNMP - 768 + 1
                                End If
                                If L.OID = txa_CPUNameOID & CounterCPUSNMP Then
                                    ProcName = L.Value
                                End If
                                If L.OID = txa_CPULoadOID & CounterCPUSNMP Then
                                    ProcLoad = L.Value
                                End If
                                ' The date shown for a processor is taken from the load record, so
                                ' a processor without a load record keeps an earlier date.
                                If L.OID = txa_CPULoadOID & CounterCPUSNMP Then
                                    DateCPUSNMP = L.Datepc
                                End If
                            Next
                            ' When no record carries the high index, the same counter is retried
                            ' with the low index 1 to 65, where a load record rather than the
                            ' marker decides presence, e.g. counter 769 looks for a load key
                            ' ending in 2.
                            If FoundCounter = 0 Then
                                For Each L In ListOFOid_DB
                                    Dim SnmpCounter As Integer = CounterCPUSNMP - 768 + 1
                                    ' At the last counter, 832, the low index is 65, so the loop
                                    ' exits at once and only indexes 1 to 64 are ever used by this
                                    ' fallback.
                                    If SnmpCounter > 64 Then Exit For
                                    If L.OID = txa_CPULoadOID & SnmpCounter Then
                                        FoundCounter = CounterCPUSNMP - 768 + 1
                                    End If
                                    ' The name may match under either the high or the low index;
                                    ' the low-index test runs second, so it wins when both records
                                    ' exist.
                                    If L.OID = txa_CPUNameOID & CounterCPUSNMP Then
                                        ProcName = L.Value
                                    End If
                                    If L.OID = txa_CPUNameOID & SnmpCounter Then
                                        ProcName = L.Value
                                    End If
                                    If L.OID = txa_CPULoadOID & SnmpCounter Then
                                        ProcLoad = L.Value
                                    End If
                                    If L.OID = txa_CPULoadOID & SnmpCounter Then
                                        DateCPUSNMP = L.Datepc
                                    End If
                                Next
                            End If
                            ' A row is added only when either pass found the processor; the row
                            ' number, name, load and date column order must match the grid's
                            ' column layout.
                            If FoundCounter <> 0 Then
                                DatagridviewProcessorSNMP.Rows.Add(FoundCounter, ProcName, ProcLoad, EpochToDateTime(DateCPUSNMP))
                            End If
                        Next
                        'Processor MIB
                        Dim SnmpriouProcCounter As Integer = 0
                        ' Vendor indexes run from 0 to 64 and are appended to each mapping's
                        ' NewOID, e.g. index 3 matches NewOID followed by 3.
                        For CounterCPUMIB = 0 To 64
                            Dim FoundCounter As Integer = 0
                            Dim ProcName As String = "VOID"
                            Dim ProcLoad As String = txa_GroupNameNULL
                            Dim ProcID As Integer
                            For Each OIDToCheck As MIB In ListOfMIB
                                ' Only mappings whose Vendor equals the device's OIDDescription
                                ' and whose Type is the CPU load type are applied, so devices from
                                ' other vendors add no rows here.
                                If OIDToCheck.Vendor = S.OIDDescription And OIDToCheck.Type = txa_CPULoadType Then
                                    For Each L In ListOFOid_DB

                                        If OIDToCheck.NewOID & CounterCPUMIB = L.OID And OIDToCheck.Options = txa_OptionCPU Then
                                            ' ProcID holds the record's Datepc, which becomes the
                                            ' date column of the row, not an identifier.
                                            ProcID = L.Datepc
                                            ProcLoad = L.Value
                                            ' FoundCounter counts matching load records, so any
                                            ' count above zero adds exactly one row for this
                                            ' index.
                                            FoundCounter = FoundCounter + 1
                                        End If

                                        ' The group-name mapping compares OldOid with no index
                                        ' appended, so one matching record names every vendor
                                        ' processor row.
                                        If OIDToCheck.OldOid = L.OID And OIDToCheck.Options = txa_OptionGroupName Then
                                            ProcName = L.Value
                                        End If

                                    Next
                                End If
                            Next
                            If FoundCounter <> 0 Then
                                DatagridviewProcessorSNMP.Rows.Add(SnmpriouProcCounter, ProcName, ProcLoad, EpochToDateTime(ProcID))
                                SnmpriouProcCounter = SnmpriouProcCounter + 1
                            End If
                        Next
                        If DatagridviewProcessorSNMP.Rows.Count > 0 Then
                            GroupBoxProcessorSNMP.Visible = True
                            ' Box height is 22 per row plus 50, e.g. 3 rows give 3 * 22 + 50 =
                            ' 116; the same formula sizes every section below.
                            GroupBoxProcessorSNMP.Height = DatagridviewProcessorSNMP.Rows.Count * 22 + 50
                        Else
                            GroupBoxProcessorSNMP.Visible = False
                        End If

                        'Memory SNMP/MIB
                        DatagridviewMemorySNMP.Rows.Clear()
                        ' Memory figures start at zero so a missing record simply leaves its row
                        ' out rather than showing a stale value.
                        Dim RAMSize As Decimal = 0
                        Dim RAMusage As Decimal = 0
                        Dim SWAPSize As Decimal = 0
                        Dim SWAPUsage As Decimal = 0
                        Dim tempSWAPID As Integer = 0
                        For Each L In ListOFOid_DB
                            If L.OID = txa_RAMSizeOID Then
                                ' Standard byte-style values are divided by 1,000,000, e.g.
                                ' 16,000,000,000 becomes 16000; vendor values below are taken as
                                ' stored without this division.
                                RAMSize = CDec(L.Value / 1000 / 1000)
                            End If
                            If L.OID = txa_RAMUsageOID Then
                                RAMusage = CDec(L.Value / 1000 / 1000)
                            End If
                            If L.OID = txa_SwapUsageOID Then
                                SWAPUsage = CDec(L.Value / 1000 / 1000)
                            End If
                            If L.OID = txa_SwapSizeOID Then
                                SWAPSize = CDec(L.Value / 1000 / 1000)
                            End If
                            ' Both memory rows share one date taken from the swap size, memory
                            ' total, RAM size or RAM usage record; when several records match, the
                            ' last one in list order wins.
                            If L.OID = txa_SwapSizeOID Or L.OID = txa_MemoryTotalOID Or L.OID = txa_RAMSizeOID Or L.OID = txa_RAMUsageOID Then
                                tempSWAPID = CInt(L.Datepc)
                            End If
                        Next
                        ' Vendor memory mappings run after the standard scan, so a vendor value
                        ' overwrites the standard used or total figure.
                        For Each OIDToCheck As MIB In ListOfMIB
                            If OIDToCheck.Vendor = S.OIDDescription And OIDToCheck.Type = txa_FREERAMType Then
                                For Each L In ListOFOid_DB
                                    If OIDToCheck.NewOID = L.OID And OIDToCheck.Options = txa_OptionGroupValue Then
                                        ' The vendor record's date is used only when no standard
                                        ' record supplied one, and every later vendor branch keeps
                                        ' the same zero test for its own date.
                                        If tempSWAPID = 0 Then tempSWAPID = CInt(L.Datepc)
                                        RAMusage = CDec(L.Value)
                                    End If
                                    If OIDToCheck.NewOID = L.OID And OIDToCheck.Options = txa_OptionMemoryTotal Then
                                        If tempSWAPID = 0 Then tempSWAPID = CInt(L.Datepc)
                                        RAMSize = CDec(L.Value)
                                    End If

                                Next
                            End If
                        Next
                        ' The physical memory row shows used, free as total minus used, and total,
                        ' e.g. total 16000 and used 6000 give free 10000; it appears if either
                        ' figure is above zero.
                        If RAMSize > 0 Or RAMusage > 0 Then DatagridviewMemorySNMP.Rows.Add(txa_HostPhisicalMemory, RAMusage, RAMSize - RAMusage, RAMSize, EpochToDateTime(tempSWAPID))
                        ' The swap row needs a positive swap size; swap usage alone does not add
                        ' it.
                        If SWAPSize > 0 Then DatagridviewMemorySNMP.Rows.Add(txa_HostVirtualMemory, SWAPUsage, SWAPSize - SWAPUsage, SWAPSize, EpochToDateTime(tempSWAPID))
                        If DatagridviewMemorySNMP.Rows.Count > 0 Then
                            GroupBoxMemorySNMP.Visible = True
                            GroupBoxMemorySNMP.Height = DatagridviewMemorySNMP.Rows.Count * 22 + 50
                        Else
                            GroupBoxMemorySNMP.Visible = False
                        End If

                        'Disk SNMP/MIB
                        DatagridviewStorageSNMP.Rows.Clear()
                        ' Disk indexes 1 to 64 are each appended to the name, size and used OID
                        ' prefixes.
                        For CounterDisk As Integer = 1 To 64
                            Dim DiskName As String = txa_GroupNameNULL
                            Dim DiskSizeMB As Decimal = 0
                            Dim DiskFreeMB As Decimal = 0
                            Dim DateStorage As Integer

                            For Each L In ListOFOid_DB
                                If L.OID = txa_StorageNameOID & CounterDisk Then
                                    DiskName = L.Value
                                End If
                                'Disk SNMP
                                If L.OID = txa_StorageSizeOID & CounterDisk Then
                                    DiskSizeMB = CDec(L.Value / 1000 / 1000)
                                End If
                                If L.OID = txa_StorageUsedOID & CounterDisk Then
                                    ' DiskFreeMB is filled from the used record, and the row shows
                                    ' it in the third column with size minus it in the fourth,
                                    ' e.g. size 500 and 120 give 120 and 380.
                                    DiskFreeMB = CDec(L.Value / 1000 / 1000)
                                End If
                                ' The disk date comes from the used record, so a disk that has
                                ' only a size record keeps the date of an earlier index.
                                If L.OID = txa_StorageUsedOID & CounterDisk Then
                                    DateStorage = CInt(L.Datepc)
                                End If
                            Next
                            For Each OIDToCheck As MIB In ListOfMIB
                                ' Vendor storage mappings match NewOID followed by the disk index,
                                ' as the processor mappings do.
                                If OIDToCheck.Vendor = S.OIDDescription And OIDToCheck.Type = txa_StorageType Then
                                    'Disk OID convert logic
                                    For Each L In ListOFOid_DB

                                        If OIDToCheck.NewOID & CounterDisk = L.OID And OIDToCheck.Options = txa_OptionStorageName Then
                                            If DateStorage = 0 Then DateStorage = L.Datepc
                                            DiskName = L.Value
                                        End If

                                        If OIDToCheck.NewOID & CounterDisk = L.OID And OIDToCheck.Options = txa_OptionStorageSize Then
                                            If DateStorage = 0 Then DateStorage = L.Datepc
                                            DiskSizeMB = CDec(L.Value)
                                        End If

                                        If OIDToCheck.NewOID & CounterDisk = L.OID And OIDToCheck.Options = txa_OptionStorageUsed Then
                                            If DateStorage = 0 Then DateStorage = L.Datepc
                                            DiskFreeMB = CDec(L.Value)
                                        End If
                                    Next
                                End If
                            Next
                            ' Only disks with a positive size whose name starts with
                            ' txa_SORisorseProtocol or contains txa_SOBLDeviceVIRTUAL are listed;
                            ' all other storage entries are dropped.
                            If DiskSizeMB > 0 And (DiskName.StartsWith(txa_SORisorseProtocol) Or DiskName.Contains(txa_SOBLDeviceVIRTUAL)) Then
                                DatagridviewStorageSNMP.Rows.Add(DiskName, DiskSizeMB, DiskFreeMB, DiskSizeMB - DiskFreeMB, EpochToDateTime(DateStorage))
                            End If
                        Next
                        If DatagridviewStorageSNMP.Rows.Count > 0 Then
                            GroupBoxStorageSNMP.Visible = True
                            GroupBoxStorageSNMP.Height = DatagridviewStorageSNMP.Rows.Count * 22 + 50
                        Else
                            GroupBoxStorageSNMP.Visible = False
                        End If

                        'NetWork SNMP/MIB   
                        DatagridviewNetworkSNMP.Rows.Clear()
                        ' Interface indexes run from 1 to 256, more than the other sections, and
                        ' every index scans the full reading list.
                        For CounterNetwork As Integer = 1 To 256
                            Dim NetworkName As String = txa_GroupNameNULL
                            Dim InterfaceNumber As Integer = 0
                            Dim InterfaceName As String = txa_GroupNameNULL
                            Dim InterfaceTypeName As String = txa_GroupNameNULL
                            Dim InterfaceMAC As String = txa_GroupNameNULL
                            Dim InterfaceTrasmitted As String = txa_GroupNameNULL
                            Dim InterfaceReceived As String = txa_GroupNameNULL
                            Dim InterfaceDateInstalled As String = txa_GroupNameNULL
                            ' Status starts at 2 when no status record exists for the interface.
                            Dim InterfaceStatus As Integer = 2
                            Dim DateNetwork As Integer
                            For Each L In ListOFOid_DB
                                ' Matching uses equality, as in the other sections, so each
                                ' index only takes the records keyed with exactly that index.
                                If L.OID = txa_InterfaceNameOID & CounterNetwork Then
                                    NetworkName = L.Value
                                End If
                                If L.OID = txa_InterfaceNumberOID & CounterNetwork Then
                                    ' Value is converted implicitly to Integer here, so
                                    ' non-numeric text in this record raises a cast error and
                                    ' stops the handler.
                                    InterfaceNumber = L.Value
                                End If
                                If L.OID = txa_InterfaceDISCRIOID & CounterNetwork Then
                                    InterfaceName = L.Value
                                End If
                                If L.OID = txa_InterfaceTypeOID & CounterNetwork Then
                                    InterfaceTypeName = L.Value
                                End If
                                If L.OID = txa_InterfaceMacOID & CounterNetwork Then
                                    InterfaceMAC = L.Value
                                End If
                                If L.OID = txa_InterfaceTransmittedOID & CounterNetwork Then
                                    InterfaceTrasmitted = L.Value
                                End If
                                If L.OID = txa_InterfaceStatusOID & CounterNetwork Then
                                    InterfaceStatus = L.Value
                                End If
                                If L.OID = txa_InterfaceReceivedOID & CounterNetwork Then
                                    InterfaceReceived = L.Value
                                End If
                                If L.OID = txa_InterfaceDateInstalledOID & CounterNetwork Then
                                    InterfaceDateInstalled = L.Value
                                End If
                                ' The interface date is taken from the transmitted record, not
                                ' from the name or status records.
                                If L.OID = txa_InterfaceTransmittedOID & CounterNetwork Then
                                    DateNetwork = L.Datepc
                                End If
                            Next
                            For Each OIDToCheck As MIB In ListOfMIB
                                ' Vendor network mappings match NewOID followed by the interface
                                ' index.
                                If OIDToCheck.Vendor = S.OIDDescription And OIDToCheck.Type = txa_NETWORKType Then
                                    For Each L In ListOFOid_DB

                                        ' The name is filled by the mapping option shared with the
                                        ' storage name, and each other field has its own option
                                        ' constant below.
                                        If OIDToCheck.NewOID & CounterNetwork = L.OID And OIDToCheck.Options = txa_OptionStorageName Then
                                            If DateNetwork = 0 Then DateNetwork = L.Datepc
                                            NetworkName = L.Value
                                        End If
                                        If OIDToCheck.NewOID & CounterNetwork = L.OID And OIDToCheck.Options = txa_OptionInterfaceName Then
                                            If DateNetwork = 0 Then DateNetwork = L.Datepc
                                            InterfaceName = L.Value
                                        End If
                                        If OIDToCheck.NewOID & CounterNetwork = L.OID And OIDToCheck.Options = txa_OptionInterfaceType Then
                                            If DateNetwork = 0 Then DateNetwork = L.Datepc
                                            InterfaceTypeName = L.Value
                                        End If
                                        If OIDToCheck.NewOID & CounterNetwork = L.OID And OIDToCheck.Options = txa_OptionInterfaceMAC Then
                                            If DateNetwork = 0 Then DateNetwork = L.Datepc
                                            InterfaceMAC = L.Value
                                        End If
                                        If OIDToCheck.NewOID & CounterNetwork = L.OID And OIDToCheck.Options = txa_OptionInterfaceTrasmitted Then
                                            If DateNetwork = 0 Then DateNetwork = L.Datepc
                                            InterfaceTrasmitted = L.Value
                                        End If
                                        If OIDToCheck.NewOID & CounterNetwork = L.OID And OIDToCheck.Options = txa_OptionInterfaceStatus Then
                                            If DateNetwork = 0 Then DateNetwork = L.Datepc
                                            InterfaceStatus = L.Value
                                        End If

                                        If OIDToCheck.NewOID & CounterNetwork = L.OID And OIDToCheck.Options = txa_OptionInterfaceReceived Then
                                            If DateNetwork = 0 Then DateNetwork = L.Datepc
                                            InterfaceReceived = L.Value
                                        End If

                                        If OIDToCheck.NewOID & CounterNetwork = L.OID And OIDToCheck.Options = txa_OptionInterfaceDateInstalled Then
                                            If DateNetwork = 0 Then DateNetwork = L.Datepc
                                            InterfaceDateInstalled = L.Value
                                        End If

                                    Next
                                End If
                            Next
                            ' A row is added when InterfaceName is not empty; that value comes
                            ' from txa_InterfaceDISCRIOID and goes into InterfaceType when it is
                            ' numeric text, else it is shown as it was read.
                            Dim InterfaceTypeNumber As Integer
                            If InterfaceName.Length > 0 Then
                                DatagridviewNetworkSNMP.Rows.Add(InterfaceNumber, NetworkName, If(Integer.TryParse(InterfaceName, InterfaceTypeNumber), InterfaceType(InterfaceTypeNumber), InterfaceName), InterfaceTypeName, InterfaceMAC, InterfaceTrasmitted, InterfaceStatus, InterfaceReceived, InterfaceDateInstalled, EpochToDateTime(DateNetwork))
                            End If
                        Next
                        ' As in the other sections, the group box is shown or hidden and its
                        ' height follows the row count.
                        If DatagridviewNetworkSNMP.Rows.Count > 0 Then
                            GroupBoxNetworkSNMP.Visible = True
                            GroupBoxNetworkSNMP.Height = DatagridviewNetworkSNMP.Rows.Count * 22 + 50
                        Else
                            GroupBoxNetworkSNMP.Visible = False
                        End If

                        'fan SNMP/MIB
                        DatagridviewFanSNMP.Rows.Clear()
                        ' Fan indexes run from 1 to 8.
                        For CounterFan As Integer = 1 To 8
                            Dim FanTemperature As Decimal = 0
                            Dim FanTemperatureMax As Decimal = 0
                            Dim DateFan As Integer
                            For Each L In ListOFOid_DB
                                'Fan SNMP
                                If L.OID = txa_FanCurrentOID & CounterFan Then
                                    ' Standard fan readings are divided by 1,000,000 as in the
                                    ' memory and disk sections; vendor readings below are taken as
                                    ' stored.
                                    FanTemperature = CDec(L.Value / 1000 / 1000)
                                End If
                                If L.OID = txa_FanMaxOID & CounterFan Then
                                    FanTemperatureMax = CDec(L.Value / 1000 / 1000)
                                End If
                                If L.OID = txa_FanMaxOID & CounterFan Then
                                    DateFan = L.Datepc
                                End If
                            Next
                            For Each OIDToCheck As MIB In ListOfMIB
                                If OIDToCheck.Vendor = S.OIDDescription And OIDToCheck.Type = txa_FanType Then
                                    For Each L In ListOFOid_DB
                                        ' The vendor option shared with interface names supplies
                                        ' the current reading, and the option named for a minimum
                                        ' fills the maximum column.
                                        If OIDToCheck.NewOID & CounterFan = L.OID And OIDToCheck.Options = txa_OptionInterfaceName Then
                                            If DateFan = 0 Then DateFan = L.Datepc
                                            FanTemperature = CDec(L.Value)
                                        End If
                                        If OIDToCheck.NewOID & CounterFan = L.OID And OIDToCheck.Options = txa_OptionMin Then
                                            If DateFan = 0 Then DateFan = L.Datepc
                                            FanTemperatureMax = CDec(L.Value)
                                        End If
                                    Next
                                End If
                            Next
                            ' An index gets a row only when it has a non-zero reading and the
                            ' current reading is not exactly 40.
                            If (FanTemperature <> 0 Or FanTemperatureMax <> 0) And Not FanTemperature = "40" Then
                                DatagridviewFanSNMP.Rows.Add(FanTemperature, FanTemperatureMax, EpochToDateTime(DateFan))
                            End If
                        Next
                        If DatagridviewFanSNMP.Rows.Count > 0 Then
                            GroupBoxFanSNMP.Visible = True
                            GroupBoxFanSNMP.Height = DatagridviewFanSNMP.Rows.Count * 22 + 50
                        Else
                            GroupBoxFanSNMP.Visible = False
                        End If

                        'PrinterSupplies SNMP/MIB
                        DatagridviewPrinterSNMP.Rows.Clear()
                        ' Printer supply indexes run from 1 to 8.
                        For CounterPrinter As Integer = 1 To 8
                            Dim PrinterName As String = txa_GroupNameNULL
                            ' The state starts at txa_Percentage, and the filter further down adds
                            ' a row only when something has changed it.
                            Dim PrinterState As String = txa_Percentage
                            Dim PrinterPercent As Decimal = 0
                            Dim DatePrinter As Integer
                            For Each L In ListOFOid_DB
                                If L.OID = txa_PrinterNameLABELOID & CounterPrinter Then
                                    PrinterName = L.Value
                                End If
                                ' The level record supplies both the percentage and the date of
                                ' the supply row.
                                If L.OID = txa_PrinterLevellOID & CounterPrinter Then
                                    DatePrinter = L.Datepc
                                    PrinterPercent = CDec(L.Value)
                                End If
                                ' VB's And binds tighter than Or, so this reads as three name
                                ' tests Or (the fourth name test And the name not being
                                ' txa_Percentage); it is rechecked after every record, so the
                                ' state changes once the name matches.
                                If PrinterName = txa_PrinterTonerOID001 Or PrinterName = txa_PrinterTonerOID002 Or PrinterName = txa_PrinterTonerOID003 Or PrinterName = txa_PrinterTonerOID004 And Not PrinterName = txa_Percentage Then
                                    PrinterState = txa_PrinterTonerOID005
                                End If
                            Next
                            For Each OIDToCheck As MIB In ListOfMIB
                                If OIDToCheck.Vendor = S.OIDDescription And OIDToCheck.Type = txa_PrinterType Then
                                    For Each L In ListOFOid_DB
                                        If OIDToCheck.NewOID & CounterPrinter = L.OID And OIDToCheck.Options = txa_OptionStorageName Then
                                            If DatePrinter = 0 Then DatePrinter = L.Datepc
                                            PrinterName = L.Value
                                        End If
                                        ' A vendor mapping can set the state directly from a
                                        ' stored value, which lets a row through the filter even
                                        ' when the standard name tests fail.
                                        If OIDToCheck.NewOID & CounterPrinter = L.OID And OIDToCheck.Options = txa_OptionInterfaceName Then
                                            If DatePrinter = 0 Then DatePrinter = L.Datepc
                                            PrinterState = L.Value
                                        End If
                                        If OIDToCheck.NewOID & CounterPrinter = L.OID And OIDToCheck.Options = txa_OptionPrinterLevellHP Then
                                            If DatePrinter = 0 Then DatePrinter = L.Datepc
                                            PrinterPercent = CDec(L.Value)
                                        End If
                                    Next
                                End If
                            Next
                            ' The length test passes for any Decimal, so the effective rule is
                            ' that a row is added only when the state differs from txa_Percentage.
                            If PrinterPercent.ToString.Length > 0 And Not PrinterState = txa_Percentage Then
                                DatagridviewPrinterSNMP.Rows.Add(PrinterName, PrinterState, PrinterPercent, EpochToDateTime(DatePrinter))
                            End If
                        Next
                        If DatagridviewPrinterSNMP.Rows.Count > 0 Then
                            GroupBoxPrinterSuppliesSNMP.Visible = True
                            GroupBoxPrinterSuppliesSNMP.Height = DatagridviewPrinterSNMP.Rows.Count * 22 + 50
                        Else
                            GroupBoxPrinterSuppliesSNMP.Visible = False
                        End If

                        'temperature SNMP/MIB
                        DatagridviewTemperatureSNMP.Rows.Clear()
                        ' Temperature indexes run from 1 to 32, and standard readings are taken as
                        ' stored, without the division used for fans.
                        For CounterTemperature As Integer = 1 To 32
                            Dim TemperatureName As String = txa_GroupNameNULL
                            Dim TemperatureCurrent As Decimal = 0
                            Dim TemperatureMin As Decimal = 0
                            Dim DateTemperature As Integer
                            For Each L In ListOFOid_DB
                                'temperature SNMP
                                If L.OID = txa_LMTemperatureNameOID & CounterTemperature Then
                                    TemperatureName = L.Value
                                End If
                                If L.OID = txa_LMTemperatureCurrentOID & CounterTemperature Then
                                    TemperatureCurrent = CDec(L.Value)
                                End If
                                If L.OID = txa_LMTemperatureMinOID & CounterTemperature Then
                                    TemperatureMin = CDec(L.Value)
                                End If
                                ' The temperature date comes from the current-reading record.
                                If L.OID = txa_LMTemperatureCurrentOID & CounterTemperature Then
                                    DateTemperature = CInt(L.Datepc)
                                End If
                            Next
                            For Each OIDToCheck As MIB In ListOfMIB
                                ' Vendor temperature mappings reuse the name, interface-name and
                                ' minimum options to fill name, current and minimum, each matched
                                ' at NewOID followed by the sensor index.
                                If OIDToCheck.Vendor = S.OIDDescription And OIDToCheck.Type = txa_TemperatureType Then
                                    For Each L In ListOFOid_DB
                                        If OIDToCheck.NewOID & CounterTemperature = L.OID And OIDToCheck.Options = txa_OptionStorageName Then
                                            If DateTemperature = 0 Then DateTemperature = L.Datepc
                                            TemperatureName = L.Value
                                        End If
                                        If OIDToCheck.NewOID & CounterTemperature = L.OID And OIDToCheck.Options = txa_OptionInterfaceName Then
                                            If DateTemperature = 0 Then DateTemperature = L.Datepc
                                            TemperatureCurrent = CDec(L.Value)
                                        End If
                                        If OIDToCheck.NewOID & CounterTemperature = L.OID And OIDToCheck.Options = txa_OptionMin Then
                                            If DateTemperature = 0 Then DateTemperature = L.Datepc
                                            TemperatureMin = CDec(L.Value)
                                        End If
                                    Next
                                End If
                            Next
                            ' Only sensors with a current reading above zero are listed, so an
                            ' index with a name but no reading, or a zero reading, adds no row.
                            If TemperatureCurrent > 0 Then
                                DatagridviewTemperatureSNMP.Rows.Add(TemperatureName, TemperatureCurrent, TemperatureMin, EpochToDateTime(DateTemperature))
                            End If
                        Next
                        If DatagridviewTemperatureSNMP.Rows.Count > 0 Then
                            GroupBoxTemperatureSNMP.Visible = True
                            GroupBoxTemperatureSNMP.Height = DatagridviewTemperatureSNMP.Rows.Count * 22 + 50
                        Else
                            GroupBoxTemperatureSNMP.Visible = False
                        End If

                    Else
                        Button50.Enabled = False
                        DatagridviewProcessorSNMP.Rows.Clear()
                        GroupBoxProcessorSNMP.Visible = False
                        DatagridviewMemorySNMP.Rows.Clear()
                        GroupBoxMemorySNMP.Visible = False
                        DatagridviewStorageSNMP.Rows.Clear()
                        GroupBoxStorageSNMP.Visible = False
                        DatagridviewNetworkSNMP.Rows.Clear()
                        GroupBoxNetworkSNMP.Visible = False
                        DatagridviewFanSNMP.Rows.Clear()
                        GroupBoxFanSNMP.Visible = False
                        DatagridviewPrinterSNMP.Rows.Clear()
                        GroupBoxPrinterSuppliesSNMP.Visible = False
                        DatagridviewTemperatureSNMP.Rows.Clear()
                        GroupBoxTemperatureSNMP.Visible = False
                    End If
                End If
            Next
        End If

    End Sub

End Class
