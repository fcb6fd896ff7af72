''' <summary>
''' A DataGridView that lists software records in five columns (name, vendor, version, date, monitor
''' flag) and reacts to clicks on them. The columns are built in inizializza_Datagrid when the
''' control gets a parent at run time, so PopulatingSoftware must run after that. PopulatingSoftware
''' fills the rows, writes the same data to a text file and keeps the list. OnCellClick reads the
''' clicked row's name, vendor and version. It then either toggles monitoring in the database
''' through FormServer.Instance.db, or passes the grid to EasyQueryClass.AddWhere to extend the
''' filter in FormServer.Instance.software.
''' </summary>
Public Class SoftwareDataGrid
    Inherits DataGridView

    ''' <summary>
    ''' These indexes must match the order given to Columns.AddRange in inizializza_Datagrid,
    ''' because OnCellClick reads cells and chooses its branch by them.
    ''' </summary>
    Private Const NameSoftwareColumnIndex As Integer = 0
    Private Const VendorColumnIndex As Integer = 1
    Private Const VersionSoftwareColumnIndex As Integer = 2
    Private Const DateColumnIndex As Integer = 3
    Private Const MonitorColumnIndex As Integer = 4


    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents NameSoftware As DataGridViewTextBoxColumn
    Friend WithEvents Vendor As DataGridViewTextBoxColumn
    Friend WithEvents VersionSoftware As DataGridViewTextBoxColumn
    Friend WithEvents DatePc As DataGridViewTextBoxColumn
    Friend WithEvents Monitor As DataGridViewCheckBoxColumn

    ''' <summary>
    ''' db and config are refreshed from FormServer.Instance on each populate and each monitor
    ''' click, not once at construction.
    ''' </summary>
    Private db As CommonLibrary.Database
    Private config As CommonLibrary.ITAssetTool.DataType.ZALVAVIAConfig

    ''' <summary>
    ''' Set at the end of PopulatingSoftware, even when writing the file failed.
    ''' </summary>
    Dim InternalSoftwareList As Generic.List(Of CommonLibrary.ITAssetTool.DataType.Software)


    Public Sub inizializza_Datagrid()
        ' DataGridView1 is a separate grid used only to bracket setup with BeginInit/EndInit; the
        ' columns, size, name and styles are applied to this control itself.
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.NameSoftware = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Vendor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VersionSoftware = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DatePc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Monitor = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NameSoftware, Me.Vendor, Me.VersionSoftware, Me.DatePc, Me.Monitor})
        Me.Location = New System.Drawing.Point(12, 12)
        Me.Name = baa.bae.es
        Me.Size = New System.Drawing.Size(240, 150)
        Me.TabIndex = 0
        '
        'NameSoftware
        '
        Me.NameSoftware.HeaderText = baa.bae.bW

        Me.NameSoftware.Name = baa.bae.bW
        '
        'Vendor
        '
        Me.Vendor.HeaderText = baa.bae.bw

        Me.Vendor.Name = baa.bae.bw
        '
        'VersionSoftware
        '
        Me.VersionSoftware.HeaderText = baa.bae.bX

        Me.VersionSoftware.Name = baa.bae.bX
        '
        'DatePc
        '
        Me.DatePc.HeaderText = baa.bae.dY

        Me.DatePc.Name = baa.bae.dY
        '
        'Monitor
        '
        Me.Monitor.HeaderText = baa.bae.Fu
        Me.Monitor.Name = baa.bae.Fu
        '
        'DataGridView1
        '
        Me.RowsDefaultCellStyle.BackColor = Color.Azure
        Me.AlternatingRowsDefaultCellStyle.BackColor = Color.White
        Me.RowsDefaultCellStyle.SelectionBackColor = Color.SkyBlue
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout()
        Me.PerformLayout()

    End Sub

    Public Sub New()

    End Sub


    Protected Overrides Sub OnParentChanged(e As EventArgs)
        MyBase.OnParentChanged(e)

        ' Skipping design mode keeps the designer from building the columns; at run time they are
        ' created whenever the control is given a parent.
        If Not Me.DesignMode Then
            inizializza_Datagrid()

        End If
    End Sub

    Public Sub PopulatingSoftware(SoftwareList As Generic.List(Of CommonLibrary.ITAssetTool.DataType.Software))
        Dim writer As System.IO.StreamWriter = Nothing
        ' The export button stays disabled while the file is written and is re-enabled after the
        ' Try block, whether or not writing failed.
        FormServer.Instance.Bt_excel.Enabled = False
        config = FormServer.Instance.config
        db = FormServer.Instance.db
        Try
            ' File.CreateText overwrites any existing file at this path; the first line written
            ' comes before any data rows.
            writer = System.IO.File.CreateText(baa.bae.Gf)
            writer.WriteLine(baa.bae.GG)
            ' Existing rows are cleared, so each call replaces the grid contents instead of
            ' appending.
            Me.Rows.Clear()
            Dim datastring As String
            For Each mysoft In SoftwareList
                ' DatePC goes through CInt and EpochToDateTime, is formatted with String.Format
                ' using baa.bae.bi, and is parsed back to a Date. A value too large for an
                ' Integer, or a string Date.Parse cannot read, throws into the Catch and keeps
                ' only the rows added so far.
                datastring = String.Format(baa.bae.bi, Date.Parse(CStr(CommonLibrary.ManagementDate.EpochToDateTime(CInt(mysoft.DatePC)))))
                Me.Rows.Add(mysoft.NomeSoftware, mysoft.Vendor, mysoft.VersioneSoftware, Date.Parse(datastring), mysoft.Monitor)
                ' Each software becomes one file line with its five fields in column order and
                ' baa.bae.EA between them.
                writer.WriteLine(mysoft.NomeSoftware & baa.bae.EA & mysoft.Vendor & baa.bae.EA & mysoft.VersioneSoftware & baa.bae.EA & CStr(Date.Parse(datastring)) & baa.bae.EA & CStr(mysoft.Monitor))
            Next
            writer.Close()
        Catch e As Exception
            ' On any error a message is shown, the writer is closed if it was opened, and the
            ' method goes on to re-enable the button.
            MsgBox(baa.bae.Gg, , baa.bae.dQ)
            If Not writer Is Nothing Then

                writer.Close()
            End If
        End Try
        FormServer.Instance.Bt_excel.Enabled = True
        Me.InternalSoftwareList = SoftwareList
    End Sub

    Protected Overrides Sub OnCellClick(e As DataGridViewCellEventArgs)
        ' An empty grid has no current row, so the click is ignored.
        If Me.Rows.Count = 0 Then Exit Sub
        Dim selectedName, selectedVendor, selectedVersion As String
        Dim ActualRowIndex As Integer = Me.CurrentRow.Index
        selectedName = Me.Rows(ActualRowIndex).Cells(NameSoftwareColumnIndex).Value
        selectedVendor = Me.Rows(ActualRowIndex).Cells(VendorColumnIndex).Value
        selectedVersion = Me.Rows(ActualRowIndex).Cells(VersionSoftwareColumnIndex).Value
        ' For the monitor column this string is later converted with CType to Boolean, so "True"
        ' or "False" decides the toggle direction.
        Dim valore As String = CType(Me.CurrentCell.Value, String)
        Dim clickedcol As Integer = Me.CurrentCellAddress.X

        Dim valoreName As String = Me.Columns(clickedcol).Name

        ' Clicks on the monitor column header (RowIndex -1) match neither branch and do nothing.
        If e.ColumnIndex = MonitorColumnIndex AndAlso e.RowIndex >= 0 Then
            ' The logged-in role is decrypted with FormServer.pippa; when it equals baa.bae.Eu,
            ' the user is warned and nothing changes.
            If ValleFen.FormServer.AES.AES_Decrypt(LoginForm.role, FormServer.pippa) = baa.bae.Eu Then
                MsgBox(baa.bae.EV, , baa.bae.Ev)
                Exit Sub
            End If
            config = FormServer.Instance.config
            db = FormServer.Instance.db

            Dim Toggle As Boolean
            ' With CheckBox2 checked, the change applies after a Yes/No confirmation to every
            ' software returned for the current filter; otherwise it applies only to records
            ' matching the clicked row.
            If FormServer.Instance.CheckBox2.Checked Then
                Dim monitorstring As String = Nothing
                If CType(valore, Boolean) = False Then
                    monitorstring = baa.bae.GH
                Else
                    monitorstring = baa.bae.Gh
                End If

                Dim MessageMonitor = baa.bae.GI & monitorstring & baa.bae.EY
                If MsgBox(MessageMonitor, MsgBoxStyle.YesNo, baa.bae.Gi) = MsgBoxResult.Yes Then
                    System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
                    Dim mysoftwarelist As New Generic.List(Of CommonLibrary.ITAssetTool.DataType.Software)
                    Dim software_string_group As String
                    ' A filter longer than three characters is kept and prefixed with baa.bae.GJ,
                    ' while a filter of three characters or fewer is replaced by baa.bae.Gj.
                    If FormServer.Instance.CheckBox10.Checked Then
                        If FormServer.software.Length > 3 Then
                            software_string_group = baa.bae.GJ + FormServer.Instance.software
                        Else
                            software_string_group = baa.bae.Gj
                        End If
                    Else
                        software_string_group = FormServer.Instance.software
                    End If
                    For Each mysw In db.GetSoftware(software_string_group, baa.bae.GK, Nothing, False)
                        mysoftwarelist.Add(CType(mysw, CommonLibrary.ITAssetTool.DataType.Software))
                    Next
                    Dim row As Integer = 0
                    For Each mysoftware In mysoftwarelist

                        ' Toggle is the opposite of the clicked value: a cell showing True sends
                        ' False to CangeSoftwareMonitor for every record, and False sends True.
                        If CType(valore, Boolean) = False Then
                            Toggle = True
                        End If
                        If CType(valore, Boolean) = True Then
                            Toggle = False
                        End If
                        db.CangeSoftwareMonitor(mysoftware.Id_Software, Toggle)
                        ' monitorstring was picked from the clicked value, so grid rows from index
                        ' 0 upward get the same new value as Toggle, one row per database record.
                        If monitorstring = baa.bae.Gh Then
                            Me.Rows(row).Cells(MonitorColumnIndex).Value = False
                        Else
                            Me.Rows(row).Cells(MonitorColumnIndex).Value = True
                        End If
                        row += 1
                    Next
                    System.Windows.Forms.Cursor.Current = Cursors.Default
                End If
            Else
                Dim mysoftwarelist As New Generic.List(Of CommonLibrary.ITAssetTool.DataType.Software)
                If mysoftwarelist.Count = 0 Then

                    For Each mysw In db.GetSoftware(FormServer.Instance.software, baa.bae.GK, Nothing, False)
                        mysoftwarelist.Add(CType(mysw, CommonLibrary.ITAssetTool.DataType.Software))
                    Next

                End If

                For Each mysoft In mysoftwarelist
                    ' A record matches only when name, vendor and version all equal the clicked
                    ' row's. valore is not re-read, so every match gets the same new flag.
                    If mysoft.NomeSoftware = selectedName And mysoft.Vendor = selectedVendor And mysoft.VersioneSoftware = selectedVersion Then
                        Try
                            If CType(valore, Boolean) = False Then
                                Toggle = True
                                Me.CurrentCell.Value = True
                            Else
                                Toggle = False
                                Me.CurrentCell.Value = False
                            End If
                            db.CangeSoftwareMonitor(mysoft.Id_Software, Toggle)
                        Catch ex As Exception
                            MsgBox(ex.Message, , baa.bae.dQ)
                        End Try

                    End If
                Next


            End If
        ElseIf e.ColumnIndex = NameSoftwareColumnIndex Or e.ColumnIndex = VersionSoftwareColumnIndex Or e.ColumnIndex = VendorColumnIndex Then

            ' The returned filter replaces FormServer.Instance.software and is shown in TextBox1,
            ' so later GetSoftware calls in monitor clicks use it.
            Dim _EasyQueryClass As New CommonLibrary.EasyQueryClass

            FormServer.Instance.software = _EasyQueryClass.AddWhere(Me, FormServer.Instance.software, FormServer.Instance.ctrl)

            FormServer.Instance.TextBox1.Text = FormServer.Instance.software

        End If

    End Sub
End Class
