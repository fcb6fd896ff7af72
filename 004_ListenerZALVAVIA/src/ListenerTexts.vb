''' <summary>
''' Texts of AlertAudit: words of the alert query language, TabVar keys and mail parts, as
''' AlertComputer spells them in plain text.
''' </summary>
Public Class ListenerTexts
    Public Shared Function EmptyText() As String
        Return ""
    End Function
    Public Shared Function AuditObjectType() As String
        Return "Audit"
    End Function
    Public Shared Function ComputerObjectType() As String
        Return "Computer"
    End Function
    Public Shared Function ConcatenationAnd() As String
        Return "AND"
    End Function
    Public Shared Function CounterKeyPrefix() As String
        Return "alert_c_"
    End Function
    Public Shared Function AlertedEventKey() As String
        Return "total_alert_c_"
    End Function
    Public Shared Function KeySeparator() As String
        Return "_c_"
    End Function
    Public Shared Function FieldIdEvent() As String
        Return "IdEvent"
    End Function
    Public Shared Function FieldType() As String
        Return "Type"
    End Function
    Public Shared Function FieldDescription() As String
        Return "Description"
    End Function
    Public Shared Function FieldUserName() As String
        Return "UserName"
    End Function
    Public Shared Function FieldDomain() As String
        Return "Domain"
    End Function
    Public Shared Function FieldSource() As String
        Return "Source"
    End Function
    Public Shared Function FieldPosition() As String
        Return "Position"
    End Function
    Public Shared Function OpEqual() As String
        Return "="
    End Function
    Public Shared Function OpNotEqual() As String
        Return "<>"
    End Function
    Public Shared Function OpGreater() As String
        Return ">"
    End Function
    Public Shared Function OpGreaterOrEqual() As String
        Return ">="
    End Function
    Public Shared Function OpLess() As String
        Return "<"
    End Function
    Public Shared Function OpLessOrEqual() As String
        Return "<="
    End Function
    Public Shared Function OpLike() As String
        Return "Start"
    End Function
    Public Shared Function OpNotLike() As String
        Return "NotStart"
    End Function
    Public Shared Function Wildcard() As String
        Return "%"
    End Function
    Public Shared Function ContentSeparator() As String
        Return vbCrLf
    End Function
    Public Shared Function QuerySeparator() As String
        Return " "
    End Function
    Public Shared Function AuditMailHeader() As String
        Return "<!DOCTYPE html><html><body>"
    End Function
    Public Shared Function MailCriteriaLabel() As String
        Return " -> "
    End Function
    Public Shared Function MailIdEventLabel() As String
        Return "<br>IdEvent: "
    End Function
    Public Shared Function MailComputerIdLabel() As String
        Return "<br>Id_Computer: "
    End Function
    Public Shared Function MailSourceLabel() As String
        Return "<br>Source: "
    End Function
    Public Shared Function MailTypeLabel() As String
        Return "<br>Type: "
    End Function
    Public Shared Function MailUserNameLabel() As String
        Return "<br>UserName: "
    End Function
    Public Shared Function MailMessageLabel() As String
        Return "<br>Message: "
    End Function
    Public Shared Function AuditMailSubject() As String
        Return "Contoso - Found new At Risk :"
    End Function
    Public Shared Function RecoveryMailSubject() As String
        Return "Contoso - Computer no longer at risk:"
    End Function
    Public Shared Function RecoveryMailHeader() As String
        Return "<!DOCTYPE html><html><body>"
    End Function
    Public Shared Function RecoveryMailAlertLabel() As String
        Return " is no longer at risk in relation to Alert - "
    End Function
    Public Shared Function RecoveryMailLastUserLabel() As String
        Return "<h>The last User Used on this computer is: "
    End Function
    Public Shared Function AlertSentLog() As String
        Return " - Alert sent: "
    End Function
    Public Shared Function AlertSendErrorLog() As String
        Return " - Alert not sent: "
    End Function
    Public Shared Function AuditCheckLog() As String
        Return " - Adding count to TabVar"
    End Function
    Public Shared Function TabVarFilterStart() As String
        Return "alert_c_"
    End Function
    Public Shared Function TabVarFilterValue() As String
        Return "' and Value = '"
    End Function
    Public Shared Function FilterEnd() As String
        Return "'"
    End Function
    Public Shared Function AlertFilterStart() As String
        Return "AND Value = '"
    End Function
    Public Shared Function InitialCounter() As String
        Return "1"
    End Function
End Class
