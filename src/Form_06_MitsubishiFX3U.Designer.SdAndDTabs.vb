Partial Class Form_06_MitsubishiFX3U
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Txt_FX3UReadCCEV_Function.ReadOnly = True
        Me.Txt_FX3UReadCCEV_Function.Size = New System.Drawing.Size(27, 22)
        Me.Txt_FX3UReadCCEV_Function.TabIndex = 152
        Me.Txt_FX3UReadCCEV_Function.Text = "E0"
        Me.Txt_FX3UReadCCEV_Function.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_FX3UReadCCEV_Function.Visible = False
        '
        'Txt_FX3UReadCCEV_STX
        '
        Me.Txt_FX3UReadCCEV_STX.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_FX3UReadCCEV_STX.Enabled = False
        Me.Txt_FX3UReadCCEV_STX.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX3UReadCCEV_STX.Location = New System.Drawing.Point(19, 46)
        Me.Txt_FX3UReadCCEV_STX.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX3UReadCCEV_STX.Name = "Txt_FX3UReadCCEV_STX"
        Me.Txt_FX3UReadCCEV_STX.Size = New System.Drawing.Size(33, 22)
        Me.Txt_FX3UReadCCEV_STX.TabIndex = 151
        Me.Txt_FX3UReadCCEV_STX.Text = "02"
        Me.Txt_FX3UReadCCEV_STX.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_FX3UReadCCEV_STX.Visible = False
        '
        'Lbl_FX3UReadCCEV_SamplingSec
        '
        Me.Lbl_FX3UReadCCEV_SamplingSec.AutoSize = True
        Me.Lbl_FX3UReadCCEV_SamplingSec.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX3UReadCCEV_SamplingSec.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FX3UReadCCEV_SamplingSec.Location = New System.Drawing.Point(540, 20)
        Me.Lbl_FX3UReadCCEV_SamplingSec.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX3UReadCCEV_SamplingSec.Name = "Lbl_FX3UReadCCEV_SamplingSec"
        Me.Lbl_FX3UReadCCEV_SamplingSec.Size = New System.Drawing.Size(77, 32)
        Me.Lbl_FX3UReadCCEV_SamplingSec.TabIndex = 146
        Me.Lbl_FX3UReadCCEV_SamplingSec.Text = "Continuous " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Interval"
        Me.Lbl_FX3UReadCCEV_SamplingSec.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NmrUD_FX3UReadCCEV_SamplingSec
        '
        Me.NmrUD_FX3UReadCCEV_SamplingSec.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_FX3UReadCCEV_SamplingSec.Location = New System.Drawing.Point(540, 60)
        Me.NmrUD_FX3UReadCCEV_SamplingSec.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_FX3UReadCCEV_SamplingSec.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NmrUD_FX3UReadCCEV_SamplingSec.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_FX3UReadCCEV_SamplingSec.Name = "NmrUD_FX3UReadCCEV_SamplingSec"
        Me.NmrUD_FX3UReadCCEV_SamplingSec.Size = New System.Drawing.Size(58, 22)
        Me.NmrUD_FX3UReadCCEV_SamplingSec.TabIndex = 145
        Me.NmrUD_FX3UReadCCEV_SamplingSec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_FX3UReadCCEV_SamplingSec.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'CheckBox_FX3UReadCCEV_Active
        '
        Me.CheckBox_FX3UReadCCEV_Active.AutoSize = True
        Me.CheckBox_FX3UReadCCEV_Active.BackColor = System.Drawing.Color.Silver
        Me.CheckBox_FX3UReadCCEV_Active.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_FX3UReadCCEV_Active.Location = New System.Drawing.Point(440, 40)
        Me.CheckBox_FX3UReadCCEV_Active.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CheckBox_FX3UReadCCEV_Active.Name = "CheckBox_FX3UReadCCEV_Active"
        Me.CheckBox_FX3UReadCCEV_Active.Size = New System.Drawing.Size(92, 20)
        Me.CheckBox_FX3UReadCCEV_Active.TabIndex = 92
        Me.CheckBox_FX3UReadCCEV_Active.Text = "Continuous"
        Me.CheckBox_FX3UReadCCEV_Active.UseVisualStyleBackColor = False
        '
        'Btn_FX3UReadCCEV
        '
        Me.Btn_FX3UReadCCEV.AutoSize = True
        Me.Btn_FX3UReadCCEV.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_FX3UReadCCEV.Location = New System.Drawing.Point(360, 40)
        Me.Btn_FX3UReadCCEV.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_FX3UReadCCEV.Name = "Btn_FX3UReadCCEV"
        Me.Btn_FX3UReadCCEV.Size = New System.Drawing.Size(70, 26)
        Me.Btn_FX3UReadCCEV.TabIndex = 91
        Me.Btn_FX3UReadCCEV.Text = "Read"
        Me.Btn_FX3UReadCCEV.UseVisualStyleBackColor = True
        '
        'Btn_FX3UReadCCEV_ClearDgv
        '
        Me.Btn_FX3UReadCCEV_ClearDgv.AutoSize = True
        Me.Btn_FX3UReadCCEV_ClearDgv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_FX3UReadCCEV_ClearDgv.Location = New System.Drawing.Point(628, 376)
        Me.Btn_FX3UReadCCEV_ClearDgv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_FX3UReadCCEV_ClearDgv.Name = "Btn_FX3UReadCCEV_ClearDgv"
        Me.Btn_FX3UReadCCEV_ClearDgv.Size = New System.Drawing.Size(93, 26)
        Me.Btn_FX3UReadCCEV_ClearDgv.TabIndex = 71
        Me.Btn_FX3UReadCCEV_ClearDgv.Text = "Clear Record"
        Me.Btn_FX3UReadCCEV_ClearDgv.UseVisualStyleBackColor = True
        Me.Btn_FX3UReadCCEV_ClearDgv.Visible = False
        '
        'Dgv_FX3UReadCCEV
        '
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Dgv_FX3UReadCCEV.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle26
        Me.Dgv_FX3UReadCCEV.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle27.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle27.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle27.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle27.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle27.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle27.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_FX3UReadCCEV.DefaultCellStyle = DataGridViewCellStyle27
        Me.Dgv_FX3UReadCCEV.Location = New System.Drawing.Point(20, 100)
        Me.Dgv_FX3UReadCCEV.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Dgv_FX3UReadCCEV.Name = "Dgv_FX3UReadCCEV"
        Me.Dgv_FX3UReadCCEV.RowTemplate.Height = 24
        Me.Dgv_FX3UReadCCEV.Size = New System.Drawing.Size(700, 300)
        Me.Dgv_FX3UReadCCEV.TabIndex = 70
        '
        'TabPage_FX3UReadD8000
        '
        Me.TabPage_FX3UReadD8000.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_FX3UReadD8000.Controls.Add(Me.GpBox_FX3UReadSD)
        Me.TabPage_FX3UReadD8000.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_FX3UReadD8000.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPage_FX3UReadD8000.Name = "TabPage_FX3UReadD8000"
        Me.TabPage_FX3UReadD8000.Size = New System.Drawing.Size(752, 413)
        Me.TabPage_FX3UReadD8000.TabIndex = 16
        Me.TabPage_FX3UReadD8000.Text = "   D8000   "
        '
        'GpBox_FX3UReadSD
        '
        Me.GpBox_FX3UReadSD.BackColor = System.Drawing.SystemColors.Control
        Me.GpBox_FX3UReadSD.Controls.Add(Me.Txt_FX3UReadSD_Receive2)
        Me.GpBox_FX3UReadSD.Controls.Add(Me.Txt_FX3UReadSD_Receive)
        Me.GpBox_FX3UReadSD.Controls.Add(Me.Txt_FX3UReadSD_number)
        Me.GpBox_FX3UReadSD.Controls.Add(Me.Txt_FX3UReadSD_send)
        Me.GpBox_FX3UReadSD.Controls.Add(Me.Lbl_FX3UReadSD_CheckSum)
        Me.GpBox_FX3UReadSD.Controls.Add(Me.Lbl_FX3UReadSD_ETX)
        Me.GpBox_FX3UReadSD.Controls.Add(Me.Txt_FX3UReadSD_CheckSum)
        Me.GpBox_FX3UReadSD.Controls.Add(Me.Txt_FX3UReadSD_ETX)
        Me.GpBox_FX3UReadSD.Controls.Add(Me.NmrUD_FX3UReadSD_qty)
        Me.GpBox_FX3UReadSD.Controls.Add(Me.NmrUD_FX3UReadSD_Address)
        Me.GpBox_FX3UReadSD.Controls.Add(Me.Lbl_FX3UReadSD_qty)
        Me.GpBox_FX3UReadSD.Controls.Add(Me.Lbl_FX3UReadSD_Address)
        Me.GpBox_FX3UReadSD.Controls.Add(Me.Lbl_FX3UReadSD_Function)
        Me.GpBox_FX3UReadSD.Controls.Add(Me.Lbl_FX3UReadSD_STX)
        Me.GpBox_FX3UReadSD.Controls.Add(Me.Txt_FX3UReadSD_Function)
        Me.GpBox_FX3UReadSD.Controls.Add(Me.Txt_FX3UReadSD_STX)
        Me.GpBox_FX3UReadSD.Controls.Add(Me.Lbl_FX3UReadSD_SamplingSec)
        Me.GpBox_FX3UReadSD.Controls.Add(Me.NmrUD_FX3UReadSD_SamplingSec)
        Me.GpBox_FX3UReadSD.Controls.Add(Me.CheckBox_FX3UReadSD_Active)
        Me.GpBox_FX3UReadSD.Controls.Add(Me.Btn_FX3UReadSD)
        Me.GpBox_FX3UReadSD.Controls.Add(Me.Btn_FX3UReadSD_ClearDgv)
        Me.GpBox_FX3UReadSD.Controls.Add(Me.Dgv_FX3UReadSD)
        Me.GpBox_FX3UReadSD.Location = New System.Drawing.Point(8, 10)
        Me.GpBox_FX3UReadSD.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GpBox_FX3UReadSD.Name = "GpBox_FX3UReadSD"
        Me.GpBox_FX3UReadSD.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GpBox_FX3UReadSD.Size = New System.Drawing.Size(754, 409)
        Me.GpBox_FX3UReadSD.TabIndex = 76
        Me.GpBox_FX3UReadSD.TabStop = False
        Me.GpBox_FX3UReadSD.Text = "Read D8000~8511"
        '
        'Txt_FX3UReadSD_Receive2
        '
        Me.Txt_FX3UReadSD_Receive2.Location = New System.Drawing.Point(645, 62)
        Me.Txt_FX3UReadSD_Receive2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX3UReadSD_Receive2.Name = "Txt_FX3UReadSD_Receive2"
        Me.Txt_FX3UReadSD_Receive2.Size = New System.Drawing.Size(85, 22)
        Me.Txt_FX3UReadSD_Receive2.TabIndex = 166
        Me.Txt_FX3UReadSD_Receive2.Visible = False
        '
        'Txt_FX3UReadSD_Receive
        '
        Me.Txt_FX3UReadSD_Receive.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX3UReadSD_Receive.Location = New System.Drawing.Point(645, 45)
        Me.Txt_FX3UReadSD_Receive.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX3UReadSD_Receive.MaxLength = 2000
        Me.Txt_FX3UReadSD_Receive.Name = "Txt_FX3UReadSD_Receive"
        Me.Txt_FX3UReadSD_Receive.Size = New System.Drawing.Size(85, 26)
        Me.Txt_FX3UReadSD_Receive.TabIndex = 165
        Me.Txt_FX3UReadSD_Receive.Visible = False
        '
        'Txt_FX3UReadSD_number
        '
        Me.Txt_FX3UReadSD_number.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX3UReadSD_number.Location = New System.Drawing.Point(601, 18)
        Me.Txt_FX3UReadSD_number.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX3UReadSD_number.MaxLength = 2000
        Me.Txt_FX3UReadSD_number.Name = "Txt_FX3UReadSD_number"
        Me.Txt_FX3UReadSD_number.Size = New System.Drawing.Size(72, 26)
        Me.Txt_FX3UReadSD_number.TabIndex = 164
        Me.Txt_FX3UReadSD_number.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_FX3UReadSD_number.Visible = False
        '
        'Txt_FX3UReadSD_send
        '
        Me.Txt_FX3UReadSD_send.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX3UReadSD_send.Location = New System.Drawing.Point(645, 26)
        Me.Txt_FX3UReadSD_send.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX3UReadSD_send.MaxLength = 2000
        Me.Txt_FX3UReadSD_send.Name = "Txt_FX3UReadSD_send"
        Me.Txt_FX3UReadSD_send.Size = New System.Drawing.Size(85, 26)
        Me.Txt_FX3UReadSD_send.TabIndex = 163
        Me.Txt_FX3UReadSD_send.Visible = False
        '
        'Lbl_FX3UReadSD_CheckSum
        '
        Me.Lbl_FX3UReadSD_CheckSum.AutoSize = True
        Me.Lbl_FX3UReadSD_CheckSum.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX3UReadSD_CheckSum.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FX3UReadSD_CheckSum.Location = New System.Drawing.Point(282, 23)
        Me.Lbl_FX3UReadSD_CheckSum.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX3UReadSD_CheckSum.Name = "Lbl_FX3UReadSD_CheckSum"
        Me.Lbl_FX3UReadSD_CheckSum.Size = New System.Drawing.Size(72, 16)
        Me.Lbl_FX3UReadSD_CheckSum.TabIndex = 162
        Me.Lbl_FX3UReadSD_CheckSum.Text = "CheckSum"
        Me.Lbl_FX3UReadSD_CheckSum.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_FX3UReadSD_CheckSum.Visible = False
        '
        'Lbl_FX3UReadSD_ETX
        '
        Me.Lbl_FX3UReadSD_ETX.AutoSize = True
        Me.Lbl_FX3UReadSD_ETX.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX3UReadSD_ETX.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FX3UReadSD_ETX.Location = New System.Drawing.Point(230, 23)
        Me.Lbl_FX3UReadSD_ETX.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX3UReadSD_ETX.Name = "Lbl_FX3UReadSD_ETX"
        Me.Lbl_FX3UReadSD_ETX.Size = New System.Drawing.Size(40, 16)
        Me.Lbl_FX3UReadSD_ETX.TabIndex = 161
        Me.Lbl_FX3UReadSD_ETX.Text = "尾碼"
        Me.Lbl_FX3UReadSD_ETX.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_FX3UReadSD_ETX.Visible = False
        '
        'Txt_FX3UReadSD_CheckSum
        '
        Me.Txt_FX3UReadSD_CheckSum.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX3UReadSD_CheckSum.Location = New System.Drawing.Point(284, 46)
        Me.Txt_FX3UReadSD_CheckSum.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX3UReadSD_CheckSum.MaxLength = 2000
        Me.Txt_FX3UReadSD_CheckSum.Name = "Txt_FX3UReadSD_CheckSum"
        Me.Txt_FX3UReadSD_CheckSum.Size = New System.Drawing.Size(72, 22)
        Me.Txt_FX3UReadSD_CheckSum.TabIndex = 155
        Me.Txt_FX3UReadSD_CheckSum.Visible = False
        '
        'Txt_FX3UReadSD_ETX
        '
        Me.Txt_FX3UReadSD_ETX.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_FX3UReadSD_ETX.Enabled = False
        Me.Txt_FX3UReadSD_ETX.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX3UReadSD_ETX.Location = New System.Drawing.Point(232, 46)
        Me.Txt_FX3UReadSD_ETX.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX3UReadSD_ETX.Name = "Txt_FX3UReadSD_ETX"
        Me.Txt_FX3UReadSD_ETX.Size = New System.Drawing.Size(35, 22)
        Me.Txt_FX3UReadSD_ETX.TabIndex = 160
        Me.Txt_FX3UReadSD_ETX.Text = "03"
        Me.Txt_FX3UReadSD_ETX.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_FX3UReadSD_ETX.Visible = False
        '
        'NmrUD_FX3UReadSD_qty
        '
        Me.NmrUD_FX3UReadSD_qty.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_FX3UReadSD_qty.Location = New System.Drawing.Point(163, 46)
        Me.NmrUD_FX3UReadSD_qty.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_FX3UReadSD_qty.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NmrUD_FX3UReadSD_qty.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_FX3UReadSD_qty.Name = "NmrUD_FX3UReadSD_qty"
        Me.NmrUD_FX3UReadSD_qty.Size = New System.Drawing.Size(62, 22)
        Me.NmrUD_FX3UReadSD_qty.TabIndex = 159
        Me.NmrUD_FX3UReadSD_qty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_FX3UReadSD_qty.Value = New Decimal(New Integer() {127, 0, 0, 0})
        '
        'NmrUD_FX3UReadSD_Address
        '
        Me.NmrUD_FX3UReadSD_Address.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_FX3UReadSD_Address.Location = New System.Drawing.Point(93, 46)
        Me.NmrUD_FX3UReadSD_Address.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_FX3UReadSD_Address.Maximum = New Decimal(New Integer() {8255, 0, 0, 0})
        Me.NmrUD_FX3UReadSD_Address.Minimum = New Decimal(New Integer() {8000, 0, 0, 0})
        Me.NmrUD_FX3UReadSD_Address.Name = "NmrUD_FX3UReadSD_Address"
        Me.NmrUD_FX3UReadSD_Address.Size = New System.Drawing.Size(62, 22)
        Me.NmrUD_FX3UReadSD_Address.TabIndex = 158
        Me.NmrUD_FX3UReadSD_Address.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_FX3UReadSD_Address.Value = New Decimal(New Integer() {8000, 0, 0, 0})
        '
        'Lbl_FX3UReadSD_qty
        '
        Me.Lbl_FX3UReadSD_qty.AutoSize = True
        Me.Lbl_FX3UReadSD_qty.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX3UReadSD_qty.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FX3UReadSD_qty.Location = New System.Drawing.Point(161, 23)
        Me.Lbl_FX3UReadSD_qty.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX3UReadSD_qty.Name = "Lbl_FX3UReadSD_qty"
        Me.Lbl_FX3UReadSD_qty.Size = New System.Drawing.Size(29, 16)
        Me.Lbl_FX3UReadSD_qty.TabIndex = 157
        Me.Lbl_FX3UReadSD_qty.Text = "Qty"
        Me.Lbl_FX3UReadSD_qty.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_FX3UReadSD_Address
        '
        Me.Lbl_FX3UReadSD_Address.AutoSize = True
        Me.Lbl_FX3UReadSD_Address.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX3UReadSD_Address.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FX3UReadSD_Address.Location = New System.Drawing.Point(93, 23)
        Me.Lbl_FX3UReadSD_Address.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX3UReadSD_Address.Name = "Lbl_FX3UReadSD_Address"
        Me.Lbl_FX3UReadSD_Address.Size = New System.Drawing.Size(56, 16)
        Me.Lbl_FX3UReadSD_Address.TabIndex = 156
        Me.Lbl_FX3UReadSD_Address.Text = "Address"
        Me.Lbl_FX3UReadSD_Address.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_FX3UReadSD_Function
        '
        Me.Lbl_FX3UReadSD_Function.AutoSize = True
        Me.Lbl_FX3UReadSD_Function.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX3UReadSD_Function.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FX3UReadSD_Function.Location = New System.Drawing.Point(60, 23)
        Me.Lbl_FX3UReadSD_Function.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX3UReadSD_Function.Name = "Lbl_FX3UReadSD_Function"
        Me.Lbl_FX3UReadSD_Function.Size = New System.Drawing.Size(24, 16)
        Me.Lbl_FX3UReadSD_Function.TabIndex = 154
        Me.Lbl_FX3UReadSD_Function.Text = "讀"
        Me.Lbl_FX3UReadSD_Function.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_FX3UReadSD_Function.Visible = False
        '
        'Lbl_FX3UReadSD_STX
        '
        Me.Lbl_FX3UReadSD_STX.AutoSize = True
        Me.Lbl_FX3UReadSD_STX.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX3UReadSD_STX.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FX3UReadSD_STX.Location = New System.Drawing.Point(19, 23)
        Me.Lbl_FX3UReadSD_STX.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX3UReadSD_STX.Name = "Lbl_FX3UReadSD_STX"
        Me.Lbl_FX3UReadSD_STX.Size = New System.Drawing.Size(40, 16)
        Me.Lbl_FX3UReadSD_STX.TabIndex = 153
        Me.Lbl_FX3UReadSD_STX.Text = "頭碼"
        Me.Lbl_FX3UReadSD_STX.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_FX3UReadSD_STX.Visible = False
        '
        'Txt_FX3UReadSD_Function
        '
        Me.Txt_FX3UReadSD_Function.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX3UReadSD_Function.Location = New System.Drawing.Point(60, 46)
        Me.Txt_FX3UReadSD_Function.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX3UReadSD_Function.Name = "Txt_FX3UReadSD_Function"
        Me.Txt_FX3UReadSD_Function.ReadOnly = True
        Me.Txt_FX3UReadSD_Function.Size = New System.Drawing.Size(20, 22)
        Me.Txt_FX3UReadSD_Function.TabIndex = 152
        Me.Txt_FX3UReadSD_Function.Text = "0"
        Me.Txt_FX3UReadSD_Function.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_FX3UReadSD_Function.Visible = False
        '
        'Txt_FX3UReadSD_STX
        '
        Me.Txt_FX3UReadSD_STX.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_FX3UReadSD_STX.Enabled = False
        Me.Txt_FX3UReadSD_STX.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX3UReadSD_STX.Location = New System.Drawing.Point(19, 46)
        Me.Txt_FX3UReadSD_STX.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX3UReadSD_STX.Name = "Txt_FX3UReadSD_STX"
        Me.Txt_FX3UReadSD_STX.Size = New System.Drawing.Size(33, 22)
        Me.Txt_FX3UReadSD_STX.TabIndex = 151
        Me.Txt_FX3UReadSD_STX.Text = "02"
        Me.Txt_FX3UReadSD_STX.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_FX3UReadSD_STX.Visible = False
        '
        'Lbl_FX3UReadSD_SamplingSec
        '
        Me.Lbl_FX3UReadSD_SamplingSec.AutoSize = True
        Me.Lbl_FX3UReadSD_SamplingSec.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX3UReadSD_SamplingSec.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FX3UReadSD_SamplingSec.Location = New System.Drawing.Point(540, 20)
        Me.Lbl_FX3UReadSD_SamplingSec.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX3UReadSD_SamplingSec.Name = "Lbl_FX3UReadSD_SamplingSec"
        Me.Lbl_FX3UReadSD_SamplingSec.Size = New System.Drawing.Size(77, 32)
        Me.Lbl_FX3UReadSD_SamplingSec.TabIndex = 146
        Me.Lbl_FX3UReadSD_SamplingSec.Text = "Continuous " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Interval"
        Me.Lbl_FX3UReadSD_SamplingSec.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NmrUD_FX3UReadSD_SamplingSec
        '
        Me.NmrUD_FX3UReadSD_SamplingSec.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_FX3UReadSD_SamplingSec.Location = New System.Drawing.Point(540, 60)
        Me.NmrUD_FX3UReadSD_SamplingSec.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_FX3UReadSD_SamplingSec.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NmrUD_FX3UReadSD_SamplingSec.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_FX3UReadSD_SamplingSec.Name = "NmrUD_FX3UReadSD_SamplingSec"
        Me.NmrUD_FX3UReadSD_SamplingSec.Size = New System.Drawing.Size(58, 22)
        Me.NmrUD_FX3UReadSD_SamplingSec.TabIndex = 145
        Me.NmrUD_FX3UReadSD_SamplingSec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_FX3UReadSD_SamplingSec.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'CheckBox_FX3UReadSD_Active
        '
        Me.CheckBox_FX3UReadSD_Active.AutoSize = True
        Me.CheckBox_FX3UReadSD_Active.BackColor = System.Drawing.Color.Silver
        Me.CheckBox_FX3UReadSD_Active.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_FX3UReadSD_Active.Location = New System.Drawing.Point(440, 40)
        Me.CheckBox_FX3UReadSD_Active.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CheckBox_FX3UReadSD_Active.Name = "CheckBox_FX3UReadSD_Active"
        Me.CheckBox_FX3UReadSD_Active.Size = New System.Drawing.Size(92, 20)
        Me.CheckBox_FX3UReadSD_Active.TabIndex = 92
        Me.CheckBox_FX3UReadSD_Active.Text = "Continuous"
        Me.CheckBox_FX3UReadSD_Active.UseVisualStyleBackColor = False
        '
        'Btn_FX3UReadSD
        '
        Me.Btn_FX3UReadSD.AutoSize = True
        Me.Btn_FX3UReadSD.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_FX3UReadSD.Location = New System.Drawing.Point(360, 40)
        Me.Btn_FX3UReadSD.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_FX3UReadSD.Name = "Btn_FX3UReadSD"
        Me.Btn_FX3UReadSD.Size = New System.Drawing.Size(70, 26)
        Me.Btn_FX3UReadSD.TabIndex = 91
        Me.Btn_FX3UReadSD.Text = "Read"
        Me.Btn_FX3UReadSD.UseVisualStyleBackColor = True
        '
        'Btn_FX3UReadSD_ClearDgv
        '
        Me.Btn_FX3UReadSD_ClearDgv.AutoSize = True
        Me.Btn_FX3UReadSD_ClearDgv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_FX3UReadSD_ClearDgv.Location = New System.Drawing.Point(627, 377)
        Me.Btn_FX3UReadSD_ClearDgv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_FX3UReadSD_ClearDgv.Name = "Btn_FX3UReadSD_ClearDgv"
        Me.Btn_FX3UReadSD_ClearDgv.Size = New System.Drawing.Size(93, 26)
        Me.Btn_FX3UReadSD_ClearDgv.TabIndex = 71
        Me.Btn_FX3UReadSD_ClearDgv.Text = "Clear Record"
        Me.Btn_FX3UReadSD_ClearDgv.UseVisualStyleBackColor = True
        Me.Btn_FX3UReadSD_ClearDgv.Visible = False
        '
        'Dgv_FX3UReadSD
        '
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Dgv_FX3UReadSD.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle28
        Me.Dgv_FX3UReadSD.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle29.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle29.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle29.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle29.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle29.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle29.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_FX3UReadSD.DefaultCellStyle = DataGridViewCellStyle29
        Me.Dgv_FX3UReadSD.Location = New System.Drawing.Point(20, 100)
        Me.Dgv_FX3UReadSD.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Dgv_FX3UReadSD.Name = "Dgv_FX3UReadSD"
        Me.Dgv_FX3UReadSD.RowTemplate.Height = 24
        Me.Dgv_FX3UReadSD.Size = New System.Drawing.Size(700, 300)
        Me.Dgv_FX3UReadSD.TabIndex = 70
        '
        'TabPage_FX3UReadD
        '
        Me.TabPage_FX3UReadD.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_FX3UReadD.Controls.Add(Me.GpBox_FX3UReadD)
        Me.TabPage_FX3UReadD.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_FX3UReadD.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPage_FX3UReadD.Name = "TabPage_FX3UReadD"
        Me.TabPage_FX3UReadD.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPage_FX3UReadD.Size = New System.Drawing.Size(752, 413)
        Me.TabPage_FX3UReadD.TabIndex = 0
        Me.TabPage_FX3UReadD.Text = "   D   "
        '
        'GpBox_FX3UReadD
        '
        Me.GpBox_FX3UReadD.BackColor = System.Drawing.SystemColors.Control
        Me.GpBox_FX3UReadD.Controls.Add(Me.Btn_FX3UReadD_ClearDgv)
        Me.GpBox_FX3UReadD.Controls.Add(Me.Btn_FX3UReadD)
        Me.GpBox_FX3UReadD.Controls.Add(Me.GpBox_FX3USetD)
        Me.GpBox_FX3UReadD.Controls.Add(Me.Lbl_FX3UReadD_SamplingSec)
        Me.GpBox_FX3UReadD.Controls.Add(Me.NmrUD_FX3UReadD_SamplingSec)
        Me.GpBox_FX3UReadD.Controls.Add(Me.Txt_FX3UReadD_Receive)
        Me.GpBox_FX3UReadD.Controls.Add(Me.Txt_FX3UReadD_number)
        Me.GpBox_FX3UReadD.Controls.Add(Me.Txt_send_DD)
        Me.GpBox_FX3UReadD.Controls.Add(Me.Lbl_FX3UReadD_CheckSum)
        Me.GpBox_FX3UReadD.Controls.Add(Me.Lbl_FX3UReadD_ETX)
        Me.GpBox_FX3UReadD.Controls.Add(Me.Txt_FX3UReadD_CheckSum)
        Me.GpBox_FX3UReadD.Controls.Add(Me.Txt_FX3UReadD_ETX)
        Me.GpBox_FX3UReadD.Controls.Add(Me.NmrUD_FX3UReadD_qty)
        Me.GpBox_FX3UReadD.Controls.Add(Me.NmrUD_FX3UReadD_Address)
        Me.GpBox_FX3UReadD.Controls.Add(Me.CheckBox_FX3UReadD_Active)
        Me.GpBox_FX3UReadD.Controls.Add(Me.Lbl_FX3UReadD_qty)
        Me.GpBox_FX3UReadD.Controls.Add(Me.Lbl_FX3UReadD_Address)
        Me.GpBox_FX3UReadD.Controls.Add(Me.Lbl_FX3UReadD_Function)
        Me.GpBox_FX3UReadD.Controls.Add(Me.Lbl_FX3UReadD_STX)
        Me.GpBox_FX3UReadD.Controls.Add(Me.Txt_FX3UReadD_Function)
        Me.GpBox_FX3UReadD.Controls.Add(Me.Txt_FX3UReadD_STX)
        Me.GpBox_FX3UReadD.Controls.Add(Me.Dgv_FX3UReadD)
        Me.GpBox_FX3UReadD.Location = New System.Drawing.Point(8, 10)
        Me.GpBox_FX3UReadD.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GpBox_FX3UReadD.Name = "GpBox_FX3UReadD"
        Me.GpBox_FX3UReadD.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GpBox_FX3UReadD.Size = New System.Drawing.Size(754, 407)
        Me.GpBox_FX3UReadD.TabIndex = 70
        Me.GpBox_FX3UReadD.TabStop = False
        Me.GpBox_FX3UReadD.Text = "Read D"
        '
        'Btn_FX3UReadD_ClearDgv
        '
        Me.Btn_FX3UReadD_ClearDgv.AutoSize = True
        Me.Btn_FX3UReadD_ClearDgv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_FX3UReadD_ClearDgv.Location = New System.Drawing.Point(626, 371)
        Me.Btn_FX3UReadD_ClearDgv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_FX3UReadD_ClearDgv.Name = "Btn_FX3UReadD_ClearDgv"
        Me.Btn_FX3UReadD_ClearDgv.Size = New System.Drawing.Size(93, 26)
        Me.Btn_FX3UReadD_ClearDgv.TabIndex = 71
        Me.Btn_FX3UReadD_ClearDgv.Text = "Clear Record"
        Me.Btn_FX3UReadD_ClearDgv.UseVisualStyleBackColor = True
        Me.Btn_FX3UReadD_ClearDgv.Visible = False
        '
        'Btn_FX3UReadD
        '
        Me.Btn_FX3UReadD.AutoSize = True
        Me.Btn_FX3UReadD.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_FX3UReadD.Location = New System.Drawing.Point(300, 40)
        Me.Btn_FX3UReadD.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_FX3UReadD.Name = "Btn_FX3UReadD"
        Me.Btn_FX3UReadD.Size = New System.Drawing.Size(70, 26)
        Me.Btn_FX3UReadD.TabIndex = 91
        Me.Btn_FX3UReadD.Text = "Read"
        Me.Btn_FX3UReadD.UseVisualStyleBackColor = True
        '
        'GpBox_FX3USetD
        '
        Me.GpBox_FX3USetD.Controls.Add(Me.NmrUD_FX3USetDValue1Word)
        Me.GpBox_FX3USetD.Controls.Add(Me.Lbl_FX3USetDAddress)
        Me.GpBox_FX3USetD.Controls.Add(Me.Lbl_FX3USetDValue)
        Me.GpBox_FX3USetD.Controls.Add(Me.NmrUD_FX3USetDValue2Word)
        Me.GpBox_FX3USetD.Controls.Add(Me.Btn_FX3USetD)
        Me.GpBox_FX3USetD.Controls.Add(Me.NmrUD_FX3USetDAddress)
        Me.GpBox_FX3USetD.Controls.Add(Me.RdBtn_FX3USetD_1wordDec)
        Me.GpBox_FX3USetD.Controls.Add(Me.RdBtn_FX3USetD_2wordDec)
        Me.GpBox_FX3USetD.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GpBox_FX3USetD.Location = New System.Drawing.Point(475, 0)
        Me.GpBox_FX3USetD.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GpBox_FX3USetD.Name = "GpBox_FX3USetD"
        Me.GpBox_FX3USetD.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GpBox_FX3USetD.Size = New System.Drawing.Size(250, 95)
        Me.GpBox_FX3USetD.TabIndex = 161
        Me.GpBox_FX3USetD.TabStop = False
        '
        'NmrUD_FX3USetDValue1Word
        '
        Me.NmrUD_FX3USetDValue1Word.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_FX3USetDValue1Word.Location = New System.Drawing.Point(70, 40)
        Me.NmrUD_FX3USetDValue1Word.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_FX3USetDValue1Word.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NmrUD_FX3USetDValue1Word.Minimum = New Decimal(New Integer() {32768, 0, 0, -2147483648})
        Me.NmrUD_FX3USetDValue1Word.Name = "NmrUD_FX3USetDValue1Word"
        Me.NmrUD_FX3USetDValue1Word.Size = New System.Drawing.Size(100, 22)
        Me.NmrUD_FX3USetDValue1Word.TabIndex = 157
        Me.NmrUD_FX3USetDValue1Word.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_FX3USetDValue1Word.Value = New Decimal(New Integer() {12345, 0, 0, 0})
        '
        'Lbl_FX3USetDAddress
        '
        Me.Lbl_FX3USetDAddress.AutoSize = True
        Me.Lbl_FX3USetDAddress.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX3USetDAddress.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FX3USetDAddress.Location = New System.Drawing.Point(10, 25)
        Me.Lbl_FX3USetDAddress.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX3USetDAddress.Name = "Lbl_FX3USetDAddress"
        Me.Lbl_FX3USetDAddress.Size = New System.Drawing.Size(56, 16)
        Me.Lbl_FX3USetDAddress.TabIndex = 153
        Me.Lbl_FX3USetDAddress.Text = "Address"
        Me.Lbl_FX3USetDAddress.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_FX3USetDValue
        '
        Me.Lbl_FX3USetDValue.AutoSize = True
        Me.Lbl_FX3USetDValue.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX3USetDValue.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FX3USetDValue.Location = New System.Drawing.Point(75, 15)
        Me.Lbl_FX3USetDValue.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX3USetDValue.Name = "Lbl_FX3USetDValue"
        Me.Lbl_FX3USetDValue.Size = New System.Drawing.Size(64, 16)
        Me.Lbl_FX3USetDValue.TabIndex = 154
        Me.Lbl_FX3USetDValue.Text = "Set Value"
        Me.Lbl_FX3USetDValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NmrUD_FX3USetDValue2Word
        '
        Me.NmrUD_FX3USetDValue2Word.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_FX3USetDValue2Word.Location = New System.Drawing.Point(70, 65)
        Me.NmrUD_FX3USetDValue2Word.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_FX3USetDValue2Word.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.NmrUD_FX3USetDValue2Word.Minimum = New Decimal(New Integer() {-2147483648, 0, 0, -2147483648})
        Me.NmrUD_FX3USetDValue2Word.Name = "NmrUD_FX3USetDValue2Word"
        Me.NmrUD_FX3USetDValue2Word.Size = New System.Drawing.Size(100, 22)
        Me.NmrUD_FX3USetDValue2Word.TabIndex = 158
        Me.NmrUD_FX3USetDValue2Word.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_FX3USetDValue2Word.Value = New Decimal(New Integer() {1234567890, 0, 0, 0})
        Me.NmrUD_FX3USetDValue2Word.Visible = False
        '
        'Btn_FX3USetD
        '
        Me.Btn_FX3USetD.AutoSize = True
        Me.Btn_FX3USetD.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_FX3USetD.Location = New System.Drawing.Point(180, 15)
        Me.Btn_FX3USetD.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_FX3USetD.Name = "Btn_FX3USetD"
        Me.Btn_FX3USetD.Size = New System.Drawing.Size(50, 26)
        Me.Btn_FX3USetD.TabIndex = 155
        Me.Btn_FX3USetD.Text = "Write"
        Me.Btn_FX3USetD.UseVisualStyleBackColor = True
        '
        'NmrUD_FX3USetDAddress
        '
        Me.NmrUD_FX3USetDAddress.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_FX3USetDAddress.Location = New System.Drawing.Point(5, 50)
        Me.NmrUD_FX3USetDAddress.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_FX3USetDAddress.Maximum = New Decimal(New Integer() {7999, 0, 0, 0})
        Me.NmrUD_FX3USetDAddress.Name = "NmrUD_FX3USetDAddress"
        Me.NmrUD_FX3USetDAddress.Size = New System.Drawing.Size(62, 22)
        Me.NmrUD_FX3USetDAddress.TabIndex = 156
        Me.NmrUD_FX3USetDAddress.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RdBtn_FX3USetD_1wordDec
        '
        Me.RdBtn_FX3USetD_1wordDec.AutoSize = True
        Me.RdBtn_FX3USetD_1wordDec.Checked = True
        Me.RdBtn_FX3USetD_1wordDec.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RdBtn_FX3USetD_1wordDec.Location = New System.Drawing.Point(175, 40)
        Me.RdBtn_FX3USetD_1wordDec.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.RdBtn_FX3USetD_1wordDec.Name = "RdBtn_FX3USetD_1wordDec"
        Me.RdBtn_FX3USetD_1wordDec.Size = New System.Drawing.Size(64, 20)
        Me.RdBtn_FX3USetD_1wordDec.TabIndex = 159
        Me.RdBtn_FX3USetD_1wordDec.TabStop = True
        Me.RdBtn_FX3USetD_1wordDec.Text = "1 word"
        Me.RdBtn_FX3USetD_1wordDec.UseVisualStyleBackColor = True
        '
        'RdBtn_FX3USetD_2wordDec
        '
        Me.RdBtn_FX3USetD_2wordDec.AutoSize = True
        Me.RdBtn_FX3USetD_2wordDec.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RdBtn_FX3USetD_2wordDec.Location = New System.Drawing.Point(175, 65)
        Me.RdBtn_FX3USetD_2wordDec.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.RdBtn_FX3USetD_2wordDec.Name = "RdBtn_FX3USetD_2wordDec"
        Me.RdBtn_FX3USetD_2wordDec.Size = New System.Drawing.Size(64, 20)
        Me.RdBtn_FX3USetD_2wordDec.TabIndex = 160
        Me.RdBtn_FX3USetD_2wordDec.Text = "2 word"
        Me.RdBtn_FX3USetD_2wordDec.UseVisualStyleBackColor = True
        '
        'Lbl_FX3UReadD_SamplingSec
        '
        Me.Lbl_FX3UReadD_SamplingSec.AutoSize = True
        Me.Lbl_FX3UReadD_SamplingSec.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX3UReadD_SamplingSec.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FX3UReadD_SamplingSec.Location = New System.Drawing.Point(375, 37)
        Me.Lbl_FX3UReadD_SamplingSec.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX3UReadD_SamplingSec.Name = "Lbl_FX3UReadD_SamplingSec"
        Me.Lbl_FX3UReadD_SamplingSec.Size = New System.Drawing.Size(77, 32)
        Me.Lbl_FX3UReadD_SamplingSec.TabIndex = 142
        Me.Lbl_FX3UReadD_SamplingSec.Text = "Continuous " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Interval"
        Me.Lbl_FX3UReadD_SamplingSec.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NmrUD_FX3UReadD_SamplingSec
        '
        Me.NmrUD_FX3UReadD_SamplingSec.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_FX3UReadD_SamplingSec.Location = New System.Drawing.Point(375, 72)
        Me.NmrUD_FX3UReadD_SamplingSec.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_FX3UReadD_SamplingSec.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NmrUD_FX3UReadD_SamplingSec.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_FX3UReadD_SamplingSec.Name = "NmrUD_FX3UReadD_SamplingSec"
        Me.NmrUD_FX3UReadD_SamplingSec.Size = New System.Drawing.Size(58, 22)
        Me.NmrUD_FX3UReadD_SamplingSec.TabIndex = 141
        Me.NmrUD_FX3UReadD_SamplingSec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_FX3UReadD_SamplingSec.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Txt_FX3UReadD_Receive
        '
        Me.Txt_FX3UReadD_Receive.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX3UReadD_Receive.Location = New System.Drawing.Point(675, 126)
        Me.Txt_FX3UReadD_Receive.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX3UReadD_Receive.MaxLength = 2000
        Me.Txt_FX3UReadD_Receive.Name = "Txt_FX3UReadD_Receive"
        Me.Txt_FX3UReadD_Receive.Size = New System.Drawing.Size(65, 26)
        Me.Txt_FX3UReadD_Receive.TabIndex = 107
        Me.Txt_FX3UReadD_Receive.Visible = False
        '
        'Txt_FX3UReadD_number
        '
        Me.Txt_FX3UReadD_number.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX3UReadD_number.Location = New System.Drawing.Point(675, 151)
        Me.Txt_FX3UReadD_number.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX3UReadD_number.MaxLength = 2000
        Me.Txt_FX3UReadD_number.Name = "Txt_FX3UReadD_number"
        Me.Txt_FX3UReadD_number.Size = New System.Drawing.Size(65, 26)
        Me.Txt_FX3UReadD_number.TabIndex = 106
        Me.Txt_FX3UReadD_number.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_FX3UReadD_number.Visible = False
        '
        'Txt_send_DD
        '
        Me.Txt_send_DD.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_send_DD.Location = New System.Drawing.Point(675, 101)
        Me.Txt_send_DD.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_send_DD.MaxLength = 2000
        Me.Txt_send_DD.Name = "Txt_send_DD"
        Me.Txt_send_DD.Size = New System.Drawing.Size(65, 26)
        Me.Txt_send_DD.TabIndex = 82
        Me.Txt_send_DD.Visible = False
        '
        'Lbl_FX3UReadD_CheckSum
        '
        Me.Lbl_FX3UReadD_CheckSum.AutoSize = True
        Me.Lbl_FX3UReadD_CheckSum.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX3UReadD_CheckSum.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FX3UReadD_CheckSum.Location = New System.Drawing.Point(254, 23)
        Me.Lbl_FX3UReadD_CheckSum.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX3UReadD_CheckSum.Name = "Lbl_FX3UReadD_CheckSum"
        Me.Lbl_FX3UReadD_CheckSum.Size = New System.Drawing.Size(72, 16)
        Me.Lbl_FX3UReadD_CheckSum.TabIndex = 105
        Me.Lbl_FX3UReadD_CheckSum.Text = "CheckSum"
        Me.Lbl_FX3UReadD_CheckSum.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_FX3UReadD_CheckSum.Visible = False
        '
        'Lbl_FX3UReadD_ETX
        '
        Me.Lbl_FX3UReadD_ETX.AutoSize = True
        Me.Lbl_FX3UReadD_ETX.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX3UReadD_ETX.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FX3UReadD_ETX.Location = New System.Drawing.Point(210, 23)
        Me.Lbl_FX3UReadD_ETX.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX3UReadD_ETX.Name = "Lbl_FX3UReadD_ETX"
        Me.Lbl_FX3UReadD_ETX.Size = New System.Drawing.Size(40, 16)
        Me.Lbl_FX3UReadD_ETX.TabIndex = 104
        Me.Lbl_FX3UReadD_ETX.Text = "尾碼"
        Me.Lbl_FX3UReadD_ETX.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_FX3UReadD_ETX.Visible = False
        '
        'Txt_FX3UReadD_CheckSum
        '
        Me.Txt_FX3UReadD_CheckSum.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX3UReadD_CheckSum.Location = New System.Drawing.Point(257, 44)
        Me.Txt_FX3UReadD_CheckSum.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX3UReadD_CheckSum.MaxLength = 2000
        Me.Txt_FX3UReadD_CheckSum.Name = "Txt_FX3UReadD_CheckSum"
        Me.Txt_FX3UReadD_CheckSum.Size = New System.Drawing.Size(52, 22)
        Me.Txt_FX3UReadD_CheckSum.TabIndex = 82
        Me.Txt_FX3UReadD_CheckSum.Visible = False
        '
        'Txt_FX3UReadD_ETX
        '
        Me.Txt_FX3UReadD_ETX.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_FX3UReadD_ETX.Enabled = False
        Me.Txt_FX3UReadD_ETX.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX3UReadD_ETX.Location = New System.Drawing.Point(213, 44)
        Me.Txt_FX3UReadD_ETX.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX3UReadD_ETX.Name = "Txt_FX3UReadD_ETX"
        Me.Txt_FX3UReadD_ETX.Size = New System.Drawing.Size(35, 22)
        Me.Txt_FX3UReadD_ETX.TabIndex = 103
        Me.Txt_FX3UReadD_ETX.Text = "03"
        Me.Txt_FX3UReadD_ETX.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_FX3UReadD_ETX.Visible = False
        '
        'NmrUD_FX3UReadD_qty
        '
        Me.NmrUD_FX3UReadD_qty.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_FX3UReadD_qty.Location = New System.Drawing.Point(148, 44)
        Me.NmrUD_FX3UReadD_qty.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_FX3UReadD_qty.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.NmrUD_FX3UReadD_qty.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_FX3UReadD_qty.Name = "NmrUD_FX3UReadD_qty"
        Me.NmrUD_FX3UReadD_qty.Size = New System.Drawing.Size(62, 22)
        Me.NmrUD_FX3UReadD_qty.TabIndex = 102
        Me.NmrUD_FX3UReadD_qty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_FX3UReadD_qty.Value = New Decimal(New Integer() {30, 0, 0, 0})
        Me.NmrUD_FX3UReadD_qty.Visible = False
        '
        'NmrUD_FX3UReadD_Address
        '
        Me.NmrUD_FX3UReadD_Address.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_FX3UReadD_Address.Location = New System.Drawing.Point(93, 46)
        Me.NmrUD_FX3UReadD_Address.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_FX3UReadD_Address.Maximum = New Decimal(New Integer() {7970, 0, 0, 0})
        Me.NmrUD_FX3UReadD_Address.Name = "NmrUD_FX3UReadD_Address"
        Me.NmrUD_FX3UReadD_Address.Size = New System.Drawing.Size(62, 22)
        Me.NmrUD_FX3UReadD_Address.TabIndex = 101
        Me.NmrUD_FX3UReadD_Address.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CheckBox_FX3UReadD_Active
        '
        Me.CheckBox_FX3UReadD_Active.BackColor = System.Drawing.Color.Silver
        Me.CheckBox_FX3UReadD_Active.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_FX3UReadD_Active.Location = New System.Drawing.Point(370, 15)
        Me.CheckBox_FX3UReadD_Active.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CheckBox_FX3UReadD_Active.Name = "CheckBox_FX3UReadD_Active"
        Me.CheckBox_FX3UReadD_Active.Size = New System.Drawing.Size(92, 20)
        Me.CheckBox_FX3UReadD_Active.TabIndex = 92
        Me.CheckBox_FX3UReadD_Active.Text = "Continuous"
        Me.CheckBox_FX3UReadD_Active.UseVisualStyleBackColor = False
        '
        'Lbl_FX3UReadD_qty
        '
        Me.Lbl_FX3UReadD_qty.AutoSize = True
        Me.Lbl_FX3UReadD_qty.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX3UReadD_qty.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FX3UReadD_qty.Location = New System.Drawing.Point(148, 23)
        Me.Lbl_FX3UReadD_qty.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX3UReadD_qty.Name = "Lbl_FX3UReadD_qty"
        Me.Lbl_FX3UReadD_qty.Size = New System.Drawing.Size(29, 16)
        Me.Lbl_FX3UReadD_qty.TabIndex = 83
        Me.Lbl_FX3UReadD_qty.Text = "Qty"
        Me.Lbl_FX3UReadD_qty.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_FX3UReadD_qty.Visible = False
        '
        'Lbl_FX3UReadD_Address
        '
        Me.Lbl_FX3UReadD_Address.AutoSize = True
        Me.Lbl_FX3UReadD_Address.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX3UReadD_Address.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FX3UReadD_Address.Location = New System.Drawing.Point(93, 23)
        Me.Lbl_FX3UReadD_Address.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX3UReadD_Address.Name = "Lbl_FX3UReadD_Address"
        Me.Lbl_FX3UReadD_Address.Size = New System.Drawing.Size(56, 16)
        Me.Lbl_FX3UReadD_Address.TabIndex = 82
        Me.Lbl_FX3UReadD_Address.Text = "Address"
        Me.Lbl_FX3UReadD_Address.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_FX3UReadD_Function
        '
        Me.Lbl_FX3UReadD_Function.AutoSize = True
        Me.Lbl_FX3UReadD_Function.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX3UReadD_Function.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FX3UReadD_Function.Location = New System.Drawing.Point(57, 22)
        Me.Lbl_FX3UReadD_Function.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX3UReadD_Function.Name = "Lbl_FX3UReadD_Function"
        Me.Lbl_FX3UReadD_Function.Size = New System.Drawing.Size(24, 16)
        Me.Lbl_FX3UReadD_Function.TabIndex = 81
        Me.Lbl_FX3UReadD_Function.Text = "讀"
        Me.Lbl_FX3UReadD_Function.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_FX3UReadD_Function.Visible = False
        '
        'Lbl_FX3UReadD_STX
        '
        Me.Lbl_FX3UReadD_STX.AutoSize = True
        Me.Lbl_FX3UReadD_STX.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX3UReadD_STX.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FX3UReadD_STX.Location = New System.Drawing.Point(16, 22)
        Me.Lbl_FX3UReadD_STX.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX3UReadD_STX.Name = "Lbl_FX3UReadD_STX"
        Me.Lbl_FX3UReadD_STX.Size = New System.Drawing.Size(40, 16)
        Me.Lbl_FX3UReadD_STX.TabIndex = 80
        Me.Lbl_FX3UReadD_STX.Text = "頭碼"
        Me.Lbl_FX3UReadD_STX.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_FX3UReadD_STX.Visible = False
        '
        'Txt_FX3UReadD_Function
        '
        Me.Txt_FX3UReadD_Function.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX3UReadD_Function.Location = New System.Drawing.Point(52, 44)
        Me.Txt_FX3UReadD_Function.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX3UReadD_Function.Name = "Txt_FX3UReadD_Function"
        Me.Txt_FX3UReadD_Function.ReadOnly = True
        Me.Txt_FX3UReadD_Function.Size = New System.Drawing.Size(24, 22)
        Me.Txt_FX3UReadD_Function.TabIndex = 75
        Me.Txt_FX3UReadD_Function.Text = "E0"
        Me.Txt_FX3UReadD_Function.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_FX3UReadD_Function.Visible = False
        '
        'Txt_FX3UReadD_STX
        '
        Me.Txt_FX3UReadD_STX.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_FX3UReadD_STX.Enabled = False
        Me.Txt_FX3UReadD_STX.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX3UReadD_STX.Location = New System.Drawing.Point(16, 44)
        Me.Txt_FX3UReadD_STX.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX3UReadD_STX.Name = "Txt_FX3UReadD_STX"
        Me.Txt_FX3UReadD_STX.Size = New System.Drawing.Size(33, 22)
        Me.Txt_FX3UReadD_STX.TabIndex = 72
        Me.Txt_FX3UReadD_STX.Text = "02"
        Me.Txt_FX3UReadD_STX.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_FX3UReadD_STX.Visible = False
        '
        'Dgv_FX3UReadD
        '
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Dgv_FX3UReadD.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle30
        Me.Dgv_FX3UReadD.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
    End Sub

End Class
