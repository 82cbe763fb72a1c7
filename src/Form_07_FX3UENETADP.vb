' Partial Windows Forms class for an FX3U network adapter tool. It declares the dialog's controls
' with WithEvents so that handlers can bind to them. It also holds the form-level state for a TCP
' link: the host and port, one TcpClient, a byte buffer, and the outgoing command and incoming
' reply as strings. Per-device address limits are kept separately for reading and for writing, and
' they stay at zero until assigned.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Form_07_FX3UENETADP
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds designer-created components so the form can dispose of them together.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Radio buttons inside one GroupBox are mutually exclusive, so a D write is either one word or
    ''' two words, never both.
    ''' </summary>
    Friend WithEvents GroupBox_Write_D As GroupBox
    Friend WithEvents RdBtn_write_D_2word As RadioButton
    Friend WithEvents RdBtn_write_D_1word As RadioButton
    Friend WithEvents GroupBox_R As GroupBox
    ''' <summary>
    ''' The same one-word/two-word choice applies to R writes, and each width has its own value box
    ''' and label.
    ''' </summary>
    Friend WithEvents RdBtn_write_R_2word As RadioButton
    Friend WithEvents RdBtn_write_R_1word As RadioButton
    Friend WithEvents Btn_Write_R As Button
    Friend WithEvents lbl_write_R_value_2word As Label
    Friend WithEvents NumUD_value_R_1word As NumericUpDown
    Friend WithEvents NumUD_value_R_2word As NumericUpDown
    Friend WithEvents Label6 As Label
    Friend WithEvents lbl_write_R_value_1word As Label
    Friend WithEvents NumUD_Address_Write_R As NumericUpDown
    Friend WithEvents Label8 As Label
    Friend WithEvents Btn_Write_M_OFF As Button
    Friend WithEvents Btn_Write_M_ON As Button
    Friend WithEvents Label7 As Label
    Friend WithEvents NumUD_Address_Write_M As NumericUpDown
    Friend WithEvents Label10 As Label
    ''' <summary>
    ''' FX3S, FX3G and FX3U sit in one GroupBox, so only one model can be selected at a time.
    ''' </summary>
    Friend WithEvents GpBox_Select_FX As GroupBox
    Friend WithEvents RdBtn_FX3S As RadioButton
    Friend WithEvents RdBtn_FX3G As RadioButton
    Friend WithEvents RdBtn_FX3U As RadioButton
    Friend WithEvents DGV_D_straight As DataGridView
    Friend WithEvents DGV_R_straight As DataGridView
    Friend WithEvents Btn_Read_S As Button
    Friend WithEvents TabPage_PLC_type As TabPage
    Friend WithEvents Label5 As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents NumericUpDown1 As NumericUpDown
    Friend WithEvents Btn_Read_PLCtype As Button
    Friend WithEvents LstOutput_PLCtype As ListBox
    Friend WithEvents TxtRxResponse_PLCtype As TextBox
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TxtRxResponse_RUN_STOP As TextBox
    Friend WithEvents Txt_Send_STOP As TextBox
    Friend WithEvents Txt_Send_RUN As TextBox
    Friend WithEvents Btn_Stop As Button
    Friend WithEvents Btn_Run As Button

    ' =========== 控制步驟 =============
    ''' <summary>
    ''' IpAddress starts as Nothing, not as an empty string, until it is assigned.
    ''' </summary>
    Dim IpAddress As String
    Dim PortNum As Integer
    ''' <summary>
    ''' Dim at class level is Private, so only code in this form can use this client.
    ''' </summary>
    Dim Client As Net.Sockets.TcpClient     '定義 Client為 TcpClient
    ''' <summary>
    ''' Remains Nothing until an array is assigned, so its length cannot be read before then.
    ''' </summary>
    Dim Buffer() As Byte                    '定義 Buffer 為 byte 數字 
    Dim TxCommand As String                 '定義 TxCommand 為 string
    Dim RxResponse As String                '定義 RxResponse 為 string
    ''' <summary>
    ''' How long a request waits for its reply, in ms: the monitoring timer "000A" that every
    ''' command sends, counted in units of 250 ms.
    ''' </summary>
    Const Reply_Timeout As Integer = &HA * 250


    ' ---------- 三菱FX3U網路資料輸入 ---------  

    Dim D_maximum As Integer
    Dim R_maximum As Integer
    Dim TN_maximum As Integer
    Dim TS_maximum As Integer
    Dim CN_maximum As Integer
    Dim CS_maximum As Integer
    Dim X_maximum As Integer
    Dim Y_maximum As Integer
    Dim M_maximum As Integer

    ''' <summary>
    ''' Write limits are kept apart from the read limits above, so each device's write range can be
    ''' set independently of its read range.
    ''' </summary>
    Dim Write_D_maximum As Integer
    Dim Write_R_maximum As Integer
    Dim Write_M_maximum As Integer
    Dim Write_Y_maximum As Integer


End Class
