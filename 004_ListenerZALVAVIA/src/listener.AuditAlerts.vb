' Checks one computer's audit events against the configured alert rules and sends alert and
' recovery mails. AlertAudit first narrows the requested names to enabled audit alerts. For every
' event it then walks each active alert's rule rows in AlertList: it scores audit rows by parsing
' their query, scores computer rows through VerificaAlertComputer, and folds the row results
' according to each row's concatenation. A match sends a mail, writes an alerted-event record to
' TabVar and raises a per-computer, per-alert counter; once that counter reaches a rule's
' Recurrence, further alert mails stop. For alerts marked Recover, an event that was recorded as
' alerted but no longer matches gets a recovery mail, and its record is removed. State is shared
' through the module-level AlertList, the db object and the TabVar table.
Imports System.Data.SqlClient
Imports System.Net.Sockets
Imports System
Imports System.Management
Imports System.Security.Cryptography
Imports System.Net.Mail
Imports System.ServiceProcess
Imports CommonLibrary
Imports System.Linq
Imports System.DirectoryServices
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.ComponentModel
Imports System.Reflection
Imports System.Data.SqlTypes
Imports System.xml
Imports System.Security.Cryptography.X509Certificates
Imports CommonLibrary.ITAssetTool
Imports CommonLibrary.ITAssetTool.DataType
Imports System.Net.Security

