Partial Class FormServer
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart11()
        Dim Series3 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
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
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Series3.ChartArea = DesignerText.Chart3SeriesChartArea()
        Series3.Legend = DesignerText.Chart3SeriesLegend()
        Series3.Name = DesignerText.Chart3SeriesName()
        Series3.XValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Date
        Series3.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Int32
        Me.Chart3.Series.Add(Series3)
        Me.Chart3.Size = New System.Drawing.Size(702, 264)
        Me.Chart3.TabIndex = 21
        Me.Chart3.Text = DesignerText.Chart3Text()
        '
        'GroupBox8
        '
        Me.GroupBox8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GroupBox8.Controls.Add(Me.WebBrowser1)
        Me.GroupBox8.Controls.Add(Me.DataGridPCProcesReport)
        Me.GroupBox8.Controls.Add(Me.ComboBox8)
        Me.GroupBox8.Controls.Add(Me.Label51)
        Me.GroupBox8.Location = New System.Drawing.Point(597, 297)
        Me.GroupBox8.Name = DesignerText.GroupBox8Name()
        Me.GroupBox8.Size = New System.Drawing.Size(736, 427)
        Me.GroupBox8.TabIndex = 27
        Me.GroupBox8.TabStop = False
        '
        'WebBrowser1
        '
        Me.WebBrowser1.AllowWebBrowserDrop = False
        Me.WebBrowser1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.WebBrowser1.Location = New System.Drawing.Point(297, 13)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = DesignerText.WebBrowser1Name()
        Me.WebBrowser1.ScriptErrorsSuppressed = True
        Me.WebBrowser1.Size = New System.Drawing.Size(433, 408)
        Me.WebBrowser1.TabIndex = 1
        '
        'DataGridPCProcesReport
        '
        Me.DataGridPCProcesReport.AllowUserToAddRows = False
        Me.DataGridPCProcesReport.AllowUserToDeleteRows = False
        Me.DataGridPCProcesReport.AllowUserToResizeRows = False
        Me.DataGridPCProcesReport.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DataGridPCProcesReport.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font(DesignerText.GridFontName(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridPCProcesReport.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridPCProcesReport.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridPCProcesReport.Location = New System.Drawing.Point(6, 13)
        Me.DataGridPCProcesReport.MultiSelect = False
        Me.DataGridPCProcesReport.Name = DesignerText.DataGridPCProcesReportName()
        Me.DataGridPCProcesReport.ReadOnly = True
        Me.DataGridPCProcesReport.RowHeadersVisible = False
        Me.DataGridPCProcesReport.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridPCProcesReport.Size = New System.Drawing.Size(285, 363)
        Me.DataGridPCProcesReport.TabIndex = 22
        '
        'ComboBox8
        '
        Me.ComboBox8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ComboBox8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Location = New System.Drawing.Point(144, 400)
        Me.ComboBox8.Name = DesignerText.ComboBox8Name()
        Me.ComboBox8.Size = New System.Drawing.Size(147, 21)
        Me.ComboBox8.TabIndex = 23
        '
        'Label51
        '
        Me.Label51.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(108, 405)
        Me.Label51.Name = DesignerText.Label51Name()
        Me.Label51.Size = New System.Drawing.Size(30, 13)
        Me.Label51.TabIndex = 24
        Me.Label51.Text = DesignerText.Label51Text()
        '
        'CheckBox9
        '
        Me.CheckBox9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Location = New System.Drawing.Point(6, 701)
        Me.CheckBox9.Name = DesignerText.CheckBox9Name()
        Me.CheckBox9.Size = New System.Drawing.Size(102, 17)
        Me.CheckBox9.TabIndex = 25
        Me.CheckBox9.Text = DesignerText.CheckBox9Text()
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(114, 701)
        Me.Label9.Name = DesignerText.Label9Name()
        Me.Label9.Size = New System.Drawing.Size(64, 13)
        Me.Label9.TabIndex = 3
        Me.Label9.Text = DesignerText.Label9Text()
        '
        'ComboBox6
        '
        Me.ComboBox6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ComboBox6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Items.AddRange(New Object() {DesignerText.ComboBox6Item1(), DesignerText.ComboBox6Item2()})
        Me.ComboBox6.Location = New System.Drawing.Point(181, 696)
        Me.ComboBox6.Name = DesignerText.ComboBox6Name()
        Me.ComboBox6.Size = New System.Drawing.Size(200, 21)
        Me.ComboBox6.TabIndex = 2
        '
        'Button16
        '
        Me.Button16.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button16.Enabled = False
        Me.Button16.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button16.ImageKey = DesignerText.Button16ImageKey()
        Me.Button16.ImageList = Me.ImageList_TabIco
        Me.Button16.Location = New System.Drawing.Point(387, 684)
        Me.Button16.Name = DesignerText.Button16Name()
        Me.Button16.Size = New System.Drawing.Size(107, 40)
        Me.Button16.TabIndex = 29
        Me.Button16.Text = DesignerText.Button16Text()
        Me.Button16.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.Button16, DesignerText.Button16ToolTip())
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button15.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button15.ImageKey = DesignerText.Button15ImageKey()
        Me.Button15.ImageList = Me.ImageList_TabIco
        Me.Button15.Location = New System.Drawing.Point(500, 684)
        Me.Button15.Name = DesignerText.Button15Name()
        Me.Button15.Size = New System.Drawing.Size(91, 40)
        Me.Button15.TabIndex = 26
        Me.Button15.Text = DesignerText.Button15Text()
        Me.Button15.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button15.UseVisualStyleBackColor = True
        '
        'TabPage11
        '
        Me.TabPage11.Controls.Add(Me.CheckBox21)
        Me.TabPage11.Controls.Add(Me.CheckBox12)
        Me.TabPage11.Controls.Add(Me.Label84)
        Me.TabPage11.Controls.Add(Me.ComboBox14)
        Me.TabPage11.Controls.Add(Me.Label48)
        Me.TabPage11.Controls.Add(Me.SplitContainer2)
        Me.TabPage11.Controls.Add(Me.ListBox1)
        Me.TabPage11.ImageKey = DesignerText.TabPage11ImageKey()
        Me.TabPage11.Location = New System.Drawing.Point(4, 31)
        Me.TabPage11.Name = DesignerText.TabPage11Name()
        Me.TabPage11.Size = New System.Drawing.Size(1336, 730)
        Me.TabPage11.TabIndex = 10
        Me.TabPage11.Text = DesignerText.ListBox7Item6()
        Me.TabPage11.UseVisualStyleBackColor = True
        '
        'CheckBox21
        '
        Me.CheckBox21.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CheckBox21.AutoSize = True
        Me.CheckBox21.Location = New System.Drawing.Point(6, 706)
        Me.CheckBox21.Name = DesignerText.CheckBox21Name()
        Me.CheckBox21.Size = New System.Drawing.Size(102, 17)
        Me.CheckBox21.TabIndex = 13
        Me.CheckBox21.Text = DesignerText.CheckBox21Text()
        Me.CheckBox21.UseVisualStyleBackColor = True
        '
        'CheckBox12
        '
        Me.CheckBox12.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CheckBox12.AutoSize = True
        Me.CheckBox12.Location = New System.Drawing.Point(6, 683)
        Me.CheckBox12.Name = DesignerText.CheckBox12Name()
        Me.CheckBox12.Size = New System.Drawing.Size(152, 17)
        Me.CheckBox12.TabIndex = 12
        Me.CheckBox12.Text = DesignerText.CheckBox12Text()
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'Label84
        '
        Me.Label84.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(3, 659)
        Me.Label84.Name = DesignerText.Label84Name()
        Me.Label84.Size = New System.Drawing.Size(64, 13)
        Me.Label84.TabIndex = 11
        Me.Label84.Text = DesignerText.Label84Text()
        '
        'ComboBox14
        '
        Me.ComboBox14.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ComboBox14.FormattingEnabled = True
        Me.ComboBox14.Items.AddRange(New Object() {DesignerText.ComboBox14Item1(), DesignerText.ComboBox14Item2(), DesignerText.ComboBox14Item3(), DesignerText.ComboBox14Item4(), DesignerText.ComboBox14Item5(), DesignerText.ComboBox14Item6(), DesignerText.ComboBox14Item7()})
        Me.ComboBox14.Location = New System.Drawing.Point(72, 656)
        Me.ComboBox14.Name = DesignerText.ComboBox14Name()
        Me.ComboBox14.Size = New System.Drawing.Size(125, 21)
        Me.ComboBox14.TabIndex = 10
        Me.ComboBox14.Text = DesignerText.ComboBox14Item1()
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(3, 13)
        Me.Label48.Name = DesignerText.Label48Name()
        Me.Label48.Size = New System.Drawing.Size(57, 13)
        Me.Label48.TabIndex = 2
        Me.Label48.Text = DesignerText.ListBox7Item1()
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainer2.Location = New System.Drawing.Point(203, 3)
        Me.SplitContainer2.Name = DesignerText.SplitContainer2Name()
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.Panel2)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label49)
        Me.SplitContainer2.Panel1.Controls.Add(Me.DataGridView1)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label50)
        Me.SplitContainer2.Panel2.Controls.Add(Me.RichTextBox2)
        Me.SplitContainer2.Size = New System.Drawing.Size(1130, 724)
        Me.SplitContainer2.SplitterDistance = 585
        Me.SplitContainer2.TabIndex = 1
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.Controls.Add(Me.LinkLabel4)
        Me.Panel2.Controls.Add(Me.PictureBox3)
        Me.Panel2.Controls.Add(Me.Label123)
        Me.Panel2.Location = New System.Drawing.Point(124, 689)
        Me.Panel2.Name = DesignerText.Panel2Name()
        Me.Panel2.Size = New System.Drawing.Size(337, 24)
        Me.Panel2.TabIndex = 4
        '
        'LinkLabel4
        '
        Me.LinkLabel4.AutoSize = True
        Me.LinkLabel4.LinkColor = System.Drawing.Color.DodgerBlue
        Me.LinkLabel4.Location = New System.Drawing.Point(274, 7)
        Me.LinkLabel4.Name = DesignerText.LinkLabel4Name()
        Me.LinkLabel4.Size = New System.Drawing.Size(37, 13)
        Me.LinkLabel4.TabIndex = 4
        Me.LinkLabel4.TabStop = True
        Me.LinkLabel4.Text = DesignerText.LinkLabel4Text()
        '
        'PictureBox3
        '
        Me.PictureBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox3.Image = My.Resources.Resources.close
        Me.PictureBox3.Location = New System.Drawing.Point(315, 4)
        Me.PictureBox3.Name = DesignerText.PictureBox3Name()
        Me.PictureBox3.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 3
        Me.PictureBox3.TabStop = False
        '
        'Label123
        '
        Me.Label123.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label123.AutoSize = True
        Me.Label123.Location = New System.Drawing.Point(2, 7)
        Me.Label123.Name = DesignerText.Label123Name()
        Me.Label123.Size = New System.Drawing.Size(278, 13)
        Me.Label123.TabIndex = 0
        Me.Label123.Text = DesignerText.Label123Text()
        Me.Label123.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(3, 10)
        Me.Label49.Name = DesignerText.Label49Name()
        Me.Label49.Size = New System.Drawing.Size(81, 13)
        Me.Label49.TabIndex = 3
        Me.Label49.Text = DesignerText.Label49Text()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeRows = False
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font(DesignerText.GridFontName(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font(DesignerText.GridFontName(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridView1.Location = New System.Drawing.Point(6, 26)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = DesignerText.DataGridView1Name()
        Me.DataGridView1.ReadOnly = True
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font(DesignerText.GridFontName(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridView1.RowHeadersVisible = False
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.Azure
        DataGridViewCellStyle6.Font = New System.Drawing.Font(DesignerText.GridFontName(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.SkyBlue
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.RowsDefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(579, 687)
        Me.DataGridView1.TabIndex = 0
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(3, 10)
        Me.Label50.Name = DesignerText.Label50Name()
        Me.Label50.Size = New System.Drawing.Size(60, 13)
        Me.Label50.TabIndex = 1
        Me.Label50.Text = DesignerText.Label50Text()
        '
        'RichTextBox2
        '
        Me.RichTextBox2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RichTextBox2.Location = New System.Drawing.Point(3, 26)
        Me.RichTextBox2.Name = DesignerText.RichTextBox2Name()
        Me.RichTextBox2.ReadOnly = True
        Me.RichTextBox2.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.RichTextBox2.Size = New System.Drawing.Size(535, 687)
        Me.RichTextBox2.TabIndex = 0
        Me.RichTextBox2.Text = DesignerText.RichTextBoxText()
        '
        'ListBox1
        '
        Me.ListBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(6, 29)
        Me.ListBox1.Name = DesignerText.ListBox1Name()
        Me.ListBox1.Size = New System.Drawing.Size(194, 615)
        Me.ListBox1.TabIndex = 0
        '
        'TabPage18
        '
        Me.TabPage18.Controls.Add(Me.Button42)
        Me.TabPage18.Controls.Add(Me.Panel3)
        Me.TabPage18.Controls.Add(Me.Label126)
        Me.TabPage18.Controls.Add(Me.Label125)
        Me.TabPage18.Controls.Add(Me.ListBox19)
        Me.TabPage18.Controls.Add(Me.DataGridView4)
        Me.TabPage18.Controls.Add(Me.Button27)
        Me.TabPage18.Controls.Add(Me.Button26)
        Me.TabPage18.Controls.Add(Me.ListBox9)
        Me.TabPage18.Controls.Add(Me.Label93)
        Me.TabPage18.Controls.Add(Me.TextBox9)
        Me.TabPage18.Controls.Add(Me.Label91)
        Me.TabPage18.Controls.Add(Me.GroupBox22)
        Me.TabPage18.Controls.Add(Me.Label89)
        Me.TabPage18.Controls.Add(Me.ComboBox15)
        Me.TabPage18.Controls.Add(Me.Label88)
        Me.TabPage18.Controls.Add(Me.TextBox8)
        Me.TabPage18.Controls.Add(Me.DataGridView3)
        Me.TabPage18.Controls.Add(Me.TextBox7)
        Me.TabPage18.Controls.Add(Me.Label87)
        Me.TabPage18.Controls.Add(Me.Button22)
        Me.TabPage18.Controls.Add(Me.ListBox8)
        Me.TabPage18.Controls.Add(Me.Label86)
        Me.TabPage18.Controls.Add(Me.Label85)
        Me.TabPage18.Controls.Add(Me.ListBox7)
        Me.TabPage18.ImageIndex = 46
        Me.TabPage18.Location = New System.Drawing.Point(4, 31)
        Me.TabPage18.Name = DesignerText.TabPage18Name()
        Me.TabPage18.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage18.Size = New System.Drawing.Size(1336, 730)
        Me.TabPage18.TabIndex = 13
        Me.TabPage18.Text = DesignerText.TabPage18Text()
        Me.TabPage18.UseVisualStyleBackColor = True
        '
        'Button42
        '
        Me.Button42.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button42.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button42.Enabled = False
        Me.Button42.ImageKey = DesignerText.Button42ImageKey()
        Me.Button42.ImageList = Me.ImageList_TabIco
        Me.Button42.Location = New System.Drawing.Point(1008, 60)
        Me.Button42.Name = DesignerText.Button42Name()
        Me.Button42.Size = New System.Drawing.Size(38, 33)
        Me.Button42.TabIndex = 57
        Me.ToolTip1.SetToolTip(Me.Button42, DesignerText.Button42ToolTip())
        Me.Button42.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel3.Controls.Add(Me.Label127)
        Me.Panel3.Location = New System.Drawing.Point(21, 700)
        Me.Panel3.Name = DesignerText.Panel3Name()
        Me.Panel3.Size = New System.Drawing.Size(160, 24)
        Me.Panel3.TabIndex = 66
        '
        'Label127
        '
        Me.Label127.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label127.AutoSize = True
        Me.Label127.Location = New System.Drawing.Point(3, 5)
        Me.Label127.Name = DesignerText.Label127Name()
        Me.Label127.Size = New System.Drawing.Size(154, 13)
        Me.Label127.TabIndex = 0
        Me.Label127.Text = DesignerText.Label127Text()
        Me.Label127.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Location = New System.Drawing.Point(196, 367)
        Me.Label126.Name = DesignerText.Label126Name()
        Me.Label126.Size = New System.Drawing.Size(64, 13)
        Me.Label126.TabIndex = 65
        Me.Label126.Text = DesignerText.Label126Text()
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Location = New System.Drawing.Point(6, 367)
        Me.Label125.Name = DesignerText.Label125Name()
        Me.Label125.Size = New System.Drawing.Size(113, 13)
        Me.Label125.TabIndex = 64
        Me.Label125.Text = DesignerText.Label125Text()
        '
        'ListBox19
        '
        Me.ListBox19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ListBox19.FormattingEnabled = True
        Me.ListBox19.Location = New System.Drawing.Point(9, 383)
        Me.ListBox19.Name = DesignerText.ListBox19Name()
        Me.ListBox19.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.ListBox19.Size = New System.Drawing.Size(184, 342)
        Me.ListBox19.TabIndex = 63
        '
        'DataGridView4
        '
        Me.DataGridView4.AllowUserToAddRows = False
        Me.DataGridView4.AllowUserToResizeRows = False
        Me.DataGridView4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font(DesignerText.GridFontName(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView4.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridView4.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView4.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Concatenation, Me.ObjectTM, Me.Query})
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle8.Font = New System.Drawing.Font(DesignerText.GridFontName(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView4.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridView4.Location = New System.Drawing.Point(463, 100)
        Me.DataGridView4.Name = DesignerText.DataGridView4Name()
        Me.DataGridView4.ReadOnly = True
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font(DesignerText.GridFontName(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView4.RowHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridView4.RowHeadersVisible = False
        Me.DataGridView4.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView4.Size = New System.Drawing.Size(627, 258)
        Me.DataGridView4.TabIndex = 61
        '
        'Concatenation
        '
        Me.Concatenation.HeaderText = DesignerText.ConcatenationColumnName()
        Me.Concatenation.Name = DesignerText.ConcatenationColumnName()
        Me.Concatenation.ReadOnly = True
        '
        'ObjectTM
        '
        Me.ObjectTM.HeaderText = DesignerText.ObjectTMHeaderText()
        Me.ObjectTM.Name = DesignerText.ObjectTMColumnName()
        Me.ObjectTM.ReadOnly = True
        '
        'Query
        '
        Me.Query.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Query.HeaderText = DesignerText.QueryColumnName()
        Me.Query.Name = DesignerText.QueryColumnName()
        Me.Query.ReadOnly = True
        '
        'Button27
        '
        Me.Button27.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button27.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button27.ImageKey = DesignerText.Button27ImageKey()
        Me.Button27.ImageList = Me.ImageList_TabIco
        Me.Button27.Location = New System.Drawing.Point(1248, 14)
        Me.Button27.Name = DesignerText.Button27Name()
        Me.Button27.Size = New System.Drawing.Size(38, 33)
        Me.Button27.TabIndex = 53
        Me.ToolTip1.SetToolTip(Me.Button27, DesignerText.Button27ToolTip())
        Me.Button27.UseVisualStyleBackColor = True
        '
        'Button26
        '
        Me.Button26.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button26.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button26.ImageKey = DesignerText.Button26ImageKey()
        Me.Button26.ImageList = Me.ImageList_TabIco
        Me.Button26.Location = New System.Drawing.Point(1052, 61)
        Me.Button26.Name = DesignerText.Button26Name()
        Me.Button26.Size = New System.Drawing.Size(38, 33)
        Me.Button26.TabIndex = 58
        Me.ToolTip1.SetToolTip(Me.Button26, DesignerText.Button26ToolTip())
        Me.Button26.UseVisualStyleBackColor = True
        '
        'ListBox9
        '
        Me.ListBox9.FormattingEnabled = True
        Me.ListBox9.Location = New System.Drawing.Point(346, 68)
        Me.ListBox9.Name = DesignerText.ListBox9Name()
        Me.ListBox9.Size = New System.Drawing.Size(111, 290)
        Me.ListBox9.TabIndex = 59
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(343, 52)
        Me.Label93.Name = DesignerText.Label93Name()
        Me.Label93.Size = New System.Drawing.Size(48, 13)
        Me.Label93.TabIndex = 58
        Me.Label93.Text = DesignerText.Label93Text()
        '
        'TextBox9
        '
        Me.TextBox9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox9.Location = New System.Drawing.Point(938, 21)
        Me.TextBox9.Name = DesignerText.TextBox9Name()
        Me.TextBox9.Size = New System.Drawing.Size(304, 20)
        Me.TextBox9.TabIndex = 52
        '
        'Label91
        '
        Me.Label91.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(844, 24)
        Me.Label91.Name = DesignerText.Label91Name()
        Me.Label91.Size = New System.Drawing.Size(88, 13)
        Me.Label91.TabIndex = 56
        Me.Label91.Text = DesignerText.Label91Text()
        '
        'GroupBox22
        '
        Me.GroupBox22.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox22.Controls.Add(Me.CheckBox20)
        Me.GroupBox22.Controls.Add(Me.Label92)
        Me.GroupBox22.Controls.Add(Me.ComboBox17)
        Me.GroupBox22.Controls.Add(Me.Label90)
        Me.GroupBox22.Controls.Add(Me.ComboBox16)
        Me.GroupBox22.Controls.Add(Me.CheckBox13)
        Me.GroupBox22.Location = New System.Drawing.Point(1096, 60)
        Me.GroupBox22.Name = DesignerText.GroupBox22Name()
        Me.GroupBox22.Size = New System.Drawing.Size(234, 298)
        Me.GroupBox22.TabIndex = 55
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = DesignerText.GroupBox22Text()
        '
        'CheckBox20
        '
        Me.CheckBox20.AutoSize = True
        Me.CheckBox20.Checked = True
        Me.CheckBox20.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox20.Location = New System.Drawing.Point(9, 110)
        Me.CheckBox20.Name = DesignerText.CheckBox20Name()
        Me.CheckBox20.Size = New System.Drawing.Size(119, 17)
        Me.CheckBox20.TabIndex = 62
        Me.CheckBox20.Text = DesignerText.CheckBox20Text()
        Me.CheckBox20.UseVisualStyleBackColor = True
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Location = New System.Drawing.Point(6, 28)
        Me.Label92.Name = DesignerText.Label92Name()
        Me.Label92.Size = New System.Drawing.Size(89, 13)
        Me.Label92.TabIndex = 57
        Me.Label92.Text = DesignerText.Label92Text()
        '
        'ComboBox17
        '
        Me.ComboBox17.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox17.FormattingEnabled = True
        Me.ComboBox17.Items.AddRange(New Object() {DesignerText.ComboBox17Item1(), DesignerText.ComboBox17Item2(), DesignerText.ComboBox17Item3()})
        Me.ComboBox17.Location = New System.Drawing.Point(101, 24)
        Me.ComboBox17.Name = DesignerText.ComboBox17Name()
        Me.ComboBox17.Size = New System.Drawing.Size(125, 21)
        Me.ComboBox17.TabIndex = 59
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(6, 54)
        Me.Label90.Name = DesignerText.Label90Name()
        Me.Label90.Size = New System.Drawing.Size(63, 13)
        Me.Label90.TabIndex = 55
        Me.Label90.Text = DesignerText.RecurrenceText()
        '
        'ComboBox16
        '
        Me.ComboBox16.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox16.FormattingEnabled = True
        Me.ComboBox16.Items.AddRange(New Object() {DesignerText.ComboBox16Item1(), DesignerText.ComboBox16Item2(), DesignerText.ComboBox16Item3(), DesignerText.ComboBox16Item4(), DesignerText.ComboBox16Item5(), DesignerText.ComboBox16Item6()})
        Me.ComboBox16.Location = New System.Drawing.Point(101, 51)
        Me.ComboBox16.Name = DesignerText.ComboBox16Name()
        Me.ComboBox16.Size = New System.Drawing.Size(125, 21)
        Me.ComboBox16.TabIndex = 60
        '
        'CheckBox13
        '
        Me.CheckBox13.AutoSize = True
        Me.CheckBox13.Checked = True
        Me.CheckBox13.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox13.Location = New System.Drawing.Point(9, 86)
        Me.CheckBox13.Name = DesignerText.CheckBox13Name()
        Me.CheckBox13.Size = New System.Drawing.Size(65, 17)
        Me.CheckBox13.TabIndex = 61
        Me.CheckBox13.Text = DesignerText.EnabledText()
        Me.CheckBox13.UseVisualStyleBackColor = True
        '
        'Label89
        '
        Me.Label89.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(844, 70)
        Me.Label89.Name = DesignerText.Label89Name()
        Me.Label89.Size = New System.Drawing.Size(76, 13)
        Me.Label89.TabIndex = 54
        Me.Label89.Text = DesignerText.ConcatenationColumnName()
        '
        'ComboBox15
        '
        Me.ComboBox15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBox15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox15.Enabled = False
        Me.ComboBox15.FormattingEnabled = True
        Me.ComboBox15.Items.AddRange(New Object() {DesignerText.ComboBox15Item1(), DesignerText.ComboBox15Item2(), DesignerText.ComboBox15Item3()})
        Me.ComboBox15.Location = New System.Drawing.Point(940, 67)
        Me.ComboBox15.Name = DesignerText.ComboBox15Name()
        Me.ComboBox15.Size = New System.Drawing.Size(62, 21)
        Me.ComboBox15.TabIndex = 56
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(6, 24)
        Me.Label88.Name = DesignerText.Label88Name()
        Me.Label88.Size = New System.Drawing.Size(59, 13)
        Me.Label88.TabIndex = 52
        Me.Label88.Text = DesignerText.Label88Text()
        '
        'TextBox8
        '
        Me.TextBox8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox8.Location = New System.Drawing.Point(71, 21)
        Me.TextBox8.Name = DesignerText.TextBox8Name()
        Me.TextBox8.Size = New System.Drawing.Size(767, 20)
        Me.TextBox8.TabIndex = 51
        '
        'DataGridView3
        '
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.AllowUserToResizeRows = False
        Me.DataGridView3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle10.Font = New System.Drawing.Font(DesignerText.GridFontName(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView3.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.AlertName, Me.QueryAlert, Me.ResetRecurrence, Me.Recurrence, Me.Email, Me.EnabledTM, Me.Recover})
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle11.Font = New System.Drawing.Font(DesignerText.GridFontName(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView3.DefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridView3.Location = New System.Drawing.Point(199, 383)
        Me.DataGridView3.Name = DesignerText.DataGridView3Name()
        Me.DataGridView3.ReadOnly = True
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle12.Font = New System.Drawing.Font(DesignerText.GridFontName(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView3.RowHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridView3.RowHeadersVisible = False
        Me.DataGridView3.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView3.Size = New System.Drawing.Size(1131, 341)
        Me.DataGridView3.TabIndex = 50
        '
        'AlertName
        '
        Me.AlertName.HeaderText = DesignerText.AlertNameHeaderText()
        Me.AlertName.Name = DesignerText.AlertNameColumnName()
        Me.AlertName.ReadOnly = True
        '
        'QueryAlert
        '
        Me.QueryAlert.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.QueryAlert.HeaderText = DesignerText.QueryAlertHeaderText()
        Me.QueryAlert.Name = DesignerText.QueryAlertColumnName()
        Me.QueryAlert.ReadOnly = True
        '
        'ResetRecurrence
        '
        Me.ResetRecurrence.HeaderText = DesignerText.ResetRecurrenceColumnName()
        Me.ResetRecurrence.Name = DesignerText.ResetRecurrenceColumnName()
        Me.ResetRecurrence.ReadOnly = True
        '
        'Recurrence
        '
        Me.Recurrence.HeaderText = DesignerText.RecurrenceText()
        Me.Recurrence.Name = DesignerText.RecurrenceText()
        Me.Recurrence.ReadOnly = True
        '
        'Email
        '
        Me.Email.HeaderText = DesignerText.EmailColumnName()
        Me.Email.Name = DesignerText.EmailColumnName()
        Me.Email.ReadOnly = True
        '
        'EnabledTM
        '
        Me.EnabledTM.HeaderText = DesignerText.EnabledText()
        Me.EnabledTM.Name = DesignerText.EnabledTMColumnName()
        Me.EnabledTM.ReadOnly = True
        Me.EnabledTM.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.EnabledTM.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'Recover
        '
        Me.Recover.HeaderText = DesignerText.RecoverColumnName()
        Me.Recover.Name = DesignerText.RecoverColumnName()
        Me.Recover.ReadOnly = True
        '
        'TextBox7
        '
        Me.TextBox7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox7.Location = New System.Drawing.Point(463, 68)
        Me.TextBox7.Name = DesignerText.TextBox7Name()
        Me.TextBox7.Size = New System.Drawing.Size(375, 20)
        Me.TextBox7.TabIndex = 55
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(466, 52)
        Me.Label87.Name = DesignerText.Label87Name()
        Me.Label87.Size = New System.Drawing.Size(34, 13)
        Me.Label87.TabIndex = 4
        Me.Label87.Text = DesignerText.Label87Text()
        '
        'Button22
        '
        Me.Button22.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button22.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button22.Enabled = False
        Me.Button22.ImageKey = DesignerText.Button22ImageKey()
        Me.Button22.ImageList = Me.ImageList_TabIco
        Me.Button22.Location = New System.Drawing.Point(1292, 14)
        Me.Button22.Name = DesignerText.Button22Name()
        Me.Button22.Size = New System.Drawing.Size(38, 33)
        Me.Button22.TabIndex = 54
        Me.ToolTip1.SetToolTip(Me.Button22, DesignerText.Button22ToolTip())
        Me.Button22.UseVisualStyleBackColor = True
        '
        'ListBox8
        '
        Me.ListBox8.FormattingEnabled = True
        Me.ListBox8.Location = New System.Drawing.Point(196, 68)
        Me.ListBox8.Name = DesignerText.ListBox8Name()
        Me.ListBox8.Size = New System.Drawing.Size(144, 290)
        Me.ListBox8.TabIndex = 3
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(193, 52)
        Me.Label86.Name = DesignerText.Label86Name()
        Me.Label86.Size = New System.Drawing.Size(27, 13)
        Me.Label86.TabIndex = 2
        Me.Label86.Text = DesignerText.Label86Text()
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(6, 52)
        Me.Label85.Name = DesignerText.Label85Name()
        Me.Label85.Size = New System.Drawing.Size(38, 13)
        Me.Label85.TabIndex = 1
        Me.Label85.Text = DesignerText.ObjectTMHeaderText()
        '
        'ListBox7
        '
        Me.ListBox7.FormattingEnabled = True
        Me.ListBox7.Items.AddRange(New Object() {DesignerText.ListBox7Item1(), DesignerText.ListBox7Item2(), DesignerText.ListBox7Item3(), DesignerText.ListBox7Item4(), DesignerText.ListBox7Item5(), DesignerText.ListBox7Item6(), DesignerText.ListBox7Item7(), DesignerText.ListBox7Item8()})
        Me.ListBox7.Location = New System.Drawing.Point(6, 68)
        Me.ListBox7.Name = DesignerText.ListBox7Name()
        Me.ListBox7.Size = New System.Drawing.Size(184, 290)
        Me.ListBox7.TabIndex = 0
        '
        'TabPage19
        '
        Me.TabPage19.Controls.Add(Me.TabControl3)
        Me.TabPage19.ImageIndex = 48
        Me.TabPage19.Location = New System.Drawing.Point(4, 31)
        Me.TabPage19.Name = DesignerText.TabPage19Name()
        Me.TabPage19.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage19.Size = New System.Drawing.Size(1336, 730)
        Me.TabPage19.TabIndex = 14
        Me.TabPage19.Text = DesignerText.TabPage19Text()
        Me.TabPage19.UseVisualStyleBackColor = True
        '
        'TabControl3
        '
        Me.TabControl3.Alignment = System.Windows.Forms.TabAlignment.Right
        Me.TabControl3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl3.Controls.Add(Me.TabPage20)
        Me.TabControl3.Controls.Add(Me.TabPage21)
        Me.TabControl3.Location = New System.Drawing.Point(6, 6)
        Me.TabControl3.Multiline = True
        Me.TabControl3.Name = DesignerText.TabControl3Name()
        Me.TabControl3.SelectedIndex = 0
        Me.TabControl3.Size = New System.Drawing.Size(1329, 720)
        Me.TabControl3.TabIndex = 0
        '
        'TabPage20
        '
        Me.TabPage20.Controls.Add(Me.Label105)
        Me.TabPage20.Controls.Add(Me.SplitContainer6)
        Me.TabPage20.Controls.Add(Me.Label95)
        Me.TabPage20.Controls.Add(Me.ComboBox18)
        Me.TabPage20.Controls.Add(Me.ListBox10)
        Me.TabPage20.Location = New System.Drawing.Point(4, 4)
        Me.TabPage20.Name = DesignerText.TabPage20Name()
        Me.TabPage20.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage20.Size = New System.Drawing.Size(1302, 712)
        Me.TabPage20.TabIndex = 0
        Me.TabPage20.Text = DesignerText.TabPage20Text()
        Me.TabPage20.UseVisualStyleBackColor = True
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Location = New System.Drawing.Point(7, 11)
        Me.Label105.Name = DesignerText.Label105Name()
        Me.Label105.Size = New System.Drawing.Size(89, 13)
        Me.Label105.TabIndex = 16
        Me.Label105.Text = DesignerText.Label105Text()
        '
        'SplitContainer6
        '
        Me.SplitContainer6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainer6.Location = New System.Drawing.Point(246, 6)
        Me.SplitContainer6.Name = DesignerText.SplitContainer6Name()
        Me.SplitContainer6.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer6.Panel1
        '
        Me.SplitContainer6.Panel1.Controls.Add(Me.Label104)
        Me.SplitContainer6.Panel1.Controls.Add(Me.DataGridView5)
        '
        'SplitContainer6.Panel2
        '
        Me.SplitContainer6.Panel2.Controls.Add(Me.RichTextBox3)
        Me.SplitContainer6.Size = New System.Drawing.Size(1044, 700)
        Me.SplitContainer6.SplitterDistance = 470
        Me.SplitContainer6.TabIndex = 13
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Location = New System.Drawing.Point(3, 5)
        Me.Label104.Name = DesignerText.Label104Name()
        Me.Label104.Size = New System.Drawing.Size(89, 13)
        Me.Label104.TabIndex = 15
        Me.Label104.Text = DesignerText.Label105Text()
        '
        'DataGridView5
        '
        Me.DataGridView5.AllowUserToAddRows = False
        Me.DataGridView5.AllowUserToDeleteRows = False
        Me.DataGridView5.AllowUserToOrderColumns = True
        Me.DataGridView5.AllowUserToResizeRows = False
        DataGridViewCellStyle13.NullValue = Nothing
        Me.DataGridView5.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridView5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView5.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle14.Font = New System.Drawing.Font(DesignerText.GridFontName(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.DataGridView5.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.DataGridView5.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle15.Font = New System.Drawing.Font(DesignerText.GridFontName(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView5.DefaultCellStyle = DataGridViewCellStyle15
        Me.DataGridView5.Location = New System.Drawing.Point(3, 26)
        Me.DataGridView5.MultiSelect = False
        Me.DataGridView5.Name = DesignerText.DataGridView5Name()
        Me.DataGridView5.ReadOnly = True
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle16.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle16.Font = New System.Drawing.Font(DesignerText.GridFontName(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView5.RowHeadersDefaultCellStyle = DataGridViewCellStyle16
        Me.DataGridView5.RowHeadersVisible = False
        Me.DataGridView5.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView5.Size = New System.Drawing.Size(1038, 441)
        Me.DataGridView5.TabIndex = 14
        '
        'RichTextBox3
        '
        Me.RichTextBox3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RichTextBox3.Location = New System.Drawing.Point(3, 3)
        Me.RichTextBox3.Name = DesignerText.RichTextBox3Name()
        Me.RichTextBox3.ReadOnly = True
        Me.RichTextBox3.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.RichTextBox3.Size = New System.Drawing.Size(1038, 220)
        Me.RichTextBox3.TabIndex = 2
        Me.RichTextBox3.Text = DesignerText.RichTextBoxText()
        '
        'Label95
        '
        Me.Label95.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(7, 690)
        Me.Label95.Name = DesignerText.Label95Name()
        Me.Label95.Size = New System.Drawing.Size(64, 13)
        Me.Label95.TabIndex = 12
        Me.Label95.Text = DesignerText.Label84Text()
        '
        'ComboBox18
        '
        Me.ComboBox18.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ComboBox18.FormattingEnabled = True
        Me.ComboBox18.Items.AddRange(New Object() {DesignerText.ComboBox14Item1(), DesignerText.ComboBox14Item2(), DesignerText.ComboBox14Item3(), DesignerText.ComboBox14Item4(), DesignerText.ComboBox14Item5(), DesignerText.ComboBox14Item6(), DesignerText.ComboBox14Item7()})
        Me.ComboBox18.Location = New System.Drawing.Point(116, 684)
        Me.ComboBox18.Name = DesignerText.ComboBox18Name()
        Me.ComboBox18.Size = New System.Drawing.Size(125, 21)
        Me.ComboBox18.TabIndex = 11
        Me.ComboBox18.Text = DesignerText.ComboBox14Item1()
        '
        'ListBox10
        '
        Me.ListBox10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ListBox10.FormattingEnabled = True
        Me.ListBox10.Location = New System.Drawing.Point(6, 32)
        Me.ListBox10.Name = DesignerText.ListBox10Name()
        Me.ListBox10.Size = New System.Drawing.Size(235, 628)
        Me.ListBox10.TabIndex = 10
        '
        'TabPage21
        '
        Me.TabPage21.Controls.Add(Me.TabControl4)
        Me.TabPage21.Location = New System.Drawing.Point(4, 4)
        Me.TabPage21.Name = DesignerText.TabPage21Name()
        Me.TabPage21.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage21.Size = New System.Drawing.Size(1302, 712)
        Me.TabPage21.TabIndex = 1
        Me.TabPage21.Text = DesignerText.TabPage21Text()
        Me.TabPage21.UseVisualStyleBackColor = True
        '
        'TabControl4
        '
        Me.TabControl4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl4.Controls.Add(Me.TabPage22)
        Me.TabControl4.Controls.Add(Me.TabPage23)
        Me.TabControl4.Location = New System.Drawing.Point(6, 8)
        Me.TabControl4.Name = DesignerText.TabControl4Name()
        Me.TabControl4.SelectedIndex = 0
        Me.TabControl4.Size = New System.Drawing.Size(1278, 698)
        Me.TabControl4.TabIndex = 12
        '
        'TabPage22
        '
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
        Me.TabPage22.Name = DesignerText.TabPage22Name()
        Me.TabPage22.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage22.Size = New System.Drawing.Size(1270, 672)
        Me.TabPage22.TabIndex = 0
        Me.TabPage22.Text = DesignerText.TabPage22Text()
        Me.TabPage22.UseVisualStyleBackColor = True
        '
        'CheckBox16
        '
        Me.CheckBox16.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CheckBox16.AutoSize = True
        Me.CheckBox16.Checked = True
        Me.CheckBox16.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox16.Location = New System.Drawing.Point(759, 643)
        Me.CheckBox16.Name = DesignerText.CheckBox16Name()
        Me.CheckBox16.Size = New System.Drawing.Size(91, 17)
        Me.CheckBox16.TabIndex = 65
        Me.CheckBox16.Text = DesignerText.CheckBox16Text()
        Me.CheckBox16.UseVisualStyleBackColor = True
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Location = New System.Drawing.Point(614, 9)
        Me.Label103.Name = DesignerText.Label103Name()
        Me.Label103.Size = New System.Drawing.Size(107, 13)
        Me.Label103.TabIndex = 64
        Me.Label103.Text = DesignerText.Label103Text()
        '
        'Label102
        '
        Me.Label102.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(296, 441)
        Me.Label102.Name = DesignerText.Label102Name()
        Me.Label102.Size = New System.Drawing.Size(100, 13)
        Me.Label102.TabIndex = 63
        Me.Label102.Text = DesignerText.Label102Text()
        '
        'RichTextBox4
        '
        Me.RichTextBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.RichTextBox4.Enabled = False
        Me.RichTextBox4.Location = New System.Drawing.Point(296, 457)
        Me.RichTextBox4.Name = DesignerText.RichTextBox4Name()
        Me.RichTextBox4.Size = New System.Drawing.Size(315, 212)
        Me.RichTextBox4.TabIndex = 62
        Me.RichTextBox4.Text = DesignerText.RichTextBoxText()
        '
        'Button32
        '
        Me.Button32.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button32.ImageKey = DesignerText.Button32ImageKey()
        Me.Button32.ImageList = Me.ImageList_TabIco
        Me.Button32.Location = New System.Drawing.Point(617, 633)
        Me.Button32.Name = DesignerText.Button32Name()
        Me.Button32.Size = New System.Drawing.Size(127, 33)
        Me.Button32.TabIndex = 61
        Me.Button32.Text = DesignerText.Button32Text()
        Me.Button32.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button32.UseVisualStyleBackColor = True
        '
        'Button31
        '
        Me.Button31.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button31.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button31.ImageKey = DesignerText.Button42ImageKey()
        Me.Button31.ImageList = Me.ImageList_TabIco
        Me.Button31.Location = New System.Drawing.Point(1137, 633)
        Me.Button31.Name = DesignerText.Button31Name()
        Me.Button31.Size = New System.Drawing.Size(127, 33)
        Me.Button31.TabIndex = 43
        Me.Button31.Text = DesignerText.Button31Text()
        Me.Button31.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button31.UseVisualStyleBackColor = True
        '
        'Button30
        '
        Me.Button30.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button30.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button30.ImageKey = DesignerText.Button26ImageKey()
        Me.Button30.ImageList = Me.ImageList_TabIco
        Me.Button30.Location = New System.Drawing.Point(227, 636)
        Me.Button30.Name = DesignerText.Button30Name()
        Me.Button30.Size = New System.Drawing.Size(63, 33)
        Me.Button30.TabIndex = 42
        Me.Button30.Text = DesignerText.Button30Text()
        Me.Button30.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button30.UseVisualStyleBackColor = True
        '
        'TextBox13
        '
        Me.TextBox13.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBox13.Location = New System.Drawing.Point(6, 643)
        Me.TextBox13.Name = DesignerText.TextBox13Name()
        Me.TextBox13.Size = New System.Drawing.Size(215, 20)
        Me.TextBox13.TabIndex = 20
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Location = New System.Drawing.Point(293, 9)
        Me.Label101.Name = DesignerText.Label101Name()
        Me.Label101.Size = New System.Drawing.Size(34, 13)
        Me.Label101.TabIndex = 19
        Me.Label101.Text = DesignerText.Label101Text()
        '
        'ListBox13
        '
        Me.ListBox13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ListBox13.FormattingEnabled = True
        Me.ListBox13.Location = New System.Drawing.Point(296, 25)
        Me.ListBox13.Name = DesignerText.ListBox13Name()
        Me.ListBox13.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.ListBox13.Size = New System.Drawing.Size(315, 394)
        Me.ListBox13.TabIndex = 18
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(6, 6)
        Me.Label100.Name = DesignerText.Label100Name()
        Me.Label100.Size = New System.Drawing.Size(71, 13)
        Me.Label100.TabIndex = 17
        Me.Label100.Text = DesignerText.Label100Text()
        '
        'ListBox12
        '
        Me.ListBox12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ListBox12.FormattingEnabled = True
        Me.ListBox12.Location = New System.Drawing.Point(6, 23)
        Me.ListBox12.Name = DesignerText.ListBox12Name()
        Me.ListBox12.Size = New System.Drawing.Size(284, 602)
    End Sub

End Class
