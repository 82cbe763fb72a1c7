Partial Class Form_02_Binary_Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The controls no other part places: the rest of TCP FC04, FC05, FC06, TabPage7-15, Net,
    ''' HD-200M and the ZhenZhan group's first controls. Part10 finishes their layout.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        Me.NmrUD_MdTcpFc04RecordTimes.Location = New System.Drawing.Point(15, 260)
        Me.NmrUD_MdTcpFc04RecordTimes.Maximum = 900 : Me.NmrUD_MdTcpFc04RecordTimes.Minimum = 1 : Me.NmrUD_MdTcpFc04RecordTimes.Value = 10
        Me.NmrUD_MdTcpFc04Qty.Maximum = 16 : Me.NmrUD_MdTcpFc04Qty.Minimum = 1 : Me.NmrUD_MdTcpFc04Qty.Value = 1
        Me.NmrUD_MdTcpFc04Address.Maximum = 7999
        Place(Nothing, Me.NmrUD_MdTcpFc04Qty, "", 230, 60, 90, 26)
        Place(Nothing, Me.NmrUD_MdTcpFc04Address, "", 120, 60, 90, 26)
        Place(Nothing, Me.CkBox_MdTcpFc04Active, "連續", 15, 160, 95, 20)
        Place(Nothing, Me.CkBox_MdTcpFc04Log, "連續 紀錄", 15, 190, 95, 20)
        Place(Nothing, Me.Lbl_MdTcpFc04Qty, "讀取數量", 230, 30, 72, 16)
        Place(Nothing, Me.Lbl_MdTcpFc04Address, "起始位置", 120, 30, 72, 16)
        Place(Nothing, Me.LaLbl_MdTcpFc04RecordTimesCurrently, "目前次數", 1008, 479, 100, 16)
        Place(Nothing, Me.Lbl_MdTcpFc04RecordTimes, "連續 次數", 15, 240, 76, 16)
        Place(Nothing, Me.Btn_MdTcpFc04ClearDgv, "清除表格紀錄", 1000, 440, 114, 30)
        Place(Nothing, Me.Txt_MdTcpFc04Result1, "", 819, 26, 88, 133)
        Place(Nothing, Me.Txt_MdTcpFc04Result2, "", 912, 26, 90, 133)
        Place(Nothing, Me.Txt_MdTcpFc04Result3, "", 1012, 26, 90, 133)
        Me.Txt_MdTcpFc04Result1.Visible = False : Me.Txt_MdTcpFc04Result2.Visible = False : Me.Txt_MdTcpFc04Result3.Visible = False
        Me.Txt_MdTcpFc04Result2.Multiline = True : Me.Txt_MdTcpFc04Result3.Multiline = True
        Place(Nothing, Me.Dgv_MdTcpFc04, "", 120, 100, 990, 330)
        Place(Nothing, Me.Txt_MdTcpFc04SendMSg, "", 174, 479, 829, 30)
        Place(Nothing, Me.Txt_MdTcpFc04ReceiveMsg, "", 174, 508, 829, 34)
        Place(Nothing, Me.Btn_MdTcpFc04Read, "讀取 資料", 339, 60, 100, 26)
        Place(Nothing, Me.Lbl_MdTcpFc04SendMsg, "Send Message", 12, 480, 156, 26)
        Place(Nothing, Me.Lbl_MdTcpFc04ReceiveMsg, "Receiver Message", 12, 516, 156, 26)
        Place(Me.TabPage5, Me.GpBox_MdTcpFc05, "05  Write Single Coil", 15, 15, 700, 300)
        Me.TabPage5.Text = "05  Write Single Coil       "
        Place(Me.GpBox_MdTcpFc05, Me.Lbl_MdTcpFc05Address, "位置", 20, 40, 100, 20)
        Place(Me.GpBox_MdTcpFc05, Me.NmrUD_MdTcpFc05Address, "", 130, 38, 90, 26)
        Me.NmrUD_MdTcpFc05Address.Maximum = 7999
        Place(Me.GpBox_MdTcpFc05, Me.Lbl_MdTcpFc05OnOff, "ON / OFF", 20, 80, 100, 20)
        Place(Me.GpBox_MdTcpFc05, Me.Btn_MdTcpFc05On, "ON", 130, 75, 80, 30)
        Place(Me.GpBox_MdTcpFc05, Me.Btn_MdTcpFc05Off, "OFF", 220, 75, 80, 30)
        Place(Me.GpBox_MdTcpFc05, Me.Lbl_MdTcpFc05SendMsg, "Send Message", 20, 130, 140, 20)
        Place(Me.GpBox_MdTcpFc05, Me.Txt_MdTcpFc05SendMsg, "", 170, 127, 500, 27)
        Place(Me.GpBox_MdTcpFc05, Me.Lbl_MdTcpFc05ReceiveMsg, "Receiver Message", 20, 170, 140, 20)
        Place(Me.GpBox_MdTcpFc05, Me.Txt_MdTcpFc05ReceiveMsg, "", 170, 167, 500, 27)
        Place(Me.GpBox_MdTcpFc05, Me.Lbl_MdTcpFc05Errors, "Errors", 20, 210, 140, 20)
        Place(Me.GpBox_MdTcpFc05, Me.Txt_MdTcpFc05Errors, "", 170, 207, 500, 27)
        Place(Me.TabPage6, Me.GpBox_MdTcpFc06, "06  Write Single Register", 15, 15, 700, 300)
        Me.TabPage6.Text = "06  Write Single Register       "
        Place(Me.GpBox_MdTcpFc06, Me.Lbl_MdTcpFc06Address, "位置", 20, 40, 100, 20)
        Place(Me.GpBox_MdTcpFc06, Me.NmrUD_MdTcpFc06Address, "", 130, 38, 90, 26)
        Me.NmrUD_MdTcpFc06Address.Maximum = 7999
        Place(Me.GpBox_MdTcpFc06, Me.Lbl_MdTcpFc06SetValue, "數值", 20, 80, 100, 20)
        Place(Me.GpBox_MdTcpFc06, Me.NmrUD_MdTcpFc06SetValue, "", 130, 78, 90, 26)
        Me.NmrUD_MdTcpFc06SetValue.Maximum = 32767 : Me.NmrUD_MdTcpFc06SetValue.Minimum = -32768
        Place(Me.GpBox_MdTcpFc06, Me.Btn_MdTcpFc06Write, "寫入", 240, 75, 80, 30)
        Place(Me.GpBox_MdTcpFc06, Me.Label74, "Send Message", 20, 130, 140, 20)
        Place(Me.GpBox_MdTcpFc06, Me.Txt_MdTcpFc06SendMsg, "", 170, 127, 500, 27)
        Place(Me.GpBox_MdTcpFc06, Me.Lbl_MdTcpFc06ReceiveMsg, "Receiver Message", 20, 170, 140, 20)
        Place(Me.GpBox_MdTcpFc06, Me.Txt_MdTcpFc06ReceiveMsg, "", 170, 167, 500, 27)
        Place(Me.GpBox_MdTcpFc06, Me.Lbl_MdTcpFc06Errors, "Errors", 20, 210, 140, 20)
        Place(Me.GpBox_MdTcpFc06, Me.Txt_MdTcpFc06Errors, "", 170, 207, 500, 27)
        For Each tp As System.Windows.Forms.TabPage In {Me.TabPage7, Me.TabPage8, Me.TabPage9, Me.TabPage10, Me.TabPage11, Me.TabPage12, Me.TabPage13, Me.TabPage14, Me.TabPage15}
            tp.Text = "    "
        Next
        Me.TabPage_Net.Text = "Net"
        Place(Me.TabPage_Net, Me.GroupBox_Net, "Net", 6, 6, 725, 570)
        Place(Me.GroupBox_Net, Me.Btn_GetIP, "Get IP", 15, 30, 120, 30)
        Place(Me.GroupBox_Net, Me.Txt_showIP, "", 150, 32, 300, 27)
        Place(Me.GroupBox_Net, Me.Txt_ShowAllIP, "", 15, 70, 340, 200)
        Place(Me.GroupBox_Net, Me.Txt_ShowIPV4, "", 365, 70, 340, 200)
        Place(Me.GroupBox_Net, Me.Btn_GetMac, "Get MAC / OS", 15, 285, 120, 30)
        Place(Me.GroupBox_Net, Me.Txt_ShowMac, "", 150, 287, 300, 27)
        Place(Me.GroupBox_Net, Me.Txt_ShowOs, "", 15, 325, 690, 150)
        Me.Txt_ShowAllIP.Multiline = True : Me.Txt_ShowIPV4.Multiline = True : Me.Txt_ShowOs.Multiline = True
        Me.TabPage_Eikon_HD_200M.Text = "HD-200M"
        Place(Me.TabPage_Eikon_HD_200M, Me.GroupBox_HD_200M, "HD-200M", 6, 6, 725, 570)
        Place(Me.GroupBox_HD_200M, Me.CheckBox_HD_200M, "開始接收", 15, 30, 120, 24)
        Place(Me.GroupBox_HD_200M, Me.Button_Clear_HD_200M_TextBox, "清除", 150, 27, 80, 30)
        Place(Me.GroupBox_HD_200M, Me.Label_ReceiveByte_HD_200M, "", 250, 32, 100, 20)
        Place(Me.GroupBox_HD_200M, Me.Label_ReceiveByte_HD_200M_ING, "", 360, 32, 200, 20)
        Place(Me.GroupBox_HD_200M, Me.TextBox_HD_200M_TotalText, "", 15, 70, 690, 60)
        Place(Me.GroupBox_HD_200M, Me.TextBox_HD_200M_TotalText_test01, "", 15, 135, 690, 60)
        Place(Me.GroupBox_HD_200M, Me.TextBox_HD_200M_TotalText_test02, "", 15, 200, 690, 27)
        Me.TextBox_HD_200M_TotalText.Multiline = True : Me.TextBox_HD_200M_TotalText_test01.Multiline = True
        Place(Me.GroupBox_HD_200M, Me.Label_29, "", 15, 235, 340, 20)
        Place(Me.GroupBox_HD_200M, Me.Label_90, "", 365, 235, 340, 20)
        Dim names() As String = {"MAP", "SYS", "DIA", "PLS", "Date", "Time"}
        Dim cols()() As System.Windows.Forms.Label = {New System.Windows.Forms.Label() {Me.Label67, Me.Label_MAP, Me.Label_MAP_10}, New System.Windows.Forms.Label() {Me.Label66, Me.Label_SYS, Me.Label_SYS_10}, New System.Windows.Forms.Label() {Me.Label65, Me.Label_DIA, Me.Label_DIA_10}, New System.Windows.Forms.Label() {Me.Label64, Me.Label_PLS, Me.Label_PLS_10}, New System.Windows.Forms.Label() {Me.Label63, Me.Label_Date, Me.Label_Date_10}, New System.Windows.Forms.Label() {Me.Label62, Me.Label_Time, Me.Label_Time_10}}
        For i As Integer = 0 To 5
            Place(Me.GroupBox_HD_200M, cols(i)(0), names(i), 15, 270 + 40 * i, 80, 30)
            Place(Me.GroupBox_HD_200M, cols(i)(1), "", 100, 270 + 40 * i, 120, 30)
            Place(Me.GroupBox_HD_200M, cols(i)(2), "", 230, 270 + 40 * i, 150, 30)
        Next
        Me.TabPage_ZhenZhan.Text = "ZhenZhan"
        Place(Me.TabPage_ZhenZhan, Me.GroupBox_ZhenZhan, "ZhenZhan", 6, 6, 1090, 660)
        Place(Me.GroupBox_ZhenZhan, Me.CheckBox_zhenzhan_start_Read, "開始接收", 141, 20, 120, 24)
        Place(Me.GroupBox_ZhenZhan, Me.TextBox_LLLLL, "", 300, 20, 600, 27)
        Place(Me.GroupBox_ZhenZhan, Me.Label_save_filename, "", 10, 600, 300, 20)
        Place(Me.GroupBox_ZhenZhan, Me.TextBox_Folder, "", 10, 620, 300, 27)
        Place(Me.GroupBox_ZhenZhan, Me.Button_Folder, "Folder", 320, 615, 80, 35)
        Place(Me.GroupBox_ZhenZhan, Me.Button_save_to_new_excel, "存新檔", 410, 615, 100, 35)
        Me.Button_Folder.Visible = False : Me.Button_save_to_new_excel.Visible = False
        Me.GroupBox_ZhenZhan.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label_ZhenZhan_Receive, Me.Label9, Me.TextBox_input_size_length_ZhenZhan, Me.Label5, Me.DataGridView_ZhenZhan, Me.TextBox_input_time_ZhenZhan, Me.Label6, Me.Button_clearDataGrid, Me.TextBox_ZhenZhan_text, Me.Button_SavetoFile})
    End Sub

    ''' <summary>
    ''' Applies text, position and size in one call; with Nothing as parent the control's container
    ''' is left unchanged and only these three properties are set.
    ''' </summary>
    Private Sub Place(parent As System.Windows.Forms.Control, c As System.Windows.Forms.Control, text As String, x As Integer, y As Integer, w As Integer, h As Integer)
        ' Text is always overwritten, so passing "" clears any existing caption.
        c.Text = text
        c.Location = New System.Drawing.Point(x, y)
        c.Size = New System.Drawing.Size(w, h)
        If parent IsNot Nothing Then parent.Controls.Add(c)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart10()
        Dim DataGridViewCellStyle141 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle142 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.CheckBox_zhenzhan_start_Read.UseVisualStyleBackColor = True
        Me.Label_ZhenZhan_Receive.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_ZhenZhan_Receive.Location = New System.Drawing.Point(141, 147)
        Me.Label_ZhenZhan_Receive.Name = "Label_ZhenZhan_Receive"
        Me.Label_ZhenZhan_Receive.Size = New System.Drawing.Size(759, 26)
        Me.Label_ZhenZhan_Receive.TabIndex = 5
        Me.Label9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(8, 117)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(120, 32)
        Me.Label9.TabIndex = 15
        Me.Label9.Text = "發碼字串: "
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TextBox_input_size_length_ZhenZhan.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox_input_size_length_ZhenZhan.Enabled = False
        Me.TextBox_input_size_length_ZhenZhan.Location = New System.Drawing.Point(141, 83)
        Me.TextBox_input_size_length_ZhenZhan.Name = "TextBox_input_size_length_ZhenZhan"
        Me.TextBox_input_size_length_ZhenZhan.Size = New System.Drawing.Size(54, 27)
        Me.TextBox_input_size_length_ZhenZhan.TabIndex = 6
        Me.TextBox_input_size_length_ZhenZhan.Text = "91"
        Me.TextBox_input_size_length_ZhenZhan.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(8, 84)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(120, 32)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "接收長度設定: "
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        DataGridViewCellStyle141.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridView_ZhenZhan.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle141
        Me.DataGridView_ZhenZhan.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DataGridView_ZhenZhan.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Sunken
        Me.DataGridView_ZhenZhan.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewCellStyle142.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle142.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle142.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle142.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle142.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle142.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle142.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView_ZhenZhan.DefaultCellStyle = DataGridViewCellStyle142
        Me.DataGridView_ZhenZhan.Location = New System.Drawing.Point(10, 200)
        Me.DataGridView_ZhenZhan.Name = "DataGridView_ZhenZhan"
        Me.DataGridView_ZhenZhan.RowTemplate.Height = 24
        Me.DataGridView_ZhenZhan.Size = New System.Drawing.Size(1067, 384)
        Me.DataGridView_ZhenZhan.TabIndex = 8
        Me.TextBox_input_time_ZhenZhan.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox_input_time_ZhenZhan.Location = New System.Drawing.Point(141, 50)
        Me.TextBox_input_time_ZhenZhan.Name = "TextBox_input_time_ZhenZhan"
        Me.TextBox_input_time_ZhenZhan.Size = New System.Drawing.Size(54, 27)
        Me.TextBox_input_time_ZhenZhan.TabIndex = 13
        Me.TextBox_input_time_ZhenZhan.Text = "10"
        Me.TextBox_input_time_ZhenZhan.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(8, 51)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(120, 32)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "接收次數: "
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_clearDataGrid.Location = New System.Drawing.Point(900, 611)
        Me.Button_clearDataGrid.Name = "Button_clearDataGrid"
        Me.Button_clearDataGrid.Size = New System.Drawing.Size(174, 35)
        Me.Button_clearDataGrid.TabIndex = 12
        Me.Button_clearDataGrid.Text = "Clear Data Grid"
        Me.Button_clearDataGrid.UseVisualStyleBackColor = True
        Me.TextBox_ZhenZhan_text.Location = New System.Drawing.Point(141, 117)
        Me.TextBox_ZhenZhan_text.Name = "TextBox_ZhenZhan_text"
        Me.TextBox_ZhenZhan_text.Size = New System.Drawing.Size(759, 27)
        Me.TextBox_ZhenZhan_text.TabIndex = 10
        Me.TextBox_ZhenZhan_text.Text = "0069996, 0070043, 0070019, -000047, 0059992, 0060033, 0060012, -000041, 0000027, -" & _
            "000020, "
        Me.Button_SavetoFile.Enabled = False
        Me.Button_SavetoFile.Location = New System.Drawing.Point(813, 590)
        Me.Button_SavetoFile.Name = "Button_SavetoFile"
        Me.Button_SavetoFile.Size = New System.Drawing.Size(82, 56)
        Me.Button_SavetoFile.TabIndex = 11
        Me.Button_SavetoFile.Text = "存舊擋"
        Me.Button_SavetoFile.UseVisualStyleBackColor = True
        Me.Button_SavetoFile.Visible = False
        Me.Timer_SerialPort_Binary_pin_Detect.Interval = 1000
        Me.Timer_continue_send_Binary.Interval = 1000
        Me.Timer_continue_send_allmode.Interval = 1000
        Me.Timer_PinDetectComportAllmode.Interval = 1000
        Me.Timer_HD_200M.Interval = 200
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripTextBox1, Me.ToolStripMenuItem1})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(161, 51)
        Me.ToolStripTextBox1.Font = New System.Drawing.Font("Microsoft JhengHei UI", 9.0!)
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(100, 23)
        Me.ToolStripTextBox1.Text = "Copy"
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(160, 22)
        Me.ToolStripMenuItem1.Text = "Copy"
        Me.Timer_ModbusRTU_log.Interval = 250
        Me.Timer_ModbusTCP_FC04.Interval = 1000
        Me.Timer_ModbusTCP_FC01.Interval = 1000
        Me.Timer_ModbusRTU_Active.Interval = 1000
        Me.Timer_ModbusTcp_Fc02.Interval = 1000
        Me.Timer_ModbusTcp_Fc03.Interval = 1000
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(749, 621)
        Me.Controls.Add(Me.TabControl1)
        Me.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Form_02_Binary_Main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "ComPort"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage_Binary.ResumeLayout(False)
        Me.GpBox_ComportBinary.ResumeLayout(False)
        Me.GpBox_ComportBinary.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox_Text.ResumeLayout(False)
        Me.GroupBox_Text.PerformLayout()
        Me.GroupBox_HEX.ResumeLayout(False)
        Me.GroupBox_HEX.PerformLayout()
        Me.GroupBox_ModbusRTU.ResumeLayout(False)
        Me.GroupBox_ModbusRTU.PerformLayout()
        Me.GroupBox_ModbusAscii.ResumeLayout(False)
        Me.GroupBox_ModbusAscii.PerformLayout()
        Me.GroupBox_Binary_9_pin.ResumeLayout(False)
        Me.GroupBox_Binary_9_pin.PerformLayout()
        CType(Me.Picture_OFF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture_ON, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture_DTR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture_RTS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture_RI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture_CD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture_CTS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture_DSR, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_ComPort_Binary_Setup.ResumeLayout(False)
        Me.GroupBox_ComPort_Binary_Setup.PerformLayout()
        Me.GroupBox_Binary_Receive.ResumeLayout(False)
        Me.GroupBox_Binary_Receive.PerformLayout()
        CType(Me.NumericUpDown_wordwrap, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Receive_Length, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_SendTime.ResumeLayout(False)
        Me.GroupBox_SendTime.PerformLayout()
        CType(Me.NumericUpDown_continue_time, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_ComPort_Information.ResumeLayout(False)
        Me.TabPage_ComPort_Information.PerformLayout()
        Me.TabPage_Allmode.ResumeLayout(False)
        Me.GpBox_ComportAllmode.ResumeLayout(False)
        Me.GroupBox_send_ModbusAsscii.ResumeLayout(False)
        Me.GroupBox_send_ModbusAsscii.PerformLayout()
        Me.GroupBox_3_ModbusRTU.ResumeLayout(False)
        Me.GroupBox_3_ModbusRTU.PerformLayout()
        Me.GroupBox_2_sendHEX.ResumeLayout(False)
        Me.GroupBox_2_sendHEX.PerformLayout()
        Me.GroupBox_RS232_Pin_Detect.ResumeLayout(False)
        Me.GroupBox_RS232_Pin_Detect.PerformLayout()
        CType(Me.PicOFFF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicONN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicOFF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicON, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicRed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicDTR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicGreen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicRTS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicRI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicDCD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicCTS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicDSR, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_Setup.ResumeLayout(False)
        Me.GroupBox_Setup.PerformLayout()
        Me.GroupBox_send_hex_word_hex.ResumeLayout(False)
        Me.GroupBox_send_hex_word_hex.PerformLayout()
        Me.GroupBox_allmode_Receive.ResumeLayout(False)
        Me.GroupBox_allmode_Receive.PerformLayout()
        CType(Me.NumericUpDown_allmode_ClearReceive_Length, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_Encoding.ResumeLayout(False)
        Me.GroupBox_Encoding.PerformLayout()
        CType(Me.NumericUpDown_continue_time_allmode, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_Modbus_RTU.ResumeLayout(False)
        Me.GroupBox_RTUcomSetup.ResumeLayout(False)
        Me.GroupBox_RTUcomSetup.PerformLayout()
        Me.TabControl_Rtu.ResumeLayout(False)
        Me.TabPageRTU01.ResumeLayout(False)
        Me.GpBox_RtuFc01.ResumeLayout(False)
        Me.GpBox_RtuFc01.PerformLayout()
        CType(Me.NmrUD_RtuFc01RecordTimes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_RtuFc01SamplingSec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_RtuFc01Qty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_RtuFc01Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_RtuFc01Station, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dgv_RtuFc01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageRTU02.ResumeLayout(False)
        Me.GpBox_RtuFc02.ResumeLayout(False)
        Me.GpBox_RtuFc02.PerformLayout()
        CType(Me.NmrUD_RtuFc02RecordTimes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_RtuFc02SamplingSec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_RtuFc02Qty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_RtuFc02Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_RtuFc02Station, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dgv_RtuFc02, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageRTU03.ResumeLayout(False)
        Me.GpBox_RtuFc03.ResumeLayout(False)
        Me.GpBox_RtuFc03.PerformLayout()
        CType(Me.NmrUD_RtuFc03RecordTimes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_RtuFc03SamplingSec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_RtuFc03Qty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_RtuFc03Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_RtuFc03Station, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dgv_RtuFc03, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageRTU04.ResumeLayout(False)
        Me.GpBox_RtuFc04.ResumeLayout(False)
        Me.GpBox_RtuFc04.PerformLayout()
        CType(Me.NmrUD_RtuFc04RecordTimes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_RtuFc04SamplingSec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_RtuFc04Qty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_RtuFc04Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_RtuFc04Station, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dgv_RtuFc04, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageRTU05.ResumeLayout(False)
        Me.GpBox_RtuFc05.ResumeLayout(False)
        Me.GpBox_RtuFc05.PerformLayout()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_RtuFc05Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_RtuFc05Station, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Btn_RtuFc05, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageRTU06.ResumeLayout(False)
        Me.GpBox_RtuFc06.ResumeLayout(False)
        Me.GpBox_RtuFc06.PerformLayout()
        CType(Me.NmrUD_RtuFc06SetValue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_RtuFc06Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_RtuFc06Station, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Btn_RtuFc06, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageRTU033.ResumeLayout(False)
        Me.GroupBox_ModbusRTU_Grid.ResumeLayout(False)
        Me.GroupBox_ModbusRTU_Grid.PerformLayout()
        CType(Me.Dgv_RtuFc033, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_Modbus_Ascii.ResumeLayout(False)
        Me.GroupBox_AsciicomSetup.ResumeLayout(False)
        Me.GroupBox_AsciicomSetup.PerformLayout()
        Me.TabControl_Ascii.ResumeLayout(False)
        Me.TabPage16.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dgv_AsciiFc01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage17.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dgv_AsciiFc02, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage18.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        CType(Me.NumericUpDown_Ascii_FC03_Qty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Ascii_FC03_Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Ascii_FC03_Station, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dgv_AsciiFc03, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage19.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        CType(Me.NumericUpDown11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dgv_AsciiFc04, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage20.ResumeLayout(False)
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        CType(Me.NumericUpDown14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView_ModbusAscii_Fc05, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage21.ResumeLayout(False)
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        CType(Me.NumericUpDown_Ascii_FC06_Value, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Ascii_FC06_Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Ascii_FC06_Station, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView_ModbusAscii_Fc06, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage22.ResumeLayout(False)
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        CType(Me.DataGridView7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_Modbus_TCP.ResumeLayout(False)
        Me.GroupBox_ModbusTcp.ResumeLayout(False)
        Me.GroupBox_ModbusTcp.PerformLayout()
        Me.TabControl_ModbusTCP.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GpBox_MdTcpFc01.ResumeLayout(False)
        Me.GpBox_MdTcpFc01.PerformLayout()
        CType(Me.NmrUD_MdTcpFc01SamplingSec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdTcpFc01RecordTimes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdTcpFc01Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdTcpFc01Qty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dgv_MdTcpFc01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.GpBox_MdTcpFc02.ResumeLayout(False)
        Me.GpBox_MdTcpFc02.PerformLayout()
        CType(Me.NmrUD_MdTcpFc02SamplingSec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdTcpFc02RecordTimes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdTcpFc02Qty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdTcpFc02Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dgv_MdTcpFc02, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.GpBox_MdTcpFc03.ResumeLayout(False)
        Me.GpBox_MdTcpFc03.PerformLayout()
        CType(Me.NmrUD_MdTcpFc03SamplingSec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdTcpFc03RecordTimes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdTcpFc03Qty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdTcpFc03Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dgv_MdTcpFc03, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.GpBox_MdTcpFc04.ResumeLayout(False)
        Me.GpBox_MdTcpFc04.PerformLayout()
        CType(Me.NmrUD_MdTcpFc04SamplingSec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdTcpFc04RecordTimes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdTcpFc04Qty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdTcpFc04Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dgv_MdTcpFc04, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.GpBox_MdTcpFc05.ResumeLayout(False)
        Me.GpBox_MdTcpFc05.PerformLayout()
        CType(Me.NmrUD_MdTcpFc05Address, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.GpBox_MdTcpFc06.ResumeLayout(False)
        Me.GpBox_MdTcpFc06.PerformLayout()
        CType(Me.NmrUD_MdTcpFc06Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdTcpFc06SetValue, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_Net.ResumeLayout(False)
        Me.GroupBox_Net.ResumeLayout(False)
        Me.GroupBox_Net.PerformLayout()
        Me.TabPage_Eikon_HD_200M.ResumeLayout(False)
        Me.GroupBox_HD_200M.ResumeLayout(False)
        Me.GroupBox_HD_200M.PerformLayout()
        Me.TabPage_ZhenZhan.ResumeLayout(False)
        Me.GroupBox_ZhenZhan.ResumeLayout(False)
        Me.GroupBox_ZhenZhan.PerformLayout()
        CType(Me.DataGridView_ZhenZhan, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ContextMenuStrip1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
