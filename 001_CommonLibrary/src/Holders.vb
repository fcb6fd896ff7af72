' Readable holders of SQL text, column and table names and messages that the Database pieces and the

' data classes read; each holds the text its name spells

' (a column holder holds the column's name).

Imports System.Data.Common



Public Class cfc
    Public Const Admin_AD As String = "Admin_AD"
    Public Const Antivirus As String = "Antivirus"
    Public Const CaptureException As String = "CaptureException"
    Public Const ErrorLevel As String = "ErrorLevel"
    Public Const Guid As String = "Guid"
    Public Const KEY As String = "KEY"
    Public Const MSSqlIstance As String = "MSSqlIstance"
    Public Const MailFrom As String = "MailFrom"
    Public Const MaxDayToKeep As String = "MaxDayToKeep"
    Public Const Password_AD As String = "Password_AD"
    Public Const Persistence As String = "Persistence"
    Public Const Polling_minutes As String = "Polling_minutes"
    Public Const RegistryLog As String = "RegistryLog"
    Public Const SQLPassword As String = "SQLPassword"
    Public Const SQLPort As String = "SQLPort"
    Public Const SQLUser As String = "SQLUser"
    Public Const SSLTSL As String = "SSLTSL"
    Public Const ServerPort As String = "ServerPort"
    Public Const SmtpPassword As String = "SmtpPassword"
    Public Const SmtpPort As String = "SmtpPort"
    Public Const SmtpServer As String = "SmtpServer"
    Public Const SmtpUser As String = "SmtpUser"
    Public Const domain_AD As String = "domain_AD"
End Class

Public Class sc
    Public Const Destination As String = "Destination"
    Public Const type As String = "type"
    Public Const frequency As String = "frequency"
    Public Const day As String = "day"
    Public Const hour As String = "hour"
    Public Const minute As String = "minute"
    Public Const filter As String = "filter"
    Public Const Qta As String = "Qta"
End Class

Public Class c_q
    Public Const eq As String = "="
    Public Const Count As String = "SELECT COUNT(*) FROM config"
    Public Const Ins As String = "INSERT INTO config (ServerPort, MaxDayToKeep, CaptureException, SmtpServer, SmtpPort, SmtpUser, SmtpPassword, ErrorLevel, RegistryLog, Admin_AD, MailFrom, Password_AD, MSSqlIstance, SQLUser, SQLPassword, SQLPort, domain_AD, SSLTSL, Antivirus, Persistence, Polling_minutes, KEY) VALUES (@ServerPort, @MaxDayToKeep, @CaptureException, @SmtpServer, @SmtpPort, @SmtpUser, @SmtpPassword, @ErrorLevel, @RegistryLog, @Admin_AD, @MailFrom, @Password_AD, @MSSqlIstance, @SQLUser, @SQLPassword, @SQLPort, @domain_AD, @SSLTSL, @Antivirus, @Persistence, @Polling_minutes, @KEY)"
    Public Const InsS As String = "INSERT INTO Report (Destination, type, frequency, day, hour, minute, filter) VALUES (@Destination, @type, @frequency, @day, @hour, @minute, @filter)"
End Class

Public Class t
    Public Const Report As String = "Report"
    Public Const Config As String = "config"
End Class

Public Class STRINGS_Data
    Public Const AntivirusName As String = "AntivirusName"
    Public Const Antivirus_Name_Sw As String = "Antivirus_Name_Sw"
    Public Const ComputerName As String = "ComputerName"
    Public Const Cont As String = "Cont"
    Public Const DateTime As String = "DateTime"
    Public Const DateValue As String = "DateValue"
    Public Const ID_NETWORK As String = "ID_NETWORK"
    Public Const ID_PC As String = "ID_PC"
    Public Const IP_ADDRESS As String = "IP_ADDRESS"
    Public Const Id As String = "Id"
    Public Const InternetAssignedNumbersAuthority As String = "InternetAssignedNumbersAuthority"
    Public Const MAC_ADDRESS As String = "MAC_ADDRESS"
    Public Const MaxValue As String = "MaxValue"
    Public Const NETWORK_FQDN As String = "NETWORK_FQDN"
    Public Const NETWORK_NETMASK As String = "NETWORK_NETMASK"
    Public Const Name_Sw As String = "Name_Sw"
    Public Const Network_IP_EXT As String = "Network_IP_EXT"
    Public Const Network_IP_Int As String = "Network_IP_Int"
    Public Const count As String = "count"
