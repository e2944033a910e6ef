Partial Friend Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart10()
        Me.TextBox406.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox406.Multiline = True
        Me.TextBox406.Name = "TextBox406"
        Me.TextBox406.ReadOnly = True
        Me.TextBox406.Size = New System.Drawing.Size(200, 73)
        Me.TextBox406.TabIndex = 61
        Me.TextBox406.Text = vbCrLf & vbCrLf & "Tool Diameter"
        '
        'TextBox408
        '
        Me.TextBox408.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox408.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox408.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox408.Location = New System.Drawing.Point(584, 250)
        Me.TextBox408.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox408.Name = "TextBox408"
        Me.TextBox408.ReadOnly = True
        Me.TextBox408.Size = New System.Drawing.Size(79, 22)
        Me.TextBox408.TabIndex = 79
        Me.TextBox408.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox410
        '
        Me.TextBox410.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox410.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox410.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox410.ForeColor = System.Drawing.Color.Gainsboro
        Me.TextBox410.Location = New System.Drawing.Point(456, 133)
        Me.TextBox410.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox410.Multiline = True
        Me.TextBox410.Name = "TextBox410"
        Me.TextBox410.ReadOnly = True
        Me.TextBox410.Size = New System.Drawing.Size(207, 73)
        Me.TextBox410.TabIndex = 63
        Me.TextBox410.Text = "   Feed Rate" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  Inch/Min. Range" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Low                  High"
        Me.TextBox410.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox411
        '
        Me.TextBox411.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox411.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox411.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox411.Location = New System.Drawing.Point(52, 272)
        Me.TextBox411.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox411.Name = "TextBox411"
        Me.TextBox411.ReadOnly = True
        Me.TextBox411.Size = New System.Drawing.Size(200, 22)
        Me.TextBox411.TabIndex = 67
        Me.TextBox411.Text = "1/2"" and up"
        '
        'TextBox412
        '
        Me.TextBox412.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox412.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox412.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox412.Location = New System.Drawing.Point(456, 250)
        Me.TextBox412.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox412.Name = "TextBox412"
        Me.TextBox412.ReadOnly = True
        Me.TextBox412.Size = New System.Drawing.Size(79, 22)
        Me.TextBox412.TabIndex = 78
        Me.TextBox412.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox413
        '
        Me.TextBox413.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox413.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox413.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox413.Location = New System.Drawing.Point(456, 228)
        Me.TextBox413.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox413.Name = "TextBox413"
        Me.TextBox413.ReadOnly = True
        Me.TextBox413.Size = New System.Drawing.Size(79, 22)
        Me.TextBox413.TabIndex = 75
        Me.TextBox413.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox414
        '
        Me.TextBox414.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox414.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox414.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox414.Location = New System.Drawing.Point(52, 206)
        Me.TextBox414.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox414.Name = "TextBox414"
        Me.TextBox414.ReadOnly = True
        Me.TextBox414.Size = New System.Drawing.Size(200, 22)
        Me.TextBox414.TabIndex = 64
        Me.TextBox414.Text = "1/8"""
        '
        'TextBox415
        '
        Me.TextBox415.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox415.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox415.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox415.Location = New System.Drawing.Point(52, 250)
        Me.TextBox415.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox415.Name = "TextBox415"
        Me.TextBox415.ReadOnly = True
        Me.TextBox415.Size = New System.Drawing.Size(200, 22)
        Me.TextBox415.TabIndex = 66
        Me.TextBox415.Text = "3/8"""
        '
        'TextBox416
        '
        Me.TextBox416.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox416.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox416.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox416.Location = New System.Drawing.Point(535, 228)
        Me.TextBox416.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox416.Name = "TextBox416"
        Me.TextBox416.ReadOnly = True
        Me.TextBox416.Size = New System.Drawing.Size(52, 22)
        Me.TextBox416.TabIndex = 77
        Me.TextBox416.Text = "-"
        Me.TextBox416.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox417
        '
        Me.TextBox417.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox417.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox417.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox417.Location = New System.Drawing.Point(584, 228)
        Me.TextBox417.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox417.Name = "TextBox417"
        Me.TextBox417.ReadOnly = True
        Me.TextBox417.Size = New System.Drawing.Size(79, 22)
        Me.TextBox417.TabIndex = 76
        Me.TextBox417.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox418
        '
        Me.TextBox418.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox418.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox418.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox418.Location = New System.Drawing.Point(52, 228)
        Me.TextBox418.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox418.Name = "TextBox418"
        Me.TextBox418.ReadOnly = True
        Me.TextBox418.Size = New System.Drawing.Size(200, 22)
        Me.TextBox418.TabIndex = 65
        Me.TextBox418.Text = "1/4"""
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.TextBox437)
        Me.GroupBox16.Controls.Add(Me.TextBox891)
        Me.GroupBox16.Controls.Add(Me.TextBox419)
        Me.GroupBox16.Controls.Add(Me.TextBox892)
        Me.GroupBox16.Controls.Add(Me.TextBox420)
        Me.GroupBox16.Controls.Add(Me.TextBox893)
        Me.GroupBox16.Controls.Add(Me.TextBox421)
        Me.GroupBox16.Controls.Add(Me.TextBox894)
        Me.GroupBox16.Controls.Add(Me.TextBox895)
        Me.GroupBox16.Controls.Add(Me.TextBox423)
        Me.GroupBox16.Controls.Add(Me.TextBox896)
        Me.GroupBox16.Controls.Add(Me.TextBox424)
        Me.GroupBox16.Controls.Add(Me.TextBox897)
        Me.GroupBox16.Controls.Add(Me.TextBox426)
        Me.GroupBox16.Controls.Add(Me.TextBox898)
        Me.GroupBox16.Controls.Add(Me.TextBox428)
        Me.GroupBox16.Controls.Add(Me.TextBox899)
        Me.GroupBox16.Controls.Add(Me.TextBox429)
        Me.GroupBox16.Controls.Add(Me.TextBox900)
        Me.GroupBox16.Controls.Add(Me.TextBox901)
        Me.GroupBox16.Controls.Add(Me.TextBox430)
        Me.GroupBox16.Controls.Add(Me.TextBox902)
        Me.GroupBox16.Controls.Add(Me.TextBox432)
        Me.GroupBox16.Controls.Add(Me.TextBox433)
        Me.GroupBox16.Controls.Add(Me.TextBox434)
        Me.GroupBox16.Controls.Add(Me.TextBox436)
        Me.GroupBox16.Controls.Add(Me.TextBox438)
        Me.GroupBox16.Controls.Add(Me.TextBox439)
        Me.GroupBox16.Controls.Add(Me.TextBox440)
        Me.GroupBox16.Controls.Add(Me.TextBox441)
        Me.GroupBox16.Controls.Add(Me.TextBox442)
        Me.GroupBox16.Controls.Add(Me.TextBox443)
        Me.GroupBox16.Controls.Add(Me.TextBox444)
        Me.GroupBox16.Controls.Add(Me.TextBox445)
        Me.GroupBox16.Controls.Add(Me.TextBox446)
        Me.GroupBox16.Location = New System.Drawing.Point(54, 4816)
        Me.GroupBox16.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox16.Size = New System.Drawing.Size(715, 310)
        Me.GroupBox16.TabIndex = 95
        Me.GroupBox16.TabStop = False
        '
        'TextBox437
        '
        Me.TextBox437.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox437.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox437.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox437.Location = New System.Drawing.Point(535, 206)
        Me.TextBox437.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox437.Name = "TextBox437"
        Me.TextBox437.ReadOnly = True
        Me.TextBox437.Size = New System.Drawing.Size(52, 22)
        Me.TextBox437.TabIndex = 74
        Me.TextBox437.Text = "-"
        Me.TextBox437.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox891
        '
        Me.TextBox891.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox891.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox891.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox891.Location = New System.Drawing.Point(329, 272)
        Me.TextBox891.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox891.Name = "TextBox891"
        Me.TextBox891.ReadOnly = True
        Me.TextBox891.Size = New System.Drawing.Size(54, 22)
        Me.TextBox891.TabIndex = 227
        Me.TextBox891.Text = "-"
        Me.TextBox891.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox419
        '
        Me.TextBox419.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox419.Location = New System.Drawing.Point(299, 60)
        Me.TextBox419.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox419.Name = "TextBox419"
        Me.TextBox419.ReadOnly = True
        Me.TextBox419.Size = New System.Drawing.Size(118, 26)
        Me.TextBox419.TabIndex = 58
        Me.TextBox419.Text = "Three Flute"
        Me.TextBox419.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox892
        '
        Me.TextBox892.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox892.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox892.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox892.Location = New System.Drawing.Point(379, 272)
        Me.TextBox892.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox892.Name = "TextBox892"
        Me.TextBox892.ReadOnly = True
        Me.TextBox892.Size = New System.Drawing.Size(79, 22)
        Me.TextBox892.TabIndex = 226
        Me.TextBox892.Text = "0.016"
        Me.TextBox892.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox420
        '
        Me.TextBox420.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox420.Location = New System.Drawing.Point(260, 23)
        Me.TextBox420.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox420.Name = "TextBox420"
        Me.TextBox420.ReadOnly = True
        Me.TextBox420.Size = New System.Drawing.Size(194, 29)
        Me.TextBox420.TabIndex = 58
        Me.TextBox420.Text = "SOFT PLASTIC"
        Me.TextBox420.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox893
        '
        Me.TextBox893.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox893.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox893.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox893.Location = New System.Drawing.Point(251, 272)
        Me.TextBox893.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox893.Name = "TextBox893"
        Me.TextBox893.ReadOnly = True
        Me.TextBox893.Size = New System.Drawing.Size(79, 22)
        Me.TextBox893.TabIndex = 225
        Me.TextBox893.Text = "0.012"
        Me.TextBox893.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox421
        '
        Me.TextBox421.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox421.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox421.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox421.Location = New System.Drawing.Point(535, 272)
        Me.TextBox421.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox421.Name = "TextBox421"
        Me.TextBox421.ReadOnly = True
        Me.TextBox421.Size = New System.Drawing.Size(52, 22)
        Me.TextBox421.TabIndex = 83
        Me.TextBox421.Text = "-"
        Me.TextBox421.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox894
        '
        Me.TextBox894.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox894.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox894.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox894.Location = New System.Drawing.Point(329, 250)
        Me.TextBox894.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox894.Name = "TextBox894"
        Me.TextBox894.ReadOnly = True
        Me.TextBox894.Size = New System.Drawing.Size(54, 22)
        Me.TextBox894.TabIndex = 224
        Me.TextBox894.Text = "-"
        Me.TextBox894.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox895
        '
        Me.TextBox895.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox895.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox895.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox895.Location = New System.Drawing.Point(379, 250)
        Me.TextBox895.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox895.Name = "TextBox895"
        Me.TextBox895.ReadOnly = True
        Me.TextBox895.Size = New System.Drawing.Size(79, 22)
        Me.TextBox895.TabIndex = 223
        Me.TextBox895.Text = "0.012"
        Me.TextBox895.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox423
        '
        Me.TextBox423.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox423.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox423.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox423.ForeColor = System.Drawing.Color.Gainsboro
        Me.TextBox423.Location = New System.Drawing.Point(250, 133)
        Me.TextBox423.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox423.Multiline = True
        Me.TextBox423.Name = "TextBox423"
        Me.TextBox423.ReadOnly = True
        Me.TextBox423.Size = New System.Drawing.Size(207, 73)
        Me.TextBox423.TabIndex = 62
        Me.TextBox423.Text = vbCrLf & "  Chip Load Range" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Low                  High"
        Me.TextBox423.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox896
        '
        Me.TextBox896.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox896.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox896.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox896.Location = New System.Drawing.Point(251, 250)
        Me.TextBox896.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox896.Name = "TextBox896"
        Me.TextBox896.ReadOnly = True
        Me.TextBox896.Size = New System.Drawing.Size(79, 22)
        Me.TextBox896.TabIndex = 222
        Me.TextBox896.Text = "0.010"
        Me.TextBox896.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox424
        '
        Me.TextBox424.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox424.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox424.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox424.Location = New System.Drawing.Point(584, 272)
        Me.TextBox424.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox424.Name = "TextBox424"
        Me.TextBox424.ReadOnly = True
        Me.TextBox424.Size = New System.Drawing.Size(79, 22)
        Me.TextBox424.TabIndex = 82
        Me.TextBox424.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox897
        '
        Me.TextBox897.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox897.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox897.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox897.Location = New System.Drawing.Point(329, 228)
        Me.TextBox897.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox897.Name = "TextBox897"
        Me.TextBox897.ReadOnly = True
        Me.TextBox897.Size = New System.Drawing.Size(54, 22)
        Me.TextBox897.TabIndex = 221
        Me.TextBox897.Text = "-"
        Me.TextBox897.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox426
        '
        Me.TextBox426.BackColor = System.Drawing.Color.LawnGreen
        Me.TextBox426.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox426.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox426.Location = New System.Drawing.Point(138, 102)
        Me.TextBox426.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox426.Name = "TextBox426"
        Me.TextBox426.ReadOnly = True
        Me.TextBox426.Size = New System.Drawing.Size(65, 19)
        Me.TextBox426.TabIndex = 59
        Me.TextBox426.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox898
        '
        Me.TextBox898.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox898.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox898.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox898.Location = New System.Drawing.Point(379, 228)
        Me.TextBox898.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox898.Name = "TextBox898"
        Me.TextBox898.ReadOnly = True
        Me.TextBox898.Size = New System.Drawing.Size(79, 22)
        Me.TextBox898.TabIndex = 220
        Me.TextBox898.Text = "0.010"
        Me.TextBox898.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox428
        '
        Me.TextBox428.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox428.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox428.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox428.Location = New System.Drawing.Point(456, 272)
        Me.TextBox428.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox428.Name = "TextBox428"
        Me.TextBox428.ReadOnly = True
        Me.TextBox428.Size = New System.Drawing.Size(79, 22)
        Me.TextBox428.TabIndex = 81
        Me.TextBox428.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox899
        '
        Me.TextBox899.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox899.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox899.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox899.Location = New System.Drawing.Point(251, 228)
        Me.TextBox899.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox899.Name = "TextBox899"
        Me.TextBox899.ReadOnly = True
        Me.TextBox899.Size = New System.Drawing.Size(79, 22)
        Me.TextBox899.TabIndex = 219
        Me.TextBox899.Text = "0.007"
        Me.TextBox899.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox429
        '
        Me.TextBox429.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox429.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox429.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox429.Location = New System.Drawing.Point(456, 206)
        Me.TextBox429.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox429.Name = "TextBox429"
        Me.TextBox429.ReadOnly = True
        Me.TextBox429.Size = New System.Drawing.Size(79, 22)
        Me.TextBox429.TabIndex = 72
        Me.TextBox429.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox900
        '
        Me.TextBox900.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox900.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox900.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox900.Location = New System.Drawing.Point(329, 206)
        Me.TextBox900.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox900.Name = "TextBox900"
        Me.TextBox900.ReadOnly = True
        Me.TextBox900.Size = New System.Drawing.Size(54, 22)
        Me.TextBox900.TabIndex = 218
        Me.TextBox900.Text = "-"
        Me.TextBox900.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox901
        '
        Me.TextBox901.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox901.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox901.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox901.Location = New System.Drawing.Point(379, 206)
        Me.TextBox901.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox901.Name = "TextBox901"
        Me.TextBox901.ReadOnly = True
        Me.TextBox901.Size = New System.Drawing.Size(79, 22)
        Me.TextBox901.TabIndex = 217
        Me.TextBox901.Text = "0.006"
        Me.TextBox901.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox430
        '
        Me.TextBox430.BackColor = System.Drawing.Color.LawnGreen
        Me.TextBox430.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox430.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox430.Location = New System.Drawing.Point(52, 102)
        Me.TextBox430.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox430.Name = "TextBox430"
        Me.TextBox430.ReadOnly = True
        Me.TextBox430.Size = New System.Drawing.Size(89, 19)
        Me.TextBox430.TabIndex = 60
        Me.TextBox430.Text = "RPM = "
        Me.TextBox430.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox902
        '
        Me.TextBox902.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox902.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox902.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox902.Location = New System.Drawing.Point(251, 206)
        Me.TextBox902.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox902.Name = "TextBox902"
        Me.TextBox902.ReadOnly = True
        Me.TextBox902.Size = New System.Drawing.Size(79, 22)
        Me.TextBox902.TabIndex = 216
        Me.TextBox902.Text = "0.003"
        Me.TextBox902.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox432
        '
        Me.TextBox432.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox432.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox432.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox432.Location = New System.Drawing.Point(535, 250)
        Me.TextBox432.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox432.Name = "TextBox432"
        Me.TextBox432.ReadOnly = True
        Me.TextBox432.Size = New System.Drawing.Size(52, 22)
        Me.TextBox432.TabIndex = 80
        Me.TextBox432.Text = "-"
        Me.TextBox432.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox433
        '
        Me.TextBox433.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox433.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox433.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox433.Location = New System.Drawing.Point(584, 206)
        Me.TextBox433.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox433.Name = "TextBox433"
        Me.TextBox433.ReadOnly = True
        Me.TextBox433.Size = New System.Drawing.Size(79, 22)
        Me.TextBox433.TabIndex = 73
        Me.TextBox433.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox434
        '
        Me.TextBox434.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox434.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox434.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox434.ForeColor = System.Drawing.Color.Gainsboro
        Me.TextBox434.Location = New System.Drawing.Point(52, 133)
        Me.TextBox434.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox434.Multiline = True
        Me.TextBox434.Name = "TextBox434"
        Me.TextBox434.ReadOnly = True
        Me.TextBox434.Size = New System.Drawing.Size(200, 73)
        Me.TextBox434.TabIndex = 61
        Me.TextBox434.Text = vbCrLf & vbCrLf & "Tool Diameter"
        '
        'TextBox436
        '
        Me.TextBox436.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox436.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox436.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox436.Location = New System.Drawing.Point(584, 250)
        Me.TextBox436.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox436.Name = "TextBox436"
        Me.TextBox436.ReadOnly = True
        Me.TextBox436.Size = New System.Drawing.Size(79, 22)
        Me.TextBox436.TabIndex = 79
        Me.TextBox436.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox438
        '
        Me.TextBox438.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox438.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox438.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox438.ForeColor = System.Drawing.Color.Gainsboro
        Me.TextBox438.Location = New System.Drawing.Point(456, 133)
        Me.TextBox438.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox438.Multiline = True
        Me.TextBox438.Name = "TextBox438"
        Me.TextBox438.ReadOnly = True
        Me.TextBox438.Size = New System.Drawing.Size(207, 73)
        Me.TextBox438.TabIndex = 63
        Me.TextBox438.Text = "   Feed Rate" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  Inch/Min. Range" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Low                  High"
        Me.TextBox438.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox439
        '
        Me.TextBox439.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox439.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox439.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox439.Location = New System.Drawing.Point(52, 272)
        Me.TextBox439.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox439.Name = "TextBox439"
        Me.TextBox439.ReadOnly = True
        Me.TextBox439.Size = New System.Drawing.Size(200, 22)
        Me.TextBox439.TabIndex = 67
        Me.TextBox439.Text = "1/2"" and up"
        '
        'TextBox440
        '
        Me.TextBox440.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox440.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox440.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox440.Location = New System.Drawing.Point(456, 250)
        Me.TextBox440.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox440.Name = "TextBox440"
        Me.TextBox440.ReadOnly = True
        Me.TextBox440.Size = New System.Drawing.Size(79, 22)
        Me.TextBox440.TabIndex = 78
        Me.TextBox440.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox441
        '
        Me.TextBox441.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox441.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox441.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox441.Location = New System.Drawing.Point(456, 228)
        Me.TextBox441.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox441.Name = "TextBox441"
        Me.TextBox441.ReadOnly = True
        Me.TextBox441.Size = New System.Drawing.Size(79, 22)
        Me.TextBox441.TabIndex = 75
        Me.TextBox441.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox442
        '
        Me.TextBox442.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox442.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox442.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox442.Location = New System.Drawing.Point(52, 206)
        Me.TextBox442.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox442.Name = "TextBox442"
        Me.TextBox442.ReadOnly = True
        Me.TextBox442.Size = New System.Drawing.Size(200, 22)
        Me.TextBox442.TabIndex = 64
        Me.TextBox442.Text = "1/8"""
        '
        'TextBox443
        '
        Me.TextBox443.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox443.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox443.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox443.Location = New System.Drawing.Point(52, 250)
        Me.TextBox443.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox443.Name = "TextBox443"
        Me.TextBox443.ReadOnly = True
        Me.TextBox443.Size = New System.Drawing.Size(200, 22)
        Me.TextBox443.TabIndex = 66
        Me.TextBox443.Text = "3/8"""
        '
        'TextBox444
        '
        Me.TextBox444.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox444.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox444.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox444.Location = New System.Drawing.Point(535, 228)
        Me.TextBox444.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox444.Name = "TextBox444"
        Me.TextBox444.ReadOnly = True
        Me.TextBox444.Size = New System.Drawing.Size(52, 22)
        Me.TextBox444.TabIndex = 77
        Me.TextBox444.Text = "-"
        Me.TextBox444.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox445
        '
        Me.TextBox445.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox445.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox445.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox445.Location = New System.Drawing.Point(584, 228)
        Me.TextBox445.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox445.Name = "TextBox445"
        Me.TextBox445.ReadOnly = True
        Me.TextBox445.Size = New System.Drawing.Size(79, 22)
        Me.TextBox445.TabIndex = 76
        Me.TextBox445.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox446
        '
        Me.TextBox446.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox446.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox446.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox446.Location = New System.Drawing.Point(52, 228)
        Me.TextBox446.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox446.Name = "TextBox446"
        Me.TextBox446.ReadOnly = True
        Me.TextBox446.Size = New System.Drawing.Size(200, 22)
        Me.TextBox446.TabIndex = 65
        Me.TextBox446.Text = "1/4"""
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.TextBox465)
        Me.GroupBox17.Controls.Add(Me.TextBox903)
        Me.GroupBox17.Controls.Add(Me.TextBox904)
        Me.GroupBox17.Controls.Add(Me.TextBox905)
        Me.GroupBox17.Controls.Add(Me.TextBox906)
        Me.GroupBox17.Controls.Add(Me.TextBox907)
        Me.GroupBox17.Controls.Add(Me.TextBox908)
        Me.GroupBox17.Controls.Add(Me.TextBox909)
        Me.GroupBox17.Controls.Add(Me.TextBox910)
        Me.GroupBox17.Controls.Add(Me.TextBox911)
        Me.GroupBox17.Controls.Add(Me.TextBox912)
        Me.GroupBox17.Controls.Add(Me.TextBox913)
        Me.GroupBox17.Controls.Add(Me.TextBox914)
        Me.GroupBox17.Controls.Add(Me.TextBox447)
        Me.GroupBox17.Controls.Add(Me.TextBox448)
        Me.GroupBox17.Controls.Add(Me.TextBox449)
        Me.GroupBox17.Controls.Add(Me.TextBox451)
        Me.GroupBox17.Controls.Add(Me.TextBox452)
        Me.GroupBox17.Controls.Add(Me.TextBox454)
        Me.GroupBox17.Controls.Add(Me.TextBox456)
        Me.GroupBox17.Controls.Add(Me.TextBox457)
        Me.GroupBox17.Controls.Add(Me.TextBox458)
        Me.GroupBox17.Controls.Add(Me.TextBox460)
        Me.GroupBox17.Controls.Add(Me.TextBox461)
        Me.GroupBox17.Controls.Add(Me.TextBox462)
        Me.GroupBox17.Controls.Add(Me.TextBox464)
        Me.GroupBox17.Controls.Add(Me.TextBox466)
        Me.GroupBox17.Controls.Add(Me.TextBox467)
        Me.GroupBox17.Controls.Add(Me.TextBox468)
        Me.GroupBox17.Controls.Add(Me.TextBox469)
        Me.GroupBox17.Controls.Add(Me.TextBox470)
        Me.GroupBox17.Controls.Add(Me.TextBox471)
        Me.GroupBox17.Controls.Add(Me.TextBox472)
        Me.GroupBox17.Controls.Add(Me.TextBox473)
        Me.GroupBox17.Controls.Add(Me.TextBox474)
        Me.GroupBox17.Location = New System.Drawing.Point(52, 5134)
        Me.GroupBox17.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox17.Size = New System.Drawing.Size(715, 310)
        Me.GroupBox17.TabIndex = 96
        Me.GroupBox17.TabStop = False
        '
        'TextBox465
        '
        Me.TextBox465.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox465.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox465.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox465.Location = New System.Drawing.Point(535, 206)
        Me.TextBox465.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox465.Name = "TextBox465"
        Me.TextBox465.ReadOnly = True
        Me.TextBox465.Size = New System.Drawing.Size(52, 22)
        Me.TextBox465.TabIndex = 74
        Me.TextBox465.Text = "-"
        Me.TextBox465.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox903
        '
        Me.TextBox903.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox903.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox903.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox903.Location = New System.Drawing.Point(329, 272)
        Me.TextBox903.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox903.Name = "TextBox903"
        Me.TextBox903.ReadOnly = True
        Me.TextBox903.Size = New System.Drawing.Size(54, 22)
        Me.TextBox903.TabIndex = 239
        Me.TextBox903.Text = "-"
        Me.TextBox903.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox904
        '
        Me.TextBox904.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox904.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox904.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox904.Location = New System.Drawing.Point(379, 272)
        Me.TextBox904.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox904.Name = "TextBox904"
        Me.TextBox904.ReadOnly = True
        Me.TextBox904.Size = New System.Drawing.Size(79, 22)
        Me.TextBox904.TabIndex = 238
        Me.TextBox904.Text = "0.012"
        Me.TextBox904.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox905
        '
        Me.TextBox905.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox905.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox905.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox905.Location = New System.Drawing.Point(251, 272)
        Me.TextBox905.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox905.Name = "TextBox905"
        Me.TextBox905.ReadOnly = True
        Me.TextBox905.Size = New System.Drawing.Size(79, 22)
        Me.TextBox905.TabIndex = 237
        Me.TextBox905.Text = "0.010"
        Me.TextBox905.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox906
        '
        Me.TextBox906.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox906.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox906.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox906.Location = New System.Drawing.Point(329, 250)
        Me.TextBox906.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox906.Name = "TextBox906"
        Me.TextBox906.ReadOnly = True
        Me.TextBox906.Size = New System.Drawing.Size(54, 22)
        Me.TextBox906.TabIndex = 236
        Me.TextBox906.Text = "-"
        Me.TextBox906.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox907
        '
        Me.TextBox907.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox907.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox907.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox907.Location = New System.Drawing.Point(379, 250)
        Me.TextBox907.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox907.Name = "TextBox907"
        Me.TextBox907.ReadOnly = True
        Me.TextBox907.Size = New System.Drawing.Size(79, 22)
        Me.TextBox907.TabIndex = 235
        Me.TextBox907.Text = "0.010"
        Me.TextBox907.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox908
        '
        Me.TextBox908.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox908.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox908.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox908.Location = New System.Drawing.Point(251, 250)
        Me.TextBox908.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox908.Name = "TextBox908"
        Me.TextBox908.ReadOnly = True
        Me.TextBox908.Size = New System.Drawing.Size(79, 22)
        Me.TextBox908.TabIndex = 234
        Me.TextBox908.Text = "0.008"
        Me.TextBox908.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox909
        '
        Me.TextBox909.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox909.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox909.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox909.Location = New System.Drawing.Point(329, 228)
        Me.TextBox909.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox909.Name = "TextBox909"
        Me.TextBox909.ReadOnly = True
        Me.TextBox909.Size = New System.Drawing.Size(54, 22)
        Me.TextBox909.TabIndex = 233
        Me.TextBox909.Text = "-"
        Me.TextBox909.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox910
        '
        Me.TextBox910.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox910.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox910.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox910.Location = New System.Drawing.Point(379, 228)
        Me.TextBox910.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox910.Name = "TextBox910"
        Me.TextBox910.ReadOnly = True
        Me.TextBox910.Size = New System.Drawing.Size(79, 22)
        Me.TextBox910.TabIndex = 232
        Me.TextBox910.Text = "0.009"
        Me.TextBox910.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox911
        '
        Me.TextBox911.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox911.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox911.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox911.Location = New System.Drawing.Point(251, 228)
        Me.TextBox911.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox911.Name = "TextBox911"
        Me.TextBox911.ReadOnly = True
        Me.TextBox911.Size = New System.Drawing.Size(79, 22)
        Me.TextBox911.TabIndex = 231
        Me.TextBox911.Text = "0.006"
        Me.TextBox911.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox912
        '
        Me.TextBox912.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox912.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox912.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox912.Location = New System.Drawing.Point(329, 206)
        Me.TextBox912.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox912.Name = "TextBox912"
        Me.TextBox912.ReadOnly = True
        Me.TextBox912.Size = New System.Drawing.Size(54, 22)
        Me.TextBox912.TabIndex = 230
        Me.TextBox912.Text = "-"
        Me.TextBox912.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox913
        '
        Me.TextBox913.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox913.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox913.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox913.Location = New System.Drawing.Point(379, 206)
        Me.TextBox913.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox913.Name = "TextBox913"
        Me.TextBox913.ReadOnly = True
        Me.TextBox913.Size = New System.Drawing.Size(79, 22)
        Me.TextBox913.TabIndex = 229
        Me.TextBox913.Text = "0.004"
        Me.TextBox913.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox914
        '
        Me.TextBox914.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox914.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox914.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox914.Location = New System.Drawing.Point(251, 206)
        Me.TextBox914.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox914.Name = "TextBox914"
        Me.TextBox914.ReadOnly = True
        Me.TextBox914.Size = New System.Drawing.Size(79, 22)
        Me.TextBox914.TabIndex = 228
        Me.TextBox914.Text = "0.002"
        Me.TextBox914.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox447
        '
        Me.TextBox447.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox447.Location = New System.Drawing.Point(299, 60)
        Me.TextBox447.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox447.Name = "TextBox447"
        Me.TextBox447.ReadOnly = True
        Me.TextBox447.Size = New System.Drawing.Size(118, 26)
        Me.TextBox447.TabIndex = 58
        Me.TextBox447.Text = "Single Flute"
        Me.TextBox447.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox448
        '
        Me.TextBox448.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub
End Class
