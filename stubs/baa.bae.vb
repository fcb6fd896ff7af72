' Stand-in for the table of hidden strings baa.bae (002_ValleFen). It holds no text: the real
' strings are not in the project, so every member returns String.Empty.
Namespace Global.baa
    Public Class bae
        Public Shared Function aq() As String
            Return String.Empty
        End Function
        Public Shared Function [aS]() As String
            Return String.Empty
        End Function
        Public Shared Function bb() As String
            Return String.Empty
        End Function
        Public Shared Function Bf() As String
            Return String.Empty
        End Function
        Public Shared Function bi() As String
            Return String.Empty
        End Function
        Public Shared Function BKh() As String
            Return String.Empty
        End Function
        Public Shared Function BKI() As String
            Return String.Empty
        End Function
        Public Shared Function BKJ() As String
            Return String.Empty
        End Function
        Public Shared Function BKk() As String
            Return String.Empty
        End Function
        Public Shared Function BKL() As String
            Return String.Empty
        End Function
        Public Shared Function BKM() As String
            Return String.Empty
        End Function
        Public Shared Function BKN() As String
            Return String.Empty
        End Function
        Public Shared Function BKO() As String
            Return String.Empty
        End Function
        Public Shared Function BKp() As String
            Return String.Empty
        End Function
        Public Shared Function BKQ() As String
            Return String.Empty
        End Function
        Public Shared Function BKR() As String
            Return String.Empty
        End Function
        Public Shared Function BKS() As String
            Return String.Empty
        End Function
        Public Shared Function bW() As String
            Return String.Empty
        End Function
        Public Shared Function bX() As String
            Return String.Empty
        End Function
        Public Shared Function cg() As String
            Return String.Empty
        End Function
        Public Shared Function CR() As String
            Return String.Empty
        End Function
        Public Shared Function dA() As String
            Return String.Empty
        End Function
        Public Shared Function dB() As String
            Return String.Empty
        End Function
        Public Shared Function dc() As String
            Return String.Empty
        End Function
        Public Shared Function dD() As String
            Return String.Empty
        End Function
        Public Shared Function dE() As String
            Return String.Empty
        End Function
        Public Shared Function dF() As String
            Return String.Empty
        End Function
        Public Shared Function dG() As String
            Return String.Empty
        End Function
        Public Shared Function dH() As String
            Return String.Empty
        End Function
        Public Shared Function dI() As String
            Return String.Empty
        End Function
        Public Shared Function Dn() As String
            Return String.Empty
        End Function
        Public Shared Function [DO]() As String
            Return String.Empty
        End Function
        Public Shared Function DP() As String
            Return String.Empty
        End Function
        Public Shared Function DQ() As String
            Return String.Empty
        End Function
        Public Shared Function DR() As String
            Return String.Empty
        End Function
        Public Shared Function DS() As String
            Return String.Empty
        End Function
        Public Shared Function DT() As String
            Return String.Empty
        End Function
        Public Shared Function DU() As String
            Return String.Empty
        End Function
        Public Shared Function DV() As String
            Return String.Empty
        End Function
        Public Shared Function DW() As String
            Return String.Empty
        End Function
        Public Shared Function DX() As String
            Return String.Empty
        End Function
        Public Shared Function DY() As String
            Return String.Empty
        End Function
        Public Shared Function DZ() As String
            Return String.Empty
        End Function
        Public Shared Function EA() As String
            Return String.Empty
        End Function
        Public Shared Function es() As String
            Return String.Empty
        End Function
        Public Shared Function Eu() As String
            Return String.Empty
        End Function
        Public Shared Function EV() As String
            Return String.Empty
        End Function
        Public Shared Function EY() As String
            Return String.Empty
        End Function
        Public Shared Function Fu() As String
            Return String.Empty
        End Function
        Public Shared Function Gf() As String
            Return String.Empty
        End Function
        Public Shared Function GG() As String
            Return String.Empty
        End Function
        Public Shared Function GH() As String
            Return String.Empty
        End Function
        Public Shared Function GI() As String
            Return String.Empty
        End Function
        Public Shared Function GJ() As String
            Return String.Empty
        End Function
        Public Shared Function GK() As String
            Return String.Empty
        End Function
        Public Shared Function S() As String
            Return String.Empty
        End Function
        Public Shared Function T() As String
            Return String.Empty
        End Function
        Public Shared Function u() As String
            Return String.Empty
        End Function
        Public Shared Function v() As String
            Return String.Empty
        End Function
        Public Shared Function w() As String
            Return String.Empty
        End Function
        Public Shared Function X() As String
            Return String.Empty
        End Function
    End Class
End Namespace
