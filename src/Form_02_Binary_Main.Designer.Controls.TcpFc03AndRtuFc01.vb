Partial Class Form_02_Binary_Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each Friend WithEvents field is reachable from anywhere in the assembly and can have its
    ''' events bound with a Handles clause; declaring it creates no control, so it stays Nothing
    ''' until an instance is assigned.
    ''' </summary>
    Friend WithEvents Lbl_MdTcpFc03RecordTimesCurrently As Label
    Friend WithEvents Lbl_MdTcpFc03RecordTimes As Label
    Friend WithEvents CkBox_MdTcpFc03Log As CheckBox
    Friend WithEvents Btn_MdTcpFc03ClearDgv As Button
    Friend WithEvents Txt_MdTcpFc03Result3 As TextBox
    Friend WithEvents Txt_MdTcpFc03Result2 As TextBox
    Friend WithEvents Txt_MdTcpFc03Result1 As TextBox
    ''' <summary>
    ''' Reassigning a WithEvents field moves any Handles-bound handlers from the old control to the
    ''' new one.
    ''' </summary>
    Friend WithEvents Dgv_MdTcpFc03 As DataGridView
    Friend WithEvents Txt_MdTcpFc03ReceiveMsg As TextBox
    Friend WithEvents Txt_MdTcpFc03SendMSg As TextBox
    Friend WithEvents Btn_MdTcpFc03Read As Button
    Friend WithEvents Lbl_MdTcpFc03ReceiveMsg As Label
    Friend WithEvents Lbl_MdTcpFc03SendMsg As Label
    ''' <summary>
    ''' The address and quantity NumericUpDown fields come in pairs for each of function codes 01
    ''' through 04, declared in no fixed order.
    ''' </summary>
    Friend WithEvents NmrUD_MdTcpFc02Address As NumericUpDown
    Friend WithEvents NmrUD_MdTcpFc02Qty As NumericUpDown
    Friend WithEvents NmrUD_MdTcpFc01Qty As NumericUpDown
    Friend WithEvents NmrUD_MdTcpFc01Address As NumericUpDown
    Friend WithEvents NmrUD_MdTcpFc04Qty As NumericUpDown
    Friend WithEvents NmrUD_MdTcpFc04Address As NumericUpDown
    Friend WithEvents NmrUD_MdTcpFc03Qty As NumericUpDown
    Friend WithEvents NmrUD_MdTcpFc03Address As NumericUpDown
    Friend WithEvents Txt_ShowIPV4 As TextBox
    Friend WithEvents Txt_showIP As TextBox
    Friend WithEvents Txt_ShowAllIP As TextBox
    Friend WithEvents Txt_ShowMac As TextBox
    ''' <summary>
    ''' There is one record-times counter for each of function codes 01 to 04.
    ''' </summary>
    Friend WithEvents NmrUD_MdTcpFc01RecordTimes As NumericUpDown
    Friend WithEvents NmrUD_MdTcpFc02RecordTimes As NumericUpDown
    Friend WithEvents NmrUD_MdTcpFc03RecordTimes As NumericUpDown
    Friend WithEvents NmrUD_MdTcpFc04RecordTimes As NumericUpDown
    Friend WithEvents Timer_ModbusTcp_Fc02 As Timer
    Friend WithEvents Timer_ModbusTcp_Fc03 As Timer
    ''' <summary>
    ''' Declaring the six TabPage fields beside TabControl_Rtu does not place them on it; a page
    ''' shows only once it is added to the control's TabPages collection.
    ''' </summary>
    Friend WithEvents TabControl_Rtu As TabControl
    Friend WithEvents TabPageRTU01 As TabPage
    Friend WithEvents TabPageRTU02 As TabPage
    Friend WithEvents TabPageRTU033 As TabPage
    Friend WithEvents TabPageRTU04 As TabPage
    Friend WithEvents TabPageRTU05 As TabPage
    Friend WithEvents TabPageRTU06 As TabPage
#Region "Fc01"
    Friend WithEvents GpBox_RtuFc01 As GroupBox
    ''' <summary>
    ''' CheckBox1 and CheckBox2 sit inside the Fc01 region alongside the RTU read, clear and message
    ''' controls.
    ''' </summary>
    Friend WithEvents CheckBox1 As CheckBox
    Friend WithEvents Btn_RtuFc01Read As Button
    Friend WithEvents Label95 As Label
    Friend WithEvents Label102 As Label
    Friend WithEvents Label110 As Label
    Friend WithEvents Label111 As Label
    Friend WithEvents Label112 As Label
    Friend WithEvents Label113 As Label
    Friend WithEvents Txt_RtuFc01Function As TextBox
    Friend WithEvents Btn_RtuFc01ClearDgv As Button
    Friend WithEvents Dgv_RtuFc01 As DataGridView
    Friend WithEvents CheckBox2 As CheckBox
    Friend WithEvents txtResult_RtuFc01 As TextBox
    Friend WithEvents txtReceiMsg_RtuFc01 As TextBox
    Friend WithEvents txtSendMsg_RtuFc01 As TextBox
#End Region

    ''' <summary>
    ''' The open and close buttons, like the Fc01 station, quantity and address inputs below them,
    ''' are declared outside the Fc01 region.
    ''' </summary>
    Friend WithEvents Btn_CloseRtuCom As Button
    Friend WithEvents Btn_OpenRtuCom As Button
    Friend WithEvents NmrUD_RtuFc01Station As NumericUpDown
    Friend WithEvents NmrUD_RtuFc01Qty As NumericUpDown
    Friend WithEvents NmrUD_RtuFc01Address As NumericUpDown
    Friend WithEvents GroupBox_RTUcomSetup As GroupBox
End Class
