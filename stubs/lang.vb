' Stand-in for the table of hidden strings lang (002_ValleFen, the syslog view). It holds no
' text: every member returns String.Empty.
Public Class lang
    Public Shared Function bb() As String
        Return String.Empty
    End Function
    Public Shared Function dJ() As String
        Return String.Empty
    End Function
    Public Shared Function JC() As String
        Return String.Empty
    End Function
    Public Shared Function mm() As String
        Return String.Empty
    End Function
    Public Shared Function mN() As String
        Return String.Empty
    End Function
End Class
