Partial Class FormServer
    Inherits System.Windows.Forms.Form

    Friend WithEvents GroupBox27 As GroupBox
End Class
