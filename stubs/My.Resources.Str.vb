' Stand-in for the table of hidden strings My.Resources.Str (002_ValleFen). It holds no text:
' every member returns String.Empty.
Namespace My.Resources
    Public Class Str
        Public Shared Function bA() As String
            Return String.Empty
        End Function
        Public Shared Function bb() As String
            Return String.Empty
        End Function
        Public Shared Function bH() As String
            Return String.Empty
        End Function
        Public Shared Function Bz() As String
            Return String.Empty
        End Function
        Public Shared Function cm() As String
            Return String.Empty
        End Function
        Public Shared Function dJ() As String
            Return String.Empty
        End Function
        Public Shared Function eE() As String
            Return String.Empty
        End Function
        Public Shared Function eJ() As String
            Return String.Empty
        End Function
        Public Shared Function ek() As String
            Return String.Empty
        End Function
        Public Shared Function eL() As String
            Return String.Empty
        End Function
        Public Shared Function eT() As String
            Return String.Empty
        End Function
        Public Shared Function GL() As String
            Return String.Empty
        End Function
        Public Shared Function Gp() As String
            Return String.Empty
        End Function
        Public Shared Function it() As String
            Return String.Empty
        End Function
        Public Shared Function km() As String
            Return String.Empty
        End Function
        Public Shared Function kW() As String
            Return String.Empty
        End Function
        Public Shared Function kX() As String
            Return String.Empty
        End Function
        Public Shared Function Le() As String
            Return String.Empty
        End Function
        Public Shared Function LK() As String
            Return String.Empty
        End Function
        Public Shared Function LL() As String
            Return String.Empty
        End Function
        Public Shared Function LM() As String
            Return String.Empty
        End Function
        Public Shared Function LN() As String
            Return String.Empty
        End Function
        Public Shared Function LO() As String
            Return String.Empty
        End Function
        Public Shared Function LP() As String
            Return String.Empty
        End Function
        Public Shared Function LQ() As String
            Return String.Empty
        End Function
    End Class
End Namespace
