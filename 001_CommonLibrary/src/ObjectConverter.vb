' Converts objects to and from BinaryFormatter bytes and frames byte payloads with a length header
' of packetLengthSize bytes. Unite appends a header and a payload to DataString_. riassembla does
' the reverse for a stream that arrives in chunks, keeping unfinished bytes in buffer and the
' expected length in ControlLen between calls, so each incoming stream needs its own instance.
Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary

Public Class ObjectConverter
  Private DataString_ As ByteBuffer = New ByteBuffer

  ' MUST BE GLOBAL
  Dim ControlLen As Integer = 0
  Dim buffer As ByteBuffer

  ''' <summary>
  ''' Returns Nothing instead of throwing when serialization fails, and logs the exception at debug
  ''' level. ByteArrayToObject below behaves the same way.
  ''' </summary>
  Public Shared Function ObjectToByteArray(ByVal obj As Object) As Byte()
    Dim binaryFormatter As BinaryFormatter
    Dim memoryStream As MemoryStream
    Dim data As Byte()

    Try
      memoryStream = New MemoryStream()
      binaryFormatter = New BinaryFormatter()
      binaryFormatter.Serialize(memoryStream, obj)
      data = memoryStream.ToArray()
    Catch ex As Exception
      Logger.Log(Logger.ErrorLevel.LOG_DEBUG, "[CONVERTING ERROR]:" & ex.ToString())
      data = Nothing
    End Try

    Return data
  End Function

  Public Shared Function ByteArrayToObject(ByVal data As Byte()) As Object
    Dim obj As Object
    Dim binaryFormatter As BinaryFormatter
    Dim memoryStream As MemoryStream

    Try
      memoryStream = New MemoryStream(data)
      binaryFormatter = New BinaryFormatter()
      obj = binaryFormatter.Deserialize(memoryStream)
    Catch ex As Exception
      Logger.Log(Logger.ErrorLevel.LOG_DEBUG, "[CONVERTING ERROR]:" & ex.ToString())
      obj = Nothing
    End Try

    Return obj
  End Function

  Public ReadOnly Property DataString As ByteBuffer
    Get
      Return DataString_
    End Get
  End Property

  Public Sub Unite(ByVal obj As Object)
    Dim str As String = obj.GetType().ToString()
    Dim strLen As Int32 = str.Length

  End Sub

  Public Sub Unite(ByVal data As Byte())
    ' BitConverter writes the four-byte Int32 length into the first four header bytes. The
    ' remaining bytes stay zero, which matches the header SocketClient.SendObject builds.
    Dim strLenBAPadded(packetLengthSize - 1) As Byte
    Dim i As Integer
    For i = 1 To strLenBAPadded.Length - 1
      strLenBAPadded(i) = 0
    Next
    Dim dataLengthBA As Byte() = BitConverter.GetBytes(data.Length)
    Array.Copy(dataLengthBA, 0, strLenBAPadded, 0, dataLengthBA.Length)
    DataString_ = DataString_ + strLenBAPadded + data

  End Sub

  Public Function riassembla(ByVal varstring As ByteBuffer) As ByteBuffer
    Dim validPktString As ByteBuffer = Nothing
    Dim memStr As ByteBuffer

    If (varstring.Data Is Nothing) Then
      memStr = New ByteBuffer
      Console.WriteLine(Now & ":Empty buffer discarded")
      Return Nothing
    Else
      buffer = buffer + varstring

      ' A ControlLen of zero means no header has been read yet for the current packet. Only the
      ' first four header bytes are read as the length.
      If ControlLen <= 0 Then
        If (buffer.Length >= packetLengthSize) Then
          ControlLen = BitConverter.ToInt32(buffer.GetSubPart(0, packetLengthSize).Data, 0)

          buffer = buffer.GetSubPart(packetLengthSize)
        Else
          Return Nothing
        End If

      End If
      ' Returns at most one payload per call and keeps any extra bytes in buffer. Example: a
      ' 13-byte chunk holding a header for 10 bytes plus 5 payload bytes returns Nothing and
      ' leaves ControlLen at 10. A following 7-byte chunk makes buffer 12 bytes long, so 10 bytes
      ' are returned, 2 are kept and ControlLen is reset.
      If (buffer.Length >= ControlLen) Then
        validPktString = buffer.GetSubPart(0, ControlLen)
        buffer = buffer.GetSubPart(ControlLen)
        ControlLen = 0

        Return validPktString
      Else
        Return Nothing

      End If
    End If

  End Function

  Public Shared ReadOnly packetLengthSize As Integer = 8
End Class
