Partial Class Form_08_MitsubishiFX
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TabControl_base.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl_base.Controls.Add(Me.TabPage_FX)
        Me.TabControl_base.Controls.Add(Me.TabPage_Specification)
        Me.TabControl_base.Controls.Add(Me.TabPage_ComportAllMode)
        Me.TabControl_base.Location = New System.Drawing.Point(0, 0)
        Me.TabControl_base.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabControl_base.Name = "TabControl_base"
        Me.TabControl_base.SelectedIndex = 0
        Me.TabControl_base.Size = New System.Drawing.Size(735, 625)
        Me.TabControl_base.TabIndex = 1
        '
        'TabPage_FX
        '
        Me.TabPage_FX.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_FX.Controls.Add(Me.TabControl1)
        Me.TabPage_FX.Controls.Add(Me.GroupBox_Setup)
        Me.TabPage_FX.Controls.Add(Me.Txt_PcHaveComPort)
        Me.TabPage_FX.Controls.Add(Me.Btn_refresh_comport)
        Me.TabPage_FX.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_FX.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPage_FX.Name = "TabPage_FX"
        Me.TabPage_FX.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPage_FX.Size = New System.Drawing.Size(727, 596)
        Me.TabPage_FX.TabIndex = 1
        Me.TabPage_FX.Text = "Mitsubishi FX  "
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage_FxReadS)
        Me.TabControl1.Controls.Add(Me.TabPage_FxReadX)
        Me.TabControl1.Controls.Add(Me.TabPage_FxReadY)
        Me.TabControl1.Controls.Add(Me.TabPage_FxReadT)
        Me.TabControl1.Controls.Add(Me.TabPage_FxReadM)
        Me.TabControl1.Controls.Add(Me.TabPage_FxReadC)
        Me.TabControl1.Controls.Add(Me.TabPage_FxReadSM)
        Me.TabControl1.Controls.Add(Me.TabPage_FxReadTEV)
        Me.TabControl1.Controls.Add(Me.TabPage_FxReadCEV)
        Me.TabControl1.Controls.Add(Me.TabPage_FxReadCCEV)
        Me.TabControl1.Controls.Add(Me.TabPage_FXReadD8000)
        Me.TabControl1.Controls.Add(Me.TabPage_FxReadD)
        Me.TabControl1.Controls.Add(Me.TabPage_FXReadR)
        Me.TabControl1.Controls.Add(Me.TabPage_FxWriteY)
        Me.TabControl1.Controls.Add(Me.TabPage_FxWriteM)
        Me.TabControl1.Controls.Add(Me.TabPage_FxWriteD)
        Me.TabControl1.Controls.Add(Me.TabPage_FxWriteT)
        Me.TabControl1.Controls.Add(Me.TabPage_FxWriteC)
        Me.TabControl1.DrawMode = System.Windows.Forms.TabDrawMode.OwnerDrawFixed
        Me.TabControl1.Location = New System.Drawing.Point(4, 110)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(715, 486)
        Me.TabControl1.TabIndex = 76
        Me.TabControl1.Visible = False
        '
        'TabPage_FxReadS
        '
        Me.TabPage_FxReadS.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_FxReadS.Controls.Add(Me.GpBox_RtuFc01)
        Me.TabPage_FxReadS.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_FxReadS.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPage_FxReadS.Name = "TabPage_FxReadS"
        Me.TabPage_FxReadS.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPage_FxReadS.Size = New System.Drawing.Size(707, 457)
        Me.TabPage_FxReadS.TabIndex = 1
        '
        'GpBox_RtuFc01
        '
        Me.GpBox_RtuFc01.BackColor = System.Drawing.SystemColors.Control
        Me.GpBox_RtuFc01.Controls.Add(Me.CkBox_MdRtuFc01AutoSaveCsv)
        Me.GpBox_RtuFc01.Controls.Add(Me.NmrUD_MdRtuFc01RecordTimes)
        Me.GpBox_RtuFc01.Controls.Add(Me.RdBtn_MdRtuFc01Down)
        Me.GpBox_RtuFc01.Controls.Add(Me.RdBtn_MdRtuFc01Up)
        Me.GpBox_RtuFc01.Controls.Add(Me.Lbl_MdRtuFc01SamplingSec)
        Me.GpBox_RtuFc01.Controls.Add(Me.NmrUD_MdRtuFc01SamplingSec)
        Me.GpBox_RtuFc01.Controls.Add(Me.Txt_FXReadSSSaveFileName)
        Me.GpBox_RtuFc01.Controls.Add(Me.Btn_MdRtuFc01SaveCsv)
        Me.GpBox_RtuFc01.Controls.Add(Me.NmrUD_MdRtuFc01Qty)
        Me.GpBox_RtuFc01.Controls.Add(Me.NmrUD_MdRtuFc01Address)
        Me.GpBox_RtuFc01.Controls.Add(Me.NmrUD_MdRtuFc01Station)
        Me.GpBox_RtuFc01.Controls.Add(Me.Txt_RtuFc01ReceiMsg)
        Me.GpBox_RtuFc01.Controls.Add(Me.Txt_RtuFc01SendMsg)
        Me.GpBox_RtuFc01.Controls.Add(Me.CkBox_MdRtuFc01Active)
        Me.GpBox_RtuFc01.Controls.Add(Me.Btn_MdRtuFc01Read)
        Me.GpBox_RtuFc01.Controls.Add(Me.Lbl_MdRtuFc01RecordTimesCurrently)
        Me.GpBox_RtuFc01.Controls.Add(Me.Lbl_MdRtuFc01RecordTimes)
        Me.GpBox_RtuFc01.Controls.Add(Me.Lbl_MdRtuFc01Qty)
        Me.GpBox_RtuFc01.Controls.Add(Me.Lbl_MdRtuFc01Address)
        Me.GpBox_RtuFc01.Controls.Add(Me.Lbl_MdRtuFc01Function)
        Me.GpBox_RtuFc01.Controls.Add(Me.Lbl_MdRtuFc01Station)
        Me.GpBox_RtuFc01.Controls.Add(Me.Txt_MdRtuFc01Function)
        Me.GpBox_RtuFc01.Controls.Add(Me.Btn_MdRtuFc01ClearDgv)
        Me.GpBox_RtuFc01.Controls.Add(Me.Dgv_MdRtuFc01)
        Me.GpBox_RtuFc01.Controls.Add(Me.CkBox_MdRtuFc01Log)
        Me.GpBox_RtuFc01.Controls.Add(Me.Txt_MdRtuFc01Result1)
        Me.GpBox_RtuFc01.Location = New System.Drawing.Point(12, 15)
        Me.GpBox_RtuFc01.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GpBox_RtuFc01.Name = "GpBox_RtuFc01"
        Me.GpBox_RtuFc01.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GpBox_RtuFc01.Size = New System.Drawing.Size(800, 522)
        Me.GpBox_RtuFc01.TabIndex = 71
        Me.GpBox_RtuFc01.TabStop = False
        Me.GpBox_RtuFc01.Text = "Read S"
        Me.GpBox_RtuFc01.Visible = False
        '
        'CkBox_MdRtuFc01AutoSaveCsv
        '
        Me.CkBox_MdRtuFc01AutoSaveCsv.AutoSize = True
        Me.CkBox_MdRtuFc01AutoSaveCsv.BackColor = System.Drawing.Color.Silver
        Me.CkBox_MdRtuFc01AutoSaveCsv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkBox_MdRtuFc01AutoSaveCsv.Location = New System.Drawing.Point(45, 436)
        Me.CkBox_MdRtuFc01AutoSaveCsv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CkBox_MdRtuFc01AutoSaveCsv.Name = "CkBox_MdRtuFc01AutoSaveCsv"
        Me.CkBox_MdRtuFc01AutoSaveCsv.Size = New System.Drawing.Size(91, 20)
        Me.CkBox_MdRtuFc01AutoSaveCsv.TabIndex = 144
        Me.CkBox_MdRtuFc01AutoSaveCsv.Text = "自動存檔"
        Me.CkBox_MdRtuFc01AutoSaveCsv.UseVisualStyleBackColor = False
        '
        'NmrUD_MdRtuFc01RecordTimes
        '
        Me.NmrUD_MdRtuFc01RecordTimes.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdRtuFc01RecordTimes.Location = New System.Drawing.Point(12, 275)
        Me.NmrUD_MdRtuFc01RecordTimes.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdRtuFc01RecordTimes.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.NmrUD_MdRtuFc01RecordTimes.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_MdRtuFc01RecordTimes.Name = "NmrUD_MdRtuFc01RecordTimes"
        Me.NmrUD_MdRtuFc01RecordTimes.Size = New System.Drawing.Size(58, 22)
        Me.NmrUD_MdRtuFc01RecordTimes.TabIndex = 143
        Me.NmrUD_MdRtuFc01RecordTimes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdRtuFc01RecordTimes.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'RdBtn_MdRtuFc01Down
        '
        Me.RdBtn_MdRtuFc01Down.AutoSize = True
        Me.RdBtn_MdRtuFc01Down.BackColor = System.Drawing.SystemColors.Control
        Me.RdBtn_MdRtuFc01Down.Checked = True
        Me.RdBtn_MdRtuFc01Down.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RdBtn_MdRtuFc01Down.Location = New System.Drawing.Point(12, 410)
        Me.RdBtn_MdRtuFc01Down.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.RdBtn_MdRtuFc01Down.Name = "RdBtn_MdRtuFc01Down"
        Me.RdBtn_MdRtuFc01Down.Size = New System.Drawing.Size(94, 20)
        Me.RdBtn_MdRtuFc01Down.TabIndex = 142
        Me.RdBtn_MdRtuFc01Down.TabStop = True
        Me.RdBtn_MdRtuFc01Down.Text = "最新 置底"
        Me.RdBtn_MdRtuFc01Down.UseVisualStyleBackColor = False
        '
        'RdBtn_MdRtuFc01Up
        '
        Me.RdBtn_MdRtuFc01Up.AutoSize = True
        Me.RdBtn_MdRtuFc01Up.BackColor = System.Drawing.SystemColors.Control
        Me.RdBtn_MdRtuFc01Up.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RdBtn_MdRtuFc01Up.Location = New System.Drawing.Point(12, 100)
        Me.RdBtn_MdRtuFc01Up.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.RdBtn_MdRtuFc01Up.Name = "RdBtn_MdRtuFc01Up"
        Me.RdBtn_MdRtuFc01Up.Size = New System.Drawing.Size(94, 20)
        Me.RdBtn_MdRtuFc01Up.TabIndex = 141
        Me.RdBtn_MdRtuFc01Up.Text = "最新 置頂"
        Me.RdBtn_MdRtuFc01Up.UseVisualStyleBackColor = False
        '
        'Lbl_MdRtuFc01SamplingSec
        '
        Me.Lbl_MdRtuFc01SamplingSec.AutoSize = True
        Me.Lbl_MdRtuFc01SamplingSec.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdRtuFc01SamplingSec.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MdRtuFc01SamplingSec.Location = New System.Drawing.Point(12, 325)
        Me.Lbl_MdRtuFc01SamplingSec.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdRtuFc01SamplingSec.Name = "Lbl_MdRtuFc01SamplingSec"
        Me.Lbl_MdRtuFc01SamplingSec.Size = New System.Drawing.Size(76, 16)
        Me.Lbl_MdRtuFc01SamplingSec.TabIndex = 140
        Me.Lbl_MdRtuFc01SamplingSec.Text = "間隔 秒數"
        Me.Lbl_MdRtuFc01SamplingSec.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NmrUD_MdRtuFc01SamplingSec
        '
        Me.NmrUD_MdRtuFc01SamplingSec.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdRtuFc01SamplingSec.Location = New System.Drawing.Point(12, 350)
        Me.NmrUD_MdRtuFc01SamplingSec.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdRtuFc01SamplingSec.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NmrUD_MdRtuFc01SamplingSec.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_MdRtuFc01SamplingSec.Name = "NmrUD_MdRtuFc01SamplingSec"
        Me.NmrUD_MdRtuFc01SamplingSec.Size = New System.Drawing.Size(58, 22)
        Me.NmrUD_MdRtuFc01SamplingSec.TabIndex = 139
        Me.NmrUD_MdRtuFc01SamplingSec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdRtuFc01SamplingSec.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Txt_FXReadSSSaveFileName
        '
        Me.Txt_FXReadSSSaveFileName.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FXReadSSSaveFileName.Location = New System.Drawing.Point(122, 436)
        Me.Txt_FXReadSSSaveFileName.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FXReadSSSaveFileName.Name = "Txt_FXReadSSSaveFileName"
        Me.Txt_FXReadSSSaveFileName.ReadOnly = True
        Me.Txt_FXReadSSSaveFileName.Size = New System.Drawing.Size(296, 22)
        Me.Txt_FXReadSSSaveFileName.TabIndex = 128
        Me.Txt_FXReadSSSaveFileName.Text = "FX_Read_S_YYYYMMDD_hhmmss.CSV"
        '
        'Btn_MdRtuFc01SaveCsv
        '
        Me.Btn_MdRtuFc01SaveCsv.AutoSize = True
        Me.Btn_MdRtuFc01SaveCsv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_MdRtuFc01SaveCsv.Location = New System.Drawing.Point(433, 436)
        Me.Btn_MdRtuFc01SaveCsv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_MdRtuFc01SaveCsv.Name = "Btn_MdRtuFc01SaveCsv"
        Me.Btn_MdRtuFc01SaveCsv.Size = New System.Drawing.Size(97, 30)
        Me.Btn_MdRtuFc01SaveCsv.TabIndex = 127
        Me.Btn_MdRtuFc01SaveCsv.Text = "Save to CSV"
        Me.Btn_MdRtuFc01SaveCsv.UseVisualStyleBackColor = True
        '
        'NmrUD_MdRtuFc01Qty
        '
        Me.NmrUD_MdRtuFc01Qty.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdRtuFc01Qty.Location = New System.Drawing.Point(350, 50)
        Me.NmrUD_MdRtuFc01Qty.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdRtuFc01Qty.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NmrUD_MdRtuFc01Qty.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_MdRtuFc01Qty.Name = "NmrUD_MdRtuFc01Qty"
        Me.NmrUD_MdRtuFc01Qty.Size = New System.Drawing.Size(62, 22)
        Me.NmrUD_MdRtuFc01Qty.TabIndex = 100
        Me.NmrUD_MdRtuFc01Qty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdRtuFc01Qty.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NmrUD_MdRtuFc01Address
        '
        Me.NmrUD_MdRtuFc01Address.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdRtuFc01Address.Location = New System.Drawing.Point(272, 50)
        Me.NmrUD_MdRtuFc01Address.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdRtuFc01Address.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NmrUD_MdRtuFc01Address.Name = "NmrUD_MdRtuFc01Address"
        Me.NmrUD_MdRtuFc01Address.Size = New System.Drawing.Size(62, 22)
        Me.NmrUD_MdRtuFc01Address.TabIndex = 99
        Me.NmrUD_MdRtuFc01Address.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NmrUD_MdRtuFc01Station
        '
        Me.NmrUD_MdRtuFc01Station.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdRtuFc01Station.Location = New System.Drawing.Point(117, 50)
        Me.NmrUD_MdRtuFc01Station.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdRtuFc01Station.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NmrUD_MdRtuFc01Station.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_MdRtuFc01Station.Name = "NmrUD_MdRtuFc01Station"
        Me.NmrUD_MdRtuFc01Station.Size = New System.Drawing.Size(62, 22)
        Me.NmrUD_MdRtuFc01Station.TabIndex = 98
        Me.NmrUD_MdRtuFc01Station.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdRtuFc01Station.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Txt_RtuFc01ReceiMsg
        '
        Me.Txt_RtuFc01ReceiMsg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_RtuFc01ReceiMsg.Location = New System.Drawing.Point(14, 480)
        Me.Txt_RtuFc01ReceiMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_RtuFc01ReceiMsg.Name = "Txt_RtuFc01ReceiMsg"
        Me.Txt_RtuFc01ReceiMsg.ReadOnly = True
        Me.Txt_RtuFc01ReceiMsg.Size = New System.Drawing.Size(701, 22)
        Me.Txt_RtuFc01ReceiMsg.TabIndex = 94
        '
        'Txt_RtuFc01SendMsg
        '
        Me.Txt_RtuFc01SendMsg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_RtuFc01SendMsg.Location = New System.Drawing.Point(25, 464)
        Me.Txt_RtuFc01SendMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_RtuFc01SendMsg.Name = "Txt_RtuFc01SendMsg"
        Me.Txt_RtuFc01SendMsg.ReadOnly = True
        Me.Txt_RtuFc01SendMsg.Size = New System.Drawing.Size(701, 22)
        Me.Txt_RtuFc01SendMsg.TabIndex = 93
        '
        'CkBox_MdRtuFc01Active
        '
        Me.CkBox_MdRtuFc01Active.AutoSize = True
        Me.CkBox_MdRtuFc01Active.BackColor = System.Drawing.Color.Silver
        Me.CkBox_MdRtuFc01Active.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkBox_MdRtuFc01Active.Location = New System.Drawing.Point(12, 150)
        Me.CkBox_MdRtuFc01Active.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CkBox_MdRtuFc01Active.Name = "CkBox_MdRtuFc01Active"
        Me.CkBox_MdRtuFc01Active.Size = New System.Drawing.Size(95, 20)
        Me.CkBox_MdRtuFc01Active.TabIndex = 92
        Me.CkBox_MdRtuFc01Active.Text = "連續         "
        Me.CkBox_MdRtuFc01Active.UseVisualStyleBackColor = False
        '
        'Btn_MdRtuFc01Read
        '
        Me.Btn_MdRtuFc01Read.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_MdRtuFc01Read.Location = New System.Drawing.Point(428, 50)
        Me.Btn_MdRtuFc01Read.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_MdRtuFc01Read.Name = "Btn_MdRtuFc01Read"
        Me.Btn_MdRtuFc01Read.Size = New System.Drawing.Size(62, 26)
        Me.Btn_MdRtuFc01Read.TabIndex = 91
        Me.Btn_MdRtuFc01Read.Text = "讀取資料"
        Me.Btn_MdRtuFc01Read.UseVisualStyleBackColor = True
        '
        'Lbl_MdRtuFc01RecordTimesCurrently
        '
        Me.Lbl_MdRtuFc01RecordTimesCurrently.AutoSize = True
        Me.Lbl_MdRtuFc01RecordTimesCurrently.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdRtuFc01RecordTimesCurrently.Location = New System.Drawing.Point(720, 450)
        Me.Lbl_MdRtuFc01RecordTimesCurrently.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdRtuFc01RecordTimesCurrently.Name = "Lbl_MdRtuFc01RecordTimesCurrently"
        Me.Lbl_MdRtuFc01RecordTimesCurrently.Size = New System.Drawing.Size(72, 16)
        Me.Lbl_MdRtuFc01RecordTimesCurrently.TabIndex = 90
        Me.Lbl_MdRtuFc01RecordTimesCurrently.Text = "目前次數"
        Me.Lbl_MdRtuFc01RecordTimesCurrently.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_MdRtuFc01RecordTimesCurrently.Visible = False
        '
        'Lbl_MdRtuFc01RecordTimes
        '
        Me.Lbl_MdRtuFc01RecordTimes.AutoSize = True
        Me.Lbl_MdRtuFc01RecordTimes.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdRtuFc01RecordTimes.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MdRtuFc01RecordTimes.Location = New System.Drawing.Point(12, 250)
        Me.Lbl_MdRtuFc01RecordTimes.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdRtuFc01RecordTimes.Name = "Lbl_MdRtuFc01RecordTimes"
        Me.Lbl_MdRtuFc01RecordTimes.Size = New System.Drawing.Size(76, 16)
        Me.Lbl_MdRtuFc01RecordTimes.TabIndex = 88
        Me.Lbl_MdRtuFc01RecordTimes.Text = "連續 次數"
        Me.Lbl_MdRtuFc01RecordTimes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdRtuFc01Qty
        '
        Me.Lbl_MdRtuFc01Qty.AutoSize = True
        Me.Lbl_MdRtuFc01Qty.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdRtuFc01Qty.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MdRtuFc01Qty.Location = New System.Drawing.Point(350, 30)
        Me.Lbl_MdRtuFc01Qty.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdRtuFc01Qty.Name = "Lbl_MdRtuFc01Qty"
        Me.Lbl_MdRtuFc01Qty.Size = New System.Drawing.Size(72, 16)
        Me.Lbl_MdRtuFc01Qty.TabIndex = 83
        Me.Lbl_MdRtuFc01Qty.Text = "接收數量"
        Me.Lbl_MdRtuFc01Qty.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdRtuFc01Address
        '
        Me.Lbl_MdRtuFc01Address.AutoSize = True
        Me.Lbl_MdRtuFc01Address.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdRtuFc01Address.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MdRtuFc01Address.Location = New System.Drawing.Point(272, 30)
        Me.Lbl_MdRtuFc01Address.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdRtuFc01Address.Name = "Lbl_MdRtuFc01Address"
        Me.Lbl_MdRtuFc01Address.Size = New System.Drawing.Size(56, 16)
        Me.Lbl_MdRtuFc01Address.TabIndex = 82
        Me.Lbl_MdRtuFc01Address.Text = "Address"
        Me.Lbl_MdRtuFc01Address.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdRtuFc01Function
        '
        Me.Lbl_MdRtuFc01Function.AutoSize = True
        Me.Lbl_MdRtuFc01Function.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdRtuFc01Function.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MdRtuFc01Function.Location = New System.Drawing.Point(194, 30)
        Me.Lbl_MdRtuFc01Function.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdRtuFc01Function.Name = "Lbl_MdRtuFc01Function"
        Me.Lbl_MdRtuFc01Function.Size = New System.Drawing.Size(40, 16)
        Me.Lbl_MdRtuFc01Function.TabIndex = 81
        Me.Lbl_MdRtuFc01Function.Text = "功能"
        Me.Lbl_MdRtuFc01Function.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdRtuFc01Station
        '
        Me.Lbl_MdRtuFc01Station.AutoSize = True
        Me.Lbl_MdRtuFc01Station.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdRtuFc01Station.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MdRtuFc01Station.Location = New System.Drawing.Point(117, 30)
        Me.Lbl_MdRtuFc01Station.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdRtuFc01Station.Name = "Lbl_MdRtuFc01Station"
        Me.Lbl_MdRtuFc01Station.Size = New System.Drawing.Size(40, 16)
        Me.Lbl_MdRtuFc01Station.TabIndex = 80
        Me.Lbl_MdRtuFc01Station.Text = "站號"
        Me.Lbl_MdRtuFc01Station.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Txt_MdRtuFc01Function
        '
        Me.Txt_MdRtuFc01Function.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdRtuFc01Function.Location = New System.Drawing.Point(194, 50)
        Me.Txt_MdRtuFc01Function.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdRtuFc01Function.Name = "Txt_MdRtuFc01Function"
        Me.Txt_MdRtuFc01Function.ReadOnly = True
        Me.Txt_MdRtuFc01Function.Size = New System.Drawing.Size(63, 22)
        Me.Txt_MdRtuFc01Function.TabIndex = 75
        Me.Txt_MdRtuFc01Function.Text = "01"
        Me.Txt_MdRtuFc01Function.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Btn_MdRtuFc01ClearDgv
        '
        Me.Btn_MdRtuFc01ClearDgv.AutoSize = True
        Me.Btn_MdRtuFc01ClearDgv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_MdRtuFc01ClearDgv.Location = New System.Drawing.Point(527, 436)
        Me.Btn_MdRtuFc01ClearDgv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_MdRtuFc01ClearDgv.Name = "Btn_MdRtuFc01ClearDgv"
        Me.Btn_MdRtuFc01ClearDgv.Size = New System.Drawing.Size(100, 30)
        Me.Btn_MdRtuFc01ClearDgv.TabIndex = 71
        Me.Btn_MdRtuFc01ClearDgv.Text = "Clear Record"
        Me.Btn_MdRtuFc01ClearDgv.UseVisualStyleBackColor = True
        '
        'Dgv_MdRtuFc01
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Dgv_MdRtuFc01.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.Dgv_MdRtuFc01.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_MdRtuFc01.DefaultCellStyle = DataGridViewCellStyle2
        Me.Dgv_MdRtuFc01.Location = New System.Drawing.Point(76, 100)
        Me.Dgv_MdRtuFc01.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Dgv_MdRtuFc01.Name = "Dgv_MdRtuFc01"
        Me.Dgv_MdRtuFc01.RowTemplate.Height = 24
        Me.Dgv_MdRtuFc01.Size = New System.Drawing.Size(615, 330)
        Me.Dgv_MdRtuFc01.TabIndex = 70
        '
        'CkBox_MdRtuFc01Log
        '
        Me.CkBox_MdRtuFc01Log.AutoSize = True
        Me.CkBox_MdRtuFc01Log.BackColor = System.Drawing.Color.Silver
        Me.CkBox_MdRtuFc01Log.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkBox_MdRtuFc01Log.Location = New System.Drawing.Point(12, 175)
        Me.CkBox_MdRtuFc01Log.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CkBox_MdRtuFc01Log.Name = "CkBox_MdRtuFc01Log"
        Me.CkBox_MdRtuFc01Log.Size = New System.Drawing.Size(95, 20)
        Me.CkBox_MdRtuFc01Log.TabIndex = 8
        Me.CkBox_MdRtuFc01Log.Text = "連續 紀錄"
        Me.CkBox_MdRtuFc01Log.UseVisualStyleBackColor = False
        '
        'Txt_MdRtuFc01Result1
        '
        Me.Txt_MdRtuFc01Result1.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdRtuFc01Result1.Location = New System.Drawing.Point(700, 30)
        Me.Txt_MdRtuFc01Result1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdRtuFc01Result1.Multiline = True
        Me.Txt_MdRtuFc01Result1.Name = "Txt_MdRtuFc01Result1"
        Me.Txt_MdRtuFc01Result1.ReadOnly = True
        Me.Txt_MdRtuFc01Result1.Size = New System.Drawing.Size(78, 49)
        Me.Txt_MdRtuFc01Result1.TabIndex = 95
        Me.Txt_MdRtuFc01Result1.Visible = False
        '
        'TabPage_FxReadX
        '
        Me.TabPage_FxReadX.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_FxReadX.Controls.Add(Me.GpBox_MdRtuFc02)
        Me.TabPage_FxReadX.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_FxReadX.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPage_FxReadX.Name = "TabPage_FxReadX"
        Me.TabPage_FxReadX.Size = New System.Drawing.Size(707, 457)
        Me.TabPage_FxReadX.TabIndex = 2
        Me.TabPage_FxReadX.Text = "   X   "
        '
        'GpBox_MdRtuFc02
        '
        Me.GpBox_MdRtuFc02.BackColor = System.Drawing.SystemColors.Control
        Me.GpBox_MdRtuFc02.Controls.Add(Me.Txt_XXnumber)
        Me.GpBox_MdRtuFc02.Controls.Add(Me.Txt_Receive2_XX)
        Me.GpBox_MdRtuFc02.Controls.Add(Me.Txt_Receive_XX)
        Me.GpBox_MdRtuFc02.Controls.Add(Me.Txt_send_XX)
        Me.GpBox_MdRtuFc02.Controls.Add(Me.Txt_FX_CheckSum_XX)
        Me.GpBox_MdRtuFc02.Controls.Add(Me.Label25)
        Me.GpBox_MdRtuFc02.Controls.Add(Me.Label26)
        Me.GpBox_MdRtuFc02.Controls.Add(Me.Txt_FX_ETX_XX)
        Me.GpBox_MdRtuFc02.Controls.Add(Me.Label24)
        Me.GpBox_MdRtuFc02.Controls.Add(Me.Txt_FX_STX_XX)
        Me.GpBox_MdRtuFc02.Controls.Add(Me.NmrUD_MdRtuFc02RecordTimes)
        Me.GpBox_MdRtuFc02.Controls.Add(Me.CkBox_MdRtuFc02AutoSaveCsv)
        Me.GpBox_MdRtuFc02.Controls.Add(Me.RdBtn_FXReadXXDown)
        Me.GpBox_MdRtuFc02.Controls.Add(Me.RdBtn_FXReadXXUp)
        Me.GpBox_MdRtuFc02.Controls.Add(Me.Lbl_MdRtuFc02SamplingSec)
        Me.GpBox_MdRtuFc02.Controls.Add(Me.NmrUD_FXReadXXSamplingSec)
        Me.GpBox_MdRtuFc02.Controls.Add(Me.Txt_FXReadXXSaveFileName)
        Me.GpBox_MdRtuFc02.Controls.Add(Me.Btn_MdRtuFc02SaveCsv)
        Me.GpBox_MdRtuFc02.Controls.Add(Me.NmrUD_FX_qty_XX)
        Me.GpBox_MdRtuFc02.Controls.Add(Me.NmrUD_FX_Address_XX)
        Me.GpBox_MdRtuFc02.Controls.Add(Me.Txt_MdRtuFc02Result1)
        Me.GpBox_MdRtuFc02.Controls.Add(Me.Txt_MdRtuFc02ReceiMsg)
        Me.GpBox_MdRtuFc02.Controls.Add(Me.Txt_MdRtuFc02SendMsg)
        Me.GpBox_MdRtuFc02.Controls.Add(Me.Btn_FX_Read_XX)
        Me.GpBox_MdRtuFc02.Controls.Add(Me.Lbl_FXReadXXRecordTimesCurrently)
        Me.GpBox_MdRtuFc02.Controls.Add(Me.Lbl_MdRtuFc02RecordTimes)
        Me.GpBox_MdRtuFc02.Controls.Add(Me.Lbl_MdRtuFc02Qty)
        Me.GpBox_MdRtuFc02.Controls.Add(Me.Lbl_MdRtuFc02Address)
        Me.GpBox_MdRtuFc02.Controls.Add(Me.Lbl_MdRtuFc02Function)
        Me.GpBox_MdRtuFc02.Controls.Add(Me.Txt_FX_Read_XX)
        Me.GpBox_MdRtuFc02.Controls.Add(Me.Btn_FXReadXX_ClearDgv)
        Me.GpBox_MdRtuFc02.Controls.Add(Me.Dgv_FXReadXX)
        Me.GpBox_MdRtuFc02.Controls.Add(Me.CheckBox_FXReadYY_Log)
        Me.GpBox_MdRtuFc02.Controls.Add(Me.CheckBox_FXReadXX_Active)
        Me.GpBox_MdRtuFc02.Location = New System.Drawing.Point(8, 10)
        Me.GpBox_MdRtuFc02.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GpBox_MdRtuFc02.Name = "GpBox_MdRtuFc02"
        Me.GpBox_MdRtuFc02.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GpBox_MdRtuFc02.Size = New System.Drawing.Size(700, 450)
        Me.GpBox_MdRtuFc02.TabIndex = 72
        Me.GpBox_MdRtuFc02.TabStop = False
        Me.GpBox_MdRtuFc02.Text = "Read X"
        '
        'Txt_XXnumber
        '
        Me.Txt_XXnumber.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_XXnumber.Location = New System.Drawing.Point(360, 72)
        Me.Txt_XXnumber.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_XXnumber.MaxLength = 2000
        Me.Txt_XXnumber.Name = "Txt_XXnumber"
        Me.Txt_XXnumber.Size = New System.Drawing.Size(72, 22)
        Me.Txt_XXnumber.TabIndex = 175
        Me.Txt_XXnumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_XXnumber.Visible = False
        '
        'Txt_Receive2_XX
        '
        Me.Txt_Receive2_XX.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Receive2_XX.Location = New System.Drawing.Point(410, 63)
        Me.Txt_Receive2_XX.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_Receive2_XX.Name = "Txt_Receive2_XX"
        Me.Txt_Receive2_XX.Size = New System.Drawing.Size(251, 22)
        Me.Txt_Receive2_XX.TabIndex = 174
        Me.Txt_Receive2_XX.Visible = False
        '
        'Txt_Receive_XX
        '
        Me.Txt_Receive_XX.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Receive_XX.Location = New System.Drawing.Point(410, 40)
        Me.Txt_Receive_XX.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_Receive_XX.MaxLength = 2000
        Me.Txt_Receive_XX.Name = "Txt_Receive_XX"
        Me.Txt_Receive_XX.Size = New System.Drawing.Size(251, 22)
        Me.Txt_Receive_XX.TabIndex = 173
        Me.Txt_Receive_XX.Visible = False
        '
        'Txt_send_XX
        '
        Me.Txt_send_XX.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_send_XX.Location = New System.Drawing.Point(410, 18)
        Me.Txt_send_XX.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_send_XX.MaxLength = 2000
        Me.Txt_send_XX.Name = "Txt_send_XX"
        Me.Txt_send_XX.Size = New System.Drawing.Size(251, 22)
        Me.Txt_send_XX.TabIndex = 172
        Me.Txt_send_XX.Visible = False
        '
        'Txt_FX_CheckSum_XX
        '
        Me.Txt_FX_CheckSum_XX.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX_CheckSum_XX.Location = New System.Drawing.Point(319, 44)
        Me.Txt_FX_CheckSum_XX.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX_CheckSum_XX.MaxLength = 2000
        Me.Txt_FX_CheckSum_XX.Name = "Txt_FX_CheckSum_XX"
        Me.Txt_FX_CheckSum_XX.Size = New System.Drawing.Size(72, 22)
        Me.Txt_FX_CheckSum_XX.TabIndex = 171
        Me.Txt_FX_CheckSum_XX.Visible = False
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.SystemColors.Control
        Me.Label25.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(321, 23)
        Me.Label25.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(72, 16)
        Me.Label25.TabIndex = 170
        Me.Label25.Text = "CheckSum"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label25.Visible = False
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.SystemColors.Control
        Me.Label26.Location = New System.Drawing.Point(269, 23)
        Me.Label26.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(40, 16)
        Me.Label26.TabIndex = 169
        Me.Label26.Text = "尾碼"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label26.Visible = False
        '
        'Txt_FX_ETX_XX
        '
        Me.Txt_FX_ETX_XX.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Txt_FX_ETX_XX.Location = New System.Drawing.Point(264, 44)
        Me.Txt_FX_ETX_XX.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX_ETX_XX.Name = "Txt_FX_ETX_XX"
        Me.Txt_FX_ETX_XX.ReadOnly = True
        Me.Txt_FX_ETX_XX.Size = New System.Drawing.Size(37, 27)
        Me.Txt_FX_ETX_XX.TabIndex = 168
        Me.Txt_FX_ETX_XX.Text = "03"
        Me.Txt_FX_ETX_XX.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_FX_ETX_XX.Visible = False
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.SystemColors.Control
        Me.Label24.Location = New System.Drawing.Point(26, 23)
        Me.Label24.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(40, 16)
        Me.Label24.TabIndex = 163
        Me.Label24.Text = "頭碼"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label24.Visible = False
        '
        'Txt_FX_STX_XX
        '
        Me.Txt_FX_STX_XX.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_FX_STX_XX.Enabled = False
        Me.Txt_FX_STX_XX.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX_STX_XX.Location = New System.Drawing.Point(29, 44)
        Me.Txt_FX_STX_XX.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX_STX_XX.Name = "Txt_FX_STX_XX"
        Me.Txt_FX_STX_XX.Size = New System.Drawing.Size(33, 26)
        Me.Txt_FX_STX_XX.TabIndex = 162
        Me.Txt_FX_STX_XX.Text = "02"
        Me.Txt_FX_STX_XX.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_FX_STX_XX.Visible = False
        '
        'NmrUD_MdRtuFc02RecordTimes
        '
        Me.NmrUD_MdRtuFc02RecordTimes.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdRtuFc02RecordTimes.Location = New System.Drawing.Point(12, 275)
        Me.NmrUD_MdRtuFc02RecordTimes.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdRtuFc02RecordTimes.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.NmrUD_MdRtuFc02RecordTimes.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_MdRtuFc02RecordTimes.Name = "NmrUD_MdRtuFc02RecordTimes"
        Me.NmrUD_MdRtuFc02RecordTimes.Size = New System.Drawing.Size(58, 22)
        Me.NmrUD_MdRtuFc02RecordTimes.TabIndex = 150
        Me.NmrUD_MdRtuFc02RecordTimes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdRtuFc02RecordTimes.Value = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NmrUD_MdRtuFc02RecordTimes.Visible = False
        '
        'CkBox_MdRtuFc02AutoSaveCsv
        '
        Me.CkBox_MdRtuFc02AutoSaveCsv.AutoSize = True
        Me.CkBox_MdRtuFc02AutoSaveCsv.BackColor = System.Drawing.Color.Silver
        Me.CkBox_MdRtuFc02AutoSaveCsv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkBox_MdRtuFc02AutoSaveCsv.Location = New System.Drawing.Point(177, 395)
        Me.CkBox_MdRtuFc02AutoSaveCsv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CkBox_MdRtuFc02AutoSaveCsv.Name = "CkBox_MdRtuFc02AutoSaveCsv"
        Me.CkBox_MdRtuFc02AutoSaveCsv.Size = New System.Drawing.Size(91, 20)
        Me.CkBox_MdRtuFc02AutoSaveCsv.TabIndex = 149
        Me.CkBox_MdRtuFc02AutoSaveCsv.Text = "自動存檔"
        Me.CkBox_MdRtuFc02AutoSaveCsv.UseVisualStyleBackColor = False
        Me.CkBox_MdRtuFc02AutoSaveCsv.Visible = False
        '
        'RdBtn_FXReadXXDown
        '
        Me.RdBtn_FXReadXXDown.AutoSize = True
        Me.RdBtn_FXReadXXDown.BackColor = System.Drawing.SystemColors.Control
        Me.RdBtn_FXReadXXDown.Checked = True
        Me.RdBtn_FXReadXXDown.Location = New System.Drawing.Point(12, 410)
        Me.RdBtn_FXReadXXDown.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.RdBtn_FXReadXXDown.Name = "RdBtn_FXReadXXDown"
        Me.RdBtn_FXReadXXDown.Size = New System.Drawing.Size(94, 20)
        Me.RdBtn_FXReadXXDown.TabIndex = 148
        Me.RdBtn_FXReadXXDown.TabStop = True
        Me.RdBtn_FXReadXXDown.Text = "最新 置底"
        Me.RdBtn_FXReadXXDown.UseVisualStyleBackColor = False
        Me.RdBtn_FXReadXXDown.Visible = False
        '
        'RdBtn_FXReadXXUp
        '
        Me.RdBtn_FXReadXXUp.AutoSize = True
        Me.RdBtn_FXReadXXUp.BackColor = System.Drawing.SystemColors.Control
        Me.RdBtn_FXReadXXUp.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RdBtn_FXReadXXUp.Location = New System.Drawing.Point(12, 124)
        Me.RdBtn_FXReadXXUp.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.RdBtn_FXReadXXUp.Name = "RdBtn_FXReadXXUp"
        Me.RdBtn_FXReadXXUp.Size = New System.Drawing.Size(94, 20)
        Me.RdBtn_FXReadXXUp.TabIndex = 147
        Me.RdBtn_FXReadXXUp.Text = "最新 置頂"
        Me.RdBtn_FXReadXXUp.UseVisualStyleBackColor = False
        Me.RdBtn_FXReadXXUp.Visible = False
        '
        'Lbl_MdRtuFc02SamplingSec
        '
        Me.Lbl_MdRtuFc02SamplingSec.AutoSize = True
        Me.Lbl_MdRtuFc02SamplingSec.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdRtuFc02SamplingSec.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MdRtuFc02SamplingSec.Location = New System.Drawing.Point(12, 325)
        Me.Lbl_MdRtuFc02SamplingSec.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdRtuFc02SamplingSec.Name = "Lbl_MdRtuFc02SamplingSec"
        Me.Lbl_MdRtuFc02SamplingSec.Size = New System.Drawing.Size(77, 32)
        Me.Lbl_MdRtuFc02SamplingSec.TabIndex = 146
        Me.Lbl_MdRtuFc02SamplingSec.Text = "Continuous " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Interval"
        Me.Lbl_MdRtuFc02SamplingSec.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NmrUD_FXReadXXSamplingSec
        '
        Me.NmrUD_FXReadXXSamplingSec.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_FXReadXXSamplingSec.Location = New System.Drawing.Point(12, 370)
        Me.NmrUD_FXReadXXSamplingSec.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_FXReadXXSamplingSec.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NmrUD_FXReadXXSamplingSec.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_FXReadXXSamplingSec.Name = "NmrUD_FXReadXXSamplingSec"
        Me.NmrUD_FXReadXXSamplingSec.Size = New System.Drawing.Size(58, 26)
        Me.NmrUD_FXReadXXSamplingSec.TabIndex = 145
        Me.NmrUD_FXReadXXSamplingSec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_FXReadXXSamplingSec.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Txt_FXReadXXSaveFileName
        '
        Me.Txt_FXReadXXSaveFileName.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FXReadXXSaveFileName.Location = New System.Drawing.Point(214, 391)
        Me.Txt_FXReadXXSaveFileName.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FXReadXXSaveFileName.Name = "Txt_FXReadXXSaveFileName"
        Me.Txt_FXReadXXSaveFileName.ReadOnly = True
        Me.Txt_FXReadXXSaveFileName.Size = New System.Drawing.Size(296, 22)
        Me.Txt_FXReadXXSaveFileName.TabIndex = 128
        Me.Txt_FXReadXXSaveFileName.Text = "FX_Read_X_YYYYMMDD_hhmmss.CSV"
        Me.Txt_FXReadXXSaveFileName.Visible = False
        '
        'Btn_MdRtuFc02SaveCsv
        '
        Me.Btn_MdRtuFc02SaveCsv.AutoSize = True
        Me.Btn_MdRtuFc02SaveCsv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_MdRtuFc02SaveCsv.Location = New System.Drawing.Point(487, 388)
        Me.Btn_MdRtuFc02SaveCsv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_MdRtuFc02SaveCsv.Name = "Btn_MdRtuFc02SaveCsv"
        Me.Btn_MdRtuFc02SaveCsv.Size = New System.Drawing.Size(92, 28)
        Me.Btn_MdRtuFc02SaveCsv.TabIndex = 127
        Me.Btn_MdRtuFc02SaveCsv.Text = "Save to CSV"
        Me.Btn_MdRtuFc02SaveCsv.UseVisualStyleBackColor = True
        Me.Btn_MdRtuFc02SaveCsv.Visible = False
        '
        'NmrUD_FX_qty_XX
        '
        Me.NmrUD_FX_qty_XX.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.NmrUD_FX_qty_XX.Location = New System.Drawing.Point(191, 43)
        Me.NmrUD_FX_qty_XX.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_FX_qty_XX.Maximum = New Decimal(New Integer() {32, 0, 0, 0})
        Me.NmrUD_FX_qty_XX.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_FX_qty_XX.Name = "NmrUD_FX_qty_XX"
        Me.NmrUD_FX_qty_XX.Size = New System.Drawing.Size(62, 27)
        Me.NmrUD_FX_qty_XX.TabIndex = 100
        Me.NmrUD_FX_qty_XX.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_FX_qty_XX.Value = New Decimal(New Integer() {32, 0, 0, 0})
        Me.NmrUD_FX_qty_XX.Visible = False
        '
        'NmrUD_FX_Address_XX
        '
        Me.NmrUD_FX_Address_XX.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.NmrUD_FX_Address_XX.Location = New System.Drawing.Point(113, 43)
        Me.NmrUD_FX_Address_XX.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_FX_Address_XX.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NmrUD_FX_Address_XX.Name = "NmrUD_FX_Address_XX"
        Me.NmrUD_FX_Address_XX.Size = New System.Drawing.Size(62, 27)
        Me.NmrUD_FX_Address_XX.TabIndex = 99
        Me.NmrUD_FX_Address_XX.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_FX_Address_XX.Visible = False
        '
        'Txt_MdRtuFc02Result1
        '
        Me.Txt_MdRtuFc02Result1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdRtuFc02Result1.Location = New System.Drawing.Point(554, 71)
        Me.Txt_MdRtuFc02Result1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdRtuFc02Result1.Multiline = True
        Me.Txt_MdRtuFc02Result1.Name = "Txt_MdRtuFc02Result1"
        Me.Txt_MdRtuFc02Result1.ReadOnly = True
        Me.Txt_MdRtuFc02Result1.Size = New System.Drawing.Size(86, 152)
        Me.Txt_MdRtuFc02Result1.TabIndex = 95
        Me.Txt_MdRtuFc02Result1.Visible = False
        '
        'Txt_MdRtuFc02ReceiMsg
        '
        Me.Txt_MdRtuFc02ReceiMsg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdRtuFc02ReceiMsg.Location = New System.Drawing.Point(67, 438)
        Me.Txt_MdRtuFc02ReceiMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdRtuFc02ReceiMsg.Name = "Txt_MdRtuFc02ReceiMsg"
        Me.Txt_MdRtuFc02ReceiMsg.ReadOnly = True
        Me.Txt_MdRtuFc02ReceiMsg.Size = New System.Drawing.Size(701, 22)
        Me.Txt_MdRtuFc02ReceiMsg.TabIndex = 94
        Me.Txt_MdRtuFc02ReceiMsg.Visible = False
        '
        'Txt_MdRtuFc02SendMsg
        '
        Me.Txt_MdRtuFc02SendMsg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdRtuFc02SendMsg.Location = New System.Drawing.Point(73, 423)
        Me.Txt_MdRtuFc02SendMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdRtuFc02SendMsg.Name = "Txt_MdRtuFc02SendMsg"
        Me.Txt_MdRtuFc02SendMsg.ReadOnly = True
        Me.Txt_MdRtuFc02SendMsg.Size = New System.Drawing.Size(701, 22)
        Me.Txt_MdRtuFc02SendMsg.TabIndex = 93
        Me.Txt_MdRtuFc02SendMsg.Visible = False
        '
        'Btn_FX_Read_XX
        '
        Me.Btn_FX_Read_XX.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_FX_Read_XX.Location = New System.Drawing.Point(15, 75)
        Me.Btn_FX_Read_XX.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_FX_Read_XX.Name = "Btn_FX_Read_XX"
        Me.Btn_FX_Read_XX.Size = New System.Drawing.Size(48, 26)
        Me.Btn_FX_Read_XX.TabIndex = 91
        Me.Btn_FX_Read_XX.Text = "Read"
        Me.Btn_FX_Read_XX.UseVisualStyleBackColor = True
        '
        'Lbl_FXReadXXRecordTimesCurrently
        '
        Me.Lbl_FXReadXXRecordTimesCurrently.AutoSize = True
        Me.Lbl_FXReadXXRecordTimesCurrently.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_FXReadXXRecordTimesCurrently.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_FXReadXXRecordTimesCurrently.Location = New System.Drawing.Point(97, 394)
        Me.Lbl_FXReadXXRecordTimesCurrently.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FXReadXXRecordTimesCurrently.Name = "Lbl_FXReadXXRecordTimesCurrently"
        Me.Lbl_FXReadXXRecordTimesCurrently.Size = New System.Drawing.Size(72, 16)
        Me.Lbl_FXReadXXRecordTimesCurrently.TabIndex = 90
        Me.Lbl_FXReadXXRecordTimesCurrently.Text = "目前次數"
        Me.Lbl_FXReadXXRecordTimesCurrently.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_FXReadXXRecordTimesCurrently.Visible = False
        '
        'Lbl_MdRtuFc02RecordTimes
        '
        Me.Lbl_MdRtuFc02RecordTimes.AutoSize = True
        Me.Lbl_MdRtuFc02RecordTimes.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdRtuFc02RecordTimes.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MdRtuFc02RecordTimes.Location = New System.Drawing.Point(12, 250)
        Me.Lbl_MdRtuFc02RecordTimes.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdRtuFc02RecordTimes.Name = "Lbl_MdRtuFc02RecordTimes"
        Me.Lbl_MdRtuFc02RecordTimes.Size = New System.Drawing.Size(76, 16)
        Me.Lbl_MdRtuFc02RecordTimes.TabIndex = 88
        Me.Lbl_MdRtuFc02RecordTimes.Text = "連續 次數"
        Me.Lbl_MdRtuFc02RecordTimes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_MdRtuFc02RecordTimes.Visible = False
        '
        'Lbl_MdRtuFc02Qty
        '
        Me.Lbl_MdRtuFc02Qty.AutoSize = True
        Me.Lbl_MdRtuFc02Qty.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdRtuFc02Qty.Location = New System.Drawing.Point(191, 23)
        Me.Lbl_MdRtuFc02Qty.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdRtuFc02Qty.Name = "Lbl_MdRtuFc02Qty"
        Me.Lbl_MdRtuFc02Qty.Size = New System.Drawing.Size(29, 16)
        Me.Lbl_MdRtuFc02Qty.TabIndex = 83
        Me.Lbl_MdRtuFc02Qty.Text = "Qty"
        Me.Lbl_MdRtuFc02Qty.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_MdRtuFc02Qty.Visible = False
        '
        'Lbl_MdRtuFc02Address
        '
        Me.Lbl_MdRtuFc02Address.AutoSize = True
        Me.Lbl_MdRtuFc02Address.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdRtuFc02Address.Location = New System.Drawing.Point(113, 23)
        Me.Lbl_MdRtuFc02Address.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdRtuFc02Address.Name = "Lbl_MdRtuFc02Address"
        Me.Lbl_MdRtuFc02Address.Size = New System.Drawing.Size(56, 16)
        Me.Lbl_MdRtuFc02Address.TabIndex = 82
        Me.Lbl_MdRtuFc02Address.Text = "Address"
        Me.Lbl_MdRtuFc02Address.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_MdRtuFc02Address.Visible = False
        '
        'Lbl_MdRtuFc02Function
        '
        Me.Lbl_MdRtuFc02Function.AutoSize = True
        Me.Lbl_MdRtuFc02Function.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdRtuFc02Function.Location = New System.Drawing.Point(74, 23)
        Me.Lbl_MdRtuFc02Function.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdRtuFc02Function.Name = "Lbl_MdRtuFc02Function"
        Me.Lbl_MdRtuFc02Function.Size = New System.Drawing.Size(24, 16)
        Me.Lbl_MdRtuFc02Function.TabIndex = 81
        Me.Lbl_MdRtuFc02Function.Text = "讀"
        Me.Lbl_MdRtuFc02Function.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_MdRtuFc02Function.Visible = False
        '
        'Txt_FX_Read_XX
        '
        Me.Txt_FX_Read_XX.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Txt_FX_Read_XX.Location = New System.Drawing.Point(76, 44)
        Me.Txt_FX_Read_XX.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_FX_Read_XX.Name = "Txt_FX_Read_XX"
        Me.Txt_FX_Read_XX.ReadOnly = True
        Me.Txt_FX_Read_XX.Size = New System.Drawing.Size(30, 27)
        Me.Txt_FX_Read_XX.TabIndex = 75
        Me.Txt_FX_Read_XX.Text = "0"
        Me.Txt_FX_Read_XX.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_FX_Read_XX.Visible = False
        '
        'Btn_FXReadXX_ClearDgv
        '
        Me.Btn_FXReadXX_ClearDgv.AutoSize = True
        Me.Btn_FXReadXX_ClearDgv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_FXReadXX_ClearDgv.Location = New System.Drawing.Point(598, 384)
        Me.Btn_FXReadXX_ClearDgv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_FXReadXX_ClearDgv.Name = "Btn_FXReadXX_ClearDgv"
        Me.Btn_FXReadXX_ClearDgv.Size = New System.Drawing.Size(93, 26)
        Me.Btn_FXReadXX_ClearDgv.TabIndex = 71
        Me.Btn_FXReadXX_ClearDgv.Text = "Clear Record"
        Me.Btn_FXReadXX_ClearDgv.UseVisualStyleBackColor = True
        '
        'Dgv_FXReadXX
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Dgv_FXReadXX.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle3
        Me.Dgv_FXReadXX.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
    End Sub

End Class
