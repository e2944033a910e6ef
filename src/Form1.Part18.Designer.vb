Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart18()
        '
        'TextBox788
        '
        Me.TextBox788.TabIndex = 82
        Me.TextBox788.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox790
        '
        Me.TextBox790.BackColor = System.Drawing.Color.LawnGreen
        Me.TextBox790.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox790.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox790.Location = New System.Drawing.Point(138, 102)
        Me.TextBox790.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox790.Name = "TextBox790"
        Me.TextBox790.ReadOnly = True
        Me.TextBox790.Size = New System.Drawing.Size(65, 19)
        Me.TextBox790.TabIndex = 59
        Me.TextBox790.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox792
        '
        Me.TextBox792.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox792.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox792.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox792.Location = New System.Drawing.Point(456, 272)
        Me.TextBox792.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox792.Name = "TextBox792"
        Me.TextBox792.ReadOnly = True
        Me.TextBox792.Size = New System.Drawing.Size(79, 22)
        Me.TextBox792.TabIndex = 81
        Me.TextBox792.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox793
        '
        Me.TextBox793.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox793.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox793.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox793.Location = New System.Drawing.Point(456, 206)
        Me.TextBox793.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox793.Name = "TextBox793"
        Me.TextBox793.ReadOnly = True
        Me.TextBox793.Size = New System.Drawing.Size(79, 22)
        Me.TextBox793.TabIndex = 72
        Me.TextBox793.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox794
        '
        Me.TextBox794.BackColor = System.Drawing.Color.LawnGreen
        Me.TextBox794.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox794.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox794.Location = New System.Drawing.Point(52, 102)
        Me.TextBox794.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox794.Name = "TextBox794"
        Me.TextBox794.ReadOnly = True
        Me.TextBox794.Size = New System.Drawing.Size(89, 19)
        Me.TextBox794.TabIndex = 60
        Me.TextBox794.Text = "RPM = "
        Me.TextBox794.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox796
        '
        Me.TextBox796.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox796.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox796.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox796.Location = New System.Drawing.Point(535, 250)
        Me.TextBox796.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox796.Name = "TextBox796"
        Me.TextBox796.ReadOnly = True
        Me.TextBox796.Size = New System.Drawing.Size(52, 22)
        Me.TextBox796.TabIndex = 80
        Me.TextBox796.Text = "-"
        Me.TextBox796.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox797
        '
        Me.TextBox797.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox797.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox797.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox797.Location = New System.Drawing.Point(584, 206)
        Me.TextBox797.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox797.Name = "TextBox797"
        Me.TextBox797.ReadOnly = True
        Me.TextBox797.Size = New System.Drawing.Size(79, 22)
        Me.TextBox797.TabIndex = 73
        Me.TextBox797.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox798
        '
        Me.TextBox798.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox798.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox798.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox798.ForeColor = System.Drawing.Color.Gainsboro
        Me.TextBox798.Location = New System.Drawing.Point(52, 133)
        Me.TextBox798.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox798.Multiline = True
        Me.TextBox798.Name = "TextBox798"
        Me.TextBox798.ReadOnly = True
        Me.TextBox798.Size = New System.Drawing.Size(200, 73)
        Me.TextBox798.TabIndex = 61
        Me.TextBox798.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tool Diameter"
        '
        'TextBox800
        '
        Me.TextBox800.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox800.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox800.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox800.Location = New System.Drawing.Point(584, 250)
        Me.TextBox800.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox800.Name = "TextBox800"
        Me.TextBox800.ReadOnly = True
        Me.TextBox800.Size = New System.Drawing.Size(79, 22)
        Me.TextBox800.TabIndex = 79
        Me.TextBox800.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox802
        '
        Me.TextBox802.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox802.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox802.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox802.ForeColor = System.Drawing.Color.Gainsboro
        Me.TextBox802.Location = New System.Drawing.Point(456, 133)
        Me.TextBox802.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox802.Multiline = True
        Me.TextBox802.Name = "TextBox802"
        Me.TextBox802.ReadOnly = True
        Me.TextBox802.Size = New System.Drawing.Size(207, 73)
        Me.TextBox802.TabIndex = 63
        Me.TextBox802.Text = "   Feed Rate" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  Inch/Min. R" & _
            "ange" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Low                  High"
        Me.TextBox802.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox803
        '
        Me.TextBox803.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox803.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox803.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox803.Location = New System.Drawing.Point(52, 272)
        Me.TextBox803.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox803.Name = "TextBox803"
        Me.TextBox803.ReadOnly = True
        Me.TextBox803.Size = New System.Drawing.Size(200, 22)
        Me.TextBox803.TabIndex = 67
        Me.TextBox803.Text = "1/2"" and up"
        '
        'TextBox804
        '
        Me.TextBox804.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox804.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox804.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox804.Location = New System.Drawing.Point(456, 250)
        Me.TextBox804.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox804.Name = "TextBox804"
        Me.TextBox804.ReadOnly = True
        Me.TextBox804.Size = New System.Drawing.Size(79, 22)
        Me.TextBox804.TabIndex = 78
        Me.TextBox804.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox805
        '
        Me.TextBox805.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox805.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox805.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox805.Location = New System.Drawing.Point(456, 228)
        Me.TextBox805.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox805.Name = "TextBox805"
        Me.TextBox805.ReadOnly = True
        Me.TextBox805.Size = New System.Drawing.Size(79, 22)
        Me.TextBox805.TabIndex = 75
        Me.TextBox805.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox806
        '
        Me.TextBox806.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox806.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox806.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox806.Location = New System.Drawing.Point(52, 206)
        Me.TextBox806.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox806.Name = "TextBox806"
        Me.TextBox806.ReadOnly = True
        Me.TextBox806.Size = New System.Drawing.Size(200, 22)
        Me.TextBox806.TabIndex = 64
        Me.TextBox806.Text = "1/8"""
        '
        'TextBox807
        '
        Me.TextBox807.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox807.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox807.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox807.Location = New System.Drawing.Point(52, 250)
        Me.TextBox807.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox807.Name = "TextBox807"
        Me.TextBox807.ReadOnly = True
        Me.TextBox807.Size = New System.Drawing.Size(200, 22)
        Me.TextBox807.TabIndex = 66
        Me.TextBox807.Text = "3/8"""
        '
        'TextBox808
        '
        Me.TextBox808.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox808.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox808.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox808.Location = New System.Drawing.Point(535, 228)
        Me.TextBox808.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox808.Name = "TextBox808"
        Me.TextBox808.ReadOnly = True
        Me.TextBox808.Size = New System.Drawing.Size(52, 22)
        Me.TextBox808.TabIndex = 77
        Me.TextBox808.Text = "-"
        Me.TextBox808.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox809
        '
        Me.TextBox809.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox809.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox809.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox809.Location = New System.Drawing.Point(584, 228)
        Me.TextBox809.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox809.Name = "TextBox809"
        Me.TextBox809.ReadOnly = True
        Me.TextBox809.Size = New System.Drawing.Size(79, 22)
        Me.TextBox809.TabIndex = 76
        Me.TextBox809.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox810
        '
        Me.TextBox810.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox810.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox810.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox810.Location = New System.Drawing.Point(52, 228)
        Me.TextBox810.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox810.Name = "TextBox810"
        Me.TextBox810.ReadOnly = True
        Me.TextBox810.Size = New System.Drawing.Size(200, 22)
        Me.TextBox810.TabIndex = 65
        Me.TextBox810.Text = "1/4"""
        '
        'GroupBox30
        '
        Me.GroupBox30.Controls.Add(Me.TextBox829)
        Me.GroupBox30.Controls.Add(Me.TextBox1059)
        Me.GroupBox30.Controls.Add(Me.TextBox1060)
        Me.GroupBox30.Controls.Add(Me.TextBox1061)
        Me.GroupBox30.Controls.Add(Me.TextBox1062)
        Me.GroupBox30.Controls.Add(Me.TextBox1063)
        Me.GroupBox30.Controls.Add(Me.TextBox1064)
        Me.GroupBox30.Controls.Add(Me.TextBox1065)
        Me.GroupBox30.Controls.Add(Me.TextBox1066)
        Me.GroupBox30.Controls.Add(Me.TextBox1067)
        Me.GroupBox30.Controls.Add(Me.TextBox1068)
        Me.GroupBox30.Controls.Add(Me.TextBox1069)
        Me.GroupBox30.Controls.Add(Me.TextBox1070)
        Me.GroupBox30.Controls.Add(Me.TextBox811)
        Me.GroupBox30.Controls.Add(Me.TextBox812)
        Me.GroupBox30.Controls.Add(Me.TextBox813)
        Me.GroupBox30.Controls.Add(Me.TextBox815)
        Me.GroupBox30.Controls.Add(Me.TextBox816)
        Me.GroupBox30.Controls.Add(Me.TextBox818)
        Me.GroupBox30.Controls.Add(Me.TextBox820)
        Me.GroupBox30.Controls.Add(Me.TextBox821)
        Me.GroupBox30.Controls.Add(Me.TextBox822)
        Me.GroupBox30.Controls.Add(Me.TextBox824)
        Me.GroupBox30.Controls.Add(Me.TextBox825)
        Me.GroupBox30.Controls.Add(Me.TextBox826)
        Me.GroupBox30.Controls.Add(Me.TextBox828)
        Me.GroupBox30.Controls.Add(Me.TextBox830)
        Me.GroupBox30.Controls.Add(Me.TextBox831)
        Me.GroupBox30.Controls.Add(Me.TextBox832)
        Me.GroupBox30.Controls.Add(Me.TextBox833)
        Me.GroupBox30.Controls.Add(Me.TextBox834)
        Me.GroupBox30.Controls.Add(Me.TextBox835)
        Me.GroupBox30.Controls.Add(Me.TextBox836)
        Me.GroupBox30.Controls.Add(Me.TextBox837)
        Me.GroupBox30.Controls.Add(Me.TextBox838)
        Me.GroupBox30.Location = New System.Drawing.Point(52, 9301)
        Me.GroupBox30.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox30.Size = New System.Drawing.Size(715, 314)
        Me.GroupBox30.TabIndex = 109
        Me.GroupBox30.TabStop = False
        '
        'TextBox829
        '
        Me.TextBox829.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox829.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox829.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox829.Location = New System.Drawing.Point(535, 206)
        Me.TextBox829.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox829.Name = "TextBox829"
        Me.TextBox829.ReadOnly = True
        Me.TextBox829.Size = New System.Drawing.Size(52, 22)
        Me.TextBox829.TabIndex = 74
        Me.TextBox829.Text = "-"
        Me.TextBox829.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1059
        '
        Me.TextBox1059.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox1059.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1059.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1059.Location = New System.Drawing.Point(327, 272)
        Me.TextBox1059.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1059.Name = "TextBox1059"
        Me.TextBox1059.ReadOnly = True
        Me.TextBox1059.Size = New System.Drawing.Size(54, 22)
        Me.TextBox1059.TabIndex = 395
        Me.TextBox1059.Text = "-"
        Me.TextBox1059.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1060
        '
        Me.TextBox1060.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox1060.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1060.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1060.Location = New System.Drawing.Point(377, 272)
        Me.TextBox1060.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1060.Name = "TextBox1060"
        Me.TextBox1060.ReadOnly = True
        Me.TextBox1060.Size = New System.Drawing.Size(79, 22)
        Me.TextBox1060.TabIndex = 394
        Me.TextBox1060.Text = "0.026"
        Me.TextBox1060.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1061
        '
        Me.TextBox1061.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox1061.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1061.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1061.Location = New System.Drawing.Point(249, 272)
        Me.TextBox1061.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1061.Name = "TextBox1061"
        Me.TextBox1061.ReadOnly = True
        Me.TextBox1061.Size = New System.Drawing.Size(79, 22)
        Me.TextBox1061.TabIndex = 393
        Me.TextBox1061.Text = "0.024"
        Me.TextBox1061.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1062
        '
        Me.TextBox1062.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox1062.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1062.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1062.Location = New System.Drawing.Point(327, 250)
        Me.TextBox1062.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1062.Name = "TextBox1062"
        Me.TextBox1062.ReadOnly = True
        Me.TextBox1062.Size = New System.Drawing.Size(54, 22)
        Me.TextBox1062.TabIndex = 392
        Me.TextBox1062.Text = "-"
        Me.TextBox1062.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1063
        '
        Me.TextBox1063.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox1063.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1063.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1063.Location = New System.Drawing.Point(377, 250)
        Me.TextBox1063.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1063.Name = "TextBox1063"
        Me.TextBox1063.ReadOnly = True
        Me.TextBox1063.Size = New System.Drawing.Size(79, 22)
        Me.TextBox1063.TabIndex = 391
        Me.TextBox1063.Text = "0.018"
        Me.TextBox1063.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1064
        '
        Me.TextBox1064.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox1064.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1064.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1064.Location = New System.Drawing.Point(249, 250)
        Me.TextBox1064.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1064.Name = "TextBox1064"
        Me.TextBox1064.ReadOnly = True
        Me.TextBox1064.Size = New System.Drawing.Size(79, 22)
        Me.TextBox1064.TabIndex = 390
        Me.TextBox1064.Text = "0.017"
        Me.TextBox1064.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1065
        '
        Me.TextBox1065.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox1065.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1065.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1065.Location = New System.Drawing.Point(327, 228)
        Me.TextBox1065.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1065.Name = "TextBox1065"
        Me.TextBox1065.ReadOnly = True
        Me.TextBox1065.Size = New System.Drawing.Size(54, 22)
        Me.TextBox1065.TabIndex = 389
        Me.TextBox1065.Text = "-"
        Me.TextBox1065.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1066
        '
        Me.TextBox1066.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox1066.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1066.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1066.Location = New System.Drawing.Point(377, 228)
        Me.TextBox1066.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1066.Name = "TextBox1066"
        Me.TextBox1066.ReadOnly = True
        Me.TextBox1066.Size = New System.Drawing.Size(79, 22)
        Me.TextBox1066.TabIndex = 388
        Me.TextBox1066.Text = "0.012"
        Me.TextBox1066.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1067
        '
        Me.TextBox1067.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox1067.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1067.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1067.Location = New System.Drawing.Point(249, 228)
        Me.TextBox1067.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1067.Name = "TextBox1067"
        Me.TextBox1067.ReadOnly = True
        Me.TextBox1067.Size = New System.Drawing.Size(79, 22)
        Me.TextBox1067.TabIndex = 387
        Me.TextBox1067.Text = "0.011"
        Me.TextBox1067.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1068
        '
        Me.TextBox1068.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox1068.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1068.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1068.Location = New System.Drawing.Point(327, 206)
        Me.TextBox1068.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1068.Name = "TextBox1068"
        Me.TextBox1068.ReadOnly = True
        Me.TextBox1068.Size = New System.Drawing.Size(54, 22)
        Me.TextBox1068.TabIndex = 386
        Me.TextBox1068.Text = "-"
        Me.TextBox1068.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1069
        '
        Me.TextBox1069.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox1069.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1069.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1069.Location = New System.Drawing.Point(377, 206)
        Me.TextBox1069.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1069.Name = "TextBox1069"
        Me.TextBox1069.ReadOnly = True
        Me.TextBox1069.Size = New System.Drawing.Size(79, 22)
        Me.TextBox1069.TabIndex = 385
        Me.TextBox1069.Text = "0.005"
        Me.TextBox1069.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1070
        '
        Me.TextBox1070.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox1070.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1070.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1070.Location = New System.Drawing.Point(249, 206)
        Me.TextBox1070.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1070.Name = "TextBox1070"
        Me.TextBox1070.ReadOnly = True
        Me.TextBox1070.Size = New System.Drawing.Size(79, 22)
        Me.TextBox1070.TabIndex = 384
        Me.TextBox1070.Text = "0.004"
        Me.TextBox1070.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox811
        '
        Me.TextBox811.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox811.Location = New System.Drawing.Point(299, 60)
        Me.TextBox811.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox811.Name = "TextBox811"
        Me.TextBox811.ReadOnly = True
        Me.TextBox811.Size = New System.Drawing.Size(118, 26)
        Me.TextBox811.TabIndex = 58
        Me.TextBox811.Text = "Two Flute"
        Me.TextBox811.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox812
        '
        Me.TextBox812.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox812.Location = New System.Drawing.Point(290, 23)
        Me.TextBox812.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox812.Name = "TextBox812"
        Me.TextBox812.ReadOnly = True
        Me.TextBox812.Size = New System.Drawing.Size(133, 29)
        Me.TextBox812.TabIndex = 58
        Me.TextBox812.Text = "PHENOLIC"
        Me.TextBox812.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox813
        '
        Me.TextBox813.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox813.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox813.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox813.Location = New System.Drawing.Point(535, 272)
        Me.TextBox813.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox813.Name = "TextBox813"
        Me.TextBox813.ReadOnly = True
        Me.TextBox813.Size = New System.Drawing.Size(52, 22)
        Me.TextBox813.TabIndex = 83
        Me.TextBox813.Text = "-"
        Me.TextBox813.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox815
        '
        Me.TextBox815.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox815.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox815.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox815.ForeColor = System.Drawing.Color.Gainsboro
        Me.TextBox815.Location = New System.Drawing.Point(250, 133)
        Me.TextBox815.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox815.Multiline = True
        Me.TextBox815.Name = "TextBox815"
        Me.TextBox815.ReadOnly = True
        Me.TextBox815.Size = New System.Drawing.Size(207, 73)
        Me.TextBox815.TabIndex = 62
        Me.TextBox815.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  Chip Load Range" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Low                  High"
        Me.TextBox815.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox816
        '
        Me.TextBox816.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox816.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox816.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox816.Location = New System.Drawing.Point(584, 272)
        Me.TextBox816.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox816.Name = "TextBox816"
        Me.TextBox816.ReadOnly = True
        Me.TextBox816.Size = New System.Drawing.Size(79, 22)
        Me.TextBox816.TabIndex = 82
        Me.TextBox816.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox818
        '
        Me.TextBox818.BackColor = System.Drawing.Color.LawnGreen
        Me.TextBox818.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox818.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox818.Location = New System.Drawing.Point(138, 102)
        Me.TextBox818.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox818.Name = "TextBox818"
        Me.TextBox818.ReadOnly = True
        Me.TextBox818.Size = New System.Drawing.Size(65, 19)
        Me.TextBox818.TabIndex = 59
        Me.TextBox818.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox820
        '
        Me.TextBox820.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox820.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox820.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox820.Location = New System.Drawing.Point(456, 272)
        Me.TextBox820.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox820.Name = "TextBox820"
        Me.TextBox820.ReadOnly = True
        Me.TextBox820.Size = New System.Drawing.Size(79, 22)
        Me.TextBox820.TabIndex = 81
        Me.TextBox820.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox821
        '
        Me.TextBox821.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox821.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox821.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox821.Location = New System.Drawing.Point(456, 206)
        Me.TextBox821.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox821.Name = "TextBox821"
        Me.TextBox821.ReadOnly = True
        Me.TextBox821.Size = New System.Drawing.Size(79, 22)
        Me.TextBox821.TabIndex = 72
        Me.TextBox821.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox822
        '
        Me.TextBox822.BackColor = System.Drawing.Color.LawnGreen
        Me.TextBox822.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox822.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox822.Location = New System.Drawing.Point(52, 102)
        Me.TextBox822.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox822.Name = "TextBox822"
        Me.TextBox822.ReadOnly = True
        Me.TextBox822.Size = New System.Drawing.Size(89, 19)
        Me.TextBox822.TabIndex = 60
        Me.TextBox822.Text = "RPM = "
        Me.TextBox822.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox824
        '
        Me.TextBox824.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox824.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox824.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox824.Location = New System.Drawing.Point(535, 250)
        Me.TextBox824.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox824.Name = "TextBox824"
        Me.TextBox824.ReadOnly = True
        Me.TextBox824.Size = New System.Drawing.Size(52, 22)
        Me.TextBox824.TabIndex = 80
        Me.TextBox824.Text = "-"
        Me.TextBox824.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox825
        '
        Me.TextBox825.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox825.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox825.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox825.Location = New System.Drawing.Point(584, 206)
        Me.TextBox825.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox825.Name = "TextBox825"
        Me.TextBox825.ReadOnly = True
        Me.TextBox825.Size = New System.Drawing.Size(79, 22)
        Me.TextBox825.TabIndex = 73
        Me.TextBox825.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox826
        '
        Me.TextBox826.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox826.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox826.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox826.ForeColor = System.Drawing.Color.Gainsboro
        Me.TextBox826.Location = New System.Drawing.Point(52, 133)
        Me.TextBox826.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox826.Multiline = True
        Me.TextBox826.Name = "TextBox826"
        Me.TextBox826.ReadOnly = True
        Me.TextBox826.Size = New System.Drawing.Size(200, 73)
        Me.TextBox826.TabIndex = 61
        Me.TextBox826.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tool Diameter"
        '
        'TextBox828
        '
        Me.TextBox828.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox828.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox828.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox828.Location = New System.Drawing.Point(584, 250)
        Me.TextBox828.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox828.Name = "TextBox828"
        Me.TextBox828.ReadOnly = True
        Me.TextBox828.Size = New System.Drawing.Size(79, 22)
        Me.TextBox828.TabIndex = 79
        Me.TextBox828.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox830
        '
        Me.TextBox830.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox830.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox830.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox830.ForeColor = System.Drawing.Color.Gainsboro
        Me.TextBox830.Location = New System.Drawing.Point(456, 133)
        Me.TextBox830.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox830.Multiline = True
        Me.TextBox830.Name = "TextBox830"
        Me.TextBox830.ReadOnly = True
        Me.TextBox830.Size = New System.Drawing.Size(207, 73)
        Me.TextBox830.TabIndex = 63
        Me.TextBox830.Text = "   Feed Rate" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  Inch/Min. R" & _
            "ange" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Low                  High"
        Me.TextBox830.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox831
        '
        Me.TextBox831.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox831.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox831.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox831.Location = New System.Drawing.Point(52, 272)
        Me.TextBox831.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox831.Name = "TextBox831"
        Me.TextBox831.ReadOnly = True
        Me.TextBox831.Size = New System.Drawing.Size(200, 22)
        Me.TextBox831.TabIndex = 67
        Me.TextBox831.Text = "1/2"" and up"
        '
        'TextBox832
        '
        Me.TextBox832.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox832.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox832.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox832.Location = New System.Drawing.Point(456, 250)
        Me.TextBox832.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox832.Name = "TextBox832"
        Me.TextBox832.ReadOnly = True
        Me.TextBox832.Size = New System.Drawing.Size(79, 22)
        Me.TextBox832.TabIndex = 78
        Me.TextBox832.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox833
        '
        Me.TextBox833.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox833.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox833.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox833.Location = New System.Drawing.Point(456, 228)
        Me.TextBox833.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox833.Name = "TextBox833"
        Me.TextBox833.ReadOnly = True
        Me.TextBox833.Size = New System.Drawing.Size(79, 22)
        Me.TextBox833.TabIndex = 75
        Me.TextBox833.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox834
        '
        Me.TextBox834.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox834.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox834.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox834.Location = New System.Drawing.Point(52, 206)
        Me.TextBox834.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox834.Name = "TextBox834"
        Me.TextBox834.ReadOnly = True
        Me.TextBox834.Size = New System.Drawing.Size(200, 22)
        Me.TextBox834.TabIndex = 64
        Me.TextBox834.Text = "1/8"""
        '
        'TextBox835
        '
        Me.TextBox835.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox835.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox835.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox835.Location = New System.Drawing.Point(52, 250)
        Me.TextBox835.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox835.Name = "TextBox835"
        Me.TextBox835.ReadOnly = True
        Me.TextBox835.Size = New System.Drawing.Size(200, 22)
        Me.TextBox835.TabIndex = 66
        Me.TextBox835.Text = "3/8"""
        '
        'TextBox836
        '
        Me.TextBox836.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox836.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox836.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox836.Location = New System.Drawing.Point(535, 228)
        Me.TextBox836.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox836.Name = "TextBox836"
        Me.TextBox836.ReadOnly = True
        Me.TextBox836.Size = New System.Drawing.Size(52, 22)
        Me.TextBox836.TabIndex = 77
        Me.TextBox836.Text = "-"
        Me.TextBox836.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox837
        '
        Me.TextBox837.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox837.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox837.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox837.Location = New System.Drawing.Point(584, 228)
        Me.TextBox837.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox837.Name = "TextBox837"
        Me.TextBox837.ReadOnly = True
        Me.TextBox837.Size = New System.Drawing.Size(79, 22)
        Me.TextBox837.TabIndex = 76
        Me.TextBox837.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox838
        '
        Me.TextBox838.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox838.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox838.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox838.Location = New System.Drawing.Point(52, 228)
        Me.TextBox838.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox838.Name = "TextBox838"
        Me.TextBox838.ReadOnly = True
        Me.TextBox838.Size = New System.Drawing.Size(200, 22)
        Me.TextBox838.TabIndex = 65
        Me.TextBox838.Text = "1/4"""
        '
        'GroupBox31
        '
        Me.GroupBox31.Controls.Add(Me.TextBox857)
        Me.GroupBox31.Controls.Add(Me.TextBox1071)
        Me.GroupBox31.Controls.Add(Me.TextBox1072)
        Me.GroupBox31.Controls.Add(Me.TextBox1073)
        Me.GroupBox31.Controls.Add(Me.TextBox1074)
        Me.GroupBox31.Controls.Add(Me.TextBox1075)
        Me.GroupBox31.Controls.Add(Me.TextBox1076)
        Me.GroupBox31.Controls.Add(Me.TextBox1077)
        Me.GroupBox31.Controls.Add(Me.TextBox1078)
        Me.GroupBox31.Controls.Add(Me.TextBox1079)
        Me.GroupBox31.Controls.Add(Me.TextBox1080)
        Me.GroupBox31.Controls.Add(Me.TextBox1081)
        Me.GroupBox31.Controls.Add(Me.TextBox1082)
        Me.GroupBox31.Controls.Add(Me.TextBox839)
        Me.GroupBox31.Controls.Add(Me.TextBox840)
        Me.GroupBox31.Controls.Add(Me.TextBox841)
        Me.GroupBox31.Controls.Add(Me.TextBox843)
        Me.GroupBox31.Controls.Add(Me.TextBox844)
        Me.GroupBox31.Controls.Add(Me.TextBox846)
        Me.GroupBox31.Controls.Add(Me.TextBox848)
        Me.GroupBox31.Controls.Add(Me.TextBox849)
        Me.GroupBox31.Controls.Add(Me.TextBox850)
        Me.GroupBox31.Controls.Add(Me.TextBox852)
        Me.GroupBox31.Controls.Add(Me.TextBox853)
        Me.GroupBox31.Controls.Add(Me.TextBox854)
        Me.GroupBox31.Controls.Add(Me.TextBox856)
        Me.GroupBox31.Controls.Add(Me.TextBox858)
        Me.GroupBox31.Controls.Add(Me.TextBox859)
        Me.GroupBox31.Controls.Add(Me.TextBox860)
        Me.GroupBox31.Controls.Add(Me.TextBox861)
        Me.GroupBox31.Controls.Add(Me.TextBox862)
        Me.GroupBox31.Controls.Add(Me.TextBox863)
        Me.GroupBox31.Controls.Add(Me.TextBox864)
        Me.GroupBox31.Controls.Add(Me.TextBox865)
        Me.GroupBox31.Controls.Add(Me.TextBox866)
        Me.GroupBox31.Location = New System.Drawing.Point(52, 9623)
        Me.GroupBox31.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox31.Size = New System.Drawing.Size(715, 316)
        Me.GroupBox31.TabIndex = 110
        Me.GroupBox31.TabStop = False
        '
        'TextBox857
        '
        Me.TextBox857.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox857.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox857.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox857.Location = New System.Drawing.Point(535, 206)
        Me.TextBox857.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox857.Name = "TextBox857"
        Me.TextBox857.ReadOnly = True
        Me.TextBox857.Size = New System.Drawing.Size(52, 22)
        Me.TextBox857.TabIndex = 74
        Me.TextBox857.Text = "-"
        Me.TextBox857.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1071
        '
        Me.TextBox1071.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox1071.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1071.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1071.Location = New System.Drawing.Point(329, 272)
        Me.TextBox1071.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1071.Name = "TextBox1071"
        Me.TextBox1071.ReadOnly = True
        Me.TextBox1071.Size = New System.Drawing.Size(54, 22)
        Me.TextBox1071.TabIndex = 407
        Me.TextBox1071.Text = "-"
        Me.TextBox1071.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1072
        '
        Me.TextBox1072.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox1072.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1072.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1072.Location = New System.Drawing.Point(379, 272)
        Me.TextBox1072.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1072.Name = "TextBox1072"
        Me.TextBox1072.ReadOnly = True
        Me.TextBox1072.Size = New System.Drawing.Size(79, 22)
        Me.TextBox1072.TabIndex = 406
        Me.TextBox1072.Text = "0.026"
        Me.TextBox1072.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1073
        '
        Me.TextBox1073.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox1073.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1073.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1073.Location = New System.Drawing.Point(251, 272)
        Me.TextBox1073.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1073.Name = "TextBox1073"
        Me.TextBox1073.ReadOnly = True
        Me.TextBox1073.Size = New System.Drawing.Size(79, 22)
        Me.TextBox1073.TabIndex = 405
        Me.TextBox1073.Text = "0.024"
        Me.TextBox1073.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1074
        '
        Me.TextBox1074.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox1074.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1074.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1074.Location = New System.Drawing.Point(329, 250)
        Me.TextBox1074.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1074.Name = "TextBox1074"
        Me.TextBox1074.ReadOnly = True
        Me.TextBox1074.Size = New System.Drawing.Size(54, 22)
        Me.TextBox1074.TabIndex = 404
        Me.TextBox1074.Text = "-"
        Me.TextBox1074.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1075
        '
        Me.TextBox1075.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox1075.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1075.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1075.Location = New System.Drawing.Point(379, 250)
        Me.TextBox1075.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1075.Name = "TextBox1075"
        Me.TextBox1075.ReadOnly = True
        Me.TextBox1075.Size = New System.Drawing.Size(79, 22)
        Me.TextBox1075.TabIndex = 403
        Me.TextBox1075.Text = "0.018"
        Me.TextBox1075.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1076
        '
        Me.TextBox1076.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox1076.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1076.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1076.Location = New System.Drawing.Point(251, 250)
        Me.TextBox1076.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1076.Name = "TextBox1076"
        Me.TextBox1076.ReadOnly = True
        Me.TextBox1076.Size = New System.Drawing.Size(79, 22)
        Me.TextBox1076.TabIndex = 402
        Me.TextBox1076.Text = "0.017"
        Me.TextBox1076.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1077
        '
        Me.TextBox1077.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox1077.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1077.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
