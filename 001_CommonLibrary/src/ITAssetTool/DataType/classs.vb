' Defines serializable record types, all deriving from DbRecord, for readings about computers and
' the devices tied to them: disks, shares, startup entries, network adapters, antivirus, displays,
' BIOS and SNMP/MIB data. Each record gets its values through its constructor and exposes them
' through properties, most of them read-only, with a few setters for values filled in later. Most
' records take a timestamp argument: a DateTime is turned into a Double through
' ManagementDate.DateTimeToEpoch, any other value is stored as a Double directly, and the Datepc
' property returns that Double as a String. Computer can also load itself from the SQLite database
' by id, and two Computers compare equal by name alone.
Imports System.Data.SQLite
Namespace ITAssetTool.DataType
''' <summary>
''' Computer carries one machine's reading. Most values arrive as constructor arguments and are
''' read-only afterwards, while purchase date, BIOS details and uptime can also be set later.
''' </summary>
<Serializable()> _
Public Class Computer
    Inherits DbRecord
    Private ComputerName_ As String
    Private UserName_ As String
    Private Manufacturer_ As String
    Private Model_ As String
    Private SystemType_ As String
    Private PhisycalMemory_ As String
    Private Serial_ As String
    ''' <summary>
    ''' PcDate_ holds -1 when the constructor gets no date argument.
    ''' </summary>
    Private PcDate_ As Integer
    Private WinFirewall_ As String
    Private Antivirus_ As String
    Private Office_ As String
    Private Resolution_ As String
    Private Notebook_ As String
    Private MonitorSize_ As String
    Private PurchaseDate_ As Integer
    Private Enable_ As String
    ''' <summary>
    ''' Warranty_ is a String although the constructor's default is the number -1, so an omitted
    ''' warranty reads back as "-1".
    ''' </summary>
    Private Warranty_ As String
    ''' <summary>
    ''' Uptime_ is kept as a TimeSpan, built by parsing the constructor's UpTime argument.
    ''' </summary>
    Private Uptime_ As TimeSpan
    Private AntivirusUpdated_ As String
    Private AntivirusEnabled_ As String
    Private BIOSManufacturer_ As String
    Private BIOSVersion_ As String
    Private BIOSDate_ As String
    Private FullApproved_ As Integer
    ''' <summary>
    ''' The parameters have no declared types, so they are Object and are converted implicitly when
    ''' assigned to the typed fields. A value that cannot convert, such as non-numeric text for
    ''' PcDate or PurchaseDate, throws InvalidCastException at that assignment. Id, PcDate,
    ''' PurchaseDate and Warranty default to -1, and FullApproved and UpTime default to 0.
    ''' </summary>
    Public Sub New(
                ByVal ComputerName, ByVal Username, ByVal Manufacturer, ByVal Model, 
                ByVal SystemType, ByVal PhisycalMemory, ByVal Serial, ByVal Enable,
                Optional ByVal WinFirewall = "",
                Optional ByVal Antivirus = "",
                Optional ByVal AntivirusEnabled = "",
                Optional ByVal AntivirusUpdated = "",
                Optional ByVal Office = "",
                Optional ByVal Resolution = "",
                Optional ByVal PcDate = -1,
                Optional ByVal Id = -1,
                Optional ByVal Notebook = "",
                Optional ByVal MonitorSize = "",
                Optional ByVal PurchaseDate = -1,
                Optional ByVal Warranty = -1,
                Optional ByVal BIOSManufacturer = "",
                Optional ByVal BiosVersion = "",
                Optional ByVal BIOSDate = "",
                Optional ByVal FullApproved = 0,
                Optional ByVal UpTime = 0
                )
        ' Id belongs to the DbRecord base and stays -1 when the caller omits it.
        Me.Id = Id
        ' Name, manufacturer, model and system type are trimmed, so " PC01 " is stored as "PC01".
        ' This matters because Equals compares ComputerName directly. The user name and the
        ' remaining text values are stored exactly as given.
        ComputerName_ = Trim(ComputerName)
        UserName_ = Username
        Manufacturer_ = Trim(Manufacturer)
        Model_ = Trim(Model)
        SystemType_ = Trim(SystemType)
        PhisycalMemory_ = PhisycalMemory
        ' The default UpTime of 0 compares equal to Nothing, as does Nothing itself, so in both
        ' cases the TimeSpan comes from parsing MessageString.Empty instead of the argument.
        If UpTime = Nothing Then
            Uptime_ = TimeSpan.Parse(MessageString.Empty)
        Else
            ' Any other value is converted to text and parsed. "1.02:03:04" gives 1 day, 2 hours,
            ' 3 minutes and 4 seconds, and a plain 5 gives 5 days. Text that does not parse throws
            ' FormatException out of the constructor.
            Uptime_ = TimeSpan.Parse(UpTime)
        End If
        ' ToString is called on these arguments, so passing Nothing for firewall, antivirus,
        ' office, resolution or either antivirus flag throws NullReferenceException. When they are
        ' omitted, their empty-string defaults are used.
        WinFirewall_ = WinFirewall.ToString
        Antivirus_ = Antivirus.ToString
        Office_ = Office.ToString
        Resolution_ = Resolution.ToString
        Enable_ = Enable
        Notebook_ = Notebook
        MonitorSize_ = MonitorSize
        PurchaseDate_ = PurchaseDate
        Warranty_ = Warranty
        AntivirusEnabled_ = AntivirusEnabled.ToString
        AntivirusUpdated_ = AntivirusUpdated.ToString
        BIOSManufacturer_ = BIOSManufacturer
        BIOSVersion_ = BiosVersion
        BIOSDate_ = BIOSDate
        FullApproved_ = FullApproved
        Serial_ = Serial
        PcDate_ = PcDate
    End Sub
    ''' <summary>
    ''' Loads a Computer by id. The whole readings query is filled into a DataSet, and the rows are
    ''' then filtered in memory with DataTable.Select. Only id, name, manufacturer, model, system
    ''' type, memory, serial and date are read. Every other field keeps its type default: Nothing
    ''' for strings, 0 for integers and a zero TimeSpan for uptime.
    ''' </summary>
    Public Sub New(ByVal Id)
        Dim ConnectionString As String = Main.GetDatabase
        Dim connection = New SQLiteConnection(ConnectionString)
        Dim ds = New DataSet
        Dim da = New SQLiteDataAdapter(MainQueryString.ReadingsQuery, connection)
        ' Fill opens the closed connection for the query and closes it again when it finishes.
        da.Fill(ds, MainQueryString.Readings)
        Dim dtr As DataRow
        ' The id is appended to MainQueryString.IdCondition to form the filter expression, so it
        ' must format into a value the filter syntax accepts. If several rows match, each
        ' overwrites the fields and the last one wins. If none match, every field, Id included,
        ' keeps its default.
        For Each dtr In ds.Tables(MainQueryString.Readings).Select(MainQueryString.IdCondition & Id) 'First podria ser suficiente
            ' Column values are converted implicitly, so a DBNull in any of these columns throws
            ' InvalidCastException.
            Me.Id = dtr(MainQueryString.IdColumn)
            ComputerName_ = dtr(MainQueryString.ComputerNameColumn)
            Manufacturer_ = dtr(MainQueryString.ManufacturerColumn)
            Model_ = dtr(MainQueryString.ModelColumn)
            SystemType_ = dtr(MainQueryString.SystemTypeColumn)
            PhisycalMemory_ = dtr(MainQueryString.PhisycalMemoryColumn)
            Serial_ = dtr(MainQueryString.SerialColumn)
            PcDate_ = dtr(MainQueryString.DatePcColumn)
        Next
        connection.Close()
    End Sub
    ''' <summary>
    ''' Two Computers are equal when they have the exact same runtime type and their ComputerName
    ''' values compare equal. Every other field is ignored, so two readings with the same name
    ''' compare equal even if their hardware values differ.
    ''' </summary>
    Public Overrides Function Equals(obj As Object) As Boolean
        Try
            ' Because the check is for the exact type, an instance of a derived class never equals
            ' a plain Computer, and the reverse holds too.
            If obj Is Nothing OrElse Not Me.GetType() Is obj.GetType() Then
                Return False
            End If
            Dim pc As Computer = obj
            If Me.ComputerName = pc.ComputerName Then
                Return True
            End If
            Return False
        Catch ex As Exception
            MsgBox(MessageString.Readings)
        End Try
    End Function
    ReadOnly Property ComputerName As String
        Get
            Return ComputerName_
        End Get
    End Property
    ''' <summary>
    ''' Warranty returns the text stored by the constructor, for example "-1" when the argument was
    ''' omitted.
    ''' </summary>
    ReadOnly Property Warranty As String
        Get
            Return Warranty_
        End Get
    End Property
    ReadOnly Property FullApproved As Integer
        Get
            Return FullApproved_
        End Get
    End Property
    ReadOnly Property Manufacturer As String
        Get
            Return Manufacturer_
        End Get
    End Property
    ReadOnly Property Model As String
        Get
            Return Model_
        End Get
    End Property
    ReadOnly Property UserName As String
        Get
            Return UserName_
        End Get
    End Property
    ReadOnly Property SystemType As String
        Get
            Return SystemType_
        End Get
    End Property
    ReadOnly Property PhisycalMemory As String
        Get
            Return PhisycalMemory_
        End Get
    End Property
    ReadOnly Property Serial As String
        Get
            Return Serial_
        End Get
    End Property
    ReadOnly Property PcDate As Integer
        Get
            Return PcDate_
        End Get
    End Property
    ReadOnly Property Antivirus As String
        Get
            Return Antivirus_
        End Get
    End Property
    ReadOnly Property AntivirusEnabled As String
        Get
            Return AntivirusEnabled_
        End Get
    End Property
    ReadOnly Property AntivirusUpdated As String
        Get
            Return AntivirusUpdated_
        End Get
    End Property
    ReadOnly Property Resolution As String
        Get
            Return Resolution_
        End Get
    End Property
    ReadOnly Property WinFirewall As String
        Get
            Return WinFirewall_
        End Get
    End Property
    ReadOnly Property Office As String
        Get
            Return Office_
        End Get
    End Property
    ReadOnly Property Enable As String
        Get
            Return Enable_
        End Get
    End Property
    ReadOnly Property Notebook As String
        Get
            Return Notebook_
        End Get
    End Property
    ReadOnly Property MonitorSize As String
        Get
            Return MonitorSize_
        End Get
    End Property
    ''' <summary>
    ''' PurchaseDate, the three BIOS values and UpTime have setters, so they can be changed after
    ''' construction. The other values come only through a constructor.
    ''' </summary>
    Property PurchaseDate As Integer
        Get
            Return PurchaseDate_
        End Get
        Set(value As Integer)
            PurchaseDate_ = value
        End Set
    End Property
    Property BIOSManufacturer As String
        Get
            Return BIOSManufacturer_
        End Get
        Set(value As String)
            BIOSManufacturer_ = value
        End Set
    End Property
    Property BIOSVersion As String
        Get
            Return BIOSVersion_
        End Get
        Set(value As String)
            BIOSVersion_ = value
        End Set
    End Property
    Property BIOSDate As String
        Get
            Return BIOSDate_
        End Get
        Set(value As String)
            BIOSDate_ = value
        End Set
    End Property
    Property UpTime As TimeSpan
        Get
            Return Uptime_
        End Get
        Set(value As TimeSpan)
            Uptime_ = value
        End Set
    End Property
End Class

''' <summary>
''' BIOS holds brand, version and date as untyped constructor arguments stored as text, with no
''' parsing.
''' </summary>
<Serializable()> _
Public Class BIOS
    Inherits DbRecord
    Private Band_ As String
    Private Version_ As String
    Private BiosDate_ As String

    Public Sub New(ByVal Brand, ByVal Version, ByVal BiosDate)
        ' The Brand argument is stored in Band_, which the Brand property reads back.
        Band_ = Brand
        Version_ = Version
        BiosDate_ = BiosDate
    End Sub
    ReadOnly Property BiosDate As String
        Get
            Return BiosDate_
        End Get
    End Property

    ReadOnly Property Brand As String
        Get
            Return Band_
        End Get
    End Property
    ReadOnly Property Version As String
        Get
            Return Version_
        End Get
    End Property

End Class

''' <summary>
''' PhysicalDisk describes one disk linked to the computer id in Id_Computer. Its size is kept as a
''' Double, with a timestamp like the other records.
''' </summary>
<Serializable()> _
Public Class PhysicalDisk
    Inherits DbRecord
    Private Id_Computer_ As String
    Private DeviceId_ As String
    Private FriendlyName_ As String
    Private MediaType_ As String
    Private SerialNumber_ As String
    Private FirmwareVersion_ As String
    ''' <summary>
    ''' Size_ starts at 0, and that value survives when the constructor receives DBNull for Size.
    ''' </summary>
    Private Size_ As Double = 0
    Private datepc_ As Double
    Public Sub New(ByVal Id_Computer, ByVal DeviceId, ByVal FriendlyName, ByVal MediaType, ByVal SerialNumber, ByVal FirmwareVersion, ByVal Size, ByVal datepc)
        Id_Computer_ = Id_Computer
        DeviceId_ = DeviceId
        FriendlyName_ = FriendlyName
        MediaType_ = MediaType
        SerialNumber_ = SerialNumber
        FirmwareVersion_ = FirmwareVersion
        ' A DBNull size leaves Size_ at 0, so the disk reports "0". Any other value is converted
        ' to Double, and Nothing also becomes 0.
        If Not IsDBNull(Size) Then
            Size_ = Size
        End If

        ' A DateTime is turned into a Double through ManagementDate.DateTimeToEpoch. Anything else
        ' is converted straight to Double, so DBNull here throws InvalidCastException, and numeric
        ' text such as "1700000000" becomes 1700000000.
        If TypeOf datepc Is DateTime Then
            datepc_ = ManagementDate.DateTimeToEpoch(datepc)
        Else
            datepc_ = datepc
        End If
    End Sub
    ReadOnly Property Id_Computer As String
        Get
            Return Id_Computer_
        End Get
    End Property
    ReadOnly Property FriendlyName As String
        Get
            Return FriendlyName_
        End Get
    End Property
    ReadOnly Property DeviceId As String
        Get
            Return DeviceId_
        End Get
    End Property
    ReadOnly Property MediaType As String
        Get
            Return MediaType_
        End Get
    End Property
    ''' <summary>
    ''' The Double is returned as a String, so a size of 500107862016 reads back as "500107862016".
    ''' </summary>
    ReadOnly Property Size As String
        Get
            Return Size_
        End Get
    End Property
    ReadOnly Property SerialNumber As String
        Get
            Return SerialNumber_
        End Get
    End Property
    ReadOnly Property FirmwareVersion As String
        Get
            Return FirmwareVersion_
        End Get
    End Property
    ''' <summary>
    ''' The stored Double is converted to String using the current culture's number format, which
    ''' decides the decimal separator of any fraction.
    ''' </summary>
    ReadOnly Property Datepc As String
        Get
            Return datepc_
        End Get
    End Property
End Class

''' <summary>
''' MIBROW holds one row of MIB data: Id, Name, Description, UM and OID as text, plus a timestamp.
''' Its own Id property is a String, and it hides the Id inherited from DbRecord.
''' </summary>
<Serializable()> _
Public Class MIBROW
    Inherits DbRecord
    Private Id_ As String
    Private Name_ As String
    Private Description_ As String
    Private UM_ As String
    Private OID_ As String
    Private datepc_ As Double
    Public Sub New(ByVal Id, ByVal Name, ByVal Description, ByVal UM, ByVal OID, ByVal datepc)
        Id_ = Id
        Name_ = Name
        Description_ = Description
        OID_ = OID
        UM_ = UM
        ' The timestamp follows the same DateTime-or-number rule as PhysicalDisk, so DBNull throws
        ' here as well.
        If TypeOf datepc Is DateTime Then
            datepc_ = ManagementDate.DateTimeToEpoch(datepc)
        Else
            datepc_ = datepc
        End If
    End Sub
    ReadOnly Property Id As String
        Get
            Return Id_
        End Get
    End Property
    ReadOnly Property Name As String
        Get
            Return Name_
        End Get
    End Property
    ReadOnly Property Description As String
        Get
            Return Description_
        End Get
    End Property
    ReadOnly Property OID As String
        Get
            Return OID_
        End Get
    End Property
    ReadOnly Property UM As String
        Get
            Return UM_
        End Get
    End Property
    ReadOnly Property Datepc As String
        Get
            Return datepc_
        End Get
    End Property

End Class


''' <summary>
''' MIBTESTATA groups MIBROW rows under one Id, name, description, contact and file. Table_ refers
''' to the very List the caller passed, so later changes to that list show through Table, and a
''' Nothing argument makes Table return Nothing.
''' </summary>
<Serializable()> _
Public Class MIBTESTATA
    Inherits DbRecord
    Private Id_ As String
    Private Name_ As String
    Private Description_ As String
    Private Contact_ As String
    Private File_ As String
    Private Table_ As List(Of MIBROW)
    Private datepc_ As Double

    ''' <summary>
    ''' Table is untyped, so an argument that is not a List(Of MIBROW) throws InvalidCastException
    ''' when it is assigned.
    ''' </summary>
    Public Sub New(ByVal Id, ByVal Name, ByVal Description, ByVal Contact, ByVal File, ByVal Table, ByVal datepc)
        Id_ = Id
        Name_ = Name
        Description_ = Description
        Contact_ = Contact
        File_ = File
        Table_ = Table
        If TypeOf datepc Is DateTime Then
            datepc_ = ManagementDate.DateTimeToEpoch(datepc)
        Else
            datepc_ = datepc
        End If
    End Sub
    ReadOnly Property Id As String
        Get
            Return Id_
        End Get
    End Property
    ReadOnly Property Name As String
        Get
            Return Name_
        End Get
    End Property
    ReadOnly Property Description As String
        Get
            Return Description_
        End Get
    End Property
    ReadOnly Property Contact As String
        Get
            Return Contact_
        End Get
    End Property
    ReadOnly Property File As String
        Get
            Return File_
        End Get
    End Property
    ReadOnly Property Table As List(Of MIBROW)
        Get
            Return Table_
        End Get
    End Property
    ReadOnly Property Datepc As String
        Get
            Return datepc_
        End Get
    End Property
