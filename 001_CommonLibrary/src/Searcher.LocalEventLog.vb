' Reads the local machine's Windows event log named by ta.tf.aI and turns selected entries into
' Evento records. read_event walks the entries from index 0 upward and sorts each one into several
' branches. An entry goes to the logon and logoff branches only when its message contains one of
' the tokens from admin. Logon entries are parsed by fixed line positions, and the value they
' yield is kept in lista_pc; a later logoff entry counts only when its own value is already in
' that list, so the logon must be read before its logoff. Account-management and failed-logon IDs
' are recorded for every entry in the time window, tagged with host, and any error ends the scan
' with the list built so far.
Imports System.Data.SQLite
Imports System.DirectoryServices
Imports System.Management
Imports System.Security.Principal

Imports CommonLibrary.ITAssetTool.DataType
Imports Microsoft.VisualBasic.Devices
Imports Microsoft.VisualBasic.FileIO
Imports Microsoft.Win32

Imports CommonLibrary.ITAssetTool.DataManager
Partial Public Class Searcher : Implements IDisposable

    ''' <summary>
    ''' The function has no As clause, so it returns Object; every Return hands back the List(Of
    ''' Evento) built here. admin is a list of tokens joined by ta.tf.h, and host is stored only on
    ''' the account-management records.
    ''' </summary>
    Public Shared Function read_event(admin As String, Optional host As String = "")
        ' Strings.Split returns one element per separator-delimited piece, so each element of s is
        ' a token that a message may contain.
        Dim s As String() = Strings.Split(admin, ta.tf.h)

        Dim lista_eventi As New List(Of Evento)
        ' EventLog is opened on Environment.MachineName, so only the local machine's log is read,
        ' whatever host says.
        Dim strLogCategory As String = ta.tf.aI
        Try

            Using ev As New EventLog(strLogCategory, Environment.MachineName)
            ' An empty log prints the log name and returns an empty list without entering the
            ' loop.
            If ev.Entries.Count <= 0 Then
                Console.WriteLine(ta.tf.ai + strLogCategory)
                Return lista_eventi
            End If
            Dim e As EventLogEntry

            Dim buffer As Integer
            Dim found As Boolean = False


            Dim lista_pc As New List(Of String)
            Dim lista_utenti_permission_added As New List(Of String)
            ' The index is a plain counter over the entries, and e is fetched again by that index
            ' on each pass.
            For buffer = 0 To ev.Entries.Count - 1
                If buffer >= ev.Entries.Count Then
                    Exit For ' avoids exception (probably not needed)
                End If
                e = ev.Entries(0 + buffer)

                ' VB's And binds tighter than Or, so this reads (recent And large) Or small. With
                ' 250000 entries, only entries from the last two days are processed; with 150000,
                ' every entry is processed, whatever its age.
                If Now.AddDays(-2) < e.TimeGenerated And ev.Entries.Count > 200000 Or ev.Entries.Count <= 200000 Then
                    found = False
                    For Each s1 In s
                        ' A match on any one token is enough, and found stays True even if later
                        ' tokens do not match.
                        If e.Message.ToString.Contains(s1) And s1 IsNot Nothing Then
                            found = True
                        End If
                    Next
                    If found = True Then
                        ' 528 and 4624 are the Windows successful-logon IDs; the message must also
                        ' contain ta.tf.V and must not contain ta.tf.W.
                        If (e.InstanceId = 528 Or e.InstanceId = 4624) And e.Message.ToString.Contains(ta.tf.V) Then
                            If e.Message.ToString.Contains(ta.tf.W) = False Then
                                '''first version of script
                                Dim log_lines As String() = e.Message.Split(vbCrLf)
                                Dim logon_type As Integer = 0
                                Dim logon_type_read As Integer = 0
                                Dim pos As Integer
                                ' tipo records which of four message layouts matched and starts as
                                ' ta.tf.A, which matches none of the branches below.
                                Dim tipo As String = ta.tf.A

                                Try
                                    pos = log_lines(8).LastIndexOf(ta.tf.T)
                                    ' Assigning the trimmed text to an Integer converts it.
                                    ' Non-numeric text throws, and the Catch keeps the previous
                                    ' tipo and logon_type. A message with too few lines fails the
                                    ' same way.
                                    logon_type_read = log_lines(8).Substring(pos + 1).Trim

                                    If IsNumeric(logon_type_read) _
        And log_lines(6).ToString.Contains(ta.tf.U) Then
                                        tipo = ta.tf.w
                                        logon_type = logon_type_read
                                    End If

                                Catch ex As Exception

                                End Try
                                ' The four probes run in order, and each one that succeeds
                                ' overwrites tipo and logon_type. When several layouts match, the
                                ' last one wins, so reordering these blocks changes the result.
                                Try
                                    pos = log_lines(8).LastIndexOf(ta.tf.T)
                                    logon_type_read = log_lines(8).Substring(pos + 1).Trim

                                    If IsNumeric(logon_type_read) _
  And log_lines(14).ToString.Contains(ta.tf.U) Then
                                        tipo = ta.tf.X
                                        logon_type = logon_type_read
                                    End If

                                Catch ex As Exception

                                End Try
                                Try
                                    pos = log_lines(8).LastIndexOf(ta.tf.T)
                                    logon_type_read = log_lines(8).Substring(pos + 1).Trim

                                    If IsNumeric(logon_type_read) _
                                    And log_lines(16).ToString.Contains(ta.tf.U) Then
                                        tipo = ta.tf.x
                                        logon_type = logon_type_read
                                    End If

                                Catch ex As Exception

                                End Try
                                Try
                                    pos = log_lines(9).LastIndexOf(ta.tf.T)
                                    logon_type_read = log_lines(9).Substring(pos + 1).Trim

                                    If IsNumeric(logon_type_read) _
        And e.Message.ToString.Contains(ta.tf.Y) Then
                                        tipo = ta.tf.y
                                        logon_type = logon_type_read
                                    End If

                                Catch ex As Exception

                                End Try
                                ' Only Windows logon types 2, 10 and 11 (interactive, remote
                                ' interactive, cached interactive) produce a record. For any other
                                ' type, and for messages where no probe succeeded, logon_type
                                ' stays 0 and nothing is added.
                                If logon_type = 2 Or logon_type = 10 Or logon_type = 11 Then
                                    Dim user_id As String = ta.tf.A
                                    If tipo = ta.tf.w Then
                                        ' LastIndexOf finds the last ta.tf.T on the line, and the
                                        ' text after it is the field value. If there is none, -1 +
                                        ' 1 gives Substring(0), which is the whole line.
                                        pos = log_lines(14).LastIndexOf(ta.tf.T)
                                        user_id = log_lines(14).Substring(pos + 1).Split(vbCrLf)(0).Trim
                                        pos = log_lines(6).LastIndexOf(ta.tf.T)
                                        Dim accounts_other_logged As String() = log_lines(6).Substring(pos + 1).Split(vbCrLf)
                                        Console.WriteLine(ta.tf.aJ & accounts_other_logged(0).Trim)
                                        lista_pc.Add(accounts_other_logged(0).Trim)
                                        Dim nuovo_evento As New Evento(user_id, ta.tf.A, ta.tf.Z & e.InstanceId, ta.tf.A, ta.tf.A, ta.tf.A, ta.tf.A, ta.tf.A, e.Message.ToString, ManagementDate.DateTimeToEpoch(e.TimeGenerated.ToString), e.TimeGenerated, 0)
                                        lista_eventi.Add(nuovo_evento)
                                    End If
                                    If tipo = ta.tf.X Then
                                        pos = log_lines(14).LastIndexOf(ta.tf.T)
                                        Dim accounts_other_logged_optional As String() = log_lines(14).Substring(pos + 1).Split(vbCrLf)
                                        ' In this and the next two layouts, a record is added only
                                        ' when the candidate value starts with ta.tf.U. The value
                                        ' goes into lista_pc, and the user id is taken from a
                                        ' different, layout-specific line (22, 24 or 4).
                                        If accounts_other_logged_optional(0).Trim.StartsWith(ta.tf.U) Then
                                            pos = log_lines(22).LastIndexOf(ta.tf.T)
                                            user_id = log_lines(22).Substring(pos + 1).Split(vbCrLf)(0).Trim
                                            lista_pc.Add(accounts_other_logged_optional(0).Trim)
                                            Dim nuovo_evento As New Evento(user_id, ta.tf.A, ta.tf.Z & e.InstanceId, ta.tf.A, ta.tf.A, ta.tf.A, ta.tf.A, ta.tf.A, e.Message.ToString, ManagementDate.DateTimeToEpoch(e.TimeGenerated.ToString), e.TimeGenerated, 0)
                                            lista_eventi.Add(nuovo_evento)
                                        End If
                                    End If
                                    If tipo = ta.tf.x Then
                                        pos = log_lines(17).LastIndexOf(ta.tf.T)
                                        Dim accounts_other_logged_optional As String() = log_lines(17).Substring(pos + 1).Split(vbCrLf)
                                        If accounts_other_logged_optional(0).Trim.StartsWith(ta.tf.U) Then
                                            pos = log_lines(24).LastIndexOf(ta.tf.T)
                                            user_id = log_lines(24).Substring(pos + 1).Split(vbCrLf)(0).Trim
                                            lista_pc.Add(accounts_other_logged_optional(0).Trim)
                                            Dim nuovo_evento As New Evento(user_id, ta.tf.A, ta.tf.Z & e.InstanceId, ta.tf.A, ta.tf.A, ta.tf.A, ta.tf.A, ta.tf.A, e.Message.ToString, ManagementDate.DateTimeToEpoch(e.TimeGenerated.ToString), e.TimeGenerated, 0)
                                            lista_eventi.Add(nuovo_evento)
                                        End If
                                    End If
                                    If tipo = ta.tf.y And e.Message.ToString.Contains(ta.tf.Y) Then
                                        pos = log_lines(20).LastIndexOf(ta.tf.T)
                                        Dim accounts_other_logged_optional As String() = log_lines(20).Substring(pos + 1).Split(vbCrLf)
                                        If accounts_other_logged_optional(0).Trim.StartsWith(ta.tf.U) Then
                                            pos = log_lines(4).LastIndexOf(ta.tf.T)
                                            ' In this layout, every ta.tf.aA in the user id is
                                            ' replaced with ta.tf.A.
                                            user_id = log_lines(4).Substring(pos + 1).Split(vbCrLf)(0).Trim.Replace(ta.tf.aA, ta.tf.A)
                                            lista_pc.Add(accounts_other_logged_optional(0).Trim)
                                            Dim nuovo_evento As New Evento(user_id, ta.tf.A, ta.tf.Z & e.InstanceId, ta.tf.A, ta.tf.A, ta.tf.A, ta.tf.A, ta.tf.A, e.Message.ToString, ManagementDate.DateTimeToEpoch(e.TimeGenerated.ToString), e.TimeGenerated, 0)
                                            lista_eventi.Add(nuovo_evento)
                                        End If
                                    End If
                                End If
                            End If
                        End If

                        Dim conteggio_prima_logoff As Integer = lista_eventi.Count
                        ' These are the Windows logoff IDs: 538 and 4634 for logoff, and 551 and
                        ' 4647 for user-initiated logoff.
                        If (e.InstanceId = 538 Or e.InstanceId = 551 Or e.InstanceId = 4634 Or e.InstanceId = 4647) Then
                            'logon/logoff
                            If e.Message.ToString.Contains(ta.tf.W) = False Then

                                Dim log_lines As String() = e.Message.Split(vbCrLf)
                                ' The declared type is String, but VB converts the index back to a
                                ' number in pos + 1 below.
                                Dim pos As String = log_lines(6).LastIndexOf(ta.tf.T) 'it's important to do LastIndexOf
                                Dim accounts_other_logged As String() = log_lines(6).Substring(pos + 1).Split(vbCrLf)
                                Dim Flag_found_account As Boolean = False
                                Dim user_id As String = accounts_other_logged(0).Trim
                                For Each s1 In lista_pc

                                    If s1 = user_id Then
                                        Flag_found_account = True
                                        Exit For

                                    End If
                                Next

                                If Flag_found_account = True Then
                                    Flag_found_account = False
                                    Dim nuovo_evento As Evento = Nothing
                                    If e.InstanceId = 538 Or e.InstanceId = 551 Then
                                        ' The record is keyed by the first label of the machine
                                        ' name, so "pc01.corp.local" becomes "pc01".
                                        Dim PC As String = e.MachineName.Split(".")(0).Trim
                                        nuovo_evento = New Evento(PC, ta.tf.A, ta.tf.aa & e.InstanceId, ta.tf.A, ta.tf.A, ta.tf.A, ta.tf.A, ta.tf.A, e.Message.ToString, ManagementDate.DateTimeToEpoch(e.TimeGenerated.ToString), e.TimeGenerated, 0)
                                    End If
                                    If e.InstanceId = 4634 Or e.InstanceId = 4647 Then
                                        Dim PC As String = e.MachineName.Split(".")(0).Trim
                                        nuovo_evento = New Evento(PC, ta.tf.A, ta.tf.aa & e.InstanceId, ta.tf.A, ta.tf.A, ta.tf.A, ta.tf.A, ta.tf.A, e.Message.ToString, ManagementDate.DateTimeToEpoch(e.TimeGenerated.ToString), e.TimeGenerated, 0)
                                    End If

                                    If nuovo_evento IsNot Nothing Then
                                        ' lista_utenti_permission_added lets through only the
                                        ' first qualifying logoff for each account. A second
                                        ' logoff with the same value is dropped, even from another
                                        ' entry.
                                        For Each s1 In lista_utenti_permission_added

                                            If s1 = user_id Then
                                                Flag_found_account = True

                                            End If
                                        Next
                                        If Flag_found_account = False Then
                                            lista_utenti_permission_added.Add(user_id)
                                            lista_eventi.Add(nuovo_evento)
                                        End If
                                    End If
                                End If
                            End If
                        End If
                        If e.InstanceId = 551 And lista_eventi.Count = conteggio_prima_logoff Then
                            Dim ev2 As Evento = Nothing
                            Dim pc As String = e.MachineName
                            Try
                                ' If splitting or indexing fails, the Catch falls back to the
                                ' unsplit machine name, so the record is still built.
                                Dim PC_parts As String() = pc.Split(".")
                                Console.WriteLine(PC_parts(0).Trim)
                                Dim PC_name As String = PC_parts(0).Trim
                                ev2 = New Evento(PC_name, ta.tf.A, ta.tf.aa & e.InstanceId, ta.tf.A, ta.tf.A, ta.tf.A, ta.tf.A, ta.tf.A, e.Message.ToString, ManagementDate.DateTimeToEpoch(e.TimeGenerated.ToString), e.TimeGenerated, 0)
                            Catch ex3 As Exception
                                Dim PC_name As String = pc
                                ev2 = New Evento(PC_name, ta.tf.A, ta.tf.aa & e.InstanceId, ta.tf.A, ta.tf.A, ta.tf.A, ta.tf.A, ta.tf.A, e.Message.ToString, ManagementDate.DateTimeToEpoch(e.TimeGenerated.ToString), e.TimeGenerated, 0)
                            End Try


                            lista_eventi.Add(ev2)
                        End If
                    End If

                    ' These Windows IDs cover failed logon (529, 4625), lockout and unlock (644,
                    ' 4740, 4767), user account changes (4720 to 4726) and group changes (4727 to
                    ' 4730). This check sits outside the found branch, so these IDs are recorded
                    ' whether or not the message contains a token.
                    If e.InstanceId = 529 Or e.InstanceId = 644 Or e.InstanceId = 4625 Or e.InstanceId = 4740 Or e.InstanceId = 4720 Or e.InstanceId = 4722 Or e.InstanceId = 4723 Or e.InstanceId = 4724 Or e.InstanceId = 4725 Or e.InstanceId = 4726 Or e.InstanceId = 4727 Or e.InstanceId = 4728 Or e.InstanceId = 4729 Or e.InstanceId = 4730 Or e.InstanceId = 4767 Then
                        Try
                            ' Indexing log_lines(6) throws when the message has fewer than seven
                            ' lines. The Catch then skips the entry, so no record is added for it.
                            Dim log_lines As String() = e.Message.Split(vbCrLf)
                            Dim pos As String = log_lines(6).LastIndexOf(ta.tf.T)
                            '''first version of script

                            Dim ev2 As Evento = Nothing
                            ' Each ID gets its own ta.tf category prefix followed by the ID, and
                            ' each record carries host as its first value. Because the outer If
                            ' admits only the listed IDs, exactly one of these assignments runs.
                            If e.InstanceId = 529 Then
                                ev2 = New Evento(host, ta.tf.A, ta.tf.aB & e.InstanceId, ta.tf.A, ta.tf.A, ta.tf.A, ta.tf.A, ta.tf.A, e.Message.ToString, ManagementDate.DateTimeToEpoch(e.TimeGenerated.ToString), e.TimeGenerated, 0)
                            End If
                            If e.InstanceId = 644 Then
                                ev2 = New Evento(host, ta.tf.A, ta.tf.ab & e.InstanceId, ta.tf.A, ta.tf.A, ta.tf.A, ta.tf.A, ta.tf.A, e.Message.ToString, ManagementDate.DateTimeToEpoch(e.TimeGenerated.ToString), e.TimeGenerated, 0)
                            End If
                            If e.InstanceId = 4625 Then
                                ev2 = New Evento(host, ta.tf.A, ta.tf.aB & e.InstanceId, ta.tf.A, ta.tf.A, ta.tf.A, ta.tf.A, ta.tf.A, e.Message.ToString, ManagementDate.DateTimeToEpoch(e.TimeGenerated.ToString), e.TimeGenerated, 0)
                            End If
                            If e.InstanceId = 4740 Then
                                ev2 = New Evento(host, ta.tf.A, ta.tf.ab & e.InstanceId, ta.tf.A, ta.tf.A, ta.tf.A, ta.tf.A, ta.tf.A, e.Message.ToString, ManagementDate.DateTimeToEpoch(e.TimeGenerated.ToString), e.TimeGenerated, 0)
                            End If
                            If e.InstanceId = 4767 Then
                                ev2 = New Evento(host, ta.tf.A, ta.tf.aC & e.InstanceId, ta.tf.A, ta.tf.A, ta.tf.A, ta.tf.A, ta.tf.A, e.Message.ToString, ManagementDate.DateTimeToEpoch(e.TimeGenerated.ToString), e.TimeGenerated, 0)
                            End If
                            If e.InstanceId = 4720 Then
                                ev2 = New Evento(host, ta.tf.A, ta.tf.ac & e.InstanceId, ta.tf.A, ta.tf.A, ta.tf.A, ta.tf.A, ta.tf.A, e.Message.ToString, ManagementDate.DateTimeToEpoch(e.TimeGenerated.ToString), e.TimeGenerated, 0)
                            End If
                            If e.InstanceId = 4722 Then
                                ev2 = New Evento(host, ta.tf.A, ta.tf.aD & e.InstanceId, ta.tf.A, ta.tf.A, ta.tf.A, ta.tf.A, ta.tf.A, e.Message.ToString, ManagementDate.DateTimeToEpoch(e.TimeGenerated.ToString), e.TimeGenerated, 0)
                            End If
                            If e.InstanceId = 4723 Then
                                ev2 = New Evento(host, ta.tf.A, ta.tf.ad & e.InstanceId, ta.tf.A, ta.tf.A, ta.tf.A, ta.tf.A, ta.tf.A, e.Message.ToString, ManagementDate.DateTimeToEpoch(e.TimeGenerated.ToString), e.TimeGenerated, 0)
                            End If
                            If e.InstanceId = 4724 Then
                                ev2 = New Evento(host, ta.tf.A, ta.tf.aE & e.InstanceId, ta.tf.A, ta.tf.A, ta.tf.A, ta.tf.A, ta.tf.A, e.Message.ToString, ManagementDate.DateTimeToEpoch(e.TimeGenerated.ToString), e.TimeGenerated, 0)
                            End If
                            If e.InstanceId = 4725 Then
                                ev2 = New Evento(host, ta.tf.A, ta.tf.ae & e.InstanceId, ta.tf.A, ta.tf.A, ta.tf.A, ta.tf.A, ta.tf.A, e.Message.ToString, ManagementDate.DateTimeToEpoch(e.TimeGenerated.ToString), e.TimeGenerated, 0)
                            End If
                            If e.InstanceId = 4726 Then
                                ev2 = New Evento(host, ta.tf.A, ta.tf.aF & e.InstanceId, ta.tf.A, ta.tf.A, ta.tf.A, ta.tf.A, ta.tf.A, e.Message.ToString, ManagementDate.DateTimeToEpoch(e.TimeGenerated.ToString), e.TimeGenerated, 0)
                            End If
                            If e.InstanceId = 4727 Then
                                ev2 = New Evento(host, ta.tf.A, ta.tf.af & e.InstanceId, ta.tf.A, ta.tf.A, ta.tf.A, ta.tf.A, ta.tf.A, e.Message.ToString, ManagementDate.DateTimeToEpoch(e.TimeGenerated.ToString), e.TimeGenerated, 0)
                            End If
                            If e.InstanceId = 4728 Then
                                ev2 = New Evento(host, ta.tf.A, ta.tf.aG & e.InstanceId, ta.tf.A, ta.tf.A, ta.tf.A, ta.tf.A, ta.tf.A, e.Message.ToString, ManagementDate.DateTimeToEpoch(e.TimeGenerated.ToString), e.TimeGenerated, 0)
                            End If
                            If e.InstanceId = 4729 Then
                                ev2 = New Evento(host, ta.tf.A, ta.tf.ag & e.InstanceId, ta.tf.A, ta.tf.A, ta.tf.A, ta.tf.A, ta.tf.A, e.Message.ToString, ManagementDate.DateTimeToEpoch(e.TimeGenerated.ToString), e.TimeGenerated, 0)
                            End If
                            If e.InstanceId = 4730 Then
                                ev2 = New Evento(host, ta.tf.A, ta.tf.aH & e.InstanceId, ta.tf.A, ta.tf.A, ta.tf.A, ta.tf.A, ta.tf.A, e.Message.ToString, ManagementDate.DateTimeToEpoch(e.TimeGenerated.ToString), e.TimeGenerated, 0)
                            End If

                            lista_eventi.Add(ev2)


                        Catch ex As Exception

                        End Try

                    End If
                    If e.InstanceId = 551 And found = False Then
                        Dim ev2 As Evento = Nothing
                        Dim pc As String = e.MachineName
                        Try
                            Dim PC_parts As String() = pc.Split(".")
                            Console.WriteLine(PC_parts(0).Trim)
                            Dim PC_name As String = PC_parts(0).Trim
                            ev2 = New Evento(PC_name, ta.tf.A, ta.tf.aa & e.InstanceId, ta.tf.A, ta.tf.A, ta.tf.A, ta.tf.A, ta.tf.A, e.Message.ToString, ManagementDate.DateTimeToEpoch(e.TimeGenerated.ToString), e.TimeGenerated, 0)
                        Catch ex3 As Exception
                            Dim PC_name As String = pc
                            ev2 = New Evento(PC_name, ta.tf.A, ta.tf.aa & e.InstanceId, ta.tf.A, ta.tf.A, ta.tf.A, ta.tf.A, ta.tf.A, e.Message.ToString, ManagementDate.DateTimeToEpoch(e.TimeGenerated.ToString), e.TimeGenerated, 0)
                        End Try


                        lista_eventi.Add(ev2)
                    End If
                End If
            Next
            ' Close is called explicitly, and the Using block disposes ev again when it ends.
            ev.Close()
            End Using

            Return lista_eventi

        Catch ex As Exception

            ' Any exception, including a failure opening the log, stops the scan, and the caller
            ' receives the records gathered up to that point.
            Return lista_eventi

        End Try
    End Function

End Class
