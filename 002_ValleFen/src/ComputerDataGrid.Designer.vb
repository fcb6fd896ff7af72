Partial Public Class ComputerDataGrid
    Inherits System.Windows.Forms.DataGridView

    Friend WithEvents Note As System.Windows.Forms.DataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents ComputerName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UserName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Manufacturer As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Format As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Model As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SystemType As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PhisycalMemory As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Serial As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WinFirewall As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Antivirus As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AvUpdated As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AvEnabled As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Office As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Resolution As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MonitorSize As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateMemory As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Warranty As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Uptime As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MassiveApprovedSoftware As System.Windows.Forms.DataGridViewCheckBoxColumn
End Class
