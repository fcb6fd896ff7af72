' Checks the service records of one computer against the enabled service alert rules, mails an
' alert when a rule's clauses evaluate true, and mails a recovery notice when an alerted condition
' has cleared. Requested alert names are first narrowed against the global AlertList. Then, for
' each service row and each name, every clause carrying that name is evaluated in AlertList order
' and folded left to right into one result. Two kinds of TabVar records persist between calls and
' drive the decisions. A per-computer counter per alert caps mails at Recurrence, and a
' per-service marker records that an alert was sent, which recovery requires.
Imports System.Net.Mail
Imports System.ServiceProcess
Imports CommonLibrary
Imports CommonLibrary.ITAssetTool.DataType

Partial Module listener

    ''' <summary>
    ''' lista_nomi_alert may repeat names and may hold names without service clauses, since only the
    ''' filtered list built first is used. id_computer keys the per-service markers, while the
    ''' counters are keyed by Computer.ComputerName.
    ''' </summary>
    Private Sub AlertService(lista_nomi_alert As List(Of String), Services As List(Of Service), Computer As Computer, id_computer As Integer)
        ' Declared outside every loop, so the address used for a mail is the Email of the last
        ' computer or service clause of that name, in AlertList order.
        Dim email As String = String.Empty
        Dim alert_name As String = String.Empty
        Dim lista_servizi_alert As New List(Of String)
        ' Keeps each name once, and only if it has at least one enabled clause on TableService.
        ' For input {X, X, Y}, where X has such a clause and Y has only computer clauses, the
        ' result is {X}.
        For Each s As String In lista_nomi_alert
            For Each a As Alert In AlertList
                If a.ObjectTM = TableService And s = a.Name And CBool(a.Enabled) AndAlso Not lista_servizi_alert.Contains(s) Then
                    lista_servizi_alert.Add(s)
                End If
            Next
        Next

        ' Everything below runs once per service row and alert name pair, so the counter, marker
        ' and alert lookups hit the database again for every pair.
        For Each Row As Service In Services
            Dim verifica As Boolean = False
            Dim verifica_query As Boolean = False
            Dim verifica_concat As Boolean = False
            Dim query As String = String.Empty
            alert_name = String.Empty
            Dim ci As Boolean = False
            ' verifica_query is declared per service row, not per alert name, so its value carries
            ' from one name into the next. ci, aa and verifica_concat are reset for each name.
            For Each avt As String In lista_servizi_alert
                ' aa counts the clauses of this name seen so far, of any ObjectTM. The clause at
                ' aa = 0 seeds the result and each later one is combined into it.
                Dim aa As Integer = 0
                alert_name = avt
                ci = False
                verifica_concat = False
                Dim limite_raggiunto As Boolean = False
                Dim rec As New List(Of TabVar)
                ' The counter is re-read for every row. Mails already sent for earlier rows in
                ' this same call therefore count toward the Recurrence limit of later rows.
                rec = db.GetTabVar(Conn & Computer.ComputerName, alert_name, Nothing, Nothing, String.Empty)
                ' Clauses are combined strictly in list order, with no precedence between Or and
                ' other concatenations.
                For Each a As Alert In AlertList
                    Dim tv As Integer = 0
                    ' tv stays 0 when no counter exists, and the check below also requires
                    ' rec.Count > 0. Without a recorded count the Recurrence limit never applies.
                    ' With Recurrence 3 and a stored count of 3, the alert mail is held back.
                    If (rec.Count > 0) Then
                        tv = rec(0).Value
                    End If
                    ' One disabled clause anywhere in the name is enough to block the alert mail.
                    ' This flag is not consulted by the recovery check further down.
                    If a.Name = avt And (Not CBool(a.Enabled) Or (tv >= a.Recurrence And rec.Count > 0)) Then
                        limite_raggiunto = True
                    End If
                    If a.Name = avt Then
                        If (Row.Caption = TestComputer And a.Name = TestAlert0) Then
                            Console.WriteLine(String.Empty)
                        End If
                        ' Clauses whose ObjectTM is neither TableComputer nor TableService still
                        ' advance aa but otherwise change nothing.
                        If a.ObjectTM <> TableService Then
                            If a.ObjectTM = TableComputer Then
                                ' The computer clause is folded in as follows. When it holds, it
                                ' makes the result true under Or and leaves it as is otherwise,
                                ' setting verifica_concat. When it fails, it forces the result
                                ' false unless under Or, and clears verifica_concat.
                                verifica = CBool(VerificaAlertComputer(a, Computer))
                                email = a.Email
                                If aa = 0 Then
                                    verifica_query = verifica
                                ElseIf verifica Then
                                    If (a.Concatenation = OrClause) Then
                                        If verifica Then
                                            If Not verifica_query Then
                                                verifica_query = True
                                            End If
                                            verifica_concat = True
                                        End If
                                    Else
                                        verifica_concat = True
                                    End If
                                Else
                                    If a.Concatenation <> OrClause Then verifica_query = False
                                    verifica_concat = False
                                End If
                            End If
                        Else
                            Dim test As Boolean = False
                            ' qsplit(0) is the field, qsplit(1) the operator. For a Query of A B
                            ' 'x y', the tokens are A, B, 'x and y'.
                            Dim qsplit As String() = a.Query.Split(" "c)
                            ' The Query must hold at least two space-separated tokens, and the
                            ' value part at least two characters, or the lines below throw.
                            Dim ind As Integer = a.Query.IndexOf(qsplit(1))
                            Dim tm As String = qsplit(1)
                            ' Takes everything after the first occurrence of the operator text and
                            ' trims it. In the example, the length is 9, ind is 2 and the operator
                            ' has length 1, so Right keeps 6 characters, which trim to 'x y'.
                            Dim valoredefault As String = Trim(Right(a.Query, a.Query.Length - ind - tm.Length))
                            ' Strips the first and last characters, so 'x y' becomes x y.
                            valoredefault = valoredefault.Remove(0, 1)
                            valoredefault = valoredefault.Remove(valoredefault.Length - 1)
                            ' Marks that at least one service clause was evaluated for this name.
                            ' The alert mail requires it.
                            ci = True
                            ' Each of the four blocks compares one service field. A field or
                            ' operator token matching none of them leaves test false.
                            ' WildCardBetween means case-insensitive equality and
                            ' WildCardNotBetween its negation.
                            If qsplit(0) = QueryName Then
                                Select Case tm
                                    Case WildCardBetween
                                        If Row.Name.ToUpper = valoredefault.ToUpper Then
                                            test = True
                                        End If
                                    Case WildCardNotBetween
                                        If Not Row.Name.ToUpper = valoredefault.ToUpper Then
                                            test = True
                                        End If
                                    Case WildCardStart
                                        ' elem is the value upper-cased with every wildcard
                                        ' removed. A leading wildcard tests the end of the field
                                        ' and a trailing one tests the start. With both, the text
                                        ' may sit anywhere. With no wildcard at either end, this
                                        ' case leaves test false.
                                        Dim elem As String = valoredefault.ToUpper.Replace(WildCard, String.Empty)
                                        If valoredefault.StartsWith(WildCard) Then
                                            If Row.Name.ToUpper.EndsWith(elem) Then
                                                test = True
                                            End If
                                        End If
                                        If valoredefault.ToUpper.EndsWith(WildCard) Then
                                            If Row.Name.ToUpper.StartsWith(elem) Then
                                                test = True
                                            End If
                                        End If
                                        ' When both ends carry the wildcard, either end check
                                        ' above may already have set test. This Contains check
                                        ' also matches text sitting in the middle.
                                        If valoredefault.StartsWith(WildCard) AndAlso valoredefault.ToUpper.EndsWith(WildCard) AndAlso Row.Name.ToUpper.Contains(elem) Then test = True
                                    Case WildCardNotStart
                                        ' Any single failing end check sets test. A value with
                                        ' wildcards at both ends matches when the field does not hold it.
                                        ' A value with no wildcard matches on plain inequality.
                                        Dim elem As String = valoredefault.ToUpper.Replace(WildCard, String.Empty)
                                        If valoredefault.StartsWith(WildCard) Then
                                            If Not Row.Name.ToUpper.EndsWith(elem) Then
                                                test = True
                                            End If
                                        End If
                                        If valoredefault.EndsWith(WildCard) Then
                                            If Not Row.Name.ToUpper.StartsWith(elem) Then
                                                test = True
                                            End If
                                        End If
                                        ' This assignment overrides both end checks. With both
                                        ' ends wildcarded, elem AB and name ABX, the EndsWith
                                        ' check first sets test true, but the name contains AB, so
                                        ' test ends false.
                                        If valoredefault.StartsWith(WildCard) AndAlso valoredefault.EndsWith(WildCard) Then test = Not Row.Name.ToUpper.Contains(elem)
                                        ' With no wildcard, elem is simply the upper-cased value,
                                        ' so this is plain case-insensitive inequality.
                                        If Not valoredefault.Contains(WildCard) Then
                                            If Not Row.Name.ToUpper = elem Then
                                                test = True
                                            End If
                                        End If
                                End Select
                            End If
                            ' The same four operators as for Name, applied to Caption.
                            If qsplit(0) = Caption Then
                                Select Case tm
                                    Case WildCardBetween
                                        If Row.Caption.ToUpper = valoredefault.ToUpper Then
                                            test = True
                                        End If
                                    Case WildCardNotBetween
                                        If Not Row.Caption.ToUpper = valoredefault.ToUpper Then
                                            test = True
                                        End If
                                    Case WildCardStart
                                        Dim elem As String = valoredefault.ToUpper.Replace(WildCard, String.Empty)
                                        If valoredefault.StartsWith(WildCard) Then
                                            If Row.Caption.ToUpper.EndsWith(elem) Then
                                                test = True
                                            End If
                                        End If
                                        If valoredefault.ToUpper.EndsWith(WildCard) Then
                                            If Row.Caption.ToUpper.StartsWith(elem) Then
                                                test = True
                                            End If
                                        End If
                                        If valoredefault.StartsWith(WildCard) AndAlso valoredefault.ToUpper.EndsWith(WildCard) AndAlso Row.Caption.ToUpper.Contains(elem) Then test = True
                                    Case WildCardNotStart
                                        Dim elem As String = valoredefault.ToUpper.Replace(WildCard, String.Empty)
                                        If valoredefault.StartsWith(WildCard) Then
                                            If Not Row.Caption.ToUpper.EndsWith(elem) Then
                                                test = True
                                            End If
                                        End If
                                        If valoredefault.EndsWith(WildCard) Then
                                            If Not Row.Caption.ToUpper.StartsWith(elem) Then
                                                test = True
                                            End If
                                        End If
                                        If valoredefault.StartsWith(WildCard) AndAlso valoredefault.EndsWith(WildCard) Then test = Not Row.Caption.ToUpper.Contains(elem)
                                        If Not valoredefault.Contains(WildCard) Then
                                            If Not Row.Caption.ToUpper = elem Then
                                                test = True
                                            End If
                                        End If
                                End Select
                            End If
                            ' The same four operators, applied to the Started text.
                            If qsplit(0) = Started Then
                                Select Case tm
                                    Case WildCardBetween
                                        If Row.Started.ToUpper = valoredefault.ToUpper Then
                                            test = True
                                        End If
                                    Case WildCardNotBetween
                                        If Not Row.Started.ToUpper = valoredefault.ToUpper Then
                                            test = True
                                        End If
                                    Case WildCardStart
                                        Dim elem As String = valoredefault.ToUpper.Replace(WildCard, String.Empty)
                                        If valoredefault.StartsWith(WildCard) Then
                                            If Row.Started.ToUpper.EndsWith(elem) Then
                                                test = True
                                            End If
                                        End If
                                        If valoredefault.ToUpper.EndsWith(WildCard) Then
                                            If Row.Started.ToUpper.StartsWith(elem) Then
                                                test = True
                                            End If
                                        End If
                                        If valoredefault.StartsWith(WildCard) AndAlso valoredefault.ToUpper.EndsWith(WildCard) AndAlso Row.Started.ToUpper.Contains(elem) Then test = True
                                    Case WildCardNotStart
                                        Dim elem As String = valoredefault.ToUpper.Replace(WildCard, String.Empty)
                                        If valoredefault.StartsWith(WildCard) Then
                                            If Not Row.Started.ToUpper.EndsWith(elem) Then
                                                test = True
                                            End If
                                        End If
                                        If valoredefault.EndsWith(WildCard) Then
                                            If Not Row.Started.ToUpper.StartsWith(elem) Then
                                                test = True
                                            End If
                                        End If
                                        If valoredefault.StartsWith(WildCard) AndAlso valoredefault.EndsWith(WildCard) Then test = Not Row.Started.ToUpper.Contains(elem)
                                        If Not valoredefault.Contains(WildCard) Then
                                            If Not Row.Started.ToUpper = elem Then
                                                test = True
                                            End If
                                        End If
                                End Select
                            End If
                            ' The ServiceType field is compared against StartMode.
                            If qsplit(0) = ServiceType Then
                                Select Case tm
                                    Case WildCardBetween
                                        If Row.StartMode.ToUpper = valoredefault.ToUpper Then
                                            test = True
                                        End If
                                    Case WildCardNotBetween
                                        If Not Row.StartMode.ToUpper = valoredefault.ToUpper Then
                                            test = True
                                        End If
                                    Case WildCardStart
                                        Dim elem As String = valoredefault.ToUpper.Replace(WildCard, String.Empty)
                                        If valoredefault.StartsWith(WildCard) Then
                                            If Row.StartMode.ToUpper.EndsWith(elem) Then
                                                test = True
                                            End If
                                        End If
                                        If valoredefault.ToUpper.EndsWith(WildCard) Then
                                            If Row.StartMode.ToUpper.StartsWith(elem) Then
                                                test = True
                                            End If
                                        End If
                                        If valoredefault.StartsWith(WildCard) AndAlso valoredefault.ToUpper.EndsWith(WildCard) AndAlso Row.StartMode.ToUpper.Contains(elem) Then test = True
                                    Case WildCardNotStart
                                        Dim elem As String = valoredefault.ToUpper.Replace(WildCard, String.Empty)
                                        If valoredefault.StartsWith(WildCard) Then
                                            If Not Row.StartMode.ToUpper.EndsWith(elem) Then
                                                test = True
                                            End If
                                        End If
                                        If valoredefault.EndsWith(WildCard) Then
                                            If Not Row.StartMode.ToUpper.StartsWith(elem) Then
                                                test = True
                                            End If
                                        End If
                                        If valoredefault.StartsWith(WildCard) AndAlso valoredefault.EndsWith(WildCard) Then test = Not Row.StartMode.ToUpper.Contains(elem)
                                        If Not valoredefault.Contains(WildCard) Then
                                            If Not Row.StartMode.ToUpper = elem Then
                                                test = True
                                            End If
                                        End If
                                End Select
                            End If
                            ' The email is taken from this clause, overwriting any earlier clause
                            ' of the same name.
                            email = a.Email
                            If aa = 0 Then
                                verifica_query = test
                                ' A seeding service clause always sets verifica_concat, whatever
                                ' the test outcome.
                                verifica_concat = True
                            Else
                                ' Under Or, the result becomes result Or test, and verifica_concat
                                ' is cleared only when the two differed. When both agree, nothing
                                ' changes.
                                If (a.Concatenation = OrClause) Then
                                    If (verifica_query = False And test = True) Then
                                        verifica_query = True
                                        verifica_concat = False
                                    End If
                                    If (verifica_query = True And test = False) Then
                                        verifica_query = True
                                        verifica_concat = False
                                    End If
                                Else
                                    ' For any other concatenation, the result becomes result And
                                    ' test. verifica_concat is set only when this clause turns a
                                    ' true result false. Trace: the first clause fails (false,
                                    ' concat true), an Or clause holds (true, concat false), then
                                    ' an And clause fails (false, concat true).
                                    If (verifica_query = True And test = False) Then
                                        verifica_query = False
                                        verifica_concat = True
                                    End If
                                End If
                            End If
                        End If
                        ' Counted only for clauses carrying this name, so aa = 0 always means the
                        ' first clause of the name.
                        aa += 1
                    End If
                Next
                ' The per-service marker, keyed by alert name plus Underscore2 plus the service
                ' caption. It is read before any mail so that a marker is added only once.
                Dim list_tab As List(Of TabVar) = db.GetTabVar(LabelServices, id_computer, alert_name & Underscore2 & Row.Caption, Nothing, String.Empty)
                ' The final verifica_query here may still reflect an earlier name, because it is
                ' declared per row and only reseeded by a clause at aa = 0.
                If verifica_query = True And ci = True And Not limite_raggiunto Then
                    Console.WriteLine(Now & AlertEnabled & alert_name)
                    query = String.Empty
                    ' Rebuilds a readable form of the whole rule for the mail body. Each clause
                    ' contributes its concatenation word, if any, then ObjectTM, Wh and the raw
                    ' Query.
                    For Each a As Alert In AlertList
                        If alert_name = a.Name Then
                            If (a.Concatenation.Length > 0) Then
                                query += spa & a.Concatenation
                            End If
                            query += spa & a.ObjectTM & Wh & a.Query
                        End If
                    Next
                    ' The body also carries the last user of the computer, looked up by
                    ' id_computer.
                    Dim Body As String = AlertService_Message & Computer.ComputerName & Message_For_Fat & query & FromClient & db.Get_Last_User_Used_a_Computer(id_computer)
                    Send_Mail(email, AlertInstallationSubject & alert_name, Body)
                    If list_tab.Count = 0 Then
                        db.AddTabVar(LabelServices, id_computer, alert_name & Underscore2 & Row.Caption)
                    End If
                    Console.WriteLine(Now & AlertSendSuccess)
                    ' When AlreadyExist reports no record, the counter is created with MailSend.
                    ' Otherwise the stored value is read again, parsed as Double, incremented by
                    ' one and written back as text.
                    If CInt(db.AlreadyExist(TableList.TabVar, Name_name & EscapeLiteral(Computer.ComputerName) & Written_in_Alert_with_name & alert_name & ListaPortApertiT, Nothing, Nothing)) = 0 Then
                        db.AddTabVar(Conn & Computer.ComputerName, alert_name, MailSend)
                    Else
                        Dim an As New List(Of TabVar)
                        an = db.GetTabVar(Conn & Computer.ComputerName, alert_name, Nothing, Nothing, String.Empty)
                        db.UpdateTabVar(Conn & Computer.ComputerName, alert_name, CStr(CDbl(an(0).Value) + 1), String.Empty)
                    End If
                End If
                ' Only the first alert returned by this lookup decides whether recovery mails are
                ' enabled for the name.
                Dim ala As List(Of Alert) = db.GetAlert(Name_alert & alert_name & ListaPortApertiT)
                If ala.Count > 0 Then
                    If CBool(ala(0).Recover) Then
                        ' A recovery mail needs an earlier alert marker for this service, a false
                        ' final result and verifica_concat set. It does not need ci and ignores
                        ' the Recurrence limit.
                        If db.GetTabVar(LabelServices, id_computer, alert_name & Underscore2 & Row.Caption, Nothing, String.Empty).Count > 0 And verifica_query = False And verifica_concat = True Then

                            query = String.Empty
                            For Each a As Alert In AlertList
                                If alert_name = a.Name Then
                                    If (a.Concatenation.Length > 0) Then
                                        query += spa & a.Concatenation
                                    End If
                                    query += spa & a.ObjectTM & Wh & a.Query
                                End If
                            Next
                            ' The query text rebuilt above uses the same format as in the alert
                            ' mail.
                            Dim Body As String = AlertServiceNormal_Message & Computer.ComputerName & Th & alert_name & Th_Message & query & Th_Message_For_Fat & db.Get_Last_User_Used_a_Computer(id_computer)
                            Send_Mail(email, AlertServiceNormal_Subject & alert_name, Body)
                            ' Removing the marker means a further recovery mail for this service
                            ' needs a new alert first. The per-computer counter is left unchanged
                            ' here.
                            db.RemoveTabVar(LabelServices, id_computer, alert_name & Underscore2 & Row.Caption)

                        End If
                    End If
                End If

            Next

        Next
    End Sub

End Module
