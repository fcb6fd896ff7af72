' Shows one row per computer for a selected software and lets the user flip each computer's
' approval flag, writing the change to the database and adjusting the counters shown in
' FormServer.ReportDataGrid2. The three Populating methods are called once per computer: each
' counts status records to set the checkbox, adds a row only when the computer name is not yet
' listed, appends the computer to InternalPCReportList and records the software id in
' id_software_. OnCellMouseDown (a click on the approval cell) and ChangeApproved then read
' id_software_ and InternalPCReportList. Both walk that list with a row counter, so the i-th list
' entry is expected to match the i-th grid row. ClearReportPCSoftware empties rows and list
' together to keep them aligned.
Imports System.Net.Sockets
Imports CommonLibrary
Imports CommonLibrary.ITAssetTool.DataType

''' <summary>
''' Grid of computers for one software at a time; the column layout is built at runtime when a
''' parent is assigned, not in the designer.
''' </summary>
Public Class ReportPCDataGrid
    Inherits DataGridView
    ''' <summary>
    ''' DataGridView1 is only created and wrapped in BeginInit/EndInit; the columns below are added
    ''' to this grid itself.
    ''' </summary>
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents ComputerName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents User As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Manufacturer As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Model As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Bracketed because Date is a Visual Basic keyword.
    ''' </summary>
    Friend WithEvents [Date] As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Checkbox column at index 5 in the six-column layout. When the grid has seven columns, the
    ''' handlers treat the approval cell as index 6 and read it as 5 + differenza.
    ''' </summary>
    Friend WithEvents Approved As System.Windows.Forms.DataGridViewCheckBoxColumn

    ''' <summary>
    ''' Software id passed to the most recent Populating call. It is overwritten on every call even
    ''' when no row is added, and the approval handlers change approval for this id on every listed
    ''' computer.
    ''' </summary>
    Private id_software_ As String
    ''' <summary>
    ''' Computers passed to the Populating methods, kept without duplicates via List.Contains. The
    ''' approval loops index Rows with the same counter they use to walk this list.
    ''' </summary>
    Private InternalPCReportList As New List(Of Computer)

    ''' <summary>
    ''' Copied from ReportDataGrid.columselected only when that value maps to 3, 4 or 5. Any other
    ''' value leaves the previous one, starting at 0. It picks which counter cell of ReportDataGrid2
    ''' is adjusted after an approval change.
    ''' </summary>
    Private colonna As Integer = 0

    Private Const ApprovedColumnIndex As Integer = 5
    Private Const CurrentlyInstallColumnIndex As Integer = 3
    Private Const NewInstallColumnIndex As Integer = 4
    Private Const RemovedColumnIndex As Integer = 5

    Private db As CommonLibrary.Database
    Private config As ZALVAVIAConfig

    Public Shared last_string_pc_software As String = ""

    ''' <summary>
    ''' Creates the six columns in the order ComputerName, User, Manufacturer, Model, Date,
    ''' Approved. The rest of the class reads cells 0 to 3 by position, so this order must stay
    ''' fixed.
    ''' </summary>
    Public Sub inizializza_PCDatagrid()

        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.ComputerName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.User = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Manufacturer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Model = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Date = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Approved = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        ' Adding the columns to Me rather than to DataGridView1 gives this grid its Cells(0..5)
        ' layout.
        Me.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ComputerName, Me.User, Me.Manufacturer, Me.Model, Me.Date, Me.Approved})
        Me.Location = New System.Drawing.Point(12, 12)
        Me.Name = baa.bai.Hf
        Me.Size = New System.Drawing.Size(240, 150)
        Me.TabIndex = 0
        '
        'ComputerName
        '
        Me.ComputerName.HeaderText = baa.bai.eE
        ' Each column's Name equals its header value, and OnCellMouseDown compares Columns(c).Name
        ' against these same baa.bai values to decide what a click does.
        Me.ComputerName.Name = baa.bai.eE
        '
        'User
        '
        Me.User.HeaderText = baa.bai.cm
        Me.User.Name = baa.bai.cm
        '
        'Manufacturer
        '
        Me.Manufacturer.HeaderText = baa.bai.Bz
        Me.Manufacturer.Name = baa.bai.Bz
        '
        'Model
        '
        Me.Model.HeaderText = baa.bai.ek
        Me.Model.Name = baa.bai.ek
        '
        'Date
        '
        Me.Date.HeaderText = baa.bai.eH
        Me.Date.Name = baa.bai.eH
        '
        'Approved
        '
        Me.Approved.HeaderText = baa.bai.Fc
        Me.Approved.Name = baa.bai.Fc
        '
        'ReportPCDataGrid
        '
        Me.RowsDefaultCellStyle.BackColor = System.Drawing.Color.Azure
        Me.AlternatingRowsDefaultCellStyle.BackColor = System.Drawing.Color.White
        Me.RowsDefaultCellStyle.SelectionBackColor = System.Drawing.Color.SkyBlue
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout()
        Me.PerformLayout()

    End Sub

    ''' <summary>
    ''' Runs whenever the control gets a new parent. Outside design mode each call creates and adds
    ''' a fresh set of six columns.
    ''' </summary>
    Protected Overrides Sub OnParentChanged(e As System.EventArgs)

        MyBase.OnParentChanged(e)

        If Not Me.DesignMode Then
            inizializza_PCDatagrid()
        End If
    End Sub

    ''' <summary>
    ''' Adds a row for one computer, keyed by software name. It builds the status filter with
    ''' baa.bai.HG and no closing baa.bai.bb, and takes the first scan date from
    ''' db.GetFirstScanDateT.
    ''' </summary>
    Public Sub PopulatingReportPCSoftwareT(ByVal computer As Computer, ByVal SoftwareName As String, ByVal variante As String)

        ' db and config are taken from FormServer.Instance on every call, so the approval handlers
        ' later use whatever instance was current at the last populate or click.
        config = FormServer.Instance.config
        db = FormServer.Instance.db

        Dim approvato As Boolean = False

        Dim variazione As String = Nothing

        ' Only when ReportDataGrid.columselected is 5 is baa.bai.ao inserted before the software
        ' name. Otherwise variazione stays Nothing, which concatenates as an empty string.
        If ReportDataGrid.columselected = 5 Then
            variazione = baa.bai.ao
        End If

        Dim string_status_register_to_check As String = baa.bai.Ga & computer.Id & baa.bai.HG & variazione & SoftwareName

        ' The record count is converted to Boolean on assignment: 0 gives False and any other
        ' count, for example 2, gives True.
        approvato = db.GetCount(baa.bai.Gb, string_status_register_to_check)

        ' A computer with no matching status record shows an unticked checkbox. One or more
        ' matches show it ticked.
        If approvato = 0 Then
            approvato = False
        Else
            approvato = True
        End If

        Dim username As String = db.Get_Last_User_Used_a_Computer(computer.Id)
        ' The first scan date comes back as an epoch string and is converted below.
        Dim firstscandateString As String = db.GetFirstScanDateT(computer.Id, SoftwareName)

        Dim firstscandate As DateTime
        ' If conversion throws, the exception is swallowed and firstscandate keeps
        ' DateTime.MinValue. The row is still added with that date.
        Try
            firstscandate = ManagementDate.EpochToDateTime(firstscandateString)
        Catch ex As Exception

        End Try

        Dim trovato As Boolean = False
        ' Linear scan of every row comparing column 0 with the computer name. A second computer
        ' with the same name gets no new row.
        For Each Riga As DataGridViewRow In Rows

            If Riga.Cells(0).Value = computer.ComputerName Then
                trovato = True

            End If

        Next

        If trovato = False Then
            ' Values go in column order: name, last user, manufacturer, model, first scan date,
            ' approval flag.
            Call Rows.Add(computer.ComputerName, username, computer.Manufacturer, computer.Model, firstscandate, approvato)
        End If

        id_software_ = SoftwareName
        ' The computer can be added to the list even when its row was skipped as a duplicate name,
        ' as long as List.Contains does not find it.
        If Not InternalPCReportList.Contains(computer) Then
            InternalPCReportList.Add(computer)
        End If

    End Sub

    ''' <summary>
    ''' Same flow as PopulatingReportPCSoftware T, keyed by software id. The status filter uses
    ''' baa.bai.Hh and ends with baa.bai.bb, and the scan date comes from db.GetFirstScanDate. After
    ''' adding the row it also calls db.GetTabVar and db.GetSoftware.
    ''' </summary>
    Public Sub PopulatingReportPCSoftware(ByVal computer As Computer, ByVal id_software As String, ByVal variante As String)

        config = FormServer.Instance.config
        db = FormServer.Instance.db


        Dim approvato As Boolean = False

        Dim variazione As String = Nothing

        ' baa.bai.ao goes into the filter only when ReportDataGrid.columselected is 5. Otherwise
        ' the Nothing value adds nothing to the string.
        If ReportDataGrid.columselected = 5 Then
            variazione = baa.bai.ao
        End If

        Dim string_status_register_to_check As String = baa.bai.Ga & computer.Id & baa.bai.Hh & variazione & id_software & baa.bai.bb

        ' A nonzero count becomes True, and zero becomes False.
        approvato = db.GetCount(baa.bai.Gb, string_status_register_to_check)

        If approvato = 0 Then
            approvato = False
        Else
            approvato = True
        End If

        Dim username As String = db.Get_Last_User_Used_a_Computer(computer.Id)

        Dim firstscandateString As String = db.GetFirstScanDate(computer.Id, id_software)

        Dim firstscandate As DateTime
        ' Unparseable dates leave DateTime.MinValue in the row.
        Try
            firstscandate = ManagementDate.EpochToDateTime(firstscandateString)
        Catch ex As Exception

        End Try

        Dim trovato As Boolean = False
        For Each Riga As DataGridViewRow In Rows

            If Riga.Cells(0).Value = computer.ComputerName Then
                trovato = True

            End If

        Next

        ' Rows are added only for names not already shown in column 0.
        If trovato = False Then
            Call Rows.Add(computer.ComputerName, username, computer.Manufacturer, computer.Model, firstscandate, approvato)
        End If

        db.GetTabVar(baa.bai.fP, baa.bai.fp, Nothing, Nothing, baa.bai.bH)
        id_software_ = id_software

        db.GetSoftware(baa.bai.HI & id_software & baa.bai.bb, Nothing, Nothing, False)


        If Not InternalPCReportList.Contains(computer) Then
            InternalPCReportList.Add(computer)
        End If

    End Sub

    ''' <summary>
    ''' Variant of PopulatingReportPCSoftware that puts VersionSoftware between model and date and
    ''' reads the date with GetFirstScanDateT. Its Rows.Add passes seven values, matching the
    ''' seven-column layout the handlers detect with Columns.Count = 7.
    ''' </summary>
    Public Sub PopulatingReportPCSoftwareADV(ByVal computer As Computer, ByVal id_software As String, ByVal variante As String, ByVal VersionSoftware As String)

        config = FormServer.Instance.config
        db = FormServer.Instance.db


        Dim approvato As Boolean = False

        Dim variazione As String = Nothing

        ' The same rule applies: baa.bai.ao is inserted into the filter only for columselected 5.
        If ReportDataGrid.columselected = 5 Then
            variazione = baa.bai.ao
        End If

        Dim string_status_register_to_check As String = baa.bai.Ga & computer.Id & baa.bai.Hh & variazione & id_software & baa.bai.bb

        approvato = db.GetCount(baa.bai.Gb, string_status_register_to_check)

        If approvato = 0 Then
            approvato = False
        Else
            approvato = True
        End If

        Dim username As String = db.Get_Last_User_Used_a_Computer(computer.Id)

        Dim firstscandateString As String = db.GetFirstScanDateT(computer.Id, id_software)

        Dim firstscandate As DateTime
        ' On a conversion failure the date cell receives DateTime.MinValue.
        Try
            firstscandate = ManagementDate.EpochToDateTime(firstscandateString)
        Catch ex As Exception

        End Try

        Dim trovato As Boolean = False
        For Each Riga As DataGridViewRow In Rows

            If Riga.Cells(0).Value = computer.ComputerName Then
                trovato = True

            End If

        Next

        If trovato = False Then
            ' A Nothing version is passed through unchanged. A version containing baa.bai.Hi or
            ' baa.bai.HJ is replaced by baa.bai.ao before display.
            If Not IsNothing(VersionSoftware) Then
                If VersionSoftware.Contains(baa.bai.Hi) OrElse VersionSoftware.Contains(baa.bai.HJ) Then
                    VersionSoftware = baa.bai.ao
                End If
            End If
            Call Rows.Add(computer.ComputerName, username, computer.Manufacturer, computer.Model, VersionSoftware, firstscandate, approvato)
        End If

        db.GetTabVar(baa.bai.fP, baa.bai.fp, Nothing, Nothing, baa.bai.bH)
        id_software_ = id_software

        db.GetSoftware(baa.bai.HI & id_software & baa.bai.bb, Nothing, Nothing, False)


        If Not InternalPCReportList.Contains(computer) Then
            InternalPCReportList.Add(computer)
        End If

    End Sub

    ''' <summary>
    ''' Rows and InternalPCReportList are cleared together. Clearing only one would break the index
    ''' pairing the approval loops depend on.
    ''' </summary>
    Public Sub ClearReportPCSoftware()
        Rows.Clear()
        InternalPCReportList.Clear()
    End Sub

    ''' <summary>
    ''' Starts an asynchronous connect and waits at most half a second. A timeout returns False
    ''' without calling EndConnect. A refused connection raises SocketException from EndConnect and
    ''' also returns False. Any other exception type propagates to the caller. The Finally block
    ''' closes the client on every path.
    ''' </summary>
    Private Function IsPortOpen(ByVal Host As String, ByVal PortNumber As Integer) As Boolean
        Dim client As New TcpClient
        Try
            Dim ar As IAsyncResult = client.BeginConnect(Host, PortNumber, Nothing, Nothing)
            ' The wait blocks the caller; here that is the mouse-down handler on the UI thread, so
            ' each probe can delay the click by up to 0.5 seconds.
            If Not ar.AsyncWaitHandle.WaitOne(TimeSpan.FromSeconds(0.5)) Then
                Return False
            End If
            client.EndConnect(ar)
            Return True
        Catch ex As SocketException
            Return False
        Finally
            If client IsNot Nothing Then
                client.Close()
            End If
        End Try
    End Function

    ''' <summary>
    ''' Handles a mouse-down on a data row. It first rejects the role held in baa.bai.dH, then
    ''' selects the row and sets the two ContextMenuReportSW items from the computer's uninstall
    ''' string and network reachability. A click on the approval column flips approval, in bulk or
    ''' for one computer. Otherwise, when Button3 is enabled, a Ctrl+click appends a filter clause
    ''' to FormServer.TextBox2.
    ''' </summary>
    Protected Overrides Sub OnCellMouseDown(ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs)

        MyBase.OnCellMouseDown(e)

        ' RowIndex is -1 for header clicks, which are ignored. And evaluates both operands, which
        ' is harmless here.
        If Me.RowCount > 0 And e.RowIndex >= 0 Then
            ' When the decrypted login role equals baa.bai.dH, the user only gets a message box
            ' and nothing is selected or changed.
            If FormServer.AES.AES_Decrypt(LoginForm.role, FormServer.pippa) = baa.bai.dH Then
                MsgBox(baa.bai.FC, MsgBoxStyle.OkOnly, baa.bai.dI)
                Exit Sub
            End If

            Dim indice As Integer = e.RowIndex

            Rows(e.RowIndex).Selected = True


            Dim nomecomputer As String = Rows(indice).Cells(0).Value

            config = FormServer.Instance.config
            db = FormServer.Instance.db
            Dim string_status_register As String

            Dim differenza As Integer = 0

            ' A seven-column grid (the ADV layout) sets differenza to 1, shifting the approval
            ' cell from index 5 to 6.
            If Columns.Count = 7 Then
                differenza = 1
            End If

            ' Any exception in this block is swallowed and the click continues. If the failure
            ' happens after both menu items were disabled, they stay disabled.
            Try
                ' PC_TO_Uninstall is rebuilt on each click. It receives the computer only when the
                ' name lookup returns exactly one match; with zero or several matches it stays
                ' empty and the menu items stay off.
                FormServer.Instance.PC_TO_Uninstall.Clear()

                Dim retrpc As Computer() = db.GetComputer(baa.bai.bB & Replace(nomecomputer, "'", "''") & baa.bai.bb, True)
                If retrpc.Length = 1 Then
                    FormServer.PC_TO_Uninstall.Add(retrpc(0))
                End If

                ' Both items start disabled and are switched on only by the checks in the loop
                ' below.
                FormServer.Instance.ContextMenuReportSW.Items(0).Enabled = False
                FormServer.Instance.ContextMenuReportSW.Items(1).Enabled = False

                If FormServer.Instance.PC_TO_Uninstall.Count = 1 Then

                    ' The software is matched by name, version and vendor from ReportDataGrid2,
                    ' with single quotes doubled for the SQL literal. fullsw(0) needs at least one
                    ' match; otherwise the IndexOutOfRangeException is caught by the surrounding
                    ' Try.
                    Dim fullsw As Software() = db.GetSoftware(baa.bai.Hj & Replace(FormServer.Instance.ReportDataGrid2.SoftwareSelected, "'", "''") & baa.bai.HK & Replace(FormServer.Instance.ReportDataGrid2.VersioneSelected, "'", "''") & baa.bai.Hk & Replace(FormServer.Instance.ReportDataGrid2.VendorSelected, "'", "''") & baa.bai.bb, Nothing, Nothing, False)
                    Dim uninst As Uninstall = Nothing

                    For Each riga As Computer In FormServer.Instance.PC_TO_Uninstall

                        uninst = db.GetUninstallString(riga, fullsw(0).Id_Software, True)
                        If Not uninst Is Nothing Then
                            Dim utente As String = db.Get_Last_User_Used_a_Computer(riga.Id)

                            Dim userRecords As ZALVAVIAUser()

                            ' The user filter ends with baa.bai.Hl on non-MSSQL databases and with
                            ' baa.bai.bb on MSSQL.
                            If db.GetIsMSSQL = False Then

                                userRecords = db.GetUser(baa.bai.HL & Replace(utente, "'", "''") & baa.bai.Hl, Nothing, Nothing, Nothing)
                            Else
                                userRecords = db.GetUser(baa.bai.HL & Replace(utente, "'", "''") & baa.bai.bb, Nothing, Nothing, Nothing)
                            End If

                            ' The first user record's IP is probed on port baa.bai.HM. A reachable
                            ' host enables item 1, and item 0 also needs an uninstall string
                            ' containing baa.bai.HJ.
                            If IsPortOpen(userRecords(0).IP, baa.bai.HM) = True Then
                                If uninst.Uninstallation_String.ToString.Contains(baa.bai.HJ) Then
                                    FormServer.Instance.ContextMenuReportSW.Items(0).Enabled = True
                                End If
                                FormServer.Instance.ContextMenuReportSW.Items(1).Enabled = True

                            End If

                        End If

                    Next

                End If

            Catch ex As Exception


            End Try

            Dim username As String = CType(Rows(indice).Cells(1).Value, String)
            Dim produttore As String = CType(Rows(indice).Cells(2).Value, String)
            Dim modello As String = CType(Rows(indice).Cells(3).Value, String)

            ' Clicks on the row header (ColumnIndex -1) end here, after the menu state has already
            ' been updated.
            If e.ColumnIndex < 0 Then
                Exit Sub
            End If

            ' This is the cell's value before this handler changes anything, and it decides
            ' whether the action approves or unapproves.
            Dim old_status As Object = Rows(e.RowIndex).Cells(e.ColumnIndex).Value

            Dim c As Integer = e.ColumnIndex

            Dim column_name As String = Me.Columns(c).Name

            ' Software is matched on cells 0 and 2 of ReportDataGrid2's current row.
            ' ReportDataGrid2 must have a current row, because this line is outside any Try.
            Dim fullsw1 As Software() = db.GetSoftware(baa.bai.Hj & Replace(FormServer.Instance.ReportDataGrid2.Rows(FormServer.Instance.ReportDataGrid2.CurrentRow.Index).Cells(0).Value, "'", "''") & baa.bai.Hm & Replace(FormServer.Instance.ReportDataGrid2.Rows(FormServer.Instance.ReportDataGrid2.CurrentRow.Index).Cells(2).Value, "'", "''") & baa.bai.bb, Nothing, Nothing, False)

            ' colonna keeps its previous value when columselected is not 3, 4 or 5.
            If ReportDataGrid.columselected = 5 Then
                colonna = 5
            End If
            If ReportDataGrid.columselected = 4 Then
                colonna = 4
            End If
            If ReportDataGrid.columselected = 3 Then
                colonna = 3
            End If

            If column_name = baa.bai.Fc Then

                ' CurrentCellAddress.Y is the row index of ReportDataGrid2's current cell, and it
                ' selects the counter row to adjust.
                Dim rigaNomeSoftware1 As Integer = FormServer.ReportDataGrid2.CurrentCellAddress.Y

                ' With CheckBox3 checked the change applies to every listed computer after a
                ' Yes/No confirmation. Otherwise it applies only to the clicked row.
                If FormServer.Instance.CheckBox3.Checked = True Then

                    Dim stato As String = Nothing

                    ' An empty (Nothing) cell compares equal to False in Visual Basic. An unset
                    ' checkbox therefore counts as unticked and yields baa.bai.HC, the approve
                    ' direction.
                    If old_status = False Then
                        stato = baa.bai.HC
                    Else
                        stato = baa.bai.Hc
                    End If

                    If InternalPCReportList.Count >= 1 Then

                        ' Answering No changes nothing; control falls through to the end of the
                        ' handler.
                        If MsgBox(baa.bai.HN & stato & baa.bai.Fe, MsgBoxStyle.YesNo, baa.bai.FF) = MsgBoxResult.Yes Then
                            Cursor.Current = Cursors.WaitCursor

                            Dim i3 As Integer = 0
                            Dim differenza1 As Integer = 0

                            ' i3 advances once per list entry and indexes Rows in step. Each row's
                            ' computer is fetched by name, and only when its first result has the
                            ' list entry's Id is approval written: 0 for baa.bai.Hc, 1 for
                            ' baa.bai.HC. The last argument is True only when columselected is 5.
                            For Each comp_inst As Computer In InternalPCReportList


                                ' rc(0) requires that the row's name still finds at least one
                                ' computer. Only the first match is compared.
                                Dim rc As Computer() = db.GetComputer(baa.bai.Hn & Replace(Rows(i3).Cells(0).Value.ToString, "'", "''") & baa.bai.bb, True)

                                If comp_inst.Id = rc(0).Id Then


                                    If ReportDataGrid.columselected = 5 Then
                                        If stato = baa.bai.Hc Then
                                            db.ChangeApprovedSoftware(comp_inst, id_software_, 0, True)
                                        End If
                                        If stato = baa.bai.HC Then
                                            db.ChangeApprovedSoftware(comp_inst, id_software_, 1, True)
                                        End If
                                        FormServer.force_update = True

                                    Else


                                        If stato = baa.bai.Hc Then

                                            db.ChangeApprovedSoftware(comp_inst, id_software_, 0, False)

                                        End If
                                        If stato = baa.bai.HC Then

                                            db.ChangeApprovedSoftware(comp_inst, id_software_, 1, False)

                                        End If
                                        FormServer.force_update = True

                                    End If

                                End If

                                ' UpdateTabVar runs once per listed computer, using
                                ' ReportDataGrid2's counter cells as they stand before the
                                ' adjustments made after the loop. With columselected 5 it joins
                                ' cells 3 and 4; otherwise cells 3 and 5.
                                If ReportDataGrid.columselected = 5 Then
                                    If fullsw1.Length > 0 Then

                                        db.UpdateTabVar(baa.bai.ft, fullsw1(0).Id_Software, FormServer.ReportDataGrid2.Rows(rigaNomeSoftware1).Cells(3).Value & baa.bai.HO & FormServer.ReportDataGrid2.Rows(rigaNomeSoftware1).Cells(4).Value & baa.bai.Ho, baa.bai.bH)

                                    End If
                                Else
                                    If fullsw1.Length > 0 Then

                                        db.UpdateTabVar(baa.bai.ft, fullsw1(0).Id_Software, FormServer.ReportDataGrid2.Rows(rigaNomeSoftware1).Cells(3).Value & baa.bai.HP & FormServer.ReportDataGrid2.Rows(rigaNomeSoftware1).Cells(5).Value, baa.bai.bH)

                                    End If
                                End If

                                ' differenza1 counts only checkboxes that actually change.
                                ' Example: rows True, False, True being unapproved give
                                ' differenza1 = 2.
                                If stato = baa.bai.Hc Then
                                    If Rows(i3).Cells(5 + differenza).Value <> False Then
                                        differenza1 += 1
                                    End If

                                    Rows(i3).Cells(5 + differenza).Value = False
                                    FormServer.force_update = True
                                Else
                                    If Rows(i3).Cells(5 + differenza).Value <> True Then
                                        differenza1 += 1
                                    End If

                                    Rows(i3).Cells(5 + differenza).Value = True
                                    FormServer.force_update = True

                                End If

                                i3 += 1

                            Next

                            string_status_register = baa.bai.bB & Replace(nomecomputer, "'", "''") & baa.bai.Hp & Replace(produttore, "'", "''") & baa.bai.HQ & Replace(modello, "'", "''") & baa.bai.bb
                            db.GetComputer(string_status_register, True)

                            ' i4 ends as the index of the first non-new ReportDataGrid2 row
                            ' matching name (cell 0), version (cell 2) and vendor (cell 1). With
                            ' no match it equals the number of non-new rows.
                            Dim i4 As Integer = 0
                            Dim n As String = FormServer.ReportDataGrid2.NomeSoftware
                            Dim v As String = FormServer.ReportDataGrid2.VersioneSoftware
                            Dim va As String = FormServer.ReportDataGrid2.VendorSoftware

                            For Each rigsw As DataGridViewRow In FormServer.ReportDataGrid2.Rows
                                If rigsw.IsNewRow = False Then
                                    If n = rigsw.Cells(0).Value AndAlso v = rigsw.Cells(2).Value AndAlso va = rigsw.Cells(1).Value Then
                                        Exit For
                                    Else : i4 += 1
                                    End If
                                End If
                            Next

                            '0 nome software
                            '1 vendor software
                            '2 versione software


                            If colonna = 4 Then

                                ' Rows(i3 - 1) is the last processed row. Every processed row was
                                ' set to the same value, so it shows the direction of the change.
                                ' Approving subtracts differenza1 from cell 4, clamped at 0: for
                                ' example 5 minus 2 gives 3. Unapproving adds it. Cells 3, 4 and 5
                                ' are then stored, joined by baa.bai.HO.
                                If Rows(i3 - 1).Cells(5 + differenza).Value = True Then

                                    FormServer.ReportDataGrid2.Rows(rigaNomeSoftware1).Cells(colonna).Value = CInt(FormServer.ReportDataGrid2.Rows(rigaNomeSoftware1).Cells(colonna).Value) - differenza1

                                    If FormServer.ReportDataGrid2.Rows(rigaNomeSoftware1).Cells(4).Value < 0 Then
                                        FormServer.ReportDataGrid2.Rows(rigaNomeSoftware1).Cells(4).Value = 0
                                    End If

                                    If fullsw1.Length > 0 Then
                                        db.UpdateTabVar(baa.bai.ft, fullsw1(0).Id_Software, FormServer.ReportDataGrid2.Rows(rigaNomeSoftware1).Cells(3).Value & baa.bai.HO & FormServer.ReportDataGrid2.Rows(rigaNomeSoftware1).Cells(4).Value & baa.bai.HO & FormServer.ReportDataGrid2.Rows(rigaNomeSoftware1).Cells(5).Value, baa.bai.bH)
                                    End If

                                Else

                                    FormServer.ReportDataGrid2.Rows(rigaNomeSoftware1).Cells(colonna).Value = CInt(FormServer.ReportDataGrid2.Rows(rigaNomeSoftware1).Cells(colonna).Value) + differenza1

                                    If fullsw1.Length > 0 Then
                                        db.UpdateTabVar(baa.bai.ft, fullsw1(0).Id_Software, FormServer.Instance.ReportDataGrid2.Rows(rigaNomeSoftware1).Cells(3).Value & baa.bai.HO & FormServer.ReportDataGrid2.Rows(rigaNomeSoftware1).Cells(4).Value & baa.bai.HO & FormServer.ReportDataGrid2.Rows(rigaNomeSoftware1).Cells(5).Value, baa.bai.bH)
                                    End If

                                End If
                            End If

                            ' For colonna 3 the counter lives in cell 4 (colonna + 1), and no
                            ' TabVar write follows.
                            If colonna = 3 Then

                                If Rows(i3 - 1).Cells(5 + differenza).Value = True Then

                                    FormServer.ReportDataGrid2.Rows(rigaNomeSoftware1).Cells(colonna + 1).Value = CInt(FormServer.ReportDataGrid2.Rows(rigaNomeSoftware1).Cells(colonna + 1).Value) - differenza1

                                    If FormServer.ReportDataGrid2.Rows(rigaNomeSoftware1).Cells(colonna + 1).Value < 0 Then
                                        FormServer.ReportDataGrid2.Rows(rigaNomeSoftware1).Cells(colonna + 1).Value = 0
                                    End If

                                Else


                                    FormServer.ReportDataGrid2.Rows(rigaNomeSoftware1).Cells(colonna + 1).Value = CInt(FormServer.ReportDataGrid2.Rows(rigaNomeSoftware1).Cells(colonna + 1).Value) + differenza1

                                End If

                            End If

                            ' For colonna 5, cell 5 is adjusted with the same rule (subtract on
                            ' approve, clamp at 0, add on unapprove), then cells 3 to 5 are
                            ' stored.
                            If colonna = 5 Then


                                If Rows(i3 - 1).Cells(5 + differenza).Value = True Then

                                    FormServer.ReportDataGrid2.Rows(rigaNomeSoftware1).Cells(colonna).Value = CInt(FormServer.ReportDataGrid2.Rows(rigaNomeSoftware1).Cells(colonna).Value) - differenza1

                                    If FormServer.ReportDataGrid2.Rows(rigaNomeSoftware1).Cells(colonna).Value < 0 Then
                                        FormServer.ReportDataGrid2.Rows(rigaNomeSoftware1).Cells(colonna).Value = 0
                                    End If

                                    If fullsw1.Length > 0 Then
                                        db.UpdateTabVar(baa.bai.ft, fullsw1(0).Id_Software, FormServer.ReportDataGrid2.Rows(rigaNomeSoftware1).Cells(3).Value & baa.bai.HO & FormServer.ReportDataGrid2.Rows(rigaNomeSoftware1).Cells(4).Value & baa.bai.HO & FormServer.ReportDataGrid2.Rows(rigaNomeSoftware1).Cells(5).Value, baa.bai.bH)
                                    End If
                                Else

                                    FormServer.ReportDataGrid2.Rows(rigaNomeSoftware1).Cells(colonna).Value = CInt(FormServer.ReportDataGrid2.Rows(rigaNomeSoftware1).Cells(colonna).Value) + differenza1

                                    If fullsw1.Length > 0 Then

                                        db.UpdateTabVar(baa.bai.ft, fullsw1(0).Id_Software, FormServer.ReportDataGrid2.Rows(rigaNomeSoftware1).Cells(3).Value & baa.bai.HO & FormServer.ReportDataGrid2.Rows(rigaNomeSoftware1).Cells(4).Value & baa.bai.HO & FormServer.ReportDataGrid2.Rows(rigaNomeSoftware1).Cells(5).Value, baa.bai.bH)
                                    End If
                                End If
                            End If

                            Cursor.Current = Cursors.Default

                            Exit Sub

                        End If

                    End If

                Else

                    ' Single-computer path. The computer is fetched by name, manufacturer and
                    ' model, and comp(0) must exist. Nothing is passed as the value argument and
                    ' False as the last one, unlike the 0/1 values used in bulk mode.
                    string_status_register = baa.bai.bB & Replace(nomecomputer, "'", "''") & baa.bai.Hp & Replace(produttore, "'", "''") & baa.bai.HQ & Replace(modello, "'", "''") & baa.bai.bb

                    Dim comp As Computer() = db.GetComputer(string_status_register, True)
                    db.ChangeApprovedSoftware(comp(0), id_software_, Nothing, False)

                    Dim i4 As Integer = 0
                    Dim differenza1 As Integer = 0
                    Dim n As String = FormServer.ReportDataGrid2.NomeSoftware
                    Dim v As String = FormServer.ReportDataGrid2.VersioneSoftware
                    Dim va As String = FormServer.ReportDataGrid2.VendorSoftware

                    ' differenza1 counts skipped non-new rows until the matching software row, so
                    ' it ends as that row's index and is copied to i4. With no match, i4 stays 0
                    ' while differenza1 equals the number of non-new rows.
                    For Each rigsw As DataGridViewRow In FormServer.ReportDataGrid2.Rows
                        If rigsw.IsNewRow = False Then
                            If n = rigsw.Cells(0).Value AndAlso v = rigsw.Cells(2).Value AndAlso va = rigsw.Cells(1).Value Then

                                i4 = differenza1


                                Exit For
                            Else : differenza1 += 1
                            End If
                        End If
                    Next

                    '0 nome software
                    '1 vendor software
                    '2 versione software


                    If colonna + differenza = 4 Then
                        ' The clicked checkbox is flipped only at the end, so False here means it
                        ' is being approved and the counter drops by one. This block also runs for
                        ' colonna 3 on a seven-column grid, since 3 + 1 = 4, and then it adjusts
                        ' cell 3.
                        If Rows(e.RowIndex).Cells(5 + differenza).Value = False Then

                            If fullsw1.Length > 0 Then

                                ' The stored string already has cell 4 reduced by one, built
                                ' before the grid cell itself is decremented below.
                                db.UpdateTabVar(baa.bai.ft, fullsw1(0).Id_Software, FormServer.Instance.ReportDataGrid2.Rows(differenza1).Cells(3).Value & baa.bai.HO & FormServer.Instance.ReportDataGrid2.Rows(differenza1).Cells(4).Value - 1 & baa.bai.HO & FormServer.Instance.ReportDataGrid2.Rows(differenza1).Cells(5).Value, baa.bai.bH)

                            End If
                            FormServer.Instance.ReportDataGrid2.Rows(i4).Cells(colonna).Value = CInt(FormServer.Instance.ReportDataGrid2.Rows(i4).Cells(colonna).Value) - 1
                        Else

                            If fullsw1.Length > 0 Then

                                ' On unapproval the stored string carries cell 4 plus one,
                                ' matching the increment applied to the grid cell next.
                                db.UpdateTabVar(baa.bai.ft, fullsw1(0).Id_Software, FormServer.Instance.ReportDataGrid2.Rows(differenza1).Cells(3).Value & baa.bai.HO & FormServer.Instance.ReportDataGrid2.Rows(differenza1).Cells(4).Value + 1 & baa.bai.HO & FormServer.Instance.ReportDataGrid2.Rows(differenza1).Cells(5).Value, baa.bai.bH)

                            End If

                            FormServer.Instance.ReportDataGrid2.Rows(i4).Cells(colonna).Value = CInt(FormServer.Instance.ReportDataGrid2.Rows(i4).Cells(colonna).Value) + 1

                        End If

                    End If

                    ' Since colonna is only ever 0, 3, 4 or 5, this block is reached only with six
                    ' columns and colonna 3. It adjusts cell 4 by one without a TabVar write.
                    If colonna + differenza = 3 Then
                        If Rows(e.RowIndex).Cells(5 + differenza).Value = False Then

                            FormServer.Instance.ReportDataGrid2.Rows(i4).Cells(colonna + 1).Value = CInt(FormServer.Instance.ReportDataGrid2.Rows(i4).Cells(colonna + 1).Value) - 1

                        Else

                            FormServer.Instance.ReportDataGrid2.Rows(i4).Cells(colonna + 1).Value = CInt(FormServer.Instance.ReportDataGrid2.Rows(i4).Cells(colonna + 1).Value) + 1

                        End If

                    End If

                    ' For colonna 5, the adjustment lands on cell 5 of the row at
                    ' rigaNomeSoftware1, while the stored string reads cells from the row found by
                    ' the search (differenza1).
                    If colonna = 5 Then

                        If Rows(e.RowIndex).Cells(5 + differenza).Value = False Then

                            If fullsw1.Length > 0 Then

                                db.UpdateTabVar(baa.bai.ft, fullsw1(0).Id_Software, FormServer.Instance.ReportDataGrid2.Rows(differenza1).Cells(3).Value & baa.bai.HO & FormServer.Instance.ReportDataGrid2.Rows(differenza1).Cells(4).Value & baa.bai.HO & FormServer.Instance.ReportDataGrid2.Rows(differenza1).Cells(5).Value - 1, baa.bai.bH)

                            End If
                            FormServer.Instance.ReportDataGrid2.Rows(rigaNomeSoftware1).Cells(colonna).Value = CInt(FormServer.Instance.ReportDataGrid2.Rows(rigaNomeSoftware1).Cells(colonna).Value) - 1
                        Else


                            If fullsw1.Length > 0 Then

                                db.UpdateTabVar(baa.bai.ft, fullsw1(0).Id_Software, FormServer.Instance.ReportDataGrid2.Rows(differenza1).Cells(3).Value & baa.bai.HO & FormServer.Instance.ReportDataGrid2.Rows(differenza1).Cells(4).Value & baa.bai.HO & FormServer.Instance.ReportDataGrid2.Rows(differenza1).Cells(5).Value + 1, baa.bai.bH)

                            End If

                            FormServer.Instance.ReportDataGrid2.Rows(rigaNomeSoftware1).Cells(colonna).Value = CInt(FormServer.Instance.ReportDataGrid2.Rows(rigaNomeSoftware1).Cells(colonna).Value) + 1

                        End If

                    End If

                    ' The checkbox is flipped last, after the counters above used its old value.
                    ' Exceptions from the assignment are swallowed.
                    If Rows(e.RowIndex).Cells(5 + differenza).Value = True Then
                        Try

                            Rows(e.RowIndex).Cells(5 + differenza).Value = False
                            FormServer.force_update = True
                        Catch ex As Exception

                        End Try
                    Else
                        Try

                            Rows(e.RowIndex).Cells(5 + differenza).Value = True
                            FormServer.force_update = True
                        Catch ex As Exception

                        End Try
                    End If

                End If


            ElseIf FormServer.Button3.Enabled = True Then

                ' With Ctrl held, clicking a computer name appends a clause for it unless TextBox2
                ' already contains that name. Text that contains the model or manufacturer values
                ' is first reset to baa.bai.bH, and non-empty text gets baa.bai.fQ as a separator.
                ' Two different names yield two clauses joined by baa.bai.fQ.
                If column_name = baa.bai.eE And FormServer.Instance.ctrl = True Then

                    FormServer.TextBox2.Visible = True

                    If FormServer.TextBox2.Text.Contains(nomecomputer) = False Then
                        If FormServer.TextBox2.Text.Contains(baa.bai.ek) Or FormServer.TextBox2.Text.Contains(baa.bai.Bz) Then
                            FormServer.TextBox2.Text = baa.bai.bH
                        End If
                        If FormServer.TextBox2.Text.Length > 0 Then
                            FormServer.TextBox2.Text = FormServer.TextBox2.Text & baa.bai.fQ
                        End If
                        FormServer.TextBox2.Text = FormServer.TextBox2.Text & baa.bai.Hn & nomecomputer & baa.bai.bb
                    End If


                End If

                ' Manufacturer clicks follow the same pattern, resetting when the text contains
                ' the model or computer-name values and adding a baa.bai.Hq clause.
                If column_name = baa.bai.Bz And FormServer.Instance.ctrl = True Then

                    FormServer.TextBox2.Visible = True

                    If FormServer.TextBox2.Text.Contains(produttore) = False Then
                        If FormServer.TextBox2.Text.Contains(baa.bai.ek) Or FormServer.TextBox2.Text.Contains(baa.bai.eE) Then
                            FormServer.TextBox2.Text = baa.bai.bH
                        End If
                        If FormServer.TextBox2.Text.Length > 0 Then
                            FormServer.TextBox2.Text = FormServer.TextBox2.Text & baa.bai.fQ
                        End If
                        FormServer.TextBox2.Text = FormServer.TextBox2.Text & baa.bai.Hq & produttore & baa.bai.bb
                    End If
                End If

                ' Model clicks reset on baa.bai.HR or manufacturer values and add a baa.bai.Hr
                ' clause.
                If column_name = baa.bai.ek And FormServer.Instance.ctrl = True Then

                    FormServer.TextBox2.Visible = True

                    If FormServer.TextBox2.Text.Contains(modello) = False Then
                        If FormServer.TextBox2.Text.Contains(baa.bai.HR) Or FormServer.TextBox2.Text.Contains(baa.bai.Bz) Then
                            FormServer.TextBox2.Text = baa.bai.bH
                        End If
                        If FormServer.TextBox2.Text.Length > 0 Then
                            FormServer.TextBox2.Text = FormServer.TextBox2.Text & baa.bai.fQ
                        End If
                        FormServer.TextBox2.Text = FormServer.TextBox2.Text & baa.bai.Hr & modello & baa.bai.bb
                    End If
                End If
            End If

        End If

    End Sub

    ''' <summary>
    ''' Applies the same approval change without a mouse click. Row 0 serves as the reference row,
    ''' and the approval cell is read at 5 + differenza. columselected is compared against 5, 4 and
    ''' 3 minus differenza. Example: seven columns and columselected 4 give colonna 5.
    ''' </summary>
    Public Sub ChangeApproved()

        ' The same role gate as the click handler: the role in baa.bai.dH gets a message and no
        ' change.
        If FormServer.AES.AES_Decrypt(LoginForm.role, FormServer.pippa) = baa.bai.dH Then
            MsgBox(baa.bai.FC, MsgBoxStyle.OkOnly, baa.bai.dI)
            Exit Sub
        End If

        Dim indice As Integer = 0

        If Me.RowCount > 0 Then


            Dim nomecomputer As String = CType(Rows(indice).Cells(0).Value, String)
            Dim username As String = CType(Rows(indice).Cells(1).Value, String)
            Dim produttore As String = CType(Rows(indice).Cells(2).Value, String)
            Dim modello As String = CType(Rows(indice).Cells(3).Value, String)

            config = FormServer.Instance.config
            db = FormServer.Instance.db
            Dim string_status_register As String

            Dim differenza As Integer = 0

            If Columns.Count = 7 Then
                differenza = 1
            End If

            ' Row 0's current approval alone decides the direction applied to every listed
            ' computer.
            Dim old_status As Object = Rows(indice).Cells(5 + differenza).Value

            Dim c As Integer = 5 + differenza

            Dim column_name As String = Me.Columns(c).Name

            If ReportDataGrid.columselected = 5 - differenza Then
                colonna = 5
            End If
            If ReportDataGrid.columselected = 4 - differenza Then
                colonna = 4
            End If
            If ReportDataGrid.columselected = 3 - differenza Then
                colonna = 3
            End If

            ' Requires ReportDataGrid2 to have a current row; its index picks the counter row to
            ' update.
            Dim rigaNomeSoftware As Integer = FormServer.ReportDataGrid2.CurrentRow.Index

            If FormServer.CheckBox3.Checked = True Then

                Dim stato As String = Nothing

                If old_status = False Then
                    stato = baa.bai.HC
                Else
                    stato = baa.bai.Hc
                End If

                Dim fullsw As Software()

                ' With CheckBox24 checked the software must match both name and cell 2. Otherwise
                ' the name alone is used, and fullsw(0) is the first match.
                If FormServer.CheckBox24.Checked = True Then

                    fullsw = db.GetSoftware(baa.bai.Hj & Replace(FormServer.Instance.ReportDataGrid2.Rows(FormServer.Instance.ReportDataGrid2.CurrentRow.Index).Cells(0).Value, "'", "''") & baa.bai.Hm & Replace(FormServer.Instance.ReportDataGrid2.Rows(FormServer.Instance.ReportDataGrid2.CurrentRow.Index).Cells(2).Value, "'", "''") & baa.bai.bb, Nothing, Nothing, False)
                Else
                    fullsw = db.GetSoftware(baa.bai.Hj & Replace(FormServer.Instance.ReportDataGrid2.Rows(FormServer.Instance.ReportDataGrid2.CurrentRow.Index).Cells(0).Value, "'", "''") & baa.bai.bb, Nothing, Nothing, False)
                End If

                If InternalPCReportList.Count >= 1 Then


                    Cursor.Current = Cursors.WaitCursor

                    Dim i As Integer = 0
                    Dim differenza1 As Integer = 0

                    For Each comp_inst As Computer In InternalPCReportList


                        ' Unlike the click handler, every computer returned for the row's name is
                        ' compared with the list entry, so no result is indexed blindly.
                        Dim rc As Computer() = db.GetComputer(baa.bai.Hn & Replace(Rows(i).Cells(0).Value, "'", "''") & baa.bai.bb, True)

                        For Each pc As Computer In rc
                            If comp_inst.Id = pc.Id Then

                                If ReportDataGrid.columselected = 5 - differenza Then
                                    If stato = baa.bai.Hc Then
                                        db.ChangeApprovedSoftware(comp_inst, id_software_, False, True)
                                    End If
                                    If stato = baa.bai.HC Then
                                        db.ChangeApprovedSoftware(comp_inst, id_software_, 1, True)
                                    End If
                                Else
                                    If stato = baa.bai.Hc Then

                                        db.ChangeApprovedSoftware(comp_inst, id_software_, 0, False)

                                    End If
                                    If stato = baa.bai.HC Then

                                        db.ChangeApprovedSoftware(comp_inst, id_software_, 1, False)

                                    End If
                                End If
                            End If
                        Next


                        ' TabVar is written once per listed computer, from the counters as they
                        ' stood before the adjustment below.
                        If ReportDataGrid.columselected = 5 - differenza Then

                            If fullsw.Length > 0 Then

                                db.UpdateTabVar(baa.bai.ft, fullsw(0).Id_Software, FormServer.Instance.ReportDataGrid2.Rows(rigaNomeSoftware).Cells(3).Value & baa.bai.HO & FormServer.Instance.ReportDataGrid2.Rows(rigaNomeSoftware).Cells(4).Value & baa.bai.Ho, baa.bai.bH)

                            End If
                        Else
                            If fullsw.Length > 0 Then

                                db.UpdateTabVar(baa.bai.ft, fullsw(0).Id_Software, FormServer.Instance.ReportDataGrid2.Rows(rigaNomeSoftware).Cells(3).Value & baa.bai.HP & FormServer.Instance.ReportDataGrid2.Rows(rigaNomeSoftware).Cells(5).Value, baa.bai.bH)

                            End If
                        End If


                        ' differenza1 counts rows whose checkbox really changes, and each row is
                        ' then set to the target value.
                        If stato = baa.bai.Hc Then
                            If Rows(i).Cells(5 + differenza).Value <> False Then
                                differenza1 += 1
                            End If

                            Rows(i).Cells(5 + differenza).Value = False
                        Else
                            If Rows(i).Cells(5 + differenza).Value <> True Then
                                differenza1 += 1
                            End If

                            Rows(i).Cells(5 + differenza).Value = True
                        End If

                        i += 1

                    Next

                    string_status_register = baa.bai.bB & Replace(nomecomputer, "'", "''") & baa.bai.Hp & Replace(produttore, "'", "''") & baa.bai.HQ & Replace(modello, "'", "''") & baa.bai.bb
                    db.GetComputer(string_status_register, True)
                    Dim i4 As Integer = 0

                    Dim n As String = FormServer.ReportDataGrid2.NomeSoftware
                    Dim v As String = FormServer.ReportDataGrid2.VersioneSoftware
                    Dim va As String = FormServer.ReportDataGrid2.VendorSoftware

                    ' The same name/version/vendor search over ReportDataGrid2 as in the click
                    ' handler, leaving the match index in i4.
                    For Each rigsw As DataGridViewRow In FormServer.ReportDataGrid2.Rows
                        If rigsw.IsNewRow = False Then
                            If n = rigsw.Cells(0).Value AndAlso v = rigsw.Cells(2).Value AndAlso va = rigsw.Cells(1).Value Then

                                Exit For
                            Else : i4 += 1
                            End If
                        End If
                    Next

                    '0 nome software
                    '1 vendor software
                    '2 versione software

                    Application.DoEvents()

                    ' Rows(i - 1) holds the final value. Unapproving adds differenza1 to cell
                    ' colonna - differenza (4 with six columns, 3 with seven) and clamps at 0.
                    ' Approving subtracts. Exceptions are swallowed.
                    If colonna = 4 Then

                        Try
                            If Rows(i - 1).Cells(5 + differenza).Value = False Then

                                FormServer.ReportDataGrid2.Rows(rigaNomeSoftware).Cells(colonna - differenza).Value = CInt(FormServer.ReportDataGrid2.Rows(rigaNomeSoftware).Cells(colonna - differenza).Value) + differenza1

                                If FormServer.ReportDataGrid2.Rows(rigaNomeSoftware).Cells(colonna - differenza).Value < 0 Then
                                    FormServer.ReportDataGrid2.Rows(rigaNomeSoftware).Cells(colonna - differenza).Value = 0
                                End If


                            Else


                                FormServer.ReportDataGrid2.Rows(rigaNomeSoftware).Cells(colonna - differenza).Value = CInt(FormServer.ReportDataGrid2.Rows(rigaNomeSoftware).Cells(colonna - differenza).Value) - differenza1

                            End If
                        Catch ex As Exception

                        End Try

                    End If

                    ' For colonna 5, approving subtracts differenza1 from cell 5 - differenza with
                    ' a floor of 0, and unapproving adds it. colonna 3 gets no counter change on
                    ' this path.
                    If colonna = 5 Then

                        Try
                            If Rows(i - 1).Cells(5 + differenza).Value = True Then

                                FormServer.ReportDataGrid2.Rows(rigaNomeSoftware).Cells(colonna - differenza).Value = CInt(FormServer.ReportDataGrid2.Rows(rigaNomeSoftware).Cells(colonna - differenza).Value) - differenza1

                                If FormServer.ReportDataGrid2.Rows(rigaNomeSoftware).Cells(colonna - differenza).Value < 0 Then
                                    FormServer.ReportDataGrid2.Rows(rigaNomeSoftware).Cells(colonna - differenza).Value = 0
                                End If


                            Else


                                FormServer.ReportDataGrid2.Rows(rigaNomeSoftware).Cells(colonna - differenza).Value = CInt(FormServer.ReportDataGrid2.Rows(rigaNomeSoftware).Cells(colonna - differenza).Value) + differenza1

                            End If
                        Catch ex As Exception

                        End Try

                    End If

                    Cursor.Current = Cursors.Default

                End If

            Else

                ' Without bulk mode and with Button3 enabled, a clause is appended to TextBox2 for
                ' whichever column column_name names. Unlike the click path, there is no Ctrl or
                ' duplicate check here.
                If FormServer.Button3.Enabled = True Then

                    If column_name = baa.bai.eE Then

                        FormServer.TextBox2.Visible = True

                        If FormServer.TextBox2.Text.Length > 0 Then
                            FormServer.TextBox2.Text = FormServer.TextBox2.Text & baa.bai.fQ
                        End If
                        FormServer.TextBox2.Text = FormServer.TextBox2.Text & baa.bai.Hn & nomecomputer & baa.bai.bb
                    End If

                    If column_name = baa.bai.cm Then

                        FormServer.TextBox2.Visible = True

                        If FormServer.TextBox2.Text.Length > 0 Then
                            FormServer.TextBox2.Text = FormServer.TextBox2.Text & baa.bai.fQ
                        End If
                        FormServer.TextBox2.Text = FormServer.TextBox2.Text & baa.bai.HS & username & baa.bai.bb
                    End If
                    If column_name = baa.bai.Bz Then

                        FormServer.TextBox2.Visible = True

                        If FormServer.TextBox2.Text.Length > 0 Then
                            FormServer.TextBox2.Text = FormServer.TextBox2.Text & baa.bai.fQ
                        End If
                        FormServer.TextBox2.Text = FormServer.TextBox2.Text & baa.bai.Hq & produttore & baa.bai.bb
                    End If

                    If column_name = baa.bai.ek Then

                        FormServer.TextBox2.Visible = True

                        If FormServer.TextBox2.Text.Length > 0 Then
                            FormServer.TextBox2.Text = FormServer.TextBox2.Text & baa.bai.fQ
                        End If
                        FormServer.TextBox2.Text = FormServer.TextBox2.Text & baa.bai.Hr & modello & baa.bai.bb
                    End If
                End If


            End If

        End If

        ' Processes pending window messages so the updated cells and counters repaint before the
        ' method returns.
        Application.DoEvents()

    End Sub

End Class
