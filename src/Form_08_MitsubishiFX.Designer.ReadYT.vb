Partial Class Form_08_MitsubishiFX
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_FXReadXX.DefaultCellStyle = DataGridViewCellStyle4
        Me.Dgv_FXReadXX.Location = New System.Drawing.Point(91, 83)
        Me.Dgv_FXReadXX.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Dgv_FXReadXX.Name = "Dgv_FXReadXX"
        Me.Dgv_FXReadXX.RowTemplate.Height = 24
        Me.Dgv_FXReadXX.Size = New System.Drawing.Size(600, 300)
        Me.Dgv_FXReadXX.TabIndex = 70
        '
        'CheckBox_FXReadYY_Log
        '
        Me.CheckBox_FXReadYY_Log.AutoSize = True
        Me.CheckBox_FXReadYY_Log.BackColor = System.Drawing.Color.Silver
        Me.CheckBox_FXReadYY_Log.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_FXReadYY_Log.Location = New System.Drawing.Point(12, 175)
        Me.CheckBox_FXReadYY_Log.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CheckBox_FXReadYY_Log.Name = "CheckBox_FXReadYY_Log"
        Me.CheckBox_FXReadYY_Log.Size = New System.Drawing.Size(95, 20)
        Me.CheckBox_FXReadYY_Log.TabIndex = 8
        Me.CheckBox_FXReadYY_Log.Text = "連續 紀錄"
        Me.CheckBox_FXReadYY_Log.UseVisualStyleBackColor = False
        Me.CheckBox_FXReadYY_Log.Visible = False
        '
        'CheckBox_FXReadXX_Active
        '
        Me.CheckBox_FXReadXX_Active.AutoSize = True
        Me.CheckBox_FXReadXX_Active.BackColor = System.Drawing.Color.Silver
        Me.CheckBox_FXReadXX_Active.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_FXReadXX_Active.Location = New System.Drawing.Point(0, 150)
        Me.CheckBox_FXReadXX_Active.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CheckBox_FXReadXX_Active.Name = "CheckBox_FXReadXX_Active"
        Me.CheckBox_FXReadXX_Active.Size = New System.Drawing.Size(92, 20)
        Me.CheckBox_FXReadXX_Active.TabIndex = 92
        Me.CheckBox_FXReadXX_Active.Text = "Continuous"
        Me.CheckBox_FXReadXX_Active.UseVisualStyleBackColor = False
        '
        'TabPage_FxReadY
        '
        Me.TabPage_FxReadY.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_FxReadY.Controls.Add(Me.GpBox_RtuFc03)
        Me.TabPage_FxReadY.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_FxReadY.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPage_FxReadY.Name = "TabPage_FxReadY"
        Me.TabPage_FxReadY.Size = New System.Drawing.Size(707, 457)
        Me.TabPage_FxReadY.TabIndex = 6
        Me.TabPage_FxReadY.Text = "   Y   "
        '
        'GpBox_RtuFc03
        '
        Me.GpBox_RtuFc03.BackColor = System.Drawing.SystemColors.Control
        Me.GpBox_RtuFc03.Controls.Add(Me.Txt_Receive2_YY)
        Me.GpBox_RtuFc03.Controls.Add(Me.Txt_Receive_YY)
        Me.GpBox_RtuFc03.Controls.Add(Me.Txt_YYnumber)
        Me.GpBox_RtuFc03.Controls.Add(Me.Txt_send_YY)
        Me.GpBox_RtuFc03.Controls.Add(Me.Txt_FX_CheckSum_YY)
        Me.GpBox_RtuFc03.Controls.Add(Me.Label10)
        Me.GpBox_RtuFc03.Controls.Add(Me.Label13)
        Me.GpBox_RtuFc03.Controls.Add(Me.Label15)
        Me.GpBox_RtuFc03.Controls.Add(Me.Label16)
        Me.GpBox_RtuFc03.Controls.Add(Me.Label11)
        Me.GpBox_RtuFc03.Controls.Add(Me.Label12)
        Me.GpBox_RtuFc03.Controls.Add(Me.Txt_FX_Read_YY)
        Me.GpBox_RtuFc03.Controls.Add(Me.Txt_FX_STX_YY)
        Me.GpBox_RtuFc03.Controls.Add(Me.Txt_MdRtuFc03Result3)
        Me.GpBox_RtuFc03.Controls.Add(Me.Txt_MdRtuFc03Result2)
        Me.GpBox_RtuFc03.Controls.Add(Me.CkBox_MdRtuFc03AutoSaveCsv)
        Me.GpBox_RtuFc03.Controls.Add(Me.RdBtn_FXReadYYDown)
        Me.GpBox_RtuFc03.Controls.Add(Me.RdBtn_FXReadYYUp)
        Me.GpBox_RtuFc03.Controls.Add(Me.Lbl_MdRtuFc03SamplingSec)
        Me.GpBox_RtuFc03.Controls.Add(Me.NmrUD_MdRtuFc03RecordTimes)
        Me.GpBox_RtuFc03.Controls.Add(Me.NmrUD_FXReadYYSamplingSec)
        Me.GpBox_RtuFc03.Controls.Add(Me.Txt_FXReadYYSaveFileName)
        Me.GpBox_RtuFc03.Controls.Add(Me.Btn_MdRtuFc03SaveCsv)
        Me.GpBox_RtuFc03.Controls.Add(Me.NmrUD_FX_qty_YY)
        Me.GpBox_RtuFc03.Controls.Add(Me.NmrUD_FX_Address_YY)
        Me.GpBox_RtuFc03.Controls.Add(Me.Txt_MdRtuFc03Result1)
        Me.GpBox_RtuFc03.Controls.Add(Me.Txt_MdRtuFc03ReceiveMsg)
        Me.GpBox_RtuFc03.Controls.Add(Me.Txt_MdRtuFc03SendMsg)
        Me.GpBox_RtuFc03.Controls.Add(Me.Btn_FX_Read_YY)
        Me.GpBox_RtuFc03.Controls.Add(Me.Lbl_FXReadYYRecordTimesCurrently)
        Me.GpBox_RtuFc03.Controls.Add(Me.Lbl_MdRtuFc03RecordTimes)
        Me.GpBox_RtuFc03.Controls.Add(Me.Txt_FX_ETX_YY)
        Me.GpBox_RtuFc03.Controls.Add(Me.Btn_FXReadYY_ClearDgv)
        Me.GpBox_RtuFc03.Controls.Add(Me.Dgv_FXReadYY)
        Me.GpBox_RtuFc03.Controls.Add(Me.CkBox_MdRtuFc03Log)
        Me.GpBox_RtuFc03.Controls.Add(Me.CheckBox_FXReadYY_Active)
        Me.GpBox_RtuFc03.Location = New System.Drawing.Point(8, 10)
        Me.GpBox_RtuFc03.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GpBox_RtuFc03.Name = "GpBox_RtuFc03"
        Me.GpBox_RtuFc03.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GpBox_RtuFc03.Size = New System.Drawing.Size(700, 450)
        Me.GpBox_RtuFc03.TabIndex = 73
        Me.GpBox_RtuFc03.TabStop = False
        Me.GpBox_RtuFc03.Text = "Read Y"
        '
        'Txt_Receive2_YY
        '
        Me.Txt_Receive2_YY.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Receive2_YY.Location = New System.Drawing.Point(462, 50)
        Me.Txt_Receive2_YY.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_Receive2_YY.Name = "Txt_Receive2_YY"
        Me.Txt_Receive2_YY.Size = New System.Drawing.Size(251, 22)
        Me.Txt_Receive2_YY.TabIndex = 171
        Me.Txt_Receive2_YY.Visible = False
        '
        'Txt_Receive_YY
        '
        Me.Txt_Receive_YY.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Receive_YY.Location = New System.Drawing.Point(462, 33)
        Me.Txt_Receive_YY.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_Receive_YY.MaxLength = 2000
        Me.Txt_Receive_YY.Name = "Txt_Receive_YY"
        Me.Txt_Receive_YY.Size = New System.Drawing.Size(251, 22)
        Me.Txt_Receive_YY.TabIndex = 170
        Me.Txt_Receive_YY.Visible = False
        '
        'Txt_YYnumber
        '
        Me.Txt_YYnumber.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_YYnumber.Location = New System.Drawing.Point(409, 33)
        Me.Txt_YYnumber.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_YYnumber.MaxLength = 2000
        Me.Txt_YYnumber.Name = "Txt_YYnumber"
        Me.Txt_YYnumber.Size = New System.Drawing.Size(72, 22)
        Me.Txt_YYnumber.TabIndex = 169
        Me.Txt_YYnumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_YYnumber.Visible = False
        '
        'Txt_send_YY
        '
        Me.Txt_send_YY.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_send_YY.Location = New System.Drawing.Point(462, 14)
        Me.Txt_send_YY.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_send_YY.MaxLength = 2000
        Me.Txt_send_YY.Name = "Txt_send_YY"
        Me.Txt_send_YY.Size = New System.Drawing.Size(251, 22)
        Me.Txt_send_YY.TabIndex = 168
        Me.Txt_send_YY.Visible = False
        '
        'Txt_FX_CheckSum_YY
        '
        Me.Txt_FX_CheckSum_YY.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX_CheckSum_YY.Location = New System.Drawing.Point(314, 42)
        Me.Txt_FX_CheckSum_YY.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX_CheckSum_YY.MaxLength = 2000
        Me.Txt_FX_CheckSum_YY.Name = "Txt_FX_CheckSum_YY"
        Me.Txt_FX_CheckSum_YY.Size = New System.Drawing.Size(72, 22)
        Me.Txt_FX_CheckSum_YY.TabIndex = 167
        Me.Txt_FX_CheckSum_YY.Visible = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(317, 21)
        Me.Label10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(72, 16)
        Me.Label10.TabIndex = 166
        Me.Label10.Text = "CheckSum"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label10.Visible = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.SystemColors.Control
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(264, 21)
        Me.Label13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(40, 16)
        Me.Label13.TabIndex = 165
        Me.Label13.Text = "尾碼"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label13.Visible = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.SystemColors.Control
        Me.Label15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(179, 21)
        Me.Label15.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(29, 16)
        Me.Label15.TabIndex = 164
        Me.Label15.Text = "Qty"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label15.Visible = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.SystemColors.Control
        Me.Label16.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(100, 21)
        Me.Label16.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(56, 16)
        Me.Label16.TabIndex = 163
        Me.Label16.Text = "Address"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label16.Visible = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(69, 21)
        Me.Label11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(24, 16)
        Me.Label11.TabIndex = 162
        Me.Label11.Text = "讀"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label11.Visible = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.SystemColors.Control
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(19, 21)
        Me.Label12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(40, 16)
        Me.Label12.TabIndex = 161
        Me.Label12.Text = "頭碼"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label12.Visible = False
        '
        'Txt_FX_Read_YY
        '
        Me.Txt_FX_Read_YY.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX_Read_YY.Location = New System.Drawing.Point(69, 42)
        Me.Txt_FX_Read_YY.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX_Read_YY.Name = "Txt_FX_Read_YY"
        Me.Txt_FX_Read_YY.ReadOnly = True
        Me.Txt_FX_Read_YY.Size = New System.Drawing.Size(20, 22)
        Me.Txt_FX_Read_YY.TabIndex = 160
        Me.Txt_FX_Read_YY.Text = "0"
        Me.Txt_FX_Read_YY.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_FX_Read_YY.Visible = False
        '
        'Txt_FX_STX_YY
        '
        Me.Txt_FX_STX_YY.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_FX_STX_YY.Enabled = False
        Me.Txt_FX_STX_YY.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX_STX_YY.Location = New System.Drawing.Point(21, 42)
        Me.Txt_FX_STX_YY.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX_STX_YY.Name = "Txt_FX_STX_YY"
        Me.Txt_FX_STX_YY.Size = New System.Drawing.Size(33, 22)
        Me.Txt_FX_STX_YY.TabIndex = 159
        Me.Txt_FX_STX_YY.Text = "02"
        Me.Txt_FX_STX_YY.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_FX_STX_YY.Visible = False
        '
        'Txt_MdRtuFc03Result3
        '
        Me.Txt_MdRtuFc03Result3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdRtuFc03Result3.Location = New System.Drawing.Point(598, 95)
        Me.Txt_MdRtuFc03Result3.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdRtuFc03Result3.Multiline = True
        Me.Txt_MdRtuFc03Result3.Name = "Txt_MdRtuFc03Result3"
        Me.Txt_MdRtuFc03Result3.ReadOnly = True
        Me.Txt_MdRtuFc03Result3.Size = New System.Drawing.Size(69, 148)
        Me.Txt_MdRtuFc03Result3.TabIndex = 151
        Me.Txt_MdRtuFc03Result3.Visible = False
        '
        'Txt_MdRtuFc03Result2
        '
        Me.Txt_MdRtuFc03Result2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdRtuFc03Result2.Location = New System.Drawing.Point(581, 75)
        Me.Txt_MdRtuFc03Result2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdRtuFc03Result2.Multiline = True
        Me.Txt_MdRtuFc03Result2.Name = "Txt_MdRtuFc03Result2"
        Me.Txt_MdRtuFc03Result2.ReadOnly = True
        Me.Txt_MdRtuFc03Result2.Size = New System.Drawing.Size(65, 149)
        Me.Txt_MdRtuFc03Result2.TabIndex = 150
        Me.Txt_MdRtuFc03Result2.Visible = False
        '
        'CkBox_MdRtuFc03AutoSaveCsv
        '
        Me.CkBox_MdRtuFc03AutoSaveCsv.AutoSize = True
        Me.CkBox_MdRtuFc03AutoSaveCsv.BackColor = System.Drawing.Color.Silver
        Me.CkBox_MdRtuFc03AutoSaveCsv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkBox_MdRtuFc03AutoSaveCsv.Location = New System.Drawing.Point(198, 392)
        Me.CkBox_MdRtuFc03AutoSaveCsv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CkBox_MdRtuFc03AutoSaveCsv.Name = "CkBox_MdRtuFc03AutoSaveCsv"
        Me.CkBox_MdRtuFc03AutoSaveCsv.Size = New System.Drawing.Size(91, 20)
        Me.CkBox_MdRtuFc03AutoSaveCsv.TabIndex = 149
        Me.CkBox_MdRtuFc03AutoSaveCsv.Text = "自動存檔"
        Me.CkBox_MdRtuFc03AutoSaveCsv.UseVisualStyleBackColor = False
        Me.CkBox_MdRtuFc03AutoSaveCsv.Visible = False
        '
        'RdBtn_FXReadYYDown
        '
        Me.RdBtn_FXReadYYDown.AutoSize = True
        Me.RdBtn_FXReadYYDown.BackColor = System.Drawing.SystemColors.Control
        Me.RdBtn_FXReadYYDown.Checked = True
        Me.RdBtn_FXReadYYDown.Location = New System.Drawing.Point(12, 410)
        Me.RdBtn_FXReadYYDown.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.RdBtn_FXReadYYDown.Name = "RdBtn_FXReadYYDown"
        Me.RdBtn_FXReadYYDown.Size = New System.Drawing.Size(94, 20)
        Me.RdBtn_FXReadYYDown.TabIndex = 148
        Me.RdBtn_FXReadYYDown.TabStop = True
        Me.RdBtn_FXReadYYDown.Text = "最新 置底"
        Me.RdBtn_FXReadYYDown.UseVisualStyleBackColor = False
        Me.RdBtn_FXReadYYDown.Visible = False
        '
        'RdBtn_FXReadYYUp
        '
        Me.RdBtn_FXReadYYUp.AutoSize = True
        Me.RdBtn_FXReadYYUp.BackColor = System.Drawing.SystemColors.Control
        Me.RdBtn_FXReadYYUp.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RdBtn_FXReadYYUp.Location = New System.Drawing.Point(12, 124)
        Me.RdBtn_FXReadYYUp.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.RdBtn_FXReadYYUp.Name = "RdBtn_FXReadYYUp"
        Me.RdBtn_FXReadYYUp.Size = New System.Drawing.Size(94, 20)
        Me.RdBtn_FXReadYYUp.TabIndex = 147
        Me.RdBtn_FXReadYYUp.Text = "最新 置頂"
        Me.RdBtn_FXReadYYUp.UseVisualStyleBackColor = False
        Me.RdBtn_FXReadYYUp.Visible = False
        '
        'Lbl_MdRtuFc03SamplingSec
        '
        Me.Lbl_MdRtuFc03SamplingSec.AutoSize = True
        Me.Lbl_MdRtuFc03SamplingSec.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdRtuFc03SamplingSec.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MdRtuFc03SamplingSec.Location = New System.Drawing.Point(12, 325)
        Me.Lbl_MdRtuFc03SamplingSec.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdRtuFc03SamplingSec.Name = "Lbl_MdRtuFc03SamplingSec"
        Me.Lbl_MdRtuFc03SamplingSec.Size = New System.Drawing.Size(77, 32)
        Me.Lbl_MdRtuFc03SamplingSec.TabIndex = 146
        Me.Lbl_MdRtuFc03SamplingSec.Text = "Continuous " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Interval"
        Me.Lbl_MdRtuFc03SamplingSec.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NmrUD_MdRtuFc03RecordTimes
        '
        Me.NmrUD_MdRtuFc03RecordTimes.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdRtuFc03RecordTimes.Location = New System.Drawing.Point(12, 275)
        Me.NmrUD_MdRtuFc03RecordTimes.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdRtuFc03RecordTimes.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.NmrUD_MdRtuFc03RecordTimes.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_MdRtuFc03RecordTimes.Name = "NmrUD_MdRtuFc03RecordTimes"
        Me.NmrUD_MdRtuFc03RecordTimes.Size = New System.Drawing.Size(58, 22)
        Me.NmrUD_MdRtuFc03RecordTimes.TabIndex = 145
        Me.NmrUD_MdRtuFc03RecordTimes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdRtuFc03RecordTimes.Value = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NmrUD_MdRtuFc03RecordTimes.Visible = False
        '
        'NmrUD_FXReadYYSamplingSec
        '
        Me.NmrUD_FXReadYYSamplingSec.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_FXReadYYSamplingSec.Location = New System.Drawing.Point(12, 370)
        Me.NmrUD_FXReadYYSamplingSec.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_FXReadYYSamplingSec.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NmrUD_FXReadYYSamplingSec.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_FXReadYYSamplingSec.Name = "NmrUD_FXReadYYSamplingSec"
        Me.NmrUD_FXReadYYSamplingSec.Size = New System.Drawing.Size(58, 26)
        Me.NmrUD_FXReadYYSamplingSec.TabIndex = 145
        Me.NmrUD_FXReadYYSamplingSec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_FXReadYYSamplingSec.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Txt_FXReadYYSaveFileName
        '
        Me.Txt_FXReadYYSaveFileName.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FXReadYYSaveFileName.Location = New System.Drawing.Point(291, 418)
        Me.Txt_FXReadYYSaveFileName.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FXReadYYSaveFileName.Name = "Txt_FXReadYYSaveFileName"
        Me.Txt_FXReadYYSaveFileName.ReadOnly = True
        Me.Txt_FXReadYYSaveFileName.Size = New System.Drawing.Size(296, 22)
        Me.Txt_FXReadYYSaveFileName.TabIndex = 128
        Me.Txt_FXReadYYSaveFileName.Text = "FX_Read_Y_YYYYMMDD_hhmmss.CSV"
        Me.Txt_FXReadYYSaveFileName.Visible = False
        '
        'Btn_MdRtuFc03SaveCsv
        '
        Me.Btn_MdRtuFc03SaveCsv.AutoSize = True
        Me.Btn_MdRtuFc03SaveCsv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_MdRtuFc03SaveCsv.Location = New System.Drawing.Point(495, 386)
        Me.Btn_MdRtuFc03SaveCsv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_MdRtuFc03SaveCsv.Name = "Btn_MdRtuFc03SaveCsv"
        Me.Btn_MdRtuFc03SaveCsv.Size = New System.Drawing.Size(92, 26)
        Me.Btn_MdRtuFc03SaveCsv.TabIndex = 127
        Me.Btn_MdRtuFc03SaveCsv.Text = "Save to CSV"
        Me.Btn_MdRtuFc03SaveCsv.UseVisualStyleBackColor = True
        Me.Btn_MdRtuFc03SaveCsv.Visible = False
        '
        'NmrUD_FX_qty_YY
        '
        Me.NmrUD_FX_qty_YY.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_FX_qty_YY.Location = New System.Drawing.Point(181, 42)
        Me.NmrUD_FX_qty_YY.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_FX_qty_YY.Maximum = New Decimal(New Integer() {32, 0, 0, 0})
        Me.NmrUD_FX_qty_YY.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_FX_qty_YY.Name = "NmrUD_FX_qty_YY"
        Me.NmrUD_FX_qty_YY.Size = New System.Drawing.Size(62, 22)
        Me.NmrUD_FX_qty_YY.TabIndex = 100
        Me.NmrUD_FX_qty_YY.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_FX_qty_YY.Value = New Decimal(New Integer() {32, 0, 0, 0})
        Me.NmrUD_FX_qty_YY.Visible = False
        '
        'NmrUD_FX_Address_YY
        '
        Me.NmrUD_FX_Address_YY.Enabled = False
        Me.NmrUD_FX_Address_YY.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_FX_Address_YY.Location = New System.Drawing.Point(102, 42)
        Me.NmrUD_FX_Address_YY.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_FX_Address_YY.Maximum = New Decimal(New Integer() {170, 0, 0, 0})
        Me.NmrUD_FX_Address_YY.Name = "NmrUD_FX_Address_YY"
        Me.NmrUD_FX_Address_YY.Size = New System.Drawing.Size(62, 22)
        Me.NmrUD_FX_Address_YY.TabIndex = 99
        Me.NmrUD_FX_Address_YY.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_FX_Address_YY.Visible = False
        '
        'Txt_MdRtuFc03Result1
        '
        Me.Txt_MdRtuFc03Result1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdRtuFc03Result1.Location = New System.Drawing.Point(538, 50)
        Me.Txt_MdRtuFc03Result1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdRtuFc03Result1.Multiline = True
        Me.Txt_MdRtuFc03Result1.Name = "Txt_MdRtuFc03Result1"
        Me.Txt_MdRtuFc03Result1.ReadOnly = True
        Me.Txt_MdRtuFc03Result1.Size = New System.Drawing.Size(72, 154)
        Me.Txt_MdRtuFc03Result1.TabIndex = 95
        Me.Txt_MdRtuFc03Result1.Visible = False
        '
        'Txt_MdRtuFc03ReceiveMsg
        '
        Me.Txt_MdRtuFc03ReceiveMsg.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdRtuFc03ReceiveMsg.Location = New System.Drawing.Point(217, 418)
        Me.Txt_MdRtuFc03ReceiveMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdRtuFc03ReceiveMsg.Name = "Txt_MdRtuFc03ReceiveMsg"
        Me.Txt_MdRtuFc03ReceiveMsg.ReadOnly = True
        Me.Txt_MdRtuFc03ReceiveMsg.Size = New System.Drawing.Size(53, 29)
        Me.Txt_MdRtuFc03ReceiveMsg.TabIndex = 94
        Me.Txt_MdRtuFc03ReceiveMsg.Visible = False
        '
        'Txt_MdRtuFc03SendMsg
        '
        Me.Txt_MdRtuFc03SendMsg.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdRtuFc03SendMsg.Location = New System.Drawing.Point(115, 416)
        Me.Txt_MdRtuFc03SendMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdRtuFc03SendMsg.Name = "Txt_MdRtuFc03SendMsg"
        Me.Txt_MdRtuFc03SendMsg.ReadOnly = True
        Me.Txt_MdRtuFc03SendMsg.Size = New System.Drawing.Size(63, 29)
        Me.Txt_MdRtuFc03SendMsg.TabIndex = 93
        Me.Txt_MdRtuFc03SendMsg.Visible = False
        '
        'Btn_FX_Read_YY
        '
        Me.Btn_FX_Read_YY.AutoSize = True
        Me.Btn_FX_Read_YY.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_FX_Read_YY.Location = New System.Drawing.Point(15, 75)
        Me.Btn_FX_Read_YY.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_FX_Read_YY.Name = "Btn_FX_Read_YY"
        Me.Btn_FX_Read_YY.Size = New System.Drawing.Size(48, 26)
        Me.Btn_FX_Read_YY.TabIndex = 91
        Me.Btn_FX_Read_YY.Text = "Read"
        Me.Btn_FX_Read_YY.UseVisualStyleBackColor = True
        '
        'Lbl_FXReadYYRecordTimesCurrently
        '
        Me.Lbl_FXReadYYRecordTimesCurrently.AutoSize = True
        Me.Lbl_FXReadYYRecordTimesCurrently.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_FXReadYYRecordTimesCurrently.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FXReadYYRecordTimesCurrently.Location = New System.Drawing.Point(111, 393)
        Me.Lbl_FXReadYYRecordTimesCurrently.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FXReadYYRecordTimesCurrently.Name = "Lbl_FXReadYYRecordTimesCurrently"
        Me.Lbl_FXReadYYRecordTimesCurrently.Size = New System.Drawing.Size(72, 16)
        Me.Lbl_FXReadYYRecordTimesCurrently.TabIndex = 90
        Me.Lbl_FXReadYYRecordTimesCurrently.Text = "目前次數"
        Me.Lbl_FXReadYYRecordTimesCurrently.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_FXReadYYRecordTimesCurrently.Visible = False
        '
        'Lbl_MdRtuFc03RecordTimes
        '
        Me.Lbl_MdRtuFc03RecordTimes.AutoSize = True
        Me.Lbl_MdRtuFc03RecordTimes.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdRtuFc03RecordTimes.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MdRtuFc03RecordTimes.Location = New System.Drawing.Point(12, 250)
        Me.Lbl_MdRtuFc03RecordTimes.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdRtuFc03RecordTimes.Name = "Lbl_MdRtuFc03RecordTimes"
        Me.Lbl_MdRtuFc03RecordTimes.Size = New System.Drawing.Size(76, 16)
        Me.Lbl_MdRtuFc03RecordTimes.TabIndex = 88
        Me.Lbl_MdRtuFc03RecordTimes.Text = "連續 次數"
        Me.Lbl_MdRtuFc03RecordTimes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_MdRtuFc03RecordTimes.Visible = False
        '
        'Txt_FX_ETX_YY
        '
        Me.Txt_FX_ETX_YY.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX_ETX_YY.Location = New System.Drawing.Point(259, 42)
        Me.Txt_FX_ETX_YY.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX_ETX_YY.Name = "Txt_FX_ETX_YY"
        Me.Txt_FX_ETX_YY.ReadOnly = True
        Me.Txt_FX_ETX_YY.Size = New System.Drawing.Size(37, 22)
        Me.Txt_FX_ETX_YY.TabIndex = 75
        Me.Txt_FX_ETX_YY.Text = "03"
        Me.Txt_FX_ETX_YY.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_FX_ETX_YY.Visible = False
        '
        'Btn_FXReadYY_ClearDgv
        '
        Me.Btn_FXReadYY_ClearDgv.AutoSize = True
        Me.Btn_FXReadYY_ClearDgv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_FXReadYY_ClearDgv.Location = New System.Drawing.Point(598, 386)
        Me.Btn_FXReadYY_ClearDgv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_FXReadYY_ClearDgv.Name = "Btn_FXReadYY_ClearDgv"
        Me.Btn_FXReadYY_ClearDgv.Size = New System.Drawing.Size(93, 26)
        Me.Btn_FXReadYY_ClearDgv.TabIndex = 71
        Me.Btn_FXReadYY_ClearDgv.Text = "Clear Record"
        Me.Btn_FXReadYY_ClearDgv.UseVisualStyleBackColor = True
        '
        'Dgv_FXReadYY
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Dgv_FXReadYY.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.Dgv_FXReadYY.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_FXReadYY.DefaultCellStyle = DataGridViewCellStyle6
        Me.Dgv_FXReadYY.Location = New System.Drawing.Point(91, 83)
        Me.Dgv_FXReadYY.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Dgv_FXReadYY.Name = "Dgv_FXReadYY"
        Me.Dgv_FXReadYY.RowTemplate.Height = 24
        Me.Dgv_FXReadYY.Size = New System.Drawing.Size(600, 300)
        Me.Dgv_FXReadYY.TabIndex = 70
        '
        'CkBox_MdRtuFc03Log
        '
        Me.CkBox_MdRtuFc03Log.AutoSize = True
        Me.CkBox_MdRtuFc03Log.BackColor = System.Drawing.Color.Silver
        Me.CkBox_MdRtuFc03Log.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkBox_MdRtuFc03Log.Location = New System.Drawing.Point(12, 175)
        Me.CkBox_MdRtuFc03Log.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CkBox_MdRtuFc03Log.Name = "CkBox_MdRtuFc03Log"
        Me.CkBox_MdRtuFc03Log.Size = New System.Drawing.Size(95, 20)
        Me.CkBox_MdRtuFc03Log.TabIndex = 8
        Me.CkBox_MdRtuFc03Log.Text = "連續 紀錄"
        Me.CkBox_MdRtuFc03Log.UseVisualStyleBackColor = False
        Me.CkBox_MdRtuFc03Log.Visible = False
        '
        'CheckBox_FXReadYY_Active
        '
        Me.CheckBox_FXReadYY_Active.AutoSize = True
        Me.CheckBox_FXReadYY_Active.BackColor = System.Drawing.Color.Silver
        Me.CheckBox_FXReadYY_Active.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_FXReadYY_Active.Location = New System.Drawing.Point(0, 150)
        Me.CheckBox_FXReadYY_Active.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CheckBox_FXReadYY_Active.Name = "CheckBox_FXReadYY_Active"
        Me.CheckBox_FXReadYY_Active.Size = New System.Drawing.Size(92, 20)
        Me.CheckBox_FXReadYY_Active.TabIndex = 92
        Me.CheckBox_FXReadYY_Active.Text = "Continuous"
        Me.CheckBox_FXReadYY_Active.UseVisualStyleBackColor = False
        '
        'TabPage_FxReadT
        '
        Me.TabPage_FxReadT.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_FxReadT.Controls.Add(Me.GpBox_FXReadTT)
        Me.TabPage_FxReadT.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_FxReadT.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPage_FxReadT.Name = "TabPage_FxReadT"
        Me.TabPage_FxReadT.Size = New System.Drawing.Size(707, 457)
        Me.TabPage_FxReadT.TabIndex = 10
        Me.TabPage_FxReadT.Text = "   T   "
        '
        'GpBox_FXReadTT
        '
        Me.GpBox_FXReadTT.BackColor = System.Drawing.SystemColors.Control
        Me.GpBox_FXReadTT.Controls.Add(Me.Txt_Receive2_TT)
        Me.GpBox_FXReadTT.Controls.Add(Me.Txt_Receive_TT)
        Me.GpBox_FXReadTT.Controls.Add(Me.Txt_TTnumber)
        Me.GpBox_FXReadTT.Controls.Add(Me.Txt_send_TT)
        Me.GpBox_FXReadTT.Controls.Add(Me.Lbl_FX_CheckSum_TT)
        Me.GpBox_FXReadTT.Controls.Add(Me.Lbl_FX_ETX_TT)
        Me.GpBox_FXReadTT.Controls.Add(Me.Txt_FX_CheckSum_TT)
        Me.GpBox_FXReadTT.Controls.Add(Me.Txt_FX_ETX_TT)
        Me.GpBox_FXReadTT.Controls.Add(Me.NmrUD_FX_qty_TT)
        Me.GpBox_FXReadTT.Controls.Add(Me.NmrUD_FX_Address_TT)
        Me.GpBox_FXReadTT.Controls.Add(Me.Lbl_FX_qty_TT)
        Me.GpBox_FXReadTT.Controls.Add(Me.Lbl_FX_Address_TT)
        Me.GpBox_FXReadTT.Controls.Add(Me.Lbl_FX_Read_TT)
        Me.GpBox_FXReadTT.Controls.Add(Me.Lbl_FX_STX_TT)
        Me.GpBox_FXReadTT.Controls.Add(Me.Txt_FX_Read_TT)
        Me.GpBox_FXReadTT.Controls.Add(Me.Txt_FX_STX_TT)
        Me.GpBox_FXReadTT.Controls.Add(Me.NmrUD_FXReadTTTime)
        Me.GpBox_FXReadTT.Controls.Add(Me.CkBox_FXReadTTAutoSaveCsv)
        Me.GpBox_FXReadTT.Controls.Add(Me.RdBtn_FXReadTTDown)
        Me.GpBox_FXReadTT.Controls.Add(Me.RdBtn_FXReadTTUp)
        Me.GpBox_FXReadTT.Controls.Add(Me.Lbl_MFXReadTTSamplingSec)
        Me.GpBox_FXReadTT.Controls.Add(Me.NmrUD_FXReadTTSamplingSec)
        Me.GpBox_FXReadTT.Controls.Add(Me.Txt_FXReadTTSaveFileName)
        Me.GpBox_FXReadTT.Controls.Add(Me.btn_FXReadTTSaveCsv)
        Me.GpBox_FXReadTT.Controls.Add(Me.Txt_FXReadTTResult1)
        Me.GpBox_FXReadTT.Controls.Add(Me.Txt_FXReadTTReceiveMsg)
        Me.GpBox_FXReadTT.Controls.Add(Me.Txt_FXReadTTSendMsg)
        Me.GpBox_FXReadTT.Controls.Add(Me.Btn_FX_Read_TT)
        Me.GpBox_FXReadTT.Controls.Add(Me.Lbl_FXReadTTRecordTimesCurrently)
        Me.GpBox_FXReadTT.Controls.Add(Me.Lbl_FXReadTTRecordTimes)
        Me.GpBox_FXReadTT.Controls.Add(Me.Btn_FXReadTT_ClearDgv)
        Me.GpBox_FXReadTT.Controls.Add(Me.Dgv_FXReadTT)
        Me.GpBox_FXReadTT.Controls.Add(Me.CheckBox_FXReadTT_Log)
        Me.GpBox_FXReadTT.Controls.Add(Me.CheckBox_FXReadTT_Active)
        Me.GpBox_FXReadTT.Location = New System.Drawing.Point(8, 10)
        Me.GpBox_FXReadTT.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GpBox_FXReadTT.Name = "GpBox_FXReadTT"
        Me.GpBox_FXReadTT.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GpBox_FXReadTT.Size = New System.Drawing.Size(700, 450)
        Me.GpBox_FXReadTT.TabIndex = 76
        Me.GpBox_FXReadTT.TabStop = False
        Me.GpBox_FXReadTT.Text = "Read T"
        '
        'Txt_Receive2_TT
        '
        Me.Txt_Receive2_TT.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Receive2_TT.Location = New System.Drawing.Point(453, 52)
        Me.Txt_Receive2_TT.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_Receive2_TT.Name = "Txt_Receive2_TT"
        Me.Txt_Receive2_TT.Size = New System.Drawing.Size(251, 22)
        Me.Txt_Receive2_TT.TabIndex = 166
        Me.Txt_Receive2_TT.Visible = False
        '
        'Txt_Receive_TT
        '
        Me.Txt_Receive_TT.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Receive_TT.Location = New System.Drawing.Point(453, 35)
        Me.Txt_Receive_TT.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_Receive_TT.MaxLength = 2000
        Me.Txt_Receive_TT.Name = "Txt_Receive_TT"
        Me.Txt_Receive_TT.Size = New System.Drawing.Size(251, 22)
        Me.Txt_Receive_TT.TabIndex = 165
        Me.Txt_Receive_TT.Visible = False
        '
        'Txt_TTnumber
        '
        Me.Txt_TTnumber.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_TTnumber.Location = New System.Drawing.Point(395, 24)
        Me.Txt_TTnumber.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_TTnumber.MaxLength = 2000
        Me.Txt_TTnumber.Name = "Txt_TTnumber"
        Me.Txt_TTnumber.Size = New System.Drawing.Size(72, 22)
        Me.Txt_TTnumber.TabIndex = 164
        Me.Txt_TTnumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_TTnumber.Visible = False
        '
        'Txt_send_TT
        '
        Me.Txt_send_TT.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_send_TT.Location = New System.Drawing.Point(453, 16)
        Me.Txt_send_TT.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_send_TT.MaxLength = 2000
        Me.Txt_send_TT.Name = "Txt_send_TT"
        Me.Txt_send_TT.Size = New System.Drawing.Size(251, 22)
        Me.Txt_send_TT.TabIndex = 163
        Me.Txt_send_TT.Visible = False
        '
        'Lbl_FX_CheckSum_TT
        '
        Me.Lbl_FX_CheckSum_TT.AutoSize = True
        Me.Lbl_FX_CheckSum_TT.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX_CheckSum_TT.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FX_CheckSum_TT.Location = New System.Drawing.Point(299, 23)
        Me.Lbl_FX_CheckSum_TT.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX_CheckSum_TT.Name = "Lbl_FX_CheckSum_TT"
        Me.Lbl_FX_CheckSum_TT.Size = New System.Drawing.Size(72, 16)
        Me.Lbl_FX_CheckSum_TT.TabIndex = 162
        Me.Lbl_FX_CheckSum_TT.Text = "CheckSum"
        Me.Lbl_FX_CheckSum_TT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_FX_CheckSum_TT.Visible = False
        '
        'Lbl_FX_ETX_TT
        '
        Me.Lbl_FX_ETX_TT.AutoSize = True
        Me.Lbl_FX_ETX_TT.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX_ETX_TT.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FX_ETX_TT.Location = New System.Drawing.Point(247, 23)
        Me.Lbl_FX_ETX_TT.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX_ETX_TT.Name = "Lbl_FX_ETX_TT"
        Me.Lbl_FX_ETX_TT.Size = New System.Drawing.Size(40, 16)
        Me.Lbl_FX_ETX_TT.TabIndex = 161
        Me.Lbl_FX_ETX_TT.Text = "尾碼"
        Me.Lbl_FX_ETX_TT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_FX_ETX_TT.Visible = False
        '
        'Txt_FX_CheckSum_TT
        '
        Me.Txt_FX_CheckSum_TT.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX_CheckSum_TT.Location = New System.Drawing.Point(301, 46)
        Me.Txt_FX_CheckSum_TT.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX_CheckSum_TT.MaxLength = 2000
        Me.Txt_FX_CheckSum_TT.Name = "Txt_FX_CheckSum_TT"
        Me.Txt_FX_CheckSum_TT.Size = New System.Drawing.Size(72, 22)
        Me.Txt_FX_CheckSum_TT.TabIndex = 155
        Me.Txt_FX_CheckSum_TT.Visible = False
        '
        'Txt_FX_ETX_TT
        '
        Me.Txt_FX_ETX_TT.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_FX_ETX_TT.Enabled = False
        Me.Txt_FX_ETX_TT.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX_ETX_TT.Location = New System.Drawing.Point(249, 46)
        Me.Txt_FX_ETX_TT.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX_ETX_TT.Name = "Txt_FX_ETX_TT"
        Me.Txt_FX_ETX_TT.Size = New System.Drawing.Size(35, 22)
        Me.Txt_FX_ETX_TT.TabIndex = 160
        Me.Txt_FX_ETX_TT.Text = "03"
        Me.Txt_FX_ETX_TT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_FX_ETX_TT.Visible = False
        '
        'NmrUD_FX_qty_TT
        '
        Me.NmrUD_FX_qty_TT.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_FX_qty_TT.Location = New System.Drawing.Point(163, 46)
        Me.NmrUD_FX_qty_TT.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_FX_qty_TT.Maximum = New Decimal(New Integer() {64, 0, 0, 0})
        Me.NmrUD_FX_qty_TT.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_FX_qty_TT.Name = "NmrUD_FX_qty_TT"
        Me.NmrUD_FX_qty_TT.Size = New System.Drawing.Size(62, 22)
        Me.NmrUD_FX_qty_TT.TabIndex = 159
        Me.NmrUD_FX_qty_TT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_FX_qty_TT.Value = New Decimal(New Integer() {64, 0, 0, 0})
        Me.NmrUD_FX_qty_TT.Visible = False
        '
        'NmrUD_FX_Address_TT
        '
        Me.NmrUD_FX_Address_TT.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_FX_Address_TT.Location = New System.Drawing.Point(84, 46)
        Me.NmrUD_FX_Address_TT.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_FX_Address_TT.Maximum = New Decimal(New Integer() {7600, 0, 0, 0})
        Me.NmrUD_FX_Address_TT.Name = "NmrUD_FX_Address_TT"
        Me.NmrUD_FX_Address_TT.Size = New System.Drawing.Size(62, 22)
        Me.NmrUD_FX_Address_TT.TabIndex = 158
        Me.NmrUD_FX_Address_TT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_FX_Address_TT.Visible = False
        '
        'Lbl_FX_qty_TT
        '
        Me.Lbl_FX_qty_TT.AutoSize = True
        Me.Lbl_FX_qty_TT.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX_qty_TT.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FX_qty_TT.Location = New System.Drawing.Point(161, 23)
        Me.Lbl_FX_qty_TT.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX_qty_TT.Name = "Lbl_FX_qty_TT"
        Me.Lbl_FX_qty_TT.Size = New System.Drawing.Size(74, 16)
        Me.Lbl_FX_qty_TT.TabIndex = 157
        Me.Lbl_FX_qty_TT.Text = "Qty ( byte )"
        Me.Lbl_FX_qty_TT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_FX_qty_TT.Visible = False
        '
        'Lbl_FX_Address_TT
        '
        Me.Lbl_FX_Address_TT.AutoSize = True
        Me.Lbl_FX_Address_TT.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX_Address_TT.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FX_Address_TT.Location = New System.Drawing.Point(82, 23)
        Me.Lbl_FX_Address_TT.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX_Address_TT.Name = "Lbl_FX_Address_TT"
        Me.Lbl_FX_Address_TT.Size = New System.Drawing.Size(56, 16)
        Me.Lbl_FX_Address_TT.TabIndex = 156
        Me.Lbl_FX_Address_TT.Text = "Address"
        Me.Lbl_FX_Address_TT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_FX_Address_TT.Visible = False
        '
        'Lbl_FX_Read_TT
        '
        Me.Lbl_FX_Read_TT.AutoSize = True
        Me.Lbl_FX_Read_TT.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX_Read_TT.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FX_Read_TT.Location = New System.Drawing.Point(60, 23)
        Me.Lbl_FX_Read_TT.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX_Read_TT.Name = "Lbl_FX_Read_TT"
        Me.Lbl_FX_Read_TT.Size = New System.Drawing.Size(24, 16)
        Me.Lbl_FX_Read_TT.TabIndex = 154
        Me.Lbl_FX_Read_TT.Text = "讀"
        Me.Lbl_FX_Read_TT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_FX_Read_TT.Visible = False
        '
        'Lbl_FX_STX_TT
        '
        Me.Lbl_FX_STX_TT.AutoSize = True
        Me.Lbl_FX_STX_TT.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX_STX_TT.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FX_STX_TT.Location = New System.Drawing.Point(19, 23)
        Me.Lbl_FX_STX_TT.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX_STX_TT.Name = "Lbl_FX_STX_TT"
        Me.Lbl_FX_STX_TT.Size = New System.Drawing.Size(40, 16)
        Me.Lbl_FX_STX_TT.TabIndex = 153
        Me.Lbl_FX_STX_TT.Text = "頭碼"
        Me.Lbl_FX_STX_TT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_FX_STX_TT.Visible = False
        '
        'Txt_FX_Read_TT
        '
        Me.Txt_FX_Read_TT.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX_Read_TT.Location = New System.Drawing.Point(60, 46)
        Me.Txt_FX_Read_TT.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX_Read_TT.Name = "Txt_FX_Read_TT"
        Me.Txt_FX_Read_TT.ReadOnly = True
        Me.Txt_FX_Read_TT.Size = New System.Drawing.Size(20, 22)
        Me.Txt_FX_Read_TT.TabIndex = 152
        Me.Txt_FX_Read_TT.Text = "0"
        Me.Txt_FX_Read_TT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_FX_Read_TT.Visible = False
        '
        'Txt_FX_STX_TT
        '
        Me.Txt_FX_STX_TT.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_FX_STX_TT.Enabled = False
        Me.Txt_FX_STX_TT.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX_STX_TT.Location = New System.Drawing.Point(19, 46)
        Me.Txt_FX_STX_TT.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX_STX_TT.Name = "Txt_FX_STX_TT"
        Me.Txt_FX_STX_TT.Size = New System.Drawing.Size(33, 22)
        Me.Txt_FX_STX_TT.TabIndex = 151
        Me.Txt_FX_STX_TT.Text = "02"
        Me.Txt_FX_STX_TT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_FX_STX_TT.Visible = False
        '
        'NmrUD_FXReadTTTime
        '
        Me.NmrUD_FXReadTTTime.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_FXReadTTTime.Location = New System.Drawing.Point(12, 275)
        Me.NmrUD_FXReadTTTime.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_FXReadTTTime.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.NmrUD_FXReadTTTime.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_FXReadTTTime.Name = "NmrUD_FXReadTTTime"
        Me.NmrUD_FXReadTTTime.Size = New System.Drawing.Size(58, 22)
        Me.NmrUD_FXReadTTTime.TabIndex = 150
        Me.NmrUD_FXReadTTTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_FXReadTTTime.Value = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NmrUD_FXReadTTTime.Visible = False
        '
        'CkBox_FXReadTTAutoSaveCsv
        '
        Me.CkBox_FXReadTTAutoSaveCsv.AutoSize = True
        Me.CkBox_FXReadTTAutoSaveCsv.BackColor = System.Drawing.Color.Silver
        Me.CkBox_FXReadTTAutoSaveCsv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkBox_FXReadTTAutoSaveCsv.Location = New System.Drawing.Point(209, 399)
        Me.CkBox_FXReadTTAutoSaveCsv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CkBox_FXReadTTAutoSaveCsv.Name = "CkBox_FXReadTTAutoSaveCsv"
        Me.CkBox_FXReadTTAutoSaveCsv.Size = New System.Drawing.Size(91, 20)
        Me.CkBox_FXReadTTAutoSaveCsv.TabIndex = 149
        Me.CkBox_FXReadTTAutoSaveCsv.Text = "自動存檔"
        Me.CkBox_FXReadTTAutoSaveCsv.UseVisualStyleBackColor = False
        Me.CkBox_FXReadTTAutoSaveCsv.Visible = False
        '
        'RdBtn_FXReadTTDown
        '
        Me.RdBtn_FXReadTTDown.AutoSize = True
        Me.RdBtn_FXReadTTDown.BackColor = System.Drawing.SystemColors.Control
        Me.RdBtn_FXReadTTDown.Checked = True
        Me.RdBtn_FXReadTTDown.Location = New System.Drawing.Point(12, 410)
        Me.RdBtn_FXReadTTDown.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.RdBtn_FXReadTTDown.Name = "RdBtn_FXReadTTDown"
        Me.RdBtn_FXReadTTDown.Size = New System.Drawing.Size(94, 20)
        Me.RdBtn_FXReadTTDown.TabIndex = 148
        Me.RdBtn_FXReadTTDown.TabStop = True
        Me.RdBtn_FXReadTTDown.Text = "最新 置底"
        Me.RdBtn_FXReadTTDown.UseVisualStyleBackColor = False
        Me.RdBtn_FXReadTTDown.Visible = False
        '
        'RdBtn_FXReadTTUp
        '
        Me.RdBtn_FXReadTTUp.AutoSize = True
        Me.RdBtn_FXReadTTUp.BackColor = System.Drawing.SystemColors.Control
        Me.RdBtn_FXReadTTUp.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RdBtn_FXReadTTUp.Location = New System.Drawing.Point(12, 124)
        Me.RdBtn_FXReadTTUp.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.RdBtn_FXReadTTUp.Name = "RdBtn_FXReadTTUp"
        Me.RdBtn_FXReadTTUp.Size = New System.Drawing.Size(94, 20)
        Me.RdBtn_FXReadTTUp.TabIndex = 147
        Me.RdBtn_FXReadTTUp.Text = "最新 置頂"
        Me.RdBtn_FXReadTTUp.UseVisualStyleBackColor = False
        Me.RdBtn_FXReadTTUp.Visible = False
        '
        'Lbl_MFXReadTTSamplingSec
        '
        Me.Lbl_MFXReadTTSamplingSec.AutoSize = True
        Me.Lbl_MFXReadTTSamplingSec.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MFXReadTTSamplingSec.Location = New System.Drawing.Point(12, 325)
        Me.Lbl_MFXReadTTSamplingSec.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MFXReadTTSamplingSec.Name = "Lbl_MFXReadTTSamplingSec"
        Me.Lbl_MFXReadTTSamplingSec.Size = New System.Drawing.Size(77, 32)
        Me.Lbl_MFXReadTTSamplingSec.TabIndex = 146
        Me.Lbl_MFXReadTTSamplingSec.Text = "Continuous " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Interval"
        Me.Lbl_MFXReadTTSamplingSec.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NmrUD_FXReadTTSamplingSec
        '
        Me.NmrUD_FXReadTTSamplingSec.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_FXReadTTSamplingSec.Location = New System.Drawing.Point(12, 370)
        Me.NmrUD_FXReadTTSamplingSec.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_FXReadTTSamplingSec.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NmrUD_FXReadTTSamplingSec.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_FXReadTTSamplingSec.Name = "NmrUD_FXReadTTSamplingSec"
        Me.NmrUD_FXReadTTSamplingSec.Size = New System.Drawing.Size(58, 26)
        Me.NmrUD_FXReadTTSamplingSec.TabIndex = 145
        Me.NmrUD_FXReadTTSamplingSec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_FXReadTTSamplingSec.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Txt_FXReadTTSaveFileName
        '
        Me.Txt_FXReadTTSaveFileName.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FXReadTTSaveFileName.Location = New System.Drawing.Point(286, 399)
        Me.Txt_FXReadTTSaveFileName.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FXReadTTSaveFileName.Name = "Txt_FXReadTTSaveFileName"
        Me.Txt_FXReadTTSaveFileName.ReadOnly = True
        Me.Txt_FXReadTTSaveFileName.Size = New System.Drawing.Size(296, 22)
        Me.Txt_FXReadTTSaveFileName.TabIndex = 128
        Me.Txt_FXReadTTSaveFileName.Text = "FX_Read_T_YYYYMMDD_hhmmss.CSV"
        Me.Txt_FXReadTTSaveFileName.Visible = False
        '
        'btn_FXReadTTSaveCsv
        '
        Me.btn_FXReadTTSaveCsv.AutoSize = True
    End Sub

End Class
