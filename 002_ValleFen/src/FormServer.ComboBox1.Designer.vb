Partial Class FormServer
    Inherits System.Windows.Forms.Form

    Private WithEvents ComboBox1 As ComboBox
End Class
