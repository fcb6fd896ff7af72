' Base class the record types here inherit. It holds a settable record Id and a read-only
' ReadDate, both backed by protected fields that subclasses can write.
Namespace ITAssetTool.DataType
    <Serializable()>
    Public Class DbRecord
        Protected RecordId_ As Integer
        Protected ReadDate_ As Integer
        Public Sub New()
        End Sub
        Public Property Id As Integer
            Get
                Return RecordId_
            End Get
            Set(value As Integer)
                RecordId_ = value
            End Set
        End Property

        ''' <summary>
        ''' There is no setter, so this stays at the Integer default 0 unless a subclass assigns
        ''' ReadDate_.
        ''' </summary>
        Public ReadOnly Property ReadDate As Integer
            Get
                Return ReadDate_
            End Get
        End Property

    End Class

End Namespace
