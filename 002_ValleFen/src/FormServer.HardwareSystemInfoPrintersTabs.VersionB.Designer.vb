Partial Class FormServer
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormServer))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ChartArea9 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend9 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series9 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea10 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend13 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series13 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea11 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend14 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series14 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim DataGridViewCellStyle77 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle78 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.ComputerDataGrid2)
        Me.TabPage1.ImageKey = My.Resources.Language.Mini_Computer
        Me.TabPage1.Location = New System.Drawing.Point(4, 31)
        Me.TabPage1.Name = My.Resources.Language.ShardedSystemis
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1336, 730)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = My.Resources.Language.SysTAB
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'DataGridBios
        '
        Me.DataGridBios.AllowUserToAddRows = False
        Me.DataGridBios.AllowUserToDeleteRows = False
        Me.DataGridBios.AllowUserToResizeRows = False
        Me.DataGridBios.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DataGridBios.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font(My.Resources.Language.BoldFont, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridBios.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridBios.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridBios.Location = New System.Drawing.Point(6, 656)
        Me.DataGridBios.Name = My.Resources.Language.DataGridBios
        Me.DataGridBios.ReadOnly = True
        Me.DataGridBios.RowHeadersVisible = False
        Me.DataGridBios.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridBios.Size = New System.Drawing.Size(255, 68)
        Me.DataGridBios.TabIndex = 12
        '
        'DataGridPhysicalDisk
        '
        Me.DataGridPhysicalDisk.AllowUserToAddRows = False
        Me.DataGridPhysicalDisk.AllowUserToDeleteRows = False
        Me.DataGridPhysicalDisk.AllowUserToResizeRows = False
        Me.DataGridPhysicalDisk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridPhysicalDisk.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font(My.Resources.Language.BoldFont, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridPhysicalDisk.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridPhysicalDisk.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridPhysicalDisk.Location = New System.Drawing.Point(979, 656)
        Me.DataGridPhysicalDisk.Name = My.Resources.Language.DataGridPhysicalDisk
        Me.DataGridPhysicalDisk.ReadOnly = True
        Me.DataGridPhysicalDisk.RowHeadersVisible = False
        Me.DataGridPhysicalDisk.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridPhysicalDisk.Size = New System.Drawing.Size(351, 68)
        Me.DataGridPhysicalDisk.TabIndex = 11
        '
        'DataGridNetwork
        '
        Me.DataGridNetwork.AllowUserToAddRows = False
        Me.DataGridNetwork.AllowUserToDeleteRows = False
        Me.DataGridNetwork.AllowUserToResizeRows = False
        Me.DataGridNetwork.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridNetwork.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font(My.Resources.Language.BoldFont, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridNetwork.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridNetwork.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridNetwork.Location = New System.Drawing.Point(265, 656)
        Me.DataGridNetwork.Name = My.Resources.Language.DataGridNetwork
        Me.DataGridNetwork.ReadOnly = True
        Me.DataGridNetwork.RowHeadersVisible = False
        Me.DataGridNetwork.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridNetwork.Size = New System.Drawing.Size(708, 68)
        Me.DataGridNetwork.TabIndex = 10
        '
        'DisplayDataGrid
        '
        Me.DisplayDataGrid.AllowUserToAddRows = False
        Me.DisplayDataGrid.AllowUserToDeleteRows = False
        Me.DisplayDataGrid.AllowUserToResizeRows = False
        Me.DisplayDataGrid.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DisplayDataGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font(My.Resources.Language.BoldFont, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DisplayDataGrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.DisplayDataGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DisplayDataGrid.Location = New System.Drawing.Point(616, 589)
        Me.DisplayDataGrid.Name = My.Resources.Language.DisplayDataGrid
        Me.DisplayDataGrid.ReadOnly = True
        Me.DisplayDataGrid.RowHeadersVisible = False
        Me.DisplayDataGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DisplayDataGrid.Size = New System.Drawing.Size(357, 61)
        Me.DisplayDataGrid.TabIndex = 8
        '
        'DataGridVideo
        '
        Me.DataGridVideo.AllowUserToAddRows = False
        Me.DataGridVideo.AllowUserToDeleteRows = False
        Me.DataGridVideo.AllowUserToResizeRows = False
        Me.DataGridVideo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DataGridVideo.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font(My.Resources.Language.BoldFont, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridVideo.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridVideo.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridVideo.Location = New System.Drawing.Point(265, 589)
        Me.DataGridVideo.Name = My.Resources.Language.DataGridVideo
        Me.DataGridVideo.ReadOnly = True
        Me.DataGridVideo.RowHeadersVisible = False
        Me.DataGridVideo.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridVideo.Size = New System.Drawing.Size(345, 61)
        Me.DataGridVideo.TabIndex = 5
        '
        'DataGridProcessor
        '
        Me.DataGridProcessor.AllowUserToAddRows = False
        Me.DataGridProcessor.AllowUserToDeleteRows = False
        Me.DataGridProcessor.AllowUserToResizeRows = False
        Me.DataGridProcessor.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DataGridProcessor.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font(My.Resources.Language.BoldFont, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridProcessor.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridProcessor.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridProcessor.Location = New System.Drawing.Point(4, 589)
        Me.DataGridProcessor.Name = My.Resources.Language.DataGridProcessor
        Me.DataGridProcessor.ReadOnly = True
        Me.DataGridProcessor.RowHeadersVisible = False
        Me.DataGridProcessor.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridProcessor.Size = New System.Drawing.Size(255, 61)
        Me.DataGridProcessor.TabIndex = 3
        '
        'DataGridDisk
        '
        Me.DataGridDisk.AllowUserToAddRows = False
        Me.DataGridDisk.AllowUserToDeleteRows = False
        Me.DataGridDisk.AllowUserToResizeRows = False
        Me.DataGridDisk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridDisk.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font(My.Resources.Language.BoldFont, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridDisk.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridDisk.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridDisk.Location = New System.Drawing.Point(979, 589)
        Me.DataGridDisk.Name = My.Resources.Language.DataGridDisk
        Me.DataGridDisk.ReadOnly = True
        Me.DataGridDisk.RowHeadersVisible = False
        Me.DataGridDisk.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridDisk.Size = New System.Drawing.Size(351, 61)
        Me.DataGridDisk.TabIndex = 1
        '
        'Label124
        '
        Me.Label124.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label124.Font = New System.Drawing.Font(My.Resources.Language.BoldFont, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label124.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label124.ImageKey = My.Resources.Language.Mini_Computer
        Me.Label124.ImageList = Me.ImageList_TabIco
        Me.Label124.Location = New System.Drawing.Point(614, 557)
        Me.Label124.Name = My.Resources.Language.Label124
        Me.Label124.Size = New System.Drawing.Size(130, 30)
        Me.Label124.TabIndex = 9
        Me.Label124.Text = My.Resources.Language.LabelDisplay
        Me.Label124.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label47
        '
        Me.Label47.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label47.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label47.ImageKey = My.Resources.Language.Mini_Video
        Me.Label47.ImageList = Me.ImageList_TabIco
        Me.Label47.Location = New System.Drawing.Point(266, 556)
        Me.Label47.Name = My.Resources.Language.Label47
        Me.Label47.Size = New System.Drawing.Size(155, 30)
        Me.Label47.TabIndex = 6
        Me.Label47.Text = My.Resources.Language.LabelSchedaVideo
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label6.Font = New System.Drawing.Font(My.Resources.Language.BoldFont, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.ImageKey = My.Resources.Language.Mini_Processor
        Me.Label6.ImageList = Me.ImageList_TabIco
        Me.Label6.Location = New System.Drawing.Point(2, 557)
        Me.Label6.Name = My.Resources.Language.Label6
        Me.Label6.Size = New System.Drawing.Size(148, 30)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = My.Resources.Language.LabelProcessor
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.ImageKey = My.Resources.Language.Mini_Hard_Disk
        Me.Label5.ImageList = Me.ImageList_TabIco
        Me.Label5.Location = New System.Drawing.Point(976, 554)
        Me.Label5.Name = My.Resources.Language.Label5
        Me.Label5.Size = New System.Drawing.Size(122, 30)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = My.Resources.Language.LabelDisk
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComputerDataGrid2
        '
        Me.ComputerDataGrid2.AllowUserToAddRows = False
        Me.ComputerDataGrid2.AllowUserToDeleteRows = False
        Me.ComputerDataGrid2.AllowUserToResizeRows = False
        Me.ComputerDataGrid2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComputerDataGrid2.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font(My.Resources.Language.BoldFont, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ComputerDataGrid2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.ComputerDataGrid2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ComputerDataGrid2.ContextMenuStrip = Me.Computers
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle9.Font = New System.Drawing.Font(My.Resources.Language.BoldFont, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ComputerDataGrid2.DefaultCellStyle = DataGridViewCellStyle9
        Me.ComputerDataGrid2.Location = New System.Drawing.Point(3, 3)
        Me.ComputerDataGrid2.MultiSelect = False
        Me.ComputerDataGrid2.Name = My.Resources.Language.ComputerDataGrid1
        Me.ComputerDataGrid2.ReadOnly = True
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle10.Font = New System.Drawing.Font(My.Resources.Language.BoldFont, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ComputerDataGrid2.RowHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.ComputerDataGrid2.RowHeadersVisible = False
        Me.ComputerDataGrid2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ComputerDataGrid2.Size = New System.Drawing.Size(1327, 548)
        Me.ComputerDataGrid2.TabIndex = 7
        '
        'Computers
        '
        Me.Computers.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ScannToolStripMenuItem, Me.DeleteToolStripMenuItem, Me.NoteToolStripMenuItem, Me.VnCConnectionToolStripMenuItem})
        Me.Computers.Name = My.Resources.Language.ComputersInfo
        Me.Computers.Size = New System.Drawing.Size(164, 92)
        '
        'ScannToolStripMenuItem
        '
        Me.ScannToolStripMenuItem.Name = My.Resources.Language.ScanPcItem
        Me.ScannToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.ScannToolStripMenuItem.Text = My.Resources.Language.ScanPc
        '
        'DeleteToolStripMenuItem
        '
        Me.DeleteToolStripMenuItem.Name = My.Resources.Language.DeleteItem
        Me.DeleteToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.DeleteToolStripMenuItem.Text = My.Resources.Language.DelInPc
        '
        'NoteToolStripMenuItem
        '
        Me.NoteToolStripMenuItem.Name = My.Resources.Language.Note
        Me.NoteToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.NoteToolStripMenuItem.Text = My.Resources.Language.SubNoteFile
        '
        'VnCConnectionToolStripMenuItem
        '
        Me.VnCConnectionToolStripMenuItem.Name = My.Resources.Language.CmdRuleVnCPort
        Me.VnCConnectionToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.VnCConnectionToolStripMenuItem.Text = My.Resources.Language.VncPort
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.Label145)
        Me.TabPage6.Controls.Add(Me.GroupBox21)
        Me.TabPage6.Controls.Add(Me.Label75)
        Me.TabPage6.Controls.Add(Me.GroupBox6)
        Me.TabPage6.Controls.Add(Me.ListView1)
        Me.TabPage6.Controls.Add(Me.GroupBox4)
        Me.TabPage6.Controls.Add(Me.LinkLabel1)
        Me.TabPage6.Controls.Add(Me.GroupBox1)
        Me.TabPage6.Controls.Add(Me.PictureBox1)
        Me.TabPage6.ImageKey = My.Resources.Language.Mini_PropertiesPC
        Me.TabPage6.Location = New System.Drawing.Point(4, 31)
        Me.TabPage6.Name = My.Resources.Language.LogInfo
        Me.TabPage6.Size = New System.Drawing.Size(1336, 730)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = My.Resources.Language.SysInf
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.Font = New System.Drawing.Font(My.Resources.Language.BoldFont, 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label145.ForeColor = System.Drawing.Color.Red
        Me.Label145.Location = New System.Drawing.Point(322, 37)
        Me.Label145.Name = My.Resources.Language.LabelNumRicordo
        Me.Label145.Size = New System.Drawing.Size(220, 13)
        Me.Label145.TabIndex = 25
        Me.Label145.Text = My.Resources.Language.DateAdd
        Me.Label145.Visible = False
        '
        'GroupBox21
        '
        Me.GroupBox21.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox21.Controls.Add(Me.Chart5)
        Me.GroupBox21.Location = New System.Drawing.Point(322, 163)
        Me.GroupBox21.Name = My.Resources.Language.GroupBoxHistoryDevice
        Me.GroupBox21.Size = New System.Drawing.Size(1001, 111)
        Me.GroupBox21.TabIndex = 24
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = My.Resources.Language.Licence
        '
        'Chart5
        '
        Me.Chart5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ChartArea9.Name = My.Resources.Language.ChartArea
        Me.Chart5.ChartAreas.Add(ChartArea9)
        Legend9.Name = My.Resources.Language.LegendIO
        Me.Chart5.Legends.Add(Legend9)
        Me.Chart5.Location = New System.Drawing.Point(3, 16)
        Me.Chart5.Name = My.Resources.Language.ChartHistoryDevice
        Series9.ChartArea = My.Resources.Language.ChartArea
        Series9.Legend = My.Resources.Language.LegendIO
        Series9.Name = My.Resources.Language.SeriesIO
        Series9.XValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.[Date]
        Series9.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Int32
        Me.Chart5.Series.Add(Series9)
        Me.Chart5.Size = New System.Drawing.Size(992, 89)
        Me.Chart5.TabIndex = 20
        Me.Chart5.Text = My.Resources.Language.ChartHistoryDevice
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font(My.Resources.Language.BoldFont, 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.ForeColor = System.Drawing.Color.Red
        Me.Label75.Location = New System.Drawing.Point(322, 19)
        Me.Label75.Name = My.Resources.Language.LabelNumUsb
        Me.Label75.Size = New System.Drawing.Size(220, 13)
        Me.Label75.TabIndex = 23
        Me.Label75.Text = My.Resources.Language.DateAdd
        Me.Label75.Visible = False
        '
        'GroupBox6
        '
        Me.GroupBox6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox6.Controls.Add(Me.Chart2)
        Me.GroupBox6.Controls.Add(Me.Chart1)
        Me.GroupBox6.Location = New System.Drawing.Point(322, 280)
        Me.GroupBox6.Name = My.Resources.Language.GroupBoxAccessSystem
        Me.GroupBox6.Size = New System.Drawing.Size(1001, 266)
        Me.GroupBox6.TabIndex = 22
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = My.Resources.Language.YearStatus
        '
        'Chart2
        '
        ChartArea10.Name = My.Resources.Language.ChartArea
        Me.Chart2.ChartAreas.Add(ChartArea10)
        Me.Chart2.Dock = System.Windows.Forms.DockStyle.Right
        Legend13.Name = My.Resources.Language.LegendIO
        Me.Chart2.Legends.Add(Legend13)
        Me.Chart2.Location = New System.Drawing.Point(573, 16)
        Me.Chart2.Name = My.Resources.Language.ChartInstallation
        Series13.ChartArea = My.Resources.Language.ChartArea
        Series13.Legend = My.Resources.Language.LegendIO
        Series13.Name = My.Resources.Language.SeriesIO
        Me.Chart2.Series.Add(Series13)
        Me.Chart2.Size = New System.Drawing.Size(425, 247)
        Me.Chart2.TabIndex = 21
        Me.Chart2.Text = My.Resources.Language.ChartInstallation
        '
        'Chart1
        '
        ChartArea11.Name = My.Resources.Language.ChartArea
        Me.Chart1.ChartAreas.Add(ChartArea11)
        Me.Chart1.Dock = System.Windows.Forms.DockStyle.Left
        Legend14.Name = My.Resources.Language.LegendIO
        Me.Chart1.Legends.Add(Legend14)
        Me.Chart1.Location = New System.Drawing.Point(3, 16)
        Me.Chart1.Name = My.Resources.Language.ChartHistoryAttivity
        Series14.ChartArea = My.Resources.Language.ChartArea
        Series14.Legend = My.Resources.Language.LegendIO
        Series14.Name = My.Resources.Language.SeriesIO
        Series14.XValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.[Date]
        Series14.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Int32
        Me.Chart1.Series.Add(Series14)
        Me.Chart1.Size = New System.Drawing.Size(425, 247)
        Me.Chart1.TabIndex = 20
        Me.Chart1.Text = My.Resources.Language.ChartHistoryAttivity
        '
        'ListView1
        '
        Me.ListView1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ListView1.HideSelection = False
        Me.ListView1.Location = New System.Drawing.Point(14, 19)
        Me.ListView1.MultiSelect = False
        Me.ListView1.Name = My.Resources.Language.PartitionListView
        Me.ListView1.Size = New System.Drawing.Size(299, 696)
        Me.ListView1.SmallImageList = Me.ImageList1
        Me.ListView1.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.ListView1.StateImageList = Me.ImageList1
        Me.ListView1.TabIndex = 19
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.List
        '
        'ImageList1
        '
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth24Bit
        Me.ImageList1.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.Controls.Add(Me.Label44)
        Me.GroupBox4.Controls.Add(Me.Label45)
        Me.GroupBox4.Controls.Add(Me.Label42)
        Me.GroupBox4.Controls.Add(Me.Label43)
        Me.GroupBox4.Controls.Add(Me.Label40)
        Me.GroupBox4.Controls.Add(Me.Label41)
        Me.GroupBox4.Controls.Add(Me.Label38)
        Me.GroupBox4.Controls.Add(Me.Label39)
        Me.GroupBox4.Controls.Add(Me.Label30)
        Me.GroupBox4.Controls.Add(Me.Label31)
        Me.GroupBox4.Controls.Add(Me.Label32)
        Me.GroupBox4.Controls.Add(Me.Label33)
        Me.GroupBox4.Controls.Add(Me.Label34)
        Me.GroupBox4.Controls.Add(Me.Label35)
        Me.GroupBox4.Controls.Add(Me.Label36)
        Me.GroupBox4.Controls.Add(Me.Label37)
        Me.GroupBox4.Location = New System.Drawing.Point(322, 552)
        Me.GroupBox4.Name = My.Resources.Language.GroupBoxStorage
        Me.GroupBox4.Size = New System.Drawing.Size(673, 163)
        Me.GroupBox4.TabIndex = 18
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = My.Resources.Language.SpaceInPc
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(386, 131)
        Me.Label44.Name = My.Resources.Language.FreeSpaceLetterEU
        Me.Label44.Size = New System.Drawing.Size(10, 13)
        Me.Label44.TabIndex = 15
        Me.Label44.Text = My.Resources.Language.DDDot
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(283, 131)
        Me.Label45.Name = My.Resources.Language.FreeSpaceEU
        Me.Label45.Size = New System.Drawing.Size(55, 13)
        Me.Label45.TabIndex = 14
        Me.Label45.Text = My.Resources.Language.FreeEU
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(386, 97)
        Me.Label42.Name = My.Resources.Language.FreeSpaceLetterDU
        Me.Label42.Size = New System.Drawing.Size(10, 13)
        Me.Label42.TabIndex = 13
        Me.Label42.Text = My.Resources.Language.DDDot
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(283, 97)
        Me.Label43.Name = My.Resources.Language.FreeSpaceDU
        Me.Label43.Size = New System.Drawing.Size(62, 13)
        Me.Label43.TabIndex = 12
        Me.Label43.Text = My.Resources.Language.FreeDU
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(386, 63)
        Me.Label40.Name = My.Resources.Language.FreeSpaceLetterCU
        Me.Label40.Size = New System.Drawing.Size(10, 13)
        Me.Label40.TabIndex = 11
        Me.Label40.Text = My.Resources.Language.DDDot
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(283, 63)
        Me.Label41.Name = My.Resources.Language.FreeSpaceCU
        Me.Label41.Size = New System.Drawing.Size(89, 13)
        Me.Label41.TabIndex = 10
        Me.Label41.Text = My.Resources.Language.FreeCU
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(386, 29)
        Me.Label38.Name = My.Resources.Language.FreeSpaceLetterBU
        Me.Label38.Size = New System.Drawing.Size(10, 13)
        Me.Label38.TabIndex = 9
        Me.Label38.Text = My.Resources.Language.DDDot
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(283, 29)
        Me.Label39.Name = My.Resources.Language.FreeSpaceBU
        Me.Label39.Size = New System.Drawing.Size(71, 13)
        Me.Label39.TabIndex = 8
        Me.Label39.Text = My.Resources.Language.FreeBU
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(108, 63)
        Me.Label30.Name = My.Resources.Language.SystemSpaceLetterUsceCU
        Me.Label30.Size = New System.Drawing.Size(10, 13)
        Me.Label30.TabIndex = 7
        Me.Label30.Text = My.Resources.Language.DDDot
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(20, 63)
        Me.Label31.Name = My.Resources.Language.SystemSpaceUsceCU
        Me.Label31.Size = New System.Drawing.Size(73, 13)
        Me.Label31.TabIndex = 6
        Me.Label31.Text = My.Resources.Language.LabelSystem
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(108, 131)
        Me.Label32.Name = My.Resources.Language.SystemSpaceLetterEU
        Me.Label32.Size = New System.Drawing.Size(10, 13)
        Me.Label32.TabIndex = 5
        Me.Label32.Text = My.Resources.Language.DDDot
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(20, 131)
        Me.Label33.Name = My.Resources.Language.SystemSpaceEU
        Me.Label33.Size = New System.Drawing.Size(33, 13)
        Me.Label33.TabIndex = 4
        Me.Label33.Text = My.Resources.Language.Enterprices
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(108, 97)
        Me.Label34.Name = My.Resources.Language.SystemSpaceLetterDU
        Me.Label34.Size = New System.Drawing.Size(10, 13)
        Me.Label34.TabIndex = 3
        Me.Label34.Text = My.Resources.Language.DDDot
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(20, 97)
        Me.Label35.Name = My.Resources.Language.SystemSpaceDU
        Me.Label35.Size = New System.Drawing.Size(39, 13)
        Me.Label35.TabIndex = 2
        Me.Label35.Text = My.Resources.Language.SystemData
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(108, 29)
        Me.Label36.Name = My.Resources.Language.SystemSpaceLetterBU
        Me.Label36.Size = New System.Drawing.Size(10, 13)
        Me.Label36.TabIndex = 1
        Me.Label36.Text = My.Resources.Language.DDDot
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(20, 29)
        Me.Label37.Name = My.Resources.Language.SystemSpaceBU
        Me.Label37.Size = New System.Drawing.Size(38, 13)
        Me.Label37.TabIndex = 0
        Me.Label37.Text = My.Resources.Language.Boot
        '
        'LinkLabel1
        '
        Me.LinkLabel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.LinkColor = System.Drawing.Color.DodgerBlue
        Me.LinkLabel1.Location = New System.Drawing.Point(1177, 147)
        Me.LinkLabel1.Name = My.Resources.Language.LinkLabelFurtherInfo
        Me.LinkLabel1.Size = New System.Drawing.Size(146, 13)
        Me.LinkLabel1.TabIndex = 17
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = My.Resources.Language.FurtherInfo
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.LinkLabel3)
        Me.GroupBox1.Controls.Add(Me.PictureBox2)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(1001, 552)
        Me.GroupBox1.Name = My.Resources.Language.GroupBoxGeneralInfo
        Me.GroupBox1.Size = New System.Drawing.Size(322, 163)
        Me.GroupBox1.TabIndex = 16
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = My.Resources.Language.GeneralInfo
        '
        'LinkLabel3
        '
        Me.LinkLabel3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.LinkColor = System.Drawing.Color.DodgerBlue
        Me.LinkLabel3.Location = New System.Drawing.Point(224, 63)
        Me.LinkLabel3.Name = My.Resources.Language.LinkLabelUpdateInfo
        Me.LinkLabel3.Size = New System.Drawing.Size(70, 13)
        Me.LinkLabel3.TabIndex = 18
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = My.Resources.Language.Update
        '
        'PictureBox2
        '
        Me.PictureBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox2.Image = My.Resources.Resources.download
        Me.PictureBox2.Location = New System.Drawing.Point(187, 57)
        Me.PictureBox2.Name = My.Resources.Language.PictureUpdate
        Me.PictureBox2.Size = New System.Drawing.Size(35, 25)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox2.TabIndex = 8
        Me.PictureBox2.TabStop = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(140, 63)
        Me.Label15.Name = My.Resources.Language.DateStringUpdate
        Me.Label15.Size = New System.Drawing.Size(37, 13)
        Me.Label15.TabIndex = 7
        Me.Label15.Text = My.Resources.Language.DateLog
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(22, 63)
        Me.Label16.Name = My.Resources.Language.LastUpdate
        Me.Label16.Size = New System.Drawing.Size(91, 13)
        Me.Label16.TabIndex = 6
        Me.Label16.Text = My.Resources.Language.UpdateEx
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(140, 131)
        Me.Label13.Name = My.Resources.Language.InfoIdAssetZALVAVIA
        Me.Label13.Size = New System.Drawing.Size(13, 13)
        Me.Label13.TabIndex = 5
        Me.Label13.Text = My.Resources.Language.Id
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(22, 131)
        Me.Label14.Name = My.Resources.Language.IdAssetZALVAVIA
        Me.Label14.Size = New System.Drawing.Size(96, 13)
        Me.Label14.TabIndex = 4
        Me.Label14.Text = My.Resources.Language.IdAsset
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(140, 97)
        Me.Label11.Name = My.Resources.Language.TimeStringUp
        Me.Label11.Size = New System.Drawing.Size(34, 13)
        Me.Label11.TabIndex = 3
        Me.Label11.Text = My.Resources.Language.TimeLog
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(22, 97)
        Me.Label12.Name = My.Resources.Language.LastReport
        Me.Label12.Size = New System.Drawing.Size(79, 13)
        Me.Label12.TabIndex = 2
        Me.Label12.Text = My.Resources.Language.LastReportEx
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(140, 29)
        Me.Label10.Name = My.Resources.Language.DateStringAdd
        Me.Label10.Size = New System.Drawing.Size(37, 13)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = My.Resources.Language.DateLogAdd
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(22, 29)
        Me.Label2.Name = My.Resources.Language.Registration
        Me.Label2.Size = New System.Drawing.Size(82, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = My.Resources.Language.Reg
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.ErrorImage = Nothing
        Me.PictureBox1.Image = CType(resources.GetObject(My.Resources.Language.ResourceImageMapLogo), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(1097, 19)
        Me.PictureBox1.Name = My.Resources.Language.PictureLogo
        Me.PictureBox1.Size = New System.Drawing.Size(223, 120)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 15
        Me.PictureBox1.TabStop = False
        '
        'TabPage25
        '
        Me.TabPage25.Controls.Add(Me.SplitContainer7)
        Me.TabPage25.ImageKey = My.Resources.Language.Mini_Fax
        Me.TabPage25.Location = New System.Drawing.Point(4, 31)
        Me.TabPage25.Name = My.Resources.Language.ReportMailPrintAnalisys
        Me.TabPage25.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage25.Size = New System.Drawing.Size(1336, 730)
        Me.TabPage25.TabIndex = 15
        Me.TabPage25.Text = My.Resources.Language.PrintTab
        Me.TabPage25.UseVisualStyleBackColor = True
        '
        'SplitContainer7
        '
        Me.SplitContainer7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer7.Location = New System.Drawing.Point(3, 3)
        Me.SplitContainer7.Name = My.Resources.Language.SplitPrinterAnalisys
        '
        'SplitContainer7.Panel1
        '
        Me.SplitContainer7.Panel1.Controls.Add(Me.Label114)
        Me.SplitContainer7.Panel1.Controls.Add(Me.ComboBox25)
        Me.SplitContainer7.Panel1.Controls.Add(Me.CheckBox19)
        Me.SplitContainer7.Panel1.Controls.Add(Me.CheckBox18)
        Me.SplitContainer7.Panel1.Controls.Add(Me.Label112)
        Me.SplitContainer7.Panel1.Controls.Add(Me.ComboBox23)
        Me.SplitContainer7.Panel1.Controls.Add(Me.Label113)
        Me.SplitContainer7.Panel1.Controls.Add(Me.ComboBox24)
        Me.SplitContainer7.Panel1.Controls.Add(Me.ListBox16)
        '
        'SplitContainer7.Panel2
        '
        Me.SplitContainer7.Panel2.Controls.Add(Me.PrinterGrid)
        Me.SplitContainer7.Size = New System.Drawing.Size(1330, 724)
        Me.SplitContainer7.SplitterDistance = 240
        Me.SplitContainer7.TabIndex = 0
        '
        'Label114
        '
        Me.Label114.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label114.AutoSize = True
        Me.Label114.Location = New System.Drawing.Point(4, 613)
        Me.Label114.Name = My.Resources.Language.LabelOpType
        Me.Label114.Size = New System.Drawing.Size(67, 13)
        Me.Label114.TabIndex = 22
        Me.Label114.Text = My.Resources.Language.OperationType
        '
        'ComboBox25
        '
        Me.ComboBox25.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBox25.FormattingEnabled = True
        Me.ComboBox25.Items.AddRange(New Object() {My.Resources.Language.AllVariable, My.Resources.Language.PrivatePrint, My.Resources.Language.SharedPrint})
        Me.ComboBox25.Location = New System.Drawing.Point(91, 610)
        Me.ComboBox25.Name = My.Resources.Language.ComboBoxOpType
        Me.ComboBox25.Size = New System.Drawing.Size(146, 21)
        Me.ComboBox25.TabIndex = 21
        Me.ComboBox25.Text = My.Resources.Language.AllVariable
        '
        'CheckBox19
        '
        Me.CheckBox19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBox19.AutoSize = True
        Me.CheckBox19.Location = New System.Drawing.Point(141, 704)
        Me.CheckBox19.Name = My.Resources.Language.CheckShared
        Me.CheckBox19.Size = New System.Drawing.Size(97, 17)
        Me.CheckBox19.TabIndex = 20
        Me.CheckBox19.Text = My.Resources.Language.ShPrinter
        Me.CheckBox19.UseVisualStyleBackColor = True
        '
        'CheckBox18
        '
        Me.CheckBox18.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBox18.AutoSize = True
        Me.CheckBox18.Location = New System.Drawing.Point(3, 704)
        Me.CheckBox18.Name = My.Resources.Language.CheckPrivate
        Me.CheckBox18.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox18.TabIndex = 19
        Me.CheckBox18.Text = My.Resources.Language.PrPrinter
        Me.CheckBox18.UseVisualStyleBackColor = True
        '
        'Label112
        '
        Me.Label112.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label112.AutoSize = True
        Me.Label112.Location = New System.Drawing.Point(4, 640)
        Me.Label112.Name = My.Resources.Language.LabelSt
        Me.Label112.Size = New System.Drawing.Size(64, 13)
        Me.Label112.TabIndex = 18
        Me.Label112.Text = My.Resources.Language.Status
        '
        'ComboBox23
        '
        Me.ComboBox23.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBox23.FormattingEnabled = True
        Me.ComboBox23.Items.AddRange(New Object() {My.Resources.Language.ModuleUsers, My.Resources.Language.dashboard, My.Resources.Language.ModuleGroup, My.Resources.Language.ModuleInventory, My.Resources.Language.Computers, My.Resources.Language.Printer, My.Resources.Language.Software, My.Resources.Language.Winupdate, My.Resources.Language.Threats, My.Resources.Language.UsbDevice, My.Resources.Language.ConnectionDevice})
        Me.ComboBox23.Location = New System.Drawing.Point(92, 637)
        Me.ComboBox23.Name = My.Resources.Language.ComboSt
        Me.ComboBox23.Size = New System.Drawing.Size(146, 21)
        Me.ComboBox23.TabIndex = 17
        Me.ComboBox23.Text = My.Resources.Language.dashboard
        '
        'Label113
        '
        Me.Label113.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label113.AutoSize = True
        Me.Label113.Location = New System.Drawing.Point(3, 669)
        Me.Label113.Name = My.Resources.Language.LabelIp
        Me.Label113.Size = New System.Drawing.Size(82, 13)
        Me.Label113.TabIndex = 16
        Me.Label113.Text = My.Resources.Language.IP
        '
        'ComboBox24
        '
        Me.ComboBox24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBox24.FormattingEnabled = True
        Me.ComboBox24.Location = New System.Drawing.Point(92, 664)
        Me.ComboBox24.Name = My.Resources.Language.ComboIp
        Me.ComboBox24.Size = New System.Drawing.Size(146, 21)
        Me.ComboBox24.TabIndex = 15
        '
        'ListBox16
        '
        Me.ListBox16.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListBox16.FormattingEnabled = True
        Me.ListBox16.Location = New System.Drawing.Point(3, 3)
        Me.ListBox16.Name = My.Resources.Language.ListCategoryPrint
        Me.ListBox16.Size = New System.Drawing.Size(235, 602)
        Me.ListBox16.TabIndex = 14
        '
        'PrinterGrid
        '
        Me.PrinterGrid.AllowUserToAddRows = False
        Me.PrinterGrid.AllowUserToDeleteRows = False
        Me.PrinterGrid.AllowUserToResizeRows = False
        Me.PrinterGrid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrinterGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle77.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle77.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle77.Font = New System.Drawing.Font(My.Resources.Language.BoldFont, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle77.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle77.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle77.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle77.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PrinterGrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle77
        Me.PrinterGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PrinterGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ComputerPrinter, Me.PrinterName, Me.PrinterStatus, Me.PrinterPort, Me.NetworkPrinter, Me.SharedName, Me.PrinterDriver, Me.DefaultPrinter, Me.PrinterDescription, Me.PrinterLocation, Me.DatePrinter})
        Me.PrinterGrid.Location = New System.Drawing.Point(3, 3)
        Me.PrinterGrid.MultiSelect = False
        Me.PrinterGrid.Name = My.Resources.Language.PrinterGrid
        Me.PrinterGrid.RowHeadersVisible = False
        Me.PrinterGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.PrinterGrid.Size = New System.Drawing.Size(1080, 718)
        Me.PrinterGrid.TabIndex = 0
        '
        'ComputerPrinter
        '
        Me.ComputerPrinter.HeaderText = My.Resources.Language.ComputerPrinter
        Me.ComputerPrinter.Name = My.Resources.Language.ComputerPrinter
        Me.ComputerPrinter.ReadOnly = True
        '
        'PrinterName
        '
        Me.PrinterName.HeaderText = My.Resources.Language.Description
        Me.PrinterName.Name = My.Resources.Language.Description
        Me.PrinterName.ReadOnly = True
        '
        'PrinterStatus
        '
        Me.PrinterStatus.HeaderText = My.Resources.Language.Statuss
        Me.PrinterStatus.Name = My.Resources.Language.Statuss
        Me.PrinterStatus.ReadOnly = True
        '
        'PrinterPort
        '
        Me.PrinterPort.HeaderText = My.Resources.Language.Door
        Me.PrinterPort.Name = My.Resources.Language.Door
        Me.PrinterPort.ReadOnly = True
        '
        'NetworkPrinter
        '
        Me.NetworkPrinter.HeaderText = My.Resources.Language.NetworkPrinter
        Me.NetworkPrinter.Name = My.Resources.Language.NetworkPrinter
        Me.NetworkPrinter.ReadOnly = True
        '
        'SharedName
        '
        Me.SharedName.HeaderText = My.Resources.Language.SharedName
        Me.SharedName.Name = My.Resources.Language.SharedName
        Me.SharedName.ReadOnly = True
        '
        'PrinterDriver
        '
        Me.PrinterDriver.HeaderText = My.Resources.Language.PrinterDriver
        Me.PrinterDriver.Name = My.Resources.Language.PrinterDriver
        Me.PrinterDriver.ReadOnly = True
        '
        'DefaultPrinter
        '
        Me.DefaultPrinter.HeaderText = My.Resources.Language.DefaultPrinter
        Me.DefaultPrinter.Name = My.Resources.Language.DefaultPrinter
        Me.DefaultPrinter.ReadOnly = True
        '
        'PrinterDescription
        '
        Me.PrinterDescription.HeaderText = My.Resources.Language.DescPrinter
        Me.PrinterDescription.Name = My.Resources.Language.DescPrinter
        Me.PrinterDescription.ReadOnly = True
        '
        'PrinterLocation
        '
        Me.PrinterLocation.HeaderText = My.Resources.Language.LocationPrinter
        Me.PrinterLocation.Name = My.Resources.Language.LocationPrinter
        Me.PrinterLocation.ReadOnly = True
        '
        'DatePrinter
        '
        Me.DatePrinter.HeaderText = My.Resources.Language.DatePrinter
        Me.DatePrinter.Name = My.Resources.Language.DatePrinter
        Me.DatePrinter.ReadOnly = True
        '
        'ShareGridReportPCSoftware
        '
        Me.ShareGridReportPCSoftware.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ShareGridReportPCSoftware.Controls.Add(Me.TabPage6)
        Me.ShareGridReportPCSoftware.Controls.Add(Me.TabPage1)
        Me.ShareGridReportPCSoftware.Controls.Add(Me.TabPage2)
        Me.ShareGridReportPCSoftware.Controls.Add(Me.TabPage3)
        Me.ShareGridReportPCSoftware.Controls.Add(Me.TabPage4)
        Me.ShareGridReportPCSoftware.Controls.Add(Me.TabPage5)
        Me.ShareGridReportPCSoftware.Controls.Add(Me.TabPage17)
        Me.ShareGridReportPCSoftware.Controls.Add(Me.TabPage25)
        Me.ShareGridReportPCSoftware.Controls.Add(Me.TabPage30)
        Me.ShareGridReportPCSoftware.Controls.Add(Me.TabPage31)
        Me.ShareGridReportPCSoftware.Controls.Add(Me.TabPage7)
        Me.ShareGridReportPCSoftware.Controls.Add(Me.TabPage12)
        Me.ShareGridReportPCSoftware.Controls.Add(Me.TabPage8)
        Me.ShareGridReportPCSoftware.Controls.Add(Me.TabPage11)
        Me.ShareGridReportPCSoftware.Controls.Add(Me.TabPage18)
        Me.ShareGridReportPCSoftware.Controls.Add(Me.TabPage19)
        Me.ShareGridReportPCSoftware.Controls.Add(Me.TabPage27)
        Me.ShareGridReportPCSoftware.Controls.Add(Me.TabPage10)
        Me.ShareGridReportPCSoftware.Controls.Add(Me.TabPage9)
        Me.ShareGridReportPCSoftware.ImageList = Me.ImageList_TabIco
        Me.ShareGridReportPCSoftware.Location = New System.Drawing.Point(12, 49)
        Me.ShareGridReportPCSoftware.Name = My.Resources.Language.ShardTabsControl
        Me.ShareGridReportPCSoftware.SelectedIndex = 0
        Me.ShareGridReportPCSoftware.Size = New System.Drawing.Size(1344, 765)
        Me.ShareGridReportPCSoftware.TabIndex = 6
        '
        'TabPage17
        '
        Me.TabPage17.Controls.Add(Me.SplitContainer5)
        Me.TabPage17.ImageKey = My.Resources.Language.Mini_Services
        Me.TabPage17.Location = New System.Drawing.Point(4, 31)
        Me.TabPage17.Name = My.Resources.Language.Services
        Me.TabPage17.Size = New System.Drawing.Size(1336, 730)
        Me.TabPage17.TabIndex = 12
        Me.TabPage17.Text = My.Resources.Language.ServicesTab
        Me.TabPage17.UseVisualStyleBackColor = True
        '
        'SplitContainer5
        '
        Me.SplitContainer5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer5.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer5.Name = My.Resources.Language.SplitServices
        '
        'SplitContainer5.Panel1
        '
        Me.SplitContainer5.Panel1.Controls.Add(Me.Label80)
        Me.SplitContainer5.Panel1.Controls.Add(Me.ComboBox10)
        Me.SplitContainer5.Panel1.Controls.Add(Me.Label81)
        Me.SplitContainer5.Panel1.Controls.Add(Me.ComboBox11)
        Me.SplitContainer5.Panel1.Controls.Add(Me.ListBox6)
        '
        'SplitContainer5.Panel2
        '
        Me.SplitContainer5.Panel2.Controls.Add(Me.ServiceDataGrid1)
        Me.SplitContainer5.Size = New System.Drawing.Size(1336, 730)
        Me.SplitContainer5.SplitterDistance = 281
        Me.SplitContainer5.TabIndex = 0
        '
        'Label80
        '
        Me.Label80.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(3, 676)
        Me.Label80.Name = My.Resources.Language.LabelStatusServices
        Me.Label80.Size = New System.Drawing.Size(64, 13)
        Me.Label80.TabIndex = 13
        Me.Label80.Text = My.Resources.Language.Status
        '
        'ComboBox10
        '
        Me.ComboBox10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBox10.FormattingEnabled = True
        Me.ComboBox10.Items.AddRange(New Object() {My.Resources.Language.ModuleGroup, My.Resources.Language.ModuleInventory, My.Resources.Language.Computers, My.Resources.Language.Printer, My.Resources.Language.ServicesState, My.Resources.Language.Threats})
        Me.ComboBox10.Location = New System.Drawing.Point(112, 670)
        Me.ComboBox10.Name = My.Resources.Language.TypeReportServices
        Me.ComboBox10.Size = New System.Drawing.Size(166, 21)
        Me.ComboBox10.TabIndex = 12
        Me.ComboBox10.Text = My.Resources.Language.ModuleInventory
        '
        'Label81
        '
        Me.Label81.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(3, 700)
        Me.Label81.Name = My.Resources.Language.LabelIPServices
        Me.Label81.Size = New System.Drawing.Size(82, 13)
        Me.Label81.TabIndex = 11
        Me.Label81.Text = My.Resources.Language.IP
        '
        'ComboBox11
        '
        Me.ComboBox11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBox11.FormattingEnabled = True
        Me.ComboBox11.Location = New System.Drawing.Point(112, 697)
        Me.ComboBox11.Name = My.Resources.Language.ComboIPServices
        Me.ComboBox11.Size = New System.Drawing.Size(166, 21)
        Me.ComboBox11.TabIndex = 10
        '
        'ListBox6
        '
        Me.ListBox6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListBox6.FormattingEnabled = True
        Me.ListBox6.Location = New System.Drawing.Point(3, 5)
        Me.ListBox6.Name = My.Resources.Language.ServiceNameList
        Me.ListBox6.Size = New System.Drawing.Size(275, 654)
        Me.ListBox6.TabIndex = 0
        '
        'ServiceDataGrid1
        '
        Me.ServiceDataGrid1.AllowUserToAddRows = False
        Me.ServiceDataGrid1.AllowUserToDeleteRows = False
        Me.ServiceDataGrid1.AllowUserToOrderColumns = True
        Me.ServiceDataGrid1.AllowUserToResizeRows = False
        Me.ServiceDataGrid1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ServiceDataGrid1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle78.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle78.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle78.Font = New System.Drawing.Font(My.Resources.Language.BoldFont, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle78.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle78.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle78.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle78.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ServiceDataGrid1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle78
        Me.ServiceDataGrid1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ServiceDataGrid1.Location = New System.Drawing.Point(3, 5)
        Me.ServiceDataGrid1.MultiSelect = False
        Me.ServiceDataGrid1.Name = My.Resources.Language.ServiceDataGrid
        Me.ServiceDataGrid1.ReadOnly = True
        Me.ServiceDataGrid1.RowHeadersVisible = False
        Me.ServiceDataGrid1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ServiceDataGrid1.Size = New System.Drawing.Size(1045, 722)
        Me.ServiceDataGrid1.TabIndex = 0
        '
        'TabPage30
        '
        Me.TabPage30.Controls.Add(Me.SplitContainer9)
        Me.TabPage30.ImageKey = My.Resources.Language.Mini_Add_Home
        Me.TabPage30.Location = New System.Drawing.Point(4, 31)
        Me.TabPage30.Name = My.Resources.Language.PageStartup
        Me.TabPage30.Size = New System.Drawing.Size(1336, 730)
        Me.TabPage30.TabIndex = 17
        Me.TabPage30.Text = My.Resources.Language.Startup
        Me.TabPage30.UseVisualStyleBackColor = True
        '
        'SplitContainer9
        '
        Me.SplitContainer9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer9.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer9.Name = My.Resources.Language.SplitStartup
        '
        'SplitContainer9.Panel1
        '
        Me.SplitContainer9.Panel1.Controls.Add(Me.Label151)
        Me.SplitContainer9.Panel1.Controls.Add(Me.ComboBox28)
        Me.SplitContainer9.Panel1.Controls.Add(Me.Label152)
        Me.SplitContainer9.Panel1.Controls.Add(Me.ComboBox29)
        Me.SplitContainer9.Panel1.Controls.Add(Me.ListBox21)
        '
        'SplitContainer9.Panel2
        '
        Me.SplitContainer9.Panel2.Controls.Add(Me.StartupGrid)
        Me.SplitContainer9.Size = New System.Drawing.Size(1336, 730)
        Me.SplitContainer9.SplitterDistance = 241
        Me.SplitContainer9.TabIndex = 1
        '
        'Label151
        '
        Me.Label151.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label151.AutoSize = True
        Me.Label151.Location = New System.Drawing.Point(4, 680)
        Me.Label151.Name = My.Resources.Language.LabelType
        Me.Label151.Size = New System.Drawing.Size(64, 13)
        Me.Label151.TabIndex = 18
        Me.Label151.Text = My.Resources.Language.Status
        '
        'ComboBox28
        '
        Me.ComboBox28.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBox28.FormattingEnabled = True
        Me.ComboBox28.Items.AddRange(New Object() {My.Resources.Language.ModuleUsers, My.Resources.Language.dashboard, My.Resources.Language.ModuleGroup, My.Resources.Language.ModuleInventory, My.Resources.Language.Computers, My.Resources.Language.Printer, My.Resources.Language.Software, My.Resources.Language.Winupdate, My.Resources.Language.Threats, My.Resources.Language.UsbDevice, My.Resources.Language.ConnectionDevice})
        Me.ComboBox28.Location = New System.Drawing.Point(91, 679)
    End Sub

End Class
