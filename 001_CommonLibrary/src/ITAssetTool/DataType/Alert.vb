' Holds one alert definition as text. The constructor takes nine Object values and converts each
' into a String field once, and read-only properties return them, so an Alert never changes after
' construction. Only the recovery flag is reshaped on the way in; every other value is kept as its
' plain string conversion.
Namespace ITAssetTool.DataType
    <Serializable()> _
    Public Class Alert
        Inherits DbRecord
        ''' <summary>
        ''' All nine fields are String, so a number or Boolean passed in is kept as text, e.g. True
        ''' becomes "True".
        ''' </summary>
        Private Object_, Name_, Query_, Email_, Concatenation_, Enabled_, Recurrence_, Reset_, Recover_ As String
        Sub New(ByVal ObjectTM As Object, ByVal Name As Object, ByVal Query As Object, ByVal Email As Object, ByVal Concatenation As Object, ByVal Enabled As Object, ByVal Recurrence As Object, ByVal Reset As Object, ByVal Recover As Object)
            Object_ = ObjectTM
            Name_ = Name
            Query_ = Query
            Email_ = Email
            Concatenation_ = Concatenation
            Enabled_ = Enabled
            Recurrence_ = Recurrence
            Reset_ = Reset
            ' When the incoming text equals StringTable.Entries.Read(), the flag is forced to
            ' False. Otherwise CType must read it as a Boolean, and text it cannot read throws
            ' InvalidCastException. A Nothing value already fails at ToString. The Boolean then
            ' lands in a String field, so Recover reads "True" or "False".
            If Recover.ToString = StringTable.Entries.Read() Then Recover = False
            Recover_ = CType(Recover, Boolean)

        End Sub

        Public ReadOnly Property Recover As String
            Get
                Return Recover_
            End Get
        End Property
        Public ReadOnly Property Recurrence As String
            Get
                Return Recurrence_
            End Get
        End Property
        Public ReadOnly Property Enabled As String
            Get
                Return Enabled_
            End Get
        End Property
        Public ReadOnly Property ObjectTM As String
            Get
                Return Object_
            End Get
        End Property

        Public ReadOnly Property Name As String
            Get
                Return Name_
            End Get
        End Property
        Public ReadOnly Property Query As String
            Get
                Return Query_
            End Get
        End Property
        Public ReadOnly Property Reset As String
            Get
                Return Reset_
            End Get
        End Property
        Public ReadOnly Property Email As String
            Get
                Return Email_
            End Get
        End Property
        Public ReadOnly Property Concatenation As String
            Get
                Return Concatenation_
            End Get
        End Property
    End Class
End Namespace
