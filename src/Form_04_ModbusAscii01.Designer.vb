Partial Class Form_04_ModbusAscii01
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.GroupBox_AsciicomSetup = New System.Windows.Forms.GroupBox()
        Me.Btn_Chinese = New System.Windows.Forms.Button()
        Me.Btn_English = New System.Windows.Forms.Button()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Btn_CloseAsciiCom = New System.Windows.Forms.Button()
        Me.Lbl_Baud = New System.Windows.Forms.Label()
        Me.ComboBox_AsciiDatabit = New System.Windows.Forms.ComboBox()
        Me.ComboBox_AsciiStopBit = New System.Windows.Forms.ComboBox()
        Me.Btn_OpenAsciiCom = New System.Windows.Forms.Button()
        Me.Lbl_DataBit = New System.Windows.Forms.Label()
        Me.ComboBox_AsciiBaud = New System.Windows.Forms.ComboBox()
        Me.ComboBox_Asciicom = New System.Windows.Forms.ComboBox()
        Me.Lbl_StopBit = New System.Windows.Forms.Label()
        Me.ComboBox_AsciiParity = New System.Windows.Forms.ComboBox()
        Me.Lbl_ParityBit = New System.Windows.Forms.Label()
        Me.Lbl_ComSelect = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPageAsciiFC01 = New System.Windows.Forms.TabPage()
        Me.GpBox_MdAsciiFc01 = New System.Windows.Forms.GroupBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.CkBox_MdAsciiFc01AutoSaveCsv = New System.Windows.Forms.CheckBox()
        Me.NmrUD_MdAsciiFc01RecordTimes = New System.Windows.Forms.NumericUpDown()
        Me.RdBtn_MdAsciiFc01Down = New System.Windows.Forms.RadioButton()
        Me.RdBtn_MdAsciiFc01Up = New System.Windows.Forms.RadioButton()
        Me.Lbl_MdAsciiFc01SamplingSec = New System.Windows.Forms.Label()
        Me.NmrUD_MdAsciiFc01SamplingSec = New System.Windows.Forms.NumericUpDown()
        Me.Txt_MdAsciiFc01SaveFileName = New System.Windows.Forms.TextBox()
        Me.Btn_MdAsciiFc01SaveCsv = New System.Windows.Forms.Button()
        Me.NmrUD_MdAsciiFc01Qty = New System.Windows.Forms.NumericUpDown()
        Me.NmrUD_MdAsciiFc01Address = New System.Windows.Forms.NumericUpDown()
        Me.NmrUD_MdAsciiFc01Station = New System.Windows.Forms.NumericUpDown()
        Me.Txt_MdAsciiFc01ResultMsg = New System.Windows.Forms.TextBox()
        Me.Txt_MdAsciiFc01ReceiveMsg = New System.Windows.Forms.TextBox()
        Me.Txt_MdAsciiFc01SendMsg = New System.Windows.Forms.TextBox()
        Me.CkBox_MdAsciiFc01Active = New System.Windows.Forms.CheckBox()
        Me.Btn_MdAsciiFc01Read = New System.Windows.Forms.Button()
        Me.Lbl_MdAsciiFc01RecordTimesCurrently = New System.Windows.Forms.Label()
        Me.Lbl_MdAsciiFc01RecordTimes = New System.Windows.Forms.Label()
        Me.Lbl_MdAsciiFc01Qty = New System.Windows.Forms.Label()
        Me.Lbl_MdAsciiFc01Address = New System.Windows.Forms.Label()
        Me.Lbl_MdAsciiFc01Function = New System.Windows.Forms.Label()
        Me.Lbl_MdAsciiFc01Station = New System.Windows.Forms.Label()
        Me.Txt_MdAsciiFc01Function = New System.Windows.Forms.TextBox()
        Me.Btn_MdAsciiFc01ClearDgv = New System.Windows.Forms.Button()
        Me.Dgv_MdAsciiFc01 = New System.Windows.Forms.DataGridView()
        Me.CkBox_MdAsciiFc01Log = New System.Windows.Forms.CheckBox()
        Me.TabPageAsciiFC02 = New System.Windows.Forms.TabPage()
        Me.GpBox_MdAsciiFc02 = New System.Windows.Forms.GroupBox()
        Me.NmrUD_MdAsciiFc02RecordTimes = New System.Windows.Forms.NumericUpDown()
        Me.CkBox_MdAsciiFc02AutoSaveCsv = New System.Windows.Forms.CheckBox()
        Me.RdBtn_MdAsciiFc02Down = New System.Windows.Forms.RadioButton()
        Me.RdBtn_MdAsciiFc02Up = New System.Windows.Forms.RadioButton()
        Me.Lbl_MdAsciiFc02SamplingSec = New System.Windows.Forms.Label()
        Me.NmrUD_MdAsciiFc02SamplingSec = New System.Windows.Forms.NumericUpDown()
        Me.Txt_MdAsciiFc02SaveFileName = New System.Windows.Forms.TextBox()
        Me.Btn_MdAsciiFc02SaveCsv = New System.Windows.Forms.Button()
        Me.NmrUD_MdAsciiFc02Qty = New System.Windows.Forms.NumericUpDown()
        Me.NmrUD_MdAsciiFc02Address = New System.Windows.Forms.NumericUpDown()
        Me.NmrUD_MdAsciiFc02Station = New System.Windows.Forms.NumericUpDown()
        Me.Txt_MdAsciiFc02ResultMsg = New System.Windows.Forms.TextBox()
        Me.Txt_MdAsciiFc02ReceiveMsg = New System.Windows.Forms.TextBox()
        Me.Txt_MdAsciiFc02SendMsg = New System.Windows.Forms.TextBox()
        Me.CkBox_MdAsciiFc02Active = New System.Windows.Forms.CheckBox()
        Me.Btn_MdAsciiFc02Read = New System.Windows.Forms.Button()
        Me.Lbl_MdAsciiFc02RecordTimesCurrently = New System.Windows.Forms.Label()
        Me.Lbl_MdAsciiFc02RecordTimes = New System.Windows.Forms.Label()
        Me.Lbl_MdAsciiFc02Qty = New System.Windows.Forms.Label()
        Me.Lbl_MdAsciiFc02Address = New System.Windows.Forms.Label()
        Me.Lbl_MdAsciiFc02Function = New System.Windows.Forms.Label()
        Me.Lbl_MdAsciiFc02Station = New System.Windows.Forms.Label()
        Me.Txt_MdAsciiFc02Function = New System.Windows.Forms.TextBox()
        Me.Btn_MdAsciiFc02ClearDgv = New System.Windows.Forms.Button()
        Me.Dgv_MdAsciiFc02 = New System.Windows.Forms.DataGridView()
        Me.CkBox_MdAsciiFc02Log = New System.Windows.Forms.CheckBox()
        Me.TabPageAsciiFC03 = New System.Windows.Forms.TabPage()
        Me.GpBox_MdAsciiFc03 = New System.Windows.Forms.GroupBox()
        Me.Txt_MdAsciiFc03ReceiveMsg9 = New System.Windows.Forms.TextBox()
        Me.Txt_MdAsciiFc03ReceiveMsg8 = New System.Windows.Forms.TextBox()
        Me.Txt_MdAsciiFc03ReceiveMsg7 = New System.Windows.Forms.TextBox()
        Me.Txt_MdAsciiFc03ReceiveMsg6 = New System.Windows.Forms.TextBox()
        Me.Txt_MdAsciiFc03ReceiveMsg5 = New System.Windows.Forms.TextBox()
        Me.Txt_MdAsciiFc03ReceiveMsg4 = New System.Windows.Forms.TextBox()
        Me.Txt_MdAsciiFc03ReceiveMsg3 = New System.Windows.Forms.TextBox()
        Me.Txt_MdAsciiFc03ReceiveMsg2 = New System.Windows.Forms.TextBox()
        Me.CkBox_MdAsciiFc03AutoSaveCsv = New System.Windows.Forms.CheckBox()
        Me.NmrUD_MdAsciiFc03RecordTimes = New System.Windows.Forms.NumericUpDown()
        Me.Lbl_MdAsciiFc03SamplingSec = New System.Windows.Forms.Label()
        Me.NmrUD_MdAsciiFc03SamplingSec = New System.Windows.Forms.NumericUpDown()
        Me.Lbl_MdAsciiFc03RecordTimes = New System.Windows.Forms.Label()
        Me.RdBtn_MdAsciiFc03Down = New System.Windows.Forms.RadioButton()
        Me.RdBtn_MdAsciiFc03Up = New System.Windows.Forms.RadioButton()
        Me.Txt_MdAsciiFc03SaveFileName = New System.Windows.Forms.TextBox()
        Me.Btn_MdAsciiFc03SaveCsv = New System.Windows.Forms.Button()
        Me.NmrUD_MdAsciiFC03Qty = New System.Windows.Forms.NumericUpDown()
        Me.NmrUD_MdAsciiFC03Address = New System.Windows.Forms.NumericUpDown()
        Me.NmrUD_MdAsciiFC03Station = New System.Windows.Forms.NumericUpDown()
        Me.Txt_MdAsciiFc03ResultMsg = New System.Windows.Forms.TextBox()
        Me.Txt_MdAsciiFc03ReceiveMsg = New System.Windows.Forms.TextBox()
        Me.Txt_MdAsciiFc03SendMsg = New System.Windows.Forms.TextBox()
        Me.CkBox_MdAsciiFc03Active = New System.Windows.Forms.CheckBox()
        Me.Btn_MdAsciiFc03Read = New System.Windows.Forms.Button()
        Me.Lbl_MdAsciiFc03RecordTimesCurrently = New System.Windows.Forms.Label()
        Me.Lbl_MdAsciiFc03Qty = New System.Windows.Forms.Label()
        Me.Lbl_MdAsciiFc03Address = New System.Windows.Forms.Label()
        Me.Lbl_MdAsciiFc03Function = New System.Windows.Forms.Label()
        Me.Lbl_MdAsciiFc03Station = New System.Windows.Forms.Label()
        Me.Txt_MdAsciiFC03Function = New System.Windows.Forms.TextBox()
        Me.Btn_MdAsciiFc03ClearDgv = New System.Windows.Forms.Button()
        Me.Dgv_MdAsciiFc03 = New System.Windows.Forms.DataGridView()
        Me.CkBox_MdAsciiFc03Log = New System.Windows.Forms.CheckBox()
        Me.TabPageAsciiFC04 = New System.Windows.Forms.TabPage()
        Me.GpBox_MdAsciiFc04 = New System.Windows.Forms.GroupBox()
        Me.NmrUD_MdAsciiFc04Station = New System.Windows.Forms.NumericUpDown()
        Me.Lbl_MdAsciiFc04Function = New System.Windows.Forms.Label()
        Me.Lbl_MdAsciiFc04Station = New System.Windows.Forms.Label()
        Me.Txt_MdAsciiFc04Function = New System.Windows.Forms.TextBox()
        Me.CkBox_MdAsciiFc04AutoSaveCsv = New System.Windows.Forms.CheckBox()
        Me.Lbl_MdAsciiFc04SamplingSec = New System.Windows.Forms.Label()
        Me.NmrUD_MdAsciiFc04SamplingSec = New System.Windows.Forms.NumericUpDown()
        Me.RdBtn_MdAsciiFc04Down = New System.Windows.Forms.RadioButton()
        Me.RdBtn_MdAsciiFc04Up = New System.Windows.Forms.RadioButton()
        Me.Txt_MdAsciiFc04SaveFileName = New System.Windows.Forms.TextBox()
        Me.Btn_MdAsciiFc04SaveCsv = New System.Windows.Forms.Button()
        Me.NmrUD_MdAsciiFc04RecordTimes = New System.Windows.Forms.NumericUpDown()
        Me.NmrUD_MdAsciiFc04Qty = New System.Windows.Forms.NumericUpDown()
        Me.NmrUD_MdAsciiFc04Address = New System.Windows.Forms.NumericUpDown()
        Me.CkBox_MdAsciiFc04Active = New System.Windows.Forms.CheckBox()
        Me.Lbl_MdAsciiFc04Qty = New System.Windows.Forms.Label()
        Me.Lbl_MdAsciiFc04Address = New System.Windows.Forms.Label()
        Me.Lbl_MdAsciiFc04RecordTimesCurrently = New System.Windows.Forms.Label()
        Me.Lbl_MdAsciiFc04RecordTimes = New System.Windows.Forms.Label()
        Me.CkBox_MdAsciiFc04Log = New System.Windows.Forms.CheckBox()
        Me.Btn_MdAsciiFc04ClearDgv = New System.Windows.Forms.Button()
        Me.Txt_MdAsciiFc04ResultMsg = New System.Windows.Forms.TextBox()
        Me.Dgv_MdAsciiFc04 = New System.Windows.Forms.DataGridView()
        Me.Txt_MdAsciiFc04ReceiveMsg = New System.Windows.Forms.TextBox()
        Me.Txt_MdAsciiFc04SendMSg = New System.Windows.Forms.TextBox()
        Me.Btn_MdAsciiFc04Read = New System.Windows.Forms.Button()
        Me.Lbl_MdAsciiFc04ReceiveMsg = New System.Windows.Forms.Label()
        Me.Lbl_MdAsciiFc04SendMsg = New System.Windows.Forms.Label()
        Me.TabPageAsciiFC05 = New System.Windows.Forms.TabPage()
        Me.GpBox_MdAsciiFc05 = New System.Windows.Forms.GroupBox()
        Me.Lbl_MdAsciiFc05SamplingSec = New System.Windows.Forms.Label()
        Me.NmrUD_MdAsciiFc05SamplingSec = New System.Windows.Forms.NumericUpDown()
        Me.CkBox_MdAsciiFc05Log = New System.Windows.Forms.CheckBox()
        Me.Btn_MdAsciiFc05Off = New System.Windows.Forms.Button()
        Me.NmrUD_MdAsciiFc05RecordTimes = New System.Windows.Forms.NumericUpDown()
        Me.NmrUD_MdAsciiFc05Address = New System.Windows.Forms.NumericUpDown()
        Me.NmrUD_MdAsciiFc05Station = New System.Windows.Forms.NumericUpDown()
        Me.Txt_MdRtuFc05Result = New System.Windows.Forms.TextBox()
        Me.Txt_MdAsciiFc05ReceiveMsg = New System.Windows.Forms.TextBox()
        Me.Txt_MdAsciiFc05SendMsg = New System.Windows.Forms.TextBox()
        Me.CkBox_MdAsciiFc05Active = New System.Windows.Forms.CheckBox()
        Me.Btn_MdAsciiFc05On = New System.Windows.Forms.Button()
        Me.Label146 = New System.Windows.Forms.Label()
        Me.Lbl_MdAsciiFc05RecordTimes = New System.Windows.Forms.Label()
        Me.Lbl_MdAsciiFc05OnOff = New System.Windows.Forms.Label()
        Me.Lbl_MdAsciiFc05Address = New System.Windows.Forms.Label()
        Me.Lbl_MdAsciiFc05Function = New System.Windows.Forms.Label()
        Me.Lbl_MdAsciiFc05Station = New System.Windows.Forms.Label()
        Me.Txt_MdAsciiFc05Function = New System.Windows.Forms.TextBox()
        Me.Btn_MdAsciiFc05ClearDgv = New System.Windows.Forms.Button()
        Me.Btn_MdAsciiFc05 = New System.Windows.Forms.DataGridView()
        Me.TabPageAsciiFC06 = New System.Windows.Forms.TabPage()
        Me.GpBox_MdAsciiFc06 = New System.Windows.Forms.GroupBox()
        Me.NmrUD_MdAsciiFc06Value = New System.Windows.Forms.NumericUpDown()
        Me.NmrUD_MdAsciiFc06Address = New System.Windows.Forms.NumericUpDown()
        Me.NmrUD_MdAsciiFc06Station = New System.Windows.Forms.NumericUpDown()
        Me.Txt_MdAsciiFc06ResultMsg = New System.Windows.Forms.TextBox()
        Me.Txt_MdAsciiFc06ReceiveMsg = New System.Windows.Forms.TextBox()
        Me.Txt_MdAsciiFc06SendMsg = New System.Windows.Forms.TextBox()
        Me.CheckBox23 = New System.Windows.Forms.CheckBox()
        Me.Btn_MdAsciiFc06Write = New System.Windows.Forms.Button()
        Me.Label209 = New System.Windows.Forms.Label()
        Me.Label210 = New System.Windows.Forms.Label()
        Me.Lbl_MdAsciiFc06Value = New System.Windows.Forms.Label()
        Me.Lbl_MdAsciiFc06Address = New System.Windows.Forms.Label()
        Me.Lbl_MdAsciiFc06Function = New System.Windows.Forms.Label()
        Me.Lbl_MdAsciiFc06Station = New System.Windows.Forms.Label()
        Me.Txt_MdAsciiFc06Function = New System.Windows.Forms.TextBox()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.CheckBox24 = New System.Windows.Forms.CheckBox()
        Me.DataGridView_ModbusAscii_Fc06 = New System.Windows.Forms.DataGridView()
        Me.TabPageAsciiFC15 = New System.Windows.Forms.TabPage()
        Me.GpBox_MdAsciiFc15 = New System.Windows.Forms.GroupBox()
        Me.Txt_MdAsciiFc15ReadFile = New System.Windows.Forms.TextBox()
        Me.Txt_MdAsciiFc15SaveFileName = New System.Windows.Forms.TextBox()
        Me.Btn_MdAsciiFc15SaveCsv = New System.Windows.Forms.Button()
        Me.Btn_MdAsciiFc15ReadFile = New System.Windows.Forms.Button()
        Me.NmrUD_MdAsciiFc15Qty = New System.Windows.Forms.NumericUpDown()
        Me.NmrUD_MdAsciiFc15Address = New System.Windows.Forms.NumericUpDown()
        Me.NmrUD_MdAsciiFc15Station = New System.Windows.Forms.NumericUpDown()
        Me.Txt_MdAsciiFc15ReceiveMsg = New System.Windows.Forms.TextBox()
        Me.Txt_MdAsciiFc15SendMsg = New System.Windows.Forms.TextBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.Btn_MdAsciiFc15Write = New System.Windows.Forms.Button()
        Me.Lbl_MdAsciiFc15RecordTimesCurrently = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Lbl_MdAsciiFc15Qty = New System.Windows.Forms.Label()
        Me.Lbl_MdAsciiFc15Address = New System.Windows.Forms.Label()
        Me.Lbl_MdAsciiFc15Function = New System.Windows.Forms.Label()
        Me.Lbl_MdAsciiFc15Station = New System.Windows.Forms.Label()
        Me.Txt_MdAsciiFc15Function = New System.Windows.Forms.TextBox()
        Me.Btn_MdAsciiFc15ClearDgv = New System.Windows.Forms.Button()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.Dgv_MdAsciiFc15 = New System.Windows.Forms.DataGridView()
        Me.Txt_MdAsciiFc15ResultMsg = New System.Windows.Forms.TextBox()
        Me.TabPageAsciiFC16 = New System.Windows.Forms.TabPage()
        Me.GpBox_MdAsciiFc16 = New System.Windows.Forms.GroupBox()
        Me.Txt_MdAsciiFc16ReadFile = New System.Windows.Forms.TextBox()
        Me.Txt_MdAsciiFc16SaveFileName = New System.Windows.Forms.TextBox()
        Me.Btn_MdAsciiFc16SaveCsv = New System.Windows.Forms.Button()
        Me.Btn_MdAsciiFc16ReadFile = New System.Windows.Forms.Button()
        Me.NmrUD_MdAsciiFc16Qty = New System.Windows.Forms.NumericUpDown()
        Me.NmrUD_MdAsciiFc16Address = New System.Windows.Forms.NumericUpDown()
        Me.NmrUD_MdAsciiFc16Station = New System.Windows.Forms.NumericUpDown()
        Me.Txt_MdAsciiFc16ResultMsg = New System.Windows.Forms.TextBox()
        Me.Txt_MdAsciiFc16ReceiveMsg = New System.Windows.Forms.TextBox()
        Me.Txt_MdAsciiFc16SendMsg = New System.Windows.Forms.TextBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Btn_MdAsciiFc16Write = New System.Windows.Forms.Button()
        Me.Lbl_MdAsciiFc16RecordTimesCurrently = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Lbl_MdAsciiFc16Qty = New System.Windows.Forms.Label()
        Me.Lbl_MdAsciiFc16Address = New System.Windows.Forms.Label()
        Me.Lbl_MdAsciiFc16Function = New System.Windows.Forms.Label()
        Me.Lbl_MdAsciiFc16Station = New System.Windows.Forms.Label()
        Me.Txt_MdAsciiFc16Function = New System.Windows.Forms.TextBox()
        Me.Btn_MdAsciiFc16ClearDgv = New System.Windows.Forms.Button()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.Dgv_MdAsciiFc16 = New System.Windows.Forms.DataGridView()
        Me.TabControl_base = New System.Windows.Forms.TabControl()
        Me.TabPage_Ascii = New System.Windows.Forms.TabPage()
        Me.Btn_refresh_comport = New System.Windows.Forms.Button()
        Me.Txt_PcHaveComPort = New System.Windows.Forms.TextBox()
        Me.Timer_ModbusAscii_Fc03 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_ModbusAscii_FC01 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_ModbusAscii_Fc02 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_ModbusAscii_FC04 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox_AsciicomSetup.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPageAsciiFC01.SuspendLayout()
        Me.GpBox_MdAsciiFc01.SuspendLayout()
        CType(Me.NmrUD_MdAsciiFc01RecordTimes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_MdAsciiFc01SamplingSec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_MdAsciiFc01Qty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_MdAsciiFc01Address, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_MdAsciiFc01Station, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dgv_MdAsciiFc01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageAsciiFC02.SuspendLayout()
        Me.GpBox_MdAsciiFc02.SuspendLayout()
        CType(Me.NmrUD_MdAsciiFc02RecordTimes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_MdAsciiFc02SamplingSec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_MdAsciiFc02Qty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_MdAsciiFc02Address, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_MdAsciiFc02Station, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dgv_MdAsciiFc02, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageAsciiFC03.SuspendLayout()
        Me.GpBox_MdAsciiFc03.SuspendLayout()
        CType(Me.NmrUD_MdAsciiFc03RecordTimes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_MdAsciiFc03SamplingSec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_MdAsciiFC03Qty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_MdAsciiFC03Address, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_MdAsciiFC03Station, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dgv_MdAsciiFc03, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageAsciiFC04.SuspendLayout()
        Me.GpBox_MdAsciiFc04.SuspendLayout()
        CType(Me.NmrUD_MdAsciiFc04Station, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_MdAsciiFc04SamplingSec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_MdAsciiFc04RecordTimes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_MdAsciiFc04Qty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_MdAsciiFc04Address, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dgv_MdAsciiFc04, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageAsciiFC05.SuspendLayout()
        Me.GpBox_MdAsciiFc05.SuspendLayout()
        CType(Me.NmrUD_MdAsciiFc05SamplingSec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_MdAsciiFc05RecordTimes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_MdAsciiFc05Address, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_MdAsciiFc05Station, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Btn_MdAsciiFc05, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageAsciiFC06.SuspendLayout()
        Me.GpBox_MdAsciiFc06.SuspendLayout()
        CType(Me.NmrUD_MdAsciiFc06Value, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_MdAsciiFc06Address, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_MdAsciiFc06Station, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView_ModbusAscii_Fc06, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageAsciiFC15.SuspendLayout()
        Me.GpBox_MdAsciiFc15.SuspendLayout()
        CType(Me.NmrUD_MdAsciiFc15Qty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_MdAsciiFc15Address, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_MdAsciiFc15Station, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dgv_MdAsciiFc15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageAsciiFC16.SuspendLayout()
        Me.GpBox_MdAsciiFc16.SuspendLayout()
        CType(Me.NmrUD_MdAsciiFc16Qty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_MdAsciiFc16Address, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_MdAsciiFc16Station, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dgv_MdAsciiFc16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl_base.SuspendLayout()
        Me.TabPage_Ascii.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox_AsciicomSetup
        '
        Me.GroupBox_AsciicomSetup.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox_AsciicomSetup.Controls.Add(Me.Btn_Chinese)
        Me.GroupBox_AsciicomSetup.Controls.Add(Me.Btn_English)
        Me.GroupBox_AsciicomSetup.Controls.Add(Me.Label48)
        Me.GroupBox_AsciicomSetup.Controls.Add(Me.Btn_CloseAsciiCom)
        Me.GroupBox_AsciicomSetup.Controls.Add(Me.Lbl_Baud)
        Me.GroupBox_AsciicomSetup.Controls.Add(Me.ComboBox_AsciiDatabit)
        Me.GroupBox_AsciicomSetup.Controls.Add(Me.ComboBox_AsciiStopBit)
        Me.GroupBox_AsciicomSetup.Controls.Add(Me.Btn_OpenAsciiCom)
        Me.GroupBox_AsciicomSetup.Controls.Add(Me.Lbl_DataBit)
        Me.GroupBox_AsciicomSetup.Controls.Add(Me.ComboBox_AsciiBaud)
        Me.GroupBox_AsciicomSetup.Controls.Add(Me.ComboBox_Asciicom)
        Me.GroupBox_AsciicomSetup.Controls.Add(Me.Lbl_StopBit)
        Me.GroupBox_AsciicomSetup.Controls.Add(Me.ComboBox_AsciiParity)
        Me.GroupBox_AsciicomSetup.Controls.Add(Me.Lbl_ParityBit)
        Me.GroupBox_AsciicomSetup.Controls.Add(Me.Lbl_ComSelect)
        Me.GroupBox_AsciicomSetup.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox_AsciicomSetup.Location = New System.Drawing.Point(16, 10)
        Me.GroupBox_AsciicomSetup.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox_AsciicomSetup.Name = "GroupBox_AsciicomSetup"
        Me.GroupBox_AsciicomSetup.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox_AsciicomSetup.Size = New System.Drawing.Size(593, 90)
        Me.GroupBox_AsciicomSetup.TabIndex = 76
        Me.GroupBox_AsciicomSetup.TabStop = False
        Me.GroupBox_AsciicomSetup.Text = "Setup"
        '
        'Btn_Chinese
        '
        Me.Btn_Chinese.AutoSize = True
        Me.Btn_Chinese.Location = New System.Drawing.Point(516, 52)
        Me.Btn_Chinese.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_Chinese.Name = "Btn_Chinese"
        Me.Btn_Chinese.Size = New System.Drawing.Size(63, 26)
        Me.Btn_Chinese.TabIndex = 102
        Me.Btn_Chinese.Text = "中文"
        Me.Btn_Chinese.UseVisualStyleBackColor = True
        '
        'Btn_English
        '
        Me.Btn_English.AutoSize = True
        Me.Btn_English.Location = New System.Drawing.Point(516, 18)
        Me.Btn_English.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_English.Name = "Btn_English"
        Me.Btn_English.Size = New System.Drawing.Size(63, 26)
        Me.Btn_English.TabIndex = 101
        Me.Btn_English.Text = "English"
        Me.Btn_English.UseVisualStyleBackColor = True
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.SystemColors.Control
        Me.Label48.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(426, 42)
        Me.Label48.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(86, 16)
        Me.Label48.TabIndex = 99
        Me.Label48.Text = "Modbus Ascii"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Btn_CloseAsciiCom
        '
        Me.Btn_CloseAsciiCom.AutoSize = True
        Me.Btn_CloseAsciiCom.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_CloseAsciiCom.Location = New System.Drawing.Point(347, 18)
        Me.Btn_CloseAsciiCom.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_CloseAsciiCom.Name = "Btn_CloseAsciiCom"
        Me.Btn_CloseAsciiCom.Size = New System.Drawing.Size(70, 30)
        Me.Btn_CloseAsciiCom.TabIndex = 97
        Me.Btn_CloseAsciiCom.Text = "Close"
        Me.Btn_CloseAsciiCom.UseVisualStyleBackColor = True
        '
        'Lbl_Baud
        '
        Me.Lbl_Baud.AutoSize = True
        Me.Lbl_Baud.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_Baud.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Baud.Location = New System.Drawing.Point(79, 22)
        Me.Lbl_Baud.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_Baud.Name = "Lbl_Baud"
        Me.Lbl_Baud.Size = New System.Drawing.Size(38, 16)
        Me.Lbl_Baud.TabIndex = 34
        Me.Lbl_Baud.Text = "Baud"
        '
        'ComboBox_AsciiDatabit
        '
        Me.ComboBox_AsciiDatabit.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_AsciiDatabit.FormattingEnabled = True
        Me.ComboBox_AsciiDatabit.Location = New System.Drawing.Point(142, 42)
        Me.ComboBox_AsciiDatabit.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ComboBox_AsciiDatabit.Name = "ComboBox_AsciiDatabit"
        Me.ComboBox_AsciiDatabit.Size = New System.Drawing.Size(63, 24)
        Me.ComboBox_AsciiDatabit.TabIndex = 35
        '
        'ComboBox_AsciiStopBit
        '
        Me.ComboBox_AsciiStopBit.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_AsciiStopBit.FormattingEnabled = True
        Me.ComboBox_AsciiStopBit.Location = New System.Drawing.Point(278, 42)
        Me.ComboBox_AsciiStopBit.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ComboBox_AsciiStopBit.Name = "ComboBox_AsciiStopBit"
        Me.ComboBox_AsciiStopBit.Size = New System.Drawing.Size(63, 24)
        Me.ComboBox_AsciiStopBit.TabIndex = 36
        '
        'Btn_OpenAsciiCom
        '
        Me.Btn_OpenAsciiCom.AutoSize = True
        Me.Btn_OpenAsciiCom.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_OpenAsciiCom.Location = New System.Drawing.Point(347, 54)
        Me.Btn_OpenAsciiCom.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_OpenAsciiCom.Name = "Btn_OpenAsciiCom"
        Me.Btn_OpenAsciiCom.Size = New System.Drawing.Size(70, 30)
        Me.Btn_OpenAsciiCom.TabIndex = 96
        Me.Btn_OpenAsciiCom.Text = "Open"
        Me.Btn_OpenAsciiCom.UseVisualStyleBackColor = True
        '
        'Lbl_DataBit
        '
        Me.Lbl_DataBit.AutoSize = True
        Me.Lbl_DataBit.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_DataBit.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_DataBit.Location = New System.Drawing.Point(148, 22)
        Me.Lbl_DataBit.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_DataBit.Name = "Lbl_DataBit"
        Me.Lbl_DataBit.Size = New System.Drawing.Size(55, 16)
        Me.Lbl_DataBit.TabIndex = 37
        Me.Lbl_DataBit.Text = "Date Bit"
        '
        'ComboBox_AsciiBaud
        '
        Me.ComboBox_AsciiBaud.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_AsciiBaud.FormattingEnabled = True
        Me.ComboBox_AsciiBaud.Location = New System.Drawing.Point(75, 42)
        Me.ComboBox_AsciiBaud.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ComboBox_AsciiBaud.Name = "ComboBox_AsciiBaud"
        Me.ComboBox_AsciiBaud.Size = New System.Drawing.Size(63, 24)
        Me.ComboBox_AsciiBaud.TabIndex = 33
        '
        'ComboBox_Asciicom
        '
        Me.ComboBox_Asciicom.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_Asciicom.FormattingEnabled = True
        Me.ComboBox_Asciicom.Location = New System.Drawing.Point(8, 42)
        Me.ComboBox_Asciicom.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ComboBox_Asciicom.Name = "ComboBox_Asciicom"
        Me.ComboBox_Asciicom.Size = New System.Drawing.Size(63, 24)
        Me.ComboBox_Asciicom.TabIndex = 4
        '
        'Lbl_StopBit
        '
        Me.Lbl_StopBit.AutoSize = True
        Me.Lbl_StopBit.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_StopBit.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_StopBit.Location = New System.Drawing.Point(282, 22)
        Me.Lbl_StopBit.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_StopBit.Name = "Lbl_StopBit"
        Me.Lbl_StopBit.Size = New System.Drawing.Size(55, 16)
        Me.Lbl_StopBit.TabIndex = 38
        Me.Lbl_StopBit.Text = "Stop Bit"
        '
        'ComboBox_AsciiParity
        '
        Me.ComboBox_AsciiParity.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_AsciiParity.FormattingEnabled = True
        Me.ComboBox_AsciiParity.Location = New System.Drawing.Point(212, 42)
        Me.ComboBox_AsciiParity.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ComboBox_AsciiParity.Name = "ComboBox_AsciiParity"
        Me.ComboBox_AsciiParity.Size = New System.Drawing.Size(63, 24)
        Me.ComboBox_AsciiParity.TabIndex = 39
        '
        'Lbl_ParityBit
        '
        Me.Lbl_ParityBit.AutoSize = True
        Me.Lbl_ParityBit.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_ParityBit.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_ParityBit.Location = New System.Drawing.Point(215, 22)
        Me.Lbl_ParityBit.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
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
        Me.Lbl_ComSelect.Location = New System.Drawing.Point(10, 22)
        Me.Lbl_ComSelect.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_ComSelect.Name = "Lbl_ComSelect"
        Me.Lbl_ComSelect.Size = New System.Drawing.Size(63, 16)
        Me.Lbl_ComSelect.TabIndex = 10
        Me.Lbl_ComSelect.Text = "Com Port"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPageAsciiFC01)
        Me.TabControl1.Controls.Add(Me.TabPageAsciiFC02)
        Me.TabControl1.Controls.Add(Me.TabPageAsciiFC03)
        Me.TabControl1.Controls.Add(Me.TabPageAsciiFC04)
        Me.TabControl1.Controls.Add(Me.TabPageAsciiFC05)
        Me.TabControl1.Controls.Add(Me.TabPageAsciiFC06)
        Me.TabControl1.Controls.Add(Me.TabPageAsciiFC15)
        Me.TabControl1.Controls.Add(Me.TabPageAsciiFC16)
        Me.TabControl1.DrawMode = System.Windows.Forms.TabDrawMode.OwnerDrawFixed
        Me.TabControl1.Location = New System.Drawing.Point(16, 105)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(852, 592)
        Me.TabControl1.TabIndex = 75
        Me.TabControl1.Visible = False
        '
        'TabPageAsciiFC01
        '
        Me.TabPageAsciiFC01.BackColor = System.Drawing.SystemColors.Control
        Me.TabPageAsciiFC01.Controls.Add(Me.GpBox_MdAsciiFc01)
        Me.TabPageAsciiFC01.Location = New System.Drawing.Point(4, 25)
        Me.TabPageAsciiFC01.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPageAsciiFC01.Name = "TabPageAsciiFC01"
        Me.TabPageAsciiFC01.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPageAsciiFC01.Size = New System.Drawing.Size(844, 563)
        Me.TabPageAsciiFC01.TabIndex = 1
        Me.TabPageAsciiFC01.Text = "01 Read Coil Status     "
        '
        'GpBox_MdAsciiFc01
        '
        Me.GpBox_MdAsciiFc01.BackColor = System.Drawing.SystemColors.Control
        Me.GpBox_MdAsciiFc01.Controls.Add(Me.TextBox1)
        Me.GpBox_MdAsciiFc01.Controls.Add(Me.CkBox_MdAsciiFc01AutoSaveCsv)
        Me.GpBox_MdAsciiFc01.Controls.Add(Me.NmrUD_MdAsciiFc01RecordTimes)
        Me.GpBox_MdAsciiFc01.Controls.Add(Me.RdBtn_MdAsciiFc01Down)
        Me.GpBox_MdAsciiFc01.Controls.Add(Me.RdBtn_MdAsciiFc01Up)
        Me.GpBox_MdAsciiFc01.Controls.Add(Me.Lbl_MdAsciiFc01SamplingSec)
        Me.GpBox_MdAsciiFc01.Controls.Add(Me.NmrUD_MdAsciiFc01SamplingSec)
        Me.GpBox_MdAsciiFc01.Controls.Add(Me.Txt_MdAsciiFc01SaveFileName)
        Me.GpBox_MdAsciiFc01.Controls.Add(Me.Btn_MdAsciiFc01SaveCsv)
        Me.GpBox_MdAsciiFc01.Controls.Add(Me.NmrUD_MdAsciiFc01Qty)
        Me.GpBox_MdAsciiFc01.Controls.Add(Me.NmrUD_MdAsciiFc01Address)
        Me.GpBox_MdAsciiFc01.Controls.Add(Me.NmrUD_MdAsciiFc01Station)
        Me.GpBox_MdAsciiFc01.Controls.Add(Me.Txt_MdAsciiFc01ResultMsg)
        Me.GpBox_MdAsciiFc01.Controls.Add(Me.Txt_MdAsciiFc01ReceiveMsg)
        Me.GpBox_MdAsciiFc01.Controls.Add(Me.Txt_MdAsciiFc01SendMsg)
        Me.GpBox_MdAsciiFc01.Controls.Add(Me.CkBox_MdAsciiFc01Active)
        Me.GpBox_MdAsciiFc01.Controls.Add(Me.Btn_MdAsciiFc01Read)
        Me.GpBox_MdAsciiFc01.Controls.Add(Me.Lbl_MdAsciiFc01RecordTimesCurrently)
        Me.GpBox_MdAsciiFc01.Controls.Add(Me.Lbl_MdAsciiFc01RecordTimes)
        Me.GpBox_MdAsciiFc01.Controls.Add(Me.Lbl_MdAsciiFc01Qty)
        Me.GpBox_MdAsciiFc01.Controls.Add(Me.Lbl_MdAsciiFc01Address)
        Me.GpBox_MdAsciiFc01.Controls.Add(Me.Lbl_MdAsciiFc01Function)
        Me.GpBox_MdAsciiFc01.Controls.Add(Me.Lbl_MdAsciiFc01Station)
        Me.GpBox_MdAsciiFc01.Controls.Add(Me.Txt_MdAsciiFc01Function)
        Me.GpBox_MdAsciiFc01.Controls.Add(Me.Btn_MdAsciiFc01ClearDgv)
        Me.GpBox_MdAsciiFc01.Controls.Add(Me.Dgv_MdAsciiFc01)
        Me.GpBox_MdAsciiFc01.Controls.Add(Me.CkBox_MdAsciiFc01Log)
        Me.GpBox_MdAsciiFc01.Location = New System.Drawing.Point(5, 5)
        Me.GpBox_MdAsciiFc01.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GpBox_MdAsciiFc01.Name = "GpBox_MdAsciiFc01"
        Me.GpBox_MdAsciiFc01.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GpBox_MdAsciiFc01.Size = New System.Drawing.Size(875, 550)
        Me.GpBox_MdAsciiFc01.TabIndex = 72
        Me.GpBox_MdAsciiFc01.TabStop = False
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(727, 41)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(59, 46)
        Me.TextBox1.TabIndex = 145
        Me.TextBox1.Visible = False
        '
        'CkBox_MdAsciiFc01AutoSaveCsv
        '
        Me.CkBox_MdAsciiFc01AutoSaveCsv.AutoSize = True
        Me.CkBox_MdAsciiFc01AutoSaveCsv.BackColor = System.Drawing.Color.Silver
        Me.CkBox_MdAsciiFc01AutoSaveCsv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkBox_MdAsciiFc01AutoSaveCsv.Location = New System.Drawing.Point(16, 397)
        Me.CkBox_MdAsciiFc01AutoSaveCsv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CkBox_MdAsciiFc01AutoSaveCsv.Name = "CkBox_MdAsciiFc01AutoSaveCsv"
        Me.CkBox_MdAsciiFc01AutoSaveCsv.Size = New System.Drawing.Size(104, 20)
        Me.CkBox_MdAsciiFc01AutoSaveCsv.TabIndex = 144
        Me.CkBox_MdAsciiFc01AutoSaveCsv.Text = "Auto save file"
        Me.CkBox_MdAsciiFc01AutoSaveCsv.UseVisualStyleBackColor = False
        '
        'NmrUD_MdAsciiFc01RecordTimes
        '
        Me.NmrUD_MdAsciiFc01RecordTimes.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdAsciiFc01RecordTimes.Location = New System.Drawing.Point(512, 45)
        Me.NmrUD_MdAsciiFc01RecordTimes.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdAsciiFc01RecordTimes.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.NmrUD_MdAsciiFc01RecordTimes.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_MdAsciiFc01RecordTimes.Name = "NmrUD_MdAsciiFc01RecordTimes"
        Me.NmrUD_MdAsciiFc01RecordTimes.Size = New System.Drawing.Size(58, 22)
        Me.NmrUD_MdAsciiFc01RecordTimes.TabIndex = 143
        Me.NmrUD_MdAsciiFc01RecordTimes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdAsciiFc01RecordTimes.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'RdBtn_MdAsciiFc01Down
        '
        Me.RdBtn_MdAsciiFc01Down.AutoSize = True
        Me.RdBtn_MdAsciiFc01Down.BackColor = System.Drawing.SystemColors.Control
        Me.RdBtn_MdAsciiFc01Down.Checked = True
        Me.RdBtn_MdAsciiFc01Down.Location = New System.Drawing.Point(719, 365)
        Me.RdBtn_MdAsciiFc01Down.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.RdBtn_MdAsciiFc01Down.Name = "RdBtn_MdAsciiFc01Down"
        Me.RdBtn_MdAsciiFc01Down.Size = New System.Drawing.Size(108, 20)
        Me.RdBtn_MdAsciiFc01Down.TabIndex = 142
        Me.RdBtn_MdAsciiFc01Down.TabStop = True
        Me.RdBtn_MdAsciiFc01Down.Text = "Latest Bottom"
        Me.RdBtn_MdAsciiFc01Down.UseVisualStyleBackColor = False
        '
        'RdBtn_MdAsciiFc01Up
        '
        Me.RdBtn_MdAsciiFc01Up.AutoSize = True
        Me.RdBtn_MdAsciiFc01Up.BackColor = System.Drawing.SystemColors.Control
        Me.RdBtn_MdAsciiFc01Up.Location = New System.Drawing.Point(719, 93)
        Me.RdBtn_MdAsciiFc01Up.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.RdBtn_MdAsciiFc01Up.Name = "RdBtn_MdAsciiFc01Up"
        Me.RdBtn_MdAsciiFc01Up.Size = New System.Drawing.Size(86, 20)
        Me.RdBtn_MdAsciiFc01Up.TabIndex = 141
        Me.RdBtn_MdAsciiFc01Up.Text = "Latest Top"
        Me.RdBtn_MdAsciiFc01Up.UseVisualStyleBackColor = False
        '
        'Lbl_MdAsciiFc01SamplingSec
        '
        Me.Lbl_MdAsciiFc01SamplingSec.AutoSize = True
        Me.Lbl_MdAsciiFc01SamplingSec.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdAsciiFc01SamplingSec.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MdAsciiFc01SamplingSec.Location = New System.Drawing.Point(589, 20)
        Me.Lbl_MdAsciiFc01SamplingSec.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdAsciiFc01SamplingSec.Name = "Lbl_MdAsciiFc01SamplingSec"
        Me.Lbl_MdAsciiFc01SamplingSec.Size = New System.Drawing.Size(103, 16)
        Me.Lbl_MdAsciiFc01SamplingSec.TabIndex = 140
        Me.Lbl_MdAsciiFc01SamplingSec.Text = "Interval Seconds"
        Me.Lbl_MdAsciiFc01SamplingSec.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NmrUD_MdAsciiFc01SamplingSec
        '
        Me.NmrUD_MdAsciiFc01SamplingSec.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdAsciiFc01SamplingSec.Location = New System.Drawing.Point(589, 45)
        Me.NmrUD_MdAsciiFc01SamplingSec.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdAsciiFc01SamplingSec.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NmrUD_MdAsciiFc01SamplingSec.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_MdAsciiFc01SamplingSec.Name = "NmrUD_MdAsciiFc01SamplingSec"
        Me.NmrUD_MdAsciiFc01SamplingSec.Size = New System.Drawing.Size(58, 22)
        Me.NmrUD_MdAsciiFc01SamplingSec.TabIndex = 139
        Me.NmrUD_MdAsciiFc01SamplingSec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdAsciiFc01SamplingSec.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Txt_MdAsciiFc01SaveFileName
        '
        Me.Txt_MdAsciiFc01SaveFileName.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdAsciiFc01SaveFileName.Location = New System.Drawing.Point(124, 397)
        Me.Txt_MdAsciiFc01SaveFileName.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdAsciiFc01SaveFileName.Name = "Txt_MdAsciiFc01SaveFileName"
        Me.Txt_MdAsciiFc01SaveFileName.ReadOnly = True
        Me.Txt_MdAsciiFc01SaveFileName.Size = New System.Drawing.Size(296, 22)
        Me.Txt_MdAsciiFc01SaveFileName.TabIndex = 128
        Me.Txt_MdAsciiFc01SaveFileName.Text = "Ascii_FC01_YYYYMMDD_hhmmss.CSV"
        '
        'Btn_MdAsciiFc01SaveCsv
        '
        Me.Btn_MdAsciiFc01SaveCsv.AutoSize = True
        Me.Btn_MdAsciiFc01SaveCsv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_MdAsciiFc01SaveCsv.Location = New System.Drawing.Point(512, 391)
        Me.Btn_MdAsciiFc01SaveCsv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_MdAsciiFc01SaveCsv.Name = "Btn_MdAsciiFc01SaveCsv"
        Me.Btn_MdAsciiFc01SaveCsv.Size = New System.Drawing.Size(97, 26)
        Me.Btn_MdAsciiFc01SaveCsv.TabIndex = 127
        Me.Btn_MdAsciiFc01SaveCsv.Text = "Save to CSV"
        Me.Btn_MdAsciiFc01SaveCsv.UseVisualStyleBackColor = True
        '
        'NmrUD_MdAsciiFc01Qty
        '
        Me.NmrUD_MdAsciiFc01Qty.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdAsciiFc01Qty.Location = New System.Drawing.Point(249, 45)
        Me.NmrUD_MdAsciiFc01Qty.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdAsciiFc01Qty.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NmrUD_MdAsciiFc01Qty.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_MdAsciiFc01Qty.Name = "NmrUD_MdAsciiFc01Qty"
        Me.NmrUD_MdAsciiFc01Qty.Size = New System.Drawing.Size(70, 22)
        Me.NmrUD_MdAsciiFc01Qty.TabIndex = 100
        Me.NmrUD_MdAsciiFc01Qty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdAsciiFc01Qty.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NmrUD_MdAsciiFc01Address
        '
        Me.NmrUD_MdAsciiFc01Address.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdAsciiFc01Address.Location = New System.Drawing.Point(171, 45)
        Me.NmrUD_MdAsciiFc01Address.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdAsciiFc01Address.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NmrUD_MdAsciiFc01Address.Name = "NmrUD_MdAsciiFc01Address"
        Me.NmrUD_MdAsciiFc01Address.Size = New System.Drawing.Size(70, 22)
        Me.NmrUD_MdAsciiFc01Address.TabIndex = 99
        Me.NmrUD_MdAsciiFc01Address.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NmrUD_MdAsciiFc01Station
        '
        Me.NmrUD_MdAsciiFc01Station.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdAsciiFc01Station.Location = New System.Drawing.Point(16, 45)
        Me.NmrUD_MdAsciiFc01Station.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdAsciiFc01Station.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NmrUD_MdAsciiFc01Station.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_MdAsciiFc01Station.Name = "NmrUD_MdAsciiFc01Station"
        Me.NmrUD_MdAsciiFc01Station.Size = New System.Drawing.Size(70, 22)
        Me.NmrUD_MdAsciiFc01Station.TabIndex = 98
        Me.NmrUD_MdAsciiFc01Station.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdAsciiFc01Station.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Txt_MdAsciiFc01ResultMsg
        '
        Me.Txt_MdAsciiFc01ResultMsg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdAsciiFc01ResultMsg.Location = New System.Drawing.Point(669, 19)
        Me.Txt_MdAsciiFc01ResultMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdAsciiFc01ResultMsg.Multiline = True
        Me.Txt_MdAsciiFc01ResultMsg.Name = "Txt_MdAsciiFc01ResultMsg"
        Me.Txt_MdAsciiFc01ResultMsg.ReadOnly = True
        Me.Txt_MdAsciiFc01ResultMsg.Size = New System.Drawing.Size(73, 49)
        Me.Txt_MdAsciiFc01ResultMsg.TabIndex = 95
        Me.Txt_MdAsciiFc01ResultMsg.Visible = False
        '
        'Txt_MdAsciiFc01ReceiveMsg
        '
        Me.Txt_MdAsciiFc01ReceiveMsg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdAsciiFc01ReceiveMsg.Location = New System.Drawing.Point(18, 506)
        Me.Txt_MdAsciiFc01ReceiveMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdAsciiFc01ReceiveMsg.Name = "Txt_MdAsciiFc01ReceiveMsg"
        Me.Txt_MdAsciiFc01ReceiveMsg.ReadOnly = True
        Me.Txt_MdAsciiFc01ReceiveMsg.Size = New System.Drawing.Size(769, 22)
        Me.Txt_MdAsciiFc01ReceiveMsg.TabIndex = 94
        '
        'Txt_MdAsciiFc01SendMsg
        '
        Me.Txt_MdAsciiFc01SendMsg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdAsciiFc01SendMsg.Location = New System.Drawing.Point(18, 473)
        Me.Txt_MdAsciiFc01SendMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdAsciiFc01SendMsg.Name = "Txt_MdAsciiFc01SendMsg"
        Me.Txt_MdAsciiFc01SendMsg.ReadOnly = True
        Me.Txt_MdAsciiFc01SendMsg.Size = New System.Drawing.Size(769, 22)
        Me.Txt_MdAsciiFc01SendMsg.TabIndex = 93
        Me.Txt_MdAsciiFc01SendMsg.Visible = False
        '
        'CkBox_MdAsciiFc01Active
        '
        Me.CkBox_MdAsciiFc01Active.AutoSize = True
        Me.CkBox_MdAsciiFc01Active.BackColor = System.Drawing.Color.Silver
        Me.CkBox_MdAsciiFc01Active.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkBox_MdAsciiFc01Active.Location = New System.Drawing.Point(408, 26)
        Me.CkBox_MdAsciiFc01Active.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CkBox_MdAsciiFc01Active.Name = "CkBox_MdAsciiFc01Active"
        Me.CkBox_MdAsciiFc01Active.Size = New System.Drawing.Size(92, 20)
        Me.CkBox_MdAsciiFc01Active.TabIndex = 92
        Me.CkBox_MdAsciiFc01Active.Text = "Continuous"
        Me.CkBox_MdAsciiFc01Active.UseVisualStyleBackColor = False
        '
        'Btn_MdAsciiFc01Read
        '
        Me.Btn_MdAsciiFc01Read.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_MdAsciiFc01Read.Location = New System.Drawing.Point(327, 45)
        Me.Btn_MdAsciiFc01Read.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_MdAsciiFc01Read.Name = "Btn_MdAsciiFc01Read"
        Me.Btn_MdAsciiFc01Read.Size = New System.Drawing.Size(70, 26)
        Me.Btn_MdAsciiFc01Read.TabIndex = 91
        Me.Btn_MdAsciiFc01Read.Text = "Read"
        Me.Btn_MdAsciiFc01Read.UseVisualStyleBackColor = True
        '
        'Lbl_MdAsciiFc01RecordTimesCurrently
        '
        Me.Lbl_MdAsciiFc01RecordTimesCurrently.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdAsciiFc01RecordTimesCurrently.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MdAsciiFc01RecordTimesCurrently.Location = New System.Drawing.Point(724, 444)
        Me.Lbl_MdAsciiFc01RecordTimesCurrently.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdAsciiFc01RecordTimesCurrently.Name = "Lbl_MdAsciiFc01RecordTimesCurrently"
        Me.Lbl_MdAsciiFc01RecordTimesCurrently.Size = New System.Drawing.Size(73, 26)
        Me.Lbl_MdAsciiFc01RecordTimesCurrently.TabIndex = 90
        Me.Lbl_MdAsciiFc01RecordTimesCurrently.Text = "Current times"
        Me.Lbl_MdAsciiFc01RecordTimesCurrently.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_MdAsciiFc01RecordTimesCurrently.Visible = False
        '
        'Lbl_MdAsciiFc01RecordTimes
        '
        Me.Lbl_MdAsciiFc01RecordTimes.AutoSize = True
        Me.Lbl_MdAsciiFc01RecordTimes.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdAsciiFc01RecordTimes.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MdAsciiFc01RecordTimes.Location = New System.Drawing.Point(512, 20)
        Me.Lbl_MdAsciiFc01RecordTimes.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdAsciiFc01RecordTimes.Name = "Lbl_MdAsciiFc01RecordTimes"
        Me.Lbl_MdAsciiFc01RecordTimes.Size = New System.Drawing.Size(69, 16)
        Me.Lbl_MdAsciiFc01RecordTimes.TabIndex = 88
        Me.Lbl_MdAsciiFc01RecordTimes.Text = "Frequency"
        Me.Lbl_MdAsciiFc01RecordTimes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdAsciiFc01Qty
        '
        Me.Lbl_MdAsciiFc01Qty.AutoSize = True
        Me.Lbl_MdAsciiFc01Qty.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdAsciiFc01Qty.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MdAsciiFc01Qty.Location = New System.Drawing.Point(249, 20)
        Me.Lbl_MdAsciiFc01Qty.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdAsciiFc01Qty.Name = "Lbl_MdAsciiFc01Qty"
        Me.Lbl_MdAsciiFc01Qty.Size = New System.Drawing.Size(29, 16)
        Me.Lbl_MdAsciiFc01Qty.TabIndex = 83
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub
End Class
