Imports System.Net
Imports System.Net.Mail
Imports CommonLibrary
Imports CommonLibrary.ITAssetTool.DataType

' The listener's module state, the hand-off of received objects to its queues, the programs it
' starts, its mail and the helpers its pieces share.
Partial Module listener

    Private poller_occupato As Boolean
    Private argomento As String
    Private giornoAlert As Integer
    Private MeseAlert As Integer
    ' Computers stored without an active subscription; no key is made for it.
    Private max_no_subscription As Integer
    ' Security events read ahead per polled computer, as ScanNowPC reads them.
    Private PreReadEvent As Integer = 1000
    Private queueOBJList As New Queue
    Private queueConnectionList As New Queue

    ' An agent's inventory (a clsWMI) is queued with its connection and stored by esegui_queue.
    Public Sub ServerObjectReceived(ByVal obj As Object, ByVal clientId As Integer)
        If Not TypeOf obj Is clsWMI Then Exit Sub
        SyncLock queueOBJList
            queueOBJList.Enqueue(obj)
            queueConnectionList.Enqueue(clientId)
        End SyncLock
        esegui_queue()
    End Sub

    Private Sub CheckConnected()
        CheckConnectedTimer_Tick(Nothing, Nothing)
    End Sub

    ' Runs the report program (005) with the schedule's destination, type and id, as argomento
    ' held them when the thread was started.
    Private Sub ThreadTask(arguments As Object)
        RunProgram(AppText.ReportExecutable(), arguments)
    End Sub

    ' Runs the syslog import program (003) with the script's arguments.
    Private Sub ImportSyslogTask(arguments As Object)
        RunProgram(AppText.SyslogExecutable(), arguments)
    End Sub

    Private Sub RunProgram(exe As String, arguments As String)
        Try
            Process.Start(AppDomain.CurrentDomain.BaseDirectory & exe, arguments).WaitForExit()
        Catch ex As Exception
            Logger.Log(Logger.ErrorLevel.Err, AppText.ReportErrorLog() & exe & " " & ex.Message, 208)
        End Try
    End Sub

    Private Sub ConsoleLog(message As String)
        Console.WriteLine(message)
    End Sub

    Private Function Shuffle(list As List(Of String)) As List(Of String)
        Dim rnd As New Random
        Return list.OrderBy(Function(x) rnd.Next()).ToList()
    End Function

    ' Sends an HTML notice through the configured SMTP server.
    Private Sub Send_Mail(destination As String, subject As String, body As String)
        Using client As New SmtpClient(config.SmtpServer, config.SmtpPort)
            client.EnableSsl = String.Equals(config.SSLTSL, "True", StringComparison.OrdinalIgnoreCase)
            If Not String.IsNullOrEmpty(config.SmtpUser) Then
                client.Credentials = New NetworkCredential(config.SmtpUser, AES.AES_Decrypt(config.SmtpPassword, pippa))
            End If
            Using message As New MailMessage(config.MailFrom, destination, subject, body)
                message.IsBodyHtml = True
                client.Send(message)
            End Using
        End Using
    End Sub

    ' The Windows product key of a host, read from its registry through WMI (StdRegProv).
    Private Function GetRemoteCDKey(host As String, user As String, password As String, domain As String) As String
        Dim locator As Object = CreateObject("WbemScripting.SWbemLocator")
        Dim service As Object = locator.ConnectServer(host, "ROOT\DEFAULT", user, password, "", "ntlmdomain:" + domain)
        Dim registry As Object = service.Get("StdRegProv")
        Dim digitalId As Object = Nothing
        registry.GetBinaryValue(&H80000002UI, "SOFTWARE\Microsoft\Windows NT\CurrentVersion", "DigitalProductId", digitalId)
        Dim keyBytes(14) As Byte
        Array.Copy(CType(digitalId, Byte()), 52, keyBytes, 0, 15)
        Const digits As String = "BCDFGHJKMPQRTVWXY2346789"
        Dim key As String = ""
        For i As Integer = 24 To 0 Step -1
            Dim current As Integer = 0
            For j As Integer = 14 To 0 Step -1
                current = current * 256 Xor keyBytes(j)
                keyBytes(j) = CByte(current \ 24)
                current = current Mod 24
            Next
            key = digits(current) & key
            If i Mod 5 = 0 And i <> 0 Then key = "-" & key
        Next
        Return key
    End Function

    ' The passphrase routine of the password database, called here unqualified.
    Private Function rombo(ByVal var) As String
        Return dbpw.rombo(var)
    End Function
    Private Function cerchio(ByVal var, ByVal numero) As String
        Return dbpw.cerchio(var, numero)
    End Function
    Private Function linea(ByVal var1, ByVal var2, ByVal var3) As String
        Return dbpw.linea(var1, var2, var3)
    End Function
    Private Function decypher(ByVal to_cypher As String) As String
        Return dbpw.decypher(to_cypher)
    End Function

    ' Joins its parts into one text (a filter or a message).
    Private Function conn(ParamArray parts() As Object) As String
        Return String.Concat(parts)
    End Function

    ' Texts of AlertService, as AlertComputer spells them in plain text.
    Private Const TableService As String = "Service"
    Private Const TableComputer As String = "Computer"
    Private Const OrClause As String = "OR"
    Private Const QueryName As String = "Name"
    Private Const Caption As String = "Caption"
    Private Const Started As String = "Started"
    Private Const ServiceType As String = "StartMode"
    Private Const WildCard As String = "%"
    Private Const WildCardBetween As String = "="
    Private Const WildCardNotBetween As String = "<>"
    Private Const WildCardStart As String = "Start"
    Private Const WildCardNotStart As String = "NotStart"
    Private Const TestComputer As String = ""
    Private Const TestAlert0 As String = ""
    Private Const LabelServices As String = "total_alert_s_"
    Private Const Underscore2 As String = "_s_"
    Private Const AlertEnabled As String = " - Exist al in TabVar -> "
    Private Const spa As String = vbCrLf
    Private Const Wh As String = " "
    Private Const AlertService_Message As String = "<!DOCTYPE html><html><body>"
    Private Const Message_For_Fat As String = " -> "
    Private Const FromClient As String = "<h>The last User Used on this computer is: "
    Private Const AlertInstallationSubject As String = "Contoso - Found new At Risk :"
    Private Const AlertSendSuccess As String = " - Adding count to TabVar"
    ' The repeat counter is stored under Conn & the computer name, and Conn joins no parts.
    Private Const Name_name As String = ""
    Private Const Written_in_Alert_with_name As String = "' and Value = '"
    Private Const ListaPortApertiT As String = "'"
    Private Const Name_alert As String = "AND Value = '"
    Private Const MailSend As String = "1"
    Private Const AlertServiceNormal_Message As String = "<!DOCTYPE html><html><body>"
    Private Const Th As String = " is no longer at risk in relation to Alert - "
    Private Const Th_Message As String = " -> "
    Private Const Th_Message_For_Fat As String = "<h>The last User Used on this computer is: "
    Private Const AlertServiceNormal_Subject As String = "Contoso - Computer no longer at risk:"

End Module

Public Class TABLE
    Public Const EMPTY As String = ""
End Class

' Event ids of the scan-now log lines.
Public Enum LoggerAction
    EnumerationBegin = 130
    ExecutionFailure
    ComputerNotReachable
    AgentRemovedFromMonitoredList
End Enum

' TabVar sections that ScanNowPC reads; the polling job names the same ones in AppText.
Public Class TabVariableList
    Public Const WarrantyPeriod As String = "Warranty"
    Public Const AuditUnencrypted As String = "AuditUnencrypted"
End Class
