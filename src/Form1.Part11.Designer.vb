Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        '
        'TextBox448
        '
        Me.TextBox448.Location = New System.Drawing.Point(260, 23)
        Me.TextBox448.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox448.Name = "TextBox448"
        Me.TextBox448.ReadOnly = True
        Me.TextBox448.Size = New System.Drawing.Size(194, 29)
        Me.TextBox448.TabIndex = 58
        Me.TextBox448.Text = "SOLID SURFACE"
        Me.TextBox448.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox449
        '
        Me.TextBox449.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox449.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox449.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox449.Location = New System.Drawing.Point(535, 272)
        Me.TextBox449.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox449.Name = "TextBox449"
        Me.TextBox449.ReadOnly = True
        Me.TextBox449.Size = New System.Drawing.Size(52, 22)
        Me.TextBox449.TabIndex = 83
        Me.TextBox449.Text = "-"
        Me.TextBox449.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox451
        '
        Me.TextBox451.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox451.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox451.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox451.ForeColor = System.Drawing.Color.Gainsboro
        Me.TextBox451.Location = New System.Drawing.Point(250, 133)
        Me.TextBox451.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox451.Multiline = True
        Me.TextBox451.Name = "TextBox451"
        Me.TextBox451.ReadOnly = True
        Me.TextBox451.Size = New System.Drawing.Size(207, 73)
        Me.TextBox451.TabIndex = 62
        Me.TextBox451.Text = vbCrLf & "  Chip Load Range" & vbCrLf & "Low                  High"
        Me.TextBox451.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox452
        '
        Me.TextBox452.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox452.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox452.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox452.Location = New System.Drawing.Point(584, 272)
        Me.TextBox452.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox452.Name = "TextBox452"
        Me.TextBox452.ReadOnly = True
        Me.TextBox452.Size = New System.Drawing.Size(79, 22)
        Me.TextBox452.TabIndex = 82
        Me.TextBox452.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox454
        '
        Me.TextBox454.BackColor = System.Drawing.Color.LawnGreen
        Me.TextBox454.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox454.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox454.Location = New System.Drawing.Point(138, 102)
        Me.TextBox454.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox454.Name = "TextBox454"
        Me.TextBox454.ReadOnly = True
        Me.TextBox454.Size = New System.Drawing.Size(65, 19)
        Me.TextBox454.TabIndex = 59
        Me.TextBox454.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox456
        '
        Me.TextBox456.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox456.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox456.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox456.Location = New System.Drawing.Point(456, 272)
        Me.TextBox456.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox456.Name = "TextBox456"
        Me.TextBox456.ReadOnly = True
        Me.TextBox456.Size = New System.Drawing.Size(79, 22)
        Me.TextBox456.TabIndex = 81
        Me.TextBox456.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox457
        '
        Me.TextBox457.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox457.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox457.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox457.Location = New System.Drawing.Point(456, 206)
        Me.TextBox457.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox457.Name = "TextBox457"
        Me.TextBox457.ReadOnly = True
        Me.TextBox457.Size = New System.Drawing.Size(79, 22)
        Me.TextBox457.TabIndex = 72
        Me.TextBox457.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox458
        '
        Me.TextBox458.BackColor = System.Drawing.Color.LawnGreen
        Me.TextBox458.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox458.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox458.Location = New System.Drawing.Point(52, 102)
        Me.TextBox458.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox458.Name = "TextBox458"
        Me.TextBox458.ReadOnly = True
        Me.TextBox458.Size = New System.Drawing.Size(89, 19)
        Me.TextBox458.TabIndex = 60
        Me.TextBox458.Text = "RPM = "
        Me.TextBox458.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox460
        '
        Me.TextBox460.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox460.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox460.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox460.Location = New System.Drawing.Point(535, 250)
        Me.TextBox460.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox460.Name = "TextBox460"
        Me.TextBox460.ReadOnly = True
        Me.TextBox460.Size = New System.Drawing.Size(52, 22)
        Me.TextBox460.TabIndex = 80
        Me.TextBox460.Text = "-"
        Me.TextBox460.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox461
        '
        Me.TextBox461.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox461.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox461.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox461.Location = New System.Drawing.Point(584, 206)
        Me.TextBox461.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox461.Name = "TextBox461"
        Me.TextBox461.ReadOnly = True
        Me.TextBox461.Size = New System.Drawing.Size(79, 22)
        Me.TextBox461.TabIndex = 73
        Me.TextBox461.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox462
        '
        Me.TextBox462.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox462.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox462.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox462.ForeColor = System.Drawing.Color.Gainsboro
        Me.TextBox462.Location = New System.Drawing.Point(52, 133)
        Me.TextBox462.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox462.Multiline = True
        Me.TextBox462.Name = "TextBox462"
        Me.TextBox462.ReadOnly = True
        Me.TextBox462.Size = New System.Drawing.Size(200, 73)
        Me.TextBox462.TabIndex = 61
        Me.TextBox462.Text = vbCrLf & vbCrLf & "Tool Diameter"
        '
        'TextBox464
        '
        Me.TextBox464.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox464.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox464.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox464.Location = New System.Drawing.Point(584, 250)
        Me.TextBox464.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox464.Name = "TextBox464"
        Me.TextBox464.ReadOnly = True
        Me.TextBox464.Size = New System.Drawing.Size(79, 22)
        Me.TextBox464.TabIndex = 79
        Me.TextBox464.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox466
        '
        Me.TextBox466.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox466.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox466.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox466.ForeColor = System.Drawing.Color.Gainsboro
        Me.TextBox466.Location = New System.Drawing.Point(456, 133)
        Me.TextBox466.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox466.Multiline = True
        Me.TextBox466.Name = "TextBox466"
        Me.TextBox466.ReadOnly = True
        Me.TextBox466.Size = New System.Drawing.Size(207, 73)
        Me.TextBox466.TabIndex = 63
        Me.TextBox466.Text = "   Feed Rate" & vbCrLf & "  Inch/Min. Range" & vbCrLf & "Low                  High"
        Me.TextBox466.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox467
        '
        Me.TextBox467.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox467.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox467.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox467.Location = New System.Drawing.Point(52, 272)
        Me.TextBox467.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox467.Name = "TextBox467"
        Me.TextBox467.ReadOnly = True
        Me.TextBox467.Size = New System.Drawing.Size(200, 22)
        Me.TextBox467.TabIndex = 67
        Me.TextBox467.Text = "1/2"" and up"
        '
        'TextBox468
        '
        Me.TextBox468.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox468.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox468.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox468.Location = New System.Drawing.Point(456, 250)
        Me.TextBox468.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox468.Name = "TextBox468"
        Me.TextBox468.ReadOnly = True
        Me.TextBox468.Size = New System.Drawing.Size(79, 22)
        Me.TextBox468.TabIndex = 78
        Me.TextBox468.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox469
        '
        Me.TextBox469.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox469.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox469.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox469.Location = New System.Drawing.Point(456, 228)
        Me.TextBox469.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox469.Name = "TextBox469"
        Me.TextBox469.ReadOnly = True
        Me.TextBox469.Size = New System.Drawing.Size(79, 22)
        Me.TextBox469.TabIndex = 75
        Me.TextBox469.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox470
        '
        Me.TextBox470.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox470.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox470.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox470.Location = New System.Drawing.Point(52, 206)
        Me.TextBox470.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox470.Name = "TextBox470"
        Me.TextBox470.ReadOnly = True
        Me.TextBox470.Size = New System.Drawing.Size(200, 22)
        Me.TextBox470.TabIndex = 64
        Me.TextBox470.Text = "1/8"""
        '
        'TextBox471
        '
        Me.TextBox471.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox471.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox471.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox471.Location = New System.Drawing.Point(52, 250)
        Me.TextBox471.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox471.Name = "TextBox471"
        Me.TextBox471.ReadOnly = True
        Me.TextBox471.Size = New System.Drawing.Size(200, 22)
        Me.TextBox471.TabIndex = 66
        Me.TextBox471.Text = "3/8"""
        '
        'TextBox472
        '
        Me.TextBox472.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox472.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox472.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox472.Location = New System.Drawing.Point(535, 228)
        Me.TextBox472.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox472.Name = "TextBox472"
        Me.TextBox472.ReadOnly = True
        Me.TextBox472.Size = New System.Drawing.Size(52, 22)
        Me.TextBox472.TabIndex = 77
        Me.TextBox472.Text = "-"
        Me.TextBox472.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox473
        '
        Me.TextBox473.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox473.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox473.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox473.Location = New System.Drawing.Point(584, 228)
        Me.TextBox473.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox473.Name = "TextBox473"
        Me.TextBox473.ReadOnly = True
        Me.TextBox473.Size = New System.Drawing.Size(79, 22)
        Me.TextBox473.TabIndex = 76
        Me.TextBox473.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox474
        '
        Me.TextBox474.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox474.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox474.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox474.Location = New System.Drawing.Point(52, 228)
        Me.TextBox474.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox474.Name = "TextBox474"
        Me.TextBox474.ReadOnly = True
        Me.TextBox474.Size = New System.Drawing.Size(200, 22)
        Me.TextBox474.TabIndex = 65
        Me.TextBox474.Text = "1/4"""
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.TextBox493)
        Me.GroupBox18.Controls.Add(Me.TextBox915)
        Me.GroupBox18.Controls.Add(Me.TextBox916)
        Me.GroupBox18.Controls.Add(Me.TextBox917)
        Me.GroupBox18.Controls.Add(Me.TextBox918)
        Me.GroupBox18.Controls.Add(Me.TextBox919)
        Me.GroupBox18.Controls.Add(Me.TextBox920)
        Me.GroupBox18.Controls.Add(Me.TextBox921)
        Me.GroupBox18.Controls.Add(Me.TextBox922)
        Me.GroupBox18.Controls.Add(Me.TextBox923)
        Me.GroupBox18.Controls.Add(Me.TextBox924)
        Me.GroupBox18.Controls.Add(Me.TextBox925)
        Me.GroupBox18.Controls.Add(Me.TextBox926)
        Me.GroupBox18.Controls.Add(Me.TextBox475)
        Me.GroupBox18.Controls.Add(Me.TextBox476)
        Me.GroupBox18.Controls.Add(Me.TextBox477)
        Me.GroupBox18.Controls.Add(Me.TextBox479)
        Me.GroupBox18.Controls.Add(Me.TextBox480)
        Me.GroupBox18.Controls.Add(Me.TextBox482)
        Me.GroupBox18.Controls.Add(Me.TextBox484)
        Me.GroupBox18.Controls.Add(Me.TextBox485)
        Me.GroupBox18.Controls.Add(Me.TextBox486)
        Me.GroupBox18.Controls.Add(Me.TextBox488)
        Me.GroupBox18.Controls.Add(Me.TextBox489)
        Me.GroupBox18.Controls.Add(Me.TextBox490)
        Me.GroupBox18.Controls.Add(Me.TextBox492)
        Me.GroupBox18.Controls.Add(Me.TextBox494)
        Me.GroupBox18.Controls.Add(Me.TextBox495)
        Me.GroupBox18.Controls.Add(Me.TextBox496)
        Me.GroupBox18.Controls.Add(Me.TextBox497)
        Me.GroupBox18.Controls.Add(Me.TextBox498)
        Me.GroupBox18.Controls.Add(Me.TextBox499)
        Me.GroupBox18.Controls.Add(Me.TextBox500)
        Me.GroupBox18.Controls.Add(Me.TextBox501)
        Me.GroupBox18.Controls.Add(Me.TextBox502)
        Me.GroupBox18.Location = New System.Drawing.Point(52, 5452)
        Me.GroupBox18.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox18.Size = New System.Drawing.Size(715, 306)
        Me.GroupBox18.TabIndex = 97
        Me.GroupBox18.TabStop = False
        '
        'TextBox493
        '
        Me.TextBox493.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox493.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox493.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox493.Location = New System.Drawing.Point(535, 206)
        Me.TextBox493.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox493.Name = "TextBox493"
        Me.TextBox493.ReadOnly = True
        Me.TextBox493.Size = New System.Drawing.Size(52, 22)
        Me.TextBox493.TabIndex = 74
        Me.TextBox493.Text = "-"
        Me.TextBox493.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox915
        '
        Me.TextBox915.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox915.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox915.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox915.Location = New System.Drawing.Point(329, 272)
        Me.TextBox915.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox915.Name = "TextBox915"
        Me.TextBox915.ReadOnly = True
        Me.TextBox915.Size = New System.Drawing.Size(54, 22)
        Me.TextBox915.TabIndex = 251
        Me.TextBox915.Text = "-"
        Me.TextBox915.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox916
        '
        Me.TextBox916.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox916.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox916.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox916.Location = New System.Drawing.Point(379, 272)
        Me.TextBox916.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox916.Name = "TextBox916"
        Me.TextBox916.ReadOnly = True
        Me.TextBox916.Size = New System.Drawing.Size(79, 22)
        Me.TextBox916.TabIndex = 250
        Me.TextBox916.Text = "0.012"
        Me.TextBox916.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox917
        '
        Me.TextBox917.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox917.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox917.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox917.Location = New System.Drawing.Point(251, 272)
        Me.TextBox917.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox917.Name = "TextBox917"
        Me.TextBox917.ReadOnly = True
        Me.TextBox917.Size = New System.Drawing.Size(79, 22)
        Me.TextBox917.TabIndex = 249
        Me.TextBox917.Text = "0.010"
        Me.TextBox917.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox918
        '
        Me.TextBox918.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox918.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox918.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox918.Location = New System.Drawing.Point(329, 250)
        Me.TextBox918.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox918.Name = "TextBox918"
        Me.TextBox918.ReadOnly = True
        Me.TextBox918.Size = New System.Drawing.Size(54, 22)
        Me.TextBox918.TabIndex = 248
        Me.TextBox918.Text = "-"
        Me.TextBox918.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox919
        '
        Me.TextBox919.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox919.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox919.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox919.Location = New System.Drawing.Point(379, 250)
        Me.TextBox919.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox919.Name = "TextBox919"
        Me.TextBox919.ReadOnly = True
        Me.TextBox919.Size = New System.Drawing.Size(79, 22)
        Me.TextBox919.TabIndex = 247
        Me.TextBox919.Text = "0.010"
        Me.TextBox919.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox920
        '
        Me.TextBox920.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox920.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox920.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox920.Location = New System.Drawing.Point(251, 250)
        Me.TextBox920.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox920.Name = "TextBox920"
        Me.TextBox920.ReadOnly = True
        Me.TextBox920.Size = New System.Drawing.Size(79, 22)
        Me.TextBox920.TabIndex = 246
        Me.TextBox920.Text = "0.008"
        Me.TextBox920.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox921
        '
        Me.TextBox921.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox921.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox921.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox921.Location = New System.Drawing.Point(329, 228)
        Me.TextBox921.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox921.Name = "TextBox921"
        Me.TextBox921.ReadOnly = True
        Me.TextBox921.Size = New System.Drawing.Size(54, 22)
        Me.TextBox921.TabIndex = 245
        Me.TextBox921.Text = "-"
        Me.TextBox921.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox922
        '
        Me.TextBox922.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox922.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox922.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox922.Location = New System.Drawing.Point(379, 228)
        Me.TextBox922.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox922.Name = "TextBox922"
        Me.TextBox922.ReadOnly = True
        Me.TextBox922.Size = New System.Drawing.Size(79, 22)
        Me.TextBox922.TabIndex = 244
        Me.TextBox922.Text = "0.009"
        Me.TextBox922.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox923
        '
        Me.TextBox923.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox923.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox923.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox923.Location = New System.Drawing.Point(251, 228)
        Me.TextBox923.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox923.Name = "TextBox923"
        Me.TextBox923.ReadOnly = True
        Me.TextBox923.Size = New System.Drawing.Size(79, 22)
        Me.TextBox923.TabIndex = 243
        Me.TextBox923.Text = "0.006"
        Me.TextBox923.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox924
        '
        Me.TextBox924.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox924.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox924.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox924.Location = New System.Drawing.Point(329, 206)
        Me.TextBox924.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox924.Name = "TextBox924"
        Me.TextBox924.ReadOnly = True
        Me.TextBox924.Size = New System.Drawing.Size(54, 22)
        Me.TextBox924.TabIndex = 242
        Me.TextBox924.Text = "-"
        Me.TextBox924.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox925
        '
        Me.TextBox925.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox925.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox925.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox925.Location = New System.Drawing.Point(379, 206)
        Me.TextBox925.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox925.Name = "TextBox925"
        Me.TextBox925.ReadOnly = True
        Me.TextBox925.Size = New System.Drawing.Size(79, 22)
        Me.TextBox925.TabIndex = 241
        Me.TextBox925.Text = "0.004"
        Me.TextBox925.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox926
        '
        Me.TextBox926.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox926.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox926.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox926.Location = New System.Drawing.Point(251, 206)
        Me.TextBox926.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox926.Name = "TextBox926"
        Me.TextBox926.ReadOnly = True
        Me.TextBox926.Size = New System.Drawing.Size(79, 22)
        Me.TextBox926.TabIndex = 240
        Me.TextBox926.Text = "0.002"
        Me.TextBox926.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox475
        '
        Me.TextBox475.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox475.Location = New System.Drawing.Point(299, 60)
        Me.TextBox475.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox475.Name = "TextBox475"
        Me.TextBox475.ReadOnly = True
        Me.TextBox475.Size = New System.Drawing.Size(118, 26)
        Me.TextBox475.TabIndex = 58
        Me.TextBox475.Text = "Two Flute"
        Me.TextBox475.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox476
        '
        Me.TextBox476.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox476.Location = New System.Drawing.Point(260, 23)
        Me.TextBox476.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox476.Name = "TextBox476"
        Me.TextBox476.ReadOnly = True
        Me.TextBox476.Size = New System.Drawing.Size(194, 29)
        Me.TextBox476.TabIndex = 58
        Me.TextBox476.Text = "SOLID SURFACE"
        Me.TextBox476.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox477
        '
        Me.TextBox477.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox477.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox477.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox477.Location = New System.Drawing.Point(535, 272)
        Me.TextBox477.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox477.Name = "TextBox477"
        Me.TextBox477.ReadOnly = True
        Me.TextBox477.Size = New System.Drawing.Size(52, 22)
        Me.TextBox477.TabIndex = 83
        Me.TextBox477.Text = "-"
        Me.TextBox477.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox479
        '
        Me.TextBox479.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox479.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox479.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox479.ForeColor = System.Drawing.Color.Gainsboro
        Me.TextBox479.Location = New System.Drawing.Point(250, 133)
        Me.TextBox479.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox479.Multiline = True
        Me.TextBox479.Name = "TextBox479"
        Me.TextBox479.ReadOnly = True
        Me.TextBox479.Size = New System.Drawing.Size(207, 73)
        Me.TextBox479.TabIndex = 62
        Me.TextBox479.Text = vbCrLf & "  Chip Load Range" & vbCrLf & "Low                  High"
        Me.TextBox479.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox480
        '
        Me.TextBox480.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox480.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox480.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox480.Location = New System.Drawing.Point(584, 272)
        Me.TextBox480.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox480.Name = "TextBox480"
        Me.TextBox480.ReadOnly = True
        Me.TextBox480.Size = New System.Drawing.Size(79, 22)
        Me.TextBox480.TabIndex = 82
        Me.TextBox480.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox482
        '
        Me.TextBox482.BackColor = System.Drawing.Color.LawnGreen
        Me.TextBox482.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox482.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox482.Location = New System.Drawing.Point(138, 102)
        Me.TextBox482.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox482.Name = "TextBox482"
        Me.TextBox482.ReadOnly = True
        Me.TextBox482.Size = New System.Drawing.Size(65, 19)
        Me.TextBox482.TabIndex = 59
        Me.TextBox482.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox484
        '
        Me.TextBox484.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox484.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox484.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox484.Location = New System.Drawing.Point(456, 272)
        Me.TextBox484.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox484.Name = "TextBox484"
        Me.TextBox484.ReadOnly = True
        Me.TextBox484.Size = New System.Drawing.Size(79, 22)
        Me.TextBox484.TabIndex = 81
        Me.TextBox484.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox485
        '
        Me.TextBox485.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox485.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox485.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox485.Location = New System.Drawing.Point(456, 206)
        Me.TextBox485.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox485.Name = "TextBox485"
        Me.TextBox485.ReadOnly = True
        Me.TextBox485.Size = New System.Drawing.Size(79, 22)
        Me.TextBox485.TabIndex = 72
        Me.TextBox485.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox486
        '
        Me.TextBox486.BackColor = System.Drawing.Color.LawnGreen
        Me.TextBox486.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox486.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox486.Location = New System.Drawing.Point(52, 102)
        Me.TextBox486.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox486.Name = "TextBox486"
        Me.TextBox486.ReadOnly = True
        Me.TextBox486.Size = New System.Drawing.Size(89, 19)
        Me.TextBox486.TabIndex = 60
        Me.TextBox486.Text = "RPM = "
        Me.TextBox486.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox488
        '
        Me.TextBox488.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox488.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox488.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox488.Location = New System.Drawing.Point(535, 250)
        Me.TextBox488.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox488.Name = "TextBox488"
        Me.TextBox488.ReadOnly = True
        Me.TextBox488.Size = New System.Drawing.Size(52, 22)
        Me.TextBox488.TabIndex = 80
        Me.TextBox488.Text = "-"
        Me.TextBox488.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox489
        '
        Me.TextBox489.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox489.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox489.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox489.Location = New System.Drawing.Point(584, 206)
        Me.TextBox489.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox489.Name = "TextBox489"
        Me.TextBox489.ReadOnly = True
        Me.TextBox489.Size = New System.Drawing.Size(79, 22)
        Me.TextBox489.TabIndex = 73
        Me.TextBox489.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox490
        '
        Me.TextBox490.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox490.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox490.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox490.ForeColor = System.Drawing.Color.Gainsboro
        Me.TextBox490.Location = New System.Drawing.Point(52, 133)
        Me.TextBox490.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox490.Multiline = True
        Me.TextBox490.Name = "TextBox490"
        Me.TextBox490.ReadOnly = True
        Me.TextBox490.Size = New System.Drawing.Size(200, 73)
        Me.TextBox490.TabIndex = 61
        Me.TextBox490.Text = vbCrLf & vbCrLf & "Tool Diameter"
        '
        'TextBox492
        '
        Me.TextBox492.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox492.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox492.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox492.Location = New System.Drawing.Point(584, 250)
        Me.TextBox492.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox492.Name = "TextBox492"
        Me.TextBox492.ReadOnly = True
        Me.TextBox492.Size = New System.Drawing.Size(79, 22)
        Me.TextBox492.TabIndex = 79
        Me.TextBox492.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox494
        '
        Me.TextBox494.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox494.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox494.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox494.ForeColor = System.Drawing.Color.Gainsboro
        Me.TextBox494.Location = New System.Drawing.Point(456, 133)
        Me.TextBox494.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox494.Multiline = True
        Me.TextBox494.Name = "TextBox494"
        Me.TextBox494.ReadOnly = True
        Me.TextBox494.Size = New System.Drawing.Size(207, 73)
        Me.TextBox494.TabIndex = 63
        Me.TextBox494.Text = "   Feed Rate" & vbCrLf & "  Inch/Min. Range" & vbCrLf & "Low                  High"
        Me.TextBox494.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox495
        '
        Me.TextBox495.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox495.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox495.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox495.Location = New System.Drawing.Point(52, 272)
        Me.TextBox495.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox495.Name = "TextBox495"
        Me.TextBox495.ReadOnly = True
        Me.TextBox495.Size = New System.Drawing.Size(200, 22)
        Me.TextBox495.TabIndex = 67
        Me.TextBox495.Text = "1/2"" and up"
        '
        'TextBox496
        '
        Me.TextBox496.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox496.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox496.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox496.Location = New System.Drawing.Point(456, 250)
        Me.TextBox496.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox496.Name = "TextBox496"
        Me.TextBox496.ReadOnly = True
        Me.TextBox496.Size = New System.Drawing.Size(79, 22)
        Me.TextBox496.TabIndex = 78
        Me.TextBox496.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox497
        '
        Me.TextBox497.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox497.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox497.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox497.Location = New System.Drawing.Point(456, 228)
        Me.TextBox497.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox497.Name = "TextBox497"
        Me.TextBox497.ReadOnly = True
        Me.TextBox497.Size = New System.Drawing.Size(79, 22)
        Me.TextBox497.TabIndex = 75
        Me.TextBox497.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox498
        '
        Me.TextBox498.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox498.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox498.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox498.Location = New System.Drawing.Point(52, 206)
        Me.TextBox498.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox498.Name = "TextBox498"
        Me.TextBox498.ReadOnly = True
        Me.TextBox498.Size = New System.Drawing.Size(200, 22)
        Me.TextBox498.TabIndex = 64
        Me.TextBox498.Text = "1/8"""
        '
        'TextBox499
        '
        Me.TextBox499.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox499.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox499.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox499.Location = New System.Drawing.Point(52, 250)
        Me.TextBox499.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox499.Name = "TextBox499"
        Me.TextBox499.ReadOnly = True
        Me.TextBox499.Size = New System.Drawing.Size(200, 22)
        Me.TextBox499.TabIndex = 66
        Me.TextBox499.Text = "3/8"""
        '
        'TextBox500
        '
        Me.TextBox500.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox500.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox500.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox500.Location = New System.Drawing.Point(535, 228)
        Me.TextBox500.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox500.Name = "TextBox500"
        Me.TextBox500.ReadOnly = True
        Me.TextBox500.Size = New System.Drawing.Size(52, 22)
        Me.TextBox500.TabIndex = 77
        Me.TextBox500.Text = "-"
        Me.TextBox500.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox501
        '
        Me.TextBox501.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox501.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox501.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox501.Location = New System.Drawing.Point(584, 228)
        Me.TextBox501.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox501.Name = "TextBox501"
        Me.TextBox501.ReadOnly = True
        Me.TextBox501.Size = New System.Drawing.Size(79, 22)
        Me.TextBox501.TabIndex = 76
        Me.TextBox501.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox502
        '
        Me.TextBox502.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox502.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox502.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox502.Location = New System.Drawing.Point(52, 228)
        Me.TextBox502.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox502.Name = "TextBox502"
        Me.TextBox502.ReadOnly = True
        Me.TextBox502.Size = New System.Drawing.Size(200, 22)
        Me.TextBox502.TabIndex = 65
        Me.TextBox502.Text = "1/4"""
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.TextBox521)
        Me.GroupBox19.Controls.Add(Me.TextBox927)
        Me.GroupBox19.Controls.Add(Me.TextBox928)
        Me.GroupBox19.Controls.Add(Me.TextBox929)
        Me.GroupBox19.Controls.Add(Me.TextBox930)
        Me.GroupBox19.Controls.Add(Me.TextBox931)
        Me.GroupBox19.Controls.Add(Me.TextBox932)
        Me.GroupBox19.Controls.Add(Me.TextBox933)
        Me.GroupBox19.Controls.Add(Me.TextBox934)
        Me.GroupBox19.Controls.Add(Me.TextBox935)
        Me.GroupBox19.Controls.Add(Me.TextBox936)
        Me.GroupBox19.Controls.Add(Me.TextBox937)
        Me.GroupBox19.Controls.Add(Me.TextBox938)
        Me.GroupBox19.Controls.Add(Me.TextBox503)
        Me.GroupBox19.Controls.Add(Me.TextBox504)
        Me.GroupBox19.Controls.Add(Me.TextBox505)
        Me.GroupBox19.Controls.Add(Me.TextBox507)
        Me.GroupBox19.Controls.Add(Me.TextBox508)
        Me.GroupBox19.Controls.Add(Me.TextBox510)
        Me.GroupBox19.Controls.Add(Me.TextBox512)
        Me.GroupBox19.Controls.Add(Me.TextBox513)
        Me.GroupBox19.Controls.Add(Me.TextBox514)
        Me.GroupBox19.Controls.Add(Me.TextBox516)
        Me.GroupBox19.Controls.Add(Me.TextBox517)
        Me.GroupBox19.Controls.Add(Me.TextBox518)
        Me.GroupBox19.Controls.Add(Me.TextBox520)
        Me.GroupBox19.Controls.Add(Me.TextBox522)
        Me.GroupBox19.Controls.Add(Me.TextBox523)
        Me.GroupBox19.Controls.Add(Me.TextBox524)
        Me.GroupBox19.Controls.Add(Me.TextBox525)
        Me.GroupBox19.Controls.Add(Me.TextBox526)
        Me.GroupBox19.Controls.Add(Me.TextBox527)
        Me.GroupBox19.Controls.Add(Me.TextBox528)
        Me.GroupBox19.Controls.Add(Me.TextBox529)
        Me.GroupBox19.Controls.Add(Me.TextBox530)
        Me.GroupBox19.Location = New System.Drawing.Point(52, 5766)
        Me.GroupBox19.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox19.Size = New System.Drawing.Size(715, 310)
        Me.GroupBox19.TabIndex = 98
        Me.GroupBox19.TabStop = False
        '
        'TextBox521
        '
        Me.TextBox521.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox521.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox521.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox521.Location = New System.Drawing.Point(535, 206)
        Me.TextBox521.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox521.Name = "TextBox521"
        Me.TextBox521.ReadOnly = True
        Me.TextBox521.Size = New System.Drawing.Size(52, 22)
        Me.TextBox521.TabIndex = 74
        Me.TextBox521.Text = "-"
        Me.TextBox521.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox927
        '
        Me.TextBox927.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox927.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox927.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox927.Location = New System.Drawing.Point(328, 272)
        Me.TextBox927.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox927.Name = "TextBox927"
        Me.TextBox927.ReadOnly = True
        Me.TextBox927.Size = New System.Drawing.Size(54, 22)
        Me.TextBox927.TabIndex = 263
        Me.TextBox927.Text = "-"
        Me.TextBox927.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox928
        '
        Me.TextBox928.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox928.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox928.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox928.Location = New System.Drawing.Point(378, 272)
        Me.TextBox928.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox928.Name = "TextBox928"
        Me.TextBox928.ReadOnly = True
        Me.TextBox928.Size = New System.Drawing.Size(79, 22)
        Me.TextBox928.TabIndex = 262
        Me.TextBox928.Text = "0.012"
        Me.TextBox928.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox929
        '
        Me.TextBox929.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox929.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox929.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox929.Location = New System.Drawing.Point(250, 272)
        Me.TextBox929.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox929.Name = "TextBox929"
        Me.TextBox929.ReadOnly = True
        Me.TextBox929.Size = New System.Drawing.Size(79, 22)
    End Sub

End Class
