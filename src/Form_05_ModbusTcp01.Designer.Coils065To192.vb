Partial Class Form_05_ModbusTcp01
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Me.Button6.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button6.Location = New System.Drawing.Point(121, 116)
        Me.Button6.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(78, 60)
        Me.Button6.TabIndex = 6
        Me.Button6.Text = "Button6"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button5.Location = New System.Drawing.Point(39, 116)
        Me.Button5.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(78, 60)
        Me.Button5.TabIndex = 5
        Me.Button5.Text = "Button5"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button4.Location = New System.Drawing.Point(286, 50)
        Me.Button4.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(78, 60)
        Me.Button4.TabIndex = 4
        Me.Button4.Text = "Button4"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button3.Location = New System.Drawing.Point(204, 50)
        Me.Button3.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(78, 60)
        Me.Button3.TabIndex = 3
        Me.Button3.Text = "Button3"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button2.Location = New System.Drawing.Point(121, 50)
        Me.Button2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(78, 60)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "Button2"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Pic_ON
        '
        Me.Pic_ON.Location = New System.Drawing.Point(767, 521)
        Me.Pic_ON.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Pic_ON.Name = "Pic_ON"
        Me.Pic_ON.Size = New System.Drawing.Size(51, 63)
        Me.Pic_ON.TabIndex = 1
        Me.Pic_ON.TabStop = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button1.Location = New System.Drawing.Point(39, 50)
        Me.Button1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(78, 60)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'TabPage_Coil_065_128
        '
        Me.TabPage_Coil_065_128.Controls.Add(Me.GroupBox2)
        Me.TabPage_Coil_065_128.Location = New System.Drawing.Point(4, 28)
        Me.TabPage_Coil_065_128.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPage_Coil_065_128.Name = "TabPage_Coil_065_128"
        Me.TabPage_Coil_065_128.Size = New System.Drawing.Size(776, 609)
        Me.TabPage_Coil_065_128.TabIndex = 10
        Me.TabPage_Coil_065_128.Text = "065_128   "
        Me.TabPage_Coil_065_128.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Button65)
        Me.GroupBox2.Controls.Add(Me.Button66)
        Me.GroupBox2.Controls.Add(Me.Button67)
        Me.GroupBox2.Controls.Add(Me.Button68)
        Me.GroupBox2.Controls.Add(Me.Button69)
        Me.GroupBox2.Controls.Add(Me.Button70)
        Me.GroupBox2.Controls.Add(Me.Button71)
        Me.GroupBox2.Controls.Add(Me.Button72)
        Me.GroupBox2.Controls.Add(Me.Button73)
        Me.GroupBox2.Controls.Add(Me.Button74)
        Me.GroupBox2.Controls.Add(Me.Button75)
        Me.GroupBox2.Controls.Add(Me.Button76)
        Me.GroupBox2.Controls.Add(Me.Button77)
        Me.GroupBox2.Controls.Add(Me.Button78)
        Me.GroupBox2.Controls.Add(Me.Button79)
        Me.GroupBox2.Controls.Add(Me.Button80)
        Me.GroupBox2.Controls.Add(Me.Button81)
        Me.GroupBox2.Controls.Add(Me.Button82)
        Me.GroupBox2.Controls.Add(Me.Button83)
        Me.GroupBox2.Controls.Add(Me.Button84)
        Me.GroupBox2.Controls.Add(Me.Button85)
        Me.GroupBox2.Controls.Add(Me.Button86)
        Me.GroupBox2.Controls.Add(Me.Button87)
        Me.GroupBox2.Controls.Add(Me.Button88)
        Me.GroupBox2.Controls.Add(Me.Button89)
        Me.GroupBox2.Controls.Add(Me.Button90)
        Me.GroupBox2.Controls.Add(Me.Button91)
        Me.GroupBox2.Controls.Add(Me.Button92)
        Me.GroupBox2.Controls.Add(Me.Button93)
        Me.GroupBox2.Controls.Add(Me.Button94)
        Me.GroupBox2.Controls.Add(Me.Button95)
        Me.GroupBox2.Controls.Add(Me.Button96)
        Me.GroupBox2.Controls.Add(Me.Button97)
        Me.GroupBox2.Controls.Add(Me.Button98)
        Me.GroupBox2.Controls.Add(Me.Button99)
        Me.GroupBox2.Controls.Add(Me.Button100)
        Me.GroupBox2.Controls.Add(Me.Button101)
        Me.GroupBox2.Controls.Add(Me.Button102)
        Me.GroupBox2.Controls.Add(Me.Button103)
        Me.GroupBox2.Controls.Add(Me.Button104)
        Me.GroupBox2.Controls.Add(Me.Button105)
        Me.GroupBox2.Controls.Add(Me.Button106)
        Me.GroupBox2.Controls.Add(Me.Button107)
        Me.GroupBox2.Controls.Add(Me.Button108)
        Me.GroupBox2.Controls.Add(Me.Button109)
        Me.GroupBox2.Controls.Add(Me.Button110)
        Me.GroupBox2.Controls.Add(Me.Button111)
        Me.GroupBox2.Controls.Add(Me.Button112)
        Me.GroupBox2.Controls.Add(Me.Button113)
        Me.GroupBox2.Controls.Add(Me.Button114)
        Me.GroupBox2.Controls.Add(Me.Button115)
        Me.GroupBox2.Controls.Add(Me.Button116)
        Me.GroupBox2.Controls.Add(Me.Button117)
        Me.GroupBox2.Controls.Add(Me.Button118)
        Me.GroupBox2.Controls.Add(Me.Button119)
        Me.GroupBox2.Controls.Add(Me.Button120)
        Me.GroupBox2.Controls.Add(Me.Button121)
        Me.GroupBox2.Controls.Add(Me.Button122)
        Me.GroupBox2.Controls.Add(Me.Button123)
        Me.GroupBox2.Controls.Add(Me.Button124)
        Me.GroupBox2.Controls.Add(Me.Button125)
        Me.GroupBox2.Controls.Add(Me.Button126)
        Me.GroupBox2.Controls.Add(Me.Button127)
        Me.GroupBox2.Controls.Add(Me.Button128)
        Me.GroupBox2.Location = New System.Drawing.Point(16, 20)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox2.Size = New System.Drawing.Size(765, 639)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "GroupBox2"
        '
        'Button65
        '
        Me.Button65.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button65.Location = New System.Drawing.Point(39, 50)
        Me.Button65.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button65.Name = "Button65"
        Me.Button65.Size = New System.Drawing.Size(78, 60)
        Me.Button65.TabIndex = 64
        Me.Button65.Text = "Button65"
        Me.Button65.UseVisualStyleBackColor = False
        '
        'Button66
        '
        Me.Button66.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button66.Location = New System.Drawing.Point(123, 50)
        Me.Button66.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button66.Name = "Button66"
        Me.Button66.Size = New System.Drawing.Size(78, 60)
        Me.Button66.TabIndex = 63
        Me.Button66.Text = "Button66"
        Me.Button66.UseVisualStyleBackColor = False
        '
        'Button67
        '
        Me.Button67.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button67.Location = New System.Drawing.Point(205, 50)
        Me.Button67.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button67.Name = "Button67"
        Me.Button67.Size = New System.Drawing.Size(78, 60)
        Me.Button67.TabIndex = 62
        Me.Button67.Text = "Button67"
        Me.Button67.UseVisualStyleBackColor = False
        '
        'Button68
        '
        Me.Button68.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button68.Location = New System.Drawing.Point(286, 50)
        Me.Button68.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button68.Name = "Button68"
        Me.Button68.Size = New System.Drawing.Size(78, 60)
        Me.Button68.TabIndex = 61
        Me.Button68.Text = "Button68"
        Me.Button68.UseVisualStyleBackColor = False
        '
        'Button69
        '
        Me.Button69.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button69.Location = New System.Drawing.Point(39, 116)
        Me.Button69.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button69.Name = "Button69"
        Me.Button69.Size = New System.Drawing.Size(78, 60)
        Me.Button69.TabIndex = 60
        Me.Button69.Text = "Button69"
        Me.Button69.UseVisualStyleBackColor = False
        '
        'Button70
        '
        Me.Button70.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button70.Location = New System.Drawing.Point(123, 116)
        Me.Button70.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button70.Name = "Button70"
        Me.Button70.Size = New System.Drawing.Size(78, 60)
        Me.Button70.TabIndex = 59
        Me.Button70.Text = "Button70"
        Me.Button70.UseVisualStyleBackColor = False
        '
        'Button71
        '
        Me.Button71.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button71.Location = New System.Drawing.Point(205, 116)
        Me.Button71.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button71.Name = "Button71"
        Me.Button71.Size = New System.Drawing.Size(78, 60)
        Me.Button71.TabIndex = 58
        Me.Button71.Text = "Button71"
        Me.Button71.UseVisualStyleBackColor = False
        '
        'Button72
        '
        Me.Button72.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button72.Location = New System.Drawing.Point(286, 116)
        Me.Button72.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button72.Name = "Button72"
        Me.Button72.Size = New System.Drawing.Size(78, 60)
        Me.Button72.TabIndex = 57
        Me.Button72.Text = "Button72"
        Me.Button72.UseVisualStyleBackColor = False
        '
        'Button73
        '
        Me.Button73.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button73.Location = New System.Drawing.Point(39, 182)
        Me.Button73.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button73.Name = "Button73"
        Me.Button73.Size = New System.Drawing.Size(78, 60)
        Me.Button73.TabIndex = 56
        Me.Button73.Text = "Button73"
        Me.Button73.UseVisualStyleBackColor = False
        '
        'Button74
        '
        Me.Button74.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button74.Location = New System.Drawing.Point(123, 182)
        Me.Button74.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button74.Name = "Button74"
        Me.Button74.Size = New System.Drawing.Size(78, 60)
        Me.Button74.TabIndex = 55
        Me.Button74.Text = "Button74"
        Me.Button74.UseVisualStyleBackColor = False
        '
        'Button75
        '
        Me.Button75.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button75.Location = New System.Drawing.Point(205, 182)
        Me.Button75.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button75.Name = "Button75"
        Me.Button75.Size = New System.Drawing.Size(78, 60)
        Me.Button75.TabIndex = 54
        Me.Button75.Text = "Button75"
        Me.Button75.UseVisualStyleBackColor = False
        '
        'Button76
        '
        Me.Button76.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button76.Location = New System.Drawing.Point(286, 182)
        Me.Button76.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button76.Name = "Button76"
        Me.Button76.Size = New System.Drawing.Size(78, 60)
        Me.Button76.TabIndex = 53
        Me.Button76.Text = "Button76"
        Me.Button76.UseVisualStyleBackColor = False
        '
        'Button77
        '
        Me.Button77.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button77.Location = New System.Drawing.Point(39, 248)
        Me.Button77.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button77.Name = "Button77"
        Me.Button77.Size = New System.Drawing.Size(78, 60)
        Me.Button77.TabIndex = 52
        Me.Button77.Text = "Button77"
        Me.Button77.UseVisualStyleBackColor = False
        '
        'Button78
        '
        Me.Button78.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button78.Location = New System.Drawing.Point(123, 248)
        Me.Button78.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button78.Name = "Button78"
        Me.Button78.Size = New System.Drawing.Size(78, 60)
        Me.Button78.TabIndex = 51
        Me.Button78.Text = "Button78"
        Me.Button78.UseVisualStyleBackColor = False
        '
        'Button79
        '
        Me.Button79.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button79.Location = New System.Drawing.Point(205, 248)
        Me.Button79.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button79.Name = "Button79"
        Me.Button79.Size = New System.Drawing.Size(78, 60)
        Me.Button79.TabIndex = 50
        Me.Button79.Text = "Button79"
        Me.Button79.UseVisualStyleBackColor = False
        '
        'Button80
        '
        Me.Button80.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button80.Location = New System.Drawing.Point(286, 248)
        Me.Button80.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button80.Name = "Button80"
        Me.Button80.Size = New System.Drawing.Size(78, 60)
        Me.Button80.TabIndex = 49
        Me.Button80.Text = "Button80"
        Me.Button80.UseVisualStyleBackColor = False
        '
        'Button81
        '
        Me.Button81.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button81.Location = New System.Drawing.Point(409, 50)
        Me.Button81.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button81.Name = "Button81"
        Me.Button81.Size = New System.Drawing.Size(78, 60)
        Me.Button81.TabIndex = 48
        Me.Button81.Text = "Button81"
        Me.Button81.UseVisualStyleBackColor = False
        '
        'Button82
        '
        Me.Button82.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button82.Location = New System.Drawing.Point(492, 50)
        Me.Button82.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button82.Name = "Button82"
        Me.Button82.Size = New System.Drawing.Size(78, 60)
        Me.Button82.TabIndex = 47
        Me.Button82.Text = "Button82"
        Me.Button82.UseVisualStyleBackColor = False
        '
        'Button83
        '
        Me.Button83.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button83.Location = New System.Drawing.Point(574, 50)
        Me.Button83.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button83.Name = "Button83"
        Me.Button83.Size = New System.Drawing.Size(78, 60)
        Me.Button83.TabIndex = 46
        Me.Button83.Text = "Button83"
        Me.Button83.UseVisualStyleBackColor = False
        '
        'Button84
        '
        Me.Button84.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button84.Location = New System.Drawing.Point(656, 50)
        Me.Button84.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button84.Name = "Button84"
        Me.Button84.Size = New System.Drawing.Size(78, 60)
        Me.Button84.TabIndex = 45
        Me.Button84.Text = "Button84"
        Me.Button84.UseVisualStyleBackColor = False
        '
        'Button85
        '
        Me.Button85.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button85.Location = New System.Drawing.Point(409, 116)
        Me.Button85.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button85.Name = "Button85"
        Me.Button85.Size = New System.Drawing.Size(78, 60)
        Me.Button85.TabIndex = 44
        Me.Button85.Text = "Button85"
        Me.Button85.UseVisualStyleBackColor = False
        '
        'Button86
        '
        Me.Button86.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button86.Location = New System.Drawing.Point(492, 116)
        Me.Button86.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button86.Name = "Button86"
        Me.Button86.Size = New System.Drawing.Size(78, 60)
        Me.Button86.TabIndex = 43
        Me.Button86.Text = "Button86"
        Me.Button86.UseVisualStyleBackColor = False
        '
        'Button87
        '
        Me.Button87.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button87.Location = New System.Drawing.Point(574, 116)
        Me.Button87.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button87.Name = "Button87"
        Me.Button87.Size = New System.Drawing.Size(78, 60)
        Me.Button87.TabIndex = 42
        Me.Button87.Text = "Button87"
        Me.Button87.UseVisualStyleBackColor = False
        '
        'Button88
        '
        Me.Button88.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button88.Location = New System.Drawing.Point(656, 116)
        Me.Button88.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button88.Name = "Button88"
        Me.Button88.Size = New System.Drawing.Size(78, 60)
        Me.Button88.TabIndex = 41
        Me.Button88.Text = "Button88"
        Me.Button88.UseVisualStyleBackColor = False
        '
        'Button89
        '
        Me.Button89.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button89.Location = New System.Drawing.Point(409, 182)
        Me.Button89.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button89.Name = "Button89"
        Me.Button89.Size = New System.Drawing.Size(78, 60)
        Me.Button89.TabIndex = 40
        Me.Button89.Text = "Button89"
        Me.Button89.UseVisualStyleBackColor = False
        '
        'Button90
        '
        Me.Button90.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button90.Location = New System.Drawing.Point(492, 182)
        Me.Button90.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button90.Name = "Button90"
        Me.Button90.Size = New System.Drawing.Size(78, 60)
        Me.Button90.TabIndex = 39
        Me.Button90.Text = "Button90"
        Me.Button90.UseVisualStyleBackColor = False
        '
        'Button91
        '
        Me.Button91.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button91.Location = New System.Drawing.Point(574, 182)
        Me.Button91.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button91.Name = "Button91"
        Me.Button91.Size = New System.Drawing.Size(78, 60)
        Me.Button91.TabIndex = 38
        Me.Button91.Text = "Button91"
        Me.Button91.UseVisualStyleBackColor = False
        '
        'Button92
        '
        Me.Button92.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button92.Location = New System.Drawing.Point(656, 182)
        Me.Button92.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button92.Name = "Button92"
        Me.Button92.Size = New System.Drawing.Size(78, 60)
        Me.Button92.TabIndex = 37
        Me.Button92.Text = "Button92"
        Me.Button92.UseVisualStyleBackColor = False
        '
        'Button93
        '
        Me.Button93.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button93.Location = New System.Drawing.Point(409, 248)
        Me.Button93.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button93.Name = "Button93"
        Me.Button93.Size = New System.Drawing.Size(78, 60)
        Me.Button93.TabIndex = 36
        Me.Button93.Text = "Button93"
        Me.Button93.UseVisualStyleBackColor = False
        '
        'Button94
        '
        Me.Button94.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button94.Location = New System.Drawing.Point(492, 248)
        Me.Button94.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button94.Name = "Button94"
        Me.Button94.Size = New System.Drawing.Size(78, 60)
        Me.Button94.TabIndex = 35
        Me.Button94.Text = "Button94"
        Me.Button94.UseVisualStyleBackColor = False
        '
        'Button95
        '
        Me.Button95.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button95.Location = New System.Drawing.Point(574, 248)
        Me.Button95.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button95.Name = "Button95"
        Me.Button95.Size = New System.Drawing.Size(78, 60)
        Me.Button95.TabIndex = 34
        Me.Button95.Text = "Button95"
        Me.Button95.UseVisualStyleBackColor = False
        '
        'Button96
        '
        Me.Button96.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button96.Location = New System.Drawing.Point(656, 248)
        Me.Button96.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button96.Name = "Button96"
        Me.Button96.Size = New System.Drawing.Size(78, 60)
        Me.Button96.TabIndex = 33
        Me.Button96.Text = "Button96"
        Me.Button96.UseVisualStyleBackColor = False
        '
        'Button97
        '
        Me.Button97.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button97.Location = New System.Drawing.Point(39, 350)
        Me.Button97.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button97.Name = "Button97"
        Me.Button97.Size = New System.Drawing.Size(78, 60)
        Me.Button97.TabIndex = 32
        Me.Button97.Text = "Button97"
        Me.Button97.UseVisualStyleBackColor = False
        '
        'Button98
        '
        Me.Button98.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button98.Location = New System.Drawing.Point(123, 350)
        Me.Button98.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button98.Name = "Button98"
        Me.Button98.Size = New System.Drawing.Size(78, 60)
        Me.Button98.TabIndex = 31
        Me.Button98.Text = "Button98"
        Me.Button98.UseVisualStyleBackColor = False
        '
        'Button99
        '
        Me.Button99.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button99.Location = New System.Drawing.Point(205, 350)
        Me.Button99.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button99.Name = "Button99"
        Me.Button99.Size = New System.Drawing.Size(78, 60)
        Me.Button99.TabIndex = 30
        Me.Button99.Text = "Button99"
        Me.Button99.UseVisualStyleBackColor = False
        '
        'Button100
        '
        Me.Button100.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button100.Location = New System.Drawing.Point(286, 350)
        Me.Button100.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button100.Name = "Button100"
        Me.Button100.Size = New System.Drawing.Size(78, 60)
        Me.Button100.TabIndex = 29
        Me.Button100.Text = "Button100"
        Me.Button100.UseVisualStyleBackColor = False
        '
        'Button101
        '
        Me.Button101.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button101.Location = New System.Drawing.Point(39, 416)
        Me.Button101.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button101.Name = "Button101"
        Me.Button101.Size = New System.Drawing.Size(78, 60)
        Me.Button101.TabIndex = 28
        Me.Button101.Text = "Button101"
        Me.Button101.UseVisualStyleBackColor = False
        '
        'Button102
        '
        Me.Button102.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button102.Location = New System.Drawing.Point(123, 416)
        Me.Button102.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button102.Name = "Button102"
        Me.Button102.Size = New System.Drawing.Size(78, 60)
        Me.Button102.TabIndex = 27
        Me.Button102.Text = "Button102"
        Me.Button102.UseVisualStyleBackColor = False
        '
        'Button103
        '
        Me.Button103.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button103.Location = New System.Drawing.Point(205, 416)
        Me.Button103.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button103.Name = "Button103"
        Me.Button103.Size = New System.Drawing.Size(78, 60)
        Me.Button103.TabIndex = 26
        Me.Button103.Text = "Button103"
        Me.Button103.UseVisualStyleBackColor = False
        '
        'Button104
        '
        Me.Button104.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button104.Location = New System.Drawing.Point(286, 416)
        Me.Button104.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button104.Name = "Button104"
        Me.Button104.Size = New System.Drawing.Size(78, 60)
        Me.Button104.TabIndex = 25
        Me.Button104.Text = "Button104"
        Me.Button104.UseVisualStyleBackColor = False
        '
        'Button105
        '
        Me.Button105.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button105.Location = New System.Drawing.Point(39, 482)
        Me.Button105.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button105.Name = "Button105"
        Me.Button105.Size = New System.Drawing.Size(78, 60)
        Me.Button105.TabIndex = 24
        Me.Button105.Text = "Button105"
        Me.Button105.UseVisualStyleBackColor = False
        '
        'Button106
        '
        Me.Button106.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button106.Location = New System.Drawing.Point(123, 482)
        Me.Button106.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button106.Name = "Button106"
        Me.Button106.Size = New System.Drawing.Size(78, 60)
        Me.Button106.TabIndex = 23
        Me.Button106.Text = "Button106"
        Me.Button106.UseVisualStyleBackColor = False
        '
        'Button107
        '
        Me.Button107.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button107.Location = New System.Drawing.Point(205, 482)
        Me.Button107.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button107.Name = "Button107"
        Me.Button107.Size = New System.Drawing.Size(78, 60)
        Me.Button107.TabIndex = 22
        Me.Button107.Text = "Button107"
        Me.Button107.UseVisualStyleBackColor = False
        '
        'Button108
        '
        Me.Button108.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button108.Location = New System.Drawing.Point(286, 482)
        Me.Button108.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button108.Name = "Button108"
        Me.Button108.Size = New System.Drawing.Size(78, 60)
        Me.Button108.TabIndex = 21
        Me.Button108.Text = "Button108"
        Me.Button108.UseVisualStyleBackColor = False
        '
        'Button109
        '
        Me.Button109.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button109.Location = New System.Drawing.Point(39, 548)
        Me.Button109.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button109.Name = "Button109"
        Me.Button109.Size = New System.Drawing.Size(78, 60)
        Me.Button109.TabIndex = 20
        Me.Button109.Text = "Button109"
        Me.Button109.UseVisualStyleBackColor = False
        '
        'Button110
        '
        Me.Button110.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button110.Location = New System.Drawing.Point(123, 548)
        Me.Button110.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button110.Name = "Button110"
        Me.Button110.Size = New System.Drawing.Size(78, 60)
        Me.Button110.TabIndex = 19
        Me.Button110.Text = "Button110"
        Me.Button110.UseVisualStyleBackColor = False
        '
        'Button111
        '
        Me.Button111.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button111.Location = New System.Drawing.Point(205, 548)
        Me.Button111.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button111.Name = "Button111"
        Me.Button111.Size = New System.Drawing.Size(78, 60)
        Me.Button111.TabIndex = 18
        Me.Button111.Text = "Button111"
        Me.Button111.UseVisualStyleBackColor = False
        '
        'Button112
        '
        Me.Button112.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button112.Location = New System.Drawing.Point(286, 548)
        Me.Button112.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button112.Name = "Button112"
        Me.Button112.Size = New System.Drawing.Size(78, 60)
        Me.Button112.TabIndex = 17
        Me.Button112.Text = "Button112"
        Me.Button112.UseVisualStyleBackColor = False
        '
        'Button113
        '
        Me.Button113.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button113.Location = New System.Drawing.Point(409, 350)
        Me.Button113.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button113.Name = "Button113"
        Me.Button113.Size = New System.Drawing.Size(78, 60)
        Me.Button113.TabIndex = 16
        Me.Button113.Text = "Button113"
        Me.Button113.UseVisualStyleBackColor = False
        '
        'Button114
        '
        Me.Button114.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button114.Location = New System.Drawing.Point(492, 350)
        Me.Button114.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button114.Name = "Button114"
        Me.Button114.Size = New System.Drawing.Size(78, 60)
        Me.Button114.TabIndex = 15
        Me.Button114.Text = "Button114"
        Me.Button114.UseVisualStyleBackColor = False
        '
        'Button115
        '
        Me.Button115.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button115.Location = New System.Drawing.Point(574, 350)
        Me.Button115.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button115.Name = "Button115"
        Me.Button115.Size = New System.Drawing.Size(78, 60)
        Me.Button115.TabIndex = 14
        Me.Button115.Text = "Button115"
        Me.Button115.UseVisualStyleBackColor = False
        '
        'Button116
        '
        Me.Button116.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button116.Location = New System.Drawing.Point(656, 350)
        Me.Button116.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button116.Name = "Button116"
        Me.Button116.Size = New System.Drawing.Size(78, 60)
        Me.Button116.TabIndex = 13
        Me.Button116.Text = "Button116"
        Me.Button116.UseVisualStyleBackColor = False
        '
        'Button117
        '
        Me.Button117.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button117.Location = New System.Drawing.Point(409, 416)
        Me.Button117.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button117.Name = "Button117"
        Me.Button117.Size = New System.Drawing.Size(78, 60)
        Me.Button117.TabIndex = 12
        Me.Button117.Text = "Button117"
        Me.Button117.UseVisualStyleBackColor = False
        '
        'Button118
        '
        Me.Button118.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button118.Location = New System.Drawing.Point(492, 416)
        Me.Button118.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button118.Name = "Button118"
        Me.Button118.Size = New System.Drawing.Size(78, 60)
        Me.Button118.TabIndex = 11
        Me.Button118.Text = "Button118"
        Me.Button118.UseVisualStyleBackColor = False
        '
        'Button119
        '
        Me.Button119.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button119.Location = New System.Drawing.Point(574, 416)
        Me.Button119.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button119.Name = "Button119"
        Me.Button119.Size = New System.Drawing.Size(78, 60)
        Me.Button119.TabIndex = 10
        Me.Button119.Text = "Button119"
        Me.Button119.UseVisualStyleBackColor = False
        '
        'Button120
        '
        Me.Button120.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button120.Location = New System.Drawing.Point(656, 416)
        Me.Button120.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button120.Name = "Button120"
        Me.Button120.Size = New System.Drawing.Size(78, 60)
        Me.Button120.TabIndex = 9
        Me.Button120.Text = "Button120"
        Me.Button120.UseVisualStyleBackColor = False
        '
        'Button121
        '
        Me.Button121.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button121.Location = New System.Drawing.Point(409, 482)
        Me.Button121.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button121.Name = "Button121"
        Me.Button121.Size = New System.Drawing.Size(78, 60)
        Me.Button121.TabIndex = 8
        Me.Button121.Text = "Button121"
        Me.Button121.UseVisualStyleBackColor = False
        '
        'Button122
        '
        Me.Button122.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button122.Location = New System.Drawing.Point(492, 482)
        Me.Button122.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button122.Name = "Button122"
        Me.Button122.Size = New System.Drawing.Size(78, 60)
        Me.Button122.TabIndex = 7
        Me.Button122.Text = "Button122"
        Me.Button122.UseVisualStyleBackColor = False
        '
        'Button123
        '
        Me.Button123.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button123.Location = New System.Drawing.Point(574, 482)
        Me.Button123.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button123.Name = "Button123"
        Me.Button123.Size = New System.Drawing.Size(78, 60)
        Me.Button123.TabIndex = 6
        Me.Button123.Text = "Button123"
        Me.Button123.UseVisualStyleBackColor = False
        '
        'Button124
        '
        Me.Button124.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button124.Location = New System.Drawing.Point(656, 482)
        Me.Button124.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button124.Name = "Button124"
        Me.Button124.Size = New System.Drawing.Size(78, 60)
        Me.Button124.TabIndex = 5
        Me.Button124.Text = "Button124"
        Me.Button124.UseVisualStyleBackColor = False
        '
        'Button125
        '
        Me.Button125.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button125.Location = New System.Drawing.Point(409, 548)
        Me.Button125.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button125.Name = "Button125"
        Me.Button125.Size = New System.Drawing.Size(78, 60)
        Me.Button125.TabIndex = 4
        Me.Button125.Text = "Button125"
        Me.Button125.UseVisualStyleBackColor = False
        '
        'Button126
        '
        Me.Button126.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button126.Location = New System.Drawing.Point(492, 548)
        Me.Button126.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button126.Name = "Button126"
        Me.Button126.Size = New System.Drawing.Size(78, 60)
        Me.Button126.TabIndex = 3
        Me.Button126.Text = "Button126"
        Me.Button126.UseVisualStyleBackColor = False
        '
        'Button127
        '
        Me.Button127.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button127.Location = New System.Drawing.Point(574, 548)
        Me.Button127.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button127.Name = "Button127"
        Me.Button127.Size = New System.Drawing.Size(78, 60)
        Me.Button127.TabIndex = 2
        Me.Button127.Text = "Button127"
        Me.Button127.UseVisualStyleBackColor = False
        '
        'Button128
        '
        Me.Button128.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button128.Location = New System.Drawing.Point(656, 548)
        Me.Button128.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button128.Name = "Button128"
        Me.Button128.Size = New System.Drawing.Size(78, 60)
        Me.Button128.TabIndex = 0
        Me.Button128.Text = "Button128"
        Me.Button128.UseVisualStyleBackColor = False
        '
        'TabPage_Coil_129_192
        '
        Me.TabPage_Coil_129_192.Controls.Add(Me.GroupBox3)
        Me.TabPage_Coil_129_192.Location = New System.Drawing.Point(4, 28)
        Me.TabPage_Coil_129_192.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPage_Coil_129_192.Name = "TabPage_Coil_129_192"
        Me.TabPage_Coil_129_192.Size = New System.Drawing.Size(776, 609)
        Me.TabPage_Coil_129_192.TabIndex = 11
        Me.TabPage_Coil_129_192.Text = "129_192   "
        Me.TabPage_Coil_129_192.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Button129)
        Me.GroupBox3.Controls.Add(Me.Button130)
        Me.GroupBox3.Controls.Add(Me.Button131)
        Me.GroupBox3.Controls.Add(Me.Button132)
        Me.GroupBox3.Controls.Add(Me.Button133)
        Me.GroupBox3.Controls.Add(Me.Button134)
        Me.GroupBox3.Controls.Add(Me.Button135)
        Me.GroupBox3.Controls.Add(Me.Button136)
        Me.GroupBox3.Controls.Add(Me.Button137)
        Me.GroupBox3.Controls.Add(Me.Button138)
        Me.GroupBox3.Controls.Add(Me.Button139)
        Me.GroupBox3.Controls.Add(Me.Button140)
        Me.GroupBox3.Controls.Add(Me.Button141)
        Me.GroupBox3.Controls.Add(Me.Button142)
        Me.GroupBox3.Controls.Add(Me.Button143)
        Me.GroupBox3.Controls.Add(Me.Button144)
        Me.GroupBox3.Controls.Add(Me.Button145)
        Me.GroupBox3.Controls.Add(Me.Button146)
        Me.GroupBox3.Controls.Add(Me.Button147)
        Me.GroupBox3.Controls.Add(Me.Button148)
        Me.GroupBox3.Controls.Add(Me.Button149)
        Me.GroupBox3.Controls.Add(Me.Button150)
        Me.GroupBox3.Controls.Add(Me.Button151)
        Me.GroupBox3.Controls.Add(Me.Button152)
        Me.GroupBox3.Controls.Add(Me.Button153)
        Me.GroupBox3.Controls.Add(Me.Button154)
        Me.GroupBox3.Controls.Add(Me.Button155)
        Me.GroupBox3.Controls.Add(Me.Button156)
        Me.GroupBox3.Controls.Add(Me.Button157)
        Me.GroupBox3.Controls.Add(Me.Button158)
        Me.GroupBox3.Controls.Add(Me.Button159)
        Me.GroupBox3.Controls.Add(Me.Button160)
        Me.GroupBox3.Controls.Add(Me.Button161)
        Me.GroupBox3.Controls.Add(Me.Button162)
        Me.GroupBox3.Controls.Add(Me.Button163)
        Me.GroupBox3.Controls.Add(Me.Button164)
        Me.GroupBox3.Controls.Add(Me.Button165)
        Me.GroupBox3.Controls.Add(Me.Button166)
        Me.GroupBox3.Controls.Add(Me.Button167)
        Me.GroupBox3.Controls.Add(Me.Button168)
        Me.GroupBox3.Controls.Add(Me.Button169)
        Me.GroupBox3.Controls.Add(Me.Button170)
        Me.GroupBox3.Controls.Add(Me.Button171)
        Me.GroupBox3.Controls.Add(Me.Button172)
        Me.GroupBox3.Controls.Add(Me.Button173)
        Me.GroupBox3.Controls.Add(Me.Button174)
        Me.GroupBox3.Controls.Add(Me.Button175)
        Me.GroupBox3.Controls.Add(Me.Button176)
        Me.GroupBox3.Controls.Add(Me.Button177)
        Me.GroupBox3.Controls.Add(Me.Button178)
        Me.GroupBox3.Controls.Add(Me.Button179)
        Me.GroupBox3.Controls.Add(Me.Button180)
        Me.GroupBox3.Controls.Add(Me.Button181)
        Me.GroupBox3.Controls.Add(Me.Button182)
        Me.GroupBox3.Controls.Add(Me.Button183)
        Me.GroupBox3.Controls.Add(Me.Button184)
        Me.GroupBox3.Controls.Add(Me.Button185)
        Me.GroupBox3.Controls.Add(Me.Button186)
        Me.GroupBox3.Controls.Add(Me.Button187)
        Me.GroupBox3.Controls.Add(Me.Button188)
        Me.GroupBox3.Controls.Add(Me.Button189)
        Me.GroupBox3.Controls.Add(Me.Button190)
        Me.GroupBox3.Controls.Add(Me.Button191)
        Me.GroupBox3.Controls.Add(Me.Button192)
        Me.GroupBox3.Location = New System.Drawing.Point(16, 20)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox3.Size = New System.Drawing.Size(765, 639)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "GroupBox3"
        '
        'Button129
        '
        Me.Button129.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button129.Location = New System.Drawing.Point(39, 50)
        Me.Button129.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button129.Name = "Button129"
        Me.Button129.Size = New System.Drawing.Size(78, 60)
        Me.Button129.TabIndex = 64
        Me.Button129.Text = "Button129"
        Me.Button129.UseVisualStyleBackColor = False
        '
        'Button130
        '
        Me.Button130.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button130.Location = New System.Drawing.Point(121, 50)
        Me.Button130.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button130.Name = "Button130"
        Me.Button130.Size = New System.Drawing.Size(78, 60)
        Me.Button130.TabIndex = 63
        Me.Button130.Text = "Button130"
        Me.Button130.UseVisualStyleBackColor = False
        '
        'Button131
        '
        Me.Button131.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button131.Location = New System.Drawing.Point(204, 50)
        Me.Button131.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button131.Name = "Button131"
        Me.Button131.Size = New System.Drawing.Size(78, 60)
        Me.Button131.TabIndex = 62
        Me.Button131.Text = "Button131"
        Me.Button131.UseVisualStyleBackColor = False
        '
        'Button132
        '
        Me.Button132.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button132.Location = New System.Drawing.Point(287, 50)
        Me.Button132.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button132.Name = "Button132"
        Me.Button132.Size = New System.Drawing.Size(78, 60)
        Me.Button132.TabIndex = 61
        Me.Button132.Text = "Button132"
        Me.Button132.UseVisualStyleBackColor = False
        '
        'Button133
        '
        Me.Button133.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button133.Location = New System.Drawing.Point(39, 116)
        Me.Button133.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button133.Name = "Button133"
        Me.Button133.Size = New System.Drawing.Size(78, 60)
        Me.Button133.TabIndex = 60
        Me.Button133.Text = "Button133"
        Me.Button133.UseVisualStyleBackColor = False
        '
        'Button134
        '
        Me.Button134.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button134.Location = New System.Drawing.Point(121, 116)
        Me.Button134.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button134.Name = "Button134"
        Me.Button134.Size = New System.Drawing.Size(78, 60)
        Me.Button134.TabIndex = 59
        Me.Button134.Text = "Button134"
        Me.Button134.UseVisualStyleBackColor = False
        '
        'Button135
        '
        Me.Button135.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button135.Location = New System.Drawing.Point(204, 116)
        Me.Button135.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button135.Name = "Button135"
        Me.Button135.Size = New System.Drawing.Size(78, 60)
        Me.Button135.TabIndex = 58
        Me.Button135.Text = "Button135"
        Me.Button135.UseVisualStyleBackColor = False
        '
        'Button136
        '
        Me.Button136.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button136.Location = New System.Drawing.Point(287, 116)
        Me.Button136.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button136.Name = "Button136"
        Me.Button136.Size = New System.Drawing.Size(78, 60)
        Me.Button136.TabIndex = 57
        Me.Button136.Text = "Button136"
        Me.Button136.UseVisualStyleBackColor = False
        '
        'Button137
        '
        Me.Button137.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button137.Location = New System.Drawing.Point(39, 182)
        Me.Button137.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button137.Name = "Button137"
        Me.Button137.Size = New System.Drawing.Size(78, 60)
        Me.Button137.TabIndex = 56
        Me.Button137.Text = "Button137"
        Me.Button137.UseVisualStyleBackColor = False
        '
        'Button138
        '
        Me.Button138.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button138.Location = New System.Drawing.Point(121, 182)
        Me.Button138.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button138.Name = "Button138"
        Me.Button138.Size = New System.Drawing.Size(78, 60)
        Me.Button138.TabIndex = 55
        Me.Button138.Text = "Button138"
        Me.Button138.UseVisualStyleBackColor = False
        '
        'Button139
        '
        Me.Button139.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button139.Location = New System.Drawing.Point(204, 182)
        Me.Button139.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button139.Name = "Button139"
        Me.Button139.Size = New System.Drawing.Size(78, 60)
        Me.Button139.TabIndex = 54
        Me.Button139.Text = "Button139"
        Me.Button139.UseVisualStyleBackColor = False
        '
        'Button140
        '
        Me.Button140.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button140.Location = New System.Drawing.Point(287, 182)
        Me.Button140.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button140.Name = "Button140"
        Me.Button140.Size = New System.Drawing.Size(78, 60)
        Me.Button140.TabIndex = 53
        Me.Button140.Text = "Button140"
        Me.Button140.UseVisualStyleBackColor = False
        '
        'Button141
        '
        Me.Button141.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button141.Location = New System.Drawing.Point(39, 248)
        Me.Button141.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button141.Name = "Button141"
        Me.Button141.Size = New System.Drawing.Size(78, 60)
        Me.Button141.TabIndex = 52
        Me.Button141.Text = "Button141"
        Me.Button141.UseVisualStyleBackColor = False
        '
        'Button142
        '
        Me.Button142.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button142.Location = New System.Drawing.Point(121, 248)
        Me.Button142.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button142.Name = "Button142"
        Me.Button142.Size = New System.Drawing.Size(78, 60)
        Me.Button142.TabIndex = 51
        Me.Button142.Text = "Button142"
        Me.Button142.UseVisualStyleBackColor = False
        '
        'Button143
        '
        Me.Button143.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button143.Location = New System.Drawing.Point(204, 248)
        Me.Button143.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button143.Name = "Button143"
        Me.Button143.Size = New System.Drawing.Size(78, 60)
        Me.Button143.TabIndex = 50
        Me.Button143.Text = "Button143"
        Me.Button143.UseVisualStyleBackColor = False
        '
        'Button144
        '
        Me.Button144.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button144.Location = New System.Drawing.Point(287, 248)
        Me.Button144.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button144.Name = "Button144"
        Me.Button144.Size = New System.Drawing.Size(78, 60)
        Me.Button144.TabIndex = 49
        Me.Button144.Text = "Button144"
        Me.Button144.UseVisualStyleBackColor = False
        '
        'Button145
        '
        Me.Button145.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button145.Location = New System.Drawing.Point(409, 50)
        Me.Button145.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button145.Name = "Button145"
        Me.Button145.Size = New System.Drawing.Size(78, 60)
        Me.Button145.TabIndex = 48
        Me.Button145.Text = "Button145"
        Me.Button145.UseVisualStyleBackColor = False
        '
        'Button146
        '
        Me.Button146.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button146.Location = New System.Drawing.Point(492, 50)
        Me.Button146.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button146.Name = "Button146"
        Me.Button146.Size = New System.Drawing.Size(78, 60)
        Me.Button146.TabIndex = 47
        Me.Button146.Text = "Button146"
        Me.Button146.UseVisualStyleBackColor = False
        '
        'Button147
        '
        Me.Button147.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button147.Location = New System.Drawing.Point(574, 50)
        Me.Button147.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button147.Name = "Button147"
        Me.Button147.Size = New System.Drawing.Size(78, 60)
        Me.Button147.TabIndex = 46
        Me.Button147.Text = "Button147"
        Me.Button147.UseVisualStyleBackColor = False
        '
        'Button148
        '
        Me.Button148.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button148.Location = New System.Drawing.Point(656, 50)
        Me.Button148.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button148.Name = "Button148"
        Me.Button148.Size = New System.Drawing.Size(78, 60)
        Me.Button148.TabIndex = 45
        Me.Button148.Text = "Button148"
        Me.Button148.UseVisualStyleBackColor = False
        '
        'Button149
        '
        Me.Button149.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button149.Location = New System.Drawing.Point(409, 116)
        Me.Button149.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button149.Name = "Button149"
        Me.Button149.Size = New System.Drawing.Size(78, 60)
        Me.Button149.TabIndex = 44
        Me.Button149.Text = "Button149"
        Me.Button149.UseVisualStyleBackColor = False
        '
        'Button150
        '
        Me.Button150.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button150.Location = New System.Drawing.Point(492, 116)
        Me.Button150.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button150.Name = "Button150"
        Me.Button150.Size = New System.Drawing.Size(78, 60)
        Me.Button150.TabIndex = 43
        Me.Button150.Text = "Button150"
        Me.Button150.UseVisualStyleBackColor = False
        '
        'Button151
        '
        Me.Button151.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button151.Location = New System.Drawing.Point(574, 116)
        Me.Button151.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button151.Name = "Button151"
        Me.Button151.Size = New System.Drawing.Size(78, 60)
        Me.Button151.TabIndex = 42
        Me.Button151.Text = "Button151"
        Me.Button151.UseVisualStyleBackColor = False
        '
        'Button152
        '
        Me.Button152.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button152.Location = New System.Drawing.Point(656, 116)
        Me.Button152.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button152.Name = "Button152"
        Me.Button152.Size = New System.Drawing.Size(78, 60)
        Me.Button152.TabIndex = 41
        Me.Button152.Text = "Button152"
        Me.Button152.UseVisualStyleBackColor = False
        '
        'Button153
        '
        Me.Button153.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button153.Location = New System.Drawing.Point(409, 182)
        Me.Button153.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button153.Name = "Button153"
        Me.Button153.Size = New System.Drawing.Size(78, 60)
        Me.Button153.TabIndex = 40
        Me.Button153.Text = "Button153"
        Me.Button153.UseVisualStyleBackColor = False
        '
        'Button154
        '
        Me.Button154.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button154.Location = New System.Drawing.Point(492, 182)
        Me.Button154.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button154.Name = "Button154"
        Me.Button154.Size = New System.Drawing.Size(78, 60)
        Me.Button154.TabIndex = 39
        Me.Button154.Text = "Button154"
        Me.Button154.UseVisualStyleBackColor = False
        '
        'Button155
        '
        Me.Button155.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button155.Location = New System.Drawing.Point(574, 182)
        Me.Button155.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button155.Name = "Button155"
        Me.Button155.Size = New System.Drawing.Size(78, 60)
        Me.Button155.TabIndex = 38
        Me.Button155.Text = "Button155"
        Me.Button155.UseVisualStyleBackColor = False
        '
        'Button156
        '
        Me.Button156.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button156.Location = New System.Drawing.Point(656, 182)
        Me.Button156.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button156.Name = "Button156"
        Me.Button156.Size = New System.Drawing.Size(78, 60)
        Me.Button156.TabIndex = 37
        Me.Button156.Text = "Button156"
        Me.Button156.UseVisualStyleBackColor = False
        '
        'Button157
        '
        Me.Button157.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button157.Location = New System.Drawing.Point(409, 248)
        Me.Button157.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button157.Name = "Button157"
        Me.Button157.Size = New System.Drawing.Size(78, 60)
        Me.Button157.TabIndex = 36
        Me.Button157.Text = "Button157"
        Me.Button157.UseVisualStyleBackColor = False
        '
        'Button158
        '
        Me.Button158.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button158.Location = New System.Drawing.Point(492, 248)
        Me.Button158.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button158.Name = "Button158"
        Me.Button158.Size = New System.Drawing.Size(78, 60)
        Me.Button158.TabIndex = 35
        Me.Button158.Text = "Button158"
        Me.Button158.UseVisualStyleBackColor = False
        '
        'Button159
        '
        Me.Button159.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button159.Location = New System.Drawing.Point(574, 248)
        Me.Button159.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button159.Name = "Button159"
        Me.Button159.Size = New System.Drawing.Size(78, 60)
        Me.Button159.TabIndex = 34
        Me.Button159.Text = "Button159"
        Me.Button159.UseVisualStyleBackColor = False
        '
        'Button160
        '
        Me.Button160.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button160.Location = New System.Drawing.Point(656, 248)
        Me.Button160.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button160.Name = "Button160"
        Me.Button160.Size = New System.Drawing.Size(78, 60)
        Me.Button160.TabIndex = 33
        Me.Button160.Text = "Button160"
        Me.Button160.UseVisualStyleBackColor = False
        '
        'Button161
        '
        Me.Button161.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button161.Location = New System.Drawing.Point(39, 350)
        Me.Button161.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button161.Name = "Button161"
        Me.Button161.Size = New System.Drawing.Size(78, 60)
        Me.Button161.TabIndex = 32
        Me.Button161.Text = "Button161"
        Me.Button161.UseVisualStyleBackColor = False
        '
        'Button162
        '
        Me.Button162.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button162.Location = New System.Drawing.Point(121, 350)
        Me.Button162.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button162.Name = "Button162"
        Me.Button162.Size = New System.Drawing.Size(78, 60)
        Me.Button162.TabIndex = 31
        Me.Button162.Text = "Button162"
        Me.Button162.UseVisualStyleBackColor = False
        '
        'Button163
        '
        Me.Button163.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button163.Location = New System.Drawing.Point(204, 350)
    End Sub
End Class
