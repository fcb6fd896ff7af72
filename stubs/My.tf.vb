' Stand-in for a table of hidden strings (My.tf): the code reads its text from this table, which no
' file of the project holds. This stand-in holds no text: every member returns String.Empty
' (see README). A job that needs one of these strings stops there.
Namespace My
    Public Class tf
        Public Shared Function A() As String
            Return String.Empty
        End Function
        Public Shared Function Ti() As String
            Return String.Empty
        End Function
        Public Shared Function TJ() As String
            Return String.Empty
        End Function
        Public Shared Function TK() As String
            Return String.Empty
        End Function
        Public Shared Function TL() As String
            Return String.Empty
        End Function
        Public Shared Function TM() As String
            Return String.Empty
        End Function
        Public Shared Function TN() As String
            Return String.Empty
        End Function
    End Class
End Namespace
