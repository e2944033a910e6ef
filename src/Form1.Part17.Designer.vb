Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart17()
        '
        'TextBox748
        '
        Me.TextBox748.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox748.Name = "TextBox748"
        Me.TextBox748.ReadOnly = True
        Me.TextBox748.Size = New System.Drawing.Size(79, 22)
        Me.TextBox748.TabIndex = 78
        Me.TextBox748.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox749
        '
        Me.TextBox749.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox749.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox749.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox749.Location = New System.Drawing.Point(456, 228)
        Me.TextBox749.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox749.Name = "TextBox749"
        Me.TextBox749.ReadOnly = True
        Me.TextBox749.Size = New System.Drawing.Size(79, 22)
        Me.TextBox749.TabIndex = 75
        Me.TextBox749.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox750
        '
        Me.TextBox750.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox750.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox750.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox750.Location = New System.Drawing.Point(52, 206)
        Me.TextBox750.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox750.Name = "TextBox750"
        Me.TextBox750.ReadOnly = True
        Me.TextBox750.Size = New System.Drawing.Size(200, 22)
        Me.TextBox750.TabIndex = 64
        Me.TextBox750.Text = "1/8"""
        '
        'TextBox751
        '
        Me.TextBox751.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox751.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox751.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox751.Location = New System.Drawing.Point(52, 250)
        Me.TextBox751.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox751.Name = "TextBox751"
        Me.TextBox751.ReadOnly = True
        Me.TextBox751.Size = New System.Drawing.Size(200, 22)
        Me.TextBox751.TabIndex = 66
        Me.TextBox751.Text = "3/8"""
        '
        'TextBox752
        '
        Me.TextBox752.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox752.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox752.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox752.Location = New System.Drawing.Point(535, 228)
        Me.TextBox752.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox752.Name = "TextBox752"
        Me.TextBox752.ReadOnly = True
        Me.TextBox752.Size = New System.Drawing.Size(52, 22)
        Me.TextBox752.TabIndex = 77
        Me.TextBox752.Text = "-"
        Me.TextBox752.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox753
        '
        Me.TextBox753.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox753.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox753.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox753.Location = New System.Drawing.Point(584, 228)
        Me.TextBox753.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox753.Name = "TextBox753"
        Me.TextBox753.ReadOnly = True
        Me.TextBox753.Size = New System.Drawing.Size(79, 22)
        Me.TextBox753.TabIndex = 76
        Me.TextBox753.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox754
        '
        Me.TextBox754.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox754.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox754.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox754.Location = New System.Drawing.Point(52, 228)
        Me.TextBox754.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox754.Name = "TextBox754"
        Me.TextBox754.ReadOnly = True
        Me.TextBox754.Size = New System.Drawing.Size(200, 22)
        Me.TextBox754.TabIndex = 65
        Me.TextBox754.Text = "1/4"""
        '
        'GroupBox28
        '
        Me.GroupBox28.Controls.Add(Me.TextBox773)
        Me.GroupBox28.Controls.Add(Me.TextBox1035)
        Me.GroupBox28.Controls.Add(Me.TextBox1036)
        Me.GroupBox28.Controls.Add(Me.TextBox1037)
        Me.GroupBox28.Controls.Add(Me.TextBox1038)
        Me.GroupBox28.Controls.Add(Me.TextBox1039)
        Me.GroupBox28.Controls.Add(Me.TextBox1040)
        Me.GroupBox28.Controls.Add(Me.TextBox1041)
        Me.GroupBox28.Controls.Add(Me.TextBox1042)
        Me.GroupBox28.Controls.Add(Me.TextBox1043)
        Me.GroupBox28.Controls.Add(Me.TextBox1044)
        Me.GroupBox28.Controls.Add(Me.TextBox1045)
        Me.GroupBox28.Controls.Add(Me.TextBox1046)
        Me.GroupBox28.Controls.Add(Me.TextBox755)
        Me.GroupBox28.Controls.Add(Me.TextBox756)
        Me.GroupBox28.Controls.Add(Me.TextBox757)
        Me.GroupBox28.Controls.Add(Me.TextBox759)
        Me.GroupBox28.Controls.Add(Me.TextBox760)
        Me.GroupBox28.Controls.Add(Me.TextBox762)
        Me.GroupBox28.Controls.Add(Me.TextBox764)
        Me.GroupBox28.Controls.Add(Me.TextBox765)
        Me.GroupBox28.Controls.Add(Me.TextBox766)
        Me.GroupBox28.Controls.Add(Me.TextBox768)
        Me.GroupBox28.Controls.Add(Me.TextBox769)
        Me.GroupBox28.Controls.Add(Me.TextBox770)
        Me.GroupBox28.Controls.Add(Me.TextBox772)
        Me.GroupBox28.Controls.Add(Me.TextBox774)
        Me.GroupBox28.Controls.Add(Me.TextBox775)
        Me.GroupBox28.Controls.Add(Me.TextBox776)
        Me.GroupBox28.Controls.Add(Me.TextBox777)
        Me.GroupBox28.Controls.Add(Me.TextBox778)
        Me.GroupBox28.Controls.Add(Me.TextBox779)
        Me.GroupBox28.Controls.Add(Me.TextBox780)
        Me.GroupBox28.Controls.Add(Me.TextBox781)
        Me.GroupBox28.Controls.Add(Me.TextBox782)
        Me.GroupBox28.Location = New System.Drawing.Point(52, 8659)
        Me.GroupBox28.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox28.Size = New System.Drawing.Size(715, 313)
        Me.GroupBox28.TabIndex = 107
        Me.GroupBox28.TabStop = False
        '
        'TextBox773
        '
        Me.TextBox773.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox773.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox773.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox773.Location = New System.Drawing.Point(535, 206)
        Me.TextBox773.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox773.Name = "TextBox773"
        Me.TextBox773.ReadOnly = True
        Me.TextBox773.Size = New System.Drawing.Size(52, 22)
        Me.TextBox773.TabIndex = 74
        Me.TextBox773.Text = "-"
        Me.TextBox773.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1035
        '
        Me.TextBox1035.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox1035.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1035.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1035.Location = New System.Drawing.Point(329, 272)
        Me.TextBox1035.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1035.Name = "TextBox1035"
        Me.TextBox1035.ReadOnly = True
        Me.TextBox1035.Size = New System.Drawing.Size(54, 22)
        Me.TextBox1035.TabIndex = 371
        Me.TextBox1035.Text = "-"
        Me.TextBox1035.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1036
        '
        Me.TextBox1036.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox1036.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1036.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1036.Location = New System.Drawing.Point(379, 272)
        Me.TextBox1036.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1036.Name = "TextBox1036"
        Me.TextBox1036.ReadOnly = True
        Me.TextBox1036.Size = New System.Drawing.Size(79, 22)
        Me.TextBox1036.TabIndex = 370
        Me.TextBox1036.Text = "0.025"
        Me.TextBox1036.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1037
        '
        Me.TextBox1037.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox1037.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1037.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1037.Location = New System.Drawing.Point(251, 272)
        Me.TextBox1037.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1037.Name = "TextBox1037"
        Me.TextBox1037.ReadOnly = True
        Me.TextBox1037.Size = New System.Drawing.Size(79, 22)
        Me.TextBox1037.TabIndex = 369
        Me.TextBox1037.Text = "0.023"
        Me.TextBox1037.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1038
        '
        Me.TextBox1038.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox1038.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1038.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1038.Location = New System.Drawing.Point(329, 250)
        Me.TextBox1038.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1038.Name = "TextBox1038"
        Me.TextBox1038.ReadOnly = True
        Me.TextBox1038.Size = New System.Drawing.Size(54, 22)
        Me.TextBox1038.TabIndex = 368
        Me.TextBox1038.Text = "-"
        Me.TextBox1038.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1039
        '
        Me.TextBox1039.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox1039.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1039.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1039.Location = New System.Drawing.Point(379, 250)
        Me.TextBox1039.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1039.Name = "TextBox1039"
        Me.TextBox1039.ReadOnly = True
        Me.TextBox1039.Size = New System.Drawing.Size(79, 22)
        Me.TextBox1039.TabIndex = 367
        Me.TextBox1039.Text = "0.018"
        Me.TextBox1039.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1040
        '
        Me.TextBox1040.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox1040.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1040.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1040.Location = New System.Drawing.Point(251, 250)
        Me.TextBox1040.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1040.Name = "TextBox1040"
        Me.TextBox1040.ReadOnly = True
        Me.TextBox1040.Size = New System.Drawing.Size(79, 22)
        Me.TextBox1040.TabIndex = 366
        Me.TextBox1040.Text = "0.015"
        Me.TextBox1040.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1041
        '
        Me.TextBox1041.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox1041.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1041.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1041.Location = New System.Drawing.Point(329, 228)
        Me.TextBox1041.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1041.Name = "TextBox1041"
        Me.TextBox1041.ReadOnly = True
        Me.TextBox1041.Size = New System.Drawing.Size(54, 22)
        Me.TextBox1041.TabIndex = 365
        Me.TextBox1041.Text = "-"
        Me.TextBox1041.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1042
        '
        Me.TextBox1042.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox1042.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1042.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1042.Location = New System.Drawing.Point(379, 228)
        Me.TextBox1042.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1042.Name = "TextBox1042"
        Me.TextBox1042.ReadOnly = True
        Me.TextBox1042.Size = New System.Drawing.Size(79, 22)
        Me.TextBox1042.TabIndex = 364
        Me.TextBox1042.Text = "0.012"
        Me.TextBox1042.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1043
        '
        Me.TextBox1043.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox1043.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1043.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1043.Location = New System.Drawing.Point(251, 228)
        Me.TextBox1043.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1043.Name = "TextBox1043"
        Me.TextBox1043.ReadOnly = True
        Me.TextBox1043.Size = New System.Drawing.Size(79, 22)
        Me.TextBox1043.TabIndex = 363
        Me.TextBox1043.Text = "0.009"
        Me.TextBox1043.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1044
        '
        Me.TextBox1044.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox1044.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1044.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1044.Location = New System.Drawing.Point(329, 206)
        Me.TextBox1044.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1044.Name = "TextBox1044"
        Me.TextBox1044.ReadOnly = True
        Me.TextBox1044.Size = New System.Drawing.Size(54, 22)
        Me.TextBox1044.TabIndex = 362
        Me.TextBox1044.Text = "-"
        Me.TextBox1044.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1045
        '
        Me.TextBox1045.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox1045.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1045.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1045.Location = New System.Drawing.Point(379, 206)
        Me.TextBox1045.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1045.Name = "TextBox1045"
        Me.TextBox1045.ReadOnly = True
        Me.TextBox1045.Size = New System.Drawing.Size(79, 22)
        Me.TextBox1045.TabIndex = 361
        Me.TextBox1045.Text = "0.005"
        Me.TextBox1045.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1046
        '
        Me.TextBox1046.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox1046.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1046.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1046.Location = New System.Drawing.Point(251, 206)
        Me.TextBox1046.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1046.Name = "TextBox1046"
        Me.TextBox1046.ReadOnly = True
        Me.TextBox1046.Size = New System.Drawing.Size(79, 22)
        Me.TextBox1046.TabIndex = 360
        Me.TextBox1046.Text = "0.003"
        Me.TextBox1046.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox755
        '
        Me.TextBox755.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox755.Location = New System.Drawing.Point(299, 60)
        Me.TextBox755.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox755.Name = "TextBox755"
        Me.TextBox755.ReadOnly = True
        Me.TextBox755.Size = New System.Drawing.Size(118, 26)
        Me.TextBox755.TabIndex = 58
        Me.TextBox755.Text = "Three Flute"
        Me.TextBox755.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox756
        '
        Me.TextBox756.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox756.Location = New System.Drawing.Point(196, 23)
        Me.TextBox756.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox756.Name = "TextBox756"
        Me.TextBox756.ReadOnly = True
        Me.TextBox756.Size = New System.Drawing.Size(321, 29)
        Me.TextBox756.TabIndex = 58
        Me.TextBox756.Text = "HIGH PRESSURE LAMINATE"
        Me.TextBox756.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox757
        '
        Me.TextBox757.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox757.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox757.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox757.Location = New System.Drawing.Point(535, 272)
        Me.TextBox757.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox757.Name = "TextBox757"
        Me.TextBox757.ReadOnly = True
        Me.TextBox757.Size = New System.Drawing.Size(52, 22)
        Me.TextBox757.TabIndex = 83
        Me.TextBox757.Text = "-"
        Me.TextBox757.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox759
        '
        Me.TextBox759.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox759.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox759.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox759.ForeColor = System.Drawing.Color.Gainsboro
        Me.TextBox759.Location = New System.Drawing.Point(250, 133)
        Me.TextBox759.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox759.Multiline = True
        Me.TextBox759.Name = "TextBox759"
        Me.TextBox759.ReadOnly = True
        Me.TextBox759.Size = New System.Drawing.Size(207, 73)
        Me.TextBox759.TabIndex = 62
        Me.TextBox759.Text = vbCrLf & "  Chip Load Range" & vbCrLf & "Low                  High"
        Me.TextBox759.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox760
        '
        Me.TextBox760.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox760.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox760.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox760.Location = New System.Drawing.Point(584, 272)
        Me.TextBox760.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox760.Name = "TextBox760"
        Me.TextBox760.ReadOnly = True
        Me.TextBox760.Size = New System.Drawing.Size(79, 22)
        Me.TextBox760.TabIndex = 82
        Me.TextBox760.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox762
        '
        Me.TextBox762.BackColor = System.Drawing.Color.LawnGreen
        Me.TextBox762.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox762.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox762.Location = New System.Drawing.Point(138, 102)
        Me.TextBox762.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox762.Name = "TextBox762"
        Me.TextBox762.ReadOnly = True
        Me.TextBox762.Size = New System.Drawing.Size(65, 19)
        Me.TextBox762.TabIndex = 59
        Me.TextBox762.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox764
        '
        Me.TextBox764.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox764.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox764.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox764.Location = New System.Drawing.Point(456, 272)
        Me.TextBox764.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox764.Name = "TextBox764"
        Me.TextBox764.ReadOnly = True
        Me.TextBox764.Size = New System.Drawing.Size(79, 22)
        Me.TextBox764.TabIndex = 81
        Me.TextBox764.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox765
        '
        Me.TextBox765.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox765.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox765.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox765.Location = New System.Drawing.Point(456, 206)
        Me.TextBox765.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox765.Name = "TextBox765"
        Me.TextBox765.ReadOnly = True
        Me.TextBox765.Size = New System.Drawing.Size(79, 22)
        Me.TextBox765.TabIndex = 72
        Me.TextBox765.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox766
        '
        Me.TextBox766.BackColor = System.Drawing.Color.LawnGreen
        Me.TextBox766.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox766.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox766.Location = New System.Drawing.Point(52, 102)
        Me.TextBox766.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox766.Name = "TextBox766"
        Me.TextBox766.ReadOnly = True
        Me.TextBox766.Size = New System.Drawing.Size(89, 19)
        Me.TextBox766.TabIndex = 60
        Me.TextBox766.Text = "RPM = "
        Me.TextBox766.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox768
        '
        Me.TextBox768.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox768.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox768.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox768.Location = New System.Drawing.Point(535, 250)
        Me.TextBox768.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox768.Name = "TextBox768"
        Me.TextBox768.ReadOnly = True
        Me.TextBox768.Size = New System.Drawing.Size(52, 22)
        Me.TextBox768.TabIndex = 80
        Me.TextBox768.Text = "-"
        Me.TextBox768.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox769
        '
        Me.TextBox769.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox769.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox769.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox769.Location = New System.Drawing.Point(584, 206)
        Me.TextBox769.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox769.Name = "TextBox769"
        Me.TextBox769.ReadOnly = True
        Me.TextBox769.Size = New System.Drawing.Size(79, 22)
        Me.TextBox769.TabIndex = 73
        Me.TextBox769.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox770
        '
        Me.TextBox770.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox770.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox770.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox770.ForeColor = System.Drawing.Color.Gainsboro
        Me.TextBox770.Location = New System.Drawing.Point(52, 133)
        Me.TextBox770.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox770.Multiline = True
        Me.TextBox770.Name = "TextBox770"
        Me.TextBox770.ReadOnly = True
        Me.TextBox770.Size = New System.Drawing.Size(200, 73)
        Me.TextBox770.TabIndex = 61
        Me.TextBox770.Text = vbCrLf & vbCrLf & "Tool Diameter"
        '
        'TextBox772
        '
        Me.TextBox772.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox772.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox772.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox772.Location = New System.Drawing.Point(584, 250)
        Me.TextBox772.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox772.Name = "TextBox772"
        Me.TextBox772.ReadOnly = True
        Me.TextBox772.Size = New System.Drawing.Size(79, 22)
        Me.TextBox772.TabIndex = 79
        Me.TextBox772.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox774
        '
        Me.TextBox774.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox774.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox774.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox774.ForeColor = System.Drawing.Color.Gainsboro
        Me.TextBox774.Location = New System.Drawing.Point(456, 133)
        Me.TextBox774.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox774.Multiline = True
        Me.TextBox774.Name = "TextBox774"
        Me.TextBox774.ReadOnly = True
        Me.TextBox774.Size = New System.Drawing.Size(207, 73)
        Me.TextBox774.TabIndex = 63
        Me.TextBox774.Text = "   Feed Rate" & vbCrLf & "  Inch/Min. Range" & vbCrLf & "Low                  High"
        Me.TextBox774.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox775
        '
        Me.TextBox775.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox775.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox775.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox775.Location = New System.Drawing.Point(52, 272)
        Me.TextBox775.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox775.Name = "TextBox775"
        Me.TextBox775.ReadOnly = True
        Me.TextBox775.Size = New System.Drawing.Size(200, 22)
        Me.TextBox775.TabIndex = 67
        Me.TextBox775.Text = "1/2"" and up"
        '
        'TextBox776
        '
        Me.TextBox776.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox776.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox776.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox776.Location = New System.Drawing.Point(456, 250)
        Me.TextBox776.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox776.Name = "TextBox776"
        Me.TextBox776.ReadOnly = True
        Me.TextBox776.Size = New System.Drawing.Size(79, 22)
        Me.TextBox776.TabIndex = 78
        Me.TextBox776.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox777
        '
        Me.TextBox777.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox777.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox777.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox777.Location = New System.Drawing.Point(456, 228)
        Me.TextBox777.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox777.Name = "TextBox777"
        Me.TextBox777.ReadOnly = True
        Me.TextBox777.Size = New System.Drawing.Size(79, 22)
        Me.TextBox777.TabIndex = 75
        Me.TextBox777.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox778
        '
        Me.TextBox778.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox778.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox778.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox778.Location = New System.Drawing.Point(52, 206)
        Me.TextBox778.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox778.Name = "TextBox778"
        Me.TextBox778.ReadOnly = True
        Me.TextBox778.Size = New System.Drawing.Size(200, 22)
        Me.TextBox778.TabIndex = 64
        Me.TextBox778.Text = "1/8"""
        '
        'TextBox779
        '
        Me.TextBox779.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox779.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox779.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox779.Location = New System.Drawing.Point(52, 250)
        Me.TextBox779.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox779.Name = "TextBox779"
        Me.TextBox779.ReadOnly = True
        Me.TextBox779.Size = New System.Drawing.Size(200, 22)
        Me.TextBox779.TabIndex = 66
        Me.TextBox779.Text = "3/8"""
        '
        'TextBox780
        '
        Me.TextBox780.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox780.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox780.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox780.Location = New System.Drawing.Point(535, 228)
        Me.TextBox780.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox780.Name = "TextBox780"
        Me.TextBox780.ReadOnly = True
        Me.TextBox780.Size = New System.Drawing.Size(52, 22)
        Me.TextBox780.TabIndex = 77
        Me.TextBox780.Text = "-"
        Me.TextBox780.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox781
        '
        Me.TextBox781.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox781.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox781.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox781.Location = New System.Drawing.Point(584, 228)
        Me.TextBox781.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox781.Name = "TextBox781"
        Me.TextBox781.ReadOnly = True
        Me.TextBox781.Size = New System.Drawing.Size(79, 22)
        Me.TextBox781.TabIndex = 76
        Me.TextBox781.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox782
        '
        Me.TextBox782.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox782.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox782.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox782.Location = New System.Drawing.Point(52, 228)
        Me.TextBox782.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox782.Name = "TextBox782"
        Me.TextBox782.ReadOnly = True
        Me.TextBox782.Size = New System.Drawing.Size(200, 22)
        Me.TextBox782.TabIndex = 65
        Me.TextBox782.Text = "1/4"""
        '
        'GroupBox29
        '
        Me.GroupBox29.Controls.Add(Me.TextBox801)
        Me.GroupBox29.Controls.Add(Me.TextBox1047)
        Me.GroupBox29.Controls.Add(Me.TextBox1048)
        Me.GroupBox29.Controls.Add(Me.TextBox1049)
        Me.GroupBox29.Controls.Add(Me.TextBox1050)
        Me.GroupBox29.Controls.Add(Me.TextBox1051)
        Me.GroupBox29.Controls.Add(Me.TextBox1052)
        Me.GroupBox29.Controls.Add(Me.TextBox1053)
        Me.GroupBox29.Controls.Add(Me.TextBox1054)
        Me.GroupBox29.Controls.Add(Me.TextBox1055)
        Me.GroupBox29.Controls.Add(Me.TextBox1056)
        Me.GroupBox29.Controls.Add(Me.TextBox1057)
        Me.GroupBox29.Controls.Add(Me.TextBox1058)
        Me.GroupBox29.Controls.Add(Me.TextBox783)
        Me.GroupBox29.Controls.Add(Me.TextBox784)
        Me.GroupBox29.Controls.Add(Me.TextBox785)
        Me.GroupBox29.Controls.Add(Me.TextBox787)
        Me.GroupBox29.Controls.Add(Me.TextBox788)
        Me.GroupBox29.Controls.Add(Me.TextBox790)
        Me.GroupBox29.Controls.Add(Me.TextBox792)
        Me.GroupBox29.Controls.Add(Me.TextBox793)
        Me.GroupBox29.Controls.Add(Me.TextBox794)
        Me.GroupBox29.Controls.Add(Me.TextBox796)
        Me.GroupBox29.Controls.Add(Me.TextBox797)
        Me.GroupBox29.Controls.Add(Me.TextBox798)
        Me.GroupBox29.Controls.Add(Me.TextBox800)
        Me.GroupBox29.Controls.Add(Me.TextBox802)
        Me.GroupBox29.Controls.Add(Me.TextBox803)
        Me.GroupBox29.Controls.Add(Me.TextBox804)
        Me.GroupBox29.Controls.Add(Me.TextBox805)
        Me.GroupBox29.Controls.Add(Me.TextBox806)
        Me.GroupBox29.Controls.Add(Me.TextBox807)
        Me.GroupBox29.Controls.Add(Me.TextBox808)
        Me.GroupBox29.Controls.Add(Me.TextBox809)
        Me.GroupBox29.Controls.Add(Me.TextBox810)
        Me.GroupBox29.Location = New System.Drawing.Point(52, 8980)
        Me.GroupBox29.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox29.Size = New System.Drawing.Size(716, 313)
        Me.GroupBox29.TabIndex = 108
        Me.GroupBox29.TabStop = False
        '
        'TextBox801
        '
        Me.TextBox801.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox801.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox801.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox801.Location = New System.Drawing.Point(535, 206)
        Me.TextBox801.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox801.Name = "TextBox801"
        Me.TextBox801.ReadOnly = True
        Me.TextBox801.Size = New System.Drawing.Size(52, 22)
        Me.TextBox801.TabIndex = 74
        Me.TextBox801.Text = "-"
        Me.TextBox801.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1047
        '
        Me.TextBox1047.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox1047.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1047.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1047.Location = New System.Drawing.Point(329, 272)
        Me.TextBox1047.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1047.Name = "TextBox1047"
        Me.TextBox1047.ReadOnly = True
        Me.TextBox1047.Size = New System.Drawing.Size(54, 22)
        Me.TextBox1047.TabIndex = 383
        Me.TextBox1047.Text = "-"
        Me.TextBox1047.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1048
        '
        Me.TextBox1048.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox1048.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1048.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1048.Location = New System.Drawing.Point(379, 272)
        Me.TextBox1048.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1048.Name = "TextBox1048"
        Me.TextBox1048.ReadOnly = True
        Me.TextBox1048.Size = New System.Drawing.Size(79, 22)
        Me.TextBox1048.TabIndex = 382
        Me.TextBox1048.Text = "0.026"
        Me.TextBox1048.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1049
        '
        Me.TextBox1049.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox1049.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1049.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1049.Location = New System.Drawing.Point(251, 272)
        Me.TextBox1049.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1049.Name = "TextBox1049"
        Me.TextBox1049.ReadOnly = True
        Me.TextBox1049.Size = New System.Drawing.Size(79, 22)
        Me.TextBox1049.TabIndex = 381
        Me.TextBox1049.Text = "0.024"
        Me.TextBox1049.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1050
        '
        Me.TextBox1050.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox1050.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1050.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1050.Location = New System.Drawing.Point(329, 250)
        Me.TextBox1050.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1050.Name = "TextBox1050"
        Me.TextBox1050.ReadOnly = True
        Me.TextBox1050.Size = New System.Drawing.Size(54, 22)
        Me.TextBox1050.TabIndex = 380
        Me.TextBox1050.Text = "-"
        Me.TextBox1050.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1051
        '
        Me.TextBox1051.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox1051.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1051.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1051.Location = New System.Drawing.Point(379, 250)
        Me.TextBox1051.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1051.Name = "TextBox1051"
        Me.TextBox1051.ReadOnly = True
        Me.TextBox1051.Size = New System.Drawing.Size(79, 22)
        Me.TextBox1051.TabIndex = 379
        Me.TextBox1051.Text = "0.018"
        Me.TextBox1051.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1052
        '
        Me.TextBox1052.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox1052.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1052.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1052.Location = New System.Drawing.Point(251, 250)
        Me.TextBox1052.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1052.Name = "TextBox1052"
        Me.TextBox1052.ReadOnly = True
        Me.TextBox1052.Size = New System.Drawing.Size(79, 22)
        Me.TextBox1052.TabIndex = 378
        Me.TextBox1052.Text = "0.017"
        Me.TextBox1052.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1053
        '
        Me.TextBox1053.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox1053.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1053.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1053.Location = New System.Drawing.Point(329, 228)
        Me.TextBox1053.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1053.Name = "TextBox1053"
        Me.TextBox1053.ReadOnly = True
        Me.TextBox1053.Size = New System.Drawing.Size(54, 22)
        Me.TextBox1053.TabIndex = 377
        Me.TextBox1053.Text = "-"
        Me.TextBox1053.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1054
        '
        Me.TextBox1054.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox1054.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1054.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1054.Location = New System.Drawing.Point(379, 228)
        Me.TextBox1054.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1054.Name = "TextBox1054"
        Me.TextBox1054.ReadOnly = True
        Me.TextBox1054.Size = New System.Drawing.Size(79, 22)
        Me.TextBox1054.TabIndex = 376
        Me.TextBox1054.Text = "0.012"
        Me.TextBox1054.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1055
        '
        Me.TextBox1055.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox1055.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1055.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1055.Location = New System.Drawing.Point(251, 228)
        Me.TextBox1055.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1055.Name = "TextBox1055"
        Me.TextBox1055.ReadOnly = True
        Me.TextBox1055.Size = New System.Drawing.Size(79, 22)
        Me.TextBox1055.TabIndex = 375
        Me.TextBox1055.Text = "0.011"
        Me.TextBox1055.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1056
        '
        Me.TextBox1056.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox1056.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1056.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1056.Location = New System.Drawing.Point(329, 206)
        Me.TextBox1056.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1056.Name = "TextBox1056"
        Me.TextBox1056.ReadOnly = True
        Me.TextBox1056.Size = New System.Drawing.Size(54, 22)
        Me.TextBox1056.TabIndex = 374
        Me.TextBox1056.Text = "-"
        Me.TextBox1056.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1057
        '
        Me.TextBox1057.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox1057.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1057.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1057.Location = New System.Drawing.Point(379, 206)
        Me.TextBox1057.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1057.Name = "TextBox1057"
        Me.TextBox1057.ReadOnly = True
        Me.TextBox1057.Size = New System.Drawing.Size(79, 22)
        Me.TextBox1057.TabIndex = 373
        Me.TextBox1057.Text = "0.005"
        Me.TextBox1057.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1058
        '
        Me.TextBox1058.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox1058.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1058.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1058.Location = New System.Drawing.Point(251, 206)
        Me.TextBox1058.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1058.Name = "TextBox1058"
        Me.TextBox1058.ReadOnly = True
        Me.TextBox1058.Size = New System.Drawing.Size(79, 22)
        Me.TextBox1058.TabIndex = 372
        Me.TextBox1058.Text = "0.004"
        Me.TextBox1058.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox783
        '
        Me.TextBox783.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox783.Location = New System.Drawing.Point(299, 60)
        Me.TextBox783.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox783.Name = "TextBox783"
        Me.TextBox783.ReadOnly = True
        Me.TextBox783.Size = New System.Drawing.Size(118, 26)
        Me.TextBox783.TabIndex = 58
        Me.TextBox783.Text = "Single Flute"
        Me.TextBox783.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox784
        '
        Me.TextBox784.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox784.Location = New System.Drawing.Point(290, 23)
        Me.TextBox784.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox784.Name = "TextBox784"
        Me.TextBox784.ReadOnly = True
        Me.TextBox784.Size = New System.Drawing.Size(133, 29)
        Me.TextBox784.TabIndex = 58
        Me.TextBox784.Text = "PHENOLIC"
        Me.TextBox784.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox785
        '
        Me.TextBox785.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox785.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox785.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox785.Location = New System.Drawing.Point(535, 272)
        Me.TextBox785.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox785.Name = "TextBox785"
        Me.TextBox785.ReadOnly = True
        Me.TextBox785.Size = New System.Drawing.Size(52, 22)
        Me.TextBox785.TabIndex = 83
        Me.TextBox785.Text = "-"
        Me.TextBox785.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox787
        '
        Me.TextBox787.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox787.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox787.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox787.ForeColor = System.Drawing.Color.Gainsboro
        Me.TextBox787.Location = New System.Drawing.Point(250, 133)
        Me.TextBox787.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox787.Multiline = True
        Me.TextBox787.Name = "TextBox787"
        Me.TextBox787.ReadOnly = True
        Me.TextBox787.Size = New System.Drawing.Size(207, 73)
        Me.TextBox787.TabIndex = 62
        Me.TextBox787.Text = vbCrLf & "  Chip Load Range" & vbCrLf & "Low                  High"
        Me.TextBox787.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox788
        '
        Me.TextBox788.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox788.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox788.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox788.Location = New System.Drawing.Point(584, 272)
        Me.TextBox788.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox788.Name = "TextBox788"
        Me.TextBox788.ReadOnly = True
        Me.TextBox788.Size = New System.Drawing.Size(79, 22)
    End Sub

End Class
