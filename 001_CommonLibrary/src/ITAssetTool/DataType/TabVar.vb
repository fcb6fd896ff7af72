' Holds one code, field and value entry, optionally with its own Id. The values sit in ReadOnly
' fields, so an entry cannot change once either constructor has run.
Namespace ITAssetTool.DataType
    <Serializable()> _
    Public Class TabVar
        Inherits DbRecord
        Private ReadOnly Id_, Code_, Field_, Value_ As String
        Sub New(ByVal Id As Object, ByVal Code As Object, ByVal Field As Object, ByVal Value As Object)
            Id_ = Id
            Code_ = Code
            Field_ = Field
            Value_ = Value
        End Sub
        ''' <summary>
        ''' This overload leaves Id_ as Nothing, so Id returns Nothing. The Id property here hides
        ''' DbRecord.Id, and RecordId_ stays separate.
        ''' </summary>
        Sub New(ByVal Code As Object, ByVal Field As Object, ByVal Value As Object)
            Code_ = Code
            Field_ = Field
            Value_ = Value
        End Sub
        Public ReadOnly Property Id As String
            Get
                Return Id_
            End Get
        End Property
        Public ReadOnly Property Code As String
            Get
                Return Code_
            End Get
        End Property
        Public ReadOnly Property Field As String
            Get
                Return Field_
            End Get
        End Property
        Public ReadOnly Property Value As String
            Get
                Return Value_
            End Get
        End Property

    End Class
End Namespace
