' The LDAP prefix that FormServer's directory check reads (DBA_Stuff.BackendDefinitions.LDAP_string).
Public Class DBA_Stuff
    Public Class BackendDefinitions
        Public Const LDAP_string As String = "LDAP://"
    End Class
End Class
