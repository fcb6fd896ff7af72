' Rewrites date and time literals inside query text into Unix-epoch seconds or into start/end
' range clauses, built on the two shared converters EpochToDateTime and DateTimeToEpoch.
' ManagementDate_bk, tp and ManagementDate_old all split the input on single quotes, so
' even-indexed pieces are the text between literals and odd-indexed pieces are the literal
' contents. They walk the pieces in order and rebuild a new string. A quoted full timestamp
' becomes its epoch value, while a partial date that follows text containing "as " is widened to a
' 00:00:00 to 23:59:59 span whose two epochs feed an interval or between clause, optionally
' prefixed with a table name. When Unencrypted is True and the text holds "isnull(", a separate
' pass rewrites the literals that follow the isnull( text, with quanteVolte and datamancante as
' helpers in ManagementDate_bk. All members are Shared and the class has no fields, so calls share
' no state and can come in any order.
Imports System.Text.RegularExpressions

Public Class ManagementDate

    ''' <summary>
    ''' ritorna la data di EPOCH UNIXTIME
    ''' </summary>
    ''' <param name="EpochValue">unixtime di epoch</param>
    ''' <returns>DateTime</returns>
    ''' <remarks></remarks>
    Public Shared Function EpochToDateTime(ByVal EpochValue As Integer) As DateTime

        ' Negative input is clamped to the epoch itself rather than going before 1970: 86400 gives
        ' 1970-01-02 00:00:00 and -5 gives 1970-01-01 00:00:00. The result has DateTimeKind
        ' Unspecified, so no time-zone shift is applied.
        If EpochValue >= 0 Then
            Return New Date(1970, 1, 1, 0, 0, 0).AddSeconds(EpochValue)
        Else
            Return New Date(1970, 1, 1, 0, 0, 0)
        End If

    End Function

    ''' <summary>
    ''' ritorna il valore intero della data partendo dalla shared funzione DateTime
    ''' </summary>
    ''' <param name="DateTimeValue">data DATETIME da EPOCH, il default è new date(1970,1,1)</param>
    ''' <returns>integer</returns>
    ''' <remarks></remarks>
    Public Shared Function DateTimeToEpoch(ByVal DateTimeValue As DateTime) As Integer

        Try
            ' TotalSeconds is a Double; returning it as Integer rounds to the nearest whole second
            ' (halves to even) and overflows outside the Int32 range, i.e. after 2038-01-19
            ' 03:14:07 or before 1901-12-13 20:45:52. No time-zone conversion happens, so
            ' 1970-01-02 00:00:00 gives 86400 whatever the Kind of the input.
            Return DateTimeValue.Subtract(New DateTime(1970, 1, 1, 0, 0, 0)).TotalSeconds
        Catch ex As OverflowException
            ' Overflow is passed on to the caller.
            Throw
        End Try

    End Function

    ''' <summary>
    ''' funzione che ritorna, data una stringa di testo nella variabile in input, tutte le date e orari convertiti in datepart con epoch, compreso l'orario perchè non esiste puramente una datepart data a secco
    ''' </summary>
    ''' <param name="variabile">la variabile di testo</param>
    ''' <param name="tabella">il nome della tabella da concatenare al datepart con oppure il suo CREATE TABLE, quindi verrà ritornato il create table corretto, se viene passato nullo allorà viene usato solo il nome del datepart</param>
    ''' <returns>Stringa</returns>
    Public Shared Function ManagementDate_bk(ByVal variabile As String,
                                             Optional ByVal tabella As String = Nothing,
                                             Optional ByVal Unencrypted As Boolean = False) As String

        ' Chr(39) is the single quote. The literal-rewriting branch runs only when the text
        ' contains at least one quote and Unencrypted is False; otherwise the isnull( pass below
        ' is tried, and text matching neither comes back unchanged.
        If variabile.ToString.ToLower.IndexOf(Chr(39)) >= 0 And Unencrypted = False Then
            Dim stmpDate As String = Nothing
            Dim sToVerify() As String
            Dim i As Integer = 0
            ' Example: "d >= '2020/01/02 00:00:00' and x" splits into "d >= ", "2020/01/02
            ' 00:00:00" and " and x", so even indexes are text outside quotes and odd indexes are
            ' literal contents; a doubled quote yields an empty odd piece, which keeps that
            ' parity.
            sToVerify = variabile.Split(Chr(39))

            ' stringa is the rebuilt output; pieces are appended in order, and the range branch
            ' may cut its tail back before appending a clause.
            Dim stringa As String = String.Empty

            ' Bandiera_interna is set after a piece containing "as " is appended, and makes the
            ' following piece a candidate for the partial-date range handling.
            Dim Bandiera_interna As Boolean = False
            ' m holds the length of the piece appended last, so Left(stringa, stringa.Length - m)
            ' can drop that piece again when a range clause replaces it.
            Dim m As Integer = 0
            For i = 0 To UBound(sToVerify)
                stmpDate = Nothing
                ' A full timestamp needs ':' after the first character, a '.' or '/', and a length
                ' of 19 (e.g. "2020/01/31 10:20:30") or 17 (e.g. "31/01/20 10:20:30"). Such a
                ' piece is checked without needing the "as " flag.
                If sToVerify(i).IndexOf(":") > 0 And (sToVerify(i).IndexOf(".") > 0 Or sToVerify(i).IndexOf("/") > 0) And (sToVerify(i).Length = 19 Or sToVerify(i).Length = 17) Then
                    ' For strings, <> Nothing compares against the empty string, so both Nothing
                    ' and "" skip the table prefix.
                    If tabella <> Nothing AndAlso tabella.Length > 0 Then
                        If sToVerify(i - 1).ToString.Contains(Chr(39)) Then
                            sToVerify(i - 1) = sToVerify(i - 1).Insert(sToVerify(i - 1).IndexOf(Chr(39)), tabella & ".")
                        End If
                        ' Inserts the table name before the first double quote of the preceding
                        ' text: with tabella "tab", ` where "Data" = ` becomes ` where tab."Data"
                        ' = `. The edit is made on the array element.
                        If sToVerify(i - 1).ToString.Contains("""") Then
                            sToVerify(i - 1) = sToVerify(i - 1).Insert(sToVerify(i - 1).IndexOf(""""), tabella & ".")
                        End If
                    End If
                    ' CDate parses with the current culture; a parse failure is swallowed and
                    ' leaves stmpDate Nothing, so the literal is copied back unchanged. When
                    ' "2020/01/02 00:00:00" is read as 2 January 2020, stmpDate becomes
                    ' "1577923200".
                    Try
                        stmpDate = DateTimeToEpoch(CDate(sToVerify(i)))
                    Catch ex As Exception

                    End Try
                End If

                ' stmpDate = Nothing is also true for an empty string. The range handling runs
                ' only for a piece that was not converted above and that directly follows a piece
                ' containing "as ".
                If stmpDate = Nothing And Bandiera_interna = True Then

                    Dim Nome_colonna_estratta As String = String.Empty
                    Dim iT As Integer

                    If sToVerify(i).ToLower.Contains("as ") Then
                        Dim suSplitAs() As String = Regex.Split(sToVerify(i).ToString.ToUpper, "AS")
                        Dim suTrovato_data As String = sToVerify(i)
                        If suSplitAs.Length > 1 Then
                            Nome_colonna_estratta = suSplitAs(0)
                            suTrovato_data = suTrovato_data.Replace(Nome_colonna_estratta, String.Empty)
                        End If
                    End If

                    ' Replace is case-sensitive, so only the upper-case word FLOOR is removed from
                    ' the piece.
                    If sToVerify(i).ToUpper.Contains("FLOOR") Then
                        sToVerify(i) = sToVerify(i).Replace("FLOOR", String.Empty)
                    End If

                    ' Only pieces without a quote character are normalized; Convert.ToDateTime
                    ' failures are ignored and leave the text as it was.
                    If sToVerify(i).ToLower.Contains(Chr(39)) = False And sToVerify(i).ToUpper.Contains("FLOOR") = False Then

                        Try
                            ' And binds tighter than Or, so this reads (ends with "." And length
                            ' 11) Or length 9: "31/12/2020." becomes "31/12/2020", and any
                            ' 9-character piece loses all its dots.
                            If Right(sToVerify(i), 1) = "." And sToVerify(i).Length = 11 Or sToVerify(i).Length = 9 Then
                                sToVerify(i) = sToVerify(i).Replace(".", String.Empty)
                            End If
                            ' A date-only value is given the time 00:00:00, so "31/12/2020" read
                            ' day-first becomes "2020-12-31 00:00:00", which then passes the ':'
                            ' test below.
                            sToVerify(i) = Convert.ToDateTime(sToVerify(i)).ToString("yyyy-MM-dd HH:mm:ss")

                        Catch ex As Exception

                        End Try
                    End If

                    iT = 0
                    ' Pieces without ':' past the first character skip the span logic and only
                    ' reach the flag reset.
                    If sToVerify(i).IndexOf(":") > 0 Then

                        Dim seppill() As String
                        ' The date part is split on '/' when the piece contains '.' or is 8 or 10
                        ' characters long.
                        If sToVerify(i).Contains(".") Or (sToVerify(i).ToString.Length = 8 Or sToVerify(i).ToString.Length = 10) Then
                            seppill = sToVerify(i).Split("/")
                        End If
                        Dim Stmp_senza_anni As String = String.Empty
                        Dim Stmp_senza_anni_Epoch As String = String.Empty
                        If Not seppill Is Nothing Then
                            Dim seppill2() As String
                            ' Keeps only the text before the first space of each part, dropping a
                            ' trailing time: "31", "12", "2020 10:00:00" become "31", "12",
                            ' "2020".
                            For pos As Integer = 0 To seppill.Length - 1
                                seppill2 = seppill(pos).Split(" ")
                                seppill(pos) = seppill2(0)
                            Next

                            ' iT counts the parts that are not a lone "." placeholder and comes
                            ' out the same on every pass of pos; with three parts, 2 means one
                            ' part was left out and 1 means two were.
                            For pos As Integer = 0 To seppill.Length - 1
                                iT = 0
                                For Each elem In seppill
                                    If elem.Trim <> "." Then
                                        iT += 1
                                    End If
                                Next
                                ' For iT = 2 each position appends to two strings, Stmp_senza_anni
                                ' for the start and Stmp_senza_anni_Epoch for the end. A dotted
                                ' first part adds "-12", a dotted second part adds "-12" to the
                                ' start and "-1970" to the end, and undotted parts are joined with
                                ' '/'.
                                If iT = 2 Then
                                    'qui deve verificare se c'è il punto tra i numeri trovati
                                    If pos = 0 Then
                                        If seppill(pos).Contains(".") Then
                                            Stmp_senza_anni &= "-12"
                                            Stmp_senza_anni_Epoch &= "-12"
                                        Else
                                            Stmp_senza_anni = Stmp_senza_anni & "/" & seppill(pos)
                                            Stmp_senza_anni_Epoch = Stmp_senza_anni_Epoch & "/" & seppill(pos)
                                        End If
                                    End If

                                    If pos = 1 Then
                                        If seppill(pos).Contains(".") Then
                                            Stmp_senza_anni &= "-12"
                                            Stmp_senza_anni_Epoch = Stmp_senza_anni_Epoch & "-1970"
                                        Else
                                            Stmp_senza_anni = Stmp_senza_anni & seppill(pos) & "/"
                                            Stmp_senza_anni_Epoch = Stmp_senza_anni_Epoch & seppill(pos) & "/"
                                        End If
                                    End If
                                    If pos = 2 Then

                                        If seppill(pos).Contains(".") Then
                                            ' A dotted third part has its dot turned into "00" for
                                            ' the start and "01" for the end; PadRight(4) then
                                            ' adds two spaces that become "00" or "01" each, so
                                            ' "." gives "000000" and "010101".
                                            Stmp_senza_anni = Stmp_senza_anni & seppill(pos).Replace(".", "00").PadRight(4).Replace(" ", "00")

                                            Stmp_senza_anni_Epoch = Stmp_senza_anni_Epoch & seppill(pos).Replace(".", "01").PadRight(4).Replace(" ", "01")
                                        Else

                                            Stmp_senza_anni = Stmp_senza_anni & seppill(pos)
                                            Stmp_senza_anni_Epoch = Stmp_senza_anni_Epoch & seppill(pos)
                                        End If

                                    End If

                                ElseIf iT = 1 Then

                                    ' With two placeholders and a 4-character middle part, a
                                    ' dotted first part yields "1970/" plus that middle part in
                                    ' both strings: ".", "2020", "." gives "1970/2020".
                                    If seppill(1).Length = 4 Then
                                        If pos = 0 Then
                                            If seppill(pos).Contains(".") Then
                                                Stmp_senza_anni = Stmp_senza_anni & "1970/" & seppill(1)
                                                Stmp_senza_anni_Epoch = Stmp_senza_anni_Epoch & "1970/" & seppill(1)
                                            End If
                                        End If
                                    End If

                                End If
                            Next
                            ' Any failure while building the clause is swallowed by the empty
                            ' Catch below; the piece then falls through to the normal append and
                            ' is quoted unchanged.
                            Try
                                ' Rep1 and Rep2 become the start and end of the span; a
                                ' 10-character date such as "2020-12-31" is given " 00.00.00" and
                                ' " 23.59.59". When placeholder strings were built, they replace
                                ' both.
                                Dim Rep1 As String = sToVerify(i).ToString.Replace(".", String.Empty)
                                Dim Rep2 As String = sToVerify(i).ToString.Replace(".", String.Empty)
                                If Rep1.ToString.Length = 10 Then
                                    Rep1 &= " 00.00.00"
                                End If
                                If Rep2.ToString.Length = 10 Then

                                    Rep2 &= " 23.59.59"
                                End If

                                If Stmp_senza_anni.Length > 0 Then
                                    Rep1 = Stmp_senza_anni & " 00.00.00"

                                    Rep2 = Stmp_senza_anni_Epoch & " 23.59.59"
                                End If
                                ' Dots are stripped before parsing, so " 00.00.00" becomes "
                                ' 000000".
                                Rep1 = Rep1.Replace(".", String.Empty)

                                Try
                                    ' stmpDate takes the start epoch and Rep2 is reused to hold
                                    ' the end epoch as text. If CDate fails for either, the Catch
                                    ' retries both with the day-first pattern "dd/MM/yyyy
                                    ' HH.mm.ss", and a failure there reaches the outer empty
                                    ' Catch.
                                    stmpDate = DateTimeToEpoch(CDate(Rep1))

                                    Rep2 = Rep2.Replace(".", String.Empty)
                                    Rep2 = DateTimeToEpoch(CDate(Rep2))

                                Catch ex As Exception
                                    Dim provider As System.Globalization.CultureInfo = New System.Globalization.CultureInfo(System.Globalization.CultureInfo.CurrentCulture.Name)
                                    stmpDate = DateTimeToEpoch(DateTime.ParseExact(Rep1, "dd/MM/yyyy HH.mm.ss", provider))

                                    Rep2 = Rep2.Replace(".", String.Empty)
                                    Rep2 = DateTimeToEpoch(DateTime.ParseExact(Rep2, "dd/MM/yyyy HH.mm.ss", provider))

                                End Try

                                Dim Rep1CAmb As String = String.Empty
                                Dim Rep2CAmb As String = String.Empty

                                ' When the preceding text contains "inizio", the second assignment
                                ' runs after the first, so Rep1CAmb ends as "00.00.00 - interval
                                ' ".
                                If sToVerify(i - 1).ToLower.Contains("inizio") Then
                                    Rep1CAmb = "00.00.00 + interval "
                                End If
                                If sToVerify(i - 1).ToLower.Contains("inizio") Then
                                    Rep1CAmb = "00.00.00 - interval "
                                End If

                                If sToVerify(i - 1).ToLower.Contains("second") Then
                                    Rep2CAmb = "second"

                                End If
                                ' Any text containing "second" also contains "s", so Rep2CAmb ends
                                ' as "s" whenever either test matches.
                                If sToVerify(i - 1).ToLower.Contains("s") Then
                                    Rep2CAmb = "s"
                                End If

                                ' With a table name the clause reads "(tab.<start> + interval
                                ' 'tab.<end>')"; without one it reads Rep2CAmb, Rep1CAmb, then "
                                ' (<start> between <end>')". In every case the preceding text, m
                                ' characters long, is first cut off stringa.
                                If tabella <> Nothing Then
                                    If tabella.Length > 0 Then

                                        If variabile <> Nothing Then
                                            ' Example: if the preceding piece was "x as " (m = 5),
                                            ' those 5 characters are removed before the clause is
                                            ' appended.
                                            stringa = Left(stringa, stringa.Length - m)
                                            stringa = stringa & "(" & tabella & "." & stmpDate & " + interval '" & tabella & "." & Rep2 & "')"
                                            ' Continue For skips the reset of Bandiera_interna,
                                            ' the update of m and the normal append, so the flag
                                            ' stays set and m still holds the preceding piece's
                                            ' length when the next piece is handled.
                                            Continue For
                                        Else

                                            stringa = Left(stringa, stringa.Length - m)
                                            stringa = stringa & "( " & tabella & "." & stmpDate & " between " & tabella & "." & Rep2 & "')"
                                            Continue For
                                        End If
                                    End If
                                Else
                                    If variabile <> Nothing Then
                                        stringa = Left(stringa, stringa.Length - m)
                                        stringa = stringa & Rep2CAmb & Rep1CAmb & " (" & stmpDate & " between " & Rep2 & "')"
                                        Continue For
                                    Else

                                        stringa = Left(stringa, stringa.Length - m)
                                        stringa = stringa & Rep2CAmb & Rep1CAmb & " ( " & stmpDate & " between " & Rep2 & "')"
                                        Continue For
                                    End If
                                End If
                            Catch

                            End Try
                        End If
                    End If
                    ' Reached when no clause was produced; the flag is cleared so the span
                    ' handling is tried only on the piece right after "as ".
                    Bandiera_interna = False
                End If
                m = sToVerify(i).Length
                ' Even pieces are copied raw; odd pieces are put back between quotes, carrying the
                ' epoch when one was computed, e.g. '1577923200'.
                Select Case i Mod 2 = 0
                    Case True
                        stringa &= sToVerify(i)
                    Case False

                        If stmpDate <> Nothing Then
                            stringa = stringa & Chr(39) & stmpDate & Chr(39)
                        Else
                            stringa = stringa & Chr(39) & sToVerify(i) & Chr(39)
                        End If
                End Select

                ' Checked after appending, so the flag applies to piece i + 1.
                If sToVerify(i).ToString.ToLower.Contains("as ") Then
                    Bandiera_interna = True
                End If

            Next

            ' The rewritten text is returned directly from this branch.
            Return stringa
        Else
            ' This pass runs only with Unencrypted True and "isnull(" present; it rewrites the
            ' literal that follows each isnull( piece.
            If variabile.ToString.ToLower.IndexOf("isnull(") >= 0 And Unencrypted = True Then
                Dim sToVerify() As String
                sToVerify = variabile.Split(Chr(39))
                Dim stringa As String = String.Empty
                Dim m As Integer = 0
                Dim CONDIZIONES As String = ""
                Dim CONDIZIONEM As String = ""
                Dim CONDIZIONEGiorno2 As String = ""

                For i = 0 To UBound(sToVerify)
                    ' Looks ahead to the next piece: it must contain ':' or '.' past its first
                    ' character and must fail the full-timestamp test used above, so complete
                    ' timestamps are left alone.
                    If i <> UBound(sToVerify) AndAlso (sToVerify(i + 1).LastIndexOf(":") > 0 Or sToVerify(i + 1).LastIndexOf(".") > 0) AndAlso Not (sToVerify(i + 1).IndexOf(":") > 0 And (sToVerify(i + 1).IndexOf(".") > 0 Or sToVerify(i + 1).IndexOf("/") > 0) And (sToVerify(i + 1).Length = 19 Or sToVerify(i + 1).Length = 17)) Then
                        If sToVerify(i + 1).IndexOf(" ") > 0 And sToVerify(i + 1).Split(" ").Length > 1 Then
                            sToVerify(i + 1).Split(" ")
                        Else
                            Dim datamancante1 As String = String.Empty

                            ' quanteVolte returns the separator count, e.g. 2 for "31/12/2020" and
                            ' "/".
                            Dim quanteVirgole As Integer = quanteVolte(sToVerify(i + 1), "/")
                            Dim quantePunte As Integer = quanteVolte(sToVerify(i + 1), ".")
                            ' The prefix follows the shape of the value: a 10-character slashed
                            ' value gives "0000" and a 7- or 8-character one gives "00"; when dots
                            ' are present, two slashes give "00." and one slash gives "0000.",
                            ' overriding the earlier choice.
                            If quanteVirgole > 0 Then
                                If sToVerify(i + 1).Length = 10 Then datamancante1 = "0000"
                                If sToVerify(i + 1).Length <= 8 And sToVerify(i + 1).Length >= 7 Then
                                    datamancante1 = "00"
                                    CONDIZIONEGiorno2 = datamancante(sToVerify(i + 1))
                                End If
                            End If
                            If quantePunte > 0 Then
                                If quanteVirgole = 2 Then
                                    datamancante1 = "00."
                                    CONDIZIONEGiorno2 = datamancante(sToVerify(i + 1))
                                End If
                                If quanteVirgole = 1 Then
                                    datamancante1 = "0000."
                                    CONDIZIONEGiorno2 = datamancante(sToVerify(i + 1))
                                End If
                            End If

                            ' quantePunte is an Integer used as a Boolean, so any non-zero dot
                            ' count counts here. For "31/12." (one slash, one dot) CONDIZIONES
                            ' becomes "[0000.]<" and CONDIZIONEM "-00]=".
                            If quanteVirgole > 0 Or quantePunte Then
                                CONDIZIONES = "[" & datamancante1 & "]<"
                                CONDIZIONEM = "-00]="
                            End If

                        End If
                    End If
                    ' m = 1 means the previous piece was an isnull( piece. This literal is quoted,
                    ' prefixed with CONDIZIONEGiorno2 and followed by CONDIZIONEM, and the
                    ' conditions are cleared so they apply to one literal only.
                    If (m = 1) Then
                        stringa = stringa & Chr(39) & CONDIZIONEGiorno2 & sToVerify(i) & Chr(39) & CONDIZIONEM
                        m = 0
                        CONDIZIONES = String.Empty
                        CONDIZIONEM = String.Empty
                    ElseIf (sToVerify(i).ToLower.Contains("isnull(")) Then
                        If (CONDIZIONES.Length > 0) Then
                            Dim spezzaIsNull As String() = sToVerify(i).ToLower.Split("d")

                            stringa &= spezzaIsNull(0) + CONDIZIONES + ")<"
                        Else
                            stringa &= sToVerify(i) + CONDIZIONES + ")<"
                        End If

                        m = 1
                    ElseIf m = 0 Then
                        ' Pieces outside the isnull( pattern are appended without their
                        ' surrounding quotes.
                        stringa &= sToVerify(i)
                    End If
                Next

                ' variabile is replaced only in this pass; in every other case the input is
                ' returned as given.
                variabile = stringa
            End If
        End If

        Return variabile
    End Function

    ''' <summary>
    ''' funzione che ritorna, data una stringa di testo nella variabile in input, tutte le date e orari convertiti in datepart con epoch, compreso l'orario perchè non esiste puramente una datepart data a secco
    ''' </summary>
    ''' <param name="variabile">la variabile di testo</param>
    ''' <param name="tabella">il nome della tabella da concatenare al datepart con oppure il suo CREATE TABLE, quindi verrà ritornato il create table corretto, se viene passato nullo allorà viene usato solo il nome del datepart</param>
    ''' <returns>Stringa</returns>
    Public Shared Function tp(ByVal variabile As String,
                              Optional ByVal tabella As String = Nothing,
                              Optional ByVal Unencrypted As Boolean = False) As String
        ' dataDaMeterenella_variabile accumulates the output of the isnull( pass and is set to ""
        ' before that pass starts.
        Dim dataDaMeterenella_variabile As String

        ' The first branch follows the same split, convert and rebuild scheme as
        ' ManagementDate_bk, with the differences noted below.
        If variabile.ToString.ToLower.IndexOf(Chr(39)) >= 0 And Unencrypted = False Then
            Dim stmpDate As String = Nothing
            Dim sToVerify() As String
            Dim i As Integer = 0
            sToVerify = variabile.Split(Chr(39))

            Dim stringa As String = String.Empty

            Dim Bandiera_interna As Boolean = False
            Dim m As Integer = 0
            For i = 0 To UBound(sToVerify)
                stmpDate = Nothing
                If sToVerify(i).IndexOf(":") > 0 And (sToVerify(i).IndexOf(".") > 0 Or sToVerify(i).IndexOf("/") > 0) And (sToVerify(i).Length = 19 Or sToVerify(i).Length = 17) Then
                    ' Here the preceding piece is removed from stringa, edited and appended again,
                    ' so the table prefix reaches the output. IsNot Nothing lets an empty tabella
                    ' through to the Length check, which then stops it.
                    If tabella IsNot Nothing AndAlso tabella.Length > 0 Then
                        If sToVerify(i - 1).ToString.ToLower.Contains(Chr(39)) Then
                            stringa = stringa.Substring(0, stringa.Length - sToVerify(i - 1).Length)
                            sToVerify(i - 1) = sToVerify(i - 1).Insert(sToVerify(i - 1).ToLower.IndexOf(Chr(39)), tabella & ".")
                            stringa &= sToVerify(i - 1)
                        End If

                    End If
                    ' A timestamp CDate cannot read leaves stmpDate Nothing, and the literal is
                    ' copied back quoted and unchanged.
                    Try
                        stmpDate = DateTimeToEpoch(CDate(sToVerify(i)))
                    Catch ex As Exception

                    End Try
                End If

                ' Same span handling as ManagementDate_bk: only a piece that was not converted and
                ' directly follows an "as " piece is tried.
                If stmpDate = Nothing And Bandiera_interna = True Then

                    Dim Nome_colonna_estratta As String = String.Empty
                    Dim iT As Integer

                    If sToVerify(i).ToLower.Contains("as ") Then
                        Dim suSplitAs() As String = Regex.Split(sToVerify(i).ToString.ToUpper, "AS")
                        Dim suTrovato_data As String = sToVerify(i)
                        If suSplitAs.Length > 1 Then
                            Nome_colonna_estratta = suSplitAs(0)
                            suTrovato_data = suTrovato_data.Replace(Nome_colonna_estratta, String.Empty)
                        End If
                    End If

                    If sToVerify(i).ToUpper.Contains("FLOOR") Then
                        sToVerify(i) = sToVerify(i).Replace("FLOOR", String.Empty)
                    End If

                    If sToVerify(i).ToLower.Contains(Chr(39)) = False And sToVerify(i).ToUpper.Contains("FLOOR") = False Then

                        Try
                            ' Same precedence as elsewhere: (ends with "." And 11 characters) Or 9
                            ' characters.
                            If Right(sToVerify(i), 1) = "." And sToVerify(i).Length = 11 Or sToVerify(i).Length = 9 Then
                                sToVerify(i) = sToVerify(i).Replace(".", String.Empty)
                            End If
                            sToVerify(i) = Convert.ToDateTime(sToVerify(i)).ToString("yyyy-MM-dd HH:mm:ss")

                        Catch ex As Exception

                        End Try
                    End If

                    iT = 0
                    If sToVerify(i).IndexOf(":") > 0 Then

                        Dim seppill() As String
                        If sToVerify(i).Contains(".") Or (sToVerify(i).ToString.Length = 8 Or sToVerify(i).ToString.Length = 10) Then
                            seppill = sToVerify(i).Split("/")
                        End If
                        Dim Stmp_senza_anni As String = String.Empty
                        Dim Stmp_senza_anni_Epoch As String = String.Empty
                        If Not seppill Is Nothing Then
                            Dim seppill2() As String
                            For pos As Integer = 0 To seppill.Length - 1
                                seppill2 = seppill(pos).Split(" ")
                                seppill(pos) = seppill2(0)
                            Next

                            ' Placeholder rules match ManagementDate_bk: "-12" or "-1970" for
                            ' dotted first or second parts, "000000" and "010101" for a dotted
                            ' third part, and "1970/" plus the year for two placeholders.
                            For pos As Integer = 0 To seppill.Length - 1
                                iT = 0
                                For Each elem In seppill
                                    If elem.Trim <> "." Then
                                        iT += 1
                                    End If
                                Next
                                If iT = 2 Then
                                    'qui deve verificare se c'è il punto tra i numeri trovati
                                    If pos = 0 Then
                                        If seppill(pos).Contains(".") Then
                                            Stmp_senza_anni &= "-12"
                                            Stmp_senza_anni_Epoch &= "-12"
                                        Else
                                            Stmp_senza_anni = Stmp_senza_anni & "/" & seppill(pos)
                                            Stmp_senza_anni_Epoch = Stmp_senza_anni_Epoch & "/" & seppill(pos)
                                        End If
                                    End If

                                    If pos = 1 Then
                                        If seppill(pos).Contains(".") Then
                                            Stmp_senza_anni &= "-12"
                                            Stmp_senza_anni_Epoch = Stmp_senza_anni_Epoch & "-1970"
                                        Else
                                            Stmp_senza_anni = Stmp_senza_anni & seppill(pos) & "/"
                                            Stmp_senza_anni_Epoch = Stmp_senza_anni_Epoch & seppill(pos) & "/"
                                        End If
                                    End If
                                    If pos = 2 Then

                                        If seppill(pos).Contains(".") Then
                                            Stmp_senza_anni = Stmp_senza_anni & seppill(pos).Replace(".", "00").PadRight(4).Replace(" ", "00")

                                            Stmp_senza_anni_Epoch = Stmp_senza_anni_Epoch & seppill(pos).Replace(".", "01").PadRight(4).Replace(" ", "01")
                                        Else

                                            Stmp_senza_anni = Stmp_senza_anni & seppill(pos)
                                            Stmp_senza_anni_Epoch = Stmp_senza_anni_Epoch & seppill(pos)
                                        End If

                                    End If

                                ElseIf iT = 1 Then

                                    If seppill(1).Length = 4 Then
                                        If pos = 0 Then
                                            If seppill(pos).Contains(".") Then
                                                Stmp_senza_anni = Stmp_senza_anni & "1970/" & seppill(1)
                                                Stmp_senza_anni_Epoch = Stmp_senza_anni_Epoch & "1970/" & seppill(1)
                                            End If
                                        End If
                                    End If

                                End If
                            Next
                            ' Failures from here on are swallowed, and the piece is then appended
                            ' quoted as it stands.
                            Try
                                Dim Rep1 As String = sToVerify(i).ToString.Replace(".", String.Empty)
                                Dim Rep2 As String = sToVerify(i).ToString.Replace(".", String.Empty)
                                If Rep1.ToString.Length = 10 Then
                                    Rep1 &= " 00.00.00"
                                End If
                                If Rep2.ToString.Length = 10 Then

                                    Rep2 &= " 23.59.59"
                                End If

                                If Stmp_senza_anni.Length > 0 Then
                                    Rep1 = Stmp_senza_anni & " 00.00.00"

                                    Rep2 = Stmp_senza_anni_Epoch & " 23.59.59"
                                End If
                                Rep1 = Rep1.Replace(".", String.Empty)

                                Try
                                    stmpDate = DateTimeToEpoch(CDate(Rep1))

                                    Rep2 = Rep2.Replace(".", String.Empty)
                                    Rep2 = DateTimeToEpoch(CDate(Rep2))

                                Catch ex As Exception
                                    Dim provider As System.Globalization.CultureInfo = New System.Globalization.CultureInfo(System.Globalization.CultureInfo.CurrentCulture.Name)
                                    stmpDate = DateTimeToEpoch(DateTime.ParseExact(Rep1, "dd/MM/yyyy HH.mm.ss", provider))

                                    Rep2 = Rep2.Replace(".", String.Empty)
                                    Rep2 = DateTimeToEpoch(DateTime.ParseExact(Rep2, "dd/MM/yyyy HH.mm.ss", provider))

                                End Try

                                Dim Rep1CAmb As String = String.Empty
                                Dim Rep2CAmb As String = String.Empty

                                ' As in ManagementDate_bk, the later "inizio" assignment wins and
                                ' "s" overrides "second".
                                If sToVerify(i - 1).ToLower.Contains("inizio") Then
                                    Rep1CAmb = "00.00.00 + interval "
                                End If
                                If sToVerify(i - 1).ToLower.Contains("inizio") Then
                                    Rep1CAmb = "00.00.00 - interval "
                                End If

                                If sToVerify(i - 1).ToLower.Contains("second") Then
                                    Rep2CAmb = "second"

                                End If
                                If sToVerify(i - 1).ToLower.Contains("s") Then
                                    Rep2CAmb = "s"
                                End If

                                If tabella <> Nothing Then
                                    If tabella.Length > 0 Then

                                        If variabile <> Nothing Then
                                            stringa = Left(stringa, stringa.Length - m)
                                            ' If cutting the preceding piece empties stringa, the
                                            ' between form is used instead of the interval form.
                                            If stringa.Length > 0 Then
                                                stringa = stringa & "(" & tabella & "." & stmpDate & " + interval '" & tabella & "." & Rep2 & "')"
                                            Else
                                                stringa = "( " & tabella & "." & stmpDate & " between " & tabella & "." & Rep2 & "')"
                                            End If
                                            Continue For
                                        Else

                                            stringa = Left(stringa, stringa.Length - m)
                                            stringa = stringa & "( " & tabella & "." & stmpDate & " between " & tabella & "." & Rep2 & "')"
                                            Continue For
                                        End If
                                    End If
                                Else
                                    If variabile <> Nothing Then
                                        stringa = Left(stringa, stringa.Length - m)
                                        stringa = stringa & Rep2CAmb & Rep1CAmb & " (" & stmpDate & " between " & Rep2 & "')"
                                        Continue For
                                    Else

                                        stringa = Left(stringa, stringa.Length - m)
                                        stringa = stringa & Rep2CAmb & Rep1CAmb & " ( " & stmpDate & " between " & Rep2 & "')"
                                        Continue For
                                    End If
                                End If
                            Catch

                            End Try
                        End If
                    End If
                    Bandiera_interna = False
                End If
                ' m records this piece's length for a possible cut when the next piece becomes a
                ' clause.
                m = sToVerify(i).Length
                Select Case i Mod 2 = 0
                    Case True
                        stringa &= sToVerify(i)
                    Case False

                        ' IsNot Nothing treats only a missing value as absent; an empty string
                        ' would still be quoted.
                        If stmpDate IsNot Nothing Then
                            stringa = stringa & Chr(39) & stmpDate & Chr(39)
                        Else
                            stringa = stringa & Chr(39) & sToVerify(i) & Chr(39)
                        End If
                End Select

                If sToVerify(i).ToString.ToLower.Contains("as ") Then
                    Bandiera_interna = True
                End If

            Next

            Return stringa
        Else
            dataDaMeterenella_variabile = ""
            ' Runs only with Unencrypted True and "isnull(" present. Each piece is split on the
            ' case-sensitive text "AS", and the number and content of its parts decide how the
            ' literal is rewritten.
            If variabile.ToString.ToLower.IndexOf("isnull(") >= 0 And Unencrypted = True Then
                Dim sToVerify() As String
                Dim dopoisNull As String = String.Empty
                sToVerify = variabile.Split(Chr(39))

                For i = 0 To UBound(sToVerify)
                    ' By default the piece is kept as is and goes through the append rules at the
                    ' end of the loop.
                    dopoisNull = sToVerify(i)

                    Dim siPighiavaloreAs() As String = Regex.Split(sToVerify(i), "AS")
                    If siPighiavaloreAs.Length > 1 Then
                        ' With 11 parts, a ':' in part 1 and a '.' in part 5, the output is part 1
                        ' reformatted as yyyy-MM-dd, a space and part 5, in quotes: "'2020-01-31
                        ' 10.30'" when part 1 is read as 31 January 2020 and part 5 is "10.30".
                        If siPighiavaloreAs(1).Contains(":") And siPighiavaloreAs.Length = 11 Then
                            If siPighiavaloreAs(5).Contains(".") Then

                                dopoisNull = (CDate(siPighiavaloreAs(1)).ToString("yyyy-MM-dd") & " " & siPighiavaloreAs(5))
                                dataDaMeterenella_variabile &= Chr(39) & dopoisNull & Chr(39)
                                Continue For
                            End If
                        End If
                        ' Parts 2 to 4 are taken as day, month and year and parts 6 to 8 as hours,
                        ' minutes and seconds. With only 8 parts, reading part 8 throws inside the
                        ' Try and leaves SecConFrazi Nothing, which compares equal to String.Empty
                        ' and so counts as absent.
                        If siPighiavaloreAs(1).Contains(":") And (siPighiavaloreAs.Length = 9 Or siPighiavaloreAs.Length = 8) Then

                            If siPighiavaloreAs(1).Length = 10 Then

                                If (siPighiavaloreAs(5).Contains(".") Or siPighiavaloreAs.Length = 8) Then
                                    Dim giorno1, mese1, anno1, oreConFrazi, MinConFrazi, SecConFrazi As String

                                    Try
                                        giorno1 = siPighiavaloreAs(2)
                                        mese1 = siPighiavaloreAs(3)
                                        anno1 = siPighiavaloreAs(4)
                                        oreConFrazi = siPighiavaloreAs(6)
                                        MinConFrazi = siPighiavaloreAs(7)
                                        SecConFrazi = siPighiavaloreAs(8)
                                    Catch ex As Exception

                                    End Try

                                    Dim temppera As String = String.Empty
                                    ' Both bounds start at 1971-01-01 00:00:00; fields that are
                                    ' set move both bounds, and fields that are unset widen only
                                    ' the end.
                                    Dim rettaData1 As New Date(1971, 1, 1, 0, 0, 0), rettaData2 As New Date(1971, 1, 1, 0, 0, 0)

                                    ' The text is compared numerically, so "0" or a missing value
                                    ' counts as unset.
                                    If giorno1 <> 0 Then
                                        rettaData1 = rettaData1.AddDays(giorno1 - 1)
                                        rettaData2 = rettaData2.AddDays(giorno1 - 1)
                                    Else
                                        ' An unset day pushes the end to the last day of the given
                                        ' month, using January and 1971 when those are unset too.
                                        rettaData2 = rettaData2.AddDays(DateTime.DaysInMonth(If(anno1 <> 0, CInt(anno1), rettaData2.Year), If(mese1 <> 0, CInt(mese1), rettaData2.Month)) - 1)
                                    End If

                                    ' Days are added before months and AddMonths clamps to the
                                    ' month's last day, so day 31 with month 2 lands on 1971-02-28
                                    ' before the year shift.
                                    If mese1 <> 0 Then
                                        rettaData1 = rettaData1.AddMonths(mese1 - 1)
                                        rettaData2 = rettaData2.AddMonths(mese1 - 1)
                                    Else
                                        ' An unset month widens the end by 12 months, and an unset
                                        ' year widens it to year 9999 (Date.MaxValue.Year).
                                        rettaData2 = rettaData2.AddMonths(12)

                                    End If

                                    If anno1 <> 0 Then
                                        rettaData1 = rettaData1.AddYears(anno1 - 1971)
                                        rettaData2 = rettaData2.AddYears(anno1 - 1971)
                                    Else
                                        rettaData2 = rettaData2.AddYears(Date.MaxValue.Year - rettaData2.Year)
                                    End If

                                    ' Example: day 15, month 3, year 2021 and no time parts give a
                                    ' start of 2021-03-15 00:00:00 and an end of 2021-03-15
                                    ' 23:59:59.
                                    If SecConFrazi <> String.Empty Then
                                        rettaData1 = rettaData1.AddSeconds(SecConFrazi)
                                        rettaData2 = rettaData2.AddSeconds(SecConFrazi)

                                    Else
                                        rettaData2 = rettaData2.AddSeconds(59)
                                    End If

                                    If MinConFrazi <> String.Empty Then
                                        rettaData1 = rettaData1.AddMinutes(MinConFrazi)
                                        rettaData2 = rettaData2.AddMinutes(MinConFrazi)

                                    Else
                                        rettaData2 = rettaData2.AddMinutes(59)
                                    End If

                                    If oreConFrazi <> String.Empty Then

                                        rettaData1 = rettaData1.AddHours(oreConFrazi)
                                        rettaData2 = rettaData2.AddHours(oreConFrazi)
                                    Else
                                        rettaData2 = rettaData2.AddHours(23)

                                    End If

                                    ' The " and <end>'" tail is added only when the bounds differ
                                    ' and the preceding piece contains the case-sensitive text
                                    ' "Fine precedente"; the end is written as yyyy.MM.dd.
                                    If DateTime.Compare(rettaData2, rettaData1) <> 0 And sToVerify(i - 1).Contains("Fine precedente") Then
                                        temppera = " and " & rettaData2.ToString("yyyy.MM.dd") & Chr(39)

                                        Dim tempfinale As Integer = sToVerify(i - 1).LastIndexOf("Fine precedente")
                                    End If

                                    ' The preceding piece was appended last, so cutting its length
                                    ' off the accumulator removes it before the rewritten form is
                                    ' appended.
                                    Dim lunstringa As Integer = sToVerify(i - 1).Length
                                    ' The lower-cased preceding text is split on "isnull". The
                                    ' text before it is kept, then " + ", then either the text
                                    ' after "isnull" or "+interval" in double quotes when an end
                                    ' tail exists, then the quoted start. With "x = isnull(" and a
                                    ' start of 2021-03-15 and no tail, this gives "x =  +
                                    ' ('2021.03.15'".
                                    Dim siPighiavaloreIsnu() As String = Regex.Split(sToVerify(i - 1).ToString.ToLower, "isnull")
                                    dataDaMeterenella_variabile = dataDaMeterenella_variabile.Substring(0, dataDaMeterenella_variabile.Length - (lunstringa))
                                    Dim valore As String = siPighiavaloreIsnu(0)
                                    If siPighiavaloreIsnu.Length > 1 Then
                                        valore = siPighiavaloreIsnu(1)
                                        If temppera.Length > 0 Then
                                            valore = """+interval"""
                                        End If

                                        dopoisNull = siPighiavaloreIsnu(0) & " + " & valore & Chr(39) & rettaData1.ToString("yyyy.MM.dd") & Chr(39) & temppera

                                    Else

                                        If temppera.Length > 0 Then
                                            valore = """+interval"""
                                        End If

                                        dopoisNull = " + " & siPighiavaloreIsnu(0) & Chr(39) & rettaData1.ToString("yyyy.MM.dd") & Chr(39) & temppera

                                    End If

                                    dataDaMeterenella_variabile += dopoisNull
                                    ' Continue For skips the table prefix and the append rules at
                                    ' the loop end.
                                    Continue For
                                End If
                            End If

                        End If

                        ' A part 1 with '.' and no ':' is read as a time, with parts 2 to 4 as
                        ' hours, minutes and seconds on the same 1971-01-01 base. Unset parts
                        ' widen the end by 59 seconds, 59 minutes and 23 hours.
                        If siPighiavaloreAs(1).Contains(".") And siPighiavaloreAs(1).Contains(":") = False Then
                            Dim ora1, min1, Sec1 As String

                            Try
                                ora1 = siPighiavaloreAs(2)
                                min1 = siPighiavaloreAs(3)
                                Sec1 = siPighiavaloreAs(4)

                            Catch ex As Exception

                            End Try

                            Dim stringAd As String = String.Empty
                            Dim rettaData1 As Date = New Date(1971, 1, 1, 0, 0, 0), rettaData2 As New Date(1971, 1, 1, 0, 0, 0)

                            If Sec1 <> String.Empty Then
                                rettaData1 = rettaData1.AddSeconds(Sec1)
                                rettaData2 = rettaData2.AddSeconds(Sec1)
                            Else
                                rettaData2 = rettaData2.AddSeconds(59)
                            End If

                            If min1 <> String.Empty Then
                                rettaData1 = rettaData1.AddMinutes(min1)
                                rettaData2 = rettaData2.AddMinutes(min1)
                            Else
                                rettaData2 = rettaData2.AddMinutes(59)
                            End If

                            If ora1 <> String.Empty Then
                                rettaData1 = rettaData1.AddHours(ora1)
                                rettaData2 = rettaData2.AddHours(ora1)
                            Else
                                rettaData2 = rettaData2.AddHours(23)
                            End If

                            If DateTime.Compare(rettaData2, rettaData1) <> 0 And sToVerify(i - 1).Contains("Fine precedente") Then
                                ' CStr formats the dates with the current culture, unlike the
                                ' fixed yyyy.MM.dd of the date branch.
                                stringAd = " and " & CStr(rettaData2) & Chr(39)

                                Dim tempfinale As Integer = sToVerify(i - 1).LastIndexOf("Fine precedente")
                            End If

                            Dim lunstringa As Integer = sToVerify(i - 1).Length
                            Dim siPighiavaloreIsnu() As String = Regex.Split(sToVerify(i - 1).ToString.ToLower, "isnull")
                            dataDaMeterenella_variabile = dataDaMeterenella_variabile.Substring(0, dataDaMeterenella_variabile.Length - (lunstringa))
                            Dim valore As String = siPighiavaloreIsnu(0)

                            If siPighiavaloreIsnu.Length > 1 Then

                                valore = siPighiavaloreIsnu(1)
                                If stringAd.Length > 0 Then
                                    valore = """+interval"""
                                End If

                                ' Same assembly as the date branch. This branch and the next have
                                ' no Continue For, so dopoisNull goes through the append rules at
                                ' the loop end.
                                dopoisNull = siPighiavaloreIsnu(0) & " + " & valore & Chr(39) & CStr(rettaData1) & Chr(39) & stringAd

                            Else
                                If stringAd.Length > 0 Then
                                    valore = """+interval"""
                                End If

                                dopoisNull = " + " & siPighiavaloreIsnu(0) & Chr(39) & CStr(rettaData1) & Chr(39) & stringAd

                            End If

                        End If

                        ' A part 1 with ':' and no '.' gives a date-only span on a 1970-01-01
                        ' 01:00:00 base, with the year offset taken from 1970. The values are
                        ' Integer, so a failed conversion leaves 0 and counts as unset; the year
                        ' is read first, so if part 4 is missing none of the three is set.
                        If siPighiavaloreAs(1).Contains(":") And siPighiavaloreAs(1).Contains(".") = False Then

                            Dim giorno1, mese1, anno1 As Integer
                            Try
                                anno1 = siPighiavaloreAs(4)
                                mese1 = siPighiavaloreAs(3)
                                giorno1 = siPighiavaloreAs(2)

                            Catch ex As Exception

                            End Try
                            Dim stringAd As String = String.Empty
                            Dim rettaData1 As Date = New Date(1970, 1, 1, 1, 0, 0), rettaData2 As New Date(1970, 1, 1, 1, 0, 0)

                            If giorno1 <> 0 Then
                                rettaData1 = rettaData1.AddDays(giorno1 - 1)
                                rettaData2 = rettaData2.AddDays(giorno1 - 1)

                            Else
                                rettaData2 = rettaData2.AddDays(DateTime.DaysInMonth(If(anno1 <> 0, anno1, rettaData2.Year), If(mese1 <> 0, mese1, rettaData2.Month)) - 1)

                            End If

                            If mese1 <> 0 Then
                                rettaData1 = rettaData1.AddMonths(mese1 - 1)

                                rettaData2 = rettaData2.AddMonths(mese1 - 1)

                            Else
                                rettaData2 = rettaData2.AddMonths(12)
                            End If

                            If anno1 <> 0 Then
                                rettaData1 = rettaData1.AddYears(anno1 - 1970)

                                rettaData2 = rettaData2.AddYears(anno1 - 1970)
                            Else
                                rettaData2 = rettaData2.AddYears(Date.MaxValue.Year - rettaData2.Year)

                            End If

                            If DateTime.Compare(rettaData2, rettaData1) <> 0 And sToVerify(i - 1).Contains("Fine precedente") Then
                                ' Bounds here are written as yyyy-MM-dd.
                                stringAd = " and " & rettaData2.ToString("yyyy-MM-dd") & Chr(39)

                                Dim tempfinale As Integer = sToVerify(i - 1).LastIndexOf("Fine precedente")
                            End If

                            Dim lunstringa As Integer = sToVerify(i - 1).Length
                            Dim siPighiavaloreIsnu() As String = Regex.Split(sToVerify(i - 1).ToString.ToLower, "isnull")
                            dataDaMeterenella_variabile = dataDaMeterenella_variabile.Substring(0, dataDaMeterenella_variabile.Length - (lunstringa))
                            Dim valore As String = siPighiavaloreIsnu(0)
                            If siPighiavaloreIsnu.Length > 1 Then
                                valore = siPighiavaloreIsnu(1)
                                If stringAd.Length > 0 Then
                                    valore = """+interval"""
                                End If
                                dopoisNull = siPighiavaloreIsnu(0) & " + " & valore & Chr(39) & rettaData1.ToString("yyyy-MM-dd") & Chr(39) & stringAd
                            Else
                                If stringAd.Length > 0 Then
                                    valore = """+interval"""

                                End If
                                dopoisNull = " + " & siPighiavaloreIsnu(0) & Chr(39) & rettaData1.ToString("yyyy-MM-dd") & Chr(39) & stringAd
                            End If

                        End If

                    End If

                    ' When tabella is set, the table name is inserted before a quote in the
                    ' preceding array element, for every piece after the first.
                    If tabella IsNot Nothing AndAlso tabella.Length > 0 AndAlso i > 0 Then

                        If sToVerify(i - 1).ToString.Contains(Chr(39)) Then

                            sToVerify(i - 1) = sToVerify(i - 1).Insert(sToVerify(i - 1).IndexOf(Chr(39)), tabella & ".")

                        End If

                    End If

                    ' Append rules: the first output goes in as is, as does text containing
                    ' "isnull(" or anything that follows a closing quote; other pieces are wrapped
                    ' in quotes. After "x = isnull(", the literal "abc" is added as 'abc'.
                    If dataDaMeterenella_variabile = "" Then
                        dataDaMeterenella_variabile &= dopoisNull
                    ElseIf dopoisNull.ToLower.Contains("isnull(") Or dataDaMeterenella_variabile.EndsWith(Chr(39)) Then
                        dataDaMeterenella_variabile &= dopoisNull
                    Else
                        dataDaMeterenella_variabile &= Chr(39) & dopoisNull & Chr(39)
                    End If
                Next
            End If
            ' When nothing was produced, for example without "isnull(" or with Unencrypted False,
            ' the input comes back unchanged.
            If dataDaMeterenella_variabile = "" Then dataDaMeterenella_variabile = variabile
            Return dataDaMeterenella_variabile
        End If
    End Function

    Public Shared Function ExtractData(val As String) As Date
        Dim sToVerify() As String = Regex.Split(val, "to_date")
        Dim returnVal As Date

        For i = 0 To sToVerify.Length - 1
            If i < sToVerify.Length - 1 Then Console.Write("")
        Next

        Return returnVal
    End Function

    Public Shared Function datamancante(ByVal str1 As String)
        Dim datam As String

        ' datam starts empty. The loop only runs while datam is ten characters long. The
        ' function has no As clause, so the result is returned as Object.
        datam = String.Empty

        Do While datam.Length = 10
            If str1.Length = 4 Or str1.Length = 7 Then
                datam &= "/"
            End If
            datam &= "0"
        Loop
        Return datam
    End Function

    ''' <summary>
    ''' Counts occurrences of cosacerco through Split: the upper bound of the pieces equals the
    ''' separator count, so "31/12/2020" split on "/" gives 3 pieces and returns 2, and an empty
    ''' input returns 0. There is no As clause, so the count is returned as Object.
    ''' </summary>
    Public Shared Function quanteVolte(ByVal str1 As String, cosacerco As String)
        Dim mymatches() As String

        mymatches = Split(str1, cosacerco)

        Return UBound(mymatches)

    End Function

    ''' <summary>
    ''' Uses the same split-on-quotes scheme in two passes. The first pass converts full timestamps
    ''' in place, and only if none converted does a second pass build span clauses.
    ''' </summary>
    Public Shared Function ManagementDate_old(ByVal variabile As String,
                                              Optional ByVal tabella As String = Nothing) As String
        Dim sToVerify() As String
        Dim temp As String
        Dim i As Integer

        If variabile.ToString.ToLower.IndexOf(Chr(39)) >= 0 Then
            temp = Nothing
            i = 0
            sToVerify = variabile.Split(Chr(39))

            ' Stops one short of the last piece; with balanced quotes that piece is text after the
            ' final quote and holds no literal.
            For i = 0 To UBound(sToVerify) - 1
                If sToVerify(i).IndexOf(":") > 0 And (sToVerify(i).IndexOf(".") > 0 Or sToVerify(i).IndexOf("/") > 0) And (sToVerify(i).Length = 19 Or sToVerify(i).Length = 17) Then
                    If tabella IsNot Nothing AndAlso tabella.Length > 0 Then
                        If sToVerify(i - 1).ToString.Contains(Chr(39)) Then
                            sToVerify(i - 1) = sToVerify(i - 1).Insert(sToVerify(i - 1).IndexOf(Chr(39)), tabella & ".")
                        End If
                        If sToVerify(i - 1).ToString.Contains(Chr(34)) Then
                            sToVerify(i - 1) = sToVerify(i - 1).Insert(sToVerify(i - 1).IndexOf(Chr(34)), tabella & ".")
                        End If

                    End If
                    ' A parse failure skips to the next piece and keeps temp from any earlier
                    ' success.
                    Try
                        temp = DateTimeToEpoch(CDate(sToVerify(i)))
                    Catch ex As Exception
                        Continue For
                    End Try

                    ' Each successful conversion rebuilds variabile from all pieces, with piece i
                    ' replaced by its epoch. The array is edited in place, so earlier replacements
                    ' survive later rebuilds.
                    variabile = ""
                    For key = 0 To UBound(sToVerify)
                        If i = key Then
                            sToVerify(i) = temp
                        End If
                        If key Mod 2 = 0 Then
                            variabile &= sToVerify(key)
                        Else
                            variabile &= Chr(39) & sToVerify(key) & Chr(39)
                        End If
                    Next

                End If
            Next
            ' temp is still Nothing or empty only when no timestamp converted; the span pass then
            ' runs over every piece.
            If temp = Nothing Then
                Dim tabellone As String = ""
                Dim epoch As String = Nothing

                For i = 0 To UBound(sToVerify)
                    If sToVerify(i).ToLower.Contains(Chr(39)) Then
                        Dim siPighiavaloreAs() As String = Regex.Split(sToVerify(i).ToString.ToUpper, "AS")
                        Dim daTrasformareInIsnull As String = sToVerify(i)
                        If siPighiavaloreAs.Length > 1 Then
                            tabellone = siPighiavaloreAs(0)
                            daTrasformareInIsnull = daTrasformareInIsnull.Replace(tabellone, String.Empty)
                        End If
                        epoch = daTrasformareInIsnull.Replace("isnull(", String.Empty)

                    End If
                    ' epoch keeps the last FLOOR piece seen, with the upper-case word removed, and
                    ' supplies the column text of the extract expression below.
                    If sToVerify(i).ToUpper.Contains("FLOOR") Then
                        epoch = sToVerify(i).Replace("FLOOR", String.Empty)

                    End If

                    If sToVerify(i).ToLower.Contains(Chr(39)) = False And sToVerify(i).ToUpper.Contains("FLOOR") = False Then

                        Try
                            If Right(sToVerify(i), 1) = Chr(46) And sToVerify(i).Length = 11 Or sToVerify(i).Length = 9 Then
                                sToVerify(i) = sToVerify(i).Replace(Chr(46), String.Empty)
                            End If
                            sToVerify(i) = Convert.ToDateTime(sToVerify(i)).ToString("yyyy-MM-dd HH:mm:ss")

                        Catch ex As Exception

                        End Try
                    End If

                    ' Same placeholder and span logic as ManagementDate_bk; here m is a loop
                    ' counter, not a length.
                    Dim iT As Integer = 0
                    If sToVerify(i).IndexOf(":") > 0 Then

                        Dim seppill() As String
                        If sToVerify(i).Contains(Chr(46)) Or (sToVerify(i).ToString.Length = 8 Or sToVerify(i).ToString.Length = 10) Then
                            seppill = sToVerify(i).Split(Chr(47))
                        End If
                        Dim Stmp_senza_anni As String = String.Empty
                        Dim Stmp_senza_anni_Epoch As String = String.Empty
                        If Not seppill Is Nothing Then
                            Dim seppill2() As String
                            For m = 0 To seppill.Length - 1
                                seppill2 = seppill(m).Split(" ")
                                seppill(m) = seppill2(0)
                            Next

                            For m = 0 To seppill.Length - 1
                                iT = 0
                                For Each elem In seppill
                                    If elem.Trim <> Chr(46) Then
                                        iT += 1
                                    End If
                                Next
                                If iT = 2 Then
                                    'qui deve verificare se c'è il punto tra i numeri trovati
                                    If m = 0 Then
                                        If seppill(m).Contains(Chr(46)) Then
                                            Stmp_senza_anni &= "-12"
                                            Stmp_senza_anni_Epoch &= "-12"
                                        Else
                                            Stmp_senza_anni = Stmp_senza_anni & "/" & seppill(m)
                                            Stmp_senza_anni_Epoch = Stmp_senza_anni_Epoch & "/" & seppill(m)
                                        End If
                                    End If

                                    If m = 1 Then
                                        If seppill(m).Contains(Chr(46)) Then
                                            Stmp_senza_anni &= "-12"
                                            Stmp_senza_anni_Epoch = Stmp_senza_anni_Epoch & "-1970"
                                        Else
                                            Stmp_senza_anni = Stmp_senza_anni & seppill(m) & "/"
                                            Stmp_senza_anni_Epoch = Stmp_senza_anni_Epoch & seppill(m) & "/"
                                        End If
                                    End If
                                    If m = 2 Then
                                        If seppill(m).Contains(Chr(46)) Then
                                            Stmp_senza_anni = Stmp_senza_anni & seppill(m).Replace(Chr(46), "00").PadRight(4).Replace(" ", "00")
                                            Stmp_senza_anni_Epoch = Stmp_senza_anni_Epoch & seppill(m).Replace(Chr(46), "01").PadRight(4).Replace(" ", "01")

                                        Else
                                            Stmp_senza_anni = Stmp_senza_anni & seppill(m)
                                            Stmp_senza_anni_Epoch = Stmp_senza_anni_Epoch & seppill(m)
                                        End If

                                    End If

                                ElseIf iT = 1 Then

                                    If seppill(1).Length = 4 Then
                                        If m = 0 Then
                                            If seppill(m).Contains(Chr(46)) Then
                                                Stmp_senza_anni = Stmp_senza_anni & "1970/" & seppill(1)
                                                Stmp_senza_anni_Epoch = Stmp_senza_anni_Epoch & "1970/" & seppill(1)
                                            End If
                                        End If
                                    End If

                                End If
                            Next
                            Try
                                Dim Rep1 As String = sToVerify(i).ToString.Replace(Chr(46), String.Empty)
                                Dim Rep2 As String = sToVerify(i).ToString.Replace(Chr(46), String.Empty)
                                If Rep1.ToString.Length = 10 Then
                                    Rep1 &= " 00.00.00"

                                End If
                                If Rep2.ToString.Length = 10 Then

                                    Rep2 &= " 23.59.59"
                                End If

                                If Stmp_senza_anni.Length > 0 Then
                                    Rep1 = Stmp_senza_anni & " 00.00.00"

                                    Rep2 = Stmp_senza_anni_Epoch & " 23.59.59"
                                End If
                                Rep1 = Rep1.Replace(Chr(46), String.Empty)

                                Try
                                    temp = DateTimeToEpoch(CDate(Rep1))

                                    Rep2 = Rep2.Replace(Chr(46), String.Empty)
                                    Rep2 = DateTimeToEpoch(CDate(Rep2))

                                Catch ex As Exception
                                    Dim provider As System.Globalization.CultureInfo = New System.Globalization.CultureInfo(System.Globalization.CultureInfo.CurrentCulture.Name)
                                    temp = DateTimeToEpoch(DateTime.ParseExact(Rep1, "dd/MM/yyyy HH.mm.ss", provider))

                                    Rep2 = Rep2.Replace(Chr(46), String.Empty)
                                    Rep2 = DateTimeToEpoch(DateTime.ParseExact(Rep2, "dd/MM/yyyy HH.mm.ss", provider))

                                End Try

                                ' variabile is reset and rebuilt from the non-empty pieces other
                                ' than this one and the one before it. A later matching piece
                                ' resets it again, so only the clause of the last such piece
                                ' survives.
                                variabile = Nothing
                                If iT <> 3 Then
                                    For m = 0 To UBound(sToVerify)
                                        If sToVerify(m).Length > 0 And (i <> m) And (i - 1 <> m) Then
                                            If m Mod 2 = 0 Then
                                                ' While variabile is still empty, each piece is
                                                ' lower-cased and has "00.00.00 - interval "
                                                ' removed; once something has been added, pieces are
                                                ' copied as they are, with odd ones between quotes.
                                                If variabile = Nothing Then
                                                    sToVerify(m) = sToVerify(m).ToLower.Replace("00.00.00 - interval ", String.Empty)
                                                End If

                                                variabile &= sToVerify(m)
                                            Else
                                                If variabile = Nothing Then
                                                    sToVerify(m) = sToVerify(m).ToLower.Replace("00.00.00 - interval ", String.Empty)
                                                End If

                                                variabile &= Chr(39) & sToVerify(m) & Chr(39)
                                            End If
                                        End If
                                    Next
                                End If

                                ' With a table name the clause is appended as in
                                ' ManagementDate_bk; if the rebuild left variabile empty, the
                                ' between form is used, prefixed by tabellone.
                                If tabella <> Nothing Then
                                    If tabella.Length > 0 Then
                                        If variabile <> Nothing Then
                                            variabile = variabile & "(" & tabella & "." & temp & " + interval '" & tabella & "." & Rep2 & "')"
                                        Else
                                            variabile = variabile & tabellone & "( " & tabella & "." & temp & " between " & tabella & "." & Rep2 & "')"
                                        End If
                                    End If
                                ElseIf variabile <> Nothing Then
                                    ' Without a table name, a PostgreSQL-style expression built
                                    ' from extract(epoch ...), make_interval(secs => ...) and the
                                    ' start and end epochs is appended; both branches build the
                                    ' same text.
                                    variabile = variabile & "cast(extract(epoch from make_interval(secs => extract(epoch from (" & epoch.ToLower.Replace("isnull(", String.Empty) & """+interval""" & temp & " + interval '" & epoch.ToLower.Replace("isnull(", String.Empty) & "))) between " & Rep2 & "')"
                                Else
                                    variabile = variabile & "cast(extract(epoch from make_interval(secs => extract(epoch from (" & epoch.ToLower.Replace("isnull(", String.Empty) & """+interval""" & temp & " + interval '" & epoch.ToLower.Replace("isnull(", String.Empty) & "))) between " & Rep2 & "')"
                                End If
                            Catch

                            End Try
                        End If
                    End If
                Next
            End If
        End If
        ' Returns the input unchanged when it holds no quote, otherwise the last rebuild.
        Return variabile
    End Function
End Class
