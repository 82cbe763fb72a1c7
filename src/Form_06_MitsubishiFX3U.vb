' Designer-side half of a Windows form, declaring the controls of one panel (text box, sampling
' spinner, checkbox, two buttons, grid) plus byte buffers, delegates and flags that every part of
' this partial class can use.
Imports System.ComponentModel
Imports System.IO.Ports
Imports iTextSharp.text.pdf
Imports iTextSharp.text
Imports System.Net.Sockets
Imports System.Threading
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_06_MitsubishiFX3U
    Inherits System.Windows.Forms.Form

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers in any part of this class attach through Handles clauses.
    ''' </summary>
    Friend WithEvents Txt_FX3UReadSD_STX As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_FX3UReadSD_SamplingSec As System.Windows.Forms.Label
    Friend WithEvents NmrUD_FX3UReadSD_SamplingSec As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox_FX3UReadSD_Active As System.Windows.Forms.CheckBox
    Friend WithEvents Btn_FX3UReadSD As System.Windows.Forms.Button
    Friend WithEvents Btn_FX3UReadSD_ClearDgv As System.Windows.Forms.Button
    Friend WithEvents Dgv_FX3UReadSD As System.Windows.Forms.DataGridView

    Private UpdateFormDelegate1 As UpdateFormDelegate
    ''' <summary>
    ''' Declared without a size, so it stays Nothing until code assigns an array.
    ''' </summary>
    Private comBuffer() As Byte
    Private UpdateFormDelegate2_allmode As UpdateFormDelegate
    Private comBuffer2() As Byte

    ''' <summary>
    ''' Dim fields here are Private; Integers start at zero, Booleans False.
    ''' </summary>
    Dim iii As Integer
    Dim comBuffer2Count As Integer
    Dim send_flag As Boolean
    Dim continus_flag As Integer
    Dim continus_flag_allmode As Integer

    ''' <summary>
    ''' Starts as Nothing until assigned.
    ''' </summary>
    Dim Receive_kind As String
    Dim M_ON_OFF As Boolean

End Class
