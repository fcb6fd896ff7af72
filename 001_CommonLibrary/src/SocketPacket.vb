' Holds the state of one server-side receive: the client socket, its connection number and a 1 MiB
' buffer. SocketServer creates one for each BeginReceive and gets it back as the async state.
Imports System.Net.Sockets

Public Class SocketPacket
  Public ReadOnly Property Socket As Socket
    Get
      Return currentSocket_
    End Get
  End Property
  Public ReadOnly Property ConnectionNumber As Integer
    Get
      Return connectionNumber_
    End Get
  End Property
  Public ReadOnly Property Data As Byte()
    Get
      Return dataBuffer_
    End Get
  End Property

  Public Sub New(ByVal socket As Socket, ByVal connectionNumber As Integer)
    Try
      currentSocket_ = socket
      connectionNumber_ = connectionNumber
    Catch ex As Exception
    End Try
  End Sub

  Protected currentSocket_ As Socket
  Protected connectionNumber_ As Integer
  Protected dataBuffer_ As Byte() = New Byte(1024 * 1024 - 1) {}
End Class
