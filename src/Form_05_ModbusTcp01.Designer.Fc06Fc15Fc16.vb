Partial Class Form_05_ModbusTcp01
    Inherits System.Windows.Forms.Form

    'NOTE: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim DataGridViewCellStyle132 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle133 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Txt_Dec_low_test.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Dec_low_test.Location = New System.Drawing.Point(649, 275)
        Txt_Dec_low_test.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Txt_Dec_low_test.Name = "Txt_Dec_low_test"
        Txt_Dec_low_test.ReadOnly = True
        Txt_Dec_low_test.Size = New System.Drawing.Size(84, 29)
        Txt_Dec_low_test.TabIndex = 136
        Txt_Dec_low_test.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Txt_Dec_low_test.Visible = False
        '
        'Txt_Dec_high_test
        '
        Txt_Dec_high_test.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Dec_high_test.Location = New System.Drawing.Point(549, 275)
        Txt_Dec_high_test.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Txt_Dec_high_test.Name = "Txt_Dec_high_test"
        Txt_Dec_high_test.ReadOnly = True
        Txt_Dec_high_test.Size = New System.Drawing.Size(84, 29)
        Txt_Dec_high_test.TabIndex = 135
        Txt_Dec_high_test.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Txt_Dec_high_test.Visible = False
        '
        'Txt_Hex_All_02
        '
        Txt_Hex_All_02.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Hex_All_02.Location = New System.Drawing.Point(549, 170)
        Txt_Hex_All_02.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Txt_Hex_All_02.Name = "Txt_Hex_All_02"
        Txt_Hex_All_02.ReadOnly = True
        Txt_Hex_All_02.Size = New System.Drawing.Size(128, 29)
        Txt_Hex_All_02.TabIndex = 134
        Txt_Hex_All_02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Txt_Hex_All_02.Visible = False
        '
        'RdBtn_MdTcpFc06_2wordDec
        '
        RdBtn_MdTcpFc06_2wordDec.AutoSize = True
        RdBtn_MdTcpFc06_2wordDec.Location = New System.Drawing.Point(499, 16)
        RdBtn_MdTcpFc06_2wordDec.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        RdBtn_MdTcpFc06_2wordDec.Name = "RdBtn_MdTcpFc06_2wordDec"
        RdBtn_MdTcpFc06_2wordDec.Size = New System.Drawing.Size(64, 20)
        RdBtn_MdTcpFc06_2wordDec.TabIndex = 133
        RdBtn_MdTcpFc06_2wordDec.Text = "2 word"
        RdBtn_MdTcpFc06_2wordDec.UseVisualStyleBackColor = True
        '
        'RdBtn_MdTcpFc06_1wordDec
        '
        RdBtn_MdTcpFc06_1wordDec.AutoSize = True
        RdBtn_MdTcpFc06_1wordDec.Checked = True
        RdBtn_MdTcpFc06_1wordDec.Location = New System.Drawing.Point(397, 16)
        RdBtn_MdTcpFc06_1wordDec.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        RdBtn_MdTcpFc06_1wordDec.Name = "RdBtn_MdTcpFc06_1wordDec"
        RdBtn_MdTcpFc06_1wordDec.Size = New System.Drawing.Size(64, 20)
        RdBtn_MdTcpFc06_1wordDec.TabIndex = 132
        RdBtn_MdTcpFc06_1wordDec.TabStop = True
        RdBtn_MdTcpFc06_1wordDec.Text = "1 word"
        RdBtn_MdTcpFc06_1wordDec.UseVisualStyleBackColor = True
        '
        'Txt_Dec_low
        '
        Txt_Dec_low.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Dec_low.Location = New System.Drawing.Point(649, 240)
        Txt_Dec_low.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Txt_Dec_low.Name = "Txt_Dec_low"
        Txt_Dec_low.ReadOnly = True
        Txt_Dec_low.Size = New System.Drawing.Size(84, 29)
        Txt_Dec_low.TabIndex = 131
        Txt_Dec_low.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Txt_Dec_low.Visible = False
        '
        'Txt_Dec_high
        '
        Txt_Dec_high.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Dec_high.Location = New System.Drawing.Point(549, 240)
        Txt_Dec_high.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Txt_Dec_high.Name = "Txt_Dec_high"
        Txt_Dec_high.ReadOnly = True
        Txt_Dec_high.Size = New System.Drawing.Size(84, 29)
        Txt_Dec_high.TabIndex = 130
        Txt_Dec_high.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Txt_Dec_high.Visible = False
        '
        'Txt_hex_low
        '
        Txt_hex_low.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_hex_low.Location = New System.Drawing.Point(649, 205)
        Txt_hex_low.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Txt_hex_low.Name = "Txt_hex_low"
        Txt_hex_low.ReadOnly = True
        Txt_hex_low.Size = New System.Drawing.Size(84, 29)
        Txt_hex_low.TabIndex = 129
        Txt_hex_low.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Txt_hex_low.Visible = False
        '
        'Txt_hex_high
        '
        Txt_hex_high.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_hex_high.Location = New System.Drawing.Point(549, 205)
        Txt_hex_high.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Txt_hex_high.Name = "Txt_hex_high"
        Txt_hex_high.ReadOnly = True
        Txt_hex_high.Size = New System.Drawing.Size(84, 29)
        Txt_hex_high.TabIndex = 128
        Txt_hex_high.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Txt_hex_high.Visible = False
        '
        'Txt_Hex_All
        '
        Txt_Hex_All.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Hex_All.Location = New System.Drawing.Point(549, 135)
        Txt_Hex_All.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Txt_Hex_All.Name = "Txt_Hex_All"
        Txt_Hex_All.ReadOnly = True
        Txt_Hex_All.Size = New System.Drawing.Size(128, 29)
        Txt_Hex_All.TabIndex = 127
        Txt_Hex_All.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Txt_Hex_All.Visible = False
        '
        'NmrUD_MdTcpFc06SetDecValue2word
        '
        NmrUD_MdTcpFc06SetDecValue2word.Font = New System.Drawing.Font("Consolas", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NmrUD_MdTcpFc06SetDecValue2word.Location = New System.Drawing.Point(499, 39)
        NmrUD_MdTcpFc06SetDecValue2word.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        NmrUD_MdTcpFc06SetDecValue2word.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        NmrUD_MdTcpFc06SetDecValue2word.Minimum = New Decimal(New Integer() {-2147483648, 0, 0, -2147483648})
        NmrUD_MdTcpFc06SetDecValue2word.Name = "NmrUD_MdTcpFc06SetDecValue2word"
        NmrUD_MdTcpFc06SetDecValue2word.Size = New System.Drawing.Size(121, 26)
        NmrUD_MdTcpFc06SetDecValue2word.TabIndex = 125
        NmrUD_MdTcpFc06SetDecValue2word.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        NmrUD_MdTcpFc06SetDecValue2word.Visible = False
        '
        'NmrUD_MdTcpFc06Station
        '
        NmrUD_MdTcpFc06Station.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NmrUD_MdTcpFc06Station.Location = New System.Drawing.Point(72, 42)
        NmrUD_MdTcpFc06Station.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        NmrUD_MdTcpFc06Station.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        NmrUD_MdTcpFc06Station.Name = "NmrUD_MdTcpFc06Station"
        NmrUD_MdTcpFc06Station.Size = New System.Drawing.Size(50, 22)
        NmrUD_MdTcpFc06Station.TabIndex = 124
        NmrUD_MdTcpFc06Station.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        NmrUD_MdTcpFc06Station.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Lbl_MdTcpFc06Function
        '
        Lbl_MdTcpFc06Function.AutoSize = True
        Lbl_MdTcpFc06Function.BackColor = System.Drawing.SystemColors.Control
        Lbl_MdTcpFc06Function.Location = New System.Drawing.Point(123, 20)
        Lbl_MdTcpFc06Function.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Lbl_MdTcpFc06Function.Name = "Lbl_MdTcpFc06Function"
        Lbl_MdTcpFc06Function.Size = New System.Drawing.Size(38, 16)
        Lbl_MdTcpFc06Function.TabIndex = 123
        Lbl_MdTcpFc06Function.Text = "Code"
        Lbl_MdTcpFc06Function.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdTcpFc06Station
        '
        Lbl_MdTcpFc06Station.AutoSize = True
        Lbl_MdTcpFc06Station.BackColor = System.Drawing.SystemColors.Control
        Lbl_MdTcpFc06Station.Location = New System.Drawing.Point(69, 20)
        Lbl_MdTcpFc06Station.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Lbl_MdTcpFc06Station.Name = "Lbl_MdTcpFc06Station"
        Lbl_MdTcpFc06Station.Size = New System.Drawing.Size(49, 16)
        Lbl_MdTcpFc06Station.TabIndex = 122
        Lbl_MdTcpFc06Station.Text = "Station"
        Lbl_MdTcpFc06Station.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Txt_MdTcpFc06Function
        '
        Txt_MdTcpFc06Function.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_MdTcpFc06Function.Location = New System.Drawing.Point(129, 42)
        Txt_MdTcpFc06Function.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Txt_MdTcpFc06Function.Name = "Txt_MdTcpFc06Function"
        Txt_MdTcpFc06Function.ReadOnly = True
        Txt_MdTcpFc06Function.Size = New System.Drawing.Size(32, 22)
        Txt_MdTcpFc06Function.TabIndex = 121
        Txt_MdTcpFc06Function.Text = "06"
        Txt_MdTcpFc06Function.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_MdTcpFc06Address
        '
        Lbl_MdTcpFc06Address.AutoSize = True
        Lbl_MdTcpFc06Address.BackColor = System.Drawing.SystemColors.Control
        Lbl_MdTcpFc06Address.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Lbl_MdTcpFc06Address.Location = New System.Drawing.Point(201, 20)
        Lbl_MdTcpFc06Address.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Lbl_MdTcpFc06Address.Name = "Lbl_MdTcpFc06Address"
        Lbl_MdTcpFc06Address.Size = New System.Drawing.Size(56, 16)
        Lbl_MdTcpFc06Address.TabIndex = 119
        Lbl_MdTcpFc06Address.Text = "Address"
        Lbl_MdTcpFc06Address.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Btn_MdTcpFc06Write
        '
        Btn_MdTcpFc06Write.Location = New System.Drawing.Point(624, 38)
        Btn_MdTcpFc06Write.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Btn_MdTcpFc06Write.Name = "Btn_MdTcpFc06Write"
        Btn_MdTcpFc06Write.Size = New System.Drawing.Size(64, 56)
        Btn_MdTcpFc06Write.TabIndex = 98
        Btn_MdTcpFc06Write.Text = "Write"
        Btn_MdTcpFc06Write.UseVisualStyleBackColor = True
        '
        'Lbl_MdTcpFc06SetValue
        '
        Lbl_MdTcpFc06SetValue.AutoSize = True
        Lbl_MdTcpFc06SetValue.BackColor = System.Drawing.SystemColors.Control
        Lbl_MdTcpFc06SetValue.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Lbl_MdTcpFc06SetValue.Location = New System.Drawing.Point(315, 18)
        Lbl_MdTcpFc06SetValue.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Lbl_MdTcpFc06SetValue.Name = "Lbl_MdTcpFc06SetValue"
        Lbl_MdTcpFc06SetValue.Size = New System.Drawing.Size(40, 16)
        Lbl_MdTcpFc06SetValue.TabIndex = 116
        Lbl_MdTcpFc06SetValue.Text = "Value"
        Lbl_MdTcpFc06SetValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdTcpFc06Errors
        '
        Lbl_MdTcpFc06Errors.BackColor = System.Drawing.SystemColors.Control
        Lbl_MdTcpFc06Errors.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Lbl_MdTcpFc06Errors.Location = New System.Drawing.Point(427, 178)
        Lbl_MdTcpFc06Errors.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Lbl_MdTcpFc06Errors.Name = "Lbl_MdTcpFc06Errors"
        Lbl_MdTcpFc06Errors.Size = New System.Drawing.Size(117, 30)
        Lbl_MdTcpFc06Errors.TabIndex = 114
        Lbl_MdTcpFc06Errors.Text = "Error"
        Lbl_MdTcpFc06Errors.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Lbl_MdTcpFc06Errors.Visible = False
        '
        'Txt_MdTcpFc06Errors
        '
        Txt_MdTcpFc06Errors.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_MdTcpFc06Errors.Location = New System.Drawing.Point(23, 164)
        Txt_MdTcpFc06Errors.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Txt_MdTcpFc06Errors.Name = "Txt_MdTcpFc06Errors"
        Txt_MdTcpFc06Errors.ReadOnly = True
        Txt_MdTcpFc06Errors.Size = New System.Drawing.Size(391, 22)
        Txt_MdTcpFc06Errors.TabIndex = 113
        Txt_MdTcpFc06Errors.Visible = False
        '
        'Lbl_MdTcpFc06ReceiveMsg
        '
        Lbl_MdTcpFc06ReceiveMsg.BackColor = System.Drawing.SystemColors.Control
        Lbl_MdTcpFc06ReceiveMsg.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Lbl_MdTcpFc06ReceiveMsg.Location = New System.Drawing.Point(427, 147)
        Lbl_MdTcpFc06ReceiveMsg.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Lbl_MdTcpFc06ReceiveMsg.Name = "Lbl_MdTcpFc06ReceiveMsg"
        Lbl_MdTcpFc06ReceiveMsg.Size = New System.Drawing.Size(117, 30)
        Lbl_MdTcpFc06ReceiveMsg.TabIndex = 112
        Lbl_MdTcpFc06ReceiveMsg.Text = "Receiver Message"
        Lbl_MdTcpFc06ReceiveMsg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Lbl_MdTcpFc06ReceiveMsg.Visible = False
        '
        'Txt_MdTcpFc06ReceiveMsg
        '
        Txt_MdTcpFc06ReceiveMsg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_MdTcpFc06ReceiveMsg.Location = New System.Drawing.Point(23, 142)
        Txt_MdTcpFc06ReceiveMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Txt_MdTcpFc06ReceiveMsg.Name = "Txt_MdTcpFc06ReceiveMsg"
        Txt_MdTcpFc06ReceiveMsg.ReadOnly = True
        Txt_MdTcpFc06ReceiveMsg.Size = New System.Drawing.Size(391, 22)
        Txt_MdTcpFc06ReceiveMsg.TabIndex = 111
        '
        'Label74
        '
        Label74.BackColor = System.Drawing.SystemColors.Control
        Label74.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label74.Location = New System.Drawing.Point(427, 116)
        Label74.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label74.Name = "Label74"
        Label74.Size = New System.Drawing.Size(117, 30)
        Label74.TabIndex = 110
        Label74.Text = "Send Message"
        Label74.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label74.Visible = False
        '
        'Txt_MdTcpFc06SendMsg
        '
        Txt_MdTcpFc06SendMsg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_MdTcpFc06SendMsg.Location = New System.Drawing.Point(23, 120)
        Txt_MdTcpFc06SendMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Txt_MdTcpFc06SendMsg.Name = "Txt_MdTcpFc06SendMsg"
        Txt_MdTcpFc06SendMsg.ReadOnly = True
        Txt_MdTcpFc06SendMsg.Size = New System.Drawing.Size(391, 22)
        Txt_MdTcpFc06SendMsg.TabIndex = 109
        Txt_MdTcpFc06SendMsg.Visible = False
        '
        'TextBox1
        '
        TextBox1.BackColor = System.Drawing.Color.Silver
        TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        TextBox1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox1.Location = New System.Drawing.Point(445, 67)
        TextBox1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        TextBox1.Multiline = True
        TextBox1.Name = "TextBox1"
        TextBox1.ReadOnly = True
        TextBox1.Size = New System.Drawing.Size(84, 27)
        TextBox1.TabIndex = 158
        TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NmrUD_MdTcpFc06SetHexValue2word
        '
        NmrUD_MdTcpFc06SetHexValue2word.DecimalPlaces = 3
        NmrUD_MdTcpFc06SetHexValue2word.Enabled = False
        NmrUD_MdTcpFc06SetHexValue2word.Font = New System.Drawing.Font("Consolas", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NmrUD_MdTcpFc06SetHexValue2word.Hexadecimal = True
        NmrUD_MdTcpFc06SetHexValue2word.Location = New System.Drawing.Point(445, 67)
        NmrUD_MdTcpFc06SetHexValue2word.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        NmrUD_MdTcpFc06SetHexValue2word.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        NmrUD_MdTcpFc06SetHexValue2word.Minimum = New Decimal(New Integer() {-2147483648, 0, 0, -2147483648})
        NmrUD_MdTcpFc06SetHexValue2word.Name = "NmrUD_MdTcpFc06SetHexValue2word"
        NmrUD_MdTcpFc06SetHexValue2word.Size = New System.Drawing.Size(175, 26)
        NmrUD_MdTcpFc06SetHexValue2word.TabIndex = 154
        NmrUD_MdTcpFc06SetHexValue2word.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TabPageTcpFc15
        '
        TabPageTcpFc15.BackColor = System.Drawing.SystemColors.Control
        TabPageTcpFc15.Controls.Add(GpBox_MdTcpFc15)
        TabPageTcpFc15.Location = New System.Drawing.Point(4, 25)
        TabPageTcpFc15.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        TabPageTcpFc15.Name = "TabPageTcpFc15"
        TabPageTcpFc15.Size = New System.Drawing.Size(746, 491)
        TabPageTcpFc15.TabIndex = 14
        TabPageTcpFc15.Text = "15  Force Multiple Colis  "
        '
        'GpBox_MdTcpFc15
        '
        GpBox_MdTcpFc15.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        GpBox_MdTcpFc15.BackColor = System.Drawing.Color.Silver
        GpBox_MdTcpFc15.Controls.Add(Lbl_MdTcpFc15AddressHex)
        GpBox_MdTcpFc15.Controls.Add(NmrUD_MdTcpFc15AddressHex)
        GpBox_MdTcpFc15.Controls.Add(Txt_MdTcpFc15SaveFileName)
        GpBox_MdTcpFc15.Controls.Add(Txt_MdTcpFc15SaveFileNameInput)
        GpBox_MdTcpFc15.Controls.Add(NmrUD_MdTcpFc15ID)
        GpBox_MdTcpFc15.Controls.Add(Lbl_MdTcpFc15ID)
        GpBox_MdTcpFc15.Controls.Add(Txt_MdTcpFc15ReadFile)
        GpBox_MdTcpFc15.Controls.Add(Txt_MdTcpFc15SaveFileNameDate)
        GpBox_MdTcpFc15.Controls.Add(Btn_MdTcpFc15SaveCsv)
        GpBox_MdTcpFc15.Controls.Add(Btn_MdTcpFc15ReadFile)
        GpBox_MdTcpFc15.Controls.Add(NmrUD_MdTcpFc15Qty)
        GpBox_MdTcpFc15.Controls.Add(NmrUD_MdTcpFc15Address)
        GpBox_MdTcpFc15.Controls.Add(NmrUD_MdTcpFc15Station)
        GpBox_MdTcpFc15.Controls.Add(Txt_MdTcpFc15ReceiveMsg)
        GpBox_MdTcpFc15.Controls.Add(Txt_MdTcpFc15SendMsg)
        GpBox_MdTcpFc15.Controls.Add(CheckBox3)
        GpBox_MdTcpFc15.Controls.Add(Btn_MdTcpFc15Write)
        GpBox_MdTcpFc15.Controls.Add(Lbl_MdTcpFc15RecordTimesCurrently)
        GpBox_MdTcpFc15.Controls.Add(Label2)
        GpBox_MdTcpFc15.Controls.Add(Lbl_MdTcpFc15Qty)
        GpBox_MdTcpFc15.Controls.Add(Lbl_MdTcpFc15Address)
        GpBox_MdTcpFc15.Controls.Add(Lbl_MdTcpFc15Function)
        GpBox_MdTcpFc15.Controls.Add(Lbl_MdTcpFc15Station)
        GpBox_MdTcpFc15.Controls.Add(Txt_MdTcpFc15Function)
        GpBox_MdTcpFc15.Controls.Add(Btn_MdTcpFc15ClearDgv)
        GpBox_MdTcpFc15.Controls.Add(CheckBox4)
        GpBox_MdTcpFc15.Controls.Add(Dgv_MdTcpFc15)
        GpBox_MdTcpFc15.Controls.Add(Txt_MdTcpFc15ResultMsg)
        GpBox_MdTcpFc15.Location = New System.Drawing.Point(12, 6)
        GpBox_MdTcpFc15.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        GpBox_MdTcpFc15.Name = "GpBox_MdTcpFc15"
        GpBox_MdTcpFc15.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        GpBox_MdTcpFc15.Size = New System.Drawing.Size(714, 490)
        GpBox_MdTcpFc15.TabIndex = 79
        GpBox_MdTcpFc15.TabStop = False
        '
        'Lbl_MdTcpFc15AddressHex
        '
        Lbl_MdTcpFc15AddressHex.AutoSize = True
        Lbl_MdTcpFc15AddressHex.BackColor = System.Drawing.SystemColors.Control
        Lbl_MdTcpFc15AddressHex.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_MdTcpFc15AddressHex.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Lbl_MdTcpFc15AddressHex.Location = New System.Drawing.Point(164, 85)
        Lbl_MdTcpFc15AddressHex.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Lbl_MdTcpFc15AddressHex.Name = "Lbl_MdTcpFc15AddressHex"
        Lbl_MdTcpFc15AddressHex.Size = New System.Drawing.Size(31, 16)
        Lbl_MdTcpFc15AddressHex.TabIndex = 155
        Lbl_MdTcpFc15AddressHex.Tag = ""
        Lbl_MdTcpFc15AddressHex.Text = "Hex"
        Lbl_MdTcpFc15AddressHex.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NmrUD_MdTcpFc15AddressHex
        '
        NmrUD_MdTcpFc15AddressHex.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NmrUD_MdTcpFc15AddressHex.Hexadecimal = True
        NmrUD_MdTcpFc15AddressHex.Location = New System.Drawing.Point(195, 83)
        NmrUD_MdTcpFc15AddressHex.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        NmrUD_MdTcpFc15AddressHex.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        NmrUD_MdTcpFc15AddressHex.Name = "NmrUD_MdTcpFc15AddressHex"
        NmrUD_MdTcpFc15AddressHex.Size = New System.Drawing.Size(62, 22)
        NmrUD_MdTcpFc15AddressHex.TabIndex = 154
        NmrUD_MdTcpFc15AddressHex.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_MdTcpFc15SaveFileName
        '
        Txt_MdTcpFc15SaveFileName.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_MdTcpFc15SaveFileName.Location = New System.Drawing.Point(23, 397)
        Txt_MdTcpFc15SaveFileName.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Txt_MdTcpFc15SaveFileName.Name = "Txt_MdTcpFc15SaveFileName"
        Txt_MdTcpFc15SaveFileName.ReadOnly = True
        Txt_MdTcpFc15SaveFileName.Size = New System.Drawing.Size(484, 22)
        Txt_MdTcpFc15SaveFileName.TabIndex = 153
        '
        'Txt_MdTcpFc15SaveFileNameInput
        '
        Txt_MdTcpFc15SaveFileNameInput.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_MdTcpFc15SaveFileNameInput.Location = New System.Drawing.Point(26, 369)
        Txt_MdTcpFc15SaveFileNameInput.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Txt_MdTcpFc15SaveFileNameInput.Name = "Txt_MdTcpFc15SaveFileNameInput"
        Txt_MdTcpFc15SaveFileNameInput.Size = New System.Drawing.Size(300, 22)
        Txt_MdTcpFc15SaveFileNameInput.TabIndex = 152
        Txt_MdTcpFc15SaveFileNameInput.Text = "TCP_FC15_寫入紀錄_"
        '
        'NmrUD_MdTcpFc15ID
        '
        NmrUD_MdTcpFc15ID.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NmrUD_MdTcpFc15ID.Location = New System.Drawing.Point(23, 50)
        NmrUD_MdTcpFc15ID.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        NmrUD_MdTcpFc15ID.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        NmrUD_MdTcpFc15ID.Name = "NmrUD_MdTcpFc15ID"
        NmrUD_MdTcpFc15ID.Size = New System.Drawing.Size(50, 22)
        NmrUD_MdTcpFc15ID.TabIndex = 147
        NmrUD_MdTcpFc15ID.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        NmrUD_MdTcpFc15ID.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Lbl_MdTcpFc15ID
        '
        Lbl_MdTcpFc15ID.AutoSize = True
        Lbl_MdTcpFc15ID.BackColor = System.Drawing.SystemColors.Control
        Lbl_MdTcpFc15ID.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_MdTcpFc15ID.Location = New System.Drawing.Point(23, 30)
        Lbl_MdTcpFc15ID.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Lbl_MdTcpFc15ID.Name = "Lbl_MdTcpFc15ID"
        Lbl_MdTcpFc15ID.Size = New System.Drawing.Size(20, 16)
        Lbl_MdTcpFc15ID.TabIndex = 146
        Lbl_MdTcpFc15ID.Text = "ID"
        Lbl_MdTcpFc15ID.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Txt_MdTcpFc15ReadFile
        '
        Txt_MdTcpFc15ReadFile.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_MdTcpFc15ReadFile.Location = New System.Drawing.Point(415, 58)
        Txt_MdTcpFc15ReadFile.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Txt_MdTcpFc15ReadFile.Name = "Txt_MdTcpFc15ReadFile"
        Txt_MdTcpFc15ReadFile.Size = New System.Drawing.Size(296, 22)
        Txt_MdTcpFc15ReadFile.TabIndex = 131
        '
        'Txt_MdTcpFc15SaveFileNameDate
        '
        Txt_MdTcpFc15SaveFileNameDate.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_MdTcpFc15SaveFileNameDate.Location = New System.Drawing.Point(337, 369)
        Txt_MdTcpFc15SaveFileNameDate.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Txt_MdTcpFc15SaveFileNameDate.Name = "Txt_MdTcpFc15SaveFileNameDate"
        Txt_MdTcpFc15SaveFileNameDate.ReadOnly = True
        Txt_MdTcpFc15SaveFileNameDate.Size = New System.Drawing.Size(180, 22)
        Txt_MdTcpFc15SaveFileNameDate.TabIndex = 129
        Txt_MdTcpFc15SaveFileNameDate.Text = "_YYYYMMDD_hhmmss.CSV"
        '
        'Btn_MdTcpFc15SaveCsv
        '
        Btn_MdTcpFc15SaveCsv.AutoSize = True
        Btn_MdTcpFc15SaveCsv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Btn_MdTcpFc15SaveCsv.Location = New System.Drawing.Point(425, 352)
        Btn_MdTcpFc15SaveCsv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Btn_MdTcpFc15SaveCsv.Name = "Btn_MdTcpFc15SaveCsv"
        Btn_MdTcpFc15SaveCsv.Size = New System.Drawing.Size(92, 26)
        Btn_MdTcpFc15SaveCsv.TabIndex = 128
        Btn_MdTcpFc15SaveCsv.Text = "Save to CSV"
        Btn_MdTcpFc15SaveCsv.UseVisualStyleBackColor = True
        '
        'Btn_MdTcpFc15ReadFile
        '
        Btn_MdTcpFc15ReadFile.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Btn_MdTcpFc15ReadFile.Location = New System.Drawing.Point(415, 25)
        Btn_MdTcpFc15ReadFile.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Btn_MdTcpFc15ReadFile.Name = "Btn_MdTcpFc15ReadFile"
        Btn_MdTcpFc15ReadFile.Size = New System.Drawing.Size(75, 27)
        Btn_MdTcpFc15ReadFile.TabIndex = 101
        Btn_MdTcpFc15ReadFile.Text = "Read File"
        Btn_MdTcpFc15ReadFile.UseVisualStyleBackColor = True
        '
        'NmrUD_MdTcpFc15Qty
        '
        NmrUD_MdTcpFc15Qty.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NmrUD_MdTcpFc15Qty.Location = New System.Drawing.Point(272, 50)
        NmrUD_MdTcpFc15Qty.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        NmrUD_MdTcpFc15Qty.Maximum = New Decimal(New Integer() {96, 0, 0, 0})
        NmrUD_MdTcpFc15Qty.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        NmrUD_MdTcpFc15Qty.Name = "NmrUD_MdTcpFc15Qty"
        NmrUD_MdTcpFc15Qty.Size = New System.Drawing.Size(50, 22)
        NmrUD_MdTcpFc15Qty.TabIndex = 100
        NmrUD_MdTcpFc15Qty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        NmrUD_MdTcpFc15Qty.Value = New Decimal(New Integer() {16, 0, 0, 0})
        '
        'NmrUD_MdTcpFc15Address
        '
        NmrUD_MdTcpFc15Address.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NmrUD_MdTcpFc15Address.Location = New System.Drawing.Point(195, 50)
        NmrUD_MdTcpFc15Address.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        NmrUD_MdTcpFc15Address.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        NmrUD_MdTcpFc15Address.Name = "NmrUD_MdTcpFc15Address"
        NmrUD_MdTcpFc15Address.Size = New System.Drawing.Size(62, 22)
        NmrUD_MdTcpFc15Address.TabIndex = 99
        NmrUD_MdTcpFc15Address.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NmrUD_MdTcpFc15Station
        '
        NmrUD_MdTcpFc15Station.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NmrUD_MdTcpFc15Station.Location = New System.Drawing.Point(79, 50)
        NmrUD_MdTcpFc15Station.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        NmrUD_MdTcpFc15Station.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        NmrUD_MdTcpFc15Station.Name = "NmrUD_MdTcpFc15Station"
        NmrUD_MdTcpFc15Station.Size = New System.Drawing.Size(50, 22)
        NmrUD_MdTcpFc15Station.TabIndex = 98
        NmrUD_MdTcpFc15Station.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        NmrUD_MdTcpFc15Station.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Txt_MdTcpFc15ReceiveMsg
        '
        Txt_MdTcpFc15ReceiveMsg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_MdTcpFc15ReceiveMsg.Location = New System.Drawing.Point(23, 453)
        Txt_MdTcpFc15ReceiveMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Txt_MdTcpFc15ReceiveMsg.Name = "Txt_MdTcpFc15ReceiveMsg"
        Txt_MdTcpFc15ReceiveMsg.ReadOnly = True
        Txt_MdTcpFc15ReceiveMsg.Size = New System.Drawing.Size(660, 22)
        Txt_MdTcpFc15ReceiveMsg.TabIndex = 94
        '
        'Txt_MdTcpFc15SendMsg
        '
        Txt_MdTcpFc15SendMsg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_MdTcpFc15SendMsg.Location = New System.Drawing.Point(23, 425)
        Txt_MdTcpFc15SendMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Txt_MdTcpFc15SendMsg.Name = "Txt_MdTcpFc15SendMsg"
        Txt_MdTcpFc15SendMsg.ReadOnly = True
        Txt_MdTcpFc15SendMsg.Size = New System.Drawing.Size(660, 22)
        Txt_MdTcpFc15SendMsg.TabIndex = 93
        Txt_MdTcpFc15SendMsg.Visible = False
        '
        'CheckBox3
        '
        CheckBox3.AutoSize = True
        CheckBox3.BackColor = System.Drawing.SystemColors.Control
        CheckBox3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CheckBox3.Location = New System.Drawing.Point(585, 6)
        CheckBox3.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        CheckBox3.Name = "CheckBox3"
        CheckBox3.Size = New System.Drawing.Size(92, 20)
        CheckBox3.TabIndex = 92
        CheckBox3.Text = "Continuous"
        CheckBox3.UseVisualStyleBackColor = False
        CheckBox3.Visible = False
        '
        'Btn_MdTcpFc15Write
        '
        Btn_MdTcpFc15Write.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Btn_MdTcpFc15Write.Location = New System.Drawing.Point(331, 48)
        Btn_MdTcpFc15Write.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Btn_MdTcpFc15Write.Name = "Btn_MdTcpFc15Write"
        Btn_MdTcpFc15Write.Size = New System.Drawing.Size(62, 26)
        Btn_MdTcpFc15Write.TabIndex = 91
        Btn_MdTcpFc15Write.Text = "Write"
        Btn_MdTcpFc15Write.UseVisualStyleBackColor = True
        '
        'Lbl_MdTcpFc15RecordTimesCurrently
        '
        Lbl_MdTcpFc15RecordTimesCurrently.AutoSize = True
        Lbl_MdTcpFc15RecordTimesCurrently.BackColor = System.Drawing.SystemColors.Control
        Lbl_MdTcpFc15RecordTimesCurrently.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_MdTcpFc15RecordTimesCurrently.Location = New System.Drawing.Point(585, 403)
        Lbl_MdTcpFc15RecordTimesCurrently.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Lbl_MdTcpFc15RecordTimesCurrently.Name = "Lbl_MdTcpFc15RecordTimesCurrently"
        Lbl_MdTcpFc15RecordTimesCurrently.Size = New System.Drawing.Size(86, 16)
        Lbl_MdTcpFc15RecordTimesCurrently.TabIndex = 90
        Lbl_MdTcpFc15RecordTimesCurrently.Text = "Current times"
        Lbl_MdTcpFc15RecordTimesCurrently.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Lbl_MdTcpFc15RecordTimesCurrently.Visible = False
        '
        'Label2
        '
        Label2.BackColor = System.Drawing.SystemColors.Control
        Label2.Location = New System.Drawing.Point(611, 272)
        Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(70, 25)
        Label2.TabIndex = 88
        Label2.Text = "Record times"
        Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label2.Visible = False
        '
        'Lbl_MdTcpFc15Qty
        '
        Lbl_MdTcpFc15Qty.AutoSize = True
        Lbl_MdTcpFc15Qty.BackColor = System.Drawing.SystemColors.Control
        Lbl_MdTcpFc15Qty.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_MdTcpFc15Qty.Location = New System.Drawing.Point(272, 30)
        Lbl_MdTcpFc15Qty.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Lbl_MdTcpFc15Qty.Name = "Lbl_MdTcpFc15Qty"
        Lbl_MdTcpFc15Qty.Size = New System.Drawing.Size(29, 16)
        Lbl_MdTcpFc15Qty.TabIndex = 83
        Lbl_MdTcpFc15Qty.Text = "Qty"
        Lbl_MdTcpFc15Qty.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdTcpFc15Address
        '
        Lbl_MdTcpFc15Address.AutoSize = True
        Lbl_MdTcpFc15Address.BackColor = System.Drawing.SystemColors.Control
        Lbl_MdTcpFc15Address.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_MdTcpFc15Address.Location = New System.Drawing.Point(195, 30)
        Lbl_MdTcpFc15Address.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Lbl_MdTcpFc15Address.Name = "Lbl_MdTcpFc15Address"
        Lbl_MdTcpFc15Address.Size = New System.Drawing.Size(56, 16)
        Lbl_MdTcpFc15Address.TabIndex = 82
        Lbl_MdTcpFc15Address.Text = "Address"
        Lbl_MdTcpFc15Address.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdTcpFc15Function
        '
        Lbl_MdTcpFc15Function.AutoSize = True
        Lbl_MdTcpFc15Function.BackColor = System.Drawing.SystemColors.Control
        Lbl_MdTcpFc15Function.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_MdTcpFc15Function.Location = New System.Drawing.Point(136, 30)
        Lbl_MdTcpFc15Function.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Lbl_MdTcpFc15Function.Name = "Lbl_MdTcpFc15Function"
        Lbl_MdTcpFc15Function.Size = New System.Drawing.Size(38, 16)
        Lbl_MdTcpFc15Function.TabIndex = 81
        Lbl_MdTcpFc15Function.Text = "Code"
        Lbl_MdTcpFc15Function.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdTcpFc15Station
        '
        Lbl_MdTcpFc15Station.AutoSize = True
        Lbl_MdTcpFc15Station.BackColor = System.Drawing.SystemColors.Control
        Lbl_MdTcpFc15Station.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_MdTcpFc15Station.Location = New System.Drawing.Point(79, 30)
        Lbl_MdTcpFc15Station.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Lbl_MdTcpFc15Station.Name = "Lbl_MdTcpFc15Station"
        Lbl_MdTcpFc15Station.Size = New System.Drawing.Size(49, 16)
        Lbl_MdTcpFc15Station.TabIndex = 80
        Lbl_MdTcpFc15Station.Text = "Station"
        Lbl_MdTcpFc15Station.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Txt_MdTcpFc15Function
        '
        Txt_MdTcpFc15Function.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_MdTcpFc15Function.Location = New System.Drawing.Point(136, 50)
        Txt_MdTcpFc15Function.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Txt_MdTcpFc15Function.Name = "Txt_MdTcpFc15Function"
        Txt_MdTcpFc15Function.ReadOnly = True
        Txt_MdTcpFc15Function.Size = New System.Drawing.Size(32, 22)
        Txt_MdTcpFc15Function.TabIndex = 75
        Txt_MdTcpFc15Function.Text = "15"
        Txt_MdTcpFc15Function.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Btn_MdTcpFc15ClearDgv
        '
        Btn_MdTcpFc15ClearDgv.AutoSize = True
        Btn_MdTcpFc15ClearDgv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Btn_MdTcpFc15ClearDgv.Location = New System.Drawing.Point(517, 356)
        Btn_MdTcpFc15ClearDgv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Btn_MdTcpFc15ClearDgv.Name = "Btn_MdTcpFc15ClearDgv"
        Btn_MdTcpFc15ClearDgv.Size = New System.Drawing.Size(93, 26)
        Btn_MdTcpFc15ClearDgv.TabIndex = 71
        Btn_MdTcpFc15ClearDgv.Text = "Clear Record"
        Btn_MdTcpFc15ClearDgv.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        CheckBox4.AutoSize = True
        CheckBox4.BackColor = System.Drawing.SystemColors.Control
        CheckBox4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CheckBox4.Location = New System.Drawing.Point(585, 32)
        CheckBox4.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        CheckBox4.Name = "CheckBox4"
        CheckBox4.Size = New System.Drawing.Size(68, 20)
        CheckBox4.TabIndex = 8
        CheckBox4.Text = "Record"
        CheckBox4.UseVisualStyleBackColor = False
        CheckBox4.Visible = False
        '
        'Dgv_MdTcpFc15
        '
        DataGridViewCellStyle132.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Dgv_MdTcpFc15.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle132
        Dgv_MdTcpFc15.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Dgv_MdTcpFc15.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle133.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle133.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle133.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle133.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle133.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle133.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle133.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Dgv_MdTcpFc15.DefaultCellStyle = DataGridViewCellStyle133
        Dgv_MdTcpFc15.Location = New System.Drawing.Point(23, 100)
        Dgv_MdTcpFc15.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Dgv_MdTcpFc15.Name = "Dgv_MdTcpFc15"
        Dgv_MdTcpFc15.RowTemplate.Height = 24
        Dgv_MdTcpFc15.Size = New System.Drawing.Size(582, 250)
        Dgv_MdTcpFc15.TabIndex = 70
        '
        'Txt_MdTcpFc15ResultMsg
        '
        Txt_MdTcpFc15ResultMsg.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_MdTcpFc15ResultMsg.Location = New System.Drawing.Point(608, 126)
        Txt_MdTcpFc15ResultMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Txt_MdTcpFc15ResultMsg.Multiline = True
        Txt_MdTcpFc15ResultMsg.Name = "Txt_MdTcpFc15ResultMsg"
        Txt_MdTcpFc15ResultMsg.ReadOnly = True
        Txt_MdTcpFc15ResultMsg.Size = New System.Drawing.Size(45, 131)
        Txt_MdTcpFc15ResultMsg.TabIndex = 95
        Txt_MdTcpFc15ResultMsg.Visible = False
        '
        'TabPageTcpFc16
        '
        TabPageTcpFc16.BackColor = System.Drawing.SystemColors.Control
        TabPageTcpFc16.Controls.Add(GpBox_MdTcpFc16)
        TabPageTcpFc16.Location = New System.Drawing.Point(4, 25)
        TabPageTcpFc16.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        TabPageTcpFc16.Name = "TabPageTcpFc16"
        TabPageTcpFc16.Size = New System.Drawing.Size(746, 491)
        TabPageTcpFc16.TabIndex = 15
        TabPageTcpFc16.Text = "16 Preset Multiple Registers  "
        '
        'GpBox_MdTcpFc16
        '
        GpBox_MdTcpFc16.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        GpBox_MdTcpFc16.BackColor = System.Drawing.Color.Silver
        GpBox_MdTcpFc16.Controls.Add(Lbl_MdTcpFc16AddressHex)
        GpBox_MdTcpFc16.Controls.Add(NmrUD_MdTcpFc16AddressHex)
        GpBox_MdTcpFc16.Controls.Add(Txt_MdTcpFc16SaveFileName)
        GpBox_MdTcpFc16.Controls.Add(Txt_MdTcpFc16SaveFileNameInput)
        GpBox_MdTcpFc16.Controls.Add(NmrUD_MdTcpFc16ID)
        GpBox_MdTcpFc16.Controls.Add(Lbl_MdTcpFc16ID)
        GpBox_MdTcpFc16.Controls.Add(Txt_MdTcpFc16ReadFile)
        GpBox_MdTcpFc16.Controls.Add(Btn_MdTcpFc16ReadFile)
        GpBox_MdTcpFc16.Controls.Add(Txt_MdTcpFc16SaveFileNameDate)
        GpBox_MdTcpFc16.Controls.Add(Btn_MdTcpFc16SaveCsv)
        GpBox_MdTcpFc16.Controls.Add(NmrUD_MdTcpFc16Qty)
        GpBox_MdTcpFc16.Controls.Add(NmrUD_MdTcpFc16Address)
        GpBox_MdTcpFc16.Controls.Add(NmrUD_MdTcpFc16Station)
        GpBox_MdTcpFc16.Controls.Add(Txt_MdTcpFc06ResultMsg)
        GpBox_MdTcpFc16.Controls.Add(Txt_MdTcpFc16ReceiveMsg)
        GpBox_MdTcpFc16.Controls.Add(Txt_MdTcpFc16SendMsg)
        GpBox_MdTcpFc16.Controls.Add(CheckBox23)
        GpBox_MdTcpFc16.Controls.Add(Btn_MdTcpFc16Write)
        GpBox_MdTcpFc16.Controls.Add(Lbl_MdTcpFc16RecordTimesCurrently)
        GpBox_MdTcpFc16.Controls.Add(Label210)
        GpBox_MdTcpFc16.Controls.Add(TextBox42)
        GpBox_MdTcpFc16.Controls.Add(Lbl_MdTcpFc16Qty)
        GpBox_MdTcpFc16.Controls.Add(Lbl_MdTcpFc16Address)
        GpBox_MdTcpFc16.Controls.Add(Lbl_MdTcpFc16Function)
        GpBox_MdTcpFc16.Controls.Add(Lbl_MdTcpFc16Station)
        GpBox_MdTcpFc16.Controls.Add(Txt_MdTcpFc16Function)
        GpBox_MdTcpFc16.Controls.Add(Btn_MdTcpFc16ClearDgv)
        GpBox_MdTcpFc16.Controls.Add(CheckBox24)
        GpBox_MdTcpFc16.Controls.Add(Dgv_MdTcpFc16)
        GpBox_MdTcpFc16.Location = New System.Drawing.Point(5, 5)
        GpBox_MdTcpFc16.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        GpBox_MdTcpFc16.Name = "GpBox_MdTcpFc16"
        GpBox_MdTcpFc16.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        GpBox_MdTcpFc16.Size = New System.Drawing.Size(732, 490)
        GpBox_MdTcpFc16.TabIndex = 77
        GpBox_MdTcpFc16.TabStop = False
        '
        'Lbl_MdTcpFc16AddressHex
        '
        Lbl_MdTcpFc16AddressHex.AutoSize = True
        Lbl_MdTcpFc16AddressHex.BackColor = System.Drawing.SystemColors.Control
        Lbl_MdTcpFc16AddressHex.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_MdTcpFc16AddressHex.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Lbl_MdTcpFc16AddressHex.Location = New System.Drawing.Point(202, 78)
        Lbl_MdTcpFc16AddressHex.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Lbl_MdTcpFc16AddressHex.Name = "Lbl_MdTcpFc16AddressHex"
        Lbl_MdTcpFc16AddressHex.Size = New System.Drawing.Size(31, 16)
        Lbl_MdTcpFc16AddressHex.TabIndex = 155
        Lbl_MdTcpFc16AddressHex.Tag = ""
        Lbl_MdTcpFc16AddressHex.Text = "Hex"
        Lbl_MdTcpFc16AddressHex.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NmrUD_MdTcpFc16AddressHex
        '
        NmrUD_MdTcpFc16AddressHex.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NmrUD_MdTcpFc16AddressHex.Hexadecimal = True
        NmrUD_MdTcpFc16AddressHex.Location = New System.Drawing.Point(233, 76)
        NmrUD_MdTcpFc16AddressHex.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        NmrUD_MdTcpFc16AddressHex.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        NmrUD_MdTcpFc16AddressHex.Name = "NmrUD_MdTcpFc16AddressHex"
        NmrUD_MdTcpFc16AddressHex.Size = New System.Drawing.Size(62, 22)
        NmrUD_MdTcpFc16AddressHex.TabIndex = 154
        NmrUD_MdTcpFc16AddressHex.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_MdTcpFc16SaveFileName
        '
        Txt_MdTcpFc16SaveFileName.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_MdTcpFc16SaveFileName.Location = New System.Drawing.Point(12, 401)
        Txt_MdTcpFc16SaveFileName.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Txt_MdTcpFc16SaveFileName.Name = "Txt_MdTcpFc16SaveFileName"
        Txt_MdTcpFc16SaveFileName.ReadOnly = True
        Txt_MdTcpFc16SaveFileName.Size = New System.Drawing.Size(484, 22)
        Txt_MdTcpFc16SaveFileName.TabIndex = 153
        '
        'Txt_MdTcpFc16SaveFileNameInput
        '
        Txt_MdTcpFc16SaveFileNameInput.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_MdTcpFc16SaveFileNameInput.Location = New System.Drawing.Point(12, 373)
        Txt_MdTcpFc16SaveFileNameInput.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Txt_MdTcpFc16SaveFileNameInput.Name = "Txt_MdTcpFc16SaveFileNameInput"
        Txt_MdTcpFc16SaveFileNameInput.Size = New System.Drawing.Size(300, 22)
        Txt_MdTcpFc16SaveFileNameInput.TabIndex = 152
        Txt_MdTcpFc16SaveFileNameInput.Text = "TCP_FC16_寫入紀錄_"
        '
        'NmrUD_MdTcpFc16ID
        '
        NmrUD_MdTcpFc16ID.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NmrUD_MdTcpFc16ID.Location = New System.Drawing.Point(23, 50)
        NmrUD_MdTcpFc16ID.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        NmrUD_MdTcpFc16ID.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        NmrUD_MdTcpFc16ID.Name = "NmrUD_MdTcpFc16ID"
        NmrUD_MdTcpFc16ID.Size = New System.Drawing.Size(50, 22)
        NmrUD_MdTcpFc16ID.TabIndex = 147
        NmrUD_MdTcpFc16ID.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        NmrUD_MdTcpFc16ID.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Lbl_MdTcpFc16ID
        '
        Lbl_MdTcpFc16ID.AutoSize = True
        Lbl_MdTcpFc16ID.BackColor = System.Drawing.SystemColors.Control
        Lbl_MdTcpFc16ID.Location = New System.Drawing.Point(23, 30)
        Lbl_MdTcpFc16ID.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Lbl_MdTcpFc16ID.Name = "Lbl_MdTcpFc16ID"
        Lbl_MdTcpFc16ID.Size = New System.Drawing.Size(20, 16)
        Lbl_MdTcpFc16ID.TabIndex = 146
        Lbl_MdTcpFc16ID.Text = "ID"
        Lbl_MdTcpFc16ID.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Txt_MdTcpFc16ReadFile
        '
        Txt_MdTcpFc16ReadFile.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_MdTcpFc16ReadFile.Location = New System.Drawing.Point(429, 58)
        Txt_MdTcpFc16ReadFile.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Txt_MdTcpFc16ReadFile.Name = "Txt_MdTcpFc16ReadFile"
        Txt_MdTcpFc16ReadFile.Size = New System.Drawing.Size(296, 27)
        Txt_MdTcpFc16ReadFile.TabIndex = 133
        '
        'Btn_MdTcpFc16ReadFile
        '
        Btn_MdTcpFc16ReadFile.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Btn_MdTcpFc16ReadFile.Location = New System.Drawing.Point(429, 25)
        Btn_MdTcpFc16ReadFile.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Btn_MdTcpFc16ReadFile.Name = "Btn_MdTcpFc16ReadFile"
        Btn_MdTcpFc16ReadFile.Size = New System.Drawing.Size(75, 27)
        Btn_MdTcpFc16ReadFile.TabIndex = 132
        Btn_MdTcpFc16ReadFile.Text = "Read File"
        Btn_MdTcpFc16ReadFile.UseVisualStyleBackColor = True
        '
        'Txt_MdTcpFc16SaveFileNameDate
        '
        Txt_MdTcpFc16SaveFileNameDate.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_MdTcpFc16SaveFileNameDate.Location = New System.Drawing.Point(324, 373)
        Txt_MdTcpFc16SaveFileNameDate.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Txt_MdTcpFc16SaveFileNameDate.Name = "Txt_MdTcpFc16SaveFileNameDate"
        Txt_MdTcpFc16SaveFileNameDate.ReadOnly = True
        Txt_MdTcpFc16SaveFileNameDate.Size = New System.Drawing.Size(180, 22)
        Txt_MdTcpFc16SaveFileNameDate.TabIndex = 131
        Txt_MdTcpFc16SaveFileNameDate.Text = "_YYYYMMDD_hhmmss.CSV"
        '
        'Btn_MdTcpFc16SaveCsv
        '
        Btn_MdTcpFc16SaveCsv.AutoSize = True
        Btn_MdTcpFc16SaveCsv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Btn_MdTcpFc16SaveCsv.Location = New System.Drawing.Point(415, 356)
        Btn_MdTcpFc16SaveCsv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Btn_MdTcpFc16SaveCsv.Name = "Btn_MdTcpFc16SaveCsv"
        Btn_MdTcpFc16SaveCsv.Size = New System.Drawing.Size(92, 26)
        Btn_MdTcpFc16SaveCsv.TabIndex = 130
        Btn_MdTcpFc16SaveCsv.Text = "Save to CSV"
        Btn_MdTcpFc16SaveCsv.UseVisualStyleBackColor = True
        '
        'NmrUD_MdTcpFc16Qty
        '
        NmrUD_MdTcpFc16Qty.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NmrUD_MdTcpFc16Qty.Location = New System.Drawing.Point(310, 43)
        NmrUD_MdTcpFc16Qty.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        NmrUD_MdTcpFc16Qty.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        NmrUD_MdTcpFc16Qty.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        NmrUD_MdTcpFc16Qty.Name = "NmrUD_MdTcpFc16Qty"
        NmrUD_MdTcpFc16Qty.Size = New System.Drawing.Size(50, 22)
        NmrUD_MdTcpFc16Qty.TabIndex = 100
        NmrUD_MdTcpFc16Qty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        NmrUD_MdTcpFc16Qty.Value = New Decimal(New Integer() {16, 0, 0, 0})
        '
        'NmrUD_MdTcpFc16Address
        '
        NmrUD_MdTcpFc16Address.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NmrUD_MdTcpFc16Address.Location = New System.Drawing.Point(233, 43)
        NmrUD_MdTcpFc16Address.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        NmrUD_MdTcpFc16Address.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        NmrUD_MdTcpFc16Address.Name = "NmrUD_MdTcpFc16Address"
        NmrUD_MdTcpFc16Address.Size = New System.Drawing.Size(62, 22)
        NmrUD_MdTcpFc16Address.TabIndex = 99
        NmrUD_MdTcpFc16Address.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NmrUD_MdTcpFc16Station
        '
        NmrUD_MdTcpFc16Station.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NmrUD_MdTcpFc16Station.Location = New System.Drawing.Point(77, 43)
        NmrUD_MdTcpFc16Station.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        NmrUD_MdTcpFc16Station.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        NmrUD_MdTcpFc16Station.Name = "NmrUD_MdTcpFc16Station"
        NmrUD_MdTcpFc16Station.Size = New System.Drawing.Size(50, 22)
        NmrUD_MdTcpFc16Station.TabIndex = 98
        NmrUD_MdTcpFc16Station.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        NmrUD_MdTcpFc16Station.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Txt_MdTcpFc06ResultMsg
        '
        Txt_MdTcpFc06ResultMsg.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_MdTcpFc06ResultMsg.Location = New System.Drawing.Point(608, 147)
        Txt_MdTcpFc06ResultMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Txt_MdTcpFc06ResultMsg.Multiline = True
        Txt_MdTcpFc06ResultMsg.Name = "Txt_MdTcpFc06ResultMsg"
        Txt_MdTcpFc06ResultMsg.ReadOnly = True
        Txt_MdTcpFc06ResultMsg.Size = New System.Drawing.Size(55, 103)
        Txt_MdTcpFc06ResultMsg.TabIndex = 95
        Txt_MdTcpFc06ResultMsg.Visible = False
        '
        'Txt_MdTcpFc16ReceiveMsg
        '
        Txt_MdTcpFc16ReceiveMsg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_MdTcpFc16ReceiveMsg.Location = New System.Drawing.Point(12, 455)
        Txt_MdTcpFc16ReceiveMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Txt_MdTcpFc16ReceiveMsg.Name = "Txt_MdTcpFc16ReceiveMsg"
        Txt_MdTcpFc16ReceiveMsg.ReadOnly = True
        Txt_MdTcpFc16ReceiveMsg.Size = New System.Drawing.Size(660, 22)
        Txt_MdTcpFc16ReceiveMsg.TabIndex = 94
        '
        'Txt_MdTcpFc16SendMsg
        '
        Txt_MdTcpFc16SendMsg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_MdTcpFc16SendMsg.Location = New System.Drawing.Point(12, 427)
        Txt_MdTcpFc16SendMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Txt_MdTcpFc16SendMsg.Name = "Txt_MdTcpFc16SendMsg"
        Txt_MdTcpFc16SendMsg.ReadOnly = True
        Txt_MdTcpFc16SendMsg.Size = New System.Drawing.Size(660, 22)
        Txt_MdTcpFc16SendMsg.TabIndex = 93
        Txt_MdTcpFc16SendMsg.Visible = False
        '
        'CheckBox23
        '
        CheckBox23.AutoSize = True
        CheckBox23.BackColor = System.Drawing.SystemColors.Control
        CheckBox23.Location = New System.Drawing.Point(571, 16)
        CheckBox23.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        CheckBox23.Name = "CheckBox23"
        CheckBox23.Size = New System.Drawing.Size(92, 20)
        CheckBox23.TabIndex = 92
        CheckBox23.Text = "Continuous"
        CheckBox23.UseVisualStyleBackColor = False
        CheckBox23.Visible = False
        '
        'Btn_MdTcpFc16Write
        '
        Btn_MdTcpFc16Write.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Btn_MdTcpFc16Write.Location = New System.Drawing.Point(364, 42)
        Btn_MdTcpFc16Write.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Btn_MdTcpFc16Write.Name = "Btn_MdTcpFc16Write"
        Btn_MdTcpFc16Write.Size = New System.Drawing.Size(62, 26)
        Btn_MdTcpFc16Write.TabIndex = 91
        Btn_MdTcpFc16Write.Text = "Write"
        Btn_MdTcpFc16Write.UseVisualStyleBackColor = True
        '
        'Lbl_MdTcpFc16RecordTimesCurrently
        '
        Lbl_MdTcpFc16RecordTimesCurrently.AutoSize = True
        Lbl_MdTcpFc16RecordTimesCurrently.BackColor = System.Drawing.SystemColors.Control
        Lbl_MdTcpFc16RecordTimesCurrently.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_MdTcpFc16RecordTimesCurrently.Location = New System.Drawing.Point(611, 401)
        Lbl_MdTcpFc16RecordTimesCurrently.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Lbl_MdTcpFc16RecordTimesCurrently.Name = "Lbl_MdTcpFc16RecordTimesCurrently"
        Lbl_MdTcpFc16RecordTimesCurrently.Size = New System.Drawing.Size(86, 16)
    End Sub

End Class
