Partial Class Form_02_Binary_Main
    Inherits System.Windows.Forms.Form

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
