Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart19()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        '
        'TextBox1077
        '
        Me.TextBox1077.Location = New System.Drawing.Point(329, 228)
        Me.TextBox1077.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1077.Name = "TextBox1077"
        Me.TextBox1077.ReadOnly = True
        Me.TextBox1077.Size = New System.Drawing.Size(54, 22)
        Me.TextBox1077.TabIndex = 401
        Me.TextBox1077.Text = "-"
        Me.TextBox1077.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1078
        '
        Me.TextBox1078.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox1078.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1078.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1078.Location = New System.Drawing.Point(379, 228)
        Me.TextBox1078.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1078.Name = "TextBox1078"
        Me.TextBox1078.ReadOnly = True
        Me.TextBox1078.Size = New System.Drawing.Size(79, 22)
        Me.TextBox1078.TabIndex = 400
        Me.TextBox1078.Text = "0.012"
        Me.TextBox1078.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1079
        '
        Me.TextBox1079.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox1079.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1079.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1079.Location = New System.Drawing.Point(251, 228)
        Me.TextBox1079.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1079.Name = "TextBox1079"
        Me.TextBox1079.ReadOnly = True
        Me.TextBox1079.Size = New System.Drawing.Size(79, 22)
        Me.TextBox1079.TabIndex = 399
        Me.TextBox1079.Text = "0.011"
        Me.TextBox1079.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1080
        '
        Me.TextBox1080.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox1080.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1080.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1080.Location = New System.Drawing.Point(329, 206)
        Me.TextBox1080.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1080.Name = "TextBox1080"
        Me.TextBox1080.ReadOnly = True
        Me.TextBox1080.Size = New System.Drawing.Size(54, 22)
        Me.TextBox1080.TabIndex = 398
        Me.TextBox1080.Text = "-"
        Me.TextBox1080.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1081
        '
        Me.TextBox1081.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox1081.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1081.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1081.Location = New System.Drawing.Point(379, 206)
        Me.TextBox1081.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1081.Name = "TextBox1081"
        Me.TextBox1081.ReadOnly = True
        Me.TextBox1081.Size = New System.Drawing.Size(79, 22)
        Me.TextBox1081.TabIndex = 397
        Me.TextBox1081.Text = "0.005"
        Me.TextBox1081.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1082
        '
        Me.TextBox1082.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox1082.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1082.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1082.Location = New System.Drawing.Point(251, 206)
        Me.TextBox1082.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1082.Name = "TextBox1082"
        Me.TextBox1082.ReadOnly = True
        Me.TextBox1082.Size = New System.Drawing.Size(79, 22)
        Me.TextBox1082.TabIndex = 396
        Me.TextBox1082.Text = "0.004"
        Me.TextBox1082.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox839
        '
        Me.TextBox839.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox839.Location = New System.Drawing.Point(299, 60)
        Me.TextBox839.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox839.Name = "TextBox839"
        Me.TextBox839.ReadOnly = True
        Me.TextBox839.Size = New System.Drawing.Size(118, 26)
        Me.TextBox839.TabIndex = 58
        Me.TextBox839.Text = "Three Flute"
        Me.TextBox839.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox840
        '
        Me.TextBox840.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox840.Location = New System.Drawing.Point(290, 23)
        Me.TextBox840.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox840.Name = "TextBox840"
        Me.TextBox840.ReadOnly = True
        Me.TextBox840.Size = New System.Drawing.Size(133, 29)
        Me.TextBox840.TabIndex = 58
        Me.TextBox840.Text = "PHENOLIC"
        Me.TextBox840.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox841
        '
        Me.TextBox841.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox841.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox841.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox841.Location = New System.Drawing.Point(535, 272)
        Me.TextBox841.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox841.Name = "TextBox841"
        Me.TextBox841.ReadOnly = True
        Me.TextBox841.Size = New System.Drawing.Size(52, 22)
        Me.TextBox841.TabIndex = 83
        Me.TextBox841.Text = "-"
        Me.TextBox841.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox843
        '
        Me.TextBox843.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox843.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox843.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox843.ForeColor = System.Drawing.Color.Gainsboro
        Me.TextBox843.Location = New System.Drawing.Point(250, 133)
        Me.TextBox843.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox843.Multiline = True
        Me.TextBox843.Name = "TextBox843"
        Me.TextBox843.ReadOnly = True
        Me.TextBox843.Size = New System.Drawing.Size(207, 73)
        Me.TextBox843.TabIndex = 62
        Me.TextBox843.Text = vbCrLf & "  Chip Load Range" & vbCrLf & "Low                  High"
        Me.TextBox843.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox844
        '
        Me.TextBox844.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox844.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox844.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox844.Location = New System.Drawing.Point(584, 272)
        Me.TextBox844.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox844.Name = "TextBox844"
        Me.TextBox844.ReadOnly = True
        Me.TextBox844.Size = New System.Drawing.Size(79, 22)
        Me.TextBox844.TabIndex = 82
        Me.TextBox844.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox846
        '
        Me.TextBox846.BackColor = System.Drawing.Color.LawnGreen
        Me.TextBox846.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox846.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox846.Location = New System.Drawing.Point(138, 102)
        Me.TextBox846.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox846.Name = "TextBox846"
        Me.TextBox846.ReadOnly = True
        Me.TextBox846.Size = New System.Drawing.Size(65, 19)
        Me.TextBox846.TabIndex = 59
        Me.TextBox846.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox848
        '
        Me.TextBox848.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox848.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox848.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox848.Location = New System.Drawing.Point(456, 272)
        Me.TextBox848.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox848.Name = "TextBox848"
        Me.TextBox848.ReadOnly = True
        Me.TextBox848.Size = New System.Drawing.Size(79, 22)
        Me.TextBox848.TabIndex = 81
        Me.TextBox848.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox849
        '
        Me.TextBox849.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox849.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox849.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox849.Location = New System.Drawing.Point(456, 206)
        Me.TextBox849.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox849.Name = "TextBox849"
        Me.TextBox849.ReadOnly = True
        Me.TextBox849.Size = New System.Drawing.Size(79, 22)
        Me.TextBox849.TabIndex = 72
        Me.TextBox849.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox850
        '
        Me.TextBox850.BackColor = System.Drawing.Color.LawnGreen
        Me.TextBox850.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox850.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox850.Location = New System.Drawing.Point(52, 102)
        Me.TextBox850.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox850.Name = "TextBox850"
        Me.TextBox850.ReadOnly = True
        Me.TextBox850.Size = New System.Drawing.Size(89, 19)
        Me.TextBox850.TabIndex = 60
        Me.TextBox850.Text = "RPM = "
        Me.TextBox850.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox852
        '
        Me.TextBox852.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox852.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox852.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox852.Location = New System.Drawing.Point(535, 250)
        Me.TextBox852.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox852.Name = "TextBox852"
        Me.TextBox852.ReadOnly = True
        Me.TextBox852.Size = New System.Drawing.Size(52, 22)
        Me.TextBox852.TabIndex = 80
        Me.TextBox852.Text = "-"
        Me.TextBox852.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox853
        '
        Me.TextBox853.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox853.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox853.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox853.Location = New System.Drawing.Point(584, 206)
        Me.TextBox853.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox853.Name = "TextBox853"
        Me.TextBox853.ReadOnly = True
        Me.TextBox853.Size = New System.Drawing.Size(79, 22)
        Me.TextBox853.TabIndex = 73
        Me.TextBox853.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox854
        '
        Me.TextBox854.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox854.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox854.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox854.ForeColor = System.Drawing.Color.Gainsboro
        Me.TextBox854.Location = New System.Drawing.Point(52, 133)
        Me.TextBox854.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox854.Multiline = True
        Me.TextBox854.Name = "TextBox854"
        Me.TextBox854.ReadOnly = True
        Me.TextBox854.Size = New System.Drawing.Size(200, 73)
        Me.TextBox854.TabIndex = 61
        Me.TextBox854.Text = vbCrLf & vbCrLf & "Tool Diameter"
        '
        'TextBox856
        '
        Me.TextBox856.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox856.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox856.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox856.Location = New System.Drawing.Point(584, 250)
        Me.TextBox856.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox856.Name = "TextBox856"
        Me.TextBox856.ReadOnly = True
        Me.TextBox856.Size = New System.Drawing.Size(79, 22)
        Me.TextBox856.TabIndex = 79
        Me.TextBox856.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox858
        '
        Me.TextBox858.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox858.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox858.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox858.ForeColor = System.Drawing.Color.Gainsboro
        Me.TextBox858.Location = New System.Drawing.Point(456, 133)
        Me.TextBox858.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox858.Multiline = True
        Me.TextBox858.Name = "TextBox858"
        Me.TextBox858.ReadOnly = True
        Me.TextBox858.Size = New System.Drawing.Size(207, 73)
        Me.TextBox858.TabIndex = 63
        Me.TextBox858.Text = "   Feed Rate" & vbCrLf & "  Inch/Min. Range" & vbCrLf & "Low                  High"
        Me.TextBox858.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox859
        '
        Me.TextBox859.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox859.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox859.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox859.Location = New System.Drawing.Point(52, 272)
        Me.TextBox859.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox859.Name = "TextBox859"
        Me.TextBox859.ReadOnly = True
        Me.TextBox859.Size = New System.Drawing.Size(200, 22)
        Me.TextBox859.TabIndex = 67
        Me.TextBox859.Text = "1/2"" and up"
        '
        'TextBox860
        '
        Me.TextBox860.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox860.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox860.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox860.Location = New System.Drawing.Point(456, 250)
        Me.TextBox860.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox860.Name = "TextBox860"
        Me.TextBox860.ReadOnly = True
        Me.TextBox860.Size = New System.Drawing.Size(79, 22)
        Me.TextBox860.TabIndex = 78
        Me.TextBox860.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox861
        '
        Me.TextBox861.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox861.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox861.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox861.Location = New System.Drawing.Point(456, 228)
        Me.TextBox861.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox861.Name = "TextBox861"
        Me.TextBox861.ReadOnly = True
        Me.TextBox861.Size = New System.Drawing.Size(79, 22)
        Me.TextBox861.TabIndex = 75
        Me.TextBox861.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox862
        '
        Me.TextBox862.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox862.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox862.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox862.Location = New System.Drawing.Point(52, 206)
        Me.TextBox862.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox862.Name = "TextBox862"
        Me.TextBox862.ReadOnly = True
        Me.TextBox862.Size = New System.Drawing.Size(200, 22)
        Me.TextBox862.TabIndex = 64
        Me.TextBox862.Text = "1/8"""
        '
        'TextBox863
        '
        Me.TextBox863.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox863.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox863.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox863.Location = New System.Drawing.Point(52, 250)
        Me.TextBox863.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox863.Name = "TextBox863"
        Me.TextBox863.ReadOnly = True
        Me.TextBox863.Size = New System.Drawing.Size(200, 22)
        Me.TextBox863.TabIndex = 66
        Me.TextBox863.Text = "3/8"""
        '
        'TextBox864
        '
        Me.TextBox864.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox864.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox864.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox864.Location = New System.Drawing.Point(535, 228)
        Me.TextBox864.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox864.Name = "TextBox864"
        Me.TextBox864.ReadOnly = True
        Me.TextBox864.Size = New System.Drawing.Size(52, 22)
        Me.TextBox864.TabIndex = 77
        Me.TextBox864.Text = "-"
        Me.TextBox864.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox865
        '
        Me.TextBox865.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox865.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox865.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox865.Location = New System.Drawing.Point(584, 228)
        Me.TextBox865.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox865.Name = "TextBox865"
        Me.TextBox865.ReadOnly = True
        Me.TextBox865.Size = New System.Drawing.Size(79, 22)
        Me.TextBox865.TabIndex = 76
        Me.TextBox865.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox866
        '
        Me.TextBox866.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox866.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox866.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox866.Location = New System.Drawing.Point(52, 228)
        Me.TextBox866.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox866.Name = "TextBox866"
        Me.TextBox866.ReadOnly = True
        Me.TextBox866.Size = New System.Drawing.Size(200, 22)
        Me.TextBox866.TabIndex = 65
        Me.TextBox866.Text = "1/4"""
        '
        'TextBox867
        '
        Me.TextBox867.BackColor = System.Drawing.Color.White
        Me.TextBox867.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox867.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox867.Location = New System.Drawing.Point(51, 9944)
        Me.TextBox867.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox867.Name = "TextBox867"
        Me.TextBox867.ReadOnly = True
        Me.TextBox867.Size = New System.Drawing.Size(713, 13)
        Me.TextBox867.TabIndex = 111
        Me.TextBox867.Text = "** Note: The feed rates listed here are intended as a guide line only."
        '
        'TextBox56
        '
        Me.TextBox56.BackColor = System.Drawing.Color.White
        Me.TextBox56.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox56.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox56.Location = New System.Drawing.Point(51, 9962)
        Me.TextBox56.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.ReadOnly = True
        Me.TextBox56.Size = New System.Drawing.Size(713, 13)
        Me.TextBox56.TabIndex = 113
        Me.TextBox56.Text = "US Router Tools nor its vendors are responsible for tool breakage or material los" &
    "s."
        '
        'TextBox57
        '
        Me.TextBox57.BackColor = System.Drawing.Color.White
        Me.TextBox57.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox57.ForeColor = System.Drawing.SystemColors.Window
        Me.TextBox57.Location = New System.Drawing.Point(51, 9986)
        Me.TextBox57.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.ReadOnly = True
        Me.TextBox57.Size = New System.Drawing.Size(712, 15)
        Me.TextBox57.TabIndex = 114
        Me.TextBox57.Text = "end"
        Me.TextBox57.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(390, 331)
        Me.Button1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(281, 31)
        Me.Button1.TabIndex = 115
        Me.Button1.Text = "Calculate Feed Rate"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(251, 21)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(402, 225)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Maroon
        Me.Label4.Location = New System.Drawing.Point(287, 260)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(213, 22)
        Me.Label4.TabIndex = 116
        Me.Label4.Text = "Order your router bits"
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Maroon
        Me.Button2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(506, 255)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(83, 35)
        Me.Button2.TabIndex = 117
        Me.Button2.Text = "HERE"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSize = True
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnableAllowFocusChange
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(843, 799)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TextBox57)
        Me.Controls.Add(Me.TextBox56)
        Me.Controls.Add(Me.TextBox867)
        Me.Controls.Add(Me.GroupBox31)
        Me.Controls.Add(Me.GroupBox30)
        Me.Controls.Add(Me.GroupBox29)
        Me.Controls.Add(Me.GroupBox28)
        Me.Controls.Add(Me.GroupBox27)
        Me.Controls.Add(Me.GroupBox26)
        Me.Controls.Add(Me.GroupBox25)
        Me.Controls.Add(Me.GroupBox24)
        Me.Controls.Add(Me.GroupBox23)
        Me.Controls.Add(Me.GroupBox22)
        Me.Controls.Add(Me.GroupBox21)
        Me.Controls.Add(Me.GroupBox20)
        Me.Controls.Add(Me.GroupBox19)
        Me.Controls.Add(Me.GroupBox18)
        Me.Controls.Add(Me.GroupBox17)
        Me.Controls.Add(Me.GroupBox16)
        Me.Controls.Add(Me.GroupBox15)
        Me.Controls.Add(Me.GroupBox14)
        Me.Controls.Add(Me.GroupBox13)
        Me.Controls.Add(Me.GroupBox12)
        Me.Controls.Add(Me.GroupBox11)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "Form1"
        Me.Padding = New System.Windows.Forms.Padding(6)
        Me.Text = "US Router Tools - Chip Load Caulator"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox24.PerformLayout()
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox25.PerformLayout()
        Me.GroupBox26.ResumeLayout(False)
        Me.GroupBox26.PerformLayout()
        Me.GroupBox27.ResumeLayout(False)
        Me.GroupBox27.PerformLayout()
        Me.GroupBox28.ResumeLayout(False)
        Me.GroupBox28.PerformLayout()
        Me.GroupBox29.ResumeLayout(False)
        Me.GroupBox29.PerformLayout()
        Me.GroupBox30.ResumeLayout(False)
        Me.GroupBox30.PerformLayout()
        Me.GroupBox31.ResumeLayout(False)
        Me.GroupBox31.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
