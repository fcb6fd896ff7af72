' Stand-in for the table of hidden strings da.dg (004_ListenerZALVAVIA, the alert texts of
' AlertNew, AlertUser, AlertOS). It holds no text: every member returns String.Empty.
Namespace da
Public Class dg
    Public Shared Function A() As String
        Return String.Empty
    End Function
    Public Shared Function BU() As String
        Return String.Empty
    End Function
    Public Shared Function BV() As String
        Return String.Empty
    End Function
    Public Shared Function BX() As String
        Return String.Empty
    End Function
    Public Shared Function BZ() As String
        Return String.Empty
    End Function
    Public Shared Function Bh() As String
        Return String.Empty
    End Function
    Public Shared Function Bq() As String
        Return String.Empty
    End Function
    Public Shared Function Br() As String
        Return String.Empty
    End Function
    Public Shared Function Bt() As String
        Return String.Empty
    End Function
    Public Shared Function By() As String
        Return String.Empty
    End Function
    Public Shared Function CF() As String
        Return String.Empty
    End Function
    Public Shared Function CG() As String
        Return String.Empty
    End Function
    Public Shared Function CH() As String
        Return String.Empty
    End Function
    Public Shared Function Ce() As String
        Return String.Empty
    End Function
    Public Shared Function V() As String
        Return String.Empty
    End Function
    Public Shared Function ab() As String
        Return String.Empty
    End Function
    Public Shared Function aj() As String
        Return String.Empty
    End Function
    Public Shared Function bA() As String
        Return String.Empty
    End Function
    Public Shared Function bB() As String
        Return String.Empty
    End Function
    Public Shared Function bC() As String
        Return String.Empty
    End Function
    Public Shared Function bJ() As String
        Return String.Empty
    End Function
    Public Shared Function bK() As String
        Return String.Empty
    End Function
    Public Shared Function bL() As String
        Return String.Empty
    End Function
    Public Shared Function bM() As String
        Return String.Empty
    End Function
    Public Shared Function bW() As String
        Return String.Empty
    End Function
    Public Shared Function bi() As String
        Return String.Empty
    End Function
    Public Shared Function bn() As String
        Return String.Empty
    End Function
    Public Shared Function h() As String
        Return String.Empty
    End Function
End Class
End Namespace
