' Declares the form's message text boxes and labels, a serial port declared WithEvents, and two
' delegate-and-byte-buffer pairs plus integer counters, flags and a string kept as form-level
' state.
Imports System.IO.Ports
Imports System.Threading
Imports System.Management

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_08_MitsubishiFX
    Inherits System.Windows.Forms.Form

    '為 Windows Form 設計工具的必要項

    Friend WithEvents Txt_MdRtuFc08ErrorMsg As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_MdRtuFc08ReceiveMsg As System.Windows.Forms.Label
    Friend WithEvents Txt_MdRtuFc08ReceiveMsg As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_RtuFc08SendMsg As System.Windows.Forms.Label
    Friend WithEvents Txt_MdRtuFc08SendMsg As System.Windows.Forms.TextBox

    Private UpdateFormDelegate1 As UpdateFormDelegate
    Private comBuffer() As Byte

    Dim UpdateFormDelegate2_allmode As UpdateFormDelegate
    Dim comBuffer2() As Byte

    ''' <summary>
    ''' WithEvents lets Handles clauses attach to this port's events, such as DataReceived.
    ''' </summary>
    Friend WithEvents RS232 As SerialPort

    Dim iii As Integer
    Dim iii_2 As Integer
    Dim send_flag As Boolean
    Dim continus_flag As Integer
    Dim continus_flag_allmode As Integer



    Dim Receive_kind As String

End Class
