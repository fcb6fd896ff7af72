Imports System.ComponentModel
Imports CommonLibrary
Imports CommonLibrary.ITAssetTool.DataType

''' <summary>
''' A DataGridView that shows one row per software with three PC counts and a monitor checkbox, and
''' fills FormServer.ReportPCDataGrid2 with the PCs behind a clicked or selected count. Rows are
''' added by PopulatingReportSoftware. The click and selection handlers find the ReportSoftware
''' behind a row by searching the shared InternalSoftwareReportList for matching text from the row's
''' cells.
''' </summary>
Public Class ReportDataGrid
    Inherits DataGridView
    ''' <summary>
    ''' Shared by every instance of the grid and cleared by inizializza_Datagrid and
    ''' ClearReportPCSoftware. PopulatingReportSoftware appends every element of each list it
    ''' receives, so the handlers can resolve any row whose software came from some earlier call.
    ''' </summary>
    Public Shared InternalSoftwareReportList As New List(Of ReportSoftware)

    ''' <summary>
    ''' Set by OnSelectionChanged only after its repeat check passes. The mouse-up handler never
    ''' writes it.
    ''' </summary>
    Public SoftwareSelected As String

    Public VersioneSelected As String

    Public VendorSelected As String

    ''' <summary>
    ''' The grid column index of the current cell, as recorded by OnSelectionChanged.
    ''' </summary>
    Public Indexcolumselected As Integer

    ''' <summary>
    ''' Name, vendor and version text read from the current row by both handlers and compared
    ''' against the entries of InternalSoftwareReportList. In the layout without version, the third
    ''' cell holds the current-install count, so VersioneSoftware receives that number as text.
    ''' </summary>
    Public NomeSoftware As String

    Public VendorSoftware As String

    Public VersioneSoftware As String


    ''' <summary>
    ''' These indices follow the order passed to Columns.AddRange in inizializza_Datagrid, so any
    ''' change to that order must be made here too. They describe the seven-value row layout. Rows
    ''' added without grouping shift every cell after Vendor one column to the left.
    ''' </summary>
    Public Const NameSoftwareColumnIndex = 0

    Public Const VendorColumnIndex = 1
    Public Const VersionSoftwareColumnIndex = 2

    Public Const CurrentlyInstallColumnIndex = 3


    Public Const NewInstallColumnIndex = 4
    Public Const RemovedColumnIndex = 5

    ''' <summary>
    ''' This is the checkbox column. In the shifted layout the monitor value lands at index 5
    ''' instead.
    ''' </summary>
    Public Const MonitorColumnIndex = 6

    ''' <summary>
    ''' Builds the columns and styling in code. It runs at runtime from OnParentChanged and first
    ''' empties the shared software list, so entries from a previous parent are dropped.
    ''' </summary>
    Public Sub inizializza_Datagrid()


        InternalSoftwareReportList.Clear()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.NameSoftware = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Vendor = New DataGridViewTextBoxColumn()
        Me.VersionSoftware = New DataGridViewTextBoxColumn()
        Me.CurrentlyInstall = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NewInstall = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Removed = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Monitor = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.SuspendLayout()
        '
        'ReportDataGrid
        '
        Me.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
        ' The order of this array fixes the column indices used by every handler below.
        Me.Columns.AddRange(New DataGridViewColumn() {Me.NameSoftware, Me.Vendor, Me.VersionSoftware, Me.CurrentlyInstall, Me.NewInstall, Me.Removed, Me.Monitor})
        Me.Location = New System.Drawing.Point(12, 12)
        Me.Name = "ReportPCDataGrid1"

        Me.Size = New System.Drawing.Size(240, 150)
        Me.TabIndex = 0


        Me.NameSoftware.HeaderText = "Software Name"
        ' Each column Name equals its header text. The handlers pass Columns(x).Name (for example
        ' "New Install PC #") to the detail grid as the column label.
        Me.NameSoftware.Name = "Software Name"


        Me.Vendor.HeaderText = "Vendor"
        Me.Vendor.Name = "Vendor"

        Me.VersionSoftware.HeaderText = "Software Version"
        Me.VersionSoftware.Name = "Software Version"
        Me.CurrentlyInstall.HeaderText = "Current PC #"
        Me.CurrentlyInstall.Name = "Current PC #"
        Me.NewInstall.HeaderText = "New Install PC #"
        Me.NewInstall.Name = "New Install PC #"
        Me.Removed.HeaderText = "Removed PC #"
        Me.Removed.Name = "Removed PC #"
        Me.Monitor.HeaderText = "Monitor"
        Me.Monitor.Name = "Monitor"
        ' Rows alternate between Azure and White, and selected cells are shown in SkyBlue.
        Me.RowsDefaultCellStyle.BackColor = Color.Azure
        Me.AlternatingRowsDefaultCellStyle.BackColor = Color.White
        Me.RowsDefaultCellStyle.SelectionBackColor = Color.SkyBlue
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout()
        Me.PerformLayout()

    End Sub

    ''' <summary>
    ''' Empties both the visible rows and the shared lookup list, so after this call no row can be
    ''' resolved by the click handlers until the grid is populated again.
    ''' </summary>
    Public Sub ClearReportPCSoftware()
        Me.Rows.Clear()
        InternalSoftwareReportList.Clear()
    End Sub

    ''' <summary>
    ''' Shared across instances and overwritten by both the selection and the mouse-up handlers, so
    ''' it holds the column of the most recent interaction on any instance.
    ''' </summary>
    Public Shared columselected As Integer = 0
    ''' <summary>
    ''' Set to 3, 4 or 5 when the selected column is one of those, and to 0 for any other
    ''' column.
    ''' </summary>
    Dim colonna As Integer = 0

    ''' <summary>
    ''' Cached references taken from FormServer.Instance each time a method needs them. They are not
    ''' set before the first call to PopulatingReportSoftware or to a monitor toggle.
    ''' </summary>
    Dim config As ZALVAVIAConfig

    Dim db As Database

    ''' <summary>
    ''' The grid builds its columns when it gets a parent at runtime. The DesignMode check keeps the
    ''' designer surface free of these columns.
    ''' </summary>
    Protected Overrides Sub OnParentChanged(ByVal e As EventArgs)
        MyBase.OnParentChanged(e)
        If Not Me.DesignMode Then
            'We do not want the code to be executed in the designer
            Me.inizializza_Datagrid()
        End If
    End Sub

    ''' <summary>
    ''' This override does not call MyBase.OnSelectionChanged, so handlers attached to the
    ''' SelectionChanged event are not raised. It reads the current row and column, builds a key,
    ''' and rebuilds the detail grid only when that key differs from the last one shown.
    ''' </summary>
    Protected Overrides Sub OnSelectionChanged(ByVal e As EventArgs)
        ' CurrentRow is Nothing when the grid is empty or has just been cleared.
        If Me.CurrentRow Is Nothing Then Exit Sub
        Dim selectRowindex = Me.CurrentRow.Index
        Try
            Dim indexrecord = Me.CurrentRow.Index
            ' An empty cell makes Value.ToString throw. The surrounding Catch then ends the
            ' handler without touching the detail grid.
            NomeSoftware = Me.Rows(indexrecord).Cells(NameSoftwareColumnIndex).Value.ToString
            VendorSoftware = Me.Rows(indexrecord).Cells(VendorColumnIndex).Value.ToString
            VersioneSoftware = Me.Rows(indexrecord).Cells(VersionSoftwareColumnIndex).Value.ToString
            Dim adesso As String = Me.CurrentCell.Value.ToString
            Dim positione = Me.CurrentCellAddress
            Dim a As Integer
            a = positione.X
            Dim v3 As String = Me.Columns.Item(a).Name
            columselected = Me.Columns.Item(a).Index
            Indexcolumselected = Columns.Item(a).Index

            ' The key is name, vendor and version followed by the column index. For example,
            ' "Zip", "Vx", "9.1" and column 4 give "ZipVx9.14".
            FormServer.Instance.string_pc_software = NomeSoftware + VendorSoftware + VersioneSoftware & Indexcolumselected
            ' If the same cell is selected again, or the mouse-up handler has already filled the
            ' detail grid for this cell, nothing is rebuilt and the rows already listed stay.
            If ReportPCDataGrid.last_string_pc_software = FormServer.string_pc_software Then
                Exit Sub
            End If
            FormServer.ReportPCDataGrid2.ClearReportPCSoftware()
            SoftwareSelected = NomeSoftware
            VersioneSelected = VersioneSoftware
            VendorSelected = VendorSoftware


            Database.GetInstance(False, Nothing)

            ' Maps the selected column onto one of the three PC lists: 3 is current installs, 4 is
            ' new installs and 5 is removed.
            colonna = 0
            If (Indexcolumselected = 5) Then
                colonna = 5
            End If
            If (Indexcolumselected = 4) Then
                colonna = 4
            End If
            If (Indexcolumselected = 3) Then
                colonna = 3
            End If
            For Each SingleSoftware In InternalSoftwareReportList

                ' A software entry matches only if its name, vendor and version all equal the
                ' row's cells.
                If SingleSoftware.NomeSoftware = NomeSoftware And SingleSoftware.Vendor = VendorSoftware And SingleSoftware.VersioneSoftware = VersioneSoftware Then

                    Dim listinstallpc As List(Of Computer) = SingleSoftware.GetInstallListPC()
                    Dim listremovedpc As List(Of Computer) = SingleSoftware.GetRemovedListPC()
                    Dim listcurrentlyinstallpc As List(Of Computer) = SingleSoftware.GetCurrentlyInstallListPC()


                    ' The label sent to the detail grid is Id_Software, falling back to the name
                    ' when the software has no Id.
                    Dim software_to_show As String = SingleSoftware.Id_Software

                    If IsNothing(SingleSoftware.Id_Software) Then
                        software_to_show = SingleSoftware.NomeSoftware
                    End If

                    If colonna = NewInstallColumnIndex Then


                        For Each pc1 In listinstallpc

                            ' CheckBox24 selects the grouped-by-Id mode. In that mode the simple
                            ' populate call is used with no column label. Otherwise the ADV call
                            ' receives the column header text and the software version.
                            If (FormServer.CheckBox24.Checked) Then
                                FormServer.ReportPCDataGrid2.PopulatingReportPCSoftware(pc1, software_to_show, Nothing)
                            Else
                                FormServer.ReportPCDataGrid2.PopulatingReportPCSoftwareADV(pc1, software_to_show, v3, SingleSoftware.VersioneSoftware)
                            End If
                        Next

                    End If


                    If colonna = RemovedColumnIndex Then
                        For Each pc In listremovedpc
                            If (FormServer.CheckBox24.Checked) Then
                                FormServer.ReportPCDataGrid2.PopulatingReportPCSoftware(pc, software_to_show, Nothing)
                            Else
                                FormServer.ReportPCDataGrid2.PopulatingReportPCSoftwareADV(pc, software_to_show, v3, SingleSoftware.VersioneSoftware)
                            End If
                        Next

                    End If


                    If colonna = CurrentlyInstallColumnIndex Then
                        For Each pc2 In listcurrentlyinstallpc


                            If FormServer.CheckBox24.Checked Then
                                FormServer.ReportPCDataGrid2.PopulatingReportPCSoftware(pc2, software_to_show, Nothing)
                            Else
                                FormServer.ReportPCDataGrid2.PopulatingReportPCSoftwareADV(pc2, software_to_show, v3, SingleSoftware.VersioneSoftware)
                            End If

                        Next

                    End If
                End If
            Next
            ' Remembers the key so the repeat check above can skip the next identical selection.
            ReportPCDataGrid.last_string_pc_software = FormServer.Instance.string_pc_software
        Catch ex As NullReferenceException
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' Adds one row per software that has at least one PC in any list and passes the text filter.
    ''' It flags installed and removed PCs, stores totals and PC id lists when the key is verified,
    ''' and finally appends every list element to the shared lookup list.
    ''' </summary>
    Public Sub PopulatingReportSoftware(SoftwareReportList As List(Of ReportSoftware))


        Dim serial_filtro As String
        serial_filtro = FormServer.TextBox2.Text

        Dim posizione As Integer = 0

        Dim serialfiltro As String = String.Empty

        Dim vendorfiltro As String = String.Empty

        Dim modelfiltro As String = String.Empty
        Dim RigaOK As Boolean = True

        ' The filter text is a comma-separated list of keywords, each followed by its value. For
        ' example, serial,"PC01",model,"X2" sets serialfiltro to PC01 and modelfiltro to X2. Each
        ' keyword without a following element is ignored. Values lose their quotes but are not
        ' trimmed.
        Dim array_filtro = Split(serial_filtro, ",")

        For Each Element1 As String In array_filtro
            If Trim(Element1) = "serial" AndAlso posizione + 1 < array_filtro.Length Then
                serialfiltro = Replace(array_filtro(posizione + 1), """", String.Empty)
            End If

            If Trim(Element1) = "vendor" AndAlso posizione + 1 < array_filtro.Length Then
                vendorfiltro = Replace(array_filtro(posizione + 1), """", String.Empty)
            End If

            If Trim(Element1) = "model" AndAlso posizione + 1 < array_filtro.Length Then
                modelfiltro = Replace(array_filtro(posizione + 1), """", String.Empty)
            End If

            posizione = posizione + 1

        Next

        config = FormServer.Instance.config

        db = FormServer.Instance.db

        Dim chiave_group_by As String = String.Empty

        ' CheckBox24 decides both the storage key (Id_Software or name) and the row layout below.
        ' The list must be non-empty, because Item(0) is read before the loop.
        Dim raggruppa_id As Boolean = FormServer.Instance.CheckBox24.Checked

        If raggruppa_id Then
            chiave_group_by = SoftwareReportList.Item(0).Id_Software
        Else
            chiave_group_by = SoftwareReportList.Item(0).NomeSoftware
        End If


        For Each singlesoftware As ReportSoftware In SoftwareReportList


            Dim listinstallpc As List(Of Computer) = singlesoftware.GetInstallListPC()
            Dim listremovedpc As List(Of Computer) = singlesoftware.GetRemovedListPC()
            Dim listcurrentlyinstallpc As List(Of Computer) = singlesoftware.GetCurrentlyInstallListPC()
            ' Every newly installed and removed PC is flagged through UpdateNotApproved with 1.
            ' This happens before filtering, so PCs in rows the filter hides are flagged too.
            For Each elem In listinstallpc
                db.UpdateNotApproved(elem.Serial, 1)
            Next
            For Each elem2 In listremovedpc
                db.UpdateNotApproved(elem2.Serial, 1)
            Next
            ' When the filter box is blank, RigaOK stays True and every row is kept. Otherwise the
            ' row starts hidden and any single match on any keyword keeps it.
            If serial_filtro.Trim.ToString.Length > 0 Then
                RigaOK = False
                ' In VB a string compared with Nothing is treated as empty, so this test also
                ' rejects "". The serial value is compared with ComputerName, and only the current
                ' and removed lists are searched, not the newly installed one.
                If serialfiltro <> Nothing Then
                    If serialfiltro.Trim.ToString.Length > 0 Then
                        For Each elem1 In listcurrentlyinstallpc
                            If elem1.ComputerName = serialfiltro Then
                                RigaOK = True
                            End If
                        Next
                        For Each elem1 In listremovedpc
                            If elem1.ComputerName = serialfiltro Then
                                RigaOK = True
                            End If
                        Next
                    End If
                End If

                If vendorfiltro <> Nothing Then
                    If vendorfiltro.Trim.ToString.Length > 0 Then
                        For Each elem1 In listcurrentlyinstallpc
                            If elem1.Manufacturer = vendorfiltro Then
                                RigaOK = True
                            End If
                        Next
                        For Each elem1 In listremovedpc
                            If elem1.Manufacturer = vendorfiltro Then
                                RigaOK = True
                            End If
                        Next
                    End If
                End If

                ' A filter text that contains no recognised keyword leaves all three values empty,
                ' so every row stays hidden.
                If modelfiltro.Trim.ToString.Length > 0 Then
                    For Each elem1 In listcurrentlyinstallpc
                        If elem1.Model = modelfiltro Then
                            RigaOK = True
                        End If
                    Next
                    For Each elem1 In listremovedpc
                        If elem1.Model = modelfiltro Then
                            RigaOK = True
                        End If
                    Next
                End If
            End If

            ' The grouping key is recomputed per software, which makes the value read from Item(0)
            ' before the loop only a starting value.
            If raggruppa_id Then
                chiave_group_by = singlesoftware.Id_Software
            Else
                chiave_group_by = singlesoftware.NomeSoftware
            End If
            If RigaOK Then

                ' Software with zero PCs in all three lists gets no row, even when it passes the
                ' filter.
                If listcurrentlyinstallpc.Count > 0 Or listinstallpc.Count > 0 Or listremovedpc.Count > 0 Then
                    If raggruppa_id Then
                        ' In grouped mode the seven values fill the seven columns. Without
                        ' grouping the version is left out, so the counts fall into columns 2, 3
                        ' and 4 and the monitor flag into column 5. The ungrouped branch of the
                        ' mouse-up handler reads those shifted indices.
                        Rows.Add(singlesoftware.NomeSoftware(), singlesoftware.Vendor, singlesoftware.VersioneSoftware(), listcurrentlyinstallpc.Count, listinstallpc.Count, listremovedpc.Count, singlesoftware.Monitor)
                    Else
                        Rows.Add(singlesoftware.NomeSoftware(), singlesoftware.Vendor, listcurrentlyinstallpc.Count, listinstallpc.Count, listremovedpc.Count, singlesoftware.Monitor)
                    End If

                    ' Totals are stored only when FormServer reports a verified key. The counts
                    ' are joined as, for example, 12, 3 and 1 giving "12,3,1".
                    If FormServer.Instance.VerificatedKey Then

                        db.AddTabVar("SoftwareReport", chiave_group_by, CStr(listcurrentlyinstallpc.Count) + "," + CStr(listinstallpc.Count) + "," + CStr(listremovedpc.Count))

                        If (listcurrentlyinstallpc.Count > 0) Then
                            Dim stringa As String = String.Empty
                            ' The id list starts with a comma: PCs with ids 7 and 9 give ",7,9".
                            For Each pc As Computer In listcurrentlyinstallpc
                                stringa = stringa & "," & pc.Id
                            Next
                            db.AddTabVar("SoftwareComputerPresent", chiave_group_by, stringa)
                        End If

                        If (listinstallpc.Count > 0) Then
                            Dim stringa As String = String.Empty
                            For Each pc As Computer In listinstallpc
                                stringa = stringa & "," & pc.Id
                            Next
                            db.AddTabVar("SoftwareNewComputerInstallation", chiave_group_by, stringa)
                        End If

                        If (listremovedpc.Count > 0) Then
                            Dim stringa As String = String.Empty
                            For Each pc As Computer In listremovedpc
                                stringa = stringa & "," & pc.Id
                            Next
                            db.AddTabVar("SoftwareRemovedComputer", chiave_group_by, stringa)
                        End If


                    End If


                End If

            End If


        Next

        ' Every software of this batch becomes resolvable by the click handlers.
        If SoftwareReportList.Count > 0 Then
            InternalSoftwareReportList.AddRange(SoftwareReportList)
        End If

    End Sub

    ''' <summary>
    ''' The base OnSorted is not called, so the Sorted event is not raised. The detail grid is
    ''' emptied because the selected row now sits at a different position.
    ''' </summary>
    Protected Overrides Sub OnSorted(ByVal e As EventArgs)
        FormServer.ReportPCDataGrid2.ClearReportPCSoftware()
    End Sub

    ''' <summary>
    ''' Runs the base cell-click processing in code, as if the cell had been clicked, and drops any
    ''' exception it raises.
    ''' </summary>
    Public Sub simula_clic(e As DataGridViewCellEventArgs)
        Try
            OnCellClick(e)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' On release of a mouse button over a cell, this rebuilds the detail grid for the clicked
    ''' column with no repeat check, toggles monitoring on the monitor cell, and refreshes the query
    ''' text for name, vendor or version cells.
    ''' </summary>
    Protected Overrides Sub OnCellMouseUp(e As DataGridViewCellMouseEventArgs)
        Try
            If Me.RowCount > 0 Then

                ' The base mouse-down handler is called with the mouse-up arguments, so the base
                ' class processes the cell as if it were pressed again. The base mouse-up handler
                ' is not called here.
                MyBase.OnCellMouseDown(e)

                ' When CurrentRow is Nothing, this throws and the Catch ends the handler silently.
                Dim indexrecord = Me.CurrentRow.Index

                NomeSoftware = Me.Rows(indexrecord).Cells(NameSoftwareColumnIndex).Value.ToString
                VendorSoftware = Me.Rows(indexrecord).Cells(VendorColumnIndex).Value.ToString
                VersioneSoftware = Me.Rows(indexrecord).Cells(VersionSoftwareColumnIndex).Value.ToString


                ' Captures the cell value before any toggle. The monitor code later reads it as
                ' the old checkbox state.
                Dim adesso As String = Me.CurrentCell.Value.ToString
                Dim positione = Me.CurrentCellAddress

                Dim x As Integer
                x = positione.X

                Dim v3 As String = Columns.Item(x).Name
                columselected = Columns.Item(x).Index

                ' Uses the same key format as OnSelectionChanged and stores it at the end, so a
                ' following selection event for this cell does nothing.
                FormServer.Instance.string_pc_software = NomeSoftware + VendorSoftware + VersioneSoftware & columselected


                FormServer.ReportPCDataGrid2.ClearReportPCSoftware()


                ' When FormServer's ctrl flag is set, the grid and the current query text are
                ' passed to EasyQueryClass.AddWhere. The result replaces Reportsoftware and is
                ' shown in TextBox1.
                If (FormServer.Instance.ctrl) Then
                    Dim masterquery As New EasyQueryClass
                    FormServer.Reportsoftware = masterquery.AddWhere(Me, FormServer.Reportsoftware, FormServer.Instance.ctrl).ToString

                    FormServer.TextBox1.Text = FormServer.Reportsoftware
                End If

                For Each SingleSoftware In InternalSoftwareReportList

                    ' This branch handles the grouped layout and needs all three fields to match.
                    ' The ElseIf below handles the ungrouped layout, whose third cell holds a
                    ' count rather than a version, so it matches on name and vendor only.
                    If FormServer.CheckBox24.Checked AndAlso SingleSoftware.NomeSoftware = NomeSoftware AndAlso SingleSoftware.Vendor = VendorSoftware AndAlso SingleSoftware.VersioneSoftware = VersioneSoftware Then
                        Dim listinstallpc As List(Of Computer) = SingleSoftware.GetInstallListPC()
                        Dim listremovedpc As List(Of Computer) = SingleSoftware.GetRemovedListPC()
                        Dim listcurrentlyinstallpc As List(Of Computer) = SingleSoftware.GetCurrentlyInstallListPC()

                        If e.ColumnIndex = NewInstallColumnIndex Then
                            Dim j As Integer = 0
                            For Each pc1 In listinstallpc
                                If (FormServer.CheckBox24.Checked) Then
                                    FormServer.ReportPCDataGrid2.PopulatingReportPCSoftware(pc1, SingleSoftware.Id_Software, v3)
                                Else
                                    FormServer.ReportPCDataGrid2.PopulatingReportPCSoftwareADV(pc1, SingleSoftware.NomeSoftware, v3, SingleSoftware.VersioneSoftware)
                                End If

                                j = j + 1
                                ' Application.DoEvents runs every 10 PCs to keep the window
                                ' responsive. With 25 PCs it runs after the 10th and 20th. Other
                                ' events, including this handler again, can run in the middle of
                                ' the loop.
                                If j Mod 10 = 0 Then Application.DoEvents()
                            Next
                        End If


                        If e.ColumnIndex = RemovedColumnIndex Then
                            Dim i As Integer = 0
                            For Each pc In listremovedpc

                                If (FormServer.CheckBox24.Checked) Then
                                    FormServer.ReportPCDataGrid2.PopulatingReportPCSoftware(pc, SingleSoftware.Id_Software, v3)
                                Else
                                    FormServer.ReportPCDataGrid2.PopulatingReportPCSoftwareADV(pc, SingleSoftware.NomeSoftware, v3, SingleSoftware.VersioneSoftware)
                                End If
                                i = i + 1
                                If i Mod 10 = 0 Then Application.DoEvents()
                            Next
                        End If


                        If e.ColumnIndex = CurrentlyInstallColumnIndex Then
                            Dim j As Integer = 0
                            For Each pc2 In listcurrentlyinstallpc


                                If FormServer.CheckBox24.Checked Then
                                    FormServer.ReportPCDataGrid2.PopulatingReportPCSoftware(pc2, SingleSoftware.Id_Software, v3)
                                Else
                                    FormServer.ReportPCDataGrid2.PopulatingReportPCSoftwareADV(pc2, SingleSoftware.NomeSoftware, v3, SingleSoftware.VersioneSoftware)
                                End If

                                j = j + 1
                                If j Mod 10 = 0 Then Application.DoEvents()
                            Next
                        End If


                        If e.ColumnIndex = MonitorColumnIndex AndAlso e.RowIndex >= 0 Then


                            ' A decrypted role equal to "view" may not change monitoring. The
                            ' handler shows a message and exits before any database write.
                            If FormServer.AES.AES_Decrypt(LoginForm.role, FormServer.pippa) = "view" Then
                                MsgBox("Role insufficient...")
                                Exit Sub
                            End If

                            config = FormServer.Instance.config

                            db = FormServer.Instance.db
                            Dim valore As Integer
                            ' The new database value is the inverse of the old checkbox state: 0
                            ' if it was checked, 1 if not. The cell is then flipped to match.
                            If CBool(adesso) = True Then
                                valore = 0
                            Else
                                valore = 1
                            End If
                            db.CangeSoftwareMonitor(SingleSoftware.Id_Software, valore)

                            If CurrentCell.Value = True Then
                                CurrentCell.Value = False
                            Else
                                CurrentCell.Value = True
                            End If

                        End If

                        ' Name, version or vendor cells feed the query builder only while Button3
                        ' is enabled.
                        If FormServer.Button3.Enabled = True Then
                            If e.ColumnIndex = NameSoftwareColumnIndex Or e.ColumnIndex = VersionSoftwareColumnIndex Or e.ColumnIndex = VendorColumnIndex Then
                                Dim masterquery As New EasyQueryClass
                                FormServer.Reportsoftware = masterquery.AddWhere(Me, FormServer.Instance.Reportsoftware, FormServer.Instance.ctrl).ToString
                                FormServer.TextBox1.Text = FormServer.Instance.Reportsoftware
                            End If

                        End If

                    ElseIf SingleSoftware.NomeSoftware = NomeSoftware AndAlso SingleSoftware.Vendor = VendorSoftware AndAlso Not FormServer.Instance.CheckBox24.Checked Then


                        config = FormServer.Instance.config

                        db = FormServer.Instance.db


                        Dim listinstallpc As List(Of Computer) = SingleSoftware.GetInstallListPC()
                        Dim listremovedpc As List(Of Computer) = SingleSoftware.GetRemovedListPC()
                        Dim listcurrentlyinstallpc As List(Of Computer) = SingleSoftware.GetCurrentlyInstallListPC()

                        ' In the ungrouped layout column 3 holds the new-install count, so the
                        ' newly installed PCs are listed. This branch requires CheckBox24 to be
                        ' unchecked, so the version path runs and looks up the latest installed
                        ' version per PC, since the row carries none.
                        If e.ColumnIndex = CurrentlyInstallColumnIndex Then


                            Dim j As Integer = 0
                            For Each pc1 In listinstallpc
                                If FormServer.CheckBox24.Checked Then
                                    FormServer.ReportPCDataGrid2.PopulatingReportPCSoftware(pc1, SingleSoftware.Id_Software, v3)
                                Else
                                    Dim version_software As String
                                    version_software = db.GetLatestVersionInstalledT(SingleSoftware.NomeSoftware, pc1.Id)

                                    FormServer.ReportPCDataGrid2.PopulatingReportPCSoftwareADV(pc1, SingleSoftware.NomeSoftware, v3, version_software)

                                End If

                                j = j + 1
                                If j Mod 10 = 0 Then Application.DoEvents()
                            Next
                        End If


                        ' In the ungrouped layout column 4 holds the removed count, so the removed
                        ' PCs are listed.
                        If e.ColumnIndex = NewInstallColumnIndex Then
                            Dim i As Integer = 0
                            For Each pc In listremovedpc
                                If FormServer.CheckBox24.Checked Then
                                    FormServer.Instance.ReportPCDataGrid2.PopulatingReportPCSoftware(pc, SingleSoftware.Id_Software, v3)
                                Else
                                    Dim version_software As String
                                    version_software = db.GetLatestVersionInstalledT(SingleSoftware.NomeSoftware, pc.Id)
                                    FormServer.Instance.ReportPCDataGrid2.PopulatingReportPCSoftwareADV(pc, SingleSoftware.NomeSoftware, v3, version_software)

                                End If
                                i = i + 1
                                If i Mod 10 = 0 Then Application.DoEvents()
                            Next
                        End If


                        ' In the ungrouped layout column 2 holds the current-install count, so the
                        ' currently installed PCs are listed.
                        If e.ColumnIndex = 2 Then
                            Dim j As Integer = 0
                            For Each pc2 In listcurrentlyinstallpc
                                If FormServer.CheckBox24.Checked Then
                                    FormServer.Instance.ReportPCDataGrid2.PopulatingReportPCSoftware(pc2, SingleSoftware.Id_Software, v3)
                                Else

                                    Dim version_software As String
                                    version_software = db.GetLatestVersionInstalledT(SingleSoftware.NomeSoftware, pc2.Id)
                                    FormServer.Instance.ReportPCDataGrid2.PopulatingReportPCSoftwareADV(pc2, SingleSoftware.NomeSoftware, v3, version_software)

                                End If
                                j = j + 1
                                If j Mod 10 = 0 Then Application.DoEvents()
                            Next
                        End If
                        ' In the ungrouped layout the monitor flag sits in column 5. The role
                        ' check and the toggle rule are the same as in the grouped branch.
                        If e.ColumnIndex = 5 AndAlso e.RowIndex >= 0 Then
                            If FormServer.AES.AES_Decrypt(LoginForm.role, FormServer.pippa) = "view" Then
                                MsgBox("Role insufficient...")
                                Exit Sub
                            End If


                            config = FormServer.Instance.config

                            db = FormServer.Instance.db
                            Dim valore As Integer
                            If CBool(adesso) = True Then
                                valore = 0
                            Else
                                valore = 1
                            End If
                            If FormServer.CheckBox24.Checked Then
                                db.CangeSoftwareMonitor(SingleSoftware.NomeSoftware, valore)
                            Else
                                db.CangeSoftwareMonitor(SingleSoftware.Id_Software, valore)
                            End If

                            If CurrentCell.Value = True Then
                                CurrentCell.Value = False
                            Else
                                CurrentCell.Value = True
                            End If
                        End If

                        If FormServer.Button3.Enabled = True Then
                            If e.ColumnIndex = NameSoftwareColumnIndex Or e.ColumnIndex = VersionSoftwareColumnIndex Or e.ColumnIndex = VendorColumnIndex Then
                                Dim masterquery As New EasyQueryClass
                                FormServer.Reportsoftware = masterquery.AddWhere(Me, FormServer.Instance.Reportsoftware, FormServer.Instance.ctrl).ToString
                                FormServer.TextBox1.Text = FormServer.Instance.Reportsoftware
                            End If

                        End If

                    End If

                Next

                ' Records the key of the cell just handled so OnSelectionChanged skips rebuilding
                ' it.
                ReportPCDataGrid.last_string_pc_software = FormServer.Instance.string_pc_software
            End If
        Catch ex As NullReferenceException
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

End Class
