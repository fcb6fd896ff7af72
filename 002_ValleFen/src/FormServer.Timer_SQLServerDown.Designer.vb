Partial Class FormServer
    Inherits System.Windows.Forms.Form

    Friend WithEvents Timer_SQLServerDown As System.Windows.Forms.Timer
End Class
