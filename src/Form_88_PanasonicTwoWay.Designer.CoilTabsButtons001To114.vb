Partial Class Form_88_PanasonicTwoWay
    Inherits System.Windows.Forms.Form

    'NOTE: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        '
        'NmrUD_MdTcpFc08SetValue
        '
        Me.NmrUD_MdTcpFc08SetValue.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.NmrUD_MdTcpFc08SetValue.Location = New System.Drawing.Point(250, 60)
        Me.NmrUD_MdTcpFc08SetValue.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NmrUD_MdTcpFc08SetValue.Minimum = New Decimal(New Integer() {32768, 0, 0, -2147483648})
        Me.NmrUD_MdTcpFc08SetValue.Name = "NmrUD_MdTcpFc08SetValue"
        Me.NmrUD_MdTcpFc08SetValue.Size = New System.Drawing.Size(90, 27)
        Me.NmrUD_MdTcpFc08SetValue.TabIndex = 133
        Me.NmrUD_MdTcpFc08SetValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdTcpFc08SetValue.Value = New Decimal(New Integer() {1234, 0, 0, 0})
        '
        'Txt_MdTcpFc08ReceiveMsg
        '
        Me.Txt_MdTcpFc08ReceiveMsg.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdTcpFc08ReceiveMsg.Location = New System.Drawing.Point(153, 134)
        Me.Txt_MdTcpFc08ReceiveMsg.Name = "Txt_MdTcpFc08ReceiveMsg"
        Me.Txt_MdTcpFc08ReceiveMsg.ReadOnly = True
        Me.Txt_MdTcpFc08ReceiveMsg.Size = New System.Drawing.Size(458, 29)
        Me.Txt_MdTcpFc08ReceiveMsg.TabIndex = 128
        '
        'Lbl_MdTcpFc08ReceiveMsg
        '
        Me.Lbl_MdTcpFc08ReceiveMsg.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdTcpFc08ReceiveMsg.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_MdTcpFc08ReceiveMsg.Location = New System.Drawing.Point(17, 136)
        Me.Lbl_MdTcpFc08ReceiveMsg.Name = "Lbl_MdTcpFc08ReceiveMsg"
        Me.Lbl_MdTcpFc08ReceiveMsg.Size = New System.Drawing.Size(130, 30)
        Me.Lbl_MdTcpFc08ReceiveMsg.TabIndex = 129
        Me.Lbl_MdTcpFc08ReceiveMsg.Text = "Receiver Message"
        Me.Lbl_MdTcpFc08ReceiveMsg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl_MdTcpFc08SetValue
        '
        Me.Lbl_MdTcpFc08SetValue.AutoSize = True
        Me.Lbl_MdTcpFc08SetValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdTcpFc08SetValue.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_MdTcpFc08SetValue.Location = New System.Drawing.Point(250, 30)
        Me.Lbl_MdTcpFc08SetValue.Name = "Lbl_MdTcpFc08SetValue"
        Me.Lbl_MdTcpFc08SetValue.Size = New System.Drawing.Size(34, 17)
        Me.Lbl_MdTcpFc08SetValue.TabIndex = 132
        Me.Lbl_MdTcpFc08SetValue.Text = "數值"
        Me.Lbl_MdTcpFc08SetValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Txt_MdTcpFc08ErrorMsg
        '
        Me.Txt_MdTcpFc08ErrorMsg.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdTcpFc08ErrorMsg.Location = New System.Drawing.Point(153, 163)
        Me.Txt_MdTcpFc08ErrorMsg.Name = "Txt_MdTcpFc08ErrorMsg"
        Me.Txt_MdTcpFc08ErrorMsg.ReadOnly = True
        Me.Txt_MdTcpFc08ErrorMsg.Size = New System.Drawing.Size(458, 29)
        Me.Txt_MdTcpFc08ErrorMsg.TabIndex = 130
        '
        'Lbl_MdTcpFc08ErrorMsg
        '
        Me.Lbl_MdTcpFc08ErrorMsg.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdTcpFc08ErrorMsg.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_MdTcpFc08ErrorMsg.Location = New System.Drawing.Point(16, 167)
        Me.Lbl_MdTcpFc08ErrorMsg.Name = "Lbl_MdTcpFc08ErrorMsg"
        Me.Lbl_MdTcpFc08ErrorMsg.Size = New System.Drawing.Size(130, 30)
        Me.Lbl_MdTcpFc08ErrorMsg.TabIndex = 131
        Me.Lbl_MdTcpFc08ErrorMsg.Text = "Error"
        Me.Lbl_MdTcpFc08ErrorMsg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_MdTcpFc08ErrorMsg.Visible = False
        '
        'TabPageTcpFc07
        '
        Me.TabPageTcpFc07.Location = New System.Drawing.Point(4, 26)
        Me.TabPageTcpFc07.Name = "TabPageTcpFc07"
        Me.TabPageTcpFc07.Size = New System.Drawing.Size(1152, 610)
        Me.TabPageTcpFc07.TabIndex = 6
        Me.TabPageTcpFc07.Text = "07  Read Exception Status       "
        Me.TabPageTcpFc07.UseVisualStyleBackColor = True
        '
        'TabPageTcpFc09
        '
        Me.TabPageTcpFc09.Location = New System.Drawing.Point(4, 26)
        Me.TabPageTcpFc09.Name = "TabPageTcpFc09"
        Me.TabPageTcpFc09.Size = New System.Drawing.Size(1152, 610)
        Me.TabPageTcpFc09.TabIndex = 8
        Me.TabPageTcpFc09.Text = "09  Program 484      "
        Me.TabPageTcpFc09.UseVisualStyleBackColor = True
        '
        'TabPageTcpFc10
        '
        Me.TabPageTcpFc10.Location = New System.Drawing.Point(4, 26)
        Me.TabPageTcpFc10.Name = "TabPageTcpFc10"
        Me.TabPageTcpFc10.Size = New System.Drawing.Size(1152, 610)
        Me.TabPageTcpFc10.TabIndex = 9
        Me.TabPageTcpFc10.Text = "10  poll 484      "
        Me.TabPageTcpFc10.UseVisualStyleBackColor = True
        '
        'TabPageTcpFc11
        '
        Me.TabPageTcpFc11.Location = New System.Drawing.Point(4, 26)
        Me.TabPageTcpFc11.Name = "TabPageTcpFc11"
        Me.TabPageTcpFc11.Size = New System.Drawing.Size(1152, 610)
        Me.TabPageTcpFc11.TabIndex = 10
        Me.TabPageTcpFc11.Text = "11  Fetch Comm Evect Counter      "
        Me.TabPageTcpFc11.UseVisualStyleBackColor = True
        '
        'TabPageTcpFc12
        '
        Me.TabPageTcpFc12.Location = New System.Drawing.Point(4, 26)
        Me.TabPageTcpFc12.Name = "TabPageTcpFc12"
        Me.TabPageTcpFc12.Size = New System.Drawing.Size(1152, 610)
        Me.TabPageTcpFc12.TabIndex = 11
        Me.TabPageTcpFc12.Text = "12  Fetch Comm. Event Log      "
        Me.TabPageTcpFc12.UseVisualStyleBackColor = True
        '
        'TabPageTcpFc13
        '
        Me.TabPageTcpFc13.Location = New System.Drawing.Point(4, 26)
        Me.TabPageTcpFc13.Name = "TabPageTcpFc13"
        Me.TabPageTcpFc13.Size = New System.Drawing.Size(1152, 610)
        Me.TabPageTcpFc13.TabIndex = 12
        Me.TabPageTcpFc13.Text = "13  Program Countroller      "
        Me.TabPageTcpFc13.UseVisualStyleBackColor = True
        '
        'TabPageTcpFc14
        '
        Me.TabPageTcpFc14.Location = New System.Drawing.Point(4, 26)
        Me.TabPageTcpFc14.Name = "TabPageTcpFc14"
        Me.TabPageTcpFc14.Size = New System.Drawing.Size(1152, 610)
        Me.TabPageTcpFc14.TabIndex = 13
        Me.TabPageTcpFc14.Text = "14  Poll Countroller      "
        Me.TabPageTcpFc14.UseVisualStyleBackColor = True
        '
        'Lbl_MdTcpFc02SendMsg
        '
        Me.Lbl_MdTcpFc02SendMsg.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdTcpFc02SendMsg.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_MdTcpFc02SendMsg.Location = New System.Drawing.Point(9, 86)
        Me.Lbl_MdTcpFc02SendMsg.Name = "Lbl_MdTcpFc02SendMsg"
        Me.Lbl_MdTcpFc02SendMsg.Size = New System.Drawing.Size(156, 26)
        Me.Lbl_MdTcpFc02SendMsg.TabIndex = 84
        Me.Lbl_MdTcpFc02SendMsg.Text = "Send       Message"
        Me.Lbl_MdTcpFc02SendMsg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl_MdTcpFc02ReceiveMsg
        '
        Me.Lbl_MdTcpFc02ReceiveMsg.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdTcpFc02ReceiveMsg.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_MdTcpFc02ReceiveMsg.Location = New System.Drawing.Point(7, 118)
        Me.Lbl_MdTcpFc02ReceiveMsg.Name = "Lbl_MdTcpFc02ReceiveMsg"
        Me.Lbl_MdTcpFc02ReceiveMsg.Size = New System.Drawing.Size(156, 26)
        Me.Lbl_MdTcpFc02ReceiveMsg.TabIndex = 85
        Me.Lbl_MdTcpFc02ReceiveMsg.Text = "Receiver Message"
        Me.Lbl_MdTcpFc02ReceiveMsg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage_Coil_001_064
        '
        Me.TabPage_Coil_001_064.Controls.Add(Me.GroupBox1)
        Me.TabPage_Coil_001_064.Location = New System.Drawing.Point(4, 29)
        Me.TabPage_Coil_001_064.Name = "TabPage_Coil_001_064"
        Me.TabPage_Coil_001_064.Size = New System.Drawing.Size(776, 448)
        Me.TabPage_Coil_001_064.TabIndex = 3
        Me.TabPage_Coil_001_064.Text = "001 ~ 064"
        Me.TabPage_Coil_001_064.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Txt_str)
        Me.GroupBox1.Controls.Add(Me.Button64)
        Me.GroupBox1.Controls.Add(Me.Button63)
        Me.GroupBox1.Controls.Add(Me.Button62)
        Me.GroupBox1.Controls.Add(Me.Button61)
        Me.GroupBox1.Controls.Add(Me.Button60)
        Me.GroupBox1.Controls.Add(Me.Button59)
        Me.GroupBox1.Controls.Add(Me.Button58)
        Me.GroupBox1.Controls.Add(Me.Button57)
        Me.GroupBox1.Controls.Add(Me.Button56)
        Me.GroupBox1.Controls.Add(Me.Button55)
        Me.GroupBox1.Controls.Add(Me.Button54)
        Me.GroupBox1.Controls.Add(Me.Button53)
        Me.GroupBox1.Controls.Add(Me.Button52)
        Me.GroupBox1.Controls.Add(Me.Button51)
        Me.GroupBox1.Controls.Add(Me.Button50)
        Me.GroupBox1.Controls.Add(Me.Button49)
        Me.GroupBox1.Controls.Add(Me.Button48)
        Me.GroupBox1.Controls.Add(Me.Button47)
        Me.GroupBox1.Controls.Add(Me.Button46)
        Me.GroupBox1.Controls.Add(Me.Button45)
        Me.GroupBox1.Controls.Add(Me.Button44)
        Me.GroupBox1.Controls.Add(Me.Button43)
        Me.GroupBox1.Controls.Add(Me.Button42)
        Me.GroupBox1.Controls.Add(Me.Button41)
        Me.GroupBox1.Controls.Add(Me.Button40)
        Me.GroupBox1.Controls.Add(Me.Button39)
        Me.GroupBox1.Controls.Add(Me.Button38)
        Me.GroupBox1.Controls.Add(Me.Button37)
        Me.GroupBox1.Controls.Add(Me.Button36)
        Me.GroupBox1.Controls.Add(Me.Button35)
        Me.GroupBox1.Controls.Add(Me.Button34)
        Me.GroupBox1.Controls.Add(Me.Button33)
        Me.GroupBox1.Controls.Add(Me.Button32)
        Me.GroupBox1.Controls.Add(Me.Button31)
        Me.GroupBox1.Controls.Add(Me.Button30)
        Me.GroupBox1.Controls.Add(Me.Button29)
        Me.GroupBox1.Controls.Add(Me.Button28)
        Me.GroupBox1.Controls.Add(Me.Button27)
        Me.GroupBox1.Controls.Add(Me.Button26)
        Me.GroupBox1.Controls.Add(Me.Button25)
        Me.GroupBox1.Controls.Add(Me.Button24)
        Me.GroupBox1.Controls.Add(Me.Button23)
        Me.GroupBox1.Controls.Add(Me.Button22)
        Me.GroupBox1.Controls.Add(Me.Button21)
        Me.GroupBox1.Controls.Add(Me.Button20)
        Me.GroupBox1.Controls.Add(Me.Button19)
        Me.GroupBox1.Controls.Add(Me.Button18)
        Me.GroupBox1.Controls.Add(Me.Button17)
        Me.GroupBox1.Controls.Add(Me.Button16)
        Me.GroupBox1.Controls.Add(Me.Button15)
        Me.GroupBox1.Controls.Add(Me.Button14)
        Me.GroupBox1.Controls.Add(Me.Button13)
        Me.GroupBox1.Controls.Add(Me.Button12)
        Me.GroupBox1.Controls.Add(Me.Button11)
        Me.GroupBox1.Controls.Add(Me.Button10)
        Me.GroupBox1.Controls.Add(Me.Button9)
        Me.GroupBox1.Controls.Add(Me.Button8)
        Me.GroupBox1.Controls.Add(Me.Button7)
        Me.GroupBox1.Controls.Add(Me.Button6)
        Me.GroupBox1.Controls.Add(Me.Button5)
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.Pic_ON)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(720, 430)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'Txt_str
        '
        Me.Txt_str.Location = New System.Drawing.Point(707, 10)
        Me.Txt_str.Multiline = True
        Me.Txt_str.Name = "Txt_str"
        Me.Txt_str.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Txt_str.Size = New System.Drawing.Size(53, 95)
        Me.Txt_str.TabIndex = 65
        Me.Txt_str.Visible = False
        '
        'Button64
        '
        Me.Button64.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button64.Location = New System.Drawing.Point(615, 375)
        Me.Button64.Name = "Button64"
        Me.Button64.Size = New System.Drawing.Size(80, 50)
        Me.Button64.TabIndex = 64
        Me.Button64.Text = "Button64"
        Me.Button64.UseVisualStyleBackColor = False
        '
        'Button63
        '
        Me.Button63.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button63.Location = New System.Drawing.Point(615, 325)
        Me.Button63.Name = "Button63"
        Me.Button63.Size = New System.Drawing.Size(80, 50)
        Me.Button63.TabIndex = 63
        Me.Button63.Text = "Button63"
        Me.Button63.UseVisualStyleBackColor = False
        '
        'Button62
        '
        Me.Button62.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button62.Location = New System.Drawing.Point(615, 275)
        Me.Button62.Name = "Button62"
        Me.Button62.Size = New System.Drawing.Size(80, 50)
        Me.Button62.TabIndex = 62
        Me.Button62.Text = "Button62"
        Me.Button62.UseVisualStyleBackColor = False
        '
        'Button61
        '
        Me.Button61.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button61.Location = New System.Drawing.Point(615, 225)
        Me.Button61.Name = "Button61"
        Me.Button61.Size = New System.Drawing.Size(80, 50)
        Me.Button61.TabIndex = 61
        Me.Button61.Text = "Button61"
        Me.Button61.UseVisualStyleBackColor = False
        '
        'Button60
        '
        Me.Button60.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button60.Location = New System.Drawing.Point(530, 375)
        Me.Button60.Name = "Button60"
        Me.Button60.Size = New System.Drawing.Size(80, 50)
        Me.Button60.TabIndex = 60
        Me.Button60.Text = "Button60"
        Me.Button60.UseVisualStyleBackColor = False
        '
        'Button59
        '
        Me.Button59.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button59.Location = New System.Drawing.Point(530, 325)
        Me.Button59.Name = "Button59"
        Me.Button59.Size = New System.Drawing.Size(80, 50)
        Me.Button59.TabIndex = 59
        Me.Button59.Text = "Button59"
        Me.Button59.UseVisualStyleBackColor = False
        '
        'Button58
        '
        Me.Button58.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button58.Location = New System.Drawing.Point(530, 275)
        Me.Button58.Name = "Button58"
        Me.Button58.Size = New System.Drawing.Size(80, 50)
        Me.Button58.TabIndex = 58
        Me.Button58.Text = "Button58"
        Me.Button58.UseVisualStyleBackColor = False
        '
        'Button57
        '
        Me.Button57.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button57.Location = New System.Drawing.Point(530, 225)
        Me.Button57.Name = "Button57"
        Me.Button57.Size = New System.Drawing.Size(80, 50)
        Me.Button57.TabIndex = 57
        Me.Button57.Text = "Button57"
        Me.Button57.UseVisualStyleBackColor = False
        '
        'Button56
        '
        Me.Button56.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button56.Location = New System.Drawing.Point(445, 375)
        Me.Button56.Name = "Button56"
        Me.Button56.Size = New System.Drawing.Size(80, 50)
        Me.Button56.TabIndex = 56
        Me.Button56.Text = "Button56"
        Me.Button56.UseVisualStyleBackColor = False
        '
        'Button55
        '
        Me.Button55.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button55.Location = New System.Drawing.Point(445, 325)
        Me.Button55.Name = "Button55"
        Me.Button55.Size = New System.Drawing.Size(80, 50)
        Me.Button55.TabIndex = 55
        Me.Button55.Text = "Button55"
        Me.Button55.UseVisualStyleBackColor = False
        '
        'Button54
        '
        Me.Button54.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button54.Location = New System.Drawing.Point(445, 275)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(80, 50)
        Me.Button54.TabIndex = 54
        Me.Button54.Text = "Button54"
        Me.Button54.UseVisualStyleBackColor = False
        '
        'Button53
        '
        Me.Button53.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button53.Location = New System.Drawing.Point(445, 225)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(80, 50)
        Me.Button53.TabIndex = 53
        Me.Button53.Text = "Button53"
        Me.Button53.UseVisualStyleBackColor = False
        '
        'Button52
        '
        Me.Button52.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button52.Location = New System.Drawing.Point(360, 375)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(80, 50)
        Me.Button52.TabIndex = 52
        Me.Button52.Text = "Button52"
        Me.Button52.UseVisualStyleBackColor = False
        '
        'Button51
        '
        Me.Button51.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button51.Location = New System.Drawing.Point(360, 325)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(80, 50)
        Me.Button51.TabIndex = 51
        Me.Button51.Text = "Button51"
        Me.Button51.UseVisualStyleBackColor = False
        '
        'Button50
        '
        Me.Button50.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button50.Location = New System.Drawing.Point(360, 275)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(80, 50)
        Me.Button50.TabIndex = 50
        Me.Button50.Text = "Button50"
        Me.Button50.UseVisualStyleBackColor = False
        '
        'Button49
        '
        Me.Button49.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button49.Location = New System.Drawing.Point(360, 225)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(80, 50)
        Me.Button49.TabIndex = 49
        Me.Button49.Text = "Button49"
        Me.Button49.UseVisualStyleBackColor = False
        '
        'Button48
        '
        Me.Button48.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button48.Location = New System.Drawing.Point(260, 375)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(80, 50)
        Me.Button48.TabIndex = 48
        Me.Button48.Text = "Button48"
        Me.Button48.UseVisualStyleBackColor = False
        '
        'Button47
        '
        Me.Button47.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button47.Location = New System.Drawing.Point(260, 325)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(80, 50)
        Me.Button47.TabIndex = 47
        Me.Button47.Text = "Button47"
        Me.Button47.UseVisualStyleBackColor = False
        '
        'Button46
        '
        Me.Button46.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button46.Location = New System.Drawing.Point(260, 275)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(80, 50)
        Me.Button46.TabIndex = 46
        Me.Button46.Text = "Button46"
        Me.Button46.UseVisualStyleBackColor = False
        '
        'Button45
        '
        Me.Button45.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button45.Location = New System.Drawing.Point(260, 225)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(80, 50)
        Me.Button45.TabIndex = 45
        Me.Button45.Text = "Button45"
        Me.Button45.UseVisualStyleBackColor = False
        '
        'Button44
        '
        Me.Button44.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button44.Location = New System.Drawing.Point(174, 375)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(80, 50)
        Me.Button44.TabIndex = 44
        Me.Button44.Text = "Button44"
        Me.Button44.UseVisualStyleBackColor = False
        '
        'Button43
        '
        Me.Button43.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button43.Location = New System.Drawing.Point(174, 325)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(80, 50)
        Me.Button43.TabIndex = 43
        Me.Button43.Text = "Button43"
        Me.Button43.UseVisualStyleBackColor = False
        '
        'Button42
        '
        Me.Button42.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button42.Location = New System.Drawing.Point(174, 275)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(80, 50)
        Me.Button42.TabIndex = 42
        Me.Button42.Text = "Button42"
        Me.Button42.UseVisualStyleBackColor = False
        '
        'Button41
        '
        Me.Button41.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button41.Location = New System.Drawing.Point(174, 225)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(80, 50)
        Me.Button41.TabIndex = 41
        Me.Button41.Text = "Button41"
        Me.Button41.UseVisualStyleBackColor = False
        '
        'Button40
        '
        Me.Button40.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button40.Location = New System.Drawing.Point(88, 375)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(80, 50)
        Me.Button40.TabIndex = 40
        Me.Button40.Text = "Button40"
        Me.Button40.UseVisualStyleBackColor = False
        '
        'Button39
        '
        Me.Button39.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button39.Location = New System.Drawing.Point(88, 325)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(80, 50)
        Me.Button39.TabIndex = 39
        Me.Button39.Text = "Button39"
        Me.Button39.UseVisualStyleBackColor = False
        '
        'Button38
        '
        Me.Button38.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button38.Location = New System.Drawing.Point(88, 275)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(80, 50)
        Me.Button38.TabIndex = 38
        Me.Button38.Text = "Button38"
        Me.Button38.UseVisualStyleBackColor = False
        '
        'Button37
        '
        Me.Button37.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button37.Location = New System.Drawing.Point(88, 225)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(80, 50)
        Me.Button37.TabIndex = 37
        Me.Button37.Text = "Button37"
        Me.Button37.UseVisualStyleBackColor = False
        '
        'Button36
        '
        Me.Button36.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button36.Location = New System.Drawing.Point(5, 375)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(80, 50)
        Me.Button36.TabIndex = 36
        Me.Button36.Text = "Button36"
        Me.Button36.UseVisualStyleBackColor = False
        '
        'Button35
        '
        Me.Button35.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button35.Location = New System.Drawing.Point(5, 325)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(80, 50)
        Me.Button35.TabIndex = 35
        Me.Button35.Text = "Button35"
        Me.Button35.UseVisualStyleBackColor = False
        '
        'Button34
        '
        Me.Button34.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button34.Location = New System.Drawing.Point(5, 275)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(80, 50)
        Me.Button34.TabIndex = 34
        Me.Button34.Text = "Button34"
        Me.Button34.UseVisualStyleBackColor = False
        '
        'Button33
        '
        Me.Button33.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button33.Location = New System.Drawing.Point(5, 225)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(80, 50)
        Me.Button33.TabIndex = 33
        Me.Button33.Text = "Button33"
        Me.Button33.UseVisualStyleBackColor = False
        '
        'Button32
        '
        Me.Button32.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button32.Location = New System.Drawing.Point(615, 155)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(80, 50)
        Me.Button32.TabIndex = 32
        Me.Button32.Text = "Button32"
        Me.Button32.UseVisualStyleBackColor = False
        '
        'Button31
        '
        Me.Button31.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button31.Location = New System.Drawing.Point(615, 105)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(80, 50)
        Me.Button31.TabIndex = 31
        Me.Button31.Text = "Button31"
        Me.Button31.UseVisualStyleBackColor = False
        '
        'Button30
        '
        Me.Button30.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button30.Location = New System.Drawing.Point(615, 55)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(80, 50)
        Me.Button30.TabIndex = 30
        Me.Button30.Text = "Button30"
        Me.Button30.UseVisualStyleBackColor = False
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button29.Location = New System.Drawing.Point(615, 5)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(80, 50)
        Me.Button29.TabIndex = 29
        Me.Button29.Text = "Button29"
        Me.Button29.UseVisualStyleBackColor = False
        '
        'Button28
        '
        Me.Button28.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button28.Location = New System.Drawing.Point(530, 155)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(80, 50)
        Me.Button28.TabIndex = 28
        Me.Button28.Text = "Button28"
        Me.Button28.UseVisualStyleBackColor = False
        '
        'Button27
        '
        Me.Button27.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button27.Location = New System.Drawing.Point(530, 105)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(80, 50)
        Me.Button27.TabIndex = 27
        Me.Button27.Text = "Button27"
        Me.Button27.UseVisualStyleBackColor = False
        '
        'Button26
        '
        Me.Button26.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button26.Location = New System.Drawing.Point(530, 55)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(80, 50)
        Me.Button26.TabIndex = 26
        Me.Button26.Text = "Button26"
        Me.Button26.UseVisualStyleBackColor = False
        '
        'Button25
        '
        Me.Button25.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button25.Location = New System.Drawing.Point(530, 5)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(80, 50)
        Me.Button25.TabIndex = 25
        Me.Button25.Text = "Button25"
        Me.Button25.UseVisualStyleBackColor = False
        '
        'Button24
        '
        Me.Button24.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button24.Location = New System.Drawing.Point(445, 155)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(80, 50)
        Me.Button24.TabIndex = 24
        Me.Button24.Text = "Button24"
        Me.Button24.UseVisualStyleBackColor = False
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button23.Location = New System.Drawing.Point(445, 105)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(80, 50)
        Me.Button23.TabIndex = 23
        Me.Button23.Text = "Button23"
        Me.Button23.UseVisualStyleBackColor = False
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button22.Location = New System.Drawing.Point(445, 55)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(80, 50)
        Me.Button22.TabIndex = 22
        Me.Button22.Text = "Button22"
        Me.Button22.UseVisualStyleBackColor = False
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button21.Location = New System.Drawing.Point(445, 5)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(80, 50)
        Me.Button21.TabIndex = 21
        Me.Button21.Text = "Button21"
        Me.Button21.UseVisualStyleBackColor = False
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button20.Location = New System.Drawing.Point(360, 155)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(80, 50)
        Me.Button20.TabIndex = 20
        Me.Button20.Text = "Button20"
        Me.Button20.UseVisualStyleBackColor = False
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button19.Location = New System.Drawing.Point(360, 105)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(80, 50)
        Me.Button19.TabIndex = 19
        Me.Button19.Text = "Button19"
        Me.Button19.UseVisualStyleBackColor = False
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button18.Location = New System.Drawing.Point(360, 55)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(80, 50)
        Me.Button18.TabIndex = 18
        Me.Button18.Text = "Button18"
        Me.Button18.UseVisualStyleBackColor = False
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button17.Location = New System.Drawing.Point(360, 5)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(80, 50)
        Me.Button17.TabIndex = 17
        Me.Button17.Text = "Button17"
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button16.Location = New System.Drawing.Point(260, 155)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(80, 50)
        Me.Button16.TabIndex = 16
        Me.Button16.Text = "Button16"
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button15.Location = New System.Drawing.Point(260, 105)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(80, 50)
        Me.Button15.TabIndex = 15
        Me.Button15.Text = "Button15"
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button14.Location = New System.Drawing.Point(260, 55)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(80, 50)
        Me.Button14.TabIndex = 14
        Me.Button14.Text = "Button14"
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button13.Location = New System.Drawing.Point(260, 5)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(80, 50)
        Me.Button13.TabIndex = 13
        Me.Button13.Text = "Button13"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button12.Location = New System.Drawing.Point(175, 155)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(80, 50)
        Me.Button12.TabIndex = 12
        Me.Button12.Text = "Button12"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button11.Location = New System.Drawing.Point(175, 105)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(80, 50)
        Me.Button11.TabIndex = 11
        Me.Button11.Text = "Button11"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button10.Location = New System.Drawing.Point(175, 55)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(80, 50)
        Me.Button10.TabIndex = 10
        Me.Button10.Text = "Button10"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button9.Location = New System.Drawing.Point(175, 5)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(80, 50)
        Me.Button9.TabIndex = 9
        Me.Button9.Text = "Button9"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button8.Location = New System.Drawing.Point(90, 155)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(80, 50)
        Me.Button8.TabIndex = 8
        Me.Button8.Text = "Button8"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button7.Location = New System.Drawing.Point(90, 105)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(80, 50)
        Me.Button7.TabIndex = 7
        Me.Button7.Text = "Button7"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button6.Location = New System.Drawing.Point(90, 55)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(80, 50)
        Me.Button6.TabIndex = 6
        Me.Button6.Text = "Button6"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button5.Location = New System.Drawing.Point(90, 5)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(80, 50)
        Me.Button5.TabIndex = 5
        Me.Button5.Text = "Button5"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button4.Location = New System.Drawing.Point(5, 155)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(80, 50)
        Me.Button4.TabIndex = 4
        Me.Button4.Text = "Button4"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button3.Location = New System.Drawing.Point(6, 105)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(80, 50)
        Me.Button3.TabIndex = 3
        Me.Button3.Text = "Button3"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button2.Location = New System.Drawing.Point(5, 55)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(80, 50)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "Button2"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Pic_ON
        '
        Me.Pic_ON.Location = New System.Drawing.Point(711, 111)
        Me.Pic_ON.Name = "Pic_ON"
        Me.Pic_ON.Size = New System.Drawing.Size(49, 57)
        Me.Pic_ON.TabIndex = 1
        Me.Pic_ON.TabStop = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button1.Location = New System.Drawing.Point(5, 5)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(80, 50)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'TabPage_Coil_064_128
        '
        Me.TabPage_Coil_064_128.Controls.Add(Me.GroupBox2)
        Me.TabPage_Coil_064_128.Location = New System.Drawing.Point(4, 29)
        Me.TabPage_Coil_064_128.Name = "TabPage_Coil_064_128"
        Me.TabPage_Coil_064_128.Size = New System.Drawing.Size(776, 448)
        Me.TabPage_Coil_064_128.TabIndex = 10
        Me.TabPage_Coil_064_128.Text = "064 ~ 128"
        Me.TabPage_Coil_064_128.UseVisualStyleBackColor = True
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
        Me.GroupBox2.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(700, 430)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        '
        'Button65
        '
        Me.Button65.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button65.Location = New System.Drawing.Point(5, 5)
        Me.Button65.Name = "Button65"
        Me.Button65.Size = New System.Drawing.Size(80, 50)
        Me.Button65.TabIndex = 64
        Me.Button65.Text = "Button65"
        Me.Button65.UseVisualStyleBackColor = False
        '
        'Button66
        '
        Me.Button66.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button66.Location = New System.Drawing.Point(5, 55)
        Me.Button66.Name = "Button66"
        Me.Button66.Size = New System.Drawing.Size(80, 50)
        Me.Button66.TabIndex = 63
        Me.Button66.Text = "Button66"
        Me.Button66.UseVisualStyleBackColor = False
        '
        'Button67
        '
        Me.Button67.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button67.Location = New System.Drawing.Point(5, 105)
        Me.Button67.Name = "Button67"
        Me.Button67.Size = New System.Drawing.Size(80, 50)
        Me.Button67.TabIndex = 62
        Me.Button67.Text = "Button67"
        Me.Button67.UseVisualStyleBackColor = False
        '
        'Button68
        '
        Me.Button68.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button68.Location = New System.Drawing.Point(5, 155)
        Me.Button68.Name = "Button68"
        Me.Button68.Size = New System.Drawing.Size(80, 50)
        Me.Button68.TabIndex = 61
        Me.Button68.Text = "Button68"
        Me.Button68.UseVisualStyleBackColor = False
        '
        'Button69
        '
        Me.Button69.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button69.Location = New System.Drawing.Point(90, 5)
        Me.Button69.Name = "Button69"
        Me.Button69.Size = New System.Drawing.Size(80, 50)
        Me.Button69.TabIndex = 60
        Me.Button69.Text = "Button69"
        Me.Button69.UseVisualStyleBackColor = False
        '
        'Button70
        '
        Me.Button70.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button70.Location = New System.Drawing.Point(90, 55)
        Me.Button70.Name = "Button70"
        Me.Button70.Size = New System.Drawing.Size(80, 50)
        Me.Button70.TabIndex = 59
        Me.Button70.Text = "Button70"
        Me.Button70.UseVisualStyleBackColor = False
        '
        'Button71
        '
        Me.Button71.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button71.Location = New System.Drawing.Point(90, 105)
        Me.Button71.Name = "Button71"
        Me.Button71.Size = New System.Drawing.Size(80, 50)
        Me.Button71.TabIndex = 58
        Me.Button71.Text = "Button71"
        Me.Button71.UseVisualStyleBackColor = False
        '
        'Button72
        '
        Me.Button72.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button72.Location = New System.Drawing.Point(90, 155)
        Me.Button72.Name = "Button72"
        Me.Button72.Size = New System.Drawing.Size(80, 50)
        Me.Button72.TabIndex = 57
        Me.Button72.Text = "Button72"
        Me.Button72.UseVisualStyleBackColor = False
        '
        'Button73
        '
        Me.Button73.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button73.Location = New System.Drawing.Point(175, 5)
        Me.Button73.Name = "Button73"
        Me.Button73.Size = New System.Drawing.Size(80, 50)
        Me.Button73.TabIndex = 56
        Me.Button73.Text = "Button73"
        Me.Button73.UseVisualStyleBackColor = False
        '
        'Button74
        '
        Me.Button74.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button74.Location = New System.Drawing.Point(175, 55)
        Me.Button74.Name = "Button74"
        Me.Button74.Size = New System.Drawing.Size(80, 50)
        Me.Button74.TabIndex = 55
        Me.Button74.Text = "Button74"
        Me.Button74.UseVisualStyleBackColor = False
        '
        'Button75
        '
        Me.Button75.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button75.Location = New System.Drawing.Point(175, 105)
        Me.Button75.Name = "Button75"
        Me.Button75.Size = New System.Drawing.Size(80, 50)
        Me.Button75.TabIndex = 54
        Me.Button75.Text = "Button75"
        Me.Button75.UseVisualStyleBackColor = False
        '
        'Button76
        '
        Me.Button76.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button76.Location = New System.Drawing.Point(175, 155)
        Me.Button76.Name = "Button76"
        Me.Button76.Size = New System.Drawing.Size(80, 50)
        Me.Button76.TabIndex = 53
        Me.Button76.Text = "Button76"
        Me.Button76.UseVisualStyleBackColor = False
        '
        'Button77
        '
        Me.Button77.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button77.Location = New System.Drawing.Point(260, 5)
        Me.Button77.Name = "Button77"
        Me.Button77.Size = New System.Drawing.Size(80, 50)
        Me.Button77.TabIndex = 52
        Me.Button77.Text = "Button77"
        Me.Button77.UseVisualStyleBackColor = False
        '
        'Button78
        '
        Me.Button78.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button78.Location = New System.Drawing.Point(260, 55)
        Me.Button78.Name = "Button78"
        Me.Button78.Size = New System.Drawing.Size(80, 50)
        Me.Button78.TabIndex = 51
        Me.Button78.Text = "Button78"
        Me.Button78.UseVisualStyleBackColor = False
        '
        'Button79
        '
        Me.Button79.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button79.Location = New System.Drawing.Point(260, 105)
        Me.Button79.Name = "Button79"
        Me.Button79.Size = New System.Drawing.Size(80, 50)
        Me.Button79.TabIndex = 50
        Me.Button79.Text = "Button79"
        Me.Button79.UseVisualStyleBackColor = False
        '
        'Button80
        '
        Me.Button80.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button80.Location = New System.Drawing.Point(260, 155)
        Me.Button80.Name = "Button80"
        Me.Button80.Size = New System.Drawing.Size(80, 50)
        Me.Button80.TabIndex = 49
        Me.Button80.Text = "Button80"
        Me.Button80.UseVisualStyleBackColor = False
        '
        'Button81
        '
        Me.Button81.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button81.Location = New System.Drawing.Point(360, 5)
        Me.Button81.Name = "Button81"
        Me.Button81.Size = New System.Drawing.Size(80, 50)
        Me.Button81.TabIndex = 48
        Me.Button81.Text = "Button81"
        Me.Button81.UseVisualStyleBackColor = False
        '
        'Button82
        '
        Me.Button82.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button82.Location = New System.Drawing.Point(360, 55)
        Me.Button82.Name = "Button82"
        Me.Button82.Size = New System.Drawing.Size(80, 50)
        Me.Button82.TabIndex = 47
        Me.Button82.Text = "Button82"
        Me.Button82.UseVisualStyleBackColor = False
        '
        'Button83
        '
        Me.Button83.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button83.Location = New System.Drawing.Point(360, 105)
        Me.Button83.Name = "Button83"
        Me.Button83.Size = New System.Drawing.Size(80, 50)
        Me.Button83.TabIndex = 46
        Me.Button83.Text = "Button83"
        Me.Button83.UseVisualStyleBackColor = False
        '
        'Button84
        '
        Me.Button84.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button84.Location = New System.Drawing.Point(360, 155)
        Me.Button84.Name = "Button84"
        Me.Button84.Size = New System.Drawing.Size(80, 50)
        Me.Button84.TabIndex = 45
        Me.Button84.Text = "Button84"
        Me.Button84.UseVisualStyleBackColor = False
        '
        'Button85
        '
        Me.Button85.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button85.Location = New System.Drawing.Point(445, 5)
        Me.Button85.Name = "Button85"
        Me.Button85.Size = New System.Drawing.Size(80, 50)
        Me.Button85.TabIndex = 44
        Me.Button85.Text = "Button85"
        Me.Button85.UseVisualStyleBackColor = False
        '
        'Button86
        '
        Me.Button86.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button86.Location = New System.Drawing.Point(445, 55)
        Me.Button86.Name = "Button86"
        Me.Button86.Size = New System.Drawing.Size(80, 50)
        Me.Button86.TabIndex = 43
        Me.Button86.Text = "Button86"
        Me.Button86.UseVisualStyleBackColor = False
        '
        'Button87
        '
        Me.Button87.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button87.Location = New System.Drawing.Point(445, 105)
        Me.Button87.Name = "Button87"
        Me.Button87.Size = New System.Drawing.Size(80, 50)
        Me.Button87.TabIndex = 42
        Me.Button87.Text = "Button87"
        Me.Button87.UseVisualStyleBackColor = False
        '
        'Button88
        '
        Me.Button88.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button88.Location = New System.Drawing.Point(445, 155)
        Me.Button88.Name = "Button88"
        Me.Button88.Size = New System.Drawing.Size(80, 50)
        Me.Button88.TabIndex = 41
        Me.Button88.Text = "Button88"
        Me.Button88.UseVisualStyleBackColor = False
        '
        'Button89
        '
        Me.Button89.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button89.Location = New System.Drawing.Point(530, 5)
        Me.Button89.Name = "Button89"
        Me.Button89.Size = New System.Drawing.Size(80, 50)
        Me.Button89.TabIndex = 40
        Me.Button89.Text = "Button89"
        Me.Button89.UseVisualStyleBackColor = False
        '
        'Button90
        '
        Me.Button90.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button90.Location = New System.Drawing.Point(530, 55)
        Me.Button90.Name = "Button90"
        Me.Button90.Size = New System.Drawing.Size(80, 50)
        Me.Button90.TabIndex = 39
        Me.Button90.Text = "Button90"
        Me.Button90.UseVisualStyleBackColor = False
        '
        'Button91
        '
        Me.Button91.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button91.Location = New System.Drawing.Point(530, 105)
        Me.Button91.Name = "Button91"
        Me.Button91.Size = New System.Drawing.Size(80, 50)
        Me.Button91.TabIndex = 38
        Me.Button91.Text = "Button91"
        Me.Button91.UseVisualStyleBackColor = False
        '
        'Button92
        '
        Me.Button92.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button92.Location = New System.Drawing.Point(530, 155)
        Me.Button92.Name = "Button92"
        Me.Button92.Size = New System.Drawing.Size(80, 50)
        Me.Button92.TabIndex = 37
        Me.Button92.Text = "Button92"
        Me.Button92.UseVisualStyleBackColor = False
        '
        'Button93
        '
        Me.Button93.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button93.Location = New System.Drawing.Point(615, 5)
        Me.Button93.Name = "Button93"
        Me.Button93.Size = New System.Drawing.Size(80, 50)
        Me.Button93.TabIndex = 36
        Me.Button93.Text = "Button93"
        Me.Button93.UseVisualStyleBackColor = False
        '
        'Button94
        '
        Me.Button94.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button94.Location = New System.Drawing.Point(615, 55)
        Me.Button94.Name = "Button94"
        Me.Button94.Size = New System.Drawing.Size(80, 50)
        Me.Button94.TabIndex = 35
        Me.Button94.Text = "Button94"
        Me.Button94.UseVisualStyleBackColor = False
        '
        'Button95
        '
        Me.Button95.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button95.Location = New System.Drawing.Point(615, 105)
        Me.Button95.Name = "Button95"
        Me.Button95.Size = New System.Drawing.Size(80, 50)
        Me.Button95.TabIndex = 34
        Me.Button95.Text = "Button95"
        Me.Button95.UseVisualStyleBackColor = False
        '
        'Button96
        '
        Me.Button96.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button96.Location = New System.Drawing.Point(615, 155)
        Me.Button96.Name = "Button96"
        Me.Button96.Size = New System.Drawing.Size(80, 50)
        Me.Button96.TabIndex = 33
        Me.Button96.Text = "Button96"
        Me.Button96.UseVisualStyleBackColor = False
        '
        'Button97
        '
        Me.Button97.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button97.Location = New System.Drawing.Point(5, 225)
        Me.Button97.Name = "Button97"
        Me.Button97.Size = New System.Drawing.Size(80, 50)
        Me.Button97.TabIndex = 32
        Me.Button97.Text = "Button97"
        Me.Button97.UseVisualStyleBackColor = False
        '
        'Button98
        '
        Me.Button98.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button98.Location = New System.Drawing.Point(5, 275)
        Me.Button98.Name = "Button98"
        Me.Button98.Size = New System.Drawing.Size(80, 50)
        Me.Button98.TabIndex = 31
        Me.Button98.Text = "Button98"
        Me.Button98.UseVisualStyleBackColor = False
        '
        'Button99
        '
        Me.Button99.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button99.Location = New System.Drawing.Point(5, 325)
        Me.Button99.Name = "Button99"
        Me.Button99.Size = New System.Drawing.Size(80, 50)
        Me.Button99.TabIndex = 30
        Me.Button99.Text = "Button99"
        Me.Button99.UseVisualStyleBackColor = False
        '
        'Button100
        '
        Me.Button100.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button100.Location = New System.Drawing.Point(5, 375)
        Me.Button100.Name = "Button100"
        Me.Button100.Size = New System.Drawing.Size(80, 50)
        Me.Button100.TabIndex = 29
        Me.Button100.Text = "Button100"
        Me.Button100.UseVisualStyleBackColor = False
        '
        'Button101
        '
        Me.Button101.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button101.Location = New System.Drawing.Point(90, 225)
        Me.Button101.Name = "Button101"
        Me.Button101.Size = New System.Drawing.Size(80, 50)
        Me.Button101.TabIndex = 28
        Me.Button101.Text = "Button101"
        Me.Button101.UseVisualStyleBackColor = False
        '
        'Button102
        '
        Me.Button102.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button102.Location = New System.Drawing.Point(90, 275)
        Me.Button102.Name = "Button102"
        Me.Button102.Size = New System.Drawing.Size(80, 50)
        Me.Button102.TabIndex = 27
        Me.Button102.Text = "Button102"
        Me.Button102.UseVisualStyleBackColor = False
        '
        'Button103
        '
        Me.Button103.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button103.Location = New System.Drawing.Point(90, 325)
        Me.Button103.Name = "Button103"
        Me.Button103.Size = New System.Drawing.Size(80, 50)
        Me.Button103.TabIndex = 26
        Me.Button103.Text = "Button103"
        Me.Button103.UseVisualStyleBackColor = False
        '
        'Button104
        '
        Me.Button104.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button104.Location = New System.Drawing.Point(90, 375)
        Me.Button104.Name = "Button104"
        Me.Button104.Size = New System.Drawing.Size(80, 50)
        Me.Button104.TabIndex = 25
        Me.Button104.Text = "Button104"
        Me.Button104.UseVisualStyleBackColor = False
        '
        'Button105
        '
        Me.Button105.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button105.Location = New System.Drawing.Point(175, 225)
        Me.Button105.Name = "Button105"
        Me.Button105.Size = New System.Drawing.Size(80, 50)
        Me.Button105.TabIndex = 24
        Me.Button105.Text = "Button105"
        Me.Button105.UseVisualStyleBackColor = False
        '
        'Button106
        '
        Me.Button106.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button106.Location = New System.Drawing.Point(175, 275)
        Me.Button106.Name = "Button106"
        Me.Button106.Size = New System.Drawing.Size(80, 50)
        Me.Button106.TabIndex = 23
        Me.Button106.Text = "Button106"
        Me.Button106.UseVisualStyleBackColor = False
        '
        'Button107
        '
        Me.Button107.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button107.Location = New System.Drawing.Point(175, 325)
        Me.Button107.Name = "Button107"
        Me.Button107.Size = New System.Drawing.Size(80, 50)
        Me.Button107.TabIndex = 22
        Me.Button107.Text = "Button107"
        Me.Button107.UseVisualStyleBackColor = False
        '
        'Button108
        '
        Me.Button108.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button108.Location = New System.Drawing.Point(175, 375)
        Me.Button108.Name = "Button108"
        Me.Button108.Size = New System.Drawing.Size(80, 50)
        Me.Button108.TabIndex = 21
        Me.Button108.Text = "Button108"
        Me.Button108.UseVisualStyleBackColor = False
        '
        'Button109
        '
        Me.Button109.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button109.Location = New System.Drawing.Point(260, 225)
        Me.Button109.Name = "Button109"
        Me.Button109.Size = New System.Drawing.Size(80, 50)
        Me.Button109.TabIndex = 20
        Me.Button109.Text = "Button109"
        Me.Button109.UseVisualStyleBackColor = False
        '
        'Button110
        '
        Me.Button110.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button110.Location = New System.Drawing.Point(260, 275)
        Me.Button110.Name = "Button110"
        Me.Button110.Size = New System.Drawing.Size(80, 50)
        Me.Button110.TabIndex = 19
        Me.Button110.Text = "Button110"
        Me.Button110.UseVisualStyleBackColor = False
        '
        'Button111
        '
        Me.Button111.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button111.Location = New System.Drawing.Point(260, 325)
        Me.Button111.Name = "Button111"
        Me.Button111.Size = New System.Drawing.Size(80, 50)
        Me.Button111.TabIndex = 18
        Me.Button111.Text = "Button111"
        Me.Button111.UseVisualStyleBackColor = False
        '
        'Button112
        '
        Me.Button112.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button112.Location = New System.Drawing.Point(260, 375)
        Me.Button112.Name = "Button112"
        Me.Button112.Size = New System.Drawing.Size(80, 50)
        Me.Button112.TabIndex = 17
        Me.Button112.Text = "Button112"
        Me.Button112.UseVisualStyleBackColor = False
        '
        'Button113
        '
        Me.Button113.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button113.Location = New System.Drawing.Point(360, 225)
        Me.Button113.Name = "Button113"
        Me.Button113.Size = New System.Drawing.Size(80, 50)
        Me.Button113.TabIndex = 16
        Me.Button113.Text = "Button113"
        Me.Button113.UseVisualStyleBackColor = False
        '
        'Button114
        '
        Me.Button114.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button114.Location = New System.Drawing.Point(360, 275)
        Me.Button114.Name = "Button114"
        Me.Button114.Size = New System.Drawing.Size(80, 50)
        Me.Button114.TabIndex = 15
        Me.Button114.Text = "Button114"
        Me.Button114.UseVisualStyleBackColor = False
        '
        'Button115
        '
        Me.Button115.BackColor = System.Drawing.Color.MediumSeaGreen
    End Sub
End Class
