<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form_12_Windows_tools
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage_Windows_tool = New System.Windows.Forms.TabPage()
        Me.Gp_funtion = New System.Windows.Forms.GroupBox()
        Me.Btn_comexp = New System.Windows.Forms.Button()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Btn_certmgr = New System.Windows.Forms.Button()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Btn_azman = New System.Windows.Forms.Button()
        Me.Btn_dxdiag = New System.Windows.Forms.Button()
        Me.Btn_lusrmgr_msc = New System.Windows.Forms.Button()
        Me.Btn_fsmgmt = New System.Windows.Forms.Button()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Btn_eudcedit = New System.Windows.Forms.Button()
        Me.Btn_diskmgmt_msc = New System.Windows.Forms.Button()
        Me.Btn_cleanmgr = New System.Windows.Forms.Button()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Btn_devmgmt_msc = New System.Windows.Forms.Button()
        Me.Btn_explorer = New System.Windows.Forms.Button()
        Me.Btn_compmgmt = New System.Windows.Forms.Button()
        Me.Btn_control = New System.Windows.Forms.Button()
        Me.Btn_calc = New System.Windows.Forms.Button()
        Me.Btn_appwiz = New System.Windows.Forms.Button()
        Me.Btn_charmap = New System.Windows.Forms.Button()
        Me.Btn_eventvwr = New System.Windows.Forms.Button()
        Me.Btn_inetcpl = New System.Windows.Forms.Button()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Btn_mobsync = New System.Windows.Forms.Button()
        Me.Btn_tpm = New System.Windows.Forms.Button()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Btn_TaskSchd_msc = New System.Windows.Forms.Button()
        Me.Btn_rstrui = New System.Windows.Forms.Button()
        Me.Btn_narrator = New System.Windows.Forms.Button()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Btn_mspaint = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Btn_OptionalFeatures = New System.Windows.Forms.Button()
        Me.Btn_osk = New System.Windows.Forms.Button()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Btn_msconfig = New System.Windows.Forms.Button()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Btn_notepad = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Btn_system = New System.Windows.Forms.Button()
        Me.Btn_services_msc = New System.Windows.Forms.Button()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Btn_resmon = New System.Windows.Forms.Button()
        Me.Btn_mmc = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Btn_Troubleshooting = New System.Windows.Forms.Button()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Btn_wmimgmt_msc = New System.Windows.Forms.Button()
        Me.Btn_taskmgr = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Btn_winver = New System.Windows.Forms.Button()
        Me.Btn_perfmon = New System.Windows.Forms.Button()
        Me.Btn_magnify = New System.Windows.Forms.Button()
        Me.Btn_regedt32 = New System.Windows.Forms.Button()
        Me.Btn_msinfo32 = New System.Windows.Forms.Button()
        Me.Btn_mstsc = New System.Windows.Forms.Button()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Btn_Wf = New System.Windows.Forms.Button()
        Me.Btn_wscui = New System.Windows.Forms.Button()
        Me.Btn_msra = New System.Windows.Forms.Button()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Btn_write = New System.Windows.Forms.Button()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Btn_regedit = New System.Windows.Forms.Button()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Txt_CMD_send = New System.Windows.Forms.TextBox()
        Me.Txt_CMD_receive = New System.Windows.Forms.TextBox()
        Me.Btn_only_CMD = New System.Windows.Forms.Button()
        Me.TabControl1.SuspendLayout()
        Me.TabPage_Windows_tool.SuspendLayout()
        Me.Gp_funtion.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage_Windows_tool)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.DrawMode = System.Windows.Forms.TabDrawMode.OwnerDrawFixed
        Me.TabControl1.Font = New System.Drawing.Font("Consolas", 12.0!)
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(707, 596)
        Me.TabControl1.TabIndex = 1
        '
        'TabPage_Windows_tool
        '
        Me.TabPage_Windows_tool.BackColor = System.Drawing.Color.DarkGray
        Me.TabPage_Windows_tool.Controls.Add(Me.Gp_funtion)
        Me.TabPage_Windows_tool.Font = New System.Drawing.Font("Consolas", 12.0!)
        Me.TabPage_Windows_tool.Location = New System.Drawing.Point(4, 28)
        Me.TabPage_Windows_tool.Name = "TabPage_Windows_tool"
        Me.TabPage_Windows_tool.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_Windows_tool.Size = New System.Drawing.Size(699, 504)
        Me.TabPage_Windows_tool.TabIndex = 0
        Me.TabPage_Windows_tool.Text = "Command _"
        '
        'Gp_funtion
        '
        Me.Gp_funtion.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Gp_funtion.BackColor = System.Drawing.Color.Silver
        Me.Gp_funtion.Controls.Add(Me.Btn_comexp)
        Me.Gp_funtion.Controls.Add(Me.Label29)
        Me.Gp_funtion.Controls.Add(Me.Btn_certmgr)
        Me.Gp_funtion.Controls.Add(Me.Label28)
        Me.Gp_funtion.Controls.Add(Me.Label22)
        Me.Gp_funtion.Controls.Add(Me.Btn_azman)
        Me.Gp_funtion.Controls.Add(Me.Btn_dxdiag)
        Me.Gp_funtion.Controls.Add(Me.Btn_lusrmgr_msc)
        Me.Gp_funtion.Controls.Add(Me.Btn_fsmgmt)
        Me.Gp_funtion.Controls.Add(Me.Label41)
        Me.Gp_funtion.Controls.Add(Me.Label40)
        Me.Gp_funtion.Controls.Add(Me.Label39)
        Me.Gp_funtion.Controls.Add(Me.Btn_eudcedit)
        Me.Gp_funtion.Controls.Add(Me.Btn_diskmgmt_msc)
        Me.Gp_funtion.Controls.Add(Me.Btn_cleanmgr)
        Me.Gp_funtion.Controls.Add(Me.Label36)
        Me.Gp_funtion.Controls.Add(Me.Label35)
        Me.Gp_funtion.Controls.Add(Me.Label32)
        Me.Gp_funtion.Controls.Add(Me.Btn_devmgmt_msc)
        Me.Gp_funtion.Controls.Add(Me.Btn_explorer)
        Me.Gp_funtion.Controls.Add(Me.Btn_compmgmt)
        Me.Gp_funtion.Controls.Add(Me.Btn_control)
        Me.Gp_funtion.Controls.Add(Me.Btn_calc)
        Me.Gp_funtion.Controls.Add(Me.Btn_appwiz)
        Me.Gp_funtion.Controls.Add(Me.Btn_charmap)
        Me.Gp_funtion.Controls.Add(Me.Btn_eventvwr)
        Me.Gp_funtion.Controls.Add(Me.Btn_inetcpl)
        Me.Gp_funtion.Controls.Add(Me.Label18)
        Me.Gp_funtion.Controls.Add(Me.Label17)
        Me.Gp_funtion.Controls.Add(Me.Label16)
        Me.Gp_funtion.Controls.Add(Me.Label14)
        Me.Gp_funtion.Controls.Add(Me.Label7)
        Me.Gp_funtion.Controls.Add(Me.Label5)
        Me.Gp_funtion.Controls.Add(Me.Label4)
        Me.Gp_funtion.Controls.Add(Me.Label3)
        Me.Gp_funtion.Controls.Add(Me.Label37)
        Me.Gp_funtion.Controls.Add(Me.Txt_CMD_receive)
        Me.Gp_funtion.Location = New System.Drawing.Point(0, 0)
        Me.Gp_funtion.Name = "Gp_funtion"
        Me.Gp_funtion.Size = New System.Drawing.Size(696, 561)
        Me.Gp_funtion.TabIndex = 110
        Me.Gp_funtion.TabStop = False
        '
        'Txt_CMD_receive
        '
        Me.Txt_CMD_receive.Font = New System.Drawing.Font("Consolas", 10.0!)
        Me.Txt_CMD_receive.Location = New System.Drawing.Point(6, 490)
        Me.Txt_CMD_receive.Multiline = True
        Me.Txt_CMD_receive.Name = "Txt_CMD_receive"
        Me.Txt_CMD_receive.ReadOnly = True
        Me.Txt_CMD_receive.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Txt_CMD_receive.Size = New System.Drawing.Size(684, 64)
        '
        'Btn_comexp
        '
        Me.Btn_comexp.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_comexp.Font = New System.Drawing.Font("Consolas", 12.0!)
        Me.Btn_comexp.Location = New System.Drawing.Point(166, 161)
        Me.Btn_comexp.Name = "Btn_comexp"
        Me.Btn_comexp.Size = New System.Drawing.Size(120, 27)
        Me.Btn_comexp.TabIndex = 171
        Me.Btn_comexp.Text = "Comexp"
        Me.Btn_comexp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_comexp.UseVisualStyleBackColor = False
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label29.Location = New System.Drawing.Point(104, 200)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(56, 18)
        Me.Label29.TabIndex = 172
        Me.Label29.Text = "控制台"
        '
        'Btn_certmgr
        '
        Me.Btn_certmgr.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_certmgr.Font = New System.Drawing.Font("Consolas", 12.0!)
        Me.Btn_certmgr.Location = New System.Drawing.Point(166, 127)
        Me.Btn_certmgr.Name = "Btn_certmgr"
        Me.Btn_certmgr.Size = New System.Drawing.Size(120, 27)
        Me.Btn_certmgr.TabIndex = 169
        Me.Btn_certmgr.Text = "Certmgr"
        Me.Btn_certmgr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_certmgr.UseVisualStyleBackColor = False
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label28.Location = New System.Drawing.Point(115, 131)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(45, 18)
        Me.Label28.TabIndex = 170
        Me.Label28.Text = "憑證"
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Label22.Location = New System.Drawing.Point(68, 67)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(92, 18)
        Me.Label22.TabIndex = 168
        Me.Label22.Text = "授權管理員"
        '
        'Btn_azman
        '
        Me.Btn_azman.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_azman.Font = New System.Drawing.Font("Consolas", 12.0!)
        Me.Btn_azman.Location = New System.Drawing.Point(166, 59)
        Me.Btn_azman.Name = "Btn_azman"
        Me.Btn_azman.Size = New System.Drawing.Size(120, 27)
        Me.Btn_azman.TabIndex = 167
        Me.Btn_azman.Text = "Azman"
        Me.Btn_azman.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_azman.UseVisualStyleBackColor = False
        '
        'Btn_dxdiag
        '
        Me.Btn_dxdiag.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_dxdiag.Font = New System.Drawing.Font("Consolas", 12.0!)
        Me.Btn_dxdiag.Location = New System.Drawing.Point(166, 399)
        Me.Btn_dxdiag.Name = "Btn_dxdiag"
        Me.Btn_dxdiag.Size = New System.Drawing.Size(120, 27)
        Me.Btn_dxdiag.TabIndex = 166
        Me.Btn_dxdiag.Text = "DirectX"
        Me.Btn_dxdiag.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_dxdiag.UseVisualStyleBackColor = False
        '
        'Btn_lusrmgr_msc
        '
        Me.Btn_lusrmgr_msc.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_lusrmgr_msc.Font = New System.Drawing.Font("Consolas", 12.0!)
        Me.Btn_lusrmgr_msc.Location = New System.Drawing.Point(493, 194)
        Me.Btn_lusrmgr_msc.Name = "Btn_lusrmgr_msc"
        Me.Btn_lusrmgr_msc.Size = New System.Drawing.Size(120, 27)
        Me.Btn_lusrmgr_msc.TabIndex = 134
        Me.Btn_lusrmgr_msc.Text = "Lusrmgr"
        Me.Btn_lusrmgr_msc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_lusrmgr_msc.UseVisualStyleBackColor = False
        '
        'Btn_fsmgmt
        '
        Me.Btn_fsmgmt.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_fsmgmt.Font = New System.Drawing.Font("Consolas", 12.0!)
        Me.Btn_fsmgmt.Location = New System.Drawing.Point(493, 126)
        Me.Btn_fsmgmt.Name = "Btn_fsmgmt"
        Me.Btn_fsmgmt.Size = New System.Drawing.Size(120, 27)
        Me.Btn_fsmgmt.TabIndex = 160
        Me.Btn_fsmgmt.Text = "Fsmgmt"
        Me.Btn_fsmgmt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_fsmgmt.UseVisualStyleBackColor = False
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Label41.Location = New System.Drawing.Point(35, 404)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(125, 16)
        Me.Label41.TabIndex = 164
        Me.Label41.Text = "DirectX 診斷工具"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Label40.Location = New System.Drawing.Point(352, 199)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(136, 16)
        Me.Label40.TabIndex = 163
        Me.Label40.Text = "本機使用者和群組"
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Label39.Location = New System.Drawing.Point(352, 131)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(146, 18)
        Me.Label39.TabIndex = 162
        Me.Label39.Text = "共用資料夾管理器"
        '
        'Btn_eudcedit
        '
        Me.Btn_eudcedit.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_eudcedit.Font = New System.Drawing.Font("Consolas", 12.0!)
        Me.Btn_eudcedit.Location = New System.Drawing.Point(493, 58)
        Me.Btn_eudcedit.Name = "Btn_eudcedit"
        Me.Btn_eudcedit.Size = New System.Drawing.Size(120, 27)
        Me.Btn_eudcedit.TabIndex = 147
        Me.Btn_eudcedit.Text = "Eudcedit"
        Me.Btn_eudcedit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_eudcedit.UseVisualStyleBackColor = False
        '
        'Btn_diskmgmt_msc
        '
        Me.Btn_diskmgmt_msc.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_diskmgmt_msc.Font = New System.Drawing.Font("Consolas", 12.0!)
        Me.Btn_diskmgmt_msc.Location = New System.Drawing.Point(166, 365)
        Me.Btn_diskmgmt_msc.Name = "Btn_diskmgmt_msc"
        Me.Btn_diskmgmt_msc.Size = New System.Drawing.Size(120, 27)
        Me.Btn_diskmgmt_msc.TabIndex = 144
        Me.Btn_diskmgmt_msc.Text = "Diskmgmt"
        Me.Btn_diskmgmt_msc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_diskmgmt_msc.UseVisualStyleBackColor = False
        '
        'Btn_cleanmgr
        '
        Me.Btn_cleanmgr.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_cleanmgr.Font = New System.Drawing.Font("Consolas", 12.0!)
        Me.Btn_cleanmgr.Location = New System.Drawing.Point(166, 263)
        Me.Btn_cleanmgr.Name = "Btn_cleanmgr"
        Me.Btn_cleanmgr.Size = New System.Drawing.Size(120, 27)
        Me.Btn_cleanmgr.TabIndex = 143
        Me.Btn_cleanmgr.Text = "Cleanmgr"
        Me.Btn_cleanmgr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_cleanmgr.UseVisualStyleBackColor = False
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label36.Location = New System.Drawing.Point(88, 369)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(72, 18)
        Me.Label36.TabIndex = 157
        Me.Label36.Text = "磁碟管理"
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label35.Location = New System.Drawing.Point(416, 63)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(72, 18)
        Me.Label35.TabIndex = 156
        Me.Label35.Text = "造字程式"
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label32.Location = New System.Drawing.Point(88, 268)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(72, 18)
        Me.Label32.TabIndex = 153
        Me.Label32.Text = "磁碟清理"
        '
        'Btn_devmgmt_msc
        '
        Me.Btn_devmgmt_msc.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_devmgmt_msc.Font = New System.Drawing.Font("Consolas", 12.0!)
        Me.Btn_devmgmt_msc.Location = New System.Drawing.Point(166, 331)
        Me.Btn_devmgmt_msc.Name = "Btn_devmgmt_msc"
        Me.Btn_devmgmt_msc.Size = New System.Drawing.Size(120, 27)
        Me.Btn_devmgmt_msc.TabIndex = 149
        Me.Btn_devmgmt_msc.Text = "Devmgmt"
        Me.Btn_devmgmt_msc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_devmgmt_msc.UseVisualStyleBackColor = False
        '
        'Btn_explorer
        '
        Me.Btn_explorer.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_explorer.Font = New System.Drawing.Font("Consolas", 12.0!)
        Me.Btn_explorer.Location = New System.Drawing.Point(493, 92)
        Me.Btn_explorer.Name = "Btn_explorer"
        Me.Btn_explorer.Size = New System.Drawing.Size(120, 27)
        Me.Btn_explorer.TabIndex = 97
        Me.Btn_explorer.Text = "Explorer"
        Me.Btn_explorer.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_explorer.UseVisualStyleBackColor = False
        '
        'Btn_compmgmt
        '
        Me.Btn_compmgmt.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_compmgmt.Font = New System.Drawing.Font("Consolas", 12.0!)
        Me.Btn_compmgmt.Location = New System.Drawing.Point(166, 229)
        Me.Btn_compmgmt.Name = "Btn_compmgmt"
        Me.Btn_compmgmt.Size = New System.Drawing.Size(120, 27)
        Me.Btn_compmgmt.TabIndex = 101
        Me.Btn_compmgmt.Text = "Compmgmt"
        Me.Btn_compmgmt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_compmgmt.UseVisualStyleBackColor = False
        '
        'Btn_control
        '
        Me.Btn_control.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_control.Font = New System.Drawing.Font("Consolas", 12.0!)
        Me.Btn_control.Location = New System.Drawing.Point(166, 195)
        Me.Btn_control.Name = "Btn_control"
        Me.Btn_control.Size = New System.Drawing.Size(120, 27)
        Me.Btn_control.TabIndex = 119
        Me.Btn_control.Text = "Control"
        Me.Btn_control.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_control.UseVisualStyleBackColor = False
        '
        'Btn_calc
        '
        Me.Btn_calc.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_calc.Font = New System.Drawing.Font("Consolas", 12.0!)
        Me.Btn_calc.Location = New System.Drawing.Point(166, 93)
        Me.Btn_calc.Name = "Btn_calc"
        Me.Btn_calc.Size = New System.Drawing.Size(120, 27)
        Me.Btn_calc.TabIndex = 99
        Me.Btn_calc.Text = "Calc"
        Me.Btn_calc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_calc.UseVisualStyleBackColor = False
        '
        'Btn_appwiz
        '
        Me.Btn_appwiz.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_appwiz.Font = New System.Drawing.Font("Consolas", 12.0!)
        Me.Btn_appwiz.Location = New System.Drawing.Point(166, 25)
        Me.Btn_appwiz.Name = "Btn_appwiz"
        Me.Btn_appwiz.Size = New System.Drawing.Size(120, 27)
        Me.Btn_appwiz.TabIndex = 124
        Me.Btn_appwiz.Text = "Appwiz"
        Me.Btn_appwiz.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_appwiz.UseVisualStyleBackColor = False
        '
        'Btn_charmap
        '
        Me.Btn_charmap.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_charmap.Font = New System.Drawing.Font("Consolas", 12.0!)
        Me.Btn_charmap.Location = New System.Drawing.Point(166, 297)
        Me.Btn_charmap.Name = "Btn_charmap"
        Me.Btn_charmap.Size = New System.Drawing.Size(120, 27)
        Me.Btn_charmap.TabIndex = 100
        Me.Btn_charmap.Text = "Charmap"
        Me.Btn_charmap.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_charmap.UseVisualStyleBackColor = False
        '
        'Btn_eventvwr
        '
        Me.Btn_eventvwr.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_eventvwr.Font = New System.Drawing.Font("Consolas", 12.0!)
        Me.Btn_eventvwr.Location = New System.Drawing.Point(493, 24)
        Me.Btn_eventvwr.Name = "Btn_eventvwr"
        Me.Btn_eventvwr.Size = New System.Drawing.Size(120, 27)
        Me.Btn_eventvwr.TabIndex = 136
        Me.Btn_eventvwr.Text = "Eventvwr"
        Me.Btn_eventvwr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_eventvwr.UseVisualStyleBackColor = False
        '
        'Btn_inetcpl
        '
        Me.Btn_inetcpl.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_inetcpl.Font = New System.Drawing.Font("Consolas", 12.0!)
        Me.Btn_inetcpl.Location = New System.Drawing.Point(493, 160)
        Me.Btn_inetcpl.Name = "Btn_inetcpl"
        Me.Btn_inetcpl.Size = New System.Drawing.Size(120, 27)
        Me.Btn_inetcpl.TabIndex = 135
        Me.Btn_inetcpl.Text = "Inetcpl"
        Me.Btn_inetcpl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_inetcpl.UseVisualStyleBackColor = False
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Label18.Location = New System.Drawing.Point(400, 29)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(88, 18)
        Me.Label18.TabIndex = 132
        Me.Label18.Text = "事件檢視器"
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Label17.Location = New System.Drawing.Point(384, 165)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(104, 18)
        Me.Label17.TabIndex = 131
        Me.Label17.Text = "網際網路內容"
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Label16.Location = New System.Drawing.Point(44, 32)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(125, 18)
        Me.Label16.TabIndex = 130
        Me.Label16.Text = "新增/移除 程式"
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label14.Location = New System.Drawing.Point(85, 165)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(83, 25)
        Me.Label14.TabIndex = 121
        Me.Label14.Text = "元件服務"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label7.Location = New System.Drawing.Point(416, 97)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(72, 18)
        Me.Label7.TabIndex = 113
        Me.Label7.Text = "檔案總管"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Label5.Location = New System.Drawing.Point(72, 302)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(88, 18)
        Me.Label5.TabIndex = 111
        Me.Label5.Text = "字元對應表"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label4.Location = New System.Drawing.Point(99, 98)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 18)
        Me.Label4.TabIndex = 110
        Me.Label4.Text = "計算機"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label3.Location = New System.Drawing.Point(88, 235)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 18)
        Me.Label3.TabIndex = 109
        Me.Label3.Text = "電腦管理"
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Label37.Location = New System.Drawing.Point(75, 337)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(99, 18)
        Me.Label37.TabIndex = 158
        Me.Label37.Text = "裝置管理員"
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Silver
        Me.TabPage1.Controls.Add(Me.Btn_mobsync)
        Me.TabPage1.Controls.Add(Me.Btn_tpm)
        Me.TabPage1.Controls.Add(Me.Label46)
        Me.TabPage1.Controls.Add(Me.Btn_TaskSchd_msc)
        Me.TabPage1.Controls.Add(Me.Btn_rstrui)
        Me.TabPage1.Controls.Add(Me.Btn_narrator)
        Me.TabPage1.Controls.Add(Me.Label25)
        Me.TabPage1.Controls.Add(Me.Label21)
        Me.TabPage1.Controls.Add(Me.Label31)
        Me.TabPage1.Controls.Add(Me.Label20)
        Me.TabPage1.Controls.Add(Me.Btn_mspaint)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Controls.Add(Me.Label11)
        Me.TabPage1.Controls.Add(Me.Label45)
        Me.TabPage1.Controls.Add(Me.Btn_OptionalFeatures)
        Me.TabPage1.Controls.Add(Me.Btn_osk)
        Me.TabPage1.Controls.Add(Me.Label30)
        Me.TabPage1.Controls.Add(Me.Btn_msconfig)
        Me.TabPage1.Controls.Add(Me.Label27)
        Me.TabPage1.Controls.Add(Me.Label47)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Btn_notepad)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.Btn_system)
        Me.TabPage1.Controls.Add(Me.Btn_services_msc)
        Me.TabPage1.Controls.Add(Me.Label38)
        Me.TabPage1.Controls.Add(Me.Label33)
        Me.TabPage1.Controls.Add(Me.Btn_resmon)
        Me.TabPage1.Controls.Add(Me.Btn_mmc)
        Me.TabPage1.Controls.Add(Me.Label12)
        Me.TabPage1.Controls.Add(Me.Btn_Troubleshooting)
        Me.TabPage1.Controls.Add(Me.Label42)
        Me.TabPage1.Controls.Add(Me.Btn_wmimgmt_msc)
        Me.TabPage1.Controls.Add(Me.Btn_taskmgr)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.Btn_winver)
        Me.TabPage1.Controls.Add(Me.Btn_perfmon)
        Me.TabPage1.Controls.Add(Me.Btn_magnify)
        Me.TabPage1.Controls.Add(Me.Btn_regedt32)
        Me.TabPage1.Controls.Add(Me.Btn_msinfo32)
        Me.TabPage1.Controls.Add(Me.Btn_mstsc)
        Me.TabPage1.Controls.Add(Me.Label34)
        Me.TabPage1.Controls.Add(Me.Btn_Wf)
        Me.TabPage1.Controls.Add(Me.Btn_wscui)
        Me.TabPage1.Controls.Add(Me.Btn_msra)
        Me.TabPage1.Controls.Add(Me.Label19)
        Me.TabPage1.Controls.Add(Me.Btn_write)
        Me.TabPage1.Controls.Add(Me.Label48)
        Me.TabPage1.Controls.Add(Me.Label23)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.Label43)
        Me.TabPage1.Controls.Add(Me.Label15)
        Me.TabPage1.Controls.Add(Me.Label44)
        Me.TabPage1.Controls.Add(Me.Label24)
        Me.TabPage1.Location = New System.Drawing.Point(4, 28)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(699, 504)
        Me.TabPage1.TabIndex = 2
        Me.TabPage1.Text = "Command __"
        '
        'Btn_mobsync
        '
        Me.Btn_mobsync.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_mobsync.Font = New System.Drawing.Font("Consolas", 12.0!)
        Me.Btn_mobsync.Location = New System.Drawing.Point(124, 48)
        Me.Btn_mobsync.Name = "Btn_mobsync"
        Me.Btn_mobsync.Size = New System.Drawing.Size(160, 27)
        Me.Btn_mobsync.TabIndex = 159
        Me.Btn_mobsync.Text = "Mobsync"
        Me.Btn_mobsync.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_mobsync.UseVisualStyleBackColor = False
        '
        'Btn_tpm
        '
        Me.Btn_tpm.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_tpm.Font = New System.Drawing.Font("Consolas", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_tpm.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_tpm.Location = New System.Drawing.Point(514, 279)
        Me.Btn_tpm.Name = "Btn_tpm"
        Me.Btn_tpm.Size = New System.Drawing.Size(160, 27)
        Me.Btn_tpm.TabIndex = 178
        Me.Btn_tpm.Text = "Tpm"
        Me.Btn_tpm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_tpm.UseVisualStyleBackColor = False
        '
        'Label46
        '
        Me.Label46.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label46.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label46.Location = New System.Drawing.Point(418, 184)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(91, 18)
        Me.Label46.TabIndex = 177
        Me.Label46.Text = "工作排程器"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Btn_TaskSchd_msc
        '
        Me.Btn_TaskSchd_msc.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_TaskSchd_msc.Font = New System.Drawing.Font("Consolas", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_TaskSchd_msc.Location = New System.Drawing.Point(514, 180)
        Me.Btn_TaskSchd_msc.Name = "Btn_TaskSchd_msc"
        Me.Btn_TaskSchd_msc.Size = New System.Drawing.Size(160, 27)
        Me.Btn_TaskSchd_msc.TabIndex = 176
        Me.Btn_TaskSchd_msc.Text = "TaskSchd"
        Me.Btn_TaskSchd_msc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_TaskSchd_msc.UseVisualStyleBackColor = False
        '
        'Btn_rstrui
        '
        Me.Btn_rstrui.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_rstrui.Font = New System.Drawing.Font("Consolas", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_rstrui.Location = New System.Drawing.Point(514, 81)
        Me.Btn_rstrui.Name = "Btn_rstrui"
        Me.Btn_rstrui.Size = New System.Drawing.Size(160, 27)
        Me.Btn_rstrui.TabIndex = 127
        Me.Btn_rstrui.Text = "Rstrui"
        Me.Btn_rstrui.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_rstrui.UseVisualStyleBackColor = False
        '
        'Btn_narrator
        '
        Me.Btn_narrator.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_narrator.Font = New System.Drawing.Font("Consolas", 12.0!)
        Me.Btn_narrator.Location = New System.Drawing.Point(124, 279)
        Me.Btn_narrator.Name = "Btn_narrator"
        Me.Btn_narrator.Size = New System.Drawing.Size(160, 27)
        Me.Btn_narrator.TabIndex = 145
        Me.Btn_narrator.Tag = ""
        Me.Btn_narrator.Text = "Narrator"
        Me.Btn_narrator.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_narrator.UseVisualStyleBackColor = False
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label25.Location = New System.Drawing.Point(437, 85)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(72, 18)
        Me.Label25.TabIndex = 139
        Me.Label25.Text = "系統還原"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label21.Location = New System.Drawing.Point(417, 52)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(92, 18)
        Me.Label21.TabIndex = 175
        Me.Label21.Text = "資源監視器"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label31.Location = New System.Drawing.Point(45, 282)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(72, 18)
        Me.Label31.TabIndex = 152
        Me.Label31.Text = "朗讀程式"
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label20.Location = New System.Drawing.Point(463, 151)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(46, 18)
        Me.Label20.TabIndex = 173
        Me.Label20.Text = "系統"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Btn_mspaint
        '
        Me.Btn_mspaint.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_mspaint.Font = New System.Drawing.Font("Consolas", 12.0!)
        Me.Btn_mspaint.Location = New System.Drawing.Point(124, 180)
        Me.Btn_mspaint.Name = "Btn_mspaint"
        Me.Btn_mspaint.Size = New System.Drawing.Size(160, 27)
        Me.Btn_mspaint.TabIndex = 107
        Me.Btn_mspaint.Text = "Mspaint"
        Me.Btn_mspaint.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_mspaint.UseVisualStyleBackColor = False
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Label10.Location = New System.Drawing.Point(421, 218)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(88, 18)
        Me.Label10.TabIndex = 116
        Me.Label10.Text = "工作管理員"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label11.Location = New System.Drawing.Point(61, 184)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(56, 18)
        Me.Label11.TabIndex = 117
        Me.Label11.Text = "小畫家"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label45.Location = New System.Drawing.Point(434, 317)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(75, 18)
        Me.Label45.TabIndex = 169
        Me.Label45.Text = "WMI 控制"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Btn_OptionalFeatures
        '
        Me.Btn_OptionalFeatures.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_OptionalFeatures.Font = New System.Drawing.Font("Consolas", 12.0!)
        Me.Btn_OptionalFeatures.Location = New System.Drawing.Point(124, 345)
        Me.Btn_OptionalFeatures.Name = "Btn_OptionalFeatures"
        Me.Btn_OptionalFeatures.Size = New System.Drawing.Size(160, 27)
        Me.Btn_OptionalFeatures.TabIndex = 104
        Me.Btn_OptionalFeatures.Text = "OptionalFeatures"
        Me.Btn_OptionalFeatures.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_OptionalFeatures.UseVisualStyleBackColor = False
        '
        'Btn_osk
        '
        Me.Btn_osk.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_osk.Font = New System.Drawing.Font("Consolas", 12.0!)
        Me.Btn_osk.Location = New System.Drawing.Point(124, 379)
        Me.Btn_osk.Name = "Btn_osk"
        Me.Btn_osk.Size = New System.Drawing.Size(160, 27)
        Me.Btn_osk.TabIndex = 104
        Me.Btn_osk.Text = "Osk "
        Me.Btn_osk.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_osk.UseVisualStyleBackColor = False
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label30.Location = New System.Drawing.Point(5, 339)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(114, 42)
        Me.Label30.TabIndex = 141
        Me.Label30.Text = "開啟或關閉 Windows 功能"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Btn_msconfig
        '
        Me.Btn_msconfig.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_msconfig.Font = New System.Drawing.Font("Consolas", 12.0!)
        Me.Btn_msconfig.Location = New System.Drawing.Point(124, 114)
        Me.Btn_msconfig.Name = "Btn_msconfig"
        Me.Btn_msconfig.Size = New System.Drawing.Size(160, 27)
        Me.Btn_msconfig.TabIndex = 146
        Me.Btn_msconfig.Text = "Msconfig"
        Me.Btn_msconfig.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_msconfig.UseVisualStyleBackColor = False
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label27.Location = New System.Drawing.Point(61, 385)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(56, 18)
        Me.Label27.TabIndex = 141
        Me.Label27.Text = "小鍵盤"
        '
        'Label47
        '
        Me.Label47.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label47.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label47.Location = New System.Drawing.Point(372, 280)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(137, 24)
        Me.Label47.TabIndex = 171
        Me.Label47.Text = "信賴平台模組管理"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(437, 249)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 18)
        Me.Label2.TabIndex = 171
        Me.Label2.Text = "疑難排解"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Btn_notepad
        '
        Me.Btn_notepad.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_notepad.Font = New System.Drawing.Font("Consolas", 12.0!)
        Me.Btn_notepad.Location = New System.Drawing.Point(124, 312)
        Me.Btn_notepad.Name = "Btn_notepad"
        Me.Btn_notepad.Size = New System.Drawing.Size(160, 27)
        Me.Btn_notepad.TabIndex = 98
        Me.Btn_notepad.Text = "Notepad"
        Me.Btn_notepad.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_notepad.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label6.Location = New System.Drawing.Point(61, 315)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 18)
        Me.Label6.TabIndex = 112
        Me.Label6.Text = "記事本"
        '
        'Btn_system
        '
        Me.Btn_system.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_system.Font = New System.Drawing.Font("Consolas", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_system.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_system.Location = New System.Drawing.Point(514, 147)
        Me.Btn_system.Name = "Btn_system"
        Me.Btn_system.Size = New System.Drawing.Size(160, 27)
        Me.Btn_system.TabIndex = 172
        Me.Btn_system.Text = "System"
        Me.Btn_system.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_system.UseVisualStyleBackColor = False
        '
        'Btn_services_msc
        '
        Me.Btn_services_msc.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_services_msc.Font = New System.Drawing.Font("Consolas", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_services_msc.Location = New System.Drawing.Point(514, 114)
        Me.Btn_services_msc.Name = "Btn_services_msc"
        Me.Btn_services_msc.Size = New System.Drawing.Size(160, 27)
        Me.Btn_services_msc.TabIndex = 142
        Me.Btn_services_msc.Text = "Services"
        Me.Btn_services_msc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_services_msc.UseVisualStyleBackColor = False
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label38.Location = New System.Drawing.Point(46, 53)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(81, 18)
        Me.Label38.TabIndex = 161
        Me.Label38.Text = "同步中心"
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label33.Location = New System.Drawing.Point(463, 118)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(46, 18)
        Me.Label33.TabIndex = 154
        Me.Label33.Text = "服務"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Btn_resmon
        '
        Me.Btn_resmon.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_resmon.Font = New System.Drawing.Font("Consolas", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_resmon.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_resmon.Location = New System.Drawing.Point(514, 48)
        Me.Btn_resmon.Name = "Btn_resmon"
        Me.Btn_resmon.Size = New System.Drawing.Size(160, 27)
        Me.Btn_resmon.TabIndex = 174
        Me.Btn_resmon.Text = "Resmon"
        Me.Btn_resmon.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_resmon.UseVisualStyleBackColor = False
        '
        'Btn_mmc
        '
        Me.Btn_mmc.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_mmc.Font = New System.Drawing.Font("Consolas", 12.0!)
        Me.Btn_mmc.Location = New System.Drawing.Point(124, 81)
        Me.Btn_mmc.Name = "Btn_mmc"
        Me.Btn_mmc.Size = New System.Drawing.Size(160, 27)
        Me.Btn_mmc.TabIndex = 106
        Me.Btn_mmc.Text = "Mmc"
        Me.Btn_mmc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_mmc.UseVisualStyleBackColor = False
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label12.Location = New System.Drawing.Point(61, 86)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(56, 18)
        Me.Label12.TabIndex = 118
        Me.Label12.Text = "主控台"
        '
        'Btn_Troubleshooting
        '
        Me.Btn_Troubleshooting.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_Troubleshooting.Font = New System.Drawing.Font("Consolas", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Troubleshooting.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_Troubleshooting.Location = New System.Drawing.Point(514, 246)
        Me.Btn_Troubleshooting.Name = "Btn_Troubleshooting"
        Me.Btn_Troubleshooting.Size = New System.Drawing.Size(160, 27)
        Me.Btn_Troubleshooting.TabIndex = 170
        Me.Btn_Troubleshooting.Text = "Troubleshooting"
        Me.Btn_Troubleshooting.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_Troubleshooting.UseVisualStyleBackColor = False
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label42.Location = New System.Drawing.Point(45, 119)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(72, 18)
        Me.Label42.TabIndex = 165
        Me.Label42.Text = "系統設定"
        '
        'Btn_wmimgmt_msc
        '
        Me.Btn_wmimgmt_msc.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_wmimgmt_msc.Font = New System.Drawing.Font("Consolas", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_wmimgmt_msc.Location = New System.Drawing.Point(514, 312)
        Me.Btn_wmimgmt_msc.Name = "Btn_wmimgmt_msc"
        Me.Btn_wmimgmt_msc.Size = New System.Drawing.Size(160, 27)
        Me.Btn_wmimgmt_msc.TabIndex = 105
        Me.Btn_wmimgmt_msc.Text = "Wmimgmt"
        Me.Btn_wmimgmt_msc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_wmimgmt_msc.UseVisualStyleBackColor = False
        '
        'Btn_taskmgr
        '
        Me.Btn_taskmgr.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_taskmgr.Font = New System.Drawing.Font("Consolas", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_taskmgr.Location = New System.Drawing.Point(514, 212)
        Me.Btn_taskmgr.Name = "Btn_taskmgr"
        Me.Btn_taskmgr.Size = New System.Drawing.Size(160, 27)
        Me.Btn_taskmgr.TabIndex = 103
        Me.Btn_taskmgr.Text = "Taskmgr"
        Me.Btn_taskmgr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_taskmgr.UseVisualStyleBackColor = False
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label9.Location = New System.Drawing.Point(437, 350)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(72, 18)
        Me.Label9.TabIndex = 115
        Me.Label9.Text = "系統版本"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Btn_winver
        '
        Me.Btn_winver.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_winver.Font = New System.Drawing.Font("Consolas", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_winver.Location = New System.Drawing.Point(514, 345)
        Me.Btn_winver.Name = "Btn_winver"
        Me.Btn_winver.Size = New System.Drawing.Size(160, 27)
        Me.Btn_winver.TabIndex = 102
        Me.Btn_winver.Text = "Winver"
        Me.Btn_winver.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_winver.UseVisualStyleBackColor = False
        '
        'Btn_perfmon
        '
        Me.Btn_perfmon.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_perfmon.Font = New System.Drawing.Font("Consolas", 12.0!)
        Me.Btn_perfmon.Location = New System.Drawing.Point(124, 411)
        Me.Btn_perfmon.Name = "Btn_perfmon"
        Me.Btn_perfmon.Size = New System.Drawing.Size(160, 27)
        Me.Btn_perfmon.TabIndex = 129
        Me.Btn_perfmon.Text = "Perfmon"
        Me.Btn_perfmon.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_perfmon.UseVisualStyleBackColor = False
        '
        'Btn_magnify
        '
        Me.Btn_magnify.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_magnify.Font = New System.Drawing.Font("Consolas", 12.0!)
        Me.Btn_magnify.Location = New System.Drawing.Point(124, 15)
        Me.Btn_magnify.Name = "Btn_magnify"
        Me.Btn_magnify.Size = New System.Drawing.Size(160, 27)
        Me.Btn_magnify.TabIndex = 151
        Me.Btn_magnify.Text = "Magnify"
        Me.Btn_magnify.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_magnify.UseVisualStyleBackColor = False
        '
        'Btn_regedt32
        '
        Me.Btn_regedt32.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_regedt32.Font = New System.Drawing.Font("Consolas", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_regedt32.Location = New System.Drawing.Point(514, 15)
        Me.Btn_regedt32.Name = "Btn_regedt32"
        Me.Btn_regedt32.Size = New System.Drawing.Size(160, 27)
        Me.Btn_regedt32.TabIndex = 148
        Me.Btn_regedt32.Text = "Regedt32"
        Me.Btn_regedt32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_regedt32.UseVisualStyleBackColor = False
        '
        'Btn_msinfo32
        '
        Me.Btn_msinfo32.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_msinfo32.Font = New System.Drawing.Font("Consolas", 12.0!)
        Me.Btn_msinfo32.Location = New System.Drawing.Point(124, 147)
        Me.Btn_msinfo32.Name = "Btn_msinfo32"
        Me.Btn_msinfo32.Size = New System.Drawing.Size(160, 27)
        Me.Btn_msinfo32.TabIndex = 122
        Me.Btn_msinfo32.Text = "Msinfo32"
        Me.Btn_msinfo32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_msinfo32.UseVisualStyleBackColor = False
        '
        'Btn_mstsc
        '
        Me.Btn_mstsc.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_mstsc.Font = New System.Drawing.Font("Consolas", 12.0!)
        Me.Btn_mstsc.Location = New System.Drawing.Point(124, 246)
        Me.Btn_mstsc.Name = "Btn_mstsc"
        Me.Btn_mstsc.Size = New System.Drawing.Size(160, 27)
        Me.Btn_mstsc.TabIndex = 150
        Me.Btn_mstsc.Text = "Mstsc"
        Me.Btn_mstsc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_mstsc.UseVisualStyleBackColor = False
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label34.Location = New System.Drawing.Point(61, 20)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(56, 18)
        Me.Label34.TabIndex = 155
        Me.Label34.Text = "放大鏡"
        '
        'Btn_Wf
        '
        Me.Btn_Wf.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_Wf.Font = New System.Drawing.Font("Consolas", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Wf.Location = New System.Drawing.Point(514, 444)
        Me.Btn_Wf.Name = "Btn_Wf"
        Me.Btn_Wf.Size = New System.Drawing.Size(160, 27)
        Me.Btn_Wf.TabIndex = 128
        Me.Btn_Wf.Text = "Wf"
        Me.Btn_Wf.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_Wf.UseVisualStyleBackColor = False
        '
        'Btn_wscui
        '
        Me.Btn_wscui.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_wscui.Font = New System.Drawing.Font("Consolas", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_wscui.Location = New System.Drawing.Point(514, 411)
        Me.Btn_wscui.Name = "Btn_wscui"
        Me.Btn_wscui.Size = New System.Drawing.Size(160, 27)
        Me.Btn_wscui.TabIndex = 128
        Me.Btn_wscui.Text = "Wscui"
        Me.Btn_wscui.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_wscui.UseVisualStyleBackColor = False
        '
        'Btn_msra
        '
        Me.Btn_msra.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_msra.Font = New System.Drawing.Font("Consolas", 12.0!)
        Me.Btn_msra.Location = New System.Drawing.Point(124, 213)
        Me.Btn_msra.Name = "Btn_msra"
        Me.Btn_msra.Size = New System.Drawing.Size(160, 27)
        Me.Btn_msra.TabIndex = 126
        Me.Btn_msra.Text = "Msra"
        Me.Btn_msra.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_msra.UseVisualStyleBackColor = False
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Label19.Location = New System.Drawing.Point(29, 417)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(88, 18)
        Me.Label19.TabIndex = 133
        Me.Label19.Text = "效能監視器"
        '
        'Btn_write
        '
        Me.Btn_write.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_write.Font = New System.Drawing.Font("Consolas", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_write.Location = New System.Drawing.Point(514, 378)
        Me.Btn_write.Name = "Btn_write"
        Me.Btn_write.Size = New System.Drawing.Size(160, 27)
        Me.Btn_write.TabIndex = 108
        Me.Btn_write.Text = "Wordpad"
        Me.Btn_write.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_write.UseVisualStyleBackColor = False
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label48.Location = New System.Drawing.Point(358, 438)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(151, 46)
        Me.Label48.TabIndex = 137
        Me.Label48.Text = "具有進階安全性的 Windows 防火牆"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label23.Location = New System.Drawing.Point(397, 414)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(112, 18)
        Me.Label23.TabIndex = 137
        Me.Label23.Text = "安全性與維護"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label8.Location = New System.Drawing.Point(436, 384)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(73, 18)
        Me.Label8.TabIndex = 114
        Me.Label8.Text = "Wordpad"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label43.Location = New System.Drawing.Point(45, 250)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(72, 18)
        Me.Label43.TabIndex = 167
        Me.Label43.Text = "遠端桌面"
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label15.Location = New System.Drawing.Point(45, 152)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(72, 18)
        Me.Label15.TabIndex = 123
        Me.Label15.Text = "系統資訊"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Label44.Location = New System.Drawing.Point(405, 21)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(104, 16)
        Me.Label44.TabIndex = 168
        Me.Label44.Text = "登錄編輯程式"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label24.Location = New System.Drawing.Point(45, 217)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(72, 18)
        Me.Label24.TabIndex = 138
        Me.Label24.Text = "遠端協助"
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.Silver
        Me.TabPage3.Controls.Add(Me.Btn_regedit)
        Me.TabPage3.Controls.Add(Me.Label13)
        Me.TabPage3.Controls.Add(Me.Label26)
        Me.TabPage3.Location = New System.Drawing.Point(4, 28)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(699, 504)
        Me.TabPage3.TabIndex = 3
        '
        'Btn_regedit
        '
        Me.Btn_regedit.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_regedit.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Btn_regedit.Location = New System.Drawing.Point(190, 432)
        Me.Btn_regedit.Name = "Btn_regedit"
        Me.Btn_regedit.Size = New System.Drawing.Size(90, 28)
        Me.Btn_regedit.TabIndex = 125
        Me.Btn_regedit.Text = "regedit"
        Me.Btn_regedit.UseVisualStyleBackColor = False
        Me.Btn_regedit.Visible = False
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label13.Location = New System.Drawing.Point(112, 434)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(72, 18)
        Me.Label13.TabIndex = 120
        Me.Label13.Text = "登錄編輯"
        Me.Label13.Visible = False
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label26.Location = New System.Drawing.Point(128, 385)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(56, 18)
        Me.Label26.TabIndex = 140
        Me.Label26.Text = "剪貼簿"
        Me.Label26.Visible = False
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.Silver
        Me.TabPage2.Controls.Add(Me.Label1)
        Me.TabPage2.Controls.Add(Me.Txt_CMD_send)
        Me.TabPage2.Controls.Add(Me.Btn_only_CMD)
        Me.TabPage2.Font = New System.Drawing.Font("Consolas", 12.0!)
        Me.TabPage2.Location = New System.Drawing.Point(4, 28)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(699, 504)
        Me.TabPage2.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Label1.Location = New System.Drawing.Point(13, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(58, 16)
        Me.Label1.TabIndex = 114
        Me.Label1.Text = "Key in :"
        Me.Label1.Visible = False
        '
        'Txt_CMD_send
        '
        Me.Txt_CMD_send.BackColor = System.Drawing.Color.White
        Me.Txt_CMD_send.Font = New System.Drawing.Font("Consolas", 12.0!)
        Me.Txt_CMD_send.ForeColor = System.Drawing.Color.Black
        Me.Txt_CMD_send.Location = New System.Drawing.Point(77, 6)
        Me.Txt_CMD_send.Name = "Txt_CMD_send"
        Me.Txt_CMD_send.Size = New System.Drawing.Size(527, 26)
        Me.Txt_CMD_send.TabIndex = 113
        Me.Txt_CMD_send.Visible = False
        '
        'Btn_only_CMD
        '
        Me.Btn_only_CMD.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_only_CMD.Font = New System.Drawing.Font("Consolas", 12.0!)
        Me.Btn_only_CMD.Location = New System.Drawing.Point(620, 5)
        Me.Btn_only_CMD.Name = "Btn_only_CMD"
        Me.Btn_only_CMD.Size = New System.Drawing.Size(73, 27)
        Me.Btn_only_CMD.TabIndex = 112
        Me.Btn_only_CMD.Text = "Send"
        Me.Btn_only_CMD.UseVisualStyleBackColor = False
        Me.Btn_only_CMD.Visible = False
        '
        'Form_12_Windows_tools
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(714, 601)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "Form_12_Windows_tools"
        Me.Text = "Windows_tools"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage_Windows_tool.ResumeLayout(False)
        Me.Gp_funtion.ResumeLayout(False)
        Me.Gp_funtion.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage_Windows_tool As TabPage
    Friend WithEvents Gp_funtion As GroupBox
    Friend WithEvents Label21 As Label
    Friend WithEvents Btn_resmon As Button
    Friend WithEvents Label20 As Label
    Friend WithEvents Btn_system As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents Btn_Troubleshooting As Button
    Friend WithEvents Btn_rstrui As Button
    Friend WithEvents Label45 As Label
    Friend WithEvents Btn_mstsc As Button
    Friend WithEvents Label44 As Label
    Friend WithEvents Label43 As Label
    Friend WithEvents Btn_dxdiag As Button
    Friend WithEvents Btn_lusrmgr_msc As Button
    Friend WithEvents Btn_fsmgmt As Button
    Friend WithEvents Label41 As Label
    Friend WithEvents Label40 As Label
    Friend WithEvents Label39 As Label
    Friend WithEvents Btn_mobsync As Button
    Friend WithEvents Btn_eudcedit As Button
    Friend WithEvents Btn_narrator As Button
    Friend WithEvents Btn_diskmgmt_msc As Button
    Friend WithEvents Btn_cleanmgr As Button
    Friend WithEvents Label36 As Label
    Friend WithEvents Label35 As Label
    Friend WithEvents Label34 As Label
    Friend WithEvents Label33 As Label
    Friend WithEvents Label32 As Label
    Friend WithEvents Label31 As Label
    Friend WithEvents Btn_magnify As Button
    Friend WithEvents Btn_devmgmt_msc As Button
    Friend WithEvents Btn_regedt32 As Button
    Friend WithEvents Btn_msconfig As Button
    Friend WithEvents Btn_msinfo32 As Button
    Friend WithEvents Btn_explorer As Button
    Friend WithEvents Btn_write As Button
    Friend WithEvents Btn_compmgmt As Button
    Friend WithEvents Btn_winver As Button
    Friend WithEvents Btn_wscui As Button
    Friend WithEvents Btn_msra As Button
    Friend WithEvents Btn_regedit As Button
    Friend WithEvents Btn_control As Button
    Friend WithEvents Btn_notepad As Button
    Friend WithEvents Btn_mspaint As Button
    Friend WithEvents Btn_calc As Button
    Friend WithEvents Btn_mmc As Button
    Friend WithEvents Btn_osk As Button
    Friend WithEvents Btn_services_msc As Button
    Friend WithEvents Btn_appwiz As Button
    Friend WithEvents Btn_charmap As Button
    Friend WithEvents Btn_taskmgr As Button
    Friend WithEvents Label27 As Label
    Friend WithEvents Label26 As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents Label24 As Label
    Friend WithEvents Label23 As Label
    Friend WithEvents Btn_eventvwr As Button
    Friend WithEvents Btn_wmimgmt_msc As Button
    Friend WithEvents Btn_inetcpl As Button
    Friend WithEvents Label19 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents Btn_perfmon As Button
    Friend WithEvents Label15 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label37 As Label
    Friend WithEvents Label38 As Label
    Friend WithEvents Label42 As Label
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents Label1 As Label
    Friend WithEvents Txt_CMD_send As TextBox
    Friend WithEvents Txt_CMD_receive As TextBox
    Friend WithEvents Btn_only_CMD As Button
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents Label22 As Label
    Friend WithEvents Btn_azman As Button
    Friend WithEvents Btn_comexp As Button
    Friend WithEvents Label29 As Label
    Friend WithEvents Btn_certmgr As Button
    Friend WithEvents Label28 As Label
    Friend WithEvents Btn_OptionalFeatures As Button
    Friend WithEvents Label30 As Label
    Friend WithEvents Label46 As Label
    Friend WithEvents Btn_TaskSchd_msc As Button
    Friend WithEvents Btn_tpm As Button
    Friend WithEvents Label47 As Label
    Friend WithEvents Btn_Wf As Button
    Friend WithEvents Label48 As Label
End Class
