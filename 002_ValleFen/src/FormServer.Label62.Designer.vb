Partial Class FormServer
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label62 As Label
End Class
