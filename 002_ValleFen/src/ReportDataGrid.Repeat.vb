' A DataGridView subclass that lists each software (name, vendor, version) with three counts:
' computers that currently have it installed, newly installed it, or removed it, plus a monitor
' check box. PopulatingReportSoftware fills the rows from a list of ReportSoftware and applies the
' quick-search filter from FormServer.TextBox2. It also writes the counts and computer id lists to
' the database and appends every element to the shared InternalSoftwareReportList. Selecting a
' cell, or releasing the mouse over one, finds that row in the list by name, vendor and version
' and loads the computers behind the chosen count column into FormServer.ReportPCDataGrid2. A key
' made from the row and column lets selection skip reloading the same cell, while mouse-up always
' reloads and also toggles monitoring in column 6.
Imports System.ComponentModel
Imports CommonLibrary
Imports CommonLibrary.ITAssetTool.DataType
Imports ValleFen.FormServer


Public Class ReportDataGrid
    Inherits DataGridView
    ''' <summary>
    ''' Shared by every instance, so the column index last picked in any ReportDataGrid is visible
    ''' through the class.
    ''' </summary>
    Public Shared columselected As Integer = 0
    Public SoftwareSelected, VersioneSelected, VendorSelected As String
    Public Indexcolumselected As Integer
    Public NomeSoftware As String
    Public VendorSoftware As String
    Public VersioneSoftware As String
    ''' <summary>
    ''' These indexes follow the order of Columns.AddRange in inizializza_Datagrid and the argument
    ''' order of Rows.Add in PopulatingReportSoftware; the handlers test the same positions with
    ''' literals 3 to 6.
    ''' </summary>
    Public Const NameSoftwareColumnIndex As Integer = 0
    Public Const VendorColumnIndex As Integer = 1
    Public Const VersionSoftwareColumnIndex As Integer = 2
    Public Const CurrentlyInstallColumnIndex As Integer = 3
    Public Const NewInstallColumnIndex As Integer = 4
    Public Const RemovedColumnIndex As Integer = 5
    Public Const MonitorColumnIndex As Integer = 6
    ''' <summary>
    ''' Shared lookup store behind the grid rows. PopulatingReportSoftware appends to it, and only
    ''' ClearReportPCSoftware and inizializza_Datagrid empty it.
    ''' </summary>
    Public Shared InternalSoftwareReportList As New List(Of ReportSoftware)
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents NameSoftware As DataGridViewTextBoxColumn
    Friend WithEvents Vendor As DataGridViewTextBoxColumn
    Friend WithEvents VersionSoftware As DataGridViewTextBoxColumn
    Friend WithEvents CurrentlyInstall As DataGridViewTextBoxColumn
    Friend WithEvents NewInstall As DataGridViewTextBoxColumn
    Friend WithEvents Removed As DataGridViewTextBoxColumn

    Friend WithEvents Monitor As DataGridViewCheckBoxColumn
    ''' <summary>
    ''' Builds the seven columns in code at run time and applies alternating row colours. It is
    ''' called from OnParentChanged each time the control gets a parent outside the designer. It
    ''' starts by emptying the shared report list, so earlier lookups are dropped.
    ''' </summary>
    Public Sub inizializza_Datagrid()
        InternalSoftwareReportList.Clear()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.NameSoftware = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Vendor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VersionSoftware = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CurrentlyInstall = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NewInstall = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Removed = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Monitor = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.SuspendLayout()
        ' 
        ' DataGridView1
        ' 
        Me.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
        ' The order here fixes the column indexes that the constants above and the literal indexes
        ' in the handlers rely on.
        Me.Columns.AddRange(New DataGridViewColumn() {Me.NameSoftware, Me.Vendor, Me.VersionSoftware, Me.CurrentlyInstall, Me.NewInstall, Me.Removed, Me.Monitor})
        Me.Location = New Point(12, 12)
        ' Each column's Name doubles as its header text and is later read back as colone_key in
        ' the click handlers.
        Me.Name = AppStrings.GridName()
        Me.Size = New Size(240, 150)
        Me.TabIndex = 0
        ' 
        ' NameSoftware
        ' 
        Me.NameSoftware.HeaderText = AppStrings.NameSoftwareColumn()
        Me.NameSoftware.Name = AppStrings.NameSoftwareColumn()
        ' 
        ' Vendor
        ' 
        Me.Vendor.HeaderText = AppStrings.VendorColumn()
        Me.Vendor.Name = AppStrings.VendorColumn()
        ' 
        ' VersionSoftware
        ' 
        Me.VersionSoftware.HeaderText = AppStrings.VersionSoftwareColumn()
        Me.VersionSoftware.Name = AppStrings.VersionSoftwareColumn()
        ' 
        ' CurrentlyInstall
        ' 
        Me.CurrentlyInstall.HeaderText = AppStrings.CurrentlyInstallColumn()
        Me.CurrentlyInstall.Name = AppStrings.CurrentlyInstallColumn()
        ' 
        ' NewInstall
        ' 
        Me.NewInstall.HeaderText = AppStrings.NewInstallColumn()
        Me.NewInstall.Name = AppStrings.NewInstallColumn()
        ' 
        ' Removed
        ' 
        Me.Removed.HeaderText = AppStrings.RemovedColumn()
        Me.Removed.Name = AppStrings.RemovedColumn()
        ' 
        ' Monitor
        ' 
        Me.Monitor.HeaderText = AppStrings.MonitorColumn()
        Me.Monitor.Name = AppStrings.MonitorColumn()
        ' 
        ' ReportDataGrid
        ' 
        Me.RowsDefaultCellStyle.BackColor = Color.Azure
        Me.AlternatingRowsDefaultCellStyle.BackColor = Color.White
        Me.RowsDefaultCellStyle.SelectionBackColor = Color.SkyBlue
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout()
        Me.PerformLayout()

    End Sub

    ''' <summary>
    ''' Empties both the visible rows and the shared lookup list. Both are cleared so that a later
    ''' selection cannot find entries for rows that are no longer shown.
    ''' </summary>
    Public Sub ClearReportPCSoftware()

        ' Svuota il datagridview
        Me.Rows.Clear()
        ' Svuota la lista interna
        InternalSoftwareReportList.Clear()

    End Sub


    Protected Overrides Sub OnParentChanged(ByVal e As EventArgs)
        MyBase.OnParentChanged(e)
        ' Skipped in design mode so the designer does not build columns or touch the shared list.
        If Not Me.DesignMode Then inizializza_Datagrid()
    End Sub

    ''' <summary>
    ''' Kept as a field rather than a local. Only columns 3, 4 and 5 assign it in
    ''' OnSelectionChanged, so for any other column it keeps the value left by an earlier selection.
    ''' </summary>
    Dim colonna As Integer = 0

    ''' <summary>
    ''' Al Click di un software nel datagrid, avvia le operazioni di ricerca dei relativi Computer 
    ''' nella reportPCdatagrid2
    ''' </summary>
    ''' <param name="e"></param>
    Protected Overrides Sub OnSelectionChanged(ByVal e As System.EventArgs)

        ' Selection can change with no current row, for example while rows are being cleared.
        If Me.CurrentRow Is Nothing Then Exit Sub
        Dim i = Me.CurrentRow.Index


        ' Any exception ends the handler with a message, for example a cell whose Value is Nothing.
        ' In that case the second grid may be left already cleared.
        Try
            Dim contatore As Integer
            Dim colone_key As String
            Dim index As Integer = Me.CurrentRow.Index
            ' Cells 0 to 2 hold name, vendor and version, the three values used to find the
            ' matching ReportSoftware in the shared list.
            NomeSoftware = Me.Rows(index).Cells(0).Value.ToString()
            VendorSoftware = Me.Rows(index).Cells(1).Value.ToString()
            VersioneSoftware = Me.Rows(index).Cells(2).Value.ToString()
            Dim valore_prop As String = Me.CurrentCell.Value.ToString()
            Dim c As Point = Me.CurrentCellAddress
            contatore = c.X
            colone_key = Me.Columns(contatore).Name
            columselected = Me.Columns(contatore).Index
            Me.Indexcolumselected = Me.Columns(contatore).Index

            ' Key for the current row and column, e.g. name "Foo", vendor "Bar", version "1.0" and
            ' column 4 give "FooBar1.04". It is compared with the key saved after the last
            ' successful load.
            FormServer.Instance.string_pc_software = NomeSoftware & VendorSoftware &
                VersioneSoftware & Indexcolumselected
            'Se uguali non carica nulla e non viene fatto il populating, pertanto
            'la reportPCdatagrid2 non sarà piu pulita, contenente quello selezionato precedentemente
            If ReportPCDataGrid.last_string_pc_software = FormServer.string_pc_software Then Exit Sub

            ' Cleared only once the key differs, so the second grid is rebuilt from scratch for
            ' the new cell.
            FormServer.ReportPCDataGrid2.ClearReportPCSoftware()

            SoftwareSelected = NomeSoftware
            VersioneSelected = VersioneSoftware
            VendorSelected = VendorSoftware

            Dim db = Database.GetInstance(False, Nothing)

            ' Maps the clicked column to the list it stands for: 3 currently installed, 4 newly
            ' installed, 5 removed.
            If Indexcolumselected = 5 Then colonna = 5
            If Indexcolumselected = 4 Then colonna = 4
            If Indexcolumselected = 3 Then colonna = 3

            ' Every entry with the same name, vendor and version contributes, so duplicate entries
            ' in the shared list add their computers again.
            For Each rs As ReportSoftware In InternalSoftwareReportList
                If rs.NomeSoftware = NomeSoftware And rs.Vendor = VendorSoftware And
                    rs.VersioneSoftware = VersioneSoftware Then
                    Dim listpcnew As List(Of Computer) = rs.GetInstallListPC()
                    Dim listpcdelete As List(Of Computer) = rs.GetRemovedListPC()
                    Dim listpccurrentlyinstall As List(Of Computer) = rs.GetCurrentlyInstallListPC

                    If colonna = 4 Then
                        For Each rsh As Computer In listpcnew
                            FormServer.ReportPCDataGrid2.PopulatingReportPCSoftware(rsh, rs.Id_Software, Nothing)

                        Next
                    End If

                    If colonna = 5 Then

                        For Each rsh As Computer In listpcdelete
                            FormServer.ReportPCDataGrid2.PopulatingReportPCSoftware(rsh, rs.Id_Software, Nothing)

                        Next
                    End If

                    If colonna = 3 Then
                        For Each rsh As Computer In listpccurrentlyinstall
                            FormServer.ReportPCDataGrid2.PopulatingReportPCSoftware(rsh, rs.Id_Software, Nothing)

                        Next
                    End If

                End If

            Next
            ' Saved only after the loop finishes; an exception leaves the old key, so the next
            ' selection of this cell reloads.
            ReportPCDataGrid.last_string_pc_software = FormServer.Instance.string_pc_software

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly)
        End Try


    End Sub

    Dim db As CommonLibrary.Database
    Dim config As ZALVAVIAConfig

    ''' <summary>
    ''' Per ogni software selezionato, va a verificare quali computer appartengono a quel software e li aggiunge
    ''' alla reportpcdatagrid. Necessita quindi della reportsoftwarelist tra i parametri.
    ''' </summary>
    ''' <param name="SoftwareReportList"></param>
    Public Sub PopulatingReportSoftware(ByVal SoftwareReportList As List(Of ReportSoftware))


        Dim elemento As String
        Dim stringavelocepc As String = FormServer.TextBox2.Text
        Dim a As Integer = 0
        Dim pcforvelocemode As String = AppStrings.DefaultText()
        Dim manufacturervelocemode As String = AppStrings.DefaultText()
        Dim modelvelocemode As String = AppStrings.DefaultText()
        Dim verificapc As Boolean = True
        Dim tron As String()
        ' Quick-search text is split on the separator; a token equal to a key takes the following
        ' token, with the strip text removed, as its value. For example, tokens [pc key, "X"] set
        ' pcforvelocemode to "X" after stripping. A later repeat of a key overwrites the earlier
        ' value.
        tron = Split(stringavelocepc, AppStrings.QuickSearchSeparator())
        For Each elemento In tron
            ' The a + 1 < tron.Length test keeps a key that is the last token from indexing past
            ' the array.
            If Trim(elemento) = AppStrings.QuickSearchPcKey() AndAlso a + 1 < tron.Length Then
                pcforvelocemode = Replace(tron(a + 1), AppStrings.QuickSearchStrip(), AppStrings.DefaultText())
            End If
            If Trim(elemento) = AppStrings.QuickSearchManufacturerKey() AndAlso a + 1 < tron.Length Then
                manufacturervelocemode = Replace(tron(a + 1), AppStrings.QuickSearchStrip(), AppStrings.DefaultText())
            End If
            If Trim(elemento) = AppStrings.QuickSearchModelKey() AndAlso a + 1 < tron.Length Then
                modelvelocemode = Replace(tron(a + 1), AppStrings.QuickSearchStrip(), AppStrings.DefaultText())
            End If
            a = a + 1
        Next


        config = FormServer.Instance.config
        db = FormServer.Instance.db
        ' The four stored variables are removed before the loop so that only the software shown by
        ' this run is written back.
        db.RemoveTabVar(AppStrings.TabVarSoftwareCounts(), AppStrings.DefaultText(), AppStrings.DefaultText())
        db.RemoveTabVar(AppStrings.TabVarCurrentlyInstalled(), AppStrings.DefaultText(), AppStrings.DefaultText())
        db.RemoveTabVar(AppStrings.TabVarNewInstalled(), AppStrings.DefaultText(), AppStrings.DefaultText())
        db.RemoveTabVar(AppStrings.TabVarRemoved(), AppStrings.DefaultText(), AppStrings.DefaultText())
        For Each rs As ReportSoftware In SoftwareReportList
            Dim listpcnew As List(Of Computer) = rs.GetInstallListPC()
            Dim listpcdelete As List(Of Computer) = rs.GetRemovedListPC()
            Dim listpccurrentlyinstall As List(Of Computer) = rs.GetCurrentlyInstallListPC

            For Each c As Computer In listpcnew
                db.UpdateNotApproved(c.Serial, 1)
            Next


            For Each c As Computer In listpcdelete
                db.UpdateNotApproved(c.Serial, 1)
            Next


            ' Comparison binds before Not, so this reads Not ((Length > 0) = 0). The filter block
            ' therefore runs only when the trimmed quick-search text is not blank; otherwise
            ' verificapc stays True and every software with at least one computer is shown.
            If Not stringavelocepc.Trim.ToString.Length > 0 = 0 Then
                ' Reset for each software. Any match on computer name, manufacturer or model among
                ' currently installed or removed computers sets it back to True; newly installed
                ' computers are not checked.
                verificapc = False
                If pcforvelocemode <> Nothing Then
                    If pcforvelocemode.Trim.ToString.Length > 0 Then
                        For Each ttrn In listpccurrentlyinstall
                            If ttrn.ComputerName = pcforvelocemode Then verificapc = True
                        Next


                        For Each ttrn In listpcdelete
                            If ttrn.ComputerName = pcforvelocemode Then verificapc = True
                        Next

                    End If
                End If


                If manufacturervelocemode <> Nothing Then
                    If manufacturervelocemode.Trim.ToString.Length > 0 Then
                        For Each ttrn In listpccurrentlyinstall
                            If ttrn.Manufacturer = manufacturervelocemode Then verificapc = True
                        Next

                        For Each ttrn In listpcdelete
                            If ttrn.Manufacturer = manufacturervelocemode Then verificapc = True
                        Next
                    End If
                End If


                If modelvelocemode <> Nothing Then
                    If modelvelocemode.Trim.ToString.Length > 0 Then

                        For Each ttrn In listpccurrentlyinstall
                            If ttrn.Model = modelvelocemode Then verificapc = True
                        Next

                        For Each ttrn In listpcdelete
                            If ttrn.Model = modelvelocemode Then verificapc = True
                        Next
                    End If
                End If

            End If

            If verificapc = True Then
                ' Software with three empty lists gets no row even when it passes the filter.
                If listpccurrentlyinstall.Count > 0 Or listpcnew.Count > 0 Or listpcdelete.Count > 0 Then
                    ' Values go in column order: name, vendor, version, the three counts, then the
                    ' monitor flag.
                    Rows.Add(rs.NomeSoftware, rs.Vendor, rs.VersioneSoftware, listpccurrentlyinstall.Count, listpcnew.Count, listpcdelete.Count, rs.Monitor)
                    ' Database variables are written only when FormServer reports VerificatedKey.
                    If FormServer.Instance.VerificatedKey Then

                        ' Stores the three counts as one string, e.g. counts 3, 1 and 0 give "3" &
                        ' separator & "1" & separator & "0".
                        db.AddTabVar(AppStrings.TabVarSoftwareCounts(), rs.Id_Software, listpccurrentlyinstall.Count & AppStrings.ListSeparator() & listpcnew.Count & AppStrings.ListSeparator() & listpcdelete.Count)

                        If listpccurrentlyinstall.Count > 0 Then
                            Dim newlistpccurrent As String = AppStrings.DefaultText()
                            For Each rsh As Computer In listpccurrentlyinstall
                                ' Each id is appended after a separator, starting from
                                ' AppStrings.DefaultText(), so ids 7 and 9 give DefaultText &
                                ' separator & "7" & separator & "9".
                                newlistpccurrent = newlistpccurrent & AppStrings.ListSeparator() & rsh.Id
                            Next
                            db.AddTabVar(AppStrings.TabVarCurrentlyInstalled(), rs.Id_Software, newlistpccurrent)
                        End If

                        If listpcnew.Count > 0 Then
                            Dim newlistpcnew As String = AppStrings.DefaultText()


                            For Each rsh As Computer In listpcnew
                                newlistpcnew = newlistpcnew & AppStrings.ListSeparator() & rsh.Id
                            Next

                            db.AddTabVar(AppStrings.TabVarNewInstalled(), rs.Id_Software, newlistpcnew)

                        End If

                        If listpcdelete.Count > 0 Then
                            Dim newlistpcdelete As String = AppStrings.DefaultText()

                            For Each rsh As Computer In listpcdelete
                                newlistpcdelete = newlistpcdelete & AppStrings.ListSeparator() & rsh.Id
                            Next
                            db.AddTabVar(AppStrings.TabVarRemoved(), rs.Id_Software, newlistpcdelete)
                        End If
                    End If
                End If
            End If
        Next
        ' Every element is added for lookups, so clicking any shown row finds its entry.
        If SoftwareReportList.Count > 0 Then InternalSoftwareReportList.AddRange(SoftwareReportList)

    End Sub

    ''' <summary>
    ''' Al sort della datagridview vado a pulire la reportPCdatagrid2 per cercare di evitare
    ''' che rimangano PC relativi ad altra selezione prima del sort.
    ''' </summary>
    ''' <param name="e"></param>
    Protected Overrides Sub OnSorted(e As EventArgs)
        ' Only the second grid is cleared; the saved key in
        ' ReportPCDataGrid.last_string_pc_software is left as it was.
        FormServer.ReportPCDataGrid2.ClearReportPCSoftware()
    End Sub


    ''' <summary>
    ''' Lets other code replay a cell click through OnCellClick; any exception from the click
    ''' handling is discarded.
    ''' </summary>
    Public Sub simula_clic(ByVal e As DataGridViewCellEventArgs)
        Try
            Me.OnCellClick(e)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' OnCellMouseUp della ReportDataGrid
    ''' ## Questa funzione è stata modificata e se non risolvibile ripristinare il filtro sul valore della riga
    ''' ## Se si vuole visualizzare solo le colonne relative al vendor software o name software, modificare nella funzione la condizione
    ''' Before there would be onCellMouseDown that has clicked on a cell with
    ''' the mouse button but not released. But if you click the right mouse button
    ''' you should not select that cell even if it is clicked, since it confuses the user
    ''' that the context menu refers to the previously selected cell.
    ''' So, for removing the way of selecting a cell with the mouse move, the
    ''' protected method OnCellMouseMove was replaced with the protected method OnCellMouseUp. It
    ''' selects the cell only when the mouse button is released.
    ''' </summary>
    Protected Overrides Sub OnCellMouseUp(e As DataGridViewCellMouseEventArgs)

        Try
            If Me.RowCount > 0 Then
                Dim i As Integer

                ' Calls the base mouse-down handling at release time, so the cell is selected on
                ' button release.
                MyBase.OnCellMouseDown(e)
                ' Assumes a current row exists once RowCount > 0; otherwise the exception is
                ' swallowed by the Catch below.
                i = Me.CurrentRow.Index
                Dim contatore As Integer
                Dim colone_key As String
                NomeSoftware = Me.Rows(i).Cells(0).Value.ToString()
                VendorSoftware = Me.Rows(i).Cells(1).Value.ToString()
                VersioneSoftware = Me.Rows(i).Cells(2).Value.ToString()
                ' Read as a string here and compared with True in the monitor branch, where it is
                ' converted to Boolean.
                Dim valore_prop As String = Me.CurrentCell.Value.ToString()
                Dim c As Point = Me.CurrentCellAddress
                contatore = c.X
                colone_key = Me.Columns(contatore).Name
                ReportDataGrid.columselected = Me.Columns(contatore).Index
                FormServer.Instance.string_pc_software = NomeSoftware & VendorSoftware &
                    VersioneSoftware & ReportDataGrid.columselected


                ' Unlike OnSelectionChanged, there is no key comparison here: every mouse release
                ' reloads the second grid.
                FormServer.ReportPCDataGrid2.ClearReportPCSoftware()


                ' With ctrl set, EasyQueryClass.AddWhere rebuilds FormServer.Reportsoftware from
                ' this grid, and the result is shown in FormServer.TextBox1.
                If FormServer.Instance.ctrl = True Then
                    Dim a = New EasyQueryClass
                    FormServer.Reportsoftware = a.AddWhere(Me, FormServer.Reportsoftware, FormServer.Instance.ctrl).ToString
                    FormServer.TextBox1.Text = FormServer.Reportsoftware
                End If


                For Each rs As ReportSoftware In InternalSoftwareReportList
                    If rs.NomeSoftware = NomeSoftware And rs.Vendor = VendorSoftware And
                        rs.VersioneSoftware = VersioneSoftware Then
                        Dim listpcnew As List(Of Computer) = rs.GetInstallListPC()
                        Dim listpcdelete As List(Of Computer) = rs.GetRemovedListPC()
                        Dim listpccurrentlyinstall As List(Of Computer) = rs.GetCurrentlyInstallListPC

                        ' Uses the column under the mouse from e rather than the current cell, and
                        ' passes the column name as the third argument to
                        ' PopulatingReportPCSoftware.
                        If e.ColumnIndex = 4 Then
                            For Each rsh As Computer In listpcnew
                                FormServer.ReportPCDataGrid2.PopulatingReportPCSoftware(rsh, rs.Id_Software, colone_key)

                            Next
                        End If

                        If e.ColumnIndex = 5 Then

                            For Each rsh As Computer In listpcdelete
                                FormServer.ReportPCDataGrid2.PopulatingReportPCSoftware(rsh, rs.Id_Software, colone_key)
                            Next

                        End If

                        If e.ColumnIndex = 3 Then
                            For Each rsh As Computer In listpccurrentlyinstall
                                FormServer.ReportPCDataGrid2.PopulatingReportPCSoftware(rsh, rs.Id_Software, colone_key)
                            Next
                        End If


                        ' Column 6 is the monitor check box; a header click has RowIndex -1 and is
                        ' excluded.
                        If e.ColumnIndex = 6 AndAlso e.RowIndex >= 0 Then
                            ' Users whose decrypted role equals AppStrings.DeniedRole() get a
                            ' message, and the handler leaves before saving the key.
                            If FormServer.AES.AES_Decrypt(LoginForm.role, FormServer.pippa) = AppStrings.DeniedRole() Then
                                MsgBox(AppStrings.MonitorDeniedMessage(), MsgBoxStyle.OkOnly, AppStrings.MonitorDeniedTitle())
                                Exit Sub
                            End If

                            config = FormServer.Instance.config
                            Dim valoresotto As Integer
                            db = FormServer.Instance.db
                            ' The stored value is the new state: a checked cell ("True") stores 0
                            ' and is then unchecked, while an unchecked cell stores 1 and becomes
                            ' checked.
                            If valore_prop = True Then

                                valoresotto = 0
                            Else
                                valoresotto = 1
                            End If
                            db.CangeSoftwareMonitor(rs.Id_Software, valoresotto)

                            ' The cell is flipped by hand after the database call, so the grid
                            ' matches the value just stored.
                            If CurrentCell.Value = True Then

                                CurrentCell.Value = False

                            Else
                                CurrentCell.Value = True
                            End If
                        End If


                        ' With Button3 enabled, a click on name, version or vendor adds a
                        ' condition through AddWhere; this runs once for each matching entry in
                        ' the shared list.
                        If FormServer.Button3.Enabled = True Then
                            If e.ColumnIndex = 0 Or e.ColumnIndex = 2 Or e.ColumnIndex = 1 Then
                                Dim a = New EasyQueryClass
                                FormServer.Reportsoftware = a.AddWhere(Me, FormServer.Instance.Reportsoftware, FormServer.Instance.ctrl).ToString
                                FormServer.TextBox1.Text = FormServer.Instance.Reportsoftware
                            End If
                        End If

                    End If
                Next
                ' Saves the key so that a following selection change on the same cell in
                ' OnSelectionChanged does not reload the second grid.
                ReportPCDataGrid.last_string_pc_software = FormServer.Instance.string_pc_software
            End If
        Catch ex As Exception

        End Try
    End Sub

End Class
