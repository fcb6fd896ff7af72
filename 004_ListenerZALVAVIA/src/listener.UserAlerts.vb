' Checks a user and a computer against the enabled alert groups named in the input and emails a
' notice or a recovery message for each group. AlertUser reads the shared fields AlertList and db.
' For each group it evaluates every alert with that name: user alerts are parsed from their Query
' and matched against the user's Username, Domain or IP, and computer alerts go through
' VerificaAlertComputer. Results are combined in list order as AND or OR according to
' Concatenation. State kept in TabVar through db ties the calls together: a per-user marker
' decides when a recovery mail is due, and a per-computer counter stops a group once its
' Recurrence is reached.
Imports System.Data.SqlClient
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Security.Cryptography
Imports System.ServiceProcess
Imports System.Timers
Imports ListenerZALVAVIA.Base
Imports ListenerZALVAVIA.ExcelMain
Imports System.Net.Mail
Imports Microsoft.SqlServer
Imports System.Diagnostics.Eventing.Reader
Imports CommonLibrary
Imports CommonLibrary.ITAssetTool.ScanAlg01
Imports CommonLibrary.ITAssetTool.DataType
Imports CommonLibrary.ITAssetTool.Util
Imports CommonLibrary.ITAssetTool.DBManager
Imports CommonLibrary.ITAssetTool.LdapManager
Imports System.Management
Imports System.Security.Cryptography.X509Certificates


Partial Module listener

    ''' <summary>
    ''' Database used for TabVar counters and markers, alert lookup and the last user of a computer;
    ''' AlertUser calls it directly, so it must be assigned before the first call.
    ''' </summary>
    Public db As Database
    ''' <summary>
    ''' In-memory alert definitions, scanned in full several times per group; a group is every entry
    ''' sharing one Name. If it is Nothing, the first For Each in AlertUser throws.
    ''' </summary>
    Public AlertList As List(Of Alert)


