<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Subscribe
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla in Modifica codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Subscribe))
        Me.Label4 = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Button1 = New System.Windows.Forms.Button()
        CType(Me.PictureBox1,System.ComponentModel.ISupportInitialize).BeginInit
        Me.SuspendLayout
        '
        'Label4
        '
        Me.Label4.AutoSize = true
        Me.Label4.Font = New System.Drawing.Font(Global.baa.bae.S(), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label4.Location = New System.Drawing.Point(153, 15)
        Me.Label4.Name = Global.baa.bae.v()
        Me.Label4.Size = New System.Drawing.Size(226, 16)
        Me.Label4.TabIndex = 17
        Me.Label4.Text = Global.baa.bae.BKp()
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = true
        Me.LinkLabel1.Font = New System.Drawing.Font(Global.baa.bae.S(), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.LinkLabel1.Location = New System.Drawing.Point(294, 100)
        Me.LinkLabel1.Name = Global.baa.bae.s()
        Me.LinkLabel1.Size = New System.Drawing.Size(32, 15)
        Me.LinkLabel1.TabIndex = 16
        Me.LinkLabel1.TabStop = true
        Me.LinkLabel1.Text = Global.baa.bae.T()
        '
        'Label2
        '
        Me.Label2.AutoSize = true
        Me.Label2.Font = New System.Drawing.Font(Global.baa.bae.S(), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label2.Location = New System.Drawing.Point(153, 83)
        Me.Label2.Name = Global.baa.bae.t()
        Me.Label2.Size = New System.Drawing.Size(274, 32)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = Global.baa.bae.BKQ()
        '
        'Label1
        '
        Me.Label1.AutoSize = true
        Me.Label1.Font = New System.Drawing.Font(Global.baa.bae.S(), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label1.Location = New System.Drawing.Point(153, 42)
        Me.Label1.Name = Global.baa.bae.u()
        Me.Label1.Size = New System.Drawing.Size(328, 32)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = Global.baa.bae.BKq()
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.ValleFen.My.Resources.Resources.box_homepage
        Me.PictureBox1.InitialImage = Global.ValleFen.My.Resources.Resources.box_homepage
        Me.PictureBox1.Location = New System.Drawing.Point(15, 15)
        Me.PictureBox1.Name = Global.baa.bae.w()
        Me.PictureBox1.Size = New System.Drawing.Size(117, 155)
        Me.PictureBox1.TabIndex = 15
        Me.PictureBox1.TabStop = false
        '
        'Button1
        '
        Me.Button1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button1.BackgroundImage = Global.ValleFen.My.Resources.Resources.tasto_subscribe
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button1.Location = New System.Drawing.Point(113, 202)
        Me.Button1.Name = Global.baa.bae.X()
        Me.Button1.Size = New System.Drawing.Size(266, 49)
        Me.Button1.TabIndex = 13
        Me.Button1.UseVisualStyleBackColor = true
        '
        'Subscribe
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(503, 283)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject(Global.baa.bae.x()),System.Drawing.Icon)
        Me.Name = Global.baa.bae.BKR()
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = Global.baa.bae.BKr()
        Me.TopMost = true
        CType(Me.PictureBox1,System.ComponentModel.ISupportInitialize).EndInit
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub

    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
