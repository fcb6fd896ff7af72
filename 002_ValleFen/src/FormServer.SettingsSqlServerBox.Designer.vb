Partial Class FormServer
    Inherits System.Windows.Forms.Form

    ' Part 14: the SQL Server settings box (GroupBox16) on the settings page TabPage16.
    ' Plain layout written for designer version A, which calls this part but held no file for it.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        '
        'GroupBox16
        '
        Me.GroupBox16.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox16.Size = New System.Drawing.Size(384, 220)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.TabStop = False
        '
        'NumericUpDown13
        '
        Me.NumericUpDown13.Location = New System.Drawing.Point(6, 20)
        Me.NumericUpDown13.Size = New System.Drawing.Size(366, 20)
        Me.NumericUpDown13.Name = "NumericUpDown13"
        Me.NumericUpDown13.TabIndex = 1
        Me.GroupBox16.Controls.Add(Me.NumericUpDown13)
        '
        'ComboBox21
        '
        Me.ComboBox21.Location = New System.Drawing.Point(6, 48)
        Me.ComboBox21.Size = New System.Drawing.Size(366, 20)
        Me.ComboBox21.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox21.Name = "ComboBox21"
        Me.ComboBox21.TabIndex = 2
        Me.GroupBox16.Controls.Add(Me.ComboBox21)
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Location = New System.Drawing.Point(6, 79)
        Me.Label107.Name = "Label107"
        Me.Label107.TabIndex = 3
        Me.GroupBox16.Controls.Add(Me.Label107)
        '
        'Button17
        '
        Me.Button17.Location = New System.Drawing.Point(6, 96)
        Me.Button17.Size = New System.Drawing.Size(110, 28)
        Me.Button17.UseVisualStyleBackColor = True
        Me.Button17.Name = "Button17"
        Me.Button17.TabIndex = 4
        Me.GroupBox16.Controls.Add(Me.Button17)
        '
        'TB_MSSqlIstance
        '
        Me.TB_MSSqlIstance.Location = New System.Drawing.Point(6, 130)
        Me.TB_MSSqlIstance.Size = New System.Drawing.Size(366, 20)
        Me.TB_MSSqlIstance.Name = "TB_MSSqlIstance"
        Me.TB_MSSqlIstance.TabIndex = 5
        Me.GroupBox16.Controls.Add(Me.TB_MSSqlIstance)
        '
        'TB_SQLUser
        '
        Me.TB_SQLUser.Location = New System.Drawing.Point(6, 158)
        Me.TB_SQLUser.Size = New System.Drawing.Size(366, 20)
        Me.TB_SQLUser.Name = "TB_SQLUser"
        Me.TB_SQLUser.TabIndex = 6
        Me.GroupBox16.Controls.Add(Me.TB_SQLUser)
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(6, 189)
        Me.Label55.Name = "Label55"
        Me.Label55.TabIndex = 7
        Me.GroupBox16.Controls.Add(Me.Label55)
        '
        'TB_SQLPassword
        '
        Me.TB_SQLPassword.Location = New System.Drawing.Point(130, 186)
        Me.TB_SQLPassword.Size = New System.Drawing.Size(242, 20)
        Me.TB_SQLPassword.Name = "TB_SQLPassword"
        Me.TB_SQLPassword.TabIndex = 8
        Me.GroupBox16.Controls.Add(Me.TB_SQLPassword)
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(6, 217)
        Me.Label54.Name = "Label54"
        Me.Label54.TabIndex = 9
        Me.GroupBox16.Controls.Add(Me.Label54)
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(6, 217)
        Me.Label53.Name = "Label53"
        Me.Label53.TabIndex = 10
        Me.GroupBox16.Controls.Add(Me.Label53)
    End Sub
End Class
