Partial Class FormServer
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Dim DataGridViewCellStyle48 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle49 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle50 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle51 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle52 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle53 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle54 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle55 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'TabPage17
        '
        Me.TabPage17.Size = New System.Drawing.Size(1336, 730)
        Me.TabPage17.TabIndex = 12
        Me.TabPage17.Text = baa.bai.iQ
        Me.TabPage17.UseVisualStyleBackColor = True
        '
        'SplitContainer5
        '
        Me.SplitContainer5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer5.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer5.Name = baa.bai.TV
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
        Me.Label80.Name = baa.bai.Tv
        Me.Label80.Size = New System.Drawing.Size(64, 13)
        Me.Label80.TabIndex = 13
        Me.Label80.Text = baa.bai.So
        '
        'ComboBox10
        '
        Me.ComboBox10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBox10.FormattingEnabled = True
        Me.ComboBox10.Items.AddRange(New Object() {baa.bai.Sp, baa.bai.SQ, baa.bai.Sq, baa.bai.SR, baa.bai.TW, baa.bai.Ss})
        Me.ComboBox10.Location = New System.Drawing.Point(112, 670)
        Me.ComboBox10.Name = baa.bai.Tw
        Me.ComboBox10.Size = New System.Drawing.Size(166, 21)
        Me.ComboBox10.TabIndex = 12
        Me.ComboBox10.Text = baa.bai.SQ
        '
        'Label81
        '
        Me.Label81.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(3, 700)
        Me.Label81.Name = baa.bai.TX
        Me.Label81.Size = New System.Drawing.Size(82, 13)
        Me.Label81.TabIndex = 11
        Me.Label81.Text = baa.bai.SV
        '
        'ComboBox11
        '
        Me.ComboBox11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBox11.FormattingEnabled = True
        Me.ComboBox11.Location = New System.Drawing.Point(112, 697)
        Me.ComboBox11.Name = baa.bai.Tx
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
        Me.ListBox6.Name = baa.bai.TY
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
        DataGridViewCellStyle48.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle48.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle48.Font = New System.Drawing.Font(baa.bai.W, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle48.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle48.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle48.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle48.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ServiceDataGrid1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle48
        Me.ServiceDataGrid1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ServiceDataGrid1.Location = New System.Drawing.Point(3, 5)
        Me.ServiceDataGrid1.MultiSelect = False
        Me.ServiceDataGrid1.Name = baa.bai.Ty
        Me.ServiceDataGrid1.ReadOnly = True
        Me.ServiceDataGrid1.RowHeadersVisible = False
        Me.ServiceDataGrid1.RowHeadersWidth = 62
        Me.ServiceDataGrid1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ServiceDataGrid1.Size = New System.Drawing.Size(1045, 722)
        Me.ServiceDataGrid1.TabIndex = 0
        '
        'TabPage30
        '
        Me.TabPage30.Controls.Add(Me.SplitContainer9)
        Me.TabPage30.ImageKey = baa.bai.rt
        Me.TabPage30.Location = New System.Drawing.Point(4, 31)
        Me.TabPage30.Name = baa.bai.TZ
        Me.TabPage30.Size = New System.Drawing.Size(1336, 730)
        Me.TabPage30.TabIndex = 17
        Me.TabPage30.Text = baa.bai.Tz
        Me.TabPage30.UseVisualStyleBackColor = True
        '
        'SplitContainer9
        '
        Me.SplitContainer9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer9.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer9.Name = baa.bai.tA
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
        Me.Label151.Name = baa.bai.ta
        Me.Label151.Size = New System.Drawing.Size(64, 13)
        Me.Label151.TabIndex = 18
        Me.Label151.Text = baa.bai.So
        '
        'ComboBox28
        '
        Me.ComboBox28.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBox28.FormattingEnabled = True
        Me.ComboBox28.Items.AddRange(New Object() {baa.bai.Tn, baa.bai.SP, baa.bai.Sp, baa.bai.SQ, baa.bai.Sq, baa.bai.SR, baa.bai.Sr, baa.bai.SS, baa.bai.Ss, baa.bai.ST, baa.bai.St})
        Me.ComboBox28.Location = New System.Drawing.Point(91, 679)
        Me.ComboBox28.Name = baa.bai.tB
        Me.ComboBox28.Size = New System.Drawing.Size(147, 21)
        Me.ComboBox28.TabIndex = 17
        Me.ComboBox28.Text = baa.bai.Tn
        '
        'Label152
        '
        Me.Label152.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label152.AutoSize = True
        Me.Label152.Location = New System.Drawing.Point(3, 709)
        Me.Label152.Name = baa.bai.tb
        Me.Label152.Size = New System.Drawing.Size(82, 13)
        Me.Label152.TabIndex = 16
        Me.Label152.Text = baa.bai.SV
        '
        'ComboBox29
        '
        Me.ComboBox29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBox29.FormattingEnabled = True
        Me.ComboBox29.Location = New System.Drawing.Point(91, 706)
        Me.ComboBox29.Name = baa.bai.tC
        Me.ComboBox29.Size = New System.Drawing.Size(147, 21)
        Me.ComboBox29.TabIndex = 15
        '
        'ListBox21
        '
        Me.ListBox21.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListBox21.FormattingEnabled = True
        Me.ListBox21.Location = New System.Drawing.Point(6, 3)
        Me.ListBox21.Name = baa.bai.tc
        Me.ListBox21.Size = New System.Drawing.Size(231, 667)
        Me.ListBox21.TabIndex = 14
        '
        'StartupGrid
        '
        Me.StartupGrid.AllowUserToAddRows = False
        Me.StartupGrid.AllowUserToDeleteRows = False
        Me.StartupGrid.AllowUserToResizeRows = False
        Me.StartupGrid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StartupGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle49.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle49.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle49.Font = New System.Drawing.Font(baa.bai.W, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle49.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle49.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle49.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle49.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.StartupGrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle49
        Me.StartupGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.StartupGrid.Location = New System.Drawing.Point(3, 3)
        Me.StartupGrid.MultiSelect = False
        Me.StartupGrid.Name = baa.bai.tD
        Me.StartupGrid.ReadOnly = True
        Me.StartupGrid.RowHeadersVisible = False
        Me.StartupGrid.RowHeadersWidth = 62
        Me.StartupGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.StartupGrid.Size = New System.Drawing.Size(1085, 724)
        Me.StartupGrid.TabIndex = 0
        '
        'TabPage31
        '
        Me.TabPage31.Controls.Add(Me.SplitContainer10)
        Me.TabPage31.ImageIndex = 54
        Me.TabPage31.Location = New System.Drawing.Point(4, 31)
        Me.TabPage31.Name = baa.bai.td
        Me.TabPage31.Size = New System.Drawing.Size(1336, 730)
        Me.TabPage31.TabIndex = 18
        Me.TabPage31.Text = baa.bai.tE
        Me.TabPage31.UseVisualStyleBackColor = True
        '
        'SplitContainer10
        '
        Me.SplitContainer10.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainer10.Location = New System.Drawing.Point(3, 3)
        Me.SplitContainer10.Name = baa.bai.te
        '
        'SplitContainer10.Panel1
        '
        Me.SplitContainer10.Panel1.Controls.Add(Me.ComboBox32)
        Me.SplitContainer10.Panel1.Controls.Add(Me.CheckBox22)
        Me.SplitContainer10.Panel1.Controls.Add(Me.ListBox22)
        Me.SplitContainer10.Panel1.Controls.Add(Me.Label157)
        Me.SplitContainer10.Panel1.Controls.Add(Me.Label158)
        Me.SplitContainer10.Panel1.Controls.Add(Me.ComboBox31)
        '
        'SplitContainer10.Panel2
        '
        Me.SplitContainer10.Panel2.Controls.Add(Me.ShareGrid)
        Me.SplitContainer10.Size = New System.Drawing.Size(1330, 724)
        Me.SplitContainer10.SplitterDistance = 241
        Me.SplitContainer10.TabIndex = 25
        '
        'ComboBox32
        '
        Me.ComboBox32.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBox32.FormattingEnabled = True
        Me.ComboBox32.Location = New System.Drawing.Point(87, 701)
        Me.ComboBox32.Name = baa.bai.tF
        Me.ComboBox32.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox32.TabIndex = 20
        '
        'CheckBox22
        '
        Me.CheckBox22.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CheckBox22.AutoSize = True
        Me.CheckBox22.Checked = True
        Me.CheckBox22.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox22.Location = New System.Drawing.Point(7, 651)
        Me.CheckBox22.Name = baa.bai.tf
        Me.CheckBox22.Size = New System.Drawing.Size(174, 17)
        Me.CheckBox22.TabIndex = 24
        Me.CheckBox22.Text = baa.bai.tG
        Me.CheckBox22.UseVisualStyleBackColor = True
        '
        'ListBox22
        '
        Me.ListBox22.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListBox22.FormattingEnabled = True
        Me.ListBox22.Location = New System.Drawing.Point(3, 3)
        Me.ListBox22.Name = baa.bai.tg
        Me.ListBox22.Size = New System.Drawing.Size(235, 641)
        Me.ListBox22.TabIndex = 19
        '
        'Label157
        '
        Me.Label157.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label157.AutoSize = True
        Me.Label157.Location = New System.Drawing.Point(4, 675)
        Me.Label157.Name = baa.bai.tH
        Me.Label157.Size = New System.Drawing.Size(64, 13)
        Me.Label157.TabIndex = 23
        Me.Label157.Text = baa.bai.So
        '
        'Label158
        '
        Me.Label158.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label158.AutoSize = True
        Me.Label158.Location = New System.Drawing.Point(3, 704)
        Me.Label158.Name = baa.bai.th
        Me.Label158.Size = New System.Drawing.Size(82, 13)
        Me.Label158.TabIndex = 21
        Me.Label158.Text = baa.bai.SV
        '
        'ComboBox31
        '
        Me.ComboBox31.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBox31.FormattingEnabled = True
        Me.ComboBox31.Items.AddRange(New Object() {baa.bai.Tn, baa.bai.SP, baa.bai.Sp, baa.bai.SQ, baa.bai.Sq, baa.bai.SR, baa.bai.Sr, baa.bai.SS, baa.bai.Ss, baa.bai.ST, baa.bai.St})
        Me.ComboBox31.Location = New System.Drawing.Point(87, 674)
        Me.ComboBox31.Name = baa.bai.tI
        Me.ComboBox31.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox31.TabIndex = 22
        Me.ComboBox31.Text = baa.bai.Tn
        '
        'ShareGrid
        '
        Me.ShareGrid.AllowUserToAddRows = False
        Me.ShareGrid.AllowUserToDeleteRows = False
        Me.ShareGrid.AllowUserToResizeRows = False
        Me.ShareGrid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ShareGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle50.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle50.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle50.Font = New System.Drawing.Font(baa.bai.W, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle50.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle50.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle50.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle50.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ShareGrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle50
        Me.ShareGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ShareGrid.Location = New System.Drawing.Point(3, 3)
        Me.ShareGrid.MultiSelect = False
        Me.ShareGrid.Name = baa.bai.ti
        Me.ShareGrid.ReadOnly = True
        Me.ShareGrid.RowHeadersVisible = False
        Me.ShareGrid.RowHeadersWidth = 62
        Me.ShareGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ShareGrid.Size = New System.Drawing.Size(1079, 718)
        Me.ShareGrid.TabIndex = 1
        '
        'TabPage12
        '
        Me.TabPage12.Controls.Add(Me.TabControl1)
        Me.TabPage12.ImageKey = baa.bai.EJ
        Me.TabPage12.Location = New System.Drawing.Point(4, 31)
        Me.TabPage12.Name = baa.bai.tJ
        Me.TabPage12.Size = New System.Drawing.Size(1336, 730)
        Me.TabPage12.TabIndex = 11
        Me.TabPage12.Text = baa.bai.jb
        Me.TabPage12.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Alignment = System.Windows.Forms.TabAlignment.Right
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage13)
        Me.TabControl1.Controls.Add(Me.TabPage14)
        Me.TabControl1.Location = New System.Drawing.Point(3, 3)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = baa.bai.tj
        Me.TabControl1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1333, 724)
        Me.TabControl1.TabIndex = 4
        '
        'TabPage13
        '
        Me.TabPage13.Controls.Add(Me.SplitContainer3)
        Me.TabPage13.Location = New System.Drawing.Point(4, 4)
        Me.TabPage13.Name = baa.bai.tK
        Me.TabPage13.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage13.Size = New System.Drawing.Size(1306, 716)
        Me.TabPage13.TabIndex = 0
        Me.TabPage13.Text = baa.bai.tk
        Me.TabPage13.UseVisualStyleBackColor = True
        '
        'SplitContainer3
        '
        Me.SplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer3.Location = New System.Drawing.Point(3, 3)
        Me.SplitContainer3.Name = baa.bai.tL
        '
        'SplitContainer3.Panel1
        '
        Me.SplitContainer3.Panel1.Controls.Add(Me.DataGridView2)
        '
        'SplitContainer3.Panel2
        '
        Me.SplitContainer3.Panel2.Controls.Add(Me.CheckBox11)
        Me.SplitContainer3.Panel2.Controls.Add(Me.ProgressBar2)
        Me.SplitContainer3.Panel2.Controls.Add(Me.Button25)
        Me.SplitContainer3.Panel2.Controls.Add(Me.DatagridViewUserReportSam)
        Me.SplitContainer3.Size = New System.Drawing.Size(1300, 710)
        Me.SplitContainer3.SplitterDistance = 843
        Me.SplitContainer3.TabIndex = 0
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AllowUserToResizeRows = False
        Me.DataGridView2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        DataGridViewCellStyle51.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle51.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle51.Font = New System.Drawing.Font(baa.bai.W, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle51.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle51.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle51.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle51.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle51
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Location = New System.Drawing.Point(0, 3)
        Me.DataGridView2.MultiSelect = False
        Me.DataGridView2.Name = baa.bai.tl
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.RowHeadersVisible = False
        Me.DataGridView2.RowHeadersWidth = 62
        Me.DataGridView2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView2.Size = New System.Drawing.Size(840, 704)
        Me.DataGridView2.TabIndex = 0
        '
        'CheckBox11
        '
        Me.CheckBox11.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CheckBox11.AutoSize = True
        Me.CheckBox11.Enabled = False
        Me.CheckBox11.Location = New System.Drawing.Point(3, 644)
        Me.CheckBox11.Name = baa.bai.tM
        Me.CheckBox11.Size = New System.Drawing.Size(189, 17)
        Me.CheckBox11.TabIndex = 7
        Me.CheckBox11.Text = baa.bai.tm
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'ProgressBar2
        '
        Me.ProgressBar2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgressBar2.BackColor = System.Drawing.Color.White
        Me.ProgressBar2.ForeColor = System.Drawing.Color.SkyBlue
        Me.ProgressBar2.Location = New System.Drawing.Point(3, 667)
        Me.ProgressBar2.Name = baa.bai.tN
        Me.ProgressBar2.Size = New System.Drawing.Size(349, 40)
        Me.ProgressBar2.Step = 1
        Me.ProgressBar2.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar2.TabIndex = 6
        '
        'Button25
        '
        Me.Button25.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button25.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button25.ImageKey = baa.bai.EJ
        Me.Button25.ImageList = Me.ImageList_TabIco
        Me.Button25.Location = New System.Drawing.Point(358, 667)
        Me.Button25.Name = baa.bai.tn
        Me.Button25.Size = New System.Drawing.Size(92, 40)
        Me.Button25.TabIndex = 2
        Me.Button25.Text = baa.bai.SC
        Me.Button25.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button25.UseVisualStyleBackColor = True
        '
        'DatagridViewUserReportSam
        '
        Me.DatagridViewUserReportSam.AllowUserToAddRows = False
        Me.DatagridViewUserReportSam.AllowUserToDeleteRows = False
        Me.DatagridViewUserReportSam.AllowUserToResizeRows = False
        Me.DatagridViewUserReportSam.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DatagridViewUserReportSam.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle52.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle52.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle52.Font = New System.Drawing.Font(baa.bai.W, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle52.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle52.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle52.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle52.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DatagridViewUserReportSam.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle52
        Me.DatagridViewUserReportSam.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DatagridViewUserReportSam.Location = New System.Drawing.Point(3, 3)
        Me.DatagridViewUserReportSam.MultiSelect = False
        Me.DatagridViewUserReportSam.Name = baa.bai.tO
        Me.DatagridViewUserReportSam.ReadOnly = True
        Me.DatagridViewUserReportSam.RowHeadersVisible = False
        Me.DatagridViewUserReportSam.RowHeadersWidth = 62
        Me.DatagridViewUserReportSam.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DatagridViewUserReportSam.Size = New System.Drawing.Size(447, 635)
        Me.DatagridViewUserReportSam.TabIndex = 1
        '
        'TabPage14
        '
        Me.TabPage14.Controls.Add(Me.SplitContainer4)
        Me.TabPage14.Location = New System.Drawing.Point(4, 4)
        Me.TabPage14.Name = baa.bai.[to]
        Me.TabPage14.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage14.Size = New System.Drawing.Size(1306, 716)
        Me.TabPage14.TabIndex = 1
        Me.TabPage14.Text = baa.bai.tP
        Me.TabPage14.UseVisualStyleBackColor = True
        '
        'SplitContainer4
        '
        Me.SplitContainer4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer4.Location = New System.Drawing.Point(3, 3)
        Me.SplitContainer4.Name = baa.bai.tp
        '
        'SplitContainer4.Panel1
        '
        Me.SplitContainer4.Panel1.Controls.Add(Me.Label57)
        Me.SplitContainer4.Panel1.Controls.Add(Me.ListBox4)
        '
        'SplitContainer4.Panel2
        '
        Me.SplitContainer4.Panel2.Controls.Add(Me.GroupBox13)
        Me.SplitContainer4.Panel2.Controls.Add(Me.GroupBox15)
        Me.SplitContainer4.Panel2.Controls.Add(Me.GroupBox14)
        Me.SplitContainer4.Panel2.Controls.Add(Me.Button23)
        Me.SplitContainer4.Panel2.Controls.Add(Me.GroupBoxReference)
        Me.SplitContainer4.Panel2.Controls.Add(Me.TextBox6)
        Me.SplitContainer4.Panel2.Controls.Add(Me.Label64)
        Me.SplitContainer4.Panel2.Controls.Add(Me.GroupBox12)
        Me.SplitContainer4.Panel2.Controls.Add(Me.tbNameRuleSam)
        Me.SplitContainer4.Panel2.Controls.Add(Me.Label59)
        Me.SplitContainer4.Panel2.Controls.Add(Me.Button24)
        Me.SplitContainer4.Panel2.Controls.Add(Me.tbFilterSam)
        Me.SplitContainer4.Panel2.Controls.Add(Me.Label58)
        Me.SplitContainer4.Panel2.Controls.Add(Me.CheckBox7)
        Me.SplitContainer4.Size = New System.Drawing.Size(1300, 710)
        Me.SplitContainer4.SplitterDistance = 261
        Me.SplitContainer4.TabIndex = 0
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(3, 7)
        Me.Label57.Name = baa.bai.tQ
        Me.Label57.Size = New System.Drawing.Size(67, 13)
        Me.Label57.TabIndex = 5
        Me.Label57.Text = baa.bai.tq
        '
        'ListBox4
        '
        Me.ListBox4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListBox4.FormattingEnabled = True
        Me.ListBox4.Location = New System.Drawing.Point(3, 23)
        Me.ListBox4.Name = baa.bai.tR
        Me.ListBox4.Size = New System.Drawing.Size(255, 680)
        Me.ListBox4.TabIndex = 4
        '
        'GroupBox13
        '
        Me.GroupBox13.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox13.Controls.Add(Me.RadioButton2)
        Me.GroupBox13.Controls.Add(Me.RadioButton1)
        Me.GroupBox13.Location = New System.Drawing.Point(9, 521)
        Me.GroupBox13.Name = baa.bai.tr
        Me.GroupBox13.Size = New System.Drawing.Size(201, 52)
        Me.GroupBox13.TabIndex = 38
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = baa.bai.tS
        '
        'RadioButton2
        '
        Me.RadioButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(108, 21)
        Me.RadioButton2.Name = baa.bai.ts
        Me.RadioButton2.Size = New System.Drawing.Size(59, 17)
        Me.RadioButton2.TabIndex = 2
        Me.RadioButton2.Text = baa.bai.kW
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(15, 21)
        Me.RadioButton1.Name = baa.bai.tT
        Me.RadioButton1.Size = New System.Drawing.Size(47, 17)
        Me.RadioButton1.TabIndex = 1
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = baa.bai.cm
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'GroupBox15
        '
        Me.GroupBox15.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox15.Controls.Add(Me.RadioButton12)
        Me.GroupBox15.Controls.Add(Me.NumericUpDown5)
        Me.GroupBox15.Controls.Add(Me.RadioButton11)
        Me.GroupBox15.Controls.Add(Me.RadioButton10)
        Me.GroupBox15.Location = New System.Drawing.Point(6, 579)
        Me.GroupBox15.Name = baa.bai.tt
        Me.GroupBox15.Size = New System.Drawing.Size(205, 128)
        Me.GroupBox15.TabIndex = 35
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = baa.bai.tU
        '
        'RadioButton12
        '
        Me.RadioButton12.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.RadioButton12.AutoSize = True
        Me.RadioButton12.Location = New System.Drawing.Point(15, 88)
        Me.RadioButton12.Name = baa.bai.tu
        Me.RadioButton12.Size = New System.Drawing.Size(68, 17)
        Me.RadioButton12.TabIndex = 2
        Me.RadioButton12.TabStop = True
        Me.RadioButton12.Text = baa.bai.GL
        Me.RadioButton12.UseVisualStyleBackColor = True
        '
        'NumericUpDown5
        '
        Me.NumericUpDown5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDown5.Location = New System.Drawing.Point(111, 58)
        Me.NumericUpDown5.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.NumericUpDown5.Name = baa.bai.tV
        Me.NumericUpDown5.Size = New System.Drawing.Size(64, 20)
        Me.NumericUpDown5.TabIndex = 42
        Me.NumericUpDown5.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'RadioButton11
        '
        Me.RadioButton11.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.RadioButton11.AutoSize = True
        Me.RadioButton11.Location = New System.Drawing.Point(15, 58)
        Me.RadioButton11.Name = baa.bai.tv
        Me.RadioButton11.Size = New System.Drawing.Size(69, 17)
        Me.RadioButton11.TabIndex = 1
        Me.RadioButton11.TabStop = True
        Me.RadioButton11.Text = baa.bai.kx
        Me.RadioButton11.UseVisualStyleBackColor = True
        '
        'RadioButton10
        '
        Me.RadioButton10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.RadioButton10.AutoSize = True
        Me.RadioButton10.Checked = True
        Me.RadioButton10.Location = New System.Drawing.Point(15, 28)
        Me.RadioButton10.Name = baa.bai.tW
        Me.RadioButton10.Size = New System.Drawing.Size(54, 17)
        Me.RadioButton10.TabIndex = 0
        Me.RadioButton10.TabStop = True
        Me.RadioButton10.Text = baa.bai.kY
        Me.RadioButton10.UseVisualStyleBackColor = True
        '
        'GroupBox14
        '
        Me.GroupBox14.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox14.Controls.Add(Me.SamSoftware)
        Me.GroupBox14.Controls.Add(Me.TargetDatagridSam)
        Me.GroupBox14.Controls.Add(Me.btAddHolder)
        Me.GroupBox14.Location = New System.Drawing.Point(759, 96)
        Me.GroupBox14.Name = baa.bai.tw
        Me.GroupBox14.Size = New System.Drawing.Size(273, 609)
        Me.GroupBox14.TabIndex = 34
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = baa.bai.tX
        '
        'SamSoftware
        '
        Me.SamSoftware.AllowUserToAddRows = False
        Me.SamSoftware.AllowUserToDeleteRows = False
        Me.SamSoftware.AllowUserToOrderColumns = True
        Me.SamSoftware.AllowUserToResizeRows = False
        Me.SamSoftware.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SamSoftware.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle53.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle53.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle53.Font = New System.Drawing.Font(baa.bai.W, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle53.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle53.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle53.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle53.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SamSoftware.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle53
        Me.SamSoftware.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SamSoftware.Location = New System.Drawing.Point(6, 19)
        Me.SamSoftware.MultiSelect = False
        Me.SamSoftware.Name = baa.bai.tx
        Me.SamSoftware.ReadOnly = True
        Me.SamSoftware.RowHeadersVisible = False
        Me.SamSoftware.RowHeadersWidth = 62
        Me.SamSoftware.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.SamSoftware.Size = New System.Drawing.Size(261, 128)
        Me.SamSoftware.TabIndex = 42
        '
        'TargetDatagridSam
        '
        Me.TargetDatagridSam.AllowUserToAddRows = False
        Me.TargetDatagridSam.AllowUserToDeleteRows = False
        Me.TargetDatagridSam.AllowUserToOrderColumns = True
        Me.TargetDatagridSam.AllowUserToResizeRows = False
        Me.TargetDatagridSam.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TargetDatagridSam.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle54.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle54.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle54.Font = New System.Drawing.Font(baa.bai.W, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle54.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle54.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle54.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle54.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TargetDatagridSam.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle54
        Me.TargetDatagridSam.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TargetDatagridSam.Location = New System.Drawing.Point(6, 153)
        Me.TargetDatagridSam.MultiSelect = False
        Me.TargetDatagridSam.Name = baa.bai.tY
        Me.TargetDatagridSam.ReadOnly = True
        Me.TargetDatagridSam.RowHeadersVisible = False
        Me.TargetDatagridSam.RowHeadersWidth = 62
        Me.TargetDatagridSam.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TargetDatagridSam.Size = New System.Drawing.Size(261, 405)
        Me.TargetDatagridSam.TabIndex = 9
        '
        'btAddHolder
        '
        Me.btAddHolder.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btAddHolder.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btAddHolder.ImageKey = baa.bai.Em
        Me.btAddHolder.ImageList = Me.ImageList_TabIco
        Me.btAddHolder.Location = New System.Drawing.Point(167, 563)
        Me.btAddHolder.Name = baa.bai.ty
        Me.btAddHolder.Size = New System.Drawing.Size(100, 40)
        Me.btAddHolder.TabIndex = 40
        Me.btAddHolder.Text = baa.bai.tZ
        Me.btAddHolder.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btAddHolder.UseVisualStyleBackColor = True
        '
        'Button23
        '
        Me.Button23.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button23.ImageKey = baa.bai.EI
        Me.Button23.ImageList = Me.ImageList_TabIco
        Me.Button23.Location = New System.Drawing.Point(988, 59)
        Me.Button23.Name = baa.bai.tz
        Me.Button23.Size = New System.Drawing.Size(38, 30)
        Me.Button23.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.Button23, baa.bai.UA)
        Me.Button23.UseVisualStyleBackColor = True
        '
        'GroupBoxReference
        '
        Me.GroupBoxReference.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxReference.Controls.Add(Me.CheckBox8)
        Me.GroupBoxReference.Controls.Add(Me.Label74)
        Me.GroupBoxReference.Controls.Add(Me.cbTypeReference)
        Me.GroupBoxReference.Controls.Add(Me.btAddReference)
        Me.GroupBoxReference.Controls.Add(Me.Label73)
        Me.GroupBoxReference.Controls.Add(Me.btDeleteReference)
        Me.GroupBoxReference.Controls.Add(Me.btSaveReference)
        Me.GroupBoxReference.Controls.Add(Me.Label72)
        Me.GroupBoxReference.Controls.Add(Me.tbMantenanceCostSam)
        Me.GroupBoxReference.Controls.Add(Me.Label71)
        Me.GroupBoxReference.Controls.Add(Me.tbPurchaseCostSam)
        Me.GroupBoxReference.Controls.Add(Me.DataGridViewReference)
        Me.GroupBoxReference.Controls.Add(Me.tbNoteReference)
        Me.GroupBoxReference.Controls.Add(Me.Label68)
        Me.GroupBoxReference.Controls.Add(Me.tbVendorSam)
        Me.GroupBoxReference.Controls.Add(Me.Label67)
        Me.GroupBoxReference.Controls.Add(Me.tbInvoiceReferenceSam)
        Me.GroupBoxReference.Controls.Add(Me.Label66)
        Me.GroupBoxReference.Controls.Add(Me.tbContractNumberSam)
        Me.GroupBoxReference.Controls.Add(Me.Label60)
        Me.GroupBoxReference.Controls.Add(Me.Label65)
        Me.GroupBoxReference.Controls.Add(Me.NumericUpDown4)
        Me.GroupBoxReference.Controls.Add(Me.DateTimePicker1)
        Me.GroupBoxReference.Controls.Add(Me.Label61)
        Me.GroupBoxReference.Controls.Add(Me.Label63)
        Me.GroupBoxReference.Controls.Add(Me.DateTimePicker2)
        Me.GroupBoxReference.Location = New System.Drawing.Point(217, 96)
        Me.GroupBoxReference.Name = baa.bai.Ua
        Me.GroupBoxReference.Size = New System.Drawing.Size(536, 609)
        Me.GroupBoxReference.TabIndex = 33
        Me.GroupBoxReference.TabStop = False
        Me.GroupBoxReference.Text = baa.bai.UB
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Location = New System.Drawing.Point(445, 144)
        Me.CheckBox8.Name = baa.bai.Ub
        Me.CheckBox8.Size = New System.Drawing.Size(85, 17)
        Me.CheckBox8.TabIndex = 55
        Me.CheckBox8.Text = baa.bai.UC
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(153, 29)
        Me.Label74.Name = baa.bai.Uc
        Me.Label74.Size = New System.Drawing.Size(34, 13)
        Me.Label74.TabIndex = 54
        Me.Label74.Text = baa.bai.fC
        '
        'cbTypeReference
        '
        Me.cbTypeReference.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTypeReference.FormattingEnabled = True
        Me.cbTypeReference.Items.AddRange(New Object() {baa.bai.LW, baa.bai.lB})
        Me.cbTypeReference.Location = New System.Drawing.Point(156, 45)
        Me.cbTypeReference.Name = baa.bai.UD
        Me.cbTypeReference.Size = New System.Drawing.Size(88, 21)
        Me.cbTypeReference.TabIndex = 23
        '
        'btAddReference
        '
        Me.btAddReference.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btAddReference.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btAddReference.ImageKey = baa.bai.dy
        Me.btAddReference.ImageList = Me.ImageList_TabIco
        Me.btAddReference.Location = New System.Drawing.Point(401, 570)
        Me.btAddReference.Name = baa.bai.Ud
        Me.btAddReference.Size = New System.Drawing.Size(38, 33)
        Me.btAddReference.TabIndex = 51
        Me.ToolTip1.SetToolTip(Me.btAddReference, baa.bai.UE)
        Me.btAddReference.UseVisualStyleBackColor = True
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(6, 266)
        Me.Label73.Name = baa.bai.Ue
        Me.Label73.Size = New System.Drawing.Size(179, 13)
        Me.Label73.TabIndex = 50
        Me.Label73.Text = baa.bai.UF
        '
        'btDeleteReference
        '
        Me.btDeleteReference.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btDeleteReference.ImageKey = baa.bai.ED
        Me.btDeleteReference.ImageList = Me.ImageList_TabIco
        Me.btDeleteReference.Location = New System.Drawing.Point(492, 571)
        Me.btDeleteReference.Name = baa.bai.Uf
        Me.btDeleteReference.Size = New System.Drawing.Size(38, 33)
        Me.btDeleteReference.TabIndex = 49
        Me.btDeleteReference.UseVisualStyleBackColor = True
        '
        'btSaveReference
        '
        Me.btSaveReference.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btSaveReference.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btSaveReference.ImageKey = baa.bai.aW
        Me.btSaveReference.ImageList = Me.ImageList_TabIco
        Me.btSaveReference.Location = New System.Drawing.Point(445, 571)
        Me.btSaveReference.Name = baa.bai.UG
        Me.btSaveReference.Size = New System.Drawing.Size(38, 33)
        Me.btSaveReference.TabIndex = 48
        Me.ToolTip1.SetToolTip(Me.btSaveReference, baa.bai.Ug)
        Me.btSaveReference.UseVisualStyleBackColor = True
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(434, 79)
        Me.Label72.Name = baa.bai.UH
        Me.Label72.Size = New System.Drawing.Size(93, 13)
        Me.Label72.TabIndex = 47
        Me.Label72.Text = baa.bai.Uh
        '
        'tbMantenanceCostSam
        '
        Me.tbMantenanceCostSam.Location = New System.Drawing.Point(437, 94)
        Me.tbMantenanceCostSam.Name = baa.bai.UI
        Me.tbMantenanceCostSam.Size = New System.Drawing.Size(93, 20)
        Me.tbMantenanceCostSam.TabIndex = 28
        Me.tbMantenanceCostSam.Text = baa.bai.bE
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(434, 29)
        Me.Label71.Name = baa.bai.Ui
        Me.Label71.Size = New System.Drawing.Size(78, 13)
        Me.Label71.TabIndex = 45
        Me.Label71.Text = baa.bai.UJ
        '
        'tbPurchaseCostSam
        '
        Me.tbPurchaseCostSam.Location = New System.Drawing.Point(437, 45)
        Me.tbPurchaseCostSam.Name = baa.bai.Uj
        Me.tbPurchaseCostSam.Size = New System.Drawing.Size(92, 20)
        Me.tbPurchaseCostSam.TabIndex = 25
        Me.tbPurchaseCostSam.Text = baa.bai.bE
        '
        'DataGridViewReference
        '
        Me.DataGridViewReference.AllowUserToAddRows = False
        Me.DataGridViewReference.AllowUserToDeleteRows = False
        Me.DataGridViewReference.AllowUserToOrderColumns = True
        Me.DataGridViewReference.AllowUserToResizeRows = False
        Me.DataGridViewReference.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridViewReference.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.ColumnHeader
        DataGridViewCellStyle55.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle55.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle55.Font = New System.Drawing.Font(baa.bai.W, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle55.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle55.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle55.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle55.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewReference.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle55
        Me.DataGridViewReference.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewReference.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ContractNumber, Me.Qty, Me.PurchaseCost, Me.MantenanceCost, Me.InvoiceReference, Me.Vendor, Me.DateOfPurchase, Me.ExpryDate, Me.Note, Me.Count})
        Me.DataGridViewReference.Location = New System.Drawing.Point(6, 282)
        Me.DataGridViewReference.MultiSelect = False
        Me.DataGridViewReference.Name = baa.bai.UK
        Me.DataGridViewReference.ReadOnly = True
        Me.DataGridViewReference.RowHeadersVisible = False
        Me.DataGridViewReference.RowHeadersWidth = 62
        Me.DataGridViewReference.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridViewReference.Size = New System.Drawing.Size(524, 276)
        Me.DataGridViewReference.TabIndex = 43
        '
        'ContractNumber
        '
        Me.ContractNumber.HeaderText = baa.bai.Uk
        Me.ContractNumber.MinimumWidth = 8
        Me.ContractNumber.Name = baa.bai.Uk
        Me.ContractNumber.ReadOnly = True
        Me.ContractNumber.Width = 109
        '
        'Qty
        '
        Me.Qty.HeaderText = baa.bai.UL
        Me.Qty.MinimumWidth = 8
        Me.Qty.Name = baa.bai.UL
        Me.Qty.ReadOnly = True
        Me.Qty.Width = 48
        '
        'PurchaseCost
        '
        Me.PurchaseCost.HeaderText = baa.bai.GH
        Me.PurchaseCost.MinimumWidth = 8
        Me.PurchaseCost.Name = baa.bai.GH
        Me.PurchaseCost.ReadOnly = True
        Me.PurchaseCost.Width = 98
        '
        'MantenanceCost
        '
        Me.MantenanceCost.HeaderText = baa.bai.Ul
        Me.MantenanceCost.MinimumWidth = 8
        Me.MantenanceCost.Name = baa.bai.Ul
        Me.MantenanceCost.ReadOnly = True
        Me.MantenanceCost.Width = 113
        '
        'InvoiceReference
        '
        Me.InvoiceReference.HeaderText = baa.bai.UM
        Me.InvoiceReference.MinimumWidth = 8
        Me.InvoiceReference.Name = baa.bai.UM
        Me.InvoiceReference.ReadOnly = True
        Me.InvoiceReference.Width = 117
        '
        'Vendor
        '
        Me.Vendor.HeaderText = baa.bai.Cc
        Me.Vendor.MinimumWidth = 8
        Me.Vendor.Name = baa.bai.Cc
        Me.Vendor.ReadOnly = True
        Me.Vendor.Width = 66
        '
        'DateOfPurchase
        '
        Me.DateOfPurchase.HeaderText = baa.bai.Um
        Me.DateOfPurchase.MinimumWidth = 8
        Me.DateOfPurchase.Name = baa.bai.Um
        Me.DateOfPurchase.ReadOnly = True
        Me.DateOfPurchase.Width = 111
        '
        'ExpryDate
        '
        Me.ExpryDate.HeaderText = baa.bai.UN
        Me.ExpryDate.MinimumWidth = 8
        Me.ExpryDate.Name = baa.bai.UN
        Me.ExpryDate.ReadOnly = True
        Me.ExpryDate.Width = 81
        '
        'Note
        '
        Me.Note.HeaderText = baa.bai.eq
        Me.Note.MinimumWidth = 8
        Me.Note.Name = baa.bai.eq
        Me.Note.ReadOnly = True
        Me.Note.Width = 55
        '
        'Count
        '
        Me.Count.HeaderText = baa.bai.Un
        Me.Count.MinimumWidth = 8
        Me.Count.Name = baa.bai.fz
        Me.Count.ReadOnly = True
        Me.Count.Width = 77
        '
        'tbNoteReference
        '
        Me.tbNoteReference.Location = New System.Drawing.Point(6, 184)
        Me.tbNoteReference.Multiline = True
        Me.tbNoteReference.Name = baa.bai.UO
        Me.tbNoteReference.Size = New System.Drawing.Size(524, 59)
        Me.tbNoteReference.TabIndex = 31
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(3, 168)
        Me.Label68.Name = baa.bai.Uo
        Me.Label68.Size = New System.Drawing.Size(33, 13)
        Me.Label68.TabIndex = 39
        Me.Label68.Text = baa.bai.UP
        '
        'tbVendorSam
        '
        Me.tbVendorSam.Location = New System.Drawing.Point(156, 142)
        Me.tbVendorSam.Name = baa.bai.Up
        Me.tbVendorSam.Size = New System.Drawing.Size(271, 20)
        Me.tbVendorSam.TabIndex = 30
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(153, 126)
        Me.Label67.Name = baa.bai.UQ
        Me.Label67.Size = New System.Drawing.Size(44, 13)
        Me.Label67.TabIndex = 36
        Me.Label67.Text = baa.bai.Uq
        '
        'tbInvoiceReferenceSam
        '
        Me.tbInvoiceReferenceSam.Location = New System.Drawing.Point(6, 142)
        Me.tbInvoiceReferenceSam.Name = baa.bai.UR
        Me.tbInvoiceReferenceSam.Size = New System.Drawing.Size(137, 20)
        Me.tbInvoiceReferenceSam.TabIndex = 29
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(3, 126)
        Me.Label66.Name = baa.bai.Ur
        Me.Label66.Size = New System.Drawing.Size(98, 13)
        Me.Label66.TabIndex = 34
        Me.Label66.Text = baa.bai.US
        '
        'tbContractNumberSam
        '
        Me.tbContractNumberSam.Location = New System.Drawing.Point(6, 45)
        Me.tbContractNumberSam.Name = baa.bai.Us
        Me.tbContractNumberSam.Size = New System.Drawing.Size(137, 20)
        Me.tbContractNumberSam.TabIndex = 22
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(153, 78)
        Me.Label60.Name = baa.bai.UT
        Me.Label60.Size = New System.Drawing.Size(23, 13)
        Me.Label60.TabIndex = 23
        Me.Label60.Text = baa.bai.UL
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(3, 30)
        Me.Label65.Name = baa.bai.Ut
        Me.Label65.Size = New System.Drawing.Size(90, 13)
        Me.Label65.TabIndex = 32
        Me.Label65.Text = baa.bai.UU
        '
        'NumericUpDown4
        '
        Me.NumericUpDown4.Location = New System.Drawing.Point(156, 94)
        Me.NumericUpDown4.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.NumericUpDown4.Name = baa.bai.Uu
        Me.NumericUpDown4.Size = New System.Drawing.Size(88, 20)
        Me.NumericUpDown4.TabIndex = 26
        Me.NumericUpDown4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(250, 45)
        Me.DateTimePicker1.Name = baa.bai.BF
        Me.DateTimePicker1.Size = New System.Drawing.Size(177, 20)
        Me.DateTimePicker1.TabIndex = 24
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(247, 28)
        Me.Label61.Name = baa.bai.UV
        Me.Label61.Size = New System.Drawing.Size(89, 13)
        Me.Label61.TabIndex = 26
        Me.Label61.Text = baa.bai.Uv
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(247, 77)
        Me.Label63.Name = baa.bai.UW
        Me.Label63.Size = New System.Drawing.Size(61, 13)
        Me.Label63.TabIndex = 28
        Me.Label63.Text = baa.bai.Uw
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Location = New System.Drawing.Point(250, 94)
        Me.DateTimePicker2.Name = baa.bai.UX
        Me.DateTimePicker2.Size = New System.Drawing.Size(177, 20)
        Me.DateTimePicker2.TabIndex = 27
        '
        'TextBox6
        '
        Me.TextBox6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox6.Location = New System.Drawing.Point(290, 67)
        Me.TextBox6.Name = baa.bai.Ux
        Me.TextBox6.Size = New System.Drawing.Size(552, 20)
        Me.TextBox6.TabIndex = 18
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(287, 48)
        Me.Label64.Name = baa.bai.UY
        Me.Label64.Size = New System.Drawing.Size(88, 13)
        Me.Label64.TabIndex = 30
        Me.Label64.Text = baa.bai.Uy
        '
        'GroupBox12
        '
        Me.GroupBox12.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left)), System.Windows.Forms.AnchorStyles)
        Me.GroupBox12.Controls.Add(Me.RadioButton3)
        Me.GroupBox12.Controls.Add(Me.RbCPU)
        Me.GroupBox12.Controls.Add(Me.NumericUpDown6)
        Me.GroupBox12.Controls.Add(Me.RbFPP)
        Me.GroupBox12.Controls.Add(Me.RbConcurred)
        Me.GroupBox12.Controls.Add(Me.RbVolumeLicence)
        Me.GroupBox12.Controls.Add(Me.RbOEM)
        Me.GroupBox12.Controls.Add(Me.RbNodeLocked)
        Me.GroupBox12.Controls.Add(Me.RbNamedUser)
        Me.GroupBox12.Controls.Add(Me.RbSubscriprion)
        Me.GroupBox12.Controls.Add(Me.RbPerpetual)
        Me.GroupBox12.Controls.Add(Me.RbClientAccess)
        Me.GroupBox12.Location = New System.Drawing.Point(6, 96)
        Me.GroupBox12.Name = baa.bai.UZ
        Me.GroupBox12.Size = New System.Drawing.Size(205, 417)
        Me.GroupBox12.TabIndex = 21
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = baa.bai.Uz
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(15, 340)
        Me.RadioButton3.Name = baa.bai.uA
        Me.RadioButton3.Size = New System.Drawing.Size(143, 17)
        Me.RadioButton3.TabIndex = 33
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = baa.bai.LH
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RbCPU
        '
        Me.RbCPU.AutoSize = True
        Me.RbCPU.Location = New System.Drawing.Point(15, 296)
        Me.RbCPU.Name = baa.bai.ua
        Me.RbCPU.Size = New System.Drawing.Size(119, 17)
        Me.RbCPU.TabIndex = 32
        Me.RbCPU.TabStop = True
        Me.RbCPU.Text = baa.bai.kX
        Me.RbCPU.UseVisualStyleBackColor = True
        '
        'NumericUpDown6
        '
        Me.NumericUpDown6.Enabled = False
        Me.NumericUpDown6.Location = New System.Drawing.Point(146, 296)
        Me.NumericUpDown6.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.NumericUpDown6.Name = baa.bai.uB
        Me.NumericUpDown6.Size = New System.Drawing.Size(45, 20)
        Me.NumericUpDown6.TabIndex = 31
        Me.NumericUpDown6.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown6.Visible = False
        '
        'RbFPP
        '
        Me.RbFPP.AutoSize = True
        Me.RbFPP.Location = New System.Drawing.Point(15, 98)
        Me.RbFPP.Name = baa.bai.ub
        Me.RbFPP.Size = New System.Drawing.Size(83, 17)
        Me.RbFPP.TabIndex = 30
        Me.RbFPP.TabStop = True
        Me.RbFPP.Text = baa.bai.uC
        Me.RbFPP.UseVisualStyleBackColor = True
        '
        'RbConcurred
        '
        Me.RbConcurred.AutoSize = True
        Me.RbConcurred.Location = New System.Drawing.Point(15, 161)
        Me.RbConcurred.Name = baa.bai.uc
        Me.RbConcurred.Size = New System.Drawing.Size(160, 17)
        Me.RbConcurred.TabIndex = 29
        Me.RbConcurred.TabStop = True
        Me.RbConcurred.Text = baa.bai.lE
        Me.RbConcurred.UseVisualStyleBackColor = True
        '
        'RbVolumeLicence
        '
        Me.RbVolumeLicence.AutoSize = True
        Me.RbVolumeLicence.Location = New System.Drawing.Point(15, 184)
        Me.RbVolumeLicence.Name = baa.bai.uD
        Me.RbVolumeLicence.Size = New System.Drawing.Size(101, 17)
        Me.RbVolumeLicence.TabIndex = 28
        Me.RbVolumeLicence.TabStop = True
        Me.RbVolumeLicence.Text = baa.bai.ld
        Me.RbVolumeLicence.UseVisualStyleBackColor = True
        '
        'RbOEM
        '
        Me.RbOEM.AutoSize = True
        Me.RbOEM.Location = New System.Drawing.Point(15, 75)
        Me.RbOEM.Name = baa.bai.ud
        Me.RbOEM.Size = New System.Drawing.Size(90, 17)
        Me.RbOEM.TabIndex = 27
        Me.RbOEM.TabStop = True
        Me.RbOEM.Text = baa.bai.uE
    End Sub

End Class
