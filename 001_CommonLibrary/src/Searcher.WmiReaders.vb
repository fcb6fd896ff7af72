Imports System.Management
Imports System.Net
Imports System.Runtime.InteropServices
Imports CommonLibrary.ITAssetTool.DataType

''' <summary>
''' The WMI readers that clsWMI calls and no other piece holds. The "_new" forms query a host
''' through the WMI locator, as the other "_new" readers do; the forms without arguments read this
''' machine through the same readers.
''' </summary>
Partial Public Class Searcher

#Region "Names"
    Friend Const a_Vacio As String = ""
    Friend Const w_Management As String = "WbemScripting.SWbemLocator"
    Friend Const b_Cimv2 As String = "root\cimv2"
    Friend Const w_Authority As String = "ntlmdomain:"
    Friend Const a_Querys As String = "SELECT * FROM "
    Friend Const u_Display As String = "Win32_VideoController"
    Friend Const u_Startup As String = "Win32_StartupCommand"
    Friend Const WmiComp As String = "winmgmts:\\"
    Friend Const Win32Dc As String = "."
    Friend Const AND_DISPLAYS As String = "\root\cimv2"
    Friend Const s_Win32s_Service As String = "SELECT * FROM Win32_Service"
    Friend Const w_Name As String = "Name"
    Friend Const o_DisplayName As String = "DisplayName"
    Friend Const p_PathName As String = "PathName"
    Friend Const a_Service_s_StartName As String = "StartName"
    Friend Const a_Service_State As String = "State"
    Friend Const x_Excel As String = "Excel.Application\CurVer"
    Friend Const REGISTRY_RUN As String = "SOFTWARE\Microsoft\Windows\CurrentVersion\Run"
    Friend Const STR_G As String = "group"
    Friend Const STR_GROUP As String = "Members"
#End Region

    <DllImport("advapi32.dll", SetLastError:=True, CharSet:=CharSet.Unicode)>
    Private Shared Function LogonUser(lpszUsername As String, lpszDomain As String, lpszPassword As String, dwLogonType As Integer, dwLogonProvider As Integer, ByRef phToken As IntPtr) As Boolean
    End Function

    ''' <summary>Name of this machine, as the local WMI monikers need it.</summary>
    Private Shared Function GetNumCart() As String
        Return Environment.MachineName
    End Function

    ''' <summary>A byte count as text in the largest whole unit ("2 GB"); any other value as its text.</summary>
    Private Shared Function BytesToString(value As Object) As String
        If value Is Nothing OrElse IsDBNull(value) Then Return Nothing
        If Not IsNumeric(value) Then Return value.ToString()
        Dim size As Double = CDbl(value)
        Dim units() As String = {"B", "KB", "MB", "GB", "TB"}
        Dim u As Integer = 0
        While size >= 1024 AndAlso u < units.Length - 1
            size /= 1024
            u += 1
        End While
        Return Math.Round(size, 0) & " " & units(u)
    End Function

    ''' <summary>Connects to root\cimv2 of a host the way the other "_new" readers do.</summary>
    Private Shared Function ConnectWmi(Host As String, user As String, password As String, dominio As String) As Object
        Dim locator As Object = CreateObject(w_Management)
        If Dns.GetHostName().ToUpper = Host.ToUpper Then
            user = String.Empty
            password = String.Empty
        End If
        If user = String.Empty Then Return locator.ConnectServer(Host)
        Return locator.ConnectServer(Host, b_Cimv2, user, password, "", w_Authority + dominio)
    End Function

    Private Shared Function WmiDate(value As Object) As DateTime
        Dim time() As String = value.ToString.Split(".")
        Return DateTime.ParseExact(time(0), "yyyyMMddHHmmss", New Globalization.CultureInfo("en-US"))
    End Function

    Public Shared Function GetOperatingSystem_New(Host As String, user As String, password As String, dominio As String, key As Object) As ZALVAVIAOperatingSystem
        For Each os In ConnectWmi(Host, user, password, dominio).ExecQuery("Select * from Win32_OperatingSystem")
            Return New ZALVAVIAOperatingSystem(0, os.Caption, os.Version, If(key, ""), os.WindowsDirectory, os.OSArchitecture)
        Next
        Return Nothing
    End Function

    Public Shared Function GeServicesNew(Host As String, user As String, password As String, dominio As String) As List(Of Service)
        Dim list As New List(Of Service)
        Dim now_ As Date = DateTime.Now
        For Each s In ConnectWmi(Host, user, password, dominio).ExecQuery(s_Win32s_Service)
            list.Add(New Service(0, s.Name, s.Description, s.Started, s.Caption, s.StartMode, now_))
        Next
        Return list
    End Function

    Public Shared Function GetResolutionNew(Host As String, user As String, password As String, dominio As String) As String
        For Each v In ConnectWmi(Host, user, password, dominio).ExecQuery(a_Querys & u_Display)
            If v.CurrentHorizontalResolution IsNot Nothing Then Return v.CurrentHorizontalResolution & "x" & v.CurrentVerticalResolution
        Next
        Return ITAssetTool.ColumnsValues_para.Value_Sconosciuto
    End Function

    Public Shared Function GetProcess_new(Host As String, user As String, password As String, dominio As String) As List(Of ZALVAVIAProcess)
        Dim list As New List(Of ZALVAVIAProcess)
        Dim now_ As Integer = ManagementDate.DateTimeToEpoch(Now)
        For Each p In ConnectWmi(Host, user, password, dominio).ExecQuery("Select * from Win32_Process")
            ' WorkingSetSize is in bytes; the record keeps KB so that it fits its Int32.
            list.Add(New ZALVAVIAProcess(0, p.Name, CLng(p.WorkingSetSize) \ 1024, now_))
        Next
        Return list
    End Function

    Public Shared Function GetSoftware_new2(Host As String, user As String, password As String, dominio As String) As List(Of Software)
        Dim list As New List(Of Software)
        For Each p In ConnectWmi(Host, user, password, dominio).ExecQuery("Select * from Win32_Product")
            list.Add(New Software(If(p.Name, ""), If(p.Version, ""), If(p.Vendor, ""), If(p.IdentifyingNumber, ""), True))
        Next
        Return list
    End Function

    Public Shared Function GetNotebook_new(Host As String, user As String, password As String, dominio As String)
        For Each objItem In ConnectWmi(Host, user, password, dominio).ExecQuery("Select * from Win32_SystemEnclosure")
            Try
                For Each chassis In objItem.ChassisTypes
                    If chassis = 8 Or chassis = 9 Or chassis = 10 Or chassis = 14 Then Return True
                Next
            Catch ex As Exception
            End Try
        Next
        Return False
    End Function

    Public Shared Function GetSerialNumberBios_new(Host As String, user As String, password As String, dominio As String) As String
        For Each b In ConnectWmi(Host, user, password, dominio).ExecQuery("Select * from Win32_BIOS")
            Return Trim(CStr(b.SerialNumber))
        Next
        Return ""
    End Function

    ''' <summary>The BIOS release date as an epoch number, -1 when the host has none.</summary>
    Public Shared Function GetPurchaseDate_new(Host As String, user As String, password As String, dominio As String) As Integer
        For Each b In ConnectWmi(Host, user, password, dominio).ExecQuery("Select * from Win32_BIOS")
            Return ManagementDate.DateTimeToEpoch(WmiDate(b.ReleaseDate))
        Next
        Return -1
    End Function

    Public Shared Function GetDisplay_new(Host As String, user As String, password As String, dominio As String) As List(Of Display)
        Dim list As New List(Of Display)
        For Each row In ConnectWmi(Host, user, password, dominio).ExecQuery(a_Querys & u_Display)
            Dim display As New Display(Nothing, BytesToString(row.Name), BytesToString(row.VideoProcessor), BytesToString(row.AdapterRAM), Nothing, Nothing, DateTime.Now)
            If display.Name <> Nothing Then list.Add(display)
        Next
        Return list
    End Function

    Public Shared Function GetDiskPhisical_new(Host As String, user As String, password As String, dominio As String) As List(Of PhysicalDisk)
        Dim list As New List(Of PhysicalDisk)
        For Each d In ConnectWmi(Host, user, password, dominio).ExecQuery("Select * from Win32_DiskDrive")
            list.Add(New PhysicalDisk(0, d.DeviceID, d.Caption, d.MediaType, Trim(CStr(If(d.SerialNumber, ""))), d.FirmwareRevision, d.Size, DateTime.Now))
        Next
        Return list
    End Function

    Public Shared Function GetDisk_new(Host As String, user As String, password As String, dominio As String) As List(Of Disk)
        Dim list As New List(Of Disk)
        ' DriveType 3 is a local disk.
        For Each d In ConnectWmi(Host, user, password, dominio).ExecQuery("Select * from Win32_LogicalDisk WHERE DriveType = 3")
            list.Add(New Disk(0, d.Caption, d.Size, d.FreeSpace, DateTime.Now))
        Next
        Return list
    End Function

    Public Shared Function GetProcessor_new(Host As String, user As String, password As String, dominio As String) As List(Of Processor)
        Dim list As New List(Of Processor)
        For Each p In ConnectWmi(Host, user, password, dominio).ExecQuery("Select * from Win32_Processor")
            list.Add(New Processor(p.ProcessorId, p.Name, p.Availability, p.Architecture, p.CpuStatus, p.CurrentClockSpeed, p.MaxClockSpeed, p.L2CacheSize, DateTime.Now))
        Next
        Return list
    End Function

    Public Shared Function GetPrinter_New(Host As String, user As String, password As String, dominio As String) As List(Of Printer)
        Dim list As New List(Of Printer)
        For Each p In ConnectWmi(Host, user, password, dominio).ExecQuery("Select * from Win32_Printer")
            list.Add(New Printer(0, p.PortName, "", p.DriverName, p.Name, p.ShareName, p.DriverName, p.ServerName, p.Network, p.Local, DateTime.Now) With {
                     .Description = p.Description, .Location = p.Location, .Status = p.Status, .DefaultA = p.Default})
        Next
        Return list
    End Function

#Region "This machine"
    Public Shared Function GetOperatingSystem(key As Object) As ZALVAVIAOperatingSystem
        Return GetOperatingSystem_New(GetNumCart(), "", "", "", key)
    End Function
    Public Shared Function GetProcess() As List(Of ZALVAVIAProcess)
        Return GetProcess_new(GetNumCart(), "", "", "")
    End Function
    Public Shared Function GetComputer() As Computer
        Return GetComputer_new(GetNumCart(), "", "", "", "", "", GetOfficeVersion(), GetResolution(), GetMonitorSize(), GetNotebook())
    End Function
    Public Shared Function GetSoftware() As List(Of Software)
        Return GetSoftware_new2(GetNumCart(), "", "", "")
    End Function
    Public Shared Function GetUser() As ZALVAVIAUser
        Return GetUser_new(GetNumCart(), "", "", "")
    End Function
    Public Shared Function GetDisk() As List(Of Disk)
        Return GetDisk_new(GetNumCart(), "", "", "")
    End Function
    Public Shared Function GetDiskPhysical() As List(Of PhysicalDisk)
        Return GetDiskPhisical_new(GetNumCart(), "", "", "")
    End Function
    Public Shared Function GetProcessor() As List(Of Processor)
        Return GetProcessor_new(GetNumCart(), "", "", "")
    End Function
    Public Shared Function GetVideo() As List(Of Video)
        Return GetVideo_new(GetNumCart(), "", "", "")
    End Function
    Public Shared Function GetPrinter() As List(Of Printer)
        Return GetPrinter_New(GetNumCart(), "", "", "")
    End Function
    Public Shared Function GetOfficeVersion() As String
        Return GetOfficeVersionNew()
    End Function
    Public Shared Function GetResolution() As String
        Return GetResolutionNew(GetNumCart(), "", "", "")
    End Function
    Public Shared Function GetNetwork() As List(Of Network)
        Return GetNetwork_New(GetNumCart())
    End Function
    Public Shared Function GetPurchaseDate() As Integer
        Return GetPurchaseDate_new(GetNumCart(), "", "", "")
    End Function
    Public Shared Function GetShare() As List(Of Share)
        Return GetShare_new(GetNumCart(), "", "", "")
    End Function
#End Region

End Class
