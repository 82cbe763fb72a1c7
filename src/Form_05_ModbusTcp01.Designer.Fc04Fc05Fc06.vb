Partial Class Form_05_ModbusTcp01
    Inherits System.Windows.Forms.Form

    'NOTE: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()

        Dim DataGridViewCellStyle69 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle70 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle71 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle72 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle73 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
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
        Me.GpBox_MdTcpFc04.Location = New System.Drawing.Point(12, 5)
        Me.GpBox_MdTcpFc04.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GpBox_MdTcpFc04.Name = "GpBox_MdTcpFc04"
        Me.GpBox_MdTcpFc04.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GpBox_MdTcpFc04.Size = New System.Drawing.Size(714, 490)
        Me.GpBox_MdTcpFc04.TabIndex = 70
        Me.GpBox_MdTcpFc04.TabStop = False
        '
        'Dgv_MdTcpFc04_straight
        '
        DataGridViewCellStyle69.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Dgv_MdTcpFc04_straight.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle69
        Me.Dgv_MdTcpFc04_straight.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Dgv_MdTcpFc04_straight.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.Dgv_MdTcpFc04_straight.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Sunken
        DataGridViewCellStyle70.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle70.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle70.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle70.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle70.NullValue = Nothing
        DataGridViewCellStyle70.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle70.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle70.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_MdTcpFc04_straight.DefaultCellStyle = DataGridViewCellStyle70
        Me.Dgv_MdTcpFc04_straight.Location = New System.Drawing.Point(-2, 107)
        Me.Dgv_MdTcpFc04_straight.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Dgv_MdTcpFc04_straight.Name = "Dgv_MdTcpFc04_straight"
        Me.Dgv_MdTcpFc04_straight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Dgv_MdTcpFc04_straight.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle71.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle71.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle71.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle71.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle71.NullValue = Nothing
        DataGridViewCellStyle71.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle71.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle71.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Dgv_MdTcpFc04_straight.RowHeadersDefaultCellStyle = DataGridViewCellStyle71
        Me.Dgv_MdTcpFc04_straight.RowTemplate.Height = 24
        Me.Dgv_MdTcpFc04_straight.Size = New System.Drawing.Size(582, 250)
        Me.Dgv_MdTcpFc04_straight.TabIndex = 160
        '
        'Lbl_FC04_byte_length
        '
        Me.Lbl_FC04_byte_length.AutoSize = True
        Me.Lbl_FC04_byte_length.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FC04_byte_length.Location = New System.Drawing.Point(345, 20)
        Me.Lbl_FC04_byte_length.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FC04_byte_length.Name = "Lbl_FC04_byte_length"
        Me.Lbl_FC04_byte_length.Size = New System.Drawing.Size(47, 16)
        Me.Lbl_FC04_byte_length.TabIndex = 155
        Me.Lbl_FC04_byte_length.Text = "Length"
        Me.Lbl_FC04_byte_length.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdTcpFc04AddressHex
        '
        Me.Lbl_MdTcpFc04AddressHex.AutoSize = True
        Me.Lbl_MdTcpFc04AddressHex.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdTcpFc04AddressHex.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MdTcpFc04AddressHex.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_MdTcpFc04AddressHex.Location = New System.Drawing.Point(226, 79)
        Me.Lbl_MdTcpFc04AddressHex.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdTcpFc04AddressHex.Name = "Lbl_MdTcpFc04AddressHex"
        Me.Lbl_MdTcpFc04AddressHex.Size = New System.Drawing.Size(31, 16)
        Me.Lbl_MdTcpFc04AddressHex.TabIndex = 153
        Me.Lbl_MdTcpFc04AddressHex.Tag = ""
        Me.Lbl_MdTcpFc04AddressHex.Text = "Hex"
        Me.Lbl_MdTcpFc04AddressHex.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NmrUD_MdTcpFc04AddressHex
        '
        Me.NmrUD_MdTcpFc04AddressHex.AutoSize = True
        Me.NmrUD_MdTcpFc04AddressHex.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdTcpFc04AddressHex.Hexadecimal = True
        Me.NmrUD_MdTcpFc04AddressHex.Location = New System.Drawing.Point(257, 82)
        Me.NmrUD_MdTcpFc04AddressHex.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdTcpFc04AddressHex.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NmrUD_MdTcpFc04AddressHex.Name = "NmrUD_MdTcpFc04AddressHex"
        Me.NmrUD_MdTcpFc04AddressHex.Size = New System.Drawing.Size(70, 22)
        Me.NmrUD_MdTcpFc04AddressHex.TabIndex = 152
        Me.NmrUD_MdTcpFc04AddressHex.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_MdTcpFc04SaveFileName
        '
        Me.Txt_MdTcpFc04SaveFileName.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdTcpFc04SaveFileName.Location = New System.Drawing.Point(4, 420)
        Me.Txt_MdTcpFc04SaveFileName.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdTcpFc04SaveFileName.Name = "Txt_MdTcpFc04SaveFileName"
        Me.Txt_MdTcpFc04SaveFileName.ReadOnly = True
        Me.Txt_MdTcpFc04SaveFileName.Size = New System.Drawing.Size(484, 22)
        Me.Txt_MdTcpFc04SaveFileName.TabIndex = 151
        '
        'Txt_MdTcpFc04SaveFileNameInput
        '
        Me.Txt_MdTcpFc04SaveFileNameInput.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdTcpFc04SaveFileNameInput.Location = New System.Drawing.Point(10, 392)
        Me.Txt_MdTcpFc04SaveFileNameInput.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdTcpFc04SaveFileNameInput.Name = "Txt_MdTcpFc04SaveFileNameInput"
        Me.Txt_MdTcpFc04SaveFileNameInput.Size = New System.Drawing.Size(300, 22)
        Me.Txt_MdTcpFc04SaveFileNameInput.TabIndex = 150
        Me.Txt_MdTcpFc04SaveFileNameInput.Text = "TCP_FC04_資料紀錄_"
        '
        'NmrUD_MdTcpFc04ID
        '
        Me.NmrUD_MdTcpFc04ID.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdTcpFc04ID.Location = New System.Drawing.Point(23, 50)
        Me.NmrUD_MdTcpFc04ID.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdTcpFc04ID.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NmrUD_MdTcpFc04ID.Name = "NmrUD_MdTcpFc04ID"
        Me.NmrUD_MdTcpFc04ID.Size = New System.Drawing.Size(50, 22)
        Me.NmrUD_MdTcpFc04ID.TabIndex = 147
        Me.NmrUD_MdTcpFc04ID.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdTcpFc04ID.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Lbl_MdTcpFc04ID
        '
        Me.Lbl_MdTcpFc04ID.AutoSize = True
        Me.Lbl_MdTcpFc04ID.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdTcpFc04ID.Location = New System.Drawing.Point(23, 30)
        Me.Lbl_MdTcpFc04ID.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdTcpFc04ID.Name = "Lbl_MdTcpFc04ID"
        Me.Lbl_MdTcpFc04ID.Size = New System.Drawing.Size(20, 16)
        Me.Lbl_MdTcpFc04ID.TabIndex = 146
        Me.Lbl_MdTcpFc04ID.Text = "ID"
        Me.Lbl_MdTcpFc04ID.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NmrUD_MdTcpFc04Station
        '
        Me.NmrUD_MdTcpFc04Station.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdTcpFc04Station.Location = New System.Drawing.Point(101, 50)
        Me.NmrUD_MdTcpFc04Station.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdTcpFc04Station.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NmrUD_MdTcpFc04Station.Name = "NmrUD_MdTcpFc04Station"
        Me.NmrUD_MdTcpFc04Station.Size = New System.Drawing.Size(50, 22)
        Me.NmrUD_MdTcpFc04Station.TabIndex = 145
        Me.NmrUD_MdTcpFc04Station.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdTcpFc04Station.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Lbl_MdTcpFc04Function
        '
        Me.Lbl_MdTcpFc04Function.AutoSize = True
        Me.Lbl_MdTcpFc04Function.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdTcpFc04Function.Location = New System.Drawing.Point(179, 30)
        Me.Lbl_MdTcpFc04Function.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdTcpFc04Function.Name = "Lbl_MdTcpFc04Function"
        Me.Lbl_MdTcpFc04Function.Size = New System.Drawing.Size(38, 16)
        Me.Lbl_MdTcpFc04Function.TabIndex = 144
        Me.Lbl_MdTcpFc04Function.Text = "Code"
        Me.Lbl_MdTcpFc04Function.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdTcpFc04Station
        '
        Me.Lbl_MdTcpFc04Station.AutoSize = True
        Me.Lbl_MdTcpFc04Station.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdTcpFc04Station.Location = New System.Drawing.Point(101, 30)
        Me.Lbl_MdTcpFc04Station.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdTcpFc04Station.Name = "Lbl_MdTcpFc04Station"
        Me.Lbl_MdTcpFc04Station.Size = New System.Drawing.Size(49, 16)
        Me.Lbl_MdTcpFc04Station.TabIndex = 143
        Me.Lbl_MdTcpFc04Station.Text = "Station"
        Me.Lbl_MdTcpFc04Station.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Txt_MdTcpFc04Function
        '
        Me.Txt_MdTcpFc04Function.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdTcpFc04Function.Location = New System.Drawing.Point(179, 50)
        Me.Txt_MdTcpFc04Function.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdTcpFc04Function.Name = "Txt_MdTcpFc04Function"
        Me.Txt_MdTcpFc04Function.ReadOnly = True
        Me.Txt_MdTcpFc04Function.Size = New System.Drawing.Size(32, 22)
        Me.Txt_MdTcpFc04Function.TabIndex = 142
        Me.Txt_MdTcpFc04Function.Text = "04"
        Me.Txt_MdTcpFc04Function.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CkBox_MdTcpFc04AutoSaveCsv
        '
        Me.CkBox_MdTcpFc04AutoSaveCsv.AutoSize = True
        Me.CkBox_MdTcpFc04AutoSaveCsv.BackColor = System.Drawing.Color.Silver
        Me.CkBox_MdTcpFc04AutoSaveCsv.Location = New System.Drawing.Point(9, 363)
        Me.CkBox_MdTcpFc04AutoSaveCsv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CkBox_MdTcpFc04AutoSaveCsv.Name = "CkBox_MdTcpFc04AutoSaveCsv"
        Me.CkBox_MdTcpFc04AutoSaveCsv.Size = New System.Drawing.Size(104, 20)
        Me.CkBox_MdTcpFc04AutoSaveCsv.TabIndex = 132
        Me.CkBox_MdTcpFc04AutoSaveCsv.Text = "Auto save file"
        Me.CkBox_MdTcpFc04AutoSaveCsv.UseVisualStyleBackColor = False
        '
        'Lbl_MdTcpFc04SamplingSec
        '
        Me.Lbl_MdTcpFc04SamplingSec.AutoSize = True
        Me.Lbl_MdTcpFc04SamplingSec.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdTcpFc04SamplingSec.Location = New System.Drawing.Point(551, 31)
        Me.Lbl_MdTcpFc04SamplingSec.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdTcpFc04SamplingSec.Name = "Lbl_MdTcpFc04SamplingSec"
        Me.Lbl_MdTcpFc04SamplingSec.Size = New System.Drawing.Size(103, 16)
        Me.Lbl_MdTcpFc04SamplingSec.TabIndex = 131
        Me.Lbl_MdTcpFc04SamplingSec.Text = "Interval Seconds"
        Me.Lbl_MdTcpFc04SamplingSec.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NmrUD_MdTcpFc04SamplingSec
        '
        Me.NmrUD_MdTcpFc04SamplingSec.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdTcpFc04SamplingSec.Location = New System.Drawing.Point(551, 51)
        Me.NmrUD_MdTcpFc04SamplingSec.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdTcpFc04SamplingSec.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NmrUD_MdTcpFc04SamplingSec.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NmrUD_MdTcpFc04SamplingSec.Name = "NmrUD_MdTcpFc04SamplingSec"
        Me.NmrUD_MdTcpFc04SamplingSec.Size = New System.Drawing.Size(50, 22)
        Me.NmrUD_MdTcpFc04SamplingSec.TabIndex = 130
        Me.NmrUD_MdTcpFc04SamplingSec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdTcpFc04SamplingSec.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'RdBtn_MdTcpFc04Down
        '
        Me.RdBtn_MdTcpFc04Down.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RdBtn_MdTcpFc04Down.AutoSize = True
        Me.RdBtn_MdTcpFc04Down.BackColor = System.Drawing.SystemColors.Control
        Me.RdBtn_MdTcpFc04Down.Checked = True
        Me.RdBtn_MdTcpFc04Down.Location = New System.Drawing.Point(585, 330)
        Me.RdBtn_MdTcpFc04Down.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.RdBtn_MdTcpFc04Down.Name = "RdBtn_MdTcpFc04Down"
        Me.RdBtn_MdTcpFc04Down.Size = New System.Drawing.Size(108, 20)
        Me.RdBtn_MdTcpFc04Down.TabIndex = 128
        Me.RdBtn_MdTcpFc04Down.TabStop = True
        Me.RdBtn_MdTcpFc04Down.Text = "Latest Bottom"
        Me.RdBtn_MdTcpFc04Down.UseVisualStyleBackColor = False
        '
        'RdBtn_MdTcpFc04Up
        '
        Me.RdBtn_MdTcpFc04Up.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RdBtn_MdTcpFc04Up.AutoSize = True
        Me.RdBtn_MdTcpFc04Up.BackColor = System.Drawing.SystemColors.Control
        Me.RdBtn_MdTcpFc04Up.Location = New System.Drawing.Point(583, 100)
        Me.RdBtn_MdTcpFc04Up.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.RdBtn_MdTcpFc04Up.Name = "RdBtn_MdTcpFc04Up"
        Me.RdBtn_MdTcpFc04Up.Size = New System.Drawing.Size(86, 20)
        Me.RdBtn_MdTcpFc04Up.TabIndex = 127
        Me.RdBtn_MdTcpFc04Up.Text = "Latest Top"
        Me.RdBtn_MdTcpFc04Up.UseVisualStyleBackColor = False
        '
        'Txt_MdTcpFc04SaveFileNameDate
        '
        Me.Txt_MdTcpFc04SaveFileNameDate.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdTcpFc04SaveFileNameDate.Location = New System.Drawing.Point(334, 389)
        Me.Txt_MdTcpFc04SaveFileNameDate.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdTcpFc04SaveFileNameDate.Name = "Txt_MdTcpFc04SaveFileNameDate"
        Me.Txt_MdTcpFc04SaveFileNameDate.ReadOnly = True
        Me.Txt_MdTcpFc04SaveFileNameDate.Size = New System.Drawing.Size(180, 22)
        Me.Txt_MdTcpFc04SaveFileNameDate.TabIndex = 126
        Me.Txt_MdTcpFc04SaveFileNameDate.Text = "_YYYYMMDD_hhmmss.CSV"
        '
        'Btn_MdTcpFc04SaveCsv
        '
        Me.Btn_MdTcpFc04SaveCsv.AutoSize = True
        Me.Btn_MdTcpFc04SaveCsv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_MdTcpFc04SaveCsv.Location = New System.Drawing.Point(380, 359)
        Me.Btn_MdTcpFc04SaveCsv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_MdTcpFc04SaveCsv.Name = "Btn_MdTcpFc04SaveCsv"
        Me.Btn_MdTcpFc04SaveCsv.Size = New System.Drawing.Size(92, 26)
        Me.Btn_MdTcpFc04SaveCsv.TabIndex = 125
        Me.Btn_MdTcpFc04SaveCsv.Text = "Save to CSV"
        Me.Btn_MdTcpFc04SaveCsv.UseVisualStyleBackColor = True
        '
        'NmrUD_MdTcpFc04RecordTimes
        '
        Me.NmrUD_MdTcpFc04RecordTimes.AutoSize = True
        Me.NmrUD_MdTcpFc04RecordTimes.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdTcpFc04RecordTimes.Location = New System.Drawing.Point(487, 54)
        Me.NmrUD_MdTcpFc04RecordTimes.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdTcpFc04RecordTimes.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NmrUD_MdTcpFc04RecordTimes.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_MdTcpFc04RecordTimes.Name = "NmrUD_MdTcpFc04RecordTimes"
        Me.NmrUD_MdTcpFc04RecordTimes.Size = New System.Drawing.Size(61, 22)
        Me.NmrUD_MdTcpFc04RecordTimes.TabIndex = 120
        Me.NmrUD_MdTcpFc04RecordTimes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdTcpFc04RecordTimes.Value = New Decimal(New Integer() {999, 0, 0, 0})
        '
        'NmrUD_MdTcpFc04Qty
        '
        Me.NmrUD_MdTcpFc04Qty.AutoSize = True
        Me.NmrUD_MdTcpFc04Qty.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdTcpFc04Qty.Location = New System.Drawing.Point(334, 50)
        Me.NmrUD_MdTcpFc04Qty.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdTcpFc04Qty.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NmrUD_MdTcpFc04Qty.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_MdTcpFc04Qty.Name = "NmrUD_MdTcpFc04Qty"
        Me.NmrUD_MdTcpFc04Qty.Size = New System.Drawing.Size(50, 22)
        Me.NmrUD_MdTcpFc04Qty.TabIndex = 118
        Me.NmrUD_MdTcpFc04Qty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdTcpFc04Qty.Value = New Decimal(New Integer() {16, 0, 0, 0})
        '
        'NmrUD_MdTcpFc04Address
        '
        Me.NmrUD_MdTcpFc04Address.AutoSize = True
        Me.NmrUD_MdTcpFc04Address.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdTcpFc04Address.Location = New System.Drawing.Point(257, 50)
        Me.NmrUD_MdTcpFc04Address.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdTcpFc04Address.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NmrUD_MdTcpFc04Address.Name = "NmrUD_MdTcpFc04Address"
        Me.NmrUD_MdTcpFc04Address.Size = New System.Drawing.Size(70, 22)
        Me.NmrUD_MdTcpFc04Address.TabIndex = 117
        Me.NmrUD_MdTcpFc04Address.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CkBox_MdTcpFc04Active
        '
        Me.CkBox_MdTcpFc04Active.AutoSize = True
        Me.CkBox_MdTcpFc04Active.BackColor = System.Drawing.Color.Silver
        Me.CkBox_MdTcpFc04Active.Location = New System.Drawing.Point(660, 30)
        Me.CkBox_MdTcpFc04Active.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CkBox_MdTcpFc04Active.Name = "CkBox_MdTcpFc04Active"
        Me.CkBox_MdTcpFc04Active.Size = New System.Drawing.Size(92, 20)
        Me.CkBox_MdTcpFc04Active.TabIndex = 110
        Me.CkBox_MdTcpFc04Active.Text = "Continuous"
        Me.CkBox_MdTcpFc04Active.UseVisualStyleBackColor = False
        '
        'Lbl_MdTcpFc04Qty
        '
        Me.Lbl_MdTcpFc04Qty.AutoSize = True
        Me.Lbl_MdTcpFc04Qty.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdTcpFc04Qty.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_MdTcpFc04Qty.Location = New System.Drawing.Point(334, 30)
        Me.Lbl_MdTcpFc04Qty.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdTcpFc04Qty.Name = "Lbl_MdTcpFc04Qty"
        Me.Lbl_MdTcpFc04Qty.Size = New System.Drawing.Size(29, 16)
        Me.Lbl_MdTcpFc04Qty.TabIndex = 109
        Me.Lbl_MdTcpFc04Qty.Text = "Qty"
        Me.Lbl_MdTcpFc04Qty.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdTcpFc04Address
        '
        Me.Lbl_MdTcpFc04Address.AutoSize = True
        Me.Lbl_MdTcpFc04Address.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdTcpFc04Address.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_MdTcpFc04Address.Location = New System.Drawing.Point(257, 30)
        Me.Lbl_MdTcpFc04Address.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdTcpFc04Address.Name = "Lbl_MdTcpFc04Address"
        Me.Lbl_MdTcpFc04Address.Size = New System.Drawing.Size(56, 16)
        Me.Lbl_MdTcpFc04Address.TabIndex = 108
        Me.Lbl_MdTcpFc04Address.Text = "Address"
        Me.Lbl_MdTcpFc04Address.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LaLbl_MdTcpFc04RecordTimesCurrently
        '
        Me.LaLbl_MdTcpFc04RecordTimesCurrently.AutoSize = True
        Me.LaLbl_MdTcpFc04RecordTimesCurrently.BackColor = System.Drawing.SystemColors.Control
        Me.LaLbl_MdTcpFc04RecordTimesCurrently.Location = New System.Drawing.Point(578, 395)
        Me.LaLbl_MdTcpFc04RecordTimesCurrently.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LaLbl_MdTcpFc04RecordTimesCurrently.Name = "LaLbl_MdTcpFc04RecordTimesCurrently"
        Me.LaLbl_MdTcpFc04RecordTimesCurrently.Size = New System.Drawing.Size(86, 16)
        Me.LaLbl_MdTcpFc04RecordTimesCurrently.TabIndex = 105
        Me.LaLbl_MdTcpFc04RecordTimesCurrently.Text = "Current times"
        Me.LaLbl_MdTcpFc04RecordTimesCurrently.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LaLbl_MdTcpFc04RecordTimesCurrently.Visible = False
        '
        'Lbl_MdTcpFc04RecordTimes
        '
        Me.Lbl_MdTcpFc04RecordTimes.AutoSize = True
        Me.Lbl_MdTcpFc04RecordTimes.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdTcpFc04RecordTimes.Location = New System.Drawing.Point(487, 34)
        Me.Lbl_MdTcpFc04RecordTimes.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdTcpFc04RecordTimes.Name = "Lbl_MdTcpFc04RecordTimes"
        Me.Lbl_MdTcpFc04RecordTimes.Size = New System.Drawing.Size(69, 16)
        Me.Lbl_MdTcpFc04RecordTimes.TabIndex = 104
        Me.Lbl_MdTcpFc04RecordTimes.Text = "Frequency"
        Me.Lbl_MdTcpFc04RecordTimes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CkBox_MdTcpFc04Log
        '
        Me.CkBox_MdTcpFc04Log.AutoSize = True
        Me.CkBox_MdTcpFc04Log.BackColor = System.Drawing.Color.Silver
        Me.CkBox_MdTcpFc04Log.Location = New System.Drawing.Point(660, 60)
        Me.CkBox_MdTcpFc04Log.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CkBox_MdTcpFc04Log.Name = "CkBox_MdTcpFc04Log"
        Me.CkBox_MdTcpFc04Log.Size = New System.Drawing.Size(68, 20)
        Me.CkBox_MdTcpFc04Log.TabIndex = 102
        Me.CkBox_MdTcpFc04Log.Text = "Record"
        Me.CkBox_MdTcpFc04Log.UseVisualStyleBackColor = False
        '
        'Btn_MdTcpFc04ClearDgv
        '
        Me.Btn_MdTcpFc04ClearDgv.AutoSize = True
        Me.Btn_MdTcpFc04ClearDgv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_MdTcpFc04ClearDgv.Location = New System.Drawing.Point(490, 359)
        Me.Btn_MdTcpFc04ClearDgv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_MdTcpFc04ClearDgv.Name = "Btn_MdTcpFc04ClearDgv"
        Me.Btn_MdTcpFc04ClearDgv.Size = New System.Drawing.Size(93, 26)
        Me.Btn_MdTcpFc04ClearDgv.TabIndex = 101
        Me.Btn_MdTcpFc04ClearDgv.Text = "Clear Record"
        Me.Btn_MdTcpFc04ClearDgv.UseVisualStyleBackColor = True
        '
        'Txt_MdTcpFc04Result3
        '
        Me.Txt_MdTcpFc04Result3.Font = New System.Drawing.Font("Inconsolata", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdTcpFc04Result3.Location = New System.Drawing.Point(638, 126)
        Me.Txt_MdTcpFc04Result3.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdTcpFc04Result3.Multiline = True
        Me.Txt_MdTcpFc04Result3.Name = "Txt_MdTcpFc04Result3"
        Me.Txt_MdTcpFc04Result3.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Txt_MdTcpFc04Result3.Size = New System.Drawing.Size(71, 71)
        Me.Txt_MdTcpFc04Result3.TabIndex = 99
        Me.Txt_MdTcpFc04Result3.Visible = False
        '
        'Txt_MdTcpFc04Result2
        '
        Me.Txt_MdTcpFc04Result2.Font = New System.Drawing.Font("Inconsolata", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdTcpFc04Result2.Location = New System.Drawing.Point(610, 126)
        Me.Txt_MdTcpFc04Result2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdTcpFc04Result2.Multiline = True
        Me.Txt_MdTcpFc04Result2.Name = "Txt_MdTcpFc04Result2"
        Me.Txt_MdTcpFc04Result2.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Txt_MdTcpFc04Result2.Size = New System.Drawing.Size(71, 56)
        Me.Txt_MdTcpFc04Result2.TabIndex = 98
        Me.Txt_MdTcpFc04Result2.Visible = False
        '
        'Txt_MdTcpFc04Result1
        '
        Me.Txt_MdTcpFc04Result1.Font = New System.Drawing.Font("Inconsolata", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdTcpFc04Result1.Location = New System.Drawing.Point(584, 126)
        Me.Txt_MdTcpFc04Result1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdTcpFc04Result1.Multiline = True
        Me.Txt_MdTcpFc04Result1.Name = "Txt_MdTcpFc04Result1"
        Me.Txt_MdTcpFc04Result1.Size = New System.Drawing.Size(69, 38)
        Me.Txt_MdTcpFc04Result1.TabIndex = 93
        Me.Txt_MdTcpFc04Result1.Visible = False
        '
        'Dgv_MdTcpFc04
        '
        DataGridViewCellStyle72.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Dgv_MdTcpFc04.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle72
        Me.Dgv_MdTcpFc04.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Dgv_MdTcpFc04.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle73.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle73.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle73.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle73.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle73.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle73.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle73.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_MdTcpFc04.DefaultCellStyle = DataGridViewCellStyle73
        Me.Dgv_MdTcpFc04.Location = New System.Drawing.Point(8, 100)
        Me.Dgv_MdTcpFc04.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Dgv_MdTcpFc04.Name = "Dgv_MdTcpFc04"
        Me.Dgv_MdTcpFc04.RowTemplate.Height = 24
        Me.Dgv_MdTcpFc04.Size = New System.Drawing.Size(582, 250)
        Me.Dgv_MdTcpFc04.TabIndex = 100
        '
        'Txt_MdTcpFc04ReceiveMsg
        '
        Me.Txt_MdTcpFc04ReceiveMsg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdTcpFc04ReceiveMsg.Location = New System.Drawing.Point(8, 454)
        Me.Txt_MdTcpFc04ReceiveMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdTcpFc04ReceiveMsg.Multiline = True
        Me.Txt_MdTcpFc04ReceiveMsg.Name = "Txt_MdTcpFc04ReceiveMsg"
        Me.Txt_MdTcpFc04ReceiveMsg.ReadOnly = True
        Me.Txt_MdTcpFc04ReceiveMsg.Size = New System.Drawing.Size(660, 22)
        Me.Txt_MdTcpFc04ReceiveMsg.TabIndex = 92
        Me.Txt_MdTcpFc04ReceiveMsg.Visible = False
        '
        'Txt_MdTcpFc04SendMSg
        '
        Me.Txt_MdTcpFc04SendMSg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdTcpFc04SendMSg.Location = New System.Drawing.Point(4, 433)
        Me.Txt_MdTcpFc04SendMSg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdTcpFc04SendMSg.Name = "Txt_MdTcpFc04SendMSg"
        Me.Txt_MdTcpFc04SendMSg.ReadOnly = True
        Me.Txt_MdTcpFc04SendMSg.Size = New System.Drawing.Size(660, 22)
        Me.Txt_MdTcpFc04SendMSg.TabIndex = 91
        Me.Txt_MdTcpFc04SendMSg.Visible = False
        '
        'Btn_MdTcpFc04Read
        '
        Me.Btn_MdTcpFc04Read.AutoSize = True
        Me.Btn_MdTcpFc04Read.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_MdTcpFc04Read.Location = New System.Drawing.Point(412, 50)
        Me.Btn_MdTcpFc04Read.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_MdTcpFc04Read.Name = "Btn_MdTcpFc04Read"
        Me.Btn_MdTcpFc04Read.Size = New System.Drawing.Size(48, 26)
        Me.Btn_MdTcpFc04Read.TabIndex = 90
        Me.Btn_MdTcpFc04Read.Text = "Read"
        Me.Btn_MdTcpFc04Read.UseVisualStyleBackColor = True
        '
        'Lbl_MdTcpFc04ReceiveMsg
        '
        Me.Lbl_MdTcpFc04ReceiveMsg.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdTcpFc04ReceiveMsg.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_MdTcpFc04ReceiveMsg.Location = New System.Drawing.Point(590, 260)
        Me.Lbl_MdTcpFc04ReceiveMsg.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdTcpFc04ReceiveMsg.Name = "Lbl_MdTcpFc04ReceiveMsg"
        Me.Lbl_MdTcpFc04ReceiveMsg.Size = New System.Drawing.Size(100, 26)
        Me.Lbl_MdTcpFc04ReceiveMsg.TabIndex = 85
        Me.Lbl_MdTcpFc04ReceiveMsg.Text = "Receiver Message"
        Me.Lbl_MdTcpFc04ReceiveMsg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_MdTcpFc04ReceiveMsg.Visible = False
        '
        'Lbl_MdTcpFc04SendMsg
        '
        Me.Lbl_MdTcpFc04SendMsg.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdTcpFc04SendMsg.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_MdTcpFc04SendMsg.Location = New System.Drawing.Point(590, 234)
        Me.Lbl_MdTcpFc04SendMsg.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdTcpFc04SendMsg.Name = "Lbl_MdTcpFc04SendMsg"
        Me.Lbl_MdTcpFc04SendMsg.Size = New System.Drawing.Size(81, 26)
        Me.Lbl_MdTcpFc04SendMsg.TabIndex = 84
        Me.Lbl_MdTcpFc04SendMsg.Text = "Send Message"
        Me.Lbl_MdTcpFc04SendMsg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_MdTcpFc04SendMsg.Visible = False
        '
        'TabPageTcpFc05
        '
        Me.TabPageTcpFc05.BackColor = System.Drawing.SystemColors.Control
        Me.TabPageTcpFc05.Controls.Add(Me.GpBox_MdTcpFc05)
        Me.TabPageTcpFc05.Location = New System.Drawing.Point(4, 25)
        Me.TabPageTcpFc05.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPageTcpFc05.Name = "TabPageTcpFc05"
        Me.TabPageTcpFc05.Size = New System.Drawing.Size(746, 491)
        Me.TabPageTcpFc05.TabIndex = 4
        Me.TabPageTcpFc05.Text = "05 Write Single Coil  "
        '
        'GpBox_MdTcpFc05
        '
        Me.GpBox_MdTcpFc05.BackColor = System.Drawing.Color.Silver
        Me.GpBox_MdTcpFc05.Controls.Add(Me.Lbl_MdTcpFc05AddressHex)
        Me.GpBox_MdTcpFc05.Controls.Add(Me.NmrUD_MdTcpFc05AddressHex)
        Me.GpBox_MdTcpFc05.Controls.Add(Me.NmrUD_MdTcpFc05ID)
        Me.GpBox_MdTcpFc05.Controls.Add(Me.Lbl_MdTcpFc05ID)
        Me.GpBox_MdTcpFc05.Controls.Add(Me.NmrUD_MdTcpFc05Station)
        Me.GpBox_MdTcpFc05.Controls.Add(Me.Lbl_MdTcpFc05Function)
        Me.GpBox_MdTcpFc05.Controls.Add(Me.Lbl_MdTcpFc05Station)
        Me.GpBox_MdTcpFc05.Controls.Add(Me.Txt_MdTcpFc05Function)
        Me.GpBox_MdTcpFc05.Controls.Add(Me.Btn_MdTcpFc05Off)
        Me.GpBox_MdTcpFc05.Controls.Add(Me.NmrUD_MdTcpFc05Address)
        Me.GpBox_MdTcpFc05.Controls.Add(Me.Lbl_MdTcpFc05Address)
        Me.GpBox_MdTcpFc05.Controls.Add(Me.Btn_MdTcpFc05On)
        Me.GpBox_MdTcpFc05.Controls.Add(Me.Lbl_MdTcpFc05OnOff)
        Me.GpBox_MdTcpFc05.Controls.Add(Me.Lbl_MdTcpFc05Errors)
        Me.GpBox_MdTcpFc05.Controls.Add(Me.Txt_MdTcpFc05Errors)
        Me.GpBox_MdTcpFc05.Controls.Add(Me.Lbl_MdTcpFc05ReceiveMsg)
        Me.GpBox_MdTcpFc05.Controls.Add(Me.Txt_MdTcpFc05ReceiveMsg)
        Me.GpBox_MdTcpFc05.Controls.Add(Me.Lbl_MdTcpFc05SendMsg)
        Me.GpBox_MdTcpFc05.Controls.Add(Me.Txt_MdTcpFc05SendMsg)
        Me.GpBox_MdTcpFc05.Location = New System.Drawing.Point(12, 15)
        Me.GpBox_MdTcpFc05.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GpBox_MdTcpFc05.Name = "GpBox_MdTcpFc05"
        Me.GpBox_MdTcpFc05.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GpBox_MdTcpFc05.Size = New System.Drawing.Size(729, 473)
        Me.GpBox_MdTcpFc05.TabIndex = 1
        Me.GpBox_MdTcpFc05.TabStop = False
        '
        'Lbl_MdTcpFc05AddressHex
        '
        Me.Lbl_MdTcpFc05AddressHex.AutoSize = True
        Me.Lbl_MdTcpFc05AddressHex.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdTcpFc05AddressHex.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MdTcpFc05AddressHex.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_MdTcpFc05AddressHex.Location = New System.Drawing.Point(226, 86)
        Me.Lbl_MdTcpFc05AddressHex.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdTcpFc05AddressHex.Name = "Lbl_MdTcpFc05AddressHex"
        Me.Lbl_MdTcpFc05AddressHex.Size = New System.Drawing.Size(31, 16)
        Me.Lbl_MdTcpFc05AddressHex.TabIndex = 152
        Me.Lbl_MdTcpFc05AddressHex.Tag = ""
        Me.Lbl_MdTcpFc05AddressHex.Text = "Hex"
        Me.Lbl_MdTcpFc05AddressHex.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NmrUD_MdTcpFc05AddressHex
        '
        Me.NmrUD_MdTcpFc05AddressHex.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdTcpFc05AddressHex.Hexadecimal = True
        Me.NmrUD_MdTcpFc05AddressHex.Location = New System.Drawing.Point(257, 82)
        Me.NmrUD_MdTcpFc05AddressHex.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdTcpFc05AddressHex.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NmrUD_MdTcpFc05AddressHex.Name = "NmrUD_MdTcpFc05AddressHex"
        Me.NmrUD_MdTcpFc05AddressHex.Size = New System.Drawing.Size(70, 22)
        Me.NmrUD_MdTcpFc05AddressHex.TabIndex = 148
        Me.NmrUD_MdTcpFc05AddressHex.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NmrUD_MdTcpFc05ID
        '
        Me.NmrUD_MdTcpFc05ID.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdTcpFc05ID.Location = New System.Drawing.Point(23, 50)
        Me.NmrUD_MdTcpFc05ID.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdTcpFc05ID.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NmrUD_MdTcpFc05ID.Name = "NmrUD_MdTcpFc05ID"
        Me.NmrUD_MdTcpFc05ID.Size = New System.Drawing.Size(50, 22)
        Me.NmrUD_MdTcpFc05ID.TabIndex = 147
        Me.NmrUD_MdTcpFc05ID.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdTcpFc05ID.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Lbl_MdTcpFc05ID
        '
        Me.Lbl_MdTcpFc05ID.AutoSize = True
        Me.Lbl_MdTcpFc05ID.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdTcpFc05ID.Location = New System.Drawing.Point(23, 30)
        Me.Lbl_MdTcpFc05ID.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdTcpFc05ID.Name = "Lbl_MdTcpFc05ID"
        Me.Lbl_MdTcpFc05ID.Size = New System.Drawing.Size(20, 16)
        Me.Lbl_MdTcpFc05ID.TabIndex = 146
        Me.Lbl_MdTcpFc05ID.Text = "ID"
        Me.Lbl_MdTcpFc05ID.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NmrUD_MdTcpFc05Station
        '
        Me.NmrUD_MdTcpFc05Station.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdTcpFc05Station.Location = New System.Drawing.Point(101, 50)
        Me.NmrUD_MdTcpFc05Station.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdTcpFc05Station.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NmrUD_MdTcpFc05Station.Name = "NmrUD_MdTcpFc05Station"
        Me.NmrUD_MdTcpFc05Station.Size = New System.Drawing.Size(50, 22)
        Me.NmrUD_MdTcpFc05Station.TabIndex = 128
        Me.NmrUD_MdTcpFc05Station.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdTcpFc05Station.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Lbl_MdTcpFc05Function
        '
        Me.Lbl_MdTcpFc05Function.AutoSize = True
        Me.Lbl_MdTcpFc05Function.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdTcpFc05Function.Location = New System.Drawing.Point(179, 30)
        Me.Lbl_MdTcpFc05Function.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdTcpFc05Function.Name = "Lbl_MdTcpFc05Function"
        Me.Lbl_MdTcpFc05Function.Size = New System.Drawing.Size(38, 16)
        Me.Lbl_MdTcpFc05Function.TabIndex = 127
        Me.Lbl_MdTcpFc05Function.Text = "Code"
        Me.Lbl_MdTcpFc05Function.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdTcpFc05Station
        '
        Me.Lbl_MdTcpFc05Station.AutoSize = True
        Me.Lbl_MdTcpFc05Station.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdTcpFc05Station.Location = New System.Drawing.Point(101, 30)
        Me.Lbl_MdTcpFc05Station.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdTcpFc05Station.Name = "Lbl_MdTcpFc05Station"
        Me.Lbl_MdTcpFc05Station.Size = New System.Drawing.Size(49, 16)
        Me.Lbl_MdTcpFc05Station.TabIndex = 126
        Me.Lbl_MdTcpFc05Station.Text = "Station"
        Me.Lbl_MdTcpFc05Station.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Txt_MdTcpFc05Function
        '
        Me.Txt_MdTcpFc05Function.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdTcpFc05Function.Location = New System.Drawing.Point(179, 50)
        Me.Txt_MdTcpFc05Function.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdTcpFc05Function.Name = "Txt_MdTcpFc05Function"
        Me.Txt_MdTcpFc05Function.ReadOnly = True
        Me.Txt_MdTcpFc05Function.Size = New System.Drawing.Size(32, 22)
        Me.Txt_MdTcpFc05Function.TabIndex = 125
        Me.Txt_MdTcpFc05Function.Text = "05"
        Me.Txt_MdTcpFc05Function.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Btn_MdTcpFc05Off
        '
        Me.Btn_MdTcpFc05Off.Location = New System.Drawing.Point(418, 50)
        Me.Btn_MdTcpFc05Off.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_MdTcpFc05Off.Name = "Btn_MdTcpFc05Off"
        Me.Btn_MdTcpFc05Off.Size = New System.Drawing.Size(78, 33)
        Me.Btn_MdTcpFc05Off.TabIndex = 121
        Me.Btn_MdTcpFc05Off.Text = "OFF"
        Me.Btn_MdTcpFc05Off.UseVisualStyleBackColor = True
        '
        'NmrUD_MdTcpFc05Address
        '
        Me.NmrUD_MdTcpFc05Address.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdTcpFc05Address.Location = New System.Drawing.Point(257, 50)
        Me.NmrUD_MdTcpFc05Address.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdTcpFc05Address.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NmrUD_MdTcpFc05Address.Name = "NmrUD_MdTcpFc05Address"
        Me.NmrUD_MdTcpFc05Address.Size = New System.Drawing.Size(70, 22)
        Me.NmrUD_MdTcpFc05Address.TabIndex = 120
        Me.NmrUD_MdTcpFc05Address.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_MdTcpFc05Address
        '
        Me.Lbl_MdTcpFc05Address.AutoSize = True
        Me.Lbl_MdTcpFc05Address.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdTcpFc05Address.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_MdTcpFc05Address.Location = New System.Drawing.Point(257, 30)
        Me.Lbl_MdTcpFc05Address.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdTcpFc05Address.Name = "Lbl_MdTcpFc05Address"
        Me.Lbl_MdTcpFc05Address.Size = New System.Drawing.Size(56, 16)
        Me.Lbl_MdTcpFc05Address.TabIndex = 119
        Me.Lbl_MdTcpFc05Address.Text = "Address"
        Me.Lbl_MdTcpFc05Address.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Btn_MdTcpFc05On
        '
        Me.Btn_MdTcpFc05On.Location = New System.Drawing.Point(334, 50)
        Me.Btn_MdTcpFc05On.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_MdTcpFc05On.Name = "Btn_MdTcpFc05On"
        Me.Btn_MdTcpFc05On.Size = New System.Drawing.Size(78, 33)
        Me.Btn_MdTcpFc05On.TabIndex = 98
        Me.Btn_MdTcpFc05On.Text = "ON"
        Me.Btn_MdTcpFc05On.UseVisualStyleBackColor = True
        '
        'Lbl_MdTcpFc05OnOff
        '
        Me.Lbl_MdTcpFc05OnOff.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdTcpFc05OnOff.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_MdTcpFc05OnOff.Location = New System.Drawing.Point(334, 30)
        Me.Lbl_MdTcpFc05OnOff.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdTcpFc05OnOff.Name = "Lbl_MdTcpFc05OnOff"
        Me.Lbl_MdTcpFc05OnOff.Size = New System.Drawing.Size(162, 16)
        Me.Lbl_MdTcpFc05OnOff.TabIndex = 116
        Me.Lbl_MdTcpFc05OnOff.Text = "ON      /      OFF"
        Me.Lbl_MdTcpFc05OnOff.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdTcpFc05Errors
        '
        Me.Lbl_MdTcpFc05Errors.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdTcpFc05Errors.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_MdTcpFc05Errors.Location = New System.Drawing.Point(429, 154)
        Me.Lbl_MdTcpFc05Errors.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdTcpFc05Errors.Name = "Lbl_MdTcpFc05Errors"
        Me.Lbl_MdTcpFc05Errors.Size = New System.Drawing.Size(117, 30)
        Me.Lbl_MdTcpFc05Errors.TabIndex = 114
        Me.Lbl_MdTcpFc05Errors.Text = "Error"
        Me.Lbl_MdTcpFc05Errors.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_MdTcpFc05Errors.Visible = False
        '
        'Txt_MdTcpFc05Errors
        '
        Me.Txt_MdTcpFc05Errors.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdTcpFc05Errors.Location = New System.Drawing.Point(23, 164)
        Me.Txt_MdTcpFc05Errors.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdTcpFc05Errors.Name = "Txt_MdTcpFc05Errors"
        Me.Txt_MdTcpFc05Errors.ReadOnly = True
        Me.Txt_MdTcpFc05Errors.Size = New System.Drawing.Size(394, 22)
        Me.Txt_MdTcpFc05Errors.TabIndex = 113
        Me.Txt_MdTcpFc05Errors.Visible = False
        '
        'Lbl_MdTcpFc05ReceiveMsg
        '
        Me.Lbl_MdTcpFc05ReceiveMsg.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdTcpFc05ReceiveMsg.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_MdTcpFc05ReceiveMsg.Location = New System.Drawing.Point(429, 132)
        Me.Lbl_MdTcpFc05ReceiveMsg.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdTcpFc05ReceiveMsg.Name = "Lbl_MdTcpFc05ReceiveMsg"
        Me.Lbl_MdTcpFc05ReceiveMsg.Size = New System.Drawing.Size(117, 30)
        Me.Lbl_MdTcpFc05ReceiveMsg.TabIndex = 112
        Me.Lbl_MdTcpFc05ReceiveMsg.Text = "Receiver Message"
        Me.Lbl_MdTcpFc05ReceiveMsg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_MdTcpFc05ReceiveMsg.Visible = False
        '
        'Txt_MdTcpFc05ReceiveMsg
        '
        Me.Txt_MdTcpFc05ReceiveMsg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdTcpFc05ReceiveMsg.Location = New System.Drawing.Point(23, 142)
        Me.Txt_MdTcpFc05ReceiveMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdTcpFc05ReceiveMsg.Name = "Txt_MdTcpFc05ReceiveMsg"
        Me.Txt_MdTcpFc05ReceiveMsg.ReadOnly = True
        Me.Txt_MdTcpFc05ReceiveMsg.Size = New System.Drawing.Size(394, 22)
        Me.Txt_MdTcpFc05ReceiveMsg.TabIndex = 111
        '
        'Lbl_MdTcpFc05SendMsg
        '
        Me.Lbl_MdTcpFc05SendMsg.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdTcpFc05SendMsg.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_MdTcpFc05SendMsg.Location = New System.Drawing.Point(430, 110)
        Me.Lbl_MdTcpFc05SendMsg.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdTcpFc05SendMsg.Name = "Lbl_MdTcpFc05SendMsg"
        Me.Lbl_MdTcpFc05SendMsg.Size = New System.Drawing.Size(117, 30)
        Me.Lbl_MdTcpFc05SendMsg.TabIndex = 110
        Me.Lbl_MdTcpFc05SendMsg.Text = "Send Message"
        Me.Lbl_MdTcpFc05SendMsg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_MdTcpFc05SendMsg.Visible = False
        '
        'Txt_MdTcpFc05SendMsg
        '
        Me.Txt_MdTcpFc05SendMsg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdTcpFc05SendMsg.Location = New System.Drawing.Point(23, 120)
        Me.Txt_MdTcpFc05SendMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdTcpFc05SendMsg.Name = "Txt_MdTcpFc05SendMsg"
        Me.Txt_MdTcpFc05SendMsg.ReadOnly = True
        Me.Txt_MdTcpFc05SendMsg.Size = New System.Drawing.Size(394, 22)
        Me.Txt_MdTcpFc05SendMsg.TabIndex = 109
        Me.Txt_MdTcpFc05SendMsg.Visible = False
        '
        'TabPageTcpFc06
        '
        Me.TabPageTcpFc06.BackColor = System.Drawing.SystemColors.Control
        Me.TabPageTcpFc06.Controls.Add(Me.GpBox_MdTcpFc06)
        Me.TabPageTcpFc06.Location = New System.Drawing.Point(4, 25)
        Me.TabPageTcpFc06.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPageTcpFc06.Name = "TabPageTcpFc06"
        Me.TabPageTcpFc06.Size = New System.Drawing.Size(746, 491)
        Me.TabPageTcpFc06.TabIndex = 5
        Me.TabPageTcpFc06.Text = "06 Write Single Registers  "
        '
        'GpBox_MdTcpFc06
        '
        Me.GpBox_MdTcpFc06.BackColor = System.Drawing.Color.Silver
        Me.GpBox_MdTcpFc06.Controls.Add(Me.Label4)
        Me.GpBox_MdTcpFc06.Controls.Add(Me.NmrUD_MdTcpFc06Address)
        Me.GpBox_MdTcpFc06.Controls.Add(Me.NmrUD_MdTcpFc06AddressHex)
        Me.GpBox_MdTcpFc06.Controls.Add(Me.NmrUD_MdTcpFc06SetHexValue1word)
        Me.GpBox_MdTcpFc06.Controls.Add(Me.NmrUD_MdTcpFc06SetDecValue1word)
        Me.GpBox_MdTcpFc06.Controls.Add(Me.Label3)
        Me.GpBox_MdTcpFc06.Controls.Add(Me.Lbl_MdTcpFc06AddressHex)
        Me.GpBox_MdTcpFc06.Controls.Add(Me.NmrUD_MdTcpFc06ID)
        Me.GpBox_MdTcpFc06.Controls.Add(Me.Lbl_MdTcpFc06ID)
        Me.GpBox_MdTcpFc06.Controls.Add(Me.Txt_Dec_low_test)
        Me.GpBox_MdTcpFc06.Controls.Add(Me.Txt_Dec_high_test)
        Me.GpBox_MdTcpFc06.Controls.Add(Me.Txt_Hex_All_02)
        Me.GpBox_MdTcpFc06.Controls.Add(Me.RdBtn_MdTcpFc06_2wordDec)
        Me.GpBox_MdTcpFc06.Controls.Add(Me.RdBtn_MdTcpFc06_1wordDec)
        Me.GpBox_MdTcpFc06.Controls.Add(Me.Txt_Dec_low)
        Me.GpBox_MdTcpFc06.Controls.Add(Me.Txt_Dec_high)
        Me.GpBox_MdTcpFc06.Controls.Add(Me.Txt_hex_low)
        Me.GpBox_MdTcpFc06.Controls.Add(Me.Txt_hex_high)
        Me.GpBox_MdTcpFc06.Controls.Add(Me.Txt_Hex_All)
        Me.GpBox_MdTcpFc06.Controls.Add(Me.NmrUD_MdTcpFc06SetDecValue2word)
        Me.GpBox_MdTcpFc06.Controls.Add(Me.NmrUD_MdTcpFc06Station)
        Me.GpBox_MdTcpFc06.Controls.Add(Me.Lbl_MdTcpFc06Function)
        Me.GpBox_MdTcpFc06.Controls.Add(Me.Lbl_MdTcpFc06Station)
        Me.GpBox_MdTcpFc06.Controls.Add(Me.Txt_MdTcpFc06Function)
        Me.GpBox_MdTcpFc06.Controls.Add(Me.Lbl_MdTcpFc06Address)
        Me.GpBox_MdTcpFc06.Controls.Add(Me.Btn_MdTcpFc06Write)
        Me.GpBox_MdTcpFc06.Controls.Add(Me.Lbl_MdTcpFc06SetValue)
        Me.GpBox_MdTcpFc06.Controls.Add(Me.Lbl_MdTcpFc06Errors)
        Me.GpBox_MdTcpFc06.Controls.Add(Me.Txt_MdTcpFc06Errors)
        Me.GpBox_MdTcpFc06.Controls.Add(Me.Lbl_MdTcpFc06ReceiveMsg)
        Me.GpBox_MdTcpFc06.Controls.Add(Me.Txt_MdTcpFc06ReceiveMsg)
        Me.GpBox_MdTcpFc06.Controls.Add(Me.Label74)
        Me.GpBox_MdTcpFc06.Controls.Add(Me.Txt_MdTcpFc06SendMsg)
        Me.GpBox_MdTcpFc06.Controls.Add(Me.TextBox1)
        Me.GpBox_MdTcpFc06.Controls.Add(Me.NmrUD_MdTcpFc06SetHexValue2word)
        Me.GpBox_MdTcpFc06.Location = New System.Drawing.Point(5, 5)
        Me.GpBox_MdTcpFc06.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GpBox_MdTcpFc06.Name = "GpBox_MdTcpFc06"
        Me.GpBox_MdTcpFc06.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GpBox_MdTcpFc06.Size = New System.Drawing.Size(736, 483)
        Me.GpBox_MdTcpFc06.TabIndex = 0
        Me.GpBox_MdTcpFc06.TabStop = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Silver
        Me.Label4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(292, 67)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(115, 27)
        Me.Label4.TabIndex = 160
        Me.Label4.Text = "    Hex             "
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NmrUD_MdTcpFc06Address
        '
        Me.NmrUD_MdTcpFc06Address.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdTcpFc06Address.Location = New System.Drawing.Point(187, 41)
        Me.NmrUD_MdTcpFc06Address.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdTcpFc06Address.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NmrUD_MdTcpFc06Address.Name = "NmrUD_MdTcpFc06Address"
        Me.NmrUD_MdTcpFc06Address.Size = New System.Drawing.Size(70, 22)
        Me.NmrUD_MdTcpFc06Address.TabIndex = 120
        Me.NmrUD_MdTcpFc06Address.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NmrUD_MdTcpFc06AddressHex
        '
        Me.NmrUD_MdTcpFc06AddressHex.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdTcpFc06AddressHex.Hexadecimal = True
        Me.NmrUD_MdTcpFc06AddressHex.Location = New System.Drawing.Point(187, 68)
        Me.NmrUD_MdTcpFc06AddressHex.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdTcpFc06AddressHex.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NmrUD_MdTcpFc06AddressHex.Name = "NmrUD_MdTcpFc06AddressHex"
        Me.NmrUD_MdTcpFc06AddressHex.Size = New System.Drawing.Size(70, 22)
        Me.NmrUD_MdTcpFc06AddressHex.TabIndex = 148
        Me.NmrUD_MdTcpFc06AddressHex.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NmrUD_MdTcpFc06SetHexValue1word
        '
        Me.NmrUD_MdTcpFc06SetHexValue1word.DecimalPlaces = 2
        Me.NmrUD_MdTcpFc06SetHexValue1word.Enabled = False
        Me.NmrUD_MdTcpFc06SetHexValue1word.Font = New System.Drawing.Font("Consolas", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdTcpFc06SetHexValue1word.Hexadecimal = True
        Me.NmrUD_MdTcpFc06SetHexValue1word.Location = New System.Drawing.Point(293, 67)
        Me.NmrUD_MdTcpFc06SetHexValue1word.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdTcpFc06SetHexValue1word.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NmrUD_MdTcpFc06SetHexValue1word.Minimum = New Decimal(New Integer() {32768, 0, 0, -2147483648})
        Me.NmrUD_MdTcpFc06SetHexValue1word.Name = "NmrUD_MdTcpFc06SetHexValue1word"
        Me.NmrUD_MdTcpFc06SetHexValue1word.Size = New System.Drawing.Size(170, 26)
        Me.NmrUD_MdTcpFc06SetHexValue1word.TabIndex = 153
        Me.NmrUD_MdTcpFc06SetHexValue1word.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NmrUD_MdTcpFc06SetDecValue1word
        '
        Me.NmrUD_MdTcpFc06SetDecValue1word.Font = New System.Drawing.Font("Consolas", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdTcpFc06SetDecValue1word.Location = New System.Drawing.Point(386, 38)
        Me.NmrUD_MdTcpFc06SetDecValue1word.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdTcpFc06SetDecValue1word.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NmrUD_MdTcpFc06SetDecValue1word.Minimum = New Decimal(New Integer() {32768, 0, 0, -2147483648})
        Me.NmrUD_MdTcpFc06SetDecValue1word.Name = "NmrUD_MdTcpFc06SetDecValue1word"
        Me.NmrUD_MdTcpFc06SetDecValue1word.Size = New System.Drawing.Size(77, 26)
        Me.NmrUD_MdTcpFc06SetDecValue1word.TabIndex = 117
        Me.NmrUD_MdTcpFc06SetDecValue1word.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Silver
        Me.Label3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(320, 41)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(37, 18)
        Me.Label3.TabIndex = 155
        Me.Label3.Text = "Dec"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl_MdTcpFc06AddressHex
        '
        Me.Lbl_MdTcpFc06AddressHex.AutoSize = True
        Me.Lbl_MdTcpFc06AddressHex.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdTcpFc06AddressHex.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MdTcpFc06AddressHex.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_MdTcpFc06AddressHex.Location = New System.Drawing.Point(153, 71)
        Me.Lbl_MdTcpFc06AddressHex.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdTcpFc06AddressHex.Name = "Lbl_MdTcpFc06AddressHex"
        Me.Lbl_MdTcpFc06AddressHex.Size = New System.Drawing.Size(31, 16)
        Me.Lbl_MdTcpFc06AddressHex.TabIndex = 152
        Me.Lbl_MdTcpFc06AddressHex.Tag = ""
        Me.Lbl_MdTcpFc06AddressHex.Text = "Hex"
        Me.Lbl_MdTcpFc06AddressHex.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NmrUD_MdTcpFc06ID
        '
        Me.NmrUD_MdTcpFc06ID.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdTcpFc06ID.Location = New System.Drawing.Point(4, 42)
        Me.NmrUD_MdTcpFc06ID.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdTcpFc06ID.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NmrUD_MdTcpFc06ID.Name = "NmrUD_MdTcpFc06ID"
        Me.NmrUD_MdTcpFc06ID.Size = New System.Drawing.Size(50, 22)
        Me.NmrUD_MdTcpFc06ID.TabIndex = 147
        Me.NmrUD_MdTcpFc06ID.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdTcpFc06ID.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Lbl_MdTcpFc06ID
        '
        Me.Lbl_MdTcpFc06ID.AutoSize = True
        Me.Lbl_MdTcpFc06ID.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdTcpFc06ID.Location = New System.Drawing.Point(16, 20)
        Me.Lbl_MdTcpFc06ID.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdTcpFc06ID.Name = "Lbl_MdTcpFc06ID"
        Me.Lbl_MdTcpFc06ID.Size = New System.Drawing.Size(20, 16)
        Me.Lbl_MdTcpFc06ID.TabIndex = 146
        Me.Lbl_MdTcpFc06ID.Text = "ID"
        Me.Lbl_MdTcpFc06ID.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
    End Sub
End Class
