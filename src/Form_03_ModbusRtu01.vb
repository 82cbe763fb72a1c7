' Declares the fields of a designer-generated Windows Forms form class. These are the controls for
' the tabs named after function codes 04, 05 and 06, a hexadecimal address spinner for each
' function code, two language buttons, a serial port and pairs of integer counters. The controls
' are Friend WithEvents, so methods anywhere in the partial class can bind to their events with
' Handles clauses, and those bindings move to a new instance when a field is reassigned. The
' counters come paired per function code as Record_times and Record_times_Currently, and all start
' at zero when the form is created.
Imports System.IO.Ports
Imports System.Threading
Imports System.Globalization            '時間,要用資料轉換類別
Imports System.ComponentModel
Imports System.Drawing.Printing
Imports System.Drawing.Printing.PrintDocument


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Form_03_ModbusRtu01
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Container for components; no initializer is given, so it is Nothing until something assigns
    ''' it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents exposes each control within the assembly and routes its events to any
    ''' method whose Handles clause names the field, so renaming a field breaks those clauses.
    ''' </summary>
    Friend WithEvents Txt_MdRtuFc04SaveFileName As System.Windows.Forms.TextBox
    Friend WithEvents btn_MdRtuFc04SaveCsv As System.Windows.Forms.Button
    Friend WithEvents NmrUD_MdRtuFc04Qty As System.Windows.Forms.NumericUpDown
    Friend WithEvents NmrUD_MdRtuFc04Address As System.Windows.Forms.NumericUpDown
    Friend WithEvents NmrUD_MdRtuFc04Station As System.Windows.Forms.NumericUpDown
    Friend WithEvents Txt_MdRtuFc04Result1 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_RtuFc04ReceiMsg As System.Windows.Forms.TextBox
    Friend WithEvents Txt_RtuFc04SendMsg As System.Windows.Forms.TextBox
    Friend WithEvents CkBox_MdRtuFc04Active As System.Windows.Forms.CheckBox
    Friend WithEvents Btn_MdRtuFc04Read As System.Windows.Forms.Button
    Friend WithEvents Lbl_MdRtuFc04RecordTimesCurrently As System.Windows.Forms.Label
    Friend WithEvents Lbl_MdRtuFc04RecordTimes As System.Windows.Forms.Label
    Friend WithEvents Lbl_MdRtuFc04Qty As System.Windows.Forms.Label
    Friend WithEvents Lbl_MdRtuFc04Address As System.Windows.Forms.Label
    Friend WithEvents Lbl_MdRtuFc04Function As System.Windows.Forms.Label
    Friend WithEvents Lbl_MdRtuFc04Station As System.Windows.Forms.Label
    Friend WithEvents Txt_MdRtuFc04Function As System.Windows.Forms.TextBox
    Friend WithEvents Btn_MdRtuFc04ClearDgv As System.Windows.Forms.Button
    Friend WithEvents Dgv_MdRtuFc04 As System.Windows.Forms.DataGridView
    Friend WithEvents CkBox_MdRtuFc04Log As System.Windows.Forms.CheckBox
    Friend WithEvents TabPageRTU05 As System.Windows.Forms.TabPage
    Friend WithEvents GpBox_MdRtuFc05 As System.Windows.Forms.GroupBox
    Friend WithEvents CkBox_MdRtuFc05Log As System.Windows.Forms.CheckBox
    Friend WithEvents Btn_MdRtuFc05Off As System.Windows.Forms.Button
    Friend WithEvents NmrUD_MdRtuFc05RecordTimes As System.Windows.Forms.NumericUpDown
    Friend WithEvents NmrUD_MdRtuFc05Address As System.Windows.Forms.NumericUpDown
    Friend WithEvents NmrUD_MdRtuFc05Station As System.Windows.Forms.NumericUpDown
    Friend WithEvents Txt_MdRtuFc05Result As System.Windows.Forms.TextBox
    Friend WithEvents Txt_RtuFc05ReceiMsg As System.Windows.Forms.TextBox
    Friend WithEvents Txt_RtuFc05SendMsg As System.Windows.Forms.TextBox
    Friend WithEvents CkBox_MdRtuFc05Active As System.Windows.Forms.CheckBox
    Friend WithEvents Btn_MdRtuFc05On As System.Windows.Forms.Button
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents Lbl_MdRtuFc05RecordTimes As System.Windows.Forms.Label
    Friend WithEvents Lbl_MdRtuFc05OnOff As System.Windows.Forms.Label
    Friend WithEvents Lbl_MdRtuFc05Address As System.Windows.Forms.Label
    Friend WithEvents Lbl_MdRtuFc05Function As System.Windows.Forms.Label
    Friend WithEvents Lbl_MdRtuFc05Station As System.Windows.Forms.Label
    Friend WithEvents Txt_MdRtuFc05Function As System.Windows.Forms.TextBox
    Friend WithEvents Btn_MdRtuFc05ClearDgv As System.Windows.Forms.Button
    Friend WithEvents Btn_MdRtuFc05 As System.Windows.Forms.DataGridView
    Friend WithEvents TabPageRTU06 As System.Windows.Forms.TabPage
    Friend WithEvents GpBox_MdRtuFc06 As System.Windows.Forms.GroupBox
    Friend WithEvents CkBox_MdRtuFc06Active As System.Windows.Forms.CheckBox
    Friend WithEvents NmrUD_MdRtuFc06SetValue As System.Windows.Forms.NumericUpDown
    Friend WithEvents NmrUD_MdRtuFc06Address As System.Windows.Forms.NumericUpDown
    Friend WithEvents NmrUD_MdRtuFc06Station As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtResult_RtuFc06 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_RtuFc06ReceiMsg As System.Windows.Forms.TextBox
    Friend WithEvents txt_RtuFc06SendMsg As System.Windows.Forms.TextBox
    Friend WithEvents CkBox_MdRtuFc06Log As System.Windows.Forms.CheckBox
    Friend WithEvents Btn_MdRtuFc06Write As System.Windows.Forms.Button
    Friend WithEvents Label155 As System.Windows.Forms.Label
    ''' <summary>
    ''' The unqualified TextBox, Label, NumericUpDown and Button types resolve through an import
    ''' outside this file's own Imports list, which does not include System.Windows.Forms.
    ''' </summary>
    Friend WithEvents Txt_hex_low As TextBox
    Friend WithEvents Txt_hex_high As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Hex_All As TextBox
    ''' <summary>
    ''' Label and NumericUpDown pairs follow one naming pattern per function code, covering 01 to
    ''' 06, 15 and 16.
    ''' </summary>
    Friend WithEvents Lbl_MdRtuFc01AddressHex As Label
    Friend WithEvents NmrUD_MdRtuFc01AddressHex As NumericUpDown
    Friend WithEvents Lbl_MdRtuFc02AddressHex As Label
    Friend WithEvents NmrUD_MdRtuFc02AddressHex As NumericUpDown
    Friend WithEvents Lbl_MdRtuFc03AddressHex As Label
    Friend WithEvents NmrUD_MdRtuFc03AddressHex As NumericUpDown
    Friend WithEvents Lbl_MdRtuFc04AddressHex As Label
    Friend WithEvents NmrUD_MdRtuFc04AddressHex As NumericUpDown
    Friend WithEvents Lbl_MdRtuFc05AddressHex As Label
    Friend WithEvents NmrUD_MdRtuFc05AddressHex As NumericUpDown
    Friend WithEvents Lbl_MdRtuFc06AddressHex As Label
    Friend WithEvents NmrUD_MdRtuFc06AddressHex As NumericUpDown
    Friend WithEvents Lbl_MdRtuFc15AddressHex As Label
    Friend WithEvents NmrUD_MdRtuFc15AddressHex As NumericUpDown
    Friend WithEvents Lbl_MdRtuFc16AddressHex As Label
    Friend WithEvents NmrUD_MdRtuFc16AddressHex As NumericUpDown
    ''' <summary>
    ''' Two separate NumericUpDown fields hold hexadecimal set values for function code 06,
    ''' alongside the decimal NmrUD_MdRtuFc06SetValue declared above.
    ''' </summary>
    Friend WithEvents NmrUD_MdRtuFc06SetValue2wordHex As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As Label
    Friend WithEvents NmrUD_MdRtuFc06SetValueHex As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' Plain Button fields; any effect they have comes from handlers bound to their Click or other
    ''' events.
    ''' </summary>
    Friend WithEvents Btn_Chinese As Button
    Friend WithEvents Btn_English As Button

    ''' <summary>
    ''' Declared Private without WithEvents, so its events cannot be bound with Handles clauses and
    ''' need AddHandler; it is Nothing until a SerialPort instance is assigned.
    ''' </summary>
    Private RtuSerialPort As SerialPort

    ''' <summary>
    ''' Class-level Dim fields are Private and default to zero; only FC01, FC02, FC03, FC04, FC15
    ''' and FC16 get a counter pair here, and FC05 and FC06 have none.
    ''' </summary>
    Dim ModbusRtu_FC04_Record_times As Integer
    Dim ModbusRtu_FC04_Record_times_Currently As Integer

    Dim ModbusRtu_FC01_Record_times As Integer
    Dim ModbusRtu_FC01_Record_times_Currently As Integer

    Dim ModbusRtu_FC02_Record_times As Integer
    Dim ModbusRtu_FC02_Record_times_Currently As Integer

    Dim ModbusRtu_FC03_Record_times As Integer
    Dim ModbusRtu_FC03_Record_times_Currently As Integer

    ''' <summary>
    ''' Integer counters are checked for overflow by default in Visual Basic, so incrementing one
    ''' past Integer.MaxValue, 2147483647, raises OverflowException rather than wrapping.
    ''' </summary>
    Dim ModbusRtu_FC15_Record_times As Integer
    Dim ModbusRtu_FC15_Record_times_Currently As Integer

    Dim ModbusRtu_FC16_Record_times As Integer
    Dim ModbusRtu_FC16_Record_times_Currently As Integer


End Class
