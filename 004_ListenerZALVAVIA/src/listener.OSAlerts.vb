' Evaluates operating-system alert rules for one computer and sends mail when a rule group
' matches, plus a recovery mail when a group that alerted earlier no longer matches. For each
' requested name, AlertOS walks that name's rows in the shared AlertList in order. Each row is
' tested either against a field of the ZALVAVIAOperatingSystem or through VerificaAlertComputer,
' and the results are folded into one flag according to each row's Concatenation. Two tab-var
' records kept through db carry state between runs: a per-computer counter of mails sent for a
' name, which caps repeats, and a marker keyed by computer id, name and OS id, which is written
' when an alert goes out and removed when the recovery mail is sent.
Imports CommonLibrary.Database
Imports System.Console
Imports System.Security
Imports System.Security.Cryptography
Imports System.Net.Mail
Imports CommonLibrary.ITAssetTool.DataType

Partial Module listener

    ''' <summary>
    ''' Nothing is returned; the results are only mail through Send_Mail and writes through db. The
    ''' method reads the module-level AlertList and db, so both must be ready before it is called.
    ''' </summary>
    Private Sub AlertOS(lista_nomi_alert As List(Of String), OS As ZALVAVIAOperatingSystem, Computer As Computer, id_computer As Integer)
        Dim email As String = da.dg.A()
        Dim nome_alert As String = da.dg.A()
        Dim List_Alert As New List(Of String)
        Dim OperatingSystem As ZALVAVIAOperatingSystem = OS
        Dim trigger As Boolean = False
        Dim row_true As Boolean = False
        Dim exist_row_true As Boolean = False
        Dim triggerConcat As Boolean = False
        Dim Module_Name As String = da.dg.A()
        nome_alert = da.dg.A()
        Dim Module_Find As Boolean = False

        ' Builds the distinct list of names that have at least one enabled row of the da.dg.Ce()
        ' type, keeping the order of lista_nomi_alert. Names that repeat, or that have only other
        ' row types, are evaluated at most once.
        For Each nome As String In lista_nomi_alert
            For Each a As Alert In AlertList
                If a.ObjectTM = da.dg.Ce() And nome = a.Name And a.Enabled Then
                    If Not List_Alert.Contains(nome) Then
                        List_Alert.Add(nome)
                    End If
                End If
            Next
        Next

        Dim i As Integer

        ' Per-name state is reset here. i counts this name's rows seen so far, of any type, so the
        ' first row seeds row_true and later rows combine into it. row_true, email and trigger are
        ' not reset and carry over until a row of this name assigns them.
        For Each nome As String In List_Alert
            i = 0
            Module_Find = False
            triggerConcat = False
            Dim capped As Boolean = False
            nome_alert = nome

            Dim tabvar As New List(Of CommonLibrary.ITAssetTool.DataType.TabVar)
            tabvar = db.GetTabVar(da.dg.CF() & Computer.ComputerName, nome_alert)
            For Each a As Alert In AlertList
                Dim recurrence As Integer = 0
                ' An empty tabvar means no mail has been counted for this name on this computer,
                ' so recurrence stays 0 and the tabvar.Count > 0 guard below keeps it from
                ' capping. Example: a stored value of 3 with a.Recurrence of 3 gives 3 >= 3, so
                ' capped is set and the send block is skipped.
                If tabvar.Count > 0 Then
                    recurrence = CType(tabvar.Item(0).Value, Integer)
                End If

                ' And binds tighter than Or, so this reads Not Enabled Or (recurrence >=
                ' a.Recurrence And tabvar.Count > 0). Both sides are always evaluated, and the
                ' test applies only to rows named nome. It holds back the alert mail of this pass.
                If a.Name = nome AndAlso (Not CBool(a.Enabled) Or recurrence >= a.Recurrence And tabvar.Count > 0) Then capped = True
                If a.Name = nome Then
                    If a.ObjectTM = da.dg.Ce() Then
                        Dim triggerModule As Boolean = False
                        ' The query is split on spaces: the first word picks the field and the
                        ' second the test, and the rest is the expression. Example: for "F OP
                        ' [text]", value is "OP" at index 2, Right keeps 11 - 2 - 2 = 7
                        ' characters, " [text]", and Trim leaves "[text]".
                        Dim splitQuery() As String = a.Query.Split(" "c)
                        Dim index As Integer = a.Query.IndexOf(splitQuery(1))
                        Dim value As String = splitQuery(1)
                        Dim expression As String = Trim(Right(a.Query, a.Query.Length - index - value.Length))

                        ' Drops the first and last character, so the expression must be wrapped in
                        ' one delimiter on each side; "[text]" becomes "text". If the trimmed
                        ' expression has fewer than two characters, Remove throws.
                        expression = expression.Remove(0, 1)
                        expression = expression.Remove(expression.Length - 1)
                        Module_Find = True
                        ' The first query word selects which field is tested: NameOS here, then
                        ' BitOS, VersionOS and WindowsDir in the blocks below. A word matching
                        ' none of them, or a test word matching no Case, leaves triggerModule
                        ' False for this row.
                        If splitQuery(0) = da.dg.Cf Then

                            ' Bh and BI compare the whole field with the expression, ignoring
                            ' case. Bi and Br use the wildcard forms. Every test only ever sets
                            ' triggerModule to True, except the both-marker line in Br.
                            Select Case value
                                Case da.dg.Bh
                                    If OperatingSystem.NameOS.ToUpper = expression.ToUpper Then triggerModule = True
                                Case da.dg.BI
                                    If OperatingSystem.NameOS.ToUpper <> expression.ToUpper Then triggerModule = True
                                Case da.dg.Bi
                                    ' da.dg.Bj marks the wildcard side. A leading marker means a
                                    ' suffix match and a trailing one a prefix match; with both,
                                    ' the text may sit anywhere. The comparison is case-insensitive
                                    ' because both sides are uppercased.
                                    Dim expression2 As String = expression.ToUpper.Replace(da.dg.Bj, da.dg.A)
                                    If expression.StartsWith(da.dg.Bj) AndAlso OperatingSystem.NameOS.ToUpper.EndsWith(expression2) Then
                                        triggerModule = True
                                    End If
                                    If expression.EndsWith(da.dg.Bj) AndAlso OperatingSystem.NameOS.ToUpper.StartsWith(expression2) Then
                                        triggerModule = True
                                    End If
                                    If expression.StartsWith(da.dg.Bj) AndAlso expression.EndsWith(da.dg.Bj) AndAlso OperatingSystem.NameOS.ToUpper.Contains(expression2) Then triggerModule = True
                                Case da.dg.Br
                                    Dim expression2 As String = expression.ToUpper.Replace(da.dg.Bj, da.dg.A)
                                    If expression.StartsWith(da.dg.Bj) AndAlso Not OperatingSystem.NameOS.ToUpper.EndsWith(expression2) Then
                                        triggerModule = True
                                    End If
                                    If expression.EndsWith(da.dg.Bj) AndAlso Not OperatingSystem.NameOS.ToUpper.StartsWith(expression2) Then
                                        triggerModule = True
                                    End If
                                    If expression.StartsWith(da.dg.Bj) AndAlso expression.EndsWith(da.dg.Bj) Then triggerModule = Not OperatingSystem.NameOS.ToUpper.Contains(expression2)
                                    ' With no marker, Br falls back to plain inequality, whereas
                                    ' Bi with no marker never triggers.
                                    If Not expression.Contains(da.dg.Bj) AndAlso OperatingSystem.NameOS.ToUpper <> expression2 Then triggerModule = True
                            End Select

                        End If
                        If splitQuery(0) = da.dg.CG Then
                            Select Case value
                                Case da.dg.Bh
                                    If OperatingSystem.BitOS.ToUpper = expression.ToUpper Then triggerModule = True
                                Case da.dg.BI
                                    If OperatingSystem.BitOS.ToUpper <> expression.ToUpper Then triggerModule = True
                                Case da.dg.Bi
                                    Dim expression2 As String = expression.ToUpper.Replace(da.dg.Bj, da.dg.A)
                                    If expression.StartsWith(da.dg.Bj) AndAlso OperatingSystem.BitOS.ToUpper.EndsWith(expression2) Then
                                        triggerModule = True
                                    End If
                                    If expression.EndsWith(da.dg.Bj) AndAlso OperatingSystem.BitOS.ToUpper.StartsWith(expression2) Then
                                        triggerModule = True
                                    End If
                                    If expression.StartsWith(da.dg.Bj) AndAlso expression.EndsWith(da.dg.Bj) AndAlso OperatingSystem.BitOS.ToUpper.Contains(expression2) Then triggerModule = True
                                Case da.dg.Br
                                    Dim expression2 As String = expression.ToUpper.Replace(da.dg.Bj, da.dg.A)
                                    If expression.StartsWith(da.dg.Bj) AndAlso Not OperatingSystem.BitOS.ToUpper.EndsWith(expression2) Then
                                        triggerModule = True
                                    End If
                                    If expression.EndsWith(da.dg.Bj) AndAlso Not OperatingSystem.BitOS.ToUpper.StartsWith(expression2) Then
                                        triggerModule = True
                                    End If
                                    If expression.StartsWith(da.dg.Bj) AndAlso expression.EndsWith(da.dg.Bj) Then triggerModule = Not OperatingSystem.BitOS.ToUpper.Contains(expression2)
                                    If Not expression.Contains(da.dg.Bj) AndAlso OperatingSystem.BitOS.ToUpper <> expression2 Then triggerModule = True
                            End Select
                        End If
                        If splitQuery(0) = da.dg.Cg Then
                            Select Case value
                                Case da.dg.Bh
                                    If OperatingSystem.VersionOS.ToUpper = expression.ToUpper Then triggerModule = True
                                Case da.dg.BI
                                    If OperatingSystem.VersionOS.ToUpper <> expression.ToUpper Then triggerModule = True
                                Case da.dg.Bi
                                    Dim expression2 As String = expression.ToUpper.Replace(da.dg.Bj, da.dg.A)
                                    If expression.StartsWith(da.dg.Bj) AndAlso OperatingSystem.VersionOS.ToUpper.EndsWith(expression2) Then
                                        triggerModule = True
                                    End If
                                    If expression.EndsWith(da.dg.Bj) AndAlso OperatingSystem.VersionOS.ToUpper.StartsWith(expression2) Then
                                        triggerModule = True
                                    End If
                                    If expression.StartsWith(da.dg.Bj) AndAlso expression.EndsWith(da.dg.Bj) AndAlso OperatingSystem.VersionOS.ToUpper.Contains(expression2) Then triggerModule = True
                                Case da.dg.Br
                                    Dim expression2 As String = expression.ToUpper.Replace(da.dg.Bj, da.dg.A)
                                    If expression.StartsWith(da.dg.Bj) AndAlso Not OperatingSystem.VersionOS.ToUpper.EndsWith(expression2) Then
                                        triggerModule = True
                                    End If
                                    If expression.EndsWith(da.dg.Bj) AndAlso Not OperatingSystem.VersionOS.ToUpper.StartsWith(expression2) Then
                                        triggerModule = True
                                    End If
                                    If expression.StartsWith(da.dg.Bj) AndAlso expression.EndsWith(da.dg.Bj) Then triggerModule = Not OperatingSystem.VersionOS.ToUpper.Contains(expression2)
                                    If Not expression.Contains(da.dg.Bj) AndAlso OperatingSystem.VersionOS.ToUpper <> expression2 Then triggerModule = True
                            End Select
                        End If
                        If splitQuery(0) = da.dg.CH Then
                            Select Case value
                                Case da.dg.Bh
                                    If OperatingSystem.WindowsDir.ToUpper = expression.ToUpper Then triggerModule = True
                                Case da.dg.BI
                                    If OperatingSystem.WindowsDir.ToUpper <> expression.ToUpper Then triggerModule = True
                                Case da.dg.Bi
                                    Dim expression2 As String = expression.ToUpper.Replace(da.dg.Bj, da.dg.A)
                                    If expression.StartsWith(da.dg.Bj) AndAlso OperatingSystem.WindowsDir.ToUpper.EndsWith(expression2) Then
                                        triggerModule = True
                                    End If
                                    If expression.EndsWith(da.dg.Bj) AndAlso OperatingSystem.WindowsDir.ToUpper.StartsWith(expression2) Then
                                        triggerModule = True
                                    End If
                                    If expression.StartsWith(da.dg.Bj) AndAlso expression.EndsWith(da.dg.Bj) AndAlso OperatingSystem.WindowsDir.ToUpper.Contains(expression2) Then triggerModule = True
                                Case da.dg.Br
                                    Dim expression2 As String = expression.ToUpper.Replace(da.dg.Bj, da.dg.A)
                                    If expression.StartsWith(da.dg.Bj) AndAlso Not OperatingSystem.WindowsDir.ToUpper.EndsWith(expression2) Then
                                        triggerModule = True
                                    End If
                                    If expression.EndsWith(da.dg.Bj) AndAlso Not OperatingSystem.WindowsDir.ToUpper.StartsWith(expression2) Then
                                        triggerModule = True
                                    End If
                                    If expression.StartsWith(da.dg.Bj) AndAlso expression.EndsWith(da.dg.Bj) Then triggerModule = Not OperatingSystem.WindowsDir.ToUpper.Contains(expression2)
                                    If Not expression.Contains(da.dg.Bj) AndAlso OperatingSystem.WindowsDir.ToUpper <> expression2 Then triggerModule = True
                            End Select
                        End If

                        ' The first row of a name seeds row_true with its own result, sets
                        ' triggerConcat regardless of whether it matched, and supplies the
                        ' address.
                        If i = 0 Then
                            row_true = triggerModule
                            triggerConcat = True
                            email = a.Email
                        Else
                            ' email is replaced on the first row and when a combining branch runs, so the address
                            ' used is the one from the last row that changed the result.
                            If a.Concatenation = da.dg.Bq() Then
                                ' For the da.dg.Bq() connective, the result acts as an AND: any
                                ' disagreement between row_true and this row forces False, and two
                                ' Trues stay True. Example: True then False gives False, and False
                                ' then True also stays False.
                                If row_true = False And triggerModule = True Then
                                    row_true = False
                                    email = a.Email
                                End If
                                If row_true = True And triggerModule = False Then
                                    row_true = False
                                    email = a.Email
                                End If

                            Else
                                ' Any other connective acts as an OR: a matching row sets
                                ' row_true, and a non-matching row leaves it unchanged.
                                If triggerModule = True Then
                                    row_true = True
                                    email = a.Email
                                End If
                            End If
                        End If

                    ElseIf a.ObjectTM = da.dg.BQ() Then
                        ' triggerConcat is set by a first row of the da.dg.Ce() type and here by
                        ' a later row that matches; it is reset for each name. The recovery
                        ' notice at the end depends on it.
                        trigger = VerificaAlertComputer(a, Computer)
                        ' Module_Find is set by rows of the da.dg.Ce() type and cleared by rows of
                        ' this type, so the alert mail needs the last of these rows for the name
                        ' to be of the da.dg.Ce() type.
                        Module_Find = False
                        ' Unlike the branch above, this row always replaces the address, whether
                        ' or not it matched.
                        email = a.Email
                        ' A first row of this type seeds row_true but leaves triggerConcat False
                        ' from the reset, unlike a first row of the da.dg.Ce() type.
                        If i = 0 Then
                            row_true = trigger
                        Else
                            ' When this row matches: under da.dg.Bq(), row_true and triggerConcat
                            ' change only if row_true is already True; otherwise both are set
                            ' True. When it does not match: da.dg.Bq() clears row_true, and
                            ' triggerConcat is cleared for any connective.
                            If trigger = True Then
                                If a.Concatenation = da.dg.Bq() Then

                                    If row_true = True And trigger = True Then
                                        row_true = True
                                        triggerConcat = True
                                    End If
                                Else
                                    row_true = True
                                    triggerConcat = True
                                End If
                            Else
                                If a.Concatenation = da.dg.Bq() Then row_true = False
                                triggerConcat = False
                            End If
                        End If
                    End If
                    i = i + 1

                End If

            Next
            ' This reads the marker of an earlier alert for this name, computer and OS. Only its
            ' count is used, to avoid writing the marker twice.
            Dim user_used As List(Of CommonLibrary.ITAssetTool.DataType.TabVar) = db.GetTabVar(da.dg.Bt(), id_computer, nome_alert & da.dg.BU() & OperatingSystem.Id)
            ' The alert goes out only when the combined result is True, the deciding row was an
            ' OS-field row, and the mail counter has not reached the row's recurrence limit.
            If row_true = True And Module_Find = True And Not capped Then
                Console.WriteLine(Now & da.dg.Bu() & nome_alert)
                Dim Expression As String = da.dg.A()
                For Each a As Alert In AlertList
                    If nome_alert = a.Name Then
                        ' Rebuilds the rule text for the mail body from every row of this name, of
                        ' any type, in AlertList order. Each row adds its connective when present,
                        ' then its type and query, and each piece is preceded by da.dg.h().
                        If a.Concatenation.Length > 0 Then
                            Expression = Expression + da.dg.h() & a.Concatenation
                        End If
                        Expression = Expression + da.dg.h() & a.ObjectTM & da.dg.BV() & a.Query

                    End If
                Next
                ' The body combines the computer name, the rule text and the last user reported by
                ' db for this computer.
                Dim body As String = da.dg.Ch() & Computer.ComputerName & da.dg.bB & Expression & da.dg.bb & db.Get_Last_User_Used_a_Computer(id_computer)

                Send_Mail(email, da.dg.BX & nome_alert, body)
                ' The marker is created on the first alert and left alone on later ones. It is
                ' what allows a recovery mail on a later run.
                If user_used.Count = 0 Then
                    db.AddTabVar(da.dg.Bt(), id_computer, nome_alert & da.dg.BU & OperatingSystem.Id)
                End If
                Console.WriteLine(Now & da.dg.Bx)
                Dim tabvar2 As New List(Of CommonLibrary.ITAssetTool.DataType.TabVar)
                ' The counter is re-read and stored as da.dg.BZ on the first send, then raised by
                ' 1 on each later send. This stored value is what the recurrence cap compares
                ' against on the next run.
                tabvar2 = db.GetTabVar(da.dg.CF() & Computer.ComputerName, nome_alert)
                If tabvar2.Count = 0 Then
                    db.AddTabVar(da.dg.CF & Computer.ComputerName, nome_alert, da.dg.BZ)
                Else
                    db.UpdateTabVar(da.dg.CF() & Computer.ComputerName, nome_alert, CDbl(tabvar2.Item(0).Value) + 1)
                End If


            End If
            ' db.GetAlert looks up alert records for this name; only the first result's Recover
            ' flag decides whether a recovery notice is possible.
            Dim alert_temp As List(Of Alert) = db.GetAlert(da.dg.Bz() & nome_alert & da.dg.ab)
            If alert_temp.Count > 0 Then
                If alert_temp.Item(0).Recover Then
                    Dim alert_used_temp As List(Of CommonLibrary.ITAssetTool.DataType.TabVar) = db.GetTabVar(da.dg.Bt(), id_computer, nome_alert & da.dg.BU() & OperatingSystem.Id)
                    ' A recovery needs the marker from an earlier alert, a False combined result,
                    ' and triggerConcat True. An alert send needs row_true True, so an alert and a
                    ' recovery never go out for the same name in one pass. The capped flag does
                    ' not block a recovery.
                    If alert_used_temp.Count > 0 And row_true = False And triggerConcat = True Then
                        Dim Expression As String = da.dg.A()
                        For Each a As Alert In AlertList
                            If nome_alert = a.Name Then
                                If a.Concatenation.Length > 0 Then
                                    Expression = Expression + da.dg.h() & a.Concatenation
                                End If
                                Expression = Expression + da.dg.h() & a.ObjectTM & da.dg.BV() & a.Query

                            End If
                        Next

                        Dim body As String = da.dg.bA() & Computer.ComputerName & da.dg.ba & nome_alert & da.dg.bB() & Expression & da.dg.bb & db.Get_Last_User_Used_a_Computer(id_computer)
                        Send_Mail(email, da.dg.bC & nome_alert, body)
                        ' Removing the marker means another recovery mail needs a new alert first.
                        ' The mail counter under da.dg.CF() is not touched, so the recurrence cap
                        ' still counts earlier sends.
                        db.RemoveTabVar(da.dg.Bt(), id_computer, nome_alert & da.dg.BU() & OperatingSystem.Id)
                    End If
                End If
            End If
        Next

    End Sub


End Module
