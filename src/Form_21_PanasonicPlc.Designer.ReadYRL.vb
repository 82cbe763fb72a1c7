Partial Class Form_21_PanasonicPlc
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.CkBox_MdRtuFc02Log.TabIndex = 8
        Me.CkBox_MdRtuFc02Log.Text = "連續 紀錄"
        Me.CkBox_MdRtuFc02Log.UseVisualStyleBackColor = False
        '
        'TabPage_FPReadY
        '
        Me.TabPage_FPReadY.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabPage_FPReadY.Controls.Add(Me.GpBox_RtuFc03)
        Me.TabPage_FPReadY.Location = New System.Drawing.Point(4, 26)
        Me.TabPage_FPReadY.Name = "TabPage_FPReadY"
        Me.TabPage_FPReadY.Size = New System.Drawing.Size(1152, 580)
        Me.TabPage_FPReadY.TabIndex = 6
        Me.TabPage_FPReadY.Text = "Read   Y   "
        '
        'GpBox_RtuFc03
        '
        Me.GpBox_RtuFc03.BackColor = System.Drawing.SystemColors.Control
        Me.GpBox_RtuFc03.Controls.Add(Me.Txt_MdRtuFc03Result3)
        Me.GpBox_RtuFc03.Controls.Add(Me.Txt_MdRtuFc03Result2)
        Me.GpBox_RtuFc03.Controls.Add(Me.CkBox_MdRtuFc03AutoSaveCsv)
        Me.GpBox_RtuFc03.Controls.Add(Me.RdBtn_MdRtuFc03Down)
        Me.GpBox_RtuFc03.Controls.Add(Me.RdBtn_MdRtuFc03Up)
        Me.GpBox_RtuFc03.Controls.Add(Me.Lbl_MdRtuFc03SamplingSec)
        Me.GpBox_RtuFc03.Controls.Add(Me.NmrUD_MdRtuFc03RecordTimes)
        Me.GpBox_RtuFc03.Controls.Add(Me.NmrUD_MdRtuFc03SamplingSec)
        Me.GpBox_RtuFc03.Controls.Add(Me.Txt_MdRtuFc03SaveFileName)
        Me.GpBox_RtuFc03.Controls.Add(Me.Btn_MdRtuFc03SaveCsv)
        Me.GpBox_RtuFc03.Controls.Add(Me.NmrUD_MdRtuFc03Qty)
        Me.GpBox_RtuFc03.Controls.Add(Me.NmrUD_MdRtuFc03Address)
        Me.GpBox_RtuFc03.Controls.Add(Me.NmrUD_MdRtuFc03Station)
        Me.GpBox_RtuFc03.Controls.Add(Me.Txt_MdRtuFc03Result1)
        Me.GpBox_RtuFc03.Controls.Add(Me.Txt_MdRtuFc03ReceiveMsg)
        Me.GpBox_RtuFc03.Controls.Add(Me.Txt_MdRtuFc03SendMsg)
        Me.GpBox_RtuFc03.Controls.Add(Me.CkBox_MdRtuFc03Active)
        Me.GpBox_RtuFc03.Controls.Add(Me.Btn_MdRtuFc03Read)
        Me.GpBox_RtuFc03.Controls.Add(Me.Lbl_MdRtuFc03RecordTimesCurrently)
        Me.GpBox_RtuFc03.Controls.Add(Me.Lbl_MdRtuFc03RecordTimes)
        Me.GpBox_RtuFc03.Controls.Add(Me.Lbl_MdRtuFc03Qty)
        Me.GpBox_RtuFc03.Controls.Add(Me.Lbl_MdRtuFc03Address)
        Me.GpBox_RtuFc03.Controls.Add(Me.Lbl_MdRtuFc03Function)
        Me.GpBox_RtuFc03.Controls.Add(Me.Lbl_MdRtuFc03Station)
        Me.GpBox_RtuFc03.Controls.Add(Me.Txt_MdRtuFc03Function)
        Me.GpBox_RtuFc03.Controls.Add(Me.Btn_MdRtuFc03ClearDgv)
        Me.GpBox_RtuFc03.Controls.Add(Me.Dgv_MdRtuFc03)
        Me.GpBox_RtuFc03.Controls.Add(Me.CkBox_MdRtuFc03Log)
        Me.GpBox_RtuFc03.Location = New System.Drawing.Point(15, 15)
        Me.GpBox_RtuFc03.Name = "GpBox_RtuFc03"
        Me.GpBox_RtuFc03.Size = New System.Drawing.Size(1125, 550)
        Me.GpBox_RtuFc03.TabIndex = 73
        Me.GpBox_RtuFc03.TabStop = False
        Me.GpBox_RtuFc03.Text = "03 Read Holding Register.."
        '
        'Txt_MdRtuFc03Result3
        '
        Me.Txt_MdRtuFc03Result3.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdRtuFc03Result3.Location = New System.Drawing.Point(1010, 46)
        Me.Txt_MdRtuFc03Result3.Multiline = True
        Me.Txt_MdRtuFc03Result3.Name = "Txt_MdRtuFc03Result3"
        Me.Txt_MdRtuFc03Result3.ReadOnly = True
        Me.Txt_MdRtuFc03Result3.Size = New System.Drawing.Size(88, 148)
        Me.Txt_MdRtuFc03Result3.TabIndex = 151
        Me.Txt_MdRtuFc03Result3.Visible = False
        '
        'Txt_MdRtuFc03Result2
        '
        Me.Txt_MdRtuFc03Result2.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdRtuFc03Result2.Location = New System.Drawing.Point(921, 46)
        Me.Txt_MdRtuFc03Result2.Multiline = True
        Me.Txt_MdRtuFc03Result2.Name = "Txt_MdRtuFc03Result2"
        Me.Txt_MdRtuFc03Result2.ReadOnly = True
        Me.Txt_MdRtuFc03Result2.Size = New System.Drawing.Size(83, 149)
        Me.Txt_MdRtuFc03Result2.TabIndex = 150
        Me.Txt_MdRtuFc03Result2.Visible = False
        '
        'CkBox_MdRtuFc03AutoSaveCsv
        '
        Me.CkBox_MdRtuFc03AutoSaveCsv.AutoSize = True
        Me.CkBox_MdRtuFc03AutoSaveCsv.BackColor = System.Drawing.Color.Silver
        Me.CkBox_MdRtuFc03AutoSaveCsv.Location = New System.Drawing.Point(380, 440)
        Me.CkBox_MdRtuFc03AutoSaveCsv.Name = "CkBox_MdRtuFc03AutoSaveCsv"
        Me.CkBox_MdRtuFc03AutoSaveCsv.Size = New System.Drawing.Size(91, 20)
        Me.CkBox_MdRtuFc03AutoSaveCsv.TabIndex = 149
        Me.CkBox_MdRtuFc03AutoSaveCsv.Text = "自動存檔"
        Me.CkBox_MdRtuFc03AutoSaveCsv.UseVisualStyleBackColor = False
        '
        'RdBtn_MdRtuFc03Down
        '
        Me.RdBtn_MdRtuFc03Down.AutoSize = True
        Me.RdBtn_MdRtuFc03Down.BackColor = System.Drawing.SystemColors.Control
        Me.RdBtn_MdRtuFc03Down.Checked = True
        Me.RdBtn_MdRtuFc03Down.Location = New System.Drawing.Point(15, 410)
        Me.RdBtn_MdRtuFc03Down.Name = "RdBtn_MdRtuFc03Down"
        Me.RdBtn_MdRtuFc03Down.Size = New System.Drawing.Size(94, 20)
        Me.RdBtn_MdRtuFc03Down.TabIndex = 148
        Me.RdBtn_MdRtuFc03Down.TabStop = True
        Me.RdBtn_MdRtuFc03Down.Text = "最新 置底"
        Me.RdBtn_MdRtuFc03Down.UseVisualStyleBackColor = False
        '
        'RdBtn_MdRtuFc03Up
        '
        Me.RdBtn_MdRtuFc03Up.AutoSize = True
        Me.RdBtn_MdRtuFc03Up.BackColor = System.Drawing.SystemColors.Control
        Me.RdBtn_MdRtuFc03Up.Location = New System.Drawing.Point(15, 100)
        Me.RdBtn_MdRtuFc03Up.Name = "RdBtn_MdRtuFc03Up"
        Me.RdBtn_MdRtuFc03Up.Size = New System.Drawing.Size(94, 20)
        Me.RdBtn_MdRtuFc03Up.TabIndex = 147
        Me.RdBtn_MdRtuFc03Up.Text = "最新 置頂"
        Me.RdBtn_MdRtuFc03Up.UseVisualStyleBackColor = False
        '
        'Lbl_MdRtuFc03SamplingSec
        '
        Me.Lbl_MdRtuFc03SamplingSec.AutoSize = True
        Me.Lbl_MdRtuFc03SamplingSec.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdRtuFc03SamplingSec.Location = New System.Drawing.Point(15, 325)
        Me.Lbl_MdRtuFc03SamplingSec.Name = "Lbl_MdRtuFc03SamplingSec"
        Me.Lbl_MdRtuFc03SamplingSec.Size = New System.Drawing.Size(76, 16)
        Me.Lbl_MdRtuFc03SamplingSec.TabIndex = 146
        Me.Lbl_MdRtuFc03SamplingSec.Text = "間隔 秒數"
        Me.Lbl_MdRtuFc03SamplingSec.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NmrUD_MdRtuFc03RecordTimes
        '
        Me.NmrUD_MdRtuFc03RecordTimes.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdRtuFc03RecordTimes.Location = New System.Drawing.Point(15, 275)
        Me.NmrUD_MdRtuFc03RecordTimes.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.NmrUD_MdRtuFc03RecordTimes.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_MdRtuFc03RecordTimes.Name = "NmrUD_MdRtuFc03RecordTimes"
        Me.NmrUD_MdRtuFc03RecordTimes.Size = New System.Drawing.Size(75, 26)
        Me.NmrUD_MdRtuFc03RecordTimes.TabIndex = 145
        Me.NmrUD_MdRtuFc03RecordTimes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdRtuFc03RecordTimes.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'NmrUD_MdRtuFc03SamplingSec
        '
        Me.NmrUD_MdRtuFc03SamplingSec.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdRtuFc03SamplingSec.Location = New System.Drawing.Point(15, 350)
        Me.NmrUD_MdRtuFc03SamplingSec.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NmrUD_MdRtuFc03SamplingSec.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_MdRtuFc03SamplingSec.Name = "NmrUD_MdRtuFc03SamplingSec"
        Me.NmrUD_MdRtuFc03SamplingSec.Size = New System.Drawing.Size(75, 26)
        Me.NmrUD_MdRtuFc03SamplingSec.TabIndex = 145
        Me.NmrUD_MdRtuFc03SamplingSec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdRtuFc03SamplingSec.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Txt_MdRtuFc03SaveFileName
        '
        Me.Txt_MdRtuFc03SaveFileName.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdRtuFc03SaveFileName.Location = New System.Drawing.Point(480, 440)
        Me.Txt_MdRtuFc03SaveFileName.Name = "Txt_MdRtuFc03SaveFileName"
        Me.Txt_MdRtuFc03SaveFileName.ReadOnly = True
        Me.Txt_MdRtuFc03SaveFileName.Size = New System.Drawing.Size(380, 27)
        Me.Txt_MdRtuFc03SaveFileName.TabIndex = 128
        Me.Txt_MdRtuFc03SaveFileName.Text = "RTU_FC03_YYYYMMDD_hhmmss.CSV"
        '
        'Btn_MdRtuFc03SaveCsv
        '
        Me.Btn_MdRtuFc03SaveCsv.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Btn_MdRtuFc03SaveCsv.Location = New System.Drawing.Point(880, 440)
        Me.Btn_MdRtuFc03SaveCsv.Name = "Btn_MdRtuFc03SaveCsv"
        Me.Btn_MdRtuFc03SaveCsv.Size = New System.Drawing.Size(100, 30)
        Me.Btn_MdRtuFc03SaveCsv.TabIndex = 127
        Me.Btn_MdRtuFc03SaveCsv.Text = "Save to CSV"
        Me.Btn_MdRtuFc03SaveCsv.UseVisualStyleBackColor = True
        '
        'NmrUD_MdRtuFc03Qty
        '
        Me.NmrUD_MdRtuFc03Qty.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.NmrUD_MdRtuFc03Qty.Location = New System.Drawing.Point(450, 50)
        Me.NmrUD_MdRtuFc03Qty.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NmrUD_MdRtuFc03Qty.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_MdRtuFc03Qty.Name = "NmrUD_MdRtuFc03Qty"
        Me.NmrUD_MdRtuFc03Qty.Size = New System.Drawing.Size(80, 27)
        Me.NmrUD_MdRtuFc03Qty.TabIndex = 100
        Me.NmrUD_MdRtuFc03Qty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdRtuFc03Qty.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NmrUD_MdRtuFc03Address
        '
        Me.NmrUD_MdRtuFc03Address.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.NmrUD_MdRtuFc03Address.Location = New System.Drawing.Point(350, 50)
        Me.NmrUD_MdRtuFc03Address.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NmrUD_MdRtuFc03Address.Name = "NmrUD_MdRtuFc03Address"
        Me.NmrUD_MdRtuFc03Address.Size = New System.Drawing.Size(80, 27)
        Me.NmrUD_MdRtuFc03Address.TabIndex = 99
        Me.NmrUD_MdRtuFc03Address.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NmrUD_MdRtuFc03Station
        '
        Me.NmrUD_MdRtuFc03Station.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.NmrUD_MdRtuFc03Station.Location = New System.Drawing.Point(150, 50)
        Me.NmrUD_MdRtuFc03Station.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NmrUD_MdRtuFc03Station.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_MdRtuFc03Station.Name = "NmrUD_MdRtuFc03Station"
        Me.NmrUD_MdRtuFc03Station.Size = New System.Drawing.Size(80, 27)
        Me.NmrUD_MdRtuFc03Station.TabIndex = 98
        Me.NmrUD_MdRtuFc03Station.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdRtuFc03Station.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Txt_MdRtuFc03Result1
        '
        Me.Txt_MdRtuFc03Result1.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdRtuFc03Result1.Location = New System.Drawing.Point(817, 46)
        Me.Txt_MdRtuFc03Result1.Multiline = True
        Me.Txt_MdRtuFc03Result1.Name = "Txt_MdRtuFc03Result1"
        Me.Txt_MdRtuFc03Result1.ReadOnly = True
        Me.Txt_MdRtuFc03Result1.Size = New System.Drawing.Size(91, 154)
        Me.Txt_MdRtuFc03Result1.TabIndex = 95
        Me.Txt_MdRtuFc03Result1.Visible = False
        '
        'Txt_MdRtuFc03ReceiveMsg
        '
        Me.Txt_MdRtuFc03ReceiveMsg.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdRtuFc03ReceiveMsg.Location = New System.Drawing.Point(120, 507)
        Me.Txt_MdRtuFc03ReceiveMsg.Name = "Txt_MdRtuFc03ReceiveMsg"
        Me.Txt_MdRtuFc03ReceiveMsg.ReadOnly = True
        Me.Txt_MdRtuFc03ReceiveMsg.Size = New System.Drawing.Size(900, 29)
        Me.Txt_MdRtuFc03ReceiveMsg.TabIndex = 94
        '
        'Txt_MdRtuFc03SendMsg
        '
        Me.Txt_MdRtuFc03SendMsg.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdRtuFc03SendMsg.Location = New System.Drawing.Point(120, 480)
        Me.Txt_MdRtuFc03SendMsg.Name = "Txt_MdRtuFc03SendMsg"
        Me.Txt_MdRtuFc03SendMsg.ReadOnly = True
        Me.Txt_MdRtuFc03SendMsg.Size = New System.Drawing.Size(900, 29)
        Me.Txt_MdRtuFc03SendMsg.TabIndex = 93
        '
        'CkBox_MdRtuFc03Active
        '
        Me.CkBox_MdRtuFc03Active.AutoSize = True
        Me.CkBox_MdRtuFc03Active.BackColor = System.Drawing.Color.Silver
        Me.CkBox_MdRtuFc03Active.Location = New System.Drawing.Point(15, 150)
        Me.CkBox_MdRtuFc03Active.Name = "CkBox_MdRtuFc03Active"
        Me.CkBox_MdRtuFc03Active.Size = New System.Drawing.Size(95, 20)
        Me.CkBox_MdRtuFc03Active.TabIndex = 92
        Me.CkBox_MdRtuFc03Active.Text = "連續         "
        Me.CkBox_MdRtuFc03Active.UseVisualStyleBackColor = False
        '
        'Btn_MdRtuFc03Read
        '
        Me.Btn_MdRtuFc03Read.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_MdRtuFc03Read.Location = New System.Drawing.Point(550, 50)
        Me.Btn_MdRtuFc03Read.Name = "Btn_MdRtuFc03Read"
        Me.Btn_MdRtuFc03Read.Size = New System.Drawing.Size(80, 26)
        Me.Btn_MdRtuFc03Read.TabIndex = 91
        Me.Btn_MdRtuFc03Read.Text = "讀取資料"
        Me.Btn_MdRtuFc03Read.UseVisualStyleBackColor = True
        '
        'Lbl_MdRtuFc03RecordTimesCurrently
        '
        Me.Lbl_MdRtuFc03RecordTimesCurrently.AutoSize = True
        Me.Lbl_MdRtuFc03RecordTimesCurrently.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdRtuFc03RecordTimesCurrently.Location = New System.Drawing.Point(1042, 510)
        Me.Lbl_MdRtuFc03RecordTimesCurrently.Name = "Lbl_MdRtuFc03RecordTimesCurrently"
        Me.Lbl_MdRtuFc03RecordTimesCurrently.Size = New System.Drawing.Size(72, 16)
        Me.Lbl_MdRtuFc03RecordTimesCurrently.TabIndex = 90
        Me.Lbl_MdRtuFc03RecordTimesCurrently.Text = "目前次數"
        Me.Lbl_MdRtuFc03RecordTimesCurrently.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_MdRtuFc03RecordTimesCurrently.Visible = False
        '
        'Lbl_MdRtuFc03RecordTimes
        '
        Me.Lbl_MdRtuFc03RecordTimes.AutoSize = True
        Me.Lbl_MdRtuFc03RecordTimes.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdRtuFc03RecordTimes.Location = New System.Drawing.Point(15, 250)
        Me.Lbl_MdRtuFc03RecordTimes.Name = "Lbl_MdRtuFc03RecordTimes"
        Me.Lbl_MdRtuFc03RecordTimes.Size = New System.Drawing.Size(76, 16)
        Me.Lbl_MdRtuFc03RecordTimes.TabIndex = 88
        Me.Lbl_MdRtuFc03RecordTimes.Text = "連續 次數"
        Me.Lbl_MdRtuFc03RecordTimes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdRtuFc03Qty
        '
        Me.Lbl_MdRtuFc03Qty.AutoSize = True
        Me.Lbl_MdRtuFc03Qty.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdRtuFc03Qty.Location = New System.Drawing.Point(450, 30)
        Me.Lbl_MdRtuFc03Qty.Name = "Lbl_MdRtuFc03Qty"
        Me.Lbl_MdRtuFc03Qty.Size = New System.Drawing.Size(72, 16)
        Me.Lbl_MdRtuFc03Qty.TabIndex = 83
        Me.Lbl_MdRtuFc03Qty.Text = "接收數量"
        Me.Lbl_MdRtuFc03Qty.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdRtuFc03Address
        '
        Me.Lbl_MdRtuFc03Address.AutoSize = True
        Me.Lbl_MdRtuFc03Address.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdRtuFc03Address.Location = New System.Drawing.Point(350, 30)
        Me.Lbl_MdRtuFc03Address.Name = "Lbl_MdRtuFc03Address"
        Me.Lbl_MdRtuFc03Address.Size = New System.Drawing.Size(40, 16)
        Me.Lbl_MdRtuFc03Address.TabIndex = 82
        Me.Lbl_MdRtuFc03Address.Text = "位址"
        Me.Lbl_MdRtuFc03Address.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdRtuFc03Function
        '
        Me.Lbl_MdRtuFc03Function.AutoSize = True
        Me.Lbl_MdRtuFc03Function.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdRtuFc03Function.Location = New System.Drawing.Point(250, 30)
        Me.Lbl_MdRtuFc03Function.Name = "Lbl_MdRtuFc03Function"
        Me.Lbl_MdRtuFc03Function.Size = New System.Drawing.Size(40, 16)
        Me.Lbl_MdRtuFc03Function.TabIndex = 81
        Me.Lbl_MdRtuFc03Function.Text = "功能"
        Me.Lbl_MdRtuFc03Function.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdRtuFc03Station
        '
        Me.Lbl_MdRtuFc03Station.AutoSize = True
        Me.Lbl_MdRtuFc03Station.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdRtuFc03Station.Location = New System.Drawing.Point(150, 30)
        Me.Lbl_MdRtuFc03Station.Name = "Lbl_MdRtuFc03Station"
        Me.Lbl_MdRtuFc03Station.Size = New System.Drawing.Size(40, 16)
        Me.Lbl_MdRtuFc03Station.TabIndex = 80
        Me.Lbl_MdRtuFc03Station.Text = "站號"
        Me.Lbl_MdRtuFc03Station.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Txt_MdRtuFc03Function
        '
        Me.Txt_MdRtuFc03Function.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Txt_MdRtuFc03Function.Location = New System.Drawing.Point(250, 50)
        Me.Txt_MdRtuFc03Function.Name = "Txt_MdRtuFc03Function"
        Me.Txt_MdRtuFc03Function.ReadOnly = True
        Me.Txt_MdRtuFc03Function.Size = New System.Drawing.Size(80, 27)
        Me.Txt_MdRtuFc03Function.TabIndex = 75
        Me.Txt_MdRtuFc03Function.Text = "03"
        Me.Txt_MdRtuFc03Function.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Btn_MdRtuFc03ClearDgv
        '
        Me.Btn_MdRtuFc03ClearDgv.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Btn_MdRtuFc03ClearDgv.Location = New System.Drawing.Point(1000, 440)
        Me.Btn_MdRtuFc03ClearDgv.Name = "Btn_MdRtuFc03ClearDgv"
        Me.Btn_MdRtuFc03ClearDgv.Size = New System.Drawing.Size(114, 30)
        Me.Btn_MdRtuFc03ClearDgv.TabIndex = 71
        Me.Btn_MdRtuFc03ClearDgv.Text = "清除表格紀錄"
        Me.Btn_MdRtuFc03ClearDgv.UseVisualStyleBackColor = True
        '
        'Dgv_MdRtuFc03
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Dgv_MdRtuFc03.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle11
        Me.Dgv_MdRtuFc03.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle12.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_MdRtuFc03.DefaultCellStyle = DataGridViewCellStyle12
        Me.Dgv_MdRtuFc03.Location = New System.Drawing.Point(120, 100)
        Me.Dgv_MdRtuFc03.Name = "Dgv_MdRtuFc03"
        Me.Dgv_MdRtuFc03.RowTemplate.Height = 24
        Me.Dgv_MdRtuFc03.Size = New System.Drawing.Size(990, 330)
        Me.Dgv_MdRtuFc03.TabIndex = 70
        '
        'CkBox_MdRtuFc03Log
        '
        Me.CkBox_MdRtuFc03Log.AutoSize = True
        Me.CkBox_MdRtuFc03Log.BackColor = System.Drawing.Color.Silver
        Me.CkBox_MdRtuFc03Log.Location = New System.Drawing.Point(15, 175)
        Me.CkBox_MdRtuFc03Log.Name = "CkBox_MdRtuFc03Log"
        Me.CkBox_MdRtuFc03Log.Size = New System.Drawing.Size(95, 20)
        Me.CkBox_MdRtuFc03Log.TabIndex = 8
        Me.CkBox_MdRtuFc03Log.Text = "連續 紀錄"
        Me.CkBox_MdRtuFc03Log.UseVisualStyleBackColor = False
        '
        'TabPage_FPReadR
        '
        Me.TabPage_FPReadR.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabPage_FPReadR.Controls.Add(Me.GpBox_RtuFc01)
        Me.TabPage_FPReadR.Location = New System.Drawing.Point(4, 26)
        Me.TabPage_FPReadR.Name = "TabPage_FPReadR"
        Me.TabPage_FPReadR.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_FPReadR.Size = New System.Drawing.Size(1152, 580)
        Me.TabPage_FPReadR.TabIndex = 1
        Me.TabPage_FPReadR.Text = "Read   R   "
        '
        'GpBox_RtuFc01
        '
        Me.GpBox_RtuFc01.BackColor = System.Drawing.SystemColors.Control
        Me.GpBox_RtuFc01.Controls.Add(Me.CkBox_MdRtuFc01AutoSaveCsv)
        Me.GpBox_RtuFc01.Controls.Add(Me.NmrUD_MdRtuFc01RecordTimes)
        Me.GpBox_RtuFc01.Controls.Add(Me.RdBtn_MdRtuFc01Down)
        Me.GpBox_RtuFc01.Controls.Add(Me.RdBtn_MdRtuFc01Up)
        Me.GpBox_RtuFc01.Controls.Add(Me.Lbl_MdRtuFc01SamplingSec)
        Me.GpBox_RtuFc01.Controls.Add(Me.NmrUD_MdRtuFc01SamplingSec)
        Me.GpBox_RtuFc01.Controls.Add(Me.Txt_MdRtuFc01SaveFileName)
        Me.GpBox_RtuFc01.Controls.Add(Me.Btn_MdRtuFc01SaveCsv)
        Me.GpBox_RtuFc01.Controls.Add(Me.NmrUD_MdRtuFc01Qty)
        Me.GpBox_RtuFc01.Controls.Add(Me.NmrUD_MdRtuFc01Address)
        Me.GpBox_RtuFc01.Controls.Add(Me.NmrUD_MdRtuFc01Station)
        Me.GpBox_RtuFc01.Controls.Add(Me.Txt_RtuFc01ReceiMsg)
        Me.GpBox_RtuFc01.Controls.Add(Me.Txt_RtuFc01SendMsg)
        Me.GpBox_RtuFc01.Controls.Add(Me.CkBox_MdRtuFc01Active)
        Me.GpBox_RtuFc01.Controls.Add(Me.Btn_MdRtuFc01Read)
        Me.GpBox_RtuFc01.Controls.Add(Me.Lbl_MdRtuFc01RecordTimesCurrently)
        Me.GpBox_RtuFc01.Controls.Add(Me.Lbl_MdRtuFc01RecordTimes)
        Me.GpBox_RtuFc01.Controls.Add(Me.Lbl_MdRtuFc01Qty)
        Me.GpBox_RtuFc01.Controls.Add(Me.Lbl_MdRtuFc01Address)
        Me.GpBox_RtuFc01.Controls.Add(Me.Lbl_MdRtuFc01Function)
        Me.GpBox_RtuFc01.Controls.Add(Me.Lbl_MdRtuFc01Station)
        Me.GpBox_RtuFc01.Controls.Add(Me.Txt_MdRtuFc01Function)
        Me.GpBox_RtuFc01.Controls.Add(Me.Btn_MdRtuFc01ClearDgv)
        Me.GpBox_RtuFc01.Controls.Add(Me.Dgv_MdRtuFc01)
        Me.GpBox_RtuFc01.Controls.Add(Me.CkBox_MdRtuFc01Log)
        Me.GpBox_RtuFc01.Controls.Add(Me.Txt_MdRtuFc01Result1)
        Me.GpBox_RtuFc01.Location = New System.Drawing.Point(15, 15)
        Me.GpBox_RtuFc01.Name = "GpBox_RtuFc01"
        Me.GpBox_RtuFc01.Size = New System.Drawing.Size(1125, 550)
        Me.GpBox_RtuFc01.TabIndex = 71
        Me.GpBox_RtuFc01.TabStop = False
        Me.GpBox_RtuFc01.Text = "01 Read Coil Status.."
        '
        'CkBox_MdRtuFc01AutoSaveCsv
        '
        Me.CkBox_MdRtuFc01AutoSaveCsv.AutoSize = True
        Me.CkBox_MdRtuFc01AutoSaveCsv.BackColor = System.Drawing.Color.Silver
        Me.CkBox_MdRtuFc01AutoSaveCsv.Location = New System.Drawing.Point(380, 440)
        Me.CkBox_MdRtuFc01AutoSaveCsv.Name = "CkBox_MdRtuFc01AutoSaveCsv"
        Me.CkBox_MdRtuFc01AutoSaveCsv.Size = New System.Drawing.Size(91, 20)
        Me.CkBox_MdRtuFc01AutoSaveCsv.TabIndex = 144
        Me.CkBox_MdRtuFc01AutoSaveCsv.Text = "自動存檔"
        Me.CkBox_MdRtuFc01AutoSaveCsv.UseVisualStyleBackColor = False
        '
        'NmrUD_MdRtuFc01RecordTimes
        '
        Me.NmrUD_MdRtuFc01RecordTimes.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdRtuFc01RecordTimes.Location = New System.Drawing.Point(15, 275)
        Me.NmrUD_MdRtuFc01RecordTimes.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.NmrUD_MdRtuFc01RecordTimes.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_MdRtuFc01RecordTimes.Name = "NmrUD_MdRtuFc01RecordTimes"
        Me.NmrUD_MdRtuFc01RecordTimes.Size = New System.Drawing.Size(75, 26)
        Me.NmrUD_MdRtuFc01RecordTimes.TabIndex = 143
        Me.NmrUD_MdRtuFc01RecordTimes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdRtuFc01RecordTimes.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'RdBtn_MdRtuFc01Down
        '
        Me.RdBtn_MdRtuFc01Down.AutoSize = True
        Me.RdBtn_MdRtuFc01Down.BackColor = System.Drawing.SystemColors.Control
        Me.RdBtn_MdRtuFc01Down.Checked = True
        Me.RdBtn_MdRtuFc01Down.Location = New System.Drawing.Point(15, 410)
        Me.RdBtn_MdRtuFc01Down.Name = "RdBtn_MdRtuFc01Down"
        Me.RdBtn_MdRtuFc01Down.Size = New System.Drawing.Size(94, 20)
        Me.RdBtn_MdRtuFc01Down.TabIndex = 142
        Me.RdBtn_MdRtuFc01Down.TabStop = True
        Me.RdBtn_MdRtuFc01Down.Text = "最新 置底"
        Me.RdBtn_MdRtuFc01Down.UseVisualStyleBackColor = False
        '
        'RdBtn_MdRtuFc01Up
        '
        Me.RdBtn_MdRtuFc01Up.AutoSize = True
        Me.RdBtn_MdRtuFc01Up.BackColor = System.Drawing.SystemColors.Control
        Me.RdBtn_MdRtuFc01Up.Location = New System.Drawing.Point(15, 100)
        Me.RdBtn_MdRtuFc01Up.Name = "RdBtn_MdRtuFc01Up"
        Me.RdBtn_MdRtuFc01Up.Size = New System.Drawing.Size(94, 20)
        Me.RdBtn_MdRtuFc01Up.TabIndex = 141
        Me.RdBtn_MdRtuFc01Up.Text = "最新 置頂"
        Me.RdBtn_MdRtuFc01Up.UseVisualStyleBackColor = False
        '
        'Lbl_MdRtuFc01SamplingSec
        '
        Me.Lbl_MdRtuFc01SamplingSec.AutoSize = True
        Me.Lbl_MdRtuFc01SamplingSec.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdRtuFc01SamplingSec.Location = New System.Drawing.Point(15, 325)
        Me.Lbl_MdRtuFc01SamplingSec.Name = "Lbl_MdRtuFc01SamplingSec"
        Me.Lbl_MdRtuFc01SamplingSec.Size = New System.Drawing.Size(76, 16)
        Me.Lbl_MdRtuFc01SamplingSec.TabIndex = 140
        Me.Lbl_MdRtuFc01SamplingSec.Text = "間隔 秒數"
        Me.Lbl_MdRtuFc01SamplingSec.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NmrUD_MdRtuFc01SamplingSec
        '
        Me.NmrUD_MdRtuFc01SamplingSec.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdRtuFc01SamplingSec.Location = New System.Drawing.Point(15, 350)
        Me.NmrUD_MdRtuFc01SamplingSec.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NmrUD_MdRtuFc01SamplingSec.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_MdRtuFc01SamplingSec.Name = "NmrUD_MdRtuFc01SamplingSec"
        Me.NmrUD_MdRtuFc01SamplingSec.Size = New System.Drawing.Size(75, 26)
        Me.NmrUD_MdRtuFc01SamplingSec.TabIndex = 139
        Me.NmrUD_MdRtuFc01SamplingSec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdRtuFc01SamplingSec.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Txt_MdRtuFc01SaveFileName
        '
        Me.Txt_MdRtuFc01SaveFileName.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdRtuFc01SaveFileName.Location = New System.Drawing.Point(480, 440)
        Me.Txt_MdRtuFc01SaveFileName.Name = "Txt_MdRtuFc01SaveFileName"
        Me.Txt_MdRtuFc01SaveFileName.ReadOnly = True
        Me.Txt_MdRtuFc01SaveFileName.Size = New System.Drawing.Size(380, 27)
        Me.Txt_MdRtuFc01SaveFileName.TabIndex = 128
        Me.Txt_MdRtuFc01SaveFileName.Text = "RTU_FC01_YYYYMMDD_hhmmss.CSV"
        '
        'Btn_MdRtuFc01SaveCsv
        '
        Me.Btn_MdRtuFc01SaveCsv.AutoSize = True
        Me.Btn_MdRtuFc01SaveCsv.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Btn_MdRtuFc01SaveCsv.Location = New System.Drawing.Point(880, 440)
        Me.Btn_MdRtuFc01SaveCsv.Name = "Btn_MdRtuFc01SaveCsv"
        Me.Btn_MdRtuFc01SaveCsv.Size = New System.Drawing.Size(100, 30)
        Me.Btn_MdRtuFc01SaveCsv.TabIndex = 127
        Me.Btn_MdRtuFc01SaveCsv.Text = "Save to CSV"
        Me.Btn_MdRtuFc01SaveCsv.UseVisualStyleBackColor = True
        '
        'NmrUD_MdRtuFc01Qty
        '
        Me.NmrUD_MdRtuFc01Qty.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.NmrUD_MdRtuFc01Qty.Location = New System.Drawing.Point(450, 50)
        Me.NmrUD_MdRtuFc01Qty.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NmrUD_MdRtuFc01Qty.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_MdRtuFc01Qty.Name = "NmrUD_MdRtuFc01Qty"
        Me.NmrUD_MdRtuFc01Qty.Size = New System.Drawing.Size(80, 27)
        Me.NmrUD_MdRtuFc01Qty.TabIndex = 100
        Me.NmrUD_MdRtuFc01Qty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdRtuFc01Qty.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NmrUD_MdRtuFc01Address
        '
        Me.NmrUD_MdRtuFc01Address.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.NmrUD_MdRtuFc01Address.Location = New System.Drawing.Point(350, 50)
        Me.NmrUD_MdRtuFc01Address.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NmrUD_MdRtuFc01Address.Name = "NmrUD_MdRtuFc01Address"
        Me.NmrUD_MdRtuFc01Address.Size = New System.Drawing.Size(80, 27)
        Me.NmrUD_MdRtuFc01Address.TabIndex = 99
        Me.NmrUD_MdRtuFc01Address.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NmrUD_MdRtuFc01Station
        '
        Me.NmrUD_MdRtuFc01Station.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.NmrUD_MdRtuFc01Station.Location = New System.Drawing.Point(150, 50)
        Me.NmrUD_MdRtuFc01Station.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NmrUD_MdRtuFc01Station.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_MdRtuFc01Station.Name = "NmrUD_MdRtuFc01Station"
        Me.NmrUD_MdRtuFc01Station.Size = New System.Drawing.Size(80, 27)
        Me.NmrUD_MdRtuFc01Station.TabIndex = 98
        Me.NmrUD_MdRtuFc01Station.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdRtuFc01Station.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Txt_RtuFc01ReceiMsg
        '
        Me.Txt_RtuFc01ReceiMsg.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_RtuFc01ReceiMsg.Location = New System.Drawing.Point(120, 507)
        Me.Txt_RtuFc01ReceiMsg.Name = "Txt_RtuFc01ReceiMsg"
        Me.Txt_RtuFc01ReceiMsg.ReadOnly = True
        Me.Txt_RtuFc01ReceiMsg.Size = New System.Drawing.Size(900, 29)
        Me.Txt_RtuFc01ReceiMsg.TabIndex = 94
        '
        'Txt_RtuFc01SendMsg
        '
        Me.Txt_RtuFc01SendMsg.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_RtuFc01SendMsg.Location = New System.Drawing.Point(120, 480)
        Me.Txt_RtuFc01SendMsg.Name = "Txt_RtuFc01SendMsg"
        Me.Txt_RtuFc01SendMsg.ReadOnly = True
        Me.Txt_RtuFc01SendMsg.Size = New System.Drawing.Size(900, 29)
        Me.Txt_RtuFc01SendMsg.TabIndex = 93
        '
        'CkBox_MdRtuFc01Active
        '
        Me.CkBox_MdRtuFc01Active.AutoSize = True
        Me.CkBox_MdRtuFc01Active.BackColor = System.Drawing.Color.Silver
        Me.CkBox_MdRtuFc01Active.Location = New System.Drawing.Point(15, 150)
        Me.CkBox_MdRtuFc01Active.Name = "CkBox_MdRtuFc01Active"
        Me.CkBox_MdRtuFc01Active.Size = New System.Drawing.Size(95, 20)
        Me.CkBox_MdRtuFc01Active.TabIndex = 92
        Me.CkBox_MdRtuFc01Active.Text = "連續         "
        Me.CkBox_MdRtuFc01Active.UseVisualStyleBackColor = False
        '
        'Btn_MdRtuFc01Read
        '
        Me.Btn_MdRtuFc01Read.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_MdRtuFc01Read.Location = New System.Drawing.Point(550, 50)
        Me.Btn_MdRtuFc01Read.Name = "Btn_MdRtuFc01Read"
        Me.Btn_MdRtuFc01Read.Size = New System.Drawing.Size(80, 26)
        Me.Btn_MdRtuFc01Read.TabIndex = 91
        Me.Btn_MdRtuFc01Read.Text = "讀取資料"
        Me.Btn_MdRtuFc01Read.UseVisualStyleBackColor = True
        '
        'Lbl_MdRtuFc01RecordTimesCurrently
        '
        Me.Lbl_MdRtuFc01RecordTimesCurrently.AutoSize = True
        Me.Lbl_MdRtuFc01RecordTimesCurrently.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdRtuFc01RecordTimesCurrently.Location = New System.Drawing.Point(1036, 506)
        Me.Lbl_MdRtuFc01RecordTimesCurrently.Name = "Lbl_MdRtuFc01RecordTimesCurrently"
        Me.Lbl_MdRtuFc01RecordTimesCurrently.Size = New System.Drawing.Size(72, 16)
        Me.Lbl_MdRtuFc01RecordTimesCurrently.TabIndex = 90
        Me.Lbl_MdRtuFc01RecordTimesCurrently.Text = "目前次數"
        Me.Lbl_MdRtuFc01RecordTimesCurrently.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_MdRtuFc01RecordTimesCurrently.Visible = False
        '
        'Lbl_MdRtuFc01RecordTimes
        '
        Me.Lbl_MdRtuFc01RecordTimes.AutoSize = True
        Me.Lbl_MdRtuFc01RecordTimes.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdRtuFc01RecordTimes.Location = New System.Drawing.Point(15, 250)
        Me.Lbl_MdRtuFc01RecordTimes.Name = "Lbl_MdRtuFc01RecordTimes"
        Me.Lbl_MdRtuFc01RecordTimes.Size = New System.Drawing.Size(76, 16)
        Me.Lbl_MdRtuFc01RecordTimes.TabIndex = 88
        Me.Lbl_MdRtuFc01RecordTimes.Text = "連續 次數"
        Me.Lbl_MdRtuFc01RecordTimes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdRtuFc01Qty
        '
        Me.Lbl_MdRtuFc01Qty.AutoSize = True
        Me.Lbl_MdRtuFc01Qty.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdRtuFc01Qty.Location = New System.Drawing.Point(450, 30)
        Me.Lbl_MdRtuFc01Qty.Name = "Lbl_MdRtuFc01Qty"
        Me.Lbl_MdRtuFc01Qty.Size = New System.Drawing.Size(72, 16)
        Me.Lbl_MdRtuFc01Qty.TabIndex = 83
        Me.Lbl_MdRtuFc01Qty.Text = "接收數量"
        Me.Lbl_MdRtuFc01Qty.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdRtuFc01Address
        '
        Me.Lbl_MdRtuFc01Address.AutoSize = True
        Me.Lbl_MdRtuFc01Address.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdRtuFc01Address.Location = New System.Drawing.Point(350, 30)
        Me.Lbl_MdRtuFc01Address.Name = "Lbl_MdRtuFc01Address"
        Me.Lbl_MdRtuFc01Address.Size = New System.Drawing.Size(40, 16)
        Me.Lbl_MdRtuFc01Address.TabIndex = 82
        Me.Lbl_MdRtuFc01Address.Text = "位址"
        Me.Lbl_MdRtuFc01Address.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdRtuFc01Function
        '
        Me.Lbl_MdRtuFc01Function.AutoSize = True
        Me.Lbl_MdRtuFc01Function.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdRtuFc01Function.Location = New System.Drawing.Point(250, 30)
        Me.Lbl_MdRtuFc01Function.Name = "Lbl_MdRtuFc01Function"
        Me.Lbl_MdRtuFc01Function.Size = New System.Drawing.Size(40, 16)
        Me.Lbl_MdRtuFc01Function.TabIndex = 81
        Me.Lbl_MdRtuFc01Function.Text = "功能"
        Me.Lbl_MdRtuFc01Function.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdRtuFc01Station
        '
        Me.Lbl_MdRtuFc01Station.AutoSize = True
        Me.Lbl_MdRtuFc01Station.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdRtuFc01Station.Location = New System.Drawing.Point(150, 30)
        Me.Lbl_MdRtuFc01Station.Name = "Lbl_MdRtuFc01Station"
        Me.Lbl_MdRtuFc01Station.Size = New System.Drawing.Size(40, 16)
        Me.Lbl_MdRtuFc01Station.TabIndex = 80
        Me.Lbl_MdRtuFc01Station.Text = "站號"
        Me.Lbl_MdRtuFc01Station.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Txt_MdRtuFc01Function
        '
        Me.Txt_MdRtuFc01Function.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Txt_MdRtuFc01Function.Location = New System.Drawing.Point(250, 50)
        Me.Txt_MdRtuFc01Function.Name = "Txt_MdRtuFc01Function"
        Me.Txt_MdRtuFc01Function.ReadOnly = True
        Me.Txt_MdRtuFc01Function.Size = New System.Drawing.Size(80, 27)
        Me.Txt_MdRtuFc01Function.TabIndex = 75
        Me.Txt_MdRtuFc01Function.Text = "01"
        Me.Txt_MdRtuFc01Function.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Btn_MdRtuFc01ClearDgv
        '
        Me.Btn_MdRtuFc01ClearDgv.AutoSize = True
        Me.Btn_MdRtuFc01ClearDgv.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Btn_MdRtuFc01ClearDgv.Location = New System.Drawing.Point(1000, 440)
        Me.Btn_MdRtuFc01ClearDgv.Name = "Btn_MdRtuFc01ClearDgv"
        Me.Btn_MdRtuFc01ClearDgv.Size = New System.Drawing.Size(114, 30)
        Me.Btn_MdRtuFc01ClearDgv.TabIndex = 71
        Me.Btn_MdRtuFc01ClearDgv.Text = "清除表格紀錄"
        Me.Btn_MdRtuFc01ClearDgv.UseVisualStyleBackColor = True
        '
        'Dgv_MdRtuFc01
        '
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Dgv_MdRtuFc01.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle13
        Me.Dgv_MdRtuFc01.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle14.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_MdRtuFc01.DefaultCellStyle = DataGridViewCellStyle14
        Me.Dgv_MdRtuFc01.Location = New System.Drawing.Point(120, 100)
        Me.Dgv_MdRtuFc01.Name = "Dgv_MdRtuFc01"
        Me.Dgv_MdRtuFc01.RowTemplate.Height = 24
        Me.Dgv_MdRtuFc01.Size = New System.Drawing.Size(990, 330)
        Me.Dgv_MdRtuFc01.TabIndex = 70
        '
        'CkBox_MdRtuFc01Log
        '
        Me.CkBox_MdRtuFc01Log.AutoSize = True
        Me.CkBox_MdRtuFc01Log.BackColor = System.Drawing.Color.Silver
        Me.CkBox_MdRtuFc01Log.Location = New System.Drawing.Point(15, 175)
        Me.CkBox_MdRtuFc01Log.Name = "CkBox_MdRtuFc01Log"
        Me.CkBox_MdRtuFc01Log.Size = New System.Drawing.Size(95, 20)
        Me.CkBox_MdRtuFc01Log.TabIndex = 8
        Me.CkBox_MdRtuFc01Log.Text = "連續 紀錄"
        Me.CkBox_MdRtuFc01Log.UseVisualStyleBackColor = False
        '
        'Txt_MdRtuFc01Result1
        '
        Me.Txt_MdRtuFc01Result1.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdRtuFc01Result1.Location = New System.Drawing.Point(1031, 45)
        Me.Txt_MdRtuFc01Result1.Multiline = True
        Me.Txt_MdRtuFc01Result1.Name = "Txt_MdRtuFc01Result1"
        Me.Txt_MdRtuFc01Result1.ReadOnly = True
        Me.Txt_MdRtuFc01Result1.Size = New System.Drawing.Size(77, 150)
        Me.Txt_MdRtuFc01Result1.TabIndex = 95
        Me.Txt_MdRtuFc01Result1.Visible = False
        '
        'TabPage_FPReadL
        '
        Me.TabPage_FPReadL.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabPage_FPReadL.Controls.Add(Me.GpBox_RtuFc04)
        Me.TabPage_FPReadL.Location = New System.Drawing.Point(4, 26)
        Me.TabPage_FPReadL.Name = "TabPage_FPReadL"
        Me.TabPage_FPReadL.Size = New System.Drawing.Size(1152, 580)
        Me.TabPage_FPReadL.TabIndex = 3
        Me.TabPage_FPReadL.Text = "Read   L   "
        '
        'GpBox_RtuFc04
        '
        Me.GpBox_RtuFc04.BackColor = System.Drawing.SystemColors.Control
        Me.GpBox_RtuFc04.Controls.Add(Me.NmrUD_MdRtuFc04RecordTimes)
        Me.GpBox_RtuFc04.Controls.Add(Me.CkBox_MdRtuFc04AutoSaveCsv)
        Me.GpBox_RtuFc04.Controls.Add(Me.RdBtn_MdRtuFc04Down)
        Me.GpBox_RtuFc04.Controls.Add(Me.RdBtn_MdRtuFc04Up)
        Me.GpBox_RtuFc04.Controls.Add(Me.Lbl_MdRtuFc04SamplingSec)
        Me.GpBox_RtuFc04.Controls.Add(Me.NmrUD_MdRtuFc04SamplingSec)
        Me.GpBox_RtuFc04.Controls.Add(Me.Txt_MdRtuFc04SaveFileName)
        Me.GpBox_RtuFc04.Controls.Add(Me.btn_MdRtuFc04SaveCsv)
        Me.GpBox_RtuFc04.Controls.Add(Me.NmrUD_MdRtuFc04Qty)
        Me.GpBox_RtuFc04.Controls.Add(Me.NmrUD_MdRtuFc04Address)
        Me.GpBox_RtuFc04.Controls.Add(Me.NmrUD_MdRtuFc04Station)
        Me.GpBox_RtuFc04.Controls.Add(Me.Txt_MdRtuFc04Result1)
        Me.GpBox_RtuFc04.Controls.Add(Me.Txt_MdRtuFc04ReceiveMsg)
        Me.GpBox_RtuFc04.Controls.Add(Me.Txt_RtuFc04SendMsg)
        Me.GpBox_RtuFc04.Controls.Add(Me.CkBox_MdRtuFc04Active)
        Me.GpBox_RtuFc04.Controls.Add(Me.Btn_MdRtuFc04Read)
        Me.GpBox_RtuFc04.Controls.Add(Me.Lbl_MdRtuFc04RecordTimesCurrently)
        Me.GpBox_RtuFc04.Controls.Add(Me.Lbl_MdRtuFc04RecordTimes)
        Me.GpBox_RtuFc04.Controls.Add(Me.Lbl_MdRtuFc04Qty)
        Me.GpBox_RtuFc04.Controls.Add(Me.Lbl_MdRtuFc04Address)
        Me.GpBox_RtuFc04.Controls.Add(Me.Lbl_MdRtuFc04Function)
        Me.GpBox_RtuFc04.Controls.Add(Me.Lbl_MdRtuFc04Station)
        Me.GpBox_RtuFc04.Controls.Add(Me.Txt_MdRtuFc04Function)
        Me.GpBox_RtuFc04.Controls.Add(Me.Btn_MdRtuFc04ClearDgv)
        Me.GpBox_RtuFc04.Controls.Add(Me.Dgv_MdRtuFc04)
        Me.GpBox_RtuFc04.Controls.Add(Me.CkBox_MdRtuFc04Log)
        Me.GpBox_RtuFc04.Location = New System.Drawing.Point(15, 15)
        Me.GpBox_RtuFc04.Name = "GpBox_RtuFc04"
        Me.GpBox_RtuFc04.Size = New System.Drawing.Size(1125, 550)
        Me.GpBox_RtuFc04.TabIndex = 74
        Me.GpBox_RtuFc04.TabStop = False
        Me.GpBox_RtuFc04.Text = "04 Read Input Register.."
        '
        'NmrUD_MdRtuFc04RecordTimes
        '
        Me.NmrUD_MdRtuFc04RecordTimes.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdRtuFc04RecordTimes.Location = New System.Drawing.Point(15, 275)
        Me.NmrUD_MdRtuFc04RecordTimes.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.NmrUD_MdRtuFc04RecordTimes.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_MdRtuFc04RecordTimes.Name = "NmrUD_MdRtuFc04RecordTimes"
        Me.NmrUD_MdRtuFc04RecordTimes.Size = New System.Drawing.Size(75, 26)
        Me.NmrUD_MdRtuFc04RecordTimes.TabIndex = 150
        Me.NmrUD_MdRtuFc04RecordTimes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdRtuFc04RecordTimes.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'CkBox_MdRtuFc04AutoSaveCsv
        '
        Me.CkBox_MdRtuFc04AutoSaveCsv.AutoSize = True
        Me.CkBox_MdRtuFc04AutoSaveCsv.BackColor = System.Drawing.Color.Silver
        Me.CkBox_MdRtuFc04AutoSaveCsv.Location = New System.Drawing.Point(380, 440)
        Me.CkBox_MdRtuFc04AutoSaveCsv.Name = "CkBox_MdRtuFc04AutoSaveCsv"
        Me.CkBox_MdRtuFc04AutoSaveCsv.Size = New System.Drawing.Size(91, 20)
        Me.CkBox_MdRtuFc04AutoSaveCsv.TabIndex = 149
        Me.CkBox_MdRtuFc04AutoSaveCsv.Text = "自動存檔"
        Me.CkBox_MdRtuFc04AutoSaveCsv.UseVisualStyleBackColor = False
        '
        'RdBtn_MdRtuFc04Down
        '
        Me.RdBtn_MdRtuFc04Down.AutoSize = True
        Me.RdBtn_MdRtuFc04Down.BackColor = System.Drawing.SystemColors.Control
        Me.RdBtn_MdRtuFc04Down.Checked = True
        Me.RdBtn_MdRtuFc04Down.Location = New System.Drawing.Point(15, 410)
        Me.RdBtn_MdRtuFc04Down.Name = "RdBtn_MdRtuFc04Down"
        Me.RdBtn_MdRtuFc04Down.Size = New System.Drawing.Size(94, 20)
        Me.RdBtn_MdRtuFc04Down.TabIndex = 148
        Me.RdBtn_MdRtuFc04Down.TabStop = True
        Me.RdBtn_MdRtuFc04Down.Text = "最新 置底"
        Me.RdBtn_MdRtuFc04Down.UseVisualStyleBackColor = False
        '
        'RdBtn_MdRtuFc04Up
        '
        Me.RdBtn_MdRtuFc04Up.AutoSize = True
        Me.RdBtn_MdRtuFc04Up.BackColor = System.Drawing.SystemColors.Control
        Me.RdBtn_MdRtuFc04Up.Location = New System.Drawing.Point(15, 100)
        Me.RdBtn_MdRtuFc04Up.Name = "RdBtn_MdRtuFc04Up"
        Me.RdBtn_MdRtuFc04Up.Size = New System.Drawing.Size(94, 20)
        Me.RdBtn_MdRtuFc04Up.TabIndex = 147
        Me.RdBtn_MdRtuFc04Up.Text = "最新 置頂"
        Me.RdBtn_MdRtuFc04Up.UseVisualStyleBackColor = False
        '
        'Lbl_MdRtuFc04SamplingSec
        '
        Me.Lbl_MdRtuFc04SamplingSec.AutoSize = True
        Me.Lbl_MdRtuFc04SamplingSec.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdRtuFc04SamplingSec.Location = New System.Drawing.Point(15, 325)
        Me.Lbl_MdRtuFc04SamplingSec.Name = "Lbl_MdRtuFc04SamplingSec"
        Me.Lbl_MdRtuFc04SamplingSec.Size = New System.Drawing.Size(76, 16)
        Me.Lbl_MdRtuFc04SamplingSec.TabIndex = 146
        Me.Lbl_MdRtuFc04SamplingSec.Text = "間隔 秒數"
        Me.Lbl_MdRtuFc04SamplingSec.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NmrUD_MdRtuFc04SamplingSec
        '
        Me.NmrUD_MdRtuFc04SamplingSec.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdRtuFc04SamplingSec.Location = New System.Drawing.Point(15, 350)
        Me.NmrUD_MdRtuFc04SamplingSec.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NmrUD_MdRtuFc04SamplingSec.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_MdRtuFc04SamplingSec.Name = "NmrUD_MdRtuFc04SamplingSec"
        Me.NmrUD_MdRtuFc04SamplingSec.Size = New System.Drawing.Size(75, 26)
        Me.NmrUD_MdRtuFc04SamplingSec.TabIndex = 145
        Me.NmrUD_MdRtuFc04SamplingSec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdRtuFc04SamplingSec.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Txt_MdRtuFc04SaveFileName
        '
        Me.Txt_MdRtuFc04SaveFileName.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdRtuFc04SaveFileName.Location = New System.Drawing.Point(480, 440)
        Me.Txt_MdRtuFc04SaveFileName.Name = "Txt_MdRtuFc04SaveFileName"
        Me.Txt_MdRtuFc04SaveFileName.ReadOnly = True
        Me.Txt_MdRtuFc04SaveFileName.Size = New System.Drawing.Size(380, 27)
        Me.Txt_MdRtuFc04SaveFileName.TabIndex = 128
        Me.Txt_MdRtuFc04SaveFileName.Text = "RTU_FC04_YYYYMMDD_hhmmss.CSV"
        '
        'btn_MdRtuFc04SaveCsv
        '
        Me.btn_MdRtuFc04SaveCsv.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.btn_MdRtuFc04SaveCsv.Location = New System.Drawing.Point(880, 440)
        Me.btn_MdRtuFc04SaveCsv.Name = "btn_MdRtuFc04SaveCsv"
        Me.btn_MdRtuFc04SaveCsv.Size = New System.Drawing.Size(100, 30)
        Me.btn_MdRtuFc04SaveCsv.TabIndex = 127
        Me.btn_MdRtuFc04SaveCsv.Text = "Save to CSV"
        Me.btn_MdRtuFc04SaveCsv.UseVisualStyleBackColor = True
        '
        'NmrUD_MdRtuFc04Qty
        '
        Me.NmrUD_MdRtuFc04Qty.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.NmrUD_MdRtuFc04Qty.Location = New System.Drawing.Point(450, 50)
        Me.NmrUD_MdRtuFc04Qty.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NmrUD_MdRtuFc04Qty.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_MdRtuFc04Qty.Name = "NmrUD_MdRtuFc04Qty"
        Me.NmrUD_MdRtuFc04Qty.Size = New System.Drawing.Size(80, 27)
        Me.NmrUD_MdRtuFc04Qty.TabIndex = 100
        Me.NmrUD_MdRtuFc04Qty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdRtuFc04Qty.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NmrUD_MdRtuFc04Address
        '
        Me.NmrUD_MdRtuFc04Address.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.NmrUD_MdRtuFc04Address.Location = New System.Drawing.Point(350, 50)
        Me.NmrUD_MdRtuFc04Address.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NmrUD_MdRtuFc04Address.Name = "NmrUD_MdRtuFc04Address"
        Me.NmrUD_MdRtuFc04Address.Size = New System.Drawing.Size(80, 27)
        Me.NmrUD_MdRtuFc04Address.TabIndex = 99
        Me.NmrUD_MdRtuFc04Address.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NmrUD_MdRtuFc04Station
        '
        Me.NmrUD_MdRtuFc04Station.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.NmrUD_MdRtuFc04Station.Location = New System.Drawing.Point(150, 50)
        Me.NmrUD_MdRtuFc04Station.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NmrUD_MdRtuFc04Station.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_MdRtuFc04Station.Name = "NmrUD_MdRtuFc04Station"
        Me.NmrUD_MdRtuFc04Station.Size = New System.Drawing.Size(80, 27)
        Me.NmrUD_MdRtuFc04Station.TabIndex = 98
        Me.NmrUD_MdRtuFc04Station.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdRtuFc04Station.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Txt_MdRtuFc04Result1
        '
        Me.Txt_MdRtuFc04Result1.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdRtuFc04Result1.Location = New System.Drawing.Point(1000, 31)
        Me.Txt_MdRtuFc04Result1.Multiline = True
        Me.Txt_MdRtuFc04Result1.Name = "Txt_MdRtuFc04Result1"
        Me.Txt_MdRtuFc04Result1.ReadOnly = True
        Me.Txt_MdRtuFc04Result1.Size = New System.Drawing.Size(95, 164)
        Me.Txt_MdRtuFc04Result1.TabIndex = 95
        Me.Txt_MdRtuFc04Result1.Visible = False
        '
        'Txt_MdRtuFc04ReceiveMsg
        '
        Me.Txt_MdRtuFc04ReceiveMsg.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdRtuFc04ReceiveMsg.Location = New System.Drawing.Point(120, 507)
        Me.Txt_MdRtuFc04ReceiveMsg.Name = "Txt_MdRtuFc04ReceiveMsg"
        Me.Txt_MdRtuFc04ReceiveMsg.ReadOnly = True
        Me.Txt_MdRtuFc04ReceiveMsg.Size = New System.Drawing.Size(900, 29)
        Me.Txt_MdRtuFc04ReceiveMsg.TabIndex = 94
        '
        'Txt_RtuFc04SendMsg
        '
        Me.Txt_RtuFc04SendMsg.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_RtuFc04SendMsg.Location = New System.Drawing.Point(120, 480)
        Me.Txt_RtuFc04SendMsg.Name = "Txt_RtuFc04SendMsg"
        Me.Txt_RtuFc04SendMsg.ReadOnly = True
        Me.Txt_RtuFc04SendMsg.Size = New System.Drawing.Size(900, 29)
        Me.Txt_RtuFc04SendMsg.TabIndex = 93
        '
        'CkBox_MdRtuFc04Active
        '
        Me.CkBox_MdRtuFc04Active.AutoSize = True
        Me.CkBox_MdRtuFc04Active.BackColor = System.Drawing.Color.Silver
        Me.CkBox_MdRtuFc04Active.Location = New System.Drawing.Point(15, 150)
        Me.CkBox_MdRtuFc04Active.Name = "CkBox_MdRtuFc04Active"
        Me.CkBox_MdRtuFc04Active.Size = New System.Drawing.Size(95, 20)
        Me.CkBox_MdRtuFc04Active.TabIndex = 92
        Me.CkBox_MdRtuFc04Active.Text = "連續         "
        Me.CkBox_MdRtuFc04Active.UseVisualStyleBackColor = False
        '
        'Btn_MdRtuFc04Read
        '
        Me.Btn_MdRtuFc04Read.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_MdRtuFc04Read.Location = New System.Drawing.Point(550, 50)
        Me.Btn_MdRtuFc04Read.Name = "Btn_MdRtuFc04Read"
        Me.Btn_MdRtuFc04Read.Size = New System.Drawing.Size(80, 26)
        Me.Btn_MdRtuFc04Read.TabIndex = 91
        Me.Btn_MdRtuFc04Read.Text = "讀取資料"
        Me.Btn_MdRtuFc04Read.UseVisualStyleBackColor = True
        '
        'Lbl_MdRtuFc04RecordTimesCurrently
        '
        Me.Lbl_MdRtuFc04RecordTimesCurrently.AutoSize = True
        Me.Lbl_MdRtuFc04RecordTimesCurrently.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdRtuFc04RecordTimesCurrently.Location = New System.Drawing.Point(1038, 506)
        Me.Lbl_MdRtuFc04RecordTimesCurrently.Name = "Lbl_MdRtuFc04RecordTimesCurrently"
        Me.Lbl_MdRtuFc04RecordTimesCurrently.Size = New System.Drawing.Size(72, 16)
        Me.Lbl_MdRtuFc04RecordTimesCurrently.TabIndex = 90
        Me.Lbl_MdRtuFc04RecordTimesCurrently.Text = "目前次數"
        Me.Lbl_MdRtuFc04RecordTimesCurrently.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_MdRtuFc04RecordTimesCurrently.Visible = False
        '
        'Lbl_MdRtuFc04RecordTimes
        '
        Me.Lbl_MdRtuFc04RecordTimes.AutoSize = True
        Me.Lbl_MdRtuFc04RecordTimes.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdRtuFc04RecordTimes.Location = New System.Drawing.Point(15, 250)
        Me.Lbl_MdRtuFc04RecordTimes.Name = "Lbl_MdRtuFc04RecordTimes"
        Me.Lbl_MdRtuFc04RecordTimes.Size = New System.Drawing.Size(76, 16)
        Me.Lbl_MdRtuFc04RecordTimes.TabIndex = 88
        Me.Lbl_MdRtuFc04RecordTimes.Text = "連續 次數"
        Me.Lbl_MdRtuFc04RecordTimes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdRtuFc04Qty
        '
        Me.Lbl_MdRtuFc04Qty.AutoSize = True
        Me.Lbl_MdRtuFc04Qty.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdRtuFc04Qty.Location = New System.Drawing.Point(450, 30)
        Me.Lbl_MdRtuFc04Qty.Name = "Lbl_MdRtuFc04Qty"
        Me.Lbl_MdRtuFc04Qty.Size = New System.Drawing.Size(72, 16)
        Me.Lbl_MdRtuFc04Qty.TabIndex = 83
        Me.Lbl_MdRtuFc04Qty.Text = "接收數量"
        Me.Lbl_MdRtuFc04Qty.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdRtuFc04Address
        '
        Me.Lbl_MdRtuFc04Address.AutoSize = True
        Me.Lbl_MdRtuFc04Address.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
    End Sub

End Class
