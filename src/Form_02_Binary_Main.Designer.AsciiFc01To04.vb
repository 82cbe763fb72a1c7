Partial Class Form_02_Binary_Main
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()

        Dim DataGridViewCellStyle151 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle152 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle153 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle154 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle155 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle156 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle157 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle158 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Txt_RtuFc033Qty.TabIndex = 74
        Me.Txt_RtuFc033Qty.Text = "0014"
        Me.Txt_RtuFc033Qty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_RtuFc033Address
        '
        Me.Txt_RtuFc033Address.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_RtuFc033Address.Location = New System.Drawing.Point(312, 61)
        Me.Txt_RtuFc033Address.Name = "Txt_RtuFc033Address"
        Me.Txt_RtuFc033Address.Size = New System.Drawing.Size(90, 27)
        Me.Txt_RtuFc033Address.TabIndex = 73
        Me.Txt_RtuFc033Address.Text = "0000"
        Me.Txt_RtuFc033Address.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_RtuFc033Station
        '
        Me.Txt_RtuFc033Station.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_RtuFc033Station.Location = New System.Drawing.Point(120, 61)
        Me.Txt_RtuFc033Station.Name = "Txt_RtuFc033Station"
        Me.Txt_RtuFc033Station.Size = New System.Drawing.Size(90, 27)
        Me.Txt_RtuFc033Station.TabIndex = 72
        Me.Txt_RtuFc033Station.Text = "01"
        Me.Txt_RtuFc033Station.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Btn_RtuFc033ClearDgv
        '
        Me.Btn_RtuFc033ClearDgv.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Btn_RtuFc033ClearDgv.Location = New System.Drawing.Point(1011, 436)
        Me.Btn_RtuFc033ClearDgv.Name = "Btn_RtuFc033ClearDgv"
        Me.Btn_RtuFc033ClearDgv.Size = New System.Drawing.Size(99, 47)
        Me.Btn_RtuFc033ClearDgv.TabIndex = 71
        Me.Btn_RtuFc033ClearDgv.Text = "Clear Grid"
        Me.Btn_RtuFc033ClearDgv.UseVisualStyleBackColor = True
        '
        'Dgv_RtuFc033
        '
        DataGridViewCellStyle151.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Dgv_RtuFc033.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle151
        Me.Dgv_RtuFc033.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle152.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle152.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle152.Font = New System.Drawing.Font("Arial", 9.75!)
        DataGridViewCellStyle152.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle152.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle152.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle152.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_RtuFc033.DefaultCellStyle = DataGridViewCellStyle152
        Me.Dgv_RtuFc033.Location = New System.Drawing.Point(120, 100)
        Me.Dgv_RtuFc033.Name = "Dgv_RtuFc033"
        Me.Dgv_RtuFc033.RowTemplate.Height = 24
        Me.Dgv_RtuFc033.Size = New System.Drawing.Size(990, 330)
        Me.Dgv_RtuFc033.TabIndex = 70
        '
        'CheckBox_ModbusRTU_Log
        '
        Me.CheckBox_ModbusRTU_Log.AutoSize = True
        Me.CheckBox_ModbusRTU_Log.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox_ModbusRTU_Log.Location = New System.Drawing.Point(21, 180)
        Me.CheckBox_ModbusRTU_Log.Name = "CheckBox_ModbusRTU_Log"
        Me.CheckBox_ModbusRTU_Log.Size = New System.Drawing.Size(131, 20)
        Me.CheckBox_ModbusRTU_Log.TabIndex = 8
        Me.CheckBox_ModbusRTU_Log.Text = "連續讀取=紀錄"
        Me.CheckBox_ModbusRTU_Log.UseVisualStyleBackColor = False
        '
        'TabPage_Modbus_Ascii
        '
        Me.TabPage_Modbus_Ascii.Controls.Add(Me.GroupBox_AsciicomSetup)
        Me.TabPage_Modbus_Ascii.Controls.Add(Me.TabControl_Ascii)
        Me.TabPage_Modbus_Ascii.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.TabPage_Modbus_Ascii.Location = New System.Drawing.Point(4, 29)
        Me.TabPage_Modbus_Ascii.Name = "TabPage_Modbus_Ascii"
        Me.TabPage_Modbus_Ascii.Size = New System.Drawing.Size(741, 587)
        Me.TabPage_Modbus_Ascii.TabIndex = 11
        Me.TabPage_Modbus_Ascii.Text = "Ascii"
        Me.TabPage_Modbus_Ascii.UseVisualStyleBackColor = True
        '
        'GroupBox_AsciicomSetup
        '
        Me.GroupBox_AsciicomSetup.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupBox_AsciicomSetup.Controls.Add(Me.Label48)
        Me.GroupBox_AsciicomSetup.Controls.Add(Me.Btn_CloseAsciiCom)
        Me.GroupBox_AsciicomSetup.Controls.Add(Me.Label227)
        Me.GroupBox_AsciicomSetup.Controls.Add(Me.ComboBox_AsciiDatabit)
        Me.GroupBox_AsciicomSetup.Controls.Add(Me.ComboBox_AsciiStopBit)
        Me.GroupBox_AsciicomSetup.Controls.Add(Me.Btn_OpenAsciiCom)
        Me.GroupBox_AsciicomSetup.Controls.Add(Me.Label228)
        Me.GroupBox_AsciicomSetup.Controls.Add(Me.ComboBox_AsciiBaud)
        Me.GroupBox_AsciicomSetup.Controls.Add(Me.ComboBox_Asciicom)
        Me.GroupBox_AsciicomSetup.Controls.Add(Me.Label229)
        Me.GroupBox_AsciicomSetup.Controls.Add(Me.ComboBox_AsciiParity)
        Me.GroupBox_AsciicomSetup.Controls.Add(Me.Label230)
        Me.GroupBox_AsciicomSetup.Controls.Add(Me.Label231)
        Me.GroupBox_AsciicomSetup.Location = New System.Drawing.Point(24, 10)
        Me.GroupBox_AsciicomSetup.Name = "GroupBox_AsciicomSetup"
        Me.GroupBox_AsciicomSetup.Size = New System.Drawing.Size(1156, 80)
        Me.GroupBox_AsciicomSetup.TabIndex = 74
        Me.GroupBox_AsciicomSetup.TabStop = False
        Me.GroupBox_AsciicomSetup.Text = "設定"
        Me.GroupBox_AsciicomSetup.Visible = False
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label48.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(42, 22)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(249, 41)
        Me.Label48.TabIndex = 99
        Me.Label48.Text = "Modbus Ascii"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Btn_CloseAsciiCom
        '
        Me.Btn_CloseAsciiCom.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Btn_CloseAsciiCom.Location = New System.Drawing.Point(1021, 33)
        Me.Btn_CloseAsciiCom.Name = "Btn_CloseAsciiCom"
        Me.Btn_CloseAsciiCom.Size = New System.Drawing.Size(121, 30)
        Me.Btn_CloseAsciiCom.TabIndex = 97
        Me.Btn_CloseAsciiCom.Text = "Close ComPort"
        Me.Btn_CloseAsciiCom.UseVisualStyleBackColor = True
        '
        'Label227
        '
        Me.Label227.AutoSize = True
        Me.Label227.BackColor = System.Drawing.SystemColors.Control
        Me.Label227.Location = New System.Drawing.Point(501, 23)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(72, 16)
        Me.Label227.TabIndex = 34
        Me.Label227.Text = "選擇鮑率"
        '
        'ComboBox_AsciiDatabit
        '
        Me.ComboBox_AsciiDatabit.FormattingEnabled = True
        Me.ComboBox_AsciiDatabit.Location = New System.Drawing.Point(606, 42)
        Me.ComboBox_AsciiDatabit.Name = "ComboBox_AsciiDatabit"
        Me.ComboBox_AsciiDatabit.Size = New System.Drawing.Size(71, 24)
        Me.ComboBox_AsciiDatabit.TabIndex = 35
        '
        'ComboBox_AsciiStopBit
        '
        Me.ComboBox_AsciiStopBit.FormattingEnabled = True
        Me.ComboBox_AsciiStopBit.Location = New System.Drawing.Point(783, 42)
        Me.ComboBox_AsciiStopBit.Name = "ComboBox_AsciiStopBit"
        Me.ComboBox_AsciiStopBit.Size = New System.Drawing.Size(77, 24)
        Me.ComboBox_AsciiStopBit.TabIndex = 36
        '
        'Btn_OpenAsciiCom
        '
        Me.Btn_OpenAsciiCom.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Btn_OpenAsciiCom.Location = New System.Drawing.Point(870, 33)
        Me.Btn_OpenAsciiCom.Name = "Btn_OpenAsciiCom"
        Me.Btn_OpenAsciiCom.Size = New System.Drawing.Size(121, 30)
        Me.Btn_OpenAsciiCom.TabIndex = 96
        Me.Btn_OpenAsciiCom.Text = "Open ComPort"
        Me.Btn_OpenAsciiCom.UseVisualStyleBackColor = True
        '
        'Label228
        '
        Me.Label228.AutoSize = True
        Me.Label228.BackColor = System.Drawing.SystemColors.Control
        Me.Label228.Location = New System.Drawing.Point(606, 23)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(72, 16)
        Me.Label228.TabIndex = 37
        Me.Label228.Text = "資料位元"
        '
        'ComboBox_AsciiBaud
        '
        Me.ComboBox_AsciiBaud.FormattingEnabled = True
        Me.ComboBox_AsciiBaud.Location = New System.Drawing.Point(482, 42)
        Me.ComboBox_AsciiBaud.Name = "ComboBox_AsciiBaud"
        Me.ComboBox_AsciiBaud.Size = New System.Drawing.Size(117, 24)
        Me.ComboBox_AsciiBaud.TabIndex = 33
        '
        'ComboBox_Asciicom
        '
        Me.ComboBox_Asciicom.FormattingEnabled = True
        Me.ComboBox_Asciicom.Location = New System.Drawing.Point(357, 42)
        Me.ComboBox_Asciicom.Name = "ComboBox_Asciicom"
        Me.ComboBox_Asciicom.Size = New System.Drawing.Size(117, 24)
        Me.ComboBox_Asciicom.TabIndex = 4
        '
        'Label229
        '
        Me.Label229.AutoSize = True
        Me.Label229.BackColor = System.Drawing.SystemColors.Control
        Me.Label229.Location = New System.Drawing.Point(780, 23)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(76, 16)
        Me.Label229.TabIndex = 38
        Me.Label229.Text = "停止 位元"
        '
        'ComboBox_AsciiParity
        '
        Me.ComboBox_AsciiParity.FormattingEnabled = True
        Me.ComboBox_AsciiParity.Location = New System.Drawing.Point(681, 42)
        Me.ComboBox_AsciiParity.Name = "ComboBox_AsciiParity"
        Me.ComboBox_AsciiParity.Size = New System.Drawing.Size(97, 24)
        Me.ComboBox_AsciiParity.TabIndex = 39
        '
        'Label230
        '
        Me.Label230.AutoSize = True
        Me.Label230.BackColor = System.Drawing.SystemColors.Control
        Me.Label230.Location = New System.Drawing.Point(690, 23)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(76, 16)
        Me.Label230.TabIndex = 40
        Me.Label230.Text = "同位 檢查"
        '
        'Label231
        '
        Me.Label231.AutoSize = True
        Me.Label231.BackColor = System.Drawing.SystemColors.Control
        Me.Label231.Location = New System.Drawing.Point(361, 23)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(105, 16)
        Me.Label231.TabIndex = 10
        Me.Label231.Text = "Select COM port"
        '
        'TabControl_Ascii
        '
        Me.TabControl_Ascii.Controls.Add(Me.TabPage16)
        Me.TabControl_Ascii.Controls.Add(Me.TabPage17)
        Me.TabControl_Ascii.Controls.Add(Me.TabPage18)
        Me.TabControl_Ascii.Controls.Add(Me.TabPage19)
        Me.TabControl_Ascii.Controls.Add(Me.TabPage20)
        Me.TabControl_Ascii.Controls.Add(Me.TabPage21)
        Me.TabControl_Ascii.Controls.Add(Me.TabPage22)
        Me.TabControl_Ascii.Location = New System.Drawing.Point(24, 110)
        Me.TabControl_Ascii.Name = "TabControl_Ascii"
        Me.TabControl_Ascii.SelectedIndex = 0
        Me.TabControl_Ascii.Size = New System.Drawing.Size(1160, 610)
        Me.TabControl_Ascii.TabIndex = 72
        Me.TabControl_Ascii.Visible = False
        '
        'TabPage16
        '
        Me.TabPage16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabPage16.Controls.Add(Me.GroupBox11)
        Me.TabPage16.Location = New System.Drawing.Point(4, 25)
        Me.TabPage16.Name = "TabPage16"
        Me.TabPage16.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage16.Size = New System.Drawing.Size(1152, 581)
        Me.TabPage16.TabIndex = 1
        Me.TabPage16.Text = "01 Read Coil Status     "
        '
        'GroupBox11
        '
        Me.GroupBox11.BackColor = System.Drawing.Color.Silver
        Me.GroupBox11.Controls.Add(Me.RadioButton9)
        Me.GroupBox11.Controls.Add(Me.RadioButton10)
        Me.GroupBox11.Controls.Add(Me.TextBox53)
        Me.GroupBox11.Controls.Add(Me.btn_Ascii_Fc01_csv)
        Me.GroupBox11.Controls.Add(Me.NumericUpDown1)
        Me.GroupBox11.Controls.Add(Me.NumericUpDown2)
        Me.GroupBox11.Controls.Add(Me.NumericUpDown3)
        Me.GroupBox11.Controls.Add(Me.TextBox4)
        Me.GroupBox11.Controls.Add(Me.TextBox5)
        Me.GroupBox11.Controls.Add(Me.TextBox6)
        Me.GroupBox11.Controls.Add(Me.CheckBox13)
        Me.GroupBox11.Controls.Add(Me.Btn_AsciiFc01Read)
        Me.GroupBox11.Controls.Add(Me.Label164)
        Me.GroupBox11.Controls.Add(Me.Label165)
        Me.GroupBox11.Controls.Add(Me.TextBox13)
        Me.GroupBox11.Controls.Add(Me.Label169)
        Me.GroupBox11.Controls.Add(Me.Label170)
        Me.GroupBox11.Controls.Add(Me.Label171)
        Me.GroupBox11.Controls.Add(Me.Label172)
        Me.GroupBox11.Controls.Add(Me.TextBox14)
        Me.GroupBox11.Controls.Add(Me.Button8)
        Me.GroupBox11.Controls.Add(Me.Dgv_AsciiFc01)
        Me.GroupBox11.Controls.Add(Me.CheckBox14)
        Me.GroupBox11.Location = New System.Drawing.Point(15, 15)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(1125, 550)
        Me.GroupBox11.TabIndex = 71
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "01 Read Coil Status.."
        Me.GroupBox11.Visible = False
        '
        'RadioButton9
        '
        Me.RadioButton9.AutoSize = True
        Me.RadioButton9.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButton9.Checked = True
        Me.RadioButton9.Location = New System.Drawing.Point(19, 400)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Size = New System.Drawing.Size(94, 20)
        Me.RadioButton9.TabIndex = 138
        Me.RadioButton9.TabStop = True
        Me.RadioButton9.Text = "最新 置底"
        Me.RadioButton9.UseVisualStyleBackColor = False
        '
        'RadioButton10
        '
        Me.RadioButton10.AutoSize = True
        Me.RadioButton10.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButton10.Location = New System.Drawing.Point(19, 100)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Size = New System.Drawing.Size(94, 20)
        Me.RadioButton10.TabIndex = 137
        Me.RadioButton10.Text = "最新 置頂"
        Me.RadioButton10.UseVisualStyleBackColor = False
        '
        'TextBox53
        '
        Me.TextBox53.Font = New System.Drawing.Font("Arial Narrow", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox53.Location = New System.Drawing.Point(441, 425)
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.ReadOnly = True
        Me.TextBox53.Size = New System.Drawing.Size(445, 32)
        Me.TextBox53.TabIndex = 128
        Me.TextBox53.Text = "Ascii_FC01_YYYYMMDD_hhmmss.CSV"
        '
        'btn_Ascii_Fc01_csv
        '
        Me.btn_Ascii_Fc01_csv.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.btn_Ascii_Fc01_csv.Location = New System.Drawing.Point(892, 436)
        Me.btn_Ascii_Fc01_csv.Name = "btn_Ascii_Fc01_csv"
        Me.btn_Ascii_Fc01_csv.Size = New System.Drawing.Size(100, 30)
        Me.btn_Ascii_Fc01_csv.TabIndex = 127
        Me.btn_Ascii_Fc01_csv.Text = "Save to CSV"
        Me.btn_Ascii_Fc01_csv.UseVisualStyleBackColor = True
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New System.Drawing.Point(427, 50)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {48, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(98, 22)
        Me.NumericUpDown1.TabIndex = 100
        Me.NumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown1.Value = New Decimal(New Integer() {16, 0, 0, 0})
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Location = New System.Drawing.Point(323, 50)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(98, 22)
        Me.NumericUpDown2.TabIndex = 99
        Me.NumericUpDown2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.Location = New System.Drawing.Point(126, 51)
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.Size = New System.Drawing.Size(98, 22)
        Me.NumericUpDown3.TabIndex = 98
        Me.NumericUpDown3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'TextBox4
        '
        Me.TextBox4.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(485, 459)
        Me.TextBox4.Multiline = True
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(440, 74)
        Me.TextBox4.TabIndex = 95
        Me.TextBox4.Visible = False
        '
        'TextBox5
        '
        Me.TextBox5.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(57, 506)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(399, 27)
        Me.TextBox5.TabIndex = 94
        '
        'TextBox6
        '
        Me.TextBox6.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(55, 459)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(399, 27)
        Me.TextBox6.TabIndex = 93
        '
        'CheckBox13
        '
        Me.CheckBox13.AutoSize = True
        Me.CheckBox13.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox13.Location = New System.Drawing.Point(30, 173)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(131, 20)
        Me.CheckBox13.TabIndex = 92
        Me.CheckBox13.Text = "連續讀取=覆蓋"
        Me.CheckBox13.UseVisualStyleBackColor = False
        Me.CheckBox13.Visible = False
        '
        'Btn_AsciiFc01Read
        '
        Me.Btn_AsciiFc01Read.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Btn_AsciiFc01Read.Location = New System.Drawing.Point(590, 31)
        Me.Btn_AsciiFc01Read.Name = "Btn_AsciiFc01Read"
        Me.Btn_AsciiFc01Read.Size = New System.Drawing.Size(121, 58)
        Me.Btn_AsciiFc01Read.TabIndex = 91
        Me.Btn_AsciiFc01Read.Text = "單次讀取"
        Me.Btn_AsciiFc01Read.UseVisualStyleBackColor = True
        '
        'Label164
        '
        Me.Label164.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label164.Location = New System.Drawing.Point(51, 430)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(144, 26)
        Me.Label164.TabIndex = 90
        Me.Label164.Text = "目前次數"
        Me.Label164.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label164.Visible = False
        '
        'Label165
        '
        Me.Label165.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label165.Location = New System.Drawing.Point(33, 270)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(90, 25)
        Me.Label165.TabIndex = 88
        Me.Label165.Text = "紀錄次數"
        Me.Label165.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label165.Visible = False
        '
        'TextBox13
        '
        Me.TextBox13.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox13.Location = New System.Drawing.Point(30, 298)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(90, 27)
        Me.TextBox13.TabIndex = 87
        Me.TextBox13.Text = "30"
        Me.TextBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox13.Visible = False
        '
        'Label169
        '
        Me.Label169.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label169.Location = New System.Drawing.Point(428, 22)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(95, 25)
        Me.Label169.TabIndex = 83
        Me.Label169.Text = "接收數量"
        Me.Label169.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label170
        '
        Me.Label170.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label170.Location = New System.Drawing.Point(328, 22)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(90, 25)
        Me.Label170.TabIndex = 82
        Me.Label170.Text = "起始位置"
        Me.Label170.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label171
        '
        Me.Label171.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label171.Location = New System.Drawing.Point(231, 22)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(90, 25)
        Me.Label171.TabIndex = 81
        Me.Label171.Text = "功能"
        Me.Label171.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label172
        '
        Me.Label172.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label172.Location = New System.Drawing.Point(126, 22)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(98, 25)
        Me.Label172.TabIndex = 80
        Me.Label172.Text = "站號"
        Me.Label172.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox14
        '
        Me.TextBox14.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox14.Location = New System.Drawing.Point(231, 51)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.ReadOnly = True
        Me.TextBox14.Size = New System.Drawing.Size(90, 27)
        Me.TextBox14.TabIndex = 75
        Me.TextBox14.Text = "01"
        Me.TextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button8
        '
        Me.Button8.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Button8.Location = New System.Drawing.Point(1011, 436)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(99, 47)
        Me.Button8.TabIndex = 71
        Me.Button8.Text = "Clear Grid"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Dgv_AsciiFc01
        '
        DataGridViewCellStyle153.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Dgv_AsciiFc01.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle153
        Me.Dgv_AsciiFc01.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle154.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle154.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle154.Font = New System.Drawing.Font("Arial", 9.75!)
        DataGridViewCellStyle154.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle154.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle154.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle154.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_AsciiFc01.DefaultCellStyle = DataGridViewCellStyle154
        Me.Dgv_AsciiFc01.Location = New System.Drawing.Point(120, 100)
        Me.Dgv_AsciiFc01.Name = "Dgv_AsciiFc01"
        Me.Dgv_AsciiFc01.RowTemplate.Height = 24
        Me.Dgv_AsciiFc01.Size = New System.Drawing.Size(990, 330)
        Me.Dgv_AsciiFc01.TabIndex = 70
        '
        'CheckBox14
        '
        Me.CheckBox14.AutoSize = True
        Me.CheckBox14.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox14.Location = New System.Drawing.Point(30, 213)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(131, 20)
        Me.CheckBox14.TabIndex = 8
        Me.CheckBox14.Text = "連續讀取=紀錄"
        Me.CheckBox14.UseVisualStyleBackColor = False
        Me.CheckBox14.Visible = False
        '
        'TabPage17
        '
        Me.TabPage17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabPage17.Controls.Add(Me.GroupBox12)
        Me.TabPage17.Location = New System.Drawing.Point(4, 25)
        Me.TabPage17.Name = "TabPage17"
        Me.TabPage17.Size = New System.Drawing.Size(1152, 581)
        Me.TabPage17.TabIndex = 2
        Me.TabPage17.Text = "02 Read Input Status      "
        '
        'GroupBox12
        '
        Me.GroupBox12.BackColor = System.Drawing.Color.Silver
        Me.GroupBox12.Controls.Add(Me.RadioButton11)
        Me.GroupBox12.Controls.Add(Me.RadioButton12)
        Me.GroupBox12.Controls.Add(Me.TextBox52)
        Me.GroupBox12.Controls.Add(Me.btn_Ascii_Fc02_csv)
        Me.GroupBox12.Controls.Add(Me.NumericUpDown5)
        Me.GroupBox12.Controls.Add(Me.NumericUpDown6)
        Me.GroupBox12.Controls.Add(Me.NumericUpDown7)
        Me.GroupBox12.Controls.Add(Me.TextBox15)
        Me.GroupBox12.Controls.Add(Me.TextBox18)
        Me.GroupBox12.Controls.Add(Me.TextBox19)
        Me.GroupBox12.Controls.Add(Me.CheckBox15)
        Me.GroupBox12.Controls.Add(Me.Btn_AsciiFc02Read)
        Me.GroupBox12.Controls.Add(Me.Label173)
        Me.GroupBox12.Controls.Add(Me.Label174)
        Me.GroupBox12.Controls.Add(Me.TextBox20)
        Me.GroupBox12.Controls.Add(Me.Label178)
        Me.GroupBox12.Controls.Add(Me.Label179)
        Me.GroupBox12.Controls.Add(Me.Label180)
        Me.GroupBox12.Controls.Add(Me.Label181)
        Me.GroupBox12.Controls.Add(Me.TextBox23)
        Me.GroupBox12.Controls.Add(Me.Button13)
        Me.GroupBox12.Controls.Add(Me.Dgv_AsciiFc02)
        Me.GroupBox12.Controls.Add(Me.CheckBox16)
        Me.GroupBox12.Location = New System.Drawing.Point(15, 15)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(1125, 550)
        Me.GroupBox12.TabIndex = 72
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "02 Read Input Status.."
        Me.GroupBox12.Visible = False
        '
        'RadioButton11
        '
        Me.RadioButton11.AutoSize = True
        Me.RadioButton11.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButton11.Checked = True
        Me.RadioButton11.Location = New System.Drawing.Point(6, 400)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.Size = New System.Drawing.Size(94, 20)
        Me.RadioButton11.TabIndex = 138
        Me.RadioButton11.TabStop = True
        Me.RadioButton11.Text = "最新 置底"
        Me.RadioButton11.UseVisualStyleBackColor = False
        '
        'RadioButton12
        '
        Me.RadioButton12.AutoSize = True
        Me.RadioButton12.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButton12.Location = New System.Drawing.Point(6, 100)
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.Size = New System.Drawing.Size(94, 20)
        Me.RadioButton12.TabIndex = 137
        Me.RadioButton12.Text = "最新 置頂"
        Me.RadioButton12.UseVisualStyleBackColor = False
        '
        'TextBox52
        '
        Me.TextBox52.Font = New System.Drawing.Font("Arial Narrow", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox52.Location = New System.Drawing.Point(454, 436)
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.ReadOnly = True
        Me.TextBox52.Size = New System.Drawing.Size(445, 32)
        Me.TextBox52.TabIndex = 128
        Me.TextBox52.Text = "Ascii_FC02_YYYYMMDD_hhmmss.CSV"
        '
        'btn_Ascii_Fc02_csv
        '
        Me.btn_Ascii_Fc02_csv.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.btn_Ascii_Fc02_csv.Location = New System.Drawing.Point(905, 444)
        Me.btn_Ascii_Fc02_csv.Name = "btn_Ascii_Fc02_csv"
        Me.btn_Ascii_Fc02_csv.Size = New System.Drawing.Size(100, 30)
        Me.btn_Ascii_Fc02_csv.TabIndex = 127
        Me.btn_Ascii_Fc02_csv.Text = "Save to CSV"
        Me.btn_Ascii_Fc02_csv.UseVisualStyleBackColor = True
        '
        'NumericUpDown5
        '
        Me.NumericUpDown5.Location = New System.Drawing.Point(418, 54)
        Me.NumericUpDown5.Maximum = New Decimal(New Integer() {48, 0, 0, 0})
        Me.NumericUpDown5.Minimum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NumericUpDown5.Name = "NumericUpDown5"
        Me.NumericUpDown5.Size = New System.Drawing.Size(98, 22)
        Me.NumericUpDown5.TabIndex = 100
        Me.NumericUpDown5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown5.Value = New Decimal(New Integer() {16, 0, 0, 0})
        '
        'NumericUpDown6
        '
        Me.NumericUpDown6.Location = New System.Drawing.Point(314, 54)
        Me.NumericUpDown6.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDown6.Name = "NumericUpDown6"
        Me.NumericUpDown6.Size = New System.Drawing.Size(98, 22)
        Me.NumericUpDown6.TabIndex = 99
        Me.NumericUpDown6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NumericUpDown7
        '
        Me.NumericUpDown7.Location = New System.Drawing.Point(117, 55)
        Me.NumericUpDown7.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown7.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown7.Name = "NumericUpDown7"
        Me.NumericUpDown7.Size = New System.Drawing.Size(98, 22)
        Me.NumericUpDown7.TabIndex = 98
        Me.NumericUpDown7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown7.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'TextBox15
        '
        Me.TextBox15.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox15.Location = New System.Drawing.Point(516, 470)
        Me.TextBox15.Multiline = True
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.ReadOnly = True
        Me.TextBox15.Size = New System.Drawing.Size(336, 74)
        Me.TextBox15.TabIndex = 95
        Me.TextBox15.Visible = False
        '
        'TextBox18
        '
        Me.TextBox18.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox18.Location = New System.Drawing.Point(57, 517)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.ReadOnly = True
        Me.TextBox18.Size = New System.Drawing.Size(399, 27)
        Me.TextBox18.TabIndex = 94
        '
        'TextBox19
        '
        Me.TextBox19.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox19.Location = New System.Drawing.Point(57, 476)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.ReadOnly = True
        Me.TextBox19.Size = New System.Drawing.Size(399, 27)
        Me.TextBox19.TabIndex = 93
        '
        'CheckBox15
        '
        Me.CheckBox15.AutoSize = True
        Me.CheckBox15.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox15.Location = New System.Drawing.Point(36, 183)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(131, 20)
        Me.CheckBox15.TabIndex = 92
        Me.CheckBox15.Text = "連續讀取=覆蓋"
        Me.CheckBox15.UseVisualStyleBackColor = False
        Me.CheckBox15.Visible = False
        '
        'Btn_AsciiFc02Read
        '
        Me.Btn_AsciiFc02Read.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Btn_AsciiFc02Read.Location = New System.Drawing.Point(675, 26)
        Me.Btn_AsciiFc02Read.Name = "Btn_AsciiFc02Read"
        Me.Btn_AsciiFc02Read.Size = New System.Drawing.Size(121, 58)
        Me.Btn_AsciiFc02Read.TabIndex = 91
        Me.Btn_AsciiFc02Read.Text = "單次讀取"
        Me.Btn_AsciiFc02Read.UseVisualStyleBackColor = True
        '
        'Label173
        '
        Me.Label173.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label173.Location = New System.Drawing.Point(23, 352)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(144, 26)
        Me.Label173.TabIndex = 90
        Me.Label173.Text = "目前次數"
        Me.Label173.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label173.Visible = False
        '
        'Label174
        '
        Me.Label174.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label174.Location = New System.Drawing.Point(36, 256)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(90, 25)
        Me.Label174.TabIndex = 88
        Me.Label174.Text = "紀錄次數"
        Me.Label174.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label174.Visible = False
        '
        'TextBox20
        '
        Me.TextBox20.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox20.Location = New System.Drawing.Point(36, 284)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(90, 27)
        Me.TextBox20.TabIndex = 87
        Me.TextBox20.Text = "30"
        Me.TextBox20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox20.Visible = False
        '
        'Label178
        '
        Me.Label178.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label178.Location = New System.Drawing.Point(419, 26)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(95, 25)
        Me.Label178.TabIndex = 83
        Me.Label178.Text = "接收數量"
        Me.Label178.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label179
        '
        Me.Label179.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label179.Location = New System.Drawing.Point(319, 26)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(90, 25)
        Me.Label179.TabIndex = 82
        Me.Label179.Text = "起始位置"
        Me.Label179.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label180
        '
        Me.Label180.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label180.Location = New System.Drawing.Point(222, 26)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(90, 25)
        Me.Label180.TabIndex = 81
        Me.Label180.Text = "功能"
        Me.Label180.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label181
        '
        Me.Label181.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label181.Location = New System.Drawing.Point(117, 26)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(98, 25)
        Me.Label181.TabIndex = 80
        Me.Label181.Text = "站號"
        Me.Label181.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox23
        '
        Me.TextBox23.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox23.Location = New System.Drawing.Point(222, 55)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.ReadOnly = True
        Me.TextBox23.Size = New System.Drawing.Size(90, 27)
        Me.TextBox23.TabIndex = 75
        Me.TextBox23.Text = "02"
        Me.TextBox23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button13
        '
        Me.Button13.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Button13.Location = New System.Drawing.Point(1011, 436)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(99, 47)
        Me.Button13.TabIndex = 71
        Me.Button13.Text = "Clear Grid"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Dgv_AsciiFc02
        '
        DataGridViewCellStyle155.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Dgv_AsciiFc02.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle155
        Me.Dgv_AsciiFc02.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle156.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle156.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle156.Font = New System.Drawing.Font("Arial", 9.75!)
        DataGridViewCellStyle156.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle156.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle156.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle156.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_AsciiFc02.DefaultCellStyle = DataGridViewCellStyle156
        Me.Dgv_AsciiFc02.Location = New System.Drawing.Point(120, 100)
        Me.Dgv_AsciiFc02.Name = "Dgv_AsciiFc02"
        Me.Dgv_AsciiFc02.RowTemplate.Height = 24
        Me.Dgv_AsciiFc02.Size = New System.Drawing.Size(990, 330)
        Me.Dgv_AsciiFc02.TabIndex = 70
        '
        'CheckBox16
        '
        Me.CheckBox16.AutoSize = True
        Me.CheckBox16.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox16.Location = New System.Drawing.Point(36, 209)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Size = New System.Drawing.Size(131, 20)
        Me.CheckBox16.TabIndex = 8
        Me.CheckBox16.Text = "連續讀取=紀錄"
        Me.CheckBox16.UseVisualStyleBackColor = False
        Me.CheckBox16.Visible = False
        '
        'TabPage18
        '
        Me.TabPage18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabPage18.Controls.Add(Me.GroupBox13)
        Me.TabPage18.Location = New System.Drawing.Point(4, 25)
        Me.TabPage18.Name = "TabPage18"
        Me.TabPage18.Size = New System.Drawing.Size(1152, 581)
        Me.TabPage18.TabIndex = 6
        Me.TabPage18.Text = "03 Read Holding Register       "
        '
        'GroupBox13
        '
        Me.GroupBox13.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox13.Controls.Add(Me.RadioButton13)
        Me.GroupBox13.Controls.Add(Me.RadioButton14)
        Me.GroupBox13.Controls.Add(Me.TextBox50)
        Me.GroupBox13.Controls.Add(Me.btn_Ascii_Fc03_csv)
        Me.GroupBox13.Controls.Add(Me.NumericUpDown_Ascii_FC03_Qty)
        Me.GroupBox13.Controls.Add(Me.NumericUpDown_Ascii_FC03_Address)
        Me.GroupBox13.Controls.Add(Me.NumericUpDown_Ascii_FC03_Station)
        Me.GroupBox13.Controls.Add(Me.txtResultMsg_AsciiFc03)
        Me.GroupBox13.Controls.Add(Me.txtReceiveMsg_AsciiFc03)
        Me.GroupBox13.Controls.Add(Me.txtSendMsg_AsciiFc03)
        Me.GroupBox13.Controls.Add(Me.CheckBox17)
        Me.GroupBox13.Controls.Add(Me.Btn_AsciiFc03Read)
        Me.GroupBox13.Controls.Add(Me.Label182)
        Me.GroupBox13.Controls.Add(Me.Label183)
        Me.GroupBox13.Controls.Add(Me.TextBox27)
        Me.GroupBox13.Controls.Add(Me.Label187)
        Me.GroupBox13.Controls.Add(Me.Label188)
        Me.GroupBox13.Controls.Add(Me.Label189)
        Me.GroupBox13.Controls.Add(Me.Label190)
        Me.GroupBox13.Controls.Add(Me.TextBox28)
        Me.GroupBox13.Controls.Add(Me.Btn_AsciiFc03ClearDgv)
        Me.GroupBox13.Controls.Add(Me.Dgv_AsciiFc03)
        Me.GroupBox13.Controls.Add(Me.CheckBox18)
        Me.GroupBox13.Location = New System.Drawing.Point(15, 15)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(1125, 550)
        Me.GroupBox13.TabIndex = 73
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "03 Read Holding Register.."
        '
        'RadioButton13
        '
        Me.RadioButton13.AutoSize = True
        Me.RadioButton13.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButton13.Checked = True
        Me.RadioButton13.Location = New System.Drawing.Point(21, 400)
        Me.RadioButton13.Name = "RadioButton13"
        Me.RadioButton13.Size = New System.Drawing.Size(94, 20)
        Me.RadioButton13.TabIndex = 138
        Me.RadioButton13.TabStop = True
        Me.RadioButton13.Text = "最新 置底"
        Me.RadioButton13.UseVisualStyleBackColor = False
        '
        'RadioButton14
        '
        Me.RadioButton14.AutoSize = True
        Me.RadioButton14.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButton14.Location = New System.Drawing.Point(21, 100)
        Me.RadioButton14.Name = "RadioButton14"
        Me.RadioButton14.Size = New System.Drawing.Size(94, 20)
        Me.RadioButton14.TabIndex = 137
        Me.RadioButton14.Text = "最新 置頂"
        Me.RadioButton14.UseVisualStyleBackColor = False
        '
        'TextBox50
        '
        Me.TextBox50.Font = New System.Drawing.Font("Arial Narrow", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox50.Location = New System.Drawing.Point(431, 433)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.ReadOnly = True
        Me.TextBox50.Size = New System.Drawing.Size(445, 32)
        Me.TextBox50.TabIndex = 128
        Me.TextBox50.Text = "Ascii_FC03_YYYYMMDD_hhmmss.CSV"
        '
        'btn_Ascii_Fc03_csv
        '
        Me.btn_Ascii_Fc03_csv.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.btn_Ascii_Fc03_csv.Location = New System.Drawing.Point(882, 436)
        Me.btn_Ascii_Fc03_csv.Name = "btn_Ascii_Fc03_csv"
        Me.btn_Ascii_Fc03_csv.Size = New System.Drawing.Size(100, 30)
        Me.btn_Ascii_Fc03_csv.TabIndex = 127
        Me.btn_Ascii_Fc03_csv.Text = "Save to CSV"
        Me.btn_Ascii_Fc03_csv.UseVisualStyleBackColor = True
        '
        'NumericUpDown_Ascii_FC03_Qty
        '
        Me.NumericUpDown_Ascii_FC03_Qty.Location = New System.Drawing.Point(418, 62)
        Me.NumericUpDown_Ascii_FC03_Qty.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NumericUpDown_Ascii_FC03_Qty.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_Ascii_FC03_Qty.Name = "NumericUpDown_Ascii_FC03_Qty"
        Me.NumericUpDown_Ascii_FC03_Qty.Size = New System.Drawing.Size(98, 22)
        Me.NumericUpDown_Ascii_FC03_Qty.TabIndex = 100
        Me.NumericUpDown_Ascii_FC03_Qty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown_Ascii_FC03_Qty.Value = New Decimal(New Integer() {4, 0, 0, 0})
        '
        'NumericUpDown_Ascii_FC03_Address
        '
        Me.NumericUpDown_Ascii_FC03_Address.Location = New System.Drawing.Point(314, 62)
        Me.NumericUpDown_Ascii_FC03_Address.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDown_Ascii_FC03_Address.Name = "NumericUpDown_Ascii_FC03_Address"
        Me.NumericUpDown_Ascii_FC03_Address.Size = New System.Drawing.Size(98, 22)
        Me.NumericUpDown_Ascii_FC03_Address.TabIndex = 99
        Me.NumericUpDown_Ascii_FC03_Address.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NumericUpDown_Ascii_FC03_Station
        '
        Me.NumericUpDown_Ascii_FC03_Station.Location = New System.Drawing.Point(117, 63)
        Me.NumericUpDown_Ascii_FC03_Station.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown_Ascii_FC03_Station.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_Ascii_FC03_Station.Name = "NumericUpDown_Ascii_FC03_Station"
        Me.NumericUpDown_Ascii_FC03_Station.Size = New System.Drawing.Size(98, 22)
        Me.NumericUpDown_Ascii_FC03_Station.TabIndex = 98
        Me.NumericUpDown_Ascii_FC03_Station.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown_Ascii_FC03_Station.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'txtResultMsg_AsciiFc03
        '
        Me.txtResultMsg_AsciiFc03.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtResultMsg_AsciiFc03.Location = New System.Drawing.Point(473, 481)
        Me.txtResultMsg_AsciiFc03.Multiline = True
        Me.txtResultMsg_AsciiFc03.Name = "txtResultMsg_AsciiFc03"
        Me.txtResultMsg_AsciiFc03.ReadOnly = True
        Me.txtResultMsg_AsciiFc03.Size = New System.Drawing.Size(359, 74)
        Me.txtResultMsg_AsciiFc03.TabIndex = 95
        '
        'txtReceiveMsg_AsciiFc03
        '
        Me.txtReceiveMsg_AsciiFc03.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtReceiveMsg_AsciiFc03.Location = New System.Drawing.Point(68, 516)
        Me.txtReceiveMsg_AsciiFc03.Name = "txtReceiveMsg_AsciiFc03"
        Me.txtReceiveMsg_AsciiFc03.ReadOnly = True
        Me.txtReceiveMsg_AsciiFc03.Size = New System.Drawing.Size(399, 29)
        Me.txtReceiveMsg_AsciiFc03.TabIndex = 94
        '
        'txtSendMsg_AsciiFc03
        '
        Me.txtSendMsg_AsciiFc03.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSendMsg_AsciiFc03.Location = New System.Drawing.Point(68, 481)
        Me.txtSendMsg_AsciiFc03.Name = "txtSendMsg_AsciiFc03"
        Me.txtSendMsg_AsciiFc03.ReadOnly = True
        Me.txtSendMsg_AsciiFc03.Size = New System.Drawing.Size(399, 29)
        Me.txtSendMsg_AsciiFc03.TabIndex = 93
        '
        'CheckBox17
        '
        Me.CheckBox17.AutoSize = True
        Me.CheckBox17.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox17.Location = New System.Drawing.Point(9, 162)
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Size = New System.Drawing.Size(131, 20)
        Me.CheckBox17.TabIndex = 92
        Me.CheckBox17.Text = "連續讀取=覆蓋"
        Me.CheckBox17.UseVisualStyleBackColor = False
        Me.CheckBox17.Visible = False
        '
        'Btn_AsciiFc03Read
        '
        Me.Btn_AsciiFc03Read.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Btn_AsciiFc03Read.Location = New System.Drawing.Point(540, 34)
        Me.Btn_AsciiFc03Read.Name = "Btn_AsciiFc03Read"
        Me.Btn_AsciiFc03Read.Size = New System.Drawing.Size(121, 58)
        Me.Btn_AsciiFc03Read.TabIndex = 91
        Me.Btn_AsciiFc03Read.Text = "單次讀取"
        Me.Btn_AsciiFc03Read.UseVisualStyleBackColor = True
        '
        'Label182
        '
        Me.Label182.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label182.Location = New System.Drawing.Point(858, 516)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(144, 26)
        Me.Label182.TabIndex = 90
        Me.Label182.Text = "目前次數"
        Me.Label182.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label182.Visible = False
        '
        'Label183
        '
        Me.Label183.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label183.Location = New System.Drawing.Point(6, 238)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(90, 25)
        Me.Label183.TabIndex = 88
        Me.Label183.Text = "紀錄次數"
        Me.Label183.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label183.Visible = False
        '
        'TextBox27
        '
        Me.TextBox27.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox27.Location = New System.Drawing.Point(9, 266)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(90, 27)
        Me.TextBox27.TabIndex = 87
        Me.TextBox27.Text = "30"
        Me.TextBox27.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox27.Visible = False
        '
        'Label187
        '
        Me.Label187.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label187.Location = New System.Drawing.Point(419, 34)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(95, 25)
        Me.Label187.TabIndex = 83
        Me.Label187.Text = "接收數量"
        Me.Label187.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label188
        '
        Me.Label188.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label188.Location = New System.Drawing.Point(319, 34)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(90, 25)
        Me.Label188.TabIndex = 82
        Me.Label188.Text = "起始位址"
        Me.Label188.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label189
        '
        Me.Label189.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label189.Location = New System.Drawing.Point(222, 34)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(90, 25)
        Me.Label189.TabIndex = 81
        Me.Label189.Text = "功能"
        Me.Label189.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label190
        '
        Me.Label190.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label190.Location = New System.Drawing.Point(117, 34)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(98, 25)
        Me.Label190.TabIndex = 80
        Me.Label190.Text = "站號"
        Me.Label190.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox28
        '
        Me.TextBox28.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox28.Location = New System.Drawing.Point(222, 63)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.ReadOnly = True
        Me.TextBox28.Size = New System.Drawing.Size(90, 27)
        Me.TextBox28.TabIndex = 75
        Me.TextBox28.Text = "03"
        Me.TextBox28.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Btn_AsciiFc03ClearDgv
        '
        Me.Btn_AsciiFc03ClearDgv.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Btn_AsciiFc03ClearDgv.Location = New System.Drawing.Point(1011, 436)
        Me.Btn_AsciiFc03ClearDgv.Name = "Btn_AsciiFc03ClearDgv"
        Me.Btn_AsciiFc03ClearDgv.Size = New System.Drawing.Size(99, 47)
        Me.Btn_AsciiFc03ClearDgv.TabIndex = 71
        Me.Btn_AsciiFc03ClearDgv.Text = "Clear Grid"
        Me.Btn_AsciiFc03ClearDgv.UseVisualStyleBackColor = True
        '
        'Dgv_AsciiFc03
        '
        DataGridViewCellStyle157.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Dgv_AsciiFc03.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle157
        Me.Dgv_AsciiFc03.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle158.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle158.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle158.Font = New System.Drawing.Font("Arial", 9.75!)
        DataGridViewCellStyle158.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle158.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle158.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle158.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_AsciiFc03.DefaultCellStyle = DataGridViewCellStyle158
        Me.Dgv_AsciiFc03.Location = New System.Drawing.Point(120, 100)
        Me.Dgv_AsciiFc03.Name = "Dgv_AsciiFc03"
        Me.Dgv_AsciiFc03.RowTemplate.Height = 24
        Me.Dgv_AsciiFc03.Size = New System.Drawing.Size(990, 330)
        Me.Dgv_AsciiFc03.TabIndex = 70
        '
        'CheckBox18
        '
        Me.CheckBox18.AutoSize = True
        Me.CheckBox18.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox18.Location = New System.Drawing.Point(9, 188)
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Size = New System.Drawing.Size(131, 20)
        Me.CheckBox18.TabIndex = 8
        Me.CheckBox18.Text = "連續讀取=紀錄"
        Me.CheckBox18.UseVisualStyleBackColor = False
        Me.CheckBox18.Visible = False
        '
        'TabPage19
        '
        Me.TabPage19.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabPage19.Controls.Add(Me.GroupBox14)
        Me.TabPage19.Location = New System.Drawing.Point(4, 25)
        Me.TabPage19.Name = "TabPage19"
        Me.TabPage19.Size = New System.Drawing.Size(1152, 581)
        Me.TabPage19.TabIndex = 3
        Me.TabPage19.Text = "04 Read Input Registers      "
        '
        'GroupBox14
        '
        Me.GroupBox14.BackColor = System.Drawing.Color.Silver
        Me.GroupBox14.Controls.Add(Me.TextBox51)
        Me.GroupBox14.Controls.Add(Me.btn_Ascii_Fc04_csv)
        Me.GroupBox14.Controls.Add(Me.NumericUpDown11)
        Me.GroupBox14.Controls.Add(Me.NumericUpDown12)
        Me.GroupBox14.Controls.Add(Me.NumericUpDown13)
        Me.GroupBox14.Controls.Add(Me.TextBox29)
        Me.GroupBox14.Controls.Add(Me.TextBox30)
        Me.GroupBox14.Controls.Add(Me.TextBox31)
        Me.GroupBox14.Controls.Add(Me.CheckBox19)
        Me.GroupBox14.Controls.Add(Me.Btn_AsciiFc04Read)
        Me.GroupBox14.Controls.Add(Me.Label191)
        Me.GroupBox14.Controls.Add(Me.Label192)
        Me.GroupBox14.Controls.Add(Me.TextBox32)
        Me.GroupBox14.Controls.Add(Me.Label196)
        Me.GroupBox14.Controls.Add(Me.Label197)
        Me.GroupBox14.Controls.Add(Me.Label198)
        Me.GroupBox14.Controls.Add(Me.Label199)
        Me.GroupBox14.Controls.Add(Me.TextBox33)
        Me.GroupBox14.Controls.Add(Me.Button20)
        Me.GroupBox14.Controls.Add(Me.Dgv_AsciiFc04)
        Me.GroupBox14.Controls.Add(Me.CheckBox20)
        Me.GroupBox14.Location = New System.Drawing.Point(15, 15)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(1125, 550)
        Me.GroupBox14.TabIndex = 74
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "04 Read Input Register.."
        Me.GroupBox14.Visible = False
        '
        'TextBox51
        '
        Me.TextBox51.Font = New System.Drawing.Font("Arial Narrow", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox51.Location = New System.Drawing.Point(445, 443)
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.ReadOnly = True
        Me.TextBox51.Size = New System.Drawing.Size(445, 32)
        Me.TextBox51.TabIndex = 128
        Me.TextBox51.Text = "Ascii_FC04_YYYYMMDD_hhmmss.CSV"
        '
        'btn_Ascii_Fc04_csv
        '
        Me.btn_Ascii_Fc04_csv.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.btn_Ascii_Fc04_csv.Location = New System.Drawing.Point(896, 428)
        Me.btn_Ascii_Fc04_csv.Name = "btn_Ascii_Fc04_csv"
        Me.btn_Ascii_Fc04_csv.Size = New System.Drawing.Size(100, 30)
        Me.btn_Ascii_Fc04_csv.TabIndex = 127
        Me.btn_Ascii_Fc04_csv.Text = "Save to CSV"
        Me.btn_Ascii_Fc04_csv.UseVisualStyleBackColor = True
        '
        'NumericUpDown11
        '
        Me.NumericUpDown11.Location = New System.Drawing.Point(426, 59)
        Me.NumericUpDown11.Maximum = New Decimal(New Integer() {48, 0, 0, 0})
        Me.NumericUpDown11.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown11.Name = "NumericUpDown11"
        Me.NumericUpDown11.Size = New System.Drawing.Size(98, 22)
        Me.NumericUpDown11.TabIndex = 100
        Me.NumericUpDown11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown11.Value = New Decimal(New Integer() {16, 0, 0, 0})
        '
        'NumericUpDown12
        '
        Me.NumericUpDown12.Location = New System.Drawing.Point(321, 59)
        Me.NumericUpDown12.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDown12.Name = "NumericUpDown12"
        Me.NumericUpDown12.Size = New System.Drawing.Size(98, 22)
        Me.NumericUpDown12.TabIndex = 99

    End Sub

End Class
