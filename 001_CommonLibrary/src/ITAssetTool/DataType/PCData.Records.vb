Imports System.Data.SQLite
Imports System.Windows.Forms

Namespace ITAssetTool.DataType
    <Serializable()> _
    Public Class Processor
        Inherits DbRecord
        Private Id_Processor_ As String = ""
        Private Availability_ As String = ""
        Private Architecture_ As String = ""
        Private CpuStatus_ As String = ""
        Private CurrentClockSpeed_ As String = ""
        Private MaxClockSpeed_ As String = ""
        Private L2CacheSize_ As String = ""
        Private Name_ As String = ""
        Private datepc_ As Int32 = 0

        Public Sub New(Id_Processor, Name, Availability, Architecture, CpuStatus, CurrentClockSpeed, MaxClockSpeed, L2CacheSize, datepc)
            Id_Processor_ = Id_Processor
            Availability_ = Availability
            Architecture_ = Architecture
            CpuStatus_ = CpuStatus
            CurrentClockSpeed_ = CurrentClockSpeed
            MaxClockSpeed_ = MaxClockSpeed
            L2CacheSize_ = L2CacheSize
            Name_ = Name
            ' A Date is turned into an epoch number through ManagementDate.DateTimeToEpoch. Any
            ' other value is stored as given and must convert to Int32, or the constructor throws.
            If TypeOf (datepc) Is Date Then
                datepc_ = ManagementDate.DateTimeToEpoch(datepc)
            Else
                datepc_ = datepc
            End If
        End Sub

        Public ReadOnly Property Id_Processor() As String
            Get
                Id_Processor = Id_Processor_
            End Get
        End Property
        Public ReadOnly Property Availability() As String
            Get
                Availability = Availability_
            End Get
        End Property
        Public ReadOnly Property Architecture() As String
            Get
                Architecture = Architecture_
            End Get
        End Property
        Public ReadOnly Property CpuStatus() As String
            Get
                CpuStatus = CpuStatus_
            End Get
        End Property
        Public ReadOnly Property CurrentClockSpeed() As String
            Get
                CurrentClockSpeed = CurrentClockSpeed_
            End Get
        End Property
        Public ReadOnly Property MaxClockSpeed() As String
            Get
                MaxClockSpeed = MaxClockSpeed_
            End Get
        End Property
        Public ReadOnly Property L2CacheSize() As String
            Get
                L2CacheSize = L2CacheSize_
            End Get
        End Property
        Public ReadOnly Property Name() As String
            Get
                Name = Name_
            End Get
        End Property
        ''' <summary>
        ''' The Int32 epoch value is returned as text, for example 0 reads "0".
        ''' </summary>
        Public ReadOnly Property Datepc() As String
            Get
                Datepc = datepc_
            End Get
        End Property

    End Class

    <Serializable()> _
    Public Class Video
        Inherits DbRecord
        Private Id_Computer_ As String
        Private Name_ As String
        Private Ram_ As Int32 = 0
        ''' <summary>
        ''' A String field set to 0 holds the text "0", so DriverVersion reads "0" when DBNull is
        ''' passed.
        ''' </summary>
        Private DriverVersion_ As String = 0
        Private datepc_ As Double

        Public Sub New(Id_Computer, Name, Ram, DriverVersion, datepc)
            Id_Computer_ = Id_Computer
            ' Each column that can come back as DBNull is guarded, so a missing Name stays
            ' Nothing, a missing Ram stays 0 and a missing DriverVersion keeps "0". Passing DBNull
            ' straight into these fields would throw a cast error instead.
            If Not IsDBNull(Name) Then 'pezza se driver vecchi non ritornino Name
                Name_ = Name
            End If

            If Not IsDBNull(Ram) Then
                Ram_ = Ram
            End If

            If Not IsDBNull(DriverVersion) Then
                Me.DriverVersion_ = DriverVersion
            End If
            ' Same Date or number rule as Processor, but the result is kept as a Double.
            If TypeOf (datepc) Is Date Then
                datepc_ = ManagementDate.DateTimeToEpoch(datepc)
            Else
                datepc_ = datepc
            End If

        End Sub

        ''' <summary>
        ''' The form the WMI reader and the video table use: the same fields plus the driver date.
        ''' </summary>
        Public Sub New(Id_Computer, Name, Ram, DriverVersion, DriverDate, datepc)
            Me.New(Id_Computer, Name, Ram, DriverVersion, datepc)
            DriverDate_ = DriverDate
        End Sub
        Private DriverDate_ As Object
        Public ReadOnly Property DriverDate() As String
            Get
                Return If(DriverDate_ Is Nothing OrElse IsDBNull(DriverDate_), "", DriverDate_.ToString())
            End Get
        End Property

        Public ReadOnly Property Id_Computer() As String
            Get
                Id_Computer = Id_Computer_
            End Get
        End Property

        Public ReadOnly Property Name() As String
            Get
                Name = Name_
            End Get
        End Property
        Public ReadOnly Property Ram() As String
            Get
                Ram = Ram_
            End Get
        End Property
        Public ReadOnly Property DriverVersion() As String
            Get
                DriverVersion = DriverVersion_
            End Get
        End Property
        ''' <summary>
        ''' The Double is turned into text with the current culture on every read. For example, 1.5
        ''' reads "1,5" under a culture that uses a decimal comma.
        ''' </summary>
        Public ReadOnly Property Datepc() As String
            Get
                Datepc = datepc_
            End Get
        End Property

    End Class

    <Serializable()> _
    Public Class Software
        Inherits DbRecord

        Private Id_Software_ As Integer
        Private NomeSoftware_ As String
        Private VersioneSoftware_ As String
        Private Vendor_ As String
        Private Monitor_ As Boolean
        Private RegID_ As String
        Private DatePC_ As String

        ''' <summary>
        ''' This form is for rows that already have an Id and a date. RegID stays Nothing.
        ''' </summary>
        Public Sub New(Id, NomeSoftware, VersioneSoftware, Vendor, Monitor, DatePC)
            Id_Software_ = Id
            NomeSoftware_ = NomeSoftware.ToString
            VersioneSoftware_ = VersioneSoftware.ToString
            Vendor_ = Vendor.ToString
            Monitor_ = Monitor 'non è detto che questa proprietà sia cosi è stata messa solo per non modificare il codice sotto
            DatePC_ = DatePC
        End Sub
        ''' <summary>
        ''' This form carries a registry id but no database Id or date, so Id_Software reads 0 and
        ''' DatePC reads Nothing. ToString is called on the name, version, vendor and RegId, so none
        ''' of them may be Nothing.
        ''' </summary>
        Public Sub New(NomeSoftware, VersioneSoftware, Vendor, RegId, Monitor)
            NomeSoftware_ = NomeSoftware.ToString
            VersioneSoftware_ = VersioneSoftware.ToString
            Vendor_ = Vendor.ToString
            Monitor_ = Monitor 'non è detto che questa proprietà sia cosi è stata messa solo per non modificare il codice sotto
            RegID_ = RegId.ToString
        End Sub
        Public ReadOnly Property Monitor() As Boolean
            Get
                Monitor = Monitor_
            End Get
        End Property
        Public ReadOnly Property Id_Software() As Integer
            Get
                Id_Software = Id_Software_
            End Get
        End Property
        Public ReadOnly Property VersioneSoftware() As String
            Get
                VersioneSoftware = VersioneSoftware_
            End Get
        End Property

        Public ReadOnly Property NomeSoftware() As String
            Get
                NomeSoftware = NomeSoftware_
            End Get
        End Property

        Public ReadOnly Property Vendor() As String
            Get
                Vendor = Vendor_
            End Get
        End Property
        Public ReadOnly Property RegID() As String
            Get
                RegID = RegID_
            End Get
        End Property

        Public ReadOnly Property DatePC() As String
            Get
                DatePC = DatePC_
            End Get
        End Property

    End Class
    ''' <summary>
    ''' Report del singolo pc con il software listato
    ''' </summary>
    ''' <remarks></remarks>
    <Serializable()> _
       Public Class ReportSoftwareVersion
        Inherits DbRecord
        Private NameSoftware_ As String
        Private VersioneSoftware_ As String
        Private IdComputer_ As String
        Private DataRilevazione_ As String

        Public Sub New(NameSoftware, VersioneSoftware, IdComputer, DataRilevazione)
            NameSoftware_ = NameSoftware
            VersioneSoftware_ = VersioneSoftware
            IdComputer_ = IdComputer
            DataRilevazione_ = DataRilevazione
        End Sub

        Public ReadOnly Property NameSoftware() As String
            Get
                Return NameSoftware_
            End Get
        End Property
        Public ReadOnly Property VersioneSoftware() As String
            Get
                Return VersioneSoftware_
            End Get
        End Property
        Public ReadOnly Property IdComputer() As String
            Get
                Return IdComputer_
            End Get
        End Property

        Public ReadOnly Property DataRilevazione() As String
            Get
                Return DataRilevazione_
            End Get
        End Property
    End Class
    ''' <summary>
    ''' report del singolo software
    ''' </summary>
    ''' <remarks></remarks>
    <Serializable()> _
    Public Class ReportSoftware
        Inherits DbRecord

        Private IdSoftware_ As Long
        Private NomeSoftware_ As String
        Private VersioneSoftware_ As String
        Private Vendor_ As String
        Private CurrentlyInstall_ As List(Of Computer)
        Private NewInstall_ As List(Of Computer)
        Private Removed_ As List(Of Computer)
        ''' <summary>
        ''' Updated is the only list created by the field itself, so it is never Nothing even when
        ''' the other lists were passed in as Nothing.
        ''' </summary>
        Private Updated_ As List(Of PCData.Computer) = New List(Of PCData.Computer)
        Private Monitor_ As Boolean

        ''' <summary>
        ''' This starts with three new empty lists and Monitor set to True.
        ''' </summary>
        Public Sub New(NomeSoftware, VersioneSoftware, Vendor)
            Me.New(NomeSoftware, VersioneSoftware, Vendor, New List(Of Computer), New List(Of Computer), New List(Of Computer), True)
        End Sub
        ''' <summary>
        ''' The lists passed in are stored by reference, not copied. The add and remove methods
        ''' below therefore change the caller's lists, and Nothing here makes those methods throw.
        ''' </summary>
        Public Sub New(NomeSoftware, VersioneSoftware, Vendor, CurrentlyInstall, NewInstall, Removed, Monitor)
            NomeSoftware_ = NomeSoftware.ToString
            VersioneSoftware_ = VersioneSoftware.ToString
            Vendor_ = Vendor.ToString
            Monitor_ = Monitor
            CurrentlyInstall_ = CurrentlyInstall
            NewInstall_ = NewInstall
            Removed_ = Removed
            Dim mydatasoft As DataSet = New DataSet
            Dim sqlitemydataAdaptersoft As SQLiteDataAdapter
            Dim myconnect As SQLiteConnection
            Dim Datab As Database
            Dim Softwaredatarow As DataRow()
            ' This path is built from the application folder, as in Computer.New(Id).
            Dim cs As String = "Data Source=" & Application.StartupPath & "\db.sqlite;"
            myconnect = New SQLiteConnection(cs)
            ' The whole software table is read into memory and filtered there. The cost of each
            ' report object grows with the size of the table.
            sqlitemydataAdaptersoft = New SQLiteDataAdapter("SELECT * FROM software", myconnect)
            sqlitemydataAdaptersoft.Fill(mydatasoft, "software")
            Datab = Database.GetInstance()
            ' Finds the software Id by exact name, version and vendor. Each value is passed
            ' through Database.Escape and placed inside single quotes in a DataTable filter. With
            ' no match IdSoftware_ stays 0. With several matches the last row's Id is kept.
            Softwaredatarow = mydatasoft.Tables("software").Select("SoftwareName='" & Datab.Escape(NomeSoftware_) & "' AND SoftwareVersion='" & Datab.Escape(VersioneSoftware_) & "' AND Vendor='" & Datab.Escape(Vendor_) & "'")
            For Each row As DataRow In Softwaredatarow
                IdSoftware_ = row("Id")

            Next

            myconnect.Close()

        End Sub

        ''' <summary>Sets the software Id when the caller already knows it.</summary>
        Public Sub SetIdSoftware(ByVal Id As Long)
            IdSoftware_ = Id
        End Sub

        Public ReadOnly Property Id_Software() As Long
            Get
                Return IdSoftware_
            End Get
        End Property
        Public ReadOnly Property VersioneSoftware() As String
            Get
                Return VersioneSoftware_
            End Get
        End Property

        Public ReadOnly Property NomeSoftware() As String
            Get
                Return NomeSoftware_
            End Get
        End Property
        Public ReadOnly Property Vendor() As String
            Get
                Return Vendor_
            End Get

        End Property

        ''' <summary>
        ''' These untyped properties and functions return the same list objects held by this report;
        ''' callers that change them change the report.
        ''' </summary>
        Public ReadOnly Property CurrentlyInstall()
            Get
                Return CurrentlyInstall_
            End Get

        End Property

        Public ReadOnly Property NewInstall()
            Get
                Return NewInstall_
            End Get

        End Property

        Public Sub CurrentlyInstallAddPC(ByVal pc As Computer)
            CurrentlyInstall_.Add(pc)
        End Sub

        ''' <summary>
        ''' List.Remove uses the Equals override above, so this drops the first computer with the
        ''' same ComputerName, even if it is a different instance. If no computer matches, the list
        ''' is left as it is.
        ''' </summary>
        Public Sub CurrentlyInstallRemovePC(ByVal pc As Computer)
            CurrentlyInstall_.Remove(pc)
        End Sub

        Public Sub NewInstallAddPC(ByVal pc As Computer)
            NewInstall_.Add(pc)
        End Sub

        Public Sub NewInstallRemovePC(ByVal pc As Computer)
            NewInstall_.Remove(pc)
        End Sub

        Public Sub RemovedAddPC(ByVal pc As Computer)
            Removed_.Add(pc)
        End Sub

        Public Sub RemovedRemovePC(ByVal pc As Computer)
            Removed_.Remove(pc)
        End Sub
        ''' <summary>
        ''' Each call opens the database and loads the computer with this Id, so adding many
        ''' computers means many full table reads.
        ''' </summary>
        Public Sub UpdatedAddPC(ByVal Id_Computer As Integer)
            Updated_.Add(New PCData.Computer(Id_Computer))

        End Sub


        Public Function GetInstallListPC()
            Return NewInstall_
        End Function
        Public Function GetRemovedListPC()
            Return Removed_
        End Function
        Public Function GetCurrentlyInstallListPC()
            Return CurrentlyInstall_
        End Function
        Public Function GetUpdatedListPC()
            Return Updated_
        End Function
        Public ReadOnly Property Removed()
            Get
                Return Removed_
            End Get
        End Property

        Public ReadOnly Property Updated()
            Get
                Return Updated_
            End Get
        End Property

        'If true il sistema lo deve mostrare solo se false il sistema lo deve ignorare
        Public ReadOnly Property Monitor()
            Get
                Return Monitor_
            End Get
        End Property
    End Class

    <Serializable()> _
    Public Class ReportProcess
        Inherits DbRecord
        Private NameProcess_ As String
        Private MemoryProcess_ As Int32
        Private ExecutionCount_ As String
        Private DateProcess_ As Integer
        Private Approved_ As Boolean

        ''' <summary>
        ''' MemoryProcess arrives as a Long but is stored in an Int32. A value above 2,147,483,647,
        ''' for example 3,000,000,000 bytes, throws an OverflowException here.
        ''' </summary>
        Public Sub New(ByVal NameProcess As String, ByVal MemoryProcess As Long, ByVal DateProcess As Integer, ByVal ExecutionCount As String, ByVal Approved As Boolean)
            Me.ExecutionCount_ = ExecutionCount
            Me.NameProcess_ = NameProcess
            Me.MemoryProcess_ = MemoryProcess
            Me.DateProcess_ = DateProcess
            Me.Approved_ = Approved
        End Sub
        Public ReadOnly Property ExecutionCount() As String
            Get
                Return ExecutionCount_
            End Get
        End Property

        Public ReadOnly Property NameProcess() As String
            Get
                Return NameProcess_
            End Get
        End Property
        Public ReadOnly Property MemoryProcess() As Integer
            Get
                Return MemoryProcess_
            End Get
        End Property
        Public ReadOnly Property DateProcess() As String
            Get
                Return DateProcess_
            End Get
        End Property
        Public ReadOnly Property Approved() As Boolean
            Get
                Return Approved_
            End Get
        End Property
    End Class
    <Serializable()> _
    Public Class ReportPCProcess
        Inherits DbRecord
        Private NameProcess_ As String
        Private PC_ As String
        Public Sub New(ByVal NameProcess As String, ByVal PC As String)
            Me.PC_ = PC
            Me.NameProcess_ = NameProcess
        End Sub
        Public ReadOnly Property PC() As String
            Get
                Return PC_
            End Get
        End Property

        Public ReadOnly Property NameProcess() As String
            Get
                Return NameProcess_
            End Get
        End Property
    End Class

    <Serializable()> _
    Public Class SCHEDULE
        Inherits DbRecord

        Private destination_ As String
        Private type_ As String
        Private frequency_ As String
        Private day_ As Integer
        Private hour_ As Integer
        Private minute_ As Integer
        Public Sub New(ByVal destination As String, ByVal type As String, ByVal frequency As String, ByVal day As Integer, ByVal hour As Integer, ByVal minute As Integer)
            Me.destination_ = destination
            Me.type_ = type
            Me.frequency_ = frequency
            Me.day_ = day
            Me.hour_ = hour
            Me.minute_ = minute
        End Sub
        ''' <summary>Row of the schedule table: Id, the six fields above, the filter and the job state.</summary>
        Public Sub New(ByVal Id As Integer, ByVal destination As String, ByVal type As String, ByVal frequency As String, ByVal day As Integer, ByVal hour As Integer, ByVal minute As Integer, ByVal filter As String, ByVal status As Object)
            Me.New(destination, type, frequency, day, hour, minute)
            RecordId_ = Id
            filter_ = filter
            status_ = status
        End Sub
        Private filter_ As String
        Private status_ As Object
        Public ReadOnly Property filter() As String
            Get
                Return filter_
            End Get
        End Property
        Public ReadOnly Property status() As Object
            Get
                Return status_
            End Get
        End Property
        Public ReadOnly Property destination() As String
            Get
                destination = destination_
            End Get
        End Property
        Public ReadOnly Property type() As String
            Get
                type = type_
            End Get
        End Property
        Public ReadOnly Property frequency() As String
            Get
                frequency = frequency_
            End Get
        End Property
        Public ReadOnly Property day() As Integer
            Get
                day = day_
            End Get
        End Property
        Public ReadOnly Property hour() As Integer
            Get
                hour = hour_
            End Get
        End Property
        Public ReadOnly Property minute() As Integer
            Get
                minute = minute_
            End Get
        End Property
    End Class

    <Serializable()> _
    Public Class Uninstall
        Inherits DbRecord

        Private Uninstallation_String_ As String
        Private Interactive_ As String
        Private Computer_ As String
        Public Sub New(ByVal Uninstallation_String, ByVal Interactive, ByVal Computer)
            Uninstallation_String_ = Uninstallation_String
            Interactive_ = Interactive
            Computer_ = Computer
        End Sub
        Public ReadOnly Property Uninstallation_String() As String
            Get
                Uninstallation_String = Uninstallation_String_
            End Get
        End Property

        Public ReadOnly Property Interactive() As String
            Get
                Interactive = Interactive_
            End Get
        End Property
        Public ReadOnly Property Computer() As String
            Get
                Computer = Computer_
            End Get
        End Property

    End Class
End Namespace
