Partial Class Form_06_MitsubishiFX3U
    Inherits System.Windows.Forms.Form

    '注意: 以下為 Windows 窗體設計工具所需的程序
    '可以使用 Windows 窗體設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()

        '
        'GroupBox_Encoding
        '
        Me.GroupBox_Encoding.Text = "編碼方式"
        GroupBox_Encoding.Visible = False
        '
        'rbn_Default
        '
        Me.rbn_Default.AutoSize = True
        Me.rbn_Default.Location = New System.Drawing.Point(12, 141)
        Me.rbn_Default.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.rbn_Default.Name = "rbn_Default"
        Me.rbn_Default.Size = New System.Drawing.Size(66, 20)
        Me.rbn_Default.TabIndex = 6
        Me.rbn_Default.TabStop = True
        Me.rbn_Default.Text = "Default"
        Me.rbn_Default.UseVisualStyleBackColor = True

        '
        'rbn_BigEndianUnicode
        '
        Me.rbn_BigEndianUnicode.AutoSize = True
        Me.rbn_BigEndianUnicode.Location = New System.Drawing.Point(12, 117)
        Me.rbn_BigEndianUnicode.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.rbn_BigEndianUnicode.Name = "rbn_BigEndianUnicode"
        Me.rbn_BigEndianUnicode.Size = New System.Drawing.Size(132, 20)
        Me.rbn_BigEndianUnicode.TabIndex = 5
        Me.rbn_BigEndianUnicode.TabStop = True
        Me.rbn_BigEndianUnicode.Text = "BigEndianUnicode"
        Me.rbn_BigEndianUnicode.UseVisualStyleBackColor = True
        '
        'rbn_UTF7
        '
        Me.rbn_UTF7.AutoSize = True
        Me.rbn_UTF7.Location = New System.Drawing.Point(12, 165)
        Me.rbn_UTF7.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.rbn_UTF7.Name = "rbn_UTF7"
        Me.rbn_UTF7.Size = New System.Drawing.Size(57, 20)
        Me.rbn_UTF7.TabIndex = 4
        Me.rbn_UTF7.Text = "UTF7"
        Me.rbn_UTF7.UseVisualStyleBackColor = True
        Me.rbn_UTF7.Visible = False
        '
        'rbn_Unicode
        '
        Me.rbn_Unicode.AutoSize = True
        Me.rbn_Unicode.Location = New System.Drawing.Point(12, 93)
        Me.rbn_Unicode.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.rbn_Unicode.Name = "rbn_Unicode"
        Me.rbn_Unicode.Size = New System.Drawing.Size(73, 20)
        Me.rbn_Unicode.TabIndex = 3
        Me.rbn_Unicode.Text = "Unicode"
        Me.rbn_Unicode.UseVisualStyleBackColor = True
        '
        'rbn_ASCII
        '
        Me.rbn_ASCII.AutoSize = True
        Me.rbn_ASCII.Checked = True
        Me.rbn_ASCII.Location = New System.Drawing.Point(12, 21)
        Me.rbn_ASCII.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.rbn_ASCII.Name = "rbn_ASCII"
        Me.rbn_ASCII.Size = New System.Drawing.Size(59, 20)
        Me.rbn_ASCII.TabIndex = 2
        Me.rbn_ASCII.TabStop = True
        Me.rbn_ASCII.Text = "ASCII"
        Me.rbn_ASCII.UseVisualStyleBackColor = True
        '
        'rbn_UTF32
        '
        Me.rbn_UTF32.AutoSize = True
        Me.rbn_UTF32.Location = New System.Drawing.Point(12, 69)
        Me.rbn_UTF32.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.rbn_UTF32.Name = "rbn_UTF32"
        Me.rbn_UTF32.Size = New System.Drawing.Size(64, 20)
        Me.rbn_UTF32.TabIndex = 1
        Me.rbn_UTF32.Text = "UTF32"
        Me.rbn_UTF32.UseVisualStyleBackColor = True
        '
        'rbn_UTF8
        '
        Me.rbn_UTF8.AutoSize = True
        Me.rbn_UTF8.Location = New System.Drawing.Point(12, 45)
        Me.rbn_UTF8.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.rbn_UTF8.Name = "rbn_UTF8"
        Me.rbn_UTF8.Size = New System.Drawing.Size(57, 20)
        Me.rbn_UTF8.TabIndex = 0
        Me.rbn_UTF8.Text = "UTF8"
        Me.rbn_UTF8.UseVisualStyleBackColor = True


        'Timer_PinDetectComportAllmode
        '
        Me.Timer_PinDetectComportAllmode.Interval = 1000
        '
        'Timer_continue_send_allmode
        '
        Me.Timer_continue_send_allmode.Interval = 1000
        '
        'Timer_all_Receive
        '
        Me.Timer_all_Receive.Interval = 200
        '
        'Timer_all_send
        '
        Me.Timer_all_send.Interval = 1000
        '
        'Timer_T_Contact
        '
        Me.Timer_T_Contact.Interval = 1
        '
        'Timer_C_Contact
        '
        Me.Timer_C_Contact.Interval = 1

        '
        'Form_06_MitsubishiFX3U
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(774, 581)
        Me.Controls.Add(Me.TabControl_ALL)
        Me.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "Form_06_MitsubishiFX3U"
        Me.Text = "Mitsubishi  FX3U"
        Me.TabControl_ALL.ResumeLayout(False)
        Me.TabPage_FX.ResumeLayout(False)
        Me.TabPage_FX.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage_FX3UReadX.ResumeLayout(False)
        Me.GpBox_FX3UReadX.ResumeLayout(False)
        Me.GpBox_FX3UReadX.PerformLayout()
        CType(Me.NmrUD_FX3UReadX_SamplingSec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_FX3UReadX_qty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_FX3UReadX_Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dgv_FX3UReadX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_FX3UReadY.ResumeLayout(False)
        Me.GpBox_FX3UReadY.ResumeLayout(False)
        Me.GpBox_FX3UReadY.PerformLayout()
        CType(Me.NmrUD_FX3UReadY_SamplingSec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_FX3UReadY_qty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_FX3UReadY_Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dgv_FX3UReadY, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_FX3UReadT.ResumeLayout(False)
        Me.GpBox_FX3uReadTbit.ResumeLayout(False)
        Me.GpBox_FX3uReadTbit.PerformLayout()
        CType(Me.NmrUD_FX3UReadTbit_qty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_FX3UReadTbit_Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_FX3UReadTbit_SamplingSec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dgv_FX3UReadTbit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_FX3UReadM.ResumeLayout(False)
        Me.GpBox_FX3UReadM.ResumeLayout(False)
        Me.GpBox_FX3UReadM.PerformLayout()
        Me.GpBox4_FX3USetM.ResumeLayout(False)
        Me.GpBox4_FX3USetM.PerformLayout()
        CType(Me.NmrUD_FX3USetMAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_FX3UReadM_qty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_FX3UReadM_Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_FX3UReadM_SamplingSec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dgv_FX3UReadM, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_FX3UReadC.ResumeLayout(False)
        Me.GpBox_FX3UReadCbit.ResumeLayout(False)
        Me.GpBox_FX3UReadCbit.PerformLayout()
        CType(Me.NmrUD_FX3UReadCbit_qty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_FX3UReadCbit_Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_FX3UReadCbit_SamplingSec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dgv_FX3UReadCbit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_FX3UReadSM.ResumeLayout(False)
        Me.GpBox_FX3UReadSM.ResumeLayout(False)
        Me.GpBox_FX3UReadSM.PerformLayout()
        CType(Me.NmrUD_FX3UReadSM_qty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_FX3UReadSM_Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_FX3UReadSM_SamplingSec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dgv_FX3UReadSM, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_FX3UReadTEV.ResumeLayout(False)
        Me.GpBox_FX3UReadTEV.ResumeLayout(False)
        Me.GpBox_FX3UReadTEV.PerformLayout()
        CType(Me.NmrUD_FX3UReadTEV_qty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_FX3UReadTEV_Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_FX3UReadTEV_SamplingSec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dgv_FX3UReadTEV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_FX3UReadCEV.ResumeLayout(False)
        Me.GpBox_FX3UReadCEV.ResumeLayout(False)
        Me.GpBox_FX3UReadCEV.PerformLayout()
        CType(Me.NmrUD_FX3UReadCEV_qty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_FX_Address_CEV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_FX3UReadCEV_SamplingSec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dgv_FX3UReadCEV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_FX3UReadCCEV.ResumeLayout(False)
        Me.GpBox_FXReadCCEV.ResumeLayout(False)
        Me.GpBox_FXReadCCEV.PerformLayout()
        CType(Me.NmrUD_FX3UReadCCEV_qty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_FX3UReadCCEV_Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_FX3UReadCCEV_SamplingSec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dgv_FX3UReadCCEV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_FX3UReadD8000.ResumeLayout(False)
        Me.GpBox_FX3UReadSD.ResumeLayout(False)
        Me.GpBox_FX3UReadSD.PerformLayout()
        CType(Me.NmrUD_FX3UReadSD_qty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_FX3UReadSD_Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_FX3UReadSD_SamplingSec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dgv_FX3UReadSD, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_FX3UReadD.ResumeLayout(False)
        Me.GpBox_FX3UReadD.ResumeLayout(False)
        Me.GpBox_FX3UReadD.PerformLayout()
        Me.GpBox_FX3USetD.ResumeLayout(False)
        Me.GpBox_FX3USetD.PerformLayout()
        CType(Me.NmrUD_FX3USetDValue1Word, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_FX3USetDValue2Word, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_FX3USetDAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_FX3UReadD_SamplingSec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_FX3UReadD_qty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_FX3UReadD_Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dgv_FX3UReadD, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_FX3UReadR.ResumeLayout(False)
        Me.GpBox_FX3UReadRWord.ResumeLayout(False)
        Me.GpBox_FX3UReadRWord.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.NmrUD_FX3USetRValue2Word, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_FX3USetRAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_FX3USetRValue1Word, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_FX3U_qty_RWord, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_FX3U_Address_RWord, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_FX3UReadRWordTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_FX3UReadRWordSamplingSec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dgv_FX3UReadRWord, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_Setup.ResumeLayout(False)
        Me.GroupBox_Setup.PerformLayout()
        Me.TabPage_Specification.ResumeLayout(False)
        Me.TabPage_Specification.PerformLayout()
        Me.TabPage_ComportAllMode.ResumeLayout(False)
        Me.GroupBox_All_mode.ResumeLayout(False)
        Me.GroupBox_send_hex_word_hex.ResumeLayout(False)
        Me.GroupBox_send_hex_word_hex.PerformLayout()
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
