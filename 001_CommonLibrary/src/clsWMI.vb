' Gathers an inventory snapshot of one Windows machine by calling Searcher query functions and
' keeping each result in a private field, which the read-only properties then return as stored.
' CollectData_new reads a remote host with credentials, derives antivirus and Windows Update
' status text from the service list, and stops early when the software list comes back empty.
' TestCollectData_new runs a shorter remote pass and returns a summary string without writing to
' the database. CollectData reads the local machine with no credentials. Properties show only what
' the last collection call stored, so any part that call did not reach is Nothing or a default.
Imports CommonLibrary.DBManagement.DBInspection
Imports System.Management
Imports CommonLibrary.Searcher
Imports System.Net
Imports CommonLibrary.ITAssetTool.DataType
Imports System.DirectoryServices
Imports CommonLibrary.RegEx
Imports System.Data.SQLite
Imports System.ServiceProcess

''' <summary>
''' Marked Serializable so a filled snapshot, including every list the collection methods store, can
''' go through the .NET serialization formatters; each field type it reaches must also be
''' serializable.
''' </summary>
<Serializable()> Public Class clsWMI
#Region "Form Data Display"

    ''' <summary>
    ''' Filled only by CollectData_new. CollectData writes uptime into m_Computer.UpTime instead, so
    ''' after a local collection GetUptime returns the default TimeSpan of zero.
    ''' </summary>
    Private m_Uptime As TimeSpan
    Private m_Antivirus As List(Of Antivirus)
    Private m_OperatingSystem As ZALVAVIAOperatingSystem
    Private m_Bios As BIOS

    Private m_Computer As Computer
    Private m_ProcessList As List(Of ZALVAVIAProcess)
    Private m_SoftwareList As List(Of Software)
    Private m_User As ZALVAVIAUser
    Private m_LocalUser As List(Of ZALVAVIAUser)
    Private m_Disk As List(Of Disk)
    Private m_PhysicalDisk As List(Of PhysicalDisk)
    Private m_Startup As List(Of Startup)
    Private m_Printer As List(Of Printer)
    Private m_Share As List(Of Share)
    Private m_Processor As List(Of Processor)

    Private m_Video As List(Of Video)
    Private m_Security As List(Of Evento)
    Private m_Office As String
    Private m_Resolution As String
    Private m_Notebook As String
    Private m_MonitorSize As String
    Private m_PurchaseDate As String
    Private m_Services As List(Of Service)
    Private m_Display As List(Of Display)
    Private objMgmt As ManagementObject
    Private m_StrDomain As String
    Private m_strManufacturer As String
    Private m_StrModel As String
    Private m_strSystemType As String
    Private m_strTPM As String
    Dim Process(256) As String
    Dim ProcessMemory(256) As String

    Private m_strProcessName As String
    Private m_strProcessMemory As Integer
    Private m_strSerialNumberBios As String
    Private m_StrDomainRole As String
    Private m_strNomeSoftware, m_strVersioneSoftware, m_strVendor, m_strInstallLocation As String
    Private m_Network As List(Of Network)
    Private m_strUsername As String
    Private m_strIP As String

    ''' <summary>
    ''' Takes the user name from My.User.Name and falls back to Environment.UserName when that is
    ''' empty. The IP is the first entry DNS returns for the local host name, so address-list order
    ''' decides whether it is IPv4 or IPv6.
    ''' </summary>
    Public Sub New()
        m_strUsername = My.User.Name
        If m_strUsername.Length = 0 Then
            m_strUsername = Environment.UserName
        End If
        m_strIP = Dns.GetHostEntry(Dns.GetHostName).AddressList(0).ToString()
    End Sub

#End Region

