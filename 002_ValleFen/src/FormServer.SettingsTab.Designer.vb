Partial Class FormServer
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DatagridviewNetworkSNMP.Location = New System.Drawing.Point(6, 13)
        Me.DatagridviewNetworkSNMP.MultiSelect = False
        Me.DatagridviewNetworkSNMP.Name = Global.baa.bai.Xc
        Me.DatagridviewNetworkSNMP.ReadOnly = True
        Me.DatagridviewNetworkSNMP.RowHeadersVisible = False
        Me.DatagridviewNetworkSNMP.RowHeadersWidth = 62
        Me.DatagridviewNetworkSNMP.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DatagridviewNetworkSNMP.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DatagridviewNetworkSNMP.Size = New System.Drawing.Size(991, 135)
        Me.DatagridviewNetworkSNMP.TabIndex = 1
        '
        'GroupBoxFanSNMP
        '
        Me.GroupBoxFanSNMP.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxFanSNMP.Controls.Add(Me.DatagridviewFanSNMP)
        Me.GroupBoxFanSNMP.Location = New System.Drawing.Point(3, 833)
        Me.GroupBoxFanSNMP.Name = Global.baa.bai.XD
        Me.GroupBoxFanSNMP.Size = New System.Drawing.Size(1003, 160)
        Me.GroupBoxFanSNMP.TabIndex = 16
        Me.GroupBoxFanSNMP.TabStop = False
        Me.GroupBoxFanSNMP.Text = Global.baa.bai.cG
        '
        'DatagridviewFanSNMP
        '
        Me.DatagridviewFanSNMP.AllowUserToAddRows = False
        Me.DatagridviewFanSNMP.AllowUserToDeleteRows = False
        Me.DatagridviewFanSNMP.AllowUserToResizeRows = False
        Me.DatagridviewFanSNMP.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DatagridviewFanSNMP.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle16.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle16.Font = New System.Drawing.Font(Global.baa.bai.W, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DatagridviewFanSNMP.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle16
        Me.DatagridviewFanSNMP.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DatagridviewFanSNMP.Location = New System.Drawing.Point(6, 13)
        Me.DatagridviewFanSNMP.MultiSelect = False
        Me.DatagridviewFanSNMP.Name = Global.baa.bai.Xd
        Me.DatagridviewFanSNMP.ReadOnly = True
        Me.DatagridviewFanSNMP.RowHeadersVisible = False
        Me.DatagridviewFanSNMP.RowHeadersWidth = 62
        Me.DatagridviewFanSNMP.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DatagridviewFanSNMP.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DatagridviewFanSNMP.Size = New System.Drawing.Size(991, 135)
        Me.DatagridviewFanSNMP.TabIndex = 1
        '
        'GroupBoxPrinterSuppliesSNMP
        '
        Me.GroupBoxPrinterSuppliesSNMP.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxPrinterSuppliesSNMP.Controls.Add(Me.DatagridviewPrinterSNMP)
        Me.GroupBoxPrinterSuppliesSNMP.Location = New System.Drawing.Point(3, 999)
        Me.GroupBoxPrinterSuppliesSNMP.Name = Global.baa.bai.XE
        Me.GroupBoxPrinterSuppliesSNMP.Size = New System.Drawing.Size(1003, 160)
        Me.GroupBoxPrinterSuppliesSNMP.TabIndex = 17
        Me.GroupBoxPrinterSuppliesSNMP.TabStop = False
        Me.GroupBoxPrinterSuppliesSNMP.Text = Global.baa.bai.Xe
        '
        'DatagridviewPrinterSNMP
        '
        Me.DatagridviewPrinterSNMP.AllowUserToAddRows = False
        Me.DatagridviewPrinterSNMP.AllowUserToDeleteRows = False
        Me.DatagridviewPrinterSNMP.AllowUserToResizeRows = False
        Me.DatagridviewPrinterSNMP.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DatagridviewPrinterSNMP.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle17.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle17.Font = New System.Drawing.Font(Global.baa.bai.W, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DatagridviewPrinterSNMP.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle17
        Me.DatagridviewPrinterSNMP.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DatagridviewPrinterSNMP.Location = New System.Drawing.Point(6, 13)
        Me.DatagridviewPrinterSNMP.MultiSelect = False
        Me.DatagridviewPrinterSNMP.Name = Global.baa.bai.XF
        Me.DatagridviewPrinterSNMP.ReadOnly = True
        Me.DatagridviewPrinterSNMP.RowHeadersVisible = False
        Me.DatagridviewPrinterSNMP.RowHeadersWidth = 62
        Me.DatagridviewPrinterSNMP.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DatagridviewPrinterSNMP.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DatagridviewPrinterSNMP.Size = New System.Drawing.Size(991, 135)
        Me.DatagridviewPrinterSNMP.TabIndex = 1
        '
        'GroupBoxTemperatureSNMP
        '
        Me.GroupBoxTemperatureSNMP.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxTemperatureSNMP.Controls.Add(Me.DatagridviewTemperatureSNMP)
        Me.GroupBoxTemperatureSNMP.Location = New System.Drawing.Point(3, 1165)
        Me.GroupBoxTemperatureSNMP.Name = Global.baa.bai.Xf
        Me.GroupBoxTemperatureSNMP.Size = New System.Drawing.Size(1003, 160)
        Me.GroupBoxTemperatureSNMP.TabIndex = 18
        Me.GroupBoxTemperatureSNMP.TabStop = False
        Me.GroupBoxTemperatureSNMP.Text = Global.baa.bai.DP
        '
        'DatagridviewTemperatureSNMP
        '
        Me.DatagridviewTemperatureSNMP.AllowUserToAddRows = False
        Me.DatagridviewTemperatureSNMP.AllowUserToDeleteRows = False
        Me.DatagridviewTemperatureSNMP.AllowUserToResizeRows = False
        Me.DatagridviewTemperatureSNMP.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle18.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle18.Font = New System.Drawing.Font(Global.baa.bai.W, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DatagridviewTemperatureSNMP.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle18
        Me.DatagridviewTemperatureSNMP.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DatagridviewTemperatureSNMP.Location = New System.Drawing.Point(6, 13)
        Me.DatagridviewTemperatureSNMP.MultiSelect = False
        Me.DatagridviewTemperatureSNMP.Name = Global.baa.bai.XG
        Me.DatagridviewTemperatureSNMP.ReadOnly = True
        Me.DatagridviewTemperatureSNMP.RowHeadersVisible = False
        Me.DatagridviewTemperatureSNMP.RowHeadersWidth = 62
        Me.DatagridviewTemperatureSNMP.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DatagridviewTemperatureSNMP.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DatagridviewTemperatureSNMP.Size = New System.Drawing.Size(979, 135)
        Me.DatagridviewTemperatureSNMP.TabIndex = 1
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.TabControl5)
        Me.TabPage10.Controls.Add(Me.TabControl2)
        Me.TabPage10.ImageKey = Global.baa.bai.EC
        Me.TabPage10.Location = New System.Drawing.Point(4, 31)
        Me.TabPage10.Name = Global.baa.bai.Xg
        Me.TabPage10.Size = New System.Drawing.Size(1336, 730)
        Me.TabPage10.TabIndex = 9
        Me.TabPage10.Text = Global.baa.bai.tP
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'TabControl5
        '
        Me.TabControl5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl5.Controls.Add(Me.TabPage33)
        Me.TabControl5.Controls.Add(Me.TabPage32)
        Me.TabControl5.Controls.Add(Me.TabPage34)
        Me.TabControl5.Location = New System.Drawing.Point(424, 17)
        Me.TabControl5.Name = Global.baa.bai.XH
        Me.TabControl5.SelectedIndex = 0
        Me.TabControl5.Size = New System.Drawing.Size(908, 699)
        Me.TabControl5.TabIndex = 45
        '
        'TabPage33
        '
        Me.TabPage33.Controls.Add(Me.ListBox15)
        Me.TabPage33.Location = New System.Drawing.Point(4, 22)
        Me.TabPage33.Name = Global.baa.bai.Xh
        Me.TabPage33.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage33.Size = New System.Drawing.Size(900, 673)
        Me.TabPage33.TabIndex = 1
        Me.TabPage33.Text = Global.baa.bai.XI
        Me.TabPage33.UseVisualStyleBackColor = True
        '
        'ListBox15
        '
        Me.ListBox15.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListBox15.BackColor = System.Drawing.Color.White
        Me.ListBox15.FormattingEnabled = True
        Me.ListBox15.Location = New System.Drawing.Point(6, 7)
        Me.ListBox15.Name = Global.baa.bai.Xi
        Me.ListBox15.Size = New System.Drawing.Size(888, 654)
        Me.ListBox15.TabIndex = 1
        '
        'TabPage32
        '
        Me.TabPage32.Controls.Add(Me.GroupBox3)
        Me.TabPage32.Location = New System.Drawing.Point(4, 22)
        Me.TabPage32.Name = Global.baa.bai.XJ
        Me.TabPage32.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage32.Size = New System.Drawing.Size(900, 673)
        Me.TabPage32.TabIndex = 0
        Me.TabPage32.Text = Global.baa.bai.tk
        Me.TabPage32.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.Label148)
        Me.GroupBox3.Controls.Add(Me.NumericUpDown10)
        Me.GroupBox3.Controls.Add(Me.Label147)
        Me.GroupBox3.Controls.Add(Me.Button45)
        Me.GroupBox3.Controls.Add(Me.TextBox25)
        Me.GroupBox3.Controls.Add(Me.Button8)
        Me.GroupBox3.Controls.Add(Me.ScheduleDatagrid)
        Me.GroupBox3.Controls.Add(Me.Button7)
        Me.GroupBox3.Controls.Add(Me.Label29)
        Me.GroupBox3.Controls.Add(Me.NumericUpDown3)
        Me.GroupBox3.Controls.Add(Me.Label28)
        Me.GroupBox3.Controls.Add(Me.Label27)
        Me.GroupBox3.Controls.Add(Me.Label26)
        Me.GroupBox3.Controls.Add(Me.Label25)
        Me.GroupBox3.Controls.Add(Me.Label24)
        Me.GroupBox3.Controls.Add(Me.ComboBox2)
        Me.GroupBox3.Controls.Add(Me.TextBox11)
        Me.GroupBox3.Controls.Add(Me.ComboBox1)
        Me.GroupBox3.Controls.Add(Me.NumericUpDown2)
        Me.GroupBox3.Controls.Add(Me.NumericUpDown1)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 7)
        Me.GroupBox3.Name = Global.baa.bai.Xj
        Me.GroupBox3.Size = New System.Drawing.Size(888, 660)
        Me.GroupBox3.TabIndex = 36
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = Global.baa.bai.XK
        '
        'Label148
        '
        Me.Label148.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label148.AutoSize = True
        Me.Label148.Location = New System.Drawing.Point(614, 76)
        Me.Label148.Name = Global.baa.bai.Xk
        Me.Label148.Size = New System.Drawing.Size(42, 13)
        Me.Label148.TabIndex = 48
        Me.Label148.Text = Global.baa.bai.Iq
        '
        'NumericUpDown10
        '
        Me.NumericUpDown10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDown10.Increment = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDown10.Location = New System.Drawing.Point(617, 92)
        Me.NumericUpDown10.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDown10.Name = Global.baa.bai.XL
        Me.NumericUpDown10.Size = New System.Drawing.Size(63, 20)
        Me.NumericUpDown10.TabIndex = 47
        Me.NumericUpDown10.Value = New Decimal(New Integer() {250, 0, 0, 0})
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.Location = New System.Drawing.Point(3, 75)
        Me.Label147.Name = Global.baa.bai.Xl
        Me.Label147.Size = New System.Drawing.Size(32, 13)
        Me.Label147.TabIndex = 46
        Me.Label147.Text = Global.baa.bai.rl
        '
        'Button45
        '
        Me.Button45.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button45.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button45.ImageKey = Global.baa.bai.Ek
        Me.Button45.ImageList = Me.ImageList_TabIco
        Me.Button45.Location = New System.Drawing.Point(686, 83)
        Me.Button45.Name = Global.baa.bai.XM
        Me.Button45.Size = New System.Drawing.Size(195, 33)
        Me.Button45.TabIndex = 45
        Me.Button45.Text = Global.baa.bai.Xm
        Me.Button45.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button45.UseVisualStyleBackColor = True
        '
        'TextBox25
        '
        Me.TextBox25.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox25.Location = New System.Drawing.Point(6, 91)
        Me.TextBox25.Name = Global.baa.bai.XN
        Me.TextBox25.Size = New System.Drawing.Size(605, 20)
        Me.TextBox25.TabIndex = 44
        '
        'Button8
        '
        Me.Button8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button8.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button8.ImageKey = Global.baa.bai.En
        Me.Button8.ImageList = Me.ImageList_TabIco
        Me.Button8.Location = New System.Drawing.Point(794, 41)
        Me.Button8.Name = Global.baa.bai.Xn
        Me.Button8.Size = New System.Drawing.Size(87, 33)
        Me.Button8.TabIndex = 43
        Me.Button8.Text = Global.baa.bai.XO
        Me.Button8.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button8.UseVisualStyleBackColor = True
        '
        'ScheduleDatagrid
        '
        Me.ScheduleDatagrid.AllowUserToAddRows = False
        Me.ScheduleDatagrid.AllowUserToDeleteRows = False
        Me.ScheduleDatagrid.AllowUserToResizeRows = False
        Me.ScheduleDatagrid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ScheduleDatagrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle19.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle19.Font = New System.Drawing.Font(Global.baa.bai.W, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ScheduleDatagrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle19
        Me.ScheduleDatagrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ScheduleDatagrid.Location = New System.Drawing.Point(6, 122)
        Me.ScheduleDatagrid.MultiSelect = False
        Me.ScheduleDatagrid.Name = Global.baa.bai.Xo
        Me.ScheduleDatagrid.ReadOnly = True
        Me.ScheduleDatagrid.RowHeadersVisible = False
        Me.ScheduleDatagrid.RowHeadersWidth = 62
        Me.ScheduleDatagrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ScheduleDatagrid.Size = New System.Drawing.Size(875, 532)
        Me.ScheduleDatagrid.TabIndex = 42
        '
        'Button7
        '
        Me.Button7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button7.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button7.ImageKey = Global.baa.bai.EN
        Me.Button7.ImageList = Me.ImageList_TabIco
        Me.Button7.Location = New System.Drawing.Point(686, 41)
        Me.Button7.Name = Global.baa.bai.XP
        Me.Button7.Size = New System.Drawing.Size(103, 33)
        Me.Button7.TabIndex = 41
        Me.Button7.Text = Global.baa.bai.Xp
        Me.Button7.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Label29
        '
        Me.Label29.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(636, 27)
        Me.Label29.Name = Global.baa.bai.az
        Me.Label29.Size = New System.Drawing.Size(44, 13)
        Me.Label29.TabIndex = 40
        Me.Label29.Text = Global.baa.bai.XQ
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDown3.Location = New System.Drawing.Point(639, 47)
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown3.Name = Global.baa.bai.Xq
        Me.NumericUpDown3.Size = New System.Drawing.Size(41, 20)
        Me.NumericUpDown3.TabIndex = 37
        '
        'Label28
        '
        Me.Label28.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(589, 27)
        Me.Label28.Name = Global.baa.bai.ay
        Me.Label28.Size = New System.Drawing.Size(30, 13)
        Me.Label28.TabIndex = 38
        Me.Label28.Text = Global.baa.bai.IP
        '
        'Label27
        '
        Me.Label27.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(520, 26)
        Me.Label27.Name = Global.baa.bai.aY
        Me.Label27.Size = New System.Drawing.Size(66, 13)
        Me.Label27.TabIndex = 37
        Me.Label27.Text = Global.baa.bai.XR
        '
        'Label26
        '
        Me.Label26.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(436, 26)
        Me.Label26.Name = Global.baa.bai.aX
        Me.Label26.Size = New System.Drawing.Size(57, 13)
        Me.Label26.TabIndex = 36
        Me.Label26.Text = Global.baa.bai.IO
        '
        'Label25
        '
        Me.Label25.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(266, 26)
        Me.Label25.Name = Global.baa.bai.aw
        Me.Label25.Size = New System.Drawing.Size(69, 13)
        Me.Label25.TabIndex = 35
        Me.Label25.Text = Global.baa.bai.Xr
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(3, 25)
        Me.Label24.Name = Global.baa.bai.at
        Me.Label24.Size = New System.Drawing.Size(45, 13)
        Me.Label24.TabIndex = 34
        Me.Label24.Text = Global.baa.bai.XS
        '
        'ComboBox2
        '
        Me.ComboBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {Global.baa.bai.VU, Global.baa.bai.Kh, Global.baa.bai.KH})
        Me.ComboBox2.Location = New System.Drawing.Point(439, 47)
        Me.ComboBox2.Name = Global.baa.bai.cg
        Me.ComboBox2.Size = New System.Drawing.Size(78, 21)
        Me.ComboBox2.TabIndex = 34
        '
        'TextBox11
        '
        Me.TextBox11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox11.Location = New System.Drawing.Point(6, 47)
        Me.TextBox11.Name = Global.baa.bai.Xs
        Me.TextBox11.Size = New System.Drawing.Size(257, 20)
        Me.TextBox11.TabIndex = 32
        '
        'ComboBox1
        '
        Me.ComboBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {Global.baa.bai.iO, Global.baa.bai.iR, Global.baa.bai.ip, Global.baa.bai.qu, Global.baa.bai.qV, Global.baa.bai.jb, Global.baa.bai.iq})
        Me.ComboBox1.Location = New System.Drawing.Point(269, 47)
        Me.ComboBox1.Name = Global.baa.bai.BO
        Me.ComboBox1.Size = New System.Drawing.Size(164, 21)
        Me.ComboBox1.TabIndex = 33
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDown2.Location = New System.Drawing.Point(592, 47)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown2.Name = Global.baa.bai.XT
        Me.NumericUpDown2.Size = New System.Drawing.Size(41, 20)
        Me.NumericUpDown2.TabIndex = 36
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDown1.Location = New System.Drawing.Point(523, 47)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {31, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown1.Name = Global.baa.bai.Bl
        Me.NumericUpDown1.Size = New System.Drawing.Size(63, 20)
        Me.NumericUpDown1.TabIndex = 35
        Me.NumericUpDown1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'TabPage34
        '
        Me.TabPage34.Controls.Add(Me.GroupBox19)
        Me.TabPage34.Controls.Add(Me.GroupBox11)
        Me.TabPage34.Location = New System.Drawing.Point(4, 22)
        Me.TabPage34.Name = Global.baa.bai.Xt
        Me.TabPage34.Size = New System.Drawing.Size(900, 673)
        Me.TabPage34.TabIndex = 2
        Me.TabPage34.Text = Global.baa.bai.XU
        Me.TabPage34.UseVisualStyleBackColor = True
        '
        'GroupBox19
        '
        Me.GroupBox19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox19.Controls.Add(Me.ListBox25)
        Me.GroupBox19.Controls.Add(Me.Button53)
        Me.GroupBox19.Controls.Add(Me.Button54)
        Me.GroupBox19.Controls.Add(Me.TextBox26)
        Me.GroupBox19.Location = New System.Drawing.Point(643, 7)
        Me.GroupBox19.Name = Global.baa.bai.Xu
        Me.GroupBox19.Size = New System.Drawing.Size(254, 660)
        Me.GroupBox19.TabIndex = 41
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = Global.baa.bai.XV
        '
        'ListBox25
        '
        Me.ListBox25.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListBox25.FormattingEnabled = True
        Me.ListBox25.Location = New System.Drawing.Point(6, 97)
        Me.ListBox25.Name = Global.baa.bai.Xv
        Me.ListBox25.Size = New System.Drawing.Size(242, 550)
        Me.ListBox25.TabIndex = 64
        '
        'Button53
        '
        Me.Button53.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button53.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button53.ImageKey = Global.baa.bai.ED
        Me.Button53.ImageList = Me.ImageList_TabIco
        Me.Button53.Location = New System.Drawing.Point(165, 58)
        Me.Button53.Name = Global.baa.bai.XW
        Me.Button53.Size = New System.Drawing.Size(77, 33)
        Me.Button53.TabIndex = 43
        Me.Button53.Text = Global.baa.bai.XO
        Me.Button53.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button53.UseVisualStyleBackColor = True
        '
        'Button54
        '
        Me.Button54.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button54.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button54.ImageKey = Global.baa.bai.dy
        Me.Button54.ImageList = Me.ImageList_TabIco
        Me.Button54.Location = New System.Drawing.Point(6, 58)
        Me.Button54.Name = Global.baa.bai.Xw
        Me.Button54.Size = New System.Drawing.Size(77, 33)
        Me.Button54.TabIndex = 41
        Me.Button54.Text = Global.baa.bai.vy
        Me.Button54.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button54.UseVisualStyleBackColor = True
        '
        'TextBox26
        '
        Me.TextBox26.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox26.Location = New System.Drawing.Point(6, 30)
        Me.TextBox26.Name = Global.baa.bai.XX
        Me.TextBox26.Size = New System.Drawing.Size(236, 20)
        Me.TextBox26.TabIndex = 32
        '
        'GroupBox11
        '
        Me.GroupBox11.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox11.Controls.Add(Me.Button21)
        Me.GroupBox11.Controls.Add(Me.Button19)
        Me.GroupBox11.Controls.Add(Me.Button5)
        Me.GroupBox11.Controls.Add(Me.ExclusionDatagrid)
        Me.GroupBox11.Controls.Add(Me.Button18)
        Me.GroupBox11.Controls.Add(Me.TextBox3)
        Me.GroupBox11.Location = New System.Drawing.Point(3, 7)
        Me.GroupBox11.Name = Global.baa.bai.Xx
        Me.GroupBox11.Size = New System.Drawing.Size(634, 660)
        Me.GroupBox11.TabIndex = 40
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = Global.baa.bai.XY
        '
        'Button21
        '
        Me.Button21.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button21.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button21.ImageKey = Global.baa.bai.Eh
        Me.Button21.ImageList = Me.ImageList_TabIco
        Me.Button21.Location = New System.Drawing.Point(344, 58)
        Me.Button21.Name = Global.baa.bai.Xy
        Me.Button21.Size = New System.Drawing.Size(82, 33)
        Me.Button21.TabIndex = 45
        Me.Button21.Text = Global.baa.bai.XZ
        Me.Button21.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Me.Button19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button19.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button19.ImageKey = Global.baa.bai.Eo
        Me.Button19.ImageList = Me.ImageList_TabIco
        Me.Button19.Location = New System.Drawing.Point(512, 58)
        Me.Button19.Name = Global.baa.bai.Xz
        Me.Button19.Size = New System.Drawing.Size(115, 33)
        Me.Button19.TabIndex = 44
        Me.Button19.Text = Global.baa.bai.xA
        Me.Button19.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button5.ImageKey = Global.baa.bai.ED
        Me.Button5.ImageList = Me.ImageList_TabIco
        Me.Button5.Location = New System.Drawing.Point(432, 58)
        Me.Button5.Name = Global.baa.bai.dE
        Me.Button5.Size = New System.Drawing.Size(77, 33)
        Me.Button5.TabIndex = 43
        Me.Button5.Text = Global.baa.bai.XO
        Me.Button5.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button5.UseVisualStyleBackColor = True
        '
        'ExclusionDatagrid
        '
        Me.ExclusionDatagrid.AllowUserToAddRows = False
        Me.ExclusionDatagrid.AllowUserToDeleteRows = False
        Me.ExclusionDatagrid.AllowUserToResizeRows = False
        Me.ExclusionDatagrid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ExclusionDatagrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle20.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle20.Font = New System.Drawing.Font(Global.baa.bai.W, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ExclusionDatagrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle20
        Me.ExclusionDatagrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ExclusionDatagrid.Location = New System.Drawing.Point(6, 97)
        Me.ExclusionDatagrid.MultiSelect = False
        Me.ExclusionDatagrid.Name = Global.baa.bai.xa
        Me.ExclusionDatagrid.ReadOnly = True
        Me.ExclusionDatagrid.RowHeadersVisible = False
        Me.ExclusionDatagrid.RowHeadersWidth = 62
        Me.ExclusionDatagrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ExclusionDatagrid.Size = New System.Drawing.Size(621, 550)
        Me.ExclusionDatagrid.TabIndex = 42
        '
        'Button18
        '
        Me.Button18.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button18.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button18.ImageKey = Global.baa.bai.dy
        Me.Button18.ImageList = Me.ImageList_TabIco
        Me.Button18.Location = New System.Drawing.Point(275, 59)
        Me.Button18.Name = Global.baa.bai.xB
        Me.Button18.Size = New System.Drawing.Size(63, 33)
        Me.Button18.TabIndex = 41
        Me.Button18.Text = Global.baa.bai.vy
        Me.Button18.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button18.UseVisualStyleBackColor = True
        '
        'TextBox3
        '
        Me.TextBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox3.Location = New System.Drawing.Point(6, 30)
        Me.TextBox3.Name = Global.baa.bai.cp
        Me.TextBox3.Size = New System.Drawing.Size(621, 20)
        Me.TextBox3.TabIndex = 32
        '
        'TabControl2
        '
        Me.TabControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TabControl2.Controls.Add(Me.TabPage15)
        Me.TabControl2.Controls.Add(Me.TabPage16)
        Me.TabControl2.Controls.Add(Me.TabPage26)
        Me.TabControl2.Controls.Add(Me.TabPage24)
        Me.TabControl2.Controls.Add(Me.TabPage28)
        Me.TabControl2.Controls.Add(Me.TabPage29)
        Me.TabControl2.Location = New System.Drawing.Point(15, 17)
        Me.TabControl2.Name = Global.baa.bai.xb
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(404, 699)
        Me.TabControl2.TabIndex = 40
        '
        'TabPage15
        '
        Me.TabPage15.Controls.Add(Me.GroupBox20)
        Me.TabPage15.Controls.Add(Me.GroupBox2)
        Me.TabPage15.Controls.Add(Me.GroupBox18)
        Me.TabPage15.Controls.Add(Me.GroupBox10)
        Me.TabPage15.Location = New System.Drawing.Point(4, 22)
        Me.TabPage15.Name = Global.baa.bai.xC
        Me.TabPage15.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage15.Size = New System.Drawing.Size(396, 673)
        Me.TabPage15.TabIndex = 0
        Me.TabPage15.Text = Global.baa.bai.tP
        Me.TabPage15.UseVisualStyleBackColor = True
        '
        'GroupBox20
        '
        Me.GroupBox20.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox20.Controls.Add(Me.CB_Persistence)
        Me.GroupBox20.Controls.Add(Me.CB_SSLTSL)
        Me.GroupBox20.Controls.Add(Me.CB_RegistryLog)
        Me.GroupBox20.Location = New System.Drawing.Point(211, 483)
        Me.GroupBox20.Name = Global.baa.bai.xc
        Me.GroupBox20.Size = New System.Drawing.Size(179, 94)
        Me.GroupBox20.TabIndex = 43
        Me.GroupBox20.TabStop = False
        '
        'CB_Persistence
        '
        Me.CB_Persistence.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CB_Persistence.AutoSize = True
        Me.CB_Persistence.Location = New System.Drawing.Point(6, 19)
        Me.CB_Persistence.Name = Global.baa.bai.xD
        Me.CB_Persistence.Size = New System.Drawing.Size(119, 17)
        Me.CB_Persistence.TabIndex = 47
        Me.CB_Persistence.Text = Global.baa.bai.xd
        Me.CB_Persistence.UseVisualStyleBackColor = True
        '
        'CB_SSLTSL
        '
        Me.CB_SSLTSL.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CB_SSLTSL.AutoSize = True
        Me.CB_SSLTSL.Location = New System.Drawing.Point(6, 42)
        Me.CB_SSLTSL.Name = Global.baa.bai.xE
        Me.CB_SSLTSL.Size = New System.Drawing.Size(164, 17)
        Me.CB_SSLTSL.TabIndex = 46
        Me.CB_SSLTSL.Text = Global.baa.bai.xe
        Me.CB_SSLTSL.UseVisualStyleBackColor = True
        '
        'CB_RegistryLog
        '
        Me.CB_RegistryLog.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CB_RegistryLog.AutoSize = True
        Me.CB_RegistryLog.Location = New System.Drawing.Point(6, 65)
        Me.CB_RegistryLog.Name = Global.baa.bai.xF
        Me.CB_RegistryLog.Size = New System.Drawing.Size(131, 17)
        Me.CB_RegistryLog.TabIndex = 45
        Me.CB_RegistryLog.Text = Global.baa.bai.xf
        Me.CB_RegistryLog.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.ComboBox7)
        Me.GroupBox2.Controls.Add(Me.Button11)
        Me.GroupBox2.Controls.Add(Me.TB_MailForm)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.TB_SmtpUser)
        Me.GroupBox2.Controls.Add(Me.Label23)
        Me.GroupBox2.Controls.Add(Me.TB_SmtpPassword)
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.TB_SmtpPort)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.TB_SmtpServer)
        Me.GroupBox2.Controls.Add(Me.TB_MaxDayToKeep)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.TB_ServerPort)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 7)
        Me.GroupBox2.Name = Global.baa.bai.xG
        Me.GroupBox2.Size = New System.Drawing.Size(384, 470)
        Me.GroupBox2.TabIndex = 28
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = Global.baa.bai.xg
        '
        'ComboBox7
        '
        Me.ComboBox7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Items.AddRange(New Object() {Global.baa.bai.iH, Global.baa.bai.ig, Global.baa.bai.iG, Global.baa.bai.[if], Global.baa.bai.iF})
        Me.ComboBox7.Location = New System.Drawing.Point(193, 175)
        Me.ComboBox7.Name = Global.baa.bai.xH
        Me.ComboBox7.Size = New System.Drawing.Size(181, 21)
        Me.ComboBox7.TabIndex = 34
        '
        'Button11
        '
        Me.Button11.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button11.ImageKey = Global.baa.bai.Ek
        Me.Button11.ImageList = Me.ImageList_TabIco
        Me.Button11.Location = New System.Drawing.Point(193, 231)
        Me.Button11.Name = Global.baa.bai.xh
        Me.Button11.Size = New System.Drawing.Size(181, 33)
        Me.Button11.TabIndex = 33
        Me.Button11.Text = Global.baa.bai.xI
        Me.Button11.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button11.UseVisualStyleBackColor = True
        '
        'TB_MailForm
        '
        Me.TB_MailForm.Location = New System.Drawing.Point(193, 202)
        Me.TB_MailForm.Name = Global.baa.bai.xi
        Me.TB_MailForm.Size = New System.Drawing.Size(181, 20)
        Me.TB_MailForm.TabIndex = 27
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(27, 204)
        Me.Label19.Name = Global.baa.bai.ar
        Me.Label19.Size = New System.Drawing.Size(52, 13)
        Me.Label19.TabIndex = 32
        Me.Label19.Text = Global.baa.bai.xJ
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(27, 178)
        Me.Label4.Name = Global.baa.bai.z
        Me.Label4.Size = New System.Drawing.Size(55, 13)
        Me.Label4.TabIndex = 31
        Me.Label4.Text = Global.baa.bai.xj
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(27, 152)
        Me.Label18.Name = Global.baa.bai.aR
        Me.Label18.Size = New System.Drawing.Size(77, 13)
        Me.Label18.TabIndex = 17
        Me.Label18.Text = Global.baa.bai.xK
        '
        'TB_SmtpUser
        '
        Me.TB_SmtpUser.Location = New System.Drawing.Point(193, 123)
        Me.TB_SmtpUser.Name = Global.baa.bai.xk
        Me.TB_SmtpUser.Size = New System.Drawing.Size(181, 20)
        Me.TB_SmtpUser.TabIndex = 24
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(25, 100)
        Me.Label23.Name = Global.baa.bai.Bo
        Me.Label23.Size = New System.Drawing.Size(50, 13)
        Me.Label23.TabIndex = 13
        Me.Label23.Text = Global.baa.bai.xL
        '
        'TB_SmtpPassword
        '
        Me.TB_SmtpPassword.Location = New System.Drawing.Point(193, 149)
        Me.TB_SmtpPassword.Name = Global.baa.bai.xl
        Me.TB_SmtpPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TB_SmtpPassword.Size = New System.Drawing.Size(181, 20)
        Me.TB_SmtpPassword.TabIndex = 25
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(27, 22)
        Me.Label22.Name = Global.baa.bai.aT
        Me.Label22.Size = New System.Drawing.Size(60, 13)
        Me.Label22.TabIndex = 12
        Me.Label22.Text = Global.baa.bai.xM
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(27, 126)
        Me.Label21.Name = Global.baa.bai.[as]
        Me.Label21.Size = New System.Drawing.Size(53, 13)
        Me.Label21.TabIndex = 15
        Me.Label21.Text = Global.baa.bai.xm
        '
        'TB_SmtpPort
        '
        Me.TB_SmtpPort.Location = New System.Drawing.Point(193, 97)
        Me.TB_SmtpPort.Name = Global.baa.bai.xN
        Me.TB_SmtpPort.Size = New System.Drawing.Size(181, 20)
        Me.TB_SmtpPort.TabIndex = 23
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(27, 48)
        Me.Label20.Name = Global.baa.bai.aS
        Me.Label20.Size = New System.Drawing.Size(84, 13)
        Me.Label20.TabIndex = 14
        Me.Label20.Text = Global.baa.bai.xn
        '
        'TB_SmtpServer
        '
        Me.TB_SmtpServer.Location = New System.Drawing.Point(193, 71)
        Me.TB_SmtpServer.Name = Global.baa.bai.xO
        Me.TB_SmtpServer.Size = New System.Drawing.Size(181, 20)
        Me.TB_SmtpServer.TabIndex = 22
        '
        'TB_MaxDayToKeep
        '
        Me.TB_MaxDayToKeep.Location = New System.Drawing.Point(193, 45)
        Me.TB_MaxDayToKeep.Name = Global.baa.bai.xo
        Me.TB_MaxDayToKeep.Size = New System.Drawing.Size(181, 20)
        Me.TB_MaxDayToKeep.TabIndex = 21
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(25, 74)
        Me.Label17.Name = Global.baa.bai.aq
        Me.Label17.Size = New System.Drawing.Size(62, 13)
        Me.Label17.TabIndex = 18
        Me.Label17.Text = Global.baa.bai.xP
        '
        'TB_ServerPort
        '
        Me.TB_ServerPort.Location = New System.Drawing.Point(193, 19)
        Me.TB_ServerPort.Name = Global.baa.bai.xp
        Me.TB_ServerPort.Size = New System.Drawing.Size(181, 20)
        Me.TB_ServerPort.TabIndex = 20
        '
        'GroupBox18
        '
        Me.GroupBox18.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox18.Controls.Add(Me.Button1)
        Me.GroupBox18.Controls.Add(Me.Button6)
        Me.GroupBox18.Location = New System.Drawing.Point(6, 483)
        Me.GroupBox18.Name = Global.baa.bai.xQ
        Me.GroupBox18.Size = New System.Drawing.Size(197, 94)
        Me.GroupBox18.TabIndex = 41
        Me.GroupBox18.TabStop = False
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.ImageKey = Global.baa.bai.EB
        Me.Button1.ImageList = Me.ImageList_TabIco
        Me.Button1.Location = New System.Drawing.Point(38, 14)
        Me.Button1.Name = Global.baa.bai.aB
        Me.Button1.Size = New System.Drawing.Size(127, 33)
        Me.Button1.TabIndex = 45
        Me.Button1.Text = Global.baa.bai.CR
        Me.Button1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button6.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button6.ImageKey = Global.baa.bai.aW
        Me.Button6.ImageList = Me.ImageList_TabIco
        Me.Button6.Location = New System.Drawing.Point(38, 53)
        Me.Button6.Name = Global.baa.bai.dF
        Me.Button6.Size = New System.Drawing.Size(127, 33)
        Me.Button6.TabIndex = 28
        Me.Button6.Text = Global.baa.bai.WQ
        Me.Button6.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button6.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox10.Controls.Add(Me.LinkLabel2)
        Me.GroupBox10.Controls.Add(Me.Label69)
        Me.GroupBox10.Controls.Add(Me.Bt_Register)
        Me.GroupBox10.Controls.Add(Me.Tb_Key)
        Me.GroupBox10.Location = New System.Drawing.Point(6, 587)
        Me.GroupBox10.Name = Global.baa.bai.xq
        Me.GroupBox10.Size = New System.Drawing.Size(384, 80)
        Me.GroupBox10.TabIndex = 38
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = Global.baa.bai.xR
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.LinkColor = System.Drawing.Color.Red
        Me.LinkLabel2.Location = New System.Drawing.Point(303, 56)
        Me.LinkLabel2.Name = Global.baa.bai.xr
        Me.LinkLabel2.Size = New System.Drawing.Size(76, 13)
        Me.LinkLabel2.TabIndex = 37
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = Global.baa.bai.xS
        Me.LinkLabel2.Visible = False
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(188, 56)
        Me.Label69.Name = Global.baa.bai.xs
        Me.Label69.Size = New System.Drawing.Size(112, 13)
        Me.Label69.TabIndex = 36
        Me.Label69.Text = Global.baa.bai.xT
        '
        'Bt_Register
        '
        Me.Bt_Register.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Bt_Register.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Bt_Register.ImageKey = Global.baa.bai.Ee
        Me.Bt_Register.ImageList = Me.ImageList_TabIco
        Me.Bt_Register.Location = New System.Drawing.Point(32, 29)
        Me.Bt_Register.Name = Global.baa.bai.xt
        Me.Bt_Register.Size = New System.Drawing.Size(124, 33)
        Me.Bt_Register.TabIndex = 31
        Me.Bt_Register.Text = Global.baa.bai.km
        Me.Bt_Register.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Bt_Register.UseVisualStyleBackColor = True
        '
        'Tb_Key
        '
        Me.Tb_Key.Location = New System.Drawing.Point(191, 24)
        Me.Tb_Key.Name = Global.baa.bai.xU
        Me.Tb_Key.Size = New System.Drawing.Size(183, 20)
        Me.Tb_Key.TabIndex = 35
        '
        'TabPage16
        '
        Me.TabPage16.Controls.Add(Me.GroupBox7)
        Me.TabPage16.Controls.Add(Me.GroupBox5)
        Me.TabPage16.Controls.Add(Me.GroupBox24)
        Me.TabPage16.Controls.Add(Me.GroupBox17)
        Me.TabPage16.Controls.Add(Me.GroupBox16)
        Me.TabPage16.Location = New System.Drawing.Point(4, 22)
        Me.TabPage16.Name = Global.baa.bai.xu
        Me.TabPage16.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage16.Size = New System.Drawing.Size(396, 673)
        Me.TabPage16.TabIndex = 1
        Me.TabPage16.Text = Global.baa.bai.xV
        Me.TabPage16.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox7.Controls.Add(Me.Button13)
        Me.GroupBox7.Controls.Add(Me.Button14)
        Me.GroupBox7.Location = New System.Drawing.Point(212, 602)
        Me.GroupBox7.Name = Global.baa.bai.xv
        Me.GroupBox7.Size = New System.Drawing.Size(177, 65)
        Me.GroupBox7.TabIndex = 55
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = Global.baa.bai.xW
        '
        'Button13
        '
        Me.Button13.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button13.ImageKey = Global.baa.bai.Ep
        Me.Button13.ImageList = Me.ImageList_TabIco
        Me.Button13.Location = New System.Drawing.Point(94, 22)
        Me.Button13.Name = Global.baa.bai.xw
        Me.Button13.Size = New System.Drawing.Size(60, 33)
        Me.Button13.TabIndex = 30
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button14.ImageKey = Global.baa.bai.EP
        Me.Button14.ImageList = Me.ImageList_TabIco
        Me.Button14.Location = New System.Drawing.Point(29, 22)
        Me.Button14.Name = Global.baa.bai.xX
        Me.Button14.Size = New System.Drawing.Size(60, 33)
        Me.Button14.TabIndex = 33
        Me.Button14.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox5.Controls.Add(Me.Button10)
        Me.GroupBox5.Controls.Add(Me.Button9)
        Me.GroupBox5.Location = New System.Drawing.Point(6, 602)
        Me.GroupBox5.Name = Global.baa.bai.xx
        Me.GroupBox5.Size = New System.Drawing.Size(200, 65)
        Me.GroupBox5.TabIndex = 54
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = Global.baa.bai.xY
        '
        'Button10
        '
        Me.Button10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button10.Location = New System.Drawing.Point(105, 22)
        Me.Button10.Name = Global.baa.bai.xy
        Me.Button10.Size = New System.Drawing.Size(60, 33)
        Me.Button10.TabIndex = 30
        Me.Button10.Text = Global.baa.bai.rx
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button9.Location = New System.Drawing.Point(41, 22)
        Me.Button9.Name = Global.baa.bai.xZ
        Me.Button9.Size = New System.Drawing.Size(60, 33)
        Me.Button9.TabIndex = 29
        Me.Button9.Text = Global.baa.bai.xz
        Me.Button9.UseVisualStyleBackColor = True
        '
        'GroupBox24
        '
        Me.GroupBox24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox24.Controls.Add(Me.Label116)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown9)
        Me.GroupBox24.Controls.Add(Me.Label94)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown8)
        Me.GroupBox24.Location = New System.Drawing.Point(6, 386)
        Me.GroupBox24.Name = Global.baa.bai.YA
        Me.GroupBox24.Size = New System.Drawing.Size(383, 210)
        Me.GroupBox24.TabIndex = 53
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = Global.baa.bai.Ya
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Location = New System.Drawing.Point(29, 49)
        Me.Label116.Name = Global.baa.bai.YB
        Me.Label116.Size = New System.Drawing.Size(118, 13)
        Me.Label116.TabIndex = 54
        Me.Label116.Text = Global.baa.bai.Yb
        '
        'NumericUpDown9
        '
        Me.NumericUpDown9.Location = New System.Drawing.Point(196, 47)
        Me.NumericUpDown9.Maximum = New Decimal(New Integer() {24, 0, 0, 0})
        Me.NumericUpDown9.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown9.Name = Global.baa.bai.YC
        Me.NumericUpDown9.Size = New System.Drawing.Size(181, 20)
        Me.NumericUpDown9.TabIndex = 53
        Me.NumericUpDown9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown9.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(29, 22)
        Me.Label94.Name = Global.baa.bai.Yc
        Me.Label94.Size = New System.Drawing.Size(104, 13)
        Me.Label94.TabIndex = 52
        Me.Label94.Text = Global.baa.bai.YD
        '
        'NumericUpDown8
        '
        Me.NumericUpDown8.Location = New System.Drawing.Point(196, 20)
        Me.NumericUpDown8.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDown8.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown8.Name = Global.baa.bai.Yd
        Me.NumericUpDown8.Size = New System.Drawing.Size(181, 20)
        Me.NumericUpDown8.TabIndex = 0
        Me.NumericUpDown8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown8.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.TextBox18)
        Me.GroupBox17.Controls.Add(Me.Label115)
        Me.GroupBox17.Controls.Add(Me.Button20)
        Me.GroupBox17.Controls.Add(Me.Label78)
        Me.GroupBox17.Controls.Add(Me.Label77)
        Me.GroupBox17.Controls.Add(Me.NumericUpDown7)
        Me.GroupBox17.Controls.Add(Me.TB_Domain)
        Me.GroupBox17.Controls.Add(Me.TB_Admin)
        Me.GroupBox17.Controls.Add(Me.Label3)
        Me.GroupBox17.Controls.Add(Me.TB_Password_AD)
        Me.GroupBox17.Controls.Add(Me.Label52)
        Me.GroupBox17.Controls.Add(Me.Label76)
        Me.GroupBox17.Location = New System.Drawing.Point(6, 182)
        Me.GroupBox17.Name = Global.baa.bai.YE
        Me.GroupBox17.Size = New System.Drawing.Size(384, 198)
        Me.GroupBox17.TabIndex = 52
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = Global.baa.bai.Ye
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(194, 102)
        Me.TextBox18.Name = Global.baa.bai.YF
        Me.TextBox18.Size = New System.Drawing.Size(183, 20)
        Me.TextBox18.TabIndex = 65
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Location = New System.Drawing.Point(29, 105)
        Me.Label115.Name = Global.baa.bai.Yf
        Me.Label115.Size = New System.Drawing.Size(113, 13)
        Me.Label115.TabIndex = 66
        Me.Label115.Text = Global.baa.bai.YG
        '
        'Button20
        '
        Me.Button20.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button20.ImageKey = Global.baa.bai.Ee
        Me.Button20.ImageList = Me.ImageList_TabIco
        Me.Button20.Location = New System.Drawing.Point(193, 154)
        Me.Button20.Name = Global.baa.bai.Yg
        Me.Button20.Size = New System.Drawing.Size(184, 33)
        Me.Button20.TabIndex = 64
        Me.Button20.Text = Global.baa.bai.YH
        Me.Button20.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(333, 130)
        Me.Label78.Name = Global.baa.bai.Yh
        Me.Label78.Size = New System.Drawing.Size(44, 13)
        Me.Label78.TabIndex = 52
        Me.Label78.Text = Global.baa.bai.XQ
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(29, 132)
        Me.Label77.Name = Global.baa.bai.YI
        Me.Label77.Size = New System.Drawing.Size(80, 13)
        Me.Label77.TabIndex = 51
        Me.Label77.Text = Global.baa.bai.Yi
        '
        'NumericUpDown7
        '
        Me.NumericUpDown7.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown7.Location = New System.Drawing.Point(194, 128)
        Me.NumericUpDown7.Maximum = New Decimal(New Integer() {1440, 0, 0, 0})
        Me.NumericUpDown7.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown7.Name = Global.baa.bai.YJ
        Me.NumericUpDown7.Size = New System.Drawing.Size(133, 20)
        Me.NumericUpDown7.TabIndex = 50
        Me.NumericUpDown7.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'TB_Domain
        '
        Me.TB_Domain.Location = New System.Drawing.Point(194, 23)
        Me.TB_Domain.Name = Global.baa.bai.Yj
        Me.TB_Domain.Size = New System.Drawing.Size(183, 20)
        Me.TB_Domain.TabIndex = 44
        '
        'TB_Admin
        '
        Me.TB_Admin.Location = New System.Drawing.Point(194, 49)
        Me.TB_Admin.Name = Global.baa.bai.YK
        Me.TB_Admin.Size = New System.Drawing.Size(183, 20)
        Me.TB_Admin.TabIndex = 45
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(29, 80)
        Me.Label3.Name = Global.baa.bai.ae
        Me.Label3.Size = New System.Drawing.Size(110, 13)
        Me.Label3.TabIndex = 49
        Me.Label3.Text = Global.baa.bai.Yk
        '
        'TB_Password_AD
        '
        Me.TB_Password_AD.Location = New System.Drawing.Point(194, 75)
        Me.TB_Password_AD.Name = Global.baa.bai.YL
        Me.TB_Password_AD.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TB_Password_AD.Size = New System.Drawing.Size(183, 20)
        Me.TB_Password_AD.TabIndex = 46
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(29, 53)
        Me.Label52.Name = Global.baa.bai.Yl
        Me.Label52.Size = New System.Drawing.Size(100, 13)
        Me.Label52.TabIndex = 48
        Me.Label52.Text = Global.baa.bai.YM
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(29, 26)
        Me.Label76.Name = Global.baa.bai.Ym
        Me.Label76.Size = New System.Drawing.Size(43, 13)
        Me.Label76.TabIndex = 47
    End Sub
End Class
