Partial Class Form_08_MitsubishiFX
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()

        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TabPage_FxReadD.Text = "   D   "
        Me.GroupBox_FX_Read_DD.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox_FX_Read_DD.Controls.Add(Me.CkBox_FXReadDDAutoSaveCsv)
        Me.GroupBox_FX_Read_DD.Controls.Add(Me.Txt_FXReadDDSaveFileName)
        Me.GroupBox_FX_Read_DD.Controls.Add(Me.btn_FXReadDDSaveCsv)
        Me.GroupBox_FX_Read_DD.Controls.Add(Me.NmrUD_FXReadDDTime)
        Me.GroupBox_FX_Read_DD.Controls.Add(Me.Lbl_FXReadDSamplingSec)
        Me.GroupBox_FX_Read_DD.Controls.Add(Me.NmrUD_FXReadDDSamplingSec)
        Me.GroupBox_FX_Read_DD.Controls.Add(Me.RdBtn_FXReadDDDown)
        Me.GroupBox_FX_Read_DD.Controls.Add(Me.RdBtn_FXReadDDUp)
        Me.GroupBox_FX_Read_DD.Controls.Add(Me.Txt_Receive_DD)
        Me.GroupBox_FX_Read_DD.Controls.Add(Me.Txt_DDnumber)
        Me.GroupBox_FX_Read_DD.Controls.Add(Me.Txt_send_DD)
        Me.GroupBox_FX_Read_DD.Controls.Add(Me.Lbl_CheckSum_DD)
        Me.GroupBox_FX_Read_DD.Controls.Add(Me.Lbl_FX_ETX_DD)
        Me.GroupBox_FX_Read_DD.Controls.Add(Me.Txt_FX_CheckSum_DD)
        Me.GroupBox_FX_Read_DD.Controls.Add(Me.Txt_FX_ETX_DD)
        Me.GroupBox_FX_Read_DD.Controls.Add(Me.NmrUD_FX_qty_DD)
        Me.GroupBox_FX_Read_DD.Controls.Add(Me.NmrUD_FX_Address_DD)
        Me.GroupBox_FX_Read_DD.Controls.Add(Me.Btn_FX_Read_DD)
        Me.GroupBox_FX_Read_DD.Controls.Add(Me.Lbl_FXReadDRecordTimesCurrently)
        Me.GroupBox_FX_Read_DD.Controls.Add(Me.Lbl_FXReadDDTime)
        Me.GroupBox_FX_Read_DD.Controls.Add(Me.Lbl_FXReadDDReceiveByte)
        Me.GroupBox_FX_Read_DD.Controls.Add(Me.Label_Receive_Byte_FXReadDD_02)
        Me.GroupBox_FX_Read_DD.Controls.Add(Me.Label_Receive_Byte_FXReadDD_01)
        Me.GroupBox_FX_Read_DD.Controls.Add(Me.Lbl_FX_qty_DD)
        Me.GroupBox_FX_Read_DD.Controls.Add(Me.Lbl_FX_Address_DD)
        Me.GroupBox_FX_Read_DD.Controls.Add(Me.Lbl_FX_Read_DD)
        Me.GroupBox_FX_Read_DD.Controls.Add(Me.Lbl_FX_STX_DD)
        Me.GroupBox_FX_Read_DD.Controls.Add(Me.Txt_FX_Read_DD)
        Me.GroupBox_FX_Read_DD.Controls.Add(Me.Txt_FX_STX_DD)
        Me.GroupBox_FX_Read_DD.Controls.Add(Me.Btn_FXReadDD_ClearDgv)
        Me.GroupBox_FX_Read_DD.Controls.Add(Me.Dgv_FXReadDD)
        Me.GroupBox_FX_Read_DD.Controls.Add(Me.CheckBox_FXReadDD_Log)
        Me.GroupBox_FX_Read_DD.Controls.Add(Me.CheckBox_FXReadDD_Active)
        Me.GroupBox_FX_Read_DD.Location = New System.Drawing.Point(8, 10)
        Me.GroupBox_FX_Read_DD.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox_FX_Read_DD.Name = "GroupBox_FX_Read_DD"
        Me.GroupBox_FX_Read_DD.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox_FX_Read_DD.Size = New System.Drawing.Size(700, 450)
        Me.GroupBox_FX_Read_DD.TabIndex = 70
        Me.GroupBox_FX_Read_DD.TabStop = False
        Me.GroupBox_FX_Read_DD.Text = "Read D"
        '
        'CkBox_FXReadDDAutoSaveCsv
        '
        Me.CkBox_FXReadDDAutoSaveCsv.AutoSize = True
        Me.CkBox_FXReadDDAutoSaveCsv.BackColor = System.Drawing.Color.Silver
        Me.CkBox_FXReadDDAutoSaveCsv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkBox_FXReadDDAutoSaveCsv.Location = New System.Drawing.Point(112, 389)
        Me.CkBox_FXReadDDAutoSaveCsv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CkBox_FXReadDDAutoSaveCsv.Name = "CkBox_FXReadDDAutoSaveCsv"
        Me.CkBox_FXReadDDAutoSaveCsv.Size = New System.Drawing.Size(91, 20)
        Me.CkBox_FXReadDDAutoSaveCsv.TabIndex = 152
        Me.CkBox_FXReadDDAutoSaveCsv.Text = "自動存檔"
        Me.CkBox_FXReadDDAutoSaveCsv.UseVisualStyleBackColor = False
        Me.CkBox_FXReadDDAutoSaveCsv.Visible = False
        '
        'Txt_FXReadDDSaveFileName
        '
        Me.Txt_FXReadDDSaveFileName.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FXReadDDSaveFileName.Location = New System.Drawing.Point(215, 389)
        Me.Txt_FXReadDDSaveFileName.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FXReadDDSaveFileName.Name = "Txt_FXReadDDSaveFileName"
        Me.Txt_FXReadDDSaveFileName.ReadOnly = True
        Me.Txt_FXReadDDSaveFileName.Size = New System.Drawing.Size(296, 22)
        Me.Txt_FXReadDDSaveFileName.TabIndex = 151
        Me.Txt_FXReadDDSaveFileName.Text = "FX_Read_D_YYYYMMDD_hhmmss.CSV"
        Me.Txt_FXReadDDSaveFileName.Visible = False
        '
        'btn_FXReadDDSaveCsv
        '
        Me.btn_FXReadDDSaveCsv.AutoSize = True
        Me.btn_FXReadDDSaveCsv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_FXReadDDSaveCsv.Location = New System.Drawing.Point(505, 389)
        Me.btn_FXReadDDSaveCsv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.btn_FXReadDDSaveCsv.Name = "btn_FXReadDDSaveCsv"
        Me.btn_FXReadDDSaveCsv.Size = New System.Drawing.Size(92, 27)
        Me.btn_FXReadDDSaveCsv.TabIndex = 150
        Me.btn_FXReadDDSaveCsv.Text = "Save to CSV"
        Me.btn_FXReadDDSaveCsv.UseVisualStyleBackColor = True
        Me.btn_FXReadDDSaveCsv.Visible = False
        '
        'NmrUD_FXReadDDTime
        '
        Me.NmrUD_FXReadDDTime.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_FXReadDDTime.Location = New System.Drawing.Point(13, 262)
        Me.NmrUD_FXReadDDTime.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_FXReadDDTime.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.NmrUD_FXReadDDTime.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_FXReadDDTime.Name = "NmrUD_FXReadDDTime"
        Me.NmrUD_FXReadDDTime.Size = New System.Drawing.Size(58, 22)
        Me.NmrUD_FXReadDDTime.TabIndex = 146
        Me.NmrUD_FXReadDDTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_FXReadDDTime.Value = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NmrUD_FXReadDDTime.Visible = False
        '
        'Lbl_FXReadDSamplingSec
        '
        Me.Lbl_FXReadDSamplingSec.AutoSize = True
        Me.Lbl_FXReadDSamplingSec.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FXReadDSamplingSec.Location = New System.Drawing.Point(12, 325)
        Me.Lbl_FXReadDSamplingSec.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FXReadDSamplingSec.Name = "Lbl_FXReadDSamplingSec"
        Me.Lbl_FXReadDSamplingSec.Size = New System.Drawing.Size(77, 32)
        Me.Lbl_FXReadDSamplingSec.TabIndex = 142
        Me.Lbl_FXReadDSamplingSec.Text = "Continuous " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Interval"
        Me.Lbl_FXReadDSamplingSec.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NmrUD_FXReadDDSamplingSec
        '
        Me.NmrUD_FXReadDDSamplingSec.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_FXReadDDSamplingSec.Location = New System.Drawing.Point(12, 370)
        Me.NmrUD_FXReadDDSamplingSec.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_FXReadDDSamplingSec.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NmrUD_FXReadDDSamplingSec.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_FXReadDDSamplingSec.Name = "NmrUD_FXReadDDSamplingSec"
        Me.NmrUD_FXReadDDSamplingSec.Size = New System.Drawing.Size(58, 26)
        Me.NmrUD_FXReadDDSamplingSec.TabIndex = 141
        Me.NmrUD_FXReadDDSamplingSec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_FXReadDDSamplingSec.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'RdBtn_FXReadDDDown
        '
        Me.RdBtn_FXReadDDDown.AutoSize = True
        Me.RdBtn_FXReadDDDown.BackColor = System.Drawing.SystemColors.Control
        Me.RdBtn_FXReadDDDown.Checked = True
        Me.RdBtn_FXReadDDDown.Location = New System.Drawing.Point(13, 408)
        Me.RdBtn_FXReadDDDown.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.RdBtn_FXReadDDDown.Name = "RdBtn_FXReadDDDown"
        Me.RdBtn_FXReadDDDown.Size = New System.Drawing.Size(94, 20)
        Me.RdBtn_FXReadDDDown.TabIndex = 140
        Me.RdBtn_FXReadDDDown.TabStop = True
        Me.RdBtn_FXReadDDDown.Text = "最新 置底"
        Me.RdBtn_FXReadDDDown.UseVisualStyleBackColor = False
        Me.RdBtn_FXReadDDDown.Visible = False
        '
        'RdBtn_FXReadDDUp
        '
        Me.RdBtn_FXReadDDUp.AutoSize = True
        Me.RdBtn_FXReadDDUp.BackColor = System.Drawing.SystemColors.Control
        Me.RdBtn_FXReadDDUp.Location = New System.Drawing.Point(13, 119)
        Me.RdBtn_FXReadDDUp.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.RdBtn_FXReadDDUp.Name = "RdBtn_FXReadDDUp"
        Me.RdBtn_FXReadDDUp.Size = New System.Drawing.Size(94, 20)
        Me.RdBtn_FXReadDDUp.TabIndex = 139
        Me.RdBtn_FXReadDDUp.Text = "最新 置頂"
        Me.RdBtn_FXReadDDUp.UseVisualStyleBackColor = False
        Me.RdBtn_FXReadDDUp.Visible = False
        '
        'Txt_Receive_DD
        '
        Me.Txt_Receive_DD.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Receive_DD.Location = New System.Drawing.Point(439, 67)
        Me.Txt_Receive_DD.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_Receive_DD.MaxLength = 2000
        Me.Txt_Receive_DD.Name = "Txt_Receive_DD"
        Me.Txt_Receive_DD.Size = New System.Drawing.Size(251, 22)
        Me.Txt_Receive_DD.TabIndex = 107
        Me.Txt_Receive_DD.Visible = False
        '
        'Txt_DDnumber
        '
        Me.Txt_DDnumber.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_DDnumber.Location = New System.Drawing.Point(423, 22)
        Me.Txt_DDnumber.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_DDnumber.MaxLength = 2000
        Me.Txt_DDnumber.Name = "Txt_DDnumber"
        Me.Txt_DDnumber.Size = New System.Drawing.Size(72, 22)
        Me.Txt_DDnumber.TabIndex = 106
        Me.Txt_DDnumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_DDnumber.Visible = False
        '
        'Txt_send_DD
        '
        Me.Txt_send_DD.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_send_DD.Location = New System.Drawing.Point(439, 42)
        Me.Txt_send_DD.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_send_DD.MaxLength = 2000
        Me.Txt_send_DD.Name = "Txt_send_DD"
        Me.Txt_send_DD.Size = New System.Drawing.Size(251, 22)
        Me.Txt_send_DD.TabIndex = 82
        Me.Txt_send_DD.Visible = False
        '
        'Lbl_CheckSum_DD
        '
        Me.Lbl_CheckSum_DD.AutoSize = True
        Me.Lbl_CheckSum_DD.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_CheckSum_DD.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_CheckSum_DD.Location = New System.Drawing.Point(308, 22)
        Me.Lbl_CheckSum_DD.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_CheckSum_DD.Name = "Lbl_CheckSum_DD"
        Me.Lbl_CheckSum_DD.Size = New System.Drawing.Size(72, 16)
        Me.Lbl_CheckSum_DD.TabIndex = 105
        Me.Lbl_CheckSum_DD.Text = "CheckSum"
        Me.Lbl_CheckSum_DD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_CheckSum_DD.Visible = False
        '
        'Lbl_FX_ETX_DD
        '
        Me.Lbl_FX_ETX_DD.AutoSize = True
        Me.Lbl_FX_ETX_DD.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX_ETX_DD.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FX_ETX_DD.Location = New System.Drawing.Point(256, 22)
        Me.Lbl_FX_ETX_DD.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX_ETX_DD.Name = "Lbl_FX_ETX_DD"
        Me.Lbl_FX_ETX_DD.Size = New System.Drawing.Size(40, 16)
        Me.Lbl_FX_ETX_DD.TabIndex = 104
        Me.Lbl_FX_ETX_DD.Text = "尾碼"
        Me.Lbl_FX_ETX_DD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_FX_ETX_DD.Visible = False
        '
        'Txt_FX_CheckSum_DD
        '
        Me.Txt_FX_CheckSum_DD.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX_CheckSum_DD.Location = New System.Drawing.Point(310, 45)
        Me.Txt_FX_CheckSum_DD.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX_CheckSum_DD.MaxLength = 2000
        Me.Txt_FX_CheckSum_DD.Name = "Txt_FX_CheckSum_DD"
        Me.Txt_FX_CheckSum_DD.Size = New System.Drawing.Size(72, 22)
        Me.Txt_FX_CheckSum_DD.TabIndex = 82
        Me.Txt_FX_CheckSum_DD.Visible = False
        '
        'Txt_FX_ETX_DD
        '
        Me.Txt_FX_ETX_DD.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_FX_ETX_DD.Enabled = False
        Me.Txt_FX_ETX_DD.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX_ETX_DD.Location = New System.Drawing.Point(258, 45)
        Me.Txt_FX_ETX_DD.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX_ETX_DD.Name = "Txt_FX_ETX_DD"
        Me.Txt_FX_ETX_DD.Size = New System.Drawing.Size(35, 22)
        Me.Txt_FX_ETX_DD.TabIndex = 103
        Me.Txt_FX_ETX_DD.Text = "03"
        Me.Txt_FX_ETX_DD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_FX_ETX_DD.Visible = False
        '
        'NmrUD_FX_qty_DD
        '
        Me.NmrUD_FX_qty_DD.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_FX_qty_DD.Location = New System.Drawing.Point(170, 43)
        Me.NmrUD_FX_qty_DD.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_FX_qty_DD.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NmrUD_FX_qty_DD.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_FX_qty_DD.Name = "NmrUD_FX_qty_DD"
        Me.NmrUD_FX_qty_DD.Size = New System.Drawing.Size(62, 22)
        Me.NmrUD_FX_qty_DD.TabIndex = 102
        Me.NmrUD_FX_qty_DD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_FX_qty_DD.Value = New Decimal(New Integer() {16, 0, 0, 0})
        '
        'NmrUD_FX_Address_DD
        '
        Me.NmrUD_FX_Address_DD.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_FX_Address_DD.Location = New System.Drawing.Point(93, 45)
        Me.NmrUD_FX_Address_DD.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_FX_Address_DD.Maximum = New Decimal(New Integer() {8511, 0, 0, 0})
        Me.NmrUD_FX_Address_DD.Name = "NmrUD_FX_Address_DD"
        Me.NmrUD_FX_Address_DD.Size = New System.Drawing.Size(62, 22)
        Me.NmrUD_FX_Address_DD.TabIndex = 101
        Me.NmrUD_FX_Address_DD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Btn_FX_Read_DD
        '
        Me.Btn_FX_Read_DD.AutoSize = True
        Me.Btn_FX_Read_DD.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_FX_Read_DD.Location = New System.Drawing.Point(15, 75)
        Me.Btn_FX_Read_DD.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_FX_Read_DD.Name = "Btn_FX_Read_DD"
        Me.Btn_FX_Read_DD.Size = New System.Drawing.Size(48, 26)
        Me.Btn_FX_Read_DD.TabIndex = 91
        Me.Btn_FX_Read_DD.Text = "Read"
        Me.Btn_FX_Read_DD.UseVisualStyleBackColor = True
        '
        'Lbl_FXReadDRecordTimesCurrently
        '
        Me.Lbl_FXReadDRecordTimesCurrently.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FXReadDRecordTimesCurrently.Location = New System.Drawing.Point(13, 431)
        Me.Lbl_FXReadDRecordTimesCurrently.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FXReadDRecordTimesCurrently.Name = "Lbl_FXReadDRecordTimesCurrently"
        Me.Lbl_FXReadDRecordTimesCurrently.Size = New System.Drawing.Size(94, 16)
        Me.Lbl_FXReadDRecordTimesCurrently.TabIndex = 90
        Me.Lbl_FXReadDRecordTimesCurrently.Text = "目前次數"
        Me.Lbl_FXReadDRecordTimesCurrently.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_FXReadDRecordTimesCurrently.Visible = False
        '
        'Lbl_FXReadDDTime
        '
        Me.Lbl_FXReadDDTime.AutoSize = True
        Me.Lbl_FXReadDDTime.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FXReadDDTime.Location = New System.Drawing.Point(13, 243)
        Me.Lbl_FXReadDDTime.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FXReadDDTime.Name = "Lbl_FXReadDDTime"
        Me.Lbl_FXReadDDTime.Size = New System.Drawing.Size(76, 16)
        Me.Lbl_FXReadDDTime.TabIndex = 88
        Me.Lbl_FXReadDDTime.Text = "連續 次數"
        Me.Lbl_FXReadDDTime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_FXReadDDTime.Visible = False
        '
        'Lbl_FXReadDDReceiveByte
        '
        Me.Lbl_FXReadDDReceiveByte.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_FXReadDDReceiveByte.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FXReadDDReceiveByte.Location = New System.Drawing.Point(211, 421)
        Me.Lbl_FXReadDDReceiveByte.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FXReadDDReceiveByte.Name = "Lbl_FXReadDDReceiveByte"
        Me.Lbl_FXReadDDReceiveByte.Size = New System.Drawing.Size(182, 26)
        Me.Lbl_FXReadDDReceiveByte.TabIndex = 86
        Me.Lbl_FXReadDDReceiveByte.Visible = False
        '
        'Label_Receive_Byte_FXReadDD_02
        '
        Me.Label_Receive_Byte_FXReadDD_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_Receive_Byte_FXReadDD_02.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Receive_Byte_FXReadDD_02.Location = New System.Drawing.Point(650, 416)
        Me.Label_Receive_Byte_FXReadDD_02.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_Receive_Byte_FXReadDD_02.Name = "Label_Receive_Byte_FXReadDD_02"
        Me.Label_Receive_Byte_FXReadDD_02.Size = New System.Drawing.Size(40, 26)
        Me.Label_Receive_Byte_FXReadDD_02.TabIndex = 85
        Me.Label_Receive_Byte_FXReadDD_02.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label_Receive_Byte_FXReadDD_02.Visible = False
        '
        'Label_Receive_Byte_FXReadDD_01
        '
        Me.Label_Receive_Byte_FXReadDD_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_Receive_Byte_FXReadDD_01.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Receive_Byte_FXReadDD_01.Location = New System.Drawing.Point(485, 419)
        Me.Label_Receive_Byte_FXReadDD_01.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_Receive_Byte_FXReadDD_01.Name = "Label_Receive_Byte_FXReadDD_01"
        Me.Label_Receive_Byte_FXReadDD_01.Size = New System.Drawing.Size(40, 26)
        Me.Label_Receive_Byte_FXReadDD_01.TabIndex = 84
        Me.Label_Receive_Byte_FXReadDD_01.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label_Receive_Byte_FXReadDD_01.Visible = False
        '
        'Lbl_FX_qty_DD
        '
        Me.Lbl_FX_qty_DD.AutoSize = True
        Me.Lbl_FX_qty_DD.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX_qty_DD.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FX_qty_DD.Location = New System.Drawing.Point(170, 22)
        Me.Lbl_FX_qty_DD.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX_qty_DD.Name = "Lbl_FX_qty_DD"
        Me.Lbl_FX_qty_DD.Size = New System.Drawing.Size(29, 16)
        Me.Lbl_FX_qty_DD.TabIndex = 83
        Me.Lbl_FX_qty_DD.Text = "Qty"
        Me.Lbl_FX_qty_DD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_FX_Address_DD
        '
        Me.Lbl_FX_Address_DD.AutoSize = True
        Me.Lbl_FX_Address_DD.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX_Address_DD.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FX_Address_DD.Location = New System.Drawing.Point(90, 22)
        Me.Lbl_FX_Address_DD.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX_Address_DD.Name = "Lbl_FX_Address_DD"
        Me.Lbl_FX_Address_DD.Size = New System.Drawing.Size(56, 16)
        Me.Lbl_FX_Address_DD.TabIndex = 82
        Me.Lbl_FX_Address_DD.Text = "Address"
        Me.Lbl_FX_Address_DD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_FX_Read_DD
        '
        Me.Lbl_FX_Read_DD.AutoSize = True
        Me.Lbl_FX_Read_DD.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX_Read_DD.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FX_Read_DD.Location = New System.Drawing.Point(69, 22)
        Me.Lbl_FX_Read_DD.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX_Read_DD.Name = "Lbl_FX_Read_DD"
        Me.Lbl_FX_Read_DD.Size = New System.Drawing.Size(24, 16)
        Me.Lbl_FX_Read_DD.TabIndex = 81
        Me.Lbl_FX_Read_DD.Text = "讀"
        Me.Lbl_FX_Read_DD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_FX_Read_DD.Visible = False
        '
        'Lbl_FX_STX_DD
        '
        Me.Lbl_FX_STX_DD.AutoSize = True
        Me.Lbl_FX_STX_DD.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX_STX_DD.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FX_STX_DD.Location = New System.Drawing.Point(28, 22)
        Me.Lbl_FX_STX_DD.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX_STX_DD.Name = "Lbl_FX_STX_DD"
        Me.Lbl_FX_STX_DD.Size = New System.Drawing.Size(40, 16)
        Me.Lbl_FX_STX_DD.TabIndex = 80
        Me.Lbl_FX_STX_DD.Text = "頭碼"
        Me.Lbl_FX_STX_DD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_FX_STX_DD.Visible = False
        '
        'Txt_FX_Read_DD
        '
        Me.Txt_FX_Read_DD.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX_Read_DD.Location = New System.Drawing.Point(69, 45)
        Me.Txt_FX_Read_DD.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX_Read_DD.Name = "Txt_FX_Read_DD"
        Me.Txt_FX_Read_DD.ReadOnly = True
        Me.Txt_FX_Read_DD.Size = New System.Drawing.Size(20, 22)
        Me.Txt_FX_Read_DD.TabIndex = 75
        Me.Txt_FX_Read_DD.Text = "0"
        Me.Txt_FX_Read_DD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_FX_Read_DD.Visible = False
        '
        'Txt_FX_STX_DD
        '
        Me.Txt_FX_STX_DD.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_FX_STX_DD.Enabled = False
        Me.Txt_FX_STX_DD.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX_STX_DD.Location = New System.Drawing.Point(28, 45)
        Me.Txt_FX_STX_DD.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX_STX_DD.Name = "Txt_FX_STX_DD"
        Me.Txt_FX_STX_DD.Size = New System.Drawing.Size(33, 22)
        Me.Txt_FX_STX_DD.TabIndex = 72
        Me.Txt_FX_STX_DD.Text = "02"
        Me.Txt_FX_STX_DD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_FX_STX_DD.Visible = False
        '
        'Btn_FXReadDD_ClearDgv
        '
        Me.Btn_FXReadDD_ClearDgv.AutoSize = True
        Me.Btn_FXReadDD_ClearDgv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_FXReadDD_ClearDgv.Location = New System.Drawing.Point(598, 387)
        Me.Btn_FXReadDD_ClearDgv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_FXReadDD_ClearDgv.Name = "Btn_FXReadDD_ClearDgv"
        Me.Btn_FXReadDD_ClearDgv.Size = New System.Drawing.Size(93, 26)
        Me.Btn_FXReadDD_ClearDgv.TabIndex = 71
        Me.Btn_FXReadDD_ClearDgv.Text = "Clear Record"
        Me.Btn_FXReadDD_ClearDgv.UseVisualStyleBackColor = True
        '
        'Dgv_FXReadDD
        '
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Dgv_FXReadDD.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle27
        Me.Dgv_FXReadDD.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle28.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle28.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle28.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle28.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle28.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle28.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_FXReadDD.DefaultCellStyle = DataGridViewCellStyle28
        Me.Dgv_FXReadDD.Location = New System.Drawing.Point(91, 83)
        Me.Dgv_FXReadDD.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Dgv_FXReadDD.Name = "Dgv_FXReadDD"
        Me.Dgv_FXReadDD.RowTemplate.Height = 24
        Me.Dgv_FXReadDD.Size = New System.Drawing.Size(600, 300)
        Me.Dgv_FXReadDD.TabIndex = 70
        '
        'CheckBox_FXReadDD_Log
        '
        Me.CheckBox_FXReadDD_Log.AutoSize = True
        Me.CheckBox_FXReadDD_Log.BackColor = System.Drawing.Color.Silver
        Me.CheckBox_FXReadDD_Log.Location = New System.Drawing.Point(16, 180)
        Me.CheckBox_FXReadDD_Log.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CheckBox_FXReadDD_Log.Name = "CheckBox_FXReadDD_Log"
        Me.CheckBox_FXReadDD_Log.Size = New System.Drawing.Size(91, 20)
        Me.CheckBox_FXReadDD_Log.TabIndex = 8
        Me.CheckBox_FXReadDD_Log.Text = "連續紀錄"
        Me.CheckBox_FXReadDD_Log.UseVisualStyleBackColor = False
        Me.CheckBox_FXReadDD_Log.Visible = False
        '
        'CheckBox_FXReadDD_Active
        '
        Me.CheckBox_FXReadDD_Active.AutoSize = True
        Me.CheckBox_FXReadDD_Active.BackColor = System.Drawing.Color.Silver
        Me.CheckBox_FXReadDD_Active.Location = New System.Drawing.Point(0, 150)
        Me.CheckBox_FXReadDD_Active.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CheckBox_FXReadDD_Active.Name = "CheckBox_FXReadDD_Active"
        Me.CheckBox_FXReadDD_Active.Size = New System.Drawing.Size(92, 20)
        Me.CheckBox_FXReadDD_Active.TabIndex = 92
        Me.CheckBox_FXReadDD_Active.Text = "Continuous"
        Me.CheckBox_FXReadDD_Active.UseVisualStyleBackColor = False
        '
        'TabPage_FXReadR
        '
        Me.TabPage_FXReadR.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_FXReadR.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_FXReadR.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPage_FXReadR.Name = "TabPage_FXReadR"
        Me.TabPage_FXReadR.Size = New System.Drawing.Size(707, 457)
        Me.TabPage_FXReadR.TabIndex = 17
        '
        'TabPage_FxWriteY
        '
        Me.TabPage_FxWriteY.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_FxWriteY.Controls.Add(Me.GpBox_RtuFc06)
        Me.TabPage_FxWriteY.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_FxWriteY.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPage_FxWriteY.Name = "TabPage_FxWriteY"
        Me.TabPage_FxWriteY.Size = New System.Drawing.Size(707, 457)
        Me.TabPage_FxWriteY.TabIndex = 5
        '
        'GpBox_RtuFc06
        '
        Me.GpBox_RtuFc06.BackColor = System.Drawing.SystemColors.Control
        Me.GpBox_RtuFc06.Controls.Add(Me.Txt_Dec_low_test)
        Me.GpBox_RtuFc06.Controls.Add(Me.Txt_Dec_high_test)
        Me.GpBox_RtuFc06.Controls.Add(Me.Txt_Hex_All_02)
        Me.GpBox_RtuFc06.Controls.Add(Me.Txt_Dec_low)
        Me.GpBox_RtuFc06.Controls.Add(Me.Txt_Dec_high)
        Me.GpBox_RtuFc06.Controls.Add(Me.Txt_hex_low)
        Me.GpBox_RtuFc06.Controls.Add(Me.Txt_hex_high)
        Me.GpBox_RtuFc06.Controls.Add(Me.Txt_Hex_All)
        Me.GpBox_RtuFc06.Controls.Add(Me.RdBtn_MdRtuFc06_2wordDec)
        Me.GpBox_RtuFc06.Controls.Add(Me.RdBtn_MdRtuFc06_1wordDec)
        Me.GpBox_RtuFc06.Controls.Add(Me.NmrUD_MdRtuFc06SetValue2word)
        Me.GpBox_RtuFc06.Controls.Add(Me.Lbl_MdRtuFc06SamplingSec)
        Me.GpBox_RtuFc06.Controls.Add(Me.NmrUD_MdRtuFc06SamplingSec)
        Me.GpBox_RtuFc06.Controls.Add(Me.NmrUD_MdRtuFc06RecordTimes)
        Me.GpBox_RtuFc06.Controls.Add(Me.CkBox_MdRtuFc06Active)
        Me.GpBox_RtuFc06.Controls.Add(Me.NmrUD_MdRtuFc06SetValue)
        Me.GpBox_RtuFc06.Controls.Add(Me.NmrUD_MdRtuFc06Address)
        Me.GpBox_RtuFc06.Controls.Add(Me.NmrUD_MdRtuFc06Station)
        Me.GpBox_RtuFc06.Controls.Add(Me.txtResult_RtuFc06)
        Me.GpBox_RtuFc06.Controls.Add(Me.Txt_MdRtuFc06ReceiveMsg)
        Me.GpBox_RtuFc06.Controls.Add(Me.txt_MdRtuFc06SendMsg)
        Me.GpBox_RtuFc06.Controls.Add(Me.CkBox_MdRtuFc06Log)
        Me.GpBox_RtuFc06.Controls.Add(Me.Btn_MdRtuFc06Write)
        Me.GpBox_RtuFc06.Controls.Add(Me.Label155)
        Me.GpBox_RtuFc06.Controls.Add(Me.Lbl_MdRtuFc06RecordTimes)
        Me.GpBox_RtuFc06.Controls.Add(Me.Lbl_MdRtuFc06Value)
        Me.GpBox_RtuFc06.Controls.Add(Me.Lbl_MdRtuFc06Address)
        Me.GpBox_RtuFc06.Controls.Add(Me.Lbl_MdRtuFc06Function)
        Me.GpBox_RtuFc06.Controls.Add(Me.Lbl_MdRtuFc06Station)
        Me.GpBox_RtuFc06.Controls.Add(Me.Txt_RtuFc06Function)
        Me.GpBox_RtuFc06.Controls.Add(Me.Btn_MdRtuFc06ClearDgv)
        Me.GpBox_RtuFc06.Controls.Add(Me.Btn_RtuFc06)
        Me.GpBox_RtuFc06.Location = New System.Drawing.Point(12, 15)
        Me.GpBox_RtuFc06.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GpBox_RtuFc06.Name = "GpBox_RtuFc06"
        Me.GpBox_RtuFc06.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GpBox_RtuFc06.Size = New System.Drawing.Size(875, 550)
        Me.GpBox_RtuFc06.TabIndex = 75
        Me.GpBox_RtuFc06.TabStop = False
        Me.GpBox_RtuFc06.Text = "06 Write Single Register.."
        Me.GpBox_RtuFc06.Visible = False
        '
        'Txt_Dec_low_test
        '
        Me.Txt_Dec_low_test.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Dec_low_test.Location = New System.Drawing.Point(641, 254)
        Me.Txt_Dec_low_test.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_Dec_low_test.Name = "Txt_Dec_low_test"
        Me.Txt_Dec_low_test.ReadOnly = True
        Me.Txt_Dec_low_test.Size = New System.Drawing.Size(84, 29)
        Me.Txt_Dec_low_test.TabIndex = 158
        Me.Txt_Dec_low_test.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_Dec_low_test.Visible = False
        '
        'Txt_Dec_high_test
        '
        Me.Txt_Dec_high_test.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Dec_high_test.Location = New System.Drawing.Point(541, 254)
        Me.Txt_Dec_high_test.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_Dec_high_test.Name = "Txt_Dec_high_test"
        Me.Txt_Dec_high_test.ReadOnly = True
        Me.Txt_Dec_high_test.Size = New System.Drawing.Size(84, 29)
        Me.Txt_Dec_high_test.TabIndex = 157
        Me.Txt_Dec_high_test.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_Dec_high_test.Visible = False
        '
        'Txt_Hex_All_02
        '
        Me.Txt_Hex_All_02.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Hex_All_02.Location = New System.Drawing.Point(541, 149)
        Me.Txt_Hex_All_02.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_Hex_All_02.Name = "Txt_Hex_All_02"
        Me.Txt_Hex_All_02.ReadOnly = True
        Me.Txt_Hex_All_02.Size = New System.Drawing.Size(128, 29)
        Me.Txt_Hex_All_02.TabIndex = 156
        Me.Txt_Hex_All_02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_Hex_All_02.Visible = False
        '
        'Txt_Dec_low
        '
        Me.Txt_Dec_low.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Dec_low.Location = New System.Drawing.Point(641, 219)
        Me.Txt_Dec_low.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_Dec_low.Name = "Txt_Dec_low"
        Me.Txt_Dec_low.ReadOnly = True
        Me.Txt_Dec_low.Size = New System.Drawing.Size(84, 29)
        Me.Txt_Dec_low.TabIndex = 155
        Me.Txt_Dec_low.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_Dec_low.Visible = False
        '
        'Txt_Dec_high
        '
        Me.Txt_Dec_high.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Dec_high.Location = New System.Drawing.Point(541, 219)
        Me.Txt_Dec_high.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_Dec_high.Name = "Txt_Dec_high"
        Me.Txt_Dec_high.ReadOnly = True
        Me.Txt_Dec_high.Size = New System.Drawing.Size(84, 29)
        Me.Txt_Dec_high.TabIndex = 154
        Me.Txt_Dec_high.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_Dec_high.Visible = False
        '
        'Txt_hex_low
        '
        Me.Txt_hex_low.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_hex_low.Location = New System.Drawing.Point(641, 184)
        Me.Txt_hex_low.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_hex_low.Name = "Txt_hex_low"
        Me.Txt_hex_low.ReadOnly = True
        Me.Txt_hex_low.Size = New System.Drawing.Size(84, 29)
        Me.Txt_hex_low.TabIndex = 153
        Me.Txt_hex_low.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_hex_low.Visible = False
        '
        'Txt_hex_high
        '
        Me.Txt_hex_high.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_hex_high.Location = New System.Drawing.Point(541, 184)
        Me.Txt_hex_high.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_hex_high.Name = "Txt_hex_high"
        Me.Txt_hex_high.ReadOnly = True
        Me.Txt_hex_high.Size = New System.Drawing.Size(84, 29)
        Me.Txt_hex_high.TabIndex = 152
        Me.Txt_hex_high.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_hex_high.Visible = False
        '
        'Txt_Hex_All
        '
        Me.Txt_Hex_All.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Hex_All.Location = New System.Drawing.Point(541, 114)
        Me.Txt_Hex_All.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_Hex_All.Name = "Txt_Hex_All"
        Me.Txt_Hex_All.ReadOnly = True
        Me.Txt_Hex_All.Size = New System.Drawing.Size(128, 29)
        Me.Txt_Hex_All.TabIndex = 151
        Me.Txt_Hex_All.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_Hex_All.Visible = False
        '
        'RdBtn_MdRtuFc06_2wordDec
        '
        Me.RdBtn_MdRtuFc06_2wordDec.AutoSize = True
        Me.RdBtn_MdRtuFc06_2wordDec.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.RdBtn_MdRtuFc06_2wordDec.Location = New System.Drawing.Point(460, 84)
        Me.RdBtn_MdRtuFc06_2wordDec.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.RdBtn_MdRtuFc06_2wordDec.Name = "RdBtn_MdRtuFc06_2wordDec"
        Me.RdBtn_MdRtuFc06_2wordDec.Size = New System.Drawing.Size(99, 20)
        Me.RdBtn_MdRtuFc06_2wordDec.TabIndex = 150
        Me.RdBtn_MdRtuFc06_2wordDec.Text = "2 word Dec"
        Me.RdBtn_MdRtuFc06_2wordDec.UseVisualStyleBackColor = True
        '
        'RdBtn_MdRtuFc06_1wordDec
        '
        Me.RdBtn_MdRtuFc06_1wordDec.AutoSize = True
        Me.RdBtn_MdRtuFc06_1wordDec.Checked = True
        Me.RdBtn_MdRtuFc06_1wordDec.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.RdBtn_MdRtuFc06_1wordDec.Location = New System.Drawing.Point(460, 52)
        Me.RdBtn_MdRtuFc06_1wordDec.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.RdBtn_MdRtuFc06_1wordDec.Name = "RdBtn_MdRtuFc06_1wordDec"
        Me.RdBtn_MdRtuFc06_1wordDec.Size = New System.Drawing.Size(99, 20)
        Me.RdBtn_MdRtuFc06_1wordDec.TabIndex = 149
        Me.RdBtn_MdRtuFc06_1wordDec.TabStop = True
        Me.RdBtn_MdRtuFc06_1wordDec.Text = "1 word Dec"
        Me.RdBtn_MdRtuFc06_1wordDec.UseVisualStyleBackColor = True
        '
        'NmrUD_MdRtuFc06SetValue2word
        '
        Me.NmrUD_MdRtuFc06SetValue2word.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.NmrUD_MdRtuFc06SetValue2word.Location = New System.Drawing.Point(350, 82)
        Me.NmrUD_MdRtuFc06SetValue2word.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdRtuFc06SetValue2word.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.NmrUD_MdRtuFc06SetValue2word.Minimum = New Decimal(New Integer() {-2147483648, 0, 0, -2147483648})
        Me.NmrUD_MdRtuFc06SetValue2word.Name = "NmrUD_MdRtuFc06SetValue2word"
        Me.NmrUD_MdRtuFc06SetValue2word.Size = New System.Drawing.Size(100, 27)
        Me.NmrUD_MdRtuFc06SetValue2word.TabIndex = 148
        Me.NmrUD_MdRtuFc06SetValue2word.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdRtuFc06SetValue2word.Value = New Decimal(New Integer() {1234567890, 0, 0, 0})
        '
        'Lbl_MdRtuFc06SamplingSec
        '
        Me.Lbl_MdRtuFc06SamplingSec.AutoSize = True
        Me.Lbl_MdRtuFc06SamplingSec.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdRtuFc06SamplingSec.Location = New System.Drawing.Point(12, 325)
        Me.Lbl_MdRtuFc06SamplingSec.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdRtuFc06SamplingSec.Name = "Lbl_MdRtuFc06SamplingSec"
        Me.Lbl_MdRtuFc06SamplingSec.Size = New System.Drawing.Size(76, 16)
        Me.Lbl_MdRtuFc06SamplingSec.TabIndex = 147
        Me.Lbl_MdRtuFc06SamplingSec.Text = "間隔 秒數"
        Me.Lbl_MdRtuFc06SamplingSec.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_MdRtuFc06SamplingSec.Visible = False
        '
        'NmrUD_MdRtuFc06SamplingSec
        '
        Me.NmrUD_MdRtuFc06SamplingSec.Location = New System.Drawing.Point(12, 350)
        Me.NmrUD_MdRtuFc06SamplingSec.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdRtuFc06SamplingSec.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NmrUD_MdRtuFc06SamplingSec.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_MdRtuFc06SamplingSec.Name = "NmrUD_MdRtuFc06SamplingSec"
        Me.NmrUD_MdRtuFc06SamplingSec.Size = New System.Drawing.Size(68, 22)
        Me.NmrUD_MdRtuFc06SamplingSec.TabIndex = 104
        Me.NmrUD_MdRtuFc06SamplingSec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdRtuFc06SamplingSec.Value = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NmrUD_MdRtuFc06SamplingSec.Visible = False
        '
        'NmrUD_MdRtuFc06RecordTimes
        '
        Me.NmrUD_MdRtuFc06RecordTimes.Location = New System.Drawing.Point(12, 275)
        Me.NmrUD_MdRtuFc06RecordTimes.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdRtuFc06RecordTimes.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.NmrUD_MdRtuFc06RecordTimes.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_MdRtuFc06RecordTimes.Name = "NmrUD_MdRtuFc06RecordTimes"
        Me.NmrUD_MdRtuFc06RecordTimes.Size = New System.Drawing.Size(68, 22)
        Me.NmrUD_MdRtuFc06RecordTimes.TabIndex = 103
        Me.NmrUD_MdRtuFc06RecordTimes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdRtuFc06RecordTimes.Value = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NmrUD_MdRtuFc06RecordTimes.Visible = False
        '
        'CkBox_MdRtuFc06Active
        '
        Me.CkBox_MdRtuFc06Active.AutoSize = True
        Me.CkBox_MdRtuFc06Active.BackColor = System.Drawing.Color.Silver
        Me.CkBox_MdRtuFc06Active.Location = New System.Drawing.Point(12, 150)
        Me.CkBox_MdRtuFc06Active.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CkBox_MdRtuFc06Active.Name = "CkBox_MdRtuFc06Active"
        Me.CkBox_MdRtuFc06Active.Size = New System.Drawing.Size(95, 20)
        Me.CkBox_MdRtuFc06Active.TabIndex = 8
        Me.CkBox_MdRtuFc06Active.Text = "連續         "
        Me.CkBox_MdRtuFc06Active.UseVisualStyleBackColor = False
        Me.CkBox_MdRtuFc06Active.Visible = False
        '
        'NmrUD_MdRtuFc06SetValue
        '
        Me.NmrUD_MdRtuFc06SetValue.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.NmrUD_MdRtuFc06SetValue.Location = New System.Drawing.Point(350, 50)
        Me.NmrUD_MdRtuFc06SetValue.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdRtuFc06SetValue.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NmrUD_MdRtuFc06SetValue.Minimum = New Decimal(New Integer() {32768, 0, 0, -2147483648})
        Me.NmrUD_MdRtuFc06SetValue.Name = "NmrUD_MdRtuFc06SetValue"
        Me.NmrUD_MdRtuFc06SetValue.Size = New System.Drawing.Size(100, 27)
        Me.NmrUD_MdRtuFc06SetValue.TabIndex = 100
        Me.NmrUD_MdRtuFc06SetValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdRtuFc06SetValue.Value = New Decimal(New Integer() {12345, 0, 0, 0})
        '
        'NmrUD_MdRtuFc06Address
        '
        Me.NmrUD_MdRtuFc06Address.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.NmrUD_MdRtuFc06Address.Location = New System.Drawing.Point(272, 50)
        Me.NmrUD_MdRtuFc06Address.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdRtuFc06Address.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NmrUD_MdRtuFc06Address.Name = "NmrUD_MdRtuFc06Address"
        Me.NmrUD_MdRtuFc06Address.Size = New System.Drawing.Size(62, 27)
        Me.NmrUD_MdRtuFc06Address.TabIndex = 99
        Me.NmrUD_MdRtuFc06Address.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NmrUD_MdRtuFc06Station
        '
        Me.NmrUD_MdRtuFc06Station.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.NmrUD_MdRtuFc06Station.Location = New System.Drawing.Point(117, 50)
        Me.NmrUD_MdRtuFc06Station.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdRtuFc06Station.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NmrUD_MdRtuFc06Station.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_MdRtuFc06Station.Name = "NmrUD_MdRtuFc06Station"
        Me.NmrUD_MdRtuFc06Station.Size = New System.Drawing.Size(62, 27)
        Me.NmrUD_MdRtuFc06Station.TabIndex = 98
        Me.NmrUD_MdRtuFc06Station.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdRtuFc06Station.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'txtResult_RtuFc06
        '
        Me.txtResult_RtuFc06.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtResult_RtuFc06.Location = New System.Drawing.Point(768, 14)
        Me.txtResult_RtuFc06.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txtResult_RtuFc06.Multiline = True
        Me.txtResult_RtuFc06.Name = "txtResult_RtuFc06"
        Me.txtResult_RtuFc06.ReadOnly = True
        Me.txtResult_RtuFc06.Size = New System.Drawing.Size(86, 181)
        Me.txtResult_RtuFc06.TabIndex = 95
        Me.txtResult_RtuFc06.Visible = False
        '
        'Txt_MdRtuFc06ReceiveMsg
        '
        Me.Txt_MdRtuFc06ReceiveMsg.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdRtuFc06ReceiveMsg.Location = New System.Drawing.Point(93, 507)
        Me.Txt_MdRtuFc06ReceiveMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdRtuFc06ReceiveMsg.Name = "Txt_MdRtuFc06ReceiveMsg"
        Me.Txt_MdRtuFc06ReceiveMsg.ReadOnly = True
        Me.Txt_MdRtuFc06ReceiveMsg.Size = New System.Drawing.Size(701, 29)
        Me.Txt_MdRtuFc06ReceiveMsg.TabIndex = 94
        '
        'txt_MdRtuFc06SendMsg
        '
        Me.txt_MdRtuFc06SendMsg.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_MdRtuFc06SendMsg.Location = New System.Drawing.Point(93, 480)
        Me.txt_MdRtuFc06SendMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txt_MdRtuFc06SendMsg.Name = "txt_MdRtuFc06SendMsg"
        Me.txt_MdRtuFc06SendMsg.ReadOnly = True
        Me.txt_MdRtuFc06SendMsg.Size = New System.Drawing.Size(701, 29)
        Me.txt_MdRtuFc06SendMsg.TabIndex = 93
        '
        'CkBox_MdRtuFc06Log
        '
        Me.CkBox_MdRtuFc06Log.AutoSize = True
        Me.CkBox_MdRtuFc06Log.BackColor = System.Drawing.Color.Silver
        Me.CkBox_MdRtuFc06Log.Location = New System.Drawing.Point(12, 175)
        Me.CkBox_MdRtuFc06Log.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CkBox_MdRtuFc06Log.Name = "CkBox_MdRtuFc06Log"
        Me.CkBox_MdRtuFc06Log.Size = New System.Drawing.Size(95, 20)
        Me.CkBox_MdRtuFc06Log.TabIndex = 92
        Me.CkBox_MdRtuFc06Log.Text = "連續 紀錄"
        Me.CkBox_MdRtuFc06Log.UseVisualStyleBackColor = False
        Me.CkBox_MdRtuFc06Log.Visible = False
        '
        'Btn_MdRtuFc06Write
        '
        Me.Btn_MdRtuFc06Write.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Btn_MdRtuFc06Write.Location = New System.Drawing.Point(541, 54)
        Me.Btn_MdRtuFc06Write.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_MdRtuFc06Write.Name = "Btn_MdRtuFc06Write"
        Me.Btn_MdRtuFc06Write.Size = New System.Drawing.Size(62, 54)
        Me.Btn_MdRtuFc06Write.TabIndex = 91
        Me.Btn_MdRtuFc06Write.Text = "寫入"
        Me.Btn_MdRtuFc06Write.UseVisualStyleBackColor = True
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label155.Location = New System.Drawing.Point(807, 478)
        Me.Label155.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(72, 16)
        Me.Label155.TabIndex = 90
        Me.Label155.Text = "目前次數"
        Me.Label155.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label155.Visible = False
        '
        'Lbl_MdRtuFc06RecordTimes
        '
        Me.Lbl_MdRtuFc06RecordTimes.AutoSize = True
        Me.Lbl_MdRtuFc06RecordTimes.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdRtuFc06RecordTimes.Location = New System.Drawing.Point(12, 250)
        Me.Lbl_MdRtuFc06RecordTimes.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdRtuFc06RecordTimes.Name = "Lbl_MdRtuFc06RecordTimes"
        Me.Lbl_MdRtuFc06RecordTimes.Size = New System.Drawing.Size(76, 16)
        Me.Lbl_MdRtuFc06RecordTimes.TabIndex = 88
        Me.Lbl_MdRtuFc06RecordTimes.Text = "連續 次數"
        Me.Lbl_MdRtuFc06RecordTimes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_MdRtuFc06RecordTimes.Visible = False
        '
        'Lbl_MdRtuFc06Value
        '
        Me.Lbl_MdRtuFc06Value.AutoSize = True
        Me.Lbl_MdRtuFc06Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdRtuFc06Value.Location = New System.Drawing.Point(350, 30)
        Me.Lbl_MdRtuFc06Value.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdRtuFc06Value.Name = "Lbl_MdRtuFc06Value"
        Me.Lbl_MdRtuFc06Value.Size = New System.Drawing.Size(76, 16)
        Me.Lbl_MdRtuFc06Value.TabIndex = 83
        Me.Lbl_MdRtuFc06Value.Text = "寫入 數值"
        Me.Lbl_MdRtuFc06Value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdRtuFc06Address
        '
        Me.Lbl_MdRtuFc06Address.AutoSize = True
        Me.Lbl_MdRtuFc06Address.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdRtuFc06Address.Location = New System.Drawing.Point(272, 30)
        Me.Lbl_MdRtuFc06Address.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdRtuFc06Address.Name = "Lbl_MdRtuFc06Address"
        Me.Lbl_MdRtuFc06Address.Size = New System.Drawing.Size(40, 16)
        Me.Lbl_MdRtuFc06Address.TabIndex = 82
        Me.Lbl_MdRtuFc06Address.Text = "位址"
        Me.Lbl_MdRtuFc06Address.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdRtuFc06Function
        '
        Me.Lbl_MdRtuFc06Function.AutoSize = True
        Me.Lbl_MdRtuFc06Function.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdRtuFc06Function.Location = New System.Drawing.Point(194, 30)
        Me.Lbl_MdRtuFc06Function.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdRtuFc06Function.Name = "Lbl_MdRtuFc06Function"
        Me.Lbl_MdRtuFc06Function.Size = New System.Drawing.Size(40, 16)
        Me.Lbl_MdRtuFc06Function.TabIndex = 81
        Me.Lbl_MdRtuFc06Function.Text = "功能"
        Me.Lbl_MdRtuFc06Function.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdRtuFc06Station
        '
        Me.Lbl_MdRtuFc06Station.AutoSize = True
        Me.Lbl_MdRtuFc06Station.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdRtuFc06Station.Location = New System.Drawing.Point(117, 30)
        Me.Lbl_MdRtuFc06Station.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdRtuFc06Station.Name = "Lbl_MdRtuFc06Station"
        Me.Lbl_MdRtuFc06Station.Size = New System.Drawing.Size(40, 16)
        Me.Lbl_MdRtuFc06Station.TabIndex = 80
        Me.Lbl_MdRtuFc06Station.Text = "站號"
        Me.Lbl_MdRtuFc06Station.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Txt_RtuFc06Function
        '
        Me.Txt_RtuFc06Function.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Txt_RtuFc06Function.Location = New System.Drawing.Point(194, 50)
        Me.Txt_RtuFc06Function.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_RtuFc06Function.Name = "Txt_RtuFc06Function"
        Me.Txt_RtuFc06Function.ReadOnly = True
        Me.Txt_RtuFc06Function.Size = New System.Drawing.Size(63, 27)
        Me.Txt_RtuFc06Function.TabIndex = 75
        Me.Txt_RtuFc06Function.Text = "06"
        Me.Txt_RtuFc06Function.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Btn_MdRtuFc06ClearDgv
        '
        Me.Btn_MdRtuFc06ClearDgv.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Btn_MdRtuFc06ClearDgv.Location = New System.Drawing.Point(768, 436)
        Me.Btn_MdRtuFc06ClearDgv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_MdRtuFc06ClearDgv.Name = "Btn_MdRtuFc06ClearDgv"
        Me.Btn_MdRtuFc06ClearDgv.Size = New System.Drawing.Size(95, 26)
        Me.Btn_MdRtuFc06ClearDgv.TabIndex = 71
        Me.Btn_MdRtuFc06ClearDgv.Text = "清除表格紀錄"
        Me.Btn_MdRtuFc06ClearDgv.UseVisualStyleBackColor = True
        Me.Btn_MdRtuFc06ClearDgv.Visible = False
        '
        'Btn_RtuFc06
        '
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Btn_RtuFc06.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle29
        Me.Btn_RtuFc06.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells

    End Sub

End Class
