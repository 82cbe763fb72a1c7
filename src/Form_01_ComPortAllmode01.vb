' Declares the designer half of a Windows Forms serial-port window. Its controls cover choosing a
' COM port, baud rate and parity, and sending text with separate head and tail boxes. They also
' show received data as text and as hex, offer a choice of text encoding, and hold tabs for an
' ASCII table and an RTU monitor log. Dispose releases the designer's component container before
' the base form. The fields after the controls hold state shared across the partial class: update
' delegates, byte buffers, counters and integer or boolean flags.
Imports System.Threading.Thread
Imports System.Data.SqlClient
Imports System.Windows.Forms.DataVisualization.Charting

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form_01_ComPortAllmode01
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes sure the base form is still disposed if disposing the component
        ' container throws.
        Try
            ' Managed components are released only on an explicit Dispose, when disposing is True.
            ' The Nothing check skips the call when no container was ever assigned.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Passing disposing through lets the base Form release its own resources and child
            ' controls in the same mode the caller asked for.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are WithEvents, any method with a Handles clause naming them receives
    ''' their events. Assigning a different control to a field moves those handlers to the new
    ''' control. Friend lets other code in the same assembly reach each control.
    ''' </summary>
    Friend WithEvents CmbBaud As System.Windows.Forms.ComboBox
    Friend WithEvents CmbCOM As System.Windows.Forms.ComboBox
    Friend WithEvents Lbl_StopBit As System.Windows.Forms.Label
    Friend WithEvents CmbParity As System.Windows.Forms.ComboBox
    Friend WithEvents Lbl_ParityBit As System.Windows.Forms.Label
    Friend WithEvents Lbl_ComSelect As System.Windows.Forms.Label
    Friend WithEvents GroupBox_send_hex_word_hex As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox_continue_SendText_allmode As System.Windows.Forms.CheckBox
    Friend WithEvents TxtSend_Text_head As System.Windows.Forms.TextBox
    Friend WithEvents TxtSend_Text_tail As System.Windows.Forms.TextBox
    Friend WithEvents TxtSend_Text As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Send_Text As System.Windows.Forms.Button
    Friend WithEvents GroupBox_allmode_Receive As System.Windows.Forms.GroupBox
    Friend WithEvents NumericUpDown_allmode_ClearReceive_Length As System.Windows.Forms.NumericUpDown
    Friend WithEvents Lbl_ReceiveClear As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Lbl_CurrentlyReceiving As System.Windows.Forms.Label
    Friend WithEvents Lbl_AdjustReceive As System.Windows.Forms.Label
    Friend WithEvents TxtReceiveHex As System.Windows.Forms.TextBox
    Friend WithEvents TxtReceive As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_ReceiveByte As System.Windows.Forms.Label
    Friend WithEvents Btn_ClearReceive As System.Windows.Forms.Button
    Friend WithEvents GroupBox_Encoding As System.Windows.Forms.GroupBox
    Friend WithEvents NumericUpDown_continue_time_allmode As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_continus_send_allmode As System.Windows.Forms.Label
    Friend WithEvents rbn_Default As System.Windows.Forms.RadioButton
    Friend WithEvents rbn_BigEndianUnicode As System.Windows.Forms.RadioButton
    Friend WithEvents rbn_UTF7 As System.Windows.Forms.RadioButton
    Friend WithEvents rbn_Unicode As System.Windows.Forms.RadioButton
    Friend WithEvents rbn_ASCII As System.Windows.Forms.RadioButton
    Friend WithEvents rbn_UTF32 As System.Windows.Forms.RadioButton
    Friend WithEvents rbn_UTF8 As System.Windows.Forms.RadioButton
    Friend WithEvents BtnOpenComport As System.Windows.Forms.Button
    Friend WithEvents BtnCloseComport As System.Windows.Forms.Button
    Friend WithEvents Txt_PcHaveComPort As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox_SendTime As System.Windows.Forms.GroupBox
    Friend WithEvents Lbl_ContinuosInterval As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Btn_Chinese As System.Windows.Forms.Button
    Friend WithEvents Btn_English As System.Windows.Forms.Button
    Friend WithEvents TabPage_Ascii_Table As System.Windows.Forms.TabPage
    Friend WithEvents Dgv_Ascii_Table As System.Windows.Forms.DataGridView
    Friend WithEvents RTU_Monitor As System.Windows.Forms.TabPage
    Friend WithEvents Txt_ReceiveLog As System.Windows.Forms.TextBox
    Friend WithEvents Txt_sendlog As System.Windows.Forms.TextBox
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents NumericUpDown_wordwrap As System.Windows.Forms.NumericUpDown
    Friend WithEvents Lbl_wordwrap As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_clear_monitor As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Btn_Clear_Monitor As System.Windows.Forms.Button
    Friend WithEvents Lbl_RTU_rows As System.Windows.Forms.Label

    '================================================================================================================
    Dim UpdateFormDelegate1 As UpdateFormDelegate
    ''' <summary>
    ''' comBuffer has no size here, so it holds Nothing until some code assigns an array. Readers
    ''' must allow for that before touching Length or indexing it.
    ''' </summary>
    Dim comBuffer() As Byte
    '================================================================================================================
    Dim UpdateFormDelegate2_allmode As UpdateFormDelegate
    ''' <summary>
    ''' comBuffer2 is a separate array from comBuffer and is likewise Nothing until assigned.
    ''' </summary>
    Dim comBuffer2() As Byte
    '================================================================================================================
    '================================================================================================================
    Dim mReceiveByte As Integer = 0
    Dim iii As Integer
    ''' <summary>
    ''' comBuffer2Count is a plain Integer that starts at 0 by default, independent of the Length of
    ''' any array later stored in comBuffer2.
    ''' </summary>
    Dim comBuffer2Count As Integer
    '================================================================================================================
    Dim send_flag As Boolean
    '================================================================================================================
    Dim continus_flag As Integer
    ''' <summary>
    ''' Both continuous-send flags are Integers rather than Booleans, so they can hold more than two
    ''' states. Each starts at 0.
    ''' </summary>
    Dim continus_flag_allmode As Integer
    '================================================================================================================
    Dim RTU_Monitor_time As Integer = 0
    ''' <summary>
    ''' The explicit initializers set RTU_Monitor_time to 0 and RTU_Monitor_flag to False. These run
    ''' during construction, before the constructor body calls InitializeComponent.
    ''' </summary>
    Dim RTU_Monitor_flag As Boolean = False
    '================================================================================================================

    Public Sub New()
        InitializeComponent()
    End Sub
End Class
