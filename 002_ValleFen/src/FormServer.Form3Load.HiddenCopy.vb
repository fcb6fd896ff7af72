' Sets up the column layout and row colours of the report grids on the server form when the load
' handler runs. Form3_Load adds each grid's columns with Columns.Add(name, header), passing the
' same bae member for both, so later code can find a column by that value through Columns(name).
' Many grids end with a column keyed by bae.dY, whose display format is set from bae.Hg right
' after it is added. Most grids then get the same banded look: Azure rows, White alternate rows
' and SkyBlue selection. The user grid's layout also depends on the shared FormServer.Instance
' configuration, and the method ends by ticking CheckBox4.
Imports System.Net.Sockets
Imports CommonLibrary.ITAssetTool.Common
Imports CommonLibrary.ITAssetTool.DataType
Imports CommonLibrary.ITAssetTool.CommonSocket
Imports baa
Partial Public Class FormServer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This method has no Handles clause, so it runs only where it is attached with AddHandler or
    ''' called directly. It should run once per form, because calling it again would add each column
    ''' a second time.
    ''' </summary>
    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ''dgrid
     
        DataGridPCProcesReport.Columns.Add(bae.dV(), bae.dV())
        DataGridPCProcesReport.Columns.Add(bae.Eb(), bae.Eb())
        ' These are grid-wide row styles: Azure for ordinary rows, White for alternating rows and
        ' SkyBlue behind selected cells, giving banded rows. The same three settings repeat for
        ' most grids below.
        DataGridPCProcesReport.RowsDefaultCellStyle.BackColor = Color.Azure
        DataGridPCProcesReport.AlternatingRowsDefaultCellStyle.BackColor = Color.White
        DataGridPCProcesReport.RowsDefaultCellStyle.SelectionBackColor = Color.SkyBlue

        ''net verify

        DataGridView1.Columns.Add(bae.HF, bae.HF)
        DataGridView1.Columns.Add(bae.dV, bae.dV)
        DataGridView1.Columns.Add(bae.fh, bae.fh)
        DataGridView1.Columns.Add(bae.CX, bae.CX)
        DataGridView1.Columns.Add(bae.BR, bae.BR)
        DataGridView1.Columns.Add(bae.Eb, bae.Eb)
        DataGridView1.Columns.Add(bae.fe, bae.fe)
        DataGridView1.Columns.Add(bae.Hf, bae.Hf)
        DataGridView1.Columns.Add(bae.fI, bae.fI)
        DataGridView1.Columns.Add(bae.HG, bae.HG)
        ' Index 9 is bae.HG, the tenth column added above, so adding or removing a column before
        ' it would move this format onto a different column. The format string here is the result
        ' of Visual Basic's Format on bae.Hg with style bae.bb, whereas the other grids assign
        ' bae.Hg directly.
        DataGridView1.Columns(9).DefaultCellStyle.Format = Format(bae.Hg, bae.bb)
        ' This column is found by name rather than by index. It stays in the grid and can still
        ' hold values that code reads, but it is not displayed.
        DataGridView1.Columns(bae.HF).Visible = False
      
        '' Create Columns gridOS
        gridOS.Columns.Add(bae.dV, bae.dV)
        gridOS.Columns.Add(bae.HH, bae.HH)
        gridOS.Columns.Add(bae.Hh, bae.Hh)
        gridOS.Columns.Add(bae.HI, bae.HI)
        gridOS.Columns.Add(bae.Hi, bae.Hi)
        gridOS.Columns.Add(bae.HJ, bae.HJ)
        gridOS.Columns.Add(bae.dY, bae.dY)
        ' Columns(name) finds the column that was just added under bae.dY. This lookup must come
        ' after that Add, because for an unknown name it returns no column and setting the style
        ' then fails.
        gridOS.Columns(bae.dY).DefaultCellStyle.Format = bae.Hg
        gridOS.RowsDefaultCellStyle.BackColor = Color.Azure
        gridOS.AlternatingRowsDefaultCellStyle.BackColor = Color.White
        gridOS.RowsDefaultCellStyle.SelectionBackColor = Color.SkyBlue

        '' gridProcess
        gridProcess.Columns.Add(bae.dV, bae.dV)
        gridProcess.Columns.Add(bae.BN, bae.BN)
        gridProcess.Columns.Add(bae.Hj, bae.Hj)
        gridProcess.Columns.Add(bae.dY, bae.dY)
        gridProcess.Columns(bae.dY).DefaultCellStyle.Format = bae.Hg
        gridProcess.RowsDefaultCellStyle.BackColor = Color.Azure
        gridProcess.AlternatingRowsDefaultCellStyle.BackColor = Color.White
        gridProcess.RowsDefaultCellStyle.SelectionBackColor = Color.SkyBlue


        '' DataGridVideo Columns
        DataGridVideo.Columns.Add(bae.BN, bae.BN)
        DataGridVideo.Columns.Add(bae.HK, bae.HK)
        DataGridVideo.Columns.Add(bae.Hk, bae.Hk)
        DataGridVideo.Columns.Add(bae.HL, bae.HL)
        DataGridVideo.RowsDefaultCellStyle.BackColor = Color.Azure
        DataGridVideo.AlternatingRowsDefaultCellStyle.BackColor = Color.White
        DataGridVideo.RowsDefaultCellStyle.SelectionBackColor = Color.SkyBlue

        '' DataGridNetwork Columns
        DataGridNetwork.Columns.Add(bae.BN, bae.BN)
        DataGridNetwork.Columns.Add(bae.Hl, bae.Hl)
        DataGridNetwork.Columns.Add(bae.BO, bae.BO)
        DataGridNetwork.Columns.Add(bae.Bo, bae.Bo)
        DataGridNetwork.Columns.Add(bae.BP, bae.BP)
        DataGridNetwork.Columns.Add(bae.Bp, bae.Bp)
        DataGridNetwork.Columns.Add(bae.BQ, bae.BQ)
        DataGridNetwork.Columns.Add(bae.Bq, bae.Bq)
        DataGridNetwork.RowsDefaultCellStyle.BackColor = Color.Azure
        DataGridNetwork.AlternatingRowsDefaultCellStyle.BackColor = Color.White
        DataGridNetwork.RowsDefaultCellStyle.SelectionBackColor = Color.SkyBlue

        '' gridUser
        gridUser.Columns.Add(bae.dV, bae.dV)
        gridUser.Columns.Add(bae.Eb, bae.Eb)
        gridUser.Columns.Add(bae.fe, bae.fe)
        gridUser.Columns.Add(bae.HM, bae.HM)
        gridUser.Columns.Add(bae.ff, bae.ff)
        ' AndAlso stops at the first Nothing, so Domain_AD is read only when config exists. If
        ' either value is Nothing, the bae.Hm column is skipped and gridUser gets seven columns
        ' instead of eight. Any positional index after bae.ff then shifts down by one, while name
        ' lookups such as the bae.dY format below are unaffected. The check reads the shared
        ' FormServer.Instance rather than Me, so that instance must already be set when this runs.
        If FormServer.Instance.config IsNot Nothing AndAlso FormServer.Instance.config.Domain_AD IsNot Nothing Then
            gridUser.Columns.Add(bae.Hm, bae.Hm)
        End If
        gridUser.Columns.Add(bae.Bn, bae.Bn)
        gridUser.Columns.Add(bae.dY, bae.dY)
        gridUser.Columns(bae.dY).DefaultCellStyle.Format = bae.Hg
        gridUser.RowsDefaultCellStyle.BackColor = Color.Azure
        gridUser.AlternatingRowsDefaultCellStyle.BackColor = Color.White
        gridUser.RowsDefaultCellStyle.SelectionBackColor = Color.SkyBlue

        ''add columns physical
        DataGridPhysicalDisk.Columns.Add(bae.BN, bae.BN)
        DataGridPhysicalDisk.Columns.Add(bae.CX, bae.CX)
        DataGridPhysicalDisk.Columns.Add(bae.BW, bae.BW)
        DataGridPhysicalDisk.Columns.Add(bae.HN, bae.HN)
        DataGridPhysicalDisk.Columns.Add(bae.BT, bae.Bt)

        '' datagriddisk columns
        DataGridDisk.RowsDefaultCellStyle.BackColor = Color.Azure
        DataGridDisk.AlternatingRowsDefaultCellStyle.BackColor = Color.White
        DataGridDisk.RowsDefaultCellStyle.SelectionBackColor = Color.SkyBlue

        '' DataGridBios columns
        DataGridBios.Columns.Add(bae.Bv, bae.Bv)
        DataGridBios.Columns.Add(bae.cg, bae.cg)
        DataGridBios.Columns.Add(bae.Hn, bae.Hn)
        DataGridBios.RowsDefaultCellStyle.BackColor = Color.Azure
        DataGridBios.AlternatingRowsDefaultCellStyle.BackColor = Color.White
        DataGridBios.RowsDefaultCellStyle.SelectionBackColor = Color.SkyBlue

        DataGridDisk.Columns.Add(bae.Bs, bae.Bs)
        DataGridDisk.Columns.Add(bae.BT, bae.Bt)
        DataGridDisk.Columns.Add(bae.BU, bae.Bu)
        DataGridDisk.Columns.Add(bae.BV, bae.BV)

        '' datagriphysicaldisk columns

        DataGridPhysicalDisk.RowsDefaultCellStyle.BackColor = Color.Azure
        DataGridPhysicalDisk.AlternatingRowsDefaultCellStyle.BackColor = Color.White
        DataGridPhysicalDisk.RowsDefaultCellStyle.SelectionBackColor = Color.SkyBlue


        '' DisplayDataGrid Columns
        DisplayDataGrid.Columns.Add(bae.BN, bae.BN)
        DisplayDataGrid.Columns.Add(bae.Bv, bae.Bv)
        DisplayDataGrid.Columns.Add(bae.BW, bae.BW)

        DisplayDataGrid.RowsDefaultCellStyle.BackColor = Color.Azure
        DisplayDataGrid.AlternatingRowsDefaultCellStyle.BackColor = Color.White
        DisplayDataGrid.RowsDefaultCellStyle.SelectionBackColor = Color.SkyBlue

        '' DataGridProcessor Columns
        DataGridProcessor.Columns.Add(bae.HO, bae.HO)
        DataGridProcessor.Columns.Add(bae.BN, bae.BN)
        DataGridProcessor.Columns.Add(bae.Ho, bae.Ho)
        DataGridProcessor.Columns.Add(bae.HP, bae.HP)
        DataGridProcessor.RowsDefaultCellStyle.BackColor = Color.Azure
        DataGridProcessor.AlternatingRowsDefaultCellStyle.BackColor = Color.White
        DataGridProcessor.RowsDefaultCellStyle.SelectionBackColor = Color.SkyBlue
        ' ScheduleDatagrid
        ScheduleDatagrid.Columns.Add(bae.Hp, bae.Hp)
        ScheduleDatagrid.Columns.Add(bae.HQ, bae.HQ)
        ScheduleDatagrid.Columns.Add(bae.Hq, bae.Hq)
        ScheduleDatagrid.Columns.Add(bae.HR, bae.HR)
        ScheduleDatagrid.Columns.Add(bae.Hr, bae.Hr)
        ScheduleDatagrid.Columns.Add(bae.HS, bae.HS)
        ScheduleDatagrid.Columns.Add(bae.Hs, bae.Hs)
        ScheduleDatagrid.Columns.Add(bae.HT, bae.HT)
        ScheduleDatagrid.RowsDefaultCellStyle.BackColor = Color.Azure
        ScheduleDatagrid.AlternatingRowsDefaultCellStyle.BackColor = Color.White
        ScheduleDatagrid.RowsDefaultCellStyle.SelectionBackColor = Color.SkyBlue

        'Excluded 
        ExclusionDatagrid.Columns.Add(bae.Hs, bae.Hs)
        ExclusionDatagrid.Columns.Add(bae.cp, bae.cp)

        ExclusionDatagrid.RowsDefaultCellStyle.BackColor = Color.Azure
        ExclusionDatagrid.AlternatingRowsDefaultCellStyle.BackColor = Color.White
        ExclusionDatagrid.RowsDefaultCellStyle.SelectionBackColor = Color.SkyBlue

        ''software Usage -SAM 
        DataGridView2.Columns.Add(bae.Ht, bae.Ht)
        DataGridView2.Columns.Add(bae.HU, bae.HU)
        DataGridView2.Columns.Add(bae.FO, bae.FO)
        DataGridView2.Columns.Add(bae.Hu, bae.Hu)
        DataGridView2.Columns.Add(bae.FP, bae.FP)
        DataGridView2.Columns.Add(bae.HV, bae.HV)
        DataGridView2.Columns.Add(bae.Hv, bae.Hv)
        DataGridView2.RowsDefaultCellStyle.BackColor = Color.Azure
        DataGridView2.AlternatingRowsDefaultCellStyle.BackColor = Color.White
        DataGridView2.RowsDefaultCellStyle.SelectionBackColor = Color.SkyBlue
        ' Fill makes the columns share the whole grid width in proportion instead of sizing to
        ' their content. Only DataGridView2 receives this setting in this method.
        DataGridView2.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill

        'Datagrid user Report Sam
        DatagridViewUserReportSam.Columns.Add(bae.dV, bae.dV)
        DatagridViewUserReportSam.Columns.Add(bae.Eb, bae.Eb)
        DatagridViewUserReportSam.Columns.Add(bae.bW, bae.bW)
        DatagridViewUserReportSam.Columns.Add(bae.cg, bae.cg)
        DatagridViewUserReportSam.Columns.Add(bae.dY, bae.dY)
        DatagridViewUserReportSam.Columns(bae.dY).DefaultCellStyle.Format = bae.Hg
        DatagridViewUserReportSam.RowsDefaultCellStyle.BackColor = Color.Azure
        DatagridViewUserReportSam.AlternatingRowsDefaultCellStyle.BackColor = Color.White

        DatagridViewUserReportSam.RowsDefaultCellStyle.SelectionBackColor = Color.SkyBlue
        DataGridView2.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill

        '''samsoftware 
        SamSoftware.Columns.Add(bae.bW, bae.bW)
        SamSoftware.Columns.Add(bae.bw, bae.bw)
        SamSoftware.Columns.Add(bae.cg, bae.cg)

        SamSoftware.RowsDefaultCellStyle.BackColor = Color.Azure
        SamSoftware.AlternatingRowsDefaultCellStyle.BackColor = Color.White
        SamSoftware.RowsDefaultCellStyle.SelectionBackColor = Color.SkyBlue
        DataGridView2.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill

        '' mac as work pc 
        DataGridView3.RowsDefaultCellStyle.BackColor = Color.Azure
        DataGridView3.AlternatingRowsDefaultCellStyle.BackColor = Color.White
        DataGridView3.RowsDefaultCellStyle.SelectionBackColor = Color.SkyBlue

        DataGridView4.RowsDefaultCellStyle.BackColor = Color.Azure
        DataGridView4.AlternatingRowsDefaultCellStyle.BackColor = Color.White
        DataGridView4.RowsDefaultCellStyle.SelectionBackColor = Color.SkyBlue

        '' Processor
        DatagridviewProcessorSNMP.Columns.Add(bae.HW, bae.HW)
        DatagridviewProcessorSNMP.Columns.Add(bae.BR, bae.BR)
        DatagridviewProcessorSNMP.Columns.Add(bae.cl, bae.cl)
        DatagridviewProcessorSNMP.Columns.Add(bae.dY, bae.dY)
        DatagridviewProcessorSNMP.Columns(bae.dY).DefaultCellStyle.Format = bae.Hg
        DatagridviewProcessorSNMP.RowsDefaultCellStyle.BackColor = Color.Azure
        DatagridviewProcessorSNMP.AlternatingRowsDefaultCellStyle.BackColor = Color.White
        DatagridviewProcessorSNMP.RowsDefaultCellStyle.SelectionBackColor = Color.SkyBlue
        '' Memory

        DatagridviewMemorySNMP.Columns.Add(bae.CX, bae.CX)
        DatagridviewMemorySNMP.Columns.Add(bae.cM, bae.cM)
        DatagridviewMemorySNMP.Columns.Add(bae.Hw, bae.Hw)
        DatagridviewMemorySNMP.Columns.Add(bae.cm, bae.cm)
        DatagridviewMemorySNMP.Columns.Add(bae.dY, bae.dY)
        DatagridviewMemorySNMP.Columns(bae.dY).DefaultCellStyle.Format = bae.Hg
        DatagridviewMemorySNMP.RowsDefaultCellStyle.BackColor = Color.Azure
        DatagridviewMemorySNMP.AlternatingRowsDefaultCellStyle.BackColor = Color.White
        DatagridviewMemorySNMP.RowsDefaultCellStyle.SelectionBackColor = Color.SkyBlue
        ''Storage

        DatagridviewStorageSNMP.Columns.Add(bae.BR, bae.BR)
        DatagridviewStorageSNMP.Columns.Add(bae.cN, bae.cN)
        DatagridviewStorageSNMP.Columns.Add(bae.cn, bae.cn)
        DatagridviewStorageSNMP.Columns.Add(bae.HX, bae.HX)
        DatagridviewStorageSNMP.Columns.Add(bae.dY, bae.dY)
        DatagridviewStorageSNMP.Columns(bae.dY).DefaultCellStyle.Format = bae.Hg
        DatagridviewStorageSNMP.RowsDefaultCellStyle.BackColor = Color.Azure
        DatagridviewStorageSNMP.AlternatingRowsDefaultCellStyle.BackColor = Color.White
        DatagridviewStorageSNMP.RowsDefaultCellStyle.SelectionBackColor = Color.SkyBlue
        ''Network
        DatagridviewNetworkSNMP.Columns.Add(bae.Hx, bae.Hx)
        DatagridviewNetworkSNMP.Columns.Add(bae.BR, bae.BR)
        DatagridviewNetworkSNMP.Columns.Add(bae.HY, bae.HY)
        DatagridviewNetworkSNMP.Columns.Add(bae.cO, bae.cO)
        DatagridviewNetworkSNMP.Columns.Add(bae.co, bae.co)
        DatagridviewNetworkSNMP.Columns.Add(bae.Hy, bae.Hy)
        DatagridviewNetworkSNMP.Columns.Add(bae.cp, bae.cp)
        DatagridviewNetworkSNMP.Columns.Add(bae.cQ, bae.cQ)
        DatagridviewNetworkSNMP.Columns.Add(bae.cq, bae.cq)
        DatagridviewNetworkSNMP.Columns.Add(bae.dY, bae.dY)
        DatagridviewNetworkSNMP.Columns(bae.dY).DefaultCellStyle.Format = bae.Hg
        DatagridviewNetworkSNMP.RowsDefaultCellStyle.BackColor = Color.Azure
        DatagridviewNetworkSNMP.AlternatingRowsDefaultCellStyle.BackColor = Color.White
        DatagridviewNetworkSNMP.RowsDefaultCellStyle.SelectionBackColor = Color.SkyBlue
        '' FAN 
        DatagridviewFanSNMP.Columns.Add(bae.CX, bae.CX)
        DatagridviewFanSNMP.Columns.Add(bae.DE, bae.DE)

        DatagridviewFanSNMP.Columns.Add(bae.dY, bae.dY)
        DatagridviewFanSNMP.Columns(bae.dY).DefaultCellStyle.Format = bae.Hg
        DatagridviewFanSNMP.RowsDefaultCellStyle.BackColor = Color.Azure
        DatagridviewFanSNMP.AlternatingRowsDefaultCellStyle.BackColor = Color.White
        DatagridviewFanSNMP.RowsDefaultCellStyle.SelectionBackColor = Color.SkyBlue
        '' Printer 
        DatagridviewPrinterSNMP.Columns.Add(bae.BR, bae.BR)
        DatagridviewPrinterSNMP.Columns.Add(bae.CX, bae.CX)
        DatagridviewPrinterSNMP.Columns.Add(bae.Dg, bae.Dg)
        DatagridviewPrinterSNMP.Columns.Add(bae.dY, bae.dY)
        DatagridviewPrinterSNMP.Columns(bae.dY).DefaultCellStyle.Format = bae.Hg
        DatagridviewPrinterSNMP.RowsDefaultCellStyle.BackColor = Color.Azure
        DatagridviewPrinterSNMP.AlternatingRowsDefaultCellStyle.BackColor = Color.White
        DatagridviewPrinterSNMP.RowsDefaultCellStyle.SelectionBackColor = Color.SkyBlue
        'StartupGrid
        StartupGrid.Columns.Add(bae.dV, bae.dV)
        StartupGrid.Columns.Add(bae.BR, bae.BR)
        StartupGrid.Columns.Add(bae.Br, bae.Br)
        StartupGrid.Columns.Add(bae.BS, bae.BS)
        StartupGrid.Columns.Add(bae.dY, bae.dY)
        StartupGrid.Columns(bae.dY).DefaultCellStyle.Format = bae.Hg
        StartupGrid.RowsDefaultCellStyle.BackColor = Color.Azure
        StartupGrid.AlternatingRowsDefaultCellStyle.BackColor = Color.White
        StartupGrid.RowsDefaultCellStyle.SelectionBackColor = Color.SkyBlue
        'ShareDrive
        ShareGrid.Columns.Add(bae.dV, bae.dV)
        ShareGrid.Columns.Add(bae.BN, bae.BN)
        ShareGrid.Columns.Add(bae.BR, bae.BR)
        ShareGrid.Columns.Add(bae.fC, bae.fC)
        ShareGrid.Columns.Add(bae.dY, bae.dY)
        ShareGrid.Columns(bae.dY).DefaultCellStyle.Format = bae.Hg
        ShareGrid.RowsDefaultCellStyle.BackColor = Color.Azure
        ShareGrid.AlternatingRowsDefaultCellStyle.BackColor = Color.White
        ShareGrid.RowsDefaultCellStyle.SelectionBackColor = Color.SkyBlue
        DataGridView2.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill

        ' Setting Checked to True raises CheckedChanged only if the box was unchecked. Any handler
        ' attached to that event therefore runs during load, after the grid columns above exist.
        CheckBox4.Checked = True

    End Sub


End Class
