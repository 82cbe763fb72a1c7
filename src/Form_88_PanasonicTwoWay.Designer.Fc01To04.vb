Partial Class Form_88_PanasonicTwoWay
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.GpBox_MdTcpFc01.Controls.Add(Me.Lbl_MdTcpFc01Qty)
        Me.GpBox_MdTcpFc01.Controls.Add(Me.Lbl_MdTcpFc01Address)
        Me.GpBox_MdTcpFc01.Controls.Add(Me.Lbl_MdTcpFc01RecordTimesCurrently)
        Me.GpBox_MdTcpFc01.Controls.Add(Me.Lbl_MdTcpFc01RecordTimes)
        Me.GpBox_MdTcpFc01.Controls.Add(Me.CkBox_MdTcpFc01Active)
        Me.GpBox_MdTcpFc01.Controls.Add(Me.Btn_MdTcpFc01ClearDgv)
        Me.GpBox_MdTcpFc01.Controls.Add(Me.Txt_MdTcpFc01ResultCrLf)
        Me.GpBox_MdTcpFc01.Controls.Add(Me.Txt_MdTcpFc01Result)
        Me.GpBox_MdTcpFc01.Controls.Add(Me.Dgv_MdTcpFc01)
        Me.GpBox_MdTcpFc01.Controls.Add(Me.Txt_MdTcpFc01ReceiveMsg)
        Me.GpBox_MdTcpFc01.Controls.Add(Me.Txt_MdTcpFc01SendMSg)
        Me.GpBox_MdTcpFc01.Controls.Add(Me.Btn_MdTcpFc01Read)
        Me.GpBox_MdTcpFc01.Controls.Add(Me.Lbl_MdTcpFc01ReceiveMsg)
        Me.GpBox_MdTcpFc01.Controls.Add(Me.Lbl_MdTcpFc01SendMsg)
        Me.GpBox_MdTcpFc01.Location = New System.Drawing.Point(15, 15)
        Me.GpBox_MdTcpFc01.Name = "GpBox_MdTcpFc01"
        Me.GpBox_MdTcpFc01.Size = New System.Drawing.Size(1120, 550)
        Me.GpBox_MdTcpFc01.TabIndex = 71
        Me.GpBox_MdTcpFc01.TabStop = False
        Me.GpBox_MdTcpFc01.Text = "01 Read Coil Status"
        '
        'Lbl_MdTcpFc01SamplingSec
        '
        Me.Lbl_MdTcpFc01SamplingSec.AutoSize = True
        Me.Lbl_MdTcpFc01SamplingSec.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdTcpFc01SamplingSec.Location = New System.Drawing.Point(15, 310)
        Me.Lbl_MdTcpFc01SamplingSec.Name = "Lbl_MdTcpFc01SamplingSec"
        Me.Lbl_MdTcpFc01SamplingSec.Size = New System.Drawing.Size(63, 17)
        Me.Lbl_MdTcpFc01SamplingSec.TabIndex = 138
        Me.Lbl_MdTcpFc01SamplingSec.Text = "間隔 秒數"
        Me.Lbl_MdTcpFc01SamplingSec.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NmrUD_MdTcpFc01SamplingSec
        '
        Me.NmrUD_MdTcpFc01SamplingSec.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdTcpFc01SamplingSec.Location = New System.Drawing.Point(15, 330)
        Me.NmrUD_MdTcpFc01SamplingSec.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NmrUD_MdTcpFc01SamplingSec.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_MdTcpFc01SamplingSec.Name = "NmrUD_MdTcpFc01SamplingSec"
        Me.NmrUD_MdTcpFc01SamplingSec.Size = New System.Drawing.Size(75, 26)
        Me.NmrUD_MdTcpFc01SamplingSec.TabIndex = 137
        Me.NmrUD_MdTcpFc01SamplingSec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdTcpFc01SamplingSec.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'RdBtn_MdTcpFc01Down
        '
        Me.RdBtn_MdTcpFc01Down.AutoSize = True
        Me.RdBtn_MdTcpFc01Down.BackColor = System.Drawing.SystemColors.Control
        Me.RdBtn_MdTcpFc01Down.Checked = True
        Me.RdBtn_MdTcpFc01Down.Location = New System.Drawing.Point(15, 400)
        Me.RdBtn_MdTcpFc01Down.Name = "RdBtn_MdTcpFc01Down"
        Me.RdBtn_MdTcpFc01Down.Size = New System.Drawing.Size(81, 21)
        Me.RdBtn_MdTcpFc01Down.TabIndex = 136
        Me.RdBtn_MdTcpFc01Down.TabStop = True
        Me.RdBtn_MdTcpFc01Down.Text = "最新 置底"
        Me.RdBtn_MdTcpFc01Down.UseVisualStyleBackColor = False
        '
        'RdBtn_MdTcpFc01Up
        '
        Me.RdBtn_MdTcpFc01Up.AutoSize = True
        Me.RdBtn_MdTcpFc01Up.BackColor = System.Drawing.SystemColors.Control
        Me.RdBtn_MdTcpFc01Up.Location = New System.Drawing.Point(15, 100)
        Me.RdBtn_MdTcpFc01Up.Name = "RdBtn_MdTcpFc01Up"
        Me.RdBtn_MdTcpFc01Up.Size = New System.Drawing.Size(81, 21)
        Me.RdBtn_MdTcpFc01Up.TabIndex = 135
        Me.RdBtn_MdTcpFc01Up.Text = "最新 置頂"
        Me.RdBtn_MdTcpFc01Up.UseVisualStyleBackColor = False
        '
        'CkBox_MdTcpFc01AutoSaveCsv
        '
        Me.CkBox_MdTcpFc01AutoSaveCsv.AutoSize = True
        Me.CkBox_MdTcpFc01AutoSaveCsv.BackColor = System.Drawing.Color.Silver
        Me.CkBox_MdTcpFc01AutoSaveCsv.Location = New System.Drawing.Point(390, 440)
        Me.CkBox_MdTcpFc01AutoSaveCsv.Name = "CkBox_MdTcpFc01AutoSaveCsv"
        Me.CkBox_MdTcpFc01AutoSaveCsv.Size = New System.Drawing.Size(79, 21)
        Me.CkBox_MdTcpFc01AutoSaveCsv.TabIndex = 134
        Me.CkBox_MdTcpFc01AutoSaveCsv.Text = "自動存檔"
        Me.CkBox_MdTcpFc01AutoSaveCsv.UseVisualStyleBackColor = False
        '
        'Txt_MdTcpFc01SaveFileName
        '
        Me.Txt_MdTcpFc01SaveFileName.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdTcpFc01SaveFileName.Location = New System.Drawing.Point(490, 440)
        Me.Txt_MdTcpFc01SaveFileName.Name = "Txt_MdTcpFc01SaveFileName"
        Me.Txt_MdTcpFc01SaveFileName.ReadOnly = True
        Me.Txt_MdTcpFc01SaveFileName.Size = New System.Drawing.Size(388, 27)
        Me.Txt_MdTcpFc01SaveFileName.TabIndex = 126
        Me.Txt_MdTcpFc01SaveFileName.Text = "TCP_FC01_YYYYMMDD_hhmmss.CSV"
        '
        'Btn_MdTcpFc01SaveCsv
        '
        Me.Btn_MdTcpFc01SaveCsv.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Btn_MdTcpFc01SaveCsv.Location = New System.Drawing.Point(890, 440)
        Me.Btn_MdTcpFc01SaveCsv.Name = "Btn_MdTcpFc01SaveCsv"
        Me.Btn_MdTcpFc01SaveCsv.Size = New System.Drawing.Size(100, 30)
        Me.Btn_MdTcpFc01SaveCsv.TabIndex = 125
        Me.Btn_MdTcpFc01SaveCsv.Text = "Save to CSV"
        Me.Btn_MdTcpFc01SaveCsv.UseVisualStyleBackColor = True
        '
        'NmrUD_MdTcpFc01RecordTimes
        '
        Me.NmrUD_MdTcpFc01RecordTimes.AutoSize = True
        Me.NmrUD_MdTcpFc01RecordTimes.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdTcpFc01RecordTimes.Location = New System.Drawing.Point(15, 260)
        Me.NmrUD_MdTcpFc01RecordTimes.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NmrUD_MdTcpFc01RecordTimes.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_MdTcpFc01RecordTimes.Name = "NmrUD_MdTcpFc01RecordTimes"
        Me.NmrUD_MdTcpFc01RecordTimes.Size = New System.Drawing.Size(75, 26)
        Me.NmrUD_MdTcpFc01RecordTimes.TabIndex = 119
        Me.NmrUD_MdTcpFc01RecordTimes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdTcpFc01RecordTimes.Value = New Decimal(New Integer() {999, 0, 0, 0})
        '
        'NmrUD_MdTcpFc01Address
        '
        Me.NmrUD_MdTcpFc01Address.AutoSize = True
        Me.NmrUD_MdTcpFc01Address.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdTcpFc01Address.Location = New System.Drawing.Point(120, 60)
        Me.NmrUD_MdTcpFc01Address.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NmrUD_MdTcpFc01Address.Name = "NmrUD_MdTcpFc01Address"
        Me.NmrUD_MdTcpFc01Address.Size = New System.Drawing.Size(90, 26)
        Me.NmrUD_MdTcpFc01Address.TabIndex = 118
        Me.NmrUD_MdTcpFc01Address.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NmrUD_MdTcpFc01Qty
        '
        Me.NmrUD_MdTcpFc01Qty.AutoSize = True
        Me.NmrUD_MdTcpFc01Qty.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdTcpFc01Qty.Location = New System.Drawing.Point(230, 60)
        Me.NmrUD_MdTcpFc01Qty.Maximum = New Decimal(New Integer() {384, 0, 0, 0})
        Me.NmrUD_MdTcpFc01Qty.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_MdTcpFc01Qty.Name = "NmrUD_MdTcpFc01Qty"
        Me.NmrUD_MdTcpFc01Qty.Size = New System.Drawing.Size(90, 26)
        Me.NmrUD_MdTcpFc01Qty.TabIndex = 117
        Me.NmrUD_MdTcpFc01Qty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdTcpFc01Qty.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'CkBox_MdTcpFc01Log
        '
        Me.CkBox_MdTcpFc01Log.AutoSize = True
        Me.CkBox_MdTcpFc01Log.BackColor = System.Drawing.Color.Silver
        Me.CkBox_MdTcpFc01Log.Location = New System.Drawing.Point(15, 190)
        Me.CkBox_MdTcpFc01Log.Name = "CkBox_MdTcpFc01Log"
        Me.CkBox_MdTcpFc01Log.Size = New System.Drawing.Size(82, 21)
        Me.CkBox_MdTcpFc01Log.TabIndex = 114
        Me.CkBox_MdTcpFc01Log.Text = "連續 紀錄"
        Me.CkBox_MdTcpFc01Log.UseVisualStyleBackColor = False
        '
        'Lbl_MdTcpFc01Qty
        '
        Me.Lbl_MdTcpFc01Qty.AutoSize = True
        Me.Lbl_MdTcpFc01Qty.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdTcpFc01Qty.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_MdTcpFc01Qty.Location = New System.Drawing.Point(230, 30)
        Me.Lbl_MdTcpFc01Qty.Name = "Lbl_MdTcpFc01Qty"
        Me.Lbl_MdTcpFc01Qty.Size = New System.Drawing.Size(60, 17)
        Me.Lbl_MdTcpFc01Qty.TabIndex = 113
        Me.Lbl_MdTcpFc01Qty.Text = "讀取數量"
        Me.Lbl_MdTcpFc01Qty.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdTcpFc01Address
        '
        Me.Lbl_MdTcpFc01Address.AutoSize = True
        Me.Lbl_MdTcpFc01Address.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdTcpFc01Address.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_MdTcpFc01Address.Location = New System.Drawing.Point(120, 30)
        Me.Lbl_MdTcpFc01Address.Name = "Lbl_MdTcpFc01Address"
        Me.Lbl_MdTcpFc01Address.Size = New System.Drawing.Size(34, 17)
        Me.Lbl_MdTcpFc01Address.TabIndex = 112
        Me.Lbl_MdTcpFc01Address.Tag = ""
        Me.Lbl_MdTcpFc01Address.Text = "位址"
        Me.Lbl_MdTcpFc01Address.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdTcpFc01RecordTimesCurrently
        '
        Me.Lbl_MdTcpFc01RecordTimesCurrently.AutoSize = True
        Me.Lbl_MdTcpFc01RecordTimesCurrently.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdTcpFc01RecordTimesCurrently.Location = New System.Drawing.Point(1042, 495)
        Me.Lbl_MdTcpFc01RecordTimesCurrently.Name = "Lbl_MdTcpFc01RecordTimesCurrently"
        Me.Lbl_MdTcpFc01RecordTimesCurrently.Size = New System.Drawing.Size(60, 17)
        Me.Lbl_MdTcpFc01RecordTimesCurrently.TabIndex = 105
        Me.Lbl_MdTcpFc01RecordTimesCurrently.Text = "目前次數"
        Me.Lbl_MdTcpFc01RecordTimesCurrently.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Lbl_MdTcpFc01RecordTimesCurrently.Visible = False
        '
        'Lbl_MdTcpFc01RecordTimes
        '
        Me.Lbl_MdTcpFc01RecordTimes.AutoSize = True
        Me.Lbl_MdTcpFc01RecordTimes.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdTcpFc01RecordTimes.Location = New System.Drawing.Point(15, 240)
        Me.Lbl_MdTcpFc01RecordTimes.Name = "Lbl_MdTcpFc01RecordTimes"
        Me.Lbl_MdTcpFc01RecordTimes.Size = New System.Drawing.Size(63, 17)
        Me.Lbl_MdTcpFc01RecordTimes.TabIndex = 104
        Me.Lbl_MdTcpFc01RecordTimes.Text = "連續 次數"
        Me.Lbl_MdTcpFc01RecordTimes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CkBox_MdTcpFc01Active
        '
        Me.CkBox_MdTcpFc01Active.AutoSize = True
        Me.CkBox_MdTcpFc01Active.BackColor = System.Drawing.Color.Silver
        Me.CkBox_MdTcpFc01Active.Location = New System.Drawing.Point(15, 160)
        Me.CkBox_MdTcpFc01Active.Name = "CkBox_MdTcpFc01Active"
        Me.CkBox_MdTcpFc01Active.Size = New System.Drawing.Size(80, 21)
        Me.CkBox_MdTcpFc01Active.TabIndex = 102
        Me.CkBox_MdTcpFc01Active.Text = "連續         "
        Me.CkBox_MdTcpFc01Active.UseVisualStyleBackColor = False
        '
        'Btn_MdTcpFc01ClearDgv
        '
        Me.Btn_MdTcpFc01ClearDgv.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Btn_MdTcpFc01ClearDgv.Location = New System.Drawing.Point(1000, 440)
        Me.Btn_MdTcpFc01ClearDgv.Name = "Btn_MdTcpFc01ClearDgv"
        Me.Btn_MdTcpFc01ClearDgv.Size = New System.Drawing.Size(114, 30)
        Me.Btn_MdTcpFc01ClearDgv.TabIndex = 101
        Me.Btn_MdTcpFc01ClearDgv.Text = "清除表格紀錄"
        Me.Btn_MdTcpFc01ClearDgv.UseVisualStyleBackColor = True
        '
        'Txt_MdTcpFc01ResultCrLf
        '
        Me.Txt_MdTcpFc01ResultCrLf.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdTcpFc01ResultCrLf.Location = New System.Drawing.Point(835, 20)
        Me.Txt_MdTcpFc01ResultCrLf.Multiline = True
        Me.Txt_MdTcpFc01ResultCrLf.Name = "Txt_MdTcpFc01ResultCrLf"
        Me.Txt_MdTcpFc01ResultCrLf.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Txt_MdTcpFc01ResultCrLf.Size = New System.Drawing.Size(98, 165)
        Me.Txt_MdTcpFc01ResultCrLf.TabIndex = 98
        Me.Txt_MdTcpFc01ResultCrLf.Visible = False
        '
        'Txt_MdTcpFc01Result
        '
        Me.Txt_MdTcpFc01Result.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdTcpFc01Result.Location = New System.Drawing.Point(719, 20)
        Me.Txt_MdTcpFc01Result.Multiline = True
        Me.Txt_MdTcpFc01Result.Name = "Txt_MdTcpFc01Result"
        Me.Txt_MdTcpFc01Result.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Txt_MdTcpFc01Result.Size = New System.Drawing.Size(110, 163)
        Me.Txt_MdTcpFc01Result.TabIndex = 93
        Me.Txt_MdTcpFc01Result.Visible = False
        '
        'Dgv_MdTcpFc01
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Dgv_MdTcpFc01.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.Dgv_MdTcpFc01.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_MdTcpFc01.DefaultCellStyle = DataGridViewCellStyle2
        Me.Dgv_MdTcpFc01.Location = New System.Drawing.Point(120, 100)
        Me.Dgv_MdTcpFc01.Name = "Dgv_MdTcpFc01"
        Me.Dgv_MdTcpFc01.RowTemplate.Height = 35
        Me.Dgv_MdTcpFc01.Size = New System.Drawing.Size(990, 330)
        Me.Dgv_MdTcpFc01.TabIndex = 100
        '
        'Txt_MdTcpFc01ReceiveMsg
        '
        Me.Txt_MdTcpFc01ReceiveMsg.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdTcpFc01ReceiveMsg.Location = New System.Drawing.Point(120, 507)
        Me.Txt_MdTcpFc01ReceiveMsg.Multiline = True
        Me.Txt_MdTcpFc01ReceiveMsg.Name = "Txt_MdTcpFc01ReceiveMsg"
        Me.Txt_MdTcpFc01ReceiveMsg.ReadOnly = True
        Me.Txt_MdTcpFc01ReceiveMsg.Size = New System.Drawing.Size(900, 27)
        Me.Txt_MdTcpFc01ReceiveMsg.TabIndex = 92
        '
        'Txt_MdTcpFc01SendMSg
        '
        Me.Txt_MdTcpFc01SendMSg.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdTcpFc01SendMSg.Location = New System.Drawing.Point(120, 480)
        Me.Txt_MdTcpFc01SendMSg.Name = "Txt_MdTcpFc01SendMSg"
        Me.Txt_MdTcpFc01SendMSg.ReadOnly = True
        Me.Txt_MdTcpFc01SendMSg.Size = New System.Drawing.Size(900, 29)
        Me.Txt_MdTcpFc01SendMSg.TabIndex = 91
        '
        'Btn_MdTcpFc01Read
        '
        Me.Btn_MdTcpFc01Read.AutoSize = True
        Me.Btn_MdTcpFc01Read.Location = New System.Drawing.Point(340, 60)
        Me.Btn_MdTcpFc01Read.Name = "Btn_MdTcpFc01Read"
        Me.Btn_MdTcpFc01Read.Size = New System.Drawing.Size(100, 27)
        Me.Btn_MdTcpFc01Read.TabIndex = 90
        Me.Btn_MdTcpFc01Read.Text = "讀取 資料"
        Me.Btn_MdTcpFc01Read.UseVisualStyleBackColor = True
        '
        'Lbl_MdTcpFc01ReceiveMsg
        '
        Me.Lbl_MdTcpFc01ReceiveMsg.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdTcpFc01ReceiveMsg.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_MdTcpFc01ReceiveMsg.Location = New System.Drawing.Point(21, 519)
        Me.Lbl_MdTcpFc01ReceiveMsg.Name = "Lbl_MdTcpFc01ReceiveMsg"
        Me.Lbl_MdTcpFc01ReceiveMsg.Size = New System.Drawing.Size(156, 26)
        Me.Lbl_MdTcpFc01ReceiveMsg.TabIndex = 85
        Me.Lbl_MdTcpFc01ReceiveMsg.Text = "Receiver Message"
        Me.Lbl_MdTcpFc01ReceiveMsg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_MdTcpFc01ReceiveMsg.Visible = False
        '
        'Lbl_MdTcpFc01SendMsg
        '
        Me.Lbl_MdTcpFc01SendMsg.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdTcpFc01SendMsg.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_MdTcpFc01SendMsg.Location = New System.Drawing.Point(21, 485)
        Me.Lbl_MdTcpFc01SendMsg.Name = "Lbl_MdTcpFc01SendMsg"
        Me.Lbl_MdTcpFc01SendMsg.Size = New System.Drawing.Size(106, 26)
        Me.Lbl_MdTcpFc01SendMsg.TabIndex = 84
        Me.Lbl_MdTcpFc01SendMsg.Text = "Send Message"
        Me.Lbl_MdTcpFc01SendMsg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_MdTcpFc01SendMsg.Visible = False
        '
        'TabPageTcpFc02
        '
        Me.TabPageTcpFc02.BackColor = System.Drawing.SystemColors.Control
        Me.TabPageTcpFc02.Controls.Add(Me.GpBox_MdTcpFc02)
        Me.TabPageTcpFc02.Location = New System.Drawing.Point(4, 26)
        Me.TabPageTcpFc02.Name = "TabPageTcpFc02"
        Me.TabPageTcpFc02.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageTcpFc02.Size = New System.Drawing.Size(1152, 610)
        Me.TabPageTcpFc02.TabIndex = 1
        Me.TabPageTcpFc02.Text = "02  Read Input Status  "
        '
        'GpBox_MdTcpFc02
        '
        Me.GpBox_MdTcpFc02.BackColor = System.Drawing.SystemColors.Control
        Me.GpBox_MdTcpFc02.Controls.Add(Me.CkBox_MdTcpFc02AutoSaveCsv)
        Me.GpBox_MdTcpFc02.Controls.Add(Me.RdBtn_MdTcpFc02Down)
        Me.GpBox_MdTcpFc02.Controls.Add(Me.RdBtn_MdTcpFc02Up)
        Me.GpBox_MdTcpFc02.Controls.Add(Me.Txt_MdTcpFc02SaveFileName)
        Me.GpBox_MdTcpFc02.Controls.Add(Me.Btn_MdTcpFc02SaveCsv)
        Me.GpBox_MdTcpFc02.Controls.Add(Me.NmrUD_MdTcpFc02Qty)
        Me.GpBox_MdTcpFc02.Controls.Add(Me.NmrUD_MdTcpFc02Address)
        Me.GpBox_MdTcpFc02.Controls.Add(Me.CkBox_MdTcpFc02Log)
        Me.GpBox_MdTcpFc02.Controls.Add(Me.Lbl_MdTcpFc02Qty)
        Me.GpBox_MdTcpFc02.Controls.Add(Me.Lbl_MdTcpFc02Address)
        Me.GpBox_MdTcpFc02.Controls.Add(Me.Lbl_MdTcpFc02RecordTimesCurrently)
        Me.GpBox_MdTcpFc02.Controls.Add(Me.Btn_MdTcpFc02ClearDgv)
        Me.GpBox_MdTcpFc02.Controls.Add(Me.txtResult_FC02_CRLF)
        Me.GpBox_MdTcpFc02.Controls.Add(Me.Txt_MdTcpFc02Result)
        Me.GpBox_MdTcpFc02.Controls.Add(Me.Dgv_MdTcpFc02)
        Me.GpBox_MdTcpFc02.Controls.Add(Me.Btn_MdTcpFc02Read)
        Me.GpBox_MdTcpFc02.Location = New System.Drawing.Point(15, 15)
        Me.GpBox_MdTcpFc02.Name = "GpBox_MdTcpFc02"
        Me.GpBox_MdTcpFc02.Size = New System.Drawing.Size(1125, 550)
        Me.GpBox_MdTcpFc02.TabIndex = 72
        Me.GpBox_MdTcpFc02.TabStop = False
        Me.GpBox_MdTcpFc02.Text = "02 Read Input Status"
        Me.GpBox_MdTcpFc02.Visible = False
        '
        'CkBox_MdTcpFc02AutoSaveCsv
        '
        Me.CkBox_MdTcpFc02AutoSaveCsv.AutoSize = True
        Me.CkBox_MdTcpFc02AutoSaveCsv.BackColor = System.Drawing.Color.Silver
        Me.CkBox_MdTcpFc02AutoSaveCsv.Location = New System.Drawing.Point(390, 440)
        Me.CkBox_MdTcpFc02AutoSaveCsv.Name = "CkBox_MdTcpFc02AutoSaveCsv"
        Me.CkBox_MdTcpFc02AutoSaveCsv.Size = New System.Drawing.Size(79, 21)
        Me.CkBox_MdTcpFc02AutoSaveCsv.TabIndex = 133
        Me.CkBox_MdTcpFc02AutoSaveCsv.Text = "自動存檔"
        Me.CkBox_MdTcpFc02AutoSaveCsv.UseVisualStyleBackColor = False
        '
        'RdBtn_MdTcpFc02Down
        '
        Me.RdBtn_MdTcpFc02Down.AutoSize = True
        Me.RdBtn_MdTcpFc02Down.BackColor = System.Drawing.SystemColors.Control
        Me.RdBtn_MdTcpFc02Down.Checked = True
        Me.RdBtn_MdTcpFc02Down.Location = New System.Drawing.Point(15, 400)
        Me.RdBtn_MdTcpFc02Down.Name = "RdBtn_MdTcpFc02Down"
        Me.RdBtn_MdTcpFc02Down.Size = New System.Drawing.Size(81, 21)
        Me.RdBtn_MdTcpFc02Down.TabIndex = 130
        Me.RdBtn_MdTcpFc02Down.TabStop = True
        Me.RdBtn_MdTcpFc02Down.Text = "最新 置底"
        Me.RdBtn_MdTcpFc02Down.UseVisualStyleBackColor = False
        '
        'RdBtn_MdTcpFc02Up
        '
        Me.RdBtn_MdTcpFc02Up.AutoSize = True
        Me.RdBtn_MdTcpFc02Up.BackColor = System.Drawing.SystemColors.Control
        Me.RdBtn_MdTcpFc02Up.Location = New System.Drawing.Point(15, 100)
        Me.RdBtn_MdTcpFc02Up.Name = "RdBtn_MdTcpFc02Up"
        Me.RdBtn_MdTcpFc02Up.Size = New System.Drawing.Size(81, 21)
        Me.RdBtn_MdTcpFc02Up.TabIndex = 129
        Me.RdBtn_MdTcpFc02Up.Text = "最新 置頂"
        Me.RdBtn_MdTcpFc02Up.UseVisualStyleBackColor = False
        '
        'Txt_MdTcpFc02SaveFileName
        '
        Me.Txt_MdTcpFc02SaveFileName.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdTcpFc02SaveFileName.Location = New System.Drawing.Point(490, 440)
        Me.Txt_MdTcpFc02SaveFileName.Name = "Txt_MdTcpFc02SaveFileName"
        Me.Txt_MdTcpFc02SaveFileName.ReadOnly = True
        Me.Txt_MdTcpFc02SaveFileName.Size = New System.Drawing.Size(388, 27)
        Me.Txt_MdTcpFc02SaveFileName.TabIndex = 126
        Me.Txt_MdTcpFc02SaveFileName.Text = "TCP_FC02_YYYYMMDD_hhmmss.CSV"
        '
        'Btn_MdTcpFc02SaveCsv
        '
        Me.Btn_MdTcpFc02SaveCsv.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Btn_MdTcpFc02SaveCsv.Location = New System.Drawing.Point(890, 440)
        Me.Btn_MdTcpFc02SaveCsv.Name = "Btn_MdTcpFc02SaveCsv"
        Me.Btn_MdTcpFc02SaveCsv.Size = New System.Drawing.Size(100, 30)
        Me.Btn_MdTcpFc02SaveCsv.TabIndex = 125
        Me.Btn_MdTcpFc02SaveCsv.Text = "Save to CSV"
        Me.Btn_MdTcpFc02SaveCsv.UseVisualStyleBackColor = True
        '
        'NmrUD_MdTcpFc02Qty
        '
        Me.NmrUD_MdTcpFc02Qty.AutoSize = True
        Me.NmrUD_MdTcpFc02Qty.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdTcpFc02Qty.Location = New System.Drawing.Point(230, 60)
        Me.NmrUD_MdTcpFc02Qty.Maximum = New Decimal(New Integer() {383, 0, 0, 0})
        Me.NmrUD_MdTcpFc02Qty.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_MdTcpFc02Qty.Name = "NmrUD_MdTcpFc02Qty"
        Me.NmrUD_MdTcpFc02Qty.Size = New System.Drawing.Size(90, 26)
        Me.NmrUD_MdTcpFc02Qty.TabIndex = 116
        Me.NmrUD_MdTcpFc02Qty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdTcpFc02Qty.Value = New Decimal(New Integer() {383, 0, 0, 0})
        '
        'NmrUD_MdTcpFc02Address
        '
        Me.NmrUD_MdTcpFc02Address.AutoSize = True
        Me.NmrUD_MdTcpFc02Address.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdTcpFc02Address.Location = New System.Drawing.Point(120, 60)
        Me.NmrUD_MdTcpFc02Address.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NmrUD_MdTcpFc02Address.Name = "NmrUD_MdTcpFc02Address"
        Me.NmrUD_MdTcpFc02Address.Size = New System.Drawing.Size(90, 26)
        Me.NmrUD_MdTcpFc02Address.TabIndex = 115
        Me.NmrUD_MdTcpFc02Address.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CkBox_MdTcpFc02Log
        '
        Me.CkBox_MdTcpFc02Log.AutoSize = True
        Me.CkBox_MdTcpFc02Log.BackColor = System.Drawing.Color.Silver
        Me.CkBox_MdTcpFc02Log.Location = New System.Drawing.Point(15, 190)
        Me.CkBox_MdTcpFc02Log.Name = "CkBox_MdTcpFc02Log"
        Me.CkBox_MdTcpFc02Log.Size = New System.Drawing.Size(82, 21)
        Me.CkBox_MdTcpFc02Log.TabIndex = 114
        Me.CkBox_MdTcpFc02Log.Text = "連續 紀錄"
        Me.CkBox_MdTcpFc02Log.UseVisualStyleBackColor = False
        '
        'Lbl_MdTcpFc02Qty
        '
        Me.Lbl_MdTcpFc02Qty.AutoSize = True
        Me.Lbl_MdTcpFc02Qty.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdTcpFc02Qty.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_MdTcpFc02Qty.Location = New System.Drawing.Point(230, 30)
        Me.Lbl_MdTcpFc02Qty.Name = "Lbl_MdTcpFc02Qty"
        Me.Lbl_MdTcpFc02Qty.Size = New System.Drawing.Size(60, 17)
        Me.Lbl_MdTcpFc02Qty.TabIndex = 113
        Me.Lbl_MdTcpFc02Qty.Text = "讀取數量"
        Me.Lbl_MdTcpFc02Qty.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdTcpFc02Address
        '
        Me.Lbl_MdTcpFc02Address.AutoSize = True
        Me.Lbl_MdTcpFc02Address.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdTcpFc02Address.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_MdTcpFc02Address.Location = New System.Drawing.Point(120, 30)
        Me.Lbl_MdTcpFc02Address.Name = "Lbl_MdTcpFc02Address"
        Me.Lbl_MdTcpFc02Address.Size = New System.Drawing.Size(34, 17)
        Me.Lbl_MdTcpFc02Address.TabIndex = 112
        Me.Lbl_MdTcpFc02Address.Tag = ""
        Me.Lbl_MdTcpFc02Address.Text = "位址"
        Me.Lbl_MdTcpFc02Address.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdTcpFc02RecordTimesCurrently
        '
        Me.Lbl_MdTcpFc02RecordTimesCurrently.AutoSize = True
        Me.Lbl_MdTcpFc02RecordTimesCurrently.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdTcpFc02RecordTimesCurrently.Location = New System.Drawing.Point(1026, 480)
        Me.Lbl_MdTcpFc02RecordTimesCurrently.Name = "Lbl_MdTcpFc02RecordTimesCurrently"
        Me.Lbl_MdTcpFc02RecordTimesCurrently.Size = New System.Drawing.Size(60, 17)
        Me.Lbl_MdTcpFc02RecordTimesCurrently.TabIndex = 105
        Me.Lbl_MdTcpFc02RecordTimesCurrently.Text = "目前次數"
        Me.Lbl_MdTcpFc02RecordTimesCurrently.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Btn_MdTcpFc02ClearDgv
        '
        Me.Btn_MdTcpFc02ClearDgv.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Btn_MdTcpFc02ClearDgv.Location = New System.Drawing.Point(1000, 440)
        Me.Btn_MdTcpFc02ClearDgv.Name = "Btn_MdTcpFc02ClearDgv"
        Me.Btn_MdTcpFc02ClearDgv.Size = New System.Drawing.Size(114, 30)
        Me.Btn_MdTcpFc02ClearDgv.TabIndex = 101
        Me.Btn_MdTcpFc02ClearDgv.Text = "清除表格紀錄"
        Me.Btn_MdTcpFc02ClearDgv.UseVisualStyleBackColor = True
        '
        'txtResult_FC02_CRLF
        '
        Me.txtResult_FC02_CRLF.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtResult_FC02_CRLF.Location = New System.Drawing.Point(892, 21)
        Me.txtResult_FC02_CRLF.Multiline = True
        Me.txtResult_FC02_CRLF.Name = "txtResult_FC02_CRLF"
        Me.txtResult_FC02_CRLF.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtResult_FC02_CRLF.Size = New System.Drawing.Size(98, 165)
        Me.txtResult_FC02_CRLF.TabIndex = 98
        Me.txtResult_FC02_CRLF.Visible = False
        '
        'Txt_MdTcpFc02Result
        '
        Me.Txt_MdTcpFc02Result.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdTcpFc02Result.Location = New System.Drawing.Point(776, 26)
        Me.Txt_MdTcpFc02Result.Multiline = True
        Me.Txt_MdTcpFc02Result.Name = "Txt_MdTcpFc02Result"
        Me.Txt_MdTcpFc02Result.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Txt_MdTcpFc02Result.Size = New System.Drawing.Size(110, 163)
        Me.Txt_MdTcpFc02Result.TabIndex = 93
        Me.Txt_MdTcpFc02Result.Visible = False
        '
        'Dgv_MdTcpFc02
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Dgv_MdTcpFc02.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle3
        Me.Dgv_MdTcpFc02.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_MdTcpFc02.DefaultCellStyle = DataGridViewCellStyle4
        Me.Dgv_MdTcpFc02.Location = New System.Drawing.Point(120, 100)
        Me.Dgv_MdTcpFc02.Name = "Dgv_MdTcpFc02"
        Me.Dgv_MdTcpFc02.RowTemplate.Height = 24
        Me.Dgv_MdTcpFc02.Size = New System.Drawing.Size(990, 330)
        Me.Dgv_MdTcpFc02.TabIndex = 100
        '
        'Btn_MdTcpFc02Read
        '
        Me.Btn_MdTcpFc02Read.AutoSize = True
        Me.Btn_MdTcpFc02Read.Location = New System.Drawing.Point(340, 60)
        Me.Btn_MdTcpFc02Read.Name = "Btn_MdTcpFc02Read"
        Me.Btn_MdTcpFc02Read.Size = New System.Drawing.Size(100, 27)
        Me.Btn_MdTcpFc02Read.TabIndex = 90
        Me.Btn_MdTcpFc02Read.Text = "讀取 資料"
        Me.Btn_MdTcpFc02Read.UseVisualStyleBackColor = True
        '
        'TabPageTcpFc03
        '
        Me.TabPageTcpFc03.BackColor = System.Drawing.SystemColors.Control
        Me.TabPageTcpFc03.Controls.Add(Me.GpBox_MdTcpFc03)
        Me.TabPageTcpFc03.Location = New System.Drawing.Point(4, 26)
        Me.TabPageTcpFc03.Name = "TabPageTcpFc03"
        Me.TabPageTcpFc03.Size = New System.Drawing.Size(1152, 610)
        Me.TabPageTcpFc03.TabIndex = 2
        Me.TabPageTcpFc03.Text = "03  Read Holding Registers  "
        '
        'GpBox_MdTcpFc03
        '
        Me.GpBox_MdTcpFc03.BackColor = System.Drawing.SystemColors.Control
        Me.GpBox_MdTcpFc03.Controls.Add(Me.CkBox_MdTcpFc03AutoSaveCsv)
        Me.GpBox_MdTcpFc03.Controls.Add(Me.Lbl_MdTcpFc03SamplingSec)
        Me.GpBox_MdTcpFc03.Controls.Add(Me.NmrUD_MdTcpFc03SamplingSec)
        Me.GpBox_MdTcpFc03.Controls.Add(Me.RdBtn_MdTcpFc03Down)
        Me.GpBox_MdTcpFc03.Controls.Add(Me.RdBtn_MdTcpFc03Up)
        Me.GpBox_MdTcpFc03.Controls.Add(Me.Txt_MdTcpFc03SaveFileName)
        Me.GpBox_MdTcpFc03.Controls.Add(Me.Btn_MdTcpFc03SaveCsv)
        Me.GpBox_MdTcpFc03.Controls.Add(Me.NmrUD_MdTcpFc03RecordTimes)
        Me.GpBox_MdTcpFc03.Controls.Add(Me.NmrUD_MdTcpFc03Qty)
        Me.GpBox_MdTcpFc03.Controls.Add(Me.NmrUD_MdTcpFc03Address)
        Me.GpBox_MdTcpFc03.Controls.Add(Me.CkBox_MdTcpFc03Active)
        Me.GpBox_MdTcpFc03.Controls.Add(Me.Lbl_MdTcpFc03Qty)
        Me.GpBox_MdTcpFc03.Controls.Add(Me.Lbl_MdTcpFc03Address)
        Me.GpBox_MdTcpFc03.Controls.Add(Me.Lbl_MdTcpFc03RecordTimesCurrently)
        Me.GpBox_MdTcpFc03.Controls.Add(Me.Lbl_MdTcpFc03RecordTimes)
        Me.GpBox_MdTcpFc03.Controls.Add(Me.CkBox_MdTcpFc03Log)
        Me.GpBox_MdTcpFc03.Controls.Add(Me.Btn_MdTcpFc03ClearDgv)
        Me.GpBox_MdTcpFc03.Controls.Add(Me.Txt_MdTcpFc03Result3)
        Me.GpBox_MdTcpFc03.Controls.Add(Me.Txt_MdTcpFc03Result2)
        Me.GpBox_MdTcpFc03.Controls.Add(Me.Txt_MdTcpFc03Result1)
        Me.GpBox_MdTcpFc03.Controls.Add(Me.Dgv_MdTcpFc03)
        Me.GpBox_MdTcpFc03.Controls.Add(Me.Txt_MdTcpFc03ReceiveMsg)
        Me.GpBox_MdTcpFc03.Controls.Add(Me.Txt_MdTcpFc03SendMSg)
        Me.GpBox_MdTcpFc03.Controls.Add(Me.Btn_MdTcpFc03Read)
        Me.GpBox_MdTcpFc03.Controls.Add(Me.Lbl_MdTcpFc03ReceiveMsg)
        Me.GpBox_MdTcpFc03.Controls.Add(Me.Lbl_MdTcpFc03SendMsg)
        Me.GpBox_MdTcpFc03.Location = New System.Drawing.Point(15, 15)
        Me.GpBox_MdTcpFc03.Name = "GpBox_MdTcpFc03"
        Me.GpBox_MdTcpFc03.Size = New System.Drawing.Size(1125, 550)
        Me.GpBox_MdTcpFc03.TabIndex = 71
        Me.GpBox_MdTcpFc03.TabStop = False
        Me.GpBox_MdTcpFc03.Text = "03  Read Holding Registers"
        '
        'CkBox_MdTcpFc03AutoSaveCsv
        '
        Me.CkBox_MdTcpFc03AutoSaveCsv.AutoSize = True
        Me.CkBox_MdTcpFc03AutoSaveCsv.BackColor = System.Drawing.Color.Silver
        Me.CkBox_MdTcpFc03AutoSaveCsv.Location = New System.Drawing.Point(390, 440)
        Me.CkBox_MdTcpFc03AutoSaveCsv.Name = "CkBox_MdTcpFc03AutoSaveCsv"
        Me.CkBox_MdTcpFc03AutoSaveCsv.Size = New System.Drawing.Size(79, 21)
        Me.CkBox_MdTcpFc03AutoSaveCsv.TabIndex = 129
        Me.CkBox_MdTcpFc03AutoSaveCsv.Text = "自動存檔"
        Me.CkBox_MdTcpFc03AutoSaveCsv.UseVisualStyleBackColor = False
        '
        'Lbl_MdTcpFc03SamplingSec
        '
        Me.Lbl_MdTcpFc03SamplingSec.AutoSize = True
        Me.Lbl_MdTcpFc03SamplingSec.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdTcpFc03SamplingSec.Location = New System.Drawing.Point(15, 310)
        Me.Lbl_MdTcpFc03SamplingSec.Name = "Lbl_MdTcpFc03SamplingSec"
        Me.Lbl_MdTcpFc03SamplingSec.Size = New System.Drawing.Size(63, 17)
        Me.Lbl_MdTcpFc03SamplingSec.TabIndex = 128
        Me.Lbl_MdTcpFc03SamplingSec.Text = "間隔 秒數"
        Me.Lbl_MdTcpFc03SamplingSec.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NmrUD_MdTcpFc03SamplingSec
        '
        Me.NmrUD_MdTcpFc03SamplingSec.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdTcpFc03SamplingSec.Location = New System.Drawing.Point(15, 330)
        Me.NmrUD_MdTcpFc03SamplingSec.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NmrUD_MdTcpFc03SamplingSec.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_MdTcpFc03SamplingSec.Name = "NmrUD_MdTcpFc03SamplingSec"
        Me.NmrUD_MdTcpFc03SamplingSec.Size = New System.Drawing.Size(75, 26)
        Me.NmrUD_MdTcpFc03SamplingSec.TabIndex = 127
        Me.NmrUD_MdTcpFc03SamplingSec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdTcpFc03SamplingSec.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'RdBtn_MdTcpFc03Down
        '
        Me.RdBtn_MdTcpFc03Down.AutoSize = True
        Me.RdBtn_MdTcpFc03Down.BackColor = System.Drawing.SystemColors.Control
        Me.RdBtn_MdTcpFc03Down.Checked = True
        Me.RdBtn_MdTcpFc03Down.Location = New System.Drawing.Point(15, 400)
        Me.RdBtn_MdTcpFc03Down.Name = "RdBtn_MdTcpFc03Down"
        Me.RdBtn_MdTcpFc03Down.Size = New System.Drawing.Size(81, 21)
        Me.RdBtn_MdTcpFc03Down.TabIndex = 126
        Me.RdBtn_MdTcpFc03Down.TabStop = True
        Me.RdBtn_MdTcpFc03Down.Text = "最新 置底"
        Me.RdBtn_MdTcpFc03Down.UseVisualStyleBackColor = False
        '
        'RdBtn_MdTcpFc03Up
        '
        Me.RdBtn_MdTcpFc03Up.AutoSize = True
        Me.RdBtn_MdTcpFc03Up.BackColor = System.Drawing.SystemColors.Control
        Me.RdBtn_MdTcpFc03Up.Location = New System.Drawing.Point(15, 100)
        Me.RdBtn_MdTcpFc03Up.Name = "RdBtn_MdTcpFc03Up"
        Me.RdBtn_MdTcpFc03Up.Size = New System.Drawing.Size(81, 21)
        Me.RdBtn_MdTcpFc03Up.TabIndex = 125
        Me.RdBtn_MdTcpFc03Up.Text = "最新 置頂"
        Me.RdBtn_MdTcpFc03Up.UseVisualStyleBackColor = False
        '
        'Txt_MdTcpFc03SaveFileName
        '
        Me.Txt_MdTcpFc03SaveFileName.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdTcpFc03SaveFileName.Location = New System.Drawing.Point(490, 440)
        Me.Txt_MdTcpFc03SaveFileName.Name = "Txt_MdTcpFc03SaveFileName"
        Me.Txt_MdTcpFc03SaveFileName.ReadOnly = True
        Me.Txt_MdTcpFc03SaveFileName.Size = New System.Drawing.Size(388, 27)
        Me.Txt_MdTcpFc03SaveFileName.TabIndex = 124
        Me.Txt_MdTcpFc03SaveFileName.Text = "TCP_FC03_YYYYMMDD_hhmmss.CSV"
        '
        'Btn_MdTcpFc03SaveCsv
        '
        Me.Btn_MdTcpFc03SaveCsv.AutoSize = True
        Me.Btn_MdTcpFc03SaveCsv.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Btn_MdTcpFc03SaveCsv.Location = New System.Drawing.Point(890, 440)
        Me.Btn_MdTcpFc03SaveCsv.Name = "Btn_MdTcpFc03SaveCsv"
        Me.Btn_MdTcpFc03SaveCsv.Size = New System.Drawing.Size(100, 30)
        Me.Btn_MdTcpFc03SaveCsv.TabIndex = 122
        Me.Btn_MdTcpFc03SaveCsv.Text = "Save to CSV"
        Me.Btn_MdTcpFc03SaveCsv.UseVisualStyleBackColor = True
        '
        'NmrUD_MdTcpFc03RecordTimes
        '
        Me.NmrUD_MdTcpFc03RecordTimes.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdTcpFc03RecordTimes.Location = New System.Drawing.Point(15, 260)
        Me.NmrUD_MdTcpFc03RecordTimes.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NmrUD_MdTcpFc03RecordTimes.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_MdTcpFc03RecordTimes.Name = "NmrUD_MdTcpFc03RecordTimes"
        Me.NmrUD_MdTcpFc03RecordTimes.Size = New System.Drawing.Size(75, 26)
        Me.NmrUD_MdTcpFc03RecordTimes.TabIndex = 121
        Me.NmrUD_MdTcpFc03RecordTimes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdTcpFc03RecordTimes.Value = New Decimal(New Integer() {999, 0, 0, 0})
        '
        'NmrUD_MdTcpFc03Qty
        '
        Me.NmrUD_MdTcpFc03Qty.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdTcpFc03Qty.Location = New System.Drawing.Point(230, 60)
        Me.NmrUD_MdTcpFc03Qty.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NmrUD_MdTcpFc03Qty.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_MdTcpFc03Qty.Name = "NmrUD_MdTcpFc03Qty"
        Me.NmrUD_MdTcpFc03Qty.Size = New System.Drawing.Size(90, 26)
        Me.NmrUD_MdTcpFc03Qty.TabIndex = 120
        Me.NmrUD_MdTcpFc03Qty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdTcpFc03Qty.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NmrUD_MdTcpFc03Address
        '
        Me.NmrUD_MdTcpFc03Address.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdTcpFc03Address.Location = New System.Drawing.Point(120, 60)
        Me.NmrUD_MdTcpFc03Address.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NmrUD_MdTcpFc03Address.Name = "NmrUD_MdTcpFc03Address"
        Me.NmrUD_MdTcpFc03Address.Size = New System.Drawing.Size(90, 26)
        Me.NmrUD_MdTcpFc03Address.TabIndex = 119
        Me.NmrUD_MdTcpFc03Address.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CkBox_MdTcpFc03Active
        '
        Me.CkBox_MdTcpFc03Active.AutoSize = True
        Me.CkBox_MdTcpFc03Active.BackColor = System.Drawing.Color.Silver
        Me.CkBox_MdTcpFc03Active.Location = New System.Drawing.Point(15, 160)
        Me.CkBox_MdTcpFc03Active.Name = "CkBox_MdTcpFc03Active"
        Me.CkBox_MdTcpFc03Active.Size = New System.Drawing.Size(80, 21)
        Me.CkBox_MdTcpFc03Active.TabIndex = 110
        Me.CkBox_MdTcpFc03Active.Text = "連續         "
        Me.CkBox_MdTcpFc03Active.UseVisualStyleBackColor = False
        '
        'Lbl_MdTcpFc03Qty
        '
        Me.Lbl_MdTcpFc03Qty.AutoSize = True
        Me.Lbl_MdTcpFc03Qty.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdTcpFc03Qty.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_MdTcpFc03Qty.Location = New System.Drawing.Point(230, 30)
        Me.Lbl_MdTcpFc03Qty.Name = "Lbl_MdTcpFc03Qty"
        Me.Lbl_MdTcpFc03Qty.Size = New System.Drawing.Size(60, 17)
        Me.Lbl_MdTcpFc03Qty.TabIndex = 109
        Me.Lbl_MdTcpFc03Qty.Text = "讀取數量"
        Me.Lbl_MdTcpFc03Qty.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdTcpFc03Address
        '
        Me.Lbl_MdTcpFc03Address.AutoSize = True
        Me.Lbl_MdTcpFc03Address.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdTcpFc03Address.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_MdTcpFc03Address.Location = New System.Drawing.Point(120, 30)
        Me.Lbl_MdTcpFc03Address.Name = "Lbl_MdTcpFc03Address"
        Me.Lbl_MdTcpFc03Address.Size = New System.Drawing.Size(34, 17)
        Me.Lbl_MdTcpFc03Address.TabIndex = 108
        Me.Lbl_MdTcpFc03Address.Text = "位址"
        Me.Lbl_MdTcpFc03Address.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdTcpFc03RecordTimesCurrently
        '
        Me.Lbl_MdTcpFc03RecordTimesCurrently.AutoSize = True
        Me.Lbl_MdTcpFc03RecordTimesCurrently.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdTcpFc03RecordTimesCurrently.Location = New System.Drawing.Point(1008, 479)
        Me.Lbl_MdTcpFc03RecordTimesCurrently.Name = "Lbl_MdTcpFc03RecordTimesCurrently"
        Me.Lbl_MdTcpFc03RecordTimesCurrently.Size = New System.Drawing.Size(60, 17)
        Me.Lbl_MdTcpFc03RecordTimesCurrently.TabIndex = 105
        Me.Lbl_MdTcpFc03RecordTimesCurrently.Text = "目前次數"
        Me.Lbl_MdTcpFc03RecordTimesCurrently.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Lbl_MdTcpFc03RecordTimesCurrently.Visible = False
        '
        'Lbl_MdTcpFc03RecordTimes
        '
        Me.Lbl_MdTcpFc03RecordTimes.AutoSize = True
        Me.Lbl_MdTcpFc03RecordTimes.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdTcpFc03RecordTimes.Location = New System.Drawing.Point(15, 240)
        Me.Lbl_MdTcpFc03RecordTimes.Name = "Lbl_MdTcpFc03RecordTimes"
        Me.Lbl_MdTcpFc03RecordTimes.Size = New System.Drawing.Size(63, 17)
        Me.Lbl_MdTcpFc03RecordTimes.TabIndex = 104
        Me.Lbl_MdTcpFc03RecordTimes.Text = "連續 次數"
        Me.Lbl_MdTcpFc03RecordTimes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CkBox_MdTcpFc03Log
        '
        Me.CkBox_MdTcpFc03Log.AutoSize = True
        Me.CkBox_MdTcpFc03Log.BackColor = System.Drawing.Color.Silver
        Me.CkBox_MdTcpFc03Log.Location = New System.Drawing.Point(15, 190)
        Me.CkBox_MdTcpFc03Log.Name = "CkBox_MdTcpFc03Log"
        Me.CkBox_MdTcpFc03Log.Size = New System.Drawing.Size(82, 21)
        Me.CkBox_MdTcpFc03Log.TabIndex = 102
        Me.CkBox_MdTcpFc03Log.Text = "連續 紀錄"
        Me.CkBox_MdTcpFc03Log.UseVisualStyleBackColor = False
        '
        'Btn_MdTcpFc03ClearDgv
        '
        Me.Btn_MdTcpFc03ClearDgv.AutoSize = True
        Me.Btn_MdTcpFc03ClearDgv.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Btn_MdTcpFc03ClearDgv.Location = New System.Drawing.Point(1000, 440)
        Me.Btn_MdTcpFc03ClearDgv.Name = "Btn_MdTcpFc03ClearDgv"
        Me.Btn_MdTcpFc03ClearDgv.Size = New System.Drawing.Size(114, 30)
        Me.Btn_MdTcpFc03ClearDgv.TabIndex = 101
        Me.Btn_MdTcpFc03ClearDgv.Text = "清除表格紀錄"
        Me.Btn_MdTcpFc03ClearDgv.UseVisualStyleBackColor = True
        '
        'Txt_MdTcpFc03Result3
        '
        Me.Txt_MdTcpFc03Result3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdTcpFc03Result3.Location = New System.Drawing.Point(1012, 26)
        Me.Txt_MdTcpFc03Result3.Multiline = True
        Me.Txt_MdTcpFc03Result3.Name = "Txt_MdTcpFc03Result3"
        Me.Txt_MdTcpFc03Result3.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Txt_MdTcpFc03Result3.Size = New System.Drawing.Size(90, 133)
        Me.Txt_MdTcpFc03Result3.TabIndex = 99
        Me.Txt_MdTcpFc03Result3.Visible = False
        '
        'Txt_MdTcpFc03Result2
        '
        Me.Txt_MdTcpFc03Result2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdTcpFc03Result2.Location = New System.Drawing.Point(912, 26)
        Me.Txt_MdTcpFc03Result2.Multiline = True
        Me.Txt_MdTcpFc03Result2.Name = "Txt_MdTcpFc03Result2"
        Me.Txt_MdTcpFc03Result2.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Txt_MdTcpFc03Result2.Size = New System.Drawing.Size(90, 133)
        Me.Txt_MdTcpFc03Result2.TabIndex = 98
        Me.Txt_MdTcpFc03Result2.Visible = False
        '
        'Txt_MdTcpFc03Result1
        '
        Me.Txt_MdTcpFc03Result1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdTcpFc03Result1.Location = New System.Drawing.Point(819, 26)
        Me.Txt_MdTcpFc03Result1.Multiline = True
        Me.Txt_MdTcpFc03Result1.Name = "Txt_MdTcpFc03Result1"
        Me.Txt_MdTcpFc03Result1.Size = New System.Drawing.Size(87, 133)
        Me.Txt_MdTcpFc03Result1.TabIndex = 93
        Me.Txt_MdTcpFc03Result1.Visible = False
        '
        'Dgv_MdTcpFc03
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Dgv_MdTcpFc03.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.Dgv_MdTcpFc03.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.Dgv_MdTcpFc03.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.Disable
        Me.Dgv_MdTcpFc03.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Sunken
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle6.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle6.NullValue = Nothing
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_MdTcpFc03.DefaultCellStyle = DataGridViewCellStyle6
        Me.Dgv_MdTcpFc03.Location = New System.Drawing.Point(120, 100)
        Me.Dgv_MdTcpFc03.Name = "Dgv_MdTcpFc03"
        Me.Dgv_MdTcpFc03.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Dgv_MdTcpFc03.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.NullValue = Nothing
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Dgv_MdTcpFc03.RowHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.Dgv_MdTcpFc03.RowTemplate.Height = 24
        Me.Dgv_MdTcpFc03.Size = New System.Drawing.Size(990, 330)
        Me.Dgv_MdTcpFc03.TabIndex = 100
        '
        'Txt_MdTcpFc03ReceiveMsg
        '
        Me.Txt_MdTcpFc03ReceiveMsg.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdTcpFc03ReceiveMsg.Location = New System.Drawing.Point(120, 507)
        Me.Txt_MdTcpFc03ReceiveMsg.Multiline = True
        Me.Txt_MdTcpFc03ReceiveMsg.Name = "Txt_MdTcpFc03ReceiveMsg"
        Me.Txt_MdTcpFc03ReceiveMsg.ReadOnly = True
        Me.Txt_MdTcpFc03ReceiveMsg.Size = New System.Drawing.Size(900, 27)
        Me.Txt_MdTcpFc03ReceiveMsg.TabIndex = 92
        '
        'Txt_MdTcpFc03SendMSg
        '
        Me.Txt_MdTcpFc03SendMSg.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdTcpFc03SendMSg.Location = New System.Drawing.Point(120, 480)
        Me.Txt_MdTcpFc03SendMSg.Name = "Txt_MdTcpFc03SendMSg"
        Me.Txt_MdTcpFc03SendMSg.ReadOnly = True
        Me.Txt_MdTcpFc03SendMSg.Size = New System.Drawing.Size(900, 29)
        Me.Txt_MdTcpFc03SendMSg.TabIndex = 91
        '
        'Btn_MdTcpFc03Read
        '
        Me.Btn_MdTcpFc03Read.AutoSize = True
        Me.Btn_MdTcpFc03Read.Location = New System.Drawing.Point(340, 60)
        Me.Btn_MdTcpFc03Read.Name = "Btn_MdTcpFc03Read"
        Me.Btn_MdTcpFc03Read.Size = New System.Drawing.Size(100, 27)
        Me.Btn_MdTcpFc03Read.TabIndex = 90
        Me.Btn_MdTcpFc03Read.Text = "讀取 資料"
        Me.Btn_MdTcpFc03Read.UseVisualStyleBackColor = True
        '
        'Lbl_MdTcpFc03ReceiveMsg
        '
        Me.Lbl_MdTcpFc03ReceiveMsg.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdTcpFc03ReceiveMsg.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_MdTcpFc03ReceiveMsg.Location = New System.Drawing.Point(11, 516)
        Me.Lbl_MdTcpFc03ReceiveMsg.Name = "Lbl_MdTcpFc03ReceiveMsg"
        Me.Lbl_MdTcpFc03ReceiveMsg.Size = New System.Drawing.Size(156, 26)
        Me.Lbl_MdTcpFc03ReceiveMsg.TabIndex = 85
        Me.Lbl_MdTcpFc03ReceiveMsg.Text = "Receiver Message"
        Me.Lbl_MdTcpFc03ReceiveMsg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_MdTcpFc03ReceiveMsg.Visible = False
        '
        'Lbl_MdTcpFc03SendMsg
        '
        Me.Lbl_MdTcpFc03SendMsg.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdTcpFc03SendMsg.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_MdTcpFc03SendMsg.Location = New System.Drawing.Point(11, 480)
        Me.Lbl_MdTcpFc03SendMsg.Name = "Lbl_MdTcpFc03SendMsg"
        Me.Lbl_MdTcpFc03SendMsg.Size = New System.Drawing.Size(156, 26)
        Me.Lbl_MdTcpFc03SendMsg.TabIndex = 84
        Me.Lbl_MdTcpFc03SendMsg.Text = "Send Message"
        Me.Lbl_MdTcpFc03SendMsg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_MdTcpFc03SendMsg.Visible = False
        '
        'TabPageTcpFc04
        '
        Me.TabPageTcpFc04.BackColor = System.Drawing.SystemColors.Control
        Me.TabPageTcpFc04.Controls.Add(Me.GpBox_MdTcpFc04)
        Me.TabPageTcpFc04.Location = New System.Drawing.Point(4, 26)
        Me.TabPageTcpFc04.Name = "TabPageTcpFc04"
        Me.TabPageTcpFc04.Size = New System.Drawing.Size(1152, 610)
        Me.TabPageTcpFc04.TabIndex = 3
        Me.TabPageTcpFc04.Text = "04  Read Input Registers  "
        '
        'GpBox_MdTcpFc04
        '
        Me.GpBox_MdTcpFc04.BackColor = System.Drawing.SystemColors.Control
        Me.GpBox_MdTcpFc04.Controls.Add(Me.CkBox_MdTcpFc04AutoSaveCsv)
        Me.GpBox_MdTcpFc04.Controls.Add(Me.Lbl_MdTcpFc04SamplingSec)
        Me.GpBox_MdTcpFc04.Controls.Add(Me.NmrUD_MdTcpFc04SamplingSec)
        Me.GpBox_MdTcpFc04.Controls.Add(Me.RdBtn_MdTcpFc04Down)
        Me.GpBox_MdTcpFc04.Controls.Add(Me.RdBtn_MdTcpFc04Up)
        Me.GpBox_MdTcpFc04.Controls.Add(Me.Txt_MdTcpFc04SaveFileName)
        Me.GpBox_MdTcpFc04.Controls.Add(Me.Btn_MdTcpFc04SaveCsv)
        Me.GpBox_MdTcpFc04.Controls.Add(Me.NmrUD_MdTcpFc04RecordTimes)
        Me.GpBox_MdTcpFc04.Controls.Add(Me.NmrUD_MdTcpFc04Qty)
        Me.GpBox_MdTcpFc04.Controls.Add(Me.NmrUD_MdTcpFc04Address)
        Me.GpBox_MdTcpFc04.Controls.Add(Me.CkBox_MdTcpFc04Active)
        Me.GpBox_MdTcpFc04.Controls.Add(Me.Lbl_MdTcpFc04Qty)
        Me.GpBox_MdTcpFc04.Controls.Add(Me.Lbl_MdTcpFc04Address)
        Me.GpBox_MdTcpFc04.Controls.Add(Me.LaLbl_MdTcpFc04RecordTimesCurrently)
        Me.GpBox_MdTcpFc04.Controls.Add(Me.Lbl_MdTcpFc04RecordTimes)
        Me.GpBox_MdTcpFc04.Controls.Add(Me.CkBox_MdTcpFc04Log)
        Me.GpBox_MdTcpFc04.Controls.Add(Me.Btn_MdTcpFc04ClearDgv)
        Me.GpBox_MdTcpFc04.Controls.Add(Me.Txt_MdTcpFc04Result3)
        Me.GpBox_MdTcpFc04.Controls.Add(Me.Txt_MdTcpFc04Result2)
        Me.GpBox_MdTcpFc04.Controls.Add(Me.Txt_MdTcpFc04Result1)
        Me.GpBox_MdTcpFc04.Controls.Add(Me.Dgv_MdTcpFc04)
        Me.GpBox_MdTcpFc04.Controls.Add(Me.Txt_MdTcpFc04ReceiveMsg)
        Me.GpBox_MdTcpFc04.Controls.Add(Me.Txt_MdTcpFc04SendMSg)
        Me.GpBox_MdTcpFc04.Controls.Add(Me.Btn_MdTcpFc04Read)
        Me.GpBox_MdTcpFc04.Controls.Add(Me.Lbl_MdTcpFc04ReceiveMsg)
        Me.GpBox_MdTcpFc04.Controls.Add(Me.Lbl_MdTcpFc04SendMsg)
        Me.GpBox_MdTcpFc04.ForeColor = System.Drawing.Color.Black
        Me.GpBox_MdTcpFc04.Location = New System.Drawing.Point(15, 15)
        Me.GpBox_MdTcpFc04.Name = "GpBox_MdTcpFc04"
        Me.GpBox_MdTcpFc04.Size = New System.Drawing.Size(1123, 550)
        Me.GpBox_MdTcpFc04.TabIndex = 70
        Me.GpBox_MdTcpFc04.TabStop = False
        Me.GpBox_MdTcpFc04.Text = "04  Read Input Registers"
        '
        'CkBox_MdTcpFc04AutoSaveCsv
        '
        Me.CkBox_MdTcpFc04AutoSaveCsv.AutoSize = True
        Me.CkBox_MdTcpFc04AutoSaveCsv.BackColor = System.Drawing.Color.Silver
        Me.CkBox_MdTcpFc04AutoSaveCsv.Location = New System.Drawing.Point(390, 440)
        Me.CkBox_MdTcpFc04AutoSaveCsv.Name = "CkBox_MdTcpFc04AutoSaveCsv"
        Me.CkBox_MdTcpFc04AutoSaveCsv.Size = New System.Drawing.Size(79, 21)
        Me.CkBox_MdTcpFc04AutoSaveCsv.TabIndex = 132
        Me.CkBox_MdTcpFc04AutoSaveCsv.Text = "自動存檔"
        Me.CkBox_MdTcpFc04AutoSaveCsv.UseVisualStyleBackColor = False
        '
        'Lbl_MdTcpFc04SamplingSec
        '
        Me.Lbl_MdTcpFc04SamplingSec.AutoSize = True
        Me.Lbl_MdTcpFc04SamplingSec.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdTcpFc04SamplingSec.Location = New System.Drawing.Point(15, 310)
        Me.Lbl_MdTcpFc04SamplingSec.Name = "Lbl_MdTcpFc04SamplingSec"
        Me.Lbl_MdTcpFc04SamplingSec.Size = New System.Drawing.Size(63, 17)
        Me.Lbl_MdTcpFc04SamplingSec.TabIndex = 131
        Me.Lbl_MdTcpFc04SamplingSec.Text = "間隔 秒數"
        Me.Lbl_MdTcpFc04SamplingSec.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NmrUD_MdTcpFc04SamplingSec
        '
        Me.NmrUD_MdTcpFc04SamplingSec.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdTcpFc04SamplingSec.Location = New System.Drawing.Point(15, 330)
        Me.NmrUD_MdTcpFc04SamplingSec.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NmrUD_MdTcpFc04SamplingSec.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_MdTcpFc04SamplingSec.Name = "NmrUD_MdTcpFc04SamplingSec"
        Me.NmrUD_MdTcpFc04SamplingSec.Size = New System.Drawing.Size(75, 26)
        Me.NmrUD_MdTcpFc04SamplingSec.TabIndex = 130
        Me.NmrUD_MdTcpFc04SamplingSec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdTcpFc04SamplingSec.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'RdBtn_MdTcpFc04Down
        '
        Me.RdBtn_MdTcpFc04Down.AutoSize = True
        Me.RdBtn_MdTcpFc04Down.BackColor = System.Drawing.SystemColors.Control
        Me.RdBtn_MdTcpFc04Down.Checked = True
        Me.RdBtn_MdTcpFc04Down.Location = New System.Drawing.Point(15, 400)
        Me.RdBtn_MdTcpFc04Down.Name = "RdBtn_MdTcpFc04Down"
        Me.RdBtn_MdTcpFc04Down.Size = New System.Drawing.Size(81, 21)
        Me.RdBtn_MdTcpFc04Down.TabIndex = 128
        Me.RdBtn_MdTcpFc04Down.TabStop = True
        Me.RdBtn_MdTcpFc04Down.Text = "最新 置底"
        Me.RdBtn_MdTcpFc04Down.UseVisualStyleBackColor = False
        '
        'RdBtn_MdTcpFc04Up
        '
        Me.RdBtn_MdTcpFc04Up.AutoSize = True
        Me.RdBtn_MdTcpFc04Up.BackColor = System.Drawing.SystemColors.Control
        Me.RdBtn_MdTcpFc04Up.Location = New System.Drawing.Point(15, 100)
        Me.RdBtn_MdTcpFc04Up.Name = "RdBtn_MdTcpFc04Up"
        Me.RdBtn_MdTcpFc04Up.Size = New System.Drawing.Size(81, 21)
        Me.RdBtn_MdTcpFc04Up.TabIndex = 127
        Me.RdBtn_MdTcpFc04Up.Text = "最新 置頂"
        Me.RdBtn_MdTcpFc04Up.UseVisualStyleBackColor = False
        '
        'Txt_MdTcpFc04SaveFileName
        '
        Me.Txt_MdTcpFc04SaveFileName.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdTcpFc04SaveFileName.Location = New System.Drawing.Point(490, 440)
        Me.Txt_MdTcpFc04SaveFileName.Name = "Txt_MdTcpFc04SaveFileName"
        Me.Txt_MdTcpFc04SaveFileName.ReadOnly = True
        Me.Txt_MdTcpFc04SaveFileName.Size = New System.Drawing.Size(381, 27)
        Me.Txt_MdTcpFc04SaveFileName.TabIndex = 126
        Me.Txt_MdTcpFc04SaveFileName.Text = "TCP_FC04_YYYYMMDD_hhmmss.CSV"
        '
        'Btn_MdTcpFc04SaveCsv
        '
        Me.Btn_MdTcpFc04SaveCsv.AutoSize = True
        Me.Btn_MdTcpFc04SaveCsv.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Btn_MdTcpFc04SaveCsv.Location = New System.Drawing.Point(890, 440)
        Me.Btn_MdTcpFc04SaveCsv.Name = "Btn_MdTcpFc04SaveCsv"
        Me.Btn_MdTcpFc04SaveCsv.Size = New System.Drawing.Size(100, 30)
        Me.Btn_MdTcpFc04SaveCsv.TabIndex = 125
        Me.Btn_MdTcpFc04SaveCsv.Text = "Save to CSV"
        Me.Btn_MdTcpFc04SaveCsv.UseVisualStyleBackColor = True
        '
        'NmrUD_MdTcpFc04RecordTimes
        '
        Me.NmrUD_MdTcpFc04RecordTimes.AutoSize = True
        Me.NmrUD_MdTcpFc04RecordTimes.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdTcpFc04RecordTimes.Location = New System.Drawing.Point(15, 260)
        Me.NmrUD_MdTcpFc04RecordTimes.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NmrUD_MdTcpFc04RecordTimes.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_MdTcpFc04RecordTimes.Name = "NmrUD_MdTcpFc04RecordTimes"
        Me.NmrUD_MdTcpFc04RecordTimes.Size = New System.Drawing.Size(75, 26)
        Me.NmrUD_MdTcpFc04RecordTimes.TabIndex = 120
        Me.NmrUD_MdTcpFc04RecordTimes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdTcpFc04RecordTimes.Value = New Decimal(New Integer() {999, 0, 0, 0})
        '
        'NmrUD_MdTcpFc04Qty
        '
        Me.NmrUD_MdTcpFc04Qty.AutoSize = True
        Me.NmrUD_MdTcpFc04Qty.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdTcpFc04Qty.Location = New System.Drawing.Point(230, 60)
        Me.NmrUD_MdTcpFc04Qty.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NmrUD_MdTcpFc04Qty.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_MdTcpFc04Qty.Name = "NmrUD_MdTcpFc04Qty"
        Me.NmrUD_MdTcpFc04Qty.Size = New System.Drawing.Size(90, 26)
        Me.NmrUD_MdTcpFc04Qty.TabIndex = 118
        Me.NmrUD_MdTcpFc04Qty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdTcpFc04Qty.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NmrUD_MdTcpFc04Address
        '
        Me.NmrUD_MdTcpFc04Address.AutoSize = True
        Me.NmrUD_MdTcpFc04Address.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdTcpFc04Address.Location = New System.Drawing.Point(120, 60)
        Me.NmrUD_MdTcpFc04Address.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NmrUD_MdTcpFc04Address.Name = "NmrUD_MdTcpFc04Address"
        Me.NmrUD_MdTcpFc04Address.Size = New System.Drawing.Size(90, 26)
        Me.NmrUD_MdTcpFc04Address.TabIndex = 117
        Me.NmrUD_MdTcpFc04Address.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CkBox_MdTcpFc04Active
        '
        Me.CkBox_MdTcpFc04Active.AutoSize = True
        Me.CkBox_MdTcpFc04Active.BackColor = System.Drawing.Color.Silver
        Me.CkBox_MdTcpFc04Active.Location = New System.Drawing.Point(15, 160)
        Me.CkBox_MdTcpFc04Active.Name = "CkBox_MdTcpFc04Active"
        Me.CkBox_MdTcpFc04Active.Size = New System.Drawing.Size(80, 21)
        Me.CkBox_MdTcpFc04Active.TabIndex = 110
        Me.CkBox_MdTcpFc04Active.Text = "連續         "
        Me.CkBox_MdTcpFc04Active.UseVisualStyleBackColor = False
        '
        'Lbl_MdTcpFc04Qty
        '
        Me.Lbl_MdTcpFc04Qty.AutoSize = True
    End Sub

End Class
