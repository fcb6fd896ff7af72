' Holds the in-memory records for one inventoried PC. The outer PCData bundles an operating system
' record with process and software lists. Each of its other nested classes derives from DbRecord
' and mirrors one kind of stored row: disk, event, process, OS, computer, user, config or
' dashboard. Every record takes its values once through a constructor and exposes them only
' through read-only properties, so it does not change after construction. Most constructors take
' untyped parameters and rely on late-bound implicit conversion into typed fields, so a bad value
' fails at construction rather than at use. Only Computer reads storage itself, loading its row
' from a local SQLite file.
Imports System.Data.Odbc
Imports System.Data.SQLite
Imports System.Security.Cryptography
Imports System.Management
Imports System.Windows.Forms

''' <summary>
''' Groups one machine's snapshot; the nested Process and OperatingSystem classes below are also the
''' element and field types it holds.
''' </summary>
Public Class PCData

#Region "property"

    ''' <summary>
    ''' Stores the caller's list reference rather than a copy, so later changes the caller makes to
    ''' that list show through ProcessList.
    ''' </summary>
    Private ProcessList_ As List(Of PCData.Process)
    Private SoftwareList_ As List(Of ITAssetTool.DataType.Software)
    Private OperatingSystem_ As PCData.OperatingSystem

#End Region

#Region "Getters"

    ''' <summary>
    ''' Declared without an As clause, so callers receive the list typed as Object and need a cast
    ''' or late binding to use it as List(Of PCData.Process).
    ''' </summary>
    Public ReadOnly Property ProcessList
        Get
            ProcessList = ProcessList_
        End Get
    End Property

#End Region