End Class

''' <summary>
''' Share records one shared folder on the computer given by Id_Computer, with its name,
''' description, folder path and timestamp.
''' </summary>
<Serializable()> _
Public Class Share
    Inherits DbRecord
    Private Id_Computer_ As String
    Private Name_ As String
    Private Description_ As String
    Private Folder_ As String
    Private datepc_ As Double
    Public Sub New(ByVal Id_Computer, ByVal Name, ByVal description, ByVal folder, ByVal datepc)
        Id_Computer_ = Id_Computer
        Name_ = Name
        Description_ = description
        Folder_ = folder
        ' A DateTime timestamp goes through DateTimeToEpoch, while a number is kept as it is, so
        ' both forms end up as the same kind of Double value.
        If TypeOf datepc Is DateTime Then
            datepc_ = ManagementDate.DateTimeToEpoch(datepc)
        Else
            datepc_ = datepc
        End If
    End Sub
    ReadOnly Property Id_Computer As String
        Get
            Return Id_Computer_
        End Get
    End Property
    ReadOnly Property Name As String
        Get
            Return Name_
        End Get
    End Property

    ReadOnly Property Description As String
        Get
            Return Description_
        End Get
    End Property
    ReadOnly Property Folder As String
        Get
            Return Folder_
        End Get
    End Property
    ReadOnly Property Datepc As String
        Get
            Return datepc_
        End Get
    End Property
