Partial Class Form_21_PanasonicPlc
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.NmrUD_MdRtuFc06Address.Name = "NmrUD_MdRtuFc06Address"
        Me.NmrUD_MdRtuFc06Address.Size = New System.Drawing.Size(80, 27)
        Me.NmrUD_MdRtuFc06Address.TabIndex = 99
        Me.NmrUD_MdRtuFc06Address.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NmrUD_MdRtuFc06Station
        '
        Me.NmrUD_MdRtuFc06Station.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.NmrUD_MdRtuFc06Station.Location = New System.Drawing.Point(150, 50)
        Me.NmrUD_MdRtuFc06Station.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NmrUD_MdRtuFc06Station.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_MdRtuFc06Station.Name = "NmrUD_MdRtuFc06Station"
        Me.NmrUD_MdRtuFc06Station.Size = New System.Drawing.Size(80, 27)
        Me.NmrUD_MdRtuFc06Station.TabIndex = 98
        Me.NmrUD_MdRtuFc06Station.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdRtuFc06Station.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'txtResult_RtuFc06
        '
        Me.txtResult_RtuFc06.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtResult_RtuFc06.Location = New System.Drawing.Point(988, 14)
        Me.txtResult_RtuFc06.Multiline = True
        Me.txtResult_RtuFc06.Name = "txtResult_RtuFc06"
        Me.txtResult_RtuFc06.ReadOnly = True
        Me.txtResult_RtuFc06.Size = New System.Drawing.Size(110, 181)
        Me.txtResult_RtuFc06.TabIndex = 95
        Me.txtResult_RtuFc06.Visible = False
        '
        'Txt_MdRtuFc06ReceiveMsg
        '
        Me.Txt_MdRtuFc06ReceiveMsg.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdRtuFc06ReceiveMsg.Location = New System.Drawing.Point(120, 507)
        Me.Txt_MdRtuFc06ReceiveMsg.Name = "Txt_MdRtuFc06ReceiveMsg"
        Me.Txt_MdRtuFc06ReceiveMsg.ReadOnly = True
        Me.Txt_MdRtuFc06ReceiveMsg.Size = New System.Drawing.Size(900, 29)
        Me.Txt_MdRtuFc06ReceiveMsg.TabIndex = 94
        '
        'txt_MdRtuFc06SendMsg
        '
        Me.txt_MdRtuFc06SendMsg.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_MdRtuFc06SendMsg.Location = New System.Drawing.Point(120, 480)
        Me.txt_MdRtuFc06SendMsg.Name = "txt_MdRtuFc06SendMsg"
        Me.txt_MdRtuFc06SendMsg.ReadOnly = True
        Me.txt_MdRtuFc06SendMsg.Size = New System.Drawing.Size(900, 29)
        Me.txt_MdRtuFc06SendMsg.TabIndex = 93
        '
        'CkBox_MdRtuFc06Log
        '
        Me.CkBox_MdRtuFc06Log.AutoSize = True
        Me.CkBox_MdRtuFc06Log.BackColor = System.Drawing.Color.Silver
        Me.CkBox_MdRtuFc06Log.Location = New System.Drawing.Point(15, 175)
        Me.CkBox_MdRtuFc06Log.Name = "CkBox_MdRtuFc06Log"
        Me.CkBox_MdRtuFc06Log.Size = New System.Drawing.Size(95, 20)
        Me.CkBox_MdRtuFc06Log.TabIndex = 92
        Me.CkBox_MdRtuFc06Log.Text = "連續 紀錄"
        Me.CkBox_MdRtuFc06Log.UseVisualStyleBackColor = False
        Me.CkBox_MdRtuFc06Log.Visible = False
        '
        'Btn_MdRtuFc06Write
        '
        Me.Btn_MdRtuFc06Write.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Btn_MdRtuFc06Write.Location = New System.Drawing.Point(696, 54)
        Me.Btn_MdRtuFc06Write.Name = "Btn_MdRtuFc06Write"
        Me.Btn_MdRtuFc06Write.Size = New System.Drawing.Size(80, 54)
        Me.Btn_MdRtuFc06Write.TabIndex = 91
        Me.Btn_MdRtuFc06Write.Text = "寫入"
        Me.Btn_MdRtuFc06Write.UseVisualStyleBackColor = True
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label155.Location = New System.Drawing.Point(1038, 478)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(72, 16)
        Me.Label155.TabIndex = 90
        Me.Label155.Text = "目前次數"
        Me.Label155.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label155.Visible = False
        '
        'Lbl_MdRtuFc06RecordTimes
        '
        Me.Lbl_MdRtuFc06RecordTimes.AutoSize = True
        Me.Lbl_MdRtuFc06RecordTimes.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdRtuFc06RecordTimes.Location = New System.Drawing.Point(15, 250)
        Me.Lbl_MdRtuFc06RecordTimes.Name = "Lbl_MdRtuFc06RecordTimes"
        Me.Lbl_MdRtuFc06RecordTimes.Size = New System.Drawing.Size(76, 16)
        Me.Lbl_MdRtuFc06RecordTimes.TabIndex = 88
        Me.Lbl_MdRtuFc06RecordTimes.Text = "連續 次數"
        Me.Lbl_MdRtuFc06RecordTimes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_MdRtuFc06RecordTimes.Visible = False
        '
        'Lbl_MdRtuFc06Value
        '
        Me.Lbl_MdRtuFc06Value.AutoSize = True
        Me.Lbl_MdRtuFc06Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdRtuFc06Value.Location = New System.Drawing.Point(450, 30)
        Me.Lbl_MdRtuFc06Value.Name = "Lbl_MdRtuFc06Value"
        Me.Lbl_MdRtuFc06Value.Size = New System.Drawing.Size(76, 16)
        Me.Lbl_MdRtuFc06Value.TabIndex = 83
        Me.Lbl_MdRtuFc06Value.Text = "寫入 數值"
        Me.Lbl_MdRtuFc06Value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdRtuFc06Address
        '
        Me.Lbl_MdRtuFc06Address.AutoSize = True
        Me.Lbl_MdRtuFc06Address.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdRtuFc06Address.Location = New System.Drawing.Point(350, 30)
        Me.Lbl_MdRtuFc06Address.Name = "Lbl_MdRtuFc06Address"
        Me.Lbl_MdRtuFc06Address.Size = New System.Drawing.Size(40, 16)
        Me.Lbl_MdRtuFc06Address.TabIndex = 82
        Me.Lbl_MdRtuFc06Address.Text = "位址"
        Me.Lbl_MdRtuFc06Address.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdRtuFc06Function
        '
        Me.Lbl_MdRtuFc06Function.AutoSize = True
        Me.Lbl_MdRtuFc06Function.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdRtuFc06Function.Location = New System.Drawing.Point(250, 30)
        Me.Lbl_MdRtuFc06Function.Name = "Lbl_MdRtuFc06Function"
        Me.Lbl_MdRtuFc06Function.Size = New System.Drawing.Size(40, 16)
        Me.Lbl_MdRtuFc06Function.TabIndex = 81
        Me.Lbl_MdRtuFc06Function.Text = "功能"
        Me.Lbl_MdRtuFc06Function.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdRtuFc06Station
        '
        Me.Lbl_MdRtuFc06Station.AutoSize = True
        Me.Lbl_MdRtuFc06Station.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdRtuFc06Station.Location = New System.Drawing.Point(150, 30)
        Me.Lbl_MdRtuFc06Station.Name = "Lbl_MdRtuFc06Station"
        Me.Lbl_MdRtuFc06Station.Size = New System.Drawing.Size(40, 16)
        Me.Lbl_MdRtuFc06Station.TabIndex = 80
        Me.Lbl_MdRtuFc06Station.Text = "站號"
        Me.Lbl_MdRtuFc06Station.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Txt_RtuFc06Function
        '
        Me.Txt_RtuFc06Function.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Txt_RtuFc06Function.Location = New System.Drawing.Point(250, 50)
        Me.Txt_RtuFc06Function.Name = "Txt_RtuFc06Function"
        Me.Txt_RtuFc06Function.ReadOnly = True
        Me.Txt_RtuFc06Function.Size = New System.Drawing.Size(80, 27)
        Me.Txt_RtuFc06Function.TabIndex = 75
        Me.Txt_RtuFc06Function.Text = "06"
        Me.Txt_RtuFc06Function.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Btn_MdRtuFc06ClearDgv
        '
        Me.Btn_MdRtuFc06ClearDgv.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Btn_MdRtuFc06ClearDgv.Location = New System.Drawing.Point(988, 436)
        Me.Btn_MdRtuFc06ClearDgv.Name = "Btn_MdRtuFc06ClearDgv"
        Me.Btn_MdRtuFc06ClearDgv.Size = New System.Drawing.Size(122, 26)
        Me.Btn_MdRtuFc06ClearDgv.TabIndex = 71
        Me.Btn_MdRtuFc06ClearDgv.Text = "清除表格紀錄"
        Me.Btn_MdRtuFc06ClearDgv.UseVisualStyleBackColor = True
        Me.Btn_MdRtuFc06ClearDgv.Visible = False
        '
        'Btn_RtuFc06
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Btn_RtuFc06.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.Btn_RtuFc06.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Btn_RtuFc06.DefaultCellStyle = DataGridViewCellStyle2
        Me.Btn_RtuFc06.Location = New System.Drawing.Point(129, 308)
        Me.Btn_RtuFc06.Name = "Btn_RtuFc06"
        Me.Btn_RtuFc06.RowTemplate.Height = 24
        Me.Btn_RtuFc06.Size = New System.Drawing.Size(990, 112)
        Me.Btn_RtuFc06.TabIndex = 70
        Me.Btn_RtuFc06.Visible = False
        '
        'TabPage_FPReadWR
        '
        Me.TabPage_FPReadWR.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_FPReadWR.Controls.Add(Me.GroupBox1)
        Me.TabPage_FPReadWR.Location = New System.Drawing.Point(4, 26)
        Me.TabPage_FPReadWR.Name = "TabPage_FPReadWR"
        Me.TabPage_FPReadWR.Size = New System.Drawing.Size(1152, 580)
        Me.TabPage_FPReadWR.TabIndex = 8
        Me.TabPage_FPReadWR.Text = "Read   WR   "
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox1.Controls.Add(Me.Txt_MdRtuFc15ReadFile)
        Me.GroupBox1.Controls.Add(Me.Txt_MdRtuFc15SaveFileName)
        Me.GroupBox1.Controls.Add(Me.Btn_MdRtuFc15SaveCsv)
        Me.GroupBox1.Controls.Add(Me.Btn_MdRtuFc15ReadFile)
        Me.GroupBox1.Controls.Add(Me.NmrUD_MdRtuFc15Qty)
        Me.GroupBox1.Controls.Add(Me.NmrUD_MdRtuFc15Address)
        Me.GroupBox1.Controls.Add(Me.NmrUD_MdRtuFc15Station)
        Me.GroupBox1.Controls.Add(Me.Txt_MdRtuFc15ReceiveMsg)
        Me.GroupBox1.Controls.Add(Me.Txt_MdRtuFc15SendMsg)
        Me.GroupBox1.Controls.Add(Me.CheckBox1)
        Me.GroupBox1.Controls.Add(Me.Btn_MdRtuFc15Write)
        Me.GroupBox1.Controls.Add(Me.Lbl_MdRtuFc15RecordTimesCurrently)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Lbl_MdRtuFc15Qty)
        Me.GroupBox1.Controls.Add(Me.Lbl_MdRtuFc15Address)
        Me.GroupBox1.Controls.Add(Me.Lbl_MdRtuFc15Function)
        Me.GroupBox1.Controls.Add(Me.Lbl_MdRtuFc15Station)
        Me.GroupBox1.Controls.Add(Me.TextBox5)
        Me.GroupBox1.Controls.Add(Me.Btn_MdRtuFc15ClearDgv)
        Me.GroupBox1.Controls.Add(Me.CheckBox2)
        Me.GroupBox1.Controls.Add(Me.Dgv_MdRtuFc15)
        Me.GroupBox1.Controls.Add(Me.Txt_MdRtuFc15ResultMsg)
        Me.GroupBox1.Location = New System.Drawing.Point(15, 15)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1125, 550)
        Me.GroupBox1.TabIndex = 77
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "15 Force Multiple Coils.."
        '
        'Txt_MdRtuFc15ReadFile
        '
        Me.Txt_MdRtuFc15ReadFile.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdRtuFc15ReadFile.Location = New System.Drawing.Point(720, 61)
        Me.Txt_MdRtuFc15ReadFile.Name = "Txt_MdRtuFc15ReadFile"
        Me.Txt_MdRtuFc15ReadFile.Size = New System.Drawing.Size(380, 27)
        Me.Txt_MdRtuFc15ReadFile.TabIndex = 131
        '
        'Txt_MdRtuFc15SaveFileName
        '
        Me.Txt_MdRtuFc15SaveFileName.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdRtuFc15SaveFileName.Location = New System.Drawing.Point(486, 439)
        Me.Txt_MdRtuFc15SaveFileName.Name = "Txt_MdRtuFc15SaveFileName"
        Me.Txt_MdRtuFc15SaveFileName.ReadOnly = True
        Me.Txt_MdRtuFc15SaveFileName.Size = New System.Drawing.Size(380, 27)
        Me.Txt_MdRtuFc15SaveFileName.TabIndex = 129
        Me.Txt_MdRtuFc15SaveFileName.Text = "RTU_FC15_YYYYMMDD_hhmmss.CSV"
        '
        'Btn_MdRtuFc15SaveCsv
        '
        Me.Btn_MdRtuFc15SaveCsv.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Btn_MdRtuFc15SaveCsv.Location = New System.Drawing.Point(872, 436)
        Me.Btn_MdRtuFc15SaveCsv.Name = "Btn_MdRtuFc15SaveCsv"
        Me.Btn_MdRtuFc15SaveCsv.Size = New System.Drawing.Size(100, 30)
        Me.Btn_MdRtuFc15SaveCsv.TabIndex = 128
        Me.Btn_MdRtuFc15SaveCsv.Text = "Save to CSV"
        Me.Btn_MdRtuFc15SaveCsv.UseVisualStyleBackColor = True
        '
        'Btn_MdRtuFc15ReadFile
        '
        Me.Btn_MdRtuFc15ReadFile.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Btn_MdRtuFc15ReadFile.Location = New System.Drawing.Point(720, 28)
        Me.Btn_MdRtuFc15ReadFile.Name = "Btn_MdRtuFc15ReadFile"
        Me.Btn_MdRtuFc15ReadFile.Size = New System.Drawing.Size(97, 27)
        Me.Btn_MdRtuFc15ReadFile.TabIndex = 101
        Me.Btn_MdRtuFc15ReadFile.Text = "Read File"
        Me.Btn_MdRtuFc15ReadFile.UseVisualStyleBackColor = True
        '
        'NmrUD_MdRtuFc15Qty
        '
        Me.NmrUD_MdRtuFc15Qty.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.NmrUD_MdRtuFc15Qty.Location = New System.Drawing.Point(450, 50)
        Me.NmrUD_MdRtuFc15Qty.Maximum = New Decimal(New Integer() {96, 0, 0, 0})
        Me.NmrUD_MdRtuFc15Qty.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_MdRtuFc15Qty.Name = "NmrUD_MdRtuFc15Qty"
        Me.NmrUD_MdRtuFc15Qty.Size = New System.Drawing.Size(80, 27)
        Me.NmrUD_MdRtuFc15Qty.TabIndex = 100
        Me.NmrUD_MdRtuFc15Qty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdRtuFc15Qty.Value = New Decimal(New Integer() {16, 0, 0, 0})
        '
        'NmrUD_MdRtuFc15Address
        '
        Me.NmrUD_MdRtuFc15Address.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.NmrUD_MdRtuFc15Address.Location = New System.Drawing.Point(350, 50)
        Me.NmrUD_MdRtuFc15Address.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NmrUD_MdRtuFc15Address.Name = "NmrUD_MdRtuFc15Address"
        Me.NmrUD_MdRtuFc15Address.Size = New System.Drawing.Size(80, 27)
        Me.NmrUD_MdRtuFc15Address.TabIndex = 99
        Me.NmrUD_MdRtuFc15Address.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NmrUD_MdRtuFc15Station
        '
        Me.NmrUD_MdRtuFc15Station.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.NmrUD_MdRtuFc15Station.Location = New System.Drawing.Point(150, 50)
        Me.NmrUD_MdRtuFc15Station.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NmrUD_MdRtuFc15Station.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_MdRtuFc15Station.Name = "NmrUD_MdRtuFc15Station"
        Me.NmrUD_MdRtuFc15Station.Size = New System.Drawing.Size(80, 27)
        Me.NmrUD_MdRtuFc15Station.TabIndex = 98
        Me.NmrUD_MdRtuFc15Station.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdRtuFc15Station.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Txt_MdRtuFc15ReceiveMsg
        '
        Me.Txt_MdRtuFc15ReceiveMsg.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdRtuFc15ReceiveMsg.Location = New System.Drawing.Point(120, 507)
        Me.Txt_MdRtuFc15ReceiveMsg.Name = "Txt_MdRtuFc15ReceiveMsg"
        Me.Txt_MdRtuFc15ReceiveMsg.ReadOnly = True
        Me.Txt_MdRtuFc15ReceiveMsg.Size = New System.Drawing.Size(900, 29)
        Me.Txt_MdRtuFc15ReceiveMsg.TabIndex = 94
        '
        'Txt_MdRtuFc15SendMsg
        '
        Me.Txt_MdRtuFc15SendMsg.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdRtuFc15SendMsg.Location = New System.Drawing.Point(120, 480)
        Me.Txt_MdRtuFc15SendMsg.Name = "Txt_MdRtuFc15SendMsg"
        Me.Txt_MdRtuFc15SendMsg.ReadOnly = True
        Me.Txt_MdRtuFc15SendMsg.Size = New System.Drawing.Size(900, 29)
        Me.Txt_MdRtuFc15SendMsg.TabIndex = 93
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox1.Location = New System.Drawing.Point(17, 415)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(59, 20)
        Me.CheckBox1.TabIndex = 92
        Me.CheckBox1.Text = "連續"
        Me.CheckBox1.UseVisualStyleBackColor = False
        Me.CheckBox1.Visible = False
        '
        'Btn_MdRtuFc15Write
        '
        Me.Btn_MdRtuFc15Write.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_MdRtuFc15Write.Location = New System.Drawing.Point(550, 50)
        Me.Btn_MdRtuFc15Write.Name = "Btn_MdRtuFc15Write"
        Me.Btn_MdRtuFc15Write.Size = New System.Drawing.Size(80, 26)
        Me.Btn_MdRtuFc15Write.TabIndex = 91
        Me.Btn_MdRtuFc15Write.Text = "寫入"
        Me.Btn_MdRtuFc15Write.UseVisualStyleBackColor = True
        '
        'Lbl_MdRtuFc15RecordTimesCurrently
        '
        Me.Lbl_MdRtuFc15RecordTimesCurrently.AutoSize = True
        Me.Lbl_MdRtuFc15RecordTimesCurrently.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdRtuFc15RecordTimesCurrently.Location = New System.Drawing.Point(1038, 476)
        Me.Lbl_MdRtuFc15RecordTimesCurrently.Name = "Lbl_MdRtuFc15RecordTimesCurrently"
        Me.Lbl_MdRtuFc15RecordTimesCurrently.Size = New System.Drawing.Size(72, 16)
        Me.Lbl_MdRtuFc15RecordTimesCurrently.TabIndex = 90
        Me.Lbl_MdRtuFc15RecordTimesCurrently.Text = "目前次數"
        Me.Lbl_MdRtuFc15RecordTimesCurrently.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_MdRtuFc15RecordTimesCurrently.Visible = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(17, 472)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(90, 25)
        Me.Label2.TabIndex = 88
        Me.Label2.Text = "紀錄次數"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label2.Visible = False
        '
        'Lbl_MdRtuFc15Qty
        '
        Me.Lbl_MdRtuFc15Qty.AutoSize = True
        Me.Lbl_MdRtuFc15Qty.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdRtuFc15Qty.Location = New System.Drawing.Point(450, 30)
        Me.Lbl_MdRtuFc15Qty.Name = "Lbl_MdRtuFc15Qty"
        Me.Lbl_MdRtuFc15Qty.Size = New System.Drawing.Size(40, 16)
        Me.Lbl_MdRtuFc15Qty.TabIndex = 83
        Me.Lbl_MdRtuFc15Qty.Text = "數量"
        Me.Lbl_MdRtuFc15Qty.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdRtuFc15Address
        '
        Me.Lbl_MdRtuFc15Address.AutoSize = True
        Me.Lbl_MdRtuFc15Address.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdRtuFc15Address.Location = New System.Drawing.Point(350, 30)
        Me.Lbl_MdRtuFc15Address.Name = "Lbl_MdRtuFc15Address"
        Me.Lbl_MdRtuFc15Address.Size = New System.Drawing.Size(76, 16)
        Me.Lbl_MdRtuFc15Address.TabIndex = 82
        Me.Lbl_MdRtuFc15Address.Text = "起始 位址"
        Me.Lbl_MdRtuFc15Address.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdRtuFc15Function
        '
        Me.Lbl_MdRtuFc15Function.AutoSize = True
        Me.Lbl_MdRtuFc15Function.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdRtuFc15Function.Location = New System.Drawing.Point(250, 30)
        Me.Lbl_MdRtuFc15Function.Name = "Lbl_MdRtuFc15Function"
        Me.Lbl_MdRtuFc15Function.Size = New System.Drawing.Size(40, 16)
        Me.Lbl_MdRtuFc15Function.TabIndex = 81
        Me.Lbl_MdRtuFc15Function.Text = "功能"
        Me.Lbl_MdRtuFc15Function.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdRtuFc15Station
        '
        Me.Lbl_MdRtuFc15Station.AutoSize = True
        Me.Lbl_MdRtuFc15Station.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdRtuFc15Station.Location = New System.Drawing.Point(150, 30)
        Me.Lbl_MdRtuFc15Station.Name = "Lbl_MdRtuFc15Station"
        Me.Lbl_MdRtuFc15Station.Size = New System.Drawing.Size(40, 16)
        Me.Lbl_MdRtuFc15Station.TabIndex = 80
        Me.Lbl_MdRtuFc15Station.Text = "站號"
        Me.Lbl_MdRtuFc15Station.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox5
        '
        Me.TextBox5.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(250, 50)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(80, 27)
        Me.TextBox5.TabIndex = 75
        Me.TextBox5.Text = "15"
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Btn_MdRtuFc15ClearDgv
        '
        Me.Btn_MdRtuFc15ClearDgv.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Btn_MdRtuFc15ClearDgv.Location = New System.Drawing.Point(978, 435)
        Me.Btn_MdRtuFc15ClearDgv.Name = "Btn_MdRtuFc15ClearDgv"
        Me.Btn_MdRtuFc15ClearDgv.Size = New System.Drawing.Size(132, 30)
        Me.Btn_MdRtuFc15ClearDgv.TabIndex = 71
        Me.Btn_MdRtuFc15ClearDgv.Text = "清除表格紀錄"
        Me.Btn_MdRtuFc15ClearDgv.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox2.Location = New System.Drawing.Point(17, 441)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(131, 20)
        Me.CheckBox2.TabIndex = 8
        Me.CheckBox2.Text = "連續讀取=紀錄"
        Me.CheckBox2.UseVisualStyleBackColor = False
        Me.CheckBox2.Visible = False
        '
        'Dgv_MdRtuFc15
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Dgv_MdRtuFc15.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle3
        Me.Dgv_MdRtuFc15.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_MdRtuFc15.DefaultCellStyle = DataGridViewCellStyle4
        Me.Dgv_MdRtuFc15.Location = New System.Drawing.Point(120, 100)
        Me.Dgv_MdRtuFc15.Name = "Dgv_MdRtuFc15"
        Me.Dgv_MdRtuFc15.RowTemplate.Height = 24
        Me.Dgv_MdRtuFc15.Size = New System.Drawing.Size(990, 330)
        Me.Dgv_MdRtuFc15.TabIndex = 70
        '
        'Txt_MdRtuFc15ResultMsg
        '
        Me.Txt_MdRtuFc15ResultMsg.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdRtuFc15ResultMsg.Location = New System.Drawing.Point(1024, 24)
        Me.Txt_MdRtuFc15ResultMsg.Multiline = True
        Me.Txt_MdRtuFc15ResultMsg.Name = "Txt_MdRtuFc15ResultMsg"
        Me.Txt_MdRtuFc15ResultMsg.ReadOnly = True
        Me.Txt_MdRtuFc15ResultMsg.Size = New System.Drawing.Size(95, 157)
        Me.Txt_MdRtuFc15ResultMsg.TabIndex = 95
        Me.Txt_MdRtuFc15ResultMsg.Visible = False
        '
        'TabPage_FPReadWL
        '
        Me.TabPage_FPReadWL.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_FPReadWL.Controls.Add(Me.GpBox_MdRtuFc16)
        Me.TabPage_FPReadWL.Location = New System.Drawing.Point(4, 26)
        Me.TabPage_FPReadWL.Name = "TabPage_FPReadWL"
        Me.TabPage_FPReadWL.Size = New System.Drawing.Size(1152, 580)
        Me.TabPage_FPReadWL.TabIndex = 7
        Me.TabPage_FPReadWL.Text = "Read    WL      "
        '
        'GpBox_MdRtuFc16
        '
        Me.GpBox_MdRtuFc16.BackColor = System.Drawing.SystemColors.Control
        Me.GpBox_MdRtuFc16.Controls.Add(Me.Txt_MdRtuFc16ReadFile)
        Me.GpBox_MdRtuFc16.Controls.Add(Me.Txt_MdRtuFc16SaveFileName)
        Me.GpBox_MdRtuFc16.Controls.Add(Me.Btn_MdRtuFc16SaveCsv)
        Me.GpBox_MdRtuFc16.Controls.Add(Me.Btn_MdRtuFc16ReadFile)
        Me.GpBox_MdRtuFc16.Controls.Add(Me.NmrUD_MdRtuFc16Qty)
        Me.GpBox_MdRtuFc16.Controls.Add(Me.NmrUD_MdRtuFc16Address)
        Me.GpBox_MdRtuFc16.Controls.Add(Me.NmrUD_MdRtuFc16Station)
        Me.GpBox_MdRtuFc16.Controls.Add(Me.Txt_MdRtuFc16ResultMsg)
        Me.GpBox_MdRtuFc16.Controls.Add(Me.Txt_MdRtuFc16ReceiveMsg)
        Me.GpBox_MdRtuFc16.Controls.Add(Me.Txt_MdRtuFc16SendMsg)
        Me.GpBox_MdRtuFc16.Controls.Add(Me.CheckBox23)
        Me.GpBox_MdRtuFc16.Controls.Add(Me.Btn_MdRtuFc16Write)
        Me.GpBox_MdRtuFc16.Controls.Add(Me.Lbl_MdRtuFc16RecordTimesCurrently)
        Me.GpBox_MdRtuFc16.Controls.Add(Me.Label210)
        Me.GpBox_MdRtuFc16.Controls.Add(Me.Lbl_MdRtuFc16Qty)
        Me.GpBox_MdRtuFc16.Controls.Add(Me.Lbl_MdRtuFc16Address)
        Me.GpBox_MdRtuFc16.Controls.Add(Me.Lbl_MdRtuFc16Function)
        Me.GpBox_MdRtuFc16.Controls.Add(Me.Lbl_MdRtuFc16Station)
        Me.GpBox_MdRtuFc16.Controls.Add(Me.Txt_RtuFc16Function)
        Me.GpBox_MdRtuFc16.Controls.Add(Me.Btn_MdRtuFc16ClearDgv)
        Me.GpBox_MdRtuFc16.Controls.Add(Me.CheckBox24)
        Me.GpBox_MdRtuFc16.Controls.Add(Me.Dgv_MdRtuFc16)
        Me.GpBox_MdRtuFc16.Location = New System.Drawing.Point(15, 15)
        Me.GpBox_MdRtuFc16.Name = "GpBox_MdRtuFc16"
        Me.GpBox_MdRtuFc16.Size = New System.Drawing.Size(1125, 550)
        Me.GpBox_MdRtuFc16.TabIndex = 76
        Me.GpBox_MdRtuFc16.TabStop = False
        Me.GpBox_MdRtuFc16.Text = "16 Preset Multiple Registers.."
        '
        'Txt_MdRtuFc16ReadFile
        '
        Me.Txt_MdRtuFc16ReadFile.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdRtuFc16ReadFile.Location = New System.Drawing.Point(718, 61)
        Me.Txt_MdRtuFc16ReadFile.Name = "Txt_MdRtuFc16ReadFile"
        Me.Txt_MdRtuFc16ReadFile.Size = New System.Drawing.Size(380, 27)
        Me.Txt_MdRtuFc16ReadFile.TabIndex = 130
        '
        'Txt_MdRtuFc16SaveFileName
        '
        Me.Txt_MdRtuFc16SaveFileName.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdRtuFc16SaveFileName.Location = New System.Drawing.Point(450, 435)
        Me.Txt_MdRtuFc16SaveFileName.Name = "Txt_MdRtuFc16SaveFileName"
        Me.Txt_MdRtuFc16SaveFileName.ReadOnly = True
        Me.Txt_MdRtuFc16SaveFileName.Size = New System.Drawing.Size(380, 27)
        Me.Txt_MdRtuFc16SaveFileName.TabIndex = 129
        Me.Txt_MdRtuFc16SaveFileName.Text = "RTU_FC16_YYYYMMDD_hhmmss.CSV"
        '
        'Btn_MdRtuFc16SaveCsv
        '
        Me.Btn_MdRtuFc16SaveCsv.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Btn_MdRtuFc16SaveCsv.Location = New System.Drawing.Point(880, 435)
        Me.Btn_MdRtuFc16SaveCsv.Name = "Btn_MdRtuFc16SaveCsv"
        Me.Btn_MdRtuFc16SaveCsv.Size = New System.Drawing.Size(100, 30)
        Me.Btn_MdRtuFc16SaveCsv.TabIndex = 128
        Me.Btn_MdRtuFc16SaveCsv.Text = "Save to CSV"
        Me.Btn_MdRtuFc16SaveCsv.UseVisualStyleBackColor = True
        '
        'Btn_MdRtuFc16ReadFile
        '
        Me.Btn_MdRtuFc16ReadFile.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Btn_MdRtuFc16ReadFile.Location = New System.Drawing.Point(718, 28)
        Me.Btn_MdRtuFc16ReadFile.Name = "Btn_MdRtuFc16ReadFile"
        Me.Btn_MdRtuFc16ReadFile.Size = New System.Drawing.Size(97, 27)
        Me.Btn_MdRtuFc16ReadFile.TabIndex = 101
        Me.Btn_MdRtuFc16ReadFile.Text = "Read File"
        Me.Btn_MdRtuFc16ReadFile.UseVisualStyleBackColor = True
        '
        'NmrUD_MdRtuFc16Qty
        '
        Me.NmrUD_MdRtuFc16Qty.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.NmrUD_MdRtuFc16Qty.Location = New System.Drawing.Point(450, 50)
        Me.NmrUD_MdRtuFc16Qty.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NmrUD_MdRtuFc16Qty.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_MdRtuFc16Qty.Name = "NmrUD_MdRtuFc16Qty"
        Me.NmrUD_MdRtuFc16Qty.Size = New System.Drawing.Size(80, 27)
        Me.NmrUD_MdRtuFc16Qty.TabIndex = 100
        Me.NmrUD_MdRtuFc16Qty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdRtuFc16Qty.Value = New Decimal(New Integer() {16, 0, 0, 0})
        '
        'NmrUD_MdRtuFc16Address
        '
        Me.NmrUD_MdRtuFc16Address.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.NmrUD_MdRtuFc16Address.Location = New System.Drawing.Point(350, 50)
        Me.NmrUD_MdRtuFc16Address.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NmrUD_MdRtuFc16Address.Name = "NmrUD_MdRtuFc16Address"
        Me.NmrUD_MdRtuFc16Address.Size = New System.Drawing.Size(80, 27)
        Me.NmrUD_MdRtuFc16Address.TabIndex = 99
        Me.NmrUD_MdRtuFc16Address.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NmrUD_MdRtuFc16Station
        '
        Me.NmrUD_MdRtuFc16Station.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.NmrUD_MdRtuFc16Station.Location = New System.Drawing.Point(150, 50)
        Me.NmrUD_MdRtuFc16Station.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NmrUD_MdRtuFc16Station.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_MdRtuFc16Station.Name = "NmrUD_MdRtuFc16Station"
        Me.NmrUD_MdRtuFc16Station.Size = New System.Drawing.Size(80, 27)
        Me.NmrUD_MdRtuFc16Station.TabIndex = 98
        Me.NmrUD_MdRtuFc16Station.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdRtuFc16Station.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Txt_MdRtuFc16ResultMsg
        '
        Me.Txt_MdRtuFc16ResultMsg.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdRtuFc16ResultMsg.Location = New System.Drawing.Point(978, 24)
        Me.Txt_MdRtuFc16ResultMsg.Multiline = True
        Me.Txt_MdRtuFc16ResultMsg.Name = "Txt_MdRtuFc16ResultMsg"
        Me.Txt_MdRtuFc16ResultMsg.ReadOnly = True
        Me.Txt_MdRtuFc16ResultMsg.Size = New System.Drawing.Size(120, 205)
        Me.Txt_MdRtuFc16ResultMsg.TabIndex = 95
        Me.Txt_MdRtuFc16ResultMsg.Visible = False
        '
        'Txt_MdRtuFc16ReceiveMsg
        '
        Me.Txt_MdRtuFc16ReceiveMsg.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdRtuFc16ReceiveMsg.Location = New System.Drawing.Point(120, 507)
        Me.Txt_MdRtuFc16ReceiveMsg.Name = "Txt_MdRtuFc16ReceiveMsg"
        Me.Txt_MdRtuFc16ReceiveMsg.ReadOnly = True
        Me.Txt_MdRtuFc16ReceiveMsg.Size = New System.Drawing.Size(900, 29)
        Me.Txt_MdRtuFc16ReceiveMsg.TabIndex = 94
        '
        'Txt_MdRtuFc16SendMsg
        '
        Me.Txt_MdRtuFc16SendMsg.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdRtuFc16SendMsg.Location = New System.Drawing.Point(120, 480)
        Me.Txt_MdRtuFc16SendMsg.Name = "Txt_MdRtuFc16SendMsg"
        Me.Txt_MdRtuFc16SendMsg.ReadOnly = True
        Me.Txt_MdRtuFc16SendMsg.Size = New System.Drawing.Size(900, 29)
        Me.Txt_MdRtuFc16SendMsg.TabIndex = 93
        '
        'CheckBox23
        '
        Me.CheckBox23.AutoSize = True
        Me.CheckBox23.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox23.Location = New System.Drawing.Point(6, 413)
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.Size = New System.Drawing.Size(59, 20)
        Me.CheckBox23.TabIndex = 92
        Me.CheckBox23.Text = "連續"
        Me.CheckBox23.UseVisualStyleBackColor = False
        Me.CheckBox23.Visible = False
        '
        'Btn_MdRtuFc16Write
        '
        Me.Btn_MdRtuFc16Write.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_MdRtuFc16Write.Location = New System.Drawing.Point(550, 50)
        Me.Btn_MdRtuFc16Write.Name = "Btn_MdRtuFc16Write"
        Me.Btn_MdRtuFc16Write.Size = New System.Drawing.Size(80, 26)
        Me.Btn_MdRtuFc16Write.TabIndex = 91
        Me.Btn_MdRtuFc16Write.Text = "寫入"
        Me.Btn_MdRtuFc16Write.UseVisualStyleBackColor = True
        '
        'Lbl_MdRtuFc16RecordTimesCurrently
        '
        Me.Lbl_MdRtuFc16RecordTimesCurrently.AutoSize = True
        Me.Lbl_MdRtuFc16RecordTimesCurrently.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdRtuFc16RecordTimesCurrently.Location = New System.Drawing.Point(1038, 480)
        Me.Lbl_MdRtuFc16RecordTimesCurrently.Name = "Lbl_MdRtuFc16RecordTimesCurrently"
        Me.Lbl_MdRtuFc16RecordTimesCurrently.Size = New System.Drawing.Size(72, 16)
        Me.Lbl_MdRtuFc16RecordTimesCurrently.TabIndex = 90
        Me.Lbl_MdRtuFc16RecordTimesCurrently.Text = "目前次數"
        Me.Lbl_MdRtuFc16RecordTimesCurrently.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_MdRtuFc16RecordTimesCurrently.Visible = False
        '
        'Label210
        '
        Me.Label210.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label210.Location = New System.Drawing.Point(6, 470)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(90, 25)
        Me.Label210.TabIndex = 88
        Me.Label210.Text = "紀錄次數"
        Me.Label210.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label210.Visible = False
        '
        'Lbl_MdRtuFc16Qty
        '
        Me.Lbl_MdRtuFc16Qty.AutoSize = True
        Me.Lbl_MdRtuFc16Qty.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdRtuFc16Qty.Location = New System.Drawing.Point(450, 30)
        Me.Lbl_MdRtuFc16Qty.Name = "Lbl_MdRtuFc16Qty"
        Me.Lbl_MdRtuFc16Qty.Size = New System.Drawing.Size(40, 16)
        Me.Lbl_MdRtuFc16Qty.TabIndex = 83
        Me.Lbl_MdRtuFc16Qty.Text = "數量"
        Me.Lbl_MdRtuFc16Qty.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdRtuFc16Address
        '
        Me.Lbl_MdRtuFc16Address.AutoSize = True
        Me.Lbl_MdRtuFc16Address.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdRtuFc16Address.Location = New System.Drawing.Point(350, 30)
        Me.Lbl_MdRtuFc16Address.Name = "Lbl_MdRtuFc16Address"
        Me.Lbl_MdRtuFc16Address.Size = New System.Drawing.Size(76, 16)
        Me.Lbl_MdRtuFc16Address.TabIndex = 82
        Me.Lbl_MdRtuFc16Address.Text = "起始 位址"
        Me.Lbl_MdRtuFc16Address.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdRtuFc16Function
        '
        Me.Lbl_MdRtuFc16Function.AutoSize = True
        Me.Lbl_MdRtuFc16Function.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdRtuFc16Function.Location = New System.Drawing.Point(250, 30)
        Me.Lbl_MdRtuFc16Function.Name = "Lbl_MdRtuFc16Function"
        Me.Lbl_MdRtuFc16Function.Size = New System.Drawing.Size(40, 16)
        Me.Lbl_MdRtuFc16Function.TabIndex = 81
        Me.Lbl_MdRtuFc16Function.Text = "功能"
        Me.Lbl_MdRtuFc16Function.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdRtuFc16Station
        '
        Me.Lbl_MdRtuFc16Station.AutoSize = True
        Me.Lbl_MdRtuFc16Station.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdRtuFc16Station.Location = New System.Drawing.Point(150, 30)
        Me.Lbl_MdRtuFc16Station.Name = "Lbl_MdRtuFc16Station"
        Me.Lbl_MdRtuFc16Station.Size = New System.Drawing.Size(40, 16)
        Me.Lbl_MdRtuFc16Station.TabIndex = 80
        Me.Lbl_MdRtuFc16Station.Text = "站號"
        Me.Lbl_MdRtuFc16Station.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Txt_RtuFc16Function
        '
        Me.Txt_RtuFc16Function.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Txt_RtuFc16Function.Location = New System.Drawing.Point(250, 50)
        Me.Txt_RtuFc16Function.Name = "Txt_RtuFc16Function"
        Me.Txt_RtuFc16Function.ReadOnly = True
        Me.Txt_RtuFc16Function.Size = New System.Drawing.Size(80, 27)
        Me.Txt_RtuFc16Function.TabIndex = 75
        Me.Txt_RtuFc16Function.Text = "16"
        Me.Txt_RtuFc16Function.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Btn_MdRtuFc16ClearDgv
        '
        Me.Btn_MdRtuFc16ClearDgv.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Btn_MdRtuFc16ClearDgv.Location = New System.Drawing.Point(980, 435)
        Me.Btn_MdRtuFc16ClearDgv.Name = "Btn_MdRtuFc16ClearDgv"
        Me.Btn_MdRtuFc16ClearDgv.Size = New System.Drawing.Size(132, 30)
        Me.Btn_MdRtuFc16ClearDgv.TabIndex = 71
        Me.Btn_MdRtuFc16ClearDgv.Text = "清除表格紀錄"
        Me.Btn_MdRtuFc16ClearDgv.UseVisualStyleBackColor = True
        '
        'CheckBox24
        '
        Me.CheckBox24.AutoSize = True
        Me.CheckBox24.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox24.Location = New System.Drawing.Point(6, 439)
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.Size = New System.Drawing.Size(131, 20)
        Me.CheckBox24.TabIndex = 8
        Me.CheckBox24.Text = "連續讀取=紀錄"
        Me.CheckBox24.UseVisualStyleBackColor = False
        Me.CheckBox24.Visible = False
        '
        'Dgv_MdRtuFc16
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Dgv_MdRtuFc16.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.Dgv_MdRtuFc16.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle6.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_MdRtuFc16.DefaultCellStyle = DataGridViewCellStyle6
        Me.Dgv_MdRtuFc16.Location = New System.Drawing.Point(120, 100)
        Me.Dgv_MdRtuFc16.Name = "Dgv_MdRtuFc16"
        Me.Dgv_MdRtuFc16.RowTemplate.Height = 24
        Me.Dgv_MdRtuFc16.Size = New System.Drawing.Size(990, 330)
        Me.Dgv_MdRtuFc16.TabIndex = 70
        '
        'TabPage_FPReadDT
        '
        Me.TabPage_FPReadDT.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_FPReadDT.Controls.Add(Me.GpBox_MdRtuFc08)
        Me.TabPage_FPReadDT.Location = New System.Drawing.Point(4, 26)
        Me.TabPage_FPReadDT.Name = "TabPage_FPReadDT"
        Me.TabPage_FPReadDT.Size = New System.Drawing.Size(1152, 580)
        Me.TabPage_FPReadDT.TabIndex = 9
        Me.TabPage_FPReadDT.Text = "Read   LD      "
        '
        'GpBox_MdRtuFc08
        '
        Me.GpBox_MdRtuFc08.BackColor = System.Drawing.SystemColors.Control
        Me.GpBox_MdRtuFc08.Controls.Add(Me.NmrUD_MdRtuFc08Station)
        Me.GpBox_MdRtuFc08.Controls.Add(Me.Lbl_MdRtuFc08Function)
        Me.GpBox_MdRtuFc08.Controls.Add(Me.Lbl_MdRtuFc08Station)
        Me.GpBox_MdRtuFc08.Controls.Add(Me.Txt_MdRtuFc08Function)
        Me.GpBox_MdRtuFc08.Controls.Add(Me.NmrUD_MdRtuFc08Address)
        Me.GpBox_MdRtuFc08.Controls.Add(Me.Lbl_MdRtuFc08Address)
        Me.GpBox_MdRtuFc08.Controls.Add(Me.NmrUD_MdRtuFc08SetValue)
        Me.GpBox_MdRtuFc08.Controls.Add(Me.Btn_MdRtuFc08Write)
        Me.GpBox_MdRtuFc08.Controls.Add(Me.Lbl_MdRtuFc08SetValue)
        Me.GpBox_MdRtuFc08.Controls.Add(Me.Lbl_RtuFc08ErrorMsg)
        Me.GpBox_MdRtuFc08.Controls.Add(Me.Txt_MdRtuFc08ErrorMsg)
        Me.GpBox_MdRtuFc08.Controls.Add(Me.Lbl_MdRtuFc08ReceiveMsg)
        Me.GpBox_MdRtuFc08.Controls.Add(Me.Txt_MdRtuFc08ReceiveMsg)
        Me.GpBox_MdRtuFc08.Controls.Add(Me.Lbl_RtuFc08SendMsg)
        Me.GpBox_MdRtuFc08.Controls.Add(Me.Txt_MdRtuFc08SendMsg)
        Me.GpBox_MdRtuFc08.Location = New System.Drawing.Point(15, 15)
        Me.GpBox_MdRtuFc08.Name = "GpBox_MdRtuFc08"
        Me.GpBox_MdRtuFc08.Size = New System.Drawing.Size(1123, 550)
        Me.GpBox_MdRtuFc08.TabIndex = 1
        Me.GpBox_MdRtuFc08.TabStop = False
        Me.GpBox_MdRtuFc08.Text = "08 Diagnostics  "
        '
        'NmrUD_MdRtuFc08Station
        '
        Me.NmrUD_MdRtuFc08Station.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.NmrUD_MdRtuFc08Station.Location = New System.Drawing.Point(150, 50)
        Me.NmrUD_MdRtuFc08Station.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NmrUD_MdRtuFc08Station.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_MdRtuFc08Station.Name = "NmrUD_MdRtuFc08Station"
        Me.NmrUD_MdRtuFc08Station.Size = New System.Drawing.Size(80, 27)
        Me.NmrUD_MdRtuFc08Station.TabIndex = 124
        Me.NmrUD_MdRtuFc08Station.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdRtuFc08Station.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Lbl_MdRtuFc08Function
        '
        Me.Lbl_MdRtuFc08Function.AutoSize = True
        Me.Lbl_MdRtuFc08Function.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdRtuFc08Function.Location = New System.Drawing.Point(250, 30)
        Me.Lbl_MdRtuFc08Function.Name = "Lbl_MdRtuFc08Function"
        Me.Lbl_MdRtuFc08Function.Size = New System.Drawing.Size(40, 16)
        Me.Lbl_MdRtuFc08Function.TabIndex = 123
        Me.Lbl_MdRtuFc08Function.Text = "功能"
        Me.Lbl_MdRtuFc08Function.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdRtuFc08Station
        '
        Me.Lbl_MdRtuFc08Station.AutoSize = True
        Me.Lbl_MdRtuFc08Station.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdRtuFc08Station.Location = New System.Drawing.Point(150, 30)
        Me.Lbl_MdRtuFc08Station.Name = "Lbl_MdRtuFc08Station"
        Me.Lbl_MdRtuFc08Station.Size = New System.Drawing.Size(40, 16)
        Me.Lbl_MdRtuFc08Station.TabIndex = 122
        Me.Lbl_MdRtuFc08Station.Text = "站號"
        Me.Lbl_MdRtuFc08Station.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Txt_MdRtuFc08Function
        '
        Me.Txt_MdRtuFc08Function.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Txt_MdRtuFc08Function.Location = New System.Drawing.Point(250, 50)
        Me.Txt_MdRtuFc08Function.Name = "Txt_MdRtuFc08Function"
        Me.Txt_MdRtuFc08Function.ReadOnly = True
        Me.Txt_MdRtuFc08Function.Size = New System.Drawing.Size(80, 27)
        Me.Txt_MdRtuFc08Function.TabIndex = 121
        Me.Txt_MdRtuFc08Function.Text = "08"
        Me.Txt_MdRtuFc08Function.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NmrUD_MdRtuFc08Address
        '
        Me.NmrUD_MdRtuFc08Address.Enabled = False
        Me.NmrUD_MdRtuFc08Address.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.NmrUD_MdRtuFc08Address.Location = New System.Drawing.Point(350, 50)
        Me.NmrUD_MdRtuFc08Address.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NmrUD_MdRtuFc08Address.Name = "NmrUD_MdRtuFc08Address"
        Me.NmrUD_MdRtuFc08Address.Size = New System.Drawing.Size(80, 27)
        Me.NmrUD_MdRtuFc08Address.TabIndex = 120
        Me.NmrUD_MdRtuFc08Address.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_MdRtuFc08Address
        '
        Me.Lbl_MdRtuFc08Address.AutoSize = True
        Me.Lbl_MdRtuFc08Address.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdRtuFc08Address.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_MdRtuFc08Address.Location = New System.Drawing.Point(350, 30)
        Me.Lbl_MdRtuFc08Address.Name = "Lbl_MdRtuFc08Address"
        Me.Lbl_MdRtuFc08Address.Size = New System.Drawing.Size(40, 16)
        Me.Lbl_MdRtuFc08Address.TabIndex = 119
        Me.Lbl_MdRtuFc08Address.Text = "位址"
        Me.Lbl_MdRtuFc08Address.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NmrUD_MdRtuFc08SetValue
        '
        Me.NmrUD_MdRtuFc08SetValue.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.NmrUD_MdRtuFc08SetValue.Location = New System.Drawing.Point(450, 50)
        Me.NmrUD_MdRtuFc08SetValue.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NmrUD_MdRtuFc08SetValue.Minimum = New Decimal(New Integer() {32768, 0, 0, Integer.MinValue})
        Me.NmrUD_MdRtuFc08SetValue.Name = "NmrUD_MdRtuFc08SetValue"
        Me.NmrUD_MdRtuFc08SetValue.Size = New System.Drawing.Size(80, 27)
        Me.NmrUD_MdRtuFc08SetValue.TabIndex = 117
        Me.NmrUD_MdRtuFc08SetValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdRtuFc08SetValue.Value = New Decimal(New Integer() {1234, 0, 0, 0})
        '
        'Btn_MdRtuFc08Write
        '
        Me.Btn_MdRtuFc08Write.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_MdRtuFc08Write.Location = New System.Drawing.Point(550, 50)
        Me.Btn_MdRtuFc08Write.Name = "Btn_MdRtuFc08Write"
        Me.Btn_MdRtuFc08Write.Size = New System.Drawing.Size(80, 26)
        Me.Btn_MdRtuFc08Write.TabIndex = 98
        Me.Btn_MdRtuFc08Write.Text = "Test"
        Me.Btn_MdRtuFc08Write.UseVisualStyleBackColor = True
        '
        'Lbl_MdRtuFc08SetValue
        '
        Me.Lbl_MdRtuFc08SetValue.AutoSize = True
        Me.Lbl_MdRtuFc08SetValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdRtuFc08SetValue.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_MdRtuFc08SetValue.Location = New System.Drawing.Point(450, 30)
        Me.Lbl_MdRtuFc08SetValue.Name = "Lbl_MdRtuFc08SetValue"
        Me.Lbl_MdRtuFc08SetValue.Size = New System.Drawing.Size(40, 16)
        Me.Lbl_MdRtuFc08SetValue.TabIndex = 116
        Me.Lbl_MdRtuFc08SetValue.Text = "數值"
        Me.Lbl_MdRtuFc08SetValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_RtuFc08ErrorMsg
        '
        Me.Lbl_RtuFc08ErrorMsg.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_RtuFc08ErrorMsg.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_RtuFc08ErrorMsg.Location = New System.Drawing.Point(22, 173)
        Me.Lbl_RtuFc08ErrorMsg.Name = "Lbl_RtuFc08ErrorMsg"
        Me.Lbl_RtuFc08ErrorMsg.Size = New System.Drawing.Size(130, 30)
        Me.Lbl_RtuFc08ErrorMsg.TabIndex = 114
        Me.Lbl_RtuFc08ErrorMsg.Text = "Error"
        Me.Lbl_RtuFc08ErrorMsg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_RtuFc08ErrorMsg.Visible = False
        '
        'Txt_MdRtuFc08ErrorMsg
        '
        Me.Txt_MdRtuFc08ErrorMsg.Font = New System.Drawing.Font("Inconsolata", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdRtuFc08ErrorMsg.Location = New System.Drawing.Point(159, 169)
        Me.Txt_MdRtuFc08ErrorMsg.Name = "Txt_MdRtuFc08ErrorMsg"
        Me.Txt_MdRtuFc08ErrorMsg.ReadOnly = True
        Me.Txt_MdRtuFc08ErrorMsg.Size = New System.Drawing.Size(458, 30)
        Me.Txt_MdRtuFc08ErrorMsg.TabIndex = 113
        '
        'Lbl_MdRtuFc08ReceiveMsg
        '
        Me.Lbl_MdRtuFc08ReceiveMsg.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdRtuFc08ReceiveMsg.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_MdRtuFc08ReceiveMsg.Location = New System.Drawing.Point(23, 142)
        Me.Lbl_MdRtuFc08ReceiveMsg.Name = "Lbl_MdRtuFc08ReceiveMsg"
        Me.Lbl_MdRtuFc08ReceiveMsg.Size = New System.Drawing.Size(130, 30)
        Me.Lbl_MdRtuFc08ReceiveMsg.TabIndex = 112
        Me.Lbl_MdRtuFc08ReceiveMsg.Text = "Receiver Message"
        Me.Lbl_MdRtuFc08ReceiveMsg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Txt_MdRtuFc08ReceiveMsg
        '
        Me.Txt_MdRtuFc08ReceiveMsg.Font = New System.Drawing.Font("Inconsolata", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdRtuFc08ReceiveMsg.Location = New System.Drawing.Point(159, 140)
        Me.Txt_MdRtuFc08ReceiveMsg.Name = "Txt_MdRtuFc08ReceiveMsg"
        Me.Txt_MdRtuFc08ReceiveMsg.ReadOnly = True
        Me.Txt_MdRtuFc08ReceiveMsg.Size = New System.Drawing.Size(458, 30)
        Me.Txt_MdRtuFc08ReceiveMsg.TabIndex = 111
        '
        'Lbl_RtuFc08SendMsg
        '
        Me.Lbl_RtuFc08SendMsg.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_RtuFc08SendMsg.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_RtuFc08SendMsg.Location = New System.Drawing.Point(23, 111)
        Me.Lbl_RtuFc08SendMsg.Name = "Lbl_RtuFc08SendMsg"
        Me.Lbl_RtuFc08SendMsg.Size = New System.Drawing.Size(130, 30)
        Me.Lbl_RtuFc08SendMsg.TabIndex = 110
        Me.Lbl_RtuFc08SendMsg.Text = "Send Message"
        Me.Lbl_RtuFc08SendMsg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Txt_MdRtuFc08SendMsg
        '
        Me.Txt_MdRtuFc08SendMsg.Font = New System.Drawing.Font("Inconsolata", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdRtuFc08SendMsg.Location = New System.Drawing.Point(159, 111)
        Me.Txt_MdRtuFc08SendMsg.Name = "Txt_MdRtuFc08SendMsg"
        Me.Txt_MdRtuFc08SendMsg.ReadOnly = True
        Me.Txt_MdRtuFc08SendMsg.Size = New System.Drawing.Size(458, 30)
        Me.Txt_MdRtuFc08SendMsg.TabIndex = 109
        '
        'TabPage_FPReadDT90000
        '
        Me.TabPage_FPReadDT90000.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_FPReadDT90000.Location = New System.Drawing.Point(4, 26)
        Me.TabPage_FPReadDT90000.Name = "TabPage_FPReadDT90000"
        Me.TabPage_FPReadDT90000.Size = New System.Drawing.Size(1152, 580)
        Me.TabPage_FPReadDT90000.TabIndex = 13
        Me.TabPage_FPReadDT90000.Text = "Read   DT90000   "
        '
        'GroupBox_Setup
        '
        Me.GroupBox_Setup.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupBox_Setup.Controls.Add(Me.Label_MitsubishiFX)
        Me.GroupBox_Setup.Controls.Add(Me.Label_Baud)
        Me.GroupBox_Setup.Controls.Add(Me.CmbDataBit)
        Me.GroupBox_Setup.Controls.Add(Me.BtnOpenComport)
        Me.GroupBox_Setup.Controls.Add(Me.CmbStopBit)
        Me.GroupBox_Setup.Controls.Add(Me.BtnCloseComport)
        Me.GroupBox_Setup.Controls.Add(Me.Label_DataBit)
        Me.GroupBox_Setup.Controls.Add(Me.CmbBaud)
        Me.GroupBox_Setup.Controls.Add(Me.CmbCOM)
        Me.GroupBox_Setup.Controls.Add(Me.Label_StopBit)
        Me.GroupBox_Setup.Controls.Add(Me.CmbParity)
        Me.GroupBox_Setup.Controls.Add(Me.Label14)
        Me.GroupBox_Setup.Controls.Add(Me.Label1_select)
        Me.GroupBox_Setup.Location = New System.Drawing.Point(18, 19)
        Me.GroupBox_Setup.Name = "GroupBox_Setup"
        Me.GroupBox_Setup.Size = New System.Drawing.Size(905, 80)
        Me.GroupBox_Setup.TabIndex = 56
        Me.GroupBox_Setup.TabStop = False
        Me.GroupBox_Setup.Text = "設定"
        '
        'Label_MitsubishiFX
        '
        Me.Label_MitsubishiFX.AutoSize = True
        Me.Label_MitsubishiFX.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label_MitsubishiFX.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_MitsubishiFX.Location = New System.Drawing.Point(694, 30)
        Me.Label_MitsubishiFX.Name = "Label_MitsubishiFX"
        Me.Label_MitsubishiFX.Size = New System.Drawing.Size(203, 32)
        Me.Label_MitsubishiFX.TabIndex = 55
        Me.Label_MitsubishiFX.Text = "Panasonic  FP"
        '
        'Label_Baud
        '
        Me.Label_Baud.AutoSize = True
        Me.Label_Baud.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label_Baud.Location = New System.Drawing.Point(177, 20)
        Me.Label_Baud.Name = "Label_Baud"
        Me.Label_Baud.Size = New System.Drawing.Size(72, 16)
        Me.Label_Baud.TabIndex = 34
        Me.Label_Baud.Text = "選擇鮑率"
        '
        'CmbDataBit
        '
        Me.CmbDataBit.Enabled = False
        Me.CmbDataBit.FormattingEnabled = True
        Me.CmbDataBit.Location = New System.Drawing.Point(260, 39)
        Me.CmbDataBit.Name = "CmbDataBit"
    End Sub

End Class
