Partial Class Form_21_PanasonicPlc
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim DataGridViewCellStyle161 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle162 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle163 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle164 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle165 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle166 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Lbl_MdRtuFc04Address.Location = New System.Drawing.Point(350, 30)
        Lbl_MdRtuFc04Address.Name = "Lbl_MdRtuFc04Address"
        Lbl_MdRtuFc04Address.Size = New System.Drawing.Size(40, 16)
        Lbl_MdRtuFc04Address.TabIndex = 82
        Lbl_MdRtuFc04Address.Text = "位址"
        Lbl_MdRtuFc04Address.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' 
        ' Lbl_MdRtuFc04Function
        ' 
        Lbl_MdRtuFc04Function.AutoSize = True
        Lbl_MdRtuFc04Function.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Lbl_MdRtuFc04Function.Location = New System.Drawing.Point(250, 30)
        Lbl_MdRtuFc04Function.Name = "Lbl_MdRtuFc04Function"
        Lbl_MdRtuFc04Function.Size = New System.Drawing.Size(40, 16)
        Lbl_MdRtuFc04Function.TabIndex = 81
        Lbl_MdRtuFc04Function.Text = "功能"
        Lbl_MdRtuFc04Function.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' 
        ' Lbl_MdRtuFc04Station
        ' 
        Lbl_MdRtuFc04Station.AutoSize = True
        Lbl_MdRtuFc04Station.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Lbl_MdRtuFc04Station.Location = New System.Drawing.Point(150, 30)
        Lbl_MdRtuFc04Station.Name = "Lbl_MdRtuFc04Station"
        Lbl_MdRtuFc04Station.Size = New System.Drawing.Size(40, 16)
        Lbl_MdRtuFc04Station.TabIndex = 80
        Lbl_MdRtuFc04Station.Text = "站號"
        Lbl_MdRtuFc04Station.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' 
        ' Txt_MdRtuFc04Function
        ' 
        Txt_MdRtuFc04Function.Font = New System.Drawing.Font("新細明體", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(136))
        Txt_MdRtuFc04Function.Location = New System.Drawing.Point(250, 50)
        Txt_MdRtuFc04Function.Name = "Txt_MdRtuFc04Function"
        Txt_MdRtuFc04Function.ReadOnly = True
        Txt_MdRtuFc04Function.Size = New System.Drawing.Size(80, 27)
        Txt_MdRtuFc04Function.TabIndex = 75
        Txt_MdRtuFc04Function.Text = "04"
        Txt_MdRtuFc04Function.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' Btn_MdRtuFc04ClearDgv
        ' 
        Btn_MdRtuFc04ClearDgv.Font = New System.Drawing.Font("新細明體", 12F)
        Btn_MdRtuFc04ClearDgv.Location = New System.Drawing.Point(1000, 440)
        Btn_MdRtuFc04ClearDgv.Name = "Btn_MdRtuFc04ClearDgv"
        Btn_MdRtuFc04ClearDgv.Size = New System.Drawing.Size(114, 30)
        Btn_MdRtuFc04ClearDgv.TabIndex = 71
        Btn_MdRtuFc04ClearDgv.Text = "清除表格紀錄"
        Btn_MdRtuFc04ClearDgv.UseVisualStyleBackColor = True
        ' 
        ' Dgv_MdRtuFc04
        ' 
        DataGridViewCellStyle161.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Dgv_MdRtuFc04.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle161
        Dgv_MdRtuFc04.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle162.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle162.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle162.Font = New System.Drawing.Font("新細明體", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(136))
        DataGridViewCellStyle162.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle162.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle162.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle162.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Dgv_MdRtuFc04.DefaultCellStyle = DataGridViewCellStyle162
        Dgv_MdRtuFc04.Location = New System.Drawing.Point(120, 100)
        Dgv_MdRtuFc04.Name = "Dgv_MdRtuFc04"
        Dgv_MdRtuFc04.RowTemplate.Height = 24
        Dgv_MdRtuFc04.Size = New System.Drawing.Size(990, 330)
        Dgv_MdRtuFc04.TabIndex = 70
        ' 
        ' CkBox_MdRtuFc04Log
        ' 
        CkBox_MdRtuFc04Log.AutoSize = True
        CkBox_MdRtuFc04Log.BackColor = System.Drawing.Color.Silver
        CkBox_MdRtuFc04Log.Location = New System.Drawing.Point(15, 175)
        CkBox_MdRtuFc04Log.Name = "CkBox_MdRtuFc04Log"
        CkBox_MdRtuFc04Log.Size = New System.Drawing.Size(95, 20)
        CkBox_MdRtuFc04Log.TabIndex = 8
        CkBox_MdRtuFc04Log.Text = "連續 紀錄"
        CkBox_MdRtuFc04Log.UseVisualStyleBackColor = False
        ' 
        ' TabPage_FPReadTC_SV
        ' 
        TabPage_FPReadTC_SV.BackColor = System.Drawing.SystemColors.Control
        TabPage_FPReadTC_SV.Controls.Add(GroupBox_ModbusRTU_Grid)
        TabPage_FPReadTC_SV.Location = New System.Drawing.Point(4, 26)
        TabPage_FPReadTC_SV.Name = "TabPage_FPReadTC_SV"
        TabPage_FPReadTC_SV.Padding = New System.Windows.Forms.Padding(3)
        TabPage_FPReadTC_SV.Size = New System.Drawing.Size(1152, 580)
        TabPage_FPReadTC_SV.TabIndex = 0
        TabPage_FPReadTC_SV.Text = "Read   T/C  SV   "
        ' 
        ' GroupBox_ModbusRTU_Grid
        ' 
        GroupBox_ModbusRTU_Grid.BackColor = System.Drawing.SystemColors.Control
        GroupBox_ModbusRTU_Grid.Controls.Add(NmrUD_FxD_qty)
        GroupBox_ModbusRTU_Grid.Controls.Add(NmrUD_FxD_Address)
        GroupBox_ModbusRTU_Grid.Controls.Add(GroupBox_send_hex_word_hex)
        GroupBox_ModbusRTU_Grid.Controls.Add(CheckBox_ModbusRTU_Active)
        GroupBox_ModbusRTU_Grid.Controls.Add(Btn_RtuFc033Read)
        GroupBox_ModbusRTU_Grid.Controls.Add(Label_ModbusToExcel_Record_times_Currently)
        GroupBox_ModbusRTU_Grid.Controls.Add(Label68)
        GroupBox_ModbusRTU_Grid.Controls.Add(TextBox_ModbusToExcel_Record_times)
        GroupBox_ModbusRTU_Grid.Controls.Add(Lbl_RtuFc033ReceiveByte)
        GroupBox_ModbusRTU_Grid.Controls.Add(Label_Receive_Byte_Modbus_02)
        GroupBox_ModbusRTU_Grid.Controls.Add(Label_Receive_Byte_Modbus_01)
        GroupBox_ModbusRTU_Grid.Controls.Add(Lbl_RtuFc033Qty)
        GroupBox_ModbusRTU_Grid.Controls.Add(Lbl_RtuFc033Address)
        GroupBox_ModbusRTU_Grid.Controls.Add(Lbl_RtuFc033Function)
        GroupBox_ModbusRTU_Grid.Controls.Add(Lbl_RtuFc033Station)
        GroupBox_ModbusRTU_Grid.Controls.Add(Txt_RtuFc033Function)
        GroupBox_ModbusRTU_Grid.Controls.Add(Txt_RtuFc033Qty)
        GroupBox_ModbusRTU_Grid.Controls.Add(Txt_Fx_D_Address)
        GroupBox_ModbusRTU_Grid.Controls.Add(Txt_RtuFc033Station)
        GroupBox_ModbusRTU_Grid.Controls.Add(Btn_RtuFc033ClearDgv)
        GroupBox_ModbusRTU_Grid.Controls.Add(Dgv_RtuFc033)
        GroupBox_ModbusRTU_Grid.Controls.Add(CheckBox_ModbusRTU_Log)
        GroupBox_ModbusRTU_Grid.Location = New System.Drawing.Point(15, 20)
        GroupBox_ModbusRTU_Grid.Name = "GroupBox_ModbusRTU_Grid"
        GroupBox_ModbusRTU_Grid.Size = New System.Drawing.Size(1125, 550)
        GroupBox_ModbusRTU_Grid.TabIndex = 70
        GroupBox_ModbusRTU_Grid.TabStop = False
        GroupBox_ModbusRTU_Grid.Text = "03 Read Holding Registers"
        GroupBox_ModbusRTU_Grid.Visible = False
        ' 
        ' NmrUD_FxD_qty
        ' 
        NmrUD_FxD_qty.Font = New System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        NmrUD_FxD_qty.Location = New System.Drawing.Point(416, 61)
        NmrUD_FxD_qty.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        NmrUD_FxD_qty.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        NmrUD_FxD_qty.Name = "NmrUD_FxD_qty"
        NmrUD_FxD_qty.Size = New System.Drawing.Size(80, 26)
        NmrUD_FxD_qty.TabIndex = 102
        NmrUD_FxD_qty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        NmrUD_FxD_qty.Value = New Decimal(New Integer() {1, 0, 0, 0})
        ' 
        ' NmrUD_FxD_Address
        ' 
        NmrUD_FxD_Address.Font = New System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        NmrUD_FxD_Address.Location = New System.Drawing.Point(317, 61)
        NmrUD_FxD_Address.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        NmrUD_FxD_Address.Name = "NmrUD_FxD_Address"
        NmrUD_FxD_Address.Size = New System.Drawing.Size(80, 26)
        NmrUD_FxD_Address.TabIndex = 101
        NmrUD_FxD_Address.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' GroupBox_send_hex_word_hex
        ' 
        GroupBox_send_hex_word_hex.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        GroupBox_send_hex_word_hex.Controls.Add(Txt_checksum)
        GroupBox_send_hex_word_hex.Controls.Add(CheckBox_continue_SendText_allmode)
        GroupBox_send_hex_word_hex.Controls.Add(TxtSend_Text_head)
        GroupBox_send_hex_word_hex.Controls.Add(TxtSend_Text_tail)
        GroupBox_send_hex_word_hex.Controls.Add(TxtSend_Text)
        GroupBox_send_hex_word_hex.Controls.Add(BtnSend_Text)
        GroupBox_send_hex_word_hex.Location = New System.Drawing.Point(395, 93)
        GroupBox_send_hex_word_hex.Name = "GroupBox_send_hex_word_hex"
        GroupBox_send_hex_word_hex.Size = New System.Drawing.Size(730, 67)
        GroupBox_send_hex_word_hex.TabIndex = 55
        GroupBox_send_hex_word_hex.TabStop = False
        GroupBox_send_hex_word_hex.Text = "傳送      HEX + 文字 + HEX"
        ' 
        ' Txt_checksum
        ' 
        Txt_checksum.Font = New System.Drawing.Font("Arial", 15.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Txt_checksum.Location = New System.Drawing.Point(415, 17)
        Txt_checksum.MaxLength = 2000
        Txt_checksum.Name = "Txt_checksum"
        Txt_checksum.Size = New System.Drawing.Size(92, 32)
        Txt_checksum.TabIndex = 81
        ' 
        ' CheckBox_continue_SendText_allmode
        ' 
        CheckBox_continue_SendText_allmode.AutoSize = True
        CheckBox_continue_SendText_allmode.BackColor = System.Drawing.SystemColors.Control
        CheckBox_continue_SendText_allmode.Location = New System.Drawing.Point(630, 17)
        CheckBox_continue_SendText_allmode.Name = "CheckBox_continue_SendText_allmode"
        CheckBox_continue_SendText_allmode.Size = New System.Drawing.Size(91, 20)
        CheckBox_continue_SendText_allmode.TabIndex = 80
        CheckBox_continue_SendText_allmode.Text = "連續傳送"
        CheckBox_continue_SendText_allmode.UseVisualStyleBackColor = False
        ' 
        ' TxtSend_Text_head
        ' 
        TxtSend_Text_head.Font = New System.Drawing.Font("Arial", 15.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        TxtSend_Text_head.Location = New System.Drawing.Point(12, 17)
        TxtSend_Text_head.Name = "TxtSend_Text_head"
        TxtSend_Text_head.Size = New System.Drawing.Size(40, 32)
        TxtSend_Text_head.TabIndex = 64
        TxtSend_Text_head.Text = "02"
        ' 
        ' TxtSend_Text_tail
        ' 
        TxtSend_Text_tail.Font = New System.Drawing.Font("Arial", 15.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        TxtSend_Text_tail.Location = New System.Drawing.Point(370, 17)
        TxtSend_Text_tail.Name = "TxtSend_Text_tail"
        TxtSend_Text_tail.Size = New System.Drawing.Size(42, 32)
        TxtSend_Text_tail.TabIndex = 63
        TxtSend_Text_tail.Text = "03"
        ' 
        ' TxtSend_Text
        ' 
        TxtSend_Text.Font = New System.Drawing.Font("Arial", 15.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        TxtSend_Text.Location = New System.Drawing.Point(58, 17)
        TxtSend_Text.MaxLength = 2000
        TxtSend_Text.Name = "TxtSend_Text"
        TxtSend_Text.Size = New System.Drawing.Size(300, 32)
        TxtSend_Text.TabIndex = 30
        TxtSend_Text.Text = "010F604"
        ' 
        ' BtnSend_Text
        ' 
        BtnSend_Text.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        BtnSend_Text.Location = New System.Drawing.Point(520, 17)
        BtnSend_Text.Name = "BtnSend_Text"
        BtnSend_Text.Size = New System.Drawing.Size(100, 30)
        BtnSend_Text.TabIndex = 29
        BtnSend_Text.Text = "傳送"
        BtnSend_Text.UseVisualStyleBackColor = True
        ' 
        ' CheckBox_ModbusRTU_Active
        ' 
        CheckBox_ModbusRTU_Active.AutoSize = True
        CheckBox_ModbusRTU_Active.BackColor = System.Drawing.SystemColors.Control
        CheckBox_ModbusRTU_Active.Location = New System.Drawing.Point(20, 154)
        CheckBox_ModbusRTU_Active.Name = "CheckBox_ModbusRTU_Active"
        CheckBox_ModbusRTU_Active.Size = New System.Drawing.Size(131, 20)
        CheckBox_ModbusRTU_Active.TabIndex = 92
        CheckBox_ModbusRTU_Active.Text = "連續讀取=覆蓋"
        CheckBox_ModbusRTU_Active.UseVisualStyleBackColor = False
        ' 
        ' Btn_RtuFc033Read
        ' 
        Btn_RtuFc033Read.Font = New System.Drawing.Font("新細明體", 12F)
        Btn_RtuFc033Read.Location = New System.Drawing.Point(507, 57)
        Btn_RtuFc033Read.Name = "Btn_RtuFc033Read"
        Btn_RtuFc033Read.Size = New System.Drawing.Size(121, 30)
        Btn_RtuFc033Read.TabIndex = 91
        Btn_RtuFc033Read.Text = "單次讀取"
        Btn_RtuFc033Read.UseVisualStyleBackColor = True
        ' 
        ' Label_ModbusToExcel_Record_times_Currently
        ' 
        Label_ModbusToExcel_Record_times_Currently.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Label_ModbusToExcel_Record_times_Currently.Location = New System.Drawing.Point(17, 457)
        Label_ModbusToExcel_Record_times_Currently.Name = "Label_ModbusToExcel_Record_times_Currently"
        Label_ModbusToExcel_Record_times_Currently.Size = New System.Drawing.Size(144, 26)
        Label_ModbusToExcel_Record_times_Currently.TabIndex = 90
        Label_ModbusToExcel_Record_times_Currently.Text = "目前次數"
        Label_ModbusToExcel_Record_times_Currently.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        ' 
        ' Label68
        ' 
        Label68.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Label68.Location = New System.Drawing.Point(24, 243)
        Label68.Name = "Label68"
        Label68.Size = New System.Drawing.Size(90, 25)
        Label68.TabIndex = 88
        Label68.Text = "紀錄次數"
        Label68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' 
        ' TextBox_ModbusToExcel_Record_times
        ' 
        TextBox_ModbusToExcel_Record_times.Font = New System.Drawing.Font("Inconsolata", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        TextBox_ModbusToExcel_Record_times.Location = New System.Drawing.Point(27, 271)
        TextBox_ModbusToExcel_Record_times.Name = "TextBox_ModbusToExcel_Record_times"
        TextBox_ModbusToExcel_Record_times.Size = New System.Drawing.Size(90, 27)
        TextBox_ModbusToExcel_Record_times.TabIndex = 87
        TextBox_ModbusToExcel_Record_times.Text = "30"
        TextBox_ModbusToExcel_Record_times.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' Lbl_RtuFc033ReceiveByte
        ' 
        Lbl_RtuFc033ReceiveByte.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Lbl_RtuFc033ReceiveByte.Font = New System.Drawing.Font("Inconsolata", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Lbl_RtuFc033ReceiveByte.Location = New System.Drawing.Point(212, 474)
        Lbl_RtuFc033ReceiveByte.Name = "Lbl_RtuFc033ReceiveByte"
        Lbl_RtuFc033ReceiveByte.Size = New System.Drawing.Size(723, 51)
        Lbl_RtuFc033ReceiveByte.TabIndex = 86
        Lbl_RtuFc033ReceiveByte.Visible = False
        ' 
        ' Label_Receive_Byte_Modbus_02
        ' 
        Label_Receive_Byte_Modbus_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Label_Receive_Byte_Modbus_02.Location = New System.Drawing.Point(1008, 474)
        Label_Receive_Byte_Modbus_02.Name = "Label_Receive_Byte_Modbus_02"
        Label_Receive_Byte_Modbus_02.Size = New System.Drawing.Size(51, 26)
        Label_Receive_Byte_Modbus_02.TabIndex = 85
        Label_Receive_Byte_Modbus_02.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label_Receive_Byte_Modbus_02.Visible = False
        ' 
        ' Label_Receive_Byte_Modbus_01
        ' 
        Label_Receive_Byte_Modbus_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Label_Receive_Byte_Modbus_01.Location = New System.Drawing.Point(941, 474)
        Label_Receive_Byte_Modbus_01.Name = "Label_Receive_Byte_Modbus_01"
        Label_Receive_Byte_Modbus_01.Size = New System.Drawing.Size(51, 26)
        Label_Receive_Byte_Modbus_01.TabIndex = 84
        Label_Receive_Byte_Modbus_01.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label_Receive_Byte_Modbus_01.Visible = False
        ' 
        ' Lbl_RtuFc033Qty
        ' 
        Lbl_RtuFc033Qty.AutoSize = True
        Lbl_RtuFc033Qty.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Lbl_RtuFc033Qty.Location = New System.Drawing.Point(411, 32)
        Lbl_RtuFc033Qty.Name = "Lbl_RtuFc033Qty"
        Lbl_RtuFc033Qty.Size = New System.Drawing.Size(72, 16)
        Lbl_RtuFc033Qty.TabIndex = 83
        Lbl_RtuFc033Qty.Text = "接收數量"
        Lbl_RtuFc033Qty.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' 
        ' Lbl_RtuFc033Address
        ' 
        Lbl_RtuFc033Address.AutoSize = True
        Lbl_RtuFc033Address.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Lbl_RtuFc033Address.Location = New System.Drawing.Point(312, 32)
        Lbl_RtuFc033Address.Name = "Lbl_RtuFc033Address"
        Lbl_RtuFc033Address.Size = New System.Drawing.Size(72, 16)
        Lbl_RtuFc033Address.TabIndex = 82
        Lbl_RtuFc033Address.Text = "起始位置"
        Lbl_RtuFc033Address.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' 
        ' Lbl_RtuFc033Function
        ' 
        Lbl_RtuFc033Function.AutoSize = True
        Lbl_RtuFc033Function.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Lbl_RtuFc033Function.Location = New System.Drawing.Point(216, 32)
        Lbl_RtuFc033Function.Name = "Lbl_RtuFc033Function"
        Lbl_RtuFc033Function.Size = New System.Drawing.Size(40, 16)
        Lbl_RtuFc033Function.TabIndex = 81
        Lbl_RtuFc033Function.Text = "功能"
        Lbl_RtuFc033Function.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' 
        ' Lbl_RtuFc033Station
        ' 
        Lbl_RtuFc033Station.AutoSize = True
        Lbl_RtuFc033Station.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Lbl_RtuFc033Station.Location = New System.Drawing.Point(120, 32)
        Lbl_RtuFc033Station.Name = "Lbl_RtuFc033Station"
        Lbl_RtuFc033Station.Size = New System.Drawing.Size(40, 16)
        Lbl_RtuFc033Station.TabIndex = 80
        Lbl_RtuFc033Station.Text = "站號"
        Lbl_RtuFc033Station.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' 
        ' Txt_RtuFc033Function
        ' 
        Txt_RtuFc033Function.Font = New System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        Txt_RtuFc033Function.Location = New System.Drawing.Point(216, 61)
        Txt_RtuFc033Function.Name = "Txt_RtuFc033Function"
        Txt_RtuFc033Function.ReadOnly = True
        Txt_RtuFc033Function.Size = New System.Drawing.Size(90, 26)
        Txt_RtuFc033Function.TabIndex = 75
        Txt_RtuFc033Function.Text = "03"
        Txt_RtuFc033Function.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' Txt_RtuFc033Qty
        ' 
        Txt_RtuFc033Qty.Font = New System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        Txt_RtuFc033Qty.Location = New System.Drawing.Point(768, 33)
        Txt_RtuFc033Qty.Name = "Txt_RtuFc033Qty"
        Txt_RtuFc033Qty.Size = New System.Drawing.Size(90, 26)
        Txt_RtuFc033Qty.TabIndex = 74
        Txt_RtuFc033Qty.Text = "0014"
        Txt_RtuFc033Qty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' Txt_Fx_D_Address
        ' 
        Txt_Fx_D_Address.Font = New System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        Txt_Fx_D_Address.Location = New System.Drawing.Point(672, 33)
        Txt_Fx_D_Address.Name = "Txt_Fx_D_Address"
        Txt_Fx_D_Address.Size = New System.Drawing.Size(90, 26)
        Txt_Fx_D_Address.TabIndex = 73
        Txt_Fx_D_Address.Text = "0000"
        Txt_Fx_D_Address.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' Txt_RtuFc033Station
        ' 
        Txt_RtuFc033Station.Font = New System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        Txt_RtuFc033Station.Location = New System.Drawing.Point(120, 61)
        Txt_RtuFc033Station.Name = "Txt_RtuFc033Station"
        Txt_RtuFc033Station.Size = New System.Drawing.Size(90, 26)
        Txt_RtuFc033Station.TabIndex = 72
        Txt_RtuFc033Station.Text = "01"
        Txt_RtuFc033Station.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' Btn_RtuFc033ClearDgv
        ' 
        Btn_RtuFc033ClearDgv.Font = New System.Drawing.Font("新細明體", 12F)
        Btn_RtuFc033ClearDgv.Location = New System.Drawing.Point(1011, 436)
        Btn_RtuFc033ClearDgv.Name = "Btn_RtuFc033ClearDgv"
        Btn_RtuFc033ClearDgv.Size = New System.Drawing.Size(99, 47)
        Btn_RtuFc033ClearDgv.TabIndex = 71
        Btn_RtuFc033ClearDgv.Text = "Clear Grid"
        Btn_RtuFc033ClearDgv.UseVisualStyleBackColor = True
        ' 
        ' Dgv_RtuFc033
        ' 
        DataGridViewCellStyle163.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Dgv_RtuFc033.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle163
        Dgv_RtuFc033.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle164.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle164.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle164.Font = New System.Drawing.Font("新細明體", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(136))
        DataGridViewCellStyle164.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle164.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle164.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle164.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Dgv_RtuFc033.DefaultCellStyle = DataGridViewCellStyle164
        Dgv_RtuFc033.Location = New System.Drawing.Point(120, 100)
        Dgv_RtuFc033.Name = "Dgv_RtuFc033"
        Dgv_RtuFc033.RowTemplate.Height = 24
        Dgv_RtuFc033.Size = New System.Drawing.Size(990, 330)
        Dgv_RtuFc033.TabIndex = 70
        ' 
        ' CheckBox_ModbusRTU_Log
        ' 
        CheckBox_ModbusRTU_Log.AutoSize = True
        CheckBox_ModbusRTU_Log.BackColor = System.Drawing.SystemColors.Control
        CheckBox_ModbusRTU_Log.Location = New System.Drawing.Point(20, 180)
        CheckBox_ModbusRTU_Log.Name = "CheckBox_ModbusRTU_Log"
        CheckBox_ModbusRTU_Log.Size = New System.Drawing.Size(131, 20)
        CheckBox_ModbusRTU_Log.TabIndex = 8
        CheckBox_ModbusRTU_Log.Text = "連續讀取=紀錄"
        CheckBox_ModbusRTU_Log.UseVisualStyleBackColor = False
        ' 
        ' TabPage_FPReadTC_EV
        ' 
        TabPage_FPReadTC_EV.Location = New System.Drawing.Point(4, 26)
        TabPage_FPReadTC_EV.Name = "TabPage_FPReadTC_EV"
        TabPage_FPReadTC_EV.Size = New System.Drawing.Size(1152, 580)
        TabPage_FPReadTC_EV.TabIndex = 10
        TabPage_FPReadTC_EV.Text = "Read   T/C  EV   "
        TabPage_FPReadTC_EV.UseVisualStyleBackColor = True
        ' 
        ' TabPage_FPReadR9000
        ' 
        TabPage_FPReadR9000.Location = New System.Drawing.Point(4, 26)
        TabPage_FPReadR9000.Name = "TabPage_FPReadR9000"
        TabPage_FPReadR9000.Size = New System.Drawing.Size(1152, 580)
        TabPage_FPReadR9000.TabIndex = 11
        TabPage_FPReadR9000.Text = "Read   R9000   "
        TabPage_FPReadR9000.UseVisualStyleBackColor = True
        ' 
        ' TabPage1
        ' 
        TabPage1.Location = New System.Drawing.Point(4, 26)
        TabPage1.Name = "TabPage1"
        TabPage1.Size = New System.Drawing.Size(1152, 580)
        TabPage1.TabIndex = 12
        TabPage1.UseVisualStyleBackColor = True
        ' 
        ' TabPage_FPReadWX
        ' 
        TabPage_FPReadWX.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        TabPage_FPReadWX.Controls.Add(GpBox_RtuFc05)
        TabPage_FPReadWX.Location = New System.Drawing.Point(4, 26)
        TabPage_FPReadWX.Name = "TabPage_FPReadWX"
        TabPage_FPReadWX.Size = New System.Drawing.Size(1152, 580)
        TabPage_FPReadWX.TabIndex = 4
        TabPage_FPReadWX.Text = "Read   WX   "
        ' 
        ' GpBox_RtuFc05
        ' 
        GpBox_RtuFc05.BackColor = System.Drawing.SystemColors.Control
        GpBox_RtuFc05.Controls.Add(Lbl_MdRtuFc05SamplingSec)
        GpBox_RtuFc05.Controls.Add(NmrUD_MdRtuFc05SamplingSec)
        GpBox_RtuFc05.Controls.Add(CkBox_MdRtuFc05Log)
        GpBox_RtuFc05.Controls.Add(Btn_MdRtuFc05Off)
        GpBox_RtuFc05.Controls.Add(NmrUD_MdRtuFc05RecordTimes)
        GpBox_RtuFc05.Controls.Add(NmrUD_MdRtuFc05Address)
        GpBox_RtuFc05.Controls.Add(NmrUD_MdRtuFc05Station)
        GpBox_RtuFc05.Controls.Add(Txt_MdRtuFc05Result)
        GpBox_RtuFc05.Controls.Add(Txt_MdRtuFc05ReceiMsg)
        GpBox_RtuFc05.Controls.Add(Txt_MdRtuFc05SendMsg)
        GpBox_RtuFc05.Controls.Add(CkBox_MdRtuFc05Active)
        GpBox_RtuFc05.Controls.Add(Btn_MdRtuFc05On)
        GpBox_RtuFc05.Controls.Add(Label146)
        GpBox_RtuFc05.Controls.Add(Lbl_MdRtuFc05RecordTimes)
        GpBox_RtuFc05.Controls.Add(Lbl_MdRtuFc05OnOff)
        GpBox_RtuFc05.Controls.Add(Lbl_MdRtuFc05Address)
        GpBox_RtuFc05.Controls.Add(Lbl_MdRtuFc05Function)
        GpBox_RtuFc05.Controls.Add(Lbl_MdRtuFc05Station)
        GpBox_RtuFc05.Controls.Add(Txt_MdRtuFc05Function)
        GpBox_RtuFc05.Controls.Add(Btn_MdRtuFc05ClearDgv)
        GpBox_RtuFc05.Controls.Add(Btn_MdRtuFc05)
        GpBox_RtuFc05.Location = New System.Drawing.Point(15, 15)
        GpBox_RtuFc05.Name = "GpBox_RtuFc05"
        GpBox_RtuFc05.Size = New System.Drawing.Size(1125, 550)
        GpBox_RtuFc05.TabIndex = 75
        GpBox_RtuFc05.TabStop = False
        GpBox_RtuFc05.Text = "05 Write Coil Status.."
        ' 
        ' Lbl_MdRtuFc05SamplingSec
        ' 
        Lbl_MdRtuFc05SamplingSec.AutoSize = True
        Lbl_MdRtuFc05SamplingSec.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Lbl_MdRtuFc05SamplingSec.Location = New System.Drawing.Point(15, 325)
        Lbl_MdRtuFc05SamplingSec.Name = "Lbl_MdRtuFc05SamplingSec"
        Lbl_MdRtuFc05SamplingSec.Size = New System.Drawing.Size(76, 16)
        Lbl_MdRtuFc05SamplingSec.TabIndex = 147
        Lbl_MdRtuFc05SamplingSec.Text = "間隔 秒數"
        Lbl_MdRtuFc05SamplingSec.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Lbl_MdRtuFc05SamplingSec.Visible = False
        ' 
        ' NmrUD_MdRtuFc05SamplingSec
        ' 
        NmrUD_MdRtuFc05SamplingSec.Location = New System.Drawing.Point(15, 350)
        NmrUD_MdRtuFc05SamplingSec.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        NmrUD_MdRtuFc05SamplingSec.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        NmrUD_MdRtuFc05SamplingSec.Name = "NmrUD_MdRtuFc05SamplingSec"
        NmrUD_MdRtuFc05SamplingSec.Size = New System.Drawing.Size(87, 27)
        NmrUD_MdRtuFc05SamplingSec.TabIndex = 102
        NmrUD_MdRtuFc05SamplingSec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        NmrUD_MdRtuFc05SamplingSec.Value = New Decimal(New Integer() {1, 0, 0, 0})
        NmrUD_MdRtuFc05SamplingSec.Visible = False
        ' 
        ' CkBox_MdRtuFc05Log
        ' 
        CkBox_MdRtuFc05Log.AutoSize = True
        CkBox_MdRtuFc05Log.BackColor = System.Drawing.Color.Silver
        CkBox_MdRtuFc05Log.Location = New System.Drawing.Point(15, 175)
        CkBox_MdRtuFc05Log.Name = "CkBox_MdRtuFc05Log"
        CkBox_MdRtuFc05Log.Size = New System.Drawing.Size(95, 20)
        CkBox_MdRtuFc05Log.TabIndex = 8
        CkBox_MdRtuFc05Log.Text = "連續 紀錄"
        CkBox_MdRtuFc05Log.UseVisualStyleBackColor = False
        CkBox_MdRtuFc05Log.Visible = False
        ' 
        ' Btn_MdRtuFc05Off
        ' 
        Btn_MdRtuFc05Off.Font = New System.Drawing.Font("新細明體", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(136))
        Btn_MdRtuFc05Off.Location = New System.Drawing.Point(550, 50)
        Btn_MdRtuFc05Off.Name = "Btn_MdRtuFc05Off"
        Btn_MdRtuFc05Off.Size = New System.Drawing.Size(80, 26)
        Btn_MdRtuFc05Off.TabIndex = 101
        Btn_MdRtuFc05Off.Text = "OFF"
        Btn_MdRtuFc05Off.UseVisualStyleBackColor = True
        ' 
        ' NmrUD_MdRtuFc05RecordTimes
        ' 
        NmrUD_MdRtuFc05RecordTimes.Location = New System.Drawing.Point(15, 275)
        NmrUD_MdRtuFc05RecordTimes.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        NmrUD_MdRtuFc05RecordTimes.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        NmrUD_MdRtuFc05RecordTimes.Name = "NmrUD_MdRtuFc05RecordTimes"
        NmrUD_MdRtuFc05RecordTimes.Size = New System.Drawing.Size(87, 27)
        NmrUD_MdRtuFc05RecordTimes.TabIndex = 100
        NmrUD_MdRtuFc05RecordTimes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        NmrUD_MdRtuFc05RecordTimes.Value = New Decimal(New Integer() {16, 0, 0, 0})
        NmrUD_MdRtuFc05RecordTimes.Visible = False
        ' 
        ' NmrUD_MdRtuFc05Address
        ' 
        NmrUD_MdRtuFc05Address.Font = New System.Drawing.Font("新細明體", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(136))
        NmrUD_MdRtuFc05Address.Location = New System.Drawing.Point(350, 50)
        NmrUD_MdRtuFc05Address.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        NmrUD_MdRtuFc05Address.Name = "NmrUD_MdRtuFc05Address"
        NmrUD_MdRtuFc05Address.Size = New System.Drawing.Size(80, 27)
        NmrUD_MdRtuFc05Address.TabIndex = 99
        NmrUD_MdRtuFc05Address.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' NmrUD_MdRtuFc05Station
        ' 
        NmrUD_MdRtuFc05Station.Font = New System.Drawing.Font("新細明體", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(136))
        NmrUD_MdRtuFc05Station.Location = New System.Drawing.Point(150, 50)
        NmrUD_MdRtuFc05Station.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        NmrUD_MdRtuFc05Station.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        NmrUD_MdRtuFc05Station.Name = "NmrUD_MdRtuFc05Station"
        NmrUD_MdRtuFc05Station.Size = New System.Drawing.Size(80, 27)
        NmrUD_MdRtuFc05Station.TabIndex = 98
        NmrUD_MdRtuFc05Station.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        NmrUD_MdRtuFc05Station.Value = New Decimal(New Integer() {1, 0, 0, 0})
        ' 
        ' Txt_MdRtuFc05Result
        ' 
        Txt_MdRtuFc05Result.Font = New System.Drawing.Font("Inconsolata", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Txt_MdRtuFc05Result.Location = New System.Drawing.Point(998, 34)
        Txt_MdRtuFc05Result.Multiline = True
        Txt_MdRtuFc05Result.Name = "Txt_MdRtuFc05Result"
        Txt_MdRtuFc05Result.ReadOnly = True
        Txt_MdRtuFc05Result.Size = New System.Drawing.Size(90, 136)
        Txt_MdRtuFc05Result.TabIndex = 95
        Txt_MdRtuFc05Result.Visible = False
        ' 
        ' Txt_MdRtuFc05ReceiMsg
        ' 
        Txt_MdRtuFc05ReceiMsg.Font = New System.Drawing.Font("Arial", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Txt_MdRtuFc05ReceiMsg.Location = New System.Drawing.Point(120, 507)
        Txt_MdRtuFc05ReceiMsg.Name = "Txt_MdRtuFc05ReceiMsg"
        Txt_MdRtuFc05ReceiMsg.ReadOnly = True
        Txt_MdRtuFc05ReceiMsg.Size = New System.Drawing.Size(900, 29)
        Txt_MdRtuFc05ReceiMsg.TabIndex = 94
        ' 
        ' Txt_MdRtuFc05SendMsg
        ' 
        Txt_MdRtuFc05SendMsg.Font = New System.Drawing.Font("Arial", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Txt_MdRtuFc05SendMsg.Location = New System.Drawing.Point(120, 480)
        Txt_MdRtuFc05SendMsg.Name = "Txt_MdRtuFc05SendMsg"
        Txt_MdRtuFc05SendMsg.ReadOnly = True
        Txt_MdRtuFc05SendMsg.Size = New System.Drawing.Size(900, 29)
        Txt_MdRtuFc05SendMsg.TabIndex = 93
        ' 
        ' CkBox_MdRtuFc05Active
        ' 
        CkBox_MdRtuFc05Active.AutoSize = True
        CkBox_MdRtuFc05Active.BackColor = System.Drawing.Color.Silver
        CkBox_MdRtuFc05Active.Location = New System.Drawing.Point(15, 150)
        CkBox_MdRtuFc05Active.Name = "CkBox_MdRtuFc05Active"
        CkBox_MdRtuFc05Active.Size = New System.Drawing.Size(95, 20)
        CkBox_MdRtuFc05Active.TabIndex = 92
        CkBox_MdRtuFc05Active.Text = "連續         "
        CkBox_MdRtuFc05Active.UseVisualStyleBackColor = False
        CkBox_MdRtuFc05Active.Visible = False
        ' 
        ' Btn_MdRtuFc05On
        ' 
        Btn_MdRtuFc05On.Font = New System.Drawing.Font("新細明體", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(136))
        Btn_MdRtuFc05On.Location = New System.Drawing.Point(450, 50)
        Btn_MdRtuFc05On.Name = "Btn_MdRtuFc05On"
        Btn_MdRtuFc05On.Size = New System.Drawing.Size(80, 26)
        Btn_MdRtuFc05On.TabIndex = 91
        Btn_MdRtuFc05On.Text = "ON"
        Btn_MdRtuFc05On.UseVisualStyleBackColor = True
        ' 
        ' Label146
        ' 
        Label146.AutoSize = True
        Label146.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Label146.Location = New System.Drawing.Point(1038, 498)
        Label146.Name = "Label146"
        Label146.Size = New System.Drawing.Size(72, 16)
        Label146.TabIndex = 90
        Label146.Text = "目前次數"
        Label146.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label146.Visible = False
        ' 
        ' Lbl_MdRtuFc05RecordTimes
        ' 
        Lbl_MdRtuFc05RecordTimes.AutoSize = True
        Lbl_MdRtuFc05RecordTimes.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Lbl_MdRtuFc05RecordTimes.Location = New System.Drawing.Point(15, 250)
        Lbl_MdRtuFc05RecordTimes.Name = "Lbl_MdRtuFc05RecordTimes"
        Lbl_MdRtuFc05RecordTimes.Size = New System.Drawing.Size(76, 16)
        Lbl_MdRtuFc05RecordTimes.TabIndex = 88
        Lbl_MdRtuFc05RecordTimes.Text = "連續 次數"
        Lbl_MdRtuFc05RecordTimes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Lbl_MdRtuFc05RecordTimes.Visible = False
        ' 
        ' Lbl_MdRtuFc05OnOff
        ' 
        Lbl_MdRtuFc05OnOff.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Lbl_MdRtuFc05OnOff.Location = New System.Drawing.Point(450, 29)
        Lbl_MdRtuFc05OnOff.Name = "Lbl_MdRtuFc05OnOff"
        Lbl_MdRtuFc05OnOff.Size = New System.Drawing.Size(180, 20)
        Lbl_MdRtuFc05OnOff.TabIndex = 83
        Lbl_MdRtuFc05OnOff.Text = "ON  /  OFF"
        Lbl_MdRtuFc05OnOff.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' 
        ' Lbl_MdRtuFc05Address
        ' 
        Lbl_MdRtuFc05Address.AutoSize = True
        Lbl_MdRtuFc05Address.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Lbl_MdRtuFc05Address.Location = New System.Drawing.Point(350, 30)
        Lbl_MdRtuFc05Address.Name = "Lbl_MdRtuFc05Address"
        Lbl_MdRtuFc05Address.Size = New System.Drawing.Size(40, 16)
        Lbl_MdRtuFc05Address.TabIndex = 82
        Lbl_MdRtuFc05Address.Text = "位址"
        Lbl_MdRtuFc05Address.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' 
        ' Lbl_MdRtuFc05Function
        ' 
        Lbl_MdRtuFc05Function.AutoSize = True
        Lbl_MdRtuFc05Function.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Lbl_MdRtuFc05Function.Location = New System.Drawing.Point(250, 30)
        Lbl_MdRtuFc05Function.Name = "Lbl_MdRtuFc05Function"
        Lbl_MdRtuFc05Function.Size = New System.Drawing.Size(40, 16)
        Lbl_MdRtuFc05Function.TabIndex = 81
        Lbl_MdRtuFc05Function.Text = "功能"
        Lbl_MdRtuFc05Function.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' 
        ' Lbl_MdRtuFc05Station
        ' 
        Lbl_MdRtuFc05Station.AutoSize = True
        Lbl_MdRtuFc05Station.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Lbl_MdRtuFc05Station.Location = New System.Drawing.Point(150, 30)
        Lbl_MdRtuFc05Station.Name = "Lbl_MdRtuFc05Station"
        Lbl_MdRtuFc05Station.Size = New System.Drawing.Size(40, 16)
        Lbl_MdRtuFc05Station.TabIndex = 80
        Lbl_MdRtuFc05Station.Text = "站號"
        Lbl_MdRtuFc05Station.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' 
        ' Txt_MdRtuFc05Function
        ' 
        Txt_MdRtuFc05Function.Font = New System.Drawing.Font("新細明體", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(136))
        Txt_MdRtuFc05Function.Location = New System.Drawing.Point(250, 50)
        Txt_MdRtuFc05Function.Name = "Txt_MdRtuFc05Function"
        Txt_MdRtuFc05Function.ReadOnly = True
        Txt_MdRtuFc05Function.Size = New System.Drawing.Size(80, 27)
        Txt_MdRtuFc05Function.TabIndex = 75
        Txt_MdRtuFc05Function.Text = "05"
        Txt_MdRtuFc05Function.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' Btn_MdRtuFc05ClearDgv
        ' 
        Btn_MdRtuFc05ClearDgv.Font = New System.Drawing.Font("新細明體", 12F)
        Btn_MdRtuFc05ClearDgv.Location = New System.Drawing.Point(978, 436)
        Btn_MdRtuFc05ClearDgv.Name = "Btn_MdRtuFc05ClearDgv"
        Btn_MdRtuFc05ClearDgv.Size = New System.Drawing.Size(132, 26)
        Btn_MdRtuFc05ClearDgv.TabIndex = 71
        Btn_MdRtuFc05ClearDgv.Text = "清除表格紀錄"
        Btn_MdRtuFc05ClearDgv.UseVisualStyleBackColor = True
        Btn_MdRtuFc05ClearDgv.Visible = False
        ' 
        ' Btn_MdRtuFc05
        ' 
        DataGridViewCellStyle165.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Btn_MdRtuFc05.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle165
        Btn_MdRtuFc05.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle166.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle166.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle166.Font = New System.Drawing.Font("新細明體", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(136))
        DataGridViewCellStyle166.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle166.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle166.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle166.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Btn_MdRtuFc05.DefaultCellStyle = DataGridViewCellStyle166
        Btn_MdRtuFc05.Location = New System.Drawing.Point(120, 100)
        Btn_MdRtuFc05.Name = "Btn_MdRtuFc05"
        Btn_MdRtuFc05.RowTemplate.Height = 24
        Btn_MdRtuFc05.Size = New System.Drawing.Size(990, 330)
        Btn_MdRtuFc05.TabIndex = 70
        Btn_MdRtuFc05.Visible = False
        ' 
        ' TabPage_FPReadWY
        ' 
        TabPage_FPReadWY.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        TabPage_FPReadWY.Controls.Add(GpBox_RtuFc06)
        TabPage_FPReadWY.Location = New System.Drawing.Point(4, 26)
        TabPage_FPReadWY.Name = "TabPage_FPReadWY"
        TabPage_FPReadWY.Size = New System.Drawing.Size(1152, 580)
        TabPage_FPReadWY.TabIndex = 5
        TabPage_FPReadWY.Text = "Read   WY    "
        ' 
        ' GpBox_RtuFc06
        ' 
        GpBox_RtuFc06.BackColor = System.Drawing.SystemColors.Control
        GpBox_RtuFc06.Controls.Add(Txt_Dec_low_test)
        GpBox_RtuFc06.Controls.Add(Txt_Dec_high_test)
        GpBox_RtuFc06.Controls.Add(Txt_Hex_All_02)
        GpBox_RtuFc06.Controls.Add(Txt_Dec_low)
        GpBox_RtuFc06.Controls.Add(Txt_Dec_high)
        GpBox_RtuFc06.Controls.Add(Txt_hex_low)
        GpBox_RtuFc06.Controls.Add(Txt_hex_high)
        GpBox_RtuFc06.Controls.Add(Txt_Hex_All)
        GpBox_RtuFc06.Controls.Add(RdBtn_MdRtuFc06_2wordDec)
        GpBox_RtuFc06.Controls.Add(RdBtn_MdRtuFc06_1wordDec)
        GpBox_RtuFc06.Controls.Add(NmrUD_MdRtuFc06SetValue2word)
        GpBox_RtuFc06.Controls.Add(Lbl_MdRtuFc06SamplingSec)
        GpBox_RtuFc06.Controls.Add(NmrUD_MdRtuFc06SamplingSec)
        GpBox_RtuFc06.Controls.Add(NmrUD_MdRtuFc06RecordTimes)
        GpBox_RtuFc06.Controls.Add(CkBox_MdRtuFc06Active)
        GpBox_RtuFc06.Controls.Add(NmrUD_MdRtuFc06SetValue)
        GpBox_RtuFc06.Controls.Add(NmrUD_MdRtuFc06Address)
        GpBox_RtuFc06.Controls.Add(NmrUD_MdRtuFc06Station)
        GpBox_RtuFc06.Controls.Add(txtResult_RtuFc06)
        GpBox_RtuFc06.Controls.Add(Txt_MdRtuFc06ReceiveMsg)
        GpBox_RtuFc06.Controls.Add(txt_MdRtuFc06SendMsg)
        GpBox_RtuFc06.Controls.Add(CkBox_MdRtuFc06Log)
        GpBox_RtuFc06.Controls.Add(Btn_MdRtuFc06Write)
        GpBox_RtuFc06.Controls.Add(Label155)
        GpBox_RtuFc06.Controls.Add(Lbl_MdRtuFc06RecordTimes)
        GpBox_RtuFc06.Controls.Add(Lbl_MdRtuFc06Value)
        GpBox_RtuFc06.Controls.Add(Lbl_MdRtuFc06Address)
        GpBox_RtuFc06.Controls.Add(Lbl_MdRtuFc06Function)
        GpBox_RtuFc06.Controls.Add(Lbl_MdRtuFc06Station)
        GpBox_RtuFc06.Controls.Add(Txt_RtuFc06Function)
        GpBox_RtuFc06.Controls.Add(Btn_MdRtuFc06ClearDgv)
        GpBox_RtuFc06.Controls.Add(Btn_RtuFc06)
        GpBox_RtuFc06.Location = New System.Drawing.Point(15, 15)
        GpBox_RtuFc06.Name = "GpBox_RtuFc06"
        GpBox_RtuFc06.Size = New System.Drawing.Size(1125, 550)
        GpBox_RtuFc06.TabIndex = 75
        GpBox_RtuFc06.TabStop = False
        GpBox_RtuFc06.Text = "06 Write Single Register.."
        ' 
        ' Txt_Dec_low_test
        ' 
        Txt_Dec_low_test.Font = New System.Drawing.Font("Arial", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Txt_Dec_low_test.Location = New System.Drawing.Point(824, 254)
        Txt_Dec_low_test.Name = "Txt_Dec_low_test"
        Txt_Dec_low_test.ReadOnly = True
        Txt_Dec_low_test.Size = New System.Drawing.Size(107, 29)
        Txt_Dec_low_test.TabIndex = 158
        Txt_Dec_low_test.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Txt_Dec_low_test.Visible = False
        ' 
        ' Txt_Dec_high_test
        ' 
        Txt_Dec_high_test.Font = New System.Drawing.Font("Arial", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Txt_Dec_high_test.Location = New System.Drawing.Point(696, 254)
        Txt_Dec_high_test.Name = "Txt_Dec_high_test"
        Txt_Dec_high_test.ReadOnly = True
        Txt_Dec_high_test.Size = New System.Drawing.Size(107, 29)
        Txt_Dec_high_test.TabIndex = 157
        Txt_Dec_high_test.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Txt_Dec_high_test.Visible = False
        ' 
        ' Txt_Hex_All_02
        ' 
        Txt_Hex_All_02.Font = New System.Drawing.Font("Arial", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Txt_Hex_All_02.Location = New System.Drawing.Point(696, 149)
        Txt_Hex_All_02.Name = "Txt_Hex_All_02"
        Txt_Hex_All_02.ReadOnly = True
        Txt_Hex_All_02.Size = New System.Drawing.Size(163, 29)
        Txt_Hex_All_02.TabIndex = 156
        Txt_Hex_All_02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Txt_Hex_All_02.Visible = False
        ' 
        ' Txt_Dec_low
        ' 
        Txt_Dec_low.Font = New System.Drawing.Font("Arial", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Txt_Dec_low.Location = New System.Drawing.Point(824, 219)
        Txt_Dec_low.Name = "Txt_Dec_low"
        Txt_Dec_low.ReadOnly = True
        Txt_Dec_low.Size = New System.Drawing.Size(107, 29)
        Txt_Dec_low.TabIndex = 155
        Txt_Dec_low.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Txt_Dec_low.Visible = False
        ' 
        ' Txt_Dec_high
        ' 
        Txt_Dec_high.Font = New System.Drawing.Font("Arial", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Txt_Dec_high.Location = New System.Drawing.Point(696, 219)
        Txt_Dec_high.Name = "Txt_Dec_high"
        Txt_Dec_high.ReadOnly = True
        Txt_Dec_high.Size = New System.Drawing.Size(107, 29)
        Txt_Dec_high.TabIndex = 154
        Txt_Dec_high.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Txt_Dec_high.Visible = False
        ' 
        ' Txt_hex_low
        ' 
        Txt_hex_low.Font = New System.Drawing.Font("Arial", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Txt_hex_low.Location = New System.Drawing.Point(824, 184)
        Txt_hex_low.Name = "Txt_hex_low"
        Txt_hex_low.ReadOnly = True
        Txt_hex_low.Size = New System.Drawing.Size(107, 29)
        Txt_hex_low.TabIndex = 153
        Txt_hex_low.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Txt_hex_low.Visible = False
        ' 
        ' Txt_hex_high
        ' 
        Txt_hex_high.Font = New System.Drawing.Font("Arial", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Txt_hex_high.Location = New System.Drawing.Point(696, 184)
        Txt_hex_high.Name = "Txt_hex_high"
        Txt_hex_high.ReadOnly = True
        Txt_hex_high.Size = New System.Drawing.Size(107, 29)
        Txt_hex_high.TabIndex = 152
        Txt_hex_high.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Txt_hex_high.Visible = False
        ' 
        ' Txt_Hex_All
        ' 
        Txt_Hex_All.Font = New System.Drawing.Font("Arial", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Txt_Hex_All.Location = New System.Drawing.Point(696, 114)
        Txt_Hex_All.Name = "Txt_Hex_All"
        Txt_Hex_All.ReadOnly = True
        Txt_Hex_All.Size = New System.Drawing.Size(163, 29)
        Txt_Hex_All.TabIndex = 151
        Txt_Hex_All.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Txt_Hex_All.Visible = False
        ' 
        ' RdBtn_MdRtuFc06_2wordDec
        ' 
        RdBtn_MdRtuFc06_2wordDec.AutoSize = True
        RdBtn_MdRtuFc06_2wordDec.Font = New System.Drawing.Font("新細明體", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(136))
        RdBtn_MdRtuFc06_2wordDec.Location = New System.Drawing.Point(591, 84)
        RdBtn_MdRtuFc06_2wordDec.Name = "RdBtn_MdRtuFc06_2wordDec"
        RdBtn_MdRtuFc06_2wordDec.Size = New System.Drawing.Size(99, 20)
        RdBtn_MdRtuFc06_2wordDec.TabIndex = 150
        RdBtn_MdRtuFc06_2wordDec.Text = "2 word Dec"
        RdBtn_MdRtuFc06_2wordDec.UseVisualStyleBackColor = True
        ' 
        ' RdBtn_MdRtuFc06_1wordDec
        ' 
        RdBtn_MdRtuFc06_1wordDec.AutoSize = True
        RdBtn_MdRtuFc06_1wordDec.Checked = True
        RdBtn_MdRtuFc06_1wordDec.Font = New System.Drawing.Font("新細明體", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(136))
        RdBtn_MdRtuFc06_1wordDec.Location = New System.Drawing.Point(591, 52)
        RdBtn_MdRtuFc06_1wordDec.Name = "RdBtn_MdRtuFc06_1wordDec"
        RdBtn_MdRtuFc06_1wordDec.Size = New System.Drawing.Size(99, 20)
        RdBtn_MdRtuFc06_1wordDec.TabIndex = 149
        RdBtn_MdRtuFc06_1wordDec.TabStop = True
        RdBtn_MdRtuFc06_1wordDec.Text = "1 word Dec"
        RdBtn_MdRtuFc06_1wordDec.UseVisualStyleBackColor = True
        ' 
        ' NmrUD_MdRtuFc06SetValue2word
        ' 
        NmrUD_MdRtuFc06SetValue2word.Font = New System.Drawing.Font("新細明體", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(136))
        NmrUD_MdRtuFc06SetValue2word.Location = New System.Drawing.Point(450, 82)
        NmrUD_MdRtuFc06SetValue2word.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        NmrUD_MdRtuFc06SetValue2word.Minimum = New Decimal(New Integer() {Integer.MinValue, 0, 0, Integer.MinValue})
        NmrUD_MdRtuFc06SetValue2word.Name = "NmrUD_MdRtuFc06SetValue2word"
        NmrUD_MdRtuFc06SetValue2word.Size = New System.Drawing.Size(129, 27)
        NmrUD_MdRtuFc06SetValue2word.TabIndex = 148
        NmrUD_MdRtuFc06SetValue2word.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        NmrUD_MdRtuFc06SetValue2word.Value = New Decimal(New Integer() {1234567890, 0, 0, 0})
        ' 
        ' Lbl_MdRtuFc06SamplingSec
        ' 
        Lbl_MdRtuFc06SamplingSec.AutoSize = True
        Lbl_MdRtuFc06SamplingSec.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Lbl_MdRtuFc06SamplingSec.Location = New System.Drawing.Point(15, 325)
        Lbl_MdRtuFc06SamplingSec.Name = "Lbl_MdRtuFc06SamplingSec"
        Lbl_MdRtuFc06SamplingSec.Size = New System.Drawing.Size(76, 16)
        Lbl_MdRtuFc06SamplingSec.TabIndex = 147
        Lbl_MdRtuFc06SamplingSec.Text = "間隔 秒數"
        Lbl_MdRtuFc06SamplingSec.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Lbl_MdRtuFc06SamplingSec.Visible = False
        ' 
        ' NmrUD_MdRtuFc06SamplingSec
        ' 
        NmrUD_MdRtuFc06SamplingSec.Location = New System.Drawing.Point(15, 350)
        NmrUD_MdRtuFc06SamplingSec.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        NmrUD_MdRtuFc06SamplingSec.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        NmrUD_MdRtuFc06SamplingSec.Name = "NmrUD_MdRtuFc06SamplingSec"
        NmrUD_MdRtuFc06SamplingSec.Size = New System.Drawing.Size(87, 27)
        NmrUD_MdRtuFc06SamplingSec.TabIndex = 104
        NmrUD_MdRtuFc06SamplingSec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        NmrUD_MdRtuFc06SamplingSec.Value = New Decimal(New Integer() {16, 0, 0, 0})
        NmrUD_MdRtuFc06SamplingSec.Visible = False
        ' 
        ' NmrUD_MdRtuFc06RecordTimes
        ' 
        NmrUD_MdRtuFc06RecordTimes.Location = New System.Drawing.Point(15, 275)
        NmrUD_MdRtuFc06RecordTimes.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        NmrUD_MdRtuFc06RecordTimes.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        NmrUD_MdRtuFc06RecordTimes.Name = "NmrUD_MdRtuFc06RecordTimes"
        NmrUD_MdRtuFc06RecordTimes.Size = New System.Drawing.Size(87, 27)
        NmrUD_MdRtuFc06RecordTimes.TabIndex = 103
        NmrUD_MdRtuFc06RecordTimes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        NmrUD_MdRtuFc06RecordTimes.Value = New Decimal(New Integer() {16, 0, 0, 0})
        NmrUD_MdRtuFc06RecordTimes.Visible = False
        ' 
        ' CkBox_MdRtuFc06Active
        ' 
        CkBox_MdRtuFc06Active.AutoSize = True
        CkBox_MdRtuFc06Active.BackColor = System.Drawing.Color.Silver
        CkBox_MdRtuFc06Active.Location = New System.Drawing.Point(15, 150)
        CkBox_MdRtuFc06Active.Name = "CkBox_MdRtuFc06Active"
        CkBox_MdRtuFc06Active.Size = New System.Drawing.Size(95, 20)
        CkBox_MdRtuFc06Active.TabIndex = 8
        CkBox_MdRtuFc06Active.Text = "連續         "
        CkBox_MdRtuFc06Active.UseVisualStyleBackColor = False
        CkBox_MdRtuFc06Active.Visible = False
        ' 
        ' NmrUD_MdRtuFc06SetValue
        ' 
        NmrUD_MdRtuFc06SetValue.Font = New System.Drawing.Font("新細明體", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(136))
        NmrUD_MdRtuFc06SetValue.Location = New System.Drawing.Point(450, 50)
        NmrUD_MdRtuFc06SetValue.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        NmrUD_MdRtuFc06SetValue.Minimum = New Decimal(New Integer() {32768, 0, 0, Integer.MinValue})
        NmrUD_MdRtuFc06SetValue.Name = "NmrUD_MdRtuFc06SetValue"
        NmrUD_MdRtuFc06SetValue.Size = New System.Drawing.Size(129, 27)
        NmrUD_MdRtuFc06SetValue.TabIndex = 100
        NmrUD_MdRtuFc06SetValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        NmrUD_MdRtuFc06SetValue.Value = New Decimal(New Integer() {12345, 0, 0, 0})
        ' 
        ' NmrUD_MdRtuFc06Address
        ' 
        NmrUD_MdRtuFc06Address.Font = New System.Drawing.Font("新細明體", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(136))
        NmrUD_MdRtuFc06Address.Location = New System.Drawing.Point(350, 50)
        NmrUD_MdRtuFc06Address.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
    End Sub

End Class
