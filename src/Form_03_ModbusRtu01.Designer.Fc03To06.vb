Partial Class Form_03_ModbusRtu01
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'Txt_MdRtuFc03Function
        '
        Txt_MdRtuFc03Function.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_MdRtuFc03Function.Location = New System.Drawing.Point(89, 38)
        Txt_MdRtuFc03Function.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Txt_MdRtuFc03Function.Name = "Txt_MdRtuFc03Function"
        Txt_MdRtuFc03Function.ReadOnly = True
        Txt_MdRtuFc03Function.Size = New System.Drawing.Size(32, 22)
        Txt_MdRtuFc03Function.TabIndex = 75
        Txt_MdRtuFc03Function.Text = "03"
        Txt_MdRtuFc03Function.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Btn_MdRtuFc03ClearDgv
        '
        Btn_MdRtuFc03ClearDgv.AutoSize = True
        Btn_MdRtuFc03ClearDgv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Btn_MdRtuFc03ClearDgv.Location = New System.Drawing.Point(501, 345)
        Btn_MdRtuFc03ClearDgv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Btn_MdRtuFc03ClearDgv.Name = "Btn_MdRtuFc03ClearDgv"
        Btn_MdRtuFc03ClearDgv.Size = New System.Drawing.Size(86, 26)
        Btn_MdRtuFc03ClearDgv.TabIndex = 71
        Btn_MdRtuFc03ClearDgv.Text = "clear record"
        Btn_MdRtuFc03ClearDgv.UseVisualStyleBackColor = True
        '
        'Dgv_MdRtuFc03
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Dgv_MdRtuFc03.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Dgv_MdRtuFc03.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Dgv_MdRtuFc03.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Dgv_MdRtuFc03.DefaultCellStyle = DataGridViewCellStyle2
        Dgv_MdRtuFc03.Location = New System.Drawing.Point(19, 88)
        Dgv_MdRtuFc03.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Dgv_MdRtuFc03.Name = "Dgv_MdRtuFc03"
        Dgv_MdRtuFc03.RowTemplate.Height = 24
        Dgv_MdRtuFc03.Size = New System.Drawing.Size(550, 250)
        Dgv_MdRtuFc03.TabIndex = 70
        '
        'CkBox_MdRtuFc03Log
        '
        CkBox_MdRtuFc03Log.AutoSize = True
        CkBox_MdRtuFc03Log.BackColor = System.Drawing.Color.Silver
        CkBox_MdRtuFc03Log.Location = New System.Drawing.Point(389, 46)
        CkBox_MdRtuFc03Log.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        CkBox_MdRtuFc03Log.Name = "CkBox_MdRtuFc03Log"
        CkBox_MdRtuFc03Log.Size = New System.Drawing.Size(63, 20)
        CkBox_MdRtuFc03Log.TabIndex = 8
        CkBox_MdRtuFc03Log.Text = "record"
        CkBox_MdRtuFc03Log.UseVisualStyleBackColor = False
        '
        'TabPageRTU04
        '
        TabPageRTU04.BackColor = System.Drawing.SystemColors.Control
        TabPageRTU04.Controls.Add(GpBox_MdRtuFc04)
        TabPageRTU04.Location = New System.Drawing.Point(4, 25)
        TabPageRTU04.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        TabPageRTU04.Name = "TabPageRTU04"
        TabPageRTU04.Size = New System.Drawing.Size(712, 441)
        TabPageRTU04.TabIndex = 3
        TabPageRTU04.Text = "04 Read Input Registers"
        '
        'GpBox_MdRtuFc04
        '
        GpBox_MdRtuFc04.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        GpBox_MdRtuFc04.BackColor = System.Drawing.SystemColors.Control
        GpBox_MdRtuFc04.Controls.Add(Lbl_MdRtuFc04AddressHex)
        GpBox_MdRtuFc04.Controls.Add(NmrUD_MdRtuFc04AddressHex)
        GpBox_MdRtuFc04.Controls.Add(NmrUD_MdRtuFc04RecordTimes)
        GpBox_MdRtuFc04.Controls.Add(CkBox_MdRtuFc04AutoSaveCsv)
        GpBox_MdRtuFc04.Controls.Add(RdBtn_MdRtuFc04Down)
        GpBox_MdRtuFc04.Controls.Add(RdBtn_MdRtuFc04Up)
        GpBox_MdRtuFc04.Controls.Add(Lbl_MdRtuFc04SamplingSec)
        GpBox_MdRtuFc04.Controls.Add(NmrUD_MdRtuFc04SamplingSec)
        GpBox_MdRtuFc04.Controls.Add(Txt_MdRtuFc04SaveFileName)
        GpBox_MdRtuFc04.Controls.Add(btn_MdRtuFc04SaveCsv)
        GpBox_MdRtuFc04.Controls.Add(NmrUD_MdRtuFc04Qty)
        GpBox_MdRtuFc04.Controls.Add(NmrUD_MdRtuFc04Address)
        GpBox_MdRtuFc04.Controls.Add(NmrUD_MdRtuFc04Station)
        GpBox_MdRtuFc04.Controls.Add(Txt_MdRtuFc04Result1)
        GpBox_MdRtuFc04.Controls.Add(Txt_RtuFc04ReceiMsg)
        GpBox_MdRtuFc04.Controls.Add(Txt_RtuFc04SendMsg)
        GpBox_MdRtuFc04.Controls.Add(CkBox_MdRtuFc04Active)
        GpBox_MdRtuFc04.Controls.Add(Btn_MdRtuFc04Read)
        GpBox_MdRtuFc04.Controls.Add(Lbl_MdRtuFc04RecordTimesCurrently)
        GpBox_MdRtuFc04.Controls.Add(Lbl_MdRtuFc04RecordTimes)
        GpBox_MdRtuFc04.Controls.Add(Lbl_MdRtuFc04Qty)
        GpBox_MdRtuFc04.Controls.Add(Lbl_MdRtuFc04Address)
        GpBox_MdRtuFc04.Controls.Add(Lbl_MdRtuFc04Function)
        GpBox_MdRtuFc04.Controls.Add(Lbl_MdRtuFc04Station)
        GpBox_MdRtuFc04.Controls.Add(Txt_MdRtuFc04Function)
        GpBox_MdRtuFc04.Controls.Add(Btn_MdRtuFc04ClearDgv)
        GpBox_MdRtuFc04.Controls.Add(Dgv_MdRtuFc04)
        GpBox_MdRtuFc04.Controls.Add(CkBox_MdRtuFc04Log)
        GpBox_MdRtuFc04.Location = New System.Drawing.Point(5, 5)
        GpBox_MdRtuFc04.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        GpBox_MdRtuFc04.Name = "GpBox_MdRtuFc04"
        GpBox_MdRtuFc04.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        GpBox_MdRtuFc04.Size = New System.Drawing.Size(700, 430)
        GpBox_MdRtuFc04.TabIndex = 74
        GpBox_MdRtuFc04.TabStop = False
        '
        'Lbl_MdRtuFc04AddressHex
        '
        Lbl_MdRtuFc04AddressHex.AutoSize = True
        Lbl_MdRtuFc04AddressHex.BackColor = System.Drawing.SystemColors.Control
        Lbl_MdRtuFc04AddressHex.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_MdRtuFc04AddressHex.Location = New System.Drawing.Point(140, 68)
        Lbl_MdRtuFc04AddressHex.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Lbl_MdRtuFc04AddressHex.Name = "Lbl_MdRtuFc04AddressHex"
        Lbl_MdRtuFc04AddressHex.Size = New System.Drawing.Size(31, 16)
        Lbl_MdRtuFc04AddressHex.TabIndex = 154
        Lbl_MdRtuFc04AddressHex.Text = "Hex"
        Lbl_MdRtuFc04AddressHex.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NmrUD_MdRtuFc04AddressHex
        '
        NmrUD_MdRtuFc04AddressHex.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NmrUD_MdRtuFc04AddressHex.Hexadecimal = True
        NmrUD_MdRtuFc04AddressHex.Location = New System.Drawing.Point(168, 64)
        NmrUD_MdRtuFc04AddressHex.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        NmrUD_MdRtuFc04AddressHex.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        NmrUD_MdRtuFc04AddressHex.Name = "NmrUD_MdRtuFc04AddressHex"
        NmrUD_MdRtuFc04AddressHex.Size = New System.Drawing.Size(62, 22)
        NmrUD_MdRtuFc04AddressHex.TabIndex = 153
        NmrUD_MdRtuFc04AddressHex.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NmrUD_MdRtuFc04RecordTimes
        '
        NmrUD_MdRtuFc04RecordTimes.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NmrUD_MdRtuFc04RecordTimes.Location = New System.Drawing.Point(487, 48)
        NmrUD_MdRtuFc04RecordTimes.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        NmrUD_MdRtuFc04RecordTimes.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        NmrUD_MdRtuFc04RecordTimes.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        NmrUD_MdRtuFc04RecordTimes.Name = "NmrUD_MdRtuFc04RecordTimes"
        NmrUD_MdRtuFc04RecordTimes.Size = New System.Drawing.Size(58, 26)
        NmrUD_MdRtuFc04RecordTimes.TabIndex = 150
        NmrUD_MdRtuFc04RecordTimes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        NmrUD_MdRtuFc04RecordTimes.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'CkBox_MdRtuFc04AutoSaveCsv
        '
        CkBox_MdRtuFc04AutoSaveCsv.AutoSize = True
        CkBox_MdRtuFc04AutoSaveCsv.BackColor = System.Drawing.Color.Silver
        CkBox_MdRtuFc04AutoSaveCsv.Location = New System.Drawing.Point(13, 345)
        CkBox_MdRtuFc04AutoSaveCsv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        CkBox_MdRtuFc04AutoSaveCsv.Name = "CkBox_MdRtuFc04AutoSaveCsv"
        CkBox_MdRtuFc04AutoSaveCsv.Size = New System.Drawing.Size(104, 20)
        CkBox_MdRtuFc04AutoSaveCsv.TabIndex = 149
        CkBox_MdRtuFc04AutoSaveCsv.Text = "Auto save file"
        CkBox_MdRtuFc04AutoSaveCsv.UseVisualStyleBackColor = False
        '
        'RdBtn_MdRtuFc04Down
        '
        RdBtn_MdRtuFc04Down.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        RdBtn_MdRtuFc04Down.AutoSize = True
        RdBtn_MdRtuFc04Down.BackColor = System.Drawing.SystemColors.Control
        RdBtn_MdRtuFc04Down.Checked = True
        RdBtn_MdRtuFc04Down.Location = New System.Drawing.Point(581, 319)
        RdBtn_MdRtuFc04Down.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        RdBtn_MdRtuFc04Down.Name = "RdBtn_MdRtuFc04Down"
        RdBtn_MdRtuFc04Down.Size = New System.Drawing.Size(102, 20)
        RdBtn_MdRtuFc04Down.TabIndex = 148
        RdBtn_MdRtuFc04Down.TabStop = True
        RdBtn_MdRtuFc04Down.Text = "latest bottom"
        RdBtn_MdRtuFc04Down.UseVisualStyleBackColor = False
        '
        'RdBtn_MdRtuFc04Up
        '
        RdBtn_MdRtuFc04Up.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        RdBtn_MdRtuFc04Up.AutoSize = True
        RdBtn_MdRtuFc04Up.BackColor = System.Drawing.SystemColors.Control
        RdBtn_MdRtuFc04Up.Location = New System.Drawing.Point(572, 89)
        RdBtn_MdRtuFc04Up.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        RdBtn_MdRtuFc04Up.Name = "RdBtn_MdRtuFc04Up"
        RdBtn_MdRtuFc04Up.Size = New System.Drawing.Size(80, 20)
        RdBtn_MdRtuFc04Up.TabIndex = 147
        RdBtn_MdRtuFc04Up.Text = "latest top"
        RdBtn_MdRtuFc04Up.UseVisualStyleBackColor = False
        '
        'Lbl_MdRtuFc04SamplingSec
        '
        Lbl_MdRtuFc04SamplingSec.AutoSize = True
        Lbl_MdRtuFc04SamplingSec.BackColor = System.Drawing.SystemColors.Control
        Lbl_MdRtuFc04SamplingSec.Location = New System.Drawing.Point(557, 25)
        Lbl_MdRtuFc04SamplingSec.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Lbl_MdRtuFc04SamplingSec.Name = "Lbl_MdRtuFc04SamplingSec"
        Lbl_MdRtuFc04SamplingSec.Size = New System.Drawing.Size(101, 16)
        Lbl_MdRtuFc04SamplingSec.TabIndex = 146
        Lbl_MdRtuFc04SamplingSec.Text = "interval seconds"
        Lbl_MdRtuFc04SamplingSec.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NmrUD_MdRtuFc04SamplingSec
        '
        NmrUD_MdRtuFc04SamplingSec.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NmrUD_MdRtuFc04SamplingSec.Location = New System.Drawing.Point(557, 50)
        NmrUD_MdRtuFc04SamplingSec.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        NmrUD_MdRtuFc04SamplingSec.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        NmrUD_MdRtuFc04SamplingSec.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        NmrUD_MdRtuFc04SamplingSec.Name = "NmrUD_MdRtuFc04SamplingSec"
        NmrUD_MdRtuFc04SamplingSec.Size = New System.Drawing.Size(58, 26)
        NmrUD_MdRtuFc04SamplingSec.TabIndex = 145
        NmrUD_MdRtuFc04SamplingSec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        NmrUD_MdRtuFc04SamplingSec.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Txt_MdRtuFc04SaveFileName
        '
        Txt_MdRtuFc04SaveFileName.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_MdRtuFc04SaveFileName.Location = New System.Drawing.Point(121, 345)
        Txt_MdRtuFc04SaveFileName.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Txt_MdRtuFc04SaveFileName.Name = "Txt_MdRtuFc04SaveFileName"
        Txt_MdRtuFc04SaveFileName.ReadOnly = True
        Txt_MdRtuFc04SaveFileName.Size = New System.Drawing.Size(296, 22)
        Txt_MdRtuFc04SaveFileName.TabIndex = 128
        Txt_MdRtuFc04SaveFileName.Text = "RTU_FC04_YYYYMMDD_hhmmss.CSV"
        '
        'btn_MdRtuFc04SaveCsv
        '
        btn_MdRtuFc04SaveCsv.AutoSize = True
        btn_MdRtuFc04SaveCsv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btn_MdRtuFc04SaveCsv.Location = New System.Drawing.Point(432, 345)
        btn_MdRtuFc04SaveCsv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        btn_MdRtuFc04SaveCsv.Name = "btn_MdRtuFc04SaveCsv"
        btn_MdRtuFc04SaveCsv.Size = New System.Drawing.Size(92, 26)
        btn_MdRtuFc04SaveCsv.TabIndex = 127
        btn_MdRtuFc04SaveCsv.Text = "Save to CSV"
        btn_MdRtuFc04SaveCsv.UseVisualStyleBackColor = True
        '
        'NmrUD_MdRtuFc04Qty
        '
        NmrUD_MdRtuFc04Qty.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NmrUD_MdRtuFc04Qty.Location = New System.Drawing.Point(245, 38)
        NmrUD_MdRtuFc04Qty.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        NmrUD_MdRtuFc04Qty.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        NmrUD_MdRtuFc04Qty.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        NmrUD_MdRtuFc04Qty.Name = "NmrUD_MdRtuFc04Qty"
        NmrUD_MdRtuFc04Qty.Size = New System.Drawing.Size(62, 22)
        NmrUD_MdRtuFc04Qty.TabIndex = 100
        NmrUD_MdRtuFc04Qty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        NmrUD_MdRtuFc04Qty.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NmrUD_MdRtuFc04Address
        '
        NmrUD_MdRtuFc04Address.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NmrUD_MdRtuFc04Address.Location = New System.Drawing.Point(167, 38)
        NmrUD_MdRtuFc04Address.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        NmrUD_MdRtuFc04Address.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        NmrUD_MdRtuFc04Address.Name = "NmrUD_MdRtuFc04Address"
        NmrUD_MdRtuFc04Address.Size = New System.Drawing.Size(62, 22)
        NmrUD_MdRtuFc04Address.TabIndex = 99
        NmrUD_MdRtuFc04Address.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NmrUD_MdRtuFc04Station
        '
        NmrUD_MdRtuFc04Station.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NmrUD_MdRtuFc04Station.Location = New System.Drawing.Point(12, 38)
        NmrUD_MdRtuFc04Station.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        NmrUD_MdRtuFc04Station.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        NmrUD_MdRtuFc04Station.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        NmrUD_MdRtuFc04Station.Name = "NmrUD_MdRtuFc04Station"
        NmrUD_MdRtuFc04Station.Size = New System.Drawing.Size(62, 22)
        NmrUD_MdRtuFc04Station.TabIndex = 98
        NmrUD_MdRtuFc04Station.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        NmrUD_MdRtuFc04Station.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Txt_MdRtuFc04Result1
        '
        Txt_MdRtuFc04Result1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_MdRtuFc04Result1.Location = New System.Drawing.Point(577, 126)
        Txt_MdRtuFc04Result1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Txt_MdRtuFc04Result1.Multiline = True
        Txt_MdRtuFc04Result1.Name = "Txt_MdRtuFc04Result1"
        Txt_MdRtuFc04Result1.ReadOnly = True
        Txt_MdRtuFc04Result1.Size = New System.Drawing.Size(75, 117)
        Txt_MdRtuFc04Result1.TabIndex = 95
        Txt_MdRtuFc04Result1.Visible = False
        '
        'Txt_RtuFc04ReceiMsg
        '
        Txt_RtuFc04ReceiMsg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_RtuFc04ReceiMsg.Location = New System.Drawing.Point(15, 407)
        Txt_RtuFc04ReceiMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Txt_RtuFc04ReceiMsg.Name = "Txt_RtuFc04ReceiMsg"
        Txt_RtuFc04ReceiMsg.ReadOnly = True
        Txt_RtuFc04ReceiMsg.Size = New System.Drawing.Size(543, 22)
        Txt_RtuFc04ReceiMsg.TabIndex = 94
        Txt_RtuFc04ReceiMsg.Visible = False
        '
        'Txt_RtuFc04SendMsg
        '
        Txt_RtuFc04SendMsg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_RtuFc04SendMsg.Location = New System.Drawing.Point(15, 377)
        Txt_RtuFc04SendMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Txt_RtuFc04SendMsg.Name = "Txt_RtuFc04SendMsg"
        Txt_RtuFc04SendMsg.ReadOnly = True
        Txt_RtuFc04SendMsg.Size = New System.Drawing.Size(543, 22)
        Txt_RtuFc04SendMsg.TabIndex = 93
        Txt_RtuFc04SendMsg.Visible = False
        '
        'CkBox_MdRtuFc04Active
        '
        CkBox_MdRtuFc04Active.AutoSize = True
        CkBox_MdRtuFc04Active.BackColor = System.Drawing.Color.Silver
        CkBox_MdRtuFc04Active.Location = New System.Drawing.Point(389, 22)
        CkBox_MdRtuFc04Active.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        CkBox_MdRtuFc04Active.Name = "CkBox_MdRtuFc04Active"
        CkBox_MdRtuFc04Active.Size = New System.Drawing.Size(90, 20)
        CkBox_MdRtuFc04Active.TabIndex = 92
        CkBox_MdRtuFc04Active.Text = "continuous"
        CkBox_MdRtuFc04Active.UseVisualStyleBackColor = False
        '
        'Btn_MdRtuFc04Read
        '
        Btn_MdRtuFc04Read.AutoSize = True
        Btn_MdRtuFc04Read.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Btn_MdRtuFc04Read.Location = New System.Drawing.Point(323, 38)
        Btn_MdRtuFc04Read.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Btn_MdRtuFc04Read.Name = "Btn_MdRtuFc04Read"
        Btn_MdRtuFc04Read.Size = New System.Drawing.Size(48, 26)
        Btn_MdRtuFc04Read.TabIndex = 91
        Btn_MdRtuFc04Read.Text = "Read"
        Btn_MdRtuFc04Read.UseVisualStyleBackColor = True
        '
        'Lbl_MdRtuFc04RecordTimesCurrently
        '
        Lbl_MdRtuFc04RecordTimesCurrently.AutoSize = True
        Lbl_MdRtuFc04RecordTimesCurrently.BackColor = System.Drawing.SystemColors.Control
        Lbl_MdRtuFc04RecordTimesCurrently.Location = New System.Drawing.Point(566, 265)
        Lbl_MdRtuFc04RecordTimesCurrently.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Lbl_MdRtuFc04RecordTimesCurrently.Name = "Lbl_MdRtuFc04RecordTimesCurrently"
        Lbl_MdRtuFc04RecordTimesCurrently.Size = New System.Drawing.Size(86, 16)
        Lbl_MdRtuFc04RecordTimesCurrently.TabIndex = 90
        Lbl_MdRtuFc04RecordTimesCurrently.Text = "Current times"
        Lbl_MdRtuFc04RecordTimesCurrently.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Lbl_MdRtuFc04RecordTimesCurrently.Visible = False
        '
        'Lbl_MdRtuFc04RecordTimes
        '
        Lbl_MdRtuFc04RecordTimes.AutoSize = True
        Lbl_MdRtuFc04RecordTimes.BackColor = System.Drawing.SystemColors.Control
        Lbl_MdRtuFc04RecordTimes.Location = New System.Drawing.Point(487, 23)
        Lbl_MdRtuFc04RecordTimes.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Lbl_MdRtuFc04RecordTimes.Name = "Lbl_MdRtuFc04RecordTimes"
        Lbl_MdRtuFc04RecordTimes.Size = New System.Drawing.Size(64, 16)
        Lbl_MdRtuFc04RecordTimes.TabIndex = 88
        Lbl_MdRtuFc04RecordTimes.Text = "frequency"
        Lbl_MdRtuFc04RecordTimes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdRtuFc04Qty
        '
        Lbl_MdRtuFc04Qty.AutoSize = True
        Lbl_MdRtuFc04Qty.BackColor = System.Drawing.SystemColors.Control
        Lbl_MdRtuFc04Qty.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_MdRtuFc04Qty.Location = New System.Drawing.Point(245, 18)
        Lbl_MdRtuFc04Qty.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Lbl_MdRtuFc04Qty.Name = "Lbl_MdRtuFc04Qty"
        Lbl_MdRtuFc04Qty.Size = New System.Drawing.Size(29, 16)
        Lbl_MdRtuFc04Qty.TabIndex = 83
        Lbl_MdRtuFc04Qty.Text = "Qty"
        Lbl_MdRtuFc04Qty.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdRtuFc04Address
        '
        Lbl_MdRtuFc04Address.AutoSize = True
        Lbl_MdRtuFc04Address.BackColor = System.Drawing.SystemColors.Control
        Lbl_MdRtuFc04Address.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_MdRtuFc04Address.Location = New System.Drawing.Point(167, 18)
        Lbl_MdRtuFc04Address.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Lbl_MdRtuFc04Address.Name = "Lbl_MdRtuFc04Address"
        Lbl_MdRtuFc04Address.Size = New System.Drawing.Size(56, 16)
        Lbl_MdRtuFc04Address.TabIndex = 82
        Lbl_MdRtuFc04Address.Text = "Address"
        Lbl_MdRtuFc04Address.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdRtuFc04Function
        '
        Lbl_MdRtuFc04Function.AutoSize = True
        Lbl_MdRtuFc04Function.BackColor = System.Drawing.SystemColors.Control
        Lbl_MdRtuFc04Function.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_MdRtuFc04Function.Location = New System.Drawing.Point(89, 18)
        Lbl_MdRtuFc04Function.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Lbl_MdRtuFc04Function.Name = "Lbl_MdRtuFc04Function"
        Lbl_MdRtuFc04Function.Size = New System.Drawing.Size(38, 16)
        Lbl_MdRtuFc04Function.TabIndex = 81
        Lbl_MdRtuFc04Function.Text = "Code"
        Lbl_MdRtuFc04Function.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdRtuFc04Station
        '
        Lbl_MdRtuFc04Station.AutoSize = True
        Lbl_MdRtuFc04Station.BackColor = System.Drawing.SystemColors.Control
        Lbl_MdRtuFc04Station.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_MdRtuFc04Station.Location = New System.Drawing.Point(12, 18)
        Lbl_MdRtuFc04Station.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Lbl_MdRtuFc04Station.Name = "Lbl_MdRtuFc04Station"
        Lbl_MdRtuFc04Station.Size = New System.Drawing.Size(49, 16)
        Lbl_MdRtuFc04Station.TabIndex = 80
        Lbl_MdRtuFc04Station.Text = "Station"
        Lbl_MdRtuFc04Station.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Txt_MdRtuFc04Function
        '
        Txt_MdRtuFc04Function.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_MdRtuFc04Function.Location = New System.Drawing.Point(89, 38)
        Txt_MdRtuFc04Function.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Txt_MdRtuFc04Function.Name = "Txt_MdRtuFc04Function"
        Txt_MdRtuFc04Function.ReadOnly = True
        Txt_MdRtuFc04Function.Size = New System.Drawing.Size(32, 22)
        Txt_MdRtuFc04Function.TabIndex = 75
        Txt_MdRtuFc04Function.Text = "04"
        Txt_MdRtuFc04Function.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Btn_MdRtuFc04ClearDgv
        '
        Btn_MdRtuFc04ClearDgv.AutoSize = True
        Btn_MdRtuFc04ClearDgv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Btn_MdRtuFc04ClearDgv.Location = New System.Drawing.Point(526, 345)
        Btn_MdRtuFc04ClearDgv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Btn_MdRtuFc04ClearDgv.Name = "Btn_MdRtuFc04ClearDgv"
        Btn_MdRtuFc04ClearDgv.Size = New System.Drawing.Size(86, 26)
        Btn_MdRtuFc04ClearDgv.TabIndex = 71
        Btn_MdRtuFc04ClearDgv.Text = "clear record"
        Btn_MdRtuFc04ClearDgv.UseVisualStyleBackColor = True
        '
        'Dgv_MdRtuFc04
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Dgv_MdRtuFc04.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle3
        Dgv_MdRtuFc04.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Dgv_MdRtuFc04.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Dgv_MdRtuFc04.DefaultCellStyle = DataGridViewCellStyle4
        Dgv_MdRtuFc04.Location = New System.Drawing.Point(13, 89)
        Dgv_MdRtuFc04.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Dgv_MdRtuFc04.Name = "Dgv_MdRtuFc04"
        Dgv_MdRtuFc04.RowTemplate.Height = 24
        Dgv_MdRtuFc04.Size = New System.Drawing.Size(550, 250)
        Dgv_MdRtuFc04.TabIndex = 70
        '
        'CkBox_MdRtuFc04Log
        '
        CkBox_MdRtuFc04Log.AutoSize = True
        CkBox_MdRtuFc04Log.BackColor = System.Drawing.Color.Silver
        CkBox_MdRtuFc04Log.Location = New System.Drawing.Point(389, 47)
        CkBox_MdRtuFc04Log.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        CkBox_MdRtuFc04Log.Name = "CkBox_MdRtuFc04Log"
        CkBox_MdRtuFc04Log.Size = New System.Drawing.Size(63, 20)
        CkBox_MdRtuFc04Log.TabIndex = 8
        CkBox_MdRtuFc04Log.Text = "record"
        CkBox_MdRtuFc04Log.UseVisualStyleBackColor = False
        '
        'TabPageRTU05
        '
        TabPageRTU05.BackColor = System.Drawing.SystemColors.Control
        TabPageRTU05.Controls.Add(GpBox_MdRtuFc05)
        TabPageRTU05.Location = New System.Drawing.Point(4, 25)
        TabPageRTU05.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        TabPageRTU05.Name = "TabPageRTU05"
        TabPageRTU05.Size = New System.Drawing.Size(712, 441)
        TabPageRTU05.TabIndex = 4
        TabPageRTU05.Text = "05 Write Coil Status"
        '
        'GpBox_MdRtuFc05
        '
        GpBox_MdRtuFc05.BackColor = System.Drawing.SystemColors.Control
        GpBox_MdRtuFc05.Controls.Add(Lbl_MdRtuFc05AddressHex)
        GpBox_MdRtuFc05.Controls.Add(NmrUD_MdRtuFc05AddressHex)
        GpBox_MdRtuFc05.Controls.Add(Lbl_MdRtuFc05SamplingSec)
        GpBox_MdRtuFc05.Controls.Add(NmrUD_MdRtuFc05SamplingSec)
        GpBox_MdRtuFc05.Controls.Add(CkBox_MdRtuFc05Log)
        GpBox_MdRtuFc05.Controls.Add(Btn_MdRtuFc05Off)
        GpBox_MdRtuFc05.Controls.Add(NmrUD_MdRtuFc05RecordTimes)
        GpBox_MdRtuFc05.Controls.Add(NmrUD_MdRtuFc05Address)
        GpBox_MdRtuFc05.Controls.Add(NmrUD_MdRtuFc05Station)
        GpBox_MdRtuFc05.Controls.Add(Txt_MdRtuFc05Result)
        GpBox_MdRtuFc05.Controls.Add(Txt_RtuFc05ReceiMsg)
        GpBox_MdRtuFc05.Controls.Add(Txt_RtuFc05SendMsg)
        GpBox_MdRtuFc05.Controls.Add(CkBox_MdRtuFc05Active)
        GpBox_MdRtuFc05.Controls.Add(Btn_MdRtuFc05On)
        GpBox_MdRtuFc05.Controls.Add(Label146)
        GpBox_MdRtuFc05.Controls.Add(Lbl_MdRtuFc05RecordTimes)
        GpBox_MdRtuFc05.Controls.Add(Lbl_MdRtuFc05OnOff)
        GpBox_MdRtuFc05.Controls.Add(Lbl_MdRtuFc05Address)
        GpBox_MdRtuFc05.Controls.Add(Lbl_MdRtuFc05Function)
        GpBox_MdRtuFc05.Controls.Add(Lbl_MdRtuFc05Station)
        GpBox_MdRtuFc05.Controls.Add(Txt_MdRtuFc05Function)
        GpBox_MdRtuFc05.Controls.Add(Btn_MdRtuFc05ClearDgv)
        GpBox_MdRtuFc05.Controls.Add(Btn_MdRtuFc05)
        GpBox_MdRtuFc05.Location = New System.Drawing.Point(5, 5)
        GpBox_MdRtuFc05.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        GpBox_MdRtuFc05.Name = "GpBox_MdRtuFc05"
        GpBox_MdRtuFc05.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        GpBox_MdRtuFc05.Size = New System.Drawing.Size(700, 430)
        GpBox_MdRtuFc05.TabIndex = 75
        GpBox_MdRtuFc05.TabStop = False
        '
        'Lbl_MdRtuFc05AddressHex
        '
        Lbl_MdRtuFc05AddressHex.AutoSize = True
        Lbl_MdRtuFc05AddressHex.BackColor = System.Drawing.SystemColors.Control
        Lbl_MdRtuFc05AddressHex.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_MdRtuFc05AddressHex.Location = New System.Drawing.Point(143, 73)
        Lbl_MdRtuFc05AddressHex.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Lbl_MdRtuFc05AddressHex.Name = "Lbl_MdRtuFc05AddressHex"
        Lbl_MdRtuFc05AddressHex.Size = New System.Drawing.Size(31, 16)
        Lbl_MdRtuFc05AddressHex.TabIndex = 154
        Lbl_MdRtuFc05AddressHex.Text = "Hex"
        Lbl_MdRtuFc05AddressHex.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NmrUD_MdRtuFc05AddressHex
        '
        NmrUD_MdRtuFc05AddressHex.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NmrUD_MdRtuFc05AddressHex.Hexadecimal = True
        NmrUD_MdRtuFc05AddressHex.Location = New System.Drawing.Point(174, 71)
        NmrUD_MdRtuFc05AddressHex.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        NmrUD_MdRtuFc05AddressHex.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        NmrUD_MdRtuFc05AddressHex.Name = "NmrUD_MdRtuFc05AddressHex"
        NmrUD_MdRtuFc05AddressHex.Size = New System.Drawing.Size(62, 22)
        NmrUD_MdRtuFc05AddressHex.TabIndex = 153
        NmrUD_MdRtuFc05AddressHex.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_MdRtuFc05SamplingSec
        '
        Lbl_MdRtuFc05SamplingSec.AutoSize = True
        Lbl_MdRtuFc05SamplingSec.BackColor = System.Drawing.SystemColors.Control
        Lbl_MdRtuFc05SamplingSec.Location = New System.Drawing.Point(597, 21)
        Lbl_MdRtuFc05SamplingSec.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Lbl_MdRtuFc05SamplingSec.Name = "Lbl_MdRtuFc05SamplingSec"
        Lbl_MdRtuFc05SamplingSec.Size = New System.Drawing.Size(101, 16)
        Lbl_MdRtuFc05SamplingSec.TabIndex = 147
        Lbl_MdRtuFc05SamplingSec.Text = "interval seconds"
        Lbl_MdRtuFc05SamplingSec.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Lbl_MdRtuFc05SamplingSec.Visible = False
        '
        'NmrUD_MdRtuFc05SamplingSec
        '
        NmrUD_MdRtuFc05SamplingSec.Location = New System.Drawing.Point(597, 46)
        NmrUD_MdRtuFc05SamplingSec.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        NmrUD_MdRtuFc05SamplingSec.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        NmrUD_MdRtuFc05SamplingSec.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        NmrUD_MdRtuFc05SamplingSec.Name = "NmrUD_MdRtuFc05SamplingSec"
        NmrUD_MdRtuFc05SamplingSec.Size = New System.Drawing.Size(68, 22)
        NmrUD_MdRtuFc05SamplingSec.TabIndex = 102
        NmrUD_MdRtuFc05SamplingSec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        NmrUD_MdRtuFc05SamplingSec.Value = New Decimal(New Integer() {1, 0, 0, 0})
        NmrUD_MdRtuFc05SamplingSec.Visible = False
        '
        'CkBox_MdRtuFc05Log
        '
        CkBox_MdRtuFc05Log.AutoSize = True
        CkBox_MdRtuFc05Log.BackColor = System.Drawing.Color.Silver
        CkBox_MdRtuFc05Log.Location = New System.Drawing.Point(410, 63)
        CkBox_MdRtuFc05Log.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        CkBox_MdRtuFc05Log.Name = "CkBox_MdRtuFc05Log"
        CkBox_MdRtuFc05Log.Size = New System.Drawing.Size(63, 20)
        CkBox_MdRtuFc05Log.TabIndex = 8
        CkBox_MdRtuFc05Log.Text = "record"
        CkBox_MdRtuFc05Log.UseVisualStyleBackColor = False
        CkBox_MdRtuFc05Log.Visible = False
        '
        'Btn_MdRtuFc05Off
        '
        Btn_MdRtuFc05Off.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Btn_MdRtuFc05Off.Location = New System.Drawing.Point(330, 32)
        Btn_MdRtuFc05Off.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Btn_MdRtuFc05Off.Name = "Btn_MdRtuFc05Off"
        Btn_MdRtuFc05Off.Size = New System.Drawing.Size(62, 26)
        Btn_MdRtuFc05Off.TabIndex = 101
        Btn_MdRtuFc05Off.Text = "OFF"
        Btn_MdRtuFc05Off.UseVisualStyleBackColor = True
        '
        'NmrUD_MdRtuFc05RecordTimes
        '
        NmrUD_MdRtuFc05RecordTimes.Location = New System.Drawing.Point(517, 46)
        NmrUD_MdRtuFc05RecordTimes.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        NmrUD_MdRtuFc05RecordTimes.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        NmrUD_MdRtuFc05RecordTimes.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        NmrUD_MdRtuFc05RecordTimes.Name = "NmrUD_MdRtuFc05RecordTimes"
        NmrUD_MdRtuFc05RecordTimes.Size = New System.Drawing.Size(68, 22)
        NmrUD_MdRtuFc05RecordTimes.TabIndex = 100
        NmrUD_MdRtuFc05RecordTimes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        NmrUD_MdRtuFc05RecordTimes.Value = New Decimal(New Integer() {16, 0, 0, 0})
        NmrUD_MdRtuFc05RecordTimes.Visible = False
        '
        'NmrUD_MdRtuFc05Address
        '
        NmrUD_MdRtuFc05Address.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NmrUD_MdRtuFc05Address.Location = New System.Drawing.Point(174, 38)
        NmrUD_MdRtuFc05Address.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        NmrUD_MdRtuFc05Address.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        NmrUD_MdRtuFc05Address.Name = "NmrUD_MdRtuFc05Address"
        NmrUD_MdRtuFc05Address.Size = New System.Drawing.Size(62, 22)
        NmrUD_MdRtuFc05Address.TabIndex = 99
        NmrUD_MdRtuFc05Address.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NmrUD_MdRtuFc05Station
        '
        NmrUD_MdRtuFc05Station.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NmrUD_MdRtuFc05Station.Location = New System.Drawing.Point(19, 38)
        NmrUD_MdRtuFc05Station.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        NmrUD_MdRtuFc05Station.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        NmrUD_MdRtuFc05Station.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        NmrUD_MdRtuFc05Station.Name = "NmrUD_MdRtuFc05Station"
        NmrUD_MdRtuFc05Station.Size = New System.Drawing.Size(62, 22)
        NmrUD_MdRtuFc05Station.TabIndex = 98
        NmrUD_MdRtuFc05Station.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        NmrUD_MdRtuFc05Station.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Txt_MdRtuFc05Result
        '
        Txt_MdRtuFc05Result.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_MdRtuFc05Result.Location = New System.Drawing.Point(572, 121)
        Txt_MdRtuFc05Result.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Txt_MdRtuFc05Result.Multiline = True
        Txt_MdRtuFc05Result.Name = "Txt_MdRtuFc05Result"
        Txt_MdRtuFc05Result.ReadOnly = True
        Txt_MdRtuFc05Result.Size = New System.Drawing.Size(71, 60)
        Txt_MdRtuFc05Result.TabIndex = 95
        Txt_MdRtuFc05Result.Visible = False
        '
        'Txt_RtuFc05ReceiMsg
        '
        Txt_RtuFc05ReceiMsg.Enabled = False
        Txt_RtuFc05ReceiMsg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_RtuFc05ReceiMsg.Location = New System.Drawing.Point(8, 404)
        Txt_RtuFc05ReceiMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Txt_RtuFc05ReceiMsg.Name = "Txt_RtuFc05ReceiMsg"
        Txt_RtuFc05ReceiMsg.ReadOnly = True
        Txt_RtuFc05ReceiMsg.Size = New System.Drawing.Size(543, 22)
        Txt_RtuFc05ReceiMsg.TabIndex = 94
        '
        'Txt_RtuFc05SendMsg
        '
        Txt_RtuFc05SendMsg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_RtuFc05SendMsg.Location = New System.Drawing.Point(8, 377)
        Txt_RtuFc05SendMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Txt_RtuFc05SendMsg.Name = "Txt_RtuFc05SendMsg"
        Txt_RtuFc05SendMsg.ReadOnly = True
        Txt_RtuFc05SendMsg.Size = New System.Drawing.Size(543, 22)
        Txt_RtuFc05SendMsg.TabIndex = 93
        Txt_RtuFc05SendMsg.Visible = False
        '
        'CkBox_MdRtuFc05Active
        '
        CkBox_MdRtuFc05Active.AutoSize = True
        CkBox_MdRtuFc05Active.BackColor = System.Drawing.Color.Silver
        CkBox_MdRtuFc05Active.Location = New System.Drawing.Point(410, 38)
        CkBox_MdRtuFc05Active.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        CkBox_MdRtuFc05Active.Name = "CkBox_MdRtuFc05Active"
        CkBox_MdRtuFc05Active.Size = New System.Drawing.Size(90, 20)
        CkBox_MdRtuFc05Active.TabIndex = 92
        CkBox_MdRtuFc05Active.Text = "continuous"
        CkBox_MdRtuFc05Active.UseVisualStyleBackColor = False
        CkBox_MdRtuFc05Active.Visible = False
        '
        'Btn_MdRtuFc05On
        '
        Btn_MdRtuFc05On.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Btn_MdRtuFc05On.Location = New System.Drawing.Point(252, 32)
        Btn_MdRtuFc05On.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Btn_MdRtuFc05On.Name = "Btn_MdRtuFc05On"
        Btn_MdRtuFc05On.Size = New System.Drawing.Size(62, 26)
        Btn_MdRtuFc05On.TabIndex = 91
        Btn_MdRtuFc05On.Text = "ON"
        Btn_MdRtuFc05On.UseVisualStyleBackColor = True
        '
        'Label146
        '
        Label146.AutoSize = True
        Label146.BackColor = System.Drawing.SystemColors.Control
        Label146.Location = New System.Drawing.Point(569, 201)
        Label146.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label146.Name = "Label146"
        Label146.Size = New System.Drawing.Size(86, 16)
        Label146.TabIndex = 90
        Label146.Text = "Current times"
        Label146.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label146.Visible = False
        '
        'Lbl_MdRtuFc05RecordTimes
        '
        Lbl_MdRtuFc05RecordTimes.AutoSize = True
        Lbl_MdRtuFc05RecordTimes.BackColor = System.Drawing.SystemColors.Control
        Lbl_MdRtuFc05RecordTimes.Location = New System.Drawing.Point(517, 21)
        Lbl_MdRtuFc05RecordTimes.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Lbl_MdRtuFc05RecordTimes.Name = "Lbl_MdRtuFc05RecordTimes"
        Lbl_MdRtuFc05RecordTimes.Size = New System.Drawing.Size(64, 16)
        Lbl_MdRtuFc05RecordTimes.TabIndex = 88
        Lbl_MdRtuFc05RecordTimes.Text = "frequency"
        Lbl_MdRtuFc05RecordTimes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Lbl_MdRtuFc05RecordTimes.Visible = False
        '
        'Lbl_MdRtuFc05OnOff
        '
        Lbl_MdRtuFc05OnOff.BackColor = System.Drawing.SystemColors.Control
        Lbl_MdRtuFc05OnOff.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_MdRtuFc05OnOff.Location = New System.Drawing.Point(252, 11)
        Lbl_MdRtuFc05OnOff.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Lbl_MdRtuFc05OnOff.Name = "Lbl_MdRtuFc05OnOff"
        Lbl_MdRtuFc05OnOff.Size = New System.Drawing.Size(140, 20)
        Lbl_MdRtuFc05OnOff.TabIndex = 83
        Lbl_MdRtuFc05OnOff.Text = "ON  /  OFF"
        Lbl_MdRtuFc05OnOff.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdRtuFc05Address
        '
        Lbl_MdRtuFc05Address.AutoSize = True
        Lbl_MdRtuFc05Address.BackColor = System.Drawing.SystemColors.Control
        Lbl_MdRtuFc05Address.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_MdRtuFc05Address.Location = New System.Drawing.Point(174, 18)
        Lbl_MdRtuFc05Address.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Lbl_MdRtuFc05Address.Name = "Lbl_MdRtuFc05Address"
        Lbl_MdRtuFc05Address.Size = New System.Drawing.Size(56, 16)
        Lbl_MdRtuFc05Address.TabIndex = 82
        Lbl_MdRtuFc05Address.Text = "Address"
        Lbl_MdRtuFc05Address.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdRtuFc05Function
        '
        Lbl_MdRtuFc05Function.AutoSize = True
        Lbl_MdRtuFc05Function.BackColor = System.Drawing.SystemColors.Control
        Lbl_MdRtuFc05Function.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_MdRtuFc05Function.Location = New System.Drawing.Point(96, 18)
        Lbl_MdRtuFc05Function.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Lbl_MdRtuFc05Function.Name = "Lbl_MdRtuFc05Function"
        Lbl_MdRtuFc05Function.Size = New System.Drawing.Size(38, 16)
        Lbl_MdRtuFc05Function.TabIndex = 81
        Lbl_MdRtuFc05Function.Text = "Code"
        Lbl_MdRtuFc05Function.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdRtuFc05Station
        '
        Lbl_MdRtuFc05Station.AutoSize = True
        Lbl_MdRtuFc05Station.BackColor = System.Drawing.SystemColors.Control
        Lbl_MdRtuFc05Station.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_MdRtuFc05Station.Location = New System.Drawing.Point(19, 18)
        Lbl_MdRtuFc05Station.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Lbl_MdRtuFc05Station.Name = "Lbl_MdRtuFc05Station"
        Lbl_MdRtuFc05Station.Size = New System.Drawing.Size(49, 16)
        Lbl_MdRtuFc05Station.TabIndex = 80
        Lbl_MdRtuFc05Station.Text = "Station"
        Lbl_MdRtuFc05Station.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Txt_MdRtuFc05Function
        '
        Txt_MdRtuFc05Function.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_MdRtuFc05Function.Location = New System.Drawing.Point(96, 38)
        Txt_MdRtuFc05Function.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Txt_MdRtuFc05Function.Name = "Txt_MdRtuFc05Function"
        Txt_MdRtuFc05Function.ReadOnly = True
        Txt_MdRtuFc05Function.Size = New System.Drawing.Size(32, 22)
        Txt_MdRtuFc05Function.TabIndex = 75
        Txt_MdRtuFc05Function.Text = "05"
        Txt_MdRtuFc05Function.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Btn_MdRtuFc05ClearDgv
        '
        Btn_MdRtuFc05ClearDgv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Btn_MdRtuFc05ClearDgv.Location = New System.Drawing.Point(476, 350)
        Btn_MdRtuFc05ClearDgv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Btn_MdRtuFc05ClearDgv.Name = "Btn_MdRtuFc05ClearDgv"
        Btn_MdRtuFc05ClearDgv.Size = New System.Drawing.Size(103, 26)
        Btn_MdRtuFc05ClearDgv.TabIndex = 71
        Btn_MdRtuFc05ClearDgv.Text = "clear record"
        Btn_MdRtuFc05ClearDgv.UseVisualStyleBackColor = True
        Btn_MdRtuFc05ClearDgv.Visible = False
        '
        'Btn_MdRtuFc05
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Btn_MdRtuFc05.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Btn_MdRtuFc05.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Btn_MdRtuFc05.DefaultCellStyle = DataGridViewCellStyle6
        Btn_MdRtuFc05.Location = New System.Drawing.Point(15, 94)
        Btn_MdRtuFc05.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Btn_MdRtuFc05.Name = "Btn_MdRtuFc05"
        Btn_MdRtuFc05.RowTemplate.Height = 24
        Btn_MdRtuFc05.Size = New System.Drawing.Size(550, 250)
        Btn_MdRtuFc05.TabIndex = 70
        Btn_MdRtuFc05.Visible = False
        '
        'TabPageRTU06
        '
        TabPageRTU06.BackColor = System.Drawing.SystemColors.Control
        TabPageRTU06.Controls.Add(GpBox_MdRtuFc06)
        TabPageRTU06.Location = New System.Drawing.Point(4, 25)
        TabPageRTU06.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        TabPageRTU06.Name = "TabPageRTU06"
        TabPageRTU06.Size = New System.Drawing.Size(712, 441)
        TabPageRTU06.TabIndex = 5
        TabPageRTU06.Text = "06 Write Single Register"
        '
        'GpBox_MdRtuFc06
        '
        GpBox_MdRtuFc06.BackColor = System.Drawing.SystemColors.Control
        GpBox_MdRtuFc06.Controls.Add(Label1)
        GpBox_MdRtuFc06.Controls.Add(NmrUD_MdRtuFc06SetValue2wordHex)
        GpBox_MdRtuFc06.Controls.Add(NmrUD_MdRtuFc06SetValueHex)
        GpBox_MdRtuFc06.Controls.Add(Lbl_MdRtuFc06AddressHex)
        GpBox_MdRtuFc06.Controls.Add(NmrUD_MdRtuFc06AddressHex)
        GpBox_MdRtuFc06.Controls.Add(Txt_Dec_low_test)
        GpBox_MdRtuFc06.Controls.Add(Txt_Dec_high_test)
        GpBox_MdRtuFc06.Controls.Add(Txt_Hex_All_02)
        GpBox_MdRtuFc06.Controls.Add(Txt_Dec_low)
        GpBox_MdRtuFc06.Controls.Add(Txt_Dec_high)
        GpBox_MdRtuFc06.Controls.Add(Txt_hex_low)
        GpBox_MdRtuFc06.Controls.Add(Txt_hex_high)
        GpBox_MdRtuFc06.Controls.Add(Txt_Hex_All)
        GpBox_MdRtuFc06.Controls.Add(RdBtn_MdRtuFc06_2wordDec)
        GpBox_MdRtuFc06.Controls.Add(RdBtn_MdRtuFc06_1wordDec)
        GpBox_MdRtuFc06.Controls.Add(NmrUD_MdRtuFc06SetValue2word)
        GpBox_MdRtuFc06.Controls.Add(Lbl_MdRtuFc06SamplingSec)
        GpBox_MdRtuFc06.Controls.Add(NmrUD_MdRtuFc06SamplingSec)
        GpBox_MdRtuFc06.Controls.Add(NmrUD_MdRtuFc06RecordTimes)
        GpBox_MdRtuFc06.Controls.Add(CkBox_MdRtuFc06Active)
        GpBox_MdRtuFc06.Controls.Add(NmrUD_MdRtuFc06SetValue)
        GpBox_MdRtuFc06.Controls.Add(NmrUD_MdRtuFc06Address)
        GpBox_MdRtuFc06.Controls.Add(NmrUD_MdRtuFc06Station)
        GpBox_MdRtuFc06.Controls.Add(txtResult_RtuFc06)
        GpBox_MdRtuFc06.Controls.Add(Txt_RtuFc06ReceiMsg)
        GpBox_MdRtuFc06.Controls.Add(txt_RtuFc06SendMsg)
        GpBox_MdRtuFc06.Controls.Add(CkBox_MdRtuFc06Log)
        GpBox_MdRtuFc06.Controls.Add(Btn_MdRtuFc06Write)
        GpBox_MdRtuFc06.Controls.Add(Label155)
        GpBox_MdRtuFc06.Controls.Add(Lbl_MdRtuFc06RecordTimes)
        GpBox_MdRtuFc06.Controls.Add(Lbl_MdRtuFc06Value)
        GpBox_MdRtuFc06.Controls.Add(Lbl_MdRtuFc06Address)
        GpBox_MdRtuFc06.Controls.Add(Lbl_MdRtuFc06Function)
        GpBox_MdRtuFc06.Controls.Add(Lbl_MdRtuFc06Station)
        GpBox_MdRtuFc06.Controls.Add(Txt_MdRtuFc06Function)
        GpBox_MdRtuFc06.Controls.Add(Btn_MdRtuFc06ClearDgv)
        GpBox_MdRtuFc06.Controls.Add(Btn_RtuFc06)
        GpBox_MdRtuFc06.Location = New System.Drawing.Point(5, 5)
        GpBox_MdRtuFc06.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        GpBox_MdRtuFc06.Name = "GpBox_MdRtuFc06"
    End Sub
End Class
