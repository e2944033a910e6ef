Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'TextBox31
        '
        Me.TextBox31.Location = New System.Drawing.Point(456, 278)
        Me.TextBox31.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.ReadOnly = True
        Me.TextBox31.Size = New System.Drawing.Size(79, 22)
        Me.TextBox31.TabIndex = 55
        Me.TextBox31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox52
        '
        Me.TextBox52.BackColor = System.Drawing.Color.LawnGreen
        Me.TextBox52.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox52.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox52.Location = New System.Drawing.Point(52, 108)
        Me.TextBox52.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.ReadOnly = True
        Me.TextBox52.Size = New System.Drawing.Size(62, 19)
        Me.TextBox52.TabIndex = 34
        Me.TextBox52.Text = "RPM = "
        Me.TextBox52.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox32
        '
        Me.TextBox32.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox32.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox32.Location = New System.Drawing.Point(535, 256)
        Me.TextBox32.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.ReadOnly = True
        Me.TextBox32.Size = New System.Drawing.Size(52, 22)
        Me.TextBox32.TabIndex = 54
        Me.TextBox32.Text = "-"
        Me.TextBox32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox51
        '
        Me.TextBox51.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox51.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox51.ForeColor = System.Drawing.Color.Gainsboro
        Me.TextBox51.Location = New System.Drawing.Point(52, 139)
        Me.TextBox51.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox51.Multiline = True
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.ReadOnly = True
        Me.TextBox51.Size = New System.Drawing.Size(200, 73)
        Me.TextBox51.TabIndex = 35
        Me.TextBox51.Text = vbCrLf & vbCrLf & "Tool Diameter"
        '
        'TextBox33
        '
        Me.TextBox33.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox33.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox33.Location = New System.Drawing.Point(584, 256)
        Me.TextBox33.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.ReadOnly = True
        Me.TextBox33.Size = New System.Drawing.Size(79, 22)
        Me.TextBox33.TabIndex = 53
        Me.TextBox33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox49
        '
        Me.TextBox49.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox49.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox49.ForeColor = System.Drawing.Color.Gainsboro
        Me.TextBox49.Location = New System.Drawing.Point(456, 139)
        Me.TextBox49.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox49.Multiline = True
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.ReadOnly = True
        Me.TextBox49.Size = New System.Drawing.Size(207, 73)
        Me.TextBox49.TabIndex = 37
        Me.TextBox49.Text = "   Feed Rate" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  Inch/Min. Range" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Low     " & _
    "             High"
        Me.TextBox49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox34
        '
        Me.TextBox34.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox34.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox34.Location = New System.Drawing.Point(456, 256)
        Me.TextBox34.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.ReadOnly = True
        Me.TextBox34.Size = New System.Drawing.Size(79, 22)
        Me.TextBox34.TabIndex = 52
        Me.TextBox34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox48
        '
        Me.TextBox48.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox48.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox48.Location = New System.Drawing.Point(52, 212)
        Me.TextBox48.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.ReadOnly = True
        Me.TextBox48.Size = New System.Drawing.Size(200, 22)
        Me.TextBox48.TabIndex = 38
        Me.TextBox48.Text = "1/8"""
        '
        'TextBox35
        '
        Me.TextBox35.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox35.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox35.Location = New System.Drawing.Point(535, 234)
        Me.TextBox35.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.ReadOnly = True
        Me.TextBox35.Size = New System.Drawing.Size(52, 22)
        Me.TextBox35.TabIndex = 51
        Me.TextBox35.Text = "-"
        Me.TextBox35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox47
        '
        Me.TextBox47.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox47.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox47.Location = New System.Drawing.Point(52, 234)
        Me.TextBox47.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.ReadOnly = True
        Me.TextBox47.Size = New System.Drawing.Size(200, 22)
        Me.TextBox47.TabIndex = 39
        Me.TextBox47.Text = "1/4"""
        '
        'TextBox36
        '
        Me.TextBox36.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox36.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox36.Location = New System.Drawing.Point(584, 234)
        Me.TextBox36.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.ReadOnly = True
        Me.TextBox36.Size = New System.Drawing.Size(79, 22)
        Me.TextBox36.TabIndex = 50
        Me.TextBox36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox46
        '
        Me.TextBox46.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox46.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox46.Location = New System.Drawing.Point(52, 256)
        Me.TextBox46.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.ReadOnly = True
        Me.TextBox46.Size = New System.Drawing.Size(200, 22)
        Me.TextBox46.TabIndex = 40
        Me.TextBox46.Text = "3/8"""
        '
        'TextBox37
        '
        Me.TextBox37.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox37.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox37.Location = New System.Drawing.Point(456, 234)
        Me.TextBox37.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.ReadOnly = True
        Me.TextBox37.Size = New System.Drawing.Size(79, 22)
        Me.TextBox37.TabIndex = 49
        Me.TextBox37.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox45
        '
        Me.TextBox45.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox45.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox45.Location = New System.Drawing.Point(52, 278)
        Me.TextBox45.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.ReadOnly = True
        Me.TextBox45.Size = New System.Drawing.Size(200, 22)
        Me.TextBox45.TabIndex = 41
        Me.TextBox45.Text = "1/2"" and larger"
        '
        'TextBox38
        '
        Me.TextBox38.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox38.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox38.Location = New System.Drawing.Point(535, 212)
        Me.TextBox38.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.ReadOnly = True
        Me.TextBox38.Size = New System.Drawing.Size(52, 22)
        Me.TextBox38.TabIndex = 48
        Me.TextBox38.Text = "-"
        Me.TextBox38.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox39
        '
        Me.TextBox39.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox39.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox39.Location = New System.Drawing.Point(584, 212)
        Me.TextBox39.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.ReadOnly = True
        Me.TextBox39.Size = New System.Drawing.Size(79, 22)
        Me.TextBox39.TabIndex = 47
        Me.TextBox39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox40
        '
        Me.TextBox40.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox40.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox40.Location = New System.Drawing.Point(456, 212)
        Me.TextBox40.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.ReadOnly = True
        Me.TextBox40.Size = New System.Drawing.Size(79, 22)
        Me.TextBox40.TabIndex = 46
        Me.TextBox40.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.TextBox104)
        Me.GroupBox4.Controls.Add(Me.TextBox74)
        Me.GroupBox4.Controls.Add(Me.TextBox85)
        Me.GroupBox4.Controls.Add(Me.TextBox75)
        Me.GroupBox4.Controls.Add(Me.TextBox83)
        Me.GroupBox4.Controls.Add(Me.TextBox76)
        Me.GroupBox4.Controls.Add(Me.TextBox86)
        Me.GroupBox4.Controls.Add(Me.TextBox77)
        Me.GroupBox4.Controls.Add(Me.TextBox78)
        Me.GroupBox4.Controls.Add(Me.TextBox87)
        Me.GroupBox4.Controls.Add(Me.TextBox79)
        Me.GroupBox4.Controls.Add(Me.TextBox88)
        Me.GroupBox4.Controls.Add(Me.TextBox80)
        Me.GroupBox4.Controls.Add(Me.TextBox81)
        Me.GroupBox4.Controls.Add(Me.TextBox89)
        Me.GroupBox4.Controls.Add(Me.TextBox82)
        Me.GroupBox4.Controls.Add(Me.TextBox90)
        Me.GroupBox4.Controls.Add(Me.TextBox105)
        Me.GroupBox4.Controls.Add(Me.TextBox108)
        Me.GroupBox4.Controls.Add(Me.TextBox107)
        Me.GroupBox4.Controls.Add(Me.TextBox91)
        Me.GroupBox4.Controls.Add(Me.TextBox109)
        Me.GroupBox4.Controls.Add(Me.TextBox92)
        Me.GroupBox4.Controls.Add(Me.TextBox106)
        Me.GroupBox4.Controls.Add(Me.TextBox93)
        Me.GroupBox4.Controls.Add(Me.TextBox94)
        Me.GroupBox4.Controls.Add(Me.TextBox95)
        Me.GroupBox4.Controls.Add(Me.TextBox103)
        Me.GroupBox4.Controls.Add(Me.TextBox96)
        Me.GroupBox4.Controls.Add(Me.TextBox102)
        Me.GroupBox4.Controls.Add(Me.TextBox97)
        Me.GroupBox4.Controls.Add(Me.TextBox101)
        Me.GroupBox4.Controls.Add(Me.TextBox98)
        Me.GroupBox4.Controls.Add(Me.TextBox100)
        Me.GroupBox4.Controls.Add(Me.TextBox99)
        Me.GroupBox4.Location = New System.Drawing.Point(54, 1018)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox4.Size = New System.Drawing.Size(715, 308)
        Me.GroupBox4.TabIndex = 8
        Me.GroupBox4.TabStop = False
        '
        'TextBox104
        '
        Me.TextBox104.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox104.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox104.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox104.Location = New System.Drawing.Point(535, 206)
        Me.TextBox104.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox104.Name = "TextBox104"
        Me.TextBox104.ReadOnly = True
        Me.TextBox104.Size = New System.Drawing.Size(52, 22)
        Me.TextBox104.TabIndex = 74
        Me.TextBox104.Text = "-"
        Me.TextBox104.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox74
        '
        Me.TextBox74.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox74.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox74.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox74.Location = New System.Drawing.Point(327, 272)
        Me.TextBox74.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.ReadOnly = True
        Me.TextBox74.Size = New System.Drawing.Size(54, 22)
        Me.TextBox74.TabIndex = 78
        Me.TextBox74.Text = "-"
        Me.TextBox74.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox85
        '
        Me.TextBox85.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox85.Location = New System.Drawing.Point(299, 60)
        Me.TextBox85.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.ReadOnly = True
        Me.TextBox85.Size = New System.Drawing.Size(118, 26)
        Me.TextBox85.TabIndex = 58
        Me.TextBox85.Text = "Three Flute"
        Me.TextBox85.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox75
        '
        Me.TextBox75.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox75.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox75.Location = New System.Drawing.Point(377, 272)
        Me.TextBox75.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.ReadOnly = True
        Me.TextBox75.Size = New System.Drawing.Size(79, 22)
        Me.TextBox75.TabIndex = 77
        Me.TextBox75.Text = "0.021"
        Me.TextBox75.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox83
        '
        Me.TextBox83.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox83.Location = New System.Drawing.Point(276, 23)
        Me.TextBox83.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.ReadOnly = True
        Me.TextBox83.Size = New System.Drawing.Size(160, 29)
        Me.TextBox83.TabIndex = 58
        Me.TextBox83.Text = "HARDWOOD"
        Me.TextBox83.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox76
        '
        Me.TextBox76.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox76.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox76.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox76.Location = New System.Drawing.Point(249, 272)
        Me.TextBox76.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.ReadOnly = True
        Me.TextBox76.Size = New System.Drawing.Size(79, 22)
        Me.TextBox76.TabIndex = 76
        Me.TextBox76.Text = "0.019"
        Me.TextBox76.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox86
        '
        Me.TextBox86.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox86.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox86.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox86.Location = New System.Drawing.Point(535, 272)
        Me.TextBox86.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.ReadOnly = True
        Me.TextBox86.Size = New System.Drawing.Size(52, 22)
        Me.TextBox86.TabIndex = 83
        Me.TextBox86.Text = "-"
        Me.TextBox86.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox77
        '
        Me.TextBox77.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox77.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox77.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox77.Location = New System.Drawing.Point(327, 250)
        Me.TextBox77.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.ReadOnly = True
        Me.TextBox77.Size = New System.Drawing.Size(54, 22)
        Me.TextBox77.TabIndex = 75
        Me.TextBox77.Text = "-"
        Me.TextBox77.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox78
        '
        Me.TextBox78.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox78.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox78.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox78.Location = New System.Drawing.Point(377, 250)
        Me.TextBox78.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.ReadOnly = True
        Me.TextBox78.Size = New System.Drawing.Size(79, 22)
        Me.TextBox78.TabIndex = 74
        Me.TextBox78.Text = "0.018"
        Me.TextBox78.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox87
        '
        Me.TextBox87.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox87.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox87.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox87.ForeColor = System.Drawing.Color.Gainsboro
        Me.TextBox87.Location = New System.Drawing.Point(250, 133)
        Me.TextBox87.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox87.Multiline = True
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.ReadOnly = True
        Me.TextBox87.Size = New System.Drawing.Size(207, 73)
        Me.TextBox87.TabIndex = 62
        Me.TextBox87.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  Chip Load Range" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Low        " & _
    "          High"
        Me.TextBox87.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox79
        '
        Me.TextBox79.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox79.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox79.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox79.Location = New System.Drawing.Point(249, 250)
        Me.TextBox79.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.ReadOnly = True
        Me.TextBox79.Size = New System.Drawing.Size(79, 22)
        Me.TextBox79.TabIndex = 73
        Me.TextBox79.Text = "0.015"
        Me.TextBox79.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox88
        '
        Me.TextBox88.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox88.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox88.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox88.Location = New System.Drawing.Point(584, 272)
        Me.TextBox88.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.ReadOnly = True
        Me.TextBox88.Size = New System.Drawing.Size(79, 22)
        Me.TextBox88.TabIndex = 82
        Me.TextBox88.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox80
        '
        Me.TextBox80.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox80.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox80.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox80.Location = New System.Drawing.Point(327, 228)
        Me.TextBox80.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.ReadOnly = True
        Me.TextBox80.Size = New System.Drawing.Size(54, 22)
        Me.TextBox80.TabIndex = 72
        Me.TextBox80.Text = "-"
        Me.TextBox80.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox81
        '
        Me.TextBox81.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox81.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox81.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox81.Location = New System.Drawing.Point(377, 228)
        Me.TextBox81.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.ReadOnly = True
        Me.TextBox81.Size = New System.Drawing.Size(79, 22)
        Me.TextBox81.TabIndex = 71
        Me.TextBox81.Text = "0.011"
        Me.TextBox81.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox89
        '
        Me.TextBox89.BackColor = System.Drawing.Color.LawnGreen
        Me.TextBox89.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox89.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox89.Location = New System.Drawing.Point(108, 102)
        Me.TextBox89.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.ReadOnly = True
        Me.TextBox89.Size = New System.Drawing.Size(52, 19)
        Me.TextBox89.TabIndex = 59
        Me.TextBox89.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox82
        '
        Me.TextBox82.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox82.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox82.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox82.Location = New System.Drawing.Point(249, 228)
        Me.TextBox82.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.ReadOnly = True
        Me.TextBox82.Size = New System.Drawing.Size(79, 22)
        Me.TextBox82.TabIndex = 70
        Me.TextBox82.Text = "0.009"
        Me.TextBox82.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox90
        '
        Me.TextBox90.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox90.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox90.Location = New System.Drawing.Point(456, 272)
        Me.TextBox90.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.ReadOnly = True
        Me.TextBox90.Size = New System.Drawing.Size(79, 22)
        Me.TextBox90.TabIndex = 81
        Me.TextBox90.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox105
        '
        Me.TextBox105.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox105.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox105.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox105.Location = New System.Drawing.Point(327, 206)
        Me.TextBox105.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.ReadOnly = True
        Me.TextBox105.Size = New System.Drawing.Size(54, 22)
        Me.TextBox105.TabIndex = 69
        Me.TextBox105.Text = "-"
        Me.TextBox105.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox108
        '
        Me.TextBox108.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox108.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox108.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox108.Location = New System.Drawing.Point(456, 206)
        Me.TextBox108.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox108.Name = "TextBox108"
        Me.TextBox108.ReadOnly = True
        Me.TextBox108.Size = New System.Drawing.Size(79, 22)
        Me.TextBox108.TabIndex = 72
        Me.TextBox108.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox107
        '
        Me.TextBox107.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox107.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox107.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox107.Location = New System.Drawing.Point(377, 206)
        Me.TextBox107.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox107.Name = "TextBox107"
        Me.TextBox107.ReadOnly = True
        Me.TextBox107.Size = New System.Drawing.Size(79, 22)
        Me.TextBox107.TabIndex = 68
        Me.TextBox107.Text = "0.005"
        Me.TextBox107.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox91
        '
        Me.TextBox91.BackColor = System.Drawing.Color.LawnGreen
        Me.TextBox91.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox91.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox91.Location = New System.Drawing.Point(43, 102)
        Me.TextBox91.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.ReadOnly = True
        Me.TextBox91.Size = New System.Drawing.Size(70, 19)
        Me.TextBox91.TabIndex = 60
        Me.TextBox91.Text = "RPM = "
        Me.TextBox91.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox109
        '
        Me.TextBox109.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox109.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox109.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox109.Location = New System.Drawing.Point(249, 206)
        Me.TextBox109.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox109.ReadOnly = True
        Me.TextBox109.Size = New System.Drawing.Size(79, 22)
        Me.TextBox109.TabIndex = 67
        Me.TextBox109.Text = "0.003"
        Me.TextBox109.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox92
        '
        Me.TextBox92.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox92.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox92.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox92.Location = New System.Drawing.Point(535, 250)
        Me.TextBox92.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.ReadOnly = True
        Me.TextBox92.Size = New System.Drawing.Size(52, 22)
        Me.TextBox92.TabIndex = 80
        Me.TextBox92.Text = "-"
        Me.TextBox92.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox106
        '
        Me.TextBox106.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox106.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox106.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox106.Location = New System.Drawing.Point(583, 206)
        Me.TextBox106.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox106.Name = "TextBox106"
        Me.TextBox106.ReadOnly = True
        Me.TextBox106.Size = New System.Drawing.Size(80, 22)
        Me.TextBox106.TabIndex = 73
        Me.TextBox106.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox93
        '
        Me.TextBox93.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox93.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox93.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox93.ForeColor = System.Drawing.Color.Gainsboro
        Me.TextBox93.Location = New System.Drawing.Point(52, 133)
        Me.TextBox93.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox93.Multiline = True
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.ReadOnly = True
        Me.TextBox93.Size = New System.Drawing.Size(200, 73)
        Me.TextBox93.TabIndex = 61
        Me.TextBox93.Text = vbCrLf & vbCrLf & "Tool Diameter"
        '
        'TextBox94
        '
        Me.TextBox94.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox94.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox94.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox94.Location = New System.Drawing.Point(584, 250)
        Me.TextBox94.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.ReadOnly = True
        Me.TextBox94.Size = New System.Drawing.Size(79, 22)
        Me.TextBox94.TabIndex = 79
        Me.TextBox94.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox95
        '
        Me.TextBox95.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox95.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox95.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox95.ForeColor = System.Drawing.Color.Gainsboro
        Me.TextBox95.Location = New System.Drawing.Point(456, 133)
        Me.TextBox95.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox95.Multiline = True
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.ReadOnly = True
        Me.TextBox95.Size = New System.Drawing.Size(207, 73)
        Me.TextBox95.TabIndex = 63
        Me.TextBox95.Text = "   Feed Rate" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  Inch/Min. Range" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Low     " & _
    "             High"
        Me.TextBox95.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox103
        '
        Me.TextBox103.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox103.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox103.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox103.Location = New System.Drawing.Point(52, 272)
        Me.TextBox103.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.ReadOnly = True
        Me.TextBox103.Size = New System.Drawing.Size(200, 22)
        Me.TextBox103.TabIndex = 67
        Me.TextBox103.Text = "1/2"" and larger"
        '
        'TextBox96
        '
        Me.TextBox96.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox96.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox96.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox96.Location = New System.Drawing.Point(456, 250)
        Me.TextBox96.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox96.ReadOnly = True
        Me.TextBox96.Size = New System.Drawing.Size(79, 22)
        Me.TextBox96.TabIndex = 78
        Me.TextBox96.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox102
        '
        Me.TextBox102.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox102.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox102.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox102.Location = New System.Drawing.Point(456, 228)
        Me.TextBox102.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.ReadOnly = True
        Me.TextBox102.Size = New System.Drawing.Size(79, 22)
        Me.TextBox102.TabIndex = 75
        Me.TextBox102.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox97
        '
        Me.TextBox97.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox97.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox97.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox97.Location = New System.Drawing.Point(52, 206)
        Me.TextBox97.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox97.ReadOnly = True
        Me.TextBox97.Size = New System.Drawing.Size(200, 22)
        Me.TextBox97.TabIndex = 64
        Me.TextBox97.Text = "1/8"""
        '
        'TextBox101
        '
        Me.TextBox101.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox101.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox101.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox101.Location = New System.Drawing.Point(52, 250)
        Me.TextBox101.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.ReadOnly = True
        Me.TextBox101.Size = New System.Drawing.Size(200, 22)
        Me.TextBox101.TabIndex = 66
        Me.TextBox101.Text = "3/8"""
        '
        'TextBox98
        '
        Me.TextBox98.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox98.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox98.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox98.Location = New System.Drawing.Point(535, 228)
        Me.TextBox98.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox98.ReadOnly = True
        Me.TextBox98.Size = New System.Drawing.Size(52, 22)
        Me.TextBox98.TabIndex = 77
        Me.TextBox98.Text = "-"
        Me.TextBox98.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox100
        '
        Me.TextBox100.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox100.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox100.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox100.Location = New System.Drawing.Point(584, 228)
        Me.TextBox100.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.ReadOnly = True
        Me.TextBox100.Size = New System.Drawing.Size(79, 22)
        Me.TextBox100.TabIndex = 76
        Me.TextBox100.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox99
        '
        Me.TextBox99.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox99.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox99.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox99.Location = New System.Drawing.Point(52, 228)
        Me.TextBox99.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox99.Name = "TextBox99"
        Me.TextBox99.ReadOnly = True
        Me.TextBox99.Size = New System.Drawing.Size(200, 22)
        Me.TextBox99.TabIndex = 65
        Me.TextBox99.Text = "1/4"""
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.TextBox129)
        Me.GroupBox5.Controls.Add(Me.TextBox110)
        Me.GroupBox5.Controls.Add(Me.TextBox111)
        Me.GroupBox5.Controls.Add(Me.TextBox117)
        Me.GroupBox5.Controls.Add(Me.TextBox112)
        Me.GroupBox5.Controls.Add(Me.TextBox119)
        Me.GroupBox5.Controls.Add(Me.TextBox113)
        Me.GroupBox5.Controls.Add(Me.TextBox123)
        Me.GroupBox5.Controls.Add(Me.TextBox127)
        Me.GroupBox5.Controls.Add(Me.TextBox115)
        Me.GroupBox5.Controls.Add(Me.TextBox145)
        Me.GroupBox5.Controls.Add(Me.TextBox116)
        Me.GroupBox5.Controls.Add(Me.TextBox147)
        Me.GroupBox5.Controls.Add(Me.TextBox151)
        Me.GroupBox5.Controls.Add(Me.TextBox118)
        Me.GroupBox5.Controls.Add(Me.TextBox155)
        Me.GroupBox5.Controls.Add(Me.TextBox120)
        Me.GroupBox5.Controls.Add(Me.TextBox173)
        Me.GroupBox5.Controls.Add(Me.TextBox121)
        Me.GroupBox5.Controls.Add(Me.TextBox175)
        Me.GroupBox5.Controls.Add(Me.TextBox122)
        Me.GroupBox5.Controls.Add(Me.TextBox179)
        Me.GroupBox5.Controls.Add(Me.TextBox124)
        Me.GroupBox5.Controls.Add(Me.TextBox125)
        Me.GroupBox5.Controls.Add(Me.TextBox126)
        Me.GroupBox5.Controls.Add(Me.TextBox128)
        Me.GroupBox5.Controls.Add(Me.TextBox130)
        Me.GroupBox5.Controls.Add(Me.TextBox131)
        Me.GroupBox5.Controls.Add(Me.TextBox132)
        Me.GroupBox5.Controls.Add(Me.TextBox133)
        Me.GroupBox5.Controls.Add(Me.TextBox134)
        Me.GroupBox5.Controls.Add(Me.TextBox135)
        Me.GroupBox5.Controls.Add(Me.TextBox136)
        Me.GroupBox5.Controls.Add(Me.TextBox137)
        Me.GroupBox5.Controls.Add(Me.TextBox138)
        Me.GroupBox5.Location = New System.Drawing.Point(54, 1334)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox5.Size = New System.Drawing.Size(715, 309)
        Me.GroupBox5.TabIndex = 84
        Me.GroupBox5.TabStop = False
        '
        'TextBox129
        '
        Me.TextBox129.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox129.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox129.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox129.Location = New System.Drawing.Point(535, 206)
        Me.TextBox129.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox129.Name = "TextBox129"
        Me.TextBox129.ReadOnly = True
        Me.TextBox129.Size = New System.Drawing.Size(52, 22)
        Me.TextBox129.TabIndex = 74
        Me.TextBox129.Text = "-"
        Me.TextBox129.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox110
        '
        Me.TextBox110.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox110.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox110.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox110.Location = New System.Drawing.Point(328, 272)
        Me.TextBox110.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox110.ReadOnly = True
        Me.TextBox110.Size = New System.Drawing.Size(54, 22)
        Me.TextBox110.TabIndex = 95
        Me.TextBox110.Text = "-"
        Me.TextBox110.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox111
        '
        Me.TextBox111.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox111.Location = New System.Drawing.Point(299, 60)
        Me.TextBox111.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox111.Name = "TextBox111"
        Me.TextBox111.ReadOnly = True
        Me.TextBox111.Size = New System.Drawing.Size(118, 26)
        Me.TextBox111.TabIndex = 58
        Me.TextBox111.Text = "Single Flute"
        Me.TextBox111.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox117
        '
        Me.TextBox117.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox117.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox117.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox117.Location = New System.Drawing.Point(378, 272)
        Me.TextBox117.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox117.Name = "TextBox117"
        Me.TextBox117.ReadOnly = True
        Me.TextBox117.Size = New System.Drawing.Size(79, 22)
        Me.TextBox117.TabIndex = 94
        Me.TextBox117.Text = "0.023"
        Me.TextBox117.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox112
        '
        Me.TextBox112.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox112.Location = New System.Drawing.Point(222, 23)
        Me.TextBox112.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox112.Name = "TextBox112"
        Me.TextBox112.ReadOnly = True
        Me.TextBox112.Size = New System.Drawing.Size(270, 29)
        Me.TextBox112.TabIndex = 58
        Me.TextBox112.Text = "SOFTWOOD / PLWOOD"
        Me.TextBox112.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox119
        '
        Me.TextBox119.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox119.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox119.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox119.Location = New System.Drawing.Point(250, 272)
        Me.TextBox119.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox119.Name = "TextBox119"
        Me.TextBox119.ReadOnly = True
        Me.TextBox119.Size = New System.Drawing.Size(79, 22)
        Me.TextBox119.TabIndex = 93
        Me.TextBox119.Text = "0.021"
        Me.TextBox119.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox113
        '
        Me.TextBox113.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox113.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox113.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox113.Location = New System.Drawing.Point(535, 272)
        Me.TextBox113.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox113.Name = "TextBox113"
        Me.TextBox113.ReadOnly = True
        Me.TextBox113.Size = New System.Drawing.Size(52, 22)
        Me.TextBox113.TabIndex = 83
        Me.TextBox113.Text = "-"
        Me.TextBox113.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox123
        '
        Me.TextBox123.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox123.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox123.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox123.Location = New System.Drawing.Point(328, 250)
        Me.TextBox123.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox123.Name = "TextBox123"
        Me.TextBox123.ReadOnly = True
        Me.TextBox123.Size = New System.Drawing.Size(54, 22)
        Me.TextBox123.TabIndex = 92
        Me.TextBox123.Text = "-"
        Me.TextBox123.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox127
        '
        Me.TextBox127.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox127.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox127.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox127.Location = New System.Drawing.Point(378, 250)
        Me.TextBox127.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox127.Name = "TextBox127"
        Me.TextBox127.ReadOnly = True
        Me.TextBox127.Size = New System.Drawing.Size(79, 22)
        Me.TextBox127.TabIndex = 91
        Me.TextBox127.Text = "0.020"
        Me.TextBox127.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox115
        '
        Me.TextBox115.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox115.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    End Sub
End Class
