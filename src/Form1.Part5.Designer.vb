Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.GroupBox7.Controls.Add(Me.TextBox193)
        Me.GroupBox7.Controls.Add(Me.TextBox194)
        Me.GroupBox7.Location = New System.Drawing.Point(54, 1968)
        Me.GroupBox7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox7.Size = New System.Drawing.Size(715, 311)
        Me.GroupBox7.TabIndex = 86
        Me.GroupBox7.TabStop = False
        '
        'TextBox185
        '
        Me.TextBox185.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox185.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox185.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox185.Location = New System.Drawing.Point(535, 206)
        Me.TextBox185.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox185.Name = "TextBox185"
        Me.TextBox185.ReadOnly = True
        Me.TextBox185.Size = New System.Drawing.Size(52, 22)
        Me.TextBox185.TabIndex = 74
        Me.TextBox185.Text = "-"
        Me.TextBox185.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox267
        '
        Me.TextBox267.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox267.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox267.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox267.Location = New System.Drawing.Point(327, 272)
        Me.TextBox267.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox267.Name = "TextBox267"
        Me.TextBox267.ReadOnly = True
        Me.TextBox267.Size = New System.Drawing.Size(54, 22)
        Me.TextBox267.TabIndex = 119
        Me.TextBox267.Text = "-"
        Me.TextBox267.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox167
        '
        Me.TextBox167.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox167.Location = New System.Drawing.Point(299, 60)
        Me.TextBox167.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox167.Name = "TextBox167"
        Me.TextBox167.ReadOnly = True
        Me.TextBox167.Size = New System.Drawing.Size(118, 26)
        Me.TextBox167.TabIndex = 58
        Me.TextBox167.Text = "Three Flute"
        Me.TextBox167.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox285
        '
        Me.TextBox285.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox285.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox285.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox285.Location = New System.Drawing.Point(377, 272)
        Me.TextBox285.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox285.Name = "TextBox285"
        Me.TextBox285.ReadOnly = True
        Me.TextBox285.Size = New System.Drawing.Size(79, 22)
        Me.TextBox285.TabIndex = 118
        Me.TextBox285.Text = "0.023"
        Me.TextBox285.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox168
        '
        Me.TextBox168.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox168.Location = New System.Drawing.Point(222, 23)
        Me.TextBox168.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox168.Name = "TextBox168"
        Me.TextBox168.ReadOnly = True
        Me.TextBox168.Size = New System.Drawing.Size(270, 29)
        Me.TextBox168.TabIndex = 58
        Me.TextBox168.Text = "SOFTWOOD / PLWOOD"
        Me.TextBox168.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox287
        '
        Me.TextBox287.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox287.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox287.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox287.Location = New System.Drawing.Point(249, 272)
        Me.TextBox287.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox287.Name = "TextBox287"
        Me.TextBox287.ReadOnly = True
        Me.TextBox287.Size = New System.Drawing.Size(79, 22)
        Me.TextBox287.TabIndex = 117
        Me.TextBox287.Text = "0.021"
        Me.TextBox287.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox169
        '
        Me.TextBox169.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox169.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox169.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox169.Location = New System.Drawing.Point(535, 272)
        Me.TextBox169.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox169.Name = "TextBox169"
        Me.TextBox169.ReadOnly = True
        Me.TextBox169.Size = New System.Drawing.Size(52, 22)
        Me.TextBox169.TabIndex = 83
        Me.TextBox169.Text = "-"
        Me.TextBox169.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox291
        '
        Me.TextBox291.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox291.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox291.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox291.Location = New System.Drawing.Point(327, 250)
        Me.TextBox291.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox291.Name = "TextBox291"
        Me.TextBox291.ReadOnly = True
        Me.TextBox291.Size = New System.Drawing.Size(54, 22)
        Me.TextBox291.TabIndex = 116
        Me.TextBox291.Text = "-"
        Me.TextBox291.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox295
        '
        Me.TextBox295.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox295.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox295.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox295.Location = New System.Drawing.Point(377, 250)
        Me.TextBox295.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox295.Name = "TextBox295"
        Me.TextBox295.ReadOnly = True
        Me.TextBox295.Size = New System.Drawing.Size(79, 22)
        Me.TextBox295.TabIndex = 115
        Me.TextBox295.Text = "0.020"
        Me.TextBox295.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox171
        '
        Me.TextBox171.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox171.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox171.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox171.ForeColor = System.Drawing.Color.Gainsboro
        Me.TextBox171.Location = New System.Drawing.Point(250, 133)
        Me.TextBox171.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox171.Multiline = True
        Me.TextBox171.Name = "TextBox171"
        Me.TextBox171.ReadOnly = True
        Me.TextBox171.Size = New System.Drawing.Size(207, 73)
        Me.TextBox171.TabIndex = 62
        Me.TextBox171.Text = vbCrLf & "  Chip Load Range" & vbCrLf & "Low                  High"
        Me.TextBox171.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox313
        '
        Me.TextBox313.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox313.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox313.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox313.Location = New System.Drawing.Point(249, 250)
        Me.TextBox313.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox313.Name = "TextBox313"
        Me.TextBox313.ReadOnly = True
        Me.TextBox313.Size = New System.Drawing.Size(79, 22)
        Me.TextBox313.TabIndex = 114
        Me.TextBox313.Text = "0.017"
        Me.TextBox313.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox172
        '
        Me.TextBox172.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox172.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox172.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox172.Location = New System.Drawing.Point(584, 272)
        Me.TextBox172.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox172.Name = "TextBox172"
        Me.TextBox172.ReadOnly = True
        Me.TextBox172.Size = New System.Drawing.Size(79, 22)
        Me.TextBox172.TabIndex = 82
        Me.TextBox172.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox315
        '
        Me.TextBox315.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox315.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox315.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox315.Location = New System.Drawing.Point(327, 228)
        Me.TextBox315.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox315.Name = "TextBox315"
        Me.TextBox315.ReadOnly = True
        Me.TextBox315.Size = New System.Drawing.Size(54, 22)
        Me.TextBox315.TabIndex = 113
        Me.TextBox315.Text = "-"
        Me.TextBox315.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox319
        '
        Me.TextBox319.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox319.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox319.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox319.Location = New System.Drawing.Point(377, 228)
        Me.TextBox319.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox319.Name = "TextBox319"
        Me.TextBox319.ReadOnly = True
        Me.TextBox319.Size = New System.Drawing.Size(79, 22)
        Me.TextBox319.TabIndex = 112
        Me.TextBox319.Text = "0.013"
        Me.TextBox319.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox174
        '
        Me.TextBox174.BackColor = System.Drawing.Color.LawnGreen
        Me.TextBox174.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox174.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox174.Location = New System.Drawing.Point(109, 102)
        Me.TextBox174.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox174.Name = "TextBox174"
        Me.TextBox174.ReadOnly = True
        Me.TextBox174.Size = New System.Drawing.Size(52, 19)
        Me.TextBox174.TabIndex = 59
        Me.TextBox174.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox323
        '
        Me.TextBox323.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox323.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox323.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox323.Location = New System.Drawing.Point(249, 228)
        Me.TextBox323.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox323.Name = "TextBox323"
        Me.TextBox323.ReadOnly = True
        Me.TextBox323.Size = New System.Drawing.Size(79, 22)
        Me.TextBox323.TabIndex = 111
        Me.TextBox323.Text = "0.011"
        Me.TextBox323.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox176
        '
        Me.TextBox176.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox176.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox176.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox176.Location = New System.Drawing.Point(456, 272)
        Me.TextBox176.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox176.Name = "TextBox176"
        Me.TextBox176.ReadOnly = True
        Me.TextBox176.Size = New System.Drawing.Size(79, 22)
        Me.TextBox176.TabIndex = 81
        Me.TextBox176.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox341
        '
        Me.TextBox341.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox341.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox341.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox341.Location = New System.Drawing.Point(327, 206)
        Me.TextBox341.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox341.Name = "TextBox341"
        Me.TextBox341.ReadOnly = True
        Me.TextBox341.Size = New System.Drawing.Size(54, 22)
        Me.TextBox341.TabIndex = 110
        Me.TextBox341.Text = "-"
        Me.TextBox341.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox177
        '
        Me.TextBox177.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox177.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox177.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox177.Location = New System.Drawing.Point(456, 206)
        Me.TextBox177.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox177.Name = "TextBox177"
        Me.TextBox177.ReadOnly = True
        Me.TextBox177.Size = New System.Drawing.Size(79, 22)
        Me.TextBox177.TabIndex = 72
        Me.TextBox177.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox343
        '
        Me.TextBox343.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox343.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox343.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox343.Location = New System.Drawing.Point(377, 206)
        Me.TextBox343.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox343.Name = "TextBox343"
        Me.TextBox343.ReadOnly = True
        Me.TextBox343.Size = New System.Drawing.Size(79, 22)
        Me.TextBox343.TabIndex = 109
        Me.TextBox343.Text = "0.006"
        Me.TextBox343.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox178
        '
        Me.TextBox178.BackColor = System.Drawing.Color.LawnGreen
        Me.TextBox178.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox178.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox178.Location = New System.Drawing.Point(52, 102)
        Me.TextBox178.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox178.Name = "TextBox178"
        Me.TextBox178.ReadOnly = True
        Me.TextBox178.Size = New System.Drawing.Size(62, 19)
        Me.TextBox178.TabIndex = 60
        Me.TextBox178.Text = "RPM = "
        Me.TextBox178.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox347
        '
        Me.TextBox347.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox347.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox347.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox347.Location = New System.Drawing.Point(249, 206)
        Me.TextBox347.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox347.Name = "TextBox347"
        Me.TextBox347.ReadOnly = True
        Me.TextBox347.Size = New System.Drawing.Size(79, 22)
        Me.TextBox347.TabIndex = 108
        Me.TextBox347.Text = "0.004"
        Me.TextBox347.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox180
        '
        Me.TextBox180.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox180.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox180.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox180.Location = New System.Drawing.Point(535, 250)
        Me.TextBox180.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox180.Name = "TextBox180"
        Me.TextBox180.ReadOnly = True
        Me.TextBox180.Size = New System.Drawing.Size(52, 22)
        Me.TextBox180.TabIndex = 80
        Me.TextBox180.Text = "-"
        Me.TextBox180.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox181
        '
        Me.TextBox181.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox181.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox181.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox181.Location = New System.Drawing.Point(584, 206)
        Me.TextBox181.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox181.Name = "TextBox181"
        Me.TextBox181.ReadOnly = True
        Me.TextBox181.Size = New System.Drawing.Size(79, 22)
        Me.TextBox181.TabIndex = 73
        Me.TextBox181.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox182
        '
        Me.TextBox182.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox182.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox182.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox182.ForeColor = System.Drawing.Color.Gainsboro
        Me.TextBox182.Location = New System.Drawing.Point(52, 133)
        Me.TextBox182.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox182.Multiline = True
        Me.TextBox182.Name = "TextBox182"
        Me.TextBox182.ReadOnly = True
        Me.TextBox182.Size = New System.Drawing.Size(200, 73)
        Me.TextBox182.TabIndex = 61
        Me.TextBox182.Text = vbCrLf & vbCrLf & "Tool Diameter"
        '
        'TextBox184
        '
        Me.TextBox184.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox184.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox184.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox184.Location = New System.Drawing.Point(584, 250)
        Me.TextBox184.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox184.Name = "TextBox184"
        Me.TextBox184.ReadOnly = True
        Me.TextBox184.Size = New System.Drawing.Size(79, 22)
        Me.TextBox184.TabIndex = 79
        Me.TextBox184.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox186
        '
        Me.TextBox186.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox186.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox186.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox186.ForeColor = System.Drawing.Color.Gainsboro
        Me.TextBox186.Location = New System.Drawing.Point(456, 133)
        Me.TextBox186.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox186.Multiline = True
        Me.TextBox186.Name = "TextBox186"
        Me.TextBox186.ReadOnly = True
        Me.TextBox186.Size = New System.Drawing.Size(207, 73)
        Me.TextBox186.TabIndex = 63
        Me.TextBox186.Text = "   Feed Rate" & vbCrLf & "  Inch/Min. Range" & vbCrLf & "Low                  High"
        Me.TextBox186.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox187
        '
        Me.TextBox187.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox187.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox187.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox187.Location = New System.Drawing.Point(52, 272)
        Me.TextBox187.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox187.Name = "TextBox187"
        Me.TextBox187.ReadOnly = True
        Me.TextBox187.Size = New System.Drawing.Size(200, 22)
        Me.TextBox187.TabIndex = 67
        Me.TextBox187.Text = "1/2"" and larger"
        '
        'TextBox188
        '
        Me.TextBox188.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox188.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox188.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox188.Location = New System.Drawing.Point(456, 250)
        Me.TextBox188.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox188.Name = "TextBox188"
        Me.TextBox188.ReadOnly = True
        Me.TextBox188.Size = New System.Drawing.Size(79, 22)
        Me.TextBox188.TabIndex = 78
        Me.TextBox188.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox189
        '
        Me.TextBox189.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox189.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox189.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox189.Location = New System.Drawing.Point(456, 228)
        Me.TextBox189.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox189.Name = "TextBox189"
        Me.TextBox189.ReadOnly = True
        Me.TextBox189.Size = New System.Drawing.Size(79, 22)
        Me.TextBox189.TabIndex = 75
        Me.TextBox189.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox190
        '
        Me.TextBox190.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox190.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox190.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox190.Location = New System.Drawing.Point(52, 206)
        Me.TextBox190.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox190.Name = "TextBox190"
        Me.TextBox190.ReadOnly = True
        Me.TextBox190.Size = New System.Drawing.Size(200, 22)
        Me.TextBox190.TabIndex = 64
        Me.TextBox190.Text = "1/8"""
        '
        'TextBox191
        '
        Me.TextBox191.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox191.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox191.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox191.Location = New System.Drawing.Point(52, 250)
        Me.TextBox191.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox191.Name = "TextBox191"
        Me.TextBox191.ReadOnly = True
        Me.TextBox191.Size = New System.Drawing.Size(200, 22)
        Me.TextBox191.TabIndex = 66
        Me.TextBox191.Text = "3/8"""
        '
        'TextBox192
        '
        Me.TextBox192.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox192.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox192.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox192.Location = New System.Drawing.Point(535, 228)
        Me.TextBox192.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox192.Name = "TextBox192"
        Me.TextBox192.ReadOnly = True
        Me.TextBox192.Size = New System.Drawing.Size(52, 22)
        Me.TextBox192.TabIndex = 77
        Me.TextBox192.Text = "-"
        Me.TextBox192.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox193
        '
        Me.TextBox193.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox193.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox193.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox193.Location = New System.Drawing.Point(584, 228)
        Me.TextBox193.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox193.Name = "TextBox193"
        Me.TextBox193.ReadOnly = True
        Me.TextBox193.Size = New System.Drawing.Size(79, 22)
        Me.TextBox193.TabIndex = 76
        Me.TextBox193.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox194
        '
        Me.TextBox194.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox194.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox194.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox194.Location = New System.Drawing.Point(52, 228)
        Me.TextBox194.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox194.Name = "TextBox194"
        Me.TextBox194.ReadOnly = True
        Me.TextBox194.Size = New System.Drawing.Size(200, 22)
        Me.TextBox194.TabIndex = 65
        Me.TextBox194.Text = "1/4"""
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.TextBox213)
        Me.GroupBox8.Controls.Add(Me.TextBox351)
        Me.GroupBox8.Controls.Add(Me.TextBox195)
        Me.GroupBox8.Controls.Add(Me.TextBox369)
        Me.GroupBox8.Controls.Add(Me.TextBox196)
        Me.GroupBox8.Controls.Add(Me.TextBox371)
        Me.GroupBox8.Controls.Add(Me.TextBox197)
        Me.GroupBox8.Controls.Add(Me.TextBox375)
        Me.GroupBox8.Controls.Add(Me.TextBox379)
        Me.GroupBox8.Controls.Add(Me.TextBox199)
        Me.GroupBox8.Controls.Add(Me.TextBox397)
        Me.GroupBox8.Controls.Add(Me.TextBox200)
        Me.GroupBox8.Controls.Add(Me.TextBox399)
        Me.GroupBox8.Controls.Add(Me.TextBox403)
        Me.GroupBox8.Controls.Add(Me.TextBox202)
        Me.GroupBox8.Controls.Add(Me.TextBox407)
        Me.GroupBox8.Controls.Add(Me.TextBox204)
        Me.GroupBox8.Controls.Add(Me.TextBox425)
        Me.GroupBox8.Controls.Add(Me.TextBox205)
        Me.GroupBox8.Controls.Add(Me.TextBox427)
        Me.GroupBox8.Controls.Add(Me.TextBox206)
        Me.GroupBox8.Controls.Add(Me.TextBox431)
        Me.GroupBox8.Controls.Add(Me.TextBox208)
        Me.GroupBox8.Controls.Add(Me.TextBox209)
        Me.GroupBox8.Controls.Add(Me.TextBox210)
        Me.GroupBox8.Controls.Add(Me.TextBox212)
        Me.GroupBox8.Controls.Add(Me.TextBox214)
        Me.GroupBox8.Controls.Add(Me.TextBox215)
        Me.GroupBox8.Controls.Add(Me.TextBox216)
        Me.GroupBox8.Controls.Add(Me.TextBox217)
        Me.GroupBox8.Controls.Add(Me.TextBox218)
        Me.GroupBox8.Controls.Add(Me.TextBox219)
        Me.GroupBox8.Controls.Add(Me.TextBox220)
        Me.GroupBox8.Controls.Add(Me.TextBox221)
        Me.GroupBox8.Controls.Add(Me.TextBox222)
        Me.GroupBox8.Location = New System.Drawing.Point(54, 2287)
        Me.GroupBox8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox8.Size = New System.Drawing.Size(715, 308)
        Me.GroupBox8.TabIndex = 87
        Me.GroupBox8.TabStop = False
        '
        'TextBox213
        '
        Me.TextBox213.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox213.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox213.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox213.Location = New System.Drawing.Point(535, 206)
        Me.TextBox213.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox213.Name = "TextBox213"
        Me.TextBox213.ReadOnly = True
        Me.TextBox213.Size = New System.Drawing.Size(52, 22)
        Me.TextBox213.TabIndex = 74
        Me.TextBox213.Text = "-"
        Me.TextBox213.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox351
        '
        Me.TextBox351.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox351.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox351.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox351.Location = New System.Drawing.Point(327, 272)
        Me.TextBox351.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox351.Name = "TextBox351"
        Me.TextBox351.ReadOnly = True
        Me.TextBox351.Size = New System.Drawing.Size(54, 22)
        Me.TextBox351.TabIndex = 131
        Me.TextBox351.Text = "-"
        Me.TextBox351.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox195
        '
        Me.TextBox195.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox195.Location = New System.Drawing.Point(299, 60)
        Me.TextBox195.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox195.Name = "TextBox195"
        Me.TextBox195.ReadOnly = True
        Me.TextBox195.Size = New System.Drawing.Size(118, 26)
        Me.TextBox195.TabIndex = 58
        Me.TextBox195.Text = "Single Flute"
        Me.TextBox195.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox369
        '
        Me.TextBox369.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox369.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox369.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox369.Location = New System.Drawing.Point(377, 272)
        Me.TextBox369.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox369.Name = "TextBox369"
        Me.TextBox369.ReadOnly = True
        Me.TextBox369.Size = New System.Drawing.Size(79, 22)
        Me.TextBox369.TabIndex = 130
        Me.TextBox369.Text = "0.027"
        Me.TextBox369.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox196
        '
        Me.TextBox196.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox196.Location = New System.Drawing.Point(222, 23)
        Me.TextBox196.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox196.Name = "TextBox196"
        Me.TextBox196.ReadOnly = True
        Me.TextBox196.Size = New System.Drawing.Size(270, 29)
        Me.TextBox196.TabIndex = 58
        Me.TextBox196.Text = "MDF / PARTICLE BOARD"
        Me.TextBox196.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox371
        '
        Me.TextBox371.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox371.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox371.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox371.Location = New System.Drawing.Point(249, 272)
        Me.TextBox371.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox371.Name = "TextBox371"
        Me.TextBox371.ReadOnly = True
        Me.TextBox371.Size = New System.Drawing.Size(79, 22)
        Me.TextBox371.TabIndex = 129
        Me.TextBox371.Text = "0.025"
        Me.TextBox371.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox197
        '
        Me.TextBox197.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox197.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox197.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox197.Location = New System.Drawing.Point(535, 272)
        Me.TextBox197.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox197.Name = "TextBox197"
        Me.TextBox197.ReadOnly = True
        Me.TextBox197.Size = New System.Drawing.Size(52, 22)
        Me.TextBox197.TabIndex = 83
        Me.TextBox197.Text = "-"
        Me.TextBox197.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox375
        '
        Me.TextBox375.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox375.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox375.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox375.Location = New System.Drawing.Point(327, 250)
        Me.TextBox375.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox375.Name = "TextBox375"
        Me.TextBox375.ReadOnly = True
        Me.TextBox375.Size = New System.Drawing.Size(54, 22)
        Me.TextBox375.TabIndex = 128
        Me.TextBox375.Text = "-"
        Me.TextBox375.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox379
        '
        Me.TextBox379.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox379.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox379.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox379.Location = New System.Drawing.Point(377, 250)
        Me.TextBox379.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox379.Name = "TextBox379"
        Me.TextBox379.ReadOnly = True
        Me.TextBox379.Size = New System.Drawing.Size(79, 22)
        Me.TextBox379.TabIndex = 127
        Me.TextBox379.Text = "0.023"
        Me.TextBox379.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox199
        '
        Me.TextBox199.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox199.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox199.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox199.ForeColor = System.Drawing.Color.Gainsboro
        Me.TextBox199.Location = New System.Drawing.Point(250, 133)
        Me.TextBox199.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox199.Multiline = True
        Me.TextBox199.Name = "TextBox199"
        Me.TextBox199.ReadOnly = True
        Me.TextBox199.Size = New System.Drawing.Size(207, 73)
        Me.TextBox199.TabIndex = 62
        Me.TextBox199.Text = vbCrLf & "  Chip Load Range" & vbCrLf & "Low                  High"
        Me.TextBox199.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox397
        '
        Me.TextBox397.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox397.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox397.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox397.Location = New System.Drawing.Point(249, 250)
        Me.TextBox397.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox397.Name = "TextBox397"
        Me.TextBox397.ReadOnly = True
        Me.TextBox397.Size = New System.Drawing.Size(79, 22)
        Me.TextBox397.TabIndex = 126
        Me.TextBox397.Text = "0.020"
        Me.TextBox397.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox200
        '
        Me.TextBox200.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox200.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox200.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox200.Location = New System.Drawing.Point(584, 272)
        Me.TextBox200.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox200.Name = "TextBox200"
        Me.TextBox200.ReadOnly = True
        Me.TextBox200.Size = New System.Drawing.Size(79, 22)
        Me.TextBox200.TabIndex = 82
        Me.TextBox200.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox399
        '
        Me.TextBox399.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox399.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox399.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox399.Location = New System.Drawing.Point(327, 228)
        Me.TextBox399.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox399.Name = "TextBox399"
        Me.TextBox399.ReadOnly = True
        Me.TextBox399.Size = New System.Drawing.Size(54, 22)
        Me.TextBox399.TabIndex = 125
        Me.TextBox399.Text = "-"
        Me.TextBox399.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox403
        '
        Me.TextBox403.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox403.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox403.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox403.Location = New System.Drawing.Point(377, 228)
        Me.TextBox403.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox403.Name = "TextBox403"
        Me.TextBox403.ReadOnly = True
        Me.TextBox403.Size = New System.Drawing.Size(79, 22)
        Me.TextBox403.TabIndex = 124
        Me.TextBox403.Text = "0.016"
        Me.TextBox403.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox202
        '
        Me.TextBox202.BackColor = System.Drawing.Color.LawnGreen
        Me.TextBox202.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox202.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox202.Location = New System.Drawing.Point(109, 102)
        Me.TextBox202.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox202.Name = "TextBox202"
        Me.TextBox202.ReadOnly = True
        Me.TextBox202.Size = New System.Drawing.Size(52, 19)
        Me.TextBox202.TabIndex = 59
        Me.TextBox202.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox407
        '
        Me.TextBox407.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox407.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox407.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox407.Location = New System.Drawing.Point(249, 228)
        Me.TextBox407.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox407.Name = "TextBox407"
        Me.TextBox407.ReadOnly = True
        Me.TextBox407.Size = New System.Drawing.Size(79, 22)
        Me.TextBox407.TabIndex = 123
        Me.TextBox407.Text = "0.013"
        Me.TextBox407.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox204
        '
        Me.TextBox204.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox204.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox204.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox204.Location = New System.Drawing.Point(456, 272)
        Me.TextBox204.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox204.Name = "TextBox204"
        Me.TextBox204.ReadOnly = True
        Me.TextBox204.Size = New System.Drawing.Size(79, 22)
        Me.TextBox204.TabIndex = 81
        Me.TextBox204.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox425
        '
        Me.TextBox425.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox425.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox425.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox425.Location = New System.Drawing.Point(327, 206)
        Me.TextBox425.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox425.Name = "TextBox425"
        Me.TextBox425.ReadOnly = True
        Me.TextBox425.Size = New System.Drawing.Size(54, 22)
        Me.TextBox425.TabIndex = 122
        Me.TextBox425.Text = "-"
        Me.TextBox425.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox205
        '
        Me.TextBox205.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox205.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox205.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox205.Location = New System.Drawing.Point(456, 206)
        Me.TextBox205.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox205.Name = "TextBox205"
        Me.TextBox205.ReadOnly = True
        Me.TextBox205.Size = New System.Drawing.Size(79, 22)
        Me.TextBox205.TabIndex = 72
        Me.TextBox205.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox427
        '
        Me.TextBox427.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox427.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox427.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox427.Location = New System.Drawing.Point(377, 206)
        Me.TextBox427.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox427.Name = "TextBox427"
        Me.TextBox427.ReadOnly = True
        Me.TextBox427.Size = New System.Drawing.Size(79, 22)
        Me.TextBox427.TabIndex = 121
        Me.TextBox427.Text = "0.007"
        Me.TextBox427.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox206
        '
        Me.TextBox206.BackColor = System.Drawing.Color.LawnGreen
        Me.TextBox206.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox206.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox206.Location = New System.Drawing.Point(52, 102)
        Me.TextBox206.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox206.Name = "TextBox206"
        Me.TextBox206.ReadOnly = True
        Me.TextBox206.Size = New System.Drawing.Size(62, 19)
        Me.TextBox206.TabIndex = 60
        Me.TextBox206.Text = "RPM = "
        Me.TextBox206.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox431
        '
        Me.TextBox431.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox431.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox431.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox431.Location = New System.Drawing.Point(249, 206)
        Me.TextBox431.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox431.Name = "TextBox431"
        Me.TextBox431.ReadOnly = True
        Me.TextBox431.Size = New System.Drawing.Size(79, 22)
        Me.TextBox431.TabIndex = 120
        Me.TextBox431.Text = "0.004"
        Me.TextBox431.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox208
        '
        Me.TextBox208.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox208.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox208.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox208.Location = New System.Drawing.Point(535, 250)
        Me.TextBox208.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox208.Name = "TextBox208"
        Me.TextBox208.ReadOnly = True
        Me.TextBox208.Size = New System.Drawing.Size(52, 22)
        Me.TextBox208.TabIndex = 80
        Me.TextBox208.Text = "-"
        Me.TextBox208.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox209
        '
        Me.TextBox209.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox209.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox209.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox209.Location = New System.Drawing.Point(584, 206)
        Me.TextBox209.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox209.Name = "TextBox209"
        Me.TextBox209.ReadOnly = True
        Me.TextBox209.Size = New System.Drawing.Size(79, 22)
        Me.TextBox209.TabIndex = 73
        Me.TextBox209.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox210
        '
        Me.TextBox210.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox210.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox210.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox210.ForeColor = System.Drawing.Color.Gainsboro
        Me.TextBox210.Location = New System.Drawing.Point(52, 133)
        Me.TextBox210.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox210.Multiline = True
        Me.TextBox210.Name = "TextBox210"
        Me.TextBox210.ReadOnly = True
        Me.TextBox210.Size = New System.Drawing.Size(200, 73)
        Me.TextBox210.TabIndex = 61
        Me.TextBox210.Text = vbCrLf & vbCrLf & "Tool Diameter"
        '
        'TextBox212
        '
        Me.TextBox212.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox212.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox212.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox212.Location = New System.Drawing.Point(584, 250)
        Me.TextBox212.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox212.Name = "TextBox212"
        Me.TextBox212.ReadOnly = True
        Me.TextBox212.Size = New System.Drawing.Size(79, 22)
        Me.TextBox212.TabIndex = 79
        Me.TextBox212.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox214
        '
        Me.TextBox214.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox214.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox214.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox214.ForeColor = System.Drawing.Color.Gainsboro
        Me.TextBox214.Location = New System.Drawing.Point(456, 133)
        Me.TextBox214.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox214.Multiline = True
        Me.TextBox214.Name = "TextBox214"
        Me.TextBox214.ReadOnly = True
        Me.TextBox214.Size = New System.Drawing.Size(207, 73)
        Me.TextBox214.TabIndex = 63
        Me.TextBox214.Text = "   Feed Rate" & vbCrLf & "  Inch/Min. Range" & vbCrLf & "Low                  High"
        Me.TextBox214.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox215
        '
        Me.TextBox215.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox215.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox215.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
