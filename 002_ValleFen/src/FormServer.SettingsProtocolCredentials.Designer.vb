Partial Class FormServer
    Inherits System.Windows.Forms.Form

    ' Part 16: settings page TabPage26 (GroupBox29, GroupBox28).
    ' Plain layout written for designer version A, which calls this part but held no file for it.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart16()
        '
        'TabPage26
        '
        '
        'GroupBox29
        '
        Me.GroupBox29.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox29.Size = New System.Drawing.Size(384, 204)
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.TabIndex = 18
        Me.GroupBox29.TabStop = False
        '
        'Button40
        '
        Me.Button40.Location = New System.Drawing.Point(6, 20)
        Me.Button40.Size = New System.Drawing.Size(110, 28)
        Me.Button40.UseVisualStyleBackColor = True
        Me.Button40.Name = "Button40"
        Me.Button40.TabIndex = 11
        Me.GroupBox29.Controls.Add(Me.Button40)
        '
        'Button41
        '
        Me.Button41.Location = New System.Drawing.Point(122, 20)
        Me.Button41.Size = New System.Drawing.Size(110, 28)
        Me.Button41.UseVisualStyleBackColor = True
        Me.Button41.Name = "Button41"
        Me.Button41.TabIndex = 12
        Me.GroupBox29.Controls.Add(Me.Button41)
        '
        'ListBox18
        '
        Me.ListBox18.FormattingEnabled = True
        Me.ListBox18.Location = New System.Drawing.Point(6, 54)
        Me.ListBox18.Size = New System.Drawing.Size(366, 82)
        Me.ListBox18.Name = "ListBox18"
        Me.ListBox18.TabIndex = 13
        Me.GroupBox29.Controls.Add(Me.ListBox18)
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Location = New System.Drawing.Point(6, 145)
        Me.Label122.Name = "Label122"
        Me.Label122.TabIndex = 14
        Me.GroupBox29.Controls.Add(Me.Label122)
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(130, 142)
        Me.TextBox23.Size = New System.Drawing.Size(242, 20)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.TabIndex = 15
        Me.GroupBox29.Controls.Add(Me.TextBox23)
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Location = New System.Drawing.Point(6, 173)
        Me.Label121.Name = "Label121"
        Me.Label121.TabIndex = 16
        Me.GroupBox29.Controls.Add(Me.Label121)
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(130, 170)
        Me.TextBox22.Size = New System.Drawing.Size(242, 20)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.TabIndex = 17
        Me.GroupBox29.Controls.Add(Me.TextBox22)
        Me.TabPage26.Controls.Add(Me.GroupBox29)
        '
        'GroupBox28
        '
        Me.GroupBox28.Location = New System.Drawing.Point(6, 216)
        Me.GroupBox28.Size = New System.Drawing.Size(384, 560)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.TabIndex = 39
        Me.GroupBox28.TabStop = False
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.Location = New System.Drawing.Point(6, 23)
        Me.Label162.Name = "Label162"
        Me.Label162.TabIndex = 19
        Me.GroupBox28.Controls.Add(Me.Label162)
        '
        'ListBox24
        '
        Me.ListBox24.FormattingEnabled = True
        Me.ListBox24.Location = New System.Drawing.Point(6, 40)
        Me.ListBox24.Size = New System.Drawing.Size(366, 82)
        Me.ListBox24.Name = "ListBox24"
        Me.ListBox24.TabIndex = 20
        Me.GroupBox28.Controls.Add(Me.ListBox24)
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.Location = New System.Drawing.Point(6, 131)
        Me.Label161.Name = "Label161"
        Me.Label161.TabIndex = 21
        Me.GroupBox28.Controls.Add(Me.Label161)
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.Location = New System.Drawing.Point(6, 131)
        Me.Label160.Name = "Label160"
        Me.Label160.TabIndex = 22
        Me.GroupBox28.Controls.Add(Me.Label160)
        '
        'ListBox23
        '
        Me.ListBox23.FormattingEnabled = True
        Me.ListBox23.Location = New System.Drawing.Point(6, 148)
        Me.ListBox23.Size = New System.Drawing.Size(366, 82)
        Me.ListBox23.Name = "ListBox23"
        Me.ListBox23.TabIndex = 23
        Me.GroupBox28.Controls.Add(Me.ListBox23)
        '
        'ComboBox35
        '
        Me.ComboBox35.Location = New System.Drawing.Point(6, 236)
        Me.ComboBox35.Size = New System.Drawing.Size(366, 20)
        Me.ComboBox35.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox35.Name = "ComboBox35"
        Me.ComboBox35.TabIndex = 24
        Me.GroupBox28.Controls.Add(Me.ComboBox35)
        '
        'ComboBox34
        '
        Me.ComboBox34.Location = New System.Drawing.Point(6, 264)
        Me.ComboBox34.Size = New System.Drawing.Size(366, 20)
        Me.ComboBox34.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox34.Name = "ComboBox34"
        Me.ComboBox34.TabIndex = 25
        Me.GroupBox28.Controls.Add(Me.ComboBox34)
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.Location = New System.Drawing.Point(6, 295)
        Me.Label159.Name = "Label159"
        Me.Label159.TabIndex = 26
        Me.GroupBox28.Controls.Add(Me.Label159)
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(130, 292)
        Me.TextBox5.Size = New System.Drawing.Size(242, 20)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.TabIndex = 27
        Me.GroupBox28.Controls.Add(Me.TextBox5)
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Location = New System.Drawing.Point(6, 323)
        Me.Label117.Name = "Label117"
        Me.Label117.TabIndex = 28
        Me.GroupBox28.Controls.Add(Me.Label117)
        '
        'ComboBox26
        '
        Me.ComboBox26.Location = New System.Drawing.Point(130, 320)
        Me.ComboBox26.Size = New System.Drawing.Size(242, 20)
        Me.ComboBox26.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox26.Name = "ComboBox26"
        Me.ComboBox26.TabIndex = 29
        Me.GroupBox28.Controls.Add(Me.ComboBox26)
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Location = New System.Drawing.Point(6, 351)
        Me.Label118.Name = "Label118"
        Me.Label118.TabIndex = 30
        Me.GroupBox28.Controls.Add(Me.Label118)
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(130, 348)
        Me.TextBox19.Size = New System.Drawing.Size(242, 20)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.TabIndex = 31
        Me.GroupBox28.Controls.Add(Me.TextBox19)
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Location = New System.Drawing.Point(6, 379)
        Me.Label119.Name = "Label119"
        Me.Label119.TabIndex = 32
        Me.GroupBox28.Controls.Add(Me.Label119)
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(130, 376)
        Me.TextBox20.Size = New System.Drawing.Size(242, 20)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.TabIndex = 33
        Me.GroupBox28.Controls.Add(Me.TextBox20)
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Location = New System.Drawing.Point(6, 407)
        Me.Label120.Name = "Label120"
        Me.Label120.TabIndex = 34
        Me.GroupBox28.Controls.Add(Me.Label120)
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(130, 404)
        Me.TextBox21.Size = New System.Drawing.Size(242, 20)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.TabIndex = 35
        Me.GroupBox28.Controls.Add(Me.TextBox21)
        '
        'Button38
        '
        Me.Button38.Location = New System.Drawing.Point(6, 432)
        Me.Button38.Size = New System.Drawing.Size(110, 28)
        Me.Button38.UseVisualStyleBackColor = True
        Me.Button38.Name = "Button38"
        Me.Button38.TabIndex = 36
        Me.GroupBox28.Controls.Add(Me.Button38)
        '
        'Button39
        '
        Me.Button39.Location = New System.Drawing.Point(122, 432)
        Me.Button39.Size = New System.Drawing.Size(110, 28)
        Me.Button39.UseVisualStyleBackColor = True
        Me.Button39.Name = "Button39"
        Me.Button39.TabIndex = 37
        Me.GroupBox28.Controls.Add(Me.Button39)
        '
        'ListBox17
        '
        Me.ListBox17.FormattingEnabled = True
        Me.ListBox17.Location = New System.Drawing.Point(6, 466)
        Me.ListBox17.Size = New System.Drawing.Size(366, 82)
        Me.ListBox17.Name = "ListBox17"
        Me.ListBox17.TabIndex = 38
        Me.GroupBox28.Controls.Add(Me.ListBox17)
        Me.TabPage26.Controls.Add(Me.GroupBox28)
        Me.TabPage26.Location = New System.Drawing.Point(4, 22)
        Me.TabPage26.Size = New System.Drawing.Size(396, 673)
        Me.TabPage26.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage26.Name = "TabPage26"
        Me.TabPage26.UseVisualStyleBackColor = True
    End Sub
End Class
