Partial Class FormServer
    Inherits System.Windows.Forms.Form

    Friend WithEvents DataGridViewTextBoxColumn3147 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3148 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn652 As DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3149 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3150 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3151 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3152 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn653 As DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3153 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3154 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3155 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3156 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3157 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3158 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn654 As DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3159 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3160 As DataGridViewTextBoxColumn
End Class
