' Stand-in for FormServer.VarSd, a hidden string of the syslog view (the middle part of the key
' that ListBox10_SelectedIndexChanged builds). It holds no text.
Partial Public Class FormServer
    Public Shared Function VarSd() As String
        Return String.Empty
    End Function
End Class
