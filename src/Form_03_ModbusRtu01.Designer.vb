Partial Class Form_03_ModbusRtu01
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TabControl_base = New System.Windows.Forms.TabControl()
        Me.TabPage_Rtu = New System.Windows.Forms.TabPage()
        Me.Btn_Chinese = New System.Windows.Forms.Button()
        Me.Btn_refresh_comport = New System.Windows.Forms.Button()
        Me.Btn_English = New System.Windows.Forms.Button()
        Me.Txt_PcHaveComPort = New System.Windows.Forms.TextBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPageRTU01 = New System.Windows.Forms.TabPage()
        Me.GpBox_MdRtuFc01 = New System.Windows.Forms.GroupBox()
        Me.Lbl_MdRtuFc01AddressHex = New System.Windows.Forms.Label()
        Me.NmrUD_MdRtuFc01AddressHex = New System.Windows.Forms.NumericUpDown()
        Me.CkBox_MdRtuFc01AutoSaveCsv = New System.Windows.Forms.CheckBox()
        Me.NmrUD_MdRtuFc01RecordTimes = New System.Windows.Forms.NumericUpDown()
        Me.RdBtn_MdRtuFc01Down = New System.Windows.Forms.RadioButton()
        Me.RdBtn_MdRtuFc01Up = New System.Windows.Forms.RadioButton()
        Me.Lbl_MdRtuFc01SamplingSec = New System.Windows.Forms.Label()
        Me.NmrUD_MdRtuFc01SamplingSec = New System.Windows.Forms.NumericUpDown()
        Me.Txt_MdRtuFc01SaveFileName = New System.Windows.Forms.TextBox()
        Me.Btn_MdRtuFc01SaveCsv = New System.Windows.Forms.Button()
        Me.NmrUD_MdRtuFc01Qty = New System.Windows.Forms.NumericUpDown()
        Me.NmrUD_MdRtuFc01Address = New System.Windows.Forms.NumericUpDown()
        Me.NmrUD_MdRtuFc01Station = New System.Windows.Forms.NumericUpDown()
        Me.Txt_RtuFc01ReceiMsg = New System.Windows.Forms.TextBox()
        Me.Txt_RtuFc01SendMsg = New System.Windows.Forms.TextBox()
        Me.CkBox_MdRtuFc01Active = New System.Windows.Forms.CheckBox()
        Me.Btn_MdRtuFc01Read = New System.Windows.Forms.Button()
        Me.Lbl_MdRtuFc01RecordTimesCurrently = New System.Windows.Forms.Label()
        Me.Lbl_MdRtuFc01RecordTimes = New System.Windows.Forms.Label()
        Me.Lbl_MdRtuFc01Qty = New System.Windows.Forms.Label()
        Me.Lbl_MdRtuFc01Address = New System.Windows.Forms.Label()
        Me.Lbl_MdRtuFc01Function = New System.Windows.Forms.Label()
        Me.Lbl_MdRtuFc01Station = New System.Windows.Forms.Label()
        Me.Txt_MdRtuFc01Function = New System.Windows.Forms.TextBox()
        Me.Btn_MdRtuFc01ClearDgv = New System.Windows.Forms.Button()
        Me.CkBox_MdRtuFc01Log = New System.Windows.Forms.CheckBox()
        Me.Txt_MdRtuFc01Result1 = New System.Windows.Forms.TextBox()
        Me.Dgv_MdRtuFc01 = New System.Windows.Forms.DataGridView()
        Me.TabPageRTU02 = New System.Windows.Forms.TabPage()
        Me.GpBox_MdRtuFc02 = New System.Windows.Forms.GroupBox()
        Me.Lbl_MdRtuFc02AddressHex = New System.Windows.Forms.Label()
        Me.NmrUD_MdRtuFc02AddressHex = New System.Windows.Forms.NumericUpDown()
        Me.NmrUD_MdRtuFc02RecordTimes = New System.Windows.Forms.NumericUpDown()
        Me.CkBox_MdRtuFc02AutoSaveCsv = New System.Windows.Forms.CheckBox()
        Me.RdBtn_MdRtuFc02Down = New System.Windows.Forms.RadioButton()
        Me.RdBtn_MdRtuFc02Up = New System.Windows.Forms.RadioButton()
        Me.Lbl_MdRtuFc02SamplingSec = New System.Windows.Forms.Label()
        Me.NmrUD_MdRtuFc02SamplingSec = New System.Windows.Forms.NumericUpDown()
        Me.Txt_MdRtuFc02SaveFileName = New System.Windows.Forms.TextBox()
        Me.Btn_MdRtuFc02SaveCsv = New System.Windows.Forms.Button()
        Me.NmrUD_MdRtuFc02Qty = New System.Windows.Forms.NumericUpDown()
        Me.NmrUD_MdRtuFc02Address = New System.Windows.Forms.NumericUpDown()
        Me.NmrUD_MdRtuFc02Station = New System.Windows.Forms.NumericUpDown()
        Me.Txt_MdRtuFc02Result1 = New System.Windows.Forms.TextBox()
        Me.Txt_RtuFc02ReceiMsg = New System.Windows.Forms.TextBox()
        Me.Txt_RtuFc02SendMsg = New System.Windows.Forms.TextBox()
        Me.CkBox_MdRtuFc02Active = New System.Windows.Forms.CheckBox()
        Me.Btn_MdRtuFc02Read = New System.Windows.Forms.Button()
        Me.Lbl_MdRtuFc02RecordTimesCurrently = New System.Windows.Forms.Label()
        Me.Lbl_MdRtuFc02RecordTimes = New System.Windows.Forms.Label()
        Me.Lbl_MdRtuFc02Qty = New System.Windows.Forms.Label()
        Me.Lbl_MdRtuFc02Address = New System.Windows.Forms.Label()
        Me.Lbl_MdRtuFc02Function = New System.Windows.Forms.Label()
        Me.Lbl_MdRtuFc02Station = New System.Windows.Forms.Label()
        Me.Txt_MdRtuFc02Function = New System.Windows.Forms.TextBox()
        Me.Btn_MdRtuFc02ClearDgv = New System.Windows.Forms.Button()
        Me.Dgv_MdRtuFc02 = New System.Windows.Forms.DataGridView()
        Me.CkBox_MdRtuFc02Log = New System.Windows.Forms.CheckBox()
        Me.TabPageRTU03 = New System.Windows.Forms.TabPage()
        Me.GpBox_MdRtuFc03 = New System.Windows.Forms.GroupBox()
        Me.Lbl_MdRtuFc03AddressHex = New System.Windows.Forms.Label()
        Me.NmrUD_MdRtuFc03AddressHex = New System.Windows.Forms.NumericUpDown()
        Me.Txt_MdRtuFc03Result3 = New System.Windows.Forms.TextBox()
        Me.Txt_MdRtuFc03Result2 = New System.Windows.Forms.TextBox()
        Me.CkBox_MdRtuFc03AutoSaveCsv = New System.Windows.Forms.CheckBox()
        Me.RdBtn_MdRtuFc03Down = New System.Windows.Forms.RadioButton()
        Me.RdBtn_MdRtuFc03Up = New System.Windows.Forms.RadioButton()
        Me.Lbl_MdRtuFc03SamplingSec = New System.Windows.Forms.Label()
        Me.NmrUD_MdRtuFc03RecordTimes = New System.Windows.Forms.NumericUpDown()
        Me.NmrUD_MdRtuFc03SamplingSec = New System.Windows.Forms.NumericUpDown()
        Me.Txt_MdRtuFc03SaveFileName = New System.Windows.Forms.TextBox()
        Me.Btn_MdRtuFc03SaveCsv = New System.Windows.Forms.Button()
        Me.NmrUD_MdRtuFc03Qty = New System.Windows.Forms.NumericUpDown()
        Me.NmrUD_MdRtuFc03Address = New System.Windows.Forms.NumericUpDown()
        Me.NmrUD_MdRtuFc03Station = New System.Windows.Forms.NumericUpDown()
        Me.Txt_MdRtuFc03Result1 = New System.Windows.Forms.TextBox()
        Me.Txt_RtuFc03ReceiMsg = New System.Windows.Forms.TextBox()
        Me.Txt_RtuFc03SendMsg = New System.Windows.Forms.TextBox()
        Me.CkBox_MdRtuFc03Active = New System.Windows.Forms.CheckBox()
        Me.Btn_MdRtuFc03Read = New System.Windows.Forms.Button()
        Me.Lbl_MdRtuFc03RecordTimesCurrently = New System.Windows.Forms.Label()
        Me.Lbl_MdRtuFc03RecordTimes = New System.Windows.Forms.Label()
        Me.Lbl_MdRtuFc03Qty = New System.Windows.Forms.Label()
        Me.Lbl_MdRtuFc03Address = New System.Windows.Forms.Label()
        Me.Lbl_MdRtuFc03Function = New System.Windows.Forms.Label()
        Me.Lbl_MdRtuFc03Station = New System.Windows.Forms.Label()
        Me.Txt_MdRtuFc03Function = New System.Windows.Forms.TextBox()
        Me.Btn_MdRtuFc03ClearDgv = New System.Windows.Forms.Button()
        Me.Dgv_MdRtuFc03 = New System.Windows.Forms.DataGridView()
        Me.CkBox_MdRtuFc03Log = New System.Windows.Forms.CheckBox()
        Me.TabPageRTU04 = New System.Windows.Forms.TabPage()
        Me.GpBox_MdRtuFc04 = New System.Windows.Forms.GroupBox()
        Me.Lbl_MdRtuFc04AddressHex = New System.Windows.Forms.Label()
        Me.NmrUD_MdRtuFc04AddressHex = New System.Windows.Forms.NumericUpDown()
        Me.NmrUD_MdRtuFc04RecordTimes = New System.Windows.Forms.NumericUpDown()
        Me.CkBox_MdRtuFc04AutoSaveCsv = New System.Windows.Forms.CheckBox()
        Me.RdBtn_MdRtuFc04Down = New System.Windows.Forms.RadioButton()
        Me.RdBtn_MdRtuFc04Up = New System.Windows.Forms.RadioButton()
        Me.Lbl_MdRtuFc04SamplingSec = New System.Windows.Forms.Label()
        Me.NmrUD_MdRtuFc04SamplingSec = New System.Windows.Forms.NumericUpDown()
        Me.Txt_MdRtuFc04SaveFileName = New System.Windows.Forms.TextBox()
        Me.btn_MdRtuFc04SaveCsv = New System.Windows.Forms.Button()
        Me.NmrUD_MdRtuFc04Qty = New System.Windows.Forms.NumericUpDown()
        Me.NmrUD_MdRtuFc04Address = New System.Windows.Forms.NumericUpDown()
        Me.NmrUD_MdRtuFc04Station = New System.Windows.Forms.NumericUpDown()
        Me.Txt_MdRtuFc04Result1 = New System.Windows.Forms.TextBox()
        Me.Txt_RtuFc04ReceiMsg = New System.Windows.Forms.TextBox()
        Me.Txt_RtuFc04SendMsg = New System.Windows.Forms.TextBox()
        Me.CkBox_MdRtuFc04Active = New System.Windows.Forms.CheckBox()
        Me.Btn_MdRtuFc04Read = New System.Windows.Forms.Button()
        Me.Lbl_MdRtuFc04RecordTimesCurrently = New System.Windows.Forms.Label()
        Me.Lbl_MdRtuFc04RecordTimes = New System.Windows.Forms.Label()
        Me.Lbl_MdRtuFc04Qty = New System.Windows.Forms.Label()
        Me.Lbl_MdRtuFc04Address = New System.Windows.Forms.Label()
        Me.Lbl_MdRtuFc04Function = New System.Windows.Forms.Label()
        Me.Lbl_MdRtuFc04Station = New System.Windows.Forms.Label()
        Me.Txt_MdRtuFc04Function = New System.Windows.Forms.TextBox()
        Me.Btn_MdRtuFc04ClearDgv = New System.Windows.Forms.Button()
        Me.Dgv_MdRtuFc04 = New System.Windows.Forms.DataGridView()
        Me.CkBox_MdRtuFc04Log = New System.Windows.Forms.CheckBox()
        Me.TabPageRTU05 = New System.Windows.Forms.TabPage()
        Me.GpBox_MdRtuFc05 = New System.Windows.Forms.GroupBox()
        Me.Lbl_MdRtuFc05AddressHex = New System.Windows.Forms.Label()
        Me.NmrUD_MdRtuFc05AddressHex = New System.Windows.Forms.NumericUpDown()
        Me.Lbl_MdRtuFc05SamplingSec = New System.Windows.Forms.Label()
        Me.NmrUD_MdRtuFc05SamplingSec = New System.Windows.Forms.NumericUpDown()
        Me.CkBox_MdRtuFc05Log = New System.Windows.Forms.CheckBox()
        Me.Btn_MdRtuFc05Off = New System.Windows.Forms.Button()
        Me.NmrUD_MdRtuFc05RecordTimes = New System.Windows.Forms.NumericUpDown()
        Me.NmrUD_MdRtuFc05Address = New System.Windows.Forms.NumericUpDown()
        Me.NmrUD_MdRtuFc05Station = New System.Windows.Forms.NumericUpDown()
        Me.Txt_MdRtuFc05Result = New System.Windows.Forms.TextBox()
        Me.Txt_RtuFc05ReceiMsg = New System.Windows.Forms.TextBox()
        Me.Txt_RtuFc05SendMsg = New System.Windows.Forms.TextBox()
        Me.CkBox_MdRtuFc05Active = New System.Windows.Forms.CheckBox()
        Me.Btn_MdRtuFc05On = New System.Windows.Forms.Button()
        Me.Label146 = New System.Windows.Forms.Label()
        Me.Lbl_MdRtuFc05RecordTimes = New System.Windows.Forms.Label()
        Me.Lbl_MdRtuFc05OnOff = New System.Windows.Forms.Label()
        Me.Lbl_MdRtuFc05Address = New System.Windows.Forms.Label()
        Me.Lbl_MdRtuFc05Function = New System.Windows.Forms.Label()
        Me.Lbl_MdRtuFc05Station = New System.Windows.Forms.Label()
        Me.Txt_MdRtuFc05Function = New System.Windows.Forms.TextBox()
        Me.Btn_MdRtuFc05ClearDgv = New System.Windows.Forms.Button()
        Me.Btn_MdRtuFc05 = New System.Windows.Forms.DataGridView()
        Me.TabPageRTU06 = New System.Windows.Forms.TabPage()
        Me.GpBox_MdRtuFc06 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.NmrUD_MdRtuFc06SetValue2wordHex = New System.Windows.Forms.NumericUpDown()
        Me.NmrUD_MdRtuFc06SetValueHex = New System.Windows.Forms.NumericUpDown()
        Me.Lbl_MdRtuFc06AddressHex = New System.Windows.Forms.Label()
        Me.NmrUD_MdRtuFc06AddressHex = New System.Windows.Forms.NumericUpDown()
        Me.Txt_Dec_low_test = New System.Windows.Forms.TextBox()
        Me.Txt_Dec_high_test = New System.Windows.Forms.TextBox()
        Me.Txt_Hex_All_02 = New System.Windows.Forms.TextBox()
        Me.Txt_Dec_low = New System.Windows.Forms.TextBox()
        Me.Txt_Dec_high = New System.Windows.Forms.TextBox()
        Me.Txt_hex_low = New System.Windows.Forms.TextBox()
        Me.Txt_hex_high = New System.Windows.Forms.TextBox()
        Me.Txt_Hex_All = New System.Windows.Forms.TextBox()
        Me.RdBtn_MdRtuFc06_2wordDec = New System.Windows.Forms.RadioButton()
        Me.RdBtn_MdRtuFc06_1wordDec = New System.Windows.Forms.RadioButton()
        Me.NmrUD_MdRtuFc06SetValue2word = New System.Windows.Forms.NumericUpDown()
        Me.Lbl_MdRtuFc06SamplingSec = New System.Windows.Forms.Label()
        Me.NmrUD_MdRtuFc06SamplingSec = New System.Windows.Forms.NumericUpDown()
        Me.NmrUD_MdRtuFc06RecordTimes = New System.Windows.Forms.NumericUpDown()
        Me.CkBox_MdRtuFc06Active = New System.Windows.Forms.CheckBox()
        Me.NmrUD_MdRtuFc06SetValue = New System.Windows.Forms.NumericUpDown()
        Me.NmrUD_MdRtuFc06Address = New System.Windows.Forms.NumericUpDown()
        Me.NmrUD_MdRtuFc06Station = New System.Windows.Forms.NumericUpDown()
        Me.txtResult_RtuFc06 = New System.Windows.Forms.TextBox()
        Me.Txt_RtuFc06ReceiMsg = New System.Windows.Forms.TextBox()
        Me.txt_RtuFc06SendMsg = New System.Windows.Forms.TextBox()
        Me.CkBox_MdRtuFc06Log = New System.Windows.Forms.CheckBox()
        Me.Btn_MdRtuFc06Write = New System.Windows.Forms.Button()
        Me.Label155 = New System.Windows.Forms.Label()
        Me.Lbl_MdRtuFc06RecordTimes = New System.Windows.Forms.Label()
        Me.Lbl_MdRtuFc06Value = New System.Windows.Forms.Label()
        Me.Lbl_MdRtuFc06Address = New System.Windows.Forms.Label()
        Me.Lbl_MdRtuFc06Function = New System.Windows.Forms.Label()
        Me.Lbl_MdRtuFc06Station = New System.Windows.Forms.Label()
        Me.Txt_MdRtuFc06Function = New System.Windows.Forms.TextBox()
        Me.Btn_MdRtuFc06ClearDgv = New System.Windows.Forms.Button()
        Me.Btn_RtuFc06 = New System.Windows.Forms.DataGridView()
        Me.TabPageRTU15 = New System.Windows.Forms.TabPage()
        Me.GpBox_MdRtuFc15 = New System.Windows.Forms.GroupBox()
        Me.Lbl_MdRtuFc15AddressHex = New System.Windows.Forms.Label()
        Me.NmrUD_MdRtuFc15AddressHex = New System.Windows.Forms.NumericUpDown()
        Me.Txt_MdRtuFc15ReadFile = New System.Windows.Forms.TextBox()
        Me.Txt_MdRtuFc15SaveFileName = New System.Windows.Forms.TextBox()
        Me.Btn_MdRtuFc15SaveCsv = New System.Windows.Forms.Button()
        Me.Btn_MdRtuFc15ReadFile = New System.Windows.Forms.Button()
        Me.NmrUD_MdRtuFc15Qty = New System.Windows.Forms.NumericUpDown()
        Me.NmrUD_MdRtuFc15Address = New System.Windows.Forms.NumericUpDown()
        Me.NmrUD_MdRtuFc15Station = New System.Windows.Forms.NumericUpDown()
        Me.Txt_RtuFc15ReceiMsg = New System.Windows.Forms.TextBox()
        Me.Txt_RtuFc15SendMsg = New System.Windows.Forms.TextBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Btn_MdRtuFc15Write = New System.Windows.Forms.Button()
        Me.Lbl_MdRtuFc15RecordTimesCurrently = New System.Windows.Forms.Label()
        Me.Lbl_MdRtuFc15Qty = New System.Windows.Forms.Label()
        Me.Lbl_MdRtuFc15Address = New System.Windows.Forms.Label()
        Me.Lbl_MdRtuFc15Function = New System.Windows.Forms.Label()
        Me.Lbl_MdRtuFc15Station = New System.Windows.Forms.Label()
        Me.Txt_MdRtuFc15Function = New System.Windows.Forms.TextBox()
        Me.Btn_MdRtuFc15ClearDgv = New System.Windows.Forms.Button()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.Dgv_MdRtuFc15 = New System.Windows.Forms.DataGridView()
        Me.Txt_MdRtuFc15ResultMsg = New System.Windows.Forms.TextBox()
        Me.TabPageRTU16 = New System.Windows.Forms.TabPage()
        Me.GpBox_MdRtuFc16 = New System.Windows.Forms.GroupBox()
        Me.Lbl_MdRtuFc16AddressHex = New System.Windows.Forms.Label()
        Me.NmrUD_MdRtuFc16AddressHex = New System.Windows.Forms.NumericUpDown()
        Me.Txt_MdRtuFc16ReadFile = New System.Windows.Forms.TextBox()
        Me.Txt_MdRtuFc16SaveFileName = New System.Windows.Forms.TextBox()
        Me.Btn_MdRtuFc16SaveCsv = New System.Windows.Forms.Button()
        Me.Btn_MdRtuFc16ReadFile = New System.Windows.Forms.Button()
        Me.NmrUD_MdRtuFc16Qty = New System.Windows.Forms.NumericUpDown()
        Me.NmrUD_MdRtuFc16Address = New System.Windows.Forms.NumericUpDown()
        Me.NmrUD_MdRtuFc16Station = New System.Windows.Forms.NumericUpDown()
        Me.Txt_MdRtuFc16ResultMsg = New System.Windows.Forms.TextBox()
        Me.Txt_RtuFc16ReceiMsg = New System.Windows.Forms.TextBox()
        Me.Txt_RtuFc16SendMsg = New System.Windows.Forms.TextBox()
        Me.CheckBox23 = New System.Windows.Forms.CheckBox()
        Me.Btn_MdRtuFc16Write = New System.Windows.Forms.Button()
        Me.Lbl_MdRtuFc16RecordTimesCurrently = New System.Windows.Forms.Label()
        Me.Lbl_MdRtuFc16Qty = New System.Windows.Forms.Label()
        Me.Lbl_MdRtuFc16Address = New System.Windows.Forms.Label()
        Me.Lbl_MdRtuFc16Function = New System.Windows.Forms.Label()
        Me.Lbl_MdRtuFc16Station = New System.Windows.Forms.Label()
        Me.Txt_MdRtuFc16Function = New System.Windows.Forms.TextBox()
        Me.Btn_MdRtuFc16ClearDgv = New System.Windows.Forms.Button()
        Me.CheckBox24 = New System.Windows.Forms.CheckBox()
        Me.Dgv_MdRtuFc16 = New System.Windows.Forms.DataGridView()
        Me.TabPage08 = New System.Windows.Forms.TabPage()
        Me.GpBox_MdRtuFc08 = New System.Windows.Forms.GroupBox()
        Me.NmrUD_MdRtuFc08Station = New System.Windows.Forms.NumericUpDown()
        Me.Lbl_MdRtuFc08Function = New System.Windows.Forms.Label()
        Me.Lbl_MdRtuFc08Station = New System.Windows.Forms.Label()
        Me.Txt_MdRtuFc08Function = New System.Windows.Forms.TextBox()
        Me.NmrUD_MdRtuFc08Address = New System.Windows.Forms.NumericUpDown()
        Me.Lbl_MdRtuFc08Address = New System.Windows.Forms.Label()
        Me.NmrUD_MdRtuFc08SetValue = New System.Windows.Forms.NumericUpDown()
        Me.Btn_MdRtuFc08Write = New System.Windows.Forms.Button()
        Me.Lbl_MdRtuFc08SetValue = New System.Windows.Forms.Label()
        Me.Lbl_RtuFc08ErrorMsg = New System.Windows.Forms.Label()
        Me.Txt_RtuFc08ErrorMsg = New System.Windows.Forms.TextBox()
        Me.Lbl_MdRtuFc08ReceiveMsg = New System.Windows.Forms.Label()
        Me.Txt_RtuFc08ReceiveMsg = New System.Windows.Forms.TextBox()
        Me.Lbl_RtuFc08SendMsg = New System.Windows.Forms.Label()
        Me.Txt_RtuFc08SendMsg = New System.Windows.Forms.TextBox()
        Me.TabPageRTU033 = New System.Windows.Forms.TabPage()
        Me.GroupBox_ModbusRTU_Grid = New System.Windows.Forms.GroupBox()
        Me.CheckBox_ModbusRTU_Active = New System.Windows.Forms.CheckBox()
        Me.Btn_RtuFc033Read = New System.Windows.Forms.Button()
        Me.Label_ModbusToExcel_Record_times_Currently = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.TextBox_ModbusToExcel_Record_times = New System.Windows.Forms.TextBox()
        Me.Lbl_RtuFc033ReceiveByte = New System.Windows.Forms.Label()
        Me.Label_Receive_Byte_Modbus_02 = New System.Windows.Forms.Label()
        Me.Label_Receive_Byte_Modbus_01 = New System.Windows.Forms.Label()
        Me.Lbl_RtuFc033Qty = New System.Windows.Forms.Label()
        Me.Lbl_RtuFc033Address = New System.Windows.Forms.Label()
        Me.Lbl_RtuFc033Function = New System.Windows.Forms.Label()
        Me.Lbl_RtuFc033Station = New System.Windows.Forms.Label()
        Me.Txt_RtuFc033Function = New System.Windows.Forms.TextBox()
        Me.Txt_RtuFc033Qty = New System.Windows.Forms.TextBox()
        Me.Txt_RtuFc033Address = New System.Windows.Forms.TextBox()
        Me.Txt_RtuFc033Station = New System.Windows.Forms.TextBox()
        Me.Btn_RtuFc033ClearDgv = New System.Windows.Forms.Button()
        Me.Dgv_RtuFc033 = New System.Windows.Forms.DataGridView()
        Me.CheckBox_ModbusRTU_Log = New System.Windows.Forms.CheckBox()
        Me.GroupBox_RTUcomSetup = New System.Windows.Forms.GroupBox()
        Me.Btn_CloseRtuCom = New System.Windows.Forms.Button()
        Me.Lbl_Baud = New System.Windows.Forms.Label()
        Me.ComboBox_RTUdatabit = New System.Windows.Forms.ComboBox()
        Me.ComboBox_RTUstopbit = New System.Windows.Forms.ComboBox()
        Me.Btn_OpenRtuCom = New System.Windows.Forms.Button()
        Me.Lbl_DataBit = New System.Windows.Forms.Label()
        Me.ComboBox_RTUbaud = New System.Windows.Forms.ComboBox()
        Me.ComboBox_RTUcom = New System.Windows.Forms.ComboBox()
        Me.Lbl_StopBit = New System.Windows.Forms.Label()
        Me.ComboBox_RTUParity = New System.Windows.Forms.ComboBox()
        Me.Lbl_ParityBit = New System.Windows.Forms.Label()
        Me.Lbl_ComSelect = New System.Windows.Forms.Label()
        Me.Timer_ModbusRTU_Fc03 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_ModbusRTU_FC01 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_ModbusRTU_Fc02 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_ModbusRTU_FC04 = New System.Windows.Forms.Timer(Me.components)
        Me.TabControl_base.SuspendLayout()
        Me.TabPage_Rtu.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPageRTU01.SuspendLayout()
        Me.GpBox_MdRtuFc01.SuspendLayout()
        CType(Me.NmrUD_MdRtuFc01AddressHex, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_MdRtuFc01RecordTimes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_MdRtuFc01SamplingSec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_MdRtuFc01Qty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_MdRtuFc01Address, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_MdRtuFc01Station, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dgv_MdRtuFc01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageRTU02.SuspendLayout()
        Me.GpBox_MdRtuFc02.SuspendLayout()
        CType(Me.NmrUD_MdRtuFc02AddressHex, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_MdRtuFc02RecordTimes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_MdRtuFc02SamplingSec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_MdRtuFc02Qty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_MdRtuFc02Address, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_MdRtuFc02Station, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dgv_MdRtuFc02, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageRTU03.SuspendLayout()
        Me.GpBox_MdRtuFc03.SuspendLayout()
        CType(Me.NmrUD_MdRtuFc03AddressHex, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_MdRtuFc03RecordTimes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_MdRtuFc03SamplingSec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_MdRtuFc03Qty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_MdRtuFc03Address, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_MdRtuFc03Station, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dgv_MdRtuFc03, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageRTU04.SuspendLayout()
        Me.GpBox_MdRtuFc04.SuspendLayout()
        CType(Me.NmrUD_MdRtuFc04AddressHex, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_MdRtuFc04RecordTimes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_MdRtuFc04SamplingSec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_MdRtuFc04Qty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_MdRtuFc04Address, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_MdRtuFc04Station, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dgv_MdRtuFc04, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageRTU05.SuspendLayout()
        Me.GpBox_MdRtuFc05.SuspendLayout()
        CType(Me.NmrUD_MdRtuFc05AddressHex, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_MdRtuFc05SamplingSec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_MdRtuFc05RecordTimes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_MdRtuFc05Address, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_MdRtuFc05Station, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Btn_MdRtuFc05, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageRTU06.SuspendLayout()
        Me.GpBox_MdRtuFc06.SuspendLayout()
        CType(Me.NmrUD_MdRtuFc06SetValue2wordHex, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_MdRtuFc06SetValueHex, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_MdRtuFc06AddressHex, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_MdRtuFc06SetValue2word, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_MdRtuFc06SamplingSec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_MdRtuFc06RecordTimes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_MdRtuFc06SetValue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_MdRtuFc06Address, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_MdRtuFc06Station, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Btn_RtuFc06, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageRTU15.SuspendLayout()
        Me.GpBox_MdRtuFc15.SuspendLayout()
        CType(Me.NmrUD_MdRtuFc15AddressHex, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_MdRtuFc15Qty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_MdRtuFc15Address, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_MdRtuFc15Station, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dgv_MdRtuFc15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageRTU16.SuspendLayout()
        Me.GpBox_MdRtuFc16.SuspendLayout()
        CType(Me.NmrUD_MdRtuFc16AddressHex, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_MdRtuFc16Qty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_MdRtuFc16Address, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_MdRtuFc16Station, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dgv_MdRtuFc16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage08.SuspendLayout()
        Me.GpBox_MdRtuFc08.SuspendLayout()
        CType(Me.NmrUD_MdRtuFc08Station, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_MdRtuFc08Address, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrUD_MdRtuFc08SetValue, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageRTU033.SuspendLayout()
        Me.GroupBox_ModbusRTU_Grid.SuspendLayout()
        CType(Me.Dgv_RtuFc033, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_RTUcomSetup.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl_base
        '
        Me.TabControl_base.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl_base.Controls.Add(Me.TabPage_Rtu)
        Me.TabControl_base.Location = New System.Drawing.Point(0, 0)
        Me.TabControl_base.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabControl_base.Name = "TabControl_base"
        Me.TabControl_base.SelectedIndex = 0
        Me.TabControl_base.Size = New System.Drawing.Size(754, 601)
        Me.TabControl_base.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.TabControl_base.TabIndex = 1
        '
        'TabPage_Rtu
        '
        Me.TabPage_Rtu.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_Rtu.Controls.Add(Me.Btn_Chinese)
        Me.TabPage_Rtu.Controls.Add(Me.Btn_refresh_comport)
        Me.TabPage_Rtu.Controls.Add(Me.Btn_English)
        Me.TabPage_Rtu.Controls.Add(Me.Txt_PcHaveComPort)
        Me.TabPage_Rtu.Controls.Add(Me.TabControl1)
        Me.TabPage_Rtu.Controls.Add(Me.GroupBox_RTUcomSetup)
        Me.TabPage_Rtu.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_Rtu.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPage_Rtu.Name = "TabPage_Rtu"
        Me.TabPage_Rtu.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPage_Rtu.Size = New System.Drawing.Size(746, 572)
        Me.TabPage_Rtu.TabIndex = 0
        Me.TabPage_Rtu.Text = "Modbus RTU"
        '
        'Btn_Chinese
        '
        Me.Btn_Chinese.AutoSize = True
        Me.Btn_Chinese.Location = New System.Drawing.Point(432, 63)
        Me.Btn_Chinese.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_Chinese.Name = "Btn_Chinese"
        Me.Btn_Chinese.Size = New System.Drawing.Size(75, 26)
        Me.Btn_Chinese.TabIndex = 100
        Me.Btn_Chinese.Text = "中文"
        Me.Btn_Chinese.UseVisualStyleBackColor = True
        '
        'Btn_refresh_comport
        '
        Me.Btn_refresh_comport.Location = New System.Drawing.Point(513, 18)
        Me.Btn_refresh_comport.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_refresh_comport.Name = "Btn_refresh_comport"
        Me.Btn_refresh_comport.Size = New System.Drawing.Size(74, 71)
        Me.Btn_refresh_comport.TabIndex = 77
        Me.Btn_refresh_comport.Text = "Refresh" & Global.Microsoft.VisualBasic.ChrW(13) & "Com Port"
        Me.Btn_refresh_comport.UseVisualStyleBackColor = True
        '
        'Btn_English
        '
        Me.Btn_English.Location = New System.Drawing.Point(432, 18)
        Me.Btn_English.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_English.Name = "Btn_English"
        Me.Btn_English.Size = New System.Drawing.Size(75, 30)
        Me.Btn_English.TabIndex = 99
        Me.Btn_English.Text = "English"
        Me.Btn_English.UseVisualStyleBackColor = True
        '
        'Txt_PcHaveComPort
        '
        Me.Txt_PcHaveComPort.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Txt_PcHaveComPort.Location = New System.Drawing.Point(591, 19)
        Me.Txt_PcHaveComPort.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_PcHaveComPort.Multiline = True
        Me.Txt_PcHaveComPort.Name = "Txt_PcHaveComPort"
        Me.Txt_PcHaveComPort.ReadOnly = True
        Me.Txt_PcHaveComPort.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Txt_PcHaveComPort.Size = New System.Drawing.Size(141, 72)
        Me.Txt_PcHaveComPort.TabIndex = 76
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPageRTU01)
        Me.TabControl1.Controls.Add(Me.TabPageRTU02)
        Me.TabControl1.Controls.Add(Me.TabPageRTU03)
        Me.TabControl1.Controls.Add(Me.TabPageRTU04)
        Me.TabControl1.Controls.Add(Me.TabPageRTU05)
        Me.TabControl1.Controls.Add(Me.TabPageRTU06)
        Me.TabControl1.Controls.Add(Me.TabPageRTU15)
        Me.TabControl1.Controls.Add(Me.TabPageRTU16)
        Me.TabControl1.Controls.Add(Me.TabPage08)
        Me.TabControl1.Controls.Add(Me.TabPageRTU033)
        Me.TabControl1.DrawMode = System.Windows.Forms.TabDrawMode.OwnerDrawFixed
        Me.TabControl1.Location = New System.Drawing.Point(10, 97)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(720, 470)
        Me.TabControl1.TabIndex = 75
        Me.TabControl1.Visible = False
        '
        'TabPageRTU01
        '
        Me.TabPageRTU01.BackColor = System.Drawing.SystemColors.Control
        Me.TabPageRTU01.Controls.Add(Me.GpBox_MdRtuFc01)
        Me.TabPageRTU01.Location = New System.Drawing.Point(4, 25)
        Me.TabPageRTU01.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPageRTU01.Name = "TabPageRTU01"
        Me.TabPageRTU01.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPageRTU01.Size = New System.Drawing.Size(712, 441)
        Me.TabPageRTU01.TabIndex = 1
        Me.TabPageRTU01.Text = "01 Read Coil Status"
        '
        'GpBox_MdRtuFc01
        '
        Me.GpBox_MdRtuFc01.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GpBox_MdRtuFc01.BackColor = System.Drawing.SystemColors.Control
        Me.GpBox_MdRtuFc01.Controls.Add(Me.Lbl_MdRtuFc01AddressHex)
        Me.GpBox_MdRtuFc01.Controls.Add(Me.NmrUD_MdRtuFc01AddressHex)
        Me.GpBox_MdRtuFc01.Controls.Add(Me.CkBox_MdRtuFc01AutoSaveCsv)
        Me.GpBox_MdRtuFc01.Controls.Add(Me.NmrUD_MdRtuFc01RecordTimes)
        Me.GpBox_MdRtuFc01.Controls.Add(Me.RdBtn_MdRtuFc01Down)
        Me.GpBox_MdRtuFc01.Controls.Add(Me.RdBtn_MdRtuFc01Up)
        Me.GpBox_MdRtuFc01.Controls.Add(Me.Lbl_MdRtuFc01SamplingSec)
        Me.GpBox_MdRtuFc01.Controls.Add(Me.NmrUD_MdRtuFc01SamplingSec)
        Me.GpBox_MdRtuFc01.Controls.Add(Me.Txt_MdRtuFc01SaveFileName)
        Me.GpBox_MdRtuFc01.Controls.Add(Me.Btn_MdRtuFc01SaveCsv)
        Me.GpBox_MdRtuFc01.Controls.Add(Me.NmrUD_MdRtuFc01Qty)
        Me.GpBox_MdRtuFc01.Controls.Add(Me.NmrUD_MdRtuFc01Address)
        Me.GpBox_MdRtuFc01.Controls.Add(Me.NmrUD_MdRtuFc01Station)
        Me.GpBox_MdRtuFc01.Controls.Add(Me.Txt_RtuFc01ReceiMsg)
        Me.GpBox_MdRtuFc01.Controls.Add(Me.Txt_RtuFc01SendMsg)
        Me.GpBox_MdRtuFc01.Controls.Add(Me.CkBox_MdRtuFc01Active)
        Me.GpBox_MdRtuFc01.Controls.Add(Me.Btn_MdRtuFc01Read)
        Me.GpBox_MdRtuFc01.Controls.Add(Me.Lbl_MdRtuFc01RecordTimesCurrently)
        Me.GpBox_MdRtuFc01.Controls.Add(Me.Lbl_MdRtuFc01RecordTimes)
        Me.GpBox_MdRtuFc01.Controls.Add(Me.Lbl_MdRtuFc01Qty)
        Me.GpBox_MdRtuFc01.Controls.Add(Me.Lbl_MdRtuFc01Address)
        Me.GpBox_MdRtuFc01.Controls.Add(Me.Lbl_MdRtuFc01Function)
        Me.GpBox_MdRtuFc01.Controls.Add(Me.Lbl_MdRtuFc01Station)
        Me.GpBox_MdRtuFc01.Controls.Add(Me.Txt_MdRtuFc01Function)
        Me.GpBox_MdRtuFc01.Controls.Add(Me.Btn_MdRtuFc01ClearDgv)
        Me.GpBox_MdRtuFc01.Controls.Add(Me.CkBox_MdRtuFc01Log)
        Me.GpBox_MdRtuFc01.Controls.Add(Me.Txt_MdRtuFc01Result1)
        Me.GpBox_MdRtuFc01.Controls.Add(Me.Dgv_MdRtuFc01)
        Me.GpBox_MdRtuFc01.Location = New System.Drawing.Point(5, 5)
        Me.GpBox_MdRtuFc01.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GpBox_MdRtuFc01.Name = "GpBox_MdRtuFc01"
        Me.GpBox_MdRtuFc01.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GpBox_MdRtuFc01.Size = New System.Drawing.Size(700, 430)
        Me.GpBox_MdRtuFc01.TabIndex = 71
        Me.GpBox_MdRtuFc01.TabStop = False
        '
        'Lbl_MdRtuFc01AddressHex
        '
        Me.Lbl_MdRtuFc01AddressHex.AutoSize = True
        Me.Lbl_MdRtuFc01AddressHex.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdRtuFc01AddressHex.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MdRtuFc01AddressHex.Location = New System.Drawing.Point(138, 67)
        Me.Lbl_MdRtuFc01AddressHex.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdRtuFc01AddressHex.Name = "Lbl_MdRtuFc01AddressHex"
        Me.Lbl_MdRtuFc01AddressHex.Size = New System.Drawing.Size(31, 16)
        Me.Lbl_MdRtuFc01AddressHex.TabIndex = 146
        Me.Lbl_MdRtuFc01AddressHex.Text = "Hex"
        Me.Lbl_MdRtuFc01AddressHex.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NmrUD_MdRtuFc01AddressHex
        '
        Me.NmrUD_MdRtuFc01AddressHex.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdRtuFc01AddressHex.Hexadecimal = True
        Me.NmrUD_MdRtuFc01AddressHex.Location = New System.Drawing.Point(171, 63)
        Me.NmrUD_MdRtuFc01AddressHex.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdRtuFc01AddressHex.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NmrUD_MdRtuFc01AddressHex.Name = "NmrUD_MdRtuFc01AddressHex"
        Me.NmrUD_MdRtuFc01AddressHex.Size = New System.Drawing.Size(62, 22)
        Me.NmrUD_MdRtuFc01AddressHex.TabIndex = 145
        Me.NmrUD_MdRtuFc01AddressHex.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CkBox_MdRtuFc01AutoSaveCsv
        '
        Me.CkBox_MdRtuFc01AutoSaveCsv.AutoSize = True
        Me.CkBox_MdRtuFc01AutoSaveCsv.BackColor = System.Drawing.Color.Silver
        Me.CkBox_MdRtuFc01AutoSaveCsv.Location = New System.Drawing.Point(8, 349)
        Me.CkBox_MdRtuFc01AutoSaveCsv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CkBox_MdRtuFc01AutoSaveCsv.Name = "CkBox_MdRtuFc01AutoSaveCsv"
        Me.CkBox_MdRtuFc01AutoSaveCsv.Size = New System.Drawing.Size(104, 20)
        Me.CkBox_MdRtuFc01AutoSaveCsv.TabIndex = 144
        Me.CkBox_MdRtuFc01AutoSaveCsv.Text = "Auto save file"
        Me.CkBox_MdRtuFc01AutoSaveCsv.UseVisualStyleBackColor = False
        '
        'NmrUD_MdRtuFc01RecordTimes
        '
        Me.NmrUD_MdRtuFc01RecordTimes.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdRtuFc01RecordTimes.Location = New System.Drawing.Point(480, 45)
        Me.NmrUD_MdRtuFc01RecordTimes.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdRtuFc01RecordTimes.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.NmrUD_MdRtuFc01RecordTimes.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_MdRtuFc01RecordTimes.Name = "NmrUD_MdRtuFc01RecordTimes"
        Me.NmrUD_MdRtuFc01RecordTimes.Size = New System.Drawing.Size(58, 22)
        Me.NmrUD_MdRtuFc01RecordTimes.TabIndex = 143
        Me.NmrUD_MdRtuFc01RecordTimes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdRtuFc01RecordTimes.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'RdBtn_MdRtuFc01Down
        '
        Me.RdBtn_MdRtuFc01Down.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RdBtn_MdRtuFc01Down.AutoSize = True
        Me.RdBtn_MdRtuFc01Down.BackColor = System.Drawing.SystemColors.Control
        Me.RdBtn_MdRtuFc01Down.Checked = True
        Me.RdBtn_MdRtuFc01Down.Location = New System.Drawing.Point(569, 320)
        Me.RdBtn_MdRtuFc01Down.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.RdBtn_MdRtuFc01Down.Name = "RdBtn_MdRtuFc01Down"
        Me.RdBtn_MdRtuFc01Down.Size = New System.Drawing.Size(108, 20)
        Me.RdBtn_MdRtuFc01Down.TabIndex = 142
        Me.RdBtn_MdRtuFc01Down.TabStop = True
        Me.RdBtn_MdRtuFc01Down.Text = "Latest Bottom"
        Me.RdBtn_MdRtuFc01Down.UseVisualStyleBackColor = False
        '
        'RdBtn_MdRtuFc01Up
        '
        Me.RdBtn_MdRtuFc01Up.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RdBtn_MdRtuFc01Up.AutoSize = True
        Me.RdBtn_MdRtuFc01Up.BackColor = System.Drawing.SystemColors.Control
        Me.RdBtn_MdRtuFc01Up.Location = New System.Drawing.Point(569, 90)
        Me.RdBtn_MdRtuFc01Up.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.RdBtn_MdRtuFc01Up.Name = "RdBtn_MdRtuFc01Up"
        Me.RdBtn_MdRtuFc01Up.Size = New System.Drawing.Size(86, 20)
        Me.RdBtn_MdRtuFc01Up.TabIndex = 141
        Me.RdBtn_MdRtuFc01Up.Text = "Latest Top"
        Me.RdBtn_MdRtuFc01Up.UseVisualStyleBackColor = False
        '
        'Lbl_MdRtuFc01SamplingSec
        '
        Me.Lbl_MdRtuFc01SamplingSec.AutoSize = True
        Me.Lbl_MdRtuFc01SamplingSec.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdRtuFc01SamplingSec.Location = New System.Drawing.Point(554, 23)
        Me.Lbl_MdRtuFc01SamplingSec.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdRtuFc01SamplingSec.Name = "Lbl_MdRtuFc01SamplingSec"
        Me.Lbl_MdRtuFc01SamplingSec.Size = New System.Drawing.Size(103, 16)
        Me.Lbl_MdRtuFc01SamplingSec.TabIndex = 140
        Me.Lbl_MdRtuFc01SamplingSec.Text = "Interval Seconds"
        Me.Lbl_MdRtuFc01SamplingSec.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NmrUD_MdRtuFc01SamplingSec
        '
        Me.NmrUD_MdRtuFc01SamplingSec.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdRtuFc01SamplingSec.Location = New System.Drawing.Point(554, 45)
        Me.NmrUD_MdRtuFc01SamplingSec.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdRtuFc01SamplingSec.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NmrUD_MdRtuFc01SamplingSec.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NmrUD_MdRtuFc01SamplingSec.Name = "NmrUD_MdRtuFc01SamplingSec"
        Me.NmrUD_MdRtuFc01SamplingSec.Size = New System.Drawing.Size(58, 22)
        Me.NmrUD_MdRtuFc01SamplingSec.TabIndex = 139
        Me.NmrUD_MdRtuFc01SamplingSec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdRtuFc01SamplingSec.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Txt_MdRtuFc01SaveFileName
        '
        Me.Txt_MdRtuFc01SaveFileName.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MdRtuFc01SaveFileName.Location = New System.Drawing.Point(116, 347)
        Me.Txt_MdRtuFc01SaveFileName.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_MdRtuFc01SaveFileName.Name = "Txt_MdRtuFc01SaveFileName"
        Me.Txt_MdRtuFc01SaveFileName.ReadOnly = True
        Me.Txt_MdRtuFc01SaveFileName.Size = New System.Drawing.Size(296, 22)
        Me.Txt_MdRtuFc01SaveFileName.TabIndex = 128
        Me.Txt_MdRtuFc01SaveFileName.Text = "RTU_FC01_YYYYMMDD_hhmmss.CSV"
        '
        'Btn_MdRtuFc01SaveCsv
        '
        Me.Btn_MdRtuFc01SaveCsv.AutoSize = True
        Me.Btn_MdRtuFc01SaveCsv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_MdRtuFc01SaveCsv.Location = New System.Drawing.Point(416, 345)
        Me.Btn_MdRtuFc01SaveCsv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_MdRtuFc01SaveCsv.Name = "Btn_MdRtuFc01SaveCsv"
        Me.Btn_MdRtuFc01SaveCsv.Size = New System.Drawing.Size(92, 26)
        Me.Btn_MdRtuFc01SaveCsv.TabIndex = 127
        Me.Btn_MdRtuFc01SaveCsv.Text = "Save to CSV"
        Me.Btn_MdRtuFc01SaveCsv.UseVisualStyleBackColor = True
        '
        'NmrUD_MdRtuFc01Qty
        '
        Me.NmrUD_MdRtuFc01Qty.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdRtuFc01Qty.Location = New System.Drawing.Point(249, 33)
        Me.NmrUD_MdRtuFc01Qty.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdRtuFc01Qty.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NmrUD_MdRtuFc01Qty.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_MdRtuFc01Qty.Name = "NmrUD_MdRtuFc01Qty"
        Me.NmrUD_MdRtuFc01Qty.Size = New System.Drawing.Size(62, 22)
        Me.NmrUD_MdRtuFc01Qty.TabIndex = 100
        Me.NmrUD_MdRtuFc01Qty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdRtuFc01Qty.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NmrUD_MdRtuFc01Address
        '
        Me.NmrUD_MdRtuFc01Address.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdRtuFc01Address.Location = New System.Drawing.Point(171, 33)
        Me.NmrUD_MdRtuFc01Address.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdRtuFc01Address.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NmrUD_MdRtuFc01Address.Name = "NmrUD_MdRtuFc01Address"
        Me.NmrUD_MdRtuFc01Address.Size = New System.Drawing.Size(62, 22)
        Me.NmrUD_MdRtuFc01Address.TabIndex = 99
        Me.NmrUD_MdRtuFc01Address.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NmrUD_MdRtuFc01Station
        '
        Me.NmrUD_MdRtuFc01Station.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmrUD_MdRtuFc01Station.Location = New System.Drawing.Point(16, 33)
        Me.NmrUD_MdRtuFc01Station.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NmrUD_MdRtuFc01Station.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NmrUD_MdRtuFc01Station.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrUD_MdRtuFc01Station.Name = "NmrUD_MdRtuFc01Station"
        Me.NmrUD_MdRtuFc01Station.Size = New System.Drawing.Size(62, 22)
        Me.NmrUD_MdRtuFc01Station.TabIndex = 98
        Me.NmrUD_MdRtuFc01Station.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NmrUD_MdRtuFc01Station.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Txt_RtuFc01ReceiMsg
        '
        Me.Txt_RtuFc01ReceiMsg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_RtuFc01ReceiMsg.Location = New System.Drawing.Point(8, 402)
        Me.Txt_RtuFc01ReceiMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_RtuFc01ReceiMsg.Name = "Txt_RtuFc01ReceiMsg"
        Me.Txt_RtuFc01ReceiMsg.ReadOnly = True
        Me.Txt_RtuFc01ReceiMsg.Size = New System.Drawing.Size(543, 22)
        Me.Txt_RtuFc01ReceiMsg.TabIndex = 94
        Me.Txt_RtuFc01ReceiMsg.Visible = False
        '
        'Txt_RtuFc01SendMsg
        '
        Me.Txt_RtuFc01SendMsg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_RtuFc01SendMsg.Location = New System.Drawing.Point(8, 375)
        Me.Txt_RtuFc01SendMsg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_RtuFc01SendMsg.Name = "Txt_RtuFc01SendMsg"
        Me.Txt_RtuFc01SendMsg.ReadOnly = True
        Me.Txt_RtuFc01SendMsg.Size = New System.Drawing.Size(543, 22)
        Me.Txt_RtuFc01SendMsg.TabIndex = 93
        Me.Txt_RtuFc01SendMsg.Visible = False
        '
        'CkBox_MdRtuFc01Active
        '
        Me.CkBox_MdRtuFc01Active.AutoSize = True
        Me.CkBox_MdRtuFc01Active.BackColor = System.Drawing.Color.Silver
        Me.CkBox_MdRtuFc01Active.Location = New System.Drawing.Point(383, 22)
        Me.CkBox_MdRtuFc01Active.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CkBox_MdRtuFc01Active.Name = "CkBox_MdRtuFc01Active"
        Me.CkBox_MdRtuFc01Active.Size = New System.Drawing.Size(92, 20)
        Me.CkBox_MdRtuFc01Active.TabIndex = 92
        Me.CkBox_MdRtuFc01Active.Text = "Continuous"
        Me.CkBox_MdRtuFc01Active.UseVisualStyleBackColor = False
        '
        'Btn_MdRtuFc01Read
        '
        Me.Btn_MdRtuFc01Read.AutoSize = True
        Me.Btn_MdRtuFc01Read.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_MdRtuFc01Read.Location = New System.Drawing.Point(327, 31)
        Me.Btn_MdRtuFc01Read.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_MdRtuFc01Read.Name = "Btn_MdRtuFc01Read"
        Me.Btn_MdRtuFc01Read.Size = New System.Drawing.Size(48, 26)
        Me.Btn_MdRtuFc01Read.TabIndex = 91
        Me.Btn_MdRtuFc01Read.Text = "Read"
        Me.Btn_MdRtuFc01Read.UseVisualStyleBackColor = True
        '
        'Lbl_MdRtuFc01RecordTimesCurrently
        '
        Me.Lbl_MdRtuFc01RecordTimesCurrently.AutoSize = True
        Me.Lbl_MdRtuFc01RecordTimesCurrently.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_MdRtuFc01RecordTimesCurrently.Location = New System.Drawing.Point(569, 266)
        Me.Lbl_MdRtuFc01RecordTimesCurrently.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdRtuFc01RecordTimesCurrently.Name = "Lbl_MdRtuFc01RecordTimesCurrently"
        Me.Lbl_MdRtuFc01RecordTimesCurrently.Size = New System.Drawing.Size(86, 16)
        Me.Lbl_MdRtuFc01RecordTimesCurrently.TabIndex = 90
        Me.Lbl_MdRtuFc01RecordTimesCurrently.Text = "Current times"
        Me.Lbl_MdRtuFc01RecordTimesCurrently.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_MdRtuFc01RecordTimesCurrently.Visible = False
        '
        'Lbl_MdRtuFc01RecordTimes
        '
        Me.Lbl_MdRtuFc01RecordTimes.AutoSize = True
        Me.Lbl_MdRtuFc01RecordTimes.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdRtuFc01RecordTimes.Location = New System.Drawing.Point(480, 23)
        Me.Lbl_MdRtuFc01RecordTimes.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdRtuFc01RecordTimes.Name = "Lbl_MdRtuFc01RecordTimes"
        Me.Lbl_MdRtuFc01RecordTimes.Size = New System.Drawing.Size(69, 16)
        Me.Lbl_MdRtuFc01RecordTimes.TabIndex = 88
        Me.Lbl_MdRtuFc01RecordTimes.Text = "Frequency"
        Me.Lbl_MdRtuFc01RecordTimes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdRtuFc01Qty
        '
        Me.Lbl_MdRtuFc01Qty.AutoSize = True
        Me.Lbl_MdRtuFc01Qty.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdRtuFc01Qty.Location = New System.Drawing.Point(249, 13)
        Me.Lbl_MdRtuFc01Qty.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdRtuFc01Qty.Name = "Lbl_MdRtuFc01Qty"
        Me.Lbl_MdRtuFc01Qty.Size = New System.Drawing.Size(29, 16)
        Me.Lbl_MdRtuFc01Qty.TabIndex = 83
        Me.Lbl_MdRtuFc01Qty.Text = "Qty"
        Me.Lbl_MdRtuFc01Qty.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdRtuFc01Address
        '
        Me.Lbl_MdRtuFc01Address.AutoSize = True
        Me.Lbl_MdRtuFc01Address.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdRtuFc01Address.Location = New System.Drawing.Point(171, 13)
        Me.Lbl_MdRtuFc01Address.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdRtuFc01Address.Name = "Lbl_MdRtuFc01Address"
        Me.Lbl_MdRtuFc01Address.Size = New System.Drawing.Size(56, 16)
        Me.Lbl_MdRtuFc01Address.TabIndex = 82
        Me.Lbl_MdRtuFc01Address.Text = "Address"
        Me.Lbl_MdRtuFc01Address.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdRtuFc01Function
        '
        Me.Lbl_MdRtuFc01Function.AutoSize = True
        Me.Lbl_MdRtuFc01Function.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdRtuFc01Function.Location = New System.Drawing.Point(93, 13)
        Me.Lbl_MdRtuFc01Function.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdRtuFc01Function.Name = "Lbl_MdRtuFc01Function"
        Me.Lbl_MdRtuFc01Function.Size = New System.Drawing.Size(38, 16)
        Me.Lbl_MdRtuFc01Function.TabIndex = 81
        Me.Lbl_MdRtuFc01Function.Text = "Code"
        Me.Lbl_MdRtuFc01Function.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_MdRtuFc01Station
        '
        Me.Lbl_MdRtuFc01Station.AutoSize = True
        Me.Lbl_MdRtuFc01Station.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_MdRtuFc01Station.Location = New System.Drawing.Point(16, 13)
        Me.Lbl_MdRtuFc01Station.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_MdRtuFc01Station.Name = "Lbl_MdRtuFc01Station"
        Me.Lbl_MdRtuFc01Station.Size = New System.Drawing.Size(49, 16)
        Me.Lbl_MdRtuFc01Station.TabIndex = 80
        Me.Lbl_MdRtuFc01Station.Text = "Station"
        Me.Lbl_MdRtuFc01Station.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub

End Class
