Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        '
        'TextBox715
        '
        Me.TextBox715.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox715.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox715.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox715.Location = New System.Drawing.Point(378, 250)
        Me.TextBox715.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox715.Name = "TextBox715"
        Me.TextBox715.ReadOnly = True
        Me.TextBox715.Size = New System.Drawing.Size(79, 22)
        Me.TextBox715.TabIndex = 175
        Me.TextBox715.Text = "0.010"
        Me.TextBox715.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox309
        '
        Me.TextBox309.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox309.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox309.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox309.Location = New System.Drawing.Point(535, 272)
        Me.TextBox309.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox309.Name = "TextBox309"
        Me.TextBox309.ReadOnly = True
        Me.TextBox309.Size = New System.Drawing.Size(52, 22)
        Me.TextBox309.TabIndex = 83
        Me.TextBox309.Text = "-"
        Me.TextBox309.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox733
        '
        Me.TextBox733.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox733.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox733.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox733.Location = New System.Drawing.Point(250, 250)
        Me.TextBox733.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox733.Name = "TextBox733"
        Me.TextBox733.ReadOnly = True
        Me.TextBox733.Size = New System.Drawing.Size(79, 22)
        Me.TextBox733.TabIndex = 174
        Me.TextBox733.Text = "0.008"
        Me.TextBox733.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox735
        '
        Me.TextBox735.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox735.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox735.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox735.Location = New System.Drawing.Point(328, 228)
        Me.TextBox735.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox735.Name = "TextBox735"
        Me.TextBox735.ReadOnly = True
        Me.TextBox735.Size = New System.Drawing.Size(54, 22)
        Me.TextBox735.TabIndex = 173
        Me.TextBox735.Text = "-"
        Me.TextBox735.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox311
        '
        Me.TextBox311.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox311.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox311.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox311.ForeColor = System.Drawing.Color.Gainsboro
        Me.TextBox311.Location = New System.Drawing.Point(250, 133)
        Me.TextBox311.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox311.Multiline = True
        Me.TextBox311.Name = "TextBox311"
        Me.TextBox311.ReadOnly = True
        Me.TextBox311.Size = New System.Drawing.Size(207, 73)
        Me.TextBox311.TabIndex = 62
        Me.TextBox311.Text = vbCrLf & "  Chip Load Range" & vbCrLf & "Low                  High"
        Me.TextBox311.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox739
        '
        Me.TextBox739.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox739.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox739.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox739.Location = New System.Drawing.Point(378, 228)
        Me.TextBox739.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox739.Name = "TextBox739"
        Me.TextBox739.ReadOnly = True
        Me.TextBox739.Size = New System.Drawing.Size(79, 22)
        Me.TextBox739.TabIndex = 172
        Me.TextBox739.Text = "0.009"
        Me.TextBox739.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox312
        '
        Me.TextBox312.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox312.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox312.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox312.Location = New System.Drawing.Point(584, 272)
        Me.TextBox312.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox312.Name = "TextBox312"
        Me.TextBox312.ReadOnly = True
        Me.TextBox312.Size = New System.Drawing.Size(79, 22)
        Me.TextBox312.TabIndex = 82
        Me.TextBox312.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox743
        '
        Me.TextBox743.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox743.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox743.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox743.Location = New System.Drawing.Point(250, 228)
        Me.TextBox743.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox743.Name = "TextBox743"
        Me.TextBox743.ReadOnly = True
        Me.TextBox743.Size = New System.Drawing.Size(79, 22)
        Me.TextBox743.TabIndex = 171
        Me.TextBox743.Text = "0.006"
        Me.TextBox743.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox314
        '
        Me.TextBox314.BackColor = System.Drawing.Color.LawnGreen
        Me.TextBox314.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox314.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox314.Location = New System.Drawing.Point(138, 102)
        Me.TextBox314.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox314.Name = "TextBox314"
        Me.TextBox314.ReadOnly = True
        Me.TextBox314.Size = New System.Drawing.Size(65, 19)
        Me.TextBox314.TabIndex = 59
        Me.TextBox314.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox761
        '
        Me.TextBox761.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox761.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox761.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox761.Location = New System.Drawing.Point(328, 206)
        Me.TextBox761.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox761.Name = "TextBox761"
        Me.TextBox761.ReadOnly = True
        Me.TextBox761.Size = New System.Drawing.Size(54, 22)
        Me.TextBox761.TabIndex = 170
        Me.TextBox761.Text = "-"
        Me.TextBox761.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox316
        '
        Me.TextBox316.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox316.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox316.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox316.Location = New System.Drawing.Point(456, 272)
        Me.TextBox316.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox316.Name = "TextBox316"
        Me.TextBox316.ReadOnly = True
        Me.TextBox316.Size = New System.Drawing.Size(79, 22)
        Me.TextBox316.TabIndex = 81
        Me.TextBox316.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox763
        '
        Me.TextBox763.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox763.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox763.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox763.Location = New System.Drawing.Point(378, 206)
        Me.TextBox763.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox763.Name = "TextBox763"
        Me.TextBox763.ReadOnly = True
        Me.TextBox763.Size = New System.Drawing.Size(79, 22)
        Me.TextBox763.TabIndex = 169
        Me.TextBox763.Text = "0.004"
        Me.TextBox763.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox317
        '
        Me.TextBox317.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox317.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox317.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox317.Location = New System.Drawing.Point(456, 206)
        Me.TextBox317.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox317.Name = "TextBox317"
        Me.TextBox317.ReadOnly = True
        Me.TextBox317.Size = New System.Drawing.Size(79, 22)
        Me.TextBox317.TabIndex = 72
        Me.TextBox317.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox767
        '
        Me.TextBox767.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox767.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox767.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox767.Location = New System.Drawing.Point(250, 206)
        Me.TextBox767.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox767.Name = "TextBox767"
        Me.TextBox767.ReadOnly = True
        Me.TextBox767.Size = New System.Drawing.Size(79, 22)
        Me.TextBox767.TabIndex = 168
        Me.TextBox767.Text = "0.002"
        Me.TextBox767.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox318
        '
        Me.TextBox318.BackColor = System.Drawing.Color.LawnGreen
        Me.TextBox318.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox318.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox318.Location = New System.Drawing.Point(52, 102)
        Me.TextBox318.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox318.Name = "TextBox318"
        Me.TextBox318.ReadOnly = True
        Me.TextBox318.Size = New System.Drawing.Size(89, 19)
        Me.TextBox318.TabIndex = 60
        Me.TextBox318.Text = "RPM = "
        Me.TextBox318.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox320
        '
        Me.TextBox320.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox320.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox320.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox320.Location = New System.Drawing.Point(535, 250)
        Me.TextBox320.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox320.Name = "TextBox320"
        Me.TextBox320.ReadOnly = True
        Me.TextBox320.Size = New System.Drawing.Size(52, 22)
        Me.TextBox320.TabIndex = 80
        Me.TextBox320.Text = "-"
        Me.TextBox320.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox321
        '
        Me.TextBox321.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox321.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox321.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox321.Location = New System.Drawing.Point(584, 206)
        Me.TextBox321.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox321.Name = "TextBox321"
        Me.TextBox321.ReadOnly = True
        Me.TextBox321.Size = New System.Drawing.Size(79, 22)
        Me.TextBox321.TabIndex = 73
        Me.TextBox321.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox322
        '
        Me.TextBox322.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox322.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox322.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox322.ForeColor = System.Drawing.Color.Gainsboro
        Me.TextBox322.Location = New System.Drawing.Point(52, 133)
        Me.TextBox322.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox322.Multiline = True
        Me.TextBox322.Name = "TextBox322"
        Me.TextBox322.ReadOnly = True
        Me.TextBox322.Size = New System.Drawing.Size(200, 73)
        Me.TextBox322.TabIndex = 61
        Me.TextBox322.Text = vbCrLf & vbCrLf & "Tool Diameter"
        '
        'TextBox324
        '
        Me.TextBox324.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox324.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox324.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox324.Location = New System.Drawing.Point(584, 250)
        Me.TextBox324.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox324.Name = "TextBox324"
        Me.TextBox324.ReadOnly = True
        Me.TextBox324.Size = New System.Drawing.Size(79, 22)
        Me.TextBox324.TabIndex = 79
        Me.TextBox324.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox326
        '
        Me.TextBox326.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox326.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox326.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox326.ForeColor = System.Drawing.Color.Gainsboro
        Me.TextBox326.Location = New System.Drawing.Point(456, 133)
        Me.TextBox326.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox326.Multiline = True
        Me.TextBox326.Name = "TextBox326"
        Me.TextBox326.ReadOnly = True
        Me.TextBox326.Size = New System.Drawing.Size(207, 73)
        Me.TextBox326.TabIndex = 63
        Me.TextBox326.Text = "   Feed Rate" & vbCrLf & "  Inch/Min. Range" & vbCrLf & "Low                  High"
        Me.TextBox326.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox327
        '
        Me.TextBox327.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox327.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox327.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox327.Location = New System.Drawing.Point(52, 272)
        Me.TextBox327.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox327.Name = "TextBox327"
        Me.TextBox327.ReadOnly = True
        Me.TextBox327.Size = New System.Drawing.Size(200, 22)
        Me.TextBox327.TabIndex = 67
        Me.TextBox327.Text = "1/2"" and larger"
        '
        'TextBox328
        '
        Me.TextBox328.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox328.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox328.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox328.Location = New System.Drawing.Point(456, 250)
        Me.TextBox328.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox328.Name = "TextBox328"
        Me.TextBox328.ReadOnly = True
        Me.TextBox328.Size = New System.Drawing.Size(79, 22)
        Me.TextBox328.TabIndex = 78
        Me.TextBox328.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox329
        '
        Me.TextBox329.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox329.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox329.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox329.Location = New System.Drawing.Point(456, 228)
        Me.TextBox329.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox329.Name = "TextBox329"
        Me.TextBox329.ReadOnly = True
        Me.TextBox329.Size = New System.Drawing.Size(79, 22)
        Me.TextBox329.TabIndex = 75
        Me.TextBox329.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox330
        '
        Me.TextBox330.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox330.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox330.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox330.Location = New System.Drawing.Point(52, 206)
        Me.TextBox330.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox330.Name = "TextBox330"
        Me.TextBox330.ReadOnly = True
        Me.TextBox330.Size = New System.Drawing.Size(200, 22)
        Me.TextBox330.TabIndex = 64
        Me.TextBox330.Text = "1/8"""
        '
        'TextBox331
        '
        Me.TextBox331.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox331.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox331.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox331.Location = New System.Drawing.Point(52, 250)
        Me.TextBox331.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox331.Name = "TextBox331"
        Me.TextBox331.ReadOnly = True
        Me.TextBox331.Size = New System.Drawing.Size(200, 22)
        Me.TextBox331.TabIndex = 66
        Me.TextBox331.Text = "3/8"""
        '
        'TextBox332
        '
        Me.TextBox332.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox332.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox332.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox332.Location = New System.Drawing.Point(535, 228)
        Me.TextBox332.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox332.Name = "TextBox332"
        Me.TextBox332.ReadOnly = True
        Me.TextBox332.Size = New System.Drawing.Size(52, 22)
        Me.TextBox332.TabIndex = 77
        Me.TextBox332.Text = "-"
        Me.TextBox332.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox333
        '
        Me.TextBox333.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox333.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox333.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox333.Location = New System.Drawing.Point(584, 228)
        Me.TextBox333.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox333.Name = "TextBox333"
        Me.TextBox333.ReadOnly = True
        Me.TextBox333.Size = New System.Drawing.Size(79, 22)
        Me.TextBox333.TabIndex = 76
        Me.TextBox333.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox334
        '
        Me.TextBox334.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox334.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox334.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox334.Location = New System.Drawing.Point(52, 228)
        Me.TextBox334.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox334.Name = "TextBox334"
        Me.TextBox334.ReadOnly = True
        Me.TextBox334.Size = New System.Drawing.Size(200, 22)
        Me.TextBox334.TabIndex = 65
        Me.TextBox334.Text = "1/4"""
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.TextBox353)
        Me.GroupBox13.Controls.Add(Me.TextBox771)
        Me.GroupBox13.Controls.Add(Me.TextBox335)
        Me.GroupBox13.Controls.Add(Me.TextBox789)
        Me.GroupBox13.Controls.Add(Me.TextBox336)
        Me.GroupBox13.Controls.Add(Me.TextBox791)
        Me.GroupBox13.Controls.Add(Me.TextBox337)
        Me.GroupBox13.Controls.Add(Me.TextBox795)
        Me.GroupBox13.Controls.Add(Me.TextBox799)
        Me.GroupBox13.Controls.Add(Me.TextBox817)
        Me.GroupBox13.Controls.Add(Me.TextBox339)
        Me.GroupBox13.Controls.Add(Me.TextBox819)
        Me.GroupBox13.Controls.Add(Me.TextBox340)
        Me.GroupBox13.Controls.Add(Me.TextBox823)
        Me.GroupBox13.Controls.Add(Me.TextBox342)
        Me.GroupBox13.Controls.Add(Me.TextBox827)
        Me.GroupBox13.Controls.Add(Me.TextBox344)
        Me.GroupBox13.Controls.Add(Me.TextBox845)
        Me.GroupBox13.Controls.Add(Me.TextBox345)
        Me.GroupBox13.Controls.Add(Me.TextBox847)
        Me.GroupBox13.Controls.Add(Me.TextBox346)
        Me.GroupBox13.Controls.Add(Me.TextBox851)
        Me.GroupBox13.Controls.Add(Me.TextBox348)
        Me.GroupBox13.Controls.Add(Me.TextBox349)
        Me.GroupBox13.Controls.Add(Me.TextBox350)
        Me.GroupBox13.Controls.Add(Me.TextBox352)
        Me.GroupBox13.Controls.Add(Me.TextBox354)
        Me.GroupBox13.Controls.Add(Me.TextBox355)
        Me.GroupBox13.Controls.Add(Me.TextBox356)
        Me.GroupBox13.Controls.Add(Me.TextBox357)
        Me.GroupBox13.Controls.Add(Me.TextBox358)
        Me.GroupBox13.Controls.Add(Me.TextBox359)
        Me.GroupBox13.Controls.Add(Me.TextBox360)
        Me.GroupBox13.Controls.Add(Me.TextBox361)
        Me.GroupBox13.Controls.Add(Me.TextBox362)
        Me.GroupBox13.Location = New System.Drawing.Point(54, 3869)
        Me.GroupBox13.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox13.Size = New System.Drawing.Size(715, 310)
        Me.GroupBox13.TabIndex = 92
        Me.GroupBox13.TabStop = False
        '
        'TextBox353
        '
        Me.TextBox353.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox353.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox353.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox353.Location = New System.Drawing.Point(535, 206)
        Me.TextBox353.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox353.Name = "TextBox353"
        Me.TextBox353.ReadOnly = True
        Me.TextBox353.Size = New System.Drawing.Size(52, 22)
        Me.TextBox353.TabIndex = 74
        Me.TextBox353.Text = "-"
        Me.TextBox353.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox771
        '
        Me.TextBox771.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox771.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox771.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox771.Location = New System.Drawing.Point(327, 272)
        Me.TextBox771.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox771.Name = "TextBox771"
        Me.TextBox771.ReadOnly = True
        Me.TextBox771.Size = New System.Drawing.Size(54, 22)
        Me.TextBox771.TabIndex = 191
        Me.TextBox771.Text = "-"
        Me.TextBox771.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox335
        '
        Me.TextBox335.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox335.Location = New System.Drawing.Point(299, 60)
        Me.TextBox335.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox335.Name = "TextBox335"
        Me.TextBox335.ReadOnly = True
        Me.TextBox335.Size = New System.Drawing.Size(118, 26)
        Me.TextBox335.TabIndex = 58
        Me.TextBox335.Text = "Three Flute"
        Me.TextBox335.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox789
        '
        Me.TextBox789.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox789.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox789.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox789.Location = New System.Drawing.Point(377, 272)
        Me.TextBox789.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox789.Name = "TextBox789"
        Me.TextBox789.ReadOnly = True
        Me.TextBox789.Size = New System.Drawing.Size(79, 22)
        Me.TextBox789.TabIndex = 190
        Me.TextBox789.Text = "0.012"
        Me.TextBox789.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox336
        '
        Me.TextBox336.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox336.Location = New System.Drawing.Point(260, 23)
        Me.TextBox336.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox336.Name = "TextBox336"
        Me.TextBox336.ReadOnly = True
        Me.TextBox336.Size = New System.Drawing.Size(194, 29)
        Me.TextBox336.TabIndex = 58
        Me.TextBox336.Text = "HARD PLASTIC"
        Me.TextBox336.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox791
        '
        Me.TextBox791.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox791.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox791.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox791.Location = New System.Drawing.Point(249, 272)
        Me.TextBox791.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox791.Name = "TextBox791"
        Me.TextBox791.ReadOnly = True
        Me.TextBox791.Size = New System.Drawing.Size(79, 22)
        Me.TextBox791.TabIndex = 189
        Me.TextBox791.Text = "0.010"
        Me.TextBox791.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox337
        '
        Me.TextBox337.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox337.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox337.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox337.Location = New System.Drawing.Point(535, 272)
        Me.TextBox337.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox337.Name = "TextBox337"
        Me.TextBox337.ReadOnly = True
        Me.TextBox337.Size = New System.Drawing.Size(52, 22)
        Me.TextBox337.TabIndex = 83
        Me.TextBox337.Text = "-"
        Me.TextBox337.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox795
        '
        Me.TextBox795.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox795.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox795.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox795.Location = New System.Drawing.Point(327, 250)
        Me.TextBox795.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox795.Name = "TextBox795"
        Me.TextBox795.ReadOnly = True
        Me.TextBox795.Size = New System.Drawing.Size(54, 22)
        Me.TextBox795.TabIndex = 188
        Me.TextBox795.Text = "-"
        Me.TextBox795.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox799
        '
        Me.TextBox799.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox799.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox799.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox799.Location = New System.Drawing.Point(377, 250)
        Me.TextBox799.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox799.Name = "TextBox799"
        Me.TextBox799.ReadOnly = True
        Me.TextBox799.Size = New System.Drawing.Size(79, 22)
        Me.TextBox799.TabIndex = 187
        Me.TextBox799.Text = "0.010"
        Me.TextBox799.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox817
        '
        Me.TextBox817.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox817.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox817.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox817.Location = New System.Drawing.Point(249, 250)
        Me.TextBox817.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox817.Name = "TextBox817"
        Me.TextBox817.ReadOnly = True
        Me.TextBox817.Size = New System.Drawing.Size(79, 22)
        Me.TextBox817.TabIndex = 186
        Me.TextBox817.Text = "0.008"
        Me.TextBox817.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox339
        '
        Me.TextBox339.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox339.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox339.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox339.ForeColor = System.Drawing.Color.Gainsboro
        Me.TextBox339.Location = New System.Drawing.Point(250, 133)
        Me.TextBox339.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox339.Multiline = True
        Me.TextBox339.Name = "TextBox339"
        Me.TextBox339.ReadOnly = True
        Me.TextBox339.Size = New System.Drawing.Size(207, 73)
        Me.TextBox339.TabIndex = 62
        Me.TextBox339.Text = vbCrLf & "  Chip Load Range" & vbCrLf & "Low                  High"
        Me.TextBox339.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox819
        '
        Me.TextBox819.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox819.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox819.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox819.Location = New System.Drawing.Point(327, 228)
        Me.TextBox819.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox819.Name = "TextBox819"
        Me.TextBox819.ReadOnly = True
        Me.TextBox819.Size = New System.Drawing.Size(54, 22)
        Me.TextBox819.TabIndex = 185
        Me.TextBox819.Text = "-"
        Me.TextBox819.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox340
        '
        Me.TextBox340.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox340.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox340.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox340.Location = New System.Drawing.Point(584, 272)
        Me.TextBox340.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox340.Name = "TextBox340"
        Me.TextBox340.ReadOnly = True
        Me.TextBox340.Size = New System.Drawing.Size(79, 22)
        Me.TextBox340.TabIndex = 82
        Me.TextBox340.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox823
        '
        Me.TextBox823.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox823.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox823.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox823.Location = New System.Drawing.Point(377, 228)
        Me.TextBox823.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox823.Name = "TextBox823"
        Me.TextBox823.ReadOnly = True
        Me.TextBox823.Size = New System.Drawing.Size(79, 22)
        Me.TextBox823.TabIndex = 184
        Me.TextBox823.Text = "0.009"
        Me.TextBox823.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox342
        '
        Me.TextBox342.BackColor = System.Drawing.Color.LawnGreen
        Me.TextBox342.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox342.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox342.Location = New System.Drawing.Point(138, 102)
        Me.TextBox342.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox342.Name = "TextBox342"
        Me.TextBox342.ReadOnly = True
        Me.TextBox342.Size = New System.Drawing.Size(65, 19)
        Me.TextBox342.TabIndex = 59
        Me.TextBox342.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox827
        '
        Me.TextBox827.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox827.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox827.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox827.Location = New System.Drawing.Point(249, 228)
        Me.TextBox827.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox827.Name = "TextBox827"
        Me.TextBox827.ReadOnly = True
        Me.TextBox827.Size = New System.Drawing.Size(79, 22)
        Me.TextBox827.TabIndex = 183
        Me.TextBox827.Text = "0.006"
        Me.TextBox827.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox344
        '
        Me.TextBox344.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox344.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox344.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox344.Location = New System.Drawing.Point(456, 272)
        Me.TextBox344.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox344.Name = "TextBox344"
        Me.TextBox344.ReadOnly = True
        Me.TextBox344.Size = New System.Drawing.Size(79, 22)
        Me.TextBox344.TabIndex = 81
        Me.TextBox344.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox845
        '
        Me.TextBox845.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox845.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox845.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox845.Location = New System.Drawing.Point(327, 206)
        Me.TextBox845.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox845.Name = "TextBox845"
        Me.TextBox845.ReadOnly = True
        Me.TextBox845.Size = New System.Drawing.Size(54, 22)
        Me.TextBox845.TabIndex = 182
        Me.TextBox845.Text = "-"
        Me.TextBox845.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox345
        '
        Me.TextBox345.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox345.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox345.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox345.Location = New System.Drawing.Point(456, 206)
        Me.TextBox345.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox345.Name = "TextBox345"
        Me.TextBox345.ReadOnly = True
        Me.TextBox345.Size = New System.Drawing.Size(79, 22)
        Me.TextBox345.TabIndex = 72
        Me.TextBox345.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox847
        '
        Me.TextBox847.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox847.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox847.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox847.Location = New System.Drawing.Point(377, 206)
        Me.TextBox847.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox847.Name = "TextBox847"
        Me.TextBox847.ReadOnly = True
        Me.TextBox847.Size = New System.Drawing.Size(79, 22)
        Me.TextBox847.TabIndex = 181
        Me.TextBox847.Text = "0.004"
        Me.TextBox847.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox346
        '
        Me.TextBox346.BackColor = System.Drawing.Color.LawnGreen
        Me.TextBox346.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox346.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox346.Location = New System.Drawing.Point(52, 102)
        Me.TextBox346.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox346.Name = "TextBox346"
        Me.TextBox346.ReadOnly = True
        Me.TextBox346.Size = New System.Drawing.Size(89, 19)
        Me.TextBox346.TabIndex = 60
        Me.TextBox346.Text = "RPM = "
        Me.TextBox346.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox851
        '
        Me.TextBox851.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox851.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox851.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox851.Location = New System.Drawing.Point(249, 206)
        Me.TextBox851.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox851.Name = "TextBox851"
        Me.TextBox851.ReadOnly = True
        Me.TextBox851.Size = New System.Drawing.Size(79, 22)
        Me.TextBox851.TabIndex = 180
        Me.TextBox851.Text = "0.002"
        Me.TextBox851.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox348
        '
        Me.TextBox348.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox348.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox348.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox348.Location = New System.Drawing.Point(535, 250)
        Me.TextBox348.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox348.Name = "TextBox348"
        Me.TextBox348.ReadOnly = True
        Me.TextBox348.Size = New System.Drawing.Size(52, 22)
        Me.TextBox348.TabIndex = 80
        Me.TextBox348.Text = "-"
        Me.TextBox348.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox349
        '
        Me.TextBox349.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox349.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox349.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox349.Location = New System.Drawing.Point(584, 206)
        Me.TextBox349.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox349.Name = "TextBox349"
        Me.TextBox349.ReadOnly = True
        Me.TextBox349.Size = New System.Drawing.Size(79, 22)
        Me.TextBox349.TabIndex = 73
        Me.TextBox349.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox350
        '
        Me.TextBox350.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox350.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox350.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox350.ForeColor = System.Drawing.Color.Gainsboro
        Me.TextBox350.Location = New System.Drawing.Point(52, 133)
        Me.TextBox350.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox350.Multiline = True
        Me.TextBox350.Name = "TextBox350"
        Me.TextBox350.ReadOnly = True
        Me.TextBox350.Size = New System.Drawing.Size(200, 73)
        Me.TextBox350.TabIndex = 61
        Me.TextBox350.Text = vbCrLf & vbCrLf & "Tool Diameter"
        '
        'TextBox352
        '
        Me.TextBox352.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox352.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox352.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox352.Location = New System.Drawing.Point(584, 250)
        Me.TextBox352.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox352.Name = "TextBox352"
        Me.TextBox352.ReadOnly = True
        Me.TextBox352.Size = New System.Drawing.Size(79, 22)
        Me.TextBox352.TabIndex = 79
        Me.TextBox352.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox354
        '
        Me.TextBox354.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox354.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox354.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox354.ForeColor = System.Drawing.Color.Gainsboro
        Me.TextBox354.Location = New System.Drawing.Point(456, 133)
        Me.TextBox354.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox354.Multiline = True
        Me.TextBox354.Name = "TextBox354"
        Me.TextBox354.ReadOnly = True
        Me.TextBox354.Size = New System.Drawing.Size(207, 73)
        Me.TextBox354.TabIndex = 63
        Me.TextBox354.Text = "   Feed Rate" & vbCrLf & "  Inch/Min. Range" & vbCrLf & "Low                  High"
        Me.TextBox354.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox355
        '
        Me.TextBox355.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox355.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox355.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox355.Location = New System.Drawing.Point(52, 272)
        Me.TextBox355.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox355.Name = "TextBox355"
        Me.TextBox355.ReadOnly = True
        Me.TextBox355.Size = New System.Drawing.Size(200, 22)
        Me.TextBox355.TabIndex = 67
        Me.TextBox355.Text = "1/2"" and larger"
        '
        'TextBox356
        '
        Me.TextBox356.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox356.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox356.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox356.Location = New System.Drawing.Point(456, 250)
        Me.TextBox356.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox356.Name = "TextBox356"
        Me.TextBox356.ReadOnly = True
        Me.TextBox356.Size = New System.Drawing.Size(79, 22)
        Me.TextBox356.TabIndex = 78
        Me.TextBox356.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox357
        '
        Me.TextBox357.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox357.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox357.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox357.Location = New System.Drawing.Point(456, 228)
        Me.TextBox357.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox357.Name = "TextBox357"
        Me.TextBox357.ReadOnly = True
        Me.TextBox357.Size = New System.Drawing.Size(79, 22)
        Me.TextBox357.TabIndex = 75
        Me.TextBox357.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox358
        '
        Me.TextBox358.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox358.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox358.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox358.Location = New System.Drawing.Point(52, 206)
        Me.TextBox358.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox358.Name = "TextBox358"
        Me.TextBox358.ReadOnly = True
        Me.TextBox358.Size = New System.Drawing.Size(200, 22)
        Me.TextBox358.TabIndex = 64
        Me.TextBox358.Text = "1/8"""
        '
        'TextBox359
        '
        Me.TextBox359.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox359.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox359.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox359.Location = New System.Drawing.Point(52, 250)
        Me.TextBox359.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox359.Name = "TextBox359"
        Me.TextBox359.ReadOnly = True
        Me.TextBox359.Size = New System.Drawing.Size(200, 22)
        Me.TextBox359.TabIndex = 66
        Me.TextBox359.Text = "3/8"""
        '
        'TextBox360
        '
        Me.TextBox360.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox360.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox360.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox360.Location = New System.Drawing.Point(535, 228)
        Me.TextBox360.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox360.Name = "TextBox360"
        Me.TextBox360.ReadOnly = True
        Me.TextBox360.Size = New System.Drawing.Size(52, 22)
        Me.TextBox360.TabIndex = 77
        Me.TextBox360.Text = "-"
        Me.TextBox360.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox361
        '
        Me.TextBox361.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox361.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox361.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox361.Location = New System.Drawing.Point(584, 228)
        Me.TextBox361.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox361.Name = "TextBox361"
        Me.TextBox361.ReadOnly = True
        Me.TextBox361.Size = New System.Drawing.Size(79, 22)
        Me.TextBox361.TabIndex = 76
        Me.TextBox361.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox362
        '
        Me.TextBox362.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox362.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox362.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox362.Location = New System.Drawing.Point(52, 228)
        Me.TextBox362.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox362.Name = "TextBox362"
        Me.TextBox362.ReadOnly = True
        Me.TextBox362.Size = New System.Drawing.Size(200, 22)
        Me.TextBox362.TabIndex = 65
        Me.TextBox362.Text = "1/4"""
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.TextBox381)
    End Sub

End Class
