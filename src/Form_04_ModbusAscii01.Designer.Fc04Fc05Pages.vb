Partial Class Form_04_ModbusAscii01
     Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.CkBox_MdAsciiFc03Active.UseVisualStyleBackColor = False
        Me.Btn_MdAsciiFc03Read.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_MdAsciiFc03Read.Location = New System.Drawing.Point(327, 53)
        Me.Btn_MdAsciiFc03Read.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_MdAsciiFc03Read.Name = "Btn_MdAsciiFc03Read"
        Me.Btn_MdAsciiFc03Read.Size = New System.Drawing.Size(70, 26)
        Me.Btn_MdAsciiFc03Read.TabIndex = 91
        Me.Btn_MdAsciiFc03Read.Text = "Read"
        Me.Btn_MdAsciiFc03Read.UseVisualStyleBackColor = True
        '
        'Lbl_MdAsciiFc03RecordTimesCurrently
        '
        Me.Lbl_MdAsciiFc03RecordTimesCurrently.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdAsciiFc03RecordTimesCurrently.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MdAsciiFc03RecordTimesCurrently.Location = New System.Drawing.Point(728, 508)
        Me.Lbl_MdAsciiFc03RecordTimesCurrently.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdAsciiFc03RecordTimesCurrently.Name = "Lbl_MdAsciiFc03RecordTimesCurrently"
        Me.Lbl_MdAsciiFc03RecordTimesCurrently.Size = New System.Drawing.Size(112, 26)
        Me.Lbl_MdAsciiFc03RecordTimesCurrently.TabIndex = 90
        Me.Lbl_MdAsciiFc03RecordTimesCurrently.Text = "Current times"
        Me.Lbl_MdAsciiFc03RecordTimesCurrently.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_MdAsciiFc03RecordTimesCurrently.Visible = False
        '
        'Lbl_MdAsciiFc03Qty
        '
        Me.Lbl_MdAsciiFc03Qty.AutoSize = True
        Me.Lbl_MdAsciiFc03Qty.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdAsciiFc03Qty.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MdAsciiFc03Qty.Location = New System.Drawing.Point(250, 23)
        Me.Lbl_MdAsciiFc03Qty.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdAsciiFc03Qty.Name = "Lbl_MdAsciiFc03Qty"
        Me.Lbl_MdAsciiFc03Qty.Size = New System.Drawing.Size(29, 16)
        Me.Lbl_MdAsciiFc03Qty.TabIndex = 83
        Me.Lbl_MdAsciiFc03Qty.Text = "Qty"
        Me.Lbl_MdAsciiFc03Qty.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdAsciiFc03Address
        '
        Me.Lbl_MdAsciiFc03Address.AutoSize = True
        Me.Lbl_MdAsciiFc03Address.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdAsciiFc03Address.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MdAsciiFc03Address.Location = New System.Drawing.Point(172, 23)
        Me.Lbl_MdAsciiFc03Address.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdAsciiFc03Address.Name = "Lbl_MdAsciiFc03Address"
        Me.Lbl_MdAsciiFc03Address.Size = New System.Drawing.Size(56, 16)
        Me.Lbl_MdAsciiFc03Address.TabIndex = 82
        Me.Lbl_MdAsciiFc03Address.Text = "Address"
        Me.Lbl_MdAsciiFc03Address.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdAsciiFc03Function
        '
        Me.Lbl_MdAsciiFc03Function.AutoSize = True
        Me.Lbl_MdAsciiFc03Function.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdAsciiFc03Function.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MdAsciiFc03Function.Location = New System.Drawing.Point(94, 23)
        Me.Lbl_MdAsciiFc03Function.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdAsciiFc03Function.Name = "Lbl_MdAsciiFc03Function"
        Me.Lbl_MdAsciiFc03Function.Size = New System.Drawing.Size(38, 16)
        Me.Lbl_MdAsciiFc03Function.TabIndex = 81
        Me.Lbl_MdAsciiFc03Function.Text = "Code"
        Me.Lbl_MdAsciiFc03Function.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdAsciiFc03Station
        '
        Me.Lbl_MdAsciiFc03Station.AutoSize = True
        Me.Lbl_MdAsciiFc03Station.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdAsciiFc03Station.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MdAsciiFc03Station.Location = New System.Drawing.Point(16, 23)
        Me.Lbl_MdAsciiFc03Station.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdAsciiFc03Station.Name = "Lbl_MdAsciiFc03Station"
        Me.Lbl_MdAsciiFc03Station.Size = New System.Drawing.Size(49, 16)
        Me.Lbl_MdAsciiFc03Station.TabIndex = 80
        Me.Lbl_MdAsciiFc03Station.Text = "Station"
        Me.Lbl_MdAsciiFc03Station.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Txt_MdAsciiFC03Function
        '
        Me.Txt_MdAsciiFC03Function.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdAsciiFC03Function.Location = New System.Drawing.Point(94, 53)
        Me.Txt_MdAsciiFC03Function.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdAsciiFC03Function.Name = "Txt_MdAsciiFC03Function"
        Me.Txt_MdAsciiFC03Function.ReadOnly = True
        Me.Txt_MdAsciiFC03Function.Size = New System.Drawing.Size(71, 22)
        Me.Txt_MdAsciiFC03Function.TabIndex = 75
        Me.Txt_MdAsciiFC03Function.Text = "03"
        Me.Txt_MdAsciiFC03Function.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Btn_MdAsciiFc03ClearDgv
        '
        Me.Btn_MdAsciiFc03ClearDgv.AutoSize = True
        Me.Btn_MdAsciiFc03ClearDgv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_MdAsciiFc03ClearDgv.Location = New System.Drawing.Point(627, 408)
        Me.Btn_MdAsciiFc03ClearDgv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_MdAsciiFc03ClearDgv.Name = "Btn_MdAsciiFc03ClearDgv"
        Me.Btn_MdAsciiFc03ClearDgv.Size = New System.Drawing.Size(93, 26)
        Me.Btn_MdAsciiFc03ClearDgv.TabIndex = 71
        Me.Btn_MdAsciiFc03ClearDgv.Text = "Clear Record"
        Me.Btn_MdAsciiFc03ClearDgv.UseVisualStyleBackColor = True
        '
        'Dgv_MdAsciiFc03
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Dgv_MdAsciiFc03.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.Dgv_MdAsciiFc03.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_MdAsciiFc03.DefaultCellStyle = DataGridViewCellStyle2
        Me.Dgv_MdAsciiFc03.Location = New System.Drawing.Point(16, 96)
        Me.Dgv_MdAsciiFc03.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Dgv_MdAsciiFc03.Name = "Dgv_MdAsciiFc03"
        Me.Dgv_MdAsciiFc03.RowTemplate.Height = 24
        Me.Dgv_MdAsciiFc03.Size = New System.Drawing.Size(700, 300)
        Me.Dgv_MdAsciiFc03.TabIndex = 70
        '
        'CkBox_MdAsciiFc03Log
        '
        Me.CkBox_MdAsciiFc03Log.AutoSize = True
        Me.CkBox_MdAsciiFc03Log.BackColor = System.Drawing.Color.Silver
        Me.CkBox_MdAsciiFc03Log.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkBox_MdAsciiFc03Log.Location = New System.Drawing.Point(408, 51)
        Me.CkBox_MdAsciiFc03Log.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CkBox_MdAsciiFc03Log.Name = "CkBox_MdAsciiFc03Log"
        Me.CkBox_MdAsciiFc03Log.Size = New System.Drawing.Size(68, 20)
        Me.CkBox_MdAsciiFc03Log.TabIndex = 8
        Me.CkBox_MdAsciiFc03Log.Text = "Record"
        Me.CkBox_MdAsciiFc03Log.UseVisualStyleBackColor = False
        '
        'TabPageAsciiFC04
        '
        Me.TabPageAsciiFC04.BackColor = System.Drawing.SystemColors.Control
        Me.TabPageAsciiFC04.Controls.Add(Me.GpBox_MdAsciiFc04)
        Me.TabPageAsciiFC04.Location = New System.Drawing.Point(4, 25)
        Me.TabPageAsciiFC04.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPageAsciiFC04.Name = "TabPageAsciiFC04"
        Me.TabPageAsciiFC04.Size = New System.Drawing.Size(844, 563)
        Me.TabPageAsciiFC04.TabIndex = 3
        Me.TabPageAsciiFC04.Text = "04 Read Input Registers      "
        '
        'GpBox_MdAsciiFc04
        '
        Me.GpBox_MdAsciiFc04.BackColor = System.Drawing.SystemColors.Control
        Me.GpBox_MdAsciiFc04.Controls.Add(Me.NmrUD_MdAsciiFc04Station)
        Me.GpBox_MdAsciiFc04.Controls.Add(Me.Lbl_MdAsciiFc04Function)
        Me.GpBox_MdAsciiFc04.Controls.Add(Me.Lbl_MdAsciiFc04Station)
        Me.GpBox_MdAsciiFc04.Controls.Add(Me.Txt_MdAsciiFc04Function)
        Me.GpBox_MdAsciiFc04.Controls.Add(Me.CkBox_MdAsciiFc04AutoSaveCsv)
        Me.GpBox_MdAsciiFc04.Controls.Add(Me.Lbl_MdAsciiFc04SamplingSec)
        Me.GpBox_MdAsciiFc04.Controls.Add(Me.NmrUD_MdAsciiFc04SamplingSec)
        Me.GpBox_MdAsciiFc04.Controls.Add(Me.RdBtn_MdAsciiFc04Down)
        Me.GpBox_MdAsciiFc04.Controls.Add(Me.RdBtn_MdAsciiFc04Up)
        Me.GpBox_MdAsciiFc04.Controls.Add(Me.Txt_MdAsciiFc04SaveFileName)
        Me.GpBox_MdAsciiFc04.Controls.Add(Me.Btn_MdAsciiFc04SaveCsv)
        Me.GpBox_MdAsciiFc04.Controls.Add(Me.NmrUD_MdAsciiFc04RecordTimes)
        Me.GpBox_MdAsciiFc04.Controls.Add(Me.NmrUD_MdAsciiFc04Qty)
        Me.GpBox_MdAsciiFc04.Controls.Add(Me.NmrUD_MdAsciiFc04Address)
        Me.GpBox_MdAsciiFc04.Controls.Add(Me.CkBox_MdAsciiFc04Active)
        Me.GpBox_MdAsciiFc04.Controls.Add(Me.Lbl_MdAsciiFc04Qty)
        Me.GpBox_MdAsciiFc04.Controls.Add(Me.Lbl_MdAsciiFc04Address)
        Me.GpBox_MdAsciiFc04.Controls.Add(Me.Lbl_MdAsciiFc04RecordTimesCurrently)
        Me.GpBox_MdAsciiFc04.Controls.Add(Me.Lbl_MdAsciiFc04RecordTimes)
        Me.GpBox_MdAsciiFc04.Controls.Add(Me.CkBox_MdAsciiFc04Log)
        Me.GpBox_MdAsciiFc04.Controls.Add(Me.Btn_MdAsciiFc04ClearDgv)
        Me.GpBox_MdAsciiFc04.Controls.Add(Me.Txt_MdAsciiFc04ResultMsg)
        Me.GpBox_MdAsciiFc04.Controls.Add(Me.Dgv_MdAsciiFc04)
        Me.GpBox_MdAsciiFc04.Controls.Add(Me.Txt_MdAsciiFc04ReceiveMsg)
        Me.GpBox_MdAsciiFc04.Controls.Add(Me.Txt_MdAsciiFc04SendMSg)
        Me.GpBox_MdAsciiFc04.Controls.Add(Me.Btn_MdAsciiFc04Read)
        Me.GpBox_MdAsciiFc04.Controls.Add(Me.Lbl_MdAsciiFc04ReceiveMsg)
        Me.GpBox_MdAsciiFc04.Controls.Add(Me.Lbl_MdAsciiFc04SendMsg)
        Me.GpBox_MdAsciiFc04.ForeColor = System.Drawing.Color.Black
        Me.GpBox_MdAsciiFc04.Location = New System.Drawing.Point(5, 5)
        Me.GpBox_MdAsciiFc04.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GpBox_MdAsciiFc04.Name = "GpBox_MdAsciiFc04"
        Me.GpBox_MdAsciiFc04.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GpBox_MdAsciiFc04.Size = New System.Drawing.Size(873, 550)
        Me.GpBox_MdAsciiFc04.TabIndex = 71
        Me.GpBox_MdAsciiFc04.TabStop = False
        '
        'NmrUD_MdAsciiFc04Station
        '
        Me.NmrUD_MdAsciiFc04Station.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdAsciiFc04Station.Location = New System.Drawing.Point(117, 60)
        Me.NmrUD_MdAsciiFc04Station.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdAsciiFc04Station.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NmrUD_MdAsciiFc04Station.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_MdAsciiFc04Station.Name = "NmrUD_MdAsciiFc04Station"
        Me.NmrUD_MdAsciiFc04Station.Size = New System.Drawing.Size(70, 22)
        Me.NmrUD_MdAsciiFc04Station.TabIndex = 136
        Me.NmrUD_MdAsciiFc04Station.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdAsciiFc04Station.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Lbl_MdAsciiFc04Function
        '
        Me.Lbl_MdAsciiFc04Function.AutoSize = True
        Me.Lbl_MdAsciiFc04Function.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdAsciiFc04Function.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MdAsciiFc04Function.Location = New System.Drawing.Point(194, 30)
        Me.Lbl_MdAsciiFc04Function.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdAsciiFc04Function.Name = "Lbl_MdAsciiFc04Function"
        Me.Lbl_MdAsciiFc04Function.Size = New System.Drawing.Size(38, 16)
        Me.Lbl_MdAsciiFc04Function.TabIndex = 135
        Me.Lbl_MdAsciiFc04Function.Text = "Code"
        Me.Lbl_MdAsciiFc04Function.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdAsciiFc04Station
        '
        Me.Lbl_MdAsciiFc04Station.AutoSize = True
        Me.Lbl_MdAsciiFc04Station.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdAsciiFc04Station.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MdAsciiFc04Station.Location = New System.Drawing.Point(117, 30)
        Me.Lbl_MdAsciiFc04Station.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdAsciiFc04Station.Name = "Lbl_MdAsciiFc04Station"
        Me.Lbl_MdAsciiFc04Station.Size = New System.Drawing.Size(49, 16)
        Me.Lbl_MdAsciiFc04Station.TabIndex = 134
        Me.Lbl_MdAsciiFc04Station.Text = "Station"
        Me.Lbl_MdAsciiFc04Station.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Txt_MdAsciiFc04Function
        '
        Me.Txt_MdAsciiFc04Function.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdAsciiFc04Function.Location = New System.Drawing.Point(194, 60)
        Me.Txt_MdAsciiFc04Function.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdAsciiFc04Function.Name = "Txt_MdAsciiFc04Function"
        Me.Txt_MdAsciiFc04Function.ReadOnly = True
        Me.Txt_MdAsciiFc04Function.Size = New System.Drawing.Size(71, 22)
        Me.Txt_MdAsciiFc04Function.TabIndex = 133
        Me.Txt_MdAsciiFc04Function.Text = "04"
        Me.Txt_MdAsciiFc04Function.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CkBox_MdAsciiFc04AutoSaveCsv
        '
        Me.CkBox_MdAsciiFc04AutoSaveCsv.AutoSize = True
        Me.CkBox_MdAsciiFc04AutoSaveCsv.BackColor = System.Drawing.Color.Silver
        Me.CkBox_MdAsciiFc04AutoSaveCsv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkBox_MdAsciiFc04AutoSaveCsv.Location = New System.Drawing.Point(296, 440)
        Me.CkBox_MdAsciiFc04AutoSaveCsv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CkBox_MdAsciiFc04AutoSaveCsv.Name = "CkBox_MdAsciiFc04AutoSaveCsv"
        Me.CkBox_MdAsciiFc04AutoSaveCsv.Size = New System.Drawing.Size(104, 20)
        Me.CkBox_MdAsciiFc04AutoSaveCsv.TabIndex = 132
        Me.CkBox_MdAsciiFc04AutoSaveCsv.Text = "Auto save file"
        Me.CkBox_MdAsciiFc04AutoSaveCsv.UseVisualStyleBackColor = False
        '
        'Lbl_MdAsciiFc04SamplingSec
        '
        Me.Lbl_MdAsciiFc04SamplingSec.AutoSize = True
        Me.Lbl_MdAsciiFc04SamplingSec.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdAsciiFc04SamplingSec.Location = New System.Drawing.Point(12, 325)
        Me.Lbl_MdAsciiFc04SamplingSec.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdAsciiFc04SamplingSec.Name = "Lbl_MdAsciiFc04SamplingSec"
        Me.Lbl_MdAsciiFc04SamplingSec.Size = New System.Drawing.Size(103, 16)
        Me.Lbl_MdAsciiFc04SamplingSec.TabIndex = 131
        Me.Lbl_MdAsciiFc04SamplingSec.Text = "Interval Seconds"
        Me.Lbl_MdAsciiFc04SamplingSec.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NmrUD_MdAsciiFc04SamplingSec
        '
        Me.NmrUD_MdAsciiFc04SamplingSec.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.NmrUD_MdAsciiFc04SamplingSec.Location = New System.Drawing.Point(12, 350)
        Me.NmrUD_MdAsciiFc04SamplingSec.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdAsciiFc04SamplingSec.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NmrUD_MdAsciiFc04SamplingSec.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_MdAsciiFc04SamplingSec.Name = "NmrUD_MdAsciiFc04SamplingSec"
        Me.NmrUD_MdAsciiFc04SamplingSec.Size = New System.Drawing.Size(58, 27)
        Me.NmrUD_MdAsciiFc04SamplingSec.TabIndex = 130
        Me.NmrUD_MdAsciiFc04SamplingSec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdAsciiFc04SamplingSec.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'RdBtn_MdAsciiFc04Down
        '
        Me.RdBtn_MdAsciiFc04Down.AutoSize = True
        Me.RdBtn_MdAsciiFc04Down.BackColor = System.Drawing.SystemColors.Control
        Me.RdBtn_MdAsciiFc04Down.Checked = True
        Me.RdBtn_MdAsciiFc04Down.Location = New System.Drawing.Point(12, 410)
        Me.RdBtn_MdAsciiFc04Down.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.RdBtn_MdAsciiFc04Down.Name = "RdBtn_MdAsciiFc04Down"
        Me.RdBtn_MdAsciiFc04Down.Size = New System.Drawing.Size(108, 20)
        Me.RdBtn_MdAsciiFc04Down.TabIndex = 128
        Me.RdBtn_MdAsciiFc04Down.TabStop = True
        Me.RdBtn_MdAsciiFc04Down.Text = "Latest Bottom"
        Me.RdBtn_MdAsciiFc04Down.UseVisualStyleBackColor = False
        '
        'RdBtn_MdAsciiFc04Up
        '
        Me.RdBtn_MdAsciiFc04Up.AutoSize = True
        Me.RdBtn_MdAsciiFc04Up.BackColor = System.Drawing.SystemColors.Control
        Me.RdBtn_MdAsciiFc04Up.Location = New System.Drawing.Point(12, 100)
        Me.RdBtn_MdAsciiFc04Up.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.RdBtn_MdAsciiFc04Up.Name = "RdBtn_MdAsciiFc04Up"
        Me.RdBtn_MdAsciiFc04Up.Size = New System.Drawing.Size(86, 20)
        Me.RdBtn_MdAsciiFc04Up.TabIndex = 127
        Me.RdBtn_MdAsciiFc04Up.Text = "Latest Top"
        Me.RdBtn_MdAsciiFc04Up.UseVisualStyleBackColor = False
        '
        'Txt_MdAsciiFc04SaveFileName
        '
        Me.Txt_MdAsciiFc04SaveFileName.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdAsciiFc04SaveFileName.Location = New System.Drawing.Point(373, 440)
        Me.Txt_MdAsciiFc04SaveFileName.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdAsciiFc04SaveFileName.Name = "Txt_MdAsciiFc04SaveFileName"
        Me.Txt_MdAsciiFc04SaveFileName.ReadOnly = True
        Me.Txt_MdAsciiFc04SaveFileName.Size = New System.Drawing.Size(297, 22)
        Me.Txt_MdAsciiFc04SaveFileName.TabIndex = 126
        Me.Txt_MdAsciiFc04SaveFileName.Text = "Ascii_FC04_YYYYMMDD_hhmmss.CSV"
        '
        'Btn_MdAsciiFc04SaveCsv
        '
        Me.Btn_MdAsciiFc04SaveCsv.AutoSize = True
        Me.Btn_MdAsciiFc04SaveCsv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_MdAsciiFc04SaveCsv.Location = New System.Drawing.Point(592, 410)
        Me.Btn_MdAsciiFc04SaveCsv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_MdAsciiFc04SaveCsv.Name = "Btn_MdAsciiFc04SaveCsv"
        Me.Btn_MdAsciiFc04SaveCsv.Size = New System.Drawing.Size(97, 26)
        Me.Btn_MdAsciiFc04SaveCsv.TabIndex = 125
        Me.Btn_MdAsciiFc04SaveCsv.Text = "Save to CSV"
        Me.Btn_MdAsciiFc04SaveCsv.UseVisualStyleBackColor = True
        '
        'NmrUD_MdAsciiFc04RecordTimes
        '
        Me.NmrUD_MdAsciiFc04RecordTimes.AutoSize = True
        Me.NmrUD_MdAsciiFc04RecordTimes.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.NmrUD_MdAsciiFc04RecordTimes.Location = New System.Drawing.Point(12, 275)
        Me.NmrUD_MdAsciiFc04RecordTimes.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdAsciiFc04RecordTimes.Maximum = New Decimal(New Integer() {900, 0, 0, 0})
        Me.NmrUD_MdAsciiFc04RecordTimes.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_MdAsciiFc04RecordTimes.Name = "NmrUD_MdAsciiFc04RecordTimes"
        Me.NmrUD_MdAsciiFc04RecordTimes.Size = New System.Drawing.Size(58, 27)
        Me.NmrUD_MdAsciiFc04RecordTimes.TabIndex = 120
        Me.NmrUD_MdAsciiFc04RecordTimes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdAsciiFc04RecordTimes.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'NmrUD_MdAsciiFc04Qty
        '
        Me.NmrUD_MdAsciiFc04Qty.AutoSize = True
        Me.NmrUD_MdAsciiFc04Qty.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdAsciiFc04Qty.Location = New System.Drawing.Point(350, 60)
        Me.NmrUD_MdAsciiFc04Qty.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdAsciiFc04Qty.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NmrUD_MdAsciiFc04Qty.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_MdAsciiFc04Qty.Name = "NmrUD_MdAsciiFc04Qty"
        Me.NmrUD_MdAsciiFc04Qty.Size = New System.Drawing.Size(70, 22)
        Me.NmrUD_MdAsciiFc04Qty.TabIndex = 118
        Me.NmrUD_MdAsciiFc04Qty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdAsciiFc04Qty.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NmrUD_MdAsciiFc04Address
        '
        Me.NmrUD_MdAsciiFc04Address.AutoSize = True
        Me.NmrUD_MdAsciiFc04Address.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdAsciiFc04Address.Location = New System.Drawing.Point(272, 60)
        Me.NmrUD_MdAsciiFc04Address.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdAsciiFc04Address.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NmrUD_MdAsciiFc04Address.Name = "NmrUD_MdAsciiFc04Address"
        Me.NmrUD_MdAsciiFc04Address.Size = New System.Drawing.Size(70, 22)
        Me.NmrUD_MdAsciiFc04Address.TabIndex = 117
        Me.NmrUD_MdAsciiFc04Address.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CkBox_MdAsciiFc04Active
        '
        Me.CkBox_MdAsciiFc04Active.AutoSize = True
        Me.CkBox_MdAsciiFc04Active.BackColor = System.Drawing.Color.Silver
        Me.CkBox_MdAsciiFc04Active.Location = New System.Drawing.Point(12, 150)
        Me.CkBox_MdAsciiFc04Active.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CkBox_MdAsciiFc04Active.Name = "CkBox_MdAsciiFc04Active"
        Me.CkBox_MdAsciiFc04Active.Size = New System.Drawing.Size(108, 20)
        Me.CkBox_MdAsciiFc04Active.TabIndex = 110
        Me.CkBox_MdAsciiFc04Active.Text = "Continuous    "
        Me.CkBox_MdAsciiFc04Active.UseVisualStyleBackColor = False
        '
        'Lbl_MdAsciiFc04Qty
        '
        Me.Lbl_MdAsciiFc04Qty.AutoSize = True
        Me.Lbl_MdAsciiFc04Qty.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdAsciiFc04Qty.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MdAsciiFc04Qty.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_MdAsciiFc04Qty.Location = New System.Drawing.Point(350, 30)
        Me.Lbl_MdAsciiFc04Qty.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdAsciiFc04Qty.Name = "Lbl_MdAsciiFc04Qty"
        Me.Lbl_MdAsciiFc04Qty.Size = New System.Drawing.Size(29, 16)
        Me.Lbl_MdAsciiFc04Qty.TabIndex = 109
        Me.Lbl_MdAsciiFc04Qty.Text = "Qty"
        Me.Lbl_MdAsciiFc04Qty.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdAsciiFc04Address
        '
        Me.Lbl_MdAsciiFc04Address.AutoSize = True
        Me.Lbl_MdAsciiFc04Address.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdAsciiFc04Address.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MdAsciiFc04Address.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_MdAsciiFc04Address.Location = New System.Drawing.Point(272, 30)
        Me.Lbl_MdAsciiFc04Address.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdAsciiFc04Address.Name = "Lbl_MdAsciiFc04Address"
        Me.Lbl_MdAsciiFc04Address.Size = New System.Drawing.Size(56, 16)
        Me.Lbl_MdAsciiFc04Address.TabIndex = 108
        Me.Lbl_MdAsciiFc04Address.Text = "Address"
        Me.Lbl_MdAsciiFc04Address.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdAsciiFc04RecordTimesCurrently
        '
        Me.Lbl_MdAsciiFc04RecordTimesCurrently.AutoSize = True
        Me.Lbl_MdAsciiFc04RecordTimesCurrently.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdAsciiFc04RecordTimesCurrently.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MdAsciiFc04RecordTimesCurrently.Location = New System.Drawing.Point(706, 501)
        Me.Lbl_MdAsciiFc04RecordTimesCurrently.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdAsciiFc04RecordTimesCurrently.Name = "Lbl_MdAsciiFc04RecordTimesCurrently"
        Me.Lbl_MdAsciiFc04RecordTimesCurrently.Size = New System.Drawing.Size(86, 16)
        Me.Lbl_MdAsciiFc04RecordTimesCurrently.TabIndex = 105
        Me.Lbl_MdAsciiFc04RecordTimesCurrently.Text = "Current times"
        Me.Lbl_MdAsciiFc04RecordTimesCurrently.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Lbl_MdAsciiFc04RecordTimesCurrently.Visible = False
        '
        'Lbl_MdAsciiFc04RecordTimes
        '
        Me.Lbl_MdAsciiFc04RecordTimes.AutoSize = True
        Me.Lbl_MdAsciiFc04RecordTimes.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdAsciiFc04RecordTimes.Location = New System.Drawing.Point(12, 250)
        Me.Lbl_MdAsciiFc04RecordTimes.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdAsciiFc04RecordTimes.Name = "Lbl_MdAsciiFc04RecordTimes"
        Me.Lbl_MdAsciiFc04RecordTimes.Size = New System.Drawing.Size(69, 16)
        Me.Lbl_MdAsciiFc04RecordTimes.TabIndex = 104
        Me.Lbl_MdAsciiFc04RecordTimes.Text = "Frequency"
        Me.Lbl_MdAsciiFc04RecordTimes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CkBox_MdAsciiFc04Log
        '
        Me.CkBox_MdAsciiFc04Log.AutoSize = True
        Me.CkBox_MdAsciiFc04Log.BackColor = System.Drawing.Color.Silver
        Me.CkBox_MdAsciiFc04Log.Location = New System.Drawing.Point(12, 175)
        Me.CkBox_MdAsciiFc04Log.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CkBox_MdAsciiFc04Log.Name = "CkBox_MdAsciiFc04Log"
        Me.CkBox_MdAsciiFc04Log.Size = New System.Drawing.Size(68, 20)
        Me.CkBox_MdAsciiFc04Log.TabIndex = 102
        Me.CkBox_MdAsciiFc04Log.Text = "Record"
        Me.CkBox_MdAsciiFc04Log.UseVisualStyleBackColor = False
        '
        'Btn_MdAsciiFc04ClearDgv
        '
        Me.Btn_MdAsciiFc04ClearDgv.AutoSize = True
        Me.Btn_MdAsciiFc04ClearDgv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_MdAsciiFc04ClearDgv.Location = New System.Drawing.Point(693, 410)
        Me.Btn_MdAsciiFc04ClearDgv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_MdAsciiFc04ClearDgv.Name = "Btn_MdAsciiFc04ClearDgv"
        Me.Btn_MdAsciiFc04ClearDgv.Size = New System.Drawing.Size(100, 26)
        Me.Btn_MdAsciiFc04ClearDgv.TabIndex = 101
        Me.Btn_MdAsciiFc04ClearDgv.Text = "Clear Record"
        Me.Btn_MdAsciiFc04ClearDgv.UseVisualStyleBackColor = True
        '
        'Txt_MdAsciiFc04ResultMsg
        '
        Me.Txt_MdAsciiFc04ResultMsg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdAsciiFc04ResultMsg.Location = New System.Drawing.Point(397, 482)
        Me.Txt_MdAsciiFc04ResultMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdAsciiFc04ResultMsg.Multiline = True
        Me.Txt_MdAsciiFc04ResultMsg.Name = "Txt_MdAsciiFc04ResultMsg"
        Me.Txt_MdAsciiFc04ResultMsg.ReadOnly = True
        Me.Txt_MdAsciiFc04ResultMsg.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Txt_MdAsciiFc04ResultMsg.Size = New System.Drawing.Size(285, 57)
        Me.Txt_MdAsciiFc04ResultMsg.TabIndex = 93
        Me.Txt_MdAsciiFc04ResultMsg.Visible = False
        '
        'Dgv_MdAsciiFc04
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Dgv_MdAsciiFc04.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle3
        Me.Dgv_MdAsciiFc04.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_MdAsciiFc04.DefaultCellStyle = DataGridViewCellStyle4
        Me.Dgv_MdAsciiFc04.Location = New System.Drawing.Point(93, 100)
        Me.Dgv_MdAsciiFc04.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Dgv_MdAsciiFc04.Name = "Dgv_MdAsciiFc04"
        Me.Dgv_MdAsciiFc04.RowTemplate.Height = 24
        Me.Dgv_MdAsciiFc04.Size = New System.Drawing.Size(700, 300)
        Me.Dgv_MdAsciiFc04.TabIndex = 100
        '
        'Txt_MdAsciiFc04ReceiveMsg
        '
        Me.Txt_MdAsciiFc04ReceiveMsg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdAsciiFc04ReceiveMsg.Location = New System.Drawing.Point(95, 501)
        Me.Txt_MdAsciiFc04ReceiveMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdAsciiFc04ReceiveMsg.Multiline = True
        Me.Txt_MdAsciiFc04ReceiveMsg.Name = "Txt_MdAsciiFc04ReceiveMsg"
        Me.Txt_MdAsciiFc04ReceiveMsg.ReadOnly = True
        Me.Txt_MdAsciiFc04ReceiveMsg.Size = New System.Drawing.Size(293, 34)
        Me.Txt_MdAsciiFc04ReceiveMsg.TabIndex = 92
        Me.Txt_MdAsciiFc04ReceiveMsg.Visible = False
        '
        'Txt_MdAsciiFc04SendMSg
        '
        Me.Txt_MdAsciiFc04SendMSg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdAsciiFc04SendMSg.Location = New System.Drawing.Point(95, 472)
        Me.Txt_MdAsciiFc04SendMSg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdAsciiFc04SendMSg.Name = "Txt_MdAsciiFc04SendMSg"
        Me.Txt_MdAsciiFc04SendMSg.ReadOnly = True
        Me.Txt_MdAsciiFc04SendMSg.Size = New System.Drawing.Size(293, 22)
        Me.Txt_MdAsciiFc04SendMSg.TabIndex = 91
        Me.Txt_MdAsciiFc04SendMSg.Visible = False
        '
        'Btn_MdAsciiFc04Read
        '
        Me.Btn_MdAsciiFc04Read.AutoSize = True
        Me.Btn_MdAsciiFc04Read.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_MdAsciiFc04Read.Location = New System.Drawing.Point(428, 60)
        Me.Btn_MdAsciiFc04Read.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_MdAsciiFc04Read.Name = "Btn_MdAsciiFc04Read"
        Me.Btn_MdAsciiFc04Read.Size = New System.Drawing.Size(70, 26)
        Me.Btn_MdAsciiFc04Read.TabIndex = 90
        Me.Btn_MdAsciiFc04Read.Text = "Read"
        Me.Btn_MdAsciiFc04Read.UseVisualStyleBackColor = True
        '
        'Lbl_MdAsciiFc04ReceiveMsg
        '
        Me.Lbl_MdAsciiFc04ReceiveMsg.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdAsciiFc04ReceiveMsg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MdAsciiFc04ReceiveMsg.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_MdAsciiFc04ReceiveMsg.Location = New System.Drawing.Point(8, 518)
        Me.Lbl_MdAsciiFc04ReceiveMsg.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdAsciiFc04ReceiveMsg.Name = "Lbl_MdAsciiFc04ReceiveMsg"
        Me.Lbl_MdAsciiFc04ReceiveMsg.Size = New System.Drawing.Size(121, 26)
        Me.Lbl_MdAsciiFc04ReceiveMsg.TabIndex = 85
        Me.Lbl_MdAsciiFc04ReceiveMsg.Text = "Receiver Message"
        Me.Lbl_MdAsciiFc04ReceiveMsg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_MdAsciiFc04ReceiveMsg.Visible = False
        '
        'Lbl_MdAsciiFc04SendMsg
        '
        Me.Lbl_MdAsciiFc04SendMsg.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdAsciiFc04SendMsg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MdAsciiFc04SendMsg.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_MdAsciiFc04SendMsg.Location = New System.Drawing.Point(8, 478)
        Me.Lbl_MdAsciiFc04SendMsg.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdAsciiFc04SendMsg.Name = "Lbl_MdAsciiFc04SendMsg"
        Me.Lbl_MdAsciiFc04SendMsg.Size = New System.Drawing.Size(121, 26)
        Me.Lbl_MdAsciiFc04SendMsg.TabIndex = 84
        Me.Lbl_MdAsciiFc04SendMsg.Text = "Send Message"
        Me.Lbl_MdAsciiFc04SendMsg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_MdAsciiFc04SendMsg.Visible = False
        '
        'TabPageAsciiFC05
        '
        Me.TabPageAsciiFC05.BackColor = System.Drawing.SystemColors.Control
        Me.TabPageAsciiFC05.Controls.Add(Me.GpBox_MdAsciiFc05)
        Me.TabPageAsciiFC05.Location = New System.Drawing.Point(4, 25)
        Me.TabPageAsciiFC05.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPageAsciiFC05.Name = "TabPageAsciiFC05"
        Me.TabPageAsciiFC05.Size = New System.Drawing.Size(844, 563)
        Me.TabPageAsciiFC05.TabIndex = 4
        Me.TabPageAsciiFC05.Text = "05 Write Coil Status      "
        '
        'GpBox_MdAsciiFc05
        '
        Me.GpBox_MdAsciiFc05.BackColor = System.Drawing.SystemColors.Control
        Me.GpBox_MdAsciiFc05.Controls.Add(Me.Lbl_MdAsciiFc05SamplingSec)
        Me.GpBox_MdAsciiFc05.Controls.Add(Me.NmrUD_MdAsciiFc05SamplingSec)
        Me.GpBox_MdAsciiFc05.Controls.Add(Me.CkBox_MdAsciiFc05Log)
        Me.GpBox_MdAsciiFc05.Controls.Add(Me.Btn_MdAsciiFc05Off)
        Me.GpBox_MdAsciiFc05.Controls.Add(Me.NmrUD_MdAsciiFc05RecordTimes)
        Me.GpBox_MdAsciiFc05.Controls.Add(Me.NmrUD_MdAsciiFc05Address)
        Me.GpBox_MdAsciiFc05.Controls.Add(Me.NmrUD_MdAsciiFc05Station)
        Me.GpBox_MdAsciiFc05.Controls.Add(Me.Txt_MdRtuFc05Result)
        Me.GpBox_MdAsciiFc05.Controls.Add(Me.Txt_MdAsciiFc05ReceiveMsg)
        Me.GpBox_MdAsciiFc05.Controls.Add(Me.Txt_MdAsciiFc05SendMsg)
        Me.GpBox_MdAsciiFc05.Controls.Add(Me.CkBox_MdAsciiFc05Active)
        Me.GpBox_MdAsciiFc05.Controls.Add(Me.Btn_MdAsciiFc05On)
        Me.GpBox_MdAsciiFc05.Controls.Add(Me.Label146)
        Me.GpBox_MdAsciiFc05.Controls.Add(Me.Lbl_MdAsciiFc05RecordTimes)
        Me.GpBox_MdAsciiFc05.Controls.Add(Me.Lbl_MdAsciiFc05OnOff)
        Me.GpBox_MdAsciiFc05.Controls.Add(Me.Lbl_MdAsciiFc05Address)
        Me.GpBox_MdAsciiFc05.Controls.Add(Me.Lbl_MdAsciiFc05Function)
        Me.GpBox_MdAsciiFc05.Controls.Add(Me.Lbl_MdAsciiFc05Station)
        Me.GpBox_MdAsciiFc05.Controls.Add(Me.Txt_MdAsciiFc05Function)
        Me.GpBox_MdAsciiFc05.Controls.Add(Me.Btn_MdAsciiFc05ClearDgv)
        Me.GpBox_MdAsciiFc05.Controls.Add(Me.Btn_MdAsciiFc05)
        Me.GpBox_MdAsciiFc05.Location = New System.Drawing.Point(5, 5)
        Me.GpBox_MdAsciiFc05.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GpBox_MdAsciiFc05.Name = "GpBox_MdAsciiFc05"
        Me.GpBox_MdAsciiFc05.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GpBox_MdAsciiFc05.Size = New System.Drawing.Size(837, 550)
        Me.GpBox_MdAsciiFc05.TabIndex = 76
        Me.GpBox_MdAsciiFc05.TabStop = False
        '
        'Lbl_MdAsciiFc05SamplingSec
        '
        Me.Lbl_MdAsciiFc05SamplingSec.AutoSize = True
        Me.Lbl_MdAsciiFc05SamplingSec.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdAsciiFc05SamplingSec.Location = New System.Drawing.Point(12, 325)
        Me.Lbl_MdAsciiFc05SamplingSec.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdAsciiFc05SamplingSec.Name = "Lbl_MdAsciiFc05SamplingSec"
        Me.Lbl_MdAsciiFc05SamplingSec.Size = New System.Drawing.Size(103, 16)
        Me.Lbl_MdAsciiFc05SamplingSec.TabIndex = 147
        Me.Lbl_MdAsciiFc05SamplingSec.Text = "Interval Seconds"
        Me.Lbl_MdAsciiFc05SamplingSec.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_MdAsciiFc05SamplingSec.Visible = False
        '
        'NmrUD_MdAsciiFc05SamplingSec
        '
        Me.NmrUD_MdAsciiFc05SamplingSec.Location = New System.Drawing.Point(12, 350)
        Me.NmrUD_MdAsciiFc05SamplingSec.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdAsciiFc05SamplingSec.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NmrUD_MdAsciiFc05SamplingSec.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_MdAsciiFc05SamplingSec.Name = "NmrUD_MdAsciiFc05SamplingSec"
        Me.NmrUD_MdAsciiFc05SamplingSec.Size = New System.Drawing.Size(68, 22)
        Me.NmrUD_MdAsciiFc05SamplingSec.TabIndex = 102
        Me.NmrUD_MdAsciiFc05SamplingSec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdAsciiFc05SamplingSec.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_MdAsciiFc05SamplingSec.Visible = False
        '
        'CkBox_MdAsciiFc05Log
        '
        Me.CkBox_MdAsciiFc05Log.AutoSize = True
        Me.CkBox_MdAsciiFc05Log.BackColor = System.Drawing.Color.Silver
        Me.CkBox_MdAsciiFc05Log.Location = New System.Drawing.Point(12, 175)
        Me.CkBox_MdAsciiFc05Log.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CkBox_MdAsciiFc05Log.Name = "CkBox_MdAsciiFc05Log"
        Me.CkBox_MdAsciiFc05Log.Size = New System.Drawing.Size(68, 20)
        Me.CkBox_MdAsciiFc05Log.TabIndex = 8
        Me.CkBox_MdAsciiFc05Log.Text = "Record"
        Me.CkBox_MdAsciiFc05Log.UseVisualStyleBackColor = False
        Me.CkBox_MdAsciiFc05Log.Visible = False
        '
        'Btn_MdAsciiFc05Off
        '
        Me.Btn_MdAsciiFc05Off.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_MdAsciiFc05Off.Location = New System.Drawing.Point(428, 60)
        Me.Btn_MdAsciiFc05Off.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_MdAsciiFc05Off.Name = "Btn_MdAsciiFc05Off"
        Me.Btn_MdAsciiFc05Off.Size = New System.Drawing.Size(70, 27)
        Me.Btn_MdAsciiFc05Off.TabIndex = 101
        Me.Btn_MdAsciiFc05Off.Text = "OFF"
        Me.Btn_MdAsciiFc05Off.UseVisualStyleBackColor = True
        '
        'NmrUD_MdAsciiFc05RecordTimes
        '
        Me.NmrUD_MdAsciiFc05RecordTimes.Location = New System.Drawing.Point(12, 275)
        Me.NmrUD_MdAsciiFc05RecordTimes.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdAsciiFc05RecordTimes.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.NmrUD_MdAsciiFc05RecordTimes.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_MdAsciiFc05RecordTimes.Name = "NmrUD_MdAsciiFc05RecordTimes"
        Me.NmrUD_MdAsciiFc05RecordTimes.Size = New System.Drawing.Size(68, 22)
        Me.NmrUD_MdAsciiFc05RecordTimes.TabIndex = 100
        Me.NmrUD_MdAsciiFc05RecordTimes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdAsciiFc05RecordTimes.Value = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NmrUD_MdAsciiFc05RecordTimes.Visible = False
        '
        'NmrUD_MdAsciiFc05Address
        '
        Me.NmrUD_MdAsciiFc05Address.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdAsciiFc05Address.Location = New System.Drawing.Point(272, 60)
        Me.NmrUD_MdAsciiFc05Address.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdAsciiFc05Address.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NmrUD_MdAsciiFc05Address.Name = "NmrUD_MdAsciiFc05Address"
        Me.NmrUD_MdAsciiFc05Address.Size = New System.Drawing.Size(70, 22)
        Me.NmrUD_MdAsciiFc05Address.TabIndex = 99
        Me.NmrUD_MdAsciiFc05Address.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NmrUD_MdAsciiFc05Station
        '
        Me.NmrUD_MdAsciiFc05Station.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdAsciiFc05Station.Location = New System.Drawing.Point(117, 60)
        Me.NmrUD_MdAsciiFc05Station.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdAsciiFc05Station.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NmrUD_MdAsciiFc05Station.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_MdAsciiFc05Station.Name = "NmrUD_MdAsciiFc05Station"
        Me.NmrUD_MdAsciiFc05Station.Size = New System.Drawing.Size(70, 22)
        Me.NmrUD_MdAsciiFc05Station.TabIndex = 98
        Me.NmrUD_MdAsciiFc05Station.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdAsciiFc05Station.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Txt_MdRtuFc05Result
        '
        Me.Txt_MdRtuFc05Result.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdRtuFc05Result.Location = New System.Drawing.Point(428, 445)
        Me.Txt_MdRtuFc05Result.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdRtuFc05Result.Multiline = True
        Me.Txt_MdRtuFc05Result.Name = "Txt_MdRtuFc05Result"
        Me.Txt_MdRtuFc05Result.ReadOnly = True
        Me.Txt_MdRtuFc05Result.Size = New System.Drawing.Size(311, 60)
        Me.Txt_MdRtuFc05Result.TabIndex = 95
        Me.Txt_MdRtuFc05Result.Visible = False
        '
        'Txt_MdAsciiFc05ReceiveMsg
        '
        Me.Txt_MdAsciiFc05ReceiveMsg.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdAsciiFc05ReceiveMsg.Location = New System.Drawing.Point(117, 129)
        Me.Txt_MdAsciiFc05ReceiveMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdAsciiFc05ReceiveMsg.Name = "Txt_MdAsciiFc05ReceiveMsg"
        Me.Txt_MdAsciiFc05ReceiveMsg.ReadOnly = True
        Me.Txt_MdAsciiFc05ReceiveMsg.Size = New System.Drawing.Size(226, 29)
        Me.Txt_MdAsciiFc05ReceiveMsg.TabIndex = 94
        '
        'Txt_MdAsciiFc05SendMsg
        '
        Me.Txt_MdAsciiFc05SendMsg.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdAsciiFc05SendMsg.Location = New System.Drawing.Point(117, 100)
        Me.Txt_MdAsciiFc05SendMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdAsciiFc05SendMsg.Name = "Txt_MdAsciiFc05SendMsg"
        Me.Txt_MdAsciiFc05SendMsg.ReadOnly = True
        Me.Txt_MdAsciiFc05SendMsg.Size = New System.Drawing.Size(226, 29)
        Me.Txt_MdAsciiFc05SendMsg.TabIndex = 93
        Me.Txt_MdAsciiFc05SendMsg.Visible = False
        '
        'CkBox_MdAsciiFc05Active
        '
        Me.CkBox_MdAsciiFc05Active.AutoSize = True
        Me.CkBox_MdAsciiFc05Active.BackColor = System.Drawing.Color.Silver
        Me.CkBox_MdAsciiFc05Active.Location = New System.Drawing.Point(12, 150)
        Me.CkBox_MdAsciiFc05Active.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CkBox_MdAsciiFc05Active.Name = "CkBox_MdAsciiFc05Active"
        Me.CkBox_MdAsciiFc05Active.Size = New System.Drawing.Size(92, 20)
        Me.CkBox_MdAsciiFc05Active.TabIndex = 92
        Me.CkBox_MdAsciiFc05Active.Text = "Continuous"
        Me.CkBox_MdAsciiFc05Active.UseVisualStyleBackColor = False
        Me.CkBox_MdAsciiFc05Active.Visible = False
        '
        'Btn_MdAsciiFc05On
        '
        Me.Btn_MdAsciiFc05On.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_MdAsciiFc05On.Location = New System.Drawing.Point(350, 60)
        Me.Btn_MdAsciiFc05On.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_MdAsciiFc05On.Name = "Btn_MdAsciiFc05On"
        Me.Btn_MdAsciiFc05On.Size = New System.Drawing.Size(70, 27)
        Me.Btn_MdAsciiFc05On.TabIndex = 91
        Me.Btn_MdAsciiFc05On.Text = "ON"
        Me.Btn_MdAsciiFc05On.UseVisualStyleBackColor = True
        '
        'Label146
        '
        Me.Label146.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label146.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label146.Location = New System.Drawing.Point(99, 456)
        Me.Label146.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(112, 26)
        Me.Label146.TabIndex = 90
        Me.Label146.Text = "Current times"
        Me.Label146.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label146.Visible = False
        '
        'Lbl_MdAsciiFc05RecordTimes
        '
        Me.Lbl_MdAsciiFc05RecordTimes.AutoSize = True
        Me.Lbl_MdAsciiFc05RecordTimes.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdAsciiFc05RecordTimes.Location = New System.Drawing.Point(12, 250)
        Me.Lbl_MdAsciiFc05RecordTimes.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdAsciiFc05RecordTimes.Name = "Lbl_MdAsciiFc05RecordTimes"
        Me.Lbl_MdAsciiFc05RecordTimes.Size = New System.Drawing.Size(69, 16)
        Me.Lbl_MdAsciiFc05RecordTimes.TabIndex = 88
        Me.Lbl_MdAsciiFc05RecordTimes.Text = "Frequency"
        Me.Lbl_MdAsciiFc05RecordTimes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_MdAsciiFc05RecordTimes.Visible = False
        '
        'Lbl_MdAsciiFc05OnOff
        '
        Me.Lbl_MdAsciiFc05OnOff.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdAsciiFc05OnOff.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MdAsciiFc05OnOff.Location = New System.Drawing.Point(350, 30)
        Me.Lbl_MdAsciiFc05OnOff.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdAsciiFc05OnOff.Name = "Lbl_MdAsciiFc05OnOff"
        Me.Lbl_MdAsciiFc05OnOff.Size = New System.Drawing.Size(148, 20)
        Me.Lbl_MdAsciiFc05OnOff.TabIndex = 83
        Me.Lbl_MdAsciiFc05OnOff.Text = "ON  /  OFF"
        Me.Lbl_MdAsciiFc05OnOff.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdAsciiFc05Address
        '
        Me.Lbl_MdAsciiFc05Address.AutoSize = True
        Me.Lbl_MdAsciiFc05Address.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdAsciiFc05Address.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MdAsciiFc05Address.Location = New System.Drawing.Point(272, 30)
        Me.Lbl_MdAsciiFc05Address.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdAsciiFc05Address.Name = "Lbl_MdAsciiFc05Address"
        Me.Lbl_MdAsciiFc05Address.Size = New System.Drawing.Size(56, 16)
        Me.Lbl_MdAsciiFc05Address.TabIndex = 82
        Me.Lbl_MdAsciiFc05Address.Text = "Address"
        Me.Lbl_MdAsciiFc05Address.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdAsciiFc05Function
        '
        Me.Lbl_MdAsciiFc05Function.AutoSize = True
        Me.Lbl_MdAsciiFc05Function.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdAsciiFc05Function.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MdAsciiFc05Function.Location = New System.Drawing.Point(194, 30)
        Me.Lbl_MdAsciiFc05Function.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdAsciiFc05Function.Name = "Lbl_MdAsciiFc05Function"
        Me.Lbl_MdAsciiFc05Function.Size = New System.Drawing.Size(38, 16)
        Me.Lbl_MdAsciiFc05Function.TabIndex = 81
        Me.Lbl_MdAsciiFc05Function.Text = "Code"
        Me.Lbl_MdAsciiFc05Function.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdAsciiFc05Station
        '
        Me.Lbl_MdAsciiFc05Station.AutoSize = True
        Me.Lbl_MdAsciiFc05Station.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdAsciiFc05Station.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MdAsciiFc05Station.Location = New System.Drawing.Point(117, 30)
        Me.Lbl_MdAsciiFc05Station.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdAsciiFc05Station.Name = "Lbl_MdAsciiFc05Station"
        Me.Lbl_MdAsciiFc05Station.Size = New System.Drawing.Size(49, 16)
        Me.Lbl_MdAsciiFc05Station.TabIndex = 80
        Me.Lbl_MdAsciiFc05Station.Text = "Station"
        Me.Lbl_MdAsciiFc05Station.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Txt_MdAsciiFc05Function
        '
        Me.Txt_MdAsciiFc05Function.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdAsciiFc05Function.Location = New System.Drawing.Point(194, 60)
        Me.Txt_MdAsciiFc05Function.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdAsciiFc05Function.Name = "Txt_MdAsciiFc05Function"
        Me.Txt_MdAsciiFc05Function.ReadOnly = True
        Me.Txt_MdAsciiFc05Function.Size = New System.Drawing.Size(71, 22)
        Me.Txt_MdAsciiFc05Function.TabIndex = 75
        Me.Txt_MdAsciiFc05Function.Text = "05"
        Me.Txt_MdAsciiFc05Function.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Btn_MdAsciiFc05ClearDgv
        '
        Me.Btn_MdAsciiFc05ClearDgv.AutoSize = True
        Me.Btn_MdAsciiFc05ClearDgv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_MdAsciiFc05ClearDgv.Location = New System.Drawing.Point(700, 406)
        Me.Btn_MdAsciiFc05ClearDgv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_MdAsciiFc05ClearDgv.Name = "Btn_MdAsciiFc05ClearDgv"
        Me.Btn_MdAsciiFc05ClearDgv.Size = New System.Drawing.Size(93, 26)
        Me.Btn_MdAsciiFc05ClearDgv.TabIndex = 71
        Me.Btn_MdAsciiFc05ClearDgv.Text = "Clear Record"
        Me.Btn_MdAsciiFc05ClearDgv.UseVisualStyleBackColor = True
        Me.Btn_MdAsciiFc05ClearDgv.Visible = False
        '
        'Btn_MdAsciiFc05
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Btn_MdAsciiFc05.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.Btn_MdAsciiFc05.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
    End Sub


End Class
