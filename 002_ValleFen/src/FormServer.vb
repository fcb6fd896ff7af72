Imports CommonLibrary

Partial Public Class FormServer
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

	''' <summary>
	''' Gives each grid its columns and row colours in one pass, then ticks CheckBox4. Every
	''' Columns.Add appends, so each further run of this routine adds another full set of columns to
	''' the grids it touches; the grids are expected to start without these columns. Column order on
	''' screen follows the order of the Add calls, and the later Format and Visible lookups depend
	''' on those calls having run first.
	''' </summary>
	Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Columns.Add(name, header) creates a text box column whose Name and HeaderText are both
        ' the cBase value, which is what lets later lines find a column with Columns(cBase.x).
        DataGridPCProcesReport.Columns.Add(cBase.c4, cBase.c4)  'CpuName
        DataGridPCProcesReport.Columns.Add(cBase.c8, cBase.c8)  'UserName

        ' Rows with an even index (0, 2, 4) take the Azure back colour and odd rows (1, 3, 5) take
        ' the alternating White, so a three-row report shows Azure, White, Azure; a selected row
        ' shows SkyBlue whatever its index. The same three settings are repeated for almost every
        ' grid below.
        DataGridPCProcesReport.RowsDefaultCellStyle.BackColor = Color.Azure
        DataGridPCProcesReport.AlternatingRowsDefaultCellStyle.BackColor = Color.White
        DataGridPCProcesReport.RowsDefaultCellStyle.SelectionBackColor = Color.SkyBlue
        'New Side Card Inventory Screen

        DataGridView1.Columns.Add(cBase.c1a, cBase.c1a) 'Software Catagory
        ' DataGridView1 ends up with ten columns in this order, so index 0 is cBase.c1a and index
        ' 9 is cBase.c1f.
        DataGridView1.Columns.Add(cBase.c4, cBase.c4)  'CpuName
        DataGridView1.Columns.Add(cBase.c1b, cBase.c1b)        'Software Name
        DataGridView1.Columns.Add(cBase.c1c, cBase.c1c)
        DataGridView1.Columns.Add(cBase.c2, cBase.c2)
        DataGridView1.Columns.Add(cBase.c8, cBase.c8)  'UserName
        DataGridView1.Columns.Add(cBase.c1d, cBase.c1d) 'LsiclineceWarning
        DataGridView1.Columns.Add(cBase.c5a, cBase.c5a)
        DataGridView1.Columns.Add(cBase.c1e, cBase.c1e) 'Last Log On
        DataGridView1.Columns.Add(cBase.c1f, cBase.c1f)


        ' The column is picked by position, not by name: index 9 is the tenth Add above,
        ' cBase.c1f. Inserting, removing or reordering any Add for DataGridView1 moves this format
        ' onto a different column. A Format string only changes cells whose values are
        ' formattable, such as dates; plain strings show unchanged.
        DataGridView1.Columns(9).DefaultCellStyle.Format = Format(cBase.Format, "dd/mm/yyyy")

        ' Hiding by name works because the column was added with cBase.c1a as its Name; the column
        ' keeps its cells, so code can still read its values while users cannot see it.
        DataGridView1.Columns(cBase.c1a).Visible = False


        ' gridOS receives only its colours here; this routine adds no columns to it.
        gridOS.RowsDefaultCellStyle.BackColor = Color.Azure
        gridOS.AlternatingRowsDefaultCellStyle.BackColor = Color.White
        gridOS.RowsDefaultCellStyle.SelectionBackColor = Color.SkyBlue

        gridProcess.Columns.Add(cBase.c4, cBase.c4)
        gridProcess.Columns.Add(cBase.c1, cBase.c1)
        gridProcess.Columns.Add(cBase.c5, cBase.c5)
        gridProcess.Columns.Add(cBase.c3, cBase.c3)

        ' The format is applied by column Name, so it stays on cBase.c3 even if columns are added
        ' before it; it affects only cells whose values are formattable, such as dates or numbers,
        ' and leaves string values as they are.
        gridProcess.Columns(cBase.c3).DefaultCellStyle.Format = cBase.Format
        gridProcess.RowsDefaultCellStyle.BackColor = Color.Azure
        gridProcess.AlternatingRowsDefaultCellStyle.BackColor = Color.White
        gridProcess.RowsDefaultCellStyle.SelectionBackColor = Color.SkyBlue

        ' The video grid gets four columns, with cBase.c1 first as in several other grids here.
        DataGridVideo.Columns.Add(cBase.c1, cBase.c1)
        DataGridVideo.Columns.Add(cBase.ci, cBase.ci)
        DataGridVideo.Columns.Add(cBase.cj, cBase.cj)
        DataGridVideo.Columns.Add(cBase.ck, cBase.ck)

        DataGridVideo.RowsDefaultCellStyle.BackColor = Color.Azure
        DataGridVideo.AlternatingRowsDefaultCellStyle.BackColor = Color.White
        DataGridVideo.RowsDefaultCellStyle.SelectionBackColor = Color.SkyBlue


        ' The network grid gets eight columns; their on-screen order is the order of these calls.
        DataGridNetwork.Columns.Add(cBase.c1, cBase.c1)
        DataGridNetwork.Columns.Add(cBase.cl, cBase.cl)
        DataGridNetwork.Columns.Add(cBase.cs, cBase.cs)
        DataGridNetwork.Columns.Add(cBase.ud, cBase.ud)
        DataGridNetwork.Columns.Add(cBase.CN, cBase.CN)
        DataGridNetwork.Columns.Add(cBase.cpp, cBase.cpp)
        DataGridNetwork.Columns.Add(cBase.CL1, cBase.CL1)
        DataGridNetwork.Columns.Add(cBase.cl2, cBase.cl2)


        DataGridNetwork.RowsDefaultCellStyle.BackColor = Color.Azure
        DataGridNetwork.AlternatingRowsDefaultCellStyle.BackColor = Color.White
        DataGridNetwork.RowsDefaultCellStyle.SelectionBackColor = Color.SkyBlue

        ' gridUser, like gridOS, gets colours but no columns from this routine.
        gridUser.RowsDefaultCellStyle.BackColor = Color.Azure
        gridUser.AlternatingRowsDefaultCellStyle.BackColor = Color.White
        gridUser.RowsDefaultCellStyle.SelectionBackColor = Color.SkyBlue

        DataGridPhysicalDisk.Columns.Add(cBase.c1, cBase.c1)
        DataGridPhysicalDisk.Columns.Add(cBase.c1c, cBase.c1c)
        DataGridPhysicalDisk.Columns.Add(cBase.c6, cBase.c6)
        DataGridPhysicalDisk.Columns.Add(cBase.co, cBase.co)
        ' Here the Name and header differ: the column is named cBase.cp but shows cBase.cp2 as its
        ' header, so any lookup must use cBase.cp. DataGridDisk below uses the same pair.
        DataGridPhysicalDisk.Columns.Add(cBase.cp, cBase.cp2)

        ' These row styles belong to the grid, not to its columns, so setting them before
        ' DataGridDisk's columns are added further down has the same effect as setting them after.
        DataGridDisk.RowsDefaultCellStyle.BackColor = Color.Azure
        DataGridDisk.AlternatingRowsDefaultCellStyle.BackColor = Color.White
        DataGridDisk.RowsDefaultCellStyle.SelectionBackColor = Color.SkyBlue


        ' The BIOS grid gets three columns with cBase.c10 first; DisplayDataGrid below also has a
        ' cBase.c10 column.
        DataGridBios.Columns.Add(cBase.c10, cBase.c10)
        DataGridBios.Columns.Add(cBase.cq, cBase.cq)
        DataGridBios.Columns.Add(cBase.CM, cBase.CM)

        DataGridBios.RowsDefaultCellStyle.BackColor = Color.Azure
        DataGridBios.AlternatingRowsDefaultCellStyle.BackColor = Color.White
        DataGridBios.RowsDefaultCellStyle.SelectionBackColor = Color.SkyBlue

        DataGridDisk.Columns.Add(cBase.c3j, cBase.c3j)
        DataGridDisk.Columns.Add(cBase.cp, cBase.cp2)
        ' Named cBase.c7 with cBase.c7a as its header; a lookup by the header text would not find
        ' it.
        DataGridDisk.Columns.Add(cBase.c7, cBase.c7a)
        DataGridDisk.Columns.Add(cBase.c9, cBase.c9)

        DataGridPhysicalDisk.RowsDefaultCellStyle.BackColor = Color.Azure
        DataGridPhysicalDisk.AlternatingRowsDefaultCellStyle.BackColor = Color.White
        DataGridPhysicalDisk.RowsDefaultCellStyle.SelectionBackColor = Color.SkyBlue

        ' Three columns; cBase.c1 and cBase.c6 also name columns in other grids, which causes no
        ' clash because each grid keeps its own column collection.
        DisplayDataGrid.Columns.Add(cBase.c1, cBase.c1)
        DisplayDataGrid.Columns.Add(cBase.c10, cBase.c10)
        DisplayDataGrid.Columns.Add(cBase.c6, cBase.c6)

        DisplayDataGrid.RowsDefaultCellStyle.BackColor = Color.Azure
        DisplayDataGrid.AlternatingRowsDefaultCellStyle.BackColor = Color.White
        DisplayDataGrid.RowsDefaultCellStyle.SelectionBackColor = Color.SkyBlue

        ' The processor grid gets four columns, with cBase.c0 first.
        DataGridProcessor.Columns.Add(cBase.c0, cBase.c0)
        DataGridProcessor.Columns.Add(cBase.c1, cBase.c1)
        DataGridProcessor.Columns.Add(cBase.c11, cBase.c11)
        DataGridProcessor.Columns.Add(cBase.c12, cBase.c12)


        DataGridProcessor.RowsDefaultCellStyle.BackColor = Color.Azure
        DataGridProcessor.AlternatingRowsDefaultCellStyle.BackColor = Color.White
        DataGridProcessor.RowsDefaultCellStyle.SelectionBackColor = Color.SkyBlue

        ' The schedule grid gets eight columns; cBase.dc is its seventh, and the exclusion grid
        ' below reuses the same name for its first column.
        ScheduleDatagrid.Columns.Add(cBase.CW, cBase.CW)
        ScheduleDatagrid.Columns.Add(cBase.CX, cBase.CX)
        ScheduleDatagrid.Columns.Add(cBase.CY, cBase.CY)
        ScheduleDatagrid.Columns.Add(cBase.CZ, cBase.CZ)
        ScheduleDatagrid.Columns.Add(cBase.da, cBase.da)
        ScheduleDatagrid.Columns.Add(cBase.db, cBase.db)
        ScheduleDatagrid.Columns.Add(cBase.dc, cBase.dc)
        ScheduleDatagrid.Columns.Add(cBase.dd, cBase.dd)

        ScheduleDatagrid.RowsDefaultCellStyle.BackColor = Color.Azure
        ScheduleDatagrid.AlternatingRowsDefaultCellStyle.BackColor = Color.White
        ScheduleDatagrid.RowsDefaultCellStyle.SelectionBackColor = Color.SkyBlue


        ' Two columns only; sharing cBase.dc with ScheduleDatagrid is harmless since every lookup
        ' goes through a specific grid.
        ExclusionDatagrid.Columns.Add(cBase.dc, cBase.dc)
        ExclusionDatagrid.Columns.Add(cBase.dn, cBase.dn)

        ExclusionDatagrid.RowsDefaultCellStyle.BackColor = Color.Azure
        ExclusionDatagrid.AlternatingRowsDefaultCellStyle.BackColor = Color.White
        ExclusionDatagrid.RowsDefaultCellStyle.SelectionBackColor = Color.SkyBlue

        ' With Fill mode set just below, these seven columns stretch or shrink together to fill
        ' the grid's width, and resizing the grid redistributes the width among them.
        DataGridView2.Columns.Add(cBase.de, cBase.de)
        DataGridView2.Columns.Add(cBase.df, cBase.df)
        DataGridView2.Columns.Add(cBase.dg, cBase.dg)
        DataGridView2.Columns.Add(cBase.dh, cBase.dh)
        DataGridView2.Columns.Add(cBase.dj, cBase.dj)
        DataGridView2.Columns.Add(cBase.dk, cBase.dk)
        DataGridView2.Columns.Add(cBase.dl, cBase.dl)

        DataGridView2.RowsDefaultCellStyle.BackColor = Color.Azure
        DataGridView2.AlternatingRowsDefaultCellStyle.BackColor = Color.White
        DataGridView2.RowsDefaultCellStyle.SelectionBackColor = Color.SkyBlue
        DataGridView2.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill

        ' The user report grid repeats the process grid's first two columns, cBase.c4 then
        ' cBase.c8, and ends with the formatted cBase.c3 column.
        DatagridViewUserReportSam.Columns.Add(cBase.c4, cBase.c4)
        DatagridViewUserReportSam.Columns.Add(cBase.c8, cBase.c8)
        DatagridViewUserReportSam.Columns.Add(cBase.CB, cBase.CB)
        DatagridViewUserReportSam.Columns.Add(cBase.cq, cBase.cq)
        DatagridViewUserReportSam.Columns.Add(cBase.c3, cBase.c3)
        DatagridViewUserReportSam.Columns(cBase.c3).DefaultCellStyle.Format = cBase.Format
        DatagridViewUserReportSam.RowsDefaultCellStyle.BackColor = Color.Azure
        DatagridViewUserReportSam.AlternatingRowsDefaultCellStyle.BackColor = Color.White
        DatagridViewUserReportSam.RowsDefaultCellStyle.SelectionBackColor = Color.SkyBlue

        ' This sets DataGridView2 to the value it already holds from above, so its layout does not
        ' change.
        DataGridView2.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        ' SamSoftware gets three columns and the row colours of the other grids.
        SamSoftware.Columns.Add(cBase.CB, cBase.CB)
        SamSoftware.Columns.Add(cBase.Cc, cBase.Cc)
        SamSoftware.Columns.Add(cBase.cq, cBase.cq)

        SamSoftware.RowsDefaultCellStyle.BackColor = Color.Azure
        SamSoftware.AlternatingRowsDefaultCellStyle.BackColor = Color.White
        SamSoftware.RowsDefaultCellStyle.SelectionBackColor = Color.SkyBlue
        DataGridView2.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill

        ' DataGridView3 and DataGridView4 receive only their colours here, no columns.
        DataGridView3.RowsDefaultCellStyle.BackColor = Color.Azure
        DataGridView3.AlternatingRowsDefaultCellStyle.BackColor = Color.White
        DataGridView3.RowsDefaultCellStyle.SelectionBackColor = Color.SkyBlue

        DataGridView4.RowsDefaultCellStyle.BackColor = Color.Azure
        DataGridView4.AlternatingRowsDefaultCellStyle.BackColor = Color.White
        DataGridView4.RowsDefaultCellStyle.SelectionBackColor = Color.SkyBlue

        ' Every SNMP grid follows one pattern: its own data columns, then cBase.c3 last, formatted
        ' with cBase.Format, then the shared colours. Keeping cBase.c3 last places it at the right
        ' edge of each grid.
        DatagridviewProcessorSNMP.Columns.Add(cBase.dp, cBase.dp)
        DatagridviewProcessorSNMP.Columns.Add(cBase.c2, cBase.c2)
        DatagridviewProcessorSNMP.Columns.Add(cBase.dI, cBase.dI)
        DatagridviewProcessorSNMP.Columns.Add(cBase.c3, cBase.c3)
        DatagridviewProcessorSNMP.Columns(cBase.c3).DefaultCellStyle.Format = cBase.Format
        DatagridviewProcessorSNMP.RowsDefaultCellStyle.BackColor = Color.Azure
        DatagridviewProcessorSNMP.AlternatingRowsDefaultCellStyle.BackColor = Color.White
        DatagridviewProcessorSNMP.RowsDefaultCellStyle.SelectionBackColor = Color.SkyBlue

        ' Five columns, starting with cBase.c1c, which the fan and printer grids below also use.
        DatagridviewMemorySNMP.Columns.Add(cBase.c1c, cBase.c1c)
        DatagridviewMemorySNMP.Columns.Add(cBase.dw, cBase.dw)
        DatagridviewMemorySNMP.Columns.Add(cBase.dr, cBase.dr)
        DatagridviewMemorySNMP.Columns.Add(cBase.dq, cBase.dq)
        DatagridviewMemorySNMP.Columns.Add(cBase.c3, cBase.c3)
        DatagridviewMemorySNMP.Columns(cBase.c3).DefaultCellStyle.Format = cBase.Format
        DatagridviewMemorySNMP.RowsDefaultCellStyle.BackColor = Color.Azure
        DatagridviewMemorySNMP.AlternatingRowsDefaultCellStyle.BackColor = Color.White
        DatagridviewMemorySNMP.RowsDefaultCellStyle.SelectionBackColor = Color.SkyBlue

        DatagridviewStorageSNMP.Columns.Add(cBase.c2, cBase.c2)
        DatagridviewStorageSNMP.Columns.Add(cBase.dx, cBase.dx)
        DatagridviewStorageSNMP.Columns.Add(cBase.ds, cBase.ds)
        DatagridviewStorageSNMP.Columns.Add(cBase.dt, cBase.dt)
        DatagridviewStorageSNMP.Columns.Add(cBase.c3, cBase.c3)
        DatagridviewStorageSNMP.Columns(cBase.c3).DefaultCellStyle.Format = cBase.Format

        DatagridviewStorageSNMP.RowsDefaultCellStyle.BackColor = Color.Azure
        DatagridviewStorageSNMP.AlternatingRowsDefaultCellStyle.BackColor = Color.White
        DatagridviewStorageSNMP.RowsDefaultCellStyle.SelectionBackColor = Color.SkyBlue

        ' The widest SNMP grid, with ten columns; cBase.dn is also the name of the exclusion
        ' grid's second column.
        DatagridviewNetworkSNMP.Columns.Add(cBase.dv, cBase.dv)
        DatagridviewNetworkSNMP.Columns.Add(cBase.c2, cBase.c2)
        DatagridviewNetworkSNMP.Columns.Add(cBase.ea, cBase.ea)
        DatagridviewNetworkSNMP.Columns.Add(cBase.dy, cBase.dy)
        DatagridviewNetworkSNMP.Columns.Add(cBase.eb, cBase.eb)
        DatagridviewNetworkSNMP.Columns.Add(cBase.ec, cBase.ec)
        DatagridviewNetworkSNMP.Columns.Add(cBase.dn, cBase.dn)
        DatagridviewNetworkSNMP.Columns.Add(cBase.dz, cBase.dz)
        DatagridviewNetworkSNMP.Columns.Add(cBase.ed, cBase.ed)

        DatagridviewNetworkSNMP.Columns.Add(cBase.c3, cBase.c3)
        DatagridviewNetworkSNMP.Columns(cBase.c3).DefaultCellStyle.Format = cBase.Format
        DatagridviewNetworkSNMP.RowsDefaultCellStyle.BackColor = Color.Azure
        DatagridviewNetworkSNMP.AlternatingRowsDefaultCellStyle.BackColor = Color.White
        DatagridviewNetworkSNMP.RowsDefaultCellStyle.SelectionBackColor = Color.SkyBlue

        ' Only three columns: cBase.c1c, cBase.ee and the formatted cBase.c3.
        DatagridviewFanSNMP.Columns.Add(cBase.c1c, cBase.c1c)
        DatagridviewFanSNMP.Columns.Add(cBase.ee, cBase.ee)
        DatagridviewFanSNMP.Columns.Add(cBase.c3, cBase.c3)
        DatagridviewFanSNMP.Columns(cBase.c3).DefaultCellStyle.Format = cBase.Format
        DatagridviewFanSNMP.RowsDefaultCellStyle.BackColor = Color.Azure
        DatagridviewFanSNMP.AlternatingRowsDefaultCellStyle.BackColor = Color.White
        DatagridviewFanSNMP.RowsDefaultCellStyle.SelectionBackColor = Color.SkyBlue

        DatagridviewPrinterSNMP.Columns.Add(cBase.c2, cBase.c2)
        DatagridviewPrinterSNMP.Columns.Add(cBase.c1c, cBase.c1c)
        DatagridviewPrinterSNMP.Columns.Add(cBase.ef, cBase.ef)
        DatagridviewPrinterSNMP.Columns.Add(cBase.c3, cBase.c3)
        DatagridviewPrinterSNMP.Columns(cBase.c3).DefaultCellStyle.Format = cBase.Format
        DatagridviewPrinterSNMP.RowsDefaultCellStyle.BackColor = Color.Azure
        DatagridviewPrinterSNMP.AlternatingRowsDefaultCellStyle.BackColor = Color.White
        DatagridviewPrinterSNMP.RowsDefaultCellStyle.SelectionBackColor = Color.SkyBlue

        ' The startup and share grids use the same layout as the SNMP grids: cBase.c4 first,
        ' cBase.c3 last and formatted by name.
        StartupGrid.Columns.Add(cBase.c4, cBase.c4)
        StartupGrid.Columns.Add(cBase.c2, cBase.c2)
        StartupGrid.Columns.Add(cBase.dm, cBase.dm)
        StartupGrid.Columns.Add(cBase.Du, cBase.Du)
        StartupGrid.Columns.Add(cBase.c3, cBase.c3)
        StartupGrid.Columns(cBase.c3).DefaultCellStyle.Format = cBase.Format
        StartupGrid.RowsDefaultCellStyle.BackColor = Color.Azure
        StartupGrid.AlternatingRowsDefaultCellStyle.BackColor = Color.White
        StartupGrid.RowsDefaultCellStyle.SelectionBackColor = Color.SkyBlue

        ShareGrid.Columns.Add(cBase.c4, cBase.c4)
        ShareGrid.Columns.Add(cBase.c1, cBase.c1)
        ShareGrid.Columns.Add(cBase.c2, cBase.c2)
        ShareGrid.Columns.Add(cBase.eg, cBase.eg)
        ShareGrid.Columns.Add(cBase.c3, cBase.c3)

        ShareGrid.Columns(cBase.c3).DefaultCellStyle.Format = cBase.Format
        ShareGrid.RowsDefaultCellStyle.BackColor = Color.Azure
        ShareGrid.AlternatingRowsDefaultCellStyle.BackColor = Color.White
        ShareGrid.RowsDefaultCellStyle.SelectionBackColor = Color.SkyBlue

        ' The last of several identical Fill settings for DataGridView2; any one of them alone
        ' gives the same layout.
        DataGridView2.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        ' Setting Checked raises CheckedChanged when the box was unchecked, so placing this last
        ' means any handler for that event finds every grid already given its columns.
        CheckBox4.Checked = True
    End Sub
End Class
