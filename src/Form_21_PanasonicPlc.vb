' Declares the controls and private state of a Windows Forms partial class. The controls are
' buttons, labels and picture boxes, a receive area with text and hex text boxes, an encoding
' group of radio buttons, two timers and a background worker, plus a serial port. Each control
' field is Friend WithEvents, so handlers in the class can attach with Handles clauses, and the
' serial port is WithEvents for the same reason. SerialPort raises DataReceived on a secondary
' thread rather than the UI thread, so control updates from it must be marshalled, which the
' delegate fields serve.
Imports System.ComponentModel
Imports System.IO.Ports
Imports System.Net.Sockets
Imports System.Text.Encoding
Imports System.Windows.Forms.VisualStyles.VisualStyleElement

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form_21_PanasonicPlc
    Inherits System.Windows.Forms.Form

    'Windows Form Designer 所需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PicOFFF As System.Windows.Forms.PictureBox
    Friend WithEvents Label_DTR As System.Windows.Forms.Label
    Friend WithEvents PicONN As System.Windows.Forms.PictureBox
    Friend WithEvents BtnDTR As System.Windows.Forms.Button
    Friend WithEvents PicOFF As System.Windows.Forms.PictureBox
    Friend WithEvents BtnRTS As System.Windows.Forms.Button
    Friend WithEvents PicON As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PicRed As System.Windows.Forms.PictureBox
    Friend WithEvents PicDTR As System.Windows.Forms.PictureBox
    Friend WithEvents PicGreen As System.Windows.Forms.PictureBox
    Friend WithEvents PicRTS As System.Windows.Forms.PictureBox
    Friend WithEvents PicRI As System.Windows.Forms.PictureBox
    Friend WithEvents PicDCD As System.Windows.Forms.PictureBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents PicCTS As System.Windows.Forms.PictureBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents PicDSR As System.Windows.Forms.PictureBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents GroupBox_allmode_Receive As System.Windows.Forms.GroupBox
    Friend WithEvents NumericUpDown_allmode_ClearReceive_Length As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TxtReceiveHex As System.Windows.Forms.TextBox
    Friend WithEvents TxtReceive As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_ReceiveByte As System.Windows.Forms.Label
    Friend WithEvents BtnClearReceive As System.Windows.Forms.Button
    ''' <summary>
    ''' Radio buttons inside one GroupBox are mutually exclusive, so checking any of these seven
    ''' clears the other six.
    ''' </summary>
    Friend WithEvents GroupBox_Encoding As System.Windows.Forms.GroupBox
    Friend WithEvents rbn_Default As System.Windows.Forms.RadioButton
    Friend WithEvents rbn_BigEndianUnicode As System.Windows.Forms.RadioButton
    Friend WithEvents rbn_UTF7 As System.Windows.Forms.RadioButton
    Friend WithEvents rbn_Unicode As System.Windows.Forms.RadioButton
    Friend WithEvents rbn_ASCII As System.Windows.Forms.RadioButton
    Friend WithEvents rbn_UTF32 As System.Windows.Forms.RadioButton
    Friend WithEvents rbn_UTF8 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Windows Forms timers raise Tick on the UI thread, so their handlers can touch controls
    ''' directly, unlike serial port events.
    ''' </summary>
    Friend WithEvents Timer_PinDetectComportAllmode As System.Windows.Forms.Timer
    Friend WithEvents Timer_continue_send_allmode As System.Windows.Forms.Timer
    ''' <summary>
    ''' DoWork runs on a thread-pool thread, and only ProgressChanged and RunWorkerCompleted are
    ''' raised back on the creating UI thread.
    ''' </summary>
    Friend WithEvents BkWorker As System.ComponentModel.BackgroundWorker

    Private UpdateFormDelegate1 As UpdateFormDelegate '跨執行緒處理元件
    ''' <summary>
    ''' Declared without a size, this array stays Nothing until code assigns it, and so does
    ''' comBuffer2.
    ''' </summary>
    Private comBuffer() As Byte

    Private UpdateFormDelegate2_allmode As UpdateFormDelegate '跨執行緒處理元件
    Private comBuffer2() As Byte

    Private WithEvents RS232 As SerialPort
    ''' <summary>
    ''' Until assigned, these Integer fields start at 0 and send_flag starts at False.
    ''' </summary>
    Private mReceiveByte As Integer
    Private iii As Integer

    Private comBuffer2Count As Integer
    Private send_flag As Boolean

    Private continus_flag As Integer
    Private continus_flag_allmode As Integer

End Class
