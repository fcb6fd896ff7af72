Partial Class FormServer
    Inherits System.Windows.Forms.Form

    Friend WithEvents Bt_filter As System.Windows.Forms.Button
End Class
