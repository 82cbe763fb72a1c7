Partial Class Form_31_English
    Inherits System.Windows.Forms.Form

    'NOTA: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.DGV_test = New System.Windows.Forms.DataGridView()
        Me.Btn_Auto_2728 = New System.Windows.Forms.Button()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.Btn_stop_wav = New System.Windows.Forms.Button()
        Me.Lbl_Index = New System.Windows.Forms.Label()
        Me.Lbl_show_English = New System.Windows.Forms.Label()
        Me.Lbl_key_num = New System.Windows.Forms.Label()
        Me.Timer_autoplay_2728 = New System.Windows.Forms.Timer(Me.components)
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Btn_Stop = New System.Windows.Forms.Button()
        Me.Btn_Resume = New System.Windows.Forms.Button()
        Me.Btn_pause = New System.Windows.Forms.Button()
        Me.Btn_voice = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.btnSearch = New System.Windows.Forms.Button()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Btn_Export = New System.Windows.Forms.Button()
        Me.Btn_Readcsv_2728 = New System.Windows.Forms.Button()
        Me.DGV_2728 = New System.Windows.Forms.DataGridView()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Btn_Stop_115 = New System.Windows.Forms.Button()
        Me.Btn_Auto_115 = New System.Windows.Forms.Button()
        Me.DGV_English_Everyday115 = New System.Windows.Forms.DataGridView()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.DGV_Practise = New System.Windows.Forms.DataGridView()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.GroupBox_age = New System.Windows.Forms.GroupBox()
        Me.Rbn_Age_Teen = New System.Windows.Forms.RadioButton()
        Me.Rbn_Age_Senior = New System.Windows.Forms.RadioButton()
        Me.Rbn_Age_NotSet = New System.Windows.Forms.RadioButton()
        Me.Rbn_Age_Child = New System.Windows.Forms.RadioButton()
        Me.Rbn_Age_Adult = New System.Windows.Forms.RadioButton()
        Me.GroupBox_Gender = New System.Windows.Forms.GroupBox()
        Me.Rbn_Gender_Hanhan = New System.Windows.Forms.RadioButton()
        Me.Rbn_Gender_Zhiwei = New System.Windows.Forms.RadioButton()
        Me.Rbn_Gender_Yating = New System.Windows.Forms.RadioButton()
        Me.Rbn_Gender_Mark = New System.Windows.Forms.RadioButton()
        Me.Rbn_Gender_Neutral = New System.Windows.Forms.RadioButton()
        Me.Rbn_Gender_Male = New System.Windows.Forms.RadioButton()
        Me.Rbn_Gender_Female = New System.Windows.Forms.RadioButton()
        Me.Label_Rate = New System.Windows.Forms.Label()
        Me.NumUD_Rate = New System.Windows.Forms.NumericUpDown()
        Me.Lbl_show_Chinese = New System.Windows.Forms.Label()
        Me.BtnUp = New System.Windows.Forms.Button()
        Me.BtnMute = New System.Windows.Forms.Button()
        Me.BtnDown = New System.Windows.Forms.Button()
        Me.Timer_volume_up = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_volume_down = New System.Windows.Forms.Timer(Me.components)
        Me.BtnZero = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Lbl_Volume = New System.Windows.Forms.Label()
        Me.Timer_autoplay_115 = New System.Windows.Forms.Timer(Me.components)
        Me.BkWorker = New System.ComponentModel.BackgroundWorker()
        Me.Lbl_showTabcontrolSelectedIndex = New System.Windows.Forms.Label()
        CType(Me.DGV_test, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.DGV_2728, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.DGV_English_Everyday115, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        CType(Me.DGV_Practise, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_age.SuspendLayout()
        Me.GroupBox_Gender.SuspendLayout()
        CType(Me.NumUD_Rate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(10, 388)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 27)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Data to PDF"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'DGV_test
        '
        Me.DGV_test.AllowUserToDeleteRows = False
        Me.DGV_test.BackgroundColor = System.Drawing.Color.Silver
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_test.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DGV_test.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_test.DefaultCellStyle = DataGridViewCellStyle2
        Me.DGV_test.Location = New System.Drawing.Point(3, 3)
        Me.DGV_test.Name = "DGV_test"
        Me.DGV_test.RowTemplate.Height = 24
        Me.DGV_test.Size = New System.Drawing.Size(636, 345)
        Me.DGV_test.TabIndex = 2
        Me.DGV_test.Visible = False
        '
        'Btn_Auto_2728
        '
        Me.Btn_Auto_2728.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_Auto_2728.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Auto_2728.Location = New System.Drawing.Point(444, 6)
        Me.Btn_Auto_2728.Name = "Btn_Auto_2728"
        Me.Btn_Auto_2728.Size = New System.Drawing.Size(50, 25)
        Me.Btn_Auto_2728.TabIndex = 3
        Me.Btn_Auto_2728.Text = "Auto"
        Me.Btn_Auto_2728.UseVisualStyleBackColor = False
        '
        'Btn_stop_wav
        '
        Me.Btn_stop_wav.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_stop_wav.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_stop_wav.Location = New System.Drawing.Point(500, 6)
        Me.Btn_stop_wav.Name = "Btn_stop_wav"
        Me.Btn_stop_wav.Size = New System.Drawing.Size(50, 25)
        Me.Btn_stop_wav.TabIndex = 4
        Me.Btn_stop_wav.Text = "Stop"
        Me.Btn_stop_wav.UseVisualStyleBackColor = False
        '
        'Lbl_Index
        '
        Me.Lbl_Index.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Index.AutoSize = True
        Me.Lbl_Index.BackColor = System.Drawing.Color.Silver
        Me.Lbl_Index.Font = New System.Drawing.Font("Consolas", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Index.Location = New System.Drawing.Point(106, 388)
        Me.Lbl_Index.Name = "Lbl_Index"
        Me.Lbl_Index.Size = New System.Drawing.Size(60, 22)
        Me.Lbl_Index.TabIndex = 5
        Me.Lbl_Index.Text = "Lbl  "
        '
        'Lbl_show_English
        '
        Me.Lbl_show_English.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Lbl_show_English.AutoSize = True
        Me.Lbl_show_English.BackColor = System.Drawing.Color.Black
        Me.Lbl_show_English.Font = New System.Drawing.Font("微軟正黑體", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_show_English.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Lbl_show_English.Location = New System.Drawing.Point(174, 380)
        Me.Lbl_show_English.Name = "Lbl_show_English"
        Me.Lbl_show_English.Size = New System.Drawing.Size(123, 40)
        Me.Lbl_show_English.TabIndex = 6
        Me.Lbl_show_English.Text = "English"
        '
        'Lbl_key_num
        '
        Me.Lbl_key_num.AutoSize = True
        Me.Lbl_key_num.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lbl_key_num.Location = New System.Drawing.Point(105, 32)
        Me.Lbl_key_num.Name = "Lbl_key_num"
        Me.Lbl_key_num.Size = New System.Drawing.Size(66, 16)
        Me.Lbl_key_num.TabIndex = 7
        Me.Lbl_key_num.Text = "Key num"
        Me.Lbl_key_num.Visible = False
        '
        'Timer_autoplay_2728
        '
        Me.Timer_autoplay_2728.Interval = 3800
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.DrawMode = System.Windows.Forms.TabDrawMode.OwnerDrawFixed
        Me.TabControl1.Location = New System.Drawing.Point(172, 2)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(650, 378)
        Me.TabControl1.TabIndex = 9
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Transparent
        Me.TabPage1.Controls.Add(Me.Button2)
        Me.TabPage1.Controls.Add(Me.Btn_Stop)
        Me.TabPage1.Controls.Add(Me.Btn_Resume)
        Me.TabPage1.Controls.Add(Me.Btn_pause)
        Me.TabPage1.Controls.Add(Me.Btn_voice)
        Me.TabPage1.Controls.Add(Me.TextBox1)
        Me.TabPage1.Controls.Add(Me.DGV_test)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(642, 352)
        Me.TabPage1.TabIndex = 2
        Me.TabPage1.Text = "Voice   "
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.Control
        Me.Button2.Location = New System.Drawing.Point(560, 11)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 19
        Me.Button2.Text = "MsgBox"
        Me.Button2.UseVisualStyleBackColor = False
        Me.Button2.Visible = False
        '
        'Btn_Stop
        '
        Me.Btn_Stop.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_Stop.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Stop.Location = New System.Drawing.Point(265, 9)
        Me.Btn_Stop.Name = "Btn_Stop"
        Me.Btn_Stop.Size = New System.Drawing.Size(80, 25)
        Me.Btn_Stop.TabIndex = 8
        Me.Btn_Stop.Text = "Stop"
        Me.Btn_Stop.UseVisualStyleBackColor = False
        '
        'Btn_Resume
        '
        Me.Btn_Resume.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_Resume.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Resume.Location = New System.Drawing.Point(179, 9)
        Me.Btn_Resume.Name = "Btn_Resume"
        Me.Btn_Resume.Size = New System.Drawing.Size(80, 25)
        Me.Btn_Resume.TabIndex = 6
        Me.Btn_Resume.Text = "Resume"
        Me.Btn_Resume.UseVisualStyleBackColor = False
        '
        'Btn_pause
        '
        Me.Btn_pause.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_pause.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_pause.Location = New System.Drawing.Point(93, 9)
        Me.Btn_pause.Name = "Btn_pause"
        Me.Btn_pause.Size = New System.Drawing.Size(80, 25)
        Me.Btn_pause.TabIndex = 5
        Me.Btn_pause.Text = "Pause"
        Me.Btn_pause.UseVisualStyleBackColor = False
        '
        'Btn_voice
        '
        Me.Btn_voice.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_voice.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_voice.Location = New System.Drawing.Point(7, 9)
        Me.Btn_voice.Name = "Btn_voice"
        Me.Btn_voice.Size = New System.Drawing.Size(80, 25)
        Me.Btn_voice.TabIndex = 4
        Me.Btn_voice.Text = "Play"
        Me.Btn_voice.UseVisualStyleBackColor = False
        '
        'TextBox1
        '
        Me.TextBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox1.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(7, 40)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox1.Size = New System.Drawing.Size(630, 307)
        Me.TextBox1.TabIndex = 3
        Me.TextBox1.Text = "That's good approach"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.Silver
        Me.TabPage2.Controls.Add(Me.btnSearch)
        Me.TabPage2.Controls.Add(Me.TextBox2)
        Me.TabPage2.Controls.Add(Me.Btn_Export)
        Me.TabPage2.Controls.Add(Me.Btn_Readcsv_2728)
        Me.TabPage2.Controls.Add(Me.DGV_2728)
        Me.TabPage2.Controls.Add(Me.Btn_stop_wav)
        Me.TabPage2.Controls.Add(Me.Btn_Auto_2728)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(642, 352)
        Me.TabPage2.TabIndex = 0
        Me.TabPage2.Text = "English_2728   "
        '
        'btnSearch
        '
        Me.btnSearch.BackColor = System.Drawing.SystemColors.Control
        Me.btnSearch.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnSearch.Location = New System.Drawing.Point(238, 6)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(67, 25)
        Me.btnSearch.TabIndex = 16
        Me.btnSearch.Text = "Search"
        Me.btnSearch.UseVisualStyleBackColor = False
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(56, 6)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(176, 27)
        Me.TextBox2.TabIndex = 17
        Me.TextBox2.Text = "home"
        '
        'Btn_Export
        '
        Me.Btn_Export.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_Export.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Export.Location = New System.Drawing.Point(556, 6)
        Me.Btn_Export.Name = "Btn_Export"
        Me.Btn_Export.Size = New System.Drawing.Size(67, 25)
        Me.Btn_Export.TabIndex = 13
        Me.Btn_Export.Text = "Export"
        Me.Btn_Export.UseVisualStyleBackColor = False
        '
        'Btn_Readcsv_2728
        '
        Me.Btn_Readcsv_2728.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_Readcsv_2728.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Readcsv_2728.Location = New System.Drawing.Point(354, 6)
        Me.Btn_Readcsv_2728.Name = "Btn_Readcsv_2728"
        Me.Btn_Readcsv_2728.Size = New System.Drawing.Size(84, 25)
        Me.Btn_Readcsv_2728.TabIndex = 12
        Me.Btn_Readcsv_2728.Text = "Read CSV"
        Me.Btn_Readcsv_2728.UseVisualStyleBackColor = False
        Me.Btn_Readcsv_2728.Visible = False
        '
        'DGV_2728
        '
        Me.DGV_2728.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGV_2728.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DGV_2728.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle22.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle22.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle22.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_2728.DefaultCellStyle = DataGridViewCellStyle22
        Me.DGV_2728.Location = New System.Drawing.Point(6, 37)
        Me.DGV_2728.Name = "DGV_2728"
        Me.DGV_2728.RowTemplate.Height = 24
        Me.DGV_2728.Size = New System.Drawing.Size(628, 310)
        Me.DGV_2728.TabIndex = 11
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.Silver
        Me.TabPage3.Controls.Add(Me.Btn_Stop_115)
        Me.TabPage3.Controls.Add(Me.Btn_Auto_115)
        Me.TabPage3.Controls.Add(Me.DGV_English_Everyday115)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(642, 352)
        Me.TabPage3.TabIndex = 1
        Me.TabPage3.Text = "Everyday 115   "
        '
        'Btn_Stop_115
        '
        Me.Btn_Stop_115.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_Stop_115.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Stop_115.Location = New System.Drawing.Point(500, 3)
        Me.Btn_Stop_115.Name = "Btn_Stop_115"
        Me.Btn_Stop_115.Size = New System.Drawing.Size(50, 27)
        Me.Btn_Stop_115.TabIndex = 15
        Me.Btn_Stop_115.Text = "Stop"
        Me.Btn_Stop_115.UseVisualStyleBackColor = False
        '
        'Btn_Auto_115
        '
        Me.Btn_Auto_115.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_Auto_115.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Auto_115.Location = New System.Drawing.Point(444, 3)
        Me.Btn_Auto_115.Name = "Btn_Auto_115"
        Me.Btn_Auto_115.Size = New System.Drawing.Size(50, 27)
        Me.Btn_Auto_115.TabIndex = 11
        Me.Btn_Auto_115.Text = "Auto"
        Me.Btn_Auto_115.UseVisualStyleBackColor = False
        '
        'DGV_English_Everyday115
        '
        Me.DGV_English_Everyday115.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGV_English_Everyday115.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DGV_English_Everyday115.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_English_Everyday115.DefaultCellStyle = DataGridViewCellStyle3
        Me.DGV_English_Everyday115.Location = New System.Drawing.Point(4, 33)
        Me.DGV_English_Everyday115.Name = "DGV_English_Everyday115"
        Me.DGV_English_Everyday115.RowTemplate.Height = 24
        Me.DGV_English_Everyday115.Size = New System.Drawing.Size(628, 315)
        Me.DGV_English_Everyday115.TabIndex = 10
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.Silver
        Me.TabPage4.Controls.Add(Me.DGV_Practise)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(642, 352)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Practise"
        '
        'DGV_Practise
        '
        Me.DGV_Practise.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGV_Practise.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DGV_Practise.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Consolas", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_Practise.DefaultCellStyle = DataGridViewCellStyle4
        Me.DGV_Practise.Location = New System.Drawing.Point(6, 31)
        Me.DGV_Practise.Name = "DGV_Practise"
        Me.DGV_Practise.RowTemplate.Height = 24
        Me.DGV_Practise.Size = New System.Drawing.Size(628, 315)
        Me.DGV_Practise.TabIndex = 11
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.Silver
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(642, 352)
        Me.TabPage5.TabIndex = 4
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.Color.Silver
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(642, 352)
        Me.TabPage6.TabIndex = 5
        '
        'TabPage7
        '
        Me.TabPage7.BackColor = System.Drawing.Color.Silver
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(642, 352)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = " "
        '
        'GroupBox_age
        '
        Me.GroupBox_age.Controls.Add(Me.Rbn_Age_Teen)
        Me.GroupBox_age.Controls.Add(Me.Rbn_Age_Senior)
        Me.GroupBox_age.Controls.Add(Me.Rbn_Age_NotSet)
        Me.GroupBox_age.Controls.Add(Me.Rbn_Age_Child)
        Me.GroupBox_age.Controls.Add(Me.Rbn_Age_Adult)
        Me.GroupBox_age.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.GroupBox_age.Location = New System.Drawing.Point(15, 411)
        Me.GroupBox_age.Name = "GroupBox_age"
        Me.GroupBox_age.Size = New System.Drawing.Size(81, 137)
        Me.GroupBox_age.TabIndex = 18
        Me.GroupBox_age.TabStop = False
        Me.GroupBox_age.Text = "Age"
        Me.GroupBox_age.Visible = False
        '
        'Rbn_Age_Teen
        '
        Me.Rbn_Age_Teen.AutoSize = True
        Me.Rbn_Age_Teen.Location = New System.Drawing.Point(6, 109)
        Me.Rbn_Age_Teen.Name = "Rbn_Age_Teen"
        Me.Rbn_Age_Teen.Size = New System.Drawing.Size(55, 21)
        Me.Rbn_Age_Teen.TabIndex = 8
        Me.Rbn_Age_Teen.Text = "Teen"
        Me.Rbn_Age_Teen.UseVisualStyleBackColor = True
        '
        'Rbn_Age_Senior
        '
        Me.Rbn_Age_Senior.AutoSize = True
        Me.Rbn_Age_Senior.Location = New System.Drawing.Point(6, 87)
        Me.Rbn_Age_Senior.Name = "Rbn_Age_Senior"
        Me.Rbn_Age_Senior.Size = New System.Drawing.Size(64, 21)
        Me.Rbn_Age_Senior.TabIndex = 7
        Me.Rbn_Age_Senior.Text = "Senior"
        Me.Rbn_Age_Senior.UseVisualStyleBackColor = True
        '
        'Rbn_Age_NotSet
        '
        Me.Rbn_Age_NotSet.AutoSize = True
        Me.Rbn_Age_NotSet.Location = New System.Drawing.Point(6, 65)
        Me.Rbn_Age_NotSet.Name = "Rbn_Age_NotSet"
        Me.Rbn_Age_NotSet.Size = New System.Drawing.Size(68, 21)
        Me.Rbn_Age_NotSet.TabIndex = 6
        Me.Rbn_Age_NotSet.Text = "NotSet"
        Me.Rbn_Age_NotSet.UseVisualStyleBackColor = True
        '
        'Rbn_Age_Child
        '
        Me.Rbn_Age_Child.AutoSize = True
        Me.Rbn_Age_Child.Location = New System.Drawing.Point(6, 43)
        Me.Rbn_Age_Child.Name = "Rbn_Age_Child"
        Me.Rbn_Age_Child.Size = New System.Drawing.Size(57, 21)
        Me.Rbn_Age_Child.TabIndex = 5
        Me.Rbn_Age_Child.Text = "Child"
        Me.Rbn_Age_Child.UseVisualStyleBackColor = True
        '
        'Rbn_Age_Adult
        '
        Me.Rbn_Age_Adult.AutoSize = True
        Me.Rbn_Age_Adult.Checked = True
        Me.Rbn_Age_Adult.Location = New System.Drawing.Point(6, 21)
        Me.Rbn_Age_Adult.Name = "Rbn_Age_Adult"
        Me.Rbn_Age_Adult.Size = New System.Drawing.Size(59, 21)
        Me.Rbn_Age_Adult.TabIndex = 4
        Me.Rbn_Age_Adult.TabStop = True
        Me.Rbn_Age_Adult.Text = "Adult"
        Me.Rbn_Age_Adult.UseVisualStyleBackColor = True
        '
        'GroupBox_Gender
        '
        Me.GroupBox_Gender.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox_Gender.Controls.Add(Me.Rbn_Gender_Hanhan)
        Me.GroupBox_Gender.Controls.Add(Me.Rbn_Gender_Zhiwei)
        Me.GroupBox_Gender.Controls.Add(Me.Rbn_Gender_Yating)
        Me.GroupBox_Gender.Controls.Add(Me.Rbn_Gender_Mark)
        Me.GroupBox_Gender.Controls.Add(Me.Rbn_Gender_Neutral)
        Me.GroupBox_Gender.Controls.Add(Me.Rbn_Gender_Male)
        Me.GroupBox_Gender.Controls.Add(Me.Rbn_Gender_Female)
        Me.GroupBox_Gender.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.GroupBox_Gender.Location = New System.Drawing.Point(5, 163)
        Me.GroupBox_Gender.Name = "GroupBox_Gender"
        Me.GroupBox_Gender.Size = New System.Drawing.Size(163, 213)
        Me.GroupBox_Gender.TabIndex = 17
        Me.GroupBox_Gender.TabStop = False
        Me.GroupBox_Gender.Text = "   Gender"
        '
        'Rbn_Gender_Hanhan
        '
        Me.Rbn_Gender_Hanhan.AutoSize = True
        Me.Rbn_Gender_Hanhan.Location = New System.Drawing.Point(2, 105)
        Me.Rbn_Gender_Hanhan.Name = "Rbn_Gender_Hanhan"
        Me.Rbn_Gender_Hanhan.Size = New System.Drawing.Size(74, 21)
        Me.Rbn_Gender_Hanhan.TabIndex = 6
        Me.Rbn_Gender_Hanhan.Text = "Hanhan"
        Me.Rbn_Gender_Hanhan.UseVisualStyleBackColor = True
        Me.Rbn_Gender_Hanhan.Visible = False
        '
        'Rbn_Gender_Zhiwei
        '
        Me.Rbn_Gender_Zhiwei.AutoSize = True
        Me.Rbn_Gender_Zhiwei.Location = New System.Drawing.Point(2, 156)
        Me.Rbn_Gender_Zhiwei.Name = "Rbn_Gender_Zhiwei"
        Me.Rbn_Gender_Zhiwei.Size = New System.Drawing.Size(65, 21)
        Me.Rbn_Gender_Zhiwei.TabIndex = 5
        Me.Rbn_Gender_Zhiwei.Text = "Zhiwei"
        Me.Rbn_Gender_Zhiwei.UseVisualStyleBackColor = True
        Me.Rbn_Gender_Zhiwei.Visible = False
        '
        'Rbn_Gender_Yating
        '
        Me.Rbn_Gender_Yating.AutoSize = True
        Me.Rbn_Gender_Yating.Location = New System.Drawing.Point(0, 129)
        Me.Rbn_Gender_Yating.Name = "Rbn_Gender_Yating"
        Me.Rbn_Gender_Yating.Size = New System.Drawing.Size(65, 21)
        Me.Rbn_Gender_Yating.TabIndex = 4
        Me.Rbn_Gender_Yating.Text = "Yating"
        Me.Rbn_Gender_Yating.UseVisualStyleBackColor = True
        Me.Rbn_Gender_Yating.Visible = False
        '
        'Rbn_Gender_Mark
        '
        Me.Rbn_Gender_Mark.AutoSize = True
        Me.Rbn_Gender_Mark.Location = New System.Drawing.Point(2, 183)
        Me.Rbn_Gender_Mark.Name = "Rbn_Gender_Mark"
        Me.Rbn_Gender_Mark.Size = New System.Drawing.Size(58, 21)
        Me.Rbn_Gender_Mark.TabIndex = 3
        Me.Rbn_Gender_Mark.Text = "Mark"
        Me.Rbn_Gender_Mark.UseVisualStyleBackColor = True
        Me.Rbn_Gender_Mark.Visible = False
        '
        'Rbn_Gender_Neutral
        '
        Me.Rbn_Gender_Neutral.AutoSize = True
        Me.Rbn_Gender_Neutral.Location = New System.Drawing.Point(2, 78)
        Me.Rbn_Gender_Neutral.Name = "Rbn_Gender_Neutral"
        Me.Rbn_Gender_Neutral.Size = New System.Drawing.Size(71, 21)
        Me.Rbn_Gender_Neutral.TabIndex = 2
        Me.Rbn_Gender_Neutral.Text = "Neutral"
        Me.Rbn_Gender_Neutral.UseVisualStyleBackColor = True
        '
        'Rbn_Gender_Male
        '
        Me.Rbn_Gender_Male.AutoSize = True
        Me.Rbn_Gender_Male.Location = New System.Drawing.Point(2, 51)
        Me.Rbn_Gender_Male.Name = "Rbn_Gender_Male"
        Me.Rbn_Gender_Male.Size = New System.Drawing.Size(145, 21)
        Me.Rbn_Gender_Male.TabIndex = 1
        Me.Rbn_Gender_Male.Text = "Male ( only English )"
        Me.Rbn_Gender_Male.UseVisualStyleBackColor = True
        '
        'Rbn_Gender_Female
        '
        Me.Rbn_Gender_Female.AutoSize = True
        Me.Rbn_Gender_Female.Checked = True
        Me.Rbn_Gender_Female.Location = New System.Drawing.Point(2, 25)
        Me.Rbn_Gender_Female.Name = "Rbn_Gender_Female"
        Me.Rbn_Gender_Female.Size = New System.Drawing.Size(158, 21)
        Me.Rbn_Gender_Female.TabIndex = 0
        Me.Rbn_Gender_Female.TabStop = True
        Me.Rbn_Gender_Female.Text = "Female ( only English )"
        Me.Rbn_Gender_Female.UseVisualStyleBackColor = True
        '
        'Label_Rate
        '
        Me.Label_Rate.AutoSize = True
        Me.Label_Rate.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_Rate.Location = New System.Drawing.Point(11, 137)
        Me.Label_Rate.Name = "Label_Rate"
        Me.Label_Rate.Size = New System.Drawing.Size(81, 17)
        Me.Label_Rate.TabIndex = 16
        Me.Label_Rate.Text = "Speed Rate :"
        '
        'NumUD_Rate
        '
        Me.NumUD_Rate.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumUD_Rate.Location = New System.Drawing.Point(108, 132)
        Me.NumUD_Rate.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumUD_Rate.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.NumUD_Rate.Name = "NumUD_Rate"
        Me.NumUD_Rate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumUD_Rate.Size = New System.Drawing.Size(48, 26)
        Me.NumUD_Rate.TabIndex = 7
        Me.NumUD_Rate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_show_Chinese
        '
        Me.Lbl_show_Chinese.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Lbl_show_Chinese.AutoSize = True
        Me.Lbl_show_Chinese.BackColor = System.Drawing.Color.Black
        Me.Lbl_show_Chinese.Font = New System.Drawing.Font("微軟正黑體", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lbl_show_Chinese.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Lbl_show_Chinese.Location = New System.Drawing.Point(175, 422)
        Me.Lbl_show_Chinese.Name = "Lbl_show_Chinese"
        Me.Lbl_show_Chinese.Size = New System.Drawing.Size(114, 34)
        Me.Lbl_show_Chinese.TabIndex = 12
        Me.Lbl_show_Chinese.Text = "Chinese"
        '
        'BtnUp
        '
        Me.BtnUp.BackColor = System.Drawing.SystemColors.Control
        Me.BtnUp.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.BtnUp.Location = New System.Drawing.Point(7, 28)
        Me.BtnUp.Name = "BtnUp"
        Me.BtnUp.Size = New System.Drawing.Size(90, 25)
        Me.BtnUp.TabIndex = 10
        Me.BtnUp.Text = "Turn Up"
        Me.BtnUp.UseVisualStyleBackColor = False
        '
        'BtnMute
        '
        Me.BtnMute.BackColor = System.Drawing.SystemColors.Control
        Me.BtnMute.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.BtnMute.Location = New System.Drawing.Point(7, 55)
        Me.BtnMute.Name = "BtnMute"
        Me.BtnMute.Size = New System.Drawing.Size(90, 25)
        Me.BtnMute.TabIndex = 11
        Me.BtnMute.Text = "Mute"
        Me.BtnMute.UseVisualStyleBackColor = False
        '
        'BtnDown
        '
        Me.BtnDown.BackColor = System.Drawing.SystemColors.Control
        Me.BtnDown.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.BtnDown.Location = New System.Drawing.Point(7, 108)
        Me.BtnDown.Name = "BtnDown"
        Me.BtnDown.Size = New System.Drawing.Size(90, 25)
        Me.BtnDown.TabIndex = 12
        Me.BtnDown.Text = "Turn Down"
        Me.BtnDown.UseVisualStyleBackColor = False
        '
        'Timer_volume_down
        '
        Me.Timer_volume_down.Interval = 250
        '
        'BtnZero
        '
        Me.BtnZero.BackColor = System.Drawing.SystemColors.Control
        Me.BtnZero.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.BtnZero.Location = New System.Drawing.Point(7, 81)
        Me.BtnZero.Name = "BtnZero"
        Me.BtnZero.Size = New System.Drawing.Size(90, 25)
        Me.BtnZero.TabIndex = 13
        Me.BtnZero.Text = "Zero"
        Me.BtnZero.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label4.Location = New System.Drawing.Point(20, 7)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(55, 17)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Volume"
        '
        'Lbl_Volume
        '
        Me.Lbl_Volume.AutoSize = True
        Me.Lbl_Volume.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lbl_Volume.Location = New System.Drawing.Point(78, 9)
        Me.Lbl_Volume.Name = "Lbl_Volume"
        Me.Lbl_Volume.Size = New System.Drawing.Size(16, 17)
        Me.Lbl_Volume.TabIndex = 14
        Me.Lbl_Volume.Text = "0"
        Me.Lbl_Volume.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_Volume.Visible = False
        '
        'Timer_autoplay_115
        '
        Me.Timer_autoplay_115.Interval = 3500
        '
        'Lbl_showTabcontrolSelectedIndex
        '
        Me.Lbl_showTabcontrolSelectedIndex.AutoSize = True
        Me.Lbl_showTabcontrolSelectedIndex.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lbl_showTabcontrolSelectedIndex.Location = New System.Drawing.Point(148, 9)
        Me.Lbl_showTabcontrolSelectedIndex.Name = "Lbl_showTabcontrolSelectedIndex"
        Me.Lbl_showTabcontrolSelectedIndex.Size = New System.Drawing.Size(16, 17)
        Me.Lbl_showTabcontrolSelectedIndex.TabIndex = 15
        Me.Lbl_showTabcontrolSelectedIndex.Text = "0"
        Me.Lbl_showTabcontrolSelectedIndex.Visible = False
        '
        'Form_31_English
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(834, 461)
        Me.Controls.Add(Me.Lbl_showTabcontrolSelectedIndex)
        Me.Controls.Add(Me.Label_Rate)
        Me.Controls.Add(Me.NumUD_Rate)
        Me.Controls.Add(Me.Lbl_Volume)
        Me.Controls.Add(Me.GroupBox_Gender)
        Me.Controls.Add(Me.Lbl_key_num)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Lbl_Index)
        Me.Controls.Add(Me.Lbl_show_Chinese)
        Me.Controls.Add(Me.Lbl_show_English)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.BtnZero)
        Me.Controls.Add(Me.BtnDown)
        Me.Controls.Add(Me.BtnMute)
        Me.Controls.Add(Me.BtnUp)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.GroupBox_age)
        Me.Name = "Form_31_English"
        Me.Text = "Speech"
        CType(Me.DGV_test, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.DGV_2728, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        CType(Me.DGV_English_Everyday115, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        CType(Me.DGV_Practise, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_age.ResumeLayout(False)
        Me.GroupBox_age.PerformLayout()
        Me.GroupBox_Gender.ResumeLayout(False)
        Me.GroupBox_Gender.PerformLayout()
        CType(Me.NumUD_Rate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
