Public Class SocketServerWMI
    Inherits SocketServer

    Dim r As New Random

#Region "Events"
    Public Event OnObjectReceived As Declarations.ObjectReceived
    Public Event OnClientDisconnectForError As Declarations.ClientDisconnect
#End Region

    Private Sub OnTimedEvent(ByVal source As Object, ByVal e As System.Timers.ElapsedEventArgs)
        Dim t As SocketTimeoutTimer = CType(source, SocketTimeoutTimer)
        CloseConnection(t.connectionNumber)
        Console.WriteLine(Now & My.tf.Ti())
    End Sub

    Protected converter_ As New Dictionary(Of Integer, ObjectConverter)
    Protected timers_ As New Dictionary(Of Integer, SocketTimeoutTimer)
    Public Sub InternalClientConnected(ByVal connectionNumber As Integer)
        converter_.Add(connectionNumber, New ObjectConverter)
        Dim t As New SocketTimeoutTimer(Integer.MaxValue)
        timers_.Add(connectionNumber, t)
        AddHandler t.Elapsed, AddressOf OnTimedEvent
        t.connectionNumber = connectionNumber
        t.Interval = 6 * 60 * 1000 '360 sec 6min
        t.Enabled = True
    End Sub

    Public Sub InternalClientDisconnected(ByVal connectionNumber As Integer)
        Try
            converter_.Remove(connectionNumber)
        Catch ex As Exception

        End Try
        If timers_.ContainsKey(connectionNumber) Then timers_(connectionNumber).Dispose()
        timers_.Remove(connectionNumber)
        Database.GetInstance(False, Nothing).RemoveConnected(connectionNumber.ToString)
        Console.WriteLine(Now & My.tf.TJ() & connectionNumber)
    End Sub

    Public Sub InternalDataReceived(data() As Byte, connectionNumber As Integer)
        Logger.Log(Logger.ErrorLevel.LOG_DEBUG, String.Format(My.tf.Tj(), connectionNumber, data.Length), 0)

        Dim msg As Object = Nothing
        Try

            msg = converter_(connectionNumber).riassembla(New ByteBuffer(data))

        Catch ex As Exception

        End Try
        If timers_.ContainsKey(connectionNumber) Then
            Try
                timers_(connectionNumber).Restart_timeout()
            Catch ex As Exception
                Dim error_message As String = My.tf.A()
                For Each k As KeyValuePair(Of Integer, SocketTimeoutTimer) In timers_
                    error_message += k.Key & Environment.NewLine

                Next
                error_message += My.tf.TK() & connectionNumber & Environment.NewLine
                Logger.Log(Logger.ErrorLevel.LOG_DEBUG, String.Format(error_message), 0)
                Logger.Log(Logger.ErrorLevel.LOG_ERR, String.Format(My.tf.Tk(), Environment.NewLine, ex.Message, ex.ToString()), 0)
                MsgBox(String.Format(My.tf.TL(), Date.Now))
            End Try

        End If

        If msg IsNot Nothing Then
            Dim o As Object = ObjectConverter.ByteArrayToObject(msg.PacketBuffer)
            If o Is Nothing Then
                RaiseEvent OnClientDisconnectForError(connectionNumber)
                msg = converter_(connectionNumber).riassembla(New ByteBuffer(Nothing))

                Console.WriteLine(Now & My.tf.TM() & connectionNumber)
            End If
            If TypeOf o Is Ping Then
                Console.WriteLine(Now & My.tf.Tm() & connectionNumber)
                RaiseEvent OnObjectReceived(o, connectionNumber)
                ' A packet that came in the same chunk is still in the converter's buffer.
                InternalDataReceived(New Byte() {}, connectionNumber)
                Exit Sub
            ElseIf (msg IsNot Nothing) Then
                RaiseEvent OnObjectReceived(o, connectionNumber)
                Console.WriteLine(Now & My.tf.TN() & connectionNumber)
                InternalDataReceived(New Byte() {}, connectionNumber)

            End If
        End If

    End Sub

    Public Sub New()
        AddHandler OnDataReceived, AddressOf Me.InternalDataReceived
        AddHandler OnClientConnect, AddressOf Me.InternalClientConnected
        AddHandler OnClientDisconnect, AddressOf Me.InternalClientDisconnected
    End Sub


End Class
