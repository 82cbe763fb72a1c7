Partial Public Class Form_08_MitsubishiFX
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Txt_FX_CheckSum_CCEV.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX_CheckSum_CCEV.Location = New System.Drawing.Point(301, 46)
        Me.Txt_FX_CheckSum_CCEV.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX_CheckSum_CCEV.MaxLength = 2000
        Me.Txt_FX_CheckSum_CCEV.Name = "Txt_FX_CheckSum_CCEV"
        Me.Txt_FX_CheckSum_CCEV.Size = New System.Drawing.Size(72, 22)
        Me.Txt_FX_CheckSum_CCEV.TabIndex = 155
        Me.Txt_FX_CheckSum_CCEV.Visible = False
        '
        'Txt_FX_ETX_CCEV
        '
        Me.Txt_FX_ETX_CCEV.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_FX_ETX_CCEV.Enabled = False
        Me.Txt_FX_ETX_CCEV.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX_ETX_CCEV.Location = New System.Drawing.Point(249, 46)
        Me.Txt_FX_ETX_CCEV.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX_ETX_CCEV.Name = "Txt_FX_ETX_CCEV"
        Me.Txt_FX_ETX_CCEV.Size = New System.Drawing.Size(35, 22)
        Me.Txt_FX_ETX_CCEV.TabIndex = 160
        Me.Txt_FX_ETX_CCEV.Text = "03"
        Me.Txt_FX_ETX_CCEV.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_FX_ETX_CCEV.Visible = False
        '
        'NmrUD_FX_qty_CCEV
        '
        Me.NmrUD_FX_qty_CCEV.Enabled = False
        Me.NmrUD_FX_qty_CCEV.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_FX_qty_CCEV.Location = New System.Drawing.Point(163, 46)
        Me.NmrUD_FX_qty_CCEV.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_FX_qty_CCEV.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NmrUD_FX_qty_CCEV.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_FX_qty_CCEV.Name = "NmrUD_FX_qty_CCEV"
        Me.NmrUD_FX_qty_CCEV.Size = New System.Drawing.Size(62, 22)
        Me.NmrUD_FX_qty_CCEV.TabIndex = 159
        Me.NmrUD_FX_qty_CCEV.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_FX_qty_CCEV.Value = New Decimal(New Integer() {56, 0, 0, 0})
        Me.NmrUD_FX_qty_CCEV.Visible = False
        '
        'NmrUD_FX_Address_CCEV
        '
        Me.NmrUD_FX_Address_CCEV.Enabled = False
        Me.NmrUD_FX_Address_CCEV.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_FX_Address_CCEV.Location = New System.Drawing.Point(91, 46)
        Me.NmrUD_FX_Address_CCEV.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_FX_Address_CCEV.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NmrUD_FX_Address_CCEV.Minimum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NmrUD_FX_Address_CCEV.Name = "NmrUD_FX_Address_CCEV"
        Me.NmrUD_FX_Address_CCEV.Size = New System.Drawing.Size(62, 22)
        Me.NmrUD_FX_Address_CCEV.TabIndex = 158
        Me.NmrUD_FX_Address_CCEV.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_FX_Address_CCEV.Value = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NmrUD_FX_Address_CCEV.Visible = False
        '
        'Lbl_FX_qty_CCEV
        '
        Me.Lbl_FX_qty_CCEV.AutoSize = True
        Me.Lbl_FX_qty_CCEV.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX_qty_CCEV.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FX_qty_CCEV.Location = New System.Drawing.Point(161, 23)
        Me.Lbl_FX_qty_CCEV.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX_qty_CCEV.Name = "Lbl_FX_qty_CCEV"
        Me.Lbl_FX_qty_CCEV.Size = New System.Drawing.Size(74, 16)
        Me.Lbl_FX_qty_CCEV.TabIndex = 157
        Me.Lbl_FX_qty_CCEV.Text = "Qty ( byte )"
        Me.Lbl_FX_qty_CCEV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_FX_qty_CCEV.Visible = False
        '
        'Lbl_FX_Address_CCEV
        '
        Me.Lbl_FX_Address_CCEV.AutoSize = True
        Me.Lbl_FX_Address_CCEV.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX_Address_CCEV.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FX_Address_CCEV.Location = New System.Drawing.Point(89, 23)
        Me.Lbl_FX_Address_CCEV.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX_Address_CCEV.Name = "Lbl_FX_Address_CCEV"
        Me.Lbl_FX_Address_CCEV.Size = New System.Drawing.Size(56, 16)
        Me.Lbl_FX_Address_CCEV.TabIndex = 156
        Me.Lbl_FX_Address_CCEV.Text = "Address"
        Me.Lbl_FX_Address_CCEV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_FX_Address_CCEV.Visible = False
        '
        'Lbl_FX_Read_CCEV
        '
        Me.Lbl_FX_Read_CCEV.AutoSize = True
        Me.Lbl_FX_Read_CCEV.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX_Read_CCEV.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FX_Read_CCEV.Location = New System.Drawing.Point(60, 23)
        Me.Lbl_FX_Read_CCEV.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX_Read_CCEV.Name = "Lbl_FX_Read_CCEV"
        Me.Lbl_FX_Read_CCEV.Size = New System.Drawing.Size(24, 16)
        Me.Lbl_FX_Read_CCEV.TabIndex = 154
        Me.Lbl_FX_Read_CCEV.Text = "讀"
        Me.Lbl_FX_Read_CCEV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_FX_Read_CCEV.Visible = False
        '
        'Lbl_FX_STX_CCEV
        '
        Me.Lbl_FX_STX_CCEV.AutoSize = True
        Me.Lbl_FX_STX_CCEV.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX_STX_CCEV.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FX_STX_CCEV.Location = New System.Drawing.Point(19, 23)
        Me.Lbl_FX_STX_CCEV.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX_STX_CCEV.Name = "Lbl_FX_STX_CCEV"
        Me.Lbl_FX_STX_CCEV.Size = New System.Drawing.Size(40, 16)
        Me.Lbl_FX_STX_CCEV.TabIndex = 153
        Me.Lbl_FX_STX_CCEV.Text = "頭碼"
        Me.Lbl_FX_STX_CCEV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_FX_STX_CCEV.Visible = False
        '
        'Txt_FX_Read_CCEV
        '
        Me.Txt_FX_Read_CCEV.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX_Read_CCEV.Location = New System.Drawing.Point(60, 46)
        Me.Txt_FX_Read_CCEV.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX_Read_CCEV.Name = "Txt_FX_Read_CCEV"
        Me.Txt_FX_Read_CCEV.ReadOnly = True
        Me.Txt_FX_Read_CCEV.Size = New System.Drawing.Size(20, 22)
        Me.Txt_FX_Read_CCEV.TabIndex = 152
        Me.Txt_FX_Read_CCEV.Text = "0"
        Me.Txt_FX_Read_CCEV.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_FX_Read_CCEV.Visible = False
        '
        'Txt_FX_STX_CCEV
        '
        Me.Txt_FX_STX_CCEV.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_FX_STX_CCEV.Enabled = False
        Me.Txt_FX_STX_CCEV.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX_STX_CCEV.Location = New System.Drawing.Point(19, 46)
        Me.Txt_FX_STX_CCEV.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX_STX_CCEV.Name = "Txt_FX_STX_CCEV"
        Me.Txt_FX_STX_CCEV.Size = New System.Drawing.Size(33, 22)
        Me.Txt_FX_STX_CCEV.TabIndex = 151
        Me.Txt_FX_STX_CCEV.Text = "02"
        Me.Txt_FX_STX_CCEV.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_FX_STX_CCEV.Visible = False
        '
        'NmrUD_FXReadCCEVTime
        '
        Me.NmrUD_FXReadCCEVTime.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_FXReadCCEVTime.Location = New System.Drawing.Point(12, 275)
        Me.NmrUD_FXReadCCEVTime.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_FXReadCCEVTime.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.NmrUD_FXReadCCEVTime.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_FXReadCCEVTime.Name = "NmrUD_FXReadCCEVTime"
        Me.NmrUD_FXReadCCEVTime.Size = New System.Drawing.Size(58, 22)
        Me.NmrUD_FXReadCCEVTime.TabIndex = 150
        Me.NmrUD_FXReadCCEVTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_FXReadCCEVTime.Value = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NmrUD_FXReadCCEVTime.Visible = False
        '
        'CkBox_FXReadCCEVAutoSaveCsv
        '
        Me.CkBox_FXReadCCEVAutoSaveCsv.AutoSize = True
        Me.CkBox_FXReadCCEVAutoSaveCsv.BackColor = System.Drawing.Color.Silver
        Me.CkBox_FXReadCCEVAutoSaveCsv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkBox_FXReadCCEVAutoSaveCsv.Location = New System.Drawing.Point(174, 397)
        Me.CkBox_FXReadCCEVAutoSaveCsv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CkBox_FXReadCCEVAutoSaveCsv.Name = "CkBox_FXReadCCEVAutoSaveCsv"
        Me.CkBox_FXReadCCEVAutoSaveCsv.Size = New System.Drawing.Size(91, 20)
        Me.CkBox_FXReadCCEVAutoSaveCsv.TabIndex = 149
        Me.CkBox_FXReadCCEVAutoSaveCsv.Text = "自動存檔"
        Me.CkBox_FXReadCCEVAutoSaveCsv.UseVisualStyleBackColor = False
        Me.CkBox_FXReadCCEVAutoSaveCsv.Visible = False
        '
        'RdBtn_FXReadCCEVDown
        '
        Me.RdBtn_FXReadCCEVDown.AutoSize = True
        Me.RdBtn_FXReadCCEVDown.BackColor = System.Drawing.SystemColors.Control
        Me.RdBtn_FXReadCCEVDown.Checked = True
        Me.RdBtn_FXReadCCEVDown.Location = New System.Drawing.Point(12, 410)
        Me.RdBtn_FXReadCCEVDown.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.RdBtn_FXReadCCEVDown.Name = "RdBtn_FXReadCCEVDown"
        Me.RdBtn_FXReadCCEVDown.Size = New System.Drawing.Size(94, 20)
        Me.RdBtn_FXReadCCEVDown.TabIndex = 148
        Me.RdBtn_FXReadCCEVDown.TabStop = True
        Me.RdBtn_FXReadCCEVDown.Text = "最新 置底"
        Me.RdBtn_FXReadCCEVDown.UseVisualStyleBackColor = False
        Me.RdBtn_FXReadCCEVDown.Visible = False
        '
        'RdBtn_FXReadCCEVUp
        '
        Me.RdBtn_FXReadCCEVUp.AutoSize = True
        Me.RdBtn_FXReadCCEVUp.BackColor = System.Drawing.SystemColors.Control
        Me.RdBtn_FXReadCCEVUp.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RdBtn_FXReadCCEVUp.Location = New System.Drawing.Point(12, 110)
        Me.RdBtn_FXReadCCEVUp.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.RdBtn_FXReadCCEVUp.Name = "RdBtn_FXReadCCEVUp"
        Me.RdBtn_FXReadCCEVUp.Size = New System.Drawing.Size(94, 20)
        Me.RdBtn_FXReadCCEVUp.TabIndex = 147
        Me.RdBtn_FXReadCCEVUp.Text = "最新 置頂"
        Me.RdBtn_FXReadCCEVUp.UseVisualStyleBackColor = False
        Me.RdBtn_FXReadCCEVUp.Visible = False
        '
        'Lbl_MFXReadCCEVSamplingSec
        '
        Me.Lbl_MFXReadCCEVSamplingSec.AutoSize = True
        Me.Lbl_MFXReadCCEVSamplingSec.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MFXReadCCEVSamplingSec.Location = New System.Drawing.Point(12, 325)
        Me.Lbl_MFXReadCCEVSamplingSec.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MFXReadCCEVSamplingSec.Name = "Lbl_MFXReadCCEVSamplingSec"
        Me.Lbl_MFXReadCCEVSamplingSec.Size = New System.Drawing.Size(77, 32)
        Me.Lbl_MFXReadCCEVSamplingSec.TabIndex = 146
        Me.Lbl_MFXReadCCEVSamplingSec.Text = "Continuous " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Interval"
        Me.Lbl_MFXReadCCEVSamplingSec.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NmrUD_FXReadCCEVSamplingSec
        '
        Me.NmrUD_FXReadCCEVSamplingSec.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_FXReadCCEVSamplingSec.Location = New System.Drawing.Point(12, 370)
        Me.NmrUD_FXReadCCEVSamplingSec.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_FXReadCCEVSamplingSec.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NmrUD_FXReadCCEVSamplingSec.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_FXReadCCEVSamplingSec.Name = "NmrUD_FXReadCCEVSamplingSec"
        Me.NmrUD_FXReadCCEVSamplingSec.Size = New System.Drawing.Size(58, 26)
        Me.NmrUD_FXReadCCEVSamplingSec.TabIndex = 145
        Me.NmrUD_FXReadCCEVSamplingSec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_FXReadCCEVSamplingSec.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Txt_FXReadCCEVSaveFileName
        '
        Me.Txt_FXReadCCEVSaveFileName.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FXReadCCEVSaveFileName.Location = New System.Drawing.Point(291, 401)
        Me.Txt_FXReadCCEVSaveFileName.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FXReadCCEVSaveFileName.Name = "Txt_FXReadCCEVSaveFileName"
        Me.Txt_FXReadCCEVSaveFileName.ReadOnly = True
        Me.Txt_FXReadCCEVSaveFileName.Size = New System.Drawing.Size(296, 22)
        Me.Txt_FXReadCCEVSaveFileName.TabIndex = 128
        Me.Txt_FXReadCCEVSaveFileName.Text = "FX_Read_C200-C255_YYYYMMDD_hhmmss.CSV"
        Me.Txt_FXReadCCEVSaveFileName.Visible = False
        '
        'Txt_FXReadCCEVResult1
        '
        Me.Txt_FXReadCCEVResult1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FXReadCCEVResult1.Location = New System.Drawing.Point(579, 63)
        Me.Txt_FXReadCCEVResult1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FXReadCCEVResult1.Multiline = True
        Me.Txt_FXReadCCEVResult1.Name = "Txt_FXReadCCEVResult1"
        Me.Txt_FXReadCCEVResult1.ReadOnly = True
        Me.Txt_FXReadCCEVResult1.Size = New System.Drawing.Size(75, 164)
        Me.Txt_FXReadCCEVResult1.TabIndex = 95
        Me.Txt_FXReadCCEVResult1.Visible = False
        '
        'Txt_FXReadCCEVReceiveMsg
        '
        Me.Txt_FXReadCCEVReceiveMsg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FXReadCCEVReceiveMsg.Location = New System.Drawing.Point(384, 423)
        Me.Txt_FXReadCCEVReceiveMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FXReadCCEVReceiveMsg.Name = "Txt_FXReadCCEVReceiveMsg"
        Me.Txt_FXReadCCEVReceiveMsg.ReadOnly = True
        Me.Txt_FXReadCCEVReceiveMsg.Size = New System.Drawing.Size(95, 22)
        Me.Txt_FXReadCCEVReceiveMsg.TabIndex = 94
        Me.Txt_FXReadCCEVReceiveMsg.Visible = False
        '
        'Txt_FXReadCCEVSendMsg
        '
        Me.Txt_FXReadCCEVSendMsg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FXReadCCEVSendMsg.Location = New System.Drawing.Point(91, 420)
        Me.Txt_FXReadCCEVSendMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FXReadCCEVSendMsg.Name = "Txt_FXReadCCEVSendMsg"
        Me.Txt_FXReadCCEVSendMsg.ReadOnly = True
        Me.Txt_FXReadCCEVSendMsg.Size = New System.Drawing.Size(92, 22)
        Me.Txt_FXReadCCEVSendMsg.TabIndex = 93
        Me.Txt_FXReadCCEVSendMsg.Visible = False
        '
        'Btn_FX_Read_CCEV
        '
        Me.Btn_FX_Read_CCEV.AutoSize = True
        Me.Btn_FX_Read_CCEV.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_FX_Read_CCEV.Location = New System.Drawing.Point(15, 75)
        Me.Btn_FX_Read_CCEV.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_FX_Read_CCEV.Name = "Btn_FX_Read_CCEV"
        Me.Btn_FX_Read_CCEV.Size = New System.Drawing.Size(48, 26)
        Me.Btn_FX_Read_CCEV.TabIndex = 91
        Me.Btn_FX_Read_CCEV.Text = "Read"
        Me.Btn_FX_Read_CCEV.UseVisualStyleBackColor = True
        '
        'Lbl_FXReadCCEVRecordTimesCurrently
        '
        Me.Lbl_FXReadCCEVRecordTimesCurrently.AutoSize = True
        Me.Lbl_FXReadCCEVRecordTimesCurrently.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_FXReadCCEVRecordTimesCurrently.Location = New System.Drawing.Point(98, 396)
        Me.Lbl_FXReadCCEVRecordTimesCurrently.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FXReadCCEVRecordTimesCurrently.Name = "Lbl_FXReadCCEVRecordTimesCurrently"
        Me.Lbl_FXReadCCEVRecordTimesCurrently.Size = New System.Drawing.Size(72, 16)
        Me.Lbl_FXReadCCEVRecordTimesCurrently.TabIndex = 90
        Me.Lbl_FXReadCCEVRecordTimesCurrently.Text = "目前次數"
        Me.Lbl_FXReadCCEVRecordTimesCurrently.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_FXReadCCEVRecordTimesCurrently.Visible = False
        '
        'Lbl_FXReadCCEVRecordTimes
        '
        Me.Lbl_FXReadCCEVRecordTimes.AutoSize = True
        Me.Lbl_FXReadCCEVRecordTimes.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FXReadCCEVRecordTimes.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FXReadCCEVRecordTimes.Location = New System.Drawing.Point(12, 250)
        Me.Lbl_FXReadCCEVRecordTimes.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FXReadCCEVRecordTimes.Name = "Lbl_FXReadCCEVRecordTimes"
        Me.Lbl_FXReadCCEVRecordTimes.Size = New System.Drawing.Size(76, 16)
        Me.Lbl_FXReadCCEVRecordTimes.TabIndex = 88
        Me.Lbl_FXReadCCEVRecordTimes.Text = "連續 次數"
        Me.Lbl_FXReadCCEVRecordTimes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_FXReadCCEVRecordTimes.Visible = False
        '
        'Btn_FXReadCCEV_ClearDgv
        '
        Me.Btn_FXReadCCEV_ClearDgv.AutoSize = True
        Me.Btn_FXReadCCEV_ClearDgv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_FXReadCCEV_ClearDgv.Location = New System.Drawing.Point(598, 386)
        Me.Btn_FXReadCCEV_ClearDgv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_FXReadCCEV_ClearDgv.Name = "Btn_FXReadCCEV_ClearDgv"
        Me.Btn_FXReadCCEV_ClearDgv.Size = New System.Drawing.Size(93, 26)
        Me.Btn_FXReadCCEV_ClearDgv.TabIndex = 71
        Me.Btn_FXReadCCEV_ClearDgv.Text = "Clear Record"
        Me.Btn_FXReadCCEV_ClearDgv.UseVisualStyleBackColor = True
        '
        'Dgv_FXReadCCEV
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Dgv_FXReadCCEV.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.Dgv_FXReadCCEV.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_FXReadCCEV.DefaultCellStyle = DataGridViewCellStyle2
        Me.Dgv_FXReadCCEV.Location = New System.Drawing.Point(91, 83)
        Me.Dgv_FXReadCCEV.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Dgv_FXReadCCEV.Name = "Dgv_FXReadCCEV"
        Me.Dgv_FXReadCCEV.RowTemplate.Height = 24
        Me.Dgv_FXReadCCEV.Size = New System.Drawing.Size(600, 300)
        Me.Dgv_FXReadCCEV.TabIndex = 70
        '
        'CheckBox_FXReadCCEV_Log
        '
        Me.CheckBox_FXReadCCEV_Log.AutoSize = True
        Me.CheckBox_FXReadCCEV_Log.BackColor = System.Drawing.Color.Silver
        Me.CheckBox_FXReadCCEV_Log.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_FXReadCCEV_Log.Location = New System.Drawing.Point(12, 175)
        Me.CheckBox_FXReadCCEV_Log.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CheckBox_FXReadCCEV_Log.Name = "CheckBox_FXReadCCEV_Log"
        Me.CheckBox_FXReadCCEV_Log.Size = New System.Drawing.Size(95, 20)
        Me.CheckBox_FXReadCCEV_Log.TabIndex = 8
        Me.CheckBox_FXReadCCEV_Log.Text = "連續 紀錄"
        Me.CheckBox_FXReadCCEV_Log.UseVisualStyleBackColor = False
        Me.CheckBox_FXReadCCEV_Log.Visible = False
        '
        'CheckBox_FXReadCCEV_Active
        '
        Me.CheckBox_FXReadCCEV_Active.AutoSize = True
        Me.CheckBox_FXReadCCEV_Active.BackColor = System.Drawing.Color.Silver
        Me.CheckBox_FXReadCCEV_Active.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_FXReadCCEV_Active.Location = New System.Drawing.Point(0, 150)
        Me.CheckBox_FXReadCCEV_Active.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CheckBox_FXReadCCEV_Active.Name = "CheckBox_FXReadCCEV_Active"
        Me.CheckBox_FXReadCCEV_Active.Size = New System.Drawing.Size(92, 20)
        Me.CheckBox_FXReadCCEV_Active.TabIndex = 92
        Me.CheckBox_FXReadCCEV_Active.Text = "Continuous"
        Me.CheckBox_FXReadCCEV_Active.UseVisualStyleBackColor = False
        '
        'TabPage_FXReadD8000
        '
        Me.TabPage_FXReadD8000.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_FXReadD8000.Controls.Add(Me.GpBox_FXReadSpecialD)
        Me.TabPage_FXReadD8000.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_FXReadD8000.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPage_FXReadD8000.Name = "TabPage_FXReadD8000"
        Me.TabPage_FXReadD8000.Size = New System.Drawing.Size(707, 457)
        Me.TabPage_FXReadD8000.TabIndex = 16
        Me.TabPage_FXReadD8000.Text = "  D8000"
        '
        'GpBox_FXReadSpecialD
        '
        Me.GpBox_FXReadSpecialD.BackColor = System.Drawing.SystemColors.Control
        Me.GpBox_FXReadSpecialD.Controls.Add(Me.Txt_Receive2_SpecialD)
        Me.GpBox_FXReadSpecialD.Controls.Add(Me.Txt_Receive_SpecialD)
        Me.GpBox_FXReadSpecialD.Controls.Add(Me.Txt_SpecialDnumber)
        Me.GpBox_FXReadSpecialD.Controls.Add(Me.Txt_send_SpecialD)
        Me.GpBox_FXReadSpecialD.Controls.Add(Me.Lbl_FX_CheckSum_SpecialD)
        Me.GpBox_FXReadSpecialD.Controls.Add(Me.Lbl_FX_ETX_SpecialD)
        Me.GpBox_FXReadSpecialD.Controls.Add(Me.Txt_FX_CheckSum_SpecialD)
        Me.GpBox_FXReadSpecialD.Controls.Add(Me.Txt_FX_ETX_SpecialD)
        Me.GpBox_FXReadSpecialD.Controls.Add(Me.NmrUD_FX_qty_SpecialD)
        Me.GpBox_FXReadSpecialD.Controls.Add(Me.NmrUD_FX_Address_SpecialD)
        Me.GpBox_FXReadSpecialD.Controls.Add(Me.Lbl_FX_qty_SpecialD)
        Me.GpBox_FXReadSpecialD.Controls.Add(Me.Lbl_FX_Address_SpecialD)
        Me.GpBox_FXReadSpecialD.Controls.Add(Me.Lbl_FX_Read_SpecialD)
        Me.GpBox_FXReadSpecialD.Controls.Add(Me.Lbl_FX_STX_SpecialD)
        Me.GpBox_FXReadSpecialD.Controls.Add(Me.Txt_FX_Read_SpecialD)
        Me.GpBox_FXReadSpecialD.Controls.Add(Me.Txt_FX_STX_SpecialD)
        Me.GpBox_FXReadSpecialD.Controls.Add(Me.NmrUD_FXReadSpecialDTime)
        Me.GpBox_FXReadSpecialD.Controls.Add(Me.CkBox_FXReadSpecialDAutoSaveCsv)
        Me.GpBox_FXReadSpecialD.Controls.Add(Me.RdBtn_FXReadSpecialDDown)
        Me.GpBox_FXReadSpecialD.Controls.Add(Me.RdBtn_FXReadSpecialDUp)
        Me.GpBox_FXReadSpecialD.Controls.Add(Me.Lbl_MFXReadSpecialDSamplingSec)
        Me.GpBox_FXReadSpecialD.Controls.Add(Me.NmrUD_FXReadSpecialDSamplingSec)
        Me.GpBox_FXReadSpecialD.Controls.Add(Me.Txt_FXReadSpecialDSaveFileName)
        Me.GpBox_FXReadSpecialD.Controls.Add(Me.btn_FXReadSpecialDSaveCsv)
        Me.GpBox_FXReadSpecialD.Controls.Add(Me.Txt_FXReadSpecialDResult1)
        Me.GpBox_FXReadSpecialD.Controls.Add(Me.Txt_FXReadSpecialDReceiveMsg)
        Me.GpBox_FXReadSpecialD.Controls.Add(Me.Txt_FXReadSpecialDSendMsg)
        Me.GpBox_FXReadSpecialD.Controls.Add(Me.Btn_FX_Read_SpecialD)
        Me.GpBox_FXReadSpecialD.Controls.Add(Me.Lbl_FXReadSpecialDRecordTimesCurrently)
        Me.GpBox_FXReadSpecialD.Controls.Add(Me.Lbl_FXReadSpecialDRecordTimes)
        Me.GpBox_FXReadSpecialD.Controls.Add(Me.Btn_FXReadSpecialD_ClearDgv)
        Me.GpBox_FXReadSpecialD.Controls.Add(Me.Dgv_FXReadSpecialD)
        Me.GpBox_FXReadSpecialD.Controls.Add(Me.CheckBox_FXReadSpecialD_Log)
        Me.GpBox_FXReadSpecialD.Controls.Add(Me.CheckBox_FXReadSpecialD_Active)
        Me.GpBox_FXReadSpecialD.Location = New System.Drawing.Point(8, 10)
        Me.GpBox_FXReadSpecialD.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GpBox_FXReadSpecialD.Name = "GpBox_FXReadSpecialD"
        Me.GpBox_FXReadSpecialD.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GpBox_FXReadSpecialD.Size = New System.Drawing.Size(700, 450)
        Me.GpBox_FXReadSpecialD.TabIndex = 76
        Me.GpBox_FXReadSpecialD.TabStop = False
        Me.GpBox_FXReadSpecialD.Text = "Read D8000~8511"
        '
        'Txt_Receive2_SpecialD
        '
        Me.Txt_Receive2_SpecialD.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Receive2_SpecialD.Location = New System.Drawing.Point(453, 52)
        Me.Txt_Receive2_SpecialD.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_Receive2_SpecialD.Name = "Txt_Receive2_SpecialD"
        Me.Txt_Receive2_SpecialD.Size = New System.Drawing.Size(251, 22)
        Me.Txt_Receive2_SpecialD.TabIndex = 166
        Me.Txt_Receive2_SpecialD.Visible = False
        '
        'Txt_Receive_SpecialD
        '
        Me.Txt_Receive_SpecialD.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Receive_SpecialD.Location = New System.Drawing.Point(453, 35)
        Me.Txt_Receive_SpecialD.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_Receive_SpecialD.MaxLength = 2000
        Me.Txt_Receive_SpecialD.Name = "Txt_Receive_SpecialD"
        Me.Txt_Receive_SpecialD.Size = New System.Drawing.Size(251, 22)
        Me.Txt_Receive_SpecialD.TabIndex = 165
        Me.Txt_Receive_SpecialD.Visible = False
        '
        'Txt_SpecialDnumber
        '
        Me.Txt_SpecialDnumber.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_SpecialDnumber.Location = New System.Drawing.Point(395, 21)
        Me.Txt_SpecialDnumber.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_SpecialDnumber.MaxLength = 2000
        Me.Txt_SpecialDnumber.Name = "Txt_SpecialDnumber"
        Me.Txt_SpecialDnumber.Size = New System.Drawing.Size(72, 22)
        Me.Txt_SpecialDnumber.TabIndex = 164
        Me.Txt_SpecialDnumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_SpecialDnumber.Visible = False
        '
        'Txt_send_SpecialD
        '
        Me.Txt_send_SpecialD.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_send_SpecialD.Location = New System.Drawing.Point(453, 16)
        Me.Txt_send_SpecialD.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_send_SpecialD.MaxLength = 2000
        Me.Txt_send_SpecialD.Name = "Txt_send_SpecialD"
        Me.Txt_send_SpecialD.Size = New System.Drawing.Size(251, 22)
        Me.Txt_send_SpecialD.TabIndex = 163
        Me.Txt_send_SpecialD.Visible = False
        '
        'Lbl_FX_CheckSum_SpecialD
        '
        Me.Lbl_FX_CheckSum_SpecialD.AutoSize = True
        Me.Lbl_FX_CheckSum_SpecialD.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX_CheckSum_SpecialD.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FX_CheckSum_SpecialD.Location = New System.Drawing.Point(299, 23)
        Me.Lbl_FX_CheckSum_SpecialD.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX_CheckSum_SpecialD.Name = "Lbl_FX_CheckSum_SpecialD"
        Me.Lbl_FX_CheckSum_SpecialD.Size = New System.Drawing.Size(72, 16)
        Me.Lbl_FX_CheckSum_SpecialD.TabIndex = 162
        Me.Lbl_FX_CheckSum_SpecialD.Text = "CheckSum"
        Me.Lbl_FX_CheckSum_SpecialD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_FX_CheckSum_SpecialD.Visible = False
        '
        'Lbl_FX_ETX_SpecialD
        '
        Me.Lbl_FX_ETX_SpecialD.AutoSize = True
        Me.Lbl_FX_ETX_SpecialD.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX_ETX_SpecialD.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FX_ETX_SpecialD.Location = New System.Drawing.Point(247, 23)
        Me.Lbl_FX_ETX_SpecialD.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX_ETX_SpecialD.Name = "Lbl_FX_ETX_SpecialD"
        Me.Lbl_FX_ETX_SpecialD.Size = New System.Drawing.Size(40, 16)
        Me.Lbl_FX_ETX_SpecialD.TabIndex = 161
        Me.Lbl_FX_ETX_SpecialD.Text = "尾碼"
        Me.Lbl_FX_ETX_SpecialD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_FX_ETX_SpecialD.Visible = False
        '
        'Txt_FX_CheckSum_SpecialD
        '
        Me.Txt_FX_CheckSum_SpecialD.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX_CheckSum_SpecialD.Location = New System.Drawing.Point(301, 46)
        Me.Txt_FX_CheckSum_SpecialD.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX_CheckSum_SpecialD.MaxLength = 2000
        Me.Txt_FX_CheckSum_SpecialD.Name = "Txt_FX_CheckSum_SpecialD"
        Me.Txt_FX_CheckSum_SpecialD.Size = New System.Drawing.Size(72, 22)
        Me.Txt_FX_CheckSum_SpecialD.TabIndex = 155
        Me.Txt_FX_CheckSum_SpecialD.Visible = False
        '
        'Txt_FX_ETX_SpecialD
        '
        Me.Txt_FX_ETX_SpecialD.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_FX_ETX_SpecialD.Enabled = False
        Me.Txt_FX_ETX_SpecialD.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX_ETX_SpecialD.Location = New System.Drawing.Point(249, 46)
        Me.Txt_FX_ETX_SpecialD.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX_ETX_SpecialD.Name = "Txt_FX_ETX_SpecialD"
        Me.Txt_FX_ETX_SpecialD.Size = New System.Drawing.Size(35, 22)
        Me.Txt_FX_ETX_SpecialD.TabIndex = 160
        Me.Txt_FX_ETX_SpecialD.Text = "03"
        Me.Txt_FX_ETX_SpecialD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_FX_ETX_SpecialD.Visible = False
        '
        'NmrUD_FX_qty_SpecialD
        '
        Me.NmrUD_FX_qty_SpecialD.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_FX_qty_SpecialD.Location = New System.Drawing.Point(163, 46)
        Me.NmrUD_FX_qty_SpecialD.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_FX_qty_SpecialD.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NmrUD_FX_qty_SpecialD.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_FX_qty_SpecialD.Name = "NmrUD_FX_qty_SpecialD"
        Me.NmrUD_FX_qty_SpecialD.Size = New System.Drawing.Size(62, 22)
        Me.NmrUD_FX_qty_SpecialD.TabIndex = 159
        Me.NmrUD_FX_qty_SpecialD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_FX_qty_SpecialD.Value = New Decimal(New Integer() {127, 0, 0, 0})
        '
        'NmrUD_FX_Address_SpecialD
        '
        Me.NmrUD_FX_Address_SpecialD.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_FX_Address_SpecialD.Location = New System.Drawing.Point(91, 46)
        Me.NmrUD_FX_Address_SpecialD.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_FX_Address_SpecialD.Maximum = New Decimal(New Integer() {8255, 0, 0, 0})
        Me.NmrUD_FX_Address_SpecialD.Minimum = New Decimal(New Integer() {8000, 0, 0, 0})
        Me.NmrUD_FX_Address_SpecialD.Name = "NmrUD_FX_Address_SpecialD"
        Me.NmrUD_FX_Address_SpecialD.Size = New System.Drawing.Size(62, 22)
        Me.NmrUD_FX_Address_SpecialD.TabIndex = 158
        Me.NmrUD_FX_Address_SpecialD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_FX_Address_SpecialD.Value = New Decimal(New Integer() {8000, 0, 0, 0})
        '
        'Lbl_FX_qty_SpecialD
        '
        Me.Lbl_FX_qty_SpecialD.AutoSize = True
        Me.Lbl_FX_qty_SpecialD.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX_qty_SpecialD.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FX_qty_SpecialD.Location = New System.Drawing.Point(161, 23)
        Me.Lbl_FX_qty_SpecialD.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX_qty_SpecialD.Name = "Lbl_FX_qty_SpecialD"
        Me.Lbl_FX_qty_SpecialD.Size = New System.Drawing.Size(29, 16)
        Me.Lbl_FX_qty_SpecialD.TabIndex = 157
        Me.Lbl_FX_qty_SpecialD.Text = "Qty"
        Me.Lbl_FX_qty_SpecialD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_FX_Address_SpecialD
        '
        Me.Lbl_FX_Address_SpecialD.AutoSize = True
        Me.Lbl_FX_Address_SpecialD.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX_Address_SpecialD.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FX_Address_SpecialD.Location = New System.Drawing.Point(89, 23)
        Me.Lbl_FX_Address_SpecialD.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX_Address_SpecialD.Name = "Lbl_FX_Address_SpecialD"
        Me.Lbl_FX_Address_SpecialD.Size = New System.Drawing.Size(56, 16)
        Me.Lbl_FX_Address_SpecialD.TabIndex = 156
        Me.Lbl_FX_Address_SpecialD.Text = "Address"
        Me.Lbl_FX_Address_SpecialD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_FX_Read_SpecialD
        '
        Me.Lbl_FX_Read_SpecialD.AutoSize = True
        Me.Lbl_FX_Read_SpecialD.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX_Read_SpecialD.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FX_Read_SpecialD.Location = New System.Drawing.Point(60, 23)
        Me.Lbl_FX_Read_SpecialD.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX_Read_SpecialD.Name = "Lbl_FX_Read_SpecialD"
        Me.Lbl_FX_Read_SpecialD.Size = New System.Drawing.Size(24, 16)
        Me.Lbl_FX_Read_SpecialD.TabIndex = 154
        Me.Lbl_FX_Read_SpecialD.Text = "讀"
        Me.Lbl_FX_Read_SpecialD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_FX_Read_SpecialD.Visible = False
        '
        'Lbl_FX_STX_SpecialD
        '
        Me.Lbl_FX_STX_SpecialD.AutoSize = True
        Me.Lbl_FX_STX_SpecialD.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX_STX_SpecialD.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FX_STX_SpecialD.Location = New System.Drawing.Point(19, 23)
        Me.Lbl_FX_STX_SpecialD.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX_STX_SpecialD.Name = "Lbl_FX_STX_SpecialD"
        Me.Lbl_FX_STX_SpecialD.Size = New System.Drawing.Size(40, 16)
        Me.Lbl_FX_STX_SpecialD.TabIndex = 153
        Me.Lbl_FX_STX_SpecialD.Text = "頭碼"
        Me.Lbl_FX_STX_SpecialD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_FX_STX_SpecialD.Visible = False
        '
        'Txt_FX_Read_SpecialD
        '
        Me.Txt_FX_Read_SpecialD.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX_Read_SpecialD.Location = New System.Drawing.Point(60, 46)
        Me.Txt_FX_Read_SpecialD.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX_Read_SpecialD.Name = "Txt_FX_Read_SpecialD"
        Me.Txt_FX_Read_SpecialD.ReadOnly = True
        Me.Txt_FX_Read_SpecialD.Size = New System.Drawing.Size(20, 22)
        Me.Txt_FX_Read_SpecialD.TabIndex = 152
        Me.Txt_FX_Read_SpecialD.Text = "0"
        Me.Txt_FX_Read_SpecialD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_FX_Read_SpecialD.Visible = False
        '
        'Txt_FX_STX_SpecialD
        '
        Me.Txt_FX_STX_SpecialD.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_FX_STX_SpecialD.Enabled = False
        Me.Txt_FX_STX_SpecialD.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX_STX_SpecialD.Location = New System.Drawing.Point(19, 46)
        Me.Txt_FX_STX_SpecialD.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX_STX_SpecialD.Name = "Txt_FX_STX_SpecialD"
        Me.Txt_FX_STX_SpecialD.Size = New System.Drawing.Size(33, 22)
        Me.Txt_FX_STX_SpecialD.TabIndex = 151
        Me.Txt_FX_STX_SpecialD.Text = "02"
        Me.Txt_FX_STX_SpecialD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_FX_STX_SpecialD.Visible = False
        '
        'NmrUD_FXReadSpecialDTime
        '
        Me.NmrUD_FXReadSpecialDTime.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_FXReadSpecialDTime.Location = New System.Drawing.Point(12, 275)
        Me.NmrUD_FXReadSpecialDTime.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_FXReadSpecialDTime.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.NmrUD_FXReadSpecialDTime.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_FXReadSpecialDTime.Name = "NmrUD_FXReadSpecialDTime"
        Me.NmrUD_FXReadSpecialDTime.Size = New System.Drawing.Size(58, 22)
        Me.NmrUD_FXReadSpecialDTime.TabIndex = 150
        Me.NmrUD_FXReadSpecialDTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_FXReadSpecialDTime.Value = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NmrUD_FXReadSpecialDTime.Visible = False
        '
        'CkBox_FXReadSpecialDAutoSaveCsv
        '
        Me.CkBox_FXReadSpecialDAutoSaveCsv.AutoSize = True
        Me.CkBox_FXReadSpecialDAutoSaveCsv.BackColor = System.Drawing.Color.Silver
        Me.CkBox_FXReadSpecialDAutoSaveCsv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkBox_FXReadSpecialDAutoSaveCsv.Location = New System.Drawing.Point(116, 385)
        Me.CkBox_FXReadSpecialDAutoSaveCsv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CkBox_FXReadSpecialDAutoSaveCsv.Name = "CkBox_FXReadSpecialDAutoSaveCsv"
        Me.CkBox_FXReadSpecialDAutoSaveCsv.Size = New System.Drawing.Size(91, 20)
        Me.CkBox_FXReadSpecialDAutoSaveCsv.TabIndex = 149
        Me.CkBox_FXReadSpecialDAutoSaveCsv.Text = "自動存檔"
        Me.CkBox_FXReadSpecialDAutoSaveCsv.UseVisualStyleBackColor = False
        Me.CkBox_FXReadSpecialDAutoSaveCsv.Visible = False
        '
        'RdBtn_FXReadSpecialDDown
        '
        Me.RdBtn_FXReadSpecialDDown.AutoSize = True
        Me.RdBtn_FXReadSpecialDDown.BackColor = System.Drawing.SystemColors.Control
        Me.RdBtn_FXReadSpecialDDown.Checked = True
        Me.RdBtn_FXReadSpecialDDown.Location = New System.Drawing.Point(12, 410)
        Me.RdBtn_FXReadSpecialDDown.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.RdBtn_FXReadSpecialDDown.Name = "RdBtn_FXReadSpecialDDown"
        Me.RdBtn_FXReadSpecialDDown.Size = New System.Drawing.Size(94, 20)
        Me.RdBtn_FXReadSpecialDDown.TabIndex = 148
        Me.RdBtn_FXReadSpecialDDown.TabStop = True
        Me.RdBtn_FXReadSpecialDDown.Text = "最新 置底"
        Me.RdBtn_FXReadSpecialDDown.UseVisualStyleBackColor = False
        Me.RdBtn_FXReadSpecialDDown.Visible = False
        '
        'RdBtn_FXReadSpecialDUp
        '
        Me.RdBtn_FXReadSpecialDUp.AutoSize = True
        Me.RdBtn_FXReadSpecialDUp.BackColor = System.Drawing.SystemColors.Control
        Me.RdBtn_FXReadSpecialDUp.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RdBtn_FXReadSpecialDUp.Location = New System.Drawing.Point(12, 115)
        Me.RdBtn_FXReadSpecialDUp.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.RdBtn_FXReadSpecialDUp.Name = "RdBtn_FXReadSpecialDUp"
        Me.RdBtn_FXReadSpecialDUp.Size = New System.Drawing.Size(94, 20)
        Me.RdBtn_FXReadSpecialDUp.TabIndex = 147
        Me.RdBtn_FXReadSpecialDUp.Text = "最新 置頂"
        Me.RdBtn_FXReadSpecialDUp.UseVisualStyleBackColor = False
        Me.RdBtn_FXReadSpecialDUp.Visible = False
        '
        'Lbl_MFXReadSpecialDSamplingSec
        '
        Me.Lbl_MFXReadSpecialDSamplingSec.AutoSize = True
        Me.Lbl_MFXReadSpecialDSamplingSec.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MFXReadSpecialDSamplingSec.Location = New System.Drawing.Point(12, 325)
        Me.Lbl_MFXReadSpecialDSamplingSec.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MFXReadSpecialDSamplingSec.Name = "Lbl_MFXReadSpecialDSamplingSec"
        Me.Lbl_MFXReadSpecialDSamplingSec.Size = New System.Drawing.Size(77, 32)
        Me.Lbl_MFXReadSpecialDSamplingSec.TabIndex = 146
        Me.Lbl_MFXReadSpecialDSamplingSec.Text = "Continuous " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Interval"
        Me.Lbl_MFXReadSpecialDSamplingSec.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NmrUD_FXReadSpecialDSamplingSec
        '
        Me.NmrUD_FXReadSpecialDSamplingSec.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_FXReadSpecialDSamplingSec.Location = New System.Drawing.Point(12, 370)
        Me.NmrUD_FXReadSpecialDSamplingSec.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_FXReadSpecialDSamplingSec.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NmrUD_FXReadSpecialDSamplingSec.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_FXReadSpecialDSamplingSec.Name = "NmrUD_FXReadSpecialDSamplingSec"
        Me.NmrUD_FXReadSpecialDSamplingSec.Size = New System.Drawing.Size(58, 26)
        Me.NmrUD_FXReadSpecialDSamplingSec.TabIndex = 145
        Me.NmrUD_FXReadSpecialDSamplingSec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_FXReadSpecialDSamplingSec.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Txt_FXReadSpecialDSaveFileName
        '
        Me.Txt_FXReadSpecialDSaveFileName.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FXReadSpecialDSaveFileName.Location = New System.Drawing.Point(193, 385)
        Me.Txt_FXReadSpecialDSaveFileName.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FXReadSpecialDSaveFileName.Name = "Txt_FXReadSpecialDSaveFileName"
        Me.Txt_FXReadSpecialDSaveFileName.ReadOnly = True
        Me.Txt_FXReadSpecialDSaveFileName.Size = New System.Drawing.Size(296, 22)
        Me.Txt_FXReadSpecialDSaveFileName.TabIndex = 128
        Me.Txt_FXReadSpecialDSaveFileName.Text = "FX_Read_D8000-8511_YYYYMMDD_hhmmss.CSV"
        Me.Txt_FXReadSpecialDSaveFileName.Visible = False
        '
        'btn_FXReadSpecialDSaveCsv
        '
        Me.btn_FXReadSpecialDSaveCsv.AutoSize = True
        Me.btn_FXReadSpecialDSaveCsv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_FXReadSpecialDSaveCsv.Location = New System.Drawing.Point(504, 385)
        Me.btn_FXReadSpecialDSaveCsv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.btn_FXReadSpecialDSaveCsv.Name = "btn_FXReadSpecialDSaveCsv"
        Me.btn_FXReadSpecialDSaveCsv.Size = New System.Drawing.Size(92, 30)
        Me.btn_FXReadSpecialDSaveCsv.TabIndex = 127
        Me.btn_FXReadSpecialDSaveCsv.Text = "Save to CSV"
        Me.btn_FXReadSpecialDSaveCsv.UseVisualStyleBackColor = True
        Me.btn_FXReadSpecialDSaveCsv.Visible = False
        '
        'Txt_FXReadSpecialDResult1
        '
        Me.Txt_FXReadSpecialDResult1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FXReadSpecialDResult1.Location = New System.Drawing.Point(602, 52)
        Me.Txt_FXReadSpecialDResult1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FXReadSpecialDResult1.Multiline = True
        Me.Txt_FXReadSpecialDResult1.Name = "Txt_FXReadSpecialDResult1"
        Me.Txt_FXReadSpecialDResult1.ReadOnly = True
        Me.Txt_FXReadSpecialDResult1.Size = New System.Drawing.Size(75, 164)
        Me.Txt_FXReadSpecialDResult1.TabIndex = 95
        Me.Txt_FXReadSpecialDResult1.Visible = False
        '
        'Txt_FXReadSpecialDReceiveMsg
        '
        Me.Txt_FXReadSpecialDReceiveMsg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FXReadSpecialDReceiveMsg.Location = New System.Drawing.Point(214, 423)
        Me.Txt_FXReadSpecialDReceiveMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FXReadSpecialDReceiveMsg.Name = "Txt_FXReadSpecialDReceiveMsg"
        Me.Txt_FXReadSpecialDReceiveMsg.ReadOnly = True
        Me.Txt_FXReadSpecialDReceiveMsg.Size = New System.Drawing.Size(108, 22)
        Me.Txt_FXReadSpecialDReceiveMsg.TabIndex = 94
        Me.Txt_FXReadSpecialDReceiveMsg.Visible = False
        '
        'Txt_FXReadSpecialDSendMsg
        '
        Me.Txt_FXReadSpecialDSendMsg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FXReadSpecialDSendMsg.Location = New System.Drawing.Point(104, 423)
        Me.Txt_FXReadSpecialDSendMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FXReadSpecialDSendMsg.Name = "Txt_FXReadSpecialDSendMsg"
        Me.Txt_FXReadSpecialDSendMsg.ReadOnly = True
        Me.Txt_FXReadSpecialDSendMsg.Size = New System.Drawing.Size(106, 22)
        Me.Txt_FXReadSpecialDSendMsg.TabIndex = 93
        Me.Txt_FXReadSpecialDSendMsg.Visible = False
        '
        'Btn_FX_Read_SpecialD
        '
        Me.Btn_FX_Read_SpecialD.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_FX_Read_SpecialD.Location = New System.Drawing.Point(15, 75)
        Me.Btn_FX_Read_SpecialD.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_FX_Read_SpecialD.Name = "Btn_FX_Read_SpecialD"
        Me.Btn_FX_Read_SpecialD.Size = New System.Drawing.Size(48, 26)
        Me.Btn_FX_Read_SpecialD.TabIndex = 91
        Me.Btn_FX_Read_SpecialD.Text = "Read"
        Me.Btn_FX_Read_SpecialD.UseVisualStyleBackColor = True
        '
        'Lbl_FXReadSpecialDRecordTimesCurrently
        '
        Me.Lbl_FXReadSpecialDRecordTimesCurrently.AutoSize = True
        Me.Lbl_FXReadSpecialDRecordTimesCurrently.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FXReadSpecialDRecordTimesCurrently.Location = New System.Drawing.Point(74, 392)
        Me.Lbl_FXReadSpecialDRecordTimesCurrently.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FXReadSpecialDRecordTimesCurrently.Name = "Lbl_FXReadSpecialDRecordTimesCurrently"
        Me.Lbl_FXReadSpecialDRecordTimesCurrently.Size = New System.Drawing.Size(72, 16)
        Me.Lbl_FXReadSpecialDRecordTimesCurrently.TabIndex = 90
        Me.Lbl_FXReadSpecialDRecordTimesCurrently.Text = "目前次數"
        Me.Lbl_FXReadSpecialDRecordTimesCurrently.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_FXReadSpecialDRecordTimesCurrently.Visible = False
        '
        'Lbl_FXReadSpecialDRecordTimes
        '
        Me.Lbl_FXReadSpecialDRecordTimes.AutoSize = True
        Me.Lbl_FXReadSpecialDRecordTimes.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FXReadSpecialDRecordTimes.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FXReadSpecialDRecordTimes.Location = New System.Drawing.Point(12, 250)
        Me.Lbl_FXReadSpecialDRecordTimes.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FXReadSpecialDRecordTimes.Name = "Lbl_FXReadSpecialDRecordTimes"
        Me.Lbl_FXReadSpecialDRecordTimes.Size = New System.Drawing.Size(76, 16)
        Me.Lbl_FXReadSpecialDRecordTimes.TabIndex = 88
        Me.Lbl_FXReadSpecialDRecordTimes.Text = "連續 次數"
        Me.Lbl_FXReadSpecialDRecordTimes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_FXReadSpecialDRecordTimes.Visible = False
        '
        'Btn_FXReadSpecialD_ClearDgv
        '
        Me.Btn_FXReadSpecialD_ClearDgv.AutoSize = True
        Me.Btn_FXReadSpecialD_ClearDgv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_FXReadSpecialD_ClearDgv.Location = New System.Drawing.Point(598, 385)
        Me.Btn_FXReadSpecialD_ClearDgv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_FXReadSpecialD_ClearDgv.Name = "Btn_FXReadSpecialD_ClearDgv"
        Me.Btn_FXReadSpecialD_ClearDgv.Size = New System.Drawing.Size(93, 26)
        Me.Btn_FXReadSpecialD_ClearDgv.TabIndex = 71
        Me.Btn_FXReadSpecialD_ClearDgv.Text = "Clear Record"
        Me.Btn_FXReadSpecialD_ClearDgv.UseVisualStyleBackColor = True
        '
        'Dgv_FXReadSpecialD
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Dgv_FXReadSpecialD.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle3
        Me.Dgv_FXReadSpecialD.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_FXReadSpecialD.DefaultCellStyle = DataGridViewCellStyle4
        Me.Dgv_FXReadSpecialD.Location = New System.Drawing.Point(91, 83)
        Me.Dgv_FXReadSpecialD.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Dgv_FXReadSpecialD.Name = "Dgv_FXReadSpecialD"
        Me.Dgv_FXReadSpecialD.RowTemplate.Height = 24
        Me.Dgv_FXReadSpecialD.Size = New System.Drawing.Size(600, 300)
        Me.Dgv_FXReadSpecialD.TabIndex = 70
        '
        'CheckBox_FXReadSpecialD_Log
        '
        Me.CheckBox_FXReadSpecialD_Log.AutoSize = True
        Me.CheckBox_FXReadSpecialD_Log.BackColor = System.Drawing.Color.Silver
        Me.CheckBox_FXReadSpecialD_Log.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_FXReadSpecialD_Log.Location = New System.Drawing.Point(12, 175)
        Me.CheckBox_FXReadSpecialD_Log.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CheckBox_FXReadSpecialD_Log.Name = "CheckBox_FXReadSpecialD_Log"
        Me.CheckBox_FXReadSpecialD_Log.Size = New System.Drawing.Size(95, 20)
        Me.CheckBox_FXReadSpecialD_Log.TabIndex = 8
        Me.CheckBox_FXReadSpecialD_Log.Text = "連續 紀錄"
        Me.CheckBox_FXReadSpecialD_Log.UseVisualStyleBackColor = False
        Me.CheckBox_FXReadSpecialD_Log.Visible = False
        '
        'CheckBox_FXReadSpecialD_Active
        '
        Me.CheckBox_FXReadSpecialD_Active.AutoSize = True
        Me.CheckBox_FXReadSpecialD_Active.BackColor = System.Drawing.Color.Silver
        Me.CheckBox_FXReadSpecialD_Active.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_FXReadSpecialD_Active.Location = New System.Drawing.Point(0, 150)
        Me.CheckBox_FXReadSpecialD_Active.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CheckBox_FXReadSpecialD_Active.Name = "CheckBox_FXReadSpecialD_Active"
        Me.CheckBox_FXReadSpecialD_Active.Size = New System.Drawing.Size(92, 20)
        Me.CheckBox_FXReadSpecialD_Active.TabIndex = 92
        Me.CheckBox_FXReadSpecialD_Active.Text = "Continuous"
        Me.CheckBox_FXReadSpecialD_Active.UseVisualStyleBackColor = False
        '
        'TabPage_FxReadD
        '
        Me.TabPage_FxReadD.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_FxReadD.Controls.Add(Me.GroupBox_FX_Read_DD)
        Me.TabPage_FxReadD.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_FxReadD.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPage_FxReadD.Name = "TabPage_FxReadD"
        Me.TabPage_FxReadD.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPage_FxReadD.Size = New System.Drawing.Size(707, 457)
        Me.TabPage_FxReadD.TabIndex = 0
    End Sub

End Class
