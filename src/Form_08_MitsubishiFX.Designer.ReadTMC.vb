Partial Class Form_08_MitsubishiFX
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.btn_FXReadTTSaveCsv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_FXReadTTSaveCsv.Location = New System.Drawing.Point(478, 385)
        Me.btn_FXReadTTSaveCsv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.btn_FXReadTTSaveCsv.Name = "btn_FXReadTTSaveCsv"
        Me.btn_FXReadTTSaveCsv.Size = New System.Drawing.Size(92, 30)
        Me.btn_FXReadTTSaveCsv.TabIndex = 127
        Me.btn_FXReadTTSaveCsv.Text = "Save to CSV"
        Me.btn_FXReadTTSaveCsv.UseVisualStyleBackColor = True
        Me.btn_FXReadTTSaveCsv.Visible = False
        '
        'Txt_FXReadTTResult1
        '
        Me.Txt_FXReadTTResult1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FXReadTTResult1.Location = New System.Drawing.Point(538, 63)
        Me.Txt_FXReadTTResult1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FXReadTTResult1.Multiline = True
        Me.Txt_FXReadTTResult1.Name = "Txt_FXReadTTResult1"
        Me.Txt_FXReadTTResult1.ReadOnly = True
        Me.Txt_FXReadTTResult1.Size = New System.Drawing.Size(75, 164)
        Me.Txt_FXReadTTResult1.TabIndex = 95
        Me.Txt_FXReadTTResult1.Visible = False
        '
        'Txt_FXReadTTReceiveMsg
        '
        Me.Txt_FXReadTTReceiveMsg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FXReadTTReceiveMsg.Location = New System.Drawing.Point(207, 423)
        Me.Txt_FXReadTTReceiveMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FXReadTTReceiveMsg.Name = "Txt_FXReadTTReceiveMsg"
        Me.Txt_FXReadTTReceiveMsg.ReadOnly = True
        Me.Txt_FXReadTTReceiveMsg.Size = New System.Drawing.Size(459, 22)
        Me.Txt_FXReadTTReceiveMsg.TabIndex = 94
        Me.Txt_FXReadTTReceiveMsg.Visible = False
        '
        'Txt_FXReadTTSendMsg
        '
        Me.Txt_FXReadTTSendMsg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FXReadTTSendMsg.Location = New System.Drawing.Point(67, 418)
        Me.Txt_FXReadTTSendMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FXReadTTSendMsg.Name = "Txt_FXReadTTSendMsg"
        Me.Txt_FXReadTTSendMsg.ReadOnly = True
        Me.Txt_FXReadTTSendMsg.Size = New System.Drawing.Size(132, 22)
        Me.Txt_FXReadTTSendMsg.TabIndex = 93
        Me.Txt_FXReadTTSendMsg.Visible = False
        '
        'Btn_FX_Read_TT
        '
        Me.Btn_FX_Read_TT.AutoSize = True
        Me.Btn_FX_Read_TT.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_FX_Read_TT.Location = New System.Drawing.Point(15, 75)
        Me.Btn_FX_Read_TT.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_FX_Read_TT.Name = "Btn_FX_Read_TT"
        Me.Btn_FX_Read_TT.Size = New System.Drawing.Size(48, 26)
        Me.Btn_FX_Read_TT.TabIndex = 91
        Me.Btn_FX_Read_TT.Text = "Read"
        Me.Btn_FX_Read_TT.UseVisualStyleBackColor = True
        '
        'Lbl_FXReadTTRecordTimesCurrently
        '
        Me.Lbl_FXReadTTRecordTimesCurrently.AutoSize = True
        Me.Lbl_FXReadTTRecordTimesCurrently.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_FXReadTTRecordTimesCurrently.Location = New System.Drawing.Point(127, 399)
        Me.Lbl_FXReadTTRecordTimesCurrently.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FXReadTTRecordTimesCurrently.Name = "Lbl_FXReadTTRecordTimesCurrently"
        Me.Lbl_FXReadTTRecordTimesCurrently.Size = New System.Drawing.Size(72, 16)
        Me.Lbl_FXReadTTRecordTimesCurrently.TabIndex = 90
        Me.Lbl_FXReadTTRecordTimesCurrently.Text = "目前次數"
        Me.Lbl_FXReadTTRecordTimesCurrently.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_FXReadTTRecordTimesCurrently.Visible = False
        '
        'Lbl_FXReadTTRecordTimes
        '
        Me.Lbl_FXReadTTRecordTimes.AutoSize = True
        Me.Lbl_FXReadTTRecordTimes.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FXReadTTRecordTimes.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FXReadTTRecordTimes.Location = New System.Drawing.Point(12, 250)
        Me.Lbl_FXReadTTRecordTimes.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FXReadTTRecordTimes.Name = "Lbl_FXReadTTRecordTimes"
        Me.Lbl_FXReadTTRecordTimes.Size = New System.Drawing.Size(76, 16)
        Me.Lbl_FXReadTTRecordTimes.TabIndex = 88
        Me.Lbl_FXReadTTRecordTimes.Text = "連續 次數"
        Me.Lbl_FXReadTTRecordTimes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_FXReadTTRecordTimes.Visible = False
        '
        'Btn_FXReadTT_ClearDgv
        '
        Me.Btn_FXReadTT_ClearDgv.AutoSize = True
        Me.Btn_FXReadTT_ClearDgv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_FXReadTT_ClearDgv.Location = New System.Drawing.Point(598, 385)
        Me.Btn_FXReadTT_ClearDgv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_FXReadTT_ClearDgv.Name = "Btn_FXReadTT_ClearDgv"
        Me.Btn_FXReadTT_ClearDgv.Size = New System.Drawing.Size(93, 26)
        Me.Btn_FXReadTT_ClearDgv.TabIndex = 71
        Me.Btn_FXReadTT_ClearDgv.Text = "Clear Record"
        Me.Btn_FXReadTT_ClearDgv.UseVisualStyleBackColor = True
        '
        'Dgv_FXReadTT
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Dgv_FXReadTT.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.Dgv_FXReadTT.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_FXReadTT.DefaultCellStyle = DataGridViewCellStyle2
        Me.Dgv_FXReadTT.Location = New System.Drawing.Point(91, 83)
        Me.Dgv_FXReadTT.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Dgv_FXReadTT.Name = "Dgv_FXReadTT"
        Me.Dgv_FXReadTT.RowTemplate.Height = 24
        Me.Dgv_FXReadTT.Size = New System.Drawing.Size(600, 300)
        Me.Dgv_FXReadTT.TabIndex = 70
        '
        'CheckBox_FXReadTT_Log
        '
        Me.CheckBox_FXReadTT_Log.AutoSize = True
        Me.CheckBox_FXReadTT_Log.BackColor = System.Drawing.Color.Silver
        Me.CheckBox_FXReadTT_Log.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_FXReadTT_Log.Location = New System.Drawing.Point(12, 175)
        Me.CheckBox_FXReadTT_Log.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CheckBox_FXReadTT_Log.Name = "CheckBox_FXReadTT_Log"
        Me.CheckBox_FXReadTT_Log.Size = New System.Drawing.Size(95, 20)
        Me.CheckBox_FXReadTT_Log.TabIndex = 8
        Me.CheckBox_FXReadTT_Log.Text = "連續 紀錄"
        Me.CheckBox_FXReadTT_Log.UseVisualStyleBackColor = False
        Me.CheckBox_FXReadTT_Log.Visible = False
        '
        'CheckBox_FXReadTT_Active
        '
        Me.CheckBox_FXReadTT_Active.AutoSize = True
        Me.CheckBox_FXReadTT_Active.BackColor = System.Drawing.Color.Silver
        Me.CheckBox_FXReadTT_Active.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_FXReadTT_Active.Location = New System.Drawing.Point(0, 150)
        Me.CheckBox_FXReadTT_Active.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CheckBox_FXReadTT_Active.Name = "CheckBox_FXReadTT_Active"
        Me.CheckBox_FXReadTT_Active.Size = New System.Drawing.Size(92, 20)
        Me.CheckBox_FXReadTT_Active.TabIndex = 92
        Me.CheckBox_FXReadTT_Active.Text = "Continuous"
        Me.CheckBox_FXReadTT_Active.UseVisualStyleBackColor = False
        '
        'TabPage_FxReadM
        '
        Me.TabPage_FxReadM.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_FxReadM.Controls.Add(Me.GpBox_RtuFc04)
        Me.TabPage_FxReadM.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_FxReadM.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPage_FxReadM.Name = "TabPage_FxReadM"
        Me.TabPage_FxReadM.Size = New System.Drawing.Size(707, 457)
        Me.TabPage_FxReadM.TabIndex = 3
        Me.TabPage_FxReadM.Text = "   M   "
        '
        'GpBox_RtuFc04
        '
        Me.GpBox_RtuFc04.BackColor = System.Drawing.SystemColors.Control
        Me.GpBox_RtuFc04.Controls.Add(Me.Txt_Receive2_MM)
        Me.GpBox_RtuFc04.Controls.Add(Me.Txt_Receive_MM)
        Me.GpBox_RtuFc04.Controls.Add(Me.Txt_MMnumber)
        Me.GpBox_RtuFc04.Controls.Add(Me.Txt_send_MM)
        Me.GpBox_RtuFc04.Controls.Add(Me.Label1)
        Me.GpBox_RtuFc04.Controls.Add(Me.Label3)
        Me.GpBox_RtuFc04.Controls.Add(Me.Txt_FX_CheckSum_MM)
        Me.GpBox_RtuFc04.Controls.Add(Me.Txt_FX_ETX_MM)
        Me.GpBox_RtuFc04.Controls.Add(Me.NmrUD_FX_qty_MM)
        Me.GpBox_RtuFc04.Controls.Add(Me.NmrUD_FX_Address_MM)
        Me.GpBox_RtuFc04.Controls.Add(Me.Label5)
        Me.GpBox_RtuFc04.Controls.Add(Me.Label6)
        Me.GpBox_RtuFc04.Controls.Add(Me.Label7)
        Me.GpBox_RtuFc04.Controls.Add(Me.Label9)
        Me.GpBox_RtuFc04.Controls.Add(Me.Txt_FX_Read_MM)
        Me.GpBox_RtuFc04.Controls.Add(Me.Txt_FX_STX_MM)
        Me.GpBox_RtuFc04.Controls.Add(Me.NmrUD_FXReadMMTime)
        Me.GpBox_RtuFc04.Controls.Add(Me.CkBox_FXReadMMAutoSaveCsv)
        Me.GpBox_RtuFc04.Controls.Add(Me.RdBtn_FXReadMMDown)
        Me.GpBox_RtuFc04.Controls.Add(Me.RdBtn_FXReadMMUp)
        Me.GpBox_RtuFc04.Controls.Add(Me.Lbl_MdRtuFc04SamplingSec)
        Me.GpBox_RtuFc04.Controls.Add(Me.NmrUD_FXReadMMSamplingSec)
        Me.GpBox_RtuFc04.Controls.Add(Me.Txt_FXReadMMSaveFileName)
        Me.GpBox_RtuFc04.Controls.Add(Me.btn_FXReadMMSaveCsv)
        Me.GpBox_RtuFc04.Controls.Add(Me.Txt_MdRtuFc04Result1)
        Me.GpBox_RtuFc04.Controls.Add(Me.Txt_MdRtuFc04ReceiveMsg)
        Me.GpBox_RtuFc04.Controls.Add(Me.Txt_RtuFc04SendMsg)
        Me.GpBox_RtuFc04.Controls.Add(Me.Btn_FX_Read_MM)
        Me.GpBox_RtuFc04.Controls.Add(Me.Lbl_FXReadMMRecordTimesCurrently)
        Me.GpBox_RtuFc04.Controls.Add(Me.Lbl_MdRtuFc04RecordTimes)
        Me.GpBox_RtuFc04.Controls.Add(Me.Btn_FXReadMM_ClearDgv)
        Me.GpBox_RtuFc04.Controls.Add(Me.Dgv_FXReadMM)
        Me.GpBox_RtuFc04.Controls.Add(Me.CheckBox_FXReadMM_Log)
        Me.GpBox_RtuFc04.Controls.Add(Me.CheckBox_FXReadMM_Active)
        Me.GpBox_RtuFc04.Location = New System.Drawing.Point(8, 10)
        Me.GpBox_RtuFc04.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GpBox_RtuFc04.Name = "GpBox_RtuFc04"
        Me.GpBox_RtuFc04.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GpBox_RtuFc04.Size = New System.Drawing.Size(700, 450)
        Me.GpBox_RtuFc04.TabIndex = 74
        Me.GpBox_RtuFc04.TabStop = False
        Me.GpBox_RtuFc04.Text = "Read M"
        '
        'Txt_Receive2_MM
        '
        Me.Txt_Receive2_MM.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Receive2_MM.Location = New System.Drawing.Point(453, 52)
        Me.Txt_Receive2_MM.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_Receive2_MM.Name = "Txt_Receive2_MM"
        Me.Txt_Receive2_MM.Size = New System.Drawing.Size(251, 22)
        Me.Txt_Receive2_MM.TabIndex = 166
        Me.Txt_Receive2_MM.Visible = False
        '
        'Txt_Receive_MM
        '
        Me.Txt_Receive_MM.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Receive_MM.Location = New System.Drawing.Point(453, 35)
        Me.Txt_Receive_MM.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_Receive_MM.MaxLength = 2000
        Me.Txt_Receive_MM.Name = "Txt_Receive_MM"
        Me.Txt_Receive_MM.Size = New System.Drawing.Size(251, 22)
        Me.Txt_Receive_MM.TabIndex = 165
        Me.Txt_Receive_MM.Visible = False
        '
        'Txt_MMnumber
        '
        Me.Txt_MMnumber.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MMnumber.Location = New System.Drawing.Point(395, 24)
        Me.Txt_MMnumber.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MMnumber.MaxLength = 2000
        Me.Txt_MMnumber.Name = "Txt_MMnumber"
        Me.Txt_MMnumber.Size = New System.Drawing.Size(72, 22)
        Me.Txt_MMnumber.TabIndex = 164
        Me.Txt_MMnumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_MMnumber.Visible = False
        '
        'Txt_send_MM
        '
        Me.Txt_send_MM.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_send_MM.Location = New System.Drawing.Point(453, 16)
        Me.Txt_send_MM.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_send_MM.MaxLength = 2000
        Me.Txt_send_MM.Name = "Txt_send_MM"
        Me.Txt_send_MM.Size = New System.Drawing.Size(251, 22)
        Me.Txt_send_MM.TabIndex = 163
        Me.Txt_send_MM.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(299, 23)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 16)
        Me.Label1.TabIndex = 162
        Me.Label1.Text = "CheckSum"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(247, 23)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 16)
        Me.Label3.TabIndex = 161
        Me.Label3.Text = "尾碼"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label3.Visible = False
        '
        'Txt_FX_CheckSum_MM
        '
        Me.Txt_FX_CheckSum_MM.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX_CheckSum_MM.Location = New System.Drawing.Point(301, 46)
        Me.Txt_FX_CheckSum_MM.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX_CheckSum_MM.MaxLength = 2000
        Me.Txt_FX_CheckSum_MM.Name = "Txt_FX_CheckSum_MM"
        Me.Txt_FX_CheckSum_MM.Size = New System.Drawing.Size(72, 22)
        Me.Txt_FX_CheckSum_MM.TabIndex = 155
        Me.Txt_FX_CheckSum_MM.Visible = False
        '
        'Txt_FX_ETX_MM
        '
        Me.Txt_FX_ETX_MM.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_FX_ETX_MM.Enabled = False
        Me.Txt_FX_ETX_MM.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX_ETX_MM.Location = New System.Drawing.Point(249, 46)
        Me.Txt_FX_ETX_MM.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX_ETX_MM.Name = "Txt_FX_ETX_MM"
        Me.Txt_FX_ETX_MM.Size = New System.Drawing.Size(35, 22)
        Me.Txt_FX_ETX_MM.TabIndex = 160
        Me.Txt_FX_ETX_MM.Text = "03"
        Me.Txt_FX_ETX_MM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_FX_ETX_MM.Visible = False
        '
        'NmrUD_FX_qty_MM
        '
        Me.NmrUD_FX_qty_MM.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_FX_qty_MM.Location = New System.Drawing.Point(163, 46)
        Me.NmrUD_FX_qty_MM.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_FX_qty_MM.Maximum = New Decimal(New Integer() {64, 0, 0, 0})
        Me.NmrUD_FX_qty_MM.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_FX_qty_MM.Name = "NmrUD_FX_qty_MM"
        Me.NmrUD_FX_qty_MM.Size = New System.Drawing.Size(62, 22)
        Me.NmrUD_FX_qty_MM.TabIndex = 159
        Me.NmrUD_FX_qty_MM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_FX_qty_MM.Value = New Decimal(New Integer() {64, 0, 0, 0})
        '
        'NmrUD_FX_Address_MM
        '
        Me.NmrUD_FX_Address_MM.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_FX_Address_MM.Location = New System.Drawing.Point(91, 46)
        Me.NmrUD_FX_Address_MM.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_FX_Address_MM.Maximum = New Decimal(New Integer() {7600, 0, 0, 0})
        Me.NmrUD_FX_Address_MM.Name = "NmrUD_FX_Address_MM"
        Me.NmrUD_FX_Address_MM.Size = New System.Drawing.Size(62, 22)
        Me.NmrUD_FX_Address_MM.TabIndex = 158
        Me.NmrUD_FX_Address_MM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(161, 23)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(74, 16)
        Me.Label5.TabIndex = 157
        Me.Label5.Text = "Qty ( byte )"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(89, 23)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 16)
        Me.Label6.TabIndex = 156
        Me.Label6.Text = "Address"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(60, 23)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(24, 16)
        Me.Label7.TabIndex = 154
        Me.Label7.Text = "讀"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label7.Visible = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(19, 23)
        Me.Label9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(40, 16)
        Me.Label9.TabIndex = 153
        Me.Label9.Text = "頭碼"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label9.Visible = False
        '
        'Txt_FX_Read_MM
        '
        Me.Txt_FX_Read_MM.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX_Read_MM.Location = New System.Drawing.Point(60, 46)
        Me.Txt_FX_Read_MM.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX_Read_MM.Name = "Txt_FX_Read_MM"
        Me.Txt_FX_Read_MM.ReadOnly = True
        Me.Txt_FX_Read_MM.Size = New System.Drawing.Size(20, 22)
        Me.Txt_FX_Read_MM.TabIndex = 152
        Me.Txt_FX_Read_MM.Text = "0"
        Me.Txt_FX_Read_MM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_FX_Read_MM.Visible = False
        '
        'Txt_FX_STX_MM
        '
        Me.Txt_FX_STX_MM.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_FX_STX_MM.Enabled = False
        Me.Txt_FX_STX_MM.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX_STX_MM.Location = New System.Drawing.Point(19, 46)
        Me.Txt_FX_STX_MM.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX_STX_MM.Name = "Txt_FX_STX_MM"
        Me.Txt_FX_STX_MM.Size = New System.Drawing.Size(33, 22)
        Me.Txt_FX_STX_MM.TabIndex = 151
        Me.Txt_FX_STX_MM.Text = "02"
        Me.Txt_FX_STX_MM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_FX_STX_MM.Visible = False
        '
        'NmrUD_FXReadMMTime
        '
        Me.NmrUD_FXReadMMTime.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_FXReadMMTime.Location = New System.Drawing.Point(12, 275)
        Me.NmrUD_FXReadMMTime.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_FXReadMMTime.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.NmrUD_FXReadMMTime.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_FXReadMMTime.Name = "NmrUD_FXReadMMTime"
        Me.NmrUD_FXReadMMTime.Size = New System.Drawing.Size(58, 22)
        Me.NmrUD_FXReadMMTime.TabIndex = 150
        Me.NmrUD_FXReadMMTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_FXReadMMTime.Value = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NmrUD_FXReadMMTime.Visible = False
        '
        'CkBox_FXReadMMAutoSaveCsv
        '
        Me.CkBox_FXReadMMAutoSaveCsv.AutoSize = True
        Me.CkBox_FXReadMMAutoSaveCsv.BackColor = System.Drawing.Color.Silver
        Me.CkBox_FXReadMMAutoSaveCsv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkBox_FXReadMMAutoSaveCsv.Location = New System.Drawing.Point(214, 389)
        Me.CkBox_FXReadMMAutoSaveCsv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CkBox_FXReadMMAutoSaveCsv.Name = "CkBox_FXReadMMAutoSaveCsv"
        Me.CkBox_FXReadMMAutoSaveCsv.Size = New System.Drawing.Size(91, 20)
        Me.CkBox_FXReadMMAutoSaveCsv.TabIndex = 149
        Me.CkBox_FXReadMMAutoSaveCsv.Text = "自動存檔"
        Me.CkBox_FXReadMMAutoSaveCsv.UseVisualStyleBackColor = False
        Me.CkBox_FXReadMMAutoSaveCsv.Visible = False
        '
        'RdBtn_FXReadMMDown
        '
        Me.RdBtn_FXReadMMDown.AutoSize = True
        Me.RdBtn_FXReadMMDown.BackColor = System.Drawing.SystemColors.Control
        Me.RdBtn_FXReadMMDown.Checked = True
        Me.RdBtn_FXReadMMDown.Location = New System.Drawing.Point(12, 410)
        Me.RdBtn_FXReadMMDown.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.RdBtn_FXReadMMDown.Name = "RdBtn_FXReadMMDown"
        Me.RdBtn_FXReadMMDown.Size = New System.Drawing.Size(94, 20)
        Me.RdBtn_FXReadMMDown.TabIndex = 148
        Me.RdBtn_FXReadMMDown.TabStop = True
        Me.RdBtn_FXReadMMDown.Text = "最新 置底"
        Me.RdBtn_FXReadMMDown.UseVisualStyleBackColor = False
        Me.RdBtn_FXReadMMDown.Visible = False
        '
        'RdBtn_FXReadMMUp
        '
        Me.RdBtn_FXReadMMUp.AutoSize = True
        Me.RdBtn_FXReadMMUp.BackColor = System.Drawing.SystemColors.Control
        Me.RdBtn_FXReadMMUp.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RdBtn_FXReadMMUp.Location = New System.Drawing.Point(12, 115)
        Me.RdBtn_FXReadMMUp.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.RdBtn_FXReadMMUp.Name = "RdBtn_FXReadMMUp"
        Me.RdBtn_FXReadMMUp.Size = New System.Drawing.Size(94, 20)
        Me.RdBtn_FXReadMMUp.TabIndex = 147
        Me.RdBtn_FXReadMMUp.Text = "最新 置頂"
        Me.RdBtn_FXReadMMUp.UseVisualStyleBackColor = False
        Me.RdBtn_FXReadMMUp.Visible = False
        '
        'Lbl_MdRtuFc04SamplingSec
        '
        Me.Lbl_MdRtuFc04SamplingSec.AutoSize = True
        Me.Lbl_MdRtuFc04SamplingSec.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdRtuFc04SamplingSec.Location = New System.Drawing.Point(12, 325)
        Me.Lbl_MdRtuFc04SamplingSec.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdRtuFc04SamplingSec.Name = "Lbl_MdRtuFc04SamplingSec"
        Me.Lbl_MdRtuFc04SamplingSec.Size = New System.Drawing.Size(77, 32)
        Me.Lbl_MdRtuFc04SamplingSec.TabIndex = 146
        Me.Lbl_MdRtuFc04SamplingSec.Text = "Continuous " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Interval"
        Me.Lbl_MdRtuFc04SamplingSec.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NmrUD_FXReadMMSamplingSec
        '
        Me.NmrUD_FXReadMMSamplingSec.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_FXReadMMSamplingSec.Location = New System.Drawing.Point(12, 370)
        Me.NmrUD_FXReadMMSamplingSec.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_FXReadMMSamplingSec.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NmrUD_FXReadMMSamplingSec.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_FXReadMMSamplingSec.Name = "NmrUD_FXReadMMSamplingSec"
        Me.NmrUD_FXReadMMSamplingSec.Size = New System.Drawing.Size(58, 26)
        Me.NmrUD_FXReadMMSamplingSec.TabIndex = 145
        Me.NmrUD_FXReadMMSamplingSec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_FXReadMMSamplingSec.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Txt_FXReadMMSaveFileName
        '
        Me.Txt_FXReadMMSaveFileName.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FXReadMMSaveFileName.Location = New System.Drawing.Point(291, 389)
        Me.Txt_FXReadMMSaveFileName.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FXReadMMSaveFileName.Name = "Txt_FXReadMMSaveFileName"
        Me.Txt_FXReadMMSaveFileName.ReadOnly = True
        Me.Txt_FXReadMMSaveFileName.Size = New System.Drawing.Size(296, 22)
        Me.Txt_FXReadMMSaveFileName.TabIndex = 128
        Me.Txt_FXReadMMSaveFileName.Text = "FX_Read_M_YYYYMMDD_hhmmss.CSV"
        Me.Txt_FXReadMMSaveFileName.Visible = False
        '
        'btn_FXReadMMSaveCsv
        '
        Me.btn_FXReadMMSaveCsv.AutoSize = True
        Me.btn_FXReadMMSaveCsv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_FXReadMMSaveCsv.Location = New System.Drawing.Point(478, 385)
        Me.btn_FXReadMMSaveCsv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.btn_FXReadMMSaveCsv.Name = "btn_FXReadMMSaveCsv"
        Me.btn_FXReadMMSaveCsv.Size = New System.Drawing.Size(92, 30)
        Me.btn_FXReadMMSaveCsv.TabIndex = 127
        Me.btn_FXReadMMSaveCsv.Text = "Save to CSV"
        Me.btn_FXReadMMSaveCsv.UseVisualStyleBackColor = True
        Me.btn_FXReadMMSaveCsv.Visible = False
        '
        'Txt_MdRtuFc04Result1
        '
        Me.Txt_MdRtuFc04Result1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdRtuFc04Result1.Location = New System.Drawing.Point(602, 63)
        Me.Txt_MdRtuFc04Result1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdRtuFc04Result1.Multiline = True
        Me.Txt_MdRtuFc04Result1.Name = "Txt_MdRtuFc04Result1"
        Me.Txt_MdRtuFc04Result1.ReadOnly = True
        Me.Txt_MdRtuFc04Result1.Size = New System.Drawing.Size(75, 164)
        Me.Txt_MdRtuFc04Result1.TabIndex = 95
        Me.Txt_MdRtuFc04Result1.Visible = False
        '
        'Txt_MdRtuFc04ReceiveMsg
        '
        Me.Txt_MdRtuFc04ReceiveMsg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdRtuFc04ReceiveMsg.Location = New System.Drawing.Point(395, 423)
        Me.Txt_MdRtuFc04ReceiveMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdRtuFc04ReceiveMsg.Name = "Txt_MdRtuFc04ReceiveMsg"
        Me.Txt_MdRtuFc04ReceiveMsg.ReadOnly = True
        Me.Txt_MdRtuFc04ReceiveMsg.Size = New System.Drawing.Size(125, 22)
        Me.Txt_MdRtuFc04ReceiveMsg.TabIndex = 94
        Me.Txt_MdRtuFc04ReceiveMsg.Visible = False
        '
        'Txt_RtuFc04SendMsg
        '
        Me.Txt_RtuFc04SendMsg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_RtuFc04SendMsg.Location = New System.Drawing.Point(277, 423)
        Me.Txt_RtuFc04SendMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_RtuFc04SendMsg.Name = "Txt_RtuFc04SendMsg"
        Me.Txt_RtuFc04SendMsg.ReadOnly = True
        Me.Txt_RtuFc04SendMsg.Size = New System.Drawing.Size(108, 22)
        Me.Txt_RtuFc04SendMsg.TabIndex = 93
        Me.Txt_RtuFc04SendMsg.Visible = False
        '
        'Btn_FX_Read_MM
        '
        Me.Btn_FX_Read_MM.AutoSize = True
        Me.Btn_FX_Read_MM.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_FX_Read_MM.Location = New System.Drawing.Point(15, 75)
        Me.Btn_FX_Read_MM.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_FX_Read_MM.Name = "Btn_FX_Read_MM"
        Me.Btn_FX_Read_MM.Size = New System.Drawing.Size(48, 26)
        Me.Btn_FX_Read_MM.TabIndex = 91
        Me.Btn_FX_Read_MM.Text = "Read"
        Me.Btn_FX_Read_MM.UseVisualStyleBackColor = True
        '
        'Lbl_FXReadMMRecordTimesCurrently
        '
        Me.Lbl_FXReadMMRecordTimesCurrently.AutoSize = True
        Me.Lbl_FXReadMMRecordTimesCurrently.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_FXReadMMRecordTimesCurrently.Location = New System.Drawing.Point(127, 395)
        Me.Lbl_FXReadMMRecordTimesCurrently.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FXReadMMRecordTimesCurrently.Name = "Lbl_FXReadMMRecordTimesCurrently"
        Me.Lbl_FXReadMMRecordTimesCurrently.Size = New System.Drawing.Size(72, 16)
        Me.Lbl_FXReadMMRecordTimesCurrently.TabIndex = 90
        Me.Lbl_FXReadMMRecordTimesCurrently.Text = "目前次數"
        Me.Lbl_FXReadMMRecordTimesCurrently.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_FXReadMMRecordTimesCurrently.Visible = False
        '
        'Lbl_MdRtuFc04RecordTimes
        '
        Me.Lbl_MdRtuFc04RecordTimes.AutoSize = True
        Me.Lbl_MdRtuFc04RecordTimes.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdRtuFc04RecordTimes.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MdRtuFc04RecordTimes.Location = New System.Drawing.Point(12, 250)
        Me.Lbl_MdRtuFc04RecordTimes.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdRtuFc04RecordTimes.Name = "Lbl_MdRtuFc04RecordTimes"
        Me.Lbl_MdRtuFc04RecordTimes.Size = New System.Drawing.Size(76, 16)
        Me.Lbl_MdRtuFc04RecordTimes.TabIndex = 88
        Me.Lbl_MdRtuFc04RecordTimes.Text = "連續 次數"
        Me.Lbl_MdRtuFc04RecordTimes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_MdRtuFc04RecordTimes.Visible = False
        '
        'Btn_FXReadMM_ClearDgv
        '
        Me.Btn_FXReadMM_ClearDgv.AutoSize = True
        Me.Btn_FXReadMM_ClearDgv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_FXReadMM_ClearDgv.Location = New System.Drawing.Point(598, 385)
        Me.Btn_FXReadMM_ClearDgv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_FXReadMM_ClearDgv.Name = "Btn_FXReadMM_ClearDgv"
        Me.Btn_FXReadMM_ClearDgv.Size = New System.Drawing.Size(93, 26)
        Me.Btn_FXReadMM_ClearDgv.TabIndex = 71
        Me.Btn_FXReadMM_ClearDgv.Text = "Clear Record"
        Me.Btn_FXReadMM_ClearDgv.UseVisualStyleBackColor = True
        '
        'Dgv_FXReadMM
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Dgv_FXReadMM.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle3
        Me.Dgv_FXReadMM.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_FXReadMM.DefaultCellStyle = DataGridViewCellStyle4
        Me.Dgv_FXReadMM.Location = New System.Drawing.Point(91, 83)
        Me.Dgv_FXReadMM.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Dgv_FXReadMM.Name = "Dgv_FXReadMM"
        Me.Dgv_FXReadMM.RowTemplate.Height = 24
        Me.Dgv_FXReadMM.Size = New System.Drawing.Size(600, 300)
        Me.Dgv_FXReadMM.TabIndex = 70
        '
        'CheckBox_FXReadMM_Log
        '
        Me.CheckBox_FXReadMM_Log.AutoSize = True
        Me.CheckBox_FXReadMM_Log.BackColor = System.Drawing.Color.Silver
        Me.CheckBox_FXReadMM_Log.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_FXReadMM_Log.Location = New System.Drawing.Point(12, 175)
        Me.CheckBox_FXReadMM_Log.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CheckBox_FXReadMM_Log.Name = "CheckBox_FXReadMM_Log"
        Me.CheckBox_FXReadMM_Log.Size = New System.Drawing.Size(95, 20)
        Me.CheckBox_FXReadMM_Log.TabIndex = 8
        Me.CheckBox_FXReadMM_Log.Text = "連續 紀錄"
        Me.CheckBox_FXReadMM_Log.UseVisualStyleBackColor = False
        Me.CheckBox_FXReadMM_Log.Visible = False
        '
        'CheckBox_FXReadMM_Active
        '
        Me.CheckBox_FXReadMM_Active.AutoSize = True
        Me.CheckBox_FXReadMM_Active.BackColor = System.Drawing.Color.Silver
        Me.CheckBox_FXReadMM_Active.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_FXReadMM_Active.Location = New System.Drawing.Point(0, 150)
        Me.CheckBox_FXReadMM_Active.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CheckBox_FXReadMM_Active.Name = "CheckBox_FXReadMM_Active"
        Me.CheckBox_FXReadMM_Active.Size = New System.Drawing.Size(92, 20)
        Me.CheckBox_FXReadMM_Active.TabIndex = 92
        Me.CheckBox_FXReadMM_Active.Text = "Continuous"
        Me.CheckBox_FXReadMM_Active.UseVisualStyleBackColor = False
        '
        'TabPage_FxReadC
        '
        Me.TabPage_FxReadC.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_FxReadC.Controls.Add(Me.GpBox_FXReadCC)
        Me.TabPage_FxReadC.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_FxReadC.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPage_FxReadC.Name = "TabPage_FxReadC"
        Me.TabPage_FxReadC.Size = New System.Drawing.Size(707, 457)
        Me.TabPage_FxReadC.TabIndex = 11
        Me.TabPage_FxReadC.Text = "   C   "
        '
        'GpBox_FXReadCC
        '
        Me.GpBox_FXReadCC.BackColor = System.Drawing.SystemColors.Control
        Me.GpBox_FXReadCC.Controls.Add(Me.Txt_Receive2_CC)
        Me.GpBox_FXReadCC.Controls.Add(Me.Txt_Receive_CC)
        Me.GpBox_FXReadCC.Controls.Add(Me.Txt_CCnumber)
        Me.GpBox_FXReadCC.Controls.Add(Me.Txt_send_CC)
        Me.GpBox_FXReadCC.Controls.Add(Me.Lbl_FX_CheckSum_CC)
        Me.GpBox_FXReadCC.Controls.Add(Me.Lbl_FX_ETX_CC)
        Me.GpBox_FXReadCC.Controls.Add(Me.Txt_FX_CheckSum_CC)
        Me.GpBox_FXReadCC.Controls.Add(Me.Txt_FX_ETX_CC)
        Me.GpBox_FXReadCC.Controls.Add(Me.NmrUD_FX_qty_CC)
        Me.GpBox_FXReadCC.Controls.Add(Me.NmrUD_FX_Address_CC)
        Me.GpBox_FXReadCC.Controls.Add(Me.Lbl_FX_qty_CC)
        Me.GpBox_FXReadCC.Controls.Add(Me.Lbl_FX_Address_CC)
        Me.GpBox_FXReadCC.Controls.Add(Me.Lbl_FX_Read_CC)
        Me.GpBox_FXReadCC.Controls.Add(Me.Lbl_FX_STX_CC)
        Me.GpBox_FXReadCC.Controls.Add(Me.Txt_FX_Read_CC)
        Me.GpBox_FXReadCC.Controls.Add(Me.Txt_FX_STX_CC)
        Me.GpBox_FXReadCC.Controls.Add(Me.NmrUD_FXReadCCTime)
        Me.GpBox_FXReadCC.Controls.Add(Me.CkBox_FXReadCCAutoSaveCsv)
        Me.GpBox_FXReadCC.Controls.Add(Me.RdBtn_FXReadCCDown)
        Me.GpBox_FXReadCC.Controls.Add(Me.RdBtn_FXReadCCUp)
        Me.GpBox_FXReadCC.Controls.Add(Me.Lbl_MFXReadCCSamplingSec)
        Me.GpBox_FXReadCC.Controls.Add(Me.NmrUD_FXReadCCSamplingSec)
        Me.GpBox_FXReadCC.Controls.Add(Me.Txt_FXReadCCSaveFileName)
        Me.GpBox_FXReadCC.Controls.Add(Me.btn_FXReadCCSaveCsv)
        Me.GpBox_FXReadCC.Controls.Add(Me.Txt_FXReadCCResult1)
        Me.GpBox_FXReadCC.Controls.Add(Me.Txt_FXReadCCReceiveMsg)
        Me.GpBox_FXReadCC.Controls.Add(Me.Txt_FXReadCCSendMsg)
        Me.GpBox_FXReadCC.Controls.Add(Me.Btn_FX_Read_CC)
        Me.GpBox_FXReadCC.Controls.Add(Me.Lbl_FXReadCCRecordTimesCurrently)
        Me.GpBox_FXReadCC.Controls.Add(Me.Lbl_FXReadCCRecordTimes)
        Me.GpBox_FXReadCC.Controls.Add(Me.Btn_FXReadCC_ClearDgv)
        Me.GpBox_FXReadCC.Controls.Add(Me.Dgv_FXReadCC)
        Me.GpBox_FXReadCC.Controls.Add(Me.CheckBox_FXReadCC_Log)
        Me.GpBox_FXReadCC.Controls.Add(Me.CheckBox_FXReadCC_Active)
        Me.GpBox_FXReadCC.Location = New System.Drawing.Point(8, 10)
        Me.GpBox_FXReadCC.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GpBox_FXReadCC.Name = "GpBox_FXReadCC"
        Me.GpBox_FXReadCC.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GpBox_FXReadCC.Size = New System.Drawing.Size(700, 450)
        Me.GpBox_FXReadCC.TabIndex = 76
        Me.GpBox_FXReadCC.TabStop = False
        Me.GpBox_FXReadCC.Text = "Read C"
        '
        'Txt_Receive2_CC
        '
        Me.Txt_Receive2_CC.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Receive2_CC.Location = New System.Drawing.Point(453, 52)
        Me.Txt_Receive2_CC.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_Receive2_CC.Name = "Txt_Receive2_CC"
        Me.Txt_Receive2_CC.Size = New System.Drawing.Size(251, 22)
        Me.Txt_Receive2_CC.TabIndex = 166
        Me.Txt_Receive2_CC.Visible = False
        '
        'Txt_Receive_CC
        '
        Me.Txt_Receive_CC.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Receive_CC.Location = New System.Drawing.Point(453, 35)
        Me.Txt_Receive_CC.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_Receive_CC.MaxLength = 2000
        Me.Txt_Receive_CC.Name = "Txt_Receive_CC"
        Me.Txt_Receive_CC.Size = New System.Drawing.Size(251, 22)
        Me.Txt_Receive_CC.TabIndex = 165
        Me.Txt_Receive_CC.Visible = False
        '
        'Txt_CCnumber
        '
        Me.Txt_CCnumber.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_CCnumber.Location = New System.Drawing.Point(410, 52)
        Me.Txt_CCnumber.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_CCnumber.MaxLength = 2000
        Me.Txt_CCnumber.Name = "Txt_CCnumber"
        Me.Txt_CCnumber.Size = New System.Drawing.Size(72, 22)
        Me.Txt_CCnumber.TabIndex = 164
        Me.Txt_CCnumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_CCnumber.Visible = False
        '
        'Txt_send_CC
        '
        Me.Txt_send_CC.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_send_CC.Location = New System.Drawing.Point(453, 16)
        Me.Txt_send_CC.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_send_CC.MaxLength = 2000
        Me.Txt_send_CC.Name = "Txt_send_CC"
        Me.Txt_send_CC.Size = New System.Drawing.Size(251, 22)
        Me.Txt_send_CC.TabIndex = 163
        Me.Txt_send_CC.Visible = False
        '
        'Lbl_FX_CheckSum_CC
        '
        Me.Lbl_FX_CheckSum_CC.AutoSize = True
        Me.Lbl_FX_CheckSum_CC.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX_CheckSum_CC.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FX_CheckSum_CC.Location = New System.Drawing.Point(299, 23)
        Me.Lbl_FX_CheckSum_CC.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX_CheckSum_CC.Name = "Lbl_FX_CheckSum_CC"
        Me.Lbl_FX_CheckSum_CC.Size = New System.Drawing.Size(72, 16)
        Me.Lbl_FX_CheckSum_CC.TabIndex = 162
        Me.Lbl_FX_CheckSum_CC.Text = "CheckSum"
        Me.Lbl_FX_CheckSum_CC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_FX_CheckSum_CC.Visible = False
        '
        'Lbl_FX_ETX_CC
        '
        Me.Lbl_FX_ETX_CC.AutoSize = True
        Me.Lbl_FX_ETX_CC.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX_ETX_CC.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FX_ETX_CC.Location = New System.Drawing.Point(247, 23)
        Me.Lbl_FX_ETX_CC.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX_ETX_CC.Name = "Lbl_FX_ETX_CC"
        Me.Lbl_FX_ETX_CC.Size = New System.Drawing.Size(40, 16)
        Me.Lbl_FX_ETX_CC.TabIndex = 161
        Me.Lbl_FX_ETX_CC.Text = "尾碼"
        Me.Lbl_FX_ETX_CC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_FX_ETX_CC.Visible = False
        '
        'Txt_FX_CheckSum_CC
        '
        Me.Txt_FX_CheckSum_CC.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX_CheckSum_CC.Location = New System.Drawing.Point(301, 46)
        Me.Txt_FX_CheckSum_CC.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX_CheckSum_CC.MaxLength = 2000
        Me.Txt_FX_CheckSum_CC.Name = "Txt_FX_CheckSum_CC"
        Me.Txt_FX_CheckSum_CC.Size = New System.Drawing.Size(72, 22)
        Me.Txt_FX_CheckSum_CC.TabIndex = 155
        Me.Txt_FX_CheckSum_CC.Visible = False
        '
        'Txt_FX_ETX_CC
        '
        Me.Txt_FX_ETX_CC.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_FX_ETX_CC.Enabled = False
        Me.Txt_FX_ETX_CC.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX_ETX_CC.Location = New System.Drawing.Point(249, 46)
        Me.Txt_FX_ETX_CC.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX_ETX_CC.Name = "Txt_FX_ETX_CC"
        Me.Txt_FX_ETX_CC.Size = New System.Drawing.Size(35, 22)
        Me.Txt_FX_ETX_CC.TabIndex = 160
        Me.Txt_FX_ETX_CC.Text = "03"
        Me.Txt_FX_ETX_CC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_FX_ETX_CC.Visible = False
        '
        'NmrUD_FX_qty_CC
        '
        Me.NmrUD_FX_qty_CC.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_FX_qty_CC.Location = New System.Drawing.Point(163, 46)
        Me.NmrUD_FX_qty_CC.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_FX_qty_CC.Maximum = New Decimal(New Integer() {32, 0, 0, 0})
        Me.NmrUD_FX_qty_CC.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_FX_qty_CC.Name = "NmrUD_FX_qty_CC"
        Me.NmrUD_FX_qty_CC.Size = New System.Drawing.Size(62, 22)
        Me.NmrUD_FX_qty_CC.TabIndex = 159
        Me.NmrUD_FX_qty_CC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_FX_qty_CC.Value = New Decimal(New Integer() {32, 0, 0, 0})
        Me.NmrUD_FX_qty_CC.Visible = False
        '
        'NmrUD_FX_Address_CC
        '
        Me.NmrUD_FX_Address_CC.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_FX_Address_CC.Location = New System.Drawing.Point(84, 46)
        Me.NmrUD_FX_Address_CC.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_FX_Address_CC.Maximum = New Decimal(New Integer() {7600, 0, 0, 0})
        Me.NmrUD_FX_Address_CC.Name = "NmrUD_FX_Address_CC"
        Me.NmrUD_FX_Address_CC.Size = New System.Drawing.Size(62, 22)
        Me.NmrUD_FX_Address_CC.TabIndex = 158
        Me.NmrUD_FX_Address_CC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_FX_Address_CC.Visible = False
        '
        'Lbl_FX_qty_CC
        '
        Me.Lbl_FX_qty_CC.AutoSize = True
        Me.Lbl_FX_qty_CC.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX_qty_CC.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FX_qty_CC.Location = New System.Drawing.Point(161, 23)
        Me.Lbl_FX_qty_CC.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX_qty_CC.Name = "Lbl_FX_qty_CC"
        Me.Lbl_FX_qty_CC.Size = New System.Drawing.Size(74, 16)
        Me.Lbl_FX_qty_CC.TabIndex = 157
        Me.Lbl_FX_qty_CC.Text = "Qty ( byte )"
        Me.Lbl_FX_qty_CC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_FX_qty_CC.Visible = False
        '
        'Lbl_FX_Address_CC
        '
        Me.Lbl_FX_Address_CC.AutoSize = True
        Me.Lbl_FX_Address_CC.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX_Address_CC.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FX_Address_CC.Location = New System.Drawing.Point(82, 23)
        Me.Lbl_FX_Address_CC.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX_Address_CC.Name = "Lbl_FX_Address_CC"
        Me.Lbl_FX_Address_CC.Size = New System.Drawing.Size(56, 16)
        Me.Lbl_FX_Address_CC.TabIndex = 156
        Me.Lbl_FX_Address_CC.Text = "Address"
        Me.Lbl_FX_Address_CC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_FX_Address_CC.Visible = False
        '
        'Lbl_FX_Read_CC
        '
        Me.Lbl_FX_Read_CC.AutoSize = True
        Me.Lbl_FX_Read_CC.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX_Read_CC.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FX_Read_CC.Location = New System.Drawing.Point(60, 23)
        Me.Lbl_FX_Read_CC.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX_Read_CC.Name = "Lbl_FX_Read_CC"
        Me.Lbl_FX_Read_CC.Size = New System.Drawing.Size(24, 16)
        Me.Lbl_FX_Read_CC.TabIndex = 154
        Me.Lbl_FX_Read_CC.Text = "讀"
        Me.Lbl_FX_Read_CC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_FX_Read_CC.Visible = False
        '
        'Lbl_FX_STX_CC
        '
        Me.Lbl_FX_STX_CC.AutoSize = True
        Me.Lbl_FX_STX_CC.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX_STX_CC.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FX_STX_CC.Location = New System.Drawing.Point(19, 23)
        Me.Lbl_FX_STX_CC.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX_STX_CC.Name = "Lbl_FX_STX_CC"
        Me.Lbl_FX_STX_CC.Size = New System.Drawing.Size(40, 16)
        Me.Lbl_FX_STX_CC.TabIndex = 153
        Me.Lbl_FX_STX_CC.Text = "頭碼"
        Me.Lbl_FX_STX_CC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_FX_STX_CC.Visible = False
        '
        'Txt_FX_Read_CC
        '
        Me.Txt_FX_Read_CC.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX_Read_CC.Location = New System.Drawing.Point(60, 46)
        Me.Txt_FX_Read_CC.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX_Read_CC.Name = "Txt_FX_Read_CC"
        Me.Txt_FX_Read_CC.ReadOnly = True
        Me.Txt_FX_Read_CC.Size = New System.Drawing.Size(20, 22)
        Me.Txt_FX_Read_CC.TabIndex = 152
        Me.Txt_FX_Read_CC.Text = "0"
        Me.Txt_FX_Read_CC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_FX_Read_CC.Visible = False
        '
        'Txt_FX_STX_CC
        '
        Me.Txt_FX_STX_CC.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_FX_STX_CC.Enabled = False
        Me.Txt_FX_STX_CC.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX_STX_CC.Location = New System.Drawing.Point(19, 46)
        Me.Txt_FX_STX_CC.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX_STX_CC.Name = "Txt_FX_STX_CC"
        Me.Txt_FX_STX_CC.Size = New System.Drawing.Size(33, 22)
        Me.Txt_FX_STX_CC.TabIndex = 151
        Me.Txt_FX_STX_CC.Text = "02"
        Me.Txt_FX_STX_CC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_FX_STX_CC.Visible = False
        '
        'NmrUD_FXReadCCTime
        '
        Me.NmrUD_FXReadCCTime.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_FXReadCCTime.Location = New System.Drawing.Point(12, 275)
        Me.NmrUD_FXReadCCTime.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_FXReadCCTime.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.NmrUD_FXReadCCTime.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_FXReadCCTime.Name = "NmrUD_FXReadCCTime"
        Me.NmrUD_FXReadCCTime.Size = New System.Drawing.Size(58, 22)
        Me.NmrUD_FXReadCCTime.TabIndex = 150
        Me.NmrUD_FXReadCCTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_FXReadCCTime.Value = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NmrUD_FXReadCCTime.Visible = False
        '
        'CkBox_FXReadCCAutoSaveCsv
        '
        Me.CkBox_FXReadCCAutoSaveCsv.AutoSize = True
        Me.CkBox_FXReadCCAutoSaveCsv.BackColor = System.Drawing.Color.Silver
        Me.CkBox_FXReadCCAutoSaveCsv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkBox_FXReadCCAutoSaveCsv.Location = New System.Drawing.Point(200, 400)
        Me.CkBox_FXReadCCAutoSaveCsv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CkBox_FXReadCCAutoSaveCsv.Name = "CkBox_FXReadCCAutoSaveCsv"
        Me.CkBox_FXReadCCAutoSaveCsv.Size = New System.Drawing.Size(91, 20)
        Me.CkBox_FXReadCCAutoSaveCsv.TabIndex = 149
        Me.CkBox_FXReadCCAutoSaveCsv.Text = "自動存檔"
        Me.CkBox_FXReadCCAutoSaveCsv.UseVisualStyleBackColor = False
        Me.CkBox_FXReadCCAutoSaveCsv.Visible = False
        '
        'RdBtn_FXReadCCDown
        '
        Me.RdBtn_FXReadCCDown.AutoSize = True
    End Sub

End Class
