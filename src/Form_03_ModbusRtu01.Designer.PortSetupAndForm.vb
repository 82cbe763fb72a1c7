Partial Class Form_03_ModbusRtu01
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()

        Lbl_Baud.Location = New Point(76, 13)
        Lbl_Baud.Margin = New Padding(2, 0, 2, 0)
        Lbl_Baud.Name = "Lbl_Baud"
        Lbl_Baud.Size = New Size(38, 16)
        Lbl_Baud.TabIndex = 34
        Lbl_Baud.Text = "Baud"
        ComboBox_RTUdatabit.Font = New Font("Arial", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        ComboBox_RTUdatabit.FormattingEnabled = True
        ComboBox_RTUdatabit.Location = New Point(147, 32)
        ComboBox_RTUdatabit.Margin = New Padding(2, 3, 2, 3)
        ComboBox_RTUdatabit.Name = "ComboBox_RTUdatabit"
        ComboBox_RTUdatabit.Size = New Size(63, 24)
        ComboBox_RTUdatabit.TabIndex = 35
        ComboBox_RTUstopbit.Font = New Font("Arial", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        ComboBox_RTUstopbit.FormattingEnabled = True
        ComboBox_RTUstopbit.Location = New Point(287, 32)
        ComboBox_RTUstopbit.Margin = New Padding(2, 3, 2, 3)
        ComboBox_RTUstopbit.Name = "ComboBox_RTUstopbit"
        ComboBox_RTUstopbit.Size = New Size(63, 24)
        ComboBox_RTUstopbit.TabIndex = 36
        Btn_OpenRtuCom.AutoSize = True
        Btn_OpenRtuCom.Font = New Font("Arial", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Btn_OpenRtuCom.Location = New Point(354, 50)
        Btn_OpenRtuCom.Margin = New Padding(2, 3, 2, 3)
        Btn_OpenRtuCom.Name = "Btn_OpenRtuCom"
        Btn_OpenRtuCom.Size = New Size(51, 26)
        Btn_OpenRtuCom.TabIndex = 96
        Btn_OpenRtuCom.Text = "Open"
        Btn_OpenRtuCom.UseVisualStyleBackColor = True
        Lbl_DataBit.AutoSize = True
        Lbl_DataBit.BackColor = SystemColors.Control
        Lbl_DataBit.Location = New Point(146, 13)
        Lbl_DataBit.Margin = New Padding(2, 0, 2, 0)
        Lbl_DataBit.Name = "Lbl_DataBit"
        Lbl_DataBit.Size = New Size(55, 16)
        Lbl_DataBit.TabIndex = 37
        Lbl_DataBit.Text = "Date Bit"
        ComboBox_RTUbaud.Font = New Font("Arial", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        ComboBox_RTUbaud.FormattingEnabled = True
        ComboBox_RTUbaud.Location = New Point(78, 32)
        ComboBox_RTUbaud.Margin = New Padding(2, 3, 2, 3)
        ComboBox_RTUbaud.Name = "ComboBox_RTUbaud"
        ComboBox_RTUbaud.Size = New Size(63, 24)
        ComboBox_RTUbaud.TabIndex = 33
        ComboBox_RTUcom.Font = New Font("Arial", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        ComboBox_RTUcom.FormattingEnabled = True
        ComboBox_RTUcom.Location = New Point(11, 32)
        ComboBox_RTUcom.Margin = New Padding(2, 3, 2, 3)
        ComboBox_RTUcom.Name = "ComboBox_RTUcom"
        ComboBox_RTUcom.Size = New Size(63, 24)
        ComboBox_RTUcom.TabIndex = 4
        Lbl_StopBit.AutoSize = True
        Lbl_StopBit.BackColor = SystemColors.Control
        Lbl_StopBit.Location = New Point(287, 13)
        Lbl_StopBit.Margin = New Padding(2, 0, 2, 0)
        Lbl_StopBit.Name = "Lbl_StopBit"
        Lbl_StopBit.Size = New Size(55, 16)
        Lbl_StopBit.TabIndex = 38
        Lbl_StopBit.Text = "Stop Bit"
        ComboBox_RTUParity.Font = New Font("Arial", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        ComboBox_RTUParity.FormattingEnabled = True
        ComboBox_RTUParity.Location = New Point(216, 32)
        ComboBox_RTUParity.Margin = New Padding(2, 3, 2, 3)
        ComboBox_RTUParity.Name = "ComboBox_RTUParity"
        ComboBox_RTUParity.Size = New Size(63, 24)
        ComboBox_RTUParity.TabIndex = 39
        Lbl_ParityBit.AutoSize = True
        Lbl_ParityBit.BackColor = SystemColors.Control
        Lbl_ParityBit.Location = New Point(216, 13)
        Lbl_ParityBit.Margin = New Padding(2, 0, 2, 0)
        Lbl_ParityBit.Name = "Lbl_ParityBit"
        Lbl_ParityBit.Size = New Size(62, 16)
        Lbl_ParityBit.TabIndex = 40
        Lbl_ParityBit.Text = "Parity Bit"
        Lbl_ComSelect.AutoSize = True
        Lbl_ComSelect.BackColor = SystemColors.Control
        Lbl_ComSelect.Location = New Point(9, 13)
        Lbl_ComSelect.Margin = New Padding(2, 0, 2, 0)
        Lbl_ComSelect.Name = "Lbl_ComSelect"
        Lbl_ComSelect.Size = New Size(63, 16)
        Lbl_ComSelect.TabIndex = 10
        Lbl_ComSelect.Text = "Com Port"
        Timer_ModbusRTU_Fc03.Interval = 1000
        Timer_ModbusRTU_FC01.Interval = 1000
        Timer_ModbusRTU_Fc02.Interval = 1000
        Timer_ModbusRTU_FC04.Interval = 1000
        AutoScaleDimensions = New SizeF(7.0F, 16.0F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(754, 601)
        Controls.Add(TabControl_base)
        Font = New Font("Arial", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Location = New Point(240, 160)
        Margin = New Padding(3, 4, 3, 4)
        Name = "Form_03_ModbusRtu01"
        StartPosition = FormStartPosition.Manual
        Text = "Modbus RTU."
        TabControl_base.ResumeLayout(False)
        TabPage_Rtu.ResumeLayout(False)
        TabPage_Rtu.PerformLayout()
        TabControl1.ResumeLayout(False)
        TabPageRTU01.ResumeLayout(False)
        GpBox_MdRtuFc01.ResumeLayout(False)
        GpBox_MdRtuFc01.PerformLayout()
        CType(NmrUD_MdRtuFc01AddressHex, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NmrUD_MdRtuFc01RecordTimes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NmrUD_MdRtuFc01SamplingSec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NmrUD_MdRtuFc01Qty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NmrUD_MdRtuFc01Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NmrUD_MdRtuFc01Station, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Dgv_MdRtuFc01, System.ComponentModel.ISupportInitialize).EndInit()
        TabPageRTU02.ResumeLayout(False)
        GpBox_MdRtuFc02.ResumeLayout(False)
        GpBox_MdRtuFc02.PerformLayout()
        CType(NmrUD_MdRtuFc02AddressHex, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NmrUD_MdRtuFc02RecordTimes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NmrUD_MdRtuFc02SamplingSec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NmrUD_MdRtuFc02Qty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NmrUD_MdRtuFc02Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NmrUD_MdRtuFc02Station, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Dgv_MdRtuFc02, System.ComponentModel.ISupportInitialize).EndInit()
        TabPageRTU03.ResumeLayout(False)
        GpBox_MdRtuFc03.ResumeLayout(False)
        GpBox_MdRtuFc03.PerformLayout()
        CType(NmrUD_MdRtuFc03AddressHex, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NmrUD_MdRtuFc03RecordTimes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NmrUD_MdRtuFc03SamplingSec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NmrUD_MdRtuFc03Qty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NmrUD_MdRtuFc03Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NmrUD_MdRtuFc03Station, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Dgv_MdRtuFc03, System.ComponentModel.ISupportInitialize).EndInit()
        TabPageRTU04.ResumeLayout(False)
        GpBox_MdRtuFc04.ResumeLayout(False)
        GpBox_MdRtuFc04.PerformLayout()
        CType(NmrUD_MdRtuFc04AddressHex, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NmrUD_MdRtuFc04RecordTimes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NmrUD_MdRtuFc04SamplingSec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NmrUD_MdRtuFc04Qty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NmrUD_MdRtuFc04Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NmrUD_MdRtuFc04Station, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Dgv_MdRtuFc04, System.ComponentModel.ISupportInitialize).EndInit()
        TabPageRTU05.ResumeLayout(False)
        GpBox_MdRtuFc05.ResumeLayout(False)
        GpBox_MdRtuFc05.PerformLayout()
        CType(NmrUD_MdRtuFc05AddressHex, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NmrUD_MdRtuFc05SamplingSec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NmrUD_MdRtuFc05RecordTimes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NmrUD_MdRtuFc05Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NmrUD_MdRtuFc05Station, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Btn_MdRtuFc05, System.ComponentModel.ISupportInitialize).EndInit()
        TabPageRTU06.ResumeLayout(False)
        GpBox_MdRtuFc06.ResumeLayout(False)
        GpBox_MdRtuFc06.PerformLayout()
        CType(NmrUD_MdRtuFc06SetValue2wordHex, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NmrUD_MdRtuFc06SetValueHex, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NmrUD_MdRtuFc06AddressHex, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NmrUD_MdRtuFc06SetValue2word, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NmrUD_MdRtuFc06SamplingSec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NmrUD_MdRtuFc06RecordTimes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NmrUD_MdRtuFc06SetValue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NmrUD_MdRtuFc06Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NmrUD_MdRtuFc06Station, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Btn_RtuFc06, System.ComponentModel.ISupportInitialize).EndInit()
        TabPageRTU15.ResumeLayout(False)
        GpBox_MdRtuFc15.ResumeLayout(False)
        GpBox_MdRtuFc15.PerformLayout()
        CType(NmrUD_MdRtuFc15AddressHex, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NmrUD_MdRtuFc15Qty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NmrUD_MdRtuFc15Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NmrUD_MdRtuFc15Station, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Dgv_MdRtuFc15, System.ComponentModel.ISupportInitialize).EndInit()
        TabPageRTU16.ResumeLayout(False)
        GpBox_MdRtuFc16.ResumeLayout(False)
        GpBox_MdRtuFc16.PerformLayout()
        CType(NmrUD_MdRtuFc16AddressHex, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NmrUD_MdRtuFc16Qty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NmrUD_MdRtuFc16Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NmrUD_MdRtuFc16Station, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Dgv_MdRtuFc16, System.ComponentModel.ISupportInitialize).EndInit()
        TabPage08.ResumeLayout(False)
        GpBox_MdRtuFc08.ResumeLayout(False)
        GpBox_MdRtuFc08.PerformLayout()
        CType(NmrUD_MdRtuFc08Station, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NmrUD_MdRtuFc08Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NmrUD_MdRtuFc08SetValue, System.ComponentModel.ISupportInitialize).EndInit()
        TabPageRTU033.ResumeLayout(False)
        GroupBox_ModbusRTU_Grid.ResumeLayout(False)
        GroupBox_ModbusRTU_Grid.PerformLayout()
        CType(Dgv_RtuFc033, System.ComponentModel.ISupportInitialize).EndInit()
        GroupBox_RTUcomSetup.ResumeLayout(False)
        GroupBox_RTUcomSetup.PerformLayout()
        ResumeLayout(False)

    End Sub

End Class
