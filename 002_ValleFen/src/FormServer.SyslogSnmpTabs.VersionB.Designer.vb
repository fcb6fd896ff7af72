Partial Class FormServer
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormServer))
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
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle45 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ListBox12.TabIndex = 16
        Me.DataGridView8.AllowUserToAddRows = False
        Me.DataGridView8.AllowUserToOrderColumns = True
        Me.DataGridView8.AllowUserToResizeRows = False
        DataGridViewCellStyle29.NullValue = Nothing
        Me.DataGridView8.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle29
        Me.DataGridView8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.DataGridView8.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCells
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle30.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle30.Font = New System.Drawing.Font(AppText.Literals.FontName(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle30.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle30.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle30.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle30.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView8.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle30
        Me.DataGridView8.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView8.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Description, Me.Groups, Me.Enabled_, Me.Sync, Me.Columns, Me.RegEx_})
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle31.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle31.Font = New System.Drawing.Font(AppText.Literals.FontName(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle31.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle31.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle31.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle31.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView8.DefaultCellStyle = DataGridViewCellStyle31
        Me.DataGridView8.Location = New System.Drawing.Point(617, 25)
        Me.DataGridView8.MultiSelect = False
        Me.DataGridView8.Name = AppText.Literals.DataGridView8Name()
        Me.DataGridView8.ReadOnly = True
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle32.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle32.Font = New System.Drawing.Font(AppText.Literals.FontName(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle32.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle32.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle32.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle32.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView8.RowHeadersDefaultCellStyle = DataGridViewCellStyle32
        Me.DataGridView8.RowHeadersVisible = False
        Me.DataGridView8.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridView8.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView8.Size = New System.Drawing.Size(647, 602)
        Me.DataGridView8.TabIndex = 15
        '
        'Description
        '
        Me.Description.HeaderText = AppText.Literals.DescriptionColumnText()
        Me.Description.Name = AppText.Literals.DescriptionColumnText()
        Me.Description.ReadOnly = True
        Me.Description.Width = 85
        '
        'Groups
        '
        Me.Groups.HeaderText = AppText.Literals.GroupsColumnText()
        Me.Groups.Name = AppText.Literals.GroupsColumnText()
        Me.Groups.ReadOnly = True
        Me.Groups.Width = 66
        '
        'Enabled_
        '
        Me.Enabled_.HeaderText = AppText.Literals.EnabledText()
        Me.Enabled_.Name = AppText.Literals.EnabledColumnName()
        Me.Enabled_.ReadOnly = True
        Me.Enabled_.Width = 52
        '
        'Sync
        '
        Me.Sync.HeaderText = AppText.Literals.SyncColumnText()
        Me.Sync.Name = AppText.Literals.SyncColumnText()
        Me.Sync.ReadOnly = True
        Me.Sync.Width = 37
        '
        'Columns
        '
        Me.Columns.HeaderText = AppText.Literals.ColumnsColumnText()
        Me.Columns.Name = AppText.Literals.ColumnsColumnText()
        Me.Columns.ReadOnly = True
        Me.Columns.Width = 72
        '
        'RegEx_
        '
        Me.RegEx_.HeaderText = AppText.Literals.RegExHeaderText()
        Me.RegEx_.Name = AppText.Literals.RegExColumnName()
        Me.RegEx_.ReadOnly = True
        Me.RegEx_.Width = 64
        '
        'TabPage23
        '
        Me.TabPage23.Controls.Add(Me.Label106)
        Me.TabPage23.Controls.Add(Me.ComboBox20)
        Me.TabPage23.Controls.Add(Me.TextBox14)
        Me.TabPage23.Controls.Add(Me.GroupBox26)
        Me.TabPage23.Controls.Add(Me.DataGridView6)
        Me.TabPage23.Controls.Add(Me.Label96)
        Me.TabPage23.Controls.Add(Me.Button33)
        Me.TabPage23.Controls.Add(Me.ListBox11)
        Me.TabPage23.Location = New System.Drawing.Point(4, 22)
        Me.TabPage23.Name = AppText.Literals.TabPage23Name()
        Me.TabPage23.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage23.Size = New System.Drawing.Size(1270, 672)
        Me.TabPage23.TabIndex = 1
        Me.TabPage23.Text = AppText.Literals.TabPage23Text()
        Me.TabPage23.UseVisualStyleBackColor = True
        '
        'Label106
        '
        Me.Label106.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label106.AutoSize = True
        Me.Label106.Location = New System.Drawing.Point(15, 328)
        Me.Label106.Name = AppText.Literals.Label106Name()
        Me.Label106.Size = New System.Drawing.Size(64, 13)
        Me.Label106.TabIndex = 18
        Me.Label106.Text = AppText.Literals.Label106Text()
        '
        'ComboBox20
        '
        Me.ComboBox20.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ComboBox20.FormattingEnabled = True
        Me.ComboBox20.Items.AddRange(New Object() {AppText.Literals.ComboBox20Item1(), AppText.Literals.ComboBox20Item2(), AppText.Literals.ComboBox20Item3(), AppText.Literals.ComboBox20Item4(), AppText.Literals.ComboBox20Item5(), AppText.Literals.ComboBox20Item6(), AppText.Literals.ComboBox20Item7(), AppText.Literals.ComboBox20Item8()})
        Me.ComboBox20.Location = New System.Drawing.Point(118, 325)
        Me.ComboBox20.Name = AppText.Literals.ComboBox20Name()
        Me.ComboBox20.Size = New System.Drawing.Size(125, 21)
        Me.ComboBox20.TabIndex = 17
        Me.ComboBox20.Text = AppText.Literals.ComboBox20Item1()
        '
        'TextBox14
        '
        Me.TextBox14.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox14.Font = New System.Drawing.Font(AppText.Literals.FontName(), 11.25!)
        Me.TextBox14.Location = New System.Drawing.Point(249, 22)
        Me.TextBox14.Name = AppText.Literals.TextBox14Name()
        Me.TextBox14.Size = New System.Drawing.Size(971, 24)
        Me.TextBox14.TabIndex = 15
        '
        'GroupBox26
        '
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
        Me.GroupBox26.Name = AppText.Literals.GroupBox26Name()
        Me.GroupBox26.Size = New System.Drawing.Size(1258, 314)
        Me.GroupBox26.TabIndex = 16
        Me.GroupBox26.TabStop = False
        Me.GroupBox26.Text = AppText.Literals.GroupBox26Text()
        '
        'Button48
        '
        Me.Button48.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button48.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button48.ImageKey = AppText.Literals.Button48ImageKey()
        Me.Button48.ImageList = Me.ImageList_TabIco
        Me.Button48.Location = New System.Drawing.Point(693, 275)
        Me.Button48.Name = AppText.Literals.Button48Name()
        Me.Button48.Size = New System.Drawing.Size(127, 33)
        Me.Button48.TabIndex = 60
        Me.Button48.Text = AppText.Literals.Button48Text()
        Me.Button48.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button48.UseVisualStyleBackColor = True
        '
        'CheckBox17
        '
        Me.CheckBox17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBox17.AutoSize = True
        Me.CheckBox17.Checked = True
        Me.CheckBox17.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox17.Location = New System.Drawing.Point(891, 93)
        Me.CheckBox17.Name = AppText.Literals.CheckBox17Name()
        Me.CheckBox17.Size = New System.Drawing.Size(89, 17)
        Me.CheckBox17.TabIndex = 59
        Me.CheckBox17.Text = AppText.Literals.CheckBox17Text()
        Me.CheckBox17.UseVisualStyleBackColor = True
        '
        'Button35
        '
        Me.Button35.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button35.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button35.ImageKey = AppText.Literals.Button35ImageKey()
        Me.Button35.ImageList = Me.ImageList_TabIco
        Me.Button35.Location = New System.Drawing.Point(826, 275)
        Me.Button35.Name = AppText.Literals.Button35Name()
        Me.Button35.Size = New System.Drawing.Size(127, 33)
        Me.Button35.TabIndex = 58
        Me.Button35.Text = AppText.Literals.Button35Text()
        Me.Button35.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button35.UseVisualStyleBackColor = True
        '
        'CheckBox15
        '
        Me.CheckBox15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBox15.AutoSize = True
        Me.CheckBox15.Checked = True
        Me.CheckBox15.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox15.Location = New System.Drawing.Point(1043, 93)
        Me.CheckBox15.Name = AppText.Literals.CheckBox15Name()
        Me.CheckBox15.Size = New System.Drawing.Size(86, 17)
        Me.CheckBox15.TabIndex = 57
        Me.CheckBox15.Text = AppText.Literals.CheckBox15Text()
        Me.CheckBox15.UseVisualStyleBackColor = True
        '
        'Button34
        '
        Me.Button34.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button34.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button34.ImageKey = AppText.Literals.Button48ImageKey()
        Me.Button34.ImageList = Me.ImageList_TabIco
        Me.Button34.Location = New System.Drawing.Point(560, 275)
        Me.Button34.Name = AppText.Literals.Button34Name()
        Me.Button34.Size = New System.Drawing.Size(127, 33)
        Me.Button34.TabIndex = 56
        Me.Button34.Text = AppText.Literals.Button34Text()
        Me.Button34.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button34.UseVisualStyleBackColor = True
        '
        'Button29
        '
        Me.Button29.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button29.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button29.ImageKey = AppText.Literals.Button29ImageKey()
        Me.Button29.ImageList = Me.ImageList_TabIco
        Me.Button29.Location = New System.Drawing.Point(1125, 275)
        Me.Button29.Name = AppText.Literals.Button29Name()
        Me.Button29.Size = New System.Drawing.Size(127, 33)
        Me.Button29.TabIndex = 55
        Me.Button29.Text = AppText.Literals.Button29Text()
        Me.Button29.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button29.UseVisualStyleBackColor = True
        '
        'DataGridView7
        '
        Me.DataGridView7.AllowUserToAddRows = False
        Me.DataGridView7.AllowUserToDeleteRows = False
        Me.DataGridView7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DataGridView7.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle33.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle33.Font = New System.Drawing.Font(AppText.Literals.FontName(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle33.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle33.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle33.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle33.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView7.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle33
        Me.DataGridView7.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView7.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Name_, Me.Value})
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle34.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle34.Font = New System.Drawing.Font(AppText.Literals.FontName(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle34.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle34.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle34.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle34.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView7.DefaultCellStyle = DataGridViewCellStyle34
        Me.DataGridView7.Location = New System.Drawing.Point(9, 19)
        Me.DataGridView7.MultiSelect = False
        Me.DataGridView7.Name = AppText.Literals.DataGridView7Name()
        Me.DataGridView7.RowHeadersVisible = False
        Me.DataGridView7.Size = New System.Drawing.Size(409, 289)
        Me.DataGridView7.TabIndex = 10
        '
        'Name_
        '
        Me.Name_.FillWeight = 101.5228!
        Me.Name_.HeaderText = AppText.Literals.NameColumnHeaderText()
        Me.Name_.Name = AppText.Literals.NameColumnName()
        '
        'Value
        '
        Me.Value.FillWeight = 98.47716!
        Me.Value.HeaderText = AppText.Literals.ValueColumnText()
        Me.Value.Name = AppText.Literals.ValueColumnText()
        Me.Value.ReadOnly = True
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Location = New System.Drawing.Point(424, 125)
        Me.Label98.Name = AppText.Literals.Label98Name()
        Me.Label98.Size = New System.Drawing.Size(42, 13)
        Me.Label98.TabIndex = 54
        Me.Label98.Text = AppText.Literals.Label98Text()
        '
        'TextBox10
        '
        Me.TextBox10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox10.Font = New System.Drawing.Font(AppText.Literals.FontName(), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox10.Location = New System.Drawing.Point(427, 141)
        Me.TextBox10.Multiline = True
        Me.TextBox10.Name = AppText.Literals.TextBox10Name()
        Me.TextBox10.Size = New System.Drawing.Size(825, 128)
        Me.TextBox10.TabIndex = 53
        '
        'Button28
        '
        Me.Button28.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button28.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button28.ImageKey = AppText.Literals.Button28ImageKey()
        Me.Button28.ImageList = Me.ImageList_TabIco
        Me.Button28.Location = New System.Drawing.Point(427, 275)
        Me.Button28.Name = AppText.Literals.Button28Name()
        Me.Button28.Size = New System.Drawing.Size(127, 33)
        Me.Button28.TabIndex = 8
        Me.Button28.Text = AppText.Literals.Button28Text()
        Me.Button28.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.Button28, AppText.Literals.Button28ToolTip())
        Me.Button28.UseVisualStyleBackColor = True
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Location = New System.Drawing.Point(424, 73)
        Me.Label99.Name = AppText.Literals.Label99Name()
        Me.Label99.Size = New System.Drawing.Size(100, 13)
        Me.Label99.TabIndex = 52
        Me.Label99.Text = AppText.Literals.Label99Text()
        '
        'ComboBox19
        '
        Me.ComboBox19.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox19.FormattingEnabled = True
        Me.ComboBox19.Location = New System.Drawing.Point(427, 89)
        Me.ComboBox19.Name = AppText.Literals.ComboBox19Name()
        Me.ComboBox19.Size = New System.Drawing.Size(269, 21)
        Me.ComboBox19.TabIndex = 51
        '
        'TextBox12
        '
        Me.TextBox12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox12.Location = New System.Drawing.Point(427, 40)
        Me.TextBox12.Name = AppText.Literals.TextBox12Name()
        Me.TextBox12.Size = New System.Drawing.Size(825, 20)
        Me.TextBox12.TabIndex = 39
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(424, 24)
        Me.Label97.Name = AppText.Literals.Label97Name()
        Me.Label97.Size = New System.Drawing.Size(88, 13)
        Me.Label97.TabIndex = 41
        Me.Label97.Text = AppText.Literals.Label97Text()
        '
        'CheckBox14
        '
        Me.CheckBox14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBox14.AutoSize = True
        Me.CheckBox14.Checked = True
        Me.CheckBox14.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox14.Location = New System.Drawing.Point(1183, 93)
        Me.CheckBox14.Name = AppText.Literals.CheckBox14Name()
        Me.CheckBox14.Size = New System.Drawing.Size(65, 17)
        Me.CheckBox14.TabIndex = 42
        Me.CheckBox14.Text = AppText.Literals.EnabledText()
        Me.CheckBox14.UseVisualStyleBackColor = True
        '
        'DataGridView6
        '
        Me.DataGridView6.AllowUserToAddRows = False
        Me.DataGridView6.AllowUserToDeleteRows = False
        Me.DataGridView6.AllowUserToOrderColumns = True
        Me.DataGridView6.AllowUserToResizeRows = False
        DataGridViewCellStyle35.NullValue = Nothing
        Me.DataGridView6.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle35
        Me.DataGridView6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.DataGridView6.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCells
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle36.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle36.Font = New System.Drawing.Font(AppText.Literals.FontName(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle36.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle36.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle36.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle36.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView6.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle36
        Me.DataGridView6.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView6.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SyslogMessage, Me.SyslogDate})
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle37.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle37.Font = New System.Drawing.Font(AppText.Literals.FontName(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle37.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle37.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle37.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle37.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView6.DefaultCellStyle = DataGridViewCellStyle37
        Me.DataGridView6.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnKeystroke
        Me.DataGridView6.Location = New System.Drawing.Point(249, 57)
        Me.DataGridView6.MultiSelect = False
        Me.DataGridView6.Name = AppText.Literals.DataGridView6Name()
        Me.DataGridView6.ReadOnly = True
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle38.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle38.Font = New System.Drawing.Font(AppText.Literals.FontName(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle38.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle38.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle38.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle38.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView6.RowHeadersDefaultCellStyle = DataGridViewCellStyle38
        Me.DataGridView6.RowHeadersVisible = False
        Me.DataGridView6.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView6.Size = New System.Drawing.Size(1015, 289)
        Me.DataGridView6.TabIndex = 15
        '
        'SyslogMessage
        '
        Me.SyslogMessage.FillWeight = 98.47716!
        Me.SyslogMessage.HeaderText = AppText.Literals.SyslogMessageColumnText()
        Me.SyslogMessage.MaxInputLength = 320767
        Me.SyslogMessage.Name = AppText.Literals.SyslogMessageColumnText()
        Me.SyslogMessage.ReadOnly = True
        Me.SyslogMessage.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SyslogMessage.Width = 119
        '
        'SyslogDate
        '
        Me.SyslogDate.FillWeight = 101.5228!
        Me.SyslogDate.HeaderText = AppText.Literals.SyslogDateColumnText()
        Me.SyslogDate.Name = AppText.Literals.SyslogDateColumnText()
        Me.SyslogDate.ReadOnly = True
        Me.SyslogDate.Width = 94
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(12, 6)
        Me.Label96.Name = AppText.Literals.Label96Name()
        Me.Label96.Size = New System.Drawing.Size(34, 13)
        Me.Label96.TabIndex = 5
        Me.Label96.Text = AppText.Literals.Label96Text()
        '
        'Button33
        '
        Me.Button33.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button33.ImageKey = AppText.Literals.Button33ImageKey()
        Me.Button33.ImageList = Me.ImageList_TabIco
        Me.Button33.Location = New System.Drawing.Point(1226, 22)
        Me.Button33.Name = AppText.Literals.Button33Name()
        Me.Button33.Size = New System.Drawing.Size(38, 33)
        Me.Button33.TabIndex = 14
        Me.ToolTip1.SetToolTip(Me.Button33, AppText.Literals.Button33ToolTip())
        Me.Button33.UseVisualStyleBackColor = True
        '
        'ListBox11
        '
        Me.ListBox11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ListBox11.FormattingEnabled = True
        Me.ListBox11.Location = New System.Drawing.Point(15, 22)
        Me.ListBox11.Name = AppText.Literals.ListBox11Name()
        Me.ListBox11.Size = New System.Drawing.Size(228, 277)
        Me.ListBox11.TabIndex = 0
        '
        'TabPage27
        '
        Me.TabPage27.Controls.Add(Me.SplitContainer8)
        Me.TabPage27.ImageKey = AppText.Literals.TabPage27ImageKey()
        Me.TabPage27.Location = New System.Drawing.Point(4, 31)
        Me.TabPage27.Name = AppText.Literals.TabPage27Name()
        Me.TabPage27.Size = New System.Drawing.Size(1336, 730)
        Me.TabPage27.TabIndex = 16
        Me.TabPage27.Text = AppText.Literals.TabPage27Text()
        Me.TabPage27.UseVisualStyleBackColor = True
        '
        'SplitContainer8
        '
        Me.SplitContainer8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer8.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer8.Name = AppText.Literals.SplitContainer8Name()
        '
        'SplitContainer8.Panel1
        '
        Me.SplitContainer8.Panel1.Controls.Add(Me.Button43)
        Me.SplitContainer8.Panel1.Controls.Add(Me.Label128)
        Me.SplitContainer8.Panel1.Controls.Add(Me.ListView2)
        '
        'SplitContainer8.Panel2
        '
        Me.SplitContainer8.Panel2.Controls.Add(Me.FlowLayoutPanel1)
        Me.SplitContainer8.Size = New System.Drawing.Size(1336, 730)
        Me.SplitContainer8.SplitterDistance = 292
        Me.SplitContainer8.TabIndex = 21
        '
        'Button43
        '
        Me.Button43.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button43.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button43.ImageKey = AppText.Literals.Button43ImageKey()
        Me.Button43.ImageList = Me.ImageList_TabIco
        Me.Button43.Location = New System.Drawing.Point(3, 689)
        Me.Button43.Name = AppText.Literals.Button43Name()
        Me.Button43.Size = New System.Drawing.Size(286, 41)
        Me.Button43.TabIndex = 22
        Me.Button43.Text = AppText.Literals.Button43Text()
        Me.Button43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button43.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button43.UseVisualStyleBackColor = True
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Location = New System.Drawing.Point(3, 6)
        Me.Label128.Name = AppText.Literals.Label128Name()
        Me.Label128.Size = New System.Drawing.Size(65, 13)
        Me.Label128.TabIndex = 21
        Me.Label128.Text = AppText.Literals.Label128Text()
        '
        'ListView2
        '
        Me.ListView2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListView2.ContextMenuStrip = Me.ContextMenuStrip3
        Me.ListView2.HideSelection = False
        Me.ListView2.Location = New System.Drawing.Point(3, 22)
        Me.ListView2.MultiSelect = False
        Me.ListView2.Name = AppText.Literals.ListView2Name()
        Me.ListView2.Size = New System.Drawing.Size(286, 661)
        Me.ListView2.SmallImageList = Me.ImageListSNMP
        Me.ListView2.StateImageList = Me.ImageListSNMP
        Me.ListView2.TabIndex = 20
        Me.ListView2.UseCompatibleStateImageBehavior = False
        Me.ListView2.View = System.Windows.Forms.View.List
        '
        'ContextMenuStrip3
        '
        Me.ContextMenuStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DeleteToolStripMenuItem1})
        Me.ContextMenuStrip3.Name = AppText.Literals.ContextMenuStrip3Name()
        Me.ContextMenuStrip3.Size = New System.Drawing.Size(108, 26)
        '
        'DeleteToolStripMenuItem1
        '
        Me.DeleteToolStripMenuItem1.Name = AppText.Literals.DeleteToolStripMenuItem1Name()
        Me.DeleteToolStripMenuItem1.Size = New System.Drawing.Size(107, 22)
        Me.DeleteToolStripMenuItem1.Text = AppText.Literals.DeleteToolStripMenuItem1Text()
        '
        'ImageListSNMP
        '
        Me.ImageListSNMP.ImageStream = CType(resources.GetObject(AppText.Literals.ImageListSNMPStream()), System.Windows.Forms.ImageListStreamer)
        Me.ImageListSNMP.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListSNMP.Images.SetKeyName(0, AppText.Literals.ImageListSNMPKey0())
        Me.ImageListSNMP.Images.SetKeyName(1, AppText.Literals.ImageListSNMPKey1())
        Me.ImageListSNMP.Images.SetKeyName(2, AppText.Literals.ImageListSNMPKey2())
        Me.ImageListSNMP.Images.SetKeyName(3, AppText.Literals.ImageListSNMPKey3())
        Me.ImageListSNMP.Images.SetKeyName(4, AppText.Literals.ImageListSNMPKey4())
        Me.ImageListSNMP.Images.SetKeyName(5, AppText.Literals.ImageListSNMPKey5())
        Me.ImageListSNMP.Images.SetKeyName(6, AppText.Literals.ImageListSNMPKey6())
        Me.ImageListSNMP.Images.SetKeyName(7, AppText.Literals.ImageListSNMPKey7())
        Me.ImageListSNMP.Images.SetKeyName(8, AppText.Literals.ImageListSNMPKey8())
        Me.ImageListSNMP.Images.SetKeyName(9, AppText.Literals.ImageListSNMPKey9())
        Me.ImageListSNMP.Images.SetKeyName(10, AppText.Literals.ImageListSNMPKey10())
        Me.ImageListSNMP.Images.SetKeyName(11, AppText.Literals.ImageListSNMPKey11())
        Me.ImageListSNMP.Images.SetKeyName(12, AppText.Literals.ImageListSNMPKey12())
        Me.ImageListSNMP.Images.SetKeyName(13, AppText.Literals.ImageListSNMPKey13())
        Me.ImageListSNMP.Images.SetKeyName(14, AppText.Literals.ImageListSNMPKey14())
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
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
        Me.FlowLayoutPanel1.Name = AppText.Literals.FlowLayoutPanel1Name()
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(1034, 715)
        Me.FlowLayoutPanel1.TabIndex = 2
        '
        'GroupBox30
        '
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
        Me.GroupBox30.Name = AppText.Literals.GroupBox30Name()
        Me.GroupBox30.Size = New System.Drawing.Size(1008, 160)
        Me.GroupBox30.TabIndex = 11
        Me.GroupBox30.TabStop = False
        Me.GroupBox30.Text = AppText.Literals.GroupBox30Text()
        '
        'Button50
        '
        Me.Button50.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button50.Enabled = False
        Me.Button50.ImageKey = AppText.Literals.Button50ImageKey()
        Me.Button50.ImageList = Me.ImageList_TabIco
        Me.Button50.Location = New System.Drawing.Point(968, 8)
        Me.Button50.Name = AppText.Literals.Button50Name()
        Me.Button50.Size = New System.Drawing.Size(37, 37)
        Me.Button50.TabIndex = 16
        Me.Button50.UseVisualStyleBackColor = True
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.Location = New System.Drawing.Point(467, 127)
        Me.Label143.Name = AppText.Literals.Label143Name()
        Me.Label143.Size = New System.Drawing.Size(10, 13)
        Me.Label143.TabIndex = 15
        Me.Label143.Text = AppText.Literals.ValueLabelText()
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Location = New System.Drawing.Point(387, 127)
        Me.Label144.Name = AppText.Literals.Label144Name()
        Me.Label144.Size = New System.Drawing.Size(20, 13)
        Me.Label144.TabIndex = 14
        Me.Label144.Text = AppText.Literals.Label144Text()
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Location = New System.Drawing.Point(110, 127)
        Me.Label141.Name = AppText.Literals.Label141Name()
        Me.Label141.Size = New System.Drawing.Size(10, 13)
        Me.Label141.TabIndex = 13
        Me.Label141.Text = AppText.Literals.ValueLabelText()
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.Location = New System.Drawing.Point(30, 127)
        Me.Label142.Name = AppText.Literals.Label142Name()
        Me.Label142.Size = New System.Drawing.Size(43, 13)
        Me.Label142.TabIndex = 12
        Me.Label142.Text = AppText.Literals.Label142Text()
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Location = New System.Drawing.Point(467, 95)
        Me.Label135.Name = AppText.Literals.Label135Name()
        Me.Label135.Size = New System.Drawing.Size(10, 13)
        Me.Label135.TabIndex = 11
        Me.Label135.Text = AppText.Literals.ValueLabelText()
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.Location = New System.Drawing.Point(387, 95)
        Me.Label136.Name = AppText.Literals.Label136Name()
        Me.Label136.Size = New System.Drawing.Size(47, 13)
        Me.Label136.TabIndex = 10
        Me.Label136.Text = AppText.Literals.Label136Text()
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.Location = New System.Drawing.Point(467, 61)
        Me.Label137.Name = AppText.Literals.Label137Name()
        Me.Label137.Size = New System.Drawing.Size(10, 13)
        Me.Label137.TabIndex = 9
        Me.Label137.Text = AppText.Literals.ValueLabelText()
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Location = New System.Drawing.Point(387, 61)
        Me.Label138.Name = AppText.Literals.Label138Name()
        Me.Label138.Size = New System.Drawing.Size(51, 13)
        Me.Label138.TabIndex = 8
        Me.Label138.Text = AppText.Literals.Label138Text()
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Location = New System.Drawing.Point(467, 30)
        Me.Label139.Name = AppText.Literals.Label139Name()
        Me.Label139.Size = New System.Drawing.Size(10, 13)
        Me.Label139.TabIndex = 7
        Me.Label139.Text = AppText.Literals.ValueLabelText()
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Location = New System.Drawing.Point(387, 30)
        Me.Label140.Name = AppText.Literals.Label140Name()
        Me.Label140.Size = New System.Drawing.Size(63, 13)
        Me.Label140.TabIndex = 6
        Me.Label140.Text = AppText.Literals.Label140Text()
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Location = New System.Drawing.Point(110, 95)
        Me.Label133.Name = AppText.Literals.Label133Name()
        Me.Label133.Size = New System.Drawing.Size(10, 13)
        Me.Label133.TabIndex = 5
        Me.Label133.Text = AppText.Literals.ValueLabelText()
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Location = New System.Drawing.Point(30, 95)
        Me.Label134.Name = AppText.Literals.Label134Name()
        Me.Label134.Size = New System.Drawing.Size(34, 13)
        Me.Label134.TabIndex = 4
        Me.Label134.Text = AppText.Literals.Label134Text()
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Location = New System.Drawing.Point(110, 61)
        Me.Label131.Name = AppText.Literals.Label131Name()
        Me.Label131.Size = New System.Drawing.Size(10, 13)
        Me.Label131.TabIndex = 3
        Me.Label131.Text = AppText.Literals.ValueLabelText()
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Location = New System.Drawing.Point(30, 61)
        Me.Label132.Name = AppText.Literals.Label132Name()
        Me.Label132.Size = New System.Drawing.Size(44, 13)
        Me.Label132.TabIndex = 2
        Me.Label132.Text = AppText.Literals.Label132Text()
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Location = New System.Drawing.Point(110, 30)
        Me.Label130.Name = AppText.Literals.Label130Name()
        Me.Label130.Size = New System.Drawing.Size(10, 13)
        Me.Label130.TabIndex = 1
        Me.Label130.Text = AppText.Literals.ValueLabelText()
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Location = New System.Drawing.Point(30, 30)
        Me.Label129.Name = AppText.Literals.Label129Name()
        Me.Label129.Size = New System.Drawing.Size(38, 13)
        Me.Label129.TabIndex = 0
        Me.Label129.Text = AppText.Literals.Label129Text()
        '
        'ComboBox33
        '
        Me.ComboBox33.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox33.FormattingEnabled = True
        Me.ComboBox33.Items.AddRange(New Object() {AppText.Literals.ComboBox33Item1(), AppText.Literals.ComboBox33Item2(), AppText.Literals.ComboBox33Item3(), AppText.Literals.ComboBox33Item4(), AppText.Literals.ComboBox33Item5(), AppText.Literals.ComboBox33Item6(), AppText.Literals.ComboBox33Item7(), AppText.Literals.ComboBox33Item8(), AppText.Literals.ComboBox33Item9(), AppText.Literals.ComboBox33Item10(), AppText.Literals.ComboBox33Item11(), AppText.Literals.ComboBox33Item12(), AppText.Literals.ComboBox33Item13(), AppText.Literals.ComboBox33Item14(), AppText.Literals.ComboBox33Item15()})
        Me.ComboBox33.Location = New System.Drawing.Point(109, 92)
        Me.ComboBox33.Name = AppText.Literals.ComboBox33Name()
        Me.ComboBox33.Size = New System.Drawing.Size(176, 21)
        Me.ComboBox33.TabIndex = 18
        Me.ComboBox33.Visible = False
        '
        'GroupBoxProcessorSNMP
        '
        Me.GroupBoxProcessorSNMP.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxProcessorSNMP.Controls.Add(Me.DatagridviewProcessorSNMP)
        Me.GroupBoxProcessorSNMP.Location = New System.Drawing.Point(3, 169)
        Me.GroupBoxProcessorSNMP.Name = AppText.Literals.GroupBoxProcessorSNMPName()
        Me.GroupBoxProcessorSNMP.Size = New System.Drawing.Size(1008, 160)
        Me.GroupBoxProcessorSNMP.TabIndex = 12
        Me.GroupBoxProcessorSNMP.TabStop = False
        Me.GroupBoxProcessorSNMP.Text = AppText.Literals.GroupBoxProcessorSNMPText()
        '
        'DatagridviewProcessorSNMP
        '
        Me.DatagridviewProcessorSNMP.AllowUserToAddRows = False
        Me.DatagridviewProcessorSNMP.AllowUserToDeleteRows = False
        Me.DatagridviewProcessorSNMP.AllowUserToResizeRows = False
        Me.DatagridviewProcessorSNMP.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DatagridviewProcessorSNMP.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle39.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle39.Font = New System.Drawing.Font(AppText.Literals.FontName(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle39.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle39.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle39.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle39.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DatagridviewProcessorSNMP.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle39
        Me.DatagridviewProcessorSNMP.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DatagridviewProcessorSNMP.Location = New System.Drawing.Point(6, 19)
        Me.DatagridviewProcessorSNMP.MultiSelect = False
        Me.DatagridviewProcessorSNMP.Name = AppText.Literals.DatagridviewProcessorSNMPName()
        Me.DatagridviewProcessorSNMP.ReadOnly = True
        Me.DatagridviewProcessorSNMP.RowHeadersVisible = False
        Me.DatagridviewProcessorSNMP.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DatagridviewProcessorSNMP.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DatagridviewProcessorSNMP.Size = New System.Drawing.Size(996, 135)
        Me.DatagridviewProcessorSNMP.TabIndex = 0
        '
        'GroupBoxMemorySNMP
        '
        Me.GroupBoxMemorySNMP.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxMemorySNMP.Controls.Add(Me.DatagridviewMemorySNMP)
        Me.GroupBoxMemorySNMP.Location = New System.Drawing.Point(3, 335)
        Me.GroupBoxMemorySNMP.Name = AppText.Literals.GroupBoxMemorySNMPName()
        Me.GroupBoxMemorySNMP.Size = New System.Drawing.Size(1008, 160)
        Me.GroupBoxMemorySNMP.TabIndex = 13
        Me.GroupBoxMemorySNMP.TabStop = False
        Me.GroupBoxMemorySNMP.Text = AppText.Literals.GroupBoxMemorySNMPText()
        '
        'DatagridviewMemorySNMP
        '
        Me.DatagridviewMemorySNMP.AllowUserToAddRows = False
        Me.DatagridviewMemorySNMP.AllowUserToDeleteRows = False
        Me.DatagridviewMemorySNMP.AllowUserToResizeRows = False
        Me.DatagridviewMemorySNMP.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DatagridviewMemorySNMP.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle40.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle40.Font = New System.Drawing.Font(AppText.Literals.FontName(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle40.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle40.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle40.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle40.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DatagridviewMemorySNMP.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle40
        Me.DatagridviewMemorySNMP.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DatagridviewMemorySNMP.Location = New System.Drawing.Point(6, 13)
        Me.DatagridviewMemorySNMP.MultiSelect = False
        Me.DatagridviewMemorySNMP.Name = AppText.Literals.DatagridviewMemorySNMPName()
        Me.DatagridviewMemorySNMP.ReadOnly = True
        Me.DatagridviewMemorySNMP.RowHeadersVisible = False
        Me.DatagridviewMemorySNMP.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DatagridviewMemorySNMP.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DatagridviewMemorySNMP.Size = New System.Drawing.Size(996, 135)
        Me.DatagridviewMemorySNMP.TabIndex = 1
        '
        'GroupBoxStorageSNMP
        '
        Me.GroupBoxStorageSNMP.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxStorageSNMP.Controls.Add(Me.DatagridviewStorageSNMP)
        Me.GroupBoxStorageSNMP.Location = New System.Drawing.Point(3, 501)
        Me.GroupBoxStorageSNMP.Name = AppText.Literals.GroupBoxStorageSNMPName()
        Me.GroupBoxStorageSNMP.Size = New System.Drawing.Size(1008, 160)
        Me.GroupBoxStorageSNMP.TabIndex = 14
        Me.GroupBoxStorageSNMP.TabStop = False
        Me.GroupBoxStorageSNMP.Text = AppText.Literals.GroupBoxStorageSNMPText()
        '
        'DatagridviewStorageSNMP
        '
        Me.DatagridviewStorageSNMP.AllowUserToAddRows = False
        Me.DatagridviewStorageSNMP.AllowUserToDeleteRows = False
        Me.DatagridviewStorageSNMP.AllowUserToResizeRows = False
        Me.DatagridviewStorageSNMP.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DatagridviewStorageSNMP.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle41.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle41.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle41.Font = New System.Drawing.Font(AppText.Literals.FontName(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle41.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle41.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle41.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle41.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DatagridviewStorageSNMP.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle41
        Me.DatagridviewStorageSNMP.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DatagridviewStorageSNMP.Location = New System.Drawing.Point(6, 13)
        Me.DatagridviewStorageSNMP.MultiSelect = False
        Me.DatagridviewStorageSNMP.Name = AppText.Literals.DatagridviewStorageSNMPName()
        Me.DatagridviewStorageSNMP.ReadOnly = True
        Me.DatagridviewStorageSNMP.RowHeadersVisible = False
        Me.DatagridviewStorageSNMP.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DatagridviewStorageSNMP.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DatagridviewStorageSNMP.Size = New System.Drawing.Size(996, 135)
        Me.DatagridviewStorageSNMP.TabIndex = 1
        '
        'GroupBoxNetworkSNMP
        '
        Me.GroupBoxNetworkSNMP.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxNetworkSNMP.Controls.Add(Me.DatagridviewNetworkSNMP)
        Me.GroupBoxNetworkSNMP.Location = New System.Drawing.Point(3, 667)
        Me.GroupBoxNetworkSNMP.Name = AppText.Literals.GroupBoxNetworkSNMPName()
        Me.GroupBoxNetworkSNMP.Size = New System.Drawing.Size(1008, 160)
        Me.GroupBoxNetworkSNMP.TabIndex = 15
        Me.GroupBoxNetworkSNMP.TabStop = False
        Me.GroupBoxNetworkSNMP.Text = AppText.Literals.GroupBoxNetworkSNMPText()
        '
        'DatagridviewNetworkSNMP
        '
        Me.DatagridviewNetworkSNMP.AllowUserToAddRows = False
        Me.DatagridviewNetworkSNMP.AllowUserToDeleteRows = False
        Me.DatagridviewNetworkSNMP.AllowUserToResizeRows = False
        Me.DatagridviewNetworkSNMP.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DatagridviewNetworkSNMP.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle42.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle42.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle42.Font = New System.Drawing.Font(AppText.Literals.FontName(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle42.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle42.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle42.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle42.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DatagridviewNetworkSNMP.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle42
        Me.DatagridviewNetworkSNMP.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DatagridviewNetworkSNMP.Location = New System.Drawing.Point(6, 13)
        Me.DatagridviewNetworkSNMP.MultiSelect = False
        Me.DatagridviewNetworkSNMP.Name = AppText.Literals.DatagridviewNetworkSNMPName()
        Me.DatagridviewNetworkSNMP.ReadOnly = True
        Me.DatagridviewNetworkSNMP.RowHeadersVisible = False
        Me.DatagridviewNetworkSNMP.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DatagridviewNetworkSNMP.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DatagridviewNetworkSNMP.Size = New System.Drawing.Size(996, 135)
        Me.DatagridviewNetworkSNMP.TabIndex = 1
        '
        'GroupBoxFanSNMP
        '
        Me.GroupBoxFanSNMP.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxFanSNMP.Controls.Add(Me.DatagridviewFanSNMP)
        Me.GroupBoxFanSNMP.Location = New System.Drawing.Point(3, 833)
        Me.GroupBoxFanSNMP.Name = AppText.Literals.GroupBoxFanSNMPName()
        Me.GroupBoxFanSNMP.Size = New System.Drawing.Size(1008, 160)
        Me.GroupBoxFanSNMP.TabIndex = 16
        Me.GroupBoxFanSNMP.TabStop = False
        Me.GroupBoxFanSNMP.Text = AppText.Literals.GroupBoxFanSNMPText()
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
        DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle43.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle43.Font = New System.Drawing.Font(AppText.Literals.FontName(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle43.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle43.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle43.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle43.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DatagridviewFanSNMP.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle43
        Me.DatagridviewFanSNMP.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DatagridviewFanSNMP.Location = New System.Drawing.Point(6, 13)
        Me.DatagridviewFanSNMP.MultiSelect = False
        Me.DatagridviewFanSNMP.Name = AppText.Literals.DatagridviewFanSNMPName()
        Me.DatagridviewFanSNMP.ReadOnly = True
        Me.DatagridviewFanSNMP.RowHeadersVisible = False
        Me.DatagridviewFanSNMP.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DatagridviewFanSNMP.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DatagridviewFanSNMP.Size = New System.Drawing.Size(996, 135)
        Me.DatagridviewFanSNMP.TabIndex = 1
        '
        'GroupBoxPrinterSuppliesSNMP
        '
        Me.GroupBoxPrinterSuppliesSNMP.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxPrinterSuppliesSNMP.Controls.Add(Me.DatagridviewPrinterSNMP)
        Me.GroupBoxPrinterSuppliesSNMP.Location = New System.Drawing.Point(3, 999)
        Me.GroupBoxPrinterSuppliesSNMP.Name = AppText.Literals.GroupBoxPrinterSuppliesSNMPName()
        Me.GroupBoxPrinterSuppliesSNMP.Size = New System.Drawing.Size(1008, 160)
        Me.GroupBoxPrinterSuppliesSNMP.TabIndex = 17
        Me.GroupBoxPrinterSuppliesSNMP.TabStop = False
        Me.GroupBoxPrinterSuppliesSNMP.Text = AppText.Literals.GroupBoxPrinterSuppliesSNMPText()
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
        DataGridViewCellStyle44.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle44.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle44.Font = New System.Drawing.Font(AppText.Literals.FontName(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle44.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle44.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle44.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle44.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DatagridviewPrinterSNMP.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle44
        Me.DatagridviewPrinterSNMP.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DatagridviewPrinterSNMP.Location = New System.Drawing.Point(6, 13)
        Me.DatagridviewPrinterSNMP.MultiSelect = False
        Me.DatagridviewPrinterSNMP.Name = AppText.Literals.DatagridviewPrinterSNMPName()
        Me.DatagridviewPrinterSNMP.ReadOnly = True
        Me.DatagridviewPrinterSNMP.RowHeadersVisible = False
        Me.DatagridviewPrinterSNMP.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DatagridviewPrinterSNMP.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DatagridviewPrinterSNMP.Size = New System.Drawing.Size(996, 135)
        Me.DatagridviewPrinterSNMP.TabIndex = 1
        '
        'GroupBoxTemperatureSNMP
        '
        Me.GroupBoxTemperatureSNMP.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxTemperatureSNMP.Controls.Add(Me.DatagridviewTemperatureSNMP)
        Me.GroupBoxTemperatureSNMP.Location = New System.Drawing.Point(3, 1165)
        Me.GroupBoxTemperatureSNMP.Name = AppText.Literals.GroupBoxTemperatureSNMPName()
        Me.GroupBoxTemperatureSNMP.Size = New System.Drawing.Size(1008, 160)
        Me.GroupBoxTemperatureSNMP.TabIndex = 18
        Me.GroupBoxTemperatureSNMP.TabStop = False
        Me.GroupBoxTemperatureSNMP.Text = AppText.Literals.GroupBoxTemperatureSNMPText()
        '
        'DatagridviewTemperatureSNMP
        '
        Me.DatagridviewTemperatureSNMP.AllowUserToAddRows = False
        Me.DatagridviewTemperatureSNMP.AllowUserToDeleteRows = False
        Me.DatagridviewTemperatureSNMP.AllowUserToResizeRows = False
        Me.DatagridviewTemperatureSNMP.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DatagridviewTemperatureSNMP.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle45.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle45.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle45.Font = New System.Drawing.Font(AppText.Literals.FontName(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle45.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle45.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle45.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle45.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DatagridviewTemperatureSNMP.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle45
        Me.DatagridviewTemperatureSNMP.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DatagridviewTemperatureSNMP.Location = New System.Drawing.Point(6, 13)
        Me.DatagridviewTemperatureSNMP.MultiSelect = False
        Me.DatagridviewTemperatureSNMP.Name = AppText.Literals.DatagridviewTemperatureSNMPName()
        Me.DatagridviewTemperatureSNMP.ReadOnly = True
        Me.DatagridviewTemperatureSNMP.RowHeadersVisible = False
        Me.DatagridviewTemperatureSNMP.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DatagridviewTemperatureSNMP.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DatagridviewTemperatureSNMP.Size = New System.Drawing.Size(996, 135)
        Me.DatagridviewTemperatureSNMP.TabIndex = 1
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.GroupBox27)
        Me.TabPage10.Controls.Add(Me.GroupBox20)
        Me.TabPage10.Controls.Add(Me.GroupBox18)
        Me.TabPage10.Controls.Add(Me.TabControl2)
        Me.TabPage10.Controls.Add(Me.GroupBox11)
        Me.TabPage10.Controls.Add(Me.GroupBox7)
        Me.TabPage10.Controls.Add(Me.GroupBox5)
        Me.TabPage10.Controls.Add(Me.GroupBox3)
        Me.TabPage10.ImageKey = AppText.Literals.Button43ImageKey()
        Me.TabPage10.Location = New System.Drawing.Point(4, 31)
        Me.TabPage10.Name = AppText.Literals.TabPage10Name()
        Me.TabPage10.Size = New System.Drawing.Size(1336, 730)
        Me.TabPage10.TabIndex = 9
        Me.TabPage10.Text = AppText.Literals.TabPage10Text()
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'GroupBox27
        '
        Me.GroupBox27.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox27.Controls.Add(Me.ListBox15)
        Me.GroupBox27.Location = New System.Drawing.Point(425, 447)
        Me.GroupBox27.Name = AppText.Literals.GroupBox27Name()
        Me.GroupBox27.Size = New System.Drawing.Size(902, 269)
        Me.GroupBox27.TabIndex = 44
        Me.GroupBox27.TabStop = False
        Me.GroupBox27.Text = AppText.Literals.GroupBox27Text()
        '
        'ListBox15
        '
        Me.ListBox15.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListBox15.BackColor = System.Drawing.Color.White
        Me.ListBox15.FormattingEnabled = True
        Me.ListBox15.Location = New System.Drawing.Point(6, 24)
        Me.ListBox15.Name = AppText.Literals.ListBox15Name()
        Me.ListBox15.Size = New System.Drawing.Size(890, 225)
        Me.ListBox15.TabIndex = 1
        '
        'GroupBox20
        '
        Me.GroupBox20.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox20.Controls.Add(Me.CB_Persistence)
        Me.GroupBox20.Controls.Add(Me.CB_SSLTSL)
        Me.GroupBox20.Controls.Add(Me.CB_RegistryLog)
    End Sub

End Class
