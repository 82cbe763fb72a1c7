<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_11_ScanIP_fast
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Btn_Scan = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.LstOutput_IP_ok = New System.Windows.Forms.ListBox()
        Me.BackgroundWorker2 = New System.ComponentModel.BackgroundWorker()
        Me.Txt_Scan_IP = New System.Windows.Forms.TextBox()
        Me.LstOutput_IP_TimeOut = New System.Windows.Forms.ListBox()
        Me.Lbl_Current_IP = New System.Windows.Forms.Label()
        Me.Lbl_PC_IP2 = New System.Windows.Forms.Label()
        Me.Lbl_PC_IP3 = New System.Windows.Forms.Label()
        Me.Btn_CurrentIP = New System.Windows.Forms.Button()
        Me.Txt_ShowIPV4 = New System.Windows.Forms.TextBox()
        Me.Txt_PingIP = New System.Windows.Forms.TextBox()
        Me.Btn_pingIP = New System.Windows.Forms.Button()
        Me.Txt_ShowPingIP = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Txt_Current_IP = New System.Windows.Forms.TextBox()
        Me.Txt_IP_timeout = New System.Windows.Forms.TextBox()
        Me.Txt_IP_ok = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.ProgressBar_Scan = New System.Windows.Forms.ProgressBar()
        Me.Label8 = New System.Windows.Forms.Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BackgroundWorker1
        '
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(479, 214)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(479, 241)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox2.TabIndex = 1
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Visible = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Location = New System.Drawing.Point(479, 268)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox3.TabIndex = 2
        Me.PictureBox3.TabStop = False
        Me.PictureBox3.Visible = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Location = New System.Drawing.Point(479, 295)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox4.TabIndex = 3
        Me.PictureBox4.TabStop = False
        Me.PictureBox4.Visible = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Location = New System.Drawing.Point(479, 322)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox5.TabIndex = 4
        Me.PictureBox5.TabStop = False
        Me.PictureBox5.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(524, 217)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 16)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "192.168.1.xxx"
        Me.Label1.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(524, 244)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(90, 16)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "192.168.1.xxx"
        Me.Label2.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(524, 271)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(90, 16)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "192.168.1.xxx"
        Me.Label3.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(523, 298)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(90, 16)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "192.168.1.xxx"
        Me.Label4.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(523, 324)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(90, 16)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "192.168.1.xxx"
        Me.Label5.Visible = False
        '
        'Btn_Scan
        '
        Me.Btn_Scan.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_Scan.Location = New System.Drawing.Point(143, 68)
        Me.Btn_Scan.Name = "Btn_Scan"
        Me.Btn_Scan.Size = New System.Drawing.Size(81, 26)
        Me.Btn_Scan.TabIndex = 10
        Me.Btn_Scan.Text = "Scan IP"
        Me.Btn_Scan.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Red
        Me.Label6.Location = New System.Drawing.Point(107, 71)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(29, 16)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "000"
        '
        'Timer1
        '
        Me.Timer1.Interval = 250
        '
        'LstOutput_IP_ok
        '
        Me.LstOutput_IP_ok.Font = New System.Drawing.Font("Consolas", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LstOutput_IP_ok.FormattingEnabled = True
        Me.LstOutput_IP_ok.ItemHeight = 18
        Me.LstOutput_IP_ok.Location = New System.Drawing.Point(230, 100)
        Me.LstOutput_IP_ok.Name = "LstOutput_IP_ok"
        Me.LstOutput_IP_ok.Size = New System.Drawing.Size(190, 238)
        Me.LstOutput_IP_ok.TabIndex = 12
        '
        'BackgroundWorker2
        '
        Me.BackgroundWorker2.WorkerSupportsCancellation = True
        '
        'Txt_Scan_IP
        '
        Me.Txt_Scan_IP.Location = New System.Drawing.Point(4, 68)
        Me.Txt_Scan_IP.Name = "Txt_Scan_IP"
        Me.Txt_Scan_IP.Size = New System.Drawing.Size(95, 22)
        Me.Txt_Scan_IP.TabIndex = 13
        Me.Txt_Scan_IP.Text = "192.168.254."
        '
        'LstOutput_IP_TimeOut
        '
        Me.LstOutput_IP_TimeOut.Font = New System.Drawing.Font("Consolas", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LstOutput_IP_TimeOut.FormattingEnabled = True
        Me.LstOutput_IP_TimeOut.ItemHeight = 18
        Me.LstOutput_IP_TimeOut.Location = New System.Drawing.Point(4, 100)
        Me.LstOutput_IP_TimeOut.Name = "LstOutput_IP_TimeOut"
        Me.LstOutput_IP_TimeOut.Size = New System.Drawing.Size(220, 238)
        Me.LstOutput_IP_TimeOut.TabIndex = 14
        '
        'Lbl_Current_IP
        '
        Me.Lbl_Current_IP.AutoSize = True
        Me.Lbl_Current_IP.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Lbl_Current_IP.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Current_IP.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_Current_IP.Location = New System.Drawing.Point(385, 382)
        Me.Lbl_Current_IP.Name = "Lbl_Current_IP"
        Me.Lbl_Current_IP.Size = New System.Drawing.Size(168, 16)
        Me.Lbl_Current_IP.TabIndex = 108
        Me.Lbl_Current_IP.Text = "                                        "
        Me.Lbl_Current_IP.Visible = False
        '
        'Lbl_PC_IP2
        '
        Me.Lbl_PC_IP2.AutoSize = True
        Me.Lbl_PC_IP2.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_PC_IP2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_PC_IP2.Location = New System.Drawing.Point(230, 78)
        Me.Lbl_PC_IP2.Name = "Lbl_PC_IP2"
        Me.Lbl_PC_IP2.Size = New System.Drawing.Size(15, 16)
        Me.Lbl_PC_IP2.TabIndex = 107
        Me.Lbl_PC_IP2.Text = "_"
        Me.Lbl_PC_IP2.Visible = False
        '
        'Lbl_PC_IP3
        '
        Me.Lbl_PC_IP3.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Lbl_PC_IP3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_PC_IP3.ForeColor = System.Drawing.Color.White
        Me.Lbl_PC_IP3.Location = New System.Drawing.Point(363, 343)
        Me.Lbl_PC_IP3.Name = "Lbl_PC_IP3"
        Me.Lbl_PC_IP3.Size = New System.Drawing.Size(53, 20)
        Me.Lbl_PC_IP3.TabIndex = 106
        Me.Lbl_PC_IP3.Text = "Finish"
        Me.Lbl_PC_IP3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Lbl_PC_IP3.Visible = False
        '
        'Btn_CurrentIP
        '
        Me.Btn_CurrentIP.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_CurrentIP.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_CurrentIP.Location = New System.Drawing.Point(425, 71)
        Me.Btn_CurrentIP.Name = "Btn_CurrentIP"
        Me.Btn_CurrentIP.Size = New System.Drawing.Size(187, 25)
        Me.Btn_CurrentIP.TabIndex = 105
        Me.Btn_CurrentIP.Text = "Current PC IP"
        Me.Btn_CurrentIP.UseVisualStyleBackColor = False
        '
        'Txt_ShowIPV4
        '
        Me.Txt_ShowIPV4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_ShowIPV4.Location = New System.Drawing.Point(425, 127)
        Me.Txt_ShowIPV4.Multiline = True
        Me.Txt_ShowIPV4.Name = "Txt_ShowIPV4"
        Me.Txt_ShowIPV4.ReadOnly = True
        Me.Txt_ShowIPV4.Size = New System.Drawing.Size(187, 211)
        Me.Txt_ShowIPV4.TabIndex = 104
        Me.Txt_ShowIPV4.TabStop = False
        '
        'Txt_PingIP
        '
        Me.Txt_PingIP.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_PingIP.Location = New System.Drawing.Point(4, 7)
        Me.Txt_PingIP.Name = "Txt_PingIP"
        Me.Txt_PingIP.Size = New System.Drawing.Size(133, 22)
        Me.Txt_PingIP.TabIndex = 111
        Me.Txt_PingIP.Text = "192.168.254."
        '
        'Btn_pingIP
        '
        Me.Btn_pingIP.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_pingIP.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_pingIP.Location = New System.Drawing.Point(143, 6)
        Me.Btn_pingIP.Name = "Btn_pingIP"
        Me.Btn_pingIP.Size = New System.Drawing.Size(79, 25)
        Me.Btn_pingIP.TabIndex = 110
        Me.Btn_pingIP.Text = "Ping  IP"
        Me.Btn_pingIP.UseVisualStyleBackColor = False
        '
        'Txt_ShowPingIP
        '
        Me.Txt_ShowPingIP.BackColor = System.Drawing.Color.White
        Me.Txt_ShowPingIP.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_ShowPingIP.ForeColor = System.Drawing.Color.Blue
        Me.Txt_ShowPingIP.Location = New System.Drawing.Point(230, 8)
        Me.Txt_ShowPingIP.Name = "Txt_ShowPingIP"
        Me.Txt_ShowPingIP.Size = New System.Drawing.Size(189, 22)
        Me.Txt_ShowPingIP.TabIndex = 109
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(567, 382)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(46, 16)
        Me.Label7.TabIndex = 114
        Me.Label7.Text = "Label7"
        Me.Label7.Visible = False
        '
        'Txt_Current_IP
        '
        Me.Txt_Current_IP.BackColor = System.Drawing.Color.White
        Me.Txt_Current_IP.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Current_IP.ForeColor = System.Drawing.Color.Blue
        Me.Txt_Current_IP.Location = New System.Drawing.Point(425, 100)
        Me.Txt_Current_IP.Name = "Txt_Current_IP"
        Me.Txt_Current_IP.ReadOnly = True
        Me.Txt_Current_IP.Size = New System.Drawing.Size(187, 22)
        Me.Txt_Current_IP.TabIndex = 115
        '
        'Txt_IP_timeout
        '
        Me.Txt_IP_timeout.Font = New System.Drawing.Font("Consolas", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_IP_timeout.Location = New System.Drawing.Point(4, 367)
        Me.Txt_IP_timeout.Multiline = True
        Me.Txt_IP_timeout.Name = "Txt_IP_timeout"
        Me.Txt_IP_timeout.ReadOnly = True
        Me.Txt_IP_timeout.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Txt_IP_timeout.Size = New System.Drawing.Size(220, 238)
        Me.Txt_IP_timeout.TabIndex = 116
        Me.Txt_IP_timeout.TabStop = False
        '
        'Txt_IP_ok
        '
        Me.Txt_IP_ok.Font = New System.Drawing.Font("Consolas", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_IP_ok.Location = New System.Drawing.Point(230, 367)
        Me.Txt_IP_ok.Multiline = True
        Me.Txt_IP_ok.Name = "Txt_IP_ok"
        Me.Txt_IP_ok.ReadOnly = True
        Me.Txt_IP_ok.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Txt_IP_ok.Size = New System.Drawing.Size(190, 238)
        Me.Txt_IP_ok.TabIndex = 117
        Me.Txt_IP_ok.TabStop = False
        Me.Txt_IP_ok.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(425, 8)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox1.Size = New System.Drawing.Size(189, 57)
        Me.TextBox1.TabIndex = 118
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(230, 36)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(189, 25)
        Me.TextBox2.TabIndex = 119
        Me.TextBox2.Visible = False
        Me.TextBox2.WordWrap = False
        '
        'ProgressBar_Scan
        '
        Me.ProgressBar_Scan.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ProgressBar_Scan.ForeColor = System.Drawing.Color.MediumSeaGreen
        Me.ProgressBar_Scan.Location = New System.Drawing.Point(4, 340)
        Me.ProgressBar_Scan.Maximum = 256
        Me.ProgressBar_Scan.Name = "ProgressBar_Scan"
        Me.ProgressBar_Scan.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ProgressBar_Scan.Size = New System.Drawing.Size(416, 25)
        Me.ProgressBar_Scan.Step = 1
        Me.ProgressBar_Scan.TabIndex = 120
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(213, 344)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(29, 16)
        Me.Label8.TabIndex = 121
        Me.Label8.Text = "000"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Form_11_ScanIP_fast
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(624, 401)
        Me.Controls.Add(Me.Lbl_PC_IP3)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Lbl_Current_IP)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Txt_Current_IP)
        Me.Controls.Add(Me.Txt_ShowIPV4)
        Me.Controls.Add(Me.Txt_IP_ok)
        Me.Controls.Add(Me.Txt_IP_timeout)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Txt_PingIP)
        Me.Controls.Add(Me.Btn_pingIP)
        Me.Controls.Add(Me.Txt_ShowPingIP)
        Me.Controls.Add(Me.Lbl_PC_IP2)
        Me.Controls.Add(Me.Btn_CurrentIP)
        Me.Controls.Add(Me.LstOutput_IP_TimeOut)
        Me.Controls.Add(Me.Txt_Scan_IP)
        Me.Controls.Add(Me.LstOutput_IP_ok)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Btn_Scan)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.ProgressBar_Scan)
        Me.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "Form_11_ScanIP_fast"
        Me.Text = "Scan IP"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents PictureBox5 As PictureBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Btn_Scan As Button
    Friend WithEvents Label6 As Label
    Friend WithEvents Timer1 As Timer
    Friend WithEvents LstOutput_IP_ok As ListBox
    Friend WithEvents BackgroundWorker2 As System.ComponentModel.BackgroundWorker
    Friend WithEvents Txt_Scan_IP As TextBox
    Friend WithEvents LstOutput_IP_TimeOut As ListBox
    Friend WithEvents Lbl_Current_IP As Label
    Friend WithEvents Lbl_PC_IP2 As Label
    Friend WithEvents Lbl_PC_IP3 As Label
    Friend WithEvents Btn_CurrentIP As Button
    Friend WithEvents Txt_ShowIPV4 As TextBox
    Friend WithEvents Txt_PingIP As TextBox
    Friend WithEvents Btn_pingIP As Button
    Friend WithEvents Txt_ShowPingIP As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Txt_Current_IP As TextBox
    Friend WithEvents Txt_IP_timeout As TextBox
    Friend WithEvents Txt_IP_ok As TextBox
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents ProgressBar_Scan As ProgressBar
    Friend WithEvents Label8 As Label
End Class
