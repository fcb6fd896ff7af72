Imports System.IO
Imports CommonLibrary
Imports CommonLibrary.ITAssetTool.DataType

Partial Public Class FormServer
    Inherits System.Windows.Forms.Form

    Public Sub popola_AuditDatagrid(where As String)
        If Last_Refresh.AddSeconds(3) >= Now() And DataGridView1.Rows.Count > 0 And Not force_update Then Exit Sub
        RichTextBox2.Clear()
        DataGridView1.Rows.Clear()

        Dim parametro_ricerca = where.ToString.Split("'")

        Dim i As Integer = 0
        Dim where2 As String = ""

        Dim wh_saved As Boolean

        Dim En_Dis_ified_date = False

        Dim data_search As Integer = 0

        Dim variable As Integer = 0
        Dim variable2 As Boolean

        Dim freq_output As String = ""
        ' se l'utente abilita da impostazioni la possibilita di non criptare il contenuto del db,
        ' cioè di non cifrare i campi saranno semplicemente appesi e non affetti da AES

        AuditUndecrypted = db.GetTabVar(Tab.Configurations.ToString, Nothing, Nothing, Nothing, "")

        Dim NonEncryptAudit As Boolean = False

        If AuditUndecrypted.Count > 0 Then NonEncryptAudit = CBool(AuditUndecrypted.Item(0).Value)

        For Each rec In parametro_ricerca

            If wh_saved = False Then
                If rec.ToString.ToUpper.Contains(" " & Event_Sec.id_computer.ToString & " = ") = True Then
                    Dim param As String = parametro_ricerca(i + 1)

                    If where2.Length = 0 Then
                        rec = rec.ToUpper.Replace("WHERE", "")
                        rec = rec.ToUpper.Replace(" AND", "")
                    End If
                    If NonEncryptAudit = False Then
                        where2 = where2 & rec & Chr(39) & AES.AES_Encrypt(param, pippa) & Chr(39)
                    Else
                        where2 = where2 & rec & Chr(39) & param & Chr(39)

                    End If
                    wh_saved = True
                End If

                If rec.ToString.ToUpper.Contains(" " & Event_Sec.id_evento.ToString & " IN ") = True Then
                    Dim param As String = parametro_ricerca(i + 1)
                    ' ricava la stringa dopo l'operatore IN che e quello che ci serve


                    If where2.Length = 0 Then
                        rec = rec.ToUpper.Replace("WHERE", "")
                        rec = rec.ToUpper.Replace(" AND", "")
                    End If
                    If NonEncryptAudit = False Then
                        where2 = where2 & rec & Chr(39) & AES.AES_Encrypt(param, pippa) & Chr(39)
                    Else
                        where2 = where2 & rec & Chr(39) & param & Chr(39)

                    End If


                    wh_saved = True
                End If

                If rec.ToString.ToUpper.Contains(" " & Event_Sec.type.ToString & " IN ") = True Then
                    Dim param As String = parametro_ricerca(i + 1)
                    ' ricava la stringa dopo l'operatore IN che e quello che ci serve


                    If where2.Length = 0 Then
                        rec = rec.ToUpper.Replace("WHERE", "")
                        rec = rec.ToUpper.Replace(" AND", "")
                    End If
                    If NonEncryptAudit = False Then
                        where2 = where2 & rec & Chr(39) & AES.AES_Encrypt(param, pippa) & Chr(39)
                    Else
                        where2 = where2 & rec & Chr(39) & param & Chr(39)

                    End If


                    wh_saved = True
                End If

                If rec.ToString.ToUpper.Contains(" " & Event_Sec.description.ToString & " LIKE ") = True Then
                    Dim param As String = parametro_ricerca(i + 1)


                    If where2.Length = 0 Then
                        rec = rec.ToUpper.Replace("WHERE", "")
                        rec = rec.ToUpper.Replace(" AND", "")
                    End If
                    If NonEncryptAudit = False Then
                        where2 = where2 & rec & Chr(39) & AES.AES_Encrypt(param, pippa) & Chr(39)
                    Else
                        where2 = where2 & rec & Chr(39) & param & Chr(39)

                    End If


                    wh_saved = True
                End If

                If rec.ToString.ToUpper.Contains(" " & Event_Sec.username.ToString & " LIKE ") = True Then
                    Dim param As String = parametro_ricerca(i + 1)


                    If where2.Length = 0 Then
                        rec = rec.ToUpper.Replace("WHERE", "")
                        rec = rec.ToUpper.Replace(" AND", "")
                    End If
                    If NonEncryptAudit = False Then
                        where2 = where2 & rec & Chr(39) & AES.AES_Encrypt(param, pippa) & Chr(39)
                    Else
                        where2 = where2 & rec & Chr(39) & param & Chr(39)

                    End If


                    wh_saved = True
                End If

                If rec.ToString.ToUpper.Contains(" " & Event_Sec.domain.ToString & " LIKE ") = True Then
                    Dim param As String = parametro_ricerca(i + 1)


                    If where2.Length = 0 Then
                        rec = rec.ToUpper.Replace("WHERE", "")
                        rec = rec.ToUpper.Replace(" AND", "")
                    End If
                    If NonEncryptAudit = False Then
                        where2 = where2 & rec & Chr(39) & AES.AES_Encrypt(param, pippa) & Chr(39)
                    Else
                        where2 = where2 & rec & Chr(39) & param & Chr(39)

                    End If

                    wh_saved = True
                End If

                If rec.ToString.ToUpper.Contains(" " & Event_Sec.authprocess.ToString & " LIKE ") = True Then
                    Dim param As String = parametro_ricerca(i + 1)


                    If where2.Length = 0 Then
                        rec = rec.ToUpper.Replace("WHERE", "")
                        rec = rec.ToUpper.Replace(" AND", "")
                    End If
                    If NonEncryptAudit = False Then
                        where2 = where2 & rec & Chr(39) & AES.AES_Encrypt(param, pippa) & Chr(39)
                    Else
                        where2 = where2 & rec & Chr(39) & param & Chr(39)

                    End If


                    wh_saved = True
                End If

                If rec.ToString.ToUpper.Contains(" " & Event_Sec.Source.ToString & " LIKE ") = True Then
                    Dim param As String = parametro_ricerca(i + 1)


                    If where2.Length = 0 Then
                        rec = rec.ToUpper.Replace("WHERE", "")
                        rec = rec.ToUpper.Replace(" AND", "")
                    End If
                    If NonEncryptAudit = False Then
                        where2 = where2 & rec & Chr(39) & AES.AES_Encrypt(param, pippa) & Chr(39)
                    Else
                        where2 = where2 & rec & Chr(39) & param & Chr(39)

                    End If


                    wh_saved = True
                End If

                If rec.ToString.ToUpper.Contains(" " & Event_Sec.datepc.ToString & " GREATER ") = True Then

                    data_search = CommonLibrary.ManagementDate.DateTimeToEpoch(parametro_ricerca(i + 1))


                    If rec.ToString.ToUpper.Contains(ManagementDate.manData.ToString) = True Then freq_output = ManagementDate.manData.ToString
                    If rec.ToString.ToUpper.Contains(ManagementDate.manMese.ToString) = True Then freq_output = ManagementDate.manMese.ToString
                    If rec.ToString.ToUpper.Contains(ManagementDate.manAnno.ToString) = True Then freq_output = ManagementDate.manAnno.ToString


                    If Not parametro_ricerca(i + 1).ToString.Contains("00:00:00") = True Then
                        En_Dis_ified_date = True
                        variable = CommonLibrary.ManagementDate.DateTimeToEpoch(parametro_ricerca(i + 1) & " 23:59:59")
                    End If


                    If where2.Length = 0 Then
                        rec = rec.ToUpper.Replace("WHERE", "")
                        rec = rec.ToUpper.Replace(" AND", "")
                    End If
                    If Not NonEncryptAudit = False Then
                        where2 = where2 & rec & Chr(39) & data_search & Chr(39)
                    End If

                    wh_saved = True
                    variable2 = True
                End If

                ' se il rec (che sarebbe i partametri = sono gia stati gestiti preceduentemente e vanno ignorati (continue semulato)

                If rec.ToString.ToUpper.Contains(" " & Event_Sec.datepc.ToString & " GREATER ") = False And rec.ToString.ToUpper.Contains(" " & Event_Sec.source.ToString & " LIKE ") = False And rec.ToString.ToUpper.Contains(" " & Event_Sec.domain.ToString & " LIKE ") = False And rec.ToString.ToUpper.Contains(" " & Event_Sec.authprocess.ToString & " LIKE ") = False And rec.ToString.ToUpper.Contains(" " & Event_Sec.username.ToString & " LIKE ") = False And rec.ToString.ToUpper.Contains(" " & Event_Sec.description.ToString & " LIKE ") = False And rec.ToString.ToUpper.Contains(" " & Event_Sec.type.ToString & " IN ") = False And rec.ToString.ToUpper.Contains(" " & Event_Sec.id_evento.ToString & " IN ") = False And rec.ToString.ToUpper.Contains(" " & Event_Sec.id_computer.ToString & " = ") = False Then

                    If variable2 = True Then
                        If Not where2.ToString.Contains(ManagementDate.manFineGiorno) Then
                            rec = ReplaceFirst(rec, ManagementDate.manGiorno, "")
                        End If
                        where2 = where2 & rec
                        variable2 = False
                    Else
                        where2 = where2 & rec
                    End If

                End If

            Else
                wh_saved = False
            End If
            i += 1

        Next

        If parametro_ricerca.Count > 1 Then
            If where.ToString.ToUpper.Contains(" " & Event_Sec.datepc.ToString & " GREATER ") Then
            End If
        End If

        If CheckBox12.Checked = True Then
        End If


        Dim sr As StreamWriter
        Try
            sr = File.CreateText(path_log)
            sr.WriteLine(Event_Sec.id_computer & log_separator & Event_Sec.id_evento & log_separator & Event_Sec.type & log_separator & Event_Sec.description & log_separator & Event_Sec.username & log_separator & Event_Sec.domain & log_separator & Event_Sec.source & log_separator & Event_Sec.datepc)
        Catch g As Exception
            MsgBox(g_er_write_file, , g_sign)
            If Not sr Is Nothing Then sr.Close()
            Exit Sub
        End Try

        PopulatedAudit.Clear()
        Displayed_event_security = Nothing

        Try
        Dim loop_1 = 0
        Dim to_refresh_start As Integer = 0
        Dim last_id As Integer = db.GetLastId(Event_Sec.tab_sec)
        Do While DataGridView1.Rows.Count < CDbl(ComboBox14.Text)
            If to_refresh_start * CDbl(ComboBox14.Text) >= last_id Then Exit Do
            Dim next_in_row As Evento()
            If loop_1 = 0 Or DataGridView1.Rows.Count < CDbl(ComboBox14.Text) Then

                If loop_1 = 0 Then
                    If NonEncryptAudit = False Then
                        next_in_row = db.GetEvento(where2, Nothing, ComboBox14.Text, 0, 100)
                    Else
                        next_in_row = db.GetEventoUnencrypted(where2, Nothing, ComboBox14.Text, 0, 100)
                    End If

                    Displayed_event_security = next_in_row
                Else
                    If NonEncryptAudit = False Then
                        next_in_row = db.GetEvento(where2, Nothing, ComboBox14.Text, to_refresh_start * CDbl(ComboBox14.Text), to_refresh_start * CDbl(ComboBox14.Text) + CDbl(ComboBox14.Text))
                    Else
                        next_in_row = db.GetEventoUnencrypted(where2, Nothing, ComboBox14.Text, to_refresh_start * CDbl(ComboBox14.Text), to_refresh_start * CDbl(ComboBox14.Text) + CDbl(ComboBox14.Text))

                    End If
                    Displayed_event_security = Displayed_event_security.Union(next_in_row).ToArray()
                End If


                If next_in_row.Count = 0 Then
                    sr.Close()
                    If DataGridView1.Rows.Count > 0 Then
                        DataGridView1.Rows(0).Selected = True
                    End If

                    Me.force_update = False
                    Me.Last_Refresh = Now()
                    Exit Sub
                End If

                loop_1 = loop_1 + next_in_row.Count
                to_refresh_start = to_refresh_start + 1
            End If

            For Each rec In next_in_row
                If DataGridView1.Rows.Count >= CDbl(ComboBox14.Text) Then Exit For

                If En_Dis_ified_date Then

                    If freq_output = ManagementDate.manData.ToString And rec.Datepc >= data_search And rec.Datepc <= variable Then
                        DataGridView1.Rows.Add(rec.id_order, rec.Id_Computer, rec.IdEvent, rec.Type, rec.Description, rec.UserName, rec.Domain, rec.AuthProcess, rec.Source, ManagementDate.EpochToDateTime(rec.Datepc))
                        sr.WriteLine(rec.Id_Computer & log_separator & rec.IdEvent & log_separator & rec.Type & log_separator & rec.Description & log_separator & rec.UserName & log_separator & rec.Domain & log_separator & rec.Source & log_separator & ManagementDate.EpochToDateTime(rec.Datepc))
                        Me.PopulatedAudit.Add(rec)
                    End If
                    If freq_output = ManagementDate.manMese.ToString And rec.Datepc > variable Then
                        DataGridView1.Rows.Add(rec.id_order, rec.Id_Computer, rec.IdEvent, rec.Type, rec.Description, rec.UserName, rec.Domain, rec.AuthProcess, rec.Source, ManagementDate.EpochToDateTime(rec.Datepc))
                        sr.WriteLine(rec.Id_Computer & log_separator & rec.IdEvent & log_separator & rec.Type & log_separator & rec.Description & log_separator & rec.UserName & log_separator & rec.Domain & log_separator & rec.Source & log_separator & ManagementDate.EpochToDateTime(rec.Datepc))
                        Me.PopulatedAudit.Add(rec)
                    End If
                    If freq_output = ManagementDate.manAnno.ToString And rec.Datepc < data_search Then
                        DataGridView1.Rows.Add(rec.id_order, rec.Id_Computer, rec.IdEvent, rec.Type, rec.Description, rec.UserName, rec.Domain, rec.AuthProcess, rec.Source, ManagementDate.EpochToDateTime(rec.Datepc))
                        sr.WriteLine(rec.Id_Computer & log_separator & rec.IdEvent & log_separator & rec.Type & log_separator & rec.Description & log_separator & rec.UserName & log_separator & rec.Domain & log_separator & rec.Source & log_separator & ManagementDate.EpochToDateTime(rec.Datepc))
                        Me.PopulatedAudit.Add(rec)
                    End If

                End If


                If freq_output = ManagementDate.manMese.ToString And rec.Datepc > data_search And Not En_Dis_ified_date Then
                    DataGridView1.Rows.Add(rec.id_order, rec.Id_Computer, rec.IdEvent, rec.Type, rec.Description, rec.UserName, rec.Domain, rec.AuthProcess, rec.Source, ManagementDate.EpochToDateTime(rec.Datepc))
                    sr.WriteLine(rec.Id_Computer & log_separator & rec.IdEvent & log_separator & rec.Type & log_separator & rec.Description & log_separator & rec.UserName & log_separator & rec.Domain & log_separator & rec.Source & log_separator & ManagementDate.EpochToDateTime(rec.Datepc))
                    Me.PopulatedAudit.Add(rec)
                End If
                If freq_output = ManagementDate.manAnno.ToString And rec.Datepc < data_search And Not En_Dis_ified_date Then
                    DataGridView1.Rows.Add(rec.id_order, rec.Id_Computer, rec.IdEvent, rec.Type, rec.Description, rec.UserName, rec.Domain, rec.AuthProcess, rec.Source, ManagementDate.EpochToDateTime(rec.Datepc))
                    sr.WriteLine(rec.Id_Computer & log_separator & rec.IdEvent & log_separator & rec.Type & log_separator & rec.Description & log_separator & rec.UserName & log_separator & rec.Domain & log_separator & rec.Source & log_separator & ManagementDate.EpochToDateTime(rec.Datepc))
                    Me.PopulatedAudit.Add(rec)
                End If

                If freq_output = ManagementDate.manAfter.ToString And rec.Datepc >= data_search Then
                    DataGridView1.Rows.Add(rec.id_order, rec.Id_Computer, rec.IdEvent, rec.Type, rec.Description, rec.UserName, rec.Domain, rec.AuthProcess, rec.Source, ManagementDate.EpochToDateTime(rec.Datepc))
                    sr.WriteLine(rec.Id_Computer & log_separator & rec.IdEvent & log_separator & rec.Type & log_separator & rec.Description & log_separator & rec.UserName & log_separator & rec.Domain & log_separator & rec.Source & log_separator & ManagementDate.EpochToDateTime(rec.Datepc))
                    Me.PopulatedAudit.Add(rec)
                End If
                If freq_output = ManagementDate.manBefore.ToString And rec.Datepc <= data_search Then
                    DataGridView1.Rows.Add(rec.id_order, rec.Id_Computer, rec.IdEvent, rec.Type, rec.Description, rec.UserName, rec.Domain, rec.AuthProcess, rec.Source, ManagementDate.EpochToDateTime(rec.Datepc))
                    sr.WriteLine(rec.Id_Computer & log_separator & rec.IdEvent & log_separator & rec.Type & log_separator & rec.Description & log_separator & rec.UserName & log_separator & rec.Domain & log_separator & rec.Source & log_separator & ManagementDate.EpochToDateTime(rec.Datepc))
                    Me.PopulatedAudit.Add(rec)
                End If

                If freq_output = ManagementDate.manData.ToString And rec.Datepc = data_search Then
                    DataGridView1.Rows.Add(rec.id_order, rec.Id_Computer, rec.IdEvent, rec.Type, rec.Description, rec.UserName, rec.Domain, rec.AuthProcess, rec.Source, ManagementDate.EpochToDateTime(rec.Datepc))
                    sr.WriteLine(rec.Id_Computer & log_separator & rec.IdEvent & log_separator & rec.Type & log_separator & rec.Description & log_separator & rec.UserName & log_separator & rec.Domain & log_separator & rec.Source & log_separator & ManagementDate.EpochToDateTime(rec.Datepc))
                    Me.PopulatedAudit.Add(rec)
                End If

                If freq_output = "" Then
                    DataGridView1.Rows.Add(rec.id_order, rec.Id_Computer, rec.IdEvent, rec.Type, rec.Description, rec.UserName, rec.Domain, rec.AuthProcess, rec.Source, ManagementDate.EpochToDateTime(rec.Datepc))
                    sr.WriteLine(rec.Id_Computer & log_separator & rec.IdEvent & log_separator & rec.Type & log_separator & rec.Description & log_separator & rec.UserName & log_separator & rec.Domain & log_separator & rec.Source & log_separator & ManagementDate.EpochToDateTime(rec.Datepc))
                    Me.PopulatedAudit.Add(rec)
                End If

                If DataGridView1.Rows.Count >= CDbl(ComboBox14.Text) Then Exit For
            Next
            'if una volta gia usato ald avaored con l'unencryped allora inutile cercare i dati di ogni singola riga + o - come brute forse
            If NonEncryptAudit Then Exit Do
        Loop

        Finally
            sr.Close()
        End Try
        If DataGridView1.Rows.Count > 0 Then
            DataGridView1.Rows(0).Selected = True
        End If
        Me.force_update = False
        Me.Last_Refresh = Now()

    End Sub

    Public Sub popola_AuditDatagrid_Unencrypted(where As String)

        'se se la aggiorniamo piu della soglia minore di secondI di tempoc magari scaduto, o comunque non distante widely dal refresh automatico, oppure se non sia richiesto un refresh forzato (funziona la data<>
        If Last_Refresh.AddSeconds(3) >= Now() And DataGridView1.Rows.Count > 0 And force_update = False Then Exit Sub
        RichTextBox2.Clear()
        DataGridView1.Rows.Clear()

        Dim parametro_ricerca = where.ToString.Split("'")

        Dim sr As StreamWriter
        Try
            sr = File.CreateText(path_log)
            sr.WriteLine(Event_Sec.id_computer & log_separator & Event_Sec.id_evento & log_separator & Event_Sec.type & log_separator & Event_Sec.description & log_separator & Event_Sec.username & log_separator & Event_Sec.domain & log_separator & Event_Sec.source & log_separator & Event_Sec.datepc)
        Catch g As Exception
            MsgBox(g_er_write_file, , g_sign)
            If Not sr Is Nothing Then sr.Close()
            Exit Sub
        End Try

        PopulatedAudit.Clear()
        Displayed_event_security = Nothing

        Try
        Displayed_event_security = db.GetEventoUnencrypted(CommonLibrary.ManagementDate.ManagementDate(where, Nothing, CBool(AuditUndecrypted.Item(0).Value)), Nothing, ComboBox14.Text, 0, 100)
        For Each rec In Displayed_event_security
            If DataGridView1.Rows.Count >= CDbl(ComboBox14.Text) Then Exit For
            DataGridView1.Rows.Add(rec.id_order, rec.Id_Computer, rec.IdEvent, rec.Type, rec.Description, rec.UserName, rec.Domain, rec.AuthProcess, rec.Source, Date.Parse(rec.DateT))

            sr.WriteLine(rec.Id_Computer & log_separator & rec.IdEvent & log_separator & rec.Type & log_separator & rec.Description & log_separator & rec.UserName & log_separator & rec.Domain & log_separator & rec.Source & log_separator & rec.Datet)
            Me.PopulatedAudit.Add(rec)
        Next

        If Displayed_event_security.Count = 0 Then
            sr.Close()
            If DataGridView1.Rows.Count > 0 Then
                DataGridView1.Rows(0).Selected = True
            End If

            Me.force_update = False
            Me.Last_Refresh = Now()
            Exit Sub
        End If
        Finally
            sr.Close()
        End Try
        If DataGridView1.Rows.Count > 0 Then
            DataGridView1.Rows(0).Selected = True
        End If

        Me.force_update = False
        Me.Last_Refresh = Now()
    End Sub

End Class
