Partial Class FormServer
    Inherits System.Windows.Forms.Form

    Friend WithEvents populate_computer_extra As Timer
End Class
