' Holds two records. SyslogConfig describes a configuration entry with an internal id,
' description, group, enabled value, regular expression, column text, sync value and template.
' Syslog holds one message with its source, facility, level, priority and date. Both take Object
' arguments and convert each to String once, and the read-only properties return the stored text,
' so neither record changes after construction.
Namespace ITAssetTool.DataType
    <Serializable()> _
    Public Class SyslogConfig
        Inherits DbRecord
        Private Description_, IdGroup_, Enabled_, RegEx_, Colums_, Sync_, Template_, IdInterno_ As String
        ''' <summary>
        ''' Idinterno comes first in the argument list, although its property is declared last.
        ''' RegEx is kept as plain text, so the pattern is not parsed or checked here.
        ''' </summary>
        Public Sub New(ByVal Idinterno As Object, ByVal Description As Object, ByVal IdGroup As Object, ByVal Enabled As Object, ByVal RegEx As Object, ByVal Colums As Object, ByVal Sync As Object, ByVal Template As Object)
            IdInterno_ = Idinterno
            Description_ = Description
            IdGroup_ = IdGroup
            Enabled_ = Enabled
            RegEx_ = RegEx
            Colums_ = Colums
            Sync_ = Sync
            Template_ = Template
        End Sub

        Public ReadOnly Property Description As String
            Get
                Return Description_
            End Get
        End Property
        Public ReadOnly Property Template As String
            Get
                Return Template_
            End Get
        End Property
        Public ReadOnly Property Sync As String
            Get
                Return Sync_
            End Get
        End Property
        Public ReadOnly Property IdGroup As String
            Get
                Return IdGroup_
            End Get
        End Property
        Public ReadOnly Property Enabled As String
            Get
                Return Enabled_
            End Get
        End Property
        Public ReadOnly Property RegEx As String
            Get
                Return RegEx_
            End Get
        End Property
        Public ReadOnly Property Colums As String
            Get
                Return Colums_
            End Get
        End Property
        Public ReadOnly Property IdInterno As String
            Get
                Return IdInterno_
            End Get
        End Property

    End Class
    <Serializable()> _
    Public Class Syslog
        Inherits DbRecord
        Private Source_, Facility_, Level_ As String
        ''' <summary>
        ''' The "0" initialiser is always overwritten, because the constructor assigns Priority_
        ''' unconditionally.
        ''' </summary>
        Private Priority_ As String = 0
        Private Message_, datepc_ As String

        ''' <summary>
        ''' A numeric Priority is converted to text, e.g. 13 is kept as "13".
        ''' </summary>
        Public Sub New(ByVal Source As Object, ByVal Facility As Object, ByVal Level As Object, ByVal Priority As Object, Message As Object, datepc As Object)
            Source_ = Source
            Facility_ = Facility
            Level_ = Level
            Priority_ = Priority
            Message_ = Message
            ' datepc is stored as converted text, with no DateTime-to-number step like the one in
            ' Disk and Service.
            datepc_ = datepc
        End Sub
        Public ReadOnly Property Message As String
            Get
                Return Message_
            End Get
        End Property
        Public ReadOnly Property Facility As String
            Get
                Return Facility_
            End Get
        End Property
        Public ReadOnly Property Level As String
            Get
                Return Level_
            End Get
        End Property
        Public ReadOnly Property Priority As String
            Get
                Return Priority_
            End Get
        End Property
        Public ReadOnly Property Source As String
            Get
                Return Source_
            End Get
        End Property
        Public ReadOnly Property Datepc As String
            Get
                Return datepc_
            End Get
        End Property
    End Class
End Namespace
