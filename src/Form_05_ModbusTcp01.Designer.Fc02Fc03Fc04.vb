Partial Class Form_05_ModbusTcp01
    Inherits System.Windows.Forms.Form

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請勿使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()

        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.CkBox_MdTcpFc02AutoSaveCsv.Name = "CkBox_MdTcpFc02AutoSaveCsv"
        Me.CkBox_MdTcpFc02AutoSaveCsv.Size = New System.Drawing.Size(104, 20)
        Me.CkBox_MdTcpFc02AutoSaveCsv.TabIndex = 133
        Me.CkBox_MdTcpFc02AutoSaveCsv.Text = "Auto save file"
        Me.CkBox_MdTcpFc02AutoSaveCsv.UseVisualStyleBackColor = False
        '
        'Lbl_MdTcpFc02SamplingSec
        '
        Me.Lbl_MdTcpFc02SamplingSec.AutoSize = True
        Me.Lbl_MdTcpFc02SamplingSec.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdTcpFc02SamplingSec.Location = New System.Drawing.Point(568, 20)
        Me.Lbl_MdTcpFc02SamplingSec.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdTcpFc02SamplingSec.Name = "Lbl_MdTcpFc02SamplingSec"
        Me.Lbl_MdTcpFc02SamplingSec.Size = New System.Drawing.Size(103, 16)
        Me.Lbl_MdTcpFc02SamplingSec.TabIndex = 132
        Me.Lbl_MdTcpFc02SamplingSec.Text = "Interval Seconds"
        Me.Lbl_MdTcpFc02SamplingSec.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NmrUD_MdTcpFc02SamplingSec
        '
        Me.NmrUD_MdTcpFc02SamplingSec.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdTcpFc02SamplingSec.Location = New System.Drawing.Point(568, 40)
        Me.NmrUD_MdTcpFc02SamplingSec.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdTcpFc02SamplingSec.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NmrUD_MdTcpFc02SamplingSec.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NmrUD_MdTcpFc02SamplingSec.Name = "NmrUD_MdTcpFc02SamplingSec"
        Me.NmrUD_MdTcpFc02SamplingSec.Size = New System.Drawing.Size(50, 22)
        Me.NmrUD_MdTcpFc02SamplingSec.TabIndex = 131
        Me.NmrUD_MdTcpFc02SamplingSec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdTcpFc02SamplingSec.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'RdBtn_MdTcpFc02Down
        '
        Me.RdBtn_MdTcpFc02Down.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RdBtn_MdTcpFc02Down.AutoSize = True
        Me.RdBtn_MdTcpFc02Down.BackColor = System.Drawing.SystemColors.Control
        Me.RdBtn_MdTcpFc02Down.Checked = True
        Me.RdBtn_MdTcpFc02Down.Location = New System.Drawing.Point(603, 334)
        Me.RdBtn_MdTcpFc02Down.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.RdBtn_MdTcpFc02Down.Name = "RdBtn_MdTcpFc02Down"
        Me.RdBtn_MdTcpFc02Down.Size = New System.Drawing.Size(108, 20)
        Me.RdBtn_MdTcpFc02Down.TabIndex = 130
        Me.RdBtn_MdTcpFc02Down.TabStop = True
        Me.RdBtn_MdTcpFc02Down.Text = "Latest Bottom"
        Me.RdBtn_MdTcpFc02Down.UseVisualStyleBackColor = False
        '
        'RdBtn_MdTcpFc02Up
        '
        Me.RdBtn_MdTcpFc02Up.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RdBtn_MdTcpFc02Up.AutoSize = True
        Me.RdBtn_MdTcpFc02Up.BackColor = System.Drawing.SystemColors.Control
        Me.RdBtn_MdTcpFc02Up.Location = New System.Drawing.Point(603, 104)
        Me.RdBtn_MdTcpFc02Up.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.RdBtn_MdTcpFc02Up.Name = "RdBtn_MdTcpFc02Up"
        Me.RdBtn_MdTcpFc02Up.Size = New System.Drawing.Size(86, 20)
        Me.RdBtn_MdTcpFc02Up.TabIndex = 129
        Me.RdBtn_MdTcpFc02Up.Text = "Latest Top"
        Me.RdBtn_MdTcpFc02Up.UseVisualStyleBackColor = False
        '
        'Txt_MdTcpFc02SaveFileNameDate
        '
        Me.Txt_MdTcpFc02SaveFileNameDate.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdTcpFc02SaveFileNameDate.Location = New System.Drawing.Point(315, 393)
        Me.Txt_MdTcpFc02SaveFileNameDate.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdTcpFc02SaveFileNameDate.Name = "Txt_MdTcpFc02SaveFileNameDate"
        Me.Txt_MdTcpFc02SaveFileNameDate.ReadOnly = True
        Me.Txt_MdTcpFc02SaveFileNameDate.Size = New System.Drawing.Size(180, 22)
        Me.Txt_MdTcpFc02SaveFileNameDate.TabIndex = 126
        Me.Txt_MdTcpFc02SaveFileNameDate.Text = "_YYYYMMDD_hhmmss.CSV"
        '
        'Btn_MdTcpFc02SaveCsv
        '
        Me.Btn_MdTcpFc02SaveCsv.AutoSize = True
        Me.Btn_MdTcpFc02SaveCsv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_MdTcpFc02SaveCsv.Location = New System.Drawing.Point(391, 361)
        Me.Btn_MdTcpFc02SaveCsv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_MdTcpFc02SaveCsv.Name = "Btn_MdTcpFc02SaveCsv"
        Me.Btn_MdTcpFc02SaveCsv.Size = New System.Drawing.Size(92, 26)
        Me.Btn_MdTcpFc02SaveCsv.TabIndex = 125
        Me.Btn_MdTcpFc02SaveCsv.Text = "Save to CSV"
        Me.Btn_MdTcpFc02SaveCsv.UseVisualStyleBackColor = True
        '
        'NmrUD_MdTcpFc02RecordTimes
        '
        Me.NmrUD_MdTcpFc02RecordTimes.AutoSize = True
        Me.NmrUD_MdTcpFc02RecordTimes.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdTcpFc02RecordTimes.Location = New System.Drawing.Point(490, 40)
        Me.NmrUD_MdTcpFc02RecordTimes.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdTcpFc02RecordTimes.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NmrUD_MdTcpFc02RecordTimes.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_MdTcpFc02RecordTimes.Name = "NmrUD_MdTcpFc02RecordTimes"
        Me.NmrUD_MdTcpFc02RecordTimes.Size = New System.Drawing.Size(61, 22)
        Me.NmrUD_MdTcpFc02RecordTimes.TabIndex = 120
        Me.NmrUD_MdTcpFc02RecordTimes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdTcpFc02RecordTimes.Value = New Decimal(New Integer() {999, 0, 0, 0})
        '
        'NmrUD_MdTcpFc02Qty
        '
        Me.NmrUD_MdTcpFc02Qty.AutoSize = True
        Me.NmrUD_MdTcpFc02Qty.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdTcpFc02Qty.Location = New System.Drawing.Point(327, 40)
        Me.NmrUD_MdTcpFc02Qty.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdTcpFc02Qty.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NmrUD_MdTcpFc02Qty.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_MdTcpFc02Qty.Name = "NmrUD_MdTcpFc02Qty"
        Me.NmrUD_MdTcpFc02Qty.Size = New System.Drawing.Size(50, 22)
        Me.NmrUD_MdTcpFc02Qty.TabIndex = 116
        Me.NmrUD_MdTcpFc02Qty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdTcpFc02Qty.Value = New Decimal(New Integer() {16, 0, 0, 0})
        '
        'NmrUD_MdTcpFc02Address
        '
        Me.NmrUD_MdTcpFc02Address.AutoSize = True
        Me.NmrUD_MdTcpFc02Address.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdTcpFc02Address.Location = New System.Drawing.Point(249, 40)
        Me.NmrUD_MdTcpFc02Address.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdTcpFc02Address.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NmrUD_MdTcpFc02Address.Name = "NmrUD_MdTcpFc02Address"
        Me.NmrUD_MdTcpFc02Address.Size = New System.Drawing.Size(70, 22)
        Me.NmrUD_MdTcpFc02Address.TabIndex = 115
        Me.NmrUD_MdTcpFc02Address.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CkBox_MdTcpFc02Log
        '
        Me.CkBox_MdTcpFc02Log.AutoSize = True
        Me.CkBox_MdTcpFc02Log.BackColor = System.Drawing.Color.Silver
        Me.CkBox_MdTcpFc02Log.Location = New System.Drawing.Point(638, 50)
        Me.CkBox_MdTcpFc02Log.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CkBox_MdTcpFc02Log.Name = "CkBox_MdTcpFc02Log"
        Me.CkBox_MdTcpFc02Log.Size = New System.Drawing.Size(68, 20)
        Me.CkBox_MdTcpFc02Log.TabIndex = 114
        Me.CkBox_MdTcpFc02Log.Text = "Record"
        Me.CkBox_MdTcpFc02Log.UseVisualStyleBackColor = False
        '
        'Lbl_MdTcpFc02Qty
        '
        Me.Lbl_MdTcpFc02Qty.AutoSize = True
        Me.Lbl_MdTcpFc02Qty.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdTcpFc02Qty.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_MdTcpFc02Qty.Location = New System.Drawing.Point(327, 20)
        Me.Lbl_MdTcpFc02Qty.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdTcpFc02Qty.Name = "Lbl_MdTcpFc02Qty"
        Me.Lbl_MdTcpFc02Qty.Size = New System.Drawing.Size(29, 16)
        Me.Lbl_MdTcpFc02Qty.TabIndex = 113
        Me.Lbl_MdTcpFc02Qty.Text = "Qty"
        Me.Lbl_MdTcpFc02Qty.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdTcpFc02Address
        '
        Me.Lbl_MdTcpFc02Address.AutoSize = True
        Me.Lbl_MdTcpFc02Address.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdTcpFc02Address.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_MdTcpFc02Address.Location = New System.Drawing.Point(249, 20)
        Me.Lbl_MdTcpFc02Address.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdTcpFc02Address.Name = "Lbl_MdTcpFc02Address"
        Me.Lbl_MdTcpFc02Address.Size = New System.Drawing.Size(56, 16)
        Me.Lbl_MdTcpFc02Address.TabIndex = 112
        Me.Lbl_MdTcpFc02Address.Tag = ""
        Me.Lbl_MdTcpFc02Address.Text = "Address"
        Me.Lbl_MdTcpFc02Address.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdTcpFc02RecordTimesCurrently
        '
        Me.Lbl_MdTcpFc02RecordTimesCurrently.AutoSize = True
        Me.Lbl_MdTcpFc02RecordTimesCurrently.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdTcpFc02RecordTimesCurrently.Location = New System.Drawing.Point(590, 264)
        Me.Lbl_MdTcpFc02RecordTimesCurrently.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdTcpFc02RecordTimesCurrently.Name = "Lbl_MdTcpFc02RecordTimesCurrently"
        Me.Lbl_MdTcpFc02RecordTimesCurrently.Size = New System.Drawing.Size(86, 16)
        Me.Lbl_MdTcpFc02RecordTimesCurrently.TabIndex = 105
        Me.Lbl_MdTcpFc02RecordTimesCurrently.Text = "Current times"
        Me.Lbl_MdTcpFc02RecordTimesCurrently.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Lbl_MdTcpFc02RecordTimesCurrently.Visible = False
        '
        'Lbl_MdTcpFc02RecordTimes
        '
        Me.Lbl_MdTcpFc02RecordTimes.AutoSize = True
        Me.Lbl_MdTcpFc02RecordTimes.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdTcpFc02RecordTimes.Location = New System.Drawing.Point(490, 20)
        Me.Lbl_MdTcpFc02RecordTimes.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdTcpFc02RecordTimes.Name = "Lbl_MdTcpFc02RecordTimes"
        Me.Lbl_MdTcpFc02RecordTimes.Size = New System.Drawing.Size(69, 16)
        Me.Lbl_MdTcpFc02RecordTimes.TabIndex = 104
        Me.Lbl_MdTcpFc02RecordTimes.Text = "Frequency"
        Me.Lbl_MdTcpFc02RecordTimes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CkBox_MdTcpFc02Active
        '
        Me.CkBox_MdTcpFc02Active.AutoSize = True
        Me.CkBox_MdTcpFc02Active.BackColor = System.Drawing.Color.Silver
        Me.CkBox_MdTcpFc02Active.Location = New System.Drawing.Point(638, 20)
        Me.CkBox_MdTcpFc02Active.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CkBox_MdTcpFc02Active.Name = "CkBox_MdTcpFc02Active"
        Me.CkBox_MdTcpFc02Active.Size = New System.Drawing.Size(92, 20)
        Me.CkBox_MdTcpFc02Active.TabIndex = 102
        Me.CkBox_MdTcpFc02Active.Text = "Continuous"
        Me.CkBox_MdTcpFc02Active.UseVisualStyleBackColor = False
        '
        'Btn_MdTcpFc02ClearDgv
        '
        Me.Btn_MdTcpFc02ClearDgv.AutoSize = True
        Me.Btn_MdTcpFc02ClearDgv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_MdTcpFc02ClearDgv.Location = New System.Drawing.Point(493, 363)
        Me.Btn_MdTcpFc02ClearDgv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_MdTcpFc02ClearDgv.Name = "Btn_MdTcpFc02ClearDgv"
        Me.Btn_MdTcpFc02ClearDgv.Size = New System.Drawing.Size(93, 26)
        Me.Btn_MdTcpFc02ClearDgv.TabIndex = 101
        Me.Btn_MdTcpFc02ClearDgv.Text = "Clear Record"
        Me.Btn_MdTcpFc02ClearDgv.UseVisualStyleBackColor = True
        '
        'txtResult_FC02_CRLF
        '
        Me.txtResult_FC02_CRLF.Font = New System.Drawing.Font("Inconsolata", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtResult_FC02_CRLF.Location = New System.Drawing.Point(593, 283)
        Me.txtResult_FC02_CRLF.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txtResult_FC02_CRLF.Multiline = True
        Me.txtResult_FC02_CRLF.Name = "txtResult_FC02_CRLF"
        Me.txtResult_FC02_CRLF.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtResult_FC02_CRLF.Size = New System.Drawing.Size(62, 27)
        Me.txtResult_FC02_CRLF.TabIndex = 98
        Me.txtResult_FC02_CRLF.Visible = False
        '
        'Txt_MdTcpFc02Result
        '
        Me.Txt_MdTcpFc02Result.Font = New System.Drawing.Font("Inconsolata", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdTcpFc02Result.Location = New System.Drawing.Point(590, 150)
        Me.Txt_MdTcpFc02Result.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdTcpFc02Result.Multiline = True
        Me.Txt_MdTcpFc02Result.Name = "Txt_MdTcpFc02Result"
        Me.Txt_MdTcpFc02Result.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Txt_MdTcpFc02Result.Size = New System.Drawing.Size(81, 29)
        Me.Txt_MdTcpFc02Result.TabIndex = 93
        Me.Txt_MdTcpFc02Result.Visible = False
        '
        'Dgv_MdTcpFc02
        '
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Dgv_MdTcpFc02.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle13
        Me.Dgv_MdTcpFc02.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Dgv_MdTcpFc02.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_MdTcpFc02.DefaultCellStyle = DataGridViewCellStyle14
        Me.Dgv_MdTcpFc02.Location = New System.Drawing.Point(16, 104)
        Me.Dgv_MdTcpFc02.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Dgv_MdTcpFc02.Name = "Dgv_MdTcpFc02"
        Me.Dgv_MdTcpFc02.RowTemplate.Height = 24
        Me.Dgv_MdTcpFc02.Size = New System.Drawing.Size(582, 250)
        Me.Dgv_MdTcpFc02.TabIndex = 100
        '
        'Txt_MdTcpFc02ReceiveMsg
        '
        Me.Txt_MdTcpFc02ReceiveMsg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdTcpFc02ReceiveMsg.Location = New System.Drawing.Point(11, 474)
        Me.Txt_MdTcpFc02ReceiveMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdTcpFc02ReceiveMsg.Multiline = True
        Me.Txt_MdTcpFc02ReceiveMsg.Name = "Txt_MdTcpFc02ReceiveMsg"
        Me.Txt_MdTcpFc02ReceiveMsg.ReadOnly = True
        Me.Txt_MdTcpFc02ReceiveMsg.Size = New System.Drawing.Size(660, 22)
        Me.Txt_MdTcpFc02ReceiveMsg.TabIndex = 92
        Me.Txt_MdTcpFc02ReceiveMsg.Visible = False
        '
        'Txt_MdTcpFc02SendMSg
        '
        Me.Txt_MdTcpFc02SendMSg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdTcpFc02SendMSg.Location = New System.Drawing.Point(11, 446)
        Me.Txt_MdTcpFc02SendMSg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdTcpFc02SendMSg.Name = "Txt_MdTcpFc02SendMSg"
        Me.Txt_MdTcpFc02SendMSg.ReadOnly = True
        Me.Txt_MdTcpFc02SendMSg.Size = New System.Drawing.Size(660, 22)
        Me.Txt_MdTcpFc02SendMSg.TabIndex = 91
        Me.Txt_MdTcpFc02SendMSg.Visible = False
        '
        'Btn_MdTcpFc02Read
        '
        Me.Btn_MdTcpFc02Read.AutoSize = True
        Me.Btn_MdTcpFc02Read.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_MdTcpFc02Read.Location = New System.Drawing.Point(404, 40)
        Me.Btn_MdTcpFc02Read.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_MdTcpFc02Read.Name = "Btn_MdTcpFc02Read"
        Me.Btn_MdTcpFc02Read.Size = New System.Drawing.Size(48, 26)
        Me.Btn_MdTcpFc02Read.TabIndex = 90
        Me.Btn_MdTcpFc02Read.Text = "Read"
        Me.Btn_MdTcpFc02Read.UseVisualStyleBackColor = True
        '
        'Lbl_MdTcpFc02ReceiveMsg
        '
        Me.Lbl_MdTcpFc02ReceiveMsg.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdTcpFc02ReceiveMsg.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_MdTcpFc02ReceiveMsg.Location = New System.Drawing.Point(590, 228)
        Me.Lbl_MdTcpFc02ReceiveMsg.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdTcpFc02ReceiveMsg.Name = "Lbl_MdTcpFc02ReceiveMsg"
        Me.Lbl_MdTcpFc02ReceiveMsg.Size = New System.Drawing.Size(101, 26)
        Me.Lbl_MdTcpFc02ReceiveMsg.TabIndex = 85
        Me.Lbl_MdTcpFc02ReceiveMsg.Text = "Receiver Message"
        Me.Lbl_MdTcpFc02ReceiveMsg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_MdTcpFc02ReceiveMsg.Visible = False
        '
        'Lbl_MdTcpFc02SendMsg
        '
        Me.Lbl_MdTcpFc02SendMsg.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdTcpFc02SendMsg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MdTcpFc02SendMsg.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_MdTcpFc02SendMsg.Location = New System.Drawing.Point(590, 202)
        Me.Lbl_MdTcpFc02SendMsg.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdTcpFc02SendMsg.Name = "Lbl_MdTcpFc02SendMsg"
        Me.Lbl_MdTcpFc02SendMsg.Size = New System.Drawing.Size(84, 26)
        Me.Lbl_MdTcpFc02SendMsg.TabIndex = 84
        Me.Lbl_MdTcpFc02SendMsg.Text = "Send Message"
        Me.Lbl_MdTcpFc02SendMsg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_MdTcpFc02SendMsg.Visible = False
        '
        'TabPageTcpFc03
        '
        Me.TabPageTcpFc03.BackColor = System.Drawing.SystemColors.Control
        Me.TabPageTcpFc03.Controls.Add(Me.GpBox_MdTcpFc03)
        Me.TabPageTcpFc03.Location = New System.Drawing.Point(4, 25)
        Me.TabPageTcpFc03.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPageTcpFc03.Name = "TabPageTcpFc03"
        Me.TabPageTcpFc03.Size = New System.Drawing.Size(746, 491)
        Me.TabPageTcpFc03.TabIndex = 2
        Me.TabPageTcpFc03.Text = "03  Read Holding Registers  "
        '
        'GpBox_MdTcpFc03
        '
        Me.GpBox_MdTcpFc03.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GpBox_MdTcpFc03.BackColor = System.Drawing.Color.Silver
        Me.GpBox_MdTcpFc03.Controls.Add(Me.Dgv_MdTcpFc03_straight)
        Me.GpBox_MdTcpFc03.Controls.Add(Me.Btn_MdTcpFc03SavePDF)
        Me.GpBox_MdTcpFc03.Controls.Add(Me.Lbl_FC03_byte_length)
        Me.GpBox_MdTcpFc03.Controls.Add(Me.Lbl_MdTcpFc03AddressHex)
        Me.GpBox_MdTcpFc03.Controls.Add(Me.NmrUD_MdTcpFc03AddressHex)
        Me.GpBox_MdTcpFc03.Controls.Add(Me.Txt_MdTcpFc03SaveFileName)
        Me.GpBox_MdTcpFc03.Controls.Add(Me.Txt_MdTcpFc03SaveFileNameInput)
        Me.GpBox_MdTcpFc03.Controls.Add(Me.NmrUD_MdTcpFc03ID)
        Me.GpBox_MdTcpFc03.Controls.Add(Me.Lbl_MdTcpFc03ID)
        Me.GpBox_MdTcpFc03.Controls.Add(Me.NmrUD_MdTcpFc03Station)
        Me.GpBox_MdTcpFc03.Controls.Add(Me.Lbl_MdTcpFc03Function)
        Me.GpBox_MdTcpFc03.Controls.Add(Me.Lbl_MdTcpFc03Station)
        Me.GpBox_MdTcpFc03.Controls.Add(Me.Txt_MdTcpFc03Function)
        Me.GpBox_MdTcpFc03.Controls.Add(Me.CkBox_MdTcpFc03AutoSaveCsv)
        Me.GpBox_MdTcpFc03.Controls.Add(Me.Lbl_MdTcpFc03SamplingSec)
        Me.GpBox_MdTcpFc03.Controls.Add(Me.NmrUD_MdTcpFc03SamplingSec)
        Me.GpBox_MdTcpFc03.Controls.Add(Me.RdBtn_MdTcpFc03Down)
        Me.GpBox_MdTcpFc03.Controls.Add(Me.RdBtn_MdTcpFc03Up)
        Me.GpBox_MdTcpFc03.Controls.Add(Me.Txt_MdTcpFc03SaveFileNameDate)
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
        Me.GpBox_MdTcpFc03.Location = New System.Drawing.Point(12, 5)
        Me.GpBox_MdTcpFc03.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GpBox_MdTcpFc03.Name = "GpBox_MdTcpFc03"
        Me.GpBox_MdTcpFc03.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GpBox_MdTcpFc03.Size = New System.Drawing.Size(714, 490)
        Me.GpBox_MdTcpFc03.TabIndex = 71
        Me.GpBox_MdTcpFc03.TabStop = False
        '
        'Dgv_MdTcpFc03_straight
        '
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Dgv_MdTcpFc03_straight.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle15
        Me.Dgv_MdTcpFc03_straight.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Dgv_MdTcpFc03_straight.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.Dgv_MdTcpFc03_straight.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Sunken
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle16.NullValue = Nothing
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_MdTcpFc03_straight.DefaultCellStyle = DataGridViewCellStyle16
        Me.Dgv_MdTcpFc03_straight.Location = New System.Drawing.Point(0, 106)
        Me.Dgv_MdTcpFc03_straight.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Dgv_MdTcpFc03_straight.Name = "Dgv_MdTcpFc03_straight"
        Me.Dgv_MdTcpFc03_straight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Dgv_MdTcpFc03_straight.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle17.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle17.NullValue = Nothing
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Dgv_MdTcpFc03_straight.RowHeadersDefaultCellStyle = DataGridViewCellStyle17
        Me.Dgv_MdTcpFc03_straight.RowTemplate.Height = 24
        Me.Dgv_MdTcpFc03_straight.Size = New System.Drawing.Size(582, 250)
        Me.Dgv_MdTcpFc03_straight.TabIndex = 159
        '
        'Btn_MdTcpFc03SavePDF
        '
        Me.Btn_MdTcpFc03SavePDF.AutoSize = True
        Me.Btn_MdTcpFc03SavePDF.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_MdTcpFc03SavePDF.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_MdTcpFc03SavePDF.Location = New System.Drawing.Point(286, 356)
        Me.Btn_MdTcpFc03SavePDF.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_MdTcpFc03SavePDF.Name = "Btn_MdTcpFc03SavePDF"
        Me.Btn_MdTcpFc03SavePDF.Size = New System.Drawing.Size(92, 26)
        Me.Btn_MdTcpFc03SavePDF.TabIndex = 158
        Me.Btn_MdTcpFc03SavePDF.Text = "Save to PDF"
        Me.Btn_MdTcpFc03SavePDF.UseVisualStyleBackColor = True
        '
        'Lbl_FC03_byte_length
        '
        Me.Lbl_FC03_byte_length.AutoSize = True
        Me.Lbl_FC03_byte_length.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FC03_byte_length.Location = New System.Drawing.Point(332, 9)
        Me.Lbl_FC03_byte_length.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FC03_byte_length.Name = "Lbl_FC03_byte_length"
        Me.Lbl_FC03_byte_length.Size = New System.Drawing.Size(47, 16)
        Me.Lbl_FC03_byte_length.TabIndex = 154
        Me.Lbl_FC03_byte_length.Text = "Length"
        Me.Lbl_FC03_byte_length.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdTcpFc03AddressHex
        '
        Me.Lbl_MdTcpFc03AddressHex.AutoSize = True
        Me.Lbl_MdTcpFc03AddressHex.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdTcpFc03AddressHex.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MdTcpFc03AddressHex.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_MdTcpFc03AddressHex.Location = New System.Drawing.Point(205, 75)
        Me.Lbl_MdTcpFc03AddressHex.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdTcpFc03AddressHex.Name = "Lbl_MdTcpFc03AddressHex"
        Me.Lbl_MdTcpFc03AddressHex.Size = New System.Drawing.Size(31, 16)
        Me.Lbl_MdTcpFc03AddressHex.TabIndex = 153
        Me.Lbl_MdTcpFc03AddressHex.Tag = ""
        Me.Lbl_MdTcpFc03AddressHex.Text = "Hex"
        Me.Lbl_MdTcpFc03AddressHex.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NmrUD_MdTcpFc03AddressHex
        '
        Me.NmrUD_MdTcpFc03AddressHex.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdTcpFc03AddressHex.Hexadecimal = True
        Me.NmrUD_MdTcpFc03AddressHex.Location = New System.Drawing.Point(244, 71)
        Me.NmrUD_MdTcpFc03AddressHex.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdTcpFc03AddressHex.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NmrUD_MdTcpFc03AddressHex.Name = "NmrUD_MdTcpFc03AddressHex"
        Me.NmrUD_MdTcpFc03AddressHex.Size = New System.Drawing.Size(70, 22)
        Me.NmrUD_MdTcpFc03AddressHex.TabIndex = 152
        Me.NmrUD_MdTcpFc03AddressHex.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_MdTcpFc03SaveFileName
        '
        Me.Txt_MdTcpFc03SaveFileName.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdTcpFc03SaveFileName.Location = New System.Drawing.Point(18, 408)
        Me.Txt_MdTcpFc03SaveFileName.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdTcpFc03SaveFileName.Name = "Txt_MdTcpFc03SaveFileName"
        Me.Txt_MdTcpFc03SaveFileName.ReadOnly = True
        Me.Txt_MdTcpFc03SaveFileName.Size = New System.Drawing.Size(484, 22)
        Me.Txt_MdTcpFc03SaveFileName.TabIndex = 151
        '
        'Txt_MdTcpFc03SaveFileNameInput
        '
        Me.Txt_MdTcpFc03SaveFileNameInput.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdTcpFc03SaveFileNameInput.Location = New System.Drawing.Point(23, 385)
        Me.Txt_MdTcpFc03SaveFileNameInput.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdTcpFc03SaveFileNameInput.Name = "Txt_MdTcpFc03SaveFileNameInput"
        Me.Txt_MdTcpFc03SaveFileNameInput.Size = New System.Drawing.Size(300, 22)
        Me.Txt_MdTcpFc03SaveFileNameInput.TabIndex = 150
        Me.Txt_MdTcpFc03SaveFileNameInput.Text = "TCP_FC03_資料紀錄_"
        '
        'NmrUD_MdTcpFc03ID
        '
        Me.NmrUD_MdTcpFc03ID.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdTcpFc03ID.Location = New System.Drawing.Point(10, 39)
        Me.NmrUD_MdTcpFc03ID.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdTcpFc03ID.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NmrUD_MdTcpFc03ID.Name = "NmrUD_MdTcpFc03ID"
        Me.NmrUD_MdTcpFc03ID.Size = New System.Drawing.Size(50, 22)
        Me.NmrUD_MdTcpFc03ID.TabIndex = 143
        Me.NmrUD_MdTcpFc03ID.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdTcpFc03ID.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Lbl_MdTcpFc03ID
        '
        Me.Lbl_MdTcpFc03ID.AutoSize = True
        Me.Lbl_MdTcpFc03ID.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdTcpFc03ID.Location = New System.Drawing.Point(10, 19)
        Me.Lbl_MdTcpFc03ID.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdTcpFc03ID.Name = "Lbl_MdTcpFc03ID"
        Me.Lbl_MdTcpFc03ID.Size = New System.Drawing.Size(20, 16)
        Me.Lbl_MdTcpFc03ID.TabIndex = 142
        Me.Lbl_MdTcpFc03ID.Text = "ID"
        Me.Lbl_MdTcpFc03ID.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NmrUD_MdTcpFc03Station
        '
        Me.NmrUD_MdTcpFc03Station.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdTcpFc03Station.Location = New System.Drawing.Point(88, 39)
        Me.NmrUD_MdTcpFc03Station.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdTcpFc03Station.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NmrUD_MdTcpFc03Station.Name = "NmrUD_MdTcpFc03Station"
        Me.NmrUD_MdTcpFc03Station.Size = New System.Drawing.Size(50, 22)
        Me.NmrUD_MdTcpFc03Station.TabIndex = 141
        Me.NmrUD_MdTcpFc03Station.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdTcpFc03Station.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Lbl_MdTcpFc03Function
        '
        Me.Lbl_MdTcpFc03Function.AutoSize = True
        Me.Lbl_MdTcpFc03Function.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdTcpFc03Function.Location = New System.Drawing.Point(166, 19)
        Me.Lbl_MdTcpFc03Function.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdTcpFc03Function.Name = "Lbl_MdTcpFc03Function"
        Me.Lbl_MdTcpFc03Function.Size = New System.Drawing.Size(38, 16)
        Me.Lbl_MdTcpFc03Function.TabIndex = 140
        Me.Lbl_MdTcpFc03Function.Text = "Code"
        Me.Lbl_MdTcpFc03Function.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdTcpFc03Station
        '
        Me.Lbl_MdTcpFc03Station.AutoSize = True
        Me.Lbl_MdTcpFc03Station.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdTcpFc03Station.Location = New System.Drawing.Point(88, 19)
        Me.Lbl_MdTcpFc03Station.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdTcpFc03Station.Name = "Lbl_MdTcpFc03Station"
        Me.Lbl_MdTcpFc03Station.Size = New System.Drawing.Size(49, 16)
        Me.Lbl_MdTcpFc03Station.TabIndex = 139
        Me.Lbl_MdTcpFc03Station.Text = "Station"
        Me.Lbl_MdTcpFc03Station.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Txt_MdTcpFc03Function
        '
        Me.Txt_MdTcpFc03Function.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdTcpFc03Function.Location = New System.Drawing.Point(166, 39)
        Me.Txt_MdTcpFc03Function.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdTcpFc03Function.Name = "Txt_MdTcpFc03Function"
        Me.Txt_MdTcpFc03Function.ReadOnly = True
        Me.Txt_MdTcpFc03Function.Size = New System.Drawing.Size(32, 22)
        Me.Txt_MdTcpFc03Function.TabIndex = 138
        Me.Txt_MdTcpFc03Function.Text = "03"
        Me.Txt_MdTcpFc03Function.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CkBox_MdTcpFc03AutoSaveCsv
        '
        Me.CkBox_MdTcpFc03AutoSaveCsv.AutoSize = True
        Me.CkBox_MdTcpFc03AutoSaveCsv.BackColor = System.Drawing.Color.Silver
        Me.CkBox_MdTcpFc03AutoSaveCsv.Location = New System.Drawing.Point(18, 362)
        Me.CkBox_MdTcpFc03AutoSaveCsv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CkBox_MdTcpFc03AutoSaveCsv.Name = "CkBox_MdTcpFc03AutoSaveCsv"
        Me.CkBox_MdTcpFc03AutoSaveCsv.Size = New System.Drawing.Size(104, 20)
        Me.CkBox_MdTcpFc03AutoSaveCsv.TabIndex = 129
        Me.CkBox_MdTcpFc03AutoSaveCsv.Text = "Auto save file"
        Me.CkBox_MdTcpFc03AutoSaveCsv.UseVisualStyleBackColor = False
        '
        'Lbl_MdTcpFc03SamplingSec
        '
        Me.Lbl_MdTcpFc03SamplingSec.AutoSize = True
        Me.Lbl_MdTcpFc03SamplingSec.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdTcpFc03SamplingSec.Location = New System.Drawing.Point(548, 21)
        Me.Lbl_MdTcpFc03SamplingSec.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdTcpFc03SamplingSec.Name = "Lbl_MdTcpFc03SamplingSec"
        Me.Lbl_MdTcpFc03SamplingSec.Size = New System.Drawing.Size(103, 16)
        Me.Lbl_MdTcpFc03SamplingSec.TabIndex = 128
        Me.Lbl_MdTcpFc03SamplingSec.Text = "Interval Seconds"
        Me.Lbl_MdTcpFc03SamplingSec.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NmrUD_MdTcpFc03SamplingSec
        '
        Me.NmrUD_MdTcpFc03SamplingSec.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdTcpFc03SamplingSec.Location = New System.Drawing.Point(548, 41)
        Me.NmrUD_MdTcpFc03SamplingSec.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdTcpFc03SamplingSec.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NmrUD_MdTcpFc03SamplingSec.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NmrUD_MdTcpFc03SamplingSec.Name = "NmrUD_MdTcpFc03SamplingSec"
        Me.NmrUD_MdTcpFc03SamplingSec.Size = New System.Drawing.Size(50, 22)
        Me.NmrUD_MdTcpFc03SamplingSec.TabIndex = 127
        Me.NmrUD_MdTcpFc03SamplingSec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdTcpFc03SamplingSec.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'RdBtn_MdTcpFc03Down
        '
        Me.RdBtn_MdTcpFc03Down.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RdBtn_MdTcpFc03Down.AutoSize = True
        Me.RdBtn_MdTcpFc03Down.BackColor = System.Drawing.SystemColors.Control
        Me.RdBtn_MdTcpFc03Down.Checked = True
        Me.RdBtn_MdTcpFc03Down.Location = New System.Drawing.Point(586, 329)
        Me.RdBtn_MdTcpFc03Down.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.RdBtn_MdTcpFc03Down.Name = "RdBtn_MdTcpFc03Down"
        Me.RdBtn_MdTcpFc03Down.Size = New System.Drawing.Size(108, 20)
        Me.RdBtn_MdTcpFc03Down.TabIndex = 126
        Me.RdBtn_MdTcpFc03Down.TabStop = True
        Me.RdBtn_MdTcpFc03Down.Text = "Latest Bottom"
        Me.RdBtn_MdTcpFc03Down.UseVisualStyleBackColor = False
        '
        'RdBtn_MdTcpFc03Up
        '
        Me.RdBtn_MdTcpFc03Up.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RdBtn_MdTcpFc03Up.AutoSize = True
        Me.RdBtn_MdTcpFc03Up.BackColor = System.Drawing.SystemColors.Control
        Me.RdBtn_MdTcpFc03Up.Location = New System.Drawing.Point(600, 99)
        Me.RdBtn_MdTcpFc03Up.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.RdBtn_MdTcpFc03Up.Name = "RdBtn_MdTcpFc03Up"
        Me.RdBtn_MdTcpFc03Up.Size = New System.Drawing.Size(86, 20)
        Me.RdBtn_MdTcpFc03Up.TabIndex = 125
        Me.RdBtn_MdTcpFc03Up.Text = "Latest Top"
        Me.RdBtn_MdTcpFc03Up.UseVisualStyleBackColor = False
        '
        'Txt_MdTcpFc03SaveFileNameDate
        '
        Me.Txt_MdTcpFc03SaveFileNameDate.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdTcpFc03SaveFileNameDate.Location = New System.Drawing.Point(327, 376)
        Me.Txt_MdTcpFc03SaveFileNameDate.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdTcpFc03SaveFileNameDate.Name = "Txt_MdTcpFc03SaveFileNameDate"
        Me.Txt_MdTcpFc03SaveFileNameDate.ReadOnly = True
        Me.Txt_MdTcpFc03SaveFileNameDate.Size = New System.Drawing.Size(180, 22)
        Me.Txt_MdTcpFc03SaveFileNameDate.TabIndex = 124
        Me.Txt_MdTcpFc03SaveFileNameDate.Text = "_YYYYMMDD_hhmmss.CSV"
        '
        'Btn_MdTcpFc03SaveCsv
        '
        Me.Btn_MdTcpFc03SaveCsv.AutoSize = True
        Me.Btn_MdTcpFc03SaveCsv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_MdTcpFc03SaveCsv.Location = New System.Drawing.Point(415, 355)
        Me.Btn_MdTcpFc03SaveCsv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_MdTcpFc03SaveCsv.Name = "Btn_MdTcpFc03SaveCsv"
        Me.Btn_MdTcpFc03SaveCsv.Size = New System.Drawing.Size(92, 26)
        Me.Btn_MdTcpFc03SaveCsv.TabIndex = 122
        Me.Btn_MdTcpFc03SaveCsv.Text = "Save to CSV"
        Me.Btn_MdTcpFc03SaveCsv.UseVisualStyleBackColor = True
        '
        'NmrUD_MdTcpFc03RecordTimes
        '
        Me.NmrUD_MdTcpFc03RecordTimes.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdTcpFc03RecordTimes.Location = New System.Drawing.Point(474, 41)
        Me.NmrUD_MdTcpFc03RecordTimes.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdTcpFc03RecordTimes.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NmrUD_MdTcpFc03RecordTimes.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_MdTcpFc03RecordTimes.Name = "NmrUD_MdTcpFc03RecordTimes"
        Me.NmrUD_MdTcpFc03RecordTimes.Size = New System.Drawing.Size(58, 22)
        Me.NmrUD_MdTcpFc03RecordTimes.TabIndex = 121
        Me.NmrUD_MdTcpFc03RecordTimes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdTcpFc03RecordTimes.Value = New Decimal(New Integer() {999, 0, 0, 0})
        '
        'NmrUD_MdTcpFc03Qty
        '
        Me.NmrUD_MdTcpFc03Qty.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdTcpFc03Qty.Location = New System.Drawing.Point(321, 39)
        Me.NmrUD_MdTcpFc03Qty.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdTcpFc03Qty.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NmrUD_MdTcpFc03Qty.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_MdTcpFc03Qty.Name = "NmrUD_MdTcpFc03Qty"
        Me.NmrUD_MdTcpFc03Qty.Size = New System.Drawing.Size(50, 22)
        Me.NmrUD_MdTcpFc03Qty.TabIndex = 120
        Me.NmrUD_MdTcpFc03Qty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdTcpFc03Qty.Value = New Decimal(New Integer() {16, 0, 0, 0})
        '
        'NmrUD_MdTcpFc03Address
        '
        Me.NmrUD_MdTcpFc03Address.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdTcpFc03Address.Location = New System.Drawing.Point(244, 39)
        Me.NmrUD_MdTcpFc03Address.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdTcpFc03Address.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NmrUD_MdTcpFc03Address.Name = "NmrUD_MdTcpFc03Address"
        Me.NmrUD_MdTcpFc03Address.Size = New System.Drawing.Size(70, 22)
        Me.NmrUD_MdTcpFc03Address.TabIndex = 119
        Me.NmrUD_MdTcpFc03Address.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CkBox_MdTcpFc03Active
        '
        Me.CkBox_MdTcpFc03Active.AutoSize = True
        Me.CkBox_MdTcpFc03Active.BackColor = System.Drawing.Color.Silver
        Me.CkBox_MdTcpFc03Active.Location = New System.Drawing.Point(611, 21)
        Me.CkBox_MdTcpFc03Active.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CkBox_MdTcpFc03Active.Name = "CkBox_MdTcpFc03Active"
        Me.CkBox_MdTcpFc03Active.Size = New System.Drawing.Size(92, 20)
        Me.CkBox_MdTcpFc03Active.TabIndex = 110
        Me.CkBox_MdTcpFc03Active.Text = "Continuous"
        Me.CkBox_MdTcpFc03Active.UseVisualStyleBackColor = False
        '
        'Lbl_MdTcpFc03Qty
        '
        Me.Lbl_MdTcpFc03Qty.AutoSize = True
        Me.Lbl_MdTcpFc03Qty.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdTcpFc03Qty.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_MdTcpFc03Qty.Location = New System.Drawing.Point(321, 19)
        Me.Lbl_MdTcpFc03Qty.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdTcpFc03Qty.Name = "Lbl_MdTcpFc03Qty"
        Me.Lbl_MdTcpFc03Qty.Size = New System.Drawing.Size(29, 16)
        Me.Lbl_MdTcpFc03Qty.TabIndex = 109
        Me.Lbl_MdTcpFc03Qty.Text = "Qty"
        Me.Lbl_MdTcpFc03Qty.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdTcpFc03Address
        '
        Me.Lbl_MdTcpFc03Address.AutoSize = True
        Me.Lbl_MdTcpFc03Address.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdTcpFc03Address.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_MdTcpFc03Address.Location = New System.Drawing.Point(244, 19)
        Me.Lbl_MdTcpFc03Address.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdTcpFc03Address.Name = "Lbl_MdTcpFc03Address"
        Me.Lbl_MdTcpFc03Address.Size = New System.Drawing.Size(56, 16)
        Me.Lbl_MdTcpFc03Address.TabIndex = 108
        Me.Lbl_MdTcpFc03Address.Text = "Address"
        Me.Lbl_MdTcpFc03Address.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdTcpFc03RecordTimesCurrently
        '
        Me.Lbl_MdTcpFc03RecordTimesCurrently.AutoSize = True
        Me.Lbl_MdTcpFc03RecordTimesCurrently.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdTcpFc03RecordTimesCurrently.Location = New System.Drawing.Point(558, 391)
        Me.Lbl_MdTcpFc03RecordTimesCurrently.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdTcpFc03RecordTimesCurrently.Name = "Lbl_MdTcpFc03RecordTimesCurrently"
        Me.Lbl_MdTcpFc03RecordTimesCurrently.Size = New System.Drawing.Size(86, 16)
        Me.Lbl_MdTcpFc03RecordTimesCurrently.TabIndex = 105
        Me.Lbl_MdTcpFc03RecordTimesCurrently.Text = "Current times"
        Me.Lbl_MdTcpFc03RecordTimesCurrently.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Lbl_MdTcpFc03RecordTimesCurrently.Visible = False
        '
        'Lbl_MdTcpFc03RecordTimes
        '
        Me.Lbl_MdTcpFc03RecordTimes.AutoSize = True
        Me.Lbl_MdTcpFc03RecordTimes.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdTcpFc03RecordTimes.Location = New System.Drawing.Point(474, 21)
        Me.Lbl_MdTcpFc03RecordTimes.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdTcpFc03RecordTimes.Name = "Lbl_MdTcpFc03RecordTimes"
        Me.Lbl_MdTcpFc03RecordTimes.Size = New System.Drawing.Size(69, 16)
        Me.Lbl_MdTcpFc03RecordTimes.TabIndex = 104
        Me.Lbl_MdTcpFc03RecordTimes.Text = "Frequency"
        Me.Lbl_MdTcpFc03RecordTimes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CkBox_MdTcpFc03Log
        '
        Me.CkBox_MdTcpFc03Log.AutoSize = True
        Me.CkBox_MdTcpFc03Log.BackColor = System.Drawing.Color.Silver
        Me.CkBox_MdTcpFc03Log.Location = New System.Drawing.Point(611, 51)
        Me.CkBox_MdTcpFc03Log.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CkBox_MdTcpFc03Log.Name = "CkBox_MdTcpFc03Log"
        Me.CkBox_MdTcpFc03Log.Size = New System.Drawing.Size(68, 20)
        Me.CkBox_MdTcpFc03Log.TabIndex = 102
        Me.CkBox_MdTcpFc03Log.Text = "Record"
        Me.CkBox_MdTcpFc03Log.UseVisualStyleBackColor = False
        '
        'Btn_MdTcpFc03ClearDgv
        '
        Me.Btn_MdTcpFc03ClearDgv.AutoSize = True
        Me.Btn_MdTcpFc03ClearDgv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_MdTcpFc03ClearDgv.Location = New System.Drawing.Point(518, 358)
        Me.Btn_MdTcpFc03ClearDgv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_MdTcpFc03ClearDgv.Name = "Btn_MdTcpFc03ClearDgv"
        Me.Btn_MdTcpFc03ClearDgv.Size = New System.Drawing.Size(93, 26)
        Me.Btn_MdTcpFc03ClearDgv.TabIndex = 101
        Me.Btn_MdTcpFc03ClearDgv.Text = "Clear Record"
        Me.Btn_MdTcpFc03ClearDgv.UseVisualStyleBackColor = True
        '
        'Txt_MdTcpFc03Result3
        '
        Me.Txt_MdTcpFc03Result3.Font = New System.Drawing.Font("Inconsolata", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdTcpFc03Result3.Location = New System.Drawing.Point(600, 169)
        Me.Txt_MdTcpFc03Result3.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdTcpFc03Result3.Multiline = True
        Me.Txt_MdTcpFc03Result3.Name = "Txt_MdTcpFc03Result3"
        Me.Txt_MdTcpFc03Result3.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Txt_MdTcpFc03Result3.Size = New System.Drawing.Size(71, 68)
        Me.Txt_MdTcpFc03Result3.TabIndex = 99
        Me.Txt_MdTcpFc03Result3.Visible = False
        '
        'Txt_MdTcpFc03Result2
        '
        Me.Txt_MdTcpFc03Result2.Font = New System.Drawing.Font("Inconsolata", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdTcpFc03Result2.Location = New System.Drawing.Point(614, 148)
        Me.Txt_MdTcpFc03Result2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdTcpFc03Result2.Multiline = True
        Me.Txt_MdTcpFc03Result2.Name = "Txt_MdTcpFc03Result2"
        Me.Txt_MdTcpFc03Result2.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Txt_MdTcpFc03Result2.Size = New System.Drawing.Size(71, 54)
        Me.Txt_MdTcpFc03Result2.TabIndex = 98
        Me.Txt_MdTcpFc03Result2.Visible = False
        '
        'Txt_MdTcpFc03Result1
        '
        Me.Txt_MdTcpFc03Result1.Font = New System.Drawing.Font("Inconsolata", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdTcpFc03Result1.Location = New System.Drawing.Point(585, 125)
        Me.Txt_MdTcpFc03Result1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdTcpFc03Result1.Multiline = True
        Me.Txt_MdTcpFc03Result1.Name = "Txt_MdTcpFc03Result1"
        Me.Txt_MdTcpFc03Result1.Size = New System.Drawing.Size(69, 38)
        Me.Txt_MdTcpFc03Result1.TabIndex = 93
        Me.Txt_MdTcpFc03Result1.Visible = False
        '
        'Dgv_MdTcpFc03
        '
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Dgv_MdTcpFc03.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle18
        Me.Dgv_MdTcpFc03.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Dgv_MdTcpFc03.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.Dgv_MdTcpFc03.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Sunken
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle19.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle19.NullValue = Nothing
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_MdTcpFc03.DefaultCellStyle = DataGridViewCellStyle19
        Me.Dgv_MdTcpFc03.Location = New System.Drawing.Point(11, 99)
        Me.Dgv_MdTcpFc03.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Dgv_MdTcpFc03.Name = "Dgv_MdTcpFc03"
        Me.Dgv_MdTcpFc03.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Dgv_MdTcpFc03.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle20.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle20.NullValue = Nothing
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Dgv_MdTcpFc03.RowHeadersDefaultCellStyle = DataGridViewCellStyle20
        Me.Dgv_MdTcpFc03.RowTemplate.Height = 24
        Me.Dgv_MdTcpFc03.Size = New System.Drawing.Size(582, 250)
        Me.Dgv_MdTcpFc03.TabIndex = 100
        '
        'Txt_MdTcpFc03ReceiveMsg
        '
        Me.Txt_MdTcpFc03ReceiveMsg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdTcpFc03ReceiveMsg.Location = New System.Drawing.Point(18, 458)
        Me.Txt_MdTcpFc03ReceiveMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdTcpFc03ReceiveMsg.Multiline = True
        Me.Txt_MdTcpFc03ReceiveMsg.Name = "Txt_MdTcpFc03ReceiveMsg"
        Me.Txt_MdTcpFc03ReceiveMsg.ReadOnly = True
        Me.Txt_MdTcpFc03ReceiveMsg.Size = New System.Drawing.Size(660, 22)
        Me.Txt_MdTcpFc03ReceiveMsg.TabIndex = 92
        Me.Txt_MdTcpFc03ReceiveMsg.Visible = False
        '
        'Txt_MdTcpFc03SendMSg
        '
        Me.Txt_MdTcpFc03SendMSg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdTcpFc03SendMSg.Location = New System.Drawing.Point(18, 430)
        Me.Txt_MdTcpFc03SendMSg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdTcpFc03SendMSg.Name = "Txt_MdTcpFc03SendMSg"
        Me.Txt_MdTcpFc03SendMSg.ReadOnly = True
        Me.Txt_MdTcpFc03SendMSg.Size = New System.Drawing.Size(660, 22)
        Me.Txt_MdTcpFc03SendMSg.TabIndex = 91
        Me.Txt_MdTcpFc03SendMSg.Visible = False
        '
        'Btn_MdTcpFc03Read
        '
        Me.Btn_MdTcpFc03Read.AutoSize = True
        Me.Btn_MdTcpFc03Read.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_MdTcpFc03Read.Location = New System.Drawing.Point(399, 39)
        Me.Btn_MdTcpFc03Read.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_MdTcpFc03Read.Name = "Btn_MdTcpFc03Read"
        Me.Btn_MdTcpFc03Read.Size = New System.Drawing.Size(48, 26)
        Me.Btn_MdTcpFc03Read.TabIndex = 90
        Me.Btn_MdTcpFc03Read.Text = "Read"
        Me.Btn_MdTcpFc03Read.UseVisualStyleBackColor = True
        '
        'Lbl_MdTcpFc03ReceiveMsg
        '
        Me.Lbl_MdTcpFc03ReceiveMsg.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdTcpFc03ReceiveMsg.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_MdTcpFc03ReceiveMsg.Location = New System.Drawing.Point(608, 300)
        Me.Lbl_MdTcpFc03ReceiveMsg.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdTcpFc03ReceiveMsg.Name = "Lbl_MdTcpFc03ReceiveMsg"
        Me.Lbl_MdTcpFc03ReceiveMsg.Size = New System.Drawing.Size(121, 26)
        Me.Lbl_MdTcpFc03ReceiveMsg.TabIndex = 85
        Me.Lbl_MdTcpFc03ReceiveMsg.Text = "Receiver Message"
        Me.Lbl_MdTcpFc03ReceiveMsg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_MdTcpFc03ReceiveMsg.Visible = False
        '
        'Lbl_MdTcpFc03SendMsg
        '
        Me.Lbl_MdTcpFc03SendMsg.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdTcpFc03SendMsg.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_MdTcpFc03SendMsg.Location = New System.Drawing.Point(604, 274)
        Me.Lbl_MdTcpFc03SendMsg.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdTcpFc03SendMsg.Name = "Lbl_MdTcpFc03SendMsg"
        Me.Lbl_MdTcpFc03SendMsg.Size = New System.Drawing.Size(121, 26)
        Me.Lbl_MdTcpFc03SendMsg.TabIndex = 84
        Me.Lbl_MdTcpFc03SendMsg.Text = "Send Message"
        Me.Lbl_MdTcpFc03SendMsg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_MdTcpFc03SendMsg.Visible = False
        '
        'TabPageTcpFc04
        '
        Me.TabPageTcpFc04.BackColor = System.Drawing.SystemColors.Control
        Me.TabPageTcpFc04.Controls.Add(Me.GpBox_MdTcpFc04)
        Me.TabPageTcpFc04.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPageTcpFc04.ForeColor = System.Drawing.Color.Aqua
        Me.TabPageTcpFc04.Location = New System.Drawing.Point(4, 25)
        Me.TabPageTcpFc04.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPageTcpFc04.Name = "TabPageTcpFc04"
        Me.TabPageTcpFc04.Size = New System.Drawing.Size(746, 491)
        Me.TabPageTcpFc04.TabIndex = 3
        Me.TabPageTcpFc04.Text = "04  Read Input Registers  "
        '
        'GpBox_MdTcpFc04
        '
        Me.GpBox_MdTcpFc04.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GpBox_MdTcpFc04.BackColor = System.Drawing.Color.Silver
        Me.GpBox_MdTcpFc04.Controls.Add(Me.Dgv_MdTcpFc04_straight)
        Me.GpBox_MdTcpFc04.Controls.Add(Me.Lbl_FC04_byte_length)
        Me.GpBox_MdTcpFc04.Controls.Add(Me.Lbl_MdTcpFc04AddressHex)
        Me.GpBox_MdTcpFc04.Controls.Add(Me.NmrUD_MdTcpFc04AddressHex)
        Me.GpBox_MdTcpFc04.Controls.Add(Me.Txt_MdTcpFc04SaveFileName)
        Me.GpBox_MdTcpFc04.Controls.Add(Me.Txt_MdTcpFc04SaveFileNameInput)
        Me.GpBox_MdTcpFc04.Controls.Add(Me.NmrUD_MdTcpFc04ID)
        Me.GpBox_MdTcpFc04.Controls.Add(Me.Lbl_MdTcpFc04ID)
        Me.GpBox_MdTcpFc04.Controls.Add(Me.NmrUD_MdTcpFc04Station)
        Me.GpBox_MdTcpFc04.Controls.Add(Me.Lbl_MdTcpFc04Function)
        Me.GpBox_MdTcpFc04.Controls.Add(Me.Lbl_MdTcpFc04Station)
        Me.GpBox_MdTcpFc04.Controls.Add(Me.Txt_MdTcpFc04Function)
        Me.GpBox_MdTcpFc04.Controls.Add(Me.CkBox_MdTcpFc04AutoSaveCsv)
        Me.GpBox_MdTcpFc04.Controls.Add(Me.Lbl_MdTcpFc04SamplingSec)
        Me.GpBox_MdTcpFc04.Controls.Add(Me.NmrUD_MdTcpFc04SamplingSec)
        Me.GpBox_MdTcpFc04.Controls.Add(Me.RdBtn_MdTcpFc04Down)
        Me.GpBox_MdTcpFc04.Controls.Add(Me.RdBtn_MdTcpFc04Up)
        Me.GpBox_MdTcpFc04.Controls.Add(Me.Txt_MdTcpFc04SaveFileNameDate)
        Me.GpBox_MdTcpFc04.Controls.Add(Me.Btn_MdTcpFc04SaveCsv)
        Me.GpBox_MdTcpFc04.Controls.Add(Me.NmrUD_MdTcpFc04RecordTimes)
        Me.GpBox_MdTcpFc04.Controls.Add(Me.NmrUD_MdTcpFc04Qty)
        Me.GpBox_MdTcpFc04.Controls.Add(Me.NmrUD_MdTcpFc04Address)
        Me.GpBox_MdTcpFc04.Controls.Add(Me.CkBox_MdTcpFc04Active)
        Me.GpBox_MdTcpFc04.Controls.Add(Me.Lbl_MdTcpFc04Qty)
    End Sub

End Class
