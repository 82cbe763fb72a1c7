Imports System.Net.Sockets

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Form_05_ModbusTcp01
    Inherits System.Windows.Forms.Form

    'Windows 窗體設計工具必要的
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each control field is declared WithEvents, so a method elsewhere in this partial class can
    ''' attach to its events with a Handles clause, and assigning a new control to the field moves
    ''' those handlers to it. Friend makes the fields reachable from any code in the same assembly,
    ''' not just this form.
    ''' </summary>
    Friend WithEvents Btn_MdTcpFc16ReadFile As Button
    ''' <summary>
    ''' A NumericUpDown holds its Value as a Decimal kept between its Minimum and Maximum. Copying
    ''' it into a UInt16 such as AddressPublic needs a conversion, and that conversion throws
    ''' OverflowException for any value outside 0 to 65535.
    ''' </summary>
    Friend WithEvents NmrUD_MdTcpFc08Address As NumericUpDown
    Friend WithEvents Lbl_MdTcpFc08Address As Label
    ''' <summary>
    ''' Like the address box, this gives a Decimal Value, bounded only by the control's own Minimum
    ''' and Maximum. Any narrowing to a register-sized integer has to respect that range.
    ''' </summary>
    Friend WithEvents NmrUD_MdTcpFc08SetValue As NumericUpDown
    Friend WithEvents Btn_MdTcpFc08Write As Button
    Friend WithEvents Lbl_MdTcpFc08SetValue As Label
    ''' <summary>
    ''' The label and textbox pairs for error, receive and send messages are separate controls. Text
    ''' written to one box does not appear in the others.
    ''' </summary>
    Friend WithEvents Lbl_MdTcpFc08ErrorMsg As Label
    Friend WithEvents Txt_MdTcpFc08ErrorMsg As TextBox
    Friend WithEvents Lbl_MdTcpFc08ReceiveMsg As Label
    Friend WithEvents Txt_MdTcpFc08ReceiveMsg As TextBox
    Friend WithEvents Lbl_MdTcpFc08SendMsg As Label
    Friend WithEvents Txt_MdTcpFc08SendMsg As TextBox
    ''' <summary>
    ''' A GroupBox only frames and positions the controls placed inside it. Disabling it disables
    ''' its children, and hiding it hides them too.
    ''' </summary>
    Friend WithEvents GpBox_MdTcpFc08 As GroupBox
    Friend WithEvents GroupBox1 As GroupBox
    ''' <summary>
    ''' Button16 down to Button2 are declared in descending order. Declaration order sets neither
    ''' screen position nor tab order, because both come from each control's own properties.
    ''' </summary>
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
    ''' <summary>
    ''' Pic_ON is a PictureBox declared among the numbered buttons. Like the others, it raises
    ''' events through WithEvents.
    ''' </summary>
    Friend WithEvents Pic_ON As PictureBox
    Friend WithEvents Button1 As Button
    ''' <summary>
    ''' Timer_ShowCoil is also declared WithEvents. A handler for its periodic event can therefore
    ''' be bound with Handles, and it fires only while the timer is enabled.
    ''' </summary>
    Friend WithEvents Timer_ShowCoil As Timer
    ''' <summary>
    ''' Button64 down to Button17 continue the numbered series in descending order. With Button1 to
    ''' Button16 above, the first sixty-four numbers are all declared before GroupBox2.
    ''' </summary>
    Friend WithEvents Button64 As Button
    Friend WithEvents Button63 As Button
    Friend WithEvents Button62 As Button
    Friend WithEvents Button61 As Button
    Friend WithEvents Button60 As Button
    Friend WithEvents Button59 As Button
    Friend WithEvents Button58 As Button
    Friend WithEvents Button57 As Button
    Friend WithEvents Button56 As Button
    Friend WithEvents Button55 As Button
    Friend WithEvents Button54 As Button
    Friend WithEvents Button53 As Button
    Friend WithEvents Button52 As Button
    Friend WithEvents Button51 As Button
    Friend WithEvents Button50 As Button
    Friend WithEvents Button49 As Button
    Friend WithEvents Button48 As Button
    Friend WithEvents Button47 As Button
    Friend WithEvents Button46 As Button
    Friend WithEvents Button45 As Button
    Friend WithEvents Button44 As Button
    Friend WithEvents Button43 As Button
    Friend WithEvents Button42 As Button
    Friend WithEvents Button41 As Button
    Friend WithEvents Button40 As Button
    Friend WithEvents Button39 As Button
    Friend WithEvents Button38 As Button
    Friend WithEvents Button37 As Button
    Friend WithEvents Button36 As Button
    Friend WithEvents Button35 As Button
    Friend WithEvents Button34 As Button
    Friend WithEvents Button33 As Button
    Friend WithEvents Button32 As Button
    Friend WithEvents Button31 As Button
    Friend WithEvents Button30 As Button
    Friend WithEvents Button29 As Button
    Friend WithEvents Button28 As Button
    Friend WithEvents Button27 As Button
    Friend WithEvents Button26 As Button
    Friend WithEvents Button25 As Button
    Friend WithEvents Button24 As Button
    Friend WithEvents Button23 As Button
    Friend WithEvents Button22 As Button
    Friend WithEvents Button21 As Button
    Friend WithEvents Button20 As Button
    Friend WithEvents Button19 As Button
    Friend WithEvents Button18 As Button
    Friend WithEvents Button17 As Button
    ''' <summary>
    ''' Txt_str is a plain TextBox. Its Text is a String, which stays empty until something assigns
    ''' it.
    ''' </summary>
    Friend WithEvents Txt_str As TextBox
    ''' <summary>
    ''' The tab names split coil numbers 65 to 384 into five blocks of 64. For example, 065_128
    ''' covers 128 - 65 + 1 = 64 numbers, and 321_384 covers 384 - 321 + 1 = 64.
    ''' </summary>
    Friend WithEvents TabPage_Coil_065_128 As TabPage
    Friend WithEvents TabPage_Coil_129_192 As TabPage
    Friend WithEvents TabPage_Coil_193_256 As TabPage
    Friend WithEvents TabPage_Coil_257_320 As TabPage
    Friend WithEvents TabPage_Coil_321_384 As TabPage
    ''' <summary>
    ''' Button65 to Button128 that follow are exactly 64 controls, the same size as each coil tab's
    ''' range.
    ''' </summary>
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
    Friend WithEvents Button128 As Button
    ''' <summary>
    ''' Button129 to Button192 again make a run of 64 numbered buttons declared after GroupBox3.
    ''' </summary>
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents Button129 As Button
    Friend WithEvents Button130 As Button
    Friend WithEvents Button131 As Button
    Friend WithEvents Button132 As Button
    Friend WithEvents Button133 As Button
    Friend WithEvents Button134 As Button
    Friend WithEvents Button135 As Button
    Friend WithEvents Button136 As Button
    Friend WithEvents Button137 As Button
    Friend WithEvents Button138 As Button
    Friend WithEvents Button139 As Button
    Friend WithEvents Button140 As Button
    Friend WithEvents Button141 As Button
    Friend WithEvents Button142 As Button
    Friend WithEvents Button143 As Button
    Friend WithEvents Button144 As Button
    Friend WithEvents Button145 As Button
    Friend WithEvents Button146 As Button
    Friend WithEvents Button147 As Button
    Friend WithEvents Button148 As Button
    Friend WithEvents Button149 As Button
    Friend WithEvents Button150 As Button
    Friend WithEvents Button151 As Button
    Friend WithEvents Button152 As Button
    Friend WithEvents Button153 As Button
    Friend WithEvents Button154 As Button
    Friend WithEvents Button155 As Button
    Friend WithEvents Button156 As Button
    Friend WithEvents Button157 As Button
    Friend WithEvents Button158 As Button
    Friend WithEvents Button159 As Button
    Friend WithEvents Button160 As Button
    Friend WithEvents Button161 As Button
    Friend WithEvents Button162 As Button
    Friend WithEvents Button163 As Button
    Friend WithEvents Button164 As Button
    Friend WithEvents Button165 As Button
    Friend WithEvents Button166 As Button
    Friend WithEvents Button167 As Button
    Friend WithEvents Button168 As Button
    Friend WithEvents Button169 As Button
    Friend WithEvents Button170 As Button
    Friend WithEvents Button171 As Button
    Friend WithEvents Button172 As Button
    Friend WithEvents Button173 As Button
    Friend WithEvents Button174 As Button
    Friend WithEvents Button175 As Button
    Friend WithEvents Button176 As Button
    Friend WithEvents Button177 As Button
    Friend WithEvents Button178 As Button
    Friend WithEvents Button179 As Button
    Friend WithEvents Button180 As Button
    Friend WithEvents Button181 As Button
    Friend WithEvents Button182 As Button
    Friend WithEvents Button183 As Button
    Friend WithEvents Button184 As Button
    Friend WithEvents Button185 As Button
    Friend WithEvents Button186 As Button
    Friend WithEvents Button187 As Button
    Friend WithEvents Button188 As Button
    Friend WithEvents Button189 As Button
    Friend WithEvents Button190 As Button
    Friend WithEvents Button191 As Button
    Friend WithEvents Button192 As Button
    ''' <summary>
    ''' After GroupBox4, only Button193 to Button203 are declared, eleven buttons rather than a full
    ''' block of 64.
    ''' </summary>
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents Button193 As Button
    Friend WithEvents Button194 As Button
    Friend WithEvents Button195 As Button
    Friend WithEvents Button196 As Button
    Friend WithEvents Button197 As Button
    Friend WithEvents Button198 As Button
    Friend WithEvents Button199 As Button
    Friend WithEvents Button200 As Button
    Friend WithEvents Button201 As Button
    Friend WithEvents Button202 As Button
    ''' <summary>
    ''' Button203 is the highest numbered button declared in this class.
    ''' </summary>
    Friend WithEvents Button203 As Button

    ''' <summary>
    ''' Byte sizes for the send and receive buffers. A Modbus TCP frame starts with a 7-byte header,
    ''' so 256 bytes leave 249 for the function code and data.
    ''' </summary>
    Const READ_BUFFER_SIZE As UInt16 = 256
    ''' <summary>
    ''' Both sizes are UInt16 constants, so each is fixed when the code is compiled and cannot be
    ''' negative. The byte-array fields below are declared without a size and start as Nothing. Each
    ''' one must be allocated before any element is read or written, or that access throws
    ''' NullReferenceException.
    ''' </summary>
    Const WRITE_BUFFER_SIZE As UInt16 = 256

    ''' <summary>
    ''' All function codes share this single send buffer. Each function code has its own receive
    ''' buffer below, so one function's reply does not replace another's data.
    ''' </summary>
    Private buffSend() As Byte
    ' Read Buffer for FC01
    Private buffReceive___001() As Byte
    ' Read Buffer for FC02
    Private buffReceive___002() As Byte
    ' Read Buffer for FC03
    Private buffReceive___003() As Byte
    ' Read Buffer for FC04
    Private buffReceive___004() As Byte
    ' Read Buffer for FC05
    Private buffReceive___005() As Byte
    ' Read Buffer for FC06
    Private buffReceive___006() As Byte
    ' Read Buffer for FC15
    Private buffReceive___015() As Byte
    ' Read Buffer for FC16
    Private buffReceive___016() As Byte

    ' Declear TCP socket
    Dim mSocket As Socket

    ' Declear ehternet variables

    ' Connection flag

    '---Declare a single read var---
    Private ModbusTCP_FC01_Record_times As Integer
    ''' <summary>
    ''' Class-level Integer fields start at 0. Both the FC01 target count and its running count are
    ''' therefore zero until code assigns them.
    ''' </summary>
    Private ModbusTCP_FC01_Record_times_Currently As Integer

    ''' <summary>
    ''' Each read function keeps its own pair of counters, a target count and a running count. One
    ''' function's count never moves another's.
    ''' </summary>
    Private ModbusTCP_FC02_Record_times As Integer
    ''' <summary>
    ''' This FC02 running count is the partner of ModbusTCP_FC02_Record_times above it. Comparing
    ''' the two tells how far the FC02 reads have progressed.
    ''' </summary>
    Private ModbusTCP_FC02_Record_times_Currently As Integer

    ''' <summary>
    ''' The FC03 target count follows the same per-function scheme as FC01 and FC02, and it also
    ''' starts at 0.
    ''' </summary>
    Private ModbusTCP_FC03_Record_times As Integer
    ''' <summary>
    ''' The FC03 running count advances independently of the other functions' counters.
    ''' </summary>
    Private ModbusTCP_FC03_Record_times_Currently As Integer

    ''' <summary>
    ''' The FC04 target count is the last of the four read functions that keep both a target and a
    ''' running count.
    ''' </summary>
    Private ModbusTCP_FC04_Record_times As Integer
    ''' <summary>
    ''' The FC04 running count is paired with the FC04 target count just above it.
    ''' </summary>
    Private ModbusTCP_FC04_Record_times_Currently As Integer

    ''Fc15
    Private ModbusTCP_FC15_Record_times_Currently As Integer

    ''' <summary>
    ''' FC15 and FC16 keep only a running count. Their tabs have no RecordTimes control to set a
    ''' target.
    ''' </summary>
    Private ModbusTCP_FC16_Record_times_Currently As Integer


    '---Declare a record time saving var---
    '---Declare the var of only show---
    '---Modbus TCP Response message Datagrid clumn and row configure---
    'Read show clumn
    'Read show row
    'Reed header width
    'Read wait time delay
    'Declare the var of the address
    Private AddressPublic As UInt16

    '---Declare the var of Coil bool cooperation---
    '---FC01 to 04, FC15 and 16 title---

End Class
