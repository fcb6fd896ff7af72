''' <summary>
''' Readable texts of Change_password. The swap, line and digit markers feed the passphrase routine
''' (rombo, linea, decypher) and hold no text.
''' </summary>
Public NotInheritable Class ProgramText
    Public Shared Function DefaultUser() As String
        Return "admin"
    End Function
    Public Shared Function CredentialTag() As String
        Return "Admin"
    End Function
    Public Shared Function EmptyText() As String
        Return String.Empty
    End Function
    Public Shared Function PasswordChangedMessage() As String
        Return "Password changed. The program restarts."
    End Function
    Public Shared Function PasswordTooShortMessage() As String
        Return "The password must be at least 8 characters long"
    End Function
    Public Shared Function PasswordMismatchMessage() As String
        Return "The passwords do not match"
    End Function
    Public Shared Function ServerPasswordExpiredText() As String
        Return "The server password has expired: type a new one"
    End Function
    Public Shared Function SwapMarkerA() As String
        Return String.Empty
    End Function
    Public Shared Function SwapMarkerB() As String
        Return String.Empty
    End Function
    Public Shared Function LineSeparator() As String
        Return String.Empty
    End Function
    Public Shared Function LineClosing() As String
        Return String.Empty
    End Function
    Public Shared Function DigitWrapText() As String
        Return String.Empty
    End Function
End Class
