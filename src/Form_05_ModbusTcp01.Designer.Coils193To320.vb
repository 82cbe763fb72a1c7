Partial Class Form_05_ModbusTcp01
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        '
        'Button163
        '
        Button163.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button163.Name = "Button163"
        Button163.Size = New System.Drawing.Size(78, 60)
        Button163.TabIndex = 30
        Button163.Text = "Button163"
        Button163.UseVisualStyleBackColor = False
        '
        'Button164
        '
        Button164.BackColor = System.Drawing.Color.MediumSeaGreen
        Button164.Location = New System.Drawing.Point(287, 350)
        Button164.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button164.Name = "Button164"
        Button164.Size = New System.Drawing.Size(78, 60)
        Button164.TabIndex = 29
        Button164.Text = "Button164"
        Button164.UseVisualStyleBackColor = False
        '
        'Button165
        '
        Button165.BackColor = System.Drawing.Color.MediumSeaGreen
        Button165.Location = New System.Drawing.Point(39, 416)
        Button165.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button165.Name = "Button165"
        Button165.Size = New System.Drawing.Size(78, 60)
        Button165.TabIndex = 28
        Button165.Text = "Button165"
        Button165.UseVisualStyleBackColor = False
        '
        'Button166
        '
        Button166.BackColor = System.Drawing.Color.MediumSeaGreen
        Button166.Location = New System.Drawing.Point(121, 416)
        Button166.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button166.Name = "Button166"
        Button166.Size = New System.Drawing.Size(78, 60)
        Button166.TabIndex = 27
        Button166.Text = "Button166"
        Button166.UseVisualStyleBackColor = False
        '
        'Button167
        '
        Button167.BackColor = System.Drawing.Color.MediumSeaGreen
        Button167.Location = New System.Drawing.Point(204, 416)
        Button167.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button167.Name = "Button167"
        Button167.Size = New System.Drawing.Size(78, 60)
        Button167.TabIndex = 26
        Button167.Text = "Button167"
        Button167.UseVisualStyleBackColor = False
        '
        'Button168
        '
        Button168.BackColor = System.Drawing.Color.MediumSeaGreen
        Button168.Location = New System.Drawing.Point(287, 416)
        Button168.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button168.Name = "Button168"
        Button168.Size = New System.Drawing.Size(78, 60)
        Button168.TabIndex = 25
        Button168.Text = "Button168"
        Button168.UseVisualStyleBackColor = False
        '
        'Button169
        '
        Button169.BackColor = System.Drawing.Color.MediumSeaGreen
        Button169.Location = New System.Drawing.Point(39, 482)
        Button169.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button169.Name = "Button169"
        Button169.Size = New System.Drawing.Size(78, 60)
        Button169.TabIndex = 24
        Button169.Text = "Button169"
        Button169.UseVisualStyleBackColor = False
        '
        'Button170
        '
        Button170.BackColor = System.Drawing.Color.MediumSeaGreen
        Button170.Location = New System.Drawing.Point(121, 482)
        Button170.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button170.Name = "Button170"
        Button170.Size = New System.Drawing.Size(78, 60)
        Button170.TabIndex = 23
        Button170.Text = "Button170"
        Button170.UseVisualStyleBackColor = False
        '
        'Button171
        '
        Button171.BackColor = System.Drawing.Color.MediumSeaGreen
        Button171.Location = New System.Drawing.Point(204, 482)
        Button171.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button171.Name = "Button171"
        Button171.Size = New System.Drawing.Size(78, 60)
        Button171.TabIndex = 22
        Button171.Text = "Button171"
        Button171.UseVisualStyleBackColor = False
        '
        'Button172
        '
        Button172.BackColor = System.Drawing.Color.MediumSeaGreen
        Button172.Location = New System.Drawing.Point(287, 482)
        Button172.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button172.Name = "Button172"
        Button172.Size = New System.Drawing.Size(78, 60)
        Button172.TabIndex = 21
        Button172.Text = "Button172"
        Button172.UseVisualStyleBackColor = False
        '
        'Button173
        '
        Button173.BackColor = System.Drawing.Color.MediumSeaGreen
        Button173.Location = New System.Drawing.Point(39, 548)
        Button173.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button173.Name = "Button173"
        Button173.Size = New System.Drawing.Size(78, 60)
        Button173.TabIndex = 20
        Button173.Text = "Button173"
        Button173.UseVisualStyleBackColor = False
        '
        'Button174
        '
        Button174.BackColor = System.Drawing.Color.MediumSeaGreen
        Button174.Location = New System.Drawing.Point(121, 548)
        Button174.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button174.Name = "Button174"
        Button174.Size = New System.Drawing.Size(78, 60)
        Button174.TabIndex = 19
        Button174.Text = "Button174"
        Button174.UseVisualStyleBackColor = False
        '
        'Button175
        '
        Button175.BackColor = System.Drawing.Color.MediumSeaGreen
        Button175.Location = New System.Drawing.Point(204, 548)
        Button175.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button175.Name = "Button175"
        Button175.Size = New System.Drawing.Size(78, 60)
        Button175.TabIndex = 18
        Button175.Text = "Button175"
        Button175.UseVisualStyleBackColor = False
        '
        'Button176
        '
        Button176.BackColor = System.Drawing.Color.MediumSeaGreen
        Button176.Location = New System.Drawing.Point(287, 548)
        Button176.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button176.Name = "Button176"
        Button176.Size = New System.Drawing.Size(78, 60)
        Button176.TabIndex = 17
        Button176.Text = "Button176"
        Button176.UseVisualStyleBackColor = False
        '
        'Button177
        '
        Button177.BackColor = System.Drawing.Color.MediumSeaGreen
        Button177.Location = New System.Drawing.Point(409, 350)
        Button177.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button177.Name = "Button177"
        Button177.Size = New System.Drawing.Size(78, 60)
        Button177.TabIndex = 16
        Button177.Text = "Button177"
        Button177.UseVisualStyleBackColor = False
        '
        'Button178
        '
        Button178.BackColor = System.Drawing.Color.MediumSeaGreen
        Button178.Location = New System.Drawing.Point(492, 350)
        Button178.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button178.Name = "Button178"
        Button178.Size = New System.Drawing.Size(78, 60)
        Button178.TabIndex = 15
        Button178.Text = "Button178"
        Button178.UseVisualStyleBackColor = False
        '
        'Button179
        '
        Button179.BackColor = System.Drawing.Color.MediumSeaGreen
        Button179.Location = New System.Drawing.Point(574, 350)
        Button179.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button179.Name = "Button179"
        Button179.Size = New System.Drawing.Size(78, 60)
        Button179.TabIndex = 14
        Button179.Text = "Button179"
        Button179.UseVisualStyleBackColor = False
        '
        'Button180
        '
        Button180.BackColor = System.Drawing.Color.MediumSeaGreen
        Button180.Location = New System.Drawing.Point(656, 350)
        Button180.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button180.Name = "Button180"
        Button180.Size = New System.Drawing.Size(78, 60)
        Button180.TabIndex = 13
        Button180.Text = "Button180"
        Button180.UseVisualStyleBackColor = False
        '
        'Button181
        '
        Button181.BackColor = System.Drawing.Color.MediumSeaGreen
        Button181.Location = New System.Drawing.Point(409, 416)
        Button181.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button181.Name = "Button181"
        Button181.Size = New System.Drawing.Size(78, 60)
        Button181.TabIndex = 12
        Button181.Text = "Button181"
        Button181.UseVisualStyleBackColor = False
        '
        'Button182
        '
        Button182.BackColor = System.Drawing.Color.MediumSeaGreen
        Button182.Location = New System.Drawing.Point(492, 416)
        Button182.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button182.Name = "Button182"
        Button182.Size = New System.Drawing.Size(78, 60)
        Button182.TabIndex = 11
        Button182.Text = "Button182"
        Button182.UseVisualStyleBackColor = False
        '
        'Button183
        '
        Button183.BackColor = System.Drawing.Color.MediumSeaGreen
        Button183.Location = New System.Drawing.Point(574, 416)
        Button183.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button183.Name = "Button183"
        Button183.Size = New System.Drawing.Size(78, 60)
        Button183.TabIndex = 10
        Button183.Text = "Button183"
        Button183.UseVisualStyleBackColor = False
        '
        'Button184
        '
        Button184.BackColor = System.Drawing.Color.MediumSeaGreen
        Button184.Location = New System.Drawing.Point(656, 416)
        Button184.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button184.Name = "Button184"
        Button184.Size = New System.Drawing.Size(78, 60)
        Button184.TabIndex = 9
        Button184.Text = "Button184"
        Button184.UseVisualStyleBackColor = False
        '
        'Button185
        '
        Button185.BackColor = System.Drawing.Color.MediumSeaGreen
        Button185.Location = New System.Drawing.Point(409, 482)
        Button185.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button185.Name = "Button185"
        Button185.Size = New System.Drawing.Size(78, 60)
        Button185.TabIndex = 8
        Button185.Text = "Button185"
        Button185.UseVisualStyleBackColor = False
        '
        'Button186
        '
        Button186.BackColor = System.Drawing.Color.MediumSeaGreen
        Button186.Location = New System.Drawing.Point(492, 482)
        Button186.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button186.Name = "Button186"
        Button186.Size = New System.Drawing.Size(78, 60)
        Button186.TabIndex = 7
        Button186.Text = "Button186"
        Button186.UseVisualStyleBackColor = False
        '
        'Button187
        '
        Button187.BackColor = System.Drawing.Color.MediumSeaGreen
        Button187.Location = New System.Drawing.Point(574, 482)
        Button187.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button187.Name = "Button187"
        Button187.Size = New System.Drawing.Size(78, 60)
        Button187.TabIndex = 6
        Button187.Text = "Button187"
        Button187.UseVisualStyleBackColor = False
        '
        'Button188
        '
        Button188.BackColor = System.Drawing.Color.MediumSeaGreen
        Button188.Location = New System.Drawing.Point(656, 482)
        Button188.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button188.Name = "Button188"
        Button188.Size = New System.Drawing.Size(78, 60)
        Button188.TabIndex = 5
        Button188.Text = "Button188"
        Button188.UseVisualStyleBackColor = False
        '
        'Button189
        '
        Button189.BackColor = System.Drawing.Color.MediumSeaGreen
        Button189.Location = New System.Drawing.Point(409, 548)
        Button189.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button189.Name = "Button189"
        Button189.Size = New System.Drawing.Size(78, 60)
        Button189.TabIndex = 4
        Button189.Text = "Button189"
        Button189.UseVisualStyleBackColor = False
        '
        'Button190
        '
        Button190.BackColor = System.Drawing.Color.MediumSeaGreen
        Button190.Location = New System.Drawing.Point(492, 548)
        Button190.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button190.Name = "Button190"
        Button190.Size = New System.Drawing.Size(78, 60)
        Button190.TabIndex = 3
        Button190.Text = "Button190"
        Button190.UseVisualStyleBackColor = False
        '
        'Button191
        '
        Button191.BackColor = System.Drawing.Color.MediumSeaGreen
        Button191.Location = New System.Drawing.Point(574, 548)
        Button191.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button191.Name = "Button191"
        Button191.Size = New System.Drawing.Size(78, 60)
        Button191.TabIndex = 2
        Button191.Text = "Button191"
        Button191.UseVisualStyleBackColor = False
        '
        'Button192
        '
        Button192.BackColor = System.Drawing.Color.MediumSeaGreen
        Button192.Location = New System.Drawing.Point(656, 548)
        Button192.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button192.Name = "Button192"
        Button192.Size = New System.Drawing.Size(78, 60)
        Button192.TabIndex = 0
        Button192.Text = "Button192"
        Button192.UseVisualStyleBackColor = False
        '
        'TabPage_Coil_193_256
        '
        TabPage_Coil_193_256.Controls.Add(GroupBox4)
        TabPage_Coil_193_256.Location = New System.Drawing.Point(4, 28)
        TabPage_Coil_193_256.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        TabPage_Coil_193_256.Name = "TabPage_Coil_193_256"
        TabPage_Coil_193_256.Size = New System.Drawing.Size(776, 609)
        TabPage_Coil_193_256.TabIndex = 12
        TabPage_Coil_193_256.Text = "193_256   "
        TabPage_Coil_193_256.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        GroupBox4.Controls.Add(Button193)
        GroupBox4.Controls.Add(Button194)
        GroupBox4.Controls.Add(Button195)
        GroupBox4.Controls.Add(Button196)
        GroupBox4.Controls.Add(Button197)
        GroupBox4.Controls.Add(Button198)
        GroupBox4.Controls.Add(Button199)
        GroupBox4.Controls.Add(Button200)
        GroupBox4.Controls.Add(Button201)
        GroupBox4.Controls.Add(Button202)
        GroupBox4.Controls.Add(Button203)
        GroupBox4.Controls.Add(Button204)
        GroupBox4.Controls.Add(Button205)
        GroupBox4.Controls.Add(Button206)
        GroupBox4.Controls.Add(Button207)
        GroupBox4.Controls.Add(Button208)
        GroupBox4.Controls.Add(Button209)
        GroupBox4.Controls.Add(Button210)
        GroupBox4.Controls.Add(Button211)
        GroupBox4.Controls.Add(Button212)
        GroupBox4.Controls.Add(Button213)
        GroupBox4.Controls.Add(Button214)
        GroupBox4.Controls.Add(Button215)
        GroupBox4.Controls.Add(Button216)
        GroupBox4.Controls.Add(Button217)
        GroupBox4.Controls.Add(Button218)
        GroupBox4.Controls.Add(Button219)
        GroupBox4.Controls.Add(Button220)
        GroupBox4.Controls.Add(Button221)
        GroupBox4.Controls.Add(Button222)
        GroupBox4.Controls.Add(Button223)
        GroupBox4.Controls.Add(Button224)
        GroupBox4.Controls.Add(Button225)
        GroupBox4.Controls.Add(Button226)
        GroupBox4.Controls.Add(Button227)
        GroupBox4.Controls.Add(Button228)
        GroupBox4.Controls.Add(Button229)
        GroupBox4.Controls.Add(Button230)
        GroupBox4.Controls.Add(Button231)
        GroupBox4.Controls.Add(Button232)
        GroupBox4.Controls.Add(Button233)
        GroupBox4.Controls.Add(Button234)
        GroupBox4.Controls.Add(Button235)
        GroupBox4.Controls.Add(Button236)
        GroupBox4.Controls.Add(Button237)
        GroupBox4.Controls.Add(Button238)
        GroupBox4.Controls.Add(Button239)
        GroupBox4.Controls.Add(Button240)
        GroupBox4.Controls.Add(Button241)
        GroupBox4.Controls.Add(Button242)
        GroupBox4.Controls.Add(Button243)
        GroupBox4.Controls.Add(Button244)
        GroupBox4.Controls.Add(Button245)
        GroupBox4.Controls.Add(Button246)
        GroupBox4.Controls.Add(Button247)
        GroupBox4.Controls.Add(Button248)
        GroupBox4.Controls.Add(Button249)
        GroupBox4.Controls.Add(Button250)
        GroupBox4.Controls.Add(Button251)
        GroupBox4.Controls.Add(Button252)
        GroupBox4.Controls.Add(Button253)
        GroupBox4.Controls.Add(Button254)
        GroupBox4.Controls.Add(Button255)
        GroupBox4.Controls.Add(Button256)
        GroupBox4.Location = New System.Drawing.Point(16, 20)
        GroupBox4.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        GroupBox4.Name = "GroupBox4"
        GroupBox4.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        GroupBox4.Size = New System.Drawing.Size(765, 639)
        GroupBox4.TabIndex = 3
        GroupBox4.TabStop = False
        GroupBox4.Text = "GroupBox4"
        '
        'Button193
        '
        Button193.BackColor = System.Drawing.Color.MediumSeaGreen
        Button193.Location = New System.Drawing.Point(39, 50)
        Button193.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button193.Name = "Button193"
        Button193.Size = New System.Drawing.Size(78, 60)
        Button193.TabIndex = 64
        Button193.Text = "Button193"
        Button193.UseVisualStyleBackColor = False
        '
        'Button194
        '
        Button194.BackColor = System.Drawing.Color.MediumSeaGreen
        Button194.Location = New System.Drawing.Point(121, 50)
        Button194.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button194.Name = "Button194"
        Button194.Size = New System.Drawing.Size(78, 60)
        Button194.TabIndex = 63
        Button194.Text = "Button194"
        Button194.UseVisualStyleBackColor = False
        '
        'Button195
        '
        Button195.BackColor = System.Drawing.Color.MediumSeaGreen
        Button195.Location = New System.Drawing.Point(204, 50)
        Button195.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button195.Name = "Button195"
        Button195.Size = New System.Drawing.Size(78, 60)
        Button195.TabIndex = 62
        Button195.Text = "Button195"
        Button195.UseVisualStyleBackColor = False
        '
        'Button196
        '
        Button196.BackColor = System.Drawing.Color.MediumSeaGreen
        Button196.Location = New System.Drawing.Point(285, 50)
        Button196.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button196.Name = "Button196"
        Button196.Size = New System.Drawing.Size(78, 60)
        Button196.TabIndex = 61
        Button196.Text = "Button196"
        Button196.UseVisualStyleBackColor = False
        '
        'Button197
        '
        Button197.BackColor = System.Drawing.Color.MediumSeaGreen
        Button197.Location = New System.Drawing.Point(39, 116)
        Button197.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button197.Name = "Button197"
        Button197.Size = New System.Drawing.Size(78, 60)
        Button197.TabIndex = 60
        Button197.Text = "Button197"
        Button197.UseVisualStyleBackColor = False
        '
        'Button198
        '
        Button198.BackColor = System.Drawing.Color.MediumSeaGreen
        Button198.Location = New System.Drawing.Point(121, 116)
        Button198.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button198.Name = "Button198"
        Button198.Size = New System.Drawing.Size(78, 60)
        Button198.TabIndex = 59
        Button198.Text = "Button198"
        Button198.UseVisualStyleBackColor = False
        '
        'Button199
        '
        Button199.BackColor = System.Drawing.Color.MediumSeaGreen
        Button199.Location = New System.Drawing.Point(204, 116)
        Button199.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button199.Name = "Button199"
        Button199.Size = New System.Drawing.Size(78, 60)
        Button199.TabIndex = 58
        Button199.Text = "Button199"
        Button199.UseVisualStyleBackColor = False
        '
        'Button200
        '
        Button200.BackColor = System.Drawing.Color.MediumSeaGreen
        Button200.Location = New System.Drawing.Point(285, 116)
        Button200.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button200.Name = "Button200"
        Button200.Size = New System.Drawing.Size(78, 60)
        Button200.TabIndex = 57
        Button200.Text = "Button200"
        Button200.UseVisualStyleBackColor = False
        '
        'Button201
        '
        Button201.BackColor = System.Drawing.Color.MediumSeaGreen
        Button201.Location = New System.Drawing.Point(39, 182)
        Button201.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button201.Name = "Button201"
        Button201.Size = New System.Drawing.Size(78, 60)
        Button201.TabIndex = 56
        Button201.Text = "Button201"
        Button201.UseVisualStyleBackColor = False
        '
        'Button202
        '
        Button202.BackColor = System.Drawing.Color.MediumSeaGreen
        Button202.Location = New System.Drawing.Point(121, 182)
        Button202.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button202.Name = "Button202"
        Button202.Size = New System.Drawing.Size(78, 60)
        Button202.TabIndex = 55
        Button202.Text = "Button202"
        Button202.UseVisualStyleBackColor = False
        '
        'Button203
        '
        Button203.BackColor = System.Drawing.Color.MediumSeaGreen
        Button203.Location = New System.Drawing.Point(204, 182)
        Button203.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button203.Name = "Button203"
        Button203.Size = New System.Drawing.Size(78, 60)
        Button203.TabIndex = 54
        Button203.Text = "Button203"
        Button203.UseVisualStyleBackColor = False
        '
        'Button204
        '
        Button204.BackColor = System.Drawing.Color.MediumSeaGreen
        Button204.Location = New System.Drawing.Point(285, 182)
        Button204.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button204.Name = "Button204"
        Button204.Size = New System.Drawing.Size(78, 60)
        Button204.TabIndex = 53
        Button204.Text = "Button204"
        Button204.UseVisualStyleBackColor = False
        '
        'Button205
        '
        Button205.BackColor = System.Drawing.Color.MediumSeaGreen
        Button205.Location = New System.Drawing.Point(39, 248)
        Button205.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button205.Name = "Button205"
        Button205.Size = New System.Drawing.Size(78, 60)
        Button205.TabIndex = 52
        Button205.Text = "Button205"
        Button205.UseVisualStyleBackColor = False
        '
        'Button206
        '
        Button206.BackColor = System.Drawing.Color.MediumSeaGreen
        Button206.Location = New System.Drawing.Point(121, 248)
        Button206.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button206.Name = "Button206"
        Button206.Size = New System.Drawing.Size(78, 60)
        Button206.TabIndex = 51
        Button206.Text = "Button206"
        Button206.UseVisualStyleBackColor = False
        '
        'Button207
        '
        Button207.BackColor = System.Drawing.Color.MediumSeaGreen
        Button207.Location = New System.Drawing.Point(204, 248)
        Button207.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button207.Name = "Button207"
        Button207.Size = New System.Drawing.Size(78, 60)
        Button207.TabIndex = 50
        Button207.Text = "Button207"
        Button207.UseVisualStyleBackColor = False
        '
        'Button208
        '
        Button208.BackColor = System.Drawing.Color.MediumSeaGreen
        Button208.Location = New System.Drawing.Point(285, 248)
        Button208.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button208.Name = "Button208"
        Button208.Size = New System.Drawing.Size(78, 60)
        Button208.TabIndex = 49
        Button208.Text = "Button208"
        Button208.UseVisualStyleBackColor = False
        '
        'Button209
        '
        Button209.BackColor = System.Drawing.Color.MediumSeaGreen
        Button209.Location = New System.Drawing.Point(409, 50)
        Button209.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button209.Name = "Button209"
        Button209.Size = New System.Drawing.Size(78, 60)
        Button209.TabIndex = 48
        Button209.Text = "Button209"
        Button209.UseVisualStyleBackColor = False
        '
        'Button210
        '
        Button210.BackColor = System.Drawing.Color.MediumSeaGreen
        Button210.Location = New System.Drawing.Point(492, 50)
        Button210.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button210.Name = "Button210"
        Button210.Size = New System.Drawing.Size(78, 60)
        Button210.TabIndex = 47
        Button210.Text = "Button210"
        Button210.UseVisualStyleBackColor = False
        '
        'Button211
        '
        Button211.BackColor = System.Drawing.Color.MediumSeaGreen
        Button211.Location = New System.Drawing.Point(574, 50)
        Button211.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button211.Name = "Button211"
        Button211.Size = New System.Drawing.Size(78, 60)
        Button211.TabIndex = 46
        Button211.Text = "Button211"
        Button211.UseVisualStyleBackColor = False
        '
        'Button212
        '
        Button212.BackColor = System.Drawing.Color.MediumSeaGreen
        Button212.Location = New System.Drawing.Point(656, 50)
        Button212.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button212.Name = "Button212"
        Button212.Size = New System.Drawing.Size(78, 60)
        Button212.TabIndex = 45
        Button212.Text = "Button212"
        Button212.UseVisualStyleBackColor = False
        '
        'Button213
        '
        Button213.BackColor = System.Drawing.Color.MediumSeaGreen
        Button213.Location = New System.Drawing.Point(409, 116)
        Button213.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button213.Name = "Button213"
        Button213.Size = New System.Drawing.Size(78, 60)
        Button213.TabIndex = 44
        Button213.Text = "Button213"
        Button213.UseVisualStyleBackColor = False
        '
        'Button214
        '
        Button214.BackColor = System.Drawing.Color.MediumSeaGreen
        Button214.Location = New System.Drawing.Point(492, 116)
        Button214.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button214.Name = "Button214"
        Button214.Size = New System.Drawing.Size(78, 60)
        Button214.TabIndex = 43
        Button214.Text = "Button214"
        Button214.UseVisualStyleBackColor = False
        '
        'Button215
        '
        Button215.BackColor = System.Drawing.Color.MediumSeaGreen
        Button215.Location = New System.Drawing.Point(574, 116)
        Button215.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button215.Name = "Button215"
        Button215.Size = New System.Drawing.Size(78, 60)
        Button215.TabIndex = 42
        Button215.Text = "Button215"
        Button215.UseVisualStyleBackColor = False
        '
        'Button216
        '
        Button216.BackColor = System.Drawing.Color.MediumSeaGreen
        Button216.Location = New System.Drawing.Point(656, 116)
        Button216.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button216.Name = "Button216"
        Button216.Size = New System.Drawing.Size(78, 60)
        Button216.TabIndex = 41
        Button216.Text = "Button216"
        Button216.UseVisualStyleBackColor = False
        '
        'Button217
        '
        Button217.BackColor = System.Drawing.Color.MediumSeaGreen
        Button217.Location = New System.Drawing.Point(409, 182)
        Button217.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button217.Name = "Button217"
        Button217.Size = New System.Drawing.Size(78, 60)
        Button217.TabIndex = 40
        Button217.Text = "Button217"
        Button217.UseVisualStyleBackColor = False
        '
        'Button218
        '
        Button218.BackColor = System.Drawing.Color.MediumSeaGreen
        Button218.Location = New System.Drawing.Point(492, 182)
        Button218.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button218.Name = "Button218"
        Button218.Size = New System.Drawing.Size(78, 60)
        Button218.TabIndex = 39
        Button218.Text = "Button218"
        Button218.UseVisualStyleBackColor = False
        '
        'Button219
        '
        Button219.BackColor = System.Drawing.Color.MediumSeaGreen
        Button219.Location = New System.Drawing.Point(574, 182)
        Button219.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button219.Name = "Button219"
        Button219.Size = New System.Drawing.Size(78, 60)
        Button219.TabIndex = 38
        Button219.Text = "Button219"
        Button219.UseVisualStyleBackColor = False
        '
        'Button220
        '
        Button220.BackColor = System.Drawing.Color.MediumSeaGreen
        Button220.Location = New System.Drawing.Point(656, 182)
        Button220.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button220.Name = "Button220"
        Button220.Size = New System.Drawing.Size(78, 60)
        Button220.TabIndex = 37
        Button220.Text = "Button220"
        Button220.UseVisualStyleBackColor = False
        '
        'Button221
        '
        Button221.BackColor = System.Drawing.Color.MediumSeaGreen
        Button221.Location = New System.Drawing.Point(409, 248)
        Button221.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button221.Name = "Button221"
        Button221.Size = New System.Drawing.Size(78, 60)
        Button221.TabIndex = 36
        Button221.Text = "Button221"
        Button221.UseVisualStyleBackColor = False
        '
        'Button222
        '
        Button222.BackColor = System.Drawing.Color.MediumSeaGreen
        Button222.Location = New System.Drawing.Point(492, 248)
        Button222.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button222.Name = "Button222"
        Button222.Size = New System.Drawing.Size(78, 60)
        Button222.TabIndex = 35
        Button222.Text = "Button222"
        Button222.UseVisualStyleBackColor = False
        '
        'Button223
        '
        Button223.BackColor = System.Drawing.Color.MediumSeaGreen
        Button223.Location = New System.Drawing.Point(574, 248)
        Button223.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button223.Name = "Button223"
        Button223.Size = New System.Drawing.Size(78, 60)
        Button223.TabIndex = 34
        Button223.Text = "Button223"
        Button223.UseVisualStyleBackColor = False
        '
        'Button224
        '
        Button224.BackColor = System.Drawing.Color.MediumSeaGreen
        Button224.Location = New System.Drawing.Point(656, 248)
        Button224.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button224.Name = "Button224"
        Button224.Size = New System.Drawing.Size(78, 60)
        Button224.TabIndex = 33
        Button224.Text = "Button224"
        Button224.UseVisualStyleBackColor = False
        '
        'Button225
        '
        Button225.BackColor = System.Drawing.Color.MediumSeaGreen
        Button225.Location = New System.Drawing.Point(39, 350)
        Button225.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button225.Name = "Button225"
        Button225.Size = New System.Drawing.Size(78, 60)
        Button225.TabIndex = 32
        Button225.Text = "Button225"
        Button225.UseVisualStyleBackColor = False
        '
        'Button226
        '
        Button226.BackColor = System.Drawing.Color.MediumSeaGreen
        Button226.Location = New System.Drawing.Point(121, 350)
        Button226.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button226.Name = "Button226"
        Button226.Size = New System.Drawing.Size(78, 60)
        Button226.TabIndex = 31
        Button226.Text = "Button226"
        Button226.UseVisualStyleBackColor = False
        '
        'Button227
        '
        Button227.BackColor = System.Drawing.Color.MediumSeaGreen
        Button227.Location = New System.Drawing.Point(204, 350)
        Button227.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button227.Name = "Button227"
        Button227.Size = New System.Drawing.Size(78, 60)
        Button227.TabIndex = 30
        Button227.Text = "Button227"
        Button227.UseVisualStyleBackColor = False
        '
        'Button228
        '
        Button228.BackColor = System.Drawing.Color.MediumSeaGreen
        Button228.Location = New System.Drawing.Point(285, 350)
        Button228.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button228.Name = "Button228"
        Button228.Size = New System.Drawing.Size(78, 60)
        Button228.TabIndex = 29
        Button228.Text = "Button228"
        Button228.UseVisualStyleBackColor = False
        '
        'Button229
        '
        Button229.BackColor = System.Drawing.Color.MediumSeaGreen
        Button229.Location = New System.Drawing.Point(39, 416)
        Button229.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button229.Name = "Button229"
        Button229.Size = New System.Drawing.Size(78, 60)
        Button229.TabIndex = 28
        Button229.Text = "Button229"
        Button229.UseVisualStyleBackColor = False
        '
        'Button230
        '
        Button230.BackColor = System.Drawing.Color.MediumSeaGreen
        Button230.Location = New System.Drawing.Point(121, 416)
        Button230.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button230.Name = "Button230"
        Button230.Size = New System.Drawing.Size(78, 60)
        Button230.TabIndex = 27
        Button230.Text = "Button230"
        Button230.UseVisualStyleBackColor = False
        '
        'Button231
        '
        Button231.BackColor = System.Drawing.Color.MediumSeaGreen
        Button231.Location = New System.Drawing.Point(204, 416)
        Button231.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button231.Name = "Button231"
        Button231.Size = New System.Drawing.Size(78, 60)
        Button231.TabIndex = 26
        Button231.Text = "Button231"
        Button231.UseVisualStyleBackColor = False
        '
        'Button232
        '
        Button232.BackColor = System.Drawing.Color.MediumSeaGreen
        Button232.Location = New System.Drawing.Point(285, 416)
        Button232.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button232.Name = "Button232"
        Button232.Size = New System.Drawing.Size(78, 60)
        Button232.TabIndex = 25
        Button232.Text = "Button232"
        Button232.UseVisualStyleBackColor = False
        '
        'Button233
        '
        Button233.BackColor = System.Drawing.Color.MediumSeaGreen
        Button233.Location = New System.Drawing.Point(39, 482)
        Button233.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button233.Name = "Button233"
        Button233.Size = New System.Drawing.Size(78, 60)
        Button233.TabIndex = 24
        Button233.Text = "Button233"
        Button233.UseVisualStyleBackColor = False
        '
        'Button234
        '
        Button234.BackColor = System.Drawing.Color.MediumSeaGreen
        Button234.Location = New System.Drawing.Point(121, 482)
        Button234.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button234.Name = "Button234"
        Button234.Size = New System.Drawing.Size(78, 60)
        Button234.TabIndex = 23
        Button234.Text = "Button234"
        Button234.UseVisualStyleBackColor = False
        '
        'Button235
        '
        Button235.BackColor = System.Drawing.Color.MediumSeaGreen
        Button235.Location = New System.Drawing.Point(204, 482)
        Button235.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button235.Name = "Button235"
        Button235.Size = New System.Drawing.Size(78, 60)
        Button235.TabIndex = 22
        Button235.Text = "Button235"
        Button235.UseVisualStyleBackColor = False
        '
        'Button236
        '
        Button236.BackColor = System.Drawing.Color.MediumSeaGreen
        Button236.Location = New System.Drawing.Point(285, 482)
        Button236.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button236.Name = "Button236"
        Button236.Size = New System.Drawing.Size(78, 60)
        Button236.TabIndex = 21
        Button236.Text = "Button236"
        Button236.UseVisualStyleBackColor = False
        '
        'Button237
        '
        Button237.BackColor = System.Drawing.Color.MediumSeaGreen
        Button237.Location = New System.Drawing.Point(39, 548)
        Button237.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button237.Name = "Button237"
        Button237.Size = New System.Drawing.Size(78, 60)
        Button237.TabIndex = 20
        Button237.Text = "Button237"
        Button237.UseVisualStyleBackColor = False
        '
        'Button238
        '
        Button238.BackColor = System.Drawing.Color.MediumSeaGreen
        Button238.Location = New System.Drawing.Point(121, 548)
        Button238.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button238.Name = "Button238"
        Button238.Size = New System.Drawing.Size(78, 60)
        Button238.TabIndex = 19
        Button238.Text = "Button238"
        Button238.UseVisualStyleBackColor = False
        '
        'Button239
        '
        Button239.BackColor = System.Drawing.Color.MediumSeaGreen
        Button239.Location = New System.Drawing.Point(204, 548)
        Button239.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button239.Name = "Button239"
        Button239.Size = New System.Drawing.Size(78, 60)
        Button239.TabIndex = 18
        Button239.Text = "Button239"
        Button239.UseVisualStyleBackColor = False
        '
        'Button240
        '
        Button240.BackColor = System.Drawing.Color.MediumSeaGreen
        Button240.Location = New System.Drawing.Point(285, 548)
        Button240.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button240.Name = "Button240"
        Button240.Size = New System.Drawing.Size(78, 60)
        Button240.TabIndex = 17
        Button240.Text = "Button240"
        Button240.UseVisualStyleBackColor = False
        '
        'Button241
        '
        Button241.BackColor = System.Drawing.Color.MediumSeaGreen
        Button241.Location = New System.Drawing.Point(409, 350)
        Button241.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button241.Name = "Button241"
        Button241.Size = New System.Drawing.Size(78, 60)
        Button241.TabIndex = 16
        Button241.Text = "Button241"
        Button241.UseVisualStyleBackColor = False
        '
        'Button242
        '
        Button242.BackColor = System.Drawing.Color.MediumSeaGreen
        Button242.Location = New System.Drawing.Point(492, 350)
        Button242.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button242.Name = "Button242"
        Button242.Size = New System.Drawing.Size(78, 60)
        Button242.TabIndex = 15
        Button242.Text = "Button242"
        Button242.UseVisualStyleBackColor = False
        '
        'Button243
        '
        Button243.BackColor = System.Drawing.Color.MediumSeaGreen
        Button243.Location = New System.Drawing.Point(574, 350)
        Button243.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button243.Name = "Button243"
        Button243.Size = New System.Drawing.Size(78, 60)
        Button243.TabIndex = 14
        Button243.Text = "Button243"
        Button243.UseVisualStyleBackColor = False
        '
        'Button244
        '
        Button244.BackColor = System.Drawing.Color.MediumSeaGreen
        Button244.Location = New System.Drawing.Point(656, 350)
        Button244.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button244.Name = "Button244"
        Button244.Size = New System.Drawing.Size(78, 60)
        Button244.TabIndex = 13
        Button244.Text = "Button244"
        Button244.UseVisualStyleBackColor = False
        '
        'Button245
        '
        Button245.BackColor = System.Drawing.Color.MediumSeaGreen
        Button245.Location = New System.Drawing.Point(409, 416)
        Button245.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button245.Name = "Button245"
        Button245.Size = New System.Drawing.Size(78, 60)
        Button245.TabIndex = 12
        Button245.Text = "Button245"
        Button245.UseVisualStyleBackColor = False
        '
        'Button246
        '
        Button246.BackColor = System.Drawing.Color.MediumSeaGreen
        Button246.Location = New System.Drawing.Point(492, 416)
        Button246.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button246.Name = "Button246"
        Button246.Size = New System.Drawing.Size(78, 60)
        Button246.TabIndex = 11
        Button246.Text = "Button246"
        Button246.UseVisualStyleBackColor = False
        '
        'Button247
        '
        Button247.BackColor = System.Drawing.Color.MediumSeaGreen
        Button247.Location = New System.Drawing.Point(574, 416)
        Button247.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button247.Name = "Button247"
        Button247.Size = New System.Drawing.Size(78, 60)
        Button247.TabIndex = 10
        Button247.Text = "Button247"
        Button247.UseVisualStyleBackColor = False
        '
        'Button248
        '
        Button248.BackColor = System.Drawing.Color.MediumSeaGreen
        Button248.Location = New System.Drawing.Point(656, 416)
        Button248.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button248.Name = "Button248"
        Button248.Size = New System.Drawing.Size(78, 60)
        Button248.TabIndex = 9
        Button248.Text = "Button248"
        Button248.UseVisualStyleBackColor = False
        '
        'Button249
        '
        Button249.BackColor = System.Drawing.Color.MediumSeaGreen
        Button249.Location = New System.Drawing.Point(409, 482)
        Button249.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button249.Name = "Button249"
        Button249.Size = New System.Drawing.Size(78, 60)
        Button249.TabIndex = 8
        Button249.Text = "Button249"
        Button249.UseVisualStyleBackColor = False
        '
        'Button250
        '
        Button250.BackColor = System.Drawing.Color.MediumSeaGreen
        Button250.Location = New System.Drawing.Point(492, 482)
        Button250.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button250.Name = "Button250"
        Button250.Size = New System.Drawing.Size(78, 60)
        Button250.TabIndex = 7
        Button250.Text = "Button250"
        Button250.UseVisualStyleBackColor = False
        '
        'Button251
        '
        Button251.BackColor = System.Drawing.Color.MediumSeaGreen
        Button251.Location = New System.Drawing.Point(574, 482)
        Button251.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button251.Name = "Button251"
        Button251.Size = New System.Drawing.Size(78, 60)
        Button251.TabIndex = 6
        Button251.Text = "Button251"
        Button251.UseVisualStyleBackColor = False
        '
        'Button252
        '
        Button252.BackColor = System.Drawing.Color.MediumSeaGreen
        Button252.Location = New System.Drawing.Point(656, 482)
        Button252.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button252.Name = "Button252"
        Button252.Size = New System.Drawing.Size(78, 60)
        Button252.TabIndex = 5
        Button252.Text = "Button252"
        Button252.UseVisualStyleBackColor = False
        '
        'Button253
        '
        Button253.BackColor = System.Drawing.Color.MediumSeaGreen
        Button253.Location = New System.Drawing.Point(409, 548)
        Button253.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button253.Name = "Button253"
        Button253.Size = New System.Drawing.Size(78, 60)
        Button253.TabIndex = 4
        Button253.Text = "Button253"
        Button253.UseVisualStyleBackColor = False
        '
        'Button254
        '
        Button254.BackColor = System.Drawing.Color.MediumSeaGreen
        Button254.Location = New System.Drawing.Point(492, 548)
        Button254.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button254.Name = "Button254"
        Button254.Size = New System.Drawing.Size(78, 60)
        Button254.TabIndex = 3
        Button254.Text = "Button254"
        Button254.UseVisualStyleBackColor = False
        '
        'Button255
        '
        Button255.BackColor = System.Drawing.Color.MediumSeaGreen
        Button255.Location = New System.Drawing.Point(574, 548)
        Button255.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button255.Name = "Button255"
        Button255.Size = New System.Drawing.Size(78, 60)
        Button255.TabIndex = 2
        Button255.Text = "Button255"
        Button255.UseVisualStyleBackColor = False
        '
        'Button256
        '
        Button256.BackColor = System.Drawing.Color.MediumSeaGreen
        Button256.Location = New System.Drawing.Point(656, 548)
        Button256.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button256.Name = "Button256"
        Button256.Size = New System.Drawing.Size(78, 60)
        Button256.TabIndex = 0
        Button256.Text = "Button256"
        Button256.UseVisualStyleBackColor = False
        '
        'TabPage_Coil_257_320
        '
        TabPage_Coil_257_320.Controls.Add(GroupBox5)
        TabPage_Coil_257_320.Location = New System.Drawing.Point(4, 28)
        TabPage_Coil_257_320.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        TabPage_Coil_257_320.Name = "TabPage_Coil_257_320"
        TabPage_Coil_257_320.Size = New System.Drawing.Size(776, 609)
        TabPage_Coil_257_320.TabIndex = 13
        TabPage_Coil_257_320.Text = "257_320   "
        TabPage_Coil_257_320.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        GroupBox5.Controls.Add(Button257)
        GroupBox5.Controls.Add(Button258)
        GroupBox5.Controls.Add(Button259)
        GroupBox5.Controls.Add(Button260)
        GroupBox5.Controls.Add(Button261)
        GroupBox5.Controls.Add(Button262)
        GroupBox5.Controls.Add(Button263)
        GroupBox5.Controls.Add(Button264)
        GroupBox5.Controls.Add(Button265)
        GroupBox5.Controls.Add(Button266)
        GroupBox5.Controls.Add(Button267)
        GroupBox5.Controls.Add(Button268)
        GroupBox5.Controls.Add(Button269)
        GroupBox5.Controls.Add(Button270)
        GroupBox5.Controls.Add(Button271)
        GroupBox5.Controls.Add(Button272)
        GroupBox5.Controls.Add(Button273)
        GroupBox5.Controls.Add(Button274)
        GroupBox5.Controls.Add(Button275)
        GroupBox5.Controls.Add(Button276)
        GroupBox5.Controls.Add(Button277)
        GroupBox5.Controls.Add(Button278)
        GroupBox5.Controls.Add(Button279)
        GroupBox5.Controls.Add(Button280)
        GroupBox5.Controls.Add(Button281)
        GroupBox5.Controls.Add(Button282)
        GroupBox5.Controls.Add(Button283)
        GroupBox5.Controls.Add(Button284)
        GroupBox5.Controls.Add(Button285)
        GroupBox5.Controls.Add(Button286)
        GroupBox5.Controls.Add(Button287)
        GroupBox5.Controls.Add(Button288)
        GroupBox5.Controls.Add(Button289)
        GroupBox5.Controls.Add(Button290)
        GroupBox5.Controls.Add(Button291)
        GroupBox5.Controls.Add(Button292)
        GroupBox5.Controls.Add(Button293)
        GroupBox5.Controls.Add(Button294)
        GroupBox5.Controls.Add(Button295)
        GroupBox5.Controls.Add(Button296)
        GroupBox5.Controls.Add(Button297)
        GroupBox5.Controls.Add(Button298)
        GroupBox5.Controls.Add(Button299)
        GroupBox5.Controls.Add(Button300)
        GroupBox5.Controls.Add(Button301)
        GroupBox5.Controls.Add(Button302)
        GroupBox5.Controls.Add(Button303)
        GroupBox5.Controls.Add(Button304)
        GroupBox5.Controls.Add(Button305)
        GroupBox5.Controls.Add(Button306)
        GroupBox5.Controls.Add(Button307)
        GroupBox5.Controls.Add(Button308)
        GroupBox5.Controls.Add(Button309)
        GroupBox5.Controls.Add(Button310)
        GroupBox5.Controls.Add(Button311)
        GroupBox5.Controls.Add(Button312)
        GroupBox5.Controls.Add(Button313)
        GroupBox5.Controls.Add(Button314)
        GroupBox5.Controls.Add(Button315)
        GroupBox5.Controls.Add(Button316)
        GroupBox5.Controls.Add(Button317)
        GroupBox5.Controls.Add(Button318)
        GroupBox5.Controls.Add(Button319)
        GroupBox5.Controls.Add(Button320)
        GroupBox5.Location = New System.Drawing.Point(16, 20)
        GroupBox5.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        GroupBox5.Name = "GroupBox5"
        GroupBox5.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        GroupBox5.Size = New System.Drawing.Size(765, 639)
        GroupBox5.TabIndex = 3
        GroupBox5.TabStop = False
        GroupBox5.Text = "GroupBox5"
        '
        'Button257
        '
        Button257.BackColor = System.Drawing.Color.MediumSeaGreen
        Button257.Location = New System.Drawing.Point(39, 50)
        Button257.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button257.Name = "Button257"
        Button257.Size = New System.Drawing.Size(78, 60)
        Button257.TabIndex = 64
        Button257.Text = "Button257"
        Button257.UseVisualStyleBackColor = False
        '
        'Button258
        '
        Button258.BackColor = System.Drawing.Color.MediumSeaGreen
        Button258.Location = New System.Drawing.Point(121, 50)
        Button258.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button258.Name = "Button258"
        Button258.Size = New System.Drawing.Size(78, 60)
        Button258.TabIndex = 63
        Button258.Text = "Button258"
        Button258.UseVisualStyleBackColor = False
        '
        'Button259
        '
        Button259.BackColor = System.Drawing.Color.MediumSeaGreen
        Button259.Location = New System.Drawing.Point(204, 50)
        Button259.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button259.Name = "Button259"
        Button259.Size = New System.Drawing.Size(78, 60)
        Button259.TabIndex = 62
        Button259.Text = "Button259"
        Button259.UseVisualStyleBackColor = False
        '
        'Button260
        '
        Button260.BackColor = System.Drawing.Color.MediumSeaGreen
        Button260.Location = New System.Drawing.Point(286, 50)
        Button260.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button260.Name = "Button260"
        Button260.Size = New System.Drawing.Size(78, 60)
        Button260.TabIndex = 61
        Button260.Text = "Button260"
        Button260.UseVisualStyleBackColor = False
        '
        'Button261
        '
        Button261.BackColor = System.Drawing.Color.MediumSeaGreen
        Button261.Location = New System.Drawing.Point(39, 116)
        Button261.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button261.Name = "Button261"
        Button261.Size = New System.Drawing.Size(78, 60)
        Button261.TabIndex = 60
        Button261.Text = "Button261"
        Button261.UseVisualStyleBackColor = False
        '
        'Button262
        '
        Button262.BackColor = System.Drawing.Color.MediumSeaGreen
        Button262.Location = New System.Drawing.Point(121, 116)
        Button262.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button262.Name = "Button262"
        Button262.Size = New System.Drawing.Size(78, 60)
        Button262.TabIndex = 59
        Button262.Text = "Button262"
        Button262.UseVisualStyleBackColor = False
        '
        'Button263
        '
        Button263.BackColor = System.Drawing.Color.MediumSeaGreen
        Button263.Location = New System.Drawing.Point(204, 116)
        Button263.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button263.Name = "Button263"
        Button263.Size = New System.Drawing.Size(78, 60)
        Button263.TabIndex = 58
        Button263.Text = "Button263"
        Button263.UseVisualStyleBackColor = False
        '
        'Button264
        '
        Button264.BackColor = System.Drawing.Color.MediumSeaGreen
        Button264.Location = New System.Drawing.Point(286, 116)
        Button264.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button264.Name = "Button264"
        Button264.Size = New System.Drawing.Size(78, 60)
        Button264.TabIndex = 57
        Button264.Text = "Button264"
        Button264.UseVisualStyleBackColor = False
        '
        'Button265
        '
        Button265.BackColor = System.Drawing.Color.MediumSeaGreen
        Button265.Location = New System.Drawing.Point(39, 182)
        Button265.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button265.Name = "Button265"
        Button265.Size = New System.Drawing.Size(78, 60)
        Button265.TabIndex = 56
        Button265.Text = "Button265"
        Button265.UseVisualStyleBackColor = False
        '
        'Button266
        '
        Button266.BackColor = System.Drawing.Color.MediumSeaGreen
        Button266.Location = New System.Drawing.Point(121, 182)
        Button266.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button266.Name = "Button266"
        Button266.Size = New System.Drawing.Size(78, 60)
        Button266.TabIndex = 55
        Button266.Text = "Button266"
        Button266.UseVisualStyleBackColor = False
        '
        'Button267
        '
        Button267.BackColor = System.Drawing.Color.MediumSeaGreen
    End Sub

End Class
