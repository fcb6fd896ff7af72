' Connects to one TCP server, sends length-framed objects or raw bytes, and passes each received
' chunk to OnDataReceived. Connect starts a chain in which WaitForData begins an asynchronous
' receive and InternalOnDataReceived handles it, then calls WaitForData again. m_clientSocket,
' m_ip and m_port are shared by these methods, so SendRawData and the receive handler can
' reconnect to the last address used.
Imports System.Net
Imports System.Net.Sockets

Public Class SocketClient
  Public OnDataReceived As Declarations.DataReceived = Nothing

  Public Function StatusConnection() As Object
    Return m_clientSocket.Connected
  End Function

  'Initializes the connection
  Public Function Connect(ip As String, port As String) As Boolean
    m_ip = ip
    m_port = port
    If ip = String.Empty Then
      Throw New ArgumentException("IP Address not specified")
    End If
    ' port is a String compared with numbers through implicit conversion. A non-numeric port
    ' therefore throws here, and a badly formed ip also throws, because only SocketException is
    ' caught below.
    If port < 1 Or port > 65535 Then
      Throw New ArgumentException("Port number must be between 1 and 65535")
    End If

    Try
      'Initialize the socket
      m_clientSocket = New Socket(AddressFamily.InterNetwork, SocketType.Stream, ProtocolType.Tcp)
      ' These timeouts govern the blocking Send calls. They do not apply to the asynchronous
      ' BeginReceive.
      m_clientSocket.SendTimeout = 3000
      m_clientSocket.ReceiveTimeout = 3000

      'Connect to remote host
      m_clientSocket.Connect(New IPEndPoint(IPAddress.Parse(ip), CInt(port)))

      'Only if Client socket is connected, start 'listening'
      If m_clientSocket.Connected Then
        WaitForData()
      End If
    Catch ex As SocketException
      Return False
    End Try

    Return True
  End Function

  Public Sub SendObject(ByVal obj As Object)
    Dim objAsByteArray As Byte() = ObjectConverter.ObjectToByteArray(obj)
    ' Example: a 300-byte payload gives the header 2C 01 00 00 00 00 00 00 on a little-endian
    ' machine.
    Dim packetLength As Byte() = BitConverter.GetBytes(objAsByteArray.Length)

    Dim paddedPacketLength As Byte() = New Byte(ObjectConverter.packetLengthSize - 1) {}
    Array.Copy(packetLength, paddedPacketLength, packetLength.Length)

    SendRawData(paddedPacketLength)
    SendRawData(objAsByteArray)

  End Sub

  Sub SendRawData(ByVal data As Byte())
    ' Reconnects before sending if the socket reports it is not connected. After a send
    ' SocketException it reconnects and rethrows, so the caller still sees the failure and the
    ' data is not resent.
    If StatusConnection() = False Then
      Disconnect()
      Connect(m_ip, m_port.ToString())
    End If
    Try
      If (m_clientSocket IsNot Nothing) Then
        m_clientSocket.Send(data)
      End If
    Catch se As SocketException
      Disconnect()
      Connect(m_ip, m_port.ToString())
      Throw

    End Try

  End Sub

  'Populates our socket packet class and begins the waiting process
  Sub WaitForData()
    Try
      If (m_pfnCallBack Is Nothing) Then
        m_pfnCallBack = New AsyncCallback(AddressOf InternalOnDataReceived)
      End If
      Dim theSocPkt As SocketPacket = New SocketPacket(m_clientSocket)

      m_result = m_clientSocket.BeginReceive(theSocPkt.DataBuffer, 0, theSocPkt.DataBuffer.Length, SocketFlags.None, _
                                             m_pfnCallBack, theSocPkt)
    Catch se As SocketException
    End Try
  End Sub


  Public Sub InternalOnDataReceived(ByVal asyn As IAsyncResult)
    Try
      Dim theSockId As SocketPacket = CType(asyn.AsyncState, SocketPacket)
      Dim iRx As Integer = theSockId.ThisSocket.EndReceive(asyn)
      ' Zero bytes means the server closed the connection. The socket is closed and no new receive
      ' is started.
      If iRx = 0 Then
        theSockId.ThisSocket.Close()
        Return
      End If

      If (OnDataReceived IsNot Nothing) Then
        Dim tempData As Byte()
        ' Copies only the iRx bytes received, because the packet buffer holds 1,048,577 bytes (VB
        ' array bounds are inclusive). The client id passed to the handler is always 0 here.
        ReDim tempData(iRx - 1)
        Array.Copy(theSockId.DataBuffer, tempData, tempData.Length)

        OnDataReceived(tempData, 0)
      End If

      WaitForData()
    Catch ex As ObjectDisposedException
      System.Diagnostics.Debugger.Log(0, "1", "[CLIENT] - InternalOnDataReceived - ObjectDisposedException")
    Catch se As SocketException
      ' Connect starts a fresh receive chain once it succeeds.
      Disconnect()
      Connect(m_ip, m_port.ToString())
    End Try
  End Sub

  Sub Disconnect()
    If (m_clientSocket IsNot Nothing) Then
      m_clientSocket.Close()
      m_clientSocket = Nothing
    End If
  End Sub

  ''' <summary>
  ''' Within SocketClient, the name SocketPacket refers to this nested class, not the top-level one.
  ''' It pairs the socket with the receive buffer that is passed as the async state.
  ''' </summary>
  Public Class SocketPacket
    Public ReadOnly Property ThisSocket As Socket
      Get
        Return thisSocket_
      End Get
    End Property
    Public ReadOnly Property DataBuffer As Byte()
      Get
        Return dataBuffer_
      End Get
    End Property
    Public ReadOnly Property ConnectionID As Integer
      Get
        Return connectionID_
      End Get
    End Property

    Public Sub New(ByVal socket As Socket)
      thisSocket_ = socket
    End Sub

    Protected thisSocket_ As Socket
    Protected dataBuffer_ As Byte() = New Byte(1024 * 1024) {}
    Protected connectionID_ As Integer
  End Class

  Public m_clientSocket As Socket
  Public m_pfnCallBack As AsyncCallback
  Private m_dataBuffer As Byte()
  Private m_result As IAsyncResult
  Private richTextTxMessage As String
  Private richTextRxMessage As String
  Private m_ip As String
  Private m_port As String
End Class
