Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart16()
        '
        'TextBox717
        '
        Me.TextBox717.TabIndex = 74
        Me.TextBox717.Text = "-"
        Me.TextBox717.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1011
        '
        Me.TextBox1011.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox1011.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1011.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1011.Location = New System.Drawing.Point(329, 272)
        Me.TextBox1011.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1011.Name = "TextBox1011"
        Me.TextBox1011.ReadOnly = True
        Me.TextBox1011.Size = New System.Drawing.Size(54, 22)
        Me.TextBox1011.TabIndex = 347
        Me.TextBox1011.Text = "-"
        Me.TextBox1011.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1012
        '
        Me.TextBox1012.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox1012.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1012.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1012.Location = New System.Drawing.Point(379, 272)
        Me.TextBox1012.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1012.Name = "TextBox1012"
        Me.TextBox1012.ReadOnly = True
        Me.TextBox1012.Size = New System.Drawing.Size(79, 22)
        Me.TextBox1012.TabIndex = 346
        Me.TextBox1012.Text = "0.025"
        Me.TextBox1012.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1013
        '
        Me.TextBox1013.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox1013.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1013.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1013.Location = New System.Drawing.Point(251, 272)
        Me.TextBox1013.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1013.Name = "TextBox1013"
        Me.TextBox1013.ReadOnly = True
        Me.TextBox1013.Size = New System.Drawing.Size(79, 22)
        Me.TextBox1013.TabIndex = 345
        Me.TextBox1013.Text = "0.023"
        Me.TextBox1013.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1014
        '
        Me.TextBox1014.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox1014.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1014.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1014.Location = New System.Drawing.Point(329, 250)
        Me.TextBox1014.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1014.Name = "TextBox1014"
        Me.TextBox1014.ReadOnly = True
        Me.TextBox1014.Size = New System.Drawing.Size(54, 22)
        Me.TextBox1014.TabIndex = 344
        Me.TextBox1014.Text = "-"
        Me.TextBox1014.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1015
        '
        Me.TextBox1015.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox1015.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1015.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1015.Location = New System.Drawing.Point(379, 250)
        Me.TextBox1015.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1015.Name = "TextBox1015"
        Me.TextBox1015.ReadOnly = True
        Me.TextBox1015.Size = New System.Drawing.Size(79, 22)
        Me.TextBox1015.TabIndex = 343
        Me.TextBox1015.Text = "0.018"
        Me.TextBox1015.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1016
        '
        Me.TextBox1016.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox1016.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1016.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1016.Location = New System.Drawing.Point(251, 250)
        Me.TextBox1016.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1016.Name = "TextBox1016"
        Me.TextBox1016.ReadOnly = True
        Me.TextBox1016.Size = New System.Drawing.Size(79, 22)
        Me.TextBox1016.TabIndex = 342
        Me.TextBox1016.Text = "0.015"
        Me.TextBox1016.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1017
        '
        Me.TextBox1017.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox1017.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1017.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1017.Location = New System.Drawing.Point(329, 228)
        Me.TextBox1017.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1017.Name = "TextBox1017"
        Me.TextBox1017.ReadOnly = True
        Me.TextBox1017.Size = New System.Drawing.Size(54, 22)
        Me.TextBox1017.TabIndex = 341
        Me.TextBox1017.Text = "-"
        Me.TextBox1017.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1018
        '
        Me.TextBox1018.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox1018.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1018.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1018.Location = New System.Drawing.Point(379, 228)
        Me.TextBox1018.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1018.Name = "TextBox1018"
        Me.TextBox1018.ReadOnly = True
        Me.TextBox1018.Size = New System.Drawing.Size(79, 22)
        Me.TextBox1018.TabIndex = 340
        Me.TextBox1018.Text = "0.012"
        Me.TextBox1018.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1019
        '
        Me.TextBox1019.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox1019.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1019.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1019.Location = New System.Drawing.Point(251, 228)
        Me.TextBox1019.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1019.Name = "TextBox1019"
        Me.TextBox1019.ReadOnly = True
        Me.TextBox1019.Size = New System.Drawing.Size(79, 22)
        Me.TextBox1019.TabIndex = 339
        Me.TextBox1019.Text = "0.009"
        Me.TextBox1019.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1020
        '
        Me.TextBox1020.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox1020.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1020.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1020.Location = New System.Drawing.Point(329, 206)
        Me.TextBox1020.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1020.Name = "TextBox1020"
        Me.TextBox1020.ReadOnly = True
        Me.TextBox1020.Size = New System.Drawing.Size(54, 22)
        Me.TextBox1020.TabIndex = 338
        Me.TextBox1020.Text = "-"
        Me.TextBox1020.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1021
        '
        Me.TextBox1021.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox1021.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1021.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1021.Location = New System.Drawing.Point(379, 206)
        Me.TextBox1021.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1021.Name = "TextBox1021"
        Me.TextBox1021.ReadOnly = True
        Me.TextBox1021.Size = New System.Drawing.Size(79, 22)
        Me.TextBox1021.TabIndex = 337
        Me.TextBox1021.Text = "0.005"
        Me.TextBox1021.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1022
        '
        Me.TextBox1022.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox1022.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1022.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1022.Location = New System.Drawing.Point(251, 206)
        Me.TextBox1022.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1022.Name = "TextBox1022"
        Me.TextBox1022.ReadOnly = True
        Me.TextBox1022.Size = New System.Drawing.Size(79, 22)
        Me.TextBox1022.TabIndex = 336
        Me.TextBox1022.Text = "0.003"
        Me.TextBox1022.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox699
        '
        Me.TextBox699.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox699.Location = New System.Drawing.Point(299, 60)
        Me.TextBox699.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox699.Name = "TextBox699"
        Me.TextBox699.ReadOnly = True
        Me.TextBox699.Size = New System.Drawing.Size(118, 26)
        Me.TextBox699.TabIndex = 58
        Me.TextBox699.Text = "Single Flute"
        Me.TextBox699.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox700
        '
        Me.TextBox700.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox700.Location = New System.Drawing.Point(196, 23)
        Me.TextBox700.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox700.Name = "TextBox700"
        Me.TextBox700.ReadOnly = True
        Me.TextBox700.Size = New System.Drawing.Size(321, 29)
        Me.TextBox700.TabIndex = 58
        Me.TextBox700.Text = "HIGH PRESSURE LAMINATE"
        Me.TextBox700.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox701
        '
        Me.TextBox701.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox701.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox701.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox701.Location = New System.Drawing.Point(535, 272)
        Me.TextBox701.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox701.Name = "TextBox701"
        Me.TextBox701.ReadOnly = True
        Me.TextBox701.Size = New System.Drawing.Size(52, 22)
        Me.TextBox701.TabIndex = 83
        Me.TextBox701.Text = "-"
        Me.TextBox701.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox703
        '
        Me.TextBox703.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox703.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox703.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox703.ForeColor = System.Drawing.Color.Gainsboro
        Me.TextBox703.Location = New System.Drawing.Point(250, 133)
        Me.TextBox703.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox703.Multiline = True
        Me.TextBox703.Name = "TextBox703"
        Me.TextBox703.ReadOnly = True
        Me.TextBox703.Size = New System.Drawing.Size(207, 73)
        Me.TextBox703.TabIndex = 62
        Me.TextBox703.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  Chip Load Range" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Low                  High"
        Me.TextBox703.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox704
        '
        Me.TextBox704.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox704.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox704.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox704.Location = New System.Drawing.Point(584, 272)
        Me.TextBox704.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox704.Name = "TextBox704"
        Me.TextBox704.ReadOnly = True
        Me.TextBox704.Size = New System.Drawing.Size(79, 22)
        Me.TextBox704.TabIndex = 82
        Me.TextBox704.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox706
        '
        Me.TextBox706.BackColor = System.Drawing.Color.LawnGreen
        Me.TextBox706.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox706.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox706.Location = New System.Drawing.Point(138, 102)
        Me.TextBox706.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox706.Name = "TextBox706"
        Me.TextBox706.ReadOnly = True
        Me.TextBox706.Size = New System.Drawing.Size(65, 19)
        Me.TextBox706.TabIndex = 59
        Me.TextBox706.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox708
        '
        Me.TextBox708.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox708.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox708.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox708.Location = New System.Drawing.Point(456, 272)
        Me.TextBox708.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox708.Name = "TextBox708"
        Me.TextBox708.ReadOnly = True
        Me.TextBox708.Size = New System.Drawing.Size(79, 22)
        Me.TextBox708.TabIndex = 81
        Me.TextBox708.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox709
        '
        Me.TextBox709.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox709.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox709.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox709.Location = New System.Drawing.Point(456, 206)
        Me.TextBox709.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox709.Name = "TextBox709"
        Me.TextBox709.ReadOnly = True
        Me.TextBox709.Size = New System.Drawing.Size(79, 22)
        Me.TextBox709.TabIndex = 72
        Me.TextBox709.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox710
        '
        Me.TextBox710.BackColor = System.Drawing.Color.LawnGreen
        Me.TextBox710.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox710.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox710.Location = New System.Drawing.Point(52, 102)
        Me.TextBox710.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox710.Name = "TextBox710"
        Me.TextBox710.ReadOnly = True
        Me.TextBox710.Size = New System.Drawing.Size(89, 19)
        Me.TextBox710.TabIndex = 60
        Me.TextBox710.Text = "RPM = "
        Me.TextBox710.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox712
        '
        Me.TextBox712.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox712.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox712.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox712.Location = New System.Drawing.Point(535, 250)
        Me.TextBox712.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox712.Name = "TextBox712"
        Me.TextBox712.ReadOnly = True
        Me.TextBox712.Size = New System.Drawing.Size(52, 22)
        Me.TextBox712.TabIndex = 80
        Me.TextBox712.Text = "-"
        Me.TextBox712.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox713
        '
        Me.TextBox713.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox713.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox713.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox713.Location = New System.Drawing.Point(584, 206)
        Me.TextBox713.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox713.Name = "TextBox713"
        Me.TextBox713.ReadOnly = True
        Me.TextBox713.Size = New System.Drawing.Size(79, 22)
        Me.TextBox713.TabIndex = 73
        Me.TextBox713.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox714
        '
        Me.TextBox714.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox714.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox714.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox714.ForeColor = System.Drawing.Color.Gainsboro
        Me.TextBox714.Location = New System.Drawing.Point(52, 133)
        Me.TextBox714.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox714.Multiline = True
        Me.TextBox714.Name = "TextBox714"
        Me.TextBox714.ReadOnly = True
        Me.TextBox714.Size = New System.Drawing.Size(200, 73)
        Me.TextBox714.TabIndex = 61
        Me.TextBox714.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tool Diameter"
        '
        'TextBox716
        '
        Me.TextBox716.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox716.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox716.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox716.Location = New System.Drawing.Point(584, 250)
        Me.TextBox716.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox716.Name = "TextBox716"
        Me.TextBox716.ReadOnly = True
        Me.TextBox716.Size = New System.Drawing.Size(79, 22)
        Me.TextBox716.TabIndex = 79
        Me.TextBox716.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox718
        '
        Me.TextBox718.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox718.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox718.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox718.ForeColor = System.Drawing.Color.Gainsboro
        Me.TextBox718.Location = New System.Drawing.Point(456, 133)
        Me.TextBox718.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox718.Multiline = True
        Me.TextBox718.Name = "TextBox718"
        Me.TextBox718.ReadOnly = True
        Me.TextBox718.Size = New System.Drawing.Size(207, 73)
        Me.TextBox718.TabIndex = 63
        Me.TextBox718.Text = "   Feed Rate" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  Inch/Min. Range" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Low                  High"
        Me.TextBox718.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox719
        '
        Me.TextBox719.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox719.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox719.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox719.Location = New System.Drawing.Point(52, 272)
        Me.TextBox719.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox719.Name = "TextBox719"
        Me.TextBox719.ReadOnly = True
        Me.TextBox719.Size = New System.Drawing.Size(200, 22)
        Me.TextBox719.TabIndex = 67
        Me.TextBox719.Text = "1/2"" and up"
        '
        'TextBox720
        '
        Me.TextBox720.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox720.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox720.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox720.Location = New System.Drawing.Point(456, 250)
        Me.TextBox720.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox720.Name = "TextBox720"
        Me.TextBox720.ReadOnly = True
        Me.TextBox720.Size = New System.Drawing.Size(79, 22)
        Me.TextBox720.TabIndex = 78
        Me.TextBox720.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox721
        '
        Me.TextBox721.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox721.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox721.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox721.Location = New System.Drawing.Point(456, 228)
        Me.TextBox721.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox721.Name = "TextBox721"
        Me.TextBox721.ReadOnly = True
        Me.TextBox721.Size = New System.Drawing.Size(79, 22)
        Me.TextBox721.TabIndex = 75
        Me.TextBox721.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox722
        '
        Me.TextBox722.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox722.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox722.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox722.Location = New System.Drawing.Point(52, 206)
        Me.TextBox722.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox722.Name = "TextBox722"
        Me.TextBox722.ReadOnly = True
        Me.TextBox722.Size = New System.Drawing.Size(200, 22)
        Me.TextBox722.TabIndex = 64
        Me.TextBox722.Text = "1/8"""
        '
        'TextBox723
        '
        Me.TextBox723.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox723.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox723.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox723.Location = New System.Drawing.Point(52, 250)
        Me.TextBox723.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox723.Name = "TextBox723"
        Me.TextBox723.ReadOnly = True
        Me.TextBox723.Size = New System.Drawing.Size(200, 22)
        Me.TextBox723.TabIndex = 66
        Me.TextBox723.Text = "3/8"""
        '
        'TextBox724
        '
        Me.TextBox724.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox724.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox724.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox724.Location = New System.Drawing.Point(535, 228)
        Me.TextBox724.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox724.Name = "TextBox724"
        Me.TextBox724.ReadOnly = True
        Me.TextBox724.Size = New System.Drawing.Size(52, 22)
        Me.TextBox724.TabIndex = 77
        Me.TextBox724.Text = "-"
        Me.TextBox724.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox725
        '
        Me.TextBox725.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox725.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox725.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox725.Location = New System.Drawing.Point(584, 228)
        Me.TextBox725.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox725.Name = "TextBox725"
        Me.TextBox725.ReadOnly = True
        Me.TextBox725.Size = New System.Drawing.Size(79, 22)
        Me.TextBox725.TabIndex = 76
        Me.TextBox725.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox726
        '
        Me.TextBox726.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox726.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox726.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox726.Location = New System.Drawing.Point(52, 228)
        Me.TextBox726.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox726.Name = "TextBox726"
        Me.TextBox726.ReadOnly = True
        Me.TextBox726.Size = New System.Drawing.Size(200, 22)
        Me.TextBox726.TabIndex = 65
        Me.TextBox726.Text = "1/4"""
        '
        'GroupBox27
        '
        Me.GroupBox27.Controls.Add(Me.TextBox745)
        Me.GroupBox27.Controls.Add(Me.TextBox1023)
        Me.GroupBox27.Controls.Add(Me.TextBox1024)
        Me.GroupBox27.Controls.Add(Me.TextBox1025)
        Me.GroupBox27.Controls.Add(Me.TextBox1026)
        Me.GroupBox27.Controls.Add(Me.TextBox1027)
        Me.GroupBox27.Controls.Add(Me.TextBox1028)
        Me.GroupBox27.Controls.Add(Me.TextBox1029)
        Me.GroupBox27.Controls.Add(Me.TextBox1030)
        Me.GroupBox27.Controls.Add(Me.TextBox1031)
        Me.GroupBox27.Controls.Add(Me.TextBox1032)
        Me.GroupBox27.Controls.Add(Me.TextBox1033)
        Me.GroupBox27.Controls.Add(Me.TextBox1034)
        Me.GroupBox27.Controls.Add(Me.TextBox727)
        Me.GroupBox27.Controls.Add(Me.TextBox728)
        Me.GroupBox27.Controls.Add(Me.TextBox729)
        Me.GroupBox27.Controls.Add(Me.TextBox731)
        Me.GroupBox27.Controls.Add(Me.TextBox732)
        Me.GroupBox27.Controls.Add(Me.TextBox734)
        Me.GroupBox27.Controls.Add(Me.TextBox736)
        Me.GroupBox27.Controls.Add(Me.TextBox737)
        Me.GroupBox27.Controls.Add(Me.TextBox738)
        Me.GroupBox27.Controls.Add(Me.TextBox740)
        Me.GroupBox27.Controls.Add(Me.TextBox741)
        Me.GroupBox27.Controls.Add(Me.TextBox742)
        Me.GroupBox27.Controls.Add(Me.TextBox744)
        Me.GroupBox27.Controls.Add(Me.TextBox746)
        Me.GroupBox27.Controls.Add(Me.TextBox747)
        Me.GroupBox27.Controls.Add(Me.TextBox748)
        Me.GroupBox27.Controls.Add(Me.TextBox749)
        Me.GroupBox27.Controls.Add(Me.TextBox750)
        Me.GroupBox27.Controls.Add(Me.TextBox751)
        Me.GroupBox27.Controls.Add(Me.TextBox752)
        Me.GroupBox27.Controls.Add(Me.TextBox753)
        Me.GroupBox27.Controls.Add(Me.TextBox754)
        Me.GroupBox27.Location = New System.Drawing.Point(52, 8338)
        Me.GroupBox27.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox27.Size = New System.Drawing.Size(715, 313)
        Me.GroupBox27.TabIndex = 106
        Me.GroupBox27.TabStop = False
        '
        'TextBox745
        '
        Me.TextBox745.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox745.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox745.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox745.Location = New System.Drawing.Point(535, 206)
        Me.TextBox745.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox745.Name = "TextBox745"
        Me.TextBox745.ReadOnly = True
        Me.TextBox745.Size = New System.Drawing.Size(52, 22)
        Me.TextBox745.TabIndex = 74
        Me.TextBox745.Text = "-"
        Me.TextBox745.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1023
        '
        Me.TextBox1023.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox1023.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1023.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1023.Location = New System.Drawing.Point(327, 272)
        Me.TextBox1023.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1023.Name = "TextBox1023"
        Me.TextBox1023.ReadOnly = True
        Me.TextBox1023.Size = New System.Drawing.Size(54, 22)
        Me.TextBox1023.TabIndex = 359
        Me.TextBox1023.Text = "-"
        Me.TextBox1023.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1024
        '
        Me.TextBox1024.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox1024.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1024.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1024.Location = New System.Drawing.Point(377, 272)
        Me.TextBox1024.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1024.Name = "TextBox1024"
        Me.TextBox1024.ReadOnly = True
        Me.TextBox1024.Size = New System.Drawing.Size(79, 22)
        Me.TextBox1024.TabIndex = 358
        Me.TextBox1024.Text = "0.025"
        Me.TextBox1024.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1025
        '
        Me.TextBox1025.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox1025.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1025.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1025.Location = New System.Drawing.Point(249, 272)
        Me.TextBox1025.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1025.Name = "TextBox1025"
        Me.TextBox1025.ReadOnly = True
        Me.TextBox1025.Size = New System.Drawing.Size(79, 22)
        Me.TextBox1025.TabIndex = 357
        Me.TextBox1025.Text = "0.023"
        Me.TextBox1025.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1026
        '
        Me.TextBox1026.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox1026.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1026.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1026.Location = New System.Drawing.Point(327, 250)
        Me.TextBox1026.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1026.Name = "TextBox1026"
        Me.TextBox1026.ReadOnly = True
        Me.TextBox1026.Size = New System.Drawing.Size(54, 22)
        Me.TextBox1026.TabIndex = 356
        Me.TextBox1026.Text = "-"
        Me.TextBox1026.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1027
        '
        Me.TextBox1027.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox1027.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1027.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1027.Location = New System.Drawing.Point(377, 250)
        Me.TextBox1027.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1027.Name = "TextBox1027"
        Me.TextBox1027.ReadOnly = True
        Me.TextBox1027.Size = New System.Drawing.Size(79, 22)
        Me.TextBox1027.TabIndex = 355
        Me.TextBox1027.Text = "0.018"
        Me.TextBox1027.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1028
        '
        Me.TextBox1028.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox1028.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1028.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1028.Location = New System.Drawing.Point(249, 250)
        Me.TextBox1028.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1028.Name = "TextBox1028"
        Me.TextBox1028.ReadOnly = True
        Me.TextBox1028.Size = New System.Drawing.Size(79, 22)
        Me.TextBox1028.TabIndex = 354
        Me.TextBox1028.Text = "0.015"
        Me.TextBox1028.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1029
        '
        Me.TextBox1029.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox1029.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1029.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1029.Location = New System.Drawing.Point(327, 228)
        Me.TextBox1029.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1029.Name = "TextBox1029"
        Me.TextBox1029.ReadOnly = True
        Me.TextBox1029.Size = New System.Drawing.Size(54, 22)
        Me.TextBox1029.TabIndex = 353
        Me.TextBox1029.Text = "-"
        Me.TextBox1029.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1030
        '
        Me.TextBox1030.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox1030.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1030.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1030.Location = New System.Drawing.Point(377, 228)
        Me.TextBox1030.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1030.Name = "TextBox1030"
        Me.TextBox1030.ReadOnly = True
        Me.TextBox1030.Size = New System.Drawing.Size(79, 22)
        Me.TextBox1030.TabIndex = 352
        Me.TextBox1030.Text = "0.012"
        Me.TextBox1030.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1031
        '
        Me.TextBox1031.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox1031.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1031.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1031.Location = New System.Drawing.Point(249, 228)
        Me.TextBox1031.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1031.Name = "TextBox1031"
        Me.TextBox1031.ReadOnly = True
        Me.TextBox1031.Size = New System.Drawing.Size(79, 22)
        Me.TextBox1031.TabIndex = 351
        Me.TextBox1031.Text = "0.009"
        Me.TextBox1031.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1032
        '
        Me.TextBox1032.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox1032.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1032.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1032.Location = New System.Drawing.Point(327, 206)
        Me.TextBox1032.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1032.Name = "TextBox1032"
        Me.TextBox1032.ReadOnly = True
        Me.TextBox1032.Size = New System.Drawing.Size(54, 22)
        Me.TextBox1032.TabIndex = 350
        Me.TextBox1032.Text = "-"
        Me.TextBox1032.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1033
        '
        Me.TextBox1033.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox1033.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1033.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1033.Location = New System.Drawing.Point(377, 206)
        Me.TextBox1033.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1033.Name = "TextBox1033"
        Me.TextBox1033.ReadOnly = True
        Me.TextBox1033.Size = New System.Drawing.Size(79, 22)
        Me.TextBox1033.TabIndex = 349
        Me.TextBox1033.Text = "0.005"
        Me.TextBox1033.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1034
        '
        Me.TextBox1034.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox1034.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1034.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1034.Location = New System.Drawing.Point(249, 206)
        Me.TextBox1034.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1034.Name = "TextBox1034"
        Me.TextBox1034.ReadOnly = True
        Me.TextBox1034.Size = New System.Drawing.Size(79, 22)
        Me.TextBox1034.TabIndex = 348
        Me.TextBox1034.Text = "0.003"
        Me.TextBox1034.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox727
        '
        Me.TextBox727.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox727.Location = New System.Drawing.Point(299, 60)
        Me.TextBox727.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox727.Name = "TextBox727"
        Me.TextBox727.ReadOnly = True
        Me.TextBox727.Size = New System.Drawing.Size(118, 26)
        Me.TextBox727.TabIndex = 58
        Me.TextBox727.Text = "Two Flute"
        Me.TextBox727.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox728
        '
        Me.TextBox728.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox728.Location = New System.Drawing.Point(196, 23)
        Me.TextBox728.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox728.Name = "TextBox728"
        Me.TextBox728.ReadOnly = True
        Me.TextBox728.Size = New System.Drawing.Size(321, 29)
        Me.TextBox728.TabIndex = 58
        Me.TextBox728.Text = "HIGH PRESSURE LAMINATE"
        Me.TextBox728.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox729
        '
        Me.TextBox729.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox729.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox729.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox729.Location = New System.Drawing.Point(535, 272)
        Me.TextBox729.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox729.Name = "TextBox729"
        Me.TextBox729.ReadOnly = True
        Me.TextBox729.Size = New System.Drawing.Size(52, 22)
        Me.TextBox729.TabIndex = 83
        Me.TextBox729.Text = "-"
        Me.TextBox729.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox731
        '
        Me.TextBox731.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox731.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox731.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox731.ForeColor = System.Drawing.Color.Gainsboro
        Me.TextBox731.Location = New System.Drawing.Point(250, 133)
        Me.TextBox731.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox731.Multiline = True
        Me.TextBox731.Name = "TextBox731"
        Me.TextBox731.ReadOnly = True
        Me.TextBox731.Size = New System.Drawing.Size(207, 73)
        Me.TextBox731.TabIndex = 62
        Me.TextBox731.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  Chip Load Range" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Low                  High"
        Me.TextBox731.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox732
        '
        Me.TextBox732.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox732.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox732.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox732.Location = New System.Drawing.Point(584, 272)
        Me.TextBox732.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox732.Name = "TextBox732"
        Me.TextBox732.ReadOnly = True
        Me.TextBox732.Size = New System.Drawing.Size(79, 22)
        Me.TextBox732.TabIndex = 82
        Me.TextBox732.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox734
        '
        Me.TextBox734.BackColor = System.Drawing.Color.LawnGreen
        Me.TextBox734.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox734.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox734.Location = New System.Drawing.Point(138, 102)
        Me.TextBox734.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox734.Name = "TextBox734"
        Me.TextBox734.ReadOnly = True
        Me.TextBox734.Size = New System.Drawing.Size(65, 19)
        Me.TextBox734.TabIndex = 59
        Me.TextBox734.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox736
        '
        Me.TextBox736.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox736.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox736.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox736.Location = New System.Drawing.Point(456, 272)
        Me.TextBox736.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox736.Name = "TextBox736"
        Me.TextBox736.ReadOnly = True
        Me.TextBox736.Size = New System.Drawing.Size(79, 22)
        Me.TextBox736.TabIndex = 81
        Me.TextBox736.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox737
        '
        Me.TextBox737.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox737.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox737.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox737.Location = New System.Drawing.Point(456, 206)
        Me.TextBox737.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox737.Name = "TextBox737"
        Me.TextBox737.ReadOnly = True
        Me.TextBox737.Size = New System.Drawing.Size(79, 22)
        Me.TextBox737.TabIndex = 72
        Me.TextBox737.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox738
        '
        Me.TextBox738.BackColor = System.Drawing.Color.LawnGreen
        Me.TextBox738.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox738.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox738.Location = New System.Drawing.Point(52, 102)
        Me.TextBox738.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox738.Name = "TextBox738"
        Me.TextBox738.ReadOnly = True
        Me.TextBox738.Size = New System.Drawing.Size(89, 19)
        Me.TextBox738.TabIndex = 60
        Me.TextBox738.Text = "RPM = "
        Me.TextBox738.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox740
        '
        Me.TextBox740.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox740.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox740.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox740.Location = New System.Drawing.Point(535, 250)
        Me.TextBox740.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox740.Name = "TextBox740"
        Me.TextBox740.ReadOnly = True
        Me.TextBox740.Size = New System.Drawing.Size(52, 22)
        Me.TextBox740.TabIndex = 80
        Me.TextBox740.Text = "-"
        Me.TextBox740.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox741
        '
        Me.TextBox741.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox741.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox741.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox741.Location = New System.Drawing.Point(584, 206)
        Me.TextBox741.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox741.Name = "TextBox741"
        Me.TextBox741.ReadOnly = True
        Me.TextBox741.Size = New System.Drawing.Size(79, 22)
        Me.TextBox741.TabIndex = 73
        Me.TextBox741.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox742
        '
        Me.TextBox742.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox742.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox742.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox742.ForeColor = System.Drawing.Color.Gainsboro
        Me.TextBox742.Location = New System.Drawing.Point(52, 133)
        Me.TextBox742.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox742.Multiline = True
        Me.TextBox742.Name = "TextBox742"
        Me.TextBox742.ReadOnly = True
        Me.TextBox742.Size = New System.Drawing.Size(200, 73)
        Me.TextBox742.TabIndex = 61
        Me.TextBox742.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tool Diameter"
        '
        'TextBox744
        '
        Me.TextBox744.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox744.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox744.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox744.Location = New System.Drawing.Point(584, 250)
        Me.TextBox744.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox744.Name = "TextBox744"
        Me.TextBox744.ReadOnly = True
        Me.TextBox744.Size = New System.Drawing.Size(79, 22)
        Me.TextBox744.TabIndex = 79
        Me.TextBox744.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox746
        '
        Me.TextBox746.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox746.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox746.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox746.ForeColor = System.Drawing.Color.Gainsboro
        Me.TextBox746.Location = New System.Drawing.Point(456, 133)
        Me.TextBox746.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox746.Multiline = True
        Me.TextBox746.Name = "TextBox746"
        Me.TextBox746.ReadOnly = True
        Me.TextBox746.Size = New System.Drawing.Size(207, 73)
        Me.TextBox746.TabIndex = 63
        Me.TextBox746.Text = "   Feed Rate" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  Inch/Min. Range" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Low                  High"
        Me.TextBox746.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox747
        '
        Me.TextBox747.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox747.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox747.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox747.Location = New System.Drawing.Point(52, 272)
        Me.TextBox747.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox747.Name = "TextBox747"
        Me.TextBox747.ReadOnly = True
        Me.TextBox747.Size = New System.Drawing.Size(200, 22)
        Me.TextBox747.TabIndex = 67
        Me.TextBox747.Text = "1/2"" and up"
        '
        'TextBox748
        '
        Me.TextBox748.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox748.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox748.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox748.Location = New System.Drawing.Point(456, 250)

    End Sub
End Class
