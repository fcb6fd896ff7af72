''' <summary>
''' Texts and names that clsWMI and the Database pieces read as Constants.X (the project's own
''' class; without it the names bind to Visual Basic's Constants, which lacks them). Names that
''' clsWMI compares in lower or upper case hold text in that case, as its comments require.
''' </summary>
Friend Class Constants
    Public Const ZERO As Integer = 0
    Public Const null As String = ""
    Public Const Not_available As String = "N/A"
    Public Const Alert_Category As String = "Alert"

    Public Const Antivirus_not_installed As String = "Antivirus not installed"
    Public Const Antivirus_not_found As String = "Antivirus not found"
    Public Const Windows_Update_service As String = "wuauserv"
    Public Const Windows_Update_service_enabled As String = "Windows Update enabled"
    Public Const Windows_Update_service_disabled As String = "Windows Update disabled"
    Public Const MicrosoftWindows As String = "microsoft windows"

    Public Const Microsoft As String = "MICROSOFT"
    Public Const Office As String = "OFFICE"
    Public Const Microsoft_Office_14 As String = "MICROSOFT OFFICE 14"
    Public Const Microsoft_Office_15 As String = "MICROSOFT OFFICE 15"
    Public Const Microsoft_Office_16 As String = "MICROSOFT OFFICE 16"
    Public Const Microsoft_Office_Other_Key As String = "MICROSOFT OFFICE 365"
    Public Const Microsoft_Office_2008 As String = "Microsoft Office 2008"
    Public Const Microsoft_Office_2013 As String = "Microsoft Office 2013"
    Public Const Microsoft_Office_2016 As String = "Microsoft Office 2016"
    Public Const Microsoft_Office_Other As String = "Microsoft Office 365"

    Public Const RPC_Server_unvailable As String = " RPC server unavailable: "
    Public Const RPC_Server_unvailable_log As String = "RPC server unavailable: "
    Public Const No_software_installed As String = " No software installed: "
    Public Const Error_The_host As String = "Error, the host "
    Public Const Error_reading_data As String = " Error reading data: "
    Public Const Error_reading_data_log As String = "Error reading data: "
    Public Const Error_reading_data_msg As String = "Error reading data: "
    Public Const Error_reading_security As String = " Host "
    Public Const Error_reading_security_traces As String = "Error reading security, traces: "
    Public Const reading_security As String = " reading security: "
    Public Const unauthorized As String = " unauthorized: "
    Public Const software_length As String = ": "
    Public Const found As String = " software found"
    Public Const Process_found As String = " processes found"
    Public Const Security_event_found As String = " security events found"
    Public Const Network_printers_found As String = " printers found"
    Public Const Collect_data_read As String = "Read: "
    Public Const Collect_security_read As String = " software, "
    Public Const Collect_process_read As String = " processes, "
    Public Const Collect_event_read As String = " security events, "
    Public Const The_program_terminates_because_data_is_missing As String = "The program terminates because data is missing"
End Class
