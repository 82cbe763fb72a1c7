Partial Class Form_06_MitsubishiFX3U
    Inherits System.Windows.Forms.Form

    'WinForm 設計工具必要項
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'NmrUD_FX3UReadX_qty
        '
        Me.NmrUD_FX3UReadX_qty.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_FX3UReadX_qty.Location = New System.Drawing.Point(160, 44)
        Me.NmrUD_FX3UReadX_qty.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_FX3UReadX_qty.Maximum = New Decimal(New Integer() {32, 0, 0, 0})
        Me.NmrUD_FX3UReadX_qty.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_FX3UReadX_qty.Name = "NmrUD_FX3UReadX_qty"
        Me.NmrUD_FX3UReadX_qty.Size = New System.Drawing.Size(62, 22)
        Me.NmrUD_FX3UReadX_qty.TabIndex = 100
        Me.NmrUD_FX3UReadX_qty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_FX3UReadX_qty.Value = New Decimal(New Integer() {32, 0, 0, 0})
        Me.NmrUD_FX3UReadX_qty.Visible = False
        '
        'NmrUD_FX3UReadX_Address
        '
        Me.NmrUD_FX3UReadX_Address.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_FX3UReadX_Address.Location = New System.Drawing.Point(93, 44)
        Me.NmrUD_FX3UReadX_Address.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_FX3UReadX_Address.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NmrUD_FX3UReadX_Address.Name = "NmrUD_FX3UReadX_Address"
        Me.NmrUD_FX3UReadX_Address.Size = New System.Drawing.Size(62, 22)
        Me.NmrUD_FX3UReadX_Address.TabIndex = 99
        Me.NmrUD_FX3UReadX_Address.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_FX3UReadX_Address.Visible = False
        '
        'CheckBox_FX3UReadX_Active
        '
        Me.CheckBox_FX3UReadX_Active.AutoSize = True
        Me.CheckBox_FX3UReadX_Active.BackColor = System.Drawing.Color.Silver
        Me.CheckBox_FX3UReadX_Active.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_FX3UReadX_Active.Location = New System.Drawing.Point(440, 40)
        Me.CheckBox_FX3UReadX_Active.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CheckBox_FX3UReadX_Active.Name = "CheckBox_FX3UReadX_Active"
        Me.CheckBox_FX3UReadX_Active.Size = New System.Drawing.Size(92, 20)
        Me.CheckBox_FX3UReadX_Active.TabIndex = 92
        Me.CheckBox_FX3UReadX_Active.Text = "Continuous"
        Me.CheckBox_FX3UReadX_Active.UseVisualStyleBackColor = False
        '
        'Lbl_FX3UReadX_Qty
        '
        Me.Lbl_FX3UReadX_Qty.AutoSize = True
        Me.Lbl_FX3UReadX_Qty.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX3UReadX_Qty.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FX3UReadX_Qty.Location = New System.Drawing.Point(160, 23)
        Me.Lbl_FX3UReadX_Qty.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX3UReadX_Qty.Name = "Lbl_FX3UReadX_Qty"
        Me.Lbl_FX3UReadX_Qty.Size = New System.Drawing.Size(29, 16)
        Me.Lbl_FX3UReadX_Qty.TabIndex = 83
        Me.Lbl_FX3UReadX_Qty.Text = "Qty"
        Me.Lbl_FX3UReadX_Qty.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_FX3UReadX_Qty.Visible = False
        '
        'Lbl_FX3UReadX_Address
        '
        Me.Lbl_FX3UReadX_Address.AutoSize = True
        Me.Lbl_FX3UReadX_Address.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX3UReadX_Address.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FX3UReadX_Address.Location = New System.Drawing.Point(93, 23)
        Me.Lbl_FX3UReadX_Address.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX3UReadX_Address.Name = "Lbl_FX3UReadX_Address"
        Me.Lbl_FX3UReadX_Address.Size = New System.Drawing.Size(56, 16)
        Me.Lbl_FX3UReadX_Address.TabIndex = 82
        Me.Lbl_FX3UReadX_Address.Text = "Address"
        Me.Lbl_FX3UReadX_Address.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_FX3UReadX_Address.Visible = False
        '
        'Lbl_FX3UReadX_Function
        '
        Me.Lbl_FX3UReadX_Function.AutoSize = True
        Me.Lbl_FX3UReadX_Function.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX3UReadX_Function.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FX3UReadX_Function.Location = New System.Drawing.Point(62, 23)
        Me.Lbl_FX3UReadX_Function.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX3UReadX_Function.Name = "Lbl_FX3UReadX_Function"
        Me.Lbl_FX3UReadX_Function.Size = New System.Drawing.Size(24, 16)
        Me.Lbl_FX3UReadX_Function.TabIndex = 81
        Me.Lbl_FX3UReadX_Function.Text = "讀"
        Me.Lbl_FX3UReadX_Function.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_FX3UReadX_Function.Visible = False
        '
        'Txt_FX3UReadX_Funtion
        '
        Me.Txt_FX3UReadX_Funtion.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX3UReadX_Funtion.Location = New System.Drawing.Point(62, 44)
        Me.Txt_FX3UReadX_Funtion.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX3UReadX_Funtion.Name = "Txt_FX3UReadX_Funtion"
        Me.Txt_FX3UReadX_Funtion.ReadOnly = True
        Me.Txt_FX3UReadX_Funtion.Size = New System.Drawing.Size(30, 22)
        Me.Txt_FX3UReadX_Funtion.TabIndex = 75
        Me.Txt_FX3UReadX_Funtion.Text = "E0"
        Me.Txt_FX3UReadX_Funtion.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_FX3UReadX_Funtion.Visible = False
        '
        'Btn_FX3UReadX_ClearDgv
        '
        Me.Btn_FX3UReadX_ClearDgv.AutoSize = True
        Me.Btn_FX3UReadX_ClearDgv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_FX3UReadX_ClearDgv.Location = New System.Drawing.Point(627, 373)
        Me.Btn_FX3UReadX_ClearDgv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_FX3UReadX_ClearDgv.Name = "Btn_FX3UReadX_ClearDgv"
        Me.Btn_FX3UReadX_ClearDgv.Size = New System.Drawing.Size(93, 26)
        Me.Btn_FX3UReadX_ClearDgv.TabIndex = 71
        Me.Btn_FX3UReadX_ClearDgv.Text = "Clear Record"
        Me.Btn_FX3UReadX_ClearDgv.UseVisualStyleBackColor = True
        Me.Btn_FX3UReadX_ClearDgv.Visible = False
        '
        'Dgv_FX3UReadX
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Dgv_FX3UReadX.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.Dgv_FX3UReadX.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_FX3UReadX.DefaultCellStyle = DataGridViewCellStyle2
        Me.Dgv_FX3UReadX.Location = New System.Drawing.Point(20, 100)
        Me.Dgv_FX3UReadX.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Dgv_FX3UReadX.Name = "Dgv_FX3UReadX"
        Me.Dgv_FX3UReadX.RowTemplate.Height = 24
        Me.Dgv_FX3UReadX.Size = New System.Drawing.Size(700, 300)
        Me.Dgv_FX3UReadX.TabIndex = 70
        '
        'TabPage_FX3UReadY
        '
        Me.TabPage_FX3UReadY.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_FX3UReadY.Controls.Add(Me.GpBox_FX3UReadY)
        Me.TabPage_FX3UReadY.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_FX3UReadY.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPage_FX3UReadY.Name = "TabPage_FX3UReadY"
        Me.TabPage_FX3UReadY.Size = New System.Drawing.Size(752, 413)
        Me.TabPage_FX3UReadY.TabIndex = 6
        Me.TabPage_FX3UReadY.Text = "   Y   "
        '
        'GpBox_FX3UReadY
        '
        Me.GpBox_FX3UReadY.BackColor = System.Drawing.SystemColors.Control
        Me.GpBox_FX3UReadY.Controls.Add(Me.Btn_FX3UReadY_ClearDgv)
        Me.GpBox_FX3UReadY.Controls.Add(Me.Btn_FX3UReadY)
        Me.GpBox_FX3UReadY.Controls.Add(Me.Txt_FX3UReadY_Receive2)
        Me.GpBox_FX3UReadY.Controls.Add(Me.Txt_FX3UReadY_Receive)
        Me.GpBox_FX3UReadY.Controls.Add(Me.Txt_FX3UReadY_send)
        Me.GpBox_FX3UReadY.Controls.Add(Me.Txt_FX3UReadY_CheckSum)
        Me.GpBox_FX3UReadY.Controls.Add(Me.Label10)
        Me.GpBox_FX3UReadY.Controls.Add(Me.Label13)
        Me.GpBox_FX3UReadY.Controls.Add(Me.Label15)
        Me.GpBox_FX3UReadY.Controls.Add(Me.Label16)
        Me.GpBox_FX3UReadY.Controls.Add(Me.Label11)
        Me.GpBox_FX3UReadY.Controls.Add(Me.Label12)
        Me.GpBox_FX3UReadY.Controls.Add(Me.Txt_FX3UReadY_Function)
        Me.GpBox_FX3UReadY.Controls.Add(Me.Txt_FX3UReadY_STX)
        Me.GpBox_FX3UReadY.Controls.Add(Me.Lbl_FX3UReadY_SamplingSec)
        Me.GpBox_FX3UReadY.Controls.Add(Me.NmrUD_FX3UReadY_SamplingSec)
        Me.GpBox_FX3UReadY.Controls.Add(Me.NmrUD_FX3UReadY_qty)
        Me.GpBox_FX3UReadY.Controls.Add(Me.NmrUD_FX3UReadY_Address)
        Me.GpBox_FX3UReadY.Controls.Add(Me.CheckBox_FX3UReadY_Active)
        Me.GpBox_FX3UReadY.Controls.Add(Me.Txt_FX3UReadY_ETX)
        Me.GpBox_FX3UReadY.Controls.Add(Me.Dgv_FX3UReadY)
        Me.GpBox_FX3UReadY.Location = New System.Drawing.Point(8, 10)
        Me.GpBox_FX3UReadY.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GpBox_FX3UReadY.Name = "GpBox_FX3UReadY"
        Me.GpBox_FX3UReadY.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GpBox_FX3UReadY.Size = New System.Drawing.Size(742, 405)
        Me.GpBox_FX3UReadY.TabIndex = 73
        Me.GpBox_FX3UReadY.TabStop = False
        Me.GpBox_FX3UReadY.Text = "Read Y"
        '
        'Btn_FX3UReadY_ClearDgv
        '
        Me.Btn_FX3UReadY_ClearDgv.AutoSize = True
        Me.Btn_FX3UReadY_ClearDgv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_FX3UReadY_ClearDgv.Location = New System.Drawing.Point(627, 373)
        Me.Btn_FX3UReadY_ClearDgv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_FX3UReadY_ClearDgv.Name = "Btn_FX3UReadY_ClearDgv"
        Me.Btn_FX3UReadY_ClearDgv.Size = New System.Drawing.Size(93, 26)
        Me.Btn_FX3UReadY_ClearDgv.TabIndex = 71
        Me.Btn_FX3UReadY_ClearDgv.Text = "Clear Record"
        Me.Btn_FX3UReadY_ClearDgv.UseVisualStyleBackColor = True
        Me.Btn_FX3UReadY_ClearDgv.Visible = False
        '
        'Btn_FX3UReadY
        '
        Me.Btn_FX3UReadY.AutoSize = True
        Me.Btn_FX3UReadY.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_FX3UReadY.Location = New System.Drawing.Point(360, 40)
        Me.Btn_FX3UReadY.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_FX3UReadY.Name = "Btn_FX3UReadY"
        Me.Btn_FX3UReadY.Size = New System.Drawing.Size(70, 26)
        Me.Btn_FX3UReadY.TabIndex = 91
        Me.Btn_FX3UReadY.Text = "Read"
        Me.Btn_FX3UReadY.UseVisualStyleBackColor = True
        '
        'Txt_FX3UReadY_Receive2
        '
        Me.Txt_FX3UReadY_Receive2.Location = New System.Drawing.Point(691, 52)
        Me.Txt_FX3UReadY_Receive2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX3UReadY_Receive2.Name = "Txt_FX3UReadY_Receive2"
        Me.Txt_FX3UReadY_Receive2.Size = New System.Drawing.Size(97, 22)
        Me.Txt_FX3UReadY_Receive2.TabIndex = 171
        Me.Txt_FX3UReadY_Receive2.Visible = False
        '
        'Txt_FX3UReadY_Receive
        '
        Me.Txt_FX3UReadY_Receive.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX3UReadY_Receive.Location = New System.Drawing.Point(691, 35)
        Me.Txt_FX3UReadY_Receive.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX3UReadY_Receive.MaxLength = 2000
        Me.Txt_FX3UReadY_Receive.Name = "Txt_FX3UReadY_Receive"
        Me.Txt_FX3UReadY_Receive.Size = New System.Drawing.Size(97, 26)
        Me.Txt_FX3UReadY_Receive.TabIndex = 170
        Me.Txt_FX3UReadY_Receive.Visible = False
        '
        'Txt_FX3UReadY_send
        '
        Me.Txt_FX3UReadY_send.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX3UReadY_send.Location = New System.Drawing.Point(691, 16)
        Me.Txt_FX3UReadY_send.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX3UReadY_send.MaxLength = 2000
        Me.Txt_FX3UReadY_send.Name = "Txt_FX3UReadY_send"
        Me.Txt_FX3UReadY_send.Size = New System.Drawing.Size(97, 26)
        Me.Txt_FX3UReadY_send.TabIndex = 168
        Me.Txt_FX3UReadY_send.Visible = False
        '
        'Txt_FX3UReadY_CheckSum
        '
        Me.Txt_FX3UReadY_CheckSum.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX3UReadY_CheckSum.Location = New System.Drawing.Point(314, 42)
        Me.Txt_FX3UReadY_CheckSum.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX3UReadY_CheckSum.MaxLength = 2000
        Me.Txt_FX3UReadY_CheckSum.Name = "Txt_FX3UReadY_CheckSum"
        Me.Txt_FX3UReadY_CheckSum.Size = New System.Drawing.Size(72, 22)
        Me.Txt_FX3UReadY_CheckSum.TabIndex = 167
        Me.Txt_FX3UReadY_CheckSum.Visible = False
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
        Me.Label16.Location = New System.Drawing.Point(93, 21)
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
        'Txt_FX3UReadY_Function
        '
        Me.Txt_FX3UReadY_Function.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX3UReadY_Function.Location = New System.Drawing.Point(64, 42)
        Me.Txt_FX3UReadY_Function.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX3UReadY_Function.Name = "Txt_FX3UReadY_Function"
        Me.Txt_FX3UReadY_Function.ReadOnly = True
        Me.Txt_FX3UReadY_Function.Size = New System.Drawing.Size(25, 22)
        Me.Txt_FX3UReadY_Function.TabIndex = 160
        Me.Txt_FX3UReadY_Function.Text = "E0"
        Me.Txt_FX3UReadY_Function.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_FX3UReadY_Function.Visible = False
        '
        'Txt_FX3UReadY_STX
        '
        Me.Txt_FX3UReadY_STX.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_FX3UReadY_STX.Enabled = False
        Me.Txt_FX3UReadY_STX.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX3UReadY_STX.Location = New System.Drawing.Point(21, 42)
        Me.Txt_FX3UReadY_STX.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX3UReadY_STX.Name = "Txt_FX3UReadY_STX"
        Me.Txt_FX3UReadY_STX.Size = New System.Drawing.Size(33, 22)
        Me.Txt_FX3UReadY_STX.TabIndex = 159
        Me.Txt_FX3UReadY_STX.Text = "02"
        Me.Txt_FX3UReadY_STX.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_FX3UReadY_STX.Visible = False
        '
        'Lbl_FX3UReadY_SamplingSec
        '
        Me.Lbl_FX3UReadY_SamplingSec.AutoSize = True
        Me.Lbl_FX3UReadY_SamplingSec.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX3UReadY_SamplingSec.Location = New System.Drawing.Point(540, 20)
        Me.Lbl_FX3UReadY_SamplingSec.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX3UReadY_SamplingSec.Name = "Lbl_FX3UReadY_SamplingSec"
        Me.Lbl_FX3UReadY_SamplingSec.Size = New System.Drawing.Size(77, 32)
        Me.Lbl_FX3UReadY_SamplingSec.TabIndex = 146
        Me.Lbl_FX3UReadY_SamplingSec.Text = "Continuous " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Interval"
        Me.Lbl_FX3UReadY_SamplingSec.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NmrUD_FX3UReadY_SamplingSec
        '
        Me.NmrUD_FX3UReadY_SamplingSec.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_FX3UReadY_SamplingSec.Location = New System.Drawing.Point(540, 60)
        Me.NmrUD_FX3UReadY_SamplingSec.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_FX3UReadY_SamplingSec.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NmrUD_FX3UReadY_SamplingSec.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_FX3UReadY_SamplingSec.Name = "NmrUD_FX3UReadY_SamplingSec"
        Me.NmrUD_FX3UReadY_SamplingSec.Size = New System.Drawing.Size(58, 22)
        Me.NmrUD_FX3UReadY_SamplingSec.TabIndex = 145
        Me.NmrUD_FX3UReadY_SamplingSec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_FX3UReadY_SamplingSec.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NmrUD_FX3UReadY_qty
        '
        Me.NmrUD_FX3UReadY_qty.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_FX3UReadY_qty.Location = New System.Drawing.Point(181, 42)
        Me.NmrUD_FX3UReadY_qty.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_FX3UReadY_qty.Maximum = New Decimal(New Integer() {32, 0, 0, 0})
        Me.NmrUD_FX3UReadY_qty.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_FX3UReadY_qty.Name = "NmrUD_FX3UReadY_qty"
        Me.NmrUD_FX3UReadY_qty.Size = New System.Drawing.Size(62, 22)
        Me.NmrUD_FX3UReadY_qty.TabIndex = 100
        Me.NmrUD_FX3UReadY_qty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_FX3UReadY_qty.Value = New Decimal(New Integer() {32, 0, 0, 0})
        Me.NmrUD_FX3UReadY_qty.Visible = False
        '
        'NmrUD_FX3UReadY_Address
        '
        Me.NmrUD_FX3UReadY_Address.Enabled = False
        Me.NmrUD_FX3UReadY_Address.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_FX3UReadY_Address.Location = New System.Drawing.Point(93, 42)
        Me.NmrUD_FX3UReadY_Address.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_FX3UReadY_Address.Maximum = New Decimal(New Integer() {170, 0, 0, 0})
        Me.NmrUD_FX3UReadY_Address.Name = "NmrUD_FX3UReadY_Address"
        Me.NmrUD_FX3UReadY_Address.Size = New System.Drawing.Size(62, 22)
        Me.NmrUD_FX3UReadY_Address.TabIndex = 99
        Me.NmrUD_FX3UReadY_Address.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_FX3UReadY_Address.Visible = False
        '
        'CheckBox_FX3UReadY_Active
        '
        Me.CheckBox_FX3UReadY_Active.AutoSize = True
        Me.CheckBox_FX3UReadY_Active.BackColor = System.Drawing.Color.Silver
        Me.CheckBox_FX3UReadY_Active.Location = New System.Drawing.Point(440, 40)
        Me.CheckBox_FX3UReadY_Active.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CheckBox_FX3UReadY_Active.Name = "CheckBox_FX3UReadY_Active"
        Me.CheckBox_FX3UReadY_Active.Size = New System.Drawing.Size(92, 20)
        Me.CheckBox_FX3UReadY_Active.TabIndex = 92
        Me.CheckBox_FX3UReadY_Active.Text = "Continuous"
        Me.CheckBox_FX3UReadY_Active.UseVisualStyleBackColor = False
        '
        'Txt_FX3UReadY_ETX
        '
        Me.Txt_FX3UReadY_ETX.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX3UReadY_ETX.Location = New System.Drawing.Point(259, 42)
        Me.Txt_FX3UReadY_ETX.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX3UReadY_ETX.Name = "Txt_FX3UReadY_ETX"
        Me.Txt_FX3UReadY_ETX.ReadOnly = True
        Me.Txt_FX3UReadY_ETX.Size = New System.Drawing.Size(37, 22)
        Me.Txt_FX3UReadY_ETX.TabIndex = 75
        Me.Txt_FX3UReadY_ETX.Text = "03"
        Me.Txt_FX3UReadY_ETX.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_FX3UReadY_ETX.Visible = False
        '
        'Dgv_FX3UReadY
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Dgv_FX3UReadY.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle3
        Me.Dgv_FX3UReadY.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_FX3UReadY.DefaultCellStyle = DataGridViewCellStyle4
        Me.Dgv_FX3UReadY.Location = New System.Drawing.Point(20, 100)
        Me.Dgv_FX3UReadY.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Dgv_FX3UReadY.Name = "Dgv_FX3UReadY"
        Me.Dgv_FX3UReadY.RowTemplate.Height = 24
        Me.Dgv_FX3UReadY.Size = New System.Drawing.Size(700, 300)
        Me.Dgv_FX3UReadY.TabIndex = 70
        '
        'TabPage_FX3UReadT
        '
        Me.TabPage_FX3UReadT.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_FX3UReadT.Controls.Add(Me.GpBox_FX3uReadTbit)
        Me.TabPage_FX3UReadT.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_FX3UReadT.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPage_FX3UReadT.Name = "TabPage_FX3UReadT"
        Me.TabPage_FX3UReadT.Size = New System.Drawing.Size(752, 413)
        Me.TabPage_FX3UReadT.TabIndex = 10
        Me.TabPage_FX3UReadT.Text = "   T   "
        '
        'GpBox_FX3uReadTbit
        '
        Me.GpBox_FX3uReadTbit.BackColor = System.Drawing.SystemColors.Control
        Me.GpBox_FX3uReadTbit.Controls.Add(Me.Btn_FX3UReadTbit)
        Me.GpBox_FX3uReadTbit.Controls.Add(Me.Txt_FX3UReadTbit_Receive2)
        Me.GpBox_FX3uReadTbit.Controls.Add(Me.Txt_FX3UReadTbit_Receive)
        Me.GpBox_FX3uReadTbit.Controls.Add(Me.Txt_FX3UReadTbit_send)
        Me.GpBox_FX3uReadTbit.Controls.Add(Me.Lbl_FX3UReadTbit_CheckSum)
        Me.GpBox_FX3uReadTbit.Controls.Add(Me.Lbl_FX3UReadTbit_ETX)
        Me.GpBox_FX3uReadTbit.Controls.Add(Me.Txt_FX3UReadTbit_CheckSum)
        Me.GpBox_FX3uReadTbit.Controls.Add(Me.Txt_FX3UReadTbit_ETX)
        Me.GpBox_FX3uReadTbit.Controls.Add(Me.NmrUD_FX3UReadTbit_qty)
        Me.GpBox_FX3uReadTbit.Controls.Add(Me.NmrUD_FX3UReadTbit_Address)
        Me.GpBox_FX3uReadTbit.Controls.Add(Me.Lbl_FX3UReadTbit_qty)
        Me.GpBox_FX3uReadTbit.Controls.Add(Me.Lbl_FX_Address_TT)
        Me.GpBox_FX3uReadTbit.Controls.Add(Me.Lbl_FX_Read_TT)
        Me.GpBox_FX3uReadTbit.Controls.Add(Me.Lbl_FX_STX_TT)
        Me.GpBox_FX3uReadTbit.Controls.Add(Me.Txt_FX3UReadTbit_Function)
        Me.GpBox_FX3uReadTbit.Controls.Add(Me.Txt_FX3UReadTbit_STX)
        Me.GpBox_FX3uReadTbit.Controls.Add(Me.Lbl_FX3UReadTbit_SamplingSec)
        Me.GpBox_FX3uReadTbit.Controls.Add(Me.NmrUD_FX3UReadTbit_SamplingSec)
        Me.GpBox_FX3uReadTbit.Controls.Add(Me.CheckBox_FX3UReadTbit_Active)
        Me.GpBox_FX3uReadTbit.Controls.Add(Me.Btn_FX3UReadTbit_ClearDgv)
        Me.GpBox_FX3uReadTbit.Controls.Add(Me.Dgv_FX3UReadTbit)
        Me.GpBox_FX3uReadTbit.Location = New System.Drawing.Point(8, 10)
        Me.GpBox_FX3uReadTbit.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GpBox_FX3uReadTbit.Name = "GpBox_FX3uReadTbit"
        Me.GpBox_FX3uReadTbit.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GpBox_FX3uReadTbit.Size = New System.Drawing.Size(744, 403)
        Me.GpBox_FX3uReadTbit.TabIndex = 76
        Me.GpBox_FX3uReadTbit.TabStop = False
        Me.GpBox_FX3uReadTbit.Text = "Read T"
        '
        'Btn_FX3UReadTbit
        '
        Me.Btn_FX3UReadTbit.AutoSize = True
        Me.Btn_FX3UReadTbit.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_FX3UReadTbit.Location = New System.Drawing.Point(360, 40)
        Me.Btn_FX3UReadTbit.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_FX3UReadTbit.Name = "Btn_FX3UReadTbit"
        Me.Btn_FX3UReadTbit.Size = New System.Drawing.Size(70, 26)
        Me.Btn_FX3UReadTbit.TabIndex = 91
        Me.Btn_FX3UReadTbit.Text = "Read"
        Me.Btn_FX3UReadTbit.UseVisualStyleBackColor = True
        '
        'Txt_FX3UReadTbit_Receive2
        '
        Me.Txt_FX3UReadTbit_Receive2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX3UReadTbit_Receive2.Location = New System.Drawing.Point(648, 56)
        Me.Txt_FX3UReadTbit_Receive2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX3UReadTbit_Receive2.Name = "Txt_FX3UReadTbit_Receive2"
        Me.Txt_FX3UReadTbit_Receive2.Size = New System.Drawing.Size(83, 22)
        Me.Txt_FX3UReadTbit_Receive2.TabIndex = 166
        Me.Txt_FX3UReadTbit_Receive2.Visible = False
        '
        'Txt_FX3UReadTbit_Receive
        '
        Me.Txt_FX3UReadTbit_Receive.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX3UReadTbit_Receive.Location = New System.Drawing.Point(648, 39)
        Me.Txt_FX3UReadTbit_Receive.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX3UReadTbit_Receive.MaxLength = 2000
        Me.Txt_FX3UReadTbit_Receive.Name = "Txt_FX3UReadTbit_Receive"
        Me.Txt_FX3UReadTbit_Receive.Size = New System.Drawing.Size(83, 22)
        Me.Txt_FX3UReadTbit_Receive.TabIndex = 165
        Me.Txt_FX3UReadTbit_Receive.Visible = False
        '
        'Txt_FX3UReadTbit_send
        '
        Me.Txt_FX3UReadTbit_send.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX3UReadTbit_send.Location = New System.Drawing.Point(648, 20)
        Me.Txt_FX3UReadTbit_send.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX3UReadTbit_send.MaxLength = 2000
        Me.Txt_FX3UReadTbit_send.Name = "Txt_FX3UReadTbit_send"
        Me.Txt_FX3UReadTbit_send.Size = New System.Drawing.Size(83, 22)
        Me.Txt_FX3UReadTbit_send.TabIndex = 163
        Me.Txt_FX3UReadTbit_send.Visible = False
        '
        'Lbl_FX3UReadTbit_CheckSum
        '
        Me.Lbl_FX3UReadTbit_CheckSum.AutoSize = True
        Me.Lbl_FX3UReadTbit_CheckSum.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX3UReadTbit_CheckSum.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FX3UReadTbit_CheckSum.Location = New System.Drawing.Point(283, 23)
        Me.Lbl_FX3UReadTbit_CheckSum.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX3UReadTbit_CheckSum.Name = "Lbl_FX3UReadTbit_CheckSum"
        Me.Lbl_FX3UReadTbit_CheckSum.Size = New System.Drawing.Size(72, 16)
        Me.Lbl_FX3UReadTbit_CheckSum.TabIndex = 162
        Me.Lbl_FX3UReadTbit_CheckSum.Text = "CheckSum"
        Me.Lbl_FX3UReadTbit_CheckSum.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_FX3UReadTbit_CheckSum.Visible = False
        '
        'Lbl_FX3UReadTbit_ETX
        '
        Me.Lbl_FX3UReadTbit_ETX.AutoSize = True
        Me.Lbl_FX3UReadTbit_ETX.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX3UReadTbit_ETX.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FX3UReadTbit_ETX.Location = New System.Drawing.Point(231, 23)
        Me.Lbl_FX3UReadTbit_ETX.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX3UReadTbit_ETX.Name = "Lbl_FX3UReadTbit_ETX"
        Me.Lbl_FX3UReadTbit_ETX.Size = New System.Drawing.Size(40, 16)
        Me.Lbl_FX3UReadTbit_ETX.TabIndex = 161
        Me.Lbl_FX3UReadTbit_ETX.Text = "尾碼"
        Me.Lbl_FX3UReadTbit_ETX.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_FX3UReadTbit_ETX.Visible = False
        '
        'Txt_FX3UReadTbit_CheckSum
        '
        Me.Txt_FX3UReadTbit_CheckSum.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX3UReadTbit_CheckSum.Location = New System.Drawing.Point(285, 46)
        Me.Txt_FX3UReadTbit_CheckSum.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX3UReadTbit_CheckSum.MaxLength = 2000
        Me.Txt_FX3UReadTbit_CheckSum.Name = "Txt_FX3UReadTbit_CheckSum"
        Me.Txt_FX3UReadTbit_CheckSum.Size = New System.Drawing.Size(72, 22)
        Me.Txt_FX3UReadTbit_CheckSum.TabIndex = 155
        Me.Txt_FX3UReadTbit_CheckSum.Visible = False
        '
        'Txt_FX3UReadTbit_ETX
        '
        Me.Txt_FX3UReadTbit_ETX.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_FX3UReadTbit_ETX.Enabled = False
        Me.Txt_FX3UReadTbit_ETX.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX3UReadTbit_ETX.Location = New System.Drawing.Point(233, 46)
        Me.Txt_FX3UReadTbit_ETX.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX3UReadTbit_ETX.Name = "Txt_FX3UReadTbit_ETX"
        Me.Txt_FX3UReadTbit_ETX.Size = New System.Drawing.Size(35, 22)
        Me.Txt_FX3UReadTbit_ETX.TabIndex = 160
        Me.Txt_FX3UReadTbit_ETX.Text = "03"
        Me.Txt_FX3UReadTbit_ETX.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_FX3UReadTbit_ETX.Visible = False
        '
        'NmrUD_FX3UReadTbit_qty
        '
        Me.NmrUD_FX3UReadTbit_qty.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_FX3UReadTbit_qty.Location = New System.Drawing.Point(163, 46)
        Me.NmrUD_FX3UReadTbit_qty.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_FX3UReadTbit_qty.Maximum = New Decimal(New Integer() {64, 0, 0, 0})
        Me.NmrUD_FX3UReadTbit_qty.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_FX3UReadTbit_qty.Name = "NmrUD_FX3UReadTbit_qty"
        Me.NmrUD_FX3UReadTbit_qty.Size = New System.Drawing.Size(62, 22)
        Me.NmrUD_FX3UReadTbit_qty.TabIndex = 159
        Me.NmrUD_FX3UReadTbit_qty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_FX3UReadTbit_qty.Value = New Decimal(New Integer() {64, 0, 0, 0})
        Me.NmrUD_FX3UReadTbit_qty.Visible = False
        '
        'NmrUD_FX3UReadTbit_Address
        '
        Me.NmrUD_FX3UReadTbit_Address.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_FX3UReadTbit_Address.Location = New System.Drawing.Point(93, 46)
        Me.NmrUD_FX3UReadTbit_Address.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_FX3UReadTbit_Address.Maximum = New Decimal(New Integer() {7600, 0, 0, 0})
        Me.NmrUD_FX3UReadTbit_Address.Name = "NmrUD_FX3UReadTbit_Address"
        Me.NmrUD_FX3UReadTbit_Address.Size = New System.Drawing.Size(62, 22)
        Me.NmrUD_FX3UReadTbit_Address.TabIndex = 158
        Me.NmrUD_FX3UReadTbit_Address.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_FX3UReadTbit_Address.Visible = False
        '
        'Lbl_FX3UReadTbit_qty
        '
        Me.Lbl_FX3UReadTbit_qty.AutoSize = True
        Me.Lbl_FX3UReadTbit_qty.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX3UReadTbit_qty.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FX3UReadTbit_qty.Location = New System.Drawing.Point(161, 23)
        Me.Lbl_FX3UReadTbit_qty.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX3UReadTbit_qty.Name = "Lbl_FX3UReadTbit_qty"
        Me.Lbl_FX3UReadTbit_qty.Size = New System.Drawing.Size(29, 16)
        Me.Lbl_FX3UReadTbit_qty.TabIndex = 157
        Me.Lbl_FX3UReadTbit_qty.Text = "Qty"
        Me.Lbl_FX3UReadTbit_qty.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_FX3UReadTbit_qty.Visible = False
        '
        'Lbl_FX_Address_TT
        '
        Me.Lbl_FX_Address_TT.AutoSize = True
        Me.Lbl_FX_Address_TT.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX_Address_TT.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FX_Address_TT.Location = New System.Drawing.Point(93, 23)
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
        'Txt_FX3UReadTbit_Function
        '
        Me.Txt_FX3UReadTbit_Function.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX3UReadTbit_Function.Location = New System.Drawing.Point(60, 46)
        Me.Txt_FX3UReadTbit_Function.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX3UReadTbit_Function.Name = "Txt_FX3UReadTbit_Function"
        Me.Txt_FX3UReadTbit_Function.ReadOnly = True
        Me.Txt_FX3UReadTbit_Function.Size = New System.Drawing.Size(20, 22)
        Me.Txt_FX3UReadTbit_Function.TabIndex = 152
        Me.Txt_FX3UReadTbit_Function.Text = "0"
        Me.Txt_FX3UReadTbit_Function.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_FX3UReadTbit_Function.Visible = False
        '
        'Txt_FX3UReadTbit_STX
        '
        Me.Txt_FX3UReadTbit_STX.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_FX3UReadTbit_STX.Enabled = False
        Me.Txt_FX3UReadTbit_STX.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX3UReadTbit_STX.Location = New System.Drawing.Point(19, 46)
        Me.Txt_FX3UReadTbit_STX.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX3UReadTbit_STX.Name = "Txt_FX3UReadTbit_STX"
        Me.Txt_FX3UReadTbit_STX.Size = New System.Drawing.Size(33, 22)
        Me.Txt_FX3UReadTbit_STX.TabIndex = 151
        Me.Txt_FX3UReadTbit_STX.Text = "02"
        Me.Txt_FX3UReadTbit_STX.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_FX3UReadTbit_STX.Visible = False
        '
        'Lbl_FX3UReadTbit_SamplingSec
        '
        Me.Lbl_FX3UReadTbit_SamplingSec.AutoSize = True
        Me.Lbl_FX3UReadTbit_SamplingSec.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX3UReadTbit_SamplingSec.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FX3UReadTbit_SamplingSec.Location = New System.Drawing.Point(540, 20)
        Me.Lbl_FX3UReadTbit_SamplingSec.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX3UReadTbit_SamplingSec.Name = "Lbl_FX3UReadTbit_SamplingSec"
        Me.Lbl_FX3UReadTbit_SamplingSec.Size = New System.Drawing.Size(77, 32)
        Me.Lbl_FX3UReadTbit_SamplingSec.TabIndex = 146
        Me.Lbl_FX3UReadTbit_SamplingSec.Text = "Continuous " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Interval"
        Me.Lbl_FX3UReadTbit_SamplingSec.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NmrUD_FX3UReadTbit_SamplingSec
        '
        Me.NmrUD_FX3UReadTbit_SamplingSec.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_FX3UReadTbit_SamplingSec.Location = New System.Drawing.Point(540, 60)
        Me.NmrUD_FX3UReadTbit_SamplingSec.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_FX3UReadTbit_SamplingSec.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NmrUD_FX3UReadTbit_SamplingSec.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_FX3UReadTbit_SamplingSec.Name = "NmrUD_FX3UReadTbit_SamplingSec"
        Me.NmrUD_FX3UReadTbit_SamplingSec.Size = New System.Drawing.Size(58, 22)
        Me.NmrUD_FX3UReadTbit_SamplingSec.TabIndex = 145
        Me.NmrUD_FX3UReadTbit_SamplingSec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_FX3UReadTbit_SamplingSec.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'CheckBox_FX3UReadTbit_Active
        '
        Me.CheckBox_FX3UReadTbit_Active.AutoSize = True
        Me.CheckBox_FX3UReadTbit_Active.BackColor = System.Drawing.Color.Silver
        Me.CheckBox_FX3UReadTbit_Active.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_FX3UReadTbit_Active.Location = New System.Drawing.Point(440, 40)
        Me.CheckBox_FX3UReadTbit_Active.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CheckBox_FX3UReadTbit_Active.Name = "CheckBox_FX3UReadTbit_Active"
        Me.CheckBox_FX3UReadTbit_Active.Size = New System.Drawing.Size(92, 20)
        Me.CheckBox_FX3UReadTbit_Active.TabIndex = 92
        Me.CheckBox_FX3UReadTbit_Active.Text = "Continuous"
        Me.CheckBox_FX3UReadTbit_Active.UseVisualStyleBackColor = False
        '
        'Btn_FX3UReadTbit_ClearDgv
        '
        Me.Btn_FX3UReadTbit_ClearDgv.AutoSize = True
        Me.Btn_FX3UReadTbit_ClearDgv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_FX3UReadTbit_ClearDgv.Location = New System.Drawing.Point(627, 373)
        Me.Btn_FX3UReadTbit_ClearDgv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_FX3UReadTbit_ClearDgv.Name = "Btn_FX3UReadTbit_ClearDgv"
        Me.Btn_FX3UReadTbit_ClearDgv.Size = New System.Drawing.Size(93, 26)
        Me.Btn_FX3UReadTbit_ClearDgv.TabIndex = 71
        Me.Btn_FX3UReadTbit_ClearDgv.Text = "Clear Record"
        Me.Btn_FX3UReadTbit_ClearDgv.UseVisualStyleBackColor = True
        Me.Btn_FX3UReadTbit_ClearDgv.Visible = False
        '
        'Dgv_FX3UReadTbit
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Dgv_FX3UReadTbit.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.Dgv_FX3UReadTbit.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_FX3UReadTbit.DefaultCellStyle = DataGridViewCellStyle6
        Me.Dgv_FX3UReadTbit.Location = New System.Drawing.Point(20, 100)
        Me.Dgv_FX3UReadTbit.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Dgv_FX3UReadTbit.Name = "Dgv_FX3UReadTbit"
        Me.Dgv_FX3UReadTbit.RowTemplate.Height = 24
        Me.Dgv_FX3UReadTbit.Size = New System.Drawing.Size(700, 300)
        Me.Dgv_FX3UReadTbit.TabIndex = 70
        '
        'TabPage_FX3UReadM
        '
        Me.TabPage_FX3UReadM.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_FX3UReadM.Controls.Add(Me.GpBox_FX3UReadM)
        Me.TabPage_FX3UReadM.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_FX3UReadM.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPage_FX3UReadM.Name = "TabPage_FX3UReadM"
        Me.TabPage_FX3UReadM.Size = New System.Drawing.Size(752, 413)
        Me.TabPage_FX3UReadM.TabIndex = 3
        Me.TabPage_FX3UReadM.Text = "   M   "
        '
        'GpBox_FX3UReadM
        '
        Me.GpBox_FX3UReadM.BackColor = System.Drawing.SystemColors.Control
        Me.GpBox_FX3UReadM.Controls.Add(Me.GpBox4_FX3USetM)
        Me.GpBox_FX3UReadM.Controls.Add(Me.Btn_FX3UReadM)
        Me.GpBox_FX3UReadM.Controls.Add(Me.Txt_FX3UReadM_Receive2)
        Me.GpBox_FX3UReadM.Controls.Add(Me.Txt_FX3UReadM_Receive)
        Me.GpBox_FX3UReadM.Controls.Add(Me.Txt_FX3UReadM_send)
        Me.GpBox_FX3UReadM.Controls.Add(Me.Label1)
        Me.GpBox_FX3UReadM.Controls.Add(Me.Label3)
        Me.GpBox_FX3UReadM.Controls.Add(Me.Txt_FX3UReadM_CheckSum)
        Me.GpBox_FX3UReadM.Controls.Add(Me.Txt_FX3UReadM_ETX)
        Me.GpBox_FX3UReadM.Controls.Add(Me.NmrUD_FX3UReadM_qty)
        Me.GpBox_FX3UReadM.Controls.Add(Me.NmrUD_FX3UReadM_Address)
        Me.GpBox_FX3UReadM.Controls.Add(Me.Label5)
        Me.GpBox_FX3UReadM.Controls.Add(Me.Label6)
        Me.GpBox_FX3UReadM.Controls.Add(Me.Label7)
        Me.GpBox_FX3UReadM.Controls.Add(Me.Label9)
        Me.GpBox_FX3UReadM.Controls.Add(Me.Txt_FX3UReadM_Function)
        Me.GpBox_FX3UReadM.Controls.Add(Me.Txt_FX3UReadM_STX)
        Me.GpBox_FX3UReadM.Controls.Add(Me.Lbl_FX3UReadM__SamplingSec)
        Me.GpBox_FX3UReadM.Controls.Add(Me.NmrUD_FX3UReadM_SamplingSec)
        Me.GpBox_FX3UReadM.Controls.Add(Me.CheckBox_FX3UReadM_Active)
        Me.GpBox_FX3UReadM.Controls.Add(Me.Btn_FX3UReadM_ClearDgv)
        Me.GpBox_FX3UReadM.Controls.Add(Me.Dgv_FX3UReadM)
        Me.GpBox_FX3UReadM.Location = New System.Drawing.Point(8, 10)
        Me.GpBox_FX3UReadM.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GpBox_FX3UReadM.Name = "GpBox_FX3UReadM"
        Me.GpBox_FX3UReadM.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GpBox_FX3UReadM.Size = New System.Drawing.Size(743, 403)
        Me.GpBox_FX3UReadM.TabIndex = 74
        Me.GpBox_FX3UReadM.TabStop = False
        Me.GpBox_FX3UReadM.Text = "Read M"
        '
        'GpBox4_FX3USetM
        '
        Me.GpBox4_FX3USetM.Controls.Add(Me.Btn_FX3U_SetM_OFF)
        Me.GpBox4_FX3USetM.Controls.Add(Me.Btn_FX3U_SetM_ON)
        Me.GpBox4_FX3USetM.Controls.Add(Me.NmrUD_FX3USetMAddress)
        Me.GpBox4_FX3USetM.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GpBox4_FX3USetM.Location = New System.Drawing.Point(612, 9)
        Me.GpBox4_FX3USetM.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GpBox4_FX3USetM.Name = "GpBox4_FX3USetM"
        Me.GpBox4_FX3USetM.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GpBox4_FX3USetM.Size = New System.Drawing.Size(127, 73)
        Me.GpBox4_FX3USetM.TabIndex = 170
        Me.GpBox4_FX3USetM.TabStop = False
        Me.GpBox4_FX3USetM.Text = "Set Address"
        '
        'Btn_FX3U_SetM_OFF
        '
        Me.Btn_FX3U_SetM_OFF.AutoSize = True
        Me.Btn_FX3U_SetM_OFF.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_FX3U_SetM_OFF.Location = New System.Drawing.Point(80, 45)
        Me.Btn_FX3U_SetM_OFF.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_FX3U_SetM_OFF.Name = "Btn_FX3U_SetM_OFF"
        Me.Btn_FX3U_SetM_OFF.Size = New System.Drawing.Size(44, 27)
        Me.Btn_FX3U_SetM_OFF.TabIndex = 165
        Me.Btn_FX3U_SetM_OFF.Text = "OFF"
        Me.Btn_FX3U_SetM_OFF.UseVisualStyleBackColor = True
        '
        'Btn_FX3U_SetM_ON
        '
        Me.Btn_FX3U_SetM_ON.AutoSize = True
        Me.Btn_FX3U_SetM_ON.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_FX3U_SetM_ON.Location = New System.Drawing.Point(80, 15)
        Me.Btn_FX3U_SetM_ON.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_FX3U_SetM_ON.Name = "Btn_FX3U_SetM_ON"
        Me.Btn_FX3U_SetM_ON.Size = New System.Drawing.Size(44, 27)
        Me.Btn_FX3U_SetM_ON.TabIndex = 163
        Me.Btn_FX3U_SetM_ON.Text = "ON"
        Me.Btn_FX3U_SetM_ON.UseVisualStyleBackColor = True
        '
        'NmrUD_FX3USetMAddress
        '
        Me.NmrUD_FX3USetMAddress.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_FX3USetMAddress.Location = New System.Drawing.Point(9, 31)
        Me.NmrUD_FX3USetMAddress.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_FX3USetMAddress.Maximum = New Decimal(New Integer() {7679, 0, 0, 0})
        Me.NmrUD_FX3USetMAddress.Name = "NmrUD_FX3USetMAddress"
        Me.NmrUD_FX3USetMAddress.Size = New System.Drawing.Size(62, 22)
        Me.NmrUD_FX3USetMAddress.TabIndex = 164
        Me.NmrUD_FX3USetMAddress.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Btn_FX3UReadM
        '
        Me.Btn_FX3UReadM.AutoSize = True
        Me.Btn_FX3UReadM.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_FX3UReadM.Location = New System.Drawing.Point(360, 40)
        Me.Btn_FX3UReadM.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_FX3UReadM.Name = "Btn_FX3UReadM"
        Me.Btn_FX3UReadM.Size = New System.Drawing.Size(70, 26)
        Me.Btn_FX3UReadM.TabIndex = 91
        Me.Btn_FX3UReadM.Text = "Read"
        Me.Btn_FX3UReadM.UseVisualStyleBackColor = True
        '
        'Txt_FX3UReadM_Receive2
        '
        Me.Txt_FX3UReadM_Receive2.Location = New System.Drawing.Point(790, 53)
        Me.Txt_FX3UReadM_Receive2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX3UReadM_Receive2.Name = "Txt_FX3UReadM_Receive2"
        Me.Txt_FX3UReadM_Receive2.Size = New System.Drawing.Size(82, 22)
        Me.Txt_FX3UReadM_Receive2.TabIndex = 166
        Me.Txt_FX3UReadM_Receive2.Visible = False
        '
        'Txt_FX3UReadM_Receive
        '
        Me.Txt_FX3UReadM_Receive.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX3UReadM_Receive.Location = New System.Drawing.Point(790, 36)
        Me.Txt_FX3UReadM_Receive.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX3UReadM_Receive.MaxLength = 2000
        Me.Txt_FX3UReadM_Receive.Name = "Txt_FX3UReadM_Receive"
        Me.Txt_FX3UReadM_Receive.Size = New System.Drawing.Size(82, 26)
        Me.Txt_FX3UReadM_Receive.TabIndex = 165
        Me.Txt_FX3UReadM_Receive.Visible = False
        '
        'Txt_FX3UReadM_send
        '
        Me.Txt_FX3UReadM_send.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX3UReadM_send.Location = New System.Drawing.Point(790, 17)
        Me.Txt_FX3UReadM_send.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX3UReadM_send.MaxLength = 2000
    End Sub

End Class
