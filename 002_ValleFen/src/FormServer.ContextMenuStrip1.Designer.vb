Partial Class FormServer
    Inherits System.Windows.Forms.Form

    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
End Class
