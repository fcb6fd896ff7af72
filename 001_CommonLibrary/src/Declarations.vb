''' <summary>
''' Delegate signatures for client connect, disconnect and received-object or received-data
''' notifications, each carrying a client id.
''' </summary>
Public Class Declarations
  Public Delegate Sub ClientConnect(ByVal clientId As Integer)
  Public Delegate Sub ClientDisconnect(ByVal clientId As Integer)
  Public Delegate Sub ObjectReceived(ByVal obj As Object, ByVal clientId As Integer)
  Public Delegate Sub DataReceived(ByVal data() As Byte, ByVal clientId As Integer)
End Class
