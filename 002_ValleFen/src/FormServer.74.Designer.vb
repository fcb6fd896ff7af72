Partial Class FormServer
    Inherits System.Windows.Forms.Form

End Class
