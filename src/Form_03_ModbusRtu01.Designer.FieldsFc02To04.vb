Partial Class Form_03_ModbusRtu01
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents, so handlers in this class can attach through Handles clauses, and
    ''' assigning a new control to one of these fields moves those handlers onto the new instance.
    ''' </summary>
    Friend WithEvents NmrUD_MdRtuFc02Address As NumericUpDown
    Friend WithEvents NmrUD_MdRtuFc02Station As NumericUpDown
    Friend WithEvents Txt_MdRtuFc02Result1 As TextBox
    Friend WithEvents Txt_RtuFc02ReceiMsg As TextBox
    ''' <summary>
    ''' Txt_RtuFc02SendMsg and Txt_RtuFc02ReceiMsg lack the "Md" prefix the other Fc02 fields use,
    ''' so a search by prefix must cover both spellings.
    ''' </summary>
    Friend WithEvents Txt_RtuFc02SendMsg As TextBox
    Friend WithEvents CkBox_MdRtuFc02Active As CheckBox
    Friend WithEvents Btn_MdRtuFc02Read As Button
    Friend WithEvents Lbl_MdRtuFc02RecordTimesCurrently As Label
    Friend WithEvents Lbl_MdRtuFc02RecordTimes As Label
    Friend WithEvents Lbl_MdRtuFc02Qty As Label
    Friend WithEvents Lbl_MdRtuFc02Address As Label
    Friend WithEvents Lbl_MdRtuFc02Function As Label
    Friend WithEvents Lbl_MdRtuFc02Station As Label
    Friend WithEvents Txt_MdRtuFc02Function As TextBox
    Friend WithEvents Btn_MdRtuFc02ClearDgv As Button
    Friend WithEvents Dgv_MdRtuFc02 As DataGridView
    Friend WithEvents CkBox_MdRtuFc02Log As CheckBox


    '--------------------------------------------------------------- MODBUS RTU Fc=3

    Friend WithEvents TabPageRTU03 As TabPage
    Friend WithEvents GpBox_MdRtuFc03 As GroupBox
    Friend WithEvents CkBox_MdRtuFc03AutoSaveCsv As CheckBox
    ''' <summary>
    ''' Radio buttons sharing one parent container are mutually exclusive in Windows Forms, so Up
    ''' and Down stay a one-of-two choice only while both sit in the same container.
    ''' </summary>
    Friend WithEvents RdBtn_MdRtuFc03Down As RadioButton
    Friend WithEvents RdBtn_MdRtuFc03Up As RadioButton
    Friend WithEvents Lbl_MdRtuFc03SamplingSec As Label
    ''' <summary>
    ''' NumericUpDown values are Decimal, so code that uses record times or sampling seconds as
    ''' integer counts must convert them first.
    ''' </summary>
    Friend WithEvents NmrUD_MdRtuFc03RecordTimes As NumericUpDown
    Friend WithEvents NmrUD_MdRtuFc03SamplingSec As NumericUpDown
    Friend WithEvents Txt_MdRtuFc03SaveFileName As TextBox
    Friend WithEvents Btn_MdRtuFc03SaveCsv As Button
    Friend WithEvents NmrUD_MdRtuFc03Qty As NumericUpDown
    Friend WithEvents NmrUD_MdRtuFc03Address As NumericUpDown
    Friend WithEvents NmrUD_MdRtuFc03Station As NumericUpDown
    Friend WithEvents Txt_MdRtuFc03Result1 As TextBox
    ''' <summary>
    ''' As on the Fc02 page, the send and receive message boxes here drop the "Md" prefix.
    ''' </summary>
    Friend WithEvents Txt_RtuFc03ReceiMsg As TextBox
    Friend WithEvents Txt_RtuFc03SendMsg As TextBox
    Friend WithEvents CkBox_MdRtuFc03Active As CheckBox
    Friend WithEvents Btn_MdRtuFc03Read As Button
    Friend WithEvents Lbl_MdRtuFc03RecordTimesCurrently As Label
    Friend WithEvents Lbl_MdRtuFc03RecordTimes As Label
    Friend WithEvents Lbl_MdRtuFc03Qty As Label
    Friend WithEvents Lbl_MdRtuFc03Address As Label
    Friend WithEvents Lbl_MdRtuFc03Function As Label
    Friend WithEvents Lbl_MdRtuFc03Station As Label
    Friend WithEvents Txt_MdRtuFc03Function As TextBox
    Friend WithEvents Btn_MdRtuFc03ClearDgv As Button
    Friend WithEvents Dgv_MdRtuFc03 As DataGridView
    Friend WithEvents CkBox_MdRtuFc03Log As CheckBox


    '--------------------------------------------------------------- MODBUS RTU Fc=4

    Friend WithEvents TabPageRTU04 As TabPage
    ''' <summary>
    ''' The Fc04 fields repeat the Fc03 record, sampling, auto-save and direction controls under the
    ''' same naming scheme, and the same Decimal and radio-button rules apply.
    ''' </summary>
    Friend WithEvents GpBox_MdRtuFc04 As GroupBox
    Friend WithEvents NmrUD_MdRtuFc04RecordTimes As NumericUpDown
    Friend WithEvents CkBox_MdRtuFc04AutoSaveCsv As CheckBox
    Friend WithEvents RdBtn_MdRtuFc04Down As RadioButton
    Friend WithEvents RdBtn_MdRtuFc04Up As RadioButton
    Friend WithEvents Lbl_MdRtuFc04SamplingSec As Label
    Friend WithEvents NmrUD_MdRtuFc04SamplingSec As NumericUpDown
End Class
