' Holds the state of a Windows form: its numbered buttons, tab pages, schedule grid and password
' box, plus a socket, an address and port, and send and receive byte buffers for Modbus TCP-style
' exchanges. A 401-entry Boolean coil table sits beside a Button array of the same size. Integer
' counters are grouped by Modbus function codes 01, 02, 03, 04, 15 and 16. All of this is private
' state shared by the form's other members.
Imports System.IO.Ports
Imports System.Management
Imports System.Net.Sockets
Imports System.Threading

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Form_88_PanasonicTwoWay
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods of this class attach to these controls' events through Handles
    ''' clauses.
    ''' </summary>
    Friend WithEvents Button23 As Button
    Friend WithEvents Button22 As Button
    Friend WithEvents Button21 As Button
    Friend WithEvents Button20 As Button
    Friend WithEvents Button19 As Button
    Friend WithEvents Button18 As Button
    Friend WithEvents Button17 As Button
    Friend WithEvents Button16 As Button
    Friend WithEvents Button15 As Button
    Friend WithEvents Button14 As Button
    Friend WithEvents Button13 As Button
    Friend WithEvents Button12 As Button
    Friend WithEvents Button11 As Button
    Friend WithEvents Button10 As Button
    Friend WithEvents Button9 As Button
    Friend WithEvents Button8 As Button
    Friend WithEvents Button7 As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents Button5 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Pic_ON As PictureBox
    Friend WithEvents Button1 As Button
    Friend WithEvents TabPage_Coil_064_128 As TabPage
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents Button65 As Button
    Friend WithEvents Button66 As Button
    Friend WithEvents Button67 As Button
    Friend WithEvents Button68 As Button
    Friend WithEvents Button69 As Button
    Friend WithEvents Button70 As Button
    Friend WithEvents Button71 As Button
    Friend WithEvents Button72 As Button
    Friend WithEvents Button73 As Button
    Friend WithEvents Button74 As Button
    Friend WithEvents Button75 As Button
    Friend WithEvents Button76 As Button
    Friend WithEvents Button77 As Button
    Friend WithEvents Button78 As Button
    Friend WithEvents Button79 As Button
    Friend WithEvents Button80 As Button
    Friend WithEvents Button81 As Button
    Friend WithEvents Button82 As Button
    Friend WithEvents Button83 As Button
    Friend WithEvents Button84 As Button
    Friend WithEvents Button85 As Button
    Friend WithEvents Button86 As Button
    Friend WithEvents Button87 As Button
    Friend WithEvents Button88 As Button
    Friend WithEvents Button89 As Button
    Friend WithEvents Button90 As Button
    Friend WithEvents Button91 As Button
    Friend WithEvents Button92 As Button
    Friend WithEvents Button93 As Button
    Friend WithEvents Button94 As Button
    Friend WithEvents Button95 As Button
    Friend WithEvents Button96 As Button
    Friend WithEvents Button97 As Button
    Friend WithEvents Button98 As Button
    Friend WithEvents Button99 As Button
    Friend WithEvents Button100 As Button
    Friend WithEvents Button101 As Button
    Friend WithEvents Button102 As Button
    Friend WithEvents Button103 As Button
    Friend WithEvents Button104 As Button
    Friend WithEvents Button105 As Button
    Friend WithEvents Button106 As Button
    Friend WithEvents Button107 As Button
    Friend WithEvents Button108 As Button
    Friend WithEvents Button109 As Button
    Friend WithEvents Button110 As Button
    Friend WithEvents Button111 As Button
    Friend WithEvents Button112 As Button
    Friend WithEvents Button113 As Button
    Friend WithEvents Button114 As Button
    Friend WithEvents Button115 As Button
    Friend WithEvents Button116 As Button
    Friend WithEvents Button117 As Button
    Friend WithEvents Button118 As Button
    Friend WithEvents Button119 As Button
    Friend WithEvents Button120 As Button
    Friend WithEvents Button121 As Button
    Friend WithEvents Button122 As Button
    Friend WithEvents Button123 As Button
    Friend WithEvents Button124 As Button
    Friend WithEvents Button125 As Button
    Friend WithEvents Button126 As Button
    Friend WithEvents Button127 As Button
    Friend WithEvents TabPage_Time_Schedule As TabPage
    Friend WithEvents GroupBox7 As GroupBox
    Friend WithEvents Btn_TimeSchedule As Button
    Friend WithEvents DGV_TimeSchedule As DataGridView
    Friend WithEvents Lbl_Password As Label
    Friend WithEvents Txt_Password As TextBox

    '建立緩衝區Buffer的大小
    Const READ_BUFFER_SIZE As UShort = 256 '接收緩衝區
    ''' <summary>
    ''' Both buffer sizes are 256-byte compile-time constants typed as UShort, so they convert
    ''' without loss wherever a UShort or wider length is expected.
    ''' </summary>
    Const WRITE_BUFFER_SIZE As UShort = 256

    '定義一個讀取的緩衝區於執行續中存放資料
    Private buffSend() As Byte '傳送緩衝區
    Private buffRecei() As Byte 'Return to master

    ''' <summary>
    ''' A single Socket serves the whole form and stays Nothing until it is assigned.
    ''' </summary>
    Private mSocket As Socket

    ''' <summary>
    ''' Dim at class level is Private, so IP and Port are reachable only inside this form.
    ''' </summary>
    Dim IP As String
    ''' <summary>
    ''' UInt16 covers exactly the 0–65535 TCP port range, so no negative or oversized port can be
    ''' stored here.
    ''' </summary>
    Dim Port As UInt16

    ''' <summary>
    ''' Starts as False and stays False until code sets it.
    ''' </summary>
    Private ModbusTCP_Connect_flag As Boolean

    '記錄次數
    Private ModbusTCP_FC01_Record_times As Integer
    ''' <summary>
    ''' Function codes 01 to 04 each get a total and a current counter, while 15 and 16 get only a
    ''' current counter. Every counter starts at 0.
    ''' </summary>
    Private ModbusTCP_FC01_Record_times_Currently As Integer

    Private ModbusTCP_FC02_Record_times As Integer
    Private ModbusTCP_FC02_Record_times_Currently As Integer

    Private ModbusTCP_FC03_Record_times As Integer
    Private ModbusTCP_FC03_Record_times_Currently As Integer

    Private ModbusTCP_FC04_Record_times As Integer
    Private ModbusTCP_FC04_Record_times_Currently As Integer
    Private ModbusTCP_FC15_Record_times_Currently As Integer
    Private ModbusTCP_FC16_Record_times_Currently As Integer

    '活化log
    Dim Active_time As Integer = 9999
    Dim Log_time As Integer = 60

    ''' <summary>
    ''' Twenty columns by twelve rows gives 240 grid cells. ReadOnly means only these initializers
    ''' or a constructor can set the values.
    ''' </summary>
    Private ReadOnly DataGridColumn_show As Integer = 20
    Private ReadOnly DataGridRow_show As Integer = 12

    ''' <summary>
    ''' UInt16 holds 0–65535, which matches the 16-bit address field that Modbus requests carry.
    ''' </summary>
    Private AddressPublic As UInt16

    ' 定義一個布林陣列，用於保存 Coil 的狀態
    Private Coil(400) As Boolean

    ''' <summary>
    ''' Like Coil(400), Btn(400) has upper bound 400, so it holds 401 entries (indices 0 to 400),
    ''' each Nothing until a button is stored there.
    ''' </summary>
    Private Btn(400) As Button

End Class
