Imports CommonLibrary

''' <summary>
''' Shows the details of the computer last clicked in the main window (FormServer's D* fields).
''' It is refilled each time it is shown again.
''' </summary>
Public Class Asset
    Inherits Form

    Friend WithEvents DataGridView1 As New DataGridView

    Public Sub New()
        Text = "Asset"
        Size = New Size(520, 520)
        DataGridView1.Dock = DockStyle.Fill
        DataGridView1.ReadOnly = True
        DataGridView1.AllowUserToAddRows = False
        DataGridView1.RowHeadersVisible = False
        DataGridView1.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        DataGridView1.Columns.Add("Property", "Property")
        DataGridView1.Columns.Add("Value", "Value")
        Controls.Add(DataGridView1)
    End Sub

    Protected Overrides Sub OnActivated(e As EventArgs)
        MyBase.OnActivated(e)
        Dim f As FormServer = FormServer.Instance
        DataGridView1.Rows.Clear()
        Text = f.DComputerName
        DataGridView1.Rows.Add("Computer Name", f.DComputerName)
        DataGridView1.Rows.Add("Last User", f.DLastUser)
        DataGridView1.Rows.Add("Domain", f.DDomain)
        DataGridView1.Rows.Add("Manufacturer", f.DManufacturer)
        DataGridView1.Rows.Add("Model", f.DModel)
        DataGridView1.Rows.Add("Format", f.DNotebook)
        DataGridView1.Rows.Add("System Type", f.DSystemType)
        DataGridView1.Rows.Add("Physical Memory", f.DPhisycalMemory)
        DataGridView1.Rows.Add("Processor", f.DProcessor)
        DataGridView1.Rows.Add("Video", f.DVideo)
        DataGridView1.Rows.Add("Disk C: GB", f.DHDTot)
        DataGridView1.Rows.Add("Disk C: free GB", f.DHDFree)
        DataGridView1.Rows.Add("BIOS", f.DBIOSManufacturer & " " & f.DBIOSVersion & " " & f.DBiosDate)
        DataGridView1.Rows.Add("Win Firewall", f.DWinFirewall)
        DataGridView1.Rows.Add("Antivirus", f.DAntivirus)
        DataGridView1.Rows.Add("Office", f.DOffice)
        DataGridView1.Rows.Add("Resolution", f.DResolution)
        DataGridView1.Rows.Add("Monitor Size", f.DMonitorSize)
        DataGridView1.Rows.Add("Enable", f.DEnable)
        DataGridView1.Rows.Add("Date", f.DDate)
        DataGridView1.Rows.Add("Warranty", f.DWarranty)
        DataGridView1.Rows.Add("Uptime", f.DUptime)
    End Sub
End Class
