''' <summary>
''' Lists the SNMP MIB overrides stored in the database (Database.GetMIB).
''' </summary>
Public Class MIBOVERRIDE
    Inherits Form

    Friend WithEvents DataGridView1 As New DataGridView

    Public Sub New()
        Text = "MIB override"
        Size = New Size(640, 400)
        DataGridView1.Dock = DockStyle.Fill
        DataGridView1.ReadOnly = True
        DataGridView1.AllowUserToAddRows = False
        Controls.Add(DataGridView1)
    End Sub

    Private Sub MIBOVERRIDE_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DataGridView1.DataSource = FormServer.Instance.db.GetMIB()
    End Sub
End Class
