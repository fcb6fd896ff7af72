' Checks each software item installed on one computer against the enabled software alerts, and
' mails a notification when an alert's combined conditions hold. The requested names are first
' narrowed to active alerts. Then, for every software item, each active alert's rules in the
' shared AlertList are evaluated in list order. Computer rules go through VerificaAlertComputer,
' software rules are parsed from their query text and tested against the name, vendor, version or
' monitor value, and results are combined one after another with each rule's And/Or concatenation.
' A per-computer counter caps how many trigger mails an alert can produce, and a notification
' record keyed by alert name and software id marks an open alert so that recover-type alerts can
' send an end mail and delete that record.
Imports System.Security
Imports System.Security.Cryptography
Imports System.ServiceProcess
Imports System.Threading
Imports System.Security.Principal
Imports System.DirectoryServices
Imports System.Net.Sockets
Imports System.Reflection
Imports CommonLibrary
Imports CommonLibrary.ITAssetTool.DataType
Imports CommonLibrary.GlobalStringDs

Partial Module listener

    ''' <summary>
    ''' Runs once per computer: lista_nomi_alert names the alerts to consider, Software is that
    ''' computer's inventory, and id_computer keys the notification records. The database is queried
    ''' for every software item and active alert pair, so the work grows with software count times
    ''' active alerts.
    ''' </summary>
    Private Sub AlertSoftware(lista_nomi_alert As List(Of String), Software As List(Of Software), Computer As Computer, id_computer As Integer)
        ' actual_email holds the recipient address taken from the alert rules; it is only ever
        ' reassigned, so it carries over between alerts and software items.
        Dim actual_email As String = GlobalString.empty
        ' Despite its name, email holds the current alert name, not an address; it builds the
        ' notification key and the mail subject.
        Dim email As String = GlobalString.empty
        Dim list_alert_enabled As New List(Of String)
        ' Trovato holds the last VerificaAlertComputer result; it is reset for each software item
        ' but not for each alert.
        Dim Trovato As Boolean
        ' Da_Alertare is the running result of the current alert's rule chain: the first rule sets
        ' it and each later rule combines into it.
        Dim Da_Alertare As Boolean
        ' Send gates the recovery mail; it is cleared at the start of each alert and then set or
        ' cleared as rules are evaluated.
        Dim Send As Boolean
        'Controllo prima quali Alert delle liste di nomi sono attivi
        For Each n_al As String In lista_nomi_alert
            ' A name is kept only if an enabled software-type alert carries it; the Contains check
            ' drops repeated names, so each alert is evaluated at most once per software item.
            For Each Alert_Elem In AlertList
                If Alert_Elem.ObjectTM = GlobalString.ObjectSoftware And n_al = Alert_Elem.Name And Alert_Elem.Enabled Then
                    If Not list_alert_enabled.Contains(n_al) Then
                        list_alert_enabled.Add(n_al)
                    End If

                End If
            Next
        Next
        'Gestisco l'alert in base ai tipi che ho (Software/Vendor/Version/Monitor)
        For Each Sw In Software
            Trovato = False
            Da_Alertare = False
            Send = False
            Dim name_alert As String = GlobalString.empty

            email = GlobalString.empty

            ' calc_modulo records whether the alert has at least one software rule; an alert made
            ' only of computer rules never sets it and so never triggers a mail here.
            Dim calc_modulo As Boolean = False
            'Ciclo Gli alert attivi così da capire subito se ho un alert di tipo Software/Vendor/Version/Monitor/Not
            'Senza questo mi ritrovo di averne diversi e non saprei quale scegliere
            For Each name_Al_Act As String In list_alert_enabled
                ' The counter row for this computer and alert is read before the rules are walked,
                ' and it is read again for every software item, so an increment made for an
                ' earlier item in the same call is seen by later ones.
                Dim list_alert_act As New List(Of TabVar)
                list_alert_act = db.GetTabVar(GlobalString.AlertPrefixTab + Computer.ComputerName, name_Al_Act, Nothing, Nothing, GlobalString.empty)
                Dim n_bc As Integer = 0
                Dim limite_raggiunto As Boolean = False
                ' email stays set to this alert's name after the rule loop, and the notification
                ' lookups, mail subject and counter update below all use it.
                email = name_Al_Act
                calc_modulo = False
                Send = False
                'Ciclo gli alert che ho, il primo di tipo con la cat_Al 1, in base al suo ObjectTM applico
                'il filtro tra computer o software
                For Each Al In AlertList
                    ' With no counter row, occurrence stays 0 and the count part of the limit
                    ' check cannot fire.
                    Dim actual_occurence As Integer = 0
                    If list_alert_act.Count > 0 Then
                        actual_occurence = list_alert_act(0).Value
                    End If
                    'Questo controllo serve per capire se ho ragguinto o no il numero di occorrenze minime prima di mandare
                    'la mail
                    If Al.Name = name_Al_Act And (Not CBool(Al.Enabled) Or actual_occurence >= Al.Recurrence And list_alert_act.Count > 0) Then
                        ' Because And binds tighter than Or, the limit is reached when any rule of
                        ' this alert is disabled, or when a counter row exists whose value is at
                        ' least the rule's Recurrence. For example, Recurrence 3 with a stored 3
                        ' blocks further mails, while a stored 2 allows one more.
                        limite_raggiunto = True
                    End If

                    If Al.Name = name_Al_Act Then

                        If Al.ObjectTM <> GlobalString.ObjectSoftware Then

                            If Al.ObjectTM = GlobalString.ObjectComputer Then

                                ' Computer rules test the computer as a whole, so they give the
                                ' same result for every software item.
                                Trovato = VerificaAlertComputer(Al, Computer)

                                ' The first rule of the alert sets the chain's starting value and
                                ' leaves Send untouched.
                                If n_bc = 0 Then
                                    Da_Alertare = Trovato
                                Else

                                    If Trovato Then

                                        ' Under And the chain stays true only if it was already
                                        ' true; under any other concatenation a matching rule
                                        ' forces it true. In both cases a match makes the alert
                                        ' sendable and takes the rule's address.
                                        If Al.Concatenation = GlobalString.ConcatenationAnd Then

                                            If Da_Alertare And Trovato Then
                                                Da_Alertare = True
                                                Send = True
                                                actual_email = Al.Email
                                            End If

                                        Else
                                            Da_Alertare = True
                                            Send = True
                                            actual_email = Al.Email
                                        End If

                                    Else
                                        ' A computer rule that does not match clears Send, which
                                        ' blocks the recovery mail. Under And it also clears the
                                        ' chain; under Or the earlier result stands.
                                        Send = False
                                        If Al.Concatenation = GlobalString.ConcatenationAnd Then Da_Alertare = False
                                    End If
                                End If

                            End If
                        Else
                            Dim monitor As Boolean = False

                            ' The query is expected as field, operator and a delimited value
                            ' separated by spaces. For "F OP 'abc'": split_1(1) is "OP", found at
                            ' index 2; Right keeps 10-2-2 = 6 characters, " 'abc'"; Trim gives
                            ' "'abc'"; the two Remove calls strip the first and last characters to
                            ' leave "abc". A query with no space makes split_1(1) throw
                            ' IndexOutOfRangeException.
                            Dim split_1 = Al.Query.Split(" ")
                            Dim indice_spazio As Integer
                            Dim query As String
                            indice_spazio = Al.Query.IndexOf(split_1(1))
                            query = split_1(1)
                            Dim value_query As String = Trim(Right(Al.Query, Al.Query.Length - indice_spazio - query.Length))
                            value_query = value_query.Remove(0, 1)
                            value_query = value_query.Remove(value_query.Length - 1)
                            ' Reaching a software rule is what makes the alert able to fire.
                            calc_modulo = True

                            ' For the name field, Like sets monitor when the name equals the value
                            ' ignoring case, while Equal sets it when they differ. Neither case
                            ' reads any wildcard mark.
                            If split_1(0) = GlobalString.SoftwareName Then
                                'con il simbolo % non sempre vengono presi i software che ho nel db, solo % non viene preso nulla
                                Select Case query
                                    Case GlobalString.Like

                                        If Sw.NomeSoftware.ToUpper = value_query.ToUpper Then
                                            monitor = True
                                        End If


                                    Case GlobalString.Equal

                                        If Sw.NomeSoftware.ToUpper <> value_query.ToUpper Then
                                            monitor = True
                                        End If

                                    Case GlobalString.StartWith
                                        ' All LikePerc marks are removed from the pattern. A
                                        ' leading mark matches by suffix and a trailing one by
                                        ' prefix; with both, the text may sit anywhere. With no mark,
                                        ' monitor stays False in this case.
                                        Dim v_q As String = value_query.ToUpper.Replace(GlobalString.LikePerc, GlobalString.empty)

                                        If value_query.StartsWith(GlobalString.LikePerc) Then
                                            If Sw.NomeSoftware.ToUpper.EndsWith(v_q) Then
                                                monitor = True
                                            End If
                                        End If
                                        If value_query.ToUpper.EndsWith(GlobalString.LikePerc) Then
                                            If Sw.NomeSoftware.ToUpper.StartsWith(v_q) Then
                                                monitor = True
                                            End If
                                        End If
                                        If value_query.StartsWith(GlobalString.LikePerc) AndAlso value_query.ToUpper.EndsWith(GlobalString.LikePerc) AndAlso Sw.NomeSoftware.ToUpper.Contains(v_q) Then monitor = True

                                    Case GlobalString.Differ
                                        ' Differ inverts the wildcard tests: a leading mark flags
                                        ' names that do not end with the text, and a trailing mark
                                        ' flags names that do not start with it. With both marks,
                                        ' the Contains test overwrites what those two checks set,
                                        ' so "%AB%" flags only names without AB. With no mark, any
                                        ' name other than the upper-cased text is flagged.
                                        Dim v_q As String = value_query.ToUpper.Replace(GlobalString.LikePerc, GlobalString.empty)

                                        If value_query.StartsWith(GlobalString.LikePerc) Then
                                            If Not Sw.NomeSoftware.ToUpper.EndsWith(v_q) Then
                                                monitor = True
                                            End If
                                        End If
                                        If value_query.EndsWith(GlobalString.LikePerc) Then
                                            If Not Sw.NomeSoftware.ToUpper.StartsWith(v_q) Then
                                                monitor = True
                                            End If
                                        End If
                                        If value_query.StartsWith(GlobalString.LikePerc) AndAlso value_query.EndsWith(GlobalString.LikePerc) Then monitor = Not Sw.NomeSoftware.ToUpper.Contains(v_q)

                                        If Not value_query.Contains(GlobalString.LikePerc) Then
                                            If Sw.NomeSoftware.ToUpper <> v_q Then
                                                monitor = True
                                            End If
                                        End If

                                End Select

                            End If

                            ' The vendor field uses the same operator rules as the name field,
                            ' applied to Sw.Vendor.
                            If split_1(0) = GlobalString.Vendor Then

                                Select Case query
                                    Case GlobalString.Like

                                        If Sw.Vendor.ToUpper = value_query.ToUpper Then
                                            monitor = True
                                        End If


                                    Case GlobalString.Equal

                                        If Sw.Vendor.ToUpper <> value_query.ToUpper Then
                                            monitor = True
                                        End If

                                    Case GlobalString.StartWith
                                        Dim v_q As String = value_query.ToUpper.Replace(GlobalString.LikePerc, GlobalString.empty)

                                        If value_query.StartsWith(GlobalString.LikePerc) Then
                                            If Sw.Vendor.ToUpper.EndsWith(v_q) Then
                                                monitor = True
                                            End If
                                        End If
                                        If value_query.ToUpper.EndsWith(GlobalString.LikePerc) Then
                                            If Sw.Vendor.ToUpper.StartsWith(v_q) Then
                                                monitor = True
                                            End If
                                        End If
                                        If value_query.StartsWith(GlobalString.LikePerc) AndAlso value_query.ToUpper.EndsWith(GlobalString.LikePerc) AndAlso Sw.Vendor.ToUpper.Contains(v_q) Then monitor = True

                                    Case GlobalString.Differ
                                        Dim v_q As String = value_query.ToUpper.Replace(GlobalString.LikePerc, GlobalString.empty)

                                        If value_query.StartsWith(GlobalString.LikePerc) Then
                                            If Not Sw.Vendor.ToUpper.EndsWith(v_q) Then
                                                monitor = True
                                            End If
                                        End If
                                        If value_query.EndsWith(GlobalString.LikePerc) Then
                                            If Not Sw.Vendor.ToUpper.StartsWith(v_q) Then
                                                monitor = True
                                            End If
                                        End If
                                        If value_query.StartsWith(GlobalString.LikePerc) AndAlso value_query.EndsWith(GlobalString.LikePerc) Then monitor = Not Sw.Vendor.ToUpper.Contains(v_q)

                                        If Not value_query.Contains(GlobalString.LikePerc) Then
                                            If Sw.Vendor.ToUpper <> v_q Then
                                                monitor = True
                                            End If
                                        End If


                                End Select

                            End If


                            ' The version field applies the same operator rules to
                            ' Sw.VersioneSoftware.
                            If split_1(0) = GlobalString.VersioneSoft Then

                                Select Case query
                                    Case GlobalString.Like

                                        If Sw.VersioneSoftware.ToUpper = value_query.ToUpper Then
                                            monitor = True
                                        End If


                                    Case GlobalString.Equal

                                        If Sw.VersioneSoftware.ToUpper <> value_query.ToUpper Then
                                            monitor = True
                                        End If

                                    Case GlobalString.StartWith
                                        Dim v_q As String = value_query.ToUpper.Replace(GlobalString.LikePerc, GlobalString.empty)

                                        If value_query.StartsWith(GlobalString.LikePerc) Then
                                            If Sw.VersioneSoftware.ToUpper.EndsWith(v_q) Then
                                                monitor = True
                                            End If
                                        End If
                                        If value_query.ToUpper.EndsWith(GlobalString.LikePerc) Then
                                            If Sw.VersioneSoftware.ToUpper.StartsWith(v_q) Then
                                                monitor = True
                                            End If
                                        End If
                                        If value_query.StartsWith(GlobalString.LikePerc) AndAlso value_query.ToUpper.EndsWith(GlobalString.LikePerc) AndAlso Sw.VersioneSoftware.ToUpper.Contains(v_q) Then monitor = True

                                    Case GlobalString.Differ
                                        Dim v_q As String = value_query.ToUpper.Replace(GlobalString.LikePerc, GlobalString.empty)

                                        If value_query.StartsWith(GlobalString.LikePerc) Then
                                            If Not Sw.VersioneSoftware.ToUpper.EndsWith(v_q) Then
                                                monitor = True
                                            End If
                                        End If
                                        If value_query.EndsWith(GlobalString.LikePerc) Then
                                            If Not Sw.VersioneSoftware.ToUpper.StartsWith(v_q) Then
                                                monitor = True
                                            End If
                                        End If
                                        If value_query.StartsWith(GlobalString.LikePerc) AndAlso value_query.EndsWith(GlobalString.LikePerc) Then monitor = Not Sw.VersioneSoftware.ToUpper.Contains(v_q)

                                        If Not value_query.Contains(GlobalString.LikePerc) Then
                                            If Sw.VersioneSoftware.ToUpper <> v_q Then
                                                monitor = True
                                            End If
                                        End If

                                End Select

                            End If


                            ' The monitor field supports only Like and Equal, and compares
                            ' Sw.Monitor with the value without upper-casing; any other operator
                            ' leaves monitor False.
                            If split_1(0) = GlobalString.MonitorSoft Then

                                Select Case query
                                    Case GlobalString.Like

                                        If Sw.Monitor = value_query Then
                                            monitor = True
                                        End If


                                    Case GlobalString.Equal

                                        If Sw.Monitor <> value_query Then
                                            monitor = True
                                        End If

                                End Select

                            End If

                            ' actual_email ends as the address of the last software rule of the
                            ' alert that got this far, and both the trigger mail and the recovery
                            ' mail go to it.
                            actual_email = Al.Email

                            ' The first rule sets both the chain and Send, so an alert that starts
                            ' with a software rule can get a recovery mail unless a later computer
                            ' rule clears Send.
                            If n_bc = 0 Then
                                'Questo controllo lo faccio per avviare un primo controllo
                                Da_Alertare = monitor
                                Send = True
                                actual_email = Al.Email
                            Else
                                'Questa parte seve per capire se ho degli alert con and/or
                                If Al.Concatenation = GlobalString.ConcatenationAnd Then

                                    ' Together these two checks leave Da_Alertare true only when
                                    ' it and monitor are both true. For example, true then false
                                    ' gives false, and false stays false whatever monitor is.
                                    If Not Da_Alertare And monitor Then
                                        Da_Alertare = False
                                    End If
                                    If Da_Alertare And Not monitor Then
                                        Da_Alertare = False
                                    End If

                                Else
                                    'In questo caso avrei diversi OR all'interno della condizione

                                    If Da_Alertare Or monitor Then
                                        ' Any concatenation other than And acts as Or, so one
                                        ' matching rule keeps the chain true.
                                        Da_Alertare = True
                                    End If

                                End If
                            End If
                        End If
                    End If
                    ' n_bc counts only the entries of AlertList that carry this alert name, so the
                    ' seeding branches (n_bc = 0) run on the first rule of this alert.
                    If Al.Name = name_Al_Act Then
                        n_bc += 1
                    End If
                Next
                ' The notification record is keyed by alert name, underscore and software id, so
                ' each alert stays open separately for each software item on this computer.
                Dim List_Find As List(Of TabVar) = db.GetTabVar(GlobalString.AlertNotification, id_computer, email + GlobalString.underscore + Sw.Id_Software.ToString, Nothing, GlobalString.empty)

                ' A mail is sent only when the chain holds, at least one software rule was
                ' evaluated, and the counter limit has not been reached.
                If Da_Alertare And calc_modulo And Not limite_raggiunto Then
                    Console.WriteLine(Now & " - Congratulation you have an Open Alert : " & email)
                    Dim description_notification As String = GlobalString.empty
                    ' The description lists every rule of this alert in AlertList order, each
                    ' preceded by its concatenation when it has one, so the mail shows the whole
                    ' condition chain.
                    For Each Alert1 In AlertList
                        If email = Alert1.Name Then

                            If Alert1.Concatenation.Length > 0 Then
                                description_notification += GlobalString.han + Alert1.Concatenation
                            End If
                            description_notification += GlobalString.han + Alert1.ObjectTM + GlobalString.AlertQuery + Alert1.Query
                        End If
                    Next
                    Dim message_not As String = GlobalString.SoftwareAlertBodyMessage1 + Computer.ComputerName + GlobalString.SoftwareAlertBodyMessage2 + description_notification + GlobalString.SoftwareAlertBodyMessage3 & db.Get_Last_User_Used_a_Computer(id_computer)
                    ' The record is added only once. While it exists the alert counts as open, and
                    ' the mail repeats on later passes until the counter limit stops it.
                    If List_Find.Count = 0 Then
                        db.AddTabVar(GlobalString.AlertNotification, id_computer, email + GlobalString.underscore + Sw.Id_Software.ToString)
                    End If
                    'invio maile per allarme

                    Send_Mail(actual_email, GlobalString.AlertTriggered + email, message_not)
                    Console.WriteLine(Now & " - E-Mail Send for  Software Alert Begin with Software ")

                    ' When AlreadyExist returns 0 for this computer and alert name in the counter
                    ' table, a counter row is created with GlobalString.OtOt08 as its value;
                    ' otherwise the stored value goes up by one. The counter is per alert and
                    ' computer, not per software, so every triggering software item counts toward
                    ' Recurrence.
                    If db.AlreadyExist(TableList.CounterAlert, GlobalString.CounterAlertSelect1 + EscapeLiteral(Computer.ComputerName) + GlobalString.CounterAlertSelect2 + email + GlobalString.underscore, Nothing, Nothing) = 0 Then
                        db.AddTabVar(GlobalString.AlertPrefixTab + Computer.ComputerName, email, GlobalString.OtOt08)
                    Else
                        Dim ActualBc As New List(Of TabVar)
                        ActualBc = db.GetTabVar(GlobalString.AlertPrefixTab + Computer.ComputerName, email, Nothing, Nothing, GlobalString.empty)
                        ' ActualBc(0) relies on the row found by AlreadyExist; the new value is
                        ' what the limit check reads for the next software item or run.
                        db.UpdateTabVar(GlobalString.AlertPrefixTab + Computer.ComputerName, email, ActualBc(0).Value + 1, GlobalString.empty)
                    End If

                End If

                ' GetAlert is queried with the alert name plus an underscore, and only the Recover
                ' flag of the first returned alert decides whether recovery mails apply.
                Dim list_Al As List(Of Alert) = db.GetAlert(GlobalString.NameAlert + email + GlobalString.underscore)

                If list_Al.Count > 0 Then
                    'allarme di tipo recover
                    'Invio allarme di ripristino da mail
                    If list_Al(0).Recover Then
                        ' The record is read again rather than reusing List_Find. A recovery mail
                        ' needs an open record for this alert and software, a chain that no longer
                        ' holds, and Send still set. When the alert fired above, Da_Alertare is
                        ' true, so a record added in the same pass is not removed.
                        If db.GetTabVar(GlobalString.AlertNotification, id_computer, email + GlobalString.underscore + Sw.Id_Software.ToString, Nothing, GlobalString.empty).Count > 0 And Not Da_Alertare And Send Then
                            Dim description_notification As String = GlobalString.empty
                            For Each Alert5 In AlertList
                                If email = Alert5.Name Then

                                    If Alert5.Concatenation.Length > 0 Then
                                        description_notification += GlobalString.han + Alert5.Concatenation
                                    End If
                                    description_notification += GlobalString.han + Alert5.ObjectTM + GlobalString.AlertQuery + Alert5.Query
                                End If
                            Next
                            Dim message_not As String = GlobalString.SoftwareAlertBodyMessage4 + Computer.ComputerName + GlobalString.SoftwareAlertBodyMessage5 + email + GlobalString.SoftwareAlertBodyMessage6 + description_notification + GlobalString.SoftwareAlertBodyMessage7 & db.Get_Last_User_Used_a_Computer(id_computer)

                            Send_Mail(actual_email, GlobalString.AlertEnded + email, message_not)
                            ' Removing the record closes the alert, so the next time the
                            ' conditions hold a new record is added; the counter is not reset
                            ' here, so the Recurrence limit still applies.
                            db.RemoveTabVar(GlobalString.AlertNotification, id_computer, email + GlobalString.underscore + Sw.Id_Software.ToString)
                        End If
                    End If
                End If
            Next

        Next
    End Sub


End Module
