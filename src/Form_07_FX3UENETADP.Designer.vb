Partial Class Form_07_FX3UENETADP
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_07_FX3UENETADP))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Txt_IP = New System.Windows.Forms.TextBox()
        Me.TxtRxResponse_D = New System.Windows.Forms.TextBox()
        Me.LstOutput_D = New System.Windows.Forms.ListBox()
        Me.Btn_Read_D = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage_PIC1 = New System.Windows.Forms.TabPage()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TabPage_PIC2 = New System.Windows.Forms.TabPage()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.TabPage1_D = New System.Windows.Forms.TabPage()
        Me.DGV_D = New System.Windows.Forms.DataGridView()
        Me.DGV_D_straight = New System.Windows.Forms.DataGridView()
        Me.GroupBox_Write_D = New System.Windows.Forms.GroupBox()
        Me.RdBtn_write_D_2word = New System.Windows.Forms.RadioButton()
        Me.RdBtn_write_D_1word = New System.Windows.Forms.RadioButton()
        Me.Btn_Write_D = New System.Windows.Forms.Button()
        Me.lbl_write_D_value_2word = New System.Windows.Forms.Label()
        Me.NumUD_value_D_1word = New System.Windows.Forms.NumericUpDown()
        Me.NumUD_value_D_2word = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lbl_write_D_value_1word = New System.Windows.Forms.Label()
        Me.NumUD_Address_Write_D = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Lbl_Address_D = New System.Windows.Forms.Label()
        Me.Label_D_address = New System.Windows.Forms.Label()
        Me.Btn_clear_DGV_D = New System.Windows.Forms.Button()
        Me.NumUD_Address_D = New System.Windows.Forms.NumericUpDown()
        Me.TabPage_D8000 = New System.Windows.Forms.TabPage()
        Me.Lbl_Address_D8000 = New System.Windows.Forms.Label()
        Me.DGV_D8000 = New System.Windows.Forms.DataGridView()
        Me.Btn_clear_DGV_D8000 = New System.Windows.Forms.Button()
        Me.NumUD_Address_D8000 = New System.Windows.Forms.NumericUpDown()
        Me.Btn_Read_D8000 = New System.Windows.Forms.Button()
        Me.LstOutput_D8000 = New System.Windows.Forms.ListBox()
        Me.TxtRxResponse_D8000 = New System.Windows.Forms.TextBox()
        Me.TabPage_R = New System.Windows.Forms.TabPage()
        Me.DGV_R = New System.Windows.Forms.DataGridView()
        Me.DGV_R_straight = New System.Windows.Forms.DataGridView()
        Me.Lbl_Address_R = New System.Windows.Forms.Label()
        Me.GroupBox_R = New System.Windows.Forms.GroupBox()
        Me.RdBtn_write_R_2word = New System.Windows.Forms.RadioButton()
        Me.RdBtn_write_R_1word = New System.Windows.Forms.RadioButton()
        Me.Btn_Write_R = New System.Windows.Forms.Button()
        Me.lbl_write_R_value_2word = New System.Windows.Forms.Label()
        Me.NumUD_value_R_1word = New System.Windows.Forms.NumericUpDown()
        Me.NumUD_value_R_2word = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lbl_write_R_value_1word = New System.Windows.Forms.Label()
        Me.NumUD_Address_Write_R = New System.Windows.Forms.NumericUpDown()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Btn_clear_DGV_R = New System.Windows.Forms.Button()
        Me.NumUD_Address_R = New System.Windows.Forms.NumericUpDown()
        Me.Btn_Read_R = New System.Windows.Forms.Button()
        Me.LstOutput_R = New System.Windows.Forms.ListBox()
        Me.TxtRxResponse_R = New System.Windows.Forms.TextBox()
        Me.TabPage_TN = New System.Windows.Forms.TabPage()
        Me.Lbl_Address_TN = New System.Windows.Forms.Label()
        Me.Btn_clear_DGV_TN = New System.Windows.Forms.Button()
        Me.DGV_TN = New System.Windows.Forms.DataGridView()
        Me.NumUD_Address_TN = New System.Windows.Forms.NumericUpDown()
        Me.Btn_Read_TN = New System.Windows.Forms.Button()
        Me.LstOutput_TN = New System.Windows.Forms.ListBox()
        Me.TxtRxResponse_TN = New System.Windows.Forms.TextBox()
        Me.TabPage_CN = New System.Windows.Forms.TabPage()
        Me.Lbl_Address_CN = New System.Windows.Forms.Label()
        Me.Btn_clear_DGV_CN = New System.Windows.Forms.Button()
        Me.DGV_CN = New System.Windows.Forms.DataGridView()
        Me.NumUD_Address_CN = New System.Windows.Forms.NumericUpDown()
        Me.Btn_Read_CN = New System.Windows.Forms.Button()
        Me.LstOutput_CN = New System.Windows.Forms.ListBox()
        Me.TxtRxResponse_CN = New System.Windows.Forms.TextBox()
        Me.TabPage_CN200 = New System.Windows.Forms.TabPage()
        Me.Lbl_Address_CN200 = New System.Windows.Forms.Label()
        Me.Btn_clear_DGV_CN200 = New System.Windows.Forms.Button()
        Me.DGV_CN200 = New System.Windows.Forms.DataGridView()
        Me.NumUD_Address_CN200 = New System.Windows.Forms.NumericUpDown()
        Me.Btn_Read_CN200 = New System.Windows.Forms.Button()
        Me.LstOutput_CN200 = New System.Windows.Forms.ListBox()
        Me.TxtRxResponse_CN200 = New System.Windows.Forms.TextBox()
        Me.TabPage_X = New System.Windows.Forms.TabPage()
        Me.Lbl_Address_X = New System.Windows.Forms.Label()
        Me.Btn_clear_DGV_X = New System.Windows.Forms.Button()
        Me.DGV_X = New System.Windows.Forms.DataGridView()
        Me.NumUD_Address_X = New System.Windows.Forms.NumericUpDown()
        Me.Btn_Read_X = New System.Windows.Forms.Button()
        Me.LstOutput_X = New System.Windows.Forms.ListBox()
        Me.TxtRxResponse_X = New System.Windows.Forms.TextBox()
        Me.TabPage_Y = New System.Windows.Forms.TabPage()
        Me.Lbl_Address_Y = New System.Windows.Forms.Label()
        Me.Btn_clear_DGV_Y = New System.Windows.Forms.Button()
        Me.DGV_Y = New System.Windows.Forms.DataGridView()
        Me.NumUD_Address_Y = New System.Windows.Forms.NumericUpDown()
        Me.Btn_Read_Y = New System.Windows.Forms.Button()
        Me.LstOutput_Y = New System.Windows.Forms.ListBox()
        Me.TxtRxResponse_Y = New System.Windows.Forms.TextBox()
        Me.TabPage_M = New System.Windows.Forms.TabPage()
        Me.Btn_Write_M_OFF = New System.Windows.Forms.Button()
        Me.Btn_Write_M_ON = New System.Windows.Forms.Button()
        Me.Lbl_Address_M = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Btn_clear_DGV_M = New System.Windows.Forms.Button()
        Me.NumUD_Address_Write_M = New System.Windows.Forms.NumericUpDown()
        Me.DGV_M = New System.Windows.Forms.DataGridView()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.NumUD_Address_M = New System.Windows.Forms.NumericUpDown()
        Me.Btn_Read_M = New System.Windows.Forms.Button()
        Me.LstOutput_M = New System.Windows.Forms.ListBox()
        Me.TxtRxResponse_M = New System.Windows.Forms.TextBox()
        Me.TabPage_M8000 = New System.Windows.Forms.TabPage()
        Me.Lbl_Address_M8000 = New System.Windows.Forms.Label()
        Me.Btn_clear_DGV_M8000 = New System.Windows.Forms.Button()
        Me.DGV_M8000 = New System.Windows.Forms.DataGridView()
        Me.NumUD_Address_M8000 = New System.Windows.Forms.NumericUpDown()
        Me.Btn_Read_M8000 = New System.Windows.Forms.Button()
        Me.LstOutput_M8000 = New System.Windows.Forms.ListBox()
        Me.TxtRxResponse_M8000 = New System.Windows.Forms.TextBox()
        Me.TabPage_PLC_type = New System.Windows.Forms.TabPage()
        Me.TxtRxResponse_RUN_STOP = New System.Windows.Forms.TextBox()
        Me.Txt_Send_STOP = New System.Windows.Forms.TextBox()
        Me.Txt_Send_RUN = New System.Windows.Forms.TextBox()
        Me.Btn_Stop = New System.Windows.Forms.Button()
        Me.Btn_Run = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.Btn_Read_PLCtype = New System.Windows.Forms.Button()
        Me.LstOutput_PLCtype = New System.Windows.Forms.ListBox()
        Me.TxtRxResponse_PLCtype = New System.Windows.Forms.TextBox()
        Me.TabPage_TS = New System.Windows.Forms.TabPage()
        Me.Lbl_Address_TS = New System.Windows.Forms.Label()
        Me.Btn_clear_DGV_TS = New System.Windows.Forms.Button()
        Me.DGV_TS = New System.Windows.Forms.DataGridView()
        Me.NumUD_Address_TS = New System.Windows.Forms.NumericUpDown()
        Me.Btn_Read_TS = New System.Windows.Forms.Button()
        Me.LstOutput_TS = New System.Windows.Forms.ListBox()
        Me.TxtRxResponse_TS = New System.Windows.Forms.TextBox()
        Me.TabPage_CS = New System.Windows.Forms.TabPage()
        Me.Lbl_Address_CS = New System.Windows.Forms.Label()
        Me.Btn_clear_DGV_CS = New System.Windows.Forms.Button()
        Me.DGV_CS = New System.Windows.Forms.DataGridView()
        Me.NumUD_Address_CS = New System.Windows.Forms.NumericUpDown()
        Me.Btn_Read_CS = New System.Windows.Forms.Button()
        Me.LstOutput_CS = New System.Windows.Forms.ListBox()
        Me.TxtRxResponse_CS = New System.Windows.Forms.TextBox()
        Me.TabPage_S = New System.Windows.Forms.TabPage()
        Me.Btn_Read_S = New System.Windows.Forms.Button()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.NumUD_PortNum = New System.Windows.Forms.NumericUpDown()
        Me.GpBox_Select_FX = New System.Windows.Forms.GroupBox()
        Me.RdBtn_FX3S = New System.Windows.Forms.RadioButton()
        Me.RdBtn_FX3G = New System.Windows.Forms.RadioButton()
        Me.RdBtn_FX3U = New System.Windows.Forms.RadioButton()
        Me.TabControl1.SuspendLayout()
        Me.TabPage_PIC1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage_PIC2.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1_D.SuspendLayout()
        CType(Me.DGV_D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGV_D_straight, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_Write_D.SuspendLayout()
        CType(Me.NumUD_value_D_1word, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumUD_value_D_2word, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumUD_Address_Write_D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumUD_Address_D, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage_D8000.SuspendLayout()
        CType(Me.DGV_D8000, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumUD_Address_D8000, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage_R.SuspendLayout()
        CType(Me.DGV_R, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGV_R_straight, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_R.SuspendLayout()
        CType(Me.NumUD_value_R_1word, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumUD_value_R_2word, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumUD_Address_Write_R, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumUD_Address_R, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage_TN.SuspendLayout()
        CType(Me.DGV_TN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumUD_Address_TN, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage_CN.SuspendLayout()
        CType(Me.DGV_CN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumUD_Address_CN, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage_CN200.SuspendLayout()
        CType(Me.DGV_CN200, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumUD_Address_CN200, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage_X.SuspendLayout()
        CType(Me.DGV_X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumUD_Address_X, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage_Y.SuspendLayout()
        CType(Me.DGV_Y, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumUD_Address_Y, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage_M.SuspendLayout()
        CType(Me.NumUD_Address_Write_M, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGV_M, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumUD_Address_M, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage_M8000.SuspendLayout()
        CType(Me.DGV_M8000, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumUD_Address_M8000, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage_PLC_type.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage_TS.SuspendLayout()
        CType(Me.DGV_TS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumUD_Address_TS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage_CS.SuspendLayout()
        CType(Me.DGV_CS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumUD_Address_CS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage_S.SuspendLayout()
        CType(Me.NumUD_PortNum, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GpBox_Select_FX.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Silver
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(175, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(32, 16)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "Port"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Silver
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(10, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(20, 16)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "IP"
        '
        'Txt_IP
        '
        Me.Txt_IP.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_IP.Location = New System.Drawing.Point(35, 15)
        Me.Txt_IP.Name = "Txt_IP"
        Me.Txt_IP.Size = New System.Drawing.Size(130, 26)
        Me.Txt_IP.TabIndex = 10
        Me.Txt_IP.Text = "192.168.1.250"
        '
        'TxtRxResponse_D
        '
        Me.TxtRxResponse_D.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtRxResponse_D.Location = New System.Drawing.Point(10, 40)
        Me.TxtRxResponse_D.Name = "TxtRxResponse_D"
        Me.TxtRxResponse_D.Size = New System.Drawing.Size(600, 22)
        Me.TxtRxResponse_D.TabIndex = 9
        '
        'LstOutput_D
        '
        Me.LstOutput_D.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LstOutput_D.FormattingEnabled = True
        Me.LstOutput_D.ItemHeight = 16
        Me.LstOutput_D.Location = New System.Drawing.Point(200, 10)
        Me.LstOutput_D.Margin = New System.Windows.Forms.Padding(4)
        Me.LstOutput_D.Name = "LstOutput_D"
        Me.LstOutput_D.Size = New System.Drawing.Size(410, 20)
        Me.LstOutput_D.TabIndex = 8
        Me.LstOutput_D.Visible = False
        '
        'Btn_Read_D
        '
        Me.Btn_Read_D.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Read_D.Location = New System.Drawing.Point(10, 10)
        Me.Btn_Read_D.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_Read_D.Name = "Btn_Read_D"
        Me.Btn_Read_D.Size = New System.Drawing.Size(90, 25)
        Me.Btn_Read_D.TabIndex = 7
        Me.Btn_Read_D.Text = "Read  D"
        Me.Btn_Read_D.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage_PIC1)
        Me.TabControl1.Controls.Add(Me.TabPage_PIC2)
        Me.TabControl1.Controls.Add(Me.TabPage1_D)
        Me.TabControl1.Controls.Add(Me.TabPage_D8000)
        Me.TabControl1.Controls.Add(Me.TabPage_R)
        Me.TabControl1.Controls.Add(Me.TabPage_TN)
        Me.TabControl1.Controls.Add(Me.TabPage_CN)
        Me.TabControl1.Controls.Add(Me.TabPage_CN200)
        Me.TabControl1.Controls.Add(Me.TabPage_X)
        Me.TabControl1.Controls.Add(Me.TabPage_Y)
        Me.TabControl1.Controls.Add(Me.TabPage_M)
        Me.TabControl1.Controls.Add(Me.TabPage_M8000)
        Me.TabControl1.Controls.Add(Me.TabPage_PLC_type)
        Me.TabControl1.Controls.Add(Me.TabPage_TS)
        Me.TabControl1.Controls.Add(Me.TabPage_CS)
        Me.TabControl1.Controls.Add(Me.TabPage_S)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.DrawMode = System.Windows.Forms.TabDrawMode.OwnerDrawFixed
        Me.TabControl1.Location = New System.Drawing.Point(1, 50)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(650, 480)
        Me.TabControl1.TabIndex = 14
        '
        'TabPage_PIC1
        '
        Me.TabPage_PIC1.Controls.Add(Me.PictureBox1)
        Me.TabPage_PIC1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_PIC1.Name = "TabPage_PIC1"
        Me.TabPage_PIC1.Size = New System.Drawing.Size(642, 454)
        Me.TabPage_PIC1.TabIndex = 10
        Me.TabPage_PIC1.Text = "Set 1"
        Me.TabPage_PIC1.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.FX3U_ENET_ADP_Set_PIC11
        Me.PictureBox1.InitialImage = Nothing
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(648, 462)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'TabPage_PIC2
        '
        Me.TabPage_PIC2.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_PIC2.Controls.Add(Me.PictureBox2)
        Me.TabPage_PIC2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_PIC2.Name = "TabPage_PIC2"
        Me.TabPage_PIC2.Size = New System.Drawing.Size(642, 454)
        Me.TabPage_PIC2.TabIndex = 11
        Me.TabPage_PIC2.Text = "Set 2"
        '
        'PictureBox2
        '
        Me.PictureBox2.ErrorImage = Nothing
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.InitialImage = Nothing
        Me.PictureBox2.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(519, 249)
        Me.PictureBox2.TabIndex = 0
        Me.PictureBox2.TabStop = False
        '
        'TabPage1_D
        '
        Me.TabPage1_D.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage1_D.Controls.Add(Me.DGV_D)
        Me.TabPage1_D.Controls.Add(Me.DGV_D_straight)
        Me.TabPage1_D.Controls.Add(Me.GroupBox_Write_D)
        Me.TabPage1_D.Controls.Add(Me.Lbl_Address_D)
        Me.TabPage1_D.Controls.Add(Me.Label_D_address)
        Me.TabPage1_D.Controls.Add(Me.Btn_clear_DGV_D)
        Me.TabPage1_D.Controls.Add(Me.NumUD_Address_D)
        Me.TabPage1_D.Controls.Add(Me.Btn_Read_D)
        Me.TabPage1_D.Controls.Add(Me.LstOutput_D)
        Me.TabPage1_D.Controls.Add(Me.TxtRxResponse_D)
        Me.TabPage1_D.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1_D.Name = "TabPage1_D"
        Me.TabPage1_D.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1_D.Size = New System.Drawing.Size(642, 454)
        Me.TabPage1_D.TabIndex = 0
        Me.TabPage1_D.Text = "D"
        '
        'DGV_D
        '
        Me.DGV_D.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_D.DefaultCellStyle = DataGridViewCellStyle1
        Me.DGV_D.Location = New System.Drawing.Point(10, 436)
        Me.DGV_D.Name = "DGV_D"
        Me.DGV_D.RowTemplate.Height = 24
        Me.DGV_D.Size = New System.Drawing.Size(600, 100)
        Me.DGV_D.TabIndex = 21
        Me.DGV_D.Visible = False
        '
        'DGV_D_straight
        '
        Me.DGV_D_straight.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_D_straight.DefaultCellStyle = DataGridViewCellStyle2
        Me.DGV_D_straight.Location = New System.Drawing.Point(10, 70)
        Me.DGV_D_straight.Name = "DGV_D_straight"
        Me.DGV_D_straight.RowTemplate.Height = 24
        Me.DGV_D_straight.Size = New System.Drawing.Size(600, 250)
        Me.DGV_D_straight.TabIndex = 33
        '
        'GroupBox_Write_D
        '
        Me.GroupBox_Write_D.Controls.Add(Me.RdBtn_write_D_2word)
        Me.GroupBox_Write_D.Controls.Add(Me.RdBtn_write_D_1word)
        Me.GroupBox_Write_D.Controls.Add(Me.Btn_Write_D)
        Me.GroupBox_Write_D.Controls.Add(Me.lbl_write_D_value_2word)
        Me.GroupBox_Write_D.Controls.Add(Me.NumUD_value_D_1word)
        Me.GroupBox_Write_D.Controls.Add(Me.NumUD_value_D_2word)
        Me.GroupBox_Write_D.Controls.Add(Me.Label3)
        Me.GroupBox_Write_D.Controls.Add(Me.lbl_write_D_value_1word)
        Me.GroupBox_Write_D.Controls.Add(Me.NumUD_Address_Write_D)
        Me.GroupBox_Write_D.Controls.Add(Me.Label4)
        Me.GroupBox_Write_D.Location = New System.Drawing.Point(10, 330)
        Me.GroupBox_Write_D.Name = "GroupBox_Write_D"
        Me.GroupBox_Write_D.Size = New System.Drawing.Size(600, 100)
        Me.GroupBox_Write_D.TabIndex = 32
        Me.GroupBox_Write_D.TabStop = False
        '
        'RdBtn_write_D_2word
        '
        Me.RdBtn_write_D_2word.AutoSize = True
        Me.RdBtn_write_D_2word.Location = New System.Drawing.Point(330, 67)
        Me.RdBtn_write_D_2word.Name = "RdBtn_write_D_2word"
        Me.RdBtn_write_D_2word.Size = New System.Drawing.Size(56, 16)
        Me.RdBtn_write_D_2word.TabIndex = 33
        Me.RdBtn_write_D_2word.Text = "2 word"
        Me.RdBtn_write_D_2word.UseVisualStyleBackColor = True
        '
        'RdBtn_write_D_1word
        '
        Me.RdBtn_write_D_1word.AutoSize = True
        Me.RdBtn_write_D_1word.Checked = True
        Me.RdBtn_write_D_1word.Location = New System.Drawing.Point(330, 43)
        Me.RdBtn_write_D_1word.Name = "RdBtn_write_D_1word"
        Me.RdBtn_write_D_1word.Size = New System.Drawing.Size(56, 16)
        Me.RdBtn_write_D_1word.TabIndex = 32
        Me.RdBtn_write_D_1word.TabStop = True
        Me.RdBtn_write_D_1word.Text = "1 word"
        Me.RdBtn_write_D_1word.UseVisualStyleBackColor = True
        '
        'Btn_Write_D
        '
        Me.Btn_Write_D.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Write_D.Location = New System.Drawing.Point(10, 50)
        Me.Btn_Write_D.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_Write_D.Name = "Btn_Write_D"
        Me.Btn_Write_D.Size = New System.Drawing.Size(90, 25)
        Me.Btn_Write_D.TabIndex = 26
        Me.Btn_Write_D.Text = "Write  D"
        Me.Btn_Write_D.UseVisualStyleBackColor = True
        '
        'lbl_write_D_value_2word
        '
        Me.lbl_write_D_value_2word.AutoSize = True
        Me.lbl_write_D_value_2word.BackColor = System.Drawing.Color.Silver
        Me.lbl_write_D_value_2word.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_write_D_value_2word.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_write_D_value_2word.Location = New System.Drawing.Point(392, 67)
        Me.lbl_write_D_value_2word.Name = "lbl_write_D_value_2word"
        Me.lbl_write_D_value_2word.Size = New System.Drawing.Size(64, 16)
        Me.lbl_write_D_value_2word.TabIndex = 31
        Me.lbl_write_D_value_2word.Text = "00000000"
        Me.lbl_write_D_value_2word.Visible = False
        '
        'NumUD_value_D_1word
        '
        Me.NumUD_value_D_1word.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumUD_value_D_1word.Location = New System.Drawing.Point(200, 40)
        Me.NumUD_value_D_1word.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NumUD_value_D_1word.Minimum = New Decimal(New Integer() {32768, 0, 0, -2147483648})
        Me.NumUD_value_D_1word.Name = "NumUD_value_D_1word"
        Me.NumUD_value_D_1word.Size = New System.Drawing.Size(122, 22)
        Me.NumUD_value_D_1word.TabIndex = 23
        Me.NumUD_value_D_1word.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NumUD_value_D_2word
        '
        Me.NumUD_value_D_2word.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumUD_value_D_2word.Location = New System.Drawing.Point(200, 65)
        Me.NumUD_value_D_2word.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.NumUD_value_D_2word.Minimum = New Decimal(New Integer() {-2147483648, 0, 0, -2147483648})
        Me.NumUD_value_D_2word.Name = "NumUD_value_D_2word"
        Me.NumUD_value_D_2word.Size = New System.Drawing.Size(122, 22)
        Me.NumUD_value_D_2word.TabIndex = 30
        Me.NumUD_value_D_2word.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumUD_value_D_2word.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Silver
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(230, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 16)
        Me.Label3.TabIndex = 25
        Me.Label3.Text = "Value"
        '
        'lbl_write_D_value_1word
        '
        Me.lbl_write_D_value_1word.AutoSize = True
        Me.lbl_write_D_value_1word.BackColor = System.Drawing.Color.Silver
        Me.lbl_write_D_value_1word.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_write_D_value_1word.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_write_D_value_1word.Location = New System.Drawing.Point(392, 43)
        Me.lbl_write_D_value_1word.Name = "lbl_write_D_value_1word"
        Me.lbl_write_D_value_1word.Size = New System.Drawing.Size(36, 16)
        Me.lbl_write_D_value_1word.TabIndex = 27
        Me.lbl_write_D_value_1word.Text = "0000"
        Me.lbl_write_D_value_1word.Visible = False
        '
        'NumUD_Address_Write_D
        '
        Me.NumUD_Address_Write_D.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumUD_Address_Write_D.Location = New System.Drawing.Point(110, 50)
        Me.NumUD_Address_Write_D.Maximum = New Decimal(New Integer() {7999, 0, 0, 0})
        Me.NumUD_Address_Write_D.Name = "NumUD_Address_Write_D"
        Me.NumUD_Address_Write_D.Size = New System.Drawing.Size(80, 22)
        Me.NumUD_Address_Write_D.TabIndex = 29
        Me.NumUD_Address_Write_D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Silver
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(115, 20)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 16)
        Me.Label4.TabIndex = 28
        Me.Label4.Text = "Address"
        '
        'Lbl_Address_D
        '
        Me.Lbl_Address_D.AutoSize = True
        Me.Lbl_Address_D.BackColor = System.Drawing.Color.Silver
        Me.Lbl_Address_D.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Address_D.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Address_D.Location = New System.Drawing.Point(186, 34)
        Me.Lbl_Address_D.Name = "Lbl_Address_D"
        Me.Lbl_Address_D.Size = New System.Drawing.Size(64, 16)
        Me.Lbl_Address_D.TabIndex = 20
        Me.Lbl_Address_D.Text = "00000000"
        Me.Lbl_Address_D.Visible = False
        '
        'Label_D_address
        '
        Me.Label_D_address.AutoSize = True
        Me.Label_D_address.BackColor = System.Drawing.Color.Silver
        Me.Label_D_address.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_D_address.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_D_address.Location = New System.Drawing.Point(570, 124)
        Me.Label_D_address.Name = "Label_D_address"
        Me.Label_D_address.Size = New System.Drawing.Size(56, 16)
        Me.Label_D_address.TabIndex = 24
        Me.Label_D_address.Text = "Address"
        Me.Label_D_address.Visible = False
        '
        'Btn_clear_DGV_D
        '
        Me.Btn_clear_DGV_D.Location = New System.Drawing.Point(559, 12)
        Me.Btn_clear_DGV_D.Name = "Btn_clear_DGV_D"
        Me.Btn_clear_DGV_D.Size = New System.Drawing.Size(75, 23)
        Me.Btn_clear_DGV_D.TabIndex = 22
        Me.Btn_clear_DGV_D.Text = "Clear"
        Me.Btn_clear_DGV_D.UseVisualStyleBackColor = True
        Me.Btn_clear_DGV_D.Visible = False
        '
        'NumUD_Address_D
        '
        Me.NumUD_Address_D.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumUD_Address_D.Location = New System.Drawing.Point(110, 10)
        Me.NumUD_Address_D.Maximum = New Decimal(New Integer() {7989, 0, 0, 0})
        Me.NumUD_Address_D.Name = "NumUD_Address_D"
        Me.NumUD_Address_D.Size = New System.Drawing.Size(80, 22)
        Me.NumUD_Address_D.TabIndex = 19
        Me.NumUD_Address_D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TabPage_D8000
        '
        Me.TabPage_D8000.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_D8000.Controls.Add(Me.Lbl_Address_D8000)
        Me.TabPage_D8000.Controls.Add(Me.DGV_D8000)
        Me.TabPage_D8000.Controls.Add(Me.Btn_clear_DGV_D8000)
        Me.TabPage_D8000.Controls.Add(Me.NumUD_Address_D8000)
        Me.TabPage_D8000.Controls.Add(Me.Btn_Read_D8000)
        Me.TabPage_D8000.Controls.Add(Me.LstOutput_D8000)
        Me.TabPage_D8000.Controls.Add(Me.TxtRxResponse_D8000)
        Me.TabPage_D8000.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_D8000.Name = "TabPage_D8000"
        Me.TabPage_D8000.Size = New System.Drawing.Size(642, 454)
        Me.TabPage_D8000.TabIndex = 13
        Me.TabPage_D8000.Text = "D8000"
        '
        'Lbl_Address_D8000
        '
        Me.Lbl_Address_D8000.AutoSize = True
        Me.Lbl_Address_D8000.BackColor = System.Drawing.Color.Silver
        Me.Lbl_Address_D8000.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Address_D8000.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Address_D8000.Location = New System.Drawing.Point(129, 21)
        Me.Lbl_Address_D8000.Name = "Lbl_Address_D8000"
        Me.Lbl_Address_D8000.Size = New System.Drawing.Size(64, 16)
        Me.Lbl_Address_D8000.TabIndex = 36
        Me.Lbl_Address_D8000.Text = "00000000"
        Me.Lbl_Address_D8000.Visible = False
        '
        'DGV_D8000
        '
        Me.DGV_D8000.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_D8000.DefaultCellStyle = DataGridViewCellStyle3
        Me.DGV_D8000.Location = New System.Drawing.Point(10, 70)
        Me.DGV_D8000.Name = "DGV_D8000"
        Me.DGV_D8000.RowTemplate.Height = 24
        Me.DGV_D8000.Size = New System.Drawing.Size(600, 370)
        Me.DGV_D8000.TabIndex = 37
        '
        'Btn_clear_DGV_D8000
        '
        Me.Btn_clear_DGV_D8000.Location = New System.Drawing.Point(559, 11)
        Me.Btn_clear_DGV_D8000.Name = "Btn_clear_DGV_D8000"
        Me.Btn_clear_DGV_D8000.Size = New System.Drawing.Size(75, 23)
        Me.Btn_clear_DGV_D8000.TabIndex = 38
        Me.Btn_clear_DGV_D8000.Text = "Clear"
        Me.Btn_clear_DGV_D8000.UseVisualStyleBackColor = True
        Me.Btn_clear_DGV_D8000.Visible = False
        '
        'NumUD_Address_D8000
        '
        Me.NumUD_Address_D8000.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumUD_Address_D8000.Location = New System.Drawing.Point(110, 10)
        Me.NumUD_Address_D8000.Maximum = New Decimal(New Integer() {8448, 0, 0, 0})
        Me.NumUD_Address_D8000.Minimum = New Decimal(New Integer() {8000, 0, 0, 0})
        Me.NumUD_Address_D8000.Name = "NumUD_Address_D8000"
        Me.NumUD_Address_D8000.Size = New System.Drawing.Size(80, 22)
        Me.NumUD_Address_D8000.TabIndex = 35
        Me.NumUD_Address_D8000.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumUD_Address_D8000.Value = New Decimal(New Integer() {8000, 0, 0, 0})
        '
        'Btn_Read_D8000
        '
        Me.Btn_Read_D8000.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Read_D8000.Location = New System.Drawing.Point(10, 10)
        Me.Btn_Read_D8000.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_Read_D8000.Name = "Btn_Read_D8000"
        Me.Btn_Read_D8000.Size = New System.Drawing.Size(90, 25)
        Me.Btn_Read_D8000.TabIndex = 32
        Me.Btn_Read_D8000.Text = "Read D8000"
        Me.Btn_Read_D8000.UseVisualStyleBackColor = True
        '
        'LstOutput_D8000
        '
        Me.LstOutput_D8000.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LstOutput_D8000.FormattingEnabled = True
        Me.LstOutput_D8000.ItemHeight = 16
        Me.LstOutput_D8000.Location = New System.Drawing.Point(200, 10)
        Me.LstOutput_D8000.Margin = New System.Windows.Forms.Padding(4)
        Me.LstOutput_D8000.Name = "LstOutput_D8000"
        Me.LstOutput_D8000.Size = New System.Drawing.Size(410, 20)
        Me.LstOutput_D8000.TabIndex = 33
        Me.LstOutput_D8000.Visible = False
        '
        'TxtRxResponse_D8000
        '
        Me.TxtRxResponse_D8000.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtRxResponse_D8000.Location = New System.Drawing.Point(10, 40)
        Me.TxtRxResponse_D8000.Name = "TxtRxResponse_D8000"
        Me.TxtRxResponse_D8000.Size = New System.Drawing.Size(600, 22)
        Me.TxtRxResponse_D8000.TabIndex = 34
        '
        'TabPage_R
        '
        Me.TabPage_R.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_R.Controls.Add(Me.DGV_R)
        Me.TabPage_R.Controls.Add(Me.DGV_R_straight)
        Me.TabPage_R.Controls.Add(Me.Lbl_Address_R)
        Me.TabPage_R.Controls.Add(Me.GroupBox_R)
        Me.TabPage_R.Controls.Add(Me.Btn_clear_DGV_R)
        Me.TabPage_R.Controls.Add(Me.NumUD_Address_R)
        Me.TabPage_R.Controls.Add(Me.Btn_Read_R)
        Me.TabPage_R.Controls.Add(Me.LstOutput_R)
        Me.TabPage_R.Controls.Add(Me.TxtRxResponse_R)
        Me.TabPage_R.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_R.Name = "TabPage_R"
        Me.TabPage_R.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_R.Size = New System.Drawing.Size(642, 454)
        Me.TabPage_R.TabIndex = 1
        Me.TabPage_R.Text = "R"
        '
        'DGV_R
        '
        Me.DGV_R.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_R.DefaultCellStyle = DataGridViewCellStyle4
        Me.DGV_R.Location = New System.Drawing.Point(10, 436)
        Me.DGV_R.Name = "DGV_R"
        Me.DGV_R.RowTemplate.Height = 24
        Me.DGV_R.Size = New System.Drawing.Size(600, 100)
        Me.DGV_R.TabIndex = 22
        Me.DGV_R.Visible = False
        '
        'DGV_R_straight
        '
        Me.DGV_R_straight.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_R_straight.DefaultCellStyle = DataGridViewCellStyle5
        Me.DGV_R_straight.Location = New System.Drawing.Point(10, 70)
        Me.DGV_R_straight.Name = "DGV_R_straight"
        Me.DGV_R_straight.RowTemplate.Height = 24
        Me.DGV_R_straight.Size = New System.Drawing.Size(600, 250)
        Me.DGV_R_straight.TabIndex = 34
        '
        'Lbl_Address_R
        '
        Me.Lbl_Address_R.AutoSize = True
        Me.Lbl_Address_R.BackColor = System.Drawing.Color.Silver
        Me.Lbl_Address_R.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Address_R.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Address_R.Location = New System.Drawing.Point(129, 21)
        Me.Lbl_Address_R.Name = "Lbl_Address_R"
        Me.Lbl_Address_R.Size = New System.Drawing.Size(64, 16)
        Me.Lbl_Address_R.TabIndex = 17
        Me.Lbl_Address_R.Text = "00000000"
        Me.Lbl_Address_R.Visible = False
        '
        'GroupBox_R
        '
        Me.GroupBox_R.Controls.Add(Me.RdBtn_write_R_2word)
        Me.GroupBox_R.Controls.Add(Me.RdBtn_write_R_1word)
        Me.GroupBox_R.Controls.Add(Me.Btn_Write_R)
        Me.GroupBox_R.Controls.Add(Me.lbl_write_R_value_2word)
        Me.GroupBox_R.Controls.Add(Me.NumUD_value_R_1word)
        Me.GroupBox_R.Controls.Add(Me.NumUD_value_R_2word)
        Me.GroupBox_R.Controls.Add(Me.Label6)
        Me.GroupBox_R.Controls.Add(Me.lbl_write_R_value_1word)
        Me.GroupBox_R.Controls.Add(Me.NumUD_Address_Write_R)
        Me.GroupBox_R.Controls.Add(Me.Label8)
        Me.GroupBox_R.Location = New System.Drawing.Point(10, 330)
        Me.GroupBox_R.Name = "GroupBox_R"
        Me.GroupBox_R.Size = New System.Drawing.Size(600, 100)
        Me.GroupBox_R.TabIndex = 33
        Me.GroupBox_R.TabStop = False
        '
        'RdBtn_write_R_2word
        '
        Me.RdBtn_write_R_2word.AutoSize = True
        Me.RdBtn_write_R_2word.Location = New System.Drawing.Point(330, 67)
        Me.RdBtn_write_R_2word.Name = "RdBtn_write_R_2word"
        Me.RdBtn_write_R_2word.Size = New System.Drawing.Size(56, 16)
        Me.RdBtn_write_R_2word.TabIndex = 33
        Me.RdBtn_write_R_2word.Text = "2 word"
        Me.RdBtn_write_R_2word.UseVisualStyleBackColor = True
        '
        'RdBtn_write_R_1word
        '
        Me.RdBtn_write_R_1word.AutoSize = True
        Me.RdBtn_write_R_1word.Checked = True
        Me.RdBtn_write_R_1word.Location = New System.Drawing.Point(330, 43)
        Me.RdBtn_write_R_1word.Name = "RdBtn_write_R_1word"
        Me.RdBtn_write_R_1word.Size = New System.Drawing.Size(56, 16)
        Me.RdBtn_write_R_1word.TabIndex = 32
        Me.RdBtn_write_R_1word.TabStop = True
        Me.RdBtn_write_R_1word.Text = "1 word"
        Me.RdBtn_write_R_1word.UseVisualStyleBackColor = True
        '
        'Btn_Write_R
        '
        Me.Btn_Write_R.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Write_R.Location = New System.Drawing.Point(10, 50)
        Me.Btn_Write_R.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_Write_R.Name = "Btn_Write_R"
        Me.Btn_Write_R.Size = New System.Drawing.Size(90, 25)
        Me.Btn_Write_R.TabIndex = 26
        Me.Btn_Write_R.Text = "Write  R"
        Me.Btn_Write_R.UseVisualStyleBackColor = True
        '
        'lbl_write_R_value_2word
        '
        Me.lbl_write_R_value_2word.AutoSize = True
        Me.lbl_write_R_value_2word.BackColor = System.Drawing.Color.Silver
        Me.lbl_write_R_value_2word.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_write_R_value_2word.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_write_R_value_2word.Location = New System.Drawing.Point(392, 67)
        Me.lbl_write_R_value_2word.Name = "lbl_write_R_value_2word"
        Me.lbl_write_R_value_2word.Size = New System.Drawing.Size(64, 16)
        Me.lbl_write_R_value_2word.TabIndex = 31
        Me.lbl_write_R_value_2word.Text = "00000000"
        Me.lbl_write_R_value_2word.Visible = False
        '
        'NumUD_value_R_1word
        '
        Me.NumUD_value_R_1word.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumUD_value_R_1word.Location = New System.Drawing.Point(200, 40)
        Me.NumUD_value_R_1word.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NumUD_value_R_1word.Minimum = New Decimal(New Integer() {32768, 0, 0, -2147483648})
        Me.NumUD_value_R_1word.Name = "NumUD_value_R_1word"
        Me.NumUD_value_R_1word.Size = New System.Drawing.Size(122, 22)
        Me.NumUD_value_R_1word.TabIndex = 23
        Me.NumUD_value_R_1word.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NumUD_value_R_2word
        '
        Me.NumUD_value_R_2word.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumUD_value_R_2word.Location = New System.Drawing.Point(200, 65)
        Me.NumUD_value_R_2word.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.NumUD_value_R_2word.Minimum = New Decimal(New Integer() {-2147483648, 0, 0, -2147483648})
        Me.NumUD_value_R_2word.Name = "NumUD_value_R_2word"
        Me.NumUD_value_R_2word.Size = New System.Drawing.Size(122, 22)
        Me.NumUD_value_R_2word.TabIndex = 30
        Me.NumUD_value_R_2word.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumUD_value_R_2word.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Silver
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(230, 20)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(40, 16)
        Me.Label6.TabIndex = 25
        Me.Label6.Text = "Value"
        '
        'lbl_write_R_value_1word
        '
        Me.lbl_write_R_value_1word.AutoSize = True
        Me.lbl_write_R_value_1word.BackColor = System.Drawing.Color.Silver
        Me.lbl_write_R_value_1word.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_write_R_value_1word.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_write_R_value_1word.Location = New System.Drawing.Point(392, 43)
        Me.lbl_write_R_value_1word.Name = "lbl_write_R_value_1word"
        Me.lbl_write_R_value_1word.Size = New System.Drawing.Size(36, 16)
        Me.lbl_write_R_value_1word.TabIndex = 27
        Me.lbl_write_R_value_1word.Text = "0000"
        Me.lbl_write_R_value_1word.Visible = False
        '
        'NumUD_Address_Write_R
        '
        Me.NumUD_Address_Write_R.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumUD_Address_Write_R.Location = New System.Drawing.Point(110, 50)
        Me.NumUD_Address_Write_R.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NumUD_Address_Write_R.Name = "NumUD_Address_Write_R"
        Me.NumUD_Address_Write_R.Size = New System.Drawing.Size(80, 22)
        Me.NumUD_Address_Write_R.TabIndex = 29
        Me.NumUD_Address_Write_R.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Silver
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(115, 20)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(56, 16)
        Me.Label8.TabIndex = 28
        Me.Label8.Text = "Address"
        '
        'Btn_clear_DGV_R
        '
        Me.Btn_clear_DGV_R.Location = New System.Drawing.Point(556, 10)
        Me.Btn_clear_DGV_R.Name = "Btn_clear_DGV_R"
        Me.Btn_clear_DGV_R.Size = New System.Drawing.Size(75, 23)
        Me.Btn_clear_DGV_R.TabIndex = 23
        Me.Btn_clear_DGV_R.Text = "Clear"
        Me.Btn_clear_DGV_R.UseVisualStyleBackColor = True
        Me.Btn_clear_DGV_R.Visible = False
        '
        'NumUD_Address_R
        '
        Me.NumUD_Address_R.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumUD_Address_R.Location = New System.Drawing.Point(110, 10)
        Me.NumUD_Address_R.Maximum = New Decimal(New Integer() {32758, 0, 0, 0})
        Me.NumUD_Address_R.Name = "NumUD_Address_R"
        Me.NumUD_Address_R.Size = New System.Drawing.Size(80, 22)
        Me.NumUD_Address_R.TabIndex = 16
        Me.NumUD_Address_R.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Btn_Read_R
        '
        Me.Btn_Read_R.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Read_R.Location = New System.Drawing.Point(10, 10)
        Me.Btn_Read_R.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_Read_R.Name = "Btn_Read_R"
        Me.Btn_Read_R.Size = New System.Drawing.Size(90, 25)
        Me.Btn_Read_R.TabIndex = 10
        Me.Btn_Read_R.Text = "Read R"
        Me.Btn_Read_R.UseVisualStyleBackColor = True
        '
        'LstOutput_R
        '
        Me.LstOutput_R.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LstOutput_R.FormattingEnabled = True
        Me.LstOutput_R.ItemHeight = 16
        Me.LstOutput_R.Location = New System.Drawing.Point(200, 10)
        Me.LstOutput_R.Margin = New System.Windows.Forms.Padding(4)
        Me.LstOutput_R.Name = "LstOutput_R"
        Me.LstOutput_R.Size = New System.Drawing.Size(407, 20)
        Me.LstOutput_R.TabIndex = 11
        Me.LstOutput_R.Visible = False
        '
        'TxtRxResponse_R
        '
        Me.TxtRxResponse_R.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtRxResponse_R.Location = New System.Drawing.Point(10, 40)
        Me.TxtRxResponse_R.Name = "TxtRxResponse_R"
        Me.TxtRxResponse_R.Size = New System.Drawing.Size(600, 22)
        Me.TxtRxResponse_R.TabIndex = 12
        '
        'TabPage_TN
        '
        Me.TabPage_TN.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_TN.Controls.Add(Me.Lbl_Address_TN)
        Me.TabPage_TN.Controls.Add(Me.Btn_clear_DGV_TN)
        Me.TabPage_TN.Controls.Add(Me.DGV_TN)
        Me.TabPage_TN.Controls.Add(Me.NumUD_Address_TN)
        Me.TabPage_TN.Controls.Add(Me.Btn_Read_TN)
        Me.TabPage_TN.Controls.Add(Me.LstOutput_TN)
        Me.TabPage_TN.Controls.Add(Me.TxtRxResponse_TN)
        Me.TabPage_TN.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_TN.Name = "TabPage_TN"
        Me.TabPage_TN.Size = New System.Drawing.Size(642, 454)
        Me.TabPage_TN.TabIndex = 2
        Me.TabPage_TN.Text = "T"
        '
        'Lbl_Address_TN
        '
        Me.Lbl_Address_TN.AutoSize = True
        Me.Lbl_Address_TN.BackColor = System.Drawing.Color.Silver
        Me.Lbl_Address_TN.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Address_TN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Address_TN.Location = New System.Drawing.Point(129, 21)
        Me.Lbl_Address_TN.Name = "Lbl_Address_TN"
        Me.Lbl_Address_TN.Size = New System.Drawing.Size(64, 16)
        Me.Lbl_Address_TN.TabIndex = 29
        Me.Lbl_Address_TN.Text = "00000000"
        Me.Lbl_Address_TN.Visible = False
        '
        'Btn_clear_DGV_TN
        '
        Me.Btn_clear_DGV_TN.Location = New System.Drawing.Point(559, 12)
        Me.Btn_clear_DGV_TN.Name = "Btn_clear_DGV_TN"
        Me.Btn_clear_DGV_TN.Size = New System.Drawing.Size(75, 23)
        Me.Btn_clear_DGV_TN.TabIndex = 31
        Me.Btn_clear_DGV_TN.Text = "Clear"
        Me.Btn_clear_DGV_TN.UseVisualStyleBackColor = True
        Me.Btn_clear_DGV_TN.Visible = False
        '
        'DGV_TN
        '
        Me.DGV_TN.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_TN.DefaultCellStyle = DataGridViewCellStyle6
        Me.DGV_TN.Location = New System.Drawing.Point(10, 70)
        Me.DGV_TN.Name = "DGV_TN"
        Me.DGV_TN.RowTemplate.Height = 24
        Me.DGV_TN.Size = New System.Drawing.Size(600, 370)
        Me.DGV_TN.TabIndex = 30
        '
        'NumUD_Address_TN
        '
        Me.NumUD_Address_TN.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumUD_Address_TN.Location = New System.Drawing.Point(110, 10)
        Me.NumUD_Address_TN.Maximum = New Decimal(New Integer() {448, 0, 0, 0})
        Me.NumUD_Address_TN.Name = "NumUD_Address_TN"
        Me.NumUD_Address_TN.Size = New System.Drawing.Size(80, 22)
        Me.NumUD_Address_TN.TabIndex = 28
        Me.NumUD_Address_TN.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Btn_Read_TN
        '
        Me.Btn_Read_TN.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Read_TN.Location = New System.Drawing.Point(10, 10)
        Me.Btn_Read_TN.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_Read_TN.Name = "Btn_Read_TN"
        Me.Btn_Read_TN.Size = New System.Drawing.Size(90, 25)
        Me.Btn_Read_TN.TabIndex = 24
        Me.Btn_Read_TN.Text = "Read TN"
        Me.Btn_Read_TN.UseVisualStyleBackColor = True
        '
        'LstOutput_TN
        '
        Me.LstOutput_TN.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LstOutput_TN.FormattingEnabled = True
        Me.LstOutput_TN.ItemHeight = 16
        Me.LstOutput_TN.Location = New System.Drawing.Point(200, 10)
        Me.LstOutput_TN.Margin = New System.Windows.Forms.Padding(4)
        Me.LstOutput_TN.Name = "LstOutput_TN"
        Me.LstOutput_TN.Size = New System.Drawing.Size(409, 20)
        Me.LstOutput_TN.TabIndex = 25
        Me.LstOutput_TN.Visible = False
        '
        'TxtRxResponse_TN
        '
        Me.TxtRxResponse_TN.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtRxResponse_TN.Location = New System.Drawing.Point(10, 40)
        Me.TxtRxResponse_TN.Name = "TxtRxResponse_TN"
        Me.TxtRxResponse_TN.Size = New System.Drawing.Size(600, 22)
        Me.TxtRxResponse_TN.TabIndex = 26
        '
        'TabPage_CN
        '
        Me.TabPage_CN.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_CN.Controls.Add(Me.Lbl_Address_CN)
        Me.TabPage_CN.Controls.Add(Me.Btn_clear_DGV_CN)
        Me.TabPage_CN.Controls.Add(Me.DGV_CN)
        Me.TabPage_CN.Controls.Add(Me.NumUD_Address_CN)
        Me.TabPage_CN.Controls.Add(Me.Btn_Read_CN)
        Me.TabPage_CN.Controls.Add(Me.LstOutput_CN)
        Me.TabPage_CN.Controls.Add(Me.TxtRxResponse_CN)
        Me.TabPage_CN.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_CN.Name = "TabPage_CN"
        Me.TabPage_CN.Size = New System.Drawing.Size(642, 454)
        Me.TabPage_CN.TabIndex = 4
        Me.TabPage_CN.Text = "C 0~199"
        '
        'Lbl_Address_CN
        '
        Me.Lbl_Address_CN.AutoSize = True
        Me.Lbl_Address_CN.BackColor = System.Drawing.Color.Silver
        Me.Lbl_Address_CN.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Address_CN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Address_CN.Location = New System.Drawing.Point(129, 21)
        Me.Lbl_Address_CN.Name = "Lbl_Address_CN"
        Me.Lbl_Address_CN.Size = New System.Drawing.Size(64, 16)
        Me.Lbl_Address_CN.TabIndex = 45
        Me.Lbl_Address_CN.Text = "00000000"
        Me.Lbl_Address_CN.Visible = False
        '
        'Btn_clear_DGV_CN
        '
        Me.Btn_clear_DGV_CN.Location = New System.Drawing.Point(559, 14)
        Me.Btn_clear_DGV_CN.Name = "Btn_clear_DGV_CN"
        Me.Btn_clear_DGV_CN.Size = New System.Drawing.Size(75, 23)
        Me.Btn_clear_DGV_CN.TabIndex = 47
        Me.Btn_clear_DGV_CN.Text = "Clear"
        Me.Btn_clear_DGV_CN.UseVisualStyleBackColor = True
        Me.Btn_clear_DGV_CN.Visible = False
        '
        'DGV_CN
        '
        Me.DGV_CN.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_CN.DefaultCellStyle = DataGridViewCellStyle7
        Me.DGV_CN.Location = New System.Drawing.Point(10, 70)
        Me.DGV_CN.Name = "DGV_CN"
        Me.DGV_CN.RowTemplate.Height = 24
        Me.DGV_CN.Size = New System.Drawing.Size(600, 370)
        Me.DGV_CN.TabIndex = 46
        '
        'NumUD_Address_CN
        '
        Me.NumUD_Address_CN.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumUD_Address_CN.Location = New System.Drawing.Point(110, 10)
        Me.NumUD_Address_CN.Maximum = New Decimal(New Integer() {136, 0, 0, 0})
        Me.NumUD_Address_CN.Name = "NumUD_Address_CN"
        Me.NumUD_Address_CN.Size = New System.Drawing.Size(80, 22)
        Me.NumUD_Address_CN.TabIndex = 44
        Me.NumUD_Address_CN.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Btn_Read_CN
        '
        Me.Btn_Read_CN.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Read_CN.Location = New System.Drawing.Point(10, 10)
        Me.Btn_Read_CN.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_Read_CN.Name = "Btn_Read_CN"
        Me.Btn_Read_CN.Size = New System.Drawing.Size(90, 25)
        Me.Btn_Read_CN.TabIndex = 40
        Me.Btn_Read_CN.Text = "Read CN"
        Me.Btn_Read_CN.UseVisualStyleBackColor = True
        '
        'LstOutput_CN
        '
        Me.LstOutput_CN.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LstOutput_CN.FormattingEnabled = True
        Me.LstOutput_CN.ItemHeight = 16
        Me.LstOutput_CN.Location = New System.Drawing.Point(200, 10)
        Me.LstOutput_CN.Margin = New System.Windows.Forms.Padding(4)
        Me.LstOutput_CN.Name = "LstOutput_CN"
        Me.LstOutput_CN.Size = New System.Drawing.Size(410, 20)
        Me.LstOutput_CN.TabIndex = 41
        Me.LstOutput_CN.Visible = False
        '
        'TxtRxResponse_CN
        '
        Me.TxtRxResponse_CN.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtRxResponse_CN.Location = New System.Drawing.Point(10, 40)
        Me.TxtRxResponse_CN.Name = "TxtRxResponse_CN"
        Me.TxtRxResponse_CN.Size = New System.Drawing.Size(600, 22)
        Me.TxtRxResponse_CN.TabIndex = 42
        '
        'TabPage_CN200
        '
        Me.TabPage_CN200.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_CN200.Controls.Add(Me.Lbl_Address_CN200)
        Me.TabPage_CN200.Controls.Add(Me.Btn_clear_DGV_CN200)
        Me.TabPage_CN200.Controls.Add(Me.DGV_CN200)
        Me.TabPage_CN200.Controls.Add(Me.NumUD_Address_CN200)
        Me.TabPage_CN200.Controls.Add(Me.Btn_Read_CN200)
        Me.TabPage_CN200.Controls.Add(Me.LstOutput_CN200)
        Me.TabPage_CN200.Controls.Add(Me.TxtRxResponse_CN200)
        Me.TabPage_CN200.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_CN200.Name = "TabPage_CN200"
        Me.TabPage_CN200.Size = New System.Drawing.Size(642, 454)
        Me.TabPage_CN200.TabIndex = 12
        Me.TabPage_CN200.Text = "C 200~256"
        '
        'Lbl_Address_CN200
        '
        Me.Lbl_Address_CN200.AutoSize = True
        Me.Lbl_Address_CN200.BackColor = System.Drawing.Color.Silver
        Me.Lbl_Address_CN200.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Address_CN200.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Address_CN200.Location = New System.Drawing.Point(129, 21)
        Me.Lbl_Address_CN200.Name = "Lbl_Address_CN200"
        Me.Lbl_Address_CN200.Size = New System.Drawing.Size(64, 16)
        Me.Lbl_Address_CN200.TabIndex = 52
        Me.Lbl_Address_CN200.Text = "00000000"
        Me.Lbl_Address_CN200.Visible = False
        '
        'Btn_clear_DGV_CN200
        '
        Me.Btn_clear_DGV_CN200.Location = New System.Drawing.Point(559, 12)
        Me.Btn_clear_DGV_CN200.Name = "Btn_clear_DGV_CN200"
        Me.Btn_clear_DGV_CN200.Size = New System.Drawing.Size(75, 23)
        Me.Btn_clear_DGV_CN200.TabIndex = 54
        Me.Btn_clear_DGV_CN200.Text = "Clear"
        Me.Btn_clear_DGV_CN200.UseVisualStyleBackColor = True
        Me.Btn_clear_DGV_CN200.Visible = False
        '
        'DGV_CN200
        '
        Me.DGV_CN200.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_CN200.DefaultCellStyle = DataGridViewCellStyle8
        Me.DGV_CN200.Location = New System.Drawing.Point(10, 70)
        Me.DGV_CN200.Name = "DGV_CN200"
        Me.DGV_CN200.RowTemplate.Height = 24
        Me.DGV_CN200.Size = New System.Drawing.Size(600, 370)
        Me.DGV_CN200.TabIndex = 53
        '
        'NumUD_Address_CN200
        '
        Me.NumUD_Address_CN200.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumUD_Address_CN200.Location = New System.Drawing.Point(110, 10)
        Me.NumUD_Address_CN200.Maximum = New Decimal(New Integer() {224, 0, 0, 0})
        Me.NumUD_Address_CN200.Minimum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumUD_Address_CN200.Name = "NumUD_Address_CN200"
        Me.NumUD_Address_CN200.Size = New System.Drawing.Size(80, 22)
        Me.NumUD_Address_CN200.TabIndex = 51
        Me.NumUD_Address_CN200.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumUD_Address_CN200.Value = New Decimal(New Integer() {200, 0, 0, 0})
        '
        'Btn_Read_CN200
        '
        Me.Btn_Read_CN200.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Read_CN200.Location = New System.Drawing.Point(10, 10)
        Me.Btn_Read_CN200.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_Read_CN200.Name = "Btn_Read_CN200"
        Me.Btn_Read_CN200.Size = New System.Drawing.Size(90, 25)
        Me.Btn_Read_CN200.TabIndex = 48
        Me.Btn_Read_CN200.Text = "Read CN200"
        Me.Btn_Read_CN200.UseVisualStyleBackColor = True
        '
        'LstOutput_CN200
        '
        Me.LstOutput_CN200.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LstOutput_CN200.FormattingEnabled = True
        Me.LstOutput_CN200.ItemHeight = 16
        Me.LstOutput_CN200.Location = New System.Drawing.Point(200, 10)
        Me.LstOutput_CN200.Margin = New System.Windows.Forms.Padding(4)
        Me.LstOutput_CN200.Name = "LstOutput_CN200"
        Me.LstOutput_CN200.Size = New System.Drawing.Size(410, 20)
        Me.LstOutput_CN200.TabIndex = 49
        Me.LstOutput_CN200.Visible = False
        '
        'TxtRxResponse_CN200
        '
        Me.TxtRxResponse_CN200.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtRxResponse_CN200.Location = New System.Drawing.Point(10, 40)
        Me.TxtRxResponse_CN200.Name = "TxtRxResponse_CN200"
        Me.TxtRxResponse_CN200.Size = New System.Drawing.Size(600, 22)
        Me.TxtRxResponse_CN200.TabIndex = 50
        '
        'TabPage_X
        '
        Me.TabPage_X.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_X.Controls.Add(Me.Lbl_Address_X)
        Me.TabPage_X.Controls.Add(Me.Btn_clear_DGV_X)
        Me.TabPage_X.Controls.Add(Me.DGV_X)
        Me.TabPage_X.Controls.Add(Me.NumUD_Address_X)
        Me.TabPage_X.Controls.Add(Me.Btn_Read_X)
        Me.TabPage_X.Controls.Add(Me.LstOutput_X)
        Me.TabPage_X.Controls.Add(Me.TxtRxResponse_X)
        Me.TabPage_X.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_X.Name = "TabPage_X"
        Me.TabPage_X.Size = New System.Drawing.Size(642, 454)
        Me.TabPage_X.TabIndex = 6
        Me.TabPage_X.Text = "X"
        '
        'Lbl_Address_X
        '
        Me.Lbl_Address_X.AutoSize = True
        Me.Lbl_Address_X.BackColor = System.Drawing.Color.Silver
        Me.Lbl_Address_X.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Address_X.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Address_X.Location = New System.Drawing.Point(129, 22)
        Me.Lbl_Address_X.Name = "Lbl_Address_X"
        Me.Lbl_Address_X.Size = New System.Drawing.Size(64, 16)
        Me.Lbl_Address_X.TabIndex = 45
        Me.Lbl_Address_X.Text = "00000000"
        Me.Lbl_Address_X.Visible = False
        '
        'Btn_clear_DGV_X
        '
        Me.Btn_clear_DGV_X.Location = New System.Drawing.Point(558, 15)
        Me.Btn_clear_DGV_X.Name = "Btn_clear_DGV_X"
        Me.Btn_clear_DGV_X.Size = New System.Drawing.Size(75, 23)
        Me.Btn_clear_DGV_X.TabIndex = 47
        Me.Btn_clear_DGV_X.Text = "Clear"
        Me.Btn_clear_DGV_X.UseVisualStyleBackColor = True
        Me.Btn_clear_DGV_X.Visible = False
        '
        'DGV_X
        '
        Me.DGV_X.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_X.DefaultCellStyle = DataGridViewCellStyle9
        Me.DGV_X.Location = New System.Drawing.Point(10, 70)
        Me.DGV_X.Name = "DGV_X"
        Me.DGV_X.RowTemplate.Height = 24
        Me.DGV_X.Size = New System.Drawing.Size(600, 370)
        Me.DGV_X.TabIndex = 46
        '
        'NumUD_Address_X
        '
        Me.NumUD_Address_X.Enabled = False
        Me.NumUD_Address_X.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumUD_Address_X.Location = New System.Drawing.Point(110, 10)
        Me.NumUD_Address_X.Maximum = New Decimal(New Integer() {23990, 0, 0, 0})
        Me.NumUD_Address_X.Name = "NumUD_Address_X"
        Me.NumUD_Address_X.Size = New System.Drawing.Size(80, 22)
        Me.NumUD_Address_X.TabIndex = 44
        Me.NumUD_Address_X.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Btn_Read_X
        '
        Me.Btn_Read_X.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Read_X.Location = New System.Drawing.Point(10, 10)
        Me.Btn_Read_X.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_Read_X.Name = "Btn_Read_X"
        Me.Btn_Read_X.Size = New System.Drawing.Size(90, 25)
        Me.Btn_Read_X.TabIndex = 40
        Me.Btn_Read_X.Text = "Read X"
        Me.Btn_Read_X.UseVisualStyleBackColor = True
        '
        'LstOutput_X
        '
        Me.LstOutput_X.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LstOutput_X.FormattingEnabled = True
        Me.LstOutput_X.ItemHeight = 16
        Me.LstOutput_X.Location = New System.Drawing.Point(200, 10)
        Me.LstOutput_X.Margin = New System.Windows.Forms.Padding(4)
        Me.LstOutput_X.Name = "LstOutput_X"
        Me.LstOutput_X.Size = New System.Drawing.Size(410, 20)
        Me.LstOutput_X.TabIndex = 41
        Me.LstOutput_X.Visible = False
        '
        'TxtRxResponse_X
        '
        Me.TxtRxResponse_X.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtRxResponse_X.Location = New System.Drawing.Point(10, 40)
        Me.TxtRxResponse_X.Name = "TxtRxResponse_X"
        Me.TxtRxResponse_X.Size = New System.Drawing.Size(600, 22)
        Me.TxtRxResponse_X.TabIndex = 42
        '
        'TabPage_Y
        '
        Me.TabPage_Y.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_Y.Controls.Add(Me.Lbl_Address_Y)
        Me.TabPage_Y.Controls.Add(Me.Btn_clear_DGV_Y)
        Me.TabPage_Y.Controls.Add(Me.DGV_Y)
        Me.TabPage_Y.Controls.Add(Me.NumUD_Address_Y)
        Me.TabPage_Y.Controls.Add(Me.Btn_Read_Y)
        Me.TabPage_Y.Controls.Add(Me.LstOutput_Y)
        Me.TabPage_Y.Controls.Add(Me.TxtRxResponse_Y)
        Me.TabPage_Y.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_Y.Name = "TabPage_Y"
        Me.TabPage_Y.Size = New System.Drawing.Size(642, 454)
        Me.TabPage_Y.TabIndex = 7
        Me.TabPage_Y.Text = "Y"
        '
        'Lbl_Address_Y
        '
        Me.Lbl_Address_Y.AutoSize = True
        Me.Lbl_Address_Y.BackColor = System.Drawing.Color.Silver
        Me.Lbl_Address_Y.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Address_Y.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Address_Y.Location = New System.Drawing.Point(126, 21)
        Me.Lbl_Address_Y.Name = "Lbl_Address_Y"
        Me.Lbl_Address_Y.Size = New System.Drawing.Size(64, 16)
        Me.Lbl_Address_Y.TabIndex = 37
        Me.Lbl_Address_Y.Text = "00000000"
        Me.Lbl_Address_Y.Visible = False
        '
        'Btn_clear_DGV_Y
        '
        Me.Btn_clear_DGV_Y.Location = New System.Drawing.Point(558, 11)
        Me.Btn_clear_DGV_Y.Name = "Btn_clear_DGV_Y"
        Me.Btn_clear_DGV_Y.Size = New System.Drawing.Size(75, 23)
        Me.Btn_clear_DGV_Y.TabIndex = 39
        Me.Btn_clear_DGV_Y.Text = "Clear"
        Me.Btn_clear_DGV_Y.UseVisualStyleBackColor = True
        Me.Btn_clear_DGV_Y.Visible = False
        '
        'DGV_Y
        '
        Me.DGV_Y.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_Y.DefaultCellStyle = DataGridViewCellStyle10
        Me.DGV_Y.Location = New System.Drawing.Point(10, 70)
        Me.DGV_Y.Name = "DGV_Y"
        Me.DGV_Y.RowTemplate.Height = 24
        Me.DGV_Y.Size = New System.Drawing.Size(600, 370)
        Me.DGV_Y.TabIndex = 38
        '
        'NumUD_Address_Y
        '
        Me.NumUD_Address_Y.Enabled = False
        Me.NumUD_Address_Y.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumUD_Address_Y.Location = New System.Drawing.Point(110, 10)
        Me.NumUD_Address_Y.Maximum = New Decimal(New Integer() {23990, 0, 0, 0})
        Me.NumUD_Address_Y.Name = "NumUD_Address_Y"
        Me.NumUD_Address_Y.Size = New System.Drawing.Size(80, 22)
        Me.NumUD_Address_Y.TabIndex = 36
        Me.NumUD_Address_Y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Btn_Read_Y
        '
        Me.Btn_Read_Y.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Read_Y.Location = New System.Drawing.Point(10, 10)
        Me.Btn_Read_Y.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_Read_Y.Name = "Btn_Read_Y"
        Me.Btn_Read_Y.Size = New System.Drawing.Size(90, 25)
        Me.Btn_Read_Y.TabIndex = 32
        Me.Btn_Read_Y.Text = "Read Y"
        Me.Btn_Read_Y.UseVisualStyleBackColor = True
        '
        'LstOutput_Y
        '
        Me.LstOutput_Y.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LstOutput_Y.FormattingEnabled = True
        Me.LstOutput_Y.ItemHeight = 16
        Me.LstOutput_Y.Location = New System.Drawing.Point(200, 10)
        Me.LstOutput_Y.Margin = New System.Windows.Forms.Padding(4)
        Me.LstOutput_Y.Name = "LstOutput_Y"
        Me.LstOutput_Y.Size = New System.Drawing.Size(410, 20)
        Me.LstOutput_Y.TabIndex = 33
        Me.LstOutput_Y.Visible = False
        '
        'TxtRxResponse_Y
        '
        Me.TxtRxResponse_Y.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtRxResponse_Y.Location = New System.Drawing.Point(10, 40)
        Me.TxtRxResponse_Y.Name = "TxtRxResponse_Y"
        Me.TxtRxResponse_Y.Size = New System.Drawing.Size(600, 22)
        Me.TxtRxResponse_Y.TabIndex = 34
        '
        'TabPage_M
        '
        Me.TabPage_M.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_M.Controls.Add(Me.Btn_Write_M_OFF)
        Me.TabPage_M.Controls.Add(Me.Btn_Write_M_ON)
        Me.TabPage_M.Controls.Add(Me.Lbl_Address_M)
        Me.TabPage_M.Controls.Add(Me.Label7)
        Me.TabPage_M.Controls.Add(Me.Btn_clear_DGV_M)
        Me.TabPage_M.Controls.Add(Me.NumUD_Address_Write_M)
        Me.TabPage_M.Controls.Add(Me.DGV_M)
        Me.TabPage_M.Controls.Add(Me.Label10)
        Me.TabPage_M.Controls.Add(Me.NumUD_Address_M)
        Me.TabPage_M.Controls.Add(Me.Btn_Read_M)
        Me.TabPage_M.Controls.Add(Me.LstOutput_M)
        Me.TabPage_M.Controls.Add(Me.TxtRxResponse_M)
        Me.TabPage_M.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_M.Name = "TabPage_M"
        Me.TabPage_M.Size = New System.Drawing.Size(642, 454)
        Me.TabPage_M.TabIndex = 8
        Me.TabPage_M.Text = "M"
        '
        'Btn_Write_M_OFF
        '
        Me.Btn_Write_M_OFF.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Write_M_OFF.Location = New System.Drawing.Point(589, 40)
        Me.Btn_Write_M_OFF.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_Write_M_OFF.Name = "Btn_Write_M_OFF"
        Me.Btn_Write_M_OFF.Size = New System.Drawing.Size(45, 23)
        Me.Btn_Write_M_OFF.TabIndex = 30
        Me.Btn_Write_M_OFF.Text = "OFF"
        Me.Btn_Write_M_OFF.UseVisualStyleBackColor = True
        '
        'Btn_Write_M_ON
        '
        Me.Btn_Write_M_ON.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Write_M_ON.Location = New System.Drawing.Point(539, 40)
        Me.Btn_Write_M_ON.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_Write_M_ON.Name = "Btn_Write_M_ON"
        Me.Btn_Write_M_ON.Size = New System.Drawing.Size(45, 23)
        Me.Btn_Write_M_ON.TabIndex = 26
        Me.Btn_Write_M_ON.Text = "ON"
        Me.Btn_Write_M_ON.UseVisualStyleBackColor = True
        '
        'Lbl_Address_M
        '
        Me.Lbl_Address_M.AutoSize = True
        Me.Lbl_Address_M.BackColor = System.Drawing.Color.Silver
        Me.Lbl_Address_M.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Address_M.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Address_M.Location = New System.Drawing.Point(114, 27)
        Me.Lbl_Address_M.Name = "Lbl_Address_M"
        Me.Lbl_Address_M.Size = New System.Drawing.Size(64, 16)
        Me.Lbl_Address_M.TabIndex = 29
        Me.Lbl_Address_M.Text = "00000000"
        Me.Lbl_Address_M.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Silver
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(538, 12)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(97, 16)
        Me.Label7.TabIndex = 25
        Me.Label7.Text = "Set   ON / OFF"
        '
        'Btn_clear_DGV_M
        '
        Me.Btn_clear_DGV_M.Location = New System.Drawing.Point(564, 278)
        Me.Btn_clear_DGV_M.Name = "Btn_clear_DGV_M"
        Me.Btn_clear_DGV_M.Size = New System.Drawing.Size(75, 23)
        Me.Btn_clear_DGV_M.TabIndex = 31
        Me.Btn_clear_DGV_M.Text = "Clear"
        Me.Btn_clear_DGV_M.UseVisualStyleBackColor = True
        Me.Btn_clear_DGV_M.Visible = False
        '
        'NumUD_Address_Write_M
        '
        Me.NumUD_Address_Write_M.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumUD_Address_Write_M.Location = New System.Drawing.Point(462, 40)
        Me.NumUD_Address_Write_M.Maximum = New Decimal(New Integer() {7679, 0, 0, 0})
        Me.NumUD_Address_Write_M.Name = "NumUD_Address_Write_M"
        Me.NumUD_Address_Write_M.Size = New System.Drawing.Size(70, 22)
        Me.NumUD_Address_Write_M.TabIndex = 29
        Me.NumUD_Address_Write_M.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DGV_M
        '
        Me.DGV_M.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_M.DefaultCellStyle = DataGridViewCellStyle11
        Me.DGV_M.Location = New System.Drawing.Point(10, 70)
        Me.DGV_M.Name = "DGV_M"
        Me.DGV_M.RowTemplate.Height = 24
        Me.DGV_M.Size = New System.Drawing.Size(600, 370)
        Me.DGV_M.TabIndex = 30
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Silver
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(465, 13)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(56, 16)
        Me.Label10.TabIndex = 28
        Me.Label10.Text = "Address"
        '
        'NumUD_Address_M
        '
        Me.NumUD_Address_M.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumUD_Address_M.Location = New System.Drawing.Point(110, 10)
        Me.NumUD_Address_M.Maximum = New Decimal(New Integer() {7168, 0, 0, 0})
        Me.NumUD_Address_M.Name = "NumUD_Address_M"
        Me.NumUD_Address_M.Size = New System.Drawing.Size(80, 22)
        Me.NumUD_Address_M.TabIndex = 28
        Me.NumUD_Address_M.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Btn_Read_M
        '
        Me.Btn_Read_M.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Read_M.Location = New System.Drawing.Point(10, 10)
        Me.Btn_Read_M.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_Read_M.Name = "Btn_Read_M"
        Me.Btn_Read_M.Size = New System.Drawing.Size(90, 25)
        Me.Btn_Read_M.TabIndex = 24
        Me.Btn_Read_M.Text = "Read M"
        Me.Btn_Read_M.UseVisualStyleBackColor = True
        '
        'LstOutput_M
        '
        Me.LstOutput_M.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LstOutput_M.FormattingEnabled = True
        Me.LstOutput_M.ItemHeight = 16
        Me.LstOutput_M.Location = New System.Drawing.Point(200, 10)
        Me.LstOutput_M.Margin = New System.Windows.Forms.Padding(4)
        Me.LstOutput_M.Name = "LstOutput_M"
        Me.LstOutput_M.Size = New System.Drawing.Size(252, 20)
        Me.LstOutput_M.TabIndex = 25
        Me.LstOutput_M.Visible = False
        '
        'TxtRxResponse_M
        '
        Me.TxtRxResponse_M.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtRxResponse_M.Location = New System.Drawing.Point(10, 40)
        Me.TxtRxResponse_M.Name = "TxtRxResponse_M"
        Me.TxtRxResponse_M.Size = New System.Drawing.Size(442, 22)
        Me.TxtRxResponse_M.TabIndex = 26
        '
        'TabPage_M8000
        '
        Me.TabPage_M8000.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_M8000.Controls.Add(Me.Lbl_Address_M8000)
        Me.TabPage_M8000.Controls.Add(Me.Btn_clear_DGV_M8000)
        Me.TabPage_M8000.Controls.Add(Me.DGV_M8000)
        Me.TabPage_M8000.Controls.Add(Me.NumUD_Address_M8000)
        Me.TabPage_M8000.Controls.Add(Me.Btn_Read_M8000)
        Me.TabPage_M8000.Controls.Add(Me.LstOutput_M8000)
        Me.TabPage_M8000.Controls.Add(Me.TxtRxResponse_M8000)
        Me.TabPage_M8000.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_M8000.Name = "TabPage_M8000"
        Me.TabPage_M8000.Size = New System.Drawing.Size(642, 454)
        Me.TabPage_M8000.TabIndex = 14
        Me.TabPage_M8000.Text = "M8000"
        '
        'Lbl_Address_M8000
        '
        Me.Lbl_Address_M8000.AutoSize = True
        Me.Lbl_Address_M8000.BackColor = System.Drawing.Color.Silver
        Me.Lbl_Address_M8000.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Address_M8000.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Address_M8000.Location = New System.Drawing.Point(159, 34)
        Me.Lbl_Address_M8000.Name = "Lbl_Address_M8000"
        Me.Lbl_Address_M8000.Size = New System.Drawing.Size(64, 16)
        Me.Lbl_Address_M8000.TabIndex = 36
        Me.Lbl_Address_M8000.Text = "00000000"
        Me.Lbl_Address_M8000.Visible = False
        '
        'Btn_clear_DGV_M8000
        '
        Me.Btn_clear_DGV_M8000.Location = New System.Drawing.Point(558, 13)
        Me.Btn_clear_DGV_M8000.Name = "Btn_clear_DGV_M8000"
        Me.Btn_clear_DGV_M8000.Size = New System.Drawing.Size(75, 23)
        Me.Btn_clear_DGV_M8000.TabIndex = 38
        Me.Btn_clear_DGV_M8000.Text = "Clear"
        Me.Btn_clear_DGV_M8000.UseVisualStyleBackColor = True
        Me.Btn_clear_DGV_M8000.Visible = False
        '
        'DGV_M8000
        '
        Me.DGV_M8000.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_M8000.DefaultCellStyle = DataGridViewCellStyle12
        Me.DGV_M8000.Location = New System.Drawing.Point(10, 70)
        Me.DGV_M8000.Name = "DGV_M8000"
        Me.DGV_M8000.RowTemplate.Height = 24
        Me.DGV_M8000.Size = New System.Drawing.Size(600, 370)
        Me.DGV_M8000.TabIndex = 37
        '
        'NumUD_Address_M8000
        '
        Me.NumUD_Address_M8000.Enabled = False
        Me.NumUD_Address_M8000.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumUD_Address_M8000.Location = New System.Drawing.Point(110, 10)
        Me.NumUD_Address_M8000.Maximum = New Decimal(New Integer() {8000, 0, 0, 0})
        Me.NumUD_Address_M8000.Minimum = New Decimal(New Integer() {8000, 0, 0, 0})
        Me.NumUD_Address_M8000.Name = "NumUD_Address_M8000"
        Me.NumUD_Address_M8000.Size = New System.Drawing.Size(80, 22)
        Me.NumUD_Address_M8000.TabIndex = 35
        Me.NumUD_Address_M8000.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumUD_Address_M8000.Value = New Decimal(New Integer() {8000, 0, 0, 0})
        '
        'Btn_Read_M8000
        '
        Me.Btn_Read_M8000.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Read_M8000.Location = New System.Drawing.Point(10, 10)
        Me.Btn_Read_M8000.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_Read_M8000.Name = "Btn_Read_M8000"
        Me.Btn_Read_M8000.Size = New System.Drawing.Size(90, 25)
        Me.Btn_Read_M8000.TabIndex = 32
        Me.Btn_Read_M8000.Text = "Read M8000"
        Me.Btn_Read_M8000.UseVisualStyleBackColor = True
        '
        'LstOutput_M8000
        '
        Me.LstOutput_M8000.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LstOutput_M8000.FormattingEnabled = True
        Me.LstOutput_M8000.ItemHeight = 16
        Me.LstOutput_M8000.Location = New System.Drawing.Point(200, 10)
        Me.LstOutput_M8000.Margin = New System.Windows.Forms.Padding(4)
        Me.LstOutput_M8000.Name = "LstOutput_M8000"
        Me.LstOutput_M8000.Size = New System.Drawing.Size(410, 20)
        Me.LstOutput_M8000.TabIndex = 33
        Me.LstOutput_M8000.Visible = False
        '
        'TxtRxResponse_M8000
        '
        Me.TxtRxResponse_M8000.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtRxResponse_M8000.Location = New System.Drawing.Point(10, 40)
        Me.TxtRxResponse_M8000.Name = "TxtRxResponse_M8000"
        Me.TxtRxResponse_M8000.Size = New System.Drawing.Size(600, 22)
        Me.TxtRxResponse_M8000.TabIndex = 34
        '
        'TabPage_PLC_type
        '
        Me.TabPage_PLC_type.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_PLC_type.Controls.Add(Me.TxtRxResponse_RUN_STOP)
        Me.TabPage_PLC_type.Controls.Add(Me.Txt_Send_STOP)
        Me.TabPage_PLC_type.Controls.Add(Me.Txt_Send_RUN)
        Me.TabPage_PLC_type.Controls.Add(Me.Btn_Stop)
        Me.TabPage_PLC_type.Controls.Add(Me.Btn_Run)
        Me.TabPage_PLC_type.Controls.Add(Me.Label5)
        Me.TabPage_PLC_type.Controls.Add(Me.Button1)
        Me.TabPage_PLC_type.Controls.Add(Me.DataGridView1)
        Me.TabPage_PLC_type.Controls.Add(Me.NumericUpDown1)
        Me.TabPage_PLC_type.Controls.Add(Me.Btn_Read_PLCtype)
        Me.TabPage_PLC_type.Controls.Add(Me.LstOutput_PLCtype)
        Me.TabPage_PLC_type.Controls.Add(Me.TxtRxResponse_PLCtype)
        Me.TabPage_PLC_type.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_PLC_type.Name = "TabPage_PLC_type"
        Me.TabPage_PLC_type.Size = New System.Drawing.Size(642, 454)
        Me.TabPage_PLC_type.TabIndex = 15
        Me.TabPage_PLC_type.Text = "PLC type"
        '
        'TxtRxResponse_RUN_STOP
        '
        Me.TxtRxResponse_RUN_STOP.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtRxResponse_RUN_STOP.Location = New System.Drawing.Point(10, 251)
        Me.TxtRxResponse_RUN_STOP.Name = "TxtRxResponse_RUN_STOP"
        Me.TxtRxResponse_RUN_STOP.Size = New System.Drawing.Size(600, 22)
        Me.TxtRxResponse_RUN_STOP.TabIndex = 67
        Me.TxtRxResponse_RUN_STOP.Visible = False
        '
        'Txt_Send_STOP
        '
        Me.Txt_Send_STOP.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Send_STOP.Location = New System.Drawing.Point(107, 222)
        Me.Txt_Send_STOP.Name = "Txt_Send_STOP"
        Me.Txt_Send_STOP.Size = New System.Drawing.Size(127, 22)
        Me.Txt_Send_STOP.TabIndex = 66
        Me.Txt_Send_STOP.Text = "14FF000A"
        Me.Txt_Send_STOP.Visible = False
        '
        'Txt_Send_RUN
        '
        Me.Txt_Send_RUN.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Send_RUN.Location = New System.Drawing.Point(107, 189)
        Me.Txt_Send_RUN.Name = "Txt_Send_RUN"
        Me.Txt_Send_RUN.Size = New System.Drawing.Size(127, 22)
        Me.Txt_Send_RUN.TabIndex = 65
        Me.Txt_Send_RUN.Text = "13FF000A"
        Me.Txt_Send_RUN.Visible = False
        '
        'Btn_Stop
        '
        Me.Btn_Stop.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Stop.Location = New System.Drawing.Point(10, 219)
        Me.Btn_Stop.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_Stop.Name = "Btn_Stop"
        Me.Btn_Stop.Size = New System.Drawing.Size(90, 25)
        Me.Btn_Stop.TabIndex = 64
        Me.Btn_Stop.Text = "STOP"
        Me.Btn_Stop.UseVisualStyleBackColor = True
        Me.Btn_Stop.Visible = False
        '
        'Btn_Run
        '
        Me.Btn_Run.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Run.Location = New System.Drawing.Point(10, 186)
        Me.Btn_Run.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_Run.Name = "Btn_Run"
        Me.Btn_Run.Size = New System.Drawing.Size(90, 25)
        Me.Btn_Run.TabIndex = 63
        Me.Btn_Run.Text = "RUN"
        Me.Btn_Run.UseVisualStyleBackColor = True
        Me.Btn_Run.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Silver
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(170, 34)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(64, 16)
        Me.Label5.TabIndex = 60
        Me.Label5.Text = "00000000"
        Me.Label5.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(564, 147)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 62
        Me.Button1.Text = "Clear"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'DataGridView1
        '
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridView1.Location = New System.Drawing.Point(10, 70)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowTemplate.Height = 24
        Me.DataGridView1.Size = New System.Drawing.Size(600, 100)
        Me.DataGridView1.TabIndex = 61
        Me.DataGridView1.Visible = False
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown1.Location = New System.Drawing.Point(110, 10)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {136, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(80, 22)
        Me.NumericUpDown1.TabIndex = 59
        Me.NumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown1.Visible = False
        '
        'Btn_Read_PLCtype
        '
        Me.Btn_Read_PLCtype.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Read_PLCtype.Location = New System.Drawing.Point(10, 10)
        Me.Btn_Read_PLCtype.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_Read_PLCtype.Name = "Btn_Read_PLCtype"
        Me.Btn_Read_PLCtype.Size = New System.Drawing.Size(90, 25)
        Me.Btn_Read_PLCtype.TabIndex = 56
        Me.Btn_Read_PLCtype.Text = "PLC type"
        Me.Btn_Read_PLCtype.UseVisualStyleBackColor = True
        '
        'LstOutput_PLCtype
        '
        Me.LstOutput_PLCtype.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LstOutput_PLCtype.FormattingEnabled = True
        Me.LstOutput_PLCtype.ItemHeight = 16
        Me.LstOutput_PLCtype.Location = New System.Drawing.Point(200, 10)
        Me.LstOutput_PLCtype.Margin = New System.Windows.Forms.Padding(4)
        Me.LstOutput_PLCtype.Name = "LstOutput_PLCtype"
        Me.LstOutput_PLCtype.Size = New System.Drawing.Size(410, 20)
        Me.LstOutput_PLCtype.TabIndex = 57
        '
        'TxtRxResponse_PLCtype
        '
        Me.TxtRxResponse_PLCtype.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtRxResponse_PLCtype.Location = New System.Drawing.Point(10, 40)
        Me.TxtRxResponse_PLCtype.Name = "TxtRxResponse_PLCtype"
        Me.TxtRxResponse_PLCtype.Size = New System.Drawing.Size(600, 22)
        Me.TxtRxResponse_PLCtype.TabIndex = 58
        '
        'TabPage_TS
        '
        Me.TabPage_TS.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_TS.Controls.Add(Me.Lbl_Address_TS)
        Me.TabPage_TS.Controls.Add(Me.Btn_clear_DGV_TS)
        Me.TabPage_TS.Controls.Add(Me.DGV_TS)
        Me.TabPage_TS.Controls.Add(Me.NumUD_Address_TS)
        Me.TabPage_TS.Controls.Add(Me.Btn_Read_TS)
        Me.TabPage_TS.Controls.Add(Me.LstOutput_TS)
        Me.TabPage_TS.Controls.Add(Me.TxtRxResponse_TS)
        Me.TabPage_TS.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_TS.Name = "TabPage_TS"
        Me.TabPage_TS.Size = New System.Drawing.Size(642, 454)
        Me.TabPage_TS.TabIndex = 3
        '
        'Lbl_Address_TS
        '
        Me.Lbl_Address_TS.AutoSize = True
        Me.Lbl_Address_TS.BackColor = System.Drawing.Color.Silver
        Me.Lbl_Address_TS.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Address_TS.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Address_TS.Location = New System.Drawing.Point(129, 22)
        Me.Lbl_Address_TS.Name = "Lbl_Address_TS"
        Me.Lbl_Address_TS.Size = New System.Drawing.Size(64, 16)
        Me.Lbl_Address_TS.TabIndex = 37
        Me.Lbl_Address_TS.Text = "00000000"
        Me.Lbl_Address_TS.Visible = False
        '
        'Btn_clear_DGV_TS
        '
        Me.Btn_clear_DGV_TS.Location = New System.Drawing.Point(559, 15)
        Me.Btn_clear_DGV_TS.Name = "Btn_clear_DGV_TS"
        Me.Btn_clear_DGV_TS.Size = New System.Drawing.Size(75, 23)
        Me.Btn_clear_DGV_TS.TabIndex = 39
        Me.Btn_clear_DGV_TS.Text = "Clear"
        Me.Btn_clear_DGV_TS.UseVisualStyleBackColor = True
        Me.Btn_clear_DGV_TS.Visible = False
        '
        'DGV_TS
        '
        Me.DGV_TS.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_TS.DefaultCellStyle = DataGridViewCellStyle14
        Me.DGV_TS.Location = New System.Drawing.Point(10, 70)
        Me.DGV_TS.Name = "DGV_TS"
        Me.DGV_TS.RowTemplate.Height = 24
        Me.DGV_TS.Size = New System.Drawing.Size(600, 370)
        Me.DGV_TS.TabIndex = 38
        Me.DGV_TS.Visible = False
        '
        'NumUD_Address_TS
        '
        Me.NumUD_Address_TS.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumUD_Address_TS.Location = New System.Drawing.Point(110, 10)
        Me.NumUD_Address_TS.Maximum = New Decimal(New Integer() {448, 0, 0, 0})
        Me.NumUD_Address_TS.Name = "NumUD_Address_TS"
        Me.NumUD_Address_TS.Size = New System.Drawing.Size(80, 22)
        Me.NumUD_Address_TS.TabIndex = 36
        Me.NumUD_Address_TS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumUD_Address_TS.Visible = False
        '
        'Btn_Read_TS
        '
        Me.Btn_Read_TS.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Read_TS.Location = New System.Drawing.Point(10, 10)
        Me.Btn_Read_TS.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_Read_TS.Name = "Btn_Read_TS"
        Me.Btn_Read_TS.Size = New System.Drawing.Size(90, 25)
        Me.Btn_Read_TS.TabIndex = 32
        Me.Btn_Read_TS.Text = "Read TS"
        Me.Btn_Read_TS.UseVisualStyleBackColor = True
        Me.Btn_Read_TS.Visible = False
        '
        'LstOutput_TS
        '
        Me.LstOutput_TS.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LstOutput_TS.FormattingEnabled = True
        Me.LstOutput_TS.ItemHeight = 16
        Me.LstOutput_TS.Location = New System.Drawing.Point(200, 10)
        Me.LstOutput_TS.Margin = New System.Windows.Forms.Padding(4)
        Me.LstOutput_TS.Name = "LstOutput_TS"
        Me.LstOutput_TS.Size = New System.Drawing.Size(410, 20)
        Me.LstOutput_TS.TabIndex = 33
        Me.LstOutput_TS.Visible = False
        '
        'TxtRxResponse_TS
        '
        Me.TxtRxResponse_TS.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtRxResponse_TS.Location = New System.Drawing.Point(10, 40)
        Me.TxtRxResponse_TS.Name = "TxtRxResponse_TS"
        Me.TxtRxResponse_TS.Size = New System.Drawing.Size(600, 22)
        Me.TxtRxResponse_TS.TabIndex = 34
        Me.TxtRxResponse_TS.Visible = False
        '
        'TabPage_CS
        '
        Me.TabPage_CS.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_CS.Controls.Add(Me.Lbl_Address_CS)
        Me.TabPage_CS.Controls.Add(Me.Btn_clear_DGV_CS)
        Me.TabPage_CS.Controls.Add(Me.DGV_CS)
        Me.TabPage_CS.Controls.Add(Me.NumUD_Address_CS)
        Me.TabPage_CS.Controls.Add(Me.Btn_Read_CS)
        Me.TabPage_CS.Controls.Add(Me.LstOutput_CS)
        Me.TabPage_CS.Controls.Add(Me.TxtRxResponse_CS)
        Me.TabPage_CS.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_CS.Name = "TabPage_CS"
        Me.TabPage_CS.Size = New System.Drawing.Size(642, 454)
        Me.TabPage_CS.TabIndex = 5
        '
        'Lbl_Address_CS
        '
        Me.Lbl_Address_CS.AutoSize = True
        Me.Lbl_Address_CS.BackColor = System.Drawing.Color.Silver
        Me.Lbl_Address_CS.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Address_CS.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Address_CS.Location = New System.Drawing.Point(170, 34)
        Me.Lbl_Address_CS.Name = "Lbl_Address_CS"
        Me.Lbl_Address_CS.Size = New System.Drawing.Size(64, 16)
        Me.Lbl_Address_CS.TabIndex = 53
        Me.Lbl_Address_CS.Text = "00000000"
        Me.Lbl_Address_CS.Visible = False
        '
        'Btn_clear_DGV_CS
        '
        Me.Btn_clear_DGV_CS.Location = New System.Drawing.Point(559, 13)
        Me.Btn_clear_DGV_CS.Name = "Btn_clear_DGV_CS"
        Me.Btn_clear_DGV_CS.Size = New System.Drawing.Size(75, 23)
        Me.Btn_clear_DGV_CS.TabIndex = 55
        Me.Btn_clear_DGV_CS.Text = "Clear"
        Me.Btn_clear_DGV_CS.UseVisualStyleBackColor = True
        Me.Btn_clear_DGV_CS.Visible = False
        '
        'DGV_CS
        '
        Me.DGV_CS.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_CS.DefaultCellStyle = DataGridViewCellStyle15
        Me.DGV_CS.Location = New System.Drawing.Point(10, 70)
        Me.DGV_CS.Name = "DGV_CS"
        Me.DGV_CS.RowTemplate.Height = 24
        Me.DGV_CS.Size = New System.Drawing.Size(600, 370)
        Me.DGV_CS.TabIndex = 54
        Me.DGV_CS.Visible = False
        '
        'NumUD_Address_CS
        '
        Me.NumUD_Address_CS.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumUD_Address_CS.Location = New System.Drawing.Point(110, 10)
        Me.NumUD_Address_CS.Maximum = New Decimal(New Integer() {136, 0, 0, 0})
        Me.NumUD_Address_CS.Name = "NumUD_Address_CS"
        Me.NumUD_Address_CS.Size = New System.Drawing.Size(80, 22)
        Me.NumUD_Address_CS.TabIndex = 52
        Me.NumUD_Address_CS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumUD_Address_CS.Visible = False
        '
        'Btn_Read_CS
        '
        Me.Btn_Read_CS.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Read_CS.Location = New System.Drawing.Point(10, 10)
        Me.Btn_Read_CS.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_Read_CS.Name = "Btn_Read_CS"
        Me.Btn_Read_CS.Size = New System.Drawing.Size(90, 25)
        Me.Btn_Read_CS.TabIndex = 48
        Me.Btn_Read_CS.Text = "Read CS"
        Me.Btn_Read_CS.UseVisualStyleBackColor = True
        Me.Btn_Read_CS.Visible = False
        '
        'LstOutput_CS
        '
        Me.LstOutput_CS.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LstOutput_CS.FormattingEnabled = True
        Me.LstOutput_CS.ItemHeight = 16
        Me.LstOutput_CS.Location = New System.Drawing.Point(200, 10)
        Me.LstOutput_CS.Margin = New System.Windows.Forms.Padding(4)
        Me.LstOutput_CS.Name = "LstOutput_CS"
        Me.LstOutput_CS.Size = New System.Drawing.Size(410, 20)
        Me.LstOutput_CS.TabIndex = 49
        Me.LstOutput_CS.Visible = False
        '
        'TxtRxResponse_CS
        '
        Me.TxtRxResponse_CS.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtRxResponse_CS.Location = New System.Drawing.Point(10, 40)
        Me.TxtRxResponse_CS.Name = "TxtRxResponse_CS"
        Me.TxtRxResponse_CS.Size = New System.Drawing.Size(600, 22)
        Me.TxtRxResponse_CS.TabIndex = 50
        Me.TxtRxResponse_CS.Visible = False
        '
        'TabPage_S
        '
        Me.TabPage_S.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_S.Controls.Add(Me.Btn_Read_S)
        Me.TabPage_S.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_S.Name = "TabPage_S"
        Me.TabPage_S.Size = New System.Drawing.Size(642, 454)
        Me.TabPage_S.TabIndex = 9
        '
        'Btn_Read_S
        '
        Me.Btn_Read_S.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Read_S.Location = New System.Drawing.Point(10, 10)
        Me.Btn_Read_S.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_Read_S.Name = "Btn_Read_S"
        Me.Btn_Read_S.Size = New System.Drawing.Size(90, 25)
        Me.Btn_Read_S.TabIndex = 49
        Me.Btn_Read_S.Text = "Read S"
        Me.Btn_Read_S.UseVisualStyleBackColor = True
        Me.Btn_Read_S.Visible = False
        '
        'TabPage1
        '
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(642, 454)
        Me.TabPage1.TabIndex = 16
        Me.TabPage1.Text = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'NumUD_PortNum
        '
        Me.NumUD_PortNum.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumUD_PortNum.Location = New System.Drawing.Point(210, 15)
        Me.NumUD_PortNum.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumUD_PortNum.Name = "NumUD_PortNum"
        Me.NumUD_PortNum.Size = New System.Drawing.Size(72, 26)
        Me.NumUD_PortNum.TabIndex = 15
        Me.NumUD_PortNum.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumUD_PortNum.Value = New Decimal(New Integer() {10000, 0, 0, 0})
        '
        'GpBox_Select_FX
        '
        Me.GpBox_Select_FX.BackColor = System.Drawing.Color.Silver
        Me.GpBox_Select_FX.Controls.Add(Me.RdBtn_FX3S)
        Me.GpBox_Select_FX.Controls.Add(Me.RdBtn_FX3G)
        Me.GpBox_Select_FX.Controls.Add(Me.RdBtn_FX3U)
        Me.GpBox_Select_FX.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GpBox_Select_FX.Location = New System.Drawing.Point(300, 10)
        Me.GpBox_Select_FX.Name = "GpBox_Select_FX"
        Me.GpBox_Select_FX.Size = New System.Drawing.Size(314, 32)
        Me.GpBox_Select_FX.TabIndex = 16
        Me.GpBox_Select_FX.TabStop = False
        Me.GpBox_Select_FX.Text = "Select FX"
        '
        'RdBtn_FX3S
        '
        Me.RdBtn_FX3S.AutoSize = True
        Me.RdBtn_FX3S.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RdBtn_FX3S.Location = New System.Drawing.Point(78, 8)
        Me.RdBtn_FX3S.Name = "RdBtn_FX3S"
        Me.RdBtn_FX3S.Size = New System.Drawing.Size(59, 20)
        Me.RdBtn_FX3S.TabIndex = 2
        Me.RdBtn_FX3S.Text = "FX3S"
        Me.RdBtn_FX3S.UseVisualStyleBackColor = True
        '
        'RdBtn_FX3G
        '
        Me.RdBtn_FX3G.AutoSize = True
        Me.RdBtn_FX3G.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RdBtn_FX3G.Location = New System.Drawing.Point(150, 8)
        Me.RdBtn_FX3G.Name = "RdBtn_FX3G"
        Me.RdBtn_FX3G.Size = New System.Drawing.Size(60, 20)
        Me.RdBtn_FX3G.TabIndex = 1
        Me.RdBtn_FX3G.Text = "FX3G"
        Me.RdBtn_FX3G.UseVisualStyleBackColor = True
        '
        'RdBtn_FX3U
        '
        Me.RdBtn_FX3U.AutoSize = True
        Me.RdBtn_FX3U.Checked = True
        Me.RdBtn_FX3U.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RdBtn_FX3U.Location = New System.Drawing.Point(223, 8)
        Me.RdBtn_FX3U.Name = "RdBtn_FX3U"
        Me.RdBtn_FX3U.Size = New System.Drawing.Size(59, 20)
        Me.RdBtn_FX3U.TabIndex = 0
        Me.RdBtn_FX3U.TabStop = True
        Me.RdBtn_FX3U.Text = "FX3U"
        Me.RdBtn_FX3U.UseVisualStyleBackColor = True
        '
        'Form_07_FX3UENETADP
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(651, 532)
        Me.Controls.Add(Me.GpBox_Select_FX)
        Me.Controls.Add(Me.NumUD_PortNum)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Txt_IP)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Form_07_FX3UENETADP"
        Me.Text = "FX3U-ENET-ADP"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage_PIC1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_PIC2.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1_D.ResumeLayout(False)
        Me.TabPage1_D.PerformLayout()
        CType(Me.DGV_D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGV_D_straight, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_Write_D.ResumeLayout(False)
        Me.GroupBox_Write_D.PerformLayout()
        CType(Me.NumUD_value_D_1word, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumUD_value_D_2word, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumUD_Address_Write_D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumUD_Address_D, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_D8000.ResumeLayout(False)
        Me.TabPage_D8000.PerformLayout()
        CType(Me.DGV_D8000, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumUD_Address_D8000, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_R.ResumeLayout(False)
        Me.TabPage_R.PerformLayout()
        CType(Me.DGV_R, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGV_R_straight, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_R.ResumeLayout(False)
        Me.GroupBox_R.PerformLayout()
        CType(Me.NumUD_value_R_1word, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumUD_value_R_2word, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumUD_Address_Write_R, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumUD_Address_R, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_TN.ResumeLayout(False)
        Me.TabPage_TN.PerformLayout()
        CType(Me.DGV_TN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumUD_Address_TN, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_CN.ResumeLayout(False)
        Me.TabPage_CN.PerformLayout()
        CType(Me.DGV_CN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumUD_Address_CN, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_CN200.ResumeLayout(False)
        Me.TabPage_CN200.PerformLayout()
        CType(Me.DGV_CN200, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumUD_Address_CN200, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_X.ResumeLayout(False)
        Me.TabPage_X.PerformLayout()
        CType(Me.DGV_X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumUD_Address_X, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_Y.ResumeLayout(False)
        Me.TabPage_Y.PerformLayout()
        CType(Me.DGV_Y, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumUD_Address_Y, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_M.ResumeLayout(False)
        Me.TabPage_M.PerformLayout()
        CType(Me.NumUD_Address_Write_M, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGV_M, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumUD_Address_M, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_M8000.ResumeLayout(False)
        Me.TabPage_M8000.PerformLayout()
        CType(Me.DGV_M8000, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumUD_Address_M8000, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_PLC_type.ResumeLayout(False)
        Me.TabPage_PLC_type.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_TS.ResumeLayout(False)
        Me.TabPage_TS.PerformLayout()
        CType(Me.DGV_TS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumUD_Address_TS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_CS.ResumeLayout(False)
        Me.TabPage_CS.PerformLayout()
        CType(Me.DGV_CS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumUD_Address_CS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_S.ResumeLayout(False)
        CType(Me.NumUD_PortNum, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GpBox_Select_FX.ResumeLayout(False)
        Me.GpBox_Select_FX.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
