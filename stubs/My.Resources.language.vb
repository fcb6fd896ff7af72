' Stand-in for the table of hidden strings My.Resources.language (002_ValleFen, column names and
' headers of FormServer.ColumnSetup891To1082.Designer.vb). It holds no text: every member returns String.Empty.
Namespace My.Resources
    Public Class language
        Public Shared Function aGe() As String
            Return String.Empty
        End Function
        Public Shared Function aGZ() As String
            Return String.Empty
        End Function
        Public Shared Function aji() As String
            Return String.Empty
        End Function
        Public Shared Function ajJ() As String
            Return String.Empty
        End Function
        Public Shared Function ajK() As String
            Return String.Empty
        End Function
        Public Shared Function ajL() As String
            Return String.Empty
        End Function
        Public Shared Function ajM() As String
            Return String.Empty
        End Function
        Public Shared Function ajN() As String
            Return String.Empty
        End Function
        Public Shared Function ajO() As String
            Return String.Empty
        End Function
        Public Shared Function ajP() As String
            Return String.Empty
        End Function
        Public Shared Function ajQ() As String
            Return String.Empty
        End Function
        Public Shared Function ajR() As String
            Return String.Empty
        End Function
        Public Shared Function ajS() As String
            Return String.Empty
        End Function
        Public Shared Function ajT() As String
            Return String.Empty
        End Function
        Public Shared Function ajU() As String
            Return String.Empty
        End Function
        Public Shared Function ajV() As String
            Return String.Empty
        End Function
        Public Shared Function ajW() As String
            Return String.Empty
        End Function
        Public Shared Function ajX() As String
            Return String.Empty
        End Function
        Public Shared Function ajY() As String
            Return String.Empty
        End Function
        Public Shared Function ajZ() As String
            Return String.Empty
        End Function
        Public Shared Function aKA() As String
            Return String.Empty
        End Function
        Public Shared Function aKB() As String
            Return String.Empty
        End Function
        Public Shared Function aKC() As String
            Return String.Empty
        End Function
        Public Shared Function aKD() As String
            Return String.Empty
        End Function
        Public Shared Function aKE() As String
            Return String.Empty
        End Function
        Public Shared Function aKF() As String
            Return String.Empty
        End Function
        Public Shared Function aKG() As String
            Return String.Empty
        End Function
        Public Shared Function aKH() As String
            Return String.Empty
        End Function
        Public Shared Function aKI() As String
            Return String.Empty
        End Function
        Public Shared Function aKJ() As String
            Return String.Empty
        End Function
        Public Shared Function aKK() As String
            Return String.Empty
        End Function
        Public Shared Function aKL() As String
            Return String.Empty
        End Function
        Public Shared Function aKM() As String
            Return String.Empty
        End Function
        Public Shared Function aKN() As String
            Return String.Empty
        End Function
        Public Shared Function aKO() As String
            Return String.Empty
        End Function
        Public Shared Function aKP() As String
            Return String.Empty
        End Function
        Public Shared Function aKQ() As String
            Return String.Empty
        End Function
        Public Shared Function aKR() As String
            Return String.Empty
        End Function
        Public Shared Function aKS() As String
            Return String.Empty
        End Function
        Public Shared Function aKT() As String
            Return String.Empty
        End Function
        Public Shared Function aKU() As String
            Return String.Empty
        End Function
        Public Shared Function aKV() As String
            Return String.Empty
        End Function
        Public Shared Function aKW() As String
            Return String.Empty
        End Function
        Public Shared Function aKX() As String
            Return String.Empty
        End Function
        Public Shared Function aKY() As String
            Return String.Empty
        End Function
        Public Shared Function aKZ() As String
            Return String.Empty
        End Function
        Public Shared Function aLA() As String
            Return String.Empty
        End Function
        Public Shared Function aLB() As String
            Return String.Empty
        End Function
        Public Shared Function aLC() As String
            Return String.Empty
        End Function
        Public Shared Function aLD() As String
            Return String.Empty
        End Function
        Public Shared Function aLE() As String
            Return String.Empty
        End Function
        Public Shared Function aLF() As String
            Return String.Empty
        End Function
        Public Shared Function aLG() As String
            Return String.Empty
        End Function
        Public Shared Function aLH() As String
            Return String.Empty
        End Function
        Public Shared Function aLI() As String
            Return String.Empty
        End Function
        Public Shared Function aLJ() As String
            Return String.Empty
        End Function
        Public Shared Function aLK() As String
            Return String.Empty
        End Function
        Public Shared Function aLL() As String
            Return String.Empty
        End Function
        Public Shared Function aLM() As String
            Return String.Empty
        End Function
        Public Shared Function aLN() As String
            Return String.Empty
        End Function
        Public Shared Function aLO() As String
            Return String.Empty
        End Function
        Public Shared Function aLP() As String
            Return String.Empty
        End Function
        Public Shared Function aLQ() As String
            Return String.Empty
        End Function
        Public Shared Function aLR() As String
            Return String.Empty
        End Function
        Public Shared Function aLS() As String
            Return String.Empty
        End Function
        Public Shared Function aLT() As String
            Return String.Empty
        End Function
        Public Shared Function aLU() As String
            Return String.Empty
        End Function
        Public Shared Function aLV() As String
            Return String.Empty
        End Function
        Public Shared Function aLW() As String
            Return String.Empty
        End Function
        Public Shared Function aLX() As String
            Return String.Empty
        End Function
        Public Shared Function aLY() As String
            Return String.Empty
        End Function
        Public Shared Function aLZ() As String
            Return String.Empty
        End Function
        Public Shared Function BR() As String
            Return String.Empty
        End Function
        Public Shared Function Bz() As String
            Return String.Empty
        End Function
        Public Shared Function Cc() As String
            Return String.Empty
        End Function
        Public Shared Function ce() As String
            Return String.Empty
        End Function
        Public Shared Function cK() As String
            Return String.Empty
        End Function
        Public Shared Function eE() As String
            Return String.Empty
        End Function
        Public Shared Function eH() As String
            Return String.Empty
        End Function
        Public Shared Function ek() As String
            Return String.Empty
        End Function
        Public Shared Function eL() As String
            Return String.Empty
        End Function
        Public Shared Function Fc() As String
            Return String.Empty
        End Function
        Public Shared Function fy() As String
            Return String.Empty
        End Function
        Public Shared Function Gn() As String
            Return String.Empty
        End Function
        Public Shared Function HU() As String
            Return String.Empty
        End Function
        Public Shared Function SY() As String
            Return String.Empty
        End Function
        Public Shared Function Sz() As String
            Return String.Empty
        End Function
        Public Shared Function W() As String
            Return String.Empty
        End Function
        Public Shared Function zL() As String
            Return String.Empty
        End Function
    End Class
End Namespace
