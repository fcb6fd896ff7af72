Partial Class FormServer
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procĂŠdure suivante est requise par le Concepteur Windows Form
    'Elle peut ĂŞtre modifiĂŠe à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'ĂŠditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormServer))
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DataGridViewTextBoxColumn3223 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3224 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3225 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3226 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3227 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3228 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn668 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn3229 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3230 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3231 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3232 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn669 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn3233 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3234 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3235 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3236 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3237 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3238 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn670 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn3239 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3240 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3241 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3242 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn671 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn3243 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3244 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3245 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3246 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3247 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3248 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn672 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn3249 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3250 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3251 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3252 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn673 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn3253 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3254 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3255 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3256 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3257 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3258 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn674 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn3259 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3260 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3261 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3262 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn675 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn3263 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3264 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3265 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3266 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3267 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3268 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn676 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn3269 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3270 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3271 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3272 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn677 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn3273 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3274 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3275 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3276 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3277 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3278 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn678 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn3279 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3280 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3281 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3282 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn679 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn3289 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3290 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3291 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3292 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn681 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Bt_filter = New System.Windows.Forms.Button()
        Me.Bt_excel = New System.Windows.Forms.Button()
        Me.Bt_print = New System.Windows.Forms.Button()
        Me.Bt_Update = New System.Windows.Forms.Button()
        Me.Timer_SQLServerDown = New System.Windows.Forms.Timer(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.populate_computer_extra = New System.Windows.Forms.Timer(Me.components)
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.TabPage7.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureClosePanel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportDataGrid2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportPCDataGrid2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuReportSW.SuspendLayout()
        Me.Report_Datagrid.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        CType(Me.gridUser, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip_OS_User.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        CType(Me.SoftwareDataGrid3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.gridProcess, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.gridOS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1.SuspendLayout()
        CType(Me.DataGridBios, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridPhysicalDisk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridNetwork, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DisplayDataGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridVideo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridProcessor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridDisk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComputerDataGrid2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Computers.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        CType(Me.Chart5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.Chart2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage25.SuspendLayout()
        CType(Me.SplitContainer7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer7.Panel1.SuspendLayout()
        Me.SplitContainer7.Panel2.SuspendLayout()
        Me.SplitContainer7.SuspendLayout()
        CType(Me.PrinterGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ShareGridReportPCSoftware.SuspendLayout()
        Me.TabPage17.SuspendLayout()
        CType(Me.SplitContainer5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer5.Panel1.SuspendLayout()
        Me.SplitContainer5.Panel2.SuspendLayout()
        Me.SplitContainer5.SuspendLayout()
        CType(Me.ServiceDataGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage30.SuspendLayout()
        CType(Me.SplitContainer9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer9.Panel1.SuspendLayout()
        Me.SplitContainer9.Panel2.SuspendLayout()
        Me.SplitContainer9.SuspendLayout()
        CType(Me.StartupGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage31.SuspendLayout()
        CType(Me.SplitContainer10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer10.Panel1.SuspendLayout()
        Me.SplitContainer10.Panel2.SuspendLayout()
        Me.SplitContainer10.SuspendLayout()
        CType(Me.ShareGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage12.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage13.SuspendLayout()
        CType(Me.SplitContainer3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatagridViewUserReportSam, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage14.SuspendLayout()
        CType(Me.SplitContainer4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer4.Panel1.SuspendLayout()
        Me.SplitContainer4.Panel2.SuspendLayout()
        Me.SplitContainer4.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox14.SuspendLayout()
        CType(Me.SamSoftware, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TargetDatagridSam, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxReference.SuspendLayout()
        CType(Me.DataGridViewReference, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox12.SuspendLayout()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage8.SuspendLayout()
        CType(Me.ProcessDataGrid2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox9.SuspendLayout()
        CType(Me.Chart3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        CType(Me.DataGridPCProcesReport, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage11.SuspendLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage18.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox22.SuspendLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage19.SuspendLayout()
        Me.TabControl3.SuspendLayout()
        Me.TabPage20.SuspendLayout()
        CType(Me.SplitContainer6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer6.Panel1.SuspendLayout()
        Me.SplitContainer6.Panel2.SuspendLayout()
        Me.SplitContainer6.SuspendLayout()
        CType(Me.DataGridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage21.SuspendLayout()
        Me.TabControl4.SuspendLayout()
        Me.TabPage22.SuspendLayout()
        CType(Me.DataGridView8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage23.SuspendLayout()
        Me.GroupBox26.SuspendLayout()
        CType(Me.DataGridView7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage27.SuspendLayout()
        CType(Me.SplitContainer8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer8.Panel1.SuspendLayout()
        Me.SplitContainer8.Panel2.SuspendLayout()
        Me.SplitContainer8.SuspendLayout()
        Me.ContextMenuStrip3.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.GroupBox30.SuspendLayout()
        Me.GroupBoxProcessorSNMP.SuspendLayout()
        CType(Me.DatagridviewProcessorSNMP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxMemorySNMP.SuspendLayout()
        CType(Me.DatagridviewMemorySNMP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxStorageSNMP.SuspendLayout()
        CType(Me.DatagridviewStorageSNMP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxNetworkSNMP.SuspendLayout()
        CType(Me.DatagridviewNetworkSNMP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxFanSNMP.SuspendLayout()
        CType(Me.DatagridviewFanSNMP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxPrinterSuppliesSNMP.SuspendLayout()
        CType(Me.DatagridviewPrinterSNMP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxTemperatureSNMP.SuspendLayout()
        CType(Me.DatagridviewTemperatureSNMP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage10.SuspendLayout()
        Me.GroupBox27.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage15.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.TabPage16.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox17.SuspendLayout()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox16.SuspendLayout()
        CType(Me.NumericUpDown13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage26.SuspendLayout()
        Me.GroupBox29.SuspendLayout()
        Me.GroupBox28.SuspendLayout()
        Me.TabPage24.SuspendLayout()
        Me.GroupBox25.SuspendLayout()
        Me.TabPage28.SuspendLayout()
        Me.GroupBox31.SuspendLayout()
        Me.TabPage29.SuspendLayout()
        Me.GroupBox35.SuspendLayout()
        CType(Me.NumericUpDown12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox34.SuspendLayout()
        Me.GroupBox33.SuspendLayout()
        Me.GroupBox32.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        CType(Me.ExclusionDatagrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.NumericUpDown10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ScheduleDatagrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage9.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(13, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(32, 13)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Filter"
        '
        'TextBox1
        '
        Me.TextBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(51, 14)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(1127, 24)
        Me.TextBox1.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.TextBox1, "Filter data grid")
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.SplitContainer1)
        Me.TabPage7.ImageKey = "process32.ico"
        Me.TabPage7.Location = New System.Drawing.Point(4, 31)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(1336, 730)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "report"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainer1.Location = New System.Drawing.Point(3, 3)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.Panel1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ReportDataGrid2)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.Button49)
        Me.SplitContainer1.Panel2.Controls.Add(Me.CheckBox6)
        Me.SplitContainer1.Panel2.Controls.Add(Me.ReportPCDataGrid2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.CheckBox5)
        Me.SplitContainer1.Panel2.Controls.Add(Me.CheckBox1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Button3)
        Me.SplitContainer1.Panel2.Controls.Add(Me.CheckBox3)
        Me.SplitContainer1.Panel2.Controls.Add(Me.ProgressBar1)
        Me.SplitContainer1.Size = New System.Drawing.Size(1330, 724)
        Me.SplitContainer1.SplitterDistance = 818
        Me.SplitContainer1.TabIndex = 8
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.Controls.Add(Me.PictureClosePanel)
        Me.Panel1.Controls.Add(Me.Label46)
        Me.Panel1.Location = New System.Drawing.Point(197, 696)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(473, 24)
        Me.Panel1.TabIndex = 1
        '
        'PictureClosePanel
        '
        Me.PictureClosePanel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureClosePanel.Image = My.Resources.Resources.close
        Me.PictureClosePanel.Location = New System.Drawing.Point(454, 3)
        Me.PictureClosePanel.Name = "PictureClosePanel"
        Me.PictureClosePanel.Size = New System.Drawing.Size(17, 17)
        Me.PictureClosePanel.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureClosePanel.TabIndex = 3
        Me.PictureClosePanel.TabStop = False
        '
        'Label46
        '
        Me.Label46.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(3, 8)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(341, 13)
        Me.Label46.TabIndex = 0
        Me.Label46.Text = "Excel Export for Selected Packages. Not implemented/readed from server, yet."
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ReportDataGrid2
        '
        Me.ReportDataGrid2.AllowUserToAddRows = False
        Me.ReportDataGrid2.AllowUserToDeleteRows = False
        Me.ReportDataGrid2.AllowUserToResizeRows = False
        Me.ReportDataGrid2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ReportDataGrid2.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ReportDataGrid2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.ReportDataGrid2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ReportDataGrid2.Location = New System.Drawing.Point(0, 0)
        Me.ReportDataGrid2.MultiSelect = False
        Me.ReportDataGrid2.Name = "ReportDataGrid2"
        Me.ReportDataGrid2.ReadOnly = True
        Me.ReportDataGrid2.RowHeadersVisible = False
        Me.ReportDataGrid2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ReportDataGrid2.Size = New System.Drawing.Size(815, 721)
        Me.ReportDataGrid2.TabIndex = 2
        '
        'Button49
        '
        Me.Button49.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button49.Enabled = False
        Me.Button49.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button49.ImageKey = "os32.ico"
        Me.Button49.ImageList = Me.ImageList_TabIco
        Me.Button49.Location = New System.Drawing.Point(413, 634)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(88, 40)
        Me.Button49.TabIndex = 10
        Me.Button49.Text = "Excel"
        Me.Button49.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.Button49, "Export in format Excel the software database, actually running")
        Me.Button49.UseVisualStyleBackColor = True
        '
        'ImageList_TabIco
        '
        Me.ImageList_TabIco.ImageStream = CType(resources.GetObject("ImageList_TabIco.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList_TabIco.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList_TabIco.Images.SetKeyName(0, "application16.ico")
        Me.ImageList_TabIco.Images.SetKeyName(1, "application32.ico")
        Me.ImageList_TabIco.Images.SetKeyName(2, "bios16.ico")
        Me.ImageList_TabIco.Images.SetKeyName(3, "bios32.ico")
        Me.ImageList_TabIco.Images.SetKeyName(4, "computer16.ico")
        Me.ImageList_TabIco.Images.SetKeyName(5, "computer32.ico")
        Me.ImageList_TabIco.Images.SetKeyName(6, "cpu16.ico")
        Me.ImageList_TabIco.Images.SetKeyName(7, "cpu32.ico")
        Me.ImageList_TabIco.Images.SetKeyName(8, "disk16.ico")
        Me.ImageList_TabIco.Images.SetKeyName(9, "disk32.ico")
        Me.ImageList_TabIco.Images.SetKeyName(10, "disk_mini.png")
        Me.ImageList_TabIco.Images.SetKeyName(11, "disk_mini2.png")
        Me.ImageList_TabIco.Images.SetKeyName(12, "event16.ico")
        Me.ImageList_TabIco.Images.SetKeyName(13, "event32.ico")
        Me.ImageList_TabIco.Images.SetKeyName(14, "lan16.ico")
        Me.ImageList_TabIco.Images.SetKeyName(15, "lan32.ico")
        Me.ImageList_TabIco.Images.SetKeyName(16, "license16.ico")
        Me.ImageList_TabIco.Images.SetKeyName(17, "license32.ico")
        Me.ImageList_TabIco.Images.SetKeyName(18, "memory16.ico")
        Me.ImageList_TabIco.Images.SetKeyName(19, "memory32.ico")
        Me.ImageList_TabIco.Images.SetKeyName(20, "network16.ico")
        Me.ImageList_TabIco.Images.SetKeyName(21, "network32.ico")
        Me.ImageList_TabIco.Images.SetKeyName(22, "network_mini.ico")
        Me.ImageList_TabIco.Images.SetKeyName(23, "os16.ico")
        Me.ImageList_TabIco.Images.SetKeyName(24, "os32.ico")
        Me.ImageList_TabIco.Images.SetKeyName(25, "print16.ico")
        Me.ImageList_TabIco.Images.SetKeyName(26, "print32.ico")
        Me.ImageList_TabIco.Images.SetKeyName(27, "printer16.ico")
        Me.ImageList_TabIco.Images.SetKeyName(28, "printer32.ico")
        Me.ImageList_TabIco.Images.SetKeyName(29, "process16.ico")
        Me.ImageList_TabIco.Images.SetKeyName(30, "process32.ico")
        Me.ImageList_TabIco.Images.SetKeyName(31, "report16.ico")
        Me.ImageList_TabIco.Images.SetKeyName(32, "report32.ico")
        Me.ImageList_TabIco.Images.SetKeyName(33, "report_Software32.ico")
        Me.ImageList_TabIco.Images.SetKeyName(34, "report_computer32.ico")
        Me.ImageList_TabIco.Images.SetKeyName(35, "report_ip32.ico")
        Me.ImageList_TabIco.Images.SetKeyName(36, "report_printer32.ico")
        Me.ImageList_TabIco.Images.SetKeyName(37, "report_process32.ico")
        Me.ImageList_TabIco.Images.SetKeyName(38, "report_server32.ico")
        Me.ImageList_TabIco.Images.SetKeyName(39, "server16.ico")
        Me.ImageList_TabIco.Images.SetKeyName(40, "server32.ico")
        Me.ImageList_TabIco.Images.SetKeyName(41, "service16.ico")
        Me.ImageList_TabIco.Images.SetKeyName(42, "service32.ico")
        Me.ImageList_TabIco.Images.SetKeyName(43, "software16.ico")
        Me.ImageList_TabIco.Images.SetKeyName(44, "software32.ico")
        Me.ImageList_TabIco.Images.SetKeyName(45, "startup16.ico")
        Me.ImageList_TabIco.Images.SetKeyName(46, "startup32.ico")
        Me.ImageList_TabIco.Images.SetKeyName(47, "targetondb.png")
        Me.ImageList_TabIco.Images.SetKeyName(48, "user32.ico")
        Me.ImageList_TabIco.Images.SetKeyName(49, "clock16.ico")
        Me.ImageList_TabIco.Images.SetKeyName(50, "stats16.ico")
        Me.ImageList_TabIco.Images.SetKeyName(51, "user16.ico")
        Me.ImageList_TabIco.Images.SetKeyName(52, "error16.ico")
        Me.ImageList_TabIco.Images.SetKeyName(53, "process_disk16.ico")
        Me.ImageList_TabIco.Images.SetKeyName(54, "process_mini16.ico")
        '
        'CheckBox6
        '
        Me.CheckBox6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Checked = True
        Me.CheckBox6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox6.Location = New System.Drawing.Point(281, 655)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(126, 17)
        Me.CheckBox6.TabIndex = 9
        Me.CheckBox6.Text = "Details on SharePoint"
        Me.ToolTip1.SetToolTip(Me.CheckBox6, "Display on SharePoint details for selected software. This info cannot be shown on" & _
        " menu. More click work on SharePoint site.")
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'ReportPCDataGrid2
        '
        Me.ReportPCDataGrid2.AllowUserToAddRows = False
        Me.ReportPCDataGrid2.AllowUserToDeleteRows = False
        Me.ReportPCDataGrid2.AllowUserToResizeRows = False
        Me.ReportPCDataGrid2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ReportPCDataGrid2.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ReportPCDataGrid2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.ReportPCDataGrid2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ReportPCDataGrid2.ContextMenuStrip = Me.ContextMenuReportSW
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle17.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ReportPCDataGrid2.DefaultCellStyle = DataGridViewCellStyle17
        Me.ReportPCDataGrid2.Location = New System.Drawing.Point(3, 0)
        Me.ReportPCDataGrid2.MultiSelect = False
        Me.ReportPCDataGrid2.Name = "ReportPCDataGrid2"
        Me.ReportPCDataGrid2.ReadOnly = True
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle35.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle35.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle35.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle35.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle35.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle35.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ReportPCDataGrid2.RowHeadersDefaultCellStyle = DataGridViewCellStyle35
        Me.ReportPCDataGrid2.RowHeadersVisible = False
        Me.ReportPCDataGrid2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ReportPCDataGrid2.Size = New System.Drawing.Size(502, 629)
        Me.ReportPCDataGrid2.TabIndex = 8
        '
        'ContextMenuReportSW
        '
        Me.ContextMenuReportSW.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UninstallToolStripMenuItem, Me.InteractiveUninstallToolStripMenuItem})
        Me.ContextMenuReportSW.Name = "ContextMenuReportSW"
        Me.ContextMenuReportSW.Size = New System.Drawing.Size(179, 48)
        '
        'UninstallToolStripMenuItem
        '
        Me.UninstallToolStripMenuItem.Name = "UninstallToolStripMenuItem"
        Me.UninstallToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.UninstallToolStripMenuItem.Text = "Uninstall"
        '
        'InteractiveUninstallToolStripMenuItem
        '
        Me.InteractiveUninstallToolStripMenuItem.Name = "InteractiveUninstallToolStripMenuItem"
        Me.InteractiveUninstallToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.InteractiveUninstallToolStripMenuItem.Text = "Interactive uninstall"
        '
        'CheckBox5
        '
        Me.CheckBox5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Checked = True
        Me.CheckBox5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox5.Location = New System.Drawing.Point(281, 635)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(122, 17)
        Me.CheckBox5.TabIndex = 7
        Me.CheckBox5.Text = "Group Same PC SW"
        Me.ToolTip1.SetToolTip(Me.CheckBox5, "Group the displayed result with the same pc, so showing only 1 result for each PC" & _
        " without duplication")
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Location = New System.Drawing.Point(3, 635)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(125, 17)
        Me.CheckBox1.TabIndex = 1
        Me.CheckBox1.Text = "Merge Same Pack"
        Me.ToolTip1.SetToolTip(Me.CheckBox1, "Merge the displayed result with the same pack name, so showing only 1 result for " & _
        "each pack name without duplication")
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button3.ImageKey = "process32.ico"
        Me.Button3.ImageList = Me.ImageList_TabIco
        Me.Button3.Location = New System.Drawing.Point(413, 680)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(88, 40)
        Me.Button3.TabIndex = 6
        Me.Button3.Text = "Refresh"
        Me.Button3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.Button3, "refresh report for the new selected date above")
        Me.Button3.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Checked = True
        Me.CheckBox3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox3.Location = New System.Drawing.Point(3, 655)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(114, 17)
        Me.CheckBox3.TabIndex = 4
        Me.CheckBox3.Text = "Split All Package"
        Me.ToolTip1.SetToolTip(Me.CheckBox3, "Eploding the Software package value containing more software")
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgressBar1.BackColor = System.Drawing.Color.White
        Me.ProgressBar1.ForeColor = System.Drawing.Color.SkyBlue
        Me.ProgressBar1.Location = New System.Drawing.Point(3, 681)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(404, 40)
        Me.ProgressBar1.Step = 1
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar1.TabIndex = 5
        '
        'Report_Datagrid
        '
        Me.Report_Datagrid.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolStripMenuItem2})
        Me.Report_Datagrid.Name = "Report_Datagrid"
        Me.Report_Datagrid.Size = New System.Drawing.Size(207, 48)
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(206, 22)
        Me.ToolStripMenuItem1.Text = "Uninstall"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(206, 22)
        Me.ToolStripMenuItem2.Text = "Interactive uninstall"
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.HeaderText = "Domain"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.HeaderText = "Computer"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.HeaderText = "User"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.CheckBox4)
        Me.TabPage5.Controls.Add(Me.gridUser)
        Me.TabPage5.ImageKey = "report32.ico"
        Me.TabPage5.Location = New System.Drawing.Point(4, 31)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(1336, 730)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "User"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New System.Drawing.Point(1256, 710)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(76, 17)
        Me.CheckBox4.TabIndex = 4
        Me.CheckBox4.Text = "Filtered out"
        Me.ToolTip1.SetToolTip(Me.CheckBox4, "Checking the follow about rows filtered out in terms of number of occurence")
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'gridUser
        '
        Me.gridUser.AllowUserToAddRows = False
        Me.gridUser.AllowUserToDeleteRows = False
        Me.gridUser.AllowUserToOrderColumns = True
        Me.gridUser.AllowUserToResizeRows = False
        Me.gridUser.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gridUser.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle20.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.gridUser.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle20
        Me.gridUser.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gridUser.ContextMenuStrip = Me.ContextMenuStrip_OS_User
        Me.gridUser.Location = New System.Drawing.Point(3, 3)
        Me.gridUser.MultiSelect = False
        Me.gridUser.Name = "gridUser"
        Me.gridUser.ReadOnly = True
        Me.gridUser.RowHeadersVisible = False
        Me.gridUser.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.gridUser.Size = New System.Drawing.Size(1329, 701)
        Me.gridUser.TabIndex = 3
        '
        'ContextMenuStrip_OS_User
        '
        Me.ContextMenuStrip_OS_User.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VNCConnectionToolStripMenuItem1})
        Me.ContextMenuStrip_OS_User.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip_OS_User.Size = New System.Drawing.Size(164, 26)
        '
        'VNCConnectionToolStripMenuItem1
        '
        Me.VNCConnectionToolStripMenuItem1.Name = "VNCConnectionToolStripMenuItem1"
        Me.VNCConnectionToolStripMenuItem1.Size = New System.Drawing.Size(163, 22)
        Me.VNCConnectionToolStripMenuItem1.Text = "VNC Connection"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Label70)
        Me.TabPage4.Controls.Add(Me.ComboBox9)
        Me.TabPage4.Controls.Add(Me.CheckBox10)
        Me.TabPage4.Controls.Add(Me.Label8)
        Me.TabPage4.Controls.Add(Me.ComboBox4)
        Me.TabPage4.Controls.Add(Me.SoftwareDataGrid3)
        Me.TabPage4.Controls.Add(Me.ListBox3)
        Me.TabPage4.Controls.Add(Me.CheckBox2)
        Me.TabPage4.ImageKey = "process16.ico"
        Me.TabPage4.Location = New System.Drawing.Point(4, 31)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(1336, 730)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Software"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Label70
        '
        Me.Label70.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(8, 662)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(64, 13)
        Me.Label70.TabIndex = 13
        Me.Label70.Text = "Order result:"
        '
        'ComboBox9
        '
        Me.ComboBox9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Items.AddRange(New Object() {"Name", "ID", "Version", "UID", "Sam Admin", "Transform", "Date", "Domain", "Computer", "OS"})
        Me.ComboBox9.Location = New System.Drawing.Point(95, 656)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Size = New System.Drawing.Size(147, 21)
        Me.ComboBox9.TabIndex = 12
        Me.ComboBox9.Text = "Version"
        '
        'CheckBox10
        '
        Me.CheckBox10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.Checked = True
        Me.CheckBox10.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox10.Location = New System.Drawing.Point(117, 710)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(125, 17)
        Me.CheckBox10.TabIndex = 10
        Me.CheckBox10.Text = "Merge Same Pack"
        Me.ToolTip1.SetToolTip(Me.CheckBox10, "Merge the displayed result with the same pack name, so showing only 1 result for " & _
        "each pack name without duplication")
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(7, 686)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(82, 13)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "SharePoint URL:"
        '
        'ComboBox4
        '
        Me.ComboBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Location = New System.Drawing.Point(95, 683)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(147, 21)
        Me.ComboBox4.TabIndex = 8
        '
        'SoftwareDataGrid3
        '
        Me.SoftwareDataGrid3.AllowUserToAddRows = False
        Me.SoftwareDataGrid3.AllowUserToDeleteRows = False
        Me.SoftwareDataGrid3.AllowUserToResizeRows = False
        Me.SoftwareDataGrid3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SoftwareDataGrid3.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SoftwareDataGrid3.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.SoftwareDataGrid3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SoftwareDataGrid3.Location = New System.Drawing.Point(244, 3)
        Me.SoftwareDataGrid3.MultiSelect = False
        Me.SoftwareDataGrid3.Name = "SoftwareDataGrid3"
        Me.SoftwareDataGrid3.ReadOnly = True
        Me.SoftwareDataGrid3.RowHeadersVisible = False
        Me.SoftwareDataGrid3.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.SoftwareDataGrid3.Size = New System.Drawing.Size(1089, 724)
        Me.SoftwareDataGrid3.TabIndex = 11
        '
        'ListBox3
        '
        Me.ListBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ListBox3.FormattingEnabled = True
        Me.ListBox3.Location = New System.Drawing.Point(7, 3)
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.Size = New System.Drawing.Size(235, 641)
        Me.ListBox3.TabIndex = 7
        '
        'CheckBox2
        '
        Me.CheckBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(7, 710)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(103, 17)
        Me.CheckBox2.TabIndex = 1
        Me.CheckBox2.Text = "Consolidation"
        Me.ToolTip1.SetToolTip(Me.CheckBox2, "Visualization selection with software consolidation view")
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.HeaderText = "Publisher"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.HeaderText = "Application Name"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.HeaderText = "Version"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.HeaderText = "Comments"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        '
        'DataGridViewCheckBoxColumn4
        '
        Me.DataGridViewCheckBoxColumn4.HeaderText = "License"
        Me.DataGridViewCheckBoxColumn4.Name = "DataGridViewCheckBoxColumn4"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Label56)
        Me.TabPage3.Controls.Add(Me.ComboBox5)
        Me.TabPage3.Controls.Add(Me.Label7)
        Me.TabPage3.Controls.Add(Me.ComboBox3)
        Me.TabPage3.Controls.Add(Me.ListBox2)
        Me.TabPage3.Controls.Add(Me.gridProcess)
        Me.TabPage3.ImageKey = "memory32.ico"
        Me.TabPage3.Location = New System.Drawing.Point(4, 31)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(1336, 730)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Process"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Label56
        '
        Me.Label56.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(1, 679)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(64, 13)
        Me.Label56.TabIndex = 9
        Me.Label56.Text = "Order result:"
        '
        'ComboBox5
        '
        Me.ComboBox5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Items.AddRange(New Object() {"Version", "UID", "Sam Admin", "Transform", "Date", "Domain", "OS"})
        Me.ComboBox5.Location = New System.Drawing.Point(110, 673)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(125, 21)
        Me.ComboBox5.TabIndex = 7
        Me.ComboBox5.Text = "Version"
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(1, 703)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(82, 13)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "SharePoint URL:"
        '
        'ComboBox3
        '
        Me.ComboBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(110, 700)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(125, 21)
        Me.ComboBox3.TabIndex = 5
        '
        'ListBox2
        '
        Me.ListBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.Location = New System.Drawing.Point(3, 3)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(235, 654)
        Me.ListBox2.TabIndex = 4
        '
        'gridProcess
        '
        Me.gridProcess.AllowUserToAddRows = False
        Me.gridProcess.AllowUserToDeleteRows = False
        Me.gridProcess.AllowUserToOrderColumns = True
        Me.gridProcess.AllowUserToResizeRows = False
        DataGridViewCellStyle22.NullValue = Nothing
        Me.gridProcess.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle22
        Me.gridProcess.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gridProcess.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle25.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle25.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle25.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle25.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle25.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.gridProcess.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle25
        Me.gridProcess.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle26.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle26.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle26.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle26.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle26.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.gridProcess.DefaultCellStyle = DataGridViewCellStyle26
        Me.gridProcess.Location = New System.Drawing.Point(241, 3)
        Me.gridProcess.MultiSelect = False
        Me.gridProcess.Name = "gridProcess"
        Me.gridProcess.ReadOnly = True
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle27.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle27.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle27.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle27.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle27.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.gridProcess.RowHeadersDefaultCellStyle = DataGridViewCellStyle27
        Me.gridProcess.RowHeadersVisible = False
        Me.gridProcess.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.gridProcess.Size = New System.Drawing.Size(1092, 718)
        Me.gridProcess.TabIndex = 3
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.gridOS)
        Me.TabPage2.ImageKey = "lan32.ico"
        Me.TabPage2.Location = New System.Drawing.Point(4, 31)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1336, 730)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "OS"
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
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle28.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle28.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle28.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle28.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle28.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.gridOS.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle28
        Me.gridOS.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gridOS.ContextMenuStrip = Me.ContextMenuStrip_OS_User
        Me.gridOS.Location = New System.Drawing.Point(3, 3)
        Me.gridOS.MultiSelect = False
        Me.gridOS.Name = "gridOS"
        Me.gridOS.ReadOnly = True
        Me.gridOS.RowHeadersVisible = False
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
    End Sub

End Class