#Region "Init Methods"

    ''' <summary>
    ''' All three arguments are required, and the checks run before any field is set. A Nothing for
    ''' any of them raises ArgumentNullException naming that parameter, so a constructed PCData
    ''' never holds a null list or OS record.
    ''' </summary>
    Public Sub New(OperatingSystem As OperatingSystem, ProcessList As List(Of PCData.Process), SoftwareList As List(Of ITAssetTool.DataType.Software))
        If OperatingSystem Is Nothing Then Throw (New ArgumentNullException("OperatingSystem"))
        If ProcessList Is Nothing Then Throw (New ArgumentNullException("ProcessList"))
        If SoftwareList Is Nothing Then Throw (New ArgumentNullException("SoftwareList"))
        Me.OperatingSystem_ = OperatingSystem
        Me.ProcessList_ = ProcessList
        Me.SoftwareList_ = SoftwareList
    End Sub

    ''' <summary>
    ''' Base for every row class below. Id_ and ReadDate_ are protected so subclasses can fill them,
    ''' while outside code can only read them.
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
    Public Class Disk
        Inherits DbRecord

        Private Id_Computer_ As String
        Private Label_ As String
        Private Size_ As Double = 0
        Private Free_ As Double = 0
        Private datepc_ As Double

        ''' <summary>
        ''' Size and Free accept DBNull from a data row and then keep their 0 default, so a disk
        ''' with unknown capacity reads as size 0 instead of failing. Any other value is converted
        ''' to Double; for example, an Int64 of 256060514304 is stored as that Double.
        ''' </summary>
        Public Sub New(Id_Computer, Label, Size, Free, datepc)
            Id_Computer_ = Id_Computer
            Label_ = Label

            If Not IsDBNull(Size) Then
                Size_ = Size
            End If
            If Not IsDBNull(Free) Then
                Free_ = Free
            End If

            ' A Date value is turned into a number by ManagementDate.DateTimeToEpoch. Anything
            ' else is assumed to be numeric already and is converted straight to Double, so a
            ' non-numeric string throws InvalidCastException here.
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
        ''' Numeric fields are exposed as String, and the Double is formatted with the current
        ''' culture on each read, so 500.5 may come back as "500,5" on some systems.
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
    ''' <summary>
    ''' Records an event against a computer id. It does no DBNull checks, so a DBNull Type or
    ''' Description fails the implicit conversion to String.
    ''' </summary>
    <Serializable()> _
    Public Class Evento
        Inherits DbRecord

        Private Id_Computer_ As String
        Private Type_ As String
        Private Description_ As String = 0
        Private datepc_ As Double

        ''' <summary>
        ''' Unlike Disk, datepc gets no conversion step, so a Date argument is not turned into an
        ''' epoch value and fails the implicit conversion to Double with InvalidCastException.
        ''' </summary>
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
        ''' MemoryProcess is narrowed to Int32: a fractional value is rounded to the nearest even
        ''' integer (2.5 gives 2), and a value above 2,147,483,647 throws OverflowException.
        ''' DateProcess defaults to -1 when omitted, and the DateProcess property then returns "-1".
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
        ''' <summary>
        ''' The Int32 is returned as text, e.g. 2048 reads as "2048".
        ''' </summary>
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
        ''' OSKey is converted with a late-bound ToString, so it must not be Nothing, or
        ''' NullReferenceException is thrown. OPSDate falls back to -1 when it is not supplied.
        ''' </summary>
        Public Sub New(Id_Computer, NameOS, VersionOS, OSKey, WindowsDir, BitOS, Optional OPSDate = -1, Optional Id = -1)
            Me.Id_Computer_ = Id_Computer
            Me.NameOS_ = NameOS
            Me.VersionOS_ = VersionOS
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
        ''' <summary>
        ''' This date stays an Integer, while the date properties of Disk, Evento, Process and User
        ''' return strings.
        ''' </summary>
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
        ''' Builds a record from values already in hand; Id and PcDate fall back to -1 when they are
        ''' omitted.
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
        ''' Loads one record by id from db.sqlite in the application's startup folder. The whole
        ''' computer table is read into a DataSet, then DataTable.Select filters it with "id=" &amp;
        ''' Id, so Id 7 gives the expression "id=7". If no row matches, the fields keep their
        ''' defaults (Nothing and 0); if several match, the last one wins.
        ''' </summary>
        Public Sub New(Id)
            Dim sqlitemydataAdapter As SQLiteDataAdapter
            Dim myconnect As SQLiteConnection
            Dim cs As String = "Data Source=" & Application.StartupPath & "\db.sqlite;"
            Dim mydata As DataSet = New DataSet
            Dim dtrow As DataRow()
            myconnect = New SQLiteConnection(cs)
            sqlitemydataAdapter = New SQLiteDataAdapter("SELECT * FROM computer", myconnect)
            ' Fill opens the connection itself when it is closed and closes it again afterwards,
            ' so no explicit Open is needed before this call.
            sqlitemydataAdapter.Fill(mydata, "computer")

            dtrow = mydata.Tables("computer").Select("id=" & Id)

            ' Each column is converted implicitly into its typed field, so a DBNull in any column
            ' throws InvalidCastException and the object is not constructed.
            For Each row As DataRow In dtrow
                Me.Id_ = row("Id")   'ID del PC
                Me.ComputerName_ = row("ComputerName")
                Me.Manufacturer_ = row("Manufacturer")
                Me.Model_ = row("Model")
                Me.SystemType_ = row("SystemType")
                Me.PhisycalMemory_ = row("PhisycalMemory")
                Me.PcDate_ = row("Date")
            Next
            myconnect.Close()

        End Sub
        ''' <summary>
        ''' Two Computer objects are equal only when their runtime types are identical and their
        ''' ComputerName values match; every other field, Id included, is ignored. VB string
        ''' equality treats Nothing as an empty string, so a Nothing name equals "". If an exception
        ''' occurs, a message box is shown and the function returns its default value, False.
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

    ''' <summary>
    ''' Describes the user session seen on a computer: name, domain, domain role and IP address.
    ''' </summary>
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

        ''' <summary>
        ''' The two constructors differ only in DatePc; the shorter one leaves DatePC_ at 0.
        ''' </summary>
        Public Sub New(Id_Computer, Username, Domain, DomainRole, IP, DatePc)
            Id_Computer_ = Id_Computer
            Domain_ = Domain
            UserName_ = Username
            DomainRole_ = DomainRole
            IP_ = IP
            DatePC_ = DatePc
        End Sub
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
        ''' <summary>
        ''' The Integer date is returned as a String, which is "0" when the shorter constructor was
        ''' used.
        ''' </summary>
        Public ReadOnly Property DatePc() As String
            Get
                DatePc = DatePC_
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Application settings record; all values are fixed at construction and read back through
    ''' matching properties.
    ''' </summary>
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
        ''' ServerPort and MaxDayToKeep arrive as strings and are converted to Int32 on assignment,
        ''' so "8080" becomes 8080. A non-numeric string throws InvalidCastException, and a number
        ''' past the Int32 range throws OverflowException. The SSHTSL argument is stored as SSLTSL.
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
    ''' <summary>
    ''' Dashboard entry linking a computer name, a software id and a type with one numeric value.
    ''' </summary>
    <Serializable()> _
    Public Class DASHBOARD
        Inherits DbRecord

        Private ComputerName_ As String
        Private Id_Software_ As Integer
        Private Type_ As String
        Private data_ As Double

        ''' <summary>
        ''' data is taken as an Integer and widened into a Double field, so the data property
        ''' returns a whole number such as 42.0 for an input of 42.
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





#End Region

End Class