End Class
''' <summary>
''' Startup records one startup entry on a computer: name, caption, description, command, location
''' and user, all stored as given, plus a timestamp.
''' </summary>
<Serializable()> _
Public Class Startup
    Inherits DbRecord
    Private Id_Computer_ As String
    Private Name_ As String
    Private Caption_ As String
    Private Description_ As String
    Private Command_ As String
    Private Location_ As String
    Private User_ As String
    Private datepc_ As Double

    Public Sub New(ByVal Id_Computer, ByVal Name, ByVal Caption, ByVal Description, ByVal Command, ByVal Location, ByVal User, ByVal datepc)
        Id_Computer_ = Id_Computer
        Name_ = Name
        Caption_ = Caption
        Description_ = Description
        Command_ = Command
        Location_ = Location
        User_ = User
        If TypeOf datepc Is DateTime Then
            datepc_ = ManagementDate.DateTimeToEpoch(datepc)
        Else
            datepc_ = datepc
        End If
    End Sub
    ReadOnly Property Id_Computer As String
        Get
            Return Id_Computer_
        End Get
    End Property
    ReadOnly Property Name As String
        Get
            Return Name_
        End Get
    End Property
    ReadOnly Property Caption As String
        Get
            Return Caption_
        End Get
    End Property
    ReadOnly Property Description As String
        Get
            Return Description_
        End Get
    End Property
    ReadOnly Property Command As String
        Get
            Return Command_
        End Get
    End Property
    ReadOnly Property Location As String
        Get
            Return Location_
        End Get
    End Property
    ReadOnly Property User As String
        Get
            Return User_
        End Get
    End Property
    ReadOnly Property Datepc As String
        Get
            Return datepc_
        End Get
    End Property
