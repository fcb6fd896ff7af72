Partial Class FormServer
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart11()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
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
        RbOEM.UseVisualStyleBackColor = True
        RbNodeLocked.AutoSize = True
        RbNodeLocked.Location = New System.Drawing.Point(15, 29)
        RbNodeLocked.Name = My.Resources.KM_UI.RbNodeLocked
        RbNodeLocked.Size = New System.Drawing.Size(131, 17)
        RbNodeLocked.TabIndex = 26
        RbNodeLocked.TabStop = True
        RbNodeLocked.Text = My.Resources.KM_UI.RbNodeLockedValue
        RbNodeLocked.UseVisualStyleBackColor = True
        RbNamedUser.AutoSize = True
        RbNamedUser.Location = New System.Drawing.Point(15, 138)
        RbNamedUser.Name = My.Resources.KM_UI.RbNamedUser
        RbNamedUser.Size = New System.Drawing.Size(125, 17)
        RbNamedUser.TabIndex = 25
        RbNamedUser.TabStop = True
        RbNamedUser.Text = My.Resources.KM_UI.RbNamedUserValue
        RbNamedUser.UseVisualStyleBackColor = True
        RbSubscriprion.AutoSize = True
        RbSubscriprion.Location = New System.Drawing.Point(15, 250)
        RbSubscriprion.Name = My.Resources.KM_UI.RbSubscriprion
        RbSubscriprion.Size = New System.Drawing.Size(176, 17)
        RbSubscriprion.TabIndex = 24
        RbSubscriprion.TabStop = True
        RbSubscriprion.Text = My.Resources.KM_UI.RbSubscriprionValue
        RbSubscriprion.UseVisualStyleBackColor = True
        RbPerpetual.AutoSize = True
        RbPerpetual.Location = New System.Drawing.Point(15, 227)
        RbPerpetual.Name = My.Resources.KM_UI.RbPerpetual
        RbPerpetual.Size = New System.Drawing.Size(111, 17)
        RbPerpetual.TabIndex = 23
        RbPerpetual.TabStop = True
        RbPerpetual.Text = My.Resources.KM_UI.RbPerpetualValue
        RbPerpetual.UseVisualStyleBackColor = True
        RbClientAccess.AutoSize = True
        RbClientAccess.Location = New System.Drawing.Point(15, 52)
        RbClientAccess.Name = My.Resources.KM_UI.RbClientAccess
        RbClientAccess.Size = New System.Drawing.Size(130, 17)
        RbClientAccess.TabIndex = 22
        RbClientAccess.TabStop = True
        RbClientAccess.Text = My.Resources.KM_UI.RbClientAccessValue
        RbClientAccess.UseVisualStyleBackColor = True
        tbNameRuleSam.Location = New System.Drawing.Point(6, 67)
        tbNameRuleSam.Name = My.Resources.KM_UI.tbNameRuleSam
        tbNameRuleSam.Size = New System.Drawing.Size(274, 20)
        tbNameRuleSam.TabIndex = 17
        Label59.AutoSize = True
        Label59.Location = New System.Drawing.Point(3, 48)
        Label59.Name = My.Resources.KM_UI.Label59
        Label59.Size = New System.Drawing.Size(63, 13)
        Label59.TabIndex = 20
        Label59.Text = My.Resources.KM_UI.Label59Value
        Button24.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Button24.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Button24.ImageKey = My.Resources.KM_UI.PictureValue3
        Button24.ImageList = Me.ImageList_TabIco
        Button24.Location = New System.Drawing.Point(988, 16)
        Button24.Name = My.Resources.KM_UI.Button24
        Button24.Size = New System.Drawing.Size(38, 33)
        Button24.TabIndex = 18
        Me.ToolTip1.SetToolTip(Button24, My.Resources.KM_UI.Button24Tooltip)
        Button24.UseVisualStyleBackColor = True
        tbFilterSam.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        tbFilterSam.Location = New System.Drawing.Point(6, 23)
        tbFilterSam.Name = My.Resources.KM_UI.tbFilterSam
        tbFilterSam.Size = New System.Drawing.Size(976, 20)
        tbFilterSam.TabIndex = 16
        Label58.AutoSize = True
        Label58.Location = New System.Drawing.Point(3, 7)
        Label58.Name = My.Resources.KM_UI.Label58
        Label58.Size = New System.Drawing.Size(57, 13)
        Label58.TabIndex = 17
        Label58.Text = My.Resources.KM_UI.Label58Value
        CheckBox7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        CheckBox7.AutoSize = True
        CheckBox7.Checked = True
        CheckBox7.CheckState = System.Windows.Forms.CheckState.Checked
        CheckBox7.Location = New System.Drawing.Point(854, 67)
        CheckBox7.Name = My.Resources.KM_UI.CheckBox7
        CheckBox7.Size = New System.Drawing.Size(65, 17)
        CheckBox7.TabIndex = 37
        CheckBox7.Text = My.Resources.KM_UI.CheckBox1Value
        CheckBox7.UseVisualStyleBackColor = True
        TabPage8.Controls.Add(ProcessDataGrid2)
        TabPage8.Controls.Add(GroupBox9)
        TabPage8.Controls.Add(GroupBox8)
        TabPage8.Controls.Add(CheckBox9)
        TabPage8.Controls.Add(Label9)
        TabPage8.Controls.Add(ComboBox6)
        TabPage8.Controls.Add(Button16)
        TabPage8.Controls.Add(Button15)
        TabPage8.ImageKey = My.Resources.KM_UI.Picture33TMValue
        TabPage8.Location = New System.Drawing.Point(4, 31)
        TabPage8.Name = My.Resources.KM_UI.TabPage8
        TabPage8.Padding = New System.Windows.Forms.Padding(3)
        TabPage8.Size = New System.Drawing.Size(1336, 730)
        TabPage8.TabIndex = 7
        TabPage8.Text = My.Resources.KM_UI.TabPage8Value1
        TabPage8.UseVisualStyleBackColor = True
        ProcessDataGrid2.AllowUserToAddRows = False
        ProcessDataGrid2.AllowUserToDeleteRows = False
        ProcessDataGrid2.AllowUserToResizeRows = False
        ProcessDataGrid2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        ProcessDataGrid2.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle29.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle29.Font = New System.Drawing.Font(My.Resources.KM_UI.DataGridView1CellFont, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle29.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle29.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle29.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle29.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        ProcessDataGrid2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle29
        ProcessDataGrid2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        ProcessDataGrid2.Location = New System.Drawing.Point(6, 6)
        ProcessDataGrid2.MultiSelect = False
        ProcessDataGrid2.Name = My.Resources.KM_UI.ProcessDataGrid
        ProcessDataGrid2.ReadOnly = True
        ProcessDataGrid2.RowHeadersVisible = False
        ProcessDataGrid2.RowHeadersWidth = 62
        ProcessDataGrid2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        ProcessDataGrid2.Size = New System.Drawing.Size(585, 672)
        ProcessDataGrid2.TabIndex = 30
        GroupBox9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        GroupBox9.Controls.Add(Chart3)
        GroupBox9.Location = New System.Drawing.Point(597, 8)
        GroupBox9.Name = My.Resources.KM_UI.GroupBox9
        GroupBox9.Size = New System.Drawing.Size(736, 289)
        GroupBox9.TabIndex = 28
        GroupBox9.TabStop = False
        GroupBox9.Text = My.Resources.KM_UI.GroupBox9Value2
        Chart3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Chart3.BorderlineColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        ChartArea1.Name = My.Resources.KM_UI.CurrentCriteria
        Chart3.ChartAreas.Add(ChartArea1)
        Legend1.Name = My.Resources.KM_UI.CriteriasLegion
        Chart3.Legends.Add(Legend1)
        Chart3.Location = New System.Drawing.Point(6, 19)
        Chart3.Name = My.Resources.KM_UI.Chart3
        Series1.ChartArea = My.Resources.KM_UI.CurrentCriteria
        Series1.Legend = My.Resources.KM_UI.CriteriasLegion
        Series1.Name = My.Resources.KM_UI.CriteriaSeries
        Series1.XValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Date
        Series1.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Int32
        Chart3.Series.Add(Series1)
        Chart3.Size = New System.Drawing.Size(702, 264)
        Chart3.TabIndex = 21
        Chart3.Text = My.Resources.KM_UI.Chart3
        GroupBox8.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        GroupBox8.Controls.Add(WebBrowser1)
        GroupBox8.Controls.Add(DataGridPCProcesReport)
        GroupBox8.Controls.Add(ComboBox8)
        GroupBox8.Controls.Add(Label51)
        GroupBox8.Location = New System.Drawing.Point(597, 297)
        GroupBox8.Name = My.Resources.KM_UI.GroupBox8
        GroupBox8.Size = New System.Drawing.Size(736, 427)
        GroupBox8.TabIndex = 27
        GroupBox8.TabStop = False
        WebBrowser1.AllowWebBrowserDrop = False
        WebBrowser1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        WebBrowser1.Location = New System.Drawing.Point(297, 13)
        WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        WebBrowser1.Name = My.Resources.KM_UI.WebBrowser1
        WebBrowser1.ScriptErrorsSuppressed = True
        WebBrowser1.Size = New System.Drawing.Size(433, 408)
        WebBrowser1.TabIndex = 1
        DataGridPCProcesReport.AllowUserToAddRows = False
        DataGridPCProcesReport.AllowUserToDeleteRows = False
        DataGridPCProcesReport.AllowUserToResizeRows = False
        DataGridPCProcesReport.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        DataGridPCProcesReport.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle30.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle30.Font = New System.Drawing.Font(My.Resources.KM_UI.DataGridView1CellFont, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle30.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle30.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle30.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle30.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        DataGridPCProcesReport.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle30
        DataGridPCProcesReport.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridPCProcesReport.Location = New System.Drawing.Point(6, 13)
        DataGridPCProcesReport.MultiSelect = False
        DataGridPCProcesReport.Name = My.Resources.KM_UI.DataGridPCProcesReport
        DataGridPCProcesReport.ReadOnly = True
        DataGridPCProcesReport.RowHeadersVisible = False
        DataGridPCProcesReport.RowHeadersWidth = 62
        DataGridPCProcesReport.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        DataGridPCProcesReport.Size = New System.Drawing.Size(285, 363)
        DataGridPCProcesReport.TabIndex = 22
        ComboBox8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        ComboBox8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ComboBox8.FormattingEnabled = True
        ComboBox8.Location = New System.Drawing.Point(144, 400)
        ComboBox8.Name = My.Resources.KM_UI.ComboBox8
        ComboBox8.Size = New System.Drawing.Size(147, 21)
        ComboBox8.TabIndex = 23
        Label51.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Label51.AutoSize = True
        Label51.Location = New System.Drawing.Point(108, 405)
        Label51.Name = My.Resources.KM_UI.Label51
        Label51.Size = New System.Drawing.Size(30, 13)
        Label51.TabIndex = 24
        Label51.Text = My.Resources.KM_UI.Label51Value
        CheckBox9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        CheckBox9.AutoSize = True
        CheckBox9.Location = New System.Drawing.Point(6, 701)
        CheckBox9.Name = My.Resources.KM_UI.CheckBox9
        CheckBox9.Size = New System.Drawing.Size(102, 17)
        CheckBox9.TabIndex = 25
        CheckBox9.Text = My.Resources.KM_UI.CheckBox4Value
        CheckBox9.UseVisualStyleBackColor = True
        Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Label9.AutoSize = True
        Label9.Location = New System.Drawing.Point(114, 701)
        Label9.Name = My.Resources.KM_UI.ResultGridTitle
        Label9.Size = New System.Drawing.Size(64, 13)
        Label9.TabIndex = 3
        Label9.Text = My.Resources.KM_UI.Label9Value2
        ComboBox6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        ComboBox6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ComboBox6.FormattingEnabled = True
        ComboBox6.Items.AddRange(New Object() {My.Resources.KM_UI.ComboBoxPage, My.Resources.KM_UI.ComboBoxFile})
        ComboBox6.Location = New System.Drawing.Point(181, 696)
        ComboBox6.Name = My.Resources.KM_UI.ComboBoxPageFile
        ComboBox6.Size = New System.Drawing.Size(200, 21)
        ComboBox6.TabIndex = 2
        Button16.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Button16.Enabled = False
        Button16.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Button16.ImageKey = My.Resources.KM_UI.PictureValue9
        Button16.ImageList = Me.ImageList_TabIco
        Button16.Location = New System.Drawing.Point(387, 684)
        Button16.Name = My.Resources.KM_UI.Button16
        Button16.Size = New System.Drawing.Size(107, 40)
        Button16.TabIndex = 29
        Button16.Text = My.Resources.KM_UI.Button16Value1
        Button16.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Button16, My.Resources.KM_UI.Button16Tooltip)
        Button16.UseVisualStyleBackColor = True
        Button15.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Button15.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Button15.ImageKey = My.Resources.KM_UI.Picture33TMValue
        Button15.ImageList = Me.ImageList_TabIco
        Button15.Location = New System.Drawing.Point(500, 684)
        Button15.Name = My.Resources.KM_UI.Button15
        Button15.Size = New System.Drawing.Size(91, 40)
        Button15.TabIndex = 26
        Button15.Text = My.Resources.KM_UI.Button1Value5
        Button15.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Button15.UseVisualStyleBackColor = True
        TabPage11.Controls.Add(CheckBox21)
        TabPage11.Controls.Add(CheckBox12)
        TabPage11.Controls.Add(Label84)
        TabPage11.Controls.Add(ComboBox14)
        TabPage11.Controls.Add(Label48)
        TabPage11.Controls.Add(SplitContainer2)
        TabPage11.Controls.Add(ListBox1)
        TabPage11.ImageKey = My.Resources.KM_UI.Picture37TMValue
        TabPage11.Location = New System.Drawing.Point(4, 31)
        TabPage11.Name = My.Resources.KM_UI.TabPage11
        TabPage11.Size = New System.Drawing.Size(1336, 730)
        TabPage11.TabIndex = 10
        TabPage11.Text = My.Resources.KM_UI.TabPage11Value1
        TabPage11.UseVisualStyleBackColor = True
        CheckBox21.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        CheckBox21.AutoSize = True
        CheckBox21.Location = New System.Drawing.Point(6, 706)
        CheckBox21.Name = My.Resources.KM_UI.CheckBox21
        CheckBox21.Size = New System.Drawing.Size(102, 17)
        CheckBox21.TabIndex = 13
        CheckBox21.Text = My.Resources.KM_UI.CheckBox17Value
        CheckBox21.UseVisualStyleBackColor = True
        CheckBox12.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        CheckBox12.AutoSize = True
        CheckBox12.Location = New System.Drawing.Point(6, 683)
        CheckBox12.Name = My.Resources.KM_UI.CheckBox12
        CheckBox12.Size = New System.Drawing.Size(152, 17)
        CheckBox12.TabIndex = 12
        CheckBox12.Text = My.Resources.KM_UI.CheckBox9Value
        CheckBox12.UseVisualStyleBackColor = True
        Label84.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Label84.AutoSize = True
        Label84.Location = New System.Drawing.Point(3, 659)
        Label84.Name = My.Resources.KM_UI.Label84
        Label84.Size = New System.Drawing.Size(64, 13)
        Label84.TabIndex = 11
        Label84.Text = My.Resources.KM_UI.Label84Value
        ComboBox14.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        ComboBox14.FormattingEnabled = True
        ComboBox14.Items.AddRange(New Object() {My.Resources.KM_UI.ComboBoxLast_3_Months, My.Resources.KM_UI.ComboBoxLAST_3_Months1, My.Resources.KM_UI.ComboBoxLast_6_Months, My.Resources.KM_UI.ComboBoxLast_6_Months1, My.Resources.KM_UI.ComboBoxLAst1YEAR, My.Resources.KM_UI.ComboBoxLast_12_Months, My.Resources.KM_UI.ComboBoxAll})
        ComboBox14.Location = New System.Drawing.Point(72, 656)
        ComboBox14.Name = My.Resources.KM_UI.TimeFilterComboBox
        ComboBox14.Size = New System.Drawing.Size(125, 21)
        ComboBox14.TabIndex = 10
        ComboBox14.Text = My.Resources.KM_UI.ComboBoxLast_3_Months
        Label48.AutoSize = True
        Label48.Location = New System.Drawing.Point(3, 13)
        Label48.Name = My.Resources.KM_UI.Label48
        Label48.Size = New System.Drawing.Size(57, 13)
        Label48.TabIndex = 2
        Label48.Text = My.Resources.KM_UI.Label52Value
        SplitContainer2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        SplitContainer2.Location = New System.Drawing.Point(203, 3)
        SplitContainer2.Name = My.Resources.KM_UI.SplitContainer2
        SplitContainer2.Panel1.Controls.Add(Panel2)
        SplitContainer2.Panel1.Controls.Add(Label49)
        SplitContainer2.Panel1.Controls.Add(DataGridView1)
        SplitContainer2.Panel2.Controls.Add(Label50)
        SplitContainer2.Panel2.Controls.Add(RichTextBox2)
        SplitContainer2.Size = New System.Drawing.Size(1130, 724)
        SplitContainer2.SplitterDistance = 585
        SplitContainer2.TabIndex = 1
        Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Panel2.Controls.Add(LinkLabel4)
        Panel2.Controls.Add(PictureBox3)
        Panel2.Controls.Add(Label123)
        Panel2.Location = New System.Drawing.Point(124, 689)
        Panel2.Name = My.Resources.KM_UI.Panel2
        Panel2.Size = New System.Drawing.Size(337, 24)
        Panel2.TabIndex = 4
        LinkLabel4.AutoSize = True
        LinkLabel4.LinkColor = System.Drawing.Color.DodgerBlue
        LinkLabel4.Location = New System.Drawing.Point(274, 7)
        LinkLabel4.Name = My.Resources.KM_UI.LinkLabel4
        LinkLabel4.Size = New System.Drawing.Size(37, 13)
        LinkLabel4.TabIndex = 4
        LinkLabel4.TabStop = True
        LinkLabel4.Text = My.Resources.KM_UI.LinkLabel4Value
        PictureBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        PictureBox3.Image = My.Resources.Resources.close
        PictureBox3.Location = New System.Drawing.Point(315, 4)
        PictureBox3.Name = My.Resources.KM_UI.PictureBoxClosePanel
        PictureBox3.Size = New System.Drawing.Size(17, 17)
        PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        PictureBox3.TabIndex = 3
        PictureBox3.TabStop = False
        Label123.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label123.AutoSize = True
        Label123.Location = New System.Drawing.Point(2, 7)
        Label123.Name = My.Resources.KM_UI.Label123
        Label123.Size = New System.Drawing.Size(278, 13)
        Label123.TabIndex = 0
        Label123.Text = My.Resources.KM_UI.Label92Value2
        Label123.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label49.AutoSize = True
        Label49.Location = New System.Drawing.Point(3, 10)
        Label49.Name = My.Resources.KM_UI.Label49
        Label49.Size = New System.Drawing.Size(81, 13)
        Label49.TabIndex = 3
        Label49.Text = My.Resources.KM_UI.Label49Value
        DataGridView1.AllowUserToAddRows = False
        DataGridView1.AllowUserToDeleteRows = False
        DataGridView1.AllowUserToResizeRows = False
        DataGridViewCellStyle31.BackColor = System.Drawing.Color.White
        DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle31
        DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle32.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle32.Font = New System.Drawing.Font(My.Resources.KM_UI.DataGridView1CellFont, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle32.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle32.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle32.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle32.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle32
        DataGridView1.ColumnHeadersHeight = 34
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle33.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle33.Font = New System.Drawing.Font(My.Resources.KM_UI.DataGridView1CellFont, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle33.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle33.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle33.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle33.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridView1.DefaultCellStyle = DataGridViewCellStyle33
        DataGridView1.Location = New System.Drawing.Point(6, 26)
        DataGridView1.MultiSelect = False
        DataGridView1.Name = My.Resources.KM_UI.DataGridView1CredentialsTM
        DataGridView1.ReadOnly = True
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle34.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle34.Font = New System.Drawing.Font(My.Resources.KM_UI.DataGridView1CellFont, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle34.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle34.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle34.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle34.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle34
        DataGridView1.RowHeadersVisible = False
        DataGridView1.RowHeadersWidth = 62
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle35.BackColor = System.Drawing.Color.Azure
        DataGridViewCellStyle35.Font = New System.Drawing.Font(My.Resources.KM_UI.DataGridView1CellFont, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle35.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle35.SelectionBackColor = System.Drawing.Color.SkyBlue
        DataGridViewCellStyle35.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle35.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridView1.RowsDefaultCellStyle = DataGridViewCellStyle35
        DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        DataGridView1.Size = New System.Drawing.Size(579, 687)
        DataGridView1.TabIndex = 0
        Label50.AutoSize = True
        Label50.Location = New System.Drawing.Point(3, 10)
        Label50.Name = My.Resources.KM_UI.Label50
        Label50.Size = New System.Drawing.Size(60, 13)
        Label50.TabIndex = 1
        Label50.Text = My.Resources.KM_UI.Label72Value
        RichTextBox2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        RichTextBox2.Location = New System.Drawing.Point(3, 26)
        RichTextBox2.Name = My.Resources.KM_UI.RichTextBox2ImportLicnceActivationKey
        RichTextBox2.ReadOnly = True
        RichTextBox2.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        RichTextBox2.Size = New System.Drawing.Size(535, 687)
        RichTextBox2.TabIndex = 0
        RichTextBox2.Text = My.Resources.KM_UI.RichTextBox2Value
        ListBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        ListBox1.FormattingEnabled = True
        ListBox1.Location = New System.Drawing.Point(6, 29)
        ListBox1.Name = My.Resources.KM_UI.PageFileList
        ListBox1.Size = New System.Drawing.Size(194, 615)
        ListBox1.TabIndex = 0
        TabPage18.Controls.Add(Button42)
        TabPage18.Controls.Add(Panel3)
        TabPage18.Controls.Add(Label126)
        TabPage18.Controls.Add(Label125)
        TabPage18.Controls.Add(ListBox19)
        TabPage18.Controls.Add(DataGridView4)
        TabPage18.Controls.Add(Button27)
        TabPage18.Controls.Add(Button26)
        TabPage18.Controls.Add(ListBox9)
        TabPage18.Controls.Add(Label93)
        TabPage18.Controls.Add(TextBox9)
        TabPage18.Controls.Add(Label91)
        TabPage18.Controls.Add(GroupBox22)
        TabPage18.Controls.Add(Label89)
        TabPage18.Controls.Add(ComboBox15)
        TabPage18.Controls.Add(Label88)
        TabPage18.Controls.Add(TextBox8)
        TabPage18.Controls.Add(DataGridView3)
        TabPage18.Controls.Add(TextBox7)
        TabPage18.Controls.Add(Label87)
        TabPage18.Controls.Add(Button22)
        TabPage18.Controls.Add(ListBox8)
        TabPage18.Controls.Add(Label86)
        TabPage18.Controls.Add(Label85)
        TabPage18.Controls.Add(ListBox7)
        TabPage18.ImageIndex = 46
        TabPage18.Location = New System.Drawing.Point(4, 31)
        TabPage18.Name = My.Resources.KM_UI.TabPage18
        TabPage18.Padding = New System.Windows.Forms.Padding(3)
        TabPage18.Size = New System.Drawing.Size(1336, 730)
        TabPage18.TabIndex = 13
        TabPage18.Text = My.Resources.KM_UI.TabPage18Value1
        TabPage18.UseVisualStyleBackColor = True
        Button42.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Button42.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Button42.Enabled = False
        Button42.ImageKey = My.Resources.KM_UI.PictureList
        Button42.ImageList = Me.ImageList_TabIco
        Button42.Location = New System.Drawing.Point(1008, 60)
        Button42.Name = My.Resources.KM_UI.Button42
        Button42.Size = New System.Drawing.Size(38, 33)
        Button42.TabIndex = 57
        Me.ToolTip1.SetToolTip(Button42, My.Resources.KM_UI.Button42Tooltip)
        Button42.UseVisualStyleBackColor = True
        Panel3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Panel3.Controls.Add(Label127)
        Panel3.Location = New System.Drawing.Point(21, 700)
        Panel3.Name = My.Resources.KM_UI.Panel3NewCollectionWarning
        Panel3.Size = New System.Drawing.Size(160, 24)
        Panel3.TabIndex = 66
        Label127.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label127.AutoSize = True
        Label127.Location = New System.Drawing.Point(3, 5)
        Label127.Name = My.Resources.KM_UI.Label127
        Label127.Size = New System.Drawing.Size(154, 13)
        Label127.TabIndex = 0
        Label127.Text = My.Resources.KM_UI.Label91Value2
        Label127.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label126.AutoSize = True
        Label126.Location = New System.Drawing.Point(196, 367)
        Label126.Name = My.Resources.KM_UI.Label126
        Label126.Size = New System.Drawing.Size(64, 13)
        Label126.TabIndex = 65
        Label126.Text = My.Resources.KM_UI.Label89Value
        Label125.AutoSize = True
        Label125.Location = New System.Drawing.Point(6, 367)
        Label125.Name = My.Resources.KM_UI.Label125
        Label125.Size = New System.Drawing.Size(113, 13)
        Label125.TabIndex = 64
        Label125.Text = My.Resources.KM_UI.Label88Value
        ListBox19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        ListBox19.FormattingEnabled = True
        ListBox19.Location = New System.Drawing.Point(9, 383)
        ListBox19.Name = My.Resources.KM_UI.lbConsolidatedObjAttribute
        ListBox19.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        ListBox19.Size = New System.Drawing.Size(184, 342)
        ListBox19.TabIndex = 63
        DataGridView4.AllowUserToAddRows = False
        DataGridView4.AllowUserToResizeRows = False
        DataGridView4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle36.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle36.Font = New System.Drawing.Font(My.Resources.KM_UI.DataGridView1CellFont, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle36.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle36.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle36.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle36.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        DataGridView4.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle36
        DataGridView4.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridView4.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Concatenation, ObjectTM, Query})
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle37.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle37.Font = New System.Drawing.Font(My.Resources.KM_UI.DataGridView1CellFont, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle37.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle37.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle37.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle37.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridView4.DefaultCellStyle = DataGridViewCellStyle37
        DataGridView4.Location = New System.Drawing.Point(463, 100)
        DataGridView4.Name = My.Resources.KM_UI.DataGridView4Collection
        DataGridView4.ReadOnly = True
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle38.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle38.Font = New System.Drawing.Font(My.Resources.KM_UI.DataGridView1CellFont, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle38.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle38.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle38.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle38.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        DataGridView4.RowHeadersDefaultCellStyle = DataGridViewCellStyle38
        DataGridView4.RowHeadersVisible = False
        DataGridView4.RowHeadersWidth = 62
        DataGridView4.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        DataGridView4.Size = New System.Drawing.Size(627, 258)
        DataGridView4.TabIndex = 61
        Concatenation.HeaderText = My.Resources.KM_UI.ConcatenationHeaderText
        Concatenation.MinimumWidth = 8
        Concatenation.Name = My.Resources.KM_UI.ConcatenationHeaderText
        Concatenation.ReadOnly = True
        Concatenation.Width = 150
        ObjectTM.HeaderText = My.Resources.KM_UI.ObjectTMHeaderText
        ObjectTM.MinimumWidth = 8
        ObjectTM.Name = My.Resources.KM_UI.ObjectTMName
        ObjectTM.ReadOnly = True
        ObjectTM.Width = 150
        Query.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Query.HeaderText = My.Resources.KM_UI.QueryNameHeaderText
        Query.MinimumWidth = 8
        Query.Name = My.Resources.KM_UI.QueryNameHeaderText
        Query.ReadOnly = True
        Button27.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Button27.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Button27.ImageKey = My.Resources.KM_UI.PictureDeleteTM
        Button27.ImageList = Me.ImageList_TabIco
        Button27.Location = New System.Drawing.Point(1248, 14)
        Button27.Name = My.Resources.KM_UI.Button26
        Button27.Size = New System.Drawing.Size(38, 33)
        Button27.TabIndex = 53
        Me.ToolTip1.SetToolTip(Button27, My.Resources.KM_UI.Button26Tooltip)
        Button27.UseVisualStyleBackColor = True
        Button26.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Button26.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Button26.ImageKey = My.Resources.KM_UI.PictureAddTM
        Button26.ImageList = Me.ImageList_TabIco
        Button26.Location = New System.Drawing.Point(1052, 61)
        Button26.Name = My.Resources.KM_UI.Button25
        Button26.Size = New System.Drawing.Size(38, 33)
        Button26.TabIndex = 58
        Me.ToolTip1.SetToolTip(Button26, My.Resources.KM_UI.Button25Tooltip)
        Button26.UseVisualStyleBackColor = True
        ListBox9.FormattingEnabled = True
        ListBox9.Location = New System.Drawing.Point(346, 68)
        ListBox9.Name = My.Resources.KM_UI.ListBox9
        ListBox9.Size = New System.Drawing.Size(111, 290)
        ListBox9.TabIndex = 59
        Label93.AutoSize = True
        Label93.Location = New System.Drawing.Point(343, 52)
        Label93.Name = My.Resources.KM_UI.Label93
        Label93.Size = New System.Drawing.Size(48, 13)
        Label93.TabIndex = 58
        Label93.Text = My.Resources.KM_UI.Label94Value
        TextBox9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        TextBox9.Location = New System.Drawing.Point(938, 21)
        TextBox9.Name = My.Resources.KM_UI.TextBox9
        TextBox9.Size = New System.Drawing.Size(304, 20)
        TextBox9.TabIndex = 52
        Label91.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label91.AutoSize = True
        Label91.Location = New System.Drawing.Point(844, 24)
        Label91.Name = My.Resources.KM_UI.Label91
        Label91.Size = New System.Drawing.Size(88, 13)
        Label91.TabIndex = 56
        Label91.Text = My.Resources.KM_UI.Label93Value
        GroupBox22.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        GroupBox22.Controls.Add(CheckBox20)
        GroupBox22.Controls.Add(Label92)
        GroupBox22.Controls.Add(ComboBox17)
        GroupBox22.Controls.Add(Label90)
        GroupBox22.Controls.Add(ComboBox16)
        GroupBox22.Controls.Add(CheckBox13)
        GroupBox22.Location = New System.Drawing.Point(1096, 60)
        GroupBox22.Name = My.Resources.KM_UI.GroupBoxSchedulerInfo
        GroupBox22.Size = New System.Drawing.Size(234, 298)
        GroupBox22.TabIndex = 55
        GroupBox22.TabStop = False
        GroupBox22.Text = My.Resources.KM_UI.GroupBoxSchedulerInfoValue
        CheckBox20.AutoSize = True
        CheckBox20.Checked = True
        CheckBox20.CheckState = System.Windows.Forms.CheckState.Checked
        CheckBox20.Location = New System.Drawing.Point(9, 110)
        CheckBox20.Name = My.Resources.KM_UI.CheckBox20
        CheckBox20.Size = New System.Drawing.Size(119, 17)
        CheckBox20.TabIndex = 62
        CheckBox20.Text = My.Resources.KM_UI.CheckBox14Value
        CheckBox20.UseVisualStyleBackColor = True
        Label92.AutoSize = True
        Label92.Location = New System.Drawing.Point(6, 28)
        Label92.Name = My.Resources.KM_UI.Label92
        Label92.Size = New System.Drawing.Size(89, 13)
        Label92.TabIndex = 57
        Label92.Text = My.Resources.KM_UI.Label92Value
        ComboBox17.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ComboBox17.FormattingEnabled = True
        ComboBox17.Items.AddRange(New Object() {My.Resources.KM_UI.Every5Minutes, My.Resources.KM_UI.Every20Minutes, My.Resources.KM_UI.GB3})
        ComboBox17.Location = New System.Drawing.Point(101, 24)
        ComboBox17.Name = My.Resources.KM_UI.CheckBox8
        ComboBox17.Size = New System.Drawing.Size(125, 21)
        ComboBox17.TabIndex = 59
        Label90.AutoSize = True
        Label90.Location = New System.Drawing.Point(6, 54)
        Label90.Name = My.Resources.KM_UI.Label90
        Label90.Size = New System.Drawing.Size(63, 13)
        Label90.TabIndex = 55
        Label90.Text = My.Resources.KM_UI.Label90Value
        ComboBox16.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ComboBox16.FormattingEnabled = True
        ComboBox16.Items.AddRange(New Object() {My.Resources.KM_UI.rb1, My.Resources.KM_UI.ComboBoximplementationTime, My.Resources.KM_UI.ComboBox16Value3, My.Resources.KM_UI.ComboBoxThisMonth, My.Resources.KM_UI.ComboBoxLAst2HOUR, My.Resources.KM_UI.ComboBoxLAst8Hours})
        ComboBox16.Location = New System.Drawing.Point(101, 51)
        ComboBox16.Name = My.Resources.KM_UI.CheckBox16
        ComboBox16.Size = New System.Drawing.Size(125, 21)
        ComboBox16.TabIndex = 60
        CheckBox13.AutoSize = True
        CheckBox13.Checked = True
        CheckBox13.CheckState = System.Windows.Forms.CheckState.Checked
        CheckBox13.Location = New System.Drawing.Point(9, 86)
        CheckBox13.Name = My.Resources.KM_UI.CheckBoxEmailEnable
        CheckBox13.Size = New System.Drawing.Size(65, 17)
        CheckBox13.TabIndex = 61
        CheckBox13.Text = My.Resources.KM_UI.CheckBox1Value
        CheckBox13.UseVisualStyleBackColor = True
        Label89.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label89.AutoSize = True
        Label89.Location = New System.Drawing.Point(844, 70)
        Label89.Name = My.Resources.KM_UI.Label89
        Label89.Size = New System.Drawing.Size(76, 13)
        Label89.TabIndex = 54
        Label89.Text = My.Resources.KM_UI.ConcatenationHeaderText
        ComboBox15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ComboBox15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ComboBox15.Enabled = False
        ComboBox15.FormattingEnabled = True
        ComboBox15.Items.AddRange(New Object() {My.Resources.KM_UI.[Object], My.Resources.KM_UI.Attribute, My.Resources.KM_UI.Group})
        ComboBox15.Location = New System.Drawing.Point(940, 67)
        ComboBox15.Name = My.Resources.KM_UI.ComboBox15
        ComboBox15.Size = New System.Drawing.Size(62, 21)
        ComboBox15.TabIndex = 56
        Label88.AutoSize = True
        Label88.Location = New System.Drawing.Point(6, 24)
        Label88.Name = My.Resources.KM_UI.Label88
        Label88.Size = New System.Drawing.Size(59, 13)
        Label88.TabIndex = 52
        Label88.Text = My.Resources.KM_UI.Label85Value
        TextBox8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        TextBox8.Location = New System.Drawing.Point(71, 21)
        TextBox8.Name = My.Resources.KM_UI.TextBox8
        TextBox8.Size = New System.Drawing.Size(767, 20)
        TextBox8.TabIndex = 51
        DataGridView3.AllowUserToAddRows = False
        DataGridView3.AllowUserToResizeRows = False
        DataGridView3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle39.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle39.Font = New System.Drawing.Font(My.Resources.KM_UI.DataGridView1CellFont, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle39.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle39.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle39.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle39.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        DataGridView3.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle39
        DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {AlertName, QueryAlert, ResetRecurrence, Recurrence, Email, EnabledTM, Recover})
        DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle40.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle40.Font = New System.Drawing.Font(My.Resources.KM_UI.DataGridView1CellFont, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle40.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle40.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle40.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle40.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridView3.DefaultCellStyle = DataGridViewCellStyle40
        DataGridView3.Location = New System.Drawing.Point(199, 383)
        DataGridView3.Name = My.Resources.KM_UI.DataGridView3AlertScheduler
        DataGridView3.ReadOnly = True
        DataGridViewCellStyle41.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle41.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle41.Font = New System.Drawing.Font(My.Resources.KM_UI.DataGridView1CellFont, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle41.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle41.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle41.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle41.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        DataGridView3.RowHeadersDefaultCellStyle = DataGridViewCellStyle41
        DataGridView3.RowHeadersVisible = False
        DataGridView3.RowHeadersWidth = 62
        DataGridView3.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        DataGridView3.Size = New System.Drawing.Size(1131, 341)
        DataGridView3.TabIndex = 50
        AlertName.HeaderText = My.Resources.KM_UI.AlertNameHeaderText
        AlertName.MinimumWidth = 8
        AlertName.Name = My.Resources.KM_UI.AlertName
        AlertName.ReadOnly = True
        AlertName.Width = 150
        QueryAlert.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        QueryAlert.HeaderText = My.Resources.KM_UI.QueryAlertHeaderText
        QueryAlert.MinimumWidth = 8
        QueryAlert.Name = My.Resources.KM_UI.QueryAlert
        QueryAlert.ReadOnly = True
        ResetRecurrence.HeaderText = My.Resources.KM_UI.ResetRecurrence
        ResetRecurrence.MinimumWidth = 8
        ResetRecurrence.Name = My.Resources.KM_UI.ResetRecurrence
        ResetRecurrence.ReadOnly = True
        ResetRecurrence.Width = 150
        Recurrence.HeaderText = My.Resources.KM_UI.Label90Value
        Recurrence.MinimumWidth = 8
        Recurrence.Name = My.Resources.KM_UI.Label90Value
        Recurrence.ReadOnly = True
        Recurrence.Width = 150
        Email.HeaderText = My.Resources.KM_UI.Email
        Email.MinimumWidth = 8
        Email.Name = My.Resources.KM_UI.Email
        Email.ReadOnly = True
        Email.Width = 150
        EnabledTM.HeaderText = My.Resources.KM_UI.CheckBox1Value
        EnabledTM.MinimumWidth = 8
        EnabledTM.Name = My.Resources.KM_UI.EnabledTM
        EnabledTM.ReadOnly = True
        EnabledTM.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        EnabledTM.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        EnabledTM.Width = 150
        Recover.HeaderText = My.Resources.KM_UI.Recover
        Recover.MinimumWidth = 8
        Recover.Name = My.Resources.KM_UI.Recover
        Recover.ReadOnly = True
        Recover.Width = 150
        TextBox7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        TextBox7.Location = New System.Drawing.Point(463, 68)
        TextBox7.Name = My.Resources.KM_UI.TextBox7
        TextBox7.Size = New System.Drawing.Size(375, 20)
        TextBox7.TabIndex = 55
        Label87.AutoSize = True
        Label87.Location = New System.Drawing.Point(466, 52)
        Label87.Name = My.Resources.KM_UI.Label87
        Label87.Size = New System.Drawing.Size(34, 13)
        Label87.TabIndex = 4
        Label87.Text = My.Resources.KM_UI.Label75Value
        Button22.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Button22.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Button22.Enabled = False
        Button22.ImageKey = My.Resources.KM_UI.PictureValue3
        Button22.ImageList = Me.ImageList_TabIco
        Button22.Location = New System.Drawing.Point(1292, 14)
        Button22.Name = My.Resources.KM_UI.Button22
        Button22.Size = New System.Drawing.Size(38, 33)
        Button22.TabIndex = 54
        Me.ToolTip1.SetToolTip(Button22, My.Resources.KM_UI.Button22Tooltip)
        Button22.UseVisualStyleBackColor = True
        ListBox8.FormattingEnabled = True
        ListBox8.Location = New System.Drawing.Point(196, 68)
        ListBox8.Name = My.Resources.KM_UI.ListBox8
        ListBox8.Size = New System.Drawing.Size(144, 290)
        ListBox8.TabIndex = 3
        Label86.AutoSize = True
        Label86.Location = New System.Drawing.Point(193, 52)
        Label86.Name = My.Resources.KM_UI.Label86
        Label86.Size = New System.Drawing.Size(27, 13)
        Label86.TabIndex = 2
        Label86.Text = My.Resources.KM_UI.Label86Value
        Label85.AutoSize = True
        Label85.Location = New System.Drawing.Point(6, 52)
        Label85.Name = My.Resources.KM_UI.Label85
        Label85.Size = New System.Drawing.Size(38, 13)
        Label85.TabIndex = 1
        Label85.Text = My.Resources.KM_UI.ObjectTMHeaderText
        ListBox7.FormattingEnabled = True
        ListBox7.Items.AddRange(New Object() {My.Resources.KM_UI.Label52Value, My.Resources.KM_UI.[Global], My.Resources.KM_UI.GB10, My.Resources.KM_UI.GB30, My.Resources.KM_UI.GB6, My.Resources.KM_UI.TabPage11Value1, My.Resources.KM_UI.GB20, My.Resources.KM_UI.GB40})
        ListBox7.Location = New System.Drawing.Point(6, 68)
        ListBox7.Name = My.Resources.KM_UI.ListBox7
        ListBox7.Size = New System.Drawing.Size(184, 290)
        ListBox7.TabIndex = 0
        TabPage19.Controls.Add(TabControl3)
        TabPage19.ImageIndex = 48
        TabPage19.Location = New System.Drawing.Point(4, 31)
        TabPage19.Name = My.Resources.KM_UI.TabPage19
        TabPage19.Padding = New System.Windows.Forms.Padding(3)
        TabPage19.Size = New System.Drawing.Size(1336, 730)
        TabPage19.TabIndex = 14
        TabPage19.Text = My.Resources.KM_UI.TabPage19Value1
        TabPage19.UseVisualStyleBackColor = True
        TabControl3.Alignment = System.Windows.Forms.TabAlignment.Right
        TabControl3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        TabControl3.Controls.Add(TabPage20)
        TabControl3.Controls.Add(TabPage21)
        TabControl3.Location = New System.Drawing.Point(6, 6)
        TabControl3.Multiline = True
        TabControl3.Name = My.Resources.KM_UI.TabControl3
        TabControl3.SelectedIndex = 0
        TabControl3.Size = New System.Drawing.Size(1329, 720)
        TabControl3.TabIndex = 0
        TabPage20.Controls.Add(Label105)
        TabPage20.Controls.Add(SplitContainer6)
        TabPage20.Controls.Add(Label95)
        TabPage20.Controls.Add(ComboBox18)
        TabPage20.Controls.Add(ListBox10)
        TabPage20.Location = New System.Drawing.Point(4, 4)
        TabPage20.Name = My.Resources.KM_UI.TabPage20
        TabPage20.Padding = New System.Windows.Forms.Padding(3)
        TabPage20.Size = New System.Drawing.Size(1302, 712)
        TabPage20.TabIndex = 0
        TabPage20.Text = My.Resources.KM_UI.TabPage20Value1
        TabPage20.UseVisualStyleBackColor = True
        Label105.AutoSize = True
        Label105.Location = New System.Drawing.Point(7, 11)
        Label105.Name = My.Resources.KM_UI.LabelListQueryTM
        Label105.Size = New System.Drawing.Size(89, 13)
        Label105.TabIndex = 16
        Label105.Text = My.Resources.KM_UI.Label105Value
        SplitContainer6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        SplitContainer6.Location = New System.Drawing.Point(246, 6)
        SplitContainer6.Name = My.Resources.KM_UI.SplitContainer6
        SplitContainer6.Orientation = System.Windows.Forms.Orientation.Horizontal
        SplitContainer6.Panel1.Controls.Add(Label104)
        SplitContainer6.Panel1.Controls.Add(DataGridView5)
        SplitContainer6.Panel2.Controls.Add(RichTextBox3)
        SplitContainer6.Size = New System.Drawing.Size(1044, 700)
        SplitContainer6.SplitterDistance = 527
        SplitContainer6.TabIndex = 13
        Label104.AutoSize = True
        Label104.Location = New System.Drawing.Point(3, 5)
        Label104.Name = My.Resources.KM_UI.Label105
        Label104.Size = New System.Drawing.Size(89, 13)
        Label104.TabIndex = 15
        Label104.Text = My.Resources.KM_UI.Label105Value
        DataGridView5.AllowUserToAddRows = False
        DataGridView5.AllowUserToDeleteRows = False
        DataGridView5.AllowUserToOrderColumns = True
        DataGridView5.AllowUserToResizeRows = False
        DataGridViewCellStyle42.NullValue = Nothing
        DataGridView5.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle42
        DataGridView5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        DataGridView5.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle43.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle43.Font = New System.Drawing.Font(My.Resources.KM_UI.DataGridView1CellFont, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle43.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle43.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle43.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridView5.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle43
        DataGridView5.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle44.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle44.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle44.Font = New System.Drawing.Font(My.Resources.KM_UI.DataGridView1CellFont, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle44.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle44.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle44.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle44.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridView5.DefaultCellStyle = DataGridViewCellStyle44
        DataGridView5.Location = New System.Drawing.Point(3, 26)
        DataGridView5.MultiSelect = False
        DataGridView5.Name = My.Resources.KM_UI.DataGridView5
        DataGridView5.ReadOnly = True
        DataGridViewCellStyle45.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle45.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle45.Font = New System.Drawing.Font(My.Resources.KM_UI.DataGridView1CellFont, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle45.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle45.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle45.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle45.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridView5.RowHeadersDefaultCellStyle = DataGridViewCellStyle45
        DataGridView5.RowHeadersVisible = False
        DataGridView5.RowHeadersWidth = 62
        DataGridView5.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        DataGridView5.Size = New System.Drawing.Size(1038, 498)
    End Sub

End Class
