Imports System.Reflection

' The receive-and-write path (FillLog, GetSyslogPriority) stops at its first line, a hidden string:
' see the README. What the five-minute files rest on and lies before that wall is tested here.
Public Class SyslogTests
    Private Shared ReadOnly SyslogModule As Type = Type.GetType("Syslog.Syslog, Syslog", True)

    <Fact>
    Public Sub RetMOd5GivesTheFiveMinuteSlotOfNow()
        Dim before As Date = Now
        Dim slot As Integer = SyslogModule.GetMethod("RetMOd5", BindingFlags.NonPublic Or BindingFlags.Static).Invoke(Nothing, Nothing)
        Dim after As Date = Now
        Assert.Contains(slot, {before.Minute - before.Minute Mod 5, after.Minute - after.Minute Mod 5})
    End Sub
End Class
