Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        Me.TextBox556.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox556.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox556.Location = New System.Drawing.Point(535, 228)
        Me.TextBox556.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox556.Name = "TextBox556"
        Me.TextBox556.ReadOnly = True
        Me.TextBox556.Size = New System.Drawing.Size(52, 22)
        Me.TextBox556.TabIndex = 77
        Me.TextBox556.Text = "-"
        Me.TextBox556.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox557
        '
        Me.TextBox557.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox557.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox557.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox557.Location = New System.Drawing.Point(584, 228)
        Me.TextBox557.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox557.Name = "TextBox557"
        Me.TextBox557.ReadOnly = True
        Me.TextBox557.Size = New System.Drawing.Size(79, 22)
        Me.TextBox557.TabIndex = 76
        Me.TextBox557.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox558
        '
        Me.TextBox558.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox558.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox558.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox558.Location = New System.Drawing.Point(52, 228)
        Me.TextBox558.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox558.Name = "TextBox558"
        Me.TextBox558.ReadOnly = True
        Me.TextBox558.Size = New System.Drawing.Size(200, 22)
        Me.TextBox558.TabIndex = 65
        Me.TextBox558.Text = "1/4"""
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.TextBox577)
        Me.GroupBox21.Controls.Add(Me.TextBox951)
        Me.GroupBox21.Controls.Add(Me.TextBox952)
        Me.GroupBox21.Controls.Add(Me.TextBox953)
        Me.GroupBox21.Controls.Add(Me.TextBox954)
        Me.GroupBox21.Controls.Add(Me.TextBox955)
        Me.GroupBox21.Controls.Add(Me.TextBox956)
        Me.GroupBox21.Controls.Add(Me.TextBox957)
        Me.GroupBox21.Controls.Add(Me.TextBox958)
        Me.GroupBox21.Controls.Add(Me.TextBox959)
        Me.GroupBox21.Controls.Add(Me.TextBox960)
        Me.GroupBox21.Controls.Add(Me.TextBox961)
        Me.GroupBox21.Controls.Add(Me.TextBox962)
        Me.GroupBox21.Controls.Add(Me.TextBox559)
        Me.GroupBox21.Controls.Add(Me.TextBox560)
        Me.GroupBox21.Controls.Add(Me.TextBox561)
        Me.GroupBox21.Controls.Add(Me.TextBox563)
        Me.GroupBox21.Controls.Add(Me.TextBox564)
        Me.GroupBox21.Controls.Add(Me.TextBox566)
        Me.GroupBox21.Controls.Add(Me.TextBox568)
        Me.GroupBox21.Controls.Add(Me.TextBox569)
        Me.GroupBox21.Controls.Add(Me.TextBox570)
        Me.GroupBox21.Controls.Add(Me.TextBox572)
        Me.GroupBox21.Controls.Add(Me.TextBox573)
        Me.GroupBox21.Controls.Add(Me.TextBox574)
        Me.GroupBox21.Controls.Add(Me.TextBox576)
        Me.GroupBox21.Controls.Add(Me.TextBox578)
        Me.GroupBox21.Controls.Add(Me.TextBox579)
        Me.GroupBox21.Controls.Add(Me.TextBox580)
        Me.GroupBox21.Controls.Add(Me.TextBox581)
        Me.GroupBox21.Controls.Add(Me.TextBox582)
        Me.GroupBox21.Controls.Add(Me.TextBox583)
        Me.GroupBox21.Controls.Add(Me.TextBox584)
        Me.GroupBox21.Controls.Add(Me.TextBox585)
        Me.GroupBox21.Controls.Add(Me.TextBox586)
        Me.GroupBox21.Location = New System.Drawing.Point(52, 6403)
        Me.GroupBox21.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox21.Size = New System.Drawing.Size(715, 311)
        Me.GroupBox21.TabIndex = 100
        Me.GroupBox21.TabStop = False
        '
        'TextBox577
        '
        Me.TextBox577.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox577.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox577.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox577.Location = New System.Drawing.Point(535, 206)
        Me.TextBox577.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox577.Name = "TextBox577"
        Me.TextBox577.ReadOnly = True
        Me.TextBox577.Size = New System.Drawing.Size(52, 22)
        Me.TextBox577.TabIndex = 74
        Me.TextBox577.Text = "-"
        Me.TextBox577.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox951
        '
        Me.TextBox951.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox951.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox951.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox951.Location = New System.Drawing.Point(327, 272)
        Me.TextBox951.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox951.Name = "TextBox951"
        Me.TextBox951.ReadOnly = True
        Me.TextBox951.Size = New System.Drawing.Size(54, 22)
        Me.TextBox951.TabIndex = 287
        Me.TextBox951.Text = "-"
        Me.TextBox951.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox952
        '
        Me.TextBox952.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox952.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox952.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox952.Location = New System.Drawing.Point(377, 272)
        Me.TextBox952.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox952.Name = "TextBox952"
        Me.TextBox952.ReadOnly = True
        Me.TextBox952.Size = New System.Drawing.Size(79, 22)
        Me.TextBox952.TabIndex = 286
        Me.TextBox952.Text = "0.015"
        Me.TextBox952.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox953
        '
        Me.TextBox953.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox953.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox953.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox953.Location = New System.Drawing.Point(249, 272)
        Me.TextBox953.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox953.Name = "TextBox953"
        Me.TextBox953.ReadOnly = True
        Me.TextBox953.Size = New System.Drawing.Size(79, 22)
        Me.TextBox953.TabIndex = 285
        Me.TextBox953.Text = "0.012"
        Me.TextBox953.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox954
        '
        Me.TextBox954.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox954.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox954.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox954.Location = New System.Drawing.Point(327, 250)
        Me.TextBox954.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox954.Name = "TextBox954"
        Me.TextBox954.ReadOnly = True
        Me.TextBox954.Size = New System.Drawing.Size(54, 22)
        Me.TextBox954.TabIndex = 284
        Me.TextBox954.Text = "-"
        Me.TextBox954.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox955
        '
        Me.TextBox955.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox955.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox955.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox955.Location = New System.Drawing.Point(377, 250)
        Me.TextBox955.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox955.Name = "TextBox955"
        Me.TextBox955.ReadOnly = True
        Me.TextBox955.Size = New System.Drawing.Size(79, 22)
        Me.TextBox955.TabIndex = 283
        Me.TextBox955.Text = "0.012"
        Me.TextBox955.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox956
        '
        Me.TextBox956.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox956.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox956.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox956.Location = New System.Drawing.Point(249, 250)
        Me.TextBox956.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox956.Name = "TextBox956"
        Me.TextBox956.ReadOnly = True
        Me.TextBox956.Size = New System.Drawing.Size(79, 22)
        Me.TextBox956.TabIndex = 282
        Me.TextBox956.Text = "0.010"
        Me.TextBox956.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox957
        '
        Me.TextBox957.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox957.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox957.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox957.Location = New System.Drawing.Point(327, 228)
        Me.TextBox957.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox957.Name = "TextBox957"
        Me.TextBox957.ReadOnly = True
        Me.TextBox957.Size = New System.Drawing.Size(54, 22)
        Me.TextBox957.TabIndex = 281
        Me.TextBox957.Text = "-"
        Me.TextBox957.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox958
        '
        Me.TextBox958.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox958.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox958.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox958.Location = New System.Drawing.Point(377, 228)
        Me.TextBox958.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox958.Name = "TextBox958"
        Me.TextBox958.ReadOnly = True
        Me.TextBox958.Size = New System.Drawing.Size(79, 22)
        Me.TextBox958.TabIndex = 280
        Me.TextBox958.Text = "0.010"
        Me.TextBox958.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox959
        '
        Me.TextBox959.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox959.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox959.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox959.Location = New System.Drawing.Point(249, 228)
        Me.TextBox959.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox959.Name = "TextBox959"
        Me.TextBox959.ReadOnly = True
        Me.TextBox959.Size = New System.Drawing.Size(79, 22)
        Me.TextBox959.TabIndex = 279
        Me.TextBox959.Text = "0.008"
        Me.TextBox959.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox960
        '
        Me.TextBox960.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox960.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox960.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox960.Location = New System.Drawing.Point(327, 206)
        Me.TextBox960.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox960.Name = "TextBox960"
        Me.TextBox960.ReadOnly = True
        Me.TextBox960.Size = New System.Drawing.Size(54, 22)
        Me.TextBox960.TabIndex = 278
        Me.TextBox960.Text = "-"
        Me.TextBox960.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox961
        '
        Me.TextBox961.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox961.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox961.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox961.Location = New System.Drawing.Point(377, 206)
        Me.TextBox961.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox961.Name = "TextBox961"
        Me.TextBox961.ReadOnly = True
        Me.TextBox961.Size = New System.Drawing.Size(79, 22)
        Me.TextBox961.TabIndex = 277
        Me.TextBox961.Text = "0.005"
        Me.TextBox961.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox962
        '
        Me.TextBox962.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox962.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox962.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox962.Location = New System.Drawing.Point(249, 206)
        Me.TextBox962.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox962.Name = "TextBox962"
        Me.TextBox962.ReadOnly = True
        Me.TextBox962.Size = New System.Drawing.Size(79, 22)
        Me.TextBox962.TabIndex = 276
        Me.TextBox962.Text = "0.003"
        Me.TextBox962.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox559
        '
        Me.TextBox559.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox559.Location = New System.Drawing.Point(299, 60)
        Me.TextBox559.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox559.Name = "TextBox559"
        Me.TextBox559.ReadOnly = True
        Me.TextBox559.Size = New System.Drawing.Size(118, 26)
        Me.TextBox559.TabIndex = 58
        Me.TextBox559.Text = "Two Flute"
        Me.TextBox559.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox560
        '
        Me.TextBox560.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox560.Location = New System.Drawing.Point(293, 23)
        Me.TextBox560.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox560.Name = "TextBox560"
        Me.TextBox560.ReadOnly = True
        Me.TextBox560.Size = New System.Drawing.Size(128, 29)
        Me.TextBox560.TabIndex = 58
        Me.TextBox560.Text = "ACRYLIC"
        Me.TextBox560.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox561
        '
        Me.TextBox561.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox561.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox561.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox561.Location = New System.Drawing.Point(535, 272)
        Me.TextBox561.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox561.Name = "TextBox561"
        Me.TextBox561.ReadOnly = True
        Me.TextBox561.Size = New System.Drawing.Size(52, 22)
        Me.TextBox561.TabIndex = 83
        Me.TextBox561.Text = "-"
        Me.TextBox561.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox563
        '
        Me.TextBox563.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox563.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox563.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox563.ForeColor = System.Drawing.Color.Gainsboro
        Me.TextBox563.Location = New System.Drawing.Point(250, 133)
        Me.TextBox563.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox563.Multiline = True
        Me.TextBox563.Name = "TextBox563"
        Me.TextBox563.ReadOnly = True
        Me.TextBox563.Size = New System.Drawing.Size(207, 73)
        Me.TextBox563.TabIndex = 62
        Me.TextBox563.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  Chip Load Range" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Low                  High"
        Me.TextBox563.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox564
        '
        Me.TextBox564.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox564.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox564.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox564.Location = New System.Drawing.Point(584, 272)
        Me.TextBox564.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox564.Name = "TextBox564"
        Me.TextBox564.ReadOnly = True
        Me.TextBox564.Size = New System.Drawing.Size(79, 22)
        Me.TextBox564.TabIndex = 82
        Me.TextBox564.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox566
        '
        Me.TextBox566.BackColor = System.Drawing.Color.LawnGreen
        Me.TextBox566.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox566.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox566.Location = New System.Drawing.Point(138, 102)
        Me.TextBox566.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox566.Name = "TextBox566"
        Me.TextBox566.ReadOnly = True
        Me.TextBox566.Size = New System.Drawing.Size(65, 19)
        Me.TextBox566.TabIndex = 59
        Me.TextBox566.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox568
        '
        Me.TextBox568.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox568.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox568.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox568.Location = New System.Drawing.Point(456, 272)
        Me.TextBox568.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox568.Name = "TextBox568"
        Me.TextBox568.ReadOnly = True
        Me.TextBox568.Size = New System.Drawing.Size(79, 22)
        Me.TextBox568.TabIndex = 81
        Me.TextBox568.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox569
        '
        Me.TextBox569.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox569.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox569.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox569.Location = New System.Drawing.Point(456, 206)
        Me.TextBox569.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox569.Name = "TextBox569"
        Me.TextBox569.ReadOnly = True
        Me.TextBox569.Size = New System.Drawing.Size(79, 22)
        Me.TextBox569.TabIndex = 72
        Me.TextBox569.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox570
        '
        Me.TextBox570.BackColor = System.Drawing.Color.LawnGreen
        Me.TextBox570.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox570.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox570.Location = New System.Drawing.Point(52, 102)
        Me.TextBox570.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox570.Name = "TextBox570"
        Me.TextBox570.ReadOnly = True
        Me.TextBox570.Size = New System.Drawing.Size(89, 19)
        Me.TextBox570.TabIndex = 60
        Me.TextBox570.Text = "RPM = "
        Me.TextBox570.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox572
        '
        Me.TextBox572.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox572.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox572.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox572.Location = New System.Drawing.Point(535, 250)
        Me.TextBox572.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox572.Name = "TextBox572"
        Me.TextBox572.ReadOnly = True
        Me.TextBox572.Size = New System.Drawing.Size(52, 22)
        Me.TextBox572.TabIndex = 80
        Me.TextBox572.Text = "-"
        Me.TextBox572.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox573
        '
        Me.TextBox573.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox573.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox573.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox573.Location = New System.Drawing.Point(584, 206)
        Me.TextBox573.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox573.Name = "TextBox573"
        Me.TextBox573.ReadOnly = True
        Me.TextBox573.Size = New System.Drawing.Size(79, 22)
        Me.TextBox573.TabIndex = 73
        Me.TextBox573.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox574
        '
        Me.TextBox574.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox574.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox574.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox574.ForeColor = System.Drawing.Color.Gainsboro
        Me.TextBox574.Location = New System.Drawing.Point(52, 133)
        Me.TextBox574.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox574.Multiline = True
        Me.TextBox574.Name = "TextBox574"
        Me.TextBox574.ReadOnly = True
        Me.TextBox574.Size = New System.Drawing.Size(200, 73)
        Me.TextBox574.TabIndex = 61
        Me.TextBox574.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tool Diameter"
        '
        'TextBox576
        '
        Me.TextBox576.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox576.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox576.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox576.Location = New System.Drawing.Point(584, 250)
        Me.TextBox576.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox576.Name = "TextBox576"
        Me.TextBox576.ReadOnly = True
        Me.TextBox576.Size = New System.Drawing.Size(79, 22)
        Me.TextBox576.TabIndex = 79
        Me.TextBox576.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox578
        '
        Me.TextBox578.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox578.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox578.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox578.ForeColor = System.Drawing.Color.Gainsboro
        Me.TextBox578.Location = New System.Drawing.Point(456, 133)
        Me.TextBox578.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox578.Multiline = True
        Me.TextBox578.Name = "TextBox578"
        Me.TextBox578.ReadOnly = True
        Me.TextBox578.Size = New System.Drawing.Size(207, 73)
        Me.TextBox578.TabIndex = 63
        Me.TextBox578.Text = "   Feed Rate" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  Inch/Min. Range" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Low                  High"
        Me.TextBox578.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox579
        '
        Me.TextBox579.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox579.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox579.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox579.Location = New System.Drawing.Point(52, 272)
        Me.TextBox579.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox579.Name = "TextBox579"
        Me.TextBox579.ReadOnly = True
        Me.TextBox579.Size = New System.Drawing.Size(200, 22)
        Me.TextBox579.TabIndex = 67
        Me.TextBox579.Text = "1/2"" and up"
        '
        'TextBox580
        '
        Me.TextBox580.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox580.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox580.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox580.Location = New System.Drawing.Point(456, 250)
        Me.TextBox580.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox580.Name = "TextBox580"
        Me.TextBox580.ReadOnly = True
        Me.TextBox580.Size = New System.Drawing.Size(79, 22)
        Me.TextBox580.TabIndex = 78
        Me.TextBox580.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox581
        '
        Me.TextBox581.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox581.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox581.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox581.Location = New System.Drawing.Point(456, 228)
        Me.TextBox581.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox581.Name = "TextBox581"
        Me.TextBox581.ReadOnly = True
        Me.TextBox581.Size = New System.Drawing.Size(79, 22)
        Me.TextBox581.TabIndex = 75
        Me.TextBox581.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox582
        '
        Me.TextBox582.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox582.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox582.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox582.Location = New System.Drawing.Point(52, 206)
        Me.TextBox582.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox582.Name = "TextBox582"
        Me.TextBox582.ReadOnly = True
        Me.TextBox582.Size = New System.Drawing.Size(200, 22)
        Me.TextBox582.TabIndex = 64
        Me.TextBox582.Text = "1/8"""
        '
        'TextBox583
        '
        Me.TextBox583.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox583.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox583.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox583.Location = New System.Drawing.Point(52, 250)
        Me.TextBox583.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox583.Name = "TextBox583"
        Me.TextBox583.ReadOnly = True
        Me.TextBox583.Size = New System.Drawing.Size(200, 22)
        Me.TextBox583.TabIndex = 66
        Me.TextBox583.Text = "3/8"""
        '
        'TextBox584
        '
        Me.TextBox584.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox584.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox584.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox584.Location = New System.Drawing.Point(535, 228)
        Me.TextBox584.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox584.Name = "TextBox584"
        Me.TextBox584.ReadOnly = True
        Me.TextBox584.Size = New System.Drawing.Size(52, 22)
        Me.TextBox584.TabIndex = 77
        Me.TextBox584.Text = "-"
        Me.TextBox584.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox585
        '
        Me.TextBox585.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox585.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox585.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox585.Location = New System.Drawing.Point(584, 228)
        Me.TextBox585.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox585.Name = "TextBox585"
        Me.TextBox585.ReadOnly = True
        Me.TextBox585.Size = New System.Drawing.Size(79, 22)
        Me.TextBox585.TabIndex = 76
        Me.TextBox585.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox586
        '
        Me.TextBox586.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox586.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox586.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox586.Location = New System.Drawing.Point(52, 228)
        Me.TextBox586.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox586.Name = "TextBox586"
        Me.TextBox586.ReadOnly = True
        Me.TextBox586.Size = New System.Drawing.Size(200, 22)
        Me.TextBox586.TabIndex = 65
        Me.TextBox586.Text = "1/4"""
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.TextBox605)
        Me.GroupBox22.Controls.Add(Me.TextBox963)
        Me.GroupBox22.Controls.Add(Me.TextBox964)
        Me.GroupBox22.Controls.Add(Me.TextBox965)
        Me.GroupBox22.Controls.Add(Me.TextBox966)
        Me.GroupBox22.Controls.Add(Me.TextBox967)
        Me.GroupBox22.Controls.Add(Me.TextBox968)
        Me.GroupBox22.Controls.Add(Me.TextBox969)
        Me.GroupBox22.Controls.Add(Me.TextBox970)
        Me.GroupBox22.Controls.Add(Me.TextBox971)
        Me.GroupBox22.Controls.Add(Me.TextBox972)
        Me.GroupBox22.Controls.Add(Me.TextBox973)
        Me.GroupBox22.Controls.Add(Me.TextBox974)
        Me.GroupBox22.Controls.Add(Me.TextBox587)
        Me.GroupBox22.Controls.Add(Me.TextBox588)
        Me.GroupBox22.Controls.Add(Me.TextBox589)
        Me.GroupBox22.Controls.Add(Me.TextBox591)
        Me.GroupBox22.Controls.Add(Me.TextBox592)
        Me.GroupBox22.Controls.Add(Me.TextBox594)
        Me.GroupBox22.Controls.Add(Me.TextBox596)
        Me.GroupBox22.Controls.Add(Me.TextBox597)
        Me.GroupBox22.Controls.Add(Me.TextBox598)
        Me.GroupBox22.Controls.Add(Me.TextBox600)
        Me.GroupBox22.Controls.Add(Me.TextBox601)
        Me.GroupBox22.Controls.Add(Me.TextBox602)
        Me.GroupBox22.Controls.Add(Me.TextBox604)
        Me.GroupBox22.Controls.Add(Me.TextBox606)
        Me.GroupBox22.Controls.Add(Me.TextBox607)
        Me.GroupBox22.Controls.Add(Me.TextBox608)
        Me.GroupBox22.Controls.Add(Me.TextBox609)
        Me.GroupBox22.Controls.Add(Me.TextBox610)
        Me.GroupBox22.Controls.Add(Me.TextBox611)
        Me.GroupBox22.Controls.Add(Me.TextBox612)
        Me.GroupBox22.Controls.Add(Me.TextBox613)
        Me.GroupBox22.Controls.Add(Me.TextBox614)
        Me.GroupBox22.Location = New System.Drawing.Point(52, 6722)
        Me.GroupBox22.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox22.Size = New System.Drawing.Size(715, 311)
        Me.GroupBox22.TabIndex = 101
        Me.GroupBox22.TabStop = False
        '
        'TextBox605
        '
        Me.TextBox605.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox605.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox605.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox605.Location = New System.Drawing.Point(535, 206)
        Me.TextBox605.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox605.Name = "TextBox605"
        Me.TextBox605.ReadOnly = True
        Me.TextBox605.Size = New System.Drawing.Size(52, 22)
        Me.TextBox605.TabIndex = 74
        Me.TextBox605.Text = "-"
        Me.TextBox605.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox963
        '
        Me.TextBox963.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox963.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox963.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox963.Location = New System.Drawing.Point(327, 272)
        Me.TextBox963.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox963.Name = "TextBox963"
        Me.TextBox963.ReadOnly = True
        Me.TextBox963.Size = New System.Drawing.Size(54, 22)
        Me.TextBox963.TabIndex = 299
        Me.TextBox963.Text = "-"
        Me.TextBox963.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox964
        '
        Me.TextBox964.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox964.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox964.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox964.Location = New System.Drawing.Point(377, 272)
        Me.TextBox964.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox964.Name = "TextBox964"
        Me.TextBox964.ReadOnly = True
        Me.TextBox964.Size = New System.Drawing.Size(79, 22)
        Me.TextBox964.TabIndex = 298
        Me.TextBox964.Text = "0.015"
        Me.TextBox964.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox965
        '
        Me.TextBox965.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox965.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox965.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox965.Location = New System.Drawing.Point(249, 272)
        Me.TextBox965.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox965.Name = "TextBox965"
        Me.TextBox965.ReadOnly = True
        Me.TextBox965.Size = New System.Drawing.Size(79, 22)
        Me.TextBox965.TabIndex = 297
        Me.TextBox965.Text = "0.012"
        Me.TextBox965.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox966
        '
        Me.TextBox966.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox966.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox966.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox966.Location = New System.Drawing.Point(327, 250)
        Me.TextBox966.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox966.Name = "TextBox966"
        Me.TextBox966.ReadOnly = True
        Me.TextBox966.Size = New System.Drawing.Size(54, 22)
        Me.TextBox966.TabIndex = 296
        Me.TextBox966.Text = "-"
        Me.TextBox966.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox967
        '
        Me.TextBox967.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox967.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox967.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox967.Location = New System.Drawing.Point(377, 250)
        Me.TextBox967.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox967.Name = "TextBox967"
        Me.TextBox967.ReadOnly = True
        Me.TextBox967.Size = New System.Drawing.Size(79, 22)
        Me.TextBox967.TabIndex = 295
        Me.TextBox967.Text = "0.012"
        Me.TextBox967.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox968
        '
        Me.TextBox968.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox968.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox968.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox968.Location = New System.Drawing.Point(249, 250)
        Me.TextBox968.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox968.Name = "TextBox968"
        Me.TextBox968.ReadOnly = True
        Me.TextBox968.Size = New System.Drawing.Size(79, 22)
        Me.TextBox968.TabIndex = 294
        Me.TextBox968.Text = "0.010"
        Me.TextBox968.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox969
        '
        Me.TextBox969.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox969.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox969.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox969.Location = New System.Drawing.Point(327, 228)
        Me.TextBox969.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox969.Name = "TextBox969"
        Me.TextBox969.ReadOnly = True
        Me.TextBox969.Size = New System.Drawing.Size(54, 22)
        Me.TextBox969.TabIndex = 293
        Me.TextBox969.Text = "-"
        Me.TextBox969.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox970
        '
        Me.TextBox970.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox970.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox970.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox970.Location = New System.Drawing.Point(377, 228)
        Me.TextBox970.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox970.Name = "TextBox970"
        Me.TextBox970.ReadOnly = True
        Me.TextBox970.Size = New System.Drawing.Size(79, 22)
        Me.TextBox970.TabIndex = 292
        Me.TextBox970.Text = "0.010"
        Me.TextBox970.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox971
        '
        Me.TextBox971.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox971.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox971.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox971.Location = New System.Drawing.Point(249, 228)
        Me.TextBox971.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox971.Name = "TextBox971"
        Me.TextBox971.ReadOnly = True
        Me.TextBox971.Size = New System.Drawing.Size(79, 22)
        Me.TextBox971.TabIndex = 291
        Me.TextBox971.Text = "0.008"
        Me.TextBox971.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox972
        '
        Me.TextBox972.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox972.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox972.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox972.Location = New System.Drawing.Point(327, 206)
        Me.TextBox972.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox972.Name = "TextBox972"
        Me.TextBox972.ReadOnly = True
        Me.TextBox972.Size = New System.Drawing.Size(54, 22)
        Me.TextBox972.TabIndex = 290
        Me.TextBox972.Text = "-"
        Me.TextBox972.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox973
        '
        Me.TextBox973.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox973.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox973.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox973.Location = New System.Drawing.Point(377, 206)
        Me.TextBox973.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox973.Name = "TextBox973"
        Me.TextBox973.ReadOnly = True
        Me.TextBox973.Size = New System.Drawing.Size(79, 22)
        Me.TextBox973.TabIndex = 289
        Me.TextBox973.Text = "0.005"
        Me.TextBox973.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox974
        '
        Me.TextBox974.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox974.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox974.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox974.Location = New System.Drawing.Point(249, 206)
        Me.TextBox974.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox974.Name = "TextBox974"
        Me.TextBox974.ReadOnly = True
        Me.TextBox974.Size = New System.Drawing.Size(79, 22)
        Me.TextBox974.TabIndex = 288
        Me.TextBox974.Text = "0.003"
        Me.TextBox974.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox587
        '
        Me.TextBox587.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox587.Location = New System.Drawing.Point(299, 60)
        Me.TextBox587.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox587.Name = "TextBox587"
        Me.TextBox587.ReadOnly = True
        Me.TextBox587.Size = New System.Drawing.Size(118, 26)
        Me.TextBox587.TabIndex = 58
        Me.TextBox587.Text = "Three Flute"
        Me.TextBox587.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox588
        '
        Me.TextBox588.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox588.Location = New System.Drawing.Point(293, 23)
        Me.TextBox588.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox588.Name = "TextBox588"
        Me.TextBox588.ReadOnly = True
        Me.TextBox588.Size = New System.Drawing.Size(128, 29)
        Me.TextBox588.TabIndex = 58
        Me.TextBox588.Text = "ACRYLIC"
        Me.TextBox588.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox589
        '
        Me.TextBox589.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox589.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox589.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox589.Location = New System.Drawing.Point(535, 272)
        Me.TextBox589.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox589.Name = "TextBox589"
        Me.TextBox589.ReadOnly = True
        Me.TextBox589.Size = New System.Drawing.Size(52, 22)
        Me.TextBox589.TabIndex = 83
        Me.TextBox589.Text = "-"
        Me.TextBox589.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox591
        '
        Me.TextBox591.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox591.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox591.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox591.ForeColor = System.Drawing.Color.Gainsboro
        Me.TextBox591.Location = New System.Drawing.Point(250, 133)
        Me.TextBox591.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox591.Multiline = True
        Me.TextBox591.Name = "TextBox591"
        Me.TextBox591.ReadOnly = True
        Me.TextBox591.Size = New System.Drawing.Size(207, 73)
        Me.TextBox591.TabIndex = 62
        Me.TextBox591.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  Chip Load Range" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Low                  High"
        Me.TextBox591.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox592
        '
        Me.TextBox592.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox592.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox592.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox592.Location = New System.Drawing.Point(584, 272)
        Me.TextBox592.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox592.Name = "TextBox592"
        Me.TextBox592.ReadOnly = True
        Me.TextBox592.Size = New System.Drawing.Size(79, 22)
        Me.TextBox592.TabIndex = 82
        Me.TextBox592.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox594
        '
        Me.TextBox594.BackColor = System.Drawing.Color.LawnGreen
        Me.TextBox594.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox594.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox594.Location = New System.Drawing.Point(138, 102)
        Me.TextBox594.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox594.Name = "TextBox594"
        Me.TextBox594.ReadOnly = True
        Me.TextBox594.Size = New System.Drawing.Size(65, 19)
        Me.TextBox594.TabIndex = 59
        Me.TextBox594.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox596
        '
        Me.TextBox596.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox596.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox596.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox596.Location = New System.Drawing.Point(456, 272)
        Me.TextBox596.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox596.Name = "TextBox596"
        Me.TextBox596.ReadOnly = True
        Me.TextBox596.Size = New System.Drawing.Size(79, 22)
        Me.TextBox596.TabIndex = 81
        Me.TextBox596.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox597
        '
        Me.TextBox597.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox597.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox597.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox597.Location = New System.Drawing.Point(456, 206)
        Me.TextBox597.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox597.Name = "TextBox597"
        Me.TextBox597.ReadOnly = True
        Me.TextBox597.Size = New System.Drawing.Size(79, 22)
        Me.TextBox597.TabIndex = 72
        Me.TextBox597.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox598
        '
        Me.TextBox598.BackColor = System.Drawing.Color.LawnGreen
        Me.TextBox598.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox598.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox598.Location = New System.Drawing.Point(52, 102)
        Me.TextBox598.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox598.Name = "TextBox598"
        Me.TextBox598.ReadOnly = True
    End Sub

End Class
