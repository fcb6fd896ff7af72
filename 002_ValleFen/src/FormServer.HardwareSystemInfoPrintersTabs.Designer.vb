Partial Class FormServer
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormServer))
        Dim DataGridViewCellStyle104 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle105 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle122 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle123 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle106 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle107 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle108 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle109 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle110 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle111 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle112 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle113 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle114 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ChartArea2 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend2 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea3 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend3 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series3 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle104.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle104.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle104.Font = New System.Drawing.Font(baa.bai.W(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle104.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle104.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle104.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle104.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.gridProcess.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle104
        Me.gridProcess.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle105.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle105.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle105.Font = New System.Drawing.Font(baa.bai.W(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle105.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle105.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle105.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle105.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.gridProcess.DefaultCellStyle = DataGridViewCellStyle105
        Me.gridProcess.Location = New System.Drawing.Point(241, 3)
        Me.gridProcess.MultiSelect = False
        Me.gridProcess.Name = baa.bai.sd()
        Me.gridProcess.ReadOnly = True
        DataGridViewCellStyle122.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle122.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle122.Font = New System.Drawing.Font(baa.bai.W(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle122.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle122.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle122.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle122.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.gridProcess.RowHeadersDefaultCellStyle = DataGridViewCellStyle122
        Me.gridProcess.RowHeadersVisible = False
        Me.gridProcess.RowHeadersWidth = 62
        Me.gridProcess.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.gridProcess.Size = New System.Drawing.Size(1092, 718)
        Me.gridProcess.TabIndex = 3
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.gridOS)
        Me.TabPage2.ImageKey = baa.bai.EF()
        Me.TabPage2.Location = New System.Drawing.Point(4, 31)
        Me.TabPage2.Name = baa.bai.sE()
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1336, 730)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = baa.bai.iR()
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'gridOS
        '
        Me.gridOS.AllowUserToAddRows = False
        Me.gridOS.AllowUserToDeleteRows = False
        Me.gridOS.AllowUserToOrderColumns = True
        Me.gridOS.AllowUserToResizeRows = False
        Me.gridOS.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gridOS.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle106.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle106.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle106.Font = New System.Drawing.Font(baa.bai.W(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle106.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle106.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle106.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle106.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.gridOS.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle106
        Me.gridOS.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gridOS.ContextMenuStrip = Me.ContextMenuStrip_OS_User
        Me.gridOS.Location = New System.Drawing.Point(3, 3)
        Me.gridOS.MultiSelect = False
        Me.gridOS.Name = baa.bai.se()
        Me.gridOS.ReadOnly = True
        Me.gridOS.RowHeadersVisible = False
        Me.gridOS.RowHeadersWidth = 62
        Me.gridOS.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.gridOS.Size = New System.Drawing.Size(1327, 721)
        Me.gridOS.TabIndex = 3
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.DataGridBios)
        Me.TabPage1.Controls.Add(Me.DataGridPhysicalDisk)
        Me.TabPage1.Controls.Add(Me.DataGridNetwork)
        Me.TabPage1.Controls.Add(Me.DisplayDataGrid)
        Me.TabPage1.Controls.Add(Me.DataGridVideo)
        Me.TabPage1.Controls.Add(Me.DataGridProcessor)
        Me.TabPage1.Controls.Add(Me.DataGridDisk)
        Me.TabPage1.Controls.Add(Me.Label124)
        Me.TabPage1.Controls.Add(Me.Label47)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.ComputerDataGrid2)
        Me.TabPage1.ImageKey = baa.bai.Eb()
        Me.TabPage1.Location = New System.Drawing.Point(4, 31)
        Me.TabPage1.Name = baa.bai.sF()
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1336, 730)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = baa.bai.iO()
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'DataGridBios
        '
        Me.DataGridBios.AllowUserToAddRows = False
        Me.DataGridBios.AllowUserToDeleteRows = False
        Me.DataGridBios.AllowUserToResizeRows = False
        Me.DataGridBios.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DataGridBios.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle107.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle107.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle107.Font = New System.Drawing.Font(baa.bai.W(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle107.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle107.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle107.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle107.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridBios.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle107
        Me.DataGridBios.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridBios.Location = New System.Drawing.Point(6, 656)
        Me.DataGridBios.Name = baa.bai.sf()
        Me.DataGridBios.ReadOnly = True
        Me.DataGridBios.RowHeadersVisible = False
        Me.DataGridBios.RowHeadersWidth = 62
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
        DataGridViewCellStyle108.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle108.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle108.Font = New System.Drawing.Font(baa.bai.W(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle108.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle108.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle108.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle108.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridPhysicalDisk.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle108
        Me.DataGridPhysicalDisk.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridPhysicalDisk.Location = New System.Drawing.Point(979, 656)
        Me.DataGridPhysicalDisk.Name = baa.bai.sG()
        Me.DataGridPhysicalDisk.ReadOnly = True
        Me.DataGridPhysicalDisk.RowHeadersVisible = False
        Me.DataGridPhysicalDisk.RowHeadersWidth = 62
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
        DataGridViewCellStyle109.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle109.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle109.Font = New System.Drawing.Font(baa.bai.W(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle109.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle109.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle109.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle109.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridNetwork.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle109
        Me.DataGridNetwork.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridNetwork.Location = New System.Drawing.Point(265, 656)
        Me.DataGridNetwork.Name = baa.bai.sg()
        Me.DataGridNetwork.ReadOnly = True
        Me.DataGridNetwork.RowHeadersVisible = False
        Me.DataGridNetwork.RowHeadersWidth = 62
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
        DataGridViewCellStyle110.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle110.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle110.Font = New System.Drawing.Font(baa.bai.W(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle110.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle110.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle110.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle110.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DisplayDataGrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle110
        Me.DisplayDataGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DisplayDataGrid.Location = New System.Drawing.Point(616, 589)
        Me.DisplayDataGrid.Name = baa.bai.BM()
        Me.DisplayDataGrid.ReadOnly = True
        Me.DisplayDataGrid.RowHeadersVisible = False
        Me.DisplayDataGrid.RowHeadersWidth = 62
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
        DataGridViewCellStyle111.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle111.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle111.Font = New System.Drawing.Font(baa.bai.W(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle111.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle111.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle111.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle111.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridVideo.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle111
        Me.DataGridVideo.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridVideo.Location = New System.Drawing.Point(265, 589)
        Me.DataGridVideo.Name = baa.bai.sH()
        Me.DataGridVideo.ReadOnly = True
        Me.DataGridVideo.RowHeadersVisible = False
        Me.DataGridVideo.RowHeadersWidth = 62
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
        DataGridViewCellStyle112.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle112.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle112.Font = New System.Drawing.Font(baa.bai.W(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle112.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle112.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle112.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle112.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridProcessor.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle112
        Me.DataGridProcessor.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridProcessor.Location = New System.Drawing.Point(4, 589)
        Me.DataGridProcessor.Name = baa.bai.sh()
        Me.DataGridProcessor.ReadOnly = True
        Me.DataGridProcessor.RowHeadersVisible = False
        Me.DataGridProcessor.RowHeadersWidth = 62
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
        DataGridViewCellStyle113.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle113.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle113.Font = New System.Drawing.Font(baa.bai.W(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle113.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle113.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle113.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle113.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridDisk.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle113
        Me.DataGridDisk.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridDisk.Location = New System.Drawing.Point(979, 589)
        Me.DataGridDisk.Name = baa.bai.sI()
        Me.DataGridDisk.ReadOnly = True
        Me.DataGridDisk.RowHeadersVisible = False
        Me.DataGridDisk.RowHeadersWidth = 62
        Me.DataGridDisk.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridDisk.Size = New System.Drawing.Size(351, 61)
        Me.DataGridDisk.TabIndex = 1
        '
        'Label124
        '
        Me.Label124.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label124.Font = New System.Drawing.Font(baa.bai.W(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label124.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label124.ImageKey = baa.bai.Eb()
        Me.Label124.ImageList = Me.ImageList_TabIco
        Me.Label124.Location = New System.Drawing.Point(614, 557)
        Me.Label124.Name = baa.bai.si()
        Me.Label124.Size = New System.Drawing.Size(130, 30)
        Me.Label124.TabIndex = 9
        Me.Label124.Text = baa.bai.sJ()
        Me.Label124.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label47
        '
        Me.Label47.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label47.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label47.ImageKey = baa.bai.ER()
        Me.Label47.ImageList = Me.ImageList_TabIco
        Me.Label47.Location = New System.Drawing.Point(266, 556)
        Me.Label47.Name = baa.bai.sj()
        Me.Label47.Size = New System.Drawing.Size(155, 30)
        Me.Label47.TabIndex = 6
        Me.Label47.Text = baa.bai.sK()
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label6.Font = New System.Drawing.Font(baa.bai.W(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.ImageKey = baa.bai.EQ()
        Me.Label6.ImageList = Me.ImageList_TabIco
        Me.Label6.Location = New System.Drawing.Point(2, 557)
        Me.Label6.Name = baa.bai.aH()
        Me.Label6.Size = New System.Drawing.Size(148, 30)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = baa.bai.sk()
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.ImageKey = baa.bai.Eq()
        Me.Label5.ImageList = Me.ImageList_TabIco
        Me.Label5.Location = New System.Drawing.Point(976, 554)
        Me.Label5.Name = baa.bai.aG()
        Me.Label5.Size = New System.Drawing.Size(122, 30)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = baa.bai.sL()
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
        DataGridViewCellStyle114.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle114.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle114.Font = New System.Drawing.Font(baa.bai.W(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle114.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle114.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle114.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle114.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ComputerDataGrid2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle114
        Me.ComputerDataGrid2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ComputerDataGrid2.ContextMenuStrip = Me.Computers
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle7.Font = New System.Drawing.Font(baa.bai.W(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ComputerDataGrid2.DefaultCellStyle = DataGridViewCellStyle7
        Me.ComputerDataGrid2.Location = New System.Drawing.Point(3, 3)
        Me.ComputerDataGrid2.MultiSelect = False
        Me.ComputerDataGrid2.Name = baa.bai.sl()
        Me.ComputerDataGrid2.ReadOnly = True
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle15.Font = New System.Drawing.Font(baa.bai.W(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ComputerDataGrid2.RowHeadersDefaultCellStyle = DataGridViewCellStyle15
        Me.ComputerDataGrid2.RowHeadersVisible = False
        Me.ComputerDataGrid2.RowHeadersWidth = 62
        Me.ComputerDataGrid2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ComputerDataGrid2.Size = New System.Drawing.Size(1327, 548)
        Me.ComputerDataGrid2.TabIndex = 7
        '
        'Computers
        '
        Me.Computers.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.Computers.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ScannToolStripMenuItem, Me.DeleteToolStripMenuItem, Me.NoteToolStripMenuItem, Me.RdpSSHConnectionToolStripMenuItem, Me.PasswordManagerToolStripMenuItem})
        Me.Computers.Name = baa.bai.SF()
        Me.Computers.Size = New System.Drawing.Size(211, 114)
        '
        'ScannToolStripMenuItem
        '
        Me.ScannToolStripMenuItem.Name = baa.bai.sM()
        Me.ScannToolStripMenuItem.Size = New System.Drawing.Size(210, 22)
        Me.ScannToolStripMenuItem.Text = baa.bai.sm()
        '
        'DeleteToolStripMenuItem
        '
        Me.DeleteToolStripMenuItem.Name = baa.bai.sN()
        Me.DeleteToolStripMenuItem.Size = New System.Drawing.Size(210, 22)
        Me.DeleteToolStripMenuItem.Text = baa.bai.sn()
        '
        'NoteToolStripMenuItem
        '
        Me.NoteToolStripMenuItem.Name = baa.bai.sO()
        Me.NoteToolStripMenuItem.Size = New System.Drawing.Size(210, 22)
        Me.NoteToolStripMenuItem.Text = baa.bai.eq()
        '
        'RdpSSHConnectionToolStripMenuItem
        '
        Me.RdpSSHConnectionToolStripMenuItem.Name = baa.bai.so()
        Me.RdpSSHConnectionToolStripMenuItem.Size = New System.Drawing.Size(210, 22)
        Me.RdpSSHConnectionToolStripMenuItem.Text = baa.bai.Sm()
        '
        'PasswordManagerToolStripMenuItem
        '
        Me.PasswordManagerToolStripMenuItem.Name = baa.bai.sP()
        Me.PasswordManagerToolStripMenuItem.Size = New System.Drawing.Size(210, 22)
        Me.PasswordManagerToolStripMenuItem.Text = baa.bai.dG()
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
        Me.TabPage6.ImageKey = baa.bai.Ec()
        Me.TabPage6.Location = New System.Drawing.Point(4, 31)
        Me.TabPage6.Name = baa.bai.sp()
        Me.TabPage6.Size = New System.Drawing.Size(1336, 730)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = baa.bai.jA()
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.Font = New System.Drawing.Font(baa.bai.W(), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label145.ForeColor = System.Drawing.Color.Red
        Me.Label145.Location = New System.Drawing.Point(322, 37)
        Me.Label145.Name = baa.bai.sQ()
        Me.Label145.Size = New System.Drawing.Size(220, 13)
        Me.Label145.TabIndex = 25
        Me.Label145.Text = baa.bai.sq()
        Me.Label145.Visible = False
        '
        'GroupBox21
        '
        Me.GroupBox21.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox21.Controls.Add(Me.Chart5)
        Me.GroupBox21.Location = New System.Drawing.Point(322, 163)
        Me.GroupBox21.Name = baa.bai.sR()
        Me.GroupBox21.Size = New System.Drawing.Size(1001, 111)
        Me.GroupBox21.TabIndex = 24
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = baa.bai.sr()
        '
        'Chart5
        '
        Me.Chart5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ChartArea2.Name = baa.bai.sS()
        Me.Chart5.ChartAreas.Add(ChartArea2)
        Legend2.Name = baa.bai.ss()
        Me.Chart5.Legends.Add(Legend2)
        Me.Chart5.Location = New System.Drawing.Point(3, 16)
        Me.Chart5.Name = baa.bai.sT()
        Series2.ChartArea = baa.bai.sS()
        Series2.Legend = baa.bai.ss()
        Series2.Name = baa.bai.st()
        Series2.XValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.[Date]
        Series2.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Int32
        Me.Chart5.Series.Add(Series2)
        Me.Chart5.Size = New System.Drawing.Size(992, 89)
        Me.Chart5.TabIndex = 20
        Me.Chart5.Text = baa.bai.sT()
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font(baa.bai.W(), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.ForeColor = System.Drawing.Color.Red
        Me.Label75.Location = New System.Drawing.Point(322, 19)
        Me.Label75.Name = baa.bai.sU()
        Me.Label75.Size = New System.Drawing.Size(220, 13)
        Me.Label75.TabIndex = 23
        Me.Label75.Text = baa.bai.sq()
        Me.Label75.Visible = False
        '
        'GroupBox6
        '
        Me.GroupBox6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox6.Controls.Add(Me.Chart2)
        Me.GroupBox6.Controls.Add(Me.Chart1)
        Me.GroupBox6.Location = New System.Drawing.Point(322, 280)
        Me.GroupBox6.Name = baa.bai.su()
        Me.GroupBox6.Size = New System.Drawing.Size(1001, 266)
        Me.GroupBox6.TabIndex = 22
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = baa.bai.sV()
        '
        'Chart2
        '
        ChartArea3.Name = baa.bai.sS()
        Me.Chart2.ChartAreas.Add(ChartArea3)
        Me.Chart2.Dock = System.Windows.Forms.DockStyle.Right
        Legend3.Name = baa.bai.ss()
        Me.Chart2.Legends.Add(Legend3)
        Me.Chart2.Location = New System.Drawing.Point(573, 16)
        Me.Chart2.Name = baa.bai.sv()
        Series3.ChartArea = baa.bai.sS()
        Series3.Legend = baa.bai.ss()
        Series3.Name = baa.bai.st()
        Me.Chart2.Series.Add(Series3)
        Me.Chart2.Size = New System.Drawing.Size(425, 247)
        Me.Chart2.TabIndex = 21
        Me.Chart2.Text = baa.bai.sv()
        '
        'Chart1
        '
        ChartArea1.Name = baa.bai.sS()
        Me.Chart1.ChartAreas.Add(ChartArea1)
        Me.Chart1.Dock = System.Windows.Forms.DockStyle.Left
        Legend1.Name = baa.bai.ss()
        Me.Chart1.Legends.Add(Legend1)
        Me.Chart1.Location = New System.Drawing.Point(3, 16)
        Me.Chart1.Name = baa.bai.sW()
        Series1.ChartArea = baa.bai.sS()
        Series1.Legend = baa.bai.ss()
        Series1.Name = baa.bai.st()
        Series1.XValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.[Date]
        Series1.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Int32
        Me.Chart1.Series.Add(Series1)
        Me.Chart1.Size = New System.Drawing.Size(425, 247)
        Me.Chart1.TabIndex = 20
        Me.Chart1.Text = baa.bai.sW()
        '
        'ListView1
        '
        Me.ListView1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ListView1.ContextMenuStrip = Me.ContextMenuStrip_OS_User
        Me.ListView1.HideSelection = False
        Me.ListView1.Location = New System.Drawing.Point(14, 19)
        Me.ListView1.MultiSelect = False
        Me.ListView1.Name = baa.bai.sw()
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
        Me.GroupBox4.Name = baa.bai.sX()
        Me.GroupBox4.Size = New System.Drawing.Size(673, 163)
        Me.GroupBox4.TabIndex = 18
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = baa.bai.sx()
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(386, 131)
        Me.Label44.Name = baa.bai.sY()
        Me.Label44.Size = New System.Drawing.Size(10, 13)
        Me.Label44.TabIndex = 15
        Me.Label44.Text = baa.bai.ao()
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(283, 131)
        Me.Label45.Name = baa.bai.sy()
        Me.Label45.Size = New System.Drawing.Size(55, 13)
        Me.Label45.TabIndex = 14
        Me.Label45.Text = baa.bai.sZ()
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(386, 97)
        Me.Label42.Name = baa.bai.sz()
        Me.Label42.Size = New System.Drawing.Size(10, 13)
        Me.Label42.TabIndex = 13
        Me.Label42.Text = baa.bai.ao()
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(283, 97)
        Me.Label43.Name = baa.bai.Bk()
        Me.Label43.Size = New System.Drawing.Size(62, 13)
        Me.Label43.TabIndex = 12
        Me.Label43.Text = baa.bai.TA()
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(386, 63)
        Me.Label40.Name = baa.bai.Ta()
        Me.Label40.Size = New System.Drawing.Size(10, 13)
        Me.Label40.TabIndex = 11
        Me.Label40.Text = baa.bai.ao()
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(283, 63)
        Me.Label41.Name = baa.bai.Bi()
        Me.Label41.Size = New System.Drawing.Size(89, 13)
        Me.Label41.TabIndex = 10
        Me.Label41.Text = baa.bai.TB()
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(386, 29)
        Me.Label38.Name = baa.bai.BH()
        Me.Label38.Size = New System.Drawing.Size(10, 13)
        Me.Label38.TabIndex = 9
        Me.Label38.Text = baa.bai.ao()
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(283, 29)
        Me.Label39.Name = baa.bai.Bh()
        Me.Label39.Size = New System.Drawing.Size(71, 13)
        Me.Label39.TabIndex = 8
        Me.Label39.Text = baa.bai.Tb()
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(108, 63)
        Me.Label30.Name = baa.bai.BA()
        Me.Label30.Size = New System.Drawing.Size(10, 13)
        Me.Label30.TabIndex = 7
        Me.Label30.Text = baa.bai.ao()
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(20, 63)
        Me.Label31.Name = baa.bai.BB()
        Me.Label31.Size = New System.Drawing.Size(73, 13)
        Me.Label31.TabIndex = 6
        Me.Label31.Text = baa.bai.aE()
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(108, 131)
        Me.Label32.Name = baa.bai.Bb()
        Me.Label32.Size = New System.Drawing.Size(10, 13)
        Me.Label32.TabIndex = 5
        Me.Label32.Text = baa.bai.ao()
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(20, 131)
        Me.Label33.Name = baa.bai.Bc()
        Me.Label33.Size = New System.Drawing.Size(33, 13)
        Me.Label33.TabIndex = 4
        Me.Label33.Text = baa.bai.bT()
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(108, 97)
        Me.Label34.Name = baa.bai.BD()
        Me.Label34.Size = New System.Drawing.Size(10, 13)
        Me.Label34.TabIndex = 3
        Me.Label34.Text = baa.bai.ao()
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(20, 97)
        Me.Label35.Name = baa.bai.Bf()
        Me.Label35.Size = New System.Drawing.Size(39, 13)
        Me.Label35.TabIndex = 2
        Me.Label35.Text = baa.bai.aF()
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(108, 29)
        Me.Label36.Name = baa.bai.BE()
        Me.Label36.Size = New System.Drawing.Size(10, 13)
        Me.Label36.TabIndex = 1
        Me.Label36.Text = baa.bai.ao()
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(20, 29)
        Me.Label37.Name = baa.bai.BG()
        Me.Label37.Size = New System.Drawing.Size(38, 13)
        Me.Label37.TabIndex = 0
        Me.Label37.Text = baa.bai.TC()
        '
        'LinkLabel1
        '
        Me.LinkLabel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.LinkColor = System.Drawing.Color.DodgerBlue
        Me.LinkLabel1.Location = New System.Drawing.Point(1177, 147)
        Me.LinkLabel1.Name = baa.bai.w()
        Me.LinkLabel1.Size = New System.Drawing.Size(146, 13)
        Me.LinkLabel1.TabIndex = 17
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = baa.bai.IA()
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
        Me.GroupBox1.Name = baa.bai.ck()
        Me.GroupBox1.Size = New System.Drawing.Size(322, 163)
        Me.GroupBox1.TabIndex = 16
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = baa.bai.dI()
        '
        'LinkLabel3
        '
        Me.LinkLabel3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.LinkColor = System.Drawing.Color.DodgerBlue
        Me.LinkLabel3.Location = New System.Drawing.Point(224, 63)
        Me.LinkLabel3.Name = baa.bai.Tc()
        Me.LinkLabel3.Size = New System.Drawing.Size(70, 13)
        Me.LinkLabel3.TabIndex = 18
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = baa.bai.TD()
        '
        'PictureBox2
        '
        Me.PictureBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox2.Image = My.Resources.Resources.download
        Me.PictureBox2.Location = New System.Drawing.Point(187, 57)
        Me.PictureBox2.Name = baa.bai.Td()
        Me.PictureBox2.Size = New System.Drawing.Size(35, 25)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox2.TabIndex = 8
        Me.PictureBox2.TabStop = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(140, 63)
        Me.Label15.Name = baa.bai.ap()
        Me.Label15.Size = New System.Drawing.Size(37, 13)
        Me.Label15.TabIndex = 7
        Me.Label15.Text = baa.bai.TE()
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(22, 63)
        Me.Label16.Name = baa.bai.aQ()
        Me.Label16.Size = New System.Drawing.Size(91, 13)
        Me.Label16.TabIndex = 6
        Me.Label16.Text = baa.bai.Te()
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(140, 131)
        Me.Label13.Name = baa.bai.aO()
        Me.Label13.Size = New System.Drawing.Size(13, 13)
        Me.Label13.TabIndex = 5
        Me.Label13.Text = baa.bai.bE()
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(22, 131)
        Me.Label14.Name = baa.bai.aP()
        Me.Label14.Size = New System.Drawing.Size(96, 13)
        Me.Label14.TabIndex = 4
        Me.Label14.Text = baa.bai.TF()
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(140, 97)
        Me.Label11.Name = baa.bai.aM()
        Me.Label11.Size = New System.Drawing.Size(34, 13)
        Me.Label11.TabIndex = 3
        Me.Label11.Text = baa.bai.Tf()
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(22, 97)
        Me.Label12.Name = baa.bai.aN()
        Me.Label12.Size = New System.Drawing.Size(79, 13)
        Me.Label12.TabIndex = 2
        Me.Label12.Text = baa.bai.TG()
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(140, 29)
        Me.Label10.Name = baa.bai.aL()
        Me.Label10.Size = New System.Drawing.Size(37, 13)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = baa.bai.Tg()
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(22, 29)
        Me.Label2.Name = baa.bai.x()
        Me.Label2.Size = New System.Drawing.Size(82, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = baa.bai.TH()
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.ErrorImage = Nothing
        Me.PictureBox1.Image = CType(resources.GetObject(baa.bai.Th()), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(1097, 19)
        Me.PictureBox1.Name = baa.bai.aa()
        Me.PictureBox1.Size = New System.Drawing.Size(223, 120)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 15
        Me.PictureBox1.TabStop = False
        '
        'TabPage25
        '
        Me.TabPage25.Controls.Add(Me.SplitContainer7)
        Me.TabPage25.ImageKey = baa.bai.au()
        Me.TabPage25.Location = New System.Drawing.Point(4, 31)
        Me.TabPage25.Name = baa.bai.TI()
        Me.TabPage25.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage25.Size = New System.Drawing.Size(1336, 730)
        Me.TabPage25.TabIndex = 15
        Me.TabPage25.Text = baa.bai.Ti()
        Me.TabPage25.UseVisualStyleBackColor = True
        '
        'SplitContainer7
        '
        Me.SplitContainer7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer7.Location = New System.Drawing.Point(3, 3)
        Me.SplitContainer7.Name = baa.bai.TJ()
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
        Me.Label114.Name = baa.bai.Tj()
        Me.Label114.Size = New System.Drawing.Size(67, 13)
        Me.Label114.TabIndex = 22
        Me.Label114.Text = baa.bai.TK()
        '
        'ComboBox25
        '
        Me.ComboBox25.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBox25.FormattingEnabled = True
        Me.ComboBox25.Items.AddRange(New Object() {baa.bai.Jj(), baa.bai.JK(), baa.bai.JL()})
        Me.ComboBox25.Location = New System.Drawing.Point(91, 610)
        Me.ComboBox25.Name = baa.bai.Tk()
        Me.ComboBox25.Size = New System.Drawing.Size(146, 21)
        Me.ComboBox25.TabIndex = 21
        Me.ComboBox25.Text = baa.bai.Jj()
        '
        'CheckBox19
        '
        Me.CheckBox19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBox19.AutoSize = True
        Me.CheckBox19.Location = New System.Drawing.Point(141, 704)
        Me.CheckBox19.Name = baa.bai.TL()
        Me.CheckBox19.Size = New System.Drawing.Size(97, 17)
        Me.CheckBox19.TabIndex = 20
        Me.CheckBox19.Text = baa.bai.Tl()
        Me.CheckBox19.UseVisualStyleBackColor = True
        '
        'CheckBox18
        '
        Me.CheckBox18.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBox18.AutoSize = True
        Me.CheckBox18.Location = New System.Drawing.Point(3, 704)
        Me.CheckBox18.Name = baa.bai.TM()
        Me.CheckBox18.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox18.TabIndex = 19
        Me.CheckBox18.Text = baa.bai.Tm()
        Me.CheckBox18.UseVisualStyleBackColor = True
        '
        'Label112
        '
        Me.Label112.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label112.AutoSize = True
        Me.Label112.Location = New System.Drawing.Point(4, 640)
        Me.Label112.Name = baa.bai.TN()
        Me.Label112.Size = New System.Drawing.Size(64, 13)
        Me.Label112.TabIndex = 18
        Me.Label112.Text = baa.bai.So()
        '
        'ComboBox23
        '
        Me.ComboBox23.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBox23.FormattingEnabled = True
        Me.ComboBox23.Items.AddRange(New Object() {baa.bai.Tn(), baa.bai.SP(), baa.bai.Sp(), baa.bai.SQ(), baa.bai.Sq(), baa.bai.SR(), baa.bai.Sr(), baa.bai.SS(), baa.bai.Ss(), baa.bai.ST(), baa.bai.St()})
        Me.ComboBox23.Location = New System.Drawing.Point(92, 637)
        Me.ComboBox23.Name = baa.bai.TO()
        Me.ComboBox23.Size = New System.Drawing.Size(146, 21)
        Me.ComboBox23.TabIndex = 17
        Me.ComboBox23.Text = baa.bai.SP()
        '
        'Label113
        '
        Me.Label113.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label113.AutoSize = True
        Me.Label113.Location = New System.Drawing.Point(3, 669)
        Me.Label113.Name = baa.bai.To()
        Me.Label113.Size = New System.Drawing.Size(82, 13)
        Me.Label113.TabIndex = 16
        Me.Label113.Text = baa.bai.SV()
        '
        'ComboBox24
        '
        Me.ComboBox24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBox24.FormattingEnabled = True
        Me.ComboBox24.Location = New System.Drawing.Point(92, 664)
        Me.ComboBox24.Name = baa.bai.TP()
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
        Me.ListBox16.Name = baa.bai.Tp()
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
        DataGridViewCellStyle123.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle123.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle123.Font = New System.Drawing.Font(baa.bai.W(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle123.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle123.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle123.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle123.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PrinterGrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle123
        Me.PrinterGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PrinterGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ComputerPrinter, Me.PrinterName, Me.PrinterStatus, Me.PrinterPort, Me.NetworkPrinter, Me.SharedName, Me.PrinterDriver, Me.DefaultPrinter, Me.PrinterDescription, Me.PrinterLocation, Me.DatePrinter})
        Me.PrinterGrid.Location = New System.Drawing.Point(3, 3)
        Me.PrinterGrid.MultiSelect = False
        Me.PrinterGrid.Name = baa.bai.TQ()
        Me.PrinterGrid.RowHeadersVisible = False
        Me.PrinterGrid.RowHeadersWidth = 62
        Me.PrinterGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.PrinterGrid.Size = New System.Drawing.Size(1080, 718)
        Me.PrinterGrid.TabIndex = 0
        '
        'ComputerPrinter
        '
        Me.ComputerPrinter.HeaderText = baa.bai.Tq()
        Me.ComputerPrinter.MinimumWidth = 8
        Me.ComputerPrinter.Name = baa.bai.Tq()
        Me.ComputerPrinter.ReadOnly = True
        '
        'PrinterName
        '
        Me.PrinterName.HeaderText = baa.bai.GR()
        Me.PrinterName.MinimumWidth = 8
        Me.PrinterName.Name = baa.bai.GR()
        Me.PrinterName.ReadOnly = True
        '
        'PrinterStatus
        '
        Me.PrinterStatus.HeaderText = baa.bai.TR()
        Me.PrinterStatus.MinimumWidth = 8
        Me.PrinterStatus.Name = baa.bai.TR()
        Me.PrinterStatus.ReadOnly = True
        '
        'PrinterPort
        '
        Me.PrinterPort.HeaderText = baa.bai.JJ()
        Me.PrinterPort.MinimumWidth = 8
        Me.PrinterPort.Name = baa.bai.JJ()
        Me.PrinterPort.ReadOnly = True
        '
        'NetworkPrinter
        '
        Me.NetworkPrinter.HeaderText = baa.bai.Gr()
        Me.NetworkPrinter.MinimumWidth = 8
        Me.NetworkPrinter.Name = baa.bai.Gr()
        Me.NetworkPrinter.ReadOnly = True
        '
        'SharedName
        '
        Me.SharedName.HeaderText = baa.bai.GS()
        Me.SharedName.MinimumWidth = 8
        Me.SharedName.Name = baa.bai.GS()
        Me.SharedName.ReadOnly = True
        '
        'PrinterDriver
        '
        Me.PrinterDriver.HeaderText = baa.bai.Tr()
        Me.PrinterDriver.MinimumWidth = 8
        Me.PrinterDriver.Name = baa.bai.Tr()
        Me.PrinterDriver.ReadOnly = True
        '
        'DefaultPrinter
        '
        Me.DefaultPrinter.HeaderText = baa.bai.TS()
        Me.DefaultPrinter.MinimumWidth = 8
        Me.DefaultPrinter.Name = baa.bai.TS()
        Me.DefaultPrinter.ReadOnly = True
        '
        'PrinterDescription
        '
        Me.PrinterDescription.HeaderText = baa.bai.Ts()
        Me.PrinterDescription.MinimumWidth = 8
        Me.PrinterDescription.Name = baa.bai.Ts()
        Me.PrinterDescription.ReadOnly = True
        '
        'PrinterLocation
        '
        Me.PrinterLocation.HeaderText = baa.bai.TT()
        Me.PrinterLocation.MinimumWidth = 8
        Me.PrinterLocation.Name = baa.bai.TT()
        Me.PrinterLocation.ReadOnly = True
        '
        'DatePrinter
        '
        Me.DatePrinter.HeaderText = baa.bai.Tt()
        Me.DatePrinter.MinimumWidth = 8
        Me.DatePrinter.Name = baa.bai.Tt()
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
        Me.ShareGridReportPCSoftware.Name = baa.bai.TU()
        Me.ShareGridReportPCSoftware.SelectedIndex = 0
        Me.ShareGridReportPCSoftware.Size = New System.Drawing.Size(1344, 765)
        Me.ShareGridReportPCSoftware.TabIndex = 6
        '
        'TabPage17
        '
        Me.TabPage17.Controls.Add(Me.SplitContainer5)
        Me.TabPage17.ImageKey = baa.bai.ES()
        Me.TabPage17.Location = New System.Drawing.Point(4, 31)
        Me.TabPage17.Name = baa.bai.Tu()
    End Sub

End Class
