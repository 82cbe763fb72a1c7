Partial Class Form_08_MitsubishiFX
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart11()
        Label60.Text = "目前接收"
        Label60.TextAlign = ContentAlignment.MiddleCenter
        Label8.BackColor = Color.FromArgb(CByte(255), CByte(224), CByte(192))
        Label8.Font = New Font("新細明體", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CByte(136))
        Label8.Location = New Point(16, 210)
        Label8.Margin = New Padding(2, 0, 2, 0)
        Label8.Name = "Label8"
        Label8.Size = New Size(47, 30)
        Label8.TabIndex = 56
        Label8.Text = "接收數量" & vbCrLf & "調整--->" & vbCrLf
        TxtReceiveHex.Font = New Font("Inconsolata", 14.25!, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        TxtReceiveHex.Location = New Point(70, 15)
        TxtReceiveHex.Margin = New Padding(2, 3, 2, 3)
        TxtReceiveHex.Multiline = True
        TxtReceiveHex.Name = "TxtReceiveHex"
        TxtReceiveHex.ScrollBars = ScrollBars.Vertical
        TxtReceiveHex.Size = New Size(258, 170)
        TxtReceiveHex.TabIndex = 45
        TxtReceive.Font = New Font("Inconsolata", 14.25!, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        TxtReceive.Location = New Point(334, 15)
        TxtReceive.Margin = New Padding(2, 3, 2, 3)
        TxtReceive.Multiline = True
        TxtReceive.Name = "TxtReceive"
        TxtReceive.ScrollBars = ScrollBars.Vertical
        TxtReceive.Size = New Size(149, 170)
        TxtReceive.TabIndex = 31
        Lbl_ReceiveByte.BackColor = Color.FromArgb(CByte(224), CByte(224), CByte(224))
        Lbl_ReceiveByte.Location = New Point(8, 110)
        Lbl_ReceiveByte.Margin = New Padding(2, 0, 2, 0)
        Lbl_ReceiveByte.Name = "Lbl_ReceiveByte"
        Lbl_ReceiveByte.Size = New Size(58, 25)
        Lbl_ReceiveByte.TabIndex = 41
        Lbl_ReceiveByte.Text = "        "
        Lbl_ReceiveByte.TextAlign = ContentAlignment.MiddleRight
        BtnClearReceive.Location = New Point(5, 25)
        BtnClearReceive.Margin = New Padding(2, 3, 2, 3)
        BtnClearReceive.Name = "BtnClearReceive"
        BtnClearReceive.Size = New Size(62, 45)
        BtnClearReceive.TabIndex = 42
        BtnClearReceive.Text = "清除" & vbCrLf & "接收區"
        BtnClearReceive.UseVisualStyleBackColor = True
        GroupBox_Encoding.BackColor = Color.FromArgb(CByte(192), CByte(255), CByte(255))
        GroupBox_Encoding.Controls.Add(Me.rbn_Default)
        GroupBox_Encoding.Controls.Add(Me.rbn_BigEndianUnicode)
        GroupBox_Encoding.Controls.Add(Me.rbn_UTF7)
        GroupBox_Encoding.Controls.Add(Me.rbn_Unicode)
        GroupBox_Encoding.Controls.Add(Me.rbn_ASCII)
        GroupBox_Encoding.Controls.Add(Me.rbn_UTF32)
        GroupBox_Encoding.Controls.Add(Me.rbn_UTF8)
        GroupBox_Encoding.Location = New Point(587, 115)
        GroupBox_Encoding.Margin = New Padding(2, 3, 2, 3)
        GroupBox_Encoding.Name = "GroupBox_Encoding"
        GroupBox_Encoding.Padding = New Padding(2, 3, 2, 3)
        GroupBox_Encoding.Size = New Size(194, 335)
        GroupBox_Encoding.TabIndex = 32
        GroupBox_Encoding.TabStop = False
        GroupBox_Encoding.Text = "編碼方式"
        GroupBox_Encoding.Visible = False
        rbn_Default.AutoSize = True
        rbn_Default.Location = New Point(12, 141)
        rbn_Default.Margin = New Padding(2, 3, 2, 3)
        rbn_Default.Name = "rbn_Default"
        rbn_Default.Size = New Size(66, 20)
        rbn_Default.TabIndex = 6
        rbn_Default.TabStop = True
        rbn_Default.Text = "Default"
        rbn_Default.UseVisualStyleBackColor = True
        rbn_BigEndianUnicode.AutoSize = True
        rbn_BigEndianUnicode.Location = New Point(12, 117)
        rbn_BigEndianUnicode.Margin = New Padding(2, 3, 2, 3)
        rbn_BigEndianUnicode.Name = "rbn_BigEndianUnicode"
        rbn_BigEndianUnicode.Size = New Size(132, 20)
        rbn_BigEndianUnicode.TabIndex = 5
        rbn_BigEndianUnicode.TabStop = True
        rbn_BigEndianUnicode.Text = "BigEndianUnicode"
        rbn_BigEndianUnicode.UseVisualStyleBackColor = True
        rbn_UTF7.AutoSize = True
        rbn_UTF7.Location = New Point(12, 165)
        rbn_UTF7.Margin = New Padding(2, 3, 2, 3)
        rbn_UTF7.Name = "rbn_UTF7"
        rbn_UTF7.Size = New Size(57, 20)
        rbn_UTF7.TabIndex = 4
        rbn_UTF7.Text = "UTF7"
        rbn_UTF7.UseVisualStyleBackColor = True
        rbn_UTF7.Visible = False
        rbn_Unicode.AutoSize = True
        rbn_Unicode.Location = New Point(12, 93)
        rbn_Unicode.Margin = New Padding(2, 3, 2, 3)
        rbn_Unicode.Name = "rbn_Unicode"
        rbn_Unicode.Size = New Size(73, 20)
        rbn_Unicode.TabIndex = 3
        rbn_Unicode.Text = "Unicode"
        rbn_Unicode.UseVisualStyleBackColor = True
        rbn_ASCII.AutoSize = True
        rbn_ASCII.Checked = True
        rbn_ASCII.Location = New Point(12, 21)
        rbn_ASCII.Margin = New Padding(2, 3, 2, 3)
        rbn_ASCII.Name = "rbn_ASCII"
        rbn_ASCII.Size = New Size(59, 20)
        rbn_ASCII.TabIndex = 2
        rbn_ASCII.TabStop = True
        rbn_ASCII.Text = "ASCII"
        rbn_ASCII.UseVisualStyleBackColor = True
        rbn_UTF32.AutoSize = True
        rbn_UTF32.Location = New Point(12, 69)
        rbn_UTF32.Margin = New Padding(2, 3, 2, 3)
        rbn_UTF32.Name = "rbn_UTF32"
        rbn_UTF32.Size = New Size(64, 20)
        rbn_UTF32.TabIndex = 1
        rbn_UTF32.Text = "UTF32"
        rbn_UTF32.UseVisualStyleBackColor = True
        rbn_UTF8.AutoSize = True
        rbn_UTF8.Location = New Point(12, 45)
        rbn_UTF8.Margin = New Padding(2, 3, 2, 3)
        rbn_UTF8.Name = "rbn_UTF8"
        rbn_UTF8.Size = New Size(57, 20)
        rbn_UTF8.TabIndex = 0
        rbn_UTF8.Text = "UTF8"
        rbn_UTF8.UseVisualStyleBackColor = True
        Timer_PinDetectComportAllmode.Interval = 1000
        Timer_continue_send_allmode.Interval = 1000
        Timer_all_send.Interval = 1000
        Timer_all_Receive.Interval = 200
        AutoScaleDimensions = New SizeF(7.0F, 16.0F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(739, 631)
        Controls.Add(TabControl_base)
        Font = New Font("Arial", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Margin = New Padding(3, 4, 3, 4)
        Name = "Form_08_MitsubishiFX"
        Text = "Mitsubishi   FX"
        TabControl_base.ResumeLayout(False)
        TabPage_FX.ResumeLayout(False)
        TabPage_FX.PerformLayout()
        TabControl1.ResumeLayout(False)
        TabPage_FxReadS.ResumeLayout(False)
        GpBox_RtuFc01.ResumeLayout(False)
        GpBox_RtuFc01.PerformLayout()
        CType(NmrUD_MdRtuFc01RecordTimes, ComponentModel.ISupportInitialize).EndInit()
        CType(NmrUD_MdRtuFc01SamplingSec, ComponentModel.ISupportInitialize).EndInit()
        CType(NmrUD_MdRtuFc01Qty, ComponentModel.ISupportInitialize).EndInit()
        CType(NmrUD_MdRtuFc01Address, ComponentModel.ISupportInitialize).EndInit()
        CType(NmrUD_MdRtuFc01Station, ComponentModel.ISupportInitialize).EndInit()
        CType(Dgv_MdRtuFc01, ComponentModel.ISupportInitialize).EndInit()
        TabPage_FxReadX.ResumeLayout(False)
        GpBox_MdRtuFc02.ResumeLayout(False)
        GpBox_MdRtuFc02.PerformLayout()
        CType(NmrUD_MdRtuFc02RecordTimes, ComponentModel.ISupportInitialize).EndInit()
        CType(NmrUD_FXReadXXSamplingSec, ComponentModel.ISupportInitialize).EndInit()
        CType(NmrUD_FX_qty_XX, ComponentModel.ISupportInitialize).EndInit()
        CType(NmrUD_FX_Address_XX, ComponentModel.ISupportInitialize).EndInit()
        CType(Dgv_FXReadXX, ComponentModel.ISupportInitialize).EndInit()
        TabPage_FxReadY.ResumeLayout(False)
        GpBox_RtuFc03.ResumeLayout(False)
        GpBox_RtuFc03.PerformLayout()
        CType(NmrUD_MdRtuFc03RecordTimes, ComponentModel.ISupportInitialize).EndInit()
        CType(NmrUD_FXReadYYSamplingSec, ComponentModel.ISupportInitialize).EndInit()
        CType(NmrUD_FX_qty_YY, ComponentModel.ISupportInitialize).EndInit()
        CType(NmrUD_FX_Address_YY, ComponentModel.ISupportInitialize).EndInit()
        CType(Dgv_FXReadYY, ComponentModel.ISupportInitialize).EndInit()
        TabPage_FxReadT.ResumeLayout(False)
        GpBox_FXReadTT.ResumeLayout(False)
        GpBox_FXReadTT.PerformLayout()
        CType(NmrUD_FX_qty_TT, ComponentModel.ISupportInitialize).EndInit()
        CType(NmrUD_FX_Address_TT, ComponentModel.ISupportInitialize).EndInit()
        CType(NmrUD_FXReadTTTime, ComponentModel.ISupportInitialize).EndInit()
        CType(NmrUD_FXReadTTSamplingSec, ComponentModel.ISupportInitialize).EndInit()
        CType(Dgv_FXReadTT, ComponentModel.ISupportInitialize).EndInit()
        TabPage_FxReadM.ResumeLayout(False)
        GpBox_RtuFc04.ResumeLayout(False)
        GpBox_RtuFc04.PerformLayout()
        CType(NmrUD_FX_qty_MM, ComponentModel.ISupportInitialize).EndInit()
        CType(NmrUD_FX_Address_MM, ComponentModel.ISupportInitialize).EndInit()
        CType(NmrUD_FXReadMMTime, ComponentModel.ISupportInitialize).EndInit()
        CType(NmrUD_FXReadMMSamplingSec, ComponentModel.ISupportInitialize).EndInit()
        CType(Dgv_FXReadMM, ComponentModel.ISupportInitialize).EndInit()
        TabPage_FxReadC.ResumeLayout(False)
        GpBox_FXReadCC.ResumeLayout(False)
        GpBox_FXReadCC.PerformLayout()
        CType(NmrUD_FX_qty_CC, ComponentModel.ISupportInitialize).EndInit()
        CType(NmrUD_FX_Address_CC, ComponentModel.ISupportInitialize).EndInit()
        CType(NmrUD_FXReadCCTime, ComponentModel.ISupportInitialize).EndInit()
        CType(NmrUD_FXReadCCSamplingSec, ComponentModel.ISupportInitialize).EndInit()
        CType(Dgv_FXReadCC, ComponentModel.ISupportInitialize).EndInit()
        TabPage_FxReadSM.ResumeLayout(False)
        GpBox_FXReadSM.ResumeLayout(False)
        GpBox_FXReadSM.PerformLayout()
        CType(NmrUD_FX_qty_SM, ComponentModel.ISupportInitialize).EndInit()
        CType(NmrUD_FX_Address_SM, ComponentModel.ISupportInitialize).EndInit()
        CType(NmrUD_FXReadSMTime, ComponentModel.ISupportInitialize).EndInit()
        CType(NmrUD_FXReadSMSamplingSec, ComponentModel.ISupportInitialize).EndInit()
        CType(Dgv_FXReadSM, ComponentModel.ISupportInitialize).EndInit()
        TabPage_FxReadTEV.ResumeLayout(False)
        GpBox_FXReadTEV.ResumeLayout(False)
        GpBox_FXReadTEV.PerformLayout()
        CType(NmrUD_FX_qty_TEV, ComponentModel.ISupportInitialize).EndInit()
        CType(NmrUD_FX_Address_TEV, ComponentModel.ISupportInitialize).EndInit()
        CType(NmrUD_FXReadTEVTime, ComponentModel.ISupportInitialize).EndInit()
        CType(NmrUD_FXReadTEVSamplingSec, ComponentModel.ISupportInitialize).EndInit()
        CType(Dgv_FXReadTEV, ComponentModel.ISupportInitialize).EndInit()
        TabPage_FxReadCEV.ResumeLayout(False)
        GpBox_FXReadCEV.ResumeLayout(False)
        GpBox_FXReadCEV.PerformLayout()
        CType(NmrUD_FX_qty_CEV, ComponentModel.ISupportInitialize).EndInit()
        CType(NmrUD_FX_Address_CEV, ComponentModel.ISupportInitialize).EndInit()
        CType(NmrUD_FXReadCEVTime, ComponentModel.ISupportInitialize).EndInit()
        CType(NmrUD_FXReadCEVSamplingSec, ComponentModel.ISupportInitialize).EndInit()
        CType(Dgv_FXReadCEV, ComponentModel.ISupportInitialize).EndInit()
        TabPage_FxReadCCEV.ResumeLayout(False)
        GpBox_FXReadCCEV.ResumeLayout(False)
        GpBox_FXReadCCEV.PerformLayout()
        CType(NmrUD_FX_qty_CCEV, ComponentModel.ISupportInitialize).EndInit()
        CType(NmrUD_FX_Address_CCEV, ComponentModel.ISupportInitialize).EndInit()
        CType(NmrUD_FXReadCCEVTime, ComponentModel.ISupportInitialize).EndInit()
        CType(NmrUD_FXReadCCEVSamplingSec, ComponentModel.ISupportInitialize).EndInit()
        CType(Dgv_FXReadCCEV, ComponentModel.ISupportInitialize).EndInit()
        TabPage_FXReadD8000.ResumeLayout(False)
        GpBox_FXReadSpecialD.ResumeLayout(False)
        GpBox_FXReadSpecialD.PerformLayout()
        CType(NmrUD_FX_qty_SpecialD, ComponentModel.ISupportInitialize).EndInit()
        CType(NmrUD_FX_Address_SpecialD, ComponentModel.ISupportInitialize).EndInit()
        CType(NmrUD_FXReadSpecialDTime, ComponentModel.ISupportInitialize).EndInit()
        CType(NmrUD_FXReadSpecialDSamplingSec, ComponentModel.ISupportInitialize).EndInit()
        CType(Dgv_FXReadSpecialD, ComponentModel.ISupportInitialize).EndInit()
        TabPage_FxReadD.ResumeLayout(False)
        GroupBox_FX_Read_DD.ResumeLayout(False)
        GroupBox_FX_Read_DD.PerformLayout()
        CType(NmrUD_FXReadDDTime, ComponentModel.ISupportInitialize).EndInit()
        CType(NmrUD_FXReadDDSamplingSec, ComponentModel.ISupportInitialize).EndInit()
        CType(NmrUD_FX_qty_DD, ComponentModel.ISupportInitialize).EndInit()
        CType(NmrUD_FX_Address_DD, ComponentModel.ISupportInitialize).EndInit()
        CType(Dgv_FXReadDD, ComponentModel.ISupportInitialize).EndInit()
        TabPage_FxWriteY.ResumeLayout(False)
        GpBox_RtuFc06.ResumeLayout(False)
        GpBox_RtuFc06.PerformLayout()
        CType(NmrUD_MdRtuFc06SetValue2word, ComponentModel.ISupportInitialize).EndInit()
        CType(NmrUD_MdRtuFc06SamplingSec, ComponentModel.ISupportInitialize).EndInit()
        CType(NmrUD_MdRtuFc06RecordTimes, ComponentModel.ISupportInitialize).EndInit()
        CType(NmrUD_MdRtuFc06SetValue, ComponentModel.ISupportInitialize).EndInit()
        CType(NmrUD_MdRtuFc06Address, ComponentModel.ISupportInitialize).EndInit()
        CType(NmrUD_MdRtuFc06Station, ComponentModel.ISupportInitialize).EndInit()
        CType(Btn_RtuFc06, ComponentModel.ISupportInitialize).EndInit()
        TabPage_FxWriteM.ResumeLayout(False)
        GroupBox1.ResumeLayout(False)
        GroupBox1.PerformLayout()
        CType(NmrUD_MdRtuFc15Qty, ComponentModel.ISupportInitialize).EndInit()
        CType(NmrUD_MdRtuFc15Address, ComponentModel.ISupportInitialize).EndInit()
        CType(NmrUD_MdRtuFc15Station, ComponentModel.ISupportInitialize).EndInit()
        CType(Dgv_MdRtuFc15, ComponentModel.ISupportInitialize).EndInit()
        TabPage_FxWriteD.ResumeLayout(False)
        GpBox_MdRtuFc16.ResumeLayout(False)
        GpBox_MdRtuFc16.PerformLayout()
        CType(NmrUD_MdRtuFc16Qty, ComponentModel.ISupportInitialize).EndInit()
        CType(NmrUD_MdRtuFc16Address, ComponentModel.ISupportInitialize).EndInit()
        CType(NmrUD_MdRtuFc16Station, ComponentModel.ISupportInitialize).EndInit()
        CType(Dgv_MdRtuFc16, ComponentModel.ISupportInitialize).EndInit()
        TabPage_FxWriteT.ResumeLayout(False)
        GpBox_MdRtuFc08.ResumeLayout(False)
        GpBox_MdRtuFc08.PerformLayout()
        CType(NmrUD_MdRtuFc08Station, ComponentModel.ISupportInitialize).EndInit()
        CType(NmrUD_MdRtuFc08Address, ComponentModel.ISupportInitialize).EndInit()
        CType(NmrUD_MdRtuFc08SetValue, ComponentModel.ISupportInitialize).EndInit()
        GroupBox_Setup.ResumeLayout(False)
        GroupBox_Setup.PerformLayout()
        TabPage_Specification.ResumeLayout(False)
        TabPage_Specification.PerformLayout()
        TabPage_ComportAllMode.ResumeLayout(False)
        GroupBox_All_mode.ResumeLayout(False)
        GroupBox_send_hex_word_hex.ResumeLayout(False)
        GroupBox_send_hex_word_hex.PerformLayout()
        GroupBox_SendTime.ResumeLayout(False)
        CType(NumericUpDown_continue_time_allmode, ComponentModel.ISupportInitialize).EndInit()
        GroupBox_send_ModbusAsscii.ResumeLayout(False)
        GroupBox_send_ModbusAsscii.PerformLayout()
        GroupBox_3_ModbusRTU.ResumeLayout(False)
        GroupBox_3_ModbusRTU.PerformLayout()
        GroupBox_2_sendHEX.ResumeLayout(False)
        GroupBox_2_sendHEX.PerformLayout()
        GroupBox_RS232_Pin_Detect.ResumeLayout(False)
        GroupBox_RS232_Pin_Detect.PerformLayout()
        CType(PicOFFF, ComponentModel.ISupportInitialize).EndInit()
        CType(PicONN, ComponentModel.ISupportInitialize).EndInit()
        CType(PicOFF, ComponentModel.ISupportInitialize).EndInit()
        CType(PicON, ComponentModel.ISupportInitialize).EndInit()
        CType(PicRed, ComponentModel.ISupportInitialize).EndInit()
        CType(PicDTR, ComponentModel.ISupportInitialize).EndInit()
        CType(PicGreen, ComponentModel.ISupportInitialize).EndInit()
        CType(PicRTS, ComponentModel.ISupportInitialize).EndInit()
        CType(PicRI, ComponentModel.ISupportInitialize).EndInit()
        CType(PicDCD, ComponentModel.ISupportInitialize).EndInit()
        CType(PicCTS, ComponentModel.ISupportInitialize).EndInit()
        CType(PicDSR, ComponentModel.ISupportInitialize).EndInit()
        GroupBox_allmode_Receive.ResumeLayout(False)
        GroupBox_allmode_Receive.PerformLayout()
        CType(NumericUpDown_allmode_ClearReceive_Length, ComponentModel.ISupportInitialize).EndInit()
        GroupBox_Encoding.ResumeLayout(False)
        GroupBox_Encoding.PerformLayout()
        ResumeLayout(False)
    End Sub

End Class
