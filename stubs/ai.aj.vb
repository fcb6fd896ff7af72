' Stand-in for the table of hidden strings ai.aj that 007_Syslog/src/Syslog.vb reads (see README).
' It holds no text: every member returns String.Empty. VB ignores case, so A() also serves a(), aa() serves aA(), and so on.
Namespace ai
    Public NotInheritable Class aj
        Public Shared Function A() As String
            Return String.Empty
        End Function
        Public Shared Function B() As String
            Return String.Empty
        End Function
        Public Shared Function C() As String
            Return String.Empty
        End Function
        Public Shared Function D() As String
            Return String.Empty
        End Function
        Public Shared Function E() As String
            Return String.Empty
        End Function
        Public Shared Function F() As String
            Return String.Empty
        End Function
        Public Shared Function G() As String
            Return String.Empty
        End Function
        Public Shared Function H() As String
            Return String.Empty
        End Function
        Public Shared Function I() As String
            Return String.Empty
        End Function
        Public Shared Function J() As String
            Return String.Empty
        End Function
        Public Shared Function K() As String
            Return String.Empty
        End Function
        Public Shared Function L() As String
            Return String.Empty
        End Function
        Public Shared Function M() As String
            Return String.Empty
        End Function
        Public Shared Function N() As String
            Return String.Empty
        End Function
        Public Shared Function O() As String
            Return String.Empty
        End Function
        Public Shared Function P() As String
            Return String.Empty
        End Function
        Public Shared Function Q() As String
            Return String.Empty
        End Function
        Public Shared Function R() As String
            Return String.Empty
        End Function
        Public Shared Function T() As String
            Return String.Empty
        End Function
        Public Shared Function U() As String
            Return String.Empty
        End Function
        Public Shared Function V() As String
            Return String.Empty
        End Function
        Public Shared Function W() As String
            Return String.Empty
        End Function
        Public Shared Function X() As String
            Return String.Empty
        End Function
        Public Shared Function Y() As String
            Return String.Empty
        End Function
        Public Shared Function Z() As String
            Return String.Empty
        End Function
        Public Shared Function aa() As String
            Return String.Empty
        End Function
        Public Shared Function ab() As String
            Return String.Empty
        End Function
        Public Shared Function ac() As String
            Return String.Empty
        End Function
        Public Shared Function ad() As String
            Return String.Empty
        End Function
        Public Shared Function ae() As String
            Return String.Empty
        End Function
        Public Shared Function af() As String
            Return String.Empty
        End Function
        Public Shared Function ag() As String
            Return String.Empty
        End Function
        Public Shared Function ah() As String
            Return String.Empty
        End Function
    End Class
End Namespace
