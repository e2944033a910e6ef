Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart15()
        Me.TextBox997.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox997.Location = New System.Drawing.Point(379, 206)
        Me.TextBox997.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox997.Name = "TextBox997"
        Me.TextBox997.ReadOnly = True
        Me.TextBox997.Size = New System.Drawing.Size(79, 22)
        Me.TextBox997.TabIndex = 313
        Me.TextBox997.Text = "0.004"
        Me.TextBox997.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox998
        '
        Me.TextBox998.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox998.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox998.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox998.Location = New System.Drawing.Point(251, 206)
        Me.TextBox998.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox998.Name = "TextBox998"
        Me.TextBox998.ReadOnly = True
        Me.TextBox998.Size = New System.Drawing.Size(79, 22)
        Me.TextBox998.TabIndex = 312
        Me.TextBox998.Text = "0.003"
        Me.TextBox998.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox643
        '
        Me.TextBox643.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox643.Location = New System.Drawing.Point(299, 60)
        Me.TextBox643.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox643.Name = "TextBox643"
        Me.TextBox643.ReadOnly = True
        Me.TextBox643.Size = New System.Drawing.Size(118, 26)
        Me.TextBox643.TabIndex = 58
        Me.TextBox643.Text = "Two Flute"
        Me.TextBox643.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox644
        '
        Me.TextBox644.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox644.Location = New System.Drawing.Point(293, 23)
        Me.TextBox644.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox644.Name = "TextBox644"
        Me.TextBox644.ReadOnly = True
        Me.TextBox644.Size = New System.Drawing.Size(128, 29)
        Me.TextBox644.TabIndex = 58
        Me.TextBox644.Text = "ALUMINUM"
        Me.TextBox644.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox645
        '
        Me.TextBox645.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox645.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox645.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox645.Location = New System.Drawing.Point(535, 272)
        Me.TextBox645.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox645.Name = "TextBox645"
        Me.TextBox645.ReadOnly = True
        Me.TextBox645.Size = New System.Drawing.Size(52, 22)
        Me.TextBox645.TabIndex = 83
        Me.TextBox645.Text = "-"
        Me.TextBox645.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox647
        '
        Me.TextBox647.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox647.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox647.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox647.ForeColor = System.Drawing.Color.Gainsboro
        Me.TextBox647.Location = New System.Drawing.Point(250, 133)
        Me.TextBox647.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox647.Multiline = True
        Me.TextBox647.Name = "TextBox647"
        Me.TextBox647.ReadOnly = True
        Me.TextBox647.Size = New System.Drawing.Size(207, 73)
        Me.TextBox647.TabIndex = 62
        Me.TextBox647.Text = vbCrLf & "  Chip Load Range" & vbCrLf & "Low                  High"
        Me.TextBox647.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox648
        '
        Me.TextBox648.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox648.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox648.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox648.Location = New System.Drawing.Point(584, 272)
        Me.TextBox648.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox648.Name = "TextBox648"
        Me.TextBox648.ReadOnly = True
        Me.TextBox648.Size = New System.Drawing.Size(79, 22)
        Me.TextBox648.TabIndex = 82
        Me.TextBox648.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox650
        '
        Me.TextBox650.BackColor = System.Drawing.Color.LawnGreen
        Me.TextBox650.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox650.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox650.Location = New System.Drawing.Point(138, 102)
        Me.TextBox650.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox650.Name = "TextBox650"
        Me.TextBox650.ReadOnly = True
        Me.TextBox650.Size = New System.Drawing.Size(65, 19)
        Me.TextBox650.TabIndex = 59
        Me.TextBox650.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox652
        '
        Me.TextBox652.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox652.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox652.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox652.Location = New System.Drawing.Point(456, 272)
        Me.TextBox652.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox652.Name = "TextBox652"
        Me.TextBox652.ReadOnly = True
        Me.TextBox652.Size = New System.Drawing.Size(79, 22)
        Me.TextBox652.TabIndex = 81
        Me.TextBox652.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox653
        '
        Me.TextBox653.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox653.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox653.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox653.Location = New System.Drawing.Point(456, 206)
        Me.TextBox653.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox653.Name = "TextBox653"
        Me.TextBox653.ReadOnly = True
        Me.TextBox653.Size = New System.Drawing.Size(79, 22)
        Me.TextBox653.TabIndex = 72
        Me.TextBox653.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox654
        '
        Me.TextBox654.BackColor = System.Drawing.Color.LawnGreen
        Me.TextBox654.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox654.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox654.Location = New System.Drawing.Point(52, 102)
        Me.TextBox654.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox654.Name = "TextBox654"
        Me.TextBox654.ReadOnly = True
        Me.TextBox654.Size = New System.Drawing.Size(89, 19)
        Me.TextBox654.TabIndex = 60
        Me.TextBox654.Text = "RPM = "
        Me.TextBox654.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox656
        '
        Me.TextBox656.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox656.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox656.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox656.Location = New System.Drawing.Point(535, 250)
        Me.TextBox656.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox656.Name = "TextBox656"
        Me.TextBox656.ReadOnly = True
        Me.TextBox656.Size = New System.Drawing.Size(52, 22)
        Me.TextBox656.TabIndex = 80
        Me.TextBox656.Text = "-"
        Me.TextBox656.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox657
        '
        Me.TextBox657.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox657.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox657.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox657.Location = New System.Drawing.Point(584, 206)
        Me.TextBox657.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox657.Name = "TextBox657"
        Me.TextBox657.ReadOnly = True
        Me.TextBox657.Size = New System.Drawing.Size(79, 22)
        Me.TextBox657.TabIndex = 73
        Me.TextBox657.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox658
        '
        Me.TextBox658.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox658.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox658.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox658.ForeColor = System.Drawing.Color.Gainsboro
        Me.TextBox658.Location = New System.Drawing.Point(52, 133)
        Me.TextBox658.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox658.Multiline = True
        Me.TextBox658.Name = "TextBox658"
        Me.TextBox658.ReadOnly = True
        Me.TextBox658.Size = New System.Drawing.Size(200, 73)
        Me.TextBox658.TabIndex = 61
        Me.TextBox658.Text = vbCrLf & vbCrLf & "Tool Diameter"
        '
        'TextBox660
        '
        Me.TextBox660.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox660.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox660.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox660.Location = New System.Drawing.Point(584, 250)
        Me.TextBox660.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox660.Name = "TextBox660"
        Me.TextBox660.ReadOnly = True
        Me.TextBox660.Size = New System.Drawing.Size(79, 22)
        Me.TextBox660.TabIndex = 79
        Me.TextBox660.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox662
        '
        Me.TextBox662.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox662.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox662.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox662.ForeColor = System.Drawing.Color.Gainsboro
        Me.TextBox662.Location = New System.Drawing.Point(456, 133)
        Me.TextBox662.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox662.Multiline = True
        Me.TextBox662.Name = "TextBox662"
        Me.TextBox662.ReadOnly = True
        Me.TextBox662.Size = New System.Drawing.Size(207, 73)
        Me.TextBox662.TabIndex = 63
        Me.TextBox662.Text = "   Feed Rate" & vbCrLf & "  Inch/Min. Range" & vbCrLf & "Low                  High"
        Me.TextBox662.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox663
        '
        Me.TextBox663.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox663.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox663.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox663.Location = New System.Drawing.Point(52, 272)
        Me.TextBox663.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox663.Name = "TextBox663"
        Me.TextBox663.ReadOnly = True
        Me.TextBox663.Size = New System.Drawing.Size(200, 22)
        Me.TextBox663.TabIndex = 67
        Me.TextBox663.Text = "1/2"" and up"
        '
        'TextBox664
        '
        Me.TextBox664.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox664.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox664.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox664.Location = New System.Drawing.Point(456, 250)
        Me.TextBox664.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox664.Name = "TextBox664"
        Me.TextBox664.ReadOnly = True
        Me.TextBox664.Size = New System.Drawing.Size(79, 22)
        Me.TextBox664.TabIndex = 78
        Me.TextBox664.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox665
        '
        Me.TextBox665.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox665.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox665.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox665.Location = New System.Drawing.Point(456, 228)
        Me.TextBox665.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox665.Name = "TextBox665"
        Me.TextBox665.ReadOnly = True
        Me.TextBox665.Size = New System.Drawing.Size(79, 22)
        Me.TextBox665.TabIndex = 75
        Me.TextBox665.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox666
        '
        Me.TextBox666.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox666.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox666.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox666.Location = New System.Drawing.Point(52, 206)
        Me.TextBox666.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox666.Name = "TextBox666"
        Me.TextBox666.ReadOnly = True
        Me.TextBox666.Size = New System.Drawing.Size(200, 22)
        Me.TextBox666.TabIndex = 64
        Me.TextBox666.Text = "1/8"""
        '
        'TextBox667
        '
        Me.TextBox667.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox667.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox667.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox667.Location = New System.Drawing.Point(52, 250)
        Me.TextBox667.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox667.Name = "TextBox667"
        Me.TextBox667.ReadOnly = True
        Me.TextBox667.Size = New System.Drawing.Size(200, 22)
        Me.TextBox667.TabIndex = 66
        Me.TextBox667.Text = "3/8"""
        '
        'TextBox668
        '
        Me.TextBox668.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox668.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox668.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox668.Location = New System.Drawing.Point(535, 228)
        Me.TextBox668.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox668.Name = "TextBox668"
        Me.TextBox668.ReadOnly = True
        Me.TextBox668.Size = New System.Drawing.Size(52, 22)
        Me.TextBox668.TabIndex = 77
        Me.TextBox668.Text = "-"
        Me.TextBox668.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox669
        '
        Me.TextBox669.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox669.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox669.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox669.Location = New System.Drawing.Point(584, 228)
        Me.TextBox669.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox669.Name = "TextBox669"
        Me.TextBox669.ReadOnly = True
        Me.TextBox669.Size = New System.Drawing.Size(79, 22)
        Me.TextBox669.TabIndex = 76
        Me.TextBox669.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox670
        '
        Me.TextBox670.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox670.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox670.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox670.Location = New System.Drawing.Point(52, 228)
        Me.TextBox670.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox670.Name = "TextBox670"
        Me.TextBox670.ReadOnly = True
        Me.TextBox670.Size = New System.Drawing.Size(200, 22)
        Me.TextBox670.TabIndex = 65
        Me.TextBox670.Text = "1/4"""
        '
        'GroupBox25
        '
        Me.GroupBox25.Controls.Add(Me.TextBox689)
        Me.GroupBox25.Controls.Add(Me.TextBox999)
        Me.GroupBox25.Controls.Add(Me.TextBox1000)
        Me.GroupBox25.Controls.Add(Me.TextBox1001)
        Me.GroupBox25.Controls.Add(Me.TextBox1002)
        Me.GroupBox25.Controls.Add(Me.TextBox1003)
        Me.GroupBox25.Controls.Add(Me.TextBox1004)
        Me.GroupBox25.Controls.Add(Me.TextBox1005)
        Me.GroupBox25.Controls.Add(Me.TextBox1006)
        Me.GroupBox25.Controls.Add(Me.TextBox1007)
        Me.GroupBox25.Controls.Add(Me.TextBox1008)
        Me.GroupBox25.Controls.Add(Me.TextBox1009)
        Me.GroupBox25.Controls.Add(Me.TextBox1010)
        Me.GroupBox25.Controls.Add(Me.TextBox671)
        Me.GroupBox25.Controls.Add(Me.TextBox672)
        Me.GroupBox25.Controls.Add(Me.TextBox673)
        Me.GroupBox25.Controls.Add(Me.TextBox675)
        Me.GroupBox25.Controls.Add(Me.TextBox676)
        Me.GroupBox25.Controls.Add(Me.TextBox678)
        Me.GroupBox25.Controls.Add(Me.TextBox680)
        Me.GroupBox25.Controls.Add(Me.TextBox681)
        Me.GroupBox25.Controls.Add(Me.TextBox682)
        Me.GroupBox25.Controls.Add(Me.TextBox684)
        Me.GroupBox25.Controls.Add(Me.TextBox685)
        Me.GroupBox25.Controls.Add(Me.TextBox686)
        Me.GroupBox25.Controls.Add(Me.TextBox688)
        Me.GroupBox25.Controls.Add(Me.TextBox690)
        Me.GroupBox25.Controls.Add(Me.TextBox691)
        Me.GroupBox25.Controls.Add(Me.TextBox692)
        Me.GroupBox25.Controls.Add(Me.TextBox693)
        Me.GroupBox25.Controls.Add(Me.TextBox694)
        Me.GroupBox25.Controls.Add(Me.TextBox695)
        Me.GroupBox25.Controls.Add(Me.TextBox696)
        Me.GroupBox25.Controls.Add(Me.TextBox697)
        Me.GroupBox25.Controls.Add(Me.TextBox698)
        Me.GroupBox25.Location = New System.Drawing.Point(52, 7697)
        Me.GroupBox25.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox25.Size = New System.Drawing.Size(715, 312)
        Me.GroupBox25.TabIndex = 104
        Me.GroupBox25.TabStop = False
        '
        'TextBox689
        '
        Me.TextBox689.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox689.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox689.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox689.Location = New System.Drawing.Point(535, 206)
        Me.TextBox689.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox689.Name = "TextBox689"
        Me.TextBox689.ReadOnly = True
        Me.TextBox689.Size = New System.Drawing.Size(52, 22)
        Me.TextBox689.TabIndex = 74
        Me.TextBox689.Text = "-"
        Me.TextBox689.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox999
        '
        Me.TextBox999.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox999.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox999.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox999.Location = New System.Drawing.Point(327, 272)
        Me.TextBox999.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox999.Name = "TextBox999"
        Me.TextBox999.ReadOnly = True
        Me.TextBox999.Size = New System.Drawing.Size(54, 22)
        Me.TextBox999.TabIndex = 335
        Me.TextBox999.Text = "-"
        Me.TextBox999.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1000
        '
        Me.TextBox1000.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox1000.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1000.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1000.Location = New System.Drawing.Point(377, 272)
        Me.TextBox1000.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1000.Name = "TextBox1000"
        Me.TextBox1000.ReadOnly = True
        Me.TextBox1000.Size = New System.Drawing.Size(79, 22)
        Me.TextBox1000.TabIndex = 334
        Me.TextBox1000.Text = "0.010"
        Me.TextBox1000.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1001
        '
        Me.TextBox1001.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox1001.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1001.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1001.Location = New System.Drawing.Point(249, 272)
        Me.TextBox1001.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1001.Name = "TextBox1001"
        Me.TextBox1001.ReadOnly = True
        Me.TextBox1001.Size = New System.Drawing.Size(79, 22)
        Me.TextBox1001.TabIndex = 333
        Me.TextBox1001.Text = "0.008"
        Me.TextBox1001.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1002
        '
        Me.TextBox1002.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox1002.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1002.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1002.Location = New System.Drawing.Point(327, 250)
        Me.TextBox1002.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1002.Name = "TextBox1002"
        Me.TextBox1002.ReadOnly = True
        Me.TextBox1002.Size = New System.Drawing.Size(54, 22)
        Me.TextBox1002.TabIndex = 332
        Me.TextBox1002.Text = "-"
        Me.TextBox1002.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1003
        '
        Me.TextBox1003.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox1003.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1003.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1003.Location = New System.Drawing.Point(377, 250)
        Me.TextBox1003.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1003.Name = "TextBox1003"
        Me.TextBox1003.ReadOnly = True
        Me.TextBox1003.Size = New System.Drawing.Size(79, 22)
        Me.TextBox1003.TabIndex = 331
        Me.TextBox1003.Text = "0.008"
        Me.TextBox1003.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1004
        '
        Me.TextBox1004.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox1004.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1004.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1004.Location = New System.Drawing.Point(249, 250)
        Me.TextBox1004.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1004.Name = "TextBox1004"
        Me.TextBox1004.ReadOnly = True
        Me.TextBox1004.Size = New System.Drawing.Size(79, 22)
        Me.TextBox1004.TabIndex = 330
        Me.TextBox1004.Text = "0.006"
        Me.TextBox1004.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1005
        '
        Me.TextBox1005.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox1005.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1005.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1005.Location = New System.Drawing.Point(327, 228)
        Me.TextBox1005.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1005.Name = "TextBox1005"
        Me.TextBox1005.ReadOnly = True
        Me.TextBox1005.Size = New System.Drawing.Size(54, 22)
        Me.TextBox1005.TabIndex = 329
        Me.TextBox1005.Text = "-"
        Me.TextBox1005.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1006
        '
        Me.TextBox1006.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox1006.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1006.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1006.Location = New System.Drawing.Point(377, 228)
        Me.TextBox1006.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1006.Name = "TextBox1006"
        Me.TextBox1006.ReadOnly = True
        Me.TextBox1006.Size = New System.Drawing.Size(79, 22)
        Me.TextBox1006.TabIndex = 328
        Me.TextBox1006.Text = "0.007"
        Me.TextBox1006.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1007
        '
        Me.TextBox1007.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox1007.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1007.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1007.Location = New System.Drawing.Point(249, 228)
        Me.TextBox1007.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1007.Name = "TextBox1007"
        Me.TextBox1007.ReadOnly = True
        Me.TextBox1007.Size = New System.Drawing.Size(79, 22)
        Me.TextBox1007.TabIndex = 327
        Me.TextBox1007.Text = "0.005"
        Me.TextBox1007.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1008
        '
        Me.TextBox1008.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox1008.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1008.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1008.Location = New System.Drawing.Point(327, 206)
        Me.TextBox1008.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1008.Name = "TextBox1008"
        Me.TextBox1008.ReadOnly = True
        Me.TextBox1008.Size = New System.Drawing.Size(54, 22)
        Me.TextBox1008.TabIndex = 326
        Me.TextBox1008.Text = "-"
        Me.TextBox1008.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1009
        '
        Me.TextBox1009.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox1009.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1009.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1009.Location = New System.Drawing.Point(377, 206)
        Me.TextBox1009.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1009.Name = "TextBox1009"
        Me.TextBox1009.ReadOnly = True
        Me.TextBox1009.Size = New System.Drawing.Size(79, 22)
        Me.TextBox1009.TabIndex = 325
        Me.TextBox1009.Text = "0.004"
        Me.TextBox1009.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1010
        '
        Me.TextBox1010.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox1010.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1010.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1010.Location = New System.Drawing.Point(249, 206)
        Me.TextBox1010.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1010.Name = "TextBox1010"
        Me.TextBox1010.ReadOnly = True
        Me.TextBox1010.Size = New System.Drawing.Size(79, 22)
        Me.TextBox1010.TabIndex = 324
        Me.TextBox1010.Text = "0.003"
        Me.TextBox1010.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox671
        '
        Me.TextBox671.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox671.Location = New System.Drawing.Point(299, 60)
        Me.TextBox671.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox671.Name = "TextBox671"
        Me.TextBox671.ReadOnly = True
        Me.TextBox671.Size = New System.Drawing.Size(118, 26)
        Me.TextBox671.TabIndex = 58
        Me.TextBox671.Text = "Three Flute"
        Me.TextBox671.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox672
        '
        Me.TextBox672.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox672.Location = New System.Drawing.Point(293, 23)
        Me.TextBox672.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox672.Name = "TextBox672"
        Me.TextBox672.ReadOnly = True
        Me.TextBox672.Size = New System.Drawing.Size(128, 29)
        Me.TextBox672.TabIndex = 58
        Me.TextBox672.Text = "ALUMINUM"
        Me.TextBox672.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox673
        '
        Me.TextBox673.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox673.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox673.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox673.Location = New System.Drawing.Point(535, 272)
        Me.TextBox673.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox673.Name = "TextBox673"
        Me.TextBox673.ReadOnly = True
        Me.TextBox673.Size = New System.Drawing.Size(52, 22)
        Me.TextBox673.TabIndex = 83
        Me.TextBox673.Text = "-"
        Me.TextBox673.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox675
        '
        Me.TextBox675.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox675.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox675.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox675.ForeColor = System.Drawing.Color.Gainsboro
        Me.TextBox675.Location = New System.Drawing.Point(250, 133)
        Me.TextBox675.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox675.Multiline = True
        Me.TextBox675.Name = "TextBox675"
        Me.TextBox675.ReadOnly = True
        Me.TextBox675.Size = New System.Drawing.Size(207, 73)
        Me.TextBox675.TabIndex = 62
        Me.TextBox675.Text = vbCrLf & "  Chip Load Range" & vbCrLf & "Low                  High"
        Me.TextBox675.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox676
        '
        Me.TextBox676.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox676.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox676.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox676.Location = New System.Drawing.Point(584, 272)
        Me.TextBox676.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox676.Name = "TextBox676"
        Me.TextBox676.ReadOnly = True
        Me.TextBox676.Size = New System.Drawing.Size(79, 22)
        Me.TextBox676.TabIndex = 82
        Me.TextBox676.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox678
        '
        Me.TextBox678.BackColor = System.Drawing.Color.LawnGreen
        Me.TextBox678.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox678.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox678.Location = New System.Drawing.Point(138, 102)
        Me.TextBox678.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox678.Name = "TextBox678"
        Me.TextBox678.ReadOnly = True
        Me.TextBox678.Size = New System.Drawing.Size(65, 19)
        Me.TextBox678.TabIndex = 59
        Me.TextBox678.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox680
        '
        Me.TextBox680.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox680.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox680.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox680.Location = New System.Drawing.Point(456, 272)
        Me.TextBox680.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox680.Name = "TextBox680"
        Me.TextBox680.ReadOnly = True
        Me.TextBox680.Size = New System.Drawing.Size(79, 22)
        Me.TextBox680.TabIndex = 81
        Me.TextBox680.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox681
        '
        Me.TextBox681.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox681.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox681.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox681.Location = New System.Drawing.Point(456, 206)
        Me.TextBox681.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox681.Name = "TextBox681"
        Me.TextBox681.ReadOnly = True
        Me.TextBox681.Size = New System.Drawing.Size(79, 22)
        Me.TextBox681.TabIndex = 72
        Me.TextBox681.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox682
        '
        Me.TextBox682.BackColor = System.Drawing.Color.LawnGreen
        Me.TextBox682.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox682.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox682.Location = New System.Drawing.Point(52, 102)
        Me.TextBox682.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox682.Name = "TextBox682"
        Me.TextBox682.ReadOnly = True
        Me.TextBox682.Size = New System.Drawing.Size(89, 19)
        Me.TextBox682.TabIndex = 60
        Me.TextBox682.Text = "RPM = "
        Me.TextBox682.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox684
        '
        Me.TextBox684.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox684.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox684.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox684.Location = New System.Drawing.Point(535, 250)
        Me.TextBox684.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox684.Name = "TextBox684"
        Me.TextBox684.ReadOnly = True
        Me.TextBox684.Size = New System.Drawing.Size(52, 22)
        Me.TextBox684.TabIndex = 80
        Me.TextBox684.Text = "-"
        Me.TextBox684.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox685
        '
        Me.TextBox685.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox685.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox685.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox685.Location = New System.Drawing.Point(584, 206)
        Me.TextBox685.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox685.Name = "TextBox685"
        Me.TextBox685.ReadOnly = True
        Me.TextBox685.Size = New System.Drawing.Size(79, 22)
        Me.TextBox685.TabIndex = 73
        Me.TextBox685.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox686
        '
        Me.TextBox686.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox686.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox686.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox686.ForeColor = System.Drawing.Color.Gainsboro
        Me.TextBox686.Location = New System.Drawing.Point(52, 133)
        Me.TextBox686.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox686.Multiline = True
        Me.TextBox686.Name = "TextBox686"
        Me.TextBox686.ReadOnly = True
        Me.TextBox686.Size = New System.Drawing.Size(200, 73)
        Me.TextBox686.TabIndex = 61
        Me.TextBox686.Text = vbCrLf & vbCrLf & "Tool Diameter"
        '
        'TextBox688
        '
        Me.TextBox688.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox688.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox688.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox688.Location = New System.Drawing.Point(584, 250)
        Me.TextBox688.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox688.Name = "TextBox688"
        Me.TextBox688.ReadOnly = True
        Me.TextBox688.Size = New System.Drawing.Size(79, 22)
        Me.TextBox688.TabIndex = 79
        Me.TextBox688.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox690
        '
        Me.TextBox690.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox690.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox690.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox690.ForeColor = System.Drawing.Color.Gainsboro
        Me.TextBox690.Location = New System.Drawing.Point(456, 133)
        Me.TextBox690.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox690.Multiline = True
        Me.TextBox690.Name = "TextBox690"
        Me.TextBox690.ReadOnly = True
        Me.TextBox690.Size = New System.Drawing.Size(207, 73)
        Me.TextBox690.TabIndex = 63
        Me.TextBox690.Text = "   Feed Rate" & vbCrLf & "  Inch/Min. Range" & vbCrLf & "Low                  High"
        Me.TextBox690.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox691
        '
        Me.TextBox691.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox691.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox691.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox691.Location = New System.Drawing.Point(52, 272)
        Me.TextBox691.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox691.Name = "TextBox691"
        Me.TextBox691.ReadOnly = True
        Me.TextBox691.Size = New System.Drawing.Size(200, 22)
        Me.TextBox691.TabIndex = 67
        Me.TextBox691.Text = "1/2"" and up"
        '
        'TextBox692
        '
        Me.TextBox692.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox692.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox692.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox692.Location = New System.Drawing.Point(456, 250)
        Me.TextBox692.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox692.Name = "TextBox692"
        Me.TextBox692.ReadOnly = True
        Me.TextBox692.Size = New System.Drawing.Size(79, 22)
        Me.TextBox692.TabIndex = 78
        Me.TextBox692.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox693
        '
        Me.TextBox693.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox693.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox693.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox693.Location = New System.Drawing.Point(456, 228)
        Me.TextBox693.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox693.Name = "TextBox693"
        Me.TextBox693.ReadOnly = True
        Me.TextBox693.Size = New System.Drawing.Size(79, 22)
        Me.TextBox693.TabIndex = 75
        Me.TextBox693.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox694
        '
        Me.TextBox694.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox694.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox694.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox694.Location = New System.Drawing.Point(52, 206)
        Me.TextBox694.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox694.Name = "TextBox694"
        Me.TextBox694.ReadOnly = True
        Me.TextBox694.Size = New System.Drawing.Size(200, 22)
        Me.TextBox694.TabIndex = 64
        Me.TextBox694.Text = "1/8"""
        '
        'TextBox695
        '
        Me.TextBox695.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox695.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox695.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox695.Location = New System.Drawing.Point(52, 250)
        Me.TextBox695.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox695.Name = "TextBox695"
        Me.TextBox695.ReadOnly = True
        Me.TextBox695.Size = New System.Drawing.Size(200, 22)
        Me.TextBox695.TabIndex = 66
        Me.TextBox695.Text = "3/8"""
        '
        'TextBox696
        '
        Me.TextBox696.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox696.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox696.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox696.Location = New System.Drawing.Point(535, 228)
        Me.TextBox696.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox696.Name = "TextBox696"
        Me.TextBox696.ReadOnly = True
        Me.TextBox696.Size = New System.Drawing.Size(52, 22)
        Me.TextBox696.TabIndex = 77
        Me.TextBox696.Text = "-"
        Me.TextBox696.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox697
        '
        Me.TextBox697.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox697.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox697.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox697.Location = New System.Drawing.Point(584, 228)
        Me.TextBox697.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox697.Name = "TextBox697"
        Me.TextBox697.ReadOnly = True
        Me.TextBox697.Size = New System.Drawing.Size(79, 22)
        Me.TextBox697.TabIndex = 76
        Me.TextBox697.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox698
        '
        Me.TextBox698.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox698.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox698.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox698.Location = New System.Drawing.Point(52, 228)
        Me.TextBox698.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox698.Name = "TextBox698"
        Me.TextBox698.ReadOnly = True
        Me.TextBox698.Size = New System.Drawing.Size(200, 22)
        Me.TextBox698.TabIndex = 65
        Me.TextBox698.Text = "1/4"""
        '
        'GroupBox26
        '
        Me.GroupBox26.Controls.Add(Me.TextBox717)
        Me.GroupBox26.Controls.Add(Me.TextBox1011)
        Me.GroupBox26.Controls.Add(Me.TextBox1012)
        Me.GroupBox26.Controls.Add(Me.TextBox1013)
        Me.GroupBox26.Controls.Add(Me.TextBox1014)
        Me.GroupBox26.Controls.Add(Me.TextBox1015)
        Me.GroupBox26.Controls.Add(Me.TextBox1016)
        Me.GroupBox26.Controls.Add(Me.TextBox1017)
        Me.GroupBox26.Controls.Add(Me.TextBox1018)
        Me.GroupBox26.Controls.Add(Me.TextBox1019)
        Me.GroupBox26.Controls.Add(Me.TextBox1020)
        Me.GroupBox26.Controls.Add(Me.TextBox1021)
        Me.GroupBox26.Controls.Add(Me.TextBox1022)
        Me.GroupBox26.Controls.Add(Me.TextBox699)
        Me.GroupBox26.Controls.Add(Me.TextBox700)
        Me.GroupBox26.Controls.Add(Me.TextBox701)
        Me.GroupBox26.Controls.Add(Me.TextBox703)
        Me.GroupBox26.Controls.Add(Me.TextBox704)
        Me.GroupBox26.Controls.Add(Me.TextBox706)
        Me.GroupBox26.Controls.Add(Me.TextBox708)
        Me.GroupBox26.Controls.Add(Me.TextBox709)
        Me.GroupBox26.Controls.Add(Me.TextBox710)
        Me.GroupBox26.Controls.Add(Me.TextBox712)
        Me.GroupBox26.Controls.Add(Me.TextBox713)
        Me.GroupBox26.Controls.Add(Me.TextBox714)
        Me.GroupBox26.Controls.Add(Me.TextBox716)
        Me.GroupBox26.Controls.Add(Me.TextBox718)
        Me.GroupBox26.Controls.Add(Me.TextBox719)
        Me.GroupBox26.Controls.Add(Me.TextBox720)
        Me.GroupBox26.Controls.Add(Me.TextBox721)
        Me.GroupBox26.Controls.Add(Me.TextBox722)
        Me.GroupBox26.Controls.Add(Me.TextBox723)
        Me.GroupBox26.Controls.Add(Me.TextBox724)
        Me.GroupBox26.Controls.Add(Me.TextBox725)
        Me.GroupBox26.Controls.Add(Me.TextBox726)
        Me.GroupBox26.Location = New System.Drawing.Point(52, 8017)
        Me.GroupBox26.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox26.Size = New System.Drawing.Size(715, 313)
        Me.GroupBox26.TabIndex = 105
        Me.GroupBox26.TabStop = False
        '
        'TextBox717
        '
        Me.TextBox717.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox717.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox717.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox717.Location = New System.Drawing.Point(535, 206)
        Me.TextBox717.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox717.Name = "TextBox717"
        Me.TextBox717.ReadOnly = True
        Me.TextBox717.Size = New System.Drawing.Size(52, 22)
    End Sub

End Class
