' Collects inventory data from WMI and the registry: network adapter settings, the Excel/Office
' version, services, display adapters and startup entries, on the local machine or a remote host.
' The remote-capable methods share one pattern. When the host equals the local DNS host name, the
' credentials are dropped and ConnectServer is called with the host alone; otherwise user,
' password and domain are passed. For remote registry reads, the original credentials go to
' LogonUser, the returned token drives impersonation, and the remote hive is opened inside that
' scope. Building each result object sits in its own Try, so a row that throws there is skipped
' and the rest of the list is kept.
Option Strict Off

Imports CommonLibrary.ITAssetTool
Imports CommonLibrary.ITAssetTool.DataType
Imports Microsoft.Win32
Imports System.Management
Imports System.Net
Imports System.Security.Principal

Partial Public Class Searcher
  Implements IDisposable

  ''' <summary>
  ''' Closes the token LogonUser returns; it is called right after impersonation begins, so the
  ''' handle is not held for the rest of the method.
  ''' </summary>
  Private Declare Function CloseLogonToken Lib "kernel32.dll" Alias "CloseHandle" (ByVal hObject As IntPtr) As Boolean

#Region "Network"

  ''' <summary>
  ''' Builds one Network per Win32_NetworkAdapterConfiguration row on the host. For IPAddress,
  ''' DNSServerSearchOrder and IPSubnet, only the first entry containing Convert.db_Hex is kept. All
  ''' DefaultIPGateway entries are joined with semicolons, so gateways A and B become "A;B". If one
  ''' of these array properties is null, the late-bound For Each throws and the Catch drops that
  ''' adapter.
  ''' </summary>
  Public Shared Function GetNetwork_New(Optional host As String = "", Optional user As String = "",
                                        Optional password As String = "", Optional dominio As String = "")
    Dim objWMIService = CreateObject(w_Management, a_Vacio)
    Dim objService
    Dim colItems
    Dim networks As New List(Of ITAssetTool.DataType.Network)
    Dim objItem

    ' The ToUpper comparison makes the local-host check case-insensitive; a match forces the
    ' credential-less ConnectServer branch below.
    If Dns.GetHostName().ToUpper() = host.ToUpper() Then

      user = a_Vacio
      password = a_Vacio

    End If

    If user = a_Vacio Then
      objService = objWMIService.ConnectServer(host)

    Else
      objService = objWMIService.ConnectServer(host, b_Cimv2, user, password, w_Keynotification, w_Authority & dominio)
    End If

    colItems = objService.ExecQuery("SELECT * FROM Win32_NetworkAdapterConfiguration")

    Dim e1 = DateTime.Now

    For Each objItem In colItems

      Try
        Dim index As String = a_Vacio
        Dim description As String = a_Vacio
        Dim ipv4 As String = a_Vacio
        Dim ipv6 As String = a_Vacio

        ' The matching IPAddress entry lands in description, the DNS server entry in ipv4 and the
        ' subnet entry in ipv6; the Network constructor receives them in that order.
        For Each registro In objItem.ipaddress
          If registro.ToString().Contains(Convert.db_Hex) Then

            description = registro
            Exit For

          End If
        Next

        For Each registro In objItem.DNSServerSearchOrder
          If registro.ToString().Contains(Convert.db_Hex) Then

            ipv4 = registro
            Exit For

          End If
        Next

        For Each registro In objItem.IPSubnet
          If registro.ToString().Contains(Convert.db_Hex) Then

            ipv6 = registro
            Exit For

          End If
        Next

        For Each registro In objItem.DefaultIPGateway
          If index.Length = 0 Then

            index = registro

          Else

            index = index & ";" & registro

          End If
        Next

        ' Arguments in order: adapter description, DHCP server, MAC, the three filtered values,
        ' the joined gateway list and IPEnabled.
        Dim network As New Network(objItem.Description, objItem.DHCPServer, objItem.MacAddress, description, ipv4, ipv6, index, objItem.IPEnabled)

        networks.Add(network)
      Catch ex As Exception

      End Try

    Next

    Return networks
  End Function

  ''' <summary>
  ''' Returns the default value of the x_Excel key under HKEY_CLASSES_ROOT. With an empty host, it
  ''' reads the local hive and returns the raw value unmapped. Otherwise it reads the remote hive's
  ''' 32-bit view and maps the value to an Office name. Any failure in the remote read leaves the
  ''' result at a_Vacio.
  ''' </summary>
  Public Shared Function GetOfficeVersionNew(Optional host As String = "", Optional user As String = "",
                                        Optional password As String = "", Optional dominio As String = "")

    Dim classType = Registry.ClassesRoot

    Dim office_version = a_Vacio

    If host.Length = 0 Then

      classType = classType.OpenSubKey(x_Excel)
      office_version = classType.GetValue(a_Vacio)

    Else

      Dim objWMIService = CreateObject(w_Management, a_Vacio)

      ' The originals are kept because user and password may be cleared below for the local case,
      ' while LogonUser still needs them.
      Dim o_user = user
      Dim o_Password = password

      If Dns.GetHostName().ToUpper() = host.ToUpper() Then

        user = a_Vacio
        password = a_Vacio

      End If

      Dim objService

      If user = a_Vacio Then

        objService = objWMIService.ConnectServer(host)
      Else

        objService = objWMIService.ConnectServer(host, b_Cimv2, user, password, w_Keynotification, w_Authority & dominio)

      End If

      Dim token As IntPtr = New IntPtr(0)
      LogonUser(o_user, dominio, o_Password, 9, 3, token)

      ' The remote registry is opened under the impersonated account when the logon succeeds, and
      ' impersonation ends at End Using.
      Using impersonatedUser As WindowsImpersonationContext = If(token = IntPtr.Zero, Nothing, New WindowsIdentity(token).Impersonate())
        ' The token is released once Impersonate has returned; impersonation itself lasts until
        ' the enclosing Using ends, and a Nothing context is simply not disposed.
        If token <> IntPtr.Zero Then CloseLogonToken(token)

        Try

          Using remoteMachineRegistry = RegistryKey.OpenRemoteBaseKey(Microsoft.Win32.RegistryHive.ClassesRoot, host, Microsoft.Win32.RegistryView.Registry32)

          Using subkey = remoteMachineRegistry.OpenSubKey(x_Excel)

            office_version = subkey.GetValue(a_Vacio)

            ' The checks run in order, and no replacement text contains a later digit pair, so the
            ' first match wins. A value containing "16" becomes "Office 2016"; one containing both
            ' "11" and "16" becomes "Office 2003"; a value with none of them keeps its raw text. A
            ' missing subkey or value throws here and is caught below.
            If office_version.Contains("11") Then

              office_version = "Office 2003"

            End If

            If office_version.Contains("14") Then

              office_version = "Office 2010"

            End If

            If office_version.Contains("15") Then

              office_version = "Office 2013"

            End If

            If office_version.Contains("16") Then

              office_version = "Office 2016"

            End If

            If office_version.Contains("17") Then

              office_version = "Office 2019"

            End If

          End Using
          End Using

        Catch ex As Exception

        End Try

      End Using

    End If

    Return office_version

  End Function

  ''' <summary>
  ''' Lists local services from a WMI query on s_Win32s_Service. Every Service gets id 1 and the
  ''' same timestamp, captured before the loop. Property reads happen outside the Try, so an
  ''' exception there propagates to the caller. Only constructor failures are skipped, each writing
  ''' a_Vacio to the console.
  ''' </summary>
  Public Shared Function GeServices()

    Dim list As New List(Of ITAssetTool.DataType.Service)

    Dim objWMIService3 As New ManagementObjectSearcher(s_Win32s_Service)

    Dim date_e As Date = DateTime.Now()

    For Each Service As ManagementObject In objWMIService3.Get

      Dim name_e As Object = Service(w_Name)
      Dim display_name_e As Object = Service(o_DisplayName)
      Dim path_name_e As Object = Service(p_PathName)
      Dim image_path_e As Object = Service(a_Service_s_StartName)
      Dim state_e As Object = Service(a_Service_State)

      Try
        Dim srv As New DataType.Service(1, name_e, display_name_e,
                                          path_name_e, image_path_e, state_e, date_e)

        list.Add(srv)
      Catch ex As Exception
        Console.WriteLine(a_Vacio)
      End Try

    Next

    Return list

  End Function

  ''' <summary>
  ''' Queries display rows through a WMI moniker built from WmiComp, Win32Dc and AND_DISPLAYS.
  ''' AdapterRAM, VideoProcessor and Name each pass through BytesToString. Rows whose Name compares
  ''' equal to Nothing are left out, and rows that throw are dropped.
  ''' </summary>
  Public Shared Function GetDisplay()

    Dim adapter_ram = a_Vacio
    Dim adapter_cache = a_Vacio
    Dim name = a_Vacio
    Dim display As DataType.Display = Nothing
    Dim list As New List(Of Display)
    Dim win32_name = Win32Dc

    Dim results = GetObject(WmiComp & win32_name & AND_DISPLAYS).ExecQuery(a_Querys & u_Display)
    For Each oReportRow In results

      Try
        adapter_ram = BytesToString(oReportRow.AdapterRAM)
        adapter_cache = BytesToString(oReportRow.VideoProcessor)
        name = BytesToString(oReportRow.Name)

        display = New Display(Nothing, name, adapter_cache, adapter_ram, Nothing, Nothing, DateTime.Now)
        If display.Name <> Nothing Then

          list.Add(display)

        End If
      Catch ex As Exception

      End Try

    Next

    Return list


  End Function

  ''' <summary>
  ''' Merges two sources for Host: WMI startup rows first, then the values of the REGISTRY_RUN key
  ''' in the remote 64-bit HKEY_LOCAL_MACHINE view. The registry is read under impersonation of the
  ''' original credentials.
  ''' </summary>
  Public Shared Function GetStartup_new(Host As String, user As String, password As String, dominio As String)

    Dim o_user = user
    Dim o_Password = password

    Dim objWMIService = CreateObject(w_Management, a_Vacio)

    If Dns.GetHostName().ToUpper() = Host.ToUpper() Then

      user = a_Vacio
      password = a_Vacio

    End If

    Dim objService
    Dim colItems
    If user = a_Vacio Then
      objService = objWMIService.ConnectServer(Host)
    Else
      objService = objWMIService.ConnectServer(Host, b_Cimv2, user, password, w_Keynotification, w_Authority & dominio)
    End If

    colItems = objService.ExecQuery(a_Querys & u_Startup)

    Dim objItem

    Dim st As Startup = Nothing
    Dim startups As New List(Of Startup)

    For Each objItem In colItems

      Try

        ' The WMI properties are stored crosswise: Command goes to display_name, Description to
        ' name, Name to state and Location to path.
        Dim display_name As String = objItem.Command
        Dim name As String = objItem.Description
        Dim state As String = objItem.Name
        Dim path As String = objItem.Location
        Dim startup_user As String = objItem.User
        Dim interfasename As String = objItem.InterfaceName

        st = New Startup(Nothing, path, display_name, interfasename, name, state, startup_user, DateTime.Now())
        If st.Name IsNot Nothing Then

          startups.Add(st)

        End If

      Catch ex As Exception

      End Try
    Next

    If Dns.GetHostName().ToUpper() = Host.ToUpper() Then

      user = a_Vacio
      password = a_Vacio

    End If

    If user = a_Vacio Then
      objService = objWMIService.ConnectServer(Host)
    Else
      objService = objWMIService.ConnectServer(Host, b_Cimv2, user, password, w_Keynotification, w_Authority & dominio)
    End If

    Dim token As IntPtr = New IntPtr(0)
    LogonUser(o_user, dominio, o_Password, 9, 3, token)

    Using impersonatedUser As WindowsImpersonationContext = If(token = IntPtr.Zero, Nothing, New WindowsIdentity(token).Impersonate())
      If token <> IntPtr.Zero Then CloseLogonToken(token)

      Using remoteMachineRegistry = RegistryKey.OpenRemoteBaseKey(RegistryHive.LocalMachine, Host, Microsoft.Win32.RegistryView.Registry64)
      Dim rutaRegistro = REGISTRY_RUN
      Try
        ' If the key cannot be opened, subkey is Nothing and GetValueNames throws; the Catch then
        ' leaves the list holding only the WMI rows.
        Using subkey = remoteMachineRegistry.OpenSubKey(rutaRegistro)
          Dim subKeyNames() As String = subkey.GetValueNames()

          For Each name As String In subKeyNames
            Dim display_name As String = name
            ' Each registry value becomes one Startup. The value name fills three positions, its
            ' data is the command, and "Registro" is a literal. user is a_Vacio when Host is the
            ' local machine, because it was cleared above.
            Dim comand As String = subkey.GetValue(name)
            Dim o As String = "Registro"
            Dim interfasename As String = name
            Dim name2 As String = name

            st = New Startup(Nothing, interfasename, display_name, name2, comand, o, user, DateTime.Now())
            If st.Name IsNot Nothing Then

              startups.Add(st)

            End If
          Next
        End Using

      Catch ex As Exception

      End Try
      End Using

    End Using

    Return startups

  End Function

  ''' <summary>
  ''' Local-only counterpart of GetStartup_new. WMI rows get id 1 and one shared timestamp. Rows
  ''' from the local 64-bit REGISTRY_RUN key get Nothing as id, their own timestamp and user
  ''' a_Vacio.
  ''' </summary>
  Public Shared Function GetStartup()

    Dim list As New List(Of Startup)

    Dim objWMIService3 As New ManagementObjectSearcher(a_Querys & u_Startup)
    Dim date_e_build As Date = DateTime.Now()

    For Each Startup As ManagementObject In objWMIService3.Get

      ' These reads sit outside the Try, so a failing row aborts the method. The constructor
      ' receives them in the order Location, Name, InterfaceName, Command, Description, User.
      Dim path_e_build As String = Startup.Item("Name")
      Dim display_name_e_build As String = Startup.Item("Command")
      Dim name_e_build As String = Startup.Item("Description")
      Dim image_path_e_build As String = Startup.Item("Location")
      Dim state_e_build As String = Startup.Item("User")
      Dim user_e_build As String = Startup.Item("InterfaceName")

      Try
        Dim st As New Startup(1,
                              image_path_e_build,
                              path_e_build,
                              user_e_build,
                              display_name_e_build,
                              name_e_build,
                              state_e_build,
                              date_e_build)

        list.Add(st)
      Catch ex As Exception
        Console.WriteLine(a_Vacio)
      End Try

    Next

    Dim remoteMachineRegistry = RegistryKey.OpenBaseKey(RegistryHive.LocalMachine, Microsoft.Win32.RegistryView.Registry64)
    Dim rutaRegistro = REGISTRY_RUN
    Try

      Dim st As Startup = Nothing
      ' A missing key makes subkey Nothing; the resulting exception is caught below, and only the
      ' WMI rows are returned.
      Using subkey = remoteMachineRegistry.OpenSubKey(rutaRegistro)
        Dim subKeyNames() As String = subkey.GetValueNames()

        For Each name As String In subKeyNames
          Dim display_name_e_build As String = name
          Dim path_e_build As String = subkey.GetValue(name)
          Dim o As String = "Registro"
          Dim interfasename As String = name
          Dim user_e_build As String = a_Vacio
          Dim name2 As String = name

          st = New Startup(Nothing, interfasename, display_name_e_build, name2, path_e_build, o, user_e_build, DateTime.Now())
          If st.Name IsNot Nothing Then

            list.Add(st)

          End If
        Next
        Dim subkeys() As String = subkey.GetValueNames()
      End Using

    Catch ex As Exception

    End Try

    Return list
  End Function

#End Region

End Class
