<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_String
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
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_String))
        Me.GroupBox_string = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.rbtnCode5 = New System.Windows.Forms.RadioButton()
        Me.rbtnCode4 = New System.Windows.Forms.RadioButton()
        Me.rbtnCode3 = New System.Windows.Forms.RadioButton()
        Me.rbtnCode2 = New System.Windows.Forms.RadioButton()
        Me.rbtnCode1 = New System.Windows.Forms.RadioButton()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.LblStringCalc = New System.Windows.Forms.Label()
        Me.lstByte = New System.Windows.Forms.ListBox()
        Me.txtInput = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.txtByteResult = New System.Windows.Forms.TextBox()
        Me.BtnCalculate = New System.Windows.Forms.Button()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.btnEnd = New System.Windows.Forms.Button()
        Me.txtCharResult = New System.Windows.Forms.TextBox()
        Me.TextBox100 = New System.Windows.Forms.TextBox()
        Me.TextBox105 = New System.Windows.Forms.TextBox()
        Me.TextBox104 = New System.Windows.Forms.TextBox()
        Me.TextBox103 = New System.Windows.Forms.TextBox()
        Me.TextBox102 = New System.Windows.Forms.TextBox()
        Me.TextBox101 = New System.Windows.Forms.TextBox()
        Me.GroupBox_Encrypt = New System.Windows.Forms.GroupBox()
        Me.Btn_decrypt = New System.Windows.Forms.Button()
        Me.Btn_Encrypt = New System.Windows.Forms.Button()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Timer_ReciveNumber = New System.Windows.Forms.Timer(Me.components)
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Txt_Hex = New System.Windows.Forms.TextBox()
        Me.Txt_Dec = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Txt_BitToByte = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Btn_utf8 = New System.Windows.Forms.Button()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PicOFFF = New System.Windows.Forms.PictureBox()
        Me.PicONN = New System.Windows.Forms.PictureBox()
        Me.Btn_Array = New System.Windows.Forms.Button()
        Me.TextBox_string = New System.Windows.Forms.TextBox()
        Me.Button_String = New System.Windows.Forms.Button()
        Me.TextBox_Head = New System.Windows.Forms.TextBox()
        Me.Btn_Alarm_String = New System.Windows.Forms.Button()
        Me.Txt_Alarm_String = New System.Windows.Forms.TextBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.Txt_SS_String = New System.Windows.Forms.TextBox()
        Me.S1_01 = New System.Windows.Forms.Button()
        Me.Btn_eng_String = New System.Windows.Forms.Button()
        Me.Txt_eng_String = New System.Windows.Forms.TextBox()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.Txt_input = New System.Windows.Forms.TextBox()
        Me.GroupBox_string.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox_Encrypt.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicOFFF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicONN, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox_string
        '
        Me.GroupBox_string.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GroupBox_string.Controls.Add(Me.GroupBox2)
        Me.GroupBox_string.Controls.Add(Me.Label25)
        Me.GroupBox_string.Controls.Add(Me.LblStringCalc)
        Me.GroupBox_string.Controls.Add(Me.lstByte)
        Me.GroupBox_string.Controls.Add(Me.txtInput)
        Me.GroupBox_string.Controls.Add(Me.Label26)
        Me.GroupBox_string.Controls.Add(Me.Label28)
        Me.GroupBox_string.Controls.Add(Me.txtByteResult)
        Me.GroupBox_string.Controls.Add(Me.BtnCalculate)
        Me.GroupBox_string.Controls.Add(Me.Label27)
        Me.GroupBox_string.Controls.Add(Me.btnEnd)
        Me.GroupBox_string.Controls.Add(Me.txtCharResult)
        Me.GroupBox_string.Location = New System.Drawing.Point(27, 23)
        Me.GroupBox_string.Name = "GroupBox_string"
        Me.GroupBox_string.Size = New System.Drawing.Size(465, 439)
        Me.GroupBox_string.TabIndex = 23
        Me.GroupBox_string.TabStop = False
        Me.GroupBox_string.Text = "  字串計算 "
        Me.GroupBox_string.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.rbtnCode5)
        Me.GroupBox2.Controls.Add(Me.rbtnCode4)
        Me.GroupBox2.Controls.Add(Me.rbtnCode3)
        Me.GroupBox2.Controls.Add(Me.rbtnCode2)
        Me.GroupBox2.Controls.Add(Me.rbtnCode1)
        Me.GroupBox2.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.GroupBox2.Location = New System.Drawing.Point(63, 25)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(420, 52)
        Me.GroupBox2.TabIndex = 11
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "編碼方式"
        '
        'rbtnCode5
        '
        Me.rbtnCode5.AutoSize = True
        Me.rbtnCode5.Location = New System.Drawing.Point(315, 21)
        Me.rbtnCode5.Name = "rbtnCode5"
        Me.rbtnCode5.Size = New System.Drawing.Size(70, 20)
        Me.rbtnCode5.TabIndex = 4
        Me.rbtnCode5.Text = "UTF32"
        Me.rbtnCode5.UseVisualStyleBackColor = True
        '
        'rbtnCode4
        '
        Me.rbtnCode4.AutoSize = True
        Me.rbtnCode4.Location = New System.Drawing.Point(230, 21)
        Me.rbtnCode4.Name = "rbtnCode4"
        Me.rbtnCode4.Size = New System.Drawing.Size(79, 20)
        Me.rbtnCode4.TabIndex = 3
        Me.rbtnCode4.Text = "Unicode"
        Me.rbtnCode4.UseVisualStyleBackColor = True
        '
        'rbtnCode3
        '
        Me.rbtnCode3.AutoSize = True
        Me.rbtnCode3.Location = New System.Drawing.Point(159, 21)
        Me.rbtnCode3.Name = "rbtnCode3"
        Me.rbtnCode3.Size = New System.Drawing.Size(65, 20)
        Me.rbtnCode3.TabIndex = 2
        Me.rbtnCode3.Text = "ASCII"
        Me.rbtnCode3.UseVisualStyleBackColor = True
        '
        'rbtnCode2
        '
        Me.rbtnCode2.AutoSize = True
        Me.rbtnCode2.Location = New System.Drawing.Point(91, 21)
        Me.rbtnCode2.Name = "rbtnCode2"
        Me.rbtnCode2.Size = New System.Drawing.Size(62, 20)
        Me.rbtnCode2.TabIndex = 1
        Me.rbtnCode2.Text = "UTF7"
        Me.rbtnCode2.UseVisualStyleBackColor = True
        '
        'rbtnCode1
        '
        Me.rbtnCode1.AutoSize = True
        Me.rbtnCode1.Checked = True
        Me.rbtnCode1.Location = New System.Drawing.Point(16, 21)
        Me.rbtnCode1.Name = "rbtnCode1"
        Me.rbtnCode1.Size = New System.Drawing.Size(62, 20)
        Me.rbtnCode1.TabIndex = 0
        Me.rbtnCode1.TabStop = True
        Me.rbtnCode1.Text = "UTF8"
        Me.rbtnCode1.UseVisualStyleBackColor = True
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Label25.Location = New System.Drawing.Point(219, 168)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(88, 16)
        Me.Label25.TabIndex = 21
        Me.Label25.Text = "位元組內容"
        '
        'LblStringCalc
        '
        Me.LblStringCalc.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LblStringCalc.Location = New System.Drawing.Point(76, 338)
        Me.LblStringCalc.Name = "LblStringCalc"
        Me.LblStringCalc.Size = New System.Drawing.Size(277, 31)
        Me.LblStringCalc.TabIndex = 4
        '
        'lstByte
        '
        Me.lstByte.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.lstByte.FormattingEnabled = True
        Me.lstByte.ItemHeight = 16
        Me.lstByte.Location = New System.Drawing.Point(220, 189)
        Me.lstByte.Name = "lstByte"
        Me.lstByte.Size = New System.Drawing.Size(138, 132)
        Me.lstByte.TabIndex = 20
        '
        'txtInput
        '
        Me.txtInput.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.txtInput.Location = New System.Drawing.Point(72, 117)
        Me.txtInput.Name = "txtInput"
        Me.txtInput.Size = New System.Drawing.Size(190, 27)
        Me.txtInput.TabIndex = 12
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Label26.Location = New System.Drawing.Point(69, 257)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(120, 16)
        Me.Label26.TabIndex = 19
        Me.Label26.Text = "位元組計算結果"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Label28.Location = New System.Drawing.Point(69, 96)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(72, 16)
        Me.Label28.TabIndex = 13
        Me.Label28.Text = "輸入字串"
        '
        'txtByteResult
        '
        Me.txtByteResult.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.txtByteResult.Location = New System.Drawing.Point(72, 278)
        Me.txtByteResult.Name = "txtByteResult"
        Me.txtByteResult.Size = New System.Drawing.Size(132, 27)
        Me.txtByteResult.TabIndex = 18
        '
        'BtnCalculate
        '
        Me.BtnCalculate.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.BtnCalculate.Location = New System.Drawing.Point(283, 112)
        Me.BtnCalculate.Name = "BtnCalculate"
        Me.BtnCalculate.Size = New System.Drawing.Size(89, 33)
        Me.BtnCalculate.TabIndex = 14
        Me.BtnCalculate.Text = "計算"
        Me.BtnCalculate.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Label27.Location = New System.Drawing.Point(69, 168)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(104, 16)
        Me.Label27.TabIndex = 17
        Me.Label27.Text = "字元計算結果"
        '
        'btnEnd
        '
        Me.btnEnd.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.btnEnd.Location = New System.Drawing.Point(176, 387)
        Me.btnEnd.Name = "btnEnd"
        Me.btnEnd.Size = New System.Drawing.Size(86, 33)
        Me.btnEnd.TabIndex = 15
        Me.btnEnd.Text = "結束程式"
        Me.btnEnd.UseVisualStyleBackColor = True
        '
        'txtCharResult
        '
        Me.txtCharResult.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.txtCharResult.Location = New System.Drawing.Point(72, 189)
        Me.txtCharResult.Name = "txtCharResult"
        Me.txtCharResult.Size = New System.Drawing.Size(132, 27)
        Me.txtCharResult.TabIndex = 16
        '
        'TextBox100
        '
        Me.TextBox100.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.TextBox100.Location = New System.Drawing.Point(17, 89)
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.Size = New System.Drawing.Size(132, 27)
        Me.TextBox100.TabIndex = 35
        '
        'TextBox105
        '
        Me.TextBox105.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.TextBox105.Location = New System.Drawing.Point(17, 256)
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.Size = New System.Drawing.Size(132, 27)
        Me.TextBox105.TabIndex = 34
        '
        'TextBox104
        '
        Me.TextBox104.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.TextBox104.Location = New System.Drawing.Point(17, 223)
        Me.TextBox104.Name = "TextBox104"
        Me.TextBox104.Size = New System.Drawing.Size(132, 27)
        Me.TextBox104.TabIndex = 33
        '
        'TextBox103
        '
        Me.TextBox103.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.TextBox103.Location = New System.Drawing.Point(17, 188)
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.Size = New System.Drawing.Size(132, 27)
        Me.TextBox103.TabIndex = 32
        '
        'TextBox102
        '
        Me.TextBox102.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.TextBox102.Location = New System.Drawing.Point(17, 155)
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.Size = New System.Drawing.Size(132, 27)
        Me.TextBox102.TabIndex = 30
        '
        'TextBox101
        '
        Me.TextBox101.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.TextBox101.Location = New System.Drawing.Point(17, 122)
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.Size = New System.Drawing.Size(132, 27)
        Me.TextBox101.TabIndex = 29
        '
        'GroupBox_Encrypt
        '
        Me.GroupBox_Encrypt.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GroupBox_Encrypt.Controls.Add(Me.Btn_decrypt)
        Me.GroupBox_Encrypt.Controls.Add(Me.Btn_Encrypt)
        Me.GroupBox_Encrypt.Controls.Add(Me.TextBox4)
        Me.GroupBox_Encrypt.Controls.Add(Me.TextBox3)
        Me.GroupBox_Encrypt.Controls.Add(Me.TextBox2)
        Me.GroupBox_Encrypt.Controls.Add(Me.TextBox1)
        Me.GroupBox_Encrypt.Location = New System.Drawing.Point(30, 31)
        Me.GroupBox_Encrypt.Name = "GroupBox_Encrypt"
        Me.GroupBox_Encrypt.Size = New System.Drawing.Size(286, 286)
        Me.GroupBox_Encrypt.TabIndex = 36
        Me.GroupBox_Encrypt.TabStop = False
        Me.GroupBox_Encrypt.Text = "Encrypt / Decrypt"
        '
        'Btn_decrypt
        '
        Me.Btn_decrypt.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Btn_decrypt.Location = New System.Drawing.Point(181, 190)
        Me.Btn_decrypt.Name = "Btn_decrypt"
        Me.Btn_decrypt.Size = New System.Drawing.Size(89, 33)
        Me.Btn_decrypt.TabIndex = 40
        Me.Btn_decrypt.Text = "Decrypt"
        Me.Btn_decrypt.UseVisualStyleBackColor = True
        '
        'Btn_Encrypt
        '
        Me.Btn_Encrypt.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Btn_Encrypt.Location = New System.Drawing.Point(181, 59)
        Me.Btn_Encrypt.Name = "Btn_Encrypt"
        Me.Btn_Encrypt.Size = New System.Drawing.Size(89, 33)
        Me.Btn_Encrypt.TabIndex = 22
        Me.Btn_Encrypt.Text = "Encrypt"
        Me.Btn_Encrypt.UseVisualStyleBackColor = True
        '
        'TextBox4
        '
        Me.TextBox4.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.TextBox4.Location = New System.Drawing.Point(17, 229)
        Me.TextBox4.Multiline = True
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(253, 44)
        Me.TextBox4.TabIndex = 39
        '
        'TextBox3
        '
        Me.TextBox3.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.TextBox3.Location = New System.Drawing.Point(17, 153)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(253, 31)
        Me.TextBox3.TabIndex = 38
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.TextBox2.Location = New System.Drawing.Point(17, 98)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(253, 32)
        Me.TextBox2.TabIndex = 37
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.TextBox1.Location = New System.Drawing.Point(17, 26)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(253, 27)
        Me.TextBox1.TabIndex = 36
        '
        'Timer_ReciveNumber
        '
        Me.Timer_ReciveNumber.Enabled = True
        Me.Timer_ReciveNumber.Interval = 1000
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(18, 37)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(84, 25)
        Me.Button1.TabIndex = 133
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Txt_Hex
        '
        Me.Txt_Hex.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Hex.Location = New System.Drawing.Point(18, 101)
        Me.Txt_Hex.Multiline = True
        Me.Txt_Hex.Name = "Txt_Hex"
        Me.Txt_Hex.ReadOnly = True
        Me.Txt_Hex.Size = New System.Drawing.Size(190, 31)
        Me.Txt_Hex.TabIndex = 132
        '
        'Txt_Dec
        '
        Me.Txt_Dec.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Dec.Location = New System.Drawing.Point(18, 68)
        Me.Txt_Dec.Name = "Txt_Dec"
        Me.Txt_Dec.ReadOnly = True
        Me.Txt_Dec.Size = New System.Drawing.Size(190, 27)
        Me.Txt_Dec.TabIndex = 131
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Txt_BitToByte)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Txt_Hex)
        Me.GroupBox1.Controls.Add(Me.Txt_Dec)
        Me.GroupBox1.Location = New System.Drawing.Point(46, 37)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(277, 223)
        Me.GroupBox1.TabIndex = 134
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Boolean array    to byte   "
        '
        'Txt_BitToByte
        '
        Me.Txt_BitToByte.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_BitToByte.Location = New System.Drawing.Point(17, 169)
        Me.Txt_BitToByte.Multiline = True
        Me.Txt_BitToByte.Name = "Txt_BitToByte"
        Me.Txt_BitToByte.ReadOnly = True
        Me.Txt_BitToByte.Size = New System.Drawing.Size(190, 31)
        Me.Txt_BitToByte.TabIndex = 135
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(18, 138)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(84, 25)
        Me.Button2.TabIndex = 134
        Me.Button2.Text = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Chart1
        '
        ChartArea1.Name = "ChartArea1"
        Me.Chart1.ChartAreas.Add(ChartArea1)
        Legend1.Name = "Legend1"
        Me.Chart1.Legends.Add(Legend1)
        Me.Chart1.Location = New System.Drawing.Point(61, 21)
        Me.Chart1.Name = "Chart1"
        Me.Chart1.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.Excel
        Series1.ChartArea = "ChartArea1"
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series1.IsXValueIndexed = True
        Series1.Legend = "Legend1"
        Series1.Name = "Series1"
        Series1.XValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.DateTime
        Me.Chart1.Series.Add(Series1)
        Me.Chart1.Size = New System.Drawing.Size(368, 300)
        Me.Chart1.TabIndex = 135
        Me.Chart1.Text = "Chart1"
        '
        'Btn_utf8
        '
        Me.Btn_utf8.Location = New System.Drawing.Point(63, 292)
        Me.Btn_utf8.Name = "Btn_utf8"
        Me.Btn_utf8.Size = New System.Drawing.Size(231, 25)
        Me.Btn_utf8.TabIndex = 136
        Me.Btn_utf8.Text = "UTF-8 BOM"
        Me.Btn_utf8.UseVisualStyleBackColor = True
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = My.Resources.Resources.Locomotive
        Me.PictureBox5.Location = New System.Drawing.Point(207, 186)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(218, 129)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox5.TabIndex = 143
        Me.PictureBox5.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = My.Resources.Resources.Chemical_icon
        Me.PictureBox4.Location = New System.Drawing.Point(53, 186)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(129, 129)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox4.TabIndex = 142
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(251, 51)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(131, 129)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox3.TabIndex = 141
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.Absorption_chiller
        Me.PictureBox2.Location = New System.Drawing.Point(53, 51)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(181, 129)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 140
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.Air_tank
        Me.PictureBox1.Location = New System.Drawing.Point(406, 51)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(53, 129)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 139
        Me.PictureBox1.TabStop = False
        '
        'PicOFFF
        '
        Me.PicOFFF.Image = My.Resources.Resources.label_green
        Me.PicOFFF.InitialImage = CType(resources.GetObject("PicOFFF.InitialImage"), System.Drawing.Image)
        Me.PicOFFF.Location = New System.Drawing.Point(514, 265)
        Me.PicOFFF.Name = "PicOFFF"
        Me.PicOFFF.Size = New System.Drawing.Size(32, 32)
        Me.PicOFFF.TabIndex = 138
        Me.PicOFFF.TabStop = False
        Me.PicOFFF.Visible = False
        '
        'PicONN
        '
        Me.PicONN.Image = My.Resources.Resources.label_red
        Me.PicONN.InitialImage = CType(resources.GetObject("PicONN.InitialImage"), System.Drawing.Image)
        Me.PicONN.Location = New System.Drawing.Point(477, 265)
        Me.PicONN.Name = "PicONN"
        Me.PicONN.Size = New System.Drawing.Size(32, 32)
        Me.PicONN.TabIndex = 137
        Me.PicONN.TabStop = False
        Me.PicONN.Visible = False
        '
        'Btn_Array
        '
        Me.Btn_Array.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Btn_Array.Image = My.Resources.Resources.label_green
        Me.Btn_Array.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_Array.Location = New System.Drawing.Point(17, 35)
        Me.Btn_Array.Name = "Btn_Array"
        Me.Btn_Array.Size = New System.Drawing.Size(132, 48)
        Me.Btn_Array.TabIndex = 31
        Me.Btn_Array.Text = "物件 陣列"
        Me.Btn_Array.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_Array.UseVisualStyleBackColor = True
        '
        'TextBox_string
        '
        Me.TextBox_string.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.TextBox_string.Location = New System.Drawing.Point(23, 88)
        Me.TextBox_string.Multiline = True
        Me.TextBox_string.Name = "TextBox_string"
        Me.TextBox_string.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox_string.Size = New System.Drawing.Size(181, 305)
        Me.TextBox_string.TabIndex = 22
        '
        'Button_String
        '
        Me.Button_String.Location = New System.Drawing.Point(23, 24)
        Me.Button_String.Name = "Button_String"
        Me.Button_String.Size = New System.Drawing.Size(132, 25)
        Me.Button_String.TabIndex = 144
        Me.Button_String.Text = "String_test"
        Me.Button_String.UseVisualStyleBackColor = True
        '
        'TextBox_Head
        '
        Me.TextBox_Head.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.TextBox_Head.Location = New System.Drawing.Point(23, 55)
        Me.TextBox_Head.Name = "TextBox_Head"
        Me.TextBox_Head.Size = New System.Drawing.Size(132, 27)
        Me.TextBox_Head.TabIndex = 22
        '
        'Btn_Alarm_String
        '
        Me.Btn_Alarm_String.Location = New System.Drawing.Point(210, 57)
        Me.Btn_Alarm_String.Name = "Btn_Alarm_String"
        Me.Btn_Alarm_String.Size = New System.Drawing.Size(132, 25)
        Me.Btn_Alarm_String.TabIndex = 145
        Me.Btn_Alarm_String.Text = "String_test"
        Me.Btn_Alarm_String.UseVisualStyleBackColor = True
        '
        'Txt_Alarm_String
        '
        Me.Txt_Alarm_String.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Txt_Alarm_String.Location = New System.Drawing.Point(210, 88)
        Me.Txt_Alarm_String.Multiline = True
        Me.Txt_Alarm_String.Name = "Txt_Alarm_String"
        Me.Txt_Alarm_String.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Txt_Alarm_String.Size = New System.Drawing.Size(181, 305)
        Me.Txt_Alarm_String.TabIndex = 146
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(792, 514)
        Me.TabControl1.TabIndex = 147
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Btn_Array)
        Me.TabPage1.Controls.Add(Me.TextBox101)
        Me.TabPage1.Controls.Add(Me.TextBox102)
        Me.TabPage1.Controls.Add(Me.TextBox103)
        Me.TabPage1.Controls.Add(Me.TextBox104)
        Me.TabPage1.Controls.Add(Me.TextBox105)
        Me.TabPage1.Controls.Add(Me.TextBox100)
        Me.TabPage1.Location = New System.Drawing.Point(4, 26)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(784, 484)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "物件陣列"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Chart1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 26)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(784, 484)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "趨勢圖"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GroupBox_Encrypt)
        Me.TabPage3.Location = New System.Drawing.Point(4, 26)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(784, 484)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "編碼/解碼"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.GroupBox1)
        Me.TabPage4.Controls.Add(Me.Btn_utf8)
        Me.TabPage4.Location = New System.Drawing.Point(4, 26)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(784, 484)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "bit to byte"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Txt_input)
        Me.TabPage5.Controls.Add(Me.Txt_SS_String)
        Me.TabPage5.Controls.Add(Me.S1_01)
        Me.TabPage5.Controls.Add(Me.Btn_eng_String)
        Me.TabPage5.Controls.Add(Me.Txt_eng_String)
        Me.TabPage5.Controls.Add(Me.Button_String)
        Me.TabPage5.Controls.Add(Me.Txt_Alarm_String)
        Me.TabPage5.Controls.Add(Me.TextBox_string)
        Me.TabPage5.Controls.Add(Me.Btn_Alarm_String)
        Me.TabPage5.Controls.Add(Me.TextBox_Head)
        Me.TabPage5.Location = New System.Drawing.Point(4, 26)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(784, 484)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "字串陣列"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Txt_SS_String
        '
        Me.Txt_SS_String.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Txt_SS_String.Location = New System.Drawing.Point(618, 88)
        Me.Txt_SS_String.Multiline = True
        Me.Txt_SS_String.Name = "Txt_SS_String"
        Me.Txt_SS_String.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Txt_SS_String.Size = New System.Drawing.Size(140, 305)
        Me.Txt_SS_String.TabIndex = 150
        '
        'S1_01
        '
        Me.S1_01.Location = New System.Drawing.Point(618, 24)
        Me.S1_01.Name = "S1_01"
        Me.S1_01.Size = New System.Drawing.Size(132, 25)
        Me.S1_01.TabIndex = 149
        Me.S1_01.Text = "50_00"
        Me.S1_01.UseVisualStyleBackColor = True
        '
        'Btn_eng_String
        '
        Me.Btn_eng_String.Location = New System.Drawing.Point(398, 57)
        Me.Btn_eng_String.Name = "Btn_eng_String"
        Me.Btn_eng_String.Size = New System.Drawing.Size(132, 25)
        Me.Btn_eng_String.TabIndex = 148
        Me.Btn_eng_String.Text = "eng_test"
        Me.Btn_eng_String.UseVisualStyleBackColor = True
        '
        'Txt_eng_String
        '
        Me.Txt_eng_String.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Txt_eng_String.Location = New System.Drawing.Point(398, 88)
        Me.Txt_eng_String.Multiline = True
        Me.Txt_eng_String.Name = "Txt_eng_String"
        Me.Txt_eng_String.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Txt_eng_String.Size = New System.Drawing.Size(210, 305)
        Me.Txt_eng_String.TabIndex = 147
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.GroupBox_string)
        Me.TabPage6.Location = New System.Drawing.Point(4, 26)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(784, 484)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "編碼方式"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.PictureBox2)
        Me.TabPage7.Controls.Add(Me.PicOFFF)
        Me.TabPage7.Controls.Add(Me.PictureBox5)
        Me.TabPage7.Controls.Add(Me.PicONN)
        Me.TabPage7.Controls.Add(Me.PictureBox1)
        Me.TabPage7.Controls.Add(Me.PictureBox4)
        Me.TabPage7.Controls.Add(Me.PictureBox3)
        Me.TabPage7.Location = New System.Drawing.Point(4, 26)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(784, 484)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "picture"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'Txt_input
        '
        Me.Txt_input.Location = New System.Drawing.Point(627, 59)
        Me.Txt_input.Name = "Txt_input"
        Me.Txt_input.Size = New System.Drawing.Size(100, 27)
        Me.Txt_input.TabIndex = 151
        Me.Txt_input.Text = "50"
        '
        'Form_String
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(815, 534)
        Me.Controls.Add(Me.TabControl1)
        Me.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Form_String"
        Me.Text = "String"
        Me.GroupBox_string.ResumeLayout(False)
        Me.GroupBox_string.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox_Encrypt.ResumeLayout(False)
        Me.GroupBox_Encrypt.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicOFFF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicONN, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupBox_string As GroupBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents rbtnCode5 As RadioButton
    Friend WithEvents rbtnCode4 As RadioButton
    Friend WithEvents rbtnCode3 As RadioButton
    Friend WithEvents rbtnCode2 As RadioButton
    Friend WithEvents rbtnCode1 As RadioButton
    Friend WithEvents Label25 As Label
    Friend WithEvents LblStringCalc As Label
    Friend WithEvents lstByte As ListBox
    Friend WithEvents txtInput As TextBox
    Friend WithEvents Label26 As Label
    Friend WithEvents Label28 As Label
    Friend WithEvents txtByteResult As TextBox
    Friend WithEvents BtnCalculate As Button
    Friend WithEvents Label27 As Label
    Friend WithEvents btnEnd As Button
    Friend WithEvents txtCharResult As TextBox
    Friend WithEvents TextBox100 As TextBox
    Friend WithEvents TextBox105 As TextBox
    Friend WithEvents TextBox104 As TextBox
    Friend WithEvents TextBox103 As TextBox
    Friend WithEvents Btn_Array As Button
    Friend WithEvents TextBox102 As TextBox
    Friend WithEvents TextBox101 As TextBox
    Friend WithEvents GroupBox_Encrypt As GroupBox
    Friend WithEvents Btn_decrypt As Button
    Friend WithEvents Btn_Encrypt As Button
    Friend WithEvents TextBox4 As TextBox
    Friend WithEvents TextBox3 As TextBox
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents Timer_ReciveNumber As Timer
    Friend WithEvents Button1 As Button
    Friend WithEvents Txt_Hex As TextBox
    Friend WithEvents Txt_Dec As TextBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Txt_BitToByte As TextBox
    Friend WithEvents Button2 As Button
    Friend WithEvents Chart1 As DataVisualization.Charting.Chart
    Friend WithEvents Btn_utf8 As Button
    Friend WithEvents PicOFFF As PictureBox
    Friend WithEvents PicONN As PictureBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents PictureBox5 As PictureBox
    Friend WithEvents TextBox_string As TextBox
    Friend WithEvents Button_String As Button
    Friend WithEvents TextBox_Head As TextBox
    Friend WithEvents Btn_Alarm_String As Button
    Friend WithEvents Txt_Alarm_String As TextBox
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents TabPage4 As TabPage
    Friend WithEvents TabPage5 As TabPage
    Friend WithEvents Btn_eng_String As Button
    Friend WithEvents Txt_eng_String As TextBox
    Friend WithEvents TabPage6 As TabPage
    Friend WithEvents TabPage7 As TabPage
    Friend WithEvents Txt_SS_String As TextBox
    Friend WithEvents S1_01 As Button
    Friend WithEvents Txt_input As TextBox
End Class
