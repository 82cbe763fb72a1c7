Partial Class Form_02_Binary_Main
    Inherits System.Windows.Forms.Form

    'NOTE: 以下為設計工具所需的程序
    '可以使用設計工具修改它。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Dim DataGridViewCellStyle33 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle35 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle36 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle37 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle38 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle39 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle40 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Me.NumericUpDown12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown13.Location = New System.Drawing.Point(125, 60)
        Me.NumericUpDown13.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown13.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown13.Name = "NumericUpDown13"
        Me.NumericUpDown13.Size = New System.Drawing.Size(98, 22)
        Me.NumericUpDown13.TabIndex = 98
        Me.NumericUpDown13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown13.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.TextBox29.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox29.Location = New System.Drawing.Point(485, 476)
        Me.TextBox29.Multiline = True
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.ReadOnly = True
        Me.TextBox29.Size = New System.Drawing.Size(427, 74)
        Me.TextBox29.TabIndex = 95
        Me.TextBox29.Visible = False
        Me.TextBox30.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox30.Location = New System.Drawing.Point(69, 505)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.ReadOnly = True
        Me.TextBox30.Size = New System.Drawing.Size(399, 27)
        Me.TextBox30.TabIndex = 94
        Me.TextBox31.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox31.Location = New System.Drawing.Point(69, 472)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.ReadOnly = True
        Me.TextBox31.Size = New System.Drawing.Size(399, 27)
        Me.TextBox31.TabIndex = 93
        Me.CheckBox19.AutoSize = True
        Me.CheckBox19.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox19.Location = New System.Drawing.Point(18, 157)
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Size = New System.Drawing.Size(131, 20)
        Me.CheckBox19.TabIndex = 92
        Me.CheckBox19.Text = "連續讀取=覆蓋"
        Me.CheckBox19.UseVisualStyleBackColor = False
        Me.CheckBox19.Visible = False
        Me.Btn_AsciiFc04Read.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Btn_AsciiFc04Read.Location = New System.Drawing.Point(541, 28)
        Me.Btn_AsciiFc04Read.Name = "Btn_AsciiFc04Read"
        Me.Btn_AsciiFc04Read.Size = New System.Drawing.Size(121, 58)
        Me.Btn_AsciiFc04Read.TabIndex = 91
        Me.Btn_AsciiFc04Read.Text = "單次讀取"
        Me.Btn_AsciiFc04Read.UseVisualStyleBackColor = True
        Me.Label191.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label191.Location = New System.Drawing.Point(15, 352)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(144, 26)
        Me.Label191.TabIndex = 90
        Me.Label191.Text = "目前次數"
        Me.Label191.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label191.Visible = False
        Me.Label192.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label192.Location = New System.Drawing.Point(18, 217)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(90, 25)
        Me.Label192.TabIndex = 88
        Me.Label192.Text = "紀錄次數"
        Me.Label192.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label192.Visible = False
        Me.TextBox32.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox32.Location = New System.Drawing.Point(18, 242)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(90, 27)
        Me.TextBox32.TabIndex = 87
        Me.TextBox32.Text = "30"
        Me.TextBox32.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox32.Visible = False
        Me.Label196.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label196.Location = New System.Drawing.Point(427, 31)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(95, 25)
        Me.Label196.TabIndex = 83
        Me.Label196.Text = "接收數量"
        Me.Label196.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label197.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label197.Location = New System.Drawing.Point(327, 31)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(90, 25)
        Me.Label197.TabIndex = 82
        Me.Label197.Text = "起始位置"
        Me.Label197.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label198.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label198.Location = New System.Drawing.Point(231, 31)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(90, 25)
        Me.Label198.TabIndex = 81
        Me.Label198.Text = "功能"
        Me.Label198.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label199.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label199.Location = New System.Drawing.Point(125, 31)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(98, 25)
        Me.Label199.TabIndex = 80
        Me.Label199.Text = "站號"
        Me.Label199.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TextBox33.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox33.Location = New System.Drawing.Point(230, 60)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.ReadOnly = True
        Me.TextBox33.Size = New System.Drawing.Size(90, 27)
        Me.TextBox33.TabIndex = 75
        Me.TextBox33.Text = "04"
        Me.TextBox33.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Button20.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Button20.Location = New System.Drawing.Point(1002, 428)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(99, 47)
        Me.Button20.TabIndex = 71
        Me.Button20.Text = "Clear Grid"
        Me.Button20.UseVisualStyleBackColor = True
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Dgv_AsciiFc04.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle33
        Me.Dgv_AsciiFc04.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle34.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle34.Font = New System.Drawing.Font("Arial", 9.75!)
        DataGridViewCellStyle34.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle34.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle34.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle34.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_AsciiFc04.DefaultCellStyle = DataGridViewCellStyle34
        Me.Dgv_AsciiFc04.Location = New System.Drawing.Point(120, 100)
        Me.Dgv_AsciiFc04.Name = "Dgv_AsciiFc04"
        Me.Dgv_AsciiFc04.RowTemplate.Height = 24
        Me.Dgv_AsciiFc04.Size = New System.Drawing.Size(990, 330)
        Me.Dgv_AsciiFc04.TabIndex = 70
        Me.CheckBox20.AutoSize = True
        Me.CheckBox20.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox20.Location = New System.Drawing.Point(18, 194)
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Size = New System.Drawing.Size(131, 20)
        Me.CheckBox20.TabIndex = 8
        Me.CheckBox20.Text = "連續讀取=紀錄"
        Me.CheckBox20.UseVisualStyleBackColor = False
        Me.CheckBox20.Visible = False
        Me.TabPage20.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabPage20.Controls.Add(Me.GroupBox15)
        Me.TabPage20.Location = New System.Drawing.Point(4, 25)
        Me.TabPage20.Name = "TabPage20"
        Me.TabPage20.Size = New System.Drawing.Size(1152, 581)
        Me.TabPage20.TabIndex = 4
        Me.TabPage20.Text = "05 Write Coil Status      "
        Me.GroupBox15.BackColor = System.Drawing.Color.Silver
        Me.GroupBox15.Controls.Add(Me.Btn_AsciiFc05Off)
        Me.GroupBox15.Controls.Add(Me.NumericUpDown14)
        Me.GroupBox15.Controls.Add(Me.NumericUpDown15)
        Me.GroupBox15.Controls.Add(Me.NumericUpDown16)
        Me.GroupBox15.Controls.Add(Me.TextBox34)
        Me.GroupBox15.Controls.Add(Me.TextBox35)
        Me.GroupBox15.Controls.Add(Me.TextBox36)
        Me.GroupBox15.Controls.Add(Me.CheckBox21)
        Me.GroupBox15.Controls.Add(Me.Btn_AsciiFc05On)
        Me.GroupBox15.Controls.Add(Me.Label200)
        Me.GroupBox15.Controls.Add(Me.Label201)
        Me.GroupBox15.Controls.Add(Me.Label205)
        Me.GroupBox15.Controls.Add(Me.Label206)
        Me.GroupBox15.Controls.Add(Me.Label207)
        Me.GroupBox15.Controls.Add(Me.Label208)
        Me.GroupBox15.Controls.Add(Me.TextBox38)
        Me.GroupBox15.Controls.Add(Me.Button24)
        Me.GroupBox15.Controls.Add(Me.DataGridView_ModbusAscii_Fc05)
        Me.GroupBox15.Controls.Add(Me.CheckBox22)
        Me.GroupBox15.Location = New System.Drawing.Point(15, 15)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(1125, 550)
        Me.GroupBox15.TabIndex = 75
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "05 Write Coil Status.."
        Me.GroupBox15.Visible = False
        Me.Btn_AsciiFc05Off.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Btn_AsciiFc05Off.Location = New System.Drawing.Point(543, 60)
        Me.Btn_AsciiFc05Off.Name = "Btn_AsciiFc05Off"
        Me.Btn_AsciiFc05Off.Size = New System.Drawing.Size(111, 88)
        Me.Btn_AsciiFc05Off.TabIndex = 101
        Me.Btn_AsciiFc05Off.Text = "OFF"
        Me.Btn_AsciiFc05Off.UseVisualStyleBackColor = True
        Me.NumericUpDown14.Location = New System.Drawing.Point(30, 298)
        Me.NumericUpDown14.Maximum = New Decimal(New Integer() {48, 0, 0, 0})
        Me.NumericUpDown14.Minimum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NumericUpDown14.Name = "NumericUpDown14"
        Me.NumericUpDown14.Size = New System.Drawing.Size(98, 22)
        Me.NumericUpDown14.TabIndex = 100
        Me.NumericUpDown14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown14.Value = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NumericUpDown14.Visible = False
        Me.NumericUpDown15.Location = New System.Drawing.Point(222, 59)
        Me.NumericUpDown15.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDown15.Name = "NumericUpDown15"
        Me.NumericUpDown15.Size = New System.Drawing.Size(98, 22)
        Me.NumericUpDown15.TabIndex = 99
        Me.NumericUpDown15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown16.Location = New System.Drawing.Point(26, 60)
        Me.NumericUpDown16.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown16.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown16.Name = "NumericUpDown16"
        Me.NumericUpDown16.Size = New System.Drawing.Size(98, 22)
        Me.NumericUpDown16.TabIndex = 98
        Me.NumericUpDown16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown16.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.TextBox34.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox34.Location = New System.Drawing.Point(447, 470)
        Me.TextBox34.Multiline = True
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.ReadOnly = True
        Me.TextBox34.Size = New System.Drawing.Size(363, 74)
        Me.TextBox34.TabIndex = 95
        Me.TextBox34.Visible = False
        Me.TextBox35.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox35.Location = New System.Drawing.Point(26, 121)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.ReadOnly = True
        Me.TextBox35.Size = New System.Drawing.Size(399, 27)
        Me.TextBox35.TabIndex = 94
        Me.TextBox36.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox36.Location = New System.Drawing.Point(26, 88)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.ReadOnly = True
        Me.TextBox36.Size = New System.Drawing.Size(399, 27)
        Me.TextBox36.TabIndex = 93
        Me.CheckBox21.AutoSize = True
        Me.CheckBox21.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox21.Location = New System.Drawing.Point(30, 205)
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.Size = New System.Drawing.Size(131, 20)
        Me.CheckBox21.TabIndex = 92
        Me.CheckBox21.Text = "連續讀取=覆蓋"
        Me.CheckBox21.UseVisualStyleBackColor = False
        Me.CheckBox21.Visible = False
        Me.Btn_AsciiFc05On.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Btn_AsciiFc05On.Location = New System.Drawing.Point(427, 60)
        Me.Btn_AsciiFc05On.Name = "Btn_AsciiFc05On"
        Me.Btn_AsciiFc05On.Size = New System.Drawing.Size(111, 88)
        Me.Btn_AsciiFc05On.TabIndex = 91
        Me.Btn_AsciiFc05On.Text = "ON"
        Me.Btn_AsciiFc05On.UseVisualStyleBackColor = True
        Me.Label200.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label200.Location = New System.Drawing.Point(924, 452)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(144, 26)
        Me.Label200.TabIndex = 90
        Me.Label200.Text = "目前次數"
        Me.Label200.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label200.Visible = False
        Me.Label201.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label201.Location = New System.Drawing.Point(33, 270)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(90, 25)
        Me.Label201.TabIndex = 88
        Me.Label201.Text = "紀錄次數"
        Me.Label201.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label201.Visible = False
        Me.Label205.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label205.Location = New System.Drawing.Point(428, 31)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(224, 25)
        Me.Label205.TabIndex = 83
        Me.Label205.Text = "ON  /  OFF"
        Me.Label205.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label206.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label206.Location = New System.Drawing.Point(228, 31)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(90, 25)
        Me.Label206.TabIndex = 82
        Me.Label206.Text = "寫入位置"
        Me.Label206.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label207.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label207.Location = New System.Drawing.Point(132, 31)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(90, 25)
        Me.Label207.TabIndex = 81
        Me.Label207.Text = "功能"
        Me.Label207.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label208.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label208.Location = New System.Drawing.Point(26, 31)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(98, 25)
        Me.Label208.TabIndex = 80
        Me.Label208.Text = "站號"
        Me.Label208.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TextBox38.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox38.Location = New System.Drawing.Point(131, 60)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.ReadOnly = True
        Me.TextBox38.Size = New System.Drawing.Size(90, 27)
        Me.TextBox38.TabIndex = 75
        Me.TextBox38.Text = "05"
        Me.TextBox38.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Button24.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Button24.Location = New System.Drawing.Point(986, 301)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(99, 47)
        Me.Button24.TabIndex = 71
        Me.Button24.Text = "Clear Grid"
        Me.Button24.UseVisualStyleBackColor = True
        Me.Button24.Visible = False
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridView_ModbusAscii_Fc05.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle35
        Me.DataGridView_ModbusAscii_Fc05.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle36.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle36.Font = New System.Drawing.Font("Arial", 9.75!)
        DataGridViewCellStyle36.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle36.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle36.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle36.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView_ModbusAscii_Fc05.DefaultCellStyle = DataGridViewCellStyle36
        Me.DataGridView_ModbusAscii_Fc05.Location = New System.Drawing.Point(197, 154)
        Me.DataGridView_ModbusAscii_Fc05.Name = "DataGridView_ModbusAscii_Fc05"
        Me.DataGridView_ModbusAscii_Fc05.RowTemplate.Height = 24
        Me.DataGridView_ModbusAscii_Fc05.Size = New System.Drawing.Size(888, 141)
        Me.DataGridView_ModbusAscii_Fc05.TabIndex = 70
        Me.DataGridView_ModbusAscii_Fc05.Visible = False
        Me.CheckBox22.AutoSize = True
        Me.CheckBox22.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox22.Location = New System.Drawing.Point(30, 246)
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.Size = New System.Drawing.Size(131, 20)
        Me.CheckBox22.TabIndex = 8
        Me.CheckBox22.Text = "連續讀取=紀錄"
        Me.CheckBox22.UseVisualStyleBackColor = False
        Me.CheckBox22.Visible = False
        Me.TabPage21.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabPage21.Controls.Add(Me.GroupBox16)
        Me.TabPage21.Location = New System.Drawing.Point(4, 25)
        Me.TabPage21.Name = "TabPage21"
        Me.TabPage21.Size = New System.Drawing.Size(1152, 581)
        Me.TabPage21.TabIndex = 5
        Me.TabPage21.Text = "06 Write Holding Register      "
        Me.GroupBox16.BackColor = System.Drawing.Color.Silver
        Me.GroupBox16.Controls.Add(Me.NumericUpDown_Ascii_FC06_Value)
        Me.GroupBox16.Controls.Add(Me.NumericUpDown_Ascii_FC06_Address)
        Me.GroupBox16.Controls.Add(Me.NumericUpDown_Ascii_FC06_Station)
        Me.GroupBox16.Controls.Add(Me.txtResultMsg_AsciiFc06)
        Me.GroupBox16.Controls.Add(Me.txtReceiveMsg_AsciiFc06)
        Me.GroupBox16.Controls.Add(Me.txtSendMsg_AsciiFc06)
        Me.GroupBox16.Controls.Add(Me.CheckBox23)
        Me.GroupBox16.Controls.Add(Me.Btn_AsciiFc06Write)
        Me.GroupBox16.Controls.Add(Me.Label209)
        Me.GroupBox16.Controls.Add(Me.Label210)
        Me.GroupBox16.Controls.Add(Me.TextBox42)
        Me.GroupBox16.Controls.Add(Me.Label214)
        Me.GroupBox16.Controls.Add(Me.Label215)
        Me.GroupBox16.Controls.Add(Me.Label216)
        Me.GroupBox16.Controls.Add(Me.Label217)
        Me.GroupBox16.Controls.Add(Me.TextBox43)
        Me.GroupBox16.Controls.Add(Me.Button27)
        Me.GroupBox16.Controls.Add(Me.DataGridView_ModbusAscii_Fc06)
        Me.GroupBox16.Controls.Add(Me.CheckBox24)
        Me.GroupBox16.Location = New System.Drawing.Point(15, 15)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(1125, 550)
        Me.GroupBox16.TabIndex = 75
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "06 Write Input Register.."
        Me.NumericUpDown_Ascii_FC06_Value.Location = New System.Drawing.Point(327, 59)
        Me.NumericUpDown_Ascii_FC06_Value.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NumericUpDown_Ascii_FC06_Value.Minimum = New Decimal(New Integer() {32768, 0, 0, -2147483648})
        Me.NumericUpDown_Ascii_FC06_Value.Name = "NumericUpDown_Ascii_FC06_Value"
        Me.NumericUpDown_Ascii_FC06_Value.Size = New System.Drawing.Size(98, 22)
        Me.NumericUpDown_Ascii_FC06_Value.TabIndex = 100
        Me.NumericUpDown_Ascii_FC06_Value.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown_Ascii_FC06_Value.Value = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NumericUpDown_Ascii_FC06_Address.Location = New System.Drawing.Point(222, 59)
        Me.NumericUpDown_Ascii_FC06_Address.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDown_Ascii_FC06_Address.Name = "NumericUpDown_Ascii_FC06_Address"
        Me.NumericUpDown_Ascii_FC06_Address.Size = New System.Drawing.Size(98, 22)
        Me.NumericUpDown_Ascii_FC06_Address.TabIndex = 99
        Me.NumericUpDown_Ascii_FC06_Address.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown_Ascii_FC06_Station.Location = New System.Drawing.Point(26, 60)
        Me.NumericUpDown_Ascii_FC06_Station.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown_Ascii_FC06_Station.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_Ascii_FC06_Station.Name = "NumericUpDown_Ascii_FC06_Station"
        Me.NumericUpDown_Ascii_FC06_Station.Size = New System.Drawing.Size(98, 22)
        Me.NumericUpDown_Ascii_FC06_Station.TabIndex = 98
        Me.NumericUpDown_Ascii_FC06_Station.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown_Ascii_FC06_Station.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtResultMsg_AsciiFc06.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtResultMsg_AsciiFc06.Location = New System.Drawing.Point(120, 448)
        Me.txtResultMsg_AsciiFc06.Multiline = True
        Me.txtResultMsg_AsciiFc06.Name = "txtResultMsg_AsciiFc06"
        Me.txtResultMsg_AsciiFc06.ReadOnly = True
        Me.txtResultMsg_AsciiFc06.Size = New System.Drawing.Size(514, 74)
        Me.txtResultMsg_AsciiFc06.TabIndex = 95
        Me.txtResultMsg_AsciiFc06.Visible = False
        Me.txtReceiveMsg_AsciiFc06.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtReceiveMsg_AsciiFc06.Location = New System.Drawing.Point(26, 121)
        Me.txtReceiveMsg_AsciiFc06.Name = "txtReceiveMsg_AsciiFc06"
        Me.txtReceiveMsg_AsciiFc06.ReadOnly = True
        Me.txtReceiveMsg_AsciiFc06.Size = New System.Drawing.Size(399, 27)
        Me.txtReceiveMsg_AsciiFc06.TabIndex = 94
        Me.txtSendMsg_AsciiFc06.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSendMsg_AsciiFc06.Location = New System.Drawing.Point(26, 88)
        Me.txtSendMsg_AsciiFc06.Name = "txtSendMsg_AsciiFc06"
        Me.txtSendMsg_AsciiFc06.ReadOnly = True
        Me.txtSendMsg_AsciiFc06.Size = New System.Drawing.Size(399, 27)
        Me.txtSendMsg_AsciiFc06.TabIndex = 93
        Me.CheckBox23.AutoSize = True
        Me.CheckBox23.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox23.Location = New System.Drawing.Point(24, 226)
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.Size = New System.Drawing.Size(131, 20)
        Me.CheckBox23.TabIndex = 92
        Me.CheckBox23.Text = "連續讀取=覆蓋"
        Me.CheckBox23.UseVisualStyleBackColor = False
        Me.CheckBox23.Visible = False
        Me.Btn_AsciiFc06Write.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Btn_AsciiFc06Write.Location = New System.Drawing.Point(431, 59)
        Me.Btn_AsciiFc06Write.Name = "Btn_AsciiFc06Write"
        Me.Btn_AsciiFc06Write.Size = New System.Drawing.Size(96, 34)
        Me.Btn_AsciiFc06Write.TabIndex = 91
        Me.Btn_AsciiFc06Write.Text = "寫入"
        Me.Btn_AsciiFc06Write.UseVisualStyleBackColor = True
        Me.Label209.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label209.Location = New System.Drawing.Point(912, 484)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(144, 26)
        Me.Label209.TabIndex = 90
        Me.Label209.Text = "目前次數"
        Me.Label209.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label209.Visible = False
        Me.Label210.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label210.Location = New System.Drawing.Point(793, 485)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(90, 25)
        Me.Label210.TabIndex = 88
        Me.Label210.Text = "紀錄次數"
        Me.Label210.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label210.Visible = False
        Me.TextBox42.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox42.Location = New System.Drawing.Point(24, 311)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(90, 27)
        Me.TextBox42.TabIndex = 87
        Me.TextBox42.Text = "30"
        Me.TextBox42.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox42.Visible = False
        Me.Label214.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label214.Location = New System.Drawing.Point(328, 31)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(95, 25)
        Me.Label214.TabIndex = 83
        Me.Label214.Text = "寫入 數值"
        Me.Label214.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label215.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label215.Location = New System.Drawing.Point(228, 31)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(90, 25)
        Me.Label215.TabIndex = 82
        Me.Label215.Text = "起始位址"
        Me.Label215.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label216.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label216.Location = New System.Drawing.Point(132, 31)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(90, 25)
        Me.Label216.TabIndex = 81
        Me.Label216.Text = "功能"
        Me.Label216.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label217.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label217.Location = New System.Drawing.Point(26, 31)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(98, 25)
        Me.Label217.TabIndex = 80
        Me.Label217.Text = "站號"
        Me.Label217.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TextBox43.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox43.Location = New System.Drawing.Point(131, 60)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.ReadOnly = True
        Me.TextBox43.Size = New System.Drawing.Size(90, 27)
        Me.TextBox43.TabIndex = 75
        Me.TextBox43.Text = "06"
        Me.TextBox43.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Button27.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Button27.Location = New System.Drawing.Point(1011, 431)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(99, 47)
        Me.Button27.TabIndex = 71
        Me.Button27.Text = "Clear Grid"
        Me.Button27.UseVisualStyleBackColor = True
        Me.Button27.Visible = False
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridView_ModbusAscii_Fc06.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle37
        Me.DataGridView_ModbusAscii_Fc06.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle38.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle38.Font = New System.Drawing.Font("Arial", 9.75!)
        DataGridViewCellStyle38.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle38.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle38.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle38.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView_ModbusAscii_Fc06.DefaultCellStyle = DataGridViewCellStyle38
        Me.DataGridView_ModbusAscii_Fc06.Location = New System.Drawing.Point(120, 100)
        Me.DataGridView_ModbusAscii_Fc06.Name = "DataGridView_ModbusAscii_Fc06"
        Me.DataGridView_ModbusAscii_Fc06.RowTemplate.Height = 24
        Me.DataGridView_ModbusAscii_Fc06.Size = New System.Drawing.Size(990, 330)
        Me.DataGridView_ModbusAscii_Fc06.TabIndex = 70
        Me.DataGridView_ModbusAscii_Fc06.Visible = False
        Me.CheckBox24.AutoSize = True
        Me.CheckBox24.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox24.Location = New System.Drawing.Point(24, 252)
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.Size = New System.Drawing.Size(131, 20)
        Me.CheckBox24.TabIndex = 8
        Me.CheckBox24.Text = "連續讀取=紀錄"
        Me.CheckBox24.UseVisualStyleBackColor = False
        Me.CheckBox24.Visible = False
        Me.TabPage22.Controls.Add(Me.GroupBox17)
        Me.TabPage22.Location = New System.Drawing.Point(4, 25)
        Me.TabPage22.Name = "TabPage22"
        Me.TabPage22.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage22.Size = New System.Drawing.Size(1152, 581)
        Me.TabPage22.TabIndex = 0
        Me.TabPage22.Text = "        "
        Me.TabPage22.UseVisualStyleBackColor = True
        Me.GroupBox17.BackColor = System.Drawing.Color.Silver
        Me.GroupBox17.Controls.Add(Me.CheckBox25)
        Me.GroupBox17.Controls.Add(Me.Button28)
        Me.GroupBox17.Controls.Add(Me.Label218)
        Me.GroupBox17.Controls.Add(Me.Button29)
        Me.GroupBox17.Controls.Add(Me.Label219)
        Me.GroupBox17.Controls.Add(Me.TextBox44)
        Me.GroupBox17.Controls.Add(Me.Label220)
        Me.GroupBox17.Controls.Add(Me.Label221)
        Me.GroupBox17.Controls.Add(Me.Label222)
        Me.GroupBox17.Controls.Add(Me.Label223)
        Me.GroupBox17.Controls.Add(Me.Label224)
        Me.GroupBox17.Controls.Add(Me.Label225)
        Me.GroupBox17.Controls.Add(Me.Label226)
        Me.GroupBox17.Controls.Add(Me.TextBox45)
        Me.GroupBox17.Controls.Add(Me.TextBox46)
        Me.GroupBox17.Controls.Add(Me.TextBox47)
        Me.GroupBox17.Controls.Add(Me.TextBox48)
        Me.GroupBox17.Controls.Add(Me.Button30)
        Me.GroupBox17.Controls.Add(Me.DataGridView7)
        Me.GroupBox17.Controls.Add(Me.CheckBox26)
        Me.GroupBox17.Location = New System.Drawing.Point(15, 20)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(1097, 584)
        Me.GroupBox17.TabIndex = 70
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "03 Read Holding Registers"
        Me.GroupBox17.Visible = False
        Me.CheckBox25.AutoSize = True
        Me.CheckBox25.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox25.Location = New System.Drawing.Point(554, 27)
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.Size = New System.Drawing.Size(131, 20)
        Me.CheckBox25.TabIndex = 92
        Me.CheckBox25.Text = "連續讀取=覆蓋"
        Me.CheckBox25.UseVisualStyleBackColor = False
        Me.Button28.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Button28.Location = New System.Drawing.Point(399, 23)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(121, 30)
        Me.Button28.TabIndex = 91
        Me.Button28.Text = "單次讀取"
        Me.Button28.UseVisualStyleBackColor = True
        Me.Label218.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label218.Location = New System.Drawing.Point(789, 55)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(144, 26)
        Me.Label218.TabIndex = 90
        Me.Label218.Text = "目前次數"
        Me.Label218.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button29.Location = New System.Drawing.Point(958, 521)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(107, 47)
        Me.Button29.TabIndex = 89
        Me.Button29.Text = "Save to Excel"
        Me.Button29.UseVisualStyleBackColor = True
        Me.Button29.Visible = False
        Me.Label219.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label219.Location = New System.Drawing.Point(690, 25)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(90, 25)
        Me.Label219.TabIndex = 88
        Me.Label219.Text = "紀錄次數"
        Me.Label219.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TextBox44.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox44.Location = New System.Drawing.Point(694, 55)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(90, 27)
        Me.TextBox44.TabIndex = 87
        Me.TextBox44.Text = "30"
        Me.TextBox44.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label220.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label220.Font = New System.Drawing.Font("Inconsolata", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label220.Location = New System.Drawing.Point(12, 501)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(942, 67)
        Me.Label220.TabIndex = 86
        Me.Label220.Visible = False
        Me.Label221.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label221.Location = New System.Drawing.Point(1014, 499)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(51, 26)
        Me.Label221.TabIndex = 85
        Me.Label221.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label221.Visible = False
        Me.Label222.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label222.Location = New System.Drawing.Point(959, 499)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(51, 26)
        Me.Label222.TabIndex = 84
        Me.Label222.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label222.Visible = False
        Me.Label223.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label223.Location = New System.Drawing.Point(303, 26)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(90, 25)
        Me.Label223.TabIndex = 83
        Me.Label223.Text = "接收數量"
        Me.Label223.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label224.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label224.Location = New System.Drawing.Point(204, 26)
        Me.Label224.Name = "Label224"
        Me.Label224.Size = New System.Drawing.Size(90, 25)
        Me.Label224.TabIndex = 82
        Me.Label224.Text = "起始位置"
        Me.Label224.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label225.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label225.Location = New System.Drawing.Point(108, 26)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(90, 25)
        Me.Label225.TabIndex = 81
        Me.Label225.Text = "功能"
        Me.Label225.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label226.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label226.Location = New System.Drawing.Point(12, 26)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(90, 25)
        Me.Label226.TabIndex = 80
        Me.Label226.Text = "站號"
        Me.Label226.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TextBox45.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox45.Location = New System.Drawing.Point(108, 55)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.ReadOnly = True
        Me.TextBox45.Size = New System.Drawing.Size(90, 27)
        Me.TextBox45.TabIndex = 75
        Me.TextBox45.Text = "03"
        Me.TextBox45.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox46.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox46.Location = New System.Drawing.Point(303, 55)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New System.Drawing.Size(90, 27)
        Me.TextBox46.TabIndex = 74
        Me.TextBox46.Text = "0014"
        Me.TextBox46.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox47.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox47.Location = New System.Drawing.Point(204, 55)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(90, 27)
        Me.TextBox47.TabIndex = 73
        Me.TextBox47.Text = "0000"
        Me.TextBox47.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox48.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox48.Location = New System.Drawing.Point(12, 55)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New System.Drawing.Size(90, 27)
        Me.TextBox48.TabIndex = 72
        Me.TextBox48.Text = "01"
        Me.TextBox48.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Button30.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Button30.Location = New System.Drawing.Point(981, 35)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(99, 47)
        Me.Button30.TabIndex = 71
        Me.Button30.Text = "Clear Grid"
        Me.Button30.UseVisualStyleBackColor = True
        DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridView7.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle39
        Me.DataGridView7.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle40.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle40.Font = New System.Drawing.Font("Arial", 9.75!)
        DataGridViewCellStyle40.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle40.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle40.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle40.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView7.DefaultCellStyle = DataGridViewCellStyle40
        Me.DataGridView7.Location = New System.Drawing.Point(12, 90)
        Me.DataGridView7.Name = "DataGridView7"
        Me.DataGridView7.RowTemplate.Height = 24
        Me.DataGridView7.Size = New System.Drawing.Size(1067, 408)
        Me.DataGridView7.TabIndex = 70
        Me.CheckBox26.AutoSize = True
        Me.CheckBox26.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox26.Location = New System.Drawing.Point(554, 56)
        Me.CheckBox26.Name = "CheckBox26"
        Me.CheckBox26.Size = New System.Drawing.Size(131, 20)
        Me.CheckBox26.TabIndex = 8
        Me.CheckBox26.Text = "連續讀取=紀錄"
        Me.CheckBox26.UseVisualStyleBackColor = False
        Me.TabPage_Modbus_TCP.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_Modbus_TCP.Controls.Add(Me.GroupBox_ModbusTcp)
        Me.TabPage_Modbus_TCP.Controls.Add(Me.TabControl_ModbusTCP)
        Me.TabPage_Modbus_TCP.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.TabPage_Modbus_TCP.Location = New System.Drawing.Point(4, 29)
        Me.TabPage_Modbus_TCP.Name = "TabPage_Modbus_TCP"
        Me.TabPage_Modbus_TCP.Size = New System.Drawing.Size(741, 587)
        Me.TabPage_Modbus_TCP.TabIndex = 9
        Me.TabPage_Modbus_TCP.Text = "TCP"
        Me.GroupBox_ModbusTcp.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupBox_ModbusTcp.Controls.Add(Me.Lbl_MdTcp01)
        Me.GroupBox_ModbusTcp.Controls.Add(Me.Btn_ConnectMdTcpSlave)
        Me.GroupBox_ModbusTcp.Controls.Add(Me.Lbl_MdTcpSlaveIP)
        Me.GroupBox_ModbusTcp.Controls.Add(Me.Lbl_MdTcpSlavePort)
        Me.GroupBox_ModbusTcp.Controls.Add(Me.Txt_MdTcpIP)
        Me.GroupBox_ModbusTcp.Controls.Add(Me.Txt_MdTcpSlavePort)
        Me.GroupBox_ModbusTcp.Location = New System.Drawing.Point(24, 10)
        Me.GroupBox_ModbusTcp.Name = "GroupBox_ModbusTcp"
        Me.GroupBox_ModbusTcp.Size = New System.Drawing.Size(1156, 80)
        Me.GroupBox_ModbusTcp.TabIndex = 98
        Me.GroupBox_ModbusTcp.TabStop = False
        Me.GroupBox_ModbusTcp.Visible = False
        Me.Lbl_MdTcp01.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Lbl_MdTcp01.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MdTcp01.Location = New System.Drawing.Point(13, 23)
        Me.Lbl_MdTcp01.Name = "Lbl_MdTcp01"
        Me.Lbl_MdTcp01.Size = New System.Drawing.Size(283, 41)
        Me.Lbl_MdTcp01.TabIndex = 100
        Me.Lbl_MdTcp01.Text = "Modbus TCP 01"
        Me.Lbl_MdTcp01.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_ConnectMdTcpSlave.Location = New System.Drawing.Point(725, 31)
        Me.Btn_ConnectMdTcpSlave.Name = "Btn_ConnectMdTcpSlave"
        Me.Btn_ConnectMdTcpSlave.Size = New System.Drawing.Size(100, 27)
        Me.Btn_ConnectMdTcpSlave.TabIndex = 97
        Me.Btn_ConnectMdTcpSlave.Text = "Connect"
        Me.Btn_ConnectMdTcpSlave.UseVisualStyleBackColor = True
        Me.Lbl_MdTcpSlaveIP.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdTcpSlaveIP.Location = New System.Drawing.Point(315, 31)
        Me.Lbl_MdTcpSlaveIP.Name = "Lbl_MdTcpSlaveIP"
        Me.Lbl_MdTcpSlaveIP.Size = New System.Drawing.Size(72, 27)
        Me.Lbl_MdTcpSlaveIP.TabIndex = 87
        Me.Lbl_MdTcpSlaveIP.Text = "對方 IP:"
        Me.Lbl_MdTcpSlaveIP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_MdTcpSlavePort.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdTcpSlavePort.Location = New System.Drawing.Point(539, 31)
        Me.Lbl_MdTcpSlavePort.Name = "Lbl_MdTcpSlavePort"
        Me.Lbl_MdTcpSlavePort.Size = New System.Drawing.Size(84, 27)
        Me.Lbl_MdTcpSlavePort.TabIndex = 96
        Me.Lbl_MdTcpSlavePort.Text = "對方 Port:"
        Me.Lbl_MdTcpSlavePort.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Txt_MdTcpIP.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Txt_MdTcpIP.Location = New System.Drawing.Point(393, 31)
        Me.Txt_MdTcpIP.Name = "Txt_MdTcpIP"
        Me.Txt_MdTcpIP.Size = New System.Drawing.Size(139, 22)
        Me.Txt_MdTcpIP.TabIndex = 94
        Me.Txt_MdTcpIP.Text = "192.168.43.14"
        Me.Txt_MdTcpSlavePort.Location = New System.Drawing.Point(627, 31)
        Me.Txt_MdTcpSlavePort.Name = "Txt_MdTcpSlavePort"
        Me.Txt_MdTcpSlavePort.Size = New System.Drawing.Size(68, 22)
        Me.Txt_MdTcpSlavePort.TabIndex = 95
        Me.Txt_MdTcpSlavePort.Text = "502"
        Me.TabControl_ModbusTCP.Controls.Add(Me.TabPage1)
        Me.TabControl_ModbusTCP.Controls.Add(Me.TabPage2)
        Me.TabControl_ModbusTCP.Controls.Add(Me.TabPage3)
        Me.TabControl_ModbusTCP.Controls.Add(Me.TabPage4)
        Me.TabControl_ModbusTCP.Controls.Add(Me.TabPage5)
        Me.TabControl_ModbusTCP.Controls.Add(Me.TabPage6)
        Me.TabControl_ModbusTCP.Controls.Add(Me.TabPage7)
        Me.TabControl_ModbusTCP.Controls.Add(Me.TabPage8)
        Me.TabControl_ModbusTCP.Controls.Add(Me.TabPage9)
        Me.TabControl_ModbusTCP.Controls.Add(Me.TabPage10)
        Me.TabControl_ModbusTCP.Controls.Add(Me.TabPage11)
        Me.TabControl_ModbusTCP.Controls.Add(Me.TabPage12)
        Me.TabControl_ModbusTCP.Controls.Add(Me.TabPage13)
        Me.TabControl_ModbusTCP.Controls.Add(Me.TabPage14)
        Me.TabControl_ModbusTCP.Controls.Add(Me.TabPage15)
        Me.TabControl_ModbusTCP.Location = New System.Drawing.Point(24, 110)
        Me.TabControl_ModbusTCP.Name = "TabControl_ModbusTCP"
        Me.TabControl_ModbusTCP.SelectedIndex = 0
        Me.TabControl_ModbusTCP.Size = New System.Drawing.Size(1160, 610)
        Me.TabControl_ModbusTCP.TabIndex = 71
        Me.TabControl_ModbusTCP.Visible = False
        Me.TabPage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabPage1.Controls.Add(Me.GpBox_MdTcpFc01)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1152, 581)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "01 Read Coil Status       "
        Me.GpBox_MdTcpFc01.BackColor = System.Drawing.SystemColors.Control
        Me.GpBox_MdTcpFc01.Controls.Add(Me.Lbl_MdTcpFc01SamplingSec)
        Me.GpBox_MdTcpFc01.Controls.Add(Me.NmrUD_MdTcpFc01SamplingSec)
        Me.GpBox_MdTcpFc01.Controls.Add(Me.RdBtn_MdTcpFc01Down)
        Me.GpBox_MdTcpFc01.Controls.Add(Me.RdBtn_MdTcpFc01Up)
        Me.GpBox_MdTcpFc01.Controls.Add(Me.CkBox_MdTcpFc01AutoSaveCsv)
        Me.GpBox_MdTcpFc01.Controls.Add(Me.Txt_MdTcpFc01SaveFileName)
        Me.GpBox_MdTcpFc01.Controls.Add(Me.Btn_MdTcpFc01SaveCsv)
        Me.GpBox_MdTcpFc01.Controls.Add(Me.NmrUD_MdTcpFc01RecordTimes)
        Me.GpBox_MdTcpFc01.Controls.Add(Me.NmrUD_MdTcpFc01Address)
        Me.GpBox_MdTcpFc01.Controls.Add(Me.NmrUD_MdTcpFc01Qty)
        Me.GpBox_MdTcpFc01.Controls.Add(Me.CkBox_MdTcpFc01Log)
        Me.GpBox_MdTcpFc01.Controls.Add(Me.Lbl_MdTcpFc01Qty)
        Me.GpBox_MdTcpFc01.Controls.Add(Me.Lbl_MdTcpFc01Address)
        Me.GpBox_MdTcpFc01.Controls.Add(Me.Lbl_MdTcpFc01RecordTimesCurrently)
        Me.GpBox_MdTcpFc01.Controls.Add(Me.Lbl_MdTcpFc01RecordTimes)
        Me.GpBox_MdTcpFc01.Controls.Add(Me.CkBox_MdTcpFc01Active)
        Me.GpBox_MdTcpFc01.Controls.Add(Me.Btn_MdTcpFc01ClearDgv)
        Me.GpBox_MdTcpFc01.Controls.Add(Me.Txt_MdTcpFc01ResultCrLf)
        Me.GpBox_MdTcpFc01.Controls.Add(Me.Txt_MdTcpFc01Result)
        Me.GpBox_MdTcpFc01.Controls.Add(Me.Dgv_MdTcpFc01)
        Me.GpBox_MdTcpFc01.Controls.Add(Me.Txt_MdTcpFc01ReceiveMsg)
        Me.GpBox_MdTcpFc01.Controls.Add(Me.Txt_MdTcpFc01SendMSg)
        Me.GpBox_MdTcpFc01.Controls.Add(Me.Btn_MdTcpFc01Read)
        Me.GpBox_MdTcpFc01.Controls.Add(Me.Lbl_MdTcpFc01ReceiveMsg)
        Me.GpBox_MdTcpFc01.Controls.Add(Me.Lbl_MdTcpFc01SendMsg)
        Me.GpBox_MdTcpFc01.Location = New System.Drawing.Point(15, 15)
        Me.GpBox_MdTcpFc01.Name = "GpBox_MdTcpFc01"
        Me.GpBox_MdTcpFc01.Size = New System.Drawing.Size(1120, 550)
        Me.GpBox_MdTcpFc01.TabIndex = 71
        Me.GpBox_MdTcpFc01.TabStop = False
        Me.GpBox_MdTcpFc01.Text = "01 Read Coil Status"
        Me.Lbl_MdTcpFc01SamplingSec.AutoSize = True
        Me.Lbl_MdTcpFc01SamplingSec.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdTcpFc01SamplingSec.Location = New System.Drawing.Point(15, 310)
        Me.Lbl_MdTcpFc01SamplingSec.Name = "Lbl_MdTcpFc01SamplingSec"
        Me.Lbl_MdTcpFc01SamplingSec.Size = New System.Drawing.Size(76, 16)
        Me.Lbl_MdTcpFc01SamplingSec.TabIndex = 138
        Me.Lbl_MdTcpFc01SamplingSec.Text = "間隔 秒數"
        Me.Lbl_MdTcpFc01SamplingSec.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NmrUD_MdTcpFc01SamplingSec.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdTcpFc01SamplingSec.Location = New System.Drawing.Point(15, 330)
        Me.NmrUD_MdTcpFc01SamplingSec.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NmrUD_MdTcpFc01SamplingSec.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_MdTcpFc01SamplingSec.Name = "NmrUD_MdTcpFc01SamplingSec"
        Me.NmrUD_MdTcpFc01SamplingSec.Size = New System.Drawing.Size(75, 26)
        Me.NmrUD_MdTcpFc01SamplingSec.TabIndex = 137
        Me.NmrUD_MdTcpFc01SamplingSec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdTcpFc01SamplingSec.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.RdBtn_MdTcpFc01Down.AutoSize = True
        Me.RdBtn_MdTcpFc01Down.BackColor = System.Drawing.SystemColors.Control
        Me.RdBtn_MdTcpFc01Down.Checked = True
        Me.RdBtn_MdTcpFc01Down.Location = New System.Drawing.Point(15, 400)
        Me.RdBtn_MdTcpFc01Down.Name = "RdBtn_MdTcpFc01Down"
        Me.RdBtn_MdTcpFc01Down.Size = New System.Drawing.Size(94, 20)
        Me.RdBtn_MdTcpFc01Down.TabIndex = 136
        Me.RdBtn_MdTcpFc01Down.TabStop = True
        Me.RdBtn_MdTcpFc01Down.Text = "最新 置底"
        Me.RdBtn_MdTcpFc01Down.UseVisualStyleBackColor = False
        Me.RdBtn_MdTcpFc01Up.AutoSize = True
        Me.RdBtn_MdTcpFc01Up.BackColor = System.Drawing.SystemColors.Control
        Me.RdBtn_MdTcpFc01Up.Location = New System.Drawing.Point(15, 100)
        Me.RdBtn_MdTcpFc01Up.Name = "RdBtn_MdTcpFc01Up"
        Me.RdBtn_MdTcpFc01Up.Size = New System.Drawing.Size(94, 20)
        Me.RdBtn_MdTcpFc01Up.TabIndex = 135
        Me.RdBtn_MdTcpFc01Up.Text = "最新 置頂"
        Me.RdBtn_MdTcpFc01Up.UseVisualStyleBackColor = False
        Me.CkBox_MdTcpFc01AutoSaveCsv.AutoSize = True
        Me.CkBox_MdTcpFc01AutoSaveCsv.BackColor = System.Drawing.Color.Silver
        Me.CkBox_MdTcpFc01AutoSaveCsv.Location = New System.Drawing.Point(390, 440)
        Me.CkBox_MdTcpFc01AutoSaveCsv.Name = "CkBox_MdTcpFc01AutoSaveCsv"
        Me.CkBox_MdTcpFc01AutoSaveCsv.Size = New System.Drawing.Size(91, 20)
        Me.CkBox_MdTcpFc01AutoSaveCsv.TabIndex = 134
        Me.CkBox_MdTcpFc01AutoSaveCsv.Text = "自動存檔"
        Me.CkBox_MdTcpFc01AutoSaveCsv.UseVisualStyleBackColor = False
        Me.Txt_MdTcpFc01SaveFileName.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdTcpFc01SaveFileName.Location = New System.Drawing.Point(490, 440)
        Me.Txt_MdTcpFc01SaveFileName.Name = "Txt_MdTcpFc01SaveFileName"
        Me.Txt_MdTcpFc01SaveFileName.ReadOnly = True
        Me.Txt_MdTcpFc01SaveFileName.Size = New System.Drawing.Size(388, 27)
        Me.Txt_MdTcpFc01SaveFileName.TabIndex = 126
        Me.Txt_MdTcpFc01SaveFileName.Text = "TCP_FC01_YYYYMMDD_hhmmss.CSV"
        Me.Btn_MdTcpFc01SaveCsv.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Btn_MdTcpFc01SaveCsv.Location = New System.Drawing.Point(890, 440)
        Me.Btn_MdTcpFc01SaveCsv.Name = "Btn_MdTcpFc01SaveCsv"
        Me.Btn_MdTcpFc01SaveCsv.Size = New System.Drawing.Size(100, 30)
        Me.Btn_MdTcpFc01SaveCsv.TabIndex = 125
        Me.Btn_MdTcpFc01SaveCsv.Text = "Save to CSV"
        Me.Btn_MdTcpFc01SaveCsv.UseVisualStyleBackColor = True
        Me.NmrUD_MdTcpFc01RecordTimes.AutoSize = True
        Me.NmrUD_MdTcpFc01RecordTimes.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdTcpFc01RecordTimes.Location = New System.Drawing.Point(15, 260)
        Me.NmrUD_MdTcpFc01RecordTimes.Maximum = New Decimal(New Integer() {900, 0, 0, 0})
    End Sub

End Class