End Class
''' <summary>
''' Network describes one network adapter. Unlike most other records it takes no timestamp, and it
''' keeps Enabled as a Boolean while every other value is text.
''' </summary>
<Serializable()> _
Public Class Network
    Inherits DbRecord
    Private Name_ As String
    Private Enabled_ As Boolean
    Private DHCPEnabled_ As String
    Private IPAddress_ As String
    Private IPSubnet_ As String
    Private DNS_ As String
    Private MACAddress_ As String
    Private DefaultIPGateway_ As String
    Public Sub New(ByVal Name, ByVal Enabled, ByVal DHCP, ByVal IP, ByVal Subnet, ByVal gateway, ByVal DNS, ByVal mac)
        Name_ = Name
        ' Enabled is converted to Boolean here, so "True" or a nonzero number becomes True, and
        ' text that is neither a Boolean nor a number throws. The Enabled property turns it back
        ' into "True" or "False".
        Enabled_ = Enabled
        ' DHCP stays a String, unlike Enabled, so it reads back exactly as passed.
        DHCPEnabled_ = DHCP
        IPAddress_ = IP
        IPSubnet_ = Subnet
        DNS_ = DNS
        MACAddress_ = mac
        ' The gateway comes before DNS in the parameter list, so callers pass the gateway as the
        ' sixth argument and DNS as the seventh.
        DefaultIPGateway_ = gateway
    End Sub
    ReadOnly Property DNS As String
        Get
            Return DNS_
        End Get
    End Property
    ReadOnly Property Enabled As String
        Get
            Return Enabled_
        End Get
    End Property
    ReadOnly Property Name As String
        Get
            Return Name_
        End Get
    End Property
    ReadOnly Property DHCPEnabled As String
        Get
            Return DHCPEnabled_
        End Get
    End Property
    ReadOnly Property IPAddress As String
        Get
            Return IPAddress_
        End Get
    End Property
    ReadOnly Property IPSubnet As String
        Get
            Return IPSubnet_
        End Get
    End Property
    ReadOnly Property MACAddress As String
        Get
            Return MACAddress_
        End Get
    End Property
    ReadOnly Property DefaultIPGateway As String
        Get
            Return DefaultIPGateway_
        End Get
    End Property
