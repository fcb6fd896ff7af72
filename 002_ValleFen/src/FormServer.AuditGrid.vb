Imports CommonLibrary
Imports System.IO

Partial Public Class FormServer
    Inherits System.Windows.Forms.Form

    Public AES As AES_Encryptor
    Public Shared ManagementDate As CommonLibrary.ManagementDate

    Public PopulatedAudit As List(Of CommonLibrary.ITAssetTool.DataType.Evento)

    Public pippa As String

    Public Last_Refresh As DateTime

    Dim Displayed_event_security() As CommonLibrary.ITAssetTool.DataType.Evento

    Public Sub popola_AuditDatagrid(ByVal where As String)
        If Last_Refresh.AddSeconds(3) >= Now And DataGridView1.Rows.Count > 0 And force_update = False Then
            Exit Sub
        End If

        RichTextBox2.Clear()
        DataGridView1.Rows.Clear()
        Dim whereSplitted = where.Split("'")
        Dim i As Integer = 0
        Dim minima_keyword As String = ""

        Dim found As Boolean = False
        Dim insert_date_first_field As Boolean = False
        Dim tipo_first_date As String = ""
        Dim first_date As Integer = 0

        Dim minima_date_from As Boolean = False
        Dim first_date_from As Integer = 0

        AuditUndecrypted = db.GetTabVar("[id_order]", Nothing, Nothing, Nothing, "")

        Dim AuditUndecryptedIS_Undecrypted As Boolean = False

        If AuditUndecrypted.Count > 0 Then
            AuditUndecryptedIS_Undecrypted = CBool(AuditUndecrypted(0).Value)
        End If


        For Each parola In whereSplitted
            If found = False Then
                If parola.ToString.ToUpper.Contains("[ID_ORDER]") Then
                    Dim minima As String = whereSplitted(i + 1)
                    If minima_keyword.Length = 0 Then
                        parola = parola.ToUpper.Replace("ID_ORDER >=", "")
                        parola = parola.ToUpper.Replace("WHERE", "")
                    End If
                    If AuditUndecryptedIS_Undecrypted = False Then
                        minima_keyword &= parola & " = " & AES.AES_Encrypt(minima, pippa) & " = "
                    Else
                        minima_keyword &= parola & " = " & minima & " = "
                    End If

                    found = True
                End If

                If parola.ToString.ToUpper.Contains("[ID_COMPUTER]") Then
                    Dim minima As String = whereSplitted(i + 1)
                    If minima_keyword.Length = 0 Then
                        parola = parola.ToUpper.Replace("ID_ORDER >=", "")
                        parola = parola.ToUpper.Replace("WHERE", "")
                    End If
                    If AuditUndecryptedIS_Undecrypted = False Then
                        minima_keyword &= parola & " = " & AES.AES_Encrypt(minima, pippa) & " = "
                    Else
                        minima_keyword &= parola & " = " & minima & " = "
                    End If
                    found = True
                End If


                If parola.ToString.ToUpper.Contains("[IDEVENT]") Then
                    Dim minima As String = whereSplitted(i + 1)
                    If minima_keyword.Length = 0 Then
                        parola = parola.ToUpper.Replace("ID_ORDER >=", "")
                        parola = parola.ToUpper.Replace("WHERE", "")
                    End If
                    If AuditUndecryptedIS_Undecrypted = False Then
                        minima_keyword &= parola & " = " & AES.AES_Encrypt(minima, pippa) & " = "
                    Else
                        minima_keyword &= parola & " = " & minima & " = "
                    End If
                    found = True
                End If


                If parola.ToString.ToUpper.Contains("[USERPHASE]") Then
                    Dim minima As String = whereSplitted(i + 1)
                    If minima_keyword.Length = 0 Then
                        parola = parola.ToUpper.Replace("ID_ORDER >=", "")
                        parola = parola.ToUpper.Replace("WHERE", "")
                    End If
                    If AuditUndecryptedIS_Undecrypted = False Then
                        minima_keyword &= parola & " = " & AES.AES_Encrypt(minima, pippa) & " = "
                    Else
                        minima_keyword &= parola & " = " & minima & " = "
                    End If
                    found = True
                End If

                If parola.ToString.ToUpper.Contains("[DOMAIN]") Then
                    Dim minima As String = whereSplitted(i + 1)
                    If minima_keyword.Length = 0 Then
                        parola = parola.ToUpper.Replace("ID_ORDER >=", "")
                        parola = parola.ToUpper.Replace("WHERE", "")
                    End If
                    If AuditUndecryptedIS_Undecrypted = False Then
                        minima_keyword &= parola & " = " & AES.AES_Encrypt(minima, pippa) & " = "
                    Else
                        minima_keyword &= parola & " = " & minima & " = "
                    End If
                    found = True
                End If

                If parola.ToString.ToUpper.Contains("[AUTHPROCESS]") Then
                    Dim minima As String = whereSplitted(i + 1)
                    If minima_keyword.Length = 0 Then
                        parola = parola.ToUpper.Replace("ID_ORDER >=", "")
                        parola = parola.ToUpper.Replace("WHERE", "")
                    End If
                    If AuditUndecryptedIS_Undecrypted = False Then
                        minima_keyword &= parola & " = " & AES.AES_Encrypt(minima, pippa) & " = "
                    Else
                        minima_keyword &= parola & " = " & minima & " = "
                    End If
                    found = True
                End If

                If parola.ToString.ToUpper.Contains("[FILETRANSFERPROTOCOL]") Then
                    Dim minima As String = whereSplitted(i + 1)
                    If minima_keyword.Length = 0 Then
                        parola = parola.ToUpper.Replace("ID_ORDER >=", "")
                        parola = parola.ToUpper.Replace("WHERE", "")
                    End If
                    If AuditUndecryptedIS_Undecrypted = False Then
                        minima_keyword &= parola & " = " & AES.AES_Encrypt(minima, pippa) & " = "
                    Else
                        minima_keyword &= parola & " = " & minima & " = "
                    End If
                    found = True
                End If

                If parola.ToString.ToUpper.Contains("[SOURCE]") Then
                    Dim minima As String = whereSplitted(i + 1)
                    If minima_keyword.Length = 0 Then
                        parola = parola.ToUpper.Replace("ID_ORDER >=", "")
                        parola = parola.ToUpper.Replace("WHERE", "")
                    End If
                    If AuditUndecryptedIS_Undecrypted = False Then
                        minima_keyword &= parola & " = " & AES.AES_Encrypt(minima, pippa) & " = "
                    Else
                        minima_keyword &= parola & " = " & minima & " = "
                    End If
                    found = True
                End If


                If parola.ToString.ToUpper.Contains("[DATETIME]") Then
                    first_date = ManagementDate.DateTimeToEpoch(CDate(whereSplitted(i + 1)))
                    If parola.ToString.ToUpper.Contains("BETWEEN") Then
                        tipo_first_date = "BETWEEN"
                    End If
                    If parola.ToString.ToUpper.Contains("MAGGIORE DI") Then
                        tipo_first_date = "MAGGIORE DI"
                    End If
                    If parola.ToString.ToUpper.Contains("MINORE DI") Then
                        tipo_first_date = "MINORE DI"
                    End If
                    If whereSplitted(i + 1).ToString.Contains("eod") = False Then
                        minima_date_from = True
                        first_date_from = ManagementDate.DateTimeToEpoch(CDate(whereSplitted(i + 1) & " 23:59:00"))
                    End If
                    If minima_keyword.Length = 0 Then
                        parola = parola.ToUpper.Replace("ID_ORDER >=", "")
                        parola = parola.ToUpper.Replace("WHERE", "")
                    End If
                    If AuditUndecryptedIS_Undecrypted = True Then
                        minima_keyword &= parola & " = " & first_date & " = "

                    End If
                    found = True
                    insert_date_first_field = True
                End If


                If parola.ToString.ToUpper.Contains("[DATETIME]") = False And parola.ToString.ToUpper.Contains("[SOURCE]") = False And parola.ToString.ToUpper.Contains("[AUTHPROCESS]") = False And parola.ToString.ToUpper.Contains("[FILETRANSFERPROTOCOL]") = False And parola.ToString.ToUpper.Contains("[DOMAIN]") = False And parola.ToString.ToUpper.Contains("[USERPHASE]") = False And parola.ToString.ToUpper.Contains("[IDEVENT]") = False And parola.ToString.ToUpper.Contains("[ID_COMPUTER]") = False And parola.ToString.ToUpper.Contains("[ID_ORDER]") = False Then
                    If insert_date_first_field = True Then
                        If minima_keyword.Contains("LIMIT") = False Then
                            parola = ReplaceFirst(parola, "AND", "")
                        End If
                        minima_keyword &= parola
                        insert_date_first_field = False
                    Else
                        minima_keyword &= parola
                    End If
                End If
            Else
                found = False
            End If
            i = i + 1 'if you need to do anything with each word
        Next
        If whereSplitted.Count > 1 Then
            If where.ToUpper.Contains("[DATETIME]") Then
            End If
        End If
        If CheckBox12.Checked = True Then
        End If
        Dim sw As StreamWriter
        Try
            sw = File.CreateText(Path.Combine(Path.GetTempPath(), "CevSoftware.txt"))
            sw.WriteLine("Id_Computer|ID_Event|TYPE|Description|User|Domain|Source|DateTime")
        Catch ex As Exception
            MsgBox("Impossibile applicare i filtri", MsgBoxStyle.OkOnly, "Like HD")
            If Not sw Is Nothing Then
                sw.Close()
            End If
            Exit Sub
        End Try

        PopulatedAudit.Clear()
        Erase Displayed_event_security

        Dim times_5_requests As Integer = 0
        Dim times_of_5 As Integer = 0
        Dim lastval As Integer = db.GetLastId("id_Order")
        If IsNumeric(ComboBox14.Text) = False Then
            sw.Close()
            Exit Sub
        End If
        Try
        While DataGridView1.Rows.Count < ComboBox14.Text
            If times_of_5 * ComboBox14.Text >= lastval Then
                Exit While
            End If
            Dim DisplayedEvent() As CommonLibrary.ITAssetTool.DataType.Evento
            If times_5_requests = 0 Or DataGridView1.Rows.Count < ComboBox14.Text Then

                If times_5_requests = 0 Then
                    If AuditUndecryptedIS_Undecrypted = False Then
                        DisplayedEvent = db.GetEvento(minima_keyword, Nothing, ComboBox14.Text, 0, 100)
                    Else
                        DisplayedEvent = db.GetEventoUnencrypted(minima_keyword, Nothing, ComboBox14.Text, 0, 100)
                    End If
                    Displayed_event_security = DisplayedEvent
                Else
                    If AuditUndecryptedIS_Undecrypted = False Then
                        DisplayedEvent = db.GetEvento(minima_keyword, Nothing, ComboBox14.Text, (times_of_5 * ComboBox14.Text), (times_of_5 * ComboBox14.Text) + ComboBox14.Text)
                    Else
                        DisplayedEvent = db.GetEventoUnencrypted(minima_keyword, Nothing, ComboBox14.Text, (times_of_5 * ComboBox14.Text), (times_of_5 * ComboBox14.Text) + ComboBox14.Text)
                    End If
                    Displayed_event_security = Displayed_event_security.Union(DisplayedEvent).ToArray()
                End If
                If DisplayedEvent.Count = 0 Then
                    sw.Close()
                    If DataGridView1.Rows.Count > 0 Then
                        DataGridView1.Rows(0).Selected = True
                    End If
                    force_update = False
                    Last_Refresh = Now
                    Return
                Else
                    times_5_requests += DisplayedEvent.Count
                End If
                times_of_5 = times_of_5 + 1
            End If

            For Each Evento As CommonLibrary.ITAssetTool.DataType.Evento In DisplayedEvent
                If DataGridView1.Rows.Count >= ComboBox14.Text Then Exit For
                If minima_date_from = True Then
                    If tipo_first_date = "BETWEEN" And Evento.Datepc >= first_date And Evento.Datepc <= first_date_from Then
                        DataGridView1.Rows.Add(Evento.id_order, Evento.Id_Computer, Evento.IdEvent, Evento.Type, Evento.Description, Evento.UserName, Evento.Domain, Evento.AuthProcess, Evento.Source, ManagementDate.EpochToDateTime(Evento.Datepc))
                        sw.WriteLine(Evento.Id_Computer & "|" & Evento.IdEvent & "|" & Evento.Type & "|" & Evento.Description & "|" & Evento.UserName & "|" & Evento.Domain & "|" & Evento.Source & "|" & ManagementDate.EpochToDateTime(Evento.Datepc))
                        PopulatedAudit.Add(Evento)
                    End If
                    If tipo_first_date = "MAGGIORE DI" And Evento.Datepc > first_date_from Then
                        DataGridView1.Rows.Add(Evento.id_order, Evento.Id_Computer, Evento.IdEvent, Evento.Type, Evento.Description, Evento.UserName, Evento.Domain, Evento.AuthProcess, Evento.Source, ManagementDate.EpochToDateTime(Evento.Datepc))
                        sw.WriteLine(Evento.Id_Computer & "|" & Evento.IdEvent & "|" & Evento.Type & "|" & Evento.Description & "|" & Evento.UserName & "|" & Evento.Domain & "|" & Evento.Source & "|" & ManagementDate.EpochToDateTime(Evento.Datepc))
                        PopulatedAudit.Add(Evento)
                    End If
                    If tipo_first_date = "MINORE DI" And Evento.Datepc < first_date Then
                        DataGridView1.Rows.Add(Evento.id_order, Evento.Id_Computer, Evento.IdEvent, Evento.Type, Evento.Description, Evento.UserName, Evento.Domain, Evento.AuthProcess, Evento.Source, ManagementDate.EpochToDateTime(Evento.Datepc))
                        sw.WriteLine(Evento.Id_Computer & "|" & Evento.IdEvent & "|" & Evento.Type & "|" & Evento.Description & "|" & Evento.UserName & "|" & Evento.Domain & "|" & Evento.Source & "|" & ManagementDate.EpochToDateTime(Evento.Datepc))
                        PopulatedAudit.Add(Evento)
                    End If
                End If
                If tipo_first_date = "MAGGIORE DI" And Evento.Datepc > first_date And minima_date_from = False Then
                    DataGridView1.Rows.Add(Evento.id_order, Evento.Id_Computer, Evento.IdEvent, Evento.Type, Evento.Description, Evento.UserName, Evento.Domain, Evento.AuthProcess, Evento.Source, ManagementDate.EpochToDateTime(Evento.Datepc))
                    sw.WriteLine(Evento.Id_Computer & "|" & Evento.IdEvent & "|" & Evento.Type & "|" & Evento.Description & "|" & Evento.UserName & "|" & Evento.Domain & "|" & Evento.Source & "|" & ManagementDate.EpochToDateTime(Evento.Datepc))
                    PopulatedAudit.Add(Evento)
                End If
                If tipo_first_date = "MINORE DI" And Evento.Datepc < first_date And minima_date_from = False Then
                    DataGridView1.Rows.Add(Evento.id_order, Evento.Id_Computer, Evento.IdEvent, Evento.Type, Evento.Description, Evento.UserName, Evento.Domain, Evento.AuthProcess, Evento.Source, ManagementDate.EpochToDateTime(Evento.Datepc))
                    sw.WriteLine(Evento.Id_Computer & "|" & Evento.IdEvent & "|" & Evento.Type & "|" & Evento.Description & "|" & Evento.UserName & "|" & Evento.Domain & "|" & Evento.Source & "|" & ManagementDate.EpochToDateTime(Evento.Datepc))
                    PopulatedAudit.Add(Evento)
                End If

                If tipo_first_date = "DAL" And Evento.Datepc >= first_date Then
                    DataGridView1.Rows.Add(Evento.id_order, Evento.Id_Computer, Evento.IdEvent, Evento.Type, Evento.Description, Evento.UserName, Evento.Domain, Evento.AuthProcess, Evento.Source, ManagementDate.EpochToDateTime(Evento.Datepc))
                    sw.WriteLine(Evento.Id_Computer & "|" & Evento.IdEvent & "|" & Evento.Type & "|" & Evento.Description & "|" & Evento.UserName & "|" & Evento.Domain & "|" & Evento.Source & "|" & ManagementDate.EpochToDateTime(Evento.Datepc))
                    PopulatedAudit.Add(Evento)
                End If
                If tipo_first_date = "AL" And Evento.Datepc <= first_date Then
                    DataGridView1.Rows.Add(Evento.id_order, Evento.Id_Computer, Evento.IdEvent, Evento.Type, Evento.Description, Evento.UserName, Evento.Domain, Evento.AuthProcess, Evento.Source, ManagementDate.EpochToDateTime(Evento.Datepc))
                    sw.WriteLine(Evento.Id_Computer & "|" & Evento.IdEvent & "|" & Evento.Type & "|" & Evento.Description & "|" & Evento.UserName & "|" & Evento.Domain & "|" & Evento.Source & "|" & ManagementDate.EpochToDateTime(Evento.Datepc))
                    PopulatedAudit.Add(Evento)
                End If
                If tipo_first_date = "BETWEEN" And Evento.Datepc = first_date Then
                    DataGridView1.Rows.Add(Evento.id_order, Evento.Id_Computer, Evento.IdEvent, Evento.Type, Evento.Description, Evento.UserName, Evento.Domain, Evento.AuthProcess, Evento.Source, ManagementDate.EpochToDateTime(Evento.Datepc))
                    sw.WriteLine(Evento.Id_Computer & "|" & Evento.IdEvent & "|" & Evento.Type & "|" & Evento.Description & "|" & Evento.UserName & "|" & Evento.Domain & "|" & Evento.Source & "|" & ManagementDate.EpochToDateTime(Evento.Datepc))
                    PopulatedAudit.Add(Evento)
                End If
                If tipo_first_date = "" Then
                    DataGridView1.Rows.Add(Evento.id_order, Evento.Id_Computer, Evento.IdEvent, Evento.Type, Evento.Description, Evento.UserName, Evento.Domain, Evento.AuthProcess, Evento.Source, ManagementDate.EpochToDateTime(Evento.Datepc))
                    sw.WriteLine(Evento.Id_Computer & "|" & Evento.IdEvent & "|" & Evento.Type & "|" & Evento.Description & "|" & Evento.UserName & "|" & Evento.Domain & "|" & Evento.Source & "|" & ManagementDate.EpochToDateTime(Evento.Datepc))
                    PopulatedAudit.Add(Evento)
                End If
                If DataGridView1.Rows.Count >= ComboBox14.Text Then Exit For
            Next
            If AuditUndecryptedIS_Undecrypted = True Then Exit While
        End While
        Finally
            sw.Close()
        End Try

        sw.Close()
        If DataGridView1.Rows.Count > 0 Then
            DataGridView1.Rows(0).Selected = True
        End If
        force_update = False
        Last_Refresh = Now

    End Sub

    Public Sub popola_AuditDatagrid_Unencrypted(ByVal where As String)
        If Last_Refresh.AddSeconds(3) >= Now And DataGridView1.Rows.Count > 0 And force_update = False Then
            Exit Sub
        End If

        RichTextBox2.Clear()
        DataGridView1.Rows.Clear()

        Dim whereSplitted = where.Split("'")
        Dim sw As StreamWriter

        Try
            sw = File.CreateText(Path.Combine(Path.GetTempPath(), "CevSoftware.txt"))
            sw.WriteLine("Id_Computer|ID_Event|TYPE|Description|User|Domain|Source|DateTime")
        Catch ex As Exception
            MsgBox("Impossibile applicare i filtri", MsgBoxStyle.OkOnly, "Like HD")
            If Not sw Is Nothing Then
                sw.Close()
            End If
            Exit Sub
        End Try

        PopulatedAudit.Clear()
        Erase Displayed_event_security

        Try
        Dim DisplayedEvent() As CommonLibrary.ITAssetTool.DataType.Evento = db.GetEventoUnencrypted(ManagementDate.ManagementDate(where, Nothing, CBool(AuditUndecrypted(0).Value)), Nothing, ComboBox14.Text, 0, 100)

        Displayed_event_security = DisplayedEvent

        For Each Evento As CommonLibrary.ITAssetTool.DataType.Evento In DisplayedEvent
            If DataGridView1.Rows.Count >= ComboBox14.Text Then
                Exit For
            End If
            DataGridView1.Rows.Add(Evento.id_order, Evento.Id_Computer, Evento.IdEvent, Evento.Type, Evento.Description, Evento.UserName, Evento.Domain, Evento.AuthProcess, Evento.Source, DateTime.Parse(Evento.DateT))
            sw.WriteLine(Evento.Id_Computer & "|" & Evento.IdEvent & "|" & Evento.Type & "|" & Evento.Description & "|" & Evento.UserName & "|" & Evento.Domain & "|" & Evento.Source & "|" & Evento.DateT)
            PopulatedAudit.Add(Evento)
        Next

        If DisplayedEvent.Count = 0 Then
            sw.Close()
            If DataGridView1.Rows.Count > 0 Then
                DataGridView1.Rows(0).Selected = True
            End If
            force_update = False
            Last_Refresh = Now
            Return
        End If

        Finally
            sw.Close()
        End Try
        If DataGridView1.Rows.Count > 0 Then
            DataGridView1.Rows(0).Selected = True
        End If
        force_update = False
        Last_Refresh = Now

    End Sub

End Class
