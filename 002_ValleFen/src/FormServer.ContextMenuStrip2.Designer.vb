Partial Class FormServer
    Inherits System.Windows.Forms.Form

    Friend WithEvents ContextMenuStrip2 As System.Windows.Forms.ContextMenuStrip
End Class
