Imports System.Windows.Forms

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SQL_Connection
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SQL_Connection))
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ImageList_TabIco = New System.Windows.Forms.ImageList(Me.components)
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button1.ImageKey = baa.bae.dc
        Me.Button1.ImageList = Me.ImageList_TabIco
        Me.Button1.Location = New System.Drawing.Point(12, 72)
        Me.Button1.Name = baa.bae.X
        Me.Button1.Size = New System.Drawing.Size(95, 45)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = baa.bae.BKk
        Me.Button1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ImageList_TabIco
        '
        Me.ImageList_TabIco.ImageStream = CType(resources.GetObject(baa.bae.Dn), System.Windows.Forms.ImageListStreamer)
        Me.ImageList_TabIco.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList_TabIco.Images.SetKeyName(0, baa.bae.DO)
        Me.ImageList_TabIco.Images.SetKeyName(1, baa.bae.Do)
        Me.ImageList_TabIco.Images.SetKeyName(2, baa.bae.DP)
        Me.ImageList_TabIco.Images.SetKeyName(3, baa.bae.Dp)
        Me.ImageList_TabIco.Images.SetKeyName(4, baa.bae.DQ)
        Me.ImageList_TabIco.Images.SetKeyName(5, baa.bae.Dq)
        Me.ImageList_TabIco.Images.SetKeyName(6, baa.bae.DR)
        Me.ImageList_TabIco.Images.SetKeyName(7, baa.bae.Dr)
        Me.ImageList_TabIco.Images.SetKeyName(8, baa.bae.DS)
        Me.ImageList_TabIco.Images.SetKeyName(9, baa.bae.Ds)
        Me.ImageList_TabIco.Images.SetKeyName(10, baa.bae.DT)
        Me.ImageList_TabIco.Images.SetKeyName(11, baa.bae.Dt)
        Me.ImageList_TabIco.Images.SetKeyName(12, baa.bae.DU)
        Me.ImageList_TabIco.Images.SetKeyName(13, baa.bae.Du)
        Me.ImageList_TabIco.Images.SetKeyName(14, baa.bae.DV)
        Me.ImageList_TabIco.Images.SetKeyName(15, baa.bae.Dv)
        Me.ImageList_TabIco.Images.SetKeyName(16, baa.bae.DW)
        Me.ImageList_TabIco.Images.SetKeyName(17, baa.bae.Dw)
        Me.ImageList_TabIco.Images.SetKeyName(18, baa.bae.aq)
        Me.ImageList_TabIco.Images.SetKeyName(19, baa.bae.DX)
        Me.ImageList_TabIco.Images.SetKeyName(20, baa.bae.Dx)
        Me.ImageList_TabIco.Images.SetKeyName(21, baa.bae.DY)
        Me.ImageList_TabIco.Images.SetKeyName(22, baa.bae.Dy)
        Me.ImageList_TabIco.Images.SetKeyName(23, baa.bae.DZ)
        Me.ImageList_TabIco.Images.SetKeyName(24, baa.bae.Dz)
        Me.ImageList_TabIco.Images.SetKeyName(25, baa.bae.aS)
        Me.ImageList_TabIco.Images.SetKeyName(26, baa.bae.dA)
        Me.ImageList_TabIco.Images.SetKeyName(27, baa.bae.da)
        Me.ImageList_TabIco.Images.SetKeyName(28, baa.bae.dB)
        Me.ImageList_TabIco.Images.SetKeyName(29, baa.bae.db)
        Me.ImageList_TabIco.Images.SetKeyName(30, baa.bae.dC)
        Me.ImageList_TabIco.Images.SetKeyName(31, baa.bae.dc)
        Me.ImageList_TabIco.Images.SetKeyName(32, baa.bae.dD)
        Me.ImageList_TabIco.Images.SetKeyName(33, baa.bae.dd)
        Me.ImageList_TabIco.Images.SetKeyName(34, baa.bae.dE)
        Me.ImageList_TabIco.Images.SetKeyName(35, baa.bae.de)
        Me.ImageList_TabIco.Images.SetKeyName(36, baa.bae.dF)
        Me.ImageList_TabIco.Images.SetKeyName(37, baa.bae.df)
        Me.ImageList_TabIco.Images.SetKeyName(38, baa.bae.dG)
        Me.ImageList_TabIco.Images.SetKeyName(39, baa.bae.dg)
        Me.ImageList_TabIco.Images.SetKeyName(40, baa.bae.dH)
        Me.ImageList_TabIco.Images.SetKeyName(41, baa.bae.dh)
        Me.ImageList_TabIco.Images.SetKeyName(42, baa.bae.dI)
        Me.ImageList_TabIco.Images.SetKeyName(43, baa.bae.dc)
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.ImageKey = baa.bae.DR
        Me.Button2.ImageList = Me.ImageList_TabIco
        Me.Button2.Location = New System.Drawing.Point(245, 72)
        Me.Button2.Name = baa.bae.Bf
        Me.Button2.Size = New System.Drawing.Size(95, 45)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = baa.bae.BKL
        Me.Button2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 9)
        Me.Label1.Name = baa.bae.u
        Me.Label1.Size = New System.Drawing.Size(307, 26)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = baa.bae.BKl
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 60000
        '
        'SQL_Connection
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(352, 129)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject(baa.bae.x), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = baa.bae.BKM
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = baa.bae.BKm
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Button1 As Button
    Friend WithEvents ImageList_TabIco As ImageList
    Friend WithEvents Button2 As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents Timer1 As Timer
End Class