End Class
''' <summary>
''' Antivirus holds a product's name, version and its enabled and updated state, all as text, with
''' no timestamp. A Boolean passed for Enabled or Updated reads back as "True" or "False".
''' </summary>
<Serializable()> _
Public Class Antivirus
    Inherits DbRecord
    Private Name_ As String
    Private Version_ As String
    Private Enabled_ As String
    Private Updated_ As String

    Public Sub New(ByVal Name, ByVal Version, ByVal Enabled, ByVal Updated)
        Name_ = Name
        Version_ = Version
        Enabled_ = Enabled
        Updated_ = Updated
    End Sub
    ReadOnly Property Enabled As String
        Get
            Return Enabled_
        End Get
    End Property
    ReadOnly Property Name As String
        Get
            Return Name_
        End Get
    End Property
    ReadOnly Property Version As String
        Get
            Return Version_
        End Get
    End Property
    ReadOnly Property Updated As String
        Get
            Return Updated_
        End Get
    End Property
End Class
''' <summary>
''' MIB keeps OldOID and NewOID side by side for a vendor and type, together with the Modificator
''' and Options text and a timestamp.
''' </summary>
<Serializable()> _
Public Class MIB
    Inherits DbRecord
    Private Vendor_ As String
    Private Type_ As String
    Private OldOID_ As String
    Private NewOID_ As String
    Private Modificator_ As String
    Private Options_ As String
    Private datepc_ As Double
    ''' <summary>
    ''' The Oid arguments are stored as text without any format check, so their values are exactly
    ''' what the caller supplied.
    ''' </summary>
    Public Sub New(ByVal Vendor, ByVal Type, ByVal OldOid, ByVal NewOid, ByVal Modificator, ByVal Options, ByVal datepc)
        Vendor_ = Vendor
        Type_ = Type
        OldOID_ = OldOid
        NewOID_ = NewOid
        Modificator_ = Modificator
        Options_ = Options
        If TypeOf datepc Is DateTime Then
            datepc_ = ManagementDate.DateTimeToEpoch(datepc)
        Else
            datepc_ = datepc
        End If
    End Sub

    ReadOnly Property Vendor As String
        Get
            Return Vendor_
        End Get
    End Property
    ReadOnly Property Type As String
        Get
            Return Type_
        End Get
    End Property
    ReadOnly Property OldOid As String
        Get
            Return OldOID_
        End Get
    End Property
    ReadOnly Property NewOID As String
        Get
            Return NewOID_
        End Get
    End Property
    ReadOnly Property Modificator As String
        Get
            Return Modificator_
        End Get
    End Property
    ReadOnly Property Options As String
        Get
            Return Options_
        End Get
    End Property
    ReadOnly Property Datepc As String
        Get
            Return datepc_
        End Get
    End Property
