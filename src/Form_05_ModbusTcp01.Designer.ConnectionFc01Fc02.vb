Partial Class Form_05_ModbusTcp01
    Inherits System.Windows.Forms.Form

    'Windows Form 設計工具需要這個方法。
    '不要使用程式碼編輯器修改這個方法的內容。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'Label1
        '
        Label1.BackColor = Color.FromKnownColor(KnownColor.Control)
        Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1.Location = New System.Drawing.Point(432, 17)
        Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(158, 21)
        Label1.TabIndex = 155
        Label1.Text = "Wait Receive Time (ms):"
        Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NmrUD_MdTcp_WaitTime
        '
        NmrUD_MdTcp_WaitTime.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NmrUD_MdTcp_WaitTime.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        NmrUD_MdTcp_WaitTime.Location = New System.Drawing.Point(518, 42)
        NmrUD_MdTcp_WaitTime.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        NmrUD_MdTcp_WaitTime.Maximum = New Decimal(New Integer() {900, 0, 0, 0})
        NmrUD_MdTcp_WaitTime.Minimum = New Decimal(New Integer() {150, 0, 0, 0})
        NmrUD_MdTcp_WaitTime.Name = "NmrUD_MdTcp_WaitTime"
        NmrUD_MdTcp_WaitTime.Size = New System.Drawing.Size(58, 22)
        NmrUD_MdTcp_WaitTime.TabIndex = 154
        NmrUD_MdTcp_WaitTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        NmrUD_MdTcp_WaitTime.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        'Btn_Chinese
        '
        Btn_Chinese.AutoSize = True
        Btn_Chinese.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Btn_Chinese.Location = New System.Drawing.Point(684, 9)
        Btn_Chinese.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Btn_Chinese.Name = "Btn_Chinese"
        Btn_Chinese.Size = New System.Drawing.Size(57, 26)
        Btn_Chinese.TabIndex = 103
        Btn_Chinese.Text = "中文"
        Btn_Chinese.UseVisualStyleBackColor = False
        '
        'Btn_English
        '
        Btn_English.AutoSize = True
        Btn_English.Location = New System.Drawing.Point(616, 9)
        Btn_English.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Btn_English.Name = "Btn_English"
        Btn_English.Size = New System.Drawing.Size(61, 26)
        Btn_English.TabIndex = 102
        Btn_English.Text = "English"
        Btn_English.UseVisualStyleBackColor = True
        '
        'Btn_DisConnectMdTcpSlave
        '
        Btn_DisConnectMdTcpSlave.AutoSize = True
        Btn_DisConnectMdTcpSlave.Location = New System.Drawing.Point(324, 12)
        Btn_DisConnectMdTcpSlave.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Btn_DisConnectMdTcpSlave.Name = "Btn_DisConnectMdTcpSlave"
        Btn_DisConnectMdTcpSlave.Size = New System.Drawing.Size(85, 27)
        Btn_DisConnectMdTcpSlave.TabIndex = 101
        Btn_DisConnectMdTcpSlave.Text = "DisConnect"
        Btn_DisConnectMdTcpSlave.UseVisualStyleBackColor = True
        '
        'Lbl_MdTcp01
        '
        Lbl_MdTcp01.BackColor = Color.FromKnownColor(KnownColor.Control)
        Lbl_MdTcp01.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_MdTcp01.Location = New System.Drawing.Point(627, 41)
        Lbl_MdTcp01.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Lbl_MdTcp01.Name = "Lbl_MdTcp01"
        Lbl_MdTcp01.Size = New System.Drawing.Size(94, 21)
        Lbl_MdTcp01.TabIndex = 100
        Lbl_MdTcp01.Text = "Modbus TCP ."
        Lbl_MdTcp01.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Btn_ConnectMdTcpSlave
        '
        Btn_ConnectMdTcpSlave.AutoSize = True
        Btn_ConnectMdTcpSlave.Location = New System.Drawing.Point(242, 12)
        Btn_ConnectMdTcpSlave.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Btn_ConnectMdTcpSlave.Name = "Btn_ConnectMdTcpSlave"
        Btn_ConnectMdTcpSlave.Size = New System.Drawing.Size(78, 27)
        Btn_ConnectMdTcpSlave.TabIndex = 97
        Btn_ConnectMdTcpSlave.Text = "Connect"
        Btn_ConnectMdTcpSlave.UseVisualStyleBackColor = True
        '
        'Lbl_MdTcpSlaveIP
        '
        Lbl_MdTcpSlaveIP.AutoSize = True
        Lbl_MdTcpSlaveIP.BackColor = Color.FromKnownColor(KnownColor.Control)
        Lbl_MdTcpSlaveIP.Location = New System.Drawing.Point(13, 18)
        Lbl_MdTcpSlaveIP.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Lbl_MdTcpSlaveIP.Name = "Lbl_MdTcpSlaveIP"
        Lbl_MdTcpSlaveIP.Size = New System.Drawing.Size(83, 16)
        Lbl_MdTcpSlaveIP.TabIndex = 87
        Lbl_MdTcpSlaveIP.Text = "Set Slave IP:"
        Lbl_MdTcpSlaveIP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl_MdTcpSlavePort
        '
        Lbl_MdTcpSlavePort.AutoSize = True
        Lbl_MdTcpSlavePort.BackColor = Color.FromKnownColor(KnownColor.Control)
        Lbl_MdTcpSlavePort.Location = New System.Drawing.Point(13, 41)
        Lbl_MdTcpSlavePort.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Lbl_MdTcpSlavePort.Name = "Lbl_MdTcpSlavePort"
        Lbl_MdTcpSlavePort.Size = New System.Drawing.Size(95, 16)
        Lbl_MdTcpSlavePort.TabIndex = 96
        Lbl_MdTcpSlavePort.Text = "Set Slave Port:"
        Lbl_MdTcpSlavePort.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Txt_MdTcpIP
        '
        Txt_MdTcpIP.Location = New System.Drawing.Point(127, 15)
        Txt_MdTcpIP.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Txt_MdTcpIP.Name = "Txt_MdTcpIP"
        Txt_MdTcpIP.Size = New System.Drawing.Size(111, 22)
        Txt_MdTcpIP.TabIndex = 94
        Txt_MdTcpIP.Text = "192.168.1.186"
        '
        'Txt_MdTcpSlavePort
        '
        Txt_MdTcpSlavePort.Location = New System.Drawing.Point(127, 38)
        Txt_MdTcpSlavePort.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Txt_MdTcpSlavePort.Name = "Txt_MdTcpSlavePort"
        Txt_MdTcpSlavePort.Size = New System.Drawing.Size(60, 22)
        Txt_MdTcpSlavePort.TabIndex = 95
        Txt_MdTcpSlavePort.Text = "502"
        '
        'TabControl1
        '
        TabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        TabControl1.Controls.Add(TabPageTcpFc01)
        TabControl1.Controls.Add(TabPageTcpFc02)
        TabControl1.Controls.Add(TabPageTcpFc03)
        TabControl1.Controls.Add(TabPageTcpFc04)
        TabControl1.Controls.Add(TabPageTcpFc05)
        TabControl1.Controls.Add(TabPageTcpFc06)
        TabControl1.Controls.Add(TabPageTcpFc15)
        TabControl1.Controls.Add(TabPageTcpFc16)
        TabControl1.Controls.Add(TabPageTcpFc08)
        TabControl1.Controls.Add(TabPageTcpFc07)
        TabControl1.Controls.Add(TabPageTcpFc09)
        TabControl1.Controls.Add(TabPageTcpFc10)
        TabControl1.Controls.Add(TabPageTcpFc11)
        TabControl1.Controls.Add(TabPageTcpFc12)
        TabControl1.Controls.Add(TabPageTcpFc13)
        TabControl1.Controls.Add(TabPageTcpFc14)
        TabControl1.ItemSize = New System.Drawing.Size(300, 21)
        TabControl1.Location = New System.Drawing.Point(4, 80)
        TabControl1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        TabControl1.Name = "TabControl1"
        TabControl1.RightToLeft = System.Windows.Forms.RightToLeft.No
        TabControl1.SelectedIndex = 0
        TabControl1.ShowToolTips = True
        TabControl1.Size = New System.Drawing.Size(754, 520)
        TabControl1.TabIndex = 71
        TabControl1.Visible = False
        '
        'TabPageTcpFc01
        '
        TabPageTcpFc01.BackColor = Color.FromKnownColor(KnownColor.Control)
        TabPageTcpFc01.Controls.Add(GpBox_MdTcpFc01)
        TabPageTcpFc01.Location = New System.Drawing.Point(4, 25)
        TabPageTcpFc01.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        TabPageTcpFc01.Name = "TabPageTcpFc01"
        TabPageTcpFc01.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        TabPageTcpFc01.Size = New System.Drawing.Size(746, 491)
        TabPageTcpFc01.TabIndex = 0
        TabPageTcpFc01.Text = "01 Read Coil Status  "
        '
        'GpBox_MdTcpFc01
        '
        GpBox_MdTcpFc01.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        GpBox_MdTcpFc01.BackColor = Color.Silver
        GpBox_MdTcpFc01.Controls.Add(Dgv_MdTcpFc01_straight)
        GpBox_MdTcpFc01.Controls.Add(Lbl_FC01_byte_length)
        GpBox_MdTcpFc01.Controls.Add(Lbl_MdTcpFc01AddressHex)
        GpBox_MdTcpFc01.Controls.Add(NmrUD_MdTcpFc01AddressHex)
        GpBox_MdTcpFc01.Controls.Add(RdBtn_MdTcpFc01Up)
        GpBox_MdTcpFc01.Controls.Add(Txt_MdTcpFc01Result)
        GpBox_MdTcpFc01.Controls.Add(Txt_MdTcpFc01SaveFileName)
        GpBox_MdTcpFc01.Controls.Add(Txt_MdTcpFc01SaveFileNameInput)
        GpBox_MdTcpFc01.Controls.Add(NmrUD_MdTcpFc01ID)
        GpBox_MdTcpFc01.Controls.Add(Lbl_MdTcpFc01ID)
        GpBox_MdTcpFc01.Controls.Add(NmrUD_MdTcpFc01Station)
        GpBox_MdTcpFc01.Controls.Add(Lbl_MdTcpFc01Function)
        GpBox_MdTcpFc01.Controls.Add(Lbl_MdTcpFc01Station)
        GpBox_MdTcpFc01.Controls.Add(Txt_MdTcpFc01Function)
        GpBox_MdTcpFc01.Controls.Add(Lbl_MdTcpFc01SamplingSec)
        GpBox_MdTcpFc01.Controls.Add(NmrUD_MdTcpFc01SamplingSec)
        GpBox_MdTcpFc01.Controls.Add(RdBtn_MdTcpFc01Down)
        GpBox_MdTcpFc01.Controls.Add(CkBox_MdTcpFc01AutoSaveCsv)
        GpBox_MdTcpFc01.Controls.Add(Txt_MdTcpFc01SaveFileNameDate)
        GpBox_MdTcpFc01.Controls.Add(Btn_MdTcpFc01SaveCsv)
        GpBox_MdTcpFc01.Controls.Add(NmrUD_MdTcpFc01RecordTimes)
        GpBox_MdTcpFc01.Controls.Add(NmrUD_MdTcpFc01Address)
        GpBox_MdTcpFc01.Controls.Add(NmrUD_MdTcpFc01Qty)
        GpBox_MdTcpFc01.Controls.Add(CkBox_MdTcpFc01Log)
        GpBox_MdTcpFc01.Controls.Add(Lbl_MdTcpFc01Qty)
        GpBox_MdTcpFc01.Controls.Add(Lbl_MdTcpFc01Address)
        GpBox_MdTcpFc01.Controls.Add(Lbl_MdTcpFc01RecordTimesCurrently)
        GpBox_MdTcpFc01.Controls.Add(Lbl_MdTcpFc01RecordTimes)
        GpBox_MdTcpFc01.Controls.Add(CkBox_MdTcpFc01Active)
        GpBox_MdTcpFc01.Controls.Add(Btn_MdTcpFc01ClearDgv)
        GpBox_MdTcpFc01.Controls.Add(Txt_MdTcpFc01ResultCrLf)
        GpBox_MdTcpFc01.Controls.Add(Dgv_MdTcpFc01)
        GpBox_MdTcpFc01.Controls.Add(Txt_MdTcpFc01ReceiveMsg)
        GpBox_MdTcpFc01.Controls.Add(Txt_MdTcpFc01SendMSg)
        GpBox_MdTcpFc01.Controls.Add(Btn_MdTcpFc01Read)
        GpBox_MdTcpFc01.Controls.Add(Lbl_MdTcpFc01ReceiveMsg)
        GpBox_MdTcpFc01.Controls.Add(Lbl_MdTcpFc01SendMsg)
        GpBox_MdTcpFc01.Location = New System.Drawing.Point(12, 5)
        GpBox_MdTcpFc01.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        GpBox_MdTcpFc01.Name = "GpBox_MdTcpFc01"
        GpBox_MdTcpFc01.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        GpBox_MdTcpFc01.Size = New System.Drawing.Size(712, 480)
        GpBox_MdTcpFc01.TabIndex = 71
        GpBox_MdTcpFc01.TabStop = False
        '
        'Dgv_MdTcpFc01_straight
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Dgv_MdTcpFc01_straight.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Dgv_MdTcpFc01_straight.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Dgv_MdTcpFc01_straight.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Dgv_MdTcpFc01_straight.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Sunken
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.NullValue = Nothing
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Dgv_MdTcpFc01_straight.DefaultCellStyle = DataGridViewCellStyle2
        Dgv_MdTcpFc01_straight.Location = New System.Drawing.Point(0, 109)
        Dgv_MdTcpFc01_straight.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Dgv_MdTcpFc01_straight.Name = "Dgv_MdTcpFc01_straight"
        Dgv_MdTcpFc01_straight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Dgv_MdTcpFc01_straight.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Single
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.NullValue = Nothing
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Dgv_MdTcpFc01_straight.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Dgv_MdTcpFc01_straight.RowTemplate.Height = 24
        Dgv_MdTcpFc01_straight.Size = New System.Drawing.Size(582, 250)
        Dgv_MdTcpFc01_straight.TabIndex = 160
        '
        'Lbl_FC01_byte_length
        '
        Lbl_FC01_byte_length.AutoSize = True
        Lbl_FC01_byte_length.BackColor = Color.FromKnownColor(KnownColor.Control)
        Lbl_FC01_byte_length.Location = New System.Drawing.Point(345, 20)
        Lbl_FC01_byte_length.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Lbl_FC01_byte_length.Name = "Lbl_FC01_byte_length"
        Lbl_FC01_byte_length.Size = New System.Drawing.Size(47, 16)
        Lbl_FC01_byte_length.TabIndex = 156
        Lbl_FC01_byte_length.Text = "Length"
        Lbl_FC01_byte_length.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdTcpFc01AddressHex
        '
        Lbl_MdTcpFc01AddressHex.AutoSize = True
        Lbl_MdTcpFc01AddressHex.BackColor = Color.FromKnownColor(KnownColor.Control)
        Lbl_MdTcpFc01AddressHex.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_MdTcpFc01AddressHex.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Lbl_MdTcpFc01AddressHex.Location = New System.Drawing.Point(167, 70)
        Lbl_MdTcpFc01AddressHex.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Lbl_MdTcpFc01AddressHex.Name = "Lbl_MdTcpFc01AddressHex"
        Lbl_MdTcpFc01AddressHex.Size = New System.Drawing.Size(31, 16)
        Lbl_MdTcpFc01AddressHex.TabIndex = 151
        Lbl_MdTcpFc01AddressHex.Tag = ""
        Lbl_MdTcpFc01AddressHex.Text = "Hex"
        Lbl_MdTcpFc01AddressHex.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NmrUD_MdTcpFc01AddressHex
        '
        NmrUD_MdTcpFc01AddressHex.AutoSize = True
        NmrUD_MdTcpFc01AddressHex.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NmrUD_MdTcpFc01AddressHex.Hexadecimal = True
        NmrUD_MdTcpFc01AddressHex.Location = New System.Drawing.Point(201, 68)
        NmrUD_MdTcpFc01AddressHex.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        NmrUD_MdTcpFc01AddressHex.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        NmrUD_MdTcpFc01AddressHex.Name = "NmrUD_MdTcpFc01AddressHex"
        NmrUD_MdTcpFc01AddressHex.Size = New System.Drawing.Size(70, 22)
        NmrUD_MdTcpFc01AddressHex.TabIndex = 150
        NmrUD_MdTcpFc01AddressHex.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RdBtn_MdTcpFc01Up
        '
        RdBtn_MdTcpFc01Up.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        RdBtn_MdTcpFc01Up.AutoSize = True
        RdBtn_MdTcpFc01Up.BackColor = Color.FromKnownColor(KnownColor.Control)
        RdBtn_MdTcpFc01Up.Location = New System.Drawing.Point(600, 100)
        RdBtn_MdTcpFc01Up.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        RdBtn_MdTcpFc01Up.Name = "RdBtn_MdTcpFc01Up"
        RdBtn_MdTcpFc01Up.Size = New System.Drawing.Size(86, 20)
        RdBtn_MdTcpFc01Up.TabIndex = 135
        RdBtn_MdTcpFc01Up.Text = "Latest Top"
        RdBtn_MdTcpFc01Up.UseVisualStyleBackColor = False
        '
        'Txt_MdTcpFc01Result
        '
        Txt_MdTcpFc01Result.Font = New System.Drawing.Font("Inconsolata", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_MdTcpFc01Result.Location = New System.Drawing.Point(585, 142)
        Txt_MdTcpFc01Result.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Txt_MdTcpFc01Result.Multiline = True
        Txt_MdTcpFc01Result.Name = "Txt_MdTcpFc01Result"
        Txt_MdTcpFc01Result.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Txt_MdTcpFc01Result.Size = New System.Drawing.Size(86, 46)
        Txt_MdTcpFc01Result.TabIndex = 93
        Txt_MdTcpFc01Result.Visible = False
        '
        'Txt_MdTcpFc01SaveFileName
        '
        Txt_MdTcpFc01SaveFileName.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_MdTcpFc01SaveFileName.Location = New System.Drawing.Point(8, 403)
        Txt_MdTcpFc01SaveFileName.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Txt_MdTcpFc01SaveFileName.Name = "Txt_MdTcpFc01SaveFileName"
        Txt_MdTcpFc01SaveFileName.ReadOnly = True
        Txt_MdTcpFc01SaveFileName.Size = New System.Drawing.Size(484, 22)
        Txt_MdTcpFc01SaveFileName.TabIndex = 149
        '
        'Txt_MdTcpFc01SaveFileNameInput
        '
        Txt_MdTcpFc01SaveFileNameInput.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_MdTcpFc01SaveFileNameInput.Location = New System.Drawing.Point(8, 382)
        Txt_MdTcpFc01SaveFileNameInput.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Txt_MdTcpFc01SaveFileNameInput.Name = "Txt_MdTcpFc01SaveFileNameInput"
        Txt_MdTcpFc01SaveFileNameInput.Size = New System.Drawing.Size(300, 22)
        Txt_MdTcpFc01SaveFileNameInput.TabIndex = 148
        Txt_MdTcpFc01SaveFileNameInput.Text = "TCP_FC01_資料紀錄_"
        '
        'NmrUD_MdTcpFc01ID
        '
        NmrUD_MdTcpFc01ID.AutoSize = True
        NmrUD_MdTcpFc01ID.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NmrUD_MdTcpFc01ID.Location = New System.Drawing.Point(16, 40)
        NmrUD_MdTcpFc01ID.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        NmrUD_MdTcpFc01ID.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        NmrUD_MdTcpFc01ID.Name = "NmrUD_MdTcpFc01ID"
        NmrUD_MdTcpFc01ID.Size = New System.Drawing.Size(50, 22)
        NmrUD_MdTcpFc01ID.TabIndex = 147
        NmrUD_MdTcpFc01ID.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        NmrUD_MdTcpFc01ID.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Lbl_MdTcpFc01ID
        '
        Lbl_MdTcpFc01ID.AutoSize = True
        Lbl_MdTcpFc01ID.BackColor = Color.FromKnownColor(KnownColor.Control)
        Lbl_MdTcpFc01ID.Location = New System.Drawing.Point(16, 20)
        Lbl_MdTcpFc01ID.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Lbl_MdTcpFc01ID.Name = "Lbl_MdTcpFc01ID"
        Lbl_MdTcpFc01ID.Size = New System.Drawing.Size(20, 16)
        Lbl_MdTcpFc01ID.TabIndex = 146
        Lbl_MdTcpFc01ID.Text = "ID"
        Lbl_MdTcpFc01ID.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NmrUD_MdTcpFc01Station
        '
        NmrUD_MdTcpFc01Station.AutoSize = True
        NmrUD_MdTcpFc01Station.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NmrUD_MdTcpFc01Station.Location = New System.Drawing.Point(69, 40)
        NmrUD_MdTcpFc01Station.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        NmrUD_MdTcpFc01Station.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        NmrUD_MdTcpFc01Station.Name = "NmrUD_MdTcpFc01Station"
        NmrUD_MdTcpFc01Station.Size = New System.Drawing.Size(50, 22)
        NmrUD_MdTcpFc01Station.TabIndex = 142
        NmrUD_MdTcpFc01Station.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        NmrUD_MdTcpFc01Station.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Lbl_MdTcpFc01Function
        '
        Lbl_MdTcpFc01Function.AutoSize = True
        Lbl_MdTcpFc01Function.BackColor = Color.FromKnownColor(KnownColor.Control)
        Lbl_MdTcpFc01Function.Location = New System.Drawing.Point(123, 20)
        Lbl_MdTcpFc01Function.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Lbl_MdTcpFc01Function.Name = "Lbl_MdTcpFc01Function"
        Lbl_MdTcpFc01Function.Size = New System.Drawing.Size(38, 16)
        Lbl_MdTcpFc01Function.TabIndex = 141
        Lbl_MdTcpFc01Function.Text = "Code"
        Lbl_MdTcpFc01Function.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdTcpFc01Station
        '
        Lbl_MdTcpFc01Station.AutoSize = True
        Lbl_MdTcpFc01Station.BackColor = Color.FromKnownColor(KnownColor.Control)
        Lbl_MdTcpFc01Station.Location = New System.Drawing.Point(69, 20)
        Lbl_MdTcpFc01Station.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Lbl_MdTcpFc01Station.Name = "Lbl_MdTcpFc01Station"
        Lbl_MdTcpFc01Station.Size = New System.Drawing.Size(49, 16)
        Lbl_MdTcpFc01Station.TabIndex = 140
        Lbl_MdTcpFc01Station.Text = "Station"
        Lbl_MdTcpFc01Station.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Txt_MdTcpFc01Function
        '
        Txt_MdTcpFc01Function.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_MdTcpFc01Function.Location = New System.Drawing.Point(123, 40)
        Txt_MdTcpFc01Function.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Txt_MdTcpFc01Function.Name = "Txt_MdTcpFc01Function"
        Txt_MdTcpFc01Function.ReadOnly = True
        Txt_MdTcpFc01Function.Size = New System.Drawing.Size(32, 22)
        Txt_MdTcpFc01Function.TabIndex = 139
        Txt_MdTcpFc01Function.Text = "01"
        Txt_MdTcpFc01Function.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_MdTcpFc01SamplingSec
        '
        Lbl_MdTcpFc01SamplingSec.AutoSize = True
        Lbl_MdTcpFc01SamplingSec.BackColor = Color.FromKnownColor(KnownColor.Control)
        Lbl_MdTcpFc01SamplingSec.Location = New System.Drawing.Point(467, 20)
        Lbl_MdTcpFc01SamplingSec.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Lbl_MdTcpFc01SamplingSec.Name = "Lbl_MdTcpFc01SamplingSec"
        Lbl_MdTcpFc01SamplingSec.Size = New System.Drawing.Size(103, 16)
        Lbl_MdTcpFc01SamplingSec.TabIndex = 138
        Lbl_MdTcpFc01SamplingSec.Text = "Interval Seconds"
        Lbl_MdTcpFc01SamplingSec.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NmrUD_MdTcpFc01SamplingSec
        '
        NmrUD_MdTcpFc01SamplingSec.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NmrUD_MdTcpFc01SamplingSec.Location = New System.Drawing.Point(467, 40)
        NmrUD_MdTcpFc01SamplingSec.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        NmrUD_MdTcpFc01SamplingSec.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        NmrUD_MdTcpFc01SamplingSec.Minimum = New Decimal(New Integer() {20, 0, 0, 65536})
        NmrUD_MdTcpFc01SamplingSec.Name = "NmrUD_MdTcpFc01SamplingSec"
        NmrUD_MdTcpFc01SamplingSec.Size = New System.Drawing.Size(50, 22)
        NmrUD_MdTcpFc01SamplingSec.TabIndex = 137
        NmrUD_MdTcpFc01SamplingSec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        NmrUD_MdTcpFc01SamplingSec.Value = New Decimal(New Integer() {20, 0, 0, 65536})
        '
        'RdBtn_MdTcpFc01Down
        '
        RdBtn_MdTcpFc01Down.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        RdBtn_MdTcpFc01Down.AutoSize = True
        RdBtn_MdTcpFc01Down.BackColor = Color.FromKnownColor(KnownColor.Control)
        RdBtn_MdTcpFc01Down.Checked = True
        RdBtn_MdTcpFc01Down.Location = New System.Drawing.Point(600, 330)
        RdBtn_MdTcpFc01Down.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        RdBtn_MdTcpFc01Down.Name = "RdBtn_MdTcpFc01Down"
        RdBtn_MdTcpFc01Down.Size = New System.Drawing.Size(108, 20)
        RdBtn_MdTcpFc01Down.TabIndex = 136
        RdBtn_MdTcpFc01Down.TabStop = True
        RdBtn_MdTcpFc01Down.Text = "Latest Bottom"
        RdBtn_MdTcpFc01Down.UseVisualStyleBackColor = False
        '
        'CkBox_MdTcpFc01AutoSaveCsv
        '
        CkBox_MdTcpFc01AutoSaveCsv.AutoSize = True
        CkBox_MdTcpFc01AutoSaveCsv.BackColor = Color.Silver
        CkBox_MdTcpFc01AutoSaveCsv.Location = New System.Drawing.Point(8, 356)
        CkBox_MdTcpFc01AutoSaveCsv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        CkBox_MdTcpFc01AutoSaveCsv.Name = "CkBox_MdTcpFc01AutoSaveCsv"
        CkBox_MdTcpFc01AutoSaveCsv.Size = New System.Drawing.Size(104, 20)
        CkBox_MdTcpFc01AutoSaveCsv.TabIndex = 134
        CkBox_MdTcpFc01AutoSaveCsv.Text = "Auto save file"
        CkBox_MdTcpFc01AutoSaveCsv.UseVisualStyleBackColor = False
        '
        'Txt_MdTcpFc01SaveFileNameDate
        '
        Txt_MdTcpFc01SaveFileNameDate.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_MdTcpFc01SaveFileNameDate.Location = New System.Drawing.Point(312, 382)
        Txt_MdTcpFc01SaveFileNameDate.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Txt_MdTcpFc01SaveFileNameDate.Name = "Txt_MdTcpFc01SaveFileNameDate"
        Txt_MdTcpFc01SaveFileNameDate.ReadOnly = True
        Txt_MdTcpFc01SaveFileNameDate.Size = New System.Drawing.Size(180, 22)
        Txt_MdTcpFc01SaveFileNameDate.TabIndex = 126
        Txt_MdTcpFc01SaveFileNameDate.Text = "_YYYYMMDD_hhmmss.CSV"
        '
        'Btn_MdTcpFc01SaveCsv
        '
        Btn_MdTcpFc01SaveCsv.AutoSize = True
        Btn_MdTcpFc01SaveCsv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Btn_MdTcpFc01SaveCsv.Location = New System.Drawing.Point(381, 356)
        Btn_MdTcpFc01SaveCsv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Btn_MdTcpFc01SaveCsv.Name = "Btn_MdTcpFc01SaveCsv"
        Btn_MdTcpFc01SaveCsv.Size = New System.Drawing.Size(92, 26)
        Btn_MdTcpFc01SaveCsv.TabIndex = 125
        Btn_MdTcpFc01SaveCsv.Text = "Save to CSV"
        Btn_MdTcpFc01SaveCsv.UseVisualStyleBackColor = True
        '
        'NmrUD_MdTcpFc01RecordTimes
        '
        NmrUD_MdTcpFc01RecordTimes.AutoSize = True
        NmrUD_MdTcpFc01RecordTimes.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NmrUD_MdTcpFc01RecordTimes.Location = New System.Drawing.Point(397, 40)
        NmrUD_MdTcpFc01RecordTimes.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        NmrUD_MdTcpFc01RecordTimes.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        NmrUD_MdTcpFc01RecordTimes.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        NmrUD_MdTcpFc01RecordTimes.Name = "NmrUD_MdTcpFc01RecordTimes"
        NmrUD_MdTcpFc01RecordTimes.Size = New System.Drawing.Size(61, 22)
        NmrUD_MdTcpFc01RecordTimes.TabIndex = 119
        NmrUD_MdTcpFc01RecordTimes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        NmrUD_MdTcpFc01RecordTimes.Value = New Decimal(New Integer() {999, 0, 0, 0})
        '
        'NmrUD_MdTcpFc01Address
        '
        NmrUD_MdTcpFc01Address.AutoSize = True
        NmrUD_MdTcpFc01Address.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NmrUD_MdTcpFc01Address.Location = New System.Drawing.Point(201, 40)
        NmrUD_MdTcpFc01Address.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        NmrUD_MdTcpFc01Address.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        NmrUD_MdTcpFc01Address.Name = "NmrUD_MdTcpFc01Address"
        NmrUD_MdTcpFc01Address.Size = New System.Drawing.Size(70, 22)
        NmrUD_MdTcpFc01Address.TabIndex = 118
        NmrUD_MdTcpFc01Address.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NmrUD_MdTcpFc01Qty
        '
        NmrUD_MdTcpFc01Qty.AutoSize = True
        NmrUD_MdTcpFc01Qty.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NmrUD_MdTcpFc01Qty.Location = New System.Drawing.Point(279, 40)
        NmrUD_MdTcpFc01Qty.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        NmrUD_MdTcpFc01Qty.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        NmrUD_MdTcpFc01Qty.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        NmrUD_MdTcpFc01Qty.Name = "NmrUD_MdTcpFc01Qty"
        NmrUD_MdTcpFc01Qty.Size = New System.Drawing.Size(50, 22)
        NmrUD_MdTcpFc01Qty.TabIndex = 117
        NmrUD_MdTcpFc01Qty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        NmrUD_MdTcpFc01Qty.Value = New Decimal(New Integer() {16, 0, 0, 0})
        '
        'CkBox_MdTcpFc01Log
        '
        CkBox_MdTcpFc01Log.AutoSize = True
        CkBox_MdTcpFc01Log.BackColor = Color.Silver
        CkBox_MdTcpFc01Log.Location = New System.Drawing.Point(579, 50)
        CkBox_MdTcpFc01Log.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        CkBox_MdTcpFc01Log.Name = "CkBox_MdTcpFc01Log"
        CkBox_MdTcpFc01Log.Size = New System.Drawing.Size(68, 20)
        CkBox_MdTcpFc01Log.TabIndex = 114
        CkBox_MdTcpFc01Log.Text = "Record"
        CkBox_MdTcpFc01Log.UseVisualStyleBackColor = False
        '
        'Lbl_MdTcpFc01Qty
        '
        Lbl_MdTcpFc01Qty.AutoSize = True
        Lbl_MdTcpFc01Qty.BackColor = Color.FromKnownColor(KnownColor.Control)
        Lbl_MdTcpFc01Qty.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Lbl_MdTcpFc01Qty.Location = New System.Drawing.Point(279, 20)
        Lbl_MdTcpFc01Qty.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Lbl_MdTcpFc01Qty.Name = "Lbl_MdTcpFc01Qty"
        Lbl_MdTcpFc01Qty.Size = New System.Drawing.Size(29, 16)
        Lbl_MdTcpFc01Qty.TabIndex = 113
        Lbl_MdTcpFc01Qty.Text = "Qty"
        Lbl_MdTcpFc01Qty.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdTcpFc01Address
        '
        Lbl_MdTcpFc01Address.AutoSize = True
        Lbl_MdTcpFc01Address.BackColor = Color.FromKnownColor(KnownColor.Control)
        Lbl_MdTcpFc01Address.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Lbl_MdTcpFc01Address.Location = New System.Drawing.Point(201, 20)
        Lbl_MdTcpFc01Address.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Lbl_MdTcpFc01Address.Name = "Lbl_MdTcpFc01Address"
        Lbl_MdTcpFc01Address.Size = New System.Drawing.Size(56, 16)
        Lbl_MdTcpFc01Address.TabIndex = 112
        Lbl_MdTcpFc01Address.Tag = ""
        Lbl_MdTcpFc01Address.Text = "Address"
        Lbl_MdTcpFc01Address.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdTcpFc01RecordTimesCurrently
        '
        Lbl_MdTcpFc01RecordTimesCurrently.AutoSize = True
        Lbl_MdTcpFc01RecordTimesCurrently.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Lbl_MdTcpFc01RecordTimesCurrently.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Lbl_MdTcpFc01RecordTimesCurrently.Location = New System.Drawing.Point(552, 390)
        Lbl_MdTcpFc01RecordTimesCurrently.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Lbl_MdTcpFc01RecordTimesCurrently.Name = "Lbl_MdTcpFc01RecordTimesCurrently"
        Lbl_MdTcpFc01RecordTimesCurrently.Size = New System.Drawing.Size(92, 16)
        Lbl_MdTcpFc01RecordTimesCurrently.TabIndex = 105
        Lbl_MdTcpFc01RecordTimesCurrently.Text = "Current times"
        Lbl_MdTcpFc01RecordTimesCurrently.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Lbl_MdTcpFc01RecordTimesCurrently.Visible = False
        '
        'Lbl_MdTcpFc01RecordTimes
        '
        Lbl_MdTcpFc01RecordTimes.AutoSize = True
        Lbl_MdTcpFc01RecordTimes.BackColor = Color.FromKnownColor(KnownColor.Control)
        Lbl_MdTcpFc01RecordTimes.Location = New System.Drawing.Point(397, 20)
        Lbl_MdTcpFc01RecordTimes.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Lbl_MdTcpFc01RecordTimes.Name = "Lbl_MdTcpFc01RecordTimes"
        Lbl_MdTcpFc01RecordTimes.Size = New System.Drawing.Size(69, 16)
        Lbl_MdTcpFc01RecordTimes.TabIndex = 104
        Lbl_MdTcpFc01RecordTimes.Text = "Frequency"
        Lbl_MdTcpFc01RecordTimes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CkBox_MdTcpFc01Active
        '
        CkBox_MdTcpFc01Active.AutoSize = True
        CkBox_MdTcpFc01Active.BackColor = Color.Silver
        CkBox_MdTcpFc01Active.Location = New System.Drawing.Point(579, 20)
        CkBox_MdTcpFc01Active.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        CkBox_MdTcpFc01Active.Name = "CkBox_MdTcpFc01Active"
        CkBox_MdTcpFc01Active.Size = New System.Drawing.Size(92, 20)
        CkBox_MdTcpFc01Active.TabIndex = 102
        CkBox_MdTcpFc01Active.Text = "Continuous"
        CkBox_MdTcpFc01Active.UseVisualStyleBackColor = False
        '
        'Btn_MdTcpFc01ClearDgv
        '
        Btn_MdTcpFc01ClearDgv.AutoSize = True
        Btn_MdTcpFc01ClearDgv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Btn_MdTcpFc01ClearDgv.Location = New System.Drawing.Point(483, 356)
        Btn_MdTcpFc01ClearDgv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Btn_MdTcpFc01ClearDgv.Name = "Btn_MdTcpFc01ClearDgv"
        Btn_MdTcpFc01ClearDgv.Size = New System.Drawing.Size(93, 26)
        Btn_MdTcpFc01ClearDgv.TabIndex = 101
        Btn_MdTcpFc01ClearDgv.Text = "Clear Record"
        Btn_MdTcpFc01ClearDgv.UseVisualStyleBackColor = True
        '
        'Txt_MdTcpFc01ResultCrLf
        '
        Txt_MdTcpFc01ResultCrLf.Font = New System.Drawing.Font("Inconsolata", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_MdTcpFc01ResultCrLf.Location = New System.Drawing.Point(585, 194)
        Txt_MdTcpFc01ResultCrLf.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Txt_MdTcpFc01ResultCrLf.Multiline = True
        Txt_MdTcpFc01ResultCrLf.Name = "Txt_MdTcpFc01ResultCrLf"
        Txt_MdTcpFc01ResultCrLf.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Txt_MdTcpFc01ResultCrLf.Size = New System.Drawing.Size(86, 64)
        Txt_MdTcpFc01ResultCrLf.TabIndex = 98
        Txt_MdTcpFc01ResultCrLf.Visible = False
        '
        'Dgv_MdTcpFc01
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Dgv_MdTcpFc01.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle4
        Dgv_MdTcpFc01.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Dgv_MdTcpFc01.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Dgv_MdTcpFc01.DefaultCellStyle = DataGridViewCellStyle5
        Dgv_MdTcpFc01.Location = New System.Drawing.Point(8, 100)
        Dgv_MdTcpFc01.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Dgv_MdTcpFc01.Name = "Dgv_MdTcpFc01"
        Dgv_MdTcpFc01.RowTemplate.Height = 35
        Dgv_MdTcpFc01.Size = New System.Drawing.Size(582, 250)
        Dgv_MdTcpFc01.TabIndex = 100
        '
        'Txt_MdTcpFc01ReceiveMsg
        '
        Txt_MdTcpFc01ReceiveMsg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_MdTcpFc01ReceiveMsg.Location = New System.Drawing.Point(8, 445)
        Txt_MdTcpFc01ReceiveMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Txt_MdTcpFc01ReceiveMsg.Multiline = True
        Txt_MdTcpFc01ReceiveMsg.Name = "Txt_MdTcpFc01ReceiveMsg"
        Txt_MdTcpFc01ReceiveMsg.ReadOnly = True
        Txt_MdTcpFc01ReceiveMsg.Size = New System.Drawing.Size(660, 22)
        Txt_MdTcpFc01ReceiveMsg.TabIndex = 92
        Txt_MdTcpFc01ReceiveMsg.Visible = False
        '
        'Txt_MdTcpFc01SendMSg
        '
        Txt_MdTcpFc01SendMSg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_MdTcpFc01SendMSg.Location = New System.Drawing.Point(8, 424)
        Txt_MdTcpFc01SendMSg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Txt_MdTcpFc01SendMSg.Name = "Txt_MdTcpFc01SendMSg"
        Txt_MdTcpFc01SendMSg.ReadOnly = True
        Txt_MdTcpFc01SendMSg.Size = New System.Drawing.Size(660, 22)
        Txt_MdTcpFc01SendMSg.TabIndex = 91
        Txt_MdTcpFc01SendMSg.Visible = False
        '
        'Btn_MdTcpFc01Read
        '
        Btn_MdTcpFc01Read.AutoSize = True
        Btn_MdTcpFc01Read.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Btn_MdTcpFc01Read.Location = New System.Drawing.Point(341, 40)
        Btn_MdTcpFc01Read.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Btn_MdTcpFc01Read.Name = "Btn_MdTcpFc01Read"
        Btn_MdTcpFc01Read.Size = New System.Drawing.Size(48, 26)
        Btn_MdTcpFc01Read.TabIndex = 90
        Btn_MdTcpFc01Read.Text = "Read"
        Btn_MdTcpFc01Read.UseVisualStyleBackColor = True
        '
        'Lbl_MdTcpFc01ReceiveMsg
        '
        Lbl_MdTcpFc01ReceiveMsg.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Lbl_MdTcpFc01ReceiveMsg.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Lbl_MdTcpFc01ReceiveMsg.Location = New System.Drawing.Point(590, 413)
        Lbl_MdTcpFc01ReceiveMsg.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Lbl_MdTcpFc01ReceiveMsg.Name = "Lbl_MdTcpFc01ReceiveMsg"
        Lbl_MdTcpFc01ReceiveMsg.Size = New System.Drawing.Size(81, 22)
        Lbl_MdTcpFc01ReceiveMsg.TabIndex = 85
        Lbl_MdTcpFc01ReceiveMsg.Text = "Receiver Message"
        Lbl_MdTcpFc01ReceiveMsg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Lbl_MdTcpFc01ReceiveMsg.Visible = False
        '
        'Lbl_MdTcpFc01SendMsg
        '
        Lbl_MdTcpFc01SendMsg.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Lbl_MdTcpFc01SendMsg.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Lbl_MdTcpFc01SendMsg.Location = New System.Drawing.Point(505, 413)
        Lbl_MdTcpFc01SendMsg.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Lbl_MdTcpFc01SendMsg.Name = "Lbl_MdTcpFc01SendMsg"
        Lbl_MdTcpFc01SendMsg.Size = New System.Drawing.Size(65, 26)
        Lbl_MdTcpFc01SendMsg.TabIndex = 84
        Lbl_MdTcpFc01SendMsg.Text = "Send Message"
        Lbl_MdTcpFc01SendMsg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Lbl_MdTcpFc01SendMsg.Visible = False
        '
        'TabPageTcpFc02
        '
        TabPageTcpFc02.BackColor = Color.FromKnownColor(KnownColor.Control)
        TabPageTcpFc02.Controls.Add(GpBox_MdTcpFc02)
        TabPageTcpFc02.Location = New System.Drawing.Point(4, 25)
        TabPageTcpFc02.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        TabPageTcpFc02.Name = "TabPageTcpFc02"
        TabPageTcpFc02.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        TabPageTcpFc02.Size = New System.Drawing.Size(746, 491)
        TabPageTcpFc02.TabIndex = 1
        TabPageTcpFc02.Text = "02  Read Input Status  "
        '
        'GpBox_MdTcpFc02
        '
        GpBox_MdTcpFc02.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        GpBox_MdTcpFc02.BackColor = Color.Silver
        GpBox_MdTcpFc02.Controls.Add(Dgv_MdTcpFc02_straight)
        GpBox_MdTcpFc02.Controls.Add(Lbl_FC02_byte_length)
        GpBox_MdTcpFc02.Controls.Add(Lbl_MdTcpFc02AddressHex)
        GpBox_MdTcpFc02.Controls.Add(NmrUD_MdTcpFc02AddressHex)
        GpBox_MdTcpFc02.Controls.Add(Txt_MdTcpFc02SaveFileName)
        GpBox_MdTcpFc02.Controls.Add(Txt_MdTcpFc02SaveFileNameInput)
        GpBox_MdTcpFc02.Controls.Add(NmrUD_MdTcpFc02ID)
        GpBox_MdTcpFc02.Controls.Add(Lbl_MdTcpFc02ID)
        GpBox_MdTcpFc02.Controls.Add(NmrUD_MdTcpFc02Station)
        GpBox_MdTcpFc02.Controls.Add(Lbl_MdTcpFc02Function)
        GpBox_MdTcpFc02.Controls.Add(Lbl_MdTcpFc02Station)
        GpBox_MdTcpFc02.Controls.Add(Txt_MdTcpFc02Function)
        GpBox_MdTcpFc02.Controls.Add(CkBox_MdTcpFc02AutoSaveCsv)
        GpBox_MdTcpFc02.Controls.Add(Lbl_MdTcpFc02SamplingSec)
        GpBox_MdTcpFc02.Controls.Add(NmrUD_MdTcpFc02SamplingSec)
        GpBox_MdTcpFc02.Controls.Add(RdBtn_MdTcpFc02Down)
        GpBox_MdTcpFc02.Controls.Add(RdBtn_MdTcpFc02Up)
        GpBox_MdTcpFc02.Controls.Add(Txt_MdTcpFc02SaveFileNameDate)
        GpBox_MdTcpFc02.Controls.Add(Btn_MdTcpFc02SaveCsv)
        GpBox_MdTcpFc02.Controls.Add(NmrUD_MdTcpFc02RecordTimes)
        GpBox_MdTcpFc02.Controls.Add(NmrUD_MdTcpFc02Qty)
        GpBox_MdTcpFc02.Controls.Add(NmrUD_MdTcpFc02Address)
        GpBox_MdTcpFc02.Controls.Add(CkBox_MdTcpFc02Log)
        GpBox_MdTcpFc02.Controls.Add(Lbl_MdTcpFc02Qty)
        GpBox_MdTcpFc02.Controls.Add(Lbl_MdTcpFc02Address)
        GpBox_MdTcpFc02.Controls.Add(Lbl_MdTcpFc02RecordTimesCurrently)
        GpBox_MdTcpFc02.Controls.Add(Lbl_MdTcpFc02RecordTimes)
        GpBox_MdTcpFc02.Controls.Add(CkBox_MdTcpFc02Active)
        GpBox_MdTcpFc02.Controls.Add(Btn_MdTcpFc02ClearDgv)
        GpBox_MdTcpFc02.Controls.Add(txtResult_FC02_CRLF)
        GpBox_MdTcpFc02.Controls.Add(Txt_MdTcpFc02Result)
        GpBox_MdTcpFc02.Controls.Add(Dgv_MdTcpFc02)
        GpBox_MdTcpFc02.Controls.Add(Txt_MdTcpFc02ReceiveMsg)
        GpBox_MdTcpFc02.Controls.Add(Txt_MdTcpFc02SendMSg)
        GpBox_MdTcpFc02.Controls.Add(Btn_MdTcpFc02Read)
        GpBox_MdTcpFc02.Controls.Add(Lbl_MdTcpFc02ReceiveMsg)
        GpBox_MdTcpFc02.Controls.Add(Lbl_MdTcpFc02SendMsg)
        GpBox_MdTcpFc02.Location = New System.Drawing.Point(12, 5)
        GpBox_MdTcpFc02.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        GpBox_MdTcpFc02.Name = "GpBox_MdTcpFc02"
        GpBox_MdTcpFc02.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        GpBox_MdTcpFc02.Size = New System.Drawing.Size(714, 490)
        GpBox_MdTcpFc02.TabIndex = 72
        GpBox_MdTcpFc02.TabStop = False
        '
        'Dgv_MdTcpFc02_straight
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Dgv_MdTcpFc02_straight.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle6
        Dgv_MdTcpFc02_straight.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Dgv_MdTcpFc02_straight.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Dgv_MdTcpFc02_straight.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Sunken
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle7.NullValue = Nothing
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Dgv_MdTcpFc02_straight.DefaultCellStyle = DataGridViewCellStyle7
        Dgv_MdTcpFc02_straight.Location = New System.Drawing.Point(7, 111)
        Dgv_MdTcpFc02_straight.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Dgv_MdTcpFc02_straight.Name = "Dgv_MdTcpFc02_straight"
        Dgv_MdTcpFc02_straight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Dgv_MdTcpFc02_straight.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Single
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.NullValue = Nothing
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Dgv_MdTcpFc02_straight.RowHeadersDefaultCellStyle = DataGridViewCellStyle8
        Dgv_MdTcpFc02_straight.RowTemplate.Height = 24
        Dgv_MdTcpFc02_straight.Size = New System.Drawing.Size(582, 250)
        Dgv_MdTcpFc02_straight.TabIndex = 160
        '
        'Lbl_FC02_byte_length
        '
        Lbl_FC02_byte_length.AutoSize = True
        Lbl_FC02_byte_length.BackColor = Color.FromKnownColor(KnownColor.Control)
        Lbl_FC02_byte_length.Location = New System.Drawing.Point(345, 20)
        Lbl_FC02_byte_length.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Lbl_FC02_byte_length.Name = "Lbl_FC02_byte_length"
        Lbl_FC02_byte_length.Size = New System.Drawing.Size(47, 16)
        Lbl_FC02_byte_length.TabIndex = 155
        Lbl_FC02_byte_length.Text = "Length"
        Lbl_FC02_byte_length.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdTcpFc02AddressHex
        '
        Lbl_MdTcpFc02AddressHex.AutoSize = True
        Lbl_MdTcpFc02AddressHex.BackColor = Color.FromKnownColor(KnownColor.Control)
        Lbl_MdTcpFc02AddressHex.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_MdTcpFc02AddressHex.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Lbl_MdTcpFc02AddressHex.Location = New System.Drawing.Point(218, 76)
        Lbl_MdTcpFc02AddressHex.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Lbl_MdTcpFc02AddressHex.Name = "Lbl_MdTcpFc02AddressHex"
        Lbl_MdTcpFc02AddressHex.Size = New System.Drawing.Size(31, 16)
        Lbl_MdTcpFc02AddressHex.TabIndex = 152
        Lbl_MdTcpFc02AddressHex.Tag = ""
        Lbl_MdTcpFc02AddressHex.Text = "Hex"
        Lbl_MdTcpFc02AddressHex.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NmrUD_MdTcpFc02AddressHex
        '
        NmrUD_MdTcpFc02AddressHex.AutoSize = True
        NmrUD_MdTcpFc02AddressHex.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NmrUD_MdTcpFc02AddressHex.Hexadecimal = True
        NmrUD_MdTcpFc02AddressHex.Location = New System.Drawing.Point(249, 72)
        NmrUD_MdTcpFc02AddressHex.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        NmrUD_MdTcpFc02AddressHex.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        NmrUD_MdTcpFc02AddressHex.Name = "NmrUD_MdTcpFc02AddressHex"
        NmrUD_MdTcpFc02AddressHex.Size = New System.Drawing.Size(70, 22)
        NmrUD_MdTcpFc02AddressHex.TabIndex = 151
        NmrUD_MdTcpFc02AddressHex.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_MdTcpFc02SaveFileName
        '
        Txt_MdTcpFc02SaveFileName.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_MdTcpFc02SaveFileName.Location = New System.Drawing.Point(11, 418)
        Txt_MdTcpFc02SaveFileName.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Txt_MdTcpFc02SaveFileName.Name = "Txt_MdTcpFc02SaveFileName"
        Txt_MdTcpFc02SaveFileName.ReadOnly = True
        Txt_MdTcpFc02SaveFileName.Size = New System.Drawing.Size(484, 22)
        Txt_MdTcpFc02SaveFileName.TabIndex = 150
        '
        'Txt_MdTcpFc02SaveFileNameInput
        '
        Txt_MdTcpFc02SaveFileNameInput.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_MdTcpFc02SaveFileNameInput.Location = New System.Drawing.Point(11, 395)
        Txt_MdTcpFc02SaveFileNameInput.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Txt_MdTcpFc02SaveFileNameInput.Name = "Txt_MdTcpFc02SaveFileNameInput"
        Txt_MdTcpFc02SaveFileNameInput.Size = New System.Drawing.Size(300, 22)
        Txt_MdTcpFc02SaveFileNameInput.TabIndex = 149
        Txt_MdTcpFc02SaveFileNameInput.Text = "TCP_FC02_資料紀錄_"
        '
        'NmrUD_MdTcpFc02ID
        '
        NmrUD_MdTcpFc02ID.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NmrUD_MdTcpFc02ID.Location = New System.Drawing.Point(16, 40)
        NmrUD_MdTcpFc02ID.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        NmrUD_MdTcpFc02ID.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        NmrUD_MdTcpFc02ID.Name = "NmrUD_MdTcpFc02ID"
        NmrUD_MdTcpFc02ID.Size = New System.Drawing.Size(50, 22)
        NmrUD_MdTcpFc02ID.TabIndex = 145
        NmrUD_MdTcpFc02ID.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        NmrUD_MdTcpFc02ID.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Lbl_MdTcpFc02ID
        '
        Lbl_MdTcpFc02ID.AutoSize = True
        Lbl_MdTcpFc02ID.BackColor = Color.FromKnownColor(KnownColor.Control)
        Lbl_MdTcpFc02ID.Location = New System.Drawing.Point(16, 20)
        Lbl_MdTcpFc02ID.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Lbl_MdTcpFc02ID.Name = "Lbl_MdTcpFc02ID"
        Lbl_MdTcpFc02ID.Size = New System.Drawing.Size(20, 16)
        Lbl_MdTcpFc02ID.TabIndex = 144
        Lbl_MdTcpFc02ID.Text = "ID"
        Lbl_MdTcpFc02ID.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NmrUD_MdTcpFc02Station
        '
        NmrUD_MdTcpFc02Station.AutoSize = True
        NmrUD_MdTcpFc02Station.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NmrUD_MdTcpFc02Station.Location = New System.Drawing.Point(93, 40)
        NmrUD_MdTcpFc02Station.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        NmrUD_MdTcpFc02Station.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        NmrUD_MdTcpFc02Station.Name = "NmrUD_MdTcpFc02Station"
        NmrUD_MdTcpFc02Station.Size = New System.Drawing.Size(50, 22)
        NmrUD_MdTcpFc02Station.TabIndex = 137
        NmrUD_MdTcpFc02Station.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        NmrUD_MdTcpFc02Station.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Lbl_MdTcpFc02Function
        '
        Lbl_MdTcpFc02Function.AutoSize = True
        Lbl_MdTcpFc02Function.BackColor = Color.FromKnownColor(KnownColor.Control)
        Lbl_MdTcpFc02Function.Location = New System.Drawing.Point(171, 20)
        Lbl_MdTcpFc02Function.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Lbl_MdTcpFc02Function.Name = "Lbl_MdTcpFc02Function"
        Lbl_MdTcpFc02Function.Size = New System.Drawing.Size(38, 16)
        Lbl_MdTcpFc02Function.TabIndex = 136
        Lbl_MdTcpFc02Function.Text = "Code"
        Lbl_MdTcpFc02Function.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdTcpFc02Station
        '
        Lbl_MdTcpFc02Station.AutoSize = True
        Lbl_MdTcpFc02Station.BackColor = Color.FromKnownColor(KnownColor.Control)
        Lbl_MdTcpFc02Station.Location = New System.Drawing.Point(93, 20)
        Lbl_MdTcpFc02Station.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Lbl_MdTcpFc02Station.Name = "Lbl_MdTcpFc02Station"
        Lbl_MdTcpFc02Station.Size = New System.Drawing.Size(49, 16)
        Lbl_MdTcpFc02Station.TabIndex = 135
        Lbl_MdTcpFc02Station.Text = "Station"
        Lbl_MdTcpFc02Station.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Txt_MdTcpFc02Function
        '
        Txt_MdTcpFc02Function.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_MdTcpFc02Function.Location = New System.Drawing.Point(171, 40)
        Txt_MdTcpFc02Function.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Txt_MdTcpFc02Function.Name = "Txt_MdTcpFc02Function"
        Txt_MdTcpFc02Function.ReadOnly = True
        Txt_MdTcpFc02Function.Size = New System.Drawing.Size(32, 22)
        Txt_MdTcpFc02Function.TabIndex = 134
        Txt_MdTcpFc02Function.Text = "02"
        Txt_MdTcpFc02Function.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CkBox_MdTcpFc02AutoSaveCsv
        '
        CkBox_MdTcpFc02AutoSaveCsv.AutoSize = True
        CkBox_MdTcpFc02AutoSaveCsv.BackColor = Color.Silver
        CkBox_MdTcpFc02AutoSaveCsv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CkBox_MdTcpFc02AutoSaveCsv.Location = New System.Drawing.Point(18, 367)
        CkBox_MdTcpFc02AutoSaveCsv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
    End Sub
End Class
