' Defines two records. Connected pairs a computer name with a user name, both trimmed on
' construction. ZALVAVIAConfig is the settings record: server port, MaxDayToKeep,
' CaptureException, ErrorLevel, RegistryLog, SMTP values, SQL connection values, the key, the AD
' account, Pooling_minutes and antivirus text. The SQL, key, AD and Pooling_minutes values live in
' Shared fields, while the rest are per instance. Several constructor arguments arrive as String
' but land in Integer or Boolean fields, so conversion happens once at construction, and the
' read-only properties expose the stored values.
Namespace ITAssetTool.DataType
    <Serializable()> _
    Public Class Connected
        Inherits DbRecord
        Private ComputerName_, Username_ As String
        Public Sub New(ByVal ComputerName, ByVal Username)
            ' Trim removes leading and trailing spaces from both names, e.g. " PC01 " is stored as
            ' "PC01".
            ComputerName_ = Trim(ComputerName)
            Username_ = Trim(Username)
        End Sub
        Public ReadOnly Property ComputerName As String
            Get
                Return ComputerName_
            End Get
        End Property
        Public ReadOnly Property Username As String
            Get
                Return Username_
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Settings record. Fields marked Shared exist once for the whole process, so every new
    ''' ZALVAVIAConfig and every Set* call replaces them for all existing instances too.
    ''' </summary>
    <Serializable()> _
    Public Class ZALVAVIAConfig
        Inherits DbRecord
        ''' <summary>
        ''' Both are Integer although the constructor receives them as String.
        ''' </summary>
        Private ServerPort_, MaxDayToKeep_ As Integer
        Private CaptureException_ As Boolean
        Private SmtpServer_ As String
        Private SmtpPort_ As Integer
        Private SmtpUser_, SmtpPassword_ As String
        Private ErrorLevel_ As Integer
        Private RegistryLog_ As Boolean
        Private MailFrom_, SSLTSL_ As String
        ''' <summary>
        ''' Shared fields are not part of the serialized form. A deserialized ZALVAVIAConfig reports
        ''' whatever the receiving process last set here.
        ''' </summary>
        Protected Shared MSSqlIstance_ As String
        Protected Shared SQLUser_ As String
        Protected Shared SQLPassword_ As String
        Protected Shared KEY_ As String
        Protected Shared domain_ad_ As String
        Protected Shared Admin_AD_ As String
        Protected Shared Password_AD_ As String
        Protected Shared Pooling_minutes_ As String
        Protected Shared SQLPort_ As String
        Private Guid_ As String
        ''' <summary>
        ''' Persistence_ is Boolean, while both the constructor argument and the property are
        ''' String.
        ''' </summary>
        Private Persistence_ As Boolean
        Private Antivirus_ As String

        Public Sub New(ByVal ServerPort As String, ByVal MaxDayToKeep As String, ByVal CaptureException As Boolean, ByVal SmtpServer As String, ByVal SmtpPort As Integer, ByVal SmtpUser As String, ByVal SmtpPassword As String, ByVal ErrorLevel As Integer, ByVal RegistryLog As Boolean, ByVal MailFrom As String, ByVal SSHTSL As String, ByVal MSSqlIstance As String, ByVal SQLUser As String, ByVal SQLPassword As String, ByVal KEY As String, Guid As String, ByVal Persistence As String, ByVal domain_AD As String, ByVal Admin_AD As String, ByVal Password_AD As String, ByVal Pooling_minutes As String, ByVal Antivirus As String, SQLPort As String)
            ' These String arguments convert to Integer, e.g. "8080" becomes 8080, and non-numeric
            ' text throws InvalidCastException. Because this happens before any Shared field is
            ' written, a failing ServerPort or MaxDayToKeep leaves the process-wide SQL, key and
            ' AD values untouched.
            ServerPort_ = ServerPort
            MaxDayToKeep_ = MaxDayToKeep
            ' CaptureException, SmtpPort, ErrorLevel and RegistryLog arrive already typed, so they
            ' need no conversion.
            CaptureException_ = CaptureException
            SmtpServer_ = SmtpServer
            SmtpPort_ = SmtpPort
            SmtpUser_ = SmtpUser
            SmtpPassword_ = SmtpPassword
            ErrorLevel_ = ErrorLevel
            RegistryLog_ = RegistryLog
            MailFrom_ = MailFrom
            ' The SSHTSL argument is stored in SSLTSL_ and read back through the SSLTSL property.
            SSLTSL_ = SSHTSL
            MSSqlIstance_ = MSSqlIstance
            SQLUser_ = SQLUser
            SQLPassword_ = SQLPassword
            KEY_ = KEY
            Guid_ = Guid
            ' "True"/"False" in any case and numeric text ("0" is False, other numbers True)
            ' convert to Boolean. Other text throws InvalidCastException after MSSqlIstance_,
            ' SQLUser_, SQLPassword_ and KEY_ have already been replaced, but before the AD,
            ' Pooling_minutes and SQLPort values are.
            Persistence_ = Persistence
            domain_ad_ = domain_AD
            Admin_AD_ = Admin_AD
            Password_AD_ = Password_AD
            Pooling_minutes_ = Pooling_minutes
            Antivirus_ = Antivirus
            SQLPort_ = SQLPort

        End Sub
        ''' <summary>
        ''' SQLPort, MSSqlIstance, SQLUser, SQLPassword, KEY, Domain_AD, Admin_AD, Password_AD and
        ''' Pooling_minutes read Shared fields. They return the latest value set in the process, not
        ''' necessarily the one this instance was built with.
        ''' </summary>
        Public ReadOnly Property SQLPort As String
            Get
                Return SQLPort_
            End Get
        End Property
        Public ReadOnly Property Antivirus As String
            Get
                Return Antivirus_
            End Get

        End Property
        Public ReadOnly Property Domain_AD As String
            Get
                Return domain_ad_
            End Get
        End Property
        Public ReadOnly Property Admin_AD As String
            Get
                Return Admin_AD_
            End Get
        End Property
        Public ReadOnly Property Password_AD As String
            Get
                Return Password_AD_
            End Get
        End Property
        Public ReadOnly Property Pooling_minutes As String
            Get
                Return Pooling_minutes_
            End Get
        End Property
        Public ReadOnly Property MSSqlIstance As String
            Get
                Return MSSqlIstance_
            End Get
        End Property
        ''' <summary>
        ''' Returns the stored Boolean as "True" or "False", not the text originally passed in.
        ''' </summary>
        Public ReadOnly Property Persistence As String
            Get
                Return Persistence_
            End Get
        End Property
        Public ReadOnly Property Guid As String
            Get
                Return Guid_
            End Get
        End Property
        Public ReadOnly Property SQLUser As String
            Get
                Return SQLUser_
            End Get

        End Property
        Public ReadOnly Property SQLPassword As String
            Get
                Return SQLPassword_
            End Get
        End Property
        Public ReadOnly Property KEY As String
            Get
                Return KEY_
            End Get
        End Property
        Public ReadOnly Property SSLTSL As String
            Get
                Return SSLTSL_
            End Get
        End Property
        Public ReadOnly Property MailFrom As String
            Get
                Return MailFrom_
            End Get
        End Property

        Public ReadOnly Property ErrorLevel As Integer
            Get
                Return ErrorLevel_
            End Get
        End Property
        Public ReadOnly Property RegistryLog As Boolean
            Get
                Return RegistryLog_
            End Get
        End Property
        Public ReadOnly Property ServerPort As Integer
            Get
                Return ServerPort_
            End Get
        End Property
        Public ReadOnly Property MaxDayToKeep As Integer
            Get
                Return MaxDayToKeep_
            End Get
        End Property
        Public ReadOnly Property CaptureException As Boolean
            Get
                Return CaptureException_
            End Get
        End Property
        Public ReadOnly Property SmtpServer As String
            Get
                Return SmtpServer_
            End Get
        End Property
        Public ReadOnly Property SmtpPort As Integer
            Get
                Return SmtpPort_
            End Get
        End Property
        Public ReadOnly Property SmtpUser As String
            Get
                Return SmtpUser_
            End Get
        End Property
        Public ReadOnly Property SmtpPassword As String
            Get
                Return SmtpPassword_
            End Get
        End Property
        ''' <summary>
        ''' These Shared setters change the values for every ZALVAVIAConfig at once. They cover only the
        ''' key and the SQL settings; the AD fields and Pooling_minutes change only through the
        ''' constructor.
        ''' </summary>
        Public Shared Sub SetKey(ByVal Key As String)
            ' A setter needs no instance, so it can run before any ZALVAVIAConfig exists. The next
            ' constructor call replaces the value with its own argument.
            KEY_ = Key
        End Sub
        Public Shared Sub SetSQLUser(ByVal SQLUser As String)
            SQLUser_ = SQLUser
        End Sub
        Public Shared Sub SetSQLIstance(ByVal SQLIstance As String)
            MSSqlIstance_ = SQLIstance
        End Sub
        Public Shared Sub SetSQLPassword(ByVal SQLPassword As String)
            SQLPassword_ = SQLPassword
        End Sub
        Public Shared Sub SetSQLPort(ByVal SQLPort As String)
            SQLPort_ = SQLPort
        End Sub
    End Class


End Namespace
