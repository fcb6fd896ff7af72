''' <summary>
''' Texts of the polling job (CheckPollingTimer_Tick): AD search, TabVar sections, filters and messages.
''' </summary>
Public Class AppText
    Public Shared Function NoValue() As String
        Return ""
    End Function
    Public Shared Function OuVarSection() As String
        Return "OU"
    End Function
    Public Shared Function OuVarField() As String
        Return "OU"
    End Function
    Public Shared Function OuPrefix() As String
        Return "OU="
    End Function
    Public Shared Function OuSeparator() As String
        Return ",OU="
    End Function
    Public Shared Function ListSeparator() As String
        Return ","
    End Function
    Public Shared Function DomainPrefix() As String
        Return "DC="
    End Function
    Public Shared Function DomainSeparator() As String
        Return ",DC="
    End Function
    Public Shared Function LdapPrefix() As String
        Return "LDAP://"
    End Function
    Public Shared Function AccountSeparator() As String
        Return "\"
    End Function
    Public Shared Function ComputerFilter() As String
        Return "(objectClass=computer)"
    End Function
    Public Shared Function OuFilter() As String
        Return "(objectClass=organizationalUnit)"
    End Function
    Public Shared Function ResultMemberName() As String
        Return "Properties"
    End Function
    Public Shared Function OuMemberName() As String
        Return "Path"
    End Function
    Public Shared Function CountMemberName() As String
        Return "Count"
    End Function
    Public Shared Function HostSuffix() As String
        Return ""
    End Function
    Public Shared Function SearchErrorPrefix() As String
        Return "Search error on "
    End Function
    Public Shared Function SearchErrorSeparator() As String
        Return ": "
    End Function
    Public Shared Function LogCountPrefix() As String
        Return " - "
    End Function
    Public Shared Function LogFoundSeparator() As String
        Return " computers to poll, found "
    End Function
    Public Shared Function LogFoundSuffix() As String
        Return " in AD"
    End Function
    Public Shared Function LogPollingSuffix() As String
        Return " computers to poll"
    End Function
    Public Shared Function UnencryptedVarSection() As String
        Return "Unencrypted"
    End Function
    Public Shared Function AuditUndecryptedVarSection() As String
        Return "AuditUnencrypted"
    End Function
    Public Shared Function ScanNowVarSection() As String
        Return "ScanNow"
    End Function
    Public Shared Function ScanNowVarField() As String
        Return "ScanNow"
    End Function
    Public Shared Function ScanNowMessage() As String
        Return " - Scan now"
    End Function
    Public Shared Function AlertFilter() As String
        Return ""
    End Function
    Public Shared Function MemoryUsagePrefix() As String
        Return " - Memory used "
    End Function
    Public Shared Function MemoryUnit() As String
        Return " Mb"
    End Function
    Public Shared Function MemoryHighPrefix() As String
        Return " - High memory use "
    End Function
    Public Shared Function MemoryRestartMessage() As String
        Return " - Low memory: restarting the listener"
    End Function
    Public Shared Function MemoryRestartLog() As String
        Return "Low memory, listener restarted while polling "
    End Function
    Public Shared Function ServiceProcessName() As String
        Return "ListenerZALVAVIA"
    End Function
    Public Shared Function AuditStartMessage() As String
        Return " - Audit start "
    End Function
    Public Shared Function AuditStartLog() As String
        Return "Audit start "
    End Function
    Public Shared Function CdKeyErrorLog() As String
        Return "CD key error "
    End Function
    Public Shared Function ComputerByNameFilter() As String
        Return "ComputerName = '"
    End Function
    Public Shared Function ComputerByIdFilter() As String
        Return "Id = '"
    End Function
    Public Shared Function Delimiter() As String
        Return "'"
    End Function
    Public Shared Function EscapedDelimiter() As String
        Return "''"
    End Function
    Public Shared Function LicenceBorder() As String
        Return " ********************************************"
    End Function
    Public Shared Function LicenceLine1() As String
        Return " No active subscription:"
    End Function
    Public Shared Function LicenceLine2() As String
        Return " the limit of computers without a subscription is reached,"
    End Function
    Public Shared Function LicenceLine3() As String
        Return " this computer is not stored."
    End Function
    Public Shared Function AntivirusVarSection() As String
        Return "Antivirus"
    End Function
    Public Shared Function AntivirusSiemField() As String
        Return "Siem"
    End Function
    Public Shared Function GenericAntivirusField() As String
        Return "Generic"
    End Function
    Public Shared Function KnownAntivirusField() As String
        Return "Known"
    End Function
    Public Shared Function FlagTrue() As String
        Return "True"
    End Function
    Public Shared Function FlagFalse() As String
        Return "False"
    End Function
    Public Shared Function FlagNone() As String
        Return "None"
    End Function
    Public Shared Function WarrantyVarSection() As String
        Return "Warranty"
    End Function
    Public Shared Function RemoveConnectedError() As String
        Return "Remove connected error "
    End Function
    Public Shared Function RemoveConnectedErrorSuffix() As String
        Return " no user"
    End Function
    Public Shared Function NoDataErrorSuffix() As String
        Return " no data"
    End Function
    Public Shared Function SecurityComputerFilter() As String
        Return "Id_Computer = '"
    End Function
    Public Shared Function SecuritySourceFilter() As String
        Return "' AND Source = '"
    End Function
    Public Shared Function SecurityTypeFilter() As String
        Return "' AND Type = '"
    End Function
    Public Shared Function SecurityIdEventFilter() As String
        Return "' AND IdEvent = '"
    End Function
    Public Shared Function SecurityMessageFilter() As String
        Return "' AND Message = '"
    End Function
    Public Shared Function SecurityDateFilter() As String
        Return "' AND Datepc = '"
    End Function
    Public Shared Function SecurityInsertPlain() As String
        Return "INSERT INTO Security (Id_Computer, IdEvent, Type, Description, UserName, Domain, AuthProcess, Source, Message, Datepc, DateT) VALUES ('"
    End Function
    Public Shared Function SecurityInsertPlainEnd() As String
        Return "');"
    End Function
    Public Shared Function FieldSeparator() As String
        Return "', '"
    End Function
    Public Shared Function DateSeparator() As String
        Return "', '"
    End Function
    Public Shared Function SecurityInsertEncrypted() As String
        Return "INSERT INTO Security (Id_Computer, IdEvent, Type, Description, UserName, Domain, AuthProcess, Source, Message, Datepc) VALUES ('"
    End Function
    Public Shared Function SecurityInsertEncryptedEnd() As String
        Return "');"
    End Function
    Public Shared Function StatisticInsert() As String
        Return "INSERT INTO Statistic (IdEvent, Datepc) VALUES ('"
    End Function
    Public Shared Function StatisticSeparator() As String
        Return "', '"
    End Function
    Public Shared Function StatisticEnd() As String
        Return "');"
    End Function
    Public Shared Function SecurityWriteError() As String
        Return " - Security events not written"
    End Function
    Public Shared Function EncryptedAuditMessage() As String
        Return "Encrypted audit"
    End Function
    Public Shared Function DecryptError() As String
        Return "Decrypt error"
    End Function
    Public Shared Function NoSecurityEvents() As String
        Return " - No security events"
    End Function
    Public Shared Function AlertCheckMessage() As String
        Return " - Alert check"
    End Function
    Public Shared Function AuditEndMessage() As String
        Return " - Audit end"
    End Function
    Public Shared Function ScheduleCheckLog() As String
        Return "Schedule check"
    End Function
    Public Shared Function ScheduleCountSuffix() As String
        Return " schedules found"
    End Function
    Public Shared Function ScheduleEndLog() As String
        Return "Schedule end"
    End Function
    Public Shared Function ScheduleTypeAlias1() As String
        Return "Installed"
    End Function
    Public Shared Function ScheduleType1() As String
        Return "0"
    End Function
    Public Shared Function ScheduleTypeAlias2() As String
        Return "Updates"
    End Function
    Public Shared Function ScheduleType2() As String
        Return "1"
    End Function
    Public Shared Function FrequencyDaily() As String
        Return "Daily"
    End Function
    Public Shared Function FrequencyWeekly() As String
        Return "Weekly"
    End Function
    Public Shared Function FrequencyMonthly() As String
        Return "Monthly"
    End Function
    Public Shared Function ResetMonthly() As String
        Return "Monthly"
    End Function
    Public Shared Function ReportExecutable() As String
        Return "ReportEngine.exe"
    End Function
    Public Shared Function SyslogExecutable() As String
        Return "ImportLog.exe"
    End Function
    Public Shared Function PathQuote() As String
        Return """"
    End Function
    Public Shared Function ArgumentSeparator() As String
        Return " "
    End Function
    Public Shared Function ScriptArgumentSeparator() As String
        Return " '"
    End Function
    Public Shared Function ReportStartMessage() As String
        Return " - Report start "
    End Function
    Public Shared Function ReportDoneLog() As String
        Return "Report done"
    End Function
    Public Shared Function ReportError() As String
        Return " - Report error "
    End Function
    Public Shared Function ReportErrorLog() As String
        Return "Report error "
    End Function
    Public Shared Function DailyReportMessage() As String
        Return " - Daily report"
    End Function
    Public Shared Function DailyReportArgument() As String
        Return " - 0 0"
    End Function
    Public Shared Function ScriptStartMessage() As String
        Return " - Script start "
    End Function
    Public Shared Function ScriptVarSection() As String
        Return "Script"
    End Function
    Public Shared Function AlertResetMessage() As String
        Return " - Alert reset"
    End Function
    Public Shared Function PollingEndMessage() As String
        Return " - Polling end"
    End Function
    Public Shared Function PollingEndLog() As String
        Return "Polling end"
    End Function
End Class
