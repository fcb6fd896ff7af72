Imports System.IO
Imports System.Text.RegularExpressions
Imports CommonLibrary
Imports CommonLibrary.ITAssetTool.DataType
Imports CommonLibrary.ManagementDate

Partial Public Class FormServer
    Inherits Form

    ''' <summary>
    ''' Rebuilds the log grid for the selected tab name. It collects the distinct column names of
    ''' every syslog pattern stored for the current server and tab, and builds grid columns in the
    ''' order Id, those names, Message. It then runs every fetched message through every pattern and
    ''' applies the query text in SyslogQ. Each kept row goes both to the grid and, as one line, to
    ''' a file named after the server id with the extension .typ. Work stops once the grid holds
    ''' more rows than the number in ComboBox18.
    ''' </summary>
    Private Sub ListBox10_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox10.SelectedIndexChanged

        ' Old columns and rows are dropped before anything else, so every early exit below leaves
        ' no data from the previous selection in the grid.
        If DataGridView5.Columns.Count > 0 Then
            DataGridView5.Columns.Clear()
        End If
        If DataGridView5.Rows.Count > 0 Then
            DataGridView5.Rows.Clear()
        End If

        ' SyslogList_Message is form-level state that the match step below appends to; it is
        ' emptied here so it only holds texts matched for this selection.
        If SyslogList_Message IsNot Nothing Then
            SyslogList_Message.Clear()
        End If

        ' Starts at -1 so that, after counting, it equals the number of distinct column names
        ' minus one, which is the highest index used in Messg_Values. Example: patterns listing
        ' Host|Level give the names Ctime, Host and Level, so it ends at 2.
        Dim MaxColsCount As Integer = -1

        If ListBox10.SelectedItem IsNot Nothing Then

            ' The empty list is replaced by the query result: the records for the current server
            ' id and the selected item. Only the first record's Id builds the pattern key below,
            ' but every record is used when the value list is built further down.
            Dim TabVarCollect As New List(Of TabVar)
            TabVarCollect = db.GetTabVar(0, CurrentServer.Id, ListBox10.SelectedItem, Nothing, "")

            If TabVarCollect.Count <> 0 Then

                Dim SyslogConfig2 As New List(Of SyslogConfig)
                ' The pattern key is the server id, VarSd, the first record's Id and VarEb joined
                ' together; an empty result ends the method with the grid left empty.
                SyslogConfig2 = db.GetSyslogConfig(CurrentServer.Id & VarSd & TabVarCollect(0).Id & VarEb, 0)

                If SyslogConfig2.Count <> 0 Then

                    ' ColumnsNotRepeatList keeps trimmed names in first-seen order. That order
                    ' fixes the grid columns after Id, and so the index of each value in
                    ' Messg_Values. NoRepeatColumns holds the same names joined by VarTab for the
                    ' file header.
                    Dim ColumnsNotRepeatList As New List(Of String)
                    Dim CurServerIDTyp As StreamWriter
                    Dim NoRepeatColumns As String = ""

                    Try

                        ' CreateText replaces any file of that name, so the file only ever holds
                        ' this selection's output. It is opened before the columns are counted, so
                        ' an exit for too many columns leaves an empty file behind.
                        CurServerIDTyp = File.CreateText(MainPath & CurrentServer.Id & ".typ")

                        For i As Integer = 0 To SyslogConfig2.Count - 1
                            ' Colums is split on "|"; names may carry surrounding spaces, which
                            ' are trimmed when names are compared and when grid headers are set.
                            Dim ColumnsConfig As String() = SyslogConfig2.Item(i).Colums.Split("|")

                            ' Ctime is added once, ahead of the first pattern's own names, when
                            ' that pattern does not list it exactly. The plain assignment only
                            ' runs while NoRepeatColumns is still empty, because after the first
                            ' pattern the list always contains Ctime, either from here or from
                            ' that pattern's own names.
                            If Not ColumnsConfig.Contains("Ctime") AndAlso Not ColumnsNotRepeatList.Contains("Ctime") Then
                                ColumnsNotRepeatList.Add("Ctime")
                                NoRepeatColumns = "Ctime"
                                MaxColsCount += 1
                            End If

                            For Each columnconfig As String In ColumnsConfig

                                ' Linear scan against the trimmed names, so two names that differ
                                ' only in surrounding spaces count as the same column.
                                Dim SetNotRepeat As Boolean = False
                                For Each item As String In ColumnsNotRepeatList
                                    If item = Trim(columnconfig) Then SetNotRepeat = True
                                Next

                                If SetNotRepeat = False Then

                                    ColumnsNotRepeatList.Add(Trim(columnconfig))

                                    ' A VarTab separator goes before every name except the first.
                                    If NoRepeatColumns.Length > 0 Then
                                        NoRepeatColumns = NoRepeatColumns & VarTab
                                    End If

                                    ' The header keeps the name as written in the pattern, spaces
                                    ' included, while the list and grid headers use the trimmed
                                    ' form.
                                    NoRepeatColumns = NoRepeatColumns & columnconfig
                                    MaxColsCount += 1

                                End If
                            Next

                        Next

                        ' More than 15 means more than 16 names. Messg_Values has slots 0 to 15,
                        ' and the row-writing branches below stop at 15. The writer is closed
                        ' before returning, and the grid has no columns at this point.
                        If MaxColsCount > 15 Then
                            MsgBox("You have too many Columns", MsgBoxStyle.OkOnly, "ZALVAVIA Info")
                            CurServerIDTyp.Close()
                            Exit Sub
                        End If

                        ' The header line ends with a comma after the last name.
                        CurServerIDTyp.WriteLine(NoRepeatColumns & ",")

                        ' Id comes first, so grid column k, for k of 1 or more, lines up with
                        ' Messg_Values(k - 1) in the extraction loop below.
                        Dim DG_id As New DataGridViewTextBoxColumn
                        With DG_id
                            .HeaderText = "Id"
                            .Name = "SyslogId"
                        End With

                        DataGridView5.Columns.Add(DG_id)

                        For Each item As String In ColumnsNotRepeatList

                            Dim DG_col As New DataGridViewTextBoxColumn

                            With DG_col
                                .HeaderText = Trim(item)
                                .Name = Trim(item) & "_col"
                            End With
                            DataGridView5.Columns.Add(DG_col)

                        Next

                        ' Message comes last, so the grid has MaxColsCount + 3 columns. Example:
                        ' three names give Id, Ctime, Host, Level, Message, five columns.
                        Dim DG_Message As New DataGridViewTextBoxColumn
                        With DG_Message
                            .HeaderText = "Message"
                            .Name = "SyslogMessage"
                        End With
                        DataGridView5.Columns.Add(DG_Message)

                        Dim SysLogList As New List(Of Syslog)
                        Dim TabVarList As New List(Of TabVar)
                        Dim ValuesList As String = ""

                        For Each tab As TabVar In TabVarCollect

                            ' Each tab record is looked up with selector 23. If any of them yields
                            ' nothing, the method stops: the grid keeps its header columns but
                            ' gets no rows, and the message box text is cleared.
                            TabVarList = db.GetTabVar(23, tab.Id, Nothing, Nothing, "")
                            If TabVarList.Count = 0 Then
                                If CurServerIDTyp IsNot Nothing Then CurServerIDTyp.Close()
                                RichTextBox3.Text = ""
                                Exit Sub
                            End If

                            For Each Vlist As TabVar In TabVarList

                                ' Builds the value list passed to GetSyslog. The first value is
                                ' prefixed with "(", every value is wrapped in single quotes, and
                                ' quotes inside a value are doubled. Example: the values ab and
                                ' o'k give ('ab','o''k'.
                                If ValuesList = "" Then
                                    ValuesList = "('" & Replace(Vlist.Value, "'", "''") & "'"
                                Else
                                    ValuesList = ValuesList & "," & "'" & Replace(Vlist.Value, "'", "''") & "'"
                                End If

                            Next

                        Next

                        ' Records come newest first by Datepc, so grid rows and file lines also
                        ' run from newest to oldest.
                        SysLogList = db.GetSyslog(ValuesList, Nothing, "Order by Datepc DESC")
                        Dim syslogcount As Integer = 0

                        For Each SyslogItem As Syslog In SysLogList

                            ' Every message is tried against every pattern in turn, so a message
                            ' matching two patterns yields two rows, one per pattern.
                            For Each sconf As SyslogConfig In SyslogConfig2

                                Try

                                    Dim Messg_List As New List(Of String)
                                    ' Any exception for this message and pattern pair, during
                                    ' matching, extraction, filtering or writing, is caught by the
                                    ' catch at the end of this block.
                                    Dim matchs As Match = Regex.Match(SyslogItem.Message, sconf.RegEx)
                                    Dim CaptureFlag As Boolean = False

                                    If matchs.Success Then
                                        ' Added on every successful match, before the query filter
                                        ' runs, so the list can hold texts whose rows are filtered
                                        ' out.
                                        SyslogList_Message.Add(SyslogItem.Message)
                                        ' Groups(0) is the whole match and is skipped by the flag.
                                        ' Only numbered groups from 1 on are collected, in order,
                                        ' and nothing is collected when the pattern has no groups.
                                        For Each item In matchs.Groups
                                            If CaptureFlag = True And matchs.Groups.Count > 1 Then Messg_List.Add(item.Value)
                                            CaptureFlag = True
                                        Next

                                        ' The converted Datepc time is appended after the groups,
                                        ' so it lines up with the "Ctime" appended to this
                                        ' pattern's column list next.
                                        Messg_List.Add(EpochToDateTime(SyslogItem.Datepc))
                                        ' Sixteen slots, indexed like the grid columns without Id.
                                        ' Slots for columns this pattern does not list stay
                                        ' Nothing.
                                        Dim Messg_Values(15) As String
                                        Dim count As Integer = 0
                                        Dim count_d As Integer = 0
                                        ' Entry k of ConfColumns maps to Messg_List(k): the k-th
                                        ' named column takes group k + 1, and the appended Ctime
                                        ' takes the time. Example: Colums Host|Level with groups
                                        ' srv1 and ERR give a Messg_List of srv1, ERR, time.
                                        Dim ConfColumnsString As String = Trim(sconf.Colums.ToString) & "|Ctime"
                                        Dim ConfColumns() As String = ConfColumnsString.Split("|")

                                        Try

                                            ' Walks the grid columns in order. count_d is the
                                            ' position in the grid, so each value is stored at
                                            ' count_d - 1, which skips the Id column. Continuing
                                            ' the example, grid columns Id, Ctime, Host, Level,
                                            ' Message fill Messg_Values with time, srv1, ERR.
                                            For Each Dcolumn As DataGridViewTextBoxColumn In DataGridView5.Columns

                                                count = 0
                                                If Dcolumn.HeaderText = "Ctime" And Not ConfColumns.Contains("Ctime") Then
                                                    Messg_Values(count_d - 1) = sconf.Description
                                                End If

                                                ' Contains here is a substring test on the joined
                                                ' string, and the exact name check follows in the
                                                ' loop. A header that only appears as part of a
                                                ' longer name passes this test, but its slot is not
                                                ' written.
                                                If count_d > 0 AndAlso ConfColumnsString.Contains(Dcolumn.HeaderText) Then

                                                    Try

                                                        ' count is the number of ConfColumns entries passed
                                                        ' before the exact name is found, and it serves as
                                                        ' the index into Messg_List.
                                                        For Each Column As String In ConfColumns
                                                            If Dcolumn.HeaderText = Trim(Column) Then
                                                                Messg_Values(count_d - 1) = Messg_List(count)
                                                                Exit For
                                                            Else
                                                                count += 1
                                                            End If
                                                        Next
                                                    Catch ex As Exception
                                                        ' When the pattern captured fewer groups than it
                                                        ' lists names, Messg_List(count) is out of range and
                                                        ' the slot becomes an empty string.
                                                        Messg_Values(count_d - 1) = ""
                                                    End Try

                                                End If

                                                count_d += 1

                                            Next

                                        Catch ex As Exception
                                        End Try


                                        ' Holds the query result for this row. It stays False
                                        ' unless the evaluation below sets it, and it is set to
                                        ' True when no query applies.
                                        Dim find_Columns_Logic As Boolean = False

                                        ' The query only applies when SyslogQ is longer than 3
                                        ' characters; shorter text, including an empty query,
                                        ' keeps every matched row.
                                        If SyslogQ.Length > 3 Then

                                            '----------Searching '----------

                                            Dim SearchArray() As String
                                            Dim NewSearchArray(14) As String
                                            Dim SearchArrayCount As Integer = 0
                                            Dim AddText As String = ""
                                            Dim FirstPlaceFlag = False
                                            Dim NewColumnsString As String = ""
                                            Dim NewConfColumns() As String



                                            ' Splits on single spaces, so two spaces in a row
                                            ' produce an empty word that is treated as a token as
                                            ' well.
                                            SearchArray = SyslogQ.Split(" ")

                                            For Each word In SearchArray

                                                ' And binds tighter than Or here. A word becomes its
                                                ' own token when it has no VarEb and no run is open,
                                                ' or when removing VarEb shortens it by exactly 2.
                                                ' Any other word opens or extends a run of words
                                                ' that ends up as one token.
                                                If word.Contains(VarEb) = False And FirstPlaceFlag = False Or Len(word) - Len(Replace(word, VarEb, "", , , CompareMethod.Binary)) = 2 Then

                                                    ' A run that has just closed is already stored at
                                                    ' the current slot. Advancing here moves past it,
                                                    ' and the copy written to the new slot is replaced
                                                    ' by the current word straight away.
                                                    If AddText <> "" Then
                                                        SearchArrayCount += 1
                                                        NewSearchArray(SearchArrayCount) = AddText
                                                    End If
                                                    NewSearchArray(SearchArrayCount) = word

                                                    AddText = ""
                                                    SearchArrayCount += 1
                                                Else
                                                    ' The first word of a run starts AddText and sets
                                                    ' FirstPlaceFlag, which keeps the following plain
                                                    ' words inside the run.
                                                    If AddText.Length = 0 Then
                                                        AddText = word
                                                        If FirstPlaceFlag = False Then
                                                            FirstPlaceFlag = True
                                                        Else
                                                            FirstPlaceFlag = False
                                                        End If
                                                    Else
                                                        ' Later words are joined with one space. A word
                                                        ' containing VarEb closes the run and stores the
                                                        ' whole phrase at the current slot without advancing
                                                        ' the count.
                                                        AddText = AddText & " " & word
                                                        If word.Contains(VarEb) Then
                                                            FirstPlaceFlag = False
                                                            NewSearchArray(SearchArrayCount) = AddText
                                                        End If
                                                    End If

                                                End If

                                            Next

                                            ' Joins every grid header except Id with "|". This
                                            ' makes NewConfColumns(d) and Messg_Values(d) refer to
                                            ' the same column, with Message as the last entry.
                                            For Each columXX As DataGridViewTextBoxColumn In DataGridView5.Columns
                                                If columXX.HeaderText = "Id" Then Continue For
                                                If NewColumnsString <> "" Then

                                                    NewColumnsString = NewColumnsString & "|" & columXX.HeaderText

                                                Else

                                                    NewColumnsString = columXX.HeaderText

                                                End If
                                            Next

                                            NewConfColumns = NewColumnsString.Split("|")

                                            Try

                                                ' FindItem_1 and FindItem_2 mark whether the last
                                                ' connective was VarAnd or VarOr, and FindAlert
                                                ' holds the result reached before that connective.
                                                ' FindItem3 holds the latest clause comparison,
                                                ' Code_Code counts the connectives seen, and
                                                ' Code_Position is the index of the operator token
                                                ' in use.
                                                Dim FindItem_1 As Boolean = False
                                                Dim FindItem_2 As Boolean = False
                                                Dim FindAlert As Boolean = False

                                                Dim Code_Position As Integer = 0
                                                Dim Code_Code As Integer = 0
                                                Dim x_col As Integer = 0
                                                Dim Col_Check As Boolean = False
                                                Dim FindItem3 As Boolean = False

                                                ' Starts at 1; slot 0 is only read as the first
                                                ' clause's column name, through Code_Position - 1.
                                                ' The loop ends at the first empty slot.
                                                For i = 1 To NewSearchArray.Count - 1

                                                    Col_Check = False

                                                    If NewSearchArray(i) Is Nothing Then Exit For

                                                    For d = 0 To NewConfColumns.Count - 1

                                                        ' The connective test sits inside the column loop,
                                                        ' and Col_Check makes Code_Code count each
                                                        ' connective token only once.
                                                        If NewSearchArray(i).ToUpper = VarAnd Then

                                                            FindAlert = find_Columns_Logic
                                                            FindItem_1 = True
                                                            FindItem_2 = False

                                                            If Col_Check = False Then
                                                                Code_Code = Code_Code + 1
                                                                Col_Check = True

                                                            End If

                                                        End If

                                                        If NewSearchArray(i).ToUpper = VarOr Then

                                                            FindAlert = find_Columns_Logic
                                                            FindItem_1 = False
                                                            FindItem_2 = True

                                                            If Col_Check = False Then
                                                                Code_Code = Code_Code + 1
                                                                Col_Check = True

                                                            End If

                                                        End If

                                                        ' Chooses the operator for the clause. It scans the
                                                        ' tokens for VarEq, SignEq or VarLike and stops at
                                                        ' the one of clause Code_Code + 1, at index
                                                        ' Code_Code * 4 + 1; otherwise it
                                                        ' ends on the last operator found. Example: Host,
                                                        ' VarEq, srv1 has Code_Code 0 and its operator at
                                                        ' index 1, so Code_Position ends as 1.
                                                        Dim code_cd As Integer = 0
                                                        For Each word In NewSearchArray

                                                            If word = Nothing Then Exit For

                                                            If word = VarEq Or word = SignEq Or word.ToUpper = VarLike Then
                                                                Code_Position = code_cd
                                                                If Code_Code * 4 + 1 = code_cd Then Exit For
                                                            End If

                                                            code_cd += 1
                                                        Next

                                                        ' The token before the operator names the column and
                                                        ' must equal column d exactly; only then is the
                                                        ' value in slot d tested. Example continued: Host is
                                                        ' d = 1 of Ctime, Host, Level, Message, so
                                                        ' Messg_Values(1) is compared with srv1.
                                                        If CStr(Trim(NewSearchArray(Code_Position - 1))) = CStr(NewConfColumns(d)) Then

                                                            ' For VarEq, the clause holds when the token after
                                                            ' the operator, with VarEb removed and trimmed,
                                                            ' equals the slot value.
                                                            If Trim(NewSearchArray(Code_Position)) = VarEq Then

                                                                If Trim(NewSearchArray(Code_Position + 1).Replace(VarEb, "")) = Messg_Values(d) Then
                                                                    FindItem3 = True
                                                                Else
                                                                    FindItem3 = False
                                                                End If

                                                            End If


                                                            ' SignEq is the reverse: the clause holds when the
                                                            ' trimmed token differs from the slot value.
                                                            If Trim(NewSearchArray(Code_Position)) = SignEq Then

                                                                If Trim(NewSearchArray(Code_Position + 1).Replace(VarEb, "")) <> Messg_Values(d) Then
                                                                    FindItem3 = True
                                                                Else
                                                                    FindItem3 = False
                                                                End If

                                                            End If

                                                            ' The VarLike test is case-insensitive through
                                                            ' ToUpper. The token after the operator, with "_col"
                                                            ' and VarEb removed, chooses the mode: a leading
                                                            ' VarPoc means StartsWith and a trailing one means
                                                            ' EndsWith. When both apply, the EndsWith result is
                                                            ' kept. That token, with VarPoc also removed, is
                                                            ' compared with the slot value d.
                                                            If Trim(NewSearchArray(Code_Position)).ToUpper.Contains(VarLike) Then

                                                                If Trim(NewSearchArray(Code_Position + 1)).Replace("_col", "").Replace(VarEb, "").StartsWith(VarPoc) Then
                                                                    If If(Messg_Values(d), "").StartsWith(Trim(NewSearchArray(Code_Position + 1)).Replace("_col", "").Replace(VarEb, "").Replace(VarPoc, "")) Then
                                                                        FindItem3 = True
                                                                    Else
                                                                        FindItem3 = False
                                                                    End If
                                                                End If

                                                                If Trim(NewSearchArray(Code_Position + 1)).Replace("_col", "").Replace(VarEb, "").EndsWith(VarPoc) Then
                                                                    If If(Messg_Values(d), "").EndsWith(Trim(NewSearchArray(Code_Position + 1)).Replace("_col", "").Replace(VarEb, "").Replace(VarPoc, "")) Then
                                                                        FindItem3 = True
                                                                    Else
                                                                        FindItem3 = False
                                                                    End If
                                                                End If


                                                            End If

                                                            ' With three-token clauses and one connective
                                                            ' between them, the operators of the first, second,
                                                            ' third and fourth clause sit at positions 1, 5, 9
                                                            ' and 13. The running result is only updated at
                                                            ' these positions.
                                                            If (i - 1) Mod 4 = 0 Then

                                                                ' After a connective, the stored FindAlert is
                                                                ' combined with the clause result using And or Or;
                                                                ' with no connective yet, the result is the clause
                                                                ' alone. Example: the single clause Host VarEq srv1
                                                                ' keeps exactly the rows whose Host value is srv1.
                                                                If FindItem_1 = True Or FindItem_2 = True Then

                                                                    If FindItem_1 = True Then
                                                                        find_Columns_Logic = FindAlert And FindItem3
                                                                    End If

                                                                    If FindItem_2 = True Then
                                                                        find_Columns_Logic = FindAlert Or FindItem3
                                                                    End If

                                                                Else
                                                                    find_Columns_Logic = FindItem3
                                                                    FindAlert = True
                                                                End If

                                                            End If

                                                        End If

                                                        x_col = x_col + 1

                                                    Next

                                                Next

                                            Catch ex As Exception

                                                ' A query that cannot be evaluated keeps no row.
                                                find_Columns_Logic = False

                                            End Try

                                        Else

                                            ' No query applies, so every matched row is kept.
                                            find_Columns_Logic = True

                                        End If

                                        If find_Columns_Logic = True Then

                                            ' One branch per MaxColsCount. Each adds syslogcount
                                            ' as the Id, then Messg_Values(0) through
                                            ' Messg_Values(MaxColsCount), then the message text
                                            ' as the final value, which lands in the Message
                                            ' column. The same values without Id and message,
                                            ' joined by VarTab, go to the file as one line.
                                            If MaxColsCount = 0 Then

                                                DataGridView5.Rows.Add(syslogcount, Messg_Values(0), SyslogItem.Message)
                                                CurServerIDTyp.WriteLine(Messg_Values(0))

                                            End If

                                            If MaxColsCount = 1 Then

                                                DataGridView5.Rows.Add(syslogcount, Messg_Values(0), Messg_Values(1), SyslogItem.Message)
                                                CurServerIDTyp.WriteLine(Messg_Values(0) & VarTab & Messg_Values(1))

                                            End If


                                            If MaxColsCount = 2 Then

                                                DataGridView5.Rows.Add(syslogcount, Messg_Values(0), Messg_Values(1), Messg_Values(2), SyslogItem.Message)
                                                CurServerIDTyp.WriteLine(Messg_Values(0) & VarTab & Messg_Values(1) & VarTab & Messg_Values(2))

                                            End If

                                            If MaxColsCount = 3 Then

                                                DataGridView5.Rows.Add(syslogcount, Messg_Values(0), Messg_Values(1), Messg_Values(2), Messg_Values(3), SyslogItem.Message)
                                                CurServerIDTyp.WriteLine(Messg_Values(0) & VarTab & Messg_Values(1) & VarTab & Messg_Values(2) & VarTab & Messg_Values(3))

                                            End If

                                            If MaxColsCount = 4 Then

                                                DataGridView5.Rows.Add(syslogcount, Messg_Values(0), Messg_Values(1), Messg_Values(2), Messg_Values(3), Messg_Values(4), SyslogItem.Message)
                                                CurServerIDTyp.WriteLine(Messg_Values(0) & VarTab & Messg_Values(1) & VarTab & Messg_Values(2) & VarTab & Messg_Values(3) & VarTab & Messg_Values(4))

                                            End If

                                            If MaxColsCount = 5 Then

                                                DataGridView5.Rows.Add(syslogcount, Messg_Values(0), Messg_Values(1), Messg_Values(2), Messg_Values(3), Messg_Values(4), Messg_Values(5), SyslogItem.Message)
                                                CurServerIDTyp.WriteLine(Messg_Values(0) & VarTab & Messg_Values(1) & VarTab & Messg_Values(2) & VarTab & Messg_Values(3) & VarTab & Messg_Values(4) & VarTab & Messg_Values(5))

                                            End If

                                            If MaxColsCount = 6 Then

                                                DataGridView5.Rows.Add(syslogcount,
                                                                Messg_Values(0),
                                                                Messg_Values(1),
                                                                Messg_Values(2),
                                                                Messg_Values(3),
                                                                Messg_Values(4),
                                                                Messg_Values(5),
                                                                Messg_Values(6),
                                                                SyslogItem.Message)
                                                CurServerIDTyp.WriteLine(Messg_Values(0) & VarTab & Messg_Values(1) & VarTab & Messg_Values(2) & VarTab & Messg_Values(3) & VarTab & Messg_Values(4) & VarTab & Messg_Values(5) & VarTab & Messg_Values(6))

                                            End If

                                            If MaxColsCount = 7 Then

                                                DataGridView5.Rows.Add(syslogcount,
                                                                Messg_Values(0),
                                                                Messg_Values(1),
                                                                Messg_Values(2),
                                                                Messg_Values(3),
                                                                Messg_Values(4),
                                                                Messg_Values(5),
                                                                Messg_Values(6),
                                                                Messg_Values(7),
                                                                SyslogItem.Message)
                                                CurServerIDTyp.WriteLine(Messg_Values(0) & VarTab & Messg_Values(1) & VarTab & Messg_Values(2) & VarTab & Messg_Values(3) & VarTab & Messg_Values(4) & VarTab & Messg_Values(5) & VarTab & Messg_Values(6) & VarTab & Messg_Values(7))

                                            End If

                                            If MaxColsCount = 8 Then

                                                DataGridView5.Rows.Add(syslogcount,
                                                                Messg_Values(0),
                                                                Messg_Values(1),
                                                                Messg_Values(2),
                                                                Messg_Values(3),
                                                                Messg_Values(4),
                                                                Messg_Values(5),
                                                                Messg_Values(6),
                                                                Messg_Values(7),
                                                                Messg_Values(8),
                                                                SyslogItem.Message)
                                                CurServerIDTyp.WriteLine(Messg_Values(0) & VarTab & Messg_Values(1) & VarTab & Messg_Values(2) & VarTab & Messg_Values(3) & VarTab & Messg_Values(4) & VarTab & Messg_Values(5) & VarTab & Messg_Values(6) & VarTab & Messg_Values(7) & VarTab & Messg_Values(8))

                                            End If

                                            If MaxColsCount = 9 Then

                                                DataGridView5.Rows.Add(syslogcount,
                                                                Messg_Values(0),
                                                                Messg_Values(1),
                                                                Messg_Values(2),
                                                                Messg_Values(3),
                                                                Messg_Values(4),
                                                                Messg_Values(5),
                                                                Messg_Values(6),
                                                                Messg_Values(7),
                                                                Messg_Values(8),
                                                                Messg_Values(9),
                                                                SyslogItem.Message)
                                                CurServerIDTyp.WriteLine(Messg_Values(0) & VarTab & Messg_Values(1) & VarTab & Messg_Values(2) & VarTab & Messg_Values(3) & VarTab & Messg_Values(4) & VarTab & Messg_Values(5) & VarTab & Messg_Values(6) & VarTab & Messg_Values(7) & VarTab & Messg_Values(8) & VarTab & Messg_Values(9))

                                            End If

                                            If MaxColsCount = 10 Then

                                                DataGridView5.Rows.Add(syslogcount,
                                                                Messg_Values(0),
                                                                Messg_Values(1),
                                                                Messg_Values(2),
                                                                Messg_Values(3),
                                                                Messg_Values(4),
                                                                Messg_Values(5),
                                                                Messg_Values(6),
                                                                Messg_Values(7),
                                                                Messg_Values(8),
                                                                Messg_Values(9),
                                                                Messg_Values(10),
                                                                SyslogItem.Message)
                                                CurServerIDTyp.WriteLine(Messg_Values(0) & VarTab & Messg_Values(1) & VarTab & Messg_Values(2) & VarTab & Messg_Values(3) & VarTab & Messg_Values(4) & VarTab & Messg_Values(5) & VarTab & Messg_Values(6) & VarTab & Messg_Values(7) & VarTab & Messg_Values(8) & VarTab & Messg_Values(9) & VarTab & Messg_Values(10))

                                            End If

                                            If MaxColsCount = 11 Then

                                                DataGridView5.Rows.Add(syslogcount,
                                                                Messg_Values(0),
                                                                Messg_Values(1),
                                                                Messg_Values(2),
                                                                Messg_Values(3),
                                                                Messg_Values(4),
                                                                Messg_Values(5),
                                                                Messg_Values(6),
                                                                Messg_Values(7),
                                                                Messg_Values(8),
                                                                Messg_Values(9),
                                                                Messg_Values(10),
                                                                Messg_Values(11),
                                                                SyslogItem.Message)
                                                CurServerIDTyp.WriteLine(Messg_Values(0) & VarTab & Messg_Values(1) & VarTab & Messg_Values(2) & VarTab & Messg_Values(3) & VarTab & Messg_Values(4) & VarTab & Messg_Values(5) & VarTab & Messg_Values(6) & VarTab & Messg_Values(7) & VarTab & Messg_Values(8) & VarTab & Messg_Values(9) & VarTab & Messg_Values(10) & VarTab & Messg_Values(11))

                                            End If

                                            If MaxColsCount = 12 Then

                                                DataGridView5.Rows.Add(syslogcount,
                                                                Messg_Values(0),
                                                                Messg_Values(1),
                                                                Messg_Values(2),
                                                                Messg_Values(3),
                                                                Messg_Values(4),
                                                                Messg_Values(5),
                                                                Messg_Values(6),
                                                                Messg_Values(7),
                                                                Messg_Values(8),
                                                                Messg_Values(9),
                                                                Messg_Values(10),
                                                                Messg_Values(11),
                                                                Messg_Values(12),
                                                                SyslogItem.Message)
                                                CurServerIDTyp.WriteLine(Messg_Values(0) & VarTab & Messg_Values(1) & VarTab & Messg_Values(2) & VarTab & Messg_Values(3) & VarTab & Messg_Values(4) & VarTab & Messg_Values(5) & VarTab & Messg_Values(6) & VarTab & Messg_Values(7) & VarTab & Messg_Values(8) & VarTab & Messg_Values(9) & VarTab & Messg_Values(10) & VarTab & Messg_Values(11) & VarTab & Messg_Values(12))

                                            End If

                                            If MaxColsCount = 13 Then

                                                DataGridView5.Rows.Add(syslogcount,
                                                                Messg_Values(0),
                                                                Messg_Values(1),
                                                                Messg_Values(2),
                                                                Messg_Values(3),
                                                                Messg_Values(4),
                                                                Messg_Values(5),
                                                                Messg_Values(6),
                                                                Messg_Values(7),
                                                                Messg_Values(8),
                                                                Messg_Values(9),
                                                                Messg_Values(10),
                                                                Messg_Values(11),
                                                                Messg_Values(12),
                                                                Messg_Values(13),
                                                                SyslogItem.Message)
                                                CurServerIDTyp.WriteLine(Messg_Values(0) & VarTab & Messg_Values(1) & VarTab & Messg_Values(2) & VarTab & Messg_Values(3) & VarTab & Messg_Values(4) & VarTab & Messg_Values(5) & VarTab & Messg_Values(6) & VarTab & Messg_Values(7) & VarTab & Messg_Values(8) & VarTab & Messg_Values(9) & VarTab & Messg_Values(10) & VarTab & Messg_Values(11) & VarTab & Messg_Values(12) & VarTab & Messg_Values(13))

                                            End If

                                            If MaxColsCount = 14 Then

                                                DataGridView5.Rows.Add(syslogcount,
                                                                Messg_Values(0),
                                                                Messg_Values(1),
                                                                Messg_Values(2),
                                                                Messg_Values(3),
                                                                Messg_Values(4),
                                                                Messg_Values(5),
                                                                Messg_Values(6),
                                                                Messg_Values(7),
                                                                Messg_Values(8),
                                                                Messg_Values(9),
                                                                Messg_Values(10),
                                                                Messg_Values(11),
                                                                Messg_Values(12),
                                                                Messg_Values(13),
                                                                Messg_Values(14),
                                                                SyslogItem.Message)
                                                CurServerIDTyp.WriteLine(Messg_Values(0) & VarTab & Messg_Values(1) & VarTab & Messg_Values(2) & VarTab & Messg_Values(3) & VarTab & Messg_Values(4) & VarTab & Messg_Values(5) & VarTab & Messg_Values(6) & VarTab & Messg_Values(7) & VarTab & Messg_Values(8) & VarTab & Messg_Values(9) & VarTab & Messg_Values(10) & VarTab & Messg_Values(11) & VarTab & Messg_Values(12) & VarTab & Messg_Values(13) & VarTab & Messg_Values(14))

                                            End If

                                            If MaxColsCount = 15 Then

                                                DataGridView5.Rows.Add(syslogcount,
                                                                Messg_Values(0),
                                                                Messg_Values(1),
                                                                Messg_Values(2),
                                                                Messg_Values(3),
                                                                Messg_Values(4),
                                                                Messg_Values(5),
                                                                Messg_Values(6),
                                                                Messg_Values(7),
                                                                Messg_Values(8),
                                                                Messg_Values(9),
                                                                Messg_Values(10),
                                                                Messg_Values(11),
                                                                Messg_Values(12),
                                                                Messg_Values(13),
                                                                Messg_Values(14),
                                                                Messg_Values(15),
                                                                SyslogItem.Message)
                                                CurServerIDTyp.WriteLine(Messg_Values(0) & VarTab & Messg_Values(1) & VarTab & Messg_Values(2) & VarTab & Messg_Values(3) & VarTab & Messg_Values(4) & VarTab & Messg_Values(5) & VarTab & Messg_Values(6) & VarTab & Messg_Values(7) & VarTab & Messg_Values(8) & VarTab & Messg_Values(9) & VarTab & Messg_Values(10) & VarTab & Messg_Values(11) & VarTab & Messg_Values(12) & VarTab & Messg_Values(13) & VarTab & Messg_Values(14) & VarTab & Messg_Values(15))

                                            End If

                                            ' Counts only kept rows, so the Id values run 0, 1, 2
                                            ' in grid order.
                                            syslogcount += 1

                                        End If

                                    End If

                                Catch ex As Exception

                                    ' An exception for one message and pattern flushes the writer
                                    ' here, which stays open, and the loops move on to the next pattern.
                                    If CurServerIDTyp IsNot Nothing Then CurServerIDTyp.Flush()

                                End Try

                                ' ComboBox18.Text is converted to a number for this comparison;
                                ' non-numeric text raises an exception that the outer catch
                                ' handles. Stopping only once rows exceed the number leaves one
                                ' extra row: a value of 100 stops at 101 rows.
                                If DataGridView5.Rows.Count > ComboBox18.Text Then
                                    Exit For
                                End If

                            Next

                            ' The same check repeated so the message loop ends as well, not just
                            ' the pattern loop.
                            If DataGridView5.Rows.Count > ComboBox18.Text Then
                                Exit For
                            End If

                        Next

                        ' The export button is only enabled when at least one row was kept;
                        ' otherwise it keeps whatever state it had before.
                        If syslogcount > 0 Then Bt_excel.Enabled = True
                        ' Closed on the normal path; each early exit above also closes the writer.
                        CurServerIDTyp.Close()

                        If DataGridView5.Rows.Count > 0 Then

                            ' Selects the first grid cell and shows the text held in that row's
                            ' Message column.
                            DataGridView5.Rows(0).Cells(0).Selected = True
                            RichTextBox3.Text = CStr(DataGridView5.Rows(0).Cells("SyslogMessage").Value)

                        Else

                            RichTextBox3.Text = ""

                        End If

                    Catch ex As Exception

                        ' Reports the number of patterns and the exception text. The Nothing check
                        ' covers failures that happen before CreateText has returned a writer.
                        MsgBox("Error parsing " & SyslogConfig2.Count & vbCrLf & ex.Message, MsgBoxStyle.OkOnly, "ZALVAVIA Info")
                        If CurServerIDTyp IsNot Nothing Then CurServerIDTyp.Close()

                    End Try

                End If

            End If

        End If

    End Sub

End Class
