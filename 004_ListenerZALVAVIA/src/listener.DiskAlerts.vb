' Checks each disk of one computer against the alert rules named for it, and mails either a
' warning or a recovery notice. Names are first narrowed to those with an enabled free-space rule
' in the module-level AlertList. Then, for every disk and every name, the rules of that name are
' evaluated in list order and folded into one verdict by their And/Or concatenation. Two TabVar
' rows in db carry state between runs: a marker keyed by computer id, alert name and disk label
' that records a sent warning, and a counter per computer name and alert name that stops repeats
' at the rule's Recurrence. A warning adds the marker and raises the counter, and a later pass
' with a False verdict and Recover set sends the recovery mail and deletes the marker.
Imports System.Net.Mail
Imports System.Net.NetworkInformation
Imports System.Net.Sockets
Imports System.ServiceProcess
Imports CommonLibrary
Imports Microsoft

Partial Module listener

    ''' <summary>
    ''' Nothing is returned; all effects are mails, console lines and db writes. lista_nomi_alert
    ''' may hold duplicates. Computer.ComputerName keys the counter rows and id_computer keys the
    ''' markers.
    ''' </summary>
    Private Sub AlertDisk(ByVal lista_nomi_alert As System.Collections.Generic.List(Of String), ByVal Disk As System.Collections.Generic.List(Of CommonLibrary.ITAssetTool.DataType.Disk), ByVal Computer As CommonLibrary.ITAssetTool.DataType.Computer, ByVal id_computer As Integer)
        Dim AlertName As String = ""
        ' Set by each evaluated rule and kept across names and disks, so both mails go to the
        ' Email of the last rule of the current name in AlertList order.
        Dim sEmail As String = ""
        ' Holds each qualifying name once, in first-seen order of lista_nomi_alert, so a name
        ' listed twice is still checked only once per disk.
        Dim lista_alert_da_controllare As New List(Of String)


        For Each v As String In lista_nomi_alert 'scelgo solo gli alret che cotrollano lo stato

            For Each a As CommonLibrary.ITAssetTool.DataType.Alert In AlertList
                ' A name qualifies only if at least one of its rules is enabled and targets free
                ' space. A name with only Stato.Disk rules, or only disabled ones, is not checked
                ' here.
                If a.ObjectTM = ITAssetTool.Parametri.ParametriComputer.device_free And v = a.Name And a.Enabled Then
                    If Not (lista_alert_da_controllare.Contains(v)) Then
                        lista_alert_da_controllare.Add(v)
                    End If
                End If
            Next
        Next


        ' Each disk is checked against every selected name on its own. Its Label is part of the
        ' marker key, so two disks with the same label share one marker.
        For Each d As CommonLibrary.ITAssetTool.DataType.Disk In Disk
            ' These flags are reset per disk, not per name. DeviceToSend is overwritten by the
            ' first rule of each name, but AlertToSend and DeviceToSendRecover can carry a value
            ' from the previous name into the next.
            Dim AlertToSend As Boolean = False
            Dim DeviceToSend As Boolean = False
            Dim DeviceToSendRecover As Boolean = False

            Dim mailtext As String = ""
            AlertName = ""
            'conto  incremento le chiamate di stato
            Dim num_state_call_result As Boolean = False
            For Each v As String In lista_alert_da_controllare
                ' ind counts the rules of this name seen so far. The rule with ind 0 sets the
                ' verdict, and each later rule folds into it with its own Concatenation.
                Dim ind As Integer = 0
                AlertName = v
                num_state_call_result = False
                ' limite_raggiunto blocks only the warning mail; the recovery branch below does
                ' not look at it.
                Dim limite_raggiunto As Boolean = False

                ' The counter row is read again for every disk, so a warning sent for one disk
                ' raises the count seen by the next disk of the same computer. With no row, val
                ' stays 0 and the limit is never reached.
                Dim lista_call As List(Of CommonLibrary.ITAssetTool.DataType.TabVar) = db.GetTabVar(ITAssetTool.Label.LabelNumStatoCall & Computer.ComputerName, AlertName, Nothing, Nothing, "")
                For Each a As CommonLibrary.ITAssetTool.DataType.Alert In AlertList
                    Dim val As Integer = 0
                    ' Only the first row's value is used if several match.
                    If lista_call.Count > 0 Then val = lista_call(0).Value

                    ' And binds tighter than Or, so this reads: the alert is disabled, or a
                    ' counter row exists and its value has reached Recurrence. It applies only to
                    ' the alerts of this name and holds back the alert mail of this cycle.
                    If a.Name = v And (a.Enabled = False Or val >= a.Recurrence And lista_call.Count > 0) Then
                        limite_raggiunto = True
                    End If


                    ' Rules of the same name are handled in AlertList order. A rule whose ObjectTM
                    ' is neither free space nor Stato.Disk still counts in ind but leaves the
                    ' verdict as it is.
                    If a.Name = v Then
                        If a.ObjectTM = ITAssetTool.Parametri.ParametriComputer.device_free Then
                            Dim outalert As Boolean = False

                            ' Query is read as field, operator, then a quoted value: ls(0) picks
                            ' the disk field and ls(1) the operator. A query without a space
                            ' leaves ls(1) out of range.
                            Dim ls() As String = a.Query.Split(" ")
                            Dim indi As Integer = a.Query.IndexOf(ls(1))
                            Dim op As String = ls(1)
                            ' Value is the text after the first occurrence of the operator,
                            ' trimmed, with its first and last characters then removed. For
                            ' example, Query "A OP 'x1'" gives indi 2, then Right of 9 - 2 - 2 = 5
                            ' characters " 'x1'", which trims to "'x1'" and ends as "x1". The
                            ' trimmed text needs at least two characters.
                            Dim Value As String = Trim(Right(a.Query, a.Query.Length - indi - op.Length))
                            Value = Value.Remove(0, 1)
                            Value = Value.Remove(Value.Length - 1)
                            ' Both flags are set as soon as a free-space rule is evaluated,
                            ' whatever its outcome. num_state_call_result is a send condition and
                            ' DeviceToSendRecover a recovery condition.
                            num_state_call_result = True
                            DeviceToSendRecover = True

                            ' The label tests compare upper-cased text and so ignore case. The
                            ' joker tests on size and free space below compare the raw strings.
                            If ls(0) = ITAssetTool.Label.Label_Descrizione Then
                                Select Case op
                                    Case ITAssetTool.Function.Equale
                                        If d.Label.ToUpper() = Value.ToUpper Then
                                            outalert = True
                                        End If
                                    ' The joker position picks the test. A leading joker tests the
                                    ' end of the label, and a trailing joker tests its start. With
                                    ' a joker at both ends, the text may sit anywhere. With no joker,
                                    ' this case never matches. Replace removes every joker, not
                                    ' only the outer ones.
                                    Case ITAssetTool.Function.Inizia_por
                                        Dim ss As String = Value.ToUpper().Replace(ITAssetTool.Function.Character_Joker, "")
                                        If Value.StartsWith(ITAssetTool.Function.Character_Joker) Then
                                            If d.Label.ToUpper().EndsWith(ss) Then
                                                outalert = True
                                            End If
                                        End If

                                        If Value.ToUpper().EndsWith(ITAssetTool.Function.Character_Joker) Then
                                            If d.Label.ToUpper().StartsWith(ss) Then
                                                outalert = True
                                            End If
                                        End If
                                        ' A two-joker value has already run both end tests above,
                                        ' so a match at either end has set outalert. This line
                                        ' adds the case where the text lies inside the label.
                                        If Value.StartsWith(ITAssetTool.Function.Character_Joker) AndAlso Value.ToUpper().EndsWith(ITAssetTool.Function.Character_Joker) AndAlso d.Label.ToUpper().Contains(ss) Then outalert = True

                                    ' Negated form of the case above. Unlike the positive case, a
                                    ' value with no joker is compared whole here, and the alert is
                                    ' raised whenever the label differs from it.
                                    Case ITAssetTool.Function.Non_inizia_por
                                        Dim s As String = Value.ToUpper().Replace(ITAssetTool.Function.Character_Joker, "")
                                        If Value.StartsWith(ITAssetTool.Function.Character_Joker) Then
                                            If Not d.Label.ToUpper().EndsWith(s) Then
                                                outalert = True
                                            End If
                                        End If
                                        If Value.ToUpper().EndsWith(ITAssetTool.Function.Character_Joker) Then
                                            If Not d.Label.ToUpper().StartsWith(s) Then
                                                outalert = True
                                            End If
                                        End If
                                        ' For a two-joker value this assignment overrides both end
                                        ' tests. Example, writing J for Character_Joker: Value
                                        ' "JabJ" against label "abX". The end test sets outalert
                                        ' True because "ABX" does not end with "AB", and the start
                                        ' test leaves it. This line then sets it to Not
                                        ' Contains("AB"), which is False.
                                        If Value.StartsWith(ITAssetTool.Function.Character_Joker) AndAlso Value.ToUpper().EndsWith(ITAssetTool.Function.Character_Joker) Then outalert = Not d.Label.ToUpper().Contains(s)
                                        If Not Value.Contains(ITAssetTool.Function.Character_Joker) Then
                                            If Not d.Label.ToUpper() = s Then
                                                outalert = True
                                            End If
                                        End If
                                End Select
                            End If

                            ' Equal and not-equal compare the strings, while the ordering
                            ' operators convert both sides with CDbl. So "100" and "100.0" differ
                            ' under equal but match under greater-or-equal, and a non-numeric
                            ' Value makes CDbl throw only on the ordering operators.
                            If ls(0) = ITAssetTool.Label.Label_Dimensione Then
                                Select Case op
                                    Case ITAssetTool.Function.Equale
                                        If d.Size = Value Then
                                            outalert = True
                                        End If
                                    Case ITAssetTool.Function.Diverso
                                        If Not d.Size = Value Then
                                            outalert = True
                                        End If
                                    Case ITAssetTool.Function.Maggiore
                                        If CDbl(d.Size) > CDbl(Value) Then
                                            outalert = True
                                        End If
                                    Case ITAssetTool.Function.Maggiore_uguale
                                        If CDbl(d.Size) >= CDbl(Value) Then
                                            outalert = True
                                        End If
                                    Case ITAssetTool.Function.Minore_uguale
                                        If CDbl(d.Size) <= CDbl(Value) Then
                                            outalert = True
                                        End If
                                    Case ITAssetTool.Function.Minore
                                        If CDbl(d.Size) < CDbl(Value) Then
                                            outalert = True

                                        End If
                                    ' These joker tests work on the digits as text. Writing J for
                                    ' Character_Joker, a Value of "10J" matches any size whose
                                    ' text starts with 10, such as 100 or 1024.
                                    Case ITAssetTool.Function.Inizia_por
                                        Dim s As String = Value.Replace(ITAssetTool.Function.Character_Joker, "")
                                        If Value.StartsWith(ITAssetTool.Function.Character_Joker) Then
                                            If d.Size.EndsWith(s) Then
                                                outalert = True
                                            End If
                                        End If

                                        If Value.EndsWith(ITAssetTool.Function.Character_Joker) Then
                                            If d.Size.StartsWith(s) Then
                                                outalert = True
                                            End If
                                        End If
                                        If Value.StartsWith(ITAssetTool.Function.Character_Joker) AndAlso Value.EndsWith(ITAssetTool.Function.Character_Joker) AndAlso d.Size.Contains(s) Then outalert = True

                                    Case ITAssetTool.Function.Non_inizia_por
                                        Dim s As String = Value.Replace(ITAssetTool.Function.Character_Joker, "")
                                        If Value.StartsWith(ITAssetTool.Function.Character_Joker) Then
                                            If Not d.Size.EndsWith(s) Then
                                                outalert = True
                                            End If
                                        End If
                                        If Value.EndsWith(ITAssetTool.Function.Character_Joker) Then
                                            If Not d.Size.StartsWith(s) Then
                                                outalert = True
                                            End If
                                        End If
                                        If Value.StartsWith(ITAssetTool.Function.Character_Joker) AndAlso Value.EndsWith(ITAssetTool.Function.Character_Joker) Then outalert = Not d.Size.Contains(s)
                                        If Not Value.Contains(ITAssetTool.Function.Character_Joker) Then
                                            If Not d.Size.ToUpper() = s Then
                                                outalert = True
                                            End If
                                        End If

                                End Select
                            End If

                            ' Same tests as the size block, applied to d.Free.
                            If ls(0) = ITAssetTool.Label.LabelSpazio_Libero Then

                                Select Case op
                                    Case ITAssetTool.Function.Equale
                                        If d.Free = Value Then
                                            outalert = True
                                        End If
                                    Case ITAssetTool.Function.Diverso
                                        If Not d.Free = Value Then
                                            outalert = True
                                        End If
                                    Case ITAssetTool.Function.Maggiore
                                        If CDbl(d.Free) > CDbl(Value) Then
                                            outalert = True
                                        End If
                                    Case ITAssetTool.Function.Maggiore_uguale
                                        If CDbl(d.Free) >= CDbl(Value) Then
                                            outalert = True
                                        End If
                                    Case ITAssetTool.Function.Minore_uguale
                                        If CDbl(d.Free) <= CDbl(Value) Then
                                            outalert = True
                                        End If
                                    Case ITAssetTool.Function.Minore
                                        If CDbl(d.Free) < CDbl(Value) Then
                                            outalert = True
                                        End If
                                    Case ITAssetTool.Function.Inizia_por
                                        Dim s As String = Value.Replace(ITAssetTool.Function.Character_Joker, "")
                                        If Value.StartsWith(ITAssetTool.Function.Character_Joker) Then
                                            If d.Free.EndsWith(s) Then
                                                outalert = True
                                            End If
                                        End If
                                        If Value.EndsWith(ITAssetTool.Function.Character_Joker) Then
                                            If d.Free.StartsWith(s) Then
                                                outalert = True
                                            End If
                                        End If
                                        If Value.StartsWith(ITAssetTool.Function.Character_Joker) AndAlso Value.EndsWith(ITAssetTool.Function.Character_Joker) AndAlso d.Free.Contains(s) Then outalert = True
                                    Case ITAssetTool.Function.Non_inizia_por
                                        Dim s As String = Value.Replace(ITAssetTool.Function.Character_Joker, "")
                                        If Value.StartsWith(ITAssetTool.Function.Character_Joker) Then
                                            If Not d.Free.EndsWith(s) Then
                                                outalert = True
                                            End If
                                        End If
                                        If Value.EndsWith(ITAssetTool.Function.Character_Joker) Then
                                            If Not d.Free.StartsWith(s) Then
                                                outalert = True
                                            End If
                                        End If
                                        If Value.StartsWith(ITAssetTool.Function.Character_Joker) AndAlso Value.EndsWith(ITAssetTool.Function.Character_Joker) Then outalert = Not d.Free.Contains(s)
                                        If Not Value.Contains(ITAssetTool.Function.Character_Joker) Then
                                            If Not d.Free.ToUpper() = s Then
                                                outalert = True
                                            End If
                                        End If

                                End Select

                            End If

                            ' The percentage is free space times 100 divided by size, compared
                            ' with Value converted from its text. Free 25 and Size 100 give 25,
                            ' which meets a greater-or-equal rule with Value 20. No joker
                            ' operators are handled here, so such a rule leaves outalert False.
                            If ls(0) = ITAssetTool.Label.Type_percentage Then
                                Select Case op
                                    Case ITAssetTool.Function.Equale
                                        If ((CDbl(d.Free) * 100) / CDbl(d.Size)) = Value Then
                                            outalert = True
                                        End If
                                    Case ITAssetTool.Function.Diverso
                                        If ((CDbl(d.Free) * 100) / CDbl(d.Size)) <> Value Then
                                            outalert = True
                                        End If
                                    Case ITAssetTool.Function.Maggiore
                                        If CDbl((CDbl(d.Free) * 100) / CDbl(d.Size)) > Value Then
                                            outalert = True
                                        End If
                                    Case ITAssetTool.Function.Maggiore_uguale
                                        If CDbl((CDbl(d.Free) * 100) / CDbl(d.Size)) >= Value Then
                                            outalert = True
                                        End If
                                    Case ITAssetTool.Function.Minore
                                        If CDbl((CDbl(d.Free) * 100) / CDbl(d.Size)) < Value Then
                                            outalert = True
                                        End If
                                    Case ITAssetTool.Function.Minore_uguale
                                        If CDbl((CDbl(d.Free) * 100) / CDbl(d.Size)) <= Value Then
                                            outalert = True
                                        End If
                                End Select
                            End If

                            ' A field or operator not handled above leaves outalert False, yet the
                            ' rule still counts as evaluated and in ind. The mail address is taken
                            ' from this rule.
                            sEmail = a.Email
                            If ind = 0 Then
                                DeviceToSend = outalert
                            Else
                                ' Rules fold left to right with no precedence. And keeps the
                                ' verdict only if this rule also matched, and any other
                                ' Concatenation value acts as Or. For example, a true rule, then
                                ' an Or rule that is false, then an And rule that is false give
                                ' True, True and then False.
                                If a.Concatenation = ITAssetTool.Alert.Concat.And_Concat Then
                                    'ESEGUO IL RECOVER E STO ATTENTO AI DEVICE
                                    If DeviceToSend = False And outalert = True Then
                                        DeviceToSend = False
                                    End If
                                    If DeviceToSend = True And outalert = False Then
                                        DeviceToSend = False
                                    End If
                                Else
                                    If outalert = True Then
                                        DeviceToSend = True
                                    End If
                                End If
                            End If

                        ElseIf a.ObjectTM = ITAssetTool.Alert.Stato.Disk Then
                            ' The outcome comes from VerificaAlertComputer, which receives only
                            ' the rule and the computer, not d.
                            AlertToSend = VerificaAlertComputer(a, Computer)
                            sEmail = a.Email
                            If ind = 0 Then
                                DeviceToSend = AlertToSend
                            Else
                                If AlertToSend Then
                                    ' This branch sets DeviceToSendRecover only from the second
                                    ' rule of a name onward. Free-space rules also set it.
                                    If a.Concatenation = ITAssetTool.Alert.Concat.And_Concat Then
                                        If DeviceToSend And AlertToSend Then
                                            DeviceToSend = True
                                            DeviceToSendRecover = True
                                        End If
                                    Else
                                        DeviceToSend = True
                                        DeviceToSendRecover = True
                                    End If
                                ElseIf a.Concatenation = ITAssetTool.Alert.Concat.And_Concat Then
                                    DeviceToSend = False
                                    DeviceToSendRecover = False
                                End If
                            End If
                        End If
                        ' ind advances only for rules of this name, so ind 0 marks the first rule
                        ' of the name in AlertList.
                        ind = ind + 1
                    End If
                Next

                ' The marker row records that a warning for this name and disk label has been
                ' sent. It is looked up before any mail, so the add below happens only once.
                Dim call_state As List(Of CommonLibrary.ITAssetTool.DataType.TabVar) = db.GetTabVar(ITAssetTool.Label.AlertDiskSend, id_computer, AlertName & ITAssetTool.Label.Separatore & d.Label, Nothing, "")

                ' A warning goes out only when the folded verdict is True, a free-space rule of
                ' the name was evaluated and the counter has not reached Recurrence. The marker
                ' does not block it, so a disk that keeps matching is mailed on each run until the
                ' counter stops it.
                If DeviceToSend And num_state_call_result And Not limite_raggiunto Then
                    Console.WriteLine(Now & ITAssetTool.Log.AlertDiskSend & AlertName)
                    mailtext = ""
                    ' The rule summary lists every rule of the name in AlertList order, disabled
                    ' ones included. Each rule is prefixed by its Concatenation when that is not
                    ' empty.
                    For Each al As CommonLibrary.ITAssetTool.DataType.Alert In AlertList
                        If AlertName = al.Name Then
                            If al.Concatenation.Length > 0 Then
                                mailtext = mailtext & ITAssetTool.Actions.html_go_to_line & al.Concatenation
                            End If
                            mailtext = mailtext & ITAssetTool.Actions.html_go_to_line & al.ObjectTM & ITAssetTool.Label.Label_Singoli_arrati & al.Query
                        End If
                    Next
                    ' Sizes are divided by 1024 three times and rounded to two decimals. Size
                    ' 536870912000 with Free 134217728000 shows 500 total, 375 used, 125 free and
                    ' 25 percent. The last user comes from db for id_computer.
                    Dim body_mail As String = ITAssetTool.Actions.html_start_email_body_state & Computer.ComputerName & ITAssetTool.Actions.html_close_email_alert_head & mailtext & ITAssetTool.Actions.html_start_email_body_state_insert_question _
                                    & db.Get_Last_User_Used_a_Computer(id_computer) & ITAssetTool.Actions.html_start_free_space_to_send_mail_inset_text _
                                    & Math.Round(d.Size / 1024 / 1024 / 1024, 2).ToString _
                                    & ITAssetTool.Actions.html_used_space_to_send_mail_inset_text _
                                    & Math.Round(((d.Size - d.Free) / 1024 / 1024 / 1024), 2).ToString _
                                    & ITAssetTool.Actions.html_free_space_to_send_mail_inset_text _
                                    & Math.Round((d.Free / 1024 / 1024 / 1024), 2).ToString _
                                    & ITAssetTool.Actions.html_left_free_percentage_space_to_send_mail_inset_text & Math.Round(((d.Free * 100) / d.Size), 2)

                    ' The subject is the Computer_OK text followed by the alert name.
                    Send_Mail(sEmail, ITAssetTool.Actions.Computer_OK & AlertName, body_mail)

                    If call_state.Count = 0 Then 'prima telefonata
                        ' This marker is what later enables the recovery mail for this name and
                        ' disk.
                        db.AddTabVar(ITAssetTool.Label.AlertDiskSend, id_computer, AlertName & ITAssetTool.Label.Separatore & d.Label)
                    End If
                    Console.WriteLine(Now & ITAssetTool.Log.DB_setted)

                    ' Counts the counter rows for this computer and alert name. Single quotes in
                    ' both names are doubled so they fit inside the quoted literals of the
                    ' condition. The first warning creates the row with LabelValore as its value,
                    ' and later warnings add 1 to the stored value.
                    If CInt(db.AlreadyExist(CommonLibrary.TableList.tbTabVar, ITAssetTool.Condition.where & ITAssetTool.TabVar.Name & " = '" & ITAssetTool.Label.LabelNumStatoCall & Replace(Computer.ComputerName, "'", "''") & ITAssetTool.Condition.and_condition & ITAssetTool.TabVar.Field1 & " = '" & Replace(AlertName, "'", "''") & "'", Nothing, Nothing)) = 0 Then
                        db.AddTabVar(ITAssetTool.Label.LabelNumStatoCall & Computer.ComputerName, AlertName, ITAssetTool.Label.LabelValore)
                    Else
                        Dim lstc As New List(Of CommonLibrary.ITAssetTool.DataType.TabVar)
                        lstc = db.GetTabVar(ITAssetTool.Label.LabelNumStatoCall & Computer.ComputerName, AlertName, Nothing, Nothing, "")
                        ' The counter is shared by every disk of the computer for this name, and
                        ' this method only raises it. The recovery branch below does not reset it.
                        db.UpdateTabVar(ITAssetTool.Label.LabelNumStatoCall & Computer.ComputerName, AlertName, lstc(0).Value + 1, "")
                    End If
                End If

                ' Recover is read from the first db row for this name, not from the rules in
                ' AlertList.
                Dim ListAlert As List(Of CommonLibrary.ITAssetTool.DataType.Alert) = db.GetAlert(ITAssetTool.Condition.where_alert & Replace(AlertName, "'", "''") & ITAssetTool.Condition.quote)
                ' The recovery mail needs Recover set, an existing marker for this name and disk,
                ' a False verdict and DeviceToSendRecover still True. The warning needs a True
                ' verdict, so one pass sends at most one of the two mails for a disk and name.
                If ListAlert.Count > 0 AndAlso ListAlert(0).Recover = True AndAlso db.GetTabVar(ITAssetTool.Label.AlertDiskSend, id_computer, AlertName & ITAssetTool.Label.Separatore & d.Label, Nothing, "").Count > 0 And DeviceToSend = False And DeviceToSendRecover = True Then  'Qui si manda primail mail di recover e poi si elimina tutto

                    mailtext = ""
                    For Each al As CommonLibrary.ITAssetTool.DataType.Alert In AlertList
                        If AlertName = al.Name Then
                            If al.Concatenation.Length > 0 Then
                                mailtext = mailtext & ITAssetTool.Actions.html_go_to_line & al.Concatenation
                            End If
                            mailtext = mailtext & ITAssetTool.Actions.html_go_to_line & al.ObjectTM & ITAssetTool.Label.Label_Singoli_arrati & al.Query
                        End If
                    Next

                    ' The recovery body carries the same rule summary but no size figures.
                    Dim body_mail As String = ITAssetTool.Actions.Computer_Name & Computer.ComputerName & ITAssetTool.Actions.Alert_Occured_Alert & AlertName _
                                        & ITAssetTool.Actions.html_close_email_alert_head & mailtext & ITAssetTool.Actions.html_start_email_body_state_insert_question _
                                        & db.Get_Last_User_Used_a_Computer(id_computer)
                    Send_Mail(sEmail, ITAssetTool.Actions.Computer_Recover_Subject & AlertName, body_mail)
                    ' Once the marker is removed, the next warning for this disk counts as a first
                    ' mail again, and no recovery mail is sent until a new marker exists.
                    db.RemoveTabVar(ITAssetTool.Label.AlertDiskSend, id_computer, AlertName & ITAssetTool.Label.Separatore & d.Label)
                End If

            Next v
        Next d
    End Sub
End Module
