Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        '
        'TextBox929
        '
        Me.TextBox929.TabIndex = 261
        Me.TextBox929.Text = "0.010"
        Me.TextBox929.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox930
        '
        Me.TextBox930.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox930.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox930.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox930.Location = New System.Drawing.Point(328, 250)
        Me.TextBox930.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox930.Name = "TextBox930"
        Me.TextBox930.ReadOnly = True
        Me.TextBox930.Size = New System.Drawing.Size(54, 22)
        Me.TextBox930.TabIndex = 260
        Me.TextBox930.Text = "-"
        Me.TextBox930.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox931
        '
        Me.TextBox931.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox931.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox931.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox931.Location = New System.Drawing.Point(378, 250)
        Me.TextBox931.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox931.Name = "TextBox931"
        Me.TextBox931.ReadOnly = True
        Me.TextBox931.Size = New System.Drawing.Size(79, 22)
        Me.TextBox931.TabIndex = 259
        Me.TextBox931.Text = "0.010"
        Me.TextBox931.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox932
        '
        Me.TextBox932.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox932.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox932.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox932.Location = New System.Drawing.Point(250, 250)
        Me.TextBox932.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox932.Name = "TextBox932"
        Me.TextBox932.ReadOnly = True
        Me.TextBox932.Size = New System.Drawing.Size(79, 22)
        Me.TextBox932.TabIndex = 258
        Me.TextBox932.Text = "0.008"
        Me.TextBox932.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox933
        '
        Me.TextBox933.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox933.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox933.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox933.Location = New System.Drawing.Point(328, 228)
        Me.TextBox933.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox933.Name = "TextBox933"
        Me.TextBox933.ReadOnly = True
        Me.TextBox933.Size = New System.Drawing.Size(54, 22)
        Me.TextBox933.TabIndex = 257
        Me.TextBox933.Text = "-"
        Me.TextBox933.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox934
        '
        Me.TextBox934.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox934.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox934.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox934.Location = New System.Drawing.Point(378, 228)
        Me.TextBox934.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox934.Name = "TextBox934"
        Me.TextBox934.ReadOnly = True
        Me.TextBox934.Size = New System.Drawing.Size(79, 22)
        Me.TextBox934.TabIndex = 256
        Me.TextBox934.Text = "0.009"
        Me.TextBox934.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox935
        '
        Me.TextBox935.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox935.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox935.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox935.Location = New System.Drawing.Point(250, 228)
        Me.TextBox935.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox935.Name = "TextBox935"
        Me.TextBox935.ReadOnly = True
        Me.TextBox935.Size = New System.Drawing.Size(79, 22)
        Me.TextBox935.TabIndex = 255
        Me.TextBox935.Text = "0.006"
        Me.TextBox935.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox936
        '
        Me.TextBox936.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox936.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox936.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox936.Location = New System.Drawing.Point(328, 206)
        Me.TextBox936.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox936.Name = "TextBox936"
        Me.TextBox936.ReadOnly = True
        Me.TextBox936.Size = New System.Drawing.Size(54, 22)
        Me.TextBox936.TabIndex = 254
        Me.TextBox936.Text = "-"
        Me.TextBox936.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox937
        '
        Me.TextBox937.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox937.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox937.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox937.Location = New System.Drawing.Point(378, 206)
        Me.TextBox937.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox937.Name = "TextBox937"
        Me.TextBox937.ReadOnly = True
        Me.TextBox937.Size = New System.Drawing.Size(79, 22)
        Me.TextBox937.TabIndex = 253
        Me.TextBox937.Text = "0.004"
        Me.TextBox937.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox938
        '
        Me.TextBox938.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox938.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox938.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox938.Location = New System.Drawing.Point(250, 206)
        Me.TextBox938.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox938.Name = "TextBox938"
        Me.TextBox938.ReadOnly = True
        Me.TextBox938.Size = New System.Drawing.Size(79, 22)
        Me.TextBox938.TabIndex = 252
        Me.TextBox938.Text = "0.002"
        Me.TextBox938.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox503
        '
        Me.TextBox503.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox503.Location = New System.Drawing.Point(299, 60)
        Me.TextBox503.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox503.Name = "TextBox503"
        Me.TextBox503.ReadOnly = True
        Me.TextBox503.Size = New System.Drawing.Size(118, 26)
        Me.TextBox503.TabIndex = 58
        Me.TextBox503.Text = "Three Flute"
        Me.TextBox503.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox504
        '
        Me.TextBox504.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox504.Location = New System.Drawing.Point(260, 23)
        Me.TextBox504.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox504.Name = "TextBox504"
        Me.TextBox504.ReadOnly = True
        Me.TextBox504.Size = New System.Drawing.Size(194, 29)
        Me.TextBox504.TabIndex = 58
        Me.TextBox504.Text = "SOLID SURFACE"
        Me.TextBox504.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox505
        '
        Me.TextBox505.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox505.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox505.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox505.Location = New System.Drawing.Point(535, 272)
        Me.TextBox505.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox505.Name = "TextBox505"
        Me.TextBox505.ReadOnly = True
        Me.TextBox505.Size = New System.Drawing.Size(52, 22)
        Me.TextBox505.TabIndex = 83
        Me.TextBox505.Text = "-"
        Me.TextBox505.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox507
        '
        Me.TextBox507.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox507.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox507.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox507.ForeColor = System.Drawing.Color.Gainsboro
        Me.TextBox507.Location = New System.Drawing.Point(250, 133)
        Me.TextBox507.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox507.Multiline = True
        Me.TextBox507.Name = "TextBox507"
        Me.TextBox507.ReadOnly = True
        Me.TextBox507.Size = New System.Drawing.Size(207, 73)
        Me.TextBox507.TabIndex = 62
        Me.TextBox507.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  Chip Load Range" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Low                  High"
        Me.TextBox507.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox508
        '
        Me.TextBox508.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox508.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox508.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox508.Location = New System.Drawing.Point(584, 272)
        Me.TextBox508.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox508.Name = "TextBox508"
        Me.TextBox508.ReadOnly = True
        Me.TextBox508.Size = New System.Drawing.Size(79, 22)
        Me.TextBox508.TabIndex = 82
        Me.TextBox508.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox510
        '
        Me.TextBox510.BackColor = System.Drawing.Color.LawnGreen
        Me.TextBox510.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox510.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox510.Location = New System.Drawing.Point(138, 102)
        Me.TextBox510.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox510.Name = "TextBox510"
        Me.TextBox510.ReadOnly = True
        Me.TextBox510.Size = New System.Drawing.Size(65, 19)
        Me.TextBox510.TabIndex = 59
        Me.TextBox510.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox512
        '
        Me.TextBox512.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox512.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox512.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox512.Location = New System.Drawing.Point(456, 272)
        Me.TextBox512.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox512.Name = "TextBox512"
        Me.TextBox512.ReadOnly = True
        Me.TextBox512.Size = New System.Drawing.Size(79, 22)
        Me.TextBox512.TabIndex = 81
        Me.TextBox512.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox513
        '
        Me.TextBox513.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox513.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox513.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox513.Location = New System.Drawing.Point(456, 206)
        Me.TextBox513.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox513.Name = "TextBox513"
        Me.TextBox513.ReadOnly = True
        Me.TextBox513.Size = New System.Drawing.Size(79, 22)
        Me.TextBox513.TabIndex = 72
        Me.TextBox513.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox514
        '
        Me.TextBox514.BackColor = System.Drawing.Color.LawnGreen
        Me.TextBox514.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox514.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox514.Location = New System.Drawing.Point(52, 102)
        Me.TextBox514.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox514.Name = "TextBox514"
        Me.TextBox514.ReadOnly = True
        Me.TextBox514.Size = New System.Drawing.Size(89, 19)
        Me.TextBox514.TabIndex = 60
        Me.TextBox514.Text = "RPM = "
        Me.TextBox514.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox516
        '
        Me.TextBox516.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox516.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox516.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox516.Location = New System.Drawing.Point(535, 250)
        Me.TextBox516.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox516.Name = "TextBox516"
        Me.TextBox516.ReadOnly = True
        Me.TextBox516.Size = New System.Drawing.Size(52, 22)
        Me.TextBox516.TabIndex = 80
        Me.TextBox516.Text = "-"
        Me.TextBox516.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox517
        '
        Me.TextBox517.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox517.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox517.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox517.Location = New System.Drawing.Point(584, 206)
        Me.TextBox517.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox517.Name = "TextBox517"
        Me.TextBox517.ReadOnly = True
        Me.TextBox517.Size = New System.Drawing.Size(79, 22)
        Me.TextBox517.TabIndex = 73
        Me.TextBox517.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox518
        '
        Me.TextBox518.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox518.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox518.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox518.ForeColor = System.Drawing.Color.Gainsboro
        Me.TextBox518.Location = New System.Drawing.Point(52, 133)
        Me.TextBox518.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox518.Multiline = True
        Me.TextBox518.Name = "TextBox518"
        Me.TextBox518.ReadOnly = True
        Me.TextBox518.Size = New System.Drawing.Size(200, 73)
        Me.TextBox518.TabIndex = 61
        Me.TextBox518.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tool Diameter"
        '
        'TextBox520
        '
        Me.TextBox520.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox520.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox520.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox520.Location = New System.Drawing.Point(584, 250)
        Me.TextBox520.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox520.Name = "TextBox520"
        Me.TextBox520.ReadOnly = True
        Me.TextBox520.Size = New System.Drawing.Size(79, 22)
        Me.TextBox520.TabIndex = 79
        Me.TextBox520.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox522
        '
        Me.TextBox522.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox522.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox522.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox522.ForeColor = System.Drawing.Color.Gainsboro
        Me.TextBox522.Location = New System.Drawing.Point(456, 133)
        Me.TextBox522.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox522.Multiline = True
        Me.TextBox522.Name = "TextBox522"
        Me.TextBox522.ReadOnly = True
        Me.TextBox522.Size = New System.Drawing.Size(207, 73)
        Me.TextBox522.TabIndex = 63
        Me.TextBox522.Text = "   Feed Rate" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  Inch/Min. Range" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Low                  High"
        Me.TextBox522.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox523
        '
        Me.TextBox523.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox523.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox523.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox523.Location = New System.Drawing.Point(52, 272)
        Me.TextBox523.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox523.Name = "TextBox523"
        Me.TextBox523.ReadOnly = True
        Me.TextBox523.Size = New System.Drawing.Size(200, 22)
        Me.TextBox523.TabIndex = 67
        Me.TextBox523.Text = "1/2"" and up"
        '
        'TextBox524
        '
        Me.TextBox524.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox524.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox524.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox524.Location = New System.Drawing.Point(456, 250)
        Me.TextBox524.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox524.Name = "TextBox524"
        Me.TextBox524.ReadOnly = True
        Me.TextBox524.Size = New System.Drawing.Size(79, 22)
        Me.TextBox524.TabIndex = 78
        Me.TextBox524.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox525
        '
        Me.TextBox525.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox525.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox525.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox525.Location = New System.Drawing.Point(456, 228)
        Me.TextBox525.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox525.Name = "TextBox525"
        Me.TextBox525.ReadOnly = True
        Me.TextBox525.Size = New System.Drawing.Size(79, 22)
        Me.TextBox525.TabIndex = 75
        Me.TextBox525.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox526
        '
        Me.TextBox526.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox526.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox526.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox526.Location = New System.Drawing.Point(52, 206)
        Me.TextBox526.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox526.Name = "TextBox526"
        Me.TextBox526.ReadOnly = True
        Me.TextBox526.Size = New System.Drawing.Size(200, 22)
        Me.TextBox526.TabIndex = 64
        Me.TextBox526.Text = "1/8"""
        '
        'TextBox527
        '
        Me.TextBox527.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox527.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox527.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox527.Location = New System.Drawing.Point(52, 250)
        Me.TextBox527.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox527.Name = "TextBox527"
        Me.TextBox527.ReadOnly = True
        Me.TextBox527.Size = New System.Drawing.Size(200, 22)
        Me.TextBox527.TabIndex = 66
        Me.TextBox527.Text = "3/8"""
        '
        'TextBox528
        '
        Me.TextBox528.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox528.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox528.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox528.Location = New System.Drawing.Point(535, 228)
        Me.TextBox528.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox528.Name = "TextBox528"
        Me.TextBox528.ReadOnly = True
        Me.TextBox528.Size = New System.Drawing.Size(52, 22)
        Me.TextBox528.TabIndex = 77
        Me.TextBox528.Text = "-"
        Me.TextBox528.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox529
        '
        Me.TextBox529.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox529.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox529.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox529.Location = New System.Drawing.Point(584, 228)
        Me.TextBox529.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox529.Name = "TextBox529"
        Me.TextBox529.ReadOnly = True
        Me.TextBox529.Size = New System.Drawing.Size(79, 22)
        Me.TextBox529.TabIndex = 76
        Me.TextBox529.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox530
        '
        Me.TextBox530.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox530.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox530.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox530.Location = New System.Drawing.Point(52, 228)
        Me.TextBox530.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox530.Name = "TextBox530"
        Me.TextBox530.ReadOnly = True
        Me.TextBox530.Size = New System.Drawing.Size(200, 22)
        Me.TextBox530.TabIndex = 65
        Me.TextBox530.Text = "1/4"""
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.TextBox549)
        Me.GroupBox20.Controls.Add(Me.TextBox939)
        Me.GroupBox20.Controls.Add(Me.TextBox940)
        Me.GroupBox20.Controls.Add(Me.TextBox941)
        Me.GroupBox20.Controls.Add(Me.TextBox942)
        Me.GroupBox20.Controls.Add(Me.TextBox943)
        Me.GroupBox20.Controls.Add(Me.TextBox944)
        Me.GroupBox20.Controls.Add(Me.TextBox945)
        Me.GroupBox20.Controls.Add(Me.TextBox946)
        Me.GroupBox20.Controls.Add(Me.TextBox947)
        Me.GroupBox20.Controls.Add(Me.TextBox948)
        Me.GroupBox20.Controls.Add(Me.TextBox949)
        Me.GroupBox20.Controls.Add(Me.TextBox950)
        Me.GroupBox20.Controls.Add(Me.TextBox531)
        Me.GroupBox20.Controls.Add(Me.TextBox532)
        Me.GroupBox20.Controls.Add(Me.TextBox533)
        Me.GroupBox20.Controls.Add(Me.TextBox535)
        Me.GroupBox20.Controls.Add(Me.TextBox536)
        Me.GroupBox20.Controls.Add(Me.TextBox538)
        Me.GroupBox20.Controls.Add(Me.TextBox540)
        Me.GroupBox20.Controls.Add(Me.TextBox541)
        Me.GroupBox20.Controls.Add(Me.TextBox542)
        Me.GroupBox20.Controls.Add(Me.TextBox544)
        Me.GroupBox20.Controls.Add(Me.TextBox545)
        Me.GroupBox20.Controls.Add(Me.TextBox546)
        Me.GroupBox20.Controls.Add(Me.TextBox548)
        Me.GroupBox20.Controls.Add(Me.TextBox550)
        Me.GroupBox20.Controls.Add(Me.TextBox551)
        Me.GroupBox20.Controls.Add(Me.TextBox552)
        Me.GroupBox20.Controls.Add(Me.TextBox553)
        Me.GroupBox20.Controls.Add(Me.TextBox554)
        Me.GroupBox20.Controls.Add(Me.TextBox555)
        Me.GroupBox20.Controls.Add(Me.TextBox556)
        Me.GroupBox20.Controls.Add(Me.TextBox557)
        Me.GroupBox20.Controls.Add(Me.TextBox558)
        Me.GroupBox20.Location = New System.Drawing.Point(52, 6084)
        Me.GroupBox20.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox20.Size = New System.Drawing.Size(715, 311)
        Me.GroupBox20.TabIndex = 99
        Me.GroupBox20.TabStop = False
        '
        'TextBox549
        '
        Me.TextBox549.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox549.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox549.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox549.Location = New System.Drawing.Point(535, 206)
        Me.TextBox549.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox549.Name = "TextBox549"
        Me.TextBox549.ReadOnly = True
        Me.TextBox549.Size = New System.Drawing.Size(52, 22)
        Me.TextBox549.TabIndex = 74
        Me.TextBox549.Text = "-"
        Me.TextBox549.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox939
        '
        Me.TextBox939.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox939.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox939.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox939.Location = New System.Drawing.Point(327, 272)
        Me.TextBox939.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox939.Name = "TextBox939"
        Me.TextBox939.ReadOnly = True
        Me.TextBox939.Size = New System.Drawing.Size(54, 22)
        Me.TextBox939.TabIndex = 275
        Me.TextBox939.Text = "-"
        Me.TextBox939.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox940
        '
        Me.TextBox940.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox940.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox940.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox940.Location = New System.Drawing.Point(377, 272)
        Me.TextBox940.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox940.Name = "TextBox940"
        Me.TextBox940.ReadOnly = True
        Me.TextBox940.Size = New System.Drawing.Size(79, 22)
        Me.TextBox940.TabIndex = 274
        Me.TextBox940.Text = "0.015"
        Me.TextBox940.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox941
        '
        Me.TextBox941.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox941.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox941.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox941.Location = New System.Drawing.Point(249, 272)
        Me.TextBox941.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox941.Name = "TextBox941"
        Me.TextBox941.ReadOnly = True
        Me.TextBox941.Size = New System.Drawing.Size(79, 22)
        Me.TextBox941.TabIndex = 273
        Me.TextBox941.Text = "0.012"
        Me.TextBox941.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox942
        '
        Me.TextBox942.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox942.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox942.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox942.Location = New System.Drawing.Point(327, 250)
        Me.TextBox942.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox942.Name = "TextBox942"
        Me.TextBox942.ReadOnly = True
        Me.TextBox942.Size = New System.Drawing.Size(54, 22)
        Me.TextBox942.TabIndex = 272
        Me.TextBox942.Text = "-"
        Me.TextBox942.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox943
        '
        Me.TextBox943.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox943.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox943.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox943.Location = New System.Drawing.Point(377, 250)
        Me.TextBox943.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox943.Name = "TextBox943"
        Me.TextBox943.ReadOnly = True
        Me.TextBox943.Size = New System.Drawing.Size(79, 22)
        Me.TextBox943.TabIndex = 271
        Me.TextBox943.Text = "0.012"
        Me.TextBox943.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox944
        '
        Me.TextBox944.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox944.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox944.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox944.Location = New System.Drawing.Point(249, 250)
        Me.TextBox944.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox944.Name = "TextBox944"
        Me.TextBox944.ReadOnly = True
        Me.TextBox944.Size = New System.Drawing.Size(79, 22)
        Me.TextBox944.TabIndex = 270
        Me.TextBox944.Text = "0.010"
        Me.TextBox944.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox945
        '
        Me.TextBox945.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox945.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox945.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox945.Location = New System.Drawing.Point(327, 228)
        Me.TextBox945.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox945.Name = "TextBox945"
        Me.TextBox945.ReadOnly = True
        Me.TextBox945.Size = New System.Drawing.Size(54, 22)
        Me.TextBox945.TabIndex = 269
        Me.TextBox945.Text = "-"
        Me.TextBox945.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox946
        '
        Me.TextBox946.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox946.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox946.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox946.Location = New System.Drawing.Point(377, 228)
        Me.TextBox946.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox946.Name = "TextBox946"
        Me.TextBox946.ReadOnly = True
        Me.TextBox946.Size = New System.Drawing.Size(79, 22)
        Me.TextBox946.TabIndex = 268
        Me.TextBox946.Text = "0.010"
        Me.TextBox946.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox947
        '
        Me.TextBox947.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox947.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox947.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox947.Location = New System.Drawing.Point(249, 228)
        Me.TextBox947.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox947.Name = "TextBox947"
        Me.TextBox947.ReadOnly = True
        Me.TextBox947.Size = New System.Drawing.Size(79, 22)
        Me.TextBox947.TabIndex = 267
        Me.TextBox947.Text = "0.008"
        Me.TextBox947.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox948
        '
        Me.TextBox948.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox948.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox948.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox948.Location = New System.Drawing.Point(327, 206)
        Me.TextBox948.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox948.Name = "TextBox948"
        Me.TextBox948.ReadOnly = True
        Me.TextBox948.Size = New System.Drawing.Size(54, 22)
        Me.TextBox948.TabIndex = 266
        Me.TextBox948.Text = "-"
        Me.TextBox948.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox949
        '
        Me.TextBox949.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox949.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox949.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox949.Location = New System.Drawing.Point(377, 206)
        Me.TextBox949.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox949.Name = "TextBox949"
        Me.TextBox949.ReadOnly = True
        Me.TextBox949.Size = New System.Drawing.Size(79, 22)
        Me.TextBox949.TabIndex = 265
        Me.TextBox949.Text = "0.005"
        Me.TextBox949.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox950
        '
        Me.TextBox950.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox950.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox950.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox950.Location = New System.Drawing.Point(249, 206)
        Me.TextBox950.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox950.Name = "TextBox950"
        Me.TextBox950.ReadOnly = True
        Me.TextBox950.Size = New System.Drawing.Size(79, 22)
        Me.TextBox950.TabIndex = 264
        Me.TextBox950.Text = "0.003"
        Me.TextBox950.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox531
        '
        Me.TextBox531.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox531.Location = New System.Drawing.Point(299, 60)
        Me.TextBox531.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox531.Name = "TextBox531"
        Me.TextBox531.ReadOnly = True
        Me.TextBox531.Size = New System.Drawing.Size(118, 26)
        Me.TextBox531.TabIndex = 58
        Me.TextBox531.Text = "Single Flute"
        Me.TextBox531.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox532
        '
        Me.TextBox532.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox532.Location = New System.Drawing.Point(293, 23)
        Me.TextBox532.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox532.Name = "TextBox532"
        Me.TextBox532.ReadOnly = True
        Me.TextBox532.Size = New System.Drawing.Size(128, 29)
        Me.TextBox532.TabIndex = 58
        Me.TextBox532.Text = "ACRYLIC"
        Me.TextBox532.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox533
        '
        Me.TextBox533.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox533.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox533.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox533.Location = New System.Drawing.Point(535, 272)
        Me.TextBox533.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox533.Name = "TextBox533"
        Me.TextBox533.ReadOnly = True
        Me.TextBox533.Size = New System.Drawing.Size(52, 22)
        Me.TextBox533.TabIndex = 83
        Me.TextBox533.Text = "-"
        Me.TextBox533.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox535
        '
        Me.TextBox535.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox535.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox535.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox535.ForeColor = System.Drawing.Color.Gainsboro
        Me.TextBox535.Location = New System.Drawing.Point(250, 133)
        Me.TextBox535.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox535.Multiline = True
        Me.TextBox535.Name = "TextBox535"
        Me.TextBox535.ReadOnly = True
        Me.TextBox535.Size = New System.Drawing.Size(207, 73)
        Me.TextBox535.TabIndex = 62
        Me.TextBox535.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  Chip Load Range" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Low                  High"
        Me.TextBox535.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox536
        '
        Me.TextBox536.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox536.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox536.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox536.Location = New System.Drawing.Point(584, 272)
        Me.TextBox536.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox536.Name = "TextBox536"
        Me.TextBox536.ReadOnly = True
        Me.TextBox536.Size = New System.Drawing.Size(79, 22)
        Me.TextBox536.TabIndex = 82
        Me.TextBox536.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox538
        '
        Me.TextBox538.BackColor = System.Drawing.Color.LawnGreen
        Me.TextBox538.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox538.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox538.Location = New System.Drawing.Point(138, 102)
        Me.TextBox538.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox538.Name = "TextBox538"
        Me.TextBox538.ReadOnly = True
        Me.TextBox538.Size = New System.Drawing.Size(65, 19)
        Me.TextBox538.TabIndex = 59
        Me.TextBox538.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox540
        '
        Me.TextBox540.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox540.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox540.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox540.Location = New System.Drawing.Point(456, 272)
        Me.TextBox540.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox540.Name = "TextBox540"
        Me.TextBox540.ReadOnly = True
        Me.TextBox540.Size = New System.Drawing.Size(79, 22)
        Me.TextBox540.TabIndex = 81
        Me.TextBox540.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox541
        '
        Me.TextBox541.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox541.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox541.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox541.Location = New System.Drawing.Point(456, 206)
        Me.TextBox541.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox541.Name = "TextBox541"
        Me.TextBox541.ReadOnly = True
        Me.TextBox541.Size = New System.Drawing.Size(79, 22)
        Me.TextBox541.TabIndex = 72
        Me.TextBox541.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox542
        '
        Me.TextBox542.BackColor = System.Drawing.Color.LawnGreen
        Me.TextBox542.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox542.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox542.Location = New System.Drawing.Point(52, 102)
        Me.TextBox542.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox542.Name = "TextBox542"
        Me.TextBox542.ReadOnly = True
        Me.TextBox542.Size = New System.Drawing.Size(89, 19)
        Me.TextBox542.TabIndex = 60
        Me.TextBox542.Text = "RPM = "
        Me.TextBox542.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox544
        '
        Me.TextBox544.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox544.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox544.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox544.Location = New System.Drawing.Point(535, 250)
        Me.TextBox544.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox544.Name = "TextBox544"
        Me.TextBox544.ReadOnly = True
        Me.TextBox544.Size = New System.Drawing.Size(52, 22)
        Me.TextBox544.TabIndex = 80
        Me.TextBox544.Text = "-"
        Me.TextBox544.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox545
        '
        Me.TextBox545.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox545.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox545.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox545.Location = New System.Drawing.Point(584, 206)
        Me.TextBox545.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox545.Name = "TextBox545"
        Me.TextBox545.ReadOnly = True
        Me.TextBox545.Size = New System.Drawing.Size(79, 22)
        Me.TextBox545.TabIndex = 73
        Me.TextBox545.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox546
        '
        Me.TextBox546.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox546.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox546.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox546.ForeColor = System.Drawing.Color.Gainsboro
        Me.TextBox546.Location = New System.Drawing.Point(52, 133)
        Me.TextBox546.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox546.Multiline = True
        Me.TextBox546.Name = "TextBox546"
        Me.TextBox546.ReadOnly = True
        Me.TextBox546.Size = New System.Drawing.Size(200, 73)
        Me.TextBox546.TabIndex = 61
        Me.TextBox546.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tool Diameter"
        '
        'TextBox548
        '
        Me.TextBox548.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox548.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox548.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox548.Location = New System.Drawing.Point(584, 250)
        Me.TextBox548.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox548.Name = "TextBox548"
        Me.TextBox548.ReadOnly = True
        Me.TextBox548.Size = New System.Drawing.Size(79, 22)
        Me.TextBox548.TabIndex = 79
        Me.TextBox548.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox550
        '
        Me.TextBox550.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox550.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox550.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox550.ForeColor = System.Drawing.Color.Gainsboro
        Me.TextBox550.Location = New System.Drawing.Point(456, 133)
        Me.TextBox550.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox550.Multiline = True
        Me.TextBox550.Name = "TextBox550"
        Me.TextBox550.ReadOnly = True
        Me.TextBox550.Size = New System.Drawing.Size(207, 73)
        Me.TextBox550.TabIndex = 63
        Me.TextBox550.Text = "   Feed Rate" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  Inch/Min. Range" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Low                  High"
        Me.TextBox550.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox551
        '
        Me.TextBox551.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox551.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox551.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox551.Location = New System.Drawing.Point(52, 272)
        Me.TextBox551.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox551.Name = "TextBox551"
        Me.TextBox551.ReadOnly = True
        Me.TextBox551.Size = New System.Drawing.Size(200, 22)
        Me.TextBox551.TabIndex = 67
        Me.TextBox551.Text = "1/2"" and up"
        '
        'TextBox552
        '
        Me.TextBox552.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox552.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox552.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox552.Location = New System.Drawing.Point(456, 250)
        Me.TextBox552.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox552.Name = "TextBox552"
        Me.TextBox552.ReadOnly = True
        Me.TextBox552.Size = New System.Drawing.Size(79, 22)
        Me.TextBox552.TabIndex = 78
        Me.TextBox552.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox553
        '
        Me.TextBox553.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox553.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox553.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox553.Location = New System.Drawing.Point(456, 228)
        Me.TextBox553.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox553.Name = "TextBox553"
        Me.TextBox553.ReadOnly = True
        Me.TextBox553.Size = New System.Drawing.Size(79, 22)
        Me.TextBox553.TabIndex = 75
        Me.TextBox553.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox554
        '
        Me.TextBox554.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox554.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox554.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox554.Location = New System.Drawing.Point(52, 206)
        Me.TextBox554.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox554.Name = "TextBox554"
        Me.TextBox554.ReadOnly = True
        Me.TextBox554.Size = New System.Drawing.Size(200, 22)
        Me.TextBox554.TabIndex = 64
        Me.TextBox554.Text = "1/8"""
        '
        'TextBox555
        '
        Me.TextBox555.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox555.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox555.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox555.Location = New System.Drawing.Point(52, 250)
        Me.TextBox555.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox555.Name = "TextBox555"
        Me.TextBox555.ReadOnly = True
        Me.TextBox555.Size = New System.Drawing.Size(200, 22)
        Me.TextBox555.TabIndex = 66
        Me.TextBox555.Text = "3/8"""
        '
        'TextBox556
        '
        Me.TextBox556.BackColor = System.Drawing.Color.BurlyWood
    End Sub

End Class
