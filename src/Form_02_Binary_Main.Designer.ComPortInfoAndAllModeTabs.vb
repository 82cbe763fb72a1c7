Partial Class Form_02_Binary_Main
    Inherits System.Windows.Forms.Form

    'Windows Form 設計工具需要這個程序。
    'Windows Form 設計工具可用來修改這個程序。
    '請不要使用組件編輯器進行修改。

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_02_Binary_Main))
        Me.NumericUpDown_wordwrap.Location = New System.Drawing.Point(315, 10)
        Me.NumericUpDown_wordwrap.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_wordwrap.Name = "NumericUpDown_wordwrap"
        Me.NumericUpDown_wordwrap.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown_wordwrap.TabIndex = 81
        Me.NumericUpDown_wordwrap.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown_wordwrap.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Lbl_wordwrap
        '
        Me.Lbl_wordwrap.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_wordwrap.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_wordwrap.Location = New System.Drawing.Point(242, 10)
        Me.Lbl_wordwrap.Name = "Lbl_wordwrap"
        Me.Lbl_wordwrap.Size = New System.Drawing.Size(72, 20)
        Me.Lbl_wordwrap.TabIndex = 80
        Me.Lbl_wordwrap.Text = "WordWrap"
        Me.Lbl_wordwrap.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NumericUpDown_Receive_Length
        '
        Me.NumericUpDown_Receive_Length.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown_Receive_Length.Location = New System.Drawing.Point(237, 204)
        Me.NumericUpDown_Receive_Length.Maximum = New Decimal(New Integer() {3000, 0, 0, 0})
        Me.NumericUpDown_Receive_Length.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_Receive_Length.Name = "NumericUpDown_Receive_Length"
        Me.NumericUpDown_Receive_Length.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown_Receive_Length.TabIndex = 68
        Me.NumericUpDown_Receive_Length.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown_Receive_Length.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Lbl_CurrentlyReceiving
        '
        Me.Lbl_CurrentlyReceiving.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_CurrentlyReceiving.Location = New System.Drawing.Point(4, 90)
        Me.Lbl_CurrentlyReceiving.Name = "Lbl_CurrentlyReceiving"
        Me.Lbl_CurrentlyReceiving.Size = New System.Drawing.Size(70, 36)
        Me.Lbl_CurrentlyReceiving.TabIndex = 79
        Me.Lbl_CurrentlyReceiving.Text = "Currently " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Receiving"
        Me.Lbl_CurrentlyReceiving.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_ReceiveClear
        '
        Me.Lbl_ReceiveClear.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_ReceiveClear.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_ReceiveClear.Location = New System.Drawing.Point(316, 204)
        Me.Lbl_ReceiveClear.Name = "Lbl_ReceiveClear"
        Me.Lbl_ReceiveClear.Size = New System.Drawing.Size(166, 20)
        Me.Lbl_ReceiveClear.TabIndex = 78
        Me.Lbl_ReceiveClear.Text = "Receiving area, Auto clear"
        Me.Lbl_ReceiveClear.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.SystemColors.Control
        Me.Label58.Location = New System.Drawing.Point(6, 153)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(61, 25)
        Me.Label58.TabIndex = 74
        Me.Label58.Text = "bytes"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'logTextBox_Hex_Horizontal
        '
        Me.logTextBox_Hex_Horizontal.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.logTextBox_Hex_Horizontal.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.logTextBox_Hex_Horizontal.Location = New System.Drawing.Point(9, 182)
        Me.logTextBox_Hex_Horizontal.Name = "logTextBox_Hex_Horizontal"
        Me.logTextBox_Hex_Horizontal.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.logTextBox_Hex_Horizontal.Size = New System.Drawing.Size(76, 27)
        Me.logTextBox_Hex_Horizontal.TabIndex = 72
        Me.logTextBox_Hex_Horizontal.Visible = False
        Me.logTextBox_Hex_Horizontal.WordWrap = False
        '
        'Lbl_AdjustReceive
        '
        Me.Lbl_AdjustReceive.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_AdjustReceive.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_AdjustReceive.Location = New System.Drawing.Point(87, 200)
        Me.Lbl_AdjustReceive.Name = "Lbl_AdjustReceive"
        Me.Lbl_AdjustReceive.Size = New System.Drawing.Size(142, 24)
        Me.Lbl_AdjustReceive.TabIndex = 55
        Me.Lbl_AdjustReceive.Text = "Adjust received bytes"
        Me.Lbl_AdjustReceive.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_ReceiveText
        '
        Me.TextBox_ReceiveText.Font = New System.Drawing.Font("Consolas", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_ReceiveText.Location = New System.Drawing.Point(381, 35)
        Me.TextBox_ReceiveText.Multiline = True
        Me.TextBox_ReceiveText.Name = "TextBox_ReceiveText"
        Me.TextBox_ReceiveText.ReadOnly = True
        Me.TextBox_ReceiveText.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox_ReceiveText.Size = New System.Drawing.Size(135, 160)
        Me.TextBox_ReceiveText.TabIndex = 45
        Me.TextBox_ReceiveText.WordWrap = False
        '
        'Label_Binary_ReceiveByte
        '
        Me.Label_Binary_ReceiveByte.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label_Binary_ReceiveByte.Location = New System.Drawing.Point(0, 126)
        Me.Label_Binary_ReceiveByte.Name = "Label_Binary_ReceiveByte"
        Me.Label_Binary_ReceiveByte.Size = New System.Drawing.Size(69, 25)
        Me.Label_Binary_ReceiveByte.TabIndex = 41
        Me.Label_Binary_ReceiveByte.Text = "        "
        Me.Label_Binary_ReceiveByte.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'logTextBox_Hex
        '
        Me.logTextBox_Hex.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.logTextBox_Hex.Font = New System.Drawing.Font("Consolas", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.logTextBox_Hex.Location = New System.Drawing.Point(76, 35)
        Me.logTextBox_Hex.Multiline = True
        Me.logTextBox_Hex.Name = "logTextBox_Hex"
        Me.logTextBox_Hex.ReadOnly = True
        Me.logTextBox_Hex.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.logTextBox_Hex.Size = New System.Drawing.Size(303, 160)
        Me.logTextBox_Hex.TabIndex = 54
        Me.logTextBox_Hex.WordWrap = False
        '
        'Btn_ClearReceive
        '
        Me.Btn_ClearReceive.AutoSize = True
        Me.Btn_ClearReceive.Location = New System.Drawing.Point(-1, 25)
        Me.Btn_ClearReceive.Name = "Btn_ClearReceive"
        Me.Btn_ClearReceive.Size = New System.Drawing.Size(77, 58)
        Me.Btn_ClearReceive.TabIndex = 42
        Me.Btn_ClearReceive.Text = "Clear " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Receiving " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "area"
        Me.Btn_ClearReceive.UseVisualStyleBackColor = False
        '
        'Button_OpenComPort
        '
        Me.Button_OpenComPort.AutoSize = True
        Me.Button_OpenComPort.BackColor = System.Drawing.SystemColors.Control
        Me.Button_OpenComPort.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_OpenComPort.Location = New System.Drawing.Point(363, 42)
        Me.Button_OpenComPort.Name = "Button_OpenComPort"
        Me.Button_OpenComPort.Size = New System.Drawing.Size(49, 26)
        Me.Button_OpenComPort.TabIndex = 2
        Me.Button_OpenComPort.Text = "Open"
        Me.Button_OpenComPort.UseVisualStyleBackColor = False
        '
        'Button_CloseComPort
        '
        Me.Button_CloseComPort.AutoSize = True
        Me.Button_CloseComPort.BackColor = System.Drawing.SystemColors.Control
        Me.Button_CloseComPort.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_CloseComPort.Location = New System.Drawing.Point(363, 10)
        Me.Button_CloseComPort.Name = "Button_CloseComPort"
        Me.Button_CloseComPort.Size = New System.Drawing.Size(51, 26)
        Me.Button_CloseComPort.TabIndex = 5
        Me.Button_CloseComPort.Text = "Close"
        Me.Button_CloseComPort.UseVisualStyleBackColor = False
        '
        'GroupBox_SendTime
        '
        Me.GroupBox_SendTime.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox_SendTime.Controls.Add(Me.Lbl_ContinuosInterval)
        Me.GroupBox_SendTime.Controls.Add(Me.NumericUpDown_continue_time)
        Me.GroupBox_SendTime.Controls.Add(Me.Label_continus_send)
        Me.GroupBox_SendTime.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox_SendTime.Location = New System.Drawing.Point(413, 0)
        Me.GroupBox_SendTime.Name = "GroupBox_SendTime"
        Me.GroupBox_SendTime.Size = New System.Drawing.Size(111, 72)
        Me.GroupBox_SendTime.TabIndex = 68
        Me.GroupBox_SendTime.TabStop = False
        '
        'Lbl_ContinuosInterval
        '
        Me.Lbl_ContinuosInterval.AutoSize = True
        Me.Lbl_ContinuosInterval.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_ContinuosInterval.Location = New System.Drawing.Point(10, 8)
        Me.Lbl_ContinuosInterval.Name = "Lbl_ContinuosInterval"
        Me.Lbl_ContinuosInterval.Size = New System.Drawing.Size(77, 32)
        Me.Lbl_ContinuosInterval.TabIndex = 68
        Me.Lbl_ContinuosInterval.Text = "Continuous " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Interval" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'NumericUpDown_continue_time
        '
        Me.NumericUpDown_continue_time.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown_continue_time.Location = New System.Drawing.Point(10, 45)
        Me.NumericUpDown_continue_time.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDown_continue_time.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown_continue_time.Name = "NumericUpDown_continue_time"
        Me.NumericUpDown_continue_time.Size = New System.Drawing.Size(64, 22)
        Me.NumericUpDown_continue_time.TabIndex = 67
        Me.NumericUpDown_continue_time.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown_continue_time.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        '
        'Label_continus_send
        '
        Me.Label_continus_send.BackColor = System.Drawing.SystemColors.Control
        Me.Label_continus_send.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_continus_send.Location = New System.Drawing.Point(76, 49)
        Me.Label_continus_send.Name = "Label_continus_send"
        Me.Label_continus_send.Size = New System.Drawing.Size(32, 23)
        Me.Label_continus_send.TabIndex = 41
        Me.Label_continus_send.Text = "ms "
        Me.Label_continus_send.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TabPage_ComPort_Information
        '
        Me.TabPage_ComPort_Information.BackColor = System.Drawing.Color.DarkGray
        Me.TabPage_ComPort_Information.Controls.Add(Me.TextBox2)
        Me.TabPage_ComPort_Information.Controls.Add(Me.Button1)
        Me.TabPage_ComPort_Information.Location = New System.Drawing.Point(4, 29)
        Me.TabPage_ComPort_Information.Name = "TabPage_ComPort_Information"
        Me.TabPage_ComPort_Information.Size = New System.Drawing.Size(741, 587)
        Me.TabPage_ComPort_Information.TabIndex = 12
        Me.TabPage_ComPort_Information.Text = "ComPort Information"
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("Consolas", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(18, 55)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox2.Size = New System.Drawing.Size(669, 407)
        Me.TextBox2.TabIndex = 100
        Me.TextBox2.WordWrap = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.Font = New System.Drawing.Font("Consolas", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(18, 15)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(208, 34)
        Me.Button1.TabIndex = 99
        Me.Button1.Text = "ComPort  Information"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'TabPage_Allmode
        '
        Me.TabPage_Allmode.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_Allmode.Controls.Add(Me.GpBox_ComportAllmode)
        Me.TabPage_Allmode.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.TabPage_Allmode.Location = New System.Drawing.Point(4, 29)
        Me.TabPage_Allmode.Name = "TabPage_Allmode"
        Me.TabPage_Allmode.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_Allmode.Size = New System.Drawing.Size(741, 587)
        Me.TabPage_Allmode.TabIndex = 0
        Me.TabPage_Allmode.Text = "AllMode"
        '
        'GpBox_ComportAllmode
        '
        Me.GpBox_ComportAllmode.BackColor = System.Drawing.SystemColors.Control
        Me.GpBox_ComportAllmode.Controls.Add(Me.GroupBox_send_ModbusAsscii)
        Me.GpBox_ComportAllmode.Controls.Add(Me.GroupBox_3_ModbusRTU)
        Me.GpBox_ComportAllmode.Controls.Add(Me.GroupBox_2_sendHEX)
        Me.GpBox_ComportAllmode.Controls.Add(Me.GroupBox_RS232_Pin_Detect)
        Me.GpBox_ComportAllmode.Controls.Add(Me.GroupBox_Setup)
        Me.GpBox_ComportAllmode.Controls.Add(Me.GroupBox_send_hex_word_hex)
        Me.GpBox_ComportAllmode.Controls.Add(Me.GroupBox_allmode_Receive)
        Me.GpBox_ComportAllmode.Controls.Add(Me.GroupBox_Encoding)
        Me.GpBox_ComportAllmode.Controls.Add(Me.BtnOpenComport)
        Me.GpBox_ComportAllmode.Controls.Add(Me.BtnCloseComport)
        Me.GpBox_ComportAllmode.Location = New System.Drawing.Point(15, 15)
        Me.GpBox_ComportAllmode.Margin = New System.Windows.Forms.Padding(0)
        Me.GpBox_ComportAllmode.Name = "GpBox_ComportAllmode"
        Me.GpBox_ComportAllmode.Padding = New System.Windows.Forms.Padding(0)
        Me.GpBox_ComportAllmode.Size = New System.Drawing.Size(1014, 710)
        Me.GpBox_ComportAllmode.TabIndex = 48
        Me.GpBox_ComportAllmode.TabStop = False
        Me.GpBox_ComportAllmode.Text = "Com port"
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
        Me.Button_SendModbusAscii_allmode.Location = New System.Drawing.Point(519, 17)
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
        Me.Button_SendModbusRTU_allmode.Location = New System.Drawing.Point(519, 16)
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
        Me.Label_crc_ok_allmode.Size = New System.Drawing.Size(303, 30)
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
        Me.BtnSend_Hex.Location = New System.Drawing.Point(519, 17)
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
        Me.GroupBox_RS232_Pin_Detect.Size = New System.Drawing.Size(249, 245)
        Me.GroupBox_RS232_Pin_Detect.TabIndex = 53
        Me.GroupBox_RS232_Pin_Detect.TabStop = False
        Me.GroupBox_RS232_Pin_Detect.Text = " 9 Pin  訊號 偵測"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label17.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label17.Location = New System.Drawing.Point(15, 23)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(33, 26)
        Me.Label17.TabIndex = 35
        Me.Label17.Text = "Pin 1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "DCD" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'PicOFFF
        '
        Me.PicOFFF.Image = My.Resources.Resources.label_green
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
        Me.Label_DTR.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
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
        Me.PicONN.Image = My.Resources.Resources.label_red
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
        Me.PicOFF.Location = New System.Drawing.Point(138, 209)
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
        Me.PicGreen.Location = New System.Drawing.Point(3, 207)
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
        Me.PicDCD.Location = New System.Drawing.Point(15, 51)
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
        Me.Label23.Location = New System.Drawing.Point(201, 115)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(32, 26)
        Me.Label23.TabIndex = 41
        Me.Label23.Text = "Pin 9" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "RI"
        '
        'PicCTS
        '
        Me.PicCTS.Location = New System.Drawing.Point(147, 143)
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
        Me.Label22.Location = New System.Drawing.Point(141, 114)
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
        'GroupBox_Setup
        '
        Me.GroupBox_Setup.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupBox_Setup.Controls.Add(Me.Label11)
        Me.GroupBox_Setup.Controls.Add(Me.CmbDataBit)
        Me.GroupBox_Setup.Controls.Add(Me.CmbStopBit)
        Me.GroupBox_Setup.Controls.Add(Me.Btn_refresh_comport)
        Me.GroupBox_Setup.Controls.Add(Me.Label12)
        Me.GroupBox_Setup.Controls.Add(Me.CmbBaud)
        Me.GroupBox_Setup.Controls.Add(Me.CmbCOM)
        Me.GroupBox_Setup.Controls.Add(Me.Label13)
        Me.GroupBox_Setup.Controls.Add(Me.CmbParity)
        Me.GroupBox_Setup.Controls.Add(Me.Label14)
        Me.GroupBox_Setup.Controls.Add(Me.Label1_select)
        Me.GroupBox_Setup.Location = New System.Drawing.Point(15, 23)
        Me.GroupBox_Setup.Name = "GroupBox_Setup"
        Me.GroupBox_Setup.Size = New System.Drawing.Size(634, 80)
        Me.GroupBox_Setup.TabIndex = 52
        Me.GroupBox_Setup.TabStop = False
        Me.GroupBox_Setup.Text = "設定"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.Location = New System.Drawing.Point(230, 20)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(72, 16)
        Me.Label11.TabIndex = 34
        Me.Label11.Text = "選擇鮑率"
        '
        'CmbDataBit
        '
        Me.CmbDataBit.FormattingEnabled = True
        Me.CmbDataBit.Location = New System.Drawing.Point(334, 39)
        Me.CmbDataBit.Name = "CmbDataBit"
        Me.CmbDataBit.Size = New System.Drawing.Size(71, 24)
        Me.CmbDataBit.TabIndex = 35
        '
        'CmbStopBit
        '
        Me.CmbStopBit.FormattingEnabled = True
        Me.CmbStopBit.Location = New System.Drawing.Point(512, 39)
        Me.CmbStopBit.Name = "CmbStopBit"
        Me.CmbStopBit.Size = New System.Drawing.Size(77, 24)
        Me.CmbStopBit.TabIndex = 36
        '
        'Btn_refresh_comport
        '
        Me.Btn_refresh_comport.Location = New System.Drawing.Point(13, 20)
        Me.Btn_refresh_comport.Name = "Btn_refresh_comport"
        Me.Btn_refresh_comport.Size = New System.Drawing.Size(69, 59)
        Me.Btn_refresh_comport.TabIndex = 28
        Me.Btn_refresh_comport.Text = "更新" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "通訊埠"
        Me.Btn_refresh_comport.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.SystemColors.Control
        Me.Label12.Location = New System.Drawing.Point(336, 20)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(72, 16)
        Me.Label12.TabIndex = 37
        Me.Label12.Text = "資料位元"
        '
        'CmbBaud
        '
        Me.CmbBaud.FormattingEnabled = True
        Me.CmbBaud.Location = New System.Drawing.Point(211, 39)
        Me.CmbBaud.Name = "CmbBaud"
        Me.CmbBaud.Size = New System.Drawing.Size(117, 24)
        Me.CmbBaud.TabIndex = 33
        '
        'CmbCOM
        '
        Me.CmbCOM.FormattingEnabled = True
        Me.CmbCOM.Location = New System.Drawing.Point(87, 39)
        Me.CmbCOM.Name = "CmbCOM"
        Me.CmbCOM.Size = New System.Drawing.Size(117, 24)
        Me.CmbCOM.TabIndex = 4
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.SystemColors.Control
        Me.Label13.Location = New System.Drawing.Point(510, 20)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(76, 16)
        Me.Label13.TabIndex = 38
        Me.Label13.Text = "停止 位元"
        '
        'CmbParity
        '
        Me.CmbParity.FormattingEnabled = True
        Me.CmbParity.Location = New System.Drawing.Point(410, 39)
        Me.CmbParity.Name = "CmbParity"
        Me.CmbParity.Size = New System.Drawing.Size(97, 24)
        Me.CmbParity.TabIndex = 39
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.SystemColors.Control
        Me.Label14.Location = New System.Drawing.Point(420, 20)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(76, 16)
        Me.Label14.TabIndex = 40
        Me.Label14.Text = "同位 檢查"
        '
        'Label1_select
        '
        Me.Label1_select.AutoSize = True
        Me.Label1_select.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_select.Location = New System.Drawing.Point(90, 20)
        Me.Label1_select.Name = "Label1_select"
        Me.Label1_select.Size = New System.Drawing.Size(105, 16)
        Me.Label1_select.TabIndex = 10
        Me.Label1_select.Text = "Select COM port"
        '
        'GroupBox_send_hex_word_hex
        '
        Me.GroupBox_send_hex_word_hex.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupBox_send_hex_word_hex.Controls.Add(Me.CheckBox_continue_SendText_allmode)
        Me.GroupBox_send_hex_word_hex.Controls.Add(Me.TxtSend_Text_head)
        Me.GroupBox_send_hex_word_hex.Controls.Add(Me.TxtSend_Text_tail)
        Me.GroupBox_send_hex_word_hex.Controls.Add(Me.TxtSend_Text)
        Me.GroupBox_send_hex_word_hex.Controls.Add(Me.BtnSend_Text)
        Me.GroupBox_send_hex_word_hex.Location = New System.Drawing.Point(15, 115)
        Me.GroupBox_send_hex_word_hex.Name = "GroupBox_send_hex_word_hex"
        Me.GroupBox_send_hex_word_hex.Size = New System.Drawing.Size(730, 67)
        Me.GroupBox_send_hex_word_hex.TabIndex = 51
        Me.GroupBox_send_hex_word_hex.TabStop = False
        Me.GroupBox_send_hex_word_hex.Text = "傳送      HEX + 文字 + HEX"
        '
        'CheckBox_continue_SendText_allmode
        '
        Me.CheckBox_continue_SendText_allmode.AutoSize = True
        Me.CheckBox_continue_SendText_allmode.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox_continue_SendText_allmode.Location = New System.Drawing.Point(630, 17)
        Me.CheckBox_continue_SendText_allmode.Name = "CheckBox_continue_SendText_allmode"
        Me.CheckBox_continue_SendText_allmode.Size = New System.Drawing.Size(91, 20)
        Me.CheckBox_continue_SendText_allmode.TabIndex = 80
        Me.CheckBox_continue_SendText_allmode.Text = "連續傳送"
        Me.CheckBox_continue_SendText_allmode.UseVisualStyleBackColor = False
        '
        'TxtSend_Text_head
        '
        Me.TxtSend_Text_head.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSend_Text_head.Location = New System.Drawing.Point(12, 17)
        Me.TxtSend_Text_head.Name = "TxtSend_Text_head"
        Me.TxtSend_Text_head.Size = New System.Drawing.Size(90, 27)
        Me.TxtSend_Text_head.TabIndex = 64
        Me.TxtSend_Text_head.Text = "02"
        '
        'TxtSend_Text_tail
        '
        Me.TxtSend_Text_tail.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSend_Text_tail.Location = New System.Drawing.Point(420, 17)
        Me.TxtSend_Text_tail.Name = "TxtSend_Text_tail"
        Me.TxtSend_Text_tail.Size = New System.Drawing.Size(90, 27)
        Me.TxtSend_Text_tail.TabIndex = 63
        Me.TxtSend_Text_tail.Text = "0D"
        '
        'TxtSend_Text
        '
        Me.TxtSend_Text.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSend_Text.Location = New System.Drawing.Point(112, 17)
        Me.TxtSend_Text.MaxLength = 2000
        Me.TxtSend_Text.Name = "TxtSend_Text"
        Me.TxtSend_Text.Size = New System.Drawing.Size(300, 27)
        Me.TxtSend_Text.TabIndex = 30
        Me.TxtSend_Text.Text = "123 + ABC = $$$."
        '
        'BtnSend_Text
        '
        Me.BtnSend_Text.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.BtnSend_Text.Location = New System.Drawing.Point(519, 17)
        Me.BtnSend_Text.Name = "BtnSend_Text"
        Me.BtnSend_Text.Size = New System.Drawing.Size(100, 30)
        Me.BtnSend_Text.TabIndex = 29
        Me.BtnSend_Text.Text = "傳送"
        Me.BtnSend_Text.UseVisualStyleBackColor = True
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
        Me.NumericUpDown_allmode_ClearReceive_Length.Value = New Decimal(New Integer() {1000, 0, 0, 0})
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
        Me.Label60.Size = New System.Drawing.Size(75, 23)
        Me.Label60.TabIndex = 75
        Me.Label60.Text = "目前接收"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label8.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label8.Location = New System.Drawing.Point(21, 210)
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
        Me.TxtReceiveHex.Size = New System.Drawing.Size(331, 170)
        Me.TxtReceiveHex.TabIndex = 45
        '
        'TxtReceive
        '
        Me.TxtReceive.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtReceive.Location = New System.Drawing.Point(429, 15)
        Me.TxtReceive.Multiline = True
        Me.TxtReceive.Name = "TxtReceive"
        Me.TxtReceive.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TxtReceive.Size = New System.Drawing.Size(190, 170)
        Me.TxtReceive.TabIndex = 31
        '
        'Lbl_ReceiveByte
        '
        Me.Lbl_ReceiveByte.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Lbl_ReceiveByte.Location = New System.Drawing.Point(10, 110)
        Me.Lbl_ReceiveByte.Name = "Lbl_ReceiveByte"
        Me.Lbl_ReceiveByte.Size = New System.Drawing.Size(75, 25)
        Me.Lbl_ReceiveByte.TabIndex = 41
        Me.Lbl_ReceiveByte.Text = "        "
        Me.Lbl_ReceiveByte.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BtnClearReceive
        '
        Me.BtnClearReceive.Location = New System.Drawing.Point(6, 25)
        Me.BtnClearReceive.Name = "BtnClearReceive"
        Me.BtnClearReceive.Size = New System.Drawing.Size(80, 45)
        Me.BtnClearReceive.TabIndex = 42
        Me.BtnClearReceive.Text = "清除" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "接收區"
        Me.BtnClearReceive.UseVisualStyleBackColor = True
        '
        'GroupBox_Encoding
        '
        Me.GroupBox_Encoding.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupBox_Encoding.Controls.Add(Me.NumericUpDown_continue_time_allmode)
        Me.GroupBox_Encoding.Controls.Add(Me.Label_continus_send_allmode)
        Me.GroupBox_Encoding.Controls.Add(Me.Label61)
        Me.GroupBox_Encoding.Controls.Add(Me.rbn_Default)
        Me.GroupBox_Encoding.Controls.Add(Me.rbn_BigEndianUnicode)
        Me.GroupBox_Encoding.Controls.Add(Me.rbn_UTF7)
    End Sub

End Class
