' Stand-in for the numbered table of hidden strings My.Resources.Item(n) (002_ValleFen). It holds
' no text: every entry is String.Empty.
Namespace My.Resources
    Friend Module ResourceItems
        Public Function Item(ByVal index As Integer) As String
            Return String.Empty
        End Function
    End Module
End Namespace
