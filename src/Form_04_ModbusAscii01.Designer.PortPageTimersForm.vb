Partial Class Form_04_ModbusAscii01
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Lbl_MdAsciiFc16Function.Text = "Code"
        Me.Lbl_MdAsciiFc16Function.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_MdAsciiFc16Station.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdAsciiFc16Station.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MdAsciiFc16Station.Location = New System.Drawing.Point(91, 34)
        Me.Lbl_MdAsciiFc16Station.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdAsciiFc16Station.Name = "Lbl_MdAsciiFc16Station"
        Me.Lbl_MdAsciiFc16Station.Size = New System.Drawing.Size(76, 25)
        Me.Lbl_MdAsciiFc16Station.TabIndex = 80
        Me.Lbl_MdAsciiFc16Station.Text = "Station"
        Me.Lbl_MdAsciiFc16Station.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Txt_MdAsciiFc16Function.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdAsciiFc16Function.Location = New System.Drawing.Point(173, 63)
        Me.Txt_MdAsciiFc16Function.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdAsciiFc16Function.Name = "Txt_MdAsciiFc16Function"
        Me.Txt_MdAsciiFc16Function.ReadOnly = True
        Me.Txt_MdAsciiFc16Function.Size = New System.Drawing.Size(71, 22)
        Me.Txt_MdAsciiFc16Function.TabIndex = 75
        Me.Txt_MdAsciiFc16Function.Text = "16"
        Me.Txt_MdAsciiFc16Function.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Btn_MdAsciiFc16ClearDgv
        '
        Me.Btn_MdAsciiFc16ClearDgv.AutoSize = True
        Me.Btn_MdAsciiFc16ClearDgv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_MdAsciiFc16ClearDgv.Location = New System.Drawing.Point(700, 404)
        Me.Btn_MdAsciiFc16ClearDgv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_MdAsciiFc16ClearDgv.Name = "Btn_MdAsciiFc16ClearDgv"
        Me.Btn_MdAsciiFc16ClearDgv.Size = New System.Drawing.Size(93, 26)
        Me.Btn_MdAsciiFc16ClearDgv.TabIndex = 71
        Me.Btn_MdAsciiFc16ClearDgv.Text = "Clear Record"
        Me.Btn_MdAsciiFc16ClearDgv.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox2.Location = New System.Drawing.Point(5, 436)
        Me.CheckBox2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(68, 20)
        Me.CheckBox2.TabIndex = 8
        Me.CheckBox2.Text = "Record"
        Me.CheckBox2.UseVisualStyleBackColor = False
        Me.CheckBox2.Visible = False
        '
        'Dgv_MdAsciiFc16
        '
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Dgv_MdAsciiFc16.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle13
        Me.Dgv_MdAsciiFc16.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_MdAsciiFc16.DefaultCellStyle = DataGridViewCellStyle14
        Me.Dgv_MdAsciiFc16.Location = New System.Drawing.Point(93, 100)
        Me.Dgv_MdAsciiFc16.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Dgv_MdAsciiFc16.Name = "Dgv_MdAsciiFc16"
        Me.Dgv_MdAsciiFc16.RowTemplate.Height = 24
        Me.Dgv_MdAsciiFc16.Size = New System.Drawing.Size(700, 300)
        Me.Dgv_MdAsciiFc16.TabIndex = 70
        '
        'TabControl_base
        '
        Me.TabControl_base.Controls.Add(Me.TabPage_Ascii)
        Me.TabControl_base.Location = New System.Drawing.Point(0, 0)
        Me.TabControl_base.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabControl_base.Name = "TabControl_base"
        Me.TabControl_base.SelectedIndex = 0
        Me.TabControl_base.Size = New System.Drawing.Size(878, 725)
        Me.TabControl_base.SizeMode = System.Windows.Forms.TabSizeMode.FillToRight
        Me.TabControl_base.TabIndex = 77
        '
        'TabPage_Ascii
        '
        Me.TabPage_Ascii.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_Ascii.Controls.Add(Me.Btn_refresh_comport)
        Me.TabPage_Ascii.Controls.Add(Me.Txt_PcHaveComPort)
        Me.TabPage_Ascii.Controls.Add(Me.GroupBox_AsciicomSetup)
        Me.TabPage_Ascii.Controls.Add(Me.TabControl1)
        Me.TabPage_Ascii.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_Ascii.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPage_Ascii.Name = "TabPage_Ascii"
        Me.TabPage_Ascii.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPage_Ascii.Size = New System.Drawing.Size(870, 696)
        Me.TabPage_Ascii.TabIndex = 0
        Me.TabPage_Ascii.Text = "     Modbus Ascii     "
        '
        'Btn_refresh_comport
        '
        Me.Btn_refresh_comport.AutoSize = True
        Me.Btn_refresh_comport.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_refresh_comport.Location = New System.Drawing.Point(617, 19)
        Me.Btn_refresh_comport.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_refresh_comport.Name = "Btn_refresh_comport"
        Me.Btn_refresh_comport.Size = New System.Drawing.Size(66, 80)
        Me.Btn_refresh_comport.TabIndex = 79
        Me.Btn_refresh_comport.Text = "Refresh " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Com " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Port"
        Me.Btn_refresh_comport.UseVisualStyleBackColor = True
        '
        'Txt_PcHaveComPort
        '
        Me.Txt_PcHaveComPort.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_PcHaveComPort.Location = New System.Drawing.Point(687, 19)
        Me.Txt_PcHaveComPort.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_PcHaveComPort.Multiline = True
        Me.Txt_PcHaveComPort.Name = "Txt_PcHaveComPort"
        Me.Txt_PcHaveComPort.ReadOnly = True
        Me.Txt_PcHaveComPort.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Txt_PcHaveComPort.Size = New System.Drawing.Size(149, 80)
        Me.Txt_PcHaveComPort.TabIndex = 78
        '
        'Timer_ModbusAscii_Fc03
        '
        Me.Timer_ModbusAscii_Fc03.Interval = 1000
        '
        'Timer_ModbusAscii_FC01
        '
        Me.Timer_ModbusAscii_FC01.Interval = 1000
        '
        'Timer_ModbusAscii_Fc02
        '
        Me.Timer_ModbusAscii_Fc02.Interval = 1000
        '
        'Timer_ModbusAscii_FC04
        '
        Me.Timer_ModbusAscii_FC04.Interval = 1000
        '
        'Form_04_ModbusAscii01
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(879, 724)
        Me.Controls.Add(Me.TabControl_base)
        Me.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Location = New System.Drawing.Point(260, 140)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "Form_04_ModbusAscii01"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Modbus Ascii"
        Me.GroupBox_AsciicomSetup.ResumeLayout(False)
        Me.GroupBox_AsciicomSetup.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPageAsciiFC01.ResumeLayout(False)
        Me.GpBox_MdAsciiFc01.ResumeLayout(False)
        Me.GpBox_MdAsciiFc01.PerformLayout()
        CType(Me.NmrUD_MdAsciiFc01RecordTimes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdAsciiFc01SamplingSec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdAsciiFc01Qty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdAsciiFc01Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdAsciiFc01Station, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dgv_MdAsciiFc01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageAsciiFC02.ResumeLayout(False)
        Me.GpBox_MdAsciiFc02.ResumeLayout(False)
        Me.GpBox_MdAsciiFc02.PerformLayout()
        CType(Me.NmrUD_MdAsciiFc02RecordTimes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdAsciiFc02SamplingSec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdAsciiFc02Qty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdAsciiFc02Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdAsciiFc02Station, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dgv_MdAsciiFc02, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageAsciiFC03.ResumeLayout(False)
        Me.GpBox_MdAsciiFc03.ResumeLayout(False)
        Me.GpBox_MdAsciiFc03.PerformLayout()
        CType(Me.NmrUD_MdAsciiFc03RecordTimes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdAsciiFc03SamplingSec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdAsciiFC03Qty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdAsciiFC03Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdAsciiFC03Station, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dgv_MdAsciiFc03, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageAsciiFC04.ResumeLayout(False)
        Me.GpBox_MdAsciiFc04.ResumeLayout(False)
        Me.GpBox_MdAsciiFc04.PerformLayout()
        CType(Me.NmrUD_MdAsciiFc04Station, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdAsciiFc04SamplingSec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdAsciiFc04RecordTimes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdAsciiFc04Qty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdAsciiFc04Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dgv_MdAsciiFc04, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageAsciiFC05.ResumeLayout(False)
        Me.GpBox_MdAsciiFc05.ResumeLayout(False)
        Me.GpBox_MdAsciiFc05.PerformLayout()
        CType(Me.NmrUD_MdAsciiFc05SamplingSec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdAsciiFc05RecordTimes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdAsciiFc05Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdAsciiFc05Station, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Btn_MdAsciiFc05, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageAsciiFC06.ResumeLayout(False)
        Me.GpBox_MdAsciiFc06.ResumeLayout(False)
        Me.GpBox_MdAsciiFc06.PerformLayout()
        CType(Me.NmrUD_MdAsciiFc06Value, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdAsciiFc06Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdAsciiFc06Station, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView_ModbusAscii_Fc06, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageAsciiFC15.ResumeLayout(False)
        Me.GpBox_MdAsciiFc15.ResumeLayout(False)
        Me.GpBox_MdAsciiFc15.PerformLayout()
        CType(Me.NmrUD_MdAsciiFc15Qty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdAsciiFc15Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdAsciiFc15Station, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dgv_MdAsciiFc15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageAsciiFC16.ResumeLayout(False)
        Me.GpBox_MdAsciiFc16.ResumeLayout(False)
        Me.GpBox_MdAsciiFc16.PerformLayout()
        CType(Me.NmrUD_MdAsciiFc16Qty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdAsciiFc16Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdAsciiFc16Station, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dgv_MdAsciiFc16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl_base.ResumeLayout(False)
        Me.TabPage_Ascii.ResumeLayout(False)
        Me.TabPage_Ascii.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
