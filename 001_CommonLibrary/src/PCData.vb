Imports System.Data.Odbc
Imports System.Data.SQLite
Imports System.Security.Cryptography
Imports System.Management
Imports System.Windows.Forms

Public Class PCData

#Region "property"

    Private ProcessList_ As List(Of PCData.Process)
    Private SoftwareList_ As List(Of PCData.Software)
    Private OperatingSystem_ As PCData.OperatingSystem

#End Region

#Region "Getters"

    ''' <summary>
    ''' No type is declared, so this returns Object and callers bind to the list late.
    ''' </summary>
    Public ReadOnly Property ProcessList
        Get
            ProcessList = ProcessList_
        End Get
    End Property

#End Region

#Region "Init Methods"

    ''' <summary>
    ''' All three parts are required; a Nothing argument throws ArgumentNullException before any
    ''' field is set.
    ''' </summary>
    Public Sub New(OperatingSystem As OperatingSystem, ProcessList As List(Of PCData.Process), SoftwareList As List(Of PCData.Software))
        If OperatingSystem Is Nothing Then Throw (New ArgumentNullException("OperatingSystem"))
        If ProcessList Is Nothing Then Throw (New ArgumentNullException("ProcessList"))
        If SoftwareList Is Nothing Then Throw (New ArgumentNullException("SoftwareList"))
        Me.OperatingSystem_ = OperatingSystem
        Me.ProcessList_ = ProcessList
        Me.SoftwareList_ = SoftwareList
    End Sub

    ''' <summary>
    ''' Every record is marked Serializable, so each field added to these classes must be of a
    ''' serializable type, or serializing the record fails.
    ''' </summary>
    <Serializable()> _
    Public Class DbRecord
        Protected Id_ As Integer ' auto increment
        Protected ReadDate_ As Integer

        Public ReadOnly Property Id() As Integer
            Get
                Return Id_
            End Get
        End Property

        Public ReadOnly Property ReadDate() As Integer
            Get
                Return ReadDate_
            End Get
        End Property
    End Class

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
    Public Class Disk
        Inherits DbRecord

        Private Id_Computer_ As String
        Private Label_ As String
        Private Size_ As Double = 0
        Private Free_ As Double = 0
        Private datepc_ As Double

        Public Sub New(Id_Computer, Label, Size, Free, datepc)
            Id_Computer_ = Id_Computer
            Label_ = Label

            ' A DBNull Size or Free leaves the value at 0. Label is not guarded, so a DBNull label
            ' throws on assignment.
            If Not IsDBNull(Size) Then
                Size_ = Size
            End If
            If Not IsDBNull(Free) Then
                Free_ = Free
            End If

            If TypeOf (datepc) Is Date Then
                datepc_ = ManagementDate.DateTimeToEpoch(datepc)
            Else
                datepc_ = datepc
            End If

        End Sub

        Public ReadOnly Property Id_Computer() As String
            Get
                Id_Computer = Id_Computer_
            End Get
        End Property
        Public ReadOnly Property Label() As String
            Get
                Label = Label_
            End Get
        End Property
        ''' <summary>
        ''' Size and Free are Doubles returned as text, with the same culture rule as Video.Datepc.
        ''' </summary>
        Public ReadOnly Property Size() As String
            Get
                Size = Size_
            End Get
        End Property
        Public ReadOnly Property Free() As String
            Get
                Free = Free_
            End Get
        End Property
        Public ReadOnly Property Datepc() As String
            Get
                Datepc = datepc_
            End Get
        End Property
    End Class
    <Serializable()> _
    Public Class Evento
        Inherits DbRecord

        Private Id_Computer_ As String
        Private Type_ As String
        ''' <summary>
        ''' The String field starts as "0", but the constructor always overwrites it, even with
        ''' Nothing.
        ''' </summary>
        Private Description_ As String = 0
        Private datepc_ As Double

        Public Sub New(Id_Computer, Type, Description, datepc)
            Id_Computer_ = Id_Computer
            Type_ = Type
            Description_ = Description
            datepc_ = datepc
        End Sub

        Public ReadOnly Property Id_Computer() As String
            Get
                Id_Computer = Id_Computer_
            End Get
        End Property
        Public ReadOnly Property Type() As String
            Get
                Type = Type_
            End Get
        End Property
        Public ReadOnly Property Description() As String
            Get
                Description = Description_
            End Get
        End Property
        Public ReadOnly Property Datepc() As String
            Get
                Datepc = datepc_
            End Get
        End Property
    End Class

    <Serializable()> _
    Public Class Process
        Inherits DbRecord

        Private NameProcess_ As String
        Private MemoryProcess_ As Int32
        Private Id_Computer_ As String
        Private DateProcess_ As Integer

        ''' <summary>
        ''' MemoryProcess goes into an Int32, so values beyond its range throw. A DateProcess of -1
        ''' means no date was given.
        ''' </summary>
        Public Sub New(Id_Coputer, NameProcess, MemoryProcess, Optional DateProcess = -1)
            Me.Id_Computer_ = Id_Coputer
            Me.NameProcess_ = NameProcess
            Me.MemoryProcess_ = MemoryProcess
            Me.DateProcess_ = DateProcess
        End Sub
        Public ReadOnly Property Id_Computer() As String
            Get
                Id_Computer = Id_Computer_
            End Get
        End Property
        Public ReadOnly Property NameProcess() As String
            Get
                NameProcess = NameProcess_
            End Get
        End Property
        Public ReadOnly Property MemoryProcess() As String
            Get
                MemoryProcess = MemoryProcess_
            End Get
        End Property
        Public ReadOnly Property DateProcess() As String
            Get
                DateProcess = DateProcess_
            End Get
        End Property
    End Class

    <Serializable()> _
    Public Class OperatingSystem
        Inherits DbRecord

        Private NameOS_ As String
        Private VersionOS_ As String
        Private OSKey_ As String
        Private Id_Computer_ As String
        Private WindowsDir_ As String
        Private BitOS_ As String
        Private OPSDate_ As Integer
        ''' <summary>
        ''' An OPSDate of -1 marks a record built without a stored date.
        ''' </summary>
        Public Sub New(Id_Computer, NameOS, VersionOS, OSKey, WindowsDir, BitOS, Optional OPSDate = -1, Optional Id = -1)
            Me.Id_Computer_ = Id_Computer
            Me.NameOS_ = NameOS
            Me.VersionOS_ = VersionOS
            ' ToString is called on OSKey, so OSKey must not be Nothing. A DBNull value becomes an
            ' empty string.
            Me.OSKey_ = OSKey.ToString()
            Me.WindowsDir_ = WindowsDir
            Me.BitOS_ = BitOS
            Me.OPSDate_ = OPSDate
        End Sub

        Public ReadOnly Property OSKey() As String
            Get
                OSKey = OSKey_
            End Get
        End Property
        Public ReadOnly Property NameOS() As String
            Get
                NameOS = NameOS_
            End Get
        End Property
        Public ReadOnly Property VersionOS() As String
            Get
                VersionOS = VersionOS_
            End Get
        End Property
        Public ReadOnly Property WindowsDir() As String
            Get
                WindowsDir = WindowsDir_
            End Get
        End Property
        Public ReadOnly Property BitOS() As String
            Get
                BitOS = BitOS_
            End Get
        End Property

        Public ReadOnly Property Id_Computer() As String
            Get
                Id_Computer = Id_Computer_
            End Get
        End Property
        Public ReadOnly Property OPSDate() As Integer
            Get
                OPSDate = OPSDate_
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Classe per la gestione della tabella computer del database
    ''' </summary>
    ''' <remarks></remarks>
    <Serializable()> _
    Public Class Computer
        Inherits DbRecord
        Private ComputerName_ As String
        Private Manufacturer_ As String
        Private Model_ As String
        Private SystemType_ As String
        Private PhisycalMemory_ As String
        Private PcDate_ As Integer
        ''' <summary>
        ''' PcDate and Id default to -1 when the record is built before it has been stored.
        ''' </summary>
        Public Sub New(ComputerName, Manufacturer, Model, SystemType, PhisycalMemory, Optional PcDate = -1, Optional Id = -1)
            Me.Id_ = Id
            Me.ComputerName_ = ComputerName
            Me.Manufacturer_ = Manufacturer
            Me.Model_ = Model
            Me.SystemType_ = SystemType
            Me.PhisycalMemory_ = PhisycalMemory
            Me.PcDate_ = PcDate
        End Sub
        ''' <summary>
        ''' Loads one computer from the local database by Id. If no row matches, every field keeps
        ''' its default: Nothing for the strings, and 0 for Id and PcDate. If several rows match,
        ''' the last one wins.
        ''' </summary>
        Public Sub New(Id)
            Dim sqlitemydataAdapter As SQLiteDataAdapter
            Dim myconnect As SQLiteConnection
            Dim cs As String = "Data Source=.\db.sqlite;"
            Dim mydata As DataSet = New DataSet
            Dim dtrow As DataRow()
            myconnect = New SQLiteConnection(cs)
            sqlitemydataAdapter = New SQLiteDataAdapter("SELECT * FROM computer", myconnect)
            sqlitemydataAdapter.Fill(mydata, "computer")

            ' Id is joined into the filter text as it is, so it must be a number for the DataTable
            ' expression to parse.
            dtrow = mydata.Tables("computer").Select("id=" & Id)

            For Each row As DataRow In dtrow
                Me.Id_ = row("Id")   'ID del PC
                Me.ComputerName_ = row("ComputerName")
                Me.Manufacturer_ = row("Manufacturer")
                Me.Model_ = row("Model")
                Me.SystemType_ = row("SystemType")
                Me.PhisycalMemory_ = row("PhisycalMemory")
                ' The Date column must convert to Integer, or this assignment throws.
                Me.PcDate_ = row("Date")
            Next
            myconnect.Close()

        End Sub
        ''' <summary>
        ''' Two computers are equal when their ComputerName values match; manufacturer, model,
        ''' memory, date and Id are not compared. Nothing or an object of another type gives False.
        ''' If the comparison throws, a message box is shown and the function returns its default,
        ''' False.
        ''' </summary>
        Public Overrides Function Equals(obj As Object) As Boolean
            ' If parameter is null return false and cast obj to Computer type.
            Try
                If obj Is Nothing OrElse Not Me.GetType() Is obj.GetType() Then
                    Equals = False
                Else
                    Dim pc As PCData.Computer
                    pc = obj
                    If ComputerName = pc.ComputerName Then
                        Equals = True ' Return true if the fields match:
                    Else
                        Equals = False
                    End If
                End If
            Catch ex As Exception
                MsgBox("error compare")
            End Try

        End Function
        Public ReadOnly Property ComputerName() As String
            Get
                ComputerName = ComputerName_
            End Get

        End Property
        Public ReadOnly Property Manufacturer() As String
            Get
                Manufacturer = Manufacturer_
            End Get
        End Property
        Public ReadOnly Property Model() As String
            Get
                Model = Me.Model_
            End Get
        End Property
        Public ReadOnly Property SystemType() As String
            Get
                SystemType = SystemType_
            End Get
        End Property
        Public ReadOnly Property PhisycalMemory() As String
            Get
                PhisycalMemory = PhisycalMemory_
            End Get
        End Property
        Public ReadOnly Property PcDate() As Integer
            Get
                PcDate = PcDate_
            End Get
        End Property
    End Class

    <Serializable()> _
    Public Class User
        Inherits DbRecord

        '      Filds User_Name, User_Domain, User_Domain_Role, User_Ip
        Private Id_Computer_ As String
        Private Domain_ As String
        Private UserName_ As String
        Private DomainRole_ As String
        Private IP_ As String
        Private DatePC_ As Integer

        Public Sub New(Id_Computer, Username, Domain, DomainRole, IP, DatePc)
            Id_Computer_ = Id_Computer
            Domain_ = Domain
            UserName_ = Username
            DomainRole_ = DomainRole
            IP_ = IP
            DatePC_ = DatePc
        End Sub
        ''' <summary>
        ''' This overload leaves DatePc at 0.
        ''' </summary>
        Public Sub New(Id_Computer, Username, Domain, DomainRole, IP)
            Id_Computer_ = Id_Computer
            Domain_ = Domain
            UserName_ = Username
            DomainRole_ = DomainRole
            IP_ = IP

        End Sub
        Public ReadOnly Property Id_Computer() As String
            Get
                Id_Computer = Id_Computer_
            End Get
        End Property
        Public ReadOnly Property Domain() As String
            Get
                Domain = Domain_
            End Get
        End Property
        Public ReadOnly Property Username() As String
            Get
                Username = UserName_
            End Get
        End Property
        Public ReadOnly Property DomainRole() As String
            Get
                DomainRole = DomainRole_
            End Get
        End Property
        Public ReadOnly Property IP() As String
            Get
                IP = IP_
            End Get
        End Property
        Public ReadOnly Property DatePc() As String
            Get
                DatePc = DatePC_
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
        Private CurrentlyInstall_ As List(Of PCData.Computer)
        Private NewInstall_ As List(Of PCData.Computer)
        Private Removed_ As List(Of PCData.Computer)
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
            Me.New(NomeSoftware, VersioneSoftware, Vendor, New List(Of PCData.Computer), New List(Of PCData.Computer), New List(Of PCData.Computer), True)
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
            ' This path is built from the application folder. Computer.New(Id) instead uses
            ' ".\db.sqlite", which resolves against the current working directory, so both find
            ' the same file only when the two folders are the same.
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

        Public Sub CurrentlyInstallAddPC(ByVal pc As PCData.Computer)
            CurrentlyInstall_.Add(pc)
        End Sub

        ''' <summary>
        ''' List.Remove uses the Equals override above, so this drops the first computer with the
        ''' same ComputerName, even if it is a different instance. If no computer matches, the list
        ''' is left as it is.
        ''' </summary>
        Public Sub CurrentlyInstallRemovePC(ByVal pc As PCData.Computer)
            CurrentlyInstall_.Remove(pc)
        End Sub

        Public Sub NewInstallAddPC(ByVal pc As PCData.Computer)
            NewInstall_.Add(pc)
        End Sub

        Public Sub NewInstallRemovePC(ByVal pc As PCData.Computer)
            NewInstall_.Remove(pc)
        End Sub

        Public Sub RemovedAddPC(ByVal pc As PCData.Computer)
            Removed_.Add(pc)
        End Sub

        Public Sub RemovedRemovePC(ByVal pc As PCData.Computer)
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
    Public Class Config
        Inherits DbRecord

        Private ServerPort_ As Int32
        Private MaxDayToKeep_ As Int32
        Private CaptureException_ As Boolean
        Private SmtpServer_ As String
        Private SmtpPort_ As Int32
        Private SmtpUser_ As String
        Private SmtpPassword_ As String
        Private ErrorLevel_ As Int32
        Private RegistryLog_ As Boolean
        Private MailFrom_ As String
        Private SSLTSL_ As String
        Private Guid_ As String

        ''' <summary>
        ''' ServerPort and MaxDayToKeep arrive as text and are converted to Int32 on assignment.
        ''' Non-numeric text such as "abc" throws an InvalidCastException, and empty text throws
        ''' too.
        ''' </summary>
        Public Sub New(ServerPort As String, MaxDayToKeep As String, CaptureException As Boolean, SmtpServer As String, SmtpPort As Integer, SmtpUser As String, SmtpPassword As String, ErrorLevel As Integer, RegistryLog As Boolean, MailFrom As String, SSHTSL As String, Guid As String)
            Me.ServerPort_ = ServerPort
            Me.MaxDayToKeep_ = MaxDayToKeep
            Me.CaptureException_ = CaptureException
            Me.SmtpServer_ = SmtpServer
            Me.SmtpPort_ = SmtpPort
            Me.SmtpUser_ = SmtpUser
            Me.SmtpPassword_ = SmtpPassword
            Me.ErrorLevel_ = ErrorLevel
            Me.RegistryLog_ = RegistryLog
            Me.MailFrom_ = MailFrom
            Me.SSLTSL_ = SSHTSL
            Me.Guid_ = Guid
        End Sub
        Public ReadOnly Property SSLTSL() As String
            Get
                SSLTSL = SSLTSL_
            End Get
        End Property
        Public ReadOnly Property MailFrom() As String
            Get
                MailFrom = MailFrom_
            End Get
        End Property
        Public ReadOnly Property ErrorLevel() As Int32
            Get
                ErrorLevel = ErrorLevel_
            End Get
        End Property
        Public ReadOnly Property RegistryLog() As Boolean
            Get
                RegistryLog = RegistryLog_
            End Get
        End Property

        Public ReadOnly Property ServerPort() As Int32
            Get
                ServerPort = ServerPort_
            End Get
        End Property
        Public ReadOnly Property MaxDayToKeep() As Int32
            Get
                MaxDayToKeep = MaxDayToKeep_
            End Get
        End Property

        Public ReadOnly Property CaptureException() As Boolean
            Get
                CaptureException = CaptureException_
            End Get
        End Property

        Public ReadOnly Property SmtpServer() As String
            Get
                SmtpServer = SmtpServer_
            End Get
        End Property

        Public ReadOnly Property SmtpPort() As Int32
            Get
                SmtpPort = SmtpPort_
            End Get
        End Property

        Public ReadOnly Property SmtpUser() As String
            Get
                SmtpUser = SmtpUser_
            End Get
        End Property

        Public ReadOnly Property SmtpPassword() As String
            Get
                SmtpPassword = SmtpPassword_
            End Get
        End Property
        Public ReadOnly Property Guid() As String
            Get
                Guid = Guid_
            End Get
        End Property

    End Class
    <Serializable()> _
    Public Class DASHBOARD
        Inherits DbRecord

        Private ComputerName_ As String
        Private Id_Software_ As Integer
        Private Type_ As String
        Private data_ As Double

        ''' <summary>
        ''' The Integer passed as data is widened and stored as a Double.
        ''' </summary>
        Public Sub New(ComputerName As String, Id_Software As Int32, Type As String, data As Integer)
            Me.ComputerName_ = ComputerName
            Me.Id_Software_ = Id_Software
            Me.Type_ = Type
            Me.data_ = data
        End Sub
        Public ReadOnly Property ComputerName() As String
            Get
                ComputerName = ComputerName_
            End Get
        End Property
        Public ReadOnly Property Id_Software() As Int32
            Get
                Id_Software = Id_Software_
            End Get
        End Property
        Public ReadOnly Property Type() As String
            Get
                Type = Type_
            End Get
        End Property

        Public ReadOnly Property data() As Double
            Get
                'lettura
                data = data_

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




#End Region

End Class
