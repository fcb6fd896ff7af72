Imports System.IO

Imports MigraDoc.DocumentObjectModel
Imports MigraDoc.DocumentObjectModel.Tables
Imports MigraDoc.Rendering

Imports MailKit
Imports MailKit.Net.Smtp
Imports MailKit.Security
Imports MimeKit

Imports CommonLibrary
Imports CommonLibrary.ITAssetTool.DataType

Imports baa

''' <summary>
''' Builds each PDF report of the console with MigraDoc and renders it with PDFsharp. It also sends
''' a test mail through MailKit. Every docToPDF method follows the same path: get the rows (from the
''' database, from one of FormServer's Populated lists, or from a FormServer grid), build one
''' Section holding one table whose first row is a shaded heading row, add a page footer and a
''' header block, render, save under the application's startup folder with a time-stamped name, then
''' open the file. The rows and filter texts come from FormServer's shared members, so those must be
''' filled before a report method runs.
''' </summary>
Public Class Report

    ''' <summary>
    ''' Within this file only Send_Mail_test assigns this field. Every report method resolves its
    ''' own local Database instance and leaves this field alone.
    ''' </summary>
    Dim db As Database
    ''' <summary>
    ''' Computed once per Report instance and passed to MigraDoc's AddImage in every report's
    ''' header, which takes it as the image's file name.
    ''' </summary>
    Dim logo As String = bai.bp()
    Dim code As String = bai.bH()

    ''' <summary>
    ''' Sends one message to destination. The file at attaccement is attached when it exists, and
    ''' the client authenticates with utente and password only when utente is non-empty. Type shapes
    ''' the subject and body, and one fixed Type value turns on message boxes for the outcome; every
    ''' other Type only writes to the log. Errors while connecting, authenticating or sending are
    ''' caught by the inner Try, and errors while building the message fall to the outer Try.
    ''' Nothing is returned or rethrown, so a caller learns of a failure only through the log or the
    ''' message box.
    ''' </summary>
    Public Sub Send_Mail_test(ByVal destination As String, ByVal attaccement As String, ByVal Type As String, ByVal utente As String, ByVal password As String)
        Try

            ' Chooses the database the same way the report methods do. A non-empty SQL Server
            ' instance name together with a non-empty SQL user selects GetInstance(True, ...). If
            ' either one is empty, GetInstance(False, ...) is used.
            Dim confDb As ZALVAVIAConfig = CommonLibrary.DatabasePassword.GetInstance.GetConfig()
            If confDb.MSSqlIstance.ToString.Length > 0 AndAlso confDb.SQLUser.Length > 0 Then
                db = Database.GetInstance(True, confDb)
            Else
                db = Database.GetInstance(False, confDb)
            End If

            confDb = db.GetConfig(False)

            Dim message As New MimeMessage()
            ' The sender address is read from the server form's mail text box at the moment of
            ' sending, so edits made in the form apply without a restart. Sender and recipient
            ' both get the same fixed display-name string.
            message.From.Add(New MailboxAddress(bai.bH, FormServer.TB_MailForm.Text))
            message.To.Add(New MailboxAddress(bai.bH, destination))
            ' The subject is the Type text followed by a fixed suffix, so each Type value gives a
            ' different subject line.
            message.Subject = Type + bai.fk

            ' BodyBuilder collects the text body and any attachment, and ToMessageBody below turns
            ' them into the MIME body.
            Dim builder As New BodyBuilder()

            ' The fixed test Type gets a fixed body text. Any other Type gets a body made of its
            ' own text plus a fixed suffix.
            If Type = bai.fL Then
                builder.TextBody = bai.fl
            Else
                builder.TextBody = Type + bai.fM
            End If

            ' A missing attachment does not stop the send. A warning with the path is logged, and
            ' the message goes out without the file.
            If File.Exists(attaccement) Then
                builder.Attachments.Add(attaccement)
            Else
                Logger.Log(CommonLibrary.Logger.ErrorLevel.WARNING, bai.fm + attaccement, 0)
            End If

            ' The body must be built after the attachment step, because ToMessageBody captures
            ' only what the builder holds at this point.
            message.Body = builder.ToMessageBody()

            ' Using disposes the SmtpClient when the block ends, including after the inner Catch
            ' has handled an exception.
            Using client As New SmtpClient()

                Try
                    ' LocalDomain is the name the client sends in its HELO/EHLO greeting. It is
                    ' read from the form on every call.
                    client.LocalDomain = FormServer.Instance.TB_Domain.Text

                    ' A checked SSL/TLS box selects SecureSocketOptions.Auto: MailKit chooses SSL on
                    ' connect or STARTTLS by the port and what the server offers, and a server with
                    ' neither is refused. An unchecked box selects None, a plain connection with no TLS.
                    Dim ssl As SecureSocketOptions
                    If FormServer.Instance.CB_SSLTSL.Checked Then
                        ssl = SecureSocketOptions.Auto
                    Else
                        ssl = SecureSocketOptions.None
                    End If

                    ' The port text goes through VB's Int. A non-numeric port throws before any
                    ' connection and is handled by the Catch below. A text such as 587.9 is
                    ' floored to 587.
                    client.Connect(FormServer.Instance.TB_SmtpServer.Text, Int(FormServer.Instance.TB_SmtpPort.Text), ssl)
                    If ssl = SecureSocketOptions.Auto AndAlso Not client.IsSecure Then Throw New System.Security.Authentication.AuthenticationException()

                    ' In case of username/password scenario
                    If Not String.IsNullOrEmpty(utente) Then
                        Dim encrypter As New AES_Encryptor()
                        ' Authentication happens only when a user name was given. With an empty or
                        ' Nothing user the message is sent without logging in, and the password is
                        ' not used.
                        client.Authenticate(utente, password)
                    End If

                    ' Send runs synchronously on the calling thread. On success the destination is
                    ' logged at DEBUG level, whatever the Type.
                    client.Send(message)
                    Logger.Log(CommonLibrary.Logger.ErrorLevel.DEBUG, bai.fN + destination, 0)
                    ' Only the fixed test Type shows the success box. Other Type values leave no
                    ' visible trace beyond the log entry.
                    If Type = bai.fL Then
                        MsgBox(bai.fN + destination)
                    End If
                Catch ex As Exception
                    ' Connect, authentication and send failures arrive here. The box appears only
                    ' for the test Type, but the error message is always logged at ERROR level.
                    If Type = bai.fL Then
                        MsgBox(bai.fn + ex.Message, vbOKOnly, bai.dI)
                    End If
                    Logger.Log(CommonLibrary.Logger.ErrorLevel.ERROR, bai.fO + ex.Message, 0)
                Finally
                    ' Disconnect(True) sends QUIT before closing. The IsConnected check skips it
                    ' when Connect itself failed, so the Finally block never throws for that
                    ' reason.
                    If client.IsConnected Then client.Disconnect(True)
                End Try

            End Using
        Catch ex As Exception
            ' Exceptions raised outside the SMTP block land here and are logged without being
            ' rethrown, for example while reading the configuration or building the message.
            Logger.Log(CommonLibrary.Logger.ErrorLevel.ERROR, bai.fo + ex.Message, 0)
        End Try
    End Sub

    ''' <summary>
    ''' Builds the software movement report. For each software tracked in TabVar it collects the
    ''' computers where that software was newly installed, removed, or is currently installed. It
    ''' then keeps the one list chosen by FormServer.print_option and prints one block per software,
    ''' with a nested table of those computers. A TabVar flag read at the start switches between two
    ''' layouts. The PDF is always saved, but it is opened only when at least one block was printed.
    ''' </summary>
    Public Sub docToPDF_PrintReport()

        Dim db As CommonLibrary.Database
        ' Same database selection as in Send_Mail_test: both the SQL Server instance name and the
        ' SQL user must be non-empty to call GetInstance(True, ...).
        Dim confDb As CommonLibrary.ITAssetTool.DataType.ZALVAVIAConfig = CommonLibrary.DatabasePassword.GetInstance.GetConfig()
        If confDb.MSSqlIstance.ToString.Length > 0 AndAlso confDb.SQLUser.Length > 0 Then
            db = CommonLibrary.Database.GetInstance(True, confDb)
        Else
            db = CommonLibrary.Database.GetInstance(False, confDb)
        End If
        confDb = db.GetConfig(False)

        Dim Bollo As Boolean
        Dim tmpTabVarList As List(Of TabVar)
        ' Reads the layout flag from a single TabVar row. If no row is found, Bollo keeps its
        ' default of False. Otherwise the first row's Value is converted to Boolean by VB's
        ' implicit conversion.
        tmpTabVarList = db.GetTabVar(bai.fP, bai.fp, Nothing, Nothing, bai.bH)
        If tmpTabVarList.Count > 0 Then
            Bollo = tmpTabVarList(0).Value
        End If

        ' One Document with one Section. All content goes into a single outer table, and the
        ' header and footer are attached to this Section at the end.
        Dim docum As New Document
        Dim parr As Paragraph
        Dim tablee As Table
        Dim rig As Row

        ' Margins are in points. The 125-point top margin keeps the table body below the header
        ' block added at the end (date, logo, title, filter line), and page numbering starts at 1.
        Dim sez As Section = docum.AddSection
        sez.PageSetup.LeftMargin = 35
        sez.PageSetup.PageFormat = PageFormat.A4
        sez.PageSetup.Orientation = Orientation.Portrait
        sez.PageSetup.HorizontalPageBreak = True
        sez.PageSetup.StartingNumber = 1
        sez.PageSetup.TopMargin = 125

        Dim sessione As String = bai.bH
        Dim iii As Integer = 0
        ' tmpTabVar carries the flag through the rest of the method. Every column and cell index
        ' below depends on it, so any change to one layout must keep the header rows, data rows
        ' and nested tables in step.
        Dim tmpTabVar As Boolean = Bollo

        ' Builds the filter text for the header by combining the software filter and the PC
        ' filter. With software filter "A" and PC filter "B", the result is "A", then a fixed
        ' separator, then "B". With only one of them set, that one is used alone. With neither
        ' set, the software filter's value is kept.
        sessione = FormServer.Reportsoftware

        If FormServer.ReportPCsoftware.Length > 0 Then
            If sessione.Length > 0 Then
                sessione = sessione + bai.fQ + FormServer.ReportPCsoftware
            End If

            ' After the join above sessione is non-empty, so this branch runs only when the
            ' software filter was empty and the PC filter was not.
            If sessione.Length = 0 Then
                sessione = FormServer.ReportPCsoftware
            End If
        End If

        ' Zero padding on the outer table lets the nested computer table, placed later inside a
        ' cell, sit flush against the cell's borders.
        tablee = New Table
        tablee = sez.AddTable
        tablee.BottomPadding = 0
        tablee.LeftPadding = 0
        tablee.RightPadding = 0
        tablee.TopPadding = 0

        Dim col As Column

        ' With the flag set the outer table has six columns: name, vendor, version, and three
        ' count columns. With the flag clear it has five, with no version column. Even the first
        ' two column widths come from different fixed strings in each layout.
        If tmpTabVar Then
            col = tablee.AddColumn(bai.fq)
        Else
            col = tablee.AddColumn(bai.fR)
        End If

        ' Column formats set the default alignment, border width and 8-point font for every cell
        ' in that column, so individual cells only override these where needed.
        col.Format.Alignment = ParagraphAlignment.Left
        col.Format.Borders.Width = 0.5
        col.Format.Font.Size = 8

        If tmpTabVar Then
            col = tablee.AddColumn(bai.bu)
        Else
            col = tablee.AddColumn(bai.bQ)
        End If
        col.Format.Font.Size = 8
        col.Format.Alignment = ParagraphAlignment.Left
        col.Format.Borders.Width = 0.5


        ' The version column exists only in the flag-set layout. Its presence shifts the three
        ' count columns from indexes 2–4 to 3–5.
        If tmpTabVar Then
            col = tablee.AddColumn(bai.bU)
            col.Format.Font.Size = 8
            col.Format.Alignment = ParagraphAlignment.Left
            col.Format.Borders.Width = 0.5
        End If

        ' The three count columns, centred, hold in order the currently-installed, new-install and
        ' removed counts written in the software data row.
        col = tablee.AddColumn(bai.fr)
        col.Format.Font.Size = 8
        col.Format.Alignment = ParagraphAlignment.Center
        col.Format.Borders.Width = 0.5

        col = tablee.AddColumn(bai.fr)
        col.Format.Font.Size = 8
        col.Format.Alignment = ParagraphAlignment.Center
        col.Format.Borders.Width = 0.5

        col = tablee.AddColumn(bai.fr)
        col.Format.Font.Size = 8
        col.Format.Alignment = ParagraphAlignment.Center
        col.Format.Borders.Width = 0.5

        ' This first row is left empty here. It becomes the title row of the first software block
        ' inside the loop. Each block later appends an empty row that serves the next block the
        ' same way, so one empty bordered row always remains at the end. With no blocks at all,
        ' the table consists of just this shaded empty row.
        rig = tablee.AddRow
        rig.HeadingFormat = True
        rig.Format.Font.Size = 7.5
        rig.Shading.Color = Colors.LightSkyBlue


        ' Three TabVar keys, each holding one kind of computer list for a software. The key a row
        ' was read under decides which list of the ReportSoftware receives its computers.
        Dim TABSPECIALNAME As New List(Of String)
        TABSPECIALNAME.Add(bai.fS)
        TABSPECIALNAME.Add(bai.fs)
        TABSPECIALNAME.Add(bai.fT)

        ' All computers are loaded once and matched by Id in memory below, so the Id lookups cost
        ' no extra queries.
        Dim TMPcompList() As Computer = db.GetComputer(bai.bH, False)

        ' One pass per tracked software. softwareVar.Field identifies the software and is also the
        ' second key used to read its three computer-list rows.
        For Each softwareVar As CommonLibrary.ITAssetTool.DataType.TabVar In db.GetTabVar(bai.ft, Nothing, Nothing, Nothing, bai.bH)
            Dim found As Boolean = False
            Dim softwareData As Object

            ' A numeric Field and a non-numeric Field are looked up with different fixed query
            ' prefixes. Element 0 of the result is read next, so the lookup is expected to return
            ' at least one software.
            If IsNumeric(softwareVar.Field) Then
                softwareData = db.GetSoftware(bai.fU + softwareVar.Field + bai.bb, Nothing, Nothing, False)
            Else
                softwareData = db.GetSoftware(bai.fu + softwareVar.Field + bai.bb, Nothing, Nothing, False)
            End If

            ' The three constructor arguments are read by name from the first software row through
            ' late-bound CallByName, so that row's runtime type must expose those properties.
            Dim reportItem As New CommonLibrary.ITAssetTool.DataType.ReportSoftware(CallByName(softwareData(0), bai.fV, CallType.Get), CallByName(softwareData(0), bai.fv, CallType.Get), CallByName(softwareData(0), bai.fW, CallType.Get))

            ' Every key is read for every software. A software therefore gets a block only if at
            ' least one of its three lists names a known computer.
            For Each specialname As String In TABSPECIALNAME
                For Each tmpRow As CommonLibrary.ITAssetTool.DataType.TabVar In db.GetTabVar(specialname, softwareVar.Field, Nothing, Nothing, bai.bH)
                    ' Each Value is a "|"-separated list of computer Ids. For example "12|40||7"
                    ' yields 12, 40 and 7, and the empty entry is skipped.
                    For Each idPC As String In tmpRow.Value.Split("|"c)
                        If Not String.IsNullOrEmpty(idPC) Then
                            Dim tmpPC As Computer = Nothing

                            ' An Id that matches no loaded computer is dropped silently, so
                            ' computers missing from the database never reach the report.
                            tmpPC = TMPcompList.FirstOrDefault(Function(c) c.Id = idPC)
                            If Not tmpPC Is Nothing Then

                                ' These are three independent Ifs, but a row's key equals only one
                                ' of them, so each computer Id from a row goes into exactly one
                                ' list.
                                If specialname = bai.fS Then
                                    reportItem.NewInstallAddPC(tmpPC)
                                    found = True
                                End If

                                If specialname = bai.fs Then
                                    reportItem.RemovedAddPC(tmpPC)
                                    found = True
                                End If

                                If specialname = bai.fT Then
                                    reportItem.CurrentlyInstallAddPC(tmpPC)
                                    found = True
                                End If
                            End If
                        End If
                    Next
                Next
            Next

            ' A software is kept only when at least one computer matched. Items are appended to
            ' FormServer.Instance.TMPSoftwareReportList. This method does not empty that list, so
            ' anything it already held is printed as well.
            If found Then
                FormServer.Instance.TMPSoftwareReportList.Add(reportItem)
            End If
        Next

        ' Text fields are cut to fixed lengths so they fit their columns: name 48, vendor 22,
        ' version 15 characters. A 60-character name prints only its first 48. A Nothing field
        ' becomes a fixed default string before the length check.
        For Each k As CommonLibrary.ITAssetTool.DataType.ReportSoftware In FormServer.Instance.TMPSoftwareReportList
            Dim StringaSoftwareNome = If(k.NomeSoftware IsNot Nothing, k.NomeSoftware.ToString(), bai.bH)
            Dim NomeSoftware = If(StringaSoftwareNome.Length > 48, StringaSoftwareNome.Substring(0, 48), StringaSoftwareNome)

            Dim StringVendor = If(k.Vendor IsNot Nothing, k.Vendor.ToString(), bai.bH)
            Dim Vendor = If(StringVendor.Length > 22, StringVendor.Substring(0, 22), StringVendor)

            ' The version is read only in the flag-set layout, because only that layout has an
            ' outer version column.
            Dim SoftwareVersion As String = bai.bH
            If tmpTabVar Then
                Dim StringSoftwareVersion = If(k.VersioneSoftware IsNot Nothing, k.VersioneSoftware.ToString(), bai.bH)
                SoftwareVersion = If(StringSoftwareVersion.Length > 15, StringSoftwareVersion.Substring(0, 15), StringSoftwareVersion)
            End If

            ' Starts empty, so a print_option outside 0–2 leaves the list empty and skips this
            ' software.
            Dim Lista As New List(Of Computer)
            ' print_option 0 selects new installs, 1 removals and 2 current installs. Reading all
            ' three lists first and choosing here lets the same collected data serve any of the
            ' three reports.
            If FormServer.Instance.print_option = 0 Then
                Lista = k.GetInstallListPC()
            End If
            If FormServer.Instance.print_option = 1 Then
                Lista = k.GetRemovedListPC()
            End If
            If FormServer.Instance.print_option = 2 Then
                Lista = k.GetCurrentlyInstallListPC()
            End If

            ' Software whose chosen list is empty is skipped entirely and adds nothing to the
            ' table.
            If Lista.Count > 0 Then

                ' Fills the pending empty row with bold column titles. This is either the first
                ' row of the table or the row left over by the previous block, and the titles must
                ' match the column count of the current layout: six titles with the flag set, five
                ' without.
                rig.Format.Font.Size = 8
                rig.Cells(0).AddParagraph().AddFormattedText(bai.fw, TextFormat.Bold)
                rig.Cells(1).AddParagraph().AddFormattedText(bai.Cc, TextFormat.Bold)
                If tmpTabVar Then
                    rig.Cells(2).AddParagraph().AddFormattedText(bai.fX, TextFormat.Bold)
                    rig.Cells(3).AddParagraph().AddFormattedText(bai.fx, TextFormat.Bold)
                    rig.Cells(4).AddParagraph().AddFormattedText(bai.fY, TextFormat.Bold)
                    rig.Cells(5).AddParagraph().AddFormattedText(bai.fy, TextFormat.Bold)
                Else
                    rig.Cells(2).AddParagraph().AddFormattedText(bai.fx, TextFormat.Bold)
                    rig.Cells(3).AddParagraph().AddFormattedText(bai.fY, TextFormat.Bold)
                    rig.Cells(4).AddParagraph().AddFormattedText(bai.fy, TextFormat.Bold)
                End If

                ' KeepWith = 1 asks MigraDoc to keep this title row on the same page as the
                ' software data row that follows it.
                rig.HeadingFormat = True
                rig.KeepWith = 1
                rig.Shading.Color = Colors.SkyBlue

                ' The software's data row. Name, vendor and, in the flag-set layout, version are
                ' written as plain text.
                rig = tablee.AddRow()
                rig.Shading.Color = Colors.White

                rig.Cells(0).AddParagraph().AddFormattedText(NomeSoftware, TextFormat.NotBold)
                rig.Cells(1).AddParagraph().AddFormattedText(Vendor, TextFormat.NotBold)
                If tmpTabVar Then
                    rig.Cells(2).AddParagraph().AddFormattedText(SoftwareVersion, TextFormat.NotBold)
                    ' The counts are read late-bound from the three computer-list objects through
                    ' fixed property names, then converted to text.
                    rig.Cells(3).AddParagraph().AddFormattedText(CallByName(k.CurrentlyInstall, bai.fZ, CallType.Get).ToString(), TextFormat.NotBold)
                    rig.Cells(4).AddParagraph().AddFormattedText(CallByName(k.NewInstall, bai.fZ, CallType.Get).ToString(), TextFormat.NotBold)
                    rig.Cells(5).AddParagraph().AddFormattedText(CallByName(k.Removed, bai.fZ, CallType.Get).ToString(), TextFormat.NotBold)
                Else
                    rig.Cells(2).AddParagraph().AddFormattedText(CallByName(k.CurrentlyInstall, bai.fZ, CallType.Get).ToString(), TextFormat.NotBold)
                    rig.Cells(3).AddParagraph().AddFormattedText(CallByName(k.NewInstall, bai.fz, CallType.Get).ToString(), TextFormat.NotBold)
                    rig.Cells(4).AddParagraph().AddFormattedText(CallByName(k.Removed, bai.fz, CallType.Get).ToString(), TextFormat.NotBold)
                End If

                ' The nested table listing the computers of the chosen list. It is built on its
                ' own and later added into cell 0 of a new outer row. Its layout mirrors the outer
                ' one: five columns with the flag set, and six with the flag clear, the extra one
                ' holding the installed version.
                Dim listC As New Table
                listC.BottomPadding = 0
                listC.LeftPadding = 0
                listC.RightPadding = 0
                listC.TopPadding = 0

                ' The left indent on the first column offsets the computer names from the outer
                ' cell's border.
                Dim COL2 As Column = listC.AddColumn(bai.bu)
                COL2.Format.LeftIndent = 10

                COL2.Format.Alignment = ParagraphAlignment.Left
                COL2.Format.Borders.Width = 0.5
                COL2.Format.Font.Size = 8

                ' The remaining columns hold last user, manufacturer and model, an optional
                ' installed-version column, then a centred status column.
                col = listC.AddColumn(bai.bw)
                col.Format.Font.Size = 8
                col.Format.Alignment = ParagraphAlignment.Left
                col.Format.Borders.Width = 0.5

                col = listC.AddColumn(bai.bU)
                col.Format.Font.Size = 8
                col.Format.Alignment = ParagraphAlignment.Left
                col.Format.Borders.Width = 0.5

                col = listC.AddColumn(bai.bu)
                col.Format.Font.Size = 8
                col.Format.Alignment = ParagraphAlignment.Center
                col.Format.Borders.Width = 0.5

                ' The installed-version column appears only when the flag is clear, the opposite
                ' of the outer table's version column.
                If Not tmpTabVar Then
                    col = listC.AddColumn(bai.bX)
                    col.Format.Font.Size = 8
                    col.Format.Alignment = ParagraphAlignment.Left
                    col.Format.Borders.Width = 0.5
                End If

                col = listC.AddColumn(bai.fr)
                col.Format.Font.Size = 8
                col.Format.Alignment = ParagraphAlignment.Center
                col.Format.Borders.Width = 0.5

                ' The nested table's title row. Its cell texts must line up with the five or six
                ' columns just added.
                rig = listC.AddRow
                rig.Format.Font.Size = 8
                rig.Cells(0).AddParagraph().AddFormattedText(bai.GA, TextFormat.Bold)
                rig.Cells(1).AddParagraph().AddFormattedText(bai.cm, TextFormat.Bold)
                rig.Cells(2).AddParagraph().AddFormattedText(bai.Bz, TextFormat.Bold)
                rig.Cells(3).AddParagraph().AddFormattedText(bai.ek, TextFormat.Bold)
                If tmpTabVar Then
                    rig.Cells(4).AddParagraph().AddFormattedText(bai.Fc, TextFormat.Bold)
                Else
                    rig.Cells(4).AddParagraph().AddFormattedText(bai.fX, TextFormat.Bold)
                    rig.Cells(5).AddParagraph().AddFormattedText(bai.Fc, TextFormat.Bold)
                End If

                ' KeepWith = 1 keeps this title row on the same page as the first computer row.
                rig.HeadingFormat = True
                rig.KeepWith = 1

                ' Counted once per printed block, before the computer rows. Any non-zero value
                ' makes the report open at the end.
                iii += 1
                ' One nested row per computer in the chosen list, in list order.
                For Each k2 As CommonLibrary.ITAssetTool.DataType.Computer In Lista
                    rig = listC.AddRow

                    ' Per-computer text is truncated to fit: name 20, last user 30, manufacturer
                    ' 20, model 25 characters. ComputerName, Manufacturer and Model are read with
                    ' ToString and no Nothing check, so each computer must have all three.
                    Dim StringaNome = k2.ComputerName.ToString()
                    Dim Nome = If(StringaNome.Length > 20, StringaNome.Substring(0, 20), StringaNome)

                    ' One database call per computer row fetches the last user of that computer,
                    ' so a long list means many queries.
                    Dim User As String = db.Get_Last_User_Used_a_Computer(k2.Id)
                    If User.Length > 30 Then
                        User = User.Substring(0, 30)
                    End If

                    ' The truncated manufacturer is cut from k2.Manufacturer again rather than
                    ' from StringManufacturer, but both hold the same text.
                    Dim StringManufacturer = k2.Manufacturer.ToString()
                    Dim Manufacturer = If(StringManufacturer.ToString.Length > 20, k2.Manufacturer.ToString.Substring(0, 20), StringManufacturer)

                    Dim StringModel = k2.Model.ToString()
                    Dim Model = If(StringModel.Length > 25, StringModel.Substring(0, 25), StringModel)

                    Dim installedVersion As String

                    ' Only the flag-clear layout looks up the latest installed version of this
                    ' software on this computer, with one database call per row, and cuts it to 25
                    ' characters. The flag-set layout never reads installedVersion.
                    If Not tmpTabVar Then
                        Dim StringInstallVersion As Object = db.GetLatestVersionInstalledT(k.NomeSoftware, k2.Id)
                        Dim stringaCheck As String = (If(StringInstallVersion IsNot Nothing, StringInstallVersion.ToString(), bai.bH))
                        installedVersion = If(stringaCheck.Length > 25, stringaCheck.Substring(0, 25), stringaCheck)
                    End If

                    ' The status cell comes from a count query for this computer and software
                    ' pair.
                    Dim tmpId As Integer
                    Dim tmpSQL As String
                    Dim tmpValue As Object
                    Dim strTmpValue As String

                    ' The count condition is built by joining the computer Id and the software's
                    ' Id_Software into fixed SQL fragments, then passed to GetCount with a fixed
                    ' table argument.
                    tmpId = k2.Id
                    tmpSQL = bai.Ga & tmpId & bai.GB & k.Id_Software
                    tmpValue = db.GetCount(bai.Gb, tmpSQL)

                    ' The count is reduced to one of two fixed labels. A count of 0 gives one
                    ' label, and any other count, such as 1 or 5, gives the other. The cell
                    ' therefore never shows the number itself.
                    If tmpValue = 0 Then
                        tmpValue = bai.GC
                    Else
                        tmpValue = bai.Gc
                    End If
                    strTmpValue = tmpValue

                    rig.Cells(0).AddParagraph().AddFormattedText(Nome, TextFormat.NotBold)
                    rig.Cells(1).AddParagraph().AddFormattedText(User, TextFormat.NotBold)
                    rig.Cells(2).AddParagraph().AddFormattedText(Manufacturer, TextFormat.NotBold)
                    rig.Cells(3).AddParagraph().AddFormattedText(Model, TextFormat.NotBold)
                    ' The status label goes in the last column, whose index depends on the layout:
                    ' 4 with the flag set, 5 with it clear, where the installed version sits in 4.
                    If tmpTabVar Then
                        rig.Cells(4).AddParagraph().AddFormattedText(strTmpValue, TextFormat.NotBold)
                    Else
                        rig.Cells(4).AddParagraph().AddFormattedText(installedVersion, TextFormat.NotBold)
                        rig.Cells(5).AddParagraph().AddFormattedText(strTmpValue, TextFormat.NotBold)
                    End If

                Next

                ' The nested table fills only cell 0 of this outer row. The row's other cells stay
                ' empty.
                rig = tablee.AddRow()

                rig.Cells(0).Elements.Add(listC)

                ' A spacer row with zero-width borders separates this block from the next.
                rig = tablee.AddRow()
                rig.Cells(0).AddParagraph().AddFormattedText(bai.bH, TextFormat.NotBold)
                rig.Format.Borders.Width = 0
                ' This empty row with 0.5-point borders is left pending. The next block fills it
                ' with titles, and after the last block it remains empty at the end of the table.
                rig = tablee.AddRow()
                rig.Format.Borders.Width = 0.5
            End If
        Next

        ' Footer, right-aligned at 7 points: a fixed text, the current page field, another fixed
        ' text, then the total-pages field. MigraDoc fills both fields at render time, so every
        ' page shows its own number and the page total.
        parr = New Paragraph
        parr.Format.Font.Size = 7
        parr.Format.Alignment = ParagraphAlignment.Right
        parr.AddText(bai.Ce)
        parr.AddPageField()
        parr.AddText(bai.CF)
        parr.AddNumPagesField()
        sez.Footers.Primary.Add(parr)

        ' The logo paragraph is left-aligned, and the image width is fixed at 40 mm.
        Dim logoCode As New Paragraph
        logoCode.Format.Alignment = ParagraphAlignment.Left

        Dim LogoImage = logoCode.AddImage(logo)
        LogoImage.Width = Unit.FromMillimeter(40)

        ' The centred 12-point bold title. Its text depends on print_option below.
        Dim paragraph As New Paragraph
        paragraph.Format.Alignment = ParagraphAlignment.Center
        paragraph.Format.Font.Size = 12

        ' Same mapping as the list selection above: 0, 1 and 2 each pick their own title, so the
        ' title matches the list that was printed. Any other value leaves the title empty.
        If FormServer.print_option = 0 Then
            paragraph.AddFormattedText(bai.GD, TextFormat.Bold)
        End If

        If FormServer.print_option = 1 Then
            paragraph.AddFormattedText(bai.Gd, TextFormat.Bold)
        End If

        If FormServer.print_option = 2 Then
            paragraph.AddFormattedText(bai.GE, TextFormat.Bold)
        End If

        ' A right-aligned 7-point line with a fixed label and the current date, converted with
        ' CStr and so formatted by the current culture.
        Dim parr2 As New Paragraph
        parr2.Format.Alignment = ParagraphAlignment.Right
        parr2.Format.Font.Size = 7
        Dim oggi As String = bai.CG & CStr(Now.Date)
        parr2.AddFormattedText(oggi)

        Dim logoTitle As New Paragraph
        logoTitle.Format.Alignment = ParagraphAlignment.Left

        ' Header paragraphs are added in this order: date, logo, title, then the filter line.
        ' Since they sit in Headers.Primary, they repeat on every page.
        sez.Headers.Primary.Add(parr2)
        sez.Headers.Primary.Add(logoCode)
        sez.Headers.Primary.Add(paragraph)

        ' The filter line is a fixed label followed by the combined filter text built near the
        ' start of the method.
        logoTitle.AddFormattedText(bai.Ge + sessione)
        sez.Headers.Primary.Add(logoTitle)

        ' The renderer lays out the whole document in memory first. Nothing is written to disk
        ' until Save below.
        Dim pdfRenderer As New PdfDocumentRenderer
        pdfRenderer.Document = docum
        pdfRenderer.RenderDocument()

        ' File name: a fixed prefix, then day, month and year, a fixed separator, hour, minute and
        ' second, then a fixed ending. Every number is zero-padded to two digits (four for the
        ' year). For example, day 5 and month 11 appear as 0511.
        Dim filename As String = bai.GF & DateTime.Now.ToString("ddMMyyyy") & bai.CH & DateTime.Now.ToString("HHmmss") & bai.Ch

        ' The path is Application.StartupPath joined to the file name through a fixed string, so
        ' the process must be able to write there.
        Dim percorso As String = Application.StartupPath & bai.CI & filename
        pdfRenderer.PdfDocument.Save(percorso)

        ' An empty report is still written to disk. Instead of opening it, a message box is shown.
        ' Process.Start opens the file with the program associated with its extension.
        If iii > 0 Then
            Process.Start(percorso)
        Else
            MsgBox(bai.Gf)
        End If
    End Sub

    ''' <summary>
    ''' Prints the rows currently shown in FormServer.DataGridView2 as a landscape table with seven
    ''' columns. Values are read straight from the grid cells, not from the database, so the PDF
    ''' shows exactly what the grid holds, in grid order. With an empty grid the method returns
    ''' before building anything, and no file is created.
    ''' </summary>
    Public Sub docToPDF_RepSAM()

        ' Returns early on an empty grid, so no PDF is saved and nothing is opened.
        If FormServer.DataGridView2.Rows.Count = 0 Then
            Return
        End If

        Dim docum As New Document

        Dim tablee As Table

        Dim rig As Row

        Dim db As CommonLibrary.Database
        ' The same two-way database selection as the other methods, here with And instead of
        ' AndAlso, so both lengths are always evaluated.
        Dim confDb As CommonLibrary.ITAssetTool.DataType.ZALVAVIAConfig = CommonLibrary.DatabasePassword.GetInstance.GetConfig()
        If confDb.MSSqlIstance.ToString.Length > 0 And confDb.SQLUser.Length > 0 Then
            db = CommonLibrary.Database.GetInstance(True, confDb)
        Else
            db = CommonLibrary.Database.GetInstance(False, confDb)
        End If
        confDb = db.GetConfig(False)

        ' Landscape A4, with the same 35-point left margin and 125-point top margin as the
        ' portrait reports, to give the seven columns more width.
        Dim sez As Section = docum.AddSection
        sez.PageSetup.LeftMargin = 35
        sez.PageSetup.Orientation = Orientation.Landscape
        sez.PageSetup.PageFormat = PageFormat.A4
        sez.PageSetup.HorizontalPageBreak = True
        sez.PageSetup.StartingNumber = 1
        sez.PageSetup.TopMargin = 125

        tablee = New Table
        tablee = sez.AddTable

        tablee.BottomPadding = 0
        tablee.LeftPadding = 0
        tablee.RightPadding = 0
        tablee.TopPadding = 0

        ' Seven columns, in the same order as grid cells 0 to 6. The header row and every data row
        ' index the cells the same way.
        Dim col As Column = tablee.AddColumn(bai.GG)
        col.Format.Alignment = ParagraphAlignment.Left
        col.Format.Borders.Width = 0.5
        col.Format.Font.Size = 8

        col = tablee.AddColumn(bai.bQ)
        col.Format.Font.Size = 8
        col.Format.Alignment = ParagraphAlignment.Left
        col.Format.Borders.Width = 0.5

        col = tablee.AddColumn(bai.bw)
        col.Format.Font.Size = 8
        col.Format.Borders.Width = 0.5

        col = tablee.AddColumn(bai.bw)
        col.Format.Font.Size = 8
        col.Format.Borders.Width = 0.5

        col = tablee.AddColumn(bai.fr)
        col.Format.Font.Size = 8
        col.Format.Alignment = ParagraphAlignment.Center
        col.Format.Borders.Width = 0.5

        col = tablee.AddColumn(bai.fr)
        col.Format.Font.Size = 8
        col.Format.Alignment = ParagraphAlignment.Center
        col.Format.Borders.Width = 0.5

        col = tablee.AddColumn(bai.bt)
        col.Format.Font.Size = 8
        col.Format.Alignment = ParagraphAlignment.Center
        col.Format.Borders.Width = 0.5

        ' The shaded heading row, with HeadingFormat set. It is filled right away, unlike in the
        ' software movement report.
        rig = tablee.AddRow
        rig.HeadingFormat = True
        rig.Format.Font.Size = 7.5
        rig.Shading.Color = Colors.LightSkyBlue

        rig.Format.Font.Size = 8
        rig.Cells(0).AddParagraph().AddFormattedText(bai.Gg, TextFormat.Bold)
        rig.Cells(1).AddParagraph().AddFormattedText(bai.cd, TextFormat.Bold)
        rig.Cells(2).AddParagraph().AddFormattedText(bai.GH, TextFormat.Bold)
        rig.Cells(3).AddParagraph().AddFormattedText(bai.Gh, TextFormat.Bold)
        rig.Cells(4).AddParagraph().AddFormattedText(bai.GI, TextFormat.Bold)
        rig.Cells(5).AddParagraph().AddFormattedText(bai.Gi, TextFormat.Bold)
        rig.Cells(6).AddParagraph().AddFormattedText(bai.GJ, TextFormat.Bold)


        ' One table row per grid row. Every grid row must have at least seven cells, because cells
        ' 0 to 6 are read by index.
        For I As Integer = 0 To FormServer.DataGridView2.Rows.Count - 1

            rig = tablee.AddRow


            ' Most values are a fixed prefix joined with & to the cell value. A Nothing cell
            ' becomes just the prefix, because & treats Nothing as an empty string.
            Dim StringaVendor As String = bai.bG & FormServer.DataGridView2.Rows(I).Cells(0).Value
            Dim Pc As String = bai.bG & FormServer.DataGridView2.Rows(I).Cells(1).Value
            Dim SAM As String = bai.bG & FormServer.DataGridView2.Rows(I).Cells(2).Value

            ' When a value holds no comma, so that splitting on "," gives fewer than two parts, it
            ' is rebuilt as the raw value plus a fixed suffix, without the prefix. A value such as
            ' "a,b" keeps the prefixed form.
            If FormServer.DataGridView2.Rows(I).Cells(2).Value.ToString.Split(","c).Length < 2 Then
                SAM = FormServer.DataGridView2.Rows(I).Cells(2).Value & bai.Gj
            End If

            ' The user value starts without a prefix and follows the same comma rule as SAM, so a
            ' single name gets the fixed suffix.
            Dim User As String = FormServer.DataGridView2.Rows(I).Cells(3).Value

            If FormServer.DataGridView2.Rows(I).Cells(3).Value.ToString.Split(","c).Length < 2 Then
                User = FormServer.DataGridView2.Rows(I).Cells(3).Value & bai.Gj
            End If

            ' Domain, admin and approval values all take the same fixed prefix as vendor, PC and
            ' SAM.
            Dim Domain As String = bai.bG & FormServer.DataGridView2.Rows(I).Cells(4).Value
            Dim Isadmin As String = bai.bG & FormServer.DataGridView2.Rows(I).Cells(5).Value
            Dim RepApproved As String = bai.bG & FormServer.DataGridView2.Rows(I).Cells(6).Value

            ' The SAM and user cells are right-aligned on their own cells, overriding the column
            ' defaults.
            rig.Cells(2).Format.Alignment = ParagraphAlignment.Right
            rig.Cells(3).Format.Alignment = ParagraphAlignment.Right

            ' A vendor text longer than 50 characters, prefix included, is cut to 50 characters
            ' with a fixed marker added. A 70-character text prints its first 50 characters plus
            ' the marker.
            If StringaVendor.Length > 50 Then
                rig.Cells(0).AddParagraph().AddFormattedText(Left(StringaVendor, 50) + bai.GK, TextFormat.NotBold)
            Else
                rig.Cells(0).AddParagraph().AddFormattedText(StringaVendor, TextFormat.NotBold)
            End If

            rig.Cells(1).AddParagraph().AddFormattedText(Pc, TextFormat.NotBold)
            rig.Cells(2).AddParagraph().AddFormattedText(SAM, TextFormat.NotBold)
            rig.Cells(3).AddParagraph().AddFormattedText(User.ToString, TextFormat.NotBold)
            rig.Cells(4).AddParagraph().AddFormattedText(Domain, TextFormat.NotBold)
            ' When the approval text equals one fixed string, the admin column shows a fixed label
            ' instead of the grid's admin value.
            If RepApproved = bai.Gk Then
                rig.Cells(5).AddParagraph().AddFormattedText(bai.GL, TextFormat.NotBold)
            Else
                rig.Cells(5).AddParagraph().AddFormattedText(Isadmin, TextFormat.NotBold)
            End If
            ' A numeric approval text below zero is printed in red, and Continue For moves on to
            ' the next grid row, skipping the black print below. For example, an approval text of
            ' -2 is red, while 0, 3 or non-numeric text is black.
            If IsNumeric(RepApproved) Then
                If CDbl(RepApproved) < 0 Then
                    rig.Cells(6).AddParagraph().AddFormattedText(RepApproved, TextFormat.NotBold).Font.Color = Colors.Red
                    Continue For
                End If
            End If

            ' Reached for every row that was not printed in red, so each row gets exactly one
            ' approval cell.
            rig.Cells(6).AddParagraph().AddFormattedText(RepApproved, TextFormat.NotBold).Font.Color = Colors.Black
        Next

        ' Same page-number footer as the other reports: fixed text, page field, fixed text,
        ' total-pages field.
        Dim parr2 As New Paragraph
        parr2.Format.Font.Size = 7
        parr2.Format.Alignment = ParagraphAlignment.Right
        parr2.AddText(bai.Ce)
        parr2.AddPageField()
        parr2.AddText(bai.CF)
        parr2.AddNumPagesField()

        sez.Footers.Primary.Add(parr2)

        ' The logo is 40 mm wide in the header, as in every report.
        Dim logoCode As New Paragraph
        logoCode.Format.Alignment = ParagraphAlignment.Left

        Dim LogoImage = logoCode.AddImage(logo)
        LogoImage.Width = Unit.FromMillimeter(40)

        Dim paragraph As New Paragraph
        paragraph.Format.Alignment = ParagraphAlignment.Center
        paragraph.Format.Font.Size = 12
        ' The title is a single fixed string, with no variation by option.
        paragraph.AddFormattedText(bai.Gl, TextFormat.Bold)

        Dim parr As New Paragraph
        parr.Format.Font.Size = 7
        parr.Format.Alignment = ParagraphAlignment.Right
        Dim oggi As String = bai.CG & CStr(Now.Date)
        parr.AddFormattedText(oggi)

        Dim logoTitle As New Paragraph
        logoTitle.Format.Alignment = ParagraphAlignment.Left


        ' Only the date, logo and title go into this report's header. It has no filter line.
        sez.Headers.Primary.Add(parr)
        sez.Headers.Primary.Add(logoCode)
        sez.Headers.Primary.Add(paragraph)

        ' The document is rendered fully in memory before Save writes it out.
        Dim pdfRenderer As New PdfDocumentRenderer
        pdfRenderer.Document = docum
        pdfRenderer.RenderDocument()

        ' The same name pattern as the other reports (day, month, year, hour, minute, second,
        ' zero-padded), with this report's own fixed prefix.
        Dim filename As String = bai.GM & DateTime.Now.ToString("ddMMyyyy") & bai.CH & DateTime.Now.ToString("HHmmss") & bai.Ch


        ' Saved under the startup folder like the other reports.
        Dim percorso As String = Application.StartupPath & bai.CI & filename
        pdfRenderer.PdfDocument.Save(percorso)

        ' Opened right away with the program associated with the file's extension. This report has
        ' no empty-report check, because an empty grid already returned at the top.
        Process.Start(percorso)

    End Sub

    ''' <summary>
    ''' Prints FormServer.PopulatedSoftwares as a portrait table with five columns (name, vendor,
    ''' version, date, and a Monitor value). It asks before continuing when there are more than 250
    ''' entries, and shows FormServer.software as the header's filter line.
    ''' </summary>
    Public Sub docToPDF_Software()

        Dim sessione As String
        sessione = bai.bH

        Dim docum As New Document
        Dim tablee As Table
        Dim rig As Row


        ' Exactly 250 entries do not prompt. Above that, answering No returns before anything is
        ' built or written.
        If FormServer.PopulatedSoftwares.Count > 250 Then
            If MsgBox(bai.Gm, MsgBoxStyle.YesNo, bai.GN) = vbNo Then
                Return
            End If
        End If


        ' The filter text is read once here. It both sets the top margin and fills the header's
        ' filter line.
        sessione = FormServer.software

        Dim sez As Section = docum.AddSection
        sez.PageSetup.LeftMargin = 35
        sez.PageSetup.PageFormat = PageFormat.A4
        sez.PageSetup.Orientation = Orientation.Portrait
        sez.PageSetup.HorizontalPageBreak = True
        sez.PageSetup.StartingNumber = 1
        sez.PageSetup.TopMargin = 125

        ' A filter text longer than 80 characters moves the body down to a 150-point top margin,
        ' leaving room for the filter line to wrap in the header. For example, a 95-character
        ' filter gets 150 points, and a 40-character one keeps 125.
        If sessione.Length > 80 Then
            sez.PageSetup.TopMargin = 150
        End If

        ' The outer table again has zero cell padding, like the other reports.
        tablee = New Table
        tablee = sez.AddTable

        tablee.BottomPadding = 0
        tablee.LeftPadding = 0
        tablee.RightPadding = 0
        tablee.TopPadding = 0

        ' Five columns whose widths come from fixed strings. No font size is set on the columns,
        ' so the data rows' explicit 7.5-point size is what applies.
        Dim col As Column = tablee.AddColumn(bai.fq)
        col.Format.Alignment = ParagraphAlignment.Left
        col.Format.Borders.Width = 0.5

        col = tablee.AddColumn(bai.Cb)
        col.Format.Alignment = ParagraphAlignment.Left
        col.Format.Borders.Width = 0.5

        col = tablee.AddColumn(bai.bX)
        col.Format.Alignment = ParagraphAlignment.Left
        col.Format.Borders.Width = 0.5

        col = tablee.AddColumn(bai.bU)
        col.Format.Alignment = ParagraphAlignment.Left
        col.Format.Borders.Width = 0.5

        col = tablee.AddColumn(bai.fr)
        col.Format.Alignment = ParagraphAlignment.Left
        col.Format.Borders.Width = 0.5

        ' The heading row is shaded and marked as a heading.
        rig = tablee.AddRow
        rig.HeadingFormat = True
        rig.Format.Font.Size = 7.5
        rig.Shading.Color = Colors.LightSkyBlue

        ' Header texts are written by column index. The loop bound of 4 matches the five columns
        ' added above.
        For j = 0 To 4

            Select Case j

                Case 0
                    rig.Cells(j).AddParagraph().AddFormattedText(bai.fw, TextFormat.Bold)

                Case 1
                    rig.Cells(j).AddParagraph().AddFormattedText(bai.Cc, TextFormat.Bold)

                Case 2
                    rig.Cells(j).AddParagraph().AddFormattedText(bai.cN, TextFormat.Bold)

                Case 3
                    rig.Cells(j).AddParagraph().AddFormattedText(bai.eH, TextFormat.Bold)

                Case 4
                    rig.Cells(j).AddParagraph().AddFormattedText(bai.Gn, TextFormat.Bold)

            End Select

        Next

        ' One row per software, in the order of the populated list.
        For Each sof As CommonLibrary.ITAssetTool.DataType.Software In FormServer.PopulatedSoftwares
            rig = tablee.AddRow

            ' The j loop and Select write the five cells in turn. The order must stay the same as
            ' in the header loop.
            For j = 0 To 4
                Dim StringaSoftware As String

                rig.Format.Font.Size = 7.5


                Select Case j

                    Case 0
                        ' Only the name is checked for Nothing and cut to 50 characters. Vendor
                        ' and version are written unchanged, so long values wrap inside their
                        ' cells.
                        StringaSoftware = If(sof.NomeSoftware IsNot Nothing, sof.NomeSoftware.ToString(), bai.bH)
                        Dim Software = If(StringaSoftware.Length > 50, StringaSoftware.Substring(0, 50), StringaSoftware)
                        rig.Cells(j).AddParagraph().AddFormattedText(Software)

                    Case 1
                        ' Vendor and version go into the cell as they are, through implicit
                        ' conversion to text.
                        rig.Cells(j).AddParagraph().AddFormattedText(sof.Vendor)

                    Case 2
                        rig.Cells(j).AddParagraph().AddFormattedText(sof.VersioneSoftware)

                    Case 3
                        ' The date is converted by ManagementDate.EpochToDateTime, and its
                        ' ToString result is printed.
                        Dim Data As String = ManagementDate.EpochToDateTime(sof.DatePC).ToString
                        rig.Cells(j).AddParagraph().AddFormattedText(Data)

                    Case 4
                        ' The Monitor value is printed through ToString, so it appears as its
                        ' default text form.
                        rig.Cells(j).AddParagraph().AddFormattedText(sof.Monitor.ToString)

                End Select

            Next
        Next

        ' The footer shows fixed text, the page field, fixed text, then the total-pages field.
        Dim parrr As New Paragraph
        parrr.Format.Font.Size = 7
        parrr.Format.Alignment = ParagraphAlignment.Right
        parrr.AddText(bai.Ce)
        parrr.AddPageField()
        parrr.AddText(bai.CF)
        parrr.AddNumPagesField()

        sez.Footers.Primary.Add(parrr)

        Dim logoCode As New Paragraph
        logoCode.Format.Alignment = ParagraphAlignment.Left

        Dim LogoImage = logoCode.AddImage(logo)
        LogoImage.Width = Unit.FromMillimeter(40)

        Dim paragraph As New Paragraph
        paragraph.Format.Alignment = ParagraphAlignment.Center
        paragraph.Format.Font.Size = 12

        ' The centred 12-point bold title is one fixed string.
        paragraph.AddFormattedText(bai.GO, TextFormat.Bold)

        Dim parrrr As New Paragraph

        parrrr.Format.Alignment = ParagraphAlignment.Right
        parrrr.Format.Font.Size = 7
        Dim oggi As String = bai.CG & CStr(Now.Date)
        parrrr.AddFormattedText(oggi)

        Dim logoTitle As New Paragraph
        logoTitle.Format.Alignment = ParagraphAlignment.Left


        ' Header order: date, logo, title, then the filter line.
        sez.Headers.Primary.Add(parrrr)
        sez.Headers.Primary.Add(logoCode)
        sez.Headers.Primary.Add(paragraph)

        ' The filter line is a fixed label followed by FormServer.software, the same text that
        ' chose the top margin above.
        logoTitle.AddFormattedText(bai.Ge + sessione)

        sez.Headers.Primary.Add(logoTitle)

        Dim pdfRenderer As New PdfDocumentRenderer
        pdfRenderer.Document = docum
        pdfRenderer.RenderDocument()

        ' This report's fixed prefix followed by the usual zero-padded day, month, year, hour,
        ' minute and second.
        Dim filename As String = bai.Go & DateTime.Now.ToString("ddMMyyyy") & bai.CH & DateTime.Now.ToString("HHmmss") & bai.Ch


        Dim percorso As String = Application.StartupPath & bai.CI & filename
        pdfRenderer.PdfDocument.Save(percorso)

        ' Opened straight after saving, with no empty-list check, so an empty list still produces
        ' and opens a PDF that has only the heading row.
        Process.Start(percorso)

    End Sub

    ''' <summary>
    ''' Prints FormServer.PopulatedServices as a landscape table with six columns: computer name,
    ''' service name, caption, started state, start mode and date. The computer name is looked up in
    ''' the database for every row. Above 250 services it asks before continuing.
    ''' </summary>
    Public Sub docToPDF_Services()

        Dim sessione As String

        ' More than 250 services triggers the Yes/No prompt. No returns before any work.
        If FormServer.PopulatedServices.Count > 250 Then
            If MsgBox(bai.Gm, MsgBoxStyle.YesNo, bai.GN) = vbNo Then
                Return
            End If
        End If

        Dim docum As New Document
        Dim tablee As Table
        Dim rig As Row


        ' Landscape A4 with the shared 35-point left and 125-point top margins.
        Dim sez As Section = docum.AddSection
        sez.PageSetup.LeftMargin = 35
        sez.PageSetup.PageFormat = PageFormat.A4
        sez.PageSetup.Orientation = Orientation.Landscape
        sez.PageSetup.HorizontalPageBreak = True
        sez.PageSetup.StartingNumber = 1
        sez.PageSetup.TopMargin = 125

        ' Read here for the header's filter line.
        sessione = FormServer.Service

        tablee = New Table
        tablee = sez.AddTable

        tablee.BottomPadding = 0
        tablee.LeftPadding = 0
        tablee.RightPadding = 0
        tablee.TopPadding = 0

        ' Six columns with widths from fixed strings. The header loop and the row loop both index
        ' 0 to 5.
        Dim col As Column = tablee.AddColumn(bai.bU)
        col.Format.Alignment = ParagraphAlignment.Left
        col.Format.Borders.Width = 0.5

        col = tablee.AddColumn(bai.GP)
        col.Format.Alignment = ParagraphAlignment.Left
        col.Format.Borders.Width = 0.5

        col = tablee.AddColumn(bai.CB)
        col.Format.Alignment = ParagraphAlignment.Left
        col.Format.Borders.Width = 0.5

        col = tablee.AddColumn(bai.bt)
        col.Format.Alignment = ParagraphAlignment.Left
        col.Format.Borders.Width = 0.5

        col = tablee.AddColumn(bai.bt)
        col.Format.Alignment = ParagraphAlignment.Left
        col.Format.Borders.Width = 0.5

        col = tablee.AddColumn(bai.bX)
        col.Format.Alignment = ParagraphAlignment.Left
        col.Format.Borders.Width = 0.5

        ' The heading row is shaded and marked as a heading. Its six titles are written by index
        ' below.
        rig = tablee.AddRow
        rig.HeadingFormat = True
        rig.Format.Font.Size = 7.5
        rig.Shading.Color = Colors.LightSkyBlue

        ' Header texts by index. Case 0's title is shared with the other reports' computer
        ' columns.
        For j = 0 To 5

            Select Case j
                Case 0
                    rig.Cells(j).AddParagraph().AddFormattedText(bai.eE, TextFormat.Bold)
                Case 1
                    rig.Cells(j).AddParagraph().AddFormattedText(bai.ee, TextFormat.Bold)
                Case 2
                    rig.Cells(j).AddParagraph().AddFormattedText(bai.eF, TextFormat.Bold)
                Case 3
                    rig.Cells(j).AddParagraph().AddFormattedText(bai.ef, TextFormat.Bold)
                Case 4
                    rig.Cells(j).AddParagraph().AddFormattedText(bai.eG, TextFormat.Bold)
                Case 5
                    rig.Cells(j).AddParagraph().AddFormattedText(bai.eH, TextFormat.Bold)
            End Select
        Next

        ' One row per service, in list order.
        For Each sof As CommonLibrary.ITAssetTool.DataType.Service In FormServer.PopulatedServices
            rig = tablee.AddRow

            ' The six cells are written in turn. Cell order must match the header loop.
            For j = 0 To 5

                rig.Format.Font.Size = 7.5


                Select Case j

                    ' The computer column does its own database lookup. On every row the
                    ' configuration is read again and a Database instance is fetched, then
                    ' GetComputer is queried for that Id_Computer.
                    Case 0

                        'pc
                        Dim tmpDb As CommonLibrary.Database

                        Dim confignew As CommonLibrary.ITAssetTool.DataType.ZALVAVIAConfig = CommonLibrary.DatabasePassword.GetInstance.GetConfig()
                        If confignew.MSSqlIstance.ToString.Length > 0 And confignew.SQLUser.Length > 0 Then
                            tmpDb = CommonLibrary.Database.GetInstance(True, confignew)
                        Else
                            tmpDb = CommonLibrary.Database.GetInstance(False, confignew)
                        End If

                        Dim tmplist() As CommonLibrary.ITAssetTool.DataType.Computer

                        ' The query text is a fixed prefix, the computer Id and a fixed suffix.
                        tmplist = tmpDb.GetComputer(bai.Gp + sof.Id_Computer + bai.bb, True)

                        ' The first result's name is used. An empty result leaves the computer
                        ' cell blank, and the rest of the row is still written.
                        If tmplist.Length > 0 Then
                            rig.Cells(j).AddParagraph().AddFormattedText(tmplist(0).ComputerName)
                        End If

                    Case 1
                        ' Name, caption, started state and start mode are written as strings.
                        Dim name As String = sof.Name
                        rig.Cells(j).AddParagraph().AddFormattedText(name)

                    Case 2
                        Dim Caption As String = sof.Caption
                        rig.Cells(j).AddParagraph().AddFormattedText(Caption)

                    Case 3
                        Dim Started As String = sof.Started
                        rig.Cells(j).AddParagraph().AddFormattedText(Started)

                    Case 4

                        Dim StartMode As String = sof.StartMode

                        rig.Cells(j).AddParagraph().AddFormattedText(StartMode)

                    ' The date column uses ManagementDate.EpochToDateTime on Datepc and prints its
                    ' ToString result.
                    Case 5
                        Dim Data As String = ManagementDate.EpochToDateTime(sof.Datepc).ToString
                        rig.Cells(j).AddParagraph().AddFormattedText(Data)

                End Select

            Next
        Next

        ' The usual footer: fixed text, current page, fixed text, page total.
        Dim parrr As New Paragraph
        parrr.Format.Font.Size = 7
        parrr.Format.Alignment = ParagraphAlignment.Right
        parrr.AddText(bai.Ce)
        parrr.AddPageField()
        parrr.AddText(bai.CF)
        parrr.AddNumPagesField()

        sez.Footers.Primary.Add(parrr)

        Dim logoCode As New Paragraph
        logoCode.Format.Alignment = ParagraphAlignment.Left

        Dim LogoImage = logoCode.AddImage(logo)
        LogoImage.Width = Unit.FromMillimeter(40)

        Dim paragraph As New Paragraph
        paragraph.Format.Alignment = ParagraphAlignment.Center
        paragraph.Format.Font.Size = 12

        ' This report's fixed title.
        paragraph.AddFormattedText(bai.GQ, TextFormat.Bold)

        Dim parrrr As New Paragraph

        parrrr.Format.Alignment = ParagraphAlignment.Right
        parrrr.Format.Font.Size = 7
        Dim oggi As String = bai.CG & CStr(Now.Date)
        parrrr.AddFormattedText(oggi)

        Dim logoTitle As New Paragraph
        logoTitle.Format.Alignment = ParagraphAlignment.Left


        sez.Headers.Primary.Add(parrrr)
        sez.Headers.Primary.Add(logoCode)
        sez.Headers.Primary.Add(paragraph)

        ' The filter line reads FormServer.Service again rather than sessione. Both hold the same
        ' text unless the form changes it during the build.
        logoTitle.AddFormattedText(bai.Ge + FormServer.Service)

        sez.Headers.Primary.Add(logoTitle)

        Dim pdfRenderer As New PdfDocumentRenderer
        pdfRenderer.Document = docum
        pdfRenderer.RenderDocument()


        ' This report's prefix followed by the shared zero-padded date and time pattern.
        Dim filename As String = bai.Gq & DateTime.Now.ToString("ddMMyyyy") & bai.CH & DateTime.Now.ToString("HHmmss") & bai.Ch


        Dim percorso As String = Application.StartupPath & bai.CI & filename
        pdfRenderer.PdfDocument.Save(percorso)

        Process.Start(percorso)

    End Sub

    ''' <summary>
    ''' Prints FormServer.PopulatedPrinter as a landscape table with eight columns: computer name
    ''' from a per-row database lookup, name, status, network, share name, driver version, default
    ''' flag, and date. More than 250 printers triggers a confirmation prompt.
    ''' </summary>
    Public Sub docToPDF_Printer()

        Dim sessione As String

        ' Strictly more than 250 printers prompts. No aborts before anything is built.
        If FormServer.PopulatedPrinter.Count > 250 Then
            If MsgBox(bai.Gm, MsgBoxStyle.YesNo, bai.GN) = vbNo Then
                Return
            End If
        End If

        Dim docum As New Document
        Dim tablee As Table
        Dim rig As Row


        Dim sez As Section = docum.AddSection
        sez.PageSetup.LeftMargin = 35
        sez.PageSetup.PageFormat = PageFormat.A4
        ' Landscape gives the eight columns more room. The top margin is set a few lines below,
        ' after the filter text is read.
        sez.PageSetup.Orientation = Orientation.Landscape
        sez.PageSetup.HorizontalPageBreak = True
        sez.PageSetup.StartingNumber = 1

        ' The printer filter becomes the header's filter line at the end.
        sessione = FormServer.printer_filter

        sez.PageSetup.TopMargin = 125

        tablee = New Table
        tablee = sez.AddTable

        tablee.BottomPadding = 0
        tablee.LeftPadding = 0
        tablee.RightPadding = 0
        tablee.TopPadding = 0

        ' Eight columns. Their widths come from fixed strings and repeat in pairs for similar
        ' content.
        Dim col As Column = tablee.AddColumn(bai.bw)
        col.Format.Alignment = ParagraphAlignment.Left
        col.Format.Borders.Width = 0.5

        col = tablee.AddColumn(bai.bu)
        col.Format.Alignment = ParagraphAlignment.Left
        col.Format.Borders.Width = 0.5

        col = tablee.AddColumn(bai.fr)
        col.Format.Alignment = ParagraphAlignment.Left
        col.Format.Borders.Width = 0.5

        col = tablee.AddColumn(bai.bQ)
        col.Format.Alignment = ParagraphAlignment.Left
        col.Format.Borders.Width = 0.5

        col = tablee.AddColumn(bai.bw)
        col.Format.Alignment = ParagraphAlignment.Left
        col.Format.Borders.Width = 0.5

        col = tablee.AddColumn(bai.bQ)
        col.Format.Alignment = ParagraphAlignment.Left
        col.Format.Borders.Width = 0.5

        col = tablee.AddColumn(bai.fr)
        col.Format.Alignment = ParagraphAlignment.Left
        col.Format.Borders.Width = 0.5

        col = tablee.AddColumn(bai.bU)
        col.Format.Alignment = ParagraphAlignment.Left
        col.Format.Borders.Width = 0.5


        ' The heading row is shaded and marked as a heading.
        rig = tablee.AddRow
        rig.HeadingFormat = True
        rig.Format.Font.Size = 7.5
        rig.Shading.Color = Colors.LightSkyBlue

        ' j runs to 9, but only indexes 0 to 7 have a Case, matching the eight columns. The last
        ' two passes write nothing.
        For j = 0 To 9

            Select Case j

                Case 0
                    rig.Cells(j).AddParagraph().AddFormattedText(bai.eE, TextFormat.Bold)
                Case 1
                    rig.Cells(j).AddParagraph().AddFormattedText(bai.GR, TextFormat.Bold)
                Case 2
                    rig.Cells(j).AddParagraph().AddFormattedText(bai.cW, TextFormat.Bold)
                Case 3
                    rig.Cells(j).AddParagraph().AddFormattedText(bai.Gr, TextFormat.Bold)
                Case 4
                    rig.Cells(j).AddParagraph().AddFormattedText(bai.GS, TextFormat.Bold)
                Case 5
                    rig.Cells(j).AddParagraph().AddFormattedText(bai.Gs, TextFormat.Bold)
                Case 6
                    rig.Cells(j).AddParagraph().AddFormattedText(bai.GT, TextFormat.Bold)
                Case 7
                    rig.Cells(j).AddParagraph().AddFormattedText(bai.eH, TextFormat.Bold)
            End Select
        Next

        ' One row per printer, in list order.
        For Each sof As CommonLibrary.ITAssetTool.DataType.Printer In FormServer.PopulatedPrinter
            rig = tablee.AddRow

            ' The same 0-to-9 loop. Only Cases 0 to 7 write cells.
            For j = 0 To 9

                ' Printer rows use a 7-point font, slightly smaller than the 7.5-point heading
                ' row.
                rig.Format.Font.Size = 7

                Select Case j

                    ' The computer name is looked up per row, exactly as in the services report:
                    ' the configuration is read again, a Database instance is fetched, and
                    ' GetComputer is called for the Id.
                    Case 0
                        'pc
                        Dim tmpDb As CommonLibrary.Database

                        Dim confignew As CommonLibrary.ITAssetTool.DataType.ZALVAVIAConfig = CommonLibrary.DatabasePassword.GetInstance.GetConfig()
                        If confignew.MSSqlIstance.ToString.Length > 0 And confignew.SQLUser.Length > 0 Then
                            tmpDb = CommonLibrary.Database.GetInstance(True, confignew)
                        Else
                            tmpDb = CommonLibrary.Database.GetInstance(False, confignew)
                        End If

                        Dim tmplist() As CommonLibrary.ITAssetTool.DataType.Computer

                        ' The first result's name is read. An empty result leaves the computer
                        ' cell blank, and the rest of the row is still written.
                        tmplist = tmpDb.GetComputer(bai.Gp + sof.Id_Computer + bai.bb, True)

                        If tmplist.Length > 0 Then
                            rig.Cells(j).AddParagraph().AddFormattedText(tmplist(0).ComputerName)
                        End If

                    ' The remaining fields are written as strings, in the same order as the header
                    ' titles.
                    Case 1
                        Dim name As String = sof.Name

                        rig.Cells(j).AddParagraph().AddFormattedText(name)

                    Case 2
                        Dim status As String = sof.Status

                        rig.Cells(j).AddParagraph().AddFormattedText(status)

                    Case 3
                        Dim network As String = sof.Network

                        rig.Cells(j).AddParagraph().AddFormattedText(network)

                    Case 4
                        Dim SharedName As String = sof.SharedName

                        rig.Cells(j).AddParagraph().AddFormattedText(SharedName)

                    Case 5
                        Dim DriverVersion As String = sof.DriverVersion

                        rig.Cells(j).AddParagraph().AddFormattedText(DriverVersion)

                    Case 6
                        Dim DefaultA As String = sof.DefaultA

                        rig.Cells(j).AddParagraph().AddFormattedText(DefaultA)

                    ' The date comes from ManagementDate.EpochToDateTime on Datepc.
                    Case 7
                        Dim Data As String = ManagementDate.EpochToDateTime(sof.Datepc).ToString
                        rig.Cells(j).AddParagraph().AddFormattedText(Data)

                End Select

            Next
        Next

        Dim parrr As New Paragraph
        parrr.Format.Font.Size = 7
        parrr.Format.Alignment = ParagraphAlignment.Right
        parrr.AddText(bai.Ce)
        parrr.AddPageField()
        parrr.AddText(bai.CF)
        parrr.AddNumPagesField()

        sez.Footers.Primary.Add(parrr)

        Dim logoCode As New Paragraph
        logoCode.Format.Alignment = ParagraphAlignment.Left

        Dim LogoImage = logoCode.AddImage(logo)
        LogoImage.Width = Unit.FromMillimeter(40)

        Dim paragraph As New Paragraph
        paragraph.Format.Alignment = ParagraphAlignment.Center
        paragraph.Format.Font.Size = 12

        ' This report's fixed title.
        paragraph.AddFormattedText(bai.Gt, TextFormat.Bold)

        Dim parrrr As New Paragraph

        parrrr.Format.Alignment = ParagraphAlignment.Right
        parrrr.Format.Font.Size = 7
        Dim oggi As String = bai.CG & CStr(Now.Date)
        parrrr.AddFormattedText(oggi)

        Dim logoTitle As New Paragraph
        logoTitle.Format.Alignment = ParagraphAlignment.Left


        sez.Headers.Primary.Add(parrrr)
        sez.Headers.Primary.Add(logoCode)
        sez.Headers.Primary.Add(paragraph)

        ' The filter line reads FormServer.printer_filter directly, the same value stored in
        ' sessione above.
        logoTitle.AddFormattedText(bai.Ge + FormServer.printer_filter)

        sez.Headers.Primary.Add(logoTitle)

        Dim pdfRenderer As New PdfDocumentRenderer
        pdfRenderer.Document = docum
        pdfRenderer.RenderDocument()


        ' This report's prefix followed by the usual zero-padded date and time digits.
        Dim filename As String = bai.GU & DateTime.Now.ToString("ddMMyyyy") & bai.CH & DateTime.Now.ToString("HHmmss") & bai.Ch


        Dim percorso As String = Application.StartupPath & bai.CI & filename
        pdfRenderer.PdfDocument.Save(percorso)

        Process.Start(percorso)

    End Sub

    ''' <summary>
    ''' Prints FormServer.PopulatedShare as a landscape table with five columns: computer name from
    ''' a per-row lookup, share name, description, folder, and date. More than 250 shares triggers a
    ''' confirmation prompt.
    ''' </summary>
    Public Sub docToPDF_Share()

        Dim sessione As String
        sessione = bai.bH

        Dim docum As New Document
        Dim parr As Paragraph
        Dim tablee As Table
        Dim rig As Row

        ' Above 250 shares, answering No returns before anything is built.
        If FormServer.PopulatedShare.Count > 250 Then
            If MsgBox(bai.Gm, MsgBoxStyle.YesNo, bai.GN) = vbNo Then
                Return
            End If
        End If

        ' The share filter fills the header's filter line.
        sessione = FormServer.Share_filter

        Dim sez As Section = docum.AddSection
        sez.PageSetup.LeftMargin = 35
        sez.PageSetup.PageFormat = PageFormat.A4
        ' Landscape A4, with the same margins as the other landscape reports.
        sez.PageSetup.Orientation = Orientation.Landscape
        sez.PageSetup.HorizontalPageBreak = True
        sez.PageSetup.StartingNumber = 1
        sez.PageSetup.TopMargin = 125

        tablee = New Table
        tablee = sez.AddTable

        tablee.BottomPadding = 0
        tablee.LeftPadding = 0
        tablee.RightPadding = 0
        tablee.TopPadding = 0

        Dim col As Column
        ' Five columns with widths from fixed strings. Header and row loops both cover indexes 0
        ' to 4.
        col = tablee.AddColumn(bai.bX)
        col.Format.Alignment = ParagraphAlignment.Left
        col.Format.Borders.Width = 0.5

        col = tablee.AddColumn(bai.bu)
        col.Format.Alignment = ParagraphAlignment.Left
        col.Format.Borders.Width = 0.5

        col = tablee.AddColumn(bai.Gu)
        col.Format.Alignment = ParagraphAlignment.Left
        col.Format.Borders.Width = 0.5

        col = tablee.AddColumn(bai.GG)
        col.Format.Alignment = ParagraphAlignment.Left
        col.Format.Borders.Width = 0.5

        col = tablee.AddColumn(bai.bX)
        col.Format.Alignment = ParagraphAlignment.Left
        col.Format.Borders.Width = 0.5

        rig = tablee.AddRow
        rig.HeadingFormat = True
        rig.Format.Font.Size = 7.5
        rig.Shading.Color = Colors.LightSkyBlue

        ' Header texts by index for the five columns.
        For j = 0 To 4

            Select Case j
                Case 0
                    rig.Cells(j).AddParagraph().AddFormattedText(bai.eE, TextFormat.Bold)
                Case 1
                    rig.Cells(j).AddParagraph().AddFormattedText(bai.BR, TextFormat.Bold)
                Case 2
                    rig.Cells(j).AddParagraph().AddFormattedText(bai.BV, TextFormat.Bold)
                Case 3
                    rig.Cells(j).AddParagraph().AddFormattedText(bai.GV, TextFormat.Bold)
                Case 4
                    rig.Cells(j).AddParagraph().AddFormattedText(bai.eH, TextFormat.Bold)
            End Select

        Next

        ' One row per share, in list order.
        For Each sof As CommonLibrary.ITAssetTool.DataType.Share In FormServer.PopulatedShare
            rig = tablee.AddRow

            For j = 0 To 4

                rig.Format.Font.Size = 7.5

                Select Case j

                    ' Per-row computer lookup, as in the services and printer reports. A new
                    ' configuration read and Database fetch happen on every row.
                    Case 0
                        'pc
                        Dim tmpDb As CommonLibrary.Database

                        Dim confignew As CommonLibrary.ITAssetTool.DataType.ZALVAVIAConfig = CommonLibrary.DatabasePassword.GetInstance.GetConfig()
                        If confignew.MSSqlIstance.ToString.Length > 0 And confignew.SQLUser.Length > 0 Then
                            tmpDb = CommonLibrary.Database.GetInstance(True, confignew)
                        Else
                            tmpDb = CommonLibrary.Database.GetInstance(False, confignew)
                        End If

                        Dim tmplist() As CommonLibrary.ITAssetTool.DataType.Computer

                        ' The first result's name is read. An empty result leaves the computer
                        ' cell blank, and the rest of the row is still written.
                        tmplist = tmpDb.GetComputer(bai.Gp + sof.Id_Computer + bai.bb, True)

                        If tmplist.Length > 0 Then
                            rig.Cells(j).AddParagraph().AddFormattedText(tmplist(0).ComputerName)
                        End If

                    Case 1
                        Dim name As String = sof.Name

                        rig.Cells(j).AddParagraph().AddFormattedText(name)

                    Case 2
                        Dim Description As String = sof.Description

                        rig.Cells(j).AddParagraph().AddFormattedText(Description)

                    ' The fourth column prints the share's Folder value.
                    Case 3
                        Dim Currently As String = sof.Folder

                        rig.Cells(j).AddParagraph().AddFormattedText(Currently)

                    Case 4
                        Dim Data As String = ManagementDate.EpochToDateTime(sof.Datepc).ToString
                        rig.Cells(j).AddParagraph().AddFormattedText(Data)
                End Select

            Next
        Next

        ' The usual page-number footer.
        parr = New Paragraph
        parr.Format.Font.Size = 7
        parr.Format.Alignment = ParagraphAlignment.Right
        parr.AddText(bai.Ce)
        parr.AddPageField()
        parr.AddText(bai.CF)
        parr.AddNumPagesField()
        sez.Footers.Primary.Add(parr)


        Dim logoCode As New Paragraph
        logoCode.Format.Alignment = ParagraphAlignment.Left

        Dim LogoImage = logoCode.AddImage(logo)
        LogoImage.Width = Unit.FromMillimeter(40)

        Dim paragraph As New Paragraph
        paragraph.Format.Alignment = ParagraphAlignment.Center
        paragraph.Format.Font.Size = 12

        ' This report's fixed title.
        paragraph.AddFormattedText(bai.Gv, TextFormat.Bold)

        Dim parrrr As New Paragraph

        parrrr.Format.Alignment = ParagraphAlignment.Right
        parrrr.Format.Font.Size = 7
        Dim oggi As String = bai.CG & CStr(Now.Date)
        parrrr.AddFormattedText(oggi)

        Dim logoTitle As New Paragraph
        logoTitle.Format.Alignment = ParagraphAlignment.Left


        sez.Headers.Primary.Add(parrrr)
        sez.Headers.Primary.Add(logoCode)
        sez.Headers.Primary.Add(paragraph)

        ' The filter line shows the share filter read at the start.
        logoTitle.AddFormattedText(bai.Ge + sessione)

        sez.Headers.Primary.Add(logoTitle)

        Dim pdfRenderer As New PdfDocumentRenderer
        pdfRenderer.Document = docum
        pdfRenderer.RenderDocument()


        ' This report's prefix followed by the shared zero-padded date and time digits.
        Dim filename As String = bai.GW & DateTime.Now.ToString("ddMMyyyy") & bai.CH & DateTime.Now.ToString("HHmmss") & bai.Ch


        Dim percorso As String = Application.StartupPath & bai.CI & filename
        pdfRenderer.PdfDocument.Save(percorso)

        Process.Start(percorso)

    End Sub

    ''' <summary>
    ''' Prints FormServer.PopulatedStartup as a landscape table with five columns: computer name,
    ''' description, command, location and date. More than 250 entries triggers a confirmation
    ''' prompt. Unlike the services, printer and share reports, a computer missing from the database
    ''' leaves its cell blank instead of stopping the report.
    ''' </summary>
    Public Sub docToPDF_Startup()

        Dim sessione As String
        sessione = bai.bH

        Dim docum As New Document
        Dim parr As Paragraph
        Dim tablee As Table
        Dim rig As Row

        ' Above 250 startup entries, answering No returns early.
        If FormServer.PopulatedStartup.Count > 250 Then
            If MsgBox(bai.Gm, MsgBoxStyle.YesNo, bai.GN) = vbNo Then
                Return
            End If
        End If

        ' The startup filter becomes the header's filter line.
        sessione = FormServer.startup_filter

        Dim sez As Section = docum.AddSection
        sez.PageSetup.LeftMargin = 35
        sez.PageSetup.PageFormat = PageFormat.A4
        ' Landscape A4, with the shared margins.
        sez.PageSetup.Orientation = Orientation.Landscape
        sez.PageSetup.HorizontalPageBreak = True
        sez.PageSetup.StartingNumber = 1
        sez.PageSetup.TopMargin = 125

        tablee = New Table
        tablee = sez.AddTable

        tablee.BottomPadding = 0
        tablee.LeftPadding = 0
        tablee.RightPadding = 0
        tablee.TopPadding = 0

        Dim col As Column
        ' Five columns with the same fixed width strings as the share report.
        col = tablee.AddColumn(bai.bX)
        col.Format.Alignment = ParagraphAlignment.Left
        col.Format.Borders.Width = 0.5

        col = tablee.AddColumn(bai.bu)
        col.Format.Alignment = ParagraphAlignment.Left
        col.Format.Borders.Width = 0.5

        col = tablee.AddColumn(bai.Gu)
        col.Format.Alignment = ParagraphAlignment.Left
        col.Format.Borders.Width = 0.5

        col = tablee.AddColumn(bai.GG)
        col.Format.Alignment = ParagraphAlignment.Left
        col.Format.Borders.Width = 0.5

        col = tablee.AddColumn(bai.bX)
        col.Format.Alignment = ParagraphAlignment.Left
        col.Format.Borders.Width = 0.5

        rig = tablee.AddRow
        rig.HeadingFormat = True
        rig.Format.Font.Size = 7.5
        rig.Shading.Color = Colors.LightSkyBlue

        ' Header texts by index for the five columns.
        For j = 0 To 4

            Select Case j
                Case 0
                    rig.Cells(j).AddParagraph().AddFormattedText(bai.eE, TextFormat.Bold)
                Case 1
                    rig.Cells(j).AddParagraph().AddFormattedText(bai.BV, TextFormat.Bold)
                Case 2
                    rig.Cells(j).AddParagraph().AddFormattedText(bai.Bv, TextFormat.Bold)
                Case 3
                    rig.Cells(j).AddParagraph().AddFormattedText(bai.BW, TextFormat.Bold)
                Case 4
                    rig.Cells(j).AddParagraph().AddFormattedText(bai.eH, TextFormat.Bold)
            End Select

        Next

        ' One row per startup entry, in list order.
        For Each sof As CommonLibrary.ITAssetTool.DataType.Startup In FormServer.PopulatedStartup
            rig = tablee.AddRow

            For j = 0 To 4
                rig.Format.Font.Size = 7.5
                Select Case j

                    ' The computer cell needs a database lookup for every row.
                    Case 0

                        'pc
                        Dim tmpDb As CommonLibrary.Database

                        ' Same two-way database selection, here with AndAlso.
                        Dim confignew As CommonLibrary.ITAssetTool.DataType.ZALVAVIAConfig = CommonLibrary.DatabasePassword.GetInstance.GetConfig()
                        If confignew.MSSqlIstance.ToString.Length > 0 AndAlso confignew.SQLUser.Length > 0 Then
                            tmpDb = CommonLibrary.Database.GetInstance(True, confignew)
                        Else
                            tmpDb = CommonLibrary.Database.GetInstance(False, confignew)
                        End If

                        Dim tmplist() As CommonLibrary.ITAssetTool.DataType.Computer
                        ' The lookup passes False as the second argument of GetComputer, where the
                        ' services, printer and share reports pass True.
                        tmplist = tmpDb.GetComputer(bai.Gp + sof.Id_Computer + bai.bb, False)
                        ' An empty result leaves the computer cell blank, and the rest of the row
                        ' is still written.
                        If tmplist.Length > 0 Then
                            rig.Cells(j).AddParagraph().AddFormattedText(tmplist(0).ComputerName)
                        End If

                    Case 1
                        Dim Description As String = sof.Description

                        rig.Cells(j).AddParagraph().AddFormattedText(Description)

                    ' The third column prints the entry's Command value.
                    Case 2
                        Dim Currently As String = sof.Command

                        rig.Cells(j).AddParagraph().AddFormattedText(Currently)

                    ' Location and date follow, matching header indexes 3 and 4.
                    Case 3
                        Dim Location As String = sof.Location

                        rig.Cells(j).AddParagraph().AddFormattedText(Location)

                    Case 4
                        Dim Data As String = ManagementDate.EpochToDateTime(sof.Datepc).ToString
                        rig.Cells(j).AddParagraph().AddFormattedText(Data)

                End Select

            Next
        Next

        parr = New Paragraph
        parr.Format.Font.Size = 7
        parr.Format.Alignment = ParagraphAlignment.Right
        parr.AddText(bai.Ce)
        parr.AddPageField()
        parr.AddText(bai.CF)
        parr.AddNumPagesField()
        sez.Footers.Primary.Add(parr)

        Dim logoCode As New Paragraph
        logoCode.Format.Alignment = ParagraphAlignment.Left

        Dim LogoImage = logoCode.AddImage(logo)
        LogoImage.Width = Unit.FromMillimeter(40)

        Dim paragraph As New Paragraph
        paragraph.Format.Alignment = ParagraphAlignment.Center
        paragraph.Format.Font.Size = 12

        ' This report's fixed title.
        paragraph.AddFormattedText(bai.Gw, TextFormat.Bold)

        Dim parrrr As New Paragraph

        parrrr.Format.Alignment = ParagraphAlignment.Right
        parrrr.Format.Font.Size = 7

        Dim oggi As String = bai.CG & CStr(Now.Date)
        parrrr.AddFormattedText(oggi)

        Dim logoTitle As New Paragraph
        logoTitle.Format.Alignment = ParagraphAlignment.Left


        sez.Headers.Primary.Add(parrrr)
        sez.Headers.Primary.Add(logoCode)
        sez.Headers.Primary.Add(paragraph)

        ' The filter line shows the startup filter read near the top.
        logoTitle.AddFormattedText(bai.Ge + sessione)

        sez.Headers.Primary.Add(logoTitle)

        Dim pdfRenderer As New PdfDocumentRenderer
        pdfRenderer.Document = docum
        pdfRenderer.RenderDocument()


        ' This report's prefix followed by the shared zero-padded date and time digits.
        Dim filename As String = bai.GX & DateTime.Now.ToString("ddMMyyyy") & bai.CH & DateTime.Now.ToString("HHmmss") & bai.Ch


        Dim percorso As String = Application.StartupPath & bai.CI & filename
        pdfRenderer.PdfDocument.Save(percorso)

        Process.Start(percorso)

    End Sub

    ''' <summary>
    ''' Prints FormServer.PopulatedUsers as a portrait table with six columns: computer Id, user
    ''' name, domain, domain role, IP and date. The computer column shows Id_Computer as stored,
    ''' with no database lookup. More than 250 users triggers a prompt that uses its own fixed
    ''' message text.
    ''' </summary>
    Public Sub docToPDF_User()

        Dim sessione As String
        sessione = bai.bH

        Dim docum As New Document
        Dim parr As Paragraph
        Dim tablee As Table
        Dim rig As Row

        ' This prompt uses a different message string from the other reports' 250-row prompts,
        ' with the same caption.
        If FormServer.PopulatedUsers.Count > 250 Then
            If MsgBox(bai.Gx, MsgBoxStyle.YesNo, bai.GN) = vbNo Then
                Return
            End If
        End If

        ' The user filter fills the header's filter line.
        sessione = FormServer.user

        Dim sez As Section = docum.AddSection
        sez.PageSetup.LeftMargin = 35
        sez.PageSetup.PageFormat = PageFormat.A4
        ' Portrait A4, with the shared margins.
        sez.PageSetup.Orientation = Orientation.Portrait
        sez.PageSetup.HorizontalPageBreak = True
        sez.PageSetup.StartingNumber = 1
        sez.PageSetup.TopMargin = 125

        tablee = New Table
        tablee = sez.AddTable

        tablee.BottomPadding = 0
        tablee.LeftPadding = 0
        tablee.RightPadding = 0
        tablee.TopPadding = 0


        Dim col As Column

        ' Six columns with widths from fixed strings, indexed 0 to 5 by both the header loop and
        ' the row loop.
        col = tablee.AddColumn(bai.bU)
        col.Format.Alignment = ParagraphAlignment.Left
        col.Format.Borders.Width = 0.5

        col = tablee.AddColumn(bai.bQ)
        col.Format.Alignment = ParagraphAlignment.Left
        col.Format.Borders.Width = 0.5

        col = tablee.AddColumn(bai.bX)
        col.Format.Alignment = ParagraphAlignment.Left
        col.Format.Borders.Width = 0.5

        col = tablee.AddColumn(bai.bX)
        col.Format.Alignment = ParagraphAlignment.Left
        col.Format.Borders.Width = 0.5

        col = tablee.AddColumn(bai.bX)
        col.Format.Alignment = ParagraphAlignment.Left
        col.Format.Borders.Width = 0.5

        col = tablee.AddColumn(bai.bU)
        col.Format.Alignment = ParagraphAlignment.Left
        col.Format.Borders.Width = 0.5

        rig = tablee.AddRow
        rig.HeadingFormat = True
        rig.Format.Font.Size = 7.5
        rig.Shading.Color = Colors.LightSkyBlue

        ' Header texts by index for the six columns.
        For j = 0 To 5

            Select Case j

                Case 0
                    rig.Cells(j).AddParagraph().AddFormattedText(bai.eE, TextFormat.Bold)
                Case 1
                    rig.Cells(j).AddParagraph().AddFormattedText(bai.Du, TextFormat.Bold)
                Case 2
                    rig.Cells(j).AddParagraph().AddFormattedText(bai.GY, TextFormat.Bold)
                Case 3
                    rig.Cells(j).AddParagraph().AddFormattedText(bai.Gy, TextFormat.Bold)
                Case 4
                    rig.Cells(j).AddParagraph().AddFormattedText(bai.GZ, TextFormat.Bold)
                Case 5
                    rig.Cells(j).AddParagraph().AddFormattedText(bai.eH, TextFormat.Bold)

            End Select
        Next


        ' One row per user, in list order.
        For Each sof As CommonLibrary.ITAssetTool.DataType.ZALVAVIAUser In FormServer.PopulatedUsers
            rig = tablee.AddRow

            For j = 0 To 5
                rig.Format.Font.Size = 7.5

                Select Case j
                    Case 0
                        ' Id_Computer is written as stored, so this column shows the Id rather
                        ' than a computer name.
                        rig.Cells(j).AddParagraph().AddFormattedText(sof.Id_Computer)
                    Case 1
                        rig.Cells(j).AddParagraph().AddFormattedText(sof.Username)
                    Case 2
                        rig.Cells(j).AddParagraph().AddFormattedText(sof.Domain)
                    Case 3
                        rig.Cells(j).AddParagraph().AddFormattedText(sof.DomainRole)
                    Case 4
                        ' IP is written as it is stored.
                        rig.Cells(j).AddParagraph().AddFormattedText(sof.IP)
                    Case 5
                        ' The date comes from ManagementDate.EpochToDateTime on DatePc.
                        Dim Data As String = ManagementDate.EpochToDateTime(sof.DatePc).ToString
                        rig.Cells(j).AddParagraph().AddFormattedText(Data)
                End Select
            Next
        Next

        parr = New Paragraph
        parr.Format.Font.Size = 7
        parr.Format.Alignment = ParagraphAlignment.Right
        parr.AddText(bai.Ce)
        parr.AddPageField()
        parr.AddText(bai.CF)
        parr.AddNumPagesField()
        sez.Footers.Primary.Add(parr)

        Dim logoCode As New Paragraph
        logoCode.Format.Alignment = ParagraphAlignment.Left

        Dim LogoImage = logoCode.AddImage(logo)
        LogoImage.Width = Unit.FromMillimeter(40)

        Dim paragraph As New Paragraph
        paragraph.Format.Alignment = ParagraphAlignment.Center
        paragraph.Format.Font.Size = 12

        ' This report's fixed title.
        paragraph.AddFormattedText(bai.Gz, TextFormat.Bold)

        Dim parrrr As New Paragraph

        parrrr.Format.Alignment = ParagraphAlignment.Right
        parrrr.Format.Font.Size = 7
        Dim oggi As String = bai.CG & CStr(Now.Date)
        parrrr.AddFormattedText(oggi)

        Dim logoTitle As New Paragraph
        logoTitle.Format.Alignment = ParagraphAlignment.Left


        sez.Headers.Primary.Add(parrrr)
        sez.Headers.Primary.Add(logoCode)
        sez.Headers.Primary.Add(paragraph)

        logoTitle.AddFormattedText(bai.Ge + sessione)

        sez.Headers.Primary.Add(logoTitle)

        Dim pdfRenderer As New PdfDocumentRenderer
        pdfRenderer.Document = docum
        pdfRenderer.RenderDocument()


        ' This report's prefix followed by the usual zero-padded date and time digits.
        Dim filename As String = bai.gA & DateTime.Now.ToString("ddMMyyyy") & bai.CH & DateTime.Now.ToString("HHmmss") & bai.Ch


        Dim percorso As String = Application.StartupPath & bai.CI & filename
        pdfRenderer.PdfDocument.Save(percorso)

        Process.Start(percorso)

    End Sub

    ''' <summary>
    ''' Prints FormServer.PopulatedAudit as a portrait table with eight columns: computer Id, event
    ''' Id, type, description, user name, domain, source and date. The 250-row prompt counts
    ''' FormServer.DataGridView1's rows, while the table rows come from PopulatedAudit, so the two
    ''' are expected to hold the same events.
    ''' </summary>
    Public Sub docToPDF_Audit()

        Dim sessione As String
        ' The prompt is based on the grid's RowCount, not on the list that is printed.
        If FormServer.DataGridView1.RowCount > 250 Then
            If MsgBox(bai.Gm, MsgBoxStyle.YesNo, bai.GN) = vbNo Then
                Return
            End If
        End If

        Dim docum As New Document
        Dim parr As Paragraph
        Dim tablee As Table
        Dim rig As Row

        Dim sez As Section = docum.AddSection
        sez.PageSetup.LeftMargin = 35
        ' Portrait A4, even with eight columns. Their widths from fixed strings must fit the
        ' portrait width.
        sez.PageSetup.Orientation = Orientation.Portrait
        sez.PageSetup.PageFormat = PageFormat.A4
        sez.PageSetup.HorizontalPageBreak = True
        sez.PageSetup.StartingNumber = 1
        sez.PageSetup.TopMargin = 125

        ' The audit filter is stored here. The header line further down reads FormServer.Audit
        ' directly.
        sessione = FormServer.Audit

        tablee = New Table
        tablee = sez.AddTable

        tablee.BottomPadding = 0
        tablee.LeftPadding = 0
        tablee.RightPadding = 0
        tablee.TopPadding = 0

        Dim col As Column
        ' Eight columns in the order of the header titles below.
        col = tablee.AddColumn(bai.bU)
        col.Format.Alignment = ParagraphAlignment.Left
        col.Format.Borders.Width = 0.5

        col = tablee.AddColumn(bai.fr)
        col.Format.Alignment = ParagraphAlignment.Left
        col.Format.Borders.Width = 0.5

        col = tablee.AddColumn(bai.ga)
        col.Format.Alignment = ParagraphAlignment.Left
        col.Format.Borders.Width = 0.5

        col = tablee.AddColumn(bai.bU)
        col.Format.Alignment = ParagraphAlignment.Left
        col.Format.Borders.Width = 0.5

        col = tablee.AddColumn(bai.bw)
        col.Format.Alignment = ParagraphAlignment.Left
        col.Format.Borders.Width = 0.5

        col = tablee.AddColumn(bai.bX)
        col.Format.Alignment = ParagraphAlignment.Left
        col.Format.Borders.Width = 0.5

        col = tablee.AddColumn(bai.bt)
        col.Format.Alignment = ParagraphAlignment.Left
        col.Format.Borders.Width = 0.5

        col = tablee.AddColumn(bai.bX)
        col.Format.Alignment = ParagraphAlignment.Left
        col.Format.Borders.Width = 0.5

        rig = tablee.AddRow
        rig.HeadingFormat = True
        rig.Format.Font.Size = 7.5
        rig.Shading.Color = Colors.LightSkyBlue

        ' j runs to 8, but only indexes 0 to 7 have a Case, matching the eight columns.
        For j = 0 To 8

            Select Case j
                Case 0
                    rig.Cells(j).AddParagraph().AddFormattedText(bai.eE, TextFormat.Bold)
                Case 1
                    rig.Cells(j).AddParagraph().AddFormattedText(bai.gB, TextFormat.Bold)
                Case 2
                    rig.Cells(j).AddParagraph().AddFormattedText(bai.cd, TextFormat.Bold)
                Case 3
                    rig.Cells(j).AddParagraph().AddFormattedText(bai.BV, TextFormat.Bold)
                Case 4
                    rig.Cells(j).AddParagraph().AddFormattedText(bai.Du, TextFormat.Bold)
                Case 5
                    rig.Cells(j).AddParagraph().AddFormattedText(bai.GY, TextFormat.Bold)
                Case 6
                    rig.Cells(j).AddParagraph().AddFormattedText(bai.gb, TextFormat.Bold)
                Case 7
                    rig.Cells(j).AddParagraph().AddFormattedText(bai.eH, TextFormat.Bold)

            End Select

        Next

        ' One row per audit event, in list order.
        For Each sof As CommonLibrary.ITAssetTool.DataType.Evento In FormServer.PopulatedAudit
            rig = tablee.AddRow

            ' Eight cells per event, indexed exactly as in the header loop.
            For j = 0 To 7

                rig.Format.Font.Size = 7.5


                Select Case j

                    Case 0
                        ' Id_Computer is printed as stored, without a lookup, as in the user and
                        ' process reports.
                        rig.Cells(j).AddParagraph().AddFormattedText(sof.Id_Computer)

                    Case 1
                        rig.Cells(j).AddParagraph().AddFormattedText(sof.IdEvent)

                    Case 2
                        rig.Cells(j).AddParagraph().AddFormattedText(sof.Type)

                    Case 3
                        rig.Cells(j).AddParagraph().AddFormattedText(sof.Description)

                    Case 4
                        rig.Cells(j).AddParagraph().AddFormattedText(sof.UserName)

                    Case 5
                        rig.Cells(j).AddParagraph().AddFormattedText(sof.Domain)

                    Case 6
                        rig.Cells(j).AddParagraph().AddFormattedText(sof.Source)

                    Case 7
                        ' The date comes from ManagementDate.EpochToDateTime on Datepc.
                        Dim Data As String = ManagementDate.EpochToDateTime(sof.Datepc).ToString
                        rig.Cells(j).AddParagraph().AddFormattedText(Data)

                End Select

            Next
        Next

        parr = New Paragraph
        parr.Format.Font.Size = 7
        parr.Format.Alignment = ParagraphAlignment.Right
        parr.AddText(bai.Ce)
        parr.AddPageField()
        parr.AddText(bai.CF)
        parr.AddNumPagesField()
        sez.Footers.Primary.Add(parr)

        Dim logoCode As New Paragraph
        logoCode.Format.Alignment = ParagraphAlignment.Left

        Dim LogoImage = logoCode.AddImage(logo)
        LogoImage.Width = Unit.FromMillimeter(40)

        Dim paragraph As New Paragraph
        paragraph.Format.Alignment = ParagraphAlignment.Center
        paragraph.Format.Font.Size = 12
        ' This report's fixed title.
        paragraph.AddFormattedText(bai.gC, TextFormat.Bold)

        Dim parrrr As New Paragraph
        parrrr.Format.Alignment = ParagraphAlignment.Right
        parrrr.Format.Font.Size = 7

        Dim oggi As String = bai.CG & CStr(Now.Date)
        parrrr.AddFormattedText(oggi)

        Dim logoTitle As New Paragraph
        ' In this report the filter line is centred. Every other report aligns it left.
        logoTitle.Format.Alignment = ParagraphAlignment.Center


        sez.Headers.Primary.Add(parrrr)
        sez.Headers.Primary.Add(logoCode)
        sez.Headers.Primary.Add(paragraph)

        ' The filter line reads FormServer.Audit, the same value stored in sessione above.
        logoTitle.AddFormattedText(bai.Ge + FormServer.Audit)
        sez.Headers.Primary.Add(logoTitle)

        Dim pdfRenderer As New PdfDocumentRenderer
        pdfRenderer.Document = docum
        pdfRenderer.RenderDocument()

        ' This report's prefix followed by the usual zero-padded date and time digits.
        Dim filename As String = bai.gc & DateTime.Now.ToString("ddMMyyyy") & bai.CH & DateTime.Now.ToString("HHmmss") & bai.Ch


        Dim percorso As String = Application.StartupPath & bai.CI & filename
        pdfRenderer.PdfDocument.Save(percorso)

        Process.Start(percorso)

    End Sub

    ''' <summary>
    ''' Prints FormServer.PopulatedProcess as a portrait table with four columns: computer Id,
    ''' process name, memory and date. More than 250 processes triggers a confirmation prompt.
    ''' </summary>
    Public Sub docToPDF_Process()

        Dim sessione As String
        sessione = bai.bH

        Dim docum As New Document
        Dim parr As Paragraph
        Dim tablee As Table
        Dim rig As Row

        ' Above 250 processes, answering No returns before anything is built.
        If FormServer.PopulatedProcess.Count > 250 Then
            If MsgBox(bai.Gm, MsgBoxStyle.YesNo, bai.GN) = vbNo Then
                Return
            End If
        End If

        Dim sez As Section = docum.AddSection
        sez.PageSetup.LeftMargin = 35
        sez.PageSetup.PageFormat = PageFormat.A4
        ' Portrait A4, with the shared margins.
        sez.PageSetup.Orientation = Orientation.Portrait
        sez.PageSetup.HorizontalPageBreak = True
        sez.PageSetup.StartingNumber = 1
        sez.PageSetup.TopMargin = 125

        ' The process filter fills the header's filter line.
        sessione = FormServer.process_filter

        tablee = New Table
        tablee = sez.AddTable

        tablee.BottomPadding = 0
        tablee.LeftPadding = 0
        tablee.RightPadding = 0
        tablee.TopPadding = 0

        Dim col As Column

        ' Four columns with widths from fixed strings.
        col = tablee.AddColumn(bai.bU)
        col.Format.Alignment = ParagraphAlignment.Left
        col.Format.Borders.Width = 0.5

        col = tablee.AddColumn(bai.bu)
        col.Format.Alignment = ParagraphAlignment.Left
        col.Format.Borders.Width = 0.5

        col = tablee.AddColumn(bai.bX)
        col.Format.Alignment = ParagraphAlignment.Left
        col.Format.Borders.Width = 0.5

        col = tablee.AddColumn(bai.bU)
        col.Format.Alignment = ParagraphAlignment.Left
        col.Format.Borders.Width = 0.5

        rig = tablee.AddRow
        rig.HeadingFormat = True
        rig.Format.Font.Size = 7.5
        rig.Shading.Color = Colors.LightSkyBlue

        ' Header texts by index for the four columns.
        For j = 0 To 3

            Select Case j
                Case 0
                    rig.Cells(j).AddParagraph().AddFormattedText(bai.eE, TextFormat.Bold)
                Case 1
                    rig.Cells(j).AddParagraph().AddFormattedText(bai.gD, TextFormat.Bold)
                Case 2
                    rig.Cells(j).AddParagraph().AddFormattedText(bai.gd, TextFormat.Bold)
                Case 3
                    rig.Cells(j).AddParagraph().AddFormattedText(bai.eH, TextFormat.Bold)
            End Select

        Next

        ' One row per process, in list order.
        For Each sof As CommonLibrary.ITAssetTool.DataType.ZALVAVIAProcess In FormServer.PopulatedProcess
            rig = tablee.AddRow

            For j = 0 To 3
                rig.Format.Font.Size = 7.5
                Select Case j

                    Case 0
                        ' The computer column shows Id_Computer as stored.
                        rig.Cells(j).AddParagraph().AddFormattedText(sof.Id_Computer)
                    Case 1
                        rig.Cells(j).AddParagraph().AddFormattedText(sof.NameProcess)

                    Case 2
                        ' MemoryProcess is written through implicit conversion to text.
                        rig.Cells(j).AddParagraph().AddFormattedText(sof.MemoryProcess)

                    Case 3
                        ' The date comes from ManagementDate.EpochToDateTime on DateProcess.
                        Dim Data As String = ManagementDate.EpochToDateTime(sof.DateProcess).ToString
                        rig.Cells(j).AddParagraph().AddFormattedText(Data)

                End Select
            Next
        Next

        parr = New Paragraph
        parr.Format.Font.Size = 7
        parr.Format.Alignment = ParagraphAlignment.Right
        parr.AddText(bai.Ce)
        parr.AddPageField()
        parr.AddText(bai.CF)
        parr.AddNumPagesField()
        sez.Footers.Primary.Add(parr)

        Dim logoCode As New Paragraph
        logoCode.Format.Alignment = ParagraphAlignment.Left

        Dim LogoImage = logoCode.AddImage(logo)
        LogoImage.Width = Unit.FromMillimeter(40)

        Dim paragraph As New Paragraph
        paragraph.Format.Alignment = ParagraphAlignment.Center
        paragraph.Format.Font.Size = 12

        ' This report's fixed title.
        paragraph.AddFormattedText(bai.gE, TextFormat.Bold)

        Dim parrrr As New Paragraph

        parrrr.Format.Alignment = ParagraphAlignment.Right
        parrrr.Format.Font.Size = 7
        Dim oggi As String = bai.CG & CStr(Now.Date)
        parrrr.AddFormattedText(oggi)

        Dim logoTitle As New Paragraph
        logoTitle.Format.Alignment = ParagraphAlignment.Left

        sez.Headers.Primary.Add(parrrr)
        sez.Headers.Primary.Add(logoCode)
        sez.Headers.Primary.Add(paragraph)

        logoTitle.AddFormattedText(bai.Ge + sessione)


        sez.Headers.Primary.Add(logoTitle)

        Dim pdfRenderer As New PdfDocumentRenderer
        pdfRenderer.Document = docum
        pdfRenderer.RenderDocument()

        ' This report's prefix followed by the usual zero-padded date and time digits.
        Dim filename As String = bai.ge & DateTime.Now.ToString("ddMMyyyy") & bai.CH & DateTime.Now.ToString("HHmmss") & bai.Ch


        Dim percorso As String = Application.StartupPath & bai.CI & filename
        pdfRenderer.PdfDocument.Save(percorso)

        Process.Start(percorso)

    End Sub

    ''' <summary>
    ''' Prints FormServer.PopulatedRepProcess, a per-process summary, with five columns: name,
    ''' memory, execution count, date and approval. The 250-row prompt counts
    ''' FormServer.ProcessDataGrid2's rows, while the table rows come from PopulatedRepProcess.
    ''' </summary>
    Public Sub docToPDF_RepProcess()

        Dim sessione As String
        sessione = bai.bH

        Dim docum As New Document
        Dim parr As Paragraph
        Dim tablee As Table
        Dim rig As Row

        ' The prompt checks the grid's row count, not the list that is printed.
        If FormServer.ProcessDataGrid2.Rows.Count > 250 Then
            If MsgBox(bai.Gm, MsgBoxStyle.YesNo, bai.GN) = vbNo Then
                Return
            End If
        End If

        ' Orientation is not set here, so this section keeps MigraDoc's default page orientation.
        Dim sez As Section = docum.AddSection
        sez.PageSetup.LeftMargin = 35
        sez.PageSetup.PageFormat = PageFormat.A4
        sez.PageSetup.HorizontalPageBreak = True
        sez.PageSetup.StartingNumber = 1
        sez.PageSetup.TopMargin = 125

        ' Reuses FormServer.process_filter, the same filter as the plain process report.
        sessione = FormServer.process_filter

        tablee = New Table
        tablee = sez.AddTable

        tablee.BottomPadding = 0
        tablee.LeftPadding = 0
        tablee.RightPadding = 0
        tablee.TopPadding = 0

        Dim col As Column
        ' Five columns, the first with its own fixed width string.
        col = tablee.AddColumn(bai.gF)
        col.Format.Alignment = ParagraphAlignment.Left
        col.Format.Borders.Width = 0.5

        col = tablee.AddColumn(bai.bu)
        col.Format.Alignment = ParagraphAlignment.Left
        col.Format.Borders.Width = 0.5

        col = tablee.AddColumn(bai.bX)
        col.Format.Alignment = ParagraphAlignment.Left
        col.Format.Borders.Width = 0.5

        col = tablee.AddColumn(bai.bU)
        col.Format.Alignment = ParagraphAlignment.Left
        col.Format.Borders.Width = 0.5

        col = tablee.AddColumn(bai.bU)
        col.Format.Alignment = ParagraphAlignment.Left
        col.Format.Borders.Width = 0.5

        rig = tablee.AddRow
        rig.HeadingFormat = True
        rig.Format.Font.Size = 7.5
        rig.Shading.Color = Colors.LightSkyBlue

        ' Header texts by index for the five columns.
        For j = 0 To 4

            Select Case j
                Case 0
                    rig.Cells(j).AddParagraph().AddFormattedText(bai.gD, TextFormat.Bold)
                Case 1
                    rig.Cells(j).AddParagraph().AddFormattedText(bai.gd, TextFormat.Bold)
                Case 2
                    rig.Cells(j).AddParagraph().AddFormattedText(bai.gf, TextFormat.Bold)
                Case 3
                    rig.Cells(j).AddParagraph().AddFormattedText(bai.eH, TextFormat.Bold)
                Case 4
                    rig.Cells(j).AddParagraph().AddFormattedText(bai.Fc, TextFormat.Bold)
            End Select
        Next

        ' One row per summarised process, in list order.
        For Each sof As CommonLibrary.ITAssetTool.DataType.ReportProcess In FormServer.PopulatedRepProcess
            rig = tablee.AddRow

            For j = 0 To 4
                rig.Format.Font.Size = 7.5

                Select Case j
                    Case 0
                        rig.Cells(j).AddParagraph().AddFormattedText(sof.NameProcess)

                    Case 1
                        ' Memory and approval are printed through ToString. Execution count goes
                        ' through implicit conversion.
                        rig.Cells(j).AddParagraph().AddFormattedText(sof.MemoryProcess.ToString)

                    Case 2
                        ' The execution count comes straight from the summary object.
                        rig.Cells(j).AddParagraph().AddFormattedText(sof.ExecutionCount)

                    Case 3
                        Dim Data As String = ManagementDate.EpochToDateTime(sof.DateProcess).ToString
                        rig.Cells(j).AddParagraph().AddFormattedText(Data)

                    Case 4
                        ' The approval column prints Approved's ToString form.
                        rig.Cells(j).AddParagraph().AddFormattedText(sof.Approved.ToString)
                End Select
            Next
        Next

        parr = New Paragraph
        parr.Format.Font.Size = 7
        parr.Format.Alignment = ParagraphAlignment.Right
        parr.AddText(bai.Ce)
        parr.AddPageField()
        parr.AddText(bai.CF)
        parr.AddNumPagesField()
        sez.Footers.Primary.Add(parr)

        Dim logoCode As New Paragraph
        logoCode.Format.Alignment = ParagraphAlignment.Left

        Dim LogoImage = logoCode.AddImage(logo)
        LogoImage.Width = Unit.FromMillimeter(40)

        Dim paragraph As New Paragraph
        paragraph.Format.Alignment = ParagraphAlignment.Center
        paragraph.Format.Font.Size = 12


        ' This report's fixed title.
        paragraph.AddFormattedText(bai.gG, TextFormat.Bold)

        Dim parrrr As New Paragraph

        parrrr.Format.Alignment = ParagraphAlignment.Right
        parrrr.Format.Font.Size = 7
        Dim oggi As String = bai.CG & CStr(Now.Date)
        parrrr.AddFormattedText(oggi)

        Dim logoTitle As New Paragraph
        logoTitle.Format.Alignment = ParagraphAlignment.Left


        sez.Headers.Primary.Add(parrrr)
        sez.Headers.Primary.Add(logoCode)
        sez.Headers.Primary.Add(paragraph)

        logoTitle.AddFormattedText(bai.Ge + sessione)

        sez.Headers.Primary.Add(logoTitle)

        Dim pdfRenderer As New PdfDocumentRenderer
        pdfRenderer.Document = docum
        pdfRenderer.RenderDocument()

        ' This report's prefix followed by the usual zero-padded date and time digits.
        Dim filename As String = bai.gg & DateTime.Now.ToString("ddMMyyyy") & bai.CH & DateTime.Now.ToString("HHmmss") & bai.Ch


        Dim percorso As String = Application.StartupPath & bai.CI & filename
        pdfRenderer.PdfDocument.Save(percorso)

        Process.Start(percorso)

    End Sub

    ''' <summary>
    ''' Prints FormServer.PopulatedOS as a portrait table with five columns: computer Id, OS name,
    ''' bitness, version and date. Unlike the other reports, it first changes two named styles of
    ''' the document. It is also the one report that turns HorizontalPageBreak off. This report has
    ''' no 250-row prompt.
    ''' </summary>
    Public Sub DocToPDF_OS()

        Dim sessione As String
        sessione = bai.bH

        Dim docum As New Document

        ' Style changes affect only this Document. The style named by one fixed string gets a
        ' fixed font name at 9 points.
        Dim stdStyle As Style = docum.Styles.Item(bai.gH())

        stdStyle.Font.Name = bai.gh()
        stdStyle.Font.Size = 9


        ' A second named style copies that font name and is set to 14 points bold. Cells with an
        ' explicit font size, such as the 7.5-point rows below, override these sizes.
        Dim headingStyle As Style = docum.Styles.Item(bai.gI())
        headingStyle.Font.Name = stdStyle.Font.Name
        headingStyle.Font.Size = 14
        headingStyle.Font.Bold = True

        Dim parr As Paragraph
        Dim tablee As Table
        Dim rig As Row

        Dim sez As Section = docum.AddSection
        sez.PageSetup.LeftMargin = 35
        sez.PageSetup.PageFormat = PageFormat.A4
        sez.PageSetup.Orientation = Orientation.Portrait
        ' Set to False here. Every other report sets it to True.
        sez.PageSetup.HorizontalPageBreak = False
        sez.PageSetup.StartingNumber = 1
        sez.PageSetup.TopMargin = 125

        ' The OS filter fills the header's filter line.
        sessione = FormServer.os

        tablee = New Table
        tablee = sez.AddTable

        tablee.BottomPadding = 0
        tablee.LeftPadding = 0
        tablee.RightPadding = 0
        tablee.TopPadding = 0


        Dim col As Column
        ' Five columns with widths from fixed strings.
        col = tablee.AddColumn(bai.bU)
        col.Format.Alignment = ParagraphAlignment.Left
        col.Format.Borders.Width = 0.5

        col = tablee.AddColumn(bai.gi)
        col.Format.Alignment = ParagraphAlignment.Left
        col.Format.Borders.Width = 0.5

        col = tablee.AddColumn(bai.fr)
        col.Format.Alignment = ParagraphAlignment.Left
        col.Format.Borders.Width = 0.5

        col = tablee.AddColumn(bai.Cb)
        col.Format.Alignment = ParagraphAlignment.Left
        col.Format.Borders.Width = 0.5

        col = tablee.AddColumn(bai.bU)
        col.Format.Alignment = ParagraphAlignment.Left
        col.Format.Borders.Width = 0.5

        rig = tablee.AddRow
        rig.HeadingFormat = True
        rig.Format.Font.Size = 7.5
        rig.Shading.Color = Colors.LightSkyBlue

        ' j runs to 5, but only indexes 0 to 4 have a Case, matching the five columns.
        For j = 0 To 5

            Select Case j
                Case 0
                    rig.Cells(j).AddParagraph().AddFormattedText(bai.eE, TextFormat.Bold)
                Case 1
                    rig.Cells(j).AddParagraph().AddFormattedText(bai.gJ, TextFormat.Bold)
                Case 2
                    rig.Cells(j).AddParagraph().AddFormattedText(bai.gj, TextFormat.Bold)
                Case 3
                    rig.Cells(j).AddParagraph().AddFormattedText(bai.gK, TextFormat.Bold)
                Case 4
                    rig.Cells(j).AddParagraph().AddFormattedText(bai.eH, TextFormat.Bold)
            End Select

        Next

        ' One row per operating-system entry, in list order.
        For Each sof As CommonLibrary.ITAssetTool.DataType.ZALVAVIAOperatingSystem In FormServer.PopulatedOS
            rig = tablee.AddRow

            For j = 0 To 4
                Dim StringaSoftware As String

                rig.Format.Font.Size = 7.5

                Select Case j

                    Case 0
                        ' Id_Computer is printed as stored, without a computer name lookup.
                        rig.Cells(j).AddParagraph().AddFormattedText(sof.Id_Computer)

                    Case 1
                        ' A Nothing OS name becomes a fixed default string. Names longer than 47
                        ' characters are cut to their first 47.
                        StringaSoftware = If(sof.NameOS IsNot Nothing, sof.NameOS.ToString(), bai.bH)
                        Dim nameOS = If(StringaSoftware.Length > 47, StringaSoftware.Substring(0, 47), StringaSoftware)

                        rig.Cells(j).AddParagraph().AddFormattedText(nameOS)

                    Case 2
                        ' Bitness and version are written as they are stored.
                        rig.Cells(j).AddParagraph().AddFormattedText(sof.BitOS)

                    Case 3
                        rig.Cells(j).AddParagraph().AddFormattedText(sof.VersionOS)

                    Case 4
                        ' The converted date is assigned straight to a String, relying on VB's
                        ' implicit conversion instead of ToString.
                        Dim Data As String = ManagementDate.EpochToDateTime(sof.OPSDate)
                        rig.Cells(j).AddParagraph().AddFormattedText(Data)

                End Select

            Next
        Next

        parr = New Paragraph
        parr.Format.Font.Size = 7
        parr.Format.Alignment = ParagraphAlignment.Right
        parr.AddText(bai.Ce)
        parr.AddPageField()
        parr.AddText(bai.CF)
        parr.AddNumPagesField()
        sez.Footers.Primary.Add(parr)

        Dim logoCode As New Paragraph
        logoCode.Format.Alignment = ParagraphAlignment.Left

        Dim LogoImage = logoCode.AddImage(logo)
        LogoImage.Width = Unit.FromMillimeter(40)

        Dim paragraph As New Paragraph
        paragraph.Format.Alignment = ParagraphAlignment.Center
        paragraph.Format.Font.Size = 12


        ' This report's fixed title.
        paragraph.AddFormattedText(bai.gk, TextFormat.Bold)

        Dim parrrr As New Paragraph

        parrrr.Format.Alignment = ParagraphAlignment.Right
        parrrr.Format.Font.Size = 7

        Dim oggi As String = bai.CG & CStr(Now.Date)
        parrrr.AddFormattedText(oggi)

        Dim logoTitle As New Paragraph
        logoTitle.Format.Alignment = ParagraphAlignment.Left


        sez.Headers.Primary.Add(parrrr)
        sez.Headers.Primary.Add(logoCode)
        sez.Headers.Primary.Add(paragraph)

        logoTitle.AddFormattedText(bai.Ge + sessione)

        sez.Headers.Primary.Add(logoTitle)

        Dim pdfRenderer As New PdfDocumentRenderer
        pdfRenderer.Document = docum
        pdfRenderer.RenderDocument()


        ' This report's prefix followed by the usual zero-padded date and time digits.
        Dim filename As String = bai.gL & DateTime.Now.ToString("ddMMyyyy") & bai.CH & DateTime.Now.ToString("HHmmss") & bai.Ch


        Dim percorso As String = Application.StartupPath & bai.CI & filename
        pdfRenderer.PdfDocument.Save(percorso)

        Process.Start(percorso)

    End Sub

    ''' <summary>
    ''' Prints FormServer.PopulatedComputers as a landscape table with nine columns: name,
    ''' manufacturer, model, system type, memory, antivirus, office, date and an approval flag. The
    ''' approval flag needs one database call per computer. Long manufacturer, model and antivirus
    ''' texts are shortened with a marker. The filter line's text is added only when the filter is
    ''' non-empty. This report has no 250-row prompt.
    ''' </summary>
    Public Sub docToPDF_Computer()

        Dim db As CommonLibrary.Database
        ' Resolves the database once for the whole report. Every row's approval check below uses
        ' this instance.
        Dim confDb As CommonLibrary.ITAssetTool.DataType.ZALVAVIAConfig = CommonLibrary.DatabasePassword.GetInstance.GetConfig()
        If confDb.MSSqlIstance.ToString.Length > 0 And confDb.SQLUser.Length > 0 Then
            db = CommonLibrary.Database.GetInstance(True, confDb)
        Else
            db = CommonLibrary.Database.GetInstance(False, confDb)
        End If
        ' The configuration is read back from the chosen database instance.
        confDb = db.GetConfig(False)

        Dim sessione As String = bai.bH

        Dim docum As New Document
        Dim parr As Paragraph
        Dim tablee As Table
        Dim rig As Row

        ' Narrower margins than the other reports, 20 points left and 30 right, in landscape, to
        ' fit nine columns.
        Dim sez As Section = docum.AddSection
        sez.PageSetup.LeftMargin = 20
        sez.PageSetup.RightMargin = 30
        sez.PageSetup.PageFormat = PageFormat.A4
        sez.PageSetup.Orientation = Orientation.Landscape
        sez.PageSetup.HorizontalPageBreak = True
        sez.PageSetup.StartingNumber = 1
        sez.PageSetup.TopMargin = 125

        ' The computer filter is used for the header's filter line only when it is non-empty.
        sessione = FormServer.computer
        tablee = New Table
        tablee = sez.AddTable

        tablee.BottomPadding = 0
        tablee.LeftPadding = 0
        tablee.RightPadding = 0
        tablee.TopPadding = 0

        Dim col As Column

        ' Nine columns with widths from fixed strings. The last column is centred for the approval
        ' value.
        col = tablee.AddColumn(bai.bU)
        col.Format.Alignment = ParagraphAlignment.Left
        col.Format.Borders.Width = 0.5

        col = tablee.AddColumn(bai.bu)
        col.Format.Alignment = ParagraphAlignment.Left
        col.Format.Borders.Width = 0.5

        col = tablee.AddColumn(bai.gl)
        col.Format.Alignment = ParagraphAlignment.Left
        col.Format.Borders.Width = 0.5

        col = tablee.AddColumn(bai.bt)
        col.Format.Alignment = ParagraphAlignment.Left
        col.Format.Borders.Width = 0.5

        col = tablee.AddColumn(bai.fr)
        col.Format.Alignment = ParagraphAlignment.Left
        col.Format.Borders.Width = 0.5

        col = tablee.AddColumn(bai.Cb)
        col.Format.Alignment = ParagraphAlignment.Left
        col.Format.Borders.Width = 0.5

        col = tablee.AddColumn(bai.gM)
        col.Format.Alignment = ParagraphAlignment.Left
        col.Format.Borders.Width = 0.5
        col.Format.Borders.Width = 0.5

        col = tablee.AddColumn(bai.bU)
        col.Format.Alignment = ParagraphAlignment.Left
        col.Format.Borders.Width = 0.5

        ' The final approval column's alignment is set twice. The later Center setting is the one
        ' that applies.
        col = tablee.AddColumn(bai.gm)
        col.Format.Alignment = ParagraphAlignment.Left
        col.Format.Borders.Width = 0.5
        col.Format.Alignment = ParagraphAlignment.Center

        rig = tablee.AddRow
        rig.HeadingFormat = True
        rig.Format.Font.Size = 7.5
        rig.Shading.Color = Colors.LightSkyBlue

        ' Header texts by index for the nine columns.
        For j = 0 To 8

            Select Case j
                Case 0
                    rig.Cells(j).AddParagraph().AddFormattedText(bai.eE, TextFormat.Bold)
                Case 1
                    rig.Cells(j).AddParagraph().AddFormattedText(bai.Bz, TextFormat.Bold)
                Case 2
                    rig.Cells(j).AddParagraph().AddFormattedText(bai.ek, TextFormat.Bold)
                Case 3
                    rig.Cells(j).AddParagraph().AddFormattedText(bai.eL, TextFormat.Bold)
                Case 4
                    rig.Cells(j).AddParagraph().AddFormattedText(bai.ce, TextFormat.Bold)
                Case 5
                    rig.Cells(j).AddParagraph().AddFormattedText(bai.em, TextFormat.Bold)
                Case 6
                    rig.Cells(j).AddParagraph().AddFormattedText(bai.eO, TextFormat.Bold)
                Case 7
                    rig.Cells(j).AddParagraph().AddFormattedText(bai.eH, TextFormat.Bold)
                Case 8
                    rig.Cells(j).AddParagraph().AddFormattedText(bai.Fc, TextFormat.Bold)
            End Select

        Next

        ' One row per computer, in list order.
        For Each sof As CommonLibrary.ITAssetTool.DataType.Computer In FormServer.PopulatedComputers
            rig = tablee.AddRow

            For j = 0 To 8

                rig.Format.Font.Size = 7.5

                Select Case j

                    Case 0
                        ' The computer name is printed in full, with no truncation.
                        rig.Cells(j).AddParagraph().AddFormattedText(sof.ComputerName)

                    Case 1
                        ' Manufacturer text longer than 25 characters is cut to 25, with a fixed
                        ' marker added. A 32-character name shows its first 25 characters plus the
                        ' marker.
                        If sof.Manufacturer.Length > 25 Then
                            rig.Cells(j).AddParagraph().AddFormattedText(Left(sof.Manufacturer, 25) + bai.CE)
                        Else
                            rig.Cells(j).AddParagraph().AddFormattedText(sof.Manufacturer)
                        End If

                    Case 2
                        ' Model text longer than 30 characters is cut to 30, with the same marker
                        ' added.
                        If sof.Model.Length > 30 Then
                            rig.Cells(j).AddParagraph().AddFormattedText(Left(sof.Model, 30) + bai.CE)
                        Else
                            rig.Cells(j).AddParagraph().AddFormattedText(sof.Model)
                        End If

                    Case 3

                        rig.Cells(j).AddParagraph().AddFormattedText(sof.SystemType)

                    Case 4

                        Dim PhysicalMemory As String
                        ' PhisycalMemory is converted to a String implicitly, and its cell is
                        ' right-aligned so the values line up.
                        PhysicalMemory = sof.PhisycalMemory

                        rig.Cells(j).Format.Alignment = ParagraphAlignment.Right
                        rig.Cells(j).AddParagraph().AddFormattedText(PhysicalMemory.ToString)

                    Case 5
                        ' Antivirus text longer than 30 characters is cut to 30, with a different
                        ' fixed marker added.
                        If sof.Antivirus.Length > 30 Then
                            rig.Cells(j).AddParagraph().AddFormattedText(Left(sof.Antivirus, 30) + bai.gN)
                        Else
                            rig.Cells(j).AddParagraph().AddFormattedText(sof.Antivirus)
                        End If

                    Case 6

                        rig.Cells(j).AddParagraph().AddFormattedText(sof.Office)

                    Case 7
                        ' Only the first 10 characters of PcDate's text are passed to
                        ' EpochToDateTime. A 13-character value keeps its first 10, and a text
                        ' shorter than 10 characters makes Substring throw
                        ' ArgumentOutOfRangeException, which stops the report.
                        Dim Data As String = CStr(ManagementDate.EpochToDateTime(sof.PcDate.ToString.Substring(0, 10)))
                        rig.Cells(j).AddParagraph().AddFormattedText(Data)

                    Case 8

                        ' One database call per computer asks whether it is fully approved. The
                        ' Boolean prints as True or False.
                        Dim approved As Boolean = db.GetIfCompletlyApproved(sof)

                        rig.Cells(j).AddParagraph().AddFormattedText(approved.ToString())

                End Select
            Next
        Next

        ' The usual page-number footer.
        parr = New Paragraph
        parr.Format.Font.Size = 7
        parr.Format.Alignment = ParagraphAlignment.Right
        parr.AddText(bai.Ce)
        parr.AddPageField()
        parr.AddText(bai.CF)
        parr.AddNumPagesField()
        sez.Footers.Primary.Add(parr)

        Dim logoCode As New Paragraph
        logoCode.Format.Alignment = ParagraphAlignment.Left

        Dim LogoImage = logoCode.AddImage(logo)
        LogoImage.Width = Unit.FromMillimeter(40)

        Dim paragraph As New Paragraph
        paragraph.Format.Alignment = ParagraphAlignment.Center
        paragraph.Format.Font.Size = 12


        paragraph.AddFormattedText(bai.gn, TextFormat.Bold)

        Dim parrrr As New Paragraph

        parrrr.Format.Alignment = ParagraphAlignment.Right
        parrrr.Format.Font.Size = 7
        Dim oggi As String = bai.CG & CStr(Now.Date)
        parrrr.AddFormattedText(oggi)

        Dim logoTitle As New Paragraph
        logoTitle.Format.Alignment = ParagraphAlignment.Left


        sez.Headers.Primary.Add(parrrr)
        sez.Headers.Primary.Add(logoCode)
        sez.Headers.Primary.Add(paragraph)

        ' The filter text is added only when the computer filter is non-empty. The filter
        ' paragraph is still added to the header either way.
        If sessione.Length > 0 Then
            logoTitle.AddFormattedText(bai.Ge + sessione)
        End If

        sez.Headers.Primary.Add(logoTitle)

        Dim pdfRenderer As New PdfDocumentRenderer
        pdfRenderer.Document = docum
        pdfRenderer.RenderDocument()

        ' This report's prefix followed by the usual zero-padded date and time digits.
        Dim filename As String = bai.gO & DateTime.Now.ToString("ddMMyyyy") & bai.CH & DateTime.Now.ToString("HHmmss") & bai.Ch

        Dim percorso As String = Application.StartupPath & bai.CI & filename
        pdfRenderer.PdfDocument.Save(percorso)

        ' After saving, the calling thread is blocked for one second before the file is opened
        ' with its associated program.
        Threading.Thread.Sleep(1000)
        Process.Start(percorso)

    End Sub

End Class
