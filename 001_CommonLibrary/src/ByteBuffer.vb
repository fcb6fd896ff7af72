''' <summary>
''' Growable byte buffer used by ObjectConverter to join the pieces of a framed packet
''' (length prefix of ObjectConverter.packetLengthSize bytes, then the serialized object).
''' </summary>
Public Class ByteBuffer
    Private data_ As Byte()

    Public Sub New()
        data_ = New Byte() {}
    End Sub

    Public Sub New(ByVal data As Byte())
        data_ = data
    End Sub

    Public ReadOnly Property Data As Byte()
        Get
            Return data_
        End Get
    End Property

    ''' <summary>The bytes of one whole packet, as riassembla hands it on.</summary>
    Public ReadOnly Property PacketBuffer As Byte()
        Get
            Return data_
        End Get
    End Property

    Public ReadOnly Property Length As Integer
        Get
            Return If(data_ Is Nothing, 0, data_.Length)
        End Get
    End Property

    Public Function GetSubPart(ByVal start As Integer) As ByteBuffer
        Return GetSubPart(start, Length - start)
    End Function

    Public Function GetSubPart(ByVal start As Integer, ByVal count As Integer) As ByteBuffer
        Dim part(count - 1) As Byte
        Array.Copy(data_, start, part, 0, count)
        Return New ByteBuffer(part)
    End Function

    Public Shared Operator +(ByVal a As ByteBuffer, ByVal b As Byte()) As ByteBuffer
        Dim left As Byte() = If(a Is Nothing OrElse a.data_ Is Nothing, New Byte() {}, a.data_)
        Dim right As Byte() = If(b, New Byte() {})
        Dim joined(left.Length + right.Length - 1) As Byte
        Array.Copy(left, 0, joined, 0, left.Length)
        Array.Copy(right, 0, joined, left.Length, right.Length)
        Return New ByteBuffer(joined)
    End Operator

    Public Shared Operator +(ByVal a As ByteBuffer, ByVal b As ByteBuffer) As ByteBuffer
        Return a + If(b Is Nothing, Nothing, b.data_)
    End Operator
End Class
