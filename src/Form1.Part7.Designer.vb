Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        TextBox593.Font = New Font("Arial", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        TextBox593.Location = New Point(328, 206)
        TextBox593.Margin = New Padding(3, 4, 3, 4)
        TextBox593.Name = "TextBox593"
        TextBox593.ReadOnly = True
        TextBox593.Size = New Size(54, 22)
        TextBox593.TabIndex = 146
        TextBox593.Text = "-"
        TextBox593.TextAlign = HorizontalAlignment.Center
        TextBox261.BackColor = Color.BurlyWood
        TextBox261.BorderStyle = BorderStyle.FixedSingle
        TextBox261.Font = New Font("Arial", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        TextBox261.Location = New Point(456, 206)
        TextBox261.Margin = New Padding(3, 4, 3, 4)
        TextBox261.Name = "TextBox261"
        TextBox261.ReadOnly = True
        TextBox261.Size = New Size(79, 22)
        TextBox261.TabIndex = 72
        TextBox261.TextAlign = HorizontalAlignment.Center
        TextBox595.BackColor = Color.BurlyWood
        TextBox595.BorderStyle = BorderStyle.FixedSingle
        TextBox595.Font = New Font("Arial", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        TextBox595.Location = New Point(378, 206)
        TextBox595.Margin = New Padding(3, 4, 3, 4)
        TextBox595.Name = "TextBox595"
        TextBox595.ReadOnly = True
        TextBox595.Size = New Size(79, 22)
        TextBox595.TabIndex = 145
        TextBox595.Text = "0.007"
        TextBox595.TextAlign = HorizontalAlignment.Center
        TextBox262.BackColor = Color.LawnGreen
        TextBox262.BorderStyle = BorderStyle.None
        TextBox262.Font = New Font("Arial", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        TextBox262.Location = New Point(52, 102)
        TextBox262.Margin = New Padding(3, 4, 3, 4)
        TextBox262.Name = "TextBox262"
        TextBox262.ReadOnly = True
        TextBox262.Size = New Size(89, 19)
        TextBox262.TabIndex = 60
        TextBox262.Text = "RPM = "
        TextBox262.TextAlign = HorizontalAlignment.Center
        TextBox599.BackColor = Color.BurlyWood
        TextBox599.BorderStyle = BorderStyle.FixedSingle
        TextBox599.Font = New Font("Arial", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        TextBox599.Location = New Point(250, 206)
        TextBox599.Margin = New Padding(3, 4, 3, 4)
        TextBox599.Name = "TextBox599"
        TextBox599.ReadOnly = True
        TextBox599.Size = New Size(79, 22)
        TextBox599.TabIndex = 144
        TextBox599.Text = "0.004"
        TextBox599.TextAlign = HorizontalAlignment.Center
        TextBox264.BackColor = Color.BurlyWood
        TextBox264.BorderStyle = BorderStyle.FixedSingle
        TextBox264.Font = New Font("Arial", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        TextBox264.Location = New Point(535, 250)
        TextBox264.Margin = New Padding(3, 4, 3, 4)
        TextBox264.Name = "TextBox264"
        TextBox264.ReadOnly = True
        TextBox264.Size = New Size(52, 22)
        TextBox264.TabIndex = 80
        TextBox264.Text = "-"
        TextBox264.TextAlign = HorizontalAlignment.Center
        TextBox265.BackColor = Color.BurlyWood
        TextBox265.BorderStyle = BorderStyle.FixedSingle
        TextBox265.Font = New Font("Arial", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        TextBox265.Location = New Point(584, 206)
        TextBox265.Margin = New Padding(3, 4, 3, 4)
        TextBox265.Name = "TextBox265"
        TextBox265.ReadOnly = True
        TextBox265.Size = New Size(79, 22)
        TextBox265.TabIndex = 73
        TextBox265.TextAlign = HorizontalAlignment.Center
        TextBox266.BackColor = SystemColors.HotTrack
        TextBox266.BorderStyle = BorderStyle.FixedSingle
        TextBox266.Font = New Font("Arial", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        TextBox266.ForeColor = Color.Gainsboro
        TextBox266.Location = New Point(52, 133)
        TextBox266.Margin = New Padding(3, 4, 3, 4)
        TextBox266.Multiline = True
        TextBox266.Name = "TextBox266"
        TextBox266.ReadOnly = True
        TextBox266.Size = New Size(200, 73)
        TextBox266.TabIndex = 61
        TextBox266.Text = vbCrLf & vbCrLf & "Tool Diameter"
        TextBox268.BackColor = Color.BurlyWood
        TextBox268.BorderStyle = BorderStyle.FixedSingle
        TextBox268.Font = New Font("Arial", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        TextBox268.Location = New Point(584, 250)
        TextBox268.Margin = New Padding(3, 4, 3, 4)
        TextBox268.Name = "TextBox268"
        TextBox268.ReadOnly = True
        TextBox268.Size = New Size(79, 22)
        TextBox268.TabIndex = 79
        TextBox268.TextAlign = HorizontalAlignment.Center
        TextBox270.BackColor = SystemColors.HotTrack
        TextBox270.BorderStyle = BorderStyle.FixedSingle
        TextBox270.Font = New Font("Arial", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        TextBox270.ForeColor = Color.Gainsboro
        TextBox270.Location = New Point(456, 133)
        TextBox270.Margin = New Padding(3, 4, 3, 4)
        TextBox270.Multiline = True
        TextBox270.Name = "TextBox270"
        TextBox270.ReadOnly = True
        TextBox270.Size = New Size(207, 73)
        TextBox270.TabIndex = 63
        TextBox270.Text = "   Feed Rate" & vbCrLf & "  Inch/Min. Range" & vbCrLf & "Low                  High"
        TextBox270.TextAlign = HorizontalAlignment.Center
        TextBox271.BackColor = Color.BurlyWood
        TextBox271.BorderStyle = BorderStyle.FixedSingle
        TextBox271.Font = New Font("Arial", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        TextBox271.Location = New Point(52, 272)
        TextBox271.Margin = New Padding(3, 4, 3, 4)
        TextBox271.Name = "TextBox271"
        TextBox271.ReadOnly = True
        TextBox271.Size = New Size(200, 22)
        TextBox271.TabIndex = 67
        TextBox271.Text = "1/2"" and larger"
        TextBox272.BackColor = Color.BurlyWood
        TextBox272.BorderStyle = BorderStyle.FixedSingle
        TextBox272.Font = New Font("Arial", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        TextBox272.Location = New Point(456, 250)
        TextBox272.Margin = New Padding(3, 4, 3, 4)
        TextBox272.Name = "TextBox272"
        TextBox272.ReadOnly = True
        TextBox272.Size = New Size(79, 22)
        TextBox272.TabIndex = 78
        TextBox272.TextAlign = HorizontalAlignment.Center
        TextBox273.BackColor = Color.BurlyWood
        TextBox273.BorderStyle = BorderStyle.FixedSingle
        TextBox273.Font = New Font("Arial", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        TextBox273.Location = New Point(456, 228)
        TextBox273.Margin = New Padding(3, 4, 3, 4)
        TextBox273.Name = "TextBox273"
        TextBox273.ReadOnly = True
        TextBox273.Size = New Size(79, 22)
        TextBox273.TabIndex = 75
        TextBox273.TextAlign = HorizontalAlignment.Center
        TextBox274.BackColor = Color.BurlyWood
        TextBox274.BorderStyle = BorderStyle.FixedSingle
        TextBox274.Font = New Font("Arial", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        TextBox274.Location = New Point(52, 206)
        TextBox274.Margin = New Padding(3, 4, 3, 4)
        TextBox274.Name = "TextBox274"
        TextBox274.ReadOnly = True
        TextBox274.Size = New Size(200, 22)
        TextBox274.TabIndex = 64
        TextBox274.Text = "1/8"""
        TextBox275.BackColor = Color.BurlyWood
        TextBox275.BorderStyle = BorderStyle.FixedSingle
        TextBox275.Font = New Font("Arial", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        TextBox275.Location = New Point(52, 250)
        TextBox275.Margin = New Padding(3, 4, 3, 4)
        TextBox275.Name = "TextBox275"
        TextBox275.ReadOnly = True
        TextBox275.Size = New Size(200, 22)
        TextBox275.TabIndex = 66
        TextBox275.Text = "3/8"""
        TextBox276.BackColor = Color.BurlyWood
        TextBox276.BorderStyle = BorderStyle.FixedSingle
        TextBox276.Font = New Font("Arial", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        TextBox276.Location = New Point(535, 228)
        TextBox276.Margin = New Padding(3, 4, 3, 4)
        TextBox276.Name = "TextBox276"
        TextBox276.ReadOnly = True
        TextBox276.Size = New Size(52, 22)
        TextBox276.TabIndex = 77
        TextBox276.Text = "-"
        TextBox276.TextAlign = HorizontalAlignment.Center
        TextBox277.BackColor = Color.BurlyWood
        TextBox277.BorderStyle = BorderStyle.FixedSingle
        TextBox277.Font = New Font("Arial", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        TextBox277.Location = New Point(584, 228)
        TextBox277.Margin = New Padding(3, 4, 3, 4)
        TextBox277.Name = "TextBox277"
        TextBox277.ReadOnly = True
        TextBox277.Size = New Size(79, 22)
        TextBox277.TabIndex = 76
        TextBox277.TextAlign = HorizontalAlignment.Center
        TextBox278.BackColor = Color.BurlyWood
        TextBox278.BorderStyle = BorderStyle.FixedSingle
        TextBox278.Font = New Font("Arial", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        TextBox278.Location = New Point(52, 228)
        TextBox278.Margin = New Padding(3, 4, 3, 4)
        TextBox278.Name = "TextBox278"
        TextBox278.ReadOnly = True
        TextBox278.Size = New Size(200, 22)
        TextBox278.TabIndex = 65
        TextBox278.Text = "1/4"""
        '
        'GroupBox11
        '
        GroupBox11.Controls.Add(TextBox297)
        GroupBox11.Controls.Add(TextBox603)
        GroupBox11.Controls.Add(TextBox279)
        GroupBox11.Controls.Add(TextBox621)
        GroupBox11.Controls.Add(TextBox280)
        GroupBox11.Controls.Add(TextBox623)
        GroupBox11.Controls.Add(TextBox281)
        GroupBox11.Controls.Add(TextBox627)
        GroupBox11.Controls.Add(TextBox631)
        GroupBox11.Controls.Add(TextBox649)
        GroupBox11.Controls.Add(TextBox283)
        GroupBox11.Controls.Add(TextBox651)
        GroupBox11.Controls.Add(TextBox284)
        GroupBox11.Controls.Add(TextBox655)
        GroupBox11.Controls.Add(TextBox286)
        GroupBox11.Controls.Add(TextBox659)
        GroupBox11.Controls.Add(TextBox288)
        GroupBox11.Controls.Add(TextBox677)
        GroupBox11.Controls.Add(TextBox289)
        GroupBox11.Controls.Add(TextBox679)
        GroupBox11.Controls.Add(TextBox290)
        GroupBox11.Controls.Add(TextBox683)
        GroupBox11.Controls.Add(TextBox292)
        GroupBox11.Controls.Add(TextBox293)
        GroupBox11.Controls.Add(TextBox294)
        GroupBox11.Controls.Add(TextBox296)
        GroupBox11.Controls.Add(TextBox298)
        GroupBox11.Controls.Add(TextBox299)
        GroupBox11.Controls.Add(TextBox300)
        GroupBox11.Controls.Add(TextBox301)
        GroupBox11.Controls.Add(TextBox302)
        GroupBox11.Controls.Add(TextBox303)
        GroupBox11.Controls.Add(TextBox304)
        GroupBox11.Controls.Add(TextBox305)
        GroupBox11.Controls.Add(TextBox306)
        GroupBox11.Location = New Point(54, 3235)
        GroupBox11.Margin = New Padding(3, 4, 3, 4)
        GroupBox11.Name = "GroupBox11"
        GroupBox11.Padding = New Padding(3, 4, 3, 4)
        GroupBox11.Size = New Size(715, 309)
        GroupBox11.TabIndex = 90
        GroupBox11.TabStop = False
        '
        'TextBox297
        '
        TextBox297.BackColor = Color.BurlyWood
        TextBox297.BorderStyle = BorderStyle.FixedSingle
        TextBox297.Font = New Font("Arial", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        TextBox297.Location = New Point(535, 206)
        TextBox297.Margin = New Padding(3, 4, 3, 4)
        TextBox297.Name = "TextBox297"
        TextBox297.ReadOnly = True
        TextBox297.Size = New Size(52, 22)
        TextBox297.TabIndex = 74
        TextBox297.Text = "-"
        TextBox297.TextAlign = HorizontalAlignment.Center
        '
        'TextBox603
        '
        TextBox603.BackColor = Color.BurlyWood
        TextBox603.BorderStyle = BorderStyle.FixedSingle
        TextBox603.Font = New Font("Arial", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        TextBox603.Location = New Point(327, 272)
        TextBox603.Margin = New Padding(3, 4, 3, 4)
        TextBox603.Name = "TextBox603"
        TextBox603.ReadOnly = True
        TextBox603.Size = New Size(54, 22)
        TextBox603.TabIndex = 167
        TextBox603.Text = "-"
        TextBox603.TextAlign = HorizontalAlignment.Center
        '
        'TextBox279
        '
        TextBox279.Font = New Font("Arial", 12.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        TextBox279.Location = New Point(299, 60)
        TextBox279.Margin = New Padding(3, 4, 3, 4)
        TextBox279.Name = "TextBox279"
        TextBox279.ReadOnly = True
        TextBox279.Size = New Size(118, 26)
        TextBox279.TabIndex = 58
        TextBox279.Text = "Single Flute"
        TextBox279.TextAlign = HorizontalAlignment.Center
        '
        'TextBox621
        '
        TextBox621.BackColor = Color.BurlyWood
        TextBox621.BorderStyle = BorderStyle.FixedSingle
        TextBox621.Font = New Font("Arial", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        TextBox621.Location = New Point(377, 272)
        TextBox621.Margin = New Padding(3, 4, 3, 4)
        TextBox621.Name = "TextBox621"
        TextBox621.ReadOnly = True
        TextBox621.Size = New Size(79, 22)
        TextBox621.TabIndex = 166
        TextBox621.Text = "0.012"
        TextBox621.TextAlign = HorizontalAlignment.Center
        '
        'TextBox280
        '
        TextBox280.Font = New Font("Arial", 14.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        TextBox280.Location = New Point(260, 23)
        TextBox280.Margin = New Padding(3, 4, 3, 4)
        TextBox280.Name = "TextBox280"
        TextBox280.ReadOnly = True
        TextBox280.Size = New Size(194, 29)
        TextBox280.TabIndex = 58
        TextBox280.Text = "HARD PLASTIC"
        TextBox280.TextAlign = HorizontalAlignment.Center
        '
        'TextBox623
        '
        TextBox623.BackColor = Color.BurlyWood
        TextBox623.BorderStyle = BorderStyle.FixedSingle
        TextBox623.Font = New Font("Arial", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        TextBox623.Location = New Point(249, 272)
        TextBox623.Margin = New Padding(3, 4, 3, 4)
        TextBox623.Name = "TextBox623"
        TextBox623.ReadOnly = True
        TextBox623.Size = New Size(79, 22)
        TextBox623.TabIndex = 165
        TextBox623.Text = "0.010"
        TextBox623.TextAlign = HorizontalAlignment.Center
        '
        'TextBox281
        '
        TextBox281.BackColor = Color.BurlyWood
        TextBox281.BorderStyle = BorderStyle.FixedSingle
        TextBox281.Font = New Font("Arial", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        TextBox281.Location = New Point(535, 272)
        TextBox281.Margin = New Padding(3, 4, 3, 4)
        TextBox281.Name = "TextBox281"
        TextBox281.ReadOnly = True
        TextBox281.Size = New Size(52, 22)
        TextBox281.TabIndex = 83
        TextBox281.Text = "-"
        TextBox281.TextAlign = HorizontalAlignment.Center
        '
        'TextBox627
        '
        TextBox627.BackColor = Color.BurlyWood
        TextBox627.BorderStyle = BorderStyle.FixedSingle
        TextBox627.Font = New Font("Arial", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        TextBox627.Location = New Point(327, 250)
        TextBox627.Margin = New Padding(3, 4, 3, 4)
        TextBox627.Name = "TextBox627"
        TextBox627.ReadOnly = True
        TextBox627.Size = New Size(54, 22)
        TextBox627.TabIndex = 164
        TextBox627.Text = "-"
        TextBox627.TextAlign = HorizontalAlignment.Center
        '
        'TextBox631
        '
        TextBox631.BackColor = Color.BurlyWood
        TextBox631.BorderStyle = BorderStyle.FixedSingle
        TextBox631.Font = New Font("Arial", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        TextBox631.Location = New Point(377, 250)
        TextBox631.Margin = New Padding(3, 4, 3, 4)
        TextBox631.Name = "TextBox631"
        TextBox631.ReadOnly = True
        TextBox631.Size = New Size(79, 22)
        TextBox631.TabIndex = 163
        TextBox631.Text = "0.010"
        TextBox631.TextAlign = HorizontalAlignment.Center
        '
        'TextBox649
        '
        TextBox649.BackColor = Color.BurlyWood
        TextBox649.BorderStyle = BorderStyle.FixedSingle
        TextBox649.Font = New Font("Arial", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        TextBox649.Location = New Point(249, 250)
        TextBox649.Margin = New Padding(3, 4, 3, 4)
        TextBox649.Name = "TextBox649"
        TextBox649.ReadOnly = True
        TextBox649.Size = New Size(79, 22)
        TextBox649.TabIndex = 162
        TextBox649.Text = "0.008"
        TextBox649.TextAlign = HorizontalAlignment.Center
        '
        'TextBox283
        '
        TextBox283.BackColor = SystemColors.HotTrack
        TextBox283.BorderStyle = BorderStyle.FixedSingle
        TextBox283.Font = New Font("Arial", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        TextBox283.ForeColor = Color.Gainsboro
        TextBox283.Location = New Point(250, 133)
        TextBox283.Margin = New Padding(3, 4, 3, 4)
        TextBox283.Multiline = True
        TextBox283.Name = "TextBox283"
        TextBox283.ReadOnly = True
        TextBox283.Size = New Size(207, 73)
        TextBox283.TabIndex = 62
        TextBox283.Text = vbCrLf & "  Chip Load Range" & vbCrLf & "Low                  High"
        TextBox283.TextAlign = HorizontalAlignment.Center
        '
        'TextBox651
        '
        TextBox651.BackColor = Color.BurlyWood
        TextBox651.BorderStyle = BorderStyle.FixedSingle
        TextBox651.Font = New Font("Arial", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        TextBox651.Location = New Point(327, 228)
        TextBox651.Margin = New Padding(3, 4, 3, 4)
        TextBox651.Name = "TextBox651"
        TextBox651.ReadOnly = True
        TextBox651.Size = New Size(54, 22)
        TextBox651.TabIndex = 161
        TextBox651.Text = "-"
        TextBox651.TextAlign = HorizontalAlignment.Center
        '
        'TextBox284
        '
        TextBox284.BackColor = Color.BurlyWood
        TextBox284.BorderStyle = BorderStyle.FixedSingle
        TextBox284.Font = New Font("Arial", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        TextBox284.Location = New Point(584, 272)
        TextBox284.Margin = New Padding(3, 4, 3, 4)
        TextBox284.Name = "TextBox284"
        TextBox284.ReadOnly = True
        TextBox284.Size = New Size(79, 22)
        TextBox284.TabIndex = 82
        TextBox284.TextAlign = HorizontalAlignment.Center
        '
        'TextBox655
        '
        TextBox655.BackColor = Color.BurlyWood
        TextBox655.BorderStyle = BorderStyle.FixedSingle
        TextBox655.Font = New Font("Arial", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        TextBox655.Location = New Point(377, 228)
        TextBox655.Margin = New Padding(3, 4, 3, 4)
        TextBox655.Name = "TextBox655"
        TextBox655.ReadOnly = True
        TextBox655.Size = New Size(79, 22)
        TextBox655.TabIndex = 160
        TextBox655.Text = "0.009"
        TextBox655.TextAlign = HorizontalAlignment.Center
        '
        'TextBox286
        '
        TextBox286.BackColor = Color.LawnGreen
        TextBox286.BorderStyle = BorderStyle.None
        TextBox286.Font = New Font("Arial", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        TextBox286.Location = New Point(138, 102)
        TextBox286.Margin = New Padding(3, 4, 3, 4)
        TextBox286.Name = "TextBox286"
        TextBox286.ReadOnly = True
        TextBox286.Size = New Size(65, 19)
        TextBox286.TabIndex = 59
        TextBox286.TextAlign = HorizontalAlignment.Center
        '
        'TextBox659
        '
        TextBox659.BackColor = Color.BurlyWood
        TextBox659.BorderStyle = BorderStyle.FixedSingle
        TextBox659.Font = New Font("Arial", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        TextBox659.Location = New Point(249, 228)
        TextBox659.Margin = New Padding(3, 4, 3, 4)
        TextBox659.Name = "TextBox659"
        TextBox659.ReadOnly = True
        TextBox659.Size = New Size(79, 22)
        TextBox659.TabIndex = 159
        TextBox659.Text = "0.006"
        TextBox659.TextAlign = HorizontalAlignment.Center
        '
        'TextBox288
        '
        TextBox288.BackColor = Color.BurlyWood
        TextBox288.BorderStyle = BorderStyle.FixedSingle
        TextBox288.Font = New Font("Arial", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        TextBox288.Location = New Point(456, 272)
        TextBox288.Margin = New Padding(3, 4, 3, 4)
        TextBox288.Name = "TextBox288"
        TextBox288.ReadOnly = True
        TextBox288.Size = New Size(79, 22)
        TextBox288.TabIndex = 81
        TextBox288.TextAlign = HorizontalAlignment.Center
        '
        'TextBox677
        '
        TextBox677.BackColor = Color.BurlyWood
        TextBox677.BorderStyle = BorderStyle.FixedSingle
        TextBox677.Font = New Font("Arial", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        TextBox677.Location = New Point(327, 206)
        TextBox677.Margin = New Padding(3, 4, 3, 4)
        TextBox677.Name = "TextBox677"
        TextBox677.ReadOnly = True
        TextBox677.Size = New Size(54, 22)
        TextBox677.TabIndex = 158
        TextBox677.Text = "-"
        TextBox677.TextAlign = HorizontalAlignment.Center
        '
        'TextBox289
        '
        TextBox289.BackColor = Color.BurlyWood
        TextBox289.BorderStyle = BorderStyle.FixedSingle
        TextBox289.Font = New Font("Arial", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        TextBox289.Location = New Point(456, 206)
        TextBox289.Margin = New Padding(3, 4, 3, 4)
        TextBox289.Name = "TextBox289"
        TextBox289.ReadOnly = True
        TextBox289.Size = New Size(79, 22)
        TextBox289.TabIndex = 72
        TextBox289.TextAlign = HorizontalAlignment.Center
        '
        'TextBox679
        '
        TextBox679.BackColor = Color.BurlyWood
        TextBox679.BorderStyle = BorderStyle.FixedSingle
        TextBox679.Font = New Font("Arial", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        TextBox679.Location = New Point(377, 206)
        TextBox679.Margin = New Padding(3, 4, 3, 4)
        TextBox679.Name = "TextBox679"
        TextBox679.ReadOnly = True
        TextBox679.Size = New Size(79, 22)
        TextBox679.TabIndex = 157
        TextBox679.Text = "0.004"
        TextBox679.TextAlign = HorizontalAlignment.Center
        '
        'TextBox290
        '
        TextBox290.BackColor = Color.LawnGreen
        TextBox290.BorderStyle = BorderStyle.None
        TextBox290.Font = New Font("Arial", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        TextBox290.Location = New Point(52, 102)
        TextBox290.Margin = New Padding(3, 4, 3, 4)
        TextBox290.Name = "TextBox290"
        TextBox290.ReadOnly = True
        TextBox290.Size = New Size(89, 19)
        TextBox290.TabIndex = 60
        TextBox290.Text = "RPM = "
        TextBox290.TextAlign = HorizontalAlignment.Center
        '
        'TextBox683
        '
        TextBox683.BackColor = Color.BurlyWood
        TextBox683.BorderStyle = BorderStyle.FixedSingle
        TextBox683.Font = New Font("Arial", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        TextBox683.Location = New Point(249, 206)
        TextBox683.Margin = New Padding(3, 4, 3, 4)
        TextBox683.Name = "TextBox683"
        TextBox683.ReadOnly = True
        TextBox683.Size = New Size(79, 22)
        TextBox683.TabIndex = 156
        TextBox683.Text = "0.002"
        TextBox683.TextAlign = HorizontalAlignment.Center
        '
        'TextBox292
        '
        TextBox292.BackColor = Color.BurlyWood
        TextBox292.BorderStyle = BorderStyle.FixedSingle
        TextBox292.Font = New Font("Arial", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        TextBox292.Location = New Point(535, 250)
        TextBox292.Margin = New Padding(3, 4, 3, 4)
        TextBox292.Name = "TextBox292"
        TextBox292.ReadOnly = True
        TextBox292.Size = New Size(52, 22)
        TextBox292.TabIndex = 80
        TextBox292.Text = "-"
        TextBox292.TextAlign = HorizontalAlignment.Center
        '
        'TextBox293
        '
        TextBox293.BackColor = Color.BurlyWood
        TextBox293.BorderStyle = BorderStyle.FixedSingle
        TextBox293.Font = New Font("Arial", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        TextBox293.Location = New Point(584, 206)
        TextBox293.Margin = New Padding(3, 4, 3, 4)
        TextBox293.Name = "TextBox293"
        TextBox293.ReadOnly = True
        TextBox293.Size = New Size(79, 22)
        TextBox293.TabIndex = 73
        TextBox293.TextAlign = HorizontalAlignment.Center
        '
        'TextBox294
        '
        TextBox294.BackColor = SystemColors.HotTrack
        TextBox294.BorderStyle = BorderStyle.FixedSingle
        TextBox294.Font = New Font("Arial", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        TextBox294.ForeColor = Color.Gainsboro
        TextBox294.Location = New Point(52, 133)
        TextBox294.Margin = New Padding(3, 4, 3, 4)
        TextBox294.Multiline = True
        TextBox294.Name = "TextBox294"
        TextBox294.ReadOnly = True
        TextBox294.Size = New Size(200, 73)
        TextBox294.TabIndex = 61
        TextBox294.Text = vbCrLf & vbCrLf & "Tool Diameter"
        '
        'TextBox296
        '
        TextBox296.BackColor = Color.BurlyWood
        TextBox296.BorderStyle = BorderStyle.FixedSingle
        TextBox296.Font = New Font("Arial", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        TextBox296.Location = New Point(584, 250)
        TextBox296.Margin = New Padding(3, 4, 3, 4)
        TextBox296.Name = "TextBox296"
        TextBox296.ReadOnly = True
        TextBox296.Size = New Size(79, 22)
        TextBox296.TabIndex = 79
        TextBox296.TextAlign = HorizontalAlignment.Center
        '
        'TextBox298
        '
        TextBox298.BackColor = SystemColors.HotTrack
        TextBox298.BorderStyle = BorderStyle.FixedSingle
        TextBox298.Font = New Font("Arial", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        TextBox298.ForeColor = Color.Gainsboro
        TextBox298.Location = New Point(456, 133)
        TextBox298.Margin = New Padding(3, 4, 3, 4)
        TextBox298.Multiline = True
        TextBox298.Name = "TextBox298"
        TextBox298.ReadOnly = True
        TextBox298.Size = New Size(207, 73)
        TextBox298.TabIndex = 63
        TextBox298.Text = "   Feed Rate" & vbCrLf & "  Inch/Min. Range" & vbCrLf & "Low                  High"
        TextBox298.TextAlign = HorizontalAlignment.Center
        '
        'TextBox299
        '
        TextBox299.BackColor = Color.BurlyWood
        TextBox299.BorderStyle = BorderStyle.FixedSingle
        TextBox299.Font = New Font("Arial", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        TextBox299.Location = New Point(52, 272)
        TextBox299.Margin = New Padding(3, 4, 3, 4)
        TextBox299.Name = "TextBox299"
        TextBox299.ReadOnly = True
        TextBox299.Size = New Size(200, 22)
        TextBox299.TabIndex = 67
        TextBox299.Text = "1/2"" and larger"
        '
        'TextBox300
        '
        TextBox300.BackColor = Color.BurlyWood
        TextBox300.BorderStyle = BorderStyle.FixedSingle
        TextBox300.Font = New Font("Arial", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        TextBox300.Location = New Point(456, 250)
        TextBox300.Margin = New Padding(3, 4, 3, 4)
        TextBox300.Name = "TextBox300"
        TextBox300.ReadOnly = True
        TextBox300.Size = New Size(79, 22)
        TextBox300.TabIndex = 78
        TextBox300.TextAlign = HorizontalAlignment.Center
        '
        'TextBox301
        '
        TextBox301.BackColor = Color.BurlyWood
        TextBox301.BorderStyle = BorderStyle.FixedSingle
        TextBox301.Font = New Font("Arial", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        TextBox301.Location = New Point(456, 228)
        TextBox301.Margin = New Padding(3, 4, 3, 4)
        TextBox301.Name = "TextBox301"
        TextBox301.ReadOnly = True
        TextBox301.Size = New Size(79, 22)
        TextBox301.TabIndex = 75
        TextBox301.TextAlign = HorizontalAlignment.Center
        '
        'TextBox302
        '
        TextBox302.BackColor = Color.BurlyWood
        TextBox302.BorderStyle = BorderStyle.FixedSingle
        TextBox302.Font = New Font("Arial", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        TextBox302.Location = New Point(52, 206)
        TextBox302.Margin = New Padding(3, 4, 3, 4)
        TextBox302.Name = "TextBox302"
        TextBox302.ReadOnly = True
        TextBox302.Size = New Size(200, 22)
        TextBox302.TabIndex = 64
        TextBox302.Text = "1/8"""
        '
        'TextBox303
        '
        TextBox303.BackColor = Color.BurlyWood
        TextBox303.BorderStyle = BorderStyle.FixedSingle
        TextBox303.Font = New Font("Arial", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        TextBox303.Location = New Point(52, 250)
        TextBox303.Margin = New Padding(3, 4, 3, 4)
        TextBox303.Name = "TextBox303"
        TextBox303.ReadOnly = True
        TextBox303.Size = New Size(200, 22)
        TextBox303.TabIndex = 66
        TextBox303.Text = "3/8"""
        '
        'TextBox304
        '
        TextBox304.BackColor = Color.BurlyWood
        TextBox304.BorderStyle = BorderStyle.FixedSingle
        TextBox304.Font = New Font("Arial", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        TextBox304.Location = New Point(535, 228)
        TextBox304.Margin = New Padding(3, 4, 3, 4)
        TextBox304.Name = "TextBox304"
        TextBox304.ReadOnly = True
        TextBox304.Size = New Size(52, 22)
        TextBox304.TabIndex = 77
        TextBox304.Text = "-"
        TextBox304.TextAlign = HorizontalAlignment.Center
        '
        'TextBox305
        '
        TextBox305.BackColor = Color.BurlyWood
        TextBox305.BorderStyle = BorderStyle.FixedSingle
        TextBox305.Font = New Font("Arial", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        TextBox305.Location = New Point(584, 228)
        TextBox305.Margin = New Padding(3, 4, 3, 4)
        TextBox305.Name = "TextBox305"
        TextBox305.ReadOnly = True
        TextBox305.Size = New Size(79, 22)
        TextBox305.TabIndex = 76
        TextBox305.TextAlign = HorizontalAlignment.Center
        '
        'TextBox306
        '
        TextBox306.BackColor = Color.BurlyWood
        TextBox306.BorderStyle = BorderStyle.FixedSingle
        TextBox306.Font = New Font("Arial", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        TextBox306.Location = New Point(52, 228)
        TextBox306.Margin = New Padding(3, 4, 3, 4)
        TextBox306.Name = "TextBox306"
        TextBox306.ReadOnly = True
        TextBox306.Size = New Size(200, 22)
        TextBox306.TabIndex = 65
        TextBox306.Text = "1/4"""
        '
        'GroupBox12
        '
        GroupBox12.Controls.Add(TextBox687)
        GroupBox12.Controls.Add(TextBox325)
        GroupBox12.Controls.Add(TextBox705)
        GroupBox12.Controls.Add(TextBox307)
        GroupBox12.Controls.Add(TextBox707)
        GroupBox12.Controls.Add(TextBox308)
        GroupBox12.Controls.Add(TextBox711)
        GroupBox12.Controls.Add(TextBox715)
        GroupBox12.Controls.Add(TextBox309)
        GroupBox12.Controls.Add(TextBox733)
        GroupBox12.Controls.Add(TextBox735)
        GroupBox12.Controls.Add(TextBox311)
        GroupBox12.Controls.Add(TextBox739)
        GroupBox12.Controls.Add(TextBox312)
        GroupBox12.Controls.Add(TextBox743)
        GroupBox12.Controls.Add(TextBox314)
        GroupBox12.Controls.Add(TextBox761)
        GroupBox12.Controls.Add(TextBox316)
        GroupBox12.Controls.Add(TextBox763)
        GroupBox12.Controls.Add(TextBox317)
        GroupBox12.Controls.Add(TextBox767)
        GroupBox12.Controls.Add(TextBox318)
        GroupBox12.Controls.Add(TextBox320)
        GroupBox12.Controls.Add(TextBox321)
        GroupBox12.Controls.Add(TextBox322)
        GroupBox12.Controls.Add(TextBox324)
        GroupBox12.Controls.Add(TextBox326)
        GroupBox12.Controls.Add(TextBox327)
        GroupBox12.Controls.Add(TextBox328)
        GroupBox12.Controls.Add(TextBox329)
        GroupBox12.Controls.Add(TextBox330)
        GroupBox12.Controls.Add(TextBox331)
        GroupBox12.Controls.Add(TextBox332)
        GroupBox12.Controls.Add(TextBox333)
        GroupBox12.Controls.Add(TextBox334)
        GroupBox12.Location = New Point(54, 3552)
        GroupBox12.Margin = New Padding(3, 4, 3, 4)
        GroupBox12.Name = "GroupBox12"
        GroupBox12.Padding = New Padding(3, 4, 3, 4)
        GroupBox12.Size = New Size(715, 309)
        GroupBox12.TabIndex = 91
        GroupBox12.TabStop = False
        '
        'TextBox687
        '
        TextBox687.BackColor = Color.BurlyWood
        TextBox687.BorderStyle = BorderStyle.FixedSingle
        TextBox687.Font = New Font("Arial", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        TextBox687.Location = New Point(328, 272)
        TextBox687.Margin = New Padding(3, 4, 3, 4)
        TextBox687.Name = "TextBox687"
        TextBox687.ReadOnly = True
        TextBox687.Size = New Size(54, 22)
        TextBox687.TabIndex = 179
        TextBox687.Text = "-"
        TextBox687.TextAlign = HorizontalAlignment.Center
        '
        'TextBox325
        '
        TextBox325.BackColor = Color.BurlyWood
        TextBox325.BorderStyle = BorderStyle.FixedSingle
        TextBox325.Font = New Font("Arial", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        TextBox325.Location = New Point(535, 206)
        TextBox325.Margin = New Padding(3, 4, 3, 4)
        TextBox325.Name = "TextBox325"
        TextBox325.ReadOnly = True
        TextBox325.Size = New Size(52, 22)
        TextBox325.TabIndex = 74
        TextBox325.Text = "-"
        TextBox325.TextAlign = HorizontalAlignment.Center
        '
        'TextBox705
        '
        TextBox705.BackColor = Color.BurlyWood
        TextBox705.BorderStyle = BorderStyle.FixedSingle
        TextBox705.Font = New Font("Arial", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        TextBox705.Location = New Point(378, 272)
        TextBox705.Margin = New Padding(3, 4, 3, 4)
        TextBox705.Name = "TextBox705"
        TextBox705.ReadOnly = True
        TextBox705.Size = New Size(79, 22)
        TextBox705.TabIndex = 178
        TextBox705.Text = "0.012"
        TextBox705.TextAlign = HorizontalAlignment.Center
        '
        'TextBox307
        '
        TextBox307.Font = New Font("Arial", 12.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        TextBox307.Location = New Point(299, 60)
        TextBox307.Margin = New Padding(3, 4, 3, 4)
        TextBox307.Name = "TextBox307"
        TextBox307.ReadOnly = True
        TextBox307.Size = New Size(118, 26)
        TextBox307.TabIndex = 58
        TextBox307.Text = "Two Flute"
        TextBox307.TextAlign = HorizontalAlignment.Center
        '
        'TextBox707
        '
        TextBox707.BackColor = Color.BurlyWood
        TextBox707.BorderStyle = BorderStyle.FixedSingle
        TextBox707.Font = New Font("Arial", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        TextBox707.Location = New Point(250, 272)
        TextBox707.Margin = New Padding(3, 4, 3, 4)
        TextBox707.Name = "TextBox707"
        TextBox707.ReadOnly = True
        TextBox707.Size = New Size(79, 22)
        TextBox707.TabIndex = 177
        TextBox707.Text = "0.010"
        TextBox707.TextAlign = HorizontalAlignment.Center
        '
        'TextBox308
        '
        TextBox308.Font = New Font("Arial", 14.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        TextBox308.Location = New Point(260, 23)
        TextBox308.Margin = New Padding(3, 4, 3, 4)
        TextBox308.Name = "TextBox308"
        TextBox308.ReadOnly = True
        TextBox308.Size = New Size(194, 29)
        TextBox308.TabIndex = 58
        TextBox308.Text = "HARD PLASTIC"
        TextBox308.TextAlign = HorizontalAlignment.Center
        '
        'TextBox711
        '
        TextBox711.BackColor = Color.BurlyWood
        TextBox711.BorderStyle = BorderStyle.FixedSingle
        TextBox711.Font = New Font("Arial", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        TextBox711.Location = New Point(328, 250)
        TextBox711.Margin = New Padding(3, 4, 3, 4)
        TextBox711.Name = "TextBox711"
        TextBox711.ReadOnly = True
        TextBox711.Size = New Size(54, 22)
        TextBox711.TabIndex = 176
        TextBox711.Text = "-"
        TextBox711.TextAlign = HorizontalAlignment.Center
    End Sub

End Class
