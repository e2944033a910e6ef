Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Me.GroupBox14.Controls.Add(Me.TextBox855)
        Me.GroupBox14.Controls.Add(Me.TextBox868)
        Me.GroupBox14.Controls.Add(Me.TextBox869)
        Me.GroupBox14.Controls.Add(Me.TextBox870)
        Me.GroupBox14.Controls.Add(Me.TextBox871)
        Me.GroupBox14.Controls.Add(Me.TextBox872)
        Me.GroupBox14.Controls.Add(Me.TextBox873)
        Me.GroupBox14.Controls.Add(Me.TextBox874)
        Me.GroupBox14.Controls.Add(Me.TextBox875)
        Me.GroupBox14.Controls.Add(Me.TextBox876)
        Me.GroupBox14.Controls.Add(Me.TextBox877)
        Me.GroupBox14.Controls.Add(Me.TextBox878)
        Me.GroupBox14.Controls.Add(Me.TextBox363)
        Me.GroupBox14.Controls.Add(Me.TextBox364)
        Me.GroupBox14.Controls.Add(Me.TextBox365)
        Me.GroupBox14.Controls.Add(Me.TextBox367)
        Me.GroupBox14.Controls.Add(Me.TextBox368)
        Me.GroupBox14.Controls.Add(Me.TextBox370)
        Me.GroupBox14.Controls.Add(Me.TextBox372)
        Me.GroupBox14.Controls.Add(Me.TextBox373)
        Me.GroupBox14.Controls.Add(Me.TextBox374)
        Me.GroupBox14.Controls.Add(Me.TextBox376)
        Me.GroupBox14.Controls.Add(Me.TextBox377)
        Me.GroupBox14.Controls.Add(Me.TextBox378)
        Me.GroupBox14.Controls.Add(Me.TextBox380)
        Me.GroupBox14.Controls.Add(Me.TextBox382)
        Me.GroupBox14.Controls.Add(Me.TextBox383)
        Me.GroupBox14.Controls.Add(Me.TextBox384)
        Me.GroupBox14.Controls.Add(Me.TextBox385)
        Me.GroupBox14.Controls.Add(Me.TextBox386)
        Me.GroupBox14.Controls.Add(Me.TextBox387)
        Me.GroupBox14.Controls.Add(Me.TextBox388)
        Me.GroupBox14.Controls.Add(Me.TextBox389)
        Me.GroupBox14.Controls.Add(Me.TextBox390)
        Me.GroupBox14.Location = New System.Drawing.Point(54, 4187)
        Me.GroupBox14.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox14.Size = New System.Drawing.Size(715, 306)
        Me.GroupBox14.TabIndex = 93
        Me.GroupBox14.TabStop = False
        '
        'TextBox381
        '
        Me.TextBox381.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox381.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox381.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox381.Location = New System.Drawing.Point(535, 206)
        Me.TextBox381.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox381.Name = "TextBox381"
        Me.TextBox381.ReadOnly = True
        Me.TextBox381.Size = New System.Drawing.Size(52, 22)
        Me.TextBox381.TabIndex = 74
        Me.TextBox381.Text = "-"
        Me.TextBox381.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox855
        '
        Me.TextBox855.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox855.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox855.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox855.Location = New System.Drawing.Point(329, 272)
        Me.TextBox855.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox855.Name = "TextBox855"
        Me.TextBox855.ReadOnly = True
        Me.TextBox855.Size = New System.Drawing.Size(54, 22)
        Me.TextBox855.TabIndex = 203
        Me.TextBox855.Text = "-"
        Me.TextBox855.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox868
        '
        Me.TextBox868.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox868.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox868.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox868.Location = New System.Drawing.Point(379, 272)
        Me.TextBox868.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox868.Name = "TextBox868"
        Me.TextBox868.ReadOnly = True
        Me.TextBox868.Size = New System.Drawing.Size(79, 22)
        Me.TextBox868.TabIndex = 202
        Me.TextBox868.Text = "0.016"
        Me.TextBox868.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox869
        '
        Me.TextBox869.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox869.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox869.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox869.Location = New System.Drawing.Point(251, 272)
        Me.TextBox869.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox869.Name = "TextBox869"
        Me.TextBox869.ReadOnly = True
        Me.TextBox869.Size = New System.Drawing.Size(79, 22)
        Me.TextBox869.TabIndex = 201
        Me.TextBox869.Text = "0.012"
        Me.TextBox869.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox870
        '
        Me.TextBox870.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox870.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox870.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox870.Location = New System.Drawing.Point(329, 250)
        Me.TextBox870.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox870.Name = "TextBox870"
        Me.TextBox870.ReadOnly = True
        Me.TextBox870.Size = New System.Drawing.Size(54, 22)
        Me.TextBox870.TabIndex = 200
        Me.TextBox870.Text = "-"
        Me.TextBox870.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox871
        '
        Me.TextBox871.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox871.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox871.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox871.Location = New System.Drawing.Point(379, 250)
        Me.TextBox871.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox871.Name = "TextBox871"
        Me.TextBox871.ReadOnly = True
        Me.TextBox871.Size = New System.Drawing.Size(79, 22)
        Me.TextBox871.TabIndex = 199
        Me.TextBox871.Text = "0.012"
        Me.TextBox871.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox872
        '
        Me.TextBox872.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox872.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox872.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox872.Location = New System.Drawing.Point(251, 250)
        Me.TextBox872.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox872.Name = "TextBox872"
        Me.TextBox872.ReadOnly = True
        Me.TextBox872.Size = New System.Drawing.Size(79, 22)
        Me.TextBox872.TabIndex = 198
        Me.TextBox872.Text = "0.010"
        Me.TextBox872.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox873
        '
        Me.TextBox873.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox873.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox873.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox873.Location = New System.Drawing.Point(329, 228)
        Me.TextBox873.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox873.Name = "TextBox873"
        Me.TextBox873.ReadOnly = True
        Me.TextBox873.Size = New System.Drawing.Size(54, 22)
        Me.TextBox873.TabIndex = 197
        Me.TextBox873.Text = "-"
        Me.TextBox873.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox874
        '
        Me.TextBox874.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox874.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox874.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox874.Location = New System.Drawing.Point(379, 228)
        Me.TextBox874.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox874.Name = "TextBox874"
        Me.TextBox874.ReadOnly = True
        Me.TextBox874.Size = New System.Drawing.Size(79, 22)
        Me.TextBox874.TabIndex = 196
        Me.TextBox874.Text = "0.010"
        Me.TextBox874.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox875
        '
        Me.TextBox875.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox875.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox875.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox875.Location = New System.Drawing.Point(251, 228)
        Me.TextBox875.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox875.Name = "TextBox875"
        Me.TextBox875.ReadOnly = True
        Me.TextBox875.Size = New System.Drawing.Size(79, 22)
        Me.TextBox875.TabIndex = 195
        Me.TextBox875.Text = "0.007"
        Me.TextBox875.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox876
        '
        Me.TextBox876.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox876.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox876.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox876.Location = New System.Drawing.Point(329, 206)
        Me.TextBox876.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox876.Name = "TextBox876"
        Me.TextBox876.ReadOnly = True
        Me.TextBox876.Size = New System.Drawing.Size(54, 22)
        Me.TextBox876.TabIndex = 194
        Me.TextBox876.Text = "-"
        Me.TextBox876.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox877
        '
        Me.TextBox877.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox877.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox877.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox877.Location = New System.Drawing.Point(379, 206)
        Me.TextBox877.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox877.Name = "TextBox877"
        Me.TextBox877.ReadOnly = True
        Me.TextBox877.Size = New System.Drawing.Size(79, 22)
        Me.TextBox877.TabIndex = 193
        Me.TextBox877.Text = "0.006"
        Me.TextBox877.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox878
        '
        Me.TextBox878.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox878.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox878.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox878.Location = New System.Drawing.Point(251, 206)
        Me.TextBox878.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox878.Name = "TextBox878"
        Me.TextBox878.ReadOnly = True
        Me.TextBox878.Size = New System.Drawing.Size(79, 22)
        Me.TextBox878.TabIndex = 192
        Me.TextBox878.Text = "0.003"
        Me.TextBox878.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox363
        '
        Me.TextBox363.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox363.Location = New System.Drawing.Point(299, 60)
        Me.TextBox363.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox363.Name = "TextBox363"
        Me.TextBox363.ReadOnly = True
        Me.TextBox363.Size = New System.Drawing.Size(118, 26)
        Me.TextBox363.TabIndex = 58
        Me.TextBox363.Text = "Single Flute"
        Me.TextBox363.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox364
        '
        Me.TextBox364.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox364.Location = New System.Drawing.Point(260, 23)
        Me.TextBox364.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox364.Name = "TextBox364"
        Me.TextBox364.ReadOnly = True
        Me.TextBox364.Size = New System.Drawing.Size(194, 29)
        Me.TextBox364.TabIndex = 58
        Me.TextBox364.Text = "SOFT PLASTIC"
        Me.TextBox364.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox365
        '
        Me.TextBox365.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox365.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox365.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox365.Location = New System.Drawing.Point(535, 272)
        Me.TextBox365.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox365.Name = "TextBox365"
        Me.TextBox365.ReadOnly = True
        Me.TextBox365.Size = New System.Drawing.Size(52, 22)
        Me.TextBox365.TabIndex = 83
        Me.TextBox365.Text = "-"
        Me.TextBox365.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox367
        '
        Me.TextBox367.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox367.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox367.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox367.ForeColor = System.Drawing.Color.Gainsboro
        Me.TextBox367.Location = New System.Drawing.Point(250, 133)
        Me.TextBox367.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox367.Multiline = True
        Me.TextBox367.Name = "TextBox367"
        Me.TextBox367.ReadOnly = True
        Me.TextBox367.Size = New System.Drawing.Size(207, 73)
        Me.TextBox367.TabIndex = 62
        Me.TextBox367.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  Chip Load Range" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Low                  High"
        Me.TextBox367.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox368
        '
        Me.TextBox368.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox368.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox368.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox368.Location = New System.Drawing.Point(584, 272)
        Me.TextBox368.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox368.Name = "TextBox368"
        Me.TextBox368.ReadOnly = True
        Me.TextBox368.Size = New System.Drawing.Size(79, 22)
        Me.TextBox368.TabIndex = 82
        Me.TextBox368.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox370
        '
        Me.TextBox370.BackColor = System.Drawing.Color.LawnGreen
        Me.TextBox370.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox370.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox370.Location = New System.Drawing.Point(138, 102)
        Me.TextBox370.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox370.Name = "TextBox370"
        Me.TextBox370.ReadOnly = True
        Me.TextBox370.Size = New System.Drawing.Size(65, 19)
        Me.TextBox370.TabIndex = 59
        Me.TextBox370.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox372
        '
        Me.TextBox372.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox372.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox372.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox372.Location = New System.Drawing.Point(456, 272)
        Me.TextBox372.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox372.Name = "TextBox372"
        Me.TextBox372.ReadOnly = True
        Me.TextBox372.Size = New System.Drawing.Size(79, 22)
        Me.TextBox372.TabIndex = 81
        Me.TextBox372.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox373
        '
        Me.TextBox373.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox373.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox373.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox373.Location = New System.Drawing.Point(456, 206)
        Me.TextBox373.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox373.Name = "TextBox373"
        Me.TextBox373.ReadOnly = True
        Me.TextBox373.Size = New System.Drawing.Size(79, 22)
        Me.TextBox373.TabIndex = 72
        Me.TextBox373.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox374
        '
        Me.TextBox374.BackColor = System.Drawing.Color.LawnGreen
        Me.TextBox374.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox374.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox374.Location = New System.Drawing.Point(52, 102)
        Me.TextBox374.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox374.Name = "TextBox374"
        Me.TextBox374.ReadOnly = True
        Me.TextBox374.Size = New System.Drawing.Size(89, 19)
        Me.TextBox374.TabIndex = 60
        Me.TextBox374.Text = "RPM = "
        Me.TextBox374.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox376
        '
        Me.TextBox376.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox376.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox376.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox376.Location = New System.Drawing.Point(535, 250)
        Me.TextBox376.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox376.Name = "TextBox376"
        Me.TextBox376.ReadOnly = True
        Me.TextBox376.Size = New System.Drawing.Size(52, 22)
        Me.TextBox376.TabIndex = 80
        Me.TextBox376.Text = "-"
        Me.TextBox376.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox377
        '
        Me.TextBox377.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox377.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox377.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox377.Location = New System.Drawing.Point(584, 206)
        Me.TextBox377.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox377.Name = "TextBox377"
        Me.TextBox377.ReadOnly = True
        Me.TextBox377.Size = New System.Drawing.Size(79, 22)
        Me.TextBox377.TabIndex = 73
        Me.TextBox377.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox378
        '
        Me.TextBox378.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox378.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox378.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox378.ForeColor = System.Drawing.Color.Gainsboro
        Me.TextBox378.Location = New System.Drawing.Point(52, 133)
        Me.TextBox378.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox378.Multiline = True
        Me.TextBox378.Name = "TextBox378"
        Me.TextBox378.ReadOnly = True
        Me.TextBox378.Size = New System.Drawing.Size(200, 73)
        Me.TextBox378.TabIndex = 61
        Me.TextBox378.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tool Diameter"
        '
        'TextBox380
        '
        Me.TextBox380.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox380.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox380.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox380.Location = New System.Drawing.Point(584, 250)
        Me.TextBox380.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox380.Name = "TextBox380"
        Me.TextBox380.ReadOnly = True
        Me.TextBox380.Size = New System.Drawing.Size(79, 22)
        Me.TextBox380.TabIndex = 79
        Me.TextBox380.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox382
        '
        Me.TextBox382.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox382.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox382.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox382.ForeColor = System.Drawing.Color.Gainsboro
        Me.TextBox382.Location = New System.Drawing.Point(456, 133)
        Me.TextBox382.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox382.Multiline = True
        Me.TextBox382.Name = "TextBox382"
        Me.TextBox382.ReadOnly = True
        Me.TextBox382.Size = New System.Drawing.Size(207, 73)
        Me.TextBox382.TabIndex = 63
        Me.TextBox382.Text = "   Feed Rate" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  Inch/Min. Range" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Low                  High"
        Me.TextBox382.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox383
        '
        Me.TextBox383.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox383.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox383.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox383.Location = New System.Drawing.Point(52, 272)
        Me.TextBox383.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox383.Name = "TextBox383"
        Me.TextBox383.ReadOnly = True
        Me.TextBox383.Size = New System.Drawing.Size(200, 22)
        Me.TextBox383.TabIndex = 67
        Me.TextBox383.Text = "1/2"" and up"
        '
        'TextBox384
        '
        Me.TextBox384.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox384.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox384.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox384.Location = New System.Drawing.Point(456, 250)
        Me.TextBox384.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox384.Name = "TextBox384"
        Me.TextBox384.ReadOnly = True
        Me.TextBox384.Size = New System.Drawing.Size(79, 22)
        Me.TextBox384.TabIndex = 78
        Me.TextBox384.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox385
        '
        Me.TextBox385.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox385.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox385.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox385.Location = New System.Drawing.Point(456, 228)
        Me.TextBox385.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox385.Name = "TextBox385"
        Me.TextBox385.ReadOnly = True
        Me.TextBox385.Size = New System.Drawing.Size(79, 22)
        Me.TextBox385.TabIndex = 75
        Me.TextBox385.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox386
        '
        Me.TextBox386.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox386.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox386.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox386.Location = New System.Drawing.Point(52, 206)
        Me.TextBox386.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox386.Name = "TextBox386"
        Me.TextBox386.ReadOnly = True
        Me.TextBox386.Size = New System.Drawing.Size(200, 22)
        Me.TextBox386.TabIndex = 64
        Me.TextBox386.Text = "1/8"""
        '
        'TextBox387
        '
        Me.TextBox387.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox387.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox387.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox387.Location = New System.Drawing.Point(52, 250)
        Me.TextBox387.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox387.Name = "TextBox387"
        Me.TextBox387.ReadOnly = True
        Me.TextBox387.Size = New System.Drawing.Size(200, 22)
        Me.TextBox387.TabIndex = 66
        Me.TextBox387.Text = "3/8"""
        '
        'TextBox388
        '
        Me.TextBox388.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox388.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox388.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox388.Location = New System.Drawing.Point(535, 228)
        Me.TextBox388.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox388.Name = "TextBox388"
        Me.TextBox388.ReadOnly = True
        Me.TextBox388.Size = New System.Drawing.Size(52, 22)
        Me.TextBox388.TabIndex = 77
        Me.TextBox388.Text = "-"
        Me.TextBox388.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox389
        '
        Me.TextBox389.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox389.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox389.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox389.Location = New System.Drawing.Point(584, 228)
        Me.TextBox389.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox389.Name = "TextBox389"
        Me.TextBox389.ReadOnly = True
        Me.TextBox389.Size = New System.Drawing.Size(79, 22)
        Me.TextBox389.TabIndex = 76
        Me.TextBox389.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox390
        '
        Me.TextBox390.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox390.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox390.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox390.Location = New System.Drawing.Point(52, 228)
        Me.TextBox390.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox390.Name = "TextBox390"
        Me.TextBox390.ReadOnly = True
        Me.TextBox390.Size = New System.Drawing.Size(200, 22)
        Me.TextBox390.TabIndex = 65
        Me.TextBox390.Text = "1/4"""
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.TextBox409)
        Me.GroupBox15.Controls.Add(Me.TextBox879)
        Me.GroupBox15.Controls.Add(Me.TextBox391)
        Me.GroupBox15.Controls.Add(Me.TextBox880)
        Me.GroupBox15.Controls.Add(Me.TextBox392)
        Me.GroupBox15.Controls.Add(Me.TextBox881)
        Me.GroupBox15.Controls.Add(Me.TextBox393)
        Me.GroupBox15.Controls.Add(Me.TextBox882)
        Me.GroupBox15.Controls.Add(Me.TextBox883)
        Me.GroupBox15.Controls.Add(Me.TextBox395)
        Me.GroupBox15.Controls.Add(Me.TextBox884)
        Me.GroupBox15.Controls.Add(Me.TextBox396)
        Me.GroupBox15.Controls.Add(Me.TextBox885)
        Me.GroupBox15.Controls.Add(Me.TextBox398)
        Me.GroupBox15.Controls.Add(Me.TextBox886)
        Me.GroupBox15.Controls.Add(Me.TextBox400)
        Me.GroupBox15.Controls.Add(Me.TextBox887)
        Me.GroupBox15.Controls.Add(Me.TextBox401)
        Me.GroupBox15.Controls.Add(Me.TextBox888)
        Me.GroupBox15.Controls.Add(Me.TextBox889)
        Me.GroupBox15.Controls.Add(Me.TextBox402)
        Me.GroupBox15.Controls.Add(Me.TextBox890)
        Me.GroupBox15.Controls.Add(Me.TextBox404)
        Me.GroupBox15.Controls.Add(Me.TextBox405)
        Me.GroupBox15.Controls.Add(Me.TextBox406)
        Me.GroupBox15.Controls.Add(Me.TextBox408)
        Me.GroupBox15.Controls.Add(Me.TextBox410)
        Me.GroupBox15.Controls.Add(Me.TextBox411)
        Me.GroupBox15.Controls.Add(Me.TextBox412)
        Me.GroupBox15.Controls.Add(Me.TextBox413)
        Me.GroupBox15.Controls.Add(Me.TextBox414)
        Me.GroupBox15.Controls.Add(Me.TextBox415)
        Me.GroupBox15.Controls.Add(Me.TextBox416)
        Me.GroupBox15.Controls.Add(Me.TextBox417)
        Me.GroupBox15.Controls.Add(Me.TextBox418)
        Me.GroupBox15.Location = New System.Drawing.Point(54, 4501)
        Me.GroupBox15.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox15.Size = New System.Drawing.Size(715, 307)
        Me.GroupBox15.TabIndex = 94
        Me.GroupBox15.TabStop = False
        '
        'TextBox409
        '
        Me.TextBox409.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox409.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox409.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox409.Location = New System.Drawing.Point(535, 206)
        Me.TextBox409.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox409.Name = "TextBox409"
        Me.TextBox409.ReadOnly = True
        Me.TextBox409.Size = New System.Drawing.Size(52, 22)
        Me.TextBox409.TabIndex = 74
        Me.TextBox409.Text = "-"
        Me.TextBox409.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox879
        '
        Me.TextBox879.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox879.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox879.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox879.Location = New System.Drawing.Point(329, 272)
        Me.TextBox879.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox879.Name = "TextBox879"
        Me.TextBox879.ReadOnly = True
        Me.TextBox879.Size = New System.Drawing.Size(54, 22)
        Me.TextBox879.TabIndex = 215
        Me.TextBox879.Text = "-"
        Me.TextBox879.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox391
        '
        Me.TextBox391.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox391.Location = New System.Drawing.Point(299, 60)
        Me.TextBox391.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox391.Name = "TextBox391"
        Me.TextBox391.ReadOnly = True
        Me.TextBox391.Size = New System.Drawing.Size(118, 26)
        Me.TextBox391.TabIndex = 58
        Me.TextBox391.Text = "Two Flute"
        Me.TextBox391.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox880
        '
        Me.TextBox880.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox880.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox880.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox880.Location = New System.Drawing.Point(379, 272)
        Me.TextBox880.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox880.Name = "TextBox880"
        Me.TextBox880.ReadOnly = True
        Me.TextBox880.Size = New System.Drawing.Size(79, 22)
        Me.TextBox880.TabIndex = 214
        Me.TextBox880.Text = "0.016"
        Me.TextBox880.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox392
        '
        Me.TextBox392.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox392.Location = New System.Drawing.Point(260, 23)
        Me.TextBox392.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox392.Name = "TextBox392"
        Me.TextBox392.ReadOnly = True
        Me.TextBox392.Size = New System.Drawing.Size(194, 29)
        Me.TextBox392.TabIndex = 58
        Me.TextBox392.Text = "SOFT PLASTIC"
        Me.TextBox392.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox881
        '
        Me.TextBox881.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox881.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox881.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox881.Location = New System.Drawing.Point(251, 272)
        Me.TextBox881.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox881.Name = "TextBox881"
        Me.TextBox881.ReadOnly = True
        Me.TextBox881.Size = New System.Drawing.Size(79, 22)
        Me.TextBox881.TabIndex = 213
        Me.TextBox881.Text = "0.012"
        Me.TextBox881.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox393
        '
        Me.TextBox393.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox393.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox393.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox393.Location = New System.Drawing.Point(535, 272)
        Me.TextBox393.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox393.Name = "TextBox393"
        Me.TextBox393.ReadOnly = True
        Me.TextBox393.Size = New System.Drawing.Size(52, 22)
        Me.TextBox393.TabIndex = 83
        Me.TextBox393.Text = "-"
        Me.TextBox393.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox882
        '
        Me.TextBox882.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox882.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox882.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox882.Location = New System.Drawing.Point(329, 250)
        Me.TextBox882.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox882.Name = "TextBox882"
        Me.TextBox882.ReadOnly = True
        Me.TextBox882.Size = New System.Drawing.Size(54, 22)
        Me.TextBox882.TabIndex = 212
        Me.TextBox882.Text = "-"
        Me.TextBox882.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox883
        '
        Me.TextBox883.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox883.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox883.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox883.Location = New System.Drawing.Point(379, 250)
        Me.TextBox883.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox883.Name = "TextBox883"
        Me.TextBox883.ReadOnly = True
        Me.TextBox883.Size = New System.Drawing.Size(79, 22)
        Me.TextBox883.TabIndex = 211
        Me.TextBox883.Text = "0.012"
        Me.TextBox883.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox395
        '
        Me.TextBox395.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox395.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox395.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox395.ForeColor = System.Drawing.Color.Gainsboro
        Me.TextBox395.Location = New System.Drawing.Point(250, 133)
        Me.TextBox395.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox395.Multiline = True
        Me.TextBox395.Name = "TextBox395"
        Me.TextBox395.ReadOnly = True
        Me.TextBox395.Size = New System.Drawing.Size(207, 73)
        Me.TextBox395.TabIndex = 62
        Me.TextBox395.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  Chip Load Range" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Low                  High"
        Me.TextBox395.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox884
        '
        Me.TextBox884.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox884.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox884.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox884.Location = New System.Drawing.Point(251, 250)
        Me.TextBox884.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox884.Name = "TextBox884"
        Me.TextBox884.ReadOnly = True
        Me.TextBox884.Size = New System.Drawing.Size(79, 22)
        Me.TextBox884.TabIndex = 210
        Me.TextBox884.Text = "0.010"
        Me.TextBox884.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox396
        '
        Me.TextBox396.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox396.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox396.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox396.Location = New System.Drawing.Point(584, 272)
        Me.TextBox396.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox396.Name = "TextBox396"
        Me.TextBox396.ReadOnly = True
        Me.TextBox396.Size = New System.Drawing.Size(79, 22)
        Me.TextBox396.TabIndex = 82
        Me.TextBox396.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox885
        '
        Me.TextBox885.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox885.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox885.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox885.Location = New System.Drawing.Point(329, 228)
        Me.TextBox885.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox885.Name = "TextBox885"
        Me.TextBox885.ReadOnly = True
        Me.TextBox885.Size = New System.Drawing.Size(54, 22)
        Me.TextBox885.TabIndex = 209
        Me.TextBox885.Text = "-"
        Me.TextBox885.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox398
        '
        Me.TextBox398.BackColor = System.Drawing.Color.LawnGreen
        Me.TextBox398.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox398.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox398.Location = New System.Drawing.Point(138, 102)
        Me.TextBox398.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox398.Name = "TextBox398"
        Me.TextBox398.ReadOnly = True
        Me.TextBox398.Size = New System.Drawing.Size(65, 19)
        Me.TextBox398.TabIndex = 59
        Me.TextBox398.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox886
        '
        Me.TextBox886.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox886.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox886.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox886.Location = New System.Drawing.Point(379, 228)
        Me.TextBox886.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox886.Name = "TextBox886"
        Me.TextBox886.ReadOnly = True
        Me.TextBox886.Size = New System.Drawing.Size(79, 22)
        Me.TextBox886.TabIndex = 208
        Me.TextBox886.Text = "0.010"
        Me.TextBox886.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox400
        '
        Me.TextBox400.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox400.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox400.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox400.Location = New System.Drawing.Point(456, 272)
        Me.TextBox400.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox400.Name = "TextBox400"
        Me.TextBox400.ReadOnly = True
        Me.TextBox400.Size = New System.Drawing.Size(79, 22)
        Me.TextBox400.TabIndex = 81
        Me.TextBox400.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox887
        '
        Me.TextBox887.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox887.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox887.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox887.Location = New System.Drawing.Point(251, 228)
        Me.TextBox887.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox887.Name = "TextBox887"
        Me.TextBox887.ReadOnly = True
        Me.TextBox887.Size = New System.Drawing.Size(79, 22)
        Me.TextBox887.TabIndex = 207
        Me.TextBox887.Text = "0.007"
        Me.TextBox887.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox401
        '
        Me.TextBox401.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox401.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox401.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox401.Location = New System.Drawing.Point(456, 206)
        Me.TextBox401.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox401.Name = "TextBox401"
        Me.TextBox401.ReadOnly = True
        Me.TextBox401.Size = New System.Drawing.Size(79, 22)
        Me.TextBox401.TabIndex = 72
        Me.TextBox401.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox888
        '
        Me.TextBox888.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox888.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox888.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox888.Location = New System.Drawing.Point(329, 206)
        Me.TextBox888.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox888.Name = "TextBox888"
        Me.TextBox888.ReadOnly = True
        Me.TextBox888.Size = New System.Drawing.Size(54, 22)
        Me.TextBox888.TabIndex = 206
        Me.TextBox888.Text = "-"
        Me.TextBox888.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox889
        '
        Me.TextBox889.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox889.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox889.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox889.Location = New System.Drawing.Point(379, 206)
        Me.TextBox889.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox889.Name = "TextBox889"
        Me.TextBox889.ReadOnly = True
        Me.TextBox889.Size = New System.Drawing.Size(79, 22)
        Me.TextBox889.TabIndex = 205
        Me.TextBox889.Text = "0.006"
        Me.TextBox889.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox402
        '
        Me.TextBox402.BackColor = System.Drawing.Color.LawnGreen
        Me.TextBox402.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox402.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox402.Location = New System.Drawing.Point(52, 102)
        Me.TextBox402.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox402.Name = "TextBox402"
        Me.TextBox402.ReadOnly = True
        Me.TextBox402.Size = New System.Drawing.Size(89, 19)
        Me.TextBox402.TabIndex = 60
        Me.TextBox402.Text = "RPM = "
        Me.TextBox402.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox890
        '
        Me.TextBox890.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox890.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox890.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox890.Location = New System.Drawing.Point(251, 206)
        Me.TextBox890.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox890.Name = "TextBox890"
        Me.TextBox890.ReadOnly = True
        Me.TextBox890.Size = New System.Drawing.Size(79, 22)
        Me.TextBox890.TabIndex = 204
        Me.TextBox890.Text = "0.003"
        Me.TextBox890.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox404
        '
        Me.TextBox404.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox404.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox404.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox404.Location = New System.Drawing.Point(535, 250)
        Me.TextBox404.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox404.Name = "TextBox404"
        Me.TextBox404.ReadOnly = True
        Me.TextBox404.Size = New System.Drawing.Size(52, 22)
        Me.TextBox404.TabIndex = 80
        Me.TextBox404.Text = "-"
        Me.TextBox404.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox405
        '
        Me.TextBox405.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox405.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox405.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox405.Location = New System.Drawing.Point(584, 206)
        Me.TextBox405.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox405.Name = "TextBox405"
        Me.TextBox405.ReadOnly = True
        Me.TextBox405.Size = New System.Drawing.Size(79, 22)
        Me.TextBox405.TabIndex = 73
        Me.TextBox405.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox406
        '
        Me.TextBox406.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox406.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox406.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox406.ForeColor = System.Drawing.Color.Gainsboro
        Me.TextBox406.Location = New System.Drawing.Point(52, 133)
    End Sub
End Class
