<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form_Z_test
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.GpBox_FX3UReadRWord = New System.Windows.Forms.GroupBox()
        Me.Txt_Receive2_RWord = New System.Windows.Forms.TextBox()
        Me.Txt_Receive_RWord = New System.Windows.Forms.TextBox()
        Me.Txt_RWordnumber = New System.Windows.Forms.TextBox()
        Me.Txt_send_RWord = New System.Windows.Forms.TextBox()
        Me.Lbl_FX_CheckSum_RWord = New System.Windows.Forms.Label()
        Me.Lbl_FX_ETX_RWord = New System.Windows.Forms.Label()
        Me.Txt_FX_CheckSum_RWord = New System.Windows.Forms.TextBox()
        Me.Txt_FX_ETX_RWord = New System.Windows.Forms.TextBox()
        Me.NmrUD_FX_qty_RWord = New System.Windows.Forms.NumericUpDown()
        Me.NmrUD_FX_Address_RWord = New System.Windows.Forms.NumericUpDown()
        Me.Lbl_FX_qty_RWord = New System.Windows.Forms.Label()
        Me.Lbl_FX_Address_RWord = New System.Windows.Forms.Label()
        Me.Lbl_FX_Read_RWord = New System.Windows.Forms.Label()
        Me.Lbl_FX_STX_RWord = New System.Windows.Forms.Label()
        Me.Txt_FX_Read_RWord = New System.Windows.Forms.TextBox()
        Me.Txt_FX_STX_RWord = New System.Windows.Forms.TextBox()
        Me.NmrUD_FXReadRWordTime = New System.Windows.Forms.NumericUpDown()
        Me.CkBox_FXReadRWordAutoSaveCsv = New System.Windows.Forms.CheckBox()
        Me.RdBtn_FXReadRWordDown = New System.Windows.Forms.RadioButton()
        Me.RdBtn_FXReadRWordUp = New System.Windows.Forms.RadioButton()
        Me.Lbl_MFXReadRWordSamplingSec = New System.Windows.Forms.Label()
        Me.NmrUD_FXReadRWordSamplingSec = New System.Windows.Forms.NumericUpDown()
        Me.Txt_FXReadRWordSaveFileName = New System.Windows.Forms.TextBox()
        Me.btn_FXReadRWordSaveCsv = New System.Windows.Forms.Button()
        Me.Txt_FXReadRWordResult1 = New System.Windows.Forms.TextBox()
        Me.Txt_FXReadRWordReceiveMsg = New System.Windows.Forms.TextBox()
        Me.Txt_FXReadRWordSendMsg = New System.Windows.Forms.TextBox()
        Me.CheckBox_FXReadRWord_Active = New System.Windows.Forms.CheckBox()
        Me.Btn_FX_Read_RWord = New System.Windows.Forms.Button()
        Me.Lbl_FXReadRWordRecordTimesCurrently = New System.Windows.Forms.Label()
        Me.Lbl_FXReadRWordRecordTimes = New System.Windows.Forms.Label()
        Me.Btn_FXReadRWord_ClearDgv = New System.Windows.Forms.Button()
        Me.Dgv_FXReadRWord = New System.Windows.Forms.DataGridView()
        Me.CheckBox_FXReadRWord_Log = New System.Windows.Forms.CheckBox()
        Me.NmrUD_FX3USetMAddress = New System.Windows.Forms.NumericUpDown()
        Me.Btn_FX3U_SetM_ON = New System.Windows.Forms.Button()
        Me.Lbl_FX3USetMAddress = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Btn_FX3U_SetM_OFF = New System.Windows.Forms.Button()
        Me.GpBox_FX3UReadRWord.SuspendLayout()
        CType(Me.NmrUD_FX_qty_RWord, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_FX_Address_RWord, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_FXReadRWordTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_FXReadRWordSamplingSec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dgv_FXReadRWord, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_FX3USetMAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GpBox_FX3UReadRWord
        '
        Me.GpBox_FX3UReadRWord.BackColor = System.Drawing.SystemColors.Control
        Me.GpBox_FX3UReadRWord.Controls.Add(Me.Txt_Receive2_RWord)
        Me.GpBox_FX3UReadRWord.Controls.Add(Me.Txt_Receive_RWord)
        Me.GpBox_FX3UReadRWord.Controls.Add(Me.Txt_RWordnumber)
        Me.GpBox_FX3UReadRWord.Controls.Add(Me.Txt_send_RWord)
        Me.GpBox_FX3UReadRWord.Controls.Add(Me.Lbl_FX_CheckSum_RWord)
        Me.GpBox_FX3UReadRWord.Controls.Add(Me.Lbl_FX_ETX_RWord)
        Me.GpBox_FX3UReadRWord.Controls.Add(Me.Txt_FX_CheckSum_RWord)
        Me.GpBox_FX3UReadRWord.Controls.Add(Me.Txt_FX_ETX_RWord)
        Me.GpBox_FX3UReadRWord.Controls.Add(Me.NmrUD_FX_qty_RWord)
        Me.GpBox_FX3UReadRWord.Controls.Add(Me.NmrUD_FX_Address_RWord)
        Me.GpBox_FX3UReadRWord.Controls.Add(Me.Lbl_FX_qty_RWord)
        Me.GpBox_FX3UReadRWord.Controls.Add(Me.Lbl_FX_Address_RWord)
        Me.GpBox_FX3UReadRWord.Controls.Add(Me.Lbl_FX_Read_RWord)
        Me.GpBox_FX3UReadRWord.Controls.Add(Me.Lbl_FX_STX_RWord)
        Me.GpBox_FX3UReadRWord.Controls.Add(Me.Txt_FX_Read_RWord)
        Me.GpBox_FX3UReadRWord.Controls.Add(Me.Txt_FX_STX_RWord)
        Me.GpBox_FX3UReadRWord.Controls.Add(Me.NmrUD_FXReadRWordTime)
        Me.GpBox_FX3UReadRWord.Controls.Add(Me.CkBox_FXReadRWordAutoSaveCsv)
        Me.GpBox_FX3UReadRWord.Controls.Add(Me.RdBtn_FXReadRWordDown)
        Me.GpBox_FX3UReadRWord.Controls.Add(Me.RdBtn_FXReadRWordUp)
        Me.GpBox_FX3UReadRWord.Controls.Add(Me.Lbl_MFXReadRWordSamplingSec)
        Me.GpBox_FX3UReadRWord.Controls.Add(Me.NmrUD_FXReadRWordSamplingSec)
        Me.GpBox_FX3UReadRWord.Controls.Add(Me.Txt_FXReadRWordSaveFileName)
        Me.GpBox_FX3UReadRWord.Controls.Add(Me.btn_FXReadRWordSaveCsv)
        Me.GpBox_FX3UReadRWord.Controls.Add(Me.Txt_FXReadRWordResult1)
        Me.GpBox_FX3UReadRWord.Controls.Add(Me.Txt_FXReadRWordReceiveMsg)
        Me.GpBox_FX3UReadRWord.Controls.Add(Me.Txt_FXReadRWordSendMsg)
        Me.GpBox_FX3UReadRWord.Controls.Add(Me.CheckBox_FXReadRWord_Active)
        Me.GpBox_FX3UReadRWord.Controls.Add(Me.Btn_FX_Read_RWord)
        Me.GpBox_FX3UReadRWord.Controls.Add(Me.Lbl_FXReadRWordRecordTimesCurrently)
        Me.GpBox_FX3UReadRWord.Controls.Add(Me.Lbl_FXReadRWordRecordTimes)
        Me.GpBox_FX3UReadRWord.Controls.Add(Me.Btn_FXReadRWord_ClearDgv)
        Me.GpBox_FX3UReadRWord.Controls.Add(Me.Dgv_FXReadRWord)
        Me.GpBox_FX3UReadRWord.Controls.Add(Me.CheckBox_FXReadRWord_Log)
        Me.GpBox_FX3UReadRWord.Location = New System.Drawing.Point(0, 10)
        Me.GpBox_FX3UReadRWord.Margin = New System.Windows.Forms.Padding(2)
        Me.GpBox_FX3UReadRWord.Name = "GpBox_FX3UReadRWord"
        Me.GpBox_FX3UReadRWord.Padding = New System.Windows.Forms.Padding(2)
        Me.GpBox_FX3UReadRWord.Size = New System.Drawing.Size(875, 441)
        Me.GpBox_FX3UReadRWord.TabIndex = 75
        Me.GpBox_FX3UReadRWord.TabStop = False
        Me.GpBox_FX3UReadRWord.Text = "Read R0~32767"
        Me.GpBox_FX3UReadRWord.Visible = False
        '
        'Txt_Receive2_RWord
        '
        Me.Txt_Receive2_RWord.Location = New System.Drawing.Point(453, 42)
        Me.Txt_Receive2_RWord.Margin = New System.Windows.Forms.Padding(2)
        Me.Txt_Receive2_RWord.Name = "Txt_Receive2_RWord"
        Me.Txt_Receive2_RWord.Size = New System.Drawing.Size(251, 23)
        Me.Txt_Receive2_RWord.TabIndex = 166
        Me.Txt_Receive2_RWord.Visible = False
        '
        'Txt_Receive_RWord
        '
        Me.Txt_Receive_RWord.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Receive_RWord.Location = New System.Drawing.Point(453, 28)
        Me.Txt_Receive_RWord.Margin = New System.Windows.Forms.Padding(2)
        Me.Txt_Receive_RWord.MaxLength = 2000
        Me.Txt_Receive_RWord.Name = "Txt_Receive_RWord"
        Me.Txt_Receive_RWord.Size = New System.Drawing.Size(251, 26)
        Me.Txt_Receive_RWord.TabIndex = 165
        Me.Txt_Receive_RWord.Visible = False
        '
        'Txt_RWordnumber
        '
        Me.Txt_RWordnumber.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_RWordnumber.Location = New System.Drawing.Point(708, 19)
        Me.Txt_RWordnumber.Margin = New System.Windows.Forms.Padding(2)
        Me.Txt_RWordnumber.MaxLength = 2000
        Me.Txt_RWordnumber.Name = "Txt_RWordnumber"
        Me.Txt_RWordnumber.Size = New System.Drawing.Size(72, 26)
        Me.Txt_RWordnumber.TabIndex = 164
        Me.Txt_RWordnumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_RWordnumber.Visible = False
        '
        'Txt_send_RWord
        '
        Me.Txt_send_RWord.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_send_RWord.Location = New System.Drawing.Point(453, 13)
        Me.Txt_send_RWord.Margin = New System.Windows.Forms.Padding(2)
        Me.Txt_send_RWord.MaxLength = 2000
        Me.Txt_send_RWord.Name = "Txt_send_RWord"
        Me.Txt_send_RWord.Size = New System.Drawing.Size(251, 26)
        Me.Txt_send_RWord.TabIndex = 163
        Me.Txt_send_RWord.Visible = False
        '
        'Lbl_FX_CheckSum_RWord
        '
        Me.Lbl_FX_CheckSum_RWord.AutoSize = True
        Me.Lbl_FX_CheckSum_RWord.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_FX_CheckSum_RWord.Location = New System.Drawing.Point(299, 19)
        Me.Lbl_FX_CheckSum_RWord.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX_CheckSum_RWord.Name = "Lbl_FX_CheckSum_RWord"
        Me.Lbl_FX_CheckSum_RWord.Size = New System.Drawing.Size(60, 13)
        Me.Lbl_FX_CheckSum_RWord.TabIndex = 162
        Me.Lbl_FX_CheckSum_RWord.Text = "CheckSum"
        Me.Lbl_FX_CheckSum_RWord.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_FX_CheckSum_RWord.Visible = False
        '
        'Lbl_FX_ETX_RWord
        '
        Me.Lbl_FX_ETX_RWord.AutoSize = True
        Me.Lbl_FX_ETX_RWord.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_FX_ETX_RWord.Location = New System.Drawing.Point(247, 19)
        Me.Lbl_FX_ETX_RWord.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX_ETX_RWord.Name = "Lbl_FX_ETX_RWord"
        Me.Lbl_FX_ETX_RWord.Size = New System.Drawing.Size(33, 13)
        Me.Lbl_FX_ETX_RWord.TabIndex = 161
        Me.Lbl_FX_ETX_RWord.Text = "尾碼"
        Me.Lbl_FX_ETX_RWord.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_FX_ETX_RWord.Visible = False
        '
        'Txt_FX_CheckSum_RWord
        '
        Me.Txt_FX_CheckSum_RWord.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX_CheckSum_RWord.Location = New System.Drawing.Point(301, 37)
        Me.Txt_FX_CheckSum_RWord.Margin = New System.Windows.Forms.Padding(2)
        Me.Txt_FX_CheckSum_RWord.MaxLength = 2000
        Me.Txt_FX_CheckSum_RWord.Name = "Txt_FX_CheckSum_RWord"
        Me.Txt_FX_CheckSum_RWord.Size = New System.Drawing.Size(72, 32)
        Me.Txt_FX_CheckSum_RWord.TabIndex = 155
        Me.Txt_FX_CheckSum_RWord.Visible = False
        '
        'Txt_FX_ETX_RWord
        '
        Me.Txt_FX_ETX_RWord.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_FX_ETX_RWord.Enabled = False
        Me.Txt_FX_ETX_RWord.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX_ETX_RWord.Location = New System.Drawing.Point(249, 37)
        Me.Txt_FX_ETX_RWord.Margin = New System.Windows.Forms.Padding(2)
        Me.Txt_FX_ETX_RWord.Name = "Txt_FX_ETX_RWord"
        Me.Txt_FX_ETX_RWord.Size = New System.Drawing.Size(35, 26)
        Me.Txt_FX_ETX_RWord.TabIndex = 160
        Me.Txt_FX_ETX_RWord.Text = "03"
        Me.Txt_FX_ETX_RWord.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_FX_ETX_RWord.Visible = False
        '
        'NmrUD_FX_qty_RWord
        '
        Me.NmrUD_FX_qty_RWord.Enabled = False
        Me.NmrUD_FX_qty_RWord.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_FX_qty_RWord.Location = New System.Drawing.Point(163, 37)
        Me.NmrUD_FX_qty_RWord.Margin = New System.Windows.Forms.Padding(2)
        Me.NmrUD_FX_qty_RWord.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NmrUD_FX_qty_RWord.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_FX_qty_RWord.Name = "NmrUD_FX_qty_RWord"
        Me.NmrUD_FX_qty_RWord.Size = New System.Drawing.Size(62, 26)
        Me.NmrUD_FX_qty_RWord.TabIndex = 159
        Me.NmrUD_FX_qty_RWord.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_FX_qty_RWord.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NmrUD_FX_Address_RWord
        '
        Me.NmrUD_FX_Address_RWord.Enabled = False
        Me.NmrUD_FX_Address_RWord.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_FX_Address_RWord.Location = New System.Drawing.Point(84, 37)
        Me.NmrUD_FX_Address_RWord.Margin = New System.Windows.Forms.Padding(2)
        Me.NmrUD_FX_Address_RWord.Maximum = New Decimal(New Integer() {199, 0, 0, 0})
        Me.NmrUD_FX_Address_RWord.Name = "NmrUD_FX_Address_RWord"
        Me.NmrUD_FX_Address_RWord.Size = New System.Drawing.Size(62, 26)
        Me.NmrUD_FX_Address_RWord.TabIndex = 158
        Me.NmrUD_FX_Address_RWord.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_FX_qty_RWord
        '
        Me.Lbl_FX_qty_RWord.AutoSize = True
        Me.Lbl_FX_qty_RWord.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_FX_qty_RWord.Location = New System.Drawing.Point(161, 19)
        Me.Lbl_FX_qty_RWord.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX_qty_RWord.Name = "Lbl_FX_qty_RWord"
        Me.Lbl_FX_qty_RWord.Size = New System.Drawing.Size(82, 13)
        Me.Lbl_FX_qty_RWord.TabIndex = 157
        Me.Lbl_FX_qty_RWord.Text = "接收數量 byte"
        Me.Lbl_FX_qty_RWord.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_FX_Address_RWord
        '
        Me.Lbl_FX_Address_RWord.AutoSize = True
        Me.Lbl_FX_Address_RWord.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_FX_Address_RWord.Location = New System.Drawing.Point(82, 19)
        Me.Lbl_FX_Address_RWord.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX_Address_RWord.Name = "Lbl_FX_Address_RWord"
        Me.Lbl_FX_Address_RWord.Size = New System.Drawing.Size(59, 13)
        Me.Lbl_FX_Address_RWord.TabIndex = 156
        Me.Lbl_FX_Address_RWord.Text = "起始位置"
        Me.Lbl_FX_Address_RWord.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_FX_Read_RWord
        '
        Me.Lbl_FX_Read_RWord.AutoSize = True
        Me.Lbl_FX_Read_RWord.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_FX_Read_RWord.Location = New System.Drawing.Point(60, 19)
        Me.Lbl_FX_Read_RWord.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX_Read_RWord.Name = "Lbl_FX_Read_RWord"
        Me.Lbl_FX_Read_RWord.Size = New System.Drawing.Size(20, 13)
        Me.Lbl_FX_Read_RWord.TabIndex = 154
        Me.Lbl_FX_Read_RWord.Text = "讀"
        Me.Lbl_FX_Read_RWord.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_FX_Read_RWord.Visible = False
        '
        'Lbl_FX_STX_RWord
        '
        Me.Lbl_FX_STX_RWord.AutoSize = True
        Me.Lbl_FX_STX_RWord.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_FX_STX_RWord.Location = New System.Drawing.Point(19, 19)
        Me.Lbl_FX_STX_RWord.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX_STX_RWord.Name = "Lbl_FX_STX_RWord"
        Me.Lbl_FX_STX_RWord.Size = New System.Drawing.Size(33, 13)
        Me.Lbl_FX_STX_RWord.TabIndex = 153
        Me.Lbl_FX_STX_RWord.Text = "頭碼"
        Me.Lbl_FX_STX_RWord.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_FX_STX_RWord.Visible = False
        '
        'Txt_FX_Read_RWord
        '
        Me.Txt_FX_Read_RWord.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX_Read_RWord.Location = New System.Drawing.Point(55, 37)
        Me.Txt_FX_Read_RWord.Margin = New System.Windows.Forms.Padding(2)
        Me.Txt_FX_Read_RWord.Name = "Txt_FX_Read_RWord"
        Me.Txt_FX_Read_RWord.ReadOnly = True
        Me.Txt_FX_Read_RWord.Size = New System.Drawing.Size(26, 26)
        Me.Txt_FX_Read_RWord.TabIndex = 152
        Me.Txt_FX_Read_RWord.Text = "E0"
        Me.Txt_FX_Read_RWord.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_FX_Read_RWord.Visible = False
        '
        'Txt_FX_STX_RWord
        '
        Me.Txt_FX_STX_RWord.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_FX_STX_RWord.Enabled = False
        Me.Txt_FX_STX_RWord.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FX_STX_RWord.Location = New System.Drawing.Point(19, 37)
        Me.Txt_FX_STX_RWord.Margin = New System.Windows.Forms.Padding(2)
        Me.Txt_FX_STX_RWord.Name = "Txt_FX_STX_RWord"
        Me.Txt_FX_STX_RWord.Size = New System.Drawing.Size(33, 26)
        Me.Txt_FX_STX_RWord.TabIndex = 151
        Me.Txt_FX_STX_RWord.Text = "02"
        Me.Txt_FX_STX_RWord.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_FX_STX_RWord.Visible = False
        '
        'NmrUD_FXReadRWordTime
        '
        Me.NmrUD_FXReadRWordTime.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_FXReadRWordTime.Location = New System.Drawing.Point(12, 223)
        Me.NmrUD_FXReadRWordTime.Margin = New System.Windows.Forms.Padding(2)
        Me.NmrUD_FXReadRWordTime.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.NmrUD_FXReadRWordTime.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_FXReadRWordTime.Name = "NmrUD_FXReadRWordTime"
        Me.NmrUD_FXReadRWordTime.Size = New System.Drawing.Size(58, 26)
        Me.NmrUD_FXReadRWordTime.TabIndex = 150
        Me.NmrUD_FXReadRWordTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_FXReadRWordTime.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'CkBox_FXReadRWordAutoSaveCsv
        '
        Me.CkBox_FXReadRWordAutoSaveCsv.AutoSize = True
        Me.CkBox_FXReadRWordAutoSaveCsv.BackColor = System.Drawing.Color.Silver
        Me.CkBox_FXReadRWordAutoSaveCsv.Location = New System.Drawing.Point(296, 358)
        Me.CkBox_FXReadRWordAutoSaveCsv.Margin = New System.Windows.Forms.Padding(2)
        Me.CkBox_FXReadRWordAutoSaveCsv.Name = "CkBox_FXReadRWordAutoSaveCsv"
        Me.CkBox_FXReadRWordAutoSaveCsv.Size = New System.Drawing.Size(78, 17)
        Me.CkBox_FXReadRWordAutoSaveCsv.TabIndex = 149
        Me.CkBox_FXReadRWordAutoSaveCsv.Text = "自動存檔"
        Me.CkBox_FXReadRWordAutoSaveCsv.UseVisualStyleBackColor = False
        '
        'RdBtn_FXReadRWordDown
        '
        Me.RdBtn_FXReadRWordDown.AutoSize = True
        Me.RdBtn_FXReadRWordDown.BackColor = System.Drawing.SystemColors.Control
        Me.RdBtn_FXReadRWordDown.Checked = True
        Me.RdBtn_FXReadRWordDown.Location = New System.Drawing.Point(12, 333)
        Me.RdBtn_FXReadRWordDown.Margin = New System.Windows.Forms.Padding(2)
        Me.RdBtn_FXReadRWordDown.Name = "RdBtn_FXReadRWordDown"
        Me.RdBtn_FXReadRWordDown.Size = New System.Drawing.Size(80, 17)
        Me.RdBtn_FXReadRWordDown.TabIndex = 148
        Me.RdBtn_FXReadRWordDown.TabStop = True
        Me.RdBtn_FXReadRWordDown.Text = "最新 置底"
        Me.RdBtn_FXReadRWordDown.UseVisualStyleBackColor = False
        '
        'RdBtn_FXReadRWordUp
        '
        Me.RdBtn_FXReadRWordUp.AutoSize = True
        Me.RdBtn_FXReadRWordUp.BackColor = System.Drawing.SystemColors.Control
        Me.RdBtn_FXReadRWordUp.Location = New System.Drawing.Point(12, 93)
        Me.RdBtn_FXReadRWordUp.Margin = New System.Windows.Forms.Padding(2)
        Me.RdBtn_FXReadRWordUp.Name = "RdBtn_FXReadRWordUp"
        Me.RdBtn_FXReadRWordUp.Size = New System.Drawing.Size(80, 17)
        Me.RdBtn_FXReadRWordUp.TabIndex = 147
        Me.RdBtn_FXReadRWordUp.Text = "最新 置頂"
        Me.RdBtn_FXReadRWordUp.UseVisualStyleBackColor = False
        '
        'Lbl_MFXReadRWordSamplingSec
        '
        Me.Lbl_MFXReadRWordSamplingSec.AutoSize = True
        Me.Lbl_MFXReadRWordSamplingSec.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MFXReadRWordSamplingSec.Location = New System.Drawing.Point(12, 264)
        Me.Lbl_MFXReadRWordSamplingSec.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MFXReadRWordSamplingSec.Name = "Lbl_MFXReadRWordSamplingSec"
        Me.Lbl_MFXReadRWordSamplingSec.Size = New System.Drawing.Size(62, 13)
        Me.Lbl_MFXReadRWordSamplingSec.TabIndex = 146
        Me.Lbl_MFXReadRWordSamplingSec.Text = "間隔 秒數"
        Me.Lbl_MFXReadRWordSamplingSec.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NmrUD_FXReadRWordSamplingSec
        '
        Me.NmrUD_FXReadRWordSamplingSec.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_FXReadRWordSamplingSec.Location = New System.Drawing.Point(12, 284)
        Me.NmrUD_FXReadRWordSamplingSec.Margin = New System.Windows.Forms.Padding(2)
        Me.NmrUD_FXReadRWordSamplingSec.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NmrUD_FXReadRWordSamplingSec.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_FXReadRWordSamplingSec.Name = "NmrUD_FXReadRWordSamplingSec"
        Me.NmrUD_FXReadRWordSamplingSec.Size = New System.Drawing.Size(58, 26)
        Me.NmrUD_FXReadRWordSamplingSec.TabIndex = 145
        Me.NmrUD_FXReadRWordSamplingSec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_FXReadRWordSamplingSec.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Txt_FXReadRWordSaveFileName
        '
        Me.Txt_FXReadRWordSaveFileName.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FXReadRWordSaveFileName.Location = New System.Drawing.Point(373, 358)
        Me.Txt_FXReadRWordSaveFileName.Margin = New System.Windows.Forms.Padding(2)
        Me.Txt_FXReadRWordSaveFileName.Name = "Txt_FXReadRWordSaveFileName"
        Me.Txt_FXReadRWordSaveFileName.ReadOnly = True
        Me.Txt_FXReadRWordSaveFileName.Size = New System.Drawing.Size(296, 27)
        Me.Txt_FXReadRWordSaveFileName.TabIndex = 128
        Me.Txt_FXReadRWordSaveFileName.Text = "FX_Read_R0-32767_YYYYMMDD_hhmmss.CSV"
        '
        'btn_FXReadRWordSaveCsv
        '
        Me.btn_FXReadRWordSaveCsv.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.btn_FXReadRWordSaveCsv.Location = New System.Drawing.Point(684, 358)
        Me.btn_FXReadRWordSaveCsv.Margin = New System.Windows.Forms.Padding(2)
        Me.btn_FXReadRWordSaveCsv.Name = "btn_FXReadRWordSaveCsv"
        Me.btn_FXReadRWordSaveCsv.Size = New System.Drawing.Size(78, 24)
        Me.btn_FXReadRWordSaveCsv.TabIndex = 127
        Me.btn_FXReadRWordSaveCsv.Text = "Save to CSV"
        Me.btn_FXReadRWordSaveCsv.UseVisualStyleBackColor = True
        '
        'Txt_FXReadRWordResult1
        '
        Me.Txt_FXReadRWordResult1.Font = New System.Drawing.Font("Inconsolata", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FXReadRWordResult1.Location = New System.Drawing.Point(778, 25)
        Me.Txt_FXReadRWordResult1.Margin = New System.Windows.Forms.Padding(2)
        Me.Txt_FXReadRWordResult1.Multiline = True
        Me.Txt_FXReadRWordResult1.Name = "Txt_FXReadRWordResult1"
        Me.Txt_FXReadRWordResult1.ReadOnly = True
        Me.Txt_FXReadRWordResult1.Size = New System.Drawing.Size(75, 134)
        Me.Txt_FXReadRWordResult1.TabIndex = 95
        Me.Txt_FXReadRWordResult1.Visible = False
        '
        'Txt_FXReadRWordReceiveMsg
        '
        Me.Txt_FXReadRWordReceiveMsg.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FXReadRWordReceiveMsg.Location = New System.Drawing.Point(93, 412)
        Me.Txt_FXReadRWordReceiveMsg.Margin = New System.Windows.Forms.Padding(2)
        Me.Txt_FXReadRWordReceiveMsg.Name = "Txt_FXReadRWordReceiveMsg"
        Me.Txt_FXReadRWordReceiveMsg.ReadOnly = True
        Me.Txt_FXReadRWordReceiveMsg.Size = New System.Drawing.Size(701, 29)
        Me.Txt_FXReadRWordReceiveMsg.TabIndex = 94
        Me.Txt_FXReadRWordReceiveMsg.Visible = False
        '
        'Txt_FXReadRWordSendMsg
        '
        Me.Txt_FXReadRWordSendMsg.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FXReadRWordSendMsg.Location = New System.Drawing.Point(93, 390)
        Me.Txt_FXReadRWordSendMsg.Margin = New System.Windows.Forms.Padding(2)
        Me.Txt_FXReadRWordSendMsg.Name = "Txt_FXReadRWordSendMsg"
        Me.Txt_FXReadRWordSendMsg.ReadOnly = True
        Me.Txt_FXReadRWordSendMsg.Size = New System.Drawing.Size(701, 29)
        Me.Txt_FXReadRWordSendMsg.TabIndex = 93
        Me.Txt_FXReadRWordSendMsg.Visible = False
        '
        'CheckBox_FXReadRWord_Active
        '
        Me.CheckBox_FXReadRWord_Active.AutoSize = True
        Me.CheckBox_FXReadRWord_Active.BackColor = System.Drawing.Color.Silver
        Me.CheckBox_FXReadRWord_Active.Location = New System.Drawing.Point(12, 122)
        Me.CheckBox_FXReadRWord_Active.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBox_FXReadRWord_Active.Name = "CheckBox_FXReadRWord_Active"
        Me.CheckBox_FXReadRWord_Active.Size = New System.Drawing.Size(79, 17)
        Me.CheckBox_FXReadRWord_Active.TabIndex = 92
        Me.CheckBox_FXReadRWord_Active.Text = "連續         "
        Me.CheckBox_FXReadRWord_Active.UseVisualStyleBackColor = False
        '
        'Btn_FX_Read_RWord
        '
        Me.Btn_FX_Read_RWord.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_FX_Read_RWord.Location = New System.Drawing.Point(14, 64)
        Me.Btn_FX_Read_RWord.Margin = New System.Windows.Forms.Padding(2)
        Me.Btn_FX_Read_RWord.Name = "Btn_FX_Read_RWord"
        Me.Btn_FX_Read_RWord.Size = New System.Drawing.Size(62, 21)
        Me.Btn_FX_Read_RWord.TabIndex = 91
        Me.Btn_FX_Read_RWord.Text = "讀取"
        Me.Btn_FX_Read_RWord.UseVisualStyleBackColor = True
        '
        'Lbl_FXReadRWordRecordTimesCurrently
        '
        Me.Lbl_FXReadRWordRecordTimesCurrently.AutoSize = True
        Me.Lbl_FXReadRWordRecordTimesCurrently.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_FXReadRWordRecordTimesCurrently.Location = New System.Drawing.Point(807, 411)
        Me.Lbl_FXReadRWordRecordTimesCurrently.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FXReadRWordRecordTimesCurrently.Name = "Lbl_FXReadRWordRecordTimesCurrently"
        Me.Lbl_FXReadRWordRecordTimesCurrently.Size = New System.Drawing.Size(59, 13)
        Me.Lbl_FXReadRWordRecordTimesCurrently.TabIndex = 90
        Me.Lbl_FXReadRWordRecordTimesCurrently.Text = "目前次數"
        Me.Lbl_FXReadRWordRecordTimesCurrently.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_FXReadRWordRecordTimesCurrently.Visible = False
        '
        'Lbl_FXReadRWordRecordTimes
        '
        Me.Lbl_FXReadRWordRecordTimes.AutoSize = True
        Me.Lbl_FXReadRWordRecordTimes.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_FXReadRWordRecordTimes.Location = New System.Drawing.Point(12, 203)
        Me.Lbl_FXReadRWordRecordTimes.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FXReadRWordRecordTimes.Name = "Lbl_FXReadRWordRecordTimes"
        Me.Lbl_FXReadRWordRecordTimes.Size = New System.Drawing.Size(62, 13)
        Me.Lbl_FXReadRWordRecordTimes.TabIndex = 88
        Me.Lbl_FXReadRWordRecordTimes.Text = "連續 次數"
        Me.Lbl_FXReadRWordRecordTimes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Btn_FXReadRWord_ClearDgv
        '
        Me.Btn_FXReadRWord_ClearDgv.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Btn_FXReadRWord_ClearDgv.Location = New System.Drawing.Point(778, 358)
        Me.Btn_FXReadRWord_ClearDgv.Margin = New System.Windows.Forms.Padding(2)
        Me.Btn_FXReadRWord_ClearDgv.Name = "Btn_FXReadRWord_ClearDgv"
        Me.Btn_FXReadRWord_ClearDgv.Size = New System.Drawing.Size(89, 24)
        Me.Btn_FXReadRWord_ClearDgv.TabIndex = 71
        Me.Btn_FXReadRWord_ClearDgv.Text = "清除表格紀錄"
        Me.Btn_FXReadRWord_ClearDgv.UseVisualStyleBackColor = True
        '
        'Dgv_FXReadRWord
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Dgv_FXReadRWord.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.Dgv_FXReadRWord.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_FXReadRWord.DefaultCellStyle = DataGridViewCellStyle2
        Me.Dgv_FXReadRWord.Location = New System.Drawing.Point(91, 67)
        Me.Dgv_FXReadRWord.Margin = New System.Windows.Forms.Padding(2)
        Me.Dgv_FXReadRWord.Name = "Dgv_FXReadRWord"
        Me.Dgv_FXReadRWord.RowTemplate.Height = 24
        Me.Dgv_FXReadRWord.Size = New System.Drawing.Size(770, 268)
        Me.Dgv_FXReadRWord.TabIndex = 70
        '
        'CheckBox_FXReadRWord_Log
        '
        Me.CheckBox_FXReadRWord_Log.AutoSize = True
        Me.CheckBox_FXReadRWord_Log.BackColor = System.Drawing.Color.Silver
        Me.CheckBox_FXReadRWord_Log.Location = New System.Drawing.Point(12, 142)
        Me.CheckBox_FXReadRWord_Log.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBox_FXReadRWord_Log.Name = "CheckBox_FXReadRWord_Log"
        Me.CheckBox_FXReadRWord_Log.Size = New System.Drawing.Size(81, 17)
        Me.CheckBox_FXReadRWord_Log.TabIndex = 8
        Me.CheckBox_FXReadRWord_Log.Text = "連續 紀錄"
        Me.CheckBox_FXReadRWord_Log.UseVisualStyleBackColor = False
        '
        'NmrUD_FX3USetMAddress
        '
        Me.NmrUD_FX3USetMAddress.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.NmrUD_FX3USetMAddress.Location = New System.Drawing.Point(5, 21)
        Me.NmrUD_FX3USetMAddress.Margin = New System.Windows.Forms.Padding(2)
        Me.NmrUD_FX3USetMAddress.Maximum = New Decimal(New Integer() {7969, 0, 0, 0})
        Me.NmrUD_FX3USetMAddress.Name = "NmrUD_FX3USetMAddress"
        Me.NmrUD_FX3USetMAddress.Size = New System.Drawing.Size(62, 27)
        Me.NmrUD_FX3USetMAddress.TabIndex = 164
        Me.NmrUD_FX3USetMAddress.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Btn_FX3U_SetM_ON
        '
        Me.Btn_FX3U_SetM_ON.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Btn_FX3U_SetM_ON.Location = New System.Drawing.Point(84, 21)
        Me.Btn_FX3U_SetM_ON.Margin = New System.Windows.Forms.Padding(2)
        Me.Btn_FX3U_SetM_ON.Name = "Btn_FX3U_SetM_ON"
        Me.Btn_FX3U_SetM_ON.Size = New System.Drawing.Size(58, 22)
        Me.Btn_FX3U_SetM_ON.TabIndex = 163
        Me.Btn_FX3U_SetM_ON.Text = "ON"
        Me.Btn_FX3U_SetM_ON.UseVisualStyleBackColor = True
        '
        'Lbl_FX3USetMAddress
        '
        Me.Lbl_FX3USetMAddress.AutoSize = True
        Me.Lbl_FX3USetMAddress.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_FX3USetMAddress.Location = New System.Drawing.Point(5, 3)
        Me.Lbl_FX3USetMAddress.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_FX3USetMAddress.Name = "Lbl_FX3USetMAddress"
        Me.Lbl_FX3USetMAddress.Size = New System.Drawing.Size(59, 13)
        Me.Lbl_FX3USetMAddress.TabIndex = 161
        Me.Lbl_FX3USetMAddress.Text = "寫入位址"
        Me.Lbl_FX3USetMAddress.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Btn_FX3U_SetM_OFF)
        Me.GroupBox1.Controls.Add(Me.Lbl_FX3USetMAddress)
        Me.GroupBox1.Controls.Add(Me.Btn_FX3U_SetM_ON)
        Me.GroupBox1.Controls.Add(Me.NmrUD_FX3USetMAddress)
        Me.GroupBox1.Location = New System.Drawing.Point(174, 459)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Size = New System.Drawing.Size(258, 50)
        Me.GroupBox1.TabIndex = 169
        Me.GroupBox1.TabStop = False
        '
        'Btn_FX3U_SetM_OFF
        '
        Me.Btn_FX3U_SetM_OFF.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Btn_FX3U_SetM_OFF.Location = New System.Drawing.Point(147, 21)
        Me.Btn_FX3U_SetM_OFF.Margin = New System.Windows.Forms.Padding(2)
        Me.Btn_FX3U_SetM_OFF.Name = "Btn_FX3U_SetM_OFF"
        Me.Btn_FX3U_SetM_OFF.Size = New System.Drawing.Size(58, 22)
        Me.Btn_FX3U_SetM_OFF.TabIndex = 165
        Me.Btn_FX3U_SetM_OFF.Text = "OFF"
        Me.Btn_FX3U_SetM_OFF.UseVisualStyleBackColor = True
        '
        'Form_Z_test
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(928, 518)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GpBox_FX3UReadRWord)
        Me.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Name = "Form_Z_test"
        Me.Text = "Form_Z_test"
        Me.GpBox_FX3UReadRWord.ResumeLayout(False)
        Me.GpBox_FX3UReadRWord.PerformLayout()
        CType(Me.NmrUD_FX_qty_RWord, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_FX_Address_RWord, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_FXReadRWordTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_FXReadRWordSamplingSec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dgv_FXReadRWord, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrUD_FX3USetMAddress, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GpBox_FX3UReadRWord As GroupBox
    Friend WithEvents Txt_Receive2_RWord As TextBox
    Friend WithEvents Txt_Receive_RWord As TextBox
    Friend WithEvents Txt_RWordnumber As TextBox
    Friend WithEvents Txt_send_RWord As TextBox
    Friend WithEvents Lbl_FX_CheckSum_RWord As Label
    Friend WithEvents Lbl_FX_ETX_RWord As Label
    Friend WithEvents Txt_FX_CheckSum_RWord As TextBox
    Friend WithEvents Txt_FX_ETX_RWord As TextBox
    Friend WithEvents NmrUD_FX_qty_RWord As NumericUpDown
    Friend WithEvents NmrUD_FX_Address_RWord As NumericUpDown
    Friend WithEvents Lbl_FX_qty_RWord As Label
    Friend WithEvents Lbl_FX_Address_RWord As Label
    Friend WithEvents Lbl_FX_Read_RWord As Label
    Friend WithEvents Lbl_FX_STX_RWord As Label
    Friend WithEvents Txt_FX_Read_RWord As TextBox
    Friend WithEvents Txt_FX_STX_RWord As TextBox
    Friend WithEvents NmrUD_FXReadRWordTime As NumericUpDown
    Friend WithEvents CkBox_FXReadRWordAutoSaveCsv As CheckBox
    Friend WithEvents RdBtn_FXReadRWordDown As RadioButton
    Friend WithEvents RdBtn_FXReadRWordUp As RadioButton
    Friend WithEvents Lbl_MFXReadRWordSamplingSec As Label
    Friend WithEvents NmrUD_FXReadRWordSamplingSec As NumericUpDown
    Friend WithEvents Txt_FXReadRWordSaveFileName As TextBox
    Friend WithEvents btn_FXReadRWordSaveCsv As Button
    Friend WithEvents Txt_FXReadRWordResult1 As TextBox
    Friend WithEvents Txt_FXReadRWordReceiveMsg As TextBox
    Friend WithEvents Txt_FXReadRWordSendMsg As TextBox
    Friend WithEvents CheckBox_FXReadRWord_Active As CheckBox
    Friend WithEvents Btn_FX_Read_RWord As Button
    Friend WithEvents Lbl_FXReadRWordRecordTimesCurrently As Label
    Friend WithEvents Lbl_FXReadRWordRecordTimes As Label
    Friend WithEvents Btn_FXReadRWord_ClearDgv As Button
    Friend WithEvents Dgv_FXReadRWord As DataGridView
    Friend WithEvents CheckBox_FXReadRWord_Log As CheckBox
    Friend WithEvents NmrUD_FX3USetMAddress As NumericUpDown
    Friend WithEvents Btn_FX3U_SetM_ON As Button
    Friend WithEvents Lbl_FX3USetMAddress As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Btn_FX3U_SetM_OFF As Button
End Class
