' Holds two per-computer records. ZALVAVIAUser describes an account with domain, role, IP address,
' password-set text, enabled value and an optional date. ZALVAVIAProcess holds a process name with
' a memory figure and date. Both convert untyped constructor arguments into fields once and expose
' them through read-only String properties.
Imports CommonLibrary.ITAssetTool

Namespace ITAssetTool.DataType
    <Serializable()> _
    Public Class ZALVAVIAUser
        Inherits DbRecord
        Private Id_Computer_, Domain_, UserName_, DomainRole_, IP_, Enabled_, LastPasswdSet_ As String
        Private DatePC_ As Integer
        ''' <summary>
        ''' This overload trims every text value and also stores DatePc, which must convert to
        ''' Integer.
        ''' </summary>
        Sub New(ByVal Id_Computer, ByVal Username, ByVal Domain, ByVal DomainRole, ByVal IP, ByVal LastPasswdSet, ByVal Enabled, DatePc)
            Id_Computer_ = Trim(Id_Computer)
            Domain_ = Trim(Domain)
            UserName_ = Trim(Username)
            DomainRole_ = Trim(DomainRole)
            IP_ = Trim(IP)
            Enabled_ = Trim(Enabled)
            LastPasswdSet_ = Trim(LastPasswdSet)
            DatePC_ = DatePc

        End Sub
        ''' <summary>
        ''' This overload keeps the values untrimmed and leaves DatePC_ at 0, so DatePc reads "0".
        ''' Both overloads take LastPasswdSet before Enabled.
        ''' </summary>
        Sub New(ByVal Id_Computer, ByVal Username, ByVal Domain, ByVal DomainRole, ByVal IP, ByVal LastPasswdSet, ByVal Enabled)
            Id_Computer_ = Id_Computer
            Domain_ = Domain
            UserName_ = Username
            DomainRole_ = DomainRole
            LastPasswdSet_ = LastPasswdSet
            IP_ = IP
            Enabled_ = Enabled

        End Sub
        Public ReadOnly Property Enabled As String
            Get
                Return Enabled_
            End Get
        End Property
        Public ReadOnly Property Id_Computer As String
            Get
                Return Id_Computer_
            End Get
        End Property
        Public ReadOnly Property Domain As String
            Get
                Return Domain_
            End Get
        End Property
        Public ReadOnly Property Username As String
            Get
                Return UserName_
            End Get
        End Property
        Public ReadOnly Property DomainRole As String
            Get
                Return DomainRole_
            End Get
        End Property
        Public ReadOnly Property IP As String
            Get
                Return IP_
            End Get
        End Property
        Public ReadOnly Property LastPasswdSet As String
            Get
                Return LastPasswdSet_
            End Get
        End Property
        Public ReadOnly Property DatePc As String
            Get
                Return DatePC_
            End Get
        End Property
    End Class

    <Serializable()> _
    Public Class ZALVAVIAProcess
        Inherits DbRecord
        Private NameProcess_, Id_Computer_ As String
        ''' <summary>
        ''' Both fields are Integer, so MemoryProcess must fit Int32. A fractional value rounds to
        ''' even (2.5 becomes 2), and a larger value throws OverflowException.
        ''' </summary>
        Private MemoryProcess_, DateProcess_ As Integer
        Sub New(ByVal Id_Coputer, ByVal NameProcess, ByVal MemoryProcess, Optional ByVal DateProcess = -1)
            Id_Computer_ = Id_Coputer
            NameProcess_ = NameProcess
            MemoryProcess_ = MemoryProcess
            ' DateProcess is -1 when omitted, and both Integer fields read back as text through
            ' their String properties.
            DateProcess_ = DateProcess
        End Sub
        Public ReadOnly Property Id_Computer As String
            Get
                Return Id_Computer_
            End Get
        End Property
        Public ReadOnly Property NameProcess As String
            Get
                Return NameProcess_
            End Get
        End Property

        Public ReadOnly Property MemoryProcess As String
            Get
                Return MemoryProcess_
            End Get
        End Property
        Public ReadOnly Property DateProcess As String
            Get
                Return DateProcess_
            End Get
        End Property
    End Class
End Namespace
