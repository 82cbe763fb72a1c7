Partial Class Form_03_ModbusRtu01
    Inherits System.Windows.Forms.Form


    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim DataGridViewCellStyle92 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle93 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle94 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle95 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.GpBox_MdRtuFc06.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GpBox_MdRtuFc06.Size = New System.Drawing.Size(700, 430)
        Me.GpBox_MdRtuFc06.TabIndex = 75
        Me.GpBox_MdRtuFc06.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(223, 148)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(83, 16)
        Me.Label1.TabIndex = 163
        Me.Label1.Text = "Value     Hex"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1.Visible = False
        '
        'NmrUD_MdRtuFc06SetValue2wordHex
        '
        Me.NmrUD_MdRtuFc06SetValue2wordHex.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdRtuFc06SetValue2wordHex.Hexadecimal = True
        Me.NmrUD_MdRtuFc06SetValue2wordHex.Location = New System.Drawing.Point(217, 206)
        Me.NmrUD_MdRtuFc06SetValue2wordHex.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdRtuFc06SetValue2wordHex.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.NmrUD_MdRtuFc06SetValue2wordHex.Minimum = New Decimal(New Integer() {-2147483648, 0, 0, -2147483648})
        Me.NmrUD_MdRtuFc06SetValue2wordHex.Name = "NmrUD_MdRtuFc06SetValue2wordHex"
        Me.NmrUD_MdRtuFc06SetValue2wordHex.Size = New System.Drawing.Size(144, 22)
        Me.NmrUD_MdRtuFc06SetValue2wordHex.TabIndex = 162
        Me.NmrUD_MdRtuFc06SetValue2wordHex.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdRtuFc06SetValue2wordHex.Value = New Decimal(New Integer() {1234567890, 0, 0, -2147483648})
        Me.NmrUD_MdRtuFc06SetValue2wordHex.Visible = False
        '
        'NmrUD_MdRtuFc06SetValueHex
        '
        Me.NmrUD_MdRtuFc06SetValueHex.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdRtuFc06SetValueHex.Hexadecimal = True
        Me.NmrUD_MdRtuFc06SetValueHex.Location = New System.Drawing.Point(217, 175)
        Me.NmrUD_MdRtuFc06SetValueHex.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdRtuFc06SetValueHex.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NmrUD_MdRtuFc06SetValueHex.Minimum = New Decimal(New Integer() {32768, 0, 0, -2147483648})
        Me.NmrUD_MdRtuFc06SetValueHex.Name = "NmrUD_MdRtuFc06SetValueHex"
        Me.NmrUD_MdRtuFc06SetValueHex.Size = New System.Drawing.Size(144, 22)
        Me.NmrUD_MdRtuFc06SetValueHex.TabIndex = 161
        Me.NmrUD_MdRtuFc06SetValueHex.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdRtuFc06SetValueHex.Value = New Decimal(New Integer() {8000, 0, 0, -2147483648})
        Me.NmrUD_MdRtuFc06SetValueHex.Visible = False
        '
        'Lbl_MdRtuFc06AddressHex
        '
        Me.Lbl_MdRtuFc06AddressHex.AutoSize = True
        Me.Lbl_MdRtuFc06AddressHex.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdRtuFc06AddressHex.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MdRtuFc06AddressHex.Location = New System.Drawing.Point(141, 74)
        Me.Lbl_MdRtuFc06AddressHex.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdRtuFc06AddressHex.Name = "Lbl_MdRtuFc06AddressHex"
        Me.Lbl_MdRtuFc06AddressHex.Size = New System.Drawing.Size(31, 16)
        Me.Lbl_MdRtuFc06AddressHex.TabIndex = 160
        Me.Lbl_MdRtuFc06AddressHex.Text = "Hex"
        Me.Lbl_MdRtuFc06AddressHex.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NmrUD_MdRtuFc06AddressHex
        '
        Me.NmrUD_MdRtuFc06AddressHex.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdRtuFc06AddressHex.Hexadecimal = True
        Me.NmrUD_MdRtuFc06AddressHex.Location = New System.Drawing.Point(172, 70)
        Me.NmrUD_MdRtuFc06AddressHex.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdRtuFc06AddressHex.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NmrUD_MdRtuFc06AddressHex.Name = "NmrUD_MdRtuFc06AddressHex"
        Me.NmrUD_MdRtuFc06AddressHex.Size = New System.Drawing.Size(62, 22)
        Me.NmrUD_MdRtuFc06AddressHex.TabIndex = 159
        Me.NmrUD_MdRtuFc06AddressHex.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Dec_low_test
        '
        Me.Txt_Dec_low_test.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Dec_low_test.Location = New System.Drawing.Point(486, 226)
        Me.Txt_Dec_low_test.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_Dec_low_test.Name = "Txt_Dec_low_test"
        Me.Txt_Dec_low_test.ReadOnly = True
        Me.Txt_Dec_low_test.Size = New System.Drawing.Size(84, 22)
        Me.Txt_Dec_low_test.TabIndex = 158
        Me.Txt_Dec_low_test.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_Dec_low_test.Visible = False
        '
        'Txt_Dec_high_test
        '
        Me.Txt_Dec_high_test.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Dec_high_test.Location = New System.Drawing.Point(386, 226)
        Me.Txt_Dec_high_test.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_Dec_high_test.Name = "Txt_Dec_high_test"
        Me.Txt_Dec_high_test.ReadOnly = True
        Me.Txt_Dec_high_test.Size = New System.Drawing.Size(84, 22)
        Me.Txt_Dec_high_test.TabIndex = 157
        Me.Txt_Dec_high_test.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_Dec_high_test.Visible = False
        '
        'Txt_Hex_All_02
        '
        Me.Txt_Hex_All_02.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Hex_All_02.Location = New System.Drawing.Point(386, 142)
        Me.Txt_Hex_All_02.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_Hex_All_02.Name = "Txt_Hex_All_02"
        Me.Txt_Hex_All_02.ReadOnly = True
        Me.Txt_Hex_All_02.Size = New System.Drawing.Size(128, 22)
        Me.Txt_Hex_All_02.TabIndex = 156
        Me.Txt_Hex_All_02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_Hex_All_02.Visible = False
        '
        'Txt_Dec_low
        '
        Me.Txt_Dec_low.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Dec_low.Location = New System.Drawing.Point(486, 202)
        Me.Txt_Dec_low.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_Dec_low.Name = "Txt_Dec_low"
        Me.Txt_Dec_low.ReadOnly = True
        Me.Txt_Dec_low.Size = New System.Drawing.Size(84, 22)
        Me.Txt_Dec_low.TabIndex = 155
        Me.Txt_Dec_low.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_Dec_low.Visible = False
        '
        'Txt_Dec_high
        '
        Me.Txt_Dec_high.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Dec_high.Location = New System.Drawing.Point(386, 202)
        Me.Txt_Dec_high.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_Dec_high.Name = "Txt_Dec_high"
        Me.Txt_Dec_high.ReadOnly = True
        Me.Txt_Dec_high.Size = New System.Drawing.Size(84, 22)
        Me.Txt_Dec_high.TabIndex = 154
        Me.Txt_Dec_high.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_Dec_high.Visible = False
        '
        'Txt_hex_low
        '
        Me.Txt_hex_low.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_hex_low.Location = New System.Drawing.Point(486, 177)
        Me.Txt_hex_low.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_hex_low.Name = "Txt_hex_low"
        Me.Txt_hex_low.ReadOnly = True
        Me.Txt_hex_low.Size = New System.Drawing.Size(84, 22)
        Me.Txt_hex_low.TabIndex = 153
        Me.Txt_hex_low.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_hex_low.Visible = False
        '
        'Txt_hex_high
        '
        Me.Txt_hex_high.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_hex_high.Location = New System.Drawing.Point(386, 177)
        Me.Txt_hex_high.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_hex_high.Name = "Txt_hex_high"
        Me.Txt_hex_high.ReadOnly = True
        Me.Txt_hex_high.Size = New System.Drawing.Size(84, 22)
        Me.Txt_hex_high.TabIndex = 152
        Me.Txt_hex_high.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_hex_high.Visible = False
        '
        'Txt_Hex_All
        '
        Me.Txt_Hex_All.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Hex_All.Location = New System.Drawing.Point(387, 118)
        Me.Txt_Hex_All.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_Hex_All.Name = "Txt_Hex_All"
        Me.Txt_Hex_All.ReadOnly = True
        Me.Txt_Hex_All.Size = New System.Drawing.Size(128, 22)
        Me.Txt_Hex_All.TabIndex = 151
        Me.Txt_Hex_All.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_Hex_All.Visible = False
        '
        'RdBtn_MdRtuFc06_2wordDec
        '
        Me.RdBtn_MdRtuFc06_2wordDec.AutoSize = True
        Me.RdBtn_MdRtuFc06_2wordDec.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RdBtn_MdRtuFc06_2wordDec.Location = New System.Drawing.Point(424, 66)
        Me.RdBtn_MdRtuFc06_2wordDec.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.RdBtn_MdRtuFc06_2wordDec.Name = "RdBtn_MdRtuFc06_2wordDec"
        Me.RdBtn_MdRtuFc06_2wordDec.Size = New System.Drawing.Size(91, 20)
        Me.RdBtn_MdRtuFc06_2wordDec.TabIndex = 150
        Me.RdBtn_MdRtuFc06_2wordDec.Text = "2 word Dec"
        Me.RdBtn_MdRtuFc06_2wordDec.UseVisualStyleBackColor = True
        '
        'RdBtn_MdRtuFc06_1wordDec
        '
        Me.RdBtn_MdRtuFc06_1wordDec.AutoSize = True
        Me.RdBtn_MdRtuFc06_1wordDec.Checked = True
        Me.RdBtn_MdRtuFc06_1wordDec.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RdBtn_MdRtuFc06_1wordDec.Location = New System.Drawing.Point(424, 33)
        Me.RdBtn_MdRtuFc06_1wordDec.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.RdBtn_MdRtuFc06_1wordDec.Name = "RdBtn_MdRtuFc06_1wordDec"
        Me.RdBtn_MdRtuFc06_1wordDec.Size = New System.Drawing.Size(91, 20)
        Me.RdBtn_MdRtuFc06_1wordDec.TabIndex = 149
        Me.RdBtn_MdRtuFc06_1wordDec.TabStop = True
        Me.RdBtn_MdRtuFc06_1wordDec.Text = "1 word Dec"
        Me.RdBtn_MdRtuFc06_1wordDec.UseVisualStyleBackColor = True
        '
        'NmrUD_MdRtuFc06SetValue2word
        '
        Me.NmrUD_MdRtuFc06SetValue2word.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdRtuFc06SetValue2word.Location = New System.Drawing.Point(318, 64)
        Me.NmrUD_MdRtuFc06SetValue2word.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdRtuFc06SetValue2word.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.NmrUD_MdRtuFc06SetValue2word.Minimum = New Decimal(New Integer() {-2147483648, 0, 0, -2147483648})
        Me.NmrUD_MdRtuFc06SetValue2word.Name = "NmrUD_MdRtuFc06SetValue2word"
        Me.NmrUD_MdRtuFc06SetValue2word.Size = New System.Drawing.Size(100, 22)
        Me.NmrUD_MdRtuFc06SetValue2word.TabIndex = 148
        Me.NmrUD_MdRtuFc06SetValue2word.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdRtuFc06SetValue2word.Value = New Decimal(New Integer() {1234567890, 0, 0, 0})
        Me.NmrUD_MdRtuFc06SetValue2word.Visible = False
        '
        'Lbl_MdRtuFc06SamplingSec
        '
        Me.Lbl_MdRtuFc06SamplingSec.AutoSize = True
        Me.Lbl_MdRtuFc06SamplingSec.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdRtuFc06SamplingSec.Location = New System.Drawing.Point(12, 304)
        Me.Lbl_MdRtuFc06SamplingSec.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdRtuFc06SamplingSec.Name = "Lbl_MdRtuFc06SamplingSec"
        Me.Lbl_MdRtuFc06SamplingSec.Size = New System.Drawing.Size(101, 16)
        Me.Lbl_MdRtuFc06SamplingSec.TabIndex = 147
        Me.Lbl_MdRtuFc06SamplingSec.Text = "interval seconds"
        Me.Lbl_MdRtuFc06SamplingSec.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_MdRtuFc06SamplingSec.Visible = False
        '
        'NmrUD_MdRtuFc06SamplingSec
        '
        Me.NmrUD_MdRtuFc06SamplingSec.Location = New System.Drawing.Point(12, 329)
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
        Me.NmrUD_MdRtuFc06RecordTimes.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdRtuFc06RecordTimes.Location = New System.Drawing.Point(12, 243)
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
        Me.CkBox_MdRtuFc06Active.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkBox_MdRtuFc06Active.Location = New System.Drawing.Point(12, 139)
        Me.CkBox_MdRtuFc06Active.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CkBox_MdRtuFc06Active.Name = "CkBox_MdRtuFc06Active"
        Me.CkBox_MdRtuFc06Active.Size = New System.Drawing.Size(90, 20)
        Me.CkBox_MdRtuFc06Active.TabIndex = 8
        Me.CkBox_MdRtuFc06Active.Text = "continuous"
        Me.CkBox_MdRtuFc06Active.UseVisualStyleBackColor = False
        Me.CkBox_MdRtuFc06Active.Visible = False
        '
        'NmrUD_MdRtuFc06SetValue
        '
        Me.NmrUD_MdRtuFc06SetValue.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdRtuFc06SetValue.Location = New System.Drawing.Point(318, 32)
        Me.NmrUD_MdRtuFc06SetValue.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdRtuFc06SetValue.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NmrUD_MdRtuFc06SetValue.Minimum = New Decimal(New Integer() {32768, 0, 0, -2147483648})
        Me.NmrUD_MdRtuFc06SetValue.Name = "NmrUD_MdRtuFc06SetValue"
        Me.NmrUD_MdRtuFc06SetValue.Size = New System.Drawing.Size(100, 22)
        Me.NmrUD_MdRtuFc06SetValue.TabIndex = 100
        Me.NmrUD_MdRtuFc06SetValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdRtuFc06SetValue.Value = New Decimal(New Integer() {12345, 0, 0, 0})
        '
        'NmrUD_MdRtuFc06Address
        '
        Me.NmrUD_MdRtuFc06Address.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdRtuFc06Address.Location = New System.Drawing.Point(172, 38)
        Me.NmrUD_MdRtuFc06Address.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdRtuFc06Address.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NmrUD_MdRtuFc06Address.Name = "NmrUD_MdRtuFc06Address"
        Me.NmrUD_MdRtuFc06Address.Size = New System.Drawing.Size(62, 22)
        Me.NmrUD_MdRtuFc06Address.TabIndex = 99
        Me.NmrUD_MdRtuFc06Address.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NmrUD_MdRtuFc06Station
        '
        Me.NmrUD_MdRtuFc06Station.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdRtuFc06Station.Location = New System.Drawing.Point(17, 38)
        Me.NmrUD_MdRtuFc06Station.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdRtuFc06Station.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NmrUD_MdRtuFc06Station.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_MdRtuFc06Station.Name = "NmrUD_MdRtuFc06Station"
        Me.NmrUD_MdRtuFc06Station.Size = New System.Drawing.Size(62, 22)
        Me.NmrUD_MdRtuFc06Station.TabIndex = 98
        Me.NmrUD_MdRtuFc06Station.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdRtuFc06Station.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'txtResult_RtuFc06
        '
        Me.txtResult_RtuFc06.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtResult_RtuFc06.Location = New System.Drawing.Point(519, 118)
        Me.txtResult_RtuFc06.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txtResult_RtuFc06.Multiline = True
        Me.txtResult_RtuFc06.Name = "txtResult_RtuFc06"
        Me.txtResult_RtuFc06.ReadOnly = True
        Me.txtResult_RtuFc06.Size = New System.Drawing.Size(86, 30)
        Me.txtResult_RtuFc06.TabIndex = 95
        Me.txtResult_RtuFc06.Visible = False
        '
        'Txt_RtuFc06ReceiMsg
        '
        Me.Txt_RtuFc06ReceiMsg.Enabled = False
        Me.Txt_RtuFc06ReceiMsg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_RtuFc06ReceiMsg.Location = New System.Drawing.Point(15, 396)
        Me.Txt_RtuFc06ReceiMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_RtuFc06ReceiMsg.Name = "Txt_RtuFc06ReceiMsg"
        Me.Txt_RtuFc06ReceiMsg.ReadOnly = True
        Me.Txt_RtuFc06ReceiMsg.Size = New System.Drawing.Size(543, 22)
        Me.Txt_RtuFc06ReceiMsg.TabIndex = 94
        '
        'txt_RtuFc06SendMsg
        '
        Me.txt_RtuFc06SendMsg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_RtuFc06SendMsg.Location = New System.Drawing.Point(15, 371)
        Me.txt_RtuFc06SendMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txt_RtuFc06SendMsg.Name = "txt_RtuFc06SendMsg"
        Me.txt_RtuFc06SendMsg.ReadOnly = True
        Me.txt_RtuFc06SendMsg.Size = New System.Drawing.Size(543, 22)
        Me.txt_RtuFc06SendMsg.TabIndex = 93
        Me.txt_RtuFc06SendMsg.Visible = False
        '
        'CkBox_MdRtuFc06Log
        '
        Me.CkBox_MdRtuFc06Log.AutoSize = True
        Me.CkBox_MdRtuFc06Log.BackColor = System.Drawing.Color.Silver
        Me.CkBox_MdRtuFc06Log.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkBox_MdRtuFc06Log.Location = New System.Drawing.Point(12, 164)
        Me.CkBox_MdRtuFc06Log.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CkBox_MdRtuFc06Log.Name = "CkBox_MdRtuFc06Log"
        Me.CkBox_MdRtuFc06Log.Size = New System.Drawing.Size(63, 20)
        Me.CkBox_MdRtuFc06Log.TabIndex = 92
        Me.CkBox_MdRtuFc06Log.Text = "record"
        Me.CkBox_MdRtuFc06Log.UseVisualStyleBackColor = False
        Me.CkBox_MdRtuFc06Log.Visible = False
        '
        'Btn_MdRtuFc06Write
        '
        Me.Btn_MdRtuFc06Write.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_MdRtuFc06Write.Location = New System.Drawing.Point(519, 32)
        Me.Btn_MdRtuFc06Write.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_MdRtuFc06Write.Name = "Btn_MdRtuFc06Write"
        Me.Btn_MdRtuFc06Write.Size = New System.Drawing.Size(62, 54)
        Me.Btn_MdRtuFc06Write.TabIndex = 91
        Me.Btn_MdRtuFc06Write.Text = "Write"
        Me.Btn_MdRtuFc06Write.UseVisualStyleBackColor = True
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.BackColor = System.Drawing.SystemColors.Control
        Me.Label155.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label155.Location = New System.Drawing.Point(519, 95)
        Me.Label155.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(86, 16)
        Me.Label155.TabIndex = 90
        Me.Label155.Text = "Current times"
        Me.Label155.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label155.Visible = False
        '
        'Lbl_MdRtuFc06RecordTimes
        '
        Me.Lbl_MdRtuFc06RecordTimes.AutoSize = True
        Me.Lbl_MdRtuFc06RecordTimes.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdRtuFc06RecordTimes.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MdRtuFc06RecordTimes.Location = New System.Drawing.Point(12, 229)
        Me.Lbl_MdRtuFc06RecordTimes.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdRtuFc06RecordTimes.Name = "Lbl_MdRtuFc06RecordTimes"
        Me.Lbl_MdRtuFc06RecordTimes.Size = New System.Drawing.Size(64, 16)
        Me.Lbl_MdRtuFc06RecordTimes.TabIndex = 88
        Me.Lbl_MdRtuFc06RecordTimes.Text = "frequency"
        Me.Lbl_MdRtuFc06RecordTimes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_MdRtuFc06RecordTimes.Visible = False
        '
        'Lbl_MdRtuFc06Value
        '
        Me.Lbl_MdRtuFc06Value.AutoSize = True
        Me.Lbl_MdRtuFc06Value.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdRtuFc06Value.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MdRtuFc06Value.Location = New System.Drawing.Point(318, 12)
        Me.Lbl_MdRtuFc06Value.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdRtuFc06Value.Name = "Lbl_MdRtuFc06Value"
        Me.Lbl_MdRtuFc06Value.Size = New System.Drawing.Size(79, 16)
        Me.Lbl_MdRtuFc06Value.TabIndex = 83
        Me.Lbl_MdRtuFc06Value.Text = "Value    Dec"
        Me.Lbl_MdRtuFc06Value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdRtuFc06Address
        '
        Me.Lbl_MdRtuFc06Address.AutoSize = True
        Me.Lbl_MdRtuFc06Address.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdRtuFc06Address.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MdRtuFc06Address.Location = New System.Drawing.Point(172, 18)
        Me.Lbl_MdRtuFc06Address.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdRtuFc06Address.Name = "Lbl_MdRtuFc06Address"
        Me.Lbl_MdRtuFc06Address.Size = New System.Drawing.Size(56, 16)
        Me.Lbl_MdRtuFc06Address.TabIndex = 82
        Me.Lbl_MdRtuFc06Address.Text = "Address"
        Me.Lbl_MdRtuFc06Address.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdRtuFc06Function
        '
        Me.Lbl_MdRtuFc06Function.AutoSize = True
        Me.Lbl_MdRtuFc06Function.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdRtuFc06Function.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MdRtuFc06Function.Location = New System.Drawing.Point(94, 18)
        Me.Lbl_MdRtuFc06Function.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdRtuFc06Function.Name = "Lbl_MdRtuFc06Function"
        Me.Lbl_MdRtuFc06Function.Size = New System.Drawing.Size(38, 16)
        Me.Lbl_MdRtuFc06Function.TabIndex = 81
        Me.Lbl_MdRtuFc06Function.Text = "Code"
        Me.Lbl_MdRtuFc06Function.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdRtuFc06Station
        '
        Me.Lbl_MdRtuFc06Station.AutoSize = True
        Me.Lbl_MdRtuFc06Station.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdRtuFc06Station.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MdRtuFc06Station.Location = New System.Drawing.Point(17, 18)
        Me.Lbl_MdRtuFc06Station.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdRtuFc06Station.Name = "Lbl_MdRtuFc06Station"
        Me.Lbl_MdRtuFc06Station.Size = New System.Drawing.Size(49, 16)
        Me.Lbl_MdRtuFc06Station.TabIndex = 80
        Me.Lbl_MdRtuFc06Station.Text = "Station"
        Me.Lbl_MdRtuFc06Station.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Txt_MdRtuFc06Function
        '
        Me.Txt_MdRtuFc06Function.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdRtuFc06Function.Location = New System.Drawing.Point(94, 38)
        Me.Txt_MdRtuFc06Function.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdRtuFc06Function.Name = "Txt_MdRtuFc06Function"
        Me.Txt_MdRtuFc06Function.ReadOnly = True
        Me.Txt_MdRtuFc06Function.Size = New System.Drawing.Size(32, 22)
        Me.Txt_MdRtuFc06Function.TabIndex = 75
        Me.Txt_MdRtuFc06Function.Text = "06"
        Me.Txt_MdRtuFc06Function.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Btn_MdRtuFc06ClearDgv
        '
        Me.Btn_MdRtuFc06ClearDgv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_MdRtuFc06ClearDgv.Location = New System.Drawing.Point(525, 371)
        Me.Btn_MdRtuFc06ClearDgv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_MdRtuFc06ClearDgv.Name = "Btn_MdRtuFc06ClearDgv"
        Me.Btn_MdRtuFc06ClearDgv.Size = New System.Drawing.Size(95, 26)
        Me.Btn_MdRtuFc06ClearDgv.TabIndex = 71
        Me.Btn_MdRtuFc06ClearDgv.Text = "clear record"
        Me.Btn_MdRtuFc06ClearDgv.UseVisualStyleBackColor = True
        Me.Btn_MdRtuFc06ClearDgv.Visible = False
        '
        'Btn_RtuFc06
        '
        DataGridViewCellStyle92.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Btn_RtuFc06.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle92
        Me.Btn_RtuFc06.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle93.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle93.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle93.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle93.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle93.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle93.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle93.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Btn_RtuFc06.DefaultCellStyle = DataGridViewCellStyle93
        Me.Btn_RtuFc06.Location = New System.Drawing.Point(97, 265)
        Me.Btn_RtuFc06.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_RtuFc06.Name = "Btn_RtuFc06"
        Me.Btn_RtuFc06.RowTemplate.Height = 24
        Me.Btn_RtuFc06.Size = New System.Drawing.Size(550, 100)
        Me.Btn_RtuFc06.TabIndex = 70
        Me.Btn_RtuFc06.Visible = False
        '
        'TabPageRTU15
        '
        Me.TabPageRTU15.BackColor = System.Drawing.SystemColors.Control
        Me.TabPageRTU15.Controls.Add(Me.GpBox_MdRtuFc15)
        Me.TabPageRTU15.Location = New System.Drawing.Point(4, 25)
        Me.TabPageRTU15.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPageRTU15.Name = "TabPageRTU15"
        Me.TabPageRTU15.Size = New System.Drawing.Size(712, 441)
        Me.TabPageRTU15.TabIndex = 8
        Me.TabPageRTU15.Text = "15 Force Multiple Coils"
        '
        'GpBox_MdRtuFc15
        '
        Me.GpBox_MdRtuFc15.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GpBox_MdRtuFc15.BackColor = System.Drawing.SystemColors.Control
        Me.GpBox_MdRtuFc15.Controls.Add(Me.Lbl_MdRtuFc15AddressHex)
        Me.GpBox_MdRtuFc15.Controls.Add(Me.NmrUD_MdRtuFc15AddressHex)
        Me.GpBox_MdRtuFc15.Controls.Add(Me.Txt_MdRtuFc15ReadFile)
        Me.GpBox_MdRtuFc15.Controls.Add(Me.Txt_MdRtuFc15SaveFileName)
        Me.GpBox_MdRtuFc15.Controls.Add(Me.Btn_MdRtuFc15SaveCsv)
        Me.GpBox_MdRtuFc15.Controls.Add(Me.Btn_MdRtuFc15ReadFile)
        Me.GpBox_MdRtuFc15.Controls.Add(Me.NmrUD_MdRtuFc15Qty)
        Me.GpBox_MdRtuFc15.Controls.Add(Me.NmrUD_MdRtuFc15Address)
        Me.GpBox_MdRtuFc15.Controls.Add(Me.NmrUD_MdRtuFc15Station)
        Me.GpBox_MdRtuFc15.Controls.Add(Me.Txt_RtuFc15ReceiMsg)
        Me.GpBox_MdRtuFc15.Controls.Add(Me.Txt_RtuFc15SendMsg)
        Me.GpBox_MdRtuFc15.Controls.Add(Me.CheckBox1)
        Me.GpBox_MdRtuFc15.Controls.Add(Me.Btn_MdRtuFc15Write)
        Me.GpBox_MdRtuFc15.Controls.Add(Me.Lbl_MdRtuFc15RecordTimesCurrently)
        Me.GpBox_MdRtuFc15.Controls.Add(Me.Lbl_MdRtuFc15Qty)
        Me.GpBox_MdRtuFc15.Controls.Add(Me.Lbl_MdRtuFc15Address)
        Me.GpBox_MdRtuFc15.Controls.Add(Me.Lbl_MdRtuFc15Function)
        Me.GpBox_MdRtuFc15.Controls.Add(Me.Lbl_MdRtuFc15Station)
        Me.GpBox_MdRtuFc15.Controls.Add(Me.Txt_MdRtuFc15Function)
        Me.GpBox_MdRtuFc15.Controls.Add(Me.Btn_MdRtuFc15ClearDgv)
        Me.GpBox_MdRtuFc15.Controls.Add(Me.CheckBox2)
        Me.GpBox_MdRtuFc15.Controls.Add(Me.Dgv_MdRtuFc15)
        Me.GpBox_MdRtuFc15.Controls.Add(Me.Txt_MdRtuFc15ResultMsg)
        Me.GpBox_MdRtuFc15.Location = New System.Drawing.Point(5, 5)
        Me.GpBox_MdRtuFc15.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GpBox_MdRtuFc15.Name = "GpBox_MdRtuFc15"
        Me.GpBox_MdRtuFc15.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GpBox_MdRtuFc15.Size = New System.Drawing.Size(700, 430)
        Me.GpBox_MdRtuFc15.TabIndex = 77
        Me.GpBox_MdRtuFc15.TabStop = False
        '
        'Lbl_MdRtuFc15AddressHex
        '
        Me.Lbl_MdRtuFc15AddressHex.AutoSize = True
        Me.Lbl_MdRtuFc15AddressHex.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdRtuFc15AddressHex.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MdRtuFc15AddressHex.Location = New System.Drawing.Point(133, 68)
        Me.Lbl_MdRtuFc15AddressHex.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdRtuFc15AddressHex.Name = "Lbl_MdRtuFc15AddressHex"
        Me.Lbl_MdRtuFc15AddressHex.Size = New System.Drawing.Size(31, 16)
        Me.Lbl_MdRtuFc15AddressHex.TabIndex = 154
        Me.Lbl_MdRtuFc15AddressHex.Text = "Hex"
        Me.Lbl_MdRtuFc15AddressHex.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NmrUD_MdRtuFc15AddressHex
        '
        Me.NmrUD_MdRtuFc15AddressHex.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdRtuFc15AddressHex.Hexadecimal = True
        Me.NmrUD_MdRtuFc15AddressHex.Location = New System.Drawing.Point(164, 66)
        Me.NmrUD_MdRtuFc15AddressHex.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdRtuFc15AddressHex.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NmrUD_MdRtuFc15AddressHex.Name = "NmrUD_MdRtuFc15AddressHex"
        Me.NmrUD_MdRtuFc15AddressHex.Size = New System.Drawing.Size(62, 22)
        Me.NmrUD_MdRtuFc15AddressHex.TabIndex = 153
        Me.NmrUD_MdRtuFc15AddressHex.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_MdRtuFc15ReadFile
        '
        Me.Txt_MdRtuFc15ReadFile.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdRtuFc15ReadFile.Location = New System.Drawing.Point(429, 55)
        Me.Txt_MdRtuFc15ReadFile.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdRtuFc15ReadFile.Name = "Txt_MdRtuFc15ReadFile"
        Me.Txt_MdRtuFc15ReadFile.Size = New System.Drawing.Size(267, 22)
        Me.Txt_MdRtuFc15ReadFile.TabIndex = 131
        '
        'Txt_MdRtuFc15SaveFileName
        '
        Me.Txt_MdRtuFc15SaveFileName.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdRtuFc15SaveFileName.Location = New System.Drawing.Point(18, 351)
        Me.Txt_MdRtuFc15SaveFileName.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdRtuFc15SaveFileName.Name = "Txt_MdRtuFc15SaveFileName"
        Me.Txt_MdRtuFc15SaveFileName.ReadOnly = True
        Me.Txt_MdRtuFc15SaveFileName.Size = New System.Drawing.Size(296, 22)
        Me.Txt_MdRtuFc15SaveFileName.TabIndex = 129
        Me.Txt_MdRtuFc15SaveFileName.Text = "RTU_FC15_YYYYMMDD_hhmmss.CSV"
        '
        'Btn_MdRtuFc15SaveCsv
        '
        Me.Btn_MdRtuFc15SaveCsv.AutoSize = True
        Me.Btn_MdRtuFc15SaveCsv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_MdRtuFc15SaveCsv.Location = New System.Drawing.Point(396, 351)
        Me.Btn_MdRtuFc15SaveCsv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_MdRtuFc15SaveCsv.Name = "Btn_MdRtuFc15SaveCsv"
        Me.Btn_MdRtuFc15SaveCsv.Size = New System.Drawing.Size(92, 26)
        Me.Btn_MdRtuFc15SaveCsv.TabIndex = 128
        Me.Btn_MdRtuFc15SaveCsv.Text = "Save to CSV"
        Me.Btn_MdRtuFc15SaveCsv.UseVisualStyleBackColor = True
        '
        'Btn_MdRtuFc15ReadFile
        '
        Me.Btn_MdRtuFc15ReadFile.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_MdRtuFc15ReadFile.Location = New System.Drawing.Point(429, 22)
        Me.Btn_MdRtuFc15ReadFile.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_MdRtuFc15ReadFile.Name = "Btn_MdRtuFc15ReadFile"
        Me.Btn_MdRtuFc15ReadFile.Size = New System.Drawing.Size(75, 27)
        Me.Btn_MdRtuFc15ReadFile.TabIndex = 101
        Me.Btn_MdRtuFc15ReadFile.Text = "Read File"
        Me.Btn_MdRtuFc15ReadFile.UseVisualStyleBackColor = True
        '
        'NmrUD_MdRtuFc15Qty
        '
        Me.NmrUD_MdRtuFc15Qty.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdRtuFc15Qty.Location = New System.Drawing.Point(242, 33)
        Me.NmrUD_MdRtuFc15Qty.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdRtuFc15Qty.Maximum = New Decimal(New Integer() {96, 0, 0, 0})
        Me.NmrUD_MdRtuFc15Qty.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_MdRtuFc15Qty.Name = "NmrUD_MdRtuFc15Qty"
        Me.NmrUD_MdRtuFc15Qty.Size = New System.Drawing.Size(62, 22)
        Me.NmrUD_MdRtuFc15Qty.TabIndex = 100
        Me.NmrUD_MdRtuFc15Qty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdRtuFc15Qty.Value = New Decimal(New Integer() {16, 0, 0, 0})
        '
        'NmrUD_MdRtuFc15Address
        '
        Me.NmrUD_MdRtuFc15Address.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdRtuFc15Address.Location = New System.Drawing.Point(164, 33)
        Me.NmrUD_MdRtuFc15Address.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdRtuFc15Address.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NmrUD_MdRtuFc15Address.Name = "NmrUD_MdRtuFc15Address"
        Me.NmrUD_MdRtuFc15Address.Size = New System.Drawing.Size(62, 22)
        Me.NmrUD_MdRtuFc15Address.TabIndex = 99
        Me.NmrUD_MdRtuFc15Address.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NmrUD_MdRtuFc15Station
        '
        Me.NmrUD_MdRtuFc15Station.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdRtuFc15Station.Location = New System.Drawing.Point(9, 33)
        Me.NmrUD_MdRtuFc15Station.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdRtuFc15Station.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NmrUD_MdRtuFc15Station.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_MdRtuFc15Station.Name = "NmrUD_MdRtuFc15Station"
        Me.NmrUD_MdRtuFc15Station.Size = New System.Drawing.Size(62, 22)
        Me.NmrUD_MdRtuFc15Station.TabIndex = 98
        Me.NmrUD_MdRtuFc15Station.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdRtuFc15Station.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Txt_RtuFc15ReceiMsg
        '
        Me.Txt_RtuFc15ReceiMsg.Enabled = False
        Me.Txt_RtuFc15ReceiMsg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_RtuFc15ReceiMsg.Location = New System.Drawing.Point(26, 401)
        Me.Txt_RtuFc15ReceiMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_RtuFc15ReceiMsg.Name = "Txt_RtuFc15ReceiMsg"
        Me.Txt_RtuFc15ReceiMsg.ReadOnly = True
        Me.Txt_RtuFc15ReceiMsg.Size = New System.Drawing.Size(543, 22)
        Me.Txt_RtuFc15ReceiMsg.TabIndex = 94
        '
        'Txt_RtuFc15SendMsg
        '
        Me.Txt_RtuFc15SendMsg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_RtuFc15SendMsg.Location = New System.Drawing.Point(26, 377)
        Me.Txt_RtuFc15SendMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_RtuFc15SendMsg.Name = "Txt_RtuFc15SendMsg"
        Me.Txt_RtuFc15SendMsg.ReadOnly = True
        Me.Txt_RtuFc15SendMsg.Size = New System.Drawing.Size(543, 22)
        Me.Txt_RtuFc15SendMsg.TabIndex = 93
        Me.Txt_RtuFc15SendMsg.Visible = False
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox1.Location = New System.Drawing.Point(378, 18)
        Me.CheckBox1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(90, 20)
        Me.CheckBox1.TabIndex = 92
        Me.CheckBox1.Text = "continuous"
        Me.CheckBox1.UseVisualStyleBackColor = False
        Me.CheckBox1.Visible = False
        '
        'Btn_MdRtuFc15Write
        '
        Me.Btn_MdRtuFc15Write.AutoSize = True
        Me.Btn_MdRtuFc15Write.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_MdRtuFc15Write.Location = New System.Drawing.Point(317, 31)
        Me.Btn_MdRtuFc15Write.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_MdRtuFc15Write.Name = "Btn_MdRtuFc15Write"
        Me.Btn_MdRtuFc15Write.Size = New System.Drawing.Size(49, 26)
        Me.Btn_MdRtuFc15Write.TabIndex = 91
        Me.Btn_MdRtuFc15Write.Text = "Write"
        Me.Btn_MdRtuFc15Write.UseVisualStyleBackColor = True
        '
        'Lbl_MdRtuFc15RecordTimesCurrently
        '
        Me.Lbl_MdRtuFc15RecordTimesCurrently.AutoSize = True
        Me.Lbl_MdRtuFc15RecordTimesCurrently.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdRtuFc15RecordTimesCurrently.Location = New System.Drawing.Point(584, 288)
        Me.Lbl_MdRtuFc15RecordTimesCurrently.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdRtuFc15RecordTimesCurrently.Name = "Lbl_MdRtuFc15RecordTimesCurrently"
        Me.Lbl_MdRtuFc15RecordTimesCurrently.Size = New System.Drawing.Size(86, 16)
        Me.Lbl_MdRtuFc15RecordTimesCurrently.TabIndex = 90
        Me.Lbl_MdRtuFc15RecordTimesCurrently.Text = "Current times"
        Me.Lbl_MdRtuFc15RecordTimesCurrently.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_MdRtuFc15RecordTimesCurrently.Visible = False
        '
        'Lbl_MdRtuFc15Qty
        '
        Me.Lbl_MdRtuFc15Qty.AutoSize = True
        Me.Lbl_MdRtuFc15Qty.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdRtuFc15Qty.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MdRtuFc15Qty.Location = New System.Drawing.Point(242, 13)
        Me.Lbl_MdRtuFc15Qty.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdRtuFc15Qty.Name = "Lbl_MdRtuFc15Qty"
        Me.Lbl_MdRtuFc15Qty.Size = New System.Drawing.Size(29, 16)
        Me.Lbl_MdRtuFc15Qty.TabIndex = 83
        Me.Lbl_MdRtuFc15Qty.Text = "Qty"
        Me.Lbl_MdRtuFc15Qty.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdRtuFc15Address
        '
        Me.Lbl_MdRtuFc15Address.AutoSize = True
        Me.Lbl_MdRtuFc15Address.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdRtuFc15Address.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MdRtuFc15Address.Location = New System.Drawing.Point(164, 13)
        Me.Lbl_MdRtuFc15Address.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdRtuFc15Address.Name = "Lbl_MdRtuFc15Address"
        Me.Lbl_MdRtuFc15Address.Size = New System.Drawing.Size(56, 16)
        Me.Lbl_MdRtuFc15Address.TabIndex = 82
        Me.Lbl_MdRtuFc15Address.Text = "Address"
        Me.Lbl_MdRtuFc15Address.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdRtuFc15Function
        '
        Me.Lbl_MdRtuFc15Function.AutoSize = True
        Me.Lbl_MdRtuFc15Function.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdRtuFc15Function.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MdRtuFc15Function.Location = New System.Drawing.Point(86, 13)
        Me.Lbl_MdRtuFc15Function.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdRtuFc15Function.Name = "Lbl_MdRtuFc15Function"
        Me.Lbl_MdRtuFc15Function.Size = New System.Drawing.Size(38, 16)
        Me.Lbl_MdRtuFc15Function.TabIndex = 81
        Me.Lbl_MdRtuFc15Function.Text = "Code"
        Me.Lbl_MdRtuFc15Function.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdRtuFc15Station
        '
        Me.Lbl_MdRtuFc15Station.AutoSize = True
        Me.Lbl_MdRtuFc15Station.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdRtuFc15Station.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MdRtuFc15Station.Location = New System.Drawing.Point(9, 13)
        Me.Lbl_MdRtuFc15Station.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdRtuFc15Station.Name = "Lbl_MdRtuFc15Station"
        Me.Lbl_MdRtuFc15Station.Size = New System.Drawing.Size(49, 16)
        Me.Lbl_MdRtuFc15Station.TabIndex = 80
        Me.Lbl_MdRtuFc15Station.Text = "Station"
        Me.Lbl_MdRtuFc15Station.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Txt_MdRtuFc15Function
        '
        Me.Txt_MdRtuFc15Function.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdRtuFc15Function.Location = New System.Drawing.Point(86, 33)
        Me.Txt_MdRtuFc15Function.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdRtuFc15Function.Name = "Txt_MdRtuFc15Function"
        Me.Txt_MdRtuFc15Function.ReadOnly = True
        Me.Txt_MdRtuFc15Function.Size = New System.Drawing.Size(32, 22)
        Me.Txt_MdRtuFc15Function.TabIndex = 75
        Me.Txt_MdRtuFc15Function.Text = "15"
        Me.Txt_MdRtuFc15Function.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Btn_MdRtuFc15ClearDgv
        '
        Me.Btn_MdRtuFc15ClearDgv.AutoSize = True
        Me.Btn_MdRtuFc15ClearDgv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_MdRtuFc15ClearDgv.Location = New System.Drawing.Point(503, 346)
        Me.Btn_MdRtuFc15ClearDgv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_MdRtuFc15ClearDgv.Name = "Btn_MdRtuFc15ClearDgv"
        Me.Btn_MdRtuFc15ClearDgv.Size = New System.Drawing.Size(86, 26)
        Me.Btn_MdRtuFc15ClearDgv.TabIndex = 71
        Me.Btn_MdRtuFc15ClearDgv.Text = "clear record"
        Me.Btn_MdRtuFc15ClearDgv.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox2.Location = New System.Drawing.Point(378, 44)
        Me.CheckBox2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(63, 20)
        Me.CheckBox2.TabIndex = 8
        Me.CheckBox2.Text = "record"
        Me.CheckBox2.UseVisualStyleBackColor = False
        Me.CheckBox2.Visible = False
        '
        'Dgv_MdRtuFc15
        '
        DataGridViewCellStyle94.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Dgv_MdRtuFc15.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle94
        Me.Dgv_MdRtuFc15.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Dgv_MdRtuFc15.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle95.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle95.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle95.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle95.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle95.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle95.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle95.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_MdRtuFc15.DefaultCellStyle = DataGridViewCellStyle95
        Me.Dgv_MdRtuFc15.Location = New System.Drawing.Point(19, 91)
        Me.Dgv_MdRtuFc15.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Dgv_MdRtuFc15.Name = "Dgv_MdRtuFc15"
        Me.Dgv_MdRtuFc15.RowTemplate.Height = 24
        Me.Dgv_MdRtuFc15.Size = New System.Drawing.Size(550, 250)
        Me.Dgv_MdRtuFc15.TabIndex = 70
        '
        'Txt_MdRtuFc15ResultMsg
        '
        Me.Txt_MdRtuFc15ResultMsg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdRtuFc15ResultMsg.Location = New System.Drawing.Point(573, 24)
        Me.Txt_MdRtuFc15ResultMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdRtuFc15ResultMsg.Multiline = True
        Me.Txt_MdRtuFc15ResultMsg.Name = "Txt_MdRtuFc15ResultMsg"
        Me.Txt_MdRtuFc15ResultMsg.ReadOnly = True
        Me.Txt_MdRtuFc15ResultMsg.Size = New System.Drawing.Size(75, 157)
        Me.Txt_MdRtuFc15ResultMsg.TabIndex = 95
        Me.Txt_MdRtuFc15ResultMsg.Visible = False
        '
        'TabPageRTU16
        '
        Me.TabPageRTU16.BackColor = System.Drawing.SystemColors.Control
        Me.TabPageRTU16.Controls.Add(Me.GpBox_MdRtuFc16)
        Me.TabPageRTU16.Location = New System.Drawing.Point(4, 25)
        Me.TabPageRTU16.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPageRTU16.Name = "TabPageRTU16"
        Me.TabPageRTU16.Size = New System.Drawing.Size(712, 441)
        Me.TabPageRTU16.TabIndex = 7
        Me.TabPageRTU16.Text = "16 Preset Multiple Register"
        '
        'GpBox_MdRtuFc16
        '
        Me.GpBox_MdRtuFc16.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GpBox_MdRtuFc16.BackColor = System.Drawing.SystemColors.Control
        Me.GpBox_MdRtuFc16.Controls.Add(Me.Lbl_MdRtuFc16AddressHex)
        Me.GpBox_MdRtuFc16.Controls.Add(Me.NmrUD_MdRtuFc16AddressHex)
        Me.GpBox_MdRtuFc16.Controls.Add(Me.Txt_MdRtuFc16ReadFile)
        Me.GpBox_MdRtuFc16.Controls.Add(Me.Txt_MdRtuFc16SaveFileName)
        Me.GpBox_MdRtuFc16.Controls.Add(Me.Btn_MdRtuFc16SaveCsv)
        Me.GpBox_MdRtuFc16.Controls.Add(Me.Btn_MdRtuFc16ReadFile)
        Me.GpBox_MdRtuFc16.Controls.Add(Me.NmrUD_MdRtuFc16Qty)
        Me.GpBox_MdRtuFc16.Controls.Add(Me.NmrUD_MdRtuFc16Address)
        Me.GpBox_MdRtuFc16.Controls.Add(Me.NmrUD_MdRtuFc16Station)
        Me.GpBox_MdRtuFc16.Controls.Add(Me.Txt_MdRtuFc16ResultMsg)
        Me.GpBox_MdRtuFc16.Controls.Add(Me.Txt_RtuFc16ReceiMsg)
        Me.GpBox_MdRtuFc16.Controls.Add(Me.Txt_RtuFc16SendMsg)
        Me.GpBox_MdRtuFc16.Controls.Add(Me.CheckBox23)
        Me.GpBox_MdRtuFc16.Controls.Add(Me.Btn_MdRtuFc16Write)
        Me.GpBox_MdRtuFc16.Controls.Add(Me.Lbl_MdRtuFc16RecordTimesCurrently)
        Me.GpBox_MdRtuFc16.Controls.Add(Me.Lbl_MdRtuFc16Qty)
        Me.GpBox_MdRtuFc16.Controls.Add(Me.Lbl_MdRtuFc16Address)
        Me.GpBox_MdRtuFc16.Controls.Add(Me.Lbl_MdRtuFc16Function)
        Me.GpBox_MdRtuFc16.Controls.Add(Me.Lbl_MdRtuFc16Station)
        Me.GpBox_MdRtuFc16.Controls.Add(Me.Txt_MdRtuFc16Function)
        Me.GpBox_MdRtuFc16.Controls.Add(Me.Btn_MdRtuFc16ClearDgv)
        Me.GpBox_MdRtuFc16.Controls.Add(Me.CheckBox24)
        Me.GpBox_MdRtuFc16.Controls.Add(Me.Dgv_MdRtuFc16)
        Me.GpBox_MdRtuFc16.Location = New System.Drawing.Point(5, 5)
        Me.GpBox_MdRtuFc16.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GpBox_MdRtuFc16.Name = "GpBox_MdRtuFc16"
        Me.GpBox_MdRtuFc16.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GpBox_MdRtuFc16.Size = New System.Drawing.Size(700, 430)
        Me.GpBox_MdRtuFc16.TabIndex = 76
        Me.GpBox_MdRtuFc16.TabStop = False
        '
        'Lbl_MdRtuFc16AddressHex
        '
        Me.Lbl_MdRtuFc16AddressHex.AutoSize = True
        Me.Lbl_MdRtuFc16AddressHex.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdRtuFc16AddressHex.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MdRtuFc16AddressHex.Location = New System.Drawing.Point(145, 69)
        Me.Lbl_MdRtuFc16AddressHex.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdRtuFc16AddressHex.Name = "Lbl_MdRtuFc16AddressHex"
    End Sub

End Class
