' Represents one event-log entry from a computer. It holds the event id, type, description, user,
' domain, authentication process, source, message and two date values, all as strings. The
' constructor takes untyped values and converts each to String once, and the read-only properties
' return them unchanged, so the object is fixed after construction.
Imports CommonLibrary.ITAssetTool.DataType

Namespace ITAssetTool.DataType
    <Serializable()> _
    Public Class Evento
        Inherits DbRecord
        Private Id_Computer_, IdEvent_, Type_ As String
        ''' <summary>
        ''' The "0" from this initialiser never survives, because the single constructor assigns
        ''' Description_ unconditionally.
        ''' </summary>
        Private Description_ As String = 0
        Private UserName_, Domain_, AuthProcess_, Source_, Message_, datepc_, DateT_, id_order_ As String
        ''' <summary>
        ''' Arguments are positional and untyped, so callers must keep this exact order, with Type
        ''' before Description. id_order is optional and becomes the text "0" when left out.
        ''' </summary>
        Sub New(ByVal Id_Computer, ByVal IdEvent, ByVal Type, ByVal Description, ByVal UserName, ByVal Domain, ByVal AuthProcess, ByVal Source, ByVal Message, ByVal datepc, ByVal DateT, Optional ByVal id_order = 0)
            Id_Computer_ = Id_Computer
            Type_ = Type
            IdEvent_ = IdEvent
            Description_ = Description
            UserName_ = UserName
            Domain_ = Domain
            AuthProcess_ = AuthProcess
            Source_ = Source
            Message_ = Message
            ' datepc and DateT are stored as converted text, with no DateTime-to-number step like
            ' the one in Disk and Service.
            datepc_ = datepc
            DateT_ = DateT
            id_order_ = id_order
        End Sub
        Public ReadOnly Property id_order As String
            Get
                Return id_order_
            End Get
        End Property
        Public ReadOnly Property Message As String
            Get
                Return Message_
            End Get
        End Property
        Public ReadOnly Property AuthProcess As String
            Get
                Return AuthProcess_
            End Get
        End Property
        Public ReadOnly Property Id_Computer As String
            Get
                Return Id_Computer_
            End Get
        End Property

        Public ReadOnly Property Type As String
            Get
                Return Type_
            End Get
        End Property
        Public ReadOnly Property IdEvent As String
            Get
                Return IdEvent_
            End Get
        End Property
        Public ReadOnly Property UserName As String
            Get
                Return UserName_
            End Get
        End Property
        Public ReadOnly Property Source As String
            Get
                Return Source_
            End Get
        End Property
        Public ReadOnly Property Domain As String
            Get
                Return Domain_
            End Get
        End Property
        Public ReadOnly Property Description As String
            Get
                Return Description_
            End Get
        End Property
        Public ReadOnly Property Datepc As String
            Get
                Return datepc_
            End Get
        End Property
        Public ReadOnly Property DateT As String
            Get
                Return DateT_
            End Get
        End Property

    End Class
End Namespace
