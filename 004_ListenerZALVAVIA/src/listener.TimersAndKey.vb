' Runs the listener's timer-driven database maintenance and a web-based key check. Three timer
' handlers prune stale connected clients, purge old rows, and launch an import executable for due
' schedules. They share the db_occupato flag: each claims it through TryOccupyDb, and a handler
' that finds it taken logs and skips its run. The purge and schedule handlers build config and db
' on first use when config is still Nothing. Daily schedules also run elabora_report, which turns
' software install and removal changes into dashboard rows.
Imports System.IO
Imports System.Timers
Imports System.Reflection
Imports System.IO.Ports
Imports System.Threading
Imports System.Collections.Generic
Imports System.ServiceProcess
Imports CommonLibrary
Imports CommonLibrary.Logger
Imports CommonLibrary.ITAssetTool.DataType
Imports CommonLibrary.Database_util
Imports Microsoft.VisualBasic
Imports System.Net

Partial Module listener
    ''' <summary>
    ''' Supplies the initial configuration whenever config is Nothing, before a database instance
    ''' exists to read it from.
    ''' </summary>
    Dim dbpw As DatabasePassword
    Public Key As String
    ''' <summary>
    ''' Busy flag for the database. It is only set to True through TryOccupyDb under the lock, but
    ''' the handlers clear it by plain assignment when they finish.
    ''' </summary>
    Private db_occupato As Boolean
    Private ScheduleList As List(Of SCHEDULE)
    ''' <summary>
    ''' Keyed by computer id. Each value is split on "&amp;": part 0 is compared with records from
    ''' GetConnected, and part 1 is parsed with CInt as an epoch-seconds timestamp.
    ''' </summary>
    Private ConnectedClientList As Dictionary(Of Integer, String)
    Public Is_MSSQL As Boolean
    Private ReadOnly db_occupato_lock As New Object
    ''' <summary>
    ''' Atomic test-and-set. Only the caller that turns the flag from False to True gets True and
    ''' owns the database until it clears the flag. System.Timers raises Elapsed on pool threads, so
    ''' without the lock two handlers could both see False.
    ''' </summary>
    Private Function TryOccupyDb() As Boolean
        SyncLock db_occupato_lock
            If db_occupato Then
                Return False
            End If
            db_occupato = True
            Return True
        End SyncLock
    End Function
    Private Sub CheckConnectedTimer_Tick(ByVal sender As System.Object, ByVal e As System.Timers.ElapsedEventArgs)
        Logger.Log(ErrorLevel.INFO, ml.check_connected_start, 0)
        If TryOccupyDb() Then
            Dim RemoveConnectedList = New ArrayList
            Dim pun
            Dim ComputerId As Integer
            pun = Nothing
            Try
                ' Stale ids are only collected here and removed in the loop after it, because
                ' removing from a Dictionary while enumerating it throws.
                For Each client As KeyValuePair(Of Integer, String) In ConnectedClientList
                    ComputerId = client.Key
                    Try
                        ' A value that cannot be split or parsed is caught by the inner handler,
                        ' so one bad entry does not stop the scan of the others.
                        pun = ConnectedClientList.Item(ComputerId).Split("&")
                        If (Not pun(0).ToString.Contains(ml.No_Id)) Then
                            ' Example: a stored stamp of 1000 with the current epoch at 1400 gives
                            ' 400 > 360, so the client is dropped; a gap of exactly 360 keeps it.
                            ' Entries whose first part contains ml.No_Id are never aged out.
                            If (ManagementDate.DateTimeToEpoch(Now) - CInt(pun(1))) > (360) Then
                                Console.WriteLine(Now & ml.Client & CType(ManagementDate.DateTimeToEpoch(Now) - CInt(pun(1)), String) & ml.non_connected & pun(0))
                                RemoveConnectedList.Add(ComputerId)
                                Logger.Log(ErrorLevel.WARNING, ml.Removing & pun(0), 0)
                                Console.WriteLine(Now & ml.removed_client_list)
                            End If
                        End If
                    Catch ex As Exception

                    End Try
                Next
            Catch ex As Exception

            End Try
            For Each removedId As Integer In RemoveConnectedList
                ConnectedClientList.Remove(removedId)
            Next
            ' If GetConnected throws, the list stays empty, so nothing is passed for deletion
            ' below.
            Dim MasticoDB = New ArrayList
            Try
                MasticoDB = db.GetConnected()
            Catch ex As Exception
                Logger.Log(ErrorLevel.ERR, ml.error_get_connected + ex.ToString, 0)
            End Try
            Dim flag As Boolean = False
            Dim toBeRemoved As List(Of String)
            toBeRemoved = New List(Of String)
            ' Each database record that equals part 0 of no remaining client value is queued for
            ' deletion. Example: records A and B with only A still in the dictionary queue B.
            For Each rec In MasticoDB
                flag = False
                Try
                    For Each kv In ConnectedClientList
                        pun = kv.Value.Split("&")
                        If pun(0) = rec Then
                            flag = True
                        End If
                    Next
                Catch ex As Exception
                End Try
                If flag = False Then
                    toBeRemoved.Add(rec)
                End If
            Next
            ' Finally releases the flag even if DeleteConnected throws. That exception still
            ' leaves the handler, unlike the earlier steps, which catch their own.
            Try
                db.DeleteConnected(toBeRemoved)
            Finally
                db_occupato = False
            End Try
            Logger.Log(ErrorLevel.INFO, ml.ended, 0)
            Console.WriteLine(Now & ml.check_new)
        Else
            Logger.Log(ErrorLevel.INFO, ml.db_busy, 0)
            Console.WriteLine(Now & ml.purge_skipped)
        End If
    End Sub
    Private Sub Purge_Tick(ByVal sender As System.Object, ByVal e As System.Timers.ElapsedEventArgs)
        Try
            If TryOccupyDb() Then
                Console.WriteLine(Now & ml.start_purge)
                ' Uses the MS SQL instance only when both MSSqlIstance and SQLUser are non-empty.
                ' Config is then reloaded from the new db through GetConfig(False).
                If config Is Nothing Then
                    config = dbpw.GetConfig
                    If (config.MSSqlIstance.ToString.Length > 0 And config.SQLUser.Length > 0) Then
                        db = Database.GetInstance(True, config)
                    Else
                        db = Database.GetInstance(False, config)
                    End If
                    config = db.GetConfig(False)
                End If
                ' Every table is purged with the same MaxDayToKeep. PurgeSOFTWARE, PurgeArchive
                ' and Vacum follow, in that order, once all table purges are done.
                db.PurgeDb(config.MaxDayToKeep, ml.purge_table1)
                db.PurgeDb(config.MaxDayToKeep, ml.purge_table2)
                db.PurgeDb(config.MaxDayToKeep, ml.purge_table3)
                db.PurgeDb(config.MaxDayToKeep, ml.purge_table4)
                db.PurgeDb(config.MaxDayToKeep, ml.purge_table5)
                db.PurgeDb(config.MaxDayToKeep, ml.purge_table6)
                db.PurgeDb(config.MaxDayToKeep, ml.purge_table7)
                db.PurgeDb(config.MaxDayToKeep, ml.purge_table8)
                db.PurgeDb(config.MaxDayToKeep, ml.purge_table9)
                db.PurgeDb(config.MaxDayToKeep, ml.purge_table10)
                db.PurgeDb(config.MaxDayToKeep, ml.purge_table11)
                db.PurgeDb(config.MaxDayToKeep, ml.purge_table12)
                db.PurgeDb(config.MaxDayToKeep, ml.purge_table13)
                db.PurgeDb(config.MaxDayToKeep, ml.purge_table14)
                db.PurgeDb(config.MaxDayToKeep, ml.purge_table15)
                db.PurgeDb(config.MaxDayToKeep, ml.purge_table16)
                db.PurgeDb(config.MaxDayToKeep, ml.purge_table17)
                db.PurgeSOFTWARE(config.MaxDayToKeep)
                db.PurgeArchive()
                db.Vacum()
                db_occupato = False
                Console.WriteLine(Now & ml.end_purge)
                Logger.Log(ErrorLevel.WARNING, ml.end_purge_log, 0)
            End If
        Catch ex As Exception
            db_occupato = False
            Logger.Log(ErrorLevel.ERR, ml.purge_creation, 0)
        End Try
    End Sub

    ''' <summary>
    ''' For each software id, asks db for changes across all computers and returns the first change
    ''' set of each monitored item that has new installs or removals. Those installs and removals
    ''' are also written as dashboard rows.
    ''' </summary>
    Public Function elabora_report() As List(Of ReportSoftware)
        Dim installed_software As New List(Of ReportSoftware)
        Dim app_num As Integer
        Dim ris_changes As New List(Of ReportSoftware)
        Dim swString As String
        swString = ml.software_filter
        Dim dashboard_table As New List(Of DASHBOARD)
        Try
            ' If the count fails, app_num stays 0, so the loop does not run, but Prepare_Report
            ' and GetComputer are still called.
            app_num = db.GetCount(ml.software_table, Nothing)
        Catch ex As Exception
            Console.WriteLine(Now & ml.conteggio_app)
        End Try
        ' One backup connection is shared by every GetChanges call and is closed in the Finally
        ' below.
        Dim conn = db.GetDBMemoryBackupConnection()
        Try
        db.Prepare_Report()
        Dim cpt() As Computer = db.GetComputer(Nothing, True)
        ' Ids are taken as 1 through the row count, and each id is concatenated into the filter
        ' string.
        For i As Integer = 1 To app_num
            Dim m() As Software = db.GetSoftware(ml.software_id_filter + CType(i, String) + ml.filter_and + swString, Nothing, Nothing, False)
            If m.Length > 0 Then
                If m(0).Monitor = True Then
                    If Is_MSSQL Then
                        ris_changes = db.GetChanges(conn, True, 99999, ml.default_value, cpt, i)
                    Else
                        ris_changes = db.GetChanges(conn, True, 99999, ml.default_value, cpt, i)
                    End If
                    If ris_changes.Count > 0 Then
                        ' The Count properties are read late-bound with CallByName. Only
                        ' ris_changes(0) is examined, and the outer test requires CurrentlyInstall
                        ' or Removed to be non-empty.
                        If CallByName(ris_changes(0).CurrentlyInstall, ml.count_property, CallType.Get) > 0 Or CallByName(ris_changes(0).Removed, ml.count_property, CallType.Get) > 0 Then
                            If CallByName(ris_changes(0).NewInstall, ml.count_property, CallType.Get) > 0 Or CallByName(ris_changes(0).Removed, ml.count_property, CallType.Get) > 0 Then
                                installed_software.Add(ris_changes(0))
                                For Each k In ris_changes(0).NewInstall
                                    ' Each item is stamped with the current epoch time, taken
                                    ' separately for every row.
                                    Dim dashboard_row = New DASHBOARD(CallByName(k, ml.new_install_caption, CallType.Get), ris_changes(0).Id_Software, ml.installed_event, ManagementDate.DateTimeToEpoch(Now()))
                                    dashboard_table.Add(dashboard_row)
                                Next
                                For Each k In ris_changes(0).Removed
                                    Dim dashboard_row = New DASHBOARD(CallByName(k, ml.removed_caption, CallType.Get), ris_changes(0).Id_Software, ml.removed_type, ManagementDate.DateTimeToEpoch(Now()))
                                    dashboard_table.Add(dashboard_row)
                                Next
                            End If
                        End If
                    End If
                End If
            End If
        Next
        Finally
            db.CloseConnection(conn)
        End Try
        ' Runs after the connection is closed and only if the loop completed. Rows are inserted
        ' only if they do not already exist.
        db.AddDashboardIfNotExists(dashboard_table)
        Return installed_software
    End Function
    ''' <summary>
    ''' Runs each schedule whose time fields match the current clock. Only the hour and minute are
    ''' compared, not seconds.
    ''' </summary>
    Private Sub tick(ByVal sender As System.Object, ByVal e As System.Timers.ElapsedEventArgs)
        If TryOccupyDb() Then
            Console.WriteLine(Now & ml.schedule_start)
            Try
            If config Is Nothing Then
                config = dbpw.GetConfig
                If (config.MSSqlIstance.ToString.Length > 0 And config.SQLUser.Length > 0) Then
                    db = Database.GetInstance(True, config)
                Else
                    db = Database.GetInstance(False, config)
                End If
                config = db.GetConfig(False)
            End If
            Dim skipMinute As Boolean = False
            ' Before launching, the schedule type is mapped: ml.installed becomes ml.software_type
            ' and ml.updates_type becomes ml.removed_type.
            For Each schedule As SCHEDULE In ScheduleList
                Dim destination As String = schedule.type
                If destination = ml.installed Then
                    destination = ml.software_type
                End If
                If destination = ml.updates_type Then
                    destination = ml.removed_type
                End If

                If schedule.frequency = ml.daily Then
                    If (schedule.hour = Now.Hour And schedule.minute = Now.Minute) Then
                        ' Every daily match after the first in the same tick waits 60 s before
                        ' launching. Example: three daily schedules at 02:00 start at 02:00, 02:01
                        ' and 02:02, and the flag stays held throughout.
                        If (skipMinute) Then
                            Thread.Sleep(60000)
                        End If
                        skipMinute = True
                        Dim exe_name As String = ml.import_exe_name
                        ' The executable path is the application base directory plus the exe name,
                        ' wrapped in ml.exe_delimiter on both sides.
                        Dim import_exe As String = ml.exe_delimiter + System.AppDomain.CurrentDomain.BaseDirectory + exe_name + ml.exe_delimiter
                        Logger.Log(ErrorLevel.INFO, import_exe + ml.param_separator + schedule.destination + ml.param_separator + destination, 0)
                        Try
                            ' Arguments are the schedule destination, the mapped type and the
                            ' schedule Id, joined by ml.param_separator. Process.Start returns
                            ' once the process is started, without waiting for it to exit.
                            System.Diagnostics.Process.Start(import_exe, schedule.destination + ml.param_separator + destination + ml.param_separator + CType(CType(schedule, DbRecord).Id, String))
                            db_occupato = True
                            Try
                                ' The report runs only for daily schedules and only if the process
                                ' started. A report failure is logged but does not stop the loop.
                                elabora_report()
                                Logger.Log(ErrorLevel.NOTICE, ml.report_done, 0)
                            Catch ex As Exception
                                Console.WriteLine(Now & ml.report_failed)
                                Logger.Log(ErrorLevel.NOTICE, ml.report_upd_err, 0)
                            End Try
                        Catch ex As Exception
                            Logger.Log(ErrorLevel.ERR, ml.Starting & import_exe, 0)
                            Logger.Log(ErrorLevel.NOTICE, ml.report_upd_err, 0)
                        End Try
                    End If
                End If
                If schedule.frequency = ml.week Then
                    ' Day is compared with DayOfWeek, which .NET numbers from Sunday = 0 to
                    ' Saturday = 6.
                    If (schedule.day = Now.DayOfWeek And schedule.hour = Now.Hour And schedule.minute = Now.Minute) Then
                        Dim exe_name As String = ml.import_exe_name
                        Dim import_exe As String = ml.exe_delimiter + System.AppDomain.CurrentDomain.BaseDirectory + exe_name + ml.exe_delimiter
                        Logger.Log(ErrorLevel.WARNING, import_exe, 0)
                        Try
                            System.Diagnostics.Process.Start(import_exe, schedule.destination + ml.param_separator + destination + ml.param_separator + CType(CType(schedule, DbRecord).Id, String))
                        Catch ex As Exception
                            Logger.Log(ErrorLevel.ERR, ml.Starting & import_exe, 0)
                        End Try
                    End If
                End If
                If schedule.frequency = ml.month Then
                    ' Here day is the day of the month, 1 to 31.
                    If (schedule.day = Now.Day And schedule.hour = Now.Hour And schedule.minute = Now.Minute) Then
                        Dim exe_name As String = ml.import_exe_name
                        Dim import_exe As String = ml.exe_delimiter + System.AppDomain.CurrentDomain.BaseDirectory + exe_name + ml.exe_delimiter
                        Try
                            System.Diagnostics.Process.Start(import_exe, schedule.destination + ml.param_separator + destination + ml.param_separator + CType(CType(schedule, DbRecord).Id, String))
                        Catch ex As Exception
                            Logger.Log(ErrorLevel.ERR, ml.Starting & import_exe, 0)
                        End Try
                    End If
                End If
            Next
            Finally
                ' Releases the flag however the loop ends, including the sleeps and report runs
                ' above.
                db_occupato = False
            End Try
        Else
            Logger.Log(ErrorLevel.ERR, ml.schedule_db_busy, 0)
            Console.WriteLine(Now & ml.schedule_skipped)
        End If
    End Sub
    ''' <summary>
    ''' Returns True if a reply line from the key URL, with mail appended, holds a date not earlier
    ''' than today.
    ''' </summary>
    Function VerificaKey(ByVal mail As String, Optional no_internet_chk As Boolean = False) As Boolean
        Dim request As HttpWebRequest = WebRequest.Create(ml.key_url + mail)

        Dim proxy As System.Net.IWebProxy = System.Net.WebRequest.GetSystemWebProxy

        request.Proxy = proxy
        request.Proxy.Credentials = CredentialCache.DefaultNetworkCredentials
        request.Credentials = CredentialCache.DefaultNetworkCredentials
        ' The timeout of 30000 ms applies to GetResponse.
        request.Timeout = 30000

        Dim data As Stream
        Try
            data = request.GetResponse.GetResponseStream()
        Catch ex As Exception
            ' With no_internet_chk False, a failed request rebuilds db, calls GetTabVar, and
            ' returns False. With True, the failure is only logged and the check passes.
            If no_internet_chk = False Then
                Dim tab_var_input = New List(Of TabVar)
                config = dbpw.GetConfig
                If (config.MSSqlIstance.ToString.Length > 0 And config.SQLUser.Length > 0) Then
                    db = Database.GetInstance(True, config)
                Else
                    db = Database.GetInstance(False, config)
                End If
                db.GetTabVar(ml.licence_var, ml.licence_section, Nothing, Nothing, ml.default_value)
                Console.WriteLine(Now & ml.dbnotconnected)
                Logger.Log(ErrorLevel.ERR, ml.licence_check_failed, 150)
                Return False
            Else
                Console.WriteLine(Now & ml.dbnotconnected)
                Logger.Log(ErrorLevel.ERR, ml.licence_check_failed, 150)
                Return True
            End If
        End Try
        Using reader = New StreamReader(data)
            Dim output As String = ml.default_value
            ' The first line that is Nothing, numeric, empty-valued or one of the two reject
            ' replies returns False at once. A line holding a past date moves on to the next line.
            Do While output IsNot Nothing
                output = reader.ReadLine
                If output IsNot Nothing And output <> ml.no_licence_reply And output <> ml.error_reply And IsNumeric(output) = False And output <> ml.default_value Then
                    ' The line is read as year-month-day, with the day being the text before the
                    ' first space. A line with fewer than two dashes throws on the index.
                    Dim licenza() As String = output.ToString.Split("-")
                    Dim din1 = licenza(0)
                    Dim din2 = licenza(1)
                    Dim arr_out_2 = licenza(2).ToString.Split(" ")
                    Dim din3 = arr_out_2(0)
                    ' Example: "2030-05-17 x" passes on the year. In the current year and month it
                    ' passes only if 17 is at least today's day. String parts are converted
                    ' implicitly for the comparisons.
                    If din1 > Now.Year Then
                        Return True
                    ElseIf (din2 > Now.Month And din1 = Now.Year) Then
                        Return True
                    ElseIf (din3 >= Now.Day And din2 = Now.Month And din1 = Now.Year) Then
                        Return True
                    End If
                Else
                    Return False
                End If
            Loop
        End Using
        Return False
    End Function
    Private Sub update_internet_licence()
        ' Stores today's day of the month under the licence variable.
        db.UpdateTabVar(ml.licence_var, ml.licence_section, Now.Day, ml.default_value)
    End Sub
End Module
