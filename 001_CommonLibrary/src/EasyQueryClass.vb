Public Class EasyQueryClass
    Function AddWhere(sender, where, ctrl)
        If ctrl = True Then

            Dim prefix As String = sender.slctCtrl.DataValueField
            Dim k As Integer = sender.slctOPRTR.SelectedIndex
            Dim text As String = sender.OperatorItems(k).Text

            If text.Contains("'") Then
                text = text.Replace("'", "")
            End If
            If text.Contains("''") Then
                text = text.Replace("''", "")
            End If
            If text = "ÖZEL" Then
                prefix = ""
                text = ""
            End If


            If where.Length > 0 And where.ToString.Contains("''") Then
                where = where.ToString.Replace("''", "")
            End If



            Dim condition As String = where


            If prefix Is Nothing Then
                prefix = ""
            End If

            If where.Length > 0 And Not where.ToString.Contains(prefix.ToString) Then
                where += " OR " '/*Karşılaştırmadan önce aralara AND OR eşitleyicileri eklenir
            End If

            If Not where.ToString.Contains(prefix) Then '/*Daha önceden Eklenmiş ifadeleri getirir
                where = where & text & " " & prefix & "'"
            End If


            If where.Contains("ProhibitWildCard") = True Then

                Return condition


            ElseIf where.Contains("InList") = True Then      '/*Eğer bir liste türüne Dahilse öncekini alır

                Return condition


            ElseIf where.Contains("InSelection") = True Then      '/* Select ifadesinin için miyim?

                Return condition


            ElseIf where.Contains("NotNull") = True And where.Contains("NotEpmty") = False Then      '/* Boş mu yoksa boş değil miyim

                Return condition


            ElseIf where.Contains("Between") = True Then      '/* Aralık lığı için miyim?

                Return condition

            ElseIf where.Contains("IsBitwise") = True Then

                Dim y As Integer = 0
                Dim text2 As String = ""
                For Each c In where.ToString.Replace(" AND ", "([bitwiseAND])")
                    If y >= 5 And (c <> "<" And c <> ">" And c <> "=") Then             '/* Sayılan Parametreiçeriyor mu buna bakılır woher ilk 5 değer operatörler olacağından alınmaz
                        If text2.Contains("'") And c = "'" Then text2 = text2.Replace("'", "").Trim : Exit For
                        text2 += c                                                      '/* Operatörlerden aldıktan sonra gelen text parametresi ve sayılar okunur

                    End If

                    If c = "(" Then
                        y = 1                                                           '/* İlk önce '(' sembölüyle gelen parametreden itibaren say artar
                    End If
                    If If(y = 1 AndAlso c = "+", True, False) Then
                        y = 2                                                           '/* // Sonra '+' işaretiyle artar
                    End If
                    If If(y = 2 AndAlso c = "1", True, False) Then
                        y = 3                                                           '/* // sonra '1' sayısıyla artar
                    End If
                    If If(y = 3 AndAlso c = ")", True, False) Then
                        y = 4                                                           '/* // son olarak ')' sembölüyle artar
                    End If
                    If If(y = 4 AndAlso (c = "<" Or c = ">" Or c = "="), True, False) Then
                        y = 5                                                           '/* // İmlenir ve 5 şart maddesi yazılarak tamamlanır
                    End If

                Next


                Dim Ftest = where.ConvertReportValues(where.GetValue("IsBitwise"))

                Ftest = Replace(Ftest, "%", ""):
                text2 = Replace(text2, "'", ""):

                If Not IsNumeric(Left(text2, 9)) Then              '/* sayısal olarak okunan parametre çözümlendiği bir tarih ifadesi mi?

                    Dim parsedate As Date

                    Try
                        parsedate = Replace(text2, "'", "")

                    Catch ex As Exception

                        Dim ci As New System.Globalization.CultureInfo("tr-TR")
                        parsedate = Replace(DateTime.ParseExact(text2, "dd.MM.yyyy", ci), "'", "")                 '/*Veritabanndaki tarih ifadesi böyledir

                    End Try


                    If sender.ToString = "slctCodeCriteria1" Then where = Replace(where, Ftest, " AND CAST(CONVERT(NVARCHAR(10), [ValidFrom], 104) AS DATE) >= '" & DateTime.Parse(parsedate)) : If Not where.ToString.EndsWith("'") Then where &= "'" ''/*"1/1/2001 11:24:54 PM" deki biçimsel anlamdır. lambda değeri seçici' den kaynaklanır.

                    If sender.ToString = "slctCodeCriteria2" Then where = Replace(where, Ftest, " AND CAST(CONVERT(NVARCHAR(10), [ValidTo], 104) AS DATE) >= '" & DateTime.Parse(parsedate)) : If Not where.ToString.EndsWith("'") Then where &= "'" ''/*"1/1/2001 11:24:54 PM" deki biçimsel anlamdır. lambda değeri seçici' den kaynaklanır.

                    If sender.ToString = "slctCodeCriteria3" Then where = Replace(where, Ftest, " AND CAST(CONVERT(NVARCHAR(10), [Created], 104) AS DATE) >= '" & DateTime.Parse(parsedate)) : If Not where.ToString.EndsWith("'") Then where &= "'" ''/*"1/1/2001 11:24:54 PM" deki biçimsel anlamdır. lambda değeri seçici' den kaynaklanır.

                End If

            End If

        End If

        Return where

    End Function

End Class
