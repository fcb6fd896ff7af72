' Reads event records from a local or remote host and turns selected ones into a list of Evento
' objects. A late-bound connection object is opened, with credentials only for a remote host. A
' query is then built from a start time and an optional per-account filter, and its results are
' copied into a list. A first pass collects named records of code 4634 into list_logoff. The list
' is then reversed. A second pass sorts each record by its code and by positional fields of its
' value array. Lists shared across records (list_dateevents, list_dateevents_logon, list_shutdown,
' listkeys) and the date_shutdown string let earlier-visited records decide whether later ones
' produce, replace or suppress an event.
Imports System.Globalization
Imports System.Security.Cryptography
Imports Microsoft.Win32
Imports System.DirectoryServices
Imports System.Net
Imports System.Security.Claims
Imports System.ServiceProcess
Imports ta

Partial Public Class Searcher
    Implements IDisposable


    ''' <summary>
    ''' Has no declared return type, so the List(Of Evento) built here is returned as Object. admin
    ''' is split on tf.h() into account names, which are used only when selective is True. lastdate
    ''' is either tf.A(), tf.I() or an epoch value that ManagementDate.EpochToDateTime can read.
    ''' Failures on single records are swallowed, so a bad record is skipped rather than ending the
    ''' scan.
    ''' </summary>
    Public Shared Function read_event_new(ByVal admin As String, ByVal Host As String, ByVal user As String, ByVal password As String, ByVal dominio As String, ByVal lastdate As String, ByVal selective As Boolean)

        ' Result list; events are appended in the order the second pass visits records, and some
        ' are later removed by index.
        Dim ev_list = New List(Of CommonLibrary.ITAssetTool.DataType.Evento)
        Dim admin_list = Split(admin, tf.h())
        Dim list_contador = 0
        ' Names taken from records that produced a logon-style event; the logoff block emits an
        ' event only for a name found here or in list_dateevents_logon.
        Dim list_dateevents As New List(Of String)
        ' Filled only by the tf.y() branch, from valores(21), as a second source of names the
        ' logoff block accepts.
        Dim list_dateevents_logon As New List(Of String)
        ' Entries are a name, tf.u() and an epoch; the tf.y() branch splits them on "|" and
        ' compares the two halves with its own name and epoch.
        Dim list_logoff As New List(Of String)
        ' Epoch strings (whole seconds) of records already turned into events, so a second record
        ' in the same second takes the replace or skip path instead.
        Dim list_shutdown As New List(Of String)
        ' Names that already have a logoff event, so each name gets at most one, the first one
        ' visited.
        Dim listkeys = New List(Of String)
        ' Created late-bound, so every member below is reached through CallByName and checked only
        ' at run time.
        Dim shell = CreateObject(tf.c(), tf.A())
        Dim tempo_command_list
        ' Host names are compared case-insensitively; on the local machine the credentials are
        ' blanked so the call without credentials below is made.
        If Dns.GetHostName().ToUpper = Host.ToUpper Then

            user = tf.A()
            password = tf.A()
        End If
        ' An empty-style user (tf.A()) selects the shorter call; otherwise user, password and a
        ' value prefixed by tf.e() plus dominio are passed.
        If user = tf.A() Then

            tempo_command_list = CallByName(shell, tf.D(), CallType.Get, Host)
        Else
            tempo_command_list = CallByName(shell, tf.D(), CallType.Get, Host, tf.d(), user, password, tf.E(), tf.e() + dominio)

        End If

        ' Start time of the query window, kept as text in the form the query expects.
        Dim lastdate_read = tf.A()
        ' With no usable lastdate the window starts two days before now, formatted with tf.i and
        ' followed by tf.J().
        If lastdate = tf.A() Or lastdate = tf.I() Then
            lastdate_read = (Now.AddDays(-2)).ToString(tf.i) + tf.J()

        Else

            ' With a lastdate the start is one day before it, moved back by the current hour minus
            ' 3. At 14:xx, hour is 11, so an epoch for day D at 00:00 gives day D-2 at 13:00.
            ' Before 03:00 the value is negative and the start moves forward instead.
            Dim hour As Integer = Now.Hour - 3
            Dim lastdate_readD = ManagementDate.EpochToDateTime(lastdate).AddDays(-1)
            lastdate_read = lastdate_readD.AddHours(-hour).ToString(tf.j) + tf.K()
        End If
        Dim userString = tf.A()
        Dim contador_aux As Integer = 0
        ' Builds one clause per account, joined by tf.m() between items but not after the last:
        ' three accounts give three clauses and two separators. The loop reuses the user parameter
        ' as its variable, which is harmless here only because the connection call above has
        ' already used it.
        If selective Then
            userString = tf.k()
            For Each user In admin_list
                contador_aux += 1
                userString += tf.L() + user + tf.l() + user + tf.M()
                If contador_aux < admin_list.Length Then
                    userString += tf.m()
                End If

            Next
            userString += tf.N()
        End If
        ' tf.N() is appended in every case, so a selective query ends with it twice (once at the
        ' end of the filter block).
        userString += tf.N()
        ' Final query text is tf.n(), the start time, tf.O(), the optional account filter, then
        ' tf.o().
        Dim query = tf.n() + lastdate_read + tf.O()
        query += userString
        query += tf.o()


        ' Runs the query through member tf.g() of the connection object; the result is enumerated
        ' lazily below.
        Dim json = CallByName(tempo_command_list, tf.g(), CallType.Get, query)


        ' Copies the results into a list so they can be walked twice and reversed. If enumeration
        ' fails part-way, the records copied so far are kept and the failure is only written to
        ' the console.
        Dim command_list = New List(Of Object)
        Try
            For Each l In json
                Try
                    command_list.Add(l)
                Catch ex As Exception

                End Try
            Next
        Catch ex As Exception
            ' Logs the last five characters of the stack trace text, next to the time and tf.P().
            Dim line_error = Right(New StackTrace(ex, True).ToString(), 5)
            Console.WriteLine(CStr(Now) + tf.P() + line_error)
            Console.WriteLine(ex.Message)
        End Try


        ' First pass: collects names from code 4634 records. Unlike the second pass, this loop has
        ' no Try around each record, so a date that fails to parse leaves the method with an
        ' exception.
        For Each event1 In command_list
            ' Only the text before the first '.' of the date property is parsed, using format
            ' tf.q() and culture tf.Q(), then converted to local time.
            Dim split_date = CallByName(event1, tf.p(), CallType.Get).ToString().Split(CChar("."))

            Dim day_time As Date = DateTime.ParseExact(split_date(0), tf.q(), New System.Globalization.CultureInfo(tf.Q())).ToLocalTime()

            ' Value array read through member tf.r() of property tf.R(); all later index lookups
            ' (6, 8, 9, 14, 16, 19 to 27) assume this positional layout, and an index out of range
            ' throws into the nearest Catch.
            Dim valores() As String = CallByName(CallByName(event1, tf.R(), CallType.Get), tf.r(), CallType.Get, tf.S())

            If CallByName(event1, tf.s(), CallType.Get) = 4634 Then

                Try
                    ' kLen is a String holding the index; kLen + 1 converts it back to a number.
                    ' If tf.T() is absent, LastIndexOf gives -1 and Substring(0) keeps the whole
                    ' value.
                    Dim kLen As String = valores(6).LastIndexOf(tf.T())
                    ' Removes tf.t() and splits on the first character of vbCrLf only (carriage
                    ' return), so element 0 is the first line after the last tf.T().
                    Dim evento = valores(6).Substring(kLen + 1).Replace(tf.t(), tf.A()).Split(CChar(vbCrLf))

                    If evento(0).Trim.StartsWith(tf.U()) Then

                        ' Stored with the record's epoch so a later logon-style record at the same
                        ' second with the same name can be recognised.
                        list_logoff.Add(evento(0).ToString() + tf.u() + CStr(ManagementDate.DateTimeToEpoch(day_time)))
                    End If
                Catch ex As Exception

                End Try

            End If


        Next
        ' The second pass visits records in the opposite order to the first. State such as
        ' date_shutdown set by one record therefore affects only records visited after it in this
        ' reversed order.
        command_list.Reverse()


        ' Set from valores(19) by a 4648 record and consumed by the tf.y() branch when valores(27)
        ' of a later-visited record matches it.
        Dim date_shutdown = tf.A()


        For Each event1 In command_list
            ' Any failure inside a record, including the date parse, skips that record and keeps
            ' the scan going.
            Try


                Dim split_date = CallByName(event1, tf.p(), CallType.Get).ToString().Split(CChar("."))

                Dim day_time As Date = DateTime.ParseExact(split_date(0), tf.q(), New System.Globalization.CultureInfo(tf.Q())).ToLocalTime()

                Dim valores() As String = CallByName(CallByName(event1, tf.R(), CallType.Get), tf.r(), CallType.Get, tf.S())


                ' Logon-style codes 528, 4624 and 4648, kept only when the tf.R() text contains
                ' tf.V() or tf.v() and does not contain tf.W(). And and AndAlso share precedence,
                ' so this reads as (codes And texts) AndAlso Not tf.W().
                If (CallByName(event1, tf.s(), CallType.Get) = 528 Or CallByName(event1, tf.s(), CallType.Get) = 4624 Or CallByName(event1, tf.s(), CallType.Get) = 4648) And (CallByName(event1, tf.R(), CallType.Get).ToString.Contains(tf.V()) Or CallByName(event1, tf.R(), CallType.Get).ToString.Contains(tf.v())) AndAlso Not CallByName(event1, tf.R(), CallType.Get).ToString.Contains(tf.W()) Then

                    ' UserId stays 0 unless one of the four probes below succeeds. They run in
                    ' order and a later success overwrites an earlier one, so tf.y() wins over
                    ' tf.x(), which wins over tf.X(), which wins over tf.w().
                    Dim UserId = 0
                    Dim type As String = tf.A()

                    ' A 4648 record remembers the first line of valores(19) when it starts with
                    ' tf.U(), for the tf.y() branch to match later.
                    If CallByName(event1, tf.s(), CallType.Get) = 4648 Then

                        Try

                            Dim kLen As String = valores(19).LastIndexOf(tf.T())
                            Dim evento = valores(19).Substring(kLen + 1).Replace(tf.t(), tf.A()).Split(CChar(vbCrLf))

                            If evento(0).Trim.StartsWith(tf.U()) Then

                                date_shutdown = evento(0)
                            End If
                        Catch ex As Exception

                        End Try

                    End If

                    ' CInt is what rejects non-numeric text, by throwing into the empty Catch.
                    ' IsNumeric on the resulting Integer cannot fail, so only the tf.U() test on
                    ' valores(6) decides the type.
                    Try

                        Dim kLen As String = valores(8).LastIndexOf(tf.T())
                        Dim id_user = CInt(valores(8).Substring(kLen + 1).Trim())

                        If IsNumeric(id_user) And valores(6).ToString.Contains(tf.U()) Then

                            type = tf.w()
                            UserId = id_user


                        End If

                    Catch ex As Exception


                    End Try


                    ' Same number from valores(8), but the type is chosen by valores(14)
                    ' containing tf.U().
                    Try
                        Dim kLen As String = valores(8).LastIndexOf(tf.T())

                        Dim id_user = CInt(valores(8).Substring(kLen + 1).Trim())

                        If IsNumeric(id_user) And valores(14).ToString.Contains(tf.U()) Then


                            type = tf.X()

                            UserId = id_user
                        End If
                    Catch ex As Exception

                    End Try

                    ' Same number again, chosen this time by valores(16).
                    Try
                        Dim kLen As String = valores(8).LastIndexOf(tf.T())

                        Dim id_user = CInt(valores(8).Substring(kLen + 1).Trim())

                        If IsNumeric(id_user) And valores(16).ToString.Contains(tf.U()) Then
                            type = tf.x()
                            UserId = id_user
                        End If
                    Catch ex As Exception

                    End Try

                    ' This probe takes its number from valores(9) and requires the tf.R() text to
                    ' contain tf.Y().
                    Try
                        Dim kLen As String = valores(9).LastIndexOf(tf.T())
                        Dim id_user = CInt(valores(9).Substring(kLen + 1).Trim())

                        If IsNumeric(id_user) And CallByName(event1, tf.R(), CallType.Get).ToString.Contains(tf.Y()) Then

                            type = tf.y()
                            UserId = id_user

                        End If
                    Catch ex As Exception

                    End Try


                    ' Only values 2, 10 and 11 from the winning probe lead to an event; any other
                    ' value, or 0 when no probe matched, drops the record silently.
                    If UserId = 2 Or UserId = 10 Or UserId = 11 Then

                        Dim mac_ip As String = tf.A()



                        ' The address comes from the first line of valores(14) and the name from
                        ' valores(6). The event message is tf.Z() followed by the code, e.g.
                        ' tf.Z() & "4624".
                        If type = tf.w() Then

                            Try
                                Dim kLen As String = valores(14).LastIndexOf(tf.T())


                                mac_ip = valores(14).Substring(kLen + 1).Replace(tf.t(), tf.A()).Split(CChar(vbCrLf))(0).Trim()
                                kLen = valores(6).LastIndexOf(tf.T())

                                Dim evento = valores(6).Substring(kLen + 1).Replace(tf.t(), tf.A()).Split(CChar(vbCrLf))

                                list_dateevents.Add(evento(0).Trim())

                                Dim evt = New CommonLibrary.ITAssetTool.DataType.Evento(mac_ip, tf.A(), tf.Z() & CallByName(event1, tf.s(), CallType.Get), tf.A(), tf.A(), tf.A(), tf.A(), tf.A(), CallByName(event1, tf.R(), CallType.Get).ToString(), ManagementDate.DateTimeToEpoch(day_time), day_time, 0)
                                ev_list.Add(evt)
                            Catch ex As Exception
                            End Try

                        End If
                        ' The name comes from valores(14) and the address from valores(22). The
                        ' first record at a given second adds its event and records the second in
                        ' list_shutdown.
                        If type = tf.X() Then

                            Try
                                Dim kLen As String = valores(14).LastIndexOf(tf.T())
                                Dim valores1() = valores(14).Substring(kLen + 1).Replace(tf.t(), tf.A()).Split(CChar(vbCrLf))

                                If valores1(0).Trim.StartsWith(tf.U()) Then
                                    kLen = valores(22).LastIndexOf(tf.T())


                                    mac_ip = valores(22).Substring(kLen + 1).Replace(tf.t(), tf.A()).Split(CChar(vbCrLf))(0).Trim()
                                    ' When the second is already in list_shutdown, the new event
                                    ' is still added. Then the first event in ev_list whose
                                    ' Message contains tf.z() and whose Datepc equals this epoch
                                    ' is removed, at the index counted up to the Exit For.
                                    If Not (list_shutdown.Contains(ManagementDate.DateTimeToEpoch(day_time).ToString())) Then
                                        list_dateevents.Add(valores1(0).Trim())
                                        Dim evt1 = New CommonLibrary.ITAssetTool.DataType.Evento(mac_ip, tf.A(), tf.Z() & CallByName(event1, tf.s(), CallType.Get), tf.A(), tf.A(), tf.A(), tf.A(), tf.A(), CallByName(event1, tf.R(), CallType.Get).ToString(), ManagementDate.DateTimeToEpoch(day_time), day_time, 0)
                                        ev_list.Add(evt1)
                                        list_shutdown.Add(ManagementDate.DateTimeToEpoch(day_time).ToString())
                                    Else
                                        list_dateevents.Add(valores1(0).Trim())
                                        Dim evt1 = New CommonLibrary.ITAssetTool.DataType.Evento(mac_ip, tf.A(), tf.Z() & CallByName(event1, tf.s(), CallType.Get), tf.A(), tf.A(), tf.A(), tf.A(), tf.A(), CallByName(event1, tf.R(), CallType.Get).ToString(), ManagementDate.DateTimeToEpoch(day_time), day_time, 0)
                                        ev_list.Add(evt1)
                                        Dim counter_remove As Integer = 0
                                        Dim remove As Boolean = False
                                        For Each i In ev_list
                                            If i.Message.Contains(tf.z()) And ManagementDate.DateTimeToEpoch(day_time).ToString() = i.Datepc Then

                                                remove = True
                                                Exit For
                                            End If
                                            counter_remove += 1
                                        Next
                                        If remove Then
                                            ev_list.RemoveAt(counter_remove)
                                        End If

                                    End If
                                End If


                            Catch ex As Exception


                            End Try

                        End If
                        ' Mirrors the tf.X() branch using valores(16) and valores(24).
                        If type = tf.x() Then

                            Try
                                Dim kLen As String = valores(16).LastIndexOf(tf.T())

                                Dim valores1() = valores(16).Substring(kLen + 1).Replace(tf.t(), tf.A()).Split(CChar(vbCrLf))

                                If valores1(0).Trim.StartsWith(tf.U()) Then
                                    kLen = valores(24).LastIndexOf(tf.T())

                                    mac_ip = valores(24).Substring(kLen + 1).Replace(tf.t(), tf.A()).Split(CChar(vbCrLf))(0).Trim()
                                    ' Here the removal target is the first same-second event whose
                                    ' Message does not contain tf.z(). Not binds tighter than And,
                                    ' so the test is (Not contains) And same epoch.
                                    If Not (list_shutdown.Contains(ManagementDate.DateTimeToEpoch(day_time).ToString())) Then
                                        list_dateevents.Add(valores1(0).Trim())

                                        Dim evt1 = New CommonLibrary.ITAssetTool.DataType.Evento(mac_ip, tf.A(), tf.Z() & CallByName(event1, tf.s(), CallType.Get), tf.A(), tf.A(), tf.A(), tf.A(), tf.A(), CallByName(event1, tf.R(), CallType.Get).ToString(), ManagementDate.DateTimeToEpoch(day_time), day_time, 0)
                                        ev_list.Add(evt1)
                                        list_shutdown.Add(ManagementDate.DateTimeToEpoch(day_time).ToString())
                                    Else
                                        list_dateevents.Add(valores1(0).Trim())
                                        Dim evt1 = New CommonLibrary.ITAssetTool.DataType.Evento(mac_ip, tf.A(), tf.Z() & CallByName(event1, tf.s(), CallType.Get), tf.A(), tf.A(), tf.A(), tf.A(), tf.A(), CallByName(event1, tf.R(), CallType.Get).ToString(), ManagementDate.DateTimeToEpoch(day_time), day_time, 0)
                                        ev_list.Add(evt1)
                                        Dim counter_remove As Integer = 0
                                        Dim remove As Boolean = False
                                        For Each i In ev_list
                                            If Not i.Message.Contains(tf.z()) And ManagementDate.DateTimeToEpoch(day_time).ToString() = i.Datepc Then

                                                remove = True
                                                Exit For
                                            End If
                                            counter_remove += 1
                                        Next
                                        If remove Then
                                            ev_list.RemoveAt(counter_remove)
                                        End If
                                    End If
                                End If

                            Catch ex As Exception

                            End Try

                        End If
                        ' The name comes from valores(20), a second name from valores(21) and a
                        ' value to match from valores(27). The address is the first line of
                        ' valores(4), with tf.aA() removed.
                        If type = tf.y() And CallByName(event1, tf.R(), CallType.Get).ToString.Contains(tf.Y()) Then
                            Try

                                Dim kLen As String = valores(27).LastIndexOf(tf.T())

                                Dim valores1() = valores(27).Substring(kLen + 1).Replace(tf.t(), tf.A()).Split(CChar(vbCrLf))
                                kLen = valores(20).LastIndexOf(tf.T())

                                Dim valores1c() = valores(20).Substring(kLen + 1).Replace(tf.t(), tf.A()).Split(CChar(vbCrLf))

                                kLen = valores(21).LastIndexOf(tf.T())
                                Dim ComputerIstance() As String = valores(21).Substring(kLen + 1).Replace(tf.t(), tf.A()).Split(CChar(vbCrLf))

                                If valores1c(0).Trim.StartsWith(tf.U()) Then

                                    kLen = valores(4).LastIndexOf(tf.T())
                                    mac_ip = valores(4).Substring(kLen + 1).Replace(tf.t(), tf.A()).Split(CChar(vbCrLf))(0).Trim().Replace(tf.aA(), tf.A())

                                    If type = tf.y() Then
                                        ' Acts only when the value matches date_shutdown left by
                                        ' an earlier-visited 4648 record, so without such a record
                                        ' this branch adds nothing.
                                        If date_shutdown = valores1(0).Trim() Then

                                            Dim exist = False
                                            ' Looks for a first-pass 4634 entry with the same name
                                            ' and the same epoch; any match suppresses the event.
                                            For Each l In list_logoff
                                                Dim logoff = l.Split(CChar("|"))
                                                If logoff(0) = valores1c(0) And ManagementDate.DateTimeToEpoch(day_time).ToString() = logoff(1) Then
                                                    exist = True

                                                End If
                                            Next
                                            ' On success date_shutdown is cleared, so one 4648
                                            ' record can pair with at most one record here. The
                                            ' epoch is recorded so later same-second records take
                                            ' the replace path.
                                            If exist = False And Not (list_shutdown.Contains(ManagementDate.DateTimeToEpoch(day_time).ToString())) Then
                                                date_shutdown = tf.A()
                                                list_dateevents.Add(valores1c(0).Trim())
                                                list_dateevents_logon.Add(ComputerIstance(0).Trim())
                                                Dim evt_user_del = New CommonLibrary.ITAssetTool.DataType.Evento(mac_ip, tf.A(), tf.Z() & CallByName(event1, tf.s(), CallType.Get), tf.A(), tf.A(), tf.A(), tf.A(), tf.A(), CallByName(event1, tf.R(), CallType.Get).ToString(), ManagementDate.DateTimeToEpoch(day_time), day_time, 0)
                                                ev_list.Add(evt_user_del)

                                                list_shutdown.Add(ManagementDate.DateTimeToEpoch(day_time).ToString())

                                            End If
                                        End If


                                    Else
                                        date_shutdown = tf.A()
                                        list_dateevents.Add(valores1c(0).Trim())
                                        Dim evt1 = New CommonLibrary.ITAssetTool.DataType.Evento(mac_ip, tf.A(), tf.Z() & CallByName(event1, tf.s(), CallType.Get), tf.A(), tf.A(), tf.A(), tf.A(), tf.A(), CallByName(event1, tf.R(), CallType.Get).ToString(), ManagementDate.DateTimeToEpoch(day_time), day_time, 0)
                                        ev_list.Add(evt1)

                                    End If

                                End If


                            Catch ex As Exception

                            End Try
                        End If
                    End If
                End If

                ' Event count before the logoff block; the 551 fallback below compares against it
                ' to know whether this block already added an event.
                Dim conteggio_prima_logoff As Integer = ev_list.Count
                ' Logoff-style codes 538, 551 and 4647, skipped when the tf.R() text contains
                ' tf.W(). The name is the first line of valores(6) after the last tf.T().
                If (CallByName(event1, tf.s(), CallType.Get) = 538 Or CallByName(event1, tf.s(), CallType.Get) = 551 Or CallByName(event1, tf.s(), CallType.Get) = 4647) AndAlso Not CallByName(event1, tf.R(), CallType.Get).ToString.Contains(tf.W()) Then

                    Try
                        Dim kLen As String = valores(6).LastIndexOf(tf.T())

                        Dim evento = valores(6).Substring(kLen + 1).Replace(tf.t(), tf.A()).Split(CChar(vbCrLf))
                        Dim exist = False
                        Dim user_evento = evento(0).Trim()
                        ' The name must have been seen in an earlier-visited logon-style record,
                        ' through either list, or no logoff event is made.
                        For Each user In list_dateevents

                            If user = user_evento Then
                                exist = True
                                Exit For

                            End If

                        Next




                        For Each user In list_dateevents_logon

                            If user = user_evento Then
                                exist = True
                                Exit For

                            End If

                        Next

                        If exist Then


                            Dim exist_key_in_list As Boolean = False

                            Dim evt_user_del As CommonLibrary.ITAssetTool.DataType.Evento = Nothing

                            ' 538 and 551 pass the first test and 4647 the second. Both build the
                            ' same event, with Host as the first argument and tf.aa() before the
                            ' code.
                            If CallByName(event1, tf.s(), CallType.Get) = 538 Or CallByName(event1, tf.s(), CallType.Get) = 551 Then
                                evt_user_del = New CommonLibrary.ITAssetTool.DataType.Evento(Host, tf.A(), tf.aa() & CallByName(event1, tf.s(), CallType.Get), tf.A(), tf.A(), tf.A(), tf.A(), tf.A(), CallByName(event1, tf.R(), CallType.Get).ToString(), ManagementDate.DateTimeToEpoch(day_time), day_time, 0)
                            End If
                            If CallByName(event1, tf.s(), CallType.Get) = 4634 Or CallByName(event1, tf.s(), CallType.Get) = 4647 Then
                                evt_user_del = New CommonLibrary.ITAssetTool.DataType.Evento(Host, tf.A(), tf.aa() & CallByName(event1, tf.s(), CallType.Get), tf.A(), tf.A(), tf.A(), tf.A(), tf.A(), CallByName(event1, tf.R(), CallType.Get).ToString(), ManagementDate.DateTimeToEpoch(day_time), day_time, 0)
                            End If

                            If Not (evt_user_del Is Nothing) Then
                                ' Linear scan of listkeys; a name already present means a logoff
                                ' was emitted for it earlier in this pass, so this one is dropped.
                                For Each key In listkeys

                                    If key = user_evento Then
                                        exist_key_in_list = True
                                    End If


                                Next
                                If Not exist_key_in_list Then
                                    listkeys.Add(user_evento)
                                    ev_list.Add(evt_user_del)
                                End If

                            End If

                        End If

                    Catch ex As Exception

                    End Try

                End If

                ' Codes in this list each map to one message prefix: 529 and 4625 share tf.aB(),
                ' 644 and 4740 share tf.ab(), and each other code has its own. For example, 4726
                ' gives tf.aF() & "4726". Every event uses Host as its first argument.
                If CallByName(event1, tf.s(), CallType.Get) = 529 Or CallByName(event1, tf.s(), CallType.Get) = 644 Or CallByName(event1, tf.s(), CallType.Get) = 4625 Or CallByName(event1, tf.s(), CallType.Get) = 4740 Or CallByName(event1, tf.s(), CallType.Get) = 4720 Or CallByName(event1, tf.s(), CallType.Get) = 4722 Or CallByName(event1, tf.s(), CallType.Get) = 4723 Or CallByName(event1, tf.s(), CallType.Get) = 4724 Or CallByName(event1, tf.s(), CallType.Get) = 4725 Or CallByName(event1, tf.s(), CallType.Get) = 4726 Or
                        CallByName(event1, tf.s(), CallType.Get) = 4727 Or CallByName(event1, tf.s(), CallType.Get) = 4728 Or CallByName(event1, tf.s(), CallType.Get) = 4729 Or CallByName(event1, tf.s(), CallType.Get) = 4730 Or CallByName(event1, tf.s(), CallType.Get) = 4767 Then
                    Try
                        Dim kLen As String = valores(6).LastIndexOf(tf.T())
                        Dim evt As CommonLibrary.ITAssetTool.DataType.Evento = Nothing
                        If CallByName(event1, tf.s(), CallType.Get) = 529 Then
                            evt = New CommonLibrary.ITAssetTool.DataType.Evento(Host, tf.A(), tf.aB() & CallByName(event1, tf.s(), CallType.Get), tf.A(), tf.A(), tf.A(), tf.A(), tf.A(), CallByName(event1, tf.R(), CallType.Get).ToString(), ManagementDate.DateTimeToEpoch(day_time), day_time, 0)
                        End If
                        If CallByName(event1, tf.s(), CallType.Get) = 644 Then
                            evt = New CommonLibrary.ITAssetTool.DataType.Evento(Host, tf.A(), tf.ab() & CallByName(event1, tf.s(), CallType.Get), tf.A(), tf.A(), tf.A(), tf.A(), tf.A(), CallByName(event1, tf.R(), CallType.Get).ToString(), ManagementDate.DateTimeToEpoch(day_time), day_time, 0)
                        End If
                        If CallByName(event1, tf.s(), CallType.Get) = 4625 Then
                            evt = New CommonLibrary.ITAssetTool.DataType.Evento(Host, tf.A(), tf.aB() & CallByName(event1, tf.s(), CallType.Get), tf.A(), tf.A(), tf.A(), tf.A(), tf.A(), CallByName(event1, tf.R(), CallType.Get).ToString(), ManagementDate.DateTimeToEpoch(day_time), day_time, 0)
                        End If
                        If CallByName(event1, tf.s(), CallType.Get) = 4740 Then
                            evt = New CommonLibrary.ITAssetTool.DataType.Evento(Host, tf.A(), tf.ab() & CallByName(event1, tf.s(), CallType.Get), tf.A(), tf.A(), tf.A(), tf.A(), tf.A(), CallByName(event1, tf.R(), CallType.Get).ToString(), ManagementDate.DateTimeToEpoch(day_time), day_time, 0)
                        End If
                        If CallByName(event1, tf.s(), CallType.Get) = 4767 Then
                            evt = New CommonLibrary.ITAssetTool.DataType.Evento(Host, tf.A(), tf.aC() & CallByName(event1, tf.s(), CallType.Get), tf.A(), tf.A(), tf.A(), tf.A(), tf.A(), CallByName(event1, tf.R(), CallType.Get).ToString(), ManagementDate.DateTimeToEpoch(day_time), day_time, 0)
                        End If
                        If CallByName(event1, tf.s(), CallType.Get) = 4720 Then
                            evt = New CommonLibrary.ITAssetTool.DataType.Evento(Host, tf.A(), tf.ac() & CallByName(event1, tf.s(), CallType.Get), tf.A(), tf.A(), tf.A(), tf.A(), tf.A(), CallByName(event1, tf.R(), CallType.Get).ToString(), ManagementDate.DateTimeToEpoch(day_time), day_time, 0)
                        End If
                        If CallByName(event1, tf.s(), CallType.Get) = 4722 Then
                            evt = New CommonLibrary.ITAssetTool.DataType.Evento(Host, tf.A(), tf.aD() & CallByName(event1, tf.s(), CallType.Get), tf.A(), tf.A(), tf.A(), tf.A(), tf.A(), CallByName(event1, tf.R(), CallType.Get).ToString(), ManagementDate.DateTimeToEpoch(day_time), day_time, 0)
                        End If
                        If CallByName(event1, tf.s(), CallType.Get) = 4723 Then
                            evt = New CommonLibrary.ITAssetTool.DataType.Evento(Host, tf.A(), tf.ad() & CallByName(event1, tf.s(), CallType.Get), tf.A(), tf.A(), tf.A(), tf.A(), tf.A(), CallByName(event1, tf.R(), CallType.Get).ToString(), ManagementDate.DateTimeToEpoch(day_time), day_time, 0)
                        End If
                        If CallByName(event1, tf.s(), CallType.Get) = 4724 Then
                            evt = New CommonLibrary.ITAssetTool.DataType.Evento(Host, tf.A(), tf.aE() & CallByName(event1, tf.s(), CallType.Get), tf.A(), tf.A(), tf.A(), tf.A(), tf.A(), CallByName(event1, tf.R(), CallType.Get).ToString(), ManagementDate.DateTimeToEpoch(day_time), day_time, 0)
                        End If
                        If CallByName(event1, tf.s(), CallType.Get) = 4725 Then
                            evt = New CommonLibrary.ITAssetTool.DataType.Evento(Host, tf.A(), tf.ae() & CallByName(event1, tf.s(), CallType.Get), tf.A(), tf.A(), tf.A(), tf.A(), tf.A(), CallByName(event1, tf.R(), CallType.Get).ToString(), ManagementDate.DateTimeToEpoch(day_time), day_time, 0)
                        End If
                        If CallByName(event1, tf.s(), CallType.Get) = 4726 Then
                            evt = New CommonLibrary.ITAssetTool.DataType.Evento(Host, tf.A(), tf.aF() & CallByName(event1, tf.s(), CallType.Get), tf.A(), tf.A(), tf.A(), tf.A(), tf.A(), CallByName(event1, tf.R(), CallType.Get).ToString(), ManagementDate.DateTimeToEpoch(day_time), day_time, 0)
                        End If
                        If CallByName(event1, tf.s(), CallType.Get) = 4727 Then
                            evt = New CommonLibrary.ITAssetTool.DataType.Evento(Host, tf.A(), tf.af() & CallByName(event1, tf.s(), CallType.Get), tf.A(), tf.A(), tf.A(), tf.A(), tf.A(), CallByName(event1, tf.R(), CallType.Get).ToString(), ManagementDate.DateTimeToEpoch(day_time), day_time, 0)
                        End If
                        If CallByName(event1, tf.s(), CallType.Get) = 4728 Then
                            evt = New CommonLibrary.ITAssetTool.DataType.Evento(Host, tf.A(), tf.aG() & CallByName(event1, tf.s(), CallType.Get), tf.A(), tf.A(), tf.A(), tf.A(), tf.A(), CallByName(event1, tf.R(), CallType.Get).ToString(), ManagementDate.DateTimeToEpoch(day_time), day_time, 0)
                        End If
                        If CallByName(event1, tf.s(), CallType.Get) = 4729 Then
                            evt = New CommonLibrary.ITAssetTool.DataType.Evento(Host, tf.A(), tf.ag() & CallByName(event1, tf.s(), CallType.Get), tf.A(), tf.A(), tf.A(), tf.A(), tf.A(), CallByName(event1, tf.R(), CallType.Get).ToString(), ManagementDate.DateTimeToEpoch(day_time), day_time, 0)
                        End If
                        If CallByName(event1, tf.s(), CallType.Get) = 4730 Then
                            evt = New CommonLibrary.ITAssetTool.DataType.Evento(Host, tf.A(), tf.aH() & CallByName(event1, tf.s(), CallType.Get), tf.A(), tf.A(), tf.A(), tf.A(), tf.A(), CallByName(event1, tf.R(), CallType.Get).ToString(), ManagementDate.DateTimeToEpoch(day_time), day_time, 0)
                        End If


                        ' Each code admitted by the condition above has a matching branch, so evt
                        ' is set by the time it is added.
                        ev_list.Add(evt)
                    Catch ex As Exception

                    End Try
                End If


                ' A 551 record that the logoff block above did not add is added here, named by
                ' the tf.ah() value cut at the first '.', so "pc01.example.local" becomes "pc01".
                If CallByName(event1, tf.s(), CallType.Get) = 551 And ev_list.Count = conteggio_prima_logoff Then

                    ' Built only for a 551 record the logoff block did not turn into an event, for
                    ' example one whose name was never seen at logon.
                    Dim evt_logoff As CommonLibrary.ITAssetTool.DataType.Evento = Nothing
                    ' Property tf.ah() of the record, read late-bound; its text becomes the
                    ' event's first argument instead of Host.
                    Dim computer_name As String = CallByName(event1, tf.ah(), CallType.Get)

                    Try
                        ' Split does not throw on a string without '.', which simply yields the
                        ' whole name. The Catch is reached when computer_name is Nothing, and the
                        ' event then carries that value unchanged.
                        Dim name_parts = computer_name.Split(CChar("."))
                        Console.WriteLine(name_parts(0).Trim())
                        Dim host_name As String = name_parts(0).Trim()

                        evt_logoff = New CommonLibrary.ITAssetTool.DataType.Evento(host_name, tf.A(), tf.aa() & CallByName(event1, tf.s(), CallType.Get), tf.A(), tf.A(), tf.A(), tf.A(), tf.A(), CallByName(event1, tf.R(), CallType.Get).ToString(), ManagementDate.DateTimeToEpoch(day_time), day_time, 0)

                    Catch ex As Exception
                        Dim host_name As String = computer_name
                        evt_logoff = New CommonLibrary.ITAssetTool.DataType.Evento(host_name, tf.A(), tf.aa() & CallByName(event1, tf.s(), CallType.Get), tf.A(), tf.A(), tf.A(), tf.A(), tf.A(), CallByName(event1, tf.R(), CallType.Get).ToString(), ManagementDate.DateTimeToEpoch(day_time), day_time, 0)
                    End Try

                    ' Added in either case, so each qualifying 551 record yields exactly one event
                    ' from this block.
                    ev_list.Add(evt_logoff)

                End If
                list_contador += 1
            Catch ex As Exception

            End Try
        Next
        ' Returned as built, in reversed visit order with same-second replacements already
        ' applied.
        Return ev_list
    End Function
 
End Class
