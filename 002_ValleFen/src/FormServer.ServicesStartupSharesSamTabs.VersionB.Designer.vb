Partial Class FormServer
    Inherits System.Windows.Forms.Form

    'REQUIRED BY THE WINDOWS FORM DESIGNER
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart10()
        Dim DataGridViewCellStyle185 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle186 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle187 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle188 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle189 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle190 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle191 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle192 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ChartArea14 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend14 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        ComboBox28.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(11450) & ChrW(7066) & ChrW(15861)
        ComboBox28.Size = New System.Drawing.Size(147, 21)
        ComboBox28.TabIndex = 17
        ComboBox28.Text = ChrW(31459) & ChrW(40783) & ChrW(11774) & ChrW(5026) & ChrW(8835) & ChrW(17654) & ChrW(41618) & ChrW(27674)
        '
        'Label152
        '
        Label152.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Label152.AutoSize = True
        Label152.Location = New System.Drawing.Point(3, 709)
        Label152.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(35996) & ChrW(8841)
        Label152.Size = New System.Drawing.Size(82, 13)
        Label152.TabIndex = 16
        Label152.Text = ChrW(21313) & ChrW(22081) & ChrW(28056) & ChrW(34436) & ChrW(20882) & ChrW(28105) & ChrW(33920) & ChrW(22760) & ChrW(28676) & ChrW(25728) & ChrW(30151)
        '
        'ComboBox29
        '
        ComboBox29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ComboBox29.FormattingEnabled = True
        ComboBox29.Location = New System.Drawing.Point(91, 706)
        ComboBox29.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(23940) & ChrW(11383) & ChrW(13558)
        ComboBox29.Size = New System.Drawing.Size(147, 21)
        ComboBox29.TabIndex = 15
        '
        'ListBox21
        '
        ListBox21.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ListBox21.FormattingEnabled = True
        ListBox21.Location = New System.Drawing.Point(6, 3)
        ListBox21.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(21222) & ChrW(15862)
        ListBox21.Size = New System.Drawing.Size(231, 667)
        ListBox21.TabIndex = 14
        '
        'StartupGrid
        '
        StartupGrid.AllowUserToAddRows = False
        StartupGrid.AllowUserToDeleteRows = False
        StartupGrid.AllowUserToResizeRows = False
        StartupGrid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        StartupGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle185.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle185.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle185.Font = New System.Drawing.Font(ChrW(24494) & ChrW(36719) & ChrW(38597) & ChrW(40657), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle185.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle185.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle185.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle185.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        StartupGrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle185
        StartupGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        StartupGrid.Location = New System.Drawing.Point(3, 3)
        StartupGrid.MultiSelect = False
        StartupGrid.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(23546) & ChrW(12587) & ChrW(35856)
        StartupGrid.ReadOnly = True
        StartupGrid.RowHeadersVisible = False
        StartupGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        StartupGrid.Size = New System.Drawing.Size(1085, 724)
        StartupGrid.TabIndex = 0
        '
        'TabPage31
        '
        TabPage31.Controls.Add(SplitContainer10)
        TabPage31.ImageIndex = 54
        TabPage31.Location = New System.Drawing.Point(4, 31)
        TabPage31.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(35936)
        TabPage31.Size = New System.Drawing.Size(1336, 730)
        TabPage31.TabIndex = 18
        TabPage31.Text = ChrW(21551) & ChrW(21183) & ChrW(12958) & ChrW(32034)
        TabPage31.UseVisualStyleBackColor = True
        '
        'SplitContainer10
        '
        SplitContainer10.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        SplitContainer10.Location = New System.Drawing.Point(3, 3)
        SplitContainer10.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(23513)
        '
        'SplitContainer10.Panel1
        '
        SplitContainer10.Panel1.Controls.Add(ComboBox32)
        SplitContainer10.Panel1.Controls.Add(CheckBox22)
        SplitContainer10.Panel1.Controls.Add(ListBox22)
        SplitContainer10.Panel1.Controls.Add(Label157)
        SplitContainer10.Panel1.Controls.Add(Label158)
        SplitContainer10.Panel1.Controls.Add(ComboBox31)
        '
        'SplitContainer10.Panel2
        '
        SplitContainer10.Panel2.Controls.Add(ShareGrid)
        SplitContainer10.Size = New System.Drawing.Size(1330, 724)
        SplitContainer10.SplitterDistance = 241
        SplitContainer10.TabIndex = 25
        '
        'ComboBox32
        '
        ComboBox32.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ComboBox32.FormattingEnabled = True
        ComboBox32.Location = New System.Drawing.Point(87, 701)
        ComboBox32.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(25528) & ChrW(41612)
        ComboBox32.Size = New System.Drawing.Size(151, 21)
        ComboBox32.TabIndex = 20
        '
        'CheckBox22
        '
        CheckBox22.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        CheckBox22.AutoSize = True
        CheckBox22.Checked = True
        CheckBox22.CheckState = System.Windows.Forms.CheckState.Checked
        CheckBox22.Location = New System.Drawing.Point(7, 651)
        CheckBox22.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(30770) & ChrW(38055)
        CheckBox22.Size = New System.Drawing.Size(174, 17)
        CheckBox22.TabIndex = 24
        CheckBox22.Text = ChrW(26174) & ChrW(31034) & ChrW(36873) & ChrW(25321) & ChrW(26684) & ChrW(29289) & ChrW(35705) & ChrW(36719) & ChrW(20214)
        CheckBox22.UseVisualStyleBackColor = True
        '
        'ListBox22
        '
        ListBox22.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ListBox22.FormattingEnabled = True
        ListBox22.Location = New System.Drawing.Point(3, 3)
        ListBox22.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(20237)
        ListBox22.Size = New System.Drawing.Size(235, 641)
        ListBox22.TabIndex = 19
        '
        'Label157
        '
        Label157.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Label157.AutoSize = True
        Label157.Location = New System.Drawing.Point(4, 675)
        Label157.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(21069)
        Label157.Size = New System.Drawing.Size(64, 13)
        Label157.TabIndex = 23
        Label157.Text = ChrW(25628) & ChrW(32034)
        '
        'Label158
        '
        Label158.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Label158.AutoSize = True
        Label158.Location = New System.Drawing.Point(3, 704)
        Label158.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(19964)
        Label158.Size = New System.Drawing.Size(82, 13)
        Label158.TabIndex = 21
        Label158.Text = ChrW(21313) & ChrW(22081) & ChrW(28056) & ChrW(34436) & ChrW(20882) & ChrW(28105) & ChrW(33920) & ChrW(22760) & ChrW(28676) & ChrW(25728) & ChrW(30151)
        '
        'ComboBox31
        '
        ComboBox31.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ComboBox31.FormattingEnabled = True
        ComboBox31.Items.AddRange(New Object() {ChrW(31459) & ChrW(40783) & ChrW(11774) & ChrW(5026) & ChrW(8835) & ChrW(17654) & ChrW(41618) & ChrW(27674), ChrW(24050) & ChrW(20943) & ChrW(29031) & ChrW(36947) & ChrW(36848) & ChrW(30491) & ChrW(20796) & ChrW(27369) & ChrW(30368) & ChrW(21040) & ChrW(36848) & ChrW(21685), ChrW(24050) & ChrW(30455) & ChrW(34140) & ChrW(65289) & ChrW(19975) & ChrW(35774) & ChrW(32122) & ChrW(65289), ChrW(24050) & ChrW(30455) & ChrW(34140) & ChrW(65289) & ChrW(19975) & ChrW(35774) & ChrW(32122) & ChrW(65289), ChrW(37038) & ChrW(23530) & ChrW(24120) & ChrW(23558) & ChrW(20013) & ChrW(25152) & ChrW(24403) & ChrW(29031) & ChrW(36947) & ChrW(30340) & ChrW(21046) & ChrW(39035), ChrW(36947) & ChrW(36848) & ChrW(22995) & ChrW(32452), ChrW(32844) & ChrW(23410) & ChrW(19324) & ChrW(29992) & ChrW(25163) & ChrW(26435), ChrW(22821) & ChrW(23567) & ChrW(25250) & ChrW(26435), ChrW(30151) & ChrW(38388) & ChrW(36807) & ChrW(35759) & ChrW(36848) & ChrW(26435), ChrW(27672) & ChrW(20037) & ChrW(31034) & ChrW(65289) & ChrW(19975) & ChrW(35774) & ChrW(32122) & ChrW(65289), ""})
        ComboBox31.Location = New System.Drawing.Point(87, 674)
        ComboBox31.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(21046) & ChrW(39035) & ChrW(36873) & ChrW(25321)
        ComboBox31.Size = New System.Drawing.Size(151, 21)
        ComboBox31.TabIndex = 22
        ComboBox31.Text = ChrW(31459) & ChrW(40783) & ChrW(11774) & ChrW(5026) & ChrW(8835) & ChrW(17654) & ChrW(41618) & ChrW(27674)
        '
        'ShareGrid
        '
        ShareGrid.AllowUserToAddRows = False
        ShareGrid.AllowUserToDeleteRows = False
        ShareGrid.AllowUserToResizeRows = False
        ShareGrid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ShareGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle186.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle186.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle186.Font = New System.Drawing.Font(ChrW(24494) & ChrW(36719) & ChrW(38597) & ChrW(40657), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle186.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle186.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle186.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle186.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        ShareGrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle186
        ShareGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        ShareGrid.Location = New System.Drawing.Point(3, 3)
        ShareGrid.MultiSelect = False
        ShareGrid.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(23546) & ChrW(20139)
        ShareGrid.ReadOnly = True
        ShareGrid.RowHeadersVisible = False
        ShareGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        ShareGrid.Size = New System.Drawing.Size(1079, 718)
        ShareGrid.TabIndex = 1
        '
        'TabPage12
        '
        TabPage12.Controls.Add(TabControl1)
        TabPage12.ImageKey = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(21353)
        TabPage12.Location = New System.Drawing.Point(4, 31)
        TabPage12.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(25991)
        TabPage12.Size = New System.Drawing.Size(1336, 730)
        TabPage12.TabIndex = 11
        TabPage12.Text = ChrW(26045) & ChrW(35752) & ChrW(23458) & ChrW(12951)
        TabPage12.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        TabControl1.Alignment = System.Windows.Forms.TabAlignment.Right
        TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        TabControl1.Controls.Add(TabPage13)
        TabControl1.Controls.Add(TabPage14)
        TabControl1.Location = New System.Drawing.Point(3, 3)
        TabControl1.Multiline = True
        TabControl1.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(25139)
        TabControl1.RightToLeft = System.Windows.Forms.RightToLeft.No
        TabControl1.SelectedIndex = 0
        TabControl1.Size = New System.Drawing.Size(1333, 724)
        TabControl1.TabIndex = 4
        '
        'TabPage13
        '
        TabPage13.Controls.Add(SplitContainer3)
        TabPage13.Location = New System.Drawing.Point(4, 4)
        TabPage13.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(35937)
        TabPage13.Padding = New System.Windows.Forms.Padding(3)
        TabPage13.Size = New System.Drawing.Size(1306, 716)
        TabPage13.TabIndex = 0
        TabPage13.Text = ChrW(27833) & ChrW(30021)
        TabPage13.UseVisualStyleBackColor = True
        '
        'SplitContainer3
        '
        SplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        SplitContainer3.Location = New System.Drawing.Point(3, 3)
        SplitContainer3.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(20268)
        '
        'SplitContainer3.Panel1
        '
        SplitContainer3.Panel1.Controls.Add(DataGridView2)
        '
        'SplitContainer3.Panel2
        '
        SplitContainer3.Panel2.Controls.Add(CheckBox11)
        SplitContainer3.Panel2.Controls.Add(ProgressBar2)
        SplitContainer3.Panel2.Controls.Add(Button25)
        SplitContainer3.Panel2.Controls.Add(DatagridViewUserReportSam)
        SplitContainer3.Size = New System.Drawing.Size(1300, 710)
        SplitContainer3.SplitterDistance = 843
        SplitContainer3.TabIndex = 0
        '
        'DataGridView2
        '
        DataGridView2.AllowUserToAddRows = False
        DataGridView2.AllowUserToDeleteRows = False
        DataGridView2.AllowUserToResizeRows = False
        DataGridView2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        DataGridViewCellStyle187.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle187.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle187.Font = New System.Drawing.Font(ChrW(24494) & ChrW(36719) & ChrW(38597) & ChrW(40657), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle187.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle187.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle187.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle187.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        DataGridView2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle187
        DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridView2.Location = New System.Drawing.Point(0, 3)
        DataGridView2.MultiSelect = False
        DataGridView2.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(32321)
        DataGridView2.ReadOnly = True
        DataGridView2.RowHeadersVisible = False
        DataGridView2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        DataGridView2.Size = New System.Drawing.Size(840, 704)
        DataGridView2.TabIndex = 0
        '
        'CheckBox11
        '
        CheckBox11.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        CheckBox11.AutoSize = True
        CheckBox11.Enabled = False
        CheckBox11.Location = New System.Drawing.Point(3, 644)
        CheckBox11.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(35774) & ChrW(20316)
        CheckBox11.Size = New System.Drawing.Size(189, 17)
        CheckBox11.TabIndex = 7
        CheckBox11.Text = ChrW(26174) & ChrW(31034) & ChrW(25152) & ChrW(26377) & ChrW(35780) & ChrW(20272) & ChrW(25968) & ChrW(25454)
        CheckBox11.UseVisualStyleBackColor = True
        '
        'ProgressBar2
        '
        ProgressBar2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ProgressBar2.BackColor = System.Drawing.Color.White
        ProgressBar2.ForeColor = System.Drawing.Color.SkyBlue
        ProgressBar2.Location = New System.Drawing.Point(3, 667)
        ProgressBar2.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(36827) & ChrW(24230) & ChrW(26465)
        ProgressBar2.Size = New System.Drawing.Size(349, 40)
        ProgressBar2.Step = 1
        ProgressBar2.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        ProgressBar2.TabIndex = 6
        '
        'Button25
        '
        Button25.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Button25.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Button25.ImageKey = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(21353)
        Button25.ImageList = ImageList_TabIco
        Button25.Location = New System.Drawing.Point(358, 667)
        Button25.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(23548) & ChrW(20986)
        Button25.Size = New System.Drawing.Size(92, 40)
        Button25.TabIndex = 2
        Button25.Text = ChrW(23548) & ChrW(20986)
        Button25.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Button25.UseVisualStyleBackColor = True
        '
        'DatagridViewUserReportSam
        '
        DatagridViewUserReportSam.AllowUserToAddRows = False
        DatagridViewUserReportSam.AllowUserToDeleteRows = False
        DatagridViewUserReportSam.AllowUserToResizeRows = False
        DatagridViewUserReportSam.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        DatagridViewUserReportSam.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle188.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle188.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle188.Font = New System.Drawing.Font(ChrW(24494) & ChrW(36719) & ChrW(38597) & ChrW(40657), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle188.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle188.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle188.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle188.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        DatagridViewUserReportSam.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle188
        DatagridViewUserReportSam.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DatagridViewUserReportSam.Location = New System.Drawing.Point(3, 3)
        DatagridViewUserReportSam.MultiSelect = False
        DatagridViewUserReportSam.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(20840) & ChrW(37096)
        DatagridViewUserReportSam.ReadOnly = True
        DatagridViewUserReportSam.RowHeadersVisible = False
        DatagridViewUserReportSam.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        DatagridViewUserReportSam.Size = New System.Drawing.Size(447, 635)
        DatagridViewUserReportSam.TabIndex = 1
        '
        'TabPage14
        '
        TabPage14.Controls.Add(SplitContainer4)
        TabPage14.Location = New System.Drawing.Point(4, 4)
        TabPage14.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(36752)
        TabPage14.Padding = New System.Windows.Forms.Padding(3)
        TabPage14.Size = New System.Drawing.Size(1306, 716)
        TabPage14.TabIndex = 1
        TabPage14.Text = ChrW(35268) & ChrW(21017)
        TabPage14.UseVisualStyleBackColor = True
        '
        'SplitContainer4
        '
        SplitContainer4.Dock = System.Windows.Forms.DockStyle.Fill
        SplitContainer4.Location = New System.Drawing.Point(3, 3)
        SplitContainer4.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(25163)
        '
        'SplitContainer4.Panel1
        '
        SplitContainer4.Panel1.Controls.Add(Label57)
        SplitContainer4.Panel1.Controls.Add(ListBox4)
        '
        'SplitContainer4.Panel2
        '
        SplitContainer4.Panel2.Controls.Add(GroupBox13)
        SplitContainer4.Panel2.Controls.Add(GroupBox15)
        SplitContainer4.Panel2.Controls.Add(GroupBox14)
        SplitContainer4.Panel2.Controls.Add(Button23)
        SplitContainer4.Panel2.Controls.Add(GroupBoxReference)
        SplitContainer4.Panel2.Controls.Add(TextBox6)
        SplitContainer4.Panel2.Controls.Add(Label64)
        SplitContainer4.Panel2.Controls.Add(GroupBox12)
        SplitContainer4.Panel2.Controls.Add(tbNameRuleSam)
        SplitContainer4.Panel2.Controls.Add(Label59)
        SplitContainer4.Panel2.Controls.Add(Button24)
        SplitContainer4.Panel2.Controls.Add(tbFilterSam)
        SplitContainer4.Panel2.Controls.Add(Label58)
        SplitContainer4.Panel2.Controls.Add(CheckBox7)
        SplitContainer4.Size = New System.Drawing.Size(1300, 710)
        SplitContainer4.SplitterDistance = 261
        SplitContainer4.TabIndex = 0
        '
        'Label57
        '
        Label57.AutoSize = True
        Label57.Location = New System.Drawing.Point(3, 7)
        Label57.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(25351)
        Label57.Size = New System.Drawing.Size(67, 13)
        Label57.TabIndex = 5
        Label57.Text = ChrW(24403) & ChrW(21069) & ChrW(31867) & ChrW(22411) & ChrW(27425)
        '
        'ListBox4
        '
        ListBox4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ListBox4.FormattingEnabled = True
        ListBox4.Location = New System.Drawing.Point(3, 23)
        ListBox4.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(21161)
        ListBox4.Size = New System.Drawing.Size(255, 680)
        ListBox4.TabIndex = 4
        '
        'GroupBox13
        '
        GroupBox13.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        GroupBox13.Controls.Add(RadioButton2)
        GroupBox13.Controls.Add(RadioButton1)
        GroupBox13.Location = New System.Drawing.Point(9, 521)
        GroupBox13.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(34892)
        GroupBox13.Size = New System.Drawing.Size(201, 52)
        GroupBox13.TabIndex = 38
        GroupBox13.TabStop = False
        GroupBox13.Text = ChrW(36923) & ChrW(36755) & ChrW(37325) & ChrW(24340) & ChrW(20837) & ChrW(25628) & ChrW(36947)
        '
        'RadioButton2
        '
        RadioButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        RadioButton2.AutoSize = True
        RadioButton2.Location = New System.Drawing.Point(108, 21)
        RadioButton2.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(27425)
        RadioButton2.Size = New System.Drawing.Size(59, 17)
        RadioButton2.TabIndex = 2
        RadioButton2.Text = ChrW(25163) & ChrW(24037)
        RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        RadioButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        RadioButton1.AutoSize = True
        RadioButton1.Checked = True
        RadioButton1.Location = New System.Drawing.Point(15, 21)
        RadioButton1.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(23551)
        RadioButton1.Size = New System.Drawing.Size(47, 17)
        RadioButton1.TabIndex = 1
        RadioButton1.TabStop = True
        RadioButton1.Text = ChrW(23548) & ChrW(21160)
        RadioButton1.UseVisualStyleBackColor = True
        '
        'GroupBox15
        '
        GroupBox15.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        GroupBox15.Controls.Add(RadioButton12)
        GroupBox15.Controls.Add(NumericUpDown5)
        GroupBox15.Controls.Add(RadioButton11)
        GroupBox15.Controls.Add(RadioButton10)
        GroupBox15.Location = New System.Drawing.Point(6, 579)
        GroupBox15.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(28857)
        GroupBox15.Size = New System.Drawing.Size(205, 128)
        GroupBox15.TabIndex = 35
        GroupBox15.TabStop = False
        GroupBox15.Text = ChrW(21482) & ChrW(35835) & ChrW(25991) & ChrW(20214) & ChrW(20840) & ChrW(36335) & ChrW(24452)
        '
        'RadioButton12
        '
        RadioButton12.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        RadioButton12.AutoSize = True
        RadioButton12.Location = New System.Drawing.Point(15, 88)
        RadioButton12.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(25910)
        RadioButton12.Size = New System.Drawing.Size(68, 17)
        RadioButton12.TabIndex = 2
        RadioButton12.TabStop = True
        RadioButton12.Text = ChrW(32479) & ChrW(35745) & ChrW(20010) & ChrW(25968)
        RadioButton12.UseVisualStyleBackColor = True
        '
        'NumericUpDown5
        '
        NumericUpDown5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        NumericUpDown5.Location = New System.Drawing.Point(111, 58)
        NumericUpDown5.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        NumericUpDown5.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(38598) & ChrW(25968)
        NumericUpDown5.Size = New System.Drawing.Size(64, 20)
        NumericUpDown5.TabIndex = 42
        NumericUpDown5.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'RadioButton11
        '
        RadioButton11.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        RadioButton11.AutoSize = True
        RadioButton11.Location = New System.Drawing.Point(15, 58)
        RadioButton11.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(27599)
        RadioButton11.Size = New System.Drawing.Size(69, 17)
        RadioButton11.TabIndex = 1
        RadioButton11.TabStop = True
        RadioButton11.Text = ChrW(27599) & ChrW(39029) & ChrW(25968) & ChrW(37327)
        RadioButton11.UseVisualStyleBackColor = True
        '
        'RadioButton10
        '
        RadioButton10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        RadioButton10.AutoSize = True
        RadioButton10.Checked = True
        RadioButton10.Location = New System.Drawing.Point(15, 28)
        RadioButton10.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(31532)
        RadioButton10.Size = New System.Drawing.Size(54, 17)
        RadioButton10.TabIndex = 0
        RadioButton10.TabStop = True
        RadioButton10.Text = ChrW(31532) & ChrW(19968) & ChrW(26465)
        RadioButton10.UseVisualStyleBackColor = True
        '
        'GroupBox14
        '
        GroupBox14.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        GroupBox14.Controls.Add(SamSoftware)
        GroupBox14.Controls.Add(TargetDatagridSam)
        GroupBox14.Controls.Add(btAddHolder)
        GroupBox14.Location = New System.Drawing.Point(759, 96)
        GroupBox14.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(30446)
        GroupBox14.Size = New System.Drawing.Size(273, 609)
        GroupBox14.TabIndex = 34
        GroupBox14.TabStop = False
        GroupBox14.Text = ChrW(30446) & ChrW(26631) & ChrW(25152) & ChrW(26377) & ChrW(20154) & ChrW(21644) & ChrW(35745) & ChrW(22791)
        '
        'SamSoftware
        '
        SamSoftware.AllowUserToAddRows = False
        SamSoftware.AllowUserToDeleteRows = False
        SamSoftware.AllowUserToOrderColumns = True
        SamSoftware.AllowUserToResizeRows = False
        SamSoftware.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        SamSoftware.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle189.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle189.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle189.Font = New System.Drawing.Font(ChrW(24494) & ChrW(36719) & ChrW(38597) & ChrW(40657), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle189.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle189.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle189.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle189.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        SamSoftware.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle189
        SamSoftware.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        SamSoftware.Location = New System.Drawing.Point(6, 19)
        SamSoftware.MultiSelect = False
        SamSoftware.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(36719) & ChrW(20214)
        SamSoftware.ReadOnly = True
        SamSoftware.RowHeadersVisible = False
        SamSoftware.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        SamSoftware.Size = New System.Drawing.Size(261, 128)
        SamSoftware.TabIndex = 42
        '
        'TargetDatagridSam
        '
        TargetDatagridSam.AllowUserToAddRows = False
        TargetDatagridSam.AllowUserToDeleteRows = False
        TargetDatagridSam.AllowUserToOrderColumns = True
        TargetDatagridSam.AllowUserToResizeRows = False
        TargetDatagridSam.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        TargetDatagridSam.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle190.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle190.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle190.Font = New System.Drawing.Font(ChrW(24494) & ChrW(36719) & ChrW(38597) & ChrW(40657), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle190.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle190.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle190.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle190.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        TargetDatagridSam.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle190
        TargetDatagridSam.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        TargetDatagridSam.Location = New System.Drawing.Point(6, 153)
        TargetDatagridSam.MultiSelect = False
        TargetDatagridSam.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(30446) & ChrW(26631)
        TargetDatagridSam.ReadOnly = True
        TargetDatagridSam.RowHeadersVisible = False
        TargetDatagridSam.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        TargetDatagridSam.Size = New System.Drawing.Size(261, 405)
        TargetDatagridSam.TabIndex = 9
        '
        'btAddHolder
        '
        btAddHolder.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        btAddHolder.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        btAddHolder.ImageKey = ChrW(30331) & ChrW(13837) & ChrW(26222) & ChrW(28304)
        btAddHolder.ImageList = ImageList_TabIco
        btAddHolder.Location = New System.Drawing.Point(167, 563)
        btAddHolder.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(26032) & ChrW(22686)
        btAddHolder.Size = New System.Drawing.Size(100, 40)
        btAddHolder.TabIndex = 40
        btAddHolder.Text = ChrW(23492) & ChrW(23494) & ChrW(25353) & ChrW(38061)
        btAddHolder.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        btAddHolder.UseVisualStyleBackColor = True
        '
        'Button23
        '
        Button23.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Button23.ImageKey = ChrW(20929) & ChrW(11417) & ChrW(25910) & ChrW(36215)
        Button23.ImageList = ImageList_TabIco
        Button23.Location = New System.Drawing.Point(988, 59)
        Button23.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(36830)
        Button23.Size = New System.Drawing.Size(38, 30)
        Button23.TabIndex = 7
        ToolTip1.SetToolTip(Button23, ChrW(19978) & ChrW(20256) & ChrW(25991) & ChrW(20214))
        Button23.UseVisualStyleBackColor = True
        '
        'GroupBoxReference
        '
        GroupBoxReference.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        GroupBoxReference.Controls.Add(CheckBox8)
        GroupBoxReference.Controls.Add(Label74)
        GroupBoxReference.Controls.Add(cbTypeReference)
        GroupBoxReference.Controls.Add(btAddReference)
        GroupBoxReference.Controls.Add(Label73)
        GroupBoxReference.Controls.Add(btDeleteReference)
        GroupBoxReference.Controls.Add(btSaveReference)
        GroupBoxReference.Controls.Add(Label72)
        GroupBoxReference.Controls.Add(tbMantenanceCostSam)
        GroupBoxReference.Controls.Add(Label71)
        GroupBoxReference.Controls.Add(tbPurchaseCostSam)
        GroupBoxReference.Controls.Add(DataGridViewReference)
        GroupBoxReference.Controls.Add(tbNoteReference)
        GroupBoxReference.Controls.Add(Label68)
        GroupBoxReference.Controls.Add(tbVendorSam)
        GroupBoxReference.Controls.Add(Label67)
        GroupBoxReference.Controls.Add(tbInvoiceReferenceSam)
        GroupBoxReference.Controls.Add(Label66)
        GroupBoxReference.Controls.Add(tbContractNumberSam)
        GroupBoxReference.Controls.Add(Label60)
        GroupBoxReference.Controls.Add(Label65)
        GroupBoxReference.Controls.Add(NumericUpDown4)
        GroupBoxReference.Controls.Add(DateTimePicker1)
        GroupBoxReference.Controls.Add(Label61)
        GroupBoxReference.Controls.Add(Label63)
        GroupBoxReference.Controls.Add(DateTimePicker2)
        GroupBoxReference.Location = New System.Drawing.Point(217, 96)
        GroupBoxReference.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(21442) & ChrW(32771)
        GroupBoxReference.Size = New System.Drawing.Size(536, 609)
        GroupBoxReference.TabIndex = 33
        GroupBoxReference.TabStop = False
        GroupBoxReference.Text = ChrW(36719) & ChrW(20214) & ChrW(35760) & ChrW(24405) & ChrW(20449) & ChrW(24687)
        '
        'CheckBox8
        '
        CheckBox8.AutoSize = True
        CheckBox8.Location = New System.Drawing.Point(445, 144)
        CheckBox8.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(23567) & ChrW(32500)
        CheckBox8.Size = New System.Drawing.Size(85, 17)
        CheckBox8.TabIndex = 55
        CheckBox8.Text = ChrW(26159) & ChrW(21542) & ChrW(22791) & ChrW(26696)
        CheckBox8.UseVisualStyleBackColor = True
        '
        'Label74
        '
        Label74.AutoSize = True
        Label74.Location = New System.Drawing.Point(153, 29)
        Label74.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(23567) & ChrW(23531)
        Label74.Size = New System.Drawing.Size(34, 13)
        Label74.TabIndex = 54
        Label74.Text = ChrW(31867) & ChrW(22411)
        '
        'cbTypeReference
        '
        cbTypeReference.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cbTypeReference.FormattingEnabled = True
        cbTypeReference.Items.AddRange(New Object() {ChrW(25163) & ChrW(21160), ChrW(33258) & ChrW(21160)})
        cbTypeReference.Location = New System.Drawing.Point(156, 45)
        cbTypeReference.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(31867) & ChrW(22411)
        cbTypeReference.Size = New System.Drawing.Size(88, 21)
        cbTypeReference.TabIndex = 23
        '
        'btAddReference
        '
        btAddReference.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        btAddReference.DialogResult = System.Windows.Forms.DialogResult.Cancel
        btAddReference.ImageKey = ChrW(27983) & ChrW(21462)
        btAddReference.ImageList = ImageList_TabIco
        btAddReference.Location = New System.Drawing.Point(401, 570)
        btAddReference.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(22686)
        btAddReference.Size = New System.Drawing.Size(38, 33)
        btAddReference.TabIndex = 51
        ToolTip1.SetToolTip(btAddReference, ChrW(26032) & ChrW(22686))
        btAddReference.UseVisualStyleBackColor = True
        '
        'Label73
        '
        Label73.AutoSize = True
        Label73.Location = New System.Drawing.Point(6, 266)
        Label73.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(23492) & ChrW(22791) & ChrW(21382) & ChrW(23481) & ChrW(34920)
        Label73.Size = New System.Drawing.Size(179, 13)
        Label73.TabIndex = 50
        Label73.Text = ChrW(24050) & ChrW(21019) & ChrW(35757) & ChrW(30340) & ChrW(20214) & ChrW(20449) & ChrW(24687) & ChrW(21015) & ChrW(34920)
        '
        'btDeleteReference
        '
        btDeleteReference.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        btDeleteReference.ImageKey = ChrW(21024) & ChrW(38500)
        btDeleteReference.ImageList = ImageList_TabIco
        btDeleteReference.Location = New System.Drawing.Point(492, 571)
        btDeleteReference.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(21024)
        btDeleteReference.Size = New System.Drawing.Size(38, 33)
        btDeleteReference.TabIndex = 49
        btDeleteReference.UseVisualStyleBackColor = True
        '
        'btSaveReference
        '
        btSaveReference.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        btSaveReference.DialogResult = System.Windows.Forms.DialogResult.Cancel
        btSaveReference.ImageKey = ChrW(20445) & ChrW(23384)
        btSaveReference.ImageList = ImageList_TabIco
        btSaveReference.Location = New System.Drawing.Point(445, 571)
        btSaveReference.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(20445)
        btSaveReference.Size = New System.Drawing.Size(38, 33)
        btSaveReference.TabIndex = 48
        ToolTip1.SetToolTip(btSaveReference, ChrW(20445) & ChrW(23384))
        btSaveReference.UseVisualStyleBackColor = True
        '
        'Label72
        '
        Label72.AutoSize = True
        Label72.Location = New System.Drawing.Point(434, 79)
        Label72.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(32500) & ChrW(25252) & ChrW(25104) & ChrW(26412)
        Label72.Size = New System.Drawing.Size(93, 13)
        Label72.TabIndex = 47
        Label72.Text = ChrW(24180) & ChrW(32500) & ChrW(25252) & ChrW(25104) & ChrW(26412)
        '
        'tbMantenanceCostSam
        '
        tbMantenanceCostSam.Location = New System.Drawing.Point(437, 94)
        tbMantenanceCostSam.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(32500) & ChrW(25252) & ChrW(25104) & ChrW(26412)
        tbMantenanceCostSam.Size = New System.Drawing.Size(93, 20)
        tbMantenanceCostSam.TabIndex = 28
        tbMantenanceCostSam.Text = ChrW(55357) & ChrW(57031)
        '
        'Label71
        '
        Label71.AutoSize = True
        Label71.Location = New System.Drawing.Point(434, 29)
        Label71.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(36141) & ChrW(36141) & ChrW(25104) & ChrW(26412)
        Label71.Size = New System.Drawing.Size(78, 13)
        Label71.TabIndex = 45
        Label71.Text = ChrW(36141) & ChrW(36141) & ChrW(25104) & ChrW(26412)
        '
        'tbPurchaseCostSam
        '
        tbPurchaseCostSam.Location = New System.Drawing.Point(437, 45)
        tbPurchaseCostSam.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(36141) & ChrW(36141) & ChrW(25104) & ChrW(26412)
        tbPurchaseCostSam.Size = New System.Drawing.Size(92, 20)
        tbPurchaseCostSam.TabIndex = 25
        tbPurchaseCostSam.Text = ChrW(55357) & ChrW(57031)
        '
        'DataGridViewReference
        '
        DataGridViewReference.AllowUserToAddRows = False
        DataGridViewReference.AllowUserToDeleteRows = False
        DataGridViewReference.AllowUserToOrderColumns = True
        DataGridViewReference.AllowUserToResizeRows = False
        DataGridViewReference.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        DataGridViewReference.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.ColumnHeader
        DataGridViewCellStyle191.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle191.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle191.Font = New System.Drawing.Font(ChrW(24494) & ChrW(36719) & ChrW(38597) & ChrW(40657), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle191.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle191.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle191.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle191.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        DataGridViewReference.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle191
        DataGridViewReference.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewReference.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {ContractNumber, Qty, PurchaseCost, MantenanceCost, InvoiceReference, Vendor, DateOfPurchase, ExpryDate, Note, Count})
        DataGridViewReference.Location = New System.Drawing.Point(6, 282)
        DataGridViewReference.MultiSelect = False
        DataGridViewReference.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(24341) & ChrW(29992)
        DataGridViewReference.ReadOnly = True
        DataGridViewReference.RowHeadersVisible = False
        DataGridViewReference.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        DataGridViewReference.Size = New System.Drawing.Size(524, 276)
        DataGridViewReference.TabIndex = 43
        '
        'ContractNumber
        '
        ContractNumber.HeaderText = ChrW(21512) & ChrW(21516) & ChrW(32534) & ChrW(21495)
        ContractNumber.Name = ChrW(21512) & ChrW(21516) & ChrW(32534) & ChrW(21495)
        ContractNumber.ReadOnly = True
        ContractNumber.Width = 109
        '
        'Qty
        '
        Qty.HeaderText = ChrW(25968) & ChrW(37327)
        Qty.Name = ChrW(25968) & ChrW(37327)
        Qty.ReadOnly = True
        Qty.Width = 48
        '
        'PurchaseCost
        '
        PurchaseCost.HeaderText = ChrW(37319) & ChrW(36141)
        PurchaseCost.Name = ChrW(37319) & ChrW(36141)
        PurchaseCost.ReadOnly = True
        PurchaseCost.Width = 98
        '
        'MantenanceCost
        '
        MantenanceCost.HeaderText = ChrW(32500) & ChrW(25252) & ChrW(25104) & ChrW(26412)
        MantenanceCost.Name = ChrW(32500) & ChrW(25252) & ChrW(25104) & ChrW(26412)
        MantenanceCost.ReadOnly = True
        MantenanceCost.Width = 113
        '
        'InvoiceReference
        '
        InvoiceReference.HeaderText = ChrW(21457) & ChrW(31080) & ChrW(24341) & ChrW(29992)
        InvoiceReference.Name = ChrW(21457) & ChrW(31080) & ChrW(24341) & ChrW(29992)
        InvoiceReference.ReadOnly = True
        InvoiceReference.Width = 117
        '
        'Vendor
        '
        Vendor.HeaderText = ChrW(20379) & ChrW(24212) & ChrW(21830)
        Vendor.Name = ChrW(20379) & ChrW(24212) & ChrW(21830)
        Vendor.ReadOnly = True
        Vendor.Width = 66
        '
        'DateOfPurchase
        '
        DateOfPurchase.HeaderText = ChrW(36141) & ChrW(20080) & ChrW(26085) & ChrW(26399)
        DateOfPurchase.Name = ChrW(36141) & ChrW(20080) & ChrW(26085) & ChrW(26399)
        DateOfPurchase.ReadOnly = True
        DateOfPurchase.Width = 111
        '
        'ExpryDate
        '
        ExpryDate.HeaderText = ChrW(24050) & ChrW(37322) & ChrW(26085) & ChrW(26399)
        ExpryDate.Name = ChrW(24050) & ChrW(37322) & ChrW(26085) & ChrW(26399)
        ExpryDate.ReadOnly = True
        ExpryDate.Width = 81
        '
        'Note
        '
        Note.HeaderText = ChrW(22791) & ChrW(27880)
        Note.Name = ChrW(22791) & ChrW(27880)
        Note.ReadOnly = True
        Note.Width = 55
        '
        'Count
        '
        Count.HeaderText = ChrW(24193) & ChrW(23384) & ChrW(25968)
        Count.Name = ChrW(19969) & ChrW(22815) & ChrW(26032) & ChrW(24314)
        Count.ReadOnly = True
        Count.Width = 77
        '
        'tbNoteReference
        '
        tbNoteReference.Location = New System.Drawing.Point(6, 184)
        tbNoteReference.Multiline = True
        tbNoteReference.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(22791) & ChrW(27880)
        tbNoteReference.Size = New System.Drawing.Size(524, 59)
        tbNoteReference.TabIndex = 31
        '
        'Label68
        '
        Label68.AutoSize = True
        Label68.Location = New System.Drawing.Point(3, 168)
        Label68.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(22791) & ChrW(27880)
        Label68.Size = New System.Drawing.Size(33, 13)
        Label68.TabIndex = 39
        Label68.Text = ChrW(22791) & ChrW(27880)
        '
        'tbVendorSam
        '
        tbVendorSam.Location = New System.Drawing.Point(156, 142)
        tbVendorSam.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(20379) & ChrW(24212) & ChrW(21830)
        tbVendorSam.Size = New System.Drawing.Size(271, 20)
        tbVendorSam.TabIndex = 30
        '
        'Label67
        '
        Label67.AutoSize = True
        Label67.Location = New System.Drawing.Point(153, 126)
        Label67.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(20379) & ChrW(24212) & ChrW(21830)
        Label67.Size = New System.Drawing.Size(44, 13)
        Label67.TabIndex = 36
        Label67.Text = ChrW(20379) & ChrW(24212) & ChrW(21830)
        '
        'tbInvoiceReferenceSam
        '
        tbInvoiceReferenceSam.Location = New System.Drawing.Point(6, 142)
        tbInvoiceReferenceSam.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(21457) & ChrW(31080) & ChrW(24341) & ChrW(29992)
        tbInvoiceReferenceSam.Size = New System.Drawing.Size(137, 20)
        tbInvoiceReferenceSam.TabIndex = 29
        '
        'Label66
        '
        Label66.AutoSize = True
        Label66.Location = New System.Drawing.Point(3, 126)
        Label66.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(21457) & ChrW(31080) & ChrW(24341) & ChrW(29992)
        Label66.Size = New System.Drawing.Size(98, 13)
        Label66.TabIndex = 34
        Label66.Text = ChrW(36141) & ChrW(20080) & ChrW(21457) & ChrW(31080) & ChrW(24341) & ChrW(29992)
        '
        'tbContractNumberSam
        '
        tbContractNumberSam.Location = New System.Drawing.Point(6, 45)
        tbContractNumberSam.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(21512) & ChrW(21516) & ChrW(32534) & ChrW(21495)
        tbContractNumberSam.Size = New System.Drawing.Size(137, 20)
        tbContractNumberSam.TabIndex = 22
        '
        'Label60
        '
        Label60.AutoSize = True
        Label60.Location = New System.Drawing.Point(153, 78)
        Label60.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(25968) & ChrW(37327)
        Label60.Size = New System.Drawing.Size(23, 13)
        Label60.TabIndex = 23
        Label60.Text = ChrW(25968) & ChrW(37327)
        '
        'Label65
        '
        Label65.AutoSize = True
        Label65.Location = New System.Drawing.Point(3, 30)
        Label65.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(21512) & ChrW(21516) & ChrW(32534) & ChrW(21495)
        Label65.Size = New System.Drawing.Size(90, 13)
        Label65.TabIndex = 32
        Label65.Text = ChrW(21512) & ChrW(21516) & ChrW(32534) & ChrW(21495)
        '
        'NumericUpDown4
        '
        NumericUpDown4.Location = New System.Drawing.Point(156, 94)
        NumericUpDown4.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        NumericUpDown4.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(38598) & ChrW(25968)
        NumericUpDown4.Size = New System.Drawing.Size(88, 20)
        NumericUpDown4.TabIndex = 26
        NumericUpDown4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'DateTimePicker1
        '
        DateTimePicker1.Location = New System.Drawing.Point(250, 45)
        DateTimePicker1.Name = ChrW(24180) & ChrW(36141)
        DateTimePicker1.Size = New System.Drawing.Size(177, 20)
        DateTimePicker1.TabIndex = 24
        '
        'Label61
        '
        Label61.AutoSize = True
        Label61.Location = New System.Drawing.Point(247, 28)
        Label61.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(36141) & ChrW(20080) & ChrW(26085) & ChrW(26399)
        Label61.Size = New System.Drawing.Size(89, 13)
        Label61.TabIndex = 26
        Label61.Text = ChrW(36141) & ChrW(20080) & ChrW(26085) & ChrW(26399)
        '
        'Label63
        '
        Label63.AutoSize = True
        Label63.Location = New System.Drawing.Point(247, 77)
        Label63.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(21040) & ChrW(26399) & ChrW(26085) & ChrW(26399)
        Label63.Size = New System.Drawing.Size(61, 13)
        Label63.TabIndex = 28
        Label63.Text = ChrW(21040) & ChrW(26399) & ChrW(26085) & ChrW(26399)
        '
        'DateTimePicker2
        '
        DateTimePicker2.Location = New System.Drawing.Point(250, 94)
        DateTimePicker2.Name = ChrW(21040) & ChrW(26399) & ChrW(26085) & ChrW(26399)
        DateTimePicker2.Size = New System.Drawing.Size(177, 20)
        DateTimePicker2.TabIndex = 27
        '
        'TextBox6
        '
        TextBox6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        TextBox6.Location = New System.Drawing.Point(290, 67)
        TextBox6.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(27880) & ChrW(20876) & ChrW(35268) & ChrW(21017)
        TextBox6.Size = New System.Drawing.Size(552, 20)
        TextBox6.TabIndex = 18
        '
        'Label64
        '
        Label64.AutoSize = True
        Label64.Location = New System.Drawing.Point(287, 48)
        Label64.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(27880) & ChrW(20876) & ChrW(35268) & ChrW(21017)
        Label64.Size = New System.Drawing.Size(88, 13)
        Label64.TabIndex = 30
        Label64.Text = ChrW(27880) & ChrW(20876) & ChrW(35268) & ChrW(21017)
        '
        'GroupBox12
        '
        GroupBox12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        GroupBox12.Controls.Add(RadioButton3)
        GroupBox12.Controls.Add(RbCPU)
        GroupBox12.Controls.Add(NumericUpDown6)
        GroupBox12.Controls.Add(RbFPP)
        GroupBox12.Controls.Add(RbConcurred)
        GroupBox12.Controls.Add(RbVolumeLicence)
        GroupBox12.Controls.Add(RbOEM)
        GroupBox12.Controls.Add(RbNodeLocked)
        GroupBox12.Controls.Add(RbNamedUser)
        GroupBox12.Controls.Add(RbSubscriprion)
        GroupBox12.Controls.Add(RbPerpetual)
        GroupBox12.Controls.Add(RbClientAccess)
        GroupBox12.Location = New System.Drawing.Point(6, 96)
        GroupBox12.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(20001) & ChrW(20219) & ChrW(31867) & ChrW(22411)
        GroupBox12.Size = New System.Drawing.Size(205, 417)
        GroupBox12.TabIndex = 21
        GroupBox12.TabStop = False
        GroupBox12.Text = ChrW(20001) & ChrW(20219) & ChrW(31867) & ChrW(22411)
        '
        'RadioButton3
        '
        RadioButton3.AutoSize = True
        RadioButton3.Location = New System.Drawing.Point(15, 340)
        RadioButton3.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(20849) & ChrW(20139)
        RadioButton3.Size = New System.Drawing.Size(143, 17)
        RadioButton3.TabIndex = 33
        RadioButton3.TabStop = True
        RadioButton3.Text = ChrW(31169) & ChrW(32852) & ChrW(20195) & ChrW(29702) & ChrW(31867) & ChrW(22411)
        RadioButton3.UseVisualStyleBackColor = True
        '
        'RbCPU
        '
        RbCPU.AutoSize = True
        RbCPU.Location = New System.Drawing.Point(15, 296)
        RbCPU.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(38500) & ChrW(24067)
        RbCPU.Size = New System.Drawing.Size(119, 17)
        RbCPU.TabIndex = 32
        RbCPU.TabStop = True
        RbCPU.Text = ChrW(26381) & ChrW(21153) & ChrW(22120) & ChrW(24212) & ChrW(26426)
        RbCPU.UseVisualStyleBackColor = True
        '
        'NumericUpDown6
        '
        NumericUpDown6.Enabled = False
        NumericUpDown6.Location = New System.Drawing.Point(146, 296)
        NumericUpDown6.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        NumericUpDown6.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(38598) & ChrW(25968)
        NumericUpDown6.Size = New System.Drawing.Size(45, 20)
        NumericUpDown6.TabIndex = 31
        NumericUpDown6.Value = New Decimal(New Integer() {1, 0, 0, 0})
        NumericUpDown6.Visible = False
        '
        'RbFPP
        '
        RbFPP.AutoSize = True
        RbFPP.Location = New System.Drawing.Point(15, 98)
        RbFPP.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(22266) & ChrW(23450)
        RbFPP.Size = New System.Drawing.Size(83, 17)
        RbFPP.TabIndex = 30
        RbFPP.TabStop = True
        RbFPP.Text = ChrW(22320) & ChrW(29702) & ChrW(20301) & ChrW(32622)
        RbFPP.UseVisualStyleBackColor = True
        '
        'RbConcurred
        '
        RbConcurred.AutoSize = True
        RbConcurred.Location = New System.Drawing.Point(15, 161)
        RbConcurred.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(38468) & ChrW(20511)
        RbConcurred.Size = New System.Drawing.Size(160, 17)
        RbConcurred.TabIndex = 29
        RbConcurred.TabStop = True
        RbConcurred.Text = ChrW(24182) & ChrW(21457) & ChrW(32422) & ChrW(33829) & ChrW(21487) & ChrW(29992)
        RbConcurred.UseVisualStyleBackColor = True
        '
        'RbVolumeLicence
        '
        RbVolumeLicence.AutoSize = True
        RbVolumeLicence.Location = New System.Drawing.Point(15, 184)
        RbVolumeLicence.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(21367) & ChrW(39564) & ChrW(26448)
        RbVolumeLicence.Size = New System.Drawing.Size(101, 17)
        RbVolumeLicence.TabIndex = 28
        RbVolumeLicence.TabStop = True
        RbVolumeLicence.Text = ChrW(21367) & ChrW(25480) & ChrW(35768) & ChrW(21487)
        RbVolumeLicence.UseVisualStyleBackColor = True
        '
        'RbOEM
        '
        RbOEM.AutoSize = True
        RbOEM.Location = New System.Drawing.Point(15, 75)
        RbOEM.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(26469)
        RbOEM.Size = New System.Drawing.Size(90, 17)
        RbOEM.TabIndex = 27
        RbOEM.TabStop = True
        RbOEM.Text = ChrW(21407) & ChrW(21378) & ChrW(35013) & ChrW(21161)
        RbOEM.UseVisualStyleBackColor = True
        '
        'RbNodeLocked
        '
        RbNodeLocked.AutoSize = True
        RbNodeLocked.Location = New System.Drawing.Point(15, 29)
        RbNodeLocked.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(32479) & ChrW(35745) & ChrW(38145) & ChrW(23450)
        RbNodeLocked.Size = New System.Drawing.Size(131, 17)
        RbNodeLocked.TabIndex = 26
        RbNodeLocked.TabStop = True
        RbNodeLocked.Text = ChrW(33410) & ChrW(28857) & ChrW(38145) & ChrW(23450)
        RbNodeLocked.UseVisualStyleBackColor = True
        '
        'RbNamedUser
        '
        RbNamedUser.AutoSize = True
        RbNamedUser.Location = New System.Drawing.Point(15, 138)
        RbNamedUser.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(20855) & ChrW(21517) & ChrW(29992) & ChrW(25143)
        RbNamedUser.Size = New System.Drawing.Size(125, 17)
        RbNamedUser.TabIndex = 25
        RbNamedUser.TabStop = True
        RbNamedUser.Text = ChrW(21629) & ChrW(21517) & ChrW(29992) & ChrW(25143) & ChrW(35768) & ChrW(21487)
        RbNamedUser.UseVisualStyleBackColor = True
        '
        'RbSubscriprion
        '
        RbSubscriprion.AutoSize = True
        RbSubscriprion.Location = New System.Drawing.Point(15, 250)
        RbSubscriprion.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(35746) & ChrW(38405)
        RbSubscriprion.Size = New System.Drawing.Size(176, 17)
        RbSubscriprion.TabIndex = 24
        RbSubscriprion.TabStop = True
        RbSubscriprion.Text = ChrW(32477) & ChrW(21163) & ChrW(29702) & ChrW(35770) & ChrW(20184) & ChrW(21512) & ChrW(21516)
        RbSubscriprion.UseVisualStyleBackColor = True
        '
        'RbPerpetual
        '
        RbPerpetual.AutoSize = True
        RbPerpetual.Location = New System.Drawing.Point(15, 227)
        RbPerpetual.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(27704) & ChrW(20037)
        RbPerpetual.Size = New System.Drawing.Size(111, 17)
        RbPerpetual.TabIndex = 23
        RbPerpetual.TabStop = True
        RbPerpetual.Text = ChrW(27704) & ChrW(20037) & ChrW(35777) & ChrW(21487) & ChrW(35777)
        RbPerpetual.UseVisualStyleBackColor = True
        '
        'RbClientAccess
        '
        RbClientAccess.AutoSize = True
        RbClientAccess.Location = New System.Drawing.Point(15, 52)
        RbClientAccess.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(23458) & ChrW(25143) & ChrW(31471) & ChrW(35775) & ChrW(38382)
        RbClientAccess.Size = New System.Drawing.Size(130, 17)
        RbClientAccess.TabIndex = 22
        RbClientAccess.TabStop = True
        RbClientAccess.Text = ChrW(23458) & ChrW(25143) & ChrW(31471) & ChrW(35775) & ChrW(38382) & ChrW(35768) & ChrW(21487)
        RbClientAccess.UseVisualStyleBackColor = True
        '
        'tbNameRuleSam
        '
        tbNameRuleSam.Location = New System.Drawing.Point(6, 67)
        tbNameRuleSam.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(20854) & ChrW(21517) & ChrW(35268) & ChrW(21017)
        tbNameRuleSam.Size = New System.Drawing.Size(274, 20)
        tbNameRuleSam.TabIndex = 17
        '
        'Label59
        '
        Label59.AutoSize = True
        Label59.Location = New System.Drawing.Point(3, 48)
        Label59.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(20854) & ChrW(21517) & ChrW(35268) & ChrW(21017)
        Label59.Size = New System.Drawing.Size(63, 13)
        Label59.TabIndex = 20
        Label59.Text = ChrW(20854) & ChrW(21517) & ChrW(35268) & ChrW(21017)
        '
        'Button24
        '
        Button24.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Button24.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Button24.ImageKey = ChrW(21047) & ChrW(26032)
        Button24.ImageList = ImageList_TabIco
        Button24.Location = New System.Drawing.Point(988, 16)
        Button24.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(21047) & ChrW(26032)
        Button24.Size = New System.Drawing.Size(38, 33)
        Button24.TabIndex = 18
        ToolTip1.SetToolTip(Button24, ChrW(21047) & ChrW(26032) & ChrW(36807) & ChrW(28388) & ChrW(22120))
        Button24.UseVisualStyleBackColor = True
        '
        'tbFilterSam
        '
        tbFilterSam.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        tbFilterSam.Location = New System.Drawing.Point(6, 23)
        tbFilterSam.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(36807) & ChrW(28388) & ChrW(22120)
        tbFilterSam.Size = New System.Drawing.Size(976, 20)
        tbFilterSam.TabIndex = 16
        '
        'Label58
        '
        Label58.AutoSize = True
        Label58.Location = New System.Drawing.Point(3, 7)
        Label58.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(36807) & ChrW(28388) & ChrW(22120)
        Label58.Size = New System.Drawing.Size(57, 13)
        Label58.TabIndex = 17
        Label58.Text = ChrW(36807) & ChrW(28388) & ChrW(22120) & ChrW(65306)
        '
        'CheckBox7
        '
        CheckBox7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        CheckBox7.AutoSize = True
        CheckBox7.Checked = True
        CheckBox7.CheckState = System.Windows.Forms.CheckState.Checked
        CheckBox7.Location = New System.Drawing.Point(854, 67)
        CheckBox7.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(24069) & ChrW(26035) & ChrW(21152) & ChrW(23494)
        CheckBox7.Size = New System.Drawing.Size(65, 17)
        CheckBox7.TabIndex = 37
        CheckBox7.Text = ChrW(23494) & ChrW(30721)
        CheckBox7.UseVisualStyleBackColor = True
        '
        'TabPage8
        '
        TabPage8.Controls.Add(ProcessDataGrid2)
        TabPage8.Controls.Add(GroupBox9)
        TabPage8.Controls.Add(GroupBox8)
        TabPage8.Controls.Add(CheckBox9)
        TabPage8.Controls.Add(Label9)
        TabPage8.Controls.Add(ComboBox6)
        TabPage8.Controls.Add(Button16)
        TabPage8.Controls.Add(Button15)
        TabPage8.ImageKey = ChrW(24247) & ChrW(31243)
        TabPage8.Location = New System.Drawing.Point(4, 31)
        TabPage8.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(37586)
        TabPage8.Padding = New System.Windows.Forms.Padding(3)
        TabPage8.Size = New System.Drawing.Size(1336, 730)
        TabPage8.TabIndex = 7
        TabPage8.Text = ChrW(36827) & ChrW(31243)
        TabPage8.UseVisualStyleBackColor = True
        '
        'ProcessDataGrid2
        '
        ProcessDataGrid2.AllowUserToAddRows = False
        ProcessDataGrid2.AllowUserToDeleteRows = False
        ProcessDataGrid2.AllowUserToResizeRows = False
        ProcessDataGrid2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        ProcessDataGrid2.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle192.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle192.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle192.Font = New System.Drawing.Font(ChrW(24494) & ChrW(36719) & ChrW(38597) & ChrW(40657), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle192.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle192.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle192.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle192.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        ProcessDataGrid2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle192
        ProcessDataGrid2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        ProcessDataGrid2.Location = New System.Drawing.Point(6, 6)
        ProcessDataGrid2.MultiSelect = False
        ProcessDataGrid2.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(36827) & ChrW(31243)
        ProcessDataGrid2.ReadOnly = True
        ProcessDataGrid2.RowHeadersVisible = False
        ProcessDataGrid2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        ProcessDataGrid2.Size = New System.Drawing.Size(585, 672)
        ProcessDataGrid2.TabIndex = 30
        '
        'GroupBox9
        '
        GroupBox9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        GroupBox9.Controls.Add(Chart3)
        GroupBox9.Location = New System.Drawing.Point(597, 8)
        GroupBox9.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(20869) & ChrW(23384)
        GroupBox9.Size = New System.Drawing.Size(736, 289)
        GroupBox9.TabIndex = 28
        GroupBox9.TabStop = False
        GroupBox9.Text = ChrW(20869) & ChrW(23384)
        '
        'Chart3
        '
        Chart3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Chart3.BorderlineColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        ChartArea14.Name = ChrW(20869) & ChrW(21253)
        Chart3.ChartAreas.Add(ChartArea14)
        Legend14.Name = ChrW(22270) & ChrW(20363)
        Chart3.Legends.Add(Legend14)
        Chart3.Location = New System.Drawing.Point(6, 19)
        Chart3.Name = ChrW(18118) & ChrW(17309) & ChrW(13309) & ChrW(5018) & ChrW(21306) & ChrW(20540) & ChrW(22270)
    End Sub

End Class
