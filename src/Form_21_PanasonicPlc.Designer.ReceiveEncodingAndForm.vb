Partial Class Form_21_PanasonicPlc
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        '
        'TxtReceive
        '
        Me.TxtReceive.Location = New System.Drawing.Point(430, 15)
        Me.TxtReceive.Multiline = True
        Me.TxtReceive.Name = "TxtReceive"
        Me.TxtReceive.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TxtReceive.Size = New System.Drawing.Size(190, 170)
        Me.TxtReceive.TabIndex = 31
        '
        'Lbl_ReceiveByte
        '
        Me.Lbl_ReceiveByte.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Lbl_ReceiveByte.Location = New System.Drawing.Point(10, 110)
        Me.Lbl_ReceiveByte.Name = "Lbl_ReceiveByte"
        Me.Lbl_ReceiveByte.Size = New System.Drawing.Size(75, 25)
        Me.Lbl_ReceiveByte.TabIndex = 41
        Me.Lbl_ReceiveByte.Text = "        "
        Me.Lbl_ReceiveByte.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BtnClearReceive
        '
        Me.BtnClearReceive.Location = New System.Drawing.Point(6, 25)
        Me.BtnClearReceive.Name = "BtnClearReceive"
        Me.BtnClearReceive.Size = New System.Drawing.Size(80, 45)
        Me.BtnClearReceive.TabIndex = 42
        Me.BtnClearReceive.Text = "清除" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "接收區"
        Me.BtnClearReceive.UseVisualStyleBackColor = True
        '
        'GroupBox_Encoding
        '
        Me.GroupBox_Encoding.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupBox_Encoding.Controls.Add(Me.rbn_Default)
        Me.GroupBox_Encoding.Controls.Add(Me.rbn_BigEndianUnicode)
        Me.GroupBox_Encoding.Controls.Add(Me.rbn_UTF7)
        Me.GroupBox_Encoding.Controls.Add(Me.rbn_Unicode)
        Me.GroupBox_Encoding.Controls.Add(Me.rbn_ASCII)
        Me.GroupBox_Encoding.Controls.Add(Me.rbn_UTF32)
        Me.GroupBox_Encoding.Controls.Add(Me.rbn_UTF8)
        Me.GroupBox_Encoding.Location = New System.Drawing.Point(755, 115)
        Me.GroupBox_Encoding.Name = "GroupBox_Encoding"
        Me.GroupBox_Encoding.Size = New System.Drawing.Size(250, 335)
        Me.GroupBox_Encoding.TabIndex = 32
        Me.GroupBox_Encoding.TabStop = False
        Me.GroupBox_Encoding.Text = "編碼方式"
        Me.GroupBox_Encoding.Visible = False
        '
        'rbn_Default
        '
        Me.rbn_Default.AutoSize = True
        Me.rbn_Default.Location = New System.Drawing.Point(15, 141)
        Me.rbn_Default.Name = "rbn_Default"
        Me.rbn_Default.Size = New System.Drawing.Size(72, 20)
        Me.rbn_Default.TabIndex = 6
        Me.rbn_Default.TabStop = True
        Me.rbn_Default.Text = "Default"
        Me.rbn_Default.UseVisualStyleBackColor = True
        '
        'rbn_BigEndianUnicode
        '
        Me.rbn_BigEndianUnicode.AutoSize = True
        Me.rbn_BigEndianUnicode.Location = New System.Drawing.Point(15, 117)
        Me.rbn_BigEndianUnicode.Name = "rbn_BigEndianUnicode"
        Me.rbn_BigEndianUnicode.Size = New System.Drawing.Size(145, 20)
        Me.rbn_BigEndianUnicode.TabIndex = 5
        Me.rbn_BigEndianUnicode.TabStop = True
        Me.rbn_BigEndianUnicode.Text = "BigEndianUnicode"
        Me.rbn_BigEndianUnicode.UseVisualStyleBackColor = True
        '
        'rbn_UTF7
        '
        Me.rbn_UTF7.AutoSize = True
        Me.rbn_UTF7.Location = New System.Drawing.Point(15, 165)
        Me.rbn_UTF7.Name = "rbn_UTF7"
        Me.rbn_UTF7.Size = New System.Drawing.Size(62, 20)
        Me.rbn_UTF7.TabIndex = 4
        Me.rbn_UTF7.Text = "UTF7"
        Me.rbn_UTF7.UseVisualStyleBackColor = True
        Me.rbn_UTF7.Visible = False
        '
        'rbn_Unicode
        '
        Me.rbn_Unicode.AutoSize = True
        Me.rbn_Unicode.Location = New System.Drawing.Point(15, 93)
        Me.rbn_Unicode.Name = "rbn_Unicode"
        Me.rbn_Unicode.Size = New System.Drawing.Size(79, 20)
        Me.rbn_Unicode.TabIndex = 3
        Me.rbn_Unicode.Text = "Unicode"
        Me.rbn_Unicode.UseVisualStyleBackColor = True
        '
        'rbn_ASCII
        '
        Me.rbn_ASCII.AutoSize = True
        Me.rbn_ASCII.Checked = True
        Me.rbn_ASCII.Location = New System.Drawing.Point(15, 21)
        Me.rbn_ASCII.Name = "rbn_ASCII"
        Me.rbn_ASCII.Size = New System.Drawing.Size(65, 20)
        Me.rbn_ASCII.TabIndex = 2
        Me.rbn_ASCII.TabStop = True
        Me.rbn_ASCII.Text = "ASCII"
        Me.rbn_ASCII.UseVisualStyleBackColor = True
        '
        'rbn_UTF32
        '
        Me.rbn_UTF32.AutoSize = True
        Me.rbn_UTF32.Location = New System.Drawing.Point(15, 69)
        Me.rbn_UTF32.Name = "rbn_UTF32"
        Me.rbn_UTF32.Size = New System.Drawing.Size(70, 20)
        Me.rbn_UTF32.TabIndex = 1
        Me.rbn_UTF32.Text = "UTF32"
        Me.rbn_UTF32.UseVisualStyleBackColor = True
        '
        'rbn_UTF8
        '
        Me.rbn_UTF8.AutoSize = True
        Me.rbn_UTF8.Location = New System.Drawing.Point(15, 45)
        Me.rbn_UTF8.Name = "rbn_UTF8"
        Me.rbn_UTF8.Size = New System.Drawing.Size(62, 20)
        Me.rbn_UTF8.TabIndex = 0
        Me.rbn_UTF8.Text = "UTF8"
        Me.rbn_UTF8.UseVisualStyleBackColor = True
        '
        'Timer_continue_send_allmode
        '
        Me.Timer_continue_send_allmode.Interval = 1000
        '
        'FormPanasonicPlc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1257, 818)
        Me.Controls.Add(Me.TabControl1)
        Me.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FormPanasonicPlc"
        Me.Text = "Panasonic  PLC"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage_FP.ResumeLayout(False)
        Me.TabPage_FP.PerformLayout()
        Me.TabControl_FX.ResumeLayout(False)
        Me.TabPage_FPReadX.ResumeLayout(False)
        Me.GpBox_MdRtuFc02.ResumeLayout(False)
        Me.GpBox_MdRtuFc02.PerformLayout()
        CType(Me.NmrUD_MdRtuFc02RecordTimes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdRtuFc02SamplingSec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdRtuFc02Qty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdRtuFc02Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdRtuFc02Station, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dgv_MdRtuFc02, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_FPReadY.ResumeLayout(False)
        Me.GpBox_RtuFc03.ResumeLayout(False)
        Me.GpBox_RtuFc03.PerformLayout()
        CType(Me.NmrUD_MdRtuFc03RecordTimes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdRtuFc03SamplingSec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdRtuFc03Qty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdRtuFc03Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdRtuFc03Station, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dgv_MdRtuFc03, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_FPReadR.ResumeLayout(False)
        Me.GpBox_RtuFc01.ResumeLayout(False)
        Me.GpBox_RtuFc01.PerformLayout()
        CType(Me.NmrUD_MdRtuFc01RecordTimes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdRtuFc01SamplingSec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdRtuFc01Qty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdRtuFc01Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdRtuFc01Station, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dgv_MdRtuFc01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_FPReadL.ResumeLayout(False)
        Me.GpBox_RtuFc04.ResumeLayout(False)
        Me.GpBox_RtuFc04.PerformLayout()
        CType(Me.NmrUD_MdRtuFc04RecordTimes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdRtuFc04SamplingSec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdRtuFc04Qty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdRtuFc04Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdRtuFc04Station, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dgv_MdRtuFc04, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_FPReadTC_SV.ResumeLayout(False)
        Me.GroupBox_ModbusRTU_Grid.ResumeLayout(False)
        Me.GroupBox_ModbusRTU_Grid.PerformLayout()
        CType(Me.NmrUD_FxD_qty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_FxD_Address, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_send_hex_word_hex.ResumeLayout(False)
        Me.GroupBox_send_hex_word_hex.PerformLayout()
        CType(Me.Dgv_RtuFc033, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_FPReadWX.ResumeLayout(False)
        Me.GpBox_RtuFc05.ResumeLayout(False)
        Me.GpBox_RtuFc05.PerformLayout()
        CType(Me.NmrUD_MdRtuFc05SamplingSec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdRtuFc05RecordTimes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdRtuFc05Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdRtuFc05Station, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Btn_MdRtuFc05, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_FPReadWY.ResumeLayout(False)
        Me.GpBox_RtuFc06.ResumeLayout(False)
        Me.GpBox_RtuFc06.PerformLayout()
        CType(Me.NmrUD_MdRtuFc06SetValue2word, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdRtuFc06SamplingSec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdRtuFc06RecordTimes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdRtuFc06SetValue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdRtuFc06Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdRtuFc06Station, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Btn_RtuFc06, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_FPReadWR.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.NmrUD_MdRtuFc15Qty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdRtuFc15Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdRtuFc15Station, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dgv_MdRtuFc15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_FPReadWL.ResumeLayout(False)
        Me.GpBox_MdRtuFc16.ResumeLayout(False)
        Me.GpBox_MdRtuFc16.PerformLayout()
        CType(Me.NmrUD_MdRtuFc16Qty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdRtuFc16Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdRtuFc16Station, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dgv_MdRtuFc16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_FPReadDT.ResumeLayout(False)
        Me.GpBox_MdRtuFc08.ResumeLayout(False)
        Me.GpBox_MdRtuFc08.PerformLayout()
        CType(Me.NmrUD_MdRtuFc08Station, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdRtuFc08Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdRtuFc08SetValue, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_Setup.ResumeLayout(False)
        Me.GroupBox_Setup.PerformLayout()
        Me.TabPage_Specification.ResumeLayout(False)
        Me.TabPage_Specification.PerformLayout()
        Me.TabPage_ComportAllMode.ResumeLayout(False)
        Me.GroupBox_All_mode.ResumeLayout(False)
        Me.GroupBox_SendTime.ResumeLayout(False)
        CType(Me.NumericUpDown_continue_time_allmode, System.ComponentModel.ISupportInitialize).EndInit()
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
        Me.GroupBox_allmode_Receive.ResumeLayout(False)
        Me.GroupBox_allmode_Receive.PerformLayout()
        CType(Me.NumericUpDown_allmode_ClearReceive_Length, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_Encoding.ResumeLayout(False)
        Me.GroupBox_Encoding.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
