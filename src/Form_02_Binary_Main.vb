' Holds the state for a designer-generated Windows Forms window that talks over serial ports and a
' TCP socket. That state is two serial port references, a socket with its IP and port, send and
' receive byte buffers with counters, and flags and paired record-count fields named for Modbus
' RTU and Modbus TCP function codes 01 to 04. The rest of the class is WithEvents controls for the
' designer to wire up: check boxes, radio buttons, labels, buttons, text boxes and numeric
' up-downs for sampling seconds and record counts.
Imports System
Imports System.IO.Ports
Imports System.Threading
Imports System.Threading.Thread
Imports MotorControl

Imports System.ComponentModel
Imports System.Net.Sockets
Imports System.Net.NetworkInformation
Imports System.Windows.Forms

Imports Microsoft.Win32
Imports System.Management


Imports iTextSharp.text
Imports iTextSharp.text.pdf
Imports System.Drawing.Imaging


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form_02_Binary_Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each delegate field sits beside a byte array declared without bounds, so comBuffer and
    ''' comBuffer2 stay Nothing until code assigns an array, and indexing them earlier throws.
    ''' </summary>
    Private UpdateFormDelegate1 As UpdateFormDelegate
    Private comBuffer() As Byte
    Private UpdateFormDelegate2_allmode As UpdateFormDelegate
    Private comBuffer2() As Byte


    ''' <summary>
    ''' READ_BUFFER_SIZE - 1 = 255 is the upper bound of buffRecei, and a VB array with upper bound
    ''' 255 has 256 elements, indices 0 to 255.
    ''' </summary>
    Private Const READ_BUFFER_SIZE As UInt16 = 256
    Private Const WRITE_BUFFER_SIZE As UInt16 = 256
    ''' <summary>
    ''' Unlike buffRecei, buffSend gets no bound here, so WRITE_BUFFER_SIZE does not size it and it
    ''' is Nothing until assigned.
    ''' </summary>
    Private buffSend() As Byte
    ''' <summary>
    ''' The 256-byte receive buffer that Read_FC01 and Read_02 fill in place.
    ''' </summary>
    Private buffRecei(READ_BUFFER_SIZE - 1) As Byte
    ''' <summary>
    ''' Port is UInt16, so it holds the full TCP port range 0 to 65535 without going negative.
    ''' </summary>
    Private mSocket As Socket
    Private IP As String
    Private Port As UInt16
    ''' <summary>
    ''' Only RS232 is WithEvents, so Handles clauses can bind to its events such as DataReceived,
    ''' while RtuSerialPort raises nothing to Handles methods.
    ''' </summary>
    Friend WithEvents RS232 As IO.Ports.SerialPort
    Private RtuSerialPort As IO.Ports.SerialPort


    ''' <summary>
    ''' These Integer counters start at 0 and the Boolean flags at False when the form object is
    ''' created.
    ''' </summary>
    Private mReceiveByte As Integer
    Private SerialPort1_mReceiveByte As Integer
    Private SerialPort1_mReceiveByte_Hd200M As Integer
    Private SerialPort1_mReceiveByte_HD_200M As Integer
    Private zhenzhantime As Integer
    Private comBufferCount As Integer
    Private comBuffer2Count As Integer
    Private send_flag As Boolean
    Private continus_flag As Integer
    Private continus_flag_allmode As Integer
    Private Receive_Word_ModbusRTU As Integer
    Private Receive_Byte_ModbusRTU As Integer

    '新增
    Private ModbusRTU_Record_times As Integer
    Private ModbusRTU_Record_times_Currently As Integer
    Private ModbusRTU_flag As Boolean


    ''' <summary>
    ''' Each TCP record-times field has a _Currently twin, and every one of them starts at 0.
    ''' </summary>
    Private ModbusTCP_Connect_flag As Boolean
    Private ModbusTCP_FC04_Record_times As Integer
    Private ModbusTCP_FC04_Record_times_Currently As Integer

    Private ModbusTCP_FC01_Record_times As Integer
    Private ModbusTCP_FC01_Record_times_Currently As Integer

    Private ModbusTCP_FC02_Record_times As Integer
    Private ModbusTCP_FC02_Record_times_Currently As Integer
    Private ModbusTCP_FC03_Record_times As Integer
    Private ModbusTCP_FC03_Record_times_Currently As Integer
    ''' <summary>
    ''' ReadOnly fields can be assigned only in their declaration or in a constructor of this class.
    ''' 25 columns: date, time and up to 23 values (the RTU 03 log page labels 24).
    ''' </summary>
    Private ReadOnly DataGridColumn_show As Integer = 25
    ''' <summary>
    ''' Same ReadOnly rule as DataGridColumn_show. The RTU 03 log page numbers rows 1 to 34.
    ''' </summary>
    Private ReadOnly DataGridRow_show As Integer = 35

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' If one of these WithEvents controls is renamed, every Handles clause that names it must
    ''' change too, or that handler no longer binds.
    ''' </summary>
    Friend WithEvents CheckBox29 As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents Label108 As System.Windows.Forms.Label
    ''' <summary>
    ''' NumericUpDown.Value is a Decimal, so reading these sampling-second and record-count boxes
    ''' into Integer fields needs a conversion.
    ''' </summary>
    Friend WithEvents NmrUD_RtuFc03SamplingSec As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox30 As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents NmrUD_RtuFc04SamplingSec As System.Windows.Forms.NumericUpDown
    Friend WithEvents NmrUD_RtuFc03RecordTimes As System.Windows.Forms.NumericUpDown
    Friend WithEvents NmrUD_RtuFc02RecordTimes As System.Windows.Forms.NumericUpDown
    Friend WithEvents NmrUD_RtuFc04RecordTimes As System.Windows.Forms.NumericUpDown
    Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton10 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton11 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton12 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton13 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton14 As System.Windows.Forms.RadioButton
    Friend WithEvents Txt_PcHaveComPort As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Lbl_ContinuosInterval As System.Windows.Forms.Label
    Friend WithEvents Btn_Chinese As System.Windows.Forms.Button
    Friend WithEvents Btn_English As System.Windows.Forms.Button
    Friend WithEvents TabPage_ComPort_Information As System.Windows.Forms.TabPage
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents NumericUpDown_wordwrap As System.Windows.Forms.NumericUpDown
    Friend WithEvents Lbl_wordwrap As System.Windows.Forms.Label

End Class
