Partial Class Form_06_MitsubishiFX3U
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()

        Dim DataGridViewCellStyle49 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle50 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle51 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle52 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle53 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle54 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        'Txt_FX3UReadM_send
        '
        Txt_FX3UReadM_send.Name = "Txt_FX3UReadM_send"
        Txt_FX3UReadM_send.Size = New System.Drawing.Size(82, 26)
        Txt_FX3UReadM_send.TabIndex = 163
        Txt_FX3UReadM_send.Visible = False
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.BackColor = System.Drawing.SystemColors.Control
        Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1.Location = New System.Drawing.Point(281, 23)
        Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(72, 16)
        Label1.TabIndex = 162
        Label1.Text = "CheckSum"
        Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label1.Visible = False
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.BackColor = System.Drawing.SystemColors.Control
        Label3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label3.Location = New System.Drawing.Point(229, 23)
        Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(40, 16)
        Label3.TabIndex = 161
        Label3.Text = "尾碼"
        Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label3.Visible = False
        '
        'Txt_FX3UReadM_CheckSum
        '
        Txt_FX3UReadM_CheckSum.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_FX3UReadM_CheckSum.Location = New System.Drawing.Point(283, 46)
        Txt_FX3UReadM_CheckSum.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Txt_FX3UReadM_CheckSum.MaxLength = 2000
        Txt_FX3UReadM_CheckSum.Name = "Txt_FX3UReadM_CheckSum"
        Txt_FX3UReadM_CheckSum.Size = New System.Drawing.Size(72, 22)
        Txt_FX3UReadM_CheckSum.TabIndex = 155
        Txt_FX3UReadM_CheckSum.Visible = False
        '
        'Txt_FX3UReadM_ETX
        '
        Txt_FX3UReadM_ETX.BackColor = System.Drawing.SystemColors.Control
        Txt_FX3UReadM_ETX.Enabled = False
        Txt_FX3UReadM_ETX.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_FX3UReadM_ETX.Location = New System.Drawing.Point(231, 46)
        Txt_FX3UReadM_ETX.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Txt_FX3UReadM_ETX.Name = "Txt_FX3UReadM_ETX"
        Txt_FX3UReadM_ETX.Size = New System.Drawing.Size(35, 22)
        Txt_FX3UReadM_ETX.TabIndex = 160
        Txt_FX3UReadM_ETX.Text = "03"
        Txt_FX3UReadM_ETX.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Txt_FX3UReadM_ETX.Visible = False
        '
        'NmrUD_FX3UReadM_qty
        '
        NmrUD_FX3UReadM_qty.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NmrUD_FX3UReadM_qty.Location = New System.Drawing.Point(163, 46)
        NmrUD_FX3UReadM_qty.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        NmrUD_FX3UReadM_qty.Maximum = New Decimal(New Integer() {64, 0, 0, 0})
        NmrUD_FX3UReadM_qty.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        NmrUD_FX3UReadM_qty.Name = "NmrUD_FX3UReadM_qty"
        NmrUD_FX3UReadM_qty.Size = New System.Drawing.Size(62, 22)
        NmrUD_FX3UReadM_qty.TabIndex = 159
        NmrUD_FX3UReadM_qty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        NmrUD_FX3UReadM_qty.Value = New Decimal(New Integer() {64, 0, 0, 0})
        NmrUD_FX3UReadM_qty.Visible = False
        '
        'NmrUD_FX3UReadM_Address
        '
        NmrUD_FX3UReadM_Address.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NmrUD_FX3UReadM_Address.Location = New System.Drawing.Point(93, 46)
        NmrUD_FX3UReadM_Address.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        NmrUD_FX3UReadM_Address.Maximum = New Decimal(New Integer() {7168, 0, 0, 0})
        NmrUD_FX3UReadM_Address.Name = "NmrUD_FX3UReadM_Address"
        NmrUD_FX3UReadM_Address.Size = New System.Drawing.Size(62, 22)
        NmrUD_FX3UReadM_Address.TabIndex = 158
        NmrUD_FX3UReadM_Address.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.BackColor = System.Drawing.SystemColors.Control
        Label5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label5.Location = New System.Drawing.Point(161, 23)
        Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(29, 16)
        Label5.TabIndex = 157
        Label5.Text = "Qty"
        Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label5.Visible = False
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.BackColor = System.Drawing.SystemColors.Control
        Label6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label6.Location = New System.Drawing.Point(93, 23)
        Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(56, 16)
        Label6.TabIndex = 156
        Label6.Text = "Address"
        Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.BackColor = System.Drawing.SystemColors.Control
        Label7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label7.Location = New System.Drawing.Point(60, 23)
        Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(24, 16)
        Label7.TabIndex = 154
        Label7.Text = "讀"
        Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label7.Visible = False
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.BackColor = System.Drawing.SystemColors.Control
        Label9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label9.Location = New System.Drawing.Point(19, 23)
        Label9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(40, 16)
        Label9.TabIndex = 153
        Label9.Text = "頭碼"
        Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label9.Visible = False
        '
        'Txt_FX3UReadM_Function
        '
        Txt_FX3UReadM_Function.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_FX3UReadM_Function.Location = New System.Drawing.Point(55, 46)
        Txt_FX3UReadM_Function.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Txt_FX3UReadM_Function.Name = "Txt_FX3UReadM_Function"
        Txt_FX3UReadM_Function.ReadOnly = True
        Txt_FX3UReadM_Function.Size = New System.Drawing.Size(24, 22)
        Txt_FX3UReadM_Function.TabIndex = 152
        Txt_FX3UReadM_Function.Text = "E0"
        Txt_FX3UReadM_Function.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Txt_FX3UReadM_Function.Visible = False
        '
        'Txt_FX3UReadM_STX
        '
        Txt_FX3UReadM_STX.BackColor = System.Drawing.SystemColors.Control
        Txt_FX3UReadM_STX.Enabled = False
        Txt_FX3UReadM_STX.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_FX3UReadM_STX.Location = New System.Drawing.Point(19, 46)
        Txt_FX3UReadM_STX.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Txt_FX3UReadM_STX.Name = "Txt_FX3UReadM_STX"
        Txt_FX3UReadM_STX.Size = New System.Drawing.Size(33, 22)
        Txt_FX3UReadM_STX.TabIndex = 151
        Txt_FX3UReadM_STX.Text = "02"
        Txt_FX3UReadM_STX.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Txt_FX3UReadM_STX.Visible = False
        '
        'Lbl_FX3UReadM__SamplingSec
        '
        Lbl_FX3UReadM__SamplingSec.AutoSize = True
        Lbl_FX3UReadM__SamplingSec.BackColor = System.Drawing.SystemColors.Control
        Lbl_FX3UReadM__SamplingSec.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_FX3UReadM__SamplingSec.Location = New System.Drawing.Point(540, 20)
        Lbl_FX3UReadM__SamplingSec.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Lbl_FX3UReadM__SamplingSec.Name = "Lbl_FX3UReadM__SamplingSec"
        Lbl_FX3UReadM__SamplingSec.Size = New System.Drawing.Size(77, 32)
        Lbl_FX3UReadM__SamplingSec.TabIndex = 146
        Lbl_FX3UReadM__SamplingSec.Text = "Continuous " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Interval"
        Lbl_FX3UReadM__SamplingSec.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NmrUD_FX3UReadM_SamplingSec
        '
        NmrUD_FX3UReadM_SamplingSec.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NmrUD_FX3UReadM_SamplingSec.Location = New System.Drawing.Point(540, 60)
        NmrUD_FX3UReadM_SamplingSec.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        NmrUD_FX3UReadM_SamplingSec.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        NmrUD_FX3UReadM_SamplingSec.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        NmrUD_FX3UReadM_SamplingSec.Name = "NmrUD_FX3UReadM_SamplingSec"
        NmrUD_FX3UReadM_SamplingSec.Size = New System.Drawing.Size(58, 22)
        NmrUD_FX3UReadM_SamplingSec.TabIndex = 145
        NmrUD_FX3UReadM_SamplingSec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        NmrUD_FX3UReadM_SamplingSec.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'CheckBox_FX3UReadM_Active
        '
        CheckBox_FX3UReadM_Active.AutoSize = True
        CheckBox_FX3UReadM_Active.BackColor = System.Drawing.Color.Silver
        CheckBox_FX3UReadM_Active.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CheckBox_FX3UReadM_Active.Location = New System.Drawing.Point(440, 40)
        CheckBox_FX3UReadM_Active.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        CheckBox_FX3UReadM_Active.Name = "CheckBox_FX3UReadM_Active"
        CheckBox_FX3UReadM_Active.Size = New System.Drawing.Size(92, 20)
        CheckBox_FX3UReadM_Active.TabIndex = 92
        CheckBox_FX3UReadM_Active.Text = "Continuous"
        CheckBox_FX3UReadM_Active.UseVisualStyleBackColor = False
        '
        'Btn_FX3UReadM_ClearDgv
        '
        Btn_FX3UReadM_ClearDgv.AutoSize = True
        Btn_FX3UReadM_ClearDgv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Btn_FX3UReadM_ClearDgv.Location = New System.Drawing.Point(627, 373)
        Btn_FX3UReadM_ClearDgv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Btn_FX3UReadM_ClearDgv.Name = "Btn_FX3UReadM_ClearDgv"
        Btn_FX3UReadM_ClearDgv.Size = New System.Drawing.Size(93, 26)
        Btn_FX3UReadM_ClearDgv.TabIndex = 71
        Btn_FX3UReadM_ClearDgv.Text = "Clear Record"
        Btn_FX3UReadM_ClearDgv.UseVisualStyleBackColor = True
        Btn_FX3UReadM_ClearDgv.Visible = False
        '
        'Dgv_FX3UReadM
        '
        DataGridViewCellStyle49.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Dgv_FX3UReadM.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle49
        Dgv_FX3UReadM.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle50.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle50.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle50.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle50.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle50.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle50.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle50.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Dgv_FX3UReadM.DefaultCellStyle = DataGridViewCellStyle50
        Dgv_FX3UReadM.Location = New System.Drawing.Point(20, 100)
        Dgv_FX3UReadM.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Dgv_FX3UReadM.Name = "Dgv_FX3UReadM"
        Dgv_FX3UReadM.RowTemplate.Height = 24
        Dgv_FX3UReadM.Size = New System.Drawing.Size(700, 300)
        Dgv_FX3UReadM.TabIndex = 70
        '
        'TabPage_FX3UReadC
        '
        TabPage_FX3UReadC.BackColor = System.Drawing.SystemColors.Control
        TabPage_FX3UReadC.Controls.Add(GpBox_FX3UReadCbit)
        TabPage_FX3UReadC.Location = New System.Drawing.Point(4, 25)
        TabPage_FX3UReadC.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        TabPage_FX3UReadC.Name = "TabPage_FX3UReadC"
        TabPage_FX3UReadC.Size = New System.Drawing.Size(752, 413)
        TabPage_FX3UReadC.TabIndex = 11
        TabPage_FX3UReadC.Text = "   C   "
        '
        'GpBox_FX3UReadCbit
        '
        GpBox_FX3UReadCbit.BackColor = System.Drawing.SystemColors.Control
        GpBox_FX3UReadCbit.Controls.Add(Btn_FX3UReadCbit)
        GpBox_FX3UReadCbit.Controls.Add(Txt_FX3UReadCbit_Receive2)
        GpBox_FX3UReadCbit.Controls.Add(Txt_FX3UReadCbit_Receive)
        GpBox_FX3UReadCbit.Controls.Add(Txt_FX3UReadCbit_send)
        GpBox_FX3UReadCbit.Controls.Add(Lbl_FX3UReadCbit_CheckSum)
        GpBox_FX3UReadCbit.Controls.Add(Lbl_FX3UReadCbit_ETX)
        GpBox_FX3UReadCbit.Controls.Add(Txt_FX3UReadCbit_CheckSum)
        GpBox_FX3UReadCbit.Controls.Add(Txt_FX3UReadCbit_ETX)
        GpBox_FX3UReadCbit.Controls.Add(NmrUD_FX3UReadCbit_qty)
        GpBox_FX3UReadCbit.Controls.Add(NmrUD_FX3UReadCbit_Address)
        GpBox_FX3UReadCbit.Controls.Add(Lbl_FX3UReadCbit_qty)
        GpBox_FX3UReadCbit.Controls.Add(Lbl_FX3UReadCbit_Address)
        GpBox_FX3UReadCbit.Controls.Add(Lbl_FX3UReadCbit_Function)
        GpBox_FX3UReadCbit.Controls.Add(Lbl_FX3UReadCbit_STX)
        GpBox_FX3UReadCbit.Controls.Add(Txt_FX3UReadCbit_Function)
        GpBox_FX3UReadCbit.Controls.Add(Txt_FX3UReadCbit_STX)
        GpBox_FX3UReadCbit.Controls.Add(Lbl_FX3UReadCbit_SamplingSec)
        GpBox_FX3UReadCbit.Controls.Add(NmrUD_FX3UReadCbit_SamplingSec)
        GpBox_FX3UReadCbit.Controls.Add(CheckBox_FX3UReadCbit_Active)
        GpBox_FX3UReadCbit.Controls.Add(Btn_FX3UReadCbit_ClearDgv)
        GpBox_FX3UReadCbit.Controls.Add(Dgv_FX3UReadCbit)
        GpBox_FX3UReadCbit.Location = New System.Drawing.Point(8, 10)
        GpBox_FX3UReadCbit.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        GpBox_FX3UReadCbit.Name = "GpBox_FX3UReadCbit"
        GpBox_FX3UReadCbit.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        GpBox_FX3UReadCbit.Size = New System.Drawing.Size(754, 409)
        GpBox_FX3UReadCbit.TabIndex = 76
        GpBox_FX3UReadCbit.TabStop = False
        GpBox_FX3UReadCbit.Text = "Read C"
        '
        'Btn_FX3UReadCbit
        '
        Btn_FX3UReadCbit.AutoSize = True
        Btn_FX3UReadCbit.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Btn_FX3UReadCbit.Location = New System.Drawing.Point(360, 40)
        Btn_FX3UReadCbit.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Btn_FX3UReadCbit.Name = "Btn_FX3UReadCbit"
        Btn_FX3UReadCbit.Size = New System.Drawing.Size(70, 26)
        Btn_FX3UReadCbit.TabIndex = 91
        Btn_FX3UReadCbit.Text = "Read"
        Btn_FX3UReadCbit.UseVisualStyleBackColor = True
        '
        'Txt_FX3UReadCbit_Receive2
        '
        Txt_FX3UReadCbit_Receive2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_FX3UReadCbit_Receive2.Location = New System.Drawing.Point(630, 57)
        Txt_FX3UReadCbit_Receive2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Txt_FX3UReadCbit_Receive2.Name = "Txt_FX3UReadCbit_Receive2"
        Txt_FX3UReadCbit_Receive2.Size = New System.Drawing.Size(90, 22)
        Txt_FX3UReadCbit_Receive2.TabIndex = 166
        Txt_FX3UReadCbit_Receive2.Visible = False
        '
        'Txt_FX3UReadCbit_Receive
        '
        Txt_FX3UReadCbit_Receive.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_FX3UReadCbit_Receive.Location = New System.Drawing.Point(630, 40)
        Txt_FX3UReadCbit_Receive.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Txt_FX3UReadCbit_Receive.MaxLength = 2000
        Txt_FX3UReadCbit_Receive.Name = "Txt_FX3UReadCbit_Receive"
        Txt_FX3UReadCbit_Receive.Size = New System.Drawing.Size(90, 22)
        Txt_FX3UReadCbit_Receive.TabIndex = 165
        Txt_FX3UReadCbit_Receive.Visible = False
        '
        'Txt_FX3UReadCbit_send
        '
        Txt_FX3UReadCbit_send.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_FX3UReadCbit_send.Location = New System.Drawing.Point(630, 21)
        Txt_FX3UReadCbit_send.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Txt_FX3UReadCbit_send.MaxLength = 2000
        Txt_FX3UReadCbit_send.Name = "Txt_FX3UReadCbit_send"
        Txt_FX3UReadCbit_send.Size = New System.Drawing.Size(90, 22)
        Txt_FX3UReadCbit_send.TabIndex = 163
        Txt_FX3UReadCbit_send.Visible = False
        '
        'Lbl_FX3UReadCbit_CheckSum
        '
        Lbl_FX3UReadCbit_CheckSum.AutoSize = True
        Lbl_FX3UReadCbit_CheckSum.BackColor = System.Drawing.SystemColors.Control
        Lbl_FX3UReadCbit_CheckSum.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_FX3UReadCbit_CheckSum.Location = New System.Drawing.Point(275, 23)
        Lbl_FX3UReadCbit_CheckSum.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Lbl_FX3UReadCbit_CheckSum.Name = "Lbl_FX3UReadCbit_CheckSum"
        Lbl_FX3UReadCbit_CheckSum.Size = New System.Drawing.Size(72, 16)
        Lbl_FX3UReadCbit_CheckSum.TabIndex = 162
        Lbl_FX3UReadCbit_CheckSum.Text = "CheckSum"
        Lbl_FX3UReadCbit_CheckSum.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Lbl_FX3UReadCbit_CheckSum.Visible = False
        '
        'Lbl_FX3UReadCbit_ETX
        '
        Lbl_FX3UReadCbit_ETX.AutoSize = True
        Lbl_FX3UReadCbit_ETX.BackColor = System.Drawing.SystemColors.Control
        Lbl_FX3UReadCbit_ETX.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_FX3UReadCbit_ETX.Location = New System.Drawing.Point(231, 23)
        Lbl_FX3UReadCbit_ETX.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Lbl_FX3UReadCbit_ETX.Name = "Lbl_FX3UReadCbit_ETX"
        Lbl_FX3UReadCbit_ETX.Size = New System.Drawing.Size(40, 16)
        Lbl_FX3UReadCbit_ETX.TabIndex = 161
        Lbl_FX3UReadCbit_ETX.Text = "尾碼"
        Lbl_FX3UReadCbit_ETX.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Lbl_FX3UReadCbit_ETX.Visible = False
        '
        'Txt_FX3UReadCbit_CheckSum
        '
        Txt_FX3UReadCbit_CheckSum.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_FX3UReadCbit_CheckSum.Location = New System.Drawing.Point(277, 46)
        Txt_FX3UReadCbit_CheckSum.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Txt_FX3UReadCbit_CheckSum.MaxLength = 2000
        Txt_FX3UReadCbit_CheckSum.Name = "Txt_FX3UReadCbit_CheckSum"
        Txt_FX3UReadCbit_CheckSum.Size = New System.Drawing.Size(72, 22)
        Txt_FX3UReadCbit_CheckSum.TabIndex = 155
        Txt_FX3UReadCbit_CheckSum.Visible = False
        '
        'Txt_FX3UReadCbit_ETX
        '
        Txt_FX3UReadCbit_ETX.BackColor = System.Drawing.SystemColors.Control
        Txt_FX3UReadCbit_ETX.Enabled = False
        Txt_FX3UReadCbit_ETX.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_FX3UReadCbit_ETX.Location = New System.Drawing.Point(233, 46)
        Txt_FX3UReadCbit_ETX.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Txt_FX3UReadCbit_ETX.Name = "Txt_FX3UReadCbit_ETX"
        Txt_FX3UReadCbit_ETX.Size = New System.Drawing.Size(35, 22)
        Txt_FX3UReadCbit_ETX.TabIndex = 160
        Txt_FX3UReadCbit_ETX.Text = "03"
        Txt_FX3UReadCbit_ETX.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Txt_FX3UReadCbit_ETX.Visible = False
        '
        'NmrUD_FX3UReadCbit_qty
        '
        NmrUD_FX3UReadCbit_qty.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NmrUD_FX3UReadCbit_qty.Location = New System.Drawing.Point(163, 46)
        NmrUD_FX3UReadCbit_qty.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        NmrUD_FX3UReadCbit_qty.Maximum = New Decimal(New Integer() {32, 0, 0, 0})
        NmrUD_FX3UReadCbit_qty.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        NmrUD_FX3UReadCbit_qty.Name = "NmrUD_FX3UReadCbit_qty"
        NmrUD_FX3UReadCbit_qty.Size = New System.Drawing.Size(62, 22)
        NmrUD_FX3UReadCbit_qty.TabIndex = 159
        NmrUD_FX3UReadCbit_qty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        NmrUD_FX3UReadCbit_qty.Value = New Decimal(New Integer() {32, 0, 0, 0})
        NmrUD_FX3UReadCbit_qty.Visible = False
        '
        'NmrUD_FX3UReadCbit_Address
        '
        NmrUD_FX3UReadCbit_Address.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NmrUD_FX3UReadCbit_Address.Location = New System.Drawing.Point(93, 46)
        NmrUD_FX3UReadCbit_Address.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        NmrUD_FX3UReadCbit_Address.Maximum = New Decimal(New Integer() {7600, 0, 0, 0})
        NmrUD_FX3UReadCbit_Address.Name = "NmrUD_FX3UReadCbit_Address"
        NmrUD_FX3UReadCbit_Address.Size = New System.Drawing.Size(62, 22)
        NmrUD_FX3UReadCbit_Address.TabIndex = 158
        NmrUD_FX3UReadCbit_Address.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        NmrUD_FX3UReadCbit_Address.Visible = False
        '
        'Lbl_FX3UReadCbit_qty
        '
        Lbl_FX3UReadCbit_qty.AutoSize = True
        Lbl_FX3UReadCbit_qty.BackColor = System.Drawing.SystemColors.Control
        Lbl_FX3UReadCbit_qty.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_FX3UReadCbit_qty.Location = New System.Drawing.Point(161, 23)
        Lbl_FX3UReadCbit_qty.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Lbl_FX3UReadCbit_qty.Name = "Lbl_FX3UReadCbit_qty"
        Lbl_FX3UReadCbit_qty.Size = New System.Drawing.Size(29, 16)
        Lbl_FX3UReadCbit_qty.TabIndex = 157
        Lbl_FX3UReadCbit_qty.Text = "Qty"
        Lbl_FX3UReadCbit_qty.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Lbl_FX3UReadCbit_qty.Visible = False
        '
        'Lbl_FX3UReadCbit_Address
        '
        Lbl_FX3UReadCbit_Address.AutoSize = True
        Lbl_FX3UReadCbit_Address.BackColor = System.Drawing.SystemColors.Control
        Lbl_FX3UReadCbit_Address.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_FX3UReadCbit_Address.Location = New System.Drawing.Point(93, 23)
        Lbl_FX3UReadCbit_Address.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Lbl_FX3UReadCbit_Address.Name = "Lbl_FX3UReadCbit_Address"
        Lbl_FX3UReadCbit_Address.Size = New System.Drawing.Size(56, 16)
        Lbl_FX3UReadCbit_Address.TabIndex = 156
        Lbl_FX3UReadCbit_Address.Text = "Address"
        Lbl_FX3UReadCbit_Address.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Lbl_FX3UReadCbit_Address.Visible = False
        '
        'Lbl_FX3UReadCbit_Function
        '
        Lbl_FX3UReadCbit_Function.AutoSize = True
        Lbl_FX3UReadCbit_Function.BackColor = System.Drawing.SystemColors.Control
        Lbl_FX3UReadCbit_Function.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_FX3UReadCbit_Function.Location = New System.Drawing.Point(60, 23)
        Lbl_FX3UReadCbit_Function.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Lbl_FX3UReadCbit_Function.Name = "Lbl_FX3UReadCbit_Function"
        Lbl_FX3UReadCbit_Function.Size = New System.Drawing.Size(24, 16)
        Lbl_FX3UReadCbit_Function.TabIndex = 154
        Lbl_FX3UReadCbit_Function.Text = "讀"
        Lbl_FX3UReadCbit_Function.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Lbl_FX3UReadCbit_Function.Visible = False
        '
        'Lbl_FX3UReadCbit_STX
        '
        Lbl_FX3UReadCbit_STX.AutoSize = True
        Lbl_FX3UReadCbit_STX.BackColor = System.Drawing.SystemColors.Control
        Lbl_FX3UReadCbit_STX.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_FX3UReadCbit_STX.Location = New System.Drawing.Point(19, 23)
        Lbl_FX3UReadCbit_STX.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Lbl_FX3UReadCbit_STX.Name = "Lbl_FX3UReadCbit_STX"
        Lbl_FX3UReadCbit_STX.Size = New System.Drawing.Size(40, 16)
        Lbl_FX3UReadCbit_STX.TabIndex = 153
        Lbl_FX3UReadCbit_STX.Text = "頭碼"
        Lbl_FX3UReadCbit_STX.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Lbl_FX3UReadCbit_STX.Visible = False
        '
        'Txt_FX3UReadCbit_Function
        '
        Txt_FX3UReadCbit_Function.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_FX3UReadCbit_Function.Location = New System.Drawing.Point(60, 46)
        Txt_FX3UReadCbit_Function.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Txt_FX3UReadCbit_Function.Name = "Txt_FX3UReadCbit_Function"
        Txt_FX3UReadCbit_Function.ReadOnly = True
        Txt_FX3UReadCbit_Function.Size = New System.Drawing.Size(20, 22)
        Txt_FX3UReadCbit_Function.TabIndex = 152
        Txt_FX3UReadCbit_Function.Text = "0"
        Txt_FX3UReadCbit_Function.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Txt_FX3UReadCbit_Function.Visible = False
        '
        'Txt_FX3UReadCbit_STX
        '
        Txt_FX3UReadCbit_STX.BackColor = System.Drawing.SystemColors.Control
        Txt_FX3UReadCbit_STX.Enabled = False
        Txt_FX3UReadCbit_STX.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_FX3UReadCbit_STX.Location = New System.Drawing.Point(19, 46)
        Txt_FX3UReadCbit_STX.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Txt_FX3UReadCbit_STX.Name = "Txt_FX3UReadCbit_STX"
        Txt_FX3UReadCbit_STX.Size = New System.Drawing.Size(33, 22)
        Txt_FX3UReadCbit_STX.TabIndex = 151
        Txt_FX3UReadCbit_STX.Text = "02"
        Txt_FX3UReadCbit_STX.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Txt_FX3UReadCbit_STX.Visible = False
        '
        'Lbl_FX3UReadCbit_SamplingSec
        '
        Lbl_FX3UReadCbit_SamplingSec.AutoSize = True
        Lbl_FX3UReadCbit_SamplingSec.BackColor = System.Drawing.SystemColors.Control
        Lbl_FX3UReadCbit_SamplingSec.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_FX3UReadCbit_SamplingSec.Location = New System.Drawing.Point(540, 20)
        Lbl_FX3UReadCbit_SamplingSec.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Lbl_FX3UReadCbit_SamplingSec.Name = "Lbl_FX3UReadCbit_SamplingSec"
        Lbl_FX3UReadCbit_SamplingSec.Size = New System.Drawing.Size(77, 32)
        Lbl_FX3UReadCbit_SamplingSec.TabIndex = 146
        Lbl_FX3UReadCbit_SamplingSec.Text = "Continuous " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Interval"
        Lbl_FX3UReadCbit_SamplingSec.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NmrUD_FX3UReadCbit_SamplingSec
        '
        NmrUD_FX3UReadCbit_SamplingSec.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NmrUD_FX3UReadCbit_SamplingSec.Location = New System.Drawing.Point(540, 60)
        NmrUD_FX3UReadCbit_SamplingSec.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        NmrUD_FX3UReadCbit_SamplingSec.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        NmrUD_FX3UReadCbit_SamplingSec.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        NmrUD_FX3UReadCbit_SamplingSec.Name = "NmrUD_FX3UReadCbit_SamplingSec"
        NmrUD_FX3UReadCbit_SamplingSec.Size = New System.Drawing.Size(58, 22)
        NmrUD_FX3UReadCbit_SamplingSec.TabIndex = 145
        NmrUD_FX3UReadCbit_SamplingSec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        NmrUD_FX3UReadCbit_SamplingSec.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'CheckBox_FX3UReadCbit_Active
        '
        CheckBox_FX3UReadCbit_Active.AutoSize = True
        CheckBox_FX3UReadCbit_Active.BackColor = System.Drawing.Color.Silver
        CheckBox_FX3UReadCbit_Active.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CheckBox_FX3UReadCbit_Active.Location = New System.Drawing.Point(440, 40)
        CheckBox_FX3UReadCbit_Active.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        CheckBox_FX3UReadCbit_Active.Name = "CheckBox_FX3UReadCbit_Active"
        CheckBox_FX3UReadCbit_Active.Size = New System.Drawing.Size(92, 20)
        CheckBox_FX3UReadCbit_Active.TabIndex = 92
        CheckBox_FX3UReadCbit_Active.Text = "Continuous"
        CheckBox_FX3UReadCbit_Active.UseVisualStyleBackColor = False
        '
        'Btn_FX3UReadCbit_ClearDgv
        '
        Btn_FX3UReadCbit_ClearDgv.AutoSize = True
        Btn_FX3UReadCbit_ClearDgv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Btn_FX3UReadCbit_ClearDgv.Location = New System.Drawing.Point(627, 373)
        Btn_FX3UReadCbit_ClearDgv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Btn_FX3UReadCbit_ClearDgv.Name = "Btn_FX3UReadCbit_ClearDgv"
        Btn_FX3UReadCbit_ClearDgv.Size = New System.Drawing.Size(93, 26)
        Btn_FX3UReadCbit_ClearDgv.TabIndex = 71
        Btn_FX3UReadCbit_ClearDgv.Text = "Clear Record"
        Btn_FX3UReadCbit_ClearDgv.UseVisualStyleBackColor = True
        Btn_FX3UReadCbit_ClearDgv.Visible = False
        '
        'Dgv_FX3UReadCbit
        '
        DataGridViewCellStyle51.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Dgv_FX3UReadCbit.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle51
        Dgv_FX3UReadCbit.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle52.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle52.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle52.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle52.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle52.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle52.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle52.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Dgv_FX3UReadCbit.DefaultCellStyle = DataGridViewCellStyle52
        Dgv_FX3UReadCbit.Location = New System.Drawing.Point(20, 100)
        Dgv_FX3UReadCbit.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Dgv_FX3UReadCbit.Name = "Dgv_FX3UReadCbit"
        Dgv_FX3UReadCbit.RowTemplate.Height = 24
        Dgv_FX3UReadCbit.Size = New System.Drawing.Size(700, 300)
        Dgv_FX3UReadCbit.TabIndex = 70
        '
        'TabPage_FX3UReadSM
        '
        TabPage_FX3UReadSM.BackColor = System.Drawing.SystemColors.Control
        TabPage_FX3UReadSM.Controls.Add(GpBox_FX3UReadSM)
        TabPage_FX3UReadSM.Location = New System.Drawing.Point(4, 25)
        TabPage_FX3UReadSM.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        TabPage_FX3UReadSM.Name = "TabPage_FX3UReadSM"
        TabPage_FX3UReadSM.Size = New System.Drawing.Size(752, 413)
        TabPage_FX3UReadSM.TabIndex = 12
        TabPage_FX3UReadSM.Text = "   M8000~   "
        '
        'GpBox_FX3UReadSM
        '
        GpBox_FX3UReadSM.BackColor = System.Drawing.SystemColors.Control
        GpBox_FX3UReadSM.Controls.Add(Btn_FX3UReadSM)
        GpBox_FX3UReadSM.Controls.Add(Txt_FX3UReadSM_Receive2)
        GpBox_FX3UReadSM.Controls.Add(Txt_FX3UReadSM_Receive)
        GpBox_FX3UReadSM.Controls.Add(Txt_FX3UReadSM_send)
        GpBox_FX3UReadSM.Controls.Add(Label27)
        GpBox_FX3UReadSM.Controls.Add(Label28)
        GpBox_FX3UReadSM.Controls.Add(Txt_FX3UReadSM_CheckSum)
        GpBox_FX3UReadSM.Controls.Add(Txt_FX3UReadSM_ETX)
        GpBox_FX3UReadSM.Controls.Add(NmrUD_FX3UReadSM_qty)
        GpBox_FX3UReadSM.Controls.Add(NmrUD_FX3UReadSM_Address)
        GpBox_FX3UReadSM.Controls.Add(Label29)
        GpBox_FX3UReadSM.Controls.Add(Label30)
        GpBox_FX3UReadSM.Controls.Add(Label31)
        GpBox_FX3UReadSM.Controls.Add(Label32)
        GpBox_FX3UReadSM.Controls.Add(Txt_FX3UReadSM_Function)
        GpBox_FX3UReadSM.Controls.Add(Txt_FX3UReadSM_STX)
        GpBox_FX3UReadSM.Controls.Add(Lbl_FX3UReadSM_SamplingSec)
        GpBox_FX3UReadSM.Controls.Add(NmrUD_FX3UReadSM_SamplingSec)
        GpBox_FX3UReadSM.Controls.Add(CheckBox_FX3UReadSM_Active)
        GpBox_FX3UReadSM.Controls.Add(Btn_FX3UReadSM_ClearDgv)
        GpBox_FX3UReadSM.Controls.Add(Dgv_FX3UReadSM)
        GpBox_FX3UReadSM.Location = New System.Drawing.Point(8, 10)
        GpBox_FX3UReadSM.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        GpBox_FX3UReadSM.Name = "GpBox_FX3UReadSM"
        GpBox_FX3UReadSM.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        GpBox_FX3UReadSM.Size = New System.Drawing.Size(754, 409)
        GpBox_FX3UReadSM.TabIndex = 76
        GpBox_FX3UReadSM.TabStop = False
        GpBox_FX3UReadSM.Text = "Read  M8000"
        '
        'Btn_FX3UReadSM
        '
        Btn_FX3UReadSM.AutoSize = True
        Btn_FX3UReadSM.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Btn_FX3UReadSM.Location = New System.Drawing.Point(360, 40)
        Btn_FX3UReadSM.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Btn_FX3UReadSM.Name = "Btn_FX3UReadSM"
        Btn_FX3UReadSM.Size = New System.Drawing.Size(70, 26)
        Btn_FX3UReadSM.TabIndex = 91
        Btn_FX3UReadSM.Text = "Read"
        Btn_FX3UReadSM.UseVisualStyleBackColor = True
        '
        'Txt_FX3UReadSM_Receive2
        '
        Txt_FX3UReadSM_Receive2.Location = New System.Drawing.Point(774, 62)
        Txt_FX3UReadSM_Receive2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Txt_FX3UReadSM_Receive2.Name = "Txt_FX3UReadSM_Receive2"
        Txt_FX3UReadSM_Receive2.Size = New System.Drawing.Size(77, 22)
        Txt_FX3UReadSM_Receive2.TabIndex = 166
        Txt_FX3UReadSM_Receive2.Visible = False
        '
        'Txt_FX3UReadSM_Receive
        '
        Txt_FX3UReadSM_Receive.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_FX3UReadSM_Receive.Location = New System.Drawing.Point(774, 45)
        Txt_FX3UReadSM_Receive.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Txt_FX3UReadSM_Receive.MaxLength = 2000
        Txt_FX3UReadSM_Receive.Name = "Txt_FX3UReadSM_Receive"
        Txt_FX3UReadSM_Receive.Size = New System.Drawing.Size(77, 26)
        Txt_FX3UReadSM_Receive.TabIndex = 165
        Txt_FX3UReadSM_Receive.Visible = False
        '
        'Txt_FX3UReadSM_send
        '
        Txt_FX3UReadSM_send.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_FX3UReadSM_send.Location = New System.Drawing.Point(774, 26)
        Txt_FX3UReadSM_send.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Txt_FX3UReadSM_send.MaxLength = 2000
        Txt_FX3UReadSM_send.Name = "Txt_FX3UReadSM_send"
        Txt_FX3UReadSM_send.Size = New System.Drawing.Size(77, 26)
        Txt_FX3UReadSM_send.TabIndex = 163
        Txt_FX3UReadSM_send.Visible = False
        '
        'Label27
        '
        Label27.AutoSize = True
        Label27.BackColor = System.Drawing.SystemColors.Control
        Label27.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label27.Location = New System.Drawing.Point(287, 23)
        Label27.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label27.Name = "Label27"
        Label27.Size = New System.Drawing.Size(72, 16)
        Label27.TabIndex = 162
        Label27.Text = "CheckSum"
        Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label27.Visible = False
        '
        'Label28
        '
        Label28.AutoSize = True
        Label28.BackColor = System.Drawing.SystemColors.Control
        Label28.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label28.Location = New System.Drawing.Point(235, 23)
        Label28.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label28.Name = "Label28"
        Label28.Size = New System.Drawing.Size(40, 16)
        Label28.TabIndex = 161
        Label28.Text = "尾碼"
        Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label28.Visible = False
        '
        'Txt_FX3UReadSM_CheckSum
        '
        Txt_FX3UReadSM_CheckSum.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_FX3UReadSM_CheckSum.Location = New System.Drawing.Point(289, 46)
        Txt_FX3UReadSM_CheckSum.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Txt_FX3UReadSM_CheckSum.MaxLength = 2000
        Txt_FX3UReadSM_CheckSum.Name = "Txt_FX3UReadSM_CheckSum"
        Txt_FX3UReadSM_CheckSum.Size = New System.Drawing.Size(72, 22)
        Txt_FX3UReadSM_CheckSum.TabIndex = 155
        Txt_FX3UReadSM_CheckSum.Visible = False
        '
        'Txt_FX3UReadSM_ETX
        '
        Txt_FX3UReadSM_ETX.BackColor = System.Drawing.SystemColors.Control
        Txt_FX3UReadSM_ETX.Enabled = False
        Txt_FX3UReadSM_ETX.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_FX3UReadSM_ETX.Location = New System.Drawing.Point(237, 46)
        Txt_FX3UReadSM_ETX.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Txt_FX3UReadSM_ETX.Name = "Txt_FX3UReadSM_ETX"
        Txt_FX3UReadSM_ETX.Size = New System.Drawing.Size(35, 22)
        Txt_FX3UReadSM_ETX.TabIndex = 160
        Txt_FX3UReadSM_ETX.Text = "03"
        Txt_FX3UReadSM_ETX.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Txt_FX3UReadSM_ETX.Visible = False
        '
        'NmrUD_FX3UReadSM_qty
        '
        NmrUD_FX3UReadSM_qty.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NmrUD_FX3UReadSM_qty.Location = New System.Drawing.Point(163, 46)
        NmrUD_FX3UReadSM_qty.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        NmrUD_FX3UReadSM_qty.Maximum = New Decimal(New Integer() {64, 0, 0, 0})
        NmrUD_FX3UReadSM_qty.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        NmrUD_FX3UReadSM_qty.Name = "NmrUD_FX3UReadSM_qty"
        NmrUD_FX3UReadSM_qty.Size = New System.Drawing.Size(62, 22)
        NmrUD_FX3UReadSM_qty.TabIndex = 159
        NmrUD_FX3UReadSM_qty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        NmrUD_FX3UReadSM_qty.Value = New Decimal(New Integer() {64, 0, 0, 0})
        NmrUD_FX3UReadSM_qty.Visible = False
        '
        'NmrUD_FX3UReadSM_Address
        '
        NmrUD_FX3UReadSM_Address.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NmrUD_FX3UReadSM_Address.Location = New System.Drawing.Point(93, 46)
        NmrUD_FX3UReadSM_Address.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        NmrUD_FX3UReadSM_Address.Maximum = New Decimal(New Integer() {7600, 0, 0, 0})
        NmrUD_FX3UReadSM_Address.Name = "NmrUD_FX3UReadSM_Address"
        NmrUD_FX3UReadSM_Address.Size = New System.Drawing.Size(62, 22)
        NmrUD_FX3UReadSM_Address.TabIndex = 158
        NmrUD_FX3UReadSM_Address.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        NmrUD_FX3UReadSM_Address.Visible = False
        '
        'Label29
        '
        Label29.AutoSize = True
        Label29.BackColor = System.Drawing.SystemColors.Control
        Label29.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label29.Location = New System.Drawing.Point(161, 23)
        Label29.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label29.Name = "Label29"
        Label29.Size = New System.Drawing.Size(29, 16)
        Label29.TabIndex = 157
        Label29.Text = "Qty"
        Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label29.Visible = False
        '
        'Label30
        '
        Label30.AutoSize = True
        Label30.BackColor = System.Drawing.SystemColors.Control
        Label30.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label30.Location = New System.Drawing.Point(93, 23)
        Label30.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label30.Name = "Label30"
        Label30.Size = New System.Drawing.Size(56, 16)
        Label30.TabIndex = 156
        Label30.Text = "Address"
        Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label30.Visible = False
        '
        'Label31
        '
        Label31.AutoSize = True
        Label31.BackColor = System.Drawing.SystemColors.Control
        Label31.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label31.Location = New System.Drawing.Point(60, 23)
        Label31.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label31.Name = "Label31"
        Label31.Size = New System.Drawing.Size(24, 16)
        Label31.TabIndex = 154
        Label31.Text = "讀"
        Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label31.Visible = False
        '
        'Label32
        '
        Label32.AutoSize = True
        Label32.BackColor = System.Drawing.SystemColors.Control
        Label32.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label32.Location = New System.Drawing.Point(19, 23)
        Label32.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label32.Name = "Label32"
        Label32.Size = New System.Drawing.Size(40, 16)
        Label32.TabIndex = 153
        Label32.Text = "頭碼"
        Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label32.Visible = False
        '
        'Txt_FX3UReadSM_Function
        '
        Txt_FX3UReadSM_Function.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_FX3UReadSM_Function.Location = New System.Drawing.Point(60, 46)
        Txt_FX3UReadSM_Function.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Txt_FX3UReadSM_Function.Name = "Txt_FX3UReadSM_Function"
        Txt_FX3UReadSM_Function.ReadOnly = True
        Txt_FX3UReadSM_Function.Size = New System.Drawing.Size(20, 22)
        Txt_FX3UReadSM_Function.TabIndex = 152
        Txt_FX3UReadSM_Function.Text = "0"
        Txt_FX3UReadSM_Function.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Txt_FX3UReadSM_Function.Visible = False
        '
        'Txt_FX3UReadSM_STX
        '
        Txt_FX3UReadSM_STX.BackColor = System.Drawing.SystemColors.Control
        Txt_FX3UReadSM_STX.Enabled = False
        Txt_FX3UReadSM_STX.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_FX3UReadSM_STX.Location = New System.Drawing.Point(19, 46)
        Txt_FX3UReadSM_STX.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Txt_FX3UReadSM_STX.Name = "Txt_FX3UReadSM_STX"
        Txt_FX3UReadSM_STX.Size = New System.Drawing.Size(33, 22)
        Txt_FX3UReadSM_STX.TabIndex = 151
        Txt_FX3UReadSM_STX.Text = "02"
        Txt_FX3UReadSM_STX.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Txt_FX3UReadSM_STX.Visible = False
        '
        'Lbl_FX3UReadSM_SamplingSec
        '
        Lbl_FX3UReadSM_SamplingSec.AutoSize = True
        Lbl_FX3UReadSM_SamplingSec.BackColor = System.Drawing.SystemColors.Control
        Lbl_FX3UReadSM_SamplingSec.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_FX3UReadSM_SamplingSec.Location = New System.Drawing.Point(540, 20)
        Lbl_FX3UReadSM_SamplingSec.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Lbl_FX3UReadSM_SamplingSec.Name = "Lbl_FX3UReadSM_SamplingSec"
        Lbl_FX3UReadSM_SamplingSec.Size = New System.Drawing.Size(77, 32)
        Lbl_FX3UReadSM_SamplingSec.TabIndex = 146
        Lbl_FX3UReadSM_SamplingSec.Text = "Continuous " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Interval"
        Lbl_FX3UReadSM_SamplingSec.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NmrUD_FX3UReadSM_SamplingSec
        '
        NmrUD_FX3UReadSM_SamplingSec.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NmrUD_FX3UReadSM_SamplingSec.Location = New System.Drawing.Point(540, 60)
        NmrUD_FX3UReadSM_SamplingSec.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        NmrUD_FX3UReadSM_SamplingSec.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        NmrUD_FX3UReadSM_SamplingSec.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        NmrUD_FX3UReadSM_SamplingSec.Name = "NmrUD_FX3UReadSM_SamplingSec"
        NmrUD_FX3UReadSM_SamplingSec.Size = New System.Drawing.Size(58, 22)
        NmrUD_FX3UReadSM_SamplingSec.TabIndex = 145
        NmrUD_FX3UReadSM_SamplingSec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        NmrUD_FX3UReadSM_SamplingSec.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'CheckBox_FX3UReadSM_Active
        '
        CheckBox_FX3UReadSM_Active.AutoSize = True
        CheckBox_FX3UReadSM_Active.BackColor = System.Drawing.Color.Silver
        CheckBox_FX3UReadSM_Active.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CheckBox_FX3UReadSM_Active.Location = New System.Drawing.Point(440, 40)
        CheckBox_FX3UReadSM_Active.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        CheckBox_FX3UReadSM_Active.Name = "CheckBox_FX3UReadSM_Active"
        CheckBox_FX3UReadSM_Active.Size = New System.Drawing.Size(92, 20)
        CheckBox_FX3UReadSM_Active.TabIndex = 92
        CheckBox_FX3UReadSM_Active.Text = "Continuous"
        CheckBox_FX3UReadSM_Active.UseVisualStyleBackColor = False
        '
        'Btn_FX3UReadSM_ClearDgv
        '
        Btn_FX3UReadSM_ClearDgv.AutoSize = True
        Btn_FX3UReadSM_ClearDgv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Btn_FX3UReadSM_ClearDgv.Location = New System.Drawing.Point(627, 373)
        Btn_FX3UReadSM_ClearDgv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Btn_FX3UReadSM_ClearDgv.Name = "Btn_FX3UReadSM_ClearDgv"
        Btn_FX3UReadSM_ClearDgv.Size = New System.Drawing.Size(93, 26)
        Btn_FX3UReadSM_ClearDgv.TabIndex = 71
        Btn_FX3UReadSM_ClearDgv.Text = "Clear Record"
        Btn_FX3UReadSM_ClearDgv.UseVisualStyleBackColor = True
        Btn_FX3UReadSM_ClearDgv.Visible = False
        '
        'Dgv_FX3UReadSM
        '
        DataGridViewCellStyle53.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Dgv_FX3UReadSM.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle53
        Dgv_FX3UReadSM.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle54.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle54.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle54.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle54.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle54.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle54.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle54.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Dgv_FX3UReadSM.DefaultCellStyle = DataGridViewCellStyle54
        Dgv_FX3UReadSM.Location = New System.Drawing.Point(20, 100)
        Dgv_FX3UReadSM.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Dgv_FX3UReadSM.Name = "Dgv_FX3UReadSM"
        Dgv_FX3UReadSM.RowTemplate.Height = 24
        Dgv_FX3UReadSM.Size = New System.Drawing.Size(700, 300)
        Dgv_FX3UReadSM.TabIndex = 70
        '
        'TabPage_FX3UReadTEV
        '
        TabPage_FX3UReadTEV.BackColor = System.Drawing.SystemColors.Control
        TabPage_FX3UReadTEV.Controls.Add(GpBox_FX3UReadTEV)
        TabPage_FX3UReadTEV.Location = New System.Drawing.Point(4, 25)
        TabPage_FX3UReadTEV.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        TabPage_FX3UReadTEV.Name = "TabPage_FX3UReadTEV"
        TabPage_FX3UReadTEV.Size = New System.Drawing.Size(752, 413)
        TabPage_FX3UReadTEV.TabIndex = 14
        TabPage_FX3UReadTEV.Text = "T Elapsed   "
        '
        'GpBox_FX3UReadTEV
        '
        GpBox_FX3UReadTEV.BackColor = System.Drawing.SystemColors.Control
        GpBox_FX3UReadTEV.Controls.Add(Txt_FX3UReadTEV_number)
        GpBox_FX3UReadTEV.Controls.Add(Btn_FX3UReadTEV)
        GpBox_FX3UReadTEV.Controls.Add(Txt_FX3UReadTEV_Receive2)
        GpBox_FX3UReadTEV.Controls.Add(Txt_FX3UReadTEV_Receive)
        GpBox_FX3UReadTEV.Controls.Add(Txt_FX3UReadTEV_send)
        GpBox_FX3UReadTEV.Controls.Add(Lbl_FX3UReadTEV_CheckSum)
        GpBox_FX3UReadTEV.Controls.Add(Lbl_FX3UReadTEV_ETX)
        GpBox_FX3UReadTEV.Controls.Add(Txt_FX3UReadTEV_CheckSum)
    End Sub


End Class
