Partial Class ReportDataGrid
    Inherits DataGridView

    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents NameSoftware As DataGridViewTextBoxColumn
    Friend WithEvents Vendor As DataGridViewTextBoxColumn
    Friend WithEvents VersionSoftware As DataGridViewTextBoxColumn
    Friend WithEvents CurrentlyInstall As DataGridViewTextBoxColumn
    Friend WithEvents NewInstall As DataGridViewTextBoxColumn
    Friend WithEvents Removed As DataGridViewTextBoxColumn
    Friend WithEvents Monitor As DataGridViewCheckBoxColumn

End Class
