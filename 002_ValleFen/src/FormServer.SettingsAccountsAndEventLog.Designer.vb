Partial Class FormServer
    Inherits System.Windows.Forms.Form

    ' Part 25: settings pages TabPage24 (GroupBox23, GroupBox25) and TabPage28 (GroupBox31).
    ' Plain layout written for designer version A, which calls this part but held no file for it.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart25()
        '
        'TabPage24
        '
        '
        'GroupBox23
        '
        Me.GroupBox23.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox23.Size = New System.Drawing.Size(384, 176)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.TabIndex = 45
        Me.GroupBox23.TabStop = False
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(6, 23)
        Me.Label79.Name = "Label79"
        Me.Label79.TabIndex = 40
        Me.GroupBox23.Controls.Add(Me.Label79)
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(130, 20)
        Me.TextBox4.Size = New System.Drawing.Size(242, 20)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.TabIndex = 41
        Me.GroupBox23.Controls.Add(Me.TextBox4)
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(6, 48)
        Me.Button4.Size = New System.Drawing.Size(110, 28)
        Me.Button4.UseVisualStyleBackColor = True
        Me.Button4.Name = "Button4"
        Me.Button4.TabIndex = 42
        Me.GroupBox23.Controls.Add(Me.Button4)
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(122, 48)
        Me.Button12.Size = New System.Drawing.Size(110, 28)
        Me.Button12.UseVisualStyleBackColor = True
        Me.Button12.Name = "Button12"
        Me.Button12.TabIndex = 43
        Me.GroupBox23.Controls.Add(Me.Button12)
        '
        'ListBox5
        '
        Me.ListBox5.FormattingEnabled = True
        Me.ListBox5.Location = New System.Drawing.Point(6, 82)
        Me.ListBox5.Size = New System.Drawing.Size(366, 82)
        Me.ListBox5.Name = "ListBox5"
        Me.ListBox5.TabIndex = 44
        Me.GroupBox23.Controls.Add(Me.ListBox5)
        Me.TabPage24.Controls.Add(Me.GroupBox23)
        '
        'GroupBox25
        '
        Me.GroupBox25.Location = New System.Drawing.Point(6, 188)
        Me.GroupBox25.Size = New System.Drawing.Size(384, 260)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.TabIndex = 57
        Me.GroupBox25.TabStop = False
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Location = New System.Drawing.Point(6, 23)
        Me.Label111.Name = "Label111"
        Me.Label111.TabIndex = 46
        Me.GroupBox25.Controls.Add(Me.Label111)
        '
        'ComboBox22
        '
        Me.ComboBox22.Location = New System.Drawing.Point(130, 20)
        Me.ComboBox22.Size = New System.Drawing.Size(242, 20)
        Me.ComboBox22.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox22.Name = "ComboBox22"
        Me.ComboBox22.TabIndex = 47
        Me.GroupBox25.Controls.Add(Me.ComboBox22)
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Location = New System.Drawing.Point(6, 51)
        Me.Label110.Name = "Label110"
        Me.Label110.TabIndex = 48
        Me.GroupBox25.Controls.Add(Me.Label110)
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(130, 48)
        Me.TextBox17.Size = New System.Drawing.Size(242, 20)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.TabIndex = 49
        Me.GroupBox25.Controls.Add(Me.TextBox17)
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Location = New System.Drawing.Point(6, 79)
        Me.Label109.Name = "Label109"
        Me.Label109.TabIndex = 50
        Me.GroupBox25.Controls.Add(Me.Label109)
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(130, 76)
        Me.TextBox16.Size = New System.Drawing.Size(242, 20)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.TabIndex = 51
        Me.GroupBox25.Controls.Add(Me.TextBox16)
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Location = New System.Drawing.Point(6, 107)
        Me.Label108.Name = "Label108"
        Me.Label108.TabIndex = 52
        Me.GroupBox25.Controls.Add(Me.Label108)
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(130, 104)
        Me.TextBox15.Size = New System.Drawing.Size(242, 20)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.TabIndex = 53
        Me.GroupBox25.Controls.Add(Me.TextBox15)
        '
        'Button36
        '
        Me.Button36.Location = New System.Drawing.Point(6, 132)
        Me.Button36.Size = New System.Drawing.Size(110, 28)
        Me.Button36.UseVisualStyleBackColor = True
        Me.Button36.Name = "Button36"
        Me.Button36.TabIndex = 54
        Me.GroupBox25.Controls.Add(Me.Button36)
        '
        'Button37
        '
        Me.Button37.Location = New System.Drawing.Point(122, 132)
        Me.Button37.Size = New System.Drawing.Size(110, 28)
        Me.Button37.UseVisualStyleBackColor = True
        Me.Button37.Name = "Button37"
        Me.Button37.TabIndex = 55
        Me.GroupBox25.Controls.Add(Me.Button37)
        '
        'ListBox14
        '
        Me.ListBox14.FormattingEnabled = True
        Me.ListBox14.Location = New System.Drawing.Point(6, 166)
        Me.ListBox14.Size = New System.Drawing.Size(366, 82)
        Me.ListBox14.Name = "ListBox14"
        Me.ListBox14.TabIndex = 56
        Me.GroupBox25.Controls.Add(Me.ListBox14)
        Me.TabPage24.Controls.Add(Me.GroupBox25)
        Me.TabPage24.Location = New System.Drawing.Point(4, 22)
        Me.TabPage24.Size = New System.Drawing.Size(396, 673)
        Me.TabPage24.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage24.Name = "TabPage24"
        Me.TabPage24.UseVisualStyleBackColor = True
        '
        'TabPage28
        '
        '
        'GroupBox31
        '
        Me.GroupBox31.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox31.Size = New System.Drawing.Size(384, 176)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.TabIndex = 62
        Me.GroupBox31.TabStop = False
        '
        'ListBox20
        '
        Me.ListBox20.FormattingEnabled = True
        Me.ListBox20.Location = New System.Drawing.Point(6, 20)
        Me.ListBox20.Size = New System.Drawing.Size(366, 82)
        Me.ListBox20.Name = "ListBox20"
        Me.ListBox20.TabIndex = 58
        Me.GroupBox31.Controls.Add(Me.ListBox20)
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Location = New System.Drawing.Point(6, 111)
        Me.Label146.Name = "Label146"
        Me.Label146.TabIndex = 59
        Me.GroupBox31.Controls.Add(Me.Label146)
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(130, 108)
        Me.TextBox24.Size = New System.Drawing.Size(242, 20)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.TabIndex = 60
        Me.GroupBox31.Controls.Add(Me.TextBox24)
        '
        'Button44
        '
        Me.Button44.Location = New System.Drawing.Point(6, 136)
        Me.Button44.Size = New System.Drawing.Size(110, 28)
        Me.Button44.UseVisualStyleBackColor = True
        Me.Button44.Name = "Button44"
        Me.Button44.TabIndex = 61
        Me.GroupBox31.Controls.Add(Me.Button44)
        Me.TabPage28.Controls.Add(Me.GroupBox31)
        Me.TabPage28.Location = New System.Drawing.Point(4, 22)
        Me.TabPage28.Size = New System.Drawing.Size(396, 673)
        Me.TabPage28.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage28.Name = "TabPage28"
        Me.TabPage28.UseVisualStyleBackColor = True
    End Sub
End Class
