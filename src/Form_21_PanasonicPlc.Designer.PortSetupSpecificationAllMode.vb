Partial Class Form_21_PanasonicPlc
    Inherits System.Windows.Forms.Form

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As Global.System.ComponentModel.ComponentResourceManager = New Global.System.ComponentModel.ComponentResourceManager(GetType(Form_21_PanasonicPlc))
        Me.CmbDataBit.Size = New System.Drawing.Size(80, 24)
        Me.CmbDataBit.TabIndex = 35
        Me.BtnOpenComport.Location = New System.Drawing.Point(529, 47)
        Me.BtnOpenComport.Name = "BtnOpenComport"
        Me.BtnOpenComport.Size = New System.Drawing.Size(150, 29)
        Me.BtnOpenComport.TabIndex = 53
        Me.BtnOpenComport.Text = "Open ComPort"
        Me.BtnOpenComport.UseVisualStyleBackColor = True
        Me.CmbStopBit.Enabled = False
        Me.CmbStopBit.FormattingEnabled = True
        Me.CmbStopBit.Location = New System.Drawing.Point(436, 39)
        Me.CmbStopBit.Name = "CmbStopBit"
        Me.CmbStopBit.Size = New System.Drawing.Size(80, 24)
        Me.CmbStopBit.TabIndex = 36
        Me.BtnCloseComport.Location = New System.Drawing.Point(529, 15)
        Me.BtnCloseComport.Name = "BtnCloseComport"
        Me.BtnCloseComport.Size = New System.Drawing.Size(150, 29)
        Me.BtnCloseComport.TabIndex = 54
        Me.BtnCloseComport.Text = "Close ComPort"
        Me.BtnCloseComport.UseVisualStyleBackColor = True
        Me.Btn_refresh_comport.Location = New System.Drawing.Point(973, 21)
        Me.Btn_refresh_comport.Name = "Btn_refresh_comport"
        Me.Btn_refresh_comport.Size = New System.Drawing.Size(70, 78)
        Me.Btn_refresh_comport.TabIndex = 28
        Me.Btn_refresh_comport.Text = "更新" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "通訊埠"
        Me.Btn_refresh_comport.UseVisualStyleBackColor = True
        Me.Label_DataBit.AutoSize = True
        Me.Label_DataBit.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label_DataBit.Location = New System.Drawing.Point(264, 20)
        Me.Label_DataBit.Name = "Label_DataBit"
        Me.Label_DataBit.Size = New System.Drawing.Size(72, 16)
        Me.Label_DataBit.TabIndex = 37
        Me.Label_DataBit.Text = "資料位元"
        Me.CmbBaud.Enabled = False
        Me.CmbBaud.FormattingEnabled = True
        Me.CmbBaud.Location = New System.Drawing.Point(173, 39)
        Me.CmbBaud.Name = "CmbBaud"
        Me.CmbBaud.Size = New System.Drawing.Size(80, 24)
        Me.CmbBaud.TabIndex = 33
        Me.CmbCOM.FormattingEnabled = True
        Me.CmbCOM.Location = New System.Drawing.Point(87, 39)
        Me.CmbCOM.Name = "CmbCOM"
        Me.CmbCOM.Size = New System.Drawing.Size(80, 24)
        Me.CmbCOM.TabIndex = 4
        Me.Label_StopBit.AutoSize = True
        Me.Label_StopBit.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label_StopBit.Location = New System.Drawing.Point(437, 20)
        Me.Label_StopBit.Name = "Label_StopBit"
        Me.Label_StopBit.Size = New System.Drawing.Size(76, 16)
        Me.Label_StopBit.TabIndex = 38
        Me.Label_StopBit.Text = "停止 位元"
        Me.CmbParity.Enabled = False
        Me.CmbParity.FormattingEnabled = True
        Me.CmbParity.Location = New System.Drawing.Point(347, 39)
        Me.CmbParity.Name = "CmbParity"
        Me.CmbParity.Size = New System.Drawing.Size(80, 24)
        Me.CmbParity.TabIndex = 39
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(351, 20)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(76, 16)
        Me.Label14.TabIndex = 40
        Me.Label14.Text = "同位 檢查"
        Me.Label1_select.AutoSize = True
        Me.Label1_select.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label1_select.Location = New System.Drawing.Point(90, 20)
        Me.Label1_select.Name = "Label1_select"
        Me.Label1_select.Size = New System.Drawing.Size(67, 16)
        Me.Label1_select.TabIndex = 10
        Me.Label1_select.Text = "Com Port"
        Me.Txt_PcHaveComPort.Font = New System.Drawing.Font("Inconsolata", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_PcHaveComPort.Location = New System.Drawing.Point(1049, 19)
        Me.Txt_PcHaveComPort.Multiline = True
        Me.Txt_PcHaveComPort.Name = "Txt_PcHaveComPort"
        Me.Txt_PcHaveComPort.ReadOnly = True
        Me.Txt_PcHaveComPort.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Txt_PcHaveComPort.Size = New System.Drawing.Size(169, 90)
        Me.Txt_PcHaveComPort.TabIndex = 51
        '
        'TabPage_Specification
        '
        Me.TabPage_Specification.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_Specification.Controls.Add(Me.TextBox1)
        Me.TabPage_Specification.Location = New System.Drawing.Point(4, 26)
        Me.TabPage_Specification.Name = "TabPage_Specification"
        Me.TabPage_Specification.Size = New System.Drawing.Size(1226, 802)
        Me.TabPage_Specification.TabIndex = 2
        Me.TabPage_Specification.Text = "Specification     "
        '
        'TextBox1
        '
        Me.TextBox1.Enabled = False
        Me.TextBox1.Font = New System.Drawing.Font("Inconsolata", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(25, 24)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(468, 533)
        Me.TextBox1.TabIndex = 0
        Me.TextBox1.Text = resources.GetString("TextBox1.Text")
        '
        'TabPage_ComportAllMode
        '
        Me.TabPage_ComportAllMode.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_ComportAllMode.Controls.Add(Me.GroupBox_All_mode)
        Me.TabPage_ComportAllMode.Location = New System.Drawing.Point(4, 26)
        Me.TabPage_ComportAllMode.Name = "TabPage_ComportAllMode"
        Me.TabPage_ComportAllMode.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_ComportAllMode.Size = New System.Drawing.Size(1226, 802)
        Me.TabPage_ComportAllMode.TabIndex = 0
        Me.TabPage_ComportAllMode.Text = "ComPort   All mode     "
        '
        'GroupBox_All_mode
        '
        Me.GroupBox_All_mode.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox_All_mode.Controls.Add(Me.GroupBox_SendTime)
        Me.GroupBox_All_mode.Controls.Add(Me.GroupBox_send_ModbusAsscii)
        Me.GroupBox_All_mode.Controls.Add(Me.GroupBox_3_ModbusRTU)
        Me.GroupBox_All_mode.Controls.Add(Me.GroupBox_2_sendHEX)
        Me.GroupBox_All_mode.Controls.Add(Me.GroupBox_RS232_Pin_Detect)
        Me.GroupBox_All_mode.Controls.Add(Me.GroupBox_allmode_Receive)
        Me.GroupBox_All_mode.Controls.Add(Me.GroupBox_Encoding)
        Me.GroupBox_All_mode.Location = New System.Drawing.Point(33, 28)
        Me.GroupBox_All_mode.Margin = New System.Windows.Forms.Padding(0)
        Me.GroupBox_All_mode.Name = "GroupBox_All_mode"
        Me.GroupBox_All_mode.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox_All_mode.Size = New System.Drawing.Size(1015, 710)
        Me.GroupBox_All_mode.TabIndex = 49
        Me.GroupBox_All_mode.TabStop = False
        Me.GroupBox_All_mode.Text = "Com port"
        '
        'GroupBox_SendTime
        '
        Me.GroupBox_SendTime.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupBox_SendTime.Controls.Add(Me.NumericUpDown_continue_time_allmode)
        Me.GroupBox_SendTime.Controls.Add(Me.Label_continus_send_allmode)
        Me.GroupBox_SendTime.Location = New System.Drawing.Point(755, 23)
        Me.GroupBox_SendTime.Name = "GroupBox_SendTime"
        Me.GroupBox_SendTime.Size = New System.Drawing.Size(250, 81)
        Me.GroupBox_SendTime.TabIndex = 51
        Me.GroupBox_SendTime.TabStop = False
        Me.GroupBox_SendTime.Text = "連續傳送 間隔時間"
        '
        'NumericUpDown_continue_time_allmode
        '
        Me.NumericUpDown_continue_time_allmode.Font = New System.Drawing.Font("Arial Narrow", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown_continue_time_allmode.Location = New System.Drawing.Point(6, 33)
        Me.NumericUpDown_continue_time_allmode.Maximum = New Decimal(New Integer() {3000, 0, 0, 0})
        Me.NumericUpDown_continue_time_allmode.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown_continue_time_allmode.Name = "NumericUpDown_continue_time_allmode"
        Me.NumericUpDown_continue_time_allmode.Size = New System.Drawing.Size(106, 32)
        Me.NumericUpDown_continue_time_allmode.TabIndex = 88
        Me.NumericUpDown_continue_time_allmode.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown_continue_time_allmode.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        '
        'Label_continus_send_allmode
        '
        Me.Label_continus_send_allmode.BackColor = System.Drawing.SystemColors.Control
        Me.Label_continus_send_allmode.Font = New System.Drawing.Font("新細明體", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_continus_send_allmode.Location = New System.Drawing.Point(118, 37)
        Me.Label_continus_send_allmode.Name = "Label_continus_send_allmode"
        Me.Label_continus_send_allmode.Size = New System.Drawing.Size(38, 24)
        Me.Label_continus_send_allmode.TabIndex = 85
        Me.Label_continus_send_allmode.Text = "ms"
        Me.Label_continus_send_allmode.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox_send_ModbusAsscii
        '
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
        Me.GroupBox_send_ModbusAsscii.Location = New System.Drawing.Point(15, 360)
        Me.GroupBox_send_ModbusAsscii.Name = "GroupBox_send_ModbusAsscii"
        Me.GroupBox_send_ModbusAsscii.Size = New System.Drawing.Size(730, 90)
        Me.GroupBox_send_ModbusAsscii.TabIndex = 84
        Me.GroupBox_send_ModbusAsscii.TabStop = False
        Me.GroupBox_send_ModbusAsscii.Text = "傳送    Modbus Ascii"
        Me.GroupBox_send_ModbusAsscii.Visible = False
        '
        'Button_LRC_cal_allmode
        '
        Me.Button_LRC_cal_allmode.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Button_LRC_cal_allmode.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_LRC_cal_allmode.Location = New System.Drawing.Point(410, 17)
        Me.Button_LRC_cal_allmode.Name = "Button_LRC_cal_allmode"
        Me.Button_LRC_cal_allmode.Size = New System.Drawing.Size(86, 30)
        Me.Button_LRC_cal_allmode.TabIndex = 87
        Me.Button_LRC_cal_allmode.Text = "LRC 計算" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_LRC_cal_allmode.UseVisualStyleBackColor = True
        '
        'Label_num3_allmode
        '
        Me.Label_num3_allmode.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label_num3_allmode.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_num3_allmode.Location = New System.Drawing.Point(320, 17)
        Me.Label_num3_allmode.Name = "Label_num3_allmode"
        Me.Label_num3_allmode.Size = New System.Drawing.Size(40, 30)
        Me.Label_num3_allmode.TabIndex = 91
        Me.Label_num3_allmode.Text = "        "
        '
        'Label_num2_allmode
        '
        Me.Label_num2_allmode.BackColor = System.Drawing.SystemColors.Control
        Me.Label_num2_allmode.Font = New System.Drawing.Font("Inconsolata", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_num2_allmode.Location = New System.Drawing.Point(365, 47)
        Me.Label_num2_allmode.Name = "Label_num2_allmode"
        Me.Label_num2_allmode.Size = New System.Drawing.Size(40, 30)
        Me.Label_num2_allmode.TabIndex = 90
        Me.Label_num2_allmode.Text = "        "
        Me.Label_num2_allmode.Visible = False
        '
        'Label_num1_allmode
        '
        Me.Label_num1_allmode.BackColor = System.Drawing.SystemColors.Control
        Me.Label_num1_allmode.Font = New System.Drawing.Font("Inconsolata", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_num1_allmode.Location = New System.Drawing.Point(320, 47)
        Me.Label_num1_allmode.Name = "Label_num1_allmode"
        Me.Label_num1_allmode.Size = New System.Drawing.Size(40, 30)
        Me.Label_num1_allmode.TabIndex = 89
        Me.Label_num1_allmode.Text = "        "
        Me.Label_num1_allmode.Visible = False
        '
        'Label_LRC_ok_allmode
        '
        Me.Label_LRC_ok_allmode.BackColor = System.Drawing.SystemColors.Control
        Me.Label_LRC_ok_allmode.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LRC_ok_allmode.Location = New System.Drawing.Point(12, 47)
        Me.Label_LRC_ok_allmode.Name = "Label_LRC_ok_allmode"
        Me.Label_LRC_ok_allmode.Size = New System.Drawing.Size(305, 30)
        Me.Label_LRC_ok_allmode.TabIndex = 88
        Me.Label_LRC_ok_allmode.Text = "        "
        Me.Label_LRC_ok_allmode.Visible = False
        '
        'Label_num0_allmode
        '
        Me.Label_num0_allmode.BackColor = System.Drawing.SystemColors.Control
        Me.Label_num0_allmode.Font = New System.Drawing.Font("Inconsolata", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_num0_allmode.Location = New System.Drawing.Point(365, 17)
        Me.Label_num0_allmode.Name = "Label_num0_allmode"
        Me.Label_num0_allmode.Size = New System.Drawing.Size(40, 30)
        Me.Label_num0_allmode.TabIndex = 86
        Me.Label_num0_allmode.Text = "        "
        Me.Label_num0_allmode.Visible = False
        '
        'TextBox_send_ModbusAscii_allmode
        '
        Me.TextBox_send_ModbusAscii_allmode.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_send_ModbusAscii_allmode.Location = New System.Drawing.Point(12, 17)
        Me.TextBox_send_ModbusAscii_allmode.Name = "TextBox_send_ModbusAscii_allmode"
        Me.TextBox_send_ModbusAscii_allmode.Size = New System.Drawing.Size(307, 27)
        Me.TextBox_send_ModbusAscii_allmode.TabIndex = 84
        Me.TextBox_send_ModbusAscii_allmode.Text = ":010300010001"
        '
        'Button_SendModbusAscii_allmode
        '
        Me.Button_SendModbusAscii_allmode.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Button_SendModbusAscii_allmode.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_SendModbusAscii_allmode.Location = New System.Drawing.Point(520, 17)
        Me.Button_SendModbusAscii_allmode.Name = "Button_SendModbusAscii_allmode"
        Me.Button_SendModbusAscii_allmode.Size = New System.Drawing.Size(100, 30)
        Me.Button_SendModbusAscii_allmode.TabIndex = 85
        Me.Button_SendModbusAscii_allmode.Text = "傳送"
        Me.Button_SendModbusAscii_allmode.UseVisualStyleBackColor = True
        '
        'CheckBox_continue_SendAscii_allmode
        '
        Me.CheckBox_continue_SendAscii_allmode.AutoSize = True
        Me.CheckBox_continue_SendAscii_allmode.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox_continue_SendAscii_allmode.Location = New System.Drawing.Point(630, 17)
        Me.CheckBox_continue_SendAscii_allmode.Name = "CheckBox_continue_SendAscii_allmode"
        Me.CheckBox_continue_SendAscii_allmode.Size = New System.Drawing.Size(91, 20)
        Me.CheckBox_continue_SendAscii_allmode.TabIndex = 83
        Me.CheckBox_continue_SendAscii_allmode.Text = "連續傳送"
        Me.CheckBox_continue_SendAscii_allmode.UseVisualStyleBackColor = False
        '
        'GroupBox_3_ModbusRTU
        '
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
        Me.GroupBox_3_ModbusRTU.Location = New System.Drawing.Point(15, 250)
        Me.GroupBox_3_ModbusRTU.Name = "GroupBox_3_ModbusRTU"
        Me.GroupBox_3_ModbusRTU.Size = New System.Drawing.Size(730, 112)
        Me.GroupBox_3_ModbusRTU.TabIndex = 69
        Me.GroupBox_3_ModbusRTU.TabStop = False
        Me.GroupBox_3_ModbusRTU.Text = "傳送    Modbus RTU"
        Me.GroupBox_3_ModbusRTU.Visible = False
        '
        'Button_CRC_cal_allmode
        '
        Me.Button_CRC_cal_allmode.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button_CRC_cal_allmode.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_CRC_cal_allmode.Location = New System.Drawing.Point(410, 16)
        Me.Button_CRC_cal_allmode.Name = "Button_CRC_cal_allmode"
        Me.Button_CRC_cal_allmode.Size = New System.Drawing.Size(86, 30)
        Me.Button_CRC_cal_allmode.TabIndex = 92
        Me.Button_CRC_cal_allmode.Text = "CRC 計算" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_CRC_cal_allmode.UseVisualStyleBackColor = True
        '
        'Text_send_modbusRTU_allmode
        '
        Me.Text_send_modbusRTU_allmode.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_send_modbusRTU_allmode.Location = New System.Drawing.Point(12, 17)
        Me.Text_send_modbusRTU_allmode.Name = "Text_send_modbusRTU_allmode"
        Me.Text_send_modbusRTU_allmode.Size = New System.Drawing.Size(305, 27)
        Me.Text_send_modbusRTU_allmode.TabIndex = 84
        Me.Text_send_modbusRTU_allmode.Text = "010300000014"
        '
        'CheckBox_continue_SendRTU_allmode
        '
        Me.CheckBox_continue_SendRTU_allmode.AutoSize = True
        Me.CheckBox_continue_SendRTU_allmode.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox_continue_SendRTU_allmode.Location = New System.Drawing.Point(630, 17)
        Me.CheckBox_continue_SendRTU_allmode.Name = "CheckBox_continue_SendRTU_allmode"
        Me.CheckBox_continue_SendRTU_allmode.Size = New System.Drawing.Size(91, 20)
        Me.CheckBox_continue_SendRTU_allmode.TabIndex = 82
        Me.CheckBox_continue_SendRTU_allmode.Text = "連續傳送"
        Me.CheckBox_continue_SendRTU_allmode.UseVisualStyleBackColor = False
        '
        'Button_SendModbusRTU_allmode
        '
        Me.Button_SendModbusRTU_allmode.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_SendModbusRTU_allmode.Location = New System.Drawing.Point(520, 16)
        Me.Button_SendModbusRTU_allmode.Name = "Button_SendModbusRTU_allmode"
        Me.Button_SendModbusRTU_allmode.Size = New System.Drawing.Size(100, 30)
        Me.Button_SendModbusRTU_allmode.TabIndex = 85
        Me.Button_SendModbusRTU_allmode.Text = "傳送"
        Me.Button_SendModbusRTU_allmode.UseVisualStyleBackColor = True
        '
        'label_crc_16_byte_allmode
        '
        Me.label_crc_16_byte_allmode.BackColor = System.Drawing.SystemColors.Control
        Me.label_crc_16_byte_allmode.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_crc_16_byte_allmode.Location = New System.Drawing.Point(410, 47)
        Me.label_crc_16_byte_allmode.Name = "label_crc_16_byte_allmode"
        Me.label_crc_16_byte_allmode.Size = New System.Drawing.Size(170, 30)
        Me.label_crc_16_byte_allmode.TabIndex = 91
        Me.label_crc_16_byte_allmode.Text = "        "
        Me.label_crc_16_byte_allmode.Visible = False
        '
        'Label_CRC_16_L_allmode
        '
        Me.Label_CRC_16_L_allmode.BackColor = System.Drawing.SystemColors.Control
        Me.Label_CRC_16_L_allmode.Font = New System.Drawing.Font("Inconsolata", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_CRC_16_L_allmode.Location = New System.Drawing.Point(365, 47)
        Me.Label_CRC_16_L_allmode.Name = "Label_CRC_16_L_allmode"
        Me.Label_CRC_16_L_allmode.Size = New System.Drawing.Size(40, 30)
        Me.Label_CRC_16_L_allmode.TabIndex = 88
        Me.Label_CRC_16_L_allmode.Text = "        "
        Me.Label_CRC_16_L_allmode.Visible = False
        '
        'Label_CRC_16_H_contrary_allmode
        '
        Me.Label_CRC_16_H_contrary_allmode.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label_CRC_16_H_contrary_allmode.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_CRC_16_H_contrary_allmode.Location = New System.Drawing.Point(320, 17)
        Me.Label_CRC_16_H_contrary_allmode.Name = "Label_CRC_16_H_contrary_allmode"
        Me.Label_CRC_16_H_contrary_allmode.Size = New System.Drawing.Size(40, 30)
        Me.Label_CRC_16_H_contrary_allmode.TabIndex = 86
        Me.Label_CRC_16_H_contrary_allmode.Text = "        "
        '
        'Label_CRC_16_H_allmode
        '
        Me.Label_CRC_16_H_allmode.BackColor = System.Drawing.SystemColors.Control
        Me.Label_CRC_16_H_allmode.Font = New System.Drawing.Font("Inconsolata", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_CRC_16_H_allmode.Location = New System.Drawing.Point(320, 47)
        Me.Label_CRC_16_H_allmode.Name = "Label_CRC_16_H_allmode"
        Me.Label_CRC_16_H_allmode.Size = New System.Drawing.Size(40, 30)
        Me.Label_CRC_16_H_allmode.TabIndex = 89
        Me.Label_CRC_16_H_allmode.Text = "        "
        Me.Label_CRC_16_H_allmode.Visible = False
        '
        'Label_crc_ok_allmode
        '
        Me.Label_crc_ok_allmode.BackColor = System.Drawing.SystemColors.Control
        Me.Label_crc_ok_allmode.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_crc_ok_allmode.Location = New System.Drawing.Point(12, 47)
        Me.Label_crc_ok_allmode.Name = "Label_crc_ok_allmode"
        Me.Label_crc_ok_allmode.Size = New System.Drawing.Size(304, 30)
        Me.Label_crc_ok_allmode.TabIndex = 90
        Me.Label_crc_ok_allmode.Text = "        "
        Me.Label_crc_ok_allmode.Visible = False
        '
        'Label_CRC_16_L_contrary_allmode
        '
        Me.Label_CRC_16_L_contrary_allmode.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label_CRC_16_L_contrary_allmode.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_CRC_16_L_contrary_allmode.Location = New System.Drawing.Point(365, 17)
        Me.Label_CRC_16_L_contrary_allmode.Name = "Label_CRC_16_L_contrary_allmode"
        Me.Label_CRC_16_L_contrary_allmode.Size = New System.Drawing.Size(40, 30)
        Me.Label_CRC_16_L_contrary_allmode.TabIndex = 87
        Me.Label_CRC_16_L_contrary_allmode.Text = "        "
        '
        'GroupBox_2_sendHEX
        '
        Me.GroupBox_2_sendHEX.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupBox_2_sendHEX.Controls.Add(Me.TxtSend_HEX)
        Me.GroupBox_2_sendHEX.Controls.Add(Me.BtnSend_Hex)
        Me.GroupBox_2_sendHEX.Controls.Add(Me.CheckBox_continue_SendHEX_allmode)
        Me.GroupBox_2_sendHEX.Location = New System.Drawing.Point(15, 180)
        Me.GroupBox_2_sendHEX.Name = "GroupBox_2_sendHEX"
        Me.GroupBox_2_sendHEX.Size = New System.Drawing.Size(730, 72)
        Me.GroupBox_2_sendHEX.TabIndex = 68
        Me.GroupBox_2_sendHEX.TabStop = False
        Me.GroupBox_2_sendHEX.Text = "傳送    HEX"
        Me.GroupBox_2_sendHEX.Visible = False
        '
        'TxtSend_HEX
        '
        Me.TxtSend_HEX.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSend_HEX.Location = New System.Drawing.Point(12, 17)
        Me.TxtSend_HEX.Name = "TxtSend_HEX"
        Me.TxtSend_HEX.Size = New System.Drawing.Size(400, 27)
        Me.TxtSend_HEX.TabIndex = 48
        Me.TxtSend_HEX.Text = "414243444546474849"
        '
        'BtnSend_Hex
        '
        Me.BtnSend_Hex.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnSend_Hex.Location = New System.Drawing.Point(520, 17)
        Me.BtnSend_Hex.Name = "BtnSend_Hex"
        Me.BtnSend_Hex.Size = New System.Drawing.Size(100, 30)
        Me.BtnSend_Hex.TabIndex = 49
        Me.BtnSend_Hex.Text = "傳送"
        Me.BtnSend_Hex.UseVisualStyleBackColor = True
        '
        'CheckBox_continue_SendHEX_allmode
        '
        Me.CheckBox_continue_SendHEX_allmode.AutoSize = True
        Me.CheckBox_continue_SendHEX_allmode.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox_continue_SendHEX_allmode.Location = New System.Drawing.Point(630, 17)
        Me.CheckBox_continue_SendHEX_allmode.Name = "CheckBox_continue_SendHEX_allmode"
        Me.CheckBox_continue_SendHEX_allmode.Size = New System.Drawing.Size(91, 20)
        Me.CheckBox_continue_SendHEX_allmode.TabIndex = 81
        Me.CheckBox_continue_SendHEX_allmode.Text = "連續傳送"
        Me.CheckBox_continue_SendHEX_allmode.UseVisualStyleBackColor = False
        '
        'GroupBox_RS232_Pin_Detect
        '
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
        Me.GroupBox_RS232_Pin_Detect.Location = New System.Drawing.Point(755, 460)
        Me.GroupBox_RS232_Pin_Detect.Name = "GroupBox_RS232_Pin_Detect"
        Me.GroupBox_RS232_Pin_Detect.Size = New System.Drawing.Size(250, 245)
        Me.GroupBox_RS232_Pin_Detect.TabIndex = 53
        Me.GroupBox_RS232_Pin_Detect.TabStop = False
        Me.GroupBox_RS232_Pin_Detect.Text = " 9 Pin  訊號 偵測"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label17.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label17.Location = New System.Drawing.Point(16, 23)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(33, 26)
        Me.Label17.TabIndex = 35
        Me.Label17.Text = "Pin 1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "DCD" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'PicOFFF
        '
        Me.PicOFFF.Image = Global.WindowsApp1.My.Resources.Resources.label_green
        Me.PicOFFF.InitialImage = CType(resources.GetObject("PicOFFF.InitialImage"), System.Drawing.Image)
        Me.PicOFFF.Location = New System.Drawing.Point(211, 209)
        Me.PicOFFF.Name = "PicOFFF"
        Me.PicOFFF.Size = New System.Drawing.Size(32, 32)
        Me.PicOFFF.TabIndex = 48
        Me.PicOFFF.TabStop = False
        Me.PicOFFF.Visible = False
        '
        'Label_DTR
        '
        Me.Label_DTR.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.Label_DTR.AutoSize = True
        Me.Label_DTR.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_DTR.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_DTR.Location = New System.Drawing.Point(161, 23)
        Me.Label_DTR.Name = "Label_DTR"
        Me.Label_DTR.Size = New System.Drawing.Size(32, 26)
        Me.Label_DTR.TabIndex = 26
        Me.Label_DTR.Text = "Pin 4" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "DTR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'PicONN
        '
        Me.PicONN.Image = Global.WindowsApp1.My.Resources.Resources.label_red
        Me.PicONN.InitialImage = CType(resources.GetObject("PicONN.InitialImage"), System.Drawing.Image)
        Me.PicONN.Location = New System.Drawing.Point(174, 209)
        Me.PicONN.Name = "PicONN"
        Me.PicONN.Size = New System.Drawing.Size(32, 32)
        Me.PicONN.TabIndex = 47
        Me.PicONN.TabStop = False
        Me.PicONN.Visible = False
        '
        'BtnDTR
        '
        Me.BtnDTR.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.BtnDTR.Location = New System.Drawing.Point(165, 83)
        Me.BtnDTR.Name = "BtnDTR"
        Me.BtnDTR.Size = New System.Drawing.Size(40, 30)
        Me.BtnDTR.TabIndex = 27
        Me.BtnDTR.Text = "DTR"
        Me.BtnDTR.UseVisualStyleBackColor = True
        '
        'PicOFF
        '
        Me.PicOFF.InitialImage = CType(resources.GetObject("PicOFF.InitialImage"), System.Drawing.Image)
        Me.PicOFF.Location = New System.Drawing.Point(137, 209)
        Me.PicOFF.Name = "PicOFF"
        Me.PicOFF.Size = New System.Drawing.Size(32, 32)
        Me.PicOFF.TabIndex = 46
        Me.PicOFF.TabStop = False
        Me.PicOFF.Visible = False
        '
        'BtnRTS
        '
        Me.BtnRTS.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.BtnRTS.Location = New System.Drawing.Point(89, 176)
        Me.BtnRTS.Name = "BtnRTS"
        Me.BtnRTS.Size = New System.Drawing.Size(40, 30)
        Me.BtnRTS.TabIndex = 28
        Me.BtnRTS.Text = "RTS"
        Me.BtnRTS.UseVisualStyleBackColor = True
        '
        'PicON
        '
        Me.PicON.InitialImage = CType(resources.GetObject("PicON.InitialImage"), System.Drawing.Image)
        Me.PicON.Location = New System.Drawing.Point(86, 207)
        Me.PicON.Name = "PicON"
        Me.PicON.Size = New System.Drawing.Size(32, 32)
        Me.PicON.TabIndex = 45
        Me.PicON.TabStop = False
        Me.PicON.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label4.Location = New System.Drawing.Point(93, 115)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(32, 26)
        Me.Label4.TabIndex = 29
        Me.Label4.Text = "Pin 7" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "RTS"
        '
        'PicRed
        '
        Me.PicRed.ErrorImage = Nothing
        Me.PicRed.InitialImage = Nothing
        Me.PicRed.Location = New System.Drawing.Point(48, 207)
        Me.PicRed.Name = "PicRed"
        Me.PicRed.Size = New System.Drawing.Size(32, 32)
        Me.PicRed.TabIndex = 44
        Me.PicRed.TabStop = False
        Me.PicRed.Visible = False
        '
        'PicDTR
        '
        Me.PicDTR.Location = New System.Drawing.Point(168, 51)
        Me.PicDTR.Name = "PicDTR"
        Me.PicDTR.Size = New System.Drawing.Size(32, 32)
        Me.PicDTR.TabIndex = 30
        Me.PicDTR.TabStop = False
        '
        'PicGreen
        '
        Me.PicGreen.InitialImage = CType(resources.GetObject("PicGreen.InitialImage"), System.Drawing.Image)
        Me.PicGreen.Location = New System.Drawing.Point(2, 207)
        Me.PicGreen.Name = "PicGreen"
        Me.PicGreen.Size = New System.Drawing.Size(32, 32)
        Me.PicGreen.TabIndex = 43
        Me.PicGreen.TabStop = False
        Me.PicGreen.Visible = False
        '
        'PicRTS
        '
        Me.PicRTS.Location = New System.Drawing.Point(93, 143)
        Me.PicRTS.Name = "PicRTS"
        Me.PicRTS.Size = New System.Drawing.Size(32, 32)
        Me.PicRTS.TabIndex = 31
        Me.PicRTS.TabStop = False
        '
        'PicRI
        '
        Me.PicRI.Location = New System.Drawing.Point(201, 144)
        Me.PicRI.Name = "PicRI"
        Me.PicRI.Size = New System.Drawing.Size(32, 32)
        Me.PicRI.TabIndex = 42
        Me.PicRI.TabStop = False
        '
        'PicDCD
        '
        Me.PicDCD.Location = New System.Drawing.Point(16, 51)
        Me.PicDCD.Name = "PicDCD"
        Me.PicDCD.Size = New System.Drawing.Size(32, 32)
        Me.PicDCD.TabIndex = 32
        Me.PicDCD.TabStop = False
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label23.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label23.Location = New System.Drawing.Point(200, 115)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(32, 26)
        Me.Label23.TabIndex = 41
        Me.Label23.Text = "Pin 9" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "RI"
        '
        'PicCTS
        '
        Me.PicCTS.Location = New System.Drawing.Point(146, 143)
        Me.PicCTS.Name = "PicCTS"
        Me.PicCTS.Size = New System.Drawing.Size(32, 32)
        Me.PicCTS.TabIndex = 33
        Me.PicCTS.TabStop = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label22.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label22.Location = New System.Drawing.Point(142, 114)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(32, 26)
        Me.Label22.TabIndex = 40
        Me.Label22.Text = "Pin 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CTS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'PicDSR
        '
        Me.PicDSR.Location = New System.Drawing.Point(40, 142)
        Me.PicDSR.Name = "PicDSR"
        Me.PicDSR.Size = New System.Drawing.Size(32, 32)
        Me.PicDSR.TabIndex = 34
        Me.PicDSR.TabStop = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label21.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label21.Location = New System.Drawing.Point(40, 116)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(32, 26)
        Me.Label21.TabIndex = 39
        Me.Label21.Text = "Pin 6" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "DSR"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label18.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label18.Location = New System.Drawing.Point(62, 23)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(35, 26)
        Me.Label18.TabIndex = 36
        Me.Label18.Text = "Pin 2 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "RXD"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label20.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label20.Location = New System.Drawing.Point(210, 23)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(34, 26)
        Me.Label20.TabIndex = 38
        Me.Label20.Text = "Pin 5" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "GND"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label19.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label19.Location = New System.Drawing.Point(111, 23)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(32, 26)
        Me.Label19.TabIndex = 37
        Me.Label19.Text = "Pin 3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "TXD"
        '
        'GroupBox_allmode_Receive
        '
        Me.GroupBox_allmode_Receive.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox_allmode_Receive.Controls.Add(Me.NumericUpDown_allmode_ClearReceive_Length)
        Me.GroupBox_allmode_Receive.Controls.Add(Me.Label49)
        Me.GroupBox_allmode_Receive.Controls.Add(Me.Label59)
        Me.GroupBox_allmode_Receive.Controls.Add(Me.Label60)
        Me.GroupBox_allmode_Receive.Controls.Add(Me.Label8)
        Me.GroupBox_allmode_Receive.Controls.Add(Me.TxtReceiveHex)
        Me.GroupBox_allmode_Receive.Controls.Add(Me.TxtReceive)
        Me.GroupBox_allmode_Receive.Controls.Add(Me.Lbl_ReceiveByte)
        Me.GroupBox_allmode_Receive.Controls.Add(Me.BtnClearReceive)
        Me.GroupBox_allmode_Receive.Location = New System.Drawing.Point(15, 460)
        Me.GroupBox_allmode_Receive.Name = "GroupBox_allmode_Receive"
        Me.GroupBox_allmode_Receive.Size = New System.Drawing.Size(730, 245)
        Me.GroupBox_allmode_Receive.TabIndex = 50
        Me.GroupBox_allmode_Receive.TabStop = False
        Me.GroupBox_allmode_Receive.Text = "接收區"
        '
        'NumericUpDown_allmode_ClearReceive_Length
        '
        Me.NumericUpDown_allmode_ClearReceive_Length.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown_allmode_ClearReceive_Length.Location = New System.Drawing.Point(90, 210)
        Me.NumericUpDown_allmode_ClearReceive_Length.Maximum = New Decimal(New Integer() {3000, 0, 0, 0})
        Me.NumericUpDown_allmode_ClearReceive_Length.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_allmode_ClearReceive_Length.Name = "NumericUpDown_allmode_ClearReceive_Length"
        Me.NumericUpDown_allmode_ClearReceive_Length.Size = New System.Drawing.Size(90, 32)
        Me.NumericUpDown_allmode_ClearReceive_Length.TabIndex = 78
        Me.NumericUpDown_allmode_ClearReceive_Length.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown_allmode_ClearReceive_Length.Value = New Decimal(New Integer() {70, 0, 0, 0})
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label49.Location = New System.Drawing.Point(190, 210)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(194, 20)
        Me.Label49.TabIndex = 77
        Me.Label49.Text = "接收區自動清除 bytes"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label59
        '
        Me.Label59.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label59.Location = New System.Drawing.Point(10, 135)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(75, 25)
        Me.Label59.TabIndex = 76
        Me.Label59.Text = "bytes"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label60
        '
        Me.Label60.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label60.Location = New System.Drawing.Point(10, 90)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(74, 23)
        Me.Label60.TabIndex = 75
        Me.Label60.Text = "目前接收"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label8.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label8.Location = New System.Drawing.Point(20, 210)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(60, 30)
        Me.Label8.TabIndex = 56
        Me.Label8.Text = "接收數量" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "調整--->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TxtReceiveHex
        '
        Me.TxtReceiveHex.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtReceiveHex.Location = New System.Drawing.Point(90, 15)
        Me.TxtReceiveHex.Multiline = True
        Me.TxtReceiveHex.Name = "TxtReceiveHex"
        Me.TxtReceiveHex.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TxtReceiveHex.Size = New System.Drawing.Size(330, 170)
        Me.TxtReceiveHex.TabIndex = 45
        '
        'TxtReceive
        '
        Me.TxtReceive.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
