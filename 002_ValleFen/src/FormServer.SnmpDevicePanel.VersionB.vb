' When exactly one device is selected in ListView2, this handler finds the entry in SNMPDeviceList
' whose IP matches the item text and loads that device's stored OID rows through db.GetOID. It
' keeps only the rows that share the Datepc of the first row returned, so every table shows a
' single scan. From those rows it fills the summary labels and up to seven grids: processor,
' memory, storage, network, fan, printer supplies and temperature. Each grid is filled first from
' fixed OID strings, then from ListOfMIB entries whose Vendor equals the device's OIDDescription,
' whose Type names the table and whose Options picks the field. A group box is shown only when its
' grid has rows, and its height grows with the row count.
Imports System.Data.Common
Imports System.Management
Imports CommonLibrary
Imports CommonLibrary.Alerting
Imports CommonLibrary.ITAssetTool
Imports CommonLibrary.ITAssetTool.DataType
Imports MimeKit
Imports MailKit
Imports MailKit.Net.Smtp
Imports MailKit.Net.Pop3
Imports System.ComponentModel
Imports System.DirectoryServices
Imports Newtonsoft.Json
Imports CommonLibrary.ActiveDirectoryFunctions
Imports CommonLibrary.C2DB
Imports System.Security.Permissions
Imports System.Security.Policy
Imports CommonLibrary.ManagementDate

