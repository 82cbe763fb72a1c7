Partial Class Form_02_Binary_Main
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.txtSendMsg_RtuFc03.ReadOnly = True
        Me.txtSendMsg_RtuFc03.Size = New System.Drawing.Size(399, 27)
        Me.txtSendMsg_RtuFc03.TabIndex = 93
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox5.Location = New System.Drawing.Point(21, 151)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(59, 20)
        Me.CheckBox5.TabIndex = 92
        Me.CheckBox5.Text = "連續"
        Me.CheckBox5.UseVisualStyleBackColor = False
        Me.CheckBox5.Visible = False
        '
        'Btn_RtuFc03Read
        '
        Me.Btn_RtuFc03Read.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Btn_RtuFc03Read.Location = New System.Drawing.Point(537, 32)
        Me.Btn_RtuFc03Read.Name = "Btn_RtuFc03Read"
        Me.Btn_RtuFc03Read.Size = New System.Drawing.Size(90, 60)
        Me.Btn_RtuFc03Read.TabIndex = 91
        Me.Btn_RtuFc03Read.Text = "讀取 資料"
        Me.Btn_RtuFc03Read.UseVisualStyleBackColor = True
        '
        'Label128
        '
        Me.Label128.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label128.Location = New System.Drawing.Point(921, 508)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(144, 26)
        Me.Label128.TabIndex = 90
        Me.Label128.Text = "目前次數"
        Me.Label128.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label128.Visible = False
        '
        'Label129
        '
        Me.Label129.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label129.Location = New System.Drawing.Point(21, 228)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(90, 25)
        Me.Label129.TabIndex = 88
        Me.Label129.Text = "紀錄次數"
        Me.Label129.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label129.Visible = False
        '
        'Label133
        '
        Me.Label133.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label133.Location = New System.Drawing.Point(429, 32)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(95, 25)
        Me.Label133.TabIndex = 83
        Me.Label133.Text = "接收數量"
        Me.Label133.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label134
        '
        Me.Label134.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label134.Location = New System.Drawing.Point(330, 32)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(90, 25)
        Me.Label134.TabIndex = 82
        Me.Label134.Text = "讀取位址"
        Me.Label134.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label135
        '
        Me.Label135.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label135.Location = New System.Drawing.Point(234, 32)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(90, 25)
        Me.Label135.TabIndex = 81
        Me.Label135.Text = "功能"
        Me.Label135.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label136
        '
        Me.Label136.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label136.Location = New System.Drawing.Point(129, 32)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(98, 25)
        Me.Label136.TabIndex = 80
        Me.Label136.Text = "站號"
        Me.Label136.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Txt_RtuFc03Function
        '
        Me.Txt_RtuFc03Function.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_RtuFc03Function.Location = New System.Drawing.Point(233, 61)
        Me.Txt_RtuFc03Function.Name = "Txt_RtuFc03Function"
        Me.Txt_RtuFc03Function.ReadOnly = True
        Me.Txt_RtuFc03Function.Size = New System.Drawing.Size(90, 27)
        Me.Txt_RtuFc03Function.TabIndex = 75
        Me.Txt_RtuFc03Function.Text = "03"
        Me.Txt_RtuFc03Function.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Btn_RtuFc03ClearDgv
        '
        Me.Btn_RtuFc03ClearDgv.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Btn_RtuFc03ClearDgv.Location = New System.Drawing.Point(1011, 436)
        Me.Btn_RtuFc03ClearDgv.Name = "Btn_RtuFc03ClearDgv"
        Me.Btn_RtuFc03ClearDgv.Size = New System.Drawing.Size(99, 47)
        Me.Btn_RtuFc03ClearDgv.TabIndex = 71
        Me.Btn_RtuFc03ClearDgv.Text = "Clear Grid"
        Me.Btn_RtuFc03ClearDgv.UseVisualStyleBackColor = True
        '
        'Dgv_RtuFc03
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Dgv_RtuFc03.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle7
        Me.Dgv_RtuFc03.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Arial", 9.75!)
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_RtuFc03.DefaultCellStyle = DataGridViewCellStyle14
        Me.Dgv_RtuFc03.Location = New System.Drawing.Point(120, 100)
        Me.Dgv_RtuFc03.Name = "Dgv_RtuFc03"
        Me.Dgv_RtuFc03.RowTemplate.Height = 24
        Me.Dgv_RtuFc03.Size = New System.Drawing.Size(990, 330)
        Me.Dgv_RtuFc03.TabIndex = 70
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox6.Location = New System.Drawing.Point(21, 177)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(95, 20)
        Me.CheckBox6.TabIndex = 8
        Me.CheckBox6.Text = "連續 紀錄"
        Me.CheckBox6.UseVisualStyleBackColor = False
        Me.CheckBox6.Visible = False
        '
        'TabPageRTU04
        '
        Me.TabPageRTU04.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabPageRTU04.Controls.Add(Me.GpBox_RtuFc04)
        Me.TabPageRTU04.Location = New System.Drawing.Point(4, 25)
        Me.TabPageRTU04.Name = "TabPageRTU04"
        Me.TabPageRTU04.Size = New System.Drawing.Size(1152, 581)
        Me.TabPageRTU04.TabIndex = 3
        Me.TabPageRTU04.Text = "04 Read Input Registers      "
        '
        'GpBox_RtuFc04
        '
        Me.GpBox_RtuFc04.BackColor = System.Drawing.Color.Silver
        Me.GpBox_RtuFc04.Controls.Add(Me.NmrUD_RtuFc04RecordTimes)
        Me.GpBox_RtuFc04.Controls.Add(Me.CheckBox30)
        Me.GpBox_RtuFc04.Controls.Add(Me.RadioButton7)
        Me.GpBox_RtuFc04.Controls.Add(Me.RadioButton8)
        Me.GpBox_RtuFc04.Controls.Add(Me.Label109)
        Me.GpBox_RtuFc04.Controls.Add(Me.NmrUD_RtuFc04SamplingSec)
        Me.GpBox_RtuFc04.Controls.Add(Me.TextBox24)
        Me.GpBox_RtuFc04.Controls.Add(Me.btn_RTU_Fc04_csv)
        Me.GpBox_RtuFc04.Controls.Add(Me.NmrUD_RtuFc04Qty)
        Me.GpBox_RtuFc04.Controls.Add(Me.NmrUD_RtuFc04Address)
        Me.GpBox_RtuFc04.Controls.Add(Me.NmrUD_RtuFc04Station)
        Me.GpBox_RtuFc04.Controls.Add(Me.txtResult_RtuFc04)
        Me.GpBox_RtuFc04.Controls.Add(Me.txtReceiMsg_RtuFc04)
        Me.GpBox_RtuFc04.Controls.Add(Me.txtSendMsg_RtuFc04)
        Me.GpBox_RtuFc04.Controls.Add(Me.CheckBox7)
        Me.GpBox_RtuFc04.Controls.Add(Me.Btn_RtuFc04Read)
        Me.GpBox_RtuFc04.Controls.Add(Me.Label137)
        Me.GpBox_RtuFc04.Controls.Add(Me.Label138)
        Me.GpBox_RtuFc04.Controls.Add(Me.Label142)
        Me.GpBox_RtuFc04.Controls.Add(Me.Label143)
        Me.GpBox_RtuFc04.Controls.Add(Me.Label144)
        Me.GpBox_RtuFc04.Controls.Add(Me.Label145)
        Me.GpBox_RtuFc04.Controls.Add(Me.Txt_RtuFc04Function)
        Me.GpBox_RtuFc04.Controls.Add(Me.Btn_RtuFc04ClearDgv)
        Me.GpBox_RtuFc04.Controls.Add(Me.Dgv_RtuFc04)
        Me.GpBox_RtuFc04.Controls.Add(Me.CheckBox8)
        Me.GpBox_RtuFc04.Location = New System.Drawing.Point(15, 15)
        Me.GpBox_RtuFc04.Name = "GpBox_RtuFc04"
        Me.GpBox_RtuFc04.Size = New System.Drawing.Size(1125, 550)
        Me.GpBox_RtuFc04.TabIndex = 74
        Me.GpBox_RtuFc04.TabStop = False
        Me.GpBox_RtuFc04.Text = "04 Read Input Register.."
        '
        'NmrUD_RtuFc04RecordTimes
        '
        Me.NmrUD_RtuFc04RecordTimes.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_RtuFc04RecordTimes.Location = New System.Drawing.Point(24, 278)
        Me.NmrUD_RtuFc04RecordTimes.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NmrUD_RtuFc04RecordTimes.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_RtuFc04RecordTimes.Name = "NmrUD_RtuFc04RecordTimes"
        Me.NmrUD_RtuFc04RecordTimes.Size = New System.Drawing.Size(75, 26)
        Me.NmrUD_RtuFc04RecordTimes.TabIndex = 150
        Me.NmrUD_RtuFc04RecordTimes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_RtuFc04RecordTimes.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'CheckBox30
        '
        Me.CheckBox30.AutoSize = True
        Me.CheckBox30.BackColor = System.Drawing.Color.Silver
        Me.CheckBox30.Location = New System.Drawing.Point(392, 440)
        Me.CheckBox30.Name = "CheckBox30"
        Me.CheckBox30.Size = New System.Drawing.Size(91, 20)
        Me.CheckBox30.TabIndex = 149
        Me.CheckBox30.Text = "自動存檔"
        Me.CheckBox30.UseVisualStyleBackColor = False
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButton7.Checked = True
        Me.RadioButton7.Location = New System.Drawing.Point(17, 400)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(94, 20)
        Me.RadioButton7.TabIndex = 148
        Me.RadioButton7.TabStop = True
        Me.RadioButton7.Text = "最新 置底"
        Me.RadioButton7.UseVisualStyleBackColor = False
        '
        'RadioButton8
        '
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButton8.Location = New System.Drawing.Point(17, 100)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(94, 20)
        Me.RadioButton8.TabIndex = 147
        Me.RadioButton8.Text = "最新 置頂"
        Me.RadioButton8.UseVisualStyleBackColor = False
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label109.Location = New System.Drawing.Point(17, 310)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(76, 16)
        Me.Label109.TabIndex = 146
        Me.Label109.Text = "間隔 秒數"
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NmrUD_RtuFc04SamplingSec
        '
        Me.NmrUD_RtuFc04SamplingSec.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_RtuFc04SamplingSec.Location = New System.Drawing.Point(17, 330)
        Me.NmrUD_RtuFc04SamplingSec.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NmrUD_RtuFc04SamplingSec.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_RtuFc04SamplingSec.Name = "NmrUD_RtuFc04SamplingSec"
        Me.NmrUD_RtuFc04SamplingSec.Size = New System.Drawing.Size(75, 26)
        Me.NmrUD_RtuFc04SamplingSec.TabIndex = 145
        Me.NmrUD_RtuFc04SamplingSec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_RtuFc04SamplingSec.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'TextBox24
        '
        Me.TextBox24.Font = New System.Drawing.Font("Arial Narrow", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox24.Location = New System.Drawing.Point(429, 433)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.ReadOnly = True
        Me.TextBox24.Size = New System.Drawing.Size(445, 32)
        Me.TextBox24.TabIndex = 128
        Me.TextBox24.Text = "RTU_FC04_YYYYMMDD_hhmmss.CSV"
        '
        'btn_RTU_Fc04_csv
        '
        Me.btn_RTU_Fc04_csv.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.btn_RTU_Fc04_csv.Location = New System.Drawing.Point(887, 435)
        Me.btn_RTU_Fc04_csv.Name = "btn_RTU_Fc04_csv"
        Me.btn_RTU_Fc04_csv.Size = New System.Drawing.Size(100, 30)
        Me.btn_RTU_Fc04_csv.TabIndex = 127
        Me.btn_RTU_Fc04_csv.Text = "Save to CSV"
        Me.btn_RTU_Fc04_csv.UseVisualStyleBackColor = True
        '
        'NmrUD_RtuFc04Qty
        '
        Me.NmrUD_RtuFc04Qty.Location = New System.Drawing.Point(414, 60)
        Me.NmrUD_RtuFc04Qty.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NmrUD_RtuFc04Qty.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_RtuFc04Qty.Name = "NmrUD_RtuFc04Qty"
        Me.NmrUD_RtuFc04Qty.Size = New System.Drawing.Size(98, 22)
        Me.NmrUD_RtuFc04Qty.TabIndex = 100
        Me.NmrUD_RtuFc04Qty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_RtuFc04Qty.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NmrUD_RtuFc04Address
        '
        Me.NmrUD_RtuFc04Address.Location = New System.Drawing.Point(310, 60)
        Me.NmrUD_RtuFc04Address.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NmrUD_RtuFc04Address.Name = "NmrUD_RtuFc04Address"
        Me.NmrUD_RtuFc04Address.Size = New System.Drawing.Size(98, 22)
        Me.NmrUD_RtuFc04Address.TabIndex = 99
        Me.NmrUD_RtuFc04Address.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NmrUD_RtuFc04Station
        '
        Me.NmrUD_RtuFc04Station.Location = New System.Drawing.Point(113, 61)
        Me.NmrUD_RtuFc04Station.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NmrUD_RtuFc04Station.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_RtuFc04Station.Name = "NmrUD_RtuFc04Station"
        Me.NmrUD_RtuFc04Station.Size = New System.Drawing.Size(98, 22)
        Me.NmrUD_RtuFc04Station.TabIndex = 98
        Me.NmrUD_RtuFc04Station.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_RtuFc04Station.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'txtResult_RtuFc04
        '
        Me.txtResult_RtuFc04.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtResult_RtuFc04.Location = New System.Drawing.Point(469, 484)
        Me.txtResult_RtuFc04.Multiline = True
        Me.txtResult_RtuFc04.Name = "txtResult_RtuFc04"
        Me.txtResult_RtuFc04.ReadOnly = True
        Me.txtResult_RtuFc04.Size = New System.Drawing.Size(397, 60)
        Me.txtResult_RtuFc04.TabIndex = 95
        Me.txtResult_RtuFc04.Visible = False
        '
        'txtReceiMsg_RtuFc04
        '
        Me.txtReceiMsg_RtuFc04.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtReceiMsg_RtuFc04.Location = New System.Drawing.Point(30, 507)
        Me.txtReceiMsg_RtuFc04.Name = "txtReceiMsg_RtuFc04"
        Me.txtReceiMsg_RtuFc04.ReadOnly = True
        Me.txtReceiMsg_RtuFc04.Size = New System.Drawing.Size(399, 27)
        Me.txtReceiMsg_RtuFc04.TabIndex = 94
        '
        'txtSendMsg_RtuFc04
        '
        Me.txtSendMsg_RtuFc04.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSendMsg_RtuFc04.Location = New System.Drawing.Point(30, 474)
        Me.txtSendMsg_RtuFc04.Name = "txtSendMsg_RtuFc04"
        Me.txtSendMsg_RtuFc04.ReadOnly = True
        Me.txtSendMsg_RtuFc04.Size = New System.Drawing.Size(399, 27)
        Me.txtSendMsg_RtuFc04.TabIndex = 93
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox7.Location = New System.Drawing.Point(26, 175)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(59, 20)
        Me.CheckBox7.TabIndex = 92
        Me.CheckBox7.Text = "連續"
        Me.CheckBox7.UseVisualStyleBackColor = False
        Me.CheckBox7.Visible = False
        '
        'Btn_RtuFc04Read
        '
        Me.Btn_RtuFc04Read.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Btn_RtuFc04Read.Location = New System.Drawing.Point(516, 31)
        Me.Btn_RtuFc04Read.Name = "Btn_RtuFc04Read"
        Me.Btn_RtuFc04Read.Size = New System.Drawing.Size(90, 60)
        Me.Btn_RtuFc04Read.TabIndex = 91
        Me.Btn_RtuFc04Read.Text = "讀取 資料"
        Me.Btn_RtuFc04Read.UseVisualStyleBackColor = True
        '
        'Label137
        '
        Me.Label137.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label137.Location = New System.Drawing.Point(895, 488)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(144, 26)
        Me.Label137.TabIndex = 90
        Me.Label137.Text = "目前次數"
        Me.Label137.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label137.Visible = False
        '
        'Label138
        '
        Me.Label138.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label138.Location = New System.Drawing.Point(21, 250)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(90, 25)
        Me.Label138.TabIndex = 88
        Me.Label138.Text = "紀錄次數"
        Me.Label138.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label138.Visible = False
        '
        'Label142
        '
        Me.Label142.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label142.Location = New System.Drawing.Point(415, 32)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(95, 25)
        Me.Label142.TabIndex = 83
        Me.Label142.Text = "接收數量"
        Me.Label142.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label143
        '
        Me.Label143.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label143.Location = New System.Drawing.Point(315, 32)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(90, 25)
        Me.Label143.TabIndex = 82
        Me.Label143.Text = "起始位置"
        Me.Label143.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label144
        '
        Me.Label144.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label144.Location = New System.Drawing.Point(219, 32)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(90, 25)
        Me.Label144.TabIndex = 81
        Me.Label144.Text = "功能"
        Me.Label144.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label145
        '
        Me.Label145.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label145.Location = New System.Drawing.Point(113, 32)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(98, 25)
        Me.Label145.TabIndex = 80
        Me.Label145.Text = "站號"
        Me.Label145.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Txt_RtuFc04Function
        '
        Me.Txt_RtuFc04Function.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_RtuFc04Function.Location = New System.Drawing.Point(219, 61)
        Me.Txt_RtuFc04Function.Name = "Txt_RtuFc04Function"
        Me.Txt_RtuFc04Function.ReadOnly = True
        Me.Txt_RtuFc04Function.Size = New System.Drawing.Size(90, 27)
        Me.Txt_RtuFc04Function.TabIndex = 75
        Me.Txt_RtuFc04Function.Text = "04"
        Me.Txt_RtuFc04Function.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Btn_RtuFc04ClearDgv
        '
        Me.Btn_RtuFc04ClearDgv.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Btn_RtuFc04ClearDgv.Location = New System.Drawing.Point(1011, 436)
        Me.Btn_RtuFc04ClearDgv.Name = "Btn_RtuFc04ClearDgv"
        Me.Btn_RtuFc04ClearDgv.Size = New System.Drawing.Size(99, 30)
        Me.Btn_RtuFc04ClearDgv.TabIndex = 71
        Me.Btn_RtuFc04ClearDgv.Text = "Clear Grid"
        Me.Btn_RtuFc04ClearDgv.UseVisualStyleBackColor = True
        '
        'Dgv_RtuFc04
        '
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Dgv_RtuFc04.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle15
        Me.Dgv_RtuFc04.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Arial", 9.75!)
        DataGridViewCellStyle16.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_RtuFc04.DefaultCellStyle = DataGridViewCellStyle16
        Me.Dgv_RtuFc04.Location = New System.Drawing.Point(120, 100)
        Me.Dgv_RtuFc04.Name = "Dgv_RtuFc04"
        Me.Dgv_RtuFc04.RowTemplate.Height = 24
        Me.Dgv_RtuFc04.Size = New System.Drawing.Size(990, 330)
        Me.Dgv_RtuFc04.TabIndex = 70
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox8.Location = New System.Drawing.Point(26, 210)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(95, 20)
        Me.CheckBox8.TabIndex = 8
        Me.CheckBox8.Text = "連續 紀錄"
        Me.CheckBox8.UseVisualStyleBackColor = False
        Me.CheckBox8.Visible = False
        '
        'TabPageRTU05
        '
        Me.TabPageRTU05.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabPageRTU05.Controls.Add(Me.GpBox_RtuFc05)
        Me.TabPageRTU05.Location = New System.Drawing.Point(4, 25)
        Me.TabPageRTU05.Name = "TabPageRTU05"
        Me.TabPageRTU05.Size = New System.Drawing.Size(1152, 581)
        Me.TabPageRTU05.TabIndex = 4
        Me.TabPageRTU05.Text = "05 Write Coil Status      "
        '
        'GpBox_RtuFc05
        '
        Me.GpBox_RtuFc05.BackColor = System.Drawing.Color.Silver
        Me.GpBox_RtuFc05.Controls.Add(Me.CheckBox10)
        Me.GpBox_RtuFc05.Controls.Add(Me.Btn_RtuFc05Off)
        Me.GpBox_RtuFc05.Controls.Add(Me.NumericUpDown4)
        Me.GpBox_RtuFc05.Controls.Add(Me.NmrUD_RtuFc05Address)
        Me.GpBox_RtuFc05.Controls.Add(Me.NmrUD_RtuFc05Station)
        Me.GpBox_RtuFc05.Controls.Add(Me.txtResult_RtuFc05)
        Me.GpBox_RtuFc05.Controls.Add(Me.txtReceiMsg_RtuFc05)
        Me.GpBox_RtuFc05.Controls.Add(Me.txtSendMsg_RtuFc05)
        Me.GpBox_RtuFc05.Controls.Add(Me.CheckBox9)
        Me.GpBox_RtuFc05.Controls.Add(Me.Btn_RtuFc05On)
        Me.GpBox_RtuFc05.Controls.Add(Me.Label146)
        Me.GpBox_RtuFc05.Controls.Add(Me.Label147)
        Me.GpBox_RtuFc05.Controls.Add(Me.TextBox16)
        Me.GpBox_RtuFc05.Controls.Add(Me.Label151)
        Me.GpBox_RtuFc05.Controls.Add(Me.Label152)
        Me.GpBox_RtuFc05.Controls.Add(Me.Label153)
        Me.GpBox_RtuFc05.Controls.Add(Me.Label154)
        Me.GpBox_RtuFc05.Controls.Add(Me.Txt_RtuFc05Function)
        Me.GpBox_RtuFc05.Controls.Add(Me.Btn_RtuFc05ClearDgv)
        Me.GpBox_RtuFc05.Controls.Add(Me.Btn_RtuFc05)
        Me.GpBox_RtuFc05.Location = New System.Drawing.Point(15, 15)
        Me.GpBox_RtuFc05.Name = "GpBox_RtuFc05"
        Me.GpBox_RtuFc05.Size = New System.Drawing.Size(1125, 550)
        Me.GpBox_RtuFc05.TabIndex = 75
        Me.GpBox_RtuFc05.TabStop = False
        Me.GpBox_RtuFc05.Text = "05 Write Coil Status.."
        '
        'CheckBox10
        '
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox10.Location = New System.Drawing.Point(24, 156)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(131, 20)
        Me.CheckBox10.TabIndex = 8
        Me.CheckBox10.Text = "連續讀取=紀錄"
        Me.CheckBox10.UseVisualStyleBackColor = False
        Me.CheckBox10.Visible = False
        '
        'Btn_RtuFc05Off
        '
        Me.Btn_RtuFc05Off.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Btn_RtuFc05Off.Location = New System.Drawing.Point(633, 52)
        Me.Btn_RtuFc05Off.Name = "Btn_RtuFc05Off"
        Me.Btn_RtuFc05Off.Size = New System.Drawing.Size(111, 34)
        Me.Btn_RtuFc05Off.TabIndex = 101
        Me.Btn_RtuFc05Off.Text = "OFF"
        Me.Btn_RtuFc05Off.UseVisualStyleBackColor = True
        '
        'NumericUpDown4
        '
        Me.NumericUpDown4.Location = New System.Drawing.Point(24, 344)
        Me.NumericUpDown4.Maximum = New Decimal(New Integer() {48, 0, 0, 0})
        Me.NumericUpDown4.Minimum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NumericUpDown4.Name = "NumericUpDown4"
        Me.NumericUpDown4.Size = New System.Drawing.Size(87, 22)
        Me.NumericUpDown4.TabIndex = 100
        Me.NumericUpDown4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown4.Value = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NumericUpDown4.Visible = False
        '
        'NmrUD_RtuFc05Address
        '
        Me.NmrUD_RtuFc05Address.Location = New System.Drawing.Point(314, 51)
        Me.NmrUD_RtuFc05Address.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NmrUD_RtuFc05Address.Name = "NmrUD_RtuFc05Address"
        Me.NmrUD_RtuFc05Address.Size = New System.Drawing.Size(98, 22)
        Me.NmrUD_RtuFc05Address.TabIndex = 99
        Me.NmrUD_RtuFc05Address.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NmrUD_RtuFc05Station
        '
        Me.NmrUD_RtuFc05Station.Location = New System.Drawing.Point(117, 52)
        Me.NmrUD_RtuFc05Station.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NmrUD_RtuFc05Station.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_RtuFc05Station.Name = "NmrUD_RtuFc05Station"
        Me.NmrUD_RtuFc05Station.Size = New System.Drawing.Size(98, 22)
        Me.NmrUD_RtuFc05Station.TabIndex = 98
        Me.NmrUD_RtuFc05Station.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_RtuFc05Station.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'txtResult_RtuFc05
        '
        Me.txtResult_RtuFc05.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtResult_RtuFc05.Location = New System.Drawing.Point(557, 484)
        Me.txtResult_RtuFc05.Multiline = True
        Me.txtResult_RtuFc05.Name = "txtResult_RtuFc05"
        Me.txtResult_RtuFc05.ReadOnly = True
        Me.txtResult_RtuFc05.Size = New System.Drawing.Size(399, 76)
        Me.txtResult_RtuFc05.TabIndex = 95
        Me.txtResult_RtuFc05.Visible = False
        '
        'txtReceiMsg_RtuFc05
        '
        Me.txtReceiMsg_RtuFc05.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtReceiMsg_RtuFc05.Location = New System.Drawing.Point(53, 519)
        Me.txtReceiMsg_RtuFc05.Name = "txtReceiMsg_RtuFc05"
        Me.txtReceiMsg_RtuFc05.ReadOnly = True
        Me.txtReceiMsg_RtuFc05.Size = New System.Drawing.Size(399, 27)
        Me.txtReceiMsg_RtuFc05.TabIndex = 94
        '
        'txtSendMsg_RtuFc05
        '
        Me.txtSendMsg_RtuFc05.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSendMsg_RtuFc05.Location = New System.Drawing.Point(53, 490)
        Me.txtSendMsg_RtuFc05.Name = "txtSendMsg_RtuFc05"
        Me.txtSendMsg_RtuFc05.ReadOnly = True
        Me.txtSendMsg_RtuFc05.Size = New System.Drawing.Size(399, 27)
        Me.txtSendMsg_RtuFc05.TabIndex = 93
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox9.Location = New System.Drawing.Point(24, 182)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(131, 20)
        Me.CheckBox9.TabIndex = 92
        Me.CheckBox9.Text = "連續讀取=覆蓋"
        Me.CheckBox9.UseVisualStyleBackColor = False
        Me.CheckBox9.Visible = False
        '
        'Btn_RtuFc05On
        '
        Me.Btn_RtuFc05On.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Btn_RtuFc05On.Location = New System.Drawing.Point(518, 52)
        Me.Btn_RtuFc05On.Name = "Btn_RtuFc05On"
        Me.Btn_RtuFc05On.Size = New System.Drawing.Size(111, 34)
        Me.Btn_RtuFc05On.TabIndex = 91
        Me.Btn_RtuFc05On.Text = "ON"
        Me.Btn_RtuFc05On.UseVisualStyleBackColor = True
        '
        'Label146
        '
        Me.Label146.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label146.Location = New System.Drawing.Point(966, 519)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(144, 26)
        Me.Label146.TabIndex = 90
        Me.Label146.Text = "目前次數"
        Me.Label146.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label146.Visible = False
        '
        'Label147
        '
        Me.Label147.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label147.Location = New System.Drawing.Point(21, 252)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(90, 25)
        Me.Label147.TabIndex = 88
        Me.Label147.Text = "紀錄次數"
        Me.Label147.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label147.Visible = False
        '
        'TextBox16
        '
        Me.TextBox16.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox16.Location = New System.Drawing.Point(24, 280)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(90, 27)
        Me.TextBox16.TabIndex = 87
        Me.TextBox16.Text = "30"
        Me.TextBox16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox16.Visible = False
        '
        'Label151
        '
        Me.Label151.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label151.Location = New System.Drawing.Point(519, 23)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(224, 25)
        Me.Label151.TabIndex = 83
        Me.Label151.Text = "ON  /  OFF"
        Me.Label151.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label152
        '
        Me.Label152.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label152.Location = New System.Drawing.Point(319, 23)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(90, 25)
        Me.Label152.TabIndex = 82
        Me.Label152.Text = "寫入位址"
        Me.Label152.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label153
        '
        Me.Label153.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label153.Location = New System.Drawing.Point(222, 23)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(90, 25)
        Me.Label153.TabIndex = 81
        Me.Label153.Text = "功能"
        Me.Label153.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label154
        '
        Me.Label154.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label154.Location = New System.Drawing.Point(117, 23)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(98, 25)
        Me.Label154.TabIndex = 80
        Me.Label154.Text = "站號"
        Me.Label154.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Txt_RtuFc05Function
        '
        Me.Txt_RtuFc05Function.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_RtuFc05Function.Location = New System.Drawing.Point(222, 52)
        Me.Txt_RtuFc05Function.Name = "Txt_RtuFc05Function"
        Me.Txt_RtuFc05Function.ReadOnly = True
        Me.Txt_RtuFc05Function.Size = New System.Drawing.Size(90, 27)
        Me.Txt_RtuFc05Function.TabIndex = 75
        Me.Txt_RtuFc05Function.Text = "05"
        Me.Txt_RtuFc05Function.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Btn_RtuFc05ClearDgv
        '
        Me.Btn_RtuFc05ClearDgv.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Btn_RtuFc05ClearDgv.Location = New System.Drawing.Point(1011, 436)
        Me.Btn_RtuFc05ClearDgv.Name = "Btn_RtuFc05ClearDgv"
        Me.Btn_RtuFc05ClearDgv.Size = New System.Drawing.Size(99, 47)
        Me.Btn_RtuFc05ClearDgv.TabIndex = 71
        Me.Btn_RtuFc05ClearDgv.Text = "Clear Grid"
        Me.Btn_RtuFc05ClearDgv.UseVisualStyleBackColor = True
        Me.Btn_RtuFc05ClearDgv.Visible = False
        '
        'Btn_RtuFc05
        '
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Btn_RtuFc05.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle17
        Me.Btn_RtuFc05.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Arial", 9.75!)
        DataGridViewCellStyle18.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Btn_RtuFc05.DefaultCellStyle = DataGridViewCellStyle18
        Me.Btn_RtuFc05.Location = New System.Drawing.Point(120, 100)
        Me.Btn_RtuFc05.Name = "Btn_RtuFc05"
        Me.Btn_RtuFc05.RowTemplate.Height = 24
        Me.Btn_RtuFc05.Size = New System.Drawing.Size(990, 330)
        Me.Btn_RtuFc05.TabIndex = 70
        Me.Btn_RtuFc05.Visible = False
        '
        'TabPageRTU06
        '
        Me.TabPageRTU06.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabPageRTU06.Controls.Add(Me.GpBox_RtuFc06)
        Me.TabPageRTU06.Location = New System.Drawing.Point(4, 25)
        Me.TabPageRTU06.Name = "TabPageRTU06"
        Me.TabPageRTU06.Size = New System.Drawing.Size(1152, 581)
        Me.TabPageRTU06.TabIndex = 5
        Me.TabPageRTU06.Text = "06 Write Holding Register      "
        '
        'GpBox_RtuFc06
        '
        Me.GpBox_RtuFc06.BackColor = System.Drawing.Color.Silver
        Me.GpBox_RtuFc06.Controls.Add(Me.CheckBox12)
        Me.GpBox_RtuFc06.Controls.Add(Me.NmrUD_RtuFc06SetValue)
        Me.GpBox_RtuFc06.Controls.Add(Me.NmrUD_RtuFc06Address)
        Me.GpBox_RtuFc06.Controls.Add(Me.NmrUD_RtuFc06Station)
        Me.GpBox_RtuFc06.Controls.Add(Me.txtResult_RtuFc06)
        Me.GpBox_RtuFc06.Controls.Add(Me.txtReceiMsg_RtuFc06)
        Me.GpBox_RtuFc06.Controls.Add(Me.txtSendMsg_RtuFc06)
        Me.GpBox_RtuFc06.Controls.Add(Me.CheckBox11)
        Me.GpBox_RtuFc06.Controls.Add(Me.Btn_RtuFc06Write)
        Me.GpBox_RtuFc06.Controls.Add(Me.Label155)
        Me.GpBox_RtuFc06.Controls.Add(Me.Label156)
        Me.GpBox_RtuFc06.Controls.Add(Me.TextBox21)
        Me.GpBox_RtuFc06.Controls.Add(Me.Label160)
        Me.GpBox_RtuFc06.Controls.Add(Me.Label161)
        Me.GpBox_RtuFc06.Controls.Add(Me.Label162)
        Me.GpBox_RtuFc06.Controls.Add(Me.Label163)
        Me.GpBox_RtuFc06.Controls.Add(Me.Txt_RtuFc06Function)
        Me.GpBox_RtuFc06.Controls.Add(Me.Btn_RtuFc06ClearDgv)
        Me.GpBox_RtuFc06.Controls.Add(Me.Btn_RtuFc06)
        Me.GpBox_RtuFc06.Location = New System.Drawing.Point(15, 15)
        Me.GpBox_RtuFc06.Name = "GpBox_RtuFc06"
        Me.GpBox_RtuFc06.Size = New System.Drawing.Size(1125, 550)
        Me.GpBox_RtuFc06.TabIndex = 75
        Me.GpBox_RtuFc06.TabStop = False
        Me.GpBox_RtuFc06.Text = "06 Write Input Register.."
        '
        'CheckBox12
        '
        Me.CheckBox12.AutoSize = True
        Me.CheckBox12.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox12.Location = New System.Drawing.Point(15, 197)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(131, 20)
        Me.CheckBox12.TabIndex = 8
        Me.CheckBox12.Text = "連續讀取=紀錄"
        Me.CheckBox12.UseVisualStyleBackColor = False
        Me.CheckBox12.Visible = False
        '
        'NmrUD_RtuFc06SetValue
        '
        Me.NmrUD_RtuFc06SetValue.Location = New System.Drawing.Point(418, 54)
        Me.NmrUD_RtuFc06SetValue.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NmrUD_RtuFc06SetValue.Minimum = New Decimal(New Integer() {32768, 0, 0, -2147483648})
        Me.NmrUD_RtuFc06SetValue.Name = "NmrUD_RtuFc06SetValue"
        Me.NmrUD_RtuFc06SetValue.Size = New System.Drawing.Size(98, 22)
        Me.NmrUD_RtuFc06SetValue.TabIndex = 100
        Me.NmrUD_RtuFc06SetValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_RtuFc06SetValue.Value = New Decimal(New Integer() {16, 0, 0, 0})
        '
        'NmrUD_RtuFc06Address
        '
        Me.NmrUD_RtuFc06Address.Location = New System.Drawing.Point(314, 54)
        Me.NmrUD_RtuFc06Address.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NmrUD_RtuFc06Address.Name = "NmrUD_RtuFc06Address"
        Me.NmrUD_RtuFc06Address.Size = New System.Drawing.Size(98, 22)
        Me.NmrUD_RtuFc06Address.TabIndex = 99
        Me.NmrUD_RtuFc06Address.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NmrUD_RtuFc06Station
        '
        Me.NmrUD_RtuFc06Station.Location = New System.Drawing.Point(117, 55)
        Me.NmrUD_RtuFc06Station.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NmrUD_RtuFc06Station.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_RtuFc06Station.Name = "NmrUD_RtuFc06Station"
        Me.NmrUD_RtuFc06Station.Size = New System.Drawing.Size(98, 22)
        Me.NmrUD_RtuFc06Station.TabIndex = 98
        Me.NmrUD_RtuFc06Station.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_RtuFc06Station.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'txtResult_RtuFc06
        '
        Me.txtResult_RtuFc06.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtResult_RtuFc06.Location = New System.Drawing.Point(449, 484)
        Me.txtResult_RtuFc06.Multiline = True
        Me.txtResult_RtuFc06.Name = "txtResult_RtuFc06"
        Me.txtResult_RtuFc06.ReadOnly = True
        Me.txtResult_RtuFc06.Size = New System.Drawing.Size(466, 47)
        Me.txtResult_RtuFc06.TabIndex = 95
        Me.txtResult_RtuFc06.Visible = False
        '
        'txtReceiMsg_RtuFc06
        '
        Me.txtReceiMsg_RtuFc06.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtReceiMsg_RtuFc06.Location = New System.Drawing.Point(44, 504)
        Me.txtReceiMsg_RtuFc06.Name = "txtReceiMsg_RtuFc06"
        Me.txtReceiMsg_RtuFc06.ReadOnly = True
        Me.txtReceiMsg_RtuFc06.Size = New System.Drawing.Size(399, 27)
        Me.txtReceiMsg_RtuFc06.TabIndex = 94
        '
        'txtSendMsg_RtuFc06
        '
        Me.txtSendMsg_RtuFc06.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSendMsg_RtuFc06.Location = New System.Drawing.Point(44, 471)
        Me.txtSendMsg_RtuFc06.Name = "txtSendMsg_RtuFc06"
        Me.txtSendMsg_RtuFc06.ReadOnly = True
        Me.txtSendMsg_RtuFc06.Size = New System.Drawing.Size(399, 27)
        Me.txtSendMsg_RtuFc06.TabIndex = 93
        '
        'CheckBox11
        '
        Me.CheckBox11.AutoSize = True
        Me.CheckBox11.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox11.Location = New System.Drawing.Point(15, 232)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(131, 20)
        Me.CheckBox11.TabIndex = 92
        Me.CheckBox11.Text = "連續讀取=覆蓋"
        Me.CheckBox11.UseVisualStyleBackColor = False
        Me.CheckBox11.Visible = False
        '
        'Btn_RtuFc06Write
        '
        Me.Btn_RtuFc06Write.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Btn_RtuFc06Write.Location = New System.Drawing.Point(555, 26)
        Me.Btn_RtuFc06Write.Name = "Btn_RtuFc06Write"
        Me.Btn_RtuFc06Write.Size = New System.Drawing.Size(121, 58)
        Me.Btn_RtuFc06Write.TabIndex = 91
        Me.Btn_RtuFc06Write.Text = "寫入"
        Me.Btn_RtuFc06Write.UseVisualStyleBackColor = True
        '
        'Label155
        '
        Me.Label155.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label155.Location = New System.Drawing.Point(936, 504)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(144, 26)
        Me.Label155.TabIndex = 90
        Me.Label155.Text = "目前次數"
        Me.Label155.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label155.Visible = False
        '
        'Label156
        '
        Me.Label156.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label156.Location = New System.Drawing.Point(24, 287)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(90, 25)
        Me.Label156.TabIndex = 88
        Me.Label156.Text = "紀錄次數"
        Me.Label156.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label156.Visible = False
        '
        'TextBox21
        '
        Me.TextBox21.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox21.Location = New System.Drawing.Point(24, 315)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(90, 27)
        Me.TextBox21.TabIndex = 87
        Me.TextBox21.Text = "30"
        Me.TextBox21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox21.Visible = False
        '
        'Label160
        '
        Me.Label160.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label160.Location = New System.Drawing.Point(419, 26)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(95, 25)
        Me.Label160.TabIndex = 83
        Me.Label160.Text = "寫入 數值"
        Me.Label160.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label161
        '
        Me.Label161.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label161.Location = New System.Drawing.Point(319, 26)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(90, 25)
        Me.Label161.TabIndex = 82
        Me.Label161.Text = "寫入位址"
        Me.Label161.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label162
        '
        Me.Label162.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label162.Location = New System.Drawing.Point(222, 26)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(90, 25)
        Me.Label162.TabIndex = 81
        Me.Label162.Text = "功能"
        Me.Label162.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label163
        '
        Me.Label163.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label163.Location = New System.Drawing.Point(117, 26)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(98, 25)
        Me.Label163.TabIndex = 80
        Me.Label163.Text = "站號"
        Me.Label163.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Txt_RtuFc06Function
        '
        Me.Txt_RtuFc06Function.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_RtuFc06Function.Location = New System.Drawing.Point(222, 55)
        Me.Txt_RtuFc06Function.Name = "Txt_RtuFc06Function"
        Me.Txt_RtuFc06Function.ReadOnly = True
        Me.Txt_RtuFc06Function.Size = New System.Drawing.Size(90, 27)
        Me.Txt_RtuFc06Function.TabIndex = 75
        Me.Txt_RtuFc06Function.Text = "06"
        Me.Txt_RtuFc06Function.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Btn_RtuFc06ClearDgv
        '
        Me.Btn_RtuFc06ClearDgv.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Btn_RtuFc06ClearDgv.Location = New System.Drawing.Point(1011, 436)
        Me.Btn_RtuFc06ClearDgv.Name = "Btn_RtuFc06ClearDgv"
        Me.Btn_RtuFc06ClearDgv.Size = New System.Drawing.Size(99, 47)
        Me.Btn_RtuFc06ClearDgv.TabIndex = 71
        Me.Btn_RtuFc06ClearDgv.Text = "Clear Grid"
        Me.Btn_RtuFc06ClearDgv.UseVisualStyleBackColor = True
        Me.Btn_RtuFc06ClearDgv.Visible = False
        '
        'Btn_RtuFc06
        '
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Btn_RtuFc06.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle19
        Me.Btn_RtuFc06.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle20.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Arial", 9.75!)
        DataGridViewCellStyle20.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Btn_RtuFc06.DefaultCellStyle = DataGridViewCellStyle20
        Me.Btn_RtuFc06.Location = New System.Drawing.Point(120, 100)
        Me.Btn_RtuFc06.Name = "Btn_RtuFc06"
        Me.Btn_RtuFc06.RowTemplate.Height = 24
        Me.Btn_RtuFc06.Size = New System.Drawing.Size(990, 330)
        Me.Btn_RtuFc06.TabIndex = 70
        Me.Btn_RtuFc06.Visible = False
        '
        'TabPageRTU033
        '
        Me.TabPageRTU033.Controls.Add(Me.GroupBox_ModbusRTU_Grid)
        Me.TabPageRTU033.Location = New System.Drawing.Point(4, 25)
        Me.TabPageRTU033.Name = "TabPageRTU033"
        Me.TabPageRTU033.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageRTU033.Size = New System.Drawing.Size(1152, 581)
        Me.TabPageRTU033.TabIndex = 0
        Me.TabPageRTU033.Text = "        "
        Me.TabPageRTU033.UseVisualStyleBackColor = True
        '
        'GroupBox_ModbusRTU_Grid
        '
        Me.GroupBox_ModbusRTU_Grid.BackColor = System.Drawing.Color.Silver
        Me.GroupBox_ModbusRTU_Grid.Controls.Add(Me.CheckBox_ModbusRTU_Active)
        Me.GroupBox_ModbusRTU_Grid.Controls.Add(Me.Btn_RtuFc033Read)
        Me.GroupBox_ModbusRTU_Grid.Controls.Add(Me.Label_ModbusToExcel_Record_times_Currently)
        Me.GroupBox_ModbusRTU_Grid.Controls.Add(Me.Label68)
        Me.GroupBox_ModbusRTU_Grid.Controls.Add(Me.TextBox_ModbusToExcel_Record_times)
        Me.GroupBox_ModbusRTU_Grid.Controls.Add(Me.Lbl_RtuFc033ReceiveByte)
        Me.GroupBox_ModbusRTU_Grid.Controls.Add(Me.Label_Receive_Byte_Modbus_02)
        Me.GroupBox_ModbusRTU_Grid.Controls.Add(Me.Label_Receive_Byte_Modbus_01)
        Me.GroupBox_ModbusRTU_Grid.Controls.Add(Me.Lbl_RtuFc033Qty)
        Me.GroupBox_ModbusRTU_Grid.Controls.Add(Me.Lbl_RtuFc033Address)
        Me.GroupBox_ModbusRTU_Grid.Controls.Add(Me.Lbl_RtuFc033Function)
        Me.GroupBox_ModbusRTU_Grid.Controls.Add(Me.Lbl_RtuFc033Station)
        Me.GroupBox_ModbusRTU_Grid.Controls.Add(Me.Txt_RtuFc033Function)
        Me.GroupBox_ModbusRTU_Grid.Controls.Add(Me.Txt_RtuFc033Qty)
        Me.GroupBox_ModbusRTU_Grid.Controls.Add(Me.Txt_RtuFc033Address)
        Me.GroupBox_ModbusRTU_Grid.Controls.Add(Me.Txt_RtuFc033Station)
        Me.GroupBox_ModbusRTU_Grid.Controls.Add(Me.Btn_RtuFc033ClearDgv)
        Me.GroupBox_ModbusRTU_Grid.Controls.Add(Me.Dgv_RtuFc033)
        Me.GroupBox_ModbusRTU_Grid.Controls.Add(Me.CheckBox_ModbusRTU_Log)
        Me.GroupBox_ModbusRTU_Grid.Location = New System.Drawing.Point(15, 20)
        Me.GroupBox_ModbusRTU_Grid.Name = "GroupBox_ModbusRTU_Grid"
        Me.GroupBox_ModbusRTU_Grid.Size = New System.Drawing.Size(1125, 550)
        Me.GroupBox_ModbusRTU_Grid.TabIndex = 70
        Me.GroupBox_ModbusRTU_Grid.TabStop = False
        Me.GroupBox_ModbusRTU_Grid.Text = "03 Read Holding Registers"
        Me.GroupBox_ModbusRTU_Grid.Visible = False
        '
        'CheckBox_ModbusRTU_Active
        '
        Me.CheckBox_ModbusRTU_Active.AutoSize = True
        Me.CheckBox_ModbusRTU_Active.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox_ModbusRTU_Active.Location = New System.Drawing.Point(21, 154)
        Me.CheckBox_ModbusRTU_Active.Name = "CheckBox_ModbusRTU_Active"
        Me.CheckBox_ModbusRTU_Active.Size = New System.Drawing.Size(131, 20)
        Me.CheckBox_ModbusRTU_Active.TabIndex = 92
        Me.CheckBox_ModbusRTU_Active.Text = "連續讀取=覆蓋"
        Me.CheckBox_ModbusRTU_Active.UseVisualStyleBackColor = False
        '
        'Btn_RtuFc033Read
        '
        Me.Btn_RtuFc033Read.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Btn_RtuFc033Read.Location = New System.Drawing.Point(507, 29)
        Me.Btn_RtuFc033Read.Name = "Btn_RtuFc033Read"
        Me.Btn_RtuFc033Read.Size = New System.Drawing.Size(121, 30)
        Me.Btn_RtuFc033Read.TabIndex = 91
        Me.Btn_RtuFc033Read.Text = "單次讀取"
        Me.Btn_RtuFc033Read.UseVisualStyleBackColor = True
        '
        'Label_ModbusToExcel_Record_times_Currently
        '
        Me.Label_ModbusToExcel_Record_times_Currently.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_ModbusToExcel_Record_times_Currently.Location = New System.Drawing.Point(17, 457)
        Me.Label_ModbusToExcel_Record_times_Currently.Name = "Label_ModbusToExcel_Record_times_Currently"
        Me.Label_ModbusToExcel_Record_times_Currently.Size = New System.Drawing.Size(144, 26)
        Me.Label_ModbusToExcel_Record_times_Currently.TabIndex = 90
        Me.Label_ModbusToExcel_Record_times_Currently.Text = "目前次數"
        Me.Label_ModbusToExcel_Record_times_Currently.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label68
        '
        Me.Label68.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label68.Location = New System.Drawing.Point(24, 243)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(90, 25)
        Me.Label68.TabIndex = 88
        Me.Label68.Text = "紀錄次數"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox_ModbusToExcel_Record_times
        '
        Me.TextBox_ModbusToExcel_Record_times.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_ModbusToExcel_Record_times.Location = New System.Drawing.Point(27, 271)
        Me.TextBox_ModbusToExcel_Record_times.Name = "TextBox_ModbusToExcel_Record_times"
        Me.TextBox_ModbusToExcel_Record_times.Size = New System.Drawing.Size(90, 27)
        Me.TextBox_ModbusToExcel_Record_times.TabIndex = 87
        Me.TextBox_ModbusToExcel_Record_times.Text = "30"
        Me.TextBox_ModbusToExcel_Record_times.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_RtuFc033ReceiveByte
        '
        Me.Lbl_RtuFc033ReceiveByte.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_RtuFc033ReceiveByte.Font = New System.Drawing.Font("Inconsolata", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_RtuFc033ReceiveByte.Location = New System.Drawing.Point(212, 474)
        Me.Lbl_RtuFc033ReceiveByte.Name = "Lbl_RtuFc033ReceiveByte"
        Me.Lbl_RtuFc033ReceiveByte.Size = New System.Drawing.Size(723, 51)
        Me.Lbl_RtuFc033ReceiveByte.TabIndex = 86
        Me.Lbl_RtuFc033ReceiveByte.Visible = False
        '
        'Label_Receive_Byte_Modbus_02
        '
        Me.Label_Receive_Byte_Modbus_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_Receive_Byte_Modbus_02.Location = New System.Drawing.Point(1008, 474)
        Me.Label_Receive_Byte_Modbus_02.Name = "Label_Receive_Byte_Modbus_02"
        Me.Label_Receive_Byte_Modbus_02.Size = New System.Drawing.Size(51, 26)
        Me.Label_Receive_Byte_Modbus_02.TabIndex = 85
        Me.Label_Receive_Byte_Modbus_02.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label_Receive_Byte_Modbus_02.Visible = False
        '
        'Label_Receive_Byte_Modbus_01
        '
        Me.Label_Receive_Byte_Modbus_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_Receive_Byte_Modbus_01.Location = New System.Drawing.Point(941, 474)
        Me.Label_Receive_Byte_Modbus_01.Name = "Label_Receive_Byte_Modbus_01"
        Me.Label_Receive_Byte_Modbus_01.Size = New System.Drawing.Size(51, 26)
        Me.Label_Receive_Byte_Modbus_01.TabIndex = 84
        Me.Label_Receive_Byte_Modbus_01.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label_Receive_Byte_Modbus_01.Visible = False
        '
        'Lbl_RtuFc033Qty
        '
        Me.Lbl_RtuFc033Qty.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_RtuFc033Qty.Location = New System.Drawing.Point(411, 32)
        Me.Lbl_RtuFc033Qty.Name = "Lbl_RtuFc033Qty"
        Me.Lbl_RtuFc033Qty.Size = New System.Drawing.Size(90, 25)
        Me.Lbl_RtuFc033Qty.TabIndex = 83
        Me.Lbl_RtuFc033Qty.Text = "接收數量"
        Me.Lbl_RtuFc033Qty.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_RtuFc033Address
        '
        Me.Lbl_RtuFc033Address.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_RtuFc033Address.Location = New System.Drawing.Point(312, 32)
        Me.Lbl_RtuFc033Address.Name = "Lbl_RtuFc033Address"
        Me.Lbl_RtuFc033Address.Size = New System.Drawing.Size(90, 25)
        Me.Lbl_RtuFc033Address.TabIndex = 82
        Me.Lbl_RtuFc033Address.Text = "起始位置"
        Me.Lbl_RtuFc033Address.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_RtuFc033Function
        '
        Me.Lbl_RtuFc033Function.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_RtuFc033Function.Location = New System.Drawing.Point(216, 32)
        Me.Lbl_RtuFc033Function.Name = "Lbl_RtuFc033Function"
        Me.Lbl_RtuFc033Function.Size = New System.Drawing.Size(90, 25)
        Me.Lbl_RtuFc033Function.TabIndex = 81
        Me.Lbl_RtuFc033Function.Text = "功能"
        Me.Lbl_RtuFc033Function.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_RtuFc033Station
        '
        Me.Lbl_RtuFc033Station.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_RtuFc033Station.Location = New System.Drawing.Point(120, 32)
        Me.Lbl_RtuFc033Station.Name = "Lbl_RtuFc033Station"
        Me.Lbl_RtuFc033Station.Size = New System.Drawing.Size(90, 25)
        Me.Lbl_RtuFc033Station.TabIndex = 80
        Me.Lbl_RtuFc033Station.Text = "站號"
        Me.Lbl_RtuFc033Station.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Txt_RtuFc033Function
        '
        Me.Txt_RtuFc033Function.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_RtuFc033Function.Location = New System.Drawing.Point(216, 61)
        Me.Txt_RtuFc033Function.Name = "Txt_RtuFc033Function"
        Me.Txt_RtuFc033Function.ReadOnly = True
        Me.Txt_RtuFc033Function.Size = New System.Drawing.Size(90, 27)
        Me.Txt_RtuFc033Function.TabIndex = 75
        Me.Txt_RtuFc033Function.Text = "03"
        Me.Txt_RtuFc033Function.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_RtuFc033Qty
        '
        Me.Txt_RtuFc033Qty.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_RtuFc033Qty.Location = New System.Drawing.Point(411, 61)
        Me.Txt_RtuFc033Qty.Name = "Txt_RtuFc033Qty"
        Me.Txt_RtuFc033Qty.Size = New System.Drawing.Size(90, 27)

    End Sub

End Class
