' Builds PDF reports from inventory data with MigraDoc, saves each one under the application base
' directory and mails it as an attachment through MailKit. The report methods share one path: they
' lay out a section with one table, fill rows from a data source, put a date, logo, title and
' optional filter line in the header and page numbering in the footer, render, save under a
' timestamped random name, pause 2.5 seconds and then call Send_Mail. Send_Mail derives a key from
' StringTable texts through cerchio, linea, Rombo, decypher and the tocco field, and uses it to
' decrypt the stored SMTP password. elabora_report gathers the install, removal and
' current-install data for docToPDF_PrintReport. As side effects it refills temporary tables and
' queues dashboard entries. The db field is shared: docToPDF_PrintReport, docToPDF_Computer and
' the two mail methods assign it, while elabora_report only reads it, so it must be set before
' elabora_report runs.
Imports CommonLibrary.ITAssetTool.DataType
Imports MigraDoc.DocumentObjectModel
Imports MigraDoc.DocumentObjectModel.Styles
Imports MigraDoc.Rendering
Imports MigraDoc.DocumentObjectModel.Tables
Imports TextResources

''' <summary>
''' Holds the shared database handle, the logo path and the tocco key fragment. An instance keeps
''' state between calls because several methods reassign db.
''' </summary>
Public Class Report
    ''' <summary>
    ''' Shared database handle. Send_Mail, Send_Mail_old, docToPDF_PrintReport and docToPDF_Computer
    ''' assign it from the configuration. elabora_report reads it without assigning it, so on a
    ''' fresh instance it is still Nothing there. docToPDF_RepSAM declares its own local db and
    ''' leaves this field alone.
    ''' </summary>
    Dim db As CommonLibrary.Database
    ''' <summary>
    ''' Logo path relative to the application base directory. Each report appends it to
    ''' AppDomain.CurrentDomain.BaseDirectory and draws the image 40 mm wide at the left of the
    ''' header.
    ''' </summary>
    Private ReadOnly logo As String = StringTable.GetText167()

    ''' <summary>
    ''' Mails one attachment to destination. The SMTP key is derived first, on every call, even when
    ''' no mail is sent. Unless destination equals the GetText025 text, settings are then reloaded
    ''' and the message is built and sent. When Type equals GetText028, message boxes report success
    ''' and failure, which makes that case interactive. Errors while connecting, logging in or
    ''' sending are logged and not rethrown.
    ''' </summary>
    Public Sub Send_Mail(destination As String, attaccement As String, Type As String)
        ' cerchio with numero 1 returns element 2 of the GetText020 text split on 'o' (see
        ' cerchio). The piece is then wrapped in GetText021 on both sides.
        Dim block As String = cerchio(StringTable.GetText020(), 1)
        Dim tocco1 As String = StringTable.GetText021() & block & StringTable.GetText021()

        ' linea joins GetText022, tocco1 and GetText023 with GetText037 separators. Rombo then
        ' swaps one marker text for the other. Rombo only replaces in one direction, so applying
        ' it before linea would give a different key.
        Dim tocco2 As String = Rombo(linea(StringTable.GetText022(), tocco1, StringTable.GetText023()))

        ' block is reused: with numero 9 the index is (9 + 2) / 2 = 5.5. As an index, VB rounds
        ' this half to even, so cerchio returns element 6 of the GetText024 pieces.
        block = cerchio(StringTable.GetText024(), 9)

        Dim tocco1_bis As String = tocco2 & block & StringTable.GetText021()
        ' The final key is decypher applied to the assembled text followed by the tocco field.
        ' Changing any of these StringTable texts, the helper functions or tocco changes the key,
        ' and an SmtpPassword encrypted with the old key then no longer decrypts to the same
        ' value.
        Dim tocco2_bis As String = decypher(tocco1_bis & tocco)

        ' A destination equal to the GetText025 text skips all mail work; only the key derivation
        ' above has run.
        If destination <> StringTable.GetText025() Then
            ' The first config chooses the database flavour: GetInstance(True, ...) needs both
            ' MSSqlIstance and SQLUser to be non-empty. VB And evaluates both sides, so both
            ' lengths are always read. The config is then replaced by db.GetConfig(False), so the
            ' mail settings below come from the database instance, not from this first read.
            Dim config As CommonLibrary.ITAssetTool.DataType.ZALVAVIAConfig = CommonLibrary.DatabasePassword.GetInstance().GetConfig()
            If config.MSSqlIstance.ToString.Length > 0 And config.SQLUser.Length > 0 Then
                db = CommonLibrary.Database.GetInstance(True, config)
            Else
                db = CommonLibrary.Database.GetInstance(False, config)
            End If
            config = db.GetConfig(False)

            ' Sender and recipient both use GetText000 as display name. The sender address is
            ' MailFrom from the reloaded config.
            Dim mail As New MimeKit.MimeMessage
            Dim messagebody As New MimeKit.BodyBuilder
            mail.From.Add(New MimeKit.MailboxAddress(StringTable.GetText000(), config.MailFrom))
            mail.To.Add(New MimeKit.MailboxAddress(StringTable.GetText000(), destination))
            ' Subject and body are Type followed by a fixed text. A Type equal to GetText028
            ' replaces only the body, with GetText029; the subject keeps the Type prefix.
            mail.Subject = Type + StringTable.GetText026()
            messagebody.TextBody = Type + StringTable.GetText027()
            If Type = StringTable.GetText028() Then
                messagebody.TextBody = StringTable.GetText029()
            End If

            ' BodyBuilder.Attachments.Add with a path reads the file from disk at this point, so
            ' the PDF must already be saved. This call sits outside every Try, so an error here
            ' reaches the caller.
            messagebody.Attachments.Add(attaccement)
            mail.Body = messagebody.ToMessageBody()

            Try
                ' The inner Try covers connect, login, send and disconnect. Any exception there is
                ' logged and, for the GetText028 type, shown in a message box. The outer Catch
                ' handles only System.Net.Mail.SmtpException.
                Using client As New MailKit.Net.Smtp.SmtpClient
                    Try
                        ' LocalDomain is the name the client announces in its SMTP HELO/EHLO
                        ' greeting; here it is set to the server host name.
                        client.LocalDomain = config.SmtpServer
                        ' With SSLTSL the connection uses SecureSocketOptions.Auto, letting
                        ' MailKit choose implicit TLS or STARTTLS from the port and the server's
                        ' offer.
                        If config.SSLTSL Then
                            'Use SSL/TSL
                            client.Connect(config.SmtpServer, Int(config.SmtpPort), MailKit.Security.SecureSocketOptions.Auto)
                            ' If Auto still ends on an unencrypted channel, the
                            ' AuthenticationException thrown here goes to the inner Catch, so the
                            ' mail is not sent without encryption.
                            If Not client.IsSecure Then Throw New System.Security.Authentication.AuthenticationException()
                        Else
                            'No SSL required
                            client.Connect(config.SmtpServer, Int(config.SmtpPort), MailKit.Security.SecureSocketOptions.None)
                        End If

                        ' The stored SmtpPassword is decrypted with the derived key before the
                        ' user name is checked, so this runs even when no login follows.
                        Dim encryptor As New CommonLibrary.AES_Encryptor()
                        Dim ep As String = encryptor.AES_Decrypt(config.SmtpPassword, tocco2_bis)
                        ' Login is attempted only when SmtpUser is non-empty. A failed login is
                        ' logged and the code still goes on to Send, so the outcome then depends
                        ' on the server's answer to Send, which the inner Catch logs if it fails.
                        If config.SmtpUser.Length > 0 Then

                            Try
                                client.Authenticate(config.SmtpUser, ep)
                            Catch ex As Exception
                                Console.WriteLine(ex.Message)
                                CommonLibrary.Logger.Log(CommonLibrary.Logger.ErrorLevel.ERR, String.Format(StringTable.GetText030() + ex.ToString()), 0)
                            End Try

                        End If
                        ' Disconnect(True) sends QUIT before closing. The success log and console
                        ' line follow only when Send returned without an exception.
                        client.Send(mail)
                        client.Disconnect(True)
                        ' Only the GetText028 type confirms success in a message box; other types
                        ' rely on the log.
                        If Type = StringTable.GetText028() Then
                            MsgBox(StringTable.GetText031(), MsgBoxStyle.OkOnly, StringTable.GetText032())
                        End If
                        CommonLibrary.Logger.Log(CommonLibrary.Logger.ErrorLevel.INFO, String.Format(StringTable.GetText033() + Type + StringTable.GetText034() + destination), 0)
                        Console.WriteLine(StringTable.GetText033() + Type + StringTable.GetText034() + destination)
                    Catch ex As Exception
                        CommonLibrary.Logger.Log(CommonLibrary.Logger.ErrorLevel.ERR, String.Format(StringTable.GetText030() + ex.ToString()), 0)
                        If Type = StringTable.GetText028() Then
                            MsgBox(ex.Message)
                        End If
                    End Try
                End Using
            Catch ex As Net.Mail.SmtpException
                ' Reached only by an SmtpException that escapes the inner Try, for example from
                ' disposing the client. It is logged the same way as the inner failures.
                CommonLibrary.Logger.Log(CommonLibrary.Logger.ErrorLevel.ERR, String.Format(StringTable.GetText030() + ex.ToString()), 0)
                If Type = StringTable.GetText028() Then
                    MsgBox(ex.Message)
                End If
            End Try

        End If
    End Sub
    ''' <summary>
    ''' Swaps one marker text for another in a single direction. If the input contains GetText035,
    ''' every occurrence becomes GetText036; otherwise every GetText036 becomes GetText035. A string
    ''' holding both only has its GetText035 occurrences changed. The untyped parameter is read
    ''' through ToString, so a Nothing argument throws.
    ''' </summary>
    Public Function Rombo(var) As String

        If var.ToString.Contains(StringTable.GetText035()) Then
            var = var.ToString.Replace(StringTable.GetText035(), StringTable.GetText036())
        Else
            var = var.ToString.Replace(StringTable.GetText036(), StringTable.GetText035())
        End If
        Return var
    End Function
    ''' <summary>
    ''' Splits the text on the letter 'o' and returns the piece at index (numero + 2) / 2. The
    ''' division yields a Double, which VB rounds half to even when it is used as an index: numero 1
    ''' gives 1.5 and index 2, numero 2 gives 2, numero 9 gives 5.5 and index 6. An index past the
    ''' last piece throws IndexOutOfRangeException. The result is returned by assigning the function
    ''' name.
    ''' </summary>
    Public Function cerchio(var, numero) As String
        Dim array As String() = var.ToString.Split("o"c)

        Dim k As Integer = numero + 2
        cerchio = array(k / 2)

    End Function

    ''' <summary>
    ''' Joins up to three parts with GetText037 as separator. var2 is added only when var3 differs
    ''' from var1. var3 is added unless var2 equals var1, in which case GetText038 is appended
    ''' instead. A trailing separator always closes the result. With distinct A, B, C and separator
    ''' s the result is A s B s C s. With var1 = var2 = A and var3 = C it is A s A GetText038 s.
    ''' </summary>
    Public Function linea(var1, var2, var3) As String
        linea = var1
        If var3 <> var1 Then
            linea = linea + StringTable.GetText037() + var2
        End If
        If var2 = var1 And var1 = var2 Then
            linea += StringTable.GetText038()
        Else
            linea = linea + StringTable.GetText037() + var3
        End If
        linea += StringTable.GetText037()

    End Function


    ''' <summary>
    ''' Applies Rombo, then rewrites every character by its 1-based position: odd positions move one
    ''' code point up and even positions one down, through Asc and Chr. The result starts from
    ''' GetText000 and grows one character per position. For an input that Rombo leaves unchanged,
    ''' 'ab' appends 'b' (odd, up) and then 'a' (even, down).
    ''' </summary>
    Public Function decypher(to_cypher As String) As String
        to_cypher = Rombo(to_cypher)
        decypher = StringTable.GetText000()
        For i As Integer = 1 To Len(to_cypher)
            ' Int(i / 2) = i / 2 holds only for even i, so positions 2, 4, 6 go down by one and
            ' positions 1, 3, 5 go up by one.
            If Int(i / 2) = i / 2 Then
                ' Two shifted codes are replaced instead of converted. An even-position character
                ' that would become code 47, just below '0', is written as GetText036. An
                ' odd-position one that would become code 58, just above '9', is written as
                ' GetText009.
                If Asc(Mid(to_cypher, i, 1)) - 1 = 47 Then
                    decypher += StringTable.GetText036()
                Else
                    decypher += Chr(Asc(Mid(to_cypher, i, 1)) - 1)
                End If
            Else
                If Asc(Mid(to_cypher, i, 1)) + 1 = 58 Then
                    decypher += StringTable.GetText009()
                Else
                    decypher += Chr(Asc(Mid(to_cypher, i, 1)) + 1)
                End If
            End If
        Next
    End Function

    ''' <summary>
    ''' Sends a message with the same subject, body and attachment rules as Send_Mail, but through
    ''' System.Net.Mail instead of MailKit. SmtpPassword is passed as stored, without the decryption
    ''' that Send_Mail applies. The GetText025 destination check is not made here.
    ''' </summary>
    Public Sub Send_Mail_old(destination As String, attaccement As String, Type As String)
        ' Chooses the database instance the same way as Send_Mail, then reloads the config from
        ' it.
        Dim config As CommonLibrary.ITAssetTool.DataType.ZALVAVIAConfig = CommonLibrary.DatabasePassword.GetInstance().GetConfig()
        If config.MSSqlIstance.ToString.Length > 0 And config.SQLUser.Length > 0 Then
            db = CommonLibrary.Database.GetInstance(True, config)
        Else
            db = CommonLibrary.Database.GetInstance(False, config)
        End If
        config = db.GetConfig(False)

        'Destinazione e corpo email
        Dim MailToSend As New Net.Mail.MailMessage
        ' The sender address has no display name. To.Add parses destination, so a malformed
        ' address throws before any sending is attempted.
        MailToSend.From = New Net.Mail.MailAddress(config.MailFrom)
        MailToSend.To.Add(destination)
        MailToSend.Subject = Type + StringTable.GetText026()
        MailToSend.Body = Type + StringTable.GetText027()

        If Type = StringTable.GetText028() Then
            MailToSend.Body = StringTable.GetText029()
        End If

        'allegato
        Dim mailattachment As New Net.Mail.Attachment(attaccement)
        MailToSend.Attachments.Add(mailattachment)

        'Invio mail al destinatario
        Dim client As New Net.Mail.SmtpClient(config.SmtpServer)
        client.Port = config.SmtpPort
        ' Credentials and EnableSsl are both set only inside this branch, so without a user name
        ' the client keeps its default SSL setting.
        If config.SmtpUser.ToString.Length > 0 Then

            client.Credentials = New Net.NetworkCredential(config.SmtpUser, config.SmtpPassword)
            client.EnableSsl = config.SSLTSL
        End If
        ' Only SmtpException is caught, and only its message is printed to the console; nothing is
        ' logged and no message box is shown.
        Try
            client.Send(MailToSend)
            Console.WriteLine(Now + StringTable.GetText039())
        Catch ex As Net.Mail.SmtpException
            Console.WriteLine((ex).Message)
        End Try
    End Sub

    ''' <summary>
    ''' Collects a change record for each monitored software that matches the filter and returns the
    ''' records that have current installs or removals. Along the way it refills four temporary
    ''' tables through ClearTabVar and AddTabVar with counts and computer id lists. It also queues
    ''' dashboard entries that are stored in one call at the end. print_option picks the dashboard
    ''' entries when destinatario differs from GetText025: 0 for new installs, any other value for
    ''' removals.
    ''' </summary>
    Public Function elabora_report(print_option As Integer) As List(Of ReportSoftware)
        Dim totalJson As New List(Of ReportSoftware)
        Dim report_Software As New List(Of ReportSoftware)
        ' Base filter for GetSoftware. Exclusion clauses are appended only when it differs from
        ' GetText000.
        Dim filtro_Final As String = StringTable.GetText040()

        '*******************************************	
        'INSERITO PER GESTIRE LE ESCLUSIONI LECITE*
        '*******************************************	
        If filtro_Final <> StringTable.GetText000() Then
            ' The first exclusion filter is prefixed with GetText042 and each later one with
            ' GetText044, and every one is closed with GetText043. GetText045 ends the list only
            ' when at least one exclusion exists. With filters F1 and F2 the filter grows by
            ' GetText042 F1 GetText043 GetText044 F2 GetText043 GetText045; with no exclusions it
            ' stays unchanged.
            Dim esclusioni As New List(Of CommonLibrary.ITAssetTool.DataType.Exclusion)
            esclusioni = db.GetExclusion(StringTable.GetText041())
            Dim i As Integer = 0
            For Each es As CommonLibrary.ITAssetTool.DataType.Exclusion In esclusioni
                If i = 0 Then
                    filtro_Final += StringTable.GetText042() & es.Filter & StringTable.GetText043()
                Else
                    filtro_Final += StringTable.GetText044() & es.Filter & StringTable.GetText043()
                End If
                i += 1
            Next
            If esclusioni.Count > 0 Then
                filtro_Final += StringTable.GetText045()
            End If
        End If

        'Generazione dashboard indirizzata all'utente selezionato
        Dim total_Dashboards As New List(Of CommonLibrary.ITAssetTool.DataType.DASHBOARD)

        'Prepara database in memoria
        Dim mydbconnection As Object = db.GetDBMemoryBackupConnection()
        ' The in-memory backup connection is opened once before Prepare_Report and the loop. It is
        ' passed to every GetChanges call and closed after the loop, before the dashboards are
        ' written.
        db.Prepare_Report()
        'Prendo la lista di tutti i pc inclusi nel report

        Dim cs As Computer() = db.GetComputer(Nothing, True)

        Dim csft = db.GetSoftware(filtro_Final, Nothing, Nothing, False)
        Dim counter As Integer = csft.Count
        Dim id_soft As Integer = 0

        ' Each temporary table is emptied first, so it only holds rows from this run. GetText046
        ' receives the counts; GetText047, GetText048 and GetText049 receive the id lists of
        ' currently installed, newly installed and removed computers.
        db.ClearTabVar(StringTable.GetText046())
        db.ClearTabVar(StringTable.GetText047())
        db.ClearTabVar(StringTable.GetText048())
        db.ClearTabVar(StringTable.GetText049())

        For Each scanner In csft

            ' The id from the filtered list is used to re-read the full software record, whose
            ' Monitor flag decides whether a change record is fetched.
            id_soft = scanner.Id_Software
            Dim software As Software() = Nothing

            ' The filter is GetText050 followed by the id. An id with no match, or one whose
            ' Monitor is False, is skipped and leaves no record.
            software = db.GetSoftware(StringTable.GetText050() & id_soft, Nothing, Nothing, False)

            If software.Length > 0 Then
                If software(0).Monitor Then
                    report_Software = Nothing
                    ' GetChanges receives the memory connection, the computer list and this
                    ' software id, with 99999 passed as given. Only element 0 of the result is
                    ' used.
                    report_Software = db.GetChanges(mydbconnection, True, 99999, StringTable.GetText000(), cs, id_soft)
                    If report_Software.Count > 0 Then
                        ' The outer test keeps software with current installs or removals, and
                        ' only those are added to totalJson. The inner test, on new installs or
                        ' removals, decides whether the temporary tables are filled. Software with
                        ' only current installs is returned but gets no table rows. Software with
                        ' only new installs is skipped entirely. The counts are read late-bound
                        ' through CallByName with the property name in GetText051.
                        If CallByName(report_Software(0).CurrentlyInstall, StringTable.GetText051(), CallType.Get) > 0 Or CallByName(report_Software(0).Removed, StringTable.GetText051(), CallType.Get) > 0 Then
                            If CallByName(report_Software(0).NewInstall, StringTable.GetText051(), CallType.Get) > 0 Or CallByName(report_Software(0).Removed, StringTable.GetText051(), CallType.Get) > 0 Then
                                ' The counts row joins the GetText052 values of the current, new
                                ' and removed lists with GetText053. Values 5, 2 and 1 give 5
                                ' GetText053 2 GetText053 1.
                                db.AddTabVar(StringTable.GetText046(), report_Software(0).Id_Software, CallByName(report_Software(0).CurrentlyInstall, StringTable.GetText052(), CallType.Get) & StringTable.GetText053() & CallByName(report_Software(0).NewInstall, StringTable.GetText052(), CallType.Get) & StringTable.GetText053() & CallByName(report_Software(0).Removed, StringTable.GetText052(), CallType.Get))
                                ' Each id list starts from GetText000 and puts GetText053 before
                                ' every id, so computers 4 and 7 give GetText000 GetText053 4
                                ' GetText053 7, with the separator in front of the first id as
                                ' well. An empty list adds no row.
                                If CallByName(report_Software(0).CurrentlyInstall, StringTable.GetText052(), CallType.Get) > 0 Then
                                    Dim id_pc As String = StringTable.GetText000()
                                    For Each pc As Object In report_Software(0).CurrentlyInstall
                                        id_pc = id_pc & StringTable.GetText053() & CallByName(pc, StringTable.GetText054(), CallType.Get)
                                    Next
                                    db.AddTabVar(StringTable.GetText047(), report_Software(0).Id_Software, id_pc)
                                End If
                                If CallByName(report_Software(0).NewInstall, StringTable.GetText052(), CallType.Get) > 0 Then
                                    Dim id_pc As String = StringTable.GetText000()
                                    For Each pc As Object In report_Software(0).NewInstall
                                        id_pc = id_pc & StringTable.GetText053() & CallByName(pc, StringTable.GetText054(), CallType.Get)
                                    Next
                                    db.AddTabVar(StringTable.GetText048(), report_Software(0).Id_Software, id_pc)
                                End If
                                If CallByName(report_Software(0).Removed, StringTable.GetText052(), CallType.Get) > 0 Then
                                    Dim id_pc As String = StringTable.GetText000()
                                    For Each pc As Object In report_Software(0).Removed
                                        id_pc = id_pc & StringTable.GetText053() & CallByName(pc, StringTable.GetText054(), CallType.Get)
                                    Next
                                    db.AddTabVar(StringTable.GetText049(), report_Software(0).Id_Software, id_pc)
                                End If
                            End If

                            ' Added whenever the outer test passed, whether or not the inner one
                            ' did. This list is what docToPDF_PrintReport renders.
                            totalJson.Add(report_Software(0))

                            ' When destinatario equals GetText025, both kinds are queued. New
                            ' installs are labelled GetText056 with the computer read through
                            ' GetText055; removals are labelled GetText010 with the computer read
                            ' through GetText057. Every entry carries the current time as an epoch
                            ' value from DateTimeToEpoch.
                            If destinatario = StringTable.GetText025() Then

                                For Each pc As Object In report_Software(0).NewInstall

                                    Dim dash_PC As New CommonLibrary.ITAssetTool.DataType.DASHBOARD(CallByName(pc, StringTable.GetText055(), CallType.Get), report_Software(0).Id_Software, StringTable.GetText056(), CommonLibrary.ManagementDate.DateTimeToEpoch(Now))
                                    total_Dashboards.Add(dash_PC)
                                Next
                                For Each pc As Object In report_Software(0).Removed

                                    Dim dash_PC As New CommonLibrary.ITAssetTool.DataType.DASHBOARD(CallByName(pc, StringTable.GetText057(), CallType.Get), report_Software(0).Id_Software, StringTable.GetText010(), CommonLibrary.ManagementDate.DateTimeToEpoch(Now))
                                    total_Dashboards.Add(dash_PC)
                                Next
                            Else
                                ' In the other case only one kind is queued: new installs for
                                ' print_option 0, removals for every other value, including 2.
                                If print_option = 0 Then
                                    For Each pc As Object In report_Software(0).NewInstall

                                        Dim dash_PC As New CommonLibrary.ITAssetTool.DataType.DASHBOARD(CallByName(pc, StringTable.GetText055(), CallType.Get), report_Software(0).Id_Software, StringTable.GetText056(), CommonLibrary.ManagementDate.DateTimeToEpoch(Now))
                                        total_Dashboards.Add(dash_PC)
                                    Next
                                Else
                                    For Each pc As Object In report_Software(0).Removed

                                        Dim dash_PC As New CommonLibrary.ITAssetTool.DataType.DASHBOARD(CallByName(pc, StringTable.GetText057(), CallType.Get), report_Software(0).Id_Software, StringTable.GetText010(), CommonLibrary.ManagementDate.DateTimeToEpoch(Now))
                                        total_Dashboards.Add(dash_PC)
                                    Next
                                End If
                            End If
                        End If
                    End If
                End If
            End If

        Next

        ' Closed before the dashboards are written, so the dashboard step does not use the memory
        ' connection.
        db.CloseConnection(mydbconnection)

        ' Receives every entry queued in the loop in a single call, after all software has been
        ' processed.
        db.AddDashboardIfNotExists(total_Dashboards)

        Return totalJson
    End Function

    ''' <summary>
    ''' Produces the install, removal or current-install report selected by print_option (0, 1 or 2)
    ''' and mails it. print_option arrives as a String and is converted implicitly where it is
    ''' passed to elabora_report or compared with numbers. Each software that has computers in the
    ''' chosen list becomes one block: a title row, a data row with the three counts, and a nested
    ''' computer table. Mail goes out only when at least one computer row was written and
    ''' destination has five or more characters.
    ''' </summary>
    Public Sub docToPDF_PrintReport(destination As String, print_option As String)
        ' **********************************************************************************
        'Creo il PDF del report installazioni
        ' **********************************************************************************
        '1) lancio la query
        '2) parsing del risultato
        '3) creazione del doc temporaneo
        '4) creazione del pdf della query
        '5) invio sua email certificato
        Dim document As New Document
        Dim row As Row
        ' Assigns the shared db field before elabora_report, which reads it without setting it.
        Dim config As CommonLibrary.ITAssetTool.DataType.ZALVAVIAConfig = CommonLibrary.DatabasePassword.GetInstance().GetConfig()
        If config.MSSqlIstance.ToString.Length > 0 And config.SQLUser.Length > 0 Then
            db = CommonLibrary.Database.GetInstance(True, config)
        Else
            db = CommonLibrary.Database.GetInstance(False, config)
        End If
        config = db.GetConfig(False)

        Dim printclass As Boolean = False


        ' *******************************************************
        '1) lancio la query
        ' *******************************************************
        Dim elenco_report_scanner_Json As New List(Of ReportSoftware)
        ' If elabora_report fails, the error is logged as critical and the list stays empty. The
        ' document then renders with only the blank heading row and, with no computer row written,
        ' no mail is sent.
        Try
            elenco_report_scanner_Json = elabora_report(print_option)
        Catch ex As Exception
            CommonLibrary.Logger.Log(CommonLibrary.Logger.ErrorLevel.CRITICAL, StringTable.GetText058() + ex.Message.ToString, 0)
            Console.WriteLine(StringTable.GetText059())
        End Try

        ' *******************************************************
        '3) creazione del doc temporaneo
        ' *******************************************************
        Dim section As Section = document.AddSection()
        ' Units are points. The 125-point top margin leaves room for the header's date, logo,
        ' title and filter line above the table.
        section.PageSetup.LeftMargin = 35
        section.PageSetup.PageFormat = PageFormat.A4
        section.PageSetup.Orientation = Orientation.Portrait
        section.PageSetup.HorizontalPageBreak = True
        section.PageSetup.StartingNumber = 1
        section.PageSetup.TopMargin = 125


        Dim table As New Table
        table = section.AddTable

        table.BottomPadding = 0
        table.LeftPadding = 0
        table.RightPadding = 0
        table.TopPadding = 0

        ' Column widths are MigraDoc unit strings taken from StringTable, and the three count
        ' columns share the GetText063 width. Each column sets font size 8 and 0.5-point borders
        ' for its cells.
        Dim c0 = table.AddColumn(StringTable.GetText060())
        c0.Format.Alignment = ParagraphAlignment.Left
        c0.Format.Borders.Width = 0.5
        c0.Format.Font.Size = 8


        Dim c1 = table.AddColumn(StringTable.GetText061())
        c1.Format.Font.Size = 8
        c1.Format.Alignment = ParagraphAlignment.Left
        c1.Format.Borders.Width = 0.5


        Dim c2 = table.AddColumn(StringTable.GetText062())
        c2.Format.Font.Size = 8
        c2.Format.Alignment = ParagraphAlignment.Left
        c2.Format.Borders.Width = 0.5

        Dim c3 = table.AddColumn(StringTable.GetText063())
        c3.Format.Font.Size = 8
        c3.Format.Alignment = ParagraphAlignment.Center
        c3.Format.Borders.Width = 0.5

        Dim c4 = table.AddColumn(StringTable.GetText063())
        c4.Format.Font.Size = 8
        c4.Format.Alignment = ParagraphAlignment.Center
        c4.Format.Borders.Width = 0.5

        Dim c5 = table.AddColumn(StringTable.GetText063())
        c5.Format.Font.Size = 8
        c5.Format.Alignment = ParagraphAlignment.Center
        c5.Format.Borders.Width = 0.5


        'Aggiunge le colonne della prima riga che sono i titoli
        row = table.AddRow
        ' This first row is marked as a heading row, which MigraDoc repeats at the top of each
        ' page, and it is shaded. It gets no text here: the first block below writes its titles
        ' into it.
        row.HeadingFormat = True
        row.Format.Font.Size = 7.5
        row.Shading.Color = Colors.LightSkyBlue

        ' Each value is cut with Substring inside a Try. Text longer than the limit keeps its
        ' first 48, 22 or 15 characters. Shorter text makes Substring throw, and the Catch keeps
        ' it whole. A 60-character name becomes 48 characters; a 30-character one stays 30.
        For Each scanner In elenco_report_scanner_Json
            Dim Nome_Software = StringTable.GetText000()
            Try
                Nome_Software = scanner.NomeSoftware.ToString.Substring(0, 48)
            Catch ex As Exception
                Nome_Software = scanner.NomeSoftware.ToString
            End Try
            Dim vendor = StringTable.GetText000()
            Try
                vendor = scanner.Vendor.ToString.Substring(0, 22)
            Catch ex As Exception
                vendor = scanner.Vendor.ToString
            End Try
            Dim versione_Software = StringTable.GetText000()
            Try
                versione_Software = scanner.VersioneSoftware.ToString.Substring(0, 15)
            Catch ex As Exception
                versione_Software = scanner.VersioneSoftware.ToString
            End Try


            ' The computer list follows print_option: 0 new installs, 1 removals, 2 current
            ' installs. Any other value keeps the empty list, so the software produces no block.
            Dim syscomputers As New List(Of CommonLibrary.ITAssetTool.DataType.Computer)
            If print_option = 0 Then
                syscomputers = scanner.GetInstallListPC
            End If
            If print_option = 1 Then
                syscomputers = scanner.GetRemovedListPC
            End If
            If print_option = 2 Then
                syscomputers = scanner.GetCurrentlyInstallListPC
            End If
            ' Titles go into the current row. For the first block that is the heading row; for
            ' later blocks it is the bordered blank row left at the end of the previous block. A
            ' new row then takes the name, vendor, version and the three counts.
            If syscomputers.Count > 0 Then
                row.Format.Font.Size = 8
                row.Cells(0).AddParagraph.AddFormattedText(StringTable.GetText064(), TextFormat.Bold)
                row.Cells(1).AddParagraph.AddFormattedText(StringTable.GetText065(), TextFormat.Bold)
                row.Cells(2).AddParagraph.AddFormattedText(StringTable.GetText066(), TextFormat.Bold)
                row.Cells(3).AddParagraph.AddFormattedText(StringTable.GetText067(), TextFormat.Bold)
                row.Cells(4).AddParagraph.AddFormattedText(StringTable.GetText008(), TextFormat.Bold)
                row.Cells(5).AddParagraph.AddFormattedText(StringTable.GetText010(), TextFormat.Bold)
                row = table.AddRow()

                row.Cells(0).AddParagraph.AddFormattedText(Nome_Software, TextFormat.NotBold)
                row.Cells(1).AddParagraph.AddFormattedText(vendor, TextFormat.NotBold)
                row.Cells(2).AddParagraph.AddFormattedText(versione_Software, TextFormat.NotBold)
                ' The counts are read late-bound through the GetText051 property of each list, the
                ' same property elabora_report tested.
                row.Cells(3).AddParagraph.AddFormattedText(CallByName(scanner.CurrentlyInstall, StringTable.GetText051(), CallType.Get).ToString, TextFormat.NotBold)
                row.Cells(4).AddParagraph.AddFormattedText(CallByName(scanner.NewInstall, StringTable.GetText051(), CallType.Get).ToString, TextFormat.NotBold)
                row.Cells(5).AddParagraph.AddFormattedText(CallByName(scanner.Removed, StringTable.GetText051(), CallType.Get).ToString, TextFormat.NotBold)

                ' Nested table of computers for this software, later placed inside a merged cell
                ' of the main table.
                Dim table_PC As New Table
                table_PC.BottomPadding = 0
                table_PC.LeftPadding = 0
                table_PC.RightPadding = 0
                table_PC.TopPadding = 0


                Dim col0 = table_PC.AddColumn(StringTable.GetText068())
                ' The 20-point left indent sets the computer names in from the cell border.
                col0.Format.LeftIndent = 20
                col0.Format.Alignment = ParagraphAlignment.Left
                col0.Format.Borders.Width = 0.5
                col0.Format.Font.Size = 8


                Dim col1 = table_PC.AddColumn(StringTable.GetText069())
                col1.Format.Font.Size = 8
                col1.Format.Alignment = ParagraphAlignment.Left
                col1.Format.Borders.Width = 0.5

                Dim col2 = table_PC.AddColumn(StringTable.GetText061())
                col2.Format.Font.Size = 8
                col2.Format.Alignment = ParagraphAlignment.Left
                col2.Format.Borders.Width = 0.5

                Dim col3 = table_PC.AddColumn(StringTable.GetText069())
                col3.Format.Font.Size = 8
                col3.Format.Alignment = ParagraphAlignment.Center
                col3.Format.Borders.Width = 0.5

                Dim col4 = table_PC.AddColumn(StringTable.GetText070())
                col4.Format.Font.Size = 8
                col4.Format.Alignment = ParagraphAlignment.Center
                col4.Format.Borders.Width = 0.5

                row = table_PC.AddRow
                row.Format.Font.Size = 8
                row.Cells(0).AddParagraph().AddFormattedText(StringTable.GetText071(), TextFormat.Bold)
                row.Cells(1).AddParagraph.AddFormattedText(StringTable.GetText072(), TextFormat.Bold)
                row.Cells(2).AddParagraph.AddFormattedText(StringTable.GetText073(), TextFormat.Bold)
                row.Cells(3).AddParagraph.AddFormattedText(StringTable.GetText074(), TextFormat.Bold)
                row.Cells(4).AddParagraph.AddFormattedText(StringTable.GetText075(), TextFormat.Bold)


                ' printclass becomes True on the first computer row written anywhere in the
                ' report. It is the only signal that lets the report be mailed.
                For Each syscomputer As Computer In syscomputers
                    printclass = True
                    row = table_PC.AddRow()
                    Dim Nome_Computer = StringTable.GetText000()
                    Try
                        Nome_Computer = syscomputer.ComputerName.ToString.Substring(0, 20)
                    Catch ex As Exception
                        Nome_Computer = syscomputer.ComputerName.ToString
                    End Try
                    Dim utente As String
                    ' The last user comes straight from the database. The cut to 30 characters has
                    ' an empty Catch, so shorter names stay unchanged.
                    utente = db.Get_Last_User_Used_a_Computer(syscomputer.Id)
                    Try
                        utente = utente.ToString.Substring(0, 30)
                    Catch ex As Exception
                    End Try
                    Dim Manufacture = StringTable.GetText000()
                    Try
                        Manufacture = syscomputer.Manufacturer.ToString.Substring(0, 20)
                    Catch ex As Exception
                        Manufacture = syscomputer.Manufacturer.ToString
                    End Try
                    Dim Model = StringTable.GetText000()
                    Try
                        Model = syscomputer.Model.ToString.Substring(0, 25)
                    Catch ex As Exception
                        Model = syscomputer.Model.ToString
                    End Try
                    Dim id_pc = syscomputer.Id

                    ' For each computer, config is read again and the db field is reassigned
                    ' before GetCount runs. The filter is GetText076, the computer id, GetText077
                    ' and the software id, applied to the table named in GetText078.
                    Dim sql = StringTable.GetText076() & id_pc & StringTable.GetText077() & scanner.Id_Software
                    config = CommonLibrary.DatabasePassword.GetInstance().GetConfig()
                    If config.MSSqlIstance.ToString.Length > 0 And config.SQLUser.Length > 0 Then
                        db = CommonLibrary.Database.GetInstance(True, config)
                    Else
                        db = CommonLibrary.Database.GetInstance(False, config)
                    End If
                    ' A count of 0 shows GetText079; any other count shows GetText080.
                    Dim number As Object = db.GetCount(StringTable.GetText078(), sql)
                    If number = 0 Then
                        number = StringTable.GetText079()
                    Else
                        number = StringTable.GetText080()
                    End If
                    Dim attivato As String = number
                    row.Cells(0).AddParagraph.AddFormattedText(Nome_Computer, TextFormat.NotBold)
                    row.Cells(1).AddParagraph.AddFormattedText(utente, TextFormat.NotBold)
                    row.Cells(2).AddParagraph.AddFormattedText(Manufacture, TextFormat.NotBold)
                    row.Cells(3).AddParagraph.AddFormattedText(Model, TextFormat.NotBold)
                    row.Cells(4).AddParagraph.AddFormattedText(attivato, TextFormat.NotBold)

                Next
                ' MergeRight = 5 makes the first cell span itself and the five cells to its right,
                ' so the nested table covers the full width of the six columns.
                row = table.AddRow
                row.Cells(0).MergeRight = 5

                row.Cells(0).Elements.Add(table_PC)

                ' Spacer row with borders set to 0, followed by a new row with 0.5-point borders.
                ' That last row receives the titles of the next block; after the final block it
                ' stays empty at the end of the table.
                row = table.AddRow
                row.Cells(0).AddParagraph().AddFormattedText(StringTable.GetText000(), TextFormat.NotBold)
                row.Format.Borders.Width = 0
                row = table.AddRow
                row.Format.Borders.Width = 0.5

            End If

        Next
        ' *************************************************
        'CONTINUO LA PREPARAZIONE DEL REPORT
        'Creo header e footer
        Dim footer As New Paragraph
        ' The right-aligned footer reads GetText081, the current page number, GetText082 and the
        ' total page count. The page fields are filled in during rendering.
        footer.Format.Font.Size = 7
        footer.Format.Alignment = ParagraphAlignment.Right
        footer.AddText(StringTable.GetText081())
        footer.AddPageField()
        footer.AddText(StringTable.GetText082())
        footer.AddNumPagesField()
        section.Footers.Primary.Add(footer)


        'Inserimento logo
        Dim headerimage As New Paragraph
        headerimage.Format.Alignment = ParagraphAlignment.Left
        ' The image is read from the base directory joined with the logo path and scaled to 40 mm
        ' wide.
        headerimage.AddImage(AppDomain.CurrentDomain.BaseDirectory + logo).Width = MigraDoc.DocumentObjectModel.Unit.FromMillimeter(40)

        Dim Paragraph As New Paragraph
        Paragraph.Format.Alignment = ParagraphAlignment.Center
        Paragraph.Format.Font.Size = 12
        ' The title follows print_option. Any other value leaves the title paragraph empty.
        If print_option = 0 Then Paragraph.AddFormattedText(StringTable.GetText083(), TextFormat.Bold)
        If print_option = 1 Then Paragraph.AddFormattedText(StringTable.GetText084(), TextFormat.Bold)
        If print_option = 2 Then Paragraph.AddFormattedText(StringTable.GetText085(), TextFormat.Bold)
        Dim paradata As New Paragraph
        paradata.Format.Alignment = ParagraphAlignment.Right
        paradata.Format.Font.Size = 7
        ' GetText086 is followed by today's date, which the concatenation formats with the current
        ' culture.
        paradata.AddFormattedText(StringTable.GetText086() & Now.Date)

        Dim ParagraphCategory As New Paragraph
        ParagraphCategory.Format.Alignment = ParagraphAlignment.Left
        ' The filter line is built from Reportsoftware and ReportPCsoftware. When both are
        ' non-empty it becomes GetText087 followed by ReportPCsoftware alone. When only
        ' ReportPCsoftware is set, it is used as it is. Otherwise Reportsoftware stays.
        Dim filter_Headers = StringTable.GetText000()
        filter_Headers = Reportsoftware
        If ReportPCsoftware.Length > 0 Then
            If filter_Headers.Length > 0 Then
                filter_Headers = StringTable.GetText087() & ReportPCsoftware
            End If
            If filter_Headers.Length = 0 Then
                filter_Headers = ReportPCsoftware
            End If
        End If

        ' Header order is date, logo, title, then the filter paragraph, which is attached even
        ' when empty. The top margin stays at 125 here whatever the filter's length.
        section.Headers.Primary.Add(paradata)
        section.Headers.Primary.Add(headerimage)
        section.Headers.Primary.Add(Paragraph)
        If filter_Headers.Length > 0 Then ParagraphCategory.AddFormattedText(StringTable.GetText088() & filter_Headers)
        section.Headers.Primary.Add(ParagraphCategory)


        '***********************************************
        '4) creazione del pdf della query
        '***********************************************
        Dim renderer As New PdfDocumentRenderer()
        ' Rendering lays out the pages and resolves the page fields. This report uses the default
        ' constructor, while most other reports pass True for Unicode text.
        renderer.Document = document
        renderer.RenderDocument()

        'Salvataggio PDF
        Randomize()
        ' Randomize seeds Rnd from the system timer. Rnd returns a value in [0, 1), so 256 * Rnd()
        ' + 1 lies in [1, 257), and Int truncates it to a whole number from 1 to 256.
        Dim randomNumber As Integer
        randomNumber = CInt(Int((256 * Rnd()) + 1))
        ' Day, month and year are zero-padded (0111 and 1101 stay apart), then come the hour,
        ' minute, second and the random suffix. This default name is kept when print_option is
        ' not 0, 1 or 2.
        Dim filename As String = StringTable.GetText089() & DateTime.Now.ToString("ddMMyyyy") & StringTable.GetText090() & DateTime.Now.ToString("HHmmss") & randomNumber & StringTable.GetText091()
        If print_option = 0 Then filename = StringTable.GetText092() & DateTime.Now.ToString("ddMMyyyy") & StringTable.GetText090() & DateTime.Now.ToString("HHmmss") & randomNumber & StringTable.GetText091()
        If print_option = 1 Then filename = StringTable.GetText093() & DateTime.Now.ToString("ddMMyyyy") & StringTable.GetText090() & DateTime.Now.ToString("HHmmss") & randomNumber & StringTable.GetText091()
        If print_option = 2 Then filename = StringTable.GetText094() & DateTime.Now.ToString("ddMMyyyy") & StringTable.GetText090() & DateTime.Now.ToString("HHmmss") & randomNumber & StringTable.GetText091()
        ' The file is saved under the base directory plus the GetText095 folder. The folder is not
        ' created here.
        Dim allegato = AppDomain.CurrentDomain.BaseDirectory & StringTable.GetText095() & filename
        renderer.PdfDocument.Save(allegato)
        ' Pauses 2500 ms between saving the PDF and handing its path to Send_Mail, which reads the
        ' file as the attachment.
        Threading.Thread.Sleep(2500)

        ' *************************
        '5) invio sua email
        ' *************************
        Try
            ' A report with no computer rows, or a destination shorter than five characters, is
            ' saved but not mailed. The mail type follows print_option, so any other option value
            ' sends nothing. An exception from Send_Mail is logged as critical.
            If printclass And destination.Length >= 5 Then
                If print_option = 0 Then Send_Mail(destination, allegato, StringTable.GetText096())
                If print_option = 1 Then Send_Mail(destination, allegato, StringTable.GetText097())
                If print_option = 2 Then Send_Mail(destination, allegato, StringTable.GetText098())
            End If

        Catch ex As Exception
            CommonLibrary.Logger.Log(CommonLibrary.Logger.ErrorLevel.CRITICAL, StringTable.GetText099() + ex.Message, 0)
        End Try
    End Sub

    ''' <summary>
    ''' Lists PopulatedSoftwares, one row per entry with name, vendor, version, date and Monitor
    ''' flag, then renders, saves and mails the PDF with type GetText096. The header's filter line
    ''' comes from software. Text longer than 80 characters raises the top margin from 125 to 160
    ''' points so the header has room.
    ''' </summary>
    Public Sub docToPDF_Software(destination As String)
        Dim section_software As String = StringTable.GetText000()

        'Creo il report del software
        Dim document As New Document
        Dim row As Row

        Dim section As Section = document.AddSection()
        section.PageSetup.LeftMargin = 35
        section.PageSetup.PageFormat = PageFormat.A4
        section.PageSetup.Orientation = Orientation.Portrait
        section.PageSetup.HorizontalPageBreak = True
        section.PageSetup.StartingNumber = 1
        section.PageSetup.TopMargin = 125

        'define table
        Dim table As New Table
        table = section.AddTable

        table.BottomPadding = 0
        table.LeftPadding = 0
        table.RightPadding = 0
        table.TopPadding = 0

        Dim c0 = table.AddColumn(StringTable.GetText060())
        c0.Format.Alignment = ParagraphAlignment.Left
        c0.Format.Borders.Width = 0.5

        Dim c1 = table.AddColumn(StringTable.GetText069())
        c1.Format.Alignment = ParagraphAlignment.Left
        c1.Format.Borders.Width = 0.5

        Dim c2 = table.AddColumn(StringTable.GetText100())
        c2.Format.Alignment = ParagraphAlignment.Left
        c2.Format.Borders.Width = 0.5

        Dim c3 = table.AddColumn(StringTable.GetText062())
        c3.Format.Alignment = ParagraphAlignment.Left
        c3.Format.Borders.Width = 0.5

        Dim c4 = table.AddColumn(StringTable.GetText063())
        c4.Format.Alignment = ParagraphAlignment.Left
        c4.Format.Borders.Width = 0.5

        'Aggiunge le colonne della prima riga che sono i titoli
        row = table.AddRow
        row.HeadingFormat = True
        row.Format.Font.Size = 7.5
        row.Shading.Color = Colors.LightSkyBlue

        ' A Select on the column index writes one title per cell; the loop covers exactly the five
        ' columns.
        For i As Integer = 0 To 4

            Select Case i
                Case 0
                    row.Cells(i).AddParagraph.AddFormattedText(StringTable.GetText064(), TextFormat.Bold)
                Case 1
                    row.Cells(i).AddParagraph.AddFormattedText(StringTable.GetText065(), TextFormat.Bold)
                Case 2
                    row.Cells(i).AddParagraph.AddFormattedText(StringTable.GetText101(), TextFormat.Bold)
                Case 3
                    row.Cells(i).AddParagraph.AddFormattedText(StringTable.GetText102(), TextFormat.Bold)
                Case 4
                    row.Cells(i).AddParagraph.AddFormattedText(StringTable.GetText103(), TextFormat.Bold)
            End Select
        Next


        ' The row font size is set once per cell iteration, always to 7.5. Names of 50 characters
        ' or more are cut to their first 50, so a 70-character name keeps 50.
        For Each software As Software In PopulatedSoftwares
            row = table.AddRow
            For i As Integer = 0 To 4
                row.Format.Font.Size = 7.5

                Select Case i
                    Case 0
                        Dim valore = StringTable.GetText000()
                        If software.NomeSoftware.ToString.Length >= 50 Then
                            valore = software.NomeSoftware.ToString.Substring(0, 50)
                        Else
                            valore = software.NomeSoftware.ToString
                        End If
                        row.Cells(i).AddParagraph.AddFormattedText(valore)
                    Case 1
                        row.Cells(i).AddParagraph.AddFormattedText(software.Vendor)
                    Case 2
                        row.Cells(i).AddParagraph.AddFormattedText(software.VersioneSoftware)
                    Case 3
                        ' DatePC goes through EpochToDateTime and is printed with the current
                        ' culture's default date and time format.
                        Dim date_pc As String = CommonLibrary.ManagementDate.EpochToDateTime(software.DatePC).ToString
                        row.Cells(i).AddParagraph.AddFormattedText(date_pc)
                    Case 4
                        ' The Monitor flag prints as True or False.
                        row.Cells(i).AddParagraph.AddFormattedText(software.Monitor.ToString)
                End Select
            Next

        Next

        'Creo header e footer
        Dim footer As New Paragraph
        footer.Format.Font.Size = 7
        footer.Format.Alignment = ParagraphAlignment.Right
        footer.AddText(StringTable.GetText081())
        footer.AddPageField()
        footer.AddText(StringTable.GetText082())
        footer.AddNumPagesField()
        section.Footers.Primary.Add(footer)

        Dim headerimage As New Paragraph
        headerimage.Format.Alignment = ParagraphAlignment.Left
        headerimage.AddImage(AppDomain.CurrentDomain.BaseDirectory + logo).Width = MigraDoc.DocumentObjectModel.Unit.FromMillimeter(40)

        Dim Paragraph As New Paragraph
        Paragraph.Format.Alignment = ParagraphAlignment.Center
        Paragraph.Format.Font.Size = 12
        Paragraph.AddFormattedText(StringTable.GetText104(), TextFormat.Bold)

        Dim paradata As New Paragraph
        paradata.Format.Alignment = ParagraphAlignment.Right
        paradata.Format.Font.Size = 7
        paradata.AddFormattedText(StringTable.GetText086() & Now.Date)

        Dim ParagraphCategory As New Paragraph
        ParagraphCategory.Format.Alignment = ParagraphAlignment.Left
        section_software = software
        If section_software.ToString.Length > 80 Then
            ' 160 points is used instead of 125 when the filter text exceeds 80 characters,
            ' leaving room for a wrapped filter line in the header.
            section.PageSetup.TopMargin = 160
        End If
        section.Headers.Primary.Add(paradata)
        section.Headers.Primary.Add(headerimage)
        section.Headers.Primary.Add(Paragraph)
        If section_software.Length > 0 Then ParagraphCategory.AddFormattedText(StringTable.GetText088() & section_software)
        section.Headers.Primary.Add(ParagraphCategory)

        ' True asks the renderer for Unicode text in the PDF.
        Dim renderer As New PdfDocumentRenderer(True)
        renderer.Document = document
        renderer.RenderDocument()

        'Salvataggio PDF
        Randomize()
        Dim randomNumber As Integer
        randomNumber = CInt(Int((256 * Rnd()) + 1))
        Dim filename As String = StringTable.GetText105() & DateTime.Now.ToString("ddMMyyyy") & StringTable.GetText090() & DateTime.Now.ToString("HHmmss") & randomNumber & StringTable.GetText091()
        Dim allegato = AppDomain.CurrentDomain.BaseDirectory & StringTable.GetText095() & filename
        renderer.PdfDocument.Save(allegato)

        ' Same 2500 ms pause before Send_Mail as the other reports. A mail failure is logged as
        ' critical and not rethrown.
        Threading.Thread.Sleep(2500)
        Try
            'Invio report per mail al destinatario
            Send_Mail(destination, allegato, StringTable.GetText096())
        Catch ex As Exception
            CommonLibrary.Logger.Log(CommonLibrary.Logger.ErrorLevel.CRITICAL, StringTable.GetText099() + ex.Message, 0)
        End Try

    End Sub

    ''' <summary>
    ''' Builds a landscape license summary, one row per entry of PopulatedSAM. For each entry it
    ''' counts usage, sums the licenses bought and their purchase and maintenance costs from the
    ''' entry's references, and shows available licenses in red when they are negative. Entries
    ''' whose Filter contains GetText116 are counted on operating systems; all others are counted on
    ''' installed software. Counters and distinct lists are reset for every entry, while
    ''' licenze_utilizzate is reset for every matching software record.
    ''' </summary>
    Public Sub docToPDF_RepSAM(destination As String)


        'Creo il report del SAM
        Dim document As New Document
        Dim row As Row

        Dim config As CommonLibrary.ITAssetTool.DataType.ZALVAVIAConfig = CommonLibrary.DatabasePassword.GetInstance().GetConfig()
        ' This local db shadows the class field, so nothing here changes the handle that other
        ' methods use.
        Dim db As CommonLibrary.Database
        If config.MSSqlIstance.ToString.Length > 0 And config.SQLUser.Length > 0 Then
            db = CommonLibrary.Database.GetInstance(True, config)
        Else
            db = CommonLibrary.Database.GetInstance(False, config)
        End If
        config = db.GetConfig(False)
        Dim section As Section = document.AddSection()
        section.PageSetup.LeftMargin = 35
        section.PageSetup.Orientation = Orientation.Landscape
        section.PageSetup.PageFormat = PageFormat.A4
        section.PageSetup.HorizontalPageBreak = True
        section.PageSetup.StartingNumber = 1
        section.PageSetup.TopMargin = 125

        'define table
        Dim table As New Table
        table = section.AddTable

        table.BottomPadding = 0
        table.LeftPadding = 0
        table.RightPadding = 0
        table.TopPadding = 0

        ' Seven columns. Both cost columns share the GetText061 width, and their cells are
        ' right-aligned per row below.
        Dim c0 = table.AddColumn(StringTable.GetText106())
        c0.Format.Alignment = ParagraphAlignment.Left
        c0.Format.Borders.Width = 0.5
        c0.Format.Font.Size = 8


        Dim c1 = table.AddColumn(StringTable.GetText107())
        c1.Format.Font.Size = 8
        c1.Format.Alignment = ParagraphAlignment.Left
        c1.Format.Borders.Width = 0.5

        Dim c2 = table.AddColumn(StringTable.GetText061())
        c2.Format.Font.Size = 8
        c2.Format.Borders.Width = 0.5

        Dim c22 = table.AddColumn(StringTable.GetText061())
        c22.Format.Font.Size = 8
        c22.Format.Borders.Width = 0.5

        Dim c3 = table.AddColumn(StringTable.GetText063())
        c3.Format.Font.Size = 8
        c3.Format.Alignment = ParagraphAlignment.Center
        c3.Format.Borders.Width = 0.5


        Dim c4 = table.AddColumn(StringTable.GetText063())
        c4.Format.Font.Size = 8
        c4.Format.Alignment = ParagraphAlignment.Center
        c4.Format.Borders.Width = 0.5

        Dim c5 = table.AddColumn(StringTable.GetText108())
        c5.Format.Font.Size = 8
        c5.Format.Alignment = ParagraphAlignment.Center
        c5.Format.Borders.Width = 0.5

        'Aggiunge le colonne della prima riga che sono i titoli
        row = table.AddRow
        ' The font size is set twice; the second value, 8, is the one the heading row keeps.
        row.HeadingFormat = True
        row.Format.Font.Size = 7.5
        row.Shading.Color = Colors.LightSkyBlue
        row.Format.Font.Size = 8

        row.Cells(0).AddParagraph.AddFormattedText(StringTable.GetText109(), TextFormat.Bold)
        row.Cells(1).AddParagraph.AddFormattedText(StringTable.GetText110(), TextFormat.Bold)
        row.Cells(2).AddParagraph.AddFormattedText(StringTable.GetText111(), TextFormat.Bold)
        row.Cells(3).AddParagraph.AddFormattedText(StringTable.GetText112(), TextFormat.Bold)
        row.Cells(4).AddParagraph.AddFormattedText(StringTable.GetText113(), TextFormat.Bold)
        row.Cells(5).AddParagraph.AddFormattedText(StringTable.GetText114(), TextFormat.Bold)
        row.Cells(6).AddParagraph.AddFormattedText(StringTable.GetText115(), TextFormat.Bold)

        Dim warning_Counter As Integer = 0
        Dim lic_acquistate As Integer
        Dim valore_acquisto As Decimal
        Dim valore_manutenzione As Decimal
        Dim licenze_utilizzate As Integer = 0
        Dim totale_licenze As String = StringTable.GetText000()
        Dim licenze_acquistate As String = StringTable.GetText000()
        Dim licenze_disp As String = StringTable.GetText000()
        For Each software As SAM In PopulatedSAM
            row = table.AddRow

            Dim dtb_provv As New List(Of Computer)
            Dim dtb_provv_users As New List(Of String)

            ' Software path: usage is counted over every software record matching the entry's
            ' Filter.
            If software.Filter.ToString.Contains(StringTable.GetText116()) = False Then
                Dim risultati_SAM() As CommonLibrary.ITAssetTool.DataType.Software
                risultati_SAM = db.GetSoftware(software.Filter, Nothing, Nothing, False)
                warning_Counter = 0
                valore_acquisto = 0
                valore_manutenzione = 0
                Dim vm_obj As Object = Nothing
                For Each sam As Software In risultati_SAM
                    ' Mode GetText117 counts computers. GetResulSAM (GetText118, software id,
                    ' GetText119) returns the computers for each matching software. For types
                    ' other than GetText120, each computer adds 1 unless dtb_provv already holds
                    ' it, so a computer with two matching versions counts once. For type
                    ' GetText120, the CPU counts of all returned computers are summed instead,
                    ' with no de-duplication across software records.
                    If software.Mode = StringTable.GetText117() Then
                        vm_obj = db.GetResulSAM(StringTable.GetText118() & sam.Id_Software & StringTable.GetText119())

                        If software.Type <> StringTable.GetText120() Then
                            For Each vm As CommonLibrary.ITAssetTool.DataType.Computer In vm_obj

                                ' List.Contains relies on Computer.Equals, so whether two results
                                ' for the same machine count once depends on how that type
                                ' compares its instances.
                                If Not dtb_provv.Contains(vm) Then
                                    dtb_provv.Add(vm)
                                    warning_Counter += 1
                                End If

                            Next
                        Else
                            licenze_utilizzate = 0
                            For Each vm As CommonLibrary.ITAssetTool.DataType.Computer In vm_obj
                                licenze_utilizzate += db.GetCountCPU(StringTable.GetText121() & vm.Id)

                            Next
                            warning_Counter += licenze_utilizzate
                        End If
                    Else
                        ' Other modes count users. The last user of each computer is added to
                        ' dtb_provv_users once.
                        Dim vm_list As List(Of CommonLibrary.ITAssetTool.DataType.Computer) = db.GetResulSAM(StringTable.GetText118() & sam.Id_Software & StringTable.GetText119())

                        For Each vm As CommonLibrary.ITAssetTool.DataType.Computer In vm_list
                            Dim provvisorio_user = db.Get_Last_User_Used_a_Computer(vm.Id)
                            Dim duplicato As Boolean = False
                            For Each user As String In dtb_provv_users
                                ' Users are compared as strings; under VB rules a Nothing user
                                ' equals an empty one.
                                If user = provvisorio_user Then
                                    duplicato = True
                                    Exit For
                                End If
                            Next
                            If Not duplicato Then
                                dtb_provv_users.Add(provvisorio_user)
                                warning_Counter += 1
                            End If
                        Next

                        ' GetResultUserSAM adds further users, read late-bound through the
                        ' GetText018 property, again only if not yet listed. For type GetText120
                        ' the CPU counts of the computers are added instead, on top of the user
                        ' count already made.
                        vm_obj = db.GetResultUserSAM(StringTable.GetText118() & sam.Id_Software & StringTable.GetText119())

                        If software.Type <> StringTable.GetText120() Then
                            For Each vm As Object In vm_obj
                                Dim duplicato As Boolean = False
                                For Each user As String In dtb_provv_users
                                    If user = CallByName(vm, StringTable.GetText018(), CallType.Get) Then
                                        duplicato = True
                                        Exit For
                                    End If
                                Next
                                If Not duplicato Then
                                    dtb_provv_users.Add(CallByName(vm, StringTable.GetText018(), CallType.Get))
                                    warning_Counter += 1
                                End If
                            Next

                        Else
                            vm_obj = db.GetResulSAM(StringTable.GetText118() & sam.Id_Software & StringTable.GetText119())
                            licenze_utilizzate = 0
                            For Each vm As CommonLibrary.ITAssetTool.DataType.Computer In vm_obj
                                licenze_utilizzate += db.GetCountCPU(StringTable.GetText121() & vm.Id)

                            Next
                            warning_Counter += licenze_utilizzate
                        End If
                    End If
                Next

                ' mult defaults to 1. Any Multiplier other than GetText000 is converted implicitly
                ' to Integer, so a non-numeric value throws here.
                Dim mult As Integer = 1

                If software.Multiplier <> StringTable.GetText000() Then
                    mult = software.Multiplier
                End If
                ' The entry's references come from GetReference with the filter GetText122, the
                ' entry Id and GetText119.
                Dim reference_obj As List(Of CommonLibrary.ITAssetTool.DataType.Reference) = db.GetReference(StringTable.GetText122() & software.Id & StringTable.GetText119())
                lic_acquistate = 0
                For Each Reference As CommonLibrary.ITAssetTool.DataType.Reference In reference_obj
                    ' A reference counts when it has not expired (Expry at or after now, as an
                    ' epoch) or when its purchase cost is above 0. With NotCount False, ordinary
                    ' types add their Qty, and type GetText120 adds the entry's Core value for
                    ' each counted reference. Purchase cost always adds. The full maintenance cost
                    ' adds only when the expiry falls on a later day than the purchase.
                    If Reference.Expry >= CommonLibrary.ManagementDate.DateTimeToEpoch(Now) Or Reference.PurcahaseCost > 0 Then
                        If Reference.NotCount = False And software.Type <> StringTable.GetText120() Then
                            lic_acquistate = lic_acquistate + Reference.Qty
                        End If
                        If Reference.NotCount = False And software.Type = StringTable.GetText120() Then
                            lic_acquistate = lic_acquistate + Trim(software.Core)
                        End If
                        valore_acquisto = valore_acquisto + Reference.PurcahaseCost
                        If CInt(DateDiff(DateInterval.Day, CommonLibrary.ManagementDate.EpochToDateTime(Reference.Phurchase), CommonLibrary.ManagementDate.EpochToDateTime(Reference.Expry), FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)) > 0 Then
                            valore_manutenzione = valore_manutenzione + Reference.MantenanceCost
                        End If
                    End If
                Next

                ' Only mult = 0 takes the else branch, since IsNumeric passes for any Integer.
                ' Available equals bought × mult minus used, and the subtraction runs before the
                ' concatenation because & binds looser than −. With 10 licenses, mult 2 and 23
                ' used, bought shows 20 and available shows GetText123 followed by −3. With mult
                ' 0, both bought and available show GetText124.
                If (mult <> 0 And IsNumeric(mult)) Then

                    totale_licenze = StringTable.GetText123() & warning_Counter
                    licenze_acquistate = lic_acquistate * mult
                    licenze_disp = StringTable.GetText123() & licenze_acquistate - warning_Counter
                Else

                    totale_licenze = StringTable.GetText123() & warning_Counter
                    licenze_acquistate = StringTable.GetText124()
                    licenze_disp = StringTable.GetText124()
                End If
                ' When the purchase total's text contains no comma, the value is written followed
                ' by GetText125, without the GetText123 prefix. A value whose text has a comma
                ' keeps the prefix: 150 becomes 150 GetText125, while 150,5 becomes GetText123
                ' 150,5. Whether a comma appears depends on the current culture. The maintenance
                ' text never has the prefix.
                Dim nome = StringTable.GetText123() & software.Name
                Dim softwaretype As String = StringTable.GetText123() & software.Type
                Dim valore_acquisto_string As String = StringTable.GetText123() & valore_acquisto
                If valore_acquisto.ToString.Split(","c).Length < 2 Then valore_acquisto_string = valore_acquisto & StringTable.GetText125()
                Dim valore_manutenzione_string As String = valore_manutenzione
                If valore_manutenzione.ToString.Split(","c).Length < 2 Then valore_manutenzione_string = valore_manutenzione & StringTable.GetText125()
                row.Cells(2).Format.Alignment = ParagraphAlignment.Right
                row.Cells(3).Format.Alignment = ParagraphAlignment.Right
                ' Names over 50 characters keep their first 50, followed by GetText126.
                If nome.Length > 50 Then
                    row.Cells(0).AddParagraph.AddFormattedText(Left(nome, 50) & StringTable.GetText126(), TextFormat.NotBold)
                Else
                    row.Cells(0).AddParagraph.AddFormattedText(nome, TextFormat.NotBold)
                End If
                row.Cells(1).AddParagraph.AddFormattedText(softwaretype, TextFormat.NotBold)
                row.Cells(2).AddParagraph.AddFormattedText(valore_acquisto_string, TextFormat.NotBold)
                row.Cells(3).AddParagraph.AddFormattedText(valore_manutenzione_string.ToString, TextFormat.NotBold)
                row.Cells(4).AddParagraph.AddFormattedText(totale_licenze, TextFormat.NotBold)
                row.Cells(5).AddParagraph.AddFormattedText(licenze_acquistate, TextFormat.NotBold)
                ' Colour is applied only when the text is numeric: red below zero, black
                ' otherwise. Text that is not numeric stays black.
                If IsNumeric(licenze_disp) Then
                    If licenze_disp < 0 Then
                        row.Cells(6).AddParagraph.AddFormattedText(licenze_disp, TextFormat.NotBold).Font.Color = Colors.Red
                    Else
                        row.Cells(6).AddParagraph.AddFormattedText(licenze_disp, TextFormat.NotBold).Font.Color = Colors.Black
                    End If
                Else
                    row.Cells(6).AddParagraph.AddFormattedText(licenze_disp, TextFormat.NotBold).Font.Color = Colors.Black
                End If
            Else
                'SAM OS
                Dim risultati_SAM() As ZALVAVIAOperatingSystem
                ' OS path: GetOs returns the operating-system records matching Filter, each tied
                ' to a computer through Id_Computer.
                risultati_SAM = db.GetOs(software.Filter, Nothing)
                Dim array_modello As New List(Of String)

                ' Mode GetText072 counts distinct last users; other modes count distinct computer
                ' ids. Only element 0 of the computer lookup (GetText127, id, GetText128) is used,
                ' so an id with no computer throws there.
                If software.Mode = StringTable.GetText072() Then
                    For Each so As ZALVAVIAOperatingSystem In risultati_SAM
                        Dim vm_obj_object = db.GetComputer(StringTable.GetText127() & so.Id_Computer & StringTable.GetText128(), True)
                        Dim Provvisorio As String = db.Get_Last_User_Used_a_Computer(vm_obj_object(0).Id)

                        If Not array_modello.Contains(Provvisorio) Then array_modello.Add(Provvisorio)

                    Next

                Else
                    For Each so As ZALVAVIAOperatingSystem In risultati_SAM

                        Dim client = db.GetComputer(StringTable.GetText127() & so.Id_Computer & StringTable.GetText128(), True)
                        If Not array_modello.Contains(client(0).Id) Then array_modello.Add(client(0).Id)
                    Next
                End If

                Dim reference_obj As List(Of CommonLibrary.ITAssetTool.DataType.Reference) = db.GetReference(StringTable.GetText122() & software.Id & StringTable.GetText119())
                lic_acquistate = 0
                warning_Counter = 0
                valore_acquisto = 0
                valore_manutenzione = 0

                ' The same inclusion rule applies as in the software path. Here Qty adds whenever
                ' NotCount is False, whatever the type.
                For Each Reference As CommonLibrary.ITAssetTool.DataType.Reference In reference_obj
                    'nota 2210  se la licenza è scaduta conviene non considerarla neanche per il costo
                    If Reference.Expry >= CommonLibrary.ManagementDate.DateTimeToEpoch(Now) Or Reference.PurcahaseCost > 0 Then


                        If Reference.NotCount = False Then
                            lic_acquistate = lic_acquistate + Reference.Qty
                        End If

                        valore_acquisto = valore_acquisto + Reference.PurcahaseCost
                        Dim giorni As Integer = DateDiff(DateInterval.Day, CommonLibrary.ManagementDate.EpochToDateTime(Reference.Phurchase), CommonLibrary.ManagementDate.EpochToDateTime(Reference.Expry))

                        If giorni > 0 Then
                            ' Maintenance is annualised: cost / days × 365, rounded to 2 decimals.
                            ' A 200 maintenance cost over 730 days adds 100.00; over 365 days it
                            ' adds 200.00.
                            valore_manutenzione = valore_manutenzione + Math.Round(((Reference.MantenanceCost / giorni) * 365), 2)
                        End If
                    End If

                Next

                ' With a Multiplier set, used is the number of distinct users or computers, bought
                ' is licenses × multiplier, and available is bought minus used. Without one, used
                ' shows warning_Counter, which stays 0 on this path, and bought and available show
                ' GetText124.
                Dim mult As Integer = 1
                If (software.Multiplier <> StringTable.GetText000()) And (IsNumeric(mult)) Then
                    mult = software.Multiplier
                    totale_licenze = StringTable.GetText123() & array_modello.Count
                    licenze_acquistate = lic_acquistate * mult
                    licenze_disp = StringTable.GetText123() & licenze_acquistate - totale_licenze
                Else
                    If software.Multiplier <> StringTable.GetText000() Then mult = software.Multiplier
                    totale_licenze = StringTable.GetText123() & warning_Counter
                    licenze_acquistate = StringTable.GetText124()
                    licenze_disp = StringTable.GetText124()
                End If
                Dim nome = StringTable.GetText123() & software.Name
                Dim softwaretype As String = StringTable.GetText123() & software.Type
                Dim valore_acquisto_string As String = StringTable.GetText123() & valore_acquisto
                If valore_acquisto.ToString.Split(","c).Length < 2 Then valore_acquisto_string = valore_acquisto & StringTable.GetText125()
                Dim valore_manutenzione_string As String = valore_manutenzione
                If valore_manutenzione.ToString.Split(","c).Length < 2 Then valore_manutenzione_string = valore_manutenzione & StringTable.GetText125()


                ' Recomputed after the branch, so the bought column always shows licenses × mult,
                ' even where the branch above set GetText124; mult is 1 in that case.
                licenze_acquistate = lic_acquistate * mult
                row.Cells(2).Format.Alignment = ParagraphAlignment.Right
                row.Cells(3).Format.Alignment = ParagraphAlignment.Right
                ' Unlike the software path, the OS entry name is written without shortening.
                row.Cells(0).AddParagraph.AddFormattedText(nome, TextFormat.NotBold)
                row.Cells(1).AddParagraph.AddFormattedText(softwaretype, TextFormat.NotBold)

                row.Cells(2).AddParagraph.AddFormattedText(valore_acquisto_string, TextFormat.NotBold)
                row.Cells(3).AddParagraph.AddFormattedText(valore_manutenzione_string.ToString, TextFormat.NotBold)
                row.Cells(4).AddParagraph.AddFormattedText(totale_licenze, TextFormat.NotBold)
                row.Cells(5).AddParagraph.AddFormattedText(licenze_acquistate, TextFormat.NotBold)
                If IsNumeric(licenze_disp) Then
                    If licenze_disp < 0 Then
                        row.Cells(6).AddParagraph.AddFormattedText(licenze_disp, TextFormat.NotBold).Font.Color = Colors.Red
                    Else
                        row.Cells(6).AddParagraph.AddFormattedText(licenze_disp, TextFormat.NotBold).Font.Color = Colors.Black
                    End If
                Else
                    row.Cells(6).AddParagraph.AddFormattedText(licenze_disp, TextFormat.NotBold).Font.Color = Colors.Black
                End If
            End If
        Next
        'Creo header e footer
        Dim footer As New Paragraph
        footer.Format.Font.Size = 7
        footer.Format.Alignment = ParagraphAlignment.Right
        footer.AddText(StringTable.GetText081())
        footer.AddPageField()
        footer.AddText(StringTable.GetText082())
        footer.AddNumPagesField()
        section.Footers.Primary.Add(footer)

        'Inserimento logo
        Dim headerimage As New Paragraph
        headerimage.Format.Alignment = ParagraphAlignment.Left
        headerimage.AddImage(AppDomain.CurrentDomain.BaseDirectory + logo).Width = MigraDoc.DocumentObjectModel.Unit.FromMillimeter(40)

        Dim Paragraph As New Paragraph
        Paragraph.Format.Alignment = ParagraphAlignment.Center
        Paragraph.Format.Font.Size = 12
        Paragraph.AddFormattedText(StringTable.GetText129(), TextFormat.Bold)

        Dim paradata As New Paragraph
        paradata.Format.Alignment = ParagraphAlignment.Right
        paradata.Format.Font.Size = 7
        paradata.AddFormattedText(StringTable.GetText086() & Now.Date)

        Dim ParagraphCategory As New Paragraph
        ParagraphCategory.Format.Alignment = ParagraphAlignment.Left


        ' This header holds only the date, logo and title, and the top margin stays at 125.
        section.Headers.Primary.Add(paradata)
        section.Headers.Primary.Add(headerimage)
        section.Headers.Primary.Add(Paragraph)

        'Salvataggio PDF
        Randomize()
        Dim randomNumber As Integer
        randomNumber = CInt(Int((256 * Rnd()) + 1))


        Dim renderer As New PdfDocumentRenderer(True)
        renderer.Document = document
        renderer.RenderDocument()
        Dim filename As String = StringTable.GetText130() & DateTime.Now.ToString("ddMMyyyy") & StringTable.GetText090() & DateTime.Now.ToString("HHmmss") & randomNumber & StringTable.GetText091()
        Dim allegato = AppDomain.CurrentDomain.BaseDirectory & StringTable.GetText095() & filename
        renderer.PdfDocument.Save(allegato)

        Threading.Thread.Sleep(2500)
        Try
            ' Mailed with type GetText131. An error is logged as critical.
            Send_Mail(destination, allegato, StringTable.GetText131())

        Catch ex As Exception
            CommonLibrary.Logger.Log(CommonLibrary.Logger.ErrorLevel.CRITICAL, StringTable.GetText099() + ex.Message, 0)

        End Try
    End Sub

    ''' <summary>
    ''' Lists PopulatedUsers with computer id, user name, domain, domain role, IP and date, then
    ''' saves the PDF and mails it with type GetText007. The filter line comes from user. Over 80
    ''' characters, the top margin grows to 160.
    ''' </summary>
    Public Sub docToPDF_User(destination As String)
        Dim section_user As String = StringTable.GetText000()
        'Creo il report dello User
        Dim document As New Document
        Dim row As Row

        Dim section As Section = document.AddSection()
        section.PageSetup.LeftMargin = 35
        section.PageSetup.PageFormat = PageFormat.A4
        section.PageSetup.Orientation = Orientation.Portrait
        section.PageSetup.HorizontalPageBreak = True
        section.PageSetup.StartingNumber = 1
        section.PageSetup.TopMargin = 125

        'define table
        Dim table As New Table
        table = section.AddTable

        table.BottomPadding = 0
        table.LeftPadding = 0
        table.RightPadding = 0
        table.TopPadding = 0

        Dim w0 = table.AddColumn(StringTable.GetText062())
        w0.Format.Alignment = ParagraphAlignment.Left
        w0.Format.Borders.Width = 0.5

        Dim w1 = table.AddColumn(StringTable.GetText107())
        w1.Format.Alignment = ParagraphAlignment.Left
        w1.Format.Borders.Width = 0.5

        Dim w2 = table.AddColumn(StringTable.GetText100())
        w2.Format.Alignment = ParagraphAlignment.Left
        w2.Format.Borders.Width = 0.5

        Dim w3 = table.AddColumn(StringTable.GetText100())
        w3.Format.Alignment = ParagraphAlignment.Left
        w3.Format.Borders.Width = 0.5

        Dim w4 = table.AddColumn(StringTable.GetText100())
        w4.Format.Alignment = ParagraphAlignment.Left
        w4.Format.Borders.Width = 0.5

        Dim w5 = table.AddColumn(StringTable.GetText062())
        w5.Format.Alignment = ParagraphAlignment.Left
        w5.Format.Borders.Width = 0.5

        'Aggiunge le colonne della prima riga che sono i titoli
        row = table.AddRow
        row.HeadingFormat = True
        row.Format.Font.Size = 7.5
        row.Shading.Color = Colors.LightSkyBlue

        For i As Integer = 0 To 5

            Select Case i
                Case 0
                    row.Cells(i).AddParagraph.AddFormattedText(StringTable.GetText132(), TextFormat.Bold)
                Case 1
                    row.Cells(i).AddParagraph.AddFormattedText(StringTable.GetText017(), TextFormat.Bold)
                Case 2
                    row.Cells(i).AddParagraph.AddFormattedText(StringTable.GetText133(), TextFormat.Bold)
                Case 3
                    row.Cells(i).AddParagraph.AddFormattedText(StringTable.GetText134(), TextFormat.Bold)
                Case 4
                    row.Cells(i).AddParagraph.AddFormattedText(StringTable.GetText135(), TextFormat.Bold)
                Case 5
                    row.Cells(i).AddParagraph.AddFormattedText(StringTable.GetText102(), TextFormat.Bold)
            End Select
        Next


        ' Values are added as stored and without truncation, except the date, which DatePc
        ' supplies through EpochToDateTime in the current culture's format.
        For Each user As ZALVAVIAUser In PopulatedUsers
            row = table.AddRow
            For i As Integer = 0 To 5
                row.Format.Font.Size = 7.5
                Select Case i
                    Case 0
                        row.Cells(i).AddParagraph.AddFormattedText(user.Id_Computer)
                    Case 1
                        row.Cells(i).AddParagraph.AddFormattedText(user.Username)
                    Case 2
                        row.Cells(i).AddParagraph.AddFormattedText(user.Domain)
                    Case 3
                        row.Cells(i).AddParagraph.AddFormattedText(user.DomainRole)
                    Case 4
                        row.Cells(i).AddParagraph.AddFormattedText(user.IP)
                    Case 5
                        Dim id_pc As String = CommonLibrary.ManagementDate.EpochToDateTime(user.DatePc).ToString
                        row.Cells(i).AddParagraph.AddFormattedText(id_pc)

                End Select
            Next
        Next

        'Creo header e footer
        Dim footer As New Paragraph
        footer.Format.Font.Size = 7
        footer.Format.Alignment = ParagraphAlignment.Right
        footer.AddText(StringTable.GetText081())
        footer.AddPageField()
        footer.AddText(StringTable.GetText082())
        footer.AddNumPagesField()
        section.Footers.Primary.Add(footer)

        'Inserimento logo
        Dim headerimage As New Paragraph
        headerimage.Format.Alignment = ParagraphAlignment.Left
        headerimage.AddImage(AppDomain.CurrentDomain.BaseDirectory + logo).Width = MigraDoc.DocumentObjectModel.Unit.FromMillimeter(40)

        Dim Paragraph As New Paragraph
        Paragraph.Format.Alignment = ParagraphAlignment.Center
        Paragraph.Format.Font.Size = 12
        Paragraph.AddFormattedText(StringTable.GetText136(), TextFormat.Bold)

        Dim paradata As New Paragraph
        paradata.Format.Alignment = ParagraphAlignment.Right
        paradata.Format.Font.Size = 7
        paradata.AddFormattedText(StringTable.GetText086() & Now.Date)

        Dim ParagraphCategory As New Paragraph
        ParagraphCategory.Format.Alignment = ParagraphAlignment.Left

        section_user = user
        If section_user.ToString.Length > 80 Then
            ' 160 points leaves room in the header for a filter line longer than 80 characters.
            section.PageSetup.TopMargin = 160
        End If
        section.Headers.Primary.Add(paradata)
        section.Headers.Primary.Add(headerimage)
        section.Headers.Primary.Add(Paragraph)


        ' Both tests check the same text: the filter paragraph is filled and attached only when
        ' there is something to show, so an empty filter adds nothing to the header.
        If section_user.Length > 0 Then
            ParagraphCategory.AddFormattedText(StringTable.GetText088() & section_user)
        End If
        If section_user.Length > 0 Then
            section.Headers.Primary.Add(ParagraphCategory)
        End If


        Dim renderer As New PdfDocumentRenderer(True)
        renderer.Document = document
        renderer.RenderDocument()

        'Salvataggio PDF
        Randomize()
        Dim randomNumber As Integer
        randomNumber = CInt(Int((256 * Rnd()) + 1))
        Dim filename As String = StringTable.GetText137() & DateTime.Now.ToString("ddMMyyyy") & StringTable.GetText090() & DateTime.Now.ToString("HHmmss") & randomNumber & StringTable.GetText091()
        Dim allegato = AppDomain.CurrentDomain.BaseDirectory & StringTable.GetText095() & filename
        renderer.PdfDocument.Save(allegato)

        Threading.Thread.Sleep(2500)
        Try
            'Invio report per mail al destinatario
            Send_Mail(destination, allegato, StringTable.GetText007())
        Catch ex As Exception
            CommonLibrary.Logger.Log(CommonLibrary.Logger.ErrorLevel.CRITICAL, StringTable.GetText099() + ex.Message, 0)
        End Try
    End Sub

    ''' <summary>
    ''' Lists PopulatedProcess with computer id, process name, memory and date, saves the PDF and
    ''' mails it with type GetText142. The filter line comes from process_filter, and the filter
    ''' paragraph is attached even when it is empty.
    ''' </summary>
    Public Sub docToPDF_Process(destination As String)
        Dim section_process As String = StringTable.GetText000()
        'Creo il report dei processi

        Dim document As New Document
        Dim row As Row

        Dim section As Section = document.AddSection()
        section.PageSetup.LeftMargin = 35
        section.PageSetup.PageFormat = PageFormat.A4
        section.PageSetup.HorizontalPageBreak = True
        section.PageSetup.Orientation = Orientation.Portrait
        section.PageSetup.StartingNumber = 1
        section.PageSetup.TopMargin = 125

        'define table
        Dim table As New Table
        table = section.AddTable

        table.BottomPadding = 0
        table.LeftPadding = 0
        table.RightPadding = 0
        table.TopPadding = 0

        Dim a0 = table.AddColumn(StringTable.GetText062())
        a0.Format.Alignment = ParagraphAlignment.Left
        a0.Format.Borders.Width = 0.5

        Dim a1 = table.AddColumn(StringTable.GetText068())
        a1.Format.Alignment = ParagraphAlignment.Left
        a1.Format.Borders.Width = 0.5

        Dim a2 = table.AddColumn(StringTable.GetText100())
        a2.Format.Alignment = ParagraphAlignment.Left
        a2.Format.Borders.Width = 0.5

        Dim a3 = table.AddColumn(StringTable.GetText062())
        a3.Format.Alignment = ParagraphAlignment.Left
        a3.Format.Borders.Width = 0.5

        'Aggiunge le colonne della prima riga che sono i titoli
        row = table.AddRow
        row.HeadingFormat = True
        row.Format.Font.Size = 7.5
        row.Shading.Color = Colors.LightSkyBlue

        For i As Integer = 0 To 3

            Select Case i
                Case 0
                    row.Cells(i).AddParagraph.AddFormattedText(StringTable.GetText132(), TextFormat.Bold)
                Case 1
                    row.Cells(i).AddParagraph.AddFormattedText(StringTable.GetText138(), TextFormat.Bold)
                Case 2
                    row.Cells(i).AddParagraph.AddFormattedText(StringTable.GetText139(), TextFormat.Bold)
                Case 3
                    row.Cells(i).AddParagraph.AddFormattedText(StringTable.GetText102(), TextFormat.Bold)
            End Select
        Next


        For Each proc As ZALVAVIAProcess In PopulatedProcess
            row = table.AddRow
            For i As Integer = 0 To 3
                row.Format.Font.Size = 7.5
                Select Case i
                    Case 0
                        row.Cells(i).AddParagraph.AddFormattedText(proc.Id_Computer)

                    Case 1
                        row.Cells(i).AddParagraph.AddFormattedText(proc.NameProcess)
                    Case 2
                        ' Memory is printed as stored, with no unit conversion.
                        row.Cells(i).AddParagraph.AddFormattedText(proc.MemoryProcess)
                    Case 3
                        Dim id_pc As String = CommonLibrary.ManagementDate.EpochToDateTime(proc.DateProcess).ToString
                        row.Cells(i).AddParagraph.AddFormattedText(id_pc)

                End Select
            Next
        Next

        'Creo header e footer
        Dim footer As New Paragraph
        footer.Format.Font.Size = 7
        footer.Format.Alignment = ParagraphAlignment.Right
        footer.AddText(StringTable.GetText081())
        footer.AddPageField()
        footer.AddText(StringTable.GetText082())
        footer.AddNumPagesField()
        section.Footers.Primary.Add(footer)

        'Inserimento logo
        Dim headerimage As New Paragraph
        headerimage.Format.Alignment = ParagraphAlignment.Left
        headerimage.AddImage(AppDomain.CurrentDomain.BaseDirectory + logo).Width = MigraDoc.DocumentObjectModel.Unit.FromMillimeter(40)

        Dim Paragraph As New Paragraph
        Paragraph.Format.Alignment = ParagraphAlignment.Center
        Paragraph.Format.Font.Size = 12
        Paragraph.AddFormattedText(StringTable.GetText140(), TextFormat.Bold)

        Dim paradata As New Paragraph
        paradata.Format.Alignment = ParagraphAlignment.Right
        paradata.Format.Font.Size = 7
        paradata.AddFormattedText(StringTable.GetText086() & Now.Date)

        Dim ParagraphCategory As New Paragraph
        ParagraphCategory.Format.Alignment = ParagraphAlignment.Left
        ' Over 80 characters, the process filter raises the top margin to 160, as in the other
        ' list reports.
        section_process = process_filter
        If section_process.ToString.Length > 80 Then
            section.PageSetup.TopMargin = 160
        End If
        section.Headers.Primary.Add(paradata)
        section.Headers.Primary.Add(headerimage)
        section.Headers.Primary.Add(Paragraph)


        If section_process.Length > 0 Then ParagraphCategory.AddFormattedText(StringTable.GetText088() & section_process)
        section.Headers.Primary.Add(ParagraphCategory)


        Dim renderer As New PdfDocumentRenderer(True)
        renderer.Document = document
        renderer.RenderDocument()

        'Salvataggio PDF
        Randomize()
        Dim randomNumber As Integer
        randomNumber = CInt(Int((256 * Rnd()) + 1))
        Dim filename As String = StringTable.GetText141() & DateTime.Now.ToString("ddMMyyyy") & StringTable.GetText090() & DateTime.Now.ToString("HHmmss") & randomNumber & StringTable.GetText091()
        Dim allegato = AppDomain.CurrentDomain.BaseDirectory & StringTable.GetText095() & filename
        renderer.PdfDocument.Save(allegato)

        Threading.Thread.Sleep(2500)
        Try
            'Invio report per mail al destinatario
            Send_Mail(destination, allegato, StringTable.GetText142())

        Catch ex As Exception
            CommonLibrary.Logger.Log(CommonLibrary.Logger.ErrorLevel.CRITICAL, StringTable.GetText099() + ex.Message, 0)
        End Try
    End Sub

    ''' <summary>
    ''' Logs its start, then lists PopulatedOS with computer id, NameOS cut to 47 characters, BitOS,
    ''' VersionOS and date. It saves the PDF and mails it with type GetText003. The filter line
    ''' comes from os, with the same 80-character margin rule as the other lists.
    ''' </summary>
    Public Sub docToPDF_OS(destination As String)
        CommonLibrary.Logger.Log(CommonLibrary.Logger.ErrorLevel.INFO, StringTable.GetText143(), 0)
        Dim section_os As String = StringTable.GetText000()
        'Creo il report della OS
        Dim document As New Document
        Dim row As Row

        Dim section As Section = document.AddSection()
        section.PageSetup.LeftMargin = 35
        section.PageSetup.PageFormat = PageFormat.A4
        section.PageSetup.Orientation = Orientation.Portrait
        section.PageSetup.HorizontalPageBreak = True
        section.PageSetup.StartingNumber = 1
        section.PageSetup.TopMargin = 125

        'define table
        Dim table As New Table
        table = section.AddTable

        table.BottomPadding = 0
        table.LeftPadding = 0
        table.RightPadding = 0
        table.TopPadding = 0

        Dim b0 = table.AddColumn(StringTable.GetText062())
        b0.Format.Alignment = ParagraphAlignment.Left
        b0.Format.Borders.Width = 0.5

        Dim b1 = table.AddColumn(StringTable.GetText144())
        b1.Format.Alignment = ParagraphAlignment.Left
        b1.Format.Borders.Width = 0.5

        Dim b2 = table.AddColumn(StringTable.GetText063())
        b2.Format.Alignment = ParagraphAlignment.Left
        b2.Format.Borders.Width = 0.5

        Dim b3 = table.AddColumn(StringTable.GetText069())
        b3.Format.Alignment = ParagraphAlignment.Left
        b3.Format.Borders.Width = 0.5

        Dim b4 = table.AddColumn(StringTable.GetText062())
        b4.Format.Alignment = ParagraphAlignment.Left
        b4.Format.Borders.Width = 0.5

        'Aggiunge le colonne della prima riga che sono i titoli
        row = table.AddRow
        row.HeadingFormat = True
        row.Format.Font.Size = 7.5
        row.Shading.Color = Colors.LightSkyBlue

        ' The loop runs to 6, but only indices 0 to 4 have a Case, matching the five columns; the
        ' extra indices do nothing. The data loop below likewise writes only cells 0 to 4.
        For i As Integer = 0 To 6

            Select Case i
                Case 0
                    row.Cells(i).AddParagraph.AddFormattedText(StringTable.GetText132(), TextFormat.Bold)
                Case 1
                    row.Cells(i).AddParagraph.AddFormattedText(StringTable.GetText145(), TextFormat.Bold)
                Case 2
                    row.Cells(i).AddParagraph.AddFormattedText(StringTable.GetText146(), TextFormat.Bold)
                Case 3
                    row.Cells(i).AddParagraph.AddFormattedText(StringTable.GetText147(), TextFormat.Bold)
                Case 4
                    row.Cells(i).AddParagraph.AddFormattedText(StringTable.GetText102(), TextFormat.Bold)
            End Select
        Next


        For Each OS As ZALVAVIAOperatingSystem In PopulatedOS
            row = table.AddRow
            For i As Integer = 0 To 5
                row.Format.Font.Size = 7.5
                Select Case i
                    Case 0
                        row.Cells(i).AddParagraph.AddFormattedText(OS.Id_Computer)
                    Case 1
                        Dim NameOS = StringTable.GetText000()
                        ' Names longer than 47 characters keep their first 47. Shorter names make
                        ' Substring throw, and the Catch keeps them whole.
                        Try
                            NameOS = OS.NameOS.ToString.Substring(0, 47)
                        Catch ex As Exception
                            NameOS = OS.NameOS.ToString
                        End Try
                        row.Cells(i).AddParagraph.AddFormattedText(NameOS)
                    Case 2
                        row.Cells(i).AddParagraph.AddFormattedText(OS.BitOS)
                    Case 3
                        row.Cells(i).AddParagraph.AddFormattedText(OS.VersionOS)

                    Case 4
                        ' The converted date is assigned to a String, so the current culture
                        ' formats it.
                        Dim id_pc As String = CommonLibrary.ManagementDate.EpochToDateTime(OS.OPSDate)
                        row.Cells(i).AddParagraph.AddFormattedText(id_pc)
                End Select
            Next
        Next

        'Creo header e footer
        Dim footer As New Paragraph
        footer.Format.Font.Size = 7
        footer.Format.Alignment = ParagraphAlignment.Right
        footer.AddText(StringTable.GetText081())
        footer.AddPageField()
        footer.AddText(StringTable.GetText082())
        footer.AddNumPagesField()
        section.Footers.Primary.Add(footer)

        Dim headerimage As New Paragraph
        headerimage.Format.Alignment = ParagraphAlignment.Left
        headerimage.AddImage(AppDomain.CurrentDomain.BaseDirectory + logo).Width = MigraDoc.DocumentObjectModel.Unit.FromMillimeter(40)

        Dim Paragraph As New Paragraph
        Paragraph.Format.Alignment = ParagraphAlignment.Center
        Paragraph.Format.Font.Size = 12
        Paragraph.AddFormattedText(StringTable.GetText148(), TextFormat.Bold)

        Dim paradata As New Paragraph
        paradata.Format.Alignment = ParagraphAlignment.Right
        paradata.Format.Font.Size = 7
        paradata.AddFormattedText(StringTable.GetText086() & Now.Date)

        Dim ParagraphCategory As New Paragraph
        ParagraphCategory.Format.Alignment = ParagraphAlignment.Left
        section_os = os
        If section_os.ToString.Length > 80 Then
            section.PageSetup.TopMargin = 160
        End If
        section.Headers.Primary.Add(paradata)
        section.Headers.Primary.Add(headerimage)
        section.Headers.Primary.Add(Paragraph)

        If section_os.Length > 0 Then ParagraphCategory.AddFormattedText(StringTable.GetText088() & section_os)
        section.Headers.Primary.Add(ParagraphCategory)


        Dim renderer As New PdfDocumentRenderer(True)
        renderer.Document = document
        renderer.RenderDocument()

        'Salvataggio PDF
        Randomize()
        Dim randomNumber As Integer
        randomNumber = CInt(Int((256 * Rnd()) + 1))
        Dim filename As String = StringTable.GetText149() & DateTime.Now.ToString("ddMMyyyy") & StringTable.GetText090() & DateTime.Now.ToString("HHmmss") & randomNumber & StringTable.GetText091()
        Dim allegato = AppDomain.CurrentDomain.BaseDirectory & StringTable.GetText095() & filename
        renderer.PdfDocument.Save(allegato)

        Threading.Thread.Sleep(2500)
        Try
            'Invio report per mail al destinatario
            Send_Mail(destination, allegato, StringTable.GetText003())
        Catch ex As Exception
            CommonLibrary.Logger.Log(CommonLibrary.Logger.ErrorLevel.CRITICAL, StringTable.GetText099() + ex.Message, 0)
        End Try
    End Sub

    ''' <summary>
    ''' Lists PopulatedAudit events with computer id, event id, type, description, user, domain,
    ''' source and date, saves the PDF and mails it with type GetText013. Both parameters are
    ''' untyped Objects. filter is always written after GetText088 into the header, even when it is
    ''' empty.
    ''' </summary>
    Public Sub DocToPDF_Audit(filter, destination)

        Dim document As New Document
        Dim row As Row

        Dim section As Section = document.AddSection()
        section.PageSetup.LeftMargin = 35
        section.PageSetup.Orientation = Orientation.Portrait
        section.PageSetup.PageFormat = PageFormat.A4
        section.PageSetup.HorizontalPageBreak = True
        section.PageSetup.StartingNumber = 1
        section.PageSetup.TopMargin = 125

        'define table
        Dim table As New Table
        table = section.AddTable

        table.BottomPadding = 0
        table.LeftPadding = 0
        table.RightPadding = 0
        table.TopPadding = 0

        Dim r0 = table.AddColumn(StringTable.GetText062())
        r0.Format.Alignment = ParagraphAlignment.Left
        r0.Format.Borders.Width = 0.5


        Dim r1 = table.AddColumn(StringTable.GetText063())
        r1.Format.Alignment = ParagraphAlignment.Left
        r1.Format.Borders.Width = 0.5

        Dim r2 = table.AddColumn(StringTable.GetText150())
        r2.Format.Alignment = ParagraphAlignment.Left
        r2.Format.Borders.Width = 0.5

        Dim r3 = table.AddColumn(StringTable.GetText062())
        r3.Format.Alignment = ParagraphAlignment.Left
        r3.Format.Borders.Width = 0.5

        Dim r4 = table.AddColumn(StringTable.GetText061())
        r4.Format.Alignment = ParagraphAlignment.Left
        r4.Format.Borders.Width = 0.5

        Dim r5 = table.AddColumn(StringTable.GetText100())
        r5.Format.Alignment = ParagraphAlignment.Left
        r5.Format.Borders.Width = 0.5

        Dim r6 = table.AddColumn(StringTable.GetText108())
        r6.Format.Alignment = ParagraphAlignment.Left
        r6.Format.Borders.Width = 0.5

        Dim r7 = table.AddColumn(StringTable.GetText100())
        r7.Format.Alignment = ParagraphAlignment.Left
        r7.Format.Borders.Width = 0.5

        'Aggiunge le colonne della prima riga che sono i titoli
        row = table.AddRow
        row.HeadingFormat = True
        row.Format.Font.Size = 7.5
        row.Shading.Color = Colors.LightSkyBlue

        ' The loop runs to 8, but only indices 0 to 7 have a Case, one per column.
        For i As Integer = 0 To 8

            Select Case i
                Case 0
                    row.Cells(i).AddParagraph.AddFormattedText(StringTable.GetText132(), TextFormat.Bold)
                Case 1
                    row.Cells(i).AddParagraph.AddFormattedText(StringTable.GetText151(), TextFormat.Bold)
                Case 2
                    row.Cells(i).AddParagraph.AddFormattedText(StringTable.GetText110(), TextFormat.Bold)
                Case 3
                    row.Cells(i).AddParagraph.AddFormattedText(StringTable.GetText152(), TextFormat.Bold)
                Case 4
                    row.Cells(i).AddParagraph.AddFormattedText(StringTable.GetText017(), TextFormat.Bold)
                Case 5
                    row.Cells(i).AddParagraph.AddFormattedText(StringTable.GetText133(), TextFormat.Bold)
                Case 6
                    row.Cells(i).AddParagraph.AddFormattedText(StringTable.GetText153(), TextFormat.Bold)
                Case 7
                    row.Cells(i).AddParagraph.AddFormattedText(StringTable.GetText102(), TextFormat.Bold)
            End Select
        Next

        ' Eight cells per event. Only the date is converted; the rest are added as stored.
        For Each Evnt As Evento In PopulatedAudit

            row = table.AddRow
            'Popolazione Report audit

            For i As Integer = 0 To 7
                row.Format.Font.Size = 7.5
                Select Case i
                    Case 0
                        row.Cells(i).AddParagraph.AddFormattedText(Evnt.Id_Computer)
                    Case 1
                        row.Cells(i).AddParagraph.AddFormattedText(Evnt.IdEvent)
                    Case 2
                        row.Cells(i).AddParagraph.AddFormattedText(Evnt.Type)
                    Case 3
                        row.Cells(i).AddParagraph.AddFormattedText(Evnt.Description)
                    Case 4
                        row.Cells(i).AddParagraph.AddFormattedText(Evnt.UserName)
                    Case 5
                        row.Cells(i).AddParagraph.AddFormattedText(Evnt.Domain)
                    Case 6
                        row.Cells(i).AddParagraph.AddFormattedText(Evnt.Source)
                    Case 7
                        Dim id_pc As String = CommonLibrary.ManagementDate.EpochToDateTime(Evnt.Datepc).ToString
                        row.Cells(i).AddParagraph.AddFormattedText(id_pc)
                End Select

            Next
        Next

        'Creo header e footer
        Dim footer As New Paragraph
        footer.Format.Font.Size = 7
        footer.Format.Alignment = ParagraphAlignment.Right
        footer.AddText(StringTable.GetText081())
        footer.AddPageField()
        footer.AddText(StringTable.GetText082())
        footer.AddNumPagesField()
        section.Footers.Primary.Add(footer)

        'Inserimento logo
        Dim headerimage As New Paragraph
        headerimage.Format.Alignment = ParagraphAlignment.Left
        headerimage.AddImage(AppDomain.CurrentDomain.BaseDirectory + logo).Width = MigraDoc.DocumentObjectModel.Unit.FromMillimeter(40)

        Dim Paragraph As New Paragraph
        Paragraph.Format.Alignment = ParagraphAlignment.Center
        Paragraph.Format.Font.Size = 12
        Paragraph.AddFormattedText(StringTable.GetText154(), TextFormat.Bold)

        Dim paradata As New Paragraph
        paradata.Format.Alignment = ParagraphAlignment.Right
        paradata.Format.Font.Size = 7
        paradata.AddFormattedText(StringTable.GetText086() & Now.Date)
        Dim ParagraphCategory_audit As New Paragraph
        ParagraphCategory_audit.Format.Alignment = ParagraphAlignment.Left


        section.Headers.Primary.Add(paradata)
        section.Headers.Primary.Add(headerimage)
        section.Headers.Primary.Add(Paragraph)

        ' The filter line is added by calling, late-bound through CallByName, the paragraph method
        ' named in GetText155, with GetText088 plus filter as its argument. A wrong name there
        ' fails only at run time.
        CallByName(ParagraphCategory_audit, StringTable.GetText155(), CallType.Method, StringTable.GetText088() & filter)
        section.Headers.Primary.Add(ParagraphCategory_audit)
        Dim renderer As New PdfDocumentRenderer(True)
        renderer.Document = document
        renderer.RenderDocument()

        'Salvataggio PDF
        Randomize()
        Dim randomNumber As Integer
        randomNumber = CInt(Int((256 * Rnd()) + 1))
        Dim filename As String

        filename = StringTable.GetText156() & DateTime.Now.ToString("ddMMyyyy") & StringTable.GetText090() & DateTime.Now.ToString("HHmmss") & randomNumber & StringTable.GetText091()
        Dim allegato = AppDomain.CurrentDomain.BaseDirectory & StringTable.GetText095() & filename

        renderer.PdfDocument.Save(allegato)
        '***********************************************
        '4) invio sua email certificato
        Threading.Thread.Sleep(2500)

        Try
            'Invio report per mail al destinatario
            Send_Mail(destination, allegato, StringTable.GetText013())
        Catch ex As Exception
            CommonLibrary.Logger.Log(CommonLibrary.Logger.ErrorLevel.CRITICAL, StringTable.GetText099() + ex.Message, 0)
        End Try
        Exit Sub
    End Sub

    ''' <summary>
    ''' Text appended before decypher in Send_Mail's key derivation. As an instance field it is set
    ''' when the instance is constructed, before any method runs, whatever its place in the class.
    ''' Changing it changes the key that decrypts SmtpPassword.
    ''' </summary>
    Dim tocco As String = StringTable.GetText168()

    ''' <summary>
    ''' Lists PopulatedComputers in landscape with name, manufacturer, model, system type, memory,
    ''' antivirus, office, date and an approval flag, then saves the PDF and mails it with type
    ''' GetText006. The shared db field is assigned first because the approval flag is read through
    ''' db, one call per computer.
    ''' </summary>
    Public Sub docToPDF_Computer(destination As String)
        Dim config As CommonLibrary.ITAssetTool.DataType.ZALVAVIAConfig = CommonLibrary.DatabasePassword.GetInstance().GetConfig()
        If config.MSSqlIstance.ToString.Length > 0 And config.SQLUser.Length > 0 Then
            db = CommonLibrary.Database.GetInstance(True, config)
        Else
            db = CommonLibrary.Database.GetInstance(False, config)
        End If
        config = db.GetConfig(False)
        Dim section_computer As String = StringTable.GetText000()
        'Creo il report dei pc
        Dim document As New Document
        Dim row As Row

        Dim section As Section = document.AddSection()
        ' The 20-point left margin and landscape orientation make room for nine columns.
        section.PageSetup.LeftMargin = 20
        section.PageSetup.PageFormat = PageFormat.A4
        section.PageSetup.Orientation = Orientation.Landscape
        section.PageSetup.HorizontalPageBreak = True
        section.PageSetup.StartingNumber = 1
        section.PageSetup.TopMargin = 125

        'define table
        Dim table As New Table
        table = section.AddTable

        table.BottomPadding = 0
        table.LeftPadding = 0
        table.RightPadding = 0
        table.TopPadding = 0

        Dim ab0 = table.AddColumn(StringTable.GetText062())
        ab0.Format.Alignment = ParagraphAlignment.Left
        ab0.Format.Borders.Width = 0.5

        Dim ab1 = table.AddColumn(StringTable.GetText157())
        ab1.Format.Alignment = ParagraphAlignment.Left
        ab1.Format.Borders.Width = 0.5

        Dim ab2 = table.AddColumn(StringTable.GetText158())
        ab2.Format.Alignment = ParagraphAlignment.Left
        ab2.Format.Borders.Width = 0.5

        Dim ab3 = table.AddColumn(StringTable.GetText108())
        ab3.Format.Alignment = ParagraphAlignment.Left
        ab3.Format.Borders.Width = 0.5

        Dim ab4 = table.AddColumn(StringTable.GetText063())
        ab4.Format.Alignment = ParagraphAlignment.Left
        ab4.Format.Borders.Width = 0.5

        Dim ab5 = table.AddColumn(StringTable.GetText069())
        ab5.Format.Alignment = ParagraphAlignment.Left
        ab5.Format.Borders.Width = 0.5

        Dim ab6 = table.AddColumn(StringTable.GetText068())
        ab6.Format.Alignment = ParagraphAlignment.Left
        ab6.Format.Borders.Width = 0.5
        ab6.Format.Borders.Width = 0.5

        Dim ab7 = table.AddColumn(StringTable.GetText062())
        ab7.Format.Alignment = ParagraphAlignment.Left
        ab7.Format.Borders.Width = 0.5

        Dim ab8 = table.AddColumn(StringTable.GetText159())
        ab8.Format.Alignment = ParagraphAlignment.Left
        ab8.Format.Borders.Width = 0.5
        ' The later alignment wins, so the last column is centred.
        ab8.Format.Alignment = ParagraphAlignment.Center


        'Aggiunge le colonne della prima riga che sono i titoli
        row = table.AddRow
        row.HeadingFormat = True
        row.Format.Font.Size = 7.5
        row.Shading.Color = Colors.LightSkyBlue

        For i As Integer = 0 To 8

            Select Case i
                Case 0
                    row.Cells(i).AddParagraph.AddFormattedText(StringTable.GetText132(), TextFormat.Bold)
                Case 1
                    row.Cells(i).AddParagraph.AddFormattedText(StringTable.GetText073(), TextFormat.Bold)
                Case 2
                    row.Cells(i).AddParagraph.AddFormattedText(StringTable.GetText074(), TextFormat.Bold)
                Case 3
                    row.Cells(i).AddParagraph.AddFormattedText(StringTable.GetText160(), TextFormat.Bold)
                Case 4
                    row.Cells(i).AddParagraph.AddFormattedText(StringTable.GetText161(), TextFormat.Bold)
                Case 5
                    row.Cells(i).AddParagraph.AddFormattedText(StringTable.GetText162(), TextFormat.Bold)
                Case 6
                    row.Cells(i).AddParagraph.AddFormattedText(StringTable.GetText163(), TextFormat.Bold)
                Case 7
                    row.Cells(i).AddParagraph.AddFormattedText(StringTable.GetText102(), TextFormat.Bold)
                Case 8
                    row.Cells(i).AddParagraph.AddFormattedText(StringTable.GetText075(), TextFormat.Bold)

            End Select
        Next

        ' The font size is set on each cell iteration; the value stays 7.5.
        For Each PC As Computer In PopulatedComputers
            row = table.AddRow()
            For i As Integer = 0 To 8
                row.Format.Font.Size = 7.5

                Select Case i
                    Case 0
                        row.Cells(i).AddParagraph.AddFormattedText(PC.ComputerName)
                    Case 1
                        ' A manufacturer longer than 20 characters keeps its first 20, and a model
                        ' longer than 30 keeps its first 30, each followed by GetText005.
                        If PC.Manufacturer.Length > 20 Then
                            row.Cells(i).AddParagraph.AddFormattedText(Left(PC.Manufacturer, 20) & StringTable.GetText005())
                        Else
                            row.Cells(i).AddParagraph.AddFormattedText(PC.Manufacturer)
                        End If

                    Case 2
                        If PC.Model.Length > 30 Then
                            row.Cells(i).AddParagraph.AddFormattedText(Left(PC.Model, 30) & StringTable.GetText005())
                        Else
                            row.Cells(i).AddParagraph.AddFormattedText(PC.Model)
                        End If

                    Case 3
                        row.Cells(i).AddParagraph.AddFormattedText(PC.SystemType)
                    Case 4
                        ' Memory is printed right-aligned, as stored.
                        Dim memory As String = PC.PhisycalMemory
                        row.Cells(i).Format.Alignment = ParagraphAlignment.Right
                        row.Cells(i).AddParagraph.AddFormattedText(memory.ToString)
                    Case 5
                        ' Antivirus names are tested against 27 characters but cut at 30. A
                        ' 29-character name is kept whole plus GetText164, a 40-character one
                        ' keeps 30 characters plus GetText164, and names of 27 or fewer are shown
                        ' as they are.
                        If PC.Antivirus.Length > 27 Then
                            row.Cells(i).AddParagraph.AddFormattedText(Left(PC.Antivirus, 30) & StringTable.GetText164())
                        Else
                            row.Cells(i).AddParagraph.AddFormattedText(PC.Antivirus)
                        End If

                    Case 6
                        row.Cells(i).AddParagraph.AddFormattedText(PC.Office)
                    Case 7
                        ' Only the first ten characters of PcDate's text reach EpochToDateTime. A
                        ' shorter value makes Substring throw, and with no Catch here the
                        ' exception leaves the method before anything is saved.
                        Dim id_pc As String = CommonLibrary.ManagementDate.EpochToDateTime(PC.PcDate.ToString.Substring(0, 10))
                        row.Cells(i).AddParagraph.AddFormattedText(id_pc)

                    Case 8
                        ' One database call per computer; the Boolean prints as True or False.
                        Dim stato As Boolean = db.GetIfCompletlyApproved(PC)
                        row.Cells(i).AddParagraph.AddFormattedText(stato.ToString)
                End Select
            Next
        Next

        'Creo header e footer
        Dim footer As New Paragraph
        footer.Format.Font.Size = 7
        footer.Format.Alignment = ParagraphAlignment.Right
        footer.AddText(StringTable.GetText081())
        footer.AddPageField()
        footer.AddText(StringTable.GetText082())
        footer.AddNumPagesField()
        section.Footers.Primary.Add(footer)

        'Inserimento logo
        Dim headerimage As New Paragraph
        headerimage.Format.Alignment = ParagraphAlignment.Left
        headerimage.AddImage(AppDomain.CurrentDomain.BaseDirectory + logo).Width = MigraDoc.DocumentObjectModel.Unit.FromMillimeter(40)

        Dim Paragraph As New Paragraph
        Paragraph.Format.Alignment = ParagraphAlignment.Center
        Paragraph.Format.Font.Size = 12
        Paragraph.AddFormattedText(StringTable.GetText165(), TextFormat.Bold)

        Dim paradata As New Paragraph
        paradata.Format.Alignment = ParagraphAlignment.Right
        paradata.Format.Font.Size = 7
        paradata.AddFormattedText(StringTable.GetText086() & Now.Date)

        Dim ParagraphCategory As New Paragraph
        ParagraphCategory.Format.Alignment = ParagraphAlignment.Left

        ' The filter line comes from computer. Over 80 characters it raises the top margin to 160.
        section_computer = computer
        If section_computer.ToString.Length > 80 Then
            section.PageSetup.TopMargin = 160
        End If
        section.Headers.Primary.Add(paradata)
        section.Headers.Primary.Add(headerimage)
        section.Headers.Primary.Add(Paragraph)

        If section_computer.Length > 0 Then ParagraphCategory.AddFormattedText(StringTable.GetText088() & section_computer)
        section.Headers.Primary.Add(ParagraphCategory)

        ' Default renderer constructor, unlike the Unicode flag passed by most other reports.
        Dim renderer As New PdfDocumentRenderer
        renderer.Document = document
        renderer.RenderDocument()

        'Salvataggio PDF
        Randomize()
        Dim randomNumber As Integer
        randomNumber = CInt(Int((256 * Rnd()) + 1))
        Dim filename As String = StringTable.GetText166() & DateTime.Now.ToString("ddMMyyyy") & StringTable.GetText090() & DateTime.Now.ToString("HHmmss") & randomNumber & StringTable.GetText091()
        Dim allegato = AppDomain.CurrentDomain.BaseDirectory & StringTable.GetText095() & filename
        renderer.PdfDocument.Save(allegato)

        ' The same save, pause and mail sequence as the other reports; a mail error is logged as
        ' critical.
        Threading.Thread.Sleep(2500)
        Try
            'Invio report per mail al destinatario

            Send_Mail(destination, allegato, StringTable.GetText006())
        Catch ex As Exception
            CommonLibrary.Logger.Log(CommonLibrary.Logger.ErrorLevel.CRITICAL, StringTable.GetText099() + ex.Message, 0)
        End Try
    End Sub

End Class
