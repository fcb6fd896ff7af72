Partial Class FormServer
    Inherits System.Windows.Forms.Form

    Friend WithEvents DataGridViewCheckBoxColumn427 As DataGridViewCheckBoxColumn
End Class
