' Texts that FormServer's code reads from Role: each holds what its name spells; the parts of SQL
' filters whose text no file gives hold none.
Public Class Role
    Public Const [Operator] As String = "Operator"
End Class