#Region "Alert e Notifiche"
    ''' <summary>
    ''' id_computer keys the per-user markers and the last-user lookup, while Computer.ComputerName
    ''' keys the per-group counters.
    ''' </summary>
    Private Sub AlertUser(lista_nomi_alert As List(Of String), UsersZALVAVIA As ZALVAVIAUser, Computer As Computer, id_computer As Integer)


        ' Each evaluated alert overwrites email, so the last evaluated alert of a group supplies
        ' the recipient for both the notice and the recovery mail.
        Dim email As String = da.dg.A()

        Dim notice_list As String = da.dg.A()
        ' Keeps each input name once, and only if some enabled alert with that name has ObjectTM
        ' da.dg.bi; input [A, A, B] where only A has such an entry gives [A].
        Dim user_alert_names As New List(Of String)
        For Each nome In lista_nomi_alert
            For Each alertt In AlertList
                If alertt.ObjectTM = da.dg.bi And nome = alertt.Name And alertt.Enabled Then
                    If Not user_alert_names.Contains(nome) Then
                        user_alert_names.Add(nome)
                    End If
                End If
            Next
        Next

        Dim result_alert As Boolean = False
        Dim result_notice As Boolean = False
        Dim calculate_notice As Boolean = False
        Dim alert_message As String = da.dg.A()
        notice_list = da.dg.A()
        ' Becomes True once an alert of kind da.dg.bj is evaluated in the group; the notice
        ' requires it, so a group with no evaluated alert of that kind sends no notice.
        Dim SkipNotification As Boolean = False
        For Each nome In user_alert_names
            Dim countAlertForGroup As Integer = 0
            notice_list = nome
            SkipNotification = False
            calculate_notice = False
            Dim lista_tabvar As New List(Of TabVar)
            ' Counter row for this computer and group; its Value counts notices sent so far and is
            ' raised after each notice.
            lista_tabvar = db.GetTabVar(da.dg.bJ & Computer.ComputerName, notice_list, Nothing, Nothing, da.dg.A())

            For Each avv In AlertList
                Dim Verificacount As Integer = 0
                If lista_tabvar.Count > 0 Then
                    ' Only the first row is read; with no row the count stays 0 and the Recurrence
                    ' test below does not apply.
                    Verificacount = lista_tabvar(0).Value
                End If
                ' And binds tighter than Or. Any disabled alert of this group, or a counter that
                ' has reached Recurrence, ends the group's evaluation with result_notice False.
                If avv.Name = nome And (Not CBool(avv.Enabled) Or Verificacount >= avv.Recurrence And lista_tabvar.Count > 0) Then

                    result_notice = False

                    Exit For

                End If
                If avv.Name = nome Then


                    If avv.ObjectTM = da.dg.bj Then
                        Dim result_query As Boolean = False

                        ' The first word of Query picks the user field (da.dg.bK Username,
                        ' da.dg.bk Domain, da.dg.bL IP) and the second word is the operator; Query
                        ' needs at least two space-separated words, or stringparola(1) raises.
                        Dim stringparola = avv.Query.Split(" ")
                        Dim indice_where = avv.Query.IndexOf(stringparola(1))
                        Dim nome_campo = stringparola(1)
                        ' Takes the text after the operator word. For Query "W OP 'abc'" (length
                        ' 10), indice_where is 2, so Right keeps 10-2-2=6 chars, " 'abc'", which
                        ' Trim makes "'abc'"; the next two lines drop its first and last char to
                        ' give "abc".
                        Dim afterwhere = Trim(Right(avv.Query, avv.Query.Length - indice_where - nome_campo.Length))
                        ' The trimmed value needs at least two characters, or Remove raises.
                        afterwhere = afterwhere.Remove(0, 1)
                        afterwhere = afterwhere.Remove(afterwhere.Length - 1)
                        SkipNotification = True

                        ' Both sides go through ToUpper, so matches ignore case; an unrecognised
                        ' field word or operator leaves result_query False.
                        If stringparola(0) = da.dg.bK Then
                            ' da.dg.Bh is exact equality and da.dg.BI is inequality, for each of
                            ' the three fields.
                            If nome_campo = da.dg.Bh Then
                                If UsersZALVAVIA.Username.ToUpper = afterwhere.ToUpper Then
                                    result_query = True
                                End If
                            ElseIf nome_campo = da.dg.BI Then
                                If UsersZALVAVIA.Username.ToUpper <> afterwhere.ToUpper Then
                                    result_query = True
                                End If
                            ElseIf nome_campo = da.dg.Bi Then

                                ' The marker da.dg.Bj makes a wildcard. A leading marker tests the
                                ' end of the value and a trailing one tests the start. With no
                                ' marker this operator never matches, and with markers at both
                                ' ends the text may sit anywhere.
                                Dim nottt = afterwhere.ToUpper.Replace(da.dg.Bj, da.dg.A)
                                If afterwhere.StartsWith(da.dg.Bj) AndAlso UsersZALVAVIA.Username.ToUpper.EndsWith(nottt) Then
                                    result_query = True
                                End If
                                If afterwhere.ToUpper.EndsWith(da.dg.Bj) AndAlso UsersZALVAVIA.Username.ToUpper.StartsWith(nottt) Then
                                    result_query = True
                                End If
                                If afterwhere.StartsWith(da.dg.Bj) AndAlso afterwhere.ToUpper.EndsWith(da.dg.Bj) AndAlso UsersZALVAVIA.Username.ToUpper.Contains(nottt) Then result_query = True

                            ElseIf nome_campo = da.dg.Br Then

                                Dim nottt = afterwhere.ToUpper.Replace(da.dg.Bj, da.dg.A)
                                If afterwhere.StartsWith(da.dg.Bj) AndAlso Not UsersZALVAVIA.Username.ToUpper.EndsWith(nottt) Then
                                    result_query = True
                                End If
                                If afterwhere.EndsWith(da.dg.Bj) AndAlso Not UsersZALVAVIA.Username.ToUpper.StartsWith(nottt) Then
                                    result_query = True
                                End If
                                If afterwhere.StartsWith(da.dg.Bj) AndAlso afterwhere.EndsWith(da.dg.Bj) Then result_query = Not UsersZALVAVIA.Username.ToUpper.Contains(nottt)
                                If Not afterwhere.Contains(da.dg.Bj) AndAlso UsersZALVAVIA.Username.ToUpper <> nottt Then
                                    result_query = True
                                End If


                            End If
                        End If
                        ' Same four operators, applied to Domain.
                        If stringparola(0) = da.dg.bk Then
                            If nome_campo = da.dg.Bh Then
                                If UsersZALVAVIA.Domain.ToUpper = afterwhere.ToUpper Then
                                    result_query = True
                                End If
                            ElseIf nome_campo = da.dg.BI Then
                                If UsersZALVAVIA.Domain.ToUpper <> afterwhere.ToUpper Then
                                    result_query = True
                                End If
                            ElseIf nome_campo = da.dg.Bi Then

                                Dim nottt = afterwhere.ToUpper.Replace(da.dg.Bj, da.dg.A)
                                If afterwhere.StartsWith(da.dg.Bj) AndAlso UsersZALVAVIA.Domain.ToUpper.EndsWith(nottt) Then
                                    result_query = True
                                End If
                                If afterwhere.ToUpper.EndsWith(da.dg.Bj) AndAlso UsersZALVAVIA.Domain.ToUpper.StartsWith(nottt) Then
                                    result_query = True
                                End If
                                If afterwhere.StartsWith(da.dg.Bj) AndAlso afterwhere.ToUpper.EndsWith(da.dg.Bj) AndAlso UsersZALVAVIA.Domain.ToUpper.Contains(nottt) Then result_query = True

                            ElseIf nome_campo = da.dg.Br Then

                                Dim nottt = afterwhere.ToUpper.Replace(da.dg.Bj, da.dg.A)
                                If afterwhere.StartsWith(da.dg.Bj) AndAlso Not UsersZALVAVIA.Domain.ToUpper.EndsWith(nottt) Then
                                    result_query = True
                                End If
                                If afterwhere.EndsWith(da.dg.Bj) AndAlso Not UsersZALVAVIA.Domain.ToUpper.StartsWith(nottt) Then
                                    result_query = True
                                End If
                                If afterwhere.StartsWith(da.dg.Bj) AndAlso afterwhere.EndsWith(da.dg.Bj) Then result_query = Not UsersZALVAVIA.Domain.ToUpper.Contains(nottt)
                                If Not afterwhere.Contains(da.dg.Bj) AndAlso UsersZALVAVIA.Domain.ToUpper <> nottt Then
                                    result_query = True
                                End If

                            End If
                        End If
                        ' Same four operators, applied to IP.
                        If stringparola(0) = da.dg.bL Then
                            If nome_campo = da.dg.Bh Then
                                If UsersZALVAVIA.IP.ToUpper = afterwhere.ToUpper Then
                                    result_query = True
                                End If
                            ElseIf nome_campo = da.dg.BI Then
                                If UsersZALVAVIA.IP.ToUpper <> afterwhere.ToUpper Then
                                    result_query = True
                                End If
                            ElseIf nome_campo = da.dg.Bi Then

                                Dim nottt = afterwhere.ToUpper.Replace(da.dg.Bj, da.dg.A)
                                If afterwhere.StartsWith(da.dg.Bj) AndAlso UsersZALVAVIA.IP.ToUpper.EndsWith(nottt) Then
                                    result_query = True
                                End If
                                If afterwhere.ToUpper.EndsWith(da.dg.Bj) AndAlso UsersZALVAVIA.IP.ToUpper.StartsWith(nottt) Then
                                    result_query = True
                                End If
                                If afterwhere.StartsWith(da.dg.Bj) AndAlso afterwhere.ToUpper.EndsWith(da.dg.Bj) AndAlso UsersZALVAVIA.IP.ToUpper.Contains(nottt) Then result_query = True

                            ElseIf nome_campo = da.dg.Br Then

                                Dim nottt = afterwhere.ToUpper.Replace(da.dg.Bj, da.dg.A)
                                If afterwhere.StartsWith(da.dg.Bj) AndAlso Not UsersZALVAVIA.IP.ToUpper.EndsWith(nottt) Then
                                    result_query = True
                                End If
                                If afterwhere.EndsWith(da.dg.Bj) AndAlso Not UsersZALVAVIA.IP.ToUpper.StartsWith(nottt) Then
                                    result_query = True
                                End If
                                If afterwhere.StartsWith(da.dg.Bj) AndAlso afterwhere.EndsWith(da.dg.Bj) Then result_query = Not UsersZALVAVIA.IP.ToUpper.Contains(nottt)
                                If Not afterwhere.Contains(da.dg.Bj) AndAlso UsersZALVAVIA.IP.ToUpper <> nottt Then
                                    result_query = True
                                End If

                            End If

                        End If


                        email = avv.Email
                        ' The first alert of the group sets the result and later alerts combine
                        ' into it. result_notice is not reset between groups; calculate_notice
                        ' starts False for each group and is set by a first alert of this kind.
                        If countAlertForGroup = 0 Then
                            result_notice = result_query
                            calculate_notice = True
                        Else
                            ' Under da.dg.Bq the two tests keep result_notice True only when it
                            ' and result_query are both True, an AND; any other Concatenation
                            ' gives an OR. Prior True and current False yields False under
                            ' da.dg.Bq and True otherwise.
                            If avv.Concatenation = da.dg.Bq Then
                                If Not result_notice And result_query Then
                                    result_notice = False
                                End If

                                If result_notice And Not result_query Then
                                    result_notice = False
                                End If
                            Else
                                If result_notice Or result_query Then
                                    result_notice = True
                                End If
                            End If
                        End If

                    ElseIf avv.ObjectTM = da.dg.BQ Then


                        ' result_alert is declared outside the group loop, so it keeps the last
                        ' computer result across groups.
                        result_alert = VerificaAlertComputer(avv, Computer)
                        email = avv.Email
                        ' A later computer alert that does not match clears result_notice under
                        ' da.dg.Bq, and calculate_notice always. A later computer alert sets
                        ' calculate_notice only when it matches.
                        If countAlertForGroup = 0 Then
                            result_notice = result_alert
                        ElseIf result_alert Then

                            If avv.Concatenation = da.dg.Bq Then
                                If (result_notice And result_alert) Then

                                    result_notice = True
                                    calculate_notice = True
                                End If

                            Else
                                result_notice = True
                                calculate_notice = True


                            End If
                        Else
                            If avv.Concatenation = da.dg.Bq Then result_notice = False
                            calculate_notice = False


                        End If


                    End If

                    ' Counts every entry of the group that got past the exit test, including one
                    ' of neither kind, so the next entry is treated as a later one.
                    countAlertForGroup += 1

                End If
            Next

            Dim lista_tab_notice_user As List(Of TabVar)
            ' Per-user marker keyed by id_computer and the group name joined to Username by
            ' da.dg.BU; its presence means a notice was sent and no recovery mail has followed
            ' yet.
            lista_tab_notice_user = db.GetTabVar(da.dg.Bt, id_computer, notice_list & da.dg.BU & UsersZALVAVIA.Username, Nothing, da.dg.A())
            '--------------------NOTIFICA--------------------

            If result_notice And SkipNotification Then


                Console.WriteLine(Now & da.dg.Bu & notice_list)
                alert_message = da.dg.A()
                ' The message lists every alert of the group, including disabled and unevaluated
                ' ones. Each is preceded by da.dg.h(), shows its Concatenation when non-empty,
                ' then ObjectTM, da.dg.BV and Query.
                For Each av In AlertList
                    If notice_list = av.Name Then
                        If av.Concatenation.Length > 0 Then
                            alert_message = alert_message & da.dg.h() & av.Concatenation

                        End If
                        alert_message = alert_message & da.dg.h() & av.ObjectTM & da.dg.BV & av.Query
                    End If

                Next
                ' Body carries the computer name, the rule text and the last user recorded for the
                ' computer.
                Dim Message_Notice As String = da.dg.bl & Computer.ComputerName & da.dg.bB & alert_message & da.dg.bb & db.Get_Last_User_Used_a_Computer(id_computer)


                'Notifica l'utente
                Send_Mail(email, da.dg.BX & notice_list, Message_Notice)

                ' Checked against the list read before the notice, so repeated notices keep a
                ' single marker.
                If lista_tab_notice_user.Count = 0 Then

                    db.AddTabVar(da.dg.Bt, id_computer, notice_list & da.dg.BU & UsersZALVAVIA.Username)

                End If
                Console.WriteLine(Now & da.dg.Bx)

                ' The counter is per computer and group and shared by all users. The first notice
                ' creates it with da.dg.BZ and later notices add 1 to the stored Value. Once it
                ' reaches Recurrence, the exit test at the top of the group ends evaluation on
                ' that computer.
                If db.AlreadyExist(TableList.TabVar, da.dg.bM & EscapeLiteral(Computer.ComputerName) & da.dg.By & notice_list & da.dg.ab, Nothing, Nothing) = 0 Then

                    db.AddTabVar(da.dg.bJ & Computer.ComputerName, notice_list, da.dg.BZ)
                Else
                    Dim lista_tabvar_count As New List(Of TabVar)
                    ' Re-reads the row so the increment starts from the stored value.
                    lista_tabvar_count = db.GetTabVar(da.dg.bJ & Computer.ComputerName, notice_list, Nothing, Nothing, da.dg.A())

                    db.UpdateTabVar(da.dg.bJ & Computer.ComputerName, notice_list, lista_tabvar_count(0).Value + 1, da.dg.A())

                End If
            End If
            '------------------FINE NOTIFICA-------------------
            '---------------INVIO ALLERT---------------------

            Dim SelectAlert As List(Of Alert)
            ' Only the first returned definition's Recover flag decides whether recovery mails are
            ' sent for this group.
            SelectAlert = db.GetAlert(da.dg.Bz & notice_list & da.dg.ab)


            If SelectAlert.Count > 0 Then
                If SelectAlert(0).Recover Then


                    ' Recovery needs a notice marker, no current match, and calculate_notice:
                    ' a first alert of the user kind, or a later computer alert that matched.
                    ' Repeat notices suppressed by the counter are not undone here.
                    If db.GetTabVar(da.dg.Bt, id_computer, notice_list & da.dg.BU & UsersZALVAVIA.Username, Nothing, da.dg.A()).Count > 0 And Not result_notice And calculate_notice Then


                        alert_message = da.dg.A()

                        For Each av In AlertList
                            If notice_list = av.Name Then
                                If av.Concatenation.Length > 0 Then
                                    alert_message = alert_message & da.dg.h() & av.Concatenation
                                End If

                                alert_message = alert_message & da.dg.h() & av.ObjectTM & da.dg.BV & av.Query
                            End If
                        Next


                        ' Recovery body carries the computer name, the group name, the rule text
                        ' and the last user of the computer.
                        Dim alert_message2 As String = da.dg.bA & Computer.ComputerName & da.dg.ba & notice_list & da.dg.bm & alert_message & da.dg.bb & db.Get_Last_User_Used_a_Computer(id_computer)


                        Send_Mail(email, da.dg.bC & notice_list, alert_message2)
                        ' Removing the marker makes recovery one-shot: another recovery mail needs
                        ' a new notice first.
                        db.RemoveTabVar(da.dg.Bt, id_computer, notice_list & da.dg.BU & UsersZALVAVIA.Username)
                        '--------------------------

                    End If
                End If
            End If

            '------------------INVIO ALLERT-------------------

        Next

    End Sub
#End Region


End Module
