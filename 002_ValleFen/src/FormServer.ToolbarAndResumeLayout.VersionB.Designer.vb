Partial Class FormServer
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart25()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormServer))
        Me.DataGridViewTextBoxColumn3250.HeaderText = baa.bae.BN
        Me.DataGridViewTextBoxColumn3250.Name = baa.bae.Bjg
        Me.DataGridViewTextBoxColumn3251.HeaderText = baa.bae.CY
        Me.DataGridViewTextBoxColumn3251.Name = baa.bae.BjH
        Me.DataGridViewTextBoxColumn3252.HeaderText = baa.bae.dY
        Me.DataGridViewTextBoxColumn3252.Name = baa.bae.Bjh
        Me.DataGridViewCheckBoxColumn673.HeaderText = baa.bae.EW
        Me.DataGridViewCheckBoxColumn673.Name = baa.bae.BjI
        Me.DataGridViewTextBoxColumn3253.HeaderText = baa.bae.bW
        Me.DataGridViewTextBoxColumn3253.Name = baa.bae.Bji
        Me.DataGridViewTextBoxColumn3253.Width = 250
        Me.DataGridViewTextBoxColumn3254.HeaderText = baa.bae.bw
        Me.DataGridViewTextBoxColumn3254.Name = baa.bae.BjJ
        Me.DataGridViewTextBoxColumn3254.Width = 150
        Me.DataGridViewTextBoxColumn3255.HeaderText = baa.bae.bX
        Me.DataGridViewTextBoxColumn3255.Name = baa.bae.Bjj
        Me.DataGridViewTextBoxColumn3255.Width = 150
        Me.DataGridViewTextBoxColumn3256.HeaderText = baa.bae.Yp
        Me.DataGridViewTextBoxColumn3256.Name = baa.bae.BjK
        Me.DataGridViewTextBoxColumn3256.Width = 50
        Me.DataGridViewTextBoxColumn3257.HeaderText = baa.bae.Gx
        Me.DataGridViewTextBoxColumn3257.Name = baa.bae.Bjk
        Me.DataGridViewTextBoxColumn3257.Width = 50
        Me.DataGridViewTextBoxColumn3258.HeaderText = baa.bae.FG
        Me.DataGridViewTextBoxColumn3258.Name = baa.bae.BjL
        Me.DataGridViewTextBoxColumn3258.Width = 50
        Me.DataGridViewCheckBoxColumn674.HeaderText = baa.bae.Fu
        Me.DataGridViewCheckBoxColumn674.Name = baa.bae.Bjl
        Me.DataGridViewCheckBoxColumn674.Width = 50
        Me.DataGridViewTextBoxColumn3259.HeaderText = baa.bae.dV
        Me.DataGridViewTextBoxColumn3259.Name = baa.bae.BjM
        Me.DataGridViewTextBoxColumn3260.HeaderText = baa.bae.BN
        Me.DataGridViewTextBoxColumn3260.Name = baa.bae.Bjm
        Me.DataGridViewTextBoxColumn3261.HeaderText = baa.bae.CY
        Me.DataGridViewTextBoxColumn3261.Name = baa.bae.BjN
        Me.DataGridViewTextBoxColumn3262.HeaderText = baa.bae.dY
        Me.DataGridViewTextBoxColumn3262.Name = baa.bae.Bjn
        Me.DataGridViewCheckBoxColumn675.HeaderText = baa.bae.EW
        Me.DataGridViewCheckBoxColumn675.Name = baa.bae.BjO
        Me.DataGridViewTextBoxColumn3263.HeaderText = baa.bae.bW
        Me.DataGridViewTextBoxColumn3263.Name = baa.bae.Bjo
        Me.DataGridViewTextBoxColumn3263.Width = 250
        Me.DataGridViewTextBoxColumn3264.HeaderText = baa.bae.bw
        Me.DataGridViewTextBoxColumn3264.Name = baa.bae.BjP
        Me.DataGridViewTextBoxColumn3264.Width = 150
        Me.DataGridViewTextBoxColumn3265.HeaderText = baa.bae.bX
        Me.DataGridViewTextBoxColumn3265.Name = baa.bae.Bjp
        Me.DataGridViewTextBoxColumn3265.Width = 150
        Me.DataGridViewTextBoxColumn3266.HeaderText = baa.bae.Yp
        Me.DataGridViewTextBoxColumn3266.Name = baa.bae.BjQ
        Me.DataGridViewTextBoxColumn3266.Width = 50
        Me.DataGridViewTextBoxColumn3267.HeaderText = baa.bae.Gx
        Me.DataGridViewTextBoxColumn3267.Name = baa.bae.Bjq
        Me.DataGridViewTextBoxColumn3267.Width = 50
        Me.DataGridViewTextBoxColumn3268.HeaderText = baa.bae.FG
        Me.DataGridViewTextBoxColumn3268.Name = baa.bae.BjR
        Me.DataGridViewTextBoxColumn3268.Width = 50
        Me.DataGridViewCheckBoxColumn676.HeaderText = baa.bae.Fu
        Me.DataGridViewCheckBoxColumn676.Name = baa.bae.Bjr
        Me.DataGridViewCheckBoxColumn676.Width = 50
        Me.DataGridViewTextBoxColumn3269.HeaderText = baa.bae.dV
        Me.DataGridViewTextBoxColumn3269.Name = baa.bae.BjS
        Me.DataGridViewTextBoxColumn3270.HeaderText = baa.bae.BN
        Me.DataGridViewTextBoxColumn3270.Name = baa.bae.Bjs
        Me.DataGridViewTextBoxColumn3271.HeaderText = baa.bae.CY
        Me.DataGridViewTextBoxColumn3271.Name = baa.bae.BjT
        Me.DataGridViewTextBoxColumn3272.HeaderText = baa.bae.dY
        Me.DataGridViewTextBoxColumn3272.Name = baa.bae.Bjt
        Me.DataGridViewCheckBoxColumn677.HeaderText = baa.bae.EW
        Me.DataGridViewCheckBoxColumn677.Name = baa.bae.BjU
        Me.DataGridViewTextBoxColumn3273.HeaderText = baa.bae.bW
        Me.DataGridViewTextBoxColumn3273.Name = baa.bae.Bju
        Me.DataGridViewTextBoxColumn3273.Width = 250
        Me.DataGridViewTextBoxColumn3274.HeaderText = baa.bae.bw
        Me.DataGridViewTextBoxColumn3274.Name = baa.bae.BjV
        Me.DataGridViewTextBoxColumn3274.Width = 150
        Me.DataGridViewTextBoxColumn3275.HeaderText = baa.bae.bX
        Me.DataGridViewTextBoxColumn3275.Name = baa.bae.Bjv
        Me.DataGridViewTextBoxColumn3275.Width = 150
        Me.DataGridViewTextBoxColumn3276.HeaderText = baa.bae.Yp
        Me.DataGridViewTextBoxColumn3276.Name = baa.bae.BjW
        Me.DataGridViewTextBoxColumn3276.Width = 50
        Me.DataGridViewTextBoxColumn3277.HeaderText = baa.bae.Gx
        Me.DataGridViewTextBoxColumn3277.Name = baa.bae.Bjw
        Me.DataGridViewTextBoxColumn3277.Width = 50
        Me.DataGridViewTextBoxColumn3278.HeaderText = baa.bae.FG
        Me.DataGridViewTextBoxColumn3278.Name = baa.bae.BjX
        Me.DataGridViewTextBoxColumn3278.Width = 50
        Me.DataGridViewCheckBoxColumn678.HeaderText = baa.bae.Fu
        Me.DataGridViewCheckBoxColumn678.Name = baa.bae.Bjx
        Me.DataGridViewCheckBoxColumn678.Width = 50
        Me.DataGridViewTextBoxColumn3279.HeaderText = baa.bae.dV
        Me.DataGridViewTextBoxColumn3279.Name = baa.bae.BjY
        Me.DataGridViewTextBoxColumn3280.HeaderText = baa.bae.BN
        Me.DataGridViewTextBoxColumn3280.Name = baa.bae.Bjy
        Me.DataGridViewTextBoxColumn3281.HeaderText = baa.bae.CY
        Me.DataGridViewTextBoxColumn3281.Name = baa.bae.BjZ
        Me.DataGridViewTextBoxColumn3282.HeaderText = baa.bae.dY
        Me.DataGridViewTextBoxColumn3282.Name = baa.bae.Bjz
        Me.DataGridViewCheckBoxColumn679.HeaderText = baa.bae.EW
        Me.DataGridViewCheckBoxColumn679.Name = baa.bae.BKA
        Me.DataGridViewTextBoxColumn3289.HeaderText = baa.bae.dV
        Me.DataGridViewTextBoxColumn3289.Name = baa.bae.BKa
        Me.DataGridViewTextBoxColumn3290.HeaderText = baa.bae.BN
        Me.DataGridViewTextBoxColumn3290.Name = baa.bae.BKB
        Me.DataGridViewTextBoxColumn3291.HeaderText = baa.bae.CY
        Me.DataGridViewTextBoxColumn3291.Name = baa.bae.BKb
        Me.DataGridViewTextBoxColumn3292.HeaderText = baa.bae.dY
        Me.DataGridViewTextBoxColumn3292.Name = baa.bae.BKC
        Me.DataGridViewCheckBoxColumn681.HeaderText = baa.bae.EW
        Me.DataGridViewCheckBoxColumn681.Name = baa.bae.BKc
        Me.Bt_filter.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Bt_filter.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Bt_filter.Enabled = False
        Me.Bt_filter.ImageKey = baa.bae.Du
        Me.Bt_filter.ImageList = Me.ImageList_TabIco
        Me.Bt_filter.Location = New System.Drawing.Point(1228, 10)
        Me.Bt_filter.Name = baa.bae.BKD
        Me.Bt_filter.Size = New System.Drawing.Size(38, 33)
        Me.Bt_filter.TabIndex = 13
        Me.ToolTip1.SetToolTip(Me.Bt_filter, baa.bae.BKd)
        Me.Bt_filter.UseVisualStyleBackColor = True
        Me.Bt_excel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Bt_excel.Enabled = False
        Me.Bt_excel.ImageKey = baa.bae.DU
        Me.Bt_excel.ImageList = Me.ImageList_TabIco
        Me.Bt_excel.Location = New System.Drawing.Point(1317, 10)
        Me.Bt_excel.Name = baa.bae.BKE
        Me.Bt_excel.Size = New System.Drawing.Size(39, 33)
        Me.Bt_excel.TabIndex = 12
        Me.ToolTip1.SetToolTip(Me.Bt_excel, baa.bae.BKe)
        Me.Bt_excel.UseVisualStyleBackColor = True
        Me.Bt_print.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Bt_print.Enabled = False
        Me.Bt_print.ImageKey = baa.bae.aq
        Me.Bt_print.ImageList = Me.ImageList_TabIco
        Me.Bt_print.Location = New System.Drawing.Point(1272, 10)
        Me.Bt_print.Name = baa.bae.BKF
        Me.Bt_print.Size = New System.Drawing.Size(39, 33)
        Me.Bt_print.TabIndex = 10
        Me.ToolTip1.SetToolTip(Me.Bt_print, baa.bae.BKf)
        Me.Bt_print.UseVisualStyleBackColor = True
        Me.Bt_Update.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Bt_Update.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Bt_Update.Enabled = False
        Me.Bt_Update.ImageKey = baa.bae.DY
        Me.Bt_Update.ImageList = Me.ImageList_TabIco
        Me.Bt_Update.Location = New System.Drawing.Point(1184, 10)
        Me.Bt_Update.Name = baa.bae.BKG
        Me.Bt_Update.Size = New System.Drawing.Size(38, 33)
        Me.Bt_Update.TabIndex = 9
        Me.ToolTip1.SetToolTip(Me.Bt_Update, baa.bae.sp)
        Me.Bt_Update.UseVisualStyleBackColor = True
        Me.Timer_SQLServerDown.Enabled = True
        Me.Timer_SQLServerDown.Interval = 1000
        Me.Timer1.Interval = 500
        Me.ContextMenuStrip1.Name = baa.bae.qf
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(61, 4)
        Me.populate_computer_extra.Interval = 250
        Me.ContextMenuStrip2.Name = baa.bae.qo
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(61, 4)
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1368, 826)
        Me.Controls.Add(Me.Bt_filter)
        Me.Controls.Add(Me.Bt_excel)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Bt_print)
        Me.Controls.Add(Me.Bt_Update)
        Me.Controls.Add(Me.ShareGridReportPCSoftware)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject(baa.bae.x), System.Drawing.Icon)
        Me.Name = baa.bae.BKg
        Me.Opacity = 0R
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = baa.bae.dQ
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.TabPage7.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureClosePanel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportDataGrid2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportPCDataGrid2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuReportSW.ResumeLayout(False)
        Me.Report_Datagrid.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        CType(Me.gridUser, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip_OS_User.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.SoftwareDataGrid3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.gridProcess, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.gridOS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        CType(Me.DataGridBios, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridPhysicalDisk, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridNetwork, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DisplayDataGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridVideo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridProcessor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridDisk, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComputerDataGrid2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Computers.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.GroupBox21.ResumeLayout(False)
        CType(Me.Chart5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        CType(Me.Chart2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage25.ResumeLayout(False)
        Me.SplitContainer7.Panel1.ResumeLayout(False)
        Me.SplitContainer7.Panel1.PerformLayout()
        Me.SplitContainer7.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer7.ResumeLayout(False)
        CType(Me.PrinterGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ShareGridReportPCSoftware.ResumeLayout(False)
        Me.TabPage17.ResumeLayout(False)
        Me.SplitContainer5.Panel1.ResumeLayout(False)
        Me.SplitContainer5.Panel1.PerformLayout()
        Me.SplitContainer5.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer5.ResumeLayout(False)
        CType(Me.ServiceDataGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage30.ResumeLayout(False)
        Me.SplitContainer9.Panel1.ResumeLayout(False)
        Me.SplitContainer9.Panel1.PerformLayout()
        Me.SplitContainer9.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer9.ResumeLayout(False)
        CType(Me.StartupGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage31.ResumeLayout(False)
        Me.SplitContainer10.Panel1.ResumeLayout(False)
        Me.SplitContainer10.Panel1.PerformLayout()
        Me.SplitContainer10.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer10.ResumeLayout(False)
        CType(Me.ShareGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage12.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage13.ResumeLayout(False)
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        Me.SplitContainer3.Panel2.PerformLayout()
        CType(Me.SplitContainer3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer3.ResumeLayout(False)
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatagridViewUserReportSam, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage14.ResumeLayout(False)
        Me.SplitContainer4.Panel1.ResumeLayout(False)
        Me.SplitContainer4.Panel1.PerformLayout()
        Me.SplitContainer4.Panel2.ResumeLayout(False)
        Me.SplitContainer4.Panel2.PerformLayout()
        CType(Me.SplitContainer4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer4.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox14.ResumeLayout(False)
        CType(Me.SamSoftware, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TargetDatagridSam, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxReference.ResumeLayout(False)
        Me.GroupBoxReference.PerformLayout()
        CType(Me.DataGridViewReference, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        CType(Me.ProcessDataGrid2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox9.ResumeLayout(False)
        CType(Me.Chart3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.DataGridPCProcesReport, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage11.ResumeLayout(False)
        Me.TabPage11.PerformLayout()
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.PerformLayout()
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.Panel2.PerformLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage18.ResumeLayout(False)
        Me.TabPage18.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage19.ResumeLayout(False)
        Me.TabControl3.ResumeLayout(False)
        Me.TabPage20.ResumeLayout(False)
        Me.TabPage20.PerformLayout()
        Me.SplitContainer6.Panel1.ResumeLayout(False)
        Me.SplitContainer6.Panel1.PerformLayout()
        Me.SplitContainer6.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer6.ResumeLayout(False)
        CType(Me.DataGridView5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage21.ResumeLayout(False)
        Me.TabControl4.ResumeLayout(False)
        Me.TabPage22.ResumeLayout(False)
        Me.TabPage22.PerformLayout()
        CType(Me.DataGridView8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage23.ResumeLayout(False)
        Me.TabPage23.PerformLayout()
        Me.GroupBox26.ResumeLayout(False)
        Me.GroupBox26.PerformLayout()
        CType(Me.DataGridView7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage27.ResumeLayout(False)
        Me.SplitContainer8.Panel1.ResumeLayout(False)
        Me.SplitContainer8.Panel1.PerformLayout()
        Me.SplitContainer8.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer8.ResumeLayout(False)
        Me.ContextMenuStrip3.ResumeLayout(False)
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.GroupBox30.ResumeLayout(False)
        Me.GroupBox30.PerformLayout()
        Me.GroupBoxProcessorSNMP.ResumeLayout(False)
        CType(Me.DatagridviewProcessorSNMP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxMemorySNMP.ResumeLayout(False)
        CType(Me.DatagridviewMemorySNMP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxStorageSNMP.ResumeLayout(False)
        CType(Me.DatagridviewStorageSNMP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxNetworkSNMP.ResumeLayout(False)
        CType(Me.DatagridviewNetworkSNMP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxFanSNMP.ResumeLayout(False)
        CType(Me.DatagridviewFanSNMP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxPrinterSuppliesSNMP.ResumeLayout(False)
        CType(Me.DatagridviewPrinterSNMP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxTemperatureSNMP.ResumeLayout(False)
        CType(Me.DatagridviewTemperatureSNMP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage10.ResumeLayout(False)
        Me.GroupBox27.ResumeLayout(False)
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage15.ResumeLayout(False)
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.TabPage16.ResumeLayout(False)
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox24.PerformLayout()
        CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        CType(Me.NumericUpDown13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage26.ResumeLayout(False)
        Me.GroupBox29.ResumeLayout(False)
        Me.GroupBox29.PerformLayout()
        Me.GroupBox28.ResumeLayout(False)
        Me.GroupBox28.PerformLayout()
        Me.TabPage24.ResumeLayout(False)
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox25.PerformLayout()
        Me.TabPage28.ResumeLayout(False)
        Me.GroupBox31.ResumeLayout(False)
        Me.GroupBox31.PerformLayout()
        Me.TabPage29.ResumeLayout(False)
        Me.GroupBox35.ResumeLayout(False)
        Me.GroupBox35.PerformLayout()
        CType(Me.NumericUpDown12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox34.ResumeLayout(False)
        Me.GroupBox34.PerformLayout()
        Me.GroupBox33.ResumeLayout(False)
        Me.GroupBox33.PerformLayout()
        Me.GroupBox32.ResumeLayout(False)
        Me.GroupBox32.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        CType(Me.ExclusionDatagrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.NumericUpDown10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ScheduleDatagrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage9.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
