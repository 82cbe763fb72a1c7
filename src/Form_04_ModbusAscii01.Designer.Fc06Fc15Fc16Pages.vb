Partial Class Form_04_ModbusAscii01
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Btn_MdAsciiFc05.DefaultCellStyle = DataGridViewCellStyle6
        Me.Btn_MdAsciiFc05.Location = New System.Drawing.Point(93, 100)
        Me.Btn_MdAsciiFc05.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_MdAsciiFc05.Name = "Btn_MdAsciiFc05"
        Me.Btn_MdAsciiFc05.RowTemplate.Height = 24
        Me.Btn_MdAsciiFc05.Size = New System.Drawing.Size(700, 300)
        Me.Btn_MdAsciiFc05.TabIndex = 70
        Me.Btn_MdAsciiFc05.Visible = False
        '
        'TabPageAsciiFC06
        '
        Me.TabPageAsciiFC06.BackColor = System.Drawing.SystemColors.Control
        Me.TabPageAsciiFC06.Controls.Add(Me.GpBox_MdAsciiFc06)
        Me.TabPageAsciiFC06.Location = New System.Drawing.Point(4, 25)
        Me.TabPageAsciiFC06.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPageAsciiFC06.Name = "TabPageAsciiFC06"
        Me.TabPageAsciiFC06.Size = New System.Drawing.Size(844, 563)
        Me.TabPageAsciiFC06.TabIndex = 5
        Me.TabPageAsciiFC06.Text = "06 Write Holding Register      "
        '
        'GpBox_MdAsciiFc06
        '
        Me.GpBox_MdAsciiFc06.BackColor = System.Drawing.SystemColors.Control
        Me.GpBox_MdAsciiFc06.Controls.Add(Me.NmrUD_MdAsciiFc06Value)
        Me.GpBox_MdAsciiFc06.Controls.Add(Me.NmrUD_MdAsciiFc06Address)
        Me.GpBox_MdAsciiFc06.Controls.Add(Me.NmrUD_MdAsciiFc06Station)
        Me.GpBox_MdAsciiFc06.Controls.Add(Me.Txt_MdAsciiFc06ResultMsg)
        Me.GpBox_MdAsciiFc06.Controls.Add(Me.Txt_MdAsciiFc06ReceiveMsg)
        Me.GpBox_MdAsciiFc06.Controls.Add(Me.Txt_MdAsciiFc06SendMsg)
        Me.GpBox_MdAsciiFc06.Controls.Add(Me.CheckBox23)
        Me.GpBox_MdAsciiFc06.Controls.Add(Me.Btn_MdAsciiFc06Write)
        Me.GpBox_MdAsciiFc06.Controls.Add(Me.Label209)
        Me.GpBox_MdAsciiFc06.Controls.Add(Me.Label210)
        Me.GpBox_MdAsciiFc06.Controls.Add(Me.Lbl_MdAsciiFc06Value)
        Me.GpBox_MdAsciiFc06.Controls.Add(Me.Lbl_MdAsciiFc06Address)
        Me.GpBox_MdAsciiFc06.Controls.Add(Me.Lbl_MdAsciiFc06Function)
        Me.GpBox_MdAsciiFc06.Controls.Add(Me.Lbl_MdAsciiFc06Station)
        Me.GpBox_MdAsciiFc06.Controls.Add(Me.Txt_MdAsciiFc06Function)
        Me.GpBox_MdAsciiFc06.Controls.Add(Me.Button27)
        Me.GpBox_MdAsciiFc06.Controls.Add(Me.CheckBox24)
        Me.GpBox_MdAsciiFc06.Controls.Add(Me.DataGridView_ModbusAscii_Fc06)
        Me.GpBox_MdAsciiFc06.Location = New System.Drawing.Point(5, 5)
        Me.GpBox_MdAsciiFc06.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GpBox_MdAsciiFc06.Name = "GpBox_MdAsciiFc06"
        Me.GpBox_MdAsciiFc06.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GpBox_MdAsciiFc06.Size = New System.Drawing.Size(826, 550)
        Me.GpBox_MdAsciiFc06.TabIndex = 75
        Me.GpBox_MdAsciiFc06.TabStop = False
        '
        'NmrUD_MdAsciiFc06Value
        '
        Me.NmrUD_MdAsciiFc06Value.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdAsciiFc06Value.Location = New System.Drawing.Point(325, 62)
        Me.NmrUD_MdAsciiFc06Value.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdAsciiFc06Value.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NmrUD_MdAsciiFc06Value.Minimum = New Decimal(New Integer() {32768, 0, 0, -2147483648})
        Me.NmrUD_MdAsciiFc06Value.Name = "NmrUD_MdAsciiFc06Value"
        Me.NmrUD_MdAsciiFc06Value.Size = New System.Drawing.Size(76, 22)
        Me.NmrUD_MdAsciiFc06Value.TabIndex = 100
        Me.NmrUD_MdAsciiFc06Value.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdAsciiFc06Value.Value = New Decimal(New Integer() {1234, 0, 0, 0})
        '
        'NmrUD_MdAsciiFc06Address
        '
        Me.NmrUD_MdAsciiFc06Address.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdAsciiFc06Address.Location = New System.Drawing.Point(244, 62)
        Me.NmrUD_MdAsciiFc06Address.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdAsciiFc06Address.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NmrUD_MdAsciiFc06Address.Name = "NmrUD_MdAsciiFc06Address"
        Me.NmrUD_MdAsciiFc06Address.Size = New System.Drawing.Size(76, 22)
        Me.NmrUD_MdAsciiFc06Address.TabIndex = 99
        Me.NmrUD_MdAsciiFc06Address.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NmrUD_MdAsciiFc06Station
        '
        Me.NmrUD_MdAsciiFc06Station.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdAsciiFc06Station.Location = New System.Drawing.Point(91, 63)
        Me.NmrUD_MdAsciiFc06Station.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdAsciiFc06Station.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NmrUD_MdAsciiFc06Station.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_MdAsciiFc06Station.Name = "NmrUD_MdAsciiFc06Station"
        Me.NmrUD_MdAsciiFc06Station.Size = New System.Drawing.Size(76, 22)
        Me.NmrUD_MdAsciiFc06Station.TabIndex = 98
        Me.NmrUD_MdAsciiFc06Station.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdAsciiFc06Station.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Txt_MdAsciiFc06ResultMsg
        '
        Me.Txt_MdAsciiFc06ResultMsg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdAsciiFc06ResultMsg.Location = New System.Drawing.Point(93, 448)
        Me.Txt_MdAsciiFc06ResultMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdAsciiFc06ResultMsg.Multiline = True
        Me.Txt_MdAsciiFc06ResultMsg.Name = "Txt_MdAsciiFc06ResultMsg"
        Me.Txt_MdAsciiFc06ResultMsg.ReadOnly = True
        Me.Txt_MdAsciiFc06ResultMsg.Size = New System.Drawing.Size(401, 74)
        Me.Txt_MdAsciiFc06ResultMsg.TabIndex = 95
        Me.Txt_MdAsciiFc06ResultMsg.Visible = False
        '
        'Txt_MdAsciiFc06ReceiveMsg
        '
        Me.Txt_MdAsciiFc06ReceiveMsg.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdAsciiFc06ReceiveMsg.Location = New System.Drawing.Point(91, 127)
        Me.Txt_MdAsciiFc06ReceiveMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdAsciiFc06ReceiveMsg.Name = "Txt_MdAsciiFc06ReceiveMsg"
        Me.Txt_MdAsciiFc06ReceiveMsg.ReadOnly = True
        Me.Txt_MdAsciiFc06ReceiveMsg.Size = New System.Drawing.Size(311, 29)
        Me.Txt_MdAsciiFc06ReceiveMsg.TabIndex = 94
        '
        'Txt_MdAsciiFc06SendMsg
        '
        Me.Txt_MdAsciiFc06SendMsg.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdAsciiFc06SendMsg.Location = New System.Drawing.Point(91, 95)
        Me.Txt_MdAsciiFc06SendMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdAsciiFc06SendMsg.Name = "Txt_MdAsciiFc06SendMsg"
        Me.Txt_MdAsciiFc06SendMsg.ReadOnly = True
        Me.Txt_MdAsciiFc06SendMsg.Size = New System.Drawing.Size(311, 29)
        Me.Txt_MdAsciiFc06SendMsg.TabIndex = 93
        Me.Txt_MdAsciiFc06SendMsg.Visible = False
        '
        'CheckBox23
        '
        Me.CheckBox23.AutoSize = True
        Me.CheckBox23.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox23.Location = New System.Drawing.Point(19, 226)
        Me.CheckBox23.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.Size = New System.Drawing.Size(92, 20)
        Me.CheckBox23.TabIndex = 92
        Me.CheckBox23.Text = "Continuous"
        Me.CheckBox23.UseVisualStyleBackColor = False
        Me.CheckBox23.Visible = False
        '
        'Btn_MdAsciiFc06Write
        '
        Me.Btn_MdAsciiFc06Write.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_MdAsciiFc06Write.Location = New System.Drawing.Point(406, 62)
        Me.Btn_MdAsciiFc06Write.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_MdAsciiFc06Write.Name = "Btn_MdAsciiFc06Write"
        Me.Btn_MdAsciiFc06Write.Size = New System.Drawing.Size(70, 26)
        Me.Btn_MdAsciiFc06Write.TabIndex = 91
        Me.Btn_MdAsciiFc06Write.Text = "Write"
        Me.Btn_MdAsciiFc06Write.UseVisualStyleBackColor = True
        '
        'Label209
        '
        Me.Label209.BackColor = System.Drawing.SystemColors.Control
        Me.Label209.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label209.Location = New System.Drawing.Point(709, 484)
        Me.Label209.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(112, 26)
        Me.Label209.TabIndex = 90
        Me.Label209.Text = "Current times"
        Me.Label209.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label209.Visible = False
        '
        'Label210
        '
        Me.Label210.BackColor = System.Drawing.SystemColors.Control
        Me.Label210.Location = New System.Drawing.Point(19, 283)
        Me.Label210.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(70, 25)
        Me.Label210.TabIndex = 88
        Me.Label210.Text = "Record times"
        Me.Label210.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label210.Visible = False
        '
        'Lbl_MdAsciiFc06Value
        '
        Me.Lbl_MdAsciiFc06Value.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdAsciiFc06Value.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MdAsciiFc06Value.Location = New System.Drawing.Point(326, 34)
        Me.Lbl_MdAsciiFc06Value.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdAsciiFc06Value.Name = "Lbl_MdAsciiFc06Value"
        Me.Lbl_MdAsciiFc06Value.Size = New System.Drawing.Size(74, 25)
        Me.Lbl_MdAsciiFc06Value.TabIndex = 83
        Me.Lbl_MdAsciiFc06Value.Text = "Value"
        Me.Lbl_MdAsciiFc06Value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdAsciiFc06Address
        '
        Me.Lbl_MdAsciiFc06Address.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdAsciiFc06Address.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MdAsciiFc06Address.Location = New System.Drawing.Point(248, 34)
        Me.Lbl_MdAsciiFc06Address.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdAsciiFc06Address.Name = "Lbl_MdAsciiFc06Address"
        Me.Lbl_MdAsciiFc06Address.Size = New System.Drawing.Size(70, 25)
        Me.Lbl_MdAsciiFc06Address.TabIndex = 82
        Me.Lbl_MdAsciiFc06Address.Text = "Address"
        Me.Lbl_MdAsciiFc06Address.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdAsciiFc06Function
        '
        Me.Lbl_MdAsciiFc06Function.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdAsciiFc06Function.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MdAsciiFc06Function.Location = New System.Drawing.Point(173, 34)
        Me.Lbl_MdAsciiFc06Function.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdAsciiFc06Function.Name = "Lbl_MdAsciiFc06Function"
        Me.Lbl_MdAsciiFc06Function.Size = New System.Drawing.Size(70, 25)
        Me.Lbl_MdAsciiFc06Function.TabIndex = 81
        Me.Lbl_MdAsciiFc06Function.Text = "Code"
        Me.Lbl_MdAsciiFc06Function.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdAsciiFc06Station
        '
        Me.Lbl_MdAsciiFc06Station.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdAsciiFc06Station.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MdAsciiFc06Station.Location = New System.Drawing.Point(91, 35)
        Me.Lbl_MdAsciiFc06Station.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdAsciiFc06Station.Name = "Lbl_MdAsciiFc06Station"
        Me.Lbl_MdAsciiFc06Station.Size = New System.Drawing.Size(76, 25)
        Me.Lbl_MdAsciiFc06Station.TabIndex = 80
        Me.Lbl_MdAsciiFc06Station.Text = "Station"
        Me.Lbl_MdAsciiFc06Station.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Txt_MdAsciiFc06Function
        '
        Me.Txt_MdAsciiFc06Function.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdAsciiFc06Function.Location = New System.Drawing.Point(173, 63)
        Me.Txt_MdAsciiFc06Function.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdAsciiFc06Function.Name = "Txt_MdAsciiFc06Function"
        Me.Txt_MdAsciiFc06Function.ReadOnly = True
        Me.Txt_MdAsciiFc06Function.Size = New System.Drawing.Size(71, 22)
        Me.Txt_MdAsciiFc06Function.TabIndex = 75
        Me.Txt_MdAsciiFc06Function.Text = "06"
        Me.Txt_MdAsciiFc06Function.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button27
        '
        Me.Button27.AutoSize = True
        Me.Button27.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button27.Location = New System.Drawing.Point(704, 406)
        Me.Button27.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(93, 26)
        Me.Button27.TabIndex = 71
        Me.Button27.Text = "Clear Record"
        Me.Button27.UseVisualStyleBackColor = True
        Me.Button27.Visible = False
        '
        'CheckBox24
        '
        Me.CheckBox24.AutoSize = True
        Me.CheckBox24.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox24.Location = New System.Drawing.Point(19, 252)
        Me.CheckBox24.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.Size = New System.Drawing.Size(68, 20)
        Me.CheckBox24.TabIndex = 8
        Me.CheckBox24.Text = "Record"
        Me.CheckBox24.UseVisualStyleBackColor = False
        Me.CheckBox24.Visible = False
        '
        'DataGridView_ModbusAscii_Fc06
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridView_ModbusAscii_Fc06.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridView_ModbusAscii_Fc06.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView_ModbusAscii_Fc06.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridView_ModbusAscii_Fc06.Location = New System.Drawing.Point(93, 100)
        Me.DataGridView_ModbusAscii_Fc06.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.DataGridView_ModbusAscii_Fc06.Name = "DataGridView_ModbusAscii_Fc06"
        Me.DataGridView_ModbusAscii_Fc06.RowTemplate.Height = 24
        Me.DataGridView_ModbusAscii_Fc06.Size = New System.Drawing.Size(700, 300)
        Me.DataGridView_ModbusAscii_Fc06.TabIndex = 70
        Me.DataGridView_ModbusAscii_Fc06.Visible = False
        '
        'TabPageAsciiFC15
        '
        Me.TabPageAsciiFC15.BackColor = System.Drawing.SystemColors.Control
        Me.TabPageAsciiFC15.Controls.Add(Me.GpBox_MdAsciiFc15)
        Me.TabPageAsciiFC15.Location = New System.Drawing.Point(4, 25)
        Me.TabPageAsciiFC15.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPageAsciiFC15.Name = "TabPageAsciiFC15"
        Me.TabPageAsciiFC15.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPageAsciiFC15.Size = New System.Drawing.Size(844, 563)
        Me.TabPageAsciiFC15.TabIndex = 0
        Me.TabPageAsciiFC15.Text = "15 Force Multiple Coils      "
        '
        'GpBox_MdAsciiFc15
        '
        Me.GpBox_MdAsciiFc15.BackColor = System.Drawing.SystemColors.Control
        Me.GpBox_MdAsciiFc15.Controls.Add(Me.Txt_MdAsciiFc15ReadFile)
        Me.GpBox_MdAsciiFc15.Controls.Add(Me.Txt_MdAsciiFc15SaveFileName)
        Me.GpBox_MdAsciiFc15.Controls.Add(Me.Btn_MdAsciiFc15SaveCsv)
        Me.GpBox_MdAsciiFc15.Controls.Add(Me.Btn_MdAsciiFc15ReadFile)
        Me.GpBox_MdAsciiFc15.Controls.Add(Me.NmrUD_MdAsciiFc15Qty)
        Me.GpBox_MdAsciiFc15.Controls.Add(Me.NmrUD_MdAsciiFc15Address)
        Me.GpBox_MdAsciiFc15.Controls.Add(Me.NmrUD_MdAsciiFc15Station)
        Me.GpBox_MdAsciiFc15.Controls.Add(Me.Txt_MdAsciiFc15ReceiveMsg)
        Me.GpBox_MdAsciiFc15.Controls.Add(Me.Txt_MdAsciiFc15SendMsg)
        Me.GpBox_MdAsciiFc15.Controls.Add(Me.CheckBox3)
        Me.GpBox_MdAsciiFc15.Controls.Add(Me.Btn_MdAsciiFc15Write)
        Me.GpBox_MdAsciiFc15.Controls.Add(Me.Lbl_MdAsciiFc15RecordTimesCurrently)
        Me.GpBox_MdAsciiFc15.Controls.Add(Me.Label2)
        Me.GpBox_MdAsciiFc15.Controls.Add(Me.Lbl_MdAsciiFc15Qty)
        Me.GpBox_MdAsciiFc15.Controls.Add(Me.Lbl_MdAsciiFc15Address)
        Me.GpBox_MdAsciiFc15.Controls.Add(Me.Lbl_MdAsciiFc15Function)
        Me.GpBox_MdAsciiFc15.Controls.Add(Me.Lbl_MdAsciiFc15Station)
        Me.GpBox_MdAsciiFc15.Controls.Add(Me.Txt_MdAsciiFc15Function)
        Me.GpBox_MdAsciiFc15.Controls.Add(Me.Btn_MdAsciiFc15ClearDgv)
        Me.GpBox_MdAsciiFc15.Controls.Add(Me.CheckBox4)
        Me.GpBox_MdAsciiFc15.Controls.Add(Me.Dgv_MdAsciiFc15)
        Me.GpBox_MdAsciiFc15.Controls.Add(Me.Txt_MdAsciiFc15ResultMsg)
        Me.GpBox_MdAsciiFc15.Location = New System.Drawing.Point(5, 5)
        Me.GpBox_MdAsciiFc15.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GpBox_MdAsciiFc15.Name = "GpBox_MdAsciiFc15"
        Me.GpBox_MdAsciiFc15.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GpBox_MdAsciiFc15.Size = New System.Drawing.Size(849, 550)
        Me.GpBox_MdAsciiFc15.TabIndex = 78
        Me.GpBox_MdAsciiFc15.TabStop = False
        '
        'Txt_MdAsciiFc15ReadFile
        '
        Me.Txt_MdAsciiFc15ReadFile.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdAsciiFc15ReadFile.Location = New System.Drawing.Point(560, 61)
        Me.Txt_MdAsciiFc15ReadFile.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdAsciiFc15ReadFile.Name = "Txt_MdAsciiFc15ReadFile"
        Me.Txt_MdAsciiFc15ReadFile.Size = New System.Drawing.Size(296, 22)
        Me.Txt_MdAsciiFc15ReadFile.TabIndex = 131
        '
        'Txt_MdAsciiFc15SaveFileName
        '
        Me.Txt_MdAsciiFc15SaveFileName.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdAsciiFc15SaveFileName.Location = New System.Drawing.Point(363, 435)
        Me.Txt_MdAsciiFc15SaveFileName.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdAsciiFc15SaveFileName.Name = "Txt_MdAsciiFc15SaveFileName"
        Me.Txt_MdAsciiFc15SaveFileName.ReadOnly = True
        Me.Txt_MdAsciiFc15SaveFileName.Size = New System.Drawing.Size(296, 22)
        Me.Txt_MdAsciiFc15SaveFileName.TabIndex = 129
        Me.Txt_MdAsciiFc15SaveFileName.Text = "Ascii_FC15_YYYYMMDD_hhmmss.CSV"
        '
        'Btn_MdAsciiFc15SaveCsv
        '
        Me.Btn_MdAsciiFc15SaveCsv.AutoSize = True
        Me.Btn_MdAsciiFc15SaveCsv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_MdAsciiFc15SaveCsv.Location = New System.Drawing.Point(604, 406)
        Me.Btn_MdAsciiFc15SaveCsv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_MdAsciiFc15SaveCsv.Name = "Btn_MdAsciiFc15SaveCsv"
        Me.Btn_MdAsciiFc15SaveCsv.Size = New System.Drawing.Size(92, 26)
        Me.Btn_MdAsciiFc15SaveCsv.TabIndex = 128
        Me.Btn_MdAsciiFc15SaveCsv.Text = "Save to CSV"
        Me.Btn_MdAsciiFc15SaveCsv.UseVisualStyleBackColor = True
        '
        'Btn_MdAsciiFc15ReadFile
        '
        Me.Btn_MdAsciiFc15ReadFile.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_MdAsciiFc15ReadFile.Location = New System.Drawing.Point(560, 26)
        Me.Btn_MdAsciiFc15ReadFile.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_MdAsciiFc15ReadFile.Name = "Btn_MdAsciiFc15ReadFile"
        Me.Btn_MdAsciiFc15ReadFile.Size = New System.Drawing.Size(75, 27)
        Me.Btn_MdAsciiFc15ReadFile.TabIndex = 101
        Me.Btn_MdAsciiFc15ReadFile.Text = "Read File"
        Me.Btn_MdAsciiFc15ReadFile.UseVisualStyleBackColor = True
        '
        'NmrUD_MdAsciiFc15Qty
        '
        Me.NmrUD_MdAsciiFc15Qty.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdAsciiFc15Qty.Location = New System.Drawing.Point(325, 62)
        Me.NmrUD_MdAsciiFc15Qty.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdAsciiFc15Qty.Maximum = New Decimal(New Integer() {96, 0, 0, 0})
        Me.NmrUD_MdAsciiFc15Qty.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_MdAsciiFc15Qty.Name = "NmrUD_MdAsciiFc15Qty"
        Me.NmrUD_MdAsciiFc15Qty.Size = New System.Drawing.Size(76, 22)
        Me.NmrUD_MdAsciiFc15Qty.TabIndex = 100
        Me.NmrUD_MdAsciiFc15Qty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdAsciiFc15Qty.Value = New Decimal(New Integer() {16, 0, 0, 0})
        '
        'NmrUD_MdAsciiFc15Address
        '
        Me.NmrUD_MdAsciiFc15Address.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdAsciiFc15Address.Location = New System.Drawing.Point(244, 62)
        Me.NmrUD_MdAsciiFc15Address.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdAsciiFc15Address.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NmrUD_MdAsciiFc15Address.Name = "NmrUD_MdAsciiFc15Address"
        Me.NmrUD_MdAsciiFc15Address.Size = New System.Drawing.Size(76, 22)
        Me.NmrUD_MdAsciiFc15Address.TabIndex = 99
        Me.NmrUD_MdAsciiFc15Address.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NmrUD_MdAsciiFc15Station
        '
        Me.NmrUD_MdAsciiFc15Station.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdAsciiFc15Station.Location = New System.Drawing.Point(91, 63)
        Me.NmrUD_MdAsciiFc15Station.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdAsciiFc15Station.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NmrUD_MdAsciiFc15Station.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_MdAsciiFc15Station.Name = "NmrUD_MdAsciiFc15Station"
        Me.NmrUD_MdAsciiFc15Station.Size = New System.Drawing.Size(76, 22)
        Me.NmrUD_MdAsciiFc15Station.TabIndex = 98
        Me.NmrUD_MdAsciiFc15Station.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdAsciiFc15Station.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Txt_MdAsciiFc15ReceiveMsg
        '
        Me.Txt_MdAsciiFc15ReceiveMsg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdAsciiFc15ReceiveMsg.Location = New System.Drawing.Point(93, 507)
        Me.Txt_MdAsciiFc15ReceiveMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdAsciiFc15ReceiveMsg.Name = "Txt_MdAsciiFc15ReceiveMsg"
        Me.Txt_MdAsciiFc15ReceiveMsg.ReadOnly = True
        Me.Txt_MdAsciiFc15ReceiveMsg.Size = New System.Drawing.Size(296, 22)
        Me.Txt_MdAsciiFc15ReceiveMsg.TabIndex = 94
        '
        'Txt_MdAsciiFc15SendMsg
        '
        Me.Txt_MdAsciiFc15SendMsg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdAsciiFc15SendMsg.Location = New System.Drawing.Point(93, 472)
        Me.Txt_MdAsciiFc15SendMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdAsciiFc15SendMsg.Name = "Txt_MdAsciiFc15SendMsg"
        Me.Txt_MdAsciiFc15SendMsg.ReadOnly = True
        Me.Txt_MdAsciiFc15SendMsg.Size = New System.Drawing.Size(656, 22)
        Me.Txt_MdAsciiFc15SendMsg.TabIndex = 93
        Me.Txt_MdAsciiFc15SendMsg.Visible = False
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox3.Location = New System.Drawing.Point(16, 410)
        Me.CheckBox3.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(92, 20)
        Me.CheckBox3.TabIndex = 92
        Me.CheckBox3.Text = "Continuous"
        Me.CheckBox3.UseVisualStyleBackColor = False
        Me.CheckBox3.Visible = False
        '
        'Btn_MdAsciiFc15Write
        '
        Me.Btn_MdAsciiFc15Write.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_MdAsciiFc15Write.Location = New System.Drawing.Point(406, 62)
        Me.Btn_MdAsciiFc15Write.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_MdAsciiFc15Write.Name = "Btn_MdAsciiFc15Write"
        Me.Btn_MdAsciiFc15Write.Size = New System.Drawing.Size(70, 26)
        Me.Btn_MdAsciiFc15Write.TabIndex = 91
        Me.Btn_MdAsciiFc15Write.Text = "Write"
        Me.Btn_MdAsciiFc15Write.UseVisualStyleBackColor = True
        '
        'Lbl_MdAsciiFc15RecordTimesCurrently
        '
        Me.Lbl_MdAsciiFc15RecordTimesCurrently.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdAsciiFc15RecordTimesCurrently.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MdAsciiFc15RecordTimesCurrently.Location = New System.Drawing.Point(758, 488)
        Me.Lbl_MdAsciiFc15RecordTimesCurrently.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdAsciiFc15RecordTimesCurrently.Name = "Lbl_MdAsciiFc15RecordTimesCurrently"
        Me.Lbl_MdAsciiFc15RecordTimesCurrently.Size = New System.Drawing.Size(112, 26)
        Me.Lbl_MdAsciiFc15RecordTimesCurrently.TabIndex = 90
        Me.Lbl_MdAsciiFc15RecordTimesCurrently.Text = "Current times"
        Me.Lbl_MdAsciiFc15RecordTimesCurrently.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_MdAsciiFc15RecordTimesCurrently.Visible = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Location = New System.Drawing.Point(16, 467)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 25)
        Me.Label2.TabIndex = 88
        Me.Label2.Text = "Record times"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label2.Visible = False
        '
        'Lbl_MdAsciiFc15Qty
        '
        Me.Lbl_MdAsciiFc15Qty.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdAsciiFc15Qty.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MdAsciiFc15Qty.Location = New System.Drawing.Point(326, 34)
        Me.Lbl_MdAsciiFc15Qty.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdAsciiFc15Qty.Name = "Lbl_MdAsciiFc15Qty"
        Me.Lbl_MdAsciiFc15Qty.Size = New System.Drawing.Size(74, 25)
        Me.Lbl_MdAsciiFc15Qty.TabIndex = 83
        Me.Lbl_MdAsciiFc15Qty.Text = "Qty"
        Me.Lbl_MdAsciiFc15Qty.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdAsciiFc15Address
        '
        Me.Lbl_MdAsciiFc15Address.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdAsciiFc15Address.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MdAsciiFc15Address.Location = New System.Drawing.Point(248, 34)
        Me.Lbl_MdAsciiFc15Address.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdAsciiFc15Address.Name = "Lbl_MdAsciiFc15Address"
        Me.Lbl_MdAsciiFc15Address.Size = New System.Drawing.Size(70, 25)
        Me.Lbl_MdAsciiFc15Address.TabIndex = 82
        Me.Lbl_MdAsciiFc15Address.Text = "Address"
        Me.Lbl_MdAsciiFc15Address.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdAsciiFc15Function
        '
        Me.Lbl_MdAsciiFc15Function.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdAsciiFc15Function.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MdAsciiFc15Function.Location = New System.Drawing.Point(173, 34)
        Me.Lbl_MdAsciiFc15Function.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdAsciiFc15Function.Name = "Lbl_MdAsciiFc15Function"
        Me.Lbl_MdAsciiFc15Function.Size = New System.Drawing.Size(70, 25)
        Me.Lbl_MdAsciiFc15Function.TabIndex = 81
        Me.Lbl_MdAsciiFc15Function.Text = "Code"
        Me.Lbl_MdAsciiFc15Function.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdAsciiFc15Station
        '
        Me.Lbl_MdAsciiFc15Station.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdAsciiFc15Station.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MdAsciiFc15Station.Location = New System.Drawing.Point(91, 34)
        Me.Lbl_MdAsciiFc15Station.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdAsciiFc15Station.Name = "Lbl_MdAsciiFc15Station"
        Me.Lbl_MdAsciiFc15Station.Size = New System.Drawing.Size(76, 25)
        Me.Lbl_MdAsciiFc15Station.TabIndex = 80
        Me.Lbl_MdAsciiFc15Station.Text = "Station"
        Me.Lbl_MdAsciiFc15Station.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Txt_MdAsciiFc15Function
        '
        Me.Txt_MdAsciiFc15Function.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdAsciiFc15Function.Location = New System.Drawing.Point(173, 63)
        Me.Txt_MdAsciiFc15Function.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdAsciiFc15Function.Name = "Txt_MdAsciiFc15Function"
        Me.Txt_MdAsciiFc15Function.ReadOnly = True
        Me.Txt_MdAsciiFc15Function.Size = New System.Drawing.Size(71, 22)
        Me.Txt_MdAsciiFc15Function.TabIndex = 75
        Me.Txt_MdAsciiFc15Function.Text = "15"
        Me.Txt_MdAsciiFc15Function.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Btn_MdAsciiFc15ClearDgv
        '
        Me.Btn_MdAsciiFc15ClearDgv.AutoSize = True
        Me.Btn_MdAsciiFc15ClearDgv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_MdAsciiFc15ClearDgv.Location = New System.Drawing.Point(700, 406)
        Me.Btn_MdAsciiFc15ClearDgv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_MdAsciiFc15ClearDgv.Name = "Btn_MdAsciiFc15ClearDgv"
        Me.Btn_MdAsciiFc15ClearDgv.Size = New System.Drawing.Size(93, 26)
        Me.Btn_MdAsciiFc15ClearDgv.TabIndex = 71
        Me.Btn_MdAsciiFc15ClearDgv.Text = "Clear Record"
        Me.Btn_MdAsciiFc15ClearDgv.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox4.Location = New System.Drawing.Point(16, 436)
        Me.CheckBox4.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(68, 20)
        Me.CheckBox4.TabIndex = 8
        Me.CheckBox4.Text = "Record"
        Me.CheckBox4.UseVisualStyleBackColor = False
        Me.CheckBox4.Visible = False
        '
        'Dgv_MdAsciiFc15
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Dgv_MdAsciiFc15.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle9
        Me.Dgv_MdAsciiFc15.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_MdAsciiFc15.DefaultCellStyle = DataGridViewCellStyle10
        Me.Dgv_MdAsciiFc15.Location = New System.Drawing.Point(93, 100)
        Me.Dgv_MdAsciiFc15.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Dgv_MdAsciiFc15.Name = "Dgv_MdAsciiFc15"
        Me.Dgv_MdAsciiFc15.RowTemplate.Height = 24
        Me.Dgv_MdAsciiFc15.Size = New System.Drawing.Size(700, 300)
        Me.Dgv_MdAsciiFc15.TabIndex = 70
        '
        'Txt_MdAsciiFc15ResultMsg
        '
        Me.Txt_MdAsciiFc15ResultMsg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdAsciiFc15ResultMsg.Location = New System.Drawing.Point(406, 505)
        Me.Txt_MdAsciiFc15ResultMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdAsciiFc15ResultMsg.Multiline = True
        Me.Txt_MdAsciiFc15ResultMsg.Name = "Txt_MdAsciiFc15ResultMsg"
        Me.Txt_MdAsciiFc15ResultMsg.ReadOnly = True
        Me.Txt_MdAsciiFc15ResultMsg.Size = New System.Drawing.Size(341, 29)
        Me.Txt_MdAsciiFc15ResultMsg.TabIndex = 95
        Me.Txt_MdAsciiFc15ResultMsg.Visible = False
        '
        'TabPageAsciiFC16
        '
        Me.TabPageAsciiFC16.BackColor = System.Drawing.SystemColors.Control
        Me.TabPageAsciiFC16.Controls.Add(Me.GpBox_MdAsciiFc16)
        Me.TabPageAsciiFC16.Location = New System.Drawing.Point(4, 25)
        Me.TabPageAsciiFC16.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPageAsciiFC16.Name = "TabPageAsciiFC16"
        Me.TabPageAsciiFC16.Size = New System.Drawing.Size(844, 563)
        Me.TabPageAsciiFC16.TabIndex = 7
        Me.TabPageAsciiFC16.Text = "16 Preset Multiple Register      "
        '
        'GpBox_MdAsciiFc16
        '
        Me.GpBox_MdAsciiFc16.BackColor = System.Drawing.SystemColors.Control
        Me.GpBox_MdAsciiFc16.Controls.Add(Me.Txt_MdAsciiFc16ReadFile)
        Me.GpBox_MdAsciiFc16.Controls.Add(Me.Txt_MdAsciiFc16SaveFileName)
        Me.GpBox_MdAsciiFc16.Controls.Add(Me.Btn_MdAsciiFc16SaveCsv)
        Me.GpBox_MdAsciiFc16.Controls.Add(Me.Btn_MdAsciiFc16ReadFile)
        Me.GpBox_MdAsciiFc16.Controls.Add(Me.NmrUD_MdAsciiFc16Qty)
        Me.GpBox_MdAsciiFc16.Controls.Add(Me.NmrUD_MdAsciiFc16Address)
        Me.GpBox_MdAsciiFc16.Controls.Add(Me.NmrUD_MdAsciiFc16Station)
        Me.GpBox_MdAsciiFc16.Controls.Add(Me.Txt_MdAsciiFc16ResultMsg)
        Me.GpBox_MdAsciiFc16.Controls.Add(Me.Txt_MdAsciiFc16ReceiveMsg)
        Me.GpBox_MdAsciiFc16.Controls.Add(Me.Txt_MdAsciiFc16SendMsg)
        Me.GpBox_MdAsciiFc16.Controls.Add(Me.CheckBox1)
        Me.GpBox_MdAsciiFc16.Controls.Add(Me.Btn_MdAsciiFc16Write)
        Me.GpBox_MdAsciiFc16.Controls.Add(Me.Lbl_MdAsciiFc16RecordTimesCurrently)
        Me.GpBox_MdAsciiFc16.Controls.Add(Me.Label1)
        Me.GpBox_MdAsciiFc16.Controls.Add(Me.Lbl_MdAsciiFc16Qty)
        Me.GpBox_MdAsciiFc16.Controls.Add(Me.Lbl_MdAsciiFc16Address)
        Me.GpBox_MdAsciiFc16.Controls.Add(Me.Lbl_MdAsciiFc16Function)
        Me.GpBox_MdAsciiFc16.Controls.Add(Me.Lbl_MdAsciiFc16Station)
        Me.GpBox_MdAsciiFc16.Controls.Add(Me.Txt_MdAsciiFc16Function)
        Me.GpBox_MdAsciiFc16.Controls.Add(Me.Btn_MdAsciiFc16ClearDgv)
        Me.GpBox_MdAsciiFc16.Controls.Add(Me.CheckBox2)
        Me.GpBox_MdAsciiFc16.Controls.Add(Me.Dgv_MdAsciiFc16)
        Me.GpBox_MdAsciiFc16.Location = New System.Drawing.Point(5, 5)
        Me.GpBox_MdAsciiFc16.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GpBox_MdAsciiFc16.Name = "GpBox_MdAsciiFc16"
        Me.GpBox_MdAsciiFc16.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GpBox_MdAsciiFc16.Size = New System.Drawing.Size(849, 550)
        Me.GpBox_MdAsciiFc16.TabIndex = 77
        Me.GpBox_MdAsciiFc16.TabStop = False
        '
        'Txt_MdAsciiFc16ReadFile
        '
        Me.Txt_MdAsciiFc16ReadFile.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdAsciiFc16ReadFile.Location = New System.Drawing.Point(558, 61)
        Me.Txt_MdAsciiFc16ReadFile.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdAsciiFc16ReadFile.Name = "Txt_MdAsciiFc16ReadFile"
        Me.Txt_MdAsciiFc16ReadFile.Size = New System.Drawing.Size(296, 22)
        Me.Txt_MdAsciiFc16ReadFile.TabIndex = 130
        '
        'Txt_MdAsciiFc16SaveFileName
        '
        Me.Txt_MdAsciiFc16SaveFileName.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdAsciiFc16SaveFileName.Location = New System.Drawing.Point(366, 436)
        Me.Txt_MdAsciiFc16SaveFileName.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdAsciiFc16SaveFileName.Name = "Txt_MdAsciiFc16SaveFileName"
        Me.Txt_MdAsciiFc16SaveFileName.ReadOnly = True
        Me.Txt_MdAsciiFc16SaveFileName.Size = New System.Drawing.Size(296, 22)
        Me.Txt_MdAsciiFc16SaveFileName.TabIndex = 129
        Me.Txt_MdAsciiFc16SaveFileName.Text = "Ascii_FC16_YYYYMMDD_hhmmss.CSV"
        '
        'Btn_MdAsciiFc16SaveCsv
        '
        Me.Btn_MdAsciiFc16SaveCsv.AutoSize = True
        Me.Btn_MdAsciiFc16SaveCsv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_MdAsciiFc16SaveCsv.Location = New System.Drawing.Point(604, 406)
        Me.Btn_MdAsciiFc16SaveCsv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_MdAsciiFc16SaveCsv.Name = "Btn_MdAsciiFc16SaveCsv"
        Me.Btn_MdAsciiFc16SaveCsv.Size = New System.Drawing.Size(92, 26)
        Me.Btn_MdAsciiFc16SaveCsv.TabIndex = 128
        Me.Btn_MdAsciiFc16SaveCsv.Text = "Save to CSV"
        Me.Btn_MdAsciiFc16SaveCsv.UseVisualStyleBackColor = True
        '
        'Btn_MdAsciiFc16ReadFile
        '
        Me.Btn_MdAsciiFc16ReadFile.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_MdAsciiFc16ReadFile.Location = New System.Drawing.Point(558, 28)
        Me.Btn_MdAsciiFc16ReadFile.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_MdAsciiFc16ReadFile.Name = "Btn_MdAsciiFc16ReadFile"
        Me.Btn_MdAsciiFc16ReadFile.Size = New System.Drawing.Size(75, 27)
        Me.Btn_MdAsciiFc16ReadFile.TabIndex = 101
        Me.Btn_MdAsciiFc16ReadFile.Text = "Read File"
        Me.Btn_MdAsciiFc16ReadFile.UseVisualStyleBackColor = True
        '
        'NmrUD_MdAsciiFc16Qty
        '
        Me.NmrUD_MdAsciiFc16Qty.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdAsciiFc16Qty.Location = New System.Drawing.Point(325, 62)
        Me.NmrUD_MdAsciiFc16Qty.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdAsciiFc16Qty.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NmrUD_MdAsciiFc16Qty.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_MdAsciiFc16Qty.Name = "NmrUD_MdAsciiFc16Qty"
        Me.NmrUD_MdAsciiFc16Qty.Size = New System.Drawing.Size(76, 22)
        Me.NmrUD_MdAsciiFc16Qty.TabIndex = 100
        Me.NmrUD_MdAsciiFc16Qty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdAsciiFc16Qty.Value = New Decimal(New Integer() {16, 0, 0, 0})
        '
        'NmrUD_MdAsciiFc16Address
        '
        Me.NmrUD_MdAsciiFc16Address.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdAsciiFc16Address.Location = New System.Drawing.Point(244, 62)
        Me.NmrUD_MdAsciiFc16Address.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdAsciiFc16Address.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NmrUD_MdAsciiFc16Address.Name = "NmrUD_MdAsciiFc16Address"
        Me.NmrUD_MdAsciiFc16Address.Size = New System.Drawing.Size(76, 22)
        Me.NmrUD_MdAsciiFc16Address.TabIndex = 99
        Me.NmrUD_MdAsciiFc16Address.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NmrUD_MdAsciiFc16Station
        '
        Me.NmrUD_MdAsciiFc16Station.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdAsciiFc16Station.Location = New System.Drawing.Point(91, 63)
        Me.NmrUD_MdAsciiFc16Station.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdAsciiFc16Station.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NmrUD_MdAsciiFc16Station.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_MdAsciiFc16Station.Name = "NmrUD_MdAsciiFc16Station"
        Me.NmrUD_MdAsciiFc16Station.Size = New System.Drawing.Size(76, 22)
        Me.NmrUD_MdAsciiFc16Station.TabIndex = 98
        Me.NmrUD_MdAsciiFc16Station.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdAsciiFc16Station.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Txt_MdAsciiFc16ResultMsg
        '
        Me.Txt_MdAsciiFc16ResultMsg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdAsciiFc16ResultMsg.Location = New System.Drawing.Point(406, 505)
        Me.Txt_MdAsciiFc16ResultMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdAsciiFc16ResultMsg.Multiline = True
        Me.Txt_MdAsciiFc16ResultMsg.Name = "Txt_MdAsciiFc16ResultMsg"
        Me.Txt_MdAsciiFc16ResultMsg.ReadOnly = True
        Me.Txt_MdAsciiFc16ResultMsg.Size = New System.Drawing.Size(341, 29)
        Me.Txt_MdAsciiFc16ResultMsg.TabIndex = 95
        Me.Txt_MdAsciiFc16ResultMsg.Visible = False
        '
        'Txt_MdAsciiFc16ReceiveMsg
        '
        Me.Txt_MdAsciiFc16ReceiveMsg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdAsciiFc16ReceiveMsg.Location = New System.Drawing.Point(93, 507)
        Me.Txt_MdAsciiFc16ReceiveMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdAsciiFc16ReceiveMsg.Name = "Txt_MdAsciiFc16ReceiveMsg"
        Me.Txt_MdAsciiFc16ReceiveMsg.ReadOnly = True
        Me.Txt_MdAsciiFc16ReceiveMsg.Size = New System.Drawing.Size(296, 22)
        Me.Txt_MdAsciiFc16ReceiveMsg.TabIndex = 94
        '
        'Txt_MdAsciiFc16SendMsg
        '
        Me.Txt_MdAsciiFc16SendMsg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdAsciiFc16SendMsg.Location = New System.Drawing.Point(93, 472)
        Me.Txt_MdAsciiFc16SendMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdAsciiFc16SendMsg.Name = "Txt_MdAsciiFc16SendMsg"
        Me.Txt_MdAsciiFc16SendMsg.ReadOnly = True
        Me.Txt_MdAsciiFc16SendMsg.Size = New System.Drawing.Size(656, 22)
        Me.Txt_MdAsciiFc16SendMsg.TabIndex = 93
        Me.Txt_MdAsciiFc16SendMsg.Visible = False
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox1.Location = New System.Drawing.Point(5, 410)
        Me.CheckBox1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(92, 20)
        Me.CheckBox1.TabIndex = 92
        Me.CheckBox1.Text = "Continuous"
        Me.CheckBox1.UseVisualStyleBackColor = False
        Me.CheckBox1.Visible = False
        '
        'Btn_MdAsciiFc16Write
        '
        Me.Btn_MdAsciiFc16Write.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_MdAsciiFc16Write.Location = New System.Drawing.Point(406, 62)
        Me.Btn_MdAsciiFc16Write.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_MdAsciiFc16Write.Name = "Btn_MdAsciiFc16Write"
        Me.Btn_MdAsciiFc16Write.Size = New System.Drawing.Size(70, 26)
        Me.Btn_MdAsciiFc16Write.TabIndex = 91
        Me.Btn_MdAsciiFc16Write.Text = "Write"
        Me.Btn_MdAsciiFc16Write.UseVisualStyleBackColor = True
        '
        'Lbl_MdAsciiFc16RecordTimesCurrently
        '
        Me.Lbl_MdAsciiFc16RecordTimesCurrently.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdAsciiFc16RecordTimesCurrently.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MdAsciiFc16RecordTimesCurrently.Location = New System.Drawing.Point(758, 488)
        Me.Lbl_MdAsciiFc16RecordTimesCurrently.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdAsciiFc16RecordTimesCurrently.Name = "Lbl_MdAsciiFc16RecordTimesCurrently"
        Me.Lbl_MdAsciiFc16RecordTimesCurrently.Size = New System.Drawing.Size(112, 26)
        Me.Lbl_MdAsciiFc16RecordTimesCurrently.TabIndex = 90
        Me.Lbl_MdAsciiFc16RecordTimesCurrently.Text = "Current times"
        Me.Lbl_MdAsciiFc16RecordTimesCurrently.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_MdAsciiFc16RecordTimesCurrently.Visible = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Location = New System.Drawing.Point(5, 467)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 25)
        Me.Label1.TabIndex = 88
        Me.Label1.Text = "Record times"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1.Visible = False
        '
        'Lbl_MdAsciiFc16Qty
        '
        Me.Lbl_MdAsciiFc16Qty.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdAsciiFc16Qty.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MdAsciiFc16Qty.Location = New System.Drawing.Point(326, 34)
        Me.Lbl_MdAsciiFc16Qty.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdAsciiFc16Qty.Name = "Lbl_MdAsciiFc16Qty"
        Me.Lbl_MdAsciiFc16Qty.Size = New System.Drawing.Size(74, 25)
        Me.Lbl_MdAsciiFc16Qty.TabIndex = 83
        Me.Lbl_MdAsciiFc16Qty.Text = "Qty"
        Me.Lbl_MdAsciiFc16Qty.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdAsciiFc16Address
        '
        Me.Lbl_MdAsciiFc16Address.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdAsciiFc16Address.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MdAsciiFc16Address.Location = New System.Drawing.Point(248, 34)
        Me.Lbl_MdAsciiFc16Address.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdAsciiFc16Address.Name = "Lbl_MdAsciiFc16Address"
        Me.Lbl_MdAsciiFc16Address.Size = New System.Drawing.Size(70, 25)
        Me.Lbl_MdAsciiFc16Address.TabIndex = 82
        Me.Lbl_MdAsciiFc16Address.Text = "Address"
        Me.Lbl_MdAsciiFc16Address.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdAsciiFc16Function
        '
        Me.Lbl_MdAsciiFc16Function.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdAsciiFc16Function.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MdAsciiFc16Function.Location = New System.Drawing.Point(173, 34)
        Me.Lbl_MdAsciiFc16Function.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdAsciiFc16Function.Name = "Lbl_MdAsciiFc16Function"
        Me.Lbl_MdAsciiFc16Function.Size = New System.Drawing.Size(70, 25)
        Me.Lbl_MdAsciiFc16Function.TabIndex = 81
    End Sub
End Class
