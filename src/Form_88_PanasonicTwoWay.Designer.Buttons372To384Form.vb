Partial Class Form_88_PanasonicTwoWay
    Inherits System.Windows.Forms.Form

    'InitializeComponent 為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim DataGridViewCellStyle59 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle60 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'Button372
        '
        Me.Button372.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button372.Location = New System.Drawing.Point(360, 375)
        Me.Button372.Name = "Button372"
        Me.Button372.Size = New System.Drawing.Size(80, 50)
        Me.Button372.TabIndex = 13
        Me.Button372.Text = "Button372"
        Me.Button372.UseVisualStyleBackColor = False
        '
        'Button373
        '
        Me.Button373.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button373.Location = New System.Drawing.Point(444, 233)
        Me.Button373.Name = "Button373"
        Me.Button373.Size = New System.Drawing.Size(80, 50)
        Me.Button373.TabIndex = 12
        Me.Button373.Text = "Button373"
        Me.Button373.UseVisualStyleBackColor = False
        '
        'Button374
        '
        Me.Button374.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button374.Location = New System.Drawing.Point(445, 275)
        Me.Button374.Name = "Button374"
        Me.Button374.Size = New System.Drawing.Size(80, 50)
        Me.Button374.TabIndex = 11
        Me.Button374.Text = "Button374"
        Me.Button374.UseVisualStyleBackColor = False
        '
        'Button375
        '
        Me.Button375.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button375.Location = New System.Drawing.Point(445, 325)
        Me.Button375.Name = "Button375"
        Me.Button375.Size = New System.Drawing.Size(80, 50)
        Me.Button375.TabIndex = 10
        Me.Button375.Text = "Button375"
        Me.Button375.UseVisualStyleBackColor = False
        '
        'Button376
        '
        Me.Button376.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button376.Location = New System.Drawing.Point(445, 375)
        Me.Button376.Name = "Button376"
        Me.Button376.Size = New System.Drawing.Size(80, 50)
        Me.Button376.TabIndex = 9
        Me.Button376.Text = "Button376"
        Me.Button376.UseVisualStyleBackColor = False
        '
        'Button377
        '
        Me.Button377.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button377.Location = New System.Drawing.Point(529, 233)
        Me.Button377.Name = "Button377"
        Me.Button377.Size = New System.Drawing.Size(80, 50)
        Me.Button377.TabIndex = 8
        Me.Button377.Text = "Button377"
        Me.Button377.UseVisualStyleBackColor = False
        '
        'Button378
        '
        Me.Button378.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button378.Location = New System.Drawing.Point(530, 275)
        Me.Button378.Name = "Button378"
        Me.Button378.Size = New System.Drawing.Size(80, 50)
        Me.Button378.TabIndex = 7
        Me.Button378.Text = "Button378"
        Me.Button378.UseVisualStyleBackColor = False
        '
        'Button379
        '
        Me.Button379.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button379.Location = New System.Drawing.Point(530, 325)
        Me.Button379.Name = "Button379"
        Me.Button379.Size = New System.Drawing.Size(80, 50)
        Me.Button379.TabIndex = 6
        Me.Button379.Text = "Button379"
        Me.Button379.UseVisualStyleBackColor = False
        '
        'Button380
        '
        Me.Button380.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button380.Location = New System.Drawing.Point(530, 375)
        Me.Button380.Name = "Button380"
        Me.Button380.Size = New System.Drawing.Size(80, 50)
        Me.Button380.TabIndex = 5
        Me.Button380.Text = "Button380"
        Me.Button380.UseVisualStyleBackColor = False
        '
        'Button382
        '
        Me.Button382.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button382.Location = New System.Drawing.Point(615, 275)
        Me.Button382.Name = "Button382"
        Me.Button382.Size = New System.Drawing.Size(80, 50)
        Me.Button382.TabIndex = 3
        Me.Button382.Text = "Button382"
        Me.Button382.UseVisualStyleBackColor = False
        '
        'Button383
        '
        Me.Button383.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button383.Location = New System.Drawing.Point(615, 325)
        Me.Button383.Name = "Button383"
        Me.Button383.Size = New System.Drawing.Size(80, 50)
        Me.Button383.TabIndex = 2
        Me.Button383.Text = "Button383"
        Me.Button383.UseVisualStyleBackColor = False
        '
        'Button384
        '
        Me.Button384.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button384.Location = New System.Drawing.Point(615, 375)
        Me.Button384.Name = "Button384"
        Me.Button384.Size = New System.Drawing.Size(80, 50)
        Me.Button384.TabIndex = 0
        Me.Button384.Text = "Button384"
        Me.Button384.UseVisualStyleBackColor = False
        Me.Button384.Visible = False
        '
        'TabPage_Time_Schedule
        '
        Me.TabPage_Time_Schedule.Controls.Add(Me.GroupBox7)
        Me.TabPage_Time_Schedule.Location = New System.Drawing.Point(4, 29)
        Me.TabPage_Time_Schedule.Name = "TabPage_Time_Schedule"
        Me.TabPage_Time_Schedule.Size = New System.Drawing.Size(776, 448)
        Me.TabPage_Time_Schedule.TabIndex = 17
        Me.TabPage_Time_Schedule.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Btn_TimeSchedule)
        Me.GroupBox7.Controls.Add(Me.DGV_TimeSchedule)
        Me.GroupBox7.Location = New System.Drawing.Point(5, 5)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(750, 422)
        Me.GroupBox7.TabIndex = 0
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Time Schedule"
        Me.GroupBox7.Visible = False
        '
        'Btn_TimeSchedule
        '
        Me.Btn_TimeSchedule.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Btn_TimeSchedule.Location = New System.Drawing.Point(986, 646)
        Me.Btn_TimeSchedule.Name = "Btn_TimeSchedule"
        Me.Btn_TimeSchedule.Size = New System.Drawing.Size(114, 30)
        Me.Btn_TimeSchedule.TabIndex = 102
        Me.Btn_TimeSchedule.Text = "清除表格紀錄"
        Me.Btn_TimeSchedule.UseVisualStyleBackColor = True
        '
        'DGV_TimeSchedule
        '
        DataGridViewCellStyle59.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DGV_TimeSchedule.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle59
        Me.DGV_TimeSchedule.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle60.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle60.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle60.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle60.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle60.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle60.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle60.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_TimeSchedule.DefaultCellStyle = DataGridViewCellStyle60
        Me.DGV_TimeSchedule.Location = New System.Drawing.Point(23, 26)
        Me.DGV_TimeSchedule.Name = "DGV_TimeSchedule"
        Me.DGV_TimeSchedule.RowTemplate.Height = 35
        Me.DGV_TimeSchedule.Size = New System.Drawing.Size(706, 382)
        Me.DGV_TimeSchedule.TabIndex = 101
        '
        'TabPage_Pump
        '
        Me.TabPage_Pump.AutoScroll = True
        Me.TabPage_Pump.Controls.Add(Me.PictureBox1)
        Me.TabPage_Pump.Location = New System.Drawing.Point(4, 29)
        Me.TabPage_Pump.Name = "TabPage_Pump"
        Me.TabPage_Pump.Size = New System.Drawing.Size(776, 448)
        Me.TabPage_Pump.TabIndex = 15
        Me.TabPage_Pump.Text = "Pump"
        Me.TabPage_Pump.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources._1024px_SCADA_PUMPING_STATION_1
        Me.PictureBox1.Location = New System.Drawing.Point(26, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(1024, 768)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'TabPage_building
        '
        Me.TabPage_building.AutoScroll = True
        Me.TabPage_building.Controls.Add(Me.PictureBox2)
        Me.TabPage_building.Location = New System.Drawing.Point(4, 29)
        Me.TabPage_building.Name = "TabPage_building"
        Me.TabPage_building.Size = New System.Drawing.Size(776, 448)
        Me.TabPage_building.TabIndex = 16
        Me.TabPage_building.Text = "Building"
        Me.TabPage_building.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.悠活
        Me.PictureBox2.Location = New System.Drawing.Point(35, 11)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(800, 1200)
        Me.PictureBox2.TabIndex = 0
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Visible = False
        '
        'Timer_ShowCoil
        '
        Me.Timer_ShowCoil.Interval = 1
        '
        'Form_88_PanasonicTwoWay
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 481)
        Me.Controls.Add(Me.TabControl1)
        Me.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Form_88_PanasonicTwoWay"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Panasonic OPIU"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage_Modbus_TCP.ResumeLayout(False)
        Me.TabPage_Modbus_TCP.PerformLayout()
        Me.GroupBox_ModbusTcp.ResumeLayout(False)
        Me.GroupBox_ModbusTcp.PerformLayout()
        CType(Me.NmrUD_MdTcpFc02SamplingSec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdTcpFc02RecordTimes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl_ModbusTCP.ResumeLayout(False)
        Me.TabPageTcpFc01.ResumeLayout(False)
        Me.GpBox_MdTcpFc01.ResumeLayout(False)
        Me.GpBox_MdTcpFc01.PerformLayout()
        CType(Me.NmrUD_MdTcpFc01SamplingSec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdTcpFc01RecordTimes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdTcpFc01Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdTcpFc01Qty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dgv_MdTcpFc01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageTcpFc02.ResumeLayout(False)
        Me.GpBox_MdTcpFc02.ResumeLayout(False)
        Me.GpBox_MdTcpFc02.PerformLayout()
        CType(Me.NmrUD_MdTcpFc02Qty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdTcpFc02Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dgv_MdTcpFc02, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageTcpFc03.ResumeLayout(False)
        Me.GpBox_MdTcpFc03.ResumeLayout(False)
        Me.GpBox_MdTcpFc03.PerformLayout()
        CType(Me.NmrUD_MdTcpFc03SamplingSec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdTcpFc03RecordTimes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdTcpFc03Qty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdTcpFc03Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dgv_MdTcpFc03, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageTcpFc04.ResumeLayout(False)
        Me.GpBox_MdTcpFc04.ResumeLayout(False)
        Me.GpBox_MdTcpFc04.PerformLayout()
        CType(Me.NmrUD_MdTcpFc04SamplingSec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdTcpFc04RecordTimes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdTcpFc04Qty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdTcpFc04Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dgv_MdTcpFc04, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageTcpFc05.ResumeLayout(False)
        Me.GpBox_MdTcpFc05.ResumeLayout(False)
        Me.GpBox_MdTcpFc05.PerformLayout()
        CType(Me.NmrUD_MdTcpFc05Address, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageTcpFc06.ResumeLayout(False)
        Me.GpBox_MdTcpFc06.ResumeLayout(False)
        Me.GpBox_MdTcpFc06.PerformLayout()
        CType(Me.NmrUD_MdTcpFc06Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdTcpFc06SetValue, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageTcpFc15.ResumeLayout(False)
        Me.GpBox_MdTcpFc15.ResumeLayout(False)
        Me.GpBox_MdTcpFc15.PerformLayout()
        CType(Me.NmrUD_MdTcpFc15Qty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdTcpFc15Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdTcpFc15Station, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dgv_MdTcpFc15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageTcpFc16.ResumeLayout(False)
        Me.GpBox_MdTcpFc16.ResumeLayout(False)
        Me.GpBox_MdTcpFc16.PerformLayout()
        CType(Me.NmrUD_MdTcpFc16Qty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdTcpFc16Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdTcpFc16Station, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dgv_MdTcpFc16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageTcpFc08.ResumeLayout(False)
        Me.GpBox_MdTcpFc08.ResumeLayout(False)
        Me.GpBox_MdTcpFc08.PerformLayout()
        CType(Me.NmrUD_MdTcpFc08Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdTcpFc08SetValue, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_Coil_001_064.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Pic_ON, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_Coil_064_128.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.TabPage_Coil_129_192.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.TabPage_Coil_193_256.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.TabPage_Coil_257_320.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.TabPage_Coil_321_384.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.TabPage_Time_Schedule.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        CType(Me.DGV_TimeSchedule, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_Pump.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_building.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
