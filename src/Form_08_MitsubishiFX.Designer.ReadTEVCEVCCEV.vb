Partial Class Form_08_MitsubishiFX
    Inherits System.Windows.Forms.Form

    'NOTE: 以下為設計工具所需的程序
    '可以使用設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim DataGridViewCellStyle97 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle98 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle99 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle100 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'Lbl_FX_STX_TEV
        '
        Me.Lbl_FX_STX_TEV.Text = "頭碼"
        Me.Lbl_FX_STX_TEV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_FX_STX_TEV.Visible = False
        '
        'Txt_FX_Read_TEV
        '
        Me.Txt_FX_Read_TEV.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX_Read_TEV.Location = New System.Drawing.Point(60, 46)
        Me.Txt_FX_Read_TEV.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX_Read_TEV.Name = "Txt_FX_Read_TEV"
        Me.Txt_FX_Read_TEV.ReadOnly = True
        Me.Txt_FX_Read_TEV.Size = New System.Drawing.Size(20, 26)
        Me.Txt_FX_Read_TEV.TabIndex = 152
        Me.Txt_FX_Read_TEV.Text = "0"
        Me.Txt_FX_Read_TEV.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_FX_Read_TEV.Visible = False
        '
        'Txt_FX_STX_TEV
        '
        Me.Txt_FX_STX_TEV.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_FX_STX_TEV.Enabled = False
        Me.Txt_FX_STX_TEV.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX_STX_TEV.Location = New System.Drawing.Point(19, 46)
        Me.Txt_FX_STX_TEV.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX_STX_TEV.Name = "Txt_FX_STX_TEV"
        Me.Txt_FX_STX_TEV.Size = New System.Drawing.Size(33, 26)
        Me.Txt_FX_STX_TEV.TabIndex = 151
        Me.Txt_FX_STX_TEV.Text = "02"
        Me.Txt_FX_STX_TEV.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_FX_STX_TEV.Visible = False
        '
        'NmrUD_FXReadTEVTime
        '
        Me.NmrUD_FXReadTEVTime.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_FXReadTEVTime.Location = New System.Drawing.Point(12, 275)
        Me.NmrUD_FXReadTEVTime.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_FXReadTEVTime.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.NmrUD_FXReadTEVTime.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_FXReadTEVTime.Name = "NmrUD_FXReadTEVTime"
        Me.NmrUD_FXReadTEVTime.Size = New System.Drawing.Size(58, 22)
        Me.NmrUD_FXReadTEVTime.TabIndex = 150
        Me.NmrUD_FXReadTEVTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_FXReadTEVTime.Value = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NmrUD_FXReadTEVTime.Visible = False
        '
        'CkBox_FXReadTEVAutoSaveCsv
        '
        Me.CkBox_FXReadTEVAutoSaveCsv.AutoSize = True
        Me.CkBox_FXReadTEVAutoSaveCsv.BackColor = System.Drawing.Color.Silver
        Me.CkBox_FXReadTEVAutoSaveCsv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkBox_FXReadTEVAutoSaveCsv.Location = New System.Drawing.Point(214, 389)
        Me.CkBox_FXReadTEVAutoSaveCsv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CkBox_FXReadTEVAutoSaveCsv.Name = "CkBox_FXReadTEVAutoSaveCsv"
        Me.CkBox_FXReadTEVAutoSaveCsv.Size = New System.Drawing.Size(91, 20)
        Me.CkBox_FXReadTEVAutoSaveCsv.TabIndex = 149
        Me.CkBox_FXReadTEVAutoSaveCsv.Text = "自動存檔"
        Me.CkBox_FXReadTEVAutoSaveCsv.UseVisualStyleBackColor = False
        Me.CkBox_FXReadTEVAutoSaveCsv.Visible = False
        '
        'RdBtn_FXReadTEVDown
        '
        Me.RdBtn_FXReadTEVDown.AutoSize = True
        Me.RdBtn_FXReadTEVDown.BackColor = System.Drawing.SystemColors.Control
        Me.RdBtn_FXReadTEVDown.Checked = True
        Me.RdBtn_FXReadTEVDown.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RdBtn_FXReadTEVDown.Location = New System.Drawing.Point(12, 410)
        Me.RdBtn_FXReadTEVDown.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.RdBtn_FXReadTEVDown.Name = "RdBtn_FXReadTEVDown"
        Me.RdBtn_FXReadTEVDown.Size = New System.Drawing.Size(94, 20)
        Me.RdBtn_FXReadTEVDown.TabIndex = 148
        Me.RdBtn_FXReadTEVDown.TabStop = True
        Me.RdBtn_FXReadTEVDown.Text = "最新 置底"
        Me.RdBtn_FXReadTEVDown.UseVisualStyleBackColor = False
        Me.RdBtn_FXReadTEVDown.Visible = False
        '
        'RdBtn_FXReadTEVUp
        '
        Me.RdBtn_FXReadTEVUp.AutoSize = True
        Me.RdBtn_FXReadTEVUp.BackColor = System.Drawing.SystemColors.Control
        Me.RdBtn_FXReadTEVUp.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RdBtn_FXReadTEVUp.Location = New System.Drawing.Point(12, 115)
        Me.RdBtn_FXReadTEVUp.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.RdBtn_FXReadTEVUp.Name = "RdBtn_FXReadTEVUp"
        Me.RdBtn_FXReadTEVUp.Size = New System.Drawing.Size(94, 20)
        Me.RdBtn_FXReadTEVUp.TabIndex = 147
        Me.RdBtn_FXReadTEVUp.Text = "最新 置頂"
        Me.RdBtn_FXReadTEVUp.UseVisualStyleBackColor = False
        Me.RdBtn_FXReadTEVUp.Visible = False
        '
        'Lbl_MFXReadTEVSamplingSec
        '
        Me.Lbl_MFXReadTEVSamplingSec.AutoSize = True
        Me.Lbl_MFXReadTEVSamplingSec.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MFXReadTEVSamplingSec.Location = New System.Drawing.Point(12, 325)
        Me.Lbl_MFXReadTEVSamplingSec.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MFXReadTEVSamplingSec.Name = "Lbl_MFXReadTEVSamplingSec"
        Me.Lbl_MFXReadTEVSamplingSec.Size = New System.Drawing.Size(77, 32)
        Me.Lbl_MFXReadTEVSamplingSec.TabIndex = 146
        Me.Lbl_MFXReadTEVSamplingSec.Text = "Continuous " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Interval"
        Me.Lbl_MFXReadTEVSamplingSec.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NmrUD_FXReadTEVSamplingSec
        '
        Me.NmrUD_FXReadTEVSamplingSec.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_FXReadTEVSamplingSec.Location = New System.Drawing.Point(12, 370)
        Me.NmrUD_FXReadTEVSamplingSec.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_FXReadTEVSamplingSec.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NmrUD_FXReadTEVSamplingSec.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_FXReadTEVSamplingSec.Name = "NmrUD_FXReadTEVSamplingSec"
        Me.NmrUD_FXReadTEVSamplingSec.Size = New System.Drawing.Size(58, 26)
        Me.NmrUD_FXReadTEVSamplingSec.TabIndex = 145
        Me.NmrUD_FXReadTEVSamplingSec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_FXReadTEVSamplingSec.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Txt_FXReadTEVSaveFileName
        '
        Me.Txt_FXReadTEVSaveFileName.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FXReadTEVSaveFileName.Location = New System.Drawing.Point(291, 389)
        Me.Txt_FXReadTEVSaveFileName.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FXReadTEVSaveFileName.Name = "Txt_FXReadTEVSaveFileName"
        Me.Txt_FXReadTEVSaveFileName.ReadOnly = True
        Me.Txt_FXReadTEVSaveFileName.Size = New System.Drawing.Size(296, 22)
        Me.Txt_FXReadTEVSaveFileName.TabIndex = 128
        Me.Txt_FXReadTEVSaveFileName.Text = "FX_Read_TEV_YYYYMMDD_hhmmss.CSV"
        Me.Txt_FXReadTEVSaveFileName.Visible = False
        '
        'btn_FXReadTEVSaveCsv
        '
        Me.btn_FXReadTEVSaveCsv.AutoSize = True
        Me.btn_FXReadTEVSaveCsv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_FXReadTEVSaveCsv.Location = New System.Drawing.Point(458, 405)
        Me.btn_FXReadTEVSaveCsv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.btn_FXReadTEVSaveCsv.Name = "btn_FXReadTEVSaveCsv"
        Me.btn_FXReadTEVSaveCsv.Size = New System.Drawing.Size(92, 30)
        Me.btn_FXReadTEVSaveCsv.TabIndex = 127
        Me.btn_FXReadTEVSaveCsv.Text = "Save to CSV"
        Me.btn_FXReadTEVSaveCsv.UseVisualStyleBackColor = True
        Me.btn_FXReadTEVSaveCsv.Visible = False
        '
        'Txt_FXReadTEVResult1
        '
        Me.Txt_FXReadTEVResult1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FXReadTEVResult1.Location = New System.Drawing.Point(623, 69)
        Me.Txt_FXReadTEVResult1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FXReadTEVResult1.Multiline = True
        Me.Txt_FXReadTEVResult1.Name = "Txt_FXReadTEVResult1"
        Me.Txt_FXReadTEVResult1.ReadOnly = True
        Me.Txt_FXReadTEVResult1.Size = New System.Drawing.Size(75, 164)
        Me.Txt_FXReadTEVResult1.TabIndex = 95
        Me.Txt_FXReadTEVResult1.Visible = False
        '
        'Txt_FXReadTEVReceiveMsg
        '
        Me.Txt_FXReadTEVReceiveMsg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FXReadTEVReceiveMsg.Location = New System.Drawing.Point(322, 422)
        Me.Txt_FXReadTEVReceiveMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FXReadTEVReceiveMsg.Name = "Txt_FXReadTEVReceiveMsg"
        Me.Txt_FXReadTEVReceiveMsg.ReadOnly = True
        Me.Txt_FXReadTEVReceiveMsg.Size = New System.Drawing.Size(145, 22)
        Me.Txt_FXReadTEVReceiveMsg.TabIndex = 94
        Me.Txt_FXReadTEVReceiveMsg.Visible = False
        '
        'Txt_FXReadTEVSendMsg
        '
        Me.Txt_FXReadTEVSendMsg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FXReadTEVSendMsg.Location = New System.Drawing.Point(118, 426)
        Me.Txt_FXReadTEVSendMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FXReadTEVSendMsg.Name = "Txt_FXReadTEVSendMsg"
        Me.Txt_FXReadTEVSendMsg.ReadOnly = True
        Me.Txt_FXReadTEVSendMsg.Size = New System.Drawing.Size(81, 22)
        Me.Txt_FXReadTEVSendMsg.TabIndex = 93
        Me.Txt_FXReadTEVSendMsg.Visible = False
        '
        'Btn_FX_Read_TEV
        '
        Me.Btn_FX_Read_TEV.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_FX_Read_TEV.Location = New System.Drawing.Point(15, 75)
        Me.Btn_FX_Read_TEV.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_FX_Read_TEV.Name = "Btn_FX_Read_TEV"
        Me.Btn_FX_Read_TEV.Size = New System.Drawing.Size(48, 26)
        Me.Btn_FX_Read_TEV.TabIndex = 91
        Me.Btn_FX_Read_TEV.Text = "Read"
        Me.Btn_FX_Read_TEV.UseVisualStyleBackColor = True
        '
        'Lbl_FXReadTEVRecordTimesCurrently
        '
        Me.Lbl_FXReadTEVRecordTimesCurrently.AutoSize = True
        Me.Lbl_FXReadTEVRecordTimesCurrently.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_FXReadTEVRecordTimesCurrently.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FXReadTEVRecordTimesCurrently.Location = New System.Drawing.Point(118, 393)
        Me.Lbl_FXReadTEVRecordTimesCurrently.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FXReadTEVRecordTimesCurrently.Name = "Lbl_FXReadTEVRecordTimesCurrently"
        Me.Lbl_FXReadTEVRecordTimesCurrently.Size = New System.Drawing.Size(72, 16)
        Me.Lbl_FXReadTEVRecordTimesCurrently.TabIndex = 90
        Me.Lbl_FXReadTEVRecordTimesCurrently.Text = "目前次數"
        Me.Lbl_FXReadTEVRecordTimesCurrently.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_FXReadTEVRecordTimesCurrently.Visible = False
        '
        'Lbl_FXReadTEVRecordTimes
        '
        Me.Lbl_FXReadTEVRecordTimes.AutoSize = True
        Me.Lbl_FXReadTEVRecordTimes.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FXReadTEVRecordTimes.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FXReadTEVRecordTimes.Location = New System.Drawing.Point(12, 250)
        Me.Lbl_FXReadTEVRecordTimes.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FXReadTEVRecordTimes.Name = "Lbl_FXReadTEVRecordTimes"
        Me.Lbl_FXReadTEVRecordTimes.Size = New System.Drawing.Size(76, 16)
        Me.Lbl_FXReadTEVRecordTimes.TabIndex = 88
        Me.Lbl_FXReadTEVRecordTimes.Text = "連續 次數"
        Me.Lbl_FXReadTEVRecordTimes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_FXReadTEVRecordTimes.Visible = False
        '
        'Btn_FXReadTEV_ClearDgv
        '
        Me.Btn_FXReadTEV_ClearDgv.AutoSize = True
        Me.Btn_FXReadTEV_ClearDgv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_FXReadTEV_ClearDgv.Location = New System.Drawing.Point(598, 385)
        Me.Btn_FXReadTEV_ClearDgv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_FXReadTEV_ClearDgv.Name = "Btn_FXReadTEV_ClearDgv"
        Me.Btn_FXReadTEV_ClearDgv.Size = New System.Drawing.Size(93, 26)
        Me.Btn_FXReadTEV_ClearDgv.TabIndex = 71
        Me.Btn_FXReadTEV_ClearDgv.Text = "Clear Record"
        Me.Btn_FXReadTEV_ClearDgv.UseVisualStyleBackColor = True
        '
        'Dgv_FXReadTEV
        '
        DataGridViewCellStyle97.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Dgv_FXReadTEV.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle97
        Me.Dgv_FXReadTEV.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle98.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle98.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle98.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle98.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle98.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle98.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle98.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_FXReadTEV.DefaultCellStyle = DataGridViewCellStyle98
        Me.Dgv_FXReadTEV.Location = New System.Drawing.Point(91, 83)
        Me.Dgv_FXReadTEV.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Dgv_FXReadTEV.Name = "Dgv_FXReadTEV"
        Me.Dgv_FXReadTEV.RowTemplate.Height = 24
        Me.Dgv_FXReadTEV.Size = New System.Drawing.Size(600, 300)
        Me.Dgv_FXReadTEV.TabIndex = 70
        '
        'CheckBox_FXReadTEV_Log
        '
        Me.CheckBox_FXReadTEV_Log.AutoSize = True
        Me.CheckBox_FXReadTEV_Log.BackColor = System.Drawing.Color.Silver
        Me.CheckBox_FXReadTEV_Log.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_FXReadTEV_Log.Location = New System.Drawing.Point(12, 175)
        Me.CheckBox_FXReadTEV_Log.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CheckBox_FXReadTEV_Log.Name = "CheckBox_FXReadTEV_Log"
        Me.CheckBox_FXReadTEV_Log.Size = New System.Drawing.Size(95, 20)
        Me.CheckBox_FXReadTEV_Log.TabIndex = 8
        Me.CheckBox_FXReadTEV_Log.Text = "連續 紀錄"
        Me.CheckBox_FXReadTEV_Log.UseVisualStyleBackColor = False
        Me.CheckBox_FXReadTEV_Log.Visible = False
        '
        'CheckBox_FXReadTEV_Active
        '
        Me.CheckBox_FXReadTEV_Active.AutoSize = True
        Me.CheckBox_FXReadTEV_Active.BackColor = System.Drawing.Color.Silver
        Me.CheckBox_FXReadTEV_Active.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_FXReadTEV_Active.Location = New System.Drawing.Point(0, 150)
        Me.CheckBox_FXReadTEV_Active.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CheckBox_FXReadTEV_Active.Name = "CheckBox_FXReadTEV_Active"
        Me.CheckBox_FXReadTEV_Active.Size = New System.Drawing.Size(92, 20)
        Me.CheckBox_FXReadTEV_Active.TabIndex = 92
        Me.CheckBox_FXReadTEV_Active.Text = "Continuous"
        Me.CheckBox_FXReadTEV_Active.UseVisualStyleBackColor = False
        '
        'TabPage_FxReadCEV
        '
        Me.TabPage_FxReadCEV.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_FxReadCEV.Controls.Add(Me.GpBox_FXReadCEV)
        Me.TabPage_FxReadCEV.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_FxReadCEV.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPage_FxReadCEV.Name = "TabPage_FxReadCEV"
        Me.TabPage_FxReadCEV.Size = New System.Drawing.Size(707, 457)
        Me.TabPage_FxReadCEV.TabIndex = 15
        Me.TabPage_FxReadCEV.Text = "C0~199 "
        '
        'GpBox_FXReadCEV
        '
        Me.GpBox_FXReadCEV.BackColor = System.Drawing.SystemColors.Control
        Me.GpBox_FXReadCEV.Controls.Add(Me.Txt_Receive2_CEV)
        Me.GpBox_FXReadCEV.Controls.Add(Me.Txt_Receive_CEV)
        Me.GpBox_FXReadCEV.Controls.Add(Me.Txt_CEVnumber)
        Me.GpBox_FXReadCEV.Controls.Add(Me.Txt_send_CEV)
        Me.GpBox_FXReadCEV.Controls.Add(Me.Lbl_FX_CheckSum_CEV)
        Me.GpBox_FXReadCEV.Controls.Add(Me.Lbl_FX_ETX_CEV)
        Me.GpBox_FXReadCEV.Controls.Add(Me.Txt_FX_CheckSum_CEV)
        Me.GpBox_FXReadCEV.Controls.Add(Me.Txt_FX_ETX_CEV)
        Me.GpBox_FXReadCEV.Controls.Add(Me.NmrUD_FX_qty_CEV)
        Me.GpBox_FXReadCEV.Controls.Add(Me.NmrUD_FX_Address_CEV)
        Me.GpBox_FXReadCEV.Controls.Add(Me.Lbl_FX_qty_CEV)
        Me.GpBox_FXReadCEV.Controls.Add(Me.Lbl_FX_Address_CEV)
        Me.GpBox_FXReadCEV.Controls.Add(Me.Lbl_FX_Read_CEV)
        Me.GpBox_FXReadCEV.Controls.Add(Me.Lbl_FX_STX_CEV)
        Me.GpBox_FXReadCEV.Controls.Add(Me.Txt_FX_Read_CEV)
        Me.GpBox_FXReadCEV.Controls.Add(Me.Txt_FX_STX_CEV)
        Me.GpBox_FXReadCEV.Controls.Add(Me.NmrUD_FXReadCEVTime)
        Me.GpBox_FXReadCEV.Controls.Add(Me.CkBox_FXReadCEVAutoSaveCsv)
        Me.GpBox_FXReadCEV.Controls.Add(Me.RdBtn_FXReadCEVDown)
        Me.GpBox_FXReadCEV.Controls.Add(Me.RdBtn_FXReadCEVUp)
        Me.GpBox_FXReadCEV.Controls.Add(Me.Lbl_MFXReadCEVSamplingSec)
        Me.GpBox_FXReadCEV.Controls.Add(Me.NmrUD_FXReadCEVSamplingSec)
        Me.GpBox_FXReadCEV.Controls.Add(Me.Txt_FXReadCEVSaveFileName)
        Me.GpBox_FXReadCEV.Controls.Add(Me.btn_FXReadCEVSaveCsv)
        Me.GpBox_FXReadCEV.Controls.Add(Me.Txt_FXReadCEVResult1)
        Me.GpBox_FXReadCEV.Controls.Add(Me.Txt_FXReadCEVReceiveMsg)
        Me.GpBox_FXReadCEV.Controls.Add(Me.Txt_FXReadCEVSendMsg)
        Me.GpBox_FXReadCEV.Controls.Add(Me.Btn_FX_Read_CEV)
        Me.GpBox_FXReadCEV.Controls.Add(Me.Lbl_FXReadCEVRecordTimesCurrently)
        Me.GpBox_FXReadCEV.Controls.Add(Me.Lbl_FXReadCEVRecordTimes)
        Me.GpBox_FXReadCEV.Controls.Add(Me.Btn_FXReadCEV_ClearDgv)
        Me.GpBox_FXReadCEV.Controls.Add(Me.Dgv_FXReadCEV)
        Me.GpBox_FXReadCEV.Controls.Add(Me.CheckBox_FXReadCEV_Log)
        Me.GpBox_FXReadCEV.Controls.Add(Me.CheckBox_FXReadCEV_Active)
        Me.GpBox_FXReadCEV.Location = New System.Drawing.Point(8, 10)
        Me.GpBox_FXReadCEV.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GpBox_FXReadCEV.Name = "GpBox_FXReadCEV"
        Me.GpBox_FXReadCEV.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GpBox_FXReadCEV.Size = New System.Drawing.Size(700, 450)
        Me.GpBox_FXReadCEV.TabIndex = 76
        Me.GpBox_FXReadCEV.TabStop = False
        Me.GpBox_FXReadCEV.Text = "Read C0~C199  Elapsed value"
        '
        'Txt_Receive2_CEV
        '
        Me.Txt_Receive2_CEV.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Receive2_CEV.Location = New System.Drawing.Point(396, 54)
        Me.Txt_Receive2_CEV.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_Receive2_CEV.Name = "Txt_Receive2_CEV"
        Me.Txt_Receive2_CEV.Size = New System.Drawing.Size(251, 22)
        Me.Txt_Receive2_CEV.TabIndex = 166
        Me.Txt_Receive2_CEV.Visible = False
        '
        'Txt_Receive_CEV
        '
        Me.Txt_Receive_CEV.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Receive_CEV.Location = New System.Drawing.Point(396, 37)
        Me.Txt_Receive_CEV.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_Receive_CEV.MaxLength = 2000
        Me.Txt_Receive_CEV.Name = "Txt_Receive_CEV"
        Me.Txt_Receive_CEV.Size = New System.Drawing.Size(251, 22)
        Me.Txt_Receive_CEV.TabIndex = 165
        Me.Txt_Receive_CEV.Visible = False
        '
        'Txt_CEVnumber
        '
        Me.Txt_CEVnumber.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_CEVnumber.Location = New System.Drawing.Point(610, 23)
        Me.Txt_CEVnumber.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_CEVnumber.MaxLength = 2000
        Me.Txt_CEVnumber.Name = "Txt_CEVnumber"
        Me.Txt_CEVnumber.Size = New System.Drawing.Size(72, 22)
        Me.Txt_CEVnumber.TabIndex = 164
        Me.Txt_CEVnumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_CEVnumber.Visible = False
        '
        'Txt_send_CEV
        '
        Me.Txt_send_CEV.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_send_CEV.Location = New System.Drawing.Point(396, 18)
        Me.Txt_send_CEV.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_send_CEV.MaxLength = 2000
        Me.Txt_send_CEV.Name = "Txt_send_CEV"
        Me.Txt_send_CEV.Size = New System.Drawing.Size(251, 22)
        Me.Txt_send_CEV.TabIndex = 163
        Me.Txt_send_CEV.Visible = False
        '
        'Lbl_FX_CheckSum_CEV
        '
        Me.Lbl_FX_CheckSum_CEV.AutoSize = True
        Me.Lbl_FX_CheckSum_CEV.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX_CheckSum_CEV.Location = New System.Drawing.Point(299, 23)
        Me.Lbl_FX_CheckSum_CEV.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX_CheckSum_CEV.Name = "Lbl_FX_CheckSum_CEV"
        Me.Lbl_FX_CheckSum_CEV.Size = New System.Drawing.Size(72, 16)
        Me.Lbl_FX_CheckSum_CEV.TabIndex = 162
        Me.Lbl_FX_CheckSum_CEV.Text = "CheckSum"
        Me.Lbl_FX_CheckSum_CEV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_FX_CheckSum_CEV.Visible = False
        '
        'Lbl_FX_ETX_CEV
        '
        Me.Lbl_FX_ETX_CEV.AutoSize = True
        Me.Lbl_FX_ETX_CEV.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX_ETX_CEV.Location = New System.Drawing.Point(247, 23)
        Me.Lbl_FX_ETX_CEV.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX_ETX_CEV.Name = "Lbl_FX_ETX_CEV"
        Me.Lbl_FX_ETX_CEV.Size = New System.Drawing.Size(40, 16)
        Me.Lbl_FX_ETX_CEV.TabIndex = 161
        Me.Lbl_FX_ETX_CEV.Text = "尾碼"
        Me.Lbl_FX_ETX_CEV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_FX_ETX_CEV.Visible = False
        '
        'Txt_FX_CheckSum_CEV
        '
        Me.Txt_FX_CheckSum_CEV.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX_CheckSum_CEV.Location = New System.Drawing.Point(301, 46)
        Me.Txt_FX_CheckSum_CEV.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX_CheckSum_CEV.MaxLength = 2000
        Me.Txt_FX_CheckSum_CEV.Name = "Txt_FX_CheckSum_CEV"
        Me.Txt_FX_CheckSum_CEV.Size = New System.Drawing.Size(72, 32)
        Me.Txt_FX_CheckSum_CEV.TabIndex = 155
        Me.Txt_FX_CheckSum_CEV.Visible = False
        '
        'Txt_FX_ETX_CEV
        '
        Me.Txt_FX_ETX_CEV.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_FX_ETX_CEV.Enabled = False
        Me.Txt_FX_ETX_CEV.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX_ETX_CEV.Location = New System.Drawing.Point(249, 46)
        Me.Txt_FX_ETX_CEV.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX_ETX_CEV.Name = "Txt_FX_ETX_CEV"
        Me.Txt_FX_ETX_CEV.Size = New System.Drawing.Size(35, 26)
        Me.Txt_FX_ETX_CEV.TabIndex = 160
        Me.Txt_FX_ETX_CEV.Text = "03"
        Me.Txt_FX_ETX_CEV.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_FX_ETX_CEV.Visible = False
        '
        'NmrUD_FX_qty_CEV
        '
        Me.NmrUD_FX_qty_CEV.Enabled = False
        Me.NmrUD_FX_qty_CEV.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_FX_qty_CEV.Location = New System.Drawing.Point(163, 46)
        Me.NmrUD_FX_qty_CEV.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_FX_qty_CEV.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NmrUD_FX_qty_CEV.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_FX_qty_CEV.Name = "NmrUD_FX_qty_CEV"
        Me.NmrUD_FX_qty_CEV.Size = New System.Drawing.Size(62, 26)
        Me.NmrUD_FX_qty_CEV.TabIndex = 159
        Me.NmrUD_FX_qty_CEV.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_FX_qty_CEV.Value = New Decimal(New Integer() {127, 0, 0, 0})
        '
        'NmrUD_FX_Address_CEV
        '
        Me.NmrUD_FX_Address_CEV.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_FX_Address_CEV.Location = New System.Drawing.Point(91, 46)
        Me.NmrUD_FX_Address_CEV.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_FX_Address_CEV.Maximum = New Decimal(New Integer() {73, 0, 0, 0})
        Me.NmrUD_FX_Address_CEV.Name = "NmrUD_FX_Address_CEV"
        Me.NmrUD_FX_Address_CEV.Size = New System.Drawing.Size(62, 26)
        Me.NmrUD_FX_Address_CEV.TabIndex = 158
        Me.NmrUD_FX_Address_CEV.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_FX_qty_CEV
        '
        Me.Lbl_FX_qty_CEV.AutoSize = True
        Me.Lbl_FX_qty_CEV.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX_qty_CEV.Location = New System.Drawing.Point(161, 23)
        Me.Lbl_FX_qty_CEV.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX_qty_CEV.Name = "Lbl_FX_qty_CEV"
        Me.Lbl_FX_qty_CEV.Size = New System.Drawing.Size(29, 16)
        Me.Lbl_FX_qty_CEV.TabIndex = 157
        Me.Lbl_FX_qty_CEV.Text = "Qty"
        Me.Lbl_FX_qty_CEV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_FX_Address_CEV
        '
        Me.Lbl_FX_Address_CEV.AutoSize = True
        Me.Lbl_FX_Address_CEV.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX_Address_CEV.Location = New System.Drawing.Point(89, 23)
        Me.Lbl_FX_Address_CEV.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX_Address_CEV.Name = "Lbl_FX_Address_CEV"
        Me.Lbl_FX_Address_CEV.Size = New System.Drawing.Size(56, 16)
        Me.Lbl_FX_Address_CEV.TabIndex = 156
        Me.Lbl_FX_Address_CEV.Text = "Address"
        Me.Lbl_FX_Address_CEV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_FX_Read_CEV
        '
        Me.Lbl_FX_Read_CEV.AutoSize = True
        Me.Lbl_FX_Read_CEV.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX_Read_CEV.Location = New System.Drawing.Point(60, 23)
        Me.Lbl_FX_Read_CEV.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX_Read_CEV.Name = "Lbl_FX_Read_CEV"
        Me.Lbl_FX_Read_CEV.Size = New System.Drawing.Size(24, 16)
        Me.Lbl_FX_Read_CEV.TabIndex = 154
        Me.Lbl_FX_Read_CEV.Text = "讀"
        Me.Lbl_FX_Read_CEV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_FX_Read_CEV.Visible = False
        '
        'Lbl_FX_STX_CEV
        '
        Me.Lbl_FX_STX_CEV.AutoSize = True
        Me.Lbl_FX_STX_CEV.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX_STX_CEV.Location = New System.Drawing.Point(19, 23)
        Me.Lbl_FX_STX_CEV.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX_STX_CEV.Name = "Lbl_FX_STX_CEV"
        Me.Lbl_FX_STX_CEV.Size = New System.Drawing.Size(40, 16)
        Me.Lbl_FX_STX_CEV.TabIndex = 153
        Me.Lbl_FX_STX_CEV.Text = "頭碼"
        Me.Lbl_FX_STX_CEV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_FX_STX_CEV.Visible = False
        '
        'Txt_FX_Read_CEV
        '
        Me.Txt_FX_Read_CEV.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX_Read_CEV.Location = New System.Drawing.Point(60, 46)
        Me.Txt_FX_Read_CEV.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX_Read_CEV.Name = "Txt_FX_Read_CEV"
        Me.Txt_FX_Read_CEV.ReadOnly = True
        Me.Txt_FX_Read_CEV.Size = New System.Drawing.Size(20, 26)
        Me.Txt_FX_Read_CEV.TabIndex = 152
        Me.Txt_FX_Read_CEV.Text = "0"
        Me.Txt_FX_Read_CEV.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_FX_Read_CEV.Visible = False
        '
        'Txt_FX_STX_CEV
        '
        Me.Txt_FX_STX_CEV.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_FX_STX_CEV.Enabled = False
        Me.Txt_FX_STX_CEV.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX_STX_CEV.Location = New System.Drawing.Point(19, 46)
        Me.Txt_FX_STX_CEV.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX_STX_CEV.Name = "Txt_FX_STX_CEV"
        Me.Txt_FX_STX_CEV.Size = New System.Drawing.Size(33, 26)
        Me.Txt_FX_STX_CEV.TabIndex = 151
        Me.Txt_FX_STX_CEV.Text = "02"
        Me.Txt_FX_STX_CEV.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_FX_STX_CEV.Visible = False
        '
        'NmrUD_FXReadCEVTime
        '
        Me.NmrUD_FXReadCEVTime.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_FXReadCEVTime.Location = New System.Drawing.Point(12, 275)
        Me.NmrUD_FXReadCEVTime.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_FXReadCEVTime.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.NmrUD_FXReadCEVTime.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_FXReadCEVTime.Name = "NmrUD_FXReadCEVTime"
        Me.NmrUD_FXReadCEVTime.Size = New System.Drawing.Size(58, 22)
        Me.NmrUD_FXReadCEVTime.TabIndex = 150
        Me.NmrUD_FXReadCEVTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_FXReadCEVTime.Value = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NmrUD_FXReadCEVTime.Visible = False
        '
        'CkBox_FXReadCEVAutoSaveCsv
        '
        Me.CkBox_FXReadCEVAutoSaveCsv.AutoSize = True
        Me.CkBox_FXReadCEVAutoSaveCsv.BackColor = System.Drawing.Color.Silver
        Me.CkBox_FXReadCEVAutoSaveCsv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkBox_FXReadCEVAutoSaveCsv.Location = New System.Drawing.Point(231, 389)
        Me.CkBox_FXReadCEVAutoSaveCsv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CkBox_FXReadCEVAutoSaveCsv.Name = "CkBox_FXReadCEVAutoSaveCsv"
        Me.CkBox_FXReadCEVAutoSaveCsv.Size = New System.Drawing.Size(91, 20)
        Me.CkBox_FXReadCEVAutoSaveCsv.TabIndex = 149
        Me.CkBox_FXReadCEVAutoSaveCsv.Text = "自動存檔"
        Me.CkBox_FXReadCEVAutoSaveCsv.UseVisualStyleBackColor = False
        Me.CkBox_FXReadCEVAutoSaveCsv.Visible = False
        '
        'RdBtn_FXReadCEVDown
        '
        Me.RdBtn_FXReadCEVDown.AutoSize = True
        Me.RdBtn_FXReadCEVDown.BackColor = System.Drawing.SystemColors.Control
        Me.RdBtn_FXReadCEVDown.Checked = True
        Me.RdBtn_FXReadCEVDown.Location = New System.Drawing.Point(12, 410)
        Me.RdBtn_FXReadCEVDown.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.RdBtn_FXReadCEVDown.Name = "RdBtn_FXReadCEVDown"
        Me.RdBtn_FXReadCEVDown.Size = New System.Drawing.Size(94, 20)
        Me.RdBtn_FXReadCEVDown.TabIndex = 148
        Me.RdBtn_FXReadCEVDown.TabStop = True
        Me.RdBtn_FXReadCEVDown.Text = "最新 置底"
        Me.RdBtn_FXReadCEVDown.UseVisualStyleBackColor = False
        Me.RdBtn_FXReadCEVDown.Visible = False
        '
        'RdBtn_FXReadCEVUp
        '
        Me.RdBtn_FXReadCEVUp.AutoSize = True
        Me.RdBtn_FXReadCEVUp.BackColor = System.Drawing.SystemColors.Control
        Me.RdBtn_FXReadCEVUp.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RdBtn_FXReadCEVUp.Location = New System.Drawing.Point(13, 124)
        Me.RdBtn_FXReadCEVUp.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.RdBtn_FXReadCEVUp.Name = "RdBtn_FXReadCEVUp"
        Me.RdBtn_FXReadCEVUp.Size = New System.Drawing.Size(94, 20)
        Me.RdBtn_FXReadCEVUp.TabIndex = 147
        Me.RdBtn_FXReadCEVUp.Text = "最新 置頂"
        Me.RdBtn_FXReadCEVUp.UseVisualStyleBackColor = False
        Me.RdBtn_FXReadCEVUp.Visible = False
        '
        'Lbl_MFXReadCEVSamplingSec
        '
        Me.Lbl_MFXReadCEVSamplingSec.AutoSize = True
        Me.Lbl_MFXReadCEVSamplingSec.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MFXReadCEVSamplingSec.Location = New System.Drawing.Point(12, 325)
        Me.Lbl_MFXReadCEVSamplingSec.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MFXReadCEVSamplingSec.Name = "Lbl_MFXReadCEVSamplingSec"
        Me.Lbl_MFXReadCEVSamplingSec.Size = New System.Drawing.Size(77, 32)
        Me.Lbl_MFXReadCEVSamplingSec.TabIndex = 146
        Me.Lbl_MFXReadCEVSamplingSec.Text = "Continuous " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Interval"
        Me.Lbl_MFXReadCEVSamplingSec.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NmrUD_FXReadCEVSamplingSec
        '
        Me.NmrUD_FXReadCEVSamplingSec.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_FXReadCEVSamplingSec.Location = New System.Drawing.Point(12, 370)
        Me.NmrUD_FXReadCEVSamplingSec.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_FXReadCEVSamplingSec.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NmrUD_FXReadCEVSamplingSec.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_FXReadCEVSamplingSec.Name = "NmrUD_FXReadCEVSamplingSec"
        Me.NmrUD_FXReadCEVSamplingSec.Size = New System.Drawing.Size(58, 26)
        Me.NmrUD_FXReadCEVSamplingSec.TabIndex = 145
        Me.NmrUD_FXReadCEVSamplingSec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_FXReadCEVSamplingSec.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Txt_FXReadCEVSaveFileName
        '
        Me.Txt_FXReadCEVSaveFileName.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FXReadCEVSaveFileName.Location = New System.Drawing.Point(308, 389)
        Me.Txt_FXReadCEVSaveFileName.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FXReadCEVSaveFileName.Name = "Txt_FXReadCEVSaveFileName"
        Me.Txt_FXReadCEVSaveFileName.ReadOnly = True
        Me.Txt_FXReadCEVSaveFileName.Size = New System.Drawing.Size(296, 22)
        Me.Txt_FXReadCEVSaveFileName.TabIndex = 128
        Me.Txt_FXReadCEVSaveFileName.Text = "FX_Read_CEV_YYYYMMDD_hhmmss.CSV"
        Me.Txt_FXReadCEVSaveFileName.Visible = False
        '
        'btn_FXReadCEVSaveCsv
        '
        Me.btn_FXReadCEVSaveCsv.AutoSize = True
        Me.btn_FXReadCEVSaveCsv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_FXReadCEVSaveCsv.Location = New System.Drawing.Point(420, 407)
        Me.btn_FXReadCEVSaveCsv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.btn_FXReadCEVSaveCsv.Name = "btn_FXReadCEVSaveCsv"
        Me.btn_FXReadCEVSaveCsv.Size = New System.Drawing.Size(92, 26)
        Me.btn_FXReadCEVSaveCsv.TabIndex = 127
        Me.btn_FXReadCEVSaveCsv.Text = "Save to CSV"
        Me.btn_FXReadCEVSaveCsv.UseVisualStyleBackColor = True
        Me.btn_FXReadCEVSaveCsv.Visible = False
        '
        'Txt_FXReadCEVResult1
        '
        Me.Txt_FXReadCEVResult1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FXReadCEVResult1.Location = New System.Drawing.Point(564, 69)
        Me.Txt_FXReadCEVResult1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FXReadCEVResult1.Multiline = True
        Me.Txt_FXReadCEVResult1.Name = "Txt_FXReadCEVResult1"
        Me.Txt_FXReadCEVResult1.ReadOnly = True
        Me.Txt_FXReadCEVResult1.Size = New System.Drawing.Size(75, 164)
        Me.Txt_FXReadCEVResult1.TabIndex = 95
        Me.Txt_FXReadCEVResult1.Visible = False
        '
        'Txt_FXReadCEVReceiveMsg
        '
        Me.Txt_FXReadCEVReceiveMsg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FXReadCEVReceiveMsg.Location = New System.Drawing.Point(207, 423)
        Me.Txt_FXReadCEVReceiveMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FXReadCEVReceiveMsg.Name = "Txt_FXReadCEVReceiveMsg"
        Me.Txt_FXReadCEVReceiveMsg.ReadOnly = True
        Me.Txt_FXReadCEVReceiveMsg.Size = New System.Drawing.Size(108, 22)
        Me.Txt_FXReadCEVReceiveMsg.TabIndex = 94
        Me.Txt_FXReadCEVReceiveMsg.Visible = False
        '
        'Txt_FXReadCEVSendMsg
        '
        Me.Txt_FXReadCEVSendMsg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FXReadCEVSendMsg.Location = New System.Drawing.Point(111, 422)
        Me.Txt_FXReadCEVSendMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FXReadCEVSendMsg.Name = "Txt_FXReadCEVSendMsg"
        Me.Txt_FXReadCEVSendMsg.ReadOnly = True
        Me.Txt_FXReadCEVSendMsg.Size = New System.Drawing.Size(88, 22)
        Me.Txt_FXReadCEVSendMsg.TabIndex = 93
        Me.Txt_FXReadCEVSendMsg.Visible = False
        '
        'Btn_FX_Read_CEV
        '
        Me.Btn_FX_Read_CEV.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_FX_Read_CEV.Location = New System.Drawing.Point(15, 75)
        Me.Btn_FX_Read_CEV.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_FX_Read_CEV.Name = "Btn_FX_Read_CEV"
        Me.Btn_FX_Read_CEV.Size = New System.Drawing.Size(48, 26)
        Me.Btn_FX_Read_CEV.TabIndex = 91
        Me.Btn_FX_Read_CEV.Text = "Read"
        Me.Btn_FX_Read_CEV.UseVisualStyleBackColor = True
        '
        'Lbl_FXReadCEVRecordTimesCurrently
        '
        Me.Lbl_FXReadCEVRecordTimesCurrently.AutoSize = True
        Me.Lbl_FXReadCEVRecordTimesCurrently.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_FXReadCEVRecordTimesCurrently.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FXReadCEVRecordTimesCurrently.Location = New System.Drawing.Point(127, 393)
        Me.Lbl_FXReadCEVRecordTimesCurrently.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FXReadCEVRecordTimesCurrently.Name = "Lbl_FXReadCEVRecordTimesCurrently"
        Me.Lbl_FXReadCEVRecordTimesCurrently.Size = New System.Drawing.Size(72, 16)
        Me.Lbl_FXReadCEVRecordTimesCurrently.TabIndex = 90
        Me.Lbl_FXReadCEVRecordTimesCurrently.Text = "目前次數"
        Me.Lbl_FXReadCEVRecordTimesCurrently.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_FXReadCEVRecordTimesCurrently.Visible = False
        '
        'Lbl_FXReadCEVRecordTimes
        '
        Me.Lbl_FXReadCEVRecordTimes.AutoSize = True
        Me.Lbl_FXReadCEVRecordTimes.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FXReadCEVRecordTimes.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FXReadCEVRecordTimes.Location = New System.Drawing.Point(12, 250)
        Me.Lbl_FXReadCEVRecordTimes.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FXReadCEVRecordTimes.Name = "Lbl_FXReadCEVRecordTimes"
        Me.Lbl_FXReadCEVRecordTimes.Size = New System.Drawing.Size(76, 16)
        Me.Lbl_FXReadCEVRecordTimes.TabIndex = 88
        Me.Lbl_FXReadCEVRecordTimes.Text = "連續 次數"
        Me.Lbl_FXReadCEVRecordTimes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_FXReadCEVRecordTimes.Visible = False
        '
        'Btn_FXReadCEV_ClearDgv
        '
        Me.Btn_FXReadCEV_ClearDgv.AutoSize = True
        Me.Btn_FXReadCEV_ClearDgv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_FXReadCEV_ClearDgv.Location = New System.Drawing.Point(598, 385)
        Me.Btn_FXReadCEV_ClearDgv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_FXReadCEV_ClearDgv.Name = "Btn_FXReadCEV_ClearDgv"
        Me.Btn_FXReadCEV_ClearDgv.Size = New System.Drawing.Size(93, 26)
        Me.Btn_FXReadCEV_ClearDgv.TabIndex = 71
        Me.Btn_FXReadCEV_ClearDgv.Text = "Clear Record"
        Me.Btn_FXReadCEV_ClearDgv.UseVisualStyleBackColor = True
        '
        'Dgv_FXReadCEV
        '
        DataGridViewCellStyle99.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Dgv_FXReadCEV.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle99
        Me.Dgv_FXReadCEV.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle100.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle100.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle100.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle100.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle100.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle100.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle100.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_FXReadCEV.DefaultCellStyle = DataGridViewCellStyle100
        Me.Dgv_FXReadCEV.Location = New System.Drawing.Point(91, 83)
        Me.Dgv_FXReadCEV.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Dgv_FXReadCEV.Name = "Dgv_FXReadCEV"
        Me.Dgv_FXReadCEV.RowTemplate.Height = 24
        Me.Dgv_FXReadCEV.Size = New System.Drawing.Size(600, 300)
        Me.Dgv_FXReadCEV.TabIndex = 70
        '
        'CheckBox_FXReadCEV_Log
        '
        Me.CheckBox_FXReadCEV_Log.AutoSize = True
        Me.CheckBox_FXReadCEV_Log.BackColor = System.Drawing.Color.Silver
        Me.CheckBox_FXReadCEV_Log.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_FXReadCEV_Log.Location = New System.Drawing.Point(12, 175)
        Me.CheckBox_FXReadCEV_Log.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CheckBox_FXReadCEV_Log.Name = "CheckBox_FXReadCEV_Log"
        Me.CheckBox_FXReadCEV_Log.Size = New System.Drawing.Size(95, 20)
        Me.CheckBox_FXReadCEV_Log.TabIndex = 8
        Me.CheckBox_FXReadCEV_Log.Text = "連續 紀錄"
        Me.CheckBox_FXReadCEV_Log.UseVisualStyleBackColor = False
        Me.CheckBox_FXReadCEV_Log.Visible = False
        '
        'CheckBox_FXReadCEV_Active
        '
        Me.CheckBox_FXReadCEV_Active.AutoSize = True
        Me.CheckBox_FXReadCEV_Active.BackColor = System.Drawing.Color.Silver
        Me.CheckBox_FXReadCEV_Active.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_FXReadCEV_Active.Location = New System.Drawing.Point(0, 150)
        Me.CheckBox_FXReadCEV_Active.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CheckBox_FXReadCEV_Active.Name = "CheckBox_FXReadCEV_Active"
        Me.CheckBox_FXReadCEV_Active.Size = New System.Drawing.Size(92, 20)
        Me.CheckBox_FXReadCEV_Active.TabIndex = 92
        Me.CheckBox_FXReadCEV_Active.Text = "Continuous"
        Me.CheckBox_FXReadCEV_Active.UseVisualStyleBackColor = False
        '
        'TabPage_FxReadCCEV
        '
        Me.TabPage_FxReadCCEV.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_FxReadCCEV.Controls.Add(Me.GpBox_FXReadCCEV)
        Me.TabPage_FxReadCCEV.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_FxReadCCEV.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPage_FxReadCCEV.Name = "TabPage_FxReadCCEV"
        Me.TabPage_FxReadCCEV.Size = New System.Drawing.Size(707, 457)
        Me.TabPage_FxReadCCEV.TabIndex = 4
        Me.TabPage_FxReadCCEV.Text = "C200~C255 "
        '
        'GpBox_FXReadCCEV
        '
        Me.GpBox_FXReadCCEV.BackColor = System.Drawing.SystemColors.Control
        Me.GpBox_FXReadCCEV.Controls.Add(Me.btn_FXReadCCEVSaveCsv)
        Me.GpBox_FXReadCCEV.Controls.Add(Me.Txt_Receive2_CCEV)
        Me.GpBox_FXReadCCEV.Controls.Add(Me.Txt_Receive_CCEV)
        Me.GpBox_FXReadCCEV.Controls.Add(Me.Txt_CCEVnumber)
        Me.GpBox_FXReadCCEV.Controls.Add(Me.Txt_send_CCEV)
        Me.GpBox_FXReadCCEV.Controls.Add(Me.Lbl_FX_CheckSum_CCEV)
        Me.GpBox_FXReadCCEV.Controls.Add(Me.Lbl_FX_ETX_CCEV)
        Me.GpBox_FXReadCCEV.Controls.Add(Me.Txt_FX_CheckSum_CCEV)
        Me.GpBox_FXReadCCEV.Controls.Add(Me.Txt_FX_ETX_CCEV)
        Me.GpBox_FXReadCCEV.Controls.Add(Me.NmrUD_FX_qty_CCEV)
        Me.GpBox_FXReadCCEV.Controls.Add(Me.NmrUD_FX_Address_CCEV)
        Me.GpBox_FXReadCCEV.Controls.Add(Me.Lbl_FX_qty_CCEV)
        Me.GpBox_FXReadCCEV.Controls.Add(Me.Lbl_FX_Address_CCEV)
        Me.GpBox_FXReadCCEV.Controls.Add(Me.Lbl_FX_Read_CCEV)
        Me.GpBox_FXReadCCEV.Controls.Add(Me.Lbl_FX_STX_CCEV)
        Me.GpBox_FXReadCCEV.Controls.Add(Me.Txt_FX_Read_CCEV)
        Me.GpBox_FXReadCCEV.Controls.Add(Me.Txt_FX_STX_CCEV)
        Me.GpBox_FXReadCCEV.Controls.Add(Me.NmrUD_FXReadCCEVTime)
        Me.GpBox_FXReadCCEV.Controls.Add(Me.CkBox_FXReadCCEVAutoSaveCsv)
        Me.GpBox_FXReadCCEV.Controls.Add(Me.RdBtn_FXReadCCEVDown)
        Me.GpBox_FXReadCCEV.Controls.Add(Me.RdBtn_FXReadCCEVUp)
        Me.GpBox_FXReadCCEV.Controls.Add(Me.Lbl_MFXReadCCEVSamplingSec)
        Me.GpBox_FXReadCCEV.Controls.Add(Me.NmrUD_FXReadCCEVSamplingSec)
        Me.GpBox_FXReadCCEV.Controls.Add(Me.Txt_FXReadCCEVSaveFileName)
        Me.GpBox_FXReadCCEV.Controls.Add(Me.Txt_FXReadCCEVResult1)
        Me.GpBox_FXReadCCEV.Controls.Add(Me.Txt_FXReadCCEVReceiveMsg)
        Me.GpBox_FXReadCCEV.Controls.Add(Me.Txt_FXReadCCEVSendMsg)
        Me.GpBox_FXReadCCEV.Controls.Add(Me.Btn_FX_Read_CCEV)
        Me.GpBox_FXReadCCEV.Controls.Add(Me.Lbl_FXReadCCEVRecordTimesCurrently)
        Me.GpBox_FXReadCCEV.Controls.Add(Me.Lbl_FXReadCCEVRecordTimes)
        Me.GpBox_FXReadCCEV.Controls.Add(Me.Btn_FXReadCCEV_ClearDgv)
        Me.GpBox_FXReadCCEV.Controls.Add(Me.Dgv_FXReadCCEV)
        Me.GpBox_FXReadCCEV.Controls.Add(Me.CheckBox_FXReadCCEV_Log)
        Me.GpBox_FXReadCCEV.Controls.Add(Me.CheckBox_FXReadCCEV_Active)
        Me.GpBox_FXReadCCEV.Location = New System.Drawing.Point(8, 10)
        Me.GpBox_FXReadCCEV.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GpBox_FXReadCCEV.Name = "GpBox_FXReadCCEV"
        Me.GpBox_FXReadCCEV.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GpBox_FXReadCCEV.Size = New System.Drawing.Size(700, 450)
        Me.GpBox_FXReadCCEV.TabIndex = 76
        Me.GpBox_FXReadCCEV.TabStop = False
        Me.GpBox_FXReadCCEV.Text = "Read C200~C255  Elapsed value"
        '
        'btn_FXReadCCEVSaveCsv
        '
        Me.btn_FXReadCCEVSaveCsv.AutoSize = True
        Me.btn_FXReadCCEVSaveCsv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_FXReadCCEVSaveCsv.Location = New System.Drawing.Point(478, 391)
        Me.btn_FXReadCCEVSaveCsv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.btn_FXReadCCEVSaveCsv.Name = "btn_FXReadCCEVSaveCsv"
        Me.btn_FXReadCCEVSaveCsv.Size = New System.Drawing.Size(92, 26)
        Me.btn_FXReadCCEVSaveCsv.TabIndex = 127
        Me.btn_FXReadCCEVSaveCsv.Text = "Save to CSV"
        Me.btn_FXReadCCEVSaveCsv.UseVisualStyleBackColor = True
        Me.btn_FXReadCCEVSaveCsv.Visible = False
        '
        'Txt_Receive2_CCEV
        '
        Me.Txt_Receive2_CCEV.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Receive2_CCEV.Location = New System.Drawing.Point(453, 52)
        Me.Txt_Receive2_CCEV.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_Receive2_CCEV.Name = "Txt_Receive2_CCEV"
        Me.Txt_Receive2_CCEV.Size = New System.Drawing.Size(251, 22)
        Me.Txt_Receive2_CCEV.TabIndex = 166
        Me.Txt_Receive2_CCEV.Visible = False
        '
        'Txt_Receive_CCEV
        '
        Me.Txt_Receive_CCEV.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Receive_CCEV.Location = New System.Drawing.Point(453, 35)
        Me.Txt_Receive_CCEV.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_Receive_CCEV.MaxLength = 2000
        Me.Txt_Receive_CCEV.Name = "Txt_Receive_CCEV"
        Me.Txt_Receive_CCEV.Size = New System.Drawing.Size(251, 22)
        Me.Txt_Receive_CCEV.TabIndex = 165
        Me.Txt_Receive_CCEV.Visible = False
        '
        'Txt_CCEVnumber
        '
        Me.Txt_CCEVnumber.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_CCEVnumber.Location = New System.Drawing.Point(395, 24)
        Me.Txt_CCEVnumber.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_CCEVnumber.MaxLength = 2000
        Me.Txt_CCEVnumber.Name = "Txt_CCEVnumber"
        Me.Txt_CCEVnumber.Size = New System.Drawing.Size(72, 22)
        Me.Txt_CCEVnumber.TabIndex = 164
        Me.Txt_CCEVnumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_CCEVnumber.Visible = False
        '
        'Txt_send_CCEV
        '
        Me.Txt_send_CCEV.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_send_CCEV.Location = New System.Drawing.Point(453, 16)
        Me.Txt_send_CCEV.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_send_CCEV.MaxLength = 2000
        Me.Txt_send_CCEV.Name = "Txt_send_CCEV"
        Me.Txt_send_CCEV.Size = New System.Drawing.Size(251, 22)
        Me.Txt_send_CCEV.TabIndex = 163
        Me.Txt_send_CCEV.Visible = False
        '
        'Lbl_FX_CheckSum_CCEV
        '
        Me.Lbl_FX_CheckSum_CCEV.AutoSize = True
        Me.Lbl_FX_CheckSum_CCEV.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX_CheckSum_CCEV.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FX_CheckSum_CCEV.Location = New System.Drawing.Point(299, 23)
        Me.Lbl_FX_CheckSum_CCEV.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX_CheckSum_CCEV.Name = "Lbl_FX_CheckSum_CCEV"
        Me.Lbl_FX_CheckSum_CCEV.Size = New System.Drawing.Size(72, 16)
        Me.Lbl_FX_CheckSum_CCEV.TabIndex = 162
        Me.Lbl_FX_CheckSum_CCEV.Text = "CheckSum"
        Me.Lbl_FX_CheckSum_CCEV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_FX_CheckSum_CCEV.Visible = False
        '
        'Lbl_FX_ETX_CCEV
        '
        Me.Lbl_FX_ETX_CCEV.AutoSize = True
        Me.Lbl_FX_ETX_CCEV.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX_ETX_CCEV.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FX_ETX_CCEV.Location = New System.Drawing.Point(247, 23)
        Me.Lbl_FX_ETX_CCEV.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX_ETX_CCEV.Name = "Lbl_FX_ETX_CCEV"
        Me.Lbl_FX_ETX_CCEV.Size = New System.Drawing.Size(40, 16)
        Me.Lbl_FX_ETX_CCEV.TabIndex = 161
        Me.Lbl_FX_ETX_CCEV.Text = "尾碼"
        Me.Lbl_FX_ETX_CCEV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_FX_ETX_CCEV.Visible = False
    End Sub

End Class
