' Stand-in for the table of hidden strings DXERR (002_ValleFen). It holds no text: every
' member returns String.Empty.
Public Class DXERR
    Public Shared Function bb() As String
        Return String.Empty
    End Function
    Public Shared Function Bi() As String
        Return String.Empty
    End Function
    Public Shared Function dQ() As String
        Return String.Empty
    End Function
    Public Shared Function Eu() As String
        Return String.Empty
    End Function
    Public Shared Function EV() As String
        Return String.Empty
    End Function
    Public Shared Function hq() As String
        Return String.Empty
    End Function
    Public Shared Function LP() As String
        Return String.Empty
    End Function
End Class