#Region "Properties"

    ''' <summary>
    ''' Parameters are untyped, so every call on them (Count, Save, GetKey) is late bound. Order
    ''' matters: services must be read before AV and WU are worked out, and those strings, Office,
    ''' resolution, notebook and monitor size must exist before GetComputer_new uses them. An empty
    ''' software list counts as an unreachable host and skips the rest. Any exception reaching the
    ''' outer Catch sets m_Computer to Nothing, so callers should check GetComputer for Nothing
    ''' before using the other properties.
    ''' </summary>
    Public Sub CollectData_new(host, admin, user, password, dominio, key, Antivirus, lastdate, config, db, selective)
        Try
            m_OperatingSystem = Searcher.GetOperatingSystem_New(host, user, password, dominio, key)
            m_Services = Searcher.GeServicesNew(host, user, password, dominio)
            m_Bios = Searcher.GetBios_new(host, user, password, dominio)
            m_Resolution = Searcher.GetResolutionNew(host, user, password, dominio)
            ' AV starts as the not-installed text and becomes the not-found text when the caller
            ' passes an empty antivirus name list. Example: with Antivirus = {"AvSvc"} and a
            ' started service named "avsvc", AV becomes that service's Caption.
            Dim AV As String = Constants.Antivirus_not_installed
            Dim WU As String = Constants.Windows_Update_service_disabled
            If Antivirus.Count = 0 Then
                AV = Constants.Antivirus_not_found
            End If
            ' Names are lowercased on both sides, so the match ignores case. A matching service
            ' that is not started leaves AV unchanged. When several started services match, the
            ' last one in m_Services wins.
            For Each b In m_Services
                For Each av1 In Antivirus
                    If b.Name.ToString.ToLower() = av1.ToString.ToLower() Then
                        If b.Started Then
                            AV = b.Caption
                        End If
                    End If
                Next
                ' Only the service name is lowercased, so this matches only when
                ' Constants.Windows_Update_service is itself lowercase. WU stays at the disabled
                ' text unless that service is started.
                If b.Name.ToString.ToLower() = Constants.Windows_Update_service Then
                    If b.Started Then
                        WU = Constants.Windows_Update_service_enabled
                    End If
                End If
            Next
            m_ProcessList = Searcher.GetProcess_new(host, user, password, dominio)
            m_SoftwareList = Searcher.GetSoftware_new2(host, user, password, dominio)
            ' In this branch only the operating system, services, BIOS, resolution and process
            ' list have been refreshed. Every other field keeps whatever an earlier call left.
            If m_SoftwareList.Count = 0 Then
                Console.WriteLine(Now() & Constants.RPC_Server_unvailable & host)
                Logger.Log(Logger.ErrorLevel.LOG_DEBUG, Constants.RPC_Server_unvailable_log & host, 300)
                ' The no-software alert goes to db only when lastdate is not numeric. A numeric
                ' lastdate logs the failure without saving an alert.
                If IsNumeric(lastdate) = False Then
                    db.Save(Now() & Constants.No_software_installed & host, Constants.Alert_Category, ManagementDate.DateTimeToEpoch(Now()))
                End If
                m_Computer = Nothing
            Else
                m_Office = Searcher.GetOfficeVersionNew(host, user, password, dominio)
                ' The scan below runs only when the direct Office query returns the Constants.null
                ' text. Names are uppercased before each Contains, so the constants must be
                ' uppercase to match. The checks are not exclusive and the loop covers every
                ' entry, so the last matching check of the last matching entry decides. For
                ' example, an entry containing both the 16 marker and the other-key marker ends as
                ' Microsoft_Office_Other.
                If m_Office = Constants.null Then
                    For Each s In m_SoftwareList
                        If s.NomeSoftware.ToString.ToUpper.Contains(Constants.Microsoft) And s.NomeSoftware.ToString.ToUpper.Contains(Constants.Office) Then
                            If s.NomeSoftware.ToString.ToUpper.Contains(Constants.Microsoft_Office_14) Then
                                m_Office = Constants.Microsoft_Office_2008
                            End If
                            If s.NomeSoftware.ToString.ToUpper.Contains(Constants.Microsoft_Office_15) Then
                                m_Office = Constants.Microsoft_Office_2013
                            End If
                            If s.NomeSoftware.ToString.ToUpper.Contains(Constants.Microsoft_Office_16) Then
                                m_Office = Constants.Microsoft_Office_2016
                            End If
                            If s.NomeSoftware.ToString.ToUpper.Contains(Constants.Microsoft_Office_Other_Key) Then
                                m_Office = Constants.Microsoft_Office_Other
                            End If
                        End If
                    Next
                End If
                Dim result As List(Of String)
                result = Nothing
                ' The antivirus key list is read from db only when the lowercased OS name contains
                ' the Windows constant. Otherwise GetAntivirus_new receives Nothing for it.
                If m_OperatingSystem.NameOS.ToString.ToLower.Contains(Constants.MicrosoftWindows) Then
                    result = db.GetKey()
                End If
                ' The first entry of Antivirus is the service name for the last fallback; an empty
                ' list gives that fallback no name to look for.
                m_Antivirus = Searcher.GetAntivirus_new(host, user, password, dominio, result, m_SoftwareList, If(Antivirus.Count > 0, Antivirus(0), Nothing))
                m_Uptime = Searcher.GetUpTime_new(host, user, password, dominio)
                m_Network = Searcher.GetNetwork_New(host, user, password, dominio)
                m_Notebook = Searcher.GetNotebook_new(host, user, password, dominio)
                m_MonitorSize = Searcher.GetMonitorSize_new(host, user, password, dominio)
                ' Receives the AV and WU strings built from the service loop, plus the Office,
                ' resolution, notebook and monitor values read just above, so none of those calls
                ' can be moved after this line.
                m_Computer = Searcher.GetComputer_new(host, user, password, dominio, WU, AV, m_Office, m_Resolution, m_Notebook, m_MonitorSize)
                m_Display = Searcher.GetDisplay_new(host, user, password, dominio)
                m_Startup = Searcher.GetStartup_new(host, user, password, dominio)
                m_User = Searcher.GetUser_new(host, user, password, dominio)
                m_LocalUser = Searcher.GetLocalUser_new(host, user, password, dominio)
                m_PhysicalDisk = Searcher.GetDiskPhisical_new(host, user, password, dominio)
                m_Disk = Searcher.GetDisk_new(host, user, password, dominio)
                m_Processor = Searcher.GetProcessor_new(host, user, password, dominio)
                m_Video = Searcher.GetVideo_new(host, user, password, dominio)
                m_Printer = Searcher.GetPrinter_New(host, user, password, dominio)
                m_Share = Searcher.GetShare_new(host, user, password, dominio)
                ' The security-event read has its own Try, so a failure here leaves an empty list
                ' and lets the counts below still print and save, instead of falling into the
                ' outer Catch that clears m_Computer.
                Try
                    m_Security = Searcher.read_event_new(admin, host, user, password, dominio, lastdate, selective)
                Catch ex As Exception
                    m_Security = New List(Of Evento)
                    ' Keeps only the last five characters of the formatted stack trace for the
                    ' console line below.
                    Dim strDummy As String = Right(New StackTrace(ex, True).ToString(), 5)
                    Logger.Log(Logger.ErrorLevel.LOG_DEBUG, Constants.Error_The_host & host & Constants.reading_security & ex.Message.ToString, 500)
                    db.Save(Now() & Constants.Error_reading_security & host & Constants.reading_security & ex.Message.ToString, Constants.Alert_Category, ManagementDate.DateTimeToEpoch(Now()))
                    Console.WriteLine(Now() & Constants.Error_reading_security & host & Constants.reading_security & ex.Message.ToString)
                    Console.WriteLine(Now() & Constants.Error_reading_security & host & Constants.unauthorized & strDummy)
                    Console.WriteLine(Constants.Error_reading_security_traces & ex.StackTrace)
                    Console.WriteLine(Constants.Error_reading_security_traces & ex.Source)
                    Console.WriteLine(Constants.Error_reading_security_traces)
                End Try
                Console.WriteLine(Now() & Constants.Error_reading_security & host & Constants.software_length & m_SoftwareList.Count & Constants.found)
                Console.WriteLine(Now() & Constants.Error_reading_security & host & Constants.software_length & m_ProcessList.Count & Constants.Process_found)
                Console.WriteLine(Now() & Constants.Error_reading_security & host & Constants.software_length & m_Security.Count & Constants.Security_event_found)
                Console.WriteLine(Now() & Constants.Error_reading_security & host & Constants.software_length & m_Printer.Count & Constants.Network_printers_found)
                ' The four count lines go to db as alerts only when lastdate differs from
                ' Constants.Not_available. They are always written to the console.
                If lastdate.ToString <> Constants.Not_available Then
                    db.Save(Now() & Constants.Error_reading_security & host & Constants.software_length & m_SoftwareList.Count & Constants.found, Constants.Alert_Category, ManagementDate.DateTimeToEpoch(Now()))
                    db.Save(Now() & Constants.Error_reading_security & host & Constants.software_length & m_ProcessList.Count & Constants.Process_found, Constants.Alert_Category, ManagementDate.DateTimeToEpoch(Now()))
                    db.Save(Now() & Constants.Error_reading_security & host & Constants.software_length & m_Security.Count & Constants.Security_event_found, Constants.Alert_Category, ManagementDate.DateTimeToEpoch(Now()))
                    db.Save(Now() & Constants.Error_reading_security & host & Constants.software_length & m_Printer.Count & Constants.Network_printers_found, Constants.Alert_Category, ManagementDate.DateTimeToEpoch(Now()))
                End If

            End If
        Catch ex As Exception
            ' Reports to the console, Logger and db, all with the host and exception message, and
            ' then sets m_Computer to Nothing as the failure marker. Fields already filled before
            ' the exception keep their new values.
            Console.WriteLine(Now() & Constants.Error_reading_data & host & " " & ex.Message.ToString)
            Logger.Log(Logger.ErrorLevel.LOG_DEBUG, Constants.Error_reading_data_log & host & " " & ex.Message.ToString, 300)
            db.Save(Now() & Constants.Error_reading_data & host & " " & ex.Message.ToString, Constants.Alert_Category, ManagementDate.DateTimeToEpoch(Now()))
            m_Computer = Nothing
        End Try
    End Sub
    ''' <summary>
    ''' Returns a String through an implicit Object return: either the summary of counts or an
    ''' exception message, with no db writes. It skips BIOS, antivirus, uptime, network, physical
    ''' disk and share. AV and WU are never changed from their defaults, so GetComputer_new always
    ''' receives the not-installed and disabled texts. Unlike CollectData_new, an empty software
    ''' list does not stop the pass.
    ''' </summary>
    Public Function TestCollectData_new(host, admin, user, password, dominio, key, lastdate)
        Try
            m_OperatingSystem = Searcher.GetOperatingSystem_New(host, user, password, dominio, key)
            m_Services = Searcher.GeServicesNew(host, user, password, dominio)
            m_Resolution = Searcher.GetResolutionNew(host, user, password, dominio)

            Dim AV As String = Constants.Antivirus_not_installed
            Dim WU As String = Constants.Windows_Update_service_disabled

            m_ProcessList = Searcher.GetProcess_new(host, user, password, dominio)
            m_SoftwareList = Searcher.GetSoftware_new2(host, user, password, dominio)

            m_Office = Searcher.GetOfficeVersionNew(host, user, password, dominio)
            If m_Office = Constants.null Then
                For Each s In m_SoftwareList
                    If s.NomeSoftware.ToString.ToUpper.Contains(Constants.Microsoft) And s.NomeSoftware.ToString.ToUpper.Contains(Constants.Office) Then
                        If s.NomeSoftware.ToString.ToUpper.Contains(Constants.Microsoft_Office_14) Then
                            m_Office = Constants.Microsoft_Office_2008
                        End If
                        If s.NomeSoftware.ToString.ToUpper.Contains(Constants.Microsoft_Office_15) Then
                            m_Office = Constants.Microsoft_Office_2013
                        End If
                        If s.NomeSoftware.ToString.ToUpper.Contains(Constants.Microsoft_Office_16) Then
                            m_Office = Constants.Microsoft_Office_2016
                        End If
                        If s.NomeSoftware.ToString.ToUpper.Contains(Constants.Microsoft_Office_Other_Key) Then
                            m_Office = Constants.Microsoft_Office_Other
                        End If
                    End If
                Next
            End If

            m_Notebook = Searcher.GetNotebook_new(host, user, password, dominio)
            m_MonitorSize = Searcher.GetMonitorSize_new(host, user, password, dominio)
            m_Computer = Searcher.GetComputer_new(host, user, password, dominio, WU, AV, m_Office, m_Resolution, m_Notebook, m_MonitorSize)
            m_Display = Searcher.GetDisplay_new(host, user, password, dominio)
            m_Startup = Searcher.GetStartup_new(host, user, password, dominio)
            m_User = Searcher.GetUser_new(host, user, password, dominio)
            m_LocalUser = Searcher.GetLocalUser_new(host, user, password, dominio)
            m_Disk = Searcher.GetDisk_new(host, user, password, dominio)
            m_Processor = Searcher.GetProcessor_new(host, user, password, dominio)
            m_Video = Searcher.GetVideo_new(host, user, password, dominio)
            m_Printer = Searcher.GetPrinter_New(host, user, password, dominio)
            Try
                ' Passes Nothing for the last date and False for the selective flag, so the event
                ' read is not limited by a previous run.
                m_Security = Searcher.read_event_new(admin, host, user, password, dominio, Nothing, False)
            Catch ex As Exception
                Dim strDummy As String = Right(New StackTrace(ex, True).ToString(), 5)
                Logger.Log(Logger.ErrorLevel.LOG_DEBUG, Constants.Error_The_host & host & Constants.reading_security & ex.Message.ToString, 500)
                Console.WriteLine(Now() & Constants.Error_reading_security & host & Constants.reading_security & ex.Message.ToString)
                Console.WriteLine(Now() & Constants.Error_reading_security & host & Constants.unauthorized & strDummy)
                Console.WriteLine(Constants.Error_reading_security_traces & ex.StackTrace)
                Console.WriteLine(Constants.Error_reading_security_traces & ex.Source)
                Console.WriteLine(Constants.Error_reading_security_traces)
                ' Returns the message at once and skips the count lines. m_Security keeps whatever
                ' an earlier call stored.
                Return ex.Message.ToString
            End Try
            Console.WriteLine(Now() & Constants.Error_reading_security & host & Constants.software_length & m_SoftwareList.Count & Constants.found)
            Console.WriteLine(Now() & Constants.Error_reading_security & host & Constants.software_length & m_ProcessList.Count & Constants.Process_found)
            Console.WriteLine(Now() & Constants.Error_reading_security & host & Constants.software_length & m_Security.Count & Constants.Security_event_found)
            Console.WriteLine(Now() & Constants.Error_reading_security & host & Constants.software_length & m_Printer.Count & Constants.Network_printers_found)
            ' Builds the result from four counts in the order software, process, security events
            ' and printers, each followed by its Constants label.
            Return Constants.Collect_data_read & m_SoftwareList.Count & Constants.Collect_security_read & m_ProcessList.Count & Constants.Collect_process_read & m_Security.Count & Constants.Collect_event_read & m_Printer.Count & Constants.Network_printers_found
        Catch ex As Exception
            Return ex.Message.ToString
        End Try
    End Function
    ''' <summary>
    ''' Collects from the local machine. The whole sequence shares one Try, so an exception stops
    ''' every later call, and those fields keep older values or Nothing. Errors are shown with
    ''' MsgBox, which needs an interactive session.
    ''' </summary>
    Public Sub CollectData(key, admin)
        Try
            m_OperatingSystem = Searcher.GetOperatingSystem(key)
            m_ProcessList = Searcher.GetProcess()
            ' m_Computer must be assigned before the uptime line below writes into it and before
            ' read_event uses its ComputerName.
            m_Computer = Searcher.GetComputer()
            m_SoftwareList = Searcher.GetSoftware()

            m_User = Searcher.GetUser()
            m_Disk = Searcher.GetDisk()
            m_PhysicalDisk = Searcher.GetDiskPhysical()
            m_Processor = Searcher.GetProcessor()
            m_Video = Searcher.GetVideo()

            m_Bios = Searcher.GetBios()
            m_Printer = Searcher.GetPrinter()
            m_Office = Searcher.GetOfficeVersion()
            m_Services = Searcher.GeServices()
            m_Resolution = Searcher.GetResolution()
            m_Display = Searcher.GetDisplay()
            m_Startup = Searcher.GetStartup()
            m_Network = Searcher.GetNetwork()
            m_PurchaseDate = Searcher.GetPurchaseDate()
            m_Share = Searcher.GetShare()
            m_Computer.UpTime = Searcher.GetUpTime()
            ' Passes Nothing where CollectData_new passes the db key list, so no stored antivirus
            ' keys are used here.
            m_Antivirus = Searcher.GetAntivirus(Nothing)
            m_Notebook = Searcher.GetNotebook()
            m_MonitorSize = Searcher.GetMonitorSize()
        Catch ex As Exception
            MsgBox(Constants.Error_reading_data_msg & ex.ToString)
            ' The second message is shown only when no processes were read, whether because the
            ' failure came first or because the list is empty.
            If m_ProcessList Is Nothing OrElse m_ProcessList.Count = 0 Then
                MsgBox(Constants.The_program_terminates_because_data_is_missing)
            End If
        End Try
        Try
            ' Kept outside the first Try so events are still attempted after an earlier failure.
            ' If m_Computer is Nothing, the resulting exception is caught here and only printed.
            m_Security = Searcher.read_event(admin, m_Computer.ComputerName)

        Catch ex As Exception
            Console.WriteLine(Constants.Error_reading_data_msg & ex.ToString)
        End Try

        ' Each count is guarded for Nothing because the first Try may have stopped before that
        ' list was filled.
        Console.WriteLine(Constants.Collect_data_read & If(m_SoftwareList Is Nothing, 0, m_SoftwareList.Count) & Constants.found)
        Console.WriteLine(Constants.Collect_data_read & If(m_ProcessList Is Nothing, 0, m_ProcessList.Count) & Constants.Process_found)
        Console.WriteLine(Constants.Collect_data_read & If(m_Security Is Nothing, 0, m_Security.Count) & Constants.Security_event_found)
        Console.WriteLine(Constants.Collect_data_read & If(m_Printer Is Nothing, 0, m_Printer.Count) & Constants.Network_printers_found)
    End Sub

    Public ReadOnly Property GetSerialNumberBios
        Get
            Return m_strSerialNumberBios
        End Get
    End Property
    ''' <summary>
    ''' These properties are untyped, so they return Object. Each one hands back the stored
    ''' reference itself, so a caller that changes a returned list changes this instance's list.
    ''' </summary>
    Public ReadOnly Property GetSecurity
        Get
            Return m_Security
        End Get
    End Property
    Public ReadOnly Property GetPrinter
        Get
            Return m_Printer
        End Get
    End Property
    Public ReadOnly Property GetResolution
        Get
            Return m_Resolution
        End Get
    End Property
    Public ReadOnly Property GetOffice
        Get
            Return m_Office
        End Get
    End Property
    Public ReadOnly Property GetOperatingSystem
        Get
            Return m_OperatingSystem
        End Get
    End Property
    Public ReadOnly Property GetAntivirus
        Get
            Return m_Antivirus
        End Get
    End Property
    ''' <summary>
    ''' Returns the same m_Network list as GetNetwork.
    ''' </summary>
    Public ReadOnly Property GetNetworkList
        Get
            Return m_Network
        End Get
    End Property
    Public ReadOnly Property GetProcessList
        Get
            Return m_ProcessList
        End Get
    End Property
    Public ReadOnly Property GetComputer
        Get
            Return m_Computer
        End Get
    End Property
    Public ReadOnly Property GetSoftwareList
        Get
            Return m_SoftwareList
        End Get
    End Property
    Public ReadOnly Property GetUser
        Get
            Return m_User
        End Get
    End Property
    Public ReadOnly Property GetLocalUser
        Get
            Return m_LocalUser
        End Get
    End Property
    Public ReadOnly Property GetDisk
        Get
            Return m_Disk
        End Get
    End Property
    Public ReadOnly Property GetPhysicalDisk
        Get
            Return m_PhysicalDisk
        End Get
    End Property
    Public ReadOnly Property GetProcessor
        Get
            Return m_Processor
        End Get
    End Property
    Public ReadOnly Property GetVideo
        Get
            Return m_Video
        End Get
    End Property
    ''' <summary>
    ''' Holds a value only after CollectData_new reaches its uptime call. Otherwise it is
    ''' TimeSpan.Zero.
    ''' </summary>
    Public ReadOnly Property GetUptime
        Get
            Return m_Uptime
        End Get
    End Property
    Public ReadOnly Property GetDisplay
        Get
            Return m_Display
        End Get
    End Property
    Public ReadOnly Property GetStartup
        Get
            Return m_Startup
        End Get
    End Property
    Public ReadOnly Property GetShare
        Get
            Return m_Share
        End Get
    End Property
    Public ReadOnly Property GetBios
        Get
            Return m_Bios
        End Get
    End Property
    Public ReadOnly Property GetNetwork
        Get
            Return m_Network
        End Get
    End Property
    Public ReadOnly Property GetMonitorSize
        Get
            Return m_MonitorSize
        End Get
    End Property
    Public ReadOnly Property GetNotebook
        Get
            Return m_Notebook
        End Get
    End Property
    ''' <summary>
    ''' Filled by all three collection methods, because CollectData_new and TestCollectData_new both
    ''' read services first.
    ''' </summary>
    Public ReadOnly Property GetServices
        Get
            Return m_Services
        End Get
    End Property
    ''' <summary>
    ''' Set only by CollectData. The remote methods never assign it, so it is Nothing after remote
    ''' collection alone.
    ''' </summary>
    Public ReadOnly Property PurchaseDate
        Get
            Return m_PurchaseDate
        End Get
    End Property
#End Region
End Class
