Imports CommonLibrary

' Events of FormServer that no code handled (issue 4).
Partial Public Class FormServer
    Inherits System.Windows.Forms.Form

    ' The grids track the Ctrl key as DataGridView1 does (FormServer.10.vb): EasyQuery.AddWhere reads
    ' ctrl to add a clicked cell to the filter instead of replacing it.
    Private Sub Grid_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles ComputerDataGrid2.KeyDown, PrinterGrid.KeyDown, ProcessDataGrid2.KeyDown, ReportDataGrid2.KeyDown, ReportPCDataGrid2.KeyDown, ShareGrid.KeyDown, SoftwareDataGrid3.KeyDown, StartupGrid.KeyDown, gridOS.KeyDown, gridProcess.KeyDown, gridUser.KeyDown
        If e.KeyValue = 17 Then ctrl = True
    End Sub

    Private Sub Grid_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles ComputerDataGrid2.KeyUp, PrinterGrid.KeyUp, ProcessDataGrid2.KeyUp, ReportDataGrid2.KeyUp, ReportPCDataGrid2.KeyUp, ShareGrid.KeyUp, SoftwareDataGrid3.KeyUp, StartupGrid.KeyUp, gridOS.KeyUp, gridProcess.KeyUp, gridUser.KeyUp
        If e.KeyValue = 17 Then ctrl = False
    End Sub

    ' Every second: once a query found the SQL Server unreachable (Database.SQLServerDown), the
    ' waiting dialog SQL_Connection takes over; it disables this window until the server answers.
    Private Sub Timer_SQLServerDown_Tick(sender As Object, e As EventArgs) Handles Timer_SQLServerDown.Tick
        If Database.SQLServerDown Then
            Timer_SQLServerDown.Enabled = False
            SQL_Connection.Show()
        End If
    End Sub

    ' SQL_Connection starts Timer2 when the server answers again: the down flag is cleared and the
    ' watch starts over.
    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        Timer2.Enabled = False
        Database.SQLServerDown = False
        Timer_SQLServerDown.Enabled = True
    End Sub

End Class