End Class

Public Class DataBaseField
    Public Const BitsOS As String = "BitsOS"
    Public Const Colums As String = "Colums"
    Public Const DatePC As String = "DatePC"
    Public Const Description As String = "Description"
    Public Const DriverVersion As String = "DriverVersion"
    Public Const Enabled As String = "Enabled"
    Public Const Folder As String = "Folder"
    Public Const ID_Computer As String = "ID_Computer"
    Public Const IdGroup As String = "IdGroup"
    Public Const Location As String = "Location"
    Public Const Name As String = "Name"
    Public Const NameOS As String = "NameOS"
    Public Const Network As String = "Network"
    Public Const OSKey As String = "OSKey"
    Public Const Port As String = "Port"
    Public Const RegEx As String = "RegEx"
    Public Const SharedName As String = "SharedName"
    Public Const Status As String = "Status"
    Public Const Sync As String = "Sync"
    Public Const Template As String = "Template"
    Public Const VersionOS As String = "VersionOS"
    Public Const WindowsDir As String = "WindowsDir"
End Class

Public Class SqlQueryMacroBase
    Public Const AddPrinter As String = "INSERT INTO printer (Id_Computer, Name, Description, Location, Status, Port, Network, SharedName, DriverVersion, [Default], DatePC) VALUES (@ID_Computer, @Name, @Description, @Location, @Status, @Port, @Network, @SharedName, @DriverVersion, @Default, @DatePC)"
    Public Const OSExist As String = "SELECT COUNT(*) FROM os WHERE Id_Computer=@ID_Computer"
    Public Const AddOS As String = "INSERT INTO os (Id_Computer, NameOS, BitsOS, VersionOS, WindowsDir, OSKey, OPSDate) VALUES (@ID_Computer, @NameOS, @BitsOS, @VersionOS, @WindowsDir, @OSKey, @DatePC)"
    Public Const AddShare As String = "INSERT INTO share (Id_Computer, Name, Description, Folder, LastModified) VALUES (@ID_Computer, @Name, @Description, @Folder, @DatePC)"
    Public Const AddProcessApproved As String = "INSERT INTO process (Id_Computer, Name, Memory, DatePC, Approved) VALUES ("
    Public Const AddProcess As String = "INSERT INTO process (Id_Computer, Name, Memory, DatePC) VALUES ("
    Public Const AddSyslog As String = "INSERT INTO syslog (Source, Facility, Level, Priority, Message, DatePC) VALUES ('"
    Public Const AddSyslogConfig As String = "INSERT INTO syslogconfig (Description, IdGroup, Enabled, RegEx, Colums, Template, Sync) VALUES (@Description, @IdGroup, @Enabled, @RegEx, @Colums, @Template, @Sync)"
    Public Const UpdateSyslogConfig As String = "UPDATE syslogconfig SET IdGroup=@IdGroup, Enabled=@Enabled, RegEx=@RegEx, Colums=@Colums, Sync=@Sync WHERE Description=@Description"
    Public Const UpdateSyslogConfigTemplate As String = "UPDATE syslogconfig SET IdGroup=@IdGroup, Enabled=@Enabled, RegEx=@RegEx, Colums=@Colums, Sync=@Sync, Template=@Template WHERE Description=@Description"
End Class

Public Class MainQueryString
    Public Const Readings As String = "computer"
    Public Const ReadingsQuery As String = "SELECT * FROM computer"
    Public Const IdCondition As String = "Id="
    Public Const IdColumn As String = "Id"
    Public Const ComputerNameColumn As String = "ComputerName"
    Public Const ManufacturerColumn As String = "Manufacturer"
    Public Const ModelColumn As String = "Model"
    Public Const SystemTypeColumn As String = "SystemType"
    Public Const PhisycalMemoryColumn As String = "PhisycalMemory"
    Public Const SerialColumn As String = "Serial"
    Public Const DatePcColumn As String = "Date"
