Partial Class Form_08_MitsubishiFX
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart10()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_08_MitsubishiFX))
        Me.CmbStopBit.Name = "CmbStopBit"
        Me.CmbStopBit.Size = New System.Drawing.Size(63, 24)
        Me.CmbStopBit.TabIndex = 36
        Me.CmbStopBit.Visible = False
        Me.BtnCloseComport.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCloseComport.Location = New System.Drawing.Point(320, 18)
        Me.BtnCloseComport.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BtnCloseComport.Name = "BtnCloseComport"
        Me.BtnCloseComport.Size = New System.Drawing.Size(117, 29)
        Me.BtnCloseComport.TabIndex = 54
        Me.BtnCloseComport.Text = "Close ComPort"
        Me.BtnCloseComport.UseVisualStyleBackColor = True
        Me.Label_DataBit.AutoSize = True
        Me.Label_DataBit.BackColor = System.Drawing.SystemColors.Control
        Me.Label_DataBit.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DataBit.Location = New System.Drawing.Point(128, 23)
        Me.Label_DataBit.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_DataBit.Name = "Label_DataBit"
        Me.Label_DataBit.Size = New System.Drawing.Size(72, 16)
        Me.Label_DataBit.TabIndex = 37
        Me.Label_DataBit.Text = "資料位元"
        Me.Label_DataBit.Visible = False
        Me.CmbBaud.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbBaud.FormattingEnabled = True
        Me.CmbBaud.Location = New System.Drawing.Point(65, 42)
        Me.CmbBaud.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CmbBaud.Name = "CmbBaud"
        Me.CmbBaud.Size = New System.Drawing.Size(63, 24)
        Me.CmbBaud.TabIndex = 33
        Me.CmbBaud.Visible = False
        Me.CmbCOM.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbCOM.FormattingEnabled = True
        Me.CmbCOM.Location = New System.Drawing.Point(11, 42)
        Me.CmbCOM.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CmbCOM.Name = "CmbCOM"
        Me.CmbCOM.Size = New System.Drawing.Size(63, 24)
        Me.CmbCOM.TabIndex = 4
        Me.Label_StopBit.AutoSize = True
        Me.Label_StopBit.BackColor = System.Drawing.SystemColors.Control
        Me.Label_StopBit.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_StopBit.Location = New System.Drawing.Point(242, 23)
        Me.Label_StopBit.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_StopBit.Name = "Label_StopBit"
        Me.Label_StopBit.Size = New System.Drawing.Size(72, 16)
        Me.Label_StopBit.TabIndex = 38
        Me.Label_StopBit.Text = "停止位元"
        Me.Label_StopBit.Visible = False
        Me.CmbParity.Enabled = False
        Me.CmbParity.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbParity.FormattingEnabled = True
        Me.CmbParity.Location = New System.Drawing.Point(188, 42)
        Me.CmbParity.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CmbParity.Name = "CmbParity"
        Me.CmbParity.Size = New System.Drawing.Size(63, 24)
        Me.CmbParity.TabIndex = 39
        Me.CmbParity.Visible = False
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.SystemColors.Control
        Me.Label14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(192, 23)
        Me.Label14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(72, 16)
        Me.Label14.TabIndex = 40
        Me.Label14.Text = "同位檢查"
        Me.Label14.Visible = False
        Me.Label1_select.AutoSize = True
        Me.Label1_select.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_select.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_select.Location = New System.Drawing.Point(13, 23)
        Me.Label1_select.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1_select.Name = "Label1_select"
        Me.Label1_select.Size = New System.Drawing.Size(63, 16)
        Me.Label1_select.TabIndex = 10
        Me.Label1_select.Text = "Com Port"
        Me.Txt_PcHaveComPort.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Txt_PcHaveComPort.Location = New System.Drawing.Point(602, 15)
        Me.Txt_PcHaveComPort.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_PcHaveComPort.Multiline = True
        Me.Txt_PcHaveComPort.Name = "Txt_PcHaveComPort"
        Me.Txt_PcHaveComPort.ReadOnly = True
        Me.Txt_PcHaveComPort.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Txt_PcHaveComPort.Size = New System.Drawing.Size(117, 80)
        Me.Txt_PcHaveComPort.TabIndex = 51
        Me.Btn_refresh_comport.Location = New System.Drawing.Point(531, 15)
        Me.Btn_refresh_comport.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_refresh_comport.Name = "Btn_refresh_comport"
        Me.Btn_refresh_comport.Size = New System.Drawing.Size(67, 80)
        Me.Btn_refresh_comport.TabIndex = 28
        Me.Btn_refresh_comport.Text = "Refresh " & vbCrLf & "Com " & vbCrLf & "Port"
        Me.Btn_refresh_comport.UseVisualStyleBackColor = True
        Me.TabPage_Specification.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_Specification.Controls.Add(Me.TextBox1)
        Me.TabPage_Specification.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_Specification.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPage_Specification.Name = "TabPage_Specification"
        Me.TabPage_Specification.Size = New System.Drawing.Size(727, 596)
        Me.TabPage_Specification.TabIndex = 2
        Me.TextBox1.Enabled = False
        Me.TextBox1.Font = New System.Drawing.Font("Inconsolata", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(78, 10)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(550, 681)
        Me.TextBox1.TabIndex = 0
        Me.TextBox1.Text = resources.GetString("TextBox1.Text")
        Me.TextBox1.Visible = False
        Me.TabPage_ComportAllMode.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_ComportAllMode.Controls.Add(Me.GroupBox_All_mode)
        Me.TabPage_ComportAllMode.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_ComportAllMode.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPage_ComportAllMode.Name = "TabPage_ComportAllMode"
        Me.TabPage_ComportAllMode.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPage_ComportAllMode.Size = New System.Drawing.Size(727, 596)
        Me.TabPage_ComportAllMode.TabIndex = 0
        Me.GroupBox_All_mode.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox_All_mode.Controls.Add(Me.GroupBox_send_hex_word_hex)
        Me.GroupBox_All_mode.Controls.Add(Me.GroupBox_SendTime)
        Me.GroupBox_All_mode.Controls.Add(Me.GroupBox_send_ModbusAsscii)
        Me.GroupBox_All_mode.Controls.Add(Me.GroupBox_3_ModbusRTU)
        Me.GroupBox_All_mode.Controls.Add(Me.GroupBox_2_sendHEX)
        Me.GroupBox_All_mode.Controls.Add(Me.GroupBox_RS232_Pin_Detect)
        Me.GroupBox_All_mode.Controls.Add(Me.GroupBox_allmode_Receive)
        Me.GroupBox_All_mode.Controls.Add(Me.GroupBox_Encoding)
        Me.GroupBox_All_mode.Location = New System.Drawing.Point(26, 28)
        Me.GroupBox_All_mode.Margin = New System.Windows.Forms.Padding(0)
        Me.GroupBox_All_mode.Name = "GroupBox_All_mode"
        Me.GroupBox_All_mode.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox_All_mode.Size = New System.Drawing.Size(789, 710)
        Me.GroupBox_All_mode.TabIndex = 49
        Me.GroupBox_All_mode.TabStop = False
        Me.GroupBox_All_mode.Text = "Com port"
        Me.GroupBox_All_mode.Visible = False
        Me.GroupBox_send_hex_word_hex.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupBox_send_hex_word_hex.Controls.Add(Me.Txt_checksum)
        Me.GroupBox_send_hex_word_hex.Controls.Add(Me.CheckBox_continue_SendText_allmode)
        Me.GroupBox_send_hex_word_hex.Controls.Add(Me.TxtSend_Text_head)
        Me.GroupBox_send_hex_word_hex.Controls.Add(Me.TxtSend_Text_tail)
        Me.GroupBox_send_hex_word_hex.Controls.Add(Me.TxtSend_Text)
        Me.GroupBox_send_hex_word_hex.Controls.Add(Me.BtnSend_Text)
        Me.GroupBox_send_hex_word_hex.Location = New System.Drawing.Point(12, 107)
        Me.GroupBox_send_hex_word_hex.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox_send_hex_word_hex.Name = "GroupBox_send_hex_word_hex"
        Me.GroupBox_send_hex_word_hex.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox_send_hex_word_hex.Size = New System.Drawing.Size(568, 67)
        Me.GroupBox_send_hex_word_hex.TabIndex = 85
        Me.GroupBox_send_hex_word_hex.TabStop = False
        Me.GroupBox_send_hex_word_hex.Text = "傳送      HEX + 文字 + HEX"
        Me.Txt_checksum.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_checksum.Location = New System.Drawing.Point(323, 17)
        Me.Txt_checksum.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_checksum.MaxLength = 2000
        Me.Txt_checksum.Name = "Txt_checksum"
        Me.Txt_checksum.Size = New System.Drawing.Size(72, 32)
        Me.Txt_checksum.TabIndex = 81
        Me.CheckBox_continue_SendText_allmode.AutoSize = True
        Me.CheckBox_continue_SendText_allmode.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox_continue_SendText_allmode.Location = New System.Drawing.Point(490, 17)
        Me.CheckBox_continue_SendText_allmode.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CheckBox_continue_SendText_allmode.Name = "CheckBox_continue_SendText_allmode"
        Me.CheckBox_continue_SendText_allmode.Size = New System.Drawing.Size(91, 20)
        Me.CheckBox_continue_SendText_allmode.TabIndex = 80
        Me.CheckBox_continue_SendText_allmode.Text = "連續傳送"
        Me.CheckBox_continue_SendText_allmode.UseVisualStyleBackColor = False
        Me.TxtSend_Text_head.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSend_Text_head.Location = New System.Drawing.Point(9, 17)
        Me.TxtSend_Text_head.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TxtSend_Text_head.Name = "TxtSend_Text_head"
        Me.TxtSend_Text_head.Size = New System.Drawing.Size(32, 32)
        Me.TxtSend_Text_head.TabIndex = 64
        Me.TxtSend_Text_head.Text = "02"
        Me.TxtSend_Text_tail.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSend_Text_tail.Location = New System.Drawing.Point(288, 17)
        Me.TxtSend_Text_tail.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TxtSend_Text_tail.Name = "TxtSend_Text_tail"
        Me.TxtSend_Text_tail.Size = New System.Drawing.Size(34, 32)
        Me.TxtSend_Text_tail.TabIndex = 63
        Me.TxtSend_Text_tail.Text = "03"
        Me.TxtSend_Text.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSend_Text.Location = New System.Drawing.Point(45, 17)
        Me.TxtSend_Text.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TxtSend_Text.MaxLength = 2000
        Me.TxtSend_Text.Name = "TxtSend_Text"
        Me.TxtSend_Text.Size = New System.Drawing.Size(234, 32)
        Me.TxtSend_Text.TabIndex = 30
        Me.TxtSend_Text.Text = "010F604"
        Me.BtnSend_Text.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.BtnSend_Text.Location = New System.Drawing.Point(404, 17)
        Me.BtnSend_Text.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BtnSend_Text.Name = "BtnSend_Text"
        Me.BtnSend_Text.Size = New System.Drawing.Size(78, 30)
        Me.BtnSend_Text.TabIndex = 29
        Me.BtnSend_Text.Text = "傳送"
        Me.BtnSend_Text.UseVisualStyleBackColor = True
        Me.GroupBox_SendTime.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupBox_SendTime.Controls.Add(Me.NumericUpDown_continue_time_allmode)
        Me.GroupBox_SendTime.Controls.Add(Me.Label_continus_send_allmode)
        Me.GroupBox_SendTime.Location = New System.Drawing.Point(587, 23)
        Me.GroupBox_SendTime.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox_SendTime.Name = "GroupBox_SendTime"
        Me.GroupBox_SendTime.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox_SendTime.Size = New System.Drawing.Size(194, 81)
        Me.GroupBox_SendTime.TabIndex = 51
        Me.GroupBox_SendTime.TabStop = False
        Me.GroupBox_SendTime.Text = "連續傳送 間隔時間"
        Me.GroupBox_SendTime.Visible = False
        Me.NumericUpDown_continue_time_allmode.Font = New System.Drawing.Font("Arial Narrow", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown_continue_time_allmode.Location = New System.Drawing.Point(5, 33)
        Me.NumericUpDown_continue_time_allmode.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NumericUpDown_continue_time_allmode.Maximum = New Decimal(New Integer() {3000, 0, 0, 0})
        Me.NumericUpDown_continue_time_allmode.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown_continue_time_allmode.Name = "NumericUpDown_continue_time_allmode"
        Me.NumericUpDown_continue_time_allmode.Size = New System.Drawing.Size(82, 32)
        Me.NumericUpDown_continue_time_allmode.TabIndex = 88
        Me.NumericUpDown_continue_time_allmode.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown_continue_time_allmode.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.Label_continus_send_allmode.BackColor = System.Drawing.SystemColors.Control
        Me.Label_continus_send_allmode.Font = New System.Drawing.Font("新細明體", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_continus_send_allmode.Location = New System.Drawing.Point(92, 37)
        Me.Label_continus_send_allmode.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_continus_send_allmode.Name = "Label_continus_send_allmode"
        Me.Label_continus_send_allmode.Size = New System.Drawing.Size(30, 24)
        Me.Label_continus_send_allmode.TabIndex = 85
        Me.Label_continus_send_allmode.Text = "ms"
        Me.Label_continus_send_allmode.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.GroupBox_send_ModbusAsscii.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupBox_send_ModbusAsscii.Controls.Add(Me.Button_LRC_cal_allmode)
        Me.GroupBox_send_ModbusAsscii.Controls.Add(Me.Label_num3_allmode)
        Me.GroupBox_send_ModbusAsscii.Controls.Add(Me.Label_num2_allmode)
        Me.GroupBox_send_ModbusAsscii.Controls.Add(Me.Label_num1_allmode)
        Me.GroupBox_send_ModbusAsscii.Controls.Add(Me.Label_LRC_ok_allmode)
        Me.GroupBox_send_ModbusAsscii.Controls.Add(Me.Label_num0_allmode)
        Me.GroupBox_send_ModbusAsscii.Controls.Add(Me.TextBox_send_ModbusAscii_allmode)
        Me.GroupBox_send_ModbusAsscii.Controls.Add(Me.Button_SendModbusAscii_allmode)
        Me.GroupBox_send_ModbusAsscii.Controls.Add(Me.CheckBox_continue_SendAscii_allmode)
        Me.GroupBox_send_ModbusAsscii.Location = New System.Drawing.Point(12, 360)
        Me.GroupBox_send_ModbusAsscii.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox_send_ModbusAsscii.Name = "GroupBox_send_ModbusAsscii"
        Me.GroupBox_send_ModbusAsscii.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox_send_ModbusAsscii.Size = New System.Drawing.Size(568, 90)
        Me.GroupBox_send_ModbusAsscii.TabIndex = 84
        Me.GroupBox_send_ModbusAsscii.TabStop = False
        Me.GroupBox_send_ModbusAsscii.Text = "傳送    Modbus Ascii"
        Me.GroupBox_send_ModbusAsscii.Visible = False
        Me.Button_LRC_cal_allmode.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Button_LRC_cal_allmode.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_LRC_cal_allmode.Location = New System.Drawing.Point(319, 17)
        Me.Button_LRC_cal_allmode.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button_LRC_cal_allmode.Name = "Button_LRC_cal_allmode"
        Me.Button_LRC_cal_allmode.Size = New System.Drawing.Size(67, 30)
        Me.Button_LRC_cal_allmode.TabIndex = 87
        Me.Button_LRC_cal_allmode.Text = "LRC 計算" & vbCrLf
        Me.Button_LRC_cal_allmode.UseVisualStyleBackColor = True
        Me.Label_num3_allmode.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label_num3_allmode.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_num3_allmode.Location = New System.Drawing.Point(249, 17)
        Me.Label_num3_allmode.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_num3_allmode.Name = "Label_num3_allmode"
        Me.Label_num3_allmode.Size = New System.Drawing.Size(31, 30)
        Me.Label_num3_allmode.TabIndex = 91
        Me.Label_num3_allmode.Text = "        "
        Me.Label_num2_allmode.BackColor = System.Drawing.SystemColors.Control
        Me.Label_num2_allmode.Font = New System.Drawing.Font("Inconsolata", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_num2_allmode.Location = New System.Drawing.Point(284, 47)
        Me.Label_num2_allmode.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_num2_allmode.Name = "Label_num2_allmode"
        Me.Label_num2_allmode.Size = New System.Drawing.Size(31, 30)
        Me.Label_num2_allmode.TabIndex = 90
        Me.Label_num2_allmode.Text = "        "
        Me.Label_num2_allmode.Visible = False
        Me.Label_num1_allmode.BackColor = System.Drawing.SystemColors.Control
        Me.Label_num1_allmode.Font = New System.Drawing.Font("Inconsolata", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_num1_allmode.Location = New System.Drawing.Point(249, 47)
        Me.Label_num1_allmode.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_num1_allmode.Name = "Label_num1_allmode"
        Me.Label_num1_allmode.Size = New System.Drawing.Size(31, 30)
        Me.Label_num1_allmode.TabIndex = 89
        Me.Label_num1_allmode.Text = "        "
        Me.Label_num1_allmode.Visible = False
        Me.Label_LRC_ok_allmode.BackColor = System.Drawing.SystemColors.Control
        Me.Label_LRC_ok_allmode.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LRC_ok_allmode.Location = New System.Drawing.Point(9, 47)
        Me.Label_LRC_ok_allmode.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_LRC_ok_allmode.Name = "Label_LRC_ok_allmode"
        Me.Label_LRC_ok_allmode.Size = New System.Drawing.Size(237, 30)
        Me.Label_LRC_ok_allmode.TabIndex = 88
        Me.Label_LRC_ok_allmode.Text = "        "
        Me.Label_LRC_ok_allmode.Visible = False
        Me.Label_num0_allmode.BackColor = System.Drawing.SystemColors.Control
        Me.Label_num0_allmode.Font = New System.Drawing.Font("Inconsolata", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_num0_allmode.Location = New System.Drawing.Point(284, 17)
        Me.Label_num0_allmode.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_num0_allmode.Name = "Label_num0_allmode"
        Me.Label_num0_allmode.Size = New System.Drawing.Size(31, 30)
        Me.Label_num0_allmode.TabIndex = 86
        Me.Label_num0_allmode.Text = "        "
        Me.Label_num0_allmode.Visible = False
        Me.TextBox_send_ModbusAscii_allmode.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_send_ModbusAscii_allmode.Location = New System.Drawing.Point(9, 17)
        Me.TextBox_send_ModbusAscii_allmode.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TextBox_send_ModbusAscii_allmode.Name = "TextBox_send_ModbusAscii_allmode"
        Me.TextBox_send_ModbusAscii_allmode.Size = New System.Drawing.Size(240, 27)
        Me.TextBox_send_ModbusAscii_allmode.TabIndex = 84
        Me.TextBox_send_ModbusAscii_allmode.Text = ":010300010001"
        Me.Button_SendModbusAscii_allmode.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Button_SendModbusAscii_allmode.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_SendModbusAscii_allmode.Location = New System.Drawing.Point(404, 17)
        Me.Button_SendModbusAscii_allmode.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button_SendModbusAscii_allmode.Name = "Button_SendModbusAscii_allmode"
        Me.Button_SendModbusAscii_allmode.Size = New System.Drawing.Size(78, 30)
        Me.Button_SendModbusAscii_allmode.TabIndex = 85
        Me.Button_SendModbusAscii_allmode.Text = "傳送"
        Me.Button_SendModbusAscii_allmode.UseVisualStyleBackColor = True
        Me.CheckBox_continue_SendAscii_allmode.AutoSize = True
        Me.CheckBox_continue_SendAscii_allmode.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox_continue_SendAscii_allmode.Location = New System.Drawing.Point(490, 17)
        Me.CheckBox_continue_SendAscii_allmode.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CheckBox_continue_SendAscii_allmode.Name = "CheckBox_continue_SendAscii_allmode"
        Me.CheckBox_continue_SendAscii_allmode.Size = New System.Drawing.Size(91, 20)
        Me.CheckBox_continue_SendAscii_allmode.TabIndex = 83
        Me.CheckBox_continue_SendAscii_allmode.Text = "連續傳送"
        Me.CheckBox_continue_SendAscii_allmode.UseVisualStyleBackColor = False
        Me.GroupBox_3_ModbusRTU.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupBox_3_ModbusRTU.Controls.Add(Me.Button_CRC_cal_allmode)
        Me.GroupBox_3_ModbusRTU.Controls.Add(Me.Text_send_modbusRTU_allmode)
        Me.GroupBox_3_ModbusRTU.Controls.Add(Me.CheckBox_continue_SendRTU_allmode)
        Me.GroupBox_3_ModbusRTU.Controls.Add(Me.Button_SendModbusRTU_allmode)
        Me.GroupBox_3_ModbusRTU.Controls.Add(Me.label_crc_16_byte_allmode)
        Me.GroupBox_3_ModbusRTU.Controls.Add(Me.Label_CRC_16_L_allmode)
        Me.GroupBox_3_ModbusRTU.Controls.Add(Me.Label_CRC_16_H_contrary_allmode)
        Me.GroupBox_3_ModbusRTU.Controls.Add(Me.Label_CRC_16_H_allmode)
        Me.GroupBox_3_ModbusRTU.Controls.Add(Me.Label_crc_ok_allmode)
        Me.GroupBox_3_ModbusRTU.Controls.Add(Me.Label_CRC_16_L_contrary_allmode)
        Me.GroupBox_3_ModbusRTU.Location = New System.Drawing.Point(12, 250)
        Me.GroupBox_3_ModbusRTU.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox_3_ModbusRTU.Name = "GroupBox_3_ModbusRTU"
        Me.GroupBox_3_ModbusRTU.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox_3_ModbusRTU.Size = New System.Drawing.Size(568, 112)
        Me.GroupBox_3_ModbusRTU.TabIndex = 69
        Me.GroupBox_3_ModbusRTU.TabStop = False
        Me.GroupBox_3_ModbusRTU.Text = "傳送    Modbus RTU"
        Me.GroupBox_3_ModbusRTU.Visible = False
        Me.Button_CRC_cal_allmode.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button_CRC_cal_allmode.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_CRC_cal_allmode.Location = New System.Drawing.Point(319, 16)
        Me.Button_CRC_cal_allmode.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button_CRC_cal_allmode.Name = "Button_CRC_cal_allmode"
        Me.Button_CRC_cal_allmode.Size = New System.Drawing.Size(67, 30)
        Me.Button_CRC_cal_allmode.TabIndex = 92
        Me.Button_CRC_cal_allmode.Text = "CRC 計算" & vbCrLf
        Me.Button_CRC_cal_allmode.UseVisualStyleBackColor = True
        Me.Text_send_modbusRTU_allmode.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_send_modbusRTU_allmode.Location = New System.Drawing.Point(9, 17)
        Me.Text_send_modbusRTU_allmode.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_send_modbusRTU_allmode.Name = "Text_send_modbusRTU_allmode"
        Me.Text_send_modbusRTU_allmode.Size = New System.Drawing.Size(238, 27)
        Me.Text_send_modbusRTU_allmode.TabIndex = 84
        Me.Text_send_modbusRTU_allmode.Text = "010300000014"
        Me.CheckBox_continue_SendRTU_allmode.AutoSize = True
        Me.CheckBox_continue_SendRTU_allmode.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox_continue_SendRTU_allmode.Location = New System.Drawing.Point(490, 17)
        Me.CheckBox_continue_SendRTU_allmode.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CheckBox_continue_SendRTU_allmode.Name = "CheckBox_continue_SendRTU_allmode"
        Me.CheckBox_continue_SendRTU_allmode.Size = New System.Drawing.Size(91, 20)
        Me.CheckBox_continue_SendRTU_allmode.TabIndex = 82
        Me.CheckBox_continue_SendRTU_allmode.Text = "連續傳送"
        Me.CheckBox_continue_SendRTU_allmode.UseVisualStyleBackColor = False
        Me.Button_SendModbusRTU_allmode.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_SendModbusRTU_allmode.Location = New System.Drawing.Point(404, 16)
        Me.Button_SendModbusRTU_allmode.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button_SendModbusRTU_allmode.Name = "Button_SendModbusRTU_allmode"
        Me.Button_SendModbusRTU_allmode.Size = New System.Drawing.Size(78, 30)
        Me.Button_SendModbusRTU_allmode.TabIndex = 85
        Me.Button_SendModbusRTU_allmode.Text = "傳送"
        Me.Button_SendModbusRTU_allmode.UseVisualStyleBackColor = True
        Me.label_crc_16_byte_allmode.BackColor = System.Drawing.SystemColors.Control
        Me.label_crc_16_byte_allmode.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_crc_16_byte_allmode.Location = New System.Drawing.Point(319, 47)
        Me.label_crc_16_byte_allmode.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.label_crc_16_byte_allmode.Name = "label_crc_16_byte_allmode"
        Me.label_crc_16_byte_allmode.Size = New System.Drawing.Size(132, 30)
        Me.label_crc_16_byte_allmode.TabIndex = 91
        Me.label_crc_16_byte_allmode.Text = "        "
        Me.label_crc_16_byte_allmode.Visible = False
        Me.Label_CRC_16_L_allmode.BackColor = System.Drawing.SystemColors.Control
        Me.Label_CRC_16_L_allmode.Font = New System.Drawing.Font("Inconsolata", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_CRC_16_L_allmode.Location = New System.Drawing.Point(284, 47)
        Me.Label_CRC_16_L_allmode.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_CRC_16_L_allmode.Name = "Label_CRC_16_L_allmode"
        Me.Label_CRC_16_L_allmode.Size = New System.Drawing.Size(31, 30)
        Me.Label_CRC_16_L_allmode.TabIndex = 88
        Me.Label_CRC_16_L_allmode.Text = "        "
        Me.Label_CRC_16_L_allmode.Visible = False
        Me.Label_CRC_16_H_contrary_allmode.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label_CRC_16_H_contrary_allmode.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_CRC_16_H_contrary_allmode.Location = New System.Drawing.Point(249, 17)
        Me.Label_CRC_16_H_contrary_allmode.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_CRC_16_H_contrary_allmode.Name = "Label_CRC_16_H_contrary_allmode"
        Me.Label_CRC_16_H_contrary_allmode.Size = New System.Drawing.Size(31, 30)
        Me.Label_CRC_16_H_contrary_allmode.TabIndex = 86
        Me.Label_CRC_16_H_contrary_allmode.Text = "        "
        Me.Label_CRC_16_H_allmode.BackColor = System.Drawing.SystemColors.Control
        Me.Label_CRC_16_H_allmode.Font = New System.Drawing.Font("Inconsolata", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_CRC_16_H_allmode.Location = New System.Drawing.Point(249, 47)
        Me.Label_CRC_16_H_allmode.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_CRC_16_H_allmode.Name = "Label_CRC_16_H_allmode"
        Me.Label_CRC_16_H_allmode.Size = New System.Drawing.Size(31, 30)
        Me.Label_CRC_16_H_allmode.TabIndex = 89
        Me.Label_CRC_16_H_allmode.Text = "        "
        Me.Label_CRC_16_H_allmode.Visible = False
        Me.Label_crc_ok_allmode.BackColor = System.Drawing.SystemColors.Control
        Me.Label_crc_ok_allmode.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_crc_ok_allmode.Location = New System.Drawing.Point(9, 47)
        Me.Label_crc_ok_allmode.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_crc_ok_allmode.Name = "Label_crc_ok_allmode"
        Me.Label_crc_ok_allmode.Size = New System.Drawing.Size(236, 30)
        Me.Label_crc_ok_allmode.TabIndex = 90
        Me.Label_crc_ok_allmode.Text = "        "
        Me.Label_crc_ok_allmode.Visible = False
        Me.Label_CRC_16_L_contrary_allmode.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label_CRC_16_L_contrary_allmode.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_CRC_16_L_contrary_allmode.Location = New System.Drawing.Point(284, 17)
        Me.Label_CRC_16_L_contrary_allmode.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_CRC_16_L_contrary_allmode.Name = "Label_CRC_16_L_contrary_allmode"
        Me.Label_CRC_16_L_contrary_allmode.Size = New System.Drawing.Size(31, 30)
        Me.Label_CRC_16_L_contrary_allmode.TabIndex = 87
        Me.Label_CRC_16_L_contrary_allmode.Text = "        "
        Me.GroupBox_2_sendHEX.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupBox_2_sendHEX.Controls.Add(Me.TxtSend_HEX)
        Me.GroupBox_2_sendHEX.Controls.Add(Me.BtnSend_Hex)
        Me.GroupBox_2_sendHEX.Controls.Add(Me.CheckBox_continue_SendHEX_allmode)
        Me.GroupBox_2_sendHEX.Location = New System.Drawing.Point(12, 180)
        Me.GroupBox_2_sendHEX.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox_2_sendHEX.Name = "GroupBox_2_sendHEX"
        Me.GroupBox_2_sendHEX.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox_2_sendHEX.Size = New System.Drawing.Size(568, 72)
        Me.GroupBox_2_sendHEX.TabIndex = 68
        Me.GroupBox_2_sendHEX.TabStop = False
        Me.GroupBox_2_sendHEX.Text = "傳送    HEX"
        Me.TxtSend_HEX.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSend_HEX.Location = New System.Drawing.Point(9, 17)
        Me.TxtSend_HEX.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TxtSend_HEX.Name = "TxtSend_HEX"
        Me.TxtSend_HEX.Size = New System.Drawing.Size(312, 27)
        Me.TxtSend_HEX.TabIndex = 48
        Me.TxtSend_HEX.Text = "414243444546474849"
        Me.BtnSend_Hex.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnSend_Hex.Location = New System.Drawing.Point(404, 17)
        Me.BtnSend_Hex.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BtnSend_Hex.Name = "BtnSend_Hex"
        Me.BtnSend_Hex.Size = New System.Drawing.Size(78, 30)
        Me.BtnSend_Hex.TabIndex = 49
        Me.BtnSend_Hex.Text = "傳送"
        Me.BtnSend_Hex.UseVisualStyleBackColor = True
        Me.CheckBox_continue_SendHEX_allmode.AutoSize = True
        Me.CheckBox_continue_SendHEX_allmode.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox_continue_SendHEX_allmode.Location = New System.Drawing.Point(490, 17)
        Me.CheckBox_continue_SendHEX_allmode.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CheckBox_continue_SendHEX_allmode.Name = "CheckBox_continue_SendHEX_allmode"
        Me.CheckBox_continue_SendHEX_allmode.Size = New System.Drawing.Size(91, 20)
        Me.CheckBox_continue_SendHEX_allmode.TabIndex = 81
        Me.CheckBox_continue_SendHEX_allmode.Text = "連續傳送"
        Me.CheckBox_continue_SendHEX_allmode.UseVisualStyleBackColor = False
        Me.GroupBox_RS232_Pin_Detect.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox_RS232_Pin_Detect.Controls.Add(Me.Label17)
        Me.GroupBox_RS232_Pin_Detect.Controls.Add(Me.PicOFFF)
        Me.GroupBox_RS232_Pin_Detect.Controls.Add(Me.Label_DTR)
        Me.GroupBox_RS232_Pin_Detect.Controls.Add(Me.PicONN)
        Me.GroupBox_RS232_Pin_Detect.Controls.Add(Me.BtnDTR)
        Me.GroupBox_RS232_Pin_Detect.Controls.Add(Me.PicOFF)
        Me.GroupBox_RS232_Pin_Detect.Controls.Add(Me.BtnRTS)
        Me.GroupBox_RS232_Pin_Detect.Controls.Add(Me.PicON)
        Me.GroupBox_RS232_Pin_Detect.Controls.Add(Me.Label4)
        Me.GroupBox_RS232_Pin_Detect.Controls.Add(Me.PicRed)
        Me.GroupBox_RS232_Pin_Detect.Controls.Add(Me.PicDTR)
        Me.GroupBox_RS232_Pin_Detect.Controls.Add(Me.PicGreen)
        Me.GroupBox_RS232_Pin_Detect.Controls.Add(Me.PicRTS)
        Me.GroupBox_RS232_Pin_Detect.Controls.Add(Me.PicRI)
        Me.GroupBox_RS232_Pin_Detect.Controls.Add(Me.PicDCD)
        Me.GroupBox_RS232_Pin_Detect.Controls.Add(Me.Label23)
        Me.GroupBox_RS232_Pin_Detect.Controls.Add(Me.PicCTS)
        Me.GroupBox_RS232_Pin_Detect.Controls.Add(Me.Label22)
        Me.GroupBox_RS232_Pin_Detect.Controls.Add(Me.PicDSR)
        Me.GroupBox_RS232_Pin_Detect.Controls.Add(Me.Label21)
        Me.GroupBox_RS232_Pin_Detect.Controls.Add(Me.Label18)
        Me.GroupBox_RS232_Pin_Detect.Controls.Add(Me.Label20)
        Me.GroupBox_RS232_Pin_Detect.Controls.Add(Me.Label19)
        Me.GroupBox_RS232_Pin_Detect.Location = New System.Drawing.Point(587, 460)
        Me.GroupBox_RS232_Pin_Detect.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox_RS232_Pin_Detect.Name = "GroupBox_RS232_Pin_Detect"
        Me.GroupBox_RS232_Pin_Detect.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox_RS232_Pin_Detect.Size = New System.Drawing.Size(194, 245)
        Me.GroupBox_RS232_Pin_Detect.TabIndex = 53
        Me.GroupBox_RS232_Pin_Detect.TabStop = False
        Me.GroupBox_RS232_Pin_Detect.Text = " 9 Pin  訊號 偵測"
        Me.GroupBox_RS232_Pin_Detect.Visible = False
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label17.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label17.Location = New System.Drawing.Point(12, 23)
        Me.Label17.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(33, 26)
        Me.Label17.TabIndex = 35
        Me.Label17.Text = "Pin 1" & vbCrLf & "DCD" & vbCrLf
        Me.PicOFFF.Image = Global.WindowsApp1.My.Resources.label_green
        Me.PicOFFF.InitialImage = CType(resources.GetObject("PicOFFF.InitialImage"), System.Drawing.Image)
        Me.PicOFFF.Location = New System.Drawing.Point(164, 209)
        Me.PicOFFF.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PicOFFF.Name = "PicOFFF"
        Me.PicOFFF.Size = New System.Drawing.Size(25, 32)
        Me.PicOFFF.TabIndex = 48
        Me.PicOFFF.TabStop = False
        Me.PicOFFF.Visible = False
        Me.Label_DTR.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_DTR.AutoSize = True
        Me.Label_DTR.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_DTR.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_DTR.Location = New System.Drawing.Point(125, 23)
        Me.Label_DTR.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_DTR.Name = "Label_DTR"
        Me.Label_DTR.Size = New System.Drawing.Size(32, 26)
        Me.Label_DTR.TabIndex = 26
        Me.Label_DTR.Text = "Pin 4" & vbCrLf & "DTR" & vbCrLf
        Me.PicONN.Image = Global.WindowsApp1.My.Resources.label_red
        Me.PicONN.InitialImage = CType(resources.GetObject("PicONN.InitialImage"), System.Drawing.Image)
        Me.PicONN.Location = New System.Drawing.Point(135, 209)
        Me.PicONN.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PicONN.Name = "PicONN"
        Me.PicONN.Size = New System.Drawing.Size(25, 32)
        Me.PicONN.TabIndex = 47
        Me.PicONN.TabStop = False
        Me.PicONN.Visible = False
        Me.BtnDTR.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.BtnDTR.Location = New System.Drawing.Point(128, 83)
        Me.BtnDTR.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BtnDTR.Name = "BtnDTR"
        Me.BtnDTR.Size = New System.Drawing.Size(31, 30)
        Me.BtnDTR.TabIndex = 27
        Me.BtnDTR.Text = "DTR"
        Me.BtnDTR.UseVisualStyleBackColor = True
        Me.PicOFF.InitialImage = CType(resources.GetObject("PicOFF.InitialImage"), System.Drawing.Image)
        Me.PicOFF.Location = New System.Drawing.Point(107, 209)
        Me.PicOFF.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PicOFF.Name = "PicOFF"
        Me.PicOFF.Size = New System.Drawing.Size(25, 32)
        Me.PicOFF.TabIndex = 46
        Me.PicOFF.TabStop = False
        Me.PicOFF.Visible = False
        Me.BtnRTS.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.BtnRTS.Location = New System.Drawing.Point(69, 176)
        Me.BtnRTS.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BtnRTS.Name = "BtnRTS"
        Me.BtnRTS.Size = New System.Drawing.Size(31, 30)
        Me.BtnRTS.TabIndex = 28
        Me.BtnRTS.Text = "RTS"
        Me.BtnRTS.UseVisualStyleBackColor = True
        Me.PicON.InitialImage = CType(resources.GetObject("PicON.InitialImage"), System.Drawing.Image)
        Me.PicON.Location = New System.Drawing.Point(67, 207)
        Me.PicON.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PicON.Name = "PicON"
        Me.PicON.Size = New System.Drawing.Size(25, 32)
        Me.PicON.TabIndex = 45
        Me.PicON.TabStop = False
        Me.PicON.Visible = False
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label4.Location = New System.Drawing.Point(72, 115)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(32, 26)
        Me.Label4.TabIndex = 29
        Me.Label4.Text = "Pin 7" & vbCrLf & "RTS"
        Me.PicRed.ErrorImage = Nothing
        Me.PicRed.InitialImage = Nothing
        Me.PicRed.Location = New System.Drawing.Point(37, 207)
        Me.PicRed.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PicRed.Name = "PicRed"
        Me.PicRed.Size = New System.Drawing.Size(25, 32)
        Me.PicRed.TabIndex = 44
        Me.PicRed.TabStop = False
        Me.PicRed.Visible = False
        Me.PicDTR.Location = New System.Drawing.Point(131, 51)
        Me.PicDTR.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PicDTR.Name = "PicDTR"
        Me.PicDTR.Size = New System.Drawing.Size(25, 32)
        Me.PicDTR.TabIndex = 30
        Me.PicDTR.TabStop = False
        Me.PicGreen.InitialImage = CType(resources.GetObject("PicGreen.InitialImage"), System.Drawing.Image)
        Me.PicGreen.Location = New System.Drawing.Point(2, 207)
        Me.PicGreen.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PicGreen.Name = "PicGreen"
        Me.PicGreen.Size = New System.Drawing.Size(25, 32)
        Me.PicGreen.TabIndex = 43
        Me.PicGreen.TabStop = False
        Me.PicGreen.Visible = False
        Me.PicRTS.Location = New System.Drawing.Point(72, 143)
        Me.PicRTS.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PicRTS.Name = "PicRTS"
        Me.PicRTS.Size = New System.Drawing.Size(25, 32)
        Me.PicRTS.TabIndex = 31
        Me.PicRTS.TabStop = False
        Me.PicRI.Location = New System.Drawing.Point(156, 144)
        Me.PicRI.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PicRI.Name = "PicRI"
        Me.PicRI.Size = New System.Drawing.Size(25, 32)
        Me.PicRI.TabIndex = 42
        Me.PicRI.TabStop = False
        Me.PicDCD.Location = New System.Drawing.Point(12, 51)
        Me.PicDCD.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PicDCD.Name = "PicDCD"
        Me.PicDCD.Size = New System.Drawing.Size(25, 32)
        Me.PicDCD.TabIndex = 32
        Me.PicDCD.TabStop = False
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label23.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label23.Location = New System.Drawing.Point(156, 115)
        Me.Label23.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(32, 26)
        Me.Label23.TabIndex = 41
        Me.Label23.Text = "Pin 9" & vbCrLf & "RI"
        Me.PicCTS.Location = New System.Drawing.Point(114, 143)
        Me.PicCTS.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PicCTS.Name = "PicCTS"
        Me.PicCTS.Size = New System.Drawing.Size(25, 32)
        Me.PicCTS.TabIndex = 33
        Me.PicCTS.TabStop = False
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label22.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label22.Location = New System.Drawing.Point(110, 114)
        Me.Label22.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(32, 26)
        Me.Label22.TabIndex = 40
        Me.Label22.Text = "Pin 8" & vbCrLf & "CTS" & vbCrLf
        Me.PicDSR.Location = New System.Drawing.Point(31, 142)
        Me.PicDSR.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PicDSR.Name = "PicDSR"
        Me.PicDSR.Size = New System.Drawing.Size(25, 32)
        Me.PicDSR.TabIndex = 34
        Me.PicDSR.TabStop = False
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label21.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label21.Location = New System.Drawing.Point(31, 116)
        Me.Label21.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(32, 26)
        Me.Label21.TabIndex = 39
        Me.Label21.Text = "Pin 6" & vbCrLf & "DSR"
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label18.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label18.Location = New System.Drawing.Point(48, 23)
        Me.Label18.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(35, 26)
        Me.Label18.TabIndex = 36
        Me.Label18.Text = "Pin 2 " & vbCrLf & "RXD"
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label20.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label20.Location = New System.Drawing.Point(163, 23)
        Me.Label20.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(34, 26)
        Me.Label20.TabIndex = 38
        Me.Label20.Text = "Pin 5" & vbCrLf & "GND"
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label19.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label19.Location = New System.Drawing.Point(86, 23)
        Me.Label19.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(32, 26)
        Me.Label19.TabIndex = 37
        Me.Label19.Text = "Pin 3" & vbCrLf & "TXD"
        Me.GroupBox_allmode_Receive.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox_allmode_Receive.Controls.Add(Me.TxtReceive_2)
        Me.GroupBox_allmode_Receive.Controls.Add(Me.NumericUpDown_allmode_ClearReceive_Length)
        Me.GroupBox_allmode_Receive.Controls.Add(Me.Label49)
        Me.GroupBox_allmode_Receive.Controls.Add(Me.Label59)
        Me.GroupBox_allmode_Receive.Controls.Add(Me.Label60)
        Me.GroupBox_allmode_Receive.Controls.Add(Me.Label8)
        Me.GroupBox_allmode_Receive.Controls.Add(Me.TxtReceiveHex)
        Me.GroupBox_allmode_Receive.Controls.Add(Me.TxtReceive)
        Me.GroupBox_allmode_Receive.Controls.Add(Me.Lbl_ReceiveByte)
        Me.GroupBox_allmode_Receive.Controls.Add(Me.BtnClearReceive)
        Me.GroupBox_allmode_Receive.Location = New System.Drawing.Point(12, 460)
        Me.GroupBox_allmode_Receive.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox_allmode_Receive.Name = "GroupBox_allmode_Receive"
        Me.GroupBox_allmode_Receive.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox_allmode_Receive.Size = New System.Drawing.Size(568, 245)
        Me.GroupBox_allmode_Receive.TabIndex = 50
        Me.GroupBox_allmode_Receive.TabStop = False
        Me.GroupBox_allmode_Receive.Text = "接收區"
        Me.GroupBox_allmode_Receive.Visible = False
        Me.TxtReceive_2.Enabled = False
        Me.TxtReceive_2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtReceive_2.Location = New System.Drawing.Point(334, 191)
        Me.TxtReceive_2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TxtReceive_2.MaxLength = 2000
        Me.TxtReceive_2.Name = "TxtReceive_2"
        Me.TxtReceive_2.Size = New System.Drawing.Size(227, 32)
        Me.TxtReceive_2.TabIndex = 82
        Me.NumericUpDown_allmode_ClearReceive_Length.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown_allmode_ClearReceive_Length.Location = New System.Drawing.Point(70, 210)
        Me.NumericUpDown_allmode_ClearReceive_Length.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NumericUpDown_allmode_ClearReceive_Length.Maximum = New Decimal(New Integer() {3000, 0, 0, 0})
        Me.NumericUpDown_allmode_ClearReceive_Length.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_allmode_ClearReceive_Length.Name = "NumericUpDown_allmode_ClearReceive_Length"
        Me.NumericUpDown_allmode_ClearReceive_Length.Size = New System.Drawing.Size(70, 32)
        Me.NumericUpDown_allmode_ClearReceive_Length.TabIndex = 78
        Me.NumericUpDown_allmode_ClearReceive_Length.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown_allmode_ClearReceive_Length.Value = New Decimal(New Integer() {1100, 0, 0, 0})
        Me.Label49.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label49.Location = New System.Drawing.Point(148, 210)
        Me.Label49.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(151, 20)
        Me.Label49.TabIndex = 77
        Me.Label49.Text = "接收區自動清除 bytes"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label59.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label59.Location = New System.Drawing.Point(8, 135)
        Me.Label59.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(58, 25)
        Me.Label59.TabIndex = 76
        Me.Label59.Text = "bytes"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label60.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label60.Location = New System.Drawing.Point(8, 90)
        Me.Label60.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(58, 23)
        Me.Label60.TabIndex = 75
    End Sub

End Class
