' Accepts TCP clients on one port, gives each an integer id, and raises events for connects,
' disconnects and received data. Listen starts an accept chain in which InternalOnClientConnect
' handles a client and re-arms the accept. Each client then has its own receive chain of
' WaitForData and InternalOnDataReceived. m_workerSocketList maps ids to sockets and is shared by
' these callbacks, SendRawData and CloseConnection.
Imports System.Net
Imports System.Net.Sockets
Imports System.Collections.Generic
Imports System.Threading
Public Class SocketServer
  Public Event OnClientConnect As Declarations.ClientConnect
  Public Event OnClientDisconnect As Declarations.ClientDisconnect
  Public Event OnDataReceived As Declarations.DataReceived

  ''' <summary>
  ''' Listens on every local IPv4 address with a backlog of 1000. The result comes back as an Object
  ''' because no return type is declared, and only a SocketException becomes False.
  ''' </summary>
  Public Function Listen(ByVal port As Integer)
    Dim NUMBER_OF_PENDING_CONNECTIONS As Integer = 1000
    Dim LOCALHOST_IP As IPAddress = IPAddress.Any
    Try
      m_mainSocket = New Socket(AddressFamily.InterNetwork, SocketType.Stream, ProtocolType.Tcp)

      m_mainSocket.Bind(New IPEndPoint(LOCALHOST_IP, port))
      m_mainSocket.Listen(NUMBER_OF_PENDING_CONNECTIONS)

      Dim myCallback As AsyncCallback = New AsyncCallback(AddressOf InternalOnClientConnect)
      m_mainSocket.BeginAccept(myCallback, Nothing)
    Catch se As SocketException
      If m_mainSocket IsNot Nothing Then m_mainSocket.Close()
      Return False
    End Try

    Return True
  End Function

  Public Sub InternalOnClientConnect(ByVal asyn As IAsyncResult)
    Try
      Dim workerSocket As Socket = m_mainSocket.EndAccept(asyn)

      ' Ids start at 1 and are never reused: the first client gets 1 and the second gets 2, even
      ' if the first has already left.
      Interlocked.Increment(m_clientCount)

      SyncLock m_workerSocketList
        m_workerSocketList.Add(m_clientCount, workerSocket)
      End SyncLock
      ' The receive starts before OnClientConnect is raised, so data events for a client can
      ' follow its connect event closely or run alongside it.
      WaitForData(workerSocket, m_clientCount)
      RaiseEvent OnClientConnect(m_clientCount)

      Dim myCallback As AsyncCallback = New AsyncCallback(AddressOf InternalOnClientConnect)
      m_mainSocket.BeginAccept(myCallback, Nothing)
    Catch ex As ObjectDisposedException
      ' Reached once the listening socket has been closed, and the accept chain stops here.
      System.Diagnostics.Debugger.Log(0, "1", "[SERVER] - InternalOnClientConnect - ObjectDisposedException")
    Catch se As SocketException
      Try
        m_mainSocket.BeginAccept(New AsyncCallback(AddressOf InternalOnClientConnect), Nothing)
      Catch
      End Try
    End Try
  End Sub

  Public Sub WaitForData(ByVal soc As Socket, ByVal clientNumber As Integer)
    Try
      If pfnWorkerCallBack Is Nothing Then
        pfnWorkerCallBack = New AsyncCallback(AddressOf InternalOnDataReceived)
      End If
      Dim theSocPkt As SocketPacket = New SocketPacket(soc, clientNumber)

      soc.BeginReceive(theSocPkt.Data, 0, theSocPkt.Data.Length, SocketFlags.None, pfnWorkerCallBack, theSocPkt)
    Catch se As SocketException
    End Try
  End Sub

  Public Sub InternalOnDataReceived(ByVal asyn As IAsyncResult)
    Dim theSockId As SocketPacket = CType(asyn.AsyncState, SocketPacket)
    Try
      Dim iRx As Integer = theSockId.Socket.EndReceive(asyn)
      ' Zero bytes means the client closed its side. The id is removed, OnClientDisconnect is
      ' raised and no further receive is started.
      If (iRx = 0) Then
        Dim nDisconnectionEvent As Integer = 0
        nDisconnectionEvent += 1
        theSockId.Socket.Close()
        SyncLock m_workerSocketList
          m_workerSocketList.Remove(theSockId.ConnectionNumber)
        End SyncLock
        RaiseEvent OnClientDisconnect(theSockId.ConnectionNumber)
        Return
      End If
      If (iRx > 0) Then
        Dim tempData As Byte()
        ReDim tempData(iRx - 1)
        Array.Copy(theSockId.Data, tempData, tempData.Length)
        RaiseEvent OnDataReceived(tempData, theSockId.ConnectionNumber)
      End If

      WaitForData(theSockId.Socket, theSockId.ConnectionNumber)
    Catch ex As ObjectDisposedException
      System.Diagnostics.Debugger.Log(0, "1", "[SERVER] - InternalOnDataReceived - ObjectDisposedException")
    Catch se As SocketException
      ' Only this one error code is treated as a disconnect. For any other socket error, no event
      ' is raised and that client's receive chain ends with its id still in the list.
      If se.ErrorCode = &H2746 Then
        Dim msg As String = "CLIENT [" & theSockId.ConnectionNumber & "] DISCONNECTED VOLONTARIAMENTE O INVOLONTARIAMENTE" & Environment.NewLine
        theSockId.Socket.Close()
        SyncLock m_workerSocketList
          m_workerSocketList(theSockId.ConnectionNumber) = Nothing
          m_workerSocketList.Remove(theSockId.ConnectionNumber)
        End SyncLock
        Console.WriteLine(Now & msg)
        RaiseEvent OnClientDisconnect(theSockId.ConnectionNumber)
      End If
    End Try
  End Sub

  ''' <summary>
  ''' Returns the number of bytes sent, or -1 for any exception, including an id that is not in the
  ''' list.
  ''' </summary>
  Public Function SendRawData(ByVal clientId As Integer, ByVal data As Byte()) As Integer
    Try
      Return m_workerSocketList(clientId).Send(data)
    Catch e As Exception
      Return -1
    End Try
  End Function

  ''' <summary>
  ''' The event and log entry happen only if closing and removing succeed. An unknown id throws
  ''' inside the lock, the exception is swallowed, and nothing is raised.
  ''' </summary>
  Public Sub CloseConnection(ByVal ConnectionNumber As Integer)
    Try
      SyncLock m_workerSocketList
        m_workerSocketList(ConnectionNumber).Close()
        m_workerSocketList.Remove(ConnectionNumber)
      End SyncLock
      RaiseEvent OnClientDisconnect(ConnectionNumber)
      Logger.Log(Logger.ErrorLevel.LOG_DEBUG, String.Format("{0} CLIENT [{2}] {3} {1} CURRENT TIME : {1:MM-dd-yyyy HH:mm:ss}", Environment.NewLine, DateTime.Now, ConnectionNumber, "DISCONNECTED VOLONTARIAMENTE"))
    Catch e As Exception
    End Try
  End Sub

  Private m_mainSocket As Socket
  Private m_workerSocketList As Dictionary(Of Integer, Socket) = New Dictionary(Of Integer, Socket)
  Private m_clientCount As Integer = 0
  Private pfnWorkerCallBack As AsyncCallback
  Private accept_paket As Boolean = True
End Class
