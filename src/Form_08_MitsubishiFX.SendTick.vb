' Builds one read-request frame and sends it over the RS232 serial port each time Timer_all_send
' fires, picking the device area from the shared field Receive_kind. Each case reads its own start
' address, quantity and sampling period from numeric controls, offsets the address onto a base
' value, and shows a text command in a text box: a "0" character, four hex address digits and two
' hex quantity digits. The frame holds the STX hex pairs from a text box, then the ASCII codes of
' that command, then the ETX hex pairs, then the ASCII codes of the checksum text from
' Form_21_PanasonicPlc.Mitsubishi_FX_checkSum. The reply text boxes and mReceiveByte are reset at
' the start of each tick, and Timer_all_Receive is enabled only after the write.
Option Explicit On
Imports System
Imports System.IO.Ports

Imports System.Math

Imports Microsoft.VisualBasic
Imports Microsoft.VisualBasic.ControlChars
Imports System.Windows.Forms.VisualStyles.VisualStyleElement

Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Drawing.Printing

Imports System.ComponentModel.Container
Imports System.Data.OleDb
Imports System.Environment


Partial Public Class Form_08_MitsubishiFX
    Inherits System.Windows.Forms.Form




    ''' <summary>
    ''' Each tick also sets its own Interval from the chosen case's sampling control, so a changed
    ''' sampling value takes effect for the following tick.
    ''' </summary>
    Private Sub Timer_all_send_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer_all_send.Tick
        Try
            ' These are cleared and mReceiveByte is zeroed before any case runs. That also happens
            ' when Receive_kind matches no case, and then nothing is sent.
            TxtReceiveHex.Text = ""
            TxtReceive.Text = ""
            TxtReceive_2.Text = ""
            mReceiveByte = 0
            Dim i, j, k, l, m, n As Integer
            Dim List_STX() As String = New String(100) {}
            Dim List() As String = New String(200) {}
            Dim List_ETX() As String = New String(100) {}
            Dim List_CheckSum() As String = New String(10) {}
            ' The scratch lists are used from index 1 to match the 1-based loops below. The
            ' initial size of data_send is replaced by the ReDim in each case.
            Dim data_send() As Byte = New Byte(100) {}

            ' A Receive_kind value that matches no Case sends nothing and leaves Timer_all_Receive
            ' as it was.
            Select Case Receive_kind


                Case "XBit"

                    ' Seconds become milliseconds, so 0.5 gives 500 and 2 gives 2000. CInt rounds,
                    ' and a result of 0 makes the Interval setter throw
                    ' ArgumentOutOfRangeException, which lands in the Catch.
                    Timer_all_send.Interval = CInt(NmrUD_FXReadXXSamplingSec.Value * 1000)

                    ' The X number sits on base 128, so X0 gives 128 = &H0080.
                    Dim decimalValue As Integer = CInt(NmrUD_FX_Address_XX.Value + 128)

                    Dim qty_XX As Integer = CInt(NmrUD_FX_qty_XX.Value)

                    ' With address 0 and quantity 1 this is "0" & "0080" & "01" = "0008001", seven
                    ' characters. X4 and X2 set only minimum widths, so a quantity above 255
                    ' prints three digits and lengthens the command.
                    Txt_send_XX.Text = "0" & String.Format("{0:X4}", decimalValue) & String.Format("{0:X2}", qty_XX)

                    ' i and k count bytes, because the STX and ETX boxes hold two hex digits per
                    ' byte ("02" gives 1). j counts characters, because each command character is
                    ' sent as one ASCII byte. The / result is a Double that is rounded into
                    ' Integer.
                    i = Len(Txt_FX_STX_XX.Text) / 2
                    j = Len(Txt_send_XX.Text)
                    k = Len(Txt_FX_ETX_XX.Text) / 2


                    ' The length is i+j+k+2: STX, then the command, then ETX, then two slots for
                    ' the checksum characters. With STX "02", ETX "03" and the seven-character
                    ' command above, that is 1+7+1+2 = 11 bytes, at indexes 0 to 10.
                    ReDim data_send(i + j + k - 1 + 2)

                    If i >= 1 Then
                        For l = 1 To i
                            m = l * 2 - 1
                            ' Mid is 1-based, so pair l starts at character 2l-1 (1, 3, 5...).
                            ' VB's string conversion turns the "&H" text into a Byte, so "&H02"
                            ' stores 2. A pair that is not hex throws into the Catch.
                            List_STX(l) = "&H" & Mid(Txt_FX_STX_XX.Text, m, 2)
                            data_send(l - 1 + 0) = List_STX(l)
                        Next
                    End If

                    For l = 1 To j
                        ' Each character's code goes through Hex and back, so the stored byte is
                        ' just its ASCII code: '0' becomes &H30 and '8' becomes &H38. These bytes
                        ' follow the i STX bytes.
                        List(l) = "&H" & Hex(Asc(Mid(Txt_send_XX.Text, l, 1)))
                        data_send(l - 1 + i) = List(l)
                    Next
                    If k >= 1 Then
                        For l = 1 To k
                            m = l * 2 - 1
                            ' ETX bytes follow the command at offset i+j. With i=1 and j=7, the
                            ' first ETX byte lands at index 8.
                            List_ETX(l) = "&H" & Mid(Txt_FX_ETX_XX.Text, m, 2)
                            data_send(l - 1 + i + j) = List_ETX(l)
                        Next
                    End If

                    ' The checksum covers only the command text, not the STX or ETX bytes. Its
                    ' characters are shown in the text box and sent as ASCII codes from index
                    ' i+j+k onward.
                    Txt_FX_CheckSum_XX.Text = Form_21_PanasonicPlc.Mitsubishi_FX_checkSum(Txt_send_XX.Text)
                    n = Len(Txt_FX_CheckSum_XX.Text)
                    For l = 1 To n
                        List_CheckSum(l) = "&H" & Hex(Asc(Mid(Txt_FX_CheckSum_XX.Text, l, 1)))
                        data_send(l - 1 + i + j + k) = List_CheckSum(l)
                    Next

                    ' The whole array is written, so the ReDim length decides how many bytes go
                    ' out.
                    RS232.Write(data_send, 0, data_send.Length()) 'send porttxt2
                    ' The receive timer is enabled only after the write has returned. This handler
                    ' does not stop Timer_all_send itself.
                    Timer_all_Receive.Enabled = True
                Case "YBit"

                    Timer_all_send.Interval = CInt(NmrUD_FXReadYYSamplingSec.Value * 1000)

                    ' Same frame layout as X, but on base 160: Y0 gives 160 = &H00A0, so the
                    ' command begins "000A0".
                    Dim decimalValue As Integer = CInt(NmrUD_FX_Address_YY.Value + 160)

                    Dim qty_YY As Integer = CInt(NmrUD_FX_qty_YY.Value)

                    Txt_send_YY.Text = "0" & String.Format("{0:X4}", decimalValue) & String.Format("{0:X2}", qty_YY)

                    i = Len(Txt_FX_STX_YY.Text) / 2
                    j = Len(Txt_send_YY.Text)
                    k = Len(Txt_FX_ETX_YY.Text) / 2

                    ReDim data_send(i + j + k - 1 + 2)

                    If i >= 1 Then
                        For l = 1 To i
                            m = l * 2 - 1
                            List_STX(l) = "&H" & Mid(Txt_FX_STX_YY.Text, m, 2)
                            data_send(l - 1 + 0) = List_STX(l)
                        Next
                    End If

                    For l = 1 To j
                        List(l) = "&H" & Hex(Asc(Mid(Txt_send_YY.Text, l, 1)))
                        data_send(l - 1 + i) = List(l)
                    Next
                    If k >= 1 Then
                        For l = 1 To k
                            m = l * 2 - 1
                            List_ETX(l) = "&H" & Mid(Txt_FX_ETX_YY.Text, m, 2)
                            data_send(l - 1 + i + j) = List_ETX(l)
                        Next
                    End If

                    Txt_FX_CheckSum_YY.Text = Form_21_PanasonicPlc.Mitsubishi_FX_checkSum(Txt_send_YY.Text)
                    n = Len(Txt_FX_CheckSum_YY.Text)
                    For l = 1 To n
                        List_CheckSum(l) = "&H" & Hex(Asc(Mid(Txt_FX_CheckSum_YY.Text, l, 1)))
                        data_send(l - 1 + i + j + k) = List_CheckSum(l)
                    Next


                    RS232.Write(data_send, 0, data_send.Length()) 'send porttxt2
                    Timer_all_Receive.Enabled = True

                Case "MBit"

                    Timer_all_send.Interval = CInt(NmrUD_FXReadMMSamplingSec.Value * 1000)

                    ' M numbers are divided by 8 with integer division before 256 is added, so M0
                    ' to M7 share one address. For example, M20 gives 20 \ 8 = 2, and 2 + 256 =
                    ' 258 = &H0102. The quantity is sent as entered.
                    Dim decimalValue As Integer = CInt(NmrUD_FX_Address_MM.Value \ 8 + 256)

                    Dim qty_MM As Integer = CInt(NmrUD_FX_qty_MM.Value)

                    Txt_send_MM.Text = "0" & String.Format("{0:X4}", decimalValue) & String.Format("{0:X2}", qty_MM)

                    i = Len(Txt_FX_STX_MM.Text) / 2
                    j = Len(Txt_send_MM.Text)
                    k = Len(Txt_FX_ETX_MM.Text) / 2

                    ReDim data_send(i + j + k - 1 + 2)

                    If i >= 1 Then
                        For l = 1 To i
                            m = l * 2 - 1
                            List_STX(l) = "&H" & Mid(Txt_FX_STX_MM.Text, m, 2)
                            data_send(l - 1 + 0) = List_STX(l)
                        Next
                    End If

                    For l = 1 To j
                        List(l) = "&H" & Hex(Asc(Mid(Txt_send_MM.Text, l, 1)))
                        data_send(l - 1 + i) = List(l)
                    Next
                    If k >= 1 Then
                        For l = 1 To k
                            m = l * 2 - 1
                            List_ETX(l) = "&H" & Mid(Txt_FX_ETX_MM.Text, m, 2)
                            data_send(l - 1 + i + j) = List_ETX(l)
                        Next
                    End If

                    Txt_FX_CheckSum_MM.Text = Form_21_PanasonicPlc.Mitsubishi_FX_checkSum(Txt_send_MM.Text)
                    n = Len(Txt_FX_CheckSum_MM.Text)
                    For l = 1 To n
                        List_CheckSum(l) = "&H" & Hex(Asc(Mid(Txt_FX_CheckSum_MM.Text, l, 1)))
                        data_send(l - 1 + i + j + k) = List_CheckSum(l)
                    Next


                    RS232.Write(data_send, 0, data_send.Length()) 'send porttxt2
                    Timer_all_Receive.Enabled = True

                Case "TBit"
                    Timer_all_send.Interval = CInt(NmrUD_FXReadTTSamplingSec.Value * 1000)

                    ' T uses base 192, so T5 gives 197 = &H00C5.
                    Dim decimalValue As Integer = CInt(NmrUD_FX_Address_TT.Value + 192)

                    Dim qty_TT As Integer = CInt(NmrUD_FX_qty_TT.Value)

                    Txt_send_TT.Text = "0" & String.Format("{0:X4}", decimalValue) & String.Format("{0:X2}", qty_TT)

                    i = Len(Txt_FX_STX_TT.Text) / 2
                    j = Len(Txt_send_TT.Text)
                    k = Len(Txt_FX_ETX_TT.Text) / 2


                    ReDim data_send(i + j + k - 1 + 2)

                    If i >= 1 Then
                        For l = 1 To i
                            m = l * 2 - 1
                            List_STX(l) = "&H" & Mid(Txt_FX_STX_TT.Text, m, 2)
                            data_send(l - 1 + 0) = List_STX(l)
                        Next
                    End If

                    For l = 1 To j
                        List(l) = "&H" & Hex(Asc(Mid(Txt_send_TT.Text, l, 1)))
                        data_send(l - 1 + i) = List(l)
                    Next
                    If k >= 1 Then
                        For l = 1 To k
                            m = l * 2 - 1
                            List_ETX(l) = "&H" & Mid(Txt_FX_ETX_TT.Text, m, 2)
                            data_send(l - 1 + i + j) = List_ETX(l)
                        Next
                    End If

                    Txt_FX_CheckSum_TT.Text = Form_21_PanasonicPlc.Mitsubishi_FX_checkSum(Txt_send_TT.Text)
                    n = Len(Txt_FX_CheckSum_TT.Text)
                    For l = 1 To n
                        List_CheckSum(l) = "&H" & Hex(Asc(Mid(Txt_FX_CheckSum_TT.Text, l, 1)))
                        data_send(l - 1 + i + j + k) = List_CheckSum(l)
                    Next


                    RS232.Write(data_send, 0, data_send.Length()) 'send porttxt2
                    Timer_all_Receive.Enabled = True

                Case "CBit"

                    Timer_all_send.Interval = CInt(NmrUD_FXReadCCSamplingSec.Value * 1000)

                    ' C uses base 448, so C0 gives 448 = &H01C0.
                    Dim decimalValue As Integer = CInt(NmrUD_FX_Address_CC.Value + 448)

                    Dim qty_CC As Integer = CInt(NmrUD_FX_qty_CC.Value)

                    Txt_send_CC.Text = "0" & String.Format("{0:X4}", decimalValue) & String.Format("{0:X2}", qty_CC)

                    i = Len(Txt_FX_STX_CC.Text) / 2
                    j = Len(Txt_send_CC.Text)
                    k = Len(Txt_FX_ETX_CC.Text) / 2

                    ReDim data_send(i + j + k - 1 + 2)

                    If i >= 1 Then
                        For l = 1 To i
                            m = l * 2 - 1
                            List_STX(l) = "&H" & Mid(Txt_FX_STX_CC.Text, m, 2)
                            data_send(l - 1 + 0) = List_STX(l)
                        Next
                    End If

                    For l = 1 To j
                        List(l) = "&H" & Hex(Asc(Mid(Txt_send_CC.Text, l, 1)))
                        data_send(l - 1 + i) = List(l)
                    Next
                    If k >= 1 Then
                        For l = 1 To k
                            m = l * 2 - 1
                            List_ETX(l) = "&H" & Mid(Txt_FX_ETX_CC.Text, m, 2)
                            data_send(l - 1 + i + j) = List_ETX(l)
                        Next
                    End If

                    Txt_FX_CheckSum_CC.Text = Form_21_PanasonicPlc.Mitsubishi_FX_checkSum(Txt_send_CC.Text)
                    n = Len(Txt_FX_CheckSum_CC.Text)
                    For l = 1 To n
                        List_CheckSum(l) = "&H" & Hex(Asc(Mid(Txt_FX_CheckSum_CC.Text, l, 1)))
                        data_send(l - 1 + i + j + k) = List_CheckSum(l)
                    Next


                    RS232.Write(data_send, 0, data_send.Length()) 'send porttxt2
                    Timer_all_Receive.Enabled = True

                Case "SMBit"

                    Timer_all_send.Interval = CInt(NmrUD_FXReadSMSamplingSec.Value * 1000)

                    ' SM uses base 480 = &H01E0. The entered number is added directly, without the
                    ' division by 8 used for M.
                    Dim decimalValue As Integer = CInt(NmrUD_FX_Address_SM.Value + 480)
                    Dim qty_SM As Integer = CInt(NmrUD_FX_qty_SM.Value)

                    Txt_send_SM.Text = "0" & String.Format("{0:X4}", decimalValue) & String.Format("{0:X2}", qty_SM)

                    i = Len(Txt_FX_STX_SM.Text) / 2
                    j = Len(Txt_send_SM.Text)
                    k = Len(Txt_FX_ETX_SM.Text) / 2

                    ReDim data_send(i + j + k - 1 + 2)

                    If i >= 1 Then
                        For l = 1 To i
                            m = l * 2 - 1
                            List_STX(l) = "&H" & Mid(Txt_FX_STX_SM.Text, m, 2)
                            data_send(l - 1 + 0) = List_STX(l)
                        Next
                    End If

                    For l = 1 To j
                        List(l) = "&H" & Hex(Asc(Mid(Txt_send_SM.Text, l, 1)))
                        data_send(l - 1 + i) = List(l)
                    Next
                    If k >= 1 Then
                        For l = 1 To k
                            m = l * 2 - 1
                            List_ETX(l) = "&H" & Mid(Txt_FX_ETX_SM.Text, m, 2)
                            data_send(l - 1 + i + j) = List_ETX(l)
                        Next
                    End If

                    Txt_FX_CheckSum_SM.Text = Form_21_PanasonicPlc.Mitsubishi_FX_checkSum(Txt_send_SM.Text)
                    n = Len(Txt_FX_CheckSum_SM.Text)
                    For l = 1 To n
                        List_CheckSum(l) = "&H" & Hex(Asc(Mid(Txt_FX_CheckSum_SM.Text, l, 1)))
                        data_send(l - 1 + i + j + k) = List_CheckSum(l)
                    Next


                    RS232.Write(data_send, 0, data_send.Length()) 'send porttxt2
                    Timer_all_Receive.Enabled = True
                Case "DWord"

                    Timer_all_send.Interval = CInt(NmrUD_FXReadDDSamplingSec.Value * 1000)

                    ' Each D register takes two address units, so the number is doubled before the
                    ' base is added: D10 gives 20 + 4096 = 4116 = &H1014.
                    Dim decimalValue As Integer = CInt(NmrUD_FX_Address_DD.Value * 2 + 4096) '1000 ให้เป็น Hex คือ 4096

                    ' The quantity is doubled to match, so 3 registers send "06".
                    Dim qty_TT As Integer = CInt(NmrUD_FX_qty_DD.Value * 2)

                    Txt_send_DD.Text = "0" & String.Format("{0:X4}", decimalValue) & String.Format("{0:X2}", qty_TT)

                    i = Len(Txt_FX_STX_DD.Text) / 2
                    j = Len(Txt_send_DD.Text)
                    k = Len(Txt_FX_ETX_DD.Text) / 2


                    ReDim data_send(i + j + k - 1 + 2)

                    If i >= 1 Then
                        For l = 1 To i
                            m = l * 2 - 1
                            List_STX(l) = "&H" & Mid(Txt_FX_STX_DD.Text, m, 2)
                            data_send(l - 1 + 0) = List_STX(l)
                        Next
                    End If

                    For l = 1 To j
                        List(l) = "&H" & Hex(Asc(Mid(Txt_send_DD.Text, l, 1)))
                        data_send(l - 1 + i) = List(l)
                    Next
                    If k >= 1 Then
                        For l = 1 To k
                            m = l * 2 - 1
                            List_ETX(l) = "&H" & Mid(Txt_FX_ETX_DD.Text, m, 2)
                            data_send(l - 1 + i + j) = List_ETX(l)
                        Next
                    End If

                    Txt_FX_CheckSum_DD.Text = Form_21_PanasonicPlc.Mitsubishi_FX_checkSum(Txt_send_DD.Text)
                    n = Len(Txt_FX_CheckSum_DD.Text)
                    For l = 1 To n
                        List_CheckSum(l) = "&H" & Hex(Asc(Mid(Txt_FX_CheckSum_DD.Text, l, 1)))
                        data_send(l - 1 + i + j + k) = List_CheckSum(l)
                    Next


                    RS232.Write(data_send, 0, data_send.Length()) 'send porttxt2


                    ' This labels row 0, from column 2 up to DataGridColumn_show_DD - 3. Column l
                    ' shows address + l - 2, so with address 100, column 2 reads " D 100" and
                    ' column 3 reads " D 101". The test inside the loop skips columns 0 and 1. The
                    ' labels are set after the write, whether or not a reply arrives.
                    For l = 0 To DataGridColumn_show_DD - 3
                        If l >= 2 Then
                            Dgv_FXReadDD(l, 0).Value = " D " & CStr(NmrUD_FX_Address_DD.Value - 2 + l)
                        End If
                    Next
                    Timer_all_Receive.Enabled = True

                Case "TEV"
                    Timer_all_send.Interval = CInt(NmrUD_FXReadTEVSamplingSec.Value * 1000)

                    ' Doubled like D, but on base 2048: entry 4 gives 8 + 2048 = 2056 = &H0808.
                    ' The quantity is doubled too.
                    Dim decimalValue As Integer = CInt(NmrUD_FX_Address_TEV.Value * 2 + 2048)

                    Dim qty_TEV As Integer = CInt(NmrUD_FX_qty_TEV.Value * 2)

                    Txt_send_TEV.Text = "0" & String.Format("{0:X4}", decimalValue) & String.Format("{0:X2}", qty_TEV)

                    i = Len(Txt_FX_STX_TEV.Text) / 2
                    j = Len(Txt_send_TEV.Text)
                    k = Len(Txt_FX_ETX_TEV.Text) / 2


                    ReDim data_send(i + j + k - 1 + 2)

                    If i >= 1 Then
                        For l = 1 To i
                            m = l * 2 - 1
                            List_STX(l) = "&H" & Mid(Txt_FX_STX_TEV.Text, m, 2)
                            data_send(l - 1 + 0) = List_STX(l)
                        Next
                    End If

                    For l = 1 To j
                        List(l) = "&H" & Hex(Asc(Mid(Txt_send_TEV.Text, l, 1)))
                        data_send(l - 1 + i) = List(l)
                    Next
                    If k >= 1 Then
                        For l = 1 To k
                            m = l * 2 - 1
                            List_ETX(l) = "&H" & Mid(Txt_FX_ETX_TEV.Text, m, 2)
                            data_send(l - 1 + i + j) = List_ETX(l)
                        Next
                    End If

                    Txt_FX_CheckSum_TEV.Text = Form_21_PanasonicPlc.Mitsubishi_FX_checkSum(Txt_send_TEV.Text)
                    n = Len(Txt_FX_CheckSum_TEV.Text)
                    For l = 1 To n
                        List_CheckSum(l) = "&H" & Hex(Asc(Mid(Txt_FX_CheckSum_TEV.Text, l, 1)))
                        data_send(l - 1 + i + j + k) = List_CheckSum(l)
                    Next

                    RS232.Write(data_send, 0, data_send.Length()) 'send porttxt2
                    Timer_all_Receive.Enabled = True

                Case "CEV"
                    Timer_all_send.Interval = CInt(NmrUD_FXReadCEVSamplingSec.Value * 1000)

                    ' Doubled on base 2560: entry 0 gives &H0A00, and entry 10 gives 20 + 2560 =
                    ' 2580 = &H0A14.
                    Dim decimalValue As Integer = CInt(NmrUD_FX_Address_CEV.Value * 2 + 2560)

                    Dim qty_CEV As Integer = CInt(NmrUD_FX_qty_CEV.Value * 2)

                    Txt_send_CEV.Text = "0" & String.Format("{0:X4}", decimalValue) & String.Format("{0:X2}", qty_CEV)

                    i = Len(Txt_FX_STX_CEV.Text) / 2
                    j = Len(Txt_send_CEV.Text)
                    k = Len(Txt_FX_ETX_CEV.Text) / 2


                    ReDim data_send(i + j + k - 1 + 2)

                    If i >= 1 Then
                        For l = 1 To i
                            m = l * 2 - 1
                            List_STX(l) = "&H" & Mid(Txt_FX_STX_CEV.Text, m, 2)
                            data_send(l - 1 + 0) = List_STX(l)
                        Next
                    End If

                    For l = 1 To j
                        List(l) = "&H" & Hex(Asc(Mid(Txt_send_CEV.Text, l, 1)))
                        data_send(l - 1 + i) = List(l)
                    Next
                    If k >= 1 Then
                        For l = 1 To k
                            m = l * 2 - 1
                            List_ETX(l) = "&H" & Mid(Txt_FX_ETX_CEV.Text, m, 2)
                            data_send(l - 1 + i + j) = List_ETX(l)
                        Next
                    End If

                    Txt_FX_CheckSum_CEV.Text = Form_21_PanasonicPlc.Mitsubishi_FX_checkSum(Txt_send_CEV.Text)
                    n = Len(Txt_FX_CheckSum_CEV.Text)
                    For l = 1 To n
                        List_CheckSum(l) = "&H" & Hex(Asc(Mid(Txt_FX_CheckSum_CEV.Text, l, 1)))
                        data_send(l - 1 + i + j + k) = List_CheckSum(l)
                    Next

                    RS232.Write(data_send, 0, data_send.Length()) 'send porttxt2
                    Timer_all_Receive.Enabled = True

                Case "CCEV"
                    Timer_all_send.Interval = CInt(NmrUD_FXReadCCEVSamplingSec.Value * 1000)

                    ' Numbers are counted from 200, so 200 maps to base 3072 (&H0C00) and 201 to
                    ' 3074 (&H0C02). An entry below 200 gives a negative value, which X4 prints as
                    ' eight hex digits.
                    Dim decimalValue As Integer = CInt((NmrUD_FX_Address_CCEV.Value - 200) * 2 + 3072)

                    ' The quantity is multiplied by 4, so 2 entries send "08".
                    Dim qty_CCEV As Integer = CInt(NmrUD_FX_qty_CCEV.Value * 2 * 2) '4 bytes คือ 2 words

                    Txt_send_CCEV.Text = "0" & String.Format("{0:X4}", decimalValue) & String.Format("{0:X2}", qty_CCEV)

                    i = Len(Txt_FX_STX_CCEV.Text) / 2
                    j = Len(Txt_send_CCEV.Text)
                    k = Len(Txt_FX_ETX_CCEV.Text) / 2


                    ReDim data_send(i + j + k - 1 + 2)

                    If i >= 1 Then
                        For l = 1 To i
                            m = l * 2 - 1
                            List_STX(l) = "&H" & Mid(Txt_FX_STX_CCEV.Text, m, 2)
                            data_send(l - 1 + 0) = List_STX(l)
                        Next
                    End If

                    For l = 1 To j
                        List(l) = "&H" & Hex(Asc(Mid(Txt_send_CCEV.Text, l, 1)))
                        data_send(l - 1 + i) = List(l)
                    Next
                    If k >= 1 Then
                        For l = 1 To k
                            m = l * 2 - 1
                            List_ETX(l) = "&H" & Mid(Txt_FX_ETX_CCEV.Text, m, 2)
                            data_send(l - 1 + i + j) = List_ETX(l)
                        Next
                    End If

                    Txt_FX_CheckSum_CCEV.Text = Form_21_PanasonicPlc.Mitsubishi_FX_checkSum(Txt_send_CCEV.Text)
                    n = Len(Txt_FX_CheckSum_CCEV.Text)
                    For l = 1 To n
                        List_CheckSum(l) = "&H" & Hex(Asc(Mid(Txt_FX_CheckSum_CCEV.Text, l, 1)))
                        data_send(l - 1 + i + j + k) = List_CheckSum(l)
                    Next

                    RS232.Write(data_send, 0, data_send.Length()) 'send porttxt2
                    Timer_all_Receive.Enabled = True

                Case "SpecialD"
                    Timer_all_send.Interval = CInt(NmrUD_FXReadSpecialDSamplingSec.Value * 1000)

                    ' Counted from 8000 on base 3584: 8000 gives &H0E00, and 8005 gives 10 + 3584
                    ' = 3594 = &H0E0A. Below 8000 the value turns negative, and X4 then prints all
                    ' eight digits, which lengthens the command.
                    Dim decimalValue As Integer = CInt((NmrUD_FX_Address_SpecialD.Value - 8000) * 2 + 3584)

                    Dim qty_Special_D As Integer = CInt(NmrUD_FX_qty_SpecialD.Value * 2)

                    Txt_send_SpecialD.Text = "0" & String.Format("{0:X4}", decimalValue) & String.Format("{0:X2}", qty_Special_D)

                    i = Len(Txt_FX_STX_SpecialD.Text) / 2
                    j = Len(Txt_send_SpecialD.Text)
                    k = Len(Txt_FX_ETX_SpecialD.Text) / 2


                    ReDim data_send(i + j + k - 1 + 2)

                    If i >= 1 Then
                        For l = 1 To i
                            m = l * 2 - 1
                            List_STX(l) = "&H" & Mid(Txt_FX_STX_SpecialD.Text, m, 2)
                            data_send(l - 1 + 0) = List_STX(l)
                        Next
                    End If

                    For l = 1 To j
                        List(l) = "&H" & Hex(Asc(Mid(Txt_send_SpecialD.Text, l, 1)))
                        data_send(l - 1 + i) = List(l)
                    Next
                    If k >= 1 Then
                        For l = 1 To k
                            m = l * 2 - 1
                            List_ETX(l) = "&H" & Mid(Txt_FX_ETX_SpecialD.Text, m, 2)
                            data_send(l - 1 + i + j) = List_ETX(l)
                        Next
                    End If

                    Txt_FX_CheckSum_SpecialD.Text = Form_21_PanasonicPlc.Mitsubishi_FX_checkSum(Txt_send_SpecialD.Text)
                    n = Len(Txt_FX_CheckSum_SpecialD.Text)
                    For l = 1 To n
                        List_CheckSum(l) = "&H" & Hex(Asc(Mid(Txt_FX_CheckSum_SpecialD.Text, l, 1)))
                        data_send(l - 1 + i + j + k) = List_CheckSum(l)
                    Next


                    RS232.Write(data_send, 0, data_send.Length()) 'send porttxt2
                    ' Only a case that reaches its write enables Timer_all_Receive. An exception
                    ' before that point leaves the receive timer as it was.
                    Timer_all_Receive.Enabled = True

            End Select

        Catch ex As Exception
            ' Any failure while building or sending the frame ends here. The send timer is
            ' paused while the message is shown and then runs again only if it was running, so a
            ' polled request is tried again on the next tick and a button's single read starts
            ' no polling.
            Dim sendTimerWasRunning As Boolean = Timer_all_send.Enabled
            Timer_all_send.Enabled = False
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Timer_all_send.Enabled = sendTimerWasRunning
        End Try
    End Sub

End Class
