Partial Class Form_02_Binary_Main
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim DataGridViewCellStyle48 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle49 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle50 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle51 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.GroupBox_Encoding.Controls.Add(Me.rbn_Unicode)
        Me.GroupBox_Encoding.Controls.Add(Me.rbn_ASCII)
        Me.GroupBox_Encoding.Controls.Add(Me.rbn_UTF32)
        Me.GroupBox_Encoding.Controls.Add(Me.rbn_UTF8)
        Me.GroupBox_Encoding.Location = New System.Drawing.Point(755, 25)
        Me.GroupBox_Encoding.Name = "GroupBox_Encoding"
        Me.GroupBox_Encoding.Size = New System.Drawing.Size(249, 425)
        Me.GroupBox_Encoding.TabIndex = 32
        Me.GroupBox_Encoding.TabStop = False
        Me.GroupBox_Encoding.Text = "編碼方式"
        'NumericUpDown_continue_time_allmode
        Me.NumericUpDown_continue_time_allmode.Font = New System.Drawing.Font("Arial Narrow", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown_continue_time_allmode.Location = New System.Drawing.Point(19, 270)
        Me.NumericUpDown_continue_time_allmode.Maximum = New Decimal(New Integer() {3000, 0, 0, 0})
        Me.NumericUpDown_continue_time_allmode.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown_continue_time_allmode.Name = "NumericUpDown_continue_time_allmode"
        Me.NumericUpDown_continue_time_allmode.Size = New System.Drawing.Size(105, 32)
        Me.NumericUpDown_continue_time_allmode.TabIndex = 88
        Me.NumericUpDown_continue_time_allmode.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown_continue_time_allmode.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        'Label_continus_send_allmode
        Me.Label_continus_send_allmode.BackColor = System.Drawing.SystemColors.Control
        Me.Label_continus_send_allmode.Font = New System.Drawing.Font("新細明體", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_continus_send_allmode.Location = New System.Drawing.Point(131, 274)
        Me.Label_continus_send_allmode.Name = "Label_continus_send_allmode"
        Me.Label_continus_send_allmode.Size = New System.Drawing.Size(39, 24)
        Me.Label_continus_send_allmode.TabIndex = 85
        Me.Label_continus_send_allmode.Text = "ms"
        Me.Label_continus_send_allmode.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label61
        Me.Label61.BackColor = System.Drawing.SystemColors.Control
        Me.Label61.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label61.Location = New System.Drawing.Point(21, 243)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(170, 24)
        Me.Label61.TabIndex = 87
        Me.Label61.Text = "連續傳送 間隔時間"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'rbn_Default
        Me.rbn_Default.AutoSize = True
        Me.rbn_Default.Location = New System.Drawing.Point(15, 141)
        Me.rbn_Default.Name = "rbn_Default"
        Me.rbn_Default.Size = New System.Drawing.Size(66, 20)
        Me.rbn_Default.TabIndex = 6
        Me.rbn_Default.TabStop = True
        Me.rbn_Default.Text = "Default"
        Me.rbn_Default.UseVisualStyleBackColor = True
        'rbn_BigEndianUnicode
        Me.rbn_BigEndianUnicode.AutoSize = True
        Me.rbn_BigEndianUnicode.Location = New System.Drawing.Point(15, 117)
        Me.rbn_BigEndianUnicode.Name = "rbn_BigEndianUnicode"
        Me.rbn_BigEndianUnicode.Size = New System.Drawing.Size(132, 20)
        Me.rbn_BigEndianUnicode.TabIndex = 5
        Me.rbn_BigEndianUnicode.TabStop = True
        Me.rbn_BigEndianUnicode.Text = "BigEndianUnicode"
        Me.rbn_BigEndianUnicode.UseVisualStyleBackColor = True
        'rbn_UTF7
        Me.rbn_UTF7.AutoSize = True
        Me.rbn_UTF7.Location = New System.Drawing.Point(15, 165)
        Me.rbn_UTF7.Name = "rbn_UTF7"
        Me.rbn_UTF7.Size = New System.Drawing.Size(57, 20)
        Me.rbn_UTF7.TabIndex = 4
        Me.rbn_UTF7.Text = "UTF7"
        Me.rbn_UTF7.UseVisualStyleBackColor = True
        Me.rbn_UTF7.Visible = False
        'rbn_Unicode
        Me.rbn_Unicode.AutoSize = True
        Me.rbn_Unicode.Location = New System.Drawing.Point(15, 93)
        Me.rbn_Unicode.Name = "rbn_Unicode"
        Me.rbn_Unicode.Size = New System.Drawing.Size(73, 20)
        Me.rbn_Unicode.TabIndex = 3
        Me.rbn_Unicode.Text = "Unicode"
        Me.rbn_Unicode.UseVisualStyleBackColor = True
        'rbn_ASCII
        Me.rbn_ASCII.AutoSize = True
        Me.rbn_ASCII.Checked = True
        Me.rbn_ASCII.Location = New System.Drawing.Point(15, 21)
        Me.rbn_ASCII.Name = "rbn_ASCII"
        Me.rbn_ASCII.Size = New System.Drawing.Size(59, 20)
        Me.rbn_ASCII.TabIndex = 2
        Me.rbn_ASCII.TabStop = True
        Me.rbn_ASCII.Text = "ASCII"
        Me.rbn_ASCII.UseVisualStyleBackColor = True
        'rbn_UTF32
        Me.rbn_UTF32.AutoSize = True
        Me.rbn_UTF32.Location = New System.Drawing.Point(15, 69)
        Me.rbn_UTF32.Name = "rbn_UTF32"
        Me.rbn_UTF32.Size = New System.Drawing.Size(64, 20)
        Me.rbn_UTF32.TabIndex = 1
        Me.rbn_UTF32.Text = "UTF32"
        Me.rbn_UTF32.UseVisualStyleBackColor = True
        'rbn_UTF8
        Me.rbn_UTF8.AutoSize = True
        Me.rbn_UTF8.Location = New System.Drawing.Point(15, 45)
        Me.rbn_UTF8.Name = "rbn_UTF8"
        Me.rbn_UTF8.Size = New System.Drawing.Size(57, 20)
        Me.rbn_UTF8.TabIndex = 0
        Me.rbn_UTF8.Text = "UTF8"
        Me.rbn_UTF8.UseVisualStyleBackColor = True
        'BtnOpenComport
        Me.BtnOpenComport.Location = New System.Drawing.Point(654, 64)
        Me.BtnOpenComport.Name = "BtnOpenComport"
        Me.BtnOpenComport.Size = New System.Drawing.Size(90, 40)
        Me.BtnOpenComport.TabIndex = 2
        Me.BtnOpenComport.Text = "開啟" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "通訊埠"
        Me.BtnOpenComport.UseVisualStyleBackColor = True
        'BtnCloseComport
        Me.BtnCloseComport.Location = New System.Drawing.Point(654, 22)
        Me.BtnCloseComport.Name = "BtnCloseComport"
        Me.BtnCloseComport.Size = New System.Drawing.Size(90, 40)
        Me.BtnCloseComport.TabIndex = 5
        Me.BtnCloseComport.Text = "關閉" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "通訊埠"
        Me.BtnCloseComport.UseVisualStyleBackColor = True
        'TabPage_Modbus_RTU
        Me.TabPage_Modbus_RTU.Controls.Add(Me.GroupBox_RTUcomSetup)
        Me.TabPage_Modbus_RTU.Controls.Add(Me.TabControl_Rtu)
        Me.TabPage_Modbus_RTU.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.TabPage_Modbus_RTU.Location = New System.Drawing.Point(4, 29)
        Me.TabPage_Modbus_RTU.Name = "TabPage_Modbus_RTU"
        Me.TabPage_Modbus_RTU.Size = New System.Drawing.Size(741, 587)
        Me.TabPage_Modbus_RTU.TabIndex = 5
        Me.TabPage_Modbus_RTU.Text = "RTU"
        Me.TabPage_Modbus_RTU.UseVisualStyleBackColor = True
        'GroupBox_RTUcomSetup
        Me.GroupBox_RTUcomSetup.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupBox_RTUcomSetup.Controls.Add(Me.Label47)
        Me.GroupBox_RTUcomSetup.Controls.Add(Me.Btn_CloseRtuCom)
        Me.GroupBox_RTUcomSetup.Controls.Add(Me.Label114)
        Me.GroupBox_RTUcomSetup.Controls.Add(Me.ComboBox_RTUdatabit)
        Me.GroupBox_RTUcomSetup.Controls.Add(Me.ComboBox_RTUstopbit)
        Me.GroupBox_RTUcomSetup.Controls.Add(Me.Btn_OpenRtuCom)
        Me.GroupBox_RTUcomSetup.Controls.Add(Me.Label115)
        Me.GroupBox_RTUcomSetup.Controls.Add(Me.ComboBox_RTUbaud)
        Me.GroupBox_RTUcomSetup.Controls.Add(Me.ComboBox_RTUcom)
        Me.GroupBox_RTUcomSetup.Controls.Add(Me.Label116)
        Me.GroupBox_RTUcomSetup.Controls.Add(Me.ComboBox_RTUParity)
        Me.GroupBox_RTUcomSetup.Controls.Add(Me.Label117)
        Me.GroupBox_RTUcomSetup.Controls.Add(Me.Label118)
        Me.GroupBox_RTUcomSetup.Location = New System.Drawing.Point(24, 10)
        Me.GroupBox_RTUcomSetup.Name = "GroupBox_RTUcomSetup"
        Me.GroupBox_RTUcomSetup.Size = New System.Drawing.Size(1156, 80)
        Me.GroupBox_RTUcomSetup.TabIndex = 73
        Me.GroupBox_RTUcomSetup.TabStop = False
        Me.GroupBox_RTUcomSetup.Text = "設定"
        Me.GroupBox_RTUcomSetup.Visible = False
        'Label47
        Me.Label47.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label47.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(33, 27)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(219, 41)
        Me.Label47.TabIndex = 98
        Me.Label47.Text = "Modbus RTU"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Btn_CloseRtuCom
        Me.Btn_CloseRtuCom.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Btn_CloseRtuCom.Location = New System.Drawing.Point(986, 33)
        Me.Btn_CloseRtuCom.Name = "Btn_CloseRtuCom"
        Me.Btn_CloseRtuCom.Size = New System.Drawing.Size(121, 30)
        Me.Btn_CloseRtuCom.TabIndex = 97
        Me.Btn_CloseRtuCom.Text = "Close ComPort"
        Me.Btn_CloseRtuCom.UseVisualStyleBackColor = True
        'Label114
        Me.Label114.AutoSize = True
        Me.Label114.BackColor = System.Drawing.SystemColors.Control
        Me.Label114.Location = New System.Drawing.Point(465, 23)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(72, 16)
        Me.Label114.TabIndex = 34
        Me.Label114.Text = "選擇鮑率"
        'ComboBox_RTUdatabit
        Me.ComboBox_RTUdatabit.FormattingEnabled = True
        Me.ComboBox_RTUdatabit.Location = New System.Drawing.Point(570, 42)
        Me.ComboBox_RTUdatabit.Name = "ComboBox_RTUdatabit"
        Me.ComboBox_RTUdatabit.Size = New System.Drawing.Size(71, 24)
        Me.ComboBox_RTUdatabit.TabIndex = 35
        'ComboBox_RTUstopbit
        Me.ComboBox_RTUstopbit.FormattingEnabled = True
        Me.ComboBox_RTUstopbit.Location = New System.Drawing.Point(748, 42)
        Me.ComboBox_RTUstopbit.Name = "ComboBox_RTUstopbit"
        Me.ComboBox_RTUstopbit.Size = New System.Drawing.Size(77, 24)
        Me.ComboBox_RTUstopbit.TabIndex = 36
        'Btn_OpenRtuCom
        Me.Btn_OpenRtuCom.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Btn_OpenRtuCom.Location = New System.Drawing.Point(836, 33)
        Me.Btn_OpenRtuCom.Name = "Btn_OpenRtuCom"
        Me.Btn_OpenRtuCom.Size = New System.Drawing.Size(121, 30)
        Me.Btn_OpenRtuCom.TabIndex = 96
        Me.Btn_OpenRtuCom.Text = "Open ComPort"
        Me.Btn_OpenRtuCom.UseVisualStyleBackColor = True
        'Label115
        Me.Label115.AutoSize = True
        Me.Label115.BackColor = System.Drawing.SystemColors.Control
        Me.Label115.Location = New System.Drawing.Point(571, 23)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(72, 16)
        Me.Label115.TabIndex = 37
        Me.Label115.Text = "資料位元"
        'ComboBox_RTUbaud
        Me.ComboBox_RTUbaud.FormattingEnabled = True
        Me.ComboBox_RTUbaud.Location = New System.Drawing.Point(447, 42)
        Me.ComboBox_RTUbaud.Name = "ComboBox_RTUbaud"
        Me.ComboBox_RTUbaud.Size = New System.Drawing.Size(117, 24)
        Me.ComboBox_RTUbaud.TabIndex = 33
        'ComboBox_RTUcom
        Me.ComboBox_RTUcom.FormattingEnabled = True
        Me.ComboBox_RTUcom.Location = New System.Drawing.Point(323, 42)
        Me.ComboBox_RTUcom.Name = "ComboBox_RTUcom"
        Me.ComboBox_RTUcom.Size = New System.Drawing.Size(117, 24)
        Me.ComboBox_RTUcom.TabIndex = 4
        'Label116
        Me.Label116.AutoSize = True
        Me.Label116.BackColor = System.Drawing.SystemColors.Control
        Me.Label116.Location = New System.Drawing.Point(746, 23)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(76, 16)
        Me.Label116.TabIndex = 38
        Me.Label116.Text = "停止 位元"
        'ComboBox_RTUParity
        Me.ComboBox_RTUParity.FormattingEnabled = True
        Me.ComboBox_RTUParity.Location = New System.Drawing.Point(645, 42)
        Me.ComboBox_RTUParity.Name = "ComboBox_RTUParity"
        Me.ComboBox_RTUParity.Size = New System.Drawing.Size(97, 24)
        Me.ComboBox_RTUParity.TabIndex = 39
        'Label117
        Me.Label117.AutoSize = True
        Me.Label117.BackColor = System.Drawing.SystemColors.Control
        Me.Label117.Location = New System.Drawing.Point(656, 23)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(76, 16)
        Me.Label117.TabIndex = 40
        Me.Label117.Text = "同位 檢查"
        'Label118
        Me.Label118.AutoSize = True
        Me.Label118.BackColor = System.Drawing.SystemColors.Control
        Me.Label118.Location = New System.Drawing.Point(327, 23)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(105, 16)
        Me.Label118.TabIndex = 10
        Me.Label118.Text = "Select COM port"
        'TabControl_Rtu
        Me.TabControl_Rtu.Controls.Add(Me.TabPageRTU01)
        Me.TabControl_Rtu.Controls.Add(Me.TabPageRTU02)
        Me.TabControl_Rtu.Controls.Add(Me.TabPageRTU03)
        Me.TabControl_Rtu.Controls.Add(Me.TabPageRTU04)
        Me.TabControl_Rtu.Controls.Add(Me.TabPageRTU05)
        Me.TabControl_Rtu.Controls.Add(Me.TabPageRTU06)
        Me.TabControl_Rtu.Controls.Add(Me.TabPageRTU033)
        Me.TabControl_Rtu.Location = New System.Drawing.Point(24, 110)
        Me.TabControl_Rtu.Name = "TabControl_Rtu"
        Me.TabControl_Rtu.SelectedIndex = 0
        Me.TabControl_Rtu.Size = New System.Drawing.Size(1160, 610)
        Me.TabControl_Rtu.TabIndex = 71
        Me.TabControl_Rtu.Visible = False
        'TabPageRTU01
        Me.TabPageRTU01.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabPageRTU01.Controls.Add(Me.GpBox_RtuFc01)
        Me.TabPageRTU01.Location = New System.Drawing.Point(4, 25)
        Me.TabPageRTU01.Name = "TabPageRTU01"
        Me.TabPageRTU01.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageRTU01.Size = New System.Drawing.Size(1152, 581)
        Me.TabPageRTU01.TabIndex = 1
        Me.TabPageRTU01.Text = "01 Read Coil Status     "
        'GpBox_RtuFc01
        Me.GpBox_RtuFc01.BackColor = System.Drawing.SystemColors.Control
        Me.GpBox_RtuFc01.Controls.Add(Me.CheckBox27)
        Me.GpBox_RtuFc01.Controls.Add(Me.NmrUD_RtuFc01RecordTimes)
        Me.GpBox_RtuFc01.Controls.Add(Me.RadioButton1)
        Me.GpBox_RtuFc01.Controls.Add(Me.RadioButton2)
        Me.GpBox_RtuFc01.Controls.Add(Me.Label236)
        Me.GpBox_RtuFc01.Controls.Add(Me.NmrUD_RtuFc01SamplingSec)
        Me.GpBox_RtuFc01.Controls.Add(Me.TextBox49)
        Me.GpBox_RtuFc01.Controls.Add(Me.btn_RTU_Fc01_csv)
        Me.GpBox_RtuFc01.Controls.Add(Me.NmrUD_RtuFc01Qty)
        Me.GpBox_RtuFc01.Controls.Add(Me.NmrUD_RtuFc01Address)
        Me.GpBox_RtuFc01.Controls.Add(Me.NmrUD_RtuFc01Station)
        Me.GpBox_RtuFc01.Controls.Add(Me.txtResult_RtuFc01)
        Me.GpBox_RtuFc01.Controls.Add(Me.txtReceiMsg_RtuFc01)
        Me.GpBox_RtuFc01.Controls.Add(Me.txtSendMsg_RtuFc01)
        Me.GpBox_RtuFc01.Controls.Add(Me.CheckBox1)
        Me.GpBox_RtuFc01.Controls.Add(Me.Btn_RtuFc01Read)
        Me.GpBox_RtuFc01.Controls.Add(Me.Label95)
        Me.GpBox_RtuFc01.Controls.Add(Me.Label102)
        Me.GpBox_RtuFc01.Controls.Add(Me.Label110)
        Me.GpBox_RtuFc01.Controls.Add(Me.Label111)
        Me.GpBox_RtuFc01.Controls.Add(Me.Label112)
        Me.GpBox_RtuFc01.Controls.Add(Me.Label113)
        Me.GpBox_RtuFc01.Controls.Add(Me.Txt_RtuFc01Function)
        Me.GpBox_RtuFc01.Controls.Add(Me.Btn_RtuFc01ClearDgv)
        Me.GpBox_RtuFc01.Controls.Add(Me.Dgv_RtuFc01)
        Me.GpBox_RtuFc01.Controls.Add(Me.CheckBox2)
        Me.GpBox_RtuFc01.Location = New System.Drawing.Point(15, 15)
        Me.GpBox_RtuFc01.Name = "GpBox_RtuFc01"
        Me.GpBox_RtuFc01.Size = New System.Drawing.Size(1125, 550)
        Me.GpBox_RtuFc01.TabIndex = 71
        Me.GpBox_RtuFc01.TabStop = False
        Me.GpBox_RtuFc01.Text = "01 Read Coil Status.."
        'CheckBox27
        Me.CheckBox27.AutoSize = True
        Me.CheckBox27.BackColor = System.Drawing.Color.Silver
        Me.CheckBox27.Location = New System.Drawing.Point(390, 440)
        Me.CheckBox27.Name = "CheckBox27"
        Me.CheckBox27.Size = New System.Drawing.Size(91, 20)
        Me.CheckBox27.TabIndex = 144
        Me.CheckBox27.Text = "自動存檔"
        Me.CheckBox27.UseVisualStyleBackColor = False
        'NmrUD_RtuFc01RecordTimes
        Me.NmrUD_RtuFc01RecordTimes.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_RtuFc01RecordTimes.Location = New System.Drawing.Point(15, 260)
        Me.NmrUD_RtuFc01RecordTimes.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NmrUD_RtuFc01RecordTimes.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_RtuFc01RecordTimes.Name = "NmrUD_RtuFc01RecordTimes"
        Me.NmrUD_RtuFc01RecordTimes.Size = New System.Drawing.Size(75, 26)
        Me.NmrUD_RtuFc01RecordTimes.TabIndex = 143
        Me.NmrUD_RtuFc01RecordTimes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_RtuFc01RecordTimes.Value = New Decimal(New Integer() {10, 0, 0, 0})
        'RadioButton1
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(15, 400)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(94, 20)
        Me.RadioButton1.TabIndex = 142
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "最新 置底"
        Me.RadioButton1.UseVisualStyleBackColor = False
        'RadioButton2
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButton2.Location = New System.Drawing.Point(15, 100)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(94, 20)
        Me.RadioButton2.TabIndex = 141
        Me.RadioButton2.Text = "最新 置頂"
        Me.RadioButton2.UseVisualStyleBackColor = False
        'Label236
        Me.Label236.AutoSize = True
        Me.Label236.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label236.Location = New System.Drawing.Point(15, 310)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(76, 16)
        Me.Label236.TabIndex = 140
        Me.Label236.Text = "間隔 秒數"
        Me.Label236.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'NmrUD_RtuFc01SamplingSec
        Me.NmrUD_RtuFc01SamplingSec.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_RtuFc01SamplingSec.Location = New System.Drawing.Point(15, 330)
        Me.NmrUD_RtuFc01SamplingSec.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NmrUD_RtuFc01SamplingSec.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_RtuFc01SamplingSec.Name = "NmrUD_RtuFc01SamplingSec"
        Me.NmrUD_RtuFc01SamplingSec.Size = New System.Drawing.Size(75, 26)
        Me.NmrUD_RtuFc01SamplingSec.TabIndex = 139
        Me.NmrUD_RtuFc01SamplingSec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_RtuFc01SamplingSec.Value = New Decimal(New Integer() {1, 0, 0, 0})
        'TextBox49
        Me.TextBox49.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox49.Location = New System.Drawing.Point(490, 440)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.ReadOnly = True
        Me.TextBox49.Size = New System.Drawing.Size(392, 27)
        Me.TextBox49.TabIndex = 128
        Me.TextBox49.Text = "RTU_FC01_YYYYMMDD_hhmmss.CSV"
        'btn_RTU_Fc01_csv
        Me.btn_RTU_Fc01_csv.AutoSize = True
        Me.btn_RTU_Fc01_csv.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.btn_RTU_Fc01_csv.Location = New System.Drawing.Point(890, 440)
        Me.btn_RTU_Fc01_csv.Name = "btn_RTU_Fc01_csv"
        Me.btn_RTU_Fc01_csv.Size = New System.Drawing.Size(100, 30)
        Me.btn_RTU_Fc01_csv.TabIndex = 127
        Me.btn_RTU_Fc01_csv.Text = "Save to CSV"
        Me.btn_RTU_Fc01_csv.UseVisualStyleBackColor = True
        'NmrUD_RtuFc01Qty
        Me.NmrUD_RtuFc01Qty.AutoSize = True
        Me.NmrUD_RtuFc01Qty.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_RtuFc01Qty.Location = New System.Drawing.Point(460, 60)
        Me.NmrUD_RtuFc01Qty.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NmrUD_RtuFc01Qty.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_RtuFc01Qty.Name = "NmrUD_RtuFc01Qty"
        Me.NmrUD_RtuFc01Qty.Size = New System.Drawing.Size(90, 26)
        Me.NmrUD_RtuFc01Qty.TabIndex = 100
        Me.NmrUD_RtuFc01Qty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_RtuFc01Qty.Value = New Decimal(New Integer() {1, 0, 0, 0})
        'NmrUD_RtuFc01Address
        Me.NmrUD_RtuFc01Address.AutoSize = True
        Me.NmrUD_RtuFc01Address.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_RtuFc01Address.Location = New System.Drawing.Point(360, 60)
        Me.NmrUD_RtuFc01Address.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NmrUD_RtuFc01Address.Name = "NmrUD_RtuFc01Address"
        Me.NmrUD_RtuFc01Address.Size = New System.Drawing.Size(90, 26)
        Me.NmrUD_RtuFc01Address.TabIndex = 99
        Me.NmrUD_RtuFc01Address.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'NmrUD_RtuFc01Station
        Me.NmrUD_RtuFc01Station.AutoSize = True
        Me.NmrUD_RtuFc01Station.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_RtuFc01Station.Location = New System.Drawing.Point(150, 60)
        Me.NmrUD_RtuFc01Station.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NmrUD_RtuFc01Station.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_RtuFc01Station.Name = "NmrUD_RtuFc01Station"
        Me.NmrUD_RtuFc01Station.Size = New System.Drawing.Size(90, 26)
        Me.NmrUD_RtuFc01Station.TabIndex = 98
        Me.NmrUD_RtuFc01Station.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_RtuFc01Station.Value = New Decimal(New Integer() {1, 0, 0, 0})
        'txtResult_RtuFc01
        Me.txtResult_RtuFc01.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtResult_RtuFc01.Location = New System.Drawing.Point(483, 488)
        Me.txtResult_RtuFc01.Multiline = True
        Me.txtResult_RtuFc01.Name = "txtResult_RtuFc01"
        Me.txtResult_RtuFc01.ReadOnly = True
        Me.txtResult_RtuFc01.Size = New System.Drawing.Size(399, 49)
        Me.txtResult_RtuFc01.TabIndex = 95
        'txtReceiMsg_RtuFc01
        Me.txtReceiMsg_RtuFc01.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtReceiMsg_RtuFc01.Location = New System.Drawing.Point(68, 507)
        Me.txtReceiMsg_RtuFc01.Name = "txtReceiMsg_RtuFc01"
        Me.txtReceiMsg_RtuFc01.ReadOnly = True
        Me.txtReceiMsg_RtuFc01.Size = New System.Drawing.Size(399, 27)
        Me.txtReceiMsg_RtuFc01.TabIndex = 94
        'txtSendMsg_RtuFc01
        Me.txtSendMsg_RtuFc01.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSendMsg_RtuFc01.Location = New System.Drawing.Point(68, 474)
        Me.txtSendMsg_RtuFc01.Name = "txtSendMsg_RtuFc01"
        Me.txtSendMsg_RtuFc01.ReadOnly = True
        Me.txtSendMsg_RtuFc01.Size = New System.Drawing.Size(399, 27)
        Me.txtSendMsg_RtuFc01.TabIndex = 93
        'CheckBox1
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.BackColor = System.Drawing.Color.Silver
        Me.CheckBox1.Location = New System.Drawing.Point(15, 160)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(95, 20)
        Me.CheckBox1.TabIndex = 92
        Me.CheckBox1.Text = "連續         "
        Me.CheckBox1.UseVisualStyleBackColor = False
        Me.CheckBox1.Visible = False
        'Btn_RtuFc01Read
        Me.Btn_RtuFc01Read.AutoSize = True
        Me.Btn_RtuFc01Read.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Btn_RtuFc01Read.Location = New System.Drawing.Point(570, 60)
        Me.Btn_RtuFc01Read.Name = "Btn_RtuFc01Read"
        Me.Btn_RtuFc01Read.Size = New System.Drawing.Size(90, 26)
        Me.Btn_RtuFc01Read.TabIndex = 91
        Me.Btn_RtuFc01Read.Text = "讀取 資料"
        Me.Btn_RtuFc01Read.UseVisualStyleBackColor = True
        'Label95
        Me.Label95.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label95.Location = New System.Drawing.Point(921, 511)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(144, 26)
        Me.Label95.TabIndex = 90
        Me.Label95.Text = "目前次數"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label102
        Me.Label102.AutoSize = True
        Me.Label102.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label102.Location = New System.Drawing.Point(15, 240)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(76, 16)
        Me.Label102.TabIndex = 88
        Me.Label102.Text = "連續 次數"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label102.Visible = False
        'Label110
        Me.Label110.AutoSize = True
        Me.Label110.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label110.Location = New System.Drawing.Point(460, 30)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(72, 16)
        Me.Label110.TabIndex = 83
        Me.Label110.Text = "接收數量"
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label111
        Me.Label111.AutoSize = True
        Me.Label111.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label111.Location = New System.Drawing.Point(360, 30)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(72, 16)
        Me.Label111.TabIndex = 82
        Me.Label111.Text = "起始位置"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label112
        Me.Label112.AutoSize = True
        Me.Label112.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label112.Location = New System.Drawing.Point(260, 30)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(40, 16)
        Me.Label112.TabIndex = 81
        Me.Label112.Text = "功能"
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label113
        Me.Label113.AutoSize = True
        Me.Label113.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label113.Location = New System.Drawing.Point(150, 30)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(40, 16)
        Me.Label113.TabIndex = 80
        Me.Label113.Text = "站號"
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Txt_RtuFc01Function
        Me.Txt_RtuFc01Function.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_RtuFc01Function.Location = New System.Drawing.Point(249, 60)
        Me.Txt_RtuFc01Function.Name = "Txt_RtuFc01Function"
        Me.Txt_RtuFc01Function.ReadOnly = True
        Me.Txt_RtuFc01Function.Size = New System.Drawing.Size(90, 27)
        Me.Txt_RtuFc01Function.TabIndex = 75
        Me.Txt_RtuFc01Function.Text = "01"
        Me.Txt_RtuFc01Function.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Btn_RtuFc01ClearDgv
        Me.Btn_RtuFc01ClearDgv.AutoSize = True
        Me.Btn_RtuFc01ClearDgv.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Btn_RtuFc01ClearDgv.Location = New System.Drawing.Point(1000, 440)
        Me.Btn_RtuFc01ClearDgv.Name = "Btn_RtuFc01ClearDgv"
        Me.Btn_RtuFc01ClearDgv.Size = New System.Drawing.Size(114, 30)
        Me.Btn_RtuFc01ClearDgv.TabIndex = 71
        Me.Btn_RtuFc01ClearDgv.Text = "清除表格紀錄"
        Me.Btn_RtuFc01ClearDgv.UseVisualStyleBackColor = True
        'Dgv_RtuFc01
        DataGridViewCellStyle48.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Dgv_RtuFc01.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle48
        Me.Dgv_RtuFc01.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle49.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle49.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle49.Font = New System.Drawing.Font("Arial", 9.75!)
        DataGridViewCellStyle49.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle49.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle49.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle49.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_RtuFc01.DefaultCellStyle = DataGridViewCellStyle49
        Me.Dgv_RtuFc01.Location = New System.Drawing.Point(120, 100)
        Me.Dgv_RtuFc01.Name = "Dgv_RtuFc01"
        Me.Dgv_RtuFc01.RowTemplate.Height = 24
        Me.Dgv_RtuFc01.Size = New System.Drawing.Size(990, 330)
        Me.Dgv_RtuFc01.TabIndex = 70
        'CheckBox2
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.BackColor = System.Drawing.Color.Silver
        Me.CheckBox2.Location = New System.Drawing.Point(15, 190)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(95, 20)
        Me.CheckBox2.TabIndex = 8
        Me.CheckBox2.Text = "連續 紀錄"
        Me.CheckBox2.UseVisualStyleBackColor = False
        Me.CheckBox2.Visible = False
        'TabPageRTU02
        Me.TabPageRTU02.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabPageRTU02.Controls.Add(Me.GpBox_RtuFc02)
        Me.TabPageRTU02.Location = New System.Drawing.Point(4, 25)
        Me.TabPageRTU02.Name = "TabPageRTU02"
        Me.TabPageRTU02.Size = New System.Drawing.Size(1152, 581)
        Me.TabPageRTU02.TabIndex = 2
        Me.TabPageRTU02.Text = "02 Read Input Status      "
        'GpBox_RtuFc02
        Me.GpBox_RtuFc02.BackColor = System.Drawing.Color.Silver
        Me.GpBox_RtuFc02.Controls.Add(Me.NmrUD_RtuFc02RecordTimes)
        Me.GpBox_RtuFc02.Controls.Add(Me.CheckBox28)
        Me.GpBox_RtuFc02.Controls.Add(Me.RadioButton3)
        Me.GpBox_RtuFc02.Controls.Add(Me.RadioButton4)
        Me.GpBox_RtuFc02.Controls.Add(Me.Label107)
        Me.GpBox_RtuFc02.Controls.Add(Me.NmrUD_RtuFc02SamplingSec)
        Me.GpBox_RtuFc02.Controls.Add(Me.TextBox26)
        Me.GpBox_RtuFc02.Controls.Add(Me.btn_RTU_Fc02_csv)
        Me.GpBox_RtuFc02.Controls.Add(Me.NmrUD_RtuFc02Qty)
        Me.GpBox_RtuFc02.Controls.Add(Me.NmrUD_RtuFc02Address)
        Me.GpBox_RtuFc02.Controls.Add(Me.NmrUD_RtuFc02Station)
        Me.GpBox_RtuFc02.Controls.Add(Me.txtResult_RtuFc02)
        Me.GpBox_RtuFc02.Controls.Add(Me.txtReceiMsg_RtuFc02)
        Me.GpBox_RtuFc02.Controls.Add(Me.txtSendMsg_RtuFc02)
        Me.GpBox_RtuFc02.Controls.Add(Me.CheckBox3)
        Me.GpBox_RtuFc02.Controls.Add(Me.Btn_RtuFc02Read)
        Me.GpBox_RtuFc02.Controls.Add(Me.Label119)
        Me.GpBox_RtuFc02.Controls.Add(Me.Label120)
        Me.GpBox_RtuFc02.Controls.Add(Me.Label124)
        Me.GpBox_RtuFc02.Controls.Add(Me.Label125)
        Me.GpBox_RtuFc02.Controls.Add(Me.Label126)
        Me.GpBox_RtuFc02.Controls.Add(Me.Label127)
        Me.GpBox_RtuFc02.Controls.Add(Me.Txt_RtuFc02Function)
        Me.GpBox_RtuFc02.Controls.Add(Me.Btn_RtuFc02ClearDgv)
        Me.GpBox_RtuFc02.Controls.Add(Me.Dgv_RtuFc02)
        Me.GpBox_RtuFc02.Controls.Add(Me.CheckBox4)
        Me.GpBox_RtuFc02.Location = New System.Drawing.Point(15, 15)
        Me.GpBox_RtuFc02.Name = "GpBox_RtuFc02"
        Me.GpBox_RtuFc02.Size = New System.Drawing.Size(1125, 550)
        Me.GpBox_RtuFc02.TabIndex = 72
        Me.GpBox_RtuFc02.TabStop = False
        Me.GpBox_RtuFc02.Text = "02 Read Input Status.."
        'NmrUD_RtuFc02RecordTimes
        Me.NmrUD_RtuFc02RecordTimes.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_RtuFc02RecordTimes.Location = New System.Drawing.Point(23, 274)
        Me.NmrUD_RtuFc02RecordTimes.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NmrUD_RtuFc02RecordTimes.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_RtuFc02RecordTimes.Name = "NmrUD_RtuFc02RecordTimes"
        Me.NmrUD_RtuFc02RecordTimes.Size = New System.Drawing.Size(75, 26)
        Me.NmrUD_RtuFc02RecordTimes.TabIndex = 150
        Me.NmrUD_RtuFc02RecordTimes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_RtuFc02RecordTimes.Value = New Decimal(New Integer() {1, 0, 0, 0})
        'CheckBox28
        Me.CheckBox28.AutoSize = True
        Me.CheckBox28.BackColor = System.Drawing.Color.Silver
        Me.CheckBox28.Location = New System.Drawing.Point(391, 440)
        Me.CheckBox28.Name = "CheckBox28"
        Me.CheckBox28.Size = New System.Drawing.Size(91, 20)
        Me.CheckBox28.TabIndex = 149
        Me.CheckBox28.Text = "自動存檔"
        Me.CheckBox28.UseVisualStyleBackColor = False
        'RadioButton3
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButton3.Checked = True
        Me.RadioButton3.Location = New System.Drawing.Point(15, 400)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(94, 20)
        Me.RadioButton3.TabIndex = 148
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "最新 置底"
        Me.RadioButton3.UseVisualStyleBackColor = False
        'RadioButton4
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButton4.Location = New System.Drawing.Point(15, 100)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(94, 20)
        Me.RadioButton4.TabIndex = 147
        Me.RadioButton4.Text = "最新 置頂"
        Me.RadioButton4.UseVisualStyleBackColor = False
        'Label107
        Me.Label107.AutoSize = True
        Me.Label107.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label107.Location = New System.Drawing.Point(15, 310)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(76, 16)
        Me.Label107.TabIndex = 146
        Me.Label107.Text = "間隔 秒數"
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'NmrUD_RtuFc02SamplingSec
        Me.NmrUD_RtuFc02SamplingSec.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_RtuFc02SamplingSec.Location = New System.Drawing.Point(15, 329)
        Me.NmrUD_RtuFc02SamplingSec.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NmrUD_RtuFc02SamplingSec.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_RtuFc02SamplingSec.Name = "NmrUD_RtuFc02SamplingSec"
        Me.NmrUD_RtuFc02SamplingSec.Size = New System.Drawing.Size(75, 26)
        Me.NmrUD_RtuFc02SamplingSec.TabIndex = 145
        Me.NmrUD_RtuFc02SamplingSec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_RtuFc02SamplingSec.Value = New Decimal(New Integer() {1, 0, 0, 0})
        'TextBox26
        Me.TextBox26.Font = New System.Drawing.Font("Arial Narrow", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox26.Location = New System.Drawing.Point(408, 449)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.ReadOnly = True
        Me.TextBox26.Size = New System.Drawing.Size(445, 32)
        Me.TextBox26.TabIndex = 128
        Me.TextBox26.Text = "RTU_FC02_YYYYMMDD_hhmmss.CSV"
        'btn_RTU_Fc02_csv
        Me.btn_RTU_Fc02_csv.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.btn_RTU_Fc02_csv.Location = New System.Drawing.Point(887, 436)
        Me.btn_RTU_Fc02_csv.Name = "btn_RTU_Fc02_csv"
        Me.btn_RTU_Fc02_csv.Size = New System.Drawing.Size(100, 30)
        Me.btn_RTU_Fc02_csv.TabIndex = 127
        Me.btn_RTU_Fc02_csv.Text = "Save to CSV"
        Me.btn_RTU_Fc02_csv.UseVisualStyleBackColor = True
        'NmrUD_RtuFc02Qty
        Me.NmrUD_RtuFc02Qty.Location = New System.Drawing.Point(418, 61)
        Me.NmrUD_RtuFc02Qty.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NmrUD_RtuFc02Qty.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_RtuFc02Qty.Name = "NmrUD_RtuFc02Qty"
        Me.NmrUD_RtuFc02Qty.Size = New System.Drawing.Size(98, 22)
        Me.NmrUD_RtuFc02Qty.TabIndex = 100
        Me.NmrUD_RtuFc02Qty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_RtuFc02Qty.Value = New Decimal(New Integer() {1, 0, 0, 0})
        'NmrUD_RtuFc02Address
        Me.NmrUD_RtuFc02Address.Location = New System.Drawing.Point(314, 61)
        Me.NmrUD_RtuFc02Address.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NmrUD_RtuFc02Address.Name = "NmrUD_RtuFc02Address"
        Me.NmrUD_RtuFc02Address.Size = New System.Drawing.Size(98, 22)
        Me.NmrUD_RtuFc02Address.TabIndex = 99
        Me.NmrUD_RtuFc02Address.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'NmrUD_RtuFc02Station
        Me.NmrUD_RtuFc02Station.Location = New System.Drawing.Point(117, 62)
        Me.NmrUD_RtuFc02Station.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NmrUD_RtuFc02Station.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_RtuFc02Station.Name = "NmrUD_RtuFc02Station"
        Me.NmrUD_RtuFc02Station.Size = New System.Drawing.Size(98, 22)
        Me.NmrUD_RtuFc02Station.TabIndex = 98
        Me.NmrUD_RtuFc02Station.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_RtuFc02Station.Value = New Decimal(New Integer() {1, 0, 0, 0})
        'txtResult_RtuFc02
        Me.txtResult_RtuFc02.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtResult_RtuFc02.Location = New System.Drawing.Point(510, 480)
        Me.txtResult_RtuFc02.Multiline = True
        Me.txtResult_RtuFc02.Name = "txtResult_RtuFc02"
        Me.txtResult_RtuFc02.ReadOnly = True
        Me.txtResult_RtuFc02.Size = New System.Drawing.Size(265, 61)
        Me.txtResult_RtuFc02.TabIndex = 95
        Me.txtResult_RtuFc02.Visible = False
        'txtReceiMsg_RtuFc02
        Me.txtReceiMsg_RtuFc02.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtReceiMsg_RtuFc02.Location = New System.Drawing.Point(100, 513)
        Me.txtReceiMsg_RtuFc02.Name = "txtReceiMsg_RtuFc02"
        Me.txtReceiMsg_RtuFc02.ReadOnly = True
        Me.txtReceiMsg_RtuFc02.Size = New System.Drawing.Size(399, 27)
        Me.txtReceiMsg_RtuFc02.TabIndex = 94
        'txtSendMsg_RtuFc02
        Me.txtSendMsg_RtuFc02.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSendMsg_RtuFc02.Location = New System.Drawing.Point(100, 480)
        Me.txtSendMsg_RtuFc02.Name = "txtSendMsg_RtuFc02"
        Me.txtSendMsg_RtuFc02.ReadOnly = True
        Me.txtSendMsg_RtuFc02.Size = New System.Drawing.Size(399, 27)
        Me.txtSendMsg_RtuFc02.TabIndex = 93
        'CheckBox3
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox3.Location = New System.Drawing.Point(23, 173)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(59, 20)
        Me.CheckBox3.TabIndex = 92
        Me.CheckBox3.Text = "連續"
        Me.CheckBox3.UseVisualStyleBackColor = False
        Me.CheckBox3.Visible = False
        'Btn_RtuFc02Read
        Me.Btn_RtuFc02Read.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Btn_RtuFc02Read.Location = New System.Drawing.Point(522, 33)
        Me.Btn_RtuFc02Read.Name = "Btn_RtuFc02Read"
        Me.Btn_RtuFc02Read.Size = New System.Drawing.Size(90, 60)
        Me.Btn_RtuFc02Read.TabIndex = 91
        Me.Btn_RtuFc02Read.Text = "讀取 資料"
        Me.Btn_RtuFc02Read.UseVisualStyleBackColor = True
        'Label119
        Me.Label119.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label119.Location = New System.Drawing.Point(791, 503)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(144, 26)
        Me.Label119.TabIndex = 90
        Me.Label119.Text = "目前次數"
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label119.Visible = False
        'Label120
        Me.Label120.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label120.Location = New System.Drawing.Point(17, 246)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(90, 25)
        Me.Label120.TabIndex = 88
        Me.Label120.Text = "紀錄次數"
        Me.Label120.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label120.Visible = False
        'Label124
        Me.Label124.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label124.Location = New System.Drawing.Point(419, 33)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(95, 25)
        Me.Label124.TabIndex = 83
        Me.Label124.Text = "接收數量"
        Me.Label124.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label125
        Me.Label125.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label125.Location = New System.Drawing.Point(319, 33)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(90, 25)
        Me.Label125.TabIndex = 82
        Me.Label125.Text = "讀取位址"
        Me.Label125.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label126
        Me.Label126.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label126.Location = New System.Drawing.Point(222, 33)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(90, 25)
        Me.Label126.TabIndex = 81
        Me.Label126.Text = "功能"
        Me.Label126.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label127
        Me.Label127.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label127.Location = New System.Drawing.Point(117, 33)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(98, 25)
        Me.Label127.TabIndex = 80
        Me.Label127.Text = "站號"
        Me.Label127.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Txt_RtuFc02Function
        Me.Txt_RtuFc02Function.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_RtuFc02Function.Location = New System.Drawing.Point(222, 62)
        Me.Txt_RtuFc02Function.Name = "Txt_RtuFc02Function"
        Me.Txt_RtuFc02Function.ReadOnly = True
        Me.Txt_RtuFc02Function.Size = New System.Drawing.Size(90, 27)
        Me.Txt_RtuFc02Function.TabIndex = 75
        Me.Txt_RtuFc02Function.Text = "02"
        Me.Txt_RtuFc02Function.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Btn_RtuFc02ClearDgv
        Me.Btn_RtuFc02ClearDgv.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Btn_RtuFc02ClearDgv.Location = New System.Drawing.Point(1011, 436)
        Me.Btn_RtuFc02ClearDgv.Name = "Btn_RtuFc02ClearDgv"
        Me.Btn_RtuFc02ClearDgv.Size = New System.Drawing.Size(99, 47)
        Me.Btn_RtuFc02ClearDgv.TabIndex = 71
        Me.Btn_RtuFc02ClearDgv.Text = "Clear Grid"
        Me.Btn_RtuFc02ClearDgv.UseVisualStyleBackColor = True
        'Dgv_RtuFc02
        DataGridViewCellStyle50.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Dgv_RtuFc02.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle50
        Me.Dgv_RtuFc02.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle51.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle51.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle51.Font = New System.Drawing.Font("Arial", 9.75!)
        DataGridViewCellStyle51.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle51.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle51.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle51.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_RtuFc02.DefaultCellStyle = DataGridViewCellStyle51
        Me.Dgv_RtuFc02.Location = New System.Drawing.Point(120, 100)
        Me.Dgv_RtuFc02.Name = "Dgv_RtuFc02"
        Me.Dgv_RtuFc02.RowTemplate.Height = 24
        Me.Dgv_RtuFc02.Size = New System.Drawing.Size(990, 330)
        Me.Dgv_RtuFc02.TabIndex = 70
        'CheckBox4
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox4.Location = New System.Drawing.Point(23, 209)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(95, 20)
        Me.CheckBox4.TabIndex = 8
        Me.CheckBox4.Text = "連續 紀錄"
        Me.CheckBox4.UseVisualStyleBackColor = False
        Me.CheckBox4.Visible = False
        'TabPageRTU03
        Me.TabPageRTU03.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabPageRTU03.Controls.Add(Me.GpBox_RtuFc03)
        Me.TabPageRTU03.Location = New System.Drawing.Point(4, 25)
        Me.TabPageRTU03.Name = "TabPageRTU03"
        Me.TabPageRTU03.Size = New System.Drawing.Size(1152, 581)
        Me.TabPageRTU03.TabIndex = 6
        Me.TabPageRTU03.Text = "03 Read Holding Register       "
        'GpBox_RtuFc03
        Me.GpBox_RtuFc03.BackColor = System.Drawing.Color.Silver
        Me.GpBox_RtuFc03.Controls.Add(Me.CheckBox29)
        Me.GpBox_RtuFc03.Controls.Add(Me.RadioButton5)
        Me.GpBox_RtuFc03.Controls.Add(Me.RadioButton6)
        Me.GpBox_RtuFc03.Controls.Add(Me.Label108)
        Me.GpBox_RtuFc03.Controls.Add(Me.NmrUD_RtuFc03RecordTimes)
        Me.GpBox_RtuFc03.Controls.Add(Me.NmrUD_RtuFc03SamplingSec)
        Me.GpBox_RtuFc03.Controls.Add(Me.TextBox25)
        Me.GpBox_RtuFc03.Controls.Add(Me.btn_RTU_Fc03_csv)
        Me.GpBox_RtuFc03.Controls.Add(Me.NmrUD_RtuFc03Qty)
        Me.GpBox_RtuFc03.Controls.Add(Me.NmrUD_RtuFc03Address)
        Me.GpBox_RtuFc03.Controls.Add(Me.NmrUD_RtuFc03Station)
        Me.GpBox_RtuFc03.Controls.Add(Me.txtResult_RtuFc03)
        Me.GpBox_RtuFc03.Controls.Add(Me.txtReceiMsg_RtuFc03)
        Me.GpBox_RtuFc03.Controls.Add(Me.txtSendMsg_RtuFc03)
        Me.GpBox_RtuFc03.Controls.Add(Me.CheckBox5)
        Me.GpBox_RtuFc03.Controls.Add(Me.Btn_RtuFc03Read)
        Me.GpBox_RtuFc03.Controls.Add(Me.Label128)
        Me.GpBox_RtuFc03.Controls.Add(Me.Label129)
        Me.GpBox_RtuFc03.Controls.Add(Me.Label133)
        Me.GpBox_RtuFc03.Controls.Add(Me.Label134)
        Me.GpBox_RtuFc03.Controls.Add(Me.Label135)
        Me.GpBox_RtuFc03.Controls.Add(Me.Label136)
        Me.GpBox_RtuFc03.Controls.Add(Me.Txt_RtuFc03Function)
        Me.GpBox_RtuFc03.Controls.Add(Me.Btn_RtuFc03ClearDgv)
        Me.GpBox_RtuFc03.Controls.Add(Me.Dgv_RtuFc03)
        Me.GpBox_RtuFc03.Controls.Add(Me.CheckBox6)
        Me.GpBox_RtuFc03.Location = New System.Drawing.Point(15, 15)
        Me.GpBox_RtuFc03.Name = "GpBox_RtuFc03"
        Me.GpBox_RtuFc03.Size = New System.Drawing.Size(1125, 550)
        Me.GpBox_RtuFc03.TabIndex = 73
        Me.GpBox_RtuFc03.TabStop = False
        Me.GpBox_RtuFc03.Text = "03 Read Holding Register.."
        'CheckBox29
        Me.CheckBox29.AutoSize = True
        Me.CheckBox29.BackColor = System.Drawing.Color.Silver
        Me.CheckBox29.Location = New System.Drawing.Point(395, 440)
        Me.CheckBox29.Name = "CheckBox29"
        Me.CheckBox29.Size = New System.Drawing.Size(91, 20)
        Me.CheckBox29.TabIndex = 149
        Me.CheckBox29.Text = "自動存檔"
        Me.CheckBox29.UseVisualStyleBackColor = False
        'RadioButton5
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButton5.Checked = True
        Me.RadioButton5.Location = New System.Drawing.Point(21, 400)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(94, 20)
        Me.RadioButton5.TabIndex = 148
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.Text = "最新 置底"
        Me.RadioButton5.UseVisualStyleBackColor = False
        'RadioButton6
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButton6.Location = New System.Drawing.Point(21, 100)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(94, 20)
        Me.RadioButton6.TabIndex = 147
        Me.RadioButton6.Text = "最新 置頂"
        Me.RadioButton6.UseVisualStyleBackColor = False
        'Label108
        Me.Label108.AutoSize = True
        Me.Label108.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label108.Location = New System.Drawing.Point(21, 310)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(76, 16)
        Me.Label108.TabIndex = 146
        Me.Label108.Text = "間隔 秒數"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'NmrUD_RtuFc03RecordTimes
        Me.NmrUD_RtuFc03RecordTimes.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_RtuFc03RecordTimes.Location = New System.Drawing.Point(21, 256)
        Me.NmrUD_RtuFc03RecordTimes.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NmrUD_RtuFc03RecordTimes.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_RtuFc03RecordTimes.Name = "NmrUD_RtuFc03RecordTimes"
        Me.NmrUD_RtuFc03RecordTimes.Size = New System.Drawing.Size(75, 26)
        Me.NmrUD_RtuFc03RecordTimes.TabIndex = 145
        Me.NmrUD_RtuFc03RecordTimes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_RtuFc03RecordTimes.Value = New Decimal(New Integer() {1, 0, 0, 0})
        'NmrUD_RtuFc03SamplingSec
        Me.NmrUD_RtuFc03SamplingSec.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_RtuFc03SamplingSec.Location = New System.Drawing.Point(21, 330)
        Me.NmrUD_RtuFc03SamplingSec.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NmrUD_RtuFc03SamplingSec.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_RtuFc03SamplingSec.Name = "NmrUD_RtuFc03SamplingSec"
        Me.NmrUD_RtuFc03SamplingSec.Size = New System.Drawing.Size(75, 26)
        Me.NmrUD_RtuFc03SamplingSec.TabIndex = 145
        Me.NmrUD_RtuFc03SamplingSec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_RtuFc03SamplingSec.Value = New Decimal(New Integer() {1, 0, 0, 0})
        'TextBox25
        Me.TextBox25.Font = New System.Drawing.Font("Arial Narrow", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox25.Location = New System.Drawing.Point(436, 436)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.ReadOnly = True
        Me.TextBox25.Size = New System.Drawing.Size(445, 32)
        Me.TextBox25.TabIndex = 128
        Me.TextBox25.Text = "RTU_FC03_YYYYMMDD_hhmmss.CSV"
        'btn_RTU_Fc03_csv
        Me.btn_RTU_Fc03_csv.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.btn_RTU_Fc03_csv.Location = New System.Drawing.Point(887, 436)
        Me.btn_RTU_Fc03_csv.Name = "btn_RTU_Fc03_csv"
        Me.btn_RTU_Fc03_csv.Size = New System.Drawing.Size(100, 30)
        Me.btn_RTU_Fc03_csv.TabIndex = 127
        Me.btn_RTU_Fc03_csv.Text = "Save to CSV"
        Me.btn_RTU_Fc03_csv.UseVisualStyleBackColor = True
        'NmrUD_RtuFc03Qty
        Me.NmrUD_RtuFc03Qty.Location = New System.Drawing.Point(429, 60)
        Me.NmrUD_RtuFc03Qty.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NmrUD_RtuFc03Qty.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_RtuFc03Qty.Name = "NmrUD_RtuFc03Qty"
        Me.NmrUD_RtuFc03Qty.Size = New System.Drawing.Size(98, 22)
        Me.NmrUD_RtuFc03Qty.TabIndex = 100
        Me.NmrUD_RtuFc03Qty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_RtuFc03Qty.Value = New Decimal(New Integer() {1, 0, 0, 0})
        'NmrUD_RtuFc03Address
        Me.NmrUD_RtuFc03Address.Location = New System.Drawing.Point(325, 60)
        Me.NmrUD_RtuFc03Address.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NmrUD_RtuFc03Address.Name = "NmrUD_RtuFc03Address"
        Me.NmrUD_RtuFc03Address.Size = New System.Drawing.Size(98, 22)
        Me.NmrUD_RtuFc03Address.TabIndex = 99
        Me.NmrUD_RtuFc03Address.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'NmrUD_RtuFc03Station
        Me.NmrUD_RtuFc03Station.Location = New System.Drawing.Point(129, 61)
        Me.NmrUD_RtuFc03Station.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NmrUD_RtuFc03Station.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_RtuFc03Station.Name = "NmrUD_RtuFc03Station"
        Me.NmrUD_RtuFc03Station.Size = New System.Drawing.Size(98, 22)
        Me.NmrUD_RtuFc03Station.TabIndex = 98
        Me.NmrUD_RtuFc03Station.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_RtuFc03Station.Value = New Decimal(New Integer() {1, 0, 0, 0})
        'txtResult_RtuFc03
        Me.txtResult_RtuFc03.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtResult_RtuFc03.Location = New System.Drawing.Point(543, 474)
        Me.txtResult_RtuFc03.Multiline = True
        Me.txtResult_RtuFc03.Name = "txtResult_RtuFc03"
        Me.txtResult_RtuFc03.ReadOnly = True
        Me.txtResult_RtuFc03.Size = New System.Drawing.Size(338, 63)
        Me.txtResult_RtuFc03.TabIndex = 95
        Me.txtResult_RtuFc03.Visible = False
        'txtReceiMsg_RtuFc03
        Me.txtReceiMsg_RtuFc03.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtReceiMsg_RtuFc03.Location = New System.Drawing.Point(111, 504)
        Me.txtReceiMsg_RtuFc03.Name = "txtReceiMsg_RtuFc03"
        Me.txtReceiMsg_RtuFc03.ReadOnly = True
        Me.txtReceiMsg_RtuFc03.Size = New System.Drawing.Size(399, 27)
        Me.txtReceiMsg_RtuFc03.TabIndex = 94
        'txtSendMsg_RtuFc03
        Me.txtSendMsg_RtuFc03.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSendMsg_RtuFc03.Location = New System.Drawing.Point(111, 468)
        Me.txtSendMsg_RtuFc03.Name = "txtSendMsg_RtuFc03"
    End Sub

End Class
