Partial Class FormServer
    Inherits System.Windows.Forms.Form

    ' Part 29: settings page TabPage29 (GroupBox32-35) and the licence tab TabPage9.
    ' Plain layout written for designer version A, which calls this part but held no file for it.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart29()
        '
        'TabPage29
        '
        '
        'GroupBox35
        '
        Me.GroupBox35.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox35.Size = New System.Drawing.Size(384, 214)
        Me.GroupBox35.Name = "GroupBox35"
        Me.GroupBox35.TabIndex = 75
        Me.GroupBox35.TabStop = False
        '
        'CheckBox24
        '
        Me.CheckBox24.AutoSize = True
        Me.CheckBox24.Location = New System.Drawing.Point(6, 20)
        Me.CheckBox24.UseVisualStyleBackColor = True
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.TabIndex = 63
        Me.GroupBox35.Controls.Add(Me.CheckBox24)
        '
        'CheckBox23
        '
        Me.CheckBox23.AutoSize = True
        Me.CheckBox23.Location = New System.Drawing.Point(6, 44)
        Me.CheckBox23.UseVisualStyleBackColor = True
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.TabIndex = 64
        Me.GroupBox35.Controls.Add(Me.CheckBox23)
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(6, 71)
        Me.Label83.Name = "Label83"
        Me.Label83.TabIndex = 65
        Me.GroupBox35.Controls.Add(Me.Label83)
        '
        'ComboBox13
        '
        Me.ComboBox13.Location = New System.Drawing.Point(130, 68)
        Me.ComboBox13.Size = New System.Drawing.Size(242, 20)
        Me.ComboBox13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox13.Name = "ComboBox13"
        Me.ComboBox13.TabIndex = 66
        Me.GroupBox35.Controls.Add(Me.ComboBox13)
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(6, 99)
        Me.Label82.Name = "Label82"
        Me.Label82.TabIndex = 67
        Me.GroupBox35.Controls.Add(Me.Label82)
        '
        'ComboBox12
        '
        Me.ComboBox12.Location = New System.Drawing.Point(130, 96)
        Me.ComboBox12.Size = New System.Drawing.Size(242, 20)
        Me.ComboBox12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox12.Name = "ComboBox12"
        Me.ComboBox12.TabIndex = 68
        Me.GroupBox35.Controls.Add(Me.ComboBox12)
        '
        'ComboBox30
        '
        Me.ComboBox30.Location = New System.Drawing.Point(6, 124)
        Me.ComboBox30.Size = New System.Drawing.Size(366, 20)
        Me.ComboBox30.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox30.Name = "ComboBox30"
        Me.ComboBox30.TabIndex = 69
        Me.GroupBox35.Controls.Add(Me.ComboBox30)
        '
        'ComboBox27
        '
        Me.ComboBox27.Location = New System.Drawing.Point(6, 152)
        Me.ComboBox27.Size = New System.Drawing.Size(366, 20)
        Me.ComboBox27.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox27.Name = "ComboBox27"
        Me.ComboBox27.TabIndex = 70
        Me.GroupBox35.Controls.Add(Me.ComboBox27)
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.Location = New System.Drawing.Point(6, 183)
        Me.Label156.Name = "Label156"
        Me.Label156.TabIndex = 71
        Me.GroupBox35.Controls.Add(Me.Label156)
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.Location = New System.Drawing.Point(6, 183)
        Me.Label153.Name = "Label153"
        Me.Label153.TabIndex = 72
        Me.GroupBox35.Controls.Add(Me.Label153)
        '
        'NumericUpDown11
        '
        Me.NumericUpDown11.Location = New System.Drawing.Point(130, 180)
        Me.NumericUpDown11.Size = New System.Drawing.Size(242, 20)
        Me.NumericUpDown11.Name = "NumericUpDown11"
        Me.NumericUpDown11.TabIndex = 73
        Me.GroupBox35.Controls.Add(Me.NumericUpDown11)
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.Location = New System.Drawing.Point(6, 211)
        Me.Label154.Name = "Label154"
        Me.Label154.TabIndex = 74
        Me.GroupBox35.Controls.Add(Me.Label154)
        Me.TabPage29.Controls.Add(Me.GroupBox35)
        '
        'GroupBox34
        '
        Me.GroupBox34.Location = New System.Drawing.Point(6, 226)
        Me.GroupBox34.Size = New System.Drawing.Size(384, 60)
        Me.GroupBox34.Name = "GroupBox34"
        Me.GroupBox34.TabIndex = 78
        Me.GroupBox34.TabStop = False
        '
        'Button47
        '
        Me.Button47.Location = New System.Drawing.Point(6, 20)
        Me.Button47.Size = New System.Drawing.Size(110, 28)
        Me.Button47.UseVisualStyleBackColor = True
        Me.Button47.Name = "Button47"
        Me.Button47.TabIndex = 76
        Me.GroupBox34.Controls.Add(Me.Button47)
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.Location = New System.Drawing.Point(6, 57)
        Me.Label150.Name = "Label150"
        Me.Label150.TabIndex = 77
        Me.GroupBox34.Controls.Add(Me.Label150)
        Me.TabPage29.Controls.Add(Me.GroupBox34)
        '
        'GroupBox33
        '
        Me.GroupBox33.Location = New System.Drawing.Point(6, 292)
        Me.GroupBox33.Size = New System.Drawing.Size(384, 60)
        Me.GroupBox33.Name = "GroupBox33"
        Me.GroupBox33.TabIndex = 81
        Me.GroupBox33.TabStop = False
        '
        'Button46
        '
        Me.Button46.Location = New System.Drawing.Point(6, 20)
        Me.Button46.Size = New System.Drawing.Size(110, 28)
        Me.Button46.UseVisualStyleBackColor = True
        Me.Button46.Name = "Button46"
        Me.Button46.TabIndex = 79
        Me.GroupBox33.Controls.Add(Me.Button46)
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Location = New System.Drawing.Point(6, 57)
        Me.Label149.Name = "Label149"
        Me.Label149.TabIndex = 80
        Me.GroupBox33.Controls.Add(Me.Label149)
        Me.TabPage29.Controls.Add(Me.GroupBox33)
        '
        'GroupBox32
        '
        Me.GroupBox32.Location = New System.Drawing.Point(6, 358)
        Me.GroupBox32.Size = New System.Drawing.Size(384, 74)
        Me.GroupBox32.Name = "GroupBox32"
        Me.GroupBox32.TabIndex = 84
        Me.GroupBox32.TabStop = False
        '
        'CheckBox_Selective
        '
        Me.CheckBox_Selective.AutoSize = True
        Me.CheckBox_Selective.Location = New System.Drawing.Point(6, 20)
        Me.CheckBox_Selective.UseVisualStyleBackColor = True
        Me.CheckBox_Selective.Name = "CheckBox_Selective"
        Me.CheckBox_Selective.TabIndex = 82
        Me.GroupBox32.Controls.Add(Me.CheckBox_Selective)
        '
        'CheckBox_Unencrypt
        '
        Me.CheckBox_Unencrypt.AutoSize = True
        Me.CheckBox_Unencrypt.Location = New System.Drawing.Point(6, 44)
        Me.CheckBox_Unencrypt.UseVisualStyleBackColor = True
        Me.CheckBox_Unencrypt.Name = "CheckBox_Unencrypt"
        Me.CheckBox_Unencrypt.TabIndex = 83
        Me.GroupBox32.Controls.Add(Me.CheckBox_Unencrypt)
        Me.TabPage29.Controls.Add(Me.GroupBox32)
        Me.TabPage29.Location = New System.Drawing.Point(4, 22)
        Me.TabPage29.Size = New System.Drawing.Size(396, 673)
        Me.TabPage29.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage29.Name = "TabPage29"
        Me.TabPage29.UseVisualStyleBackColor = True
        '
        'TabPage9
        '
        '
        'BT_AcceptLicence
        '
        Me.BT_AcceptLicence.Location = New System.Drawing.Point(6, 20)
        Me.BT_AcceptLicence.Size = New System.Drawing.Size(110, 28)
        Me.BT_AcceptLicence.UseVisualStyleBackColor = True
        Me.BT_AcceptLicence.Name = "BT_AcceptLicence"
        Me.BT_AcceptLicence.TabIndex = 85
        Me.TabPage9.Controls.Add(Me.BT_AcceptLicence)
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(122, 20)
        Me.Button2.Size = New System.Drawing.Size(110, 28)
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Name = "Button2"
        Me.Button2.TabIndex = 86
        Me.TabPage9.Controls.Add(Me.Button2)
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(6, 54)
        Me.RichTextBox1.Size = New System.Drawing.Size(1318, 480)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.TabIndex = 87
        Me.TabPage9.Controls.Add(Me.RichTextBox1)
        Me.TabPage9.Location = New System.Drawing.Point(4, 31)
        Me.TabPage9.Size = New System.Drawing.Size(1336, 730)
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.UseVisualStyleBackColor = True
    End Sub
End Class
