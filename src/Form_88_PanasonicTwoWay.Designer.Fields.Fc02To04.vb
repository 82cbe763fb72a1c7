Partial Class Form_88_PanasonicTwoWay
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declaring a field WithEvents lets any Sub in this partial class bind to it through a Handles
    ''' clause, and assigning a different control to the field moves those handlers to the new
    ''' instance.
    ''' </summary>
    Friend WithEvents NmrUD_MdTcpFc02Qty As NumericUpDown
    Friend WithEvents NmrUD_MdTcpFc02Address As NumericUpDown
    Friend WithEvents CkBox_MdTcpFc02Log As CheckBox
    Friend WithEvents Lbl_MdTcpFc02Qty As Label
    Friend WithEvents Lbl_MdTcpFc02Address As Label
    Friend WithEvents Lbl_MdTcpFc02RecordTimesCurrently As Label
    Friend WithEvents Lbl_MdTcpFc02RecordTimes As Label

    ''' <summary>
    ''' Friend access lets any code in the same assembly read or replace these controls, not only
    ''' this form.
    ''' </summary>
    Friend WithEvents CkBox_MdTcpFc02Active As CheckBox
    Friend WithEvents Btn_MdTcpFc02ClearDgv As Button
    Friend WithEvents txtResult_FC02_CRLF As TextBox
    Friend WithEvents Txt_MdTcpFc02Result As TextBox
    Friend WithEvents Dgv_MdTcpFc02 As DataGridView
    Friend WithEvents Txt_MdTcpFc02ReceiveMsg As TextBox
    Friend WithEvents Txt_MdTcpFc02SendMSg As TextBox
    Friend WithEvents Btn_MdTcpFc02Read As Button
    Friend WithEvents Lbl_MdTcpFc02ReceiveMsg As Label
    Friend WithEvents Lbl_MdTcpFc02SendMsg As Label
    ''' <summary>
    ''' Declaration order here does not set nesting: a control sits in a TabPage or GroupBox only
    ''' once it is added to that container's Controls collection.
    ''' </summary>
    Friend WithEvents TabPageTcpFc03 As TabPage
    Friend WithEvents GpBox_MdTcpFc03 As GroupBox
    Friend WithEvents CkBox_MdTcpFc03AutoSaveCsv As CheckBox
    Friend WithEvents Lbl_MdTcpFc03SamplingSec As Label
    Friend WithEvents NmrUD_MdTcpFc03SamplingSec As NumericUpDown
    ''' <summary>
    ''' RadioButtons that share a parent container are mutually exclusive by default, so checking
    ''' one clears the other only when both have the same parent.
    ''' </summary>
    Friend WithEvents RdBtn_MdTcpFc03Down As RadioButton
    Friend WithEvents RdBtn_MdTcpFc03Up As RadioButton
    Friend WithEvents Txt_MdTcpFc03SaveFileName As TextBox
    Friend WithEvents Btn_MdTcpFc03SaveCsv As Button
    ''' <summary>
    ''' NumericUpDown.Value is a Decimal, so code using it as a count or address must convert it.
    ''' </summary>
    Friend WithEvents NmrUD_MdTcpFc03RecordTimes As NumericUpDown
    Friend WithEvents NmrUD_MdTcpFc03Qty As NumericUpDown
    Friend WithEvents NmrUD_MdTcpFc03Address As NumericUpDown
    Friend WithEvents CkBox_MdTcpFc03Active As CheckBox
    Friend WithEvents Lbl_MdTcpFc03Qty As Label
    Friend WithEvents Lbl_MdTcpFc03Address As Label
    Friend WithEvents Lbl_MdTcpFc03RecordTimesCurrently As Label
    Friend WithEvents Lbl_MdTcpFc03RecordTimes As Label
    Friend WithEvents CkBox_MdTcpFc03Log As CheckBox
    Friend WithEvents Btn_MdTcpFc03ClearDgv As Button
    Friend WithEvents Txt_MdTcpFc03Result3 As TextBox
    Friend WithEvents Txt_MdTcpFc03Result2 As TextBox
    Friend WithEvents Txt_MdTcpFc03Result1 As TextBox
    Friend WithEvents Dgv_MdTcpFc03 As DataGridView
    Friend WithEvents Txt_MdTcpFc03ReceiveMsg As TextBox
    Friend WithEvents Txt_MdTcpFc03SendMSg As TextBox
    Friend WithEvents Btn_MdTcpFc03Read As Button
    Friend WithEvents Lbl_MdTcpFc03ReceiveMsg As Label
    Friend WithEvents Lbl_MdTcpFc03SendMsg As Label
    Friend WithEvents TabPageTcpFc04 As TabPage
    Friend WithEvents GpBox_MdTcpFc04 As GroupBox
    Friend WithEvents CkBox_MdTcpFc04AutoSaveCsv As CheckBox
    Friend WithEvents Lbl_MdTcpFc04SamplingSec As Label
    ''' <summary>
    ''' Unless Minimum, Maximum and DecimalPlaces are set, a NumericUpDown takes whole numbers from
    ''' 0 to 100.
    ''' </summary>
    Friend WithEvents NmrUD_MdTcpFc04SamplingSec As NumericUpDown
    Friend WithEvents RdBtn_MdTcpFc04Down As RadioButton
    Friend WithEvents RdBtn_MdTcpFc04Up As RadioButton
    Friend WithEvents Txt_MdTcpFc04SaveFileName As TextBox
End Class
