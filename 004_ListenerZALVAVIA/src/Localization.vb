' The readable member of Localization; its other members are hidden strings (stubs/Localization.vb).
Partial Public Class Localization
    Public Shared Function LanguageCode() As String
        Return "en-US"
    End Function
End Class
