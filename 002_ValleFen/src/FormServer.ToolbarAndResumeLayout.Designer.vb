Partial Class FormServer
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart31()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormServer))
        DataGridViewTextBoxColumn3263.Width = 250
        DataGridViewTextBoxColumn3264.HeaderText = "Capacité"
        DataGridViewTextBoxColumn3264.MinimumWidth = 8
        DataGridViewTextBoxColumn3264.Name = "Fabricant"
        DataGridViewTextBoxColumn3264.Width = 150
        DataGridViewTextBoxColumn3265.HeaderText = "Série"
        DataGridViewTextBoxColumn3265.MinimumWidth = 8
        DataGridViewTextBoxColumn3265.Name = "Numérodeséries"
        DataGridViewTextBoxColumn3265.Width = 150
        DataGridViewTextBoxColumn3266.HeaderText = "Etat "
        DataGridViewTextBoxColumn3266.MinimumWidth = 8
        DataGridViewTextBoxColumn3266.Name = "Capacité"
        DataGridViewTextBoxColumn3266.Width = 50
        DataGridViewTextBoxColumn3267.HeaderText = "OK"
        DataGridViewTextBoxColumn3267.MinimumWidth = 8
        DataGridViewTextBoxColumn3267.Name = "Capacitélibre"
        DataGridViewTextBoxColumn3267.Width = 50
        DataGridViewTextBoxColumn3268.HeaderText = "Type"
        DataGridViewTextBoxColumn3268.MinimumWidth = 8
        DataGridViewTextBoxColumn3268.Name = "nbtotal"
        DataGridViewTextBoxColumn3268.Width = 50
        DataGridViewCheckBoxColumn676.HeaderText = "Systeme"
        DataGridViewCheckBoxColumn676.MinimumWidth = 8
        DataGridViewCheckBoxColumn676.Name = "operatingsystem"
        DataGridViewCheckBoxColumn676.Width = 50
        DataGridViewTextBoxColumn3269.HeaderText = "Adresse Mac"
        DataGridViewTextBoxColumn3269.MinimumWidth = 8
        DataGridViewTextBoxColumn3269.Name = "versionos"
        DataGridViewTextBoxColumn3269.Width = 150
        DataGridViewTextBoxColumn3270.HeaderText = "Adresse ipv4"
        DataGridViewTextBoxColumn3270.MinimumWidth = 8
        DataGridViewTextBoxColumn3270.Name = "macdress"
        DataGridViewTextBoxColumn3270.Width = 150
        DataGridViewTextBoxColumn3271.HeaderText = "SurÚsservices"
        DataGridViewTextBoxColumn3271.MinimumWidth = 8
        DataGridViewTextBoxColumn3271.Name = "ipdress"
        DataGridViewTextBoxColumn3271.Width = 150
        DataGridViewTextBoxColumn3272.HeaderText = "Equipement R"
        DataGridViewTextBoxColumn3272.MinimumWidth = 8
        DataGridViewTextBoxColumn3272.Name = "suiteservices"
        DataGridViewTextBoxColumn3272.Width = 150
        DataGridViewCheckBoxColumn677.HeaderText = "UsbTyp"
        DataGridViewCheckBoxColumn677.MinimumWidth = 8
        DataGridViewCheckBoxColumn677.Name = "Equipementressource"
        DataGridViewCheckBoxColumn677.Width = 150
        DataGridViewTextBoxColumn3273.HeaderText = "Fabricant"
        DataGridViewTextBoxColumn3273.MinimumWidth = 8
        DataGridViewTextBoxColumn3273.Name = "Fabricant"
        DataGridViewTextBoxColumn3273.Width = 250
        DataGridViewTextBoxColumn3274.HeaderText = "Capacité"
        DataGridViewTextBoxColumn3274.MinimumWidth = 8
        DataGridViewTextBoxColumn3274.Name = "Fabricant"
        DataGridViewTextBoxColumn3274.Width = 150
        DataGridViewTextBoxColumn3275.HeaderText = "Série"
        DataGridViewTextBoxColumn3275.MinimumWidth = 8
        DataGridViewTextBoxColumn3275.Name = "Numérodeséries"
        DataGridViewTextBoxColumn3275.Width = 150
        DataGridViewTextBoxColumn3276.HeaderText = "Etat "
        DataGridViewTextBoxColumn3276.MinimumWidth = 8
        DataGridViewTextBoxColumn3276.Name = "Etat"
        DataGridViewTextBoxColumn3276.Width = 50
        DataGridViewTextBoxColumn3277.HeaderText = "OK"
        DataGridViewTextBoxColumn3277.MinimumWidth = 8
        DataGridViewTextBoxColumn3277.Name = "Capacitélibre"
        DataGridViewTextBoxColumn3277.Width = 50
        DataGridViewTextBoxColumn3278.HeaderText = "Type"
        DataGridViewTextBoxColumn3278.MinimumWidth = 8
        DataGridViewTextBoxColumn3278.Name = "nbtotal"
        DataGridViewTextBoxColumn3278.Width = 50
        DataGridViewCheckBoxColumn678.HeaderText = "Systeme"
        DataGridViewCheckBoxColumn678.MinimumWidth = 8
        DataGridViewCheckBoxColumn678.Name = "operatingsystem"
        DataGridViewCheckBoxColumn678.Width = 50
        DataGridViewTextBoxColumn3279.HeaderText = "Adresse Mac"
        DataGridViewTextBoxColumn3279.MinimumWidth = 8
        DataGridViewTextBoxColumn3279.Name = "versionos"
        DataGridViewTextBoxColumn3279.Width = 150
        DataGridViewTextBoxColumn3280.HeaderText = "Adresse ipv4"
        DataGridViewTextBoxColumn3280.MinimumWidth = 8
        DataGridViewTextBoxColumn3280.Name = "macdress"
        DataGridViewTextBoxColumn3280.Width = 150
        DataGridViewTextBoxColumn3281.HeaderText = "SurÚsservices"
        DataGridViewTextBoxColumn3281.MinimumWidth = 8
        DataGridViewTextBoxColumn3281.Name = "ipdress"
        DataGridViewTextBoxColumn3281.Width = 150
        DataGridViewTextBoxColumn3282.HeaderText = "Equipement R"
        DataGridViewTextBoxColumn3282.MinimumWidth = 8
        DataGridViewTextBoxColumn3282.Name = "suiteservices"
        DataGridViewTextBoxColumn3282.Width = 150
        DataGridViewCheckBoxColumn679.HeaderText = "UsbTyp"
        DataGridViewCheckBoxColumn679.MinimumWidth = 8
        DataGridViewCheckBoxColumn679.Name = "Equipementressource"
        DataGridViewCheckBoxColumn679.Width = 150
        DataGridViewTextBoxColumn3289.HeaderText = "Adresse Mac"
        DataGridViewTextBoxColumn3289.MinimumWidth = 8
        DataGridViewTextBoxColumn3289.Name = "versionos"
        DataGridViewTextBoxColumn3289.Width = 150
        DataGridViewTextBoxColumn3290.HeaderText = "Adresse ipv4"
        DataGridViewTextBoxColumn3290.MinimumWidth = 8
        DataGridViewTextBoxColumn3290.Name = "macdress"
        DataGridViewTextBoxColumn3290.Width = 150
        DataGridViewTextBoxColumn3291.HeaderText = "SurÚsservices"
        DataGridViewTextBoxColumn3291.MinimumWidth = 8
        DataGridViewTextBoxColumn3291.Name = "ipdress"
        DataGridViewTextBoxColumn3291.Width = 150
        DataGridViewTextBoxColumn3292.HeaderText = "Equipement R"
        DataGridViewTextBoxColumn3292.MinimumWidth = 8
        DataGridViewTextBoxColumn3292.Name = "suiteservices"
        DataGridViewTextBoxColumn3292.Width = 150
        DataGridViewCheckBoxColumn681.HeaderText = "UsbTyp"
        DataGridViewCheckBoxColumn681.MinimumWidth = 8
        DataGridViewCheckBoxColumn681.Name = "Equipementressource"
        DataGridViewCheckBoxColumn681.Width = 150
        Bt_filter.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Bt_filter.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Bt_filter.Enabled = False
        Bt_filter.ImageKey = "R.Filter.ico"
        Bt_filter.ImageList = ImageList_TabIco
        Bt_filter.Location = New System.Drawing.Point(1228, 10)
        Bt_filter.Name = "Bt_filter"
        Bt_filter.Size = New System.Drawing.Size(38, 33)
        Bt_filter.TabIndex = 13
        ToolTip1.SetToolTip(Bt_filter, "Filtre")
        Bt_filter.UseVisualStyleBackColor = True
        Bt_excel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Bt_excel.Enabled = False
        Bt_excel.ImageKey = "OfficeExcelIco.ico"
        Bt_excel.ImageList = ImageList_TabIco
        Bt_excel.Location = New System.Drawing.Point(1317, 10)
        Bt_excel.Name = "Bt_excel"
        Bt_excel.Size = New System.Drawing.Size(39, 33)
        Bt_excel.TabIndex = 12
        ToolTip1.SetToolTip(Bt_excel, "Exporter vers Excel")
        Bt_excel.UseVisualStyleBackColor = True
        Bt_print.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Bt_print.Enabled = False
        Bt_print.ImageKey = "Report.ico"
        Bt_print.ImageList = ImageList_TabIco
        Bt_print.Location = New System.Drawing.Point(1272, 10)
        Bt_print.Name = "Bt_print"
        Bt_print.Size = New System.Drawing.Size(39, 33)
        Bt_print.TabIndex = 10
        ToolTip1.SetToolTip(Bt_print, "Exporter vers Pdf")
        Bt_print.UseVisualStyleBackColor = True
        Bt_Update.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Bt_Update.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Bt_Update.Enabled = False
        Bt_Update.ImageKey = "Upd.ico"
        Bt_Update.ImageList = ImageList_TabIco
        Bt_Update.Location = New System.Drawing.Point(1184, 10)
        Bt_Update.Name = "Bt_Update"
        Bt_Update.Size = New System.Drawing.Size(38, 33)
        Bt_Update.TabIndex = 9
        ToolTip1.SetToolTip(Bt_Update, "Updater")
        Bt_Update.UseVisualStyleBackColor = True
        Timer_SQLServerDown.Enabled = True
        Timer_SQLServerDown.Interval = 1000
        Timer1.Interval = 500
        populate_computer_extra.Interval = 250
        ContextMenuStrip2.ImageScalingSize = New System.Drawing.Size(24, 24)
        ContextMenuStrip2.Name = "ContextMenuStrip2"
        ContextMenuStrip2.Size = New System.Drawing.Size(61, 4)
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
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormServer"
        Me.Opacity = 0.0R
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Formserver"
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
        Me.TabControl5.ResumeLayout(False)
        Me.TabPage33.ResumeLayout(False)
        Me.TabPage32.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.NumericUpDown10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ScheduleDatagrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage34.ResumeLayout(False)
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        CType(Me.ExclusionDatagrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage15.ResumeLayout(False)
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.TabPage16.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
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
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox25.PerformLayout()
        Me.TabPage28.ResumeLayout(False)
        Me.GroupBox31.ResumeLayout(False)
        Me.GroupBox31.PerformLayout()
        Me.TabPage29.ResumeLayout(False)
        Me.GroupBox35.ResumeLayout(False)
        Me.GroupBox35.PerformLayout()
        CType(Me.NumericUpDown11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox34.ResumeLayout(False)
        Me.GroupBox34.PerformLayout()
        Me.GroupBox33.ResumeLayout(False)
        Me.GroupBox33.PerformLayout()
        Me.GroupBox32.ResumeLayout(False)
        Me.GroupBox32.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
