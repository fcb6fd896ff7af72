Partial Class FormServer
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart12()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormServer))
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DataGridView5.TabIndex = 14
        Me.RichTextBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.RichTextBox3.Location = New System.Drawing.Point(3, 3)
        Me.RichTextBox3.Name = "RichTextBox3"
        Me.RichTextBox3.ReadOnly = True
        Me.RichTextBox3.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.RichTextBox3.Size = New System.Drawing.Size(1038, 163)
        Me.RichTextBox3.TabIndex = 2
        Me.RichTextBox3.Text = ""
        Me.Label95.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(7, 690)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(64, 13)
        Me.Label95.TabIndex = 12
        Me.Label95.Text = "Serverity As"
        Me.ComboBox18.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ComboBox18.FormattingEnabled = True
        Me.ComboBox18.Items.AddRange(New Object() {"Verbose", "Information", "Warning", "Error", "Critical", "Exception", "None"})
        Me.ComboBox18.Location = New System.Drawing.Point(116, 684)
        Me.ComboBox18.Name = "ComboBox18"
        Me.ComboBox18.Size = New System.Drawing.Size(125, 21)
        Me.ComboBox18.TabIndex = 11
        Me.ComboBox18.Text = "Verbose"
        Me.ListBox10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ListBox10.FormattingEnabled = True
        Me.ListBox10.Location = New System.Drawing.Point(6, 32)
        Me.ListBox10.Name = "ListBox10"
        Me.ListBox10.Size = New System.Drawing.Size(235, 628)
        Me.ListBox10.TabIndex = 10
        Me.TabPage21.Controls.Add(Me.TabControl4)
        Me.TabPage21.Location = New System.Drawing.Point(4, 4)
        Me.TabPage21.Name = "TabPage21"
        Me.TabPage21.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage21.Size = New System.Drawing.Size(1302, 712)
        Me.TabPage21.TabIndex = 1
        Me.TabPage21.Text = "SysLog"
        Me.TabPage21.UseVisualStyleBackColor = True
        Me.TabControl4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl4.Controls.Add(Me.TabPage22)
        Me.TabControl4.Controls.Add(Me.TabPage23)
        Me.TabControl4.Location = New System.Drawing.Point(6, 8)
        Me.TabControl4.Name = "TabControl4"
        Me.TabControl4.SelectedIndex = 0
        Me.TabControl4.Size = New System.Drawing.Size(1278, 698)
        Me.TabControl4.TabIndex = 12
        Me.TabPage22.Controls.Add(Me.CheckBox16)
        Me.TabPage22.Controls.Add(Me.Label103)
        Me.TabPage22.Controls.Add(Me.Label102)
        Me.TabPage22.Controls.Add(Me.RichTextBox4)
        Me.TabPage22.Controls.Add(Me.Button32)
        Me.TabPage22.Controls.Add(Me.Button31)
        Me.TabPage22.Controls.Add(Me.Button30)
        Me.TabPage22.Controls.Add(Me.TextBox13)
        Me.TabPage22.Controls.Add(Me.Label101)
        Me.TabPage22.Controls.Add(Me.ListBox13)
        Me.TabPage22.Controls.Add(Me.Label100)
        Me.TabPage22.Controls.Add(Me.ListBox12)
        Me.TabPage22.Controls.Add(Me.DataGridView8)
        Me.TabPage22.Location = New System.Drawing.Point(4, 22)
        Me.TabPage22.Name = "TabPage22"
        Me.TabPage22.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage22.Size = New System.Drawing.Size(1270, 672)
        Me.TabPage22.TabIndex = 0
        Me.TabPage22.Text = "Syslog Sink"
        Me.TabPage22.UseVisualStyleBackColor = True
        Me.CheckBox16.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CheckBox16.AutoSize = True
        Me.CheckBox16.Checked = True
        Me.CheckBox16.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox16.Location = New System.Drawing.Point(759, 643)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Size = New System.Drawing.Size(91, 17)
        Me.CheckBox16.TabIndex = 65
        Me.CheckBox16.Text = "Auto-Refresh"
        Me.CheckBox16.UseVisualStyleBackColor = True
        Me.Label103.AutoSize = True
        Me.Label103.Location = New System.Drawing.Point(614, 9)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(107, 13)
        Me.Label103.TabIndex = 64
        Me.Label103.Text = "Sink Detail Message"
        Me.Label102.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(296, 441)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(100, 13)
        Me.Label102.TabIndex = 63
        Me.Label102.Text = "Sink config string:"
        Me.RichTextBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.RichTextBox4.Enabled = False
        Me.RichTextBox4.Location = New System.Drawing.Point(296, 457)
        Me.RichTextBox4.Name = "RichTextBox4"
        Me.RichTextBox4.Size = New System.Drawing.Size(315, 212)
        Me.RichTextBox4.TabIndex = 62
        Me.RichTextBox4.Text = ""
        Me.Button32.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button32.ImageKey = "PageScript_Refresh.png"
        Me.Button32.ImageList = Me.ImageList_TabIco
        Me.Button32.Location = New System.Drawing.Point(617, 633)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(127, 33)
        Me.Button32.TabIndex = 61
        Me.Button32.Text = "Refresh"
        Me.Button32.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button32.UseVisualStyleBackColor = True
        Me.Button31.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button31.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button31.ImageKey = "Bt8.png"
        Me.Button31.ImageList = Me.ImageList_TabIco
        Me.Button31.Location = New System.Drawing.Point(1137, 633)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(127, 33)
        Me.Button31.TabIndex = 43
        Me.Button31.Text = "Reload"
        Me.Button31.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button31.UseVisualStyleBackColor = True
        Me.Button30.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button30.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button30.ImageKey = "PageSave.png"
        Me.Button30.ImageList = Me.ImageList_TabIco
        Me.Button30.Location = New System.Drawing.Point(227, 636)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(63, 33)
        Me.Button30.TabIndex = 42
        Me.Button30.Text = "Save"
        Me.Button30.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button30.UseVisualStyleBackColor = True
        Me.TextBox13.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBox13.Location = New System.Drawing.Point(6, 643)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(215, 20)
        Me.TextBox13.TabIndex = 20
        Me.Label101.AutoSize = True
        Me.Label101.Location = New System.Drawing.Point(293, 9)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(34, 13)
        Me.Label101.TabIndex = 19
        Me.Label101.Text = "Sinks"
        Me.ListBox13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ListBox13.FormattingEnabled = True
        Me.ListBox13.Location = New System.Drawing.Point(296, 25)
        Me.ListBox13.Name = "ListBox13"
        Me.ListBox13.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.ListBox13.Size = New System.Drawing.Size(315, 394)
        Me.ListBox13.TabIndex = 18
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(6, 6)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(71, 13)
        Me.Label100.TabIndex = 17
        Me.Label100.Text = "Syslog Sinks"
        Me.ListBox12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ListBox12.FormattingEnabled = True
        Me.ListBox12.Location = New System.Drawing.Point(6, 23)
        Me.ListBox12.Name = "ListBox12"
        Me.ListBox12.Size = New System.Drawing.Size(284, 602)
        Me.ListBox12.TabIndex = 16
        Me.DataGridView8.AllowUserToAddRows = False
        Me.DataGridView8.AllowUserToOrderColumns = True
        Me.DataGridView8.AllowUserToResizeRows = False
        DataGridViewCellStyle26.NullValue = Nothing
        Me.DataGridView8.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle26
        Me.DataGridView8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.DataGridView8.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCells
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle27.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle27.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle27.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle27.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle27.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView8.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle27
        Me.DataGridView8.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView8.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Description, Me.Groups, Me.Enabled_, Me.Sync, Me.Columns, Me.RegEx_})
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle28.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle28.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle28.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle28.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle28.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView8.DefaultCellStyle = DataGridViewCellStyle28
        Me.DataGridView8.Location = New System.Drawing.Point(617, 25)
        Me.DataGridView8.MultiSelect = False
        Me.DataGridView8.Name = "DataGridView8"
        Me.DataGridView8.ReadOnly = True
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle29.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle29.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle29.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle29.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle29.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView8.RowHeadersDefaultCellStyle = DataGridViewCellStyle29
        Me.DataGridView8.RowHeadersVisible = False
        Me.DataGridView8.RowHeadersWidth = 62
        Me.DataGridView8.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridView8.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView8.Size = New System.Drawing.Size(647, 602)
        Me.DataGridView8.TabIndex = 15
        Me.Description.HeaderText = "Description"
        Me.Description.MinimumWidth = 8
        Me.Description.Name = "Description"
        Me.Description.ReadOnly = True
        Me.Description.Width = 85
        Me.Groups.HeaderText = "Groups"
        Me.Groups.MinimumWidth = 8
        Me.Groups.Name = "Groups"
        Me.Groups.ReadOnly = True
        Me.Groups.Width = 66
        Me.Enabled_.HeaderText = "Enabled"
        Me.Enabled_.MinimumWidth = 8
        Me.Enabled_.Name = "Enabled_"
        Me.Enabled_.ReadOnly = True
        Me.Enabled_.Width = 52
        Me.Sync.HeaderText = "Sync"
        Me.Sync.MinimumWidth = 8
        Me.Sync.Name = "Sync"
        Me.Sync.ReadOnly = True
        Me.Sync.Width = 37
        Me.Columns.HeaderText = "Columns"
        Me.Columns.MinimumWidth = 8
        Me.Columns.Name = "Columns"
        Me.Columns.ReadOnly = True
        Me.Columns.Width = 72
        Me.RegEx_.HeaderText = "Configuration"
        Me.RegEx_.MinimumWidth = 8
        Me.RegEx_.Name = "RegEx_"
        Me.RegEx_.ReadOnly = True
        Me.RegEx_.Width = 64
        Me.TabPage23.Controls.Add(Me.Label106)
        Me.TabPage23.Controls.Add(Me.ComboBox20)
        Me.TabPage23.Controls.Add(Me.TextBox14)
        Me.TabPage23.Controls.Add(Me.GroupBox26)
        Me.TabPage23.Controls.Add(Me.DataGridView6)
        Me.TabPage23.Controls.Add(Me.Label96)
        Me.TabPage23.Controls.Add(Me.Button33)
        Me.TabPage23.Controls.Add(Me.ListBox11)
        Me.TabPage23.Location = New System.Drawing.Point(4, 22)
        Me.TabPage23.Name = "TabPage23"
        Me.TabPage23.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage23.Size = New System.Drawing.Size(1270, 672)
        Me.TabPage23.TabIndex = 1
        Me.TabPage23.Text = "SysLog Content"
        Me.TabPage23.UseVisualStyleBackColor = True
        Me.Label106.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label106.AutoSize = True
        Me.Label106.Location = New System.Drawing.Point(15, 328)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(64, 13)
        Me.Label106.TabIndex = 18
        Me.Label106.Text = "Serverity As"
        Me.ComboBox20.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ComboBox20.FormattingEnabled = True
        Me.ComboBox20.Items.AddRange(New Object() {"Verbose", "Information", "Warning", "Critical", "Exception", "Debug", "All", "All (creation time)"})
        Me.ComboBox20.Location = New System.Drawing.Point(118, 325)
        Me.ComboBox20.Name = "ComboBox20"
        Me.ComboBox20.Size = New System.Drawing.Size(125, 21)
        Me.ComboBox20.TabIndex = 17
        Me.ComboBox20.Text = "Verbose"
        Me.TextBox14.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.TextBox14.Location = New System.Drawing.Point(249, 22)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(971, 24)
        Me.TextBox14.TabIndex = 15
        Me.GroupBox26.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox26.Controls.Add(Me.Button48)
        Me.GroupBox26.Controls.Add(Me.CheckBox17)
        Me.GroupBox26.Controls.Add(Me.Button35)
        Me.GroupBox26.Controls.Add(Me.CheckBox15)
        Me.GroupBox26.Controls.Add(Me.Button34)
        Me.GroupBox26.Controls.Add(Me.Button29)
        Me.GroupBox26.Controls.Add(Me.DataGridView7)
        Me.GroupBox26.Controls.Add(Me.Label98)
        Me.GroupBox26.Controls.Add(Me.TextBox10)
        Me.GroupBox26.Controls.Add(Me.Button28)
        Me.GroupBox26.Controls.Add(Me.Label99)
        Me.GroupBox26.Controls.Add(Me.ComboBox19)
        Me.GroupBox26.Controls.Add(Me.TextBox12)
        Me.GroupBox26.Controls.Add(Me.Label97)
        Me.GroupBox26.Controls.Add(Me.CheckBox14)
        Me.GroupBox26.Location = New System.Drawing.Point(6, 352)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Size = New System.Drawing.Size(1258, 314)
        Me.GroupBox26.TabIndex = 16
        Me.GroupBox26.TabStop = False
        Me.GroupBox26.Text = "Preview"
        Me.Button48.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button48.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button48.ImageKey = "arrow_divide_24.png"
        Me.Button48.ImageList = Me.ImageList_TabIco
        Me.Button48.Location = New System.Drawing.Point(693, 275)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(127, 33)
        Me.Button48.TabIndex = 60
        Me.Button48.Text = "Format"
        Me.Button48.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button48.UseVisualStyleBackColor = True
        Me.CheckBox17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBox17.AutoSize = True
        Me.CheckBox17.Checked = True
        Me.CheckBox17.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox17.Location = New System.Drawing.Point(891, 93)
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Size = New System.Drawing.Size(89, 17)
        Me.CheckBox17.TabIndex = 59
        Me.CheckBox17.Text = "Auto-Format"
        Me.CheckBox17.UseVisualStyleBackColor = True
        Me.Button35.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button35.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button35.ImageKey = "bricks.png"
        Me.Button35.ImageList = Me.ImageList_TabIco
        Me.Button35.Location = New System.Drawing.Point(826, 275)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(127, 33)
        Me.Button35.TabIndex = 58
        Me.Button35.Text = "Pattern"
        Me.Button35.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button35.UseVisualStyleBackColor = True
        Me.CheckBox15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBox15.AutoSize = True
        Me.CheckBox15.Checked = True
        Me.CheckBox15.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox15.Location = New System.Drawing.Point(1043, 93)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(86, 17)
        Me.CheckBox15.TabIndex = 57
        Me.CheckBox15.Text = "Auto-Decode"
        Me.CheckBox15.UseVisualStyleBackColor = True
        Me.Button34.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button34.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button34.ImageKey = "arrow_divide_24.png"
        Me.Button34.ImageList = Me.ImageList_TabIco
        Me.Button34.Location = New System.Drawing.Point(560, 275)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(127, 33)
        Me.Button34.TabIndex = 56
        Me.Button34.Text = "Decode"
        Me.Button34.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button34.UseVisualStyleBackColor = True
        Me.Button29.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button29.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button29.ImageKey = "Bt8.png"
        Me.Button29.ImageList = Me.ImageList_TabIco
        Me.Button29.Location = New System.Drawing.Point(1125, 275)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(127, 33)
        Me.Button29.TabIndex = 55
        Me.Button29.Text = "Reload"
        Me.Button29.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button29.UseVisualStyleBackColor = True
        Me.DataGridView7.AllowUserToAddRows = False
        Me.DataGridView7.AllowUserToDeleteRows = False
        Me.DataGridView7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DataGridView7.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle30.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle30.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle30.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle30.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle30.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView7.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle30
        Me.DataGridView7.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView7.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Name_, Me.Value})
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle31.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle31.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle31.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle31.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle31.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView7.DefaultCellStyle = DataGridViewCellStyle31
        Me.DataGridView7.Location = New System.Drawing.Point(9, 19)
        Me.DataGridView7.MultiSelect = False
        Me.DataGridView7.Name = "DataGridView7"
        Me.DataGridView7.RowHeadersVisible = False
        Me.DataGridView7.RowHeadersWidth = 62
        Me.DataGridView7.Size = New System.Drawing.Size(409, 289)
        Me.DataGridView7.TabIndex = 10
        Me.Name_.FillWeight = 101.5228!
        Me.Name_.HeaderText = "Name"
        Me.Name_.MinimumWidth = 8
        Me.Name_.Name = "Name_"
        Me.Value.FillWeight = 98.47716!
        Me.Value.HeaderText = "Value"
        Me.Value.MinimumWidth = 8
        Me.Value.Name = "Value"
        Me.Value.ReadOnly = True
        Me.Label98.AutoSize = True
        Me.Label98.Location = New System.Drawing.Point(424, 125)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(42, 13)
        Me.Label98.TabIndex = 54
        Me.Label98.Text = "Message"
        Me.TextBox10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox10.Location = New System.Drawing.Point(427, 141)
        Me.TextBox10.Multiline = True
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(825, 128)
        Me.TextBox10.TabIndex = 53
        Me.Button28.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button28.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button28.ImageKey = "page.png"
        Me.Button28.ImageList = Me.ImageList_TabIco
        Me.Button28.Location = New System.Drawing.Point(427, 275)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(127, 33)
        Me.Button28.TabIndex = 8
        Me.Button28.Text = "Details"
        Me.Button28.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.Button28, "Show content details")
        Me.Button28.UseVisualStyleBackColor = True
        Me.Label99.AutoSize = True
        Me.Label99.Location = New System.Drawing.Point(424, 73)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(100, 13)
        Me.Label99.TabIndex = 52
        Me.Label99.Text = "Preview Encoding"
        Me.ComboBox19.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox19.FormattingEnabled = True
        Me.ComboBox19.Location = New System.Drawing.Point(427, 89)
        Me.ComboBox19.Name = "ComboBox19"
        Me.ComboBox19.Size = New System.Drawing.Size(269, 21)
        Me.ComboBox19.TabIndex = 51
        Me.TextBox12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox12.Location = New System.Drawing.Point(427, 40)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(825, 20)
        Me.TextBox12.TabIndex = 39
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(424, 24)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(88, 13)
        Me.Label97.TabIndex = 41
        Me.Label97.Text = "Message Values"
        Me.CheckBox14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBox14.AutoSize = True
        Me.CheckBox14.Checked = True
        Me.CheckBox14.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox14.Location = New System.Drawing.Point(1183, 93)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(65, 17)
        Me.CheckBox14.TabIndex = 42
        Me.CheckBox14.Text = "Enabled"
        Me.CheckBox14.UseVisualStyleBackColor = True
        Me.DataGridView6.AllowUserToAddRows = False
        Me.DataGridView6.AllowUserToDeleteRows = False
        Me.DataGridView6.AllowUserToOrderColumns = True
        Me.DataGridView6.AllowUserToResizeRows = False
        DataGridViewCellStyle32.NullValue = Nothing
        Me.DataGridView6.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle32
        Me.DataGridView6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.DataGridView6.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCells
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle33.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle33.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle33.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle33.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle33.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView6.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle33
        Me.DataGridView6.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView6.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SyslogMessage, Me.SyslogDate})
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle34.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle34.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle34.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle34.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle34.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView6.DefaultCellStyle = DataGridViewCellStyle34
        Me.DataGridView6.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnKeystroke
        Me.DataGridView6.Location = New System.Drawing.Point(249, 57)
        Me.DataGridView6.MultiSelect = False
        Me.DataGridView6.Name = "DataGridView6"
        Me.DataGridView6.ReadOnly = True
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle35.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle35.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle35.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle35.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle35.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView6.RowHeadersDefaultCellStyle = DataGridViewCellStyle35
        Me.DataGridView6.RowHeadersVisible = False
        Me.DataGridView6.RowHeadersWidth = 62
        Me.DataGridView6.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView6.Size = New System.Drawing.Size(1015, 289)
        Me.DataGridView6.TabIndex = 15
        Me.SyslogMessage.FillWeight = 98.47716!
        Me.SyslogMessage.HeaderText = "SyslogMessage"
        Me.SyslogMessage.MaxInputLength = 320767
        Me.SyslogMessage.MinimumWidth = 8
        Me.SyslogMessage.Name = "SyslogMessage"
        Me.SyslogMessage.ReadOnly = True
        Me.SyslogMessage.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SyslogMessage.Width = 119
        Me.SyslogDate.FillWeight = 101.5228!
        Me.SyslogDate.HeaderText = "SyslogDate"
        Me.SyslogDate.MinimumWidth = 8
        Me.SyslogDate.Name = "SyslogDate"
        Me.SyslogDate.ReadOnly = True
        Me.SyslogDate.Width = 94
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(12, 6)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(34, 13)
        Me.Label96.TabIndex = 5
        Me.Label96.Text = "Sinks"
        Me.Button33.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button33.ImageKey = "table_refresh.png"
        Me.Button33.ImageList = Me.ImageList_TabIco
        Me.Button33.Location = New System.Drawing.Point(1226, 22)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(38, 33)
        Me.Button33.TabIndex = 14
        Me.ToolTip1.SetToolTip(Me.Button33, "Clear table Eventslogs")
        Me.Button33.UseVisualStyleBackColor = True
        Me.ListBox11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ListBox11.FormattingEnabled = True
        Me.ListBox11.Location = New System.Drawing.Point(15, 22)
        Me.ListBox11.Name = "ListBox11"
        Me.ListBox11.Size = New System.Drawing.Size(228, 277)
        Me.ListBox11.TabIndex = 0
        Me.TabPage27.Controls.Add(Me.SplitContainer8)
        Me.TabPage27.ImageKey = "wifi_stream_24.png"
        Me.TabPage27.Location = New System.Drawing.Point(4, 31)
        Me.TabPage27.Name = "TabPage27"
        Me.TabPage27.Size = New System.Drawing.Size(1336, 730)
        Me.TabPage27.TabIndex = 16
        Me.TabPage27.Text = "SNMP"
        Me.TabPage27.UseVisualStyleBackColor = True
        Me.SplitContainer8.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainer8.Location = New System.Drawing.Point(3, 3)
        Me.SplitContainer8.Name = "SplitContainer8"
        Me.SplitContainer8.Panel1.Controls.Add(Me.Button43)
        Me.SplitContainer8.Panel1.Controls.Add(Me.Label128)
        Me.SplitContainer8.Panel1.Controls.Add(Me.ListView2)
        Me.SplitContainer8.Panel2.Controls.Add(Me.FlowLayoutPanel1)
        Me.SplitContainer8.Size = New System.Drawing.Size(1330, 724)
        Me.SplitContainer8.SplitterDistance = 291
        Me.SplitContainer8.TabIndex = 21
        Me.Button43.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button43.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button43.ImageKey = "data_refresh_24.png"
        Me.Button43.ImageList = Me.ImageList_TabIco
        Me.Button43.Location = New System.Drawing.Point(3, 683)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(285, 41)
        Me.Button43.TabIndex = 22
        Me.Button43.Text = "Show entire Mib Table"
        Me.Button43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button43.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button43.UseVisualStyleBackColor = True
        Me.Label128.AutoSize = True
        Me.Label128.Location = New System.Drawing.Point(3, 6)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(65, 13)
        Me.Label128.TabIndex = 21
        Me.Label128.Text = "Mibs Request"
        Me.ListView2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ListView2.ContextMenuStrip = Me.ContextMenuStrip3
        Me.ListView2.HideSelection = False
        Me.ListView2.Location = New System.Drawing.Point(3, 22)
        Me.ListView2.MultiSelect = False
        Me.ListView2.Name = "ListView2"
        Me.ListView2.Size = New System.Drawing.Size(285, 655)
        Me.ListView2.SmallImageList = Me.ImageListSNMP
        Me.ListView2.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.ListView2.StateImageList = Me.ImageListSNMP
        Me.ListView2.TabIndex = 20
        Me.ListView2.UseCompatibleStateImageBehavior = False
        Me.ListView2.View = System.Windows.Forms.View.List
        Me.ContextMenuStrip3.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.ContextMenuStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DeleteToolStripMenuItem1})
        Me.ContextMenuStrip3.Name = "ContextMenuStrip3"
        Me.ContextMenuStrip3.Size = New System.Drawing.Size(108, 26)
        Me.DeleteToolStripMenuItem1.Name = "DeleteToolStripMenuItem1"
        Me.DeleteToolStripMenuItem1.Size = New System.Drawing.Size(107, 22)
        Me.DeleteToolStripMenuItem1.Text = "Delete"
        Me.ImageListSNMP.ImageStream = CType(resources.GetObject("ImageListSNMP.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListSNMP.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListSNMP.Images.SetKeyName(0, "page_red.png")
        Me.ImageListSNMP.Images.SetKeyName(1, "page_attach.png")
        Me.ImageListSNMP.Images.SetKeyName(2, "pcI.png")
        Me.ImageListSNMP.Images.SetKeyName(3, "folder_star.png")
        Me.ImageListSNMP.Images.SetKeyName(4, "page_white_text.png")
        Me.ImageListSNMP.Images.SetKeyName(5, "page_gear.png")
        Me.ImageListSNMP.Images.SetKeyName(6, "book.png")
        Me.ImageListSNMP.Images.SetKeyName(7, "folder_page_white.png")
        Me.ImageListSNMP.Images.SetKeyName(8, "folder.png")
        Me.ImageListSNMP.Images.SetKeyName(9, "folder_table.png")
        Me.ImageListSNMP.Images.SetKeyName(10, "cross.png")
        Me.ImageListSNMP.Images.SetKeyName(11, "sql_co2.png")
        Me.ImageListSNMP.Images.SetKeyName(12, "sql_co1.png")
        Me.ImageListSNMP.Images.SetKeyName(13, "page_white_put.png")
        Me.FlowLayoutPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.FlowLayoutPanel1.AutoScroll = True
        Me.FlowLayoutPanel1.Controls.Add(Me.GroupBox30)
        Me.FlowLayoutPanel1.Controls.Add(Me.GroupBoxProcessorSNMP)
        Me.FlowLayoutPanel1.Controls.Add(Me.GroupBoxMemorySNMP)
        Me.FlowLayoutPanel1.Controls.Add(Me.GroupBoxStorageSNMP)
        Me.FlowLayoutPanel1.Controls.Add(Me.GroupBoxNetworkSNMP)
        Me.FlowLayoutPanel1.Controls.Add(Me.GroupBoxFanSNMP)
        Me.FlowLayoutPanel1.Controls.Add(Me.GroupBoxPrinterSuppliesSNMP)
        Me.FlowLayoutPanel1.Controls.Add(Me.GroupBoxTemperatureSNMP)
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(3, 3)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(1029, 709)
        Me.FlowLayoutPanel1.TabIndex = 2
        Me.GroupBox30.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox30.Controls.Add(Me.Button50)
        Me.GroupBox30.Controls.Add(Me.Label143)
        Me.GroupBox30.Controls.Add(Me.Label144)
        Me.GroupBox30.Controls.Add(Me.Label141)
        Me.GroupBox30.Controls.Add(Me.Label142)
        Me.GroupBox30.Controls.Add(Me.Label135)
        Me.GroupBox30.Controls.Add(Me.Label136)
        Me.GroupBox30.Controls.Add(Me.Label137)
        Me.GroupBox30.Controls.Add(Me.Label138)
        Me.GroupBox30.Controls.Add(Me.Label139)
        Me.GroupBox30.Controls.Add(Me.Label140)
        Me.GroupBox30.Controls.Add(Me.Label133)
        Me.GroupBox30.Controls.Add(Me.Label134)
        Me.GroupBox30.Controls.Add(Me.Label131)
        Me.GroupBox30.Controls.Add(Me.Label132)
        Me.GroupBox30.Controls.Add(Me.Label130)
        Me.GroupBox30.Controls.Add(Me.Label129)
        Me.GroupBox30.Controls.Add(Me.ComboBox33)
        Me.GroupBox30.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.Size = New System.Drawing.Size(1003, 160)
        Me.GroupBox30.TabIndex = 11
        Me.GroupBox30.TabStop = False
        Me.GroupBox30.Text = "Host OS"
        Me.Button50.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button50.Enabled = False
        Me.Button50.ImageKey = "ProfilesOk_RO.png"
        Me.Button50.ImageList = Me.ImageList_TabIco
        Me.Button50.Location = New System.Drawing.Point(963, 8)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(37, 37)
        Me.Button50.TabIndex = 16
        Me.Button50.UseVisualStyleBackColor = True
        Me.Label143.AutoSize = True
        Me.Label143.Location = New System.Drawing.Point(467, 127)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(10, 13)
        Me.Label143.TabIndex = 15
        Me.Label143.Text = ":"
        Me.Label144.AutoSize = True
        Me.Label144.Location = New System.Drawing.Point(387, 127)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(20, 13)
        Me.Label144.TabIndex = 14
        Me.Label144.Text = "SN"
        Me.Label141.AutoSize = True
        Me.Label141.Location = New System.Drawing.Point(110, 127)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(10, 13)
        Me.Label141.TabIndex = 13
        Me.Label141.Text = ":"
        Me.Label142.AutoSize = True
        Me.Label142.Location = New System.Drawing.Point(30, 127)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(43, 13)
        Me.Label142.TabIndex = 12
        Me.Label142.Text = "SMB..."
        Me.Label135.AutoSize = True
        Me.Label135.Location = New System.Drawing.Point(467, 95)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(10, 13)
        Me.Label135.TabIndex = 11
        Me.Label135.Text = ":"
        Me.Label136.AutoSize = True
        Me.Label136.Location = New System.Drawing.Point(387, 95)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(47, 13)
        Me.Label136.TabIndex = 10
        Me.Label136.Text = "ARPtbl..."
        Me.Label137.AutoSize = True
        Me.Label137.Location = New System.Drawing.Point(467, 61)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(10, 13)
        Me.Label137.TabIndex = 9
        Me.Label137.Text = ":"
        Me.Label138.AutoSize = True
        Me.Label138.Location = New System.Drawing.Point(387, 61)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(51, 13)
        Me.Label138.TabIndex = 8
        Me.Label138.Text = "VMAPIv2"
        Me.Label139.AutoSize = True
        Me.Label139.Location = New System.Drawing.Point(467, 30)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(10, 13)
        Me.Label139.TabIndex = 7
        Me.Label139.Text = ":"
        Me.Label140.AutoSize = True
        Me.Label140.Location = New System.Drawing.Point(387, 30)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(63, 13)
        Me.Label140.TabIndex = 6
        Me.Label140.Text = "Description"
        Me.Label133.AutoSize = True
        Me.Label133.Location = New System.Drawing.Point(110, 95)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(10, 13)
        Me.Label133.TabIndex = 5
        Me.Label133.Text = ":"
        Me.Label134.AutoSize = True
        Me.Label134.Location = New System.Drawing.Point(30, 95)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(34, 13)
        Me.Label134.TabIndex = 4
        Me.Label134.Text = "OSF..."
        Me.Label131.AutoSize = True
        Me.Label131.Location = New System.Drawing.Point(110, 61)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(10, 13)
        Me.Label131.TabIndex = 3
        Me.Label131.Text = ":"
        Me.Label132.AutoSize = True
        Me.Label132.Location = New System.Drawing.Point(30, 61)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(44, 13)
        Me.Label132.TabIndex = 2
        Me.Label132.Text = "OS Install"
        Me.Label130.AutoSize = True
        Me.Label130.Location = New System.Drawing.Point(110, 30)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(10, 13)
        Me.Label130.TabIndex = 1
        Me.Label130.Text = ":"
        Me.Label129.AutoSize = True
        Me.Label129.Location = New System.Drawing.Point(30, 30)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(38, 13)
        Me.Label129.TabIndex = 0
        Me.Label129.Text = "OSName"
        Me.ComboBox33.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox33.FormattingEnabled = True
        Me.ComboBox33.Items.AddRange(New Object() {"notSet", "licensing", "startup", "running", "blackout", "quiescing", "resetting", "paused", "suspended", "shuttingDown", "shutdown", "dumping"})
        Me.ComboBox33.Location = New System.Drawing.Point(109, 92)
        Me.ComboBox33.Name = "ComboBox33"
        Me.ComboBox33.Size = New System.Drawing.Size(176, 21)
        Me.ComboBox33.TabIndex = 18
        Me.ComboBox33.Visible = False
        Me.GroupBoxProcessorSNMP.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxProcessorSNMP.Controls.Add(Me.DatagridviewProcessorSNMP)
        Me.GroupBoxProcessorSNMP.Location = New System.Drawing.Point(3, 169)
        Me.GroupBoxProcessorSNMP.Name = "GroupBoxProcessorSNMP"
        Me.GroupBoxProcessorSNMP.Size = New System.Drawing.Size(1003, 160)
        Me.GroupBoxProcessorSNMP.TabIndex = 12
        Me.GroupBoxProcessorSNMP.TabStop = False
        Me.GroupBoxProcessorSNMP.Text = "Processor"
        Me.DatagridviewProcessorSNMP.AllowUserToAddRows = False
        Me.DatagridviewProcessorSNMP.AllowUserToDeleteRows = False
        Me.DatagridviewProcessorSNMP.AllowUserToResizeRows = False
        Me.DatagridviewProcessorSNMP.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DatagridviewProcessorSNMP.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle36.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle36.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle36.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle36.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle36.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DatagridviewProcessorSNMP.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle36
        Me.DatagridviewProcessorSNMP.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DatagridviewProcessorSNMP.Location = New System.Drawing.Point(6, 19)
        Me.DatagridviewProcessorSNMP.MultiSelect = False
        Me.DatagridviewProcessorSNMP.Name = "DatagridviewProcessorSNMP"
        Me.DatagridviewProcessorSNMP.ReadOnly = True
        Me.DatagridviewProcessorSNMP.RowHeadersVisible = False
        Me.DatagridviewProcessorSNMP.RowHeadersWidth = 62
        Me.DatagridviewProcessorSNMP.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DatagridviewProcessorSNMP.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DatagridviewProcessorSNMP.Size = New System.Drawing.Size(991, 135)
        Me.DatagridviewProcessorSNMP.TabIndex = 0
        Me.GroupBoxMemorySNMP.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxMemorySNMP.Controls.Add(Me.DatagridviewMemorySNMP)
        Me.GroupBoxMemorySNMP.Location = New System.Drawing.Point(3, 335)
        Me.GroupBoxMemorySNMP.Name = "GroupBoxMemorySNMP"
        Me.GroupBoxMemorySNMP.Size = New System.Drawing.Size(1003, 160)
        Me.GroupBoxMemorySNMP.TabIndex = 13
        Me.GroupBoxMemorySNMP.TabStop = False
        Me.GroupBoxMemorySNMP.Text = "Memory"
        Me.DatagridviewMemorySNMP.AllowUserToAddRows = False
        Me.DatagridviewMemorySNMP.AllowUserToDeleteRows = False
        Me.DatagridviewMemorySNMP.AllowUserToResizeRows = False
        Me.DatagridviewMemorySNMP.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DatagridviewMemorySNMP.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle37.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle37.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle37.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle37.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle37.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DatagridviewMemorySNMP.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle37
        Me.DatagridviewMemorySNMP.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DatagridviewMemorySNMP.Location = New System.Drawing.Point(6, 13)
        Me.DatagridviewMemorySNMP.MultiSelect = False
        Me.DatagridviewMemorySNMP.Name = "DatagridviewMemorySNMP"
        Me.DatagridviewMemorySNMP.ReadOnly = True
        Me.DatagridviewMemorySNMP.RowHeadersVisible = False
        Me.DatagridviewMemorySNMP.RowHeadersWidth = 62
        Me.DatagridviewMemorySNMP.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DatagridviewMemorySNMP.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DatagridviewMemorySNMP.Size = New System.Drawing.Size(991, 135)
        Me.DatagridviewMemorySNMP.TabIndex = 1
        Me.GroupBoxStorageSNMP.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxStorageSNMP.Controls.Add(Me.DatagridviewStorageSNMP)
        Me.GroupBoxStorageSNMP.Location = New System.Drawing.Point(3, 501)
        Me.GroupBoxStorageSNMP.Name = "GroupBoxStorageSNMP"
        Me.GroupBoxStorageSNMP.Size = New System.Drawing.Size(1003, 160)
        Me.GroupBoxStorageSNMP.TabIndex = 14
        Me.GroupBoxStorageSNMP.TabStop = False
        Me.GroupBoxStorageSNMP.Text = "Storage Space"
        Me.DatagridviewStorageSNMP.AllowUserToAddRows = False
        Me.DatagridviewStorageSNMP.AllowUserToDeleteRows = False
        Me.DatagridviewStorageSNMP.AllowUserToResizeRows = False
        Me.DatagridviewStorageSNMP.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DatagridviewStorageSNMP.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle38.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle38.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle38.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle38.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle38.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DatagridviewStorageSNMP.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle38
        Me.DatagridviewStorageSNMP.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DatagridviewStorageSNMP.Location = New System.Drawing.Point(6, 13)
        Me.DatagridviewStorageSNMP.MultiSelect = False
        Me.DatagridviewStorageSNMP.Name = "DatagridviewStorageSNMP"
        Me.DatagridviewStorageSNMP.ReadOnly = True
        Me.DatagridviewStorageSNMP.RowHeadersVisible = False
        Me.DatagridviewStorageSNMP.RowHeadersWidth = 62
        Me.DatagridviewStorageSNMP.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DatagridviewStorageSNMP.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DatagridviewStorageSNMP.Size = New System.Drawing.Size(991, 135)
        Me.DatagridviewStorageSNMP.TabIndex = 1
        Me.GroupBoxNetworkSNMP.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxNetworkSNMP.Controls.Add(Me.DatagridviewNetworkSNMP)
        Me.GroupBoxNetworkSNMP.Location = New System.Drawing.Point(3, 667)
        Me.GroupBoxNetworkSNMP.Name = "GroupBoxNetworkSNMP"
        Me.GroupBoxNetworkSNMP.Size = New System.Drawing.Size(1003, 160)
        Me.GroupBoxNetworkSNMP.TabIndex = 15
        Me.GroupBoxNetworkSNMP.TabStop = False
        Me.GroupBoxNetworkSNMP.Text = "Network"
        Me.DatagridviewNetworkSNMP.AllowUserToAddRows = False
        Me.DatagridviewNetworkSNMP.AllowUserToDeleteRows = False
        Me.DatagridviewNetworkSNMP.AllowUserToResizeRows = False
        Me.DatagridviewNetworkSNMP.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DatagridviewNetworkSNMP.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle39.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle39.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle39.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle39.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle39.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DatagridviewNetworkSNMP.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle39
        Me.DatagridviewNetworkSNMP.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    End Sub

End Class