End Class

Public Class MessageString
    Public Const Empty As String = "00:00:00"
    Public Const Readings As String = "Error reading the computer readings"
End Class

Public Class SQLcall
    Public Const SELECTfromComputerWHERE As String = "SELECT * FROM computer WHERE 1=1"
End Class

Public Class Fix_Error
    Public Const MSSQL_GETALERT As String = "GETALERT failed: "
    Public Const MSSQL_GETALERTHISTORY As String = "GETALERTHISTORY failed: "
    Public Const MSSQL_GETPRINTERHISTORY As String = "GETPRINTERHISTORY failed: "
    Public Const MSSQL_GETSERVICEDETECTION As String = "GETSERVICEDETECTION failed: "
    Public Const MSSQL_GETSHARE As String = "GETSHARE failed: "
    Public Const MSSQL_GETSOFTWAREDETECTION As String = "GETSOFTWAREDETECTION failed: "
    Public Const MSSQL_GETSTARTUP As String = "GETSTARTUP failed: "
    Public Const MSSQL_GETSYSLOGHOST As String = "GETSYSLOGHOST failed: "
End Class

Public Class MSSQL_FIXED
    Public Const DriverName As String = "DriverName"
    Public Const GUID As String = "GUID"
    Public Const ID As String = "ID"
    Public Const LC As String = "LC"
    Public Const LCADDED As String = "LCADDED"
    Public Const Local As String = "Local"
    Public Const Model As String = "Model"
    Public Const Name As String = "Name"
    Public Const Network As String = "Network"
    Public Const PortName As String = "PortName"
    Public Const PrinterID As String = "PrinterID"
    Public Const PrinterLCADDED As String = "PrinterLCADDED"
    Public Const SERVICE_LC As String = "SERVICE_LC"
    Public Const SERVICE_LCADDED As String = "SERVICE_LCADDED"
    Public Const SHARENAME As String = "SHARENAME"
    Public Const SYSDATE As String = "SYSDATE"
    Public Const ServerName As String = "ServerName"
    Public Const [Shared] As String = "Shared"
    Public Const UN As String = "UN"
    Public Const VendorName As String = "VendorName"
    Public Const ALERT_DATE As String = "ALERT_DATE"
    Public Const ALERT_ID As String = "ALERT_ID"
    Public Const CHOOSE_DETAILS_ALERT As String = "CHOOSE_DETAILS_ALERT"
    Public Const CONTENT As String = "CONTENT"
    Public Const IS_SOLVED As String = "IS_SOLVED"
    Public Const STATUS As String = "STATUS"
    Public Const TITLE As String = "TITLE"
    Public Const TYPE As String = "TYPE"
End Class

Public Class FIXED_QUERY
    Public Const Printer_Only_SQLITE As String = "SELECT Id_Computer AS PrinterID, Port AS PortName, Description AS VendorName, Location AS Model, Name, SharedName AS Shared, DriverVersion AS DriverName, Status AS ServerName, Network, [Default] AS Local, DatePC AS PrinterLCADDED FROM printer"
    Public Const Share_Only_SQLITE As String = "SELECT Id_Computer AS ID, Name AS GUID, Description AS UN, Folder AS SHARENAME, LastModified AS LCADDED FROM share"
    Public Const Startup_Only_SQLITE As String = "SELECT Id_Computer AS ID, Description AS UN, Command AS LC, Location AS SYSDATE, DatePC AS LCADDED FROM startup"
    Public Const Service_Only_SQLITE As String = "SELECT Name AS GUID, Description AS UN, Started AS SERVICE_LC, Caption AS SERVICE_LCADDED FROM services"
    Public Const Processes_Only_SQLITE As String = "SELECT Name AS SoftwareName FROM process"
    Public Const Alert_history_Select_Sql As String = "SELECT * FROM alert_history"
    Public Const Syslog_Host_List_Sql As String = "SELECT DISTINCT Source AS ReceiveOn FROM syslog"
End Class

