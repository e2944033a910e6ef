Partial Friend Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "


    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()


        '
        'TextBox598
        '
        Me.TextBox598.Size = New System.Drawing.Size(89, 19)
        Me.TextBox598.TabIndex = 60
        Me.TextBox598.Text = "RPM = "
        Me.TextBox598.TextAlign = System.Windows.Forms.HorizontalAlignment.Center

        '
        'TextBox600
        '
        Me.TextBox600.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox600.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox600.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox600.Location = New System.Drawing.Point(535, 250)
        Me.TextBox600.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox600.Name = "TextBox600"
        Me.TextBox600.ReadOnly = True
        Me.TextBox600.Size = New System.Drawing.Size(52, 22)
        Me.TextBox600.TabIndex = 80
        Me.TextBox600.Text = "-"
        Me.TextBox600.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox601
        '
        Me.TextBox601.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox601.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox601.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox601.Location = New System.Drawing.Point(584, 206)
        Me.TextBox601.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox601.Name = "TextBox601"
        Me.TextBox601.ReadOnly = True
        Me.TextBox601.Size = New System.Drawing.Size(79, 22)
        Me.TextBox601.TabIndex = 73
        Me.TextBox601.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox602
        '
        Me.TextBox602.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox602.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox602.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox602.ForeColor = System.Drawing.Color.Gainsboro
        Me.TextBox602.Location = New System.Drawing.Point(52, 133)
        Me.TextBox602.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox602.Multiline = True
        Me.TextBox602.Name = "TextBox602"
        Me.TextBox602.ReadOnly = True
        Me.TextBox602.Size = New System.Drawing.Size(200, 73)
        Me.TextBox602.TabIndex = 61
        Me.TextBox602.Text = vbCrLf & vbCrLf & "Tool Diameter"

        '
        'TextBox604
        '
        Me.TextBox604.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox604.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox604.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox604.Location = New System.Drawing.Point(584, 250)
        Me.TextBox604.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox604.Name = "TextBox604"
        Me.TextBox604.ReadOnly = True
        Me.TextBox604.Size = New System.Drawing.Size(79, 22)
        Me.TextBox604.TabIndex = 79
        Me.TextBox604.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox606
        '
        Me.TextBox606.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox606.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox606.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox606.ForeColor = System.Drawing.Color.Gainsboro
        Me.TextBox606.Location = New System.Drawing.Point(456, 133)
        Me.TextBox606.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox606.Multiline = True
        Me.TextBox606.Name = "TextBox606"
        Me.TextBox606.ReadOnly = True
        Me.TextBox606.Size = New System.Drawing.Size(207, 73)
        Me.TextBox606.TabIndex = 63
        Me.TextBox606.Text = "   Feed Rate" + vbCrLf + "  Inch/Min. Range" + vbCrLf + "Low                  " & _
            "High"
        Me.TextBox606.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox607
        '
        Me.TextBox607.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox607.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox607.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox607.Location = New System.Drawing.Point(52, 272)
        Me.TextBox607.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox607.Name = "TextBox607"
        Me.TextBox607.ReadOnly = True
        Me.TextBox607.Size = New System.Drawing.Size(200, 22)
        Me.TextBox607.TabIndex = 67
        Me.TextBox607.Text = "1/2"" and up"
        '
        'TextBox608
        '
        Me.TextBox608.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox608.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox608.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox608.Location = New System.Drawing.Point(456, 250)
        Me.TextBox608.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox608.Name = "TextBox608"
        Me.TextBox608.ReadOnly = True
        Me.TextBox608.Size = New System.Drawing.Size(79, 22)
        Me.TextBox608.TabIndex = 78
        Me.TextBox608.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox609
        '
        Me.TextBox609.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox609.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox609.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox609.Location = New System.Drawing.Point(456, 228)
        Me.TextBox609.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox609.Name = "TextBox609"
        Me.TextBox609.ReadOnly = True
        Me.TextBox609.Size = New System.Drawing.Size(79, 22)
        Me.TextBox609.TabIndex = 75
        Me.TextBox609.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox610
        '
        Me.TextBox610.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox610.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox610.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox610.Location = New System.Drawing.Point(52, 206)
        Me.TextBox610.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox610.Name = "TextBox610"
        Me.TextBox610.ReadOnly = True
        Me.TextBox610.Size = New System.Drawing.Size(200, 22)
        Me.TextBox610.TabIndex = 64
        Me.TextBox610.Text = "1/8"""
        '
        'TextBox611
        '
        Me.TextBox611.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox611.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox611.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox611.Location = New System.Drawing.Point(52, 250)
        Me.TextBox611.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox611.Name = "TextBox611"
        Me.TextBox611.ReadOnly = True
        Me.TextBox611.Size = New System.Drawing.Size(200, 22)
        Me.TextBox611.TabIndex = 66
        Me.TextBox611.Text = "3/8"""
        '
        'TextBox612
        '
        Me.TextBox612.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox612.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox612.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox612.Location = New System.Drawing.Point(535, 228)
        Me.TextBox612.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox612.Name = "TextBox612"
        Me.TextBox612.ReadOnly = True
        Me.TextBox612.Size = New System.Drawing.Size(52, 22)
        Me.TextBox612.TabIndex = 77
        Me.TextBox612.Text = "-"
        Me.TextBox612.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox613
        '
        Me.TextBox613.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox613.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox613.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox613.Location = New System.Drawing.Point(584, 228)
        Me.TextBox613.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox613.Name = "TextBox613"
        Me.TextBox613.ReadOnly = True
        Me.TextBox613.Size = New System.Drawing.Size(79, 22)
        Me.TextBox613.TabIndex = 76
        Me.TextBox613.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox614
        '
        Me.TextBox614.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox614.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox614.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox614.Location = New System.Drawing.Point(52, 228)
        Me.TextBox614.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox614.Name = "TextBox614"
        Me.TextBox614.ReadOnly = True
        Me.TextBox614.Size = New System.Drawing.Size(200, 22)
        Me.TextBox614.TabIndex = 65
        Me.TextBox614.Text = "1/4"""
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.TextBox633)
        Me.GroupBox23.Controls.Add(Me.TextBox975)
        Me.GroupBox23.Controls.Add(Me.TextBox976)
        Me.GroupBox23.Controls.Add(Me.TextBox977)
        Me.GroupBox23.Controls.Add(Me.TextBox978)
        Me.GroupBox23.Controls.Add(Me.TextBox979)
        Me.GroupBox23.Controls.Add(Me.TextBox980)
        Me.GroupBox23.Controls.Add(Me.TextBox981)
        Me.GroupBox23.Controls.Add(Me.TextBox982)
        Me.GroupBox23.Controls.Add(Me.TextBox983)
        Me.GroupBox23.Controls.Add(Me.TextBox984)
        Me.GroupBox23.Controls.Add(Me.TextBox985)
        Me.GroupBox23.Controls.Add(Me.TextBox986)
        Me.GroupBox23.Controls.Add(Me.TextBox615)
        Me.GroupBox23.Controls.Add(Me.TextBox616)
        Me.GroupBox23.Controls.Add(Me.TextBox617)
        Me.GroupBox23.Controls.Add(Me.TextBox619)
        Me.GroupBox23.Controls.Add(Me.TextBox620)
        Me.GroupBox23.Controls.Add(Me.TextBox622)
        Me.GroupBox23.Controls.Add(Me.TextBox624)
        Me.GroupBox23.Controls.Add(Me.TextBox625)
        Me.GroupBox23.Controls.Add(Me.TextBox626)
        Me.GroupBox23.Controls.Add(Me.TextBox628)
        Me.GroupBox23.Controls.Add(Me.TextBox629)
        Me.GroupBox23.Controls.Add(Me.TextBox630)
        Me.GroupBox23.Controls.Add(Me.TextBox632)
        Me.GroupBox23.Controls.Add(Me.TextBox634)
        Me.GroupBox23.Controls.Add(Me.TextBox635)
        Me.GroupBox23.Controls.Add(Me.TextBox636)
        Me.GroupBox23.Controls.Add(Me.TextBox637)
        Me.GroupBox23.Controls.Add(Me.TextBox638)
        Me.GroupBox23.Controls.Add(Me.TextBox639)
        Me.GroupBox23.Controls.Add(Me.TextBox640)
        Me.GroupBox23.Controls.Add(Me.TextBox641)
        Me.GroupBox23.Controls.Add(Me.TextBox642)
        Me.GroupBox23.Location = New System.Drawing.Point(52, 7048)
        Me.GroupBox23.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox23.Size = New System.Drawing.Size(715, 317)
        Me.GroupBox23.TabIndex = 102
        Me.GroupBox23.TabStop = False
        '
        'TextBox633
        '
        Me.TextBox633.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox633.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox633.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox633.Location = New System.Drawing.Point(535, 206)
        Me.TextBox633.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox633.Name = "TextBox633"
        Me.TextBox633.ReadOnly = True
        Me.TextBox633.Size = New System.Drawing.Size(52, 22)
        Me.TextBox633.TabIndex = 74
        Me.TextBox633.Text = "-"
        Me.TextBox633.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox975
        '
        Me.TextBox975.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox975.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox975.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox975.Location = New System.Drawing.Point(327, 272)
        Me.TextBox975.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox975.Name = "TextBox975"
        Me.TextBox975.ReadOnly = True
        Me.TextBox975.Size = New System.Drawing.Size(54, 22)
        Me.TextBox975.TabIndex = 311
        Me.TextBox975.Text = "-"
        Me.TextBox975.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox976
        '
        Me.TextBox976.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox976.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox976.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox976.Location = New System.Drawing.Point(377, 272)
        Me.TextBox976.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox976.Name = "TextBox976"
        Me.TextBox976.ReadOnly = True
        Me.TextBox976.Size = New System.Drawing.Size(79, 22)
        Me.TextBox976.TabIndex = 310
        Me.TextBox976.Text = "0.010"
        Me.TextBox976.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox977
        '
        Me.TextBox977.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox977.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox977.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox977.Location = New System.Drawing.Point(249, 272)
        Me.TextBox977.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox977.Name = "TextBox977"
        Me.TextBox977.ReadOnly = True
        Me.TextBox977.Size = New System.Drawing.Size(79, 22)
        Me.TextBox977.TabIndex = 309
        Me.TextBox977.Text = "0.008"
        Me.TextBox977.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox978
        '
        Me.TextBox978.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox978.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox978.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox978.Location = New System.Drawing.Point(327, 250)
        Me.TextBox978.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox978.Name = "TextBox978"
        Me.TextBox978.ReadOnly = True
        Me.TextBox978.Size = New System.Drawing.Size(54, 22)
        Me.TextBox978.TabIndex = 308
        Me.TextBox978.Text = "-"
        Me.TextBox978.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox979
        '
        Me.TextBox979.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox979.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox979.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox979.Location = New System.Drawing.Point(377, 250)
        Me.TextBox979.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox979.Name = "TextBox979"
        Me.TextBox979.ReadOnly = True
        Me.TextBox979.Size = New System.Drawing.Size(79, 22)
        Me.TextBox979.TabIndex = 307
        Me.TextBox979.Text = "0.008"
        Me.TextBox979.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox980
        '
        Me.TextBox980.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox980.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox980.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox980.Location = New System.Drawing.Point(249, 250)
        Me.TextBox980.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox980.Name = "TextBox980"
        Me.TextBox980.ReadOnly = True
        Me.TextBox980.Size = New System.Drawing.Size(79, 22)
        Me.TextBox980.TabIndex = 306
        Me.TextBox980.Text = "0.006"
        Me.TextBox980.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox981
        '
        Me.TextBox981.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox981.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox981.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox981.Location = New System.Drawing.Point(327, 228)
        Me.TextBox981.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox981.Name = "TextBox981"
        Me.TextBox981.ReadOnly = True
        Me.TextBox981.Size = New System.Drawing.Size(54, 22)
        Me.TextBox981.TabIndex = 305
        Me.TextBox981.Text = "-"
        Me.TextBox981.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox982
        '
        Me.TextBox982.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox982.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox982.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox982.Location = New System.Drawing.Point(377, 228)
        Me.TextBox982.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox982.Name = "TextBox982"
        Me.TextBox982.ReadOnly = True
        Me.TextBox982.Size = New System.Drawing.Size(79, 22)
        Me.TextBox982.TabIndex = 304
        Me.TextBox982.Text = "0.007"
        Me.TextBox982.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox983
        '
        Me.TextBox983.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox983.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox983.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox983.Location = New System.Drawing.Point(249, 228)
        Me.TextBox983.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox983.Name = "TextBox983"
        Me.TextBox983.ReadOnly = True
        Me.TextBox983.Size = New System.Drawing.Size(79, 22)
        Me.TextBox983.TabIndex = 303
        Me.TextBox983.Text = "0.005"
        Me.TextBox983.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox984
        '
        Me.TextBox984.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox984.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox984.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox984.Location = New System.Drawing.Point(327, 206)
        Me.TextBox984.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox984.Name = "TextBox984"
        Me.TextBox984.ReadOnly = True
        Me.TextBox984.Size = New System.Drawing.Size(54, 22)
        Me.TextBox984.TabIndex = 302
        Me.TextBox984.Text = "-"
        Me.TextBox984.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox985
        '
        Me.TextBox985.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox985.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox985.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox985.Location = New System.Drawing.Point(377, 206)
        Me.TextBox985.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox985.Name = "TextBox985"
        Me.TextBox985.ReadOnly = True
        Me.TextBox985.Size = New System.Drawing.Size(79, 22)
        Me.TextBox985.TabIndex = 301
        Me.TextBox985.Text = "0.004"
        Me.TextBox985.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox986
        '
        Me.TextBox986.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox986.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox986.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox986.Location = New System.Drawing.Point(249, 206)
        Me.TextBox986.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox986.Name = "TextBox986"
        Me.TextBox986.ReadOnly = True
        Me.TextBox986.Size = New System.Drawing.Size(79, 22)
        Me.TextBox986.TabIndex = 300
        Me.TextBox986.Text = "0.003"
        Me.TextBox986.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox615
        '
        Me.TextBox615.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox615.Location = New System.Drawing.Point(299, 60)
        Me.TextBox615.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox615.Name = "TextBox615"
        Me.TextBox615.ReadOnly = True
        Me.TextBox615.Size = New System.Drawing.Size(118, 26)
        Me.TextBox615.TabIndex = 58
        Me.TextBox615.Text = "Single Flute"
        Me.TextBox615.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox616
        '
        Me.TextBox616.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox616.Location = New System.Drawing.Point(293, 23)
        Me.TextBox616.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox616.Name = "TextBox616"
        Me.TextBox616.ReadOnly = True
        Me.TextBox616.Size = New System.Drawing.Size(128, 29)
        Me.TextBox616.TabIndex = 58
        Me.TextBox616.Text = "ALUMINUM"
        Me.TextBox616.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox617
        '
        Me.TextBox617.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox617.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox617.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox617.Location = New System.Drawing.Point(535, 272)
        Me.TextBox617.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox617.Name = "TextBox617"
        Me.TextBox617.ReadOnly = True
        Me.TextBox617.Size = New System.Drawing.Size(52, 22)
        Me.TextBox617.TabIndex = 83
        Me.TextBox617.Text = "-"
        Me.TextBox617.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox619
        '
        Me.TextBox619.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox619.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox619.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox619.ForeColor = System.Drawing.Color.Gainsboro
        Me.TextBox619.Location = New System.Drawing.Point(250, 133)
        Me.TextBox619.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox619.Multiline = True
        Me.TextBox619.Name = "TextBox619"
        Me.TextBox619.ReadOnly = True
        Me.TextBox619.Size = New System.Drawing.Size(207, 73)
        Me.TextBox619.TabIndex = 62
        Me.TextBox619.Text = vbCrLf + "  Chip Load Range" + vbCrLf + "Low                  High"
        Me.TextBox619.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox620
        '
        Me.TextBox620.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox620.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox620.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox620.Location = New System.Drawing.Point(584, 272)
        Me.TextBox620.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox620.Name = "TextBox620"
        Me.TextBox620.ReadOnly = True
        Me.TextBox620.Size = New System.Drawing.Size(79, 22)
        Me.TextBox620.TabIndex = 82
        Me.TextBox620.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox622
        '
        Me.TextBox622.BackColor = System.Drawing.Color.LawnGreen
        Me.TextBox622.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox622.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox622.Location = New System.Drawing.Point(138, 102)
        Me.TextBox622.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox622.Name = "TextBox622"
        Me.TextBox622.ReadOnly = True
        Me.TextBox622.Size = New System.Drawing.Size(65, 19)
        Me.TextBox622.TabIndex = 59
        Me.TextBox622.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox624
        '
        Me.TextBox624.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox624.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox624.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox624.Location = New System.Drawing.Point(456, 272)
        Me.TextBox624.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox624.Name = "TextBox624"
        Me.TextBox624.ReadOnly = True
        Me.TextBox624.Size = New System.Drawing.Size(79, 22)
        Me.TextBox624.TabIndex = 81
        Me.TextBox624.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox625
        '
        Me.TextBox625.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox625.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox625.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox625.Location = New System.Drawing.Point(456, 206)
        Me.TextBox625.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox625.Name = "TextBox625"
        Me.TextBox625.ReadOnly = True
        Me.TextBox625.Size = New System.Drawing.Size(79, 22)
        Me.TextBox625.TabIndex = 72
        Me.TextBox625.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox626
        '
        Me.TextBox626.BackColor = System.Drawing.Color.LawnGreen
        Me.TextBox626.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox626.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox626.Location = New System.Drawing.Point(52, 102)
        Me.TextBox626.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox626.Name = "TextBox626"
        Me.TextBox626.ReadOnly = True
        Me.TextBox626.Size = New System.Drawing.Size(89, 19)
        Me.TextBox626.TabIndex = 60
        Me.TextBox626.Text = "RPM = "
        Me.TextBox626.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox628
        '
        Me.TextBox628.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox628.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox628.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox628.Location = New System.Drawing.Point(535, 250)
        Me.TextBox628.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox628.Name = "TextBox628"
        Me.TextBox628.ReadOnly = True
        Me.TextBox628.Size = New System.Drawing.Size(52, 22)
        Me.TextBox628.TabIndex = 80
        Me.TextBox628.Text = "-"
        Me.TextBox628.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox629
        '
        Me.TextBox629.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox629.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox629.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox629.Location = New System.Drawing.Point(584, 206)
        Me.TextBox629.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox629.Name = "TextBox629"
        Me.TextBox629.ReadOnly = True
        Me.TextBox629.Size = New System.Drawing.Size(79, 22)
        Me.TextBox629.TabIndex = 73
        Me.TextBox629.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox630
        '
        Me.TextBox630.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox630.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox630.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox630.ForeColor = System.Drawing.Color.Gainsboro
        Me.TextBox630.Location = New System.Drawing.Point(52, 133)
        Me.TextBox630.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox630.Multiline = True
        Me.TextBox630.Name = "TextBox630"
        Me.TextBox630.ReadOnly = True
        Me.TextBox630.Size = New System.Drawing.Size(200, 73)
        Me.TextBox630.TabIndex = 61
        Me.TextBox630.Text = vbCrLf & vbCrLf & "Tool Diameter"
        '
        'TextBox632
        '
        Me.TextBox632.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox632.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox632.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox632.Location = New System.Drawing.Point(584, 250)
        Me.TextBox632.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox632.Name = "TextBox632"
        Me.TextBox632.ReadOnly = True
        Me.TextBox632.Size = New System.Drawing.Size(79, 22)
        Me.TextBox632.TabIndex = 79
        Me.TextBox632.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox634
        '
        Me.TextBox634.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox634.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox634.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox634.ForeColor = System.Drawing.Color.Gainsboro
        Me.TextBox634.Location = New System.Drawing.Point(456, 133)
        Me.TextBox634.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox634.Multiline = True
        Me.TextBox634.Name = "TextBox634"
        Me.TextBox634.ReadOnly = True
        Me.TextBox634.Size = New System.Drawing.Size(207, 73)
        Me.TextBox634.TabIndex = 63
        Me.TextBox634.Text = "   Feed Rate" + vbCrLf + "  Inch/Min. Range" + vbCrLf + "Low                  " & _
            "High"
        Me.TextBox634.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox635
        '
        Me.TextBox635.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox635.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox635.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox635.Location = New System.Drawing.Point(52, 272)
        Me.TextBox635.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox635.Name = "TextBox635"
        Me.TextBox635.ReadOnly = True
        Me.TextBox635.Size = New System.Drawing.Size(200, 22)
        Me.TextBox635.TabIndex = 67
        Me.TextBox635.Text = "1/2"" and up"
        '
        'TextBox636
        '
        Me.TextBox636.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox636.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox636.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox636.Location = New System.Drawing.Point(456, 250)
        Me.TextBox636.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox636.Name = "TextBox636"
        Me.TextBox636.ReadOnly = True
        Me.TextBox636.Size = New System.Drawing.Size(79, 22)
        Me.TextBox636.TabIndex = 78
        Me.TextBox636.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox637
        '
        Me.TextBox637.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox637.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox637.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox637.Location = New System.Drawing.Point(456, 228)
        Me.TextBox637.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox637.Name = "TextBox637"
        Me.TextBox637.ReadOnly = True
        Me.TextBox637.Size = New System.Drawing.Size(79, 22)
        Me.TextBox637.TabIndex = 75
        Me.TextBox637.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox638
        '
        Me.TextBox638.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox638.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox638.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox638.Location = New System.Drawing.Point(52, 206)
        Me.TextBox638.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox638.Name = "TextBox638"
        Me.TextBox638.ReadOnly = True
        Me.TextBox638.Size = New System.Drawing.Size(200, 22)
        Me.TextBox638.TabIndex = 64
        Me.TextBox638.Text = "1/8"""
        '
        'TextBox639
        '
        Me.TextBox639.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox639.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox639.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox639.Location = New System.Drawing.Point(52, 250)
        Me.TextBox639.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox639.Name = "TextBox639"
        Me.TextBox639.ReadOnly = True
        Me.TextBox639.Size = New System.Drawing.Size(200, 22)
        Me.TextBox639.TabIndex = 66
        Me.TextBox639.Text = "3/8"""
        '
        'TextBox640
        '
        Me.TextBox640.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox640.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox640.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox640.Location = New System.Drawing.Point(535, 228)
        Me.TextBox640.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox640.Name = "TextBox640"
        Me.TextBox640.ReadOnly = True
        Me.TextBox640.Size = New System.Drawing.Size(52, 22)
        Me.TextBox640.TabIndex = 77
        Me.TextBox640.Text = "-"
        Me.TextBox640.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox641
        '
        Me.TextBox641.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox641.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox641.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox641.Location = New System.Drawing.Point(584, 228)
        Me.TextBox641.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox641.Name = "TextBox641"
        Me.TextBox641.ReadOnly = True
        Me.TextBox641.Size = New System.Drawing.Size(79, 22)
        Me.TextBox641.TabIndex = 76
        Me.TextBox641.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox642
        '
        Me.TextBox642.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox642.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox642.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox642.Location = New System.Drawing.Point(52, 228)
        Me.TextBox642.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox642.Name = "TextBox642"
        Me.TextBox642.ReadOnly = True
        Me.TextBox642.Size = New System.Drawing.Size(200, 22)
        Me.TextBox642.TabIndex = 65
        Me.TextBox642.Text = "1/4"""
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me.TextBox661)
        Me.GroupBox24.Controls.Add(Me.TextBox987)
        Me.GroupBox24.Controls.Add(Me.TextBox988)
        Me.GroupBox24.Controls.Add(Me.TextBox989)
        Me.GroupBox24.Controls.Add(Me.TextBox990)
        Me.GroupBox24.Controls.Add(Me.TextBox991)
        Me.GroupBox24.Controls.Add(Me.TextBox992)
        Me.GroupBox24.Controls.Add(Me.TextBox993)
        Me.GroupBox24.Controls.Add(Me.TextBox994)
        Me.GroupBox24.Controls.Add(Me.TextBox995)
        Me.GroupBox24.Controls.Add(Me.TextBox996)
        Me.GroupBox24.Controls.Add(Me.TextBox997)
        Me.GroupBox24.Controls.Add(Me.TextBox998)
        Me.GroupBox24.Controls.Add(Me.TextBox643)
        Me.GroupBox24.Controls.Add(Me.TextBox644)
        Me.GroupBox24.Controls.Add(Me.TextBox645)
        Me.GroupBox24.Controls.Add(Me.TextBox647)
        Me.GroupBox24.Controls.Add(Me.TextBox648)
        Me.GroupBox24.Controls.Add(Me.TextBox650)
        Me.GroupBox24.Controls.Add(Me.TextBox652)
        Me.GroupBox24.Controls.Add(Me.TextBox653)
        Me.GroupBox24.Controls.Add(Me.TextBox654)
        Me.GroupBox24.Controls.Add(Me.TextBox656)
        Me.GroupBox24.Controls.Add(Me.TextBox657)
        Me.GroupBox24.Controls.Add(Me.TextBox658)
        Me.GroupBox24.Controls.Add(Me.TextBox660)
        Me.GroupBox24.Controls.Add(Me.TextBox662)
        Me.GroupBox24.Controls.Add(Me.TextBox663)
        Me.GroupBox24.Controls.Add(Me.TextBox664)
        Me.GroupBox24.Controls.Add(Me.TextBox665)
        Me.GroupBox24.Controls.Add(Me.TextBox666)
        Me.GroupBox24.Controls.Add(Me.TextBox667)
        Me.GroupBox24.Controls.Add(Me.TextBox668)
        Me.GroupBox24.Controls.Add(Me.TextBox669)
        Me.GroupBox24.Controls.Add(Me.TextBox670)
        Me.GroupBox24.Location = New System.Drawing.Point(52, 7373)
        Me.GroupBox24.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox24.Size = New System.Drawing.Size(715, 316)
        Me.GroupBox24.TabIndex = 103
        Me.GroupBox24.TabStop = False
        '
        'TextBox661
        '
        Me.TextBox661.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox661.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox661.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox661.Location = New System.Drawing.Point(535, 206)
        Me.TextBox661.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox661.Name = "TextBox661"
        Me.TextBox661.ReadOnly = True
        Me.TextBox661.Size = New System.Drawing.Size(52, 22)
        Me.TextBox661.TabIndex = 74
        Me.TextBox661.Text = "-"
        Me.TextBox661.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox987
        '
        Me.TextBox987.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox987.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox987.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox987.Location = New System.Drawing.Point(329, 272)
        Me.TextBox987.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox987.Name = "TextBox987"
        Me.TextBox987.ReadOnly = True
        Me.TextBox987.Size = New System.Drawing.Size(54, 22)
        Me.TextBox987.TabIndex = 323
        Me.TextBox987.Text = "-"
        Me.TextBox987.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox988
        '
        Me.TextBox988.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox988.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox988.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox988.Location = New System.Drawing.Point(379, 272)
        Me.TextBox988.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox988.Name = "TextBox988"
        Me.TextBox988.ReadOnly = True
        Me.TextBox988.Size = New System.Drawing.Size(79, 22)
        Me.TextBox988.TabIndex = 322
        Me.TextBox988.Text = "0.010"
        Me.TextBox988.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox989
        '
        Me.TextBox989.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox989.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox989.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox989.Location = New System.Drawing.Point(251, 272)
        Me.TextBox989.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox989.Name = "TextBox989"
        Me.TextBox989.ReadOnly = True
        Me.TextBox989.Size = New System.Drawing.Size(79, 22)
        Me.TextBox989.TabIndex = 321
        Me.TextBox989.Text = "0.008"
        Me.TextBox989.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox990
        '
        Me.TextBox990.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox990.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox990.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox990.Location = New System.Drawing.Point(329, 250)
        Me.TextBox990.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox990.Name = "TextBox990"
        Me.TextBox990.ReadOnly = True
        Me.TextBox990.Size = New System.Drawing.Size(54, 22)
        Me.TextBox990.TabIndex = 320
        Me.TextBox990.Text = "-"
        Me.TextBox990.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox991
        '
        Me.TextBox991.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox991.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox991.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox991.Location = New System.Drawing.Point(379, 250)
        Me.TextBox991.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox991.Name = "TextBox991"
        Me.TextBox991.ReadOnly = True
        Me.TextBox991.Size = New System.Drawing.Size(79, 22)
        Me.TextBox991.TabIndex = 319
        Me.TextBox991.Text = "0.008"
        Me.TextBox991.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox992
        '
        Me.TextBox992.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox992.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox992.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox992.Location = New System.Drawing.Point(251, 250)
        Me.TextBox992.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox992.Name = "TextBox992"
        Me.TextBox992.ReadOnly = True
        Me.TextBox992.Size = New System.Drawing.Size(79, 22)
        Me.TextBox992.TabIndex = 318
        Me.TextBox992.Text = "0.006"
        Me.TextBox992.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox993
        '
        Me.TextBox993.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox993.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox993.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox993.Location = New System.Drawing.Point(329, 228)
        Me.TextBox993.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox993.Name = "TextBox993"
        Me.TextBox993.ReadOnly = True
        Me.TextBox993.Size = New System.Drawing.Size(54, 22)
        Me.TextBox993.TabIndex = 317
        Me.TextBox993.Text = "-"
        Me.TextBox993.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox994
        '
        Me.TextBox994.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox994.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox994.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox994.Location = New System.Drawing.Point(379, 228)
        Me.TextBox994.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox994.Name = "TextBox994"
        Me.TextBox994.ReadOnly = True
        Me.TextBox994.Size = New System.Drawing.Size(79, 22)
        Me.TextBox994.TabIndex = 316
        Me.TextBox994.Text = "0.007"
        Me.TextBox994.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox995
        '
        Me.TextBox995.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox995.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox995.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox995.Location = New System.Drawing.Point(251, 228)
        Me.TextBox995.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox995.Name = "TextBox995"
        Me.TextBox995.ReadOnly = True
        Me.TextBox995.Size = New System.Drawing.Size(79, 22)
        Me.TextBox995.TabIndex = 315
        Me.TextBox995.Text = "0.005"
        Me.TextBox995.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox996
        '
        Me.TextBox996.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox996.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox996.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox996.Location = New System.Drawing.Point(329, 206)
        Me.TextBox996.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox996.Name = "TextBox996"
        Me.TextBox996.ReadOnly = True
        Me.TextBox996.Size = New System.Drawing.Size(54, 22)
        Me.TextBox996.TabIndex = 314
        Me.TextBox996.Text = "-"
        Me.TextBox996.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox997
        '
        Me.TextBox997.BackColor = System.Drawing.Color.BurlyWood
        Me.TextBox997.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    End Sub

#End Region

End Class
