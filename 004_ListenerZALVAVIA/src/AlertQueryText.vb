''' <summary>
''' Words of the alert query language ("field operator 'value'") that VerificaAlertComputer
''' reads; AlertComputer spells the same words in plain text.
''' </summary>
Public Class AlertQueryText
    Public Shared Function ComputerNameField() As String
        Return "Name"
    End Function
    Public Shared Function ManufacturerField() As String
        Return "Manufacturer"
    End Function
    Public Shared Function ModelField() As String
        Return "Model"
    End Function
    Public Shared Function SystemTypeField() As String
        Return "SystemType"
    End Function
    Public Shared Function MemoryField() As String
        Return "PhisycalMemoryPerc"
    End Function
    Public Shared Function WinFirewallField() As String
        Return "WinFirewall"
    End Function
    Public Shared Function AntivirusField() As String
        Return "Antivirus"
    End Function
    Public Shared Function EnableField() As String
        Return "Enable"
    End Function
    Public Shared Function EqualOperator() As String
        Return "="
    End Function
    Public Shared Function NotEqualOperator() As String
        Return "<>"
    End Function
    Public Shared Function HigherOperator() As String
        Return ">"
    End Function
    Public Shared Function EqualHigherOperator() As String
        Return ">="
    End Function
    Public Shared Function LowerOperator() As String
        Return "<"
    End Function
    Public Shared Function EqualLowerOperator() As String
        Return "<="
    End Function
    Public Shared Function LikeOperator() As String
        Return "Start"
    End Function
    Public Shared Function EndOperator() As String
        Return "NotStart"
    End Function
    Public Shared Function WildcardSymbol() As String
        Return "%"
    End Function
    Public Shared Function EmptyText() As String
        Return ""
    End Function
End Class
