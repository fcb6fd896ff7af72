Partial Class ComputerDataGrid
    Inherits System.Windows.Forms.DataGridView

    Friend WithEvents Enable As System.Windows.Forms.DataGridViewCheckBoxColumn

    Public Sub inizializza_Datagrid()

        Me.updating = False
        Me.updating_sub_tab = False

        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.ComputerName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UserName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Manufacturer = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Format = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Model = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SystemType = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PhisycalMemory = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Serial = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WinFirewall = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Antivirus = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AvEnabled = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AvUpdated = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Office = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Resolution = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MonitorSize = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Enable = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.Note = New System.Windows.Forms.DataGridViewImageColumn
        Me.Uptime = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DateMemory = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Warranty = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MassiveApprovedSoftware = New System.Windows.Forms.DataGridViewCheckBoxColumn
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '

        Me.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ComputerName, Me.UserName, Me.Manufacturer, Me.Format, Me.Model, Me.SystemType, Me.PhisycalMemory, Me.Serial, Me.WinFirewall, Me.Antivirus, Me.AvEnabled, Me.AvUpdated, Me.Office, Me.Resolution, Me.MonitorSize, Me.Enable, Me.DateMemory, Me.Warranty, Me.Uptime, Me.MassiveApprovedSoftware, Me.Note})
        Me.PhisycalMemory.CellTemplate.ValueType = GetType(System.Int64)
        Me.Location = New System.Drawing.Point(12, 12)
        Me.Name = Texts.GridName
        Me.Size = New System.Drawing.Size(240, 150)
        Me.TabIndex = 0
        '
        'ComputerName
        '
        Me.ComputerName.HeaderText = Texts.ComputerNameColumn
        Me.ComputerName.Name = Texts.ComputerNameColumn
        '
        'UserName
        '
        Me.UserName.HeaderText = Texts.UserNameColumn
        Me.UserName.Name = Texts.UserNameColumn
        '
        'Manufacturer
        '
        Me.Manufacturer.HeaderText = Texts.ManufacturerColumn
        Me.Manufacturer.Name = Texts.ManufacturerColumn
        '
        'Format
        '
        Me.Format.HeaderText = Texts.FormatColumn
        Me.Format.Name = Texts.FormatColumn
        '
        'Model
        '
        Me.Model.HeaderText = Texts.ModelColumn
        Me.Model.Name = Texts.ModelColumn
        '
        'SystemType
        '
        Me.SystemType.HeaderText = Texts.SystemTypeColumn
        Me.SystemType.Name = Texts.SystemTypeColumn
        '
        'PhisycalMemory
        '
        Me.PhisycalMemory.HeaderText = Texts.PhisycalMemoryColumn
        Me.PhisycalMemory.Name = Texts.PhisycalMemoryColumn
        '
        'Serial
        '
        Me.Serial.HeaderText = Texts.SerialColumn
        Me.Serial.Name = Texts.SerialColumn
        '
        'WinFirewall
        '
        Me.WinFirewall.HeaderText = Texts.WinFirewallColumn
        Me.WinFirewall.Name = Texts.WinFirewallColumn
        '
        'Antivirus
        '
        Me.Antivirus.HeaderText = Texts.AntivirusColumn
        Me.Antivirus.Name = Texts.AntivirusColumn
        '
        'AvEnabled
        '
        Me.AvEnabled.HeaderText = Texts.AvEnabledHeader
        Me.AvEnabled.Name = Texts.AvEnabledColumn
        '
        'AvUpdated
        '
        Me.AvUpdated.HeaderText = Texts.AvUpdatedHeader
        Me.AvUpdated.Name = Texts.AvUpdatedColumn
        '
        'Office
        '
        Me.Office.HeaderText = Texts.OfficeColumn
        Me.Office.Name = Texts.OfficeColumn
        '
        'Resolution
        '
        Me.Resolution.HeaderText = Texts.ResolutionColumn
        Me.Resolution.Name = Texts.ResolutionColumn
        '
        'MonitorSize
        '
        Me.MonitorSize.HeaderText = Texts.MonitorSizeColumn
        Me.MonitorSize.Name = Texts.MonitorSizeColumn
        '
        'Enable
        '
        Me.Enable.HeaderText = Texts.EnableColumn
        Me.Enable.Name = Texts.EnableColumn
        '
        'Uptime
        '
        Me.Uptime.HeaderText = Texts.UptimeColumn
        Me.Uptime.Name = Texts.UptimeColumn
        '
        'DateMemory
        '
        Me.DateMemory.HeaderText = Texts.DateColumn
        Me.DateMemory.Name = Texts.DateColumn
        '
        'Warranty
        '
        Me.Warranty.HeaderText = Texts.WarrantyColumn
        Me.Warranty.Name = Texts.WarrantyColumn
        '
        'MassiveApprovedSoftware
        '
        Me.MassiveApprovedSoftware.HeaderText = Texts.ApprovedSoftwareColumn
        Me.MassiveApprovedSoftware.Name = Texts.ApprovedSoftwareColumn

        '
        'Note
        '
        Me.Note.HeaderText = Texts.NoteColumn
        Me.Note.Name = Texts.NoteColumn

        Me.RowsDefaultCellStyle.BackColor = System.Drawing.Color.Azure
        Me.RowsDefaultCellStyle.SelectionBackColor = System.Drawing.Color.SkyBlue
        Me.AlternatingRowsDefaultCellStyle.BackColor = System.Drawing.Color.White


        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout()
        Me.PerformLayout()
    End Sub
End Class
