''' <summary>
''' The other names under which callers ask for the date rewrite of a where clause: each one is
''' ManagementDate.tp, the fullest of the three versions in ManagementDate.vb.
''' </summary>
Partial Public Class ManagementDate
    Public Shared Function ManagementDate(ByVal variabile As String, Optional ByVal tabella As String = Nothing, Optional ByVal Unencrypted As Boolean = False) As String
        Return tp(variabile, tabella, Unencrypted)
    End Function
    Public Shared Function ValidateStatement(ByVal variabile As String, Optional ByVal tabella As String = Nothing, Optional ByVal Unencrypted As Boolean = False) As String
        Return tp(variabile, tabella, Unencrypted)
    End Function
    Public Shared Function ParseColumn(ByVal variabile As String, Optional ByVal tabella As String = Nothing, Optional ByVal Unencrypted As Boolean = False) As String
        Return tp(variabile, tabella, Unencrypted)
    End Function
    Public Shared Function parseSelectorDate(ByVal variabile As String, Optional ByVal tabella As String = Nothing, Optional ByVal Unencrypted As Boolean = False) As String
        Return tp(variabile, tabella, Unencrypted)
    End Function
    Public Shared Function ManagementDateToDBDate(ByVal variabile As String, Optional ByVal tabella As String = Nothing, Optional ByVal Unencrypted As Boolean = False) As String
        Return tp(variabile, tabella, Unencrypted)
    End Function
    Public Shared Function DateTimetoDataBaseDateTime(ByVal variabile As String, Optional ByVal tabella As String = Nothing, Optional ByVal Unencrypted As Boolean = False) As String
        Return tp(variabile, tabella, Unencrypted)
    End Function
    Public Shared Function NormalizeQuery(ByVal variabile As String, Optional ByVal tabella As String = Nothing, Optional ByVal Unencrypted As Boolean = False) As String
        Return tp(variabile, tabella, Unencrypted)
    End Function
    Public Shared Function CreateTimeQuery(ByVal variabile As String, Optional ByVal tabella As String = Nothing, Optional ByVal Unencrypted As Boolean = False) As String
        Return tp(variabile, tabella, Unencrypted)
    End Function
End Class
