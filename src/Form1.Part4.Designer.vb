Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'TextBox115
        '
        Me.TextBox115.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox115.ForeColor = System.Drawing.Color.Gainsboro
        Me.TextBox115.Location = New System.Drawing.Point(250, 133)
        Me.TextBox115.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox115.Multiline = True
        Me.TextBox115.Name = "TextBox115"
        Me.TextBox115.ReadOnly = True
        Me.TextBox115.Size = New System.Drawing.Size(207, 73)
        Me.TextBox115.TabIndex = 62
        Me.TextBox115.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  Chip Load Range" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Low                  High"
        Me.TextBox115.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox145
        '
        Me.TextBox145.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox145.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox145.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox145.Location = New System.Drawing.Point(250, 250)
        Me.TextBox145.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox145.Name = "TextBox145"
        Me.TextBox145.ReadOnly = True
        Me.TextBox145.Size = New System.Drawing.Size(79, 22)
        Me.TextBox145.TabIndex = 90
        Me.TextBox145.Text = "0.017"
        Me.TextBox145.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox116
        '
        Me.TextBox116.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox116.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox116.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox116.Location = New System.Drawing.Point(584, 272)
        Me.TextBox116.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox116.Name = "TextBox116"
        Me.TextBox116.ReadOnly = True
        Me.TextBox116.Size = New System.Drawing.Size(79, 22)
        Me.TextBox116.TabIndex = 82
        Me.TextBox116.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox147
        '
        Me.TextBox147.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox147.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox147.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox147.Location = New System.Drawing.Point(328, 228)
        Me.TextBox147.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox147.Name = "TextBox147"
        Me.TextBox147.ReadOnly = True
        Me.TextBox147.Size = New System.Drawing.Size(54, 22)
        Me.TextBox147.TabIndex = 89
        Me.TextBox147.Text = "-"
        Me.TextBox147.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox151
        '
        Me.TextBox151.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox151.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox151.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox151.Location = New System.Drawing.Point(378, 228)
        Me.TextBox151.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox151.Name = "TextBox151"
        Me.TextBox151.ReadOnly = True
        Me.TextBox151.Size = New System.Drawing.Size(79, 22)
        Me.TextBox151.TabIndex = 88
        Me.TextBox151.Text = "0.013"
        Me.TextBox151.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox118
        '
        Me.TextBox118.BackColor = System.Drawing.Color.LawnGreen
        Me.TextBox118.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox118.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox118.Location = New System.Drawing.Point(109, 102)
        Me.TextBox118.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox118.Name = "TextBox118"
        Me.TextBox118.ReadOnly = True
        Me.TextBox118.Size = New System.Drawing.Size(52, 19)
        Me.TextBox118.TabIndex = 59
        Me.TextBox118.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox155
        '
        Me.TextBox155.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox155.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox155.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox155.Location = New System.Drawing.Point(250, 228)
        Me.TextBox155.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox155.Name = "TextBox155"
        Me.TextBox155.ReadOnly = True
        Me.TextBox155.Size = New System.Drawing.Size(79, 22)
        Me.TextBox155.TabIndex = 87
        Me.TextBox155.Text = "0.011"
        Me.TextBox155.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox120
        '
        Me.TextBox120.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox120.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox120.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox120.Location = New System.Drawing.Point(456, 272)
        Me.TextBox120.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox120.Name = "TextBox120"
        Me.TextBox120.ReadOnly = True
        Me.TextBox120.Size = New System.Drawing.Size(79, 22)
        Me.TextBox120.TabIndex = 81
        Me.TextBox120.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox173
        '
        Me.TextBox173.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox173.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox173.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox173.Location = New System.Drawing.Point(328, 206)
        Me.TextBox173.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox173.Name = "TextBox173"
        Me.TextBox173.ReadOnly = True
        Me.TextBox173.Size = New System.Drawing.Size(54, 22)
        Me.TextBox173.TabIndex = 86
        Me.TextBox173.Text = "-"
        Me.TextBox173.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox121
        '
        Me.TextBox121.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox121.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox121.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox121.Location = New System.Drawing.Point(456, 206)
        Me.TextBox121.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox121.Name = "TextBox121"
        Me.TextBox121.ReadOnly = True
        Me.TextBox121.Size = New System.Drawing.Size(79, 22)
        Me.TextBox121.TabIndex = 72
        Me.TextBox121.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox175
        '
        Me.TextBox175.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox175.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox175.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox175.Location = New System.Drawing.Point(378, 206)
        Me.TextBox175.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox175.Name = "TextBox175"
        Me.TextBox175.ReadOnly = True
        Me.TextBox175.Size = New System.Drawing.Size(79, 22)
        Me.TextBox175.TabIndex = 85
        Me.TextBox175.Text = "0.006"
        Me.TextBox175.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox122
        '
        Me.TextBox122.BackColor = System.Drawing.Color.LawnGreen
        Me.TextBox122.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox122.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox122.Location = New System.Drawing.Point(52, 102)
        Me.TextBox122.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox122.Name = "TextBox122"
        Me.TextBox122.ReadOnly = True
        Me.TextBox122.Size = New System.Drawing.Size(62, 19)
        Me.TextBox122.TabIndex = 60
        Me.TextBox122.Text = "RPM = "
        Me.TextBox122.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox179
        '
        Me.TextBox179.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox179.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox179.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox179.Location = New System.Drawing.Point(250, 206)
        Me.TextBox179.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox179.Name = "TextBox179"
        Me.TextBox179.ReadOnly = True
        Me.TextBox179.Size = New System.Drawing.Size(79, 22)
        Me.TextBox179.TabIndex = 84
        Me.TextBox179.Text = "0.004"
        Me.TextBox179.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox124
        '
        Me.TextBox124.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox124.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox124.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox124.Location = New System.Drawing.Point(535, 250)
        Me.TextBox124.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox124.Name = "TextBox124"
        Me.TextBox124.ReadOnly = True
        Me.TextBox124.Size = New System.Drawing.Size(52, 22)
        Me.TextBox124.TabIndex = 80
        Me.TextBox124.Text = "-"
        Me.TextBox124.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox125
        '
        Me.TextBox125.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox125.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox125.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox125.Location = New System.Drawing.Point(584, 206)
        Me.TextBox125.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox125.Name = "TextBox125"
        Me.TextBox125.ReadOnly = True
        Me.TextBox125.Size = New System.Drawing.Size(79, 22)
        Me.TextBox125.TabIndex = 73
        Me.TextBox125.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox126
        '
        Me.TextBox126.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox126.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox126.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox126.ForeColor = System.Drawing.Color.Gainsboro
        Me.TextBox126.Location = New System.Drawing.Point(52, 133)
        Me.TextBox126.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox126.Multiline = True
        Me.TextBox126.Name = "TextBox126"
        Me.TextBox126.ReadOnly = True
        Me.TextBox126.Size = New System.Drawing.Size(200, 73)
        Me.TextBox126.TabIndex = 61
        Me.TextBox126.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tool Diameter"
        '
        'TextBox128
        '
        Me.TextBox128.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox128.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox128.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox128.Location = New System.Drawing.Point(584, 250)
        Me.TextBox128.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox128.Name = "TextBox128"
        Me.TextBox128.ReadOnly = True
        Me.TextBox128.Size = New System.Drawing.Size(79, 22)
        Me.TextBox128.TabIndex = 79
        Me.TextBox128.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox130
        '
        Me.TextBox130.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox130.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox130.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox130.ForeColor = System.Drawing.Color.Gainsboro
        Me.TextBox130.Location = New System.Drawing.Point(456, 133)
        Me.TextBox130.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox130.Multiline = True
        Me.TextBox130.Name = "TextBox130"
        Me.TextBox130.ReadOnly = True
        Me.TextBox130.Size = New System.Drawing.Size(207, 73)
        Me.TextBox130.TabIndex = 63
        Me.TextBox130.Text = "   Feed Rate" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  Inch/Min. Range" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Low                  High"
        Me.TextBox130.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox131
        '
        Me.TextBox131.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox131.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox131.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox131.Location = New System.Drawing.Point(52, 272)
        Me.TextBox131.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox131.Name = "TextBox131"
        Me.TextBox131.ReadOnly = True
        Me.TextBox131.Size = New System.Drawing.Size(200, 22)
        Me.TextBox131.TabIndex = 67
        Me.TextBox131.Text = "1/2"" and larger"
        '
        'TextBox132
        '
        Me.TextBox132.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox132.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox132.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox132.Location = New System.Drawing.Point(456, 250)
        Me.TextBox132.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox132.Name = "TextBox132"
        Me.TextBox132.ReadOnly = True
        Me.TextBox132.Size = New System.Drawing.Size(79, 22)
        Me.TextBox132.TabIndex = 78
        Me.TextBox132.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox133
        '
        Me.TextBox133.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox133.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox133.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox133.Location = New System.Drawing.Point(456, 228)
        Me.TextBox133.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox133.Name = "TextBox133"
        Me.TextBox133.ReadOnly = True
        Me.TextBox133.Size = New System.Drawing.Size(79, 22)
        Me.TextBox133.TabIndex = 75
        Me.TextBox133.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox134
        '
        Me.TextBox134.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox134.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox134.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox134.Location = New System.Drawing.Point(52, 206)
        Me.TextBox134.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox134.Name = "TextBox134"
        Me.TextBox134.ReadOnly = True
        Me.TextBox134.Size = New System.Drawing.Size(200, 22)
        Me.TextBox134.TabIndex = 64
        Me.TextBox134.Text = "1/8"""
        '
        'TextBox135
        '
        Me.TextBox135.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox135.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox135.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox135.Location = New System.Drawing.Point(52, 250)
        Me.TextBox135.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox135.Name = "TextBox135"
        Me.TextBox135.ReadOnly = True
        Me.TextBox135.Size = New System.Drawing.Size(200, 22)
        Me.TextBox135.TabIndex = 66
        Me.TextBox135.Text = "3/8"""
        '
        'TextBox136
        '
        Me.TextBox136.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox136.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox136.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox136.Location = New System.Drawing.Point(535, 228)
        Me.TextBox136.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox136.Name = "TextBox136"
        Me.TextBox136.ReadOnly = True
        Me.TextBox136.Size = New System.Drawing.Size(52, 22)
        Me.TextBox136.TabIndex = 77
        Me.TextBox136.Text = "-"
        Me.TextBox136.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox137
        '
        Me.TextBox137.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox137.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox137.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox137.Location = New System.Drawing.Point(584, 228)
        Me.TextBox137.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox137.Name = "TextBox137"
        Me.TextBox137.ReadOnly = True
        Me.TextBox137.Size = New System.Drawing.Size(79, 22)
        Me.TextBox137.TabIndex = 76
        Me.TextBox137.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox138
        '
        Me.TextBox138.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox138.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox138.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox138.Location = New System.Drawing.Point(52, 228)
        Me.TextBox138.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox138.Name = "TextBox138"
        Me.TextBox138.ReadOnly = True
        Me.TextBox138.Size = New System.Drawing.Size(200, 22)
        Me.TextBox138.TabIndex = 65
        Me.TextBox138.Text = "1/4"""
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.TextBox157)
        Me.GroupBox6.Controls.Add(Me.TextBox183)
        Me.GroupBox6.Controls.Add(Me.TextBox139)
        Me.GroupBox6.Controls.Add(Me.TextBox201)
        Me.GroupBox6.Controls.Add(Me.TextBox140)
        Me.GroupBox6.Controls.Add(Me.TextBox203)
        Me.GroupBox6.Controls.Add(Me.TextBox141)
        Me.GroupBox6.Controls.Add(Me.TextBox207)
        Me.GroupBox6.Controls.Add(Me.TextBox211)
        Me.GroupBox6.Controls.Add(Me.TextBox143)
        Me.GroupBox6.Controls.Add(Me.TextBox229)
        Me.GroupBox6.Controls.Add(Me.TextBox144)
        Me.GroupBox6.Controls.Add(Me.TextBox231)
        Me.GroupBox6.Controls.Add(Me.TextBox235)
        Me.GroupBox6.Controls.Add(Me.TextBox146)
        Me.GroupBox6.Controls.Add(Me.TextBox239)
        Me.GroupBox6.Controls.Add(Me.TextBox148)
        Me.GroupBox6.Controls.Add(Me.TextBox257)
        Me.GroupBox6.Controls.Add(Me.TextBox149)
        Me.GroupBox6.Controls.Add(Me.TextBox259)
        Me.GroupBox6.Controls.Add(Me.TextBox150)
        Me.GroupBox6.Controls.Add(Me.TextBox263)
        Me.GroupBox6.Controls.Add(Me.TextBox152)
        Me.GroupBox6.Controls.Add(Me.TextBox153)
        Me.GroupBox6.Controls.Add(Me.TextBox154)
        Me.GroupBox6.Controls.Add(Me.TextBox156)
        Me.GroupBox6.Controls.Add(Me.TextBox158)
        Me.GroupBox6.Controls.Add(Me.TextBox159)
        Me.GroupBox6.Controls.Add(Me.TextBox160)
        Me.GroupBox6.Controls.Add(Me.TextBox161)
        Me.GroupBox6.Controls.Add(Me.TextBox162)
        Me.GroupBox6.Controls.Add(Me.TextBox163)
        Me.GroupBox6.Controls.Add(Me.TextBox164)
        Me.GroupBox6.Controls.Add(Me.TextBox165)
        Me.GroupBox6.Controls.Add(Me.TextBox166)
        Me.GroupBox6.Location = New System.Drawing.Point(54, 1651)
        Me.GroupBox6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox6.Size = New System.Drawing.Size(715, 309)
        Me.GroupBox6.TabIndex = 85
        Me.GroupBox6.TabStop = False
        '
        'TextBox157
        '
        Me.TextBox157.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox157.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox157.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox157.Location = New System.Drawing.Point(535, 206)
        Me.TextBox157.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox157.Name = "TextBox157"
        Me.TextBox157.ReadOnly = True
        Me.TextBox157.Size = New System.Drawing.Size(52, 22)
        Me.TextBox157.TabIndex = 74
        Me.TextBox157.Text = "-"
        Me.TextBox157.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox183
        '
        Me.TextBox183.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox183.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox183.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox183.Location = New System.Drawing.Point(328, 272)
        Me.TextBox183.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox183.Name = "TextBox183"
        Me.TextBox183.ReadOnly = True
        Me.TextBox183.Size = New System.Drawing.Size(54, 22)
        Me.TextBox183.TabIndex = 107
        Me.TextBox183.Text = "-"
        Me.TextBox183.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox139
        '
        Me.TextBox139.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox139.Location = New System.Drawing.Point(299, 60)
        Me.TextBox139.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox139.Name = "TextBox139"
        Me.TextBox139.ReadOnly = True
        Me.TextBox139.Size = New System.Drawing.Size(118, 26)
        Me.TextBox139.TabIndex = 58
        Me.TextBox139.Text = "Two Flute"
        Me.TextBox139.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox201
        '
        Me.TextBox201.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox201.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox201.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox201.Location = New System.Drawing.Point(378, 272)
        Me.TextBox201.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox201.Name = "TextBox201"
        Me.TextBox201.ReadOnly = True
        Me.TextBox201.Size = New System.Drawing.Size(79, 22)
        Me.TextBox201.TabIndex = 106
        Me.TextBox201.Text = "0.023"
        Me.TextBox201.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox140
        '
        Me.TextBox140.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox140.Location = New System.Drawing.Point(222, 23)
        Me.TextBox140.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox140.Name = "TextBox140"
        Me.TextBox140.ReadOnly = True
        Me.TextBox140.Size = New System.Drawing.Size(270, 29)
        Me.TextBox140.TabIndex = 58
        Me.TextBox140.Text = "SOFTWOOD / PLWOOD"
        Me.TextBox140.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox203
        '
        Me.TextBox203.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox203.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox203.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox203.Location = New System.Drawing.Point(250, 272)
        Me.TextBox203.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox203.Name = "TextBox203"
        Me.TextBox203.ReadOnly = True
        Me.TextBox203.Size = New System.Drawing.Size(79, 22)
        Me.TextBox203.TabIndex = 105
        Me.TextBox203.Text = "0.021"
        Me.TextBox203.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox141
        '
        Me.TextBox141.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox141.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox141.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox141.Location = New System.Drawing.Point(535, 272)
        Me.TextBox141.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox141.Name = "TextBox141"
        Me.TextBox141.ReadOnly = True
        Me.TextBox141.Size = New System.Drawing.Size(52, 22)
        Me.TextBox141.TabIndex = 83
        Me.TextBox141.Text = "-"
        Me.TextBox141.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox207
        '
        Me.TextBox207.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox207.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox207.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox207.Location = New System.Drawing.Point(328, 250)
        Me.TextBox207.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox207.Name = "TextBox207"
        Me.TextBox207.ReadOnly = True
        Me.TextBox207.Size = New System.Drawing.Size(54, 22)
        Me.TextBox207.TabIndex = 104
        Me.TextBox207.Text = "-"
        Me.TextBox207.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox211
        '
        Me.TextBox211.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox211.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox211.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox211.Location = New System.Drawing.Point(378, 250)
        Me.TextBox211.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox211.Name = "TextBox211"
        Me.TextBox211.ReadOnly = True
        Me.TextBox211.Size = New System.Drawing.Size(79, 22)
        Me.TextBox211.TabIndex = 103
        Me.TextBox211.Text = "0.020"
        Me.TextBox211.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox143
        '
        Me.TextBox143.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox143.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox143.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox143.ForeColor = System.Drawing.Color.Gainsboro
        Me.TextBox143.Location = New System.Drawing.Point(250, 133)
        Me.TextBox143.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox143.Multiline = True
        Me.TextBox143.Name = "TextBox143"
        Me.TextBox143.ReadOnly = True
        Me.TextBox143.Size = New System.Drawing.Size(207, 73)
        Me.TextBox143.TabIndex = 62
        Me.TextBox143.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  Chip Load Range" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Low                  High"
        Me.TextBox143.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox229
        '
        Me.TextBox229.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox229.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox229.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox229.Location = New System.Drawing.Point(250, 250)
        Me.TextBox229.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox229.Name = "TextBox229"
        Me.TextBox229.ReadOnly = True
        Me.TextBox229.Size = New System.Drawing.Size(79, 22)
        Me.TextBox229.TabIndex = 102
        Me.TextBox229.Text = "0.017"
        Me.TextBox229.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox144
        '
        Me.TextBox144.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox144.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox144.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox144.Location = New System.Drawing.Point(584, 272)
        Me.TextBox144.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox144.Name = "TextBox144"
        Me.TextBox144.ReadOnly = True
        Me.TextBox144.Size = New System.Drawing.Size(79, 22)
        Me.TextBox144.TabIndex = 82
        Me.TextBox144.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox231
        '
        Me.TextBox231.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox231.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox231.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox231.Location = New System.Drawing.Point(328, 228)
        Me.TextBox231.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox231.Name = "TextBox231"
        Me.TextBox231.ReadOnly = True
        Me.TextBox231.Size = New System.Drawing.Size(54, 22)
        Me.TextBox231.TabIndex = 101
        Me.TextBox231.Text = "-"
        Me.TextBox231.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox235
        '
        Me.TextBox235.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox235.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox235.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox235.Location = New System.Drawing.Point(378, 228)
        Me.TextBox235.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox235.Name = "TextBox235"
        Me.TextBox235.ReadOnly = True
        Me.TextBox235.Size = New System.Drawing.Size(79, 22)
        Me.TextBox235.TabIndex = 100
        Me.TextBox235.Text = "0.013"
        Me.TextBox235.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox146
        '
        Me.TextBox146.BackColor = System.Drawing.Color.LawnGreen
        Me.TextBox146.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox146.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox146.Location = New System.Drawing.Point(109, 102)
        Me.TextBox146.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox146.Name = "TextBox146"
        Me.TextBox146.ReadOnly = True
        Me.TextBox146.Size = New System.Drawing.Size(52, 19)
        Me.TextBox146.TabIndex = 59
        Me.TextBox146.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox239
        '
        Me.TextBox239.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox239.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox239.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox239.Location = New System.Drawing.Point(250, 228)
        Me.TextBox239.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox239.Name = "TextBox239"
        Me.TextBox239.ReadOnly = True
        Me.TextBox239.Size = New System.Drawing.Size(79, 22)
        Me.TextBox239.TabIndex = 99
        Me.TextBox239.Text = "0.011"
        Me.TextBox239.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox148
        '
        Me.TextBox148.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox148.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox148.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox148.Location = New System.Drawing.Point(456, 272)
        Me.TextBox148.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox148.Name = "TextBox148"
        Me.TextBox148.ReadOnly = True
        Me.TextBox148.Size = New System.Drawing.Size(79, 22)
        Me.TextBox148.TabIndex = 81
        Me.TextBox148.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox257
        '
        Me.TextBox257.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox257.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox257.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox257.Location = New System.Drawing.Point(328, 206)
        Me.TextBox257.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox257.Name = "TextBox257"
        Me.TextBox257.ReadOnly = True
        Me.TextBox257.Size = New System.Drawing.Size(54, 22)
        Me.TextBox257.TabIndex = 98
        Me.TextBox257.Text = "-"
        Me.TextBox257.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox149
        '
        Me.TextBox149.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox149.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox149.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox149.Location = New System.Drawing.Point(456, 206)
        Me.TextBox149.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox149.Name = "TextBox149"
        Me.TextBox149.ReadOnly = True
        Me.TextBox149.Size = New System.Drawing.Size(79, 22)
        Me.TextBox149.TabIndex = 72
        Me.TextBox149.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox259
        '
        Me.TextBox259.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox259.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox259.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox259.Location = New System.Drawing.Point(378, 206)
        Me.TextBox259.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox259.Name = "TextBox259"
        Me.TextBox259.ReadOnly = True
        Me.TextBox259.Size = New System.Drawing.Size(79, 22)
        Me.TextBox259.TabIndex = 97
        Me.TextBox259.Text = "0.006"
        Me.TextBox259.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox150
        '
        Me.TextBox150.BackColor = System.Drawing.Color.LawnGreen
        Me.TextBox150.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox150.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox150.Location = New System.Drawing.Point(52, 102)
        Me.TextBox150.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox150.Name = "TextBox150"
        Me.TextBox150.ReadOnly = True
        Me.TextBox150.Size = New System.Drawing.Size(62, 19)
        Me.TextBox150.TabIndex = 60
        Me.TextBox150.Text = "RPM = "
        Me.TextBox150.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox263
        '
        Me.TextBox263.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox263.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox263.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox263.Location = New System.Drawing.Point(250, 206)
        Me.TextBox263.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox263.Name = "TextBox263"
        Me.TextBox263.ReadOnly = True
        Me.TextBox263.Size = New System.Drawing.Size(79, 22)
        Me.TextBox263.TabIndex = 96
        Me.TextBox263.Text = "0.004"
        Me.TextBox263.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox152
        '
        Me.TextBox152.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox152.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox152.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox152.Location = New System.Drawing.Point(535, 250)
        Me.TextBox152.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox152.Name = "TextBox152"
        Me.TextBox152.ReadOnly = True
        Me.TextBox152.Size = New System.Drawing.Size(52, 22)
        Me.TextBox152.TabIndex = 80
        Me.TextBox152.Text = "-"
        Me.TextBox152.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox153
        '
        Me.TextBox153.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox153.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox153.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox153.Location = New System.Drawing.Point(584, 206)
        Me.TextBox153.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox153.Name = "TextBox153"
        Me.TextBox153.ReadOnly = True
        Me.TextBox153.Size = New System.Drawing.Size(79, 22)
        Me.TextBox153.TabIndex = 73
        Me.TextBox153.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox154
        '
        Me.TextBox154.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox154.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox154.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox154.ForeColor = System.Drawing.Color.Gainsboro
        Me.TextBox154.Location = New System.Drawing.Point(52, 133)
        Me.TextBox154.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox154.Multiline = True
        Me.TextBox154.Name = "TextBox154"
        Me.TextBox154.ReadOnly = True
        Me.TextBox154.Size = New System.Drawing.Size(200, 73)
        Me.TextBox154.TabIndex = 61
        Me.TextBox154.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tool Diameter"
        '
        'TextBox156
        '
        Me.TextBox156.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox156.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox156.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox156.Location = New System.Drawing.Point(584, 250)
        Me.TextBox156.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox156.Name = "TextBox156"
        Me.TextBox156.ReadOnly = True
        Me.TextBox156.Size = New System.Drawing.Size(79, 22)
        Me.TextBox156.TabIndex = 79
        Me.TextBox156.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox158
        '
        Me.TextBox158.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox158.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox158.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox158.ForeColor = System.Drawing.Color.Gainsboro
        Me.TextBox158.Location = New System.Drawing.Point(456, 133)
        Me.TextBox158.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox158.Multiline = True
        Me.TextBox158.Name = "TextBox158"
        Me.TextBox158.ReadOnly = True
        Me.TextBox158.Size = New System.Drawing.Size(207, 73)
        Me.TextBox158.TabIndex = 63
        Me.TextBox158.Text = "   Feed Rate" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  Inch/Min. Range" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Low                  High"
        Me.TextBox158.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox159
        '
        Me.TextBox159.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox159.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox159.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox159.Location = New System.Drawing.Point(52, 272)
        Me.TextBox159.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox159.Name = "TextBox159"
        Me.TextBox159.ReadOnly = True
        Me.TextBox159.Size = New System.Drawing.Size(200, 22)
        Me.TextBox159.TabIndex = 67
        Me.TextBox159.Text = "1/2"" and larger"
        '
        'TextBox160
        '
        Me.TextBox160.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox160.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox160.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox160.Location = New System.Drawing.Point(456, 250)
        Me.TextBox160.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox160.Name = "TextBox160"
        Me.TextBox160.ReadOnly = True
        Me.TextBox160.Size = New System.Drawing.Size(79, 22)
        Me.TextBox160.TabIndex = 78
        Me.TextBox160.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox161
        '
        Me.TextBox161.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox161.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox161.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox161.Location = New System.Drawing.Point(456, 228)
        Me.TextBox161.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox161.Name = "TextBox161"
        Me.TextBox161.ReadOnly = True
        Me.TextBox161.Size = New System.Drawing.Size(79, 22)
        Me.TextBox161.TabIndex = 75
        Me.TextBox161.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox162
        '
        Me.TextBox162.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox162.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox162.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox162.Location = New System.Drawing.Point(52, 206)
        Me.TextBox162.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox162.Name = "TextBox162"
        Me.TextBox162.ReadOnly = True
        Me.TextBox162.Size = New System.Drawing.Size(200, 22)
        Me.TextBox162.TabIndex = 64
        Me.TextBox162.Text = "1/8"""
        '
        'TextBox163
        '
        Me.TextBox163.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox163.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox163.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox163.Location = New System.Drawing.Point(52, 250)
        Me.TextBox163.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox163.Name = "TextBox163"
        Me.TextBox163.ReadOnly = True
        Me.TextBox163.Size = New System.Drawing.Size(200, 22)
        Me.TextBox163.TabIndex = 66
        Me.TextBox163.Text = "3/8"""
        '
        'TextBox164
        '
        Me.TextBox164.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox164.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox164.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox164.Location = New System.Drawing.Point(535, 228)
        Me.TextBox164.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox164.Name = "TextBox164"
        Me.TextBox164.ReadOnly = True
        Me.TextBox164.Size = New System.Drawing.Size(52, 22)
        Me.TextBox164.TabIndex = 77
        Me.TextBox164.Text = "-"
        Me.TextBox164.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox165
        '
        Me.TextBox165.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox165.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox165.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox165.Location = New System.Drawing.Point(584, 228)
        Me.TextBox165.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox165.Name = "TextBox165"
        Me.TextBox165.ReadOnly = True
        Me.TextBox165.Size = New System.Drawing.Size(79, 22)
        Me.TextBox165.TabIndex = 76
        Me.TextBox165.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox166
        '
        Me.TextBox166.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox166.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox166.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox166.Location = New System.Drawing.Point(52, 228)
        Me.TextBox166.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox166.Name = "TextBox166"
        Me.TextBox166.ReadOnly = True
        Me.TextBox166.Size = New System.Drawing.Size(200, 22)
        Me.TextBox166.TabIndex = 65
        Me.TextBox166.Text = "1/4"""
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.TextBox185)
        Me.GroupBox7.Controls.Add(Me.TextBox267)
        Me.GroupBox7.Controls.Add(Me.TextBox167)
        Me.GroupBox7.Controls.Add(Me.TextBox285)
        Me.GroupBox7.Controls.Add(Me.TextBox168)
        Me.GroupBox7.Controls.Add(Me.TextBox287)
        Me.GroupBox7.Controls.Add(Me.TextBox169)
        Me.GroupBox7.Controls.Add(Me.TextBox291)
        Me.GroupBox7.Controls.Add(Me.TextBox295)
        Me.GroupBox7.Controls.Add(Me.TextBox171)
        Me.GroupBox7.Controls.Add(Me.TextBox313)
        Me.GroupBox7.Controls.Add(Me.TextBox172)
        Me.GroupBox7.Controls.Add(Me.TextBox315)
        Me.GroupBox7.Controls.Add(Me.TextBox319)
        Me.GroupBox7.Controls.Add(Me.TextBox174)
        Me.GroupBox7.Controls.Add(Me.TextBox323)
        Me.GroupBox7.Controls.Add(Me.TextBox176)
        Me.GroupBox7.Controls.Add(Me.TextBox341)
        Me.GroupBox7.Controls.Add(Me.TextBox177)
        Me.GroupBox7.Controls.Add(Me.TextBox343)
        Me.GroupBox7.Controls.Add(Me.TextBox178)
        Me.GroupBox7.Controls.Add(Me.TextBox347)
        Me.GroupBox7.Controls.Add(Me.TextBox180)
        Me.GroupBox7.Controls.Add(Me.TextBox181)
        Me.GroupBox7.Controls.Add(Me.TextBox182)
        Me.GroupBox7.Controls.Add(Me.TextBox184)
        Me.GroupBox7.Controls.Add(Me.TextBox186)
        Me.GroupBox7.Controls.Add(Me.TextBox187)
        Me.GroupBox7.Controls.Add(Me.TextBox188)
        Me.GroupBox7.Controls.Add(Me.TextBox189)
        Me.GroupBox7.Controls.Add(Me.TextBox190)
        Me.GroupBox7.Controls.Add(Me.TextBox191)
        Me.GroupBox7.Controls.Add(Me.TextBox192)
    End Sub
End Class
