Partial Class Form_01_ComPortAllmode01
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_01_ComPortAllmode01))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.BkWorker = New System.ComponentModel.BackgroundWorker()
        Me.Timer_continue_send_allmode = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_PinDetectComportAllmode = New System.Windows.Forms.Timer(Me.components)
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage_ComportAllMode = New System.Windows.Forms.TabPage()
        Me.GroupBox_All_mode = New System.Windows.Forms.GroupBox()
        Me.GroupBox_RS232_Pin_Detect = New System.Windows.Forms.GroupBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.PicOFFF = New System.Windows.Forms.PictureBox()
        Me.Label_DTR = New System.Windows.Forms.Label()
        Me.PicONN = New System.Windows.Forms.PictureBox()
        Me.BtnDTR = New System.Windows.Forms.Button()
        Me.PicOFF = New System.Windows.Forms.PictureBox()
        Me.BtnRTS = New System.Windows.Forms.Button()
        Me.PicON = New System.Windows.Forms.PictureBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PicRed = New System.Windows.Forms.PictureBox()
        Me.PicDTR = New System.Windows.Forms.PictureBox()
        Me.PicGreen = New System.Windows.Forms.PictureBox()
        Me.PicRTS = New System.Windows.Forms.PictureBox()
        Me.PicRI = New System.Windows.Forms.PictureBox()
        Me.PicDCD = New System.Windows.Forms.PictureBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.PicCTS = New System.Windows.Forms.PictureBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.PicDSR = New System.Windows.Forms.PictureBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Btn_Chinese = New System.Windows.Forms.Button()
        Me.Btn_English = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox_send_hex_word_hex = New System.Windows.Forms.GroupBox()
        Me.CheckBox_continue_SendText_allmode = New System.Windows.Forms.CheckBox()
        Me.TxtSend_Text_head = New System.Windows.Forms.TextBox()
        Me.TxtSend_Text_tail = New System.Windows.Forms.TextBox()
        Me.TxtSend_Text = New System.Windows.Forms.TextBox()
        Me.Btn_Send_Text = New System.Windows.Forms.Button()
        Me.GroupBox_send_ModbusAsscii = New System.Windows.Forms.GroupBox()
        Me.Button_LRC_cal_allmode = New System.Windows.Forms.Button()
        Me.Label_num3_allmode = New System.Windows.Forms.Label()
        Me.Label_num2_allmode = New System.Windows.Forms.Label()
        Me.Label_num1_allmode = New System.Windows.Forms.Label()
        Me.Label_LRC_ok_allmode = New System.Windows.Forms.Label()
        Me.Label_num0_allmode = New System.Windows.Forms.Label()
        Me.TextBox_send_ModbusAscii_allmode = New System.Windows.Forms.TextBox()
        Me.Btn_SendModbusAscii_allmode = New System.Windows.Forms.Button()
        Me.CheckBox_continue_SendAscii_allmode = New System.Windows.Forms.CheckBox()
        Me.GroupBox_2_sendHEX = New System.Windows.Forms.GroupBox()
        Me.TxtSend_HEX = New System.Windows.Forms.TextBox()
        Me.Btn_Send_Hex = New System.Windows.Forms.Button()
        Me.CheckBox_continue_SendHEX_allmode = New System.Windows.Forms.CheckBox()
        Me.Txt_PcHaveComPort = New System.Windows.Forms.TextBox()
        Me.Btn_Refresh_Comport = New System.Windows.Forms.Button()
        Me.GroupBox_allmode_Receive = New System.Windows.Forms.GroupBox()
        Me.Lbl_wordwrap = New System.Windows.Forms.Label()
        Me.NumericUpDown_wordwrap = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_allmode_ClearReceive_Length = New System.Windows.Forms.NumericUpDown()
        Me.Lbl_ReceiveClear = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Lbl_CurrentlyReceiving = New System.Windows.Forms.Label()
        Me.Lbl_AdjustReceive = New System.Windows.Forms.Label()
        Me.TxtReceiveHex = New System.Windows.Forms.TextBox()
        Me.TxtReceive = New System.Windows.Forms.TextBox()
        Me.Lbl_ReceiveByte = New System.Windows.Forms.Label()
        Me.Btn_ClearReceive = New System.Windows.Forms.Button()
        Me.GroupBox_Encoding = New System.Windows.Forms.GroupBox()
        Me.rbn_Default = New System.Windows.Forms.RadioButton()
        Me.rbn_BigEndianUnicode = New System.Windows.Forms.RadioButton()
        Me.rbn_UTF7 = New System.Windows.Forms.RadioButton()
        Me.rbn_Unicode = New System.Windows.Forms.RadioButton()
        Me.rbn_ASCII = New System.Windows.Forms.RadioButton()
        Me.rbn_UTF32 = New System.Windows.Forms.RadioButton()
        Me.rbn_UTF8 = New System.Windows.Forms.RadioButton()
        Me.BtnOpenComport = New System.Windows.Forms.Button()
        Me.BtnCloseComport = New System.Windows.Forms.Button()
        Me.GroupBox_SendTime = New System.Windows.Forms.GroupBox()
        Me.NumericUpDown_continue_time_allmode = New System.Windows.Forms.NumericUpDown()
        Me.Label_continus_send_allmode = New System.Windows.Forms.Label()
        Me.Lbl_ContinuosInterval = New System.Windows.Forms.Label()
        Me.GroupBox_Setup = New System.Windows.Forms.GroupBox()
        Me.Lbl_Baud = New System.Windows.Forms.Label()
        Me.CmbDataBit = New System.Windows.Forms.ComboBox()
        Me.CmbStopBit = New System.Windows.Forms.ComboBox()
        Me.Lbl_DataBit = New System.Windows.Forms.Label()
        Me.CmbBaud = New System.Windows.Forms.ComboBox()
        Me.CmbCOM = New System.Windows.Forms.ComboBox()
        Me.Lbl_StopBit = New System.Windows.Forms.Label()
        Me.CmbParity = New System.Windows.Forms.ComboBox()
        Me.Lbl_ParityBit = New System.Windows.Forms.Label()
        Me.Lbl_ComSelect = New System.Windows.Forms.Label()
        Me.RTU_Monitor = New System.Windows.Forms.TabPage()
        Me.Lbl_RTU_rows = New System.Windows.Forms.Label()
        Me.Btn_Clear_Monitor = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.NumericUpDown_clear_monitor = New System.Windows.Forms.NumericUpDown()
        Me.Txt_ReceiveLog = New System.Windows.Forms.TextBox()
        Me.GroupBox_3_ModbusRTU = New System.Windows.Forms.GroupBox()
        Me.Button_CRC_cal_allmode = New System.Windows.Forms.Button()
        Me.Text_send_modbusRTU_allmode = New System.Windows.Forms.TextBox()
        Me.CheckBox_continue_SendRTU_allmode = New System.Windows.Forms.CheckBox()
        Me.Btn_SendModbusRTU_allmode = New System.Windows.Forms.Button()
        Me.label_crc_16_byte_allmode = New System.Windows.Forms.Label()
        Me.Label_CRC_16_L_allmode = New System.Windows.Forms.Label()
        Me.Label_CRC_16_H_contrary_allmode = New System.Windows.Forms.Label()
        Me.Label_CRC_16_H_allmode = New System.Windows.Forms.Label()
        Me.Label_crc_ok_allmode = New System.Windows.Forms.Label()
        Me.Label_CRC_16_L_contrary_allmode = New System.Windows.Forms.Label()
        Me.Txt_sendlog = New System.Windows.Forms.TextBox()
        Me.TabPage_Ascii_Table = New System.Windows.Forms.TabPage()
        Me.Dgv_Ascii_Table = New System.Windows.Forms.DataGridView()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TabControl1.SuspendLayout()
        Me.TabPage_ComportAllMode.SuspendLayout()
        Me.GroupBox_All_mode.SuspendLayout()
        Me.GroupBox_RS232_Pin_Detect.SuspendLayout()
        CType(Me.PicOFFF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicONN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicOFF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicON, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicRed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicDTR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicGreen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicRTS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicRI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicDCD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicCTS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicDSR, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.GroupBox_send_hex_word_hex.SuspendLayout()
        Me.GroupBox_send_ModbusAsscii.SuspendLayout()
        Me.GroupBox_2_sendHEX.SuspendLayout()
        Me.GroupBox_allmode_Receive.SuspendLayout()
        CType(Me.NumericUpDown_wordwrap, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_allmode_ClearReceive_Length, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_Encoding.SuspendLayout()
        Me.GroupBox_SendTime.SuspendLayout()
        CType(Me.NumericUpDown_continue_time_allmode, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_Setup.SuspendLayout()
        Me.RTU_Monitor.SuspendLayout()
        CType(Me.NumericUpDown_clear_monitor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_3_ModbusRTU.SuspendLayout()
        Me.TabPage_Ascii_Table.SuspendLayout()
        CType(Me.Dgv_Ascii_Table, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1.SuspendLayout()
        Me.SuspendLayout()
        'Timer_continue_send_allmode
        Me.Timer_continue_send_allmode.Interval = 1000
        'Timer_PinDetectComportAllmode
        Me.Timer_PinDetectComportAllmode.Interval = 1000
        'TabControl1
        Me.TabControl1.Controls.Add(Me.TabPage_ComportAllMode)
        Me.TabControl1.Controls.Add(Me.RTU_Monitor)
        Me.TabControl1.Controls.Add(Me.TabPage_Ascii_Table)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.DrawMode = System.Windows.Forms.TabDrawMode.OwnerDrawFixed
        Me.TabControl1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(745, 635)
        Me.TabControl1.TabIndex = 0
        'TabPage_ComportAllMode
        Me.TabPage_ComportAllMode.AutoScroll = True
        Me.TabPage_ComportAllMode.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_ComportAllMode.Controls.Add(Me.GroupBox_All_mode)
        Me.TabPage_ComportAllMode.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_ComportAllMode.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPage_ComportAllMode.Name = "TabPage_ComportAllMode"
        Me.TabPage_ComportAllMode.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPage_ComportAllMode.Size = New System.Drawing.Size(737, 606)
        Me.TabPage_ComportAllMode.TabIndex = 0
        Me.TabPage_ComportAllMode.Text = "ComPort   All mode"
        'GroupBox_All_mode
        Me.GroupBox_All_mode.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GroupBox_All_mode.BackColor = System.Drawing.Color.Silver
        Me.GroupBox_All_mode.Controls.Add(Me.GroupBox_RS232_Pin_Detect)
        Me.GroupBox_All_mode.Controls.Add(Me.Btn_Chinese)
        Me.GroupBox_All_mode.Controls.Add(Me.Btn_English)
        Me.GroupBox_All_mode.Controls.Add(Me.Panel1)
        Me.GroupBox_All_mode.Controls.Add(Me.Txt_PcHaveComPort)
        Me.GroupBox_All_mode.Controls.Add(Me.Btn_Refresh_Comport)
        Me.GroupBox_All_mode.Controls.Add(Me.GroupBox_allmode_Receive)
        Me.GroupBox_All_mode.Controls.Add(Me.GroupBox_Encoding)
        Me.GroupBox_All_mode.Controls.Add(Me.BtnOpenComport)
        Me.GroupBox_All_mode.Controls.Add(Me.BtnCloseComport)
        Me.GroupBox_All_mode.Controls.Add(Me.GroupBox_SendTime)
        Me.GroupBox_All_mode.Controls.Add(Me.GroupBox_Setup)
        Me.GroupBox_All_mode.Location = New System.Drawing.Point(4, 5)
        Me.GroupBox_All_mode.Margin = New System.Windows.Forms.Padding(0)
        Me.GroupBox_All_mode.Name = "GroupBox_All_mode"
        Me.GroupBox_All_mode.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox_All_mode.Size = New System.Drawing.Size(729, 595)
        Me.GroupBox_All_mode.TabIndex = 49
        Me.GroupBox_All_mode.TabStop = False
        'GroupBox_RS232_Pin_Detect
        Me.GroupBox_RS232_Pin_Detect.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox_RS232_Pin_Detect.Controls.Add(Me.Label17)
        Me.GroupBox_RS232_Pin_Detect.Controls.Add(Me.PicOFFF)
        Me.GroupBox_RS232_Pin_Detect.Controls.Add(Me.Label_DTR)
        Me.GroupBox_RS232_Pin_Detect.Controls.Add(Me.PicONN)
        Me.GroupBox_RS232_Pin_Detect.Controls.Add(Me.BtnDTR)
        Me.GroupBox_RS232_Pin_Detect.Controls.Add(Me.PicOFF)
        Me.GroupBox_RS232_Pin_Detect.Controls.Add(Me.BtnRTS)
        Me.GroupBox_RS232_Pin_Detect.Controls.Add(Me.PicON)
        Me.GroupBox_RS232_Pin_Detect.Controls.Add(Me.Label4)
        Me.GroupBox_RS232_Pin_Detect.Controls.Add(Me.PicRed)
        Me.GroupBox_RS232_Pin_Detect.Controls.Add(Me.PicDTR)
        Me.GroupBox_RS232_Pin_Detect.Controls.Add(Me.PicGreen)
        Me.GroupBox_RS232_Pin_Detect.Controls.Add(Me.PicRTS)
        Me.GroupBox_RS232_Pin_Detect.Controls.Add(Me.PicRI)
        Me.GroupBox_RS232_Pin_Detect.Controls.Add(Me.PicDCD)
        Me.GroupBox_RS232_Pin_Detect.Controls.Add(Me.Label23)
        Me.GroupBox_RS232_Pin_Detect.Controls.Add(Me.PicCTS)
        Me.GroupBox_RS232_Pin_Detect.Controls.Add(Me.Label22)
        Me.GroupBox_RS232_Pin_Detect.Controls.Add(Me.PicDSR)
        Me.GroupBox_RS232_Pin_Detect.Controls.Add(Me.Label21)
        Me.GroupBox_RS232_Pin_Detect.Controls.Add(Me.Label18)
        Me.GroupBox_RS232_Pin_Detect.Controls.Add(Me.Label20)
        Me.GroupBox_RS232_Pin_Detect.Controls.Add(Me.Label19)
        Me.GroupBox_RS232_Pin_Detect.Location = New System.Drawing.Point(530, 364)
        Me.GroupBox_RS232_Pin_Detect.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox_RS232_Pin_Detect.Name = "GroupBox_RS232_Pin_Detect"
        Me.GroupBox_RS232_Pin_Detect.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox_RS232_Pin_Detect.Size = New System.Drawing.Size(194, 222)
        Me.GroupBox_RS232_Pin_Detect.TabIndex = 53
        Me.GroupBox_RS232_Pin_Detect.TabStop = False
        Me.GroupBox_RS232_Pin_Detect.Text = "RS232   9 Pin Signal"
        'Label17
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.SystemColors.Control
        Me.Label17.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label17.Location = New System.Drawing.Point(12, 23)
        Me.Label17.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(33, 26)
        Me.Label17.TabIndex = 35
        Me.Label17.Text = "Pin 1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "DCD"
        'PicOFFF
        Me.PicOFFF.Image = My.Resources.Resources.label_green
        Me.PicOFFF.InitialImage = CType(resources.GetObject("PicOFFF.InitialImage"), System.Drawing.Image)
        Me.PicOFFF.Location = New System.Drawing.Point(156, 209)
        Me.PicOFFF.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PicOFFF.Name = "PicOFFF"
        Me.PicOFFF.Size = New System.Drawing.Size(32, 32)
        Me.PicOFFF.TabIndex = 48
        Me.PicOFFF.TabStop = False
        Me.PicOFFF.Visible = False
        'Label_DTR
        Me.Label_DTR.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_DTR.AutoSize = True
        Me.Label_DTR.BackColor = System.Drawing.SystemColors.Control
        Me.Label_DTR.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_DTR.Location = New System.Drawing.Point(121, 23)
        Me.Label_DTR.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_DTR.Name = "Label_DTR"
        Me.Label_DTR.Size = New System.Drawing.Size(32, 26)
        Me.Label_DTR.TabIndex = 26
        Me.Label_DTR.Text = "Pin 4" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "DTR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        'PicONN
        Me.PicONN.Image = My.Resources.Resources.label_red
        Me.PicONN.InitialImage = CType(resources.GetObject("PicONN.InitialImage"), System.Drawing.Image)
        Me.PicONN.Location = New System.Drawing.Point(127, 209)
        Me.PicONN.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PicONN.Name = "PicONN"
        Me.PicONN.Size = New System.Drawing.Size(32, 32)
        Me.PicONN.TabIndex = 47
        Me.PicONN.TabStop = False
        Me.PicONN.Visible = False
        'BtnDTR
        Me.BtnDTR.AutoSize = True
        Me.BtnDTR.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.BtnDTR.Location = New System.Drawing.Point(120, 83)
        Me.BtnDTR.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BtnDTR.Name = "BtnDTR"
        Me.BtnDTR.Size = New System.Drawing.Size(41, 28)
        Me.BtnDTR.TabIndex = 27
        Me.BtnDTR.Text = "DTR"
        Me.BtnDTR.UseVisualStyleBackColor = True
        'PicOFF
        Me.PicOFF.InitialImage = CType(resources.GetObject("PicOFF.InitialImage"), System.Drawing.Image)
        Me.PicOFF.Location = New System.Drawing.Point(99, 209)
        Me.PicOFF.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PicOFF.Name = "PicOFF"
        Me.PicOFF.Size = New System.Drawing.Size(32, 32)
        Me.PicOFF.TabIndex = 46
        Me.PicOFF.TabStop = False
        Me.PicOFF.Visible = False
        'BtnRTS
        Me.BtnRTS.AutoSize = True
        Me.BtnRTS.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.BtnRTS.Location = New System.Drawing.Point(63, 175)
        Me.BtnRTS.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BtnRTS.Name = "BtnRTS"
        Me.BtnRTS.Size = New System.Drawing.Size(39, 26)
        Me.BtnRTS.TabIndex = 28
        Me.BtnRTS.Text = "RTS"
        Me.BtnRTS.UseVisualStyleBackColor = True
        'PicON
        Me.PicON.InitialImage = CType(resources.GetObject("PicON.InitialImage"), System.Drawing.Image)
        Me.PicON.Location = New System.Drawing.Point(67, 207)
        Me.PicON.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PicON.Name = "PicON"
        Me.PicON.Size = New System.Drawing.Size(32, 32)
        Me.PicON.TabIndex = 45
        Me.PicON.TabStop = False
        Me.PicON.Visible = False
        'Label4
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label4.Location = New System.Drawing.Point(64, 115)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(32, 26)
        Me.Label4.TabIndex = 29
        Me.Label4.Text = "Pin 7" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "RTS"
        'PicRed
        Me.PicRed.ErrorImage = Nothing
        Me.PicRed.InitialImage = Nothing
        Me.PicRed.Location = New System.Drawing.Point(37, 207)
        Me.PicRed.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PicRed.Name = "PicRed"
        Me.PicRed.Size = New System.Drawing.Size(32, 32)
        Me.PicRed.TabIndex = 44
        Me.PicRed.TabStop = False
        Me.PicRed.Visible = False
        'PicDTR
        Me.PicDTR.Location = New System.Drawing.Point(123, 51)
        Me.PicDTR.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PicDTR.Name = "PicDTR"
        Me.PicDTR.Size = New System.Drawing.Size(32, 32)
        Me.PicDTR.TabIndex = 30
        Me.PicDTR.TabStop = False
        'PicGreen
        Me.PicGreen.InitialImage = CType(resources.GetObject("PicGreen.InitialImage"), System.Drawing.Image)
        Me.PicGreen.Location = New System.Drawing.Point(2, 207)
        Me.PicGreen.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PicGreen.Name = "PicGreen"
        Me.PicGreen.Size = New System.Drawing.Size(32, 32)
        Me.PicGreen.TabIndex = 43
        Me.PicGreen.TabStop = False
        Me.PicGreen.Visible = False
        'PicRTS
        Me.PicRTS.Location = New System.Drawing.Point(67, 143)
        Me.PicRTS.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PicRTS.Name = "PicRTS"
        Me.PicRTS.Size = New System.Drawing.Size(32, 32)
        Me.PicRTS.TabIndex = 31
        Me.PicRTS.TabStop = False
        'PicRI
        Me.PicRI.Location = New System.Drawing.Point(139, 144)
        Me.PicRI.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PicRI.Name = "PicRI"
        Me.PicRI.Size = New System.Drawing.Size(32, 32)
        Me.PicRI.TabIndex = 42
        Me.PicRI.TabStop = False
        'PicDCD
        Me.PicDCD.Location = New System.Drawing.Point(12, 51)
        Me.PicDCD.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PicDCD.Name = "PicDCD"
        Me.PicDCD.Size = New System.Drawing.Size(32, 32)
        Me.PicDCD.TabIndex = 32
        Me.PicDCD.TabStop = False
        'Label23
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.SystemColors.Control
        Me.Label23.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label23.Location = New System.Drawing.Point(138, 115)
        Me.Label23.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(32, 26)
        Me.Label23.TabIndex = 41
        Me.Label23.Text = "Pin 9" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "RI"
        'PicCTS
        Me.PicCTS.Location = New System.Drawing.Point(103, 143)
        Me.PicCTS.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PicCTS.Name = "PicCTS"
        Me.PicCTS.Size = New System.Drawing.Size(32, 32)
        Me.PicCTS.TabIndex = 33
        Me.PicCTS.TabStop = False
        'Label22
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.SystemColors.Control
        Me.Label22.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label22.Location = New System.Drawing.Point(101, 114)
        Me.Label22.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(32, 26)
        Me.Label22.TabIndex = 40
        Me.Label22.Text = "Pin 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CTS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        'PicDSR
        Me.PicDSR.Location = New System.Drawing.Point(31, 142)
        Me.PicDSR.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PicDSR.Name = "PicDSR"
        Me.PicDSR.Size = New System.Drawing.Size(32, 32)
        Me.PicDSR.TabIndex = 34
        Me.PicDSR.TabStop = False
        'Label21
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.SystemColors.Control
        Me.Label21.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label21.Location = New System.Drawing.Point(27, 116)
        Me.Label21.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(32, 26)
        Me.Label21.TabIndex = 39
        Me.Label21.Text = "Pin 6" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "DSR"
        'Label18
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.SystemColors.Control
        Me.Label18.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label18.Location = New System.Drawing.Point(48, 23)
        Me.Label18.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(35, 26)
        Me.Label18.TabIndex = 36
        Me.Label18.Text = "Pin 2 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "RXD"
        'Label20
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.SystemColors.Control
        Me.Label20.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label20.Location = New System.Drawing.Point(156, 23)
        Me.Label20.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(34, 26)
        Me.Label20.TabIndex = 38
        Me.Label20.Text = "Pin 5" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "GND"
        'Label19
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.SystemColors.Control
        Me.Label19.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label19.Location = New System.Drawing.Point(86, 23)
        Me.Label19.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(32, 26)
        Me.Label19.TabIndex = 37
        Me.Label19.Text = "Pin 3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "TXD"
        'Btn_Chinese
        Me.Btn_Chinese.AutoSize = True
        Me.Btn_Chinese.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_Chinese.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Chinese.Location = New System.Drawing.Point(650, 12)
        Me.Btn_Chinese.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_Chinese.Name = "Btn_Chinese"
        Me.Btn_Chinese.Size = New System.Drawing.Size(75, 26)
        Me.Btn_Chinese.TabIndex = 87
        Me.Btn_Chinese.Text = "中文"
        Me.Btn_Chinese.UseVisualStyleBackColor = False
        'Btn_English
        Me.Btn_English.AutoSize = True
        Me.Btn_English.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_English.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_English.Location = New System.Drawing.Point(530, 11)
        Me.Btn_English.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_English.Name = "Btn_English"
        Me.Btn_English.Size = New System.Drawing.Size(83, 26)
        Me.Btn_English.TabIndex = 86
        Me.Btn_English.Text = "English"
        Me.Btn_English.UseVisualStyleBackColor = False
        'Panel1
        Me.Panel1.AutoSize = True
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.GroupBox_send_hex_word_hex)
        Me.Panel1.Controls.Add(Me.GroupBox_send_ModbusAsscii)
        Me.Panel1.Controls.Add(Me.GroupBox_2_sendHEX)
        Me.Panel1.Location = New System.Drawing.Point(4, 78)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(523, 285)
        Me.Panel1.TabIndex = 85
        'Label1
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(16, 120)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(164, 16)
        Me.Label1.TabIndex = 85
        Me.Label1.Text = "Modbus RTU      NextPage"
        'GroupBox_send_hex_word_hex
        Me.GroupBox_send_hex_word_hex.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox_send_hex_word_hex.Controls.Add(Me.CheckBox_continue_SendText_allmode)
        Me.GroupBox_send_hex_word_hex.Controls.Add(Me.TxtSend_Text_head)
        Me.GroupBox_send_hex_word_hex.Controls.Add(Me.TxtSend_Text_tail)
        Me.GroupBox_send_hex_word_hex.Controls.Add(Me.TxtSend_Text)
        Me.GroupBox_send_hex_word_hex.Controls.Add(Me.Btn_Send_Text)
        Me.GroupBox_send_hex_word_hex.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox_send_hex_word_hex.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox_send_hex_word_hex.Name = "GroupBox_send_hex_word_hex"
        Me.GroupBox_send_hex_word_hex.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox_send_hex_word_hex.Size = New System.Drawing.Size(513, 46)
        Me.GroupBox_send_hex_word_hex.TabIndex = 51
        Me.GroupBox_send_hex_word_hex.TabStop = False
        Me.GroupBox_send_hex_word_hex.Text = " HEX +          Text +                                         HEX"
        'CheckBox_continue_SendText_allmode
        Me.CheckBox_continue_SendText_allmode.AutoSize = True
        Me.CheckBox_continue_SendText_allmode.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox_continue_SendText_allmode.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_continue_SendText_allmode.Location = New System.Drawing.Point(417, 20)
        Me.CheckBox_continue_SendText_allmode.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CheckBox_continue_SendText_allmode.Name = "CheckBox_continue_SendText_allmode"
        Me.CheckBox_continue_SendText_allmode.Size = New System.Drawing.Size(90, 20)
        Me.CheckBox_continue_SendText_allmode.TabIndex = 80
        Me.CheckBox_continue_SendText_allmode.Text = "continuous"
        Me.CheckBox_continue_SendText_allmode.UseVisualStyleBackColor = False
        'TxtSend_Text_head
        Me.TxtSend_Text_head.Font = New System.Drawing.Font("Consolas", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSend_Text_head.Location = New System.Drawing.Point(9, 17)
        Me.TxtSend_Text_head.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TxtSend_Text_head.Name = "TxtSend_Text_head"
        Me.TxtSend_Text_head.Size = New System.Drawing.Size(71, 23)
        Me.TxtSend_Text_head.TabIndex = 64
        'TxtSend_Text_tail
        Me.TxtSend_Text_tail.Font = New System.Drawing.Font("Consolas", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSend_Text_tail.Location = New System.Drawing.Point(291, 16)
        Me.TxtSend_Text_tail.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TxtSend_Text_tail.Name = "TxtSend_Text_tail"
        Me.TxtSend_Text_tail.Size = New System.Drawing.Size(71, 23)
        Me.TxtSend_Text_tail.TabIndex = 63
        'TxtSend_Text
        Me.TxtSend_Text.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSend_Text.Location = New System.Drawing.Point(87, 17)
        Me.TxtSend_Text.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TxtSend_Text.MaxLength = 2000
        Me.TxtSend_Text.Multiline = True
        Me.TxtSend_Text.Name = "TxtSend_Text"
        Me.TxtSend_Text.Size = New System.Drawing.Size(200, 22)
        Me.TxtSend_Text.TabIndex = 30
        Me.TxtSend_Text.Text = "ABCDEFGHIJK"
        Me.TxtSend_Text.WordWrap = False
        'Btn_Send_Text
        Me.Btn_Send_Text.AutoSize = True
        Me.Btn_Send_Text.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Send_Text.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Btn_Send_Text.Location = New System.Drawing.Point(366, 17)
        Me.Btn_Send_Text.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_Send_Text.Name = "Btn_Send_Text"
        Me.Btn_Send_Text.Size = New System.Drawing.Size(48, 26)
        Me.Btn_Send_Text.TabIndex = 29
        Me.Btn_Send_Text.Text = "Send"
        Me.Btn_Send_Text.UseVisualStyleBackColor = False
        'GroupBox_send_ModbusAsscii
        Me.GroupBox_send_ModbusAsscii.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox_send_ModbusAsscii.Controls.Add(Me.Button_LRC_cal_allmode)
        Me.GroupBox_send_ModbusAsscii.Controls.Add(Me.Label_num3_allmode)
        Me.GroupBox_send_ModbusAsscii.Controls.Add(Me.Label_num2_allmode)
        Me.GroupBox_send_ModbusAsscii.Controls.Add(Me.Label_num1_allmode)
        Me.GroupBox_send_ModbusAsscii.Controls.Add(Me.Label_LRC_ok_allmode)
        Me.GroupBox_send_ModbusAsscii.Controls.Add(Me.Label_num0_allmode)
        Me.GroupBox_send_ModbusAsscii.Controls.Add(Me.TextBox_send_ModbusAscii_allmode)
        Me.GroupBox_send_ModbusAsscii.Controls.Add(Me.Btn_SendModbusAscii_allmode)
        Me.GroupBox_send_ModbusAsscii.Controls.Add(Me.CheckBox_continue_SendAscii_allmode)
        Me.GroupBox_send_ModbusAsscii.Location = New System.Drawing.Point(6, 196)
        Me.GroupBox_send_ModbusAsscii.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox_send_ModbusAsscii.Name = "GroupBox_send_ModbusAsscii"
        Me.GroupBox_send_ModbusAsscii.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox_send_ModbusAsscii.Size = New System.Drawing.Size(513, 84)
        Me.GroupBox_send_ModbusAsscii.TabIndex = 84
        Me.GroupBox_send_ModbusAsscii.TabStop = False
        Me.GroupBox_send_ModbusAsscii.Text = "Modbus Ascii"
        'Button_LRC_cal_allmode
        Me.Button_LRC_cal_allmode.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Button_LRC_cal_allmode.AutoSize = True
        Me.Button_LRC_cal_allmode.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_LRC_cal_allmode.Location = New System.Drawing.Point(319, 14)
        Me.Button_LRC_cal_allmode.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button_LRC_cal_allmode.Name = "Button_LRC_cal_allmode"
        Me.Button_LRC_cal_allmode.Size = New System.Drawing.Size(43, 26)
        Me.Button_LRC_cal_allmode.TabIndex = 87
        Me.Button_LRC_cal_allmode.Text = "LRC"
        Me.Button_LRC_cal_allmode.UseVisualStyleBackColor = False
        'Label_num3_allmode
        Me.Label_num3_allmode.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label_num3_allmode.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_num3_allmode.Location = New System.Drawing.Point(249, 17)
        Me.Label_num3_allmode.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_num3_allmode.Name = "Label_num3_allmode"
        Me.Label_num3_allmode.Size = New System.Drawing.Size(31, 22)
        Me.Label_num3_allmode.TabIndex = 91
        Me.Label_num3_allmode.Text = "        "
        'Label_num2_allmode
        Me.Label_num2_allmode.BackColor = System.Drawing.Color.Silver
        Me.Label_num2_allmode.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_num2_allmode.Location = New System.Drawing.Point(284, 47)
        Me.Label_num2_allmode.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_num2_allmode.Name = "Label_num2_allmode"
        Me.Label_num2_allmode.Size = New System.Drawing.Size(31, 30)
        Me.Label_num2_allmode.TabIndex = 90
        Me.Label_num2_allmode.Text = "        "
        Me.Label_num2_allmode.Visible = False
        'Label_num1_allmode
        Me.Label_num1_allmode.BackColor = System.Drawing.Color.Silver
        Me.Label_num1_allmode.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_num1_allmode.Location = New System.Drawing.Point(249, 47)
        Me.Label_num1_allmode.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_num1_allmode.Name = "Label_num1_allmode"
        Me.Label_num1_allmode.Size = New System.Drawing.Size(31, 30)
        Me.Label_num1_allmode.TabIndex = 89
        Me.Label_num1_allmode.Text = "        "
        Me.Label_num1_allmode.Visible = False
        'Label_LRC_ok_allmode
        Me.Label_LRC_ok_allmode.BackColor = System.Drawing.Color.Silver
        Me.Label_LRC_ok_allmode.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LRC_ok_allmode.Location = New System.Drawing.Point(9, 47)
        Me.Label_LRC_ok_allmode.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_LRC_ok_allmode.Name = "Label_LRC_ok_allmode"
        Me.Label_LRC_ok_allmode.Size = New System.Drawing.Size(237, 30)
        Me.Label_LRC_ok_allmode.TabIndex = 88
        Me.Label_LRC_ok_allmode.Text = "        "
        Me.Label_LRC_ok_allmode.Visible = False
        'Label_num0_allmode
        Me.Label_num0_allmode.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label_num0_allmode.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_num0_allmode.Location = New System.Drawing.Point(284, 17)
        Me.Label_num0_allmode.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_num0_allmode.Name = "Label_num0_allmode"
        Me.Label_num0_allmode.Size = New System.Drawing.Size(31, 23)
        Me.Label_num0_allmode.TabIndex = 86
        Me.Label_num0_allmode.Text = "        "
        Me.Label_num0_allmode.Visible = False
        'TextBox_send_ModbusAscii_allmode
        Me.TextBox_send_ModbusAscii_allmode.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_send_ModbusAscii_allmode.Location = New System.Drawing.Point(9, 17)
        Me.TextBox_send_ModbusAscii_allmode.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TextBox_send_ModbusAscii_allmode.Name = "TextBox_send_ModbusAscii_allmode"
        Me.TextBox_send_ModbusAscii_allmode.Size = New System.Drawing.Size(236, 22)
        Me.TextBox_send_ModbusAscii_allmode.TabIndex = 84
        Me.TextBox_send_ModbusAscii_allmode.Text = ":010300010001"
        'Btn_SendModbusAscii_allmode
        Me.Btn_SendModbusAscii_allmode.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Btn_SendModbusAscii_allmode.AutoSize = True
        Me.Btn_SendModbusAscii_allmode.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_SendModbusAscii_allmode.Location = New System.Drawing.Point(367, 14)
        Me.Btn_SendModbusAscii_allmode.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_SendModbusAscii_allmode.Name = "Btn_SendModbusAscii_allmode"
        Me.Btn_SendModbusAscii_allmode.Size = New System.Drawing.Size(48, 26)
        Me.Btn_SendModbusAscii_allmode.TabIndex = 85
        Me.Btn_SendModbusAscii_allmode.Text = "Send"
        Me.Btn_SendModbusAscii_allmode.UseVisualStyleBackColor = False
        'CheckBox_continue_SendAscii_allmode
        Me.CheckBox_continue_SendAscii_allmode.AutoSize = True
        Me.CheckBox_continue_SendAscii_allmode.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox_continue_SendAscii_allmode.Location = New System.Drawing.Point(417, 20)
        Me.CheckBox_continue_SendAscii_allmode.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CheckBox_continue_SendAscii_allmode.Name = "CheckBox_continue_SendAscii_allmode"
        Me.CheckBox_continue_SendAscii_allmode.Size = New System.Drawing.Size(90, 20)
        Me.CheckBox_continue_SendAscii_allmode.TabIndex = 83
        Me.CheckBox_continue_SendAscii_allmode.Text = "continuous"
        Me.CheckBox_continue_SendAscii_allmode.UseVisualStyleBackColor = False
        'GroupBox_2_sendHEX
        Me.GroupBox_2_sendHEX.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox_2_sendHEX.Controls.Add(Me.TxtSend_HEX)
        Me.GroupBox_2_sendHEX.Controls.Add(Me.Btn_Send_Hex)
        Me.GroupBox_2_sendHEX.Controls.Add(Me.CheckBox_continue_SendHEX_allmode)
        Me.GroupBox_2_sendHEX.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox_2_sendHEX.Location = New System.Drawing.Point(6, 59)
        Me.GroupBox_2_sendHEX.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox_2_sendHEX.Name = "GroupBox_2_sendHEX"
        Me.GroupBox_2_sendHEX.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox_2_sendHEX.Size = New System.Drawing.Size(513, 45)
        Me.GroupBox_2_sendHEX.TabIndex = 68
        Me.GroupBox_2_sendHEX.TabStop = False
        Me.GroupBox_2_sendHEX.Text = "HEX"
        'TxtSend_HEX
        Me.TxtSend_HEX.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSend_HEX.Location = New System.Drawing.Point(9, 17)
        Me.TxtSend_HEX.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TxtSend_HEX.Name = "TxtSend_HEX"
        Me.TxtSend_HEX.Size = New System.Drawing.Size(350, 22)
        Me.TxtSend_HEX.TabIndex = 48
        Me.TxtSend_HEX.Text = "414243444546474849"
        'Btn_Send_Hex
        Me.Btn_Send_Hex.AutoSize = True
        Me.Btn_Send_Hex.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_Send_Hex.Location = New System.Drawing.Point(366, 16)
        Me.Btn_Send_Hex.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_Send_Hex.Name = "Btn_Send_Hex"
        Me.Btn_Send_Hex.Size = New System.Drawing.Size(48, 26)
        Me.Btn_Send_Hex.TabIndex = 49
        Me.Btn_Send_Hex.Text = "Send"
        Me.Btn_Send_Hex.UseVisualStyleBackColor = False
        'CheckBox_continue_SendHEX_allmode
        Me.CheckBox_continue_SendHEX_allmode.AutoSize = True
        Me.CheckBox_continue_SendHEX_allmode.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox_continue_SendHEX_allmode.Location = New System.Drawing.Point(417, 20)
        Me.CheckBox_continue_SendHEX_allmode.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CheckBox_continue_SendHEX_allmode.Name = "CheckBox_continue_SendHEX_allmode"
        Me.CheckBox_continue_SendHEX_allmode.Size = New System.Drawing.Size(90, 20)
        Me.CheckBox_continue_SendHEX_allmode.TabIndex = 81
        Me.CheckBox_continue_SendHEX_allmode.Text = "continuous"
        Me.CheckBox_continue_SendHEX_allmode.UseVisualStyleBackColor = False
        'Txt_PcHaveComPort
        Me.Txt_PcHaveComPort.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_PcHaveComPort.Location = New System.Drawing.Point(530, 67)
        Me.Txt_PcHaveComPort.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_PcHaveComPort.Multiline = True
        Me.Txt_PcHaveComPort.Name = "Txt_PcHaveComPort"
        Me.Txt_PcHaveComPort.ReadOnly = True
        Me.Txt_PcHaveComPort.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Txt_PcHaveComPort.Size = New System.Drawing.Size(194, 113)
        Me.Txt_PcHaveComPort.TabIndex = 50
        Me.Txt_PcHaveComPort.WordWrap = False
        'Btn_Refresh_Comport
        Me.Btn_Refresh_Comport.AutoSize = True
        Me.Btn_Refresh_Comport.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_Refresh_Comport.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Refresh_Comport.Location = New System.Drawing.Point(530, 40)
        Me.Btn_Refresh_Comport.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_Refresh_Comport.Name = "Btn_Refresh_Comport"
        Me.Btn_Refresh_Comport.Size = New System.Drawing.Size(195, 26)
        Me.Btn_Refresh_Comport.TabIndex = 28
        Me.Btn_Refresh_Comport.Text = "Refresh Com Port"
        Me.Btn_Refresh_Comport.UseVisualStyleBackColor = False
        'GroupBox_allmode_Receive
        Me.GroupBox_allmode_Receive.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox_allmode_Receive.Controls.Add(Me.Lbl_wordwrap)
        Me.GroupBox_allmode_Receive.Controls.Add(Me.NumericUpDown_wordwrap)
        Me.GroupBox_allmode_Receive.Controls.Add(Me.NumericUpDown_allmode_ClearReceive_Length)
        Me.GroupBox_allmode_Receive.Controls.Add(Me.Lbl_ReceiveClear)
        Me.GroupBox_allmode_Receive.Controls.Add(Me.Label59)
        Me.GroupBox_allmode_Receive.Controls.Add(Me.Lbl_CurrentlyReceiving)
        Me.GroupBox_allmode_Receive.Controls.Add(Me.Lbl_AdjustReceive)
        Me.GroupBox_allmode_Receive.Controls.Add(Me.TxtReceiveHex)
        Me.GroupBox_allmode_Receive.Controls.Add(Me.TxtReceive)
        Me.GroupBox_allmode_Receive.Controls.Add(Me.Lbl_ReceiveByte)
        Me.GroupBox_allmode_Receive.Controls.Add(Me.Btn_ClearReceive)
        Me.GroupBox_allmode_Receive.Location = New System.Drawing.Point(5, 364)
        Me.GroupBox_allmode_Receive.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox_allmode_Receive.Name = "GroupBox_allmode_Receive"
        Me.GroupBox_allmode_Receive.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox_allmode_Receive.Size = New System.Drawing.Size(522, 230)
        Me.GroupBox_allmode_Receive.TabIndex = 50
        Me.GroupBox_allmode_Receive.TabStop = False
        Me.GroupBox_allmode_Receive.Text = "Receiving area"
        'Lbl_wordwrap
        Me.Lbl_wordwrap.AutoSize = True
        Me.Lbl_wordwrap.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_wordwrap.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_wordwrap.Location = New System.Drawing.Point(239, 13)
        Me.Lbl_wordwrap.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_wordwrap.Name = "Lbl_wordwrap"
        Me.Lbl_wordwrap.Size = New System.Drawing.Size(70, 16)
        Me.Lbl_wordwrap.TabIndex = 80
        Me.Lbl_wordwrap.Text = "WordWrap"
        'NumericUpDown_wordwrap
        Me.NumericUpDown_wordwrap.AutoSize = True
        Me.NumericUpDown_wordwrap.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown_wordwrap.Location = New System.Drawing.Point(311, 10)
        Me.NumericUpDown_wordwrap.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NumericUpDown_wordwrap.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_wordwrap.Name = "NumericUpDown_wordwrap"
        Me.NumericUpDown_wordwrap.Size = New System.Drawing.Size(70, 22)
        Me.NumericUpDown_wordwrap.TabIndex = 79
        Me.NumericUpDown_wordwrap.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown_wordwrap.Value = New Decimal(New Integer() {20, 0, 0, 0})
        'NumericUpDown_allmode_ClearReceive_Length
        Me.NumericUpDown_allmode_ClearReceive_Length.AutoSize = True
        Me.NumericUpDown_allmode_ClearReceive_Length.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown_allmode_ClearReceive_Length.Location = New System.Drawing.Point(251, 202)
        Me.NumericUpDown_allmode_ClearReceive_Length.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NumericUpDown_allmode_ClearReceive_Length.Maximum = New Decimal(New Integer() {3000, 0, 0, 0})
        Me.NumericUpDown_allmode_ClearReceive_Length.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_allmode_ClearReceive_Length.Name = "NumericUpDown_allmode_ClearReceive_Length"
        Me.NumericUpDown_allmode_ClearReceive_Length.Size = New System.Drawing.Size(70, 22)
        Me.NumericUpDown_allmode_ClearReceive_Length.TabIndex = 78
        Me.NumericUpDown_allmode_ClearReceive_Length.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown_allmode_ClearReceive_Length.Value = New Decimal(New Integer() {100, 0, 0, 0})
        'Lbl_ReceiveClear
        Me.Lbl_ReceiveClear.AutoSize = True
        Me.Lbl_ReceiveClear.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_ReceiveClear.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_ReceiveClear.Location = New System.Drawing.Point(325, 204)
        Me.Lbl_ReceiveClear.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_ReceiveClear.Name = "Lbl_ReceiveClear"
        Me.Lbl_ReceiveClear.Size = New System.Drawing.Size(158, 16)
        Me.Lbl_ReceiveClear.TabIndex = 77
        Me.Lbl_ReceiveClear.Text = "Receiving area, Auto clear"
        Me.Lbl_ReceiveClear.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label59
        Me.Label59.AutoSize = True
        Me.Label59.BackColor = System.Drawing.SystemColors.Control
        Me.Label59.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(27, 171)
        Me.Label59.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(40, 16)
        Me.Label59.TabIndex = 76
        Me.Label59.Text = "bytes"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Lbl_CurrentlyReceiving
        Me.Lbl_CurrentlyReceiving.AutoSize = True
        Me.Lbl_CurrentlyReceiving.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_CurrentlyReceiving.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_CurrentlyReceiving.Location = New System.Drawing.Point(7, 103)
        Me.Lbl_CurrentlyReceiving.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_CurrentlyReceiving.Name = "Lbl_CurrentlyReceiving"
        Me.Lbl_CurrentlyReceiving.Size = New System.Drawing.Size(63, 32)
        Me.Lbl_CurrentlyReceiving.TabIndex = 75
        Me.Lbl_CurrentlyReceiving.Text = "Currently" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Receiving"
        Me.Lbl_CurrentlyReceiving.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Lbl_AdjustReceive
        Me.Lbl_AdjustReceive.AutoSize = True
        Me.Lbl_AdjustReceive.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_AdjustReceive.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_AdjustReceive.Location = New System.Drawing.Point(80, 204)
        Me.Lbl_AdjustReceive.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_AdjustReceive.Name = "Lbl_AdjustReceive"
        Me.Lbl_AdjustReceive.Size = New System.Drawing.Size(132, 16)
        Me.Lbl_AdjustReceive.TabIndex = 56
        Me.Lbl_AdjustReceive.Text = "Adjust received bytes"
        'TxtReceiveHex
        Me.TxtReceiveHex.Font = New System.Drawing.Font("Consolas", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtReceiveHex.Location = New System.Drawing.Point(78, 35)
        Me.TxtReceiveHex.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TxtReceiveHex.Multiline = True
        Me.TxtReceiveHex.Name = "TxtReceiveHex"
        Me.TxtReceiveHex.ReadOnly = True
        Me.TxtReceiveHex.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TxtReceiveHex.Size = New System.Drawing.Size(303, 160)
        Me.TxtReceiveHex.TabIndex = 45
        Me.TxtReceiveHex.WordWrap = False
        'TxtReceive
        Me.TxtReceive.Font = New System.Drawing.Font("Consolas", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtReceive.Location = New System.Drawing.Point(385, 35)
        Me.TxtReceive.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TxtReceive.Multiline = True
        Me.TxtReceive.Name = "TxtReceive"
        Me.TxtReceive.ReadOnly = True
        Me.TxtReceive.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TxtReceive.Size = New System.Drawing.Size(131, 160)
        Me.TxtReceive.TabIndex = 31
        Me.TxtReceive.WordWrap = False
        'Lbl_ReceiveByte
        Me.Lbl_ReceiveByte.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Lbl_ReceiveByte.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_ReceiveByte.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_ReceiveByte.Location = New System.Drawing.Point(8, 141)
        Me.Lbl_ReceiveByte.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_ReceiveByte.Name = "Lbl_ReceiveByte"
        Me.Lbl_ReceiveByte.Size = New System.Drawing.Size(61, 25)
        Me.Lbl_ReceiveByte.TabIndex = 41
        Me.Lbl_ReceiveByte.Text = "        "
        Me.Lbl_ReceiveByte.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Btn_ClearReceive
        Me.Btn_ClearReceive.AutoSize = True
        Me.Btn_ClearReceive.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_ClearReceive.Location = New System.Drawing.Point(0, 25)
        Me.Btn_ClearReceive.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_ClearReceive.Name = "Btn_ClearReceive"
        Me.Btn_ClearReceive.Size = New System.Drawing.Size(77, 58)
        Me.Btn_ClearReceive.TabIndex = 42
        Me.Btn_ClearReceive.Text = "Clear " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Receiving " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "area"
        Me.Btn_ClearReceive.UseVisualStyleBackColor = True
        'GroupBox_Encoding
        Me.GroupBox_Encoding.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox_Encoding.Controls.Add(Me.rbn_Default)
        Me.GroupBox_Encoding.Controls.Add(Me.rbn_BigEndianUnicode)
        Me.GroupBox_Encoding.Controls.Add(Me.rbn_UTF7)
        Me.GroupBox_Encoding.Controls.Add(Me.rbn_Unicode)
        Me.GroupBox_Encoding.Controls.Add(Me.rbn_ASCII)
        Me.GroupBox_Encoding.Controls.Add(Me.rbn_UTF32)
        Me.GroupBox_Encoding.Controls.Add(Me.rbn_UTF8)
        Me.GroupBox_Encoding.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox_Encoding.Location = New System.Drawing.Point(530, 183)
        Me.GroupBox_Encoding.Margin = New System.Windows.Forms.Padding(0)
        Me.GroupBox_Encoding.Name = "GroupBox_Encoding"
        Me.GroupBox_Encoding.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox_Encoding.Size = New System.Drawing.Size(194, 176)
        Me.GroupBox_Encoding.TabIndex = 32
        Me.GroupBox_Encoding.TabStop = False
        Me.GroupBox_Encoding.Text = "Encoder Mode"
        'rbn_Default
        Me.rbn_Default.AutoSize = True
        Me.rbn_Default.Location = New System.Drawing.Point(9, 146)
        Me.rbn_Default.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.rbn_Default.Name = "rbn_Default"
        Me.rbn_Default.Size = New System.Drawing.Size(66, 20)
        Me.rbn_Default.TabIndex = 6
        Me.rbn_Default.TabStop = True
        Me.rbn_Default.Text = "Default"
        Me.rbn_Default.UseVisualStyleBackColor = True
        'rbn_BigEndianUnicode
        Me.rbn_BigEndianUnicode.AutoSize = True
        Me.rbn_BigEndianUnicode.Location = New System.Drawing.Point(9, 122)
        Me.rbn_BigEndianUnicode.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.rbn_BigEndianUnicode.Name = "rbn_BigEndianUnicode"
        Me.rbn_BigEndianUnicode.Size = New System.Drawing.Size(132, 20)
        Me.rbn_BigEndianUnicode.TabIndex = 5
        Me.rbn_BigEndianUnicode.TabStop = True
        Me.rbn_BigEndianUnicode.Text = "BigEndianUnicode"
        Me.rbn_BigEndianUnicode.UseVisualStyleBackColor = True
        'rbn_UTF7
        Me.rbn_UTF7.AutoSize = True
        Me.rbn_UTF7.Location = New System.Drawing.Point(96, 146)
        Me.rbn_UTF7.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.rbn_UTF7.Name = "rbn_UTF7"
        Me.rbn_UTF7.Size = New System.Drawing.Size(57, 20)
        Me.rbn_UTF7.TabIndex = 4
        Me.rbn_UTF7.Text = "UTF7"
        Me.rbn_UTF7.UseVisualStyleBackColor = True
        Me.rbn_UTF7.Visible = False
        'rbn_Unicode
        Me.rbn_Unicode.AutoSize = True
        Me.rbn_Unicode.Location = New System.Drawing.Point(9, 98)
        Me.rbn_Unicode.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.rbn_Unicode.Name = "rbn_Unicode"
        Me.rbn_Unicode.Size = New System.Drawing.Size(73, 20)
        Me.rbn_Unicode.TabIndex = 3
        Me.rbn_Unicode.Text = "Unicode"
        Me.rbn_Unicode.UseVisualStyleBackColor = True
        'rbn_ASCII
        Me.rbn_ASCII.AutoSize = True
        Me.rbn_ASCII.Checked = True
        Me.rbn_ASCII.Location = New System.Drawing.Point(9, 26)
        Me.rbn_ASCII.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.rbn_ASCII.Name = "rbn_ASCII"
        Me.rbn_ASCII.Size = New System.Drawing.Size(59, 20)
        Me.rbn_ASCII.TabIndex = 2
        Me.rbn_ASCII.TabStop = True
        Me.rbn_ASCII.Text = "ASCII"
        Me.rbn_ASCII.UseVisualStyleBackColor = True
        'rbn_UTF32
        Me.rbn_UTF32.AutoSize = True
        Me.rbn_UTF32.Location = New System.Drawing.Point(9, 74)
        Me.rbn_UTF32.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.rbn_UTF32.Name = "rbn_UTF32"
        Me.rbn_UTF32.Size = New System.Drawing.Size(64, 20)
        Me.rbn_UTF32.TabIndex = 1
        Me.rbn_UTF32.Text = "UTF32"
        Me.rbn_UTF32.UseVisualStyleBackColor = True
        'rbn_UTF8
        Me.rbn_UTF8.AutoSize = True
        Me.rbn_UTF8.Location = New System.Drawing.Point(9, 50)
        Me.rbn_UTF8.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.rbn_UTF8.Name = "rbn_UTF8"
        Me.rbn_UTF8.Size = New System.Drawing.Size(57, 20)
        Me.rbn_UTF8.TabIndex = 0
        Me.rbn_UTF8.Text = "UTF8"
        Me.rbn_UTF8.UseVisualStyleBackColor = True
        'BtnOpenComport
        Me.BtnOpenComport.AutoSize = True
        Me.BtnOpenComport.BackColor = System.Drawing.SystemColors.Control
        Me.BtnOpenComport.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnOpenComport.Location = New System.Drawing.Point(360, 38)
        Me.BtnOpenComport.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BtnOpenComport.Name = "BtnOpenComport"
        Me.BtnOpenComport.Size = New System.Drawing.Size(51, 26)
        Me.BtnOpenComport.TabIndex = 2
        Me.BtnOpenComport.Text = "Open"
        Me.BtnOpenComport.UseVisualStyleBackColor = False
        'BtnCloseComport
        Me.BtnCloseComport.AutoSize = True
        Me.BtnCloseComport.BackColor = System.Drawing.SystemColors.Control
        Me.BtnCloseComport.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCloseComport.Location = New System.Drawing.Point(360, 8)
        Me.BtnCloseComport.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BtnCloseComport.Name = "BtnCloseComport"
        Me.BtnCloseComport.Size = New System.Drawing.Size(51, 26)
        Me.BtnCloseComport.TabIndex = 5
        Me.BtnCloseComport.Text = "Close"
        Me.BtnCloseComport.UseVisualStyleBackColor = False
        'GroupBox_SendTime
        Me.GroupBox_SendTime.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_SendTime.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox_SendTime.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.GroupBox_SendTime.CausesValidation = False
        Me.GroupBox_SendTime.Controls.Add(Me.NumericUpDown_continue_time_allmode)
        Me.GroupBox_SendTime.Controls.Add(Me.Label_continus_send_allmode)
        Me.GroupBox_SendTime.Controls.Add(Me.Lbl_ContinuosInterval)
        Me.GroupBox_SendTime.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox_SendTime.Location = New System.Drawing.Point(412, 0)
        Me.GroupBox_SendTime.Margin = New System.Windows.Forms.Padding(0)
        Me.GroupBox_SendTime.Name = "GroupBox_SendTime"
        Me.GroupBox_SendTime.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox_SendTime.Size = New System.Drawing.Size(112, 66)
        Me.GroupBox_SendTime.TabIndex = 51
        Me.GroupBox_SendTime.TabStop = False
        'NumericUpDown_continue_time_allmode
        Me.NumericUpDown_continue_time_allmode.AutoSize = True
        Me.NumericUpDown_continue_time_allmode.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown_continue_time_allmode.Location = New System.Drawing.Point(10, 44)
        Me.NumericUpDown_continue_time_allmode.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NumericUpDown_continue_time_allmode.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDown_continue_time_allmode.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown_continue_time_allmode.Name = "NumericUpDown_continue_time_allmode"
        Me.NumericUpDown_continue_time_allmode.Size = New System.Drawing.Size(52, 22)
        Me.NumericUpDown_continue_time_allmode.TabIndex = 88
        Me.NumericUpDown_continue_time_allmode.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown_continue_time_allmode.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        'Label_continus_send_allmode
        Me.Label_continus_send_allmode.AutoSize = True
        Me.Label_continus_send_allmode.BackColor = System.Drawing.SystemColors.Control
        Me.Label_continus_send_allmode.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_continus_send_allmode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_continus_send_allmode.Location = New System.Drawing.Point(61, 46)
        Me.Label_continus_send_allmode.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_continus_send_allmode.Name = "Label_continus_send_allmode"
        Me.Label_continus_send_allmode.Size = New System.Drawing.Size(34, 16)
        Me.Label_continus_send_allmode.TabIndex = 85
        Me.Label_continus_send_allmode.Text = "ms  "
        Me.Label_continus_send_allmode.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Lbl_ContinuosInterval
        Me.Lbl_ContinuosInterval.AutoSize = True
        Me.Lbl_ContinuosInterval.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_ContinuosInterval.Location = New System.Drawing.Point(10, 11)
        Me.Lbl_ContinuosInterval.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_ContinuosInterval.Name = "Lbl_ContinuosInterval"
        Me.Lbl_ContinuosInterval.Size = New System.Drawing.Size(77, 32)
        Me.Lbl_ContinuosInterval.TabIndex = 85
        Me.Lbl_ContinuosInterval.Text = "Continuous " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Interval"
        Me.Lbl_ContinuosInterval.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'GroupBox_Setup
        Me.GroupBox_Setup.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox_Setup.Controls.Add(Me.Lbl_Baud)
        Me.GroupBox_Setup.Controls.Add(Me.CmbDataBit)
        Me.GroupBox_Setup.Controls.Add(Me.CmbStopBit)
        Me.GroupBox_Setup.Controls.Add(Me.Lbl_DataBit)
        Me.GroupBox_Setup.Controls.Add(Me.CmbBaud)
        Me.GroupBox_Setup.Controls.Add(Me.CmbCOM)
        Me.GroupBox_Setup.Controls.Add(Me.Lbl_StopBit)
        Me.GroupBox_Setup.Controls.Add(Me.CmbParity)
        Me.GroupBox_Setup.Controls.Add(Me.Lbl_ParityBit)
        Me.GroupBox_Setup.Controls.Add(Me.Lbl_ComSelect)
        Me.GroupBox_Setup.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox_Setup.Font = New System.Drawing.Font("新細明體", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.GroupBox_Setup.Location = New System.Drawing.Point(4, 1)
        Me.GroupBox_Setup.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox_Setup.Name = "GroupBox_Setup"
        Me.GroupBox_Setup.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox_Setup.Size = New System.Drawing.Size(355, 65)
        Me.GroupBox_Setup.TabIndex = 52
        Me.GroupBox_Setup.TabStop = False
        'Lbl_Baud
        Me.Lbl_Baud.AutoSize = True
        Me.Lbl_Baud.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_Baud.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Baud.Location = New System.Drawing.Point(78, 16)
        Me.Lbl_Baud.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_Baud.Name = "Lbl_Baud"
        Me.Lbl_Baud.Size = New System.Drawing.Size(38, 16)
        Me.Lbl_Baud.TabIndex = 34
        Me.Lbl_Baud.Text = "Baud"
        'CmbDataBit
        Me.CmbDataBit.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbDataBit.FormattingEnabled = True
        Me.CmbDataBit.Location = New System.Drawing.Point(150, 35)
        Me.CmbDataBit.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CmbDataBit.Name = "CmbDataBit"
        Me.CmbDataBit.Size = New System.Drawing.Size(63, 24)
        Me.CmbDataBit.TabIndex = 35
        'CmbStopBit
        Me.CmbStopBit.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbStopBit.FormattingEnabled = True
        Me.CmbStopBit.Location = New System.Drawing.Point(284, 35)
        Me.CmbStopBit.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CmbStopBit.Name = "CmbStopBit"
        Me.CmbStopBit.Size = New System.Drawing.Size(63, 24)
        Me.CmbStopBit.TabIndex = 36
        'Lbl_DataBit
        Me.Lbl_DataBit.AutoSize = True
        Me.Lbl_DataBit.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_DataBit.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_DataBit.Location = New System.Drawing.Point(147, 16)
        Me.Lbl_DataBit.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_DataBit.Name = "Lbl_DataBit"
        Me.Lbl_DataBit.Size = New System.Drawing.Size(55, 16)
        Me.Lbl_DataBit.TabIndex = 37
        Me.Lbl_DataBit.Text = "Data Bit"
        'CmbBaud
        Me.CmbBaud.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbBaud.FormattingEnabled = True
        Me.CmbBaud.Location = New System.Drawing.Point(79, 35)
        Me.CmbBaud.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CmbBaud.Name = "CmbBaud"
        Me.CmbBaud.Size = New System.Drawing.Size(70, 24)
        Me.CmbBaud.TabIndex = 33
        'CmbCOM
        Me.CmbCOM.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbCOM.FormattingEnabled = True
        Me.CmbCOM.Location = New System.Drawing.Point(7, 35)
        Me.CmbCOM.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CmbCOM.Name = "CmbCOM"
        Me.CmbCOM.Size = New System.Drawing.Size(70, 24)
        Me.CmbCOM.TabIndex = 4
        'Lbl_StopBit
        Me.Lbl_StopBit.AutoSize = True
        Me.Lbl_StopBit.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_StopBit.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_StopBit.Location = New System.Drawing.Point(287, 15)
        Me.Lbl_StopBit.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_StopBit.Name = "Lbl_StopBit"
        Me.Lbl_StopBit.Size = New System.Drawing.Size(55, 16)
        Me.Lbl_StopBit.TabIndex = 38
        Me.Lbl_StopBit.Text = "Stop Bit"
        'CmbParity
        Me.CmbParity.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbParity.FormattingEnabled = True
        Me.CmbParity.Location = New System.Drawing.Point(217, 35)
        Me.CmbParity.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CmbParity.Name = "CmbParity"
        Me.CmbParity.Size = New System.Drawing.Size(63, 24)
        Me.CmbParity.TabIndex = 39
        'Lbl_ParityBit
        Me.Lbl_ParityBit.AutoSize = True
        Me.Lbl_ParityBit.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_ParityBit.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_ParityBit.Location = New System.Drawing.Point(216, 16)
        Me.Lbl_ParityBit.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_ParityBit.Name = "Lbl_ParityBit"
        Me.Lbl_ParityBit.Size = New System.Drawing.Size(62, 16)
        Me.Lbl_ParityBit.TabIndex = 40
        Me.Lbl_ParityBit.Text = "Parity Bit"
        'Lbl_ComSelect
        Me.Lbl_ComSelect.AutoSize = True
        Me.Lbl_ComSelect.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_ComSelect.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_ComSelect.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_ComSelect.Location = New System.Drawing.Point(6, 16)
        Me.Lbl_ComSelect.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_ComSelect.Name = "Lbl_ComSelect"
        Me.Lbl_ComSelect.Size = New System.Drawing.Size(63, 16)
        Me.Lbl_ComSelect.TabIndex = 10
        Me.Lbl_ComSelect.Text = "Com Port"
        'RTU_Monitor
        Me.RTU_Monitor.BackColor = System.Drawing.Color.DarkGray
        Me.RTU_Monitor.Controls.Add(Me.Lbl_RTU_rows)
        Me.RTU_Monitor.Controls.Add(Me.Btn_Clear_Monitor)
        Me.RTU_Monitor.Controls.Add(Me.Label2)
        Me.RTU_Monitor.Controls.Add(Me.NumericUpDown_clear_monitor)
        Me.RTU_Monitor.Controls.Add(Me.Txt_ReceiveLog)
        Me.RTU_Monitor.Controls.Add(Me.GroupBox_3_ModbusRTU)
        Me.RTU_Monitor.Controls.Add(Me.Txt_sendlog)
        Me.RTU_Monitor.Location = New System.Drawing.Point(4, 25)
        Me.RTU_Monitor.Name = "RTU_Monitor"
        Me.RTU_Monitor.Size = New System.Drawing.Size(737, 606)
        Me.RTU_Monitor.TabIndex = 2
        Me.RTU_Monitor.Text = "  RTU  Monitor"
        'Lbl_RTU_rows
        Me.Lbl_RTU_rows.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_RTU_rows.Font = New System.Drawing.Font("Consolas", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_RTU_rows.Location = New System.Drawing.Point(22, 579)
        Me.Lbl_RTU_rows.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_RTU_rows.Name = "Lbl_RTU_rows"
        Me.Lbl_RTU_rows.Size = New System.Drawing.Size(62, 20)
        Me.Lbl_RTU_rows.TabIndex = 84
        Me.Lbl_RTU_rows.Text = "0"
        Me.Lbl_RTU_rows.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Btn_Clear_Monitor
        Me.Btn_Clear_Monitor.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_Clear_Monitor.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Clear_Monitor.Location = New System.Drawing.Point(460, 577)
        Me.Btn_Clear_Monitor.Name = "Btn_Clear_Monitor"
        Me.Btn_Clear_Monitor.Size = New System.Drawing.Size(122, 25)
        Me.Btn_Clear_Monitor.TabIndex = 83
        Me.Btn_Clear_Monitor.Text = "Clear_Monitor"
        Me.Btn_Clear_Monitor.UseVisualStyleBackColor = False
        'Label2
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(661, 582)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 16)
        Me.Label2.TabIndex = 81
        Me.Label2.Text = "Rows"
        'NumericUpDown_clear_monitor
        Me.NumericUpDown_clear_monitor.AutoSize = True
        Me.NumericUpDown_clear_monitor.Font = New System.Drawing.Font("Consolas", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown_clear_monitor.Location = New System.Drawing.Point(587, 577)
        Me.NumericUpDown_clear_monitor.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NumericUpDown_clear_monitor.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NumericUpDown_clear_monitor.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown_clear_monitor.Name = "NumericUpDown_clear_monitor"
        Me.NumericUpDown_clear_monitor.Size = New System.Drawing.Size(70, 26)
        Me.NumericUpDown_clear_monitor.TabIndex = 80
        Me.NumericUpDown_clear_monitor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown_clear_monitor.Value = New Decimal(New Integer() {20, 0, 0, 0})
        'Txt_ReceiveLog
        Me.Txt_ReceiveLog.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_ReceiveLog.Location = New System.Drawing.Point(634, 8)
        Me.Txt_ReceiveLog.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_ReceiveLog.Multiline = True
        Me.Txt_ReceiveLog.Name = "Txt_ReceiveLog"
        Me.Txt_ReceiveLog.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Txt_ReceiveLog.Size = New System.Drawing.Size(79, 29)
        Me.Txt_ReceiveLog.TabIndex = 47
        Me.Txt_ReceiveLog.Visible = False
        'GroupBox_3_ModbusRTU
        Me.GroupBox_3_ModbusRTU.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox_3_ModbusRTU.Controls.Add(Me.Button_CRC_cal_allmode)
        Me.GroupBox_3_ModbusRTU.Controls.Add(Me.Text_send_modbusRTU_allmode)
        Me.GroupBox_3_ModbusRTU.Controls.Add(Me.CheckBox_continue_SendRTU_allmode)
        Me.GroupBox_3_ModbusRTU.Controls.Add(Me.Btn_SendModbusRTU_allmode)
        Me.GroupBox_3_ModbusRTU.Controls.Add(Me.label_crc_16_byte_allmode)
        Me.GroupBox_3_ModbusRTU.Controls.Add(Me.Label_CRC_16_L_allmode)
        Me.GroupBox_3_ModbusRTU.Controls.Add(Me.Label_CRC_16_H_contrary_allmode)
        Me.GroupBox_3_ModbusRTU.Controls.Add(Me.Label_CRC_16_H_allmode)
        Me.GroupBox_3_ModbusRTU.Controls.Add(Me.Label_crc_ok_allmode)
        Me.GroupBox_3_ModbusRTU.Controls.Add(Me.Label_CRC_16_L_contrary_allmode)
        Me.GroupBox_3_ModbusRTU.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox_3_ModbusRTU.Location = New System.Drawing.Point(19, 8)
        Me.GroupBox_3_ModbusRTU.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox_3_ModbusRTU.Name = "GroupBox_3_ModbusRTU"
        Me.GroupBox_3_ModbusRTU.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox_3_ModbusRTU.Size = New System.Drawing.Size(513, 59)
        Me.GroupBox_3_ModbusRTU.TabIndex = 69
        Me.GroupBox_3_ModbusRTU.TabStop = False
        Me.GroupBox_3_ModbusRTU.Text = "Modbus RTU"
        'Button_CRC_cal_allmode
        Me.Button_CRC_cal_allmode.AutoSize = True
        Me.Button_CRC_cal_allmode.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button_CRC_cal_allmode.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_CRC_cal_allmode.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_CRC_cal_allmode.Location = New System.Drawing.Point(319, 16)
        Me.Button_CRC_cal_allmode.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button_CRC_cal_allmode.Name = "Button_CRC_cal_allmode"
        Me.Button_CRC_cal_allmode.Size = New System.Drawing.Size(45, 26)
        Me.Button_CRC_cal_allmode.TabIndex = 92
        Me.Button_CRC_cal_allmode.Text = "CRC"
        Me.Button_CRC_cal_allmode.UseVisualStyleBackColor = False
        'Text_send_modbusRTU_allmode
        Me.Text_send_modbusRTU_allmode.Font = New System.Drawing.Font("Consolas", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_send_modbusRTU_allmode.Location = New System.Drawing.Point(9, 17)
        Me.Text_send_modbusRTU_allmode.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_send_modbusRTU_allmode.Name = "Text_send_modbusRTU_allmode"
        Me.Text_send_modbusRTU_allmode.Size = New System.Drawing.Size(235, 26)
        Me.Text_send_modbusRTU_allmode.TabIndex = 84
        Me.Text_send_modbusRTU_allmode.Text = "010300010001"
        'CheckBox_continue_SendRTU_allmode
        Me.CheckBox_continue_SendRTU_allmode.AutoSize = True
        Me.CheckBox_continue_SendRTU_allmode.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox_continue_SendRTU_allmode.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_continue_SendRTU_allmode.Location = New System.Drawing.Point(418, 19)
        Me.CheckBox_continue_SendRTU_allmode.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CheckBox_continue_SendRTU_allmode.Name = "CheckBox_continue_SendRTU_allmode"
        Me.CheckBox_continue_SendRTU_allmode.Size = New System.Drawing.Size(90, 20)
        Me.CheckBox_continue_SendRTU_allmode.TabIndex = 82
        Me.CheckBox_continue_SendRTU_allmode.Text = "continuous"
        Me.CheckBox_continue_SendRTU_allmode.UseVisualStyleBackColor = False
        'Btn_SendModbusRTU_allmode
        Me.Btn_SendModbusRTU_allmode.AutoSize = True
        Me.Btn_SendModbusRTU_allmode.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_SendModbusRTU_allmode.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_SendModbusRTU_allmode.Location = New System.Drawing.Point(367, 16)
        Me.Btn_SendModbusRTU_allmode.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_SendModbusRTU_allmode.Name = "Btn_SendModbusRTU_allmode"
        Me.Btn_SendModbusRTU_allmode.Size = New System.Drawing.Size(48, 26)
        Me.Btn_SendModbusRTU_allmode.TabIndex = 85
        Me.Btn_SendModbusRTU_allmode.Text = "Send"
        Me.Btn_SendModbusRTU_allmode.UseVisualStyleBackColor = False
        'label_crc_16_byte_allmode
        Me.label_crc_16_byte_allmode.BackColor = System.Drawing.Color.Silver
        Me.label_crc_16_byte_allmode.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_crc_16_byte_allmode.Location = New System.Drawing.Point(319, 47)
        Me.label_crc_16_byte_allmode.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.label_crc_16_byte_allmode.Name = "label_crc_16_byte_allmode"
        Me.label_crc_16_byte_allmode.Size = New System.Drawing.Size(95, 30)
        Me.label_crc_16_byte_allmode.TabIndex = 91
        Me.label_crc_16_byte_allmode.Text = "        "
        Me.label_crc_16_byte_allmode.Visible = False
        'Label_CRC_16_L_allmode
        Me.Label_CRC_16_L_allmode.BackColor = System.Drawing.Color.Silver
        Me.Label_CRC_16_L_allmode.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_CRC_16_L_allmode.Location = New System.Drawing.Point(284, 47)
        Me.Label_CRC_16_L_allmode.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_CRC_16_L_allmode.Name = "Label_CRC_16_L_allmode"
        Me.Label_CRC_16_L_allmode.Size = New System.Drawing.Size(31, 30)
        Me.Label_CRC_16_L_allmode.TabIndex = 88
        Me.Label_CRC_16_L_allmode.Text = "        "
        Me.Label_CRC_16_L_allmode.Visible = False
        'Label_CRC_16_H_contrary_allmode
        Me.Label_CRC_16_H_contrary_allmode.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label_CRC_16_H_contrary_allmode.Font = New System.Drawing.Font("Consolas", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_CRC_16_H_contrary_allmode.Location = New System.Drawing.Point(249, 17)
        Me.Label_CRC_16_H_contrary_allmode.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_CRC_16_H_contrary_allmode.Name = "Label_CRC_16_H_contrary_allmode"
        Me.Label_CRC_16_H_contrary_allmode.Size = New System.Drawing.Size(31, 24)
        Me.Label_CRC_16_H_contrary_allmode.TabIndex = 86
        Me.Label_CRC_16_H_contrary_allmode.Text = "        "
        Me.Label_CRC_16_H_contrary_allmode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label_CRC_16_H_allmode
        Me.Label_CRC_16_H_allmode.BackColor = System.Drawing.Color.Silver
        Me.Label_CRC_16_H_allmode.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_CRC_16_H_allmode.Location = New System.Drawing.Point(249, 47)
        Me.Label_CRC_16_H_allmode.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_CRC_16_H_allmode.Name = "Label_CRC_16_H_allmode"
        Me.Label_CRC_16_H_allmode.Size = New System.Drawing.Size(31, 30)
        Me.Label_CRC_16_H_allmode.TabIndex = 89
        Me.Label_CRC_16_H_allmode.Text = "        "
        Me.Label_CRC_16_H_allmode.Visible = False
        'Label_crc_ok_allmode
        Me.Label_crc_ok_allmode.BackColor = System.Drawing.Color.Silver
        Me.Label_crc_ok_allmode.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_crc_ok_allmode.Location = New System.Drawing.Point(9, 47)
        Me.Label_crc_ok_allmode.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_crc_ok_allmode.Name = "Label_crc_ok_allmode"
        Me.Label_crc_ok_allmode.Size = New System.Drawing.Size(236, 30)
        Me.Label_crc_ok_allmode.TabIndex = 90
        Me.Label_crc_ok_allmode.Text = "        "
        Me.Label_crc_ok_allmode.Visible = False
        'Label_CRC_16_L_contrary_allmode
        Me.Label_CRC_16_L_contrary_allmode.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label_CRC_16_L_contrary_allmode.Font = New System.Drawing.Font("Consolas", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_CRC_16_L_contrary_allmode.Location = New System.Drawing.Point(284, 17)
        Me.Label_CRC_16_L_contrary_allmode.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_CRC_16_L_contrary_allmode.Name = "Label_CRC_16_L_contrary_allmode"
        Me.Label_CRC_16_L_contrary_allmode.Size = New System.Drawing.Size(31, 25)
        Me.Label_CRC_16_L_contrary_allmode.TabIndex = 87
        Me.Label_CRC_16_L_contrary_allmode.Text = "        "
        Me.Label_CRC_16_L_contrary_allmode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Txt_sendlog
        Me.Txt_sendlog.Font = New System.Drawing.Font("Consolas", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_sendlog.Location = New System.Drawing.Point(19, 73)
        Me.Txt_sendlog.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_sendlog.Multiline = True
        Me.Txt_sendlog.Name = "Txt_sendlog"
        Me.Txt_sendlog.ReadOnly = True
        Me.Txt_sendlog.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Txt_sendlog.Size = New System.Drawing.Size(694, 499)
        Me.Txt_sendlog.TabIndex = 46
        Me.Txt_sendlog.WordWrap = False
        'TabPage_Ascii_Table
        Me.TabPage_Ascii_Table.BackColor = System.Drawing.Color.Silver
        Me.TabPage_Ascii_Table.Controls.Add(Me.Dgv_Ascii_Table)
        Me.TabPage_Ascii_Table.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage_Ascii_Table.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_Ascii_Table.Name = "TabPage_Ascii_Table"
        Me.TabPage_Ascii_Table.Size = New System.Drawing.Size(737, 606)
        Me.TabPage_Ascii_Table.TabIndex = 1
        Me.TabPage_Ascii_Table.Text = "  Ascii  Table"
        'Dgv_Ascii_Table
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Dgv_Ascii_Table.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.Dgv_Ascii_Table.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.Dgv_Ascii_Table.BackgroundColor = System.Drawing.Color.Silver
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_Ascii_Table.DefaultCellStyle = DataGridViewCellStyle2
        Me.Dgv_Ascii_Table.Location = New System.Drawing.Point(17, 13)
        Me.Dgv_Ascii_Table.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Dgv_Ascii_Table.Name = "Dgv_Ascii_Table"
        Me.Dgv_Ascii_Table.RowTemplate.Height = 24
        Me.Dgv_Ascii_Table.Size = New System.Drawing.Size(637, 519)
        Me.Dgv_Ascii_Table.TabIndex = 71
        'TabPage1
        Me.TabPage1.BackColor = System.Drawing.Color.Silver
        Me.TabPage1.Controls.Add(Me.TextBox2)
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Controls.Add(Me.TextBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(737, 606)
        Me.TabPage1.TabIndex = 3
        Me.TabPage1.Text = "   ComPort  Information"
        'TextBox2
        Me.TextBox2.Font = New System.Drawing.Font("Consolas", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(8, 50)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox2.Size = New System.Drawing.Size(651, 311)
        Me.TextBox2.TabIndex = 98
        Me.TextBox2.WordWrap = False
        'Button1
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.Font = New System.Drawing.Font("Consolas", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(8, 10)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(208, 34)
        Me.Button1.TabIndex = 97
        Me.Button1.Text = "ComPort  Information"
        Me.Button1.UseVisualStyleBackColor = False
        'TextBox1
        Me.TextBox1.Font = New System.Drawing.Font("Consolas", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(665, 50)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox1.Size = New System.Drawing.Size(53, 311)
        Me.TextBox1.TabIndex = 96
        Me.TextBox1.Visible = False
        'Form_01_ComPortAllmode01
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(744, 636)
        Me.Controls.Add(Me.TabControl1)
        Me.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "Form_01_ComPortAllmode01"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "ComPort  All mode"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage_ComportAllMode.ResumeLayout(False)
        Me.GroupBox_All_mode.ResumeLayout(False)
        Me.GroupBox_All_mode.PerformLayout()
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
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox_send_hex_word_hex.ResumeLayout(False)
        Me.GroupBox_send_hex_word_hex.PerformLayout()
        Me.GroupBox_send_ModbusAsscii.ResumeLayout(False)
        Me.GroupBox_send_ModbusAsscii.PerformLayout()
        Me.GroupBox_2_sendHEX.ResumeLayout(False)
        Me.GroupBox_2_sendHEX.PerformLayout()
        Me.GroupBox_allmode_Receive.ResumeLayout(False)
        Me.GroupBox_allmode_Receive.PerformLayout()
        CType(Me.NumericUpDown_wordwrap, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_allmode_ClearReceive_Length, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_Encoding.ResumeLayout(False)
        Me.GroupBox_Encoding.PerformLayout()
        Me.GroupBox_SendTime.ResumeLayout(False)
        Me.GroupBox_SendTime.PerformLayout()
        CType(Me.NumericUpDown_continue_time_allmode, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_Setup.ResumeLayout(False)
        Me.GroupBox_Setup.PerformLayout()
        Me.RTU_Monitor.ResumeLayout(False)
        Me.RTU_Monitor.PerformLayout()
        CType(Me.NumericUpDown_clear_monitor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_3_ModbusRTU.ResumeLayout(False)
        Me.GroupBox_3_ModbusRTU.PerformLayout()
        Me.TabPage_Ascii_Table.ResumeLayout(False)
        CType(Me.Dgv_Ascii_Table, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