Public Class FIXED_STRING
    Public Const Old_SQL As String = ""
    Public Const ERROR_FAILED_LOAD_FROM_DATABASE As String = "Failed to load from the database"
    Public Const FIELD_NAME_RECEIVE_ON As String = "ReceiveOn"
End Class

Public Class FixedString
    Public Const ERROR_SYMBOL As String = " : "
    Public Const KEY_LIMIT As String = " LIMIT "
    Public Const KEY_ORDER_BY As String = " ORDER BY "
    Public Const KEY_WHERE As String = " WHERE "
    Public Const MSSQL_DELETE As String = "DELETE"
    Public Const MSSQL_LIMIT As String = "SELECT TOP "
    Public Const MSSQL_SELECT_LIMIT As String = "SELECT TOP "
    Public Const MSSQL_PRINTER_HISTORY As String = " * FROM printer_history"
    Public Const MSSQL_PRINTER_HISTORY_LIMIT As String = " * FROM printer_history"
    Public Const MSSQL_PRINTER_HISTORY_WHERE As String = "printer_history"
    Public Const MSSQL_SHARE_ONLY As String = " * FROM share_history"
    Public Const MSSQL_SHARE_ONLY_LIMIT As String = " * FROM share_history"
    Public Const MSSQL_SHARE_ONLY_WHERE As String = "share_history"
    Public Const MSSQL_STARTUP_ONLY As String = " * FROM startup_history"
    Public Const MSSQL_STARTUP_ONLY_LIMIT As String = " * FROM startup_history"
    Public Const MSSQL_STARTUP_WHERE As String = "startup_history"
    Public Const MSSQL_SELECT_FROM_SOFTWARE_DETECT As String = "SELECT * FROM service_detect"
    Public Const MSSQL_SELECT_FROM_PROCESSES As String = "SELECT * FROM process_detect"
    Public Const MSSQL_SERVICE_DETECT_WHERE As String = "service_detect"
    Public Const MSSQL_SOFTWARE_DETECT_WHERE As String = "software_detect"
    Public Const MSSQL_SERVICE_DETECT_GROUP_BY As String = " GROUP BY Name"
    Public Const MSSQL_SOFTWARE_DETECT_GROUP_BY As String = " GROUP BY Name"
    Public Const MSSQL_PROCESSES_DETECT_GROUP_BY As String = " GROUP BY Name"
    Public Const MSSQL_COMPUTER_SHARE_GROUP_BY As String = " GROUP BY Name"
    Public Class FixedString
        Inherits Global.CommonLibrary.FIXED_STRING
    End Class
    Public Class Fixed_Query
        Inherits Global.CommonLibrary.FIXED_QUERY
    End Class
    Public Class MSSQL_FIXED
        Inherits Global.CommonLibrary.MSSQL_FIXED
    End Class
    Public Class symbol
        Public Const EMPTY As String = ""
    End Class
End Class

''' <summary>Column groups that ManagementDate.tp receives as the table of a date column.</summary>
Public Class cmbFields
    Public Class ModuleType
        Public Const ZALVAVIAProcess As String = "process"
    End Class
End Class

''' <summary>Where the data classes find the database: the SQLite file beside the program.</summary>
Public Class Main
    Public Shared Function GetDatabase() As String
        Return "Data Source=" & IO.Path.Combine(System.Windows.Forms.Application.StartupPath, "db.sqlite") & ";"
    End Function
End Class

''' <summary>
''' Localised texts, read by number. The numbers give no hint of the text, so each entry holds the
''' empty string.
''' </summary>
Public Class Language
    Public Class LocalisedText
        Public ReadOnly Property Number As Integer
        Public ReadOnly Property Value As String = String.Empty
        Public Sub New(key As Integer)
            Me.Number = key
        End Sub
    End Class
    Public Shared Function GetLocalisedText(key As Integer) As LocalisedText
        Return New LocalisedText(key)
    End Function
End Class

Namespace Helper.ITAssetTool.DataType
    ''' <summary>State of a scheduled job.</summary>
    Public Class JobState
        Public Const ACTIVE As String = "ACTIVE"
    End Class
End Namespace
