' Declares the controls of a Windows Forms screen for Modbus ASCII messages, plus the frame
' delimiter characters, one serial port reference and per-function-code counters shared across
' this partial class.
Imports System.IO.Ports
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form_04_ModbusAscii01
    Inherits System.Windows.Forms.Form

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Controls with the MdAsciiFc15 prefix group the inputs, messages and grid for FC15;
    ''' WithEvents lets handlers attach through Handles clauses.
    ''' </summary>
    Friend WithEvents NmrUD_MdAsciiFc15Station As NumericUpDown
    Friend WithEvents Txt_MdAsciiFc15ReceiveMsg As TextBox
    Friend WithEvents Txt_MdAsciiFc15SendMsg As TextBox
    Friend WithEvents CheckBox3 As CheckBox
    Friend WithEvents Btn_MdAsciiFc15Write As Button
    Friend WithEvents Lbl_MdAsciiFc15RecordTimesCurrently As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Lbl_MdAsciiFc15Qty As Label
    Friend WithEvents Lbl_MdAsciiFc15Address As Label
    Friend WithEvents Lbl_MdAsciiFc15Function As Label
    Friend WithEvents Lbl_MdAsciiFc15Station As Label
    Friend WithEvents Txt_MdAsciiFc15Function As TextBox
    Friend WithEvents Btn_MdAsciiFc15ClearDgv As Button
    Friend WithEvents CheckBox4 As CheckBox
    Friend WithEvents Dgv_MdAsciiFc15 As DataGridView
    Friend WithEvents Txt_MdAsciiFc15ResultMsg As TextBox
    Friend WithEvents Btn_refresh_comport As Button
    Friend WithEvents Txt_PcHaveComPort As TextBox
    Friend WithEvents Btn_Chinese As Button
    Friend WithEvents Btn_English As Button

    ''' <summary>
    ''' A Modbus ASCII frame starts with a colon and ends with CR then LF.
    ''' </summary>
    Private Const Header As Char = ":"c
    Private Const CR As Char = ChrW(13)  '回車
    Private Const LF As Char = ChrW(10)  '換行

    ''' <summary>
    ''' Declared without New, so it stays Nothing until assigned; using its members before then
    ''' throws NullReferenceException.
    ''' </summary>
    Private AsciiSerialPort As SerialPort

    ''' <summary>
    ''' Integer fields start at 0; FC01, FC02, FC03, FC04, FC15 and FC16 each have a separate pair,
    ''' so changing one pair leaves the others untouched.
    ''' </summary>
    Private ModbusAscii_FC01_Record_times As Integer
    Private ModbusAscii_FC01_Record_times_Currently As Integer
    Private ModbusAscii_FC02_Record_times As Integer
    Private ModbusAscii_FC02_Record_times_Currently As Integer
    Private ModbusAscii_FC03_Record_times As Integer
    Private ModbusAscii_FC03_Record_times_Currently As Integer
    Private ModbusAscii_FC04_Record_times As Integer
    Private ModbusAscii_FC04_Record_times_Currently As Integer
    Private ModbusAscii_FC15_Record_times As Integer
    Private ModbusAscii_FC15_Record_times_Currently As Integer
    Private ModbusAscii_FC16_Record_times As Integer
    Private ModbusAscii_FC16_Record_times_Currently As Integer

End Class
