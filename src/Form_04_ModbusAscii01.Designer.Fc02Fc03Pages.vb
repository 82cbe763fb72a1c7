Partial Class Form_04_ModbusAscii01
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'Lbl_MdAsciiFc01Qty
        '
        Lbl_MdAsciiFc01Qty.Text = "Qty"
        Lbl_MdAsciiFc01Qty.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdAsciiFc01Address
        '
        Lbl_MdAsciiFc01Address.AutoSize = True
        Lbl_MdAsciiFc01Address.BackColor = System.Drawing.SystemColors.Control
        Lbl_MdAsciiFc01Address.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_MdAsciiFc01Address.Location = New System.Drawing.Point(171, 20)
        Lbl_MdAsciiFc01Address.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Lbl_MdAsciiFc01Address.Name = "Lbl_MdAsciiFc01Address"
        Lbl_MdAsciiFc01Address.Size = New System.Drawing.Size(56, 16)
        Lbl_MdAsciiFc01Address.TabIndex = 82
        Lbl_MdAsciiFc01Address.Text = "Address"
        Lbl_MdAsciiFc01Address.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdAsciiFc01Function
        '
        Lbl_MdAsciiFc01Function.AutoSize = True
        Lbl_MdAsciiFc01Function.BackColor = System.Drawing.SystemColors.Control
        Lbl_MdAsciiFc01Function.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_MdAsciiFc01Function.Location = New System.Drawing.Point(93, 20)
        Lbl_MdAsciiFc01Function.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Lbl_MdAsciiFc01Function.Name = "Lbl_MdAsciiFc01Function"
        Lbl_MdAsciiFc01Function.Size = New System.Drawing.Size(38, 16)
        Lbl_MdAsciiFc01Function.TabIndex = 81
        Lbl_MdAsciiFc01Function.Text = "Code"
        Lbl_MdAsciiFc01Function.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdAsciiFc01Station
        '
        Lbl_MdAsciiFc01Station.AutoSize = True
        Lbl_MdAsciiFc01Station.BackColor = System.Drawing.SystemColors.Control
        Lbl_MdAsciiFc01Station.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_MdAsciiFc01Station.Location = New System.Drawing.Point(16, 20)
        Lbl_MdAsciiFc01Station.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Lbl_MdAsciiFc01Station.Name = "Lbl_MdAsciiFc01Station"
        Lbl_MdAsciiFc01Station.Size = New System.Drawing.Size(49, 16)
        Lbl_MdAsciiFc01Station.TabIndex = 80
        Lbl_MdAsciiFc01Station.Text = "Station"
        Lbl_MdAsciiFc01Station.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Txt_MdAsciiFc01Function
        '
        Txt_MdAsciiFc01Function.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_MdAsciiFc01Function.Location = New System.Drawing.Point(93, 45)
        Txt_MdAsciiFc01Function.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Txt_MdAsciiFc01Function.Name = "Txt_MdAsciiFc01Function"
        Txt_MdAsciiFc01Function.ReadOnly = True
        Txt_MdAsciiFc01Function.Size = New System.Drawing.Size(71, 22)
        Txt_MdAsciiFc01Function.TabIndex = 75
        Txt_MdAsciiFc01Function.Text = "01"
        Txt_MdAsciiFc01Function.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Btn_MdAsciiFc01ClearDgv
        '
        Btn_MdAsciiFc01ClearDgv.AutoSize = True
        Btn_MdAsciiFc01ClearDgv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Btn_MdAsciiFc01ClearDgv.Location = New System.Drawing.Point(615, 391)
        Btn_MdAsciiFc01ClearDgv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Btn_MdAsciiFc01ClearDgv.Name = "Btn_MdAsciiFc01ClearDgv"
        Btn_MdAsciiFc01ClearDgv.Size = New System.Drawing.Size(100, 26)
        Btn_MdAsciiFc01ClearDgv.TabIndex = 71
        Btn_MdAsciiFc01ClearDgv.Text = "Clear Record"
        Btn_MdAsciiFc01ClearDgv.UseVisualStyleBackColor = True
        '
        'Dgv_MdAsciiFc01
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Dgv_MdAsciiFc01.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle11
        Dgv_MdAsciiFc01.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Dgv_MdAsciiFc01.DefaultCellStyle = DataGridViewCellStyle12
        Dgv_MdAsciiFc01.Location = New System.Drawing.Point(15, 85)
        Dgv_MdAsciiFc01.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Dgv_MdAsciiFc01.Name = "Dgv_MdAsciiFc01"
        Dgv_MdAsciiFc01.RowTemplate.Height = 24
        Dgv_MdAsciiFc01.Size = New System.Drawing.Size(700, 300)
        Dgv_MdAsciiFc01.TabIndex = 70
        '
        'CkBox_MdAsciiFc01Log
        '
        CkBox_MdAsciiFc01Log.AutoSize = True
        CkBox_MdAsciiFc01Log.BackColor = System.Drawing.Color.Silver
        CkBox_MdAsciiFc01Log.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CkBox_MdAsciiFc01Log.Location = New System.Drawing.Point(408, 51)
        CkBox_MdAsciiFc01Log.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        CkBox_MdAsciiFc01Log.Name = "CkBox_MdAsciiFc01Log"
        CkBox_MdAsciiFc01Log.Size = New System.Drawing.Size(68, 20)
        CkBox_MdAsciiFc01Log.TabIndex = 8
        CkBox_MdAsciiFc01Log.Text = "Record"
        CkBox_MdAsciiFc01Log.UseVisualStyleBackColor = False
        '
        'TabPageAsciiFC02
        '
        TabPageAsciiFC02.BackColor = System.Drawing.SystemColors.Control
        TabPageAsciiFC02.Controls.Add(Me.GpBox_MdAsciiFc02)
        TabPageAsciiFC02.Location = New System.Drawing.Point(4, 25)
        TabPageAsciiFC02.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        TabPageAsciiFC02.Name = "TabPageAsciiFC02"
        TabPageAsciiFC02.Size = New System.Drawing.Size(844, 563)
        TabPageAsciiFC02.TabIndex = 2
        TabPageAsciiFC02.Text = "02 Read Input Status      "
        '
        'GpBox_MdAsciiFc02
        '
        GpBox_MdAsciiFc02.BackColor = System.Drawing.SystemColors.Control
        GpBox_MdAsciiFc02.Controls.Add(Me.NmrUD_MdAsciiFc02RecordTimes)
        GpBox_MdAsciiFc02.Controls.Add(Me.CkBox_MdAsciiFc02AutoSaveCsv)
        GpBox_MdAsciiFc02.Controls.Add(Me.RdBtn_MdAsciiFc02Down)
        GpBox_MdAsciiFc02.Controls.Add(Me.RdBtn_MdAsciiFc02Up)
        GpBox_MdAsciiFc02.Controls.Add(Me.Lbl_MdAsciiFc02SamplingSec)
        GpBox_MdAsciiFc02.Controls.Add(Me.NmrUD_MdAsciiFc02SamplingSec)
        GpBox_MdAsciiFc02.Controls.Add(Me.Txt_MdAsciiFc02SaveFileName)
        GpBox_MdAsciiFc02.Controls.Add(Me.Btn_MdAsciiFc02SaveCsv)
        GpBox_MdAsciiFc02.Controls.Add(Me.NmrUD_MdAsciiFc02Qty)
        GpBox_MdAsciiFc02.Controls.Add(Me.NmrUD_MdAsciiFc02Address)
        GpBox_MdAsciiFc02.Controls.Add(Me.NmrUD_MdAsciiFc02Station)
        GpBox_MdAsciiFc02.Controls.Add(Me.Txt_MdAsciiFc02ResultMsg)
        GpBox_MdAsciiFc02.Controls.Add(Me.Txt_MdAsciiFc02ReceiveMsg)
        GpBox_MdAsciiFc02.Controls.Add(Me.Txt_MdAsciiFc02SendMsg)
        GpBox_MdAsciiFc02.Controls.Add(Me.CkBox_MdAsciiFc02Active)
        GpBox_MdAsciiFc02.Controls.Add(Me.Btn_MdAsciiFc02Read)
        GpBox_MdAsciiFc02.Controls.Add(Me.Lbl_MdAsciiFc02RecordTimesCurrently)
        GpBox_MdAsciiFc02.Controls.Add(Me.Lbl_MdAsciiFc02RecordTimes)
        GpBox_MdAsciiFc02.Controls.Add(Me.Lbl_MdAsciiFc02Qty)
        GpBox_MdAsciiFc02.Controls.Add(Me.Lbl_MdAsciiFc02Address)
        GpBox_MdAsciiFc02.Controls.Add(Me.Lbl_MdAsciiFc02Function)
        GpBox_MdAsciiFc02.Controls.Add(Me.Lbl_MdAsciiFc02Station)
        GpBox_MdAsciiFc02.Controls.Add(Me.Txt_MdAsciiFc02Function)
        GpBox_MdAsciiFc02.Controls.Add(Me.Btn_MdAsciiFc02ClearDgv)
        GpBox_MdAsciiFc02.Controls.Add(Me.Dgv_MdAsciiFc02)
        GpBox_MdAsciiFc02.Controls.Add(Me.CkBox_MdAsciiFc02Log)
        GpBox_MdAsciiFc02.Location = New System.Drawing.Point(5, 5)
        GpBox_MdAsciiFc02.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        GpBox_MdAsciiFc02.Name = "GpBox_MdAsciiFc02"
        GpBox_MdAsciiFc02.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        GpBox_MdAsciiFc02.Size = New System.Drawing.Size(875, 550)
        GpBox_MdAsciiFc02.TabIndex = 73
        GpBox_MdAsciiFc02.TabStop = False
        '
        'NmrUD_MdAsciiFc02RecordTimes
        '
        Me.NmrUD_MdAsciiFc02RecordTimes.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdAsciiFc02RecordTimes.Location = New System.Drawing.Point(12, 275)
        Me.NmrUD_MdAsciiFc02RecordTimes.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdAsciiFc02RecordTimes.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.NmrUD_MdAsciiFc02RecordTimes.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_MdAsciiFc02RecordTimes.Name = "NmrUD_MdAsciiFc02RecordTimes"
        Me.NmrUD_MdAsciiFc02RecordTimes.Size = New System.Drawing.Size(58, 22)
        Me.NmrUD_MdAsciiFc02RecordTimes.TabIndex = 150
        Me.NmrUD_MdAsciiFc02RecordTimes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdAsciiFc02RecordTimes.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'CkBox_MdAsciiFc02AutoSaveCsv
        '
        Me.CkBox_MdAsciiFc02AutoSaveCsv.AutoSize = True
        Me.CkBox_MdAsciiFc02AutoSaveCsv.BackColor = System.Drawing.Color.Silver
        Me.CkBox_MdAsciiFc02AutoSaveCsv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkBox_MdAsciiFc02AutoSaveCsv.Location = New System.Drawing.Point(296, 440)
        Me.CkBox_MdAsciiFc02AutoSaveCsv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CkBox_MdAsciiFc02AutoSaveCsv.Name = "CkBox_MdAsciiFc02AutoSaveCsv"
        Me.CkBox_MdAsciiFc02AutoSaveCsv.Size = New System.Drawing.Size(104, 20)
        Me.CkBox_MdAsciiFc02AutoSaveCsv.TabIndex = 149
        Me.CkBox_MdAsciiFc02AutoSaveCsv.Text = "Auto save file"
        Me.CkBox_MdAsciiFc02AutoSaveCsv.UseVisualStyleBackColor = False
        '
        'RdBtn_MdAsciiFc02Down
        '
        Me.RdBtn_MdAsciiFc02Down.AutoSize = True
        Me.RdBtn_MdAsciiFc02Down.BackColor = System.Drawing.SystemColors.Control
        Me.RdBtn_MdAsciiFc02Down.Checked = True
        Me.RdBtn_MdAsciiFc02Down.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RdBtn_MdAsciiFc02Down.Location = New System.Drawing.Point(12, 410)
        Me.RdBtn_MdAsciiFc02Down.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.RdBtn_MdAsciiFc02Down.Name = "RdBtn_MdAsciiFc02Down"
        Me.RdBtn_MdAsciiFc02Down.Size = New System.Drawing.Size(108, 20)
        Me.RdBtn_MdAsciiFc02Down.TabIndex = 148
        Me.RdBtn_MdAsciiFc02Down.TabStop = True
        Me.RdBtn_MdAsciiFc02Down.Text = "Latest Bottom"
        Me.RdBtn_MdAsciiFc02Down.UseVisualStyleBackColor = False
        '
        'RdBtn_MdAsciiFc02Up
        '
        Me.RdBtn_MdAsciiFc02Up.AutoSize = True
        Me.RdBtn_MdAsciiFc02Up.BackColor = System.Drawing.SystemColors.Control
        Me.RdBtn_MdAsciiFc02Up.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RdBtn_MdAsciiFc02Up.Location = New System.Drawing.Point(12, 100)
        Me.RdBtn_MdAsciiFc02Up.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.RdBtn_MdAsciiFc02Up.Name = "RdBtn_MdAsciiFc02Up"
        Me.RdBtn_MdAsciiFc02Up.Size = New System.Drawing.Size(86, 20)
        Me.RdBtn_MdAsciiFc02Up.TabIndex = 147
        Me.RdBtn_MdAsciiFc02Up.Text = "Latest Top"
        Me.RdBtn_MdAsciiFc02Up.UseVisualStyleBackColor = False
        '
        'Lbl_MdAsciiFc02SamplingSec
        '
        Me.Lbl_MdAsciiFc02SamplingSec.AutoSize = True
        Me.Lbl_MdAsciiFc02SamplingSec.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdAsciiFc02SamplingSec.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MdAsciiFc02SamplingSec.Location = New System.Drawing.Point(12, 325)
        Me.Lbl_MdAsciiFc02SamplingSec.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdAsciiFc02SamplingSec.Name = "Lbl_MdAsciiFc02SamplingSec"
        Me.Lbl_MdAsciiFc02SamplingSec.Size = New System.Drawing.Size(103, 16)
        Me.Lbl_MdAsciiFc02SamplingSec.TabIndex = 146
        Me.Lbl_MdAsciiFc02SamplingSec.Text = "Interval Seconds"
        Me.Lbl_MdAsciiFc02SamplingSec.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NmrUD_MdAsciiFc02SamplingSec
        '
        Me.NmrUD_MdAsciiFc02SamplingSec.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdAsciiFc02SamplingSec.Location = New System.Drawing.Point(12, 350)
        Me.NmrUD_MdAsciiFc02SamplingSec.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdAsciiFc02SamplingSec.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NmrUD_MdAsciiFc02SamplingSec.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_MdAsciiFc02SamplingSec.Name = "NmrUD_MdAsciiFc02SamplingSec"
        Me.NmrUD_MdAsciiFc02SamplingSec.Size = New System.Drawing.Size(58, 22)
        Me.NmrUD_MdAsciiFc02SamplingSec.TabIndex = 145
        Me.NmrUD_MdAsciiFc02SamplingSec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdAsciiFc02SamplingSec.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Txt_MdAsciiFc02SaveFileName
        '
        Txt_MdAsciiFc02SaveFileName.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_MdAsciiFc02SaveFileName.Location = New System.Drawing.Point(373, 440)
        Txt_MdAsciiFc02SaveFileName.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Txt_MdAsciiFc02SaveFileName.Name = "Txt_MdAsciiFc02SaveFileName"
        Txt_MdAsciiFc02SaveFileName.ReadOnly = True
        Txt_MdAsciiFc02SaveFileName.Size = New System.Drawing.Size(296, 22)
        Txt_MdAsciiFc02SaveFileName.TabIndex = 128
        Txt_MdAsciiFc02SaveFileName.Text = "Ascii_FC02_YYYYMMDD_hhmmss.CSV"
        '
        'Btn_MdAsciiFc02SaveCsv
        '
        Btn_MdAsciiFc02SaveCsv.AutoSize = True
        Btn_MdAsciiFc02SaveCsv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Btn_MdAsciiFc02SaveCsv.Location = New System.Drawing.Point(609, 410)
        Btn_MdAsciiFc02SaveCsv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Btn_MdAsciiFc02SaveCsv.Name = "Btn_MdAsciiFc02SaveCsv"
        Btn_MdAsciiFc02SaveCsv.Size = New System.Drawing.Size(92, 26)
        Btn_MdAsciiFc02SaveCsv.TabIndex = 127
        Btn_MdAsciiFc02SaveCsv.Text = "Save to CSV"
        Btn_MdAsciiFc02SaveCsv.UseVisualStyleBackColor = True
        '
        'NmrUD_MdAsciiFc02Qty
        '
        Me.NmrUD_MdAsciiFc02Qty.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdAsciiFc02Qty.Location = New System.Drawing.Point(350, 60)
        Me.NmrUD_MdAsciiFc02Qty.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdAsciiFc02Qty.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NmrUD_MdAsciiFc02Qty.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_MdAsciiFc02Qty.Name = "NmrUD_MdAsciiFc02Qty"
        Me.NmrUD_MdAsciiFc02Qty.Size = New System.Drawing.Size(70, 22)
        Me.NmrUD_MdAsciiFc02Qty.TabIndex = 100
        Me.NmrUD_MdAsciiFc02Qty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdAsciiFc02Qty.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NmrUD_MdAsciiFc02Address
        '
        Me.NmrUD_MdAsciiFc02Address.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdAsciiFc02Address.Location = New System.Drawing.Point(272, 60)
        Me.NmrUD_MdAsciiFc02Address.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdAsciiFc02Address.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NmrUD_MdAsciiFc02Address.Name = "NmrUD_MdAsciiFc02Address"
        Me.NmrUD_MdAsciiFc02Address.Size = New System.Drawing.Size(70, 22)
        Me.NmrUD_MdAsciiFc02Address.TabIndex = 99
        Me.NmrUD_MdAsciiFc02Address.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NmrUD_MdAsciiFc02Station
        '
        Me.NmrUD_MdAsciiFc02Station.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdAsciiFc02Station.Location = New System.Drawing.Point(117, 60)
        Me.NmrUD_MdAsciiFc02Station.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdAsciiFc02Station.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NmrUD_MdAsciiFc02Station.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_MdAsciiFc02Station.Name = "NmrUD_MdAsciiFc02Station"
        Me.NmrUD_MdAsciiFc02Station.Size = New System.Drawing.Size(70, 22)
        Me.NmrUD_MdAsciiFc02Station.TabIndex = 98
        Me.NmrUD_MdAsciiFc02Station.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdAsciiFc02Station.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Txt_MdAsciiFc02ResultMsg
        '
        Me.Txt_MdAsciiFc02ResultMsg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdAsciiFc02ResultMsg.Location = New System.Drawing.Point(415, 480)
        Me.Txt_MdAsciiFc02ResultMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdAsciiFc02ResultMsg.Multiline = True
        Me.Txt_MdAsciiFc02ResultMsg.Name = "Txt_MdAsciiFc02ResultMsg"
        Me.Txt_MdAsciiFc02ResultMsg.ReadOnly = True
        Me.Txt_MdAsciiFc02ResultMsg.Size = New System.Drawing.Size(254, 61)
        Me.Txt_MdAsciiFc02ResultMsg.TabIndex = 95
        Me.Txt_MdAsciiFc02ResultMsg.Visible = False
        '
        'Txt_MdAsciiFc02ReceiveMsg
        '
        Me.Txt_MdAsciiFc02ReceiveMsg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdAsciiFc02ReceiveMsg.Location = New System.Drawing.Point(93, 513)
        Me.Txt_MdAsciiFc02ReceiveMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdAsciiFc02ReceiveMsg.Name = "Txt_MdAsciiFc02ReceiveMsg"
        Me.Txt_MdAsciiFc02ReceiveMsg.ReadOnly = True
        Me.Txt_MdAsciiFc02ReceiveMsg.Size = New System.Drawing.Size(311, 22)
        Me.Txt_MdAsciiFc02ReceiveMsg.TabIndex = 94
        Me.Txt_MdAsciiFc02ReceiveMsg.Visible = False
        '
        'Txt_MdAsciiFc02SendMsg
        '
        Me.Txt_MdAsciiFc02SendMsg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdAsciiFc02SendMsg.Location = New System.Drawing.Point(93, 480)
        Me.Txt_MdAsciiFc02SendMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdAsciiFc02SendMsg.Name = "Txt_MdAsciiFc02SendMsg"
        Me.Txt_MdAsciiFc02SendMsg.ReadOnly = True
        Me.Txt_MdAsciiFc02SendMsg.Size = New System.Drawing.Size(311, 22)
        Me.Txt_MdAsciiFc02SendMsg.TabIndex = 93
        Me.Txt_MdAsciiFc02SendMsg.Visible = False
        '
        'CkBox_MdAsciiFc02Active
        '
        Me.CkBox_MdAsciiFc02Active.AutoSize = True
        Me.CkBox_MdAsciiFc02Active.BackColor = System.Drawing.Color.Silver
        Me.CkBox_MdAsciiFc02Active.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkBox_MdAsciiFc02Active.Location = New System.Drawing.Point(12, 150)
        Me.CkBox_MdAsciiFc02Active.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CkBox_MdAsciiFc02Active.Name = "CkBox_MdAsciiFc02Active"
        Me.CkBox_MdAsciiFc02Active.Size = New System.Drawing.Size(92, 20)
        Me.CkBox_MdAsciiFc02Active.TabIndex = 92
        Me.CkBox_MdAsciiFc02Active.Text = "Continuous"
        Me.CkBox_MdAsciiFc02Active.UseVisualStyleBackColor = False
        '
        'Btn_MdAsciiFc02Read
        '
        Me.Btn_MdAsciiFc02Read.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_MdAsciiFc02Read.Location = New System.Drawing.Point(428, 60)
        Me.Btn_MdAsciiFc02Read.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_MdAsciiFc02Read.Name = "Btn_MdAsciiFc02Read"
        Me.Btn_MdAsciiFc02Read.Size = New System.Drawing.Size(70, 26)
        Me.Btn_MdAsciiFc02Read.TabIndex = 91
        Me.Btn_MdAsciiFc02Read.Text = "Read"
        Me.Btn_MdAsciiFc02Read.UseVisualStyleBackColor = True
        '
        'Lbl_MdAsciiFc02RecordTimesCurrently
        '
        Me.Lbl_MdAsciiFc02RecordTimesCurrently.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdAsciiFc02RecordTimesCurrently.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MdAsciiFc02RecordTimesCurrently.Location = New System.Drawing.Point(689, 501)
        Me.Lbl_MdAsciiFc02RecordTimesCurrently.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdAsciiFc02RecordTimesCurrently.Name = "Lbl_MdAsciiFc02RecordTimesCurrently"
        Me.Lbl_MdAsciiFc02RecordTimesCurrently.Size = New System.Drawing.Size(112, 26)
        Me.Lbl_MdAsciiFc02RecordTimesCurrently.TabIndex = 90
        Me.Lbl_MdAsciiFc02RecordTimesCurrently.Text = "Current times"
        Me.Lbl_MdAsciiFc02RecordTimesCurrently.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_MdAsciiFc02RecordTimesCurrently.Visible = False
        '
        'Lbl_MdAsciiFc02RecordTimes
        '
        Me.Lbl_MdAsciiFc02RecordTimes.AutoSize = True
        Me.Lbl_MdAsciiFc02RecordTimes.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdAsciiFc02RecordTimes.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MdAsciiFc02RecordTimes.Location = New System.Drawing.Point(12, 250)
        Me.Lbl_MdAsciiFc02RecordTimes.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdAsciiFc02RecordTimes.Name = "Lbl_MdAsciiFc02RecordTimes"
        Me.Lbl_MdAsciiFc02RecordTimes.Size = New System.Drawing.Size(69, 16)
        Me.Lbl_MdAsciiFc02RecordTimes.TabIndex = 88
        Me.Lbl_MdAsciiFc02RecordTimes.Text = "Frequency"
        Me.Lbl_MdAsciiFc02RecordTimes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdAsciiFc02Qty
        '
        Me.Lbl_MdAsciiFc02Qty.AutoSize = True
        Me.Lbl_MdAsciiFc02Qty.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdAsciiFc02Qty.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MdAsciiFc02Qty.Location = New System.Drawing.Point(350, 30)
        Me.Lbl_MdAsciiFc02Qty.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdAsciiFc02Qty.Name = "Lbl_MdAsciiFc02Qty"
        Me.Lbl_MdAsciiFc02Qty.Size = New System.Drawing.Size(29, 16)
        Me.Lbl_MdAsciiFc02Qty.TabIndex = 83
        Me.Lbl_MdAsciiFc02Qty.Text = "Qty"
        Me.Lbl_MdAsciiFc02Qty.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdAsciiFc02Address
        '
        Me.Lbl_MdAsciiFc02Address.AutoSize = True
        Me.Lbl_MdAsciiFc02Address.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdAsciiFc02Address.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MdAsciiFc02Address.Location = New System.Drawing.Point(272, 30)
        Me.Lbl_MdAsciiFc02Address.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdAsciiFc02Address.Name = "Lbl_MdAsciiFc02Address"
        Me.Lbl_MdAsciiFc02Address.Size = New System.Drawing.Size(56, 16)
        Me.Lbl_MdAsciiFc02Address.TabIndex = 82
        Me.Lbl_MdAsciiFc02Address.Text = "Address"
        Me.Lbl_MdAsciiFc02Address.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdAsciiFc02Function
        '
        Me.Lbl_MdAsciiFc02Function.AutoSize = True
        Me.Lbl_MdAsciiFc02Function.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdAsciiFc02Function.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MdAsciiFc02Function.Location = New System.Drawing.Point(194, 30)
        Me.Lbl_MdAsciiFc02Function.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdAsciiFc02Function.Name = "Lbl_MdAsciiFc02Function"
        Me.Lbl_MdAsciiFc02Function.Size = New System.Drawing.Size(38, 16)
        Me.Lbl_MdAsciiFc02Function.TabIndex = 81
        Me.Lbl_MdAsciiFc02Function.Text = "Code"
        Me.Lbl_MdAsciiFc02Function.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdAsciiFc02Station
        '
        Me.Lbl_MdAsciiFc02Station.AutoSize = True
        Me.Lbl_MdAsciiFc02Station.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdAsciiFc02Station.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MdAsciiFc02Station.Location = New System.Drawing.Point(117, 30)
        Me.Lbl_MdAsciiFc02Station.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdAsciiFc02Station.Name = "Lbl_MdAsciiFc02Station"
        Me.Lbl_MdAsciiFc02Station.Size = New System.Drawing.Size(49, 16)
        Me.Lbl_MdAsciiFc02Station.TabIndex = 80
        Me.Lbl_MdAsciiFc02Station.Text = "Station"
        Me.Lbl_MdAsciiFc02Station.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Txt_MdAsciiFc02Function
        '
        Txt_MdAsciiFc02Function.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_MdAsciiFc02Function.Location = New System.Drawing.Point(194, 60)
        Txt_MdAsciiFc02Function.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Txt_MdAsciiFc02Function.Name = "Txt_MdAsciiFc02Function"
        Txt_MdAsciiFc02Function.ReadOnly = True
        Txt_MdAsciiFc02Function.Size = New System.Drawing.Size(71, 22)
        Txt_MdAsciiFc02Function.TabIndex = 75
        Txt_MdAsciiFc02Function.Text = "02"
        Txt_MdAsciiFc02Function.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Btn_MdAsciiFc02ClearDgv
        '
        Btn_MdAsciiFc02ClearDgv.AutoSize = True
        Btn_MdAsciiFc02ClearDgv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Btn_MdAsciiFc02ClearDgv.Location = New System.Drawing.Point(704, 408)
        Btn_MdAsciiFc02ClearDgv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Btn_MdAsciiFc02ClearDgv.Name = "Btn_MdAsciiFc02ClearDgv"
        Btn_MdAsciiFc02ClearDgv.Size = New System.Drawing.Size(93, 26)
        Btn_MdAsciiFc02ClearDgv.TabIndex = 71
        Btn_MdAsciiFc02ClearDgv.Text = "Clear Record"
        Btn_MdAsciiFc02ClearDgv.UseVisualStyleBackColor = True
        '
        'Dgv_MdAsciiFc02
        '
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Dgv_MdAsciiFc02.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle15
        Dgv_MdAsciiFc02.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Dgv_MdAsciiFc02.DefaultCellStyle = DataGridViewCellStyle16
        Dgv_MdAsciiFc02.Location = New System.Drawing.Point(93, 100)
        Dgv_MdAsciiFc02.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Dgv_MdAsciiFc02.Name = "Dgv_MdAsciiFc02"
        Dgv_MdAsciiFc02.RowTemplate.Height = 24
        Dgv_MdAsciiFc02.Size = New System.Drawing.Size(700, 300)
        Dgv_MdAsciiFc02.TabIndex = 70
        '
        'CkBox_MdAsciiFc02Log
        '
        CkBox_MdAsciiFc02Log.AutoSize = True
        CkBox_MdAsciiFc02Log.BackColor = System.Drawing.Color.Silver
        CkBox_MdAsciiFc02Log.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CkBox_MdAsciiFc02Log.Location = New System.Drawing.Point(12, 175)
        CkBox_MdAsciiFc02Log.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        CkBox_MdAsciiFc02Log.Name = "CkBox_MdAsciiFc02Log"
        CkBox_MdAsciiFc02Log.Size = New System.Drawing.Size(68, 20)
        CkBox_MdAsciiFc02Log.TabIndex = 8
        CkBox_MdAsciiFc02Log.Text = "Record"
        CkBox_MdAsciiFc02Log.UseVisualStyleBackColor = False
        '
        'TabPageAsciiFC03
        '
        TabPageAsciiFC03.BackColor = System.Drawing.SystemColors.Control
        TabPageAsciiFC03.Controls.Add(Me.GpBox_MdAsciiFc03)
        TabPageAsciiFC03.Location = New System.Drawing.Point(4, 25)
        TabPageAsciiFC03.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        TabPageAsciiFC03.Name = "TabPageAsciiFC03"
        TabPageAsciiFC03.Size = New System.Drawing.Size(844, 563)
        TabPageAsciiFC03.TabIndex = 6
        TabPageAsciiFC03.Text = "03 Read Holding Register       "
        '
        'GpBox_MdAsciiFc03
        '
        GpBox_MdAsciiFc03.BackColor = System.Drawing.SystemColors.Control
        GpBox_MdAsciiFc03.Controls.Add(Me.Txt_MdAsciiFc03ReceiveMsg9)
        GpBox_MdAsciiFc03.Controls.Add(Me.Txt_MdAsciiFc03ReceiveMsg8)
        GpBox_MdAsciiFc03.Controls.Add(Me.Txt_MdAsciiFc03ReceiveMsg7)
        GpBox_MdAsciiFc03.Controls.Add(Me.Txt_MdAsciiFc03ReceiveMsg6)
        GpBox_MdAsciiFc03.Controls.Add(Me.Txt_MdAsciiFc03ReceiveMsg5)
        GpBox_MdAsciiFc03.Controls.Add(Me.Txt_MdAsciiFc03ReceiveMsg4)
        GpBox_MdAsciiFc03.Controls.Add(Me.Txt_MdAsciiFc03ReceiveMsg3)
        GpBox_MdAsciiFc03.Controls.Add(Me.Txt_MdAsciiFc03ReceiveMsg2)
        GpBox_MdAsciiFc03.Controls.Add(Me.CkBox_MdAsciiFc03AutoSaveCsv)
        GpBox_MdAsciiFc03.Controls.Add(Me.NmrUD_MdAsciiFc03RecordTimes)
        GpBox_MdAsciiFc03.Controls.Add(Me.Lbl_MdAsciiFc03SamplingSec)
        GpBox_MdAsciiFc03.Controls.Add(Me.NmrUD_MdAsciiFc03SamplingSec)
        GpBox_MdAsciiFc03.Controls.Add(Me.Lbl_MdAsciiFc03RecordTimes)
        GpBox_MdAsciiFc03.Controls.Add(Me.RdBtn_MdAsciiFc03Down)
        GpBox_MdAsciiFc03.Controls.Add(Me.RdBtn_MdAsciiFc03Up)
        GpBox_MdAsciiFc03.Controls.Add(Me.Txt_MdAsciiFc03SaveFileName)
        GpBox_MdAsciiFc03.Controls.Add(Me.Btn_MdAsciiFc03SaveCsv)
        GpBox_MdAsciiFc03.Controls.Add(Me.NmrUD_MdAsciiFC03Qty)
        GpBox_MdAsciiFc03.Controls.Add(Me.NmrUD_MdAsciiFC03Address)
        GpBox_MdAsciiFc03.Controls.Add(Me.NmrUD_MdAsciiFC03Station)
        GpBox_MdAsciiFc03.Controls.Add(Me.Txt_MdAsciiFc03ResultMsg)
        GpBox_MdAsciiFc03.Controls.Add(Me.Txt_MdAsciiFc03ReceiveMsg)
        GpBox_MdAsciiFc03.Controls.Add(Me.Txt_MdAsciiFc03SendMsg)
        GpBox_MdAsciiFc03.Controls.Add(Me.CkBox_MdAsciiFc03Active)
        GpBox_MdAsciiFc03.Controls.Add(Me.Btn_MdAsciiFc03Read)
        GpBox_MdAsciiFc03.Controls.Add(Me.Lbl_MdAsciiFc03RecordTimesCurrently)
        GpBox_MdAsciiFc03.Controls.Add(Me.Lbl_MdAsciiFc03Qty)
        GpBox_MdAsciiFc03.Controls.Add(Me.Lbl_MdAsciiFc03Address)
        GpBox_MdAsciiFc03.Controls.Add(Me.Lbl_MdAsciiFc03Function)
        GpBox_MdAsciiFc03.Controls.Add(Me.Lbl_MdAsciiFc03Station)
        GpBox_MdAsciiFc03.Controls.Add(Me.Txt_MdAsciiFC03Function)
        GpBox_MdAsciiFc03.Controls.Add(Me.Btn_MdAsciiFc03ClearDgv)
        GpBox_MdAsciiFc03.Controls.Add(Me.Dgv_MdAsciiFc03)
        GpBox_MdAsciiFc03.Controls.Add(Me.CkBox_MdAsciiFc03Log)
        GpBox_MdAsciiFc03.Location = New System.Drawing.Point(5, 5)
        GpBox_MdAsciiFc03.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        GpBox_MdAsciiFc03.Name = "GpBox_MdAsciiFc03"
        GpBox_MdAsciiFc03.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        GpBox_MdAsciiFc03.Size = New System.Drawing.Size(875, 550)
        GpBox_MdAsciiFc03.TabIndex = 73
        GpBox_MdAsciiFc03.TabStop = False
        '
        'Txt_MdAsciiFc03ReceiveMsg9
        '
        Me.Txt_MdAsciiFc03ReceiveMsg9.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdAsciiFc03ReceiveMsg9.Location = New System.Drawing.Point(653, 256)
        Me.Txt_MdAsciiFc03ReceiveMsg9.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdAsciiFc03ReceiveMsg9.Name = "Txt_MdAsciiFc03ReceiveMsg9"
        Me.Txt_MdAsciiFc03ReceiveMsg9.ReadOnly = True
        Me.Txt_MdAsciiFc03ReceiveMsg9.Size = New System.Drawing.Size(144, 29)
        Me.Txt_MdAsciiFc03ReceiveMsg9.TabIndex = 157
        Me.Txt_MdAsciiFc03ReceiveMsg9.Visible = False
        '
        'Txt_MdAsciiFc03ReceiveMsg8
        '
        Me.Txt_MdAsciiFc03ReceiveMsg8.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdAsciiFc03ReceiveMsg8.Location = New System.Drawing.Point(653, 222)
        Me.Txt_MdAsciiFc03ReceiveMsg8.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdAsciiFc03ReceiveMsg8.Name = "Txt_MdAsciiFc03ReceiveMsg8"
        Me.Txt_MdAsciiFc03ReceiveMsg8.ReadOnly = True
        Me.Txt_MdAsciiFc03ReceiveMsg8.Size = New System.Drawing.Size(144, 29)
        Me.Txt_MdAsciiFc03ReceiveMsg8.TabIndex = 156
        Me.Txt_MdAsciiFc03ReceiveMsg8.Visible = False
        '
        'Txt_MdAsciiFc03ReceiveMsg7
        '
        Me.Txt_MdAsciiFc03ReceiveMsg7.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdAsciiFc03ReceiveMsg7.Location = New System.Drawing.Point(655, 188)
        Me.Txt_MdAsciiFc03ReceiveMsg7.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdAsciiFc03ReceiveMsg7.Name = "Txt_MdAsciiFc03ReceiveMsg7"
        Me.Txt_MdAsciiFc03ReceiveMsg7.ReadOnly = True
        Me.Txt_MdAsciiFc03ReceiveMsg7.Size = New System.Drawing.Size(144, 29)
        Me.Txt_MdAsciiFc03ReceiveMsg7.TabIndex = 155
        Me.Txt_MdAsciiFc03ReceiveMsg7.Visible = False
        '
        'Txt_MdAsciiFc03ReceiveMsg6
        '
        Me.Txt_MdAsciiFc03ReceiveMsg6.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdAsciiFc03ReceiveMsg6.Location = New System.Drawing.Point(653, 153)
        Me.Txt_MdAsciiFc03ReceiveMsg6.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdAsciiFc03ReceiveMsg6.Name = "Txt_MdAsciiFc03ReceiveMsg6"
        Me.Txt_MdAsciiFc03ReceiveMsg6.ReadOnly = True
        Me.Txt_MdAsciiFc03ReceiveMsg6.Size = New System.Drawing.Size(144, 29)
        Me.Txt_MdAsciiFc03ReceiveMsg6.TabIndex = 154
        Me.Txt_MdAsciiFc03ReceiveMsg6.Visible = False
        '
        'Txt_MdAsciiFc03ReceiveMsg5
        '
        Me.Txt_MdAsciiFc03ReceiveMsg5.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdAsciiFc03ReceiveMsg5.Location = New System.Drawing.Point(653, 116)
        Me.Txt_MdAsciiFc03ReceiveMsg5.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdAsciiFc03ReceiveMsg5.Name = "Txt_MdAsciiFc03ReceiveMsg5"
        Me.Txt_MdAsciiFc03ReceiveMsg5.ReadOnly = True
        Me.Txt_MdAsciiFc03ReceiveMsg5.Size = New System.Drawing.Size(144, 29)
        Me.Txt_MdAsciiFc03ReceiveMsg5.TabIndex = 153
        Me.Txt_MdAsciiFc03ReceiveMsg5.Visible = False
        '
        'Txt_MdAsciiFc03ReceiveMsg4
        '
        Me.Txt_MdAsciiFc03ReceiveMsg4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdAsciiFc03ReceiveMsg4.Location = New System.Drawing.Point(653, 81)
        Me.Txt_MdAsciiFc03ReceiveMsg4.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdAsciiFc03ReceiveMsg4.Name = "Txt_MdAsciiFc03ReceiveMsg4"
        Me.Txt_MdAsciiFc03ReceiveMsg4.ReadOnly = True
        Me.Txt_MdAsciiFc03ReceiveMsg4.Size = New System.Drawing.Size(144, 22)
        Me.Txt_MdAsciiFc03ReceiveMsg4.TabIndex = 152
        Me.Txt_MdAsciiFc03ReceiveMsg4.Visible = False
        '
        'Txt_MdAsciiFc03ReceiveMsg3
        '
        Me.Txt_MdAsciiFc03ReceiveMsg3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdAsciiFc03ReceiveMsg3.Location = New System.Drawing.Point(653, 46)
        Me.Txt_MdAsciiFc03ReceiveMsg3.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdAsciiFc03ReceiveMsg3.Name = "Txt_MdAsciiFc03ReceiveMsg3"
        Me.Txt_MdAsciiFc03ReceiveMsg3.ReadOnly = True
        Me.Txt_MdAsciiFc03ReceiveMsg3.Size = New System.Drawing.Size(144, 22)
        Me.Txt_MdAsciiFc03ReceiveMsg3.TabIndex = 151
        Me.Txt_MdAsciiFc03ReceiveMsg3.Visible = False
        '
        'Txt_MdAsciiFc03ReceiveMsg2
        '
        Me.Txt_MdAsciiFc03ReceiveMsg2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdAsciiFc03ReceiveMsg2.Location = New System.Drawing.Point(653, 15)
        Me.Txt_MdAsciiFc03ReceiveMsg2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdAsciiFc03ReceiveMsg2.Name = "Txt_MdAsciiFc03ReceiveMsg2"
        Me.Txt_MdAsciiFc03ReceiveMsg2.ReadOnly = True
        Me.Txt_MdAsciiFc03ReceiveMsg2.Size = New System.Drawing.Size(144, 22)
        Me.Txt_MdAsciiFc03ReceiveMsg2.TabIndex = 150
        Me.Txt_MdAsciiFc03ReceiveMsg2.Visible = False
        '
        'CkBox_MdAsciiFc03AutoSaveCsv
        '
        Me.CkBox_MdAsciiFc03AutoSaveCsv.AutoSize = True
        Me.CkBox_MdAsciiFc03AutoSaveCsv.BackColor = System.Drawing.Color.Silver
        Me.CkBox_MdAsciiFc03AutoSaveCsv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkBox_MdAsciiFc03AutoSaveCsv.Location = New System.Drawing.Point(296, 440)
        Me.CkBox_MdAsciiFc03AutoSaveCsv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CkBox_MdAsciiFc03AutoSaveCsv.Name = "CkBox_MdAsciiFc03AutoSaveCsv"
        Me.CkBox_MdAsciiFc03AutoSaveCsv.Size = New System.Drawing.Size(104, 20)
        Me.CkBox_MdAsciiFc03AutoSaveCsv.TabIndex = 149
        Me.CkBox_MdAsciiFc03AutoSaveCsv.Text = "Auto save file"
        Me.CkBox_MdAsciiFc03AutoSaveCsv.UseVisualStyleBackColor = False
        '
        'NmrUD_MdAsciiFc03RecordTimes
        '
        Me.NmrUD_MdAsciiFc03RecordTimes.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdAsciiFc03RecordTimes.Location = New System.Drawing.Point(487, 55)
        Me.NmrUD_MdAsciiFc03RecordTimes.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdAsciiFc03RecordTimes.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.NmrUD_MdAsciiFc03RecordTimes.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_MdAsciiFc03RecordTimes.Name = "NmrUD_MdAsciiFc03RecordTimes"
        Me.NmrUD_MdAsciiFc03RecordTimes.Size = New System.Drawing.Size(58, 22)
        Me.NmrUD_MdAsciiFc03RecordTimes.TabIndex = 148
        Me.NmrUD_MdAsciiFc03RecordTimes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdAsciiFc03RecordTimes.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'Lbl_MdAsciiFc03SamplingSec
        '
        Me.Lbl_MdAsciiFc03SamplingSec.AutoSize = True
        Me.Lbl_MdAsciiFc03SamplingSec.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdAsciiFc03SamplingSec.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MdAsciiFc03SamplingSec.Location = New System.Drawing.Point(558, 30)
        Me.Lbl_MdAsciiFc03SamplingSec.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdAsciiFc03SamplingSec.Name = "Lbl_MdAsciiFc03SamplingSec"
        Me.Lbl_MdAsciiFc03SamplingSec.Size = New System.Drawing.Size(103, 16)
        Me.Lbl_MdAsciiFc03SamplingSec.TabIndex = 147
        Me.Lbl_MdAsciiFc03SamplingSec.Text = "Interval Seconds"
        Me.Lbl_MdAsciiFc03SamplingSec.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NmrUD_MdAsciiFc03SamplingSec
        '
        Me.NmrUD_MdAsciiFc03SamplingSec.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdAsciiFc03SamplingSec.Location = New System.Drawing.Point(558, 55)
        Me.NmrUD_MdAsciiFc03SamplingSec.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdAsciiFc03SamplingSec.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NmrUD_MdAsciiFc03SamplingSec.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_MdAsciiFc03SamplingSec.Name = "NmrUD_MdAsciiFc03SamplingSec"
        Me.NmrUD_MdAsciiFc03SamplingSec.Size = New System.Drawing.Size(58, 22)
        Me.NmrUD_MdAsciiFc03SamplingSec.TabIndex = 146
        Me.NmrUD_MdAsciiFc03SamplingSec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdAsciiFc03SamplingSec.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Lbl_MdAsciiFc03RecordTimes
        '
        Me.Lbl_MdAsciiFc03RecordTimes.AutoSize = True
        Me.Lbl_MdAsciiFc03RecordTimes.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdAsciiFc03RecordTimes.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MdAsciiFc03RecordTimes.Location = New System.Drawing.Point(487, 30)
        Me.Lbl_MdAsciiFc03RecordTimes.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdAsciiFc03RecordTimes.Name = "Lbl_MdAsciiFc03RecordTimes"
        Me.Lbl_MdAsciiFc03RecordTimes.Size = New System.Drawing.Size(69, 16)
        Me.Lbl_MdAsciiFc03RecordTimes.TabIndex = 145
        Me.Lbl_MdAsciiFc03RecordTimes.Text = "Frequency"
        Me.Lbl_MdAsciiFc03RecordTimes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RdBtn_MdAsciiFc03Down
        '
        Me.RdBtn_MdAsciiFc03Down.AutoSize = True
        Me.RdBtn_MdAsciiFc03Down.BackColor = System.Drawing.SystemColors.Control
        Me.RdBtn_MdAsciiFc03Down.Checked = True
        Me.RdBtn_MdAsciiFc03Down.Location = New System.Drawing.Point(791, 406)
        Me.RdBtn_MdAsciiFc03Down.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.RdBtn_MdAsciiFc03Down.Name = "RdBtn_MdAsciiFc03Down"
        Me.RdBtn_MdAsciiFc03Down.Size = New System.Drawing.Size(108, 20)
        Me.RdBtn_MdAsciiFc03Down.TabIndex = 138
        Me.RdBtn_MdAsciiFc03Down.TabStop = True
        Me.RdBtn_MdAsciiFc03Down.Text = "Latest Bottom"
        Me.RdBtn_MdAsciiFc03Down.UseVisualStyleBackColor = False
        '
        'RdBtn_MdAsciiFc03Up
        '
        Me.RdBtn_MdAsciiFc03Up.AutoSize = True
        Me.RdBtn_MdAsciiFc03Up.BackColor = System.Drawing.SystemColors.Control
        Me.RdBtn_MdAsciiFc03Up.Location = New System.Drawing.Point(797, 116)
        Me.RdBtn_MdAsciiFc03Up.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.RdBtn_MdAsciiFc03Up.Name = "RdBtn_MdAsciiFc03Up"
        Me.RdBtn_MdAsciiFc03Up.Size = New System.Drawing.Size(86, 20)
        Me.RdBtn_MdAsciiFc03Up.TabIndex = 137
        Me.RdBtn_MdAsciiFc03Up.Text = "Latest Top"
        Me.RdBtn_MdAsciiFc03Up.UseVisualStyleBackColor = False
        '
        'Txt_MdAsciiFc03SaveFileName
        '
        Txt_MdAsciiFc03SaveFileName.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_MdAsciiFc03SaveFileName.Location = New System.Drawing.Point(373, 440)
        Txt_MdAsciiFc03SaveFileName.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Txt_MdAsciiFc03SaveFileName.Name = "Txt_MdAsciiFc03SaveFileName"
        Txt_MdAsciiFc03SaveFileName.ReadOnly = True
        Txt_MdAsciiFc03SaveFileName.Size = New System.Drawing.Size(296, 22)
        Txt_MdAsciiFc03SaveFileName.TabIndex = 128
        Txt_MdAsciiFc03SaveFileName.Text = "Ascii_FC03_YYYYMMDD_hhmmss.CSV"
        '
        'Btn_MdAsciiFc03SaveCsv
        '
        Btn_MdAsciiFc03SaveCsv.AutoSize = True
        Btn_MdAsciiFc03SaveCsv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Btn_MdAsciiFc03SaveCsv.Location = New System.Drawing.Point(524, 408)
        Btn_MdAsciiFc03SaveCsv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Btn_MdAsciiFc03SaveCsv.Name = "Btn_MdAsciiFc03SaveCsv"
        Btn_MdAsciiFc03SaveCsv.Size = New System.Drawing.Size(92, 26)
        Btn_MdAsciiFc03SaveCsv.TabIndex = 127
        Btn_MdAsciiFc03SaveCsv.Text = "Save to CSV"
        Btn_MdAsciiFc03SaveCsv.UseVisualStyleBackColor = True
        '
        'NmrUD_MdAsciiFC03Qty
        '
        Me.NmrUD_MdAsciiFC03Qty.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdAsciiFC03Qty.Location = New System.Drawing.Point(250, 53)
        Me.NmrUD_MdAsciiFC03Qty.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdAsciiFC03Qty.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NmrUD_MdAsciiFC03Qty.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_MdAsciiFC03Qty.Name = "NmrUD_MdAsciiFC03Qty"
        Me.NmrUD_MdAsciiFC03Qty.Size = New System.Drawing.Size(70, 22)
        Me.NmrUD_MdAsciiFC03Qty.TabIndex = 100
        Me.NmrUD_MdAsciiFC03Qty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdAsciiFC03Qty.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NmrUD_MdAsciiFC03Address
        '
        Me.NmrUD_MdAsciiFC03Address.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdAsciiFC03Address.Location = New System.Drawing.Point(172, 53)
        Me.NmrUD_MdAsciiFC03Address.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdAsciiFC03Address.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NmrUD_MdAsciiFC03Address.Name = "NmrUD_MdAsciiFC03Address"
        Me.NmrUD_MdAsciiFC03Address.Size = New System.Drawing.Size(70, 22)
        Me.NmrUD_MdAsciiFC03Address.TabIndex = 99
        Me.NmrUD_MdAsciiFC03Address.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NmrUD_MdAsciiFC03Station
        '
        Me.NmrUD_MdAsciiFC03Station.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdAsciiFC03Station.Location = New System.Drawing.Point(16, 53)
        Me.NmrUD_MdAsciiFC03Station.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdAsciiFC03Station.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NmrUD_MdAsciiFC03Station.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_MdAsciiFC03Station.Name = "NmrUD_MdAsciiFC03Station"
        Me.NmrUD_MdAsciiFC03Station.Size = New System.Drawing.Size(70, 22)
        Me.NmrUD_MdAsciiFC03Station.TabIndex = 98
        Me.NmrUD_MdAsciiFC03Station.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdAsciiFC03Station.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Txt_MdAsciiFc03ResultMsg
        '
        Me.Txt_MdAsciiFc03ResultMsg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdAsciiFc03ResultMsg.Location = New System.Drawing.Point(408, 473)
        Me.Txt_MdAsciiFc03ResultMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdAsciiFc03ResultMsg.Multiline = True
        Me.Txt_MdAsciiFc03ResultMsg.Name = "Txt_MdAsciiFc03ResultMsg"
        Me.Txt_MdAsciiFc03ResultMsg.ReadOnly = True
        Me.Txt_MdAsciiFc03ResultMsg.Size = New System.Drawing.Size(280, 64)
        Me.Txt_MdAsciiFc03ResultMsg.TabIndex = 95
        Me.Txt_MdAsciiFc03ResultMsg.Visible = False
        '
        'Txt_MdAsciiFc03ReceiveMsg
        '
        Me.Txt_MdAsciiFc03ReceiveMsg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdAsciiFc03ReceiveMsg.Location = New System.Drawing.Point(93, 508)
        Me.Txt_MdAsciiFc03ReceiveMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdAsciiFc03ReceiveMsg.Name = "Txt_MdAsciiFc03ReceiveMsg"
        Me.Txt_MdAsciiFc03ReceiveMsg.ReadOnly = True
        Me.Txt_MdAsciiFc03ReceiveMsg.Size = New System.Drawing.Size(311, 22)
        Me.Txt_MdAsciiFc03ReceiveMsg.TabIndex = 94
        Me.Txt_MdAsciiFc03ReceiveMsg.Visible = False
        '
        'Txt_MdAsciiFc03SendMsg
        '
        Me.Txt_MdAsciiFc03SendMsg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdAsciiFc03SendMsg.Location = New System.Drawing.Point(93, 473)
        Me.Txt_MdAsciiFc03SendMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdAsciiFc03SendMsg.Name = "Txt_MdAsciiFc03SendMsg"
        Me.Txt_MdAsciiFc03SendMsg.ReadOnly = True
        Me.Txt_MdAsciiFc03SendMsg.Size = New System.Drawing.Size(311, 22)
        Me.Txt_MdAsciiFc03SendMsg.TabIndex = 93
        Me.Txt_MdAsciiFc03SendMsg.Visible = False
        '
        'CkBox_MdAsciiFc03Active
        '
        Me.CkBox_MdAsciiFc03Active.AutoSize = True
        Me.CkBox_MdAsciiFc03Active.BackColor = System.Drawing.Color.Silver
        Me.CkBox_MdAsciiFc03Active.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkBox_MdAsciiFc03Active.Location = New System.Drawing.Point(408, 26)
        Me.CkBox_MdAsciiFc03Active.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CkBox_MdAsciiFc03Active.Name = "CkBox_MdAsciiFc03Active"
        Me.CkBox_MdAsciiFc03Active.Size = New System.Drawing.Size(92, 20)
        Me.CkBox_MdAsciiFc03Active.TabIndex = 92
        Me.CkBox_MdAsciiFc03Active.Text = "Continuous"
    End Sub

End Class
