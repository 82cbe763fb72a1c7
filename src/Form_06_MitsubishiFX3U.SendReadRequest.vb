' Builds one read-request frame on each tick of Timer_all_send and writes it to the serial port
' RS232, with the Select on Receive_kind choosing the device area. Each branch turns its address
' and quantity controls into a request text of "E0", five address digits and two quantity digits.
' It wraps that text between STX and ETX bytes parsed from hex text boxes, then appends checksum
' characters that Form_21_PanasonicPlc.Mitsubishi_FX_checkSum computes from the request text
' alone. The request and checksum are written into the branch's text boxes and read back from
' there, so the form shows what went out. Timer_all_Receive is enabled only after a successful
' write, and one Catch reports any failure.
Imports System.IO.Ports
Imports PELLATIX.Util.HYIniFile
Imports System.Math
Imports System.Data.SqlClient

Partial Public Class Form_06_MitsubishiFX3U
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each tick sends at most one frame and resets the timer period from the chosen branch's
    ''' sampling control, so the next period uses the current setting. Receive_kind must equal one
    ''' of the Case strings exactly, including the space in "T Coil" and "C Coil".
    ''' </summary>
    Private Sub Timer_all_send_Tick(sender As Object, e As EventArgs) Handles Timer_all_send.Tick
        Try

            ' The receive boxes and mReceiveByte are reset before any frame is built. They are
            ' cleared even when Receive_kind matches no branch or the build throws later.
            TxtReceiveHex.Text = ""
            TxtReceive.Text = ""
            TxtReceive_2.Text = ""
            mReceiveByte = 0

            ' Every loop counts i from 1. j = 2i - 1 is the 1-based start of the i-th hex pair in
            ' an STX or ETX text, so pair 2 starts at character 3.
            Dim i As Integer
            Dim j As Integer
            Dim STX_Count, Send_Length, ETX_Count As Integer
            ' The work arrays are used from index 1, so STX_Hex and ETX_Hex take at most two
            ' entries, Send_Hex ten and CheckSum_Hex twelve. Longer input throws
            ' IndexOutOfRangeException. The Buffer(20) declared below is replaced by a fresh
            ' zero-filled array from ReDim in each branch.
            Dim STX_Hex(2) As String
            Dim Send_Hex(10) As String
            Dim ETX_Hex(2) As String
            Dim CheckSum_Hex(12) As String
            Dim Buffer(20) As Byte


            ' All branches follow the same steps with their own controls. They differ in the
            ' address base, in how the entered number is scaled, and in the quantity factor: 1 for
            ' bit areas, 2 for DWord, TEV, CEV, SpecialD and RWord, and 4 for CCEV.
            Select Case Receive_kind
                Case "XBit"
                    ' Interval is in milliseconds, so 0.5 seconds gives 500. The Decimal product
                    ' is narrowed to Integer with rounding half to even.
                    Timer_all_send.Interval = NmrUD_FX3UReadX_SamplingSec.Value * 1000
                    ' The bit address is the entered number plus &H8CA0, so 0 gives &H8CA0 and 10
                    ' gives &H8CAA.
                    Dim Address As Integer = NmrUD_FX3UReadX_Address.Value + &H8CA0
                    Dim ii_qty As Integer = NmrUD_FX3UReadX_qty.Value
                    ' X5 pads the address to five hex digits and X2 pads the quantity to two, so
                    ' address 0 with quantity 8 gives "E008CA008", nine characters. Neither format
                    ' truncates: quantity 256 gives "100" and a ten-character request.
                    Txt_FX3UReadX_send.Text = "E0" + String.Format("{0:X5}", Address) + String.Format("{0:X2}", ii_qty)
                    ' Each STX byte is written as two hex digits. The division is floating point
                    ' and the Integer assignment rounds half to even, so 2 characters give 1 byte,
                    ' 3 give 2 (from 1.5) and 1 gives 0 (from 0.5).
                    STX_Count = Len(Txt_FX3UReadX_STX.Text) / 2
                    Send_Length = Len(Txt_FX3UReadX_send.Text)
                    ' ETX_Count follows the same two-digits-per-byte rule and rounding as
                    ' STX_Count.
                    ETX_Count = Len(Txt_FX3UReadX_ETX.Text) / 2

                    ' The layout is STX bytes, then request characters, then ETX bytes, then
                    ' checksum characters. The upper bound is the three counts' sum + 1, which gives
                    ' sum + 2 elements, so two slots follow the ETX for the checksum.
                    ReDim Buffer(STX_Count + Send_Length + ETX_Count + 1)
                    ' Each hex pair becomes one byte: "02" becomes "&H02" and converts to 2. With
                    ' three characters the count is 2, and the second pass reads only the single
                    ' third digit. A non-hex character makes CByte throw.
                    If STX_Count >= 1 Then
                        For i = 1 To STX_Count
                            j = i * 2 - 1
                            STX_Hex(i) = "&H" + Mid(Txt_FX3UReadX_STX.Text, j, 2)
                            Buffer(i - 1) = CByte(STX_Hex(i))
                        Next
                    End If
                    ' Each request character is sent as its character code. Asc gives the code,
                    ' Hex writes it in hex and CByte parses it back, so "E" becomes &H45. The
                    ' request therefore travels as text, not as packed binary values.
                    For i = 1 To Send_Length
                        Send_Hex(i) = "&H" + Hex(Asc(Mid(Txt_FX3UReadX_send.Text, i, 1)))
                        Buffer(i - 1 + STX_Count) = CByte(Send_Hex(i))
                    Next

                    ' ETX bytes start right after the request, at offset STX_Count + Send_Length.
                    ' With an empty ETX box this block is skipped and the checksum follows the
                    ' request directly.
                    If ETX_Count >= 1 Then
                        For i = 1 To ETX_Count
                            j = i * 2 - 1
                            ETX_Hex(i) = "&H" + Mid(Txt_FX3UReadX_ETX.Text, j, 2)
                            Buffer(i - 1 + STX_Count + Send_Length) = CByte(ETX_Hex(i))

                        Next
                    End If

                    'checksum
                    Txt_FX3UReadX_CheckSum.Text = Form_21_PanasonicPlc.Mitsubishi_FX_checkSum(Txt_FX3UReadX_send.Text)
                    ' Only the request text goes into the checksum; STX and ETX bytes do not. Its
                    ' characters are sent as character codes, like the request. A result longer
                    ' than two characters runs past the buffer and throws, and a shorter one
                    ' leaves zero bytes that Write still sends.
                    Dim CheckSum_Length = Len(Txt_FX3UReadX_CheckSum.Text)
                    For i = 1 To CheckSum_Length
                        CheckSum_Hex(i) = "&H" + Hex(Asc(Mid(Txt_FX3UReadX_CheckSum.Text, i, 1)))
                        ' The checksum starts right after the ETX, at offset STX_Count+Send_Length+ETX_Count.
                        Buffer(i - 1 + STX_Count + Send_Length + ETX_Count) = CByte(CheckSum_Hex(i))
                    Next


                    ' Buffer.Length is the whole reserved size. With 1 STX byte, the
                    ' nine-character request and 1 ETX byte, 13 bytes go out: index 0 is STX, 1 to
                    ' 9 the request, 10 ETX, and 11 to 12 the checksum.
                    RS232.Write(Buffer, 0, Buffer.Length)
                    ' The receive timer is enabled only after Write returns, so a write that
                    ' throws leaves it as it was.
                    Timer_all_Receive.Enabled = True
                Case "YBit"
                    Timer_all_send.Interval = NmrUD_FX3UReadY_SamplingSec.Value * 1000
                    ' This branch builds the same frame as the X branch with base &H8BC0. Address
                    ' 5 with quantity 1 sends "E008BC501".
                    Dim Address As Integer = NmrUD_FX3UReadY_Address.Value + &H8BC0
                    Dim ii_qty As Integer = NmrUD_FX3UReadY_qty.Value
                    Txt_FX3UReadY_send.Text = "E0" + String.Format("{0:X5}", Address) + String.Format("{0:X2}", ii_qty)
                    STX_Count = Len(Txt_FX3UReadY_STX.Text) / 2
                    Send_Length = Len(Txt_FX3UReadY_send.Text)
                    ETX_Count = Len(Txt_FX3UReadY_ETX.Text) / 2

                    ReDim Buffer(STX_Count + Send_Length + ETX_Count + 1)
                    If STX_Count >= 1 Then
                        For i = 1 To STX_Count
                            j = i * 2 - 1
                            STX_Hex(i) = "&H" + Mid(Txt_FX3UReadY_STX.Text, j, 2)
                            Buffer(i - 1) = CByte(STX_Hex(i))
                        Next
                    End If
                    For i = 1 To Send_Length
                        Send_Hex(i) = "&H" + Hex(Asc(Mid(Txt_FX3UReadY_send.Text, i, 1)))
                        Buffer(i - 1 + STX_Count) = CByte(Send_Hex(i))
                    Next

                    If ETX_Count >= 1 Then
                        For i = 1 To ETX_Count
                            j = i * 2 - 1
                            ETX_Hex(i) = "&H" + Mid(Txt_FX3UReadY_ETX.Text, j, 2)
                            Buffer(i - 1 + STX_Count + Send_Length) = CByte(ETX_Hex(i))

                        Next
                    End If

                    'checksum
                    Txt_FX3UReadY_CheckSum.Text = Form_21_PanasonicPlc.Mitsubishi_FX_checkSum(Txt_FX3UReadY_send.Text)
                    Dim CheckSum_Length = Len(Txt_FX3UReadY_CheckSum.Text)
                    For i = 1 To CheckSum_Length
                        CheckSum_Hex(i) = "&H" + Hex(Asc(Mid(Txt_FX3UReadY_CheckSum.Text, i, 1)))
                        Buffer(i - 1 + STX_Count + Send_Length + ETX_Count) = CByte(CheckSum_Hex(i))
                    Next


                    RS232.Write(Buffer, 0, Buffer.Length)
                    Timer_all_Receive.Enabled = True
                Case "MBit"
                    Timer_all_send.Interval = NmrUD_FX3UReadM_SamplingSec.Value * 1000
                    ' The M number is rounded to Int64, divided by 8 with integer division, and
                    ' added to 34816 (&H8800). M20 gives 20 \ 8 = 2, so 34818 = &H8802, and every
                    ' number from 16 to 23 maps to that same address. The quantity is not scaled.
                    Dim Address As Integer = Convert.ToInt64(NmrUD_FX3UReadM_Address.Value) \ 8 + 34816
                    Dim ii_qty As Integer = NmrUD_FX3UReadM_qty.Value
                    Txt_FX3UReadM_send.Text = "E0" + String.Format("{0:X5}", Address) + String.Format("{0:X2}", ii_qty)
                    STX_Count = Len(Txt_FX3UReadM_STX.Text) / 2
                    Send_Length = Len(Txt_FX3UReadM_send.Text)
                    ETX_Count = Len(Txt_FX3UReadM_ETX.Text) / 2

                    ReDim Buffer(STX_Count + Send_Length + ETX_Count + 1)
                    If STX_Count >= 1 Then
                        For i = 1 To STX_Count
                            j = i * 2 - 1
                            STX_Hex(i) = "&H" + Mid(Txt_FX3UReadM_STX.Text, j, 2)
                            Buffer(i - 1) = CByte(STX_Hex(i))
                        Next
                    End If
                    For i = 1 To Send_Length
                        Send_Hex(i) = "&H" + Hex(Asc(Mid(Txt_FX3UReadM_send.Text, i, 1)))
                        Buffer(i - 1 + STX_Count) = CByte(Send_Hex(i))
                    Next

                    If ETX_Count >= 1 Then
                        For i = 1 To ETX_Count
                            j = i * 2 - 1
                            ETX_Hex(i) = "&H" + Mid(Txt_FX3UReadM_ETX.Text, j, 2)
                            Buffer(i - 1 + STX_Count + Send_Length) = CByte(ETX_Hex(i))

                        Next
                    End If

                    'checksum
                    Txt_FX3UReadM_CheckSum.Text = Form_21_PanasonicPlc.Mitsubishi_FX_checkSum(Txt_FX3UReadM_send.Text)
                    Dim CheckSum_Length = Len(Txt_FX3UReadM_CheckSum.Text)
                    For i = 1 To CheckSum_Length
                        CheckSum_Hex(i) = "&H" + Hex(Asc(Mid(Txt_FX3UReadM_CheckSum.Text, i, 1)))
                        Buffer(i - 1 + STX_Count + Send_Length + ETX_Count) = CByte(CheckSum_Hex(i))
                    Next


                    RS232.Write(Buffer, 0, Buffer.Length)
                    Timer_all_Receive.Enabled = True
                Case "T Coil"
                    Timer_all_send.Interval = NmrUD_FX3UReadTbit_SamplingSec.Value * 1000
                    ' The base is &H9300, so T0 puts "09300" in the request.
                    Dim Address As Integer = NmrUD_FX3UReadTbit_Address.Value + &H9300
                    Dim ii_qty As Integer = NmrUD_FX3UReadTbit_qty.Value
                    Txt_FX3UReadTbit_send.Text = "E0" + String.Format("{0:X5}", Address) + String.Format("{0:X2}", ii_qty)
                    STX_Count = Len(Txt_FX3UReadTbit_STX.Text) / 2
                    Send_Length = Len(Txt_FX3UReadTbit_send.Text)
                    ETX_Count = Len(Txt_FX3UReadTbit_ETX.Text) / 2

                    ReDim Buffer(STX_Count + Send_Length + ETX_Count + 1)
                    If STX_Count >= 1 Then
                        For i = 1 To STX_Count
                            j = i * 2 - 1
                            STX_Hex(i) = "&H" + Mid(Txt_FX3UReadTbit_STX.Text, j, 2)
                            Buffer(i - 1) = CByte(STX_Hex(i))
                        Next
                    End If
                    For i = 1 To Send_Length
                        Send_Hex(i) = "&H" + Hex(Asc(Mid(Txt_FX3UReadTbit_send.Text, i, 1)))
                        Buffer(i - 1 + STX_Count) = CByte(Send_Hex(i))
                    Next

                    If ETX_Count >= 1 Then
                        For i = 1 To ETX_Count
                            j = i * 2 - 1
                            ETX_Hex(i) = "&H" + Mid(Txt_FX3UReadTbit_ETX.Text, j, 2)
                            Buffer(i - 1 + STX_Count + Send_Length) = CByte(ETX_Hex(i))

                        Next
                    End If

                    'checksum
                    Txt_FX3UReadTbit_CheckSum.Text = Form_21_PanasonicPlc.Mitsubishi_FX_checkSum(Txt_FX3UReadTbit_send.Text)
                    Dim CheckSum_Length = Len(Txt_FX3UReadTbit_CheckSum.Text)
                    For i = 1 To CheckSum_Length
                        CheckSum_Hex(i) = "&H" + Hex(Asc(Mid(Txt_FX3UReadTbit_CheckSum.Text, i, 1)))
                        Buffer(i - 1 + STX_Count + Send_Length + ETX_Count) = CByte(CheckSum_Hex(i))
                    Next


                    RS232.Write(Buffer, 0, Buffer.Length)
                    Timer_all_Receive.Enabled = True
                Case "C Coil"
                    Timer_all_send.Interval = NmrUD_FX3UReadCbit_SamplingSec.Value * 1000
                    ' The base is &H92E0, so C10 gives &H92EA.
                    Dim Address As Integer = NmrUD_FX3UReadCbit_Address.Value + &H92E0
                    Dim ii_qty As Integer = NmrUD_FX3UReadCbit_qty.Value
                    Txt_FX3UReadCbit_send.Text = "E0" + String.Format("{0:X5}", Address) + String.Format("{0:X2}", ii_qty)
                    STX_Count = Len(Txt_FX3UReadCbit_STX.Text) / 2
                    Send_Length = Len(Txt_FX3UReadCbit_send.Text)
                    ETX_Count = Len(Txt_FX3UReadCbit_ETX.Text) / 2

                    ReDim Buffer(STX_Count + Send_Length + ETX_Count + 1)
                    If STX_Count >= 1 Then
                        For i = 1 To STX_Count
                            j = i * 2 - 1
                            STX_Hex(i) = "&H" + Mid(Txt_FX3UReadCbit_STX.Text, j, 2)
                            Buffer(i - 1) = CByte(STX_Hex(i))
                        Next
                    End If
                    For i = 1 To Send_Length
                        Send_Hex(i) = "&H" + Hex(Asc(Mid(Txt_FX3UReadCbit_send.Text, i, 1)))
                        Buffer(i - 1 + STX_Count) = CByte(Send_Hex(i))
                    Next

                    If ETX_Count >= 1 Then
                        For i = 1 To ETX_Count
                            j = i * 2 - 1
                            ETX_Hex(i) = "&H" + Mid(Txt_FX3UReadCbit_ETX.Text, j, 2)
                            Buffer(i - 1 + STX_Count + Send_Length) = CByte(ETX_Hex(i))

                        Next
                    End If

                    'checksum
                    Txt_FX3UReadCbit_CheckSum.Text = Form_21_PanasonicPlc.Mitsubishi_FX_checkSum(Txt_FX3UReadCbit_send.Text)
                    Dim CheckSum_Length = Len(Txt_FX3UReadCbit_CheckSum.Text)
                    For i = 1 To CheckSum_Length
                        CheckSum_Hex(i) = "&H" + Hex(Asc(Mid(Txt_FX3UReadCbit_CheckSum.Text, i, 1)))
                        Buffer(i - 1 + STX_Count + Send_Length + ETX_Count) = CByte(CheckSum_Hex(i))
                    Next


                    RS232.Write(Buffer, 0, Buffer.Length)
                    Timer_all_Receive.Enabled = True
                Case "SMBit"
                    Timer_all_send.Interval = NmrUD_FX3UReadSM_SamplingSec.Value * 1000
                    ' The base is &H8C00, so SM3 gives &H8C03.
                    Dim Address As Integer = NmrUD_FX3UReadSM_Address.Value + &H8C00
                    Dim ii_qty As Integer = NmrUD_FX3UReadSM_qty.Value
                    Txt_FX3UReadSM_send.Text = "E0" + String.Format("{0:X5}", Address) + String.Format("{0:X2}", ii_qty)
                    STX_Count = Len(Txt_FX3UReadSM_STX.Text) / 2
                    Send_Length = Len(Txt_FX3UReadSM_send.Text)
                    ETX_Count = Len(Txt_FX3UReadSM_ETX.Text) / 2

                    ReDim Buffer(STX_Count + Send_Length + ETX_Count + 1)
                    If STX_Count >= 1 Then
                        For i = 1 To STX_Count
                            j = i * 2 - 1
                            STX_Hex(i) = "&H" + Mid(Txt_FX3UReadSM_STX.Text, j, 2)
                            Buffer(i - 1) = CByte(STX_Hex(i))
                        Next
                    End If
                    For i = 1 To Send_Length
                        Send_Hex(i) = "&H" + Hex(Asc(Mid(Txt_FX3UReadSM_send.Text, i, 1)))
                        Buffer(i - 1 + STX_Count) = CByte(Send_Hex(i))
                    Next

                    If ETX_Count >= 1 Then
                        For i = 1 To ETX_Count
                            j = i * 2 - 1
                            ETX_Hex(i) = "&H" + Mid(Txt_FX3UReadSM_ETX.Text, j, 2)
                            Buffer(i - 1 + STX_Count + Send_Length) = CByte(ETX_Hex(i))

                        Next
                    End If

                    'checksum
                    Txt_FX3UReadSM_CheckSum.Text = Form_21_PanasonicPlc.Mitsubishi_FX_checkSum(Txt_FX3UReadSM_send.Text)
                    Dim CheckSum_Length = Len(Txt_FX3UReadSM_CheckSum.Text)
                    For i = 1 To CheckSum_Length
                        CheckSum_Hex(i) = "&H" + Hex(Asc(Mid(Txt_FX3UReadSM_CheckSum.Text, i, 1)))
                        Buffer(i - 1 + STX_Count + Send_Length + ETX_Count) = CByte(CheckSum_Hex(i))
                    Next


                    RS232.Write(Buffer, 0, Buffer.Length)
                    Timer_all_Receive.Enabled = True
                Case "DWord"
                    Timer_all_send.Interval = NmrUD_FX3UReadD_SamplingSec.Value * 1000
                    ' Word areas use two address units per register, and the quantity is doubled
                    ' too. D10 with quantity 3 gives 10*2 + &H4000 = &H4014 and 6, so the request
                    ' is "E00401406".
                    Dim Address As Integer = NmrUD_FX3UReadD_Address.Value * 2 + &H4000
                    Dim ii_qty As Integer = NmrUD_FX3UReadD_qty.Value * 2
                    Txt_send_DD.Text = "E0" + String.Format("{0:X5}", Address) + String.Format("{0:X2}", ii_qty)
                    STX_Count = Len(Txt_FX3UReadD_STX.Text) / 2
                    ' Send_Length, the byte loop and the checksum all read Txt_send_DD, the same
                    ' box the request was just written to, so all three stay consistent.
                    Send_Length = Len(Txt_send_DD.Text)
                    ETX_Count = Len(Txt_FX3UReadD_ETX.Text) / 2

                    ReDim Buffer(STX_Count + Send_Length + ETX_Count + 1)
                    If STX_Count >= 1 Then
                        For i = 1 To STX_Count
                            j = i * 2 - 1
                            STX_Hex(i) = "&H" + Mid(Txt_FX3UReadD_STX.Text, j, 2)
                            Buffer(i - 1) = CByte(STX_Hex(i))
                        Next
                    End If
                    For i = 1 To Send_Length
                        Send_Hex(i) = "&H" + Hex(Asc(Mid(Txt_send_DD.Text, i, 1)))
                        Buffer(i - 1 + STX_Count) = CByte(Send_Hex(i))
                    Next

                    If ETX_Count >= 1 Then
                        For i = 1 To ETX_Count
                            j = i * 2 - 1
                            ETX_Hex(i) = "&H" + Mid(Txt_FX3UReadD_ETX.Text, j, 2)
                            Buffer(i - 1 + STX_Count + Send_Length) = CByte(ETX_Hex(i))

                        Next
                    End If

                    'checksum
                    Txt_FX3UReadD_CheckSum.Text = Form_21_PanasonicPlc.Mitsubishi_FX_checkSum(Txt_send_DD.Text)
                    Dim CheckSum_Length = Len(Txt_FX3UReadD_CheckSum.Text)
                    For i = 1 To CheckSum_Length
                        CheckSum_Hex(i) = "&H" + Hex(Asc(Mid(Txt_FX3UReadD_CheckSum.Text, i, 1)))
                        Buffer(i - 1 + STX_Count + Send_Length + ETX_Count) = CByte(CheckSum_Hex(i))
                    Next


                    RS232.Write(Buffer, 0, Buffer.Length)
                    Timer_all_Receive.Enabled = True
                Case "TEV"
                    Timer_all_send.Interval = NmrUD_FX3UReadTEV_SamplingSec.Value * 1000
                    ' The base is &H1000 with two units per entry, so entry 5 gives &H100A, and
                    ' quantity 2 requests 4.
                    Dim Address As Integer = NmrUD_FX3UReadTEV_Address.Value * 2 + &H1000
                    Dim ii_qty As Integer = NmrUD_FX3UReadTEV_qty.Value * 2
                    Txt_FX3UReadTEV_send.Text = "E0" + String.Format("{0:X5}", Address) + String.Format("{0:X2}", ii_qty)
                    STX_Count = Len(Txt_FX3UReadTEV_STX.Text) / 2
                    Send_Length = Len(Txt_FX3UReadTEV_send.Text)
                    ETX_Count = Len(Txt_FX3UReadTEV_ETX.Text) / 2

                    ReDim Buffer(STX_Count + Send_Length + ETX_Count + 1)
                    If STX_Count >= 1 Then
                        For i = 1 To STX_Count
                            j = i * 2 - 1
                            STX_Hex(i) = "&H" + Mid(Txt_FX3UReadTEV_STX.Text, j, 2)
                            Buffer(i - 1) = CByte(STX_Hex(i))
                        Next
                    End If
                    For i = 1 To Send_Length
                        Send_Hex(i) = "&H" + Hex(Asc(Mid(Txt_FX3UReadTEV_send.Text, i, 1)))
                        Buffer(i - 1 + STX_Count) = CByte(Send_Hex(i))
                    Next

                    If ETX_Count >= 1 Then
                        For i = 1 To ETX_Count
                            j = i * 2 - 1
                            ETX_Hex(i) = "&H" + Mid(Txt_FX3UReadTEV_ETX.Text, j, 2)
                            Buffer(i - 1 + STX_Count + Send_Length) = CByte(ETX_Hex(i))

                        Next
                    End If

                    'checksum
                    Txt_FX3UReadTEV_CheckSum.Text = Form_21_PanasonicPlc.Mitsubishi_FX_checkSum(Txt_FX3UReadTEV_send.Text)
                    Dim CheckSum_Length = Len(Txt_FX3UReadTEV_CheckSum.Text)
                    For i = 1 To CheckSum_Length
                        CheckSum_Hex(i) = "&H" + Hex(Asc(Mid(Txt_FX3UReadTEV_CheckSum.Text, i, 1)))
                        Buffer(i - 1 + STX_Count + Send_Length + ETX_Count) = CByte(CheckSum_Hex(i))
                    Next


                    RS232.Write(Buffer, 0, Buffer.Length)
                    Timer_all_Receive.Enabled = True
                Case "CEV"
                    Timer_all_send.Interval = NmrUD_FX3UReadCEV_SamplingSec.Value * 1000
                    ' The address comes from NmrUD_FX_Address_CEV and the STX from Txt_FX_STX_CEV.
                    ' The quantity, ETX and checksum use NmrUD_FX3UReadCEV_ and Txt_FX3UReadCEV_
                    ' controls. The base is &HA00, so entry 3 gives &HA06.
                    Dim Address As Integer = NmrUD_FX_Address_CEV.Value * 2 + &HA00
                    Dim ii_qty As Integer = NmrUD_FX3UReadCEV_qty.Value * 2
                    Txt_FX3UReadCEV_send.Text = "E0" + String.Format("{0:X5}", Address) + String.Format("{0:X2}", ii_qty)
                    STX_Count = Len(Txt_FX_STX_CEV.Text) / 2
                    Send_Length = Len(Txt_FX3UReadCEV_send.Text)
                    ETX_Count = Len(Txt_FX3UReadCEV_ETX.Text) / 2

                    ReDim Buffer(STX_Count + Send_Length + ETX_Count + 1)
                    If STX_Count >= 1 Then
                        For i = 1 To STX_Count
                            j = i * 2 - 1
                            STX_Hex(i) = "&H" + Mid(Txt_FX_STX_CEV.Text, j, 2)
                            Buffer(i - 1) = CByte(STX_Hex(i))
                        Next
                    End If
                    For i = 1 To Send_Length
                        Send_Hex(i) = "&H" + Hex(Asc(Mid(Txt_FX3UReadCEV_send.Text, i, 1)))
                        Buffer(i - 1 + STX_Count) = CByte(Send_Hex(i))
                    Next

                    If ETX_Count >= 1 Then
                        For i = 1 To ETX_Count
                            j = i * 2 - 1
                            ETX_Hex(i) = "&H" + Mid(Txt_FX3UReadCEV_ETX.Text, j, 2)
                            Buffer(i - 1 + STX_Count + Send_Length) = CByte(ETX_Hex(i))

                        Next
                    End If

                    'checksum
                    Txt_FX3UReadCEV_CheckSum.Text = Form_21_PanasonicPlc.Mitsubishi_FX_checkSum(Txt_FX3UReadCEV_send.Text)
                    Dim CheckSum_Length = Len(Txt_FX3UReadCEV_CheckSum.Text)
                    For i = 1 To CheckSum_Length
                        CheckSum_Hex(i) = "&H" + Hex(Asc(Mid(Txt_FX3UReadCEV_CheckSum.Text, i, 1)))
                        Buffer(i - 1 + STX_Count + Send_Length + ETX_Count) = CByte(CheckSum_Hex(i))
                    Next


                    RS232.Write(Buffer, 0, Buffer.Length)
                    Timer_all_Receive.Enabled = True

                Case "CCEV"
                    Timer_all_send.Interval = NmrUD_FX3UReadCCEV_SamplingSec.Value * 1000
                    ' Numbering in this area starts at 200, so 200 maps to offset 0 and gives
                    ' &HC00. 201 gives &HC04. An entry below 200 gives an address below &HC00.
                    Dim Address As Integer = (NmrUD_FX3UReadCCEV_Address.Value - 200) * 4 + &HC00
                    ' Each entry here spans four address units, so the quantity is multiplied by
                    ' 4: 2 entries request 8 units. Up to 63 entries fit in two digits ("FC"), and
                    ' 64 gives "100".
                    Dim ii_qty As Integer = NmrUD_FX3UReadCCEV_qty.Value * 2 * 2
                    Txt_FX3UReadCCEV_send.Text = "E0" + String.Format("{0:X5}", Address) + String.Format("{0:X2}", ii_qty)
                    STX_Count = Len(Txt_FX3UReadCCEV_STX.Text) / 2
                    Send_Length = Len(Txt_FX3UReadCCEV_send.Text)
                    ETX_Count = Len(Txt_FX3UReadCCEV_ETX.Text) / 2

                    ReDim Buffer(STX_Count + Send_Length + ETX_Count + 1)
                    If STX_Count >= 1 Then
                        For i = 1 To STX_Count
                            j = i * 2 - 1
                            STX_Hex(i) = "&H" + Mid(Txt_FX3UReadCCEV_STX.Text, j, 2)
                            Buffer(i - 1) = CByte(STX_Hex(i))
                        Next
                    End If
                    For i = 1 To Send_Length
                        Send_Hex(i) = "&H" + Hex(Asc(Mid(Txt_FX3UReadCCEV_send.Text, i, 1)))
                        Buffer(i - 1 + STX_Count) = CByte(Send_Hex(i))
                    Next

                    If ETX_Count >= 1 Then
                        For i = 1 To ETX_Count
                            j = i * 2 - 1
                            ETX_Hex(i) = "&H" + Mid(Txt_FX3UReadCCEV_ETX.Text, j, 2)
                            Buffer(i - 1 + STX_Count + Send_Length) = CByte(ETX_Hex(i))

                        Next
                    End If

                    'checksum
                    Txt_FX3UReadCCEV_Checksum.Text = Form_21_PanasonicPlc.Mitsubishi_FX_checkSum(Txt_FX3UReadCCEV_send.Text)
                    Dim CheckSum_Length = Len(Txt_FX3UReadCCEV_Checksum.Text)
                    For i = 1 To CheckSum_Length
                        CheckSum_Hex(i) = "&H" + Hex(Asc(Mid(Txt_FX3UReadCCEV_Checksum.Text, i, 1)))
                        Buffer(i - 1 + STX_Count + Send_Length + ETX_Count) = CByte(CheckSum_Hex(i))
                    Next


                    RS232.Write(Buffer, 0, Buffer.Length)
                    Timer_all_Receive.Enabled = True
                Case "SpecialD"
                    Timer_all_send.Interval = NmrUD_FX3UReadSD_SamplingSec.Value * 1000
                    ' Numbering here starts at 8000. D8000 maps to &H8000 and D8010 to &H8014,
                    ' while an entry of 7999 gives &H7FFE.
                    Dim Address As Integer = (NmrUD_FX3UReadSD_Address.Value - 8000) * 2 + &H8000
                    Dim ii_qty As Integer = NmrUD_FX3UReadSD_qty.Value * 2
                    Txt_FX3UReadSD_send.Text = "E0" + String.Format("{0:X5}", Address) + String.Format("{0:X2}", ii_qty)
                    STX_Count = Len(Txt_FX3UReadSD_STX.Text) / 2
                    Send_Length = Len(Txt_FX3UReadSD_send.Text)
                    ETX_Count = Len(Txt_FX3UReadSD_ETX.Text) / 2

                    ReDim Buffer(STX_Count + Send_Length + ETX_Count + 1)
                    If STX_Count >= 1 Then
                        For i = 1 To STX_Count
                            j = i * 2 - 1
                            STX_Hex(i) = "&H" + Mid(Txt_FX3UReadSD_STX.Text, j, 2)
                            Buffer(i - 1) = CByte(STX_Hex(i))
                        Next
                    End If
                    For i = 1 To Send_Length
                        Send_Hex(i) = "&H" + Hex(Asc(Mid(Txt_FX3UReadSD_send.Text, i, 1)))
                        Buffer(i - 1 + STX_Count) = CByte(Send_Hex(i))
                    Next

                    If ETX_Count >= 1 Then
                        For i = 1 To ETX_Count
                            j = i * 2 - 1
                            ETX_Hex(i) = "&H" + Mid(Txt_FX3UReadSD_ETX.Text, j, 2)
                            Buffer(i - 1 + STX_Count + Send_Length) = CByte(ETX_Hex(i))

                        Next
                    End If

                    'checksum
                    Txt_FX3UReadSD_CheckSum.Text = Form_21_PanasonicPlc.Mitsubishi_FX_checkSum(Txt_FX3UReadSD_send.Text)
                    Dim CheckSum_Length = Len(Txt_FX3UReadSD_CheckSum.Text)
                    For i = 1 To CheckSum_Length
                        CheckSum_Hex(i) = "&H" + Hex(Asc(Mid(Txt_FX3UReadSD_CheckSum.Text, i, 1)))
                        Buffer(i - 1 + STX_Count + Send_Length + ETX_Count) = CByte(CheckSum_Hex(i))
                    Next


                    RS232.Write(Buffer, 0, Buffer.Length)
                    Timer_all_Receive.Enabled = True

                Case "RWord"
                    Timer_all_send.Interval = NmrUD_FX3UReadRWordSamplingSec.Value * 1000
                    ' The base &H60000 already uses all five hex digits, and R100 gives &H600C8.
                    ' From R327680 upward the address is &H100000 or more, which X5 writes with
                    ' six digits, making the request ten characters long.
                    Dim Address As Integer = NmrUD_FX3U_Address_RWord.Value * 2 + &H60000
                    Dim ii_qty As Integer = NmrUD_FX3U_qty_RWord.Value * 2
                    Txt_send_RWord.Text = "E0" + String.Format("{0:X5}", Address) + String.Format("{0:X2}", ii_qty)
                    STX_Count = Len(Txt_FX3U_STX_RWord.Text) / 2
                    Send_Length = Len(Txt_send_RWord.Text)
                    ETX_Count = Len(Txt_FX3U_ETX_RWord.Text) / 2

                    ReDim Buffer(STX_Count + Send_Length + ETX_Count + 1)
                    If STX_Count >= 1 Then
                        For i = 1 To STX_Count
                            j = i * 2 - 1
                            STX_Hex(i) = "&H" + Mid(Txt_FX3U_STX_RWord.Text, j, 2)
                            Buffer(i - 1) = CByte(STX_Hex(i))
                        Next
                    End If
                    For i = 1 To Send_Length
                        Send_Hex(i) = "&H" + Hex(Asc(Mid(Txt_send_RWord.Text, i, 1)))
                        Buffer(i - 1 + STX_Count) = CByte(Send_Hex(i))
                    Next

                    If ETX_Count >= 1 Then
                        For i = 1 To ETX_Count
                            j = i * 2 - 1
                            ETX_Hex(i) = "&H" + Mid(Txt_FX3U_ETX_RWord.Text, j, 2)
                            Buffer(i - 1 + STX_Count + Send_Length) = CByte(ETX_Hex(i))

                        Next
                    End If

                    'checksum
                    Txt_FX3U_CheckSum_RWord.Text = Form_21_PanasonicPlc.Mitsubishi_FX_checkSum(Txt_send_RWord.Text)
                    Dim CheckSum_Length = Len(Txt_FX3U_CheckSum_RWord.Text)
                    For i = 1 To CheckSum_Length
                        CheckSum_Hex(i) = "&H" + Hex(Asc(Mid(Txt_FX3U_CheckSum_RWord.Text, i, 1)))
                        Buffer(i - 1 + STX_Count + Send_Length + ETX_Count) = CByte(CheckSum_Hex(i))
                    Next


                    RS232.Write(Buffer, 0, Buffer.Length)
                    Timer_all_Receive.Enabled = True

                ' An unmatched Receive_kind sends nothing and leaves the interval unchanged. The
                ' timer keeps ticking and clears the receive boxes each time.
                Case Else

            End Select

        Catch ex As Exception
            ' Every failure in building or writing the frame ends up here: bad hex, an STX or ETX
            ' that is too long, a closed port, or an interval below 1. The send timer is paused
            ' while the message is shown. If it was polling, it runs again afterwards and the next
            ' tick tries again; after a read button's single send it stays off.
            Dim Send_Timer_Was_On As Boolean = Timer_all_send.Enabled
            Timer_all_send.Enabled = False
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Timer_all_send.Enabled = Send_Timer_Was_On
        End Try
    End Sub

End Class
