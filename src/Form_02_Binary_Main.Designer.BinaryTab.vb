Partial Class Form_02_Binary_Main
    Inherits System.Windows.Forms.Form

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_02_Binary_Main))
        Me.TabPageRTU04.SuspendLayout()
        Me.GpBox_RtuFc04.SuspendLayout()
        CType(Me.NmrUD_RtuFc04RecordTimes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_RtuFc04SamplingSec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_RtuFc04Qty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_RtuFc04Address, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_RtuFc04Station, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dgv_RtuFc04, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageRTU05.SuspendLayout()
        Me.GpBox_RtuFc05.SuspendLayout()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_RtuFc05Address, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_RtuFc05Station, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Btn_RtuFc05, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageRTU06.SuspendLayout()
        Me.GpBox_RtuFc06.SuspendLayout()
        CType(Me.NmrUD_RtuFc06SetValue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_RtuFc06Address, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_RtuFc06Station, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Btn_RtuFc06, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageRTU033.SuspendLayout()
        Me.GroupBox_ModbusRTU_Grid.SuspendLayout()
        CType(Me.Dgv_RtuFc033, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage_Modbus_Ascii.SuspendLayout()
        Me.GroupBox_AsciicomSetup.SuspendLayout()
        Me.TabControl_Ascii.SuspendLayout()
        Me.TabPage16.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dgv_AsciiFc01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage17.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dgv_AsciiFc02, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage18.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        CType(Me.NumericUpDown_Ascii_FC03_Qty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Ascii_FC03_Address, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Ascii_FC03_Station, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dgv_AsciiFc03, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage19.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        CType(Me.NumericUpDown11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dgv_AsciiFc04, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage20.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        CType(Me.NumericUpDown14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView_ModbusAscii_Fc05, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage21.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        CType(Me.NumericUpDown_Ascii_FC06_Value, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Ascii_FC06_Address, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Ascii_FC06_Station, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView_ModbusAscii_Fc06, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage22.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        CType(Me.DataGridView7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage_Modbus_TCP.SuspendLayout()
        Me.GroupBox_ModbusTcp.SuspendLayout()
        Me.TabControl_ModbusTCP.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GpBox_MdTcpFc01.SuspendLayout()
        CType(Me.NmrUD_MdTcpFc01SamplingSec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_MdTcpFc01RecordTimes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_MdTcpFc01Address, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_MdTcpFc01Qty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dgv_MdTcpFc01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.GpBox_MdTcpFc02.SuspendLayout()
        CType(Me.NmrUD_MdTcpFc02SamplingSec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_MdTcpFc02RecordTimes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_MdTcpFc02Qty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_MdTcpFc02Address, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dgv_MdTcpFc02, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.GpBox_MdTcpFc03.SuspendLayout()
        CType(Me.NmrUD_MdTcpFc03SamplingSec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_MdTcpFc03RecordTimes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_MdTcpFc03Qty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_MdTcpFc03Address, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dgv_MdTcpFc03, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.GpBox_MdTcpFc04.SuspendLayout()
        CType(Me.NmrUD_MdTcpFc04SamplingSec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_MdTcpFc04RecordTimes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_MdTcpFc04Qty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_MdTcpFc04Address, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dgv_MdTcpFc04, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        Me.GpBox_MdTcpFc05.SuspendLayout()
        CType(Me.NmrUD_MdTcpFc05Address, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        Me.GpBox_MdTcpFc06.SuspendLayout()
        CType(Me.NmrUD_MdTcpFc06Address, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_MdTcpFc06SetValue, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage_Net.SuspendLayout()
        Me.GroupBox_Net.SuspendLayout()
        Me.TabPage_Eikon_HD_200M.SuspendLayout()
        Me.GroupBox_HD_200M.SuspendLayout()
        Me.TabPage_ZhenZhan.SuspendLayout()
        Me.GroupBox_ZhenZhan.SuspendLayout()
        CType(Me.DataGridView_ZhenZhan, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.TabControl1.Controls.Add(Me.TabPage_Binary)
        Me.TabControl1.Controls.Add(Me.TabPage_ComPort_Information)
        Me.TabControl1.Controls.Add(Me.TabPage_Allmode)
        Me.TabControl1.Controls.Add(Me.TabPage_Modbus_RTU)
        Me.TabControl1.Controls.Add(Me.TabPage_Modbus_Ascii)
        Me.TabControl1.Controls.Add(Me.TabPage_Modbus_TCP)
        Me.TabControl1.Controls.Add(Me.TabPage_Net)
        Me.TabControl1.Controls.Add(Me.TabPage_Eikon_HD_200M)
        Me.TabControl1.Controls.Add(Me.TabPage_ZhenZhan)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TabControl1.DrawMode = System.Windows.Forms.TabDrawMode.OwnerDrawFixed
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(749, 620)
        Me.TabControl1.SizeMode = System.Windows.Forms.TabSizeMode.FillToRight
        Me.TabControl1.TabIndex = 5
        '
        'TabPage_Binary
        '
        Me.TabPage_Binary.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_Binary.Controls.Add(Me.GpBox_ComportBinary)
        Me.TabPage_Binary.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage_Binary.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TabPage_Binary.Location = New System.Drawing.Point(4, 29)
        Me.TabPage_Binary.Name = "TabPage_Binary"
        Me.TabPage_Binary.Size = New System.Drawing.Size(741, 587)
        Me.TabPage_Binary.TabIndex = 2
        Me.TabPage_Binary.Text = "Com Port"
        '
        'GpBox_ComportBinary
        '
        Me.GpBox_ComportBinary.BackColor = System.Drawing.Color.Silver
        Me.GpBox_ComportBinary.Controls.Add(Me.Btn_Chinese)
        Me.GpBox_ComportBinary.Controls.Add(Me.Btn_English)
        Me.GpBox_ComportBinary.Controls.Add(Me.Panel1)
        Me.GpBox_ComportBinary.Controls.Add(Me.TextBox40)
        Me.GpBox_ComportBinary.Controls.Add(Me.Txt_PcHaveComPort)
        Me.GpBox_ComportBinary.Controls.Add(Me.ComboBox_kind)
        Me.GpBox_ComportBinary.Controls.Add(Me.TextBox39)
        Me.GpBox_ComportBinary.Controls.Add(Me.Button_ReFreshComPort)
        Me.GpBox_ComportBinary.Controls.Add(Me.TextBox_Option)
        Me.GpBox_ComportBinary.Controls.Add(Me.GroupBox_Binary_9_pin)
        Me.GpBox_ComportBinary.Controls.Add(Me.GroupBox_ComPort_Binary_Setup)
        Me.GpBox_ComportBinary.Controls.Add(Me.GroupBox_Binary_Receive)
        Me.GpBox_ComportBinary.Controls.Add(Me.Button_OpenComPort)
        Me.GpBox_ComportBinary.Controls.Add(Me.Button_CloseComPort)
        Me.GpBox_ComportBinary.Controls.Add(Me.GroupBox_SendTime)
        Me.GpBox_ComportBinary.ForeColor = System.Drawing.Color.Black
        Me.GpBox_ComportBinary.Location = New System.Drawing.Point(5, 5)
        Me.GpBox_ComportBinary.Margin = New System.Windows.Forms.Padding(0)
        Me.GpBox_ComportBinary.Name = "GpBox_ComportBinary"
        Me.GpBox_ComportBinary.Padding = New System.Windows.Forms.Padding(0)
        Me.GpBox_ComportBinary.Size = New System.Drawing.Size(735, 575)
        Me.GpBox_ComportBinary.TabIndex = 49
        Me.GpBox_ComportBinary.TabStop = False
        '
        'Btn_Chinese
        '
        Me.Btn_Chinese.AutoSize = True
        Me.Btn_Chinese.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_Chinese.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Chinese.Location = New System.Drawing.Point(615, 11)
        Me.Btn_Chinese.Name = "Btn_Chinese"
        Me.Btn_Chinese.Size = New System.Drawing.Size(51, 27)
        Me.Btn_Chinese.TabIndex = 89
        Me.Btn_Chinese.Text = "中文"
        Me.Btn_Chinese.UseVisualStyleBackColor = False
        '
        'Btn_English
        '
        Me.Btn_English.AutoSize = True
        Me.Btn_English.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_English.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_English.Location = New System.Drawing.Point(527, 11)
        Me.Btn_English.Name = "Btn_English"
        Me.Btn_English.Size = New System.Drawing.Size(61, 26)
        Me.Btn_English.TabIndex = 88
        Me.Btn_English.Text = "English"
        Me.Btn_English.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.GroupBox_Text)
        Me.Panel1.Controls.Add(Me.GroupBox_HEX)
        Me.Panel1.Controls.Add(Me.GroupBox_ModbusRTU)
        Me.Panel1.Controls.Add(Me.GroupBox_ModbusAscii)
        Me.Panel1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.Location = New System.Drawing.Point(5, 75)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(518, 270)
        Me.Panel1.TabIndex = 70
        '
        'GroupBox_Text
        '
        Me.GroupBox_Text.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox_Text.Controls.Add(Me.CheckBox_continue_SendText)
        Me.GroupBox_Text.Controls.Add(Me.TextBox_Endcode)
        Me.GroupBox_Text.Controls.Add(Me.TextBox_Headcode)
        Me.GroupBox_Text.Controls.Add(Me.TextBox_SendText)
        Me.GroupBox_Text.Controls.Add(Me.Btn_Send_Text)
        Me.GroupBox_Text.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox_Text.ForeColor = System.Drawing.Color.Black
        Me.GroupBox_Text.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GroupBox_Text.Location = New System.Drawing.Point(5, 0)
        Me.GroupBox_Text.Name = "GroupBox_Text"
        Me.GroupBox_Text.Size = New System.Drawing.Size(512, 45)
        Me.GroupBox_Text.TabIndex = 51
        Me.GroupBox_Text.TabStop = False
        Me.GroupBox_Text.Text = "HEX +          Text +                                       HEX"
        '
        'CheckBox_continue_SendText
        '
        Me.CheckBox_continue_SendText.AutoSize = True
        Me.CheckBox_continue_SendText.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox_continue_SendText.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_continue_SendText.Location = New System.Drawing.Point(405, 19)
        Me.CheckBox_continue_SendText.Name = "CheckBox_continue_SendText"
        Me.CheckBox_continue_SendText.Size = New System.Drawing.Size(92, 20)
        Me.CheckBox_continue_SendText.TabIndex = 63
        Me.CheckBox_continue_SendText.Text = "Continuous"
        Me.CheckBox_continue_SendText.UseVisualStyleBackColor = False
        '
        'TextBox_Endcode
        '
        Me.TextBox_Endcode.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Endcode.Location = New System.Drawing.Point(276, 17)
        Me.TextBox_Endcode.Name = "TextBox_Endcode"
        Me.TextBox_Endcode.Size = New System.Drawing.Size(70, 22)
        Me.TextBox_Endcode.TabIndex = 62
        '
        'TextBox_Headcode
        '
        Me.TextBox_Headcode.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Headcode.Location = New System.Drawing.Point(12, 17)
        Me.TextBox_Headcode.Name = "TextBox_Headcode"
        Me.TextBox_Headcode.Size = New System.Drawing.Size(70, 22)
        Me.TextBox_Headcode.TabIndex = 61
        '
        'TextBox_SendText
        '
        Me.TextBox_SendText.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_SendText.Location = New System.Drawing.Point(84, 17)
        Me.TextBox_SendText.Name = "TextBox_SendText"
        Me.TextBox_SendText.Size = New System.Drawing.Size(190, 22)
        Me.TextBox_SendText.TabIndex = 30
        Me.TextBox_SendText.Text = "ABCabc"
        '
        'Btn_Send_Text
        '
        Me.Btn_Send_Text.AutoSize = True
        Me.Btn_Send_Text.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Send_Text.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Btn_Send_Text.Location = New System.Drawing.Point(353, 16)
        Me.Btn_Send_Text.Name = "Btn_Send_Text"
        Me.Btn_Send_Text.Size = New System.Drawing.Size(48, 26)
        Me.Btn_Send_Text.TabIndex = 29
        Me.Btn_Send_Text.Text = "Send"
        Me.Btn_Send_Text.UseVisualStyleBackColor = False
        '
        'GroupBox_HEX
        '
        Me.GroupBox_HEX.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox_HEX.Controls.Add(Me.CheckBox_continue_SendHEX)
        Me.GroupBox_HEX.Controls.Add(Me.TextBox_SendHex)
        Me.GroupBox_HEX.Controls.Add(Me.Btn_Send_Hex)
        Me.GroupBox_HEX.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox_HEX.Location = New System.Drawing.Point(5, 46)
        Me.GroupBox_HEX.Name = "GroupBox_HEX"
        Me.GroupBox_HEX.Size = New System.Drawing.Size(512, 54)
        Me.GroupBox_HEX.TabIndex = 57
        Me.GroupBox_HEX.TabStop = False
        Me.GroupBox_HEX.Text = "HEX"
        '
        'CheckBox_continue_SendHEX
        '
        Me.CheckBox_continue_SendHEX.AutoSize = True
        Me.CheckBox_continue_SendHEX.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox_continue_SendHEX.Location = New System.Drawing.Point(405, 16)
        Me.CheckBox_continue_SendHEX.Name = "CheckBox_continue_SendHEX"
        Me.CheckBox_continue_SendHEX.Size = New System.Drawing.Size(92, 20)
        Me.CheckBox_continue_SendHEX.TabIndex = 64
        Me.CheckBox_continue_SendHEX.Text = "Continuous"
        Me.CheckBox_continue_SendHEX.UseVisualStyleBackColor = False
        '
        'TextBox_SendHex
        '
        Me.TextBox_SendHex.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_SendHex.Location = New System.Drawing.Point(12, 17)
        Me.TextBox_SendHex.Name = "TextBox_SendHex"
        Me.TextBox_SendHex.Size = New System.Drawing.Size(334, 22)
        Me.TextBox_SendHex.TabIndex = 48
        Me.TextBox_SendHex.Text = "414243444546474849"
        '
        'Btn_Send_Hex
        '
        Me.Btn_Send_Hex.AutoSize = True
        Me.Btn_Send_Hex.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_Send_Hex.Location = New System.Drawing.Point(353, 16)
        Me.Btn_Send_Hex.Name = "Btn_Send_Hex"
        Me.Btn_Send_Hex.Size = New System.Drawing.Size(48, 26)
        Me.Btn_Send_Hex.TabIndex = 49
        Me.Btn_Send_Hex.Text = "Send"
        Me.Btn_Send_Hex.UseVisualStyleBackColor = False
        '
        'GroupBox_ModbusRTU
        '
        Me.GroupBox_ModbusRTU.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox_ModbusRTU.Controls.Add(Me.CheckBox_continue_SendRTU)
        Me.GroupBox_ModbusRTU.Controls.Add(Me.Button_CRC_cal)
        Me.GroupBox_ModbusRTU.Controls.Add(Me.Text_send_modbusRTU)
        Me.GroupBox_ModbusRTU.Controls.Add(Me.Btn_SendModbusRTU)
        Me.GroupBox_ModbusRTU.Controls.Add(Me.label_crc_16_byte)
        Me.GroupBox_ModbusRTU.Controls.Add(Me.Label_CRC_16_H_contrary)
        Me.GroupBox_ModbusRTU.Controls.Add(Me.Label_crc_ok)
        Me.GroupBox_ModbusRTU.Controls.Add(Me.Label_CRC_16_L_contrary)
        Me.GroupBox_ModbusRTU.Controls.Add(Me.Label_CRC_16_H)
        Me.GroupBox_ModbusRTU.Controls.Add(Me.Label_CRC_16_L)
        Me.GroupBox_ModbusRTU.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox_ModbusRTU.Location = New System.Drawing.Point(5, 101)
        Me.GroupBox_ModbusRTU.Name = "GroupBox_ModbusRTU"
        Me.GroupBox_ModbusRTU.Size = New System.Drawing.Size(512, 80)
        Me.GroupBox_ModbusRTU.TabIndex = 58
        Me.GroupBox_ModbusRTU.TabStop = False
        Me.GroupBox_ModbusRTU.Text = " Modbus RTU"
        '
        'CheckBox_continue_SendRTU
        '
        Me.CheckBox_continue_SendRTU.AutoSize = True
        Me.CheckBox_continue_SendRTU.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox_continue_SendRTU.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_continue_SendRTU.Location = New System.Drawing.Point(405, 19)
        Me.CheckBox_continue_SendRTU.Name = "CheckBox_continue_SendRTU"
        Me.CheckBox_continue_SendRTU.Size = New System.Drawing.Size(92, 20)
        Me.CheckBox_continue_SendRTU.TabIndex = 65
        Me.CheckBox_continue_SendRTU.Text = "Continuous"
        Me.CheckBox_continue_SendRTU.UseVisualStyleBackColor = False
        '
        'Button_CRC_cal
        '
        Me.Button_CRC_cal.AutoSize = True
        Me.Button_CRC_cal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_CRC_cal.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button_CRC_cal.Location = New System.Drawing.Point(305, 15)
        Me.Button_CRC_cal.Name = "Button_CRC_cal"
        Me.Button_CRC_cal.Size = New System.Drawing.Size(45, 26)
        Me.Button_CRC_cal.TabIndex = 61
        Me.Button_CRC_cal.Text = "CRC"
        Me.Button_CRC_cal.UseVisualStyleBackColor = False
        '
        'Text_send_modbusRTU
        '
        Me.Text_send_modbusRTU.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_send_modbusRTU.Location = New System.Drawing.Point(12, 17)
        Me.Text_send_modbusRTU.Name = "Text_send_modbusRTU"
        Me.Text_send_modbusRTU.Size = New System.Drawing.Size(211, 22)
        Me.Text_send_modbusRTU.TabIndex = 50
        Me.Text_send_modbusRTU.Text = "010300010001"
        '
        'Btn_SendModbusRTU
        '
        Me.Btn_SendModbusRTU.AutoSize = True
        Me.Btn_SendModbusRTU.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_SendModbusRTU.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Btn_SendModbusRTU.Location = New System.Drawing.Point(353, 15)
        Me.Btn_SendModbusRTU.Name = "Btn_SendModbusRTU"
        Me.Btn_SendModbusRTU.Size = New System.Drawing.Size(48, 26)
        Me.Btn_SendModbusRTU.TabIndex = 52
        Me.Btn_SendModbusRTU.Text = "Send"
        Me.Btn_SendModbusRTU.UseVisualStyleBackColor = False
        '
        'label_crc_16_byte
        '
        Me.label_crc_16_byte.BackColor = System.Drawing.Color.Silver
        Me.label_crc_16_byte.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_crc_16_byte.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.label_crc_16_byte.Location = New System.Drawing.Point(306, 44)
        Me.label_crc_16_byte.Name = "label_crc_16_byte"
        Me.label_crc_16_byte.Size = New System.Drawing.Size(93, 21)
        Me.label_crc_16_byte.TabIndex = 60
        Me.label_crc_16_byte.Text = "        "
        Me.label_crc_16_byte.Visible = False
        '
        'Label_CRC_16_H_contrary
        '
        Me.Label_CRC_16_H_contrary.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label_CRC_16_H_contrary.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_CRC_16_H_contrary.Location = New System.Drawing.Point(229, 17)
        Me.Label_CRC_16_H_contrary.Name = "Label_CRC_16_H_contrary"
        Me.Label_CRC_16_H_contrary.Size = New System.Drawing.Size(33, 23)
        Me.Label_CRC_16_H_contrary.TabIndex = 55
        Me.Label_CRC_16_H_contrary.Text = "        "
        '
        'Label_crc_ok
        '
        Me.Label_crc_ok.BackColor = System.Drawing.Color.Silver
        Me.Label_crc_ok.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_crc_ok.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label_crc_ok.Location = New System.Drawing.Point(12, 42)
        Me.Label_crc_ok.Name = "Label_crc_ok"
        Me.Label_crc_ok.Size = New System.Drawing.Size(211, 23)
        Me.Label_crc_ok.TabIndex = 59
        Me.Label_crc_ok.Text = "        "
        Me.Label_crc_ok.Visible = False
        '
        'Label_CRC_16_L_contrary
        '
        Me.Label_CRC_16_L_contrary.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label_CRC_16_L_contrary.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_CRC_16_L_contrary.Location = New System.Drawing.Point(266, 17)
        Me.Label_CRC_16_L_contrary.Name = "Label_CRC_16_L_contrary"
        Me.Label_CRC_16_L_contrary.Size = New System.Drawing.Size(35, 25)
        Me.Label_CRC_16_L_contrary.TabIndex = 56
        Me.Label_CRC_16_L_contrary.Text = "        "
        '
        'Label_CRC_16_H
        '
        Me.Label_CRC_16_H.BackColor = System.Drawing.Color.Silver
        Me.Label_CRC_16_H.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_CRC_16_H.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label_CRC_16_H.Location = New System.Drawing.Point(228, 42)
        Me.Label_CRC_16_H.Name = "Label_CRC_16_H"
        Me.Label_CRC_16_H.Size = New System.Drawing.Size(35, 23)
        Me.Label_CRC_16_H.TabIndex = 58
        Me.Label_CRC_16_H.Text = "        "
        Me.Label_CRC_16_H.Visible = False
        '
        'Label_CRC_16_L
        '
        Me.Label_CRC_16_L.BackColor = System.Drawing.Color.Silver
        Me.Label_CRC_16_L.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_CRC_16_L.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label_CRC_16_L.Location = New System.Drawing.Point(266, 42)
        Me.Label_CRC_16_L.Name = "Label_CRC_16_L"
        Me.Label_CRC_16_L.Size = New System.Drawing.Size(36, 23)
        Me.Label_CRC_16_L.TabIndex = 57
        Me.Label_CRC_16_L.Text = "        "
        Me.Label_CRC_16_L.Visible = False
        '
        'GroupBox_ModbusAscii
        '
        Me.GroupBox_ModbusAscii.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox_ModbusAscii.Controls.Add(Me.CheckBox_continue_SendAscii)
        Me.GroupBox_ModbusAscii.Controls.Add(Me.Button_LRC_cal)
        Me.GroupBox_ModbusAscii.Controls.Add(Me.Label_num3_show_LRC)
        Me.GroupBox_ModbusAscii.Controls.Add(Me.Label_num2)
        Me.GroupBox_ModbusAscii.Controls.Add(Me.Label_num1)
        Me.GroupBox_ModbusAscii.Controls.Add(Me.Label_LRC_ok)
        Me.GroupBox_ModbusAscii.Controls.Add(Me.Label_num0)
        Me.GroupBox_ModbusAscii.Controls.Add(Me.TextBox_send_ModbusAscii)
        Me.GroupBox_ModbusAscii.Controls.Add(Me.Btn_SendModbusAscii)
        Me.GroupBox_ModbusAscii.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox_ModbusAscii.Location = New System.Drawing.Point(5, 187)
        Me.GroupBox_ModbusAscii.Name = "GroupBox_ModbusAscii"
        Me.GroupBox_ModbusAscii.Size = New System.Drawing.Size(512, 75)
        Me.GroupBox_ModbusAscii.TabIndex = 58
        Me.GroupBox_ModbusAscii.TabStop = False
        Me.GroupBox_ModbusAscii.Text = "Modbus Ascii"
        '
        'CheckBox_continue_SendAscii
        '
        Me.CheckBox_continue_SendAscii.AutoSize = True
        Me.CheckBox_continue_SendAscii.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox_continue_SendAscii.Location = New System.Drawing.Point(406, 21)
        Me.CheckBox_continue_SendAscii.Name = "CheckBox_continue_SendAscii"
        Me.CheckBox_continue_SendAscii.Size = New System.Drawing.Size(92, 20)
        Me.CheckBox_continue_SendAscii.TabIndex = 66
        Me.CheckBox_continue_SendAscii.Text = "Continuous"
        Me.CheckBox_continue_SendAscii.UseVisualStyleBackColor = False
        '
        'Button_LRC_cal
        '
        Me.Button_LRC_cal.AutoSize = True
        Me.Button_LRC_cal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_LRC_cal.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_LRC_cal.Location = New System.Drawing.Point(307, 16)
        Me.Button_LRC_cal.Name = "Button_LRC_cal"
        Me.Button_LRC_cal.Size = New System.Drawing.Size(43, 28)
        Me.Button_LRC_cal.TabIndex = 62
        Me.Button_LRC_cal.Text = "LRC"
        Me.Button_LRC_cal.UseVisualStyleBackColor = False
        '
        'Label_num3_show_LRC
        '
        Me.Label_num3_show_LRC.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label_num3_show_LRC.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_num3_show_LRC.Location = New System.Drawing.Point(228, 16)
        Me.Label_num3_show_LRC.Name = "Label_num3_show_LRC"
        Me.Label_num3_show_LRC.Size = New System.Drawing.Size(33, 25)
        Me.Label_num3_show_LRC.TabIndex = 65
        Me.Label_num3_show_LRC.Text = "        "
        '
        'Label_num2
        '
        Me.Label_num2.BackColor = System.Drawing.Color.Silver
        Me.Label_num2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_num2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label_num2.Location = New System.Drawing.Point(270, 44)
        Me.Label_num2.Name = "Label_num2"
        Me.Label_num2.Size = New System.Drawing.Size(33, 23)
        Me.Label_num2.TabIndex = 64
        Me.Label_num2.Text = "        "
        Me.Label_num2.Visible = False
        '
        'Label_num1
        '
        Me.Label_num1.BackColor = System.Drawing.Color.Silver
        Me.Label_num1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_num1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label_num1.Location = New System.Drawing.Point(227, 44)
        Me.Label_num1.Name = "Label_num1"
        Me.Label_num1.Size = New System.Drawing.Size(34, 24)
        Me.Label_num1.TabIndex = 63
        Me.Label_num1.Text = "        "
        Me.Label_num1.Visible = False
        '
        'Label_LRC_ok
        '
        Me.Label_LRC_ok.BackColor = System.Drawing.Color.Silver
        Me.Label_LRC_ok.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LRC_ok.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label_LRC_ok.Location = New System.Drawing.Point(11, 42)
        Me.Label_LRC_ok.Name = "Label_LRC_ok"
        Me.Label_LRC_ok.Size = New System.Drawing.Size(211, 25)
        Me.Label_LRC_ok.TabIndex = 62
        Me.Label_LRC_ok.Text = "        "
        Me.Label_LRC_ok.Visible = False
        '
        'Label_num0
        '
        Me.Label_num0.BackColor = System.Drawing.Color.Silver
        Me.Label_num0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_num0.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label_num0.Location = New System.Drawing.Point(269, 17)
        Me.Label_num0.Name = "Label_num0"
        Me.Label_num0.Size = New System.Drawing.Size(35, 25)
        Me.Label_num0.TabIndex = 61
        Me.Label_num0.Text = "        "
        Me.Label_num0.Visible = False
        '
        'TextBox_send_ModbusAscii
        '
        Me.TextBox_send_ModbusAscii.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_send_ModbusAscii.Location = New System.Drawing.Point(12, 17)
        Me.TextBox_send_ModbusAscii.Name = "TextBox_send_ModbusAscii"
        Me.TextBox_send_ModbusAscii.Size = New System.Drawing.Size(211, 22)
        Me.TextBox_send_ModbusAscii.TabIndex = 51
        Me.TextBox_send_ModbusAscii.Text = ":010300010001"
        '
        'Btn_SendModbusAscii
        '
        Me.Btn_SendModbusAscii.AutoSize = True
        Me.Btn_SendModbusAscii.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_SendModbusAscii.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_SendModbusAscii.Location = New System.Drawing.Point(353, 17)
        Me.Btn_SendModbusAscii.Name = "Btn_SendModbusAscii"
        Me.Btn_SendModbusAscii.Size = New System.Drawing.Size(48, 26)
        Me.Btn_SendModbusAscii.TabIndex = 53
        Me.Btn_SendModbusAscii.Text = "Send"
        Me.Btn_SendModbusAscii.UseVisualStyleBackColor = False
        '
        'TextBox40
        '
        Me.TextBox40.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox40.Location = New System.Drawing.Point(532, 315)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(118, 22)
        Me.TextBox40.TabIndex = 68
        Me.TextBox40.Text = "ALL"
        Me.TextBox40.Visible = False
        '
        'Txt_PcHaveComPort
        '
        Me.Txt_PcHaveComPort.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_PcHaveComPort.Location = New System.Drawing.Point(527, 75)
        Me.Txt_PcHaveComPort.Multiline = True
        Me.Txt_PcHaveComPort.Name = "Txt_PcHaveComPort"
        Me.Txt_PcHaveComPort.ReadOnly = True
        Me.Txt_PcHaveComPort.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Txt_PcHaveComPort.Size = New System.Drawing.Size(140, 167)
        Me.Txt_PcHaveComPort.TabIndex = 69
        '
        'ComboBox_kind
        '
        Me.ComboBox_kind.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_kind.FormattingEnabled = True
        Me.ComboBox_kind.Location = New System.Drawing.Point(532, 270)
        Me.ComboBox_kind.Name = "ComboBox_kind"
        Me.ComboBox_kind.Size = New System.Drawing.Size(93, 24)
        Me.ComboBox_kind.TabIndex = 41
        Me.ComboBox_kind.Visible = False
        '
        'TextBox39
        '
        Me.TextBox39.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox39.Location = New System.Drawing.Point(532, 295)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(118, 22)
        Me.TextBox39.TabIndex = 67
        Me.TextBox39.Text = "ALL"
        Me.TextBox39.Visible = False
        '
        'Button_ReFreshComPort
        '
        Me.Button_ReFreshComPort.AutoSize = True
        Me.Button_ReFreshComPort.BackColor = System.Drawing.SystemColors.Control
        Me.Button_ReFreshComPort.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_ReFreshComPort.Location = New System.Drawing.Point(527, 46)
        Me.Button_ReFreshComPort.Name = "Button_ReFreshComPort"
        Me.Button_ReFreshComPort.Size = New System.Drawing.Size(140, 26)
        Me.Button_ReFreshComPort.TabIndex = 28
        Me.Button_ReFreshComPort.Text = "Refresh Com Port"
        Me.Button_ReFreshComPort.UseVisualStyleBackColor = False
        '
        'TextBox_Option
        '
        Me.TextBox_Option.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Option.Location = New System.Drawing.Point(532, 248)
        Me.TextBox_Option.Name = "TextBox_Option"
        Me.TextBox_Option.Size = New System.Drawing.Size(94, 22)
        Me.TextBox_Option.TabIndex = 66
        Me.TextBox_Option.Text = "ALL"
        Me.TextBox_Option.Visible = False
        '
        'GroupBox_Binary_9_pin
        '
        Me.GroupBox_Binary_9_pin.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox_Binary_9_pin.Controls.Add(Me.Label3)
        Me.GroupBox_Binary_9_pin.Controls.Add(Me.Picture_OFF)
        Me.GroupBox_Binary_9_pin.Controls.Add(Me.Label29)
        Me.GroupBox_Binary_9_pin.Controls.Add(Me.Picture_ON)
        Me.GroupBox_Binary_9_pin.Controls.Add(Me.Button_DTR)
        Me.GroupBox_Binary_9_pin.Controls.Add(Me.PictureBox3)
        Me.GroupBox_Binary_9_pin.Controls.Add(Me.Button_RTS)
        Me.GroupBox_Binary_9_pin.Controls.Add(Me.PictureBox4)
        Me.GroupBox_Binary_9_pin.Controls.Add(Me.Label30)
        Me.GroupBox_Binary_9_pin.Controls.Add(Me.PictureBox5)
        Me.GroupBox_Binary_9_pin.Controls.Add(Me.Picture_DTR)
        Me.GroupBox_Binary_9_pin.Controls.Add(Me.PictureBox7)
        Me.GroupBox_Binary_9_pin.Controls.Add(Me.Picture_RTS)
        Me.GroupBox_Binary_9_pin.Controls.Add(Me.Picture_RI)
        Me.GroupBox_Binary_9_pin.Controls.Add(Me.Picture_CD)
        Me.GroupBox_Binary_9_pin.Controls.Add(Me.Label31)
        Me.GroupBox_Binary_9_pin.Controls.Add(Me.Picture_CTS)
        Me.GroupBox_Binary_9_pin.Controls.Add(Me.Label32)
        Me.GroupBox_Binary_9_pin.Controls.Add(Me.Picture_DSR)
        Me.GroupBox_Binary_9_pin.Controls.Add(Me.Label33)
        Me.GroupBox_Binary_9_pin.Controls.Add(Me.Label34)
        Me.GroupBox_Binary_9_pin.Controls.Add(Me.Label35)
        Me.GroupBox_Binary_9_pin.Controls.Add(Me.Label36)
        Me.GroupBox_Binary_9_pin.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox_Binary_9_pin.Location = New System.Drawing.Point(527, 348)
        Me.GroupBox_Binary_9_pin.Name = "GroupBox_Binary_9_pin"
        Me.GroupBox_Binary_9_pin.Size = New System.Drawing.Size(205, 216)
        Me.GroupBox_Binary_9_pin.TabIndex = 56
        Me.GroupBox_Binary_9_pin.TabStop = False
        Me.GroupBox_Binary_9_pin.Text = "9 Pin Signal Detection"
        Me.GroupBox_Binary_9_pin.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label3.Location = New System.Drawing.Point(6, 25)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(33, 26)
        Me.Label3.TabIndex = 35
        Me.Label3.Text = "Pin 1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "DCD" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Picture_OFF
        '
        Me.Picture_OFF.InitialImage = CType(resources.GetObject("Picture_OFF.InitialImage"), System.Drawing.Image)
        Me.Picture_OFF.Location = New System.Drawing.Point(169, 209)
        Me.Picture_OFF.Name = "Picture_OFF"
        Me.Picture_OFF.Size = New System.Drawing.Size(32, 32)
        Me.Picture_OFF.TabIndex = 48
        Me.Picture_OFF.TabStop = False
        Me.Picture_OFF.Visible = False
        '
        'Label29
        '
        Me.Label29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.SystemColors.Control
        Me.Label29.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label29.Location = New System.Drawing.Point(122, 25)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(32, 26)
        Me.Label29.TabIndex = 26
        Me.Label29.Text = "Pin 4" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "DTR"
        '
        'Picture_ON
        '
        Me.Picture_ON.InitialImage = CType(resources.GetObject("Picture_ON.InitialImage"), System.Drawing.Image)
        Me.Picture_ON.Location = New System.Drawing.Point(139, 209)
        Me.Picture_ON.Name = "Picture_ON"
        Me.Picture_ON.Size = New System.Drawing.Size(32, 32)
        Me.Picture_ON.TabIndex = 47
        Me.Picture_ON.TabStop = False
        Me.Picture_ON.Visible = False
        '
        'Button_DTR
        '
        Me.Button_DTR.AutoSize = True
        Me.Button_DTR.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button_DTR.Location = New System.Drawing.Point(118, 86)
        Me.Button_DTR.Name = "Button_DTR"
        Me.Button_DTR.Size = New System.Drawing.Size(41, 32)
        Me.Button_DTR.TabIndex = 27
        Me.Button_DTR.Text = "DTR"
        Me.Button_DTR.UseVisualStyleBackColor = True
        '
        'PictureBox3
        '
        Me.PictureBox3.InitialImage = CType(resources.GetObject("PictureBox3.InitialImage"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(106, 209)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox3.TabIndex = 46
        Me.PictureBox3.TabStop = False
        Me.PictureBox3.Visible = False
        '
        'Button_RTS
        '
        Me.Button_RTS.AutoSize = True
        Me.Button_RTS.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button_RTS.Location = New System.Drawing.Point(57, 179)
        Me.Button_RTS.Name = "Button_RTS"
        Me.Button_RTS.Size = New System.Drawing.Size(39, 25)
        Me.Button_RTS.TabIndex = 28
        Me.Button_RTS.Text = "RTS"
        Me.Button_RTS.UseVisualStyleBackColor = True
        '
        'PictureBox4
        '
        Me.PictureBox4.InitialImage = CType(resources.GetObject("PictureBox4.InitialImage"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(74, 209)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox4.TabIndex = 45
        Me.PictureBox4.TabStop = False
        Me.PictureBox4.Visible = False
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.SystemColors.Control
        Me.Label30.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label30.Location = New System.Drawing.Point(61, 121)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(32, 26)
        Me.Label30.TabIndex = 29
        Me.Label30.Text = "Pin 7" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "RTS"
        '
        'PictureBox5
        '
        Me.PictureBox5.ErrorImage = Nothing
        Me.PictureBox5.InitialImage = Nothing
        Me.PictureBox5.Location = New System.Drawing.Point(42, 209)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox5.TabIndex = 44
        Me.PictureBox5.TabStop = False
        Me.PictureBox5.Visible = False
        '
        'Picture_DTR
        '
        Me.Picture_DTR.Location = New System.Drawing.Point(122, 53)
        Me.Picture_DTR.Name = "Picture_DTR"
        Me.Picture_DTR.Size = New System.Drawing.Size(32, 32)
        Me.Picture_DTR.TabIndex = 30
        Me.Picture_DTR.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.InitialImage = CType(resources.GetObject("PictureBox7.InitialImage"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(10, 209)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox7.TabIndex = 43
        Me.PictureBox7.TabStop = False
        Me.PictureBox7.Visible = False
        '
        'Picture_RTS
        '
        Me.Picture_RTS.Location = New System.Drawing.Point(61, 147)
        Me.Picture_RTS.Name = "Picture_RTS"
        Me.Picture_RTS.Size = New System.Drawing.Size(32, 32)
        Me.Picture_RTS.TabIndex = 31
        Me.Picture_RTS.TabStop = False
        '
        'Picture_RI
        '
        Me.Picture_RI.Location = New System.Drawing.Point(135, 147)
        Me.Picture_RI.Name = "Picture_RI"
        Me.Picture_RI.Size = New System.Drawing.Size(32, 32)
        Me.Picture_RI.TabIndex = 42
        Me.Picture_RI.TabStop = False
        '
        'Picture_CD
        '
        Me.Picture_CD.InitialImage = Global.WindowsApp1.My.Resources.Resources.label_red
        Me.Picture_CD.Location = New System.Drawing.Point(8, 53)
        Me.Picture_CD.Name = "Picture_CD"
        Me.Picture_CD.Size = New System.Drawing.Size(32, 32)
        Me.Picture_CD.TabIndex = 32
        Me.Picture_CD.TabStop = False
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.SystemColors.Control
        Me.Label31.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label31.Location = New System.Drawing.Point(137, 121)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(32, 26)
        Me.Label31.TabIndex = 41
        Me.Label31.Text = "Pin 9" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "RI"
        '
        'Picture_CTS
        '
        Me.Picture_CTS.Location = New System.Drawing.Point(98, 147)
        Me.Picture_CTS.Name = "Picture_CTS"
        Me.Picture_CTS.Size = New System.Drawing.Size(32, 32)
        Me.Picture_CTS.TabIndex = 33
        Me.Picture_CTS.TabStop = False
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.SystemColors.Control
        Me.Label32.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label32.Location = New System.Drawing.Point(99, 121)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(32, 26)
        Me.Label32.TabIndex = 40
        Me.Label32.Text = "Pin 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CTS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Picture_DSR
        '
        Me.Picture_DSR.Location = New System.Drawing.Point(24, 147)
        Me.Picture_DSR.Name = "Picture_DSR"
        Me.Picture_DSR.Size = New System.Drawing.Size(32, 32)
        Me.Picture_DSR.TabIndex = 34
        Me.Picture_DSR.TabStop = False
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.SystemColors.Control
        Me.Label33.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label33.Location = New System.Drawing.Point(23, 121)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(32, 26)
        Me.Label33.TabIndex = 39
        Me.Label33.Text = "Pin 6" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "DSR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.SystemColors.Control
        Me.Label34.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label34.Location = New System.Drawing.Point(45, 25)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(33, 26)
        Me.Label34.TabIndex = 36
        Me.Label34.Text = "Pin 2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "RXD" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.SystemColors.Control
        Me.Label35.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label35.Location = New System.Drawing.Point(160, 25)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(32, 26)
        Me.Label35.TabIndex = 38
        Me.Label35.Text = "Pin 5" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Gnd" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.SystemColors.Control
        Me.Label36.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label36.Location = New System.Drawing.Point(84, 25)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(32, 26)
        Me.Label36.TabIndex = 37
        Me.Label36.Text = "Pin 3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "TXD" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'GroupBox_ComPort_Binary_Setup
        '
        Me.GroupBox_ComPort_Binary_Setup.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox_ComPort_Binary_Setup.Controls.Add(Me.Lbl_Baud)
        Me.GroupBox_ComPort_Binary_Setup.Controls.Add(Me.ComboBox_databit)
        Me.GroupBox_ComPort_Binary_Setup.Controls.Add(Me.ComboBox_StopBit)
        Me.GroupBox_ComPort_Binary_Setup.Controls.Add(Me.Lbl_DataBit)
        Me.GroupBox_ComPort_Binary_Setup.Controls.Add(Me.ComboBox_Baud)
        Me.GroupBox_ComPort_Binary_Setup.Controls.Add(Me.ComboBox_com)
        Me.GroupBox_ComPort_Binary_Setup.Controls.Add(Me.Lbl_StopBit)
        Me.GroupBox_ComPort_Binary_Setup.Controls.Add(Me.ComboBox_Parity)
        Me.GroupBox_ComPort_Binary_Setup.Controls.Add(Me.Lbl_ParityBit)
        Me.GroupBox_ComPort_Binary_Setup.Controls.Add(Me.Lbl_ComSelect)
        Me.GroupBox_ComPort_Binary_Setup.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox_ComPort_Binary_Setup.Location = New System.Drawing.Point(5, 0)
        Me.GroupBox_ComPort_Binary_Setup.Name = "GroupBox_ComPort_Binary_Setup"
        Me.GroupBox_ComPort_Binary_Setup.Size = New System.Drawing.Size(356, 72)
        Me.GroupBox_ComPort_Binary_Setup.TabIndex = 52
        Me.GroupBox_ComPort_Binary_Setup.TabStop = False
        '
        'Lbl_Baud
        '
        Me.Lbl_Baud.AutoSize = True
        Me.Lbl_Baud.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_Baud.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Baud.Location = New System.Drawing.Point(75, 14)
        Me.Lbl_Baud.Name = "Lbl_Baud"
        Me.Lbl_Baud.Size = New System.Drawing.Size(38, 16)
        Me.Lbl_Baud.TabIndex = 34
        Me.Lbl_Baud.Text = "Baud"
        '
        'ComboBox_databit
        '
        Me.ComboBox_databit.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_databit.FormattingEnabled = True
        Me.ComboBox_databit.Location = New System.Drawing.Point(147, 35)
        Me.ComboBox_databit.Name = "ComboBox_databit"
        Me.ComboBox_databit.Size = New System.Drawing.Size(61, 24)
        Me.ComboBox_databit.TabIndex = 35
        '
        'ComboBox_StopBit
        '
        Me.ComboBox_StopBit.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_StopBit.FormattingEnabled = True
        Me.ComboBox_StopBit.Location = New System.Drawing.Point(285, 35)
        Me.ComboBox_StopBit.Name = "ComboBox_StopBit"
        Me.ComboBox_StopBit.Size = New System.Drawing.Size(61, 24)
        Me.ComboBox_StopBit.TabIndex = 36
        '
        'Lbl_DataBit
        '
        Me.Lbl_DataBit.AutoSize = True
        Me.Lbl_DataBit.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_DataBit.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_DataBit.Location = New System.Drawing.Point(144, 14)
        Me.Lbl_DataBit.Name = "Lbl_DataBit"
        Me.Lbl_DataBit.Size = New System.Drawing.Size(55, 16)
        Me.Lbl_DataBit.TabIndex = 37
        Me.Lbl_DataBit.Text = "Data Bit"
        '
        'ComboBox_Baud
        '
        Me.ComboBox_Baud.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_Baud.FormattingEnabled = True
        Me.ComboBox_Baud.Location = New System.Drawing.Point(76, 35)
        Me.ComboBox_Baud.Name = "ComboBox_Baud"
        Me.ComboBox_Baud.Size = New System.Drawing.Size(70, 24)
        Me.ComboBox_Baud.TabIndex = 33
        '
        'ComboBox_com
        '
        Me.ComboBox_com.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_com.FormattingEnabled = True
        Me.ComboBox_com.Location = New System.Drawing.Point(4, 35)
        Me.ComboBox_com.Name = "ComboBox_com"
        Me.ComboBox_com.Size = New System.Drawing.Size(70, 24)
        Me.ComboBox_com.TabIndex = 4
        '
        'Lbl_StopBit
        '
        Me.Lbl_StopBit.AutoSize = True
        Me.Lbl_StopBit.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_StopBit.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_StopBit.Location = New System.Drawing.Point(289, 14)
        Me.Lbl_StopBit.Name = "Lbl_StopBit"
        Me.Lbl_StopBit.Size = New System.Drawing.Size(55, 16)
        Me.Lbl_StopBit.TabIndex = 38
        Me.Lbl_StopBit.Text = "Stop Bit"
        '
        'ComboBox_Parity
        '
        Me.ComboBox_Parity.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_Parity.FormattingEnabled = True
        Me.ComboBox_Parity.Location = New System.Drawing.Point(211, 35)
        Me.ComboBox_Parity.Name = "ComboBox_Parity"
        Me.ComboBox_Parity.Size = New System.Drawing.Size(70, 24)
        Me.ComboBox_Parity.TabIndex = 39
        '
        'Lbl_ParityBit
        '
        Me.Lbl_ParityBit.AutoSize = True
        Me.Lbl_ParityBit.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_ParityBit.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_ParityBit.Location = New System.Drawing.Point(212, 14)
        Me.Lbl_ParityBit.Name = "Lbl_ParityBit"
        Me.Lbl_ParityBit.Size = New System.Drawing.Size(62, 16)
        Me.Lbl_ParityBit.TabIndex = 40
        Me.Lbl_ParityBit.Text = "Parity Bit"
        '
        'Lbl_ComSelect
        '
        Me.Lbl_ComSelect.AutoSize = True
        Me.Lbl_ComSelect.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_ComSelect.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_ComSelect.Location = New System.Drawing.Point(5, 14)
        Me.Lbl_ComSelect.Name = "Lbl_ComSelect"
        Me.Lbl_ComSelect.Size = New System.Drawing.Size(63, 16)
        Me.Lbl_ComSelect.TabIndex = 10
        Me.Lbl_ComSelect.Text = "Com Port"
        '
        'GroupBox_Binary_Receive
        '
        Me.GroupBox_Binary_Receive.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox_Binary_Receive.Controls.Add(Me.NumericUpDown_wordwrap)
        Me.GroupBox_Binary_Receive.Controls.Add(Me.Lbl_wordwrap)
        Me.GroupBox_Binary_Receive.Controls.Add(Me.NumericUpDown_Receive_Length)
        Me.GroupBox_Binary_Receive.Controls.Add(Me.Lbl_CurrentlyReceiving)
        Me.GroupBox_Binary_Receive.Controls.Add(Me.Lbl_ReceiveClear)
        Me.GroupBox_Binary_Receive.Controls.Add(Me.Label58)
        Me.GroupBox_Binary_Receive.Controls.Add(Me.logTextBox_Hex_Horizontal)
        Me.GroupBox_Binary_Receive.Controls.Add(Me.Lbl_AdjustReceive)
        Me.GroupBox_Binary_Receive.Controls.Add(Me.TextBox_ReceiveText)
        Me.GroupBox_Binary_Receive.Controls.Add(Me.Label_Binary_ReceiveByte)
        Me.GroupBox_Binary_Receive.Controls.Add(Me.logTextBox_Hex)
        Me.GroupBox_Binary_Receive.Controls.Add(Me.Btn_ClearReceive)
        Me.GroupBox_Binary_Receive.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox_Binary_Receive.Location = New System.Drawing.Point(5, 348)
        Me.GroupBox_Binary_Receive.Name = "GroupBox_Binary_Receive"
        Me.GroupBox_Binary_Receive.Size = New System.Drawing.Size(518, 230)
        Me.GroupBox_Binary_Receive.TabIndex = 50
        Me.GroupBox_Binary_Receive.TabStop = False
        Me.GroupBox_Binary_Receive.Text = "Receiving area"
        '
        'NumericUpDown_wordwrap
        '
        Me.NumericUpDown_wordwrap.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
