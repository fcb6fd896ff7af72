Partial Class FormServer
    Inherits System.Windows.Forms.Form

    Friend WithEvents DataGridViewTextBoxColumn2181 As DataGridViewTextBoxColumn
End Class
