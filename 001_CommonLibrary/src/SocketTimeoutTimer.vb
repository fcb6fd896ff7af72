' A System.Timers.Timer tagged with a connection number, and Restart_timeout restarts its
' countdown from zero.
Imports System
Imports System.Timers

Public Class SocketTimeoutTimer
  Inherits Timer

  Public Sub New(ByVal Timeout As Double)
    MyBase.New(Timeout)
  End Sub

  Public Sub Restart_timeout()
    MyBase.Stop()
    MyBase.Start()
  End Sub

  Public connectionNumber As Integer
End Class
