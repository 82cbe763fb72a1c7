Partial Class Form_09_PCinformation
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.GroupBox_Net = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DGV_Computer_information = New System.Windows.Forms.DataGridView()
        Me.Txt_msinfo32 = New System.Windows.Forms.TextBox()
        Me.Txt_all = New System.Windows.Forms.TextBox()
        Me.Btn_SystemSummary = New System.Windows.Forms.Button()
        Me.Txt_windows_info = New System.Windows.Forms.TextBox()
        Me.Btn_Get_Computer = New System.Windows.Forms.Button()
        Me.Txt_ShowAllIP = New System.Windows.Forms.TextBox()
        Me.Txt_showIP = New System.Windows.Forms.TextBox()
        Me.Txt_ShowIPV4 = New System.Windows.Forms.TextBox()
        Me.Btn_GetIP = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tbxBatteryLifeRemaining = New System.Windows.Forms.TextBox()
        Me.tbxBatteryLifePercent = New System.Windows.Forms.TextBox()
        Me.tbxBatteryFullLifetime = New System.Windows.Forms.TextBox()
        Me.tbxBatteryChargeStatus = New System.Windows.Forms.TextBox()
        Me.tbxPowerLineStatus = New System.Windows.Forms.TextBox()
        Me.Txt_ShowMac = New System.Windows.Forms.TextBox()
        Me.Button_start_Server = New System.Windows.Forms.Button()
        Me.RichTextBox_OS = New System.Windows.Forms.RichTextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Button_Send = New System.Windows.Forms.Button()
        Me.Button_Stop_Server = New System.Windows.Forms.Button()
        Me.Txt_Show = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage_Windows = New System.Windows.Forms.TabPage()
        Me.TabPage_MotherBoard = New System.Windows.Forms.TabPage()
        Me.Btn_MotherBoard = New System.Windows.Forms.Button()
        Me.Txt_Mother_Board = New System.Windows.Forms.TextBox()
        Me.TabPage_Cpu = New System.Windows.Forms.TabPage()
        Me.Btn_Cpu = New System.Windows.Forms.Button()
        Me.Txt_Cpu = New System.Windows.Forms.TextBox()
        Me.TabPage_Graphics_card = New System.Windows.Forms.TabPage()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Txt_graphics_card_6 = New System.Windows.Forms.TextBox()
        Me.Txt_graphics_card_5 = New System.Windows.Forms.TextBox()
        Me.Btn_graphics_card = New System.Windows.Forms.Button()
        Me.Txt_graphics_card_4 = New System.Windows.Forms.TextBox()
        Me.Txt_graphics_card_3 = New System.Windows.Forms.TextBox()
        Me.Txt_graphics_card_1 = New System.Windows.Forms.TextBox()
        Me.Txt_graphics_card_2 = New System.Windows.Forms.TextBox()
        Me.Txt_graphics_card = New System.Windows.Forms.TextBox()
        Me.TabPage_Disk_Partition = New System.Windows.Forms.TabPage()
        Me.Btn_Disk_Partition = New System.Windows.Forms.Button()
        Me.txt_DiskInfo = New System.Windows.Forms.TextBox()
        Me.TabPage_Memory = New System.Windows.Forms.TabPage()
        Me.Btn_Memory = New System.Windows.Forms.Button()
        Me.Txt_Memory = New System.Windows.Forms.TextBox()
        Me.TabPage_network_card = New System.Windows.Forms.TabPage()
        Me.Btn_Network_card = New System.Windows.Forms.Button()
        Me.Txt_Network_card = New System.Windows.Forms.TextBox()
        Me.TabPage_IP = New System.Windows.Forms.TabPage()
        Me.TabPage_ComPort = New System.Windows.Forms.TabPage()
        Me.Txt_ComPort_Information = New System.Windows.Forms.TextBox()
        Me.Btn_Com_info = New System.Windows.Forms.Button()
        Me.TabPage_Battery = New System.Windows.Forms.TabPage()
        Me.Btn_Battery_update = New System.Windows.Forms.Button()
        Me.DGV_battery = New System.Windows.Forms.DataGridView()
        Me.TabPage_Office_Ver = New System.Windows.Forms.TabPage()
        Me.Txt_Office_Ver = New System.Windows.Forms.TextBox()
        Me.Btn_office_ver = New System.Windows.Forms.Button()
        Me.DGV_officeVer = New System.Windows.Forms.DataGridView()
        Me.TabPage_NTFS = New System.Windows.Forms.TabPage()
        Me.Txt_NTFS = New System.Windows.Forms.TextBox()
        Me.Btn_NTFS = New System.Windows.Forms.Button()
        Me.Btn_GetMac = New System.Windows.Forms.Button()
        Me.Timer_Detect = New System.Windows.Forms.Timer(Me.components)
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.GroupBox_Net.SuspendLayout()
        CType(Me.DGV_Computer_information, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage_Windows.SuspendLayout()
        Me.TabPage_MotherBoard.SuspendLayout()
        Me.TabPage_Cpu.SuspendLayout()
        Me.TabPage_Graphics_card.SuspendLayout()
        Me.TabPage_Disk_Partition.SuspendLayout()
        Me.TabPage_Memory.SuspendLayout()
        Me.TabPage_network_card.SuspendLayout()
        Me.TabPage_IP.SuspendLayout()
        Me.TabPage_ComPort.SuspendLayout()
        Me.TabPage_Battery.SuspendLayout()
        CType(Me.DGV_battery, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage_Office_Ver.SuspendLayout()
        CType(Me.DGV_officeVer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage_NTFS.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox_Net
        '
        Me.GroupBox_Net.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_Net.BackColor = System.Drawing.Color.Silver
        Me.GroupBox_Net.Controls.Add(Me.Label5)
        Me.GroupBox_Net.Controls.Add(Me.DGV_Computer_information)
        Me.GroupBox_Net.Controls.Add(Me.Txt_msinfo32)
        Me.GroupBox_Net.Controls.Add(Me.Txt_all)
        Me.GroupBox_Net.Controls.Add(Me.Btn_SystemSummary)
        Me.GroupBox_Net.Controls.Add(Me.Txt_windows_info)
        Me.GroupBox_Net.Controls.Add(Me.Btn_Get_Computer)
        Me.GroupBox_Net.Location = New System.Drawing.Point(-11, 3)
        Me.GroupBox_Net.Name = "GroupBox_Net"
        Me.GroupBox_Net.Size = New System.Drawing.Size(767, 494)
        Me.GroupBox_Net.TabIndex = 70
        Me.GroupBox_Net.TabStop = False
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Silver
        Me.Label5.Font = New System.Drawing.Font("Consolas", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(17, 202)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(182, 22)
        Me.Label5.TabIndex = 99
        Me.Label5.Text = "Total Information:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DGV_Computer_information
        '
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Consolas", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DGV_Computer_information.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DGV_Computer_information.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGV_Computer_information.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_Computer_information.Location = New System.Drawing.Point(699, 417)
        Me.DGV_Computer_information.Name = "DGV_Computer_information"
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Consolas", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DGV_Computer_information.RowsDefaultCellStyle = DataGridViewCellStyle2
        Me.DGV_Computer_information.RowTemplate.Height = 24
        Me.DGV_Computer_information.Size = New System.Drawing.Size(48, 61)
        Me.DGV_Computer_information.TabIndex = 1
        Me.DGV_Computer_information.Visible = False
        '
        'Txt_msinfo32
        '
        Me.Txt_msinfo32.Font = New System.Drawing.Font("Consolas", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_msinfo32.Location = New System.Drawing.Point(699, 348)
        Me.Txt_msinfo32.Multiline = True
        Me.Txt_msinfo32.Name = "Txt_msinfo32"
        Me.Txt_msinfo32.ReadOnly = True
        Me.Txt_msinfo32.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Txt_msinfo32.Size = New System.Drawing.Size(48, 63)
        Me.Txt_msinfo32.TabIndex = 96
        Me.Txt_msinfo32.TabStop = False
        Me.Txt_msinfo32.Visible = False
        '
        'Txt_all
        '
        Me.Txt_all.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_all.Font = New System.Drawing.Font("Consolas", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_all.Location = New System.Drawing.Point(20, 227)
        Me.Txt_all.Multiline = True
        Me.Txt_all.Name = "Txt_all"
        Me.Txt_all.ReadOnly = True
        Me.Txt_all.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Txt_all.Size = New System.Drawing.Size(741, 261)
        Me.Txt_all.TabIndex = 98
        Me.Txt_all.TabStop = False
        Me.Txt_all.WordWrap = False
        '
        'Btn_SystemSummary
        '
        Me.Btn_SystemSummary.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_SystemSummary.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_SystemSummary.Font = New System.Drawing.Font("Consolas", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_SystemSummary.Location = New System.Drawing.Point(595, 18)
        Me.Btn_SystemSummary.Name = "Btn_SystemSummary"
        Me.Btn_SystemSummary.Size = New System.Drawing.Size(163, 27)
        Me.Btn_SystemSummary.TabIndex = 97
        Me.Btn_SystemSummary.Text = "System Summary"
        Me.Btn_SystemSummary.UseVisualStyleBackColor = False
        '
        'Txt_windows_info
        '
        Me.Txt_windows_info.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_windows_info.Font = New System.Drawing.Font("Consolas", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_windows_info.Location = New System.Drawing.Point(20, 49)
        Me.Txt_windows_info.Multiline = True
        Me.Txt_windows_info.Name = "Txt_windows_info"
        Me.Txt_windows_info.ReadOnly = True
        Me.Txt_windows_info.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Txt_windows_info.Size = New System.Drawing.Size(741, 150)
        Me.Txt_windows_info.TabIndex = 94
        Me.Txt_windows_info.TabStop = False
        '
        'Btn_Get_Computer
        '
        Me.Btn_Get_Computer.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_Get_Computer.Font = New System.Drawing.Font("Consolas", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Get_Computer.Location = New System.Drawing.Point(20, 18)
        Me.Btn_Get_Computer.Name = "Btn_Get_Computer"
        Me.Btn_Get_Computer.Size = New System.Drawing.Size(217, 27)
        Me.Btn_Get_Computer.TabIndex = 71
        Me.Btn_Get_Computer.TabStop = False
        Me.Btn_Get_Computer.Text = "Computer Information"
        Me.Btn_Get_Computer.UseVisualStyleBackColor = False
        '
        'Txt_ShowAllIP
        '
        Me.Txt_ShowAllIP.Font = New System.Drawing.Font("Consolas", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_ShowAllIP.Location = New System.Drawing.Point(10, 50)
        Me.Txt_ShowAllIP.Multiline = True
        Me.Txt_ShowAllIP.Name = "Txt_ShowAllIP"
        Me.Txt_ShowAllIP.ReadOnly = True
        Me.Txt_ShowAllIP.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Txt_ShowAllIP.Size = New System.Drawing.Size(539, 233)
        Me.Txt_ShowAllIP.TabIndex = 93
        Me.Txt_ShowAllIP.TabStop = False
        '
        'Txt_showIP
        '
        Me.Txt_showIP.Font = New System.Drawing.Font("Consolas", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_showIP.Location = New System.Drawing.Point(100, 20)
        Me.Txt_showIP.Multiline = True
        Me.Txt_showIP.Name = "Txt_showIP"
        Me.Txt_showIP.ReadOnly = True
        Me.Txt_showIP.Size = New System.Drawing.Size(449, 25)
        Me.Txt_showIP.TabIndex = 93
        Me.Txt_showIP.TabStop = False
        '
        'Txt_ShowIPV4
        '
        Me.Txt_ShowIPV4.Font = New System.Drawing.Font("Consolas", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_ShowIPV4.Location = New System.Drawing.Point(10, 289)
        Me.Txt_ShowIPV4.Multiline = True
        Me.Txt_ShowIPV4.Name = "Txt_ShowIPV4"
        Me.Txt_ShowIPV4.ReadOnly = True
        Me.Txt_ShowIPV4.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Txt_ShowIPV4.Size = New System.Drawing.Size(539, 190)
        Me.Txt_ShowIPV4.TabIndex = 92
        Me.Txt_ShowIPV4.TabStop = False
        '
        'Btn_GetIP
        '
        Me.Btn_GetIP.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_GetIP.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_GetIP.Location = New System.Drawing.Point(10, 20)
        Me.Btn_GetIP.Name = "Btn_GetIP"
        Me.Btn_GetIP.Size = New System.Drawing.Size(84, 25)
        Me.Btn_GetIP.TabIndex = 11
        Me.Btn_GetIP.TabStop = False
        Me.Btn_GetIP.Text = "Get IP"
        Me.Btn_GetIP.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(10, 162)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(159, 22)
        Me.Label4.TabIndex = 102
        Me.Label4.Tag = ""
        Me.Label4.Text = "Battery LineStatus"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(10, 135)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(159, 22)
        Me.Label3.TabIndex = 101
        Me.Label3.Text = "Battery LifeRemaining"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(10, 107)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(159, 22)
        Me.Label2.TabIndex = 100
        Me.Label2.Text = "Battery LifePercent"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(10, 78)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(159, 22)
        Me.Label1.TabIndex = 99
        Me.Label1.Text = "Battery FullLifetime"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbxBatteryLifeRemaining
        '
        Me.tbxBatteryLifeRemaining.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbxBatteryLifeRemaining.Location = New System.Drawing.Point(175, 135)
        Me.tbxBatteryLifeRemaining.Name = "tbxBatteryLifeRemaining"
        Me.tbxBatteryLifeRemaining.Size = New System.Drawing.Size(101, 22)
        Me.tbxBatteryLifeRemaining.TabIndex = 98
        '
        'tbxBatteryLifePercent
        '
        Me.tbxBatteryLifePercent.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbxBatteryLifePercent.Location = New System.Drawing.Point(175, 108)
        Me.tbxBatteryLifePercent.Name = "tbxBatteryLifePercent"
        Me.tbxBatteryLifePercent.Size = New System.Drawing.Size(101, 22)
        Me.tbxBatteryLifePercent.TabIndex = 97
        '
        'tbxBatteryFullLifetime
        '
        Me.tbxBatteryFullLifetime.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbxBatteryFullLifetime.Location = New System.Drawing.Point(175, 79)
        Me.tbxBatteryFullLifetime.Name = "tbxBatteryFullLifetime"
        Me.tbxBatteryFullLifetime.Size = New System.Drawing.Size(101, 22)
        Me.tbxBatteryFullLifetime.TabIndex = 96
        '
        'tbxBatteryChargeStatus
        '
        Me.tbxBatteryChargeStatus.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbxBatteryChargeStatus.Location = New System.Drawing.Point(175, 50)
        Me.tbxBatteryChargeStatus.Name = "tbxBatteryChargeStatus"
        Me.tbxBatteryChargeStatus.Size = New System.Drawing.Size(101, 22)
        Me.tbxBatteryChargeStatus.TabIndex = 95
        '
        'tbxPowerLineStatus
        '
        Me.tbxPowerLineStatus.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbxPowerLineStatus.Location = New System.Drawing.Point(175, 163)
        Me.tbxPowerLineStatus.Name = "tbxPowerLineStatus"
        Me.tbxPowerLineStatus.Size = New System.Drawing.Size(101, 22)
        Me.tbxPowerLineStatus.TabIndex = 94
        '
        'Txt_ShowMac
        '
        Me.Txt_ShowMac.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_ShowMac.Location = New System.Drawing.Point(665, 464)
        Me.Txt_ShowMac.Multiline = True
        Me.Txt_ShowMac.Name = "Txt_ShowMac"
        Me.Txt_ShowMac.ReadOnly = True
        Me.Txt_ShowMac.Size = New System.Drawing.Size(91, 31)
        Me.Txt_ShowMac.TabIndex = 93
        Me.Txt_ShowMac.TabStop = False
        Me.Txt_ShowMac.Visible = False
        '
        'Button_start_Server
        '
        Me.Button_start_Server.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_start_Server.Location = New System.Drawing.Point(174, 469)
        Me.Button_start_Server.Name = "Button_start_Server"
        Me.Button_start_Server.Size = New System.Drawing.Size(110, 24)
        Me.Button_start_Server.TabIndex = 1
        Me.Button_start_Server.Text = "Start Server"
        Me.Button_start_Server.UseVisualStyleBackColor = True
        Me.Button_start_Server.Visible = False
        '
        'RichTextBox_OS
        '
        Me.RichTextBox_OS.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox_OS.Location = New System.Drawing.Point(301, 469)
        Me.RichTextBox_OS.Name = "RichTextBox_OS"
        Me.RichTextBox_OS.Size = New System.Drawing.Size(83, 24)
        Me.RichTextBox_OS.TabIndex = 9
        Me.RichTextBox_OS.Text = ""
        Me.RichTextBox_OS.Visible = False
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(10, 50)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(159, 22)
        Me.Label10.TabIndex = 4
        Me.Label10.Text = "Battery ChargeStatus"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button_Send
        '
        Me.Button_Send.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Send.Location = New System.Drawing.Point(90, 467)
        Me.Button_Send.Name = "Button_Send"
        Me.Button_Send.Size = New System.Drawing.Size(78, 24)
        Me.Button_Send.TabIndex = 8
        Me.Button_Send.Text = "Send"
        Me.Button_Send.UseVisualStyleBackColor = True
        Me.Button_Send.Visible = False
        '
        'Button_Stop_Server
        '
        Me.Button_Stop_Server.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Stop_Server.Location = New System.Drawing.Point(16, 467)
        Me.Button_Stop_Server.Name = "Button_Stop_Server"
        Me.Button_Stop_Server.Size = New System.Drawing.Size(68, 24)
        Me.Button_Stop_Server.TabIndex = 6
        Me.Button_Stop_Server.Text = "Stop"
        Me.Button_Stop_Server.UseVisualStyleBackColor = True
        Me.Button_Stop_Server.Visible = False
        '
        'Txt_Show
        '
        Me.Txt_Show.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Show.Location = New System.Drawing.Point(476, 463)
        Me.Txt_Show.Multiline = True
        Me.Txt_Show.Name = "Txt_Show"
        Me.Txt_Show.ReadOnly = True
        Me.Txt_Show.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Txt_Show.Size = New System.Drawing.Size(91, 28)
        Me.Txt_Show.TabIndex = 7
        Me.Txt_Show.TabStop = False
        Me.Txt_Show.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Consolas", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(390, 469)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox1.Size = New System.Drawing.Size(67, 27)
        Me.TextBox1.TabIndex = 7
        Me.TextBox1.Visible = False
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage_Windows)
        Me.TabControl1.Controls.Add(Me.TabPage_MotherBoard)
        Me.TabControl1.Controls.Add(Me.TabPage_Cpu)
        Me.TabControl1.Controls.Add(Me.TabPage_Graphics_card)
        Me.TabControl1.Controls.Add(Me.TabPage_Disk_Partition)
        Me.TabControl1.Controls.Add(Me.TabPage_Memory)
        Me.TabControl1.Controls.Add(Me.TabPage_network_card)
        Me.TabControl1.Controls.Add(Me.TabPage_IP)
        Me.TabControl1.Controls.Add(Me.TabPage_ComPort)
        Me.TabControl1.Controls.Add(Me.TabPage_Battery)
        Me.TabControl1.Controls.Add(Me.TabPage_Office_Ver)
        Me.TabControl1.Controls.Add(Me.TabPage_NTFS)
        Me.TabControl1.DrawMode = System.Windows.Forms.TabDrawMode.OwnerDrawFixed
        Me.TabControl1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(2, 3)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(773, 532)
        Me.TabControl1.TabIndex = 71
        '
        'TabPage_Windows
        '
        Me.TabPage_Windows.Controls.Add(Me.GroupBox_Net)
        Me.TabPage_Windows.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_Windows.Name = "TabPage_Windows"
        Me.TabPage_Windows.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_Windows.Size = New System.Drawing.Size(765, 503)
        Me.TabPage_Windows.TabIndex = 0
        Me.TabPage_Windows.Text = "Computer"
        Me.TabPage_Windows.UseVisualStyleBackColor = True
        '
        'TabPage_MotherBoard
        '
        Me.TabPage_MotherBoard.BackColor = System.Drawing.Color.Silver
        Me.TabPage_MotherBoard.Controls.Add(Me.Btn_MotherBoard)
        Me.TabPage_MotherBoard.Controls.Add(Me.Txt_Mother_Board)
        Me.TabPage_MotherBoard.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_MotherBoard.Name = "TabPage_MotherBoard"
        Me.TabPage_MotherBoard.Size = New System.Drawing.Size(765, 503)
        Me.TabPage_MotherBoard.TabIndex = 9
        Me.TabPage_MotherBoard.Text = "Mother Board"
        '
        'Btn_MotherBoard
        '
        Me.Btn_MotherBoard.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_MotherBoard.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_MotherBoard.Location = New System.Drawing.Point(10, 20)
        Me.Btn_MotherBoard.Name = "Btn_MotherBoard"
        Me.Btn_MotherBoard.Size = New System.Drawing.Size(116, 26)
        Me.Btn_MotherBoard.TabIndex = 9
        Me.Btn_MotherBoard.Text = "Mother Board"
        Me.Btn_MotherBoard.UseVisualStyleBackColor = False
        '
        'Txt_Mother_Board
        '
        Me.Txt_Mother_Board.AllowDrop = True
        Me.Txt_Mother_Board.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Mother_Board.BackColor = System.Drawing.Color.Gainsboro
        Me.Txt_Mother_Board.Font = New System.Drawing.Font("Consolas", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Mother_Board.Location = New System.Drawing.Point(10, 50)
        Me.Txt_Mother_Board.Multiline = True
        Me.Txt_Mother_Board.Name = "Txt_Mother_Board"
        Me.Txt_Mother_Board.ReadOnly = True
        Me.Txt_Mother_Board.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Txt_Mother_Board.Size = New System.Drawing.Size(750, 441)
        Me.Txt_Mother_Board.TabIndex = 8
        Me.Txt_Mother_Board.WordWrap = False
        '
        'TabPage_Cpu
        '
        Me.TabPage_Cpu.BackColor = System.Drawing.Color.Silver
        Me.TabPage_Cpu.Controls.Add(Me.Btn_Cpu)
        Me.TabPage_Cpu.Controls.Add(Me.Txt_Cpu)
        Me.TabPage_Cpu.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_Cpu.Name = "TabPage_Cpu"
        Me.TabPage_Cpu.Size = New System.Drawing.Size(765, 503)
        Me.TabPage_Cpu.TabIndex = 8
        Me.TabPage_Cpu.Text = "CPU"
        '
        'Btn_Cpu
        '
        Me.Btn_Cpu.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_Cpu.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cpu.Location = New System.Drawing.Point(10, 20)
        Me.Btn_Cpu.Name = "Btn_Cpu"
        Me.Btn_Cpu.Size = New System.Drawing.Size(116, 26)
        Me.Btn_Cpu.TabIndex = 9
        Me.Btn_Cpu.Text = "CPU"
        Me.Btn_Cpu.UseVisualStyleBackColor = False
        '
        'Txt_Cpu
        '
        Me.Txt_Cpu.AllowDrop = True
        Me.Txt_Cpu.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Cpu.BackColor = System.Drawing.Color.Gainsboro
        Me.Txt_Cpu.Font = New System.Drawing.Font("Consolas", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Cpu.Location = New System.Drawing.Point(10, 50)
        Me.Txt_Cpu.Multiline = True
        Me.Txt_Cpu.Name = "Txt_Cpu"
        Me.Txt_Cpu.ReadOnly = True
        Me.Txt_Cpu.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Txt_Cpu.Size = New System.Drawing.Size(746, 441)
        Me.Txt_Cpu.TabIndex = 8
        Me.Txt_Cpu.WordWrap = False
        '
        'TabPage_Graphics_card
        '
        Me.TabPage_Graphics_card.BackColor = System.Drawing.Color.Silver
        Me.TabPage_Graphics_card.Controls.Add(Me.TextBox10)
        Me.TabPage_Graphics_card.Controls.Add(Me.TextBox2)
        Me.TabPage_Graphics_card.Controls.Add(Me.Txt_graphics_card_6)
        Me.TabPage_Graphics_card.Controls.Add(Me.Txt_graphics_card_5)
        Me.TabPage_Graphics_card.Controls.Add(Me.Btn_graphics_card)
        Me.TabPage_Graphics_card.Controls.Add(Me.Txt_graphics_card_4)
        Me.TabPage_Graphics_card.Controls.Add(Me.Txt_graphics_card_3)
        Me.TabPage_Graphics_card.Controls.Add(Me.Txt_graphics_card_1)
        Me.TabPage_Graphics_card.Controls.Add(Me.Txt_graphics_card_2)
        Me.TabPage_Graphics_card.Controls.Add(Me.Txt_graphics_card)
        Me.TabPage_Graphics_card.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_Graphics_card.Name = "TabPage_Graphics_card"
        Me.TabPage_Graphics_card.Size = New System.Drawing.Size(765, 503)
        Me.TabPage_Graphics_card.TabIndex = 7
        Me.TabPage_Graphics_card.Text = "Graphics"
        '
        'TextBox10
        '
        Me.TextBox10.AllowDrop = True
        Me.TextBox10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox10.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox10.Font = New System.Drawing.Font("Consolas", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox10.Location = New System.Drawing.Point(165, 20)
        Me.TextBox10.Multiline = True
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.ReadOnly = True
        Me.TextBox10.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox10.Size = New System.Drawing.Size(591, 24)
        Me.TextBox10.TabIndex = 9
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(565, 275)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(154, 22)
        Me.TextBox2.TabIndex = 8
        Me.TextBox2.Visible = False
        '
        'Txt_graphics_card_6
        '
        Me.Txt_graphics_card_6.AllowDrop = True
        Me.Txt_graphics_card_6.Location = New System.Drawing.Point(645, 348)
        Me.Txt_graphics_card_6.Name = "Txt_graphics_card_6"
        Me.Txt_graphics_card_6.ReadOnly = True
        Me.Txt_graphics_card_6.Size = New System.Drawing.Size(74, 22)
        Me.Txt_graphics_card_6.TabIndex = 6
        Me.Txt_graphics_card_6.Visible = False
        '
        'Txt_graphics_card_5
        '
        Me.Txt_graphics_card_5.AllowDrop = True
        Me.Txt_graphics_card_5.Location = New System.Drawing.Point(565, 348)
        Me.Txt_graphics_card_5.Name = "Txt_graphics_card_5"
        Me.Txt_graphics_card_5.ReadOnly = True
        Me.Txt_graphics_card_5.Size = New System.Drawing.Size(74, 22)
        Me.Txt_graphics_card_5.TabIndex = 5
        Me.Txt_graphics_card_5.Visible = False
        '
        'Btn_graphics_card
        '
        Me.Btn_graphics_card.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_graphics_card.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_graphics_card.Location = New System.Drawing.Point(10, 20)
        Me.Btn_graphics_card.Name = "Btn_graphics_card"
        Me.Btn_graphics_card.Size = New System.Drawing.Size(149, 26)
        Me.Btn_graphics_card.TabIndex = 4
        Me.Btn_graphics_card.Text = "Graphics_card"
        Me.Btn_graphics_card.UseVisualStyleBackColor = False
        '
        'Txt_graphics_card_4
        '
        Me.Txt_graphics_card_4.AllowDrop = True
        Me.Txt_graphics_card_4.Location = New System.Drawing.Point(645, 326)
        Me.Txt_graphics_card_4.Name = "Txt_graphics_card_4"
        Me.Txt_graphics_card_4.ReadOnly = True
        Me.Txt_graphics_card_4.Size = New System.Drawing.Size(74, 22)
        Me.Txt_graphics_card_4.TabIndex = 3
        Me.Txt_graphics_card_4.Visible = False
        '
        'Txt_graphics_card_3
        '
        Me.Txt_graphics_card_3.AllowDrop = True
        Me.Txt_graphics_card_3.Location = New System.Drawing.Point(565, 326)
        Me.Txt_graphics_card_3.Name = "Txt_graphics_card_3"
        Me.Txt_graphics_card_3.ReadOnly = True
        Me.Txt_graphics_card_3.Size = New System.Drawing.Size(74, 22)
        Me.Txt_graphics_card_3.TabIndex = 2
        Me.Txt_graphics_card_3.Visible = False
        '
        'Txt_graphics_card_1
        '
        Me.Txt_graphics_card_1.AllowDrop = True
        Me.Txt_graphics_card_1.Location = New System.Drawing.Point(565, 303)
        Me.Txt_graphics_card_1.Name = "Txt_graphics_card_1"
        Me.Txt_graphics_card_1.ReadOnly = True
        Me.Txt_graphics_card_1.Size = New System.Drawing.Size(74, 22)
        Me.Txt_graphics_card_1.TabIndex = 1
        Me.Txt_graphics_card_1.Visible = False
        '
        'Txt_graphics_card_2
        '
        Me.Txt_graphics_card_2.AllowDrop = True
        Me.Txt_graphics_card_2.Location = New System.Drawing.Point(645, 303)
        Me.Txt_graphics_card_2.Name = "Txt_graphics_card_2"
        Me.Txt_graphics_card_2.ReadOnly = True
        Me.Txt_graphics_card_2.Size = New System.Drawing.Size(74, 22)
        Me.Txt_graphics_card_2.TabIndex = 0
        Me.Txt_graphics_card_2.Visible = False
        '
        'Txt_graphics_card
        '
        Me.Txt_graphics_card.AllowDrop = True
        Me.Txt_graphics_card.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_graphics_card.BackColor = System.Drawing.Color.Gainsboro
        Me.Txt_graphics_card.Font = New System.Drawing.Font("Consolas", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_graphics_card.Location = New System.Drawing.Point(10, 50)
        Me.Txt_graphics_card.Multiline = True
        Me.Txt_graphics_card.Name = "Txt_graphics_card"
        Me.Txt_graphics_card.ReadOnly = True
        Me.Txt_graphics_card.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Txt_graphics_card.Size = New System.Drawing.Size(746, 441)
        Me.Txt_graphics_card.TabIndex = 7
        Me.Txt_graphics_card.WordWrap = False
        '
        'TabPage_Disk_Partition
        '
        Me.TabPage_Disk_Partition.BackColor = System.Drawing.Color.Silver
        Me.TabPage_Disk_Partition.Controls.Add(Me.Btn_Disk_Partition)
        Me.TabPage_Disk_Partition.Controls.Add(Me.txt_DiskInfo)
        Me.TabPage_Disk_Partition.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_Disk_Partition.Name = "TabPage_Disk_Partition"
        Me.TabPage_Disk_Partition.Size = New System.Drawing.Size(765, 503)
        Me.TabPage_Disk_Partition.TabIndex = 6
        Me.TabPage_Disk_Partition.Text = "Hard Disk"
        '
        'Btn_Disk_Partition
        '
        Me.Btn_Disk_Partition.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_Disk_Partition.Font = New System.Drawing.Font("Consolas", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Disk_Partition.Location = New System.Drawing.Point(10, 20)
        Me.Btn_Disk_Partition.Name = "Btn_Disk_Partition"
        Me.Btn_Disk_Partition.Size = New System.Drawing.Size(184, 28)
        Me.Btn_Disk_Partition.TabIndex = 95
        Me.Btn_Disk_Partition.Text = "Disk Partition"
        Me.Btn_Disk_Partition.UseVisualStyleBackColor = False
        '
        'txt_DiskInfo
        '
        Me.txt_DiskInfo.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_DiskInfo.BackColor = System.Drawing.Color.Gainsboro
        Me.txt_DiskInfo.Font = New System.Drawing.Font("Consolas", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_DiskInfo.Location = New System.Drawing.Point(10, 50)
        Me.txt_DiskInfo.Multiline = True
        Me.txt_DiskInfo.Name = "txt_DiskInfo"
        Me.txt_DiskInfo.ReadOnly = True
        Me.txt_DiskInfo.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txt_DiskInfo.Size = New System.Drawing.Size(750, 441)
        Me.txt_DiskInfo.TabIndex = 0
        Me.txt_DiskInfo.WordWrap = False
        '
        'TabPage_Memory
        '
        Me.TabPage_Memory.BackColor = System.Drawing.Color.Silver
        Me.TabPage_Memory.Controls.Add(Me.Btn_Memory)
        Me.TabPage_Memory.Controls.Add(Me.Txt_Memory)
        Me.TabPage_Memory.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_Memory.Name = "TabPage_Memory"
        Me.TabPage_Memory.Size = New System.Drawing.Size(765, 503)
        Me.TabPage_Memory.TabIndex = 10
        Me.TabPage_Memory.Text = "Memory"
        '
        'Btn_Memory
        '
        Me.Btn_Memory.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_Memory.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Memory.Location = New System.Drawing.Point(10, 20)
        Me.Btn_Memory.Name = "Btn_Memory"
        Me.Btn_Memory.Size = New System.Drawing.Size(116, 26)
        Me.Btn_Memory.TabIndex = 11
        Me.Btn_Memory.Text = "Memory"
        Me.Btn_Memory.UseVisualStyleBackColor = False
        '
        'Txt_Memory
        '
        Me.Txt_Memory.AllowDrop = True
        Me.Txt_Memory.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Memory.BackColor = System.Drawing.Color.Gainsboro
        Me.Txt_Memory.Font = New System.Drawing.Font("Consolas", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Memory.Location = New System.Drawing.Point(10, 50)
        Me.Txt_Memory.Multiline = True
        Me.Txt_Memory.Name = "Txt_Memory"
        Me.Txt_Memory.ReadOnly = True
        Me.Txt_Memory.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Txt_Memory.Size = New System.Drawing.Size(746, 441)
        Me.Txt_Memory.TabIndex = 10
        Me.Txt_Memory.WordWrap = False
        '
        'TabPage_network_card
        '
        Me.TabPage_network_card.BackColor = System.Drawing.Color.Silver
        Me.TabPage_network_card.Controls.Add(Me.Btn_Network_card)
        Me.TabPage_network_card.Controls.Add(Me.Txt_Network_card)
        Me.TabPage_network_card.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_network_card.Name = "TabPage_network_card"
        Me.TabPage_network_card.Size = New System.Drawing.Size(765, 503)
        Me.TabPage_network_card.TabIndex = 11
        Me.TabPage_network_card.Text = "Network"
        '
        'Btn_Network_card
        '
        Me.Btn_Network_card.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_Network_card.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Network_card.Location = New System.Drawing.Point(6, 16)
        Me.Btn_Network_card.Name = "Btn_Network_card"
        Me.Btn_Network_card.Size = New System.Drawing.Size(116, 26)
        Me.Btn_Network_card.TabIndex = 13
        Me.Btn_Network_card.Text = "Network card"
        Me.Btn_Network_card.UseVisualStyleBackColor = False
        '
        'Txt_Network_card
        '
        Me.Txt_Network_card.AllowDrop = True
        Me.Txt_Network_card.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Network_card.BackColor = System.Drawing.Color.Gainsboro
        Me.Txt_Network_card.Font = New System.Drawing.Font("Consolas", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Network_card.Location = New System.Drawing.Point(6, 46)
        Me.Txt_Network_card.Multiline = True
        Me.Txt_Network_card.Name = "Txt_Network_card"
        Me.Txt_Network_card.ReadOnly = True
        Me.Txt_Network_card.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Txt_Network_card.Size = New System.Drawing.Size(750, 445)
        Me.Txt_Network_card.TabIndex = 12
        Me.Txt_Network_card.WordWrap = False
        '
        'TabPage_IP
        '
        Me.TabPage_IP.BackColor = System.Drawing.Color.Silver
        Me.TabPage_IP.Controls.Add(Me.Btn_GetIP)
        Me.TabPage_IP.Controls.Add(Me.Txt_showIP)
        Me.TabPage_IP.Controls.Add(Me.Txt_ShowAllIP)
        Me.TabPage_IP.Controls.Add(Me.Txt_ShowIPV4)
        Me.TabPage_IP.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_IP.Name = "TabPage_IP"
        Me.TabPage_IP.Size = New System.Drawing.Size(765, 503)
        Me.TabPage_IP.TabIndex = 3
        Me.TabPage_IP.Text = "IP"
        Me.TabPage_IP.ToolTipText = " "
        '
        'TabPage_ComPort
        '
        Me.TabPage_ComPort.BackColor = System.Drawing.Color.Silver
        Me.TabPage_ComPort.Controls.Add(Me.Txt_ComPort_Information)
        Me.TabPage_ComPort.Controls.Add(Me.Btn_Com_info)
        Me.TabPage_ComPort.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_ComPort.Name = "TabPage_ComPort"
        Me.TabPage_ComPort.Size = New System.Drawing.Size(765, 503)
        Me.TabPage_ComPort.TabIndex = 4
        Me.TabPage_ComPort.Text = "ComPort"
        '
        'Txt_ComPort_Information
        '
        Me.Txt_ComPort_Information.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_ComPort_Information.BackColor = System.Drawing.Color.Gainsboro
        Me.Txt_ComPort_Information.Font = New System.Drawing.Font("Consolas", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_ComPort_Information.Location = New System.Drawing.Point(10, 50)
        Me.Txt_ComPort_Information.Multiline = True
        Me.Txt_ComPort_Information.Name = "Txt_ComPort_Information"
        Me.Txt_ComPort_Information.ReadOnly = True
        Me.Txt_ComPort_Information.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Txt_ComPort_Information.Size = New System.Drawing.Size(746, 441)
        Me.Txt_ComPort_Information.TabIndex = 95
        Me.Txt_ComPort_Information.WordWrap = False
        '
        'Btn_Com_info
        '
        Me.Btn_Com_info.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_Com_info.Font = New System.Drawing.Font("Consolas", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Com_info.Location = New System.Drawing.Point(10, 20)
        Me.Btn_Com_info.Name = "Btn_Com_info"
        Me.Btn_Com_info.Size = New System.Drawing.Size(204, 28)
        Me.Btn_Com_info.TabIndex = 94
        Me.Btn_Com_info.Text = "ComPort Information"
        Me.Btn_Com_info.UseVisualStyleBackColor = False
        '
        'TabPage_Battery
        '
        Me.TabPage_Battery.BackColor = System.Drawing.Color.Silver
        Me.TabPage_Battery.Controls.Add(Me.Btn_Battery_update)
        Me.TabPage_Battery.Controls.Add(Me.Label4)
        Me.TabPage_Battery.Controls.Add(Me.DGV_battery)
        Me.TabPage_Battery.Controls.Add(Me.Label10)
        Me.TabPage_Battery.Controls.Add(Me.Label3)
        Me.TabPage_Battery.Controls.Add(Me.tbxBatteryLifePercent)
        Me.TabPage_Battery.Controls.Add(Me.tbxBatteryFullLifetime)
        Me.TabPage_Battery.Controls.Add(Me.Label2)
        Me.TabPage_Battery.Controls.Add(Me.tbxBatteryLifeRemaining)
        Me.TabPage_Battery.Controls.Add(Me.tbxPowerLineStatus)
        Me.TabPage_Battery.Controls.Add(Me.tbxBatteryChargeStatus)
        Me.TabPage_Battery.Controls.Add(Me.Label1)
        Me.TabPage_Battery.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_Battery.Name = "TabPage_Battery"
        Me.TabPage_Battery.Size = New System.Drawing.Size(765, 503)
        Me.TabPage_Battery.TabIndex = 2
        Me.TabPage_Battery.Text = "Battery"
        '
        'Btn_Battery_update
        '
        Me.Btn_Battery_update.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_Battery_update.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Battery_update.Location = New System.Drawing.Point(175, 20)
        Me.Btn_Battery_update.Name = "Btn_Battery_update"
        Me.Btn_Battery_update.Size = New System.Drawing.Size(101, 27)
        Me.Btn_Battery_update.TabIndex = 103
        Me.Btn_Battery_update.TabStop = False
        Me.Btn_Battery_update.Text = "update"
        Me.Btn_Battery_update.UseVisualStyleBackColor = False
        '
        'DGV_battery
        '
        Me.DGV_battery.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGV_battery.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_battery.Location = New System.Drawing.Point(10, 191)
        Me.DGV_battery.Name = "DGV_battery"
        Me.DGV_battery.RowTemplate.Height = 24
        Me.DGV_battery.Size = New System.Drawing.Size(750, 300)
        Me.DGV_battery.TabIndex = 1
        '
        'TabPage_Office_Ver
        '
        Me.TabPage_Office_Ver.BackColor = System.Drawing.Color.Silver
        Me.TabPage_Office_Ver.Controls.Add(Me.Txt_Office_Ver)
        Me.TabPage_Office_Ver.Controls.Add(Me.Btn_office_ver)
        Me.TabPage_Office_Ver.Controls.Add(Me.DGV_officeVer)
        Me.TabPage_Office_Ver.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_Office_Ver.Name = "TabPage_Office_Ver"
        Me.TabPage_Office_Ver.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_Office_Ver.Size = New System.Drawing.Size(765, 503)
        Me.TabPage_Office_Ver.TabIndex = 1
        Me.TabPage_Office_Ver.Text = "Office Ver"
        '
        'Txt_Office_Ver
        '
        Me.Txt_Office_Ver.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Office_Ver.BackColor = System.Drawing.Color.Gainsboro
        Me.Txt_Office_Ver.Font = New System.Drawing.Font("Consolas", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Office_Ver.Location = New System.Drawing.Point(10, 50)
        Me.Txt_Office_Ver.Multiline = True
        Me.Txt_Office_Ver.Name = "Txt_Office_Ver"
        Me.Txt_Office_Ver.ReadOnly = True
        Me.Txt_Office_Ver.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Txt_Office_Ver.Size = New System.Drawing.Size(746, 111)
        Me.Txt_Office_Ver.TabIndex = 105
        '
        'Btn_office_ver
        '
        Me.Btn_office_ver.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_office_ver.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_office_ver.Location = New System.Drawing.Point(10, 20)
        Me.Btn_office_ver.Name = "Btn_office_ver"
        Me.Btn_office_ver.Size = New System.Drawing.Size(101, 27)
        Me.Btn_office_ver.TabIndex = 104
        Me.Btn_office_ver.TabStop = False
        Me.Btn_office_ver.Text = "Office Ver"
        Me.Btn_office_ver.UseVisualStyleBackColor = False
        '
        'DGV_officeVer
        '
        Me.DGV_officeVer.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGV_officeVer.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_officeVer.Location = New System.Drawing.Point(10, 167)
        Me.DGV_officeVer.Name = "DGV_officeVer"
        Me.DGV_officeVer.RowTemplate.Height = 24
        Me.DGV_officeVer.Size = New System.Drawing.Size(750, 314)
        Me.DGV_officeVer.TabIndex = 0
        '
        'TabPage_NTFS
        '
        Me.TabPage_NTFS.BackColor = System.Drawing.Color.Silver
        Me.TabPage_NTFS.Controls.Add(Me.Txt_NTFS)
        Me.TabPage_NTFS.Controls.Add(Me.Btn_NTFS)
        Me.TabPage_NTFS.Controls.Add(Me.Btn_GetMac)
        Me.TabPage_NTFS.Controls.Add(Me.Button_Stop_Server)
        Me.TabPage_NTFS.Controls.Add(Me.TextBox1)
        Me.TabPage_NTFS.Controls.Add(Me.Txt_Show)
        Me.TabPage_NTFS.Controls.Add(Me.Button_Send)
        Me.TabPage_NTFS.Controls.Add(Me.Txt_ShowMac)
        Me.TabPage_NTFS.Controls.Add(Me.RichTextBox_OS)
        Me.TabPage_NTFS.Controls.Add(Me.Button_start_Server)
        Me.TabPage_NTFS.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_NTFS.Name = "TabPage_NTFS"
        Me.TabPage_NTFS.Size = New System.Drawing.Size(765, 503)
        Me.TabPage_NTFS.TabIndex = 5
        Me.TabPage_NTFS.Text = "NTFS"
        '
        'Txt_NTFS
        '
        Me.Txt_NTFS.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_NTFS.Font = New System.Drawing.Font("Consolas", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_NTFS.Location = New System.Drawing.Point(10, 54)
        Me.Txt_NTFS.Multiline = True
        Me.Txt_NTFS.Name = "Txt_NTFS"
        Me.Txt_NTFS.ReadOnly = True
        Me.Txt_NTFS.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Txt_NTFS.Size = New System.Drawing.Size(746, 406)
        Me.Txt_NTFS.TabIndex = 97
        Me.Txt_NTFS.WordWrap = False
        '
        'Btn_NTFS
        '
        Me.Btn_NTFS.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_NTFS.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_NTFS.Location = New System.Drawing.Point(10, 20)
        Me.Btn_NTFS.Name = "Btn_NTFS"
        Me.Btn_NTFS.Size = New System.Drawing.Size(112, 28)
        Me.Btn_NTFS.TabIndex = 95
        Me.Btn_NTFS.Text = "NTFS"
        Me.Btn_NTFS.UseVisualStyleBackColor = False
        '
        'Btn_GetMac
        '
        Me.Btn_GetMac.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_GetMac.Location = New System.Drawing.Point(573, 466)
        Me.Btn_GetMac.Name = "Btn_GetMac"
        Me.Btn_GetMac.Size = New System.Drawing.Size(86, 27)
        Me.Btn_GetMac.TabIndex = 94
        Me.Btn_GetMac.TabStop = False
        Me.Btn_GetMac.Text = "Get Mac"
        Me.Btn_GetMac.UseVisualStyleBackColor = True
        Me.Btn_GetMac.Visible = False
        '
        'Timer_Detect
        '
        Me.Timer_Detect.Interval = 500
        '
        'BackgroundWorker1
        '
        Me.BackgroundWorker1.WorkerSupportsCancellation = True
        '
        'Form_09_PCinformation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DimGray
        Me.ClientSize = New System.Drawing.Size(774, 531)
        Me.Controls.Add(Me.TabControl1)
        Me.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Form_09_PCinformation"
        Me.Text = "PC information"
        Me.GroupBox_Net.ResumeLayout(False)
        Me.GroupBox_Net.PerformLayout()
        CType(Me.DGV_Computer_information, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage_Windows.ResumeLayout(False)
        Me.TabPage_MotherBoard.ResumeLayout(False)
        Me.TabPage_MotherBoard.PerformLayout()
        Me.TabPage_Cpu.ResumeLayout(False)
        Me.TabPage_Cpu.PerformLayout()
        Me.TabPage_Graphics_card.ResumeLayout(False)
        Me.TabPage_Graphics_card.PerformLayout()
        Me.TabPage_Disk_Partition.ResumeLayout(False)
        Me.TabPage_Disk_Partition.PerformLayout()
        Me.TabPage_Memory.ResumeLayout(False)
        Me.TabPage_Memory.PerformLayout()
        Me.TabPage_network_card.ResumeLayout(False)
        Me.TabPage_network_card.PerformLayout()
        Me.TabPage_IP.ResumeLayout(False)
        Me.TabPage_IP.PerformLayout()
        Me.TabPage_ComPort.ResumeLayout(False)
        Me.TabPage_ComPort.PerformLayout()
        Me.TabPage_Battery.ResumeLayout(False)
        Me.TabPage_Battery.PerformLayout()
        CType(Me.DGV_battery, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_Office_Ver.ResumeLayout(False)
        Me.TabPage_Office_Ver.PerformLayout()
        CType(Me.DGV_officeVer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_NTFS.ResumeLayout(False)
        Me.TabPage_NTFS.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