Partial Public Class FormServer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every selection change, including when the selection is removed. It rebuilds all the
    ''' SNMP panels from the database each time and keeps no state between calls.
    ''' </summary>
    Private Sub ListView2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListView2.SelectedIndexChanged
        ' The labels are blanked before any test, so zero or several selected items leave them
        ' empty. In those cases the grids, the group boxes and Button50 keep whatever the last
        ' single selection set.
        Label130.Text = ""
        Label139.Text = ""
        Label131.Text = ""
        Label137.Text = ""
        Label133.Text = ""
        Label135.Text = ""
        Label141.Text = ""
        Label143.Text = ""
        If ListView2.SelectedItems.Count = 1 Then
            Dim DevLastScan As Integer = 0
            ' More than one device can have the same IP. Each match is processed in turn and every
            ' pass clears the grids first, so the last matching device that has stored rows
            ' decides what the grids show.
            Dim SNMPDevices As SNMP() = SNMPDeviceList
            For Each snmpD As SNMP In SNMPDevices
                If ListView2.SelectedItems(0).Text = snmpD.IP Then
                    ' The filter selects rows whose SR column equals the device IP. Any single
                    ' quote in the IP is doubled so it stays inside the SQL string literal: an IP
                    ' of a'b becomes 'a''b'.
                    Dim ListOfSnmpData As OID() = db.GetOID("(SR = '" & Replace(snmpD.IP, "'", "''") & "')")
                    ' With no stored rows the labels stay blank, the tables are cleared and hidden
                    ' and Button50 is disabled.
                    If ListOfSnmpData.Length > 0 Then
                        ' The Datepc of whichever row GetOID returns first becomes the scan to
                        ' show. The second query adds "and Datepc = <that value>", so rows from
                        ' other scans of the same device never mix into the tables.
                        DevLastScan = ListOfSnmpData(0).Datepc
                        ListOfSnmpData = db.GetOID("(SR = '" & Replace(snmpD.IP, "'", "''") & "') and Datepc = " & DevLastScan)
                        Label130.Text = snmpD.Name
                        Label139.Text = snmpD.Description
                        Label131.Text = snmpD.OIDDescription
                        Label137.Text = snmpD.Location
                        Label133.Text = snmpD.Type
                        Label135.Text = snmpD.Contact
                        Label141.Text = snmpD.Uptime
                        Label143.Text = snmpD.IP
                        ' Button50 is enabled only when the device has stored rows. The empty
                        ' branch below disables it again.
                        Button50.Enabled = True
                        'processor table
                        DatagridviewProcessorSNMP.Rows.Clear()
                        ' Processor rows by fixed OID. Each c from 768 to 832 is an OID suffix,
                        ' and the row number is c - 767, so suffix 768 gives row 1 and 832 gives
                        ' row 65. A row exists only when the ".2.<c>" OID is present or the
                        ' fallback below finds one.
                        For c As Integer = 768 To 832
                            '"c" as the processor number index.
                            Dim processorNO As Integer = 0
                            Dim processorname As String = "" 'blank means no processor
                            Dim processortemp As String = ""
                            Dim processorDataDate As Integer
                            ' Every row of the scan is compared against the four OIDs for this
                            ' suffix. When an OID occurs more than once, the last matching row
                            ' wins. The ".4" OID supplies both the temperature and the row date.
                            For Each SnmpOID As OID In ListOfSnmpData  'scan the oid on this device
                                If SnmpOID.OID = "1.3.6.1.4.1.4413.1.1.1.1.4.13.1.2." & c Then processorNO = c - 767 '1st processor
                                If SnmpOID.OID = "1.3.6.1.4.1.4413.1.1.1.1.4.13.1.3." & c Then processorname = SnmpOID.Value
                                If SnmpOID.OID = "1.3.6.1.4.1.4413.1.1.1.1.4.13.1.4." & c Then processortemp = SnmpOID.Value
                                If SnmpOID.OID = "1.3.6.1.4.1.4413.1.1.1.1.4.13.1.4." & c Then processorDataDate = SnmpOID.Datepc
                            Next
                            ' Fallback when ".2.<c>" is missing. It looks for small suffixes
                            ' instead, with nextIndex = c - 767. For example, c = 770 looks for
                            ' "...13.1.4.3" and "...13.1.3.3", and a hit on the ".4" OID sets the
                            ' row number to 3.
                            If processorNO = 0 Then
                                For Each SnmpOID As OID In ListOfSnmpData  'scan the oid on this device
                                    Dim nextIndex As Integer = c - 767
                                    ' For c = 832, nextIndex is 65. This exit fires on the first
                                    ' element, so that suffix gets no fallback and suffixes 1 to
                                    ' 64 are the only ones tried.
                                    If nextIndex > 64 Then Exit For
                                    If SnmpOID.OID = "1.3.6.1.4.1.4413.1.1.1.1.4.13.1.4." & nextIndex Then processorNO = c - 767
                                    ' The name can come from either the ".3.<c>" or the
                                    ' ".3.<nextIndex>" OID. Whichever appears later in the scan
                                    ' overwrites the other.
                                    If SnmpOID.OID = "1.3.6.1.4.1.4413.1.1.1.1.4.13.1.3." & c Then processorname = SnmpOID.Value
                                    If SnmpOID.OID = "1.3.6.1.4.1.4413.1.1.1.1.4.13.1.3." & nextIndex Then processorname = SnmpOID.Value
                                    If SnmpOID.OID = "1.3.6.1.4.1.4413.1.1.1.1.4.13.1.4." & nextIndex Then processortemp = SnmpOID.Value
                                    If SnmpOID.OID = "1.3.6.1.4.1.4413.1.1.1.1.4.13.1.4." & nextIndex Then processorDataDate = SnmpOID.Datepc
                                Next
                            End If
                            ' processorDataDate holds Unix-epoch seconds, which EpochToDateTime
                            ' turns into the date column. The grid columns are number, name,
                            ' temperature and date.
                            If processorNO <> 0 Then DatagridviewProcessorSNMP.Rows.Add(processorNO, processorname, processortemp, ManagementDate.EpochToDateTime(processorDataDate))
                        Next
                        'Processor by SNMP MIB
                        Dim processorName2 As Integer = 0
                        Dim processorDataDate2 As Integer
                        ' MIB processor suffixes start at 0, unlike the other tables, which start
                        ' at 1. Each num from 0 to 64 is appended to the entry's NewOID.
                        For num As Integer = 0 To 64 Step 1
                            Dim processorname As String = "" 'number
                            Dim processortemp As String = "" 'temperature
                            Dim processorNOText As Integer = 0
                            For Each mibOne As MIB In ListOfMIB
                                If mibOne.Vendor = snmpD.OIDDescription And mibOne.Type = "Processors" Then
                                    For Each SnmpOID As OID In ListOfSnmpData  'scan the oid on this device
                                        ' An "index" entry matches NewOID with num appended, for
                                        ' example NewOID & "3". Its value goes to processorname,
                                        ' and processorNOText counts the hits so that the row is
                                        ' added only when at least one index OID matched.
                                        If mibOne.NewOID & num = SnmpOID.OID And mibOne.Options = "index" Then 'number
                                            processorDataDate2 = SnmpOID.Datepc
                                            processorname = SnmpOID.Value
                                            processorNOText += 1
                                        End If
                                        ' A "name" entry is matched against OldOid exactly, with
                                        ' no suffix. Every num therefore picks up the same value
                                        ' for this column.
                                        If mibOne.OldOid = SnmpOID.OID And mibOne.Options = "name" Then processortemp = SnmpOID.Value
                                    Next
                                End If
                            Next 'mibOne
                            If processorNOText <> 0 Then
                                ' The "name" value fills the second column and the "index" value
                                ' the third. These are the columns the fixed-OID rows use for name
                                ' and temperature.
                                DatagridviewProcessorSNMP.Rows.Add(processorName2, processortemp, processorname, ManagementDate.EpochToDateTime(processorDataDate2))
                                processorName2 += 1
                            End If
                        Next
                        'processor table done
                        If DatagridviewProcessorSNMP.Rows.Count > 0 Then
                            GroupBoxProcessorSNMP.Visible = True
                            ' Each row adds 22 pixels to a base of 50. For example, 3 rows give 3
                            ' * 22 + 50 = 116. The other tables size their boxes the same way.
                            GroupBoxProcessorSNMP.Height = DatagridviewProcessorSNMP.Rows.Count * 22 + 50
                        Else
                            GroupBoxProcessorSNMP.Visible = False
                        End If
                        'MEMORY Table
                        DatagridviewMemorySNMP.Rows.Clear()
                        ' The fixed memory OIDs are scaled by dividing twice by 1000. For example,
                        ' a stored 16000000000 becomes 16000. Values taken from MIB entries below
                        ' are stored unscaled.
                        Dim memoryFree As Decimal = 0
                        Dim memoryUsed As Decimal = 0
                        Dim memoryTotal As Decimal = 0
                        Dim memorySupercacheTotal As Decimal = 0
                        Dim memoryDataDate As Integer = 0
                        ' This value is Nullable so that a MIB "free" reading of zero can be told
                        ' apart from no reading at all. Only a reading that was actually found
                        ' triggers the recomputation of used memory.
                        Dim memoryFreeMib As Decimal? = Nothing
                        For Each SnmpOID As OID In ListOfSnmpData  'scan the oid on this device
                            If SnmpOID.OID = "1.3.6.1.4.1.4413.1.1.1.1.4.2.1.2.0" Then memoryFree = CDec(SnmpOID.Value / 1000 / 1000)
                            If SnmpOID.OID = "1.3.6.1.4.1.4413.1.1.1.1.4.2.1.3.0" Then memoryUsed = CDec(SnmpOID.Value / 1000 / 1000)
                            If SnmpOID.OID = "1.3.6.1.4.1.674.10892.5.4.1100.30.1.5.1" Then memoryTotal = CDec(SnmpOID.Value / 1000 / 1000)
                            If SnmpOID.OID = "1.3.6.1.4.1.674.10892.5.4.1100.30.1.11.1" Then memorySupercacheTotal = CDec(SnmpOID.Value / 1000 / 1000)
                            ' The memory date comes from any of four OIDs, and the last match in
                            ' the scan wins. One of them is read here only for its date.
                            If SnmpOID.OID = "1.3.6.1.4.1.674.10892.5.4.1100.30.1.11.1" Or SnmpOID.OID = "1.3.6.1.4.1.674.10892.5.4.1100.30.1.4.1" Or SnmpOID.OID = "1.3.6.1.4.1.4413.1.1.1.1.4.2.1.2.0" Or SnmpOID.OID = "1.3.6.1.4.1.4413.1.1.1.1.4.2.1.3.0" Then memoryDataDate = SnmpOID.Datepc
                        Next
                        For Each mibOne As MIB In ListOfMIB
                            If mibOne.Vendor = snmpD.OIDDescription And mibOne.Type = "Memory" Then
                                For Each SnmpOID As OID In ListOfSnmpData  'scan the oid on this device
                                    ' A MIB "free" value sets the date only when no fixed OID set
                                    ' one. Later "total" and "free" matches leave an existing date
                                    ' unchanged.
                                    If mibOne.NewOID = SnmpOID.OID And mibOne.Options = "free" Then
                                        If memoryDataDate = 0 Then memoryDataDate = SnmpOID.Datepc
                                        memoryFreeMib = CDec(SnmpOID.Value)
                                    End If
                                    ' A MIB "total" value overwrites memoryFree. From here on,
                                    ' that variable holds the figure shown in the total column.
                                    If mibOne.NewOID = SnmpOID.OID And mibOne.Options = "total" Then
                                        If memoryDataDate = 0 Then memoryDataDate = SnmpOID.Datepc
                                        memoryFree = SnmpOID.Value
                                    End If
                                Next
                            End If
                        Next 'mibOne
                        ' For example, a MIB total of 16000 with a MIB free value of 4000 gives
                        ' used = 16000 - 4000 = 12000.
                        If memoryFreeMib.HasValue Then memoryUsed = memoryFree - memoryFreeMib.Value
                        ' The columns are label, used, total minus used, total and date.
                        ' Continuing the example, the row reads Memory, 12000, 4000, 16000. The
                        ' row is added when either of the first two figures is above zero.
                        If memoryFree > 0 Or memoryUsed > 0 Then DatagridviewMemorySNMP.Rows.Add("Memory", memoryUsed, memoryFree - memoryUsed, memoryFree, ManagementDate.EpochToDateTime(memoryDataDate))
                        ' The second row appears only when the supercache OID reported a positive
                        ' value. It reuses the memory date, and its middle column is supercache
                        ' total minus memoryTotal.
                        If memorySupercacheTotal > 0 Then DatagridviewMemorySNMP.Rows.Add("Memory Supercache", memoryTotal, memorySupercacheTotal - memoryTotal, memorySupercacheTotal, ManagementDate.EpochToDateTime(memoryDataDate))
                        If DatagridviewMemorySNMP.Rows.Count > 0 Then
                            GroupBoxMemorySNMP.Visible = True
                            GroupBoxMemorySNMP.Height = DatagridviewMemorySNMP.Rows.Count * 22 + 50
                        Else
                            GroupBoxMemorySNMP.Visible = False
                        End If
                        'MEMORY Table Done
                        'STORAGE Table
                        DatagridviewStorageSNMP.Rows.Clear()
                        ' Storage suffixes run from 1 to 64. Name, size and used space are read
                        ' from the OIDs ending in ".1.<t>", ".4.<t>" and ".22.<t>", and the date
                        ' comes from the same OID as used space.
                        For t As Integer = 1 To 64
                            Dim storageName As String = ""
                            Dim storageTotal As Decimal = 0
                            Dim storageUsed As Decimal = 0
                            Dim storageDataDate As Integer
                            For Each SnmpOID As OID In ListOfSnmpData  'scan the oid on this device
                                If SnmpOID.OID = "1.3.6.1.4.1.4413.1.1.1.1.4.4.1.1." & t Then storageName = SnmpOID.Value
                                ' The size and used figures from fixed OIDs are divided twice by
                                ' 1000, for example 500000000000 becomes 500000. MIB "total" and
                                ' "used" values below are taken unscaled.
                                If SnmpOID.OID = "1.3.6.1.4.1.4413.1.1.1.1.4.4.1.4." & t Then storageTotal = CDec(SnmpOID.Value / 1000 / 1000)
                                If SnmpOID.OID = "1.3.6.1.4.1.4413.1.1.1.1.4.4.1.22." & t Then storageUsed = CDec(SnmpOID.Value / 1000 / 1000)
                                If SnmpOID.OID = "1.3.6.1.4.1.4413.1.1.1.1.4.4.1.22." & t Then storageDataDate = SnmpOID.Datepc
                            Next
                            ' The MIB pass runs after the built-in OIDs, so its matches overwrite
                            ' them. NewOID is a prefix: with index t the match is NewOID & t.
                            For Each mibOne As MIB In ListOfMIB
                                If mibOne.Vendor = snmpD.OIDDescription And mibOne.Type = "Storage" Then
                                    For Each SnmpOID As OID In ListOfSnmpData  'scan the oid on this device
                                        If mibOne.NewOID & t = SnmpOID.OID And mibOne.Options = "name" Then
                                            If storageDataDate = 0 Then storageDataDate = SnmpOID.Datepc
                                            storageName = SnmpOID.Value
                                        End If
                                        If mibOne.NewOID & t = SnmpOID.OID And mibOne.Options = "total" Then
                                            If storageDataDate = 0 Then storageDataDate = SnmpOID.Datepc
                                            storageTotal = SnmpOID.Value
                                        End If
                                        If mibOne.NewOID & t = SnmpOID.OID And mibOne.Options = "used" Then
                                            If storageDataDate = 0 Then storageDataDate = SnmpOID.Datepc
                                            storageUsed = SnmpOID.Value
                                        End If
                                    Next
                                End If
                            Next 'mibOne
                            ' A row needs a positive size and a name that starts with "Physical"
                            ' or contains "/dev". For example, a size of 500 with 120 used shows
                            ' 500, 120 and 380, since the last figure is size minus used.
                            If (storageTotal > 0) And (storageName.StartsWith("Physical") Or storageName.Contains("/dev")) Then DatagridviewStorageSNMP.Rows.Add(storageName, storageTotal, storageUsed, storageTotal - storageUsed, ManagementDate.EpochToDateTime(storageDataDate))
                        Next
                        If DatagridviewStorageSNMP.Rows.Count > 0 Then
                            GroupBoxStorageSNMP.Visible = True
                            GroupBoxStorageSNMP.Height = DatagridviewStorageSNMP.Rows.Count * 22 + 50
                        Else
                            GroupBoxStorageSNMP.Visible = False
                        End If
                        'STORAGE Table Done
                        'NETWORK Table
                        DatagridviewNetworkSNMP.Rows.Clear()
                        ' Network suffixes run from 1 to 256. Each suffix is one candidate
                        ' interface row, built from nine values plus a date.
                        For t As Integer = 1 To 256
                            Dim networkInterfaceNO As String = ""    'interface number eg 16777316
                            Dim netwoprIndex As Integer = 0
                            Dim networkInterfaceType As String = ""  'Type eg physical
                            Dim networkInterfaceStatus As String = ""  'state
                            Dim networkInterfaceLast As String = ""  'laststate
                            Dim networkInterfaceAddress As String = ""  'MAC
                            ' When neither a fixed OID nor a MIB "admin" entry supplies a value,
                            ' the admin status column shows 2.
                            Dim networkadminStatus As Integer = 2  'down
                            Dim networkInterfaceLastbit As String = ""  'lastbit
                            Dim networkInterfaceNextbit As String = ""  'nextbit
                            Dim networkDataDate As Integer
                            For Each SnmpOID As OID In ListOfSnmpData  'scan the oid on this device
                                If SnmpOID.OID = "1.3.6.1.4.1.4413.1.1.43.1.8.1.2." & t Then networkInterfaceNO = SnmpOID.Value
                                ' The index and admin-status values go through CInt. A stored
                                ' value that is not numeric makes the conversion throw, which ends
                                ' the handler before the remaining tables are built.
                                If SnmpOID.OID = "1.3.6.1.2.1.2.2.1.1." & t Then netwoprIndex = CInt(SnmpOID.Value)
                                If SnmpOID.OID = "1.3.6.1.2.1.2.2.1.3." & t Then networkInterfaceType = SnmpOID.Value
                                If SnmpOID.OID = "1.3.6.1.4.1.4413.1.1.43.1.8.1.5." & t Then networkInterfaceStatus = SnmpOID.Value
                                If SnmpOID.OID = "1.3.6.1.4.1.4413.1.1.43.1.8.1.6." & t Then networkInterfaceLast = SnmpOID.Value
                                If SnmpOID.OID = "1.3.6.1.4.1.4413.1.1.43.1.8.1.7." & t Then networkInterfaceAddress = SnmpOID.Value
                                If SnmpOID.OID = "1.3.6.1.2.1.2.2.1.7." & t Then networkadminStatus = CInt(SnmpOID.Value)
                                If SnmpOID.OID = "1.3.6.1.4.1.4413.1.1.43.1.8.1.16." & t Then networkInterfaceLastbit = SnmpOID.Value
                                If SnmpOID.OID = "1.3.6.1.4.1.4413.1.1.43.1.8.1.17." & t Then networkInterfaceNextbit = SnmpOID.Value
                                ' The interface date comes from the same OID as the address. MIB
                                ' matches fill it only while it is still 0.
                                If SnmpOID.OID = "1.3.6.1.4.1.4413.1.1.43.1.8.1.7." & t Then networkDataDate = SnmpOID.Datepc
                            Next
                            For Each mibOne As MIB In ListOfMIB
                                If mibOne.Vendor = snmpD.OIDDescription And mibOne.Type = "Network" Then
                                    For Each SnmpOID As OID In ListOfSnmpData  'scan the oid on this device
                                        ' Each MIB Options value maps to one column: name, type,
                                        ' status, laststate, address, admin, lastbit or nextbit. A
                                        ' later matching row overwrites an earlier one for the
                                        ' same option.
                                        If mibOne.NewOID & t = SnmpOID.OID And mibOne.Options = "name" Then
                                            If networkDataDate = 0 Then networkDataDate = SnmpOID.Datepc
                                            networkInterfaceNO = SnmpOID.Value
                                        End If
                                        If mibOne.NewOID & t = SnmpOID.OID And mibOne.Options = "type" Then
                                            If networkDataDate = 0 Then networkDataDate = SnmpOID.Datepc
                                            networkInterfaceType = SnmpOID.Value
                                        End If
                                        If mibOne.NewOID & t = SnmpOID.OID And mibOne.Options = "status" Then
                                            If networkDataDate = 0 Then networkDataDate = SnmpOID.Datepc
                                            networkInterfaceStatus = SnmpOID.Value
                                        End If
                                        If mibOne.NewOID & t = SnmpOID.OID And mibOne.Options = "laststate" Then
                                            If networkDataDate = 0 Then networkDataDate = SnmpOID.Datepc
                                            networkInterfaceLast = SnmpOID.Value
                                        End If
                                        If mibOne.NewOID & t = SnmpOID.OID And mibOne.Options = "address" Then
                                            If networkDataDate = 0 Then networkDataDate = SnmpOID.Datepc
                                            networkInterfaceAddress = SnmpOID.Value
                                        End If
                                        If mibOne.NewOID & t = SnmpOID.OID And mibOne.Options = "admin" Then
                                            If networkDataDate = 0 Then networkDataDate = SnmpOID.Datepc
                                            networkadminStatus = SnmpOID.Value
                                        End If
                                        If mibOne.NewOID & t = SnmpOID.OID And mibOne.Options = "lastbit" Then
                                            If networkDataDate = 0 Then networkDataDate = SnmpOID.Datepc
                                            networkInterfaceLastbit = SnmpOID.Value
                                        End If
                                        If mibOne.NewOID & t = SnmpOID.OID And mibOne.Options = "nextbit" Then
                                            If networkDataDate = 0 Then networkDataDate = SnmpOID.Datepc
                                            networkInterfaceNextbit = SnmpOID.Value
                                        End If
                                    Next
                                End If
                            Next 'mibOne
                            ' A row is added only when an interface type was found. A type that is
                            ' not numeric text is shown as it was read.
                            Dim networkTypeNumber As Integer
                            ' Numeric type text is passed through InterfaceType and that result is
                            ' displayed. Either way the columns are index, name, type, status,
                            ' last state, address, admin status, last bit, next bit and date.
                            If networkInterfaceType.Length > 0 Then DatagridviewNetworkSNMP.Rows.Add(netwoprIndex, networkInterfaceNO, If(Integer.TryParse(networkInterfaceType, networkTypeNumber), CObj(InterfaceType(networkTypeNumber)), networkInterfaceType), networkInterfaceStatus, networkInterfaceLast, networkInterfaceAddress,
                                                                                                     networkadminStatus, networkInterfaceLastbit, networkInterfaceNextbit, ManagementDate.EpochToDateTime(networkDataDate))
                        Next
                        If DatagridviewNetworkSNMP.Rows.Count > 0 Then
                            ' This table toggles the grid's own visibility as well as its group
                            ' box. The other tables toggle only the box.
                            DatagridviewNetworkSNMP.Visible = True
                            GroupBoxNetworkSNMP.Visible = True
                            GroupBoxNetworkSNMP.Height = DatagridviewNetworkSNMP.Rows.Count * 22 + 50
                        Else
                            DatagridviewNetworkSNMP.Visible = False
                            GroupBoxNetworkSNMP.Visible = False
                        End If
                        'NETWORK Table Done
                        'FAN Table
                        DatagridviewFanSNMP.Rows.Clear()
                        ' Fan suffixes run from 1 to 8. Fixed-OID values are divided twice by
                        ' 1000, while MIB "type" and "temperature" values overwrite them unscaled.
                        For t As Integer = 1 To 8
                            Dim fanRPM As Decimal = 0
                            Dim fanCurrent As Decimal = 0
                            Dim fanDataDate As Integer
                            For Each SnmpOID As OID In ListOfSnmpData  'scan the oid on this device
                                If SnmpOID.OID = "1.3.6.1.4.1.4413.1.1.1.1.4.10.1.16." & t Then fanRPM = CDec(SnmpOID.Value / 1000 / 1000)
                                If SnmpOID.OID = "1.3.6.1.4.1.674.10892.5.4.700.12.1.16." & t Then fanCurrent = CDec(SnmpOID.Value / 1000 / 1000)
                                ' Only the second fixed fan OID sets the date. When the row's data
                                ' comes only from the first OID, the date stays as it was unless a
                                ' MIB match sets it.
                                If SnmpOID.OID = "1.3.6.1.4.1.674.10892.5.4.700.12.1.16." & t Then fanDataDate = SnmpOID.Datepc
                            Next 'SnmpOID
                            For Each mibOne As MIB In ListOfMIB
                                If mibOne.Vendor = snmpD.OIDDescription And mibOne.Type = "Fan" Then
                                    For Each SnmpOID As OID In ListOfSnmpData  'scan the oid on this device
                                        If mibOne.NewOID & t = SnmpOID.OID And mibOne.Options = "type" Then
                                            If fanDataDate = 0 Then fanDataDate = SnmpOID.Datepc
                                            fanRPM = SnmpOID.Value
                                        End If
                                        If mibOne.NewOID & t = SnmpOID.OID And mibOne.Options = "temperature" Then
                                            If fanDataDate = 0 Then fanDataDate = SnmpOID.Datepc
                                            fanCurrent = SnmpOID.Value
                                        End If
                                    Next 'SnmpOID
                                End If
                            Next 'mibOne
                            ' An index gets a row only when it has a non-zero value and the RPM is
                            ' not exactly -1.
                            If (fanRPM <> 0 Or fanCurrent <> 0) And Not fanRPM = "-1" Then DatagridviewFanSNMP.Rows.Add(fanRPM, fanCurrent, ManagementDate.EpochToDateTime(fanDataDate))
                        Next
                        If DatagridviewFanSNMP.Rows.Count > 0 Then
                            GroupBoxFanSNMP.Visible = True
                            GroupBoxFanSNMP.Height = DatagridviewFanSNMP.Rows.Count * 22 + 50
                        Else
                            GroupBoxFanSNMP.Visible = False
                        End If
                        'FAN Table Done
                        'Printer Supplies Table
                        DatagridviewPrinterSNMP.Rows.Clear()
                        ' Printer supply suffixes run from 1 to 8. The unit starts as the text
                        ' "NULL", which acts as a marker that keeps the row out of the grid until
                        ' something replaces it.
                        For c As Integer = 1 To 8
                            Dim printerSuppliesName As String = "" 'blank means no printerSupplies
                            Dim printerSuppliesUnit As String = "NULL"
                            Dim printerSuppliesValue As Decimal = 0
                            Dim printerSuppliesDataDate As Integer
                            For Each SnmpOID As OID In ListOfSnmpData  'scan the oid on this device
                                If SnmpOID.OID = "1.3.6.1.4.1.4413.1.1.1.1.4.15.1.2." & c Then printerSuppliesName = SnmpOID.Value
                                ' The test runs on every row of the scan. Once the name equals one
                                ' of the listed supply names, the unit becomes empty text, which
                                ' replaces the "NULL" marker and lets the row be added.
                                If printerSuppliesName = "cartridge" Or printerSuppliesName = "toner cartridge" Or printerSuppliesName = "drum" Or printerSuppliesName = "toner collection unit" And
                                        printerSuppliesName <> "NULL" Then printerSuppliesUnit = "" 'hide the total if printer supplies is not storage.
                                ' The level is converted with CDec and its row supplies the date.
                                ' A MIB "levelCurrent" match replaces the level, and a MIB "type"
                                ' match replaces the unit, which also clears the marker.
                                If SnmpOID.OID = "1.3.6.1.4.1.4413.1.1.1.1.4.15.1.4." & c Then
                                    printerSuppliesDataDate = SnmpOID.Datepc
                                    printerSuppliesValue = CDec(SnmpOID.Value)
                                End If
                            Next 'SnmpOID
                            For Each mibOne As MIB In ListOfMIB
                                If mibOne.Vendor = snmpD.OIDDescription And mibOne.Type = "PrinterSupplies" Then
                                    For Each SnmpOID As OID In ListOfSnmpData  'scan the oid on this device
                                        If mibOne.NewOID & c = SnmpOID.OID And mibOne.Options = "name" Then
                                            If printerSuppliesDataDate = 0 Then printerSuppliesDataDate = SnmpOID.Datepc
                                            printerSuppliesName = SnmpOID.Value
                                        End If
                                        If mibOne.NewOID & c = SnmpOID.OID And mibOne.Options = "type" Then
                                            If printerSuppliesDataDate = 0 Then printerSuppliesDataDate = SnmpOID.Datepc
                                            printerSuppliesUnit = SnmpOID.Value
                                        End If
                                        If mibOne.NewOID & c = SnmpOID.OID And mibOne.Options = "levelCurrent" Then
                                            If printerSuppliesDataDate = 0 Then printerSuppliesDataDate = SnmpOID.Datepc
                                            printerSuppliesValue = CDec(SnmpOID.Value)
                                        End If
                                    Next 'SnmpOID
                                End If
                            Next 'mibOne
                            ' The row goes into the grid only when the unit no longer holds the
                            ' "NULL" marker. The columns are name, unit, level and date.
                            If printerSuppliesValue.ToString.Length > 0 And Not printerSuppliesUnit = "NULL" Then DatagridviewPrinterSNMP.Rows.Add(printerSuppliesName, printerSuppliesUnit, printerSuppliesValue, ManagementDate.EpochToDateTime(printerSuppliesDataDate))
                        Next
                        If DatagridviewPrinterSNMP.Rows.Count > 0 Then
                            GroupBoxPrinterSuppliesSNMP.Visible = True
                            GroupBoxPrinterSuppliesSNMP.Height = DatagridviewPrinterSNMP.Rows.Count * 22 + 50
                        Else
                            GroupBoxPrinterSuppliesSNMP.Visible = False
                        End If
                        'Printer Supplies Table Done
                        'Temperature Table
                        DatagridviewTemperatureSNMP.Rows.Clear()
                        ' Temperature suffixes run from 1 to 32. The first column is text from the
                        ' ".3.<t>" OID, and the other two are numbers converted with CDec.
                        For t As Integer = 1 To 32
                            Dim TempCurrent As String = ""
                            Dim TempCapability As Decimal = 0
                            Dim TempUnit As Decimal = 0
                            Dim DataDate As Integer
                            For Each SnmpOID As OID In ListOfSnmpData  'scan the oid on this device
                                If SnmpOID.OID = "1.3.6.1.4.1.4413.1.1.1.1.4.14.1.3." & t Then TempCurrent = SnmpOID.Value
                                If SnmpOID.OID = "1.3.6.1.4.1.4413.1.1.1.1.4.14.1.5." & t Then TempCapability = CDec(SnmpOID.Value)
                                If SnmpOID.OID = "1.3.6.1.4.1.674.10892.1.1.10.2.1.9." & t Then TempUnit = CDec(SnmpOID.Value)
                                ' The date comes from the ".5.<t>" OID, the same OID that supplies
                                ' the value which must be positive for a row to appear.
                                If SnmpOID.OID = "1.3.6.1.4.1.4413.1.1.1.1.4.14.1.5." & t Then
                                    DataDate = SnmpOID.Datepc
                                End If
                            Next 'SnmpOID
                            ' A MIB "name" entry fills the first column, "type" the second and
                            ' "temperature" the third. Any of them sets the date only while it is
                            ' still 0.
                            For Each mibOne As MIB In ListOfMIB
                                If mibOne.Vendor = snmpD.OIDDescription And mibOne.Type = "Temperature" Then
                                    For Each SnmpOID As OID In ListOfSnmpData  'scan the oid on this device
                                        If mibOne.NewOID & t = SnmpOID.OID And mibOne.Options = "name" Then
                                            If DataDate = 0 Then DataDate = SnmpOID.Datepc
                                            TempCurrent = SnmpOID.Value
                                        End If
                                        If mibOne.NewOID & t = SnmpOID.OID And mibOne.Options = "type" Then
                                            If DataDate = 0 Then DataDate = SnmpOID.Datepc
                                            TempCapability = SnmpOID.Value
                                        End If
                                        If mibOne.NewOID & t = SnmpOID.OID And mibOne.Options = "temperature" Then
                                            If DataDate = 0 Then DataDate = SnmpOID.Datepc
                                            TempUnit = SnmpOID.Value
                                        End If
                                    Next 'SnmpOID
                                End If
                            Next 'mibOne
                            ' A suffix is shown only when the second value is above zero, whether
                            ' it came from the fixed OID or from a MIB "type" entry.
                            If TempCapability > 0 Then DatagridviewTemperatureSNMP.Rows.Add(TempCurrent, TempCapability, TempUnit, ManagementDate.EpochToDateTime(DataDate))
                        Next
                        If DatagridviewTemperatureSNMP.Rows.Count > 0 Then
                            GroupBoxTemperatureSNMP.Visible = True
                            GroupBoxTemperatureSNMP.Height = DatagridviewTemperatureSNMP.Rows.Count * 22 + 50
                        Else
                            GroupBoxTemperatureSNMP.Visible = False
                        End If
                    Else
                        ' With no stored rows for the device, every grid is emptied and every
                        ' group box hidden. The labels were already cleared at the top of the
                        ' handler.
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
