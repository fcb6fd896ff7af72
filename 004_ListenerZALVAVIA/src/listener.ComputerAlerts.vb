' Evaluates named alert rules against one computer's inventory record. It emails a notice when a
' rule's conditions hold, and a recovery notice when a rule raised earlier stops holding.
' AlertComputer reads rule rows from the module-level AlertList: each row carries one field,
' operator and value condition, and rows that share a Name form one rule, combined left to right
' by their Concatenation. State lives in db TabVar records. An "alert_c_" plus computer-name
' counter records notices sent per rule and stops mail once it reaches the row's Recurrence. A
' "total_alert_c_" marker keyed by computer id shows the rule is open. Mail goes through
' Send_Mail, and the rule's Recover flag comes from db.GetAlert.
Imports System.Data.SqlClient
Imports System.DirectoryServices
Imports System.Net.Mail

Partial Module listener


    ''' <summary>
    ''' Runs each requested rule for one computer and returns nothing; it acts only through mail and
    ''' db writes. lista_nomi_alert holds rule names, and Computer supplies the tested fields and
    ''' the name used in counter keys. id_computer keys the open marker and the last-user lookup.
    ''' </summary>
    Private Sub AlertComputer(lista_nomi_alert As List(Of String), Computer As CommonLibrary.ITAssetTool.DataType.Computer, id_computer As Integer)
        Dim ind_a As String = ""
        Dim mail_a As String = ""
        ' Keeps each requested name once, and only when AlertList has an enabled row for it whose
        ' ObjectTM is Computer. Names with no such row are dropped, and a name listed twice is
        ' still evaluated once per call.
        Dim lista_nomi_alert_verifica As New List(Of String)
        For Each n_a In lista_nomi_alert
            For Each a In AlertList
                If a.ObjectTM = "Computer" And n_a = a.Name And a.Enabled And a.Enabled = True Then
                    If Not lista_nomi_alert_verifica.Contains(n_a) Then
                        lista_nomi_alert_verifica.Add(n_a)
                    End If
                End If
            Next
        Next
        ' check, var_to_rem and query are declared outside the rule loop, so they carry over
        ' between rules. The first row of each rule overwrites check, and query is only rebuilt
        ' when a rule fires.
        Dim check As Boolean = False
        Dim var_to_rem As Boolean = False
        Dim query As String = ""
        ' Each verified rule is evaluated on its own. ind_a and nome_alert hold the same name, and
        ' both appear in the TabVar keys.
        For Each nome_alert In lista_nomi_alert_verifica
            Dim i As Integer = 0
            ind_a = nome_alert
            Dim alert_found As Boolean = False
            Dim capped As Boolean = False
            ' Reads the counter of notices already sent for this rule on this computer. The list
            ' is empty until the rule has fired once here, and only its first entry is used.
            Dim t_v = db.GetTabVar("alert_c_" & Computer.ComputerName, ind_a, Nothing, Nothing, "")
            ' Walks all of AlertList, including rows of other rules and other ObjectTM values, so
            ' row order in the list sets the order in which this rule's conditions are combined.
            For Each a In AlertList

                ' c_r stays 0 when no counter exists. In the test below, And binds tighter than
                ' Or, so the Count guard applies only to the Recurrence comparison, and a disabled
                ' row caps the rule even with no counter.
                Dim c_r As Integer = 0
                If t_v.Count > 0 Then
                    c_r = t_v(0).Value
                End If
                ' A row of this alert that is disabled, or whose Recurrence a counter has reached,
                ' marks the alert as capped; check is cleared after all of its rows are read.
                If a.Name = nome_alert And (a.Enabled = False Or c_r >= a.Recurrence And t_v.Count > 0) Then
                    capped = True
                End If


                ' Each row of the rule is one condition. boo_chek starts False and a field block
                ' below sets it only on a match, so an unknown field name, or an operator not
                ' handled for that field, counts as a failed condition.
                If a.Name = nome_alert Then
                    Dim boo_chek As Boolean = False
                    ' The query is split on single spaces: the first token names the field and the
                    ' second is the operator. It must hold at least two tokens, or the index into
                    ' lista_parametri throws.
                    Dim lista_parametri = a.Query.Split(" ")
                    Dim pos As Integer = a.Query.IndexOf(lista_parametri(1))
                    Dim sconj As String = lista_parametri(1)
                    ' Example: for "Name = 'PC01'" (13 characters) pos is 5, and Right keeps the
                    ' last 13-5-1 = 7 characters, " 'PC01'". Trim gives "'PC01'", and the two
                    ' Removes below strip the first and last character to leave PC01. IndexOf
                    ' finds the first occurrence of the operator text anywhere in the query.
                    Dim v_a As String = Trim(Right(a.Query, a.Query.Length - pos - sconj.Length))
                    ' The value must have at least two characters after trimming; a shorter value
                    ' makes one of these Removes throw.
                    v_a = v_a.Remove(0, 1)
                    v_a = v_a.Remove(v_a.Length - 1)
                    ' Set for every rule that has a row here; a notice is only sent when it is
                    ' True.
                    alert_found = True
                    ' Only =, <>, Start and NotStart are handled for Name, so an ordering operator
                    ' such as > leaves the condition False.
                    If lista_parametri(0) = "Name" Then
                        ' Text fields compare case-insensitively for = and <>. Start uses % as a
                        ' wildcard. A leading % tests the end of the field and a trailing % tests
                        ' the start. "%X%" matches wherever X appears in the field. Start with no %
                        ' never matches.
                        Select Case sconj
                            Case "="
                                If Computer.ComputerName.ToUpper = v_a.ToUpper Then
                                    boo_chek = True
                                End If
                            Case "<>"
                                If Computer.ComputerName.ToUpper <> v_a.ToUpper Then
                                    boo_chek = True
                                End If
                            Case "Start"
                                ' Every % is removed, including any in the middle, so "%PC%" tests
                                ' for PC. Both sides of each comparison are upper-cased.
                                Dim v_c As String = v_a.ToUpper.Replace("%", "")
                                If v_a.ToUpper.StartsWith("%") Then
                                    If Computer.ComputerName.ToUpper.EndsWith(v_c) Then
                                        boo_chek = True
                                    End If
                                End If
                                If v_a.ToUpper.EndsWith("%") Then
                                    If Computer.ComputerName.ToUpper.StartsWith(v_c) Then
                                        boo_chek = True
                                    End If
                                End If
                                ' For "%X%" both edge tests above also run, but Contains already
                                ' covers them. Example: LAB-PC-01 with "%PC%" fails EndsWith and
                                ' StartsWith of PC and passes here, so boo_chek is True.
                                If v_a.StartsWith("%") AndAlso v_a.EndsWith("%") AndAlso Computer.ComputerName.ToUpper.Contains(v_c) Then boo_chek = True
                            ' NotStart is true if any applicable test fails to match. For "%X%"
                            ' that is "does not hold X". With no %, it is plain inequality against
                            ' the value.
                            Case "NotStart"
                                Dim v_c As String = v_a.ToUpper.Replace("%", "")
                                If v_a.ToUpper.StartsWith("%") Then
                                    If Not Computer.ComputerName.ToUpper.EndsWith(v_c) Then
                                        boo_chek = True
                                    End If
                                End If
                                If v_a.ToUpper.EndsWith("%") Then
                                    If Not Computer.ComputerName.ToUpper.StartsWith(v_c) Then
                                        boo_chek = True
                                    End If
                                End If
                                ' With no %, v_c equals v_a upper-cased, so this is a
                                ' case-insensitive inequality, giving the same result as <>.
                                If Not v_a.Contains("%") Then
                                    If Computer.ComputerName.ToUpper <> v_c Then
                                        boo_chek = True
                                    End If
                                End If
                                ' This assignment replaces whatever the two edge tests set.
                                ' Example: PC-LAB with "%PC%" does not end with PC, so the first
                                ' test sets True, but it contains PC, so the final result is
                                ' False.
                                If v_a.StartsWith("%") AndAlso v_a.EndsWith("%") Then boo_chek = Not Computer.ComputerName.ToUpper.Contains(v_c)
                        End Select
                    End If
                    ' Manufacturer, Model, SystemType, WinFirewall, Antivirus and Enable below
                    ' repeat the Name rules on their own field, with the same four operators and
                    ' the same % handling.
                    If lista_parametri(0) = "Manufacturer" Then
                        Select Case sconj
                            Case "="
                                If Computer.Manufacturer.ToUpper = v_a.ToUpper Then
                                    boo_chek = True
                                End If
                            Case "<>"
                                If Computer.Manufacturer.ToUpper <> v_a.ToUpper Then
                                    boo_chek = True
                                End If
                            Case "Start"
                                Dim v_c As String = v_a.ToUpper.Replace("%", "")
                                If v_a.ToUpper.StartsWith("%") Then
                                    If Computer.Manufacturer.ToUpper.EndsWith(v_c) Then
                                        boo_chek = True
                                    End If
                                End If
                                If v_a.EndsWith("%") Then
                                    If Computer.Manufacturer.ToUpper.StartsWith(v_c) Then
                                        boo_chek = True
                                    End If
                                End If
                                If v_a.StartsWith("%") AndAlso v_a.EndsWith("%") AndAlso Computer.Manufacturer.ToUpper.Contains(v_c) Then boo_chek = True
                            Case "NotStart"
                                Dim v_c As String = v_a.ToUpper.Replace("%", "")
                                If v_a.ToUpper.StartsWith("%") Then
                                    If Not Computer.Manufacturer.ToUpper.EndsWith(v_c) Then
                                        boo_chek = True
                                    End If
                                End If
                                If v_a.ToUpper.EndsWith("%") Then
                                    If Not Computer.Manufacturer.ToUpper.StartsWith(v_c) Then
                                        boo_chek = True
                                    End If
                                End If
                                If Not v_a.Contains("%") Then
                                    If Computer.Manufacturer.ToUpper <> v_c Then
                                        boo_chek = True
                                    End If
                                End If
                                If v_a.StartsWith("%") AndAlso v_a.EndsWith("%") Then boo_chek = Not Computer.Manufacturer.ToUpper.Contains(v_c)
                        End Select
                    End If
                    If lista_parametri(0) = "Model" Then
                        Select Case sconj
                            Case "="
                                If Computer.Model.ToUpper = v_a.ToUpper Then
                                    boo_chek = True
                                End If
                            Case "<>"
                                If Computer.Model.ToUpper <> v_a.ToUpper Then
                                    boo_chek = True
                                End If
                            Case "Start"
                                Dim v_c As String = v_a.ToUpper.Replace("%", "")
                                If v_a.StartsWith("%") Then
                                    If Computer.Model.ToUpper.EndsWith(v_c) Then
                                        boo_chek = True
                                    End If
                                End If
                                If v_a.EndsWith("%") Then
                                    If Computer.Model.ToUpper.StartsWith(v_c) Then
                                        boo_chek = True
                                    End If
                                End If
                                If v_a.StartsWith("%") AndAlso v_a.EndsWith("%") AndAlso Computer.Model.ToUpper.Contains(v_c) Then boo_chek = True
                            Case "NotStart"
                                Dim v_c As String = v_a.ToUpper.Replace("%", "")
                                If v_a.ToUpper.StartsWith("%") Then
                                    If Not Computer.Model.ToUpper.EndsWith(v_c) Then
                                        boo_chek = True
                                    End If
                                End If
                                If v_a.ToUpper.EndsWith("%") Then
                                    If Not Computer.Model.ToUpper.StartsWith(v_c) Then
                                        boo_chek = True
                                    End If
                                End If
                                If Not v_a.Contains("%") Then
                                    If Computer.Model.ToUpper <> v_c Then
                                        boo_chek = True
                                    End If
                                End If
                                If v_a.StartsWith("%") AndAlso v_a.EndsWith("%") Then boo_chek = Not Computer.Model.ToUpper.Contains(v_c)
                        End Select
                    End If
                    If lista_parametri(0) = "SystemType" Then
                        Select Case sconj
                            Case "="
                                If Computer.SystemType.ToUpper = v_a.ToUpper Then
                                    boo_chek = True
                                End If
                            Case "<>"
                                If Computer.SystemType.ToUpper <> v_a.ToUpper Then
                                    boo_chek = True
                                End If
                            Case "Start"
                                Dim v_c As String = v_a.ToUpper.Replace("%", "")
                                If v_a.StartsWith("%") Then
                                    If Computer.SystemType.ToUpper.EndsWith(v_c) Then
                                        boo_chek = True
                                    End If
                                End If
                                If v_a.EndsWith("%") Then
                                    If Computer.SystemType.ToUpper.StartsWith(v_c) Then
                                        boo_chek = True
                                    End If
                                End If
                                If v_a.StartsWith("%") AndAlso v_a.EndsWith("%") AndAlso Computer.SystemType.ToUpper.Contains(v_c) Then boo_chek = True
                            Case "NotStart"
                                Dim v_c As String = v_a.ToUpper.Replace("%", "")
                                If v_a.ToUpper.StartsWith("%") Then
                                    If Not Computer.SystemType.ToUpper.EndsWith(v_c) Then
                                        boo_chek = True
                                    End If
                                End If
                                If v_a.ToUpper.EndsWith("%") Then
                                    If Not Computer.SystemType.ToUpper.StartsWith(v_c) Then
                                        boo_chek = True
                                    End If
                                End If
                                If Not v_a.Contains("%") Then
                                    If Computer.SystemType.ToUpper <> v_c Then
                                        boo_chek = True
                                    End If
                                End If
                                If v_a.StartsWith("%") AndAlso v_a.EndsWith("%") Then boo_chek = Not Computer.SystemType.ToUpper.Contains(v_c)
                        End Select
                    End If
                    ' PhisycalMemory is compared as a string against v_a for = and <>. The ordering
                    ' operators compare the numeric values. Start and NotStart
                    ' here are case-sensitive.
                    If lista_parametri(0) = "PhisycalMemoryPerc" Then
                        Select Case sconj
                            Case "="
                                ' = and <> compare the raw strings, so "8192" and "8192.0" differ
                                ' here, although the ordering operators below treat them as equal.
                                If Computer.PhisycalMemory = v_a Then
                                    boo_chek = True
                                End If
                            Case "<>"
                                If Computer.PhisycalMemory <> v_a Then
                                    boo_chek = True
                                End If
                            Case ">"
                                ' Val reads the leading number of each string and yields 0 when
                                ' there is none. So "16" > "8" holds here, although the same
                                ' strings compare the other way as text, and a value with no
                                ' leading digits counts as 0.
                                If Val(Computer.PhisycalMemory) > Val(v_a) Then
                                    boo_chek = True
                                End If
                            Case ">="
                                If Val(Computer.PhisycalMemory) >= Val(v_a) Then
                                    boo_chek = True
                                End If
                            Case "<"
                                If Val(Computer.PhisycalMemory) < Val(v_a) Then
                                    boo_chek = True
                                End If
                            Case "<="
                                If Val(Computer.PhisycalMemory) <= Val(v_a) Then
                                    boo_chek = True
                                End If
                            Case "Start"
                                Dim v_c As String = v_a.Replace("%", "")
                                If v_a.StartsWith("%") Then
                                    If Computer.PhisycalMemory.EndsWith(v_c) Then
                                        boo_chek = True
                                    End If
                                End If
                                If v_a.EndsWith("%") Then
                                    If Computer.PhisycalMemory.StartsWith(v_c) Then
                                        boo_chek = True
                                    End If
                                End If
                                If v_a.StartsWith("%") AndAlso v_a.EndsWith("%") AndAlso Computer.PhisycalMemory.Contains(v_c) Then boo_chek = True
                            Case "NotStart"
                                Dim v_c As String = v_a.Replace("%", "")
                                If v_a.StartsWith("%") Then
                                    If Not Computer.PhisycalMemory.EndsWith(v_c) Then
                                        boo_chek = True
                                    End If
                                End If
                                If v_a.EndsWith("%") Then
                                    If Not Computer.PhisycalMemory.StartsWith(v_c) Then
                                        boo_chek = True
                                    End If
                                End If
                                If Not v_a.Contains("%") Then
                                    If Computer.PhisycalMemory.ToUpper <> v_c Then
                                        boo_chek = True
                                    End If
                                End If
                                If v_a.StartsWith("%") AndAlso v_a.EndsWith("%") Then boo_chek = Not Computer.PhisycalMemory.Contains(v_c)
                        End Select
                    End If
                    ' WinFirewall, Antivirus and Enable are matched as text, so a value such as 1
                    ' is compared as characters, and ordering operators leave the condition False.
                    If lista_parametri(0) = "WinFirewall" Then
                        Select Case sconj
                            Case "="
                                If Computer.WinFirewall.ToUpper = v_a.ToUpper Then
                                    boo_chek = True
                                End If
                            Case "<>"
                                If Computer.WinFirewall.ToUpper <> v_a.ToUpper Then
                                    boo_chek = True
                                End If
                            Case "Start"
                                Dim v_c As String = v_a.ToUpper.Replace("%", "")
                                If v_a.StartsWith("%") Then
                                    If Computer.WinFirewall.ToUpper.EndsWith(v_c) Then
                                        boo_chek = True
                                    End If
                                End If
                                If v_a.EndsWith("%") Then
                                    If Computer.WinFirewall.ToUpper.StartsWith(v_c) Then
                                        boo_chek = True
                                    End If
                                End If
                                If v_a.StartsWith("%") AndAlso v_a.EndsWith("%") AndAlso Computer.WinFirewall.ToUpper.Contains(v_c) Then boo_chek = True
                            Case "NotStart"
                                Dim v_c As String = v_a.ToUpper.Replace("%", "")
                                If v_a.StartsWith("%") Then
                                    If Not Computer.WinFirewall.ToUpper.EndsWith(v_c) Then
                                        boo_chek = True
                                    End If
                                End If
                                If v_a.EndsWith("%") Then
                                    If Not Computer.WinFirewall.ToUpper.StartsWith(v_c) Then
                                        boo_chek = True
                                    End If
                                End If
                                If Not v_a.Contains("%") Then
                                    If Computer.WinFirewall.ToUpper <> v_c Then
                                        boo_chek = True
                                    End If

                                End If
                                If v_a.StartsWith("%") AndAlso v_a.EndsWith("%") Then boo_chek = Not Computer.WinFirewall.ToUpper.Contains(v_c)
                        End Select
                    End If
                    If lista_parametri(0) = "Antivirus" Then
                        Select Case sconj
                            Case "="
                                If Computer.Antivirus.ToUpper = v_a.ToUpper Then
                                    boo_chek = True
                                End If
                            Case "<>"
                                If Computer.Antivirus.ToUpper <> v_a.ToUpper Then
                                    boo_chek = True
                                End If
                            Case "Start"
                                Dim v_c As String = v_a.ToUpper.Replace("%", "")
                                If v_a.StartsWith("%") Then
                                    If Computer.Antivirus.ToUpper.EndsWith(v_c) Then
                                        boo_chek = True
                                    End If
                                End If
                                If v_a.EndsWith("%") Then
                                    If Computer.Antivirus.ToUpper.StartsWith(v_c) Then
                                        boo_chek = True
                                    End If
                                End If
                                If v_a.StartsWith("%") AndAlso v_a.EndsWith("%") AndAlso Computer.Antivirus.ToUpper.Contains(v_c) Then boo_chek = True
                            Case "NotStart"
                                Dim v_c As String = v_a.ToUpper.Replace("%", "")
                                If v_a.StartsWith("%") Then
                                    If Not Computer.Antivirus.ToUpper.EndsWith(v_c) Then
                                        boo_chek = True
                                    End If
                                End If
                                If v_a.EndsWith("%") Then
                                    If Not Computer.Antivirus.ToUpper.StartsWith(v_c) Then
                                        boo_chek = True
                                    End If
                                End If
                                If Not v_a.Contains("%") Then
                                    If Computer.Antivirus.ToUpper <> v_c Then
                                        boo_chek = True
                                    End If
                                End If
                                If v_a.StartsWith("%") AndAlso v_a.EndsWith("%") Then boo_chek = Not Computer.Antivirus.ToUpper.Contains(v_c)
                        End Select
                    End If
                    If lista_parametri(0) = "Enable" Then
                        Select Case sconj
                            Case "="
                                If Computer.Enable.ToUpper = v_a.ToUpper Then
                                    boo_chek = True
                                End If
                            Case "<>"
                                If Computer.Enable.ToUpper <> v_a.ToUpper Then
                                    boo_chek = True
                                End If
                            Case "Start"
                                Dim v_c As String = v_a.ToUpper.Replace("%", "")
                                If v_a.StartsWith("%") Then
                                    If Computer.Enable.ToUpper.EndsWith(v_c) Then
                                        boo_chek = True
                                    End If
                                End If
                                If v_a.EndsWith("%") Then
                                    If Computer.Enable.ToUpper.StartsWith(v_c) Then
                                        boo_chek = True
                                    End If
                                End If
                                If v_a.StartsWith("%") AndAlso v_a.EndsWith("%") AndAlso Computer.Enable.ToUpper.Contains(v_c) Then boo_chek = True
                            Case "NotStart"
                                Dim v_c As String = v_a.ToUpper.Replace("%", "")
                                If v_a.StartsWith("%") Then
                                    If Not Computer.Enable.ToUpper.EndsWith(v_c) Then
                                        boo_chek = True
                                    End If
                                End If
                                If v_a.EndsWith("%") Then
                                    If Not Computer.Enable.ToUpper.StartsWith(v_c) Then
                                        boo_chek = True
                                    End If
                                End If
                                If Not v_a.Contains("%") Then
                                    If Computer.Enable.ToUpper <> v_c Then
                                        boo_chek = True
                                    End If
                                End If
                                If v_a.StartsWith("%") AndAlso v_a.EndsWith("%") Then boo_chek = Not Computer.Enable.ToUpper.Contains(v_c)
                        End Select
                    End If
                    ' Each row of the rule overwrites mail_a, so both the notice and the recovery
                    ' mail go to the Email of the rule's last row in AlertList order.
                    mail_a = a.Email
                    ' Conditions fold strictly left to right with no precedence, and the first
                    ' row's Concatenation is ignored. Example: rows True, AND False, OR True give
                    ' True, then False, then True, so the rule holds.
                    If i = 0 Then
                        check = boo_chek
                    Else

                        ' Under AND, only a True result meeting a False row changes anything; the
                        ' first test reassigns False to a value that is already False.
                        If a.Concatenation = "AND" Then
                            If Not check And boo_chek Then
                                check = False
                            End If
                            If check And Not boo_chek Then
                                check = False
                            End If
                        Else
                            ' Any Concatenation other than AND, including an empty one, acts as
                            ' OR: a True row sets the result and a False row leaves it.
                            If boo_chek Then
                                check = True
                            End If
                        End If

                    End If
                End If
                ' i counts this rule's rows, so that only the first one initialises check.
                If a.Name = nome_alert Then i += 1
            Next
            ' Captured before capping, so var_to_rem is True only when the conditions really fail.
            ' A capped rule whose conditions still hold never reads as recovered.
            var_to_rem = Not check
            ' A capped rule sends no notice and leaves its counter and marker untouched on this
            ' pass.
            If capped Then
                check = False
            End If
            ' The open marker is read before the send block may create it, so the recovery test
            ' below only sees a marker from an earlier pass. Because ind_a equals nome_alert, a
            ' rule named R uses the variable R_c_R.
            Dim tv As List(Of CommonLibrary.ITAssetTool.DataType.TabVar) = db.GetTabVar("total_alert_c_", CStr(id_computer), ind_a & "_c_" & nome_alert, Nothing, "")
            If check And alert_found Then


                Console.WriteLine(Now & " - Exist al in TabVar -> " & ind_a)

                ' query lists every row of the rule, with each Concatenation on its own line
                ' before its condition. Example: rows "Name = 'PC01'" and AND "Model Start 'X%'"
                ' give the lines Computer Name = 'PC01', AND, Computer Model Start 'X%'.
                query = ""

                For Each a In AlertList
                    If ind_a = a.Name Then
                        If a.Concatenation.Length > 0 Then
                            query &= vbCrLf & a.Concatenation
                        End If
                        query &= vbCrLf & a.ObjectTM & " " & a.Query
                    End If
                Next
                Dim body As String = "<!DOCTYPE html><html><body>" & Computer.ComputerName & " -> " & query & "<h>The last User Used on this computer is: " & db.Get_Last_User_Used_a_Computer(id_computer)


                ' A notice goes out on each pass where the rule holds, until the counter reaches
                ' Recurrence. Example with Recurrence 3: passes one to three send mail and raise
                ' the counter to 1, 2 and 3; on the fourth, c_r is 3, the rule is capped and no
                ' mail is sent.
                Send_Mail(mail_a, "Contoso - Found new At Risk :" & ind_a,
                          body)
                ' The marker is created only when none exists, so later fires of the same rule for
                ' this computer reuse it.
                If tv.Count = 0 Then
                    db.AddTabVar("total_alert_c_", id_computer, ind_a & "_c_" & nome_alert)
                End If

                Console.WriteLine(Now & " - Adding count to TabVar")
                ' The second argument embeds a Value test in the text passed to AlreadyExist, so
                ' single quotes in the computer name and the rule name are doubled. A result of 0
                ' means this computer has no counter for the rule yet.
                If db.AlreadyExist(CommonLibrary.TableList.tabvar, "alert_c_" & Replace(Computer.ComputerName, "'", "''") & "' and Value = '" & Replace(ind_a, "'", "''") & "'", Nothing, Nothing) = 0 Then
                    ' The first notice starts the counter at 1, matching the one mail just sent.
                    db.AddTabVar("alert_c_" & Computer.ComputerName, ind_a, "1")
                Else
                    Dim tab_v_u As New List(Of CommonLibrary.ITAssetTool.DataType.TabVar)
                    tab_v_u = db.GetTabVar("alert_c_" & Computer.ComputerName, ind_a, Nothing, Nothing, "")
                    ' The counter is read again rather than taken from t_v, and the value of its
                    ' first entry is raised by one.
                    db.UpdateTabVar("alert_c_" & Computer.ComputerName, ind_a, tab_v_u(0).Value + 1, "")
                End If


            End If
            ' The rule is looked up by name through a filter fragment with its quotes doubled.
            ' Only the first match's Recover flag decides whether recovery mail is sent.
            Dim alert_verifica = db.GetAlert("AND Value = '" & Replace(ind_a, "'", "''") & "'")
            If (alert_verifica.Count > 0) Then
                If (alert_verifica(0).Recover = True) Then
                    ' Recovery needs a marker from an earlier pass and conditions that really fail
                    ' on this pass; check = False already follows from var_to_rem being True.
                    If tv.Count > 0 And check = False And var_to_rem = True Then

                        Dim body As String = "<!DOCTYPE html><html><body>" & Computer.ComputerName & " is no longer at risk in relation to Alert - " & ind_a & " -> " & query & "<h>The last User Used on this computer is: " & db.Get_Last_User_Used_a_Computer(id_computer)


                        Send_Mail(mail_a,
                                  "Contoso - Computer no longer at risk:" & ind_a,
                                  body)
                        ' Removing the marker means one recovery mail per open period. This method
                        ' does not reset the notice counter here, so a rule that reached
                        ' Recurrence stays capped for this computer.
                        db.RemoveTabVar("total_alert_c_", CStr(id_computer), ind_a & "_c_" & nome_alert)
                    End If
                End If
            End If

        Next


    End Sub


End Module
