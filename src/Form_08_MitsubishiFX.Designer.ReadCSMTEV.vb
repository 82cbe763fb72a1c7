Partial Class Form_08_MitsubishiFX
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.RdBtn_FXReadCCDown.BackColor = System.Drawing.SystemColors.Control
        Me.RdBtn_FXReadCCDown.Checked = True
        Me.RdBtn_FXReadCCDown.Location = New System.Drawing.Point(12, 410)
        Me.RdBtn_FXReadCCDown.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.RdBtn_FXReadCCDown.Name = "RdBtn_FXReadCCDown"
        Me.RdBtn_FXReadCCDown.Size = New System.Drawing.Size(94, 20)
        Me.RdBtn_FXReadCCDown.TabIndex = 148
        Me.RdBtn_FXReadCCDown.TabStop = True
        Me.RdBtn_FXReadCCDown.Text = "最新 置底"
        Me.RdBtn_FXReadCCDown.UseVisualStyleBackColor = False
        Me.RdBtn_FXReadCCDown.Visible = False
        '
        'RdBtn_FXReadCCUp
        '
        Me.RdBtn_FXReadCCUp.AutoSize = True
        Me.RdBtn_FXReadCCUp.BackColor = System.Drawing.SystemColors.Control
        Me.RdBtn_FXReadCCUp.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RdBtn_FXReadCCUp.Location = New System.Drawing.Point(12, 124)
        Me.RdBtn_FXReadCCUp.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.RdBtn_FXReadCCUp.Name = "RdBtn_FXReadCCUp"
        Me.RdBtn_FXReadCCUp.Size = New System.Drawing.Size(94, 20)
        Me.RdBtn_FXReadCCUp.TabIndex = 147
        Me.RdBtn_FXReadCCUp.Text = "最新 置頂"
        Me.RdBtn_FXReadCCUp.UseVisualStyleBackColor = False
        Me.RdBtn_FXReadCCUp.Visible = False
        '
        'Lbl_MFXReadCCSamplingSec
        '
        Me.Lbl_MFXReadCCSamplingSec.AutoSize = True
        Me.Lbl_MFXReadCCSamplingSec.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MFXReadCCSamplingSec.Location = New System.Drawing.Point(12, 325)
        Me.Lbl_MFXReadCCSamplingSec.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MFXReadCCSamplingSec.Name = "Lbl_MFXReadCCSamplingSec"
        Me.Lbl_MFXReadCCSamplingSec.Size = New System.Drawing.Size(77, 32)
        Me.Lbl_MFXReadCCSamplingSec.TabIndex = 146
        Me.Lbl_MFXReadCCSamplingSec.Text = "Continuous " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Interval"
        Me.Lbl_MFXReadCCSamplingSec.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NmrUD_FXReadCCSamplingSec
        '
        Me.NmrUD_FXReadCCSamplingSec.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_FXReadCCSamplingSec.Location = New System.Drawing.Point(12, 370)
        Me.NmrUD_FXReadCCSamplingSec.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_FXReadCCSamplingSec.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NmrUD_FXReadCCSamplingSec.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_FXReadCCSamplingSec.Name = "NmrUD_FXReadCCSamplingSec"
        Me.NmrUD_FXReadCCSamplingSec.Size = New System.Drawing.Size(58, 26)
        Me.NmrUD_FXReadCCSamplingSec.TabIndex = 145
        Me.NmrUD_FXReadCCSamplingSec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_FXReadCCSamplingSec.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Txt_FXReadCCSaveFileName
        '
        Me.Txt_FXReadCCSaveFileName.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FXReadCCSaveFileName.Location = New System.Drawing.Point(277, 400)
        Me.Txt_FXReadCCSaveFileName.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FXReadCCSaveFileName.Name = "Txt_FXReadCCSaveFileName"
        Me.Txt_FXReadCCSaveFileName.ReadOnly = True
        Me.Txt_FXReadCCSaveFileName.Size = New System.Drawing.Size(296, 22)
        Me.Txt_FXReadCCSaveFileName.TabIndex = 128
        Me.Txt_FXReadCCSaveFileName.Text = "FX_Read_SM_YYYYMMDD_hhmmss.CSV"
        Me.Txt_FXReadCCSaveFileName.Visible = False
        '
        'btn_FXReadCCSaveCsv
        '
        Me.btn_FXReadCCSaveCsv.AutoSize = True
        Me.btn_FXReadCCSaveCsv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_FXReadCCSaveCsv.Location = New System.Drawing.Point(468, 386)
        Me.btn_FXReadCCSaveCsv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.btn_FXReadCCSaveCsv.Name = "btn_FXReadCCSaveCsv"
        Me.btn_FXReadCCSaveCsv.Size = New System.Drawing.Size(92, 30)
        Me.btn_FXReadCCSaveCsv.TabIndex = 127
        Me.btn_FXReadCCSaveCsv.Text = "Save to CSV"
        Me.btn_FXReadCCSaveCsv.UseVisualStyleBackColor = True
        Me.btn_FXReadCCSaveCsv.Visible = False
        '
        'Txt_FXReadCCResult1
        '
        Me.Txt_FXReadCCResult1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FXReadCCResult1.Location = New System.Drawing.Point(589, 63)
        Me.Txt_FXReadCCResult1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FXReadCCResult1.Multiline = True
        Me.Txt_FXReadCCResult1.Name = "Txt_FXReadCCResult1"
        Me.Txt_FXReadCCResult1.ReadOnly = True
        Me.Txt_FXReadCCResult1.Size = New System.Drawing.Size(75, 164)
        Me.Txt_FXReadCCResult1.TabIndex = 95
        Me.Txt_FXReadCCResult1.Visible = False
        '
        'Txt_FXReadCCReceiveMsg
        '
        Me.Txt_FXReadCCReceiveMsg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FXReadCCReceiveMsg.Location = New System.Drawing.Point(60, 438)
        Me.Txt_FXReadCCReceiveMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FXReadCCReceiveMsg.Name = "Txt_FXReadCCReceiveMsg"
        Me.Txt_FXReadCCReceiveMsg.ReadOnly = True
        Me.Txt_FXReadCCReceiveMsg.Size = New System.Drawing.Size(701, 22)
        Me.Txt_FXReadCCReceiveMsg.TabIndex = 94
        Me.Txt_FXReadCCReceiveMsg.Visible = False
        '
        'Txt_FXReadCCSendMsg
        '
        Me.Txt_FXReadCCSendMsg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FXReadCCSendMsg.Location = New System.Drawing.Point(73, 423)
        Me.Txt_FXReadCCSendMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FXReadCCSendMsg.Name = "Txt_FXReadCCSendMsg"
        Me.Txt_FXReadCCSendMsg.ReadOnly = True
        Me.Txt_FXReadCCSendMsg.Size = New System.Drawing.Size(701, 22)
        Me.Txt_FXReadCCSendMsg.TabIndex = 93
        Me.Txt_FXReadCCSendMsg.Visible = False
        '
        'Btn_FX_Read_CC
        '
        Me.Btn_FX_Read_CC.AutoSize = True
        Me.Btn_FX_Read_CC.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_FX_Read_CC.Location = New System.Drawing.Point(15, 75)
        Me.Btn_FX_Read_CC.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_FX_Read_CC.Name = "Btn_FX_Read_CC"
        Me.Btn_FX_Read_CC.Size = New System.Drawing.Size(48, 26)
        Me.Btn_FX_Read_CC.TabIndex = 91
        Me.Btn_FX_Read_CC.Text = "Read"
        Me.Btn_FX_Read_CC.UseVisualStyleBackColor = True
        '
        'Lbl_FXReadCCRecordTimesCurrently
        '
        Me.Lbl_FXReadCCRecordTimesCurrently.AutoSize = True
        Me.Lbl_FXReadCCRecordTimesCurrently.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_FXReadCCRecordTimesCurrently.Location = New System.Drawing.Point(118, 386)
        Me.Lbl_FXReadCCRecordTimesCurrently.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FXReadCCRecordTimesCurrently.Name = "Lbl_FXReadCCRecordTimesCurrently"
        Me.Lbl_FXReadCCRecordTimesCurrently.Size = New System.Drawing.Size(72, 16)
        Me.Lbl_FXReadCCRecordTimesCurrently.TabIndex = 90
        Me.Lbl_FXReadCCRecordTimesCurrently.Text = "目前次數"
        Me.Lbl_FXReadCCRecordTimesCurrently.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_FXReadCCRecordTimesCurrently.Visible = False
        '
        'Lbl_FXReadCCRecordTimes
        '
        Me.Lbl_FXReadCCRecordTimes.AutoSize = True
        Me.Lbl_FXReadCCRecordTimes.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FXReadCCRecordTimes.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FXReadCCRecordTimes.Location = New System.Drawing.Point(12, 250)
        Me.Lbl_FXReadCCRecordTimes.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FXReadCCRecordTimes.Name = "Lbl_FXReadCCRecordTimes"
        Me.Lbl_FXReadCCRecordTimes.Size = New System.Drawing.Size(76, 16)
        Me.Lbl_FXReadCCRecordTimes.TabIndex = 88
        Me.Lbl_FXReadCCRecordTimes.Text = "連續 次數"
        Me.Lbl_FXReadCCRecordTimes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_FXReadCCRecordTimes.Visible = False
        '
        'Btn_FXReadCC_ClearDgv
        '
        Me.Btn_FXReadCC_ClearDgv.AutoSize = True
        Me.Btn_FXReadCC_ClearDgv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_FXReadCC_ClearDgv.Location = New System.Drawing.Point(598, 386)
        Me.Btn_FXReadCC_ClearDgv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_FXReadCC_ClearDgv.Name = "Btn_FXReadCC_ClearDgv"
        Me.Btn_FXReadCC_ClearDgv.Size = New System.Drawing.Size(93, 26)
        Me.Btn_FXReadCC_ClearDgv.TabIndex = 71
        Me.Btn_FXReadCC_ClearDgv.Text = "Clear Record"
        Me.Btn_FXReadCC_ClearDgv.UseVisualStyleBackColor = True
        '
        'Dgv_FXReadCC
        '
        DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Dgv_FXReadCC.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle40
        Me.Dgv_FXReadCC.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle41.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle41.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle41.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle41.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle41.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle41.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle41.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_FXReadCC.DefaultCellStyle = DataGridViewCellStyle41
        Me.Dgv_FXReadCC.Location = New System.Drawing.Point(91, 83)
        Me.Dgv_FXReadCC.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Dgv_FXReadCC.Name = "Dgv_FXReadCC"
        Me.Dgv_FXReadCC.RowTemplate.Height = 24
        Me.Dgv_FXReadCC.Size = New System.Drawing.Size(600, 300)
        Me.Dgv_FXReadCC.TabIndex = 70
        '
        'CheckBox_FXReadCC_Log
        '
        Me.CheckBox_FXReadCC_Log.AutoSize = True
        Me.CheckBox_FXReadCC_Log.BackColor = System.Drawing.Color.Silver
        Me.CheckBox_FXReadCC_Log.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_FXReadCC_Log.Location = New System.Drawing.Point(12, 175)
        Me.CheckBox_FXReadCC_Log.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CheckBox_FXReadCC_Log.Name = "CheckBox_FXReadCC_Log"
        Me.CheckBox_FXReadCC_Log.Size = New System.Drawing.Size(95, 20)
        Me.CheckBox_FXReadCC_Log.TabIndex = 8
        Me.CheckBox_FXReadCC_Log.Text = "連續 紀錄"
        Me.CheckBox_FXReadCC_Log.UseVisualStyleBackColor = False
        Me.CheckBox_FXReadCC_Log.Visible = False
        '
        'CheckBox_FXReadCC_Active
        '
        Me.CheckBox_FXReadCC_Active.AutoSize = True
        Me.CheckBox_FXReadCC_Active.BackColor = System.Drawing.Color.Silver
        Me.CheckBox_FXReadCC_Active.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_FXReadCC_Active.Location = New System.Drawing.Point(0, 150)
        Me.CheckBox_FXReadCC_Active.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CheckBox_FXReadCC_Active.Name = "CheckBox_FXReadCC_Active"
        Me.CheckBox_FXReadCC_Active.Size = New System.Drawing.Size(92, 20)
        Me.CheckBox_FXReadCC_Active.TabIndex = 92
        Me.CheckBox_FXReadCC_Active.Text = "Continuous"
        Me.CheckBox_FXReadCC_Active.UseVisualStyleBackColor = False
        '
        'TabPage_FxReadSM
        '
        Me.TabPage_FxReadSM.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_FxReadSM.Controls.Add(Me.GpBox_FXReadSM)
        Me.TabPage_FxReadSM.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_FxReadSM.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPage_FxReadSM.Name = "TabPage_FxReadSM"
        Me.TabPage_FxReadSM.Size = New System.Drawing.Size(707, 457)
        Me.TabPage_FxReadSM.TabIndex = 12
        Me.TabPage_FxReadSM.Text = "  M8000~"
        '
        'GpBox_FXReadSM
        '
        Me.GpBox_FXReadSM.BackColor = System.Drawing.SystemColors.Control
        Me.GpBox_FXReadSM.Controls.Add(Me.Txt_Receive2_SM)
        Me.GpBox_FXReadSM.Controls.Add(Me.Txt_Receive_SM)
        Me.GpBox_FXReadSM.Controls.Add(Me.Txt_SMnumber)
        Me.GpBox_FXReadSM.Controls.Add(Me.Txt_send_SM)
        Me.GpBox_FXReadSM.Controls.Add(Me.Label27)
        Me.GpBox_FXReadSM.Controls.Add(Me.Label28)
        Me.GpBox_FXReadSM.Controls.Add(Me.Txt_FX_CheckSum_SM)
        Me.GpBox_FXReadSM.Controls.Add(Me.Txt_FX_ETX_SM)
        Me.GpBox_FXReadSM.Controls.Add(Me.NmrUD_FX_qty_SM)
        Me.GpBox_FXReadSM.Controls.Add(Me.NmrUD_FX_Address_SM)
        Me.GpBox_FXReadSM.Controls.Add(Me.Label29)
        Me.GpBox_FXReadSM.Controls.Add(Me.Label30)
        Me.GpBox_FXReadSM.Controls.Add(Me.Label31)
        Me.GpBox_FXReadSM.Controls.Add(Me.Label32)
        Me.GpBox_FXReadSM.Controls.Add(Me.Txt_FX_Read_SM)
        Me.GpBox_FXReadSM.Controls.Add(Me.Txt_FX_STX_SM)
        Me.GpBox_FXReadSM.Controls.Add(Me.NmrUD_FXReadSMTime)
        Me.GpBox_FXReadSM.Controls.Add(Me.CkBox_FXReadSMAutoSaveCsv)
        Me.GpBox_FXReadSM.Controls.Add(Me.RdBtn_FXReadSMDown)
        Me.GpBox_FXReadSM.Controls.Add(Me.RdBtn_FXReadSMUp)
        Me.GpBox_FXReadSM.Controls.Add(Me.Lbl_MFXReadSMSamplingSec)
        Me.GpBox_FXReadSM.Controls.Add(Me.NmrUD_FXReadSMSamplingSec)
        Me.GpBox_FXReadSM.Controls.Add(Me.Txt_FXReadSMSaveFileName)
        Me.GpBox_FXReadSM.Controls.Add(Me.btn_FXReadSMSaveCsv)
        Me.GpBox_FXReadSM.Controls.Add(Me.Txt_FXReadSMResult1)
        Me.GpBox_FXReadSM.Controls.Add(Me.Txt_FXReadSMReceiveMsg)
        Me.GpBox_FXReadSM.Controls.Add(Me.Txt_FXReadSMSendMsg)
        Me.GpBox_FXReadSM.Controls.Add(Me.Btn_FX_Read_SM)
        Me.GpBox_FXReadSM.Controls.Add(Me.Lbl_FXReadsMRecordTimesCurrently)
        Me.GpBox_FXReadSM.Controls.Add(Me.Lbl_FXReadSMRecordTimes)
        Me.GpBox_FXReadSM.Controls.Add(Me.Btn_FXReadSM_ClearDgv)
        Me.GpBox_FXReadSM.Controls.Add(Me.Dgv_FXReadSM)
        Me.GpBox_FXReadSM.Controls.Add(Me.CheckBox_FXReadSM_Log)
        Me.GpBox_FXReadSM.Controls.Add(Me.CheckBox_FXReadSM_Active)
        Me.GpBox_FXReadSM.Location = New System.Drawing.Point(8, 10)
        Me.GpBox_FXReadSM.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GpBox_FXReadSM.Name = "GpBox_FXReadSM"
        Me.GpBox_FXReadSM.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GpBox_FXReadSM.Size = New System.Drawing.Size(700, 450)
        Me.GpBox_FXReadSM.TabIndex = 76
        Me.GpBox_FXReadSM.TabStop = False
        Me.GpBox_FXReadSM.Text = "Read  M8000"
        '
        'Txt_Receive2_SM
        '
        Me.Txt_Receive2_SM.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Receive2_SM.Location = New System.Drawing.Point(375, 57)
        Me.Txt_Receive2_SM.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_Receive2_SM.Name = "Txt_Receive2_SM"
        Me.Txt_Receive2_SM.Size = New System.Drawing.Size(226, 22)
        Me.Txt_Receive2_SM.TabIndex = 166
        Me.Txt_Receive2_SM.Visible = False
        '
        'Txt_Receive_SM
        '
        Me.Txt_Receive_SM.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Receive_SM.Location = New System.Drawing.Point(375, 40)
        Me.Txt_Receive_SM.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_Receive_SM.MaxLength = 2000
        Me.Txt_Receive_SM.Name = "Txt_Receive_SM"
        Me.Txt_Receive_SM.Size = New System.Drawing.Size(226, 22)
        Me.Txt_Receive_SM.TabIndex = 165
        Me.Txt_Receive_SM.Visible = False
        '
        'Txt_SMnumber
        '
        Me.Txt_SMnumber.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_SMnumber.Location = New System.Drawing.Point(630, 28)
        Me.Txt_SMnumber.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_SMnumber.MaxLength = 2000
        Me.Txt_SMnumber.Name = "Txt_SMnumber"
        Me.Txt_SMnumber.Size = New System.Drawing.Size(47, 22)
        Me.Txt_SMnumber.TabIndex = 164
        Me.Txt_SMnumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_SMnumber.Visible = False
        '
        'Txt_send_SM
        '
        Me.Txt_send_SM.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_send_SM.Location = New System.Drawing.Point(375, 21)
        Me.Txt_send_SM.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_send_SM.MaxLength = 2000
        Me.Txt_send_SM.Name = "Txt_send_SM"
        Me.Txt_send_SM.Size = New System.Drawing.Size(226, 22)
        Me.Txt_send_SM.TabIndex = 163
        Me.Txt_send_SM.Visible = False
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.SystemColors.Control
        Me.Label27.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(299, 23)
        Me.Label27.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(72, 16)
        Me.Label27.TabIndex = 162
        Me.Label27.Text = "CheckSum"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label27.Visible = False
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.SystemColors.Control
        Me.Label28.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(247, 23)
        Me.Label28.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(40, 16)
        Me.Label28.TabIndex = 161
        Me.Label28.Text = "尾碼"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label28.Visible = False
        '
        'Txt_FX_CheckSum_SM
        '
        Me.Txt_FX_CheckSum_SM.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX_CheckSum_SM.Location = New System.Drawing.Point(301, 46)
        Me.Txt_FX_CheckSum_SM.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX_CheckSum_SM.MaxLength = 2000
        Me.Txt_FX_CheckSum_SM.Name = "Txt_FX_CheckSum_SM"
        Me.Txt_FX_CheckSum_SM.Size = New System.Drawing.Size(72, 22)
        Me.Txt_FX_CheckSum_SM.TabIndex = 155
        Me.Txt_FX_CheckSum_SM.Visible = False
        '
        'Txt_FX_ETX_SM
        '
        Me.Txt_FX_ETX_SM.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_FX_ETX_SM.Enabled = False
        Me.Txt_FX_ETX_SM.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX_ETX_SM.Location = New System.Drawing.Point(249, 46)
        Me.Txt_FX_ETX_SM.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX_ETX_SM.Name = "Txt_FX_ETX_SM"
        Me.Txt_FX_ETX_SM.Size = New System.Drawing.Size(35, 22)
        Me.Txt_FX_ETX_SM.TabIndex = 160
        Me.Txt_FX_ETX_SM.Text = "03"
        Me.Txt_FX_ETX_SM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_FX_ETX_SM.Visible = False
        '
        'NmrUD_FX_qty_SM
        '
        Me.NmrUD_FX_qty_SM.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_FX_qty_SM.Location = New System.Drawing.Point(163, 46)
        Me.NmrUD_FX_qty_SM.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_FX_qty_SM.Maximum = New Decimal(New Integer() {64, 0, 0, 0})
        Me.NmrUD_FX_qty_SM.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_FX_qty_SM.Name = "NmrUD_FX_qty_SM"
        Me.NmrUD_FX_qty_SM.Size = New System.Drawing.Size(62, 22)
        Me.NmrUD_FX_qty_SM.TabIndex = 159
        Me.NmrUD_FX_qty_SM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_FX_qty_SM.Value = New Decimal(New Integer() {64, 0, 0, 0})
        Me.NmrUD_FX_qty_SM.Visible = False
        '
        'NmrUD_FX_Address_SM
        '
        Me.NmrUD_FX_Address_SM.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_FX_Address_SM.Location = New System.Drawing.Point(91, 46)
        Me.NmrUD_FX_Address_SM.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_FX_Address_SM.Maximum = New Decimal(New Integer() {7600, 0, 0, 0})
        Me.NmrUD_FX_Address_SM.Name = "NmrUD_FX_Address_SM"
        Me.NmrUD_FX_Address_SM.Size = New System.Drawing.Size(62, 22)
        Me.NmrUD_FX_Address_SM.TabIndex = 158
        Me.NmrUD_FX_Address_SM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_FX_Address_SM.Visible = False
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.SystemColors.Control
        Me.Label29.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(161, 23)
        Me.Label29.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(74, 16)
        Me.Label29.TabIndex = 157
        Me.Label29.Text = "Qty ( byte )"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label29.Visible = False
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.SystemColors.Control
        Me.Label30.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(89, 23)
        Me.Label30.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(56, 16)
        Me.Label30.TabIndex = 156
        Me.Label30.Text = "Address"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label30.Visible = False
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.SystemColors.Control
        Me.Label31.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(60, 23)
        Me.Label31.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(24, 16)
        Me.Label31.TabIndex = 154
        Me.Label31.Text = "讀"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label31.Visible = False
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.SystemColors.Control
        Me.Label32.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(19, 23)
        Me.Label32.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(40, 16)
        Me.Label32.TabIndex = 153
        Me.Label32.Text = "頭碼"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label32.Visible = False
        '
        'Txt_FX_Read_SM
        '
        Me.Txt_FX_Read_SM.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX_Read_SM.Location = New System.Drawing.Point(60, 46)
        Me.Txt_FX_Read_SM.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX_Read_SM.Name = "Txt_FX_Read_SM"
        Me.Txt_FX_Read_SM.ReadOnly = True
        Me.Txt_FX_Read_SM.Size = New System.Drawing.Size(20, 22)
        Me.Txt_FX_Read_SM.TabIndex = 152
        Me.Txt_FX_Read_SM.Text = "0"
        Me.Txt_FX_Read_SM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_FX_Read_SM.Visible = False
        '
        'Txt_FX_STX_SM
        '
        Me.Txt_FX_STX_SM.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_FX_STX_SM.Enabled = False
        Me.Txt_FX_STX_SM.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX_STX_SM.Location = New System.Drawing.Point(19, 46)
        Me.Txt_FX_STX_SM.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX_STX_SM.Name = "Txt_FX_STX_SM"
        Me.Txt_FX_STX_SM.Size = New System.Drawing.Size(33, 22)
        Me.Txt_FX_STX_SM.TabIndex = 151
        Me.Txt_FX_STX_SM.Text = "02"
        Me.Txt_FX_STX_SM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_FX_STX_SM.Visible = False
        '
        'NmrUD_FXReadSMTime
        '
        Me.NmrUD_FXReadSMTime.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_FXReadSMTime.Location = New System.Drawing.Point(12, 275)
        Me.NmrUD_FXReadSMTime.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_FXReadSMTime.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.NmrUD_FXReadSMTime.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_FXReadSMTime.Name = "NmrUD_FXReadSMTime"
        Me.NmrUD_FXReadSMTime.Size = New System.Drawing.Size(58, 22)
        Me.NmrUD_FXReadSMTime.TabIndex = 150
        Me.NmrUD_FXReadSMTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_FXReadSMTime.Value = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NmrUD_FXReadSMTime.Visible = False
        '
        'CkBox_FXReadSMAutoSaveCsv
        '
        Me.CkBox_FXReadSMAutoSaveCsv.AutoSize = True
        Me.CkBox_FXReadSMAutoSaveCsv.BackColor = System.Drawing.Color.Silver
        Me.CkBox_FXReadSMAutoSaveCsv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkBox_FXReadSMAutoSaveCsv.Location = New System.Drawing.Point(229, 389)
        Me.CkBox_FXReadSMAutoSaveCsv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CkBox_FXReadSMAutoSaveCsv.Name = "CkBox_FXReadSMAutoSaveCsv"
        Me.CkBox_FXReadSMAutoSaveCsv.Size = New System.Drawing.Size(91, 20)
        Me.CkBox_FXReadSMAutoSaveCsv.TabIndex = 149
        Me.CkBox_FXReadSMAutoSaveCsv.Text = "自動存檔"
        Me.CkBox_FXReadSMAutoSaveCsv.UseVisualStyleBackColor = False
        Me.CkBox_FXReadSMAutoSaveCsv.Visible = False
        '
        'RdBtn_FXReadSMDown
        '
        Me.RdBtn_FXReadSMDown.AutoSize = True
        Me.RdBtn_FXReadSMDown.BackColor = System.Drawing.SystemColors.Control
        Me.RdBtn_FXReadSMDown.Checked = True
        Me.RdBtn_FXReadSMDown.Location = New System.Drawing.Point(12, 410)
        Me.RdBtn_FXReadSMDown.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.RdBtn_FXReadSMDown.Name = "RdBtn_FXReadSMDown"
        Me.RdBtn_FXReadSMDown.Size = New System.Drawing.Size(94, 20)
        Me.RdBtn_FXReadSMDown.TabIndex = 148
        Me.RdBtn_FXReadSMDown.TabStop = True
        Me.RdBtn_FXReadSMDown.Text = "最新 置底"
        Me.RdBtn_FXReadSMDown.UseVisualStyleBackColor = False
        Me.RdBtn_FXReadSMDown.Visible = False
        '
        'RdBtn_FXReadSMUp
        '
        Me.RdBtn_FXReadSMUp.AutoSize = True
        Me.RdBtn_FXReadSMUp.BackColor = System.Drawing.SystemColors.Control
        Me.RdBtn_FXReadSMUp.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RdBtn_FXReadSMUp.Location = New System.Drawing.Point(12, 124)
        Me.RdBtn_FXReadSMUp.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.RdBtn_FXReadSMUp.Name = "RdBtn_FXReadSMUp"
        Me.RdBtn_FXReadSMUp.Size = New System.Drawing.Size(94, 20)
        Me.RdBtn_FXReadSMUp.TabIndex = 147
        Me.RdBtn_FXReadSMUp.Text = "最新 置頂"
        Me.RdBtn_FXReadSMUp.UseVisualStyleBackColor = False
        Me.RdBtn_FXReadSMUp.Visible = False
        '
        'Lbl_MFXReadSMSamplingSec
        '
        Me.Lbl_MFXReadSMSamplingSec.AutoSize = True
        Me.Lbl_MFXReadSMSamplingSec.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MFXReadSMSamplingSec.Location = New System.Drawing.Point(12, 325)
        Me.Lbl_MFXReadSMSamplingSec.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MFXReadSMSamplingSec.Name = "Lbl_MFXReadSMSamplingSec"
        Me.Lbl_MFXReadSMSamplingSec.Size = New System.Drawing.Size(77, 32)
        Me.Lbl_MFXReadSMSamplingSec.TabIndex = 146
        Me.Lbl_MFXReadSMSamplingSec.Text = "Continuous " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Interval"
        Me.Lbl_MFXReadSMSamplingSec.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NmrUD_FXReadSMSamplingSec
        '
        Me.NmrUD_FXReadSMSamplingSec.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_FXReadSMSamplingSec.Location = New System.Drawing.Point(12, 370)
        Me.NmrUD_FXReadSMSamplingSec.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_FXReadSMSamplingSec.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NmrUD_FXReadSMSamplingSec.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_FXReadSMSamplingSec.Name = "NmrUD_FXReadSMSamplingSec"
        Me.NmrUD_FXReadSMSamplingSec.Size = New System.Drawing.Size(58, 26)
        Me.NmrUD_FXReadSMSamplingSec.TabIndex = 145
        Me.NmrUD_FXReadSMSamplingSec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_FXReadSMSamplingSec.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Txt_FXReadSMSaveFileName
        '
        Me.Txt_FXReadSMSaveFileName.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FXReadSMSaveFileName.Location = New System.Drawing.Point(306, 389)
        Me.Txt_FXReadSMSaveFileName.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FXReadSMSaveFileName.Name = "Txt_FXReadSMSaveFileName"
        Me.Txt_FXReadSMSaveFileName.ReadOnly = True
        Me.Txt_FXReadSMSaveFileName.Size = New System.Drawing.Size(296, 22)
        Me.Txt_FXReadSMSaveFileName.TabIndex = 128
        Me.Txt_FXReadSMSaveFileName.Text = "FX_Read_SM_YYYYMMDD_hhmmss.CSV"
        Me.Txt_FXReadSMSaveFileName.Visible = False
        '
        'btn_FXReadSMSaveCsv
        '
        Me.btn_FXReadSMSaveCsv.AutoSize = True
        Me.btn_FXReadSMSaveCsv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_FXReadSMSaveCsv.Location = New System.Drawing.Point(440, 410)
        Me.btn_FXReadSMSaveCsv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.btn_FXReadSMSaveCsv.Name = "btn_FXReadSMSaveCsv"
        Me.btn_FXReadSMSaveCsv.Size = New System.Drawing.Size(92, 30)
        Me.btn_FXReadSMSaveCsv.TabIndex = 127
        Me.btn_FXReadSMSaveCsv.Text = "Save to CSV"
        Me.btn_FXReadSMSaveCsv.UseVisualStyleBackColor = True
        Me.btn_FXReadSMSaveCsv.Visible = False
        '
        'Txt_FXReadSMResult1
        '
        Me.Txt_FXReadSMResult1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FXReadSMResult1.Location = New System.Drawing.Point(627, 72)
        Me.Txt_FXReadSMResult1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FXReadSMResult1.Multiline = True
        Me.Txt_FXReadSMResult1.Name = "Txt_FXReadSMResult1"
        Me.Txt_FXReadSMResult1.ReadOnly = True
        Me.Txt_FXReadSMResult1.Size = New System.Drawing.Size(50, 164)
        Me.Txt_FXReadSMResult1.TabIndex = 95
        Me.Txt_FXReadSMResult1.Visible = False
        '
        'Txt_FXReadSMReceiveMsg
        '
        Me.Txt_FXReadSMReceiveMsg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FXReadSMReceiveMsg.Location = New System.Drawing.Point(175, 423)
        Me.Txt_FXReadSMReceiveMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FXReadSMReceiveMsg.Name = "Txt_FXReadSMReceiveMsg"
        Me.Txt_FXReadSMReceiveMsg.ReadOnly = True
        Me.Txt_FXReadSMReceiveMsg.Size = New System.Drawing.Size(145, 22)
        Me.Txt_FXReadSMReceiveMsg.TabIndex = 94
        Me.Txt_FXReadSMReceiveMsg.Visible = False
        '
        'Txt_FXReadSMSendMsg
        '
        Me.Txt_FXReadSMSendMsg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FXReadSMSendMsg.Location = New System.Drawing.Point(79, 422)
        Me.Txt_FXReadSMSendMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FXReadSMSendMsg.Name = "Txt_FXReadSMSendMsg"
        Me.Txt_FXReadSMSendMsg.ReadOnly = True
        Me.Txt_FXReadSMSendMsg.Size = New System.Drawing.Size(74, 22)
        Me.Txt_FXReadSMSendMsg.TabIndex = 93
        Me.Txt_FXReadSMSendMsg.Visible = False
        '
        'Btn_FX_Read_SM
        '
        Me.Btn_FX_Read_SM.AutoSize = True
        Me.Btn_FX_Read_SM.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_FX_Read_SM.Location = New System.Drawing.Point(15, 75)
        Me.Btn_FX_Read_SM.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_FX_Read_SM.Name = "Btn_FX_Read_SM"
        Me.Btn_FX_Read_SM.Size = New System.Drawing.Size(48, 26)
        Me.Btn_FX_Read_SM.TabIndex = 91
        Me.Btn_FX_Read_SM.Text = "Read"
        Me.Btn_FX_Read_SM.UseVisualStyleBackColor = True
        '
        'Lbl_FXReadsMRecordTimesCurrently
        '
        Me.Lbl_FXReadsMRecordTimesCurrently.AutoSize = True
        Me.Lbl_FXReadsMRecordTimesCurrently.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_FXReadsMRecordTimesCurrently.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FXReadsMRecordTimesCurrently.Location = New System.Drawing.Point(133, 396)
        Me.Lbl_FXReadsMRecordTimesCurrently.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FXReadsMRecordTimesCurrently.Name = "Lbl_FXReadsMRecordTimesCurrently"
        Me.Lbl_FXReadsMRecordTimesCurrently.Size = New System.Drawing.Size(72, 16)
        Me.Lbl_FXReadsMRecordTimesCurrently.TabIndex = 90
        Me.Lbl_FXReadsMRecordTimesCurrently.Text = "目前次數"
        Me.Lbl_FXReadsMRecordTimesCurrently.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_FXReadsMRecordTimesCurrently.Visible = False
        '
        'Lbl_FXReadSMRecordTimes
        '
        Me.Lbl_FXReadSMRecordTimes.AutoSize = True
        Me.Lbl_FXReadSMRecordTimes.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FXReadSMRecordTimes.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FXReadSMRecordTimes.Location = New System.Drawing.Point(12, 250)
        Me.Lbl_FXReadSMRecordTimes.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FXReadSMRecordTimes.Name = "Lbl_FXReadSMRecordTimes"
        Me.Lbl_FXReadSMRecordTimes.Size = New System.Drawing.Size(76, 16)
        Me.Lbl_FXReadSMRecordTimes.TabIndex = 88
        Me.Lbl_FXReadSMRecordTimes.Text = "連續 次數"
        Me.Lbl_FXReadSMRecordTimes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_FXReadSMRecordTimes.Visible = False
        '
        'Btn_FXReadSM_ClearDgv
        '
        Me.Btn_FXReadSM_ClearDgv.AutoSize = True
        Me.Btn_FXReadSM_ClearDgv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_FXReadSM_ClearDgv.Location = New System.Drawing.Point(598, 387)
        Me.Btn_FXReadSM_ClearDgv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_FXReadSM_ClearDgv.Name = "Btn_FXReadSM_ClearDgv"
        Me.Btn_FXReadSM_ClearDgv.Size = New System.Drawing.Size(93, 26)
        Me.Btn_FXReadSM_ClearDgv.TabIndex = 71
        Me.Btn_FXReadSM_ClearDgv.Text = "Clear Record"
        Me.Btn_FXReadSM_ClearDgv.UseVisualStyleBackColor = True
        '
        'Dgv_FXReadSM
        '
        DataGridViewCellStyle42.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Dgv_FXReadSM.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle42
        Me.Dgv_FXReadSM.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle43.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle43.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle43.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle43.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle43.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle43.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_FXReadSM.DefaultCellStyle = DataGridViewCellStyle43
        Me.Dgv_FXReadSM.Location = New System.Drawing.Point(91, 83)
        Me.Dgv_FXReadSM.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Dgv_FXReadSM.Name = "Dgv_FXReadSM"
        Me.Dgv_FXReadSM.RowTemplate.Height = 24
        Me.Dgv_FXReadSM.Size = New System.Drawing.Size(600, 300)
        Me.Dgv_FXReadSM.TabIndex = 70
        '
        'CheckBox_FXReadSM_Log
        '
        Me.CheckBox_FXReadSM_Log.AutoSize = True
        Me.CheckBox_FXReadSM_Log.BackColor = System.Drawing.Color.Silver
        Me.CheckBox_FXReadSM_Log.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_FXReadSM_Log.Location = New System.Drawing.Point(12, 175)
        Me.CheckBox_FXReadSM_Log.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CheckBox_FXReadSM_Log.Name = "CheckBox_FXReadSM_Log"
        Me.CheckBox_FXReadSM_Log.Size = New System.Drawing.Size(95, 20)
        Me.CheckBox_FXReadSM_Log.TabIndex = 8
        Me.CheckBox_FXReadSM_Log.Text = "連續 紀錄"
        Me.CheckBox_FXReadSM_Log.UseVisualStyleBackColor = False
        Me.CheckBox_FXReadSM_Log.Visible = False
        '
        'CheckBox_FXReadSM_Active
        '
        Me.CheckBox_FXReadSM_Active.AutoSize = True
        Me.CheckBox_FXReadSM_Active.BackColor = System.Drawing.Color.Silver
        Me.CheckBox_FXReadSM_Active.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_FXReadSM_Active.Location = New System.Drawing.Point(0, 150)
        Me.CheckBox_FXReadSM_Active.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CheckBox_FXReadSM_Active.Name = "CheckBox_FXReadSM_Active"
        Me.CheckBox_FXReadSM_Active.Size = New System.Drawing.Size(92, 20)
        Me.CheckBox_FXReadSM_Active.TabIndex = 92
        Me.CheckBox_FXReadSM_Active.Text = "Continuous"
        Me.CheckBox_FXReadSM_Active.UseVisualStyleBackColor = False
        '
        'TabPage_FxReadTEV
        '
        Me.TabPage_FxReadTEV.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_FxReadTEV.Controls.Add(Me.GpBox_FXReadTEV)
        Me.TabPage_FxReadTEV.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_FxReadTEV.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPage_FxReadTEV.Name = "TabPage_FxReadTEV"
        Me.TabPage_FxReadTEV.Size = New System.Drawing.Size(707, 457)
        Me.TabPage_FxReadTEV.TabIndex = 14
        Me.TabPage_FxReadTEV.Text = "T Elapsed "
        '
        'GpBox_FXReadTEV
        '
        Me.GpBox_FXReadTEV.BackColor = System.Drawing.SystemColors.Control
        Me.GpBox_FXReadTEV.Controls.Add(Me.Txt_Receive2_TEV)
        Me.GpBox_FXReadTEV.Controls.Add(Me.Txt_Receive_TEV)
        Me.GpBox_FXReadTEV.Controls.Add(Me.Txt_TEVnumber)
        Me.GpBox_FXReadTEV.Controls.Add(Me.Txt_send_TEV)
        Me.GpBox_FXReadTEV.Controls.Add(Me.Lbl_FX_CheckSum_TEV)
        Me.GpBox_FXReadTEV.Controls.Add(Me.Lbl_FX_ETX_TEV)
        Me.GpBox_FXReadTEV.Controls.Add(Me.Txt_FX_CheckSum_TEV)
        Me.GpBox_FXReadTEV.Controls.Add(Me.Txt_FX_ETX_TEV)
        Me.GpBox_FXReadTEV.Controls.Add(Me.NmrUD_FX_qty_TEV)
        Me.GpBox_FXReadTEV.Controls.Add(Me.NmrUD_FX_Address_TEV)
        Me.GpBox_FXReadTEV.Controls.Add(Me.Lbl_FX_qty_TEV)
        Me.GpBox_FXReadTEV.Controls.Add(Me.Lbl_FX_Address_TEV)
        Me.GpBox_FXReadTEV.Controls.Add(Me.Lbl_FX_Read_TEV)
        Me.GpBox_FXReadTEV.Controls.Add(Me.Lbl_FX_STX_TEV)
        Me.GpBox_FXReadTEV.Controls.Add(Me.Txt_FX_Read_TEV)
        Me.GpBox_FXReadTEV.Controls.Add(Me.Txt_FX_STX_TEV)
        Me.GpBox_FXReadTEV.Controls.Add(Me.NmrUD_FXReadTEVTime)
        Me.GpBox_FXReadTEV.Controls.Add(Me.CkBox_FXReadTEVAutoSaveCsv)
        Me.GpBox_FXReadTEV.Controls.Add(Me.RdBtn_FXReadTEVDown)
        Me.GpBox_FXReadTEV.Controls.Add(Me.RdBtn_FXReadTEVUp)
        Me.GpBox_FXReadTEV.Controls.Add(Me.Lbl_MFXReadTEVSamplingSec)
        Me.GpBox_FXReadTEV.Controls.Add(Me.NmrUD_FXReadTEVSamplingSec)
        Me.GpBox_FXReadTEV.Controls.Add(Me.Txt_FXReadTEVSaveFileName)
        Me.GpBox_FXReadTEV.Controls.Add(Me.btn_FXReadTEVSaveCsv)
        Me.GpBox_FXReadTEV.Controls.Add(Me.Txt_FXReadTEVResult1)
        Me.GpBox_FXReadTEV.Controls.Add(Me.Txt_FXReadTEVReceiveMsg)
        Me.GpBox_FXReadTEV.Controls.Add(Me.Txt_FXReadTEVSendMsg)
        Me.GpBox_FXReadTEV.Controls.Add(Me.Btn_FX_Read_TEV)
        Me.GpBox_FXReadTEV.Controls.Add(Me.Lbl_FXReadTEVRecordTimesCurrently)
        Me.GpBox_FXReadTEV.Controls.Add(Me.Lbl_FXReadTEVRecordTimes)
        Me.GpBox_FXReadTEV.Controls.Add(Me.Btn_FXReadTEV_ClearDgv)
        Me.GpBox_FXReadTEV.Controls.Add(Me.Dgv_FXReadTEV)
        Me.GpBox_FXReadTEV.Controls.Add(Me.CheckBox_FXReadTEV_Log)
        Me.GpBox_FXReadTEV.Controls.Add(Me.CheckBox_FXReadTEV_Active)
        Me.GpBox_FXReadTEV.Location = New System.Drawing.Point(8, 10)
        Me.GpBox_FXReadTEV.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GpBox_FXReadTEV.Name = "GpBox_FXReadTEV"
        Me.GpBox_FXReadTEV.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GpBox_FXReadTEV.Size = New System.Drawing.Size(700, 450)
        Me.GpBox_FXReadTEV.TabIndex = 77
        Me.GpBox_FXReadTEV.TabStop = False
        Me.GpBox_FXReadTEV.Text = "Read T  Elapsed value"
        '
        'Txt_Receive2_TEV
        '
        Me.Txt_Receive2_TEV.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Receive2_TEV.Location = New System.Drawing.Point(380, 54)
        Me.Txt_Receive2_TEV.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_Receive2_TEV.Name = "Txt_Receive2_TEV"
        Me.Txt_Receive2_TEV.Size = New System.Drawing.Size(251, 22)
        Me.Txt_Receive2_TEV.TabIndex = 166
        Me.Txt_Receive2_TEV.Visible = False
        '
        'Txt_Receive_TEV
        '
        Me.Txt_Receive_TEV.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Receive_TEV.Location = New System.Drawing.Point(380, 37)
        Me.Txt_Receive_TEV.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_Receive_TEV.MaxLength = 2000
        Me.Txt_Receive_TEV.Name = "Txt_Receive_TEV"
        Me.Txt_Receive_TEV.Size = New System.Drawing.Size(251, 22)
        Me.Txt_Receive_TEV.TabIndex = 165
        Me.Txt_Receive_TEV.Visible = False
        '
        'Txt_TEVnumber
        '
        Me.Txt_TEVnumber.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_TEVnumber.Location = New System.Drawing.Point(635, 25)
        Me.Txt_TEVnumber.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_TEVnumber.MaxLength = 2000
        Me.Txt_TEVnumber.Name = "Txt_TEVnumber"
        Me.Txt_TEVnumber.Size = New System.Drawing.Size(72, 22)
        Me.Txt_TEVnumber.TabIndex = 164
        Me.Txt_TEVnumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_TEVnumber.Visible = False
        '
        'Txt_send_TEV
        '
        Me.Txt_send_TEV.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_send_TEV.Location = New System.Drawing.Point(380, 18)
        Me.Txt_send_TEV.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_send_TEV.MaxLength = 2000
        Me.Txt_send_TEV.Name = "Txt_send_TEV"
        Me.Txt_send_TEV.Size = New System.Drawing.Size(251, 22)
        Me.Txt_send_TEV.TabIndex = 163
        Me.Txt_send_TEV.Visible = False
        '
        'Lbl_FX_CheckSum_TEV
        '
        Me.Lbl_FX_CheckSum_TEV.AutoSize = True
        Me.Lbl_FX_CheckSum_TEV.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX_CheckSum_TEV.Location = New System.Drawing.Point(299, 23)
        Me.Lbl_FX_CheckSum_TEV.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX_CheckSum_TEV.Name = "Lbl_FX_CheckSum_TEV"
        Me.Lbl_FX_CheckSum_TEV.Size = New System.Drawing.Size(72, 16)
        Me.Lbl_FX_CheckSum_TEV.TabIndex = 162
        Me.Lbl_FX_CheckSum_TEV.Text = "CheckSum"
        Me.Lbl_FX_CheckSum_TEV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_FX_CheckSum_TEV.Visible = False
        '
        'Lbl_FX_ETX_TEV
        '
        Me.Lbl_FX_ETX_TEV.AutoSize = True
        Me.Lbl_FX_ETX_TEV.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX_ETX_TEV.Location = New System.Drawing.Point(247, 23)
        Me.Lbl_FX_ETX_TEV.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX_ETX_TEV.Name = "Lbl_FX_ETX_TEV"
        Me.Lbl_FX_ETX_TEV.Size = New System.Drawing.Size(40, 16)
        Me.Lbl_FX_ETX_TEV.TabIndex = 161
        Me.Lbl_FX_ETX_TEV.Text = "尾碼"
        Me.Lbl_FX_ETX_TEV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_FX_ETX_TEV.Visible = False
        '
        'Txt_FX_CheckSum_TEV
        '
        Me.Txt_FX_CheckSum_TEV.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX_CheckSum_TEV.Location = New System.Drawing.Point(301, 46)
        Me.Txt_FX_CheckSum_TEV.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX_CheckSum_TEV.MaxLength = 2000
        Me.Txt_FX_CheckSum_TEV.Name = "Txt_FX_CheckSum_TEV"
        Me.Txt_FX_CheckSum_TEV.Size = New System.Drawing.Size(72, 32)
        Me.Txt_FX_CheckSum_TEV.TabIndex = 155
        Me.Txt_FX_CheckSum_TEV.Visible = False
        '
        'Txt_FX_ETX_TEV
        '
        Me.Txt_FX_ETX_TEV.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_FX_ETX_TEV.Enabled = False
        Me.Txt_FX_ETX_TEV.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX_ETX_TEV.Location = New System.Drawing.Point(249, 46)
        Me.Txt_FX_ETX_TEV.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX_ETX_TEV.Name = "Txt_FX_ETX_TEV"
        Me.Txt_FX_ETX_TEV.Size = New System.Drawing.Size(35, 26)
        Me.Txt_FX_ETX_TEV.TabIndex = 160
        Me.Txt_FX_ETX_TEV.Text = "03"
        Me.Txt_FX_ETX_TEV.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_FX_ETX_TEV.Visible = False
        '
        'NmrUD_FX_qty_TEV
        '
        Me.NmrUD_FX_qty_TEV.Enabled = False
        Me.NmrUD_FX_qty_TEV.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_FX_qty_TEV.Location = New System.Drawing.Point(163, 46)
        Me.NmrUD_FX_qty_TEV.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_FX_qty_TEV.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NmrUD_FX_qty_TEV.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_FX_qty_TEV.Name = "NmrUD_FX_qty_TEV"
        Me.NmrUD_FX_qty_TEV.Size = New System.Drawing.Size(62, 26)
        Me.NmrUD_FX_qty_TEV.TabIndex = 159
        Me.NmrUD_FX_qty_TEV.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_FX_qty_TEV.Value = New Decimal(New Integer() {127, 0, 0, 0})
        '
        'NmrUD_FX_Address_TEV
        '
        Me.NmrUD_FX_Address_TEV.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_FX_Address_TEV.Location = New System.Drawing.Point(90, 46)
        Me.NmrUD_FX_Address_TEV.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_FX_Address_TEV.Maximum = New Decimal(New Integer() {385, 0, 0, 0})
        Me.NmrUD_FX_Address_TEV.Name = "NmrUD_FX_Address_TEV"
        Me.NmrUD_FX_Address_TEV.Size = New System.Drawing.Size(62, 26)
        Me.NmrUD_FX_Address_TEV.TabIndex = 158
        Me.NmrUD_FX_Address_TEV.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_FX_qty_TEV
        '
        Me.Lbl_FX_qty_TEV.AutoSize = True
        Me.Lbl_FX_qty_TEV.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX_qty_TEV.Location = New System.Drawing.Point(161, 23)
        Me.Lbl_FX_qty_TEV.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX_qty_TEV.Name = "Lbl_FX_qty_TEV"
        Me.Lbl_FX_qty_TEV.Size = New System.Drawing.Size(29, 16)
        Me.Lbl_FX_qty_TEV.TabIndex = 157
        Me.Lbl_FX_qty_TEV.Text = "Qty"
        Me.Lbl_FX_qty_TEV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_FX_Address_TEV
        '
        Me.Lbl_FX_Address_TEV.AutoSize = True
        Me.Lbl_FX_Address_TEV.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX_Address_TEV.Location = New System.Drawing.Point(88, 23)
        Me.Lbl_FX_Address_TEV.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX_Address_TEV.Name = "Lbl_FX_Address_TEV"
        Me.Lbl_FX_Address_TEV.Size = New System.Drawing.Size(56, 16)
        Me.Lbl_FX_Address_TEV.TabIndex = 156
        Me.Lbl_FX_Address_TEV.Text = "Address"
        Me.Lbl_FX_Address_TEV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_FX_Read_TEV
        '
        Me.Lbl_FX_Read_TEV.AutoSize = True
        Me.Lbl_FX_Read_TEV.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX_Read_TEV.Location = New System.Drawing.Point(60, 23)
        Me.Lbl_FX_Read_TEV.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX_Read_TEV.Name = "Lbl_FX_Read_TEV"
        Me.Lbl_FX_Read_TEV.Size = New System.Drawing.Size(24, 16)
        Me.Lbl_FX_Read_TEV.TabIndex = 154
        Me.Lbl_FX_Read_TEV.Text = "讀"
        Me.Lbl_FX_Read_TEV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_FX_Read_TEV.Visible = False
        '
        'Lbl_FX_STX_TEV
        '
        Me.Lbl_FX_STX_TEV.AutoSize = True
        Me.Lbl_FX_STX_TEV.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX_STX_TEV.Location = New System.Drawing.Point(19, 23)
        Me.Lbl_FX_STX_TEV.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX_STX_TEV.Name = "Lbl_FX_STX_TEV"
        Me.Lbl_FX_STX_TEV.Size = New System.Drawing.Size(40, 16)
        Me.Lbl_FX_STX_TEV.TabIndex = 153
    End Sub

End Class
