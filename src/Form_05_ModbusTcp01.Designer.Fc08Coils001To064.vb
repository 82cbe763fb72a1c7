Partial Class Form_05_ModbusTcp01
    Inherits System.Windows.Forms.Form

    'KEEP IN MIND THAT THE FOLLOWING PROCEDURE IS REQUIRED BY THE WINDOWS FORM DESIGNER
    'IT CAN BE MODIFIED USING THE WINDOWS FORM DESIGNER.  
    'DO NOT MODIFY IT USING THE CODE EDITOR.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim DataGridViewCellStyle29 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Me.Lbl_MdTcpFc16RecordTimesCurrently.TabIndex = 90
        Me.Lbl_MdTcpFc16RecordTimesCurrently.Text = "Current times"
        Me.Lbl_MdTcpFc16RecordTimesCurrently.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_MdTcpFc16RecordTimesCurrently.Visible = False
        '
        'Label210
        '
        Me.Label210.BackColor = System.Drawing.SystemColors.Control
        Me.Label210.Location = New System.Drawing.Point(605, 275)
        Me.Label210.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(70, 25)
        Me.Label210.TabIndex = 88
        Me.Label210.Text = "Record times"
        Me.Label210.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label210.Visible = False
        '
        'TextBox42
        '
        Me.TextBox42.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox42.Location = New System.Drawing.Point(608, 303)
        Me.TextBox42.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(71, 27)
        Me.TextBox42.TabIndex = 87
        Me.TextBox42.Text = "30"
        Me.TextBox42.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox42.Visible = False
        '
        'Lbl_MdTcpFc16Qty
        '
        Me.Lbl_MdTcpFc16Qty.AutoSize = True
        Me.Lbl_MdTcpFc16Qty.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdTcpFc16Qty.Location = New System.Drawing.Point(310, 23)
        Me.Lbl_MdTcpFc16Qty.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdTcpFc16Qty.Name = "Lbl_MdTcpFc16Qty"
        Me.Lbl_MdTcpFc16Qty.Size = New System.Drawing.Size(29, 16)
        Me.Lbl_MdTcpFc16Qty.TabIndex = 83
        Me.Lbl_MdTcpFc16Qty.Text = "Qty"
        Me.Lbl_MdTcpFc16Qty.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdTcpFc16Address
        '
        Me.Lbl_MdTcpFc16Address.AutoSize = True
        Me.Lbl_MdTcpFc16Address.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdTcpFc16Address.Location = New System.Drawing.Point(233, 23)
        Me.Lbl_MdTcpFc16Address.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdTcpFc16Address.Name = "Lbl_MdTcpFc16Address"
        Me.Lbl_MdTcpFc16Address.Size = New System.Drawing.Size(56, 16)
        Me.Lbl_MdTcpFc16Address.TabIndex = 82
        Me.Lbl_MdTcpFc16Address.Text = "Address"
        Me.Lbl_MdTcpFc16Address.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdTcpFc16Function
        '
        Me.Lbl_MdTcpFc16Function.AutoSize = True
        Me.Lbl_MdTcpFc16Function.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdTcpFc16Function.Location = New System.Drawing.Point(155, 23)
        Me.Lbl_MdTcpFc16Function.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdTcpFc16Function.Name = "Lbl_MdTcpFc16Function"
        Me.Lbl_MdTcpFc16Function.Size = New System.Drawing.Size(38, 16)
        Me.Lbl_MdTcpFc16Function.TabIndex = 81
        Me.Lbl_MdTcpFc16Function.Text = "Code"
        Me.Lbl_MdTcpFc16Function.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdTcpFc16Station
        '
        Me.Lbl_MdTcpFc16Station.AutoSize = True
        Me.Lbl_MdTcpFc16Station.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdTcpFc16Station.Location = New System.Drawing.Point(77, 23)
        Me.Lbl_MdTcpFc16Station.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdTcpFc16Station.Name = "Lbl_MdTcpFc16Station"
        Me.Lbl_MdTcpFc16Station.Size = New System.Drawing.Size(49, 16)
        Me.Lbl_MdTcpFc16Station.TabIndex = 80
        Me.Lbl_MdTcpFc16Station.Text = "Station"
        Me.Lbl_MdTcpFc16Station.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Txt_MdTcpFc16Function
        '
        Me.Txt_MdTcpFc16Function.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdTcpFc16Function.Location = New System.Drawing.Point(155, 43)
        Me.Txt_MdTcpFc16Function.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdTcpFc16Function.Name = "Txt_MdTcpFc16Function"
        Me.Txt_MdTcpFc16Function.ReadOnly = True
        Me.Txt_MdTcpFc16Function.Size = New System.Drawing.Size(32, 22)
        Me.Txt_MdTcpFc16Function.TabIndex = 75
        Me.Txt_MdTcpFc16Function.Text = "16"
        Me.Txt_MdTcpFc16Function.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Btn_MdTcpFc16ClearDgv
        '
        Me.Btn_MdTcpFc16ClearDgv.AutoSize = True
        Me.Btn_MdTcpFc16ClearDgv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_MdTcpFc16ClearDgv.Location = New System.Drawing.Point(517, 356)
        Me.Btn_MdTcpFc16ClearDgv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_MdTcpFc16ClearDgv.Name = "Btn_MdTcpFc16ClearDgv"
        Me.Btn_MdTcpFc16ClearDgv.Size = New System.Drawing.Size(93, 26)
        Me.Btn_MdTcpFc16ClearDgv.TabIndex = 71
        Me.Btn_MdTcpFc16ClearDgv.Text = "Clear Record"
        Me.Btn_MdTcpFc16ClearDgv.UseVisualStyleBackColor = True
        '
        'CheckBox24
        '
        Me.CheckBox24.AutoSize = True
        Me.CheckBox24.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox24.Location = New System.Drawing.Point(571, 42)
        Me.CheckBox24.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.Size = New System.Drawing.Size(68, 20)
        Me.CheckBox24.TabIndex = 8
        Me.CheckBox24.Text = "Record"
        Me.CheckBox24.UseVisualStyleBackColor = False
        Me.CheckBox24.Visible = False
        '
        'Dgv_MdTcpFc16
        '
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Dgv_MdTcpFc16.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle29
        Me.Dgv_MdTcpFc16.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Dgv_MdTcpFc16.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle30.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle30.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle30.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle30.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle30.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle30.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_MdTcpFc16.DefaultCellStyle = DataGridViewCellStyle30
        Me.Dgv_MdTcpFc16.Location = New System.Drawing.Point(19, 100)
        Me.Dgv_MdTcpFc16.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Dgv_MdTcpFc16.Name = "Dgv_MdTcpFc16"
        Me.Dgv_MdTcpFc16.RowTemplate.Height = 24
        Me.Dgv_MdTcpFc16.Size = New System.Drawing.Size(600, 250)
        Me.Dgv_MdTcpFc16.TabIndex = 70
        '
        'TabPageTcpFc08
        '
        Me.TabPageTcpFc08.BackColor = System.Drawing.SystemColors.Control
        Me.TabPageTcpFc08.Controls.Add(Me.GpBox_MdTcpFc08)
        Me.TabPageTcpFc08.Location = New System.Drawing.Point(4, 25)
        Me.TabPageTcpFc08.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPageTcpFc08.Name = "TabPageTcpFc08"
        Me.TabPageTcpFc08.Size = New System.Drawing.Size(746, 491)
        Me.TabPageTcpFc08.TabIndex = 7
        Me.TabPageTcpFc08.Text = "08  Diagnostics  "
        '
        'GpBox_MdTcpFc08
        '
        Me.GpBox_MdTcpFc08.BackColor = System.Drawing.Color.Silver
        Me.GpBox_MdTcpFc08.Controls.Add(Me.Lbl_MdTcpFc08AddressHex)
        Me.GpBox_MdTcpFc08.Controls.Add(Me.NmrUD_MdTcpFc08AddressHex)
        Me.GpBox_MdTcpFc08.Controls.Add(Me.NmrUD_MdTcpFc08ID)
        Me.GpBox_MdTcpFc08.Controls.Add(Me.NmrUD_MdTcpFc08Station)
        Me.GpBox_MdTcpFc08.Controls.Add(Me.Lbl_MdTcpFc08ID)
        Me.GpBox_MdTcpFc08.Controls.Add(Me.Lbl_MdTcpFc08Function)
        Me.GpBox_MdTcpFc08.Controls.Add(Me.Lbl_MdTcpFc08Station)
        Me.GpBox_MdTcpFc08.Controls.Add(Me.Txt_MdTcpFc08Function)
        Me.GpBox_MdTcpFc08.Controls.Add(Me.Lbl_MdTcpFc08Address)
        Me.GpBox_MdTcpFc08.Controls.Add(Me.Btn_MdTcpFc08Write)
        Me.GpBox_MdTcpFc08.Controls.Add(Me.NmrUD_MdTcpFc08Address)
        Me.GpBox_MdTcpFc08.Controls.Add(Me.Txt_MdTcpFc08SendMsg)
        Me.GpBox_MdTcpFc08.Controls.Add(Me.Lbl_MdTcpFc08SendMsg)
        Me.GpBox_MdTcpFc08.Controls.Add(Me.NmrUD_MdTcpFc08SetValue)
        Me.GpBox_MdTcpFc08.Controls.Add(Me.Txt_MdTcpFc08ReceiveMsg)
        Me.GpBox_MdTcpFc08.Controls.Add(Me.Lbl_MdTcpFc08ReceiveMsg)
        Me.GpBox_MdTcpFc08.Controls.Add(Me.Lbl_MdTcpFc08SetValue)
        Me.GpBox_MdTcpFc08.Controls.Add(Me.Txt_MdTcpFc08ErrorMsg)
        Me.GpBox_MdTcpFc08.Controls.Add(Me.Lbl_MdTcpFc08ErrorMsg)
        Me.GpBox_MdTcpFc08.Location = New System.Drawing.Point(10, 10)
        Me.GpBox_MdTcpFc08.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GpBox_MdTcpFc08.Name = "GpBox_MdTcpFc08"
        Me.GpBox_MdTcpFc08.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GpBox_MdTcpFc08.Size = New System.Drawing.Size(731, 478)
        Me.GpBox_MdTcpFc08.TabIndex = 136
        Me.GpBox_MdTcpFc08.TabStop = False
        Me.GpBox_MdTcpFc08.Text = "08 Diagnostics"
        Me.GpBox_MdTcpFc08.Visible = False
        '
        'Lbl_MdTcpFc08AddressHex
        '
        Me.Lbl_MdTcpFc08AddressHex.AutoSize = True
        Me.Lbl_MdTcpFc08AddressHex.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdTcpFc08AddressHex.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_MdTcpFc08AddressHex.Location = New System.Drawing.Point(226, 86)
        Me.Lbl_MdTcpFc08AddressHex.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdTcpFc08AddressHex.Name = "Lbl_MdTcpFc08AddressHex"
        Me.Lbl_MdTcpFc08AddressHex.Size = New System.Drawing.Size(31, 16)
        Me.Lbl_MdTcpFc08AddressHex.TabIndex = 152
        Me.Lbl_MdTcpFc08AddressHex.Tag = ""
        Me.Lbl_MdTcpFc08AddressHex.Text = "Hex"
        Me.Lbl_MdTcpFc08AddressHex.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NmrUD_MdTcpFc08AddressHex
        '
        Me.NmrUD_MdTcpFc08AddressHex.Enabled = False
        Me.NmrUD_MdTcpFc08AddressHex.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdTcpFc08AddressHex.Hexadecimal = True
        Me.NmrUD_MdTcpFc08AddressHex.Location = New System.Drawing.Point(257, 83)
        Me.NmrUD_MdTcpFc08AddressHex.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdTcpFc08AddressHex.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NmrUD_MdTcpFc08AddressHex.Name = "NmrUD_MdTcpFc08AddressHex"
        Me.NmrUD_MdTcpFc08AddressHex.Size = New System.Drawing.Size(62, 22)
        Me.NmrUD_MdTcpFc08AddressHex.TabIndex = 148
        Me.NmrUD_MdTcpFc08AddressHex.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NmrUD_MdTcpFc08ID
        '
        Me.NmrUD_MdTcpFc08ID.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdTcpFc08ID.Location = New System.Drawing.Point(23, 50)
        Me.NmrUD_MdTcpFc08ID.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdTcpFc08ID.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NmrUD_MdTcpFc08ID.Name = "NmrUD_MdTcpFc08ID"
        Me.NmrUD_MdTcpFc08ID.Size = New System.Drawing.Size(62, 22)
        Me.NmrUD_MdTcpFc08ID.TabIndex = 147
        Me.NmrUD_MdTcpFc08ID.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdTcpFc08ID.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NmrUD_MdTcpFc08Station
        '
        Me.NmrUD_MdTcpFc08Station.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdTcpFc08Station.Location = New System.Drawing.Point(101, 50)
        Me.NmrUD_MdTcpFc08Station.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdTcpFc08Station.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NmrUD_MdTcpFc08Station.Name = "NmrUD_MdTcpFc08Station"
        Me.NmrUD_MdTcpFc08Station.Size = New System.Drawing.Size(62, 22)
        Me.NmrUD_MdTcpFc08Station.TabIndex = 139
        Me.NmrUD_MdTcpFc08Station.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdTcpFc08Station.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Lbl_MdTcpFc08ID
        '
        Me.Lbl_MdTcpFc08ID.AutoSize = True
        Me.Lbl_MdTcpFc08ID.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdTcpFc08ID.Location = New System.Drawing.Point(23, 30)
        Me.Lbl_MdTcpFc08ID.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdTcpFc08ID.Name = "Lbl_MdTcpFc08ID"
        Me.Lbl_MdTcpFc08ID.Size = New System.Drawing.Size(20, 16)
        Me.Lbl_MdTcpFc08ID.TabIndex = 146
        Me.Lbl_MdTcpFc08ID.Text = "ID"
        Me.Lbl_MdTcpFc08ID.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdTcpFc08Function
        '
        Me.Lbl_MdTcpFc08Function.AutoSize = True
        Me.Lbl_MdTcpFc08Function.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdTcpFc08Function.Location = New System.Drawing.Point(179, 30)
        Me.Lbl_MdTcpFc08Function.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdTcpFc08Function.Name = "Lbl_MdTcpFc08Function"
        Me.Lbl_MdTcpFc08Function.Size = New System.Drawing.Size(38, 16)
        Me.Lbl_MdTcpFc08Function.TabIndex = 138
        Me.Lbl_MdTcpFc08Function.Text = "Code"
        Me.Lbl_MdTcpFc08Function.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdTcpFc08Station
        '
        Me.Lbl_MdTcpFc08Station.AutoSize = True
        Me.Lbl_MdTcpFc08Station.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdTcpFc08Station.Location = New System.Drawing.Point(101, 30)
        Me.Lbl_MdTcpFc08Station.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdTcpFc08Station.Name = "Lbl_MdTcpFc08Station"
        Me.Lbl_MdTcpFc08Station.Size = New System.Drawing.Size(49, 16)
        Me.Lbl_MdTcpFc08Station.TabIndex = 137
        Me.Lbl_MdTcpFc08Station.Text = "Station"
        Me.Lbl_MdTcpFc08Station.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Txt_MdTcpFc08Function
        '
        Me.Txt_MdTcpFc08Function.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdTcpFc08Function.Location = New System.Drawing.Point(179, 50)
        Me.Txt_MdTcpFc08Function.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdTcpFc08Function.Name = "Txt_MdTcpFc08Function"
        Me.Txt_MdTcpFc08Function.ReadOnly = True
        Me.Txt_MdTcpFc08Function.Size = New System.Drawing.Size(32, 22)
        Me.Txt_MdTcpFc08Function.TabIndex = 136
        Me.Txt_MdTcpFc08Function.Text = "8"
        Me.Txt_MdTcpFc08Function.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_MdTcpFc08Address
        '
        Me.Lbl_MdTcpFc08Address.AutoSize = True
        Me.Lbl_MdTcpFc08Address.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdTcpFc08Address.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_MdTcpFc08Address.Location = New System.Drawing.Point(257, 30)
        Me.Lbl_MdTcpFc08Address.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdTcpFc08Address.Name = "Lbl_MdTcpFc08Address"
        Me.Lbl_MdTcpFc08Address.Size = New System.Drawing.Size(56, 16)
        Me.Lbl_MdTcpFc08Address.TabIndex = 134
        Me.Lbl_MdTcpFc08Address.Text = "Address"
        Me.Lbl_MdTcpFc08Address.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Btn_MdTcpFc08Write
        '
        Me.Btn_MdTcpFc08Write.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_MdTcpFc08Write.Location = New System.Drawing.Point(412, 50)
        Me.Btn_MdTcpFc08Write.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_MdTcpFc08Write.Name = "Btn_MdTcpFc08Write"
        Me.Btn_MdTcpFc08Write.Size = New System.Drawing.Size(62, 26)
        Me.Btn_MdTcpFc08Write.TabIndex = 125
        Me.Btn_MdTcpFc08Write.TabStop = False
        Me.Btn_MdTcpFc08Write.Text = "Test"
        Me.Btn_MdTcpFc08Write.UseVisualStyleBackColor = True
        '
        'NmrUD_MdTcpFc08Address
        '
        Me.NmrUD_MdTcpFc08Address.Enabled = False
        Me.NmrUD_MdTcpFc08Address.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdTcpFc08Address.Location = New System.Drawing.Point(257, 50)
        Me.NmrUD_MdTcpFc08Address.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdTcpFc08Address.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NmrUD_MdTcpFc08Address.Name = "NmrUD_MdTcpFc08Address"
        Me.NmrUD_MdTcpFc08Address.Size = New System.Drawing.Size(62, 22)
        Me.NmrUD_MdTcpFc08Address.TabIndex = 135
        Me.NmrUD_MdTcpFc08Address.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_MdTcpFc08SendMsg
        '
        Me.Txt_MdTcpFc08SendMsg.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdTcpFc08SendMsg.Location = New System.Drawing.Point(119, 105)
        Me.Txt_MdTcpFc08SendMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdTcpFc08SendMsg.Name = "Txt_MdTcpFc08SendMsg"
        Me.Txt_MdTcpFc08SendMsg.ReadOnly = True
        Me.Txt_MdTcpFc08SendMsg.Size = New System.Drawing.Size(380, 29)
        Me.Txt_MdTcpFc08SendMsg.TabIndex = 126
        '
        'Lbl_MdTcpFc08SendMsg
        '
        Me.Lbl_MdTcpFc08SendMsg.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdTcpFc08SendMsg.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_MdTcpFc08SendMsg.Location = New System.Drawing.Point(13, 105)
        Me.Lbl_MdTcpFc08SendMsg.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdTcpFc08SendMsg.Name = "Lbl_MdTcpFc08SendMsg"
        Me.Lbl_MdTcpFc08SendMsg.Size = New System.Drawing.Size(101, 30)
        Me.Lbl_MdTcpFc08SendMsg.TabIndex = 127
        Me.Lbl_MdTcpFc08SendMsg.Text = "Send Message"
        Me.Lbl_MdTcpFc08SendMsg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NmrUD_MdTcpFc08SetValue
        '
        Me.NmrUD_MdTcpFc08SetValue.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdTcpFc08SetValue.Location = New System.Drawing.Point(334, 50)
        Me.NmrUD_MdTcpFc08SetValue.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdTcpFc08SetValue.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NmrUD_MdTcpFc08SetValue.Minimum = New Decimal(New Integer() {32768, 0, 0, -2147483648})
        Me.NmrUD_MdTcpFc08SetValue.Name = "NmrUD_MdTcpFc08SetValue"
        Me.NmrUD_MdTcpFc08SetValue.Size = New System.Drawing.Size(62, 22)
        Me.NmrUD_MdTcpFc08SetValue.TabIndex = 133
        Me.NmrUD_MdTcpFc08SetValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdTcpFc08SetValue.Value = New Decimal(New Integer() {1234, 0, 0, 0})
        '
        'Txt_MdTcpFc08ReceiveMsg
        '
        Me.Txt_MdTcpFc08ReceiveMsg.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdTcpFc08ReceiveMsg.Location = New System.Drawing.Point(119, 134)
        Me.Txt_MdTcpFc08ReceiveMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdTcpFc08ReceiveMsg.Name = "Txt_MdTcpFc08ReceiveMsg"
        Me.Txt_MdTcpFc08ReceiveMsg.ReadOnly = True
        Me.Txt_MdTcpFc08ReceiveMsg.Size = New System.Drawing.Size(380, 29)
        Me.Txt_MdTcpFc08ReceiveMsg.TabIndex = 128
        '
        'Lbl_MdTcpFc08ReceiveMsg
        '
        Me.Lbl_MdTcpFc08ReceiveMsg.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdTcpFc08ReceiveMsg.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_MdTcpFc08ReceiveMsg.Location = New System.Drawing.Point(13, 136)
        Me.Lbl_MdTcpFc08ReceiveMsg.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdTcpFc08ReceiveMsg.Name = "Lbl_MdTcpFc08ReceiveMsg"
        Me.Lbl_MdTcpFc08ReceiveMsg.Size = New System.Drawing.Size(101, 30)
        Me.Lbl_MdTcpFc08ReceiveMsg.TabIndex = 129
        Me.Lbl_MdTcpFc08ReceiveMsg.Text = "Receiver Message"
        Me.Lbl_MdTcpFc08ReceiveMsg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl_MdTcpFc08SetValue
        '
        Me.Lbl_MdTcpFc08SetValue.AutoSize = True
        Me.Lbl_MdTcpFc08SetValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdTcpFc08SetValue.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_MdTcpFc08SetValue.Location = New System.Drawing.Point(334, 30)
        Me.Lbl_MdTcpFc08SetValue.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdTcpFc08SetValue.Name = "Lbl_MdTcpFc08SetValue"
        Me.Lbl_MdTcpFc08SetValue.Size = New System.Drawing.Size(40, 16)
        Me.Lbl_MdTcpFc08SetValue.TabIndex = 132
        Me.Lbl_MdTcpFc08SetValue.Text = "Value"
        Me.Lbl_MdTcpFc08SetValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Txt_MdTcpFc08ErrorMsg
        '
        Me.Txt_MdTcpFc08ErrorMsg.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdTcpFc08ErrorMsg.Location = New System.Drawing.Point(119, 163)
        Me.Txt_MdTcpFc08ErrorMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdTcpFc08ErrorMsg.Name = "Txt_MdTcpFc08ErrorMsg"
        Me.Txt_MdTcpFc08ErrorMsg.ReadOnly = True
        Me.Txt_MdTcpFc08ErrorMsg.Size = New System.Drawing.Size(380, 29)
        Me.Txt_MdTcpFc08ErrorMsg.TabIndex = 130
        '
        'Lbl_MdTcpFc08ErrorMsg
        '
        Me.Lbl_MdTcpFc08ErrorMsg.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdTcpFc08ErrorMsg.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_MdTcpFc08ErrorMsg.Location = New System.Drawing.Point(12, 167)
        Me.Lbl_MdTcpFc08ErrorMsg.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdTcpFc08ErrorMsg.Name = "Lbl_MdTcpFc08ErrorMsg"
        Me.Lbl_MdTcpFc08ErrorMsg.Size = New System.Drawing.Size(101, 30)
        Me.Lbl_MdTcpFc08ErrorMsg.TabIndex = 131
        Me.Lbl_MdTcpFc08ErrorMsg.Text = "Error"
        Me.Lbl_MdTcpFc08ErrorMsg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_MdTcpFc08ErrorMsg.Visible = False
        '
        'TabPageTcpFc07
        '
        Me.TabPageTcpFc07.BackColor = System.Drawing.Color.Silver
        Me.TabPageTcpFc07.Location = New System.Drawing.Point(4, 25)
        Me.TabPageTcpFc07.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPageTcpFc07.Name = "TabPageTcpFc07"
        Me.TabPageTcpFc07.Size = New System.Drawing.Size(746, 491)
        Me.TabPageTcpFc07.TabIndex = 6
        Me.TabPageTcpFc07.Text = "07  Read Exception Status       "
        '
        'TabPageTcpFc09
        '
        Me.TabPageTcpFc09.BackColor = System.Drawing.Color.Silver
        Me.TabPageTcpFc09.Location = New System.Drawing.Point(4, 25)
        Me.TabPageTcpFc09.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPageTcpFc09.Name = "TabPageTcpFc09"
        Me.TabPageTcpFc09.Size = New System.Drawing.Size(746, 491)
        Me.TabPageTcpFc09.TabIndex = 8
        Me.TabPageTcpFc09.Text = "09  Program 484      "
        '
        'TabPageTcpFc10
        '
        Me.TabPageTcpFc10.BackColor = System.Drawing.Color.Silver
        Me.TabPageTcpFc10.Location = New System.Drawing.Point(4, 25)
        Me.TabPageTcpFc10.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPageTcpFc10.Name = "TabPageTcpFc10"
        Me.TabPageTcpFc10.Size = New System.Drawing.Size(746, 491)
        Me.TabPageTcpFc10.TabIndex = 9
        Me.TabPageTcpFc10.Text = "10  poll 484      "
        '
        'TabPageTcpFc11
        '
        Me.TabPageTcpFc11.BackColor = System.Drawing.Color.Silver
        Me.TabPageTcpFc11.Location = New System.Drawing.Point(4, 25)
        Me.TabPageTcpFc11.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPageTcpFc11.Name = "TabPageTcpFc11"
        Me.TabPageTcpFc11.Size = New System.Drawing.Size(746, 491)
        Me.TabPageTcpFc11.TabIndex = 10
        Me.TabPageTcpFc11.Text = "11  Fetch Comm Evect Counter      "
        '
        'TabPageTcpFc12
        '
        Me.TabPageTcpFc12.BackColor = System.Drawing.Color.Silver
        Me.TabPageTcpFc12.Location = New System.Drawing.Point(4, 25)
        Me.TabPageTcpFc12.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPageTcpFc12.Name = "TabPageTcpFc12"
        Me.TabPageTcpFc12.Size = New System.Drawing.Size(746, 491)
        Me.TabPageTcpFc12.TabIndex = 11
        Me.TabPageTcpFc12.Text = "12  Fetch Comm. Event Log      "
        '
        'TabPageTcpFc13
        '
        Me.TabPageTcpFc13.BackColor = System.Drawing.Color.Silver
        Me.TabPageTcpFc13.Location = New System.Drawing.Point(4, 25)
        Me.TabPageTcpFc13.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPageTcpFc13.Name = "TabPageTcpFc13"
        Me.TabPageTcpFc13.Size = New System.Drawing.Size(746, 491)
        Me.TabPageTcpFc13.TabIndex = 12
        Me.TabPageTcpFc13.Text = "13  Program Countroller      "
        '
        'TabPageTcpFc14
        '
        Me.TabPageTcpFc14.BackColor = System.Drawing.Color.Silver
        Me.TabPageTcpFc14.Location = New System.Drawing.Point(4, 25)
        Me.TabPageTcpFc14.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPageTcpFc14.Name = "TabPageTcpFc14"
        Me.TabPageTcpFc14.Size = New System.Drawing.Size(746, 491)
        Me.TabPageTcpFc14.TabIndex = 13
        Me.TabPageTcpFc14.Text = "14  Poll Countroller      "
        '
        'TabPage_Coil_001_064
        '
        Me.TabPage_Coil_001_064.Controls.Add(Me.GroupBox1)
        Me.TabPage_Coil_001_064.Location = New System.Drawing.Point(4, 28)
        Me.TabPage_Coil_001_064.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPage_Coil_001_064.Name = "TabPage_Coil_001_064"
        Me.TabPage_Coil_001_064.Size = New System.Drawing.Size(776, 609)
        Me.TabPage_Coil_001_064.TabIndex = 3
        Me.TabPage_Coil_001_064.Text = "001_064   "
        Me.TabPage_Coil_001_064.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Txt_str)
        Me.GroupBox1.Controls.Add(Me.Button64)
        Me.GroupBox1.Controls.Add(Me.Button63)
        Me.GroupBox1.Controls.Add(Me.Button62)
        Me.GroupBox1.Controls.Add(Me.Button61)
        Me.GroupBox1.Controls.Add(Me.Button60)
        Me.GroupBox1.Controls.Add(Me.Button59)
        Me.GroupBox1.Controls.Add(Me.Button58)
        Me.GroupBox1.Controls.Add(Me.Button57)
        Me.GroupBox1.Controls.Add(Me.Button56)
        Me.GroupBox1.Controls.Add(Me.Button55)
        Me.GroupBox1.Controls.Add(Me.Button54)
        Me.GroupBox1.Controls.Add(Me.Button53)
        Me.GroupBox1.Controls.Add(Me.Button52)
        Me.GroupBox1.Controls.Add(Me.Button51)
        Me.GroupBox1.Controls.Add(Me.Button50)
        Me.GroupBox1.Controls.Add(Me.Button49)
        Me.GroupBox1.Controls.Add(Me.Button48)
        Me.GroupBox1.Controls.Add(Me.Button47)
        Me.GroupBox1.Controls.Add(Me.Button46)
        Me.GroupBox1.Controls.Add(Me.Button45)
        Me.GroupBox1.Controls.Add(Me.Button44)
        Me.GroupBox1.Controls.Add(Me.Button43)
        Me.GroupBox1.Controls.Add(Me.Button42)
        Me.GroupBox1.Controls.Add(Me.Button41)
        Me.GroupBox1.Controls.Add(Me.Button40)
        Me.GroupBox1.Controls.Add(Me.Button39)
        Me.GroupBox1.Controls.Add(Me.Button38)
        Me.GroupBox1.Controls.Add(Me.Button37)
        Me.GroupBox1.Controls.Add(Me.Button36)
        Me.GroupBox1.Controls.Add(Me.Button35)
        Me.GroupBox1.Controls.Add(Me.Button34)
        Me.GroupBox1.Controls.Add(Me.Button33)
        Me.GroupBox1.Controls.Add(Me.Button32)
        Me.GroupBox1.Controls.Add(Me.Button31)
        Me.GroupBox1.Controls.Add(Me.Button30)
        Me.GroupBox1.Controls.Add(Me.Button29)
        Me.GroupBox1.Controls.Add(Me.Button28)
        Me.GroupBox1.Controls.Add(Me.Button27)
        Me.GroupBox1.Controls.Add(Me.Button26)
        Me.GroupBox1.Controls.Add(Me.Button25)
        Me.GroupBox1.Controls.Add(Me.Button24)
        Me.GroupBox1.Controls.Add(Me.Button23)
        Me.GroupBox1.Controls.Add(Me.Button22)
        Me.GroupBox1.Controls.Add(Me.Button21)
        Me.GroupBox1.Controls.Add(Me.Button20)
        Me.GroupBox1.Controls.Add(Me.Button19)
        Me.GroupBox1.Controls.Add(Me.Button18)
        Me.GroupBox1.Controls.Add(Me.Button17)
        Me.GroupBox1.Controls.Add(Me.Button16)
        Me.GroupBox1.Controls.Add(Me.Button15)
        Me.GroupBox1.Controls.Add(Me.Button14)
        Me.GroupBox1.Controls.Add(Me.Button13)
        Me.GroupBox1.Controls.Add(Me.Button12)
        Me.GroupBox1.Controls.Add(Me.Button11)
        Me.GroupBox1.Controls.Add(Me.Button10)
        Me.GroupBox1.Controls.Add(Me.Button9)
        Me.GroupBox1.Controls.Add(Me.Button8)
        Me.GroupBox1.Controls.Add(Me.Button7)
        Me.GroupBox1.Controls.Add(Me.Button6)
        Me.GroupBox1.Controls.Add(Me.Button5)
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.Pic_ON)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Location = New System.Drawing.Point(16, 20)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox1.Size = New System.Drawing.Size(914, 687)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "GroupBox1"
        '
        'Txt_str
        '
        Me.Txt_str.Location = New System.Drawing.Point(746, 103)
        Me.Txt_str.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_str.Multiline = True
        Me.Txt_str.Name = "Txt_str"
        Me.Txt_str.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Txt_str.Size = New System.Drawing.Size(164, 319)
        Me.Txt_str.TabIndex = 65
        Me.Txt_str.Visible = False
        '
        'Button64
        '
        Me.Button64.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button64.Location = New System.Drawing.Point(656, 548)
        Me.Button64.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button64.Name = "Button64"
        Me.Button64.Size = New System.Drawing.Size(78, 60)
        Me.Button64.TabIndex = 64
        Me.Button64.Text = "Button64"
        Me.Button64.UseVisualStyleBackColor = False
        '
        'Button63
        '
        Me.Button63.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button63.Location = New System.Drawing.Point(574, 548)
        Me.Button63.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button63.Name = "Button63"
        Me.Button63.Size = New System.Drawing.Size(78, 60)
        Me.Button63.TabIndex = 63
        Me.Button63.Text = "Button63"
        Me.Button63.UseVisualStyleBackColor = False
        '
        'Button62
        '
        Me.Button62.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button62.Location = New System.Drawing.Point(492, 548)
        Me.Button62.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button62.Name = "Button62"
        Me.Button62.Size = New System.Drawing.Size(78, 60)
        Me.Button62.TabIndex = 62
        Me.Button62.Text = "Button62"
        Me.Button62.UseVisualStyleBackColor = False
        '
        'Button61
        '
        Me.Button61.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button61.Location = New System.Drawing.Point(409, 548)
        Me.Button61.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button61.Name = "Button61"
        Me.Button61.Size = New System.Drawing.Size(78, 60)
        Me.Button61.TabIndex = 61
        Me.Button61.Text = "Button61"
        Me.Button61.UseVisualStyleBackColor = False
        '
        'Button60
        '
        Me.Button60.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button60.Location = New System.Drawing.Point(656, 482)
        Me.Button60.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button60.Name = "Button60"
        Me.Button60.Size = New System.Drawing.Size(78, 60)
        Me.Button60.TabIndex = 60
        Me.Button60.Text = "Button60"
        Me.Button60.UseVisualStyleBackColor = False
        '
        'Button59
        '
        Me.Button59.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button59.Location = New System.Drawing.Point(574, 482)
        Me.Button59.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button59.Name = "Button59"
        Me.Button59.Size = New System.Drawing.Size(78, 60)
        Me.Button59.TabIndex = 59
        Me.Button59.Text = "Button59"
        Me.Button59.UseVisualStyleBackColor = False
        '
        'Button58
        '
        Me.Button58.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button58.Location = New System.Drawing.Point(492, 482)
        Me.Button58.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button58.Name = "Button58"
        Me.Button58.Size = New System.Drawing.Size(78, 60)
        Me.Button58.TabIndex = 58
        Me.Button58.Text = "Button58"
        Me.Button58.UseVisualStyleBackColor = False
        '
        'Button57
        '
        Me.Button57.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button57.Location = New System.Drawing.Point(409, 482)
        Me.Button57.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button57.Name = "Button57"
        Me.Button57.Size = New System.Drawing.Size(78, 60)
        Me.Button57.TabIndex = 57
        Me.Button57.Text = "Button57"
        Me.Button57.UseVisualStyleBackColor = False
        '
        'Button56
        '
        Me.Button56.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button56.Location = New System.Drawing.Point(656, 416)
        Me.Button56.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button56.Name = "Button56"
        Me.Button56.Size = New System.Drawing.Size(78, 60)
        Me.Button56.TabIndex = 56
        Me.Button56.Text = "Button56"
        Me.Button56.UseVisualStyleBackColor = False
        '
        'Button55
        '
        Me.Button55.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button55.Location = New System.Drawing.Point(574, 416)
        Me.Button55.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button55.Name = "Button55"
        Me.Button55.Size = New System.Drawing.Size(78, 60)
        Me.Button55.TabIndex = 55
        Me.Button55.Text = "Button55"
        Me.Button55.UseVisualStyleBackColor = False
        '
        'Button54
        '
        Me.Button54.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button54.Location = New System.Drawing.Point(492, 416)
        Me.Button54.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(78, 60)
        Me.Button54.TabIndex = 54
        Me.Button54.Text = "Button54"
        Me.Button54.UseVisualStyleBackColor = False
        '
        'Button53
        '
        Me.Button53.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button53.Location = New System.Drawing.Point(409, 416)
        Me.Button53.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(78, 60)
        Me.Button53.TabIndex = 53
        Me.Button53.Text = "Button53"
        Me.Button53.UseVisualStyleBackColor = False
        '
        'Button52
        '
        Me.Button52.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button52.Location = New System.Drawing.Point(656, 350)
        Me.Button52.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(78, 60)
        Me.Button52.TabIndex = 52
        Me.Button52.Text = "Button52"
        Me.Button52.UseVisualStyleBackColor = False
        '
        'Button51
        '
        Me.Button51.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button51.Location = New System.Drawing.Point(574, 350)
        Me.Button51.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(78, 60)
        Me.Button51.TabIndex = 51
        Me.Button51.Text = "Button51"
        Me.Button51.UseVisualStyleBackColor = False
        '
        'Button50
        '
        Me.Button50.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button50.Location = New System.Drawing.Point(492, 350)
        Me.Button50.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(78, 60)
        Me.Button50.TabIndex = 50
        Me.Button50.Text = "Button50"
        Me.Button50.UseVisualStyleBackColor = False
        '
        'Button49
        '
        Me.Button49.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button49.Location = New System.Drawing.Point(409, 350)
        Me.Button49.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(78, 60)
        Me.Button49.TabIndex = 49
        Me.Button49.Text = "Button49"
        Me.Button49.UseVisualStyleBackColor = False
        '
        'Button48
        '
        Me.Button48.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button48.Location = New System.Drawing.Point(286, 548)
        Me.Button48.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(78, 60)
        Me.Button48.TabIndex = 48
        Me.Button48.Text = "Button48"
        Me.Button48.UseVisualStyleBackColor = False
        '
        'Button47
        '
        Me.Button47.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button47.Location = New System.Drawing.Point(204, 548)
        Me.Button47.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(78, 60)
        Me.Button47.TabIndex = 47
        Me.Button47.Text = "Button47"
        Me.Button47.UseVisualStyleBackColor = False
        '
        'Button46
        '
        Me.Button46.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button46.Location = New System.Drawing.Point(121, 548)
        Me.Button46.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(78, 60)
        Me.Button46.TabIndex = 46
        Me.Button46.Text = "Button46"
        Me.Button46.UseVisualStyleBackColor = False
        '
        'Button45
        '
        Me.Button45.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button45.Location = New System.Drawing.Point(39, 548)
        Me.Button45.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(78, 60)
        Me.Button45.TabIndex = 45
        Me.Button45.Text = "Button45"
        Me.Button45.UseVisualStyleBackColor = False
        '
        'Button44
        '
        Me.Button44.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button44.Location = New System.Drawing.Point(286, 482)
        Me.Button44.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(78, 60)
        Me.Button44.TabIndex = 44
        Me.Button44.Text = "Button44"
        Me.Button44.UseVisualStyleBackColor = False
        '
        'Button43
        '
        Me.Button43.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button43.Location = New System.Drawing.Point(204, 482)
        Me.Button43.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(78, 60)
        Me.Button43.TabIndex = 43
        Me.Button43.Text = "Button43"
        Me.Button43.UseVisualStyleBackColor = False
        '
        'Button42
        '
        Me.Button42.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button42.Location = New System.Drawing.Point(121, 482)
        Me.Button42.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(78, 60)
        Me.Button42.TabIndex = 42
        Me.Button42.Text = "Button42"
        Me.Button42.UseVisualStyleBackColor = False
        '
        'Button41
        '
        Me.Button41.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button41.Location = New System.Drawing.Point(39, 482)
        Me.Button41.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(78, 60)
        Me.Button41.TabIndex = 41
        Me.Button41.Text = "Button41"
        Me.Button41.UseVisualStyleBackColor = False
        '
        'Button40
        '
        Me.Button40.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button40.Location = New System.Drawing.Point(286, 416)
        Me.Button40.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(78, 60)
        Me.Button40.TabIndex = 40
        Me.Button40.Text = "Button40"
        Me.Button40.UseVisualStyleBackColor = False
        '
        'Button39
        '
        Me.Button39.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button39.Location = New System.Drawing.Point(204, 416)
        Me.Button39.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(78, 60)
        Me.Button39.TabIndex = 39
        Me.Button39.Text = "Button39"
        Me.Button39.UseVisualStyleBackColor = False
        '
        'Button38
        '
        Me.Button38.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button38.Location = New System.Drawing.Point(121, 416)
        Me.Button38.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(78, 60)
        Me.Button38.TabIndex = 38
        Me.Button38.Text = "Button38"
        Me.Button38.UseVisualStyleBackColor = False
        '
        'Button37
        '
        Me.Button37.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button37.Location = New System.Drawing.Point(39, 416)
        Me.Button37.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(78, 60)
        Me.Button37.TabIndex = 37
        Me.Button37.Text = "Button37"
        Me.Button37.UseVisualStyleBackColor = False
        '
        'Button36
        '
        Me.Button36.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button36.Location = New System.Drawing.Point(286, 350)
        Me.Button36.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(78, 60)
        Me.Button36.TabIndex = 36
        Me.Button36.Text = "Button36"
        Me.Button36.UseVisualStyleBackColor = False
        '
        'Button35
        '
        Me.Button35.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button35.Location = New System.Drawing.Point(204, 350)
        Me.Button35.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(78, 60)
        Me.Button35.TabIndex = 35
        Me.Button35.Text = "Button35"
        Me.Button35.UseVisualStyleBackColor = False
        '
        'Button34
        '
        Me.Button34.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button34.Location = New System.Drawing.Point(121, 350)
        Me.Button34.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(78, 60)
        Me.Button34.TabIndex = 34
        Me.Button34.Text = "Button34"
        Me.Button34.UseVisualStyleBackColor = False
        '
        'Button33
        '
        Me.Button33.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button33.Location = New System.Drawing.Point(39, 350)
        Me.Button33.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(78, 60)
        Me.Button33.TabIndex = 33
        Me.Button33.Text = "Button33"
        Me.Button33.UseVisualStyleBackColor = False
        '
        'Button32
        '
        Me.Button32.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button32.Location = New System.Drawing.Point(656, 248)
        Me.Button32.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(78, 60)
        Me.Button32.TabIndex = 32
        Me.Button32.Text = "Button32"
        Me.Button32.UseVisualStyleBackColor = False
        '
        'Button31
        '
        Me.Button31.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button31.Location = New System.Drawing.Point(574, 248)
        Me.Button31.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(78, 60)
        Me.Button31.TabIndex = 31
        Me.Button31.Text = "Button31"
        Me.Button31.UseVisualStyleBackColor = False
        '
        'Button30
        '
        Me.Button30.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button30.Location = New System.Drawing.Point(492, 248)
        Me.Button30.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(78, 60)
        Me.Button30.TabIndex = 30
        Me.Button30.Text = "Button30"
        Me.Button30.UseVisualStyleBackColor = False
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button29.Location = New System.Drawing.Point(409, 248)
        Me.Button29.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(78, 60)
        Me.Button29.TabIndex = 29
        Me.Button29.Text = "Button29"
        Me.Button29.UseVisualStyleBackColor = False
        '
        'Button28
        '
        Me.Button28.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button28.Location = New System.Drawing.Point(656, 182)
        Me.Button28.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(78, 60)
        Me.Button28.TabIndex = 28
        Me.Button28.Text = "Button28"
        Me.Button28.UseVisualStyleBackColor = False
        '
        'Button27
        '
        Me.Button27.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button27.Location = New System.Drawing.Point(574, 182)
        Me.Button27.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(78, 60)
        Me.Button27.TabIndex = 27
        Me.Button27.Text = "Button27"
        Me.Button27.UseVisualStyleBackColor = False
        '
        'Button26
        '
        Me.Button26.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button26.Location = New System.Drawing.Point(492, 182)
        Me.Button26.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(78, 60)
        Me.Button26.TabIndex = 26
        Me.Button26.Text = "Button26"
        Me.Button26.UseVisualStyleBackColor = False
        '
        'Button25
        '
        Me.Button25.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button25.Location = New System.Drawing.Point(409, 182)
        Me.Button25.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(78, 60)
        Me.Button25.TabIndex = 25
        Me.Button25.Text = "Button25"
        Me.Button25.UseVisualStyleBackColor = False
        '
        'Button24
        '
        Me.Button24.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button24.Location = New System.Drawing.Point(656, 116)
        Me.Button24.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(78, 60)
        Me.Button24.TabIndex = 24
        Me.Button24.Text = "Button24"
        Me.Button24.UseVisualStyleBackColor = False
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button23.Location = New System.Drawing.Point(574, 116)
        Me.Button23.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(78, 60)
        Me.Button23.TabIndex = 23
        Me.Button23.Text = "Button23"
        Me.Button23.UseVisualStyleBackColor = False
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button22.Location = New System.Drawing.Point(492, 116)
        Me.Button22.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(78, 60)
        Me.Button22.TabIndex = 22
        Me.Button22.Text = "Button22"
        Me.Button22.UseVisualStyleBackColor = False
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button21.Location = New System.Drawing.Point(409, 116)
        Me.Button21.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(78, 60)
        Me.Button21.TabIndex = 21
        Me.Button21.Text = "Button21"
        Me.Button21.UseVisualStyleBackColor = False
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button20.Location = New System.Drawing.Point(656, 50)
        Me.Button20.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(78, 60)
        Me.Button20.TabIndex = 20
        Me.Button20.Text = "Button20"
        Me.Button20.UseVisualStyleBackColor = False
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button19.Location = New System.Drawing.Point(574, 50)
        Me.Button19.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(78, 60)
        Me.Button19.TabIndex = 19
        Me.Button19.Text = "Button19"
        Me.Button19.UseVisualStyleBackColor = False
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button18.Location = New System.Drawing.Point(492, 50)
        Me.Button18.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(78, 60)
        Me.Button18.TabIndex = 18
        Me.Button18.Text = "Button18"
        Me.Button18.UseVisualStyleBackColor = False
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button17.Location = New System.Drawing.Point(409, 50)
        Me.Button17.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(78, 60)
        Me.Button17.TabIndex = 17
        Me.Button17.Text = "Button17"
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button16.Location = New System.Drawing.Point(286, 248)
        Me.Button16.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(78, 60)
        Me.Button16.TabIndex = 16
        Me.Button16.Text = "Button16"
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button15.Location = New System.Drawing.Point(204, 248)
        Me.Button15.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(78, 60)
        Me.Button15.TabIndex = 15
        Me.Button15.Text = "Button15"
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button14.Location = New System.Drawing.Point(121, 248)
        Me.Button14.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(78, 60)
        Me.Button14.TabIndex = 14
        Me.Button14.Text = "Button14"
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button13.Location = New System.Drawing.Point(39, 248)
        Me.Button13.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(78, 60)
        Me.Button13.TabIndex = 13
        Me.Button13.Text = "Button13"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button12.Location = New System.Drawing.Point(286, 182)
        Me.Button12.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(78, 60)
        Me.Button12.TabIndex = 12
        Me.Button12.Text = "Button12"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button11.Location = New System.Drawing.Point(204, 182)
        Me.Button11.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(78, 60)
        Me.Button11.TabIndex = 11
        Me.Button11.Text = "Button11"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button10.Location = New System.Drawing.Point(121, 182)
        Me.Button10.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(78, 60)
        Me.Button10.TabIndex = 10
        Me.Button10.Text = "Button10"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button9.Location = New System.Drawing.Point(39, 182)
        Me.Button9.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(78, 60)
        Me.Button9.TabIndex = 9
        Me.Button9.Text = "Button9"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button8.Location = New System.Drawing.Point(286, 116)
        Me.Button8.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(78, 60)
        Me.Button8.TabIndex = 8
        Me.Button8.Text = "Button8"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button7.Location = New System.Drawing.Point(204, 116)
        Me.Button7.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(78, 60)
        Me.Button7.TabIndex = 7
        Me.Button7.Text = "Button7"
        Me.Button7.UseVisualStyleBackColor = False
        '
    End Sub

End Class
