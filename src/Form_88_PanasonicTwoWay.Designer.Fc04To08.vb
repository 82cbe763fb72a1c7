Partial Class Form_88_PanasonicTwoWay
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Lbl_MdTcpFc04Qty.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Lbl_MdTcpFc04Qty.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Lbl_MdTcpFc04Qty.Location = New System.Drawing.Point(230, 30)
        Lbl_MdTcpFc04Qty.Name = "Lbl_MdTcpFc04Qty"
        Lbl_MdTcpFc04Qty.Size = New System.Drawing.Size(60, 17)
        Lbl_MdTcpFc04Qty.TabIndex = 109
        Lbl_MdTcpFc04Qty.Text = "讀取數量"
        Lbl_MdTcpFc04Qty.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdTcpFc04Address
        '
        Lbl_MdTcpFc04Address.AutoSize = True
        Lbl_MdTcpFc04Address.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Lbl_MdTcpFc04Address.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Lbl_MdTcpFc04Address.Location = New System.Drawing.Point(120, 30)
        Lbl_MdTcpFc04Address.Name = "Lbl_MdTcpFc04Address"
        Lbl_MdTcpFc04Address.Size = New System.Drawing.Size(34, 17)
        Lbl_MdTcpFc04Address.TabIndex = 108
        Lbl_MdTcpFc04Address.Text = "位址"
        Lbl_MdTcpFc04Address.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LaLbl_MdTcpFc04RecordTimesCurrently
        '
        LaLbl_MdTcpFc04RecordTimesCurrently.AutoSize = True
        LaLbl_MdTcpFc04RecordTimesCurrently.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        LaLbl_MdTcpFc04RecordTimesCurrently.Location = New System.Drawing.Point(1038, 488)
        LaLbl_MdTcpFc04RecordTimesCurrently.Name = "LaLbl_MdTcpFc04RecordTimesCurrently"
        LaLbl_MdTcpFc04RecordTimesCurrently.Size = New System.Drawing.Size(60, 17)
        LaLbl_MdTcpFc04RecordTimesCurrently.TabIndex = 105
        LaLbl_MdTcpFc04RecordTimesCurrently.Text = "目前次數"
        LaLbl_MdTcpFc04RecordTimesCurrently.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        LaLbl_MdTcpFc04RecordTimesCurrently.Visible = False
        '
        'Lbl_MdTcpFc04RecordTimes
        '
        Lbl_MdTcpFc04RecordTimes.AutoSize = True
        Lbl_MdTcpFc04RecordTimes.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Lbl_MdTcpFc04RecordTimes.Location = New System.Drawing.Point(15, 240)
        Lbl_MdTcpFc04RecordTimes.Name = "Lbl_MdTcpFc04RecordTimes"
        Lbl_MdTcpFc04RecordTimes.Size = New System.Drawing.Size(63, 17)
        Lbl_MdTcpFc04RecordTimes.TabIndex = 104
        Lbl_MdTcpFc04RecordTimes.Text = "連續 次數"
        Lbl_MdTcpFc04RecordTimes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CkBox_MdTcpFc04Log
        '
        CkBox_MdTcpFc04Log.AutoSize = True
        CkBox_MdTcpFc04Log.BackColor = System.Drawing.Color.Silver
        CkBox_MdTcpFc04Log.Location = New System.Drawing.Point(15, 190)
        CkBox_MdTcpFc04Log.Name = "CkBox_MdTcpFc04Log"
        CkBox_MdTcpFc04Log.Size = New System.Drawing.Size(82, 21)
        CkBox_MdTcpFc04Log.TabIndex = 102
        CkBox_MdTcpFc04Log.Text = "連續 紀錄"
        CkBox_MdTcpFc04Log.UseVisualStyleBackColor = False
        '
        'Btn_MdTcpFc04ClearDgv
        '
        Btn_MdTcpFc04ClearDgv.AutoSize = True
        Btn_MdTcpFc04ClearDgv.Font = New System.Drawing.Font("新細明體", 12.0!)
        Btn_MdTcpFc04ClearDgv.Location = New System.Drawing.Point(1000, 440)
        Btn_MdTcpFc04ClearDgv.Name = "Btn_MdTcpFc04ClearDgv"
        Btn_MdTcpFc04ClearDgv.Size = New System.Drawing.Size(114, 30)
        Btn_MdTcpFc04ClearDgv.TabIndex = 101
        Btn_MdTcpFc04ClearDgv.Text = "清除表格紀錄"
        Btn_MdTcpFc04ClearDgv.UseVisualStyleBackColor = True
        '
        'Txt_MdTcpFc04Result3
        '
        Txt_MdTcpFc04Result3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_MdTcpFc04Result3.Location = New System.Drawing.Point(914, 58)
        Txt_MdTcpFc04Result3.Multiline = True
        Txt_MdTcpFc04Result3.Name = "Txt_MdTcpFc04Result3"
        Txt_MdTcpFc04Result3.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Txt_MdTcpFc04Result3.Size = New System.Drawing.Size(90, 131)
        Txt_MdTcpFc04Result3.TabIndex = 99
        Txt_MdTcpFc04Result3.Visible = False
        '
        'Txt_MdTcpFc04Result2
        '
        Txt_MdTcpFc04Result2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_MdTcpFc04Result2.Location = New System.Drawing.Point(817, 58)
        Txt_MdTcpFc04Result2.Multiline = True
        Txt_MdTcpFc04Result2.Name = "Txt_MdTcpFc04Result2"
        Txt_MdTcpFc04Result2.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Txt_MdTcpFc04Result2.Size = New System.Drawing.Size(90, 131)
        Txt_MdTcpFc04Result2.TabIndex = 98
        Txt_MdTcpFc04Result2.Visible = False
        '
        'Txt_MdTcpFc04Result1
        '
        Txt_MdTcpFc04Result1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_MdTcpFc04Result1.Location = New System.Drawing.Point(724, 58)
        Txt_MdTcpFc04Result1.Multiline = True
        Txt_MdTcpFc04Result1.Name = "Txt_MdTcpFc04Result1"
        Txt_MdTcpFc04Result1.Size = New System.Drawing.Size(87, 131)
        Txt_MdTcpFc04Result1.TabIndex = 93
        Txt_MdTcpFc04Result1.Visible = False
        '
        'Dgv_MdTcpFc04
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Dgv_MdTcpFc04.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle2
        Dgv_MdTcpFc04.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Dgv_MdTcpFc04.DefaultCellStyle = DataGridViewCellStyle3
        Dgv_MdTcpFc04.Location = New System.Drawing.Point(120, 100)
        Dgv_MdTcpFc04.Name = "Dgv_MdTcpFc04"
        Dgv_MdTcpFc04.RowTemplate.Height = 24
        Dgv_MdTcpFc04.Size = New System.Drawing.Size(990, 330)
        Dgv_MdTcpFc04.TabIndex = 100
        '
        'Txt_MdTcpFc04ReceiveMsg
        '
        Txt_MdTcpFc04ReceiveMsg.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_MdTcpFc04ReceiveMsg.Location = New System.Drawing.Point(120, 507)
        Txt_MdTcpFc04ReceiveMsg.Multiline = True
        Txt_MdTcpFc04ReceiveMsg.Name = "Txt_MdTcpFc04ReceiveMsg"
        Txt_MdTcpFc04ReceiveMsg.ReadOnly = True
        Txt_MdTcpFc04ReceiveMsg.Size = New System.Drawing.Size(900, 27)
        Txt_MdTcpFc04ReceiveMsg.TabIndex = 92
        '
        'Txt_MdTcpFc04SendMSg
        '
        Txt_MdTcpFc04SendMSg.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_MdTcpFc04SendMSg.Location = New System.Drawing.Point(120, 480)
        Txt_MdTcpFc04SendMSg.Name = "Txt_MdTcpFc04SendMSg"
        Txt_MdTcpFc04SendMSg.ReadOnly = True
        Txt_MdTcpFc04SendMSg.Size = New System.Drawing.Size(900, 29)
        Txt_MdTcpFc04SendMSg.TabIndex = 91
        '
        'Btn_MdTcpFc04Read
        '
        Btn_MdTcpFc04Read.AutoSize = True
        Btn_MdTcpFc04Read.Location = New System.Drawing.Point(340, 60)
        Btn_MdTcpFc04Read.Name = "Btn_MdTcpFc04Read"
        Btn_MdTcpFc04Read.Size = New System.Drawing.Size(100, 27)
        Btn_MdTcpFc04Read.TabIndex = 90
        Btn_MdTcpFc04Read.Text = "讀取 資料"
        Btn_MdTcpFc04Read.UseVisualStyleBackColor = True
        '
        'Lbl_MdTcpFc04ReceiveMsg
        '
        Lbl_MdTcpFc04ReceiveMsg.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Lbl_MdTcpFc04ReceiveMsg.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Lbl_MdTcpFc04ReceiveMsg.Location = New System.Drawing.Point(10, 518)
        Lbl_MdTcpFc04ReceiveMsg.Name = "Lbl_MdTcpFc04ReceiveMsg"
        Lbl_MdTcpFc04ReceiveMsg.Size = New System.Drawing.Size(129, 26)
        Lbl_MdTcpFc04ReceiveMsg.TabIndex = 85
        Lbl_MdTcpFc04ReceiveMsg.Text = "Receiver Message"
        Lbl_MdTcpFc04ReceiveMsg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Lbl_MdTcpFc04ReceiveMsg.Visible = False
        '
        'Lbl_MdTcpFc04SendMsg
        '
        Lbl_MdTcpFc04SendMsg.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Lbl_MdTcpFc04SendMsg.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Lbl_MdTcpFc04SendMsg.Location = New System.Drawing.Point(10, 478)
        Lbl_MdTcpFc04SendMsg.Name = "Lbl_MdTcpFc04SendMsg"
        Lbl_MdTcpFc04SendMsg.Size = New System.Drawing.Size(104, 26)
        Lbl_MdTcpFc04SendMsg.TabIndex = 84
        Lbl_MdTcpFc04SendMsg.Text = "Send Message"
        Lbl_MdTcpFc04SendMsg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Lbl_MdTcpFc04SendMsg.Visible = False
        '
        'TabPageTcpFc05
        '
        TabPageTcpFc05.BackColor = System.Drawing.SystemColors.Control
        TabPageTcpFc05.Controls.Add(GpBox_MdTcpFc05)
        TabPageTcpFc05.Location = New System.Drawing.Point(4, 26)
        TabPageTcpFc05.Name = "TabPageTcpFc05"
        TabPageTcpFc05.Size = New System.Drawing.Size(1152, 610)
        TabPageTcpFc05.TabIndex = 4
        TabPageTcpFc05.Text = "05 Write Single Coil  "
        '
        'GpBox_MdTcpFc05
        '
        GpBox_MdTcpFc05.BackColor = System.Drawing.SystemColors.Control
        GpBox_MdTcpFc05.Controls.Add(Btn_MdTcpFc05Off)
        GpBox_MdTcpFc05.Controls.Add(NmrUD_MdTcpFc05Address)
        GpBox_MdTcpFc05.Controls.Add(Lbl_MdTcpFc05Address)
        GpBox_MdTcpFc05.Controls.Add(Btn_MdTcpFc05On)
        GpBox_MdTcpFc05.Controls.Add(Lbl_MdTcpFc05OnOff)
        GpBox_MdTcpFc05.Controls.Add(Lbl_MdTcpFc05Errors)
        GpBox_MdTcpFc05.Controls.Add(Txt_MdTcpFc05Errors)
        GpBox_MdTcpFc05.Controls.Add(Lbl_MdTcpFc05ReceiveMsg)
        GpBox_MdTcpFc05.Controls.Add(Txt_MdTcpFc05ReceiveMsg)
        GpBox_MdTcpFc05.Controls.Add(Lbl_MdTcpFc05SendMsg)
        GpBox_MdTcpFc05.Controls.Add(Txt_MdTcpFc05SendMsg)
        GpBox_MdTcpFc05.Location = New System.Drawing.Point(15, 15)
        GpBox_MdTcpFc05.Name = "GpBox_MdTcpFc05"
        GpBox_MdTcpFc05.Size = New System.Drawing.Size(1123, 550)
        GpBox_MdTcpFc05.TabIndex = 1
        GpBox_MdTcpFc05.TabStop = False
        GpBox_MdTcpFc05.Text = "05 Write Single Coil"
        '
        'Btn_MdTcpFc05Off
        '
        Btn_MdTcpFc05Off.Location = New System.Drawing.Point(493, 66)
        Btn_MdTcpFc05Off.Name = "Btn_MdTcpFc05Off"
        Btn_MdTcpFc05Off.Size = New System.Drawing.Size(100, 33)
        Btn_MdTcpFc05Off.TabIndex = 121
        Btn_MdTcpFc05Off.Text = "OFF"
        Btn_MdTcpFc05Off.UseVisualStyleBackColor = True
        '
        'NmrUD_MdTcpFc05Address
        '
        NmrUD_MdTcpFc05Address.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NmrUD_MdTcpFc05Address.Location = New System.Drawing.Point(208, 65)
        NmrUD_MdTcpFc05Address.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        NmrUD_MdTcpFc05Address.Name = "NmrUD_MdTcpFc05Address"
        NmrUD_MdTcpFc05Address.Size = New System.Drawing.Size(149, 32)
        NmrUD_MdTcpFc05Address.TabIndex = 120
        NmrUD_MdTcpFc05Address.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_MdTcpFc05Address
        '
        Lbl_MdTcpFc05Address.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Lbl_MdTcpFc05Address.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Lbl_MdTcpFc05Address.Location = New System.Drawing.Point(207, 32)
        Lbl_MdTcpFc05Address.Name = "Lbl_MdTcpFc05Address"
        Lbl_MdTcpFc05Address.Size = New System.Drawing.Size(150, 30)
        Lbl_MdTcpFc05Address.TabIndex = 119
        Lbl_MdTcpFc05Address.Text = "寫入位址"
        Lbl_MdTcpFc05Address.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Btn_MdTcpFc05On
        '
        Btn_MdTcpFc05On.Location = New System.Drawing.Point(385, 66)
        Btn_MdTcpFc05On.Name = "Btn_MdTcpFc05On"
        Btn_MdTcpFc05On.Size = New System.Drawing.Size(100, 33)
        Btn_MdTcpFc05On.TabIndex = 98
        Btn_MdTcpFc05On.Text = "ON"
        Btn_MdTcpFc05On.UseVisualStyleBackColor = True
        '
        'Lbl_MdTcpFc05OnOff
        '
        Lbl_MdTcpFc05OnOff.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Lbl_MdTcpFc05OnOff.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Lbl_MdTcpFc05OnOff.Location = New System.Drawing.Point(385, 33)
        Lbl_MdTcpFc05OnOff.Name = "Lbl_MdTcpFc05OnOff"
        Lbl_MdTcpFc05OnOff.Size = New System.Drawing.Size(208, 30)
        Lbl_MdTcpFc05OnOff.TabIndex = 116
        Lbl_MdTcpFc05OnOff.Text = "ON      /      OFF"
        Lbl_MdTcpFc05OnOff.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdTcpFc05Errors
        '
        Lbl_MdTcpFc05Errors.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Lbl_MdTcpFc05Errors.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Lbl_MdTcpFc05Errors.Location = New System.Drawing.Point(31, 179)
        Lbl_MdTcpFc05Errors.Name = "Lbl_MdTcpFc05Errors"
        Lbl_MdTcpFc05Errors.Size = New System.Drawing.Size(150, 30)
        Lbl_MdTcpFc05Errors.TabIndex = 114
        Lbl_MdTcpFc05Errors.Text = "Error"
        Lbl_MdTcpFc05Errors.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Lbl_MdTcpFc05Errors.Visible = False
        '
        'Txt_MdTcpFc05Errors
        '
        Txt_MdTcpFc05Errors.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_MdTcpFc05Errors.Location = New System.Drawing.Point(210, 177)
        Txt_MdTcpFc05Errors.Name = "Txt_MdTcpFc05Errors"
        Txt_MdTcpFc05Errors.ReadOnly = True
        Txt_MdTcpFc05Errors.Size = New System.Drawing.Size(458, 29)
        Txt_MdTcpFc05Errors.TabIndex = 113
        Txt_MdTcpFc05Errors.Visible = False
        '
        'Lbl_MdTcpFc05ReceiveMsg
        '
        Lbl_MdTcpFc05ReceiveMsg.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Lbl_MdTcpFc05ReceiveMsg.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Lbl_MdTcpFc05ReceiveMsg.Location = New System.Drawing.Point(32, 148)
        Lbl_MdTcpFc05ReceiveMsg.Name = "Lbl_MdTcpFc05ReceiveMsg"
        Lbl_MdTcpFc05ReceiveMsg.Size = New System.Drawing.Size(150, 30)
        Lbl_MdTcpFc05ReceiveMsg.TabIndex = 112
        Lbl_MdTcpFc05ReceiveMsg.Text = "Receiver Message"
        Lbl_MdTcpFc05ReceiveMsg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Lbl_MdTcpFc05ReceiveMsg.Visible = False
        '
        'Txt_MdTcpFc05ReceiveMsg
        '
        Txt_MdTcpFc05ReceiveMsg.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_MdTcpFc05ReceiveMsg.Location = New System.Drawing.Point(210, 148)
        Txt_MdTcpFc05ReceiveMsg.Name = "Txt_MdTcpFc05ReceiveMsg"
        Txt_MdTcpFc05ReceiveMsg.ReadOnly = True
        Txt_MdTcpFc05ReceiveMsg.Size = New System.Drawing.Size(458, 29)
        Txt_MdTcpFc05ReceiveMsg.TabIndex = 111
        '
        'Lbl_MdTcpFc05SendMsg
        '
        Lbl_MdTcpFc05SendMsg.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Lbl_MdTcpFc05SendMsg.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Lbl_MdTcpFc05SendMsg.Location = New System.Drawing.Point(32, 117)
        Lbl_MdTcpFc05SendMsg.Name = "Lbl_MdTcpFc05SendMsg"
        Lbl_MdTcpFc05SendMsg.Size = New System.Drawing.Size(150, 30)
        Lbl_MdTcpFc05SendMsg.TabIndex = 110
        Lbl_MdTcpFc05SendMsg.Text = "Send Message"
        Lbl_MdTcpFc05SendMsg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Lbl_MdTcpFc05SendMsg.Visible = False
        '
        'Txt_MdTcpFc05SendMsg
        '
        Txt_MdTcpFc05SendMsg.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_MdTcpFc05SendMsg.Location = New System.Drawing.Point(210, 119)
        Txt_MdTcpFc05SendMsg.Name = "Txt_MdTcpFc05SendMsg"
        Txt_MdTcpFc05SendMsg.ReadOnly = True
        Txt_MdTcpFc05SendMsg.Size = New System.Drawing.Size(458, 29)
        Txt_MdTcpFc05SendMsg.TabIndex = 109
        '
        'TabPageTcpFc06
        '
        TabPageTcpFc06.BackColor = System.Drawing.SystemColors.Control
        TabPageTcpFc06.Controls.Add(GpBox_MdTcpFc06)
        TabPageTcpFc06.Location = New System.Drawing.Point(4, 26)
        TabPageTcpFc06.Name = "TabPageTcpFc06"
        TabPageTcpFc06.Size = New System.Drawing.Size(1152, 610)
        TabPageTcpFc06.TabIndex = 5
        TabPageTcpFc06.Text = "06 Write Single Registers  "
        '
        'GpBox_MdTcpFc06
        '
        GpBox_MdTcpFc06.BackColor = System.Drawing.SystemColors.Control
        GpBox_MdTcpFc06.Controls.Add(NmrUD_MdTcpFc06Address)
        GpBox_MdTcpFc06.Controls.Add(Lbl_MdTcpFc06Address)
        GpBox_MdTcpFc06.Controls.Add(NmrUD_MdTcpFc06SetValue)
        GpBox_MdTcpFc06.Controls.Add(Btn_MdTcpFc06Write)
        GpBox_MdTcpFc06.Controls.Add(Lbl_MdTcpFc06SetValue)
        GpBox_MdTcpFc06.Controls.Add(Lbl_MdTcpFc06Errors)
        GpBox_MdTcpFc06.Controls.Add(Txt_MdTcpFc06Errors)
        GpBox_MdTcpFc06.Controls.Add(Lbl_MdTcpFc06ReceiveMsg)
        GpBox_MdTcpFc06.Controls.Add(Txt_MdTcpFc06ReceiveMsg)
        GpBox_MdTcpFc06.Controls.Add(Label74)
        GpBox_MdTcpFc06.Controls.Add(Txt_MdTcpFc06SendMsg)
        GpBox_MdTcpFc06.Location = New System.Drawing.Point(15, 15)
        GpBox_MdTcpFc06.Name = "GpBox_MdTcpFc06"
        GpBox_MdTcpFc06.Size = New System.Drawing.Size(1123, 550)
        GpBox_MdTcpFc06.TabIndex = 0
        GpBox_MdTcpFc06.TabStop = False
        GpBox_MdTcpFc06.Text = "06 Write Single Register"
        '
        'NmrUD_MdTcpFc06Address
        '
        NmrUD_MdTcpFc06Address.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NmrUD_MdTcpFc06Address.Location = New System.Drawing.Point(209, 67)
        NmrUD_MdTcpFc06Address.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        NmrUD_MdTcpFc06Address.Name = "NmrUD_MdTcpFc06Address"
        NmrUD_MdTcpFc06Address.Size = New System.Drawing.Size(149, 32)
        NmrUD_MdTcpFc06Address.TabIndex = 120
        NmrUD_MdTcpFc06Address.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_MdTcpFc06Address
        '
        Lbl_MdTcpFc06Address.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Lbl_MdTcpFc06Address.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Lbl_MdTcpFc06Address.Location = New System.Drawing.Point(207, 35)
        Lbl_MdTcpFc06Address.Name = "Lbl_MdTcpFc06Address"
        Lbl_MdTcpFc06Address.Size = New System.Drawing.Size(150, 30)
        Lbl_MdTcpFc06Address.TabIndex = 119
        Lbl_MdTcpFc06Address.Text = "寫入位址"
        Lbl_MdTcpFc06Address.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NmrUD_MdTcpFc06SetValue
        '
        NmrUD_MdTcpFc06SetValue.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NmrUD_MdTcpFc06SetValue.Location = New System.Drawing.Point(386, 66)
        NmrUD_MdTcpFc06SetValue.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        NmrUD_MdTcpFc06SetValue.Minimum = New Decimal(New Integer() {32768, 0, 0, -2147483648})
        NmrUD_MdTcpFc06SetValue.Name = "NmrUD_MdTcpFc06SetValue"
        NmrUD_MdTcpFc06SetValue.Size = New System.Drawing.Size(149, 32)
        NmrUD_MdTcpFc06SetValue.TabIndex = 117
        NmrUD_MdTcpFc06SetValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        NmrUD_MdTcpFc06SetValue.Value = New Decimal(New Integer() {1234, 0, 0, 0})
        '
        'Btn_MdTcpFc06Write
        '
        Btn_MdTcpFc06Write.Location = New System.Drawing.Point(541, 66)
        Btn_MdTcpFc06Write.Name = "Btn_MdTcpFc06Write"
        Btn_MdTcpFc06Write.Size = New System.Drawing.Size(100, 34)
        Btn_MdTcpFc06Write.TabIndex = 98
        Btn_MdTcpFc06Write.Text = "Write"
        Btn_MdTcpFc06Write.UseVisualStyleBackColor = True
        '
        'Lbl_MdTcpFc06SetValue
        '
        Lbl_MdTcpFc06SetValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Lbl_MdTcpFc06SetValue.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Lbl_MdTcpFc06SetValue.Location = New System.Drawing.Point(385, 35)
        Lbl_MdTcpFc06SetValue.Name = "Lbl_MdTcpFc06SetValue"
        Lbl_MdTcpFc06SetValue.Size = New System.Drawing.Size(150, 30)
        Lbl_MdTcpFc06SetValue.TabIndex = 116
        Lbl_MdTcpFc06SetValue.Text = "寫入數值"
        Lbl_MdTcpFc06SetValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdTcpFc06Errors
        '
        Lbl_MdTcpFc06Errors.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Lbl_MdTcpFc06Errors.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Lbl_MdTcpFc06Errors.Location = New System.Drawing.Point(31, 180)
        Lbl_MdTcpFc06Errors.Name = "Lbl_MdTcpFc06Errors"
        Lbl_MdTcpFc06Errors.Size = New System.Drawing.Size(150, 30)
        Lbl_MdTcpFc06Errors.TabIndex = 114
        Lbl_MdTcpFc06Errors.Text = "Error"
        Lbl_MdTcpFc06Errors.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Lbl_MdTcpFc06Errors.Visible = False
        '
        'Txt_MdTcpFc06Errors
        '
        Txt_MdTcpFc06Errors.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_MdTcpFc06Errors.Location = New System.Drawing.Point(210, 177)
        Txt_MdTcpFc06Errors.Name = "Txt_MdTcpFc06Errors"
        Txt_MdTcpFc06Errors.ReadOnly = True
        Txt_MdTcpFc06Errors.Size = New System.Drawing.Size(458, 29)
        Txt_MdTcpFc06Errors.TabIndex = 113
        Txt_MdTcpFc06Errors.Visible = False
        '
        'Lbl_MdTcpFc06ReceiveMsg
        '
        Lbl_MdTcpFc06ReceiveMsg.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Lbl_MdTcpFc06ReceiveMsg.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Lbl_MdTcpFc06ReceiveMsg.Location = New System.Drawing.Point(32, 149)
        Lbl_MdTcpFc06ReceiveMsg.Name = "Lbl_MdTcpFc06ReceiveMsg"
        Lbl_MdTcpFc06ReceiveMsg.Size = New System.Drawing.Size(150, 30)
        Lbl_MdTcpFc06ReceiveMsg.TabIndex = 112
        Lbl_MdTcpFc06ReceiveMsg.Text = "Receiver Message"
        Lbl_MdTcpFc06ReceiveMsg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Lbl_MdTcpFc06ReceiveMsg.Visible = False
        '
        'Txt_MdTcpFc06ReceiveMsg
        '
        Txt_MdTcpFc06ReceiveMsg.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_MdTcpFc06ReceiveMsg.Location = New System.Drawing.Point(210, 148)
        Txt_MdTcpFc06ReceiveMsg.Name = "Txt_MdTcpFc06ReceiveMsg"
        Txt_MdTcpFc06ReceiveMsg.ReadOnly = True
        Txt_MdTcpFc06ReceiveMsg.Size = New System.Drawing.Size(458, 29)
        Txt_MdTcpFc06ReceiveMsg.TabIndex = 111
        '
        'Label74
        '
        Label74.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Label74.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label74.Location = New System.Drawing.Point(32, 118)
        Label74.Name = "Label74"
        Label74.Size = New System.Drawing.Size(150, 30)
        Label74.TabIndex = 110
        Label74.Text = "Send Message"
        Label74.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label74.Visible = False
        '
        'Txt_MdTcpFc06SendMsg
        '
        Txt_MdTcpFc06SendMsg.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_MdTcpFc06SendMsg.Location = New System.Drawing.Point(210, 119)
        Txt_MdTcpFc06SendMsg.Name = "Txt_MdTcpFc06SendMsg"
        Txt_MdTcpFc06SendMsg.ReadOnly = True
        Txt_MdTcpFc06SendMsg.Size = New System.Drawing.Size(458, 29)
        Txt_MdTcpFc06SendMsg.TabIndex = 109
        '
        'TabPageTcpFc15
        '
        TabPageTcpFc15.BackColor = System.Drawing.SystemColors.Control
        TabPageTcpFc15.Controls.Add(GpBox_MdTcpFc15)
        TabPageTcpFc15.Location = New System.Drawing.Point(4, 26)
        TabPageTcpFc15.Name = "TabPageTcpFc15"
        TabPageTcpFc15.Size = New System.Drawing.Size(1152, 610)
        TabPageTcpFc15.TabIndex = 14
        TabPageTcpFc15.Text = "15  Force Multiple Colis  "
        '
        'GpBox_MdTcpFc15
        '
        GpBox_MdTcpFc15.BackColor = System.Drawing.SystemColors.Control
        GpBox_MdTcpFc15.Controls.Add(Txt_MdTcpFc15ReadFile)
        GpBox_MdTcpFc15.Controls.Add(Txt_MdTcpFc15SaveFileName)
        GpBox_MdTcpFc15.Controls.Add(Btn_MdTcpFc15SaveCsv)
        GpBox_MdTcpFc15.Controls.Add(Btn_MdTcpFc15ReadFile)
        GpBox_MdTcpFc15.Controls.Add(NmrUD_MdTcpFc15Qty)
        GpBox_MdTcpFc15.Controls.Add(NmrUD_MdTcpFc15Address)
        GpBox_MdTcpFc15.Controls.Add(NmrUD_MdTcpFc15Station)
        GpBox_MdTcpFc15.Controls.Add(Txt_MdTcpFc15ReceiveMsg)
        GpBox_MdTcpFc15.Controls.Add(Txt_MdTcpFc15SendMsg)
        GpBox_MdTcpFc15.Controls.Add(CheckBox3)
        GpBox_MdTcpFc15.Controls.Add(Btn_MdTcpFc15Write)
        GpBox_MdTcpFc15.Controls.Add(Lbl_MdTcpFc15RecordTimesCurrently)
        GpBox_MdTcpFc15.Controls.Add(Label2)
        GpBox_MdTcpFc15.Controls.Add(Lbl_MdTcpFc15Qty)
        GpBox_MdTcpFc15.Controls.Add(Lbl_MdTcpFc15Address)
        GpBox_MdTcpFc15.Controls.Add(Lbl_MdTcpFc15Function)
        GpBox_MdTcpFc15.Controls.Add(Lbl_MdTcpFc15Station)
        GpBox_MdTcpFc15.Controls.Add(Txt_MdTcpFc15Function)
        GpBox_MdTcpFc15.Controls.Add(Btn_MdTcpFc15ClearDgv)
        GpBox_MdTcpFc15.Controls.Add(CheckBox4)
        GpBox_MdTcpFc15.Controls.Add(Dgv_MdTcpFc15)
        GpBox_MdTcpFc15.Controls.Add(Txt_MdTcpFc15ResultMsg)
        GpBox_MdTcpFc15.Location = New System.Drawing.Point(15, 15)
        GpBox_MdTcpFc15.Name = "GpBox_MdTcpFc15"
        GpBox_MdTcpFc15.Size = New System.Drawing.Size(1125, 550)
        GpBox_MdTcpFc15.TabIndex = 79
        GpBox_MdTcpFc15.TabStop = False
        GpBox_MdTcpFc15.Text = "15 Force Multiple Coils."
        '
        'Txt_MdTcpFc15ReadFile
        '
        Txt_MdTcpFc15ReadFile.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_MdTcpFc15ReadFile.Location = New System.Drawing.Point(728, 61)
        Txt_MdTcpFc15ReadFile.Name = "Txt_MdTcpFc15ReadFile"
        Txt_MdTcpFc15ReadFile.Size = New System.Drawing.Size(380, 27)
        Txt_MdTcpFc15ReadFile.TabIndex = 131
        '
        'Txt_MdTcpFc15SaveFileName
        '
        Txt_MdTcpFc15SaveFileName.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_MdTcpFc15SaveFileName.Location = New System.Drawing.Point(458, 434)
        Txt_MdTcpFc15SaveFileName.Name = "Txt_MdTcpFc15SaveFileName"
        Txt_MdTcpFc15SaveFileName.ReadOnly = True
        Txt_MdTcpFc15SaveFileName.Size = New System.Drawing.Size(380, 27)
        Txt_MdTcpFc15SaveFileName.TabIndex = 129
        Txt_MdTcpFc15SaveFileName.Text = "TCP_FC15_YYYYMMDD_hhmmss.CSV"
        '
        'Btn_MdTcpFc15SaveCsv
        '
        Btn_MdTcpFc15SaveCsv.Font = New System.Drawing.Font("新細明體", 12.0!)
        Btn_MdTcpFc15SaveCsv.Location = New System.Drawing.Point(864, 434)
        Btn_MdTcpFc15SaveCsv.Name = "Btn_MdTcpFc15SaveCsv"
        Btn_MdTcpFc15SaveCsv.Size = New System.Drawing.Size(100, 30)
        Btn_MdTcpFc15SaveCsv.TabIndex = 128
        Btn_MdTcpFc15SaveCsv.Text = "Save to CSV"
        Btn_MdTcpFc15SaveCsv.UseVisualStyleBackColor = True
        '
        'Btn_MdTcpFc15ReadFile
        '
        Btn_MdTcpFc15ReadFile.Font = New System.Drawing.Font("新細明體", 12.0!)
        Btn_MdTcpFc15ReadFile.Location = New System.Drawing.Point(728, 26)
        Btn_MdTcpFc15ReadFile.Name = "Btn_MdTcpFc15ReadFile"
        Btn_MdTcpFc15ReadFile.Size = New System.Drawing.Size(97, 27)
        Btn_MdTcpFc15ReadFile.TabIndex = 101
        Btn_MdTcpFc15ReadFile.Text = "Read File"
        Btn_MdTcpFc15ReadFile.UseVisualStyleBackColor = True
        '
        'NmrUD_MdTcpFc15Qty
        '
        NmrUD_MdTcpFc15Qty.Location = New System.Drawing.Point(418, 62)
        NmrUD_MdTcpFc15Qty.Maximum = New Decimal(New Integer() {96, 0, 0, 0})
        NmrUD_MdTcpFc15Qty.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        NmrUD_MdTcpFc15Qty.Name = "NmrUD_MdTcpFc15Qty"
        NmrUD_MdTcpFc15Qty.Size = New System.Drawing.Size(98, 25)
        NmrUD_MdTcpFc15Qty.TabIndex = 100
        NmrUD_MdTcpFc15Qty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        NmrUD_MdTcpFc15Qty.Value = New Decimal(New Integer() {16, 0, 0, 0})
        '
        'NmrUD_MdTcpFc15Address
        '
        NmrUD_MdTcpFc15Address.Location = New System.Drawing.Point(314, 62)
        NmrUD_MdTcpFc15Address.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        NmrUD_MdTcpFc15Address.Name = "NmrUD_MdTcpFc15Address"
        NmrUD_MdTcpFc15Address.Size = New System.Drawing.Size(98, 25)
        NmrUD_MdTcpFc15Address.TabIndex = 99
        NmrUD_MdTcpFc15Address.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NmrUD_MdTcpFc15Station
        '
        NmrUD_MdTcpFc15Station.Location = New System.Drawing.Point(117, 63)
        NmrUD_MdTcpFc15Station.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        NmrUD_MdTcpFc15Station.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        NmrUD_MdTcpFc15Station.Name = "NmrUD_MdTcpFc15Station"
        NmrUD_MdTcpFc15Station.Size = New System.Drawing.Size(98, 25)
        NmrUD_MdTcpFc15Station.TabIndex = 98
        NmrUD_MdTcpFc15Station.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        NmrUD_MdTcpFc15Station.Value = New Decimal(New Integer() {1, 0, 0, 0})
        NmrUD_MdTcpFc15Station.Visible = False
        '
        'Txt_MdTcpFc15ReceiveMsg
        '
        Txt_MdTcpFc15ReceiveMsg.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_MdTcpFc15ReceiveMsg.Location = New System.Drawing.Point(120, 507)
        Txt_MdTcpFc15ReceiveMsg.Name = "Txt_MdTcpFc15ReceiveMsg"
        Txt_MdTcpFc15ReceiveMsg.ReadOnly = True
        Txt_MdTcpFc15ReceiveMsg.Size = New System.Drawing.Size(900, 29)
        Txt_MdTcpFc15ReceiveMsg.TabIndex = 94
        '
        'Txt_MdTcpFc15SendMsg
        '
        Txt_MdTcpFc15SendMsg.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_MdTcpFc15SendMsg.Location = New System.Drawing.Point(120, 480)
        Txt_MdTcpFc15SendMsg.Name = "Txt_MdTcpFc15SendMsg"
        Txt_MdTcpFc15SendMsg.ReadOnly = True
        Txt_MdTcpFc15SendMsg.Size = New System.Drawing.Size(900, 29)
        Txt_MdTcpFc15SendMsg.TabIndex = 93
        '
        'CheckBox3
        '
        CheckBox3.AutoSize = True
        CheckBox3.BackColor = System.Drawing.SystemColors.Control
        CheckBox3.Location = New System.Drawing.Point(20, 410)
        CheckBox3.Name = "CheckBox3"
        CheckBox3.Size = New System.Drawing.Size(53, 21)
        CheckBox3.TabIndex = 92
        CheckBox3.Text = "連續"
        CheckBox3.UseVisualStyleBackColor = False
        CheckBox3.Visible = False
        '
        'Btn_MdTcpFc15Write
        '
        Btn_MdTcpFc15Write.Font = New System.Drawing.Font("新細明體", 12.0!)
        Btn_MdTcpFc15Write.Location = New System.Drawing.Point(522, 62)
        Btn_MdTcpFc15Write.Name = "Btn_MdTcpFc15Write"
        Btn_MdTcpFc15Write.Size = New System.Drawing.Size(97, 27)
        Btn_MdTcpFc15Write.TabIndex = 91
        Btn_MdTcpFc15Write.Text = "寫入"
        Btn_MdTcpFc15Write.UseVisualStyleBackColor = True
        '
        'Lbl_MdTcpFc15RecordTimesCurrently
        '
        Lbl_MdTcpFc15RecordTimesCurrently.AutoSize = True
        Lbl_MdTcpFc15RecordTimesCurrently.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Lbl_MdTcpFc15RecordTimesCurrently.Location = New System.Drawing.Point(1026, 489)
        Lbl_MdTcpFc15RecordTimesCurrently.Name = "Lbl_MdTcpFc15RecordTimesCurrently"
        Lbl_MdTcpFc15RecordTimesCurrently.Size = New System.Drawing.Size(60, 17)
        Lbl_MdTcpFc15RecordTimesCurrently.TabIndex = 90
        Lbl_MdTcpFc15RecordTimesCurrently.Text = "目前次數"
        Lbl_MdTcpFc15RecordTimesCurrently.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Lbl_MdTcpFc15RecordTimesCurrently.Visible = False
        '
        'Label2
        '
        Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Label2.Location = New System.Drawing.Point(20, 467)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(90, 25)
        Label2.TabIndex = 88
        Label2.Text = "紀錄次數"
        Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label2.Visible = False
        '
        'Lbl_MdTcpFc15Qty
        '
        Lbl_MdTcpFc15Qty.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Lbl_MdTcpFc15Qty.Location = New System.Drawing.Point(419, 34)
        Lbl_MdTcpFc15Qty.Name = "Lbl_MdTcpFc15Qty"
        Lbl_MdTcpFc15Qty.Size = New System.Drawing.Size(95, 25)
        Lbl_MdTcpFc15Qty.TabIndex = 83
        Lbl_MdTcpFc15Qty.Text = "數量"
        Lbl_MdTcpFc15Qty.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdTcpFc15Address
        '
        Lbl_MdTcpFc15Address.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Lbl_MdTcpFc15Address.Location = New System.Drawing.Point(319, 34)
        Lbl_MdTcpFc15Address.Name = "Lbl_MdTcpFc15Address"
        Lbl_MdTcpFc15Address.Size = New System.Drawing.Size(90, 25)
        Lbl_MdTcpFc15Address.TabIndex = 82
        Lbl_MdTcpFc15Address.Text = "位址"
        Lbl_MdTcpFc15Address.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdTcpFc15Function
        '
        Lbl_MdTcpFc15Function.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Lbl_MdTcpFc15Function.Location = New System.Drawing.Point(223, 34)
        Lbl_MdTcpFc15Function.Name = "Lbl_MdTcpFc15Function"
        Lbl_MdTcpFc15Function.Size = New System.Drawing.Size(90, 25)
        Lbl_MdTcpFc15Function.TabIndex = 81
        Lbl_MdTcpFc15Function.Text = "功能"
        Lbl_MdTcpFc15Function.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Lbl_MdTcpFc15Function.Visible = False
        '
        'Lbl_MdTcpFc15Station
        '
        Lbl_MdTcpFc15Station.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Lbl_MdTcpFc15Station.Location = New System.Drawing.Point(117, 34)
        Lbl_MdTcpFc15Station.Name = "Lbl_MdTcpFc15Station"
        Lbl_MdTcpFc15Station.Size = New System.Drawing.Size(98, 25)
        Lbl_MdTcpFc15Station.TabIndex = 80
        Lbl_MdTcpFc15Station.Text = "站號"
        Lbl_MdTcpFc15Station.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Lbl_MdTcpFc15Station.Visible = False
        '
        'Txt_MdTcpFc15Function
        '
        Txt_MdTcpFc15Function.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_MdTcpFc15Function.Location = New System.Drawing.Point(222, 63)
        Txt_MdTcpFc15Function.Name = "Txt_MdTcpFc15Function"
        Txt_MdTcpFc15Function.ReadOnly = True
        Txt_MdTcpFc15Function.Size = New System.Drawing.Size(90, 29)
        Txt_MdTcpFc15Function.TabIndex = 75
        Txt_MdTcpFc15Function.Text = "15"
        Txt_MdTcpFc15Function.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Txt_MdTcpFc15Function.Visible = False
        '
        'Btn_MdTcpFc15ClearDgv
        '
        Btn_MdTcpFc15ClearDgv.Font = New System.Drawing.Font("新細明體", 12.0!)
        Btn_MdTcpFc15ClearDgv.Location = New System.Drawing.Point(978, 431)
        Btn_MdTcpFc15ClearDgv.Name = "Btn_MdTcpFc15ClearDgv"
        Btn_MdTcpFc15ClearDgv.Size = New System.Drawing.Size(132, 30)
        Btn_MdTcpFc15ClearDgv.TabIndex = 71
        Btn_MdTcpFc15ClearDgv.Text = "清除表格紀錄"
        Btn_MdTcpFc15ClearDgv.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        CheckBox4.AutoSize = True
        CheckBox4.BackColor = System.Drawing.SystemColors.Control
        CheckBox4.Location = New System.Drawing.Point(20, 436)
        CheckBox4.Name = "CheckBox4"
        CheckBox4.Size = New System.Drawing.Size(115, 21)
        CheckBox4.TabIndex = 8
        CheckBox4.Text = "連續讀取=紀錄"
        CheckBox4.UseVisualStyleBackColor = False
        CheckBox4.Visible = False
        '
        'Dgv_MdTcpFc15
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Dgv_MdTcpFc15.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Dgv_MdTcpFc15.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle6.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Dgv_MdTcpFc15.DefaultCellStyle = DataGridViewCellStyle6
        Dgv_MdTcpFc15.Location = New System.Drawing.Point(120, 100)
        Dgv_MdTcpFc15.Name = "Dgv_MdTcpFc15"
        Dgv_MdTcpFc15.RowTemplate.Height = 24
        Dgv_MdTcpFc15.Size = New System.Drawing.Size(990, 330)
        Dgv_MdTcpFc15.TabIndex = 70
        '
        'Txt_MdTcpFc15ResultMsg
        '
        Txt_MdTcpFc15ResultMsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_MdTcpFc15ResultMsg.Location = New System.Drawing.Point(962, 22)
        Txt_MdTcpFc15ResultMsg.Multiline = True
        Txt_MdTcpFc15ResultMsg.Name = "Txt_MdTcpFc15ResultMsg"
        Txt_MdTcpFc15ResultMsg.ReadOnly = True
        Txt_MdTcpFc15ResultMsg.Size = New System.Drawing.Size(146, 220)
        Txt_MdTcpFc15ResultMsg.TabIndex = 95
        Txt_MdTcpFc15ResultMsg.Visible = False
        '
        'TabPageTcpFc16
        '
        TabPageTcpFc16.BackColor = System.Drawing.SystemColors.Control
        TabPageTcpFc16.Controls.Add(GpBox_MdTcpFc16)
        TabPageTcpFc16.Location = New System.Drawing.Point(4, 26)
        TabPageTcpFc16.Name = "TabPageTcpFc16"
        TabPageTcpFc16.Size = New System.Drawing.Size(1152, 610)
        TabPageTcpFc16.TabIndex = 15
        TabPageTcpFc16.Text = "16 Preset Multiple Registers  "
        '
        'GpBox_MdTcpFc16
        '
        GpBox_MdTcpFc16.BackColor = System.Drawing.SystemColors.Control
        GpBox_MdTcpFc16.Controls.Add(Txt_MdTcpFc16ReadFile)
        GpBox_MdTcpFc16.Controls.Add(Btn_MdTcpFc16ReadFile)
        GpBox_MdTcpFc16.Controls.Add(Txt_MdTcpFc16SaveFileName)
        GpBox_MdTcpFc16.Controls.Add(Btn_MdTcpFc16SaveCsv)
        GpBox_MdTcpFc16.Controls.Add(NmrUD_MdTcpFc16Qty)
        GpBox_MdTcpFc16.Controls.Add(NmrUD_MdTcpFc16Address)
        GpBox_MdTcpFc16.Controls.Add(NmrUD_MdTcpFc16Station)
        GpBox_MdTcpFc16.Controls.Add(Txt_MdTcpFc06ResultMsg)
        GpBox_MdTcpFc16.Controls.Add(Txt_MdTcpFc16ReceiveMsg)
        GpBox_MdTcpFc16.Controls.Add(Txt_MdTcpFc16SendMsg)
        GpBox_MdTcpFc16.Controls.Add(CheckBox23)
        GpBox_MdTcpFc16.Controls.Add(Btn_MdTcpFc16Write)
        GpBox_MdTcpFc16.Controls.Add(Lbl_MdTcpFc16RecordTimesCurrently)
        GpBox_MdTcpFc16.Controls.Add(Label210)
        GpBox_MdTcpFc16.Controls.Add(TextBox42)
        GpBox_MdTcpFc16.Controls.Add(Lbl_MdTcpFc16Value)
        GpBox_MdTcpFc16.Controls.Add(Lbl_MdTcpFc16Address)
        GpBox_MdTcpFc16.Controls.Add(Lbl_MdTcpFc16Function)
        GpBox_MdTcpFc16.Controls.Add(Lbl_MdTcpFc16Station)
        GpBox_MdTcpFc16.Controls.Add(Txt_MdTcpFc16Function)
        GpBox_MdTcpFc16.Controls.Add(Btn_MdTcpFc16ClearDgv)
        GpBox_MdTcpFc16.Controls.Add(CheckBox24)
        GpBox_MdTcpFc16.Controls.Add(Dgv_MdTcpFc16)
        GpBox_MdTcpFc16.Location = New System.Drawing.Point(15, 15)
        GpBox_MdTcpFc16.Name = "GpBox_MdTcpFc16"
        GpBox_MdTcpFc16.Size = New System.Drawing.Size(1125, 550)
        GpBox_MdTcpFc16.TabIndex = 77
        GpBox_MdTcpFc16.TabStop = False
        GpBox_MdTcpFc16.Text = "16 Write Multiple Register.."
        '
        'Txt_MdTcpFc16ReadFile
        '
        Txt_MdTcpFc16ReadFile.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_MdTcpFc16ReadFile.Location = New System.Drawing.Point(728, 61)
        Txt_MdTcpFc16ReadFile.Name = "Txt_MdTcpFc16ReadFile"
        Txt_MdTcpFc16ReadFile.Size = New System.Drawing.Size(380, 27)
        Txt_MdTcpFc16ReadFile.TabIndex = 133
        '
        'Btn_MdTcpFc16ReadFile
        '
        Btn_MdTcpFc16ReadFile.Font = New System.Drawing.Font("新細明體", 12.0!)
        Btn_MdTcpFc16ReadFile.Location = New System.Drawing.Point(728, 26)
        Btn_MdTcpFc16ReadFile.Name = "Btn_MdTcpFc16ReadFile"
        Btn_MdTcpFc16ReadFile.Size = New System.Drawing.Size(97, 27)
        Btn_MdTcpFc16ReadFile.TabIndex = 132
        Btn_MdTcpFc16ReadFile.Text = "Read File"
        Btn_MdTcpFc16ReadFile.UseVisualStyleBackColor = True
        '
        'Txt_MdTcpFc16SaveFileName
        '
        Txt_MdTcpFc16SaveFileName.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_MdTcpFc16SaveFileName.Location = New System.Drawing.Point(477, 436)
        Txt_MdTcpFc16SaveFileName.Name = "Txt_MdTcpFc16SaveFileName"
        Txt_MdTcpFc16SaveFileName.ReadOnly = True
        Txt_MdTcpFc16SaveFileName.Size = New System.Drawing.Size(380, 27)
        Txt_MdTcpFc16SaveFileName.TabIndex = 131
        Txt_MdTcpFc16SaveFileName.Text = "TCP_FC16_YYYYMMDD_hhmmss.CSV"
        '
        'Btn_MdTcpFc16SaveCsv
        '
        Btn_MdTcpFc16SaveCsv.Font = New System.Drawing.Font("新細明體", 12.0!)
        Btn_MdTcpFc16SaveCsv.Location = New System.Drawing.Point(863, 431)
        Btn_MdTcpFc16SaveCsv.Name = "Btn_MdTcpFc16SaveCsv"
        Btn_MdTcpFc16SaveCsv.Size = New System.Drawing.Size(100, 30)
        Btn_MdTcpFc16SaveCsv.TabIndex = 130
        Btn_MdTcpFc16SaveCsv.Text = "Save to CSV"
        Btn_MdTcpFc16SaveCsv.UseVisualStyleBackColor = True
        '
        'NmrUD_MdTcpFc16Qty
        '
        NmrUD_MdTcpFc16Qty.Location = New System.Drawing.Point(418, 62)
        NmrUD_MdTcpFc16Qty.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        NmrUD_MdTcpFc16Qty.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        NmrUD_MdTcpFc16Qty.Name = "NmrUD_MdTcpFc16Qty"
        NmrUD_MdTcpFc16Qty.Size = New System.Drawing.Size(98, 25)
        NmrUD_MdTcpFc16Qty.TabIndex = 100
        NmrUD_MdTcpFc16Qty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        NmrUD_MdTcpFc16Qty.Value = New Decimal(New Integer() {16, 0, 0, 0})
        '
        'NmrUD_MdTcpFc16Address
        '
        NmrUD_MdTcpFc16Address.Location = New System.Drawing.Point(314, 62)
        NmrUD_MdTcpFc16Address.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        NmrUD_MdTcpFc16Address.Name = "NmrUD_MdTcpFc16Address"
        NmrUD_MdTcpFc16Address.Size = New System.Drawing.Size(98, 25)
        NmrUD_MdTcpFc16Address.TabIndex = 99
        NmrUD_MdTcpFc16Address.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NmrUD_MdTcpFc16Station
        '
        NmrUD_MdTcpFc16Station.Location = New System.Drawing.Point(117, 63)
        NmrUD_MdTcpFc16Station.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        NmrUD_MdTcpFc16Station.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        NmrUD_MdTcpFc16Station.Name = "NmrUD_MdTcpFc16Station"
        NmrUD_MdTcpFc16Station.Size = New System.Drawing.Size(98, 25)
        NmrUD_MdTcpFc16Station.TabIndex = 98
        NmrUD_MdTcpFc16Station.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        NmrUD_MdTcpFc16Station.Value = New Decimal(New Integer() {1, 0, 0, 0})
        NmrUD_MdTcpFc16Station.Visible = False
        '
        'Txt_MdTcpFc06ResultMsg
        '
        Txt_MdTcpFc06ResultMsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_MdTcpFc06ResultMsg.Location = New System.Drawing.Point(1039, 34)
        Txt_MdTcpFc06ResultMsg.Multiline = True
        Txt_MdTcpFc06ResultMsg.Name = "Txt_MdTcpFc06ResultMsg"
        Txt_MdTcpFc06ResultMsg.ReadOnly = True
        Txt_MdTcpFc06ResultMsg.Size = New System.Drawing.Size(69, 103)
        Txt_MdTcpFc06ResultMsg.TabIndex = 95
        Txt_MdTcpFc06ResultMsg.Visible = False
        '
        'Txt_MdTcpFc16ReceiveMsg
        '
        Txt_MdTcpFc16ReceiveMsg.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_MdTcpFc16ReceiveMsg.Location = New System.Drawing.Point(120, 507)
        Txt_MdTcpFc16ReceiveMsg.Name = "Txt_MdTcpFc16ReceiveMsg"
        Txt_MdTcpFc16ReceiveMsg.ReadOnly = True
        Txt_MdTcpFc16ReceiveMsg.Size = New System.Drawing.Size(900, 29)
        Txt_MdTcpFc16ReceiveMsg.TabIndex = 94
        '
        'Txt_MdTcpFc16SendMsg
        '
        Txt_MdTcpFc16SendMsg.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_MdTcpFc16SendMsg.Location = New System.Drawing.Point(120, 480)
        Txt_MdTcpFc16SendMsg.Name = "Txt_MdTcpFc16SendMsg"
        Txt_MdTcpFc16SendMsg.ReadOnly = True
        Txt_MdTcpFc16SendMsg.Size = New System.Drawing.Size(900, 29)
        Txt_MdTcpFc16SendMsg.TabIndex = 93
        '
        'CheckBox23
        '
        CheckBox23.AutoSize = True
        CheckBox23.BackColor = System.Drawing.SystemColors.Control
        CheckBox23.Location = New System.Drawing.Point(22, 410)
        CheckBox23.Name = "CheckBox23"
        CheckBox23.Size = New System.Drawing.Size(53, 21)
        CheckBox23.TabIndex = 92
        CheckBox23.Text = "連續"
        CheckBox23.UseVisualStyleBackColor = False
        CheckBox23.Visible = False
        '
        'Btn_MdTcpFc16Write
        '
        Btn_MdTcpFc16Write.Font = New System.Drawing.Font("新細明體", 12.0!)
        Btn_MdTcpFc16Write.Location = New System.Drawing.Point(522, 62)
        Btn_MdTcpFc16Write.Name = "Btn_MdTcpFc16Write"
        Btn_MdTcpFc16Write.Size = New System.Drawing.Size(97, 27)
        Btn_MdTcpFc16Write.TabIndex = 91
        Btn_MdTcpFc16Write.Text = "寫入"
        Btn_MdTcpFc16Write.UseVisualStyleBackColor = True
        '
        'Lbl_MdTcpFc16RecordTimesCurrently
        '
        Lbl_MdTcpFc16RecordTimesCurrently.AutoSize = True
        Lbl_MdTcpFc16RecordTimesCurrently.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Lbl_MdTcpFc16RecordTimesCurrently.Location = New System.Drawing.Point(1036, 491)
        Lbl_MdTcpFc16RecordTimesCurrently.Name = "Lbl_MdTcpFc16RecordTimesCurrently"
        Lbl_MdTcpFc16RecordTimesCurrently.Size = New System.Drawing.Size(60, 17)
        Lbl_MdTcpFc16RecordTimesCurrently.TabIndex = 90
        Lbl_MdTcpFc16RecordTimesCurrently.Text = "目前次數"
        Lbl_MdTcpFc16RecordTimesCurrently.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Lbl_MdTcpFc16RecordTimesCurrently.Visible = False
        '
        'Label210
        '
        Label210.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Label210.Location = New System.Drawing.Point(22, 467)
        Label210.Name = "Label210"
        Label210.Size = New System.Drawing.Size(90, 25)
        Label210.TabIndex = 88
        Label210.Text = "紀錄次數"
        Label210.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label210.Visible = False
        '
        'TextBox42
        '
        TextBox42.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox42.Location = New System.Drawing.Point(22, 495)
        TextBox42.Name = "TextBox42"
        TextBox42.Size = New System.Drawing.Size(90, 29)
        TextBox42.TabIndex = 87
        TextBox42.Text = "30"
        TextBox42.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        TextBox42.Visible = False
        '
        'Lbl_MdTcpFc16Value
        '
        Lbl_MdTcpFc16Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Lbl_MdTcpFc16Value.Location = New System.Drawing.Point(419, 34)
        Lbl_MdTcpFc16Value.Name = "Lbl_MdTcpFc16Value"
        Lbl_MdTcpFc16Value.Size = New System.Drawing.Size(95, 25)
        Lbl_MdTcpFc16Value.TabIndex = 83
        Lbl_MdTcpFc16Value.Text = "數量"
        Lbl_MdTcpFc16Value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdTcpFc16Address
        '
        Lbl_MdTcpFc16Address.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Lbl_MdTcpFc16Address.Location = New System.Drawing.Point(319, 34)
        Lbl_MdTcpFc16Address.Name = "Lbl_MdTcpFc16Address"
        Lbl_MdTcpFc16Address.Size = New System.Drawing.Size(90, 25)
        Lbl_MdTcpFc16Address.TabIndex = 82
        Lbl_MdTcpFc16Address.Text = "位址"
        Lbl_MdTcpFc16Address.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdTcpFc16Function
        '
        Lbl_MdTcpFc16Function.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Lbl_MdTcpFc16Function.Location = New System.Drawing.Point(223, 34)
        Lbl_MdTcpFc16Function.Name = "Lbl_MdTcpFc16Function"
        Lbl_MdTcpFc16Function.Size = New System.Drawing.Size(90, 25)
        Lbl_MdTcpFc16Function.TabIndex = 81
        Lbl_MdTcpFc16Function.Text = "功能"
        Lbl_MdTcpFc16Function.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Lbl_MdTcpFc16Function.Visible = False
        '
        'Lbl_MdTcpFc16Station
        '
        Lbl_MdTcpFc16Station.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Lbl_MdTcpFc16Station.Location = New System.Drawing.Point(117, 34)
        Lbl_MdTcpFc16Station.Name = "Lbl_MdTcpFc16Station"
        Lbl_MdTcpFc16Station.Size = New System.Drawing.Size(98, 25)
        Lbl_MdTcpFc16Station.TabIndex = 80
        Lbl_MdTcpFc16Station.Text = "站號"
        Lbl_MdTcpFc16Station.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Lbl_MdTcpFc16Station.Visible = False
        '
        'Txt_MdTcpFc16Function
        '
        Txt_MdTcpFc16Function.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_MdTcpFc16Function.Location = New System.Drawing.Point(222, 63)
        Txt_MdTcpFc16Function.Name = "Txt_MdTcpFc16Function"
        Txt_MdTcpFc16Function.ReadOnly = True
        Txt_MdTcpFc16Function.Size = New System.Drawing.Size(90, 29)
        Txt_MdTcpFc16Function.TabIndex = 75
        Txt_MdTcpFc16Function.Text = "16"
        Txt_MdTcpFc16Function.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Txt_MdTcpFc16Function.Visible = False
        '
        'Btn_MdTcpFc16ClearDgv
        '
        Btn_MdTcpFc16ClearDgv.Font = New System.Drawing.Font("新細明體", 12.0!)
        Btn_MdTcpFc16ClearDgv.Location = New System.Drawing.Point(969, 431)
        Btn_MdTcpFc16ClearDgv.Name = "Btn_MdTcpFc16ClearDgv"
        Btn_MdTcpFc16ClearDgv.Size = New System.Drawing.Size(141, 29)
        Btn_MdTcpFc16ClearDgv.TabIndex = 71
        Btn_MdTcpFc16ClearDgv.Text = "清除表格紀錄"
        Btn_MdTcpFc16ClearDgv.UseVisualStyleBackColor = True
        '
        'CheckBox24
        '
        CheckBox24.AutoSize = True
        CheckBox24.BackColor = System.Drawing.SystemColors.Control
        CheckBox24.Location = New System.Drawing.Point(22, 436)
        CheckBox24.Name = "CheckBox24"
        CheckBox24.Size = New System.Drawing.Size(115, 21)
        CheckBox24.TabIndex = 8
        CheckBox24.Text = "連續讀取=紀錄"
        CheckBox24.UseVisualStyleBackColor = False
        CheckBox24.Visible = False
        '
        'Dgv_MdTcpFc16
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Dgv_MdTcpFc16.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle8
        Dgv_MdTcpFc16.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle9.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Dgv_MdTcpFc16.DefaultCellStyle = DataGridViewCellStyle9
        Dgv_MdTcpFc16.Location = New System.Drawing.Point(120, 100)
        Dgv_MdTcpFc16.Name = "Dgv_MdTcpFc16"
        Dgv_MdTcpFc16.RowTemplate.Height = 24
        Dgv_MdTcpFc16.Size = New System.Drawing.Size(990, 330)
        Dgv_MdTcpFc16.TabIndex = 70
        '
        'TabPageTcpFc08
        '
        TabPageTcpFc08.BackColor = System.Drawing.SystemColors.Control
        TabPageTcpFc08.Controls.Add(GpBox_MdTcpFc08)
        TabPageTcpFc08.Location = New System.Drawing.Point(4, 26)
        TabPageTcpFc08.Name = "TabPageTcpFc08"
        TabPageTcpFc08.Size = New System.Drawing.Size(1152, 610)
        TabPageTcpFc08.TabIndex = 7
        TabPageTcpFc08.Text = "08  Diagnostics  "
        '
        'GpBox_MdTcpFc08
        '
        GpBox_MdTcpFc08.BackColor = System.Drawing.SystemColors.Control
        GpBox_MdTcpFc08.Controls.Add(Lbl_MdTcpFc08Address)
        GpBox_MdTcpFc08.Controls.Add(Btn_MdTcpFc08Write)
        GpBox_MdTcpFc08.Controls.Add(NmrUD_MdTcpFc08Address)
        GpBox_MdTcpFc08.Controls.Add(Txt_MdTcpFc08SendMsg)
        GpBox_MdTcpFc08.Controls.Add(Lbl_MdTcpFc08SendMsg)
        GpBox_MdTcpFc08.Controls.Add(NmrUD_MdTcpFc08SetValue)
        GpBox_MdTcpFc08.Controls.Add(Txt_MdTcpFc08ReceiveMsg)
        GpBox_MdTcpFc08.Controls.Add(Lbl_MdTcpFc08ReceiveMsg)
        GpBox_MdTcpFc08.Controls.Add(Lbl_MdTcpFc08SetValue)
        GpBox_MdTcpFc08.Controls.Add(Txt_MdTcpFc08ErrorMsg)
        GpBox_MdTcpFc08.Controls.Add(Lbl_MdTcpFc08ErrorMsg)
        GpBox_MdTcpFc08.Location = New System.Drawing.Point(15, 15)
        GpBox_MdTcpFc08.Name = "GpBox_MdTcpFc08"
        GpBox_MdTcpFc08.Size = New System.Drawing.Size(747, 416)
        GpBox_MdTcpFc08.TabIndex = 136
        GpBox_MdTcpFc08.TabStop = False
        GpBox_MdTcpFc08.Text = "08 Diagnostics"
        GpBox_MdTcpFc08.Visible = False
        '
        'Lbl_MdTcpFc08Address
        '
        Lbl_MdTcpFc08Address.AutoSize = True
        Lbl_MdTcpFc08Address.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Lbl_MdTcpFc08Address.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Lbl_MdTcpFc08Address.Location = New System.Drawing.Point(150, 30)
        Lbl_MdTcpFc08Address.Name = "Lbl_MdTcpFc08Address"
        Lbl_MdTcpFc08Address.Size = New System.Drawing.Size(34, 17)
        Lbl_MdTcpFc08Address.TabIndex = 134
        Lbl_MdTcpFc08Address.Text = "位址"
        Lbl_MdTcpFc08Address.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Btn_MdTcpFc08Write
        '
        Btn_MdTcpFc08Write.Location = New System.Drawing.Point(346, 61)
        Btn_MdTcpFc08Write.Name = "Btn_MdTcpFc08Write"
        Btn_MdTcpFc08Write.Size = New System.Drawing.Size(90, 26)
        Btn_MdTcpFc08Write.TabIndex = 125
        Btn_MdTcpFc08Write.TabStop = False
        Btn_MdTcpFc08Write.Text = "Test"
        Btn_MdTcpFc08Write.UseVisualStyleBackColor = True
        '
        'NmrUD_MdTcpFc08Address
        '
        NmrUD_MdTcpFc08Address.Enabled = False
        NmrUD_MdTcpFc08Address.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        NmrUD_MdTcpFc08Address.Location = New System.Drawing.Point(150, 60)
        NmrUD_MdTcpFc08Address.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        NmrUD_MdTcpFc08Address.Name = "NmrUD_MdTcpFc08Address"
        NmrUD_MdTcpFc08Address.Size = New System.Drawing.Size(90, 27)
        NmrUD_MdTcpFc08Address.TabIndex = 135
        NmrUD_MdTcpFc08Address.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_MdTcpFc08SendMsg
        '
        Txt_MdTcpFc08SendMsg.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_MdTcpFc08SendMsg.Location = New System.Drawing.Point(153, 105)
        Txt_MdTcpFc08SendMsg.Name = "Txt_MdTcpFc08SendMsg"
        Txt_MdTcpFc08SendMsg.ReadOnly = True
        Txt_MdTcpFc08SendMsg.Size = New System.Drawing.Size(458, 29)
        Txt_MdTcpFc08SendMsg.TabIndex = 126
        '
        'Lbl_MdTcpFc08SendMsg
        '
        Lbl_MdTcpFc08SendMsg.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Lbl_MdTcpFc08SendMsg.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Lbl_MdTcpFc08SendMsg.Location = New System.Drawing.Point(17, 105)
        Lbl_MdTcpFc08SendMsg.Name = "Lbl_MdTcpFc08SendMsg"
        Lbl_MdTcpFc08SendMsg.Size = New System.Drawing.Size(130, 30)
        Lbl_MdTcpFc08SendMsg.TabIndex = 127
        Lbl_MdTcpFc08SendMsg.Text = "Send Message"
        Lbl_MdTcpFc08SendMsg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    End Sub

End Class
