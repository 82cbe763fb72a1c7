Partial Class Form_03_ModbusRtu01
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Txt_MdRtuFc01Function.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdRtuFc01Function.Location = New System.Drawing.Point(93, 33)
        Me.Txt_MdRtuFc01Function.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdRtuFc01Function.Name = "Txt_MdRtuFc01Function"
        Me.Txt_MdRtuFc01Function.ReadOnly = True
        Me.Txt_MdRtuFc01Function.Size = New System.Drawing.Size(32, 22)
        Me.Txt_MdRtuFc01Function.TabIndex = 75
        Me.Txt_MdRtuFc01Function.Text = "01"
        Me.Txt_MdRtuFc01Function.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Btn_MdRtuFc01ClearDgv
        '
        Me.Btn_MdRtuFc01ClearDgv.AutoSize = True
        Me.Btn_MdRtuFc01ClearDgv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_MdRtuFc01ClearDgv.Location = New System.Drawing.Point(512, 345)
        Me.Btn_MdRtuFc01ClearDgv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_MdRtuFc01ClearDgv.Name = "Btn_MdRtuFc01ClearDgv"
        Me.Btn_MdRtuFc01ClearDgv.Size = New System.Drawing.Size(93, 26)
        Me.Btn_MdRtuFc01ClearDgv.TabIndex = 71
        Me.Btn_MdRtuFc01ClearDgv.Text = "Clear Record"
        Me.Btn_MdRtuFc01ClearDgv.UseVisualStyleBackColor = True
        '
        'CkBox_MdRtuFc01Log
        '
        Me.CkBox_MdRtuFc01Log.AutoSize = True
        Me.CkBox_MdRtuFc01Log.BackColor = System.Drawing.Color.Silver
        Me.CkBox_MdRtuFc01Log.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkBox_MdRtuFc01Log.Location = New System.Drawing.Point(383, 47)
        Me.CkBox_MdRtuFc01Log.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CkBox_MdRtuFc01Log.Name = "CkBox_MdRtuFc01Log"
        Me.CkBox_MdRtuFc01Log.Size = New System.Drawing.Size(68, 20)
        Me.CkBox_MdRtuFc01Log.TabIndex = 8
        Me.CkBox_MdRtuFc01Log.Text = "Record"
        Me.CkBox_MdRtuFc01Log.UseVisualStyleBackColor = False
        '
        'Txt_MdRtuFc01Result1
        '
        Me.Txt_MdRtuFc01Result1.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdRtuFc01Result1.Location = New System.Drawing.Point(567, 158)
        Me.Txt_MdRtuFc01Result1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdRtuFc01Result1.Multiline = True
        Me.Txt_MdRtuFc01Result1.Name = "Txt_MdRtuFc01Result1"
        Me.Txt_MdRtuFc01Result1.ReadOnly = True
        Me.Txt_MdRtuFc01Result1.Size = New System.Drawing.Size(61, 50)
        Me.Txt_MdRtuFc01Result1.TabIndex = 95
        Me.Txt_MdRtuFc01Result1.Visible = False
        '
        'Dgv_MdRtuFc01
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Dgv_MdRtuFc01.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.Dgv_MdRtuFc01.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Dgv_MdRtuFc01.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_MdRtuFc01.DefaultCellStyle = DataGridViewCellStyle2
        Me.Dgv_MdRtuFc01.Location = New System.Drawing.Point(8, 90)
        Me.Dgv_MdRtuFc01.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Dgv_MdRtuFc01.Name = "Dgv_MdRtuFc01"
        Me.Dgv_MdRtuFc01.RowTemplate.Height = 24
        Me.Dgv_MdRtuFc01.Size = New System.Drawing.Size(550, 250)
        Me.Dgv_MdRtuFc01.TabIndex = 70
        '
        'TabPageRTU02
        '
        Me.TabPageRTU02.BackColor = System.Drawing.SystemColors.Control
        Me.TabPageRTU02.Controls.Add(Me.GpBox_MdRtuFc02)
        Me.TabPageRTU02.Location = New System.Drawing.Point(4, 25)
        Me.TabPageRTU02.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPageRTU02.Name = "TabPageRTU02"
        Me.TabPageRTU02.Size = New System.Drawing.Size(712, 441)
        Me.TabPageRTU02.TabIndex = 2
        Me.TabPageRTU02.Text = "02 Read Input Status"
        '
        'GpBox_MdRtuFc02
        '
        Me.GpBox_MdRtuFc02.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GpBox_MdRtuFc02.BackColor = System.Drawing.SystemColors.Control
        Me.GpBox_MdRtuFc02.Controls.Add(Me.Lbl_MdRtuFc02AddressHex)
        Me.GpBox_MdRtuFc02.Controls.Add(Me.NmrUD_MdRtuFc02AddressHex)
        Me.GpBox_MdRtuFc02.Controls.Add(Me.NmrUD_MdRtuFc02RecordTimes)
        Me.GpBox_MdRtuFc02.Controls.Add(Me.CkBox_MdRtuFc02AutoSaveCsv)
        Me.GpBox_MdRtuFc02.Controls.Add(Me.RdBtn_MdRtuFc02Down)
        Me.GpBox_MdRtuFc02.Controls.Add(Me.RdBtn_MdRtuFc02Up)
        Me.GpBox_MdRtuFc02.Controls.Add(Me.Lbl_MdRtuFc02SamplingSec)
        Me.GpBox_MdRtuFc02.Controls.Add(Me.NmrUD_MdRtuFc02SamplingSec)
        Me.GpBox_MdRtuFc02.Controls.Add(Me.Txt_MdRtuFc02SaveFileName)
        Me.GpBox_MdRtuFc02.Controls.Add(Me.Btn_MdRtuFc02SaveCsv)
        Me.GpBox_MdRtuFc02.Controls.Add(Me.NmrUD_MdRtuFc02Qty)
        Me.GpBox_MdRtuFc02.Controls.Add(Me.NmrUD_MdRtuFc02Address)
        Me.GpBox_MdRtuFc02.Controls.Add(Me.NmrUD_MdRtuFc02Station)
        Me.GpBox_MdRtuFc02.Controls.Add(Me.Txt_MdRtuFc02Result1)
        Me.GpBox_MdRtuFc02.Controls.Add(Me.Txt_RtuFc02ReceiMsg)
        Me.GpBox_MdRtuFc02.Controls.Add(Me.Txt_RtuFc02SendMsg)
        Me.GpBox_MdRtuFc02.Controls.Add(Me.CkBox_MdRtuFc02Active)
        Me.GpBox_MdRtuFc02.Controls.Add(Me.Btn_MdRtuFc02Read)
        Me.GpBox_MdRtuFc02.Controls.Add(Me.Lbl_MdRtuFc02RecordTimesCurrently)
        Me.GpBox_MdRtuFc02.Controls.Add(Me.Lbl_MdRtuFc02RecordTimes)
        Me.GpBox_MdRtuFc02.Controls.Add(Me.Lbl_MdRtuFc02Qty)
        Me.GpBox_MdRtuFc02.Controls.Add(Me.Lbl_MdRtuFc02Address)
        Me.GpBox_MdRtuFc02.Controls.Add(Me.Lbl_MdRtuFc02Function)
        Me.GpBox_MdRtuFc02.Controls.Add(Me.Lbl_MdRtuFc02Station)
        Me.GpBox_MdRtuFc02.Controls.Add(Me.Txt_MdRtuFc02Function)
        Me.GpBox_MdRtuFc02.Controls.Add(Me.Btn_MdRtuFc02ClearDgv)
        Me.GpBox_MdRtuFc02.Controls.Add(Me.Dgv_MdRtuFc02)
        Me.GpBox_MdRtuFc02.Controls.Add(Me.CkBox_MdRtuFc02Log)
        Me.GpBox_MdRtuFc02.Location = New System.Drawing.Point(5, 5)
        Me.GpBox_MdRtuFc02.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GpBox_MdRtuFc02.Name = "GpBox_MdRtuFc02"
        Me.GpBox_MdRtuFc02.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GpBox_MdRtuFc02.Size = New System.Drawing.Size(700, 430)
        Me.GpBox_MdRtuFc02.TabIndex = 72
        Me.GpBox_MdRtuFc02.TabStop = False
        '
        'Lbl_MdRtuFc02AddressHex
        '
        Me.Lbl_MdRtuFc02AddressHex.AutoSize = True
        Me.Lbl_MdRtuFc02AddressHex.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdRtuFc02AddressHex.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MdRtuFc02AddressHex.Location = New System.Drawing.Point(141, 69)
        Me.Lbl_MdRtuFc02AddressHex.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdRtuFc02AddressHex.Name = "Lbl_MdRtuFc02AddressHex"
        Me.Lbl_MdRtuFc02AddressHex.Size = New System.Drawing.Size(31, 16)
        Me.Lbl_MdRtuFc02AddressHex.TabIndex = 152
        Me.Lbl_MdRtuFc02AddressHex.Text = "Hex"
        Me.Lbl_MdRtuFc02AddressHex.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NmrUD_MdRtuFc02AddressHex
        '
        Me.NmrUD_MdRtuFc02AddressHex.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdRtuFc02AddressHex.Hexadecimal = True
        Me.NmrUD_MdRtuFc02AddressHex.Location = New System.Drawing.Point(169, 65)
        Me.NmrUD_MdRtuFc02AddressHex.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdRtuFc02AddressHex.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NmrUD_MdRtuFc02AddressHex.Name = "NmrUD_MdRtuFc02AddressHex"
        Me.NmrUD_MdRtuFc02AddressHex.Size = New System.Drawing.Size(62, 22)
        Me.NmrUD_MdRtuFc02AddressHex.TabIndex = 151
        Me.NmrUD_MdRtuFc02AddressHex.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NmrUD_MdRtuFc02RecordTimes
        '
        Me.NmrUD_MdRtuFc02RecordTimes.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdRtuFc02RecordTimes.Location = New System.Drawing.Point(501, 46)
        Me.NmrUD_MdRtuFc02RecordTimes.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdRtuFc02RecordTimes.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.NmrUD_MdRtuFc02RecordTimes.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_MdRtuFc02RecordTimes.Name = "NmrUD_MdRtuFc02RecordTimes"
        Me.NmrUD_MdRtuFc02RecordTimes.Size = New System.Drawing.Size(58, 26)
        Me.NmrUD_MdRtuFc02RecordTimes.TabIndex = 150
        Me.NmrUD_MdRtuFc02RecordTimes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdRtuFc02RecordTimes.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'CkBox_MdRtuFc02AutoSaveCsv
        '
        Me.CkBox_MdRtuFc02AutoSaveCsv.AutoSize = True
        Me.CkBox_MdRtuFc02AutoSaveCsv.BackColor = System.Drawing.Color.Silver
        Me.CkBox_MdRtuFc02AutoSaveCsv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkBox_MdRtuFc02AutoSaveCsv.Location = New System.Drawing.Point(17, 361)
        Me.CkBox_MdRtuFc02AutoSaveCsv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CkBox_MdRtuFc02AutoSaveCsv.Name = "CkBox_MdRtuFc02AutoSaveCsv"
        Me.CkBox_MdRtuFc02AutoSaveCsv.Size = New System.Drawing.Size(104, 20)
        Me.CkBox_MdRtuFc02AutoSaveCsv.TabIndex = 149
        Me.CkBox_MdRtuFc02AutoSaveCsv.Text = "Auto save file"
        Me.CkBox_MdRtuFc02AutoSaveCsv.UseVisualStyleBackColor = False
        '
        'RdBtn_MdRtuFc02Down
        '
        Me.RdBtn_MdRtuFc02Down.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RdBtn_MdRtuFc02Down.AutoSize = True
        Me.RdBtn_MdRtuFc02Down.BackColor = System.Drawing.SystemColors.Control
        Me.RdBtn_MdRtuFc02Down.Checked = True
        Me.RdBtn_MdRtuFc02Down.Location = New System.Drawing.Point(578, 321)
        Me.RdBtn_MdRtuFc02Down.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.RdBtn_MdRtuFc02Down.Name = "RdBtn_MdRtuFc02Down"
        Me.RdBtn_MdRtuFc02Down.Size = New System.Drawing.Size(102, 20)
        Me.RdBtn_MdRtuFc02Down.TabIndex = 148
        Me.RdBtn_MdRtuFc02Down.TabStop = True
        Me.RdBtn_MdRtuFc02Down.Text = "latest bottom"
        Me.RdBtn_MdRtuFc02Down.UseVisualStyleBackColor = False
        '
        'RdBtn_MdRtuFc02Up
        '
        Me.RdBtn_MdRtuFc02Up.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RdBtn_MdRtuFc02Up.AutoSize = True
        Me.RdBtn_MdRtuFc02Up.BackColor = System.Drawing.SystemColors.Control
        Me.RdBtn_MdRtuFc02Up.Location = New System.Drawing.Point(580, 91)
        Me.RdBtn_MdRtuFc02Up.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.RdBtn_MdRtuFc02Up.Name = "RdBtn_MdRtuFc02Up"
        Me.RdBtn_MdRtuFc02Up.Size = New System.Drawing.Size(80, 20)
        Me.RdBtn_MdRtuFc02Up.TabIndex = 147
        Me.RdBtn_MdRtuFc02Up.Text = "latest top"
        Me.RdBtn_MdRtuFc02Up.UseVisualStyleBackColor = False
        '
        'Lbl_MdRtuFc02SamplingSec
        '
        Me.Lbl_MdRtuFc02SamplingSec.AutoSize = True
        Me.Lbl_MdRtuFc02SamplingSec.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdRtuFc02SamplingSec.Location = New System.Drawing.Point(579, 25)
        Me.Lbl_MdRtuFc02SamplingSec.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdRtuFc02SamplingSec.Name = "Lbl_MdRtuFc02SamplingSec"
        Me.Lbl_MdRtuFc02SamplingSec.Size = New System.Drawing.Size(101, 16)
        Me.Lbl_MdRtuFc02SamplingSec.TabIndex = 146
        Me.Lbl_MdRtuFc02SamplingSec.Text = "interval seconds"
        Me.Lbl_MdRtuFc02SamplingSec.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NmrUD_MdRtuFc02SamplingSec
        '
        Me.NmrUD_MdRtuFc02SamplingSec.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdRtuFc02SamplingSec.Location = New System.Drawing.Point(574, 46)
        Me.NmrUD_MdRtuFc02SamplingSec.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdRtuFc02SamplingSec.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NmrUD_MdRtuFc02SamplingSec.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NmrUD_MdRtuFc02SamplingSec.Name = "NmrUD_MdRtuFc02SamplingSec"
        Me.NmrUD_MdRtuFc02SamplingSec.Size = New System.Drawing.Size(58, 26)
        Me.NmrUD_MdRtuFc02SamplingSec.TabIndex = 145
        Me.NmrUD_MdRtuFc02SamplingSec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdRtuFc02SamplingSec.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Txt_MdRtuFc02SaveFileName
        '
        Me.Txt_MdRtuFc02SaveFileName.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdRtuFc02SaveFileName.Location = New System.Drawing.Point(139, 351)
        Me.Txt_MdRtuFc02SaveFileName.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdRtuFc02SaveFileName.Name = "Txt_MdRtuFc02SaveFileName"
        Me.Txt_MdRtuFc02SaveFileName.ReadOnly = True
        Me.Txt_MdRtuFc02SaveFileName.Size = New System.Drawing.Size(296, 22)
        Me.Txt_MdRtuFc02SaveFileName.TabIndex = 128
        Me.Txt_MdRtuFc02SaveFileName.Text = "RTU_FC02_YYYYMMDD_hhmmss.CSV"
        '
        'Btn_MdRtuFc02SaveCsv
        '
        Me.Btn_MdRtuFc02SaveCsv.AutoSize = True
        Me.Btn_MdRtuFc02SaveCsv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_MdRtuFc02SaveCsv.Location = New System.Drawing.Point(439, 348)
        Me.Btn_MdRtuFc02SaveCsv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_MdRtuFc02SaveCsv.Name = "Btn_MdRtuFc02SaveCsv"
        Me.Btn_MdRtuFc02SaveCsv.Size = New System.Drawing.Size(92, 26)
        Me.Btn_MdRtuFc02SaveCsv.TabIndex = 127
        Me.Btn_MdRtuFc02SaveCsv.Text = "Save to CSV"
        Me.Btn_MdRtuFc02SaveCsv.UseVisualStyleBackColor = True
        '
        'NmrUD_MdRtuFc02Qty
        '
        Me.NmrUD_MdRtuFc02Qty.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdRtuFc02Qty.Location = New System.Drawing.Point(250, 38)
        Me.NmrUD_MdRtuFc02Qty.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdRtuFc02Qty.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NmrUD_MdRtuFc02Qty.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_MdRtuFc02Qty.Name = "NmrUD_MdRtuFc02Qty"
        Me.NmrUD_MdRtuFc02Qty.Size = New System.Drawing.Size(62, 22)
        Me.NmrUD_MdRtuFc02Qty.TabIndex = 100
        Me.NmrUD_MdRtuFc02Qty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdRtuFc02Qty.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NmrUD_MdRtuFc02Address
        '
        Me.NmrUD_MdRtuFc02Address.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdRtuFc02Address.Location = New System.Drawing.Point(172, 38)
        Me.NmrUD_MdRtuFc02Address.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdRtuFc02Address.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NmrUD_MdRtuFc02Address.Name = "NmrUD_MdRtuFc02Address"
        Me.NmrUD_MdRtuFc02Address.Size = New System.Drawing.Size(62, 22)
        Me.NmrUD_MdRtuFc02Address.TabIndex = 99
        Me.NmrUD_MdRtuFc02Address.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NmrUD_MdRtuFc02Station
        '
        Me.NmrUD_MdRtuFc02Station.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdRtuFc02Station.Location = New System.Drawing.Point(17, 38)
        Me.NmrUD_MdRtuFc02Station.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdRtuFc02Station.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NmrUD_MdRtuFc02Station.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_MdRtuFc02Station.Name = "NmrUD_MdRtuFc02Station"
        Me.NmrUD_MdRtuFc02Station.Size = New System.Drawing.Size(62, 22)
        Me.NmrUD_MdRtuFc02Station.TabIndex = 98
        Me.NmrUD_MdRtuFc02Station.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdRtuFc02Station.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Txt_MdRtuFc02Result1
        '
        Me.Txt_MdRtuFc02Result1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdRtuFc02Result1.Location = New System.Drawing.Point(578, 117)
        Me.Txt_MdRtuFc02Result1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdRtuFc02Result1.Multiline = True
        Me.Txt_MdRtuFc02Result1.Name = "Txt_MdRtuFc02Result1"
        Me.Txt_MdRtuFc02Result1.ReadOnly = True
        Me.Txt_MdRtuFc02Result1.Size = New System.Drawing.Size(86, 106)
        Me.Txt_MdRtuFc02Result1.TabIndex = 95
        Me.Txt_MdRtuFc02Result1.Visible = False
        '
        'Txt_RtuFc02ReceiMsg
        '
        Me.Txt_RtuFc02ReceiMsg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_RtuFc02ReceiMsg.Location = New System.Drawing.Point(17, 402)
        Me.Txt_RtuFc02ReceiMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_RtuFc02ReceiMsg.Name = "Txt_RtuFc02ReceiMsg"
        Me.Txt_RtuFc02ReceiMsg.ReadOnly = True
        Me.Txt_RtuFc02ReceiMsg.Size = New System.Drawing.Size(543, 22)
        Me.Txt_RtuFc02ReceiMsg.TabIndex = 94
        Me.Txt_RtuFc02ReceiMsg.Visible = False
        '
        'Txt_RtuFc02SendMsg
        '
        Me.Txt_RtuFc02SendMsg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_RtuFc02SendMsg.Location = New System.Drawing.Point(17, 379)
        Me.Txt_RtuFc02SendMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_RtuFc02SendMsg.Name = "Txt_RtuFc02SendMsg"
        Me.Txt_RtuFc02SendMsg.ReadOnly = True
        Me.Txt_RtuFc02SendMsg.Size = New System.Drawing.Size(543, 22)
        Me.Txt_RtuFc02SendMsg.TabIndex = 93
        Me.Txt_RtuFc02SendMsg.Visible = False
        '
        'CkBox_MdRtuFc02Active
        '
        Me.CkBox_MdRtuFc02Active.AutoSize = True
        Me.CkBox_MdRtuFc02Active.BackColor = System.Drawing.Color.Silver
        Me.CkBox_MdRtuFc02Active.Location = New System.Drawing.Point(396, 21)
        Me.CkBox_MdRtuFc02Active.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CkBox_MdRtuFc02Active.Name = "CkBox_MdRtuFc02Active"
        Me.CkBox_MdRtuFc02Active.Size = New System.Drawing.Size(94, 20)
        Me.CkBox_MdRtuFc02Active.TabIndex = 92
        Me.CkBox_MdRtuFc02Active.Text = "continuous "
        Me.CkBox_MdRtuFc02Active.UseVisualStyleBackColor = False
        '
        'Btn_MdRtuFc02Read
        '
        Me.Btn_MdRtuFc02Read.AutoSize = True
        Me.Btn_MdRtuFc02Read.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_MdRtuFc02Read.Location = New System.Drawing.Point(328, 38)
        Me.Btn_MdRtuFc02Read.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_MdRtuFc02Read.Name = "Btn_MdRtuFc02Read"
        Me.Btn_MdRtuFc02Read.Size = New System.Drawing.Size(48, 26)
        Me.Btn_MdRtuFc02Read.TabIndex = 91
        Me.Btn_MdRtuFc02Read.Text = "Read"
        Me.Btn_MdRtuFc02Read.UseVisualStyleBackColor = True
        '
        'Lbl_MdRtuFc02RecordTimesCurrently
        '
        Me.Lbl_MdRtuFc02RecordTimesCurrently.AutoSize = True
        Me.Lbl_MdRtuFc02RecordTimesCurrently.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdRtuFc02RecordTimesCurrently.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MdRtuFc02RecordTimesCurrently.Location = New System.Drawing.Point(574, 264)
        Me.Lbl_MdRtuFc02RecordTimesCurrently.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdRtuFc02RecordTimesCurrently.Name = "Lbl_MdRtuFc02RecordTimesCurrently"
        Me.Lbl_MdRtuFc02RecordTimesCurrently.Size = New System.Drawing.Size(86, 16)
        Me.Lbl_MdRtuFc02RecordTimesCurrently.TabIndex = 90
        Me.Lbl_MdRtuFc02RecordTimesCurrently.Text = "Current times"
        Me.Lbl_MdRtuFc02RecordTimesCurrently.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_MdRtuFc02RecordTimesCurrently.Visible = False
        '
        'Lbl_MdRtuFc02RecordTimes
        '
        Me.Lbl_MdRtuFc02RecordTimes.AutoSize = True
        Me.Lbl_MdRtuFc02RecordTimes.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdRtuFc02RecordTimes.Location = New System.Drawing.Point(501, 21)
        Me.Lbl_MdRtuFc02RecordTimes.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdRtuFc02RecordTimes.Name = "Lbl_MdRtuFc02RecordTimes"
        Me.Lbl_MdRtuFc02RecordTimes.Size = New System.Drawing.Size(64, 16)
        Me.Lbl_MdRtuFc02RecordTimes.TabIndex = 88
        Me.Lbl_MdRtuFc02RecordTimes.Text = "frequency"
        Me.Lbl_MdRtuFc02RecordTimes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdRtuFc02Qty
        '
        Me.Lbl_MdRtuFc02Qty.AutoSize = True
        Me.Lbl_MdRtuFc02Qty.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdRtuFc02Qty.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MdRtuFc02Qty.Location = New System.Drawing.Point(250, 18)
        Me.Lbl_MdRtuFc02Qty.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdRtuFc02Qty.Name = "Lbl_MdRtuFc02Qty"
        Me.Lbl_MdRtuFc02Qty.Size = New System.Drawing.Size(29, 16)
        Me.Lbl_MdRtuFc02Qty.TabIndex = 83
        Me.Lbl_MdRtuFc02Qty.Text = "Qty"
        Me.Lbl_MdRtuFc02Qty.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdRtuFc02Address
        '
        Me.Lbl_MdRtuFc02Address.AutoSize = True
        Me.Lbl_MdRtuFc02Address.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdRtuFc02Address.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MdRtuFc02Address.Location = New System.Drawing.Point(172, 18)
        Me.Lbl_MdRtuFc02Address.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdRtuFc02Address.Name = "Lbl_MdRtuFc02Address"
        Me.Lbl_MdRtuFc02Address.Size = New System.Drawing.Size(56, 16)
        Me.Lbl_MdRtuFc02Address.TabIndex = 82
        Me.Lbl_MdRtuFc02Address.Text = "Address"
        Me.Lbl_MdRtuFc02Address.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdRtuFc02Function
        '
        Me.Lbl_MdRtuFc02Function.AutoSize = True
        Me.Lbl_MdRtuFc02Function.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdRtuFc02Function.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MdRtuFc02Function.Location = New System.Drawing.Point(94, 18)
        Me.Lbl_MdRtuFc02Function.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdRtuFc02Function.Name = "Lbl_MdRtuFc02Function"
        Me.Lbl_MdRtuFc02Function.Size = New System.Drawing.Size(38, 16)
        Me.Lbl_MdRtuFc02Function.TabIndex = 81
        Me.Lbl_MdRtuFc02Function.Text = "Code"
        Me.Lbl_MdRtuFc02Function.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdRtuFc02Station
        '
        Me.Lbl_MdRtuFc02Station.AutoSize = True
        Me.Lbl_MdRtuFc02Station.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdRtuFc02Station.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MdRtuFc02Station.Location = New System.Drawing.Point(17, 18)
        Me.Lbl_MdRtuFc02Station.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdRtuFc02Station.Name = "Lbl_MdRtuFc02Station"
        Me.Lbl_MdRtuFc02Station.Size = New System.Drawing.Size(49, 16)
        Me.Lbl_MdRtuFc02Station.TabIndex = 80
        Me.Lbl_MdRtuFc02Station.Text = "Station"
        Me.Lbl_MdRtuFc02Station.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Txt_MdRtuFc02Function
        '
        Me.Txt_MdRtuFc02Function.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdRtuFc02Function.Location = New System.Drawing.Point(94, 38)
        Me.Txt_MdRtuFc02Function.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdRtuFc02Function.Name = "Txt_MdRtuFc02Function"
        Me.Txt_MdRtuFc02Function.ReadOnly = True
        Me.Txt_MdRtuFc02Function.Size = New System.Drawing.Size(32, 22)
        Me.Txt_MdRtuFc02Function.TabIndex = 75
        Me.Txt_MdRtuFc02Function.Text = "02"
        Me.Txt_MdRtuFc02Function.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Btn_MdRtuFc02ClearDgv
        '
        Me.Btn_MdRtuFc02ClearDgv.AutoSize = True
        Me.Btn_MdRtuFc02ClearDgv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_MdRtuFc02ClearDgv.Location = New System.Drawing.Point(535, 349)
        Me.Btn_MdRtuFc02ClearDgv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_MdRtuFc02ClearDgv.Name = "Btn_MdRtuFc02ClearDgv"
        Me.Btn_MdRtuFc02ClearDgv.Size = New System.Drawing.Size(86, 26)
        Me.Btn_MdRtuFc02ClearDgv.TabIndex = 71
        Me.Btn_MdRtuFc02ClearDgv.Text = "clear record"
        Me.Btn_MdRtuFc02ClearDgv.UseVisualStyleBackColor = True
        '
        'Dgv_MdRtuFc02
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Dgv_MdRtuFc02.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle3
        Me.Dgv_MdRtuFc02.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Dgv_MdRtuFc02.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_MdRtuFc02.DefaultCellStyle = DataGridViewCellStyle4
        Me.Dgv_MdRtuFc02.Location = New System.Drawing.Point(20, 91)
        Me.Dgv_MdRtuFc02.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Dgv_MdRtuFc02.Name = "Dgv_MdRtuFc02"
        Me.Dgv_MdRtuFc02.RowTemplate.Height = 24
        Me.Dgv_MdRtuFc02.Size = New System.Drawing.Size(550, 250)
        Me.Dgv_MdRtuFc02.TabIndex = 70
        '
        'CkBox_MdRtuFc02Log
        '
        Me.CkBox_MdRtuFc02Log.AutoSize = True
        Me.CkBox_MdRtuFc02Log.BackColor = System.Drawing.Color.Silver
        Me.CkBox_MdRtuFc02Log.Location = New System.Drawing.Point(396, 46)
        Me.CkBox_MdRtuFc02Log.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CkBox_MdRtuFc02Log.Name = "CkBox_MdRtuFc02Log"
        Me.CkBox_MdRtuFc02Log.Size = New System.Drawing.Size(63, 20)
        Me.CkBox_MdRtuFc02Log.TabIndex = 8
        Me.CkBox_MdRtuFc02Log.Text = "record"
        Me.CkBox_MdRtuFc02Log.UseVisualStyleBackColor = False
        '
        'TabPageRTU03
        '
        Me.TabPageRTU03.BackColor = System.Drawing.SystemColors.Control
        Me.TabPageRTU03.Controls.Add(Me.GpBox_MdRtuFc03)
        Me.TabPageRTU03.Location = New System.Drawing.Point(4, 25)
        Me.TabPageRTU03.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPageRTU03.Name = "TabPageRTU03"
        Me.TabPageRTU03.Size = New System.Drawing.Size(712, 441)
        Me.TabPageRTU03.TabIndex = 6
        Me.TabPageRTU03.Text = "03 Read Holding Register"
        '
        'GpBox_MdRtuFc03
        '
        Me.GpBox_MdRtuFc03.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GpBox_MdRtuFc03.BackColor = System.Drawing.SystemColors.Control
        Me.GpBox_MdRtuFc03.Controls.Add(Me.Lbl_MdRtuFc03AddressHex)
        Me.GpBox_MdRtuFc03.Controls.Add(Me.NmrUD_MdRtuFc03AddressHex)
        Me.GpBox_MdRtuFc03.Controls.Add(Me.Txt_MdRtuFc03Result3)
        Me.GpBox_MdRtuFc03.Controls.Add(Me.Txt_MdRtuFc03Result2)
        Me.GpBox_MdRtuFc03.Controls.Add(Me.CkBox_MdRtuFc03AutoSaveCsv)
        Me.GpBox_MdRtuFc03.Controls.Add(Me.RdBtn_MdRtuFc03Down)
        Me.GpBox_MdRtuFc03.Controls.Add(Me.RdBtn_MdRtuFc03Up)
        Me.GpBox_MdRtuFc03.Controls.Add(Me.Lbl_MdRtuFc03SamplingSec)
        Me.GpBox_MdRtuFc03.Controls.Add(Me.NmrUD_MdRtuFc03RecordTimes)
        Me.GpBox_MdRtuFc03.Controls.Add(Me.NmrUD_MdRtuFc03SamplingSec)
        Me.GpBox_MdRtuFc03.Controls.Add(Me.Txt_MdRtuFc03SaveFileName)
        Me.GpBox_MdRtuFc03.Controls.Add(Me.Btn_MdRtuFc03SaveCsv)
        Me.GpBox_MdRtuFc03.Controls.Add(Me.NmrUD_MdRtuFc03Qty)
        Me.GpBox_MdRtuFc03.Controls.Add(Me.NmrUD_MdRtuFc03Address)
        Me.GpBox_MdRtuFc03.Controls.Add(Me.NmrUD_MdRtuFc03Station)
        Me.GpBox_MdRtuFc03.Controls.Add(Me.Txt_MdRtuFc03Result1)
        Me.GpBox_MdRtuFc03.Controls.Add(Me.Txt_RtuFc03ReceiMsg)
        Me.GpBox_MdRtuFc03.Controls.Add(Me.Txt_RtuFc03SendMsg)
        Me.GpBox_MdRtuFc03.Controls.Add(Me.CkBox_MdRtuFc03Active)
        Me.GpBox_MdRtuFc03.Controls.Add(Me.Btn_MdRtuFc03Read)
        Me.GpBox_MdRtuFc03.Controls.Add(Me.Lbl_MdRtuFc03RecordTimesCurrently)
        Me.GpBox_MdRtuFc03.Controls.Add(Me.Lbl_MdRtuFc03RecordTimes)
        Me.GpBox_MdRtuFc03.Controls.Add(Me.Lbl_MdRtuFc03Qty)
        Me.GpBox_MdRtuFc03.Controls.Add(Me.Lbl_MdRtuFc03Address)
        Me.GpBox_MdRtuFc03.Controls.Add(Me.Lbl_MdRtuFc03Function)
        Me.GpBox_MdRtuFc03.Controls.Add(Me.Lbl_MdRtuFc03Station)
        Me.GpBox_MdRtuFc03.Controls.Add(Me.Txt_MdRtuFc03Function)
        Me.GpBox_MdRtuFc03.Controls.Add(Me.Btn_MdRtuFc03ClearDgv)
        Me.GpBox_MdRtuFc03.Controls.Add(Me.Dgv_MdRtuFc03)
        Me.GpBox_MdRtuFc03.Controls.Add(Me.CkBox_MdRtuFc03Log)
        Me.GpBox_MdRtuFc03.Location = New System.Drawing.Point(5, 5)
        Me.GpBox_MdRtuFc03.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GpBox_MdRtuFc03.Name = "GpBox_MdRtuFc03"
        Me.GpBox_MdRtuFc03.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GpBox_MdRtuFc03.Size = New System.Drawing.Size(700, 430)
        Me.GpBox_MdRtuFc03.TabIndex = 73
        Me.GpBox_MdRtuFc03.TabStop = False
        '
        'Lbl_MdRtuFc03AddressHex
        '
        Me.Lbl_MdRtuFc03AddressHex.AutoSize = True
        Me.Lbl_MdRtuFc03AddressHex.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdRtuFc03AddressHex.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MdRtuFc03AddressHex.Location = New System.Drawing.Point(132, 64)
        Me.Lbl_MdRtuFc03AddressHex.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdRtuFc03AddressHex.Name = "Lbl_MdRtuFc03AddressHex"
        Me.Lbl_MdRtuFc03AddressHex.Size = New System.Drawing.Size(31, 16)
        Me.Lbl_MdRtuFc03AddressHex.TabIndex = 154
        Me.Lbl_MdRtuFc03AddressHex.Text = "Hex"
        Me.Lbl_MdRtuFc03AddressHex.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NmrUD_MdRtuFc03AddressHex
        '
        Me.NmrUD_MdRtuFc03AddressHex.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdRtuFc03AddressHex.Hexadecimal = True
        Me.NmrUD_MdRtuFc03AddressHex.Location = New System.Drawing.Point(167, 60)
        Me.NmrUD_MdRtuFc03AddressHex.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdRtuFc03AddressHex.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NmrUD_MdRtuFc03AddressHex.Name = "NmrUD_MdRtuFc03AddressHex"
        Me.NmrUD_MdRtuFc03AddressHex.Size = New System.Drawing.Size(62, 22)
        Me.NmrUD_MdRtuFc03AddressHex.TabIndex = 153
        Me.NmrUD_MdRtuFc03AddressHex.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_MdRtuFc03Result3
        '
        Me.Txt_MdRtuFc03Result3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdRtuFc03Result3.Location = New System.Drawing.Point(572, 135)
        Me.Txt_MdRtuFc03Result3.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdRtuFc03Result3.Multiline = True
        Me.Txt_MdRtuFc03Result3.Name = "Txt_MdRtuFc03Result3"
        Me.Txt_MdRtuFc03Result3.ReadOnly = True
        Me.Txt_MdRtuFc03Result3.Size = New System.Drawing.Size(69, 68)
        Me.Txt_MdRtuFc03Result3.TabIndex = 151
        Me.Txt_MdRtuFc03Result3.Visible = False
        '
        'Txt_MdRtuFc03Result2
        '
        Me.Txt_MdRtuFc03Result2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdRtuFc03Result2.Location = New System.Drawing.Point(503, 111)
        Me.Txt_MdRtuFc03Result2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdRtuFc03Result2.Multiline = True
        Me.Txt_MdRtuFc03Result2.Name = "Txt_MdRtuFc03Result2"
        Me.Txt_MdRtuFc03Result2.ReadOnly = True
        Me.Txt_MdRtuFc03Result2.Size = New System.Drawing.Size(65, 64)
        Me.Txt_MdRtuFc03Result2.TabIndex = 150
        Me.Txt_MdRtuFc03Result2.Visible = False
        '
        'CkBox_MdRtuFc03AutoSaveCsv
        '
        Me.CkBox_MdRtuFc03AutoSaveCsv.AutoSize = True
        Me.CkBox_MdRtuFc03AutoSaveCsv.BackColor = System.Drawing.Color.Silver
        Me.CkBox_MdRtuFc03AutoSaveCsv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkBox_MdRtuFc03AutoSaveCsv.Location = New System.Drawing.Point(17, 345)
        Me.CkBox_MdRtuFc03AutoSaveCsv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CkBox_MdRtuFc03AutoSaveCsv.Name = "CkBox_MdRtuFc03AutoSaveCsv"
        Me.CkBox_MdRtuFc03AutoSaveCsv.Size = New System.Drawing.Size(104, 20)
        Me.CkBox_MdRtuFc03AutoSaveCsv.TabIndex = 149
        Me.CkBox_MdRtuFc03AutoSaveCsv.Text = "Auto save file"
        Me.CkBox_MdRtuFc03AutoSaveCsv.UseVisualStyleBackColor = False
        '
        'RdBtn_MdRtuFc03Down
        '
        Me.RdBtn_MdRtuFc03Down.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RdBtn_MdRtuFc03Down.AutoSize = True
        Me.RdBtn_MdRtuFc03Down.BackColor = System.Drawing.SystemColors.Control
        Me.RdBtn_MdRtuFc03Down.Checked = True
        Me.RdBtn_MdRtuFc03Down.Location = New System.Drawing.Point(576, 292)
        Me.RdBtn_MdRtuFc03Down.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.RdBtn_MdRtuFc03Down.Name = "RdBtn_MdRtuFc03Down"
        Me.RdBtn_MdRtuFc03Down.Size = New System.Drawing.Size(102, 20)
        Me.RdBtn_MdRtuFc03Down.TabIndex = 148
        Me.RdBtn_MdRtuFc03Down.TabStop = True
        Me.RdBtn_MdRtuFc03Down.Text = "latest bottom"
        Me.RdBtn_MdRtuFc03Down.UseVisualStyleBackColor = False
        '
        'RdBtn_MdRtuFc03Up
        '
        Me.RdBtn_MdRtuFc03Up.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RdBtn_MdRtuFc03Up.AutoSize = True
        Me.RdBtn_MdRtuFc03Up.BackColor = System.Drawing.SystemColors.Control
        Me.RdBtn_MdRtuFc03Up.Location = New System.Drawing.Point(576, 88)
        Me.RdBtn_MdRtuFc03Up.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.RdBtn_MdRtuFc03Up.Name = "RdBtn_MdRtuFc03Up"
        Me.RdBtn_MdRtuFc03Up.Size = New System.Drawing.Size(80, 20)
        Me.RdBtn_MdRtuFc03Up.TabIndex = 147
        Me.RdBtn_MdRtuFc03Up.Text = "latest top"
        Me.RdBtn_MdRtuFc03Up.UseVisualStyleBackColor = False
        '
        'Lbl_MdRtuFc03SamplingSec
        '
        Me.Lbl_MdRtuFc03SamplingSec.AutoSize = True
        Me.Lbl_MdRtuFc03SamplingSec.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdRtuFc03SamplingSec.Location = New System.Drawing.Point(568, 25)
        Me.Lbl_MdRtuFc03SamplingSec.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdRtuFc03SamplingSec.Name = "Lbl_MdRtuFc03SamplingSec"
        Me.Lbl_MdRtuFc03SamplingSec.Size = New System.Drawing.Size(101, 16)
        Me.Lbl_MdRtuFc03SamplingSec.TabIndex = 146
        Me.Lbl_MdRtuFc03SamplingSec.Text = "interval seconds"
        Me.Lbl_MdRtuFc03SamplingSec.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NmrUD_MdRtuFc03RecordTimes
        '
        Me.NmrUD_MdRtuFc03RecordTimes.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdRtuFc03RecordTimes.Location = New System.Drawing.Point(501, 47)
        Me.NmrUD_MdRtuFc03RecordTimes.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdRtuFc03RecordTimes.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.NmrUD_MdRtuFc03RecordTimes.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_MdRtuFc03RecordTimes.Name = "NmrUD_MdRtuFc03RecordTimes"
        Me.NmrUD_MdRtuFc03RecordTimes.Size = New System.Drawing.Size(58, 26)
        Me.NmrUD_MdRtuFc03RecordTimes.TabIndex = 145
        Me.NmrUD_MdRtuFc03RecordTimes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdRtuFc03RecordTimes.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'NmrUD_MdRtuFc03SamplingSec
        '
        Me.NmrUD_MdRtuFc03SamplingSec.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdRtuFc03SamplingSec.Location = New System.Drawing.Point(568, 50)
        Me.NmrUD_MdRtuFc03SamplingSec.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdRtuFc03SamplingSec.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NmrUD_MdRtuFc03SamplingSec.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NmrUD_MdRtuFc03SamplingSec.Name = "NmrUD_MdRtuFc03SamplingSec"
        Me.NmrUD_MdRtuFc03SamplingSec.Size = New System.Drawing.Size(58, 26)
        Me.NmrUD_MdRtuFc03SamplingSec.TabIndex = 145
        Me.NmrUD_MdRtuFc03SamplingSec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdRtuFc03SamplingSec.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Txt_MdRtuFc03SaveFileName
        '
        Me.Txt_MdRtuFc03SaveFileName.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdRtuFc03SaveFileName.Location = New System.Drawing.Point(94, 345)
        Me.Txt_MdRtuFc03SaveFileName.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdRtuFc03SaveFileName.Name = "Txt_MdRtuFc03SaveFileName"
        Me.Txt_MdRtuFc03SaveFileName.ReadOnly = True
        Me.Txt_MdRtuFc03SaveFileName.Size = New System.Drawing.Size(296, 22)
        Me.Txt_MdRtuFc03SaveFileName.TabIndex = 128
        Me.Txt_MdRtuFc03SaveFileName.Text = "RTU_FC03_YYYYMMDD_hhmmss.CSV"
        '
        'Btn_MdRtuFc03SaveCsv
        '
        Me.Btn_MdRtuFc03SaveCsv.AutoSize = True
        Me.Btn_MdRtuFc03SaveCsv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_MdRtuFc03SaveCsv.Location = New System.Drawing.Point(405, 345)
        Me.Btn_MdRtuFc03SaveCsv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_MdRtuFc03SaveCsv.Name = "Btn_MdRtuFc03SaveCsv"
        Me.Btn_MdRtuFc03SaveCsv.Size = New System.Drawing.Size(92, 26)
        Me.Btn_MdRtuFc03SaveCsv.TabIndex = 127
        Me.Btn_MdRtuFc03SaveCsv.Text = "Save to CSV"
        Me.Btn_MdRtuFc03SaveCsv.UseVisualStyleBackColor = True
        '
        'NmrUD_MdRtuFc03Qty
        '
        Me.NmrUD_MdRtuFc03Qty.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdRtuFc03Qty.Location = New System.Drawing.Point(245, 38)
        Me.NmrUD_MdRtuFc03Qty.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdRtuFc03Qty.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NmrUD_MdRtuFc03Qty.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_MdRtuFc03Qty.Name = "NmrUD_MdRtuFc03Qty"
        Me.NmrUD_MdRtuFc03Qty.Size = New System.Drawing.Size(62, 22)
        Me.NmrUD_MdRtuFc03Qty.TabIndex = 100
        Me.NmrUD_MdRtuFc03Qty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdRtuFc03Qty.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NmrUD_MdRtuFc03Address
        '
        Me.NmrUD_MdRtuFc03Address.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdRtuFc03Address.Location = New System.Drawing.Point(167, 38)
        Me.NmrUD_MdRtuFc03Address.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdRtuFc03Address.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NmrUD_MdRtuFc03Address.Name = "NmrUD_MdRtuFc03Address"
        Me.NmrUD_MdRtuFc03Address.Size = New System.Drawing.Size(62, 22)
        Me.NmrUD_MdRtuFc03Address.TabIndex = 99
        Me.NmrUD_MdRtuFc03Address.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NmrUD_MdRtuFc03Station
        '
        Me.NmrUD_MdRtuFc03Station.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdRtuFc03Station.Location = New System.Drawing.Point(12, 38)
        Me.NmrUD_MdRtuFc03Station.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdRtuFc03Station.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NmrUD_MdRtuFc03Station.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_MdRtuFc03Station.Name = "NmrUD_MdRtuFc03Station"
        Me.NmrUD_MdRtuFc03Station.Size = New System.Drawing.Size(62, 22)
        Me.NmrUD_MdRtuFc03Station.TabIndex = 98
        Me.NmrUD_MdRtuFc03Station.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdRtuFc03Station.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Txt_MdRtuFc03Result1
        '
        Me.Txt_MdRtuFc03Result1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdRtuFc03Result1.Location = New System.Drawing.Point(428, 107)
        Me.Txt_MdRtuFc03Result1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdRtuFc03Result1.Multiline = True
        Me.Txt_MdRtuFc03Result1.Name = "Txt_MdRtuFc03Result1"
        Me.Txt_MdRtuFc03Result1.ReadOnly = True
        Me.Txt_MdRtuFc03Result1.Size = New System.Drawing.Size(72, 68)
        Me.Txt_MdRtuFc03Result1.TabIndex = 95
        Me.Txt_MdRtuFc03Result1.Visible = False
        '
        'Txt_RtuFc03ReceiMsg
        '
        Me.Txt_RtuFc03ReceiMsg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_RtuFc03ReceiMsg.Location = New System.Drawing.Point(12, 400)
        Me.Txt_RtuFc03ReceiMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_RtuFc03ReceiMsg.Name = "Txt_RtuFc03ReceiMsg"
        Me.Txt_RtuFc03ReceiMsg.ReadOnly = True
        Me.Txt_RtuFc03ReceiMsg.Size = New System.Drawing.Size(543, 22)
        Me.Txt_RtuFc03ReceiMsg.TabIndex = 94
        Me.Txt_RtuFc03ReceiMsg.Visible = False
        '
        'Txt_RtuFc03SendMsg
        '
        Me.Txt_RtuFc03SendMsg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_RtuFc03SendMsg.Location = New System.Drawing.Point(12, 377)
        Me.Txt_RtuFc03SendMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_RtuFc03SendMsg.Name = "Txt_RtuFc03SendMsg"
        Me.Txt_RtuFc03SendMsg.ReadOnly = True
        Me.Txt_RtuFc03SendMsg.Size = New System.Drawing.Size(543, 22)
        Me.Txt_RtuFc03SendMsg.TabIndex = 93
        Me.Txt_RtuFc03SendMsg.Visible = False
        '
        'CkBox_MdRtuFc03Active
        '
        Me.CkBox_MdRtuFc03Active.AutoSize = True
        Me.CkBox_MdRtuFc03Active.BackColor = System.Drawing.Color.Silver
        Me.CkBox_MdRtuFc03Active.Location = New System.Drawing.Point(389, 21)
        Me.CkBox_MdRtuFc03Active.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CkBox_MdRtuFc03Active.Name = "CkBox_MdRtuFc03Active"
        Me.CkBox_MdRtuFc03Active.Size = New System.Drawing.Size(90, 20)
        Me.CkBox_MdRtuFc03Active.TabIndex = 92
        Me.CkBox_MdRtuFc03Active.Text = "continuous"
        Me.CkBox_MdRtuFc03Active.UseVisualStyleBackColor = False
        '
        'Btn_MdRtuFc03Read
        '
        Me.Btn_MdRtuFc03Read.AutoSize = True
        Me.Btn_MdRtuFc03Read.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_MdRtuFc03Read.Location = New System.Drawing.Point(323, 38)
        Me.Btn_MdRtuFc03Read.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_MdRtuFc03Read.Name = "Btn_MdRtuFc03Read"
        Me.Btn_MdRtuFc03Read.Size = New System.Drawing.Size(50, 26)
        Me.Btn_MdRtuFc03Read.TabIndex = 91
        Me.Btn_MdRtuFc03Read.Text = "Read"
        Me.Btn_MdRtuFc03Read.UseVisualStyleBackColor = True
        '
        'Lbl_MdRtuFc03RecordTimesCurrently
        '
        Me.Lbl_MdRtuFc03RecordTimesCurrently.AutoSize = True
        Me.Lbl_MdRtuFc03RecordTimesCurrently.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdRtuFc03RecordTimesCurrently.Location = New System.Drawing.Point(573, 216)
        Me.Lbl_MdRtuFc03RecordTimesCurrently.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdRtuFc03RecordTimesCurrently.Name = "Lbl_MdRtuFc03RecordTimesCurrently"
        Me.Lbl_MdRtuFc03RecordTimesCurrently.Size = New System.Drawing.Size(86, 16)
        Me.Lbl_MdRtuFc03RecordTimesCurrently.TabIndex = 90
        Me.Lbl_MdRtuFc03RecordTimesCurrently.Text = "Current times"
        Me.Lbl_MdRtuFc03RecordTimesCurrently.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_MdRtuFc03RecordTimesCurrently.Visible = False
        '
        'Lbl_MdRtuFc03RecordTimes
        '
        Me.Lbl_MdRtuFc03RecordTimes.AutoSize = True
        Me.Lbl_MdRtuFc03RecordTimes.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdRtuFc03RecordTimes.Location = New System.Drawing.Point(501, 22)
        Me.Lbl_MdRtuFc03RecordTimes.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdRtuFc03RecordTimes.Name = "Lbl_MdRtuFc03RecordTimes"
        Me.Lbl_MdRtuFc03RecordTimes.Size = New System.Drawing.Size(64, 16)
        Me.Lbl_MdRtuFc03RecordTimes.TabIndex = 88
        Me.Lbl_MdRtuFc03RecordTimes.Text = "frequency"
        Me.Lbl_MdRtuFc03RecordTimes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdRtuFc03Qty
        '
        Me.Lbl_MdRtuFc03Qty.AutoSize = True
        Me.Lbl_MdRtuFc03Qty.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdRtuFc03Qty.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MdRtuFc03Qty.Location = New System.Drawing.Point(245, 18)
        Me.Lbl_MdRtuFc03Qty.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdRtuFc03Qty.Name = "Lbl_MdRtuFc03Qty"
        Me.Lbl_MdRtuFc03Qty.Size = New System.Drawing.Size(29, 16)
        Me.Lbl_MdRtuFc03Qty.TabIndex = 83
        Me.Lbl_MdRtuFc03Qty.Text = "Qty"
        Me.Lbl_MdRtuFc03Qty.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdRtuFc03Address
        '
        Me.Lbl_MdRtuFc03Address.AutoSize = True
        Me.Lbl_MdRtuFc03Address.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdRtuFc03Address.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MdRtuFc03Address.Location = New System.Drawing.Point(167, 18)
        Me.Lbl_MdRtuFc03Address.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdRtuFc03Address.Name = "Lbl_MdRtuFc03Address"
        Me.Lbl_MdRtuFc03Address.Size = New System.Drawing.Size(56, 16)
        Me.Lbl_MdRtuFc03Address.TabIndex = 82
        Me.Lbl_MdRtuFc03Address.Text = "Address"
        Me.Lbl_MdRtuFc03Address.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdRtuFc03Function
        '
        Me.Lbl_MdRtuFc03Function.AutoSize = True
        Me.Lbl_MdRtuFc03Function.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdRtuFc03Function.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MdRtuFc03Function.Location = New System.Drawing.Point(89, 18)
        Me.Lbl_MdRtuFc03Function.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdRtuFc03Function.Name = "Lbl_MdRtuFc03Function"
        Me.Lbl_MdRtuFc03Function.Size = New System.Drawing.Size(38, 16)
        Me.Lbl_MdRtuFc03Function.TabIndex = 81
        Me.Lbl_MdRtuFc03Function.Text = "Code"
        Me.Lbl_MdRtuFc03Function.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdRtuFc03Station
        '
        Me.Lbl_MdRtuFc03Station.AutoSize = True
        Me.Lbl_MdRtuFc03Station.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdRtuFc03Station.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MdRtuFc03Station.Location = New System.Drawing.Point(12, 18)
        Me.Lbl_MdRtuFc03Station.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdRtuFc03Station.Name = "Lbl_MdRtuFc03Station"
        Me.Lbl_MdRtuFc03Station.Size = New System.Drawing.Size(49, 16)
        Me.Lbl_MdRtuFc03Station.TabIndex = 80
        Me.Lbl_MdRtuFc03Station.Text = "Station"
        Me.Lbl_MdRtuFc03Station.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    End Sub
End Class
