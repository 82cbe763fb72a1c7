Partial Class Form_08_MitsubishiFX
    Inherits System.Windows.Forms.Form

    'NOTE: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        Dim DataGridViewCellStyle71 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle72 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle73 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle74 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle75 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'Btn_RtuFc06
        '
        DataGridViewCellStyle71.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle71.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle71.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle71.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle71.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle71.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle71.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Btn_RtuFc06.DefaultCellStyle = DataGridViewCellStyle71
        Me.Btn_RtuFc06.Location = New System.Drawing.Point(100, 308)
        Me.Btn_RtuFc06.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_RtuFc06.Name = "Btn_RtuFc06"
        Me.Btn_RtuFc06.RowTemplate.Height = 24
        Me.Btn_RtuFc06.Size = New System.Drawing.Size(770, 112)
        Me.Btn_RtuFc06.TabIndex = 70
        Me.Btn_RtuFc06.Visible = False
        '
        'TabPage_FxWriteM
        '
        Me.TabPage_FxWriteM.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_FxWriteM.Controls.Add(Me.GroupBox1)
        Me.TabPage_FxWriteM.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_FxWriteM.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPage_FxWriteM.Name = "TabPage_FxWriteM"
        Me.TabPage_FxWriteM.Size = New System.Drawing.Size(707, 457)
        Me.TabPage_FxWriteM.TabIndex = 8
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
        Me.GroupBox1.Location = New System.Drawing.Point(12, 15)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox1.Size = New System.Drawing.Size(875, 550)
        Me.GroupBox1.TabIndex = 77
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "15 Force Multiple Coils.."
        Me.GroupBox1.Visible = False
        '
        'Txt_MdRtuFc15ReadFile
        '
        Me.Txt_MdRtuFc15ReadFile.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdRtuFc15ReadFile.Location = New System.Drawing.Point(560, 61)
        Me.Txt_MdRtuFc15ReadFile.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdRtuFc15ReadFile.Name = "Txt_MdRtuFc15ReadFile"
        Me.Txt_MdRtuFc15ReadFile.Size = New System.Drawing.Size(296, 27)
        Me.Txt_MdRtuFc15ReadFile.TabIndex = 131
        '
        'Txt_MdRtuFc15SaveFileName
        '
        Me.Txt_MdRtuFc15SaveFileName.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdRtuFc15SaveFileName.Location = New System.Drawing.Point(378, 439)
        Me.Txt_MdRtuFc15SaveFileName.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdRtuFc15SaveFileName.Name = "Txt_MdRtuFc15SaveFileName"
        Me.Txt_MdRtuFc15SaveFileName.ReadOnly = True
        Me.Txt_MdRtuFc15SaveFileName.Size = New System.Drawing.Size(296, 27)
        Me.Txt_MdRtuFc15SaveFileName.TabIndex = 129
        Me.Txt_MdRtuFc15SaveFileName.Text = "RTU_FC15_YYYYMMDD_hhmmss.CSV"
        '
        'Btn_MdRtuFc15SaveCsv
        '
        Me.Btn_MdRtuFc15SaveCsv.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Btn_MdRtuFc15SaveCsv.Location = New System.Drawing.Point(678, 436)
        Me.Btn_MdRtuFc15SaveCsv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_MdRtuFc15SaveCsv.Name = "Btn_MdRtuFc15SaveCsv"
        Me.Btn_MdRtuFc15SaveCsv.Size = New System.Drawing.Size(78, 30)
        Me.Btn_MdRtuFc15SaveCsv.TabIndex = 128
        Me.Btn_MdRtuFc15SaveCsv.Text = "Save to CSV"
        Me.Btn_MdRtuFc15SaveCsv.UseVisualStyleBackColor = True
        '
        'Btn_MdRtuFc15ReadFile
        '
        Me.Btn_MdRtuFc15ReadFile.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Btn_MdRtuFc15ReadFile.Location = New System.Drawing.Point(560, 28)
        Me.Btn_MdRtuFc15ReadFile.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_MdRtuFc15ReadFile.Name = "Btn_MdRtuFc15ReadFile"
        Me.Btn_MdRtuFc15ReadFile.Size = New System.Drawing.Size(75, 27)
        Me.Btn_MdRtuFc15ReadFile.TabIndex = 101
        Me.Btn_MdRtuFc15ReadFile.Text = "Read File"
        Me.Btn_MdRtuFc15ReadFile.UseVisualStyleBackColor = True
        '
        'NmrUD_MdRtuFc15Qty
        '
        Me.NmrUD_MdRtuFc15Qty.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.NmrUD_MdRtuFc15Qty.Location = New System.Drawing.Point(350, 50)
        Me.NmrUD_MdRtuFc15Qty.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdRtuFc15Qty.Maximum = New Decimal(New Integer() {96, 0, 0, 0})
        Me.NmrUD_MdRtuFc15Qty.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_MdRtuFc15Qty.Name = "NmrUD_MdRtuFc15Qty"
        Me.NmrUD_MdRtuFc15Qty.Size = New System.Drawing.Size(62, 27)
        Me.NmrUD_MdRtuFc15Qty.TabIndex = 100
        Me.NmrUD_MdRtuFc15Qty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdRtuFc15Qty.Value = New Decimal(New Integer() {16, 0, 0, 0})
        '
        'NmrUD_MdRtuFc15Address
        '
        Me.NmrUD_MdRtuFc15Address.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.NmrUD_MdRtuFc15Address.Location = New System.Drawing.Point(272, 50)
        Me.NmrUD_MdRtuFc15Address.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdRtuFc15Address.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NmrUD_MdRtuFc15Address.Name = "NmrUD_MdRtuFc15Address"
        Me.NmrUD_MdRtuFc15Address.Size = New System.Drawing.Size(62, 27)
        Me.NmrUD_MdRtuFc15Address.TabIndex = 99
        Me.NmrUD_MdRtuFc15Address.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NmrUD_MdRtuFc15Station
        '
        Me.NmrUD_MdRtuFc15Station.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.NmrUD_MdRtuFc15Station.Location = New System.Drawing.Point(117, 50)
        Me.NmrUD_MdRtuFc15Station.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdRtuFc15Station.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NmrUD_MdRtuFc15Station.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_MdRtuFc15Station.Name = "NmrUD_MdRtuFc15Station"
        Me.NmrUD_MdRtuFc15Station.Size = New System.Drawing.Size(62, 27)
        Me.NmrUD_MdRtuFc15Station.TabIndex = 98
        Me.NmrUD_MdRtuFc15Station.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdRtuFc15Station.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Txt_MdRtuFc15ReceiveMsg
        '
        Me.Txt_MdRtuFc15ReceiveMsg.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdRtuFc15ReceiveMsg.Location = New System.Drawing.Point(93, 507)
        Me.Txt_MdRtuFc15ReceiveMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdRtuFc15ReceiveMsg.Name = "Txt_MdRtuFc15ReceiveMsg"
        Me.Txt_MdRtuFc15ReceiveMsg.ReadOnly = True
        Me.Txt_MdRtuFc15ReceiveMsg.Size = New System.Drawing.Size(701, 29)
        Me.Txt_MdRtuFc15ReceiveMsg.TabIndex = 94
        '
        'Txt_MdRtuFc15SendMsg
        '
        Me.Txt_MdRtuFc15SendMsg.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdRtuFc15SendMsg.Location = New System.Drawing.Point(93, 480)
        Me.Txt_MdRtuFc15SendMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdRtuFc15SendMsg.Name = "Txt_MdRtuFc15SendMsg"
        Me.Txt_MdRtuFc15SendMsg.ReadOnly = True
        Me.Txt_MdRtuFc15SendMsg.Size = New System.Drawing.Size(701, 29)
        Me.Txt_MdRtuFc15SendMsg.TabIndex = 93
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox1.Location = New System.Drawing.Point(13, 415)
        Me.CheckBox1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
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
        Me.Btn_MdRtuFc15Write.Location = New System.Drawing.Point(428, 50)
        Me.Btn_MdRtuFc15Write.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_MdRtuFc15Write.Name = "Btn_MdRtuFc15Write"
        Me.Btn_MdRtuFc15Write.Size = New System.Drawing.Size(62, 26)
        Me.Btn_MdRtuFc15Write.TabIndex = 91
        Me.Btn_MdRtuFc15Write.Text = "寫入"
        Me.Btn_MdRtuFc15Write.UseVisualStyleBackColor = True
        '
        'Lbl_MdRtuFc15RecordTimesCurrently
        '
        Me.Lbl_MdRtuFc15RecordTimesCurrently.AutoSize = True
        Me.Lbl_MdRtuFc15RecordTimesCurrently.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdRtuFc15RecordTimesCurrently.Location = New System.Drawing.Point(807, 476)
        Me.Lbl_MdRtuFc15RecordTimesCurrently.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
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
        Me.Label2.Location = New System.Drawing.Point(13, 472)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 25)
        Me.Label2.TabIndex = 88
        Me.Label2.Text = "紀錄次數"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label2.Visible = False
        '
        'Lbl_MdRtuFc15Qty
        '
        Me.Lbl_MdRtuFc15Qty.AutoSize = True
        Me.Lbl_MdRtuFc15Qty.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdRtuFc15Qty.Location = New System.Drawing.Point(350, 30)
        Me.Lbl_MdRtuFc15Qty.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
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
        Me.Lbl_MdRtuFc15Address.Location = New System.Drawing.Point(272, 30)
        Me.Lbl_MdRtuFc15Address.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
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
        Me.Lbl_MdRtuFc15Function.Location = New System.Drawing.Point(194, 30)
        Me.Lbl_MdRtuFc15Function.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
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
        Me.Lbl_MdRtuFc15Station.Location = New System.Drawing.Point(117, 30)
        Me.Lbl_MdRtuFc15Station.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdRtuFc15Station.Name = "Lbl_MdRtuFc15Station"
        Me.Lbl_MdRtuFc15Station.Size = New System.Drawing.Size(40, 16)
        Me.Lbl_MdRtuFc15Station.TabIndex = 80
        Me.Lbl_MdRtuFc15Station.Text = "站號"
        Me.Lbl_MdRtuFc15Station.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox5
        '
        Me.TextBox5.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(194, 50)
        Me.TextBox5.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(63, 27)
        Me.TextBox5.TabIndex = 75
        Me.TextBox5.Text = "15"
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Btn_MdRtuFc15ClearDgv
        '
        Me.Btn_MdRtuFc15ClearDgv.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Btn_MdRtuFc15ClearDgv.Location = New System.Drawing.Point(761, 435)
        Me.Btn_MdRtuFc15ClearDgv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_MdRtuFc15ClearDgv.Name = "Btn_MdRtuFc15ClearDgv"
        Me.Btn_MdRtuFc15ClearDgv.Size = New System.Drawing.Size(103, 30)
        Me.Btn_MdRtuFc15ClearDgv.TabIndex = 71
        Me.Btn_MdRtuFc15ClearDgv.Text = "清除表格紀錄"
        Me.Btn_MdRtuFc15ClearDgv.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox2.Location = New System.Drawing.Point(13, 441)
        Me.CheckBox2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(131, 20)
        Me.CheckBox2.TabIndex = 8
        Me.CheckBox2.Text = "連續讀取=紀錄"
        Me.CheckBox2.UseVisualStyleBackColor = False
        Me.CheckBox2.Visible = False
        '
        'Dgv_MdRtuFc15
        '
        DataGridViewCellStyle72.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Dgv_MdRtuFc15.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle72
        Me.Dgv_MdRtuFc15.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle73.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle73.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle73.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle73.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle73.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle73.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle73.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_MdRtuFc15.DefaultCellStyle = DataGridViewCellStyle73
        Me.Dgv_MdRtuFc15.Location = New System.Drawing.Point(93, 100)
        Me.Dgv_MdRtuFc15.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Dgv_MdRtuFc15.Name = "Dgv_MdRtuFc15"
        Me.Dgv_MdRtuFc15.RowTemplate.Height = 24
        Me.Dgv_MdRtuFc15.Size = New System.Drawing.Size(770, 330)
        Me.Dgv_MdRtuFc15.TabIndex = 70
        '
        'Txt_MdRtuFc15ResultMsg
        '
        Me.Txt_MdRtuFc15ResultMsg.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdRtuFc15ResultMsg.Location = New System.Drawing.Point(796, 24)
        Me.Txt_MdRtuFc15ResultMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdRtuFc15ResultMsg.Multiline = True
        Me.Txt_MdRtuFc15ResultMsg.Name = "Txt_MdRtuFc15ResultMsg"
        Me.Txt_MdRtuFc15ResultMsg.ReadOnly = True
        Me.Txt_MdRtuFc15ResultMsg.Size = New System.Drawing.Size(75, 157)
        Me.Txt_MdRtuFc15ResultMsg.TabIndex = 95
        Me.Txt_MdRtuFc15ResultMsg.Visible = False
        '
        'TabPage_FxWriteD
        '
        Me.TabPage_FxWriteD.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_FxWriteD.Controls.Add(Me.GpBox_MdRtuFc16)
        Me.TabPage_FxWriteD.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_FxWriteD.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPage_FxWriteD.Name = "TabPage_FxWriteD"
        Me.TabPage_FxWriteD.Size = New System.Drawing.Size(707, 457)
        Me.TabPage_FxWriteD.TabIndex = 7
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
        Me.GpBox_MdRtuFc16.Location = New System.Drawing.Point(12, 15)
        Me.GpBox_MdRtuFc16.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GpBox_MdRtuFc16.Name = "GpBox_MdRtuFc16"
        Me.GpBox_MdRtuFc16.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GpBox_MdRtuFc16.Size = New System.Drawing.Size(875, 550)
        Me.GpBox_MdRtuFc16.TabIndex = 76
        Me.GpBox_MdRtuFc16.TabStop = False
        Me.GpBox_MdRtuFc16.Text = "16 Preset Multiple Registers.."
        Me.GpBox_MdRtuFc16.Visible = False
        '
        'Txt_MdRtuFc16ReadFile
        '
        Me.Txt_MdRtuFc16ReadFile.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdRtuFc16ReadFile.Location = New System.Drawing.Point(558, 61)
        Me.Txt_MdRtuFc16ReadFile.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdRtuFc16ReadFile.Name = "Txt_MdRtuFc16ReadFile"
        Me.Txt_MdRtuFc16ReadFile.Size = New System.Drawing.Size(296, 27)
        Me.Txt_MdRtuFc16ReadFile.TabIndex = 130
        '
        'Txt_MdRtuFc16SaveFileName
        '
        Me.Txt_MdRtuFc16SaveFileName.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdRtuFc16SaveFileName.Location = New System.Drawing.Point(350, 435)
        Me.Txt_MdRtuFc16SaveFileName.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdRtuFc16SaveFileName.Name = "Txt_MdRtuFc16SaveFileName"
        Me.Txt_MdRtuFc16SaveFileName.ReadOnly = True
        Me.Txt_MdRtuFc16SaveFileName.Size = New System.Drawing.Size(296, 27)
        Me.Txt_MdRtuFc16SaveFileName.TabIndex = 129
        Me.Txt_MdRtuFc16SaveFileName.Text = "RTU_FC16_YYYYMMDD_hhmmss.CSV"
        '
        'Btn_MdRtuFc16SaveCsv
        '
        Me.Btn_MdRtuFc16SaveCsv.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Btn_MdRtuFc16SaveCsv.Location = New System.Drawing.Point(684, 435)
        Me.Btn_MdRtuFc16SaveCsv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_MdRtuFc16SaveCsv.Name = "Btn_MdRtuFc16SaveCsv"
        Me.Btn_MdRtuFc16SaveCsv.Size = New System.Drawing.Size(78, 30)
        Me.Btn_MdRtuFc16SaveCsv.TabIndex = 128
        Me.Btn_MdRtuFc16SaveCsv.Text = "Save to CSV"
        Me.Btn_MdRtuFc16SaveCsv.UseVisualStyleBackColor = True
        '
        'Btn_MdRtuFc16ReadFile
        '
        Me.Btn_MdRtuFc16ReadFile.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Btn_MdRtuFc16ReadFile.Location = New System.Drawing.Point(558, 28)
        Me.Btn_MdRtuFc16ReadFile.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_MdRtuFc16ReadFile.Name = "Btn_MdRtuFc16ReadFile"
        Me.Btn_MdRtuFc16ReadFile.Size = New System.Drawing.Size(75, 27)
        Me.Btn_MdRtuFc16ReadFile.TabIndex = 101
        Me.Btn_MdRtuFc16ReadFile.Text = "Read File"
        Me.Btn_MdRtuFc16ReadFile.UseVisualStyleBackColor = True
        '
        'NmrUD_MdRtuFc16Qty
        '
        Me.NmrUD_MdRtuFc16Qty.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.NmrUD_MdRtuFc16Qty.Location = New System.Drawing.Point(350, 50)
        Me.NmrUD_MdRtuFc16Qty.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdRtuFc16Qty.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NmrUD_MdRtuFc16Qty.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_MdRtuFc16Qty.Name = "NmrUD_MdRtuFc16Qty"
        Me.NmrUD_MdRtuFc16Qty.Size = New System.Drawing.Size(62, 27)
        Me.NmrUD_MdRtuFc16Qty.TabIndex = 100
        Me.NmrUD_MdRtuFc16Qty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdRtuFc16Qty.Value = New Decimal(New Integer() {16, 0, 0, 0})
        '
        'NmrUD_MdRtuFc16Address
        '
        Me.NmrUD_MdRtuFc16Address.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.NmrUD_MdRtuFc16Address.Location = New System.Drawing.Point(272, 50)
        Me.NmrUD_MdRtuFc16Address.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdRtuFc16Address.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NmrUD_MdRtuFc16Address.Name = "NmrUD_MdRtuFc16Address"
        Me.NmrUD_MdRtuFc16Address.Size = New System.Drawing.Size(62, 27)
        Me.NmrUD_MdRtuFc16Address.TabIndex = 99
        Me.NmrUD_MdRtuFc16Address.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NmrUD_MdRtuFc16Station
        '
        Me.NmrUD_MdRtuFc16Station.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.NmrUD_MdRtuFc16Station.Location = New System.Drawing.Point(117, 50)
        Me.NmrUD_MdRtuFc16Station.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdRtuFc16Station.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NmrUD_MdRtuFc16Station.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_MdRtuFc16Station.Name = "NmrUD_MdRtuFc16Station"
        Me.NmrUD_MdRtuFc16Station.Size = New System.Drawing.Size(62, 27)
        Me.NmrUD_MdRtuFc16Station.TabIndex = 98
        Me.NmrUD_MdRtuFc16Station.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdRtuFc16Station.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Txt_MdRtuFc16ResultMsg
        '
        Me.Txt_MdRtuFc16ResultMsg.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdRtuFc16ResultMsg.Location = New System.Drawing.Point(761, 24)
        Me.Txt_MdRtuFc16ResultMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdRtuFc16ResultMsg.Multiline = True
        Me.Txt_MdRtuFc16ResultMsg.Name = "Txt_MdRtuFc16ResultMsg"
        Me.Txt_MdRtuFc16ResultMsg.ReadOnly = True
        Me.Txt_MdRtuFc16ResultMsg.Size = New System.Drawing.Size(94, 205)
        Me.Txt_MdRtuFc16ResultMsg.TabIndex = 95
        Me.Txt_MdRtuFc16ResultMsg.Visible = False
        '
        'Txt_MdRtuFc16ReceiveMsg
        '
        Me.Txt_MdRtuFc16ReceiveMsg.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdRtuFc16ReceiveMsg.Location = New System.Drawing.Point(93, 507)
        Me.Txt_MdRtuFc16ReceiveMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdRtuFc16ReceiveMsg.Name = "Txt_MdRtuFc16ReceiveMsg"
        Me.Txt_MdRtuFc16ReceiveMsg.ReadOnly = True
        Me.Txt_MdRtuFc16ReceiveMsg.Size = New System.Drawing.Size(701, 29)
        Me.Txt_MdRtuFc16ReceiveMsg.TabIndex = 94
        '
        'Txt_MdRtuFc16SendMsg
        '
        Me.Txt_MdRtuFc16SendMsg.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdRtuFc16SendMsg.Location = New System.Drawing.Point(93, 480)
        Me.Txt_MdRtuFc16SendMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdRtuFc16SendMsg.Name = "Txt_MdRtuFc16SendMsg"
        Me.Txt_MdRtuFc16SendMsg.ReadOnly = True
        Me.Txt_MdRtuFc16SendMsg.Size = New System.Drawing.Size(701, 29)
        Me.Txt_MdRtuFc16SendMsg.TabIndex = 93
        '
        'CheckBox23
        '
        Me.CheckBox23.AutoSize = True
        Me.CheckBox23.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox23.Location = New System.Drawing.Point(5, 413)
        Me.CheckBox23.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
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
        Me.Btn_MdRtuFc16Write.Location = New System.Drawing.Point(428, 50)
        Me.Btn_MdRtuFc16Write.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_MdRtuFc16Write.Name = "Btn_MdRtuFc16Write"
        Me.Btn_MdRtuFc16Write.Size = New System.Drawing.Size(62, 26)
        Me.Btn_MdRtuFc16Write.TabIndex = 91
        Me.Btn_MdRtuFc16Write.Text = "寫入"
        Me.Btn_MdRtuFc16Write.UseVisualStyleBackColor = True
        '
        'Lbl_MdRtuFc16RecordTimesCurrently
        '
        Me.Lbl_MdRtuFc16RecordTimesCurrently.AutoSize = True
        Me.Lbl_MdRtuFc16RecordTimesCurrently.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdRtuFc16RecordTimesCurrently.Location = New System.Drawing.Point(807, 480)
        Me.Lbl_MdRtuFc16RecordTimesCurrently.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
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
        Me.Label210.Location = New System.Drawing.Point(5, 470)
        Me.Label210.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(70, 25)
        Me.Label210.TabIndex = 88
        Me.Label210.Text = "紀錄次數"
        Me.Label210.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label210.Visible = False
        '
        'Lbl_MdRtuFc16Qty
        '
        Me.Lbl_MdRtuFc16Qty.AutoSize = True
        Me.Lbl_MdRtuFc16Qty.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdRtuFc16Qty.Location = New System.Drawing.Point(350, 30)
        Me.Lbl_MdRtuFc16Qty.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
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
        Me.Lbl_MdRtuFc16Address.Location = New System.Drawing.Point(272, 30)
        Me.Lbl_MdRtuFc16Address.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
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
        Me.Lbl_MdRtuFc16Function.Location = New System.Drawing.Point(194, 30)
        Me.Lbl_MdRtuFc16Function.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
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
        Me.Lbl_MdRtuFc16Station.Location = New System.Drawing.Point(117, 30)
        Me.Lbl_MdRtuFc16Station.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdRtuFc16Station.Name = "Lbl_MdRtuFc16Station"
        Me.Lbl_MdRtuFc16Station.Size = New System.Drawing.Size(40, 16)
        Me.Lbl_MdRtuFc16Station.TabIndex = 80
        Me.Lbl_MdRtuFc16Station.Text = "站號"
        Me.Lbl_MdRtuFc16Station.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Txt_RtuFc16Function
        '
        Me.Txt_RtuFc16Function.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Txt_RtuFc16Function.Location = New System.Drawing.Point(194, 50)
        Me.Txt_RtuFc16Function.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_RtuFc16Function.Name = "Txt_RtuFc16Function"
        Me.Txt_RtuFc16Function.ReadOnly = True
        Me.Txt_RtuFc16Function.Size = New System.Drawing.Size(63, 27)
        Me.Txt_RtuFc16Function.TabIndex = 75
        Me.Txt_RtuFc16Function.Text = "16"
        Me.Txt_RtuFc16Function.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Btn_MdRtuFc16ClearDgv
        '
        Me.Btn_MdRtuFc16ClearDgv.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Btn_MdRtuFc16ClearDgv.Location = New System.Drawing.Point(762, 435)
        Me.Btn_MdRtuFc16ClearDgv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_MdRtuFc16ClearDgv.Name = "Btn_MdRtuFc16ClearDgv"
        Me.Btn_MdRtuFc16ClearDgv.Size = New System.Drawing.Size(103, 30)
        Me.Btn_MdRtuFc16ClearDgv.TabIndex = 71
        Me.Btn_MdRtuFc16ClearDgv.Text = "清除表格紀錄"
        Me.Btn_MdRtuFc16ClearDgv.UseVisualStyleBackColor = True
        '
        'CheckBox24
        '
        Me.CheckBox24.AutoSize = True
        Me.CheckBox24.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox24.Location = New System.Drawing.Point(5, 439)
        Me.CheckBox24.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.Size = New System.Drawing.Size(131, 20)
        Me.CheckBox24.TabIndex = 8
        Me.CheckBox24.Text = "連續讀取=紀錄"
        Me.CheckBox24.UseVisualStyleBackColor = False
        Me.CheckBox24.Visible = False
        '
        'Dgv_MdRtuFc16
        '
        DataGridViewCellStyle74.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Dgv_MdRtuFc16.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle74
        Me.Dgv_MdRtuFc16.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle75.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle75.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle75.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle75.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle75.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle75.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle75.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_MdRtuFc16.DefaultCellStyle = DataGridViewCellStyle75
        Me.Dgv_MdRtuFc16.Location = New System.Drawing.Point(93, 100)
        Me.Dgv_MdRtuFc16.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Dgv_MdRtuFc16.Name = "Dgv_MdRtuFc16"
        Me.Dgv_MdRtuFc16.RowTemplate.Height = 24
        Me.Dgv_MdRtuFc16.Size = New System.Drawing.Size(770, 330)
        Me.Dgv_MdRtuFc16.TabIndex = 70
        '
        'TabPage_FxWriteT
        '
        Me.TabPage_FxWriteT.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_FxWriteT.Controls.Add(Me.GpBox_MdRtuFc08)
        Me.TabPage_FxWriteT.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_FxWriteT.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPage_FxWriteT.Name = "TabPage_FxWriteT"
        Me.TabPage_FxWriteT.Size = New System.Drawing.Size(707, 457)
        Me.TabPage_FxWriteT.TabIndex = 9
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
        Me.GpBox_MdRtuFc08.Location = New System.Drawing.Point(12, 15)
        Me.GpBox_MdRtuFc08.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GpBox_MdRtuFc08.Name = "GpBox_MdRtuFc08"
        Me.GpBox_MdRtuFc08.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GpBox_MdRtuFc08.Size = New System.Drawing.Size(873, 550)
        Me.GpBox_MdRtuFc08.TabIndex = 1
        Me.GpBox_MdRtuFc08.TabStop = False
        Me.GpBox_MdRtuFc08.Text = "08 Diagnostics  "
        Me.GpBox_MdRtuFc08.Visible = False
        '
        'NmrUD_MdRtuFc08Station
        '
        Me.NmrUD_MdRtuFc08Station.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.NmrUD_MdRtuFc08Station.Location = New System.Drawing.Point(117, 50)
        Me.NmrUD_MdRtuFc08Station.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdRtuFc08Station.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NmrUD_MdRtuFc08Station.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_MdRtuFc08Station.Name = "NmrUD_MdRtuFc08Station"
        Me.NmrUD_MdRtuFc08Station.Size = New System.Drawing.Size(62, 27)
        Me.NmrUD_MdRtuFc08Station.TabIndex = 124
        Me.NmrUD_MdRtuFc08Station.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdRtuFc08Station.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Lbl_MdRtuFc08Function
        '
        Me.Lbl_MdRtuFc08Function.AutoSize = True
        Me.Lbl_MdRtuFc08Function.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdRtuFc08Function.Location = New System.Drawing.Point(194, 30)
        Me.Lbl_MdRtuFc08Function.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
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
        Me.Lbl_MdRtuFc08Station.Location = New System.Drawing.Point(117, 30)
        Me.Lbl_MdRtuFc08Station.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdRtuFc08Station.Name = "Lbl_MdRtuFc08Station"
        Me.Lbl_MdRtuFc08Station.Size = New System.Drawing.Size(40, 16)
        Me.Lbl_MdRtuFc08Station.TabIndex = 122
        Me.Lbl_MdRtuFc08Station.Text = "站號"
        Me.Lbl_MdRtuFc08Station.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Txt_MdRtuFc08Function
        '
        Me.Txt_MdRtuFc08Function.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Txt_MdRtuFc08Function.Location = New System.Drawing.Point(194, 50)
        Me.Txt_MdRtuFc08Function.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdRtuFc08Function.Name = "Txt_MdRtuFc08Function"
        Me.Txt_MdRtuFc08Function.ReadOnly = True
        Me.Txt_MdRtuFc08Function.Size = New System.Drawing.Size(63, 27)
        Me.Txt_MdRtuFc08Function.TabIndex = 121
        Me.Txt_MdRtuFc08Function.Text = "08"
        Me.Txt_MdRtuFc08Function.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NmrUD_MdRtuFc08Address
        '
        Me.NmrUD_MdRtuFc08Address.Enabled = False
        Me.NmrUD_MdRtuFc08Address.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.NmrUD_MdRtuFc08Address.Location = New System.Drawing.Point(272, 50)
        Me.NmrUD_MdRtuFc08Address.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdRtuFc08Address.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NmrUD_MdRtuFc08Address.Name = "NmrUD_MdRtuFc08Address"
        Me.NmrUD_MdRtuFc08Address.Size = New System.Drawing.Size(62, 27)
        Me.NmrUD_MdRtuFc08Address.TabIndex = 120
        Me.NmrUD_MdRtuFc08Address.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_MdRtuFc08Address
        '
        Me.Lbl_MdRtuFc08Address.AutoSize = True
        Me.Lbl_MdRtuFc08Address.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdRtuFc08Address.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_MdRtuFc08Address.Location = New System.Drawing.Point(272, 30)
        Me.Lbl_MdRtuFc08Address.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdRtuFc08Address.Name = "Lbl_MdRtuFc08Address"
        Me.Lbl_MdRtuFc08Address.Size = New System.Drawing.Size(40, 16)
        Me.Lbl_MdRtuFc08Address.TabIndex = 119
        Me.Lbl_MdRtuFc08Address.Text = "位址"
        Me.Lbl_MdRtuFc08Address.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NmrUD_MdRtuFc08SetValue
        '
        Me.NmrUD_MdRtuFc08SetValue.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.NmrUD_MdRtuFc08SetValue.Location = New System.Drawing.Point(350, 50)
        Me.NmrUD_MdRtuFc08SetValue.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdRtuFc08SetValue.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NmrUD_MdRtuFc08SetValue.Minimum = New Decimal(New Integer() {32768, 0, 0, -2147483648})
        Me.NmrUD_MdRtuFc08SetValue.Name = "NmrUD_MdRtuFc08SetValue"
        Me.NmrUD_MdRtuFc08SetValue.Size = New System.Drawing.Size(62, 27)
        Me.NmrUD_MdRtuFc08SetValue.TabIndex = 117
        Me.NmrUD_MdRtuFc08SetValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdRtuFc08SetValue.Value = New Decimal(New Integer() {1234, 0, 0, 0})
        '
        'Btn_MdRtuFc08Write
        '
        Me.Btn_MdRtuFc08Write.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_MdRtuFc08Write.Location = New System.Drawing.Point(428, 50)
        Me.Btn_MdRtuFc08Write.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_MdRtuFc08Write.Name = "Btn_MdRtuFc08Write"
        Me.Btn_MdRtuFc08Write.Size = New System.Drawing.Size(62, 26)
        Me.Btn_MdRtuFc08Write.TabIndex = 98
        Me.Btn_MdRtuFc08Write.Text = "Test"
        Me.Btn_MdRtuFc08Write.UseVisualStyleBackColor = True
        '
        'Lbl_MdRtuFc08SetValue
        '
        Me.Lbl_MdRtuFc08SetValue.AutoSize = True
        Me.Lbl_MdRtuFc08SetValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdRtuFc08SetValue.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_MdRtuFc08SetValue.Location = New System.Drawing.Point(350, 30)
        Me.Lbl_MdRtuFc08SetValue.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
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
        Me.Lbl_RtuFc08ErrorMsg.Location = New System.Drawing.Point(17, 173)
        Me.Lbl_RtuFc08ErrorMsg.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_RtuFc08ErrorMsg.Name = "Lbl_RtuFc08ErrorMsg"
        Me.Lbl_RtuFc08ErrorMsg.Size = New System.Drawing.Size(101, 30)
        Me.Lbl_RtuFc08ErrorMsg.TabIndex = 114
        Me.Lbl_RtuFc08ErrorMsg.Text = "Error"
        Me.Lbl_RtuFc08ErrorMsg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_RtuFc08ErrorMsg.Visible = False
        '
        'Txt_MdRtuFc08ErrorMsg
        '
        Me.Txt_MdRtuFc08ErrorMsg.Font = New System.Drawing.Font("Inconsolata", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdRtuFc08ErrorMsg.Location = New System.Drawing.Point(124, 169)
        Me.Txt_MdRtuFc08ErrorMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdRtuFc08ErrorMsg.Name = "Txt_MdRtuFc08ErrorMsg"
        Me.Txt_MdRtuFc08ErrorMsg.ReadOnly = True
        Me.Txt_MdRtuFc08ErrorMsg.Size = New System.Drawing.Size(357, 30)
        Me.Txt_MdRtuFc08ErrorMsg.TabIndex = 113
        '
        'Lbl_MdRtuFc08ReceiveMsg
        '
        Me.Lbl_MdRtuFc08ReceiveMsg.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdRtuFc08ReceiveMsg.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_MdRtuFc08ReceiveMsg.Location = New System.Drawing.Point(18, 142)
        Me.Lbl_MdRtuFc08ReceiveMsg.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdRtuFc08ReceiveMsg.Name = "Lbl_MdRtuFc08ReceiveMsg"
        Me.Lbl_MdRtuFc08ReceiveMsg.Size = New System.Drawing.Size(101, 30)
        Me.Lbl_MdRtuFc08ReceiveMsg.TabIndex = 112
        Me.Lbl_MdRtuFc08ReceiveMsg.Text = "Receiver Message"
        Me.Lbl_MdRtuFc08ReceiveMsg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Txt_MdRtuFc08ReceiveMsg
        '
        Me.Txt_MdRtuFc08ReceiveMsg.Font = New System.Drawing.Font("Inconsolata", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdRtuFc08ReceiveMsg.Location = New System.Drawing.Point(124, 140)
        Me.Txt_MdRtuFc08ReceiveMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdRtuFc08ReceiveMsg.Name = "Txt_MdRtuFc08ReceiveMsg"
        Me.Txt_MdRtuFc08ReceiveMsg.ReadOnly = True
        Me.Txt_MdRtuFc08ReceiveMsg.Size = New System.Drawing.Size(357, 30)
        Me.Txt_MdRtuFc08ReceiveMsg.TabIndex = 111
        '
        'Lbl_RtuFc08SendMsg
        '
        Me.Lbl_RtuFc08SendMsg.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_RtuFc08SendMsg.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_RtuFc08SendMsg.Location = New System.Drawing.Point(18, 111)
        Me.Lbl_RtuFc08SendMsg.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_RtuFc08SendMsg.Name = "Lbl_RtuFc08SendMsg"
        Me.Lbl_RtuFc08SendMsg.Size = New System.Drawing.Size(101, 30)
        Me.Lbl_RtuFc08SendMsg.TabIndex = 110
        Me.Lbl_RtuFc08SendMsg.Text = "Send Message"
        Me.Lbl_RtuFc08SendMsg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Txt_MdRtuFc08SendMsg
        '
        Me.Txt_MdRtuFc08SendMsg.Font = New System.Drawing.Font("Inconsolata", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdRtuFc08SendMsg.Location = New System.Drawing.Point(124, 111)
        Me.Txt_MdRtuFc08SendMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdRtuFc08SendMsg.Name = "Txt_MdRtuFc08SendMsg"
        Me.Txt_MdRtuFc08SendMsg.ReadOnly = True
        Me.Txt_MdRtuFc08SendMsg.Size = New System.Drawing.Size(357, 30)
        Me.Txt_MdRtuFc08SendMsg.TabIndex = 109
        '
        'TabPage_FxWriteC
        '
        Me.TabPage_FxWriteC.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_FxWriteC.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_FxWriteC.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPage_FxWriteC.Name = "TabPage_FxWriteC"
        Me.TabPage_FxWriteC.Size = New System.Drawing.Size(707, 457)
        Me.TabPage_FxWriteC.TabIndex = 13
        '
        'GroupBox_Setup
        '
        Me.GroupBox_Setup.BackColor = System.Drawing.SystemColors.Control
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
        Me.GroupBox_Setup.Location = New System.Drawing.Point(4, 5)
        Me.GroupBox_Setup.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox_Setup.Name = "GroupBox_Setup"
        Me.GroupBox_Setup.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox_Setup.Size = New System.Drawing.Size(523, 90)
        Me.GroupBox_Setup.TabIndex = 56
        Me.GroupBox_Setup.TabStop = False
        Me.GroupBox_Setup.Text = "Setup"
        '
        'Label_MitsubishiFX
        '
        Me.Label_MitsubishiFX.AutoSize = True
        Me.Label_MitsubishiFX.BackColor = System.Drawing.SystemColors.Control
        Me.Label_MitsubishiFX.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_MitsubishiFX.Location = New System.Drawing.Point(443, 32)
        Me.Label_MitsubishiFX.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_MitsubishiFX.Name = "Label_MitsubishiFX"
        Me.Label_MitsubishiFX.Size = New System.Drawing.Size(75, 32)
        Me.Label_MitsubishiFX.TabIndex = 55
        Me.Label_MitsubishiFX.Text = "Mitsubishi  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FX  PLC"
        '
        'Label_Baud
        '
        Me.Label_Baud.AutoSize = True
        Me.Label_Baud.BackColor = System.Drawing.SystemColors.Control
        Me.Label_Baud.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Baud.Location = New System.Drawing.Point(68, 23)
        Me.Label_Baud.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_Baud.Name = "Label_Baud"
        Me.Label_Baud.Size = New System.Drawing.Size(72, 16)
        Me.Label_Baud.TabIndex = 34
        Me.Label_Baud.Text = "選擇鮑率"
        Me.Label_Baud.Visible = False
        '
        'CmbDataBit
        '
        Me.CmbDataBit.Enabled = False
        Me.CmbDataBit.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbDataBit.FormattingEnabled = True
        Me.CmbDataBit.Location = New System.Drawing.Point(126, 42)
        Me.CmbDataBit.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CmbDataBit.Name = "CmbDataBit"
        Me.CmbDataBit.Size = New System.Drawing.Size(63, 24)
        Me.CmbDataBit.TabIndex = 35
        Me.CmbDataBit.Visible = False
        '
        'BtnOpenComport
        '
        Me.BtnOpenComport.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnOpenComport.Location = New System.Drawing.Point(320, 50)
        Me.BtnOpenComport.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BtnOpenComport.Name = "BtnOpenComport"
        Me.BtnOpenComport.Size = New System.Drawing.Size(117, 29)
        Me.BtnOpenComport.TabIndex = 53
        Me.BtnOpenComport.Text = "Open ComPort"
        Me.BtnOpenComport.UseVisualStyleBackColor = True
        '
        'CmbStopBit
        '
        Me.CmbStopBit.Enabled = False
        Me.CmbStopBit.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbStopBit.FormattingEnabled = True
        Me.CmbStopBit.Location = New System.Drawing.Point(251, 42)
        Me.CmbStopBit.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
    End Sub
End Class
