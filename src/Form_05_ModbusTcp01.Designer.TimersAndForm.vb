Partial Class Form_05_ModbusTcp01
    Inherits System.Windows.Forms.Form

    'Windows Form Designer 需要此方法。請勿使用程式碼編輯器
    '修改。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart10()
        '
        'Button371
        '
        Me.Button371.Size = New System.Drawing.Size(78, 60)
        Me.Button371.TabIndex = 14
        Me.Button371.Text = "Button371"
        Me.Button371.UseVisualStyleBackColor = False
        '
        'Button372
        '
        Me.Button372.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button372.Location = New System.Drawing.Point(656, 350)
        Me.Button372.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button372.Name = "Button372"
        Me.Button372.Size = New System.Drawing.Size(78, 60)
        Me.Button372.TabIndex = 13
        Me.Button372.Text = "Button372"
        Me.Button372.UseVisualStyleBackColor = False
        '
        'Button373
        '
        Me.Button373.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button373.Location = New System.Drawing.Point(409, 416)
        Me.Button373.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button373.Name = "Button373"
        Me.Button373.Size = New System.Drawing.Size(78, 60)
        Me.Button373.TabIndex = 12
        Me.Button373.Text = "Button373"
        Me.Button373.UseVisualStyleBackColor = False
        '
        'Button374
        '
        Me.Button374.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button374.Location = New System.Drawing.Point(492, 416)
        Me.Button374.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button374.Name = "Button374"
        Me.Button374.Size = New System.Drawing.Size(78, 60)
        Me.Button374.TabIndex = 11
        Me.Button374.Text = "Button374"
        Me.Button374.UseVisualStyleBackColor = False
        '
        'Button375
        '
        Me.Button375.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button375.Location = New System.Drawing.Point(574, 416)
        Me.Button375.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button375.Name = "Button375"
        Me.Button375.Size = New System.Drawing.Size(78, 60)
        Me.Button375.TabIndex = 10
        Me.Button375.Text = "Button375"
        Me.Button375.UseVisualStyleBackColor = False
        '
        'Button376
        '
        Me.Button376.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button376.Location = New System.Drawing.Point(656, 416)
        Me.Button376.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button376.Name = "Button376"
        Me.Button376.Size = New System.Drawing.Size(78, 60)
        Me.Button376.TabIndex = 9
        Me.Button376.Text = "Button376"
        Me.Button376.UseVisualStyleBackColor = False
        '
        'Button377
        '
        Me.Button377.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button377.Location = New System.Drawing.Point(409, 482)
        Me.Button377.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button377.Name = "Button377"
        Me.Button377.Size = New System.Drawing.Size(78, 60)
        Me.Button377.TabIndex = 8
        Me.Button377.Text = "Button377"
        Me.Button377.UseVisualStyleBackColor = False
        '
        'Button378
        '
        Me.Button378.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button378.Location = New System.Drawing.Point(492, 482)
        Me.Button378.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button378.Name = "Button378"
        Me.Button378.Size = New System.Drawing.Size(78, 60)
        Me.Button378.TabIndex = 7
        Me.Button378.Text = "Button378"
        Me.Button378.UseVisualStyleBackColor = False
        '
        'Button379
        '
        Me.Button379.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button379.Location = New System.Drawing.Point(574, 482)
        Me.Button379.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button379.Name = "Button379"
        Me.Button379.Size = New System.Drawing.Size(78, 60)
        Me.Button379.TabIndex = 6
        Me.Button379.Text = "Button379"
        Me.Button379.UseVisualStyleBackColor = False
        '
        'Button380
        '
        Me.Button380.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button380.Location = New System.Drawing.Point(656, 482)
        Me.Button380.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button380.Name = "Button380"
        Me.Button380.Size = New System.Drawing.Size(78, 60)
        Me.Button380.TabIndex = 5
        Me.Button380.Text = "Button380"
        Me.Button380.UseVisualStyleBackColor = False
        '
        'Button382
        '
        Me.Button382.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button382.Location = New System.Drawing.Point(492, 548)
        Me.Button382.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button382.Name = "Button382"
        Me.Button382.Size = New System.Drawing.Size(78, 60)
        Me.Button382.TabIndex = 3
        Me.Button382.Text = "Button382"
        Me.Button382.UseVisualStyleBackColor = False
        '
        'Button383
        '
        Me.Button383.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button383.Location = New System.Drawing.Point(574, 548)
        Me.Button383.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button383.Name = "Button383"
        Me.Button383.Size = New System.Drawing.Size(78, 60)
        Me.Button383.TabIndex = 2
        Me.Button383.Text = "Button383"
        Me.Button383.UseVisualStyleBackColor = False
        '
        'Button384
        '
        Me.Button384.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button384.Location = New System.Drawing.Point(656, 548)
        Me.Button384.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button384.Name = "Button384"
        Me.Button384.Size = New System.Drawing.Size(78, 60)
        Me.Button384.TabIndex = 0
        Me.Button384.Text = "Button384"
        Me.Button384.UseVisualStyleBackColor = False
        '
        'Timer_ModbusTCP_FC01
        '
        Me.Timer_ModbusTCP_FC01.Interval = 1000
        '
        'Timer_ModbusTcp_Fc02
        '
        Me.Timer_ModbusTcp_Fc02.Interval = 1000
        '
        'Timer_ModbusTcp_Fc03
        '
        Me.Timer_ModbusTcp_Fc03.Interval = 1000
        '
        'Timer_ModbusTCP_FC04
        '
        Me.Timer_ModbusTCP_FC04.Interval = 1000
        '
        'Timer_ShowCoil
        '
        Me.Timer_ShowCoil.Interval = 1
        '
        'Timer_connection_status
        '
        Me.Timer_connection_status.Interval = 1000
        '
        'Form_05_ModbusTcp01
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 641)
        Me.Controls.Add(Me.TabControl_base)
        Me.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Location = New System.Drawing.Point(280, 120)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "Form_05_ModbusTcp01"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Modbus TCP ."
        Me.TabControl_base.ResumeLayout(False)
        Me.TabPage_Modbus_TCP.ResumeLayout(False)
        Me.GroupBox_ModbusTcp.ResumeLayout(False)
        Me.GroupBox_ModbusTcp.PerformLayout()
        CType(Me.NmrUD_MdTcp_WaitTime, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPageTcpFc01.ResumeLayout(False)
        Me.GpBox_MdTcpFc01.ResumeLayout(False)
        Me.GpBox_MdTcpFc01.PerformLayout()
        CType(Me.Dgv_MdTcpFc01_straight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdTcpFc01AddressHex, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdTcpFc01ID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdTcpFc01Station, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdTcpFc01SamplingSec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdTcpFc01RecordTimes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdTcpFc01Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdTcpFc01Qty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dgv_MdTcpFc01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageTcpFc02.ResumeLayout(False)
        Me.GpBox_MdTcpFc02.ResumeLayout(False)
        Me.GpBox_MdTcpFc02.PerformLayout()
        CType(Me.Dgv_MdTcpFc02_straight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdTcpFc02AddressHex, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdTcpFc02ID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdTcpFc02Station, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdTcpFc02SamplingSec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdTcpFc02RecordTimes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdTcpFc02Qty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdTcpFc02Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dgv_MdTcpFc02, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageTcpFc03.ResumeLayout(False)
        Me.GpBox_MdTcpFc03.ResumeLayout(False)
        Me.GpBox_MdTcpFc03.PerformLayout()
        CType(Me.Dgv_MdTcpFc03_straight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdTcpFc03AddressHex, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdTcpFc03ID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdTcpFc03Station, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdTcpFc03SamplingSec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdTcpFc03RecordTimes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdTcpFc03Qty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdTcpFc03Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dgv_MdTcpFc03, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageTcpFc04.ResumeLayout(False)
        Me.GpBox_MdTcpFc04.ResumeLayout(False)
        Me.GpBox_MdTcpFc04.PerformLayout()
        CType(Me.Dgv_MdTcpFc04_straight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdTcpFc04AddressHex, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdTcpFc04ID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdTcpFc04Station, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdTcpFc04SamplingSec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdTcpFc04RecordTimes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdTcpFc04Qty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdTcpFc04Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dgv_MdTcpFc04, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageTcpFc05.ResumeLayout(False)
        Me.GpBox_MdTcpFc05.ResumeLayout(False)
        Me.GpBox_MdTcpFc05.PerformLayout()
        CType(Me.NmrUD_MdTcpFc05AddressHex, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdTcpFc05ID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdTcpFc05Station, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdTcpFc05Address, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageTcpFc06.ResumeLayout(False)
        Me.GpBox_MdTcpFc06.ResumeLayout(False)
        Me.GpBox_MdTcpFc06.PerformLayout()
        CType(Me.NmrUD_MdTcpFc06Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdTcpFc06AddressHex, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdTcpFc06SetHexValue1word, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdTcpFc06SetDecValue1word, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdTcpFc06ID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdTcpFc06SetDecValue2word, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdTcpFc06Station, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdTcpFc06SetHexValue2word, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageTcpFc15.ResumeLayout(False)
        Me.GpBox_MdTcpFc15.ResumeLayout(False)
        Me.GpBox_MdTcpFc15.PerformLayout()
        CType(Me.NmrUD_MdTcpFc15AddressHex, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdTcpFc15ID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdTcpFc15Qty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdTcpFc15Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdTcpFc15Station, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dgv_MdTcpFc15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageTcpFc16.ResumeLayout(False)
        Me.GpBox_MdTcpFc16.ResumeLayout(False)
        Me.GpBox_MdTcpFc16.PerformLayout()
        CType(Me.NmrUD_MdTcpFc16AddressHex, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdTcpFc16ID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdTcpFc16Qty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdTcpFc16Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdTcpFc16Station, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dgv_MdTcpFc16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageTcpFc08.ResumeLayout(False)
        Me.GpBox_MdTcpFc08.ResumeLayout(False)
        Me.GpBox_MdTcpFc08.PerformLayout()
        CType(Me.NmrUD_MdTcpFc08AddressHex, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdTcpFc08ID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdTcpFc08Station, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdTcpFc08Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_MdTcpFc08SetValue, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_Coil_001_064.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Pic_ON, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_Coil_065_128.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.TabPage_Coil_129_192.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.TabPage_Coil_193_256.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.TabPage_Coil_257_320.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.TabPage_Coil_321_384.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
