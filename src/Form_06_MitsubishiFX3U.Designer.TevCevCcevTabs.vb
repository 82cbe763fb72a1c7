Partial Class Form_06_MitsubishiFX3U
    Inherits System.Windows.Forms.Form

    'NOTE: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請勿使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim DataGridViewCellStyle85 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle86 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle87 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle88 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.GpBox_FX3UReadTEV.Controls.Add(Me.Txt_FX3UReadTEV_ETX)
        Me.GpBox_FX3UReadTEV.Controls.Add(Me.NmrUD_FX3UReadTEV_qty)
        Me.GpBox_FX3UReadTEV.Controls.Add(Me.NmrUD_FX3UReadTEV_Address)
        Me.GpBox_FX3UReadTEV.Controls.Add(Me.Lbl_FX3UReadTEV_qty)
        Me.GpBox_FX3UReadTEV.Controls.Add(Me.Lbl_FX3UReadTEV_Address)
        Me.GpBox_FX3UReadTEV.Controls.Add(Me.Lbl_FX3UReadTEV_Function)
        Me.GpBox_FX3UReadTEV.Controls.Add(Me.Lbl_FX3UReadTEV_STX)
        Me.GpBox_FX3UReadTEV.Controls.Add(Me.Txt_FX3UReadTEV_Read)
        Me.GpBox_FX3UReadTEV.Controls.Add(Me.Txt_FX3UReadTEV_STX)
        Me.GpBox_FX3UReadTEV.Controls.Add(Me.Lbl_FX3UReadTEV_SamplingSec)
        Me.GpBox_FX3UReadTEV.Controls.Add(Me.NmrUD_FX3UReadTEV_SamplingSec)
        Me.GpBox_FX3UReadTEV.Controls.Add(Me.CheckBox_FX3UReadTEV_Active)
        Me.GpBox_FX3UReadTEV.Controls.Add(Me.Btn_FX3UReadTEV_ClearDgv)
        Me.GpBox_FX3UReadTEV.Controls.Add(Me.Dgv_FX3UReadTEV)
        Me.GpBox_FX3UReadTEV.Location = New System.Drawing.Point(8, 10)
        Me.GpBox_FX3UReadTEV.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GpBox_FX3UReadTEV.Name = "GpBox_FX3UReadTEV"
        Me.GpBox_FX3UReadTEV.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GpBox_FX3UReadTEV.Size = New System.Drawing.Size(754, 409)
        Me.GpBox_FX3UReadTEV.TabIndex = 77
        Me.GpBox_FX3UReadTEV.TabStop = False
        Me.GpBox_FX3UReadTEV.Text = "Read T  Elapsed value"
        '
        'Txt_FX3UReadTEV_number
        '
        Me.Txt_FX3UReadTEV_number.Location = New System.Drawing.Point(800, 52)
        Me.Txt_FX3UReadTEV_number.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX3UReadTEV_number.Name = "Txt_FX3UReadTEV_number"
        Me.Txt_FX3UReadTEV_number.Size = New System.Drawing.Size(72, 22)
        Me.Txt_FX3UReadTEV_number.TabIndex = 167
        Me.Txt_FX3UReadTEV_number.Visible = False
        '
        'Btn_FX3UReadTEV
        '
        Me.Btn_FX3UReadTEV.AutoSize = True
        Me.Btn_FX3UReadTEV.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_FX3UReadTEV.Location = New System.Drawing.Point(360, 40)
        Me.Btn_FX3UReadTEV.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_FX3UReadTEV.Name = "Btn_FX3UReadTEV"
        Me.Btn_FX3UReadTEV.Size = New System.Drawing.Size(70, 26)
        Me.Btn_FX3UReadTEV.TabIndex = 91
        Me.Btn_FX3UReadTEV.Text = "Read"
        Me.Btn_FX3UReadTEV.UseVisualStyleBackColor = True
        '
        'Txt_FX3UReadTEV_Receive2
        '
        Me.Txt_FX3UReadTEV_Receive2.Location = New System.Drawing.Point(638, 62)
        Me.Txt_FX3UReadTEV_Receive2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX3UReadTEV_Receive2.Name = "Txt_FX3UReadTEV_Receive2"
        Me.Txt_FX3UReadTEV_Receive2.Size = New System.Drawing.Size(82, 22)
        Me.Txt_FX3UReadTEV_Receive2.TabIndex = 166
        Me.Txt_FX3UReadTEV_Receive2.Visible = False
        '
        'Txt_FX3UReadTEV_Receive
        '
        Me.Txt_FX3UReadTEV_Receive.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX3UReadTEV_Receive.Location = New System.Drawing.Point(638, 45)
        Me.Txt_FX3UReadTEV_Receive.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX3UReadTEV_Receive.MaxLength = 2000
        Me.Txt_FX3UReadTEV_Receive.Name = "Txt_FX3UReadTEV_Receive"
        Me.Txt_FX3UReadTEV_Receive.Size = New System.Drawing.Size(82, 26)
        Me.Txt_FX3UReadTEV_Receive.TabIndex = 165
        Me.Txt_FX3UReadTEV_Receive.Visible = False
        '
        'Txt_FX3UReadTEV_send
        '
        Me.Txt_FX3UReadTEV_send.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX3UReadTEV_send.Location = New System.Drawing.Point(638, 26)
        Me.Txt_FX3UReadTEV_send.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX3UReadTEV_send.MaxLength = 2000
        Me.Txt_FX3UReadTEV_send.Name = "Txt_FX3UReadTEV_send"
        Me.Txt_FX3UReadTEV_send.Size = New System.Drawing.Size(82, 26)
        Me.Txt_FX3UReadTEV_send.TabIndex = 163
        Me.Txt_FX3UReadTEV_send.Visible = False
        '
        'Lbl_FX3UReadTEV_CheckSum
        '
        Me.Lbl_FX3UReadTEV_CheckSum.AutoSize = True
        Me.Lbl_FX3UReadTEV_CheckSum.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX3UReadTEV_CheckSum.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FX3UReadTEV_CheckSum.Location = New System.Drawing.Point(283, 23)
        Me.Lbl_FX3UReadTEV_CheckSum.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX3UReadTEV_CheckSum.Name = "Lbl_FX3UReadTEV_CheckSum"
        Me.Lbl_FX3UReadTEV_CheckSum.Size = New System.Drawing.Size(72, 16)
        Me.Lbl_FX3UReadTEV_CheckSum.TabIndex = 162
        Me.Lbl_FX3UReadTEV_CheckSum.Text = "CheckSum"
        Me.Lbl_FX3UReadTEV_CheckSum.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_FX3UReadTEV_CheckSum.Visible = False
        '
        'Lbl_FX3UReadTEV_ETX
        '
        Me.Lbl_FX3UReadTEV_ETX.AutoSize = True
        Me.Lbl_FX3UReadTEV_ETX.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX3UReadTEV_ETX.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FX3UReadTEV_ETX.Location = New System.Drawing.Point(231, 23)
        Me.Lbl_FX3UReadTEV_ETX.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX3UReadTEV_ETX.Name = "Lbl_FX3UReadTEV_ETX"
        Me.Lbl_FX3UReadTEV_ETX.Size = New System.Drawing.Size(40, 16)
        Me.Lbl_FX3UReadTEV_ETX.TabIndex = 161
        Me.Lbl_FX3UReadTEV_ETX.Text = "尾碼"
        Me.Lbl_FX3UReadTEV_ETX.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_FX3UReadTEV_ETX.Visible = False
        '
        'Txt_FX3UReadTEV_CheckSum
        '
        Me.Txt_FX3UReadTEV_CheckSum.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX3UReadTEV_CheckSum.Location = New System.Drawing.Point(285, 46)
        Me.Txt_FX3UReadTEV_CheckSum.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX3UReadTEV_CheckSum.MaxLength = 2000
        Me.Txt_FX3UReadTEV_CheckSum.Name = "Txt_FX3UReadTEV_CheckSum"
        Me.Txt_FX3UReadTEV_CheckSum.Size = New System.Drawing.Size(72, 22)
        Me.Txt_FX3UReadTEV_CheckSum.TabIndex = 155
        Me.Txt_FX3UReadTEV_CheckSum.Visible = False
        '
        'Txt_FX3UReadTEV_ETX
        '
        Me.Txt_FX3UReadTEV_ETX.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_FX3UReadTEV_ETX.Enabled = False
        Me.Txt_FX3UReadTEV_ETX.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX3UReadTEV_ETX.Location = New System.Drawing.Point(233, 46)
        Me.Txt_FX3UReadTEV_ETX.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX3UReadTEV_ETX.Name = "Txt_FX3UReadTEV_ETX"
        Me.Txt_FX3UReadTEV_ETX.Size = New System.Drawing.Size(35, 22)
        Me.Txt_FX3UReadTEV_ETX.TabIndex = 160
        Me.Txt_FX3UReadTEV_ETX.Text = "03"
        Me.Txt_FX3UReadTEV_ETX.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_FX3UReadTEV_ETX.Visible = False
        '
        'NmrUD_FX3UReadTEV_qty
        '
        Me.NmrUD_FX3UReadTEV_qty.Enabled = False
        Me.NmrUD_FX3UReadTEV_qty.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_FX3UReadTEV_qty.Location = New System.Drawing.Point(163, 46)
        Me.NmrUD_FX3UReadTEV_qty.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_FX3UReadTEV_qty.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NmrUD_FX3UReadTEV_qty.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_FX3UReadTEV_qty.Name = "NmrUD_FX3UReadTEV_qty"
        Me.NmrUD_FX3UReadTEV_qty.Size = New System.Drawing.Size(62, 22)
        Me.NmrUD_FX3UReadTEV_qty.TabIndex = 159
        Me.NmrUD_FX3UReadTEV_qty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_FX3UReadTEV_qty.Value = New Decimal(New Integer() {127, 0, 0, 0})
        '
        'NmrUD_FX3UReadTEV_Address
        '
        Me.NmrUD_FX3UReadTEV_Address.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_FX3UReadTEV_Address.Location = New System.Drawing.Point(93, 46)
        Me.NmrUD_FX3UReadTEV_Address.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_FX3UReadTEV_Address.Maximum = New Decimal(New Integer() {385, 0, 0, 0})
        Me.NmrUD_FX3UReadTEV_Address.Name = "NmrUD_FX3UReadTEV_Address"
        Me.NmrUD_FX3UReadTEV_Address.Size = New System.Drawing.Size(62, 22)
        Me.NmrUD_FX3UReadTEV_Address.TabIndex = 158
        Me.NmrUD_FX3UReadTEV_Address.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_FX3UReadTEV_qty
        '
        Me.Lbl_FX3UReadTEV_qty.AutoSize = True
        Me.Lbl_FX3UReadTEV_qty.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX3UReadTEV_qty.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FX3UReadTEV_qty.Location = New System.Drawing.Point(161, 23)
        Me.Lbl_FX3UReadTEV_qty.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX3UReadTEV_qty.Name = "Lbl_FX3UReadTEV_qty"
        Me.Lbl_FX3UReadTEV_qty.Size = New System.Drawing.Size(29, 16)
        Me.Lbl_FX3UReadTEV_qty.TabIndex = 157
        Me.Lbl_FX3UReadTEV_qty.Text = "Qty"
        Me.Lbl_FX3UReadTEV_qty.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_FX3UReadTEV_Address
        '
        Me.Lbl_FX3UReadTEV_Address.AutoSize = True
        Me.Lbl_FX3UReadTEV_Address.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX3UReadTEV_Address.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FX3UReadTEV_Address.Location = New System.Drawing.Point(93, 23)
        Me.Lbl_FX3UReadTEV_Address.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX3UReadTEV_Address.Name = "Lbl_FX3UReadTEV_Address"
        Me.Lbl_FX3UReadTEV_Address.Size = New System.Drawing.Size(56, 16)
        Me.Lbl_FX3UReadTEV_Address.TabIndex = 156
        Me.Lbl_FX3UReadTEV_Address.Text = "Address"
        Me.Lbl_FX3UReadTEV_Address.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_FX3UReadTEV_Function
        '
        Me.Lbl_FX3UReadTEV_Function.AutoSize = True
        Me.Lbl_FX3UReadTEV_Function.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX3UReadTEV_Function.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FX3UReadTEV_Function.Location = New System.Drawing.Point(60, 23)
        Me.Lbl_FX3UReadTEV_Function.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX3UReadTEV_Function.Name = "Lbl_FX3UReadTEV_Function"
        Me.Lbl_FX3UReadTEV_Function.Size = New System.Drawing.Size(24, 16)
        Me.Lbl_FX3UReadTEV_Function.TabIndex = 154
        Me.Lbl_FX3UReadTEV_Function.Text = "讀"
        Me.Lbl_FX3UReadTEV_Function.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_FX3UReadTEV_Function.Visible = False
        '
        'Lbl_FX3UReadTEV_STX
        '
        Me.Lbl_FX3UReadTEV_STX.AutoSize = True
        Me.Lbl_FX3UReadTEV_STX.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX3UReadTEV_STX.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FX3UReadTEV_STX.Location = New System.Drawing.Point(19, 23)
        Me.Lbl_FX3UReadTEV_STX.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX3UReadTEV_STX.Name = "Lbl_FX3UReadTEV_STX"
        Me.Lbl_FX3UReadTEV_STX.Size = New System.Drawing.Size(40, 16)
        Me.Lbl_FX3UReadTEV_STX.TabIndex = 153
        Me.Lbl_FX3UReadTEV_STX.Text = "頭碼"
        Me.Lbl_FX3UReadTEV_STX.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_FX3UReadTEV_STX.Visible = False
        '
        'Txt_FX3UReadTEV_Read
        '
        Me.Txt_FX3UReadTEV_Read.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX3UReadTEV_Read.Location = New System.Drawing.Point(60, 46)
        Me.Txt_FX3UReadTEV_Read.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX3UReadTEV_Read.Name = "Txt_FX3UReadTEV_Read"
        Me.Txt_FX3UReadTEV_Read.ReadOnly = True
        Me.Txt_FX3UReadTEV_Read.Size = New System.Drawing.Size(20, 22)
        Me.Txt_FX3UReadTEV_Read.TabIndex = 152
        Me.Txt_FX3UReadTEV_Read.Text = "0"
        Me.Txt_FX3UReadTEV_Read.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_FX3UReadTEV_Read.Visible = False
        '
        'Txt_FX3UReadTEV_STX
        '
        Me.Txt_FX3UReadTEV_STX.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_FX3UReadTEV_STX.Enabled = False
        Me.Txt_FX3UReadTEV_STX.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX3UReadTEV_STX.Location = New System.Drawing.Point(19, 46)
        Me.Txt_FX3UReadTEV_STX.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX3UReadTEV_STX.Name = "Txt_FX3UReadTEV_STX"
        Me.Txt_FX3UReadTEV_STX.Size = New System.Drawing.Size(33, 22)
        Me.Txt_FX3UReadTEV_STX.TabIndex = 151
        Me.Txt_FX3UReadTEV_STX.Text = "02"
        Me.Txt_FX3UReadTEV_STX.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_FX3UReadTEV_STX.Visible = False
        '
        'Lbl_FX3UReadTEV_SamplingSec
        '
        Me.Lbl_FX3UReadTEV_SamplingSec.AutoSize = True
        Me.Lbl_FX3UReadTEV_SamplingSec.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX3UReadTEV_SamplingSec.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FX3UReadTEV_SamplingSec.Location = New System.Drawing.Point(540, 20)
        Me.Lbl_FX3UReadTEV_SamplingSec.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX3UReadTEV_SamplingSec.Name = "Lbl_FX3UReadTEV_SamplingSec"
        Me.Lbl_FX3UReadTEV_SamplingSec.Size = New System.Drawing.Size(77, 32)
        Me.Lbl_FX3UReadTEV_SamplingSec.TabIndex = 146
        Me.Lbl_FX3UReadTEV_SamplingSec.Text = "Continuous " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Interval"
        Me.Lbl_FX3UReadTEV_SamplingSec.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NmrUD_FX3UReadTEV_SamplingSec
        '
        Me.NmrUD_FX3UReadTEV_SamplingSec.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_FX3UReadTEV_SamplingSec.Location = New System.Drawing.Point(540, 60)
        Me.NmrUD_FX3UReadTEV_SamplingSec.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_FX3UReadTEV_SamplingSec.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NmrUD_FX3UReadTEV_SamplingSec.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_FX3UReadTEV_SamplingSec.Name = "NmrUD_FX3UReadTEV_SamplingSec"
        Me.NmrUD_FX3UReadTEV_SamplingSec.Size = New System.Drawing.Size(58, 22)
        Me.NmrUD_FX3UReadTEV_SamplingSec.TabIndex = 145
        Me.NmrUD_FX3UReadTEV_SamplingSec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_FX3UReadTEV_SamplingSec.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'CheckBox_FX3UReadTEV_Active
        '
        Me.CheckBox_FX3UReadTEV_Active.AutoSize = True
        Me.CheckBox_FX3UReadTEV_Active.BackColor = System.Drawing.Color.Silver
        Me.CheckBox_FX3UReadTEV_Active.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_FX3UReadTEV_Active.Location = New System.Drawing.Point(440, 40)
        Me.CheckBox_FX3UReadTEV_Active.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CheckBox_FX3UReadTEV_Active.Name = "CheckBox_FX3UReadTEV_Active"
        Me.CheckBox_FX3UReadTEV_Active.Size = New System.Drawing.Size(92, 20)
        Me.CheckBox_FX3UReadTEV_Active.TabIndex = 92
        Me.CheckBox_FX3UReadTEV_Active.Text = "Continuous"
        Me.CheckBox_FX3UReadTEV_Active.UseVisualStyleBackColor = False
        '
        'Btn_FX3UReadTEV_ClearDgv
        '
        Me.Btn_FX3UReadTEV_ClearDgv.AutoSize = True
        Me.Btn_FX3UReadTEV_ClearDgv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_FX3UReadTEV_ClearDgv.Location = New System.Drawing.Point(627, 376)
        Me.Btn_FX3UReadTEV_ClearDgv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_FX3UReadTEV_ClearDgv.Name = "Btn_FX3UReadTEV_ClearDgv"
        Me.Btn_FX3UReadTEV_ClearDgv.Size = New System.Drawing.Size(93, 26)
        Me.Btn_FX3UReadTEV_ClearDgv.TabIndex = 71
        Me.Btn_FX3UReadTEV_ClearDgv.Text = "Clear Record"
        Me.Btn_FX3UReadTEV_ClearDgv.UseVisualStyleBackColor = True
        Me.Btn_FX3UReadTEV_ClearDgv.Visible = False
        '
        'Dgv_FX3UReadTEV
        '
        DataGridViewCellStyle85.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Dgv_FX3UReadTEV.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle85
        Me.Dgv_FX3UReadTEV.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle86.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle86.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle86.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle86.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle86.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle86.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle86.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_FX3UReadTEV.DefaultCellStyle = DataGridViewCellStyle86
        Me.Dgv_FX3UReadTEV.Location = New System.Drawing.Point(20, 100)
        Me.Dgv_FX3UReadTEV.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Dgv_FX3UReadTEV.Name = "Dgv_FX3UReadTEV"
        Me.Dgv_FX3UReadTEV.RowTemplate.Height = 24
        Me.Dgv_FX3UReadTEV.Size = New System.Drawing.Size(700, 300)
        Me.Dgv_FX3UReadTEV.TabIndex = 70
        '
        'TabPage_FX3UReadCEV
        '
        Me.TabPage_FX3UReadCEV.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_FX3UReadCEV.Controls.Add(Me.GpBox_FX3UReadCEV)
        Me.TabPage_FX3UReadCEV.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_FX3UReadCEV.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPage_FX3UReadCEV.Name = "TabPage_FX3UReadCEV"
        Me.TabPage_FX3UReadCEV.Size = New System.Drawing.Size(752, 413)
        Me.TabPage_FX3UReadCEV.TabIndex = 15
        Me.TabPage_FX3UReadCEV.Text = "C0~199 "
        '
        'GpBox_FX3UReadCEV
        '
        Me.GpBox_FX3UReadCEV.BackColor = System.Drawing.SystemColors.Control
        Me.GpBox_FX3UReadCEV.Controls.Add(Me.Txt_FX3UReadCEV_Receive2)
        Me.GpBox_FX3UReadCEV.Controls.Add(Me.Txt_FX3UReadCEV_Receive)
        Me.GpBox_FX3UReadCEV.Controls.Add(Me.Txt_FX3UReadCEV_number)
        Me.GpBox_FX3UReadCEV.Controls.Add(Me.Txt_FX3UReadCEV_send)
        Me.GpBox_FX3UReadCEV.Controls.Add(Me.Lbl_FX3UReadCEV_CheckSum)
        Me.GpBox_FX3UReadCEV.Controls.Add(Me.Lbl_FX3UReadCEV_ETX)
        Me.GpBox_FX3UReadCEV.Controls.Add(Me.Txt_FX3UReadCEV_CheckSum)
        Me.GpBox_FX3UReadCEV.Controls.Add(Me.Txt_FX3UReadCEV_ETX)
        Me.GpBox_FX3UReadCEV.Controls.Add(Me.NmrUD_FX3UReadCEV_qty)
        Me.GpBox_FX3UReadCEV.Controls.Add(Me.NmrUD_FX_Address_CEV)
        Me.GpBox_FX3UReadCEV.Controls.Add(Me.Lbl_FX3UReadCEV_qty)
        Me.GpBox_FX3UReadCEV.Controls.Add(Me.Lbl_FX3UReadCEV_Address)
        Me.GpBox_FX3UReadCEV.Controls.Add(Me.Lbl_FX3UReadCEV_Read)
        Me.GpBox_FX3UReadCEV.Controls.Add(Me.Lbl_FX3UReadCEV_STX)
        Me.GpBox_FX3UReadCEV.Controls.Add(Me.Txt_FX_Read_CEV)
        Me.GpBox_FX3UReadCEV.Controls.Add(Me.Txt_FX_STX_CEV)
        Me.GpBox_FX3UReadCEV.Controls.Add(Me.Lbl_FX3UReadCEV_SamplingSec)
        Me.GpBox_FX3UReadCEV.Controls.Add(Me.NmrUD_FX3UReadCEV_SamplingSec)
        Me.GpBox_FX3UReadCEV.Controls.Add(Me.CheckBox_FX3UReadCEV_Active)
        Me.GpBox_FX3UReadCEV.Controls.Add(Me.Btn_FX3UReadCEV)
        Me.GpBox_FX3UReadCEV.Controls.Add(Me.Btn_FX3UReadCEV_ClearDgv)
        Me.GpBox_FX3UReadCEV.Controls.Add(Me.Dgv_FX3UReadCEV)
        Me.GpBox_FX3UReadCEV.Location = New System.Drawing.Point(8, 10)
        Me.GpBox_FX3UReadCEV.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GpBox_FX3UReadCEV.Name = "GpBox_FX3UReadCEV"
        Me.GpBox_FX3UReadCEV.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GpBox_FX3UReadCEV.Size = New System.Drawing.Size(754, 409)
        Me.GpBox_FX3UReadCEV.TabIndex = 76
        Me.GpBox_FX3UReadCEV.TabStop = False
        Me.GpBox_FX3UReadCEV.Text = "Read C0~C199  Elapsed value"
        '
        'Txt_FX3UReadCEV_Receive2
        '
        Me.Txt_FX3UReadCEV_Receive2.Location = New System.Drawing.Point(614, 57)
        Me.Txt_FX3UReadCEV_Receive2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX3UReadCEV_Receive2.Name = "Txt_FX3UReadCEV_Receive2"
        Me.Txt_FX3UReadCEV_Receive2.Size = New System.Drawing.Size(86, 22)
        Me.Txt_FX3UReadCEV_Receive2.TabIndex = 166
        Me.Txt_FX3UReadCEV_Receive2.Visible = False
        '
        'Txt_FX3UReadCEV_Receive
        '
        Me.Txt_FX3UReadCEV_Receive.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX3UReadCEV_Receive.Location = New System.Drawing.Point(614, 40)
        Me.Txt_FX3UReadCEV_Receive.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX3UReadCEV_Receive.MaxLength = 2000
        Me.Txt_FX3UReadCEV_Receive.Name = "Txt_FX3UReadCEV_Receive"
        Me.Txt_FX3UReadCEV_Receive.Size = New System.Drawing.Size(86, 26)
        Me.Txt_FX3UReadCEV_Receive.TabIndex = 165
        Me.Txt_FX3UReadCEV_Receive.Visible = False
        '
        'Txt_FX3UReadCEV_number
        '
        Me.Txt_FX3UReadCEV_number.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX3UReadCEV_number.Location = New System.Drawing.Point(704, 29)
        Me.Txt_FX3UReadCEV_number.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX3UReadCEV_number.MaxLength = 2000
        Me.Txt_FX3UReadCEV_number.Name = "Txt_FX3UReadCEV_number"
        Me.Txt_FX3UReadCEV_number.Size = New System.Drawing.Size(32, 26)
        Me.Txt_FX3UReadCEV_number.TabIndex = 164
        Me.Txt_FX3UReadCEV_number.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_FX3UReadCEV_number.Visible = False
        '
        'Txt_FX3UReadCEV_send
        '
        Me.Txt_FX3UReadCEV_send.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX3UReadCEV_send.Location = New System.Drawing.Point(614, 21)
        Me.Txt_FX3UReadCEV_send.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX3UReadCEV_send.MaxLength = 2000
        Me.Txt_FX3UReadCEV_send.Name = "Txt_FX3UReadCEV_send"
        Me.Txt_FX3UReadCEV_send.Size = New System.Drawing.Size(86, 26)
        Me.Txt_FX3UReadCEV_send.TabIndex = 163
        Me.Txt_FX3UReadCEV_send.Visible = False
        '
        'Lbl_FX3UReadCEV_CheckSum
        '
        Me.Lbl_FX3UReadCEV_CheckSum.AutoSize = True
        Me.Lbl_FX3UReadCEV_CheckSum.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX3UReadCEV_CheckSum.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FX3UReadCEV_CheckSum.Location = New System.Drawing.Point(281, 23)
        Me.Lbl_FX3UReadCEV_CheckSum.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX3UReadCEV_CheckSum.Name = "Lbl_FX3UReadCEV_CheckSum"
        Me.Lbl_FX3UReadCEV_CheckSum.Size = New System.Drawing.Size(72, 16)
        Me.Lbl_FX3UReadCEV_CheckSum.TabIndex = 162
        Me.Lbl_FX3UReadCEV_CheckSum.Text = "CheckSum"
        Me.Lbl_FX3UReadCEV_CheckSum.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_FX3UReadCEV_CheckSum.Visible = False
        '
        'Lbl_FX3UReadCEV_ETX
        '
        Me.Lbl_FX3UReadCEV_ETX.AutoSize = True
        Me.Lbl_FX3UReadCEV_ETX.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX3UReadCEV_ETX.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FX3UReadCEV_ETX.Location = New System.Drawing.Point(229, 23)
        Me.Lbl_FX3UReadCEV_ETX.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX3UReadCEV_ETX.Name = "Lbl_FX3UReadCEV_ETX"
        Me.Lbl_FX3UReadCEV_ETX.Size = New System.Drawing.Size(40, 16)
        Me.Lbl_FX3UReadCEV_ETX.TabIndex = 161
        Me.Lbl_FX3UReadCEV_ETX.Text = "尾碼"
        Me.Lbl_FX3UReadCEV_ETX.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_FX3UReadCEV_ETX.Visible = False
        '
        'Txt_FX3UReadCEV_CheckSum
        '
        Me.Txt_FX3UReadCEV_CheckSum.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX3UReadCEV_CheckSum.Location = New System.Drawing.Point(283, 46)
        Me.Txt_FX3UReadCEV_CheckSum.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX3UReadCEV_CheckSum.MaxLength = 2000
        Me.Txt_FX3UReadCEV_CheckSum.Name = "Txt_FX3UReadCEV_CheckSum"
        Me.Txt_FX3UReadCEV_CheckSum.Size = New System.Drawing.Size(72, 22)
        Me.Txt_FX3UReadCEV_CheckSum.TabIndex = 155
        Me.Txt_FX3UReadCEV_CheckSum.Visible = False
        '
        'Txt_FX3UReadCEV_ETX
        '
        Me.Txt_FX3UReadCEV_ETX.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_FX3UReadCEV_ETX.Enabled = False
        Me.Txt_FX3UReadCEV_ETX.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX3UReadCEV_ETX.Location = New System.Drawing.Point(231, 46)
        Me.Txt_FX3UReadCEV_ETX.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX3UReadCEV_ETX.Name = "Txt_FX3UReadCEV_ETX"
        Me.Txt_FX3UReadCEV_ETX.Size = New System.Drawing.Size(35, 22)
        Me.Txt_FX3UReadCEV_ETX.TabIndex = 160
        Me.Txt_FX3UReadCEV_ETX.Text = "03"
        Me.Txt_FX3UReadCEV_ETX.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_FX3UReadCEV_ETX.Visible = False
        '
        'NmrUD_FX3UReadCEV_qty
        '
        Me.NmrUD_FX3UReadCEV_qty.Enabled = False
        Me.NmrUD_FX3UReadCEV_qty.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_FX3UReadCEV_qty.Location = New System.Drawing.Point(163, 46)
        Me.NmrUD_FX3UReadCEV_qty.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_FX3UReadCEV_qty.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NmrUD_FX3UReadCEV_qty.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_FX3UReadCEV_qty.Name = "NmrUD_FX3UReadCEV_qty"
        Me.NmrUD_FX3UReadCEV_qty.Size = New System.Drawing.Size(62, 22)
        Me.NmrUD_FX3UReadCEV_qty.TabIndex = 159
        Me.NmrUD_FX3UReadCEV_qty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_FX3UReadCEV_qty.Value = New Decimal(New Integer() {127, 0, 0, 0})
        '
        'NmrUD_FX_Address_CEV
        '
        Me.NmrUD_FX_Address_CEV.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_FX_Address_CEV.Location = New System.Drawing.Point(93, 46)
        Me.NmrUD_FX_Address_CEV.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_FX_Address_CEV.Maximum = New Decimal(New Integer() {73, 0, 0, 0})
        Me.NmrUD_FX_Address_CEV.Name = "NmrUD_FX_Address_CEV"
        Me.NmrUD_FX_Address_CEV.Size = New System.Drawing.Size(62, 22)
        Me.NmrUD_FX_Address_CEV.TabIndex = 158
        Me.NmrUD_FX_Address_CEV.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_FX3UReadCEV_qty
        '
        Me.Lbl_FX3UReadCEV_qty.AutoSize = True
        Me.Lbl_FX3UReadCEV_qty.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX3UReadCEV_qty.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FX3UReadCEV_qty.Location = New System.Drawing.Point(161, 23)
        Me.Lbl_FX3UReadCEV_qty.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX3UReadCEV_qty.Name = "Lbl_FX3UReadCEV_qty"
        Me.Lbl_FX3UReadCEV_qty.Size = New System.Drawing.Size(29, 16)
        Me.Lbl_FX3UReadCEV_qty.TabIndex = 157
        Me.Lbl_FX3UReadCEV_qty.Text = "Qty"
        Me.Lbl_FX3UReadCEV_qty.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_FX3UReadCEV_Address
        '
        Me.Lbl_FX3UReadCEV_Address.AutoSize = True
        Me.Lbl_FX3UReadCEV_Address.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX3UReadCEV_Address.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FX3UReadCEV_Address.Location = New System.Drawing.Point(93, 23)
        Me.Lbl_FX3UReadCEV_Address.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX3UReadCEV_Address.Name = "Lbl_FX3UReadCEV_Address"
        Me.Lbl_FX3UReadCEV_Address.Size = New System.Drawing.Size(56, 16)
        Me.Lbl_FX3UReadCEV_Address.TabIndex = 156
        Me.Lbl_FX3UReadCEV_Address.Text = "Address"
        Me.Lbl_FX3UReadCEV_Address.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_FX3UReadCEV_Read
        '
        Me.Lbl_FX3UReadCEV_Read.AutoSize = True
        Me.Lbl_FX3UReadCEV_Read.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX3UReadCEV_Read.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FX3UReadCEV_Read.Location = New System.Drawing.Point(60, 23)
        Me.Lbl_FX3UReadCEV_Read.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX3UReadCEV_Read.Name = "Lbl_FX3UReadCEV_Read"
        Me.Lbl_FX3UReadCEV_Read.Size = New System.Drawing.Size(24, 16)
        Me.Lbl_FX3UReadCEV_Read.TabIndex = 154
        Me.Lbl_FX3UReadCEV_Read.Text = "讀"
        Me.Lbl_FX3UReadCEV_Read.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_FX3UReadCEV_Read.Visible = False
        '
        'Lbl_FX3UReadCEV_STX
        '
        Me.Lbl_FX3UReadCEV_STX.AutoSize = True
        Me.Lbl_FX3UReadCEV_STX.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX3UReadCEV_STX.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FX3UReadCEV_STX.Location = New System.Drawing.Point(19, 23)
        Me.Lbl_FX3UReadCEV_STX.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX3UReadCEV_STX.Name = "Lbl_FX3UReadCEV_STX"
        Me.Lbl_FX3UReadCEV_STX.Size = New System.Drawing.Size(40, 16)
        Me.Lbl_FX3UReadCEV_STX.TabIndex = 153
        Me.Lbl_FX3UReadCEV_STX.Text = "頭碼"
        Me.Lbl_FX3UReadCEV_STX.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_FX3UReadCEV_STX.Visible = False
        '
        'Txt_FX_Read_CEV
        '
        Me.Txt_FX_Read_CEV.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX_Read_CEV.Location = New System.Drawing.Point(60, 46)
        Me.Txt_FX_Read_CEV.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX_Read_CEV.Name = "Txt_FX_Read_CEV"
        Me.Txt_FX_Read_CEV.ReadOnly = True
        Me.Txt_FX_Read_CEV.Size = New System.Drawing.Size(20, 22)
        Me.Txt_FX_Read_CEV.TabIndex = 152
        Me.Txt_FX_Read_CEV.Text = "0"
        Me.Txt_FX_Read_CEV.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_FX_Read_CEV.Visible = False
        '
        'Txt_FX_STX_CEV
        '
        Me.Txt_FX_STX_CEV.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_FX_STX_CEV.Enabled = False
        Me.Txt_FX_STX_CEV.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX_STX_CEV.Location = New System.Drawing.Point(19, 46)
        Me.Txt_FX_STX_CEV.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX_STX_CEV.Name = "Txt_FX_STX_CEV"
        Me.Txt_FX_STX_CEV.Size = New System.Drawing.Size(33, 22)
        Me.Txt_FX_STX_CEV.TabIndex = 151
        Me.Txt_FX_STX_CEV.Text = "02"
        Me.Txt_FX_STX_CEV.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_FX_STX_CEV.Visible = False
        '
        'Lbl_FX3UReadCEV_SamplingSec
        '
        Me.Lbl_FX3UReadCEV_SamplingSec.AutoSize = True
        Me.Lbl_FX3UReadCEV_SamplingSec.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX3UReadCEV_SamplingSec.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FX3UReadCEV_SamplingSec.Location = New System.Drawing.Point(540, 20)
        Me.Lbl_FX3UReadCEV_SamplingSec.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX3UReadCEV_SamplingSec.Name = "Lbl_FX3UReadCEV_SamplingSec"
        Me.Lbl_FX3UReadCEV_SamplingSec.Size = New System.Drawing.Size(77, 32)
        Me.Lbl_FX3UReadCEV_SamplingSec.TabIndex = 146
        Me.Lbl_FX3UReadCEV_SamplingSec.Text = "Continuous " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Interval"
        Me.Lbl_FX3UReadCEV_SamplingSec.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NmrUD_FX3UReadCEV_SamplingSec
        '
        Me.NmrUD_FX3UReadCEV_SamplingSec.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_FX3UReadCEV_SamplingSec.Location = New System.Drawing.Point(540, 60)
        Me.NmrUD_FX3UReadCEV_SamplingSec.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_FX3UReadCEV_SamplingSec.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NmrUD_FX3UReadCEV_SamplingSec.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_FX3UReadCEV_SamplingSec.Name = "NmrUD_FX3UReadCEV_SamplingSec"
        Me.NmrUD_FX3UReadCEV_SamplingSec.Size = New System.Drawing.Size(58, 22)
        Me.NmrUD_FX3UReadCEV_SamplingSec.TabIndex = 145
        Me.NmrUD_FX3UReadCEV_SamplingSec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_FX3UReadCEV_SamplingSec.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'CheckBox_FX3UReadCEV_Active
        '
        Me.CheckBox_FX3UReadCEV_Active.AutoSize = True
        Me.CheckBox_FX3UReadCEV_Active.BackColor = System.Drawing.Color.Silver
        Me.CheckBox_FX3UReadCEV_Active.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_FX3UReadCEV_Active.Location = New System.Drawing.Point(440, 40)
        Me.CheckBox_FX3UReadCEV_Active.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CheckBox_FX3UReadCEV_Active.Name = "CheckBox_FX3UReadCEV_Active"
        Me.CheckBox_FX3UReadCEV_Active.Size = New System.Drawing.Size(92, 20)
        Me.CheckBox_FX3UReadCEV_Active.TabIndex = 92
        Me.CheckBox_FX3UReadCEV_Active.Text = "Continuous"
        Me.CheckBox_FX3UReadCEV_Active.UseVisualStyleBackColor = False
        '
        'Btn_FX3UReadCEV
        '
        Me.Btn_FX3UReadCEV.AutoSize = True
        Me.Btn_FX3UReadCEV.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_FX3UReadCEV.Location = New System.Drawing.Point(360, 40)
        Me.Btn_FX3UReadCEV.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_FX3UReadCEV.Name = "Btn_FX3UReadCEV"
        Me.Btn_FX3UReadCEV.Size = New System.Drawing.Size(70, 26)
        Me.Btn_FX3UReadCEV.TabIndex = 91
        Me.Btn_FX3UReadCEV.Text = "Read"
        Me.Btn_FX3UReadCEV.UseVisualStyleBackColor = True
        '
        'Btn_FX3UReadCEV_ClearDgv
        '
        Me.Btn_FX3UReadCEV_ClearDgv.AutoSize = True
        Me.Btn_FX3UReadCEV_ClearDgv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_FX3UReadCEV_ClearDgv.Location = New System.Drawing.Point(627, 373)
        Me.Btn_FX3UReadCEV_ClearDgv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_FX3UReadCEV_ClearDgv.Name = "Btn_FX3UReadCEV_ClearDgv"
        Me.Btn_FX3UReadCEV_ClearDgv.Size = New System.Drawing.Size(93, 26)
        Me.Btn_FX3UReadCEV_ClearDgv.TabIndex = 71
        Me.Btn_FX3UReadCEV_ClearDgv.Text = "Clear Record"
        Me.Btn_FX3UReadCEV_ClearDgv.UseVisualStyleBackColor = True
        Me.Btn_FX3UReadCEV_ClearDgv.Visible = False
        '
        'Dgv_FX3UReadCEV
        '
        DataGridViewCellStyle87.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Dgv_FX3UReadCEV.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle87
        Me.Dgv_FX3UReadCEV.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle88.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle88.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle88.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle88.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle88.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle88.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle88.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_FX3UReadCEV.DefaultCellStyle = DataGridViewCellStyle88
        Me.Dgv_FX3UReadCEV.Location = New System.Drawing.Point(20, 100)
        Me.Dgv_FX3UReadCEV.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Dgv_FX3UReadCEV.Name = "Dgv_FX3UReadCEV"
        Me.Dgv_FX3UReadCEV.RowTemplate.Height = 24
        Me.Dgv_FX3UReadCEV.Size = New System.Drawing.Size(700, 300)
        Me.Dgv_FX3UReadCEV.TabIndex = 70
        '
        'TabPage_FX3UReadCCEV
        '
        Me.TabPage_FX3UReadCCEV.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_FX3UReadCCEV.Controls.Add(Me.GpBox_FXReadCCEV)
        Me.TabPage_FX3UReadCCEV.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_FX3UReadCCEV.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPage_FX3UReadCCEV.Name = "TabPage_FX3UReadCCEV"
        Me.TabPage_FX3UReadCCEV.Size = New System.Drawing.Size(752, 413)
        Me.TabPage_FX3UReadCCEV.TabIndex = 4
        Me.TabPage_FX3UReadCCEV.Text = "C200~C255    "
        '
        'GpBox_FXReadCCEV
        '
        Me.GpBox_FXReadCCEV.BackColor = System.Drawing.SystemColors.Control
        Me.GpBox_FXReadCCEV.Controls.Add(Me.Txt_FX3UReadCCEV_Receive2)
        Me.GpBox_FXReadCCEV.Controls.Add(Me.Txt_FX3UReadCCEV_Receive)
        Me.GpBox_FXReadCCEV.Controls.Add(Me.Txt_FX3UReadCCEV_number)
        Me.GpBox_FXReadCCEV.Controls.Add(Me.Txt_FX3UReadCCEV_send)
        Me.GpBox_FXReadCCEV.Controls.Add(Me.Lbl_FX3UReadCCEV_CheckSum)
        Me.GpBox_FXReadCCEV.Controls.Add(Me.Lbl_FX3UReadCCEV_ETX)
        Me.GpBox_FXReadCCEV.Controls.Add(Me.Txt_FX3UReadCCEV_Checksum)
        Me.GpBox_FXReadCCEV.Controls.Add(Me.Txt_FX3UReadCCEV_ETX)
        Me.GpBox_FXReadCCEV.Controls.Add(Me.NmrUD_FX3UReadCCEV_qty)
        Me.GpBox_FXReadCCEV.Controls.Add(Me.NmrUD_FX3UReadCCEV_Address)
        Me.GpBox_FXReadCCEV.Controls.Add(Me.Lbl_FX3UReadCCEV_qty)
        Me.GpBox_FXReadCCEV.Controls.Add(Me.Lbl_FX3UReadCCEV_Address)
        Me.GpBox_FXReadCCEV.Controls.Add(Me.Lbl_FX3UReadCCEV_Function)
        Me.GpBox_FXReadCCEV.Controls.Add(Me.Lbl_FX3UReadCCEV_STX)
        Me.GpBox_FXReadCCEV.Controls.Add(Me.Txt_FX3UReadCCEV_Function)
        Me.GpBox_FXReadCCEV.Controls.Add(Me.Txt_FX3UReadCCEV_STX)
        Me.GpBox_FXReadCCEV.Controls.Add(Me.Lbl_FX3UReadCCEV_SamplingSec)
        Me.GpBox_FXReadCCEV.Controls.Add(Me.NmrUD_FX3UReadCCEV_SamplingSec)
        Me.GpBox_FXReadCCEV.Controls.Add(Me.CheckBox_FX3UReadCCEV_Active)
        Me.GpBox_FXReadCCEV.Controls.Add(Me.Btn_FX3UReadCCEV)
        Me.GpBox_FXReadCCEV.Controls.Add(Me.Btn_FX3UReadCCEV_ClearDgv)
        Me.GpBox_FXReadCCEV.Controls.Add(Me.Dgv_FX3UReadCCEV)
        Me.GpBox_FXReadCCEV.Location = New System.Drawing.Point(8, 10)
        Me.GpBox_FXReadCCEV.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GpBox_FXReadCCEV.Name = "GpBox_FXReadCCEV"
        Me.GpBox_FXReadCCEV.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GpBox_FXReadCCEV.Size = New System.Drawing.Size(754, 407)
        Me.GpBox_FXReadCCEV.TabIndex = 76
        Me.GpBox_FXReadCCEV.TabStop = False
        Me.GpBox_FXReadCCEV.Text = "Read C200~C255  Elapsed value"
        '
        'Txt_FX3UReadCCEV_Receive2
        '
        Me.Txt_FX3UReadCCEV_Receive2.Location = New System.Drawing.Point(611, 59)
        Me.Txt_FX3UReadCCEV_Receive2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX3UReadCCEV_Receive2.Name = "Txt_FX3UReadCCEV_Receive2"
        Me.Txt_FX3UReadCCEV_Receive2.Size = New System.Drawing.Size(110, 22)
        Me.Txt_FX3UReadCCEV_Receive2.TabIndex = 166
        Me.Txt_FX3UReadCCEV_Receive2.Visible = False
        '
        'Txt_FX3UReadCCEV_Receive
        '
        Me.Txt_FX3UReadCCEV_Receive.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX3UReadCCEV_Receive.Location = New System.Drawing.Point(611, 42)
        Me.Txt_FX3UReadCCEV_Receive.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX3UReadCCEV_Receive.MaxLength = 2000
        Me.Txt_FX3UReadCCEV_Receive.Name = "Txt_FX3UReadCCEV_Receive"
        Me.Txt_FX3UReadCCEV_Receive.Size = New System.Drawing.Size(110, 26)
        Me.Txt_FX3UReadCCEV_Receive.TabIndex = 165
        Me.Txt_FX3UReadCCEV_Receive.Visible = False
        '
        'Txt_FX3UReadCCEV_number
        '
        Me.Txt_FX3UReadCCEV_number.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX3UReadCCEV_number.Location = New System.Drawing.Point(704, 28)
        Me.Txt_FX3UReadCCEV_number.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX3UReadCCEV_number.MaxLength = 2000
        Me.Txt_FX3UReadCCEV_number.Name = "Txt_FX3UReadCCEV_number"
        Me.Txt_FX3UReadCCEV_number.Size = New System.Drawing.Size(40, 26)
        Me.Txt_FX3UReadCCEV_number.TabIndex = 164
        Me.Txt_FX3UReadCCEV_number.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_FX3UReadCCEV_number.Visible = False
        '
        'Txt_FX3UReadCCEV_send
        '
        Me.Txt_FX3UReadCCEV_send.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX3UReadCCEV_send.Location = New System.Drawing.Point(611, 23)
        Me.Txt_FX3UReadCCEV_send.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX3UReadCCEV_send.MaxLength = 2000
        Me.Txt_FX3UReadCCEV_send.Name = "Txt_FX3UReadCCEV_send"
        Me.Txt_FX3UReadCCEV_send.Size = New System.Drawing.Size(110, 26)
        Me.Txt_FX3UReadCCEV_send.TabIndex = 163
        Me.Txt_FX3UReadCCEV_send.Visible = False
        '
        'Lbl_FX3UReadCCEV_CheckSum
        '
        Me.Lbl_FX3UReadCCEV_CheckSum.AutoSize = True
        Me.Lbl_FX3UReadCCEV_CheckSum.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX3UReadCCEV_CheckSum.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FX3UReadCCEV_CheckSum.Location = New System.Drawing.Point(280, 23)
        Me.Lbl_FX3UReadCCEV_CheckSum.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX3UReadCCEV_CheckSum.Name = "Lbl_FX3UReadCCEV_CheckSum"
        Me.Lbl_FX3UReadCCEV_CheckSum.Size = New System.Drawing.Size(72, 16)
        Me.Lbl_FX3UReadCCEV_CheckSum.TabIndex = 162
        Me.Lbl_FX3UReadCCEV_CheckSum.Text = "CheckSum"
        Me.Lbl_FX3UReadCCEV_CheckSum.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_FX3UReadCCEV_CheckSum.Visible = False
        '
        'Lbl_FX3UReadCCEV_ETX
        '
        Me.Lbl_FX3UReadCCEV_ETX.AutoSize = True
        Me.Lbl_FX3UReadCCEV_ETX.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX3UReadCCEV_ETX.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FX3UReadCCEV_ETX.Location = New System.Drawing.Point(228, 23)
        Me.Lbl_FX3UReadCCEV_ETX.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX3UReadCCEV_ETX.Name = "Lbl_FX3UReadCCEV_ETX"
        Me.Lbl_FX3UReadCCEV_ETX.Size = New System.Drawing.Size(40, 16)
        Me.Lbl_FX3UReadCCEV_ETX.TabIndex = 161
        Me.Lbl_FX3UReadCCEV_ETX.Text = "尾碼"
        Me.Lbl_FX3UReadCCEV_ETX.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_FX3UReadCCEV_ETX.Visible = False
        '
        'Txt_FX3UReadCCEV_Checksum
        '
        Me.Txt_FX3UReadCCEV_Checksum.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX3UReadCCEV_Checksum.Location = New System.Drawing.Point(282, 46)
        Me.Txt_FX3UReadCCEV_Checksum.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX3UReadCCEV_Checksum.MaxLength = 2000
        Me.Txt_FX3UReadCCEV_Checksum.Name = "Txt_FX3UReadCCEV_Checksum"
        Me.Txt_FX3UReadCCEV_Checksum.Size = New System.Drawing.Size(72, 22)
        Me.Txt_FX3UReadCCEV_Checksum.TabIndex = 155
        Me.Txt_FX3UReadCCEV_Checksum.Visible = False
        '
        'Txt_FX3UReadCCEV_ETX
        '
        Me.Txt_FX3UReadCCEV_ETX.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_FX3UReadCCEV_ETX.Enabled = False
        Me.Txt_FX3UReadCCEV_ETX.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX3UReadCCEV_ETX.Location = New System.Drawing.Point(230, 46)
        Me.Txt_FX3UReadCCEV_ETX.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX3UReadCCEV_ETX.Name = "Txt_FX3UReadCCEV_ETX"
        Me.Txt_FX3UReadCCEV_ETX.Size = New System.Drawing.Size(35, 22)
        Me.Txt_FX3UReadCCEV_ETX.TabIndex = 160
        Me.Txt_FX3UReadCCEV_ETX.Text = "03"
        Me.Txt_FX3UReadCCEV_ETX.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_FX3UReadCCEV_ETX.Visible = False
        '
        'NmrUD_FX3UReadCCEV_qty
        '
        Me.NmrUD_FX3UReadCCEV_qty.Enabled = False
        Me.NmrUD_FX3UReadCCEV_qty.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_FX3UReadCCEV_qty.Location = New System.Drawing.Point(163, 46)
        Me.NmrUD_FX3UReadCCEV_qty.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_FX3UReadCCEV_qty.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NmrUD_FX3UReadCCEV_qty.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_FX3UReadCCEV_qty.Name = "NmrUD_FX3UReadCCEV_qty"
        Me.NmrUD_FX3UReadCCEV_qty.Size = New System.Drawing.Size(62, 22)
        Me.NmrUD_FX3UReadCCEV_qty.TabIndex = 159
        Me.NmrUD_FX3UReadCCEV_qty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_FX3UReadCCEV_qty.Value = New Decimal(New Integer() {56, 0, 0, 0})
        Me.NmrUD_FX3UReadCCEV_qty.Visible = False
        '
        'NmrUD_FX3UReadCCEV_Address
        '
        Me.NmrUD_FX3UReadCCEV_Address.Enabled = False
        Me.NmrUD_FX3UReadCCEV_Address.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_FX3UReadCCEV_Address.Location = New System.Drawing.Point(93, 46)
        Me.NmrUD_FX3UReadCCEV_Address.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_FX3UReadCCEV_Address.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NmrUD_FX3UReadCCEV_Address.Minimum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NmrUD_FX3UReadCCEV_Address.Name = "NmrUD_FX3UReadCCEV_Address"
        Me.NmrUD_FX3UReadCCEV_Address.Size = New System.Drawing.Size(62, 22)
        Me.NmrUD_FX3UReadCCEV_Address.TabIndex = 158
        Me.NmrUD_FX3UReadCCEV_Address.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_FX3UReadCCEV_Address.Value = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NmrUD_FX3UReadCCEV_Address.Visible = False
        '
        'Lbl_FX3UReadCCEV_qty
        '
        Me.Lbl_FX3UReadCCEV_qty.AutoSize = True
        Me.Lbl_FX3UReadCCEV_qty.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX3UReadCCEV_qty.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FX3UReadCCEV_qty.Location = New System.Drawing.Point(161, 23)
        Me.Lbl_FX3UReadCCEV_qty.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX3UReadCCEV_qty.Name = "Lbl_FX3UReadCCEV_qty"
        Me.Lbl_FX3UReadCCEV_qty.Size = New System.Drawing.Size(29, 16)
        Me.Lbl_FX3UReadCCEV_qty.TabIndex = 157
        Me.Lbl_FX3UReadCCEV_qty.Text = "Qty"
        Me.Lbl_FX3UReadCCEV_qty.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_FX3UReadCCEV_qty.Visible = False
        '
        'Lbl_FX3UReadCCEV_Address
        '
        Me.Lbl_FX3UReadCCEV_Address.AutoSize = True
        Me.Lbl_FX3UReadCCEV_Address.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX3UReadCCEV_Address.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FX3UReadCCEV_Address.Location = New System.Drawing.Point(93, 23)
        Me.Lbl_FX3UReadCCEV_Address.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX3UReadCCEV_Address.Name = "Lbl_FX3UReadCCEV_Address"
        Me.Lbl_FX3UReadCCEV_Address.Size = New System.Drawing.Size(56, 16)
        Me.Lbl_FX3UReadCCEV_Address.TabIndex = 156
        Me.Lbl_FX3UReadCCEV_Address.Text = "Address"
        Me.Lbl_FX3UReadCCEV_Address.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_FX3UReadCCEV_Address.Visible = False
        '
        'Lbl_FX3UReadCCEV_Function
        '
        Me.Lbl_FX3UReadCCEV_Function.AutoSize = True
        Me.Lbl_FX3UReadCCEV_Function.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX3UReadCCEV_Function.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FX3UReadCCEV_Function.Location = New System.Drawing.Point(60, 23)
        Me.Lbl_FX3UReadCCEV_Function.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX3UReadCCEV_Function.Name = "Lbl_FX3UReadCCEV_Function"
        Me.Lbl_FX3UReadCCEV_Function.Size = New System.Drawing.Size(24, 16)
        Me.Lbl_FX3UReadCCEV_Function.TabIndex = 154
        Me.Lbl_FX3UReadCCEV_Function.Text = "讀"
        Me.Lbl_FX3UReadCCEV_Function.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_FX3UReadCCEV_Function.Visible = False
        '
        'Lbl_FX3UReadCCEV_STX
        '
        Me.Lbl_FX3UReadCCEV_STX.AutoSize = True
        Me.Lbl_FX3UReadCCEV_STX.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_FX3UReadCCEV_STX.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FX3UReadCCEV_STX.Location = New System.Drawing.Point(19, 23)
        Me.Lbl_FX3UReadCCEV_STX.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX3UReadCCEV_STX.Name = "Lbl_FX3UReadCCEV_STX"
        Me.Lbl_FX3UReadCCEV_STX.Size = New System.Drawing.Size(40, 16)
        Me.Lbl_FX3UReadCCEV_STX.TabIndex = 153
        Me.Lbl_FX3UReadCCEV_STX.Text = "頭碼"
        Me.Lbl_FX3UReadCCEV_STX.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_FX3UReadCCEV_STX.Visible = False
        '
        'Txt_FX3UReadCCEV_Function
        '
        Me.Txt_FX3UReadCCEV_Function.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX3UReadCCEV_Function.Location = New System.Drawing.Point(60, 46)
        Me.Txt_FX3UReadCCEV_Function.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX3UReadCCEV_Function.Name = "Txt_FX3UReadCCEV_Function"
    End Sub

End Class
