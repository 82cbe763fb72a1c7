Partial Class Form_88_PanasonicTwoWay
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        '
        'Button115
        '
        Me.Button115.Location = New System.Drawing.Point(360, 325)
        Me.Button115.Name = "Button115"
        Me.Button115.Size = New System.Drawing.Size(80, 50)
        Me.Button115.TabIndex = 14
        Me.Button115.Text = "Button115"
        Me.Button115.UseVisualStyleBackColor = False
        '
        'Button116
        '
        Me.Button116.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button116.Location = New System.Drawing.Point(360, 375)
        Me.Button116.Name = "Button116"
        Me.Button116.Size = New System.Drawing.Size(80, 50)
        Me.Button116.TabIndex = 13
        Me.Button116.Text = "Button116"
        Me.Button116.UseVisualStyleBackColor = False
        '
        'Button117
        '
        Me.Button117.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button117.Location = New System.Drawing.Point(445, 225)
        Me.Button117.Name = "Button117"
        Me.Button117.Size = New System.Drawing.Size(80, 50)
        Me.Button117.TabIndex = 12
        Me.Button117.Text = "Button117"
        Me.Button117.UseVisualStyleBackColor = False
        '
        'Button118
        '
        Me.Button118.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button118.Location = New System.Drawing.Point(445, 275)
        Me.Button118.Name = "Button118"
        Me.Button118.Size = New System.Drawing.Size(80, 50)
        Me.Button118.TabIndex = 11
        Me.Button118.Text = "Button118"
        Me.Button118.UseVisualStyleBackColor = False
        '
        'Button119
        '
        Me.Button119.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button119.Location = New System.Drawing.Point(445, 325)
        Me.Button119.Name = "Button119"
        Me.Button119.Size = New System.Drawing.Size(80, 50)
        Me.Button119.TabIndex = 10
        Me.Button119.Text = "Button119"
        Me.Button119.UseVisualStyleBackColor = False
        '
        'Button120
        '
        Me.Button120.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button120.Location = New System.Drawing.Point(445, 375)
        Me.Button120.Name = "Button120"
        Me.Button120.Size = New System.Drawing.Size(80, 50)
        Me.Button120.TabIndex = 9
        Me.Button120.Text = "Button120"
        Me.Button120.UseVisualStyleBackColor = False
        '
        'Button121
        '
        Me.Button121.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button121.Location = New System.Drawing.Point(530, 225)
        Me.Button121.Name = "Button121"
        Me.Button121.Size = New System.Drawing.Size(80, 50)
        Me.Button121.TabIndex = 8
        Me.Button121.Text = "Button121"
        Me.Button121.UseVisualStyleBackColor = False
        '
        'Button122
        '
        Me.Button122.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button122.Location = New System.Drawing.Point(530, 275)
        Me.Button122.Name = "Button122"
        Me.Button122.Size = New System.Drawing.Size(80, 50)
        Me.Button122.TabIndex = 7
        Me.Button122.Text = "Button122"
        Me.Button122.UseVisualStyleBackColor = False
        '
        'Button123
        '
        Me.Button123.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button123.Location = New System.Drawing.Point(530, 325)
        Me.Button123.Name = "Button123"
        Me.Button123.Size = New System.Drawing.Size(80, 50)
        Me.Button123.TabIndex = 6
        Me.Button123.Text = "Button123"
        Me.Button123.UseVisualStyleBackColor = False
        '
        'Button124
        '
        Me.Button124.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button124.Location = New System.Drawing.Point(530, 375)
        Me.Button124.Name = "Button124"
        Me.Button124.Size = New System.Drawing.Size(80, 50)
        Me.Button124.TabIndex = 5
        Me.Button124.Text = "Button124"
        Me.Button124.UseVisualStyleBackColor = False
        '
        'Button125
        '
        Me.Button125.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button125.Location = New System.Drawing.Point(615, 225)
        Me.Button125.Name = "Button125"
        Me.Button125.Size = New System.Drawing.Size(80, 50)
        Me.Button125.TabIndex = 4
        Me.Button125.Text = "Button125"
        Me.Button125.UseVisualStyleBackColor = False
        '
        'Button126
        '
        Me.Button126.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button126.Location = New System.Drawing.Point(615, 275)
        Me.Button126.Name = "Button126"
        Me.Button126.Size = New System.Drawing.Size(80, 50)
        Me.Button126.TabIndex = 3
        Me.Button126.Text = "Button126"
        Me.Button126.UseVisualStyleBackColor = False
        '
        'Button127
        '
        Me.Button127.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button127.Location = New System.Drawing.Point(615, 325)
        Me.Button127.Name = "Button127"
        Me.Button127.Size = New System.Drawing.Size(80, 50)
        Me.Button127.TabIndex = 2
        Me.Button127.Text = "Button127"
        Me.Button127.UseVisualStyleBackColor = False
        '
        'Button128
        '
        Me.Button128.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button128.Location = New System.Drawing.Point(615, 375)
        Me.Button128.Name = "Button128"
        Me.Button128.Size = New System.Drawing.Size(80, 50)
        Me.Button128.TabIndex = 0
        Me.Button128.Text = "Button128"
        Me.Button128.UseVisualStyleBackColor = False
        '
        'TabPage_Coil_129_192
        '
        Me.TabPage_Coil_129_192.Controls.Add(Me.GroupBox3)
        Me.TabPage_Coil_129_192.Location = New System.Drawing.Point(4, 29)
        Me.TabPage_Coil_129_192.Name = "TabPage_Coil_129_192"
        Me.TabPage_Coil_129_192.Size = New System.Drawing.Size(776, 448)
        Me.TabPage_Coil_129_192.TabIndex = 11
        Me.TabPage_Coil_129_192.Text = "129 ~ 192"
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
        Me.GroupBox3.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(700, 430)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        '
        'Button129
        '
        Me.Button129.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button129.Location = New System.Drawing.Point(5, 5)
        Me.Button129.Name = "Button129"
        Me.Button129.Size = New System.Drawing.Size(80, 50)
        Me.Button129.TabIndex = 64
        Me.Button129.Text = "Button129"
        Me.Button129.UseVisualStyleBackColor = False
        '
        'Button130
        '
        Me.Button130.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button130.Location = New System.Drawing.Point(5, 55)
        Me.Button130.Name = "Button130"
        Me.Button130.Size = New System.Drawing.Size(80, 50)
        Me.Button130.TabIndex = 63
        Me.Button130.Text = "Button130"
        Me.Button130.UseVisualStyleBackColor = False
        '
        'Button131
        '
        Me.Button131.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button131.Location = New System.Drawing.Point(5, 105)
        Me.Button131.Name = "Button131"
        Me.Button131.Size = New System.Drawing.Size(80, 50)
        Me.Button131.TabIndex = 62
        Me.Button131.Text = "Button131"
        Me.Button131.UseVisualStyleBackColor = False
        '
        'Button132
        '
        Me.Button132.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button132.Location = New System.Drawing.Point(5, 155)
        Me.Button132.Name = "Button132"
        Me.Button132.Size = New System.Drawing.Size(80, 50)
        Me.Button132.TabIndex = 61
        Me.Button132.Text = "Button132"
        Me.Button132.UseVisualStyleBackColor = False
        '
        'Button133
        '
        Me.Button133.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button133.Location = New System.Drawing.Point(90, 5)
        Me.Button133.Name = "Button133"
        Me.Button133.Size = New System.Drawing.Size(80, 50)
        Me.Button133.TabIndex = 60
        Me.Button133.Text = "Button133"
        Me.Button133.UseVisualStyleBackColor = False
        '
        'Button134
        '
        Me.Button134.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button134.Location = New System.Drawing.Point(90, 55)
        Me.Button134.Name = "Button134"
        Me.Button134.Size = New System.Drawing.Size(80, 50)
        Me.Button134.TabIndex = 59
        Me.Button134.Text = "Button134"
        Me.Button134.UseVisualStyleBackColor = False
        '
        'Button135
        '
        Me.Button135.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button135.Location = New System.Drawing.Point(90, 105)
        Me.Button135.Name = "Button135"
        Me.Button135.Size = New System.Drawing.Size(80, 50)
        Me.Button135.TabIndex = 58
        Me.Button135.Text = "Button135"
        Me.Button135.UseVisualStyleBackColor = False
        '
        'Button136
        '
        Me.Button136.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button136.Location = New System.Drawing.Point(90, 155)
        Me.Button136.Name = "Button136"
        Me.Button136.Size = New System.Drawing.Size(80, 50)
        Me.Button136.TabIndex = 57
        Me.Button136.Text = "Button136"
        Me.Button136.UseVisualStyleBackColor = False
        '
        'Button137
        '
        Me.Button137.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button137.Location = New System.Drawing.Point(175, 5)
        Me.Button137.Name = "Button137"
        Me.Button137.Size = New System.Drawing.Size(80, 50)
        Me.Button137.TabIndex = 56
        Me.Button137.Text = "Button137"
        Me.Button137.UseVisualStyleBackColor = False
        '
        'Button138
        '
        Me.Button138.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button138.Location = New System.Drawing.Point(175, 55)
        Me.Button138.Name = "Button138"
        Me.Button138.Size = New System.Drawing.Size(80, 50)
        Me.Button138.TabIndex = 55
        Me.Button138.Text = "Button138"
        Me.Button138.UseVisualStyleBackColor = False
        '
        'Button139
        '
        Me.Button139.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button139.Location = New System.Drawing.Point(175, 105)
        Me.Button139.Name = "Button139"
        Me.Button139.Size = New System.Drawing.Size(80, 50)
        Me.Button139.TabIndex = 54
        Me.Button139.Text = "Button139"
        Me.Button139.UseVisualStyleBackColor = False
        '
        'Button140
        '
        Me.Button140.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button140.Location = New System.Drawing.Point(175, 155)
        Me.Button140.Name = "Button140"
        Me.Button140.Size = New System.Drawing.Size(80, 50)
        Me.Button140.TabIndex = 53
        Me.Button140.Text = "Button140"
        Me.Button140.UseVisualStyleBackColor = False
        '
        'Button141
        '
        Me.Button141.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button141.Location = New System.Drawing.Point(260, 5)
        Me.Button141.Name = "Button141"
        Me.Button141.Size = New System.Drawing.Size(80, 50)
        Me.Button141.TabIndex = 52
        Me.Button141.Text = "Button141"
        Me.Button141.UseVisualStyleBackColor = False
        '
        'Button142
        '
        Me.Button142.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button142.Location = New System.Drawing.Point(260, 55)
        Me.Button142.Name = "Button142"
        Me.Button142.Size = New System.Drawing.Size(80, 50)
        Me.Button142.TabIndex = 51
        Me.Button142.Text = "Button142"
        Me.Button142.UseVisualStyleBackColor = False
        '
        'Button143
        '
        Me.Button143.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button143.Location = New System.Drawing.Point(260, 105)
        Me.Button143.Name = "Button143"
        Me.Button143.Size = New System.Drawing.Size(80, 50)
        Me.Button143.TabIndex = 50
        Me.Button143.Text = "Button143"
        Me.Button143.UseVisualStyleBackColor = False
        '
        'Button144
        '
        Me.Button144.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button144.Location = New System.Drawing.Point(260, 155)
        Me.Button144.Name = "Button144"
        Me.Button144.Size = New System.Drawing.Size(80, 50)
        Me.Button144.TabIndex = 49
        Me.Button144.Text = "Button144"
        Me.Button144.UseVisualStyleBackColor = False
        '
        'Button145
        '
        Me.Button145.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button145.Location = New System.Drawing.Point(360, 5)
        Me.Button145.Name = "Button145"
        Me.Button145.Size = New System.Drawing.Size(80, 50)
        Me.Button145.TabIndex = 48
        Me.Button145.Text = "Button145"
        Me.Button145.UseVisualStyleBackColor = False
        '
        'Button146
        '
        Me.Button146.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button146.Location = New System.Drawing.Point(360, 55)
        Me.Button146.Name = "Button146"
        Me.Button146.Size = New System.Drawing.Size(80, 50)
        Me.Button146.TabIndex = 47
        Me.Button146.Text = "Button146"
        Me.Button146.UseVisualStyleBackColor = False
        '
        'Button147
        '
        Me.Button147.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button147.Location = New System.Drawing.Point(360, 105)
        Me.Button147.Name = "Button147"
        Me.Button147.Size = New System.Drawing.Size(80, 50)
        Me.Button147.TabIndex = 46
        Me.Button147.Text = "Button147"
        Me.Button147.UseVisualStyleBackColor = False
        '
        'Button148
        '
        Me.Button148.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button148.Location = New System.Drawing.Point(360, 155)
        Me.Button148.Name = "Button148"
        Me.Button148.Size = New System.Drawing.Size(80, 50)
        Me.Button148.TabIndex = 45
        Me.Button148.Text = "Button148"
        Me.Button148.UseVisualStyleBackColor = False
        '
        'Button149
        '
        Me.Button149.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button149.Location = New System.Drawing.Point(445, 5)
        Me.Button149.Name = "Button149"
        Me.Button149.Size = New System.Drawing.Size(80, 50)
        Me.Button149.TabIndex = 44
        Me.Button149.Text = "Button149"
        Me.Button149.UseVisualStyleBackColor = False
        '
        'Button150
        '
        Me.Button150.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button150.Location = New System.Drawing.Point(445, 55)
        Me.Button150.Name = "Button150"
        Me.Button150.Size = New System.Drawing.Size(80, 50)
        Me.Button150.TabIndex = 43
        Me.Button150.Text = "Button150"
        Me.Button150.UseVisualStyleBackColor = False
        '
        'Button151
        '
        Me.Button151.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button151.Location = New System.Drawing.Point(445, 105)
        Me.Button151.Name = "Button151"
        Me.Button151.Size = New System.Drawing.Size(80, 50)
        Me.Button151.TabIndex = 42
        Me.Button151.Text = "Button151"
        Me.Button151.UseVisualStyleBackColor = False
        '
        'Button152
        '
        Me.Button152.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button152.Location = New System.Drawing.Point(445, 155)
        Me.Button152.Name = "Button152"
        Me.Button152.Size = New System.Drawing.Size(80, 50)
        Me.Button152.TabIndex = 41
        Me.Button152.Text = "Button152"
        Me.Button152.UseVisualStyleBackColor = False
        '
        'Button153
        '
        Me.Button153.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button153.Location = New System.Drawing.Point(530, 5)
        Me.Button153.Name = "Button153"
        Me.Button153.Size = New System.Drawing.Size(80, 50)
        Me.Button153.TabIndex = 40
        Me.Button153.Text = "Button153"
        Me.Button153.UseVisualStyleBackColor = False
        '
        'Button154
        '
        Me.Button154.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button154.Location = New System.Drawing.Point(530, 55)
        Me.Button154.Name = "Button154"
        Me.Button154.Size = New System.Drawing.Size(80, 50)
        Me.Button154.TabIndex = 39
        Me.Button154.Text = "Button154"
        Me.Button154.UseVisualStyleBackColor = False
        '
        'Button155
        '
        Me.Button155.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button155.Location = New System.Drawing.Point(530, 105)
        Me.Button155.Name = "Button155"
        Me.Button155.Size = New System.Drawing.Size(80, 50)
        Me.Button155.TabIndex = 38
        Me.Button155.Text = "Button155"
        Me.Button155.UseVisualStyleBackColor = False
        '
        'Button156
        '
        Me.Button156.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button156.Location = New System.Drawing.Point(530, 155)
        Me.Button156.Name = "Button156"
        Me.Button156.Size = New System.Drawing.Size(80, 50)
        Me.Button156.TabIndex = 37
        Me.Button156.Text = "Button156"
        Me.Button156.UseVisualStyleBackColor = False
        '
        'Button157
        '
        Me.Button157.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button157.Location = New System.Drawing.Point(615, 5)
        Me.Button157.Name = "Button157"
        Me.Button157.Size = New System.Drawing.Size(80, 50)
        Me.Button157.TabIndex = 36
        Me.Button157.Text = "Button157"
        Me.Button157.UseVisualStyleBackColor = False
        '
        'Button158
        '
        Me.Button158.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button158.Location = New System.Drawing.Point(615, 55)
        Me.Button158.Name = "Button158"
        Me.Button158.Size = New System.Drawing.Size(80, 50)
        Me.Button158.TabIndex = 35
        Me.Button158.Text = "Button158"
        Me.Button158.UseVisualStyleBackColor = False
        '
        'Button159
        '
        Me.Button159.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button159.Location = New System.Drawing.Point(615, 105)
        Me.Button159.Name = "Button159"
        Me.Button159.Size = New System.Drawing.Size(80, 50)
        Me.Button159.TabIndex = 34
        Me.Button159.Text = "Button159"
        Me.Button159.UseVisualStyleBackColor = False
        '
        'Button160
        '
        Me.Button160.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button160.Location = New System.Drawing.Point(615, 155)
        Me.Button160.Name = "Button160"
        Me.Button160.Size = New System.Drawing.Size(80, 50)
        Me.Button160.TabIndex = 33
        Me.Button160.Text = "Button160"
        Me.Button160.UseVisualStyleBackColor = False
        '
        'Button161
        '
        Me.Button161.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button161.Location = New System.Drawing.Point(5, 225)
        Me.Button161.Name = "Button161"
        Me.Button161.Size = New System.Drawing.Size(80, 50)
        Me.Button161.TabIndex = 32
        Me.Button161.Text = "Button161"
        Me.Button161.UseVisualStyleBackColor = False
        '
        'Button162
        '
        Me.Button162.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button162.Location = New System.Drawing.Point(5, 275)
        Me.Button162.Name = "Button162"
        Me.Button162.Size = New System.Drawing.Size(80, 50)
        Me.Button162.TabIndex = 31
        Me.Button162.Text = "Button162"
        Me.Button162.UseVisualStyleBackColor = False
        '
        'Button163
        '
        Me.Button163.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button163.Location = New System.Drawing.Point(5, 325)
        Me.Button163.Name = "Button163"
        Me.Button163.Size = New System.Drawing.Size(80, 50)
        Me.Button163.TabIndex = 30
        Me.Button163.Text = "Button163"
        Me.Button163.UseVisualStyleBackColor = False
        '
        'Button164
        '
        Me.Button164.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button164.Location = New System.Drawing.Point(5, 375)
        Me.Button164.Name = "Button164"
        Me.Button164.Size = New System.Drawing.Size(80, 50)
        Me.Button164.TabIndex = 29
        Me.Button164.Text = "Button164"
        Me.Button164.UseVisualStyleBackColor = False
        '
        'Button165
        '
        Me.Button165.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button165.Location = New System.Drawing.Point(90, 225)
        Me.Button165.Name = "Button165"
        Me.Button165.Size = New System.Drawing.Size(80, 50)
        Me.Button165.TabIndex = 28
        Me.Button165.Text = "Button165"
        Me.Button165.UseVisualStyleBackColor = False
        '
        'Button166
        '
        Me.Button166.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button166.Location = New System.Drawing.Point(90, 275)
        Me.Button166.Name = "Button166"
        Me.Button166.Size = New System.Drawing.Size(80, 50)
        Me.Button166.TabIndex = 27
        Me.Button166.Text = "Button166"
        Me.Button166.UseVisualStyleBackColor = False
        '
        'Button167
        '
        Me.Button167.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button167.Location = New System.Drawing.Point(90, 325)
        Me.Button167.Name = "Button167"
        Me.Button167.Size = New System.Drawing.Size(80, 50)
        Me.Button167.TabIndex = 26
        Me.Button167.Text = "Button167"
        Me.Button167.UseVisualStyleBackColor = False
        '
        'Button168
        '
        Me.Button168.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button168.Location = New System.Drawing.Point(90, 375)
        Me.Button168.Name = "Button168"
        Me.Button168.Size = New System.Drawing.Size(80, 50)
        Me.Button168.TabIndex = 25
        Me.Button168.Text = "Button168"
        Me.Button168.UseVisualStyleBackColor = False
        '
        'Button169
        '
        Me.Button169.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button169.Location = New System.Drawing.Point(175, 225)
        Me.Button169.Name = "Button169"
        Me.Button169.Size = New System.Drawing.Size(80, 50)
        Me.Button169.TabIndex = 24
        Me.Button169.Text = "Button169"
        Me.Button169.UseVisualStyleBackColor = False
        '
        'Button170
        '
        Me.Button170.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button170.Location = New System.Drawing.Point(175, 275)
        Me.Button170.Name = "Button170"
        Me.Button170.Size = New System.Drawing.Size(80, 50)
        Me.Button170.TabIndex = 23
        Me.Button170.Text = "Button170"
        Me.Button170.UseVisualStyleBackColor = False
        '
        'Button171
        '
        Me.Button171.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button171.Location = New System.Drawing.Point(175, 325)
        Me.Button171.Name = "Button171"
        Me.Button171.Size = New System.Drawing.Size(80, 50)
        Me.Button171.TabIndex = 22
        Me.Button171.Text = "Button171"
        Me.Button171.UseVisualStyleBackColor = False
        '
        'Button172
        '
        Me.Button172.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button172.Location = New System.Drawing.Point(175, 375)
        Me.Button172.Name = "Button172"
        Me.Button172.Size = New System.Drawing.Size(80, 50)
        Me.Button172.TabIndex = 21
        Me.Button172.Text = "Button172"
        Me.Button172.UseVisualStyleBackColor = False
        '
        'Button173
        '
        Me.Button173.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button173.Location = New System.Drawing.Point(260, 225)
        Me.Button173.Name = "Button173"
        Me.Button173.Size = New System.Drawing.Size(80, 50)
        Me.Button173.TabIndex = 20
        Me.Button173.Text = "Button173"
        Me.Button173.UseVisualStyleBackColor = False
        '
        'Button174
        '
        Me.Button174.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button174.Location = New System.Drawing.Point(260, 275)
        Me.Button174.Name = "Button174"
        Me.Button174.Size = New System.Drawing.Size(80, 50)
        Me.Button174.TabIndex = 19
        Me.Button174.Text = "Button174"
        Me.Button174.UseVisualStyleBackColor = False
        '
        'Button175
        '
        Me.Button175.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button175.Location = New System.Drawing.Point(260, 325)
        Me.Button175.Name = "Button175"
        Me.Button175.Size = New System.Drawing.Size(80, 50)
        Me.Button175.TabIndex = 18
        Me.Button175.Text = "Button175"
        Me.Button175.UseVisualStyleBackColor = False
        '
        'Button176
        '
        Me.Button176.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button176.Location = New System.Drawing.Point(260, 375)
        Me.Button176.Name = "Button176"
        Me.Button176.Size = New System.Drawing.Size(80, 50)
        Me.Button176.TabIndex = 17
        Me.Button176.Text = "Button176"
        Me.Button176.UseVisualStyleBackColor = False
        '
        'Button177
        '
        Me.Button177.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button177.Location = New System.Drawing.Point(360, 225)
        Me.Button177.Name = "Button177"
        Me.Button177.Size = New System.Drawing.Size(80, 50)
        Me.Button177.TabIndex = 16
        Me.Button177.Text = "Button177"
        Me.Button177.UseVisualStyleBackColor = False
        '
        'Button178
        '
        Me.Button178.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button178.Location = New System.Drawing.Point(360, 275)
        Me.Button178.Name = "Button178"
        Me.Button178.Size = New System.Drawing.Size(80, 50)
        Me.Button178.TabIndex = 15
        Me.Button178.Text = "Button178"
        Me.Button178.UseVisualStyleBackColor = False
        '
        'Button179
        '
        Me.Button179.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button179.Location = New System.Drawing.Point(360, 325)
        Me.Button179.Name = "Button179"
        Me.Button179.Size = New System.Drawing.Size(80, 50)
        Me.Button179.TabIndex = 14
        Me.Button179.Text = "Button179"
        Me.Button179.UseVisualStyleBackColor = False
        '
        'Button180
        '
        Me.Button180.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button180.Location = New System.Drawing.Point(360, 375)
        Me.Button180.Name = "Button180"
        Me.Button180.Size = New System.Drawing.Size(80, 50)
        Me.Button180.TabIndex = 13
        Me.Button180.Text = "Button180"
        Me.Button180.UseVisualStyleBackColor = False
        '
        'Button181
        '
        Me.Button181.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button181.Location = New System.Drawing.Point(445, 225)
        Me.Button181.Name = "Button181"
        Me.Button181.Size = New System.Drawing.Size(80, 50)
        Me.Button181.TabIndex = 12
        Me.Button181.Text = "Button181"
        Me.Button181.UseVisualStyleBackColor = False
        '
        'Button182
        '
        Me.Button182.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button182.Location = New System.Drawing.Point(445, 275)
        Me.Button182.Name = "Button182"
        Me.Button182.Size = New System.Drawing.Size(80, 50)
        Me.Button182.TabIndex = 11
        Me.Button182.Text = "Button182"
        Me.Button182.UseVisualStyleBackColor = False
        '
        'Button183
        '
        Me.Button183.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button183.Location = New System.Drawing.Point(446, 325)
        Me.Button183.Name = "Button183"
        Me.Button183.Size = New System.Drawing.Size(80, 50)
        Me.Button183.TabIndex = 10
        Me.Button183.Text = "Button183"
        Me.Button183.UseVisualStyleBackColor = False
        '
        'Button184
        '
        Me.Button184.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button184.Location = New System.Drawing.Point(445, 375)
        Me.Button184.Name = "Button184"
        Me.Button184.Size = New System.Drawing.Size(80, 50)
        Me.Button184.TabIndex = 9
        Me.Button184.Text = "Button184"
        Me.Button184.UseVisualStyleBackColor = False
        '
        'Button185
        '
        Me.Button185.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button185.Location = New System.Drawing.Point(530, 225)
        Me.Button185.Name = "Button185"
        Me.Button185.Size = New System.Drawing.Size(80, 50)
        Me.Button185.TabIndex = 8
        Me.Button185.Text = "Button185"
        Me.Button185.UseVisualStyleBackColor = False
        '
        'Button186
        '
        Me.Button186.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button186.Location = New System.Drawing.Point(530, 275)
        Me.Button186.Name = "Button186"
        Me.Button186.Size = New System.Drawing.Size(80, 50)
        Me.Button186.TabIndex = 7
        Me.Button186.Text = "Button186"
        Me.Button186.UseVisualStyleBackColor = False
        '
        'Button187
        '
        Me.Button187.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button187.Location = New System.Drawing.Point(530, 325)
        Me.Button187.Name = "Button187"
        Me.Button187.Size = New System.Drawing.Size(80, 50)
        Me.Button187.TabIndex = 6
        Me.Button187.Text = "Button187"
        Me.Button187.UseVisualStyleBackColor = False
        '
        'Button188
        '
        Me.Button188.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button188.Location = New System.Drawing.Point(530, 375)
        Me.Button188.Name = "Button188"
        Me.Button188.Size = New System.Drawing.Size(80, 50)
        Me.Button188.TabIndex = 5
        Me.Button188.Text = "Button188"
        Me.Button188.UseVisualStyleBackColor = False
        '
        'Button189
        '
        Me.Button189.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button189.Location = New System.Drawing.Point(615, 225)
        Me.Button189.Name = "Button189"
        Me.Button189.Size = New System.Drawing.Size(80, 50)
        Me.Button189.TabIndex = 4
        Me.Button189.Text = "Button189"
        Me.Button189.UseVisualStyleBackColor = False
        '
        'Button190
        '
        Me.Button190.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button190.Location = New System.Drawing.Point(615, 275)
        Me.Button190.Name = "Button190"
        Me.Button190.Size = New System.Drawing.Size(80, 50)
        Me.Button190.TabIndex = 3
        Me.Button190.Text = "Button190"
        Me.Button190.UseVisualStyleBackColor = False
        '
        'Button191
        '
        Me.Button191.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button191.Location = New System.Drawing.Point(615, 325)
        Me.Button191.Name = "Button191"
        Me.Button191.Size = New System.Drawing.Size(80, 50)
        Me.Button191.TabIndex = 2
        Me.Button191.Text = "Button191"
        Me.Button191.UseVisualStyleBackColor = False
        '
        'Button192
        '
        Me.Button192.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button192.Location = New System.Drawing.Point(615, 375)
        Me.Button192.Name = "Button192"
        Me.Button192.Size = New System.Drawing.Size(80, 50)
        Me.Button192.TabIndex = 0
        Me.Button192.Text = "Button192"
        Me.Button192.UseVisualStyleBackColor = False
        '
        'TabPage_Coil_193_256
        '
        Me.TabPage_Coil_193_256.Controls.Add(Me.GroupBox4)
        Me.TabPage_Coil_193_256.Location = New System.Drawing.Point(4, 29)
        Me.TabPage_Coil_193_256.Name = "TabPage_Coil_193_256"
        Me.TabPage_Coil_193_256.Size = New System.Drawing.Size(776, 448)
        Me.TabPage_Coil_193_256.TabIndex = 12
        Me.TabPage_Coil_193_256.Text = "193 ~ 256"
        Me.TabPage_Coil_193_256.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Button193)
        Me.GroupBox4.Controls.Add(Me.Button194)
        Me.GroupBox4.Controls.Add(Me.Button195)
        Me.GroupBox4.Controls.Add(Me.Button196)
        Me.GroupBox4.Controls.Add(Me.Button197)
        Me.GroupBox4.Controls.Add(Me.Button198)
        Me.GroupBox4.Controls.Add(Me.Button199)
        Me.GroupBox4.Controls.Add(Me.Button200)
        Me.GroupBox4.Controls.Add(Me.Button201)
        Me.GroupBox4.Controls.Add(Me.Button202)
        Me.GroupBox4.Controls.Add(Me.Button203)
        Me.GroupBox4.Controls.Add(Me.Button204)
        Me.GroupBox4.Controls.Add(Me.Button205)
        Me.GroupBox4.Controls.Add(Me.Button206)
        Me.GroupBox4.Controls.Add(Me.Button207)
        Me.GroupBox4.Controls.Add(Me.Button208)
        Me.GroupBox4.Controls.Add(Me.Button209)
        Me.GroupBox4.Controls.Add(Me.Button210)
        Me.GroupBox4.Controls.Add(Me.Button211)
        Me.GroupBox4.Controls.Add(Me.Button212)
        Me.GroupBox4.Controls.Add(Me.Button213)
        Me.GroupBox4.Controls.Add(Me.Button214)
        Me.GroupBox4.Controls.Add(Me.Button215)
        Me.GroupBox4.Controls.Add(Me.Button216)
        Me.GroupBox4.Controls.Add(Me.Button217)
        Me.GroupBox4.Controls.Add(Me.Button218)
        Me.GroupBox4.Controls.Add(Me.Button219)
        Me.GroupBox4.Controls.Add(Me.Button220)
        Me.GroupBox4.Controls.Add(Me.Button221)
        Me.GroupBox4.Controls.Add(Me.Button222)
        Me.GroupBox4.Controls.Add(Me.Button223)
        Me.GroupBox4.Controls.Add(Me.Button224)
        Me.GroupBox4.Controls.Add(Me.Button225)
        Me.GroupBox4.Controls.Add(Me.Button226)
        Me.GroupBox4.Controls.Add(Me.Button227)
        Me.GroupBox4.Controls.Add(Me.Button228)
        Me.GroupBox4.Controls.Add(Me.Button229)
        Me.GroupBox4.Controls.Add(Me.Button230)
        Me.GroupBox4.Controls.Add(Me.Button231)
        Me.GroupBox4.Controls.Add(Me.Button232)
        Me.GroupBox4.Controls.Add(Me.Button233)
        Me.GroupBox4.Controls.Add(Me.Button234)
        Me.GroupBox4.Controls.Add(Me.Button235)
        Me.GroupBox4.Controls.Add(Me.Button236)
        Me.GroupBox4.Controls.Add(Me.Button237)
        Me.GroupBox4.Controls.Add(Me.Button238)
        Me.GroupBox4.Controls.Add(Me.Button239)
        Me.GroupBox4.Controls.Add(Me.Button240)
        Me.GroupBox4.Controls.Add(Me.Button241)
        Me.GroupBox4.Controls.Add(Me.Button242)
        Me.GroupBox4.Controls.Add(Me.Button243)
        Me.GroupBox4.Controls.Add(Me.Button244)
        Me.GroupBox4.Controls.Add(Me.Button245)
        Me.GroupBox4.Controls.Add(Me.Button246)
        Me.GroupBox4.Controls.Add(Me.Button247)
        Me.GroupBox4.Controls.Add(Me.Button248)
        Me.GroupBox4.Controls.Add(Me.Button249)
        Me.GroupBox4.Controls.Add(Me.Button250)
        Me.GroupBox4.Controls.Add(Me.Button251)
        Me.GroupBox4.Controls.Add(Me.Button252)
        Me.GroupBox4.Controls.Add(Me.Button253)
        Me.GroupBox4.Controls.Add(Me.Button254)
        Me.GroupBox4.Controls.Add(Me.Button255)
        Me.GroupBox4.Controls.Add(Me.Button256)
        Me.GroupBox4.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(700, 430)
        Me.GroupBox4.TabIndex = 3
        Me.GroupBox4.TabStop = False
        '
        'Button193
        '
        Me.Button193.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button193.Location = New System.Drawing.Point(5, 5)
        Me.Button193.Name = "Button193"
        Me.Button193.Size = New System.Drawing.Size(80, 50)
        Me.Button193.TabIndex = 64
        Me.Button193.Text = "Button193"
        Me.Button193.UseVisualStyleBackColor = False
        '
        'Button194
        '
        Me.Button194.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button194.Location = New System.Drawing.Point(5, 55)
        Me.Button194.Name = "Button194"
        Me.Button194.Size = New System.Drawing.Size(80, 50)
        Me.Button194.TabIndex = 63
        Me.Button194.Text = "Button194"
        Me.Button194.UseVisualStyleBackColor = False
        '
        'Button195
        '
        Me.Button195.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button195.Location = New System.Drawing.Point(5, 105)
        Me.Button195.Name = "Button195"
        Me.Button195.Size = New System.Drawing.Size(80, 50)
        Me.Button195.TabIndex = 62
        Me.Button195.Text = "Button195"
        Me.Button195.UseVisualStyleBackColor = False
        '
        'Button196
        '
        Me.Button196.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button196.Location = New System.Drawing.Point(5, 155)
        Me.Button196.Name = "Button196"
        Me.Button196.Size = New System.Drawing.Size(80, 50)
        Me.Button196.TabIndex = 61
        Me.Button196.Text = "Button196"
        Me.Button196.UseVisualStyleBackColor = False
        '
        'Button197
        '
        Me.Button197.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button197.Location = New System.Drawing.Point(90, 5)
        Me.Button197.Name = "Button197"
        Me.Button197.Size = New System.Drawing.Size(80, 50)
        Me.Button197.TabIndex = 60
        Me.Button197.Text = "Button197"
        Me.Button197.UseVisualStyleBackColor = False
        '
        'Button198
        '
        Me.Button198.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button198.Location = New System.Drawing.Point(90, 55)
        Me.Button198.Name = "Button198"
        Me.Button198.Size = New System.Drawing.Size(80, 50)
        Me.Button198.TabIndex = 59
        Me.Button198.Text = "Button198"
        Me.Button198.UseVisualStyleBackColor = False
        '
        'Button199
        '
        Me.Button199.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button199.Location = New System.Drawing.Point(90, 105)
        Me.Button199.Name = "Button199"
        Me.Button199.Size = New System.Drawing.Size(80, 50)
        Me.Button199.TabIndex = 58
        Me.Button199.Text = "Button199"
        Me.Button199.UseVisualStyleBackColor = False
        '
        'Button200
        '
        Me.Button200.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button200.Location = New System.Drawing.Point(90, 155)
        Me.Button200.Name = "Button200"
        Me.Button200.Size = New System.Drawing.Size(80, 50)
        Me.Button200.TabIndex = 57
        Me.Button200.Text = "Button200"
        Me.Button200.UseVisualStyleBackColor = False
        '
        'Button201
        '
        Me.Button201.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button201.Location = New System.Drawing.Point(175, 5)
        Me.Button201.Name = "Button201"
        Me.Button201.Size = New System.Drawing.Size(80, 50)
        Me.Button201.TabIndex = 56
        Me.Button201.Text = "Button201"
        Me.Button201.UseVisualStyleBackColor = False
        '
        'Button202
        '
        Me.Button202.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button202.Location = New System.Drawing.Point(175, 55)
        Me.Button202.Name = "Button202"
        Me.Button202.Size = New System.Drawing.Size(80, 50)
        Me.Button202.TabIndex = 55
        Me.Button202.Text = "Button202"
        Me.Button202.UseVisualStyleBackColor = False
        '
        'Button203
        '
        Me.Button203.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button203.Location = New System.Drawing.Point(175, 105)
        Me.Button203.Name = "Button203"
        Me.Button203.Size = New System.Drawing.Size(80, 50)
        Me.Button203.TabIndex = 54
        Me.Button203.Text = "Button203"
        Me.Button203.UseVisualStyleBackColor = False
        '
        'Button204
        '
        Me.Button204.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button204.Location = New System.Drawing.Point(175, 155)
        Me.Button204.Name = "Button204"
        Me.Button204.Size = New System.Drawing.Size(80, 50)
        Me.Button204.TabIndex = 53
        Me.Button204.Text = "Button204"
        Me.Button204.UseVisualStyleBackColor = False
        '
        'Button205
        '
        Me.Button205.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button205.Location = New System.Drawing.Point(260, 5)
        Me.Button205.Name = "Button205"
        Me.Button205.Size = New System.Drawing.Size(80, 50)
        Me.Button205.TabIndex = 52
        Me.Button205.Text = "Button205"
        Me.Button205.UseVisualStyleBackColor = False
        '
        'Button206
        '
        Me.Button206.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button206.Location = New System.Drawing.Point(260, 55)
        Me.Button206.Name = "Button206"
        Me.Button206.Size = New System.Drawing.Size(80, 50)
        Me.Button206.TabIndex = 51
        Me.Button206.Text = "Button206"
        Me.Button206.UseVisualStyleBackColor = False
        '
        'Button207
        '
        Me.Button207.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button207.Location = New System.Drawing.Point(260, 105)
        Me.Button207.Name = "Button207"
        Me.Button207.Size = New System.Drawing.Size(80, 50)
        Me.Button207.TabIndex = 50
        Me.Button207.Text = "Button207"
        Me.Button207.UseVisualStyleBackColor = False
        '
        'Button208
        '
        Me.Button208.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button208.Location = New System.Drawing.Point(260, 155)
        Me.Button208.Name = "Button208"
        Me.Button208.Size = New System.Drawing.Size(80, 50)
        Me.Button208.TabIndex = 49
        Me.Button208.Text = "Button208"
        Me.Button208.UseVisualStyleBackColor = False
        '
        'Button209
        '
        Me.Button209.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button209.Location = New System.Drawing.Point(360, 5)
        Me.Button209.Name = "Button209"
        Me.Button209.Size = New System.Drawing.Size(80, 50)
        Me.Button209.TabIndex = 48
        Me.Button209.Text = "Button209"
        Me.Button209.UseVisualStyleBackColor = False
        '
        'Button210
        '
        Me.Button210.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button210.Location = New System.Drawing.Point(360, 55)
        Me.Button210.Name = "Button210"
        Me.Button210.Size = New System.Drawing.Size(80, 50)
        Me.Button210.TabIndex = 47
        Me.Button210.Text = "Button210"
        Me.Button210.UseVisualStyleBackColor = False
        '
        'Button211
        '
        Me.Button211.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button211.Location = New System.Drawing.Point(360, 105)
        Me.Button211.Name = "Button211"
        Me.Button211.Size = New System.Drawing.Size(80, 50)
        Me.Button211.TabIndex = 46
        Me.Button211.Text = "Button211"
        Me.Button211.UseVisualStyleBackColor = False
        '
        'Button212
        '
        Me.Button212.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button212.Location = New System.Drawing.Point(360, 155)
        Me.Button212.Name = "Button212"
        Me.Button212.Size = New System.Drawing.Size(80, 50)
        Me.Button212.TabIndex = 45
        Me.Button212.Text = "Button212"
        Me.Button212.UseVisualStyleBackColor = False
        '
        'Button213
        '
        Me.Button213.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button213.Location = New System.Drawing.Point(445, 5)
        Me.Button213.Name = "Button213"
        Me.Button213.Size = New System.Drawing.Size(80, 50)
        Me.Button213.TabIndex = 44
        Me.Button213.Text = "Button213"
        Me.Button213.UseVisualStyleBackColor = False
        '
        'Button214
        '
        Me.Button214.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button214.Location = New System.Drawing.Point(445, 55)
        Me.Button214.Name = "Button214"
        Me.Button214.Size = New System.Drawing.Size(80, 50)
        Me.Button214.TabIndex = 43
        Me.Button214.Text = "Button214"
        Me.Button214.UseVisualStyleBackColor = False
        '
        'Button215
        '
        Me.Button215.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button215.Location = New System.Drawing.Point(445, 105)
        Me.Button215.Name = "Button215"
        Me.Button215.Size = New System.Drawing.Size(80, 50)
        Me.Button215.TabIndex = 42
        Me.Button215.Text = "Button215"
        Me.Button215.UseVisualStyleBackColor = False
        '
        'Button216
        '
        Me.Button216.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button216.Location = New System.Drawing.Point(445, 155)
        Me.Button216.Name = "Button216"
        Me.Button216.Size = New System.Drawing.Size(80, 50)
        Me.Button216.TabIndex = 41
        Me.Button216.Text = "Button216"
        Me.Button216.UseVisualStyleBackColor = False
        '
        'Button217
        '
        Me.Button217.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button217.Location = New System.Drawing.Point(530, 5)
        Me.Button217.Name = "Button217"
        Me.Button217.Size = New System.Drawing.Size(80, 50)
        Me.Button217.TabIndex = 40
        Me.Button217.Text = "Button217"
        Me.Button217.UseVisualStyleBackColor = False
        '
        'Button218
        '
        Me.Button218.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button218.Location = New System.Drawing.Point(530, 55)
        Me.Button218.Name = "Button218"
        Me.Button218.Size = New System.Drawing.Size(80, 50)
        Me.Button218.TabIndex = 39
        Me.Button218.Text = "Button218"
        Me.Button218.UseVisualStyleBackColor = False
        '
        'Button219
        '
        Me.Button219.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button219.Location = New System.Drawing.Point(530, 105)
        Me.Button219.Name = "Button219"
        Me.Button219.Size = New System.Drawing.Size(80, 50)
        Me.Button219.TabIndex = 38
        Me.Button219.Text = "Button219"
        Me.Button219.UseVisualStyleBackColor = False
        '
        'Button220
        '
        Me.Button220.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button220.Location = New System.Drawing.Point(530, 155)
        Me.Button220.Name = "Button220"
        Me.Button220.Size = New System.Drawing.Size(80, 50)
        Me.Button220.TabIndex = 37
        Me.Button220.Text = "Button220"
        Me.Button220.UseVisualStyleBackColor = False
        '
        'Button221
        '
        Me.Button221.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button221.Location = New System.Drawing.Point(615, 5)
        Me.Button221.Name = "Button221"
        Me.Button221.Size = New System.Drawing.Size(80, 50)
        Me.Button221.TabIndex = 36
        Me.Button221.Text = "Button221"
        Me.Button221.UseVisualStyleBackColor = False
        '
        'Button222
        '
        Me.Button222.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button222.Location = New System.Drawing.Point(615, 55)
        Me.Button222.Name = "Button222"
        Me.Button222.Size = New System.Drawing.Size(80, 50)
        Me.Button222.TabIndex = 35
        Me.Button222.Text = "Button222"
        Me.Button222.UseVisualStyleBackColor = False
        '
        'Button223
        '
        Me.Button223.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button223.Location = New System.Drawing.Point(615, 105)
        Me.Button223.Name = "Button223"
        Me.Button223.Size = New System.Drawing.Size(80, 50)
        Me.Button223.TabIndex = 34
        Me.Button223.Text = "Button223"
        Me.Button223.UseVisualStyleBackColor = False
        '
        'Button224
        '
        Me.Button224.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button224.Location = New System.Drawing.Point(615, 155)
        Me.Button224.Name = "Button224"
        Me.Button224.Size = New System.Drawing.Size(80, 50)
        Me.Button224.TabIndex = 33
        Me.Button224.Text = "Button224"
        Me.Button224.UseVisualStyleBackColor = False
        '
        'Button225
        '
        Me.Button225.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button225.Location = New System.Drawing.Point(5, 225)
        Me.Button225.Name = "Button225"
        Me.Button225.Size = New System.Drawing.Size(80, 50)
        Me.Button225.TabIndex = 32
        Me.Button225.Text = "Button225"
        Me.Button225.UseVisualStyleBackColor = False
        '
        'Button226
        '
        Me.Button226.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button226.Location = New System.Drawing.Point(5, 275)
        Me.Button226.Name = "Button226"
        Me.Button226.Size = New System.Drawing.Size(80, 50)
        Me.Button226.TabIndex = 31
        Me.Button226.Text = "Button226"
        Me.Button226.UseVisualStyleBackColor = False
        '
        'Button227
        '
        Me.Button227.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button227.Location = New System.Drawing.Point(5, 325)
        Me.Button227.Name = "Button227"
        Me.Button227.Size = New System.Drawing.Size(80, 50)
        Me.Button227.TabIndex = 30
        Me.Button227.Text = "Button227"
        Me.Button227.UseVisualStyleBackColor = False
        '
        'Button228
        '
        Me.Button228.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button228.Location = New System.Drawing.Point(5, 375)
        Me.Button228.Name = "Button228"
        Me.Button228.Size = New System.Drawing.Size(80, 50)
        Me.Button228.TabIndex = 29
        Me.Button228.Text = "Button228"
        Me.Button228.UseVisualStyleBackColor = False
        '
        'Button229
        '
        Me.Button229.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button229.Location = New System.Drawing.Point(90, 225)
        Me.Button229.Name = "Button229"
        Me.Button229.Size = New System.Drawing.Size(80, 50)
        Me.Button229.TabIndex = 28
        Me.Button229.Text = "Button229"
        Me.Button229.UseVisualStyleBackColor = False
        '
        'Button230
        '
        Me.Button230.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button230.Location = New System.Drawing.Point(90, 275)
        Me.Button230.Name = "Button230"
        Me.Button230.Size = New System.Drawing.Size(80, 50)
        Me.Button230.TabIndex = 27
        Me.Button230.Text = "Button230"
        Me.Button230.UseVisualStyleBackColor = False
        '
        'Button231
        '
        Me.Button231.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button231.Location = New System.Drawing.Point(90, 325)
        Me.Button231.Name = "Button231"
        Me.Button231.Size = New System.Drawing.Size(80, 50)
        Me.Button231.TabIndex = 26
        Me.Button231.Text = "Button231"
        Me.Button231.UseVisualStyleBackColor = False
        '
        'Button232
        '
        Me.Button232.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button232.Location = New System.Drawing.Point(90, 375)
        Me.Button232.Name = "Button232"
        Me.Button232.Size = New System.Drawing.Size(80, 50)
        Me.Button232.TabIndex = 25
        Me.Button232.Text = "Button232"
        Me.Button232.UseVisualStyleBackColor = False
        '
        'Button233
        '
        Me.Button233.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button233.Location = New System.Drawing.Point(175, 225)
        Me.Button233.Name = "Button233"
        Me.Button233.Size = New System.Drawing.Size(80, 50)
        Me.Button233.TabIndex = 24
        Me.Button233.Text = "Button233"
        Me.Button233.UseVisualStyleBackColor = False
        '
        'Button234
        '
        Me.Button234.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button234.Location = New System.Drawing.Point(175, 275)
        Me.Button234.Name = "Button234"
        Me.Button234.Size = New System.Drawing.Size(80, 50)
        Me.Button234.TabIndex = 23
        Me.Button234.Text = "Button234"
        Me.Button234.UseVisualStyleBackColor = False
        '
        'Button235
        '
        Me.Button235.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button235.Location = New System.Drawing.Point(175, 325)
        Me.Button235.Name = "Button235"
        Me.Button235.Size = New System.Drawing.Size(80, 50)
        Me.Button235.TabIndex = 22
        Me.Button235.Text = "Button235"
        Me.Button235.UseVisualStyleBackColor = False
        '
        'Button236
        '
        Me.Button236.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button236.Location = New System.Drawing.Point(175, 375)
        Me.Button236.Name = "Button236"
        Me.Button236.Size = New System.Drawing.Size(80, 50)
        Me.Button236.TabIndex = 21
        Me.Button236.Text = "Button236"
        Me.Button236.UseVisualStyleBackColor = False
        '
        'Button237
        '
        Me.Button237.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button237.Location = New System.Drawing.Point(260, 225)
        Me.Button237.Name = "Button237"
        Me.Button237.Size = New System.Drawing.Size(80, 50)
        Me.Button237.TabIndex = 20
        Me.Button237.Text = "Button237"
        Me.Button237.UseVisualStyleBackColor = False
        '
        'Button238
        '
        Me.Button238.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button238.Location = New System.Drawing.Point(260, 275)
        Me.Button238.Name = "Button238"
        Me.Button238.Size = New System.Drawing.Size(80, 50)
        Me.Button238.TabIndex = 19
        Me.Button238.Text = "Button238"
        Me.Button238.UseVisualStyleBackColor = False
        '
        'Button239
        '
        Me.Button239.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button239.Location = New System.Drawing.Point(260, 325)
        Me.Button239.Name = "Button239"
        Me.Button239.Size = New System.Drawing.Size(80, 50)
        Me.Button239.TabIndex = 18
        Me.Button239.Text = "Button239"
        Me.Button239.UseVisualStyleBackColor = False
        '
        'Button240
        '
        Me.Button240.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button240.Location = New System.Drawing.Point(260, 375)
        Me.Button240.Name = "Button240"
        Me.Button240.Size = New System.Drawing.Size(80, 50)
        Me.Button240.TabIndex = 17
        Me.Button240.Text = "Button240"
        Me.Button240.UseVisualStyleBackColor = False
        '
        'Button241
        '
        Me.Button241.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button241.Location = New System.Drawing.Point(360, 225)
        Me.Button241.Name = "Button241"
        Me.Button241.Size = New System.Drawing.Size(80, 50)
        Me.Button241.TabIndex = 16
        Me.Button241.Text = "Button241"
        Me.Button241.UseVisualStyleBackColor = False
        '
        'Button242
        '
        Me.Button242.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button242.Location = New System.Drawing.Point(360, 275)
        Me.Button242.Name = "Button242"
        Me.Button242.Size = New System.Drawing.Size(80, 50)
        Me.Button242.TabIndex = 15
        Me.Button242.Text = "Button242"
        Me.Button242.UseVisualStyleBackColor = False
        '
        'Button243
        '
        Me.Button243.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button243.Location = New System.Drawing.Point(360, 325)
        Me.Button243.Name = "Button243"
        Me.Button243.Size = New System.Drawing.Size(80, 50)
        Me.Button243.TabIndex = 14
        Me.Button243.Text = "Button243"
        Me.Button243.UseVisualStyleBackColor = False
        '
        'Button244
        '
        Me.Button244.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button244.Location = New System.Drawing.Point(360, 375)
        Me.Button244.Name = "Button244"
        Me.Button244.Size = New System.Drawing.Size(80, 50)
        Me.Button244.TabIndex = 13
        Me.Button244.Text = "Button244"
        Me.Button244.UseVisualStyleBackColor = False
        '
        'Button245
        '
        Me.Button245.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button245.Location = New System.Drawing.Point(445, 225)
        Me.Button245.Name = "Button245"
        Me.Button245.Size = New System.Drawing.Size(80, 50)
        Me.Button245.TabIndex = 12
        Me.Button245.Text = "Button245"
        Me.Button245.UseVisualStyleBackColor = False
        '
        'Button246
        '
        Me.Button246.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button246.Location = New System.Drawing.Point(445, 275)
        Me.Button246.Name = "Button246"
        Me.Button246.Size = New System.Drawing.Size(80, 50)
        Me.Button246.TabIndex = 11
        Me.Button246.Text = "Button246"
        Me.Button246.UseVisualStyleBackColor = False
        '
        'Button247
        '
        Me.Button247.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button247.Location = New System.Drawing.Point(445, 325)
        Me.Button247.Name = "Button247"
        Me.Button247.Size = New System.Drawing.Size(80, 50)
        Me.Button247.TabIndex = 10
        Me.Button247.Text = "Button247"
        Me.Button247.UseVisualStyleBackColor = False
    End Sub
End Class
