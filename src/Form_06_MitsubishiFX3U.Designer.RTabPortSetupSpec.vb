Partial Class Form_06_MitsubishiFX3U
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_06_MitsubishiFX3U))
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_FX3UReadD.DefaultCellStyle = DataGridViewCellStyle16
        Me.Dgv_FX3UReadD.Location = New System.Drawing.Point(20, 100)
        Me.Dgv_FX3UReadD.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Dgv_FX3UReadD.Name = "Dgv_FX3UReadD"
        Me.Dgv_FX3UReadD.RowTemplate.Height = 24
        Me.Dgv_FX3UReadD.Size = New System.Drawing.Size(700, 300)
        Me.Dgv_FX3UReadD.TabIndex = 70
        '
        'TabPage_FX3UReadR
        '
        Me.TabPage_FX3UReadR.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_FX3UReadR.Controls.Add(Me.GpBox_FX3UReadRWord)
        Me.TabPage_FX3UReadR.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_FX3UReadR.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPage_FX3UReadR.Name = "TabPage_FX3UReadR"
        Me.TabPage_FX3UReadR.Size = New System.Drawing.Size(752, 413)
        Me.TabPage_FX3UReadR.TabIndex = 17
        Me.TabPage_FX3UReadR.Text = "   R   "
        '
        'GpBox_FX3UReadRWord
        '
        Me.GpBox_FX3UReadRWord.BackColor = System.Drawing.SystemColors.Control
        Me.GpBox_FX3UReadRWord.Controls.Add(Me.CkBox_FX3UReadRWordAutoSaveCsv)
        Me.GpBox_FX3UReadRWord.Controls.Add(Me.Txt_FX3UReadRWordSaveFileName)
        Me.GpBox_FX3UReadRWord.Controls.Add(Me.btn_FX3UReadRWordSaveCsv)
        Me.GpBox_FX3UReadRWord.Controls.Add(Me.Btn_FX3U_Read_RWord)
        Me.GpBox_FX3UReadRWord.Controls.Add(Me.GroupBox2)
        Me.GpBox_FX3UReadRWord.Controls.Add(Me.Txt_Receive2_RWord)
        Me.GpBox_FX3UReadRWord.Controls.Add(Me.Txt_Receive_RWord)
        Me.GpBox_FX3UReadRWord.Controls.Add(Me.Txt_RWordnumber)
        Me.GpBox_FX3UReadRWord.Controls.Add(Me.Txt_send_RWord)
        Me.GpBox_FX3UReadRWord.Controls.Add(Me.Lbl_FX3UReadRWord_CheckSum)
        Me.GpBox_FX3UReadRWord.Controls.Add(Me.Lbl_FX3U_ETX_RWord)
        Me.GpBox_FX3UReadRWord.Controls.Add(Me.Txt_FX3U_CheckSum_RWord)
        Me.GpBox_FX3UReadRWord.Controls.Add(Me.Txt_FX3U_ETX_RWord)
        Me.GpBox_FX3UReadRWord.Controls.Add(Me.NmrUD_FX3U_qty_RWord)
        Me.GpBox_FX3UReadRWord.Controls.Add(Me.NmrUD_FX3U_Address_RWord)
        Me.GpBox_FX3UReadRWord.Controls.Add(Me.Lbl_FX3U_qty_RWord)
        Me.GpBox_FX3UReadRWord.Controls.Add(Me.Lbl_FX3U_Address_RWord)
        Me.GpBox_FX3UReadRWord.Controls.Add(Me.Lbl_FX_Read_RWord)
        Me.GpBox_FX3UReadRWord.Controls.Add(Me.Lbl_FX3U_STX_RWord)
        Me.GpBox_FX3UReadRWord.Controls.Add(Me.Txt_FX3U_Read_RWord)
        Me.GpBox_FX3UReadRWord.Controls.Add(Me.Txt_FX3U_STX_RWord)
        Me.GpBox_FX3UReadRWord.Controls.Add(Me.NmrUD_FX3UReadRWordTime)
        Me.GpBox_FX3UReadRWord.Controls.Add(Me.RdBtn_FX3UReadRWordDown)
        Me.GpBox_FX3UReadRWord.Controls.Add(Me.RdBtn_FX3UReadRWordUp)
        Me.GpBox_FX3UReadRWord.Controls.Add(Me.Lbl_FX3UReadRWordSamplingSec)
        Me.GpBox_FX3UReadRWord.Controls.Add(Me.NmrUD_FX3UReadRWordSamplingSec)
        Me.GpBox_FX3UReadRWord.Controls.Add(Me.Txt_FX3UReadRWordResult1)
        Me.GpBox_FX3UReadRWord.Controls.Add(Me.Txt_FX3UReadRWordReceiveMsg)
        Me.GpBox_FX3UReadRWord.Controls.Add(Me.Txt_FX3UReadRWordSendMsg)
        Me.GpBox_FX3UReadRWord.Controls.Add(Me.CheckBox_FX3UReadRWord_Active)
        Me.GpBox_FX3UReadRWord.Controls.Add(Me.Lbl_FX3UReadRWordRecordTimesCurrently)
        Me.GpBox_FX3UReadRWord.Controls.Add(Me.Lbl_FX3UReadRWordRecordTimes)
        Me.GpBox_FX3UReadRWord.Controls.Add(Me.Btn_FX3UReadRWord_ClearDgv)
        Me.GpBox_FX3UReadRWord.Controls.Add(Me.Dgv_FX3UReadRWord)
        Me.GpBox_FX3UReadRWord.Controls.Add(Me.CheckBox_FX3UReadRWord_Log)
        Me.GpBox_FX3UReadRWord.Location = New System.Drawing.Point(8, 10)
        Me.GpBox_FX3UReadRWord.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GpBox_FX3UReadRWord.Name = "GpBox_FX3UReadRWord"
        Me.GpBox_FX3UReadRWord.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GpBox_FX3UReadRWord.Size = New System.Drawing.Size(754, 409)
        Me.GpBox_FX3UReadRWord.TabIndex = 76
        Me.GpBox_FX3UReadRWord.TabStop = False
        Me.GpBox_FX3UReadRWord.Text = "Read R0~32767"
        '
        'CkBox_FX3UReadRWordAutoSaveCsv
        '
        Me.CkBox_FX3UReadRWordAutoSaveCsv.AutoSize = True
        Me.CkBox_FX3UReadRWordAutoSaveCsv.BackColor = System.Drawing.Color.Silver
        Me.CkBox_FX3UReadRWordAutoSaveCsv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkBox_FX3UReadRWordAutoSaveCsv.Location = New System.Drawing.Point(20, 410)
        Me.CkBox_FX3UReadRWordAutoSaveCsv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CkBox_FX3UReadRWordAutoSaveCsv.Name = "CkBox_FX3UReadRWordAutoSaveCsv"
        Me.CkBox_FX3UReadRWordAutoSaveCsv.Size = New System.Drawing.Size(91, 20)
        Me.CkBox_FX3UReadRWordAutoSaveCsv.TabIndex = 149
        Me.CkBox_FX3UReadRWordAutoSaveCsv.Text = "自動存檔"
        Me.CkBox_FX3UReadRWordAutoSaveCsv.UseVisualStyleBackColor = False
        Me.CkBox_FX3UReadRWordAutoSaveCsv.Visible = False
        '
        'Txt_FX3UReadRWordSaveFileName
        '
        Me.Txt_FX3UReadRWordSaveFileName.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX3UReadRWordSaveFileName.Location = New System.Drawing.Point(106, 403)
        Me.Txt_FX3UReadRWordSaveFileName.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX3UReadRWordSaveFileName.Name = "Txt_FX3UReadRWordSaveFileName"
        Me.Txt_FX3UReadRWordSaveFileName.ReadOnly = True
        Me.Txt_FX3UReadRWordSaveFileName.Size = New System.Drawing.Size(296, 22)
        Me.Txt_FX3UReadRWordSaveFileName.TabIndex = 128
        Me.Txt_FX3UReadRWordSaveFileName.Text = "FX3U_Read_R0-32767_YYYYMMDD_hhmmss.CSV"
        Me.Txt_FX3UReadRWordSaveFileName.Visible = False
        '
        'btn_FX3UReadRWordSaveCsv
        '
        Me.btn_FX3UReadRWordSaveCsv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_FX3UReadRWordSaveCsv.Location = New System.Drawing.Point(419, 408)
        Me.btn_FX3UReadRWordSaveCsv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.btn_FX3UReadRWordSaveCsv.Name = "btn_FX3UReadRWordSaveCsv"
        Me.btn_FX3UReadRWordSaveCsv.Size = New System.Drawing.Size(78, 30)
        Me.btn_FX3UReadRWordSaveCsv.TabIndex = 127
        Me.btn_FX3UReadRWordSaveCsv.Text = "Save to CSV"
        Me.btn_FX3UReadRWordSaveCsv.UseVisualStyleBackColor = True
        Me.btn_FX3UReadRWordSaveCsv.Visible = False
        '
        'Btn_FX3U_Read_RWord
        '
        Me.Btn_FX3U_Read_RWord.AutoSize = True
        Me.Btn_FX3U_Read_RWord.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_FX3U_Read_RWord.Location = New System.Drawing.Point(300, 40)
        Me.Btn_FX3U_Read_RWord.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_FX3U_Read_RWord.Name = "Btn_FX3U_Read_RWord"
        Me.Btn_FX3U_Read_RWord.Size = New System.Drawing.Size(70, 26)
        Me.Btn_FX3U_Read_RWord.TabIndex = 91
        Me.Btn_FX3U_Read_RWord.Text = "Read"
        Me.Btn_FX3U_Read_RWord.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Lbl_FX3USetRAddress)
        Me.GroupBox2.Controls.Add(Me.Lbl_FX3USetRValue)
        Me.GroupBox2.Controls.Add(Me.Btn_FX3U_Set_Rword)
        Me.GroupBox2.Controls.Add(Me.NmrUD_FX3USetRValue2Word)
        Me.GroupBox2.Controls.Add(Me.NmrUD_FX3USetRAddress)
        Me.GroupBox2.Controls.Add(Me.NmrUD_FX3USetRValue1Word)
        Me.GroupBox2.Controls.Add(Me.RdBtn_FX3USetR_2wordDec)
        Me.GroupBox2.Controls.Add(Me.RdBtn_FX3USetR_1wordDec)
        Me.GroupBox2.Location = New System.Drawing.Point(475, 0)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox2.Size = New System.Drawing.Size(250, 95)
        Me.GroupBox2.TabIndex = 177
        Me.GroupBox2.TabStop = False
        '
        'Lbl_FX3USetRAddress
        '
        Me.Lbl_FX3USetRAddress.AutoSize = True
        Me.Lbl_FX3USetRAddress.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX3USetRAddress.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FX3USetRAddress.Location = New System.Drawing.Point(10, 25)
        Me.Lbl_FX3USetRAddress.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX3USetRAddress.Name = "Lbl_FX3USetRAddress"
        Me.Lbl_FX3USetRAddress.Size = New System.Drawing.Size(56, 16)
        Me.Lbl_FX3USetRAddress.TabIndex = 169
        Me.Lbl_FX3USetRAddress.Text = "Address"
        Me.Lbl_FX3USetRAddress.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_FX3USetRValue
        '
        Me.Lbl_FX3USetRValue.AutoSize = True
        Me.Lbl_FX3USetRValue.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX3USetRValue.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FX3USetRValue.Location = New System.Drawing.Point(75, 15)
        Me.Lbl_FX3USetRValue.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX3USetRValue.Name = "Lbl_FX3USetRValue"
        Me.Lbl_FX3USetRValue.Size = New System.Drawing.Size(64, 16)
        Me.Lbl_FX3USetRValue.TabIndex = 170
        Me.Lbl_FX3USetRValue.Text = "Set Value"
        Me.Lbl_FX3USetRValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Btn_FX3U_Set_Rword
        '
        Me.Btn_FX3U_Set_Rword.AutoSize = True
        Me.Btn_FX3U_Set_Rword.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_FX3U_Set_Rword.Location = New System.Drawing.Point(180, 15)
        Me.Btn_FX3U_Set_Rword.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_FX3U_Set_Rword.Name = "Btn_FX3U_Set_Rword"
        Me.Btn_FX3U_Set_Rword.Size = New System.Drawing.Size(50, 26)
        Me.Btn_FX3U_Set_Rword.TabIndex = 171
        Me.Btn_FX3U_Set_Rword.Text = "Write"
        Me.Btn_FX3U_Set_Rword.UseVisualStyleBackColor = True
        '
        'NmrUD_FX3USetRValue2Word
        '
        Me.NmrUD_FX3USetRValue2Word.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_FX3USetRValue2Word.Location = New System.Drawing.Point(70, 65)
        Me.NmrUD_FX3USetRValue2Word.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_FX3USetRValue2Word.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.NmrUD_FX3USetRValue2Word.Minimum = New Decimal(New Integer() {-2147483648, 0, 0, -2147483648})
        Me.NmrUD_FX3USetRValue2Word.Name = "NmrUD_FX3USetRValue2Word"
        Me.NmrUD_FX3USetRValue2Word.Size = New System.Drawing.Size(100, 22)
        Me.NmrUD_FX3USetRValue2Word.TabIndex = 174
        Me.NmrUD_FX3USetRValue2Word.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_FX3USetRValue2Word.Value = New Decimal(New Integer() {1234567890, 0, 0, 0})
        Me.NmrUD_FX3USetRValue2Word.Visible = False
        '
        'NmrUD_FX3USetRAddress
        '
        Me.NmrUD_FX3USetRAddress.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_FX3USetRAddress.Location = New System.Drawing.Point(5, 50)
        Me.NmrUD_FX3USetRAddress.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_FX3USetRAddress.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NmrUD_FX3USetRAddress.Name = "NmrUD_FX3USetRAddress"
        Me.NmrUD_FX3USetRAddress.Size = New System.Drawing.Size(62, 22)
        Me.NmrUD_FX3USetRAddress.TabIndex = 172
        Me.NmrUD_FX3USetRAddress.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NmrUD_FX3USetRValue1Word
        '
        Me.NmrUD_FX3USetRValue1Word.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_FX3USetRValue1Word.Location = New System.Drawing.Point(70, 40)
        Me.NmrUD_FX3USetRValue1Word.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_FX3USetRValue1Word.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NmrUD_FX3USetRValue1Word.Minimum = New Decimal(New Integer() {32768, 0, 0, -2147483648})
        Me.NmrUD_FX3USetRValue1Word.Name = "NmrUD_FX3USetRValue1Word"
        Me.NmrUD_FX3USetRValue1Word.Size = New System.Drawing.Size(100, 22)
        Me.NmrUD_FX3USetRValue1Word.TabIndex = 173
        Me.NmrUD_FX3USetRValue1Word.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_FX3USetRValue1Word.Value = New Decimal(New Integer() {12345, 0, 0, 0})
        '
        'RdBtn_FX3USetR_2wordDec
        '
        Me.RdBtn_FX3USetR_2wordDec.AutoSize = True
        Me.RdBtn_FX3USetR_2wordDec.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RdBtn_FX3USetR_2wordDec.Location = New System.Drawing.Point(175, 65)
        Me.RdBtn_FX3USetR_2wordDec.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.RdBtn_FX3USetR_2wordDec.Name = "RdBtn_FX3USetR_2wordDec"
        Me.RdBtn_FX3USetR_2wordDec.Size = New System.Drawing.Size(64, 20)
        Me.RdBtn_FX3USetR_2wordDec.TabIndex = 176
        Me.RdBtn_FX3USetR_2wordDec.Text = "2 word"
        Me.RdBtn_FX3USetR_2wordDec.UseVisualStyleBackColor = True
        '
        'RdBtn_FX3USetR_1wordDec
        '
        Me.RdBtn_FX3USetR_1wordDec.AutoSize = True
        Me.RdBtn_FX3USetR_1wordDec.Checked = True
        Me.RdBtn_FX3USetR_1wordDec.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RdBtn_FX3USetR_1wordDec.Location = New System.Drawing.Point(175, 40)
        Me.RdBtn_FX3USetR_1wordDec.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.RdBtn_FX3USetR_1wordDec.Name = "RdBtn_FX3USetR_1wordDec"
        Me.RdBtn_FX3USetR_1wordDec.Size = New System.Drawing.Size(64, 20)
        Me.RdBtn_FX3USetR_1wordDec.TabIndex = 175
        Me.RdBtn_FX3USetR_1wordDec.TabStop = True
        Me.RdBtn_FX3USetR_1wordDec.Text = "1 word"
        Me.RdBtn_FX3USetR_1wordDec.UseVisualStyleBackColor = True
        '
        'Txt_Receive2_RWord
        '
        Me.Txt_Receive2_RWord.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Receive2_RWord.Location = New System.Drawing.Point(645, 214)
        Me.Txt_Receive2_RWord.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_Receive2_RWord.Name = "Txt_Receive2_RWord"
        Me.Txt_Receive2_RWord.Size = New System.Drawing.Size(73, 22)
        Me.Txt_Receive2_RWord.TabIndex = 166
        Me.Txt_Receive2_RWord.Visible = False
        '
        'Txt_Receive_RWord
        '
        Me.Txt_Receive_RWord.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Receive_RWord.Location = New System.Drawing.Point(645, 197)
        Me.Txt_Receive_RWord.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_Receive_RWord.MaxLength = 2000
        Me.Txt_Receive_RWord.Name = "Txt_Receive_RWord"
        Me.Txt_Receive_RWord.Size = New System.Drawing.Size(73, 22)
        Me.Txt_Receive_RWord.TabIndex = 165
        Me.Txt_Receive_RWord.Visible = False
        '
        'Txt_RWordnumber
        '
        Me.Txt_RWordnumber.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_RWordnumber.Location = New System.Drawing.Point(645, 244)
        Me.Txt_RWordnumber.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_RWordnumber.MaxLength = 2000
        Me.Txt_RWordnumber.Name = "Txt_RWordnumber"
        Me.Txt_RWordnumber.Size = New System.Drawing.Size(48, 22)
        Me.Txt_RWordnumber.TabIndex = 164
        Me.Txt_RWordnumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_RWordnumber.Visible = False
        '
        'Txt_send_RWord
        '
        Me.Txt_send_RWord.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_send_RWord.Location = New System.Drawing.Point(645, 178)
        Me.Txt_send_RWord.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_send_RWord.MaxLength = 2000
        Me.Txt_send_RWord.Name = "Txt_send_RWord"
        Me.Txt_send_RWord.Size = New System.Drawing.Size(73, 22)
        Me.Txt_send_RWord.TabIndex = 163
        Me.Txt_send_RWord.Visible = False
        '
        'Lbl_FX3UReadRWord_CheckSum
        '
        Me.Lbl_FX3UReadRWord_CheckSum.AutoSize = True
        Me.Lbl_FX3UReadRWord_CheckSum.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX3UReadRWord_CheckSum.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FX3UReadRWord_CheckSum.Location = New System.Drawing.Point(254, 26)
        Me.Lbl_FX3UReadRWord_CheckSum.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX3UReadRWord_CheckSum.Name = "Lbl_FX3UReadRWord_CheckSum"
        Me.Lbl_FX3UReadRWord_CheckSum.Size = New System.Drawing.Size(72, 16)
        Me.Lbl_FX3UReadRWord_CheckSum.TabIndex = 162
        Me.Lbl_FX3UReadRWord_CheckSum.Text = "CheckSum"
        Me.Lbl_FX3UReadRWord_CheckSum.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_FX3UReadRWord_CheckSum.Visible = False
        '
        'Lbl_FX3U_ETX_RWord
        '
        Me.Lbl_FX3U_ETX_RWord.AutoSize = True
        Me.Lbl_FX3U_ETX_RWord.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX3U_ETX_RWord.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FX3U_ETX_RWord.Location = New System.Drawing.Point(214, 26)
        Me.Lbl_FX3U_ETX_RWord.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX3U_ETX_RWord.Name = "Lbl_FX3U_ETX_RWord"
        Me.Lbl_FX3U_ETX_RWord.Size = New System.Drawing.Size(40, 16)
        Me.Lbl_FX3U_ETX_RWord.TabIndex = 161
        Me.Lbl_FX3U_ETX_RWord.Text = "尾碼"
        Me.Lbl_FX3U_ETX_RWord.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_FX3U_ETX_RWord.Visible = False
        '
        'Txt_FX3U_CheckSum_RWord
        '
        Me.Txt_FX3U_CheckSum_RWord.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX3U_CheckSum_RWord.Location = New System.Drawing.Point(256, 49)
        Me.Txt_FX3U_CheckSum_RWord.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX3U_CheckSum_RWord.MaxLength = 2000
        Me.Txt_FX3U_CheckSum_RWord.Name = "Txt_FX3U_CheckSum_RWord"
        Me.Txt_FX3U_CheckSum_RWord.Size = New System.Drawing.Size(58, 22)
        Me.Txt_FX3U_CheckSum_RWord.TabIndex = 155
        Me.Txt_FX3U_CheckSum_RWord.Visible = False
        '
        'Txt_FX3U_ETX_RWord
        '
        Me.Txt_FX3U_ETX_RWord.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_FX3U_ETX_RWord.Enabled = False
        Me.Txt_FX3U_ETX_RWord.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX3U_ETX_RWord.Location = New System.Drawing.Point(216, 49)
        Me.Txt_FX3U_ETX_RWord.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX3U_ETX_RWord.Name = "Txt_FX3U_ETX_RWord"
        Me.Txt_FX3U_ETX_RWord.Size = New System.Drawing.Size(35, 22)
        Me.Txt_FX3U_ETX_RWord.TabIndex = 160
        Me.Txt_FX3U_ETX_RWord.Text = "03"
        Me.Txt_FX3U_ETX_RWord.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_FX3U_ETX_RWord.Visible = False
        '
        'NmrUD_FX3U_qty_RWord
        '
        Me.NmrUD_FX3U_qty_RWord.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_FX3U_qty_RWord.Location = New System.Drawing.Point(144, 49)
        Me.NmrUD_FX3U_qty_RWord.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_FX3U_qty_RWord.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.NmrUD_FX3U_qty_RWord.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_FX3U_qty_RWord.Name = "NmrUD_FX3U_qty_RWord"
        Me.NmrUD_FX3U_qty_RWord.Size = New System.Drawing.Size(62, 22)
        Me.NmrUD_FX3U_qty_RWord.TabIndex = 159
        Me.NmrUD_FX3U_qty_RWord.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_FX3U_qty_RWord.Value = New Decimal(New Integer() {30, 0, 0, 0})
        Me.NmrUD_FX3U_qty_RWord.Visible = False
        '
        'NmrUD_FX3U_Address_RWord
        '
        Me.NmrUD_FX3U_Address_RWord.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_FX3U_Address_RWord.Location = New System.Drawing.Point(93, 46)
        Me.NmrUD_FX3U_Address_RWord.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_FX3U_Address_RWord.Maximum = New Decimal(New Integer() {32738, 0, 0, 0})
        Me.NmrUD_FX3U_Address_RWord.Name = "NmrUD_FX3U_Address_RWord"
        Me.NmrUD_FX3U_Address_RWord.Size = New System.Drawing.Size(62, 22)
        Me.NmrUD_FX3U_Address_RWord.TabIndex = 158
        Me.NmrUD_FX3U_Address_RWord.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_FX3U_qty_RWord
        '
        Me.Lbl_FX3U_qty_RWord.AutoSize = True
        Me.Lbl_FX3U_qty_RWord.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX3U_qty_RWord.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FX3U_qty_RWord.Location = New System.Drawing.Point(142, 26)
        Me.Lbl_FX3U_qty_RWord.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX3U_qty_RWord.Name = "Lbl_FX3U_qty_RWord"
        Me.Lbl_FX3U_qty_RWord.Size = New System.Drawing.Size(29, 16)
        Me.Lbl_FX3U_qty_RWord.TabIndex = 157
        Me.Lbl_FX3U_qty_RWord.Text = "Qty"
        Me.Lbl_FX3U_qty_RWord.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_FX3U_qty_RWord.Visible = False
        '
        'Lbl_FX3U_Address_RWord
        '
        Me.Lbl_FX3U_Address_RWord.AutoSize = True
        Me.Lbl_FX3U_Address_RWord.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX3U_Address_RWord.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FX3U_Address_RWord.Location = New System.Drawing.Point(93, 23)
        Me.Lbl_FX3U_Address_RWord.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX3U_Address_RWord.Name = "Lbl_FX3U_Address_RWord"
        Me.Lbl_FX3U_Address_RWord.Size = New System.Drawing.Size(56, 16)
        Me.Lbl_FX3U_Address_RWord.TabIndex = 156
        Me.Lbl_FX3U_Address_RWord.Text = "Address"
        Me.Lbl_FX3U_Address_RWord.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_FX_Read_RWord
        '
        Me.Lbl_FX_Read_RWord.AutoSize = True
        Me.Lbl_FX_Read_RWord.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX_Read_RWord.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FX_Read_RWord.Location = New System.Drawing.Point(46, 26)
        Me.Lbl_FX_Read_RWord.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX_Read_RWord.Name = "Lbl_FX_Read_RWord"
        Me.Lbl_FX_Read_RWord.Size = New System.Drawing.Size(24, 16)
        Me.Lbl_FX_Read_RWord.TabIndex = 154
        Me.Lbl_FX_Read_RWord.Text = "讀"
        Me.Lbl_FX_Read_RWord.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_FX_Read_RWord.Visible = False
        '
        'Lbl_FX3U_STX_RWord
        '
        Me.Lbl_FX3U_STX_RWord.AutoSize = True
        Me.Lbl_FX3U_STX_RWord.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX3U_STX_RWord.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FX3U_STX_RWord.Location = New System.Drawing.Point(5, 26)
        Me.Lbl_FX3U_STX_RWord.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX3U_STX_RWord.Name = "Lbl_FX3U_STX_RWord"
        Me.Lbl_FX3U_STX_RWord.Size = New System.Drawing.Size(40, 16)
        Me.Lbl_FX3U_STX_RWord.TabIndex = 153
        Me.Lbl_FX3U_STX_RWord.Text = "頭碼"
        Me.Lbl_FX3U_STX_RWord.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_FX3U_STX_RWord.Visible = False
        '
        'Txt_FX3U_Read_RWord
        '
        Me.Txt_FX3U_Read_RWord.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX3U_Read_RWord.Location = New System.Drawing.Point(41, 49)
        Me.Txt_FX3U_Read_RWord.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX3U_Read_RWord.Name = "Txt_FX3U_Read_RWord"
        Me.Txt_FX3U_Read_RWord.ReadOnly = True
        Me.Txt_FX3U_Read_RWord.Size = New System.Drawing.Size(26, 22)
        Me.Txt_FX3U_Read_RWord.TabIndex = 152
        Me.Txt_FX3U_Read_RWord.Text = "E0"
        Me.Txt_FX3U_Read_RWord.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_FX3U_Read_RWord.Visible = False
        '
        'Txt_FX3U_STX_RWord
        '
        Me.Txt_FX3U_STX_RWord.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_FX3U_STX_RWord.Enabled = False
        Me.Txt_FX3U_STX_RWord.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX3U_STX_RWord.Location = New System.Drawing.Point(5, 49)
        Me.Txt_FX3U_STX_RWord.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX3U_STX_RWord.Name = "Txt_FX3U_STX_RWord"
        Me.Txt_FX3U_STX_RWord.Size = New System.Drawing.Size(33, 22)
        Me.Txt_FX3U_STX_RWord.TabIndex = 151
        Me.Txt_FX3U_STX_RWord.Text = "02"
        Me.Txt_FX3U_STX_RWord.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_FX3U_STX_RWord.Visible = False
        '
        'NmrUD_FX3UReadRWordTime
        '
        Me.NmrUD_FX3UReadRWordTime.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_FX3UReadRWordTime.Location = New System.Drawing.Point(774, 226)
        Me.NmrUD_FX3UReadRWordTime.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_FX3UReadRWordTime.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.NmrUD_FX3UReadRWordTime.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_FX3UReadRWordTime.Name = "NmrUD_FX3UReadRWordTime"
        Me.NmrUD_FX3UReadRWordTime.Size = New System.Drawing.Size(58, 22)
        Me.NmrUD_FX3UReadRWordTime.TabIndex = 150
        Me.NmrUD_FX3UReadRWordTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_FX3UReadRWordTime.Value = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NmrUD_FX3UReadRWordTime.Visible = False
        '
        'RdBtn_FX3UReadRWordDown
        '
        Me.RdBtn_FX3UReadRWordDown.AutoSize = True
        Me.RdBtn_FX3UReadRWordDown.BackColor = System.Drawing.SystemColors.Control
        Me.RdBtn_FX3UReadRWordDown.Checked = True
        Me.RdBtn_FX3UReadRWordDown.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RdBtn_FX3UReadRWordDown.Location = New System.Drawing.Point(602, 152)
        Me.RdBtn_FX3UReadRWordDown.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.RdBtn_FX3UReadRWordDown.Name = "RdBtn_FX3UReadRWordDown"
        Me.RdBtn_FX3UReadRWordDown.Size = New System.Drawing.Size(94, 20)
        Me.RdBtn_FX3UReadRWordDown.TabIndex = 148
        Me.RdBtn_FX3UReadRWordDown.TabStop = True
        Me.RdBtn_FX3UReadRWordDown.Text = "最新 置底"
        Me.RdBtn_FX3UReadRWordDown.UseVisualStyleBackColor = False
        Me.RdBtn_FX3UReadRWordDown.Visible = False
        '
        'RdBtn_FX3UReadRWordUp
        '
        Me.RdBtn_FX3UReadRWordUp.AutoSize = True
        Me.RdBtn_FX3UReadRWordUp.BackColor = System.Drawing.SystemColors.Control
        Me.RdBtn_FX3UReadRWordUp.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RdBtn_FX3UReadRWordUp.Location = New System.Drawing.Point(777, 123)
        Me.RdBtn_FX3UReadRWordUp.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.RdBtn_FX3UReadRWordUp.Name = "RdBtn_FX3UReadRWordUp"
        Me.RdBtn_FX3UReadRWordUp.Size = New System.Drawing.Size(94, 20)
        Me.RdBtn_FX3UReadRWordUp.TabIndex = 147
        Me.RdBtn_FX3UReadRWordUp.Text = "最新 置頂"
        Me.RdBtn_FX3UReadRWordUp.UseVisualStyleBackColor = False
        Me.RdBtn_FX3UReadRWordUp.Visible = False
        '
        'Lbl_FX3UReadRWordSamplingSec
        '
        Me.Lbl_FX3UReadRWordSamplingSec.AutoSize = True
        Me.Lbl_FX3UReadRWordSamplingSec.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX3UReadRWordSamplingSec.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FX3UReadRWordSamplingSec.Location = New System.Drawing.Point(375, 37)
        Me.Lbl_FX3UReadRWordSamplingSec.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX3UReadRWordSamplingSec.Name = "Lbl_FX3UReadRWordSamplingSec"
        Me.Lbl_FX3UReadRWordSamplingSec.Size = New System.Drawing.Size(77, 32)
        Me.Lbl_FX3UReadRWordSamplingSec.TabIndex = 146
        Me.Lbl_FX3UReadRWordSamplingSec.Text = "Continuous " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Interval"
        Me.Lbl_FX3UReadRWordSamplingSec.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NmrUD_FX3UReadRWordSamplingSec
        '
        Me.NmrUD_FX3UReadRWordSamplingSec.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_FX3UReadRWordSamplingSec.Location = New System.Drawing.Point(375, 72)
        Me.NmrUD_FX3UReadRWordSamplingSec.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_FX3UReadRWordSamplingSec.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NmrUD_FX3UReadRWordSamplingSec.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_FX3UReadRWordSamplingSec.Name = "NmrUD_FX3UReadRWordSamplingSec"
        Me.NmrUD_FX3UReadRWordSamplingSec.Size = New System.Drawing.Size(58, 22)
        Me.NmrUD_FX3UReadRWordSamplingSec.TabIndex = 145
        Me.NmrUD_FX3UReadRWordSamplingSec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_FX3UReadRWordSamplingSec.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Txt_FX3UReadRWordResult1
        '
        Me.Txt_FX3UReadRWordResult1.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX3UReadRWordResult1.Location = New System.Drawing.Point(841, 321)
        Me.Txt_FX3UReadRWordResult1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX3UReadRWordResult1.Multiline = True
        Me.Txt_FX3UReadRWordResult1.Name = "Txt_FX3UReadRWordResult1"
        Me.Txt_FX3UReadRWordResult1.ReadOnly = True
        Me.Txt_FX3UReadRWordResult1.Size = New System.Drawing.Size(52, 76)
        Me.Txt_FX3UReadRWordResult1.TabIndex = 95
        Me.Txt_FX3UReadRWordResult1.Visible = False
        '
        'Txt_FX3UReadRWordReceiveMsg
        '
        Me.Txt_FX3UReadRWordReceiveMsg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX3UReadRWordReceiveMsg.Location = New System.Drawing.Point(602, 249)
        Me.Txt_FX3UReadRWordReceiveMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX3UReadRWordReceiveMsg.Name = "Txt_FX3UReadRWordReceiveMsg"
        Me.Txt_FX3UReadRWordReceiveMsg.ReadOnly = True
        Me.Txt_FX3UReadRWordReceiveMsg.Size = New System.Drawing.Size(35, 22)
        Me.Txt_FX3UReadRWordReceiveMsg.TabIndex = 94
        Me.Txt_FX3UReadRWordReceiveMsg.Visible = False
        '
        'Txt_FX3UReadRWordSendMsg
        '
        Me.Txt_FX3UReadRWordSendMsg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX3UReadRWordSendMsg.Location = New System.Drawing.Point(602, 222)
        Me.Txt_FX3UReadRWordSendMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX3UReadRWordSendMsg.Name = "Txt_FX3UReadRWordSendMsg"
        Me.Txt_FX3UReadRWordSendMsg.ReadOnly = True
        Me.Txt_FX3UReadRWordSendMsg.Size = New System.Drawing.Size(35, 22)
        Me.Txt_FX3UReadRWordSendMsg.TabIndex = 93
        Me.Txt_FX3UReadRWordSendMsg.Visible = False
        '
        'CheckBox_FX3UReadRWord_Active
        '
        Me.CheckBox_FX3UReadRWord_Active.AutoSize = True
        Me.CheckBox_FX3UReadRWord_Active.BackColor = System.Drawing.Color.Silver
        Me.CheckBox_FX3UReadRWord_Active.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_FX3UReadRWord_Active.Location = New System.Drawing.Point(370, 15)
        Me.CheckBox_FX3UReadRWord_Active.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CheckBox_FX3UReadRWord_Active.Name = "CheckBox_FX3UReadRWord_Active"
        Me.CheckBox_FX3UReadRWord_Active.Size = New System.Drawing.Size(92, 20)
        Me.CheckBox_FX3UReadRWord_Active.TabIndex = 92
        Me.CheckBox_FX3UReadRWord_Active.Text = "Continuous"
        Me.CheckBox_FX3UReadRWord_Active.UseVisualStyleBackColor = False
        '
        'Lbl_FX3UReadRWordRecordTimesCurrently
        '
        Me.Lbl_FX3UReadRWordRecordTimesCurrently.AutoSize = True
        Me.Lbl_FX3UReadRWordRecordTimesCurrently.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX3UReadRWordRecordTimesCurrently.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FX3UReadRWordRecordTimesCurrently.Location = New System.Drawing.Point(595, 203)
        Me.Lbl_FX3UReadRWordRecordTimesCurrently.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX3UReadRWordRecordTimesCurrently.Name = "Lbl_FX3UReadRWordRecordTimesCurrently"
        Me.Lbl_FX3UReadRWordRecordTimesCurrently.Size = New System.Drawing.Size(72, 16)
        Me.Lbl_FX3UReadRWordRecordTimesCurrently.TabIndex = 90
        Me.Lbl_FX3UReadRWordRecordTimesCurrently.Text = "目前次數"
        Me.Lbl_FX3UReadRWordRecordTimesCurrently.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_FX3UReadRWordRecordTimesCurrently.Visible = False
        '
        'Lbl_FX3UReadRWordRecordTimes
        '
        Me.Lbl_FX3UReadRWordRecordTimes.AutoSize = True
        Me.Lbl_FX3UReadRWordRecordTimes.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX3UReadRWordRecordTimes.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FX3UReadRWordRecordTimes.Location = New System.Drawing.Point(774, 207)
        Me.Lbl_FX3UReadRWordRecordTimes.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX3UReadRWordRecordTimes.Name = "Lbl_FX3UReadRWordRecordTimes"
        Me.Lbl_FX3UReadRWordRecordTimes.Size = New System.Drawing.Size(76, 16)
        Me.Lbl_FX3UReadRWordRecordTimes.TabIndex = 88
        Me.Lbl_FX3UReadRWordRecordTimes.Text = "連續 次數"
        Me.Lbl_FX3UReadRWordRecordTimes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_FX3UReadRWordRecordTimes.Visible = False
        '
        'Btn_FX3UReadRWord_ClearDgv
        '
        Me.Btn_FX3UReadRWord_ClearDgv.AutoSize = True
        Me.Btn_FX3UReadRWord_ClearDgv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_FX3UReadRWord_ClearDgv.Location = New System.Drawing.Point(624, 374)
        Me.Btn_FX3UReadRWord_ClearDgv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_FX3UReadRWord_ClearDgv.Name = "Btn_FX3UReadRWord_ClearDgv"
        Me.Btn_FX3UReadRWord_ClearDgv.Size = New System.Drawing.Size(93, 26)
        Me.Btn_FX3UReadRWord_ClearDgv.TabIndex = 71
        Me.Btn_FX3UReadRWord_ClearDgv.Text = "Clear Record"
        Me.Btn_FX3UReadRWord_ClearDgv.UseVisualStyleBackColor = True
        Me.Btn_FX3UReadRWord_ClearDgv.Visible = False
        '
        'Dgv_FX3UReadRWord
        '
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Dgv_FX3UReadRWord.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle17
        Me.Dgv_FX3UReadRWord.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_FX3UReadRWord.DefaultCellStyle = DataGridViewCellStyle18
        Me.Dgv_FX3UReadRWord.Location = New System.Drawing.Point(20, 100)
        Me.Dgv_FX3UReadRWord.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Dgv_FX3UReadRWord.Name = "Dgv_FX3UReadRWord"
        Me.Dgv_FX3UReadRWord.RowTemplate.Height = 24
        Me.Dgv_FX3UReadRWord.Size = New System.Drawing.Size(700, 300)
        Me.Dgv_FX3UReadRWord.TabIndex = 70
        '
        'CheckBox_FX3UReadRWord_Log
        '
        Me.CheckBox_FX3UReadRWord_Log.AutoSize = True
        Me.CheckBox_FX3UReadRWord_Log.BackColor = System.Drawing.Color.Silver
        Me.CheckBox_FX3UReadRWord_Log.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_FX3UReadRWord_Log.Location = New System.Drawing.Point(777, 174)
        Me.CheckBox_FX3UReadRWord_Log.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CheckBox_FX3UReadRWord_Log.Name = "CheckBox_FX3UReadRWord_Log"
        Me.CheckBox_FX3UReadRWord_Log.Size = New System.Drawing.Size(95, 20)
        Me.CheckBox_FX3UReadRWord_Log.TabIndex = 8
        Me.CheckBox_FX3UReadRWord_Log.Text = "連續 紀錄"
        Me.CheckBox_FX3UReadRWord_Log.UseVisualStyleBackColor = False
        Me.CheckBox_FX3UReadRWord_Log.Visible = False
        '
        'GroupBox_Setup
        '
        Me.GroupBox_Setup.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox_Setup.Controls.Add(Me.Label_MitsubishiFX)
        Me.GroupBox_Setup.Controls.Add(Me.Label_Baud)
        Me.GroupBox_Setup.Controls.Add(Me.CmbDataBit)
        Me.GroupBox_Setup.Controls.Add(Me.BtnOpenComport)
        Me.GroupBox_Setup.Controls.Add(Me.CmbStopBit)
        Me.GroupBox_Setup.Controls.Add(Me.BtnCloseComport)
        Me.GroupBox_Setup.Controls.Add(Me.Label_DataBit)
        Me.GroupBox_Setup.Controls.Add(Me.CmbBaud)
        Me.GroupBox_Setup.Controls.Add(Me.CmbCOM)
        Me.GroupBox_Setup.Controls.Add(Me.Label_StopBit)
        Me.GroupBox_Setup.Controls.Add(Me.CmbParity)
        Me.GroupBox_Setup.Controls.Add(Me.Label14)
        Me.GroupBox_Setup.Controls.Add(Me.Label1_select)
        Me.GroupBox_Setup.Location = New System.Drawing.Point(4, 5)
        Me.GroupBox_Setup.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox_Setup.Name = "GroupBox_Setup"
        Me.GroupBox_Setup.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox_Setup.Size = New System.Drawing.Size(548, 93)
        Me.GroupBox_Setup.TabIndex = 56
        Me.GroupBox_Setup.TabStop = False
        Me.GroupBox_Setup.Text = "Setup"
        '
        'Label_MitsubishiFX
        '
        Me.Label_MitsubishiFX.AutoSize = True
        Me.Label_MitsubishiFX.BackColor = System.Drawing.SystemColors.Control
        Me.Label_MitsubishiFX.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_MitsubishiFX.Location = New System.Drawing.Point(469, 34)
        Me.Label_MitsubishiFX.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_MitsubishiFX.Name = "Label_MitsubishiFX"
        Me.Label_MitsubishiFX.Size = New System.Drawing.Size(72, 32)
        Me.Label_MitsubishiFX.TabIndex = 55
        Me.Label_MitsubishiFX.Text = "Mitsubishi" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FX3U  PLC"
        '
        'Label_Baud
        '
        Me.Label_Baud.AutoSize = True
        Me.Label_Baud.BackColor = System.Drawing.SystemColors.Control
        Me.Label_Baud.Location = New System.Drawing.Point(85, 23)
        Me.Label_Baud.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_Baud.Name = "Label_Baud"
        Me.Label_Baud.Size = New System.Drawing.Size(38, 16)
        Me.Label_Baud.TabIndex = 34
        Me.Label_Baud.Text = "Baud"
        Me.Label_Baud.Visible = False
        '
        'CmbDataBit
        '
        Me.CmbDataBit.Enabled = False
        Me.CmbDataBit.FormattingEnabled = True
        Me.CmbDataBit.Location = New System.Drawing.Point(151, 42)
        Me.CmbDataBit.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CmbDataBit.Name = "CmbDataBit"
        Me.CmbDataBit.Size = New System.Drawing.Size(63, 24)
        Me.CmbDataBit.TabIndex = 35
        Me.CmbDataBit.Visible = False
        '
        'BtnOpenComport
        '
        Me.BtnOpenComport.AutoSize = True
        Me.BtnOpenComport.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnOpenComport.Location = New System.Drawing.Point(359, 48)
        Me.BtnOpenComport.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BtnOpenComport.Name = "BtnOpenComport"
        Me.BtnOpenComport.Size = New System.Drawing.Size(106, 29)
        Me.BtnOpenComport.TabIndex = 53
        Me.BtnOpenComport.Text = "Open ComPort"
        Me.BtnOpenComport.UseVisualStyleBackColor = True
        '
        'CmbStopBit
        '
        Me.CmbStopBit.Enabled = False
        Me.CmbStopBit.FormattingEnabled = True
        Me.CmbStopBit.Location = New System.Drawing.Point(292, 42)
        Me.CmbStopBit.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CmbStopBit.Name = "CmbStopBit"
        Me.CmbStopBit.Size = New System.Drawing.Size(63, 24)
        Me.CmbStopBit.TabIndex = 36
        Me.CmbStopBit.Visible = False
        '
        'BtnCloseComport
        '
        Me.BtnCloseComport.AutoSize = True
        Me.BtnCloseComport.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCloseComport.Location = New System.Drawing.Point(359, 17)
        Me.BtnCloseComport.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BtnCloseComport.Name = "BtnCloseComport"
        Me.BtnCloseComport.Size = New System.Drawing.Size(106, 29)
        Me.BtnCloseComport.TabIndex = 54
        Me.BtnCloseComport.Text = "Close ComPort"
        Me.BtnCloseComport.UseVisualStyleBackColor = True
        '
        'Label_DataBit
        '
        Me.Label_DataBit.AutoSize = True
        Me.Label_DataBit.BackColor = System.Drawing.SystemColors.Control
        Me.Label_DataBit.Location = New System.Drawing.Point(154, 23)
        Me.Label_DataBit.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_DataBit.Name = "Label_DataBit"
        Me.Label_DataBit.Size = New System.Drawing.Size(55, 16)
        Me.Label_DataBit.TabIndex = 37
        Me.Label_DataBit.Text = "Data Bit"
        Me.Label_DataBit.Visible = False
        '
        'CmbBaud
        '
        Me.CmbBaud.FormattingEnabled = True
        Me.CmbBaud.Location = New System.Drawing.Point(80, 42)
        Me.CmbBaud.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CmbBaud.Name = "CmbBaud"
        Me.CmbBaud.Size = New System.Drawing.Size(63, 24)
        Me.CmbBaud.TabIndex = 33
        Me.CmbBaud.Visible = False
        '
        'CmbCOM
        '
        Me.CmbCOM.FormattingEnabled = True
        Me.CmbCOM.Location = New System.Drawing.Point(11, 42)
        Me.CmbCOM.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CmbCOM.Name = "CmbCOM"
        Me.CmbCOM.Size = New System.Drawing.Size(63, 24)
        Me.CmbCOM.TabIndex = 4
        '
        'Label_StopBit
        '
        Me.Label_StopBit.AutoSize = True
        Me.Label_StopBit.BackColor = System.Drawing.SystemColors.Control
        Me.Label_StopBit.Location = New System.Drawing.Point(291, 23)
        Me.Label_StopBit.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_StopBit.Name = "Label_StopBit"
        Me.Label_StopBit.Size = New System.Drawing.Size(55, 16)
        Me.Label_StopBit.TabIndex = 38
        Me.Label_StopBit.Text = "Stop Bit"
        Me.Label_StopBit.Visible = False
        '
        'CmbParity
        '
        Me.CmbParity.Enabled = False
        Me.CmbParity.FormattingEnabled = True
        Me.CmbParity.Location = New System.Drawing.Point(222, 42)
        Me.CmbParity.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CmbParity.Name = "CmbParity"
        Me.CmbParity.Size = New System.Drawing.Size(63, 24)
        Me.CmbParity.TabIndex = 39
        Me.CmbParity.Visible = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.SystemColors.Control
        Me.Label14.Location = New System.Drawing.Point(226, 23)
        Me.Label14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(62, 16)
        Me.Label14.TabIndex = 40
        Me.Label14.Text = "Parity Bit"
        Me.Label14.Visible = False
        '
        'Label1_select
        '
        Me.Label1_select.AutoSize = True
        Me.Label1_select.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_select.Location = New System.Drawing.Point(13, 23)
        Me.Label1_select.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1_select.Name = "Label1_select"
        Me.Label1_select.Size = New System.Drawing.Size(63, 16)
        Me.Label1_select.TabIndex = 10
        Me.Label1_select.Text = "Com Port"
        '
        'TabPage_Specification
        '
        Me.TabPage_Specification.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_Specification.Controls.Add(Me.TextBox1)
        Me.TabPage_Specification.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_Specification.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPage_Specification.Name = "TabPage_Specification"
        Me.TabPage_Specification.Size = New System.Drawing.Size(766, 550)
        Me.TabPage_Specification.TabIndex = 2
        '
        'TextBox1
        '
        Me.TextBox1.Enabled = False
        Me.TextBox1.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(78, 10)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(645, 681)
        Me.TextBox1.TabIndex = 0
        Me.TextBox1.Text = resources.GetString("TextBox1.Text")
        Me.TextBox1.Visible = False
        '
        'TabPage_ComportAllMode
        '
        Me.TabPage_ComportAllMode.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_ComportAllMode.Controls.Add(Me.GroupBox_All_mode)
        Me.TabPage_ComportAllMode.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_ComportAllMode.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPage_ComportAllMode.Name = "TabPage_ComportAllMode"
        Me.TabPage_ComportAllMode.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPage_ComportAllMode.Size = New System.Drawing.Size(766, 550)
        Me.TabPage_ComportAllMode.TabIndex = 0
        '
        'GroupBox_All_mode
        '
        Me.GroupBox_All_mode.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox_All_mode.Controls.Add(Me.GroupBox_send_hex_word_hex)
        Me.GroupBox_All_mode.Controls.Add(Me.GroupBox_SendTime)
        Me.GroupBox_All_mode.Controls.Add(Me.GroupBox_send_ModbusAsscii)
        Me.GroupBox_All_mode.Controls.Add(Me.GroupBox_3_ModbusRTU)
        Me.GroupBox_All_mode.Controls.Add(Me.GroupBox_2_sendHEX)
        Me.GroupBox_All_mode.Controls.Add(Me.GroupBox_RS232_Pin_Detect)
        Me.GroupBox_All_mode.Controls.Add(Me.GroupBox_allmode_Receive)
        Me.GroupBox_All_mode.Controls.Add(Me.GroupBox_Encoding)
        Me.GroupBox_All_mode.Location = New System.Drawing.Point(26, 28)
        Me.GroupBox_All_mode.Margin = New System.Windows.Forms.Padding(0)
        Me.GroupBox_All_mode.Name = "GroupBox_All_mode"
        Me.GroupBox_All_mode.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox_All_mode.Size = New System.Drawing.Size(789, 710)
        Me.GroupBox_All_mode.TabIndex = 49
        Me.GroupBox_All_mode.TabStop = False
        Me.GroupBox_All_mode.Text = "Com port"
        Me.GroupBox_All_mode.Visible = False
        '
        'GroupBox_send_hex_word_hex
        '
        Me.GroupBox_send_hex_word_hex.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupBox_send_hex_word_hex.Controls.Add(Me.Txt_checksum)
        Me.GroupBox_send_hex_word_hex.Controls.Add(Me.CheckBox_continue_SendText_allmode)
        Me.GroupBox_send_hex_word_hex.Controls.Add(Me.TxtSend_Text_head)
        Me.GroupBox_send_hex_word_hex.Controls.Add(Me.TxtSend_Text_tail)
        Me.GroupBox_send_hex_word_hex.Controls.Add(Me.TxtSend_Text)
        Me.GroupBox_send_hex_word_hex.Controls.Add(Me.BtnSend_Text)
        Me.GroupBox_send_hex_word_hex.Location = New System.Drawing.Point(12, 107)
        Me.GroupBox_send_hex_word_hex.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox_send_hex_word_hex.Name = "GroupBox_send_hex_word_hex"
        Me.GroupBox_send_hex_word_hex.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox_send_hex_word_hex.Size = New System.Drawing.Size(568, 67)
        Me.GroupBox_send_hex_word_hex.TabIndex = 85
        Me.GroupBox_send_hex_word_hex.TabStop = False
        Me.GroupBox_send_hex_word_hex.Text = "傳送      HEX + 文字 + HEX"
        '
        'Txt_checksum
        '
        Me.Txt_checksum.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_checksum.Location = New System.Drawing.Point(323, 17)
        Me.Txt_checksum.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_checksum.MaxLength = 2000
        Me.Txt_checksum.Name = "Txt_checksum"
        Me.Txt_checksum.Size = New System.Drawing.Size(72, 32)
        Me.Txt_checksum.TabIndex = 81
        '
        'CheckBox_continue_SendText_allmode
        '
        Me.CheckBox_continue_SendText_allmode.AutoSize = True
        Me.CheckBox_continue_SendText_allmode.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox_continue_SendText_allmode.Location = New System.Drawing.Point(490, 17)
        Me.CheckBox_continue_SendText_allmode.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CheckBox_continue_SendText_allmode.Name = "CheckBox_continue_SendText_allmode"
        Me.CheckBox_continue_SendText_allmode.Size = New System.Drawing.Size(91, 20)
        Me.CheckBox_continue_SendText_allmode.TabIndex = 80
        Me.CheckBox_continue_SendText_allmode.Text = "連續傳送"
        Me.CheckBox_continue_SendText_allmode.UseVisualStyleBackColor = False
        '
        'TxtSend_Text_head
        '
        Me.TxtSend_Text_head.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub
End Class
