''' <summary>
''' Texts of the licence check (FormServer.VerificaKey), as the listener holds them.
''' </summary>
Module ml
    ' The licence server's address is a setting (key_url in ValleFen.exe.config).
    Public ReadOnly Property key_url As String
        Get
            Return System.Configuration.ConfigurationManager.AppSettings("key_url")
        End Get
    End Property
    Public Const dbnotconnected As String = " Licence server not connected"
    Public Const default_value As String = ""
    Public Const error_reply As String = "ERROR"
    Public Const licence_var As String = "licence"
    Public Const licence_section As String = "day"
    Public Const licence_check_failed As String = "Licence check failed"
    Public Const no_licence_reply As String = "NO LICENCE"
End Module
