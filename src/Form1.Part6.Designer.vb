Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Me.TextBox215.Location = New System.Drawing.Point(52, 272)
        Me.TextBox215.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox215.Name = "TextBox215"
        Me.TextBox215.ReadOnly = True
        Me.TextBox215.Size = New System.Drawing.Size(200, 22)
        Me.TextBox215.TabIndex = 67
        Me.TextBox215.Text = "1/2"" and larger"
        '
        'TextBox216
        '
        Me.TextBox216.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox216.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox216.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox216.Location = New System.Drawing.Point(456, 250)
        Me.TextBox216.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox216.Name = "TextBox216"
        Me.TextBox216.ReadOnly = True
        Me.TextBox216.Size = New System.Drawing.Size(79, 22)
        Me.TextBox216.TabIndex = 78
        Me.TextBox216.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox217
        '
        Me.TextBox217.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox217.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox217.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox217.Location = New System.Drawing.Point(456, 228)
        Me.TextBox217.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox217.Name = "TextBox217"
        Me.TextBox217.ReadOnly = True
        Me.TextBox217.Size = New System.Drawing.Size(79, 22)
        Me.TextBox217.TabIndex = 75
        Me.TextBox217.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox218
        '
        Me.TextBox218.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox218.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox218.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox218.Location = New System.Drawing.Point(52, 206)
        Me.TextBox218.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox218.Name = "TextBox218"
        Me.TextBox218.ReadOnly = True
        Me.TextBox218.Size = New System.Drawing.Size(200, 22)
        Me.TextBox218.TabIndex = 64
        Me.TextBox218.Text = "1/8"""
        '
        'TextBox219
        '
        Me.TextBox219.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox219.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox219.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox219.Location = New System.Drawing.Point(52, 250)
        Me.TextBox219.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox219.Name = "TextBox219"
        Me.TextBox219.ReadOnly = True
        Me.TextBox219.Size = New System.Drawing.Size(200, 22)
        Me.TextBox219.TabIndex = 66
        Me.TextBox219.Text = "3/8"""
        '
        'TextBox220
        '
        Me.TextBox220.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox220.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox220.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox220.Location = New System.Drawing.Point(535, 228)
        Me.TextBox220.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox220.Name = "TextBox220"
        Me.TextBox220.ReadOnly = True
        Me.TextBox220.Size = New System.Drawing.Size(52, 22)
        Me.TextBox220.TabIndex = 77
        Me.TextBox220.Text = "-"
        Me.TextBox220.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox221
        '
        Me.TextBox221.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox221.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox221.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox221.Location = New System.Drawing.Point(584, 228)
        Me.TextBox221.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox221.Name = "TextBox221"
        Me.TextBox221.ReadOnly = True
        Me.TextBox221.Size = New System.Drawing.Size(79, 22)
        Me.TextBox221.TabIndex = 76
        Me.TextBox221.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox222
        '
        Me.TextBox222.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox222.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox222.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox222.Location = New System.Drawing.Point(52, 228)
        Me.TextBox222.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox222.Name = "TextBox222"
        Me.TextBox222.ReadOnly = True
        Me.TextBox222.Size = New System.Drawing.Size(200, 22)
        Me.TextBox222.TabIndex = 65
        Me.TextBox222.Text = "1/4"""
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.TextBox241)
        Me.GroupBox9.Controls.Add(Me.TextBox435)
        Me.GroupBox9.Controls.Add(Me.TextBox223)
        Me.GroupBox9.Controls.Add(Me.TextBox453)
        Me.GroupBox9.Controls.Add(Me.TextBox224)
        Me.GroupBox9.Controls.Add(Me.TextBox455)
        Me.GroupBox9.Controls.Add(Me.TextBox225)
        Me.GroupBox9.Controls.Add(Me.TextBox459)
        Me.GroupBox9.Controls.Add(Me.TextBox463)
        Me.GroupBox9.Controls.Add(Me.TextBox227)
        Me.GroupBox9.Controls.Add(Me.TextBox481)
        Me.GroupBox9.Controls.Add(Me.TextBox228)
        Me.GroupBox9.Controls.Add(Me.TextBox483)
        Me.GroupBox9.Controls.Add(Me.TextBox487)
        Me.GroupBox9.Controls.Add(Me.TextBox230)
        Me.GroupBox9.Controls.Add(Me.TextBox491)
        Me.GroupBox9.Controls.Add(Me.TextBox232)
        Me.GroupBox9.Controls.Add(Me.TextBox509)
        Me.GroupBox9.Controls.Add(Me.TextBox233)
        Me.GroupBox9.Controls.Add(Me.TextBox511)
        Me.GroupBox9.Controls.Add(Me.TextBox234)
        Me.GroupBox9.Controls.Add(Me.TextBox515)
        Me.GroupBox9.Controls.Add(Me.TextBox236)
        Me.GroupBox9.Controls.Add(Me.TextBox237)
        Me.GroupBox9.Controls.Add(Me.TextBox238)
        Me.GroupBox9.Controls.Add(Me.TextBox240)
        Me.GroupBox9.Controls.Add(Me.TextBox242)
        Me.GroupBox9.Controls.Add(Me.TextBox243)
        Me.GroupBox9.Controls.Add(Me.TextBox244)
        Me.GroupBox9.Controls.Add(Me.TextBox245)
        Me.GroupBox9.Controls.Add(Me.TextBox246)
        Me.GroupBox9.Controls.Add(Me.TextBox247)
        Me.GroupBox9.Controls.Add(Me.TextBox248)
        Me.GroupBox9.Controls.Add(Me.TextBox249)
        Me.GroupBox9.Controls.Add(Me.TextBox250)
        Me.GroupBox9.Location = New System.Drawing.Point(54, 2603)
        Me.GroupBox9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox9.Size = New System.Drawing.Size(715, 307)
        Me.GroupBox9.TabIndex = 88
        Me.GroupBox9.TabStop = False
        '
        'TextBox241
        '
        Me.TextBox241.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox241.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox241.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox241.Location = New System.Drawing.Point(535, 206)
        Me.TextBox241.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox241.Name = "TextBox241"
        Me.TextBox241.ReadOnly = True
        Me.TextBox241.Size = New System.Drawing.Size(52, 22)
        Me.TextBox241.TabIndex = 74
        Me.TextBox241.Text = "-"
        Me.TextBox241.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox435
        '
        Me.TextBox435.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox435.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox435.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox435.Location = New System.Drawing.Point(328, 272)
        Me.TextBox435.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox435.Name = "TextBox435"
        Me.TextBox435.ReadOnly = True
        Me.TextBox435.Size = New System.Drawing.Size(54, 22)
        Me.TextBox435.TabIndex = 143
        Me.TextBox435.Text = "-"
        Me.TextBox435.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox223
        '
        Me.TextBox223.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox223.Location = New System.Drawing.Point(299, 60)
        Me.TextBox223.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox223.Name = "TextBox223"
        Me.TextBox223.ReadOnly = True
        Me.TextBox223.Size = New System.Drawing.Size(118, 26)
        Me.TextBox223.TabIndex = 58
        Me.TextBox223.Text = "Two Flute"
        Me.TextBox223.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox453
        '
        Me.TextBox453.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox453.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox453.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox453.Location = New System.Drawing.Point(378, 272)
        Me.TextBox453.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox453.Name = "TextBox453"
        Me.TextBox453.ReadOnly = True
        Me.TextBox453.Size = New System.Drawing.Size(79, 22)
        Me.TextBox453.TabIndex = 142
        Me.TextBox453.Text = "0.027"
        Me.TextBox453.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox224
        '
        Me.TextBox224.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox224.Location = New System.Drawing.Point(222, 23)
        Me.TextBox224.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox224.Name = "TextBox224"
        Me.TextBox224.ReadOnly = True
        Me.TextBox224.Size = New System.Drawing.Size(270, 29)
        Me.TextBox224.TabIndex = 58
        Me.TextBox224.Text = "MDF / PARTICLE BOARD"
        Me.TextBox224.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox455
        '
        Me.TextBox455.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox455.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox455.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox455.Location = New System.Drawing.Point(250, 272)
        Me.TextBox455.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox455.Name = "TextBox455"
        Me.TextBox455.ReadOnly = True
        Me.TextBox455.Size = New System.Drawing.Size(79, 22)
        Me.TextBox455.TabIndex = 141
        Me.TextBox455.Text = "0.025"
        Me.TextBox455.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox225
        '
        Me.TextBox225.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox225.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox225.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox225.Location = New System.Drawing.Point(535, 272)
        Me.TextBox225.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox225.Name = "TextBox225"
        Me.TextBox225.ReadOnly = True
        Me.TextBox225.Size = New System.Drawing.Size(52, 22)
        Me.TextBox225.TabIndex = 83
        Me.TextBox225.Text = "-"
        Me.TextBox225.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox459
        '
        Me.TextBox459.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox459.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox459.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox459.Location = New System.Drawing.Point(328, 250)
        Me.TextBox459.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox459.Name = "TextBox459"
        Me.TextBox459.ReadOnly = True
        Me.TextBox459.Size = New System.Drawing.Size(54, 22)
        Me.TextBox459.TabIndex = 140
        Me.TextBox459.Text = "-"
        Me.TextBox459.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox463
        '
        Me.TextBox463.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox463.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox463.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox463.Location = New System.Drawing.Point(378, 250)
        Me.TextBox463.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox463.Name = "TextBox463"
        Me.TextBox463.ReadOnly = True
        Me.TextBox463.Size = New System.Drawing.Size(79, 22)
        Me.TextBox463.TabIndex = 139
        Me.TextBox463.Text = "0.023"
        Me.TextBox463.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox227
        '
        Me.TextBox227.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox227.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox227.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox227.ForeColor = System.Drawing.Color.Gainsboro
        Me.TextBox227.Location = New System.Drawing.Point(250, 133)
        Me.TextBox227.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox227.Multiline = True
        Me.TextBox227.Name = "TextBox227"
        Me.TextBox227.ReadOnly = True
        Me.TextBox227.Size = New System.Drawing.Size(207, 73)
        Me.TextBox227.TabIndex = 62
        Me.TextBox227.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  Chip Load Range" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Low   " & _
    "               High"
        Me.TextBox227.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox481
        '
        Me.TextBox481.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox481.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox481.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox481.Location = New System.Drawing.Point(250, 250)
        Me.TextBox481.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox481.Name = "TextBox481"
        Me.TextBox481.ReadOnly = True
        Me.TextBox481.Size = New System.Drawing.Size(79, 22)
        Me.TextBox481.TabIndex = 138
        Me.TextBox481.Text = "0.020"
        Me.TextBox481.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox228
        '
        Me.TextBox228.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox228.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox228.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox228.Location = New System.Drawing.Point(584, 272)
        Me.TextBox228.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox228.Name = "TextBox228"
        Me.TextBox228.ReadOnly = True
        Me.TextBox228.Size = New System.Drawing.Size(79, 22)
        Me.TextBox228.TabIndex = 82
        Me.TextBox228.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox483
        '
        Me.TextBox483.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox483.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox483.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox483.Location = New System.Drawing.Point(328, 228)
        Me.TextBox483.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox483.Name = "TextBox483"
        Me.TextBox483.ReadOnly = True
        Me.TextBox483.Size = New System.Drawing.Size(54, 22)
        Me.TextBox483.TabIndex = 137
        Me.TextBox483.Text = "-"
        Me.TextBox483.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox487
        '
        Me.TextBox487.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox487.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox487.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox487.Location = New System.Drawing.Point(378, 228)
        Me.TextBox487.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox487.Name = "TextBox487"
        Me.TextBox487.ReadOnly = True
        Me.TextBox487.Size = New System.Drawing.Size(79, 22)
        Me.TextBox487.TabIndex = 136
        Me.TextBox487.Text = "0.016"
        Me.TextBox487.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox230
        '
        Me.TextBox230.BackColor = System.Drawing.Color.LawnGreen
        Me.TextBox230.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox230.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox230.Location = New System.Drawing.Point(138, 102)
        Me.TextBox230.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox230.Name = "TextBox230"
        Me.TextBox230.ReadOnly = True
        Me.TextBox230.Size = New System.Drawing.Size(65, 19)
        Me.TextBox230.TabIndex = 59
        Me.TextBox230.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox491
        '
        Me.TextBox491.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox491.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox491.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox491.Location = New System.Drawing.Point(250, 228)
        Me.TextBox491.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox491.Name = "TextBox491"
        Me.TextBox491.ReadOnly = True
        Me.TextBox491.Size = New System.Drawing.Size(79, 22)
        Me.TextBox491.TabIndex = 135
        Me.TextBox491.Text = "0.013"
        Me.TextBox491.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox232
        '
        Me.TextBox232.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox232.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox232.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox232.Location = New System.Drawing.Point(456, 272)
        Me.TextBox232.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox232.Name = "TextBox232"
        Me.TextBox232.ReadOnly = True
        Me.TextBox232.Size = New System.Drawing.Size(79, 22)
        Me.TextBox232.TabIndex = 81
        Me.TextBox232.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox509
        '
        Me.TextBox509.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox509.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox509.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox509.Location = New System.Drawing.Point(328, 206)
        Me.TextBox509.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox509.Name = "TextBox509"
        Me.TextBox509.ReadOnly = True
        Me.TextBox509.Size = New System.Drawing.Size(54, 22)
        Me.TextBox509.TabIndex = 134
        Me.TextBox509.Text = "-"
        Me.TextBox509.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox233
        '
        Me.TextBox233.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox233.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox233.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox233.Location = New System.Drawing.Point(456, 206)
        Me.TextBox233.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox233.Name = "TextBox233"
        Me.TextBox233.ReadOnly = True
        Me.TextBox233.Size = New System.Drawing.Size(79, 22)
        Me.TextBox233.TabIndex = 72
        Me.TextBox233.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox511
        '
        Me.TextBox511.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox511.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox511.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox511.Location = New System.Drawing.Point(378, 206)
        Me.TextBox511.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox511.Name = "TextBox511"
        Me.TextBox511.ReadOnly = True
        Me.TextBox511.Size = New System.Drawing.Size(79, 22)
        Me.TextBox511.TabIndex = 133
        Me.TextBox511.Text = "0.007"
        Me.TextBox511.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox234
        '
        Me.TextBox234.BackColor = System.Drawing.Color.LawnGreen
        Me.TextBox234.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox234.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox234.Location = New System.Drawing.Point(52, 102)
        Me.TextBox234.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox234.Name = "TextBox234"
        Me.TextBox234.ReadOnly = True
        Me.TextBox234.Size = New System.Drawing.Size(89, 19)
        Me.TextBox234.TabIndex = 60
        Me.TextBox234.Text = "RPM = "
        Me.TextBox234.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox515
        '
        Me.TextBox515.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox515.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox515.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox515.Location = New System.Drawing.Point(250, 206)
        Me.TextBox515.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox515.Name = "TextBox515"
        Me.TextBox515.ReadOnly = True
        Me.TextBox515.Size = New System.Drawing.Size(79, 22)
        Me.TextBox515.TabIndex = 132
        Me.TextBox515.Text = "0.004"
        Me.TextBox515.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox236
        '
        Me.TextBox236.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox236.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox236.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox236.Location = New System.Drawing.Point(535, 250)
        Me.TextBox236.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox236.Name = "TextBox236"
        Me.TextBox236.ReadOnly = True
        Me.TextBox236.Size = New System.Drawing.Size(52, 22)
        Me.TextBox236.TabIndex = 80
        Me.TextBox236.Text = "-"
        Me.TextBox236.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox237
        '
        Me.TextBox237.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox237.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox237.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox237.Location = New System.Drawing.Point(584, 206)
        Me.TextBox237.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox237.Name = "TextBox237"
        Me.TextBox237.ReadOnly = True
        Me.TextBox237.Size = New System.Drawing.Size(79, 22)
        Me.TextBox237.TabIndex = 73
        Me.TextBox237.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox238
        '
        Me.TextBox238.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox238.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox238.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox238.ForeColor = System.Drawing.Color.Gainsboro
        Me.TextBox238.Location = New System.Drawing.Point(52, 133)
        Me.TextBox238.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox238.Multiline = True
        Me.TextBox238.Name = "TextBox238"
        Me.TextBox238.ReadOnly = True
        Me.TextBox238.Size = New System.Drawing.Size(200, 73)
        Me.TextBox238.TabIndex = 61
        Me.TextBox238.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tool Diameter"
        '
        'TextBox240
        '
        Me.TextBox240.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox240.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox240.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox240.Location = New System.Drawing.Point(584, 250)
        Me.TextBox240.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox240.Name = "TextBox240"
        Me.TextBox240.ReadOnly = True
        Me.TextBox240.Size = New System.Drawing.Size(79, 22)
        Me.TextBox240.TabIndex = 79
        Me.TextBox240.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox242
        '
        Me.TextBox242.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox242.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox242.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox242.ForeColor = System.Drawing.Color.Gainsboro
        Me.TextBox242.Location = New System.Drawing.Point(456, 133)
        Me.TextBox242.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox242.Multiline = True
        Me.TextBox242.Name = "TextBox242"
        Me.TextBox242.ReadOnly = True
        Me.TextBox242.Size = New System.Drawing.Size(207, 73)
        Me.TextBox242.TabIndex = 63
        Me.TextBox242.Text = "   Feed Rate" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  Inch/Min. Range" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Low   " & _
    "               High"
        Me.TextBox242.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox243
        '
        Me.TextBox243.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox243.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox243.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox243.Location = New System.Drawing.Point(52, 272)
        Me.TextBox243.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox243.Name = "TextBox243"
        Me.TextBox243.ReadOnly = True
        Me.TextBox243.Size = New System.Drawing.Size(200, 22)
        Me.TextBox243.TabIndex = 67
        Me.TextBox243.Text = "1/2"" and larger"
        '
        'TextBox244
        '
        Me.TextBox244.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox244.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox244.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox244.Location = New System.Drawing.Point(456, 250)
        Me.TextBox244.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox244.Name = "TextBox244"
        Me.TextBox244.ReadOnly = True
        Me.TextBox244.Size = New System.Drawing.Size(79, 22)
        Me.TextBox244.TabIndex = 78
        Me.TextBox244.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox245
        '
        Me.TextBox245.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox245.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox245.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox245.Location = New System.Drawing.Point(456, 228)
        Me.TextBox245.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox245.Name = "TextBox245"
        Me.TextBox245.ReadOnly = True
        Me.TextBox245.Size = New System.Drawing.Size(79, 22)
        Me.TextBox245.TabIndex = 75
        Me.TextBox245.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox246
        '
        Me.TextBox246.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox246.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox246.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox246.Location = New System.Drawing.Point(52, 206)
        Me.TextBox246.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox246.Name = "TextBox246"
        Me.TextBox246.ReadOnly = True
        Me.TextBox246.Size = New System.Drawing.Size(200, 22)
        Me.TextBox246.TabIndex = 64
        Me.TextBox246.Text = "1/8"""
        '
        'TextBox247
        '
        Me.TextBox247.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox247.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox247.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox247.Location = New System.Drawing.Point(52, 250)
        Me.TextBox247.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox247.Name = "TextBox247"
        Me.TextBox247.ReadOnly = True
        Me.TextBox247.Size = New System.Drawing.Size(200, 22)
        Me.TextBox247.TabIndex = 66
        Me.TextBox247.Text = "3/8"""
        '
        'TextBox248
        '
        Me.TextBox248.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox248.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox248.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox248.Location = New System.Drawing.Point(535, 228)
        Me.TextBox248.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox248.Name = "TextBox248"
        Me.TextBox248.ReadOnly = True
        Me.TextBox248.Size = New System.Drawing.Size(52, 22)
        Me.TextBox248.TabIndex = 77
        Me.TextBox248.Text = "-"
        Me.TextBox248.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox249
        '
        Me.TextBox249.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox249.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox249.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox249.Location = New System.Drawing.Point(584, 228)
        Me.TextBox249.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox249.Name = "TextBox249"
        Me.TextBox249.ReadOnly = True
        Me.TextBox249.Size = New System.Drawing.Size(79, 22)
        Me.TextBox249.TabIndex = 76
        Me.TextBox249.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox250
        '
        Me.TextBox250.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox250.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox250.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox250.Location = New System.Drawing.Point(52, 228)
        Me.TextBox250.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox250.Name = "TextBox250"
        Me.TextBox250.ReadOnly = True
        Me.TextBox250.Size = New System.Drawing.Size(200, 22)
        Me.TextBox250.TabIndex = 65
        Me.TextBox250.Text = "1/4"""
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.TextBox269)
        Me.GroupBox10.Controls.Add(Me.TextBox519)
        Me.GroupBox10.Controls.Add(Me.TextBox251)
        Me.GroupBox10.Controls.Add(Me.TextBox537)
        Me.GroupBox10.Controls.Add(Me.TextBox252)
        Me.GroupBox10.Controls.Add(Me.TextBox539)
        Me.GroupBox10.Controls.Add(Me.TextBox253)
        Me.GroupBox10.Controls.Add(Me.TextBox543)
        Me.GroupBox10.Controls.Add(Me.TextBox547)
        Me.GroupBox10.Controls.Add(Me.TextBox565)
        Me.GroupBox10.Controls.Add(Me.TextBox255)
        Me.GroupBox10.Controls.Add(Me.TextBox567)
        Me.GroupBox10.Controls.Add(Me.TextBox256)
        Me.GroupBox10.Controls.Add(Me.TextBox571)
        Me.GroupBox10.Controls.Add(Me.TextBox258)
        Me.GroupBox10.Controls.Add(Me.TextBox575)
        Me.GroupBox10.Controls.Add(Me.TextBox260)
        Me.GroupBox10.Controls.Add(Me.TextBox593)
        Me.GroupBox10.Controls.Add(Me.TextBox261)
        Me.GroupBox10.Controls.Add(Me.TextBox595)
        Me.GroupBox10.Controls.Add(Me.TextBox262)
        Me.GroupBox10.Controls.Add(Me.TextBox599)
        Me.GroupBox10.Controls.Add(Me.TextBox264)
        Me.GroupBox10.Controls.Add(Me.TextBox265)
        Me.GroupBox10.Controls.Add(Me.TextBox266)
        Me.GroupBox10.Controls.Add(Me.TextBox268)
        Me.GroupBox10.Controls.Add(Me.TextBox270)
        Me.GroupBox10.Controls.Add(Me.TextBox271)
        Me.GroupBox10.Controls.Add(Me.TextBox272)
        Me.GroupBox10.Controls.Add(Me.TextBox273)
        Me.GroupBox10.Controls.Add(Me.TextBox274)
        Me.GroupBox10.Controls.Add(Me.TextBox275)
        Me.GroupBox10.Controls.Add(Me.TextBox276)
        Me.GroupBox10.Controls.Add(Me.TextBox277)
        Me.GroupBox10.Controls.Add(Me.TextBox278)
        Me.GroupBox10.Location = New System.Drawing.Point(54, 2918)
        Me.GroupBox10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox10.Size = New System.Drawing.Size(715, 309)
        Me.GroupBox10.TabIndex = 89
        Me.GroupBox10.TabStop = False
        '
        'TextBox269
        '
        Me.TextBox269.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox269.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox269.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox269.Location = New System.Drawing.Point(535, 206)
        Me.TextBox269.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox269.Name = "TextBox269"
        Me.TextBox269.ReadOnly = True
        Me.TextBox269.Size = New System.Drawing.Size(52, 22)
        Me.TextBox269.TabIndex = 74
        Me.TextBox269.Text = "-"
        Me.TextBox269.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox519
        '
        Me.TextBox519.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox519.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox519.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox519.Location = New System.Drawing.Point(328, 272)
        Me.TextBox519.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox519.Name = "TextBox519"
        Me.TextBox519.ReadOnly = True
        Me.TextBox519.Size = New System.Drawing.Size(54, 22)
        Me.TextBox519.TabIndex = 155
        Me.TextBox519.Text = "-"
        Me.TextBox519.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox251
        '
        Me.TextBox251.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox251.Location = New System.Drawing.Point(299, 60)
        Me.TextBox251.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox251.Name = "TextBox251"
        Me.TextBox251.ReadOnly = True
        Me.TextBox251.Size = New System.Drawing.Size(118, 26)
        Me.TextBox251.TabIndex = 58
        Me.TextBox251.Text = "Three Flute"
        Me.TextBox251.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox537
        '
        Me.TextBox537.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox537.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox537.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox537.Location = New System.Drawing.Point(378, 272)
        Me.TextBox537.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox537.Name = "TextBox537"
        Me.TextBox537.ReadOnly = True
        Me.TextBox537.Size = New System.Drawing.Size(79, 22)
        Me.TextBox537.TabIndex = 154
        Me.TextBox537.Text = "0.027"
        Me.TextBox537.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox252
        '
        Me.TextBox252.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox252.Location = New System.Drawing.Point(222, 23)
        Me.TextBox252.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox252.Name = "TextBox252"
        Me.TextBox252.ReadOnly = True
        Me.TextBox252.Size = New System.Drawing.Size(270, 29)
        Me.TextBox252.TabIndex = 58
        Me.TextBox252.Text = "MDF / PARTICLE BOARD"
        Me.TextBox252.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox539
        '
        Me.TextBox539.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox539.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox539.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox539.Location = New System.Drawing.Point(250, 272)
        Me.TextBox539.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox539.Name = "TextBox539"
        Me.TextBox539.ReadOnly = True
        Me.TextBox539.Size = New System.Drawing.Size(79, 22)
        Me.TextBox539.TabIndex = 153
        Me.TextBox539.Text = "0.025"
        Me.TextBox539.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox253
        '
        Me.TextBox253.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox253.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox253.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox253.Location = New System.Drawing.Point(535, 272)
        Me.TextBox253.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox253.Name = "TextBox253"
        Me.TextBox253.ReadOnly = True
        Me.TextBox253.Size = New System.Drawing.Size(52, 22)
        Me.TextBox253.TabIndex = 83
        Me.TextBox253.Text = "-"
        Me.TextBox253.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox543
        '
        Me.TextBox543.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox543.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox543.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox543.Location = New System.Drawing.Point(328, 250)
        Me.TextBox543.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox543.Name = "TextBox543"
        Me.TextBox543.ReadOnly = True
        Me.TextBox543.Size = New System.Drawing.Size(54, 22)
        Me.TextBox543.TabIndex = 152
        Me.TextBox543.Text = "-"
        Me.TextBox543.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox547
        '
        Me.TextBox547.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox547.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox547.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox547.Location = New System.Drawing.Point(378, 250)
        Me.TextBox547.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox547.Name = "TextBox547"
        Me.TextBox547.ReadOnly = True
        Me.TextBox547.Size = New System.Drawing.Size(79, 22)
        Me.TextBox547.TabIndex = 151
        Me.TextBox547.Text = "0.023"
        Me.TextBox547.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox565
        '
        Me.TextBox565.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox565.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox565.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox565.Location = New System.Drawing.Point(250, 250)
        Me.TextBox565.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox565.Name = "TextBox565"
        Me.TextBox565.ReadOnly = True
        Me.TextBox565.Size = New System.Drawing.Size(79, 22)
        Me.TextBox565.TabIndex = 150
        Me.TextBox565.Text = "0.020"
        Me.TextBox565.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox255
        '
        Me.TextBox255.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox255.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox255.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox255.ForeColor = System.Drawing.Color.Gainsboro
        Me.TextBox255.Location = New System.Drawing.Point(250, 133)
        Me.TextBox255.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox255.Multiline = True
        Me.TextBox255.Name = "TextBox255"
        Me.TextBox255.ReadOnly = True
        Me.TextBox255.Size = New System.Drawing.Size(207, 73)
        Me.TextBox255.TabIndex = 62
        Me.TextBox255.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  Chip Load Range" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Low   " & _
    "               High"
        Me.TextBox255.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox567
        '
        Me.TextBox567.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox567.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox567.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox567.Location = New System.Drawing.Point(328, 228)
        Me.TextBox567.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox567.Name = "TextBox567"
        Me.TextBox567.ReadOnly = True
        Me.TextBox567.Size = New System.Drawing.Size(54, 22)
        Me.TextBox567.TabIndex = 149
        Me.TextBox567.Text = "-"
        Me.TextBox567.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox256
        '
        Me.TextBox256.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox256.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox256.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox256.Location = New System.Drawing.Point(584, 272)
        Me.TextBox256.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox256.Name = "TextBox256"
        Me.TextBox256.ReadOnly = True
        Me.TextBox256.Size = New System.Drawing.Size(79, 22)
        Me.TextBox256.TabIndex = 82
        Me.TextBox256.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox571
        '
        Me.TextBox571.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox571.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox571.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox571.Location = New System.Drawing.Point(378, 228)
        Me.TextBox571.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox571.Name = "TextBox571"
        Me.TextBox571.ReadOnly = True
        Me.TextBox571.Size = New System.Drawing.Size(79, 22)
        Me.TextBox571.TabIndex = 148
        Me.TextBox571.Text = "0.016"
        Me.TextBox571.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox258
        '
        Me.TextBox258.BackColor = System.Drawing.Color.LawnGreen
        Me.TextBox258.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox258.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox258.Location = New System.Drawing.Point(138, 102)
        Me.TextBox258.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox258.Name = "TextBox258"
        Me.TextBox258.ReadOnly = True
        Me.TextBox258.Size = New System.Drawing.Size(65, 19)
        Me.TextBox258.TabIndex = 59
        Me.TextBox258.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox575
        '
        Me.TextBox575.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox575.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox575.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox575.Location = New System.Drawing.Point(250, 228)
        Me.TextBox575.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox575.Name = "TextBox575"
        Me.TextBox575.ReadOnly = True
        Me.TextBox575.Size = New System.Drawing.Size(79, 22)
        Me.TextBox575.TabIndex = 147
        Me.TextBox575.Text = "0.013"
        Me.TextBox575.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox260
        '
        Me.TextBox260.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox260.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox260.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox260.Location = New System.Drawing.Point(456, 272)
        Me.TextBox260.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox260.Name = "TextBox260"
        Me.TextBox260.ReadOnly = True
        Me.TextBox260.Size = New System.Drawing.Size(79, 22)
        Me.TextBox260.TabIndex = 81
        Me.TextBox260.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox593
        '
        Me.TextBox593.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox593.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    End Sub

End Class
