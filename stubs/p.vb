' Stand-in for the table of hidden strings p (002_ValleFen). It holds no text: every member
' returns String.Empty.
Public Class p
    Public Shared Function bg() As String
        Return String.Empty
    End Function
    Public Shared Function bJ() As String
        Return String.Empty
    End Function
    Public Shared Function cj() As String
        Return String.Empty
    End Function
    Public Shared Function cn() As String
        Return String.Empty
    End Function
    Public Shared Function dk() As String
        Return String.Empty
    End Function
    Public Shared Function dl() As String
        Return String.Empty
    End Function
    Public Shared Function dQ() As String
        Return String.Empty
    End Function
    Public Shared Function dv() As String
        Return String.Empty
    End Function
    Public Shared Function dy() As String
        Return String.Empty
    End Function
    Public Shared Function ek() As String
        Return String.Empty
    End Function
    Public Shared Function lA() As String
        Return String.Empty
    End Function
    Public Shared Function lb() As String
        Return String.Empty
    End Function
    Public Shared Function LD() As String
        Return String.Empty
    End Function
    Public Shared Function LE() As String
        Return String.Empty
    End Function
    Public Shared Function Lk() As String
        Return String.Empty
    End Function
    Public Shared Function LP() As String
        Return String.Empty
    End Function
    Public Shared Function Lt() As String
        Return String.Empty
    End Function
    Public Shared Function Lu() As String
        Return String.Empty
    End Function
    Public Shared Function Lv() As String
        Return String.Empty
    End Function
    Public Shared Function Lw() As String
        Return String.Empty
    End Function
    Public Shared Function Lx() As String
        Return String.Empty
    End Function
    Public Shared Function lY() As String
        Return String.Empty
    End Function
    Public Shared Function lz() As String
        Return String.Empty
    End Function
End Class