Partial Module listener

    ''' <summary>
    ''' lista_nomi_alert holds candidate alert names and Audit holds the events to test. Computer
    ''' supplies the name used in counter keys, and id_computer is used in alerted-event keys and
    ''' the last-user lookup. Nothing is returned: every outcome is a mail, a console line or a
    ''' TabVar write. An empty Audit list, or no enabled audit alert among the names, leaves the
    ''' method with nothing to do.
    ''' </summary>
    Private Sub AlertAudit(lista_nomi_alert As List(Of String), Audit As List(Of Evento), Computer As Computer, id_computer As Integer)

        ' Email is set from each rule row as it is processed, so it holds the address of the last
        ' row of the current alert. Both the alert mail and the recovery mail use it.
        Dim Email As String = ListenerTexts.EmptyText()
        Dim CurrentAudit As String = ListenerTexts.EmptyText()
        ' Each name is kept once, in its first order in lista_nomi_alert, even when AlertList has
        ' several rows under it, so each alert is evaluated once per event.
        Dim ActiveAlert As New List(Of String)

        'recupera gli alert attivi di tipo audit
        For Each Alert As String In lista_nomi_alert
            ' A name qualifies only if at least one of its rows is both of audit type and enabled;
            ' rows of other types under the same name cannot qualify it on their own.
            For Each singlealert As Alert In AlertList
                If singlealert.ObjectTM = ListenerTexts.AuditObjectType() And singlealert.Name = Alert And singlealert.Enabled Then
                    If Not ActiveAlert.Contains(Alert) Then ActiveAlert.Add(Alert)
                End If
            Next
        Next

        'cerca per ogni alert attivo, se il pc è soggetto ad alert
        Dim ListComputerAlerted As New List(Of String)
        ' count is declared outside the event loop and is raised only by position rows, so it
        ' keeps growing across every event and alert of one call. With one alert holding one
        ' position row and three events, the events see 1, 2 and 3. With two such alerts, it rises
        ' twice per event.
        Dim count As Integer = 0
        For Each ev As Evento In Audit
            ' trovato and trovato_concatenazione_or are reset per event but not per alert, so a
            ' value left by one alert carries into the next alert of the same event.
            Dim trovato As Boolean = False
            ' The and-flag is the combined result of an alert's rows. It is overwritten by the
            ' first row of each alert, so it does not leak between alerts that have rows.
            Dim trovato_concatenazione_and As Boolean = False
            Dim trovato_concatenazione_or As Boolean = False
            Dim email_content As String = ListenerTexts.EmptyText()
            ' CurrentAudit is then set to each alert's name in turn. It keys the counter, the
            ' alerted-event record, the mail subjects and the recovery lookup.
            CurrentAudit = ListenerTexts.EmptyText()
            Dim filtro_type As Boolean = False
            For Each Alert As String In ActiveAlert
                ' count_recovery counts the rows of this alert already folded in. Zero marks the
                ' first row, which seeds the flags instead of combining with them.
                Dim count_recovery As Integer = 0
                CurrentAudit = Alert
                ' filtro_type becomes true only when an audit row of this alert is evaluated, and
                ' it is one of the conditions for sending the alert mail.
                filtro_type = False
                Dim limite_raggiunto As Boolean = False
                Dim TabVarList As New List(Of TabVar)
                ' The counter record is read again for each event, so an increment made at the end
                ' of one event's pass is already seen by the next event in the same call.
                TabVarList = db.GetTabVar(ListenerTexts.CounterKeyPrefix() & Computer.ComputerName, CurrentAudit, Nothing, Nothing, ListenerTexts.EmptyText())
                For Each alt As Alert In AlertList
                    Dim counter As Integer = 0
                    If TabVarList.Count > 0 Then
                        ' Only the first record's Value is used, converted implicitly to Integer.
                        ' counter is recomputed for every row, although the list does not change
                        ' inside this loop.
                        counter = TabVarList.Item(0).Value
                    End If
                    ' This runs only for the rule rows named Alert. Any
                    ' disabled rule, or a stored counter at or above a rule's Recurrence, holds
                    ' back this alert's mail. With no counter record, counter stays 0 and only
                    ' the Enabled test applies.
                    If alt.Name = Alert And ((Not CBool(alt.Enabled)) Or (counter >= alt.Recurrence And TabVarList.Count > 0)) Then
                        limite_raggiunto = True
                    End If

                    ' Rows named for other alerts are skipped entirely and do not raise
                    ' count_recovery.
                    If alt.Name = Alert Then
                        If alt.ObjectTM = ListenerTexts.AuditObjectType() Then
                            Dim trovato_campo As Boolean = False
                            ' The query is split on single spaces: arr(0) is the field and arr(1)
                            ' the operator. A query with fewer than two tokens throws at arr(1),
                            ' and this method does not catch it.
                            Dim arr() As String = alt.Query.Split(" "c)
                            ' pos is the first place the operator text appears anywhere in the
                            ' query, searched from the start of the whole string.
                            Dim pos As Integer = alt.Query.IndexOf(arr(1))
                            Dim info As String = arr(1)
                            ' Right keeps what follows the operator. For a 20-character query
                            ' whose 2-character operator first appears at index 9, it keeps the
                            ' last 20 - 9 - 2 = 9 characters, and Trim drops the spaces around
                            ' them.
                            Dim valore As String = Trim(Right(alt.Query, alt.Query.Length - pos - info.Length))
                            ' Together with the next line, this drops the first and last character
                            ' of the value, so the value must be wrapped by one character at each
                            ' end. A trimmed value shorter than two characters makes one of the
                            ' Remove calls throw.
                            valore = valore.Remove(0, 1)
                            valore = valore.Remove(valore.Length - 1)
                            filtro_type = True

                            ' The field tests are separate If blocks that all see the same row. A
                            ' field name matching none of them, or an operator a field does not
                            ' list, leaves trovato_campo False.
                            If arr(0) = ListenerTexts.FieldIdEvent() Then

                                Select Case info
                                    Case ListenerTexts.OpEqual()
                                        'lo users name non dovrebbe essere critico
                                        If ev.IdEvent = valore Then
                                            trovato_campo = True
                                        End If

                                    Case ListenerTexts.OpNotEqual()
                                        If ev.IdEvent = valore Then
                                        Else
                                            trovato_campo = True
                                        End If

                                    Case ListenerTexts.OpGreater()
                                        ' Val reads leading digits and returns 0 when there are
                                        ' none, so non-numeric text compares as 0 instead of
                                        ' throwing. For example, a value reading 4624 followed by
                                        ' letters counts as 4624.
                                        If Val(ev.IdEvent) > Val(valore) Then
                                            trovato_campo = True
                                        End If

                                    Case ListenerTexts.OpGreaterOrEqual()
                                        If Val(ev.IdEvent) >= Val(valore) Then
                                            trovato_campo = True
                                        End If

                                    Case ListenerTexts.OpLess()
                                        If Val(ev.IdEvent) < Val(valore) Then
                                            trovato_campo = True
                                        End If

                                    Case ListenerTexts.OpLessOrEqual()
                                        If Val(ev.IdEvent) <= Val(valore) Then
                                            trovato_campo = True
                                        End If

                                    ' A leading wildcard tests ends-with, a trailing one tests
                                    ' starts-with, and no wildcard tests equality, all in upper
                                    ' case. With the wildcard at both ends of abc, an event
                                    ' holding ABC anywhere matches. A wildcard only inside the
                                    ' value matches nothing.
                                    Case ListenerTexts.OpLike()
                                        ' config_contains is the upper-cased value with every
                                        ' wildcard removed. The four tests below each pick a
                                        ' pattern shape from where the wildcards sit in valore.
                                        Dim config_contains As String = valore.ToUpper.Replace(ListenerTexts.Wildcard(), ListenerTexts.EmptyText())
                                        If (valore.StartsWith(ListenerTexts.Wildcard()) AndAlso ev.IdEvent.ToUpper.EndsWith(config_contains)) Then trovato_campo = True
                                        If ((valore.ToUpper.EndsWith(ListenerTexts.Wildcard())) AndAlso (ev.IdEvent.ToUpper.StartsWith(config_contains))) Then trovato_campo = True
                                        If ((valore.StartsWith(ListenerTexts.Wildcard())) AndAlso (valore.ToUpper.EndsWith(ListenerTexts.Wildcard())) AndAlso (ev.IdEvent.ToUpper.Contains(config_contains))) Then trovato_campo = True
                                        If ((valore.Contains(ListenerTexts.Wildcard()) = False) AndAlso (ev.IdEvent.ToUpper = config_contains)) Then trovato_campo = True

                                    Case ListenerTexts.OpNotLike()
                                        Dim config_contains As String = valore.ToUpper.Replace(ListenerTexts.Wildcard(), ListenerTexts.EmptyText())
                                        ' Not-like starts as a match, and each pattern that does
                                        ' fit the event clears it.
                                        trovato_campo = True
                                        If (valore.StartsWith(ListenerTexts.Wildcard()) AndAlso ev.IdEvent.ToUpper.EndsWith(config_contains)) Then trovato_campo = False
                                        If (valore.ToUpper.EndsWith(ListenerTexts.Wildcard()) AndAlso ev.IdEvent.ToUpper.StartsWith(config_contains)) Then trovato_campo = False
                                        ' This line assigns rather than only clearing, so for a
                                        ' value wrapped in wildcards it alone decides the outcome,
                                        ' replacing whatever the two lines above set.
                                        If (valore.StartsWith(ListenerTexts.Wildcard()) AndAlso valore.ToUpper.EndsWith(ListenerTexts.Wildcard())) Then trovato_campo = Not ev.IdEvent.ToUpper.Contains(config_contains)
                                        If ((valore.Contains(ListenerTexts.Wildcard()) = False) AndAlso ev.IdEvent.ToUpper = config_contains) Then trovato_campo = False

                                End Select

                            End If

                            ' The Type branch follows the IdEvent branch: the same eight
                            ' operators, text equality for equal and not equal, and Val for the
                            ' ordering tests.
                            If arr(0) = ListenerTexts.FieldType() Then

                                Select Case info
                                    Case ListenerTexts.OpEqual()
                                        'lo users name non dovrebbe essere critico
                                        If ev.Type = valore Then
                                            trovato_campo = True
                                        End If

                                    Case ListenerTexts.OpNotEqual()
                                        If ev.Type = valore Then
                                        Else
                                            trovato_campo = True
                                        End If

                                    Case ListenerTexts.OpGreater()
                                        If Val(ev.Type) > Val(valore) Then
                                            trovato_campo = True
                                        End If

                                    Case ListenerTexts.OpGreaterOrEqual()
                                        If Val(ev.Type) >= Val(valore) Then
                                            trovato_campo = True
                                        End If

                                    Case ListenerTexts.OpLess()
                                        If Val(ev.Type) < Val(valore) Then
                                            trovato_campo = True
                                        End If

                                    Case ListenerTexts.OpLessOrEqual()
                                        If Val(ev.Type) <= Val(valore) Then
                                            trovato_campo = True
                                        End If

                                    ' As with IdEvent, like is case-insensitive because both sides
                                    ' are upper-cased before any of the four pattern tests.
                                    Case ListenerTexts.OpLike()
                                        Dim config_contains As String = valore.ToUpper.Replace(ListenerTexts.Wildcard(), ListenerTexts.EmptyText())
                                        If (valore.StartsWith(ListenerTexts.Wildcard()) AndAlso ev.Type.ToUpper.EndsWith(config_contains)) Then trovato_campo = True
                                        If ((valore.ToUpper.EndsWith(ListenerTexts.Wildcard())) AndAlso (ev.Type.ToUpper.StartsWith(config_contains))) Then trovato_campo = True
                                        If ((valore.StartsWith(ListenerTexts.Wildcard())) AndAlso (valore.ToUpper.EndsWith(ListenerTexts.Wildcard())) AndAlso (ev.Type.ToUpper.Contains(config_contains))) Then trovato_campo = True
                                        If ((valore.Contains(ListenerTexts.Wildcard()) = False) AndAlso (ev.Type.ToUpper = config_contains)) Then trovato_campo = True

                                    Case ListenerTexts.OpNotLike()
                                        Dim config_contains As String = valore.ToUpper.Replace(ListenerTexts.Wildcard(), ListenerTexts.EmptyText())
                                        trovato_campo = True
                                        If (valore.StartsWith(ListenerTexts.Wildcard()) AndAlso ev.Type.ToUpper.EndsWith(config_contains)) Then trovato_campo = False
                                        If (valore.ToUpper.EndsWith(ListenerTexts.Wildcard()) AndAlso ev.Type.ToUpper.StartsWith(config_contains)) Then trovato_campo = False
                                        If (valore.StartsWith(ListenerTexts.Wildcard()) AndAlso valore.ToUpper.EndsWith(ListenerTexts.Wildcard())) Then trovato_campo = Not ev.Type.ToUpper.Contains(config_contains)
                                        If ((valore.Contains(ListenerTexts.Wildcard()) = False) AndAlso ev.Type.ToUpper = config_contains) Then trovato_campo = False

                                End Select

                            End If

                            ' Description supports only equal, not equal, like and not like; any
                            ' ordering operator leaves the row unmatched.
                            If arr(0) = ListenerTexts.FieldDescription() Then

                                Select Case info
                                    Case ListenerTexts.OpEqual()
                                        'lo users name non dovrebbe essere critico
                                        If ev.Description.ToUpper = valore.ToUpper Then
                                            trovato_campo = True
                                        End If

                                    Case ListenerTexts.OpNotEqual()
                                        If ev.Description.ToUpper = valore.ToUpper Then
                                        Else
                                            trovato_campo = True
                                        End If
                                    'non ha senso fare tutti gli altri check vero?
                                    Case ListenerTexts.OpLike()

                                        Dim config_contains As String = valore.ToUpper.Replace(ListenerTexts.Wildcard(), ListenerTexts.EmptyText())
                                        If (valore.StartsWith(ListenerTexts.Wildcard()) AndAlso ev.Description.ToUpper.EndsWith(config_contains)) Then trovato_campo = True
                                        If ((valore.ToUpper.EndsWith(ListenerTexts.Wildcard())) AndAlso (ev.Description.ToUpper.StartsWith(config_contains))) Then trovato_campo = True
                                        If ((valore.StartsWith(ListenerTexts.Wildcard())) AndAlso (valore.ToUpper.EndsWith(ListenerTexts.Wildcard())) AndAlso (ev.Description.ToUpper.Contains(config_contains))) Then trovato_campo = True
                                        If ((valore.Contains(ListenerTexts.Wildcard()) = False) AndAlso (ev.Description.ToUpper = config_contains)) Then trovato_campo = True

                                    Case ListenerTexts.OpNotLike()
                                        Dim config_contains As String = valore.ToUpper.Replace(ListenerTexts.Wildcard(), ListenerTexts.EmptyText())
                                        trovato_campo = True
                                        If (valore.StartsWith(ListenerTexts.Wildcard()) AndAlso ev.Description.ToUpper.EndsWith(config_contains)) Then trovato_campo = False
                                        If (valore.ToUpper.EndsWith(ListenerTexts.Wildcard()) AndAlso ev.Description.ToUpper.StartsWith(config_contains)) Then trovato_campo = False
                                        If (valore.StartsWith(ListenerTexts.Wildcard()) AndAlso valore.ToUpper.EndsWith(ListenerTexts.Wildcard())) Then trovato_campo = Not ev.Description.ToUpper.Contains(config_contains)
                                        If ((valore.Contains(ListenerTexts.Wildcard()) = False) AndAlso ev.Description.ToUpper = config_contains) Then trovato_campo = False

                                End Select

                            End If

                            ' UserName uses the same four case-insensitive operators as
                            ' Description.
                            If arr(0) = ListenerTexts.FieldUserName() Then

                                Select Case info
                                    Case ListenerTexts.OpEqual()
                                        'lo users name non dovrebbe essere critico
                                        If ev.UserName.ToUpper = valore.ToUpper Then
                                            trovato_campo = True
                                        End If

                                    Case ListenerTexts.OpNotEqual()
                                        If ev.UserName.ToUpper = valore.ToUpper Then
                                        Else
                                            trovato_campo = True
                                        End If

                                    Case ListenerTexts.OpLike()
                                        Dim config_contains As String = valore.ToUpper.Replace(ListenerTexts.Wildcard(), ListenerTexts.EmptyText())
                                        If (valore.StartsWith(ListenerTexts.Wildcard()) AndAlso ev.UserName.ToUpper.EndsWith(config_contains)) Then trovato_campo = True
                                        If ((valore.ToUpper.EndsWith(ListenerTexts.Wildcard())) AndAlso (ev.UserName.ToUpper.StartsWith(config_contains))) Then trovato_campo = True
                                        If ((valore.StartsWith(ListenerTexts.Wildcard())) AndAlso (valore.ToUpper.EndsWith(ListenerTexts.Wildcard())) AndAlso (ev.UserName.ToUpper.Contains(config_contains))) Then trovato_campo = True
                                        If ((valore.Contains(ListenerTexts.Wildcard()) = False) AndAlso (ev.UserName.ToUpper = config_contains)) Then trovato_campo = True

                                    Case ListenerTexts.OpNotLike()
                                        Dim config_contains As String = valore.ToUpper.Replace(ListenerTexts.Wildcard(), ListenerTexts.EmptyText())
                                        trovato_campo = True
                                        If (valore.StartsWith(ListenerTexts.Wildcard()) AndAlso ev.UserName.ToUpper.EndsWith(config_contains)) Then trovato_campo = False
                                        If (valore.ToUpper.EndsWith(ListenerTexts.Wildcard()) AndAlso ev.UserName.ToUpper.StartsWith(config_contains)) Then trovato_campo = False
                                        If (valore.StartsWith(ListenerTexts.Wildcard()) AndAlso valore.ToUpper.EndsWith(ListenerTexts.Wildcard())) Then trovato_campo = Not ev.UserName.ToUpper.Contains(config_contains)
                                        If ((valore.Contains(ListenerTexts.Wildcard()) = False) AndAlso ev.UserName.ToUpper = config_contains) Then trovato_campo = False

                                End Select

                            End If

                            ' Domain uses the same four case-insensitive operators as Description.
                            If arr(0) = ListenerTexts.FieldDomain() Then

                                Select Case info
                                    Case ListenerTexts.OpEqual()
                                        'lo users name non dovrebbe essere critico
                                        If ev.Domain.ToUpper = valore.ToUpper Then
                                            trovato_campo = True
                                        End If

                                    Case ListenerTexts.OpNotEqual()
                                        If ev.Domain.ToUpper = valore.ToUpper Then
                                        Else
                                            trovato_campo = True
                                        End If

                                    Case ListenerTexts.OpLike()
                                        Dim config_contains As String = valore.ToUpper.Replace(ListenerTexts.Wildcard(), ListenerTexts.EmptyText())
                                        If (valore.StartsWith(ListenerTexts.Wildcard()) AndAlso ev.Domain.ToUpper.EndsWith(config_contains)) Then trovato_campo = True
                                        If ((valore.ToUpper.EndsWith(ListenerTexts.Wildcard())) AndAlso (ev.Domain.ToUpper.StartsWith(config_contains))) Then trovato_campo = True
                                        If ((valore.StartsWith(ListenerTexts.Wildcard())) AndAlso (valore.ToUpper.EndsWith(ListenerTexts.Wildcard())) AndAlso (ev.Domain.ToUpper.Contains(config_contains))) Then trovato_campo = True
                                        If ((valore.Contains(ListenerTexts.Wildcard()) = False) AndAlso (ev.Domain.ToUpper = config_contains)) Then trovato_campo = True

                                    Case ListenerTexts.OpNotLike()
                                        Dim config_contains As String = valore.ToUpper.Replace(ListenerTexts.Wildcard(), ListenerTexts.EmptyText())
                                        trovato_campo = True
                                        If (valore.StartsWith(ListenerTexts.Wildcard()) AndAlso ev.Domain.ToUpper.EndsWith(config_contains)) Then trovato_campo = False
                                        If (valore.ToUpper.EndsWith(ListenerTexts.Wildcard()) AndAlso ev.Domain.ToUpper.StartsWith(config_contains)) Then trovato_campo = False
                                        If (valore.StartsWith(ListenerTexts.Wildcard()) AndAlso valore.ToUpper.EndsWith(ListenerTexts.Wildcard())) Then trovato_campo = Not ev.Domain.ToUpper.Contains(config_contains)
                                        If ((valore.Contains(ListenerTexts.Wildcard()) = False) AndAlso ev.Domain.ToUpper = config_contains) Then trovato_campo = False

                                End Select

                            End If


                            ' Source uses the same four case-insensitive operators as Description.
                            If arr(0) = ListenerTexts.FieldSource() Then

                                Select Case info
                                    Case ListenerTexts.OpEqual()
                                        'lo users name non dovrebbe essere critico
                                        If ev.Source.ToUpper = valore.ToUpper Then
                                            trovato_campo = True
                                        End If

                                    Case ListenerTexts.OpNotEqual()
                                        If ev.Source.ToUpper = valore.ToUpper Then
                                        Else
                                            trovato_campo = True
                                        End If

                                    Case ListenerTexts.OpLike()
                                        Dim config_contains As String = valore.ToUpper.Replace(ListenerTexts.Wildcard(), ListenerTexts.EmptyText())
                                        If (valore.StartsWith(ListenerTexts.Wildcard()) AndAlso ev.Source.ToUpper.EndsWith(config_contains)) Then trovato_campo = True
                                        If ((valore.ToUpper.EndsWith(ListenerTexts.Wildcard())) AndAlso (ev.Source.ToUpper.StartsWith(config_contains))) Then trovato_campo = True
                                        If ((valore.StartsWith(ListenerTexts.Wildcard())) AndAlso (valore.ToUpper.EndsWith(ListenerTexts.Wildcard())) AndAlso (ev.Source.ToUpper.Contains(config_contains))) Then trovato_campo = True
                                        If ((valore.Contains(ListenerTexts.Wildcard()) = False) AndAlso (ev.Source.ToUpper = config_contains)) Then trovato_campo = True

                                    Case ListenerTexts.OpNotLike()
                                        Dim config_contains As String = valore.ToUpper.Replace(ListenerTexts.Wildcard(), ListenerTexts.EmptyText())
                                        trovato_campo = True
                                        If (valore.StartsWith(ListenerTexts.Wildcard()) AndAlso ev.Source.ToUpper.EndsWith(config_contains)) Then trovato_campo = False
                                        If (valore.ToUpper.EndsWith(ListenerTexts.Wildcard()) AndAlso ev.Source.ToUpper.StartsWith(config_contains)) Then trovato_campo = False
                                        If (valore.StartsWith(ListenerTexts.Wildcard()) AndAlso valore.ToUpper.EndsWith(ListenerTexts.Wildcard())) Then trovato_campo = Not ev.Source.ToUpper.Contains(config_contains)
                                        If ((valore.Contains(ListenerTexts.Wildcard()) = False) AndAlso ev.Source.ToUpper = config_contains) Then trovato_campo = False

                                End Select

                            End If

                            'se si vuole recuperare solo un evento in una determinata posizione (Primo, Secondo...) 
                            If arr(0) = ListenerTexts.FieldPosition() Then
                                ' count is raised before the comparison, so the first position row
                                ' evaluated compares 1. With equal, not equal, greater and less, valore is
                                ' converted to a number, so non-numeric text throws. Like and not
                                ' like compare count.ToString against valore as strings.
                                count += 1
                                Select Case info
                                    Case ListenerTexts.OpEqual()
                                        'lo users name non dovrebbe essere critico
                                        If count = valore Then
                                            trovato_campo = True
                                        End If

                                    Case ListenerTexts.OpGreater()
                                        ' CDbl throws on non-numeric text, so the ordering tests
                                        ' on position need a numeric value.
                                        If count > CDbl(valore) Then
                                            trovato_campo = True
                                        End If

                                    Case ListenerTexts.OpGreaterOrEqual()
                                        If count >= CDbl(valore) Then
                                            trovato_campo = True
                                        End If

                                    Case ListenerTexts.OpLess()
                                        If count < CDbl(valore) Then
                                            trovato_campo = True
                                        End If

                                    Case ListenerTexts.OpLessOrEqual()
                                        If count <= CDbl(valore) Then
                                            trovato_campo = True
                                        End If

                                    Case ListenerTexts.OpNotEqual()
                                        If count = valore Then
                                        Else
                                            trovato_campo = True
                                        End If

                                    Case ListenerTexts.OpLike()
                                        Dim config_contains As String = valore.ToUpper.Replace(ListenerTexts.Wildcard(), ListenerTexts.EmptyText())
                                        ' Like on a position compares the digits as text. A value
                                        ' of 1 followed by the wildcard matches counts 1, 10 to
                                        ' 19, 100 and so on, because StartsWith looks at the
                                        ' string form of count.
                                        If (valore.StartsWith(ListenerTexts.Wildcard()) AndAlso count.ToString.EndsWith(config_contains)) Then trovato_campo = True
                                        If ((valore.EndsWith(ListenerTexts.Wildcard())) AndAlso (count.ToString.StartsWith(config_contains))) Then trovato_campo = True
                                        If ((valore.StartsWith(ListenerTexts.Wildcard())) AndAlso (valore.EndsWith(ListenerTexts.Wildcard())) AndAlso (count.ToString.Contains(config_contains))) Then trovato_campo = True
                                        If ((valore.Contains(ListenerTexts.Wildcard()) = False) AndAlso (count.ToString = config_contains)) Then trovato_campo = True

                                    Case ListenerTexts.OpNotLike()
                                        Dim config_contains As String = valore.ToUpper.Replace(ListenerTexts.Wildcard(), ListenerTexts.EmptyText())
                                        ' As in the other fields, not-like starts true and is
                                        ' cleared by any pattern that fits the count's digits.
                                        trovato_campo = True
                                        If (valore.StartsWith(ListenerTexts.Wildcard()) AndAlso count.ToString.EndsWith(config_contains)) Then trovato_campo = False
                                        If (valore.EndsWith(ListenerTexts.Wildcard()) AndAlso count.ToString.StartsWith(config_contains)) Then trovato_campo = False
                                        If (valore.StartsWith(ListenerTexts.Wildcard()) AndAlso valore.EndsWith(ListenerTexts.Wildcard())) Then trovato_campo = Not count.ToString.Contains(config_contains)
                                        If ((valore.Contains(ListenerTexts.Wildcard()) = False) AndAlso count.ToString = config_contains) Then trovato_campo = False

                                End Select


                            End If


                            'le variabili trovato, trovato_concatenazione_and e trovato_concatenazione_or servono nel caso ci siano più parametri controllati dallo stesso alert 
                            'se questo alert è in OR con altri
                            Email = alt.Email
                            ' The first row of an alert seeds the and-flag with its own result and
                            ' raises the or-flag, whatever that row matched.
                            If count_recovery = 0 Then
                                trovato_concatenazione_and = trovato_campo
                                trovato_concatenazione_or = True
                            Else
                                ' Concatenation is read from the current row, so it tells how this
                                ' row joins the rows before it, not how the first row joins.
                                If alt.Concatenation = ListenerTexts.ConcatenationAnd() Then
                                    ' Taken with the test below, under And the flag stays true
                                    ' only while every row so far has matched. A failing row turns
                                    ' it false, and a matching row never turns it back.
                                    If trovato_concatenazione_and = False And trovato_campo = True Then
                                        trovato_concatenazione_and = False
                                    End If
                                    If trovato_concatenazione_and = True And trovato_campo = False Then
                                        trovato_concatenazione_and = False
                                    End If
                                Else
                                    ' Any concatenation other than And behaves as Or here: a
                                    ' matching row sets the flag true, and a failing row leaves
                                    ' the earlier result in place.
                                    If trovato_campo = True Then
                                        trovato_concatenazione_and = True
                                    End If

                                End If
                            End If
                        ElseIf alt.ObjectTM = ListenerTexts.ComputerObjectType() Then
                            'se pc fa parte di gruppo, ed è nell'alert
                            trovato = VerificaAlertComputer(alt, Computer)
                            ' Computer rows do not set filtro_type, so they only adjust the flags.
                            ' Sending still needs an audit row, which every active alert has.
                            Email = alt.Email
                            ' When a computer row comes first, it seeds only the and-flag. The
                            ' or-flag keeps whatever it already held, which is False at the start
                            ' of each event.
                            If count_recovery = 0 Then
                                trovato_concatenazione_and = trovato
                            Else
                                ' After the first row, a matching computer row under Or raises
                                ' both flags. Under And, it only confirms flags that are already
                                ' true.
                                If trovato Then
                                    If alt.Concatenation = ListenerTexts.ConcatenationAnd() Then
                                        ' Under And, a true computer row only confirms a result
                                        ' that is already true. A false computer row clears both
                                        ' flags under And only.
                                        If trovato_concatenazione_and And trovato Then
                                            trovato_concatenazione_and = True
                                            trovato_concatenazione_or = True
                                        End If
                                    Else
                                        trovato_concatenazione_and = True
                                        trovato_concatenazione_or = True
                                    End If
                                ElseIf alt.Concatenation = ListenerTexts.ConcatenationAnd() Then
                                    trovato_concatenazione_and = False
                                    trovato_concatenazione_or = False
                                End If
                            End If
                        End If
                        ' Both audit and computer rows are counted, so the first row of either
                        ' kind seeds the flags.
                        count_recovery += 1
                    End If
                Next

                'controlla se il log ha già generato alert
                Dim TabVarList_unique As List(Of TabVar)
                ' The alerted-event key is the computer id as text plus the alert name and the
                ' event's DbRecord Id, so there is one record per alert and event. This lookup is
                ' done before any mail and only decides whether a new record is written.
                TabVarList_unique = db.GetTabVar(ListenerTexts.AlertedEventKey(), CStr(id_computer), CurrentAudit & ListenerTexts.KeySeparator() & CType(ev, DbRecord).Id, Nothing, ListenerTexts.EmptyText())
                'se trovato==1 e il log non ha già generato alert, aggiorna/inserisci record in tabvar per il pc corrente e alert corrente e valore del record
                If trovato_concatenazione_and = True And filtro_type = True And Not limite_raggiunto Then
                    email_content = ListenerTexts.EmptyText()
                    ' email_content lists every row of the alert in AlertList order, each preceded
                    ' by its concatenation when one is set, not only the rows that matched.
                    For Each single_alert As Alert In AlertList
                        If CurrentAudit = single_alert.Name Then
                            If single_alert.Concatenation.Length > 0 Then email_content += ListenerTexts.ContentSeparator() & single_alert.Concatenation
                            email_content += ListenerTexts.ContentSeparator() & single_alert.ObjectTM & ListenerTexts.QuerySeparator() & single_alert.Query
                        End If
                    Next
                    Try
                        ' The body joins the computer name, the rule listing and the event's id,
                        ' computer id, source, type, user name and message.
                        Dim mail_text_audit As String = ListenerTexts.AuditMailHeader() & Computer.ComputerName & ListenerTexts.MailCriteriaLabel() & email_content & ListenerTexts.MailIdEventLabel() & ev.IdEvent & ListenerTexts.MailComputerIdLabel() & ev.Id_Computer & ListenerTexts.MailSourceLabel() & ev.Source & ListenerTexts.MailTypeLabel() & ev.Type & ListenerTexts.MailUserNameLabel() & ev.UserName & ListenerTexts.MailMessageLabel() & ev.Message

                        ' The mail goes out on every match, even when an alerted record for this
                        ' event already exists.
                        Send_Mail(Email, ListenerTexts.AuditMailSubject() & CurrentAudit, mail_text_audit)

                        ' A record is written only the first time. The computer id is then added
                        ' to ListComputerAlerted, a list of strings, which blocks every recovery
                        ' mail for the rest of this call.
                        If TabVarList_unique.Count = 0 Then
                            db.AddTabVar(ListenerTexts.AlertedEventKey(), id_computer, CurrentAudit & ListenerTexts.KeySeparator() & CType(ev, DbRecord).Id)
                            ' Alert generato quindi lo metto nella lista
                            ListComputerAlerted.Add(id_computer)
                        End If
                        ' Reached only after Send_Mail returned and any record was written.
                        Console.WriteLine(Now() & ListenerTexts.AlertSentLog() & CurrentAudit)
                    Catch ex As Exception
                        ' A failure in Send_Mail or in the record write is only logged, not
                        ' rethrown. Because the record is written after the send, a failed send
                        ' writes no record, and the counter update below still runs.
                        Console.WriteLine(Now() & ListenerTexts.AlertSendErrorLog() & CurrentAudit)
                    End Try

                    ' Logged once for each matching pass, whatever the send outcome.
                    Console.WriteLine(Now() & ListenerTexts.AuditCheckLog())

                    ' If no counter record exists for this computer and alert, one is created with
                    ' the initial value. Otherwise the first record's value is raised by one, so
                    ' the counter grows once per matching event whether or not the mail went out.
                    If CInt(db.AlreadyExist(TableList.TabVar, ListenerTexts.TabVarFilterStart() & EscapeLiteral(Computer.ComputerName) & ListenerTexts.TabVarFilterValue() & CurrentAudit & ListenerTexts.FilterEnd(), Nothing, Nothing)) = 0 Then
                        db.AddTabVar(ListenerTexts.CounterKeyPrefix() & Computer.ComputerName, CurrentAudit, ListenerTexts.InitialCounter())
                    Else
                        Dim TabVarCounterList As New List(Of TabVar)
                        TabVarCounterList = db.GetTabVar(ListenerTexts.CounterKeyPrefix() & Computer.ComputerName, CurrentAudit, Nothing, Nothing, ListenerTexts.EmptyText())
                        ' The value is read again just before the update, and only the first
                        ' record returned is raised and written back.
                        db.UpdateTabVar(ListenerTexts.CounterKeyPrefix() & Computer.ComputerName, CurrentAudit, TabVarCounterList.Item(0).Value + 1, ListenerTexts.EmptyText())
                    End If
                End If
                'codice per ZALVAVIA-96: se recovery == true
                'se esiste record in tabvar per il computer corrente e l'alert corrente, value>0 e criteri di ricerca anomalia=false
                'allora spedisci mail recovery con lista di tutti gli alert (vedi parsing o drawgrid), svuota tabvar per il pc/alert corrente
                Dim AlertList_unique As List(Of Alert)
                'Cerca informazioni se è valorizzato il parametro "Recovery" per l'alert inquestione 
                AlertList_unique = db.GetAlert(CType(ListenerTexts.AlertFilterStart() &
                                                        CurrentAudit &
                                                        ListenerTexts.FilterEnd(), Object))
                ' Only the first alert row returned by the name filter decides whether recovery
                ' applies. With no row, the recovery step is skipped.
                If AlertList_unique.Count > 0 Then
                    If AlertList_unique.Item(0).Recover Then
                        'TabVarlist contiene la lista delle anomalie che hanno generato un alert inserito nella tabvar
                        'Il contatore aumenta ogni qual volta è stata trovata un anomali  
                        If db.GetTabVar(ListenerTexts.AlertedEventKey(), CStr(id_computer), CurrentAudit & ListenerTexts.KeySeparator() & CType(ev, DbRecord).Id, Nothing, ListenerTexts.EmptyText()).Count > 0 _
                            And trovato_concatenazione_and = False And Not ListComputerAlerted.Contains(id_computer) _
                            And trovato_concatenazione_or Then

                            ' The recovery mail lists every row of the alert, built the same way
                            ' as the alert mail's listing.
                            email_content = ListenerTexts.EmptyText()
                            For Each single_alert As Alert In AlertList
                                If CurrentAudit = single_alert.Name Then
                                    If single_alert.Concatenation.Length > 0 Then email_content += ListenerTexts.ContentSeparator() & single_alert.Concatenation
                                    email_content += ListenerTexts.ContentSeparator() & single_alert.ObjectTM & ListenerTexts.QuerySeparator() & single_alert.Query
                                End If
                            Next
                            ' The body adds the last user reported for the computer by
                            ' Get_Last_User_Used_a_Computer.
                            Dim mail_text As String = ListenerTexts.RecoveryMailHeader() & Computer.ComputerName & ListenerTexts.RecoveryMailAlertLabel() & CurrentAudit & ListenerTexts.MailCriteriaLabel() & email_content & ListenerTexts.RecoveryMailLastUserLabel() & db.Get_Last_User_Used_a_Computer(id_computer)
                            ' The recovery mail uses Email from the last rule row processed for
                            ' this alert.
                            Send_Mail(Email, ListenerTexts.RecoveryMailSubject() & CurrentAudit, mail_text)
                            ' Alert Recovery generato quindi lo tolgo dalla tabvar
                            db.RemoveTabVar(ListenerTexts.AlertedEventKey(), id_computer, CurrentAudit & ListenerTexts.KeySeparator() & CType(ev, DbRecord).Id)
                        End If
                    End If
                End If
            Next
        Next

    End Sub

End Module
