Partial Class Form_21_PanasonicPlc
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        components = New ComponentModel.Container()
        Dim DataGridViewCellStyle43 As New DataGridViewCellStyle()
        Dim DataGridViewCellStyle44 As New DataGridViewCellStyle()
        TabControl1 = New TabControl()
        TabPage_FP = New TabPage()
        TabControl_FX = New TabControl()
        TabPage_FPReadX = New TabPage()
        GpBox_MdRtuFc02 = New GroupBox()
        NmrUD_MdRtuFc02RecordTimes = New NumericUpDown()
        CkBox_MdRtuFc02AutoSaveCsv = New CheckBox()
        RdBtn_MdRtuFc02Down = New RadioButton()
        RdBtn_MdRtuFc02Up = New RadioButton()
        Lbl_MdRtuFc02SamplingSec = New Label()
        NmrUD_MdRtuFc02SamplingSec = New NumericUpDown()
        Txt_MdRtuFc02SaveFileName = New TextBox()
        Btn_MdRtuFc02SaveCsv = New Button()
        NmrUD_MdRtuFc02Qty = New NumericUpDown()
        NmrUD_MdRtuFc02Address = New NumericUpDown()
        NmrUD_MdRtuFc02Station = New NumericUpDown()
        Txt_MdRtuFc02Result1 = New TextBox()
        Txt_MdRtuFc02ReceiMsg = New TextBox()
        Txt_MdRtuFc02SendMsg = New TextBox()
        CkBox_MdRtuFc02Active = New CheckBox()
        Btn_MdRtuFc02Read = New Button()
        Lbl_MdRtuFc02RecordTimesCurrently = New Label()
        Lbl_MdRtuFc02RecordTimes = New Label()
        Lbl_MdRtuFc02Qty = New Label()
        Lbl_MdRtuFc02Address = New Label()
        Lbl_MdRtuFc02Function = New Label()
        Lbl_MdRtuFc02Station = New Label()
        Txt_MdRtuFc02Function = New TextBox()
        Btn_MdRtuFc02ClearDgv = New Button()
        Dgv_MdRtuFc02 = New DataGridView()
        CkBox_MdRtuFc02Log = New CheckBox()
        TabPage_FPReadY = New TabPage()
        GpBox_RtuFc03 = New GroupBox()
        Txt_MdRtuFc03Result3 = New TextBox()
        Txt_MdRtuFc03Result2 = New TextBox()
        CkBox_MdRtuFc03AutoSaveCsv = New CheckBox()
        RdBtn_MdRtuFc03Down = New RadioButton()
        RdBtn_MdRtuFc03Up = New RadioButton()
        Lbl_MdRtuFc03SamplingSec = New Label()
        NmrUD_MdRtuFc03RecordTimes = New NumericUpDown()
        NmrUD_MdRtuFc03SamplingSec = New NumericUpDown()
        Txt_MdRtuFc03SaveFileName = New TextBox()
        Btn_MdRtuFc03SaveCsv = New Button()
        NmrUD_MdRtuFc03Qty = New NumericUpDown()
        NmrUD_MdRtuFc03Address = New NumericUpDown()
        NmrUD_MdRtuFc03Station = New NumericUpDown()
        Txt_MdRtuFc03Result1 = New TextBox()
        Txt_MdRtuFc03ReceiveMsg = New TextBox()
        Txt_MdRtuFc03SendMsg = New TextBox()
        CkBox_MdRtuFc03Active = New CheckBox()
        Btn_MdRtuFc03Read = New Button()
        Lbl_MdRtuFc03RecordTimesCurrently = New Label()
        Lbl_MdRtuFc03RecordTimes = New Label()
        Lbl_MdRtuFc03Qty = New Label()
        Lbl_MdRtuFc03Address = New Label()
        Lbl_MdRtuFc03Function = New Label()
        Lbl_MdRtuFc03Station = New Label()
        Txt_MdRtuFc03Function = New TextBox()
        Btn_MdRtuFc03ClearDgv = New Button()
        Dgv_MdRtuFc03 = New DataGridView()
        CkBox_MdRtuFc03Log = New CheckBox()
        TabPage_FPReadR = New TabPage()
        GpBox_RtuFc01 = New GroupBox()
        CkBox_MdRtuFc01AutoSaveCsv = New CheckBox()
        NmrUD_MdRtuFc01RecordTimes = New NumericUpDown()
        RdBtn_MdRtuFc01Down = New RadioButton()
        RdBtn_MdRtuFc01Up = New RadioButton()
        Lbl_MdRtuFc01SamplingSec = New Label()
        NmrUD_MdRtuFc01SamplingSec = New NumericUpDown()
        Txt_MdRtuFc01SaveFileName = New TextBox()
        Btn_MdRtuFc01SaveCsv = New Button()
        NmrUD_MdRtuFc01Qty = New NumericUpDown()
        NmrUD_MdRtuFc01Address = New NumericUpDown()
        NmrUD_MdRtuFc01Station = New NumericUpDown()
        Txt_RtuFc01ReceiMsg = New TextBox()
        Txt_RtuFc01SendMsg = New TextBox()
        CkBox_MdRtuFc01Active = New CheckBox()
        Btn_MdRtuFc01Read = New Button()
        Lbl_MdRtuFc01RecordTimesCurrently = New Label()
        Lbl_MdRtuFc01RecordTimes = New Label()
        Lbl_MdRtuFc01Qty = New Label()
        Lbl_MdRtuFc01Address = New Label()
        Lbl_MdRtuFc01Function = New Label()
        Lbl_MdRtuFc01Station = New Label()
        Txt_MdRtuFc01Function = New TextBox()
        Btn_MdRtuFc01ClearDgv = New Button()
        Dgv_MdRtuFc01 = New DataGridView()
        CkBox_MdRtuFc01Log = New CheckBox()
        Txt_MdRtuFc01Result1 = New TextBox()
        TabPage_FPReadL = New TabPage()
        GpBox_RtuFc04 = New GroupBox()
        NmrUD_MdRtuFc04RecordTimes = New NumericUpDown()
        CkBox_MdRtuFc04AutoSaveCsv = New CheckBox()
        RdBtn_MdRtuFc04Down = New RadioButton()
        RdBtn_MdRtuFc04Up = New RadioButton()
        Lbl_MdRtuFc04SamplingSec = New Label()
        NmrUD_MdRtuFc04SamplingSec = New NumericUpDown()
        Txt_MdRtuFc04SaveFileName = New TextBox()
        btn_MdRtuFc04SaveCsv = New Button()
        NmrUD_MdRtuFc04Qty = New NumericUpDown()
        NmrUD_MdRtuFc04Address = New NumericUpDown()
        NmrUD_MdRtuFc04Station = New NumericUpDown()
        Txt_MdRtuFc04Result1 = New TextBox()
        Txt_MdRtuFc04ReceiveMsg = New TextBox()
        Txt_RtuFc04SendMsg = New TextBox()
        CkBox_MdRtuFc04Active = New CheckBox()
        Btn_MdRtuFc04Read = New Button()
        Lbl_MdRtuFc04RecordTimesCurrently = New Label()
        Lbl_MdRtuFc04RecordTimes = New Label()
        Lbl_MdRtuFc04Qty = New Label()
        Lbl_MdRtuFc04Address = New Label()
        Lbl_MdRtuFc04Function = New Label()
        Lbl_MdRtuFc04Station = New Label()
        Txt_MdRtuFc04Function = New TextBox()
        Btn_MdRtuFc04ClearDgv = New Button()
        Dgv_MdRtuFc04 = New DataGridView()
        CkBox_MdRtuFc04Log = New CheckBox()
        TabPage_FPReadTC_SV = New TabPage()
        GroupBox_ModbusRTU_Grid = New GroupBox()
        NmrUD_FxD_qty = New NumericUpDown()
        NmrUD_FxD_Address = New NumericUpDown()
        GroupBox_send_hex_word_hex = New GroupBox()
        Txt_checksum = New TextBox()
        CheckBox_continue_SendText_allmode = New CheckBox()
        TxtSend_Text_head = New TextBox()
        TxtSend_Text_tail = New TextBox()
        TxtSend_Text = New TextBox()
        BtnSend_Text = New Button()
        CheckBox_ModbusRTU_Active = New CheckBox()
        Btn_RtuFc033Read = New Button()
        Label_ModbusToExcel_Record_times_Currently = New Label()
        Label68 = New Label()
        TextBox_ModbusToExcel_Record_times = New TextBox()
        Lbl_RtuFc033ReceiveByte = New Label()
        Label_Receive_Byte_Modbus_02 = New Label()
        Label_Receive_Byte_Modbus_01 = New Label()
        Lbl_RtuFc033Qty = New Label()
        Lbl_RtuFc033Address = New Label()
        Lbl_RtuFc033Function = New Label()
        Lbl_RtuFc033Station = New Label()
        Txt_RtuFc033Function = New TextBox()
        Txt_RtuFc033Qty = New TextBox()
        Txt_Fx_D_Address = New TextBox()
        Txt_RtuFc033Station = New TextBox()
        Btn_RtuFc033ClearDgv = New Button()
        Dgv_RtuFc033 = New DataGridView()
        CheckBox_ModbusRTU_Log = New CheckBox()
        TabPage_FPReadTC_EV = New TabPage()
        TabPage_FPReadR9000 = New TabPage()
        TabPage1 = New TabPage()
        TabPage_FPReadWX = New TabPage()
        GpBox_RtuFc05 = New GroupBox()
        Lbl_MdRtuFc05SamplingSec = New Label()
        NmrUD_MdRtuFc05SamplingSec = New NumericUpDown()
        CkBox_MdRtuFc05Log = New CheckBox()
        Btn_MdRtuFc05Off = New Button()
        NmrUD_MdRtuFc05RecordTimes = New NumericUpDown()
        NmrUD_MdRtuFc05Address = New NumericUpDown()
        NmrUD_MdRtuFc05Station = New NumericUpDown()
        Txt_MdRtuFc05Result = New TextBox()
        Txt_MdRtuFc05ReceiMsg = New TextBox()
        Txt_MdRtuFc05SendMsg = New TextBox()
        CkBox_MdRtuFc05Active = New CheckBox()
        Btn_MdRtuFc05On = New Button()
        Label146 = New Label()
        Lbl_MdRtuFc05RecordTimes = New Label()
        Lbl_MdRtuFc05OnOff = New Label()
        Lbl_MdRtuFc05Address = New Label()
        Lbl_MdRtuFc05Function = New Label()
        Lbl_MdRtuFc05Station = New Label()
        Txt_MdRtuFc05Function = New TextBox()
        Btn_MdRtuFc05ClearDgv = New Button()
        Btn_MdRtuFc05 = New DataGridView()
        TabPage_FPReadWY = New TabPage()
        GpBox_RtuFc06 = New GroupBox()
        Txt_Dec_low_test = New TextBox()
        Txt_Dec_high_test = New TextBox()
        Txt_Hex_All_02 = New TextBox()
        Txt_Dec_low = New TextBox()
        Txt_Dec_high = New TextBox()
        Txt_hex_low = New TextBox()
        Txt_hex_high = New TextBox()
        Txt_Hex_All = New TextBox()
        RdBtn_MdRtuFc06_2wordDec = New RadioButton()
        RdBtn_MdRtuFc06_1wordDec = New RadioButton()
        NmrUD_MdRtuFc06SetValue2word = New NumericUpDown()
        Lbl_MdRtuFc06SamplingSec = New Label()
        NmrUD_MdRtuFc06SamplingSec = New NumericUpDown()
        NmrUD_MdRtuFc06RecordTimes = New NumericUpDown()
        CkBox_MdRtuFc06Active = New CheckBox()
        NmrUD_MdRtuFc06SetValue = New NumericUpDown()
        NmrUD_MdRtuFc06Address = New NumericUpDown()
        NmrUD_MdRtuFc06Station = New NumericUpDown()
        txtResult_RtuFc06 = New TextBox()
        Txt_MdRtuFc06ReceiveMsg = New TextBox()
        txt_MdRtuFc06SendMsg = New TextBox()
        CkBox_MdRtuFc06Log = New CheckBox()
        Btn_MdRtuFc06Write = New Button()
        Label155 = New Label()
        Lbl_MdRtuFc06RecordTimes = New Label()
        Lbl_MdRtuFc06Value = New Label()
        Lbl_MdRtuFc06Address = New Label()
        Lbl_MdRtuFc06Function = New Label()
        Lbl_MdRtuFc06Station = New Label()
        Txt_RtuFc06Function = New TextBox()
        Btn_MdRtuFc06ClearDgv = New Button()
        Btn_RtuFc06 = New DataGridView()
        TabPage_FPReadWR = New TabPage()
        GroupBox1 = New GroupBox()
        Txt_MdRtuFc15ReadFile = New TextBox()
        Txt_MdRtuFc15SaveFileName = New TextBox()
        Btn_MdRtuFc15SaveCsv = New Button()
        Btn_MdRtuFc15ReadFile = New Button()
        NmrUD_MdRtuFc15Qty = New NumericUpDown()
        NmrUD_MdRtuFc15Address = New NumericUpDown()
        NmrUD_MdRtuFc15Station = New NumericUpDown()
        Txt_MdRtuFc15ReceiveMsg = New TextBox()
        Txt_MdRtuFc15SendMsg = New TextBox()
        CheckBox1 = New CheckBox()
        Btn_MdRtuFc15Write = New Button()
        Lbl_MdRtuFc15RecordTimesCurrently = New Label()
        Label2 = New Label()
        Lbl_MdRtuFc15Qty = New Label()
        Lbl_MdRtuFc15Address = New Label()
        Lbl_MdRtuFc15Function = New Label()
        Lbl_MdRtuFc15Station = New Label()
        TextBox5 = New TextBox()
        Btn_MdRtuFc15ClearDgv = New Button()
        CheckBox2 = New CheckBox()
        Dgv_MdRtuFc15 = New DataGridView()
        Txt_MdRtuFc15ResultMsg = New TextBox()
        TabPage_FPReadWL = New TabPage()
        GpBox_MdRtuFc16 = New GroupBox()
        Txt_MdRtuFc16ReadFile = New TextBox()
        Txt_MdRtuFc16SaveFileName = New TextBox()
        Btn_MdRtuFc16SaveCsv = New Button()
        Btn_MdRtuFc16ReadFile = New Button()
        NmrUD_MdRtuFc16Qty = New NumericUpDown()
        NmrUD_MdRtuFc16Address = New NumericUpDown()
        NmrUD_MdRtuFc16Station = New NumericUpDown()
        Txt_MdRtuFc16ResultMsg = New TextBox()
        Txt_MdRtuFc16ReceiveMsg = New TextBox()
        Txt_MdRtuFc16SendMsg = New TextBox()
        CheckBox23 = New CheckBox()
        Btn_MdRtuFc16Write = New Button()
        Lbl_MdRtuFc16RecordTimesCurrently = New Label()
        Label210 = New Label()
        Lbl_MdRtuFc16Qty = New Label()
        Lbl_MdRtuFc16Address = New Label()
        Lbl_MdRtuFc16Function = New Label()
        Lbl_MdRtuFc16Station = New Label()
        Txt_RtuFc16Function = New TextBox()
        Btn_MdRtuFc16ClearDgv = New Button()
        CheckBox24 = New CheckBox()
        Dgv_MdRtuFc16 = New DataGridView()
        TabPage_FPReadDT = New TabPage()
        GpBox_MdRtuFc08 = New GroupBox()
        NmrUD_MdRtuFc08Station = New NumericUpDown()
        Lbl_MdRtuFc08Function = New Label()
        Lbl_MdRtuFc08Station = New Label()
        Txt_MdRtuFc08Function = New TextBox()
        NmrUD_MdRtuFc08Address = New NumericUpDown()
        Lbl_MdRtuFc08Address = New Label()
        NmrUD_MdRtuFc08SetValue = New NumericUpDown()
        Btn_MdRtuFc08Write = New Button()
        Lbl_MdRtuFc08SetValue = New Label()
        Lbl_RtuFc08ErrorMsg = New Label()
        Txt_MdRtuFc08ErrorMsg = New TextBox()
        Lbl_MdRtuFc08ReceiveMsg = New Label()
        Txt_MdRtuFc08ReceiveMsg = New TextBox()
        Lbl_RtuFc08SendMsg = New Label()
        Txt_MdRtuFc08SendMsg = New TextBox()
        TabPage_FPReadDT90000 = New TabPage()
        GroupBox_Setup = New GroupBox()
        Label_MitsubishiFX = New Label()
        Label_Baud = New Label()
        CmbDataBit = New ComboBox()
        BtnOpenComport = New Button()
        CmbStopBit = New ComboBox()
        BtnCloseComport = New Button()
        Btn_refresh_comport = New Button()
        Label_DataBit = New Label()
        CmbBaud = New ComboBox()
        CmbCOM = New ComboBox()
        Label_StopBit = New Label()
        CmbParity = New ComboBox()
        Label14 = New Label()
        Label1_select = New Label()
        Txt_PcHaveComPort = New TextBox()
        TabPage_Specification = New TabPage()
        TextBox1 = New TextBox()
        TabPage_ComportAllMode = New TabPage()
        GroupBox_All_mode = New GroupBox()
        GroupBox_SendTime = New GroupBox()
        NumericUpDown_continue_time_allmode = New NumericUpDown()
        Label_continus_send_allmode = New Label()
        GroupBox_send_ModbusAsscii = New GroupBox()
        Button_LRC_cal_allmode = New Button()
        Label_num3_allmode = New Label()
        Label_num2_allmode = New Label()
        Label_num1_allmode = New Label()
        Label_LRC_ok_allmode = New Label()
        Label_num0_allmode = New Label()
        TextBox_send_ModbusAscii_allmode = New TextBox()
        Button_SendModbusAscii_allmode = New Button()
        CheckBox_continue_SendAscii_allmode = New CheckBox()
        GroupBox_3_ModbusRTU = New GroupBox()
        Button_CRC_cal_allmode = New Button()
        Text_send_modbusRTU_allmode = New TextBox()
        CheckBox_continue_SendRTU_allmode = New CheckBox()
        Button_SendModbusRTU_allmode = New Button()
        label_crc_16_byte_allmode = New Label()
        Label_CRC_16_L_allmode = New Label()
        Label_CRC_16_H_contrary_allmode = New Label()
        Label_CRC_16_H_allmode = New Label()
        Label_crc_ok_allmode = New Label()
        Label_CRC_16_L_contrary_allmode = New Label()
        GroupBox_2_sendHEX = New GroupBox()
        TxtSend_HEX = New TextBox()
        BtnSend_Hex = New Button()
        CheckBox_continue_SendHEX_allmode = New CheckBox()
        GroupBox_RS232_Pin_Detect = New GroupBox()
        Label17 = New Label()
        PicOFFF = New PictureBox()
        Label_DTR = New Label()
        PicONN = New PictureBox()
        BtnDTR = New Button()
        PicOFF = New PictureBox()
        BtnRTS = New Button()
        PicON = New PictureBox()
        Label4 = New Label()
        PicRed = New PictureBox()
        PicDTR = New PictureBox()
        PicGreen = New PictureBox()
        PicRTS = New PictureBox()
        PicRI = New PictureBox()
        PicDCD = New PictureBox()
        Label23 = New Label()
        PicCTS = New PictureBox()
        Label22 = New Label()
        PicDSR = New PictureBox()
        Label21 = New Label()
        Label18 = New Label()
        Label20 = New Label()
        Label19 = New Label()
        GroupBox_allmode_Receive = New GroupBox()
        NumericUpDown_allmode_ClearReceive_Length = New NumericUpDown()
        Label49 = New Label()
        Label59 = New Label()
        Label60 = New Label()
        Label8 = New Label()
        TxtReceiveHex = New TextBox()
        TxtReceive = New TextBox()
        Lbl_ReceiveByte = New Label()
        BtnClearReceive = New Button()
        GroupBox_Encoding = New GroupBox()
        rbn_Default = New RadioButton()
        rbn_BigEndianUnicode = New RadioButton()
        rbn_UTF7 = New RadioButton()
        rbn_Unicode = New RadioButton()
        rbn_ASCII = New RadioButton()
        rbn_UTF32 = New RadioButton()
        rbn_UTF8 = New RadioButton()
        Timer_PinDetectComportAllmode = New Timer(components)
        Timer_continue_send_allmode = New Timer(components)
        BkWorker = New System.ComponentModel.BackgroundWorker()
        TabControl1.SuspendLayout()
        TabPage_FP.SuspendLayout()
        TabControl_FX.SuspendLayout()
        TabPage_FPReadX.SuspendLayout()
        GpBox_MdRtuFc02.SuspendLayout()
        CType(NmrUD_MdRtuFc02RecordTimes, ComponentModel.ISupportInitialize).BeginInit()
        CType(NmrUD_MdRtuFc02SamplingSec, ComponentModel.ISupportInitialize).BeginInit()
        CType(NmrUD_MdRtuFc02Qty, ComponentModel.ISupportInitialize).BeginInit()
        CType(NmrUD_MdRtuFc02Address, ComponentModel.ISupportInitialize).BeginInit()
        CType(NmrUD_MdRtuFc02Station, ComponentModel.ISupportInitialize).BeginInit()
        CType(Dgv_MdRtuFc02, ComponentModel.ISupportInitialize).BeginInit()
        TabPage_FPReadY.SuspendLayout()
        GpBox_RtuFc03.SuspendLayout()
        CType(NmrUD_MdRtuFc03RecordTimes, ComponentModel.ISupportInitialize).BeginInit()
        CType(NmrUD_MdRtuFc03SamplingSec, ComponentModel.ISupportInitialize).BeginInit()
        CType(NmrUD_MdRtuFc03Qty, ComponentModel.ISupportInitialize).BeginInit()
        CType(NmrUD_MdRtuFc03Address, ComponentModel.ISupportInitialize).BeginInit()
        CType(NmrUD_MdRtuFc03Station, ComponentModel.ISupportInitialize).BeginInit()
        CType(Dgv_MdRtuFc03, ComponentModel.ISupportInitialize).BeginInit()
        TabPage_FPReadR.SuspendLayout()
        GpBox_RtuFc01.SuspendLayout()
        CType(NmrUD_MdRtuFc01RecordTimes, ComponentModel.ISupportInitialize).BeginInit()
        CType(NmrUD_MdRtuFc01SamplingSec, ComponentModel.ISupportInitialize).BeginInit()
        CType(NmrUD_MdRtuFc01Qty, ComponentModel.ISupportInitialize).BeginInit()
        CType(NmrUD_MdRtuFc01Address, ComponentModel.ISupportInitialize).BeginInit()
        CType(NmrUD_MdRtuFc01Station, ComponentModel.ISupportInitialize).BeginInit()
        CType(Dgv_MdRtuFc01, ComponentModel.ISupportInitialize).BeginInit()
        TabPage_FPReadL.SuspendLayout()
        GpBox_RtuFc04.SuspendLayout()
        CType(NmrUD_MdRtuFc04RecordTimes, ComponentModel.ISupportInitialize).BeginInit()
        CType(NmrUD_MdRtuFc04SamplingSec, ComponentModel.ISupportInitialize).BeginInit()
        CType(NmrUD_MdRtuFc04Qty, ComponentModel.ISupportInitialize).BeginInit()
        CType(NmrUD_MdRtuFc04Address, ComponentModel.ISupportInitialize).BeginInit()
        CType(NmrUD_MdRtuFc04Station, ComponentModel.ISupportInitialize).BeginInit()
        CType(Dgv_MdRtuFc04, ComponentModel.ISupportInitialize).BeginInit()
        TabPage_FPReadTC_SV.SuspendLayout()
        GroupBox_ModbusRTU_Grid.SuspendLayout()
        CType(NmrUD_FxD_qty, ComponentModel.ISupportInitialize).BeginInit()
        CType(NmrUD_FxD_Address, ComponentModel.ISupportInitialize).BeginInit()
        GroupBox_send_hex_word_hex.SuspendLayout()
        CType(Dgv_RtuFc033, ComponentModel.ISupportInitialize).BeginInit()
        TabPage_FPReadWX.SuspendLayout()
        GpBox_RtuFc05.SuspendLayout()
        CType(NmrUD_MdRtuFc05SamplingSec, ComponentModel.ISupportInitialize).BeginInit()
        CType(NmrUD_MdRtuFc05RecordTimes, ComponentModel.ISupportInitialize).BeginInit()
        CType(NmrUD_MdRtuFc05Address, ComponentModel.ISupportInitialize).BeginInit()
        CType(NmrUD_MdRtuFc05Station, ComponentModel.ISupportInitialize).BeginInit()
        CType(Btn_MdRtuFc05, ComponentModel.ISupportInitialize).BeginInit()
        TabPage_FPReadWY.SuspendLayout()
        GpBox_RtuFc06.SuspendLayout()
        CType(NmrUD_MdRtuFc06SetValue2word, ComponentModel.ISupportInitialize).BeginInit()
        CType(NmrUD_MdRtuFc06SamplingSec, ComponentModel.ISupportInitialize).BeginInit()
        CType(NmrUD_MdRtuFc06RecordTimes, ComponentModel.ISupportInitialize).BeginInit()
        CType(NmrUD_MdRtuFc06SetValue, ComponentModel.ISupportInitialize).BeginInit()
        CType(NmrUD_MdRtuFc06Address, ComponentModel.ISupportInitialize).BeginInit()
        CType(NmrUD_MdRtuFc06Station, ComponentModel.ISupportInitialize).BeginInit()
        CType(Btn_RtuFc06, ComponentModel.ISupportInitialize).BeginInit()
        TabPage_FPReadWR.SuspendLayout()
        GroupBox1.SuspendLayout()
        CType(NmrUD_MdRtuFc15Qty, ComponentModel.ISupportInitialize).BeginInit()
        CType(NmrUD_MdRtuFc15Address, ComponentModel.ISupportInitialize).BeginInit()
        CType(NmrUD_MdRtuFc15Station, ComponentModel.ISupportInitialize).BeginInit()
        CType(Dgv_MdRtuFc15, ComponentModel.ISupportInitialize).BeginInit()
        TabPage_FPReadWL.SuspendLayout()
        GpBox_MdRtuFc16.SuspendLayout()
        CType(NmrUD_MdRtuFc16Qty, ComponentModel.ISupportInitialize).BeginInit()
        CType(NmrUD_MdRtuFc16Address, ComponentModel.ISupportInitialize).BeginInit()
        CType(NmrUD_MdRtuFc16Station, ComponentModel.ISupportInitialize).BeginInit()
        CType(Dgv_MdRtuFc16, ComponentModel.ISupportInitialize).BeginInit()
        TabPage_FPReadDT.SuspendLayout()
        GpBox_MdRtuFc08.SuspendLayout()
        CType(NmrUD_MdRtuFc08Station, ComponentModel.ISupportInitialize).BeginInit()
        CType(NmrUD_MdRtuFc08Address, ComponentModel.ISupportInitialize).BeginInit()
        CType(NmrUD_MdRtuFc08SetValue, ComponentModel.ISupportInitialize).BeginInit()
        GroupBox_Setup.SuspendLayout()
        TabPage_Specification.SuspendLayout()
        TabPage_ComportAllMode.SuspendLayout()
        GroupBox_All_mode.SuspendLayout()
        GroupBox_SendTime.SuspendLayout()
        CType(NumericUpDown_continue_time_allmode, ComponentModel.ISupportInitialize).BeginInit()
        GroupBox_send_ModbusAsscii.SuspendLayout()
        GroupBox_3_ModbusRTU.SuspendLayout()
        GroupBox_2_sendHEX.SuspendLayout()
        GroupBox_RS232_Pin_Detect.SuspendLayout()
        CType(PicOFFF, ComponentModel.ISupportInitialize).BeginInit()
        CType(PicONN, ComponentModel.ISupportInitialize).BeginInit()
        CType(PicOFF, ComponentModel.ISupportInitialize).BeginInit()
        CType(PicON, ComponentModel.ISupportInitialize).BeginInit()
        CType(PicRed, ComponentModel.ISupportInitialize).BeginInit()
        CType(PicDTR, ComponentModel.ISupportInitialize).BeginInit()
        CType(PicGreen, ComponentModel.ISupportInitialize).BeginInit()
        CType(PicRTS, ComponentModel.ISupportInitialize).BeginInit()
        CType(PicRI, ComponentModel.ISupportInitialize).BeginInit()
        CType(PicDCD, ComponentModel.ISupportInitialize).BeginInit()
        CType(PicCTS, ComponentModel.ISupportInitialize).BeginInit()
        CType(PicDSR, ComponentModel.ISupportInitialize).BeginInit()
        GroupBox_allmode_Receive.SuspendLayout()
        CType(NumericUpDown_allmode_ClearReceive_Length, ComponentModel.ISupportInitialize).BeginInit()
        GroupBox_Encoding.SuspendLayout()
        SuspendLayout()
        ' 
        ' TabControl1
        ' 
        TabControl1.Controls.Add(TabPage_FP)
        TabControl1.Controls.Add(TabPage_Specification)
        TabControl1.Controls.Add(TabPage_ComportAllMode)
        TabControl1.Location = New Point(0, 0)
        TabControl1.Name = "TabControl1"
        TabControl1.SelectedIndex = 0
        TabControl1.Size = New Size(1234, 832)
        TabControl1.TabIndex = 2
        ' 
        ' TabPage_FP
        ' 
        TabPage_FP.BackColor = SystemColors.Control
        TabPage_FP.Controls.Add(TabControl_FX)
        TabPage_FP.Controls.Add(GroupBox_Setup)
        TabPage_FP.Controls.Add(Txt_PcHaveComPort)
        TabPage_FP.Controls.Add(Btn_refresh_comport)
        TabPage_FP.Location = New Point(4, 26)
        TabPage_FP.Name = "TabPage_FP"
        TabPage_FP.Padding = New Padding(3)
        TabPage_FP.Size = New Size(1226, 802)
        TabPage_FP.TabIndex = 1
        TabPage_FP.Text = "Panasonic  FP     "
        ' 
        ' TabControl_FX
        ' 
        TabControl_FX.Controls.Add(TabPage_FPReadX)
        TabControl_FX.Controls.Add(TabPage_FPReadY)
        TabControl_FX.Controls.Add(TabPage_FPReadR)
        TabControl_FX.Controls.Add(TabPage_FPReadL)
        TabControl_FX.Controls.Add(TabPage_FPReadTC_SV)
        TabControl_FX.Controls.Add(TabPage_FPReadTC_EV)
        TabControl_FX.Controls.Add(TabPage_FPReadR9000)
        TabControl_FX.Controls.Add(TabPage1)
        TabControl_FX.Controls.Add(TabPage_FPReadWX)
        TabControl_FX.Controls.Add(TabPage_FPReadWY)
        TabControl_FX.Controls.Add(TabPage_FPReadWR)
        TabControl_FX.Controls.Add(TabPage_FPReadWL)
        TabControl_FX.Controls.Add(TabPage_FPReadDT)
        TabControl_FX.Controls.Add(TabPage_FPReadDT90000)
        TabControl_FX.Location = New Point(18, 115)
        TabControl_FX.Name = "TabControl_FX"
        TabControl_FX.SelectedIndex = 0
        TabControl_FX.Size = New Size(1160, 610)
        TabControl_FX.TabIndex = 76
        ' 
        ' TabPage_FPReadX
        ' 
        TabPage_FPReadX.BackColor = Color.FromArgb(CByte(255), CByte(224), CByte(192))
        TabPage_FPReadX.Controls.Add(GpBox_MdRtuFc02)
        TabPage_FPReadX.Location = New Point(4, 26)
        TabPage_FPReadX.Name = "TabPage_FPReadX"
        TabPage_FPReadX.Size = New Size(1152, 580)
        TabPage_FPReadX.TabIndex = 2
        TabPage_FPReadX.Text = "Read   X   "
        ' 
        ' GpBox_MdRtuFc02
        ' 
        GpBox_MdRtuFc02.BackColor = SystemColors.Control
        GpBox_MdRtuFc02.Controls.Add(NmrUD_MdRtuFc02RecordTimes)
        GpBox_MdRtuFc02.Controls.Add(CkBox_MdRtuFc02AutoSaveCsv)
        GpBox_MdRtuFc02.Controls.Add(RdBtn_MdRtuFc02Down)
        GpBox_MdRtuFc02.Controls.Add(RdBtn_MdRtuFc02Up)
        GpBox_MdRtuFc02.Controls.Add(Lbl_MdRtuFc02SamplingSec)
        GpBox_MdRtuFc02.Controls.Add(NmrUD_MdRtuFc02SamplingSec)
        GpBox_MdRtuFc02.Controls.Add(Txt_MdRtuFc02SaveFileName)
        GpBox_MdRtuFc02.Controls.Add(Btn_MdRtuFc02SaveCsv)
        GpBox_MdRtuFc02.Controls.Add(NmrUD_MdRtuFc02Qty)
        GpBox_MdRtuFc02.Controls.Add(NmrUD_MdRtuFc02Address)
        GpBox_MdRtuFc02.Controls.Add(NmrUD_MdRtuFc02Station)
        GpBox_MdRtuFc02.Controls.Add(Txt_MdRtuFc02Result1)
        GpBox_MdRtuFc02.Controls.Add(Txt_MdRtuFc02ReceiMsg)
        GpBox_MdRtuFc02.Controls.Add(Txt_MdRtuFc02SendMsg)
        GpBox_MdRtuFc02.Controls.Add(CkBox_MdRtuFc02Active)
        GpBox_MdRtuFc02.Controls.Add(Btn_MdRtuFc02Read)
        GpBox_MdRtuFc02.Controls.Add(Lbl_MdRtuFc02RecordTimesCurrently)
        GpBox_MdRtuFc02.Controls.Add(Lbl_MdRtuFc02RecordTimes)
        GpBox_MdRtuFc02.Controls.Add(Lbl_MdRtuFc02Qty)
        GpBox_MdRtuFc02.Controls.Add(Lbl_MdRtuFc02Address)
        GpBox_MdRtuFc02.Controls.Add(Lbl_MdRtuFc02Function)
        GpBox_MdRtuFc02.Controls.Add(Lbl_MdRtuFc02Station)
        GpBox_MdRtuFc02.Controls.Add(Txt_MdRtuFc02Function)
        GpBox_MdRtuFc02.Controls.Add(Btn_MdRtuFc02ClearDgv)
        GpBox_MdRtuFc02.Controls.Add(Dgv_MdRtuFc02)
        GpBox_MdRtuFc02.Controls.Add(CkBox_MdRtuFc02Log)
        GpBox_MdRtuFc02.Location = New Point(15, 15)
        GpBox_MdRtuFc02.Name = "GpBox_MdRtuFc02"
        GpBox_MdRtuFc02.Size = New Size(1125, 550)
        GpBox_MdRtuFc02.TabIndex = 72
        GpBox_MdRtuFc02.TabStop = False
        GpBox_MdRtuFc02.Text = "02 Read Input Status.."
        ' 
        ' NmrUD_MdRtuFc02RecordTimes
        ' 
        NmrUD_MdRtuFc02RecordTimes.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        NmrUD_MdRtuFc02RecordTimes.Location = New Point(15, 275)
        NmrUD_MdRtuFc02RecordTimes.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        NmrUD_MdRtuFc02RecordTimes.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        NmrUD_MdRtuFc02RecordTimes.Name = "NmrUD_MdRtuFc02RecordTimes"
        NmrUD_MdRtuFc02RecordTimes.Size = New Size(75, 26)
        NmrUD_MdRtuFc02RecordTimes.TabIndex = 150
        NmrUD_MdRtuFc02RecordTimes.TextAlign = HorizontalAlignment.Right
        NmrUD_MdRtuFc02RecordTimes.Value = New Decimal(New Integer() {60, 0, 0, 0})
        ' 
        ' CkBox_MdRtuFc02AutoSaveCsv
        ' 
        CkBox_MdRtuFc02AutoSaveCsv.AutoSize = True
        CkBox_MdRtuFc02AutoSaveCsv.BackColor = Color.Silver
        CkBox_MdRtuFc02AutoSaveCsv.Location = New Point(380, 440)
        CkBox_MdRtuFc02AutoSaveCsv.Name = "CkBox_MdRtuFc02AutoSaveCsv"
        CkBox_MdRtuFc02AutoSaveCsv.Size = New Size(91, 20)
        CkBox_MdRtuFc02AutoSaveCsv.TabIndex = 149
        CkBox_MdRtuFc02AutoSaveCsv.Text = "自動存檔"
        CkBox_MdRtuFc02AutoSaveCsv.UseVisualStyleBackColor = False
        ' 
        ' RdBtn_MdRtuFc02Down
        ' 
        RdBtn_MdRtuFc02Down.AutoSize = True
        RdBtn_MdRtuFc02Down.BackColor = SystemColors.Control
        RdBtn_MdRtuFc02Down.Checked = True
        RdBtn_MdRtuFc02Down.Location = New Point(15, 410)
        RdBtn_MdRtuFc02Down.Name = "RdBtn_MdRtuFc02Down"
        RdBtn_MdRtuFc02Down.Size = New Size(94, 20)
        RdBtn_MdRtuFc02Down.TabIndex = 148
        RdBtn_MdRtuFc02Down.TabStop = True
        RdBtn_MdRtuFc02Down.Text = "最新 置底"
        RdBtn_MdRtuFc02Down.UseVisualStyleBackColor = False
        ' 
        ' RdBtn_MdRtuFc02Up
        ' 
        RdBtn_MdRtuFc02Up.AutoSize = True
        RdBtn_MdRtuFc02Up.BackColor = SystemColors.Control
        RdBtn_MdRtuFc02Up.Location = New Point(15, 100)
        RdBtn_MdRtuFc02Up.Name = "RdBtn_MdRtuFc02Up"
        RdBtn_MdRtuFc02Up.Size = New Size(94, 20)
        RdBtn_MdRtuFc02Up.TabIndex = 147
        RdBtn_MdRtuFc02Up.Text = "最新 置頂"
        RdBtn_MdRtuFc02Up.UseVisualStyleBackColor = False
        ' 
        ' Lbl_MdRtuFc02SamplingSec
        ' 
        Lbl_MdRtuFc02SamplingSec.AutoSize = True
        Lbl_MdRtuFc02SamplingSec.BackColor = Color.FromArgb(CByte(255), CByte(224), CByte(192))
        Lbl_MdRtuFc02SamplingSec.Location = New Point(15, 325)
        Lbl_MdRtuFc02SamplingSec.Name = "Lbl_MdRtuFc02SamplingSec"
        Lbl_MdRtuFc02SamplingSec.Size = New Size(76, 16)
        Lbl_MdRtuFc02SamplingSec.TabIndex = 146
        Lbl_MdRtuFc02SamplingSec.Text = "間隔 秒數"
        Lbl_MdRtuFc02SamplingSec.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' NmrUD_MdRtuFc02SamplingSec
        ' 
        NmrUD_MdRtuFc02SamplingSec.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        NmrUD_MdRtuFc02SamplingSec.Location = New Point(15, 350)
        NmrUD_MdRtuFc02SamplingSec.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        NmrUD_MdRtuFc02SamplingSec.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        NmrUD_MdRtuFc02SamplingSec.Name = "NmrUD_MdRtuFc02SamplingSec"
        NmrUD_MdRtuFc02SamplingSec.Size = New Size(75, 26)
        NmrUD_MdRtuFc02SamplingSec.TabIndex = 145
        NmrUD_MdRtuFc02SamplingSec.TextAlign = HorizontalAlignment.Right
        NmrUD_MdRtuFc02SamplingSec.Value = New Decimal(New Integer() {1, 0, 0, 0})
        ' 
        ' Txt_MdRtuFc02SaveFileName
        ' 
        Txt_MdRtuFc02SaveFileName.Font = New Font("新細明體", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Txt_MdRtuFc02SaveFileName.Location = New Point(480, 440)
        Txt_MdRtuFc02SaveFileName.Name = "Txt_MdRtuFc02SaveFileName"
        Txt_MdRtuFc02SaveFileName.ReadOnly = True
        Txt_MdRtuFc02SaveFileName.Size = New Size(380, 27)
        Txt_MdRtuFc02SaveFileName.TabIndex = 128
        Txt_MdRtuFc02SaveFileName.Text = "RTU_FC02_YYYYMMDD_hhmmss.CSV"
        ' 
        ' Btn_MdRtuFc02SaveCsv
        ' 
        Btn_MdRtuFc02SaveCsv.Font = New Font("新細明體", 12F)
        Btn_MdRtuFc02SaveCsv.Location = New Point(880, 440)
        Btn_MdRtuFc02SaveCsv.Name = "Btn_MdRtuFc02SaveCsv"
        Btn_MdRtuFc02SaveCsv.Size = New Size(100, 30)
        Btn_MdRtuFc02SaveCsv.TabIndex = 127
        Btn_MdRtuFc02SaveCsv.Text = "Save to CSV"
        Btn_MdRtuFc02SaveCsv.UseVisualStyleBackColor = True
        ' 
        ' NmrUD_MdRtuFc02Qty
        ' 
        NmrUD_MdRtuFc02Qty.Font = New Font("新細明體", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(136))
        NmrUD_MdRtuFc02Qty.Location = New Point(450, 50)
        NmrUD_MdRtuFc02Qty.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        NmrUD_MdRtuFc02Qty.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        NmrUD_MdRtuFc02Qty.Name = "NmrUD_MdRtuFc02Qty"
        NmrUD_MdRtuFc02Qty.Size = New Size(80, 27)
        NmrUD_MdRtuFc02Qty.TabIndex = 100
        NmrUD_MdRtuFc02Qty.TextAlign = HorizontalAlignment.Right
        NmrUD_MdRtuFc02Qty.Value = New Decimal(New Integer() {1, 0, 0, 0})
        ' 
        ' NmrUD_MdRtuFc02Address
        ' 
        NmrUD_MdRtuFc02Address.Font = New Font("新細明體", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(136))
        NmrUD_MdRtuFc02Address.Hexadecimal = True
        NmrUD_MdRtuFc02Address.Location = New Point(350, 50)
        NmrUD_MdRtuFc02Address.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        NmrUD_MdRtuFc02Address.Name = "NmrUD_MdRtuFc02Address"
        NmrUD_MdRtuFc02Address.Size = New Size(80, 27)
        NmrUD_MdRtuFc02Address.TabIndex = 99
        NmrUD_MdRtuFc02Address.TextAlign = HorizontalAlignment.Right
        ' 
        ' NmrUD_MdRtuFc02Station
        ' 
        NmrUD_MdRtuFc02Station.Font = New Font("新細明體", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(136))
        NmrUD_MdRtuFc02Station.Location = New Point(150, 50)
        NmrUD_MdRtuFc02Station.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        NmrUD_MdRtuFc02Station.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        NmrUD_MdRtuFc02Station.Name = "NmrUD_MdRtuFc02Station"
        NmrUD_MdRtuFc02Station.Size = New Size(80, 27)
        NmrUD_MdRtuFc02Station.TabIndex = 98
        NmrUD_MdRtuFc02Station.TextAlign = HorizontalAlignment.Right
        NmrUD_MdRtuFc02Station.Value = New Decimal(New Integer() {1, 0, 0, 0})
        ' 
        ' Txt_MdRtuFc02Result1
        ' 
        Txt_MdRtuFc02Result1.Font = New Font("Inconsolata", 14.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Txt_MdRtuFc02Result1.Location = New Point(978, 30)
        Txt_MdRtuFc02Result1.Multiline = True
        Txt_MdRtuFc02Result1.Name = "Txt_MdRtuFc02Result1"
        Txt_MdRtuFc02Result1.ReadOnly = True
        Txt_MdRtuFc02Result1.Size = New Size(110, 152)
        Txt_MdRtuFc02Result1.TabIndex = 95
        Txt_MdRtuFc02Result1.Visible = False
        ' 
        ' Txt_MdRtuFc02ReceiMsg
        ' 
        Txt_MdRtuFc02ReceiMsg.Font = New Font("Arial", 14.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Txt_MdRtuFc02ReceiMsg.Location = New Point(120, 507)
        Txt_MdRtuFc02ReceiMsg.Name = "Txt_MdRtuFc02ReceiMsg"
        Txt_MdRtuFc02ReceiMsg.ReadOnly = True
        Txt_MdRtuFc02ReceiMsg.Size = New Size(900, 29)
        Txt_MdRtuFc02ReceiMsg.TabIndex = 94
        ' 
        ' Txt_MdRtuFc02SendMsg
        ' 
        Txt_MdRtuFc02SendMsg.Font = New Font("Arial", 14.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Txt_MdRtuFc02SendMsg.Location = New Point(120, 480)
        Txt_MdRtuFc02SendMsg.Name = "Txt_MdRtuFc02SendMsg"
        Txt_MdRtuFc02SendMsg.ReadOnly = True
        Txt_MdRtuFc02SendMsg.Size = New Size(900, 29)
        Txt_MdRtuFc02SendMsg.TabIndex = 93
        ' 
        ' CkBox_MdRtuFc02Active
        ' 
        CkBox_MdRtuFc02Active.AutoSize = True
        CkBox_MdRtuFc02Active.BackColor = Color.Silver
        CkBox_MdRtuFc02Active.Location = New Point(15, 150)
        CkBox_MdRtuFc02Active.Name = "CkBox_MdRtuFc02Active"
        CkBox_MdRtuFc02Active.Size = New Size(95, 20)
        CkBox_MdRtuFc02Active.TabIndex = 92
        CkBox_MdRtuFc02Active.Text = "連續         "
        CkBox_MdRtuFc02Active.UseVisualStyleBackColor = False
        ' 
        ' Btn_MdRtuFc02Read
        ' 
        Btn_MdRtuFc02Read.Font = New Font("新細明體", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(136))
        Btn_MdRtuFc02Read.Location = New Point(550, 50)
        Btn_MdRtuFc02Read.Name = "Btn_MdRtuFc02Read"
        Btn_MdRtuFc02Read.Size = New Size(80, 26)
        Btn_MdRtuFc02Read.TabIndex = 91
        Btn_MdRtuFc02Read.Text = "讀取資料"
        Btn_MdRtuFc02Read.UseVisualStyleBackColor = True
        ' 
        ' Lbl_MdRtuFc02RecordTimesCurrently
        ' 
        Lbl_MdRtuFc02RecordTimesCurrently.AutoSize = True
        Lbl_MdRtuFc02RecordTimesCurrently.BackColor = Color.FromArgb(CByte(255), CByte(224), CByte(192))
        Lbl_MdRtuFc02RecordTimesCurrently.Location = New Point(1038, 513)
        Lbl_MdRtuFc02RecordTimesCurrently.Name = "Lbl_MdRtuFc02RecordTimesCurrently"
        Lbl_MdRtuFc02RecordTimesCurrently.Size = New Size(72, 16)
        Lbl_MdRtuFc02RecordTimesCurrently.TabIndex = 90
        Lbl_MdRtuFc02RecordTimesCurrently.Text = "目前次數"
        Lbl_MdRtuFc02RecordTimesCurrently.TextAlign = ContentAlignment.MiddleLeft
        Lbl_MdRtuFc02RecordTimesCurrently.Visible = False
        ' 
        ' Lbl_MdRtuFc02RecordTimes
        ' 
        Lbl_MdRtuFc02RecordTimes.AutoSize = True
        Lbl_MdRtuFc02RecordTimes.BackColor = Color.FromArgb(CByte(255), CByte(224), CByte(192))
        Lbl_MdRtuFc02RecordTimes.Location = New Point(15, 250)
        Lbl_MdRtuFc02RecordTimes.Name = "Lbl_MdRtuFc02RecordTimes"
        Lbl_MdRtuFc02RecordTimes.Size = New Size(76, 16)
        Lbl_MdRtuFc02RecordTimes.TabIndex = 88
        Lbl_MdRtuFc02RecordTimes.Text = "連續 次數"
        Lbl_MdRtuFc02RecordTimes.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Lbl_MdRtuFc02Qty
        ' 
        Lbl_MdRtuFc02Qty.AutoSize = True
        Lbl_MdRtuFc02Qty.BackColor = Color.FromArgb(CByte(255), CByte(224), CByte(192))
        Lbl_MdRtuFc02Qty.Location = New Point(450, 30)
        Lbl_MdRtuFc02Qty.Name = "Lbl_MdRtuFc02Qty"
        Lbl_MdRtuFc02Qty.Size = New Size(72, 16)
        Lbl_MdRtuFc02Qty.TabIndex = 83
        Lbl_MdRtuFc02Qty.Text = "接收數量"
        Lbl_MdRtuFc02Qty.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Lbl_MdRtuFc02Address
        ' 
        Lbl_MdRtuFc02Address.AutoSize = True
        Lbl_MdRtuFc02Address.BackColor = Color.FromArgb(CByte(255), CByte(224), CByte(192))
        Lbl_MdRtuFc02Address.Location = New Point(350, 30)
        Lbl_MdRtuFc02Address.Name = "Lbl_MdRtuFc02Address"
        Lbl_MdRtuFc02Address.Size = New Size(40, 16)
        Lbl_MdRtuFc02Address.TabIndex = 82
        Lbl_MdRtuFc02Address.Text = "位址"
        Lbl_MdRtuFc02Address.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Lbl_MdRtuFc02Function
        ' 
        Lbl_MdRtuFc02Function.AutoSize = True
        Lbl_MdRtuFc02Function.BackColor = Color.FromArgb(CByte(255), CByte(224), CByte(192))
        Lbl_MdRtuFc02Function.Location = New Point(250, 30)
        Lbl_MdRtuFc02Function.Name = "Lbl_MdRtuFc02Function"
        Lbl_MdRtuFc02Function.Size = New Size(40, 16)
        Lbl_MdRtuFc02Function.TabIndex = 81
        Lbl_MdRtuFc02Function.Text = "功能"
        Lbl_MdRtuFc02Function.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Lbl_MdRtuFc02Station
        ' 
        Lbl_MdRtuFc02Station.AutoSize = True
        Lbl_MdRtuFc02Station.BackColor = Color.FromArgb(CByte(255), CByte(224), CByte(192))
        Lbl_MdRtuFc02Station.Location = New Point(150, 30)
        Lbl_MdRtuFc02Station.Name = "Lbl_MdRtuFc02Station"
        Lbl_MdRtuFc02Station.Size = New Size(40, 16)
        Lbl_MdRtuFc02Station.TabIndex = 80
        Lbl_MdRtuFc02Station.Text = "站號"
        Lbl_MdRtuFc02Station.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Txt_MdRtuFc02Function
        ' 
        Txt_MdRtuFc02Function.Font = New Font("新細明體", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(136))
        Txt_MdRtuFc02Function.Location = New Point(250, 50)
        Txt_MdRtuFc02Function.Name = "Txt_MdRtuFc02Function"
        Txt_MdRtuFc02Function.ReadOnly = True
        Txt_MdRtuFc02Function.Size = New Size(80, 27)
        Txt_MdRtuFc02Function.TabIndex = 75
        Txt_MdRtuFc02Function.Text = "02"
        Txt_MdRtuFc02Function.TextAlign = HorizontalAlignment.Right
        ' 
        ' Btn_MdRtuFc02ClearDgv
        ' 
        Btn_MdRtuFc02ClearDgv.Font = New Font("新細明體", 12F)
        Btn_MdRtuFc02ClearDgv.Location = New Point(1000, 440)
        Btn_MdRtuFc02ClearDgv.Name = "Btn_MdRtuFc02ClearDgv"
        Btn_MdRtuFc02ClearDgv.Size = New Size(114, 30)
        Btn_MdRtuFc02ClearDgv.TabIndex = 71
        Btn_MdRtuFc02ClearDgv.Text = "清除表格紀錄"
        Btn_MdRtuFc02ClearDgv.UseVisualStyleBackColor = True
        ' 
        ' Dgv_MdRtuFc02
        ' 
        DataGridViewCellStyle43.Alignment = DataGridViewContentAlignment.MiddleRight
        Dgv_MdRtuFc02.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle43
        Dgv_MdRtuFc02.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle44.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle44.BackColor = SystemColors.Window
        DataGridViewCellStyle44.Font = New Font("新細明體", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(136))
        DataGridViewCellStyle44.ForeColor = SystemColors.ControlText
        DataGridViewCellStyle44.SelectionBackColor = SystemColors.Highlight
        DataGridViewCellStyle44.SelectionForeColor = SystemColors.HighlightText
        DataGridViewCellStyle44.WrapMode = DataGridViewTriState.[False]
        Dgv_MdRtuFc02.DefaultCellStyle = DataGridViewCellStyle44
        Dgv_MdRtuFc02.Location = New Point(120, 100)
        Dgv_MdRtuFc02.Name = "Dgv_MdRtuFc02"
        Dgv_MdRtuFc02.RowTemplate.Height = 24
        Dgv_MdRtuFc02.Size = New Size(990, 330)
        Dgv_MdRtuFc02.TabIndex = 70
        ' 
        ' CkBox_MdRtuFc02Log
        ' 
        CkBox_MdRtuFc02Log.AutoSize = True
        CkBox_MdRtuFc02Log.BackColor = Color.Silver
        CkBox_MdRtuFc02Log.Location = New Point(15, 175)
        CkBox_MdRtuFc02Log.Name = "CkBox_MdRtuFc02Log"
        CkBox_MdRtuFc02Log.Size = New Size(95, 20)

        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub

End Class