End Class
''' <summary>
''' Display describes one monitor linked to a computer id. Size and resolution can be replaced after
''' construction through Size and Resoluzion.
''' </summary>
<Serializable()> _
Public Class Display
    Inherits DbRecord
    Private Id_Computer_ As String
    Private Name_ As String
    Private Serial_ As String
    Private Manifacturer_ As String
    Private Size_ As String
    Private Resolution_ As String
    Private datepc_ As Double
    ''' <summary>
    ''' Manifacturer comes before Serial, and Resolution before Size, in the argument list, which is
    ''' the reverse of the order in which the fields are assigned below.
    ''' </summary>
    Public Sub New(ByVal Id_Computer, ByVal Name, ByVal Manifacturer, ByVal Serial, ByVal Resolution, ByVal Size, ByVal datepc)
        Id_Computer_ = Id_Computer
        Name_ = Name
        Serial_ = Serial
        Manifacturer_ = Manifacturer
        Size_ = Size
        Resolution_ = Resolution
        If TypeOf datepc Is DateTime Then
            datepc_ = ManagementDate.DateTimeToEpoch(datepc)
        Else
            datepc_ = datepc
        End If
    End Sub
    ReadOnly Property Id_Computer As String
        Get
            Return Id_Computer_
        End Get
    End Property
    ReadOnly Property Name As String
        Get
            Return Name_
        End Get
    End Property
    Property Size As String
        Get
            Return Size_
        End Get
        Set(value As String)
            Size_ = value
        End Set
    End Property
    ReadOnly Property Serial As String
        Get
            Return Serial_
        End Get
    End Property
    ''' <summary>
    ''' Resoluzion is the only accessor for Resolution_, and it can also overwrite it.
    ''' </summary>
    Property Resoluzion As String
        Get
            Return Resolution_
        End Get
        Set(value As String)
            Resolution_ = value
        End Set
    End Property
    ReadOnly Property Manifacturer As String
        Get
            Return Manifacturer_
        End Get
    End Property
    ReadOnly Property Datepc As String
        Get
            Return datepc_
        End Get
    End Property
End Class
''' <summary>
''' OID records one value read for an OID on the device given by Id_Device, with a timestamp. The
''' OIDCode setter lets the OID be replaced after creation while the value stays fixed.
''' </summary>
<Serializable()> _
Public Class OID
    Inherits DbRecord
    Private Id_device_ As String
    Private OID_ As String
    Private Value_ As String
    Private datepc_ As Double
    Public Sub New(ByVal Id_Device, ByVal Oid, ByVal Value, ByVal datepc)
        Id_device_ = Id_Device
        OID_ = Oid
        Value_ = Value
        If TypeOf datepc Is DateTime Then
            datepc_ = ManagementDate.DateTimeToEpoch(datepc)
        Else
            datepc_ = datepc
        End If
    End Sub
    ReadOnly Property Id_Device As String
        Get
            Return Id_device_
        End Get
    End Property
    Property OIDCode As String
        Get
            Return OID_
        End Get
        Set(value As String)
            OID_ = value
        End Set
    End Property
    ReadOnly Property Value As String
        Get
            Return Value_
        End Get
    End Property
    ReadOnly Property Datepc As String
        Get
            Return datepc_
        End Get
    End Property
End Class

''' <summary>
''' SNMP summarises one device: its name, OID and OID description, description, uptime, contact,
''' location, type, IP and Ico, all as text, plus a timestamp.
''' </summary>
<Serializable()> _
Public Class SNMP
    Inherits DbRecord
    Private Id_device_ As String
    Private Name_ As String
    Private OID_ As String
    Private OIDDescription_ As String
    Private Description_ As String
    Private Uptime_ As String
    Private Contact_ As String
    Private Location_ As String
    Private Type_ As String
    Private IP_ As String
    Private Ico_ As String
    Private datepc_ As Double
    ''' <summary>
    ''' Uptime is stored as a String here, not as a TimeSpan as in Computer, so it is kept in
    ''' whatever form the caller passes and is never parsed.
    ''' </summary>
    Public Sub New(ByVal Id_Device, ByVal Name, ByVal Oid, ByVal OidDescription, ByVal Description, ByVal Uptime, ByVal Contact,
                   ByVal Location, ByVal Type, ByVal IP, ByVal Ico, ByVal datepc)
        Id_device_ = Id_Device
        Name_ = Name
        Description_ = Description
        OID_ = Oid
        OIDDescription_ = OidDescription
        Uptime_ = Uptime
        Contact_ = Contact
        Location_ = Location
        Type_ = Type
        IP_ = IP
        Ico_ = Ico
        ' As in the other records, a DateTime becomes an epoch Double and any other value must
        ' already convert to Double, or the constructor throws.
        If TypeOf datepc Is DateTime Then
            datepc_ = ManagementDate.DateTimeToEpoch(datepc)
        Else
            datepc_ = datepc
        End If
    End Sub
    ReadOnly Property Id_Device As String
        Get
            Return Id_device_
        End Get
    End Property
    ReadOnly Property Name As String
        Get
            Return Name_
        End Get
    End Property
    ReadOnly Property Description As String
        Get
            Return Description_
        End Get
    End Property
    ReadOnly Property OID As String
        Get
            Return OID_
        End Get
    End Property
    ReadOnly Property OIDDescription As String
        Get
            Return OIDDescription_
        End Get
    End Property
    ReadOnly Property Uptime As String
        Get
            Return Uptime_
        End Get
    End Property
    ReadOnly Property Contact As String
        Get
            Return Contact_
        End Get
    End Property
    ReadOnly Property Location As String
        Get
            Return Location_
        End Get
    End Property
    ReadOnly Property Type As String
        Get
            Return Type_
        End Get
    End Property
    ReadOnly Property Ico As String
        Get
            Return Ico_
        End Get
    End Property
    ReadOnly Property IP As String
        Get
            Return IP_
        End Get
    End Property
    ReadOnly Property Datepc As String
        Get
            Return datepc_
        End Get
    End Property
End Class
End Namespace
