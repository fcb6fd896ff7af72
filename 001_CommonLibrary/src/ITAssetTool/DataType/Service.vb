' Holds two records. Service describes a service seen on a computer, with its description, start
' mode, caption, started flag and capture time. Login holds an account row with id, user name,
' password text, Tpy and enabled value. Both take untyped constructor arguments, convert them once
' into typed fields, and expose them through read-only String properties.
Namespace ITAssetTool.DataType
    <Serializable()> _
    Public Class Service
        Inherits DbRecord
        Private Id_Computer_, Name_ As String
        ''' <summary>
        ''' The "0" initialiser is always replaced, because the constructor assigns Description_
        ''' unconditionally.
        ''' </summary>
        Private Description_ As String = 0
        Private StartMode_, caption_ As String
        Private Started_ As Boolean
        Private datepc_ As Double
        Sub New(ByVal Id_Computer, ByVal Name, ByVal description, ByVal Started, ByVal caption, ByVal StartMode, ByVal datepc)
            Id_Computer_ = Id_Computer
            Name_ = Name
            Description_ = description
            ' Started must convert to Boolean. "True"/"False" or a number works, and other text
            ' throws InvalidCastException. The Started property turns the flag back into "True" or
            ' "False".
            Started_ = Started
            caption_ = caption
            StartMode_ = StartMode
            ' As in Disk, a DateTime goes through ManagementDate.DateTimeToEpoch and anything else
            ' converts straight to Double. Datepc then returns that number as text.
            If TypeOf (datepc) Is DateTime Then
                datepc_ = ManagementDate.DateTimeToEpoch(CType(datepc, Date))
            Else
                datepc_ = datepc
            End If
        End Sub
        Public ReadOnly Property Id_Computer As String
            Get
                Return Id_Computer_
            End Get
        End Property
        Public ReadOnly Property Name As String
            Get
                Return Name_
            End Get
        End Property
        Public ReadOnly Property Description As String
            Get
                Return Description_
            End Get
        End Property
        Public ReadOnly Property Started As String
            Get
                Return Started_
            End Get

        End Property
        Public ReadOnly Property StartMode As String
            Get
                Return StartMode_
            End Get
        End Property
        Public ReadOnly Property Caption As String
            Get
                Return caption_
            End Get
        End Property
        Public ReadOnly Property Datepc As String
            Get
                Return datepc_
            End Get
        End Property


    End Class

    <Serializable()> _
    Public Class Login
        Inherits DbRecord
        Private ID_ As Integer
        Private Username_, Passwd_, Tpy_, Enable_ As String
        Sub New(ByVal Id, ByVal Username, ByVal Passwd, ByVal Tpy, ByVal Enable)
            ID_ = Id
            Username_ = Username
            Passwd_ = Passwd
            Tpy_ = Tpy
            Enable_ = Enable
        End Sub

        ''' <summary>
        ''' Returns the Integer ID_ as text and hides DbRecord.Id, so it differs from RecordId_
        ''' unless both are set to the same value.
        ''' </summary>
        Public ReadOnly Property Id As String
            Get
                Return ID_
            End Get
        End Property
        Public ReadOnly Property Username As String
            Get
                Return Username_
            End Get
        End Property
        Public ReadOnly Property Passwd As String
            Get
                Return Passwd_
            End Get
        End Property
        Public ReadOnly Property Tpy As String
            Get
                Return Tpy_
            End Get
        End Property
        Public ReadOnly Property Enable As String
            Get
                Return Enable_
            End Get
        End Property


    End Class
End Namespace
