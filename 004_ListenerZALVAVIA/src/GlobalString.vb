''' <summary>
''' Texts of AlertSoftware: words of the alert query language, TabVar keys and mail parts.
''' </summary>
Public Class GlobalString
    Public Const empty As String = ""
    Public Const underscore As String = "_"
    Public Const ObjectSoftware As String = "Software"
    Public Const ObjectComputer As String = "Computer"
    Public Const ConcatenationAnd As String = "AND"
    Public Const SoftwareName As String = "Name"
    Public Const Vendor As String = "Vendor"
    Public Const VersioneSoft As String = "Version"
    Public Const MonitorSoft As String = "Monitor"
    Public Const [Like] As String = "Like"
    Public Const Equal As String = "="
    Public Const Differ As String = "<>"
    Public Const StartWith As String = "Start"
    Public Const LikePerc As String = "%"
    Public Const AlertPrefixTab As String = "alert_c_"
    Public Const AlertNotification As String = "total_alert_c_"
    Public Const AlertQuery As String = " "
    Public Const AlertTriggered As String = "Contoso - Found new At Risk :"
    Public Const AlertEnded As String = "Contoso - Computer no longer at risk:"
    Public Const CounterAlertSelect1 As String = AlertPrefixTab
    Public Const CounterAlertSelect2 As String = "' and Value = '"
    Public Const NameAlert As String = "AND Value = '"
    Public Const SoftwareAlertBodyMessage1 As String = "<!DOCTYPE html><html><body>"
    Public Const SoftwareAlertBodyMessage2 As String = " -> "
    Public Const SoftwareAlertBodyMessage3 As String = "<h>The last User Used on this computer is: "
    Public Const SoftwareAlertBodyMessage4 As String = "<!DOCTYPE html><html><body>"
    Public Const SoftwareAlertBodyMessage5 As String = " is no longer at risk in relation to Alert - "
    Public Const SoftwareAlertBodyMessage6 As String = " -> "
    Public Const SoftwareAlertBodyMessage7 As String = "<h>The last User Used on this computer is: "
    ' These names give no hint of their text: they hold none.
    Public Const han As String = ""
    Public Const OtOt08 As String = ""
End Class
