' Decodes replies that arrive as hexadecimal text in TxtReceive_2 and writes them into the data
' grid of whichever read is pending, chosen by the shared Receive_kind string. Each branch waits
' until the text reaches a length derived from its quantity control. It then copies the text to
' its own receive box, clears the shared receive boxes and the mReceiveByte count so the next
' reply starts empty, and decodes. Bit reads turn each byte into eight ON/OFF cells, and word
' reads reorder bytes into signed 16-bit or 32-bit numbers. T and C reads alternate between a coil
' reply and a contact reply through Timer_T_Contact, Timer_C_Contact and Receive_kind, and any
' exception stops both the receive and send timers.
Imports System.IO.Ports
Imports System.Data.SqlClient
Imports System.Math

Partial Public Class Form_06_MitsubishiFX3U
    Inherits Form

    ''' <summary>
    ''' Runs on every Timer_all_Receive tick and polls the shared receive text. A tick that finds
    ''' too little text changes nothing, so a reply spread over several ticks is decoded on the
    ''' first tick at which it is long enough. Once a branch decodes, TxtReceive_2 is empty, so
    ''' later ticks exit early until new text arrives. The header cell of row 0 in each grid shows
    ''' how many reads have been decoded.
    ''' </summary>
    Private Sub Timer_all_Receive_Tick(sender As Object, e As EventArgs) Handles Timer_all_Receive.Tick
        Try
            Dim i, j, addr, qty, Expect_Length As Integer
            Dim MyString As String
            Dim i_row As Integer
            ' Receive_kind selects the decoder. A value that matches no Case does nothing, and the
            ' received text is left in place.
            Select Case Receive_kind
                Case "XBit"

                    ' qty is the number of bytes requested. Each byte carries 8 bits and fills one
                    ' grid row.
                    qty = NmrUD_FX3UReadX_qty.Value
                    ' Each byte is two hex characters. Decoding reads characters 2 through
                    ' qty*2+1, so requiring qty*2+4 means three more characters must follow the
                    ' last data character; qty 3 waits for 10 characters.
                    Expect_Length = NmrUD_FX3UReadX_qty.Value * 2 + 4
                    ' Too short: leave TxtReceive_2 and mReceiveByte alone and try again on the
                    ' next tick.
                    If Len(TxtReceive_2.Text) < Expect_Length Then
                        Exit Sub
                    End If
                    ' The reply is copied to this read's own box first, because the shared boxes
                    ' are cleared next and the loop below reads only the copy.
                    Txt_FX3UReadX_Receive.Text = TxtReceive_2.Text
                    TxtReceiveHex.Text = ""        '顯示的時候字串放入TxtReceiveHex中 
                    TxtReceive.Text = ""           '顯示的時候, mReceiveString中的字串放入TxtReceive中
                    TxtReceive_2.Text = ""         '顯示的時後, mReceiveString中的字元數放入TxtReceive_2 
                    ' mReceiveByte is reset at the same point the shared text is cleared, in every
                    ' branch, so both restart together for the next reply.
                    mReceiveByte = 0
                    For i = 1 To qty
                        ' Mid is 1-based and starts at i*2, so character 1 of the reply is
                        ' skipped: byte 1 is characters 2-3, byte 2 is characters 4-5, and so on.
                        MyString = Mid(Txt_FX3UReadX_Receive.Text, i * 2, 2)                                 ' 2位數16進制
                        ' Val with the &H prefix parses the pair as hex, and PadLeft keeps leading
                        ' zeros so the string has 8 characters. For example, "A5" becomes 165 and
                        ' then "10100101", and "03" becomes "00000011".
                        Txt_FX3UReadX_Receive2.Text = Convert.ToString(CInt(Val("&H" & MyString)), 2).PadLeft(8, "0"c)   ' 2位數16進制, 轉換為8位數2進制

                        For k = 1 To 8
                            ' Position 9-k walks the binary string from its right end, so k=1 is
                            ' the least significant bit and k=8 the most significant.
                            Select Case Mid(Txt_FX3UReadX_Receive2.Text, (8 - k + 1), 1)              '取得第 (8 - k +1) 位
                                Case "1"
                                    ' Column 10-k puts bit 0 in column 9 and bit 7 in column 2.
                                    ' With "10100101", k=1 reads '1' so column 9 turns ON and
                                    ' yellow, and k=2 reads '0' so column 8 turns OFF and silver.
                                    Dgv_FX3UReadX.Item(11 - (k + 1), i).Value = "ON"
                                    Dgv_FX3UReadX.Item(11 - (k + 1), i).Style.BackColor = Color.Yellow

                                ' Any character other than '1' counts as OFF.
                                Case Else
                                    Dgv_FX3UReadX.Item(11 - (k + 1), i).Value = "OFF"
                                    Dgv_FX3UReadX.Item(11 - (k + 1), i).Style.BackColor = Color.Silver
                            End Select
                        Next

                    Next
                    Show_XX_DateTime()
                    ' The counter advances only after a complete decode, and the header of row 0
                    ' shows it.
                    ReadXBit_time += 1
                    Dgv_FX3UReadX.Rows(0).HeaderCell.Value = Convert.ToString(ReadXBit_time)
                    ' With the Active box unchecked the read is one-shot and the receive timer
                    ' stops after this decode. With it checked, the timer keeps running and
                    ' decodes the next reply of the same kind.
                    If CheckBox_FX3UReadX_Active.Checked = False Then
                        Timer_all_Receive.Enabled = False
                    End If

                ' Same decode as XBit using the Y controls and grid: one row per byte, with bit 0
                ' in column 9 through bit 7 in column 2.
                Case "YBit"
                    qty = NmrUD_FX3UReadY_qty.Value
                    Expect_Length = NmrUD_FX3UReadY_qty.Value * 2 + 4
                    If Len(TxtReceive_2.Text) < Expect_Length Then
                        Exit Sub
                    End If
                    Txt_FX3UReadY_Receive.Text = TxtReceive_2.Text
                    TxtReceiveHex.Text = ""        '顯示的時候字串放入TxtReceiveHex中 
                    TxtReceive.Text = ""           '顯示的時候, mReceiveString中的字串放入TxtReceive中
                    TxtReceive_2.Text = ""         '顯示的時後, mReceiveString中的字元數放入TxtReceive_2 
                    mReceiveByte = 0
                    For i = 1 To qty
                        MyString = Mid(Txt_FX3UReadY_Receive.Text, i * 2, 2)                                 ' 2位數16進制
                        Txt_FX3UReadY_Receive2.Text = Convert.ToString(CInt(Val("&H" & MyString)), 2).PadLeft(8, "0"c)   ' 2位數16進制, 轉換為8位數2進制

                        For k = 1 To 8
                            Select Case Mid(Txt_FX3UReadY_Receive2.Text, (8 - k + 1), 1)              '取得第 (8 - k +1) 位
                                Case "1"
                                    Dgv_FX3UReadY.Item(11 - (k + 1), i).Value = "ON"
                                    Dgv_FX3UReadY.Item(11 - (k + 1), i).Style.BackColor = Color.Yellow

                                Case Else
                                    Dgv_FX3UReadY.Item(11 - (k + 1), i).Value = "OFF"
                                    Dgv_FX3UReadY.Item(11 - (k + 1), i).Style.BackColor = Color.Silver
                            End Select
                        Next

                    Next
                    Show_YY_DateTime()
                    ReadYBit_time += 1
                    Dgv_FX3UReadY.Rows(0).HeaderCell.Value = Convert.ToString(ReadYBit_time)
                    If CheckBox_FX3UReadY_Active.Checked = False Then
                        Timer_all_Receive.Enabled = False
                    End If

                ' Decodes the coil reply of a T read. Unlike the X, Y, M and SM grids, each bit
                ' gets its own row, with coil states in column 3 and contact states in column 2 of
                ' the same rows.
                Case "T Coil"

                    qty = NmrUD_FX3UReadTbit_qty.Value
                    Expect_Length = NmrUD_FX3UReadTbit_qty.Value * 2 + 4
                    If Len(TxtReceive_2.Text) < Expect_Length Then
                        Exit Sub
                    End If
                    Txt_FX3UReadTbit_Receive.Text = TxtReceive_2.Text
                    TxtReceiveHex.Text = ""        '顯示的時候字串放入TxtReceiveHex中 
                    TxtReceive.Text = ""           '顯示的時候, mReceiveString中的字串放入TxtReceive中
                    TxtReceive_2.Text = ""         '顯示的時後, mReceiveString中的字元數放入TxtReceive_2 
                    mReceiveByte = 0
                    ' i_row runs across all bytes, so byte i fills rows 8*(i-1)+1 to 8*i, least
                    ' significant bit first. qty 2 fills rows 1 to 16, and bit 0 of byte 2 lands
                    ' in row 9.
                    i_row = 1
                    For i = 1 To qty
                        MyString = Mid(Txt_FX3UReadTbit_Receive.Text, i * 2, 2)                                 ' 2位數16進制
                        Txt_FX3UReadTbit_Receive2.Text = Convert.ToString(CInt(Val("&H" & MyString)), 2).PadLeft(8, "0"c)   ' 2位數16進制, 轉換為8位數2進制

                        For k = 1 To 8
                            Select Case Mid(Txt_FX3UReadTbit_Receive2.Text, (8 - k + 1), 1)              '取得第 (8 - k +1) 位
                                Case "1"
                                    Dgv_FX3UReadTbit.Item(3, i_row).Value = "ON"
                                    Dgv_FX3UReadTbit.Item(3, i_row).Style.BackColor = Color.Yellow

                                Case Else
                                    Dgv_FX3UReadTbit.Item(3, i_row).Value = "OFF"
                                    Dgv_FX3UReadTbit.Item(3, i_row).Style.BackColor = Color.Silver
                            End Select
                            i_row = i_row + 1
                        Next

                    Next
                    Show_TT_DateTime()
                    ' The counter is shown but not advanced here. It advances in the T Contact
                    ' branch, so one coil-plus-contact pair counts as one read.
                    Dgv_FX3UReadTbit.Rows(0).HeaderCell.Value = Convert.ToString(ReadTBit_time)
                    ' Stops the receive timer when the read is not active, but the next line still
                    ' enables Timer_T_Contact.
                    If CheckBox_FX3UReadTbit_Active.Checked = False Then Timer_all_Receive.Enabled = False
                    ' Starts the follow-up step for the contact reply. This branch leaves
                    ' Receive_kind as "T Coil", and the T Contact branch runs only once
                    ' Receive_kind holds "T Contact".
                    Timer_T_Contact.Enabled = True

                ' Decodes the contact reply of a T read with the same quantity, length rule and
                ' row layout as T Coil, so row n holds the coil and contact states of the same
                ' bit.
                Case "T Contact"

                    ' Reuses the T quantity control, so coil and contact replies cover the same
                    ' bits and their rows line up.
                    qty = NmrUD_FX3UReadTbit_qty.Value
                    Expect_Length = NmrUD_FX3UReadTbit_qty.Value * 2 + 4
                    If Len(TxtReceive_2.Text) < Expect_Length Then
                        Exit Sub
                    End If
                    Txt_FX3UReadTbit_Receive.Text = TxtReceive_2.Text
                    TxtReceiveHex.Text = ""        '顯示的時候字串放入TxtReceiveHex中 
                    TxtReceive.Text = ""           '顯示的時候, mReceiveString中的字串放入TxtReceive中
                    TxtReceive_2.Text = ""         '顯示的時後, mReceiveString中的字元數放入TxtReceive_2 
                    mReceiveByte = 0
                    i_row = 1
                    For i = 1 To qty
                        MyString = Mid(Txt_FX3UReadTbit_Receive.Text, i * 2, 2)                                 ' 2位數16進制
                        Txt_FX3UReadTbit_Receive2.Text = Convert.ToString(CInt(Val("&H" & MyString)), 2).PadLeft(8, "0"c)   ' 2位數16進制, 轉換為8位數2進制

                        For k = 1 To 8
                            Select Case Mid(Txt_FX3UReadTbit_Receive2.Text, (8 - k + 1), 1)              '取得第 (8 - k +1) 位
                                Case "1"
                                    ' Column 2 here, where T Coil writes column 3.
                                    Dgv_FX3UReadTbit.Item(2, i_row).Value = "ON"
                                    Dgv_FX3UReadTbit.Item(2, i_row).Style.BackColor = Color.Yellow

                                Case Else
                                    Dgv_FX3UReadTbit.Item(2, i_row).Value = "OFF"
                                    Dgv_FX3UReadTbit.Item(2, i_row).Style.BackColor = Color.Silver
                            End Select
                            i_row = i_row + 1
                        Next

                    Next
                    Show_TT_DateTime()
                    ' The T counter advances once per coil/contact pair.
                    ReadTBit_time += 1
                    Dgv_FX3UReadTbit.Rows(0).HeaderCell.Value = Convert.ToString(ReadTBit_time)
                    If CheckBox_FX3UReadTbit_Active.Checked = False Then Timer_all_Receive.Enabled = False
                    ' Restores "T Coil" so the next T reply is decoded as coil states again; coil
                    ' and contact decoding alternate through this value.
                    Receive_kind = "T Coil"

                ' Same per-byte layout as XBit: bit 0 to column 9, bit 7 to column 2, one row per
                ' byte.
                Case "MBit"

                    qty = NmrUD_FX3UReadM_qty.Value
                    Expect_Length = NmrUD_FX3UReadM_qty.Value * 2 + 4
                    If Len(TxtReceive_2.Text) < Expect_Length Then
                        Exit Sub
                    End If
                    Txt_FX3UReadM_Receive.Text = TxtReceive_2.Text
                    TxtReceiveHex.Text = ""        '顯示的時候字串放入TxtReceiveHex中 
                    TxtReceive.Text = ""           '顯示的時候, mReceiveString中的字串放入TxtReceive中
                    TxtReceive_2.Text = ""         '顯示的時後, mReceiveString中的字元數放入TxtReceive_2 
                    mReceiveByte = 0
                    For i = 1 To qty
                        MyString = Mid(Txt_FX3UReadM_Receive.Text, i * 2, 2)                                 ' 2位數16進制
                        Txt_FX3UReadM_Receive2.Text = Convert.ToString(CInt(Val("&H" & MyString)), 2).PadLeft(8, "0"c)   ' 2位數16進制, 轉換為8位數2進制

                        For k = 1 To 8
                            Select Case Mid(Txt_FX3UReadM_Receive2.Text, (8 - k + 1), 1)              '取得第 (8 - k +1) 位
                                Case "1"
                                    Dgv_FX3UReadM.Item(11 - (k + 1), i).Value = "ON"
                                    Dgv_FX3UReadM.Item(11 - (k + 1), i).Style.BackColor = Color.Yellow

                                Case Else
                                    Dgv_FX3UReadM.Item(11 - (k + 1), i).Value = "OFF"
                                    Dgv_FX3UReadM.Item(11 - (k + 1), i).Style.BackColor = Color.Silver
                            End Select
                        Next

                    Next
                    Show_MM_DateTime()
                    ReadMBit_time += 1
                    Dgv_FX3UReadM.Rows(0).HeaderCell.Value = Convert.ToString(ReadMBit_time)
                    If CheckBox_FX3UReadM_Active.Checked = False Then Timer_all_Receive.Enabled = False

                ' Coil half of a C read, decoded like T Coil: one row per bit and states in column
                ' 3. The counter is shown but not advanced, and then Timer_C_Contact is started.
                Case "C Coil"

                    qty = NmrUD_FX3UReadCbit_qty.Value
                    Expect_Length = NmrUD_FX3UReadCbit_qty.Value * 2 + 4
                    If Len(TxtReceive_2.Text) < Expect_Length Then
                        Exit Sub
                    End If
                    Txt_FX3UReadCbit_Receive.Text = TxtReceive_2.Text
                    TxtReceiveHex.Text = ""        '顯示的時候字串放入TxtReceiveHex中 
                    TxtReceive.Text = ""           '顯示的時候, mReceiveString中的字串放入TxtReceive中
                    TxtReceive_2.Text = ""         '顯示的時後, mReceiveString中的字元數放入TxtReceive_2 
                    mReceiveByte = 0
                    i_row = 1
                    For i = 1 To qty
                        MyString = Mid(Txt_FX3UReadCbit_Receive.Text, i * 2, 2)                                 ' 2位數16進制
                        Txt_FX3UReadCbit_Receive2.Text = Convert.ToString(CInt(Val("&H" & MyString)), 2).PadLeft(8, "0"c)   ' 2位數16進制, 轉換為8位數2進制

                        For k = 1 To 8
                            Select Case Mid(Txt_FX3UReadCbit_Receive2.Text, (8 - k + 1), 1)              '取得第 (8 - k +1) 位
                                Case "1"
                                    Dgv_FX3UReadCbit.Item(3, i_row).Value = "ON"
                                    Dgv_FX3UReadCbit.Item(3, i_row).Style.BackColor = Color.Yellow

                                Case Else
                                    Dgv_FX3UReadCbit.Item(3, i_row).Value = "OFF"
                                    Dgv_FX3UReadCbit.Item(3, i_row).Style.BackColor = Color.Silver
                            End Select
                            i_row += 1
                        Next

                    Next
                    Show_CC_DateTime()
                    Dgv_FX3UReadCbit.Rows(0).HeaderCell.Value = Convert.ToString(ReadCBit_time)
                    If CheckBox_FX3UReadCbit_Active.Checked = False Then Timer_all_Receive.Enabled = False
                    ' Enables the step that handles the contact reply, as Timer_T_Contact does for
                    ' T reads.
                    Timer_C_Contact.Enabled = True

                ' Contact half of a C read: the same rows as C Coil, with states in column 2.
                Case "C Contact"

                    qty = NmrUD_FX3UReadCbit_qty.Value
                    Expect_Length = NmrUD_FX3UReadCbit_qty.Value * 2 + 4
                    If Len(TxtReceive_2.Text) < Expect_Length Then
                        Exit Sub
                    End If
                    Txt_FX3UReadCbit_Receive.Text = TxtReceive_2.Text
                    TxtReceiveHex.Text = ""        '顯示的時候字串放入TxtReceiveHex中 
                    TxtReceive.Text = ""           '顯示的時候, mReceiveString中的字串放入TxtReceive中
                    TxtReceive_2.Text = ""         '顯示的時後, mReceiveString中的字元數放入TxtReceive_2 
                    mReceiveByte = 0
                    i_row = 1
                    For i = 1 To qty
                        MyString = Mid(Txt_FX3UReadCbit_Receive.Text, i * 2, 2)                                 ' 2位數16進制
                        Txt_FX3UReadCbit_Receive2.Text = Convert.ToString(CInt(Val("&H" & MyString)), 2).PadLeft(8, "0"c)   ' 2位數16進制, 轉換為8位數2進制

                        For k = 1 To 8
                            Select Case Mid(Txt_FX3UReadCbit_Receive2.Text, (8 - k + 1), 1)              '取得第 (8 - k +1) 位
                                Case "1"
                                    Dgv_FX3UReadCbit.Item(2, i_row).Value = "ON"
                                    Dgv_FX3UReadCbit.Item(2, i_row).Style.BackColor = Color.Yellow

                                Case Else
                                    Dgv_FX3UReadCbit.Item(2, i_row).Value = "OFF"
                                    Dgv_FX3UReadCbit.Item(2, i_row).Style.BackColor = Color.Silver
                            End Select
                            i_row += 1
                        Next

                    Next
                    Show_CC_DateTime()
                    ' The C counter advances once per coil/contact pair.
                    ReadCBit_time += 1
                    Dgv_FX3UReadCbit.Rows(0).HeaderCell.Value = Convert.ToString(ReadCBit_time)
                    If CheckBox_FX3UReadCbit_Active.Checked = False Then Timer_all_Receive.Enabled = False
                    ' Resets the kind so the next C reply is again read as coil states.
                    Receive_kind = "C Coil"

                ' SM bits use the same per-byte layout as XBit.
                Case "SMBit"

                    qty = NmrUD_FX3UReadSM_qty.Value
                    Expect_Length = NmrUD_FX3UReadSM_qty.Value * 2 + 4
                    If Len(TxtReceive_2.Text) < Expect_Length Then
                        Exit Sub
                    End If
                    Txt_FX3UReadSM_Receive.Text = TxtReceive_2.Text
                    TxtReceiveHex.Text = ""        '顯示的時候字串放入TxtReceiveHex中 
                    TxtReceive.Text = ""           '顯示的時候, mReceiveString中的字串放入TxtReceive中
                    TxtReceive_2.Text = ""         '顯示的時後, mReceiveString中的字元數放入TxtReceive_2 
                    mReceiveByte = 0
                    For i = 1 To qty
                        MyString = Mid(Txt_FX3UReadSM_Receive.Text, i * 2, 2)                                 ' 2位數16進制
                        Txt_FX3UReadSM_Receive2.Text = Convert.ToString(CInt(Val("&H" & MyString)), 2).PadLeft(8, "0"c)   ' 2位數16進制, 轉換為8位數2進制

                        For k = 1 To 8
                            Select Case Mid(Txt_FX3UReadSM_Receive2.Text, (8 - k + 1), 1)              '取得第 (8 - k +1) 位
                                Case "1"
                                    Dgv_FX3UReadSM.Item(11 - (k + 1), i).Value = "ON"
                                    Dgv_FX3UReadSM.Item(11 - (k + 1), i).Style.BackColor = Color.Yellow

                                Case Else
                                    Dgv_FX3UReadSM.Item(11 - (k + 1), i).Value = "OFF"
                                    Dgv_FX3UReadSM.Item(11 - (k + 1), i).Style.BackColor = Color.Silver
                            End Select
                        Next

                    Next
                    Show_SM_DateTime()
                    ReadSMBit_time += 1
                    Dgv_FX3UReadSM.Rows(0).HeaderCell.Value = Convert.ToString(ReadSMBit_time)
                    If CheckBox_FX3UReadSM_Active.Checked = False Then Timer_all_Receive.Enabled = False

                ' Word registers: each word is four hex characters received low byte first.
                Case "DWord"
                    qty = NmrUD_FX3UReadD_qty.Value
                    ' Words occupy characters 2 through qty*4+1, so qty 2 waits for 12 characters.
                    Expect_Length = NmrUD_FX3UReadD_qty.Value * 4 + 4
                    If Len(TxtReceive_2.Text) < Expect_Length Then
                        Exit Sub
                    End If

                    Txt_FX3UReadD_Receive.Text = TxtReceive_2.Text
                    TxtReceiveHex.Text = ""
                    TxtReceive.Text = ""
                    TxtReceive_2.Text = ""
                    mReceiveByte = 0
                    For i = 1 To qty
                        ' Swaps the two bytes of word i into high-low order. For i=1 it takes
                        ' characters 4-5 and then 2-3, so a reply whose characters 2-5 are "3412"
                        ' gives "1234".
                        MyString = Mid(Txt_FX3UReadD_Receive.Text, i * 4, 2) & Mid(Txt_FX3UReadD_Receive.Text, i * 4 - 2, 2)
                        ' Convert.ToInt16 with base 16 reads the four characters as a signed
                        ' 16-bit value: "1234" is 4660, "FFFF" is -1 and "8000" is -32768.
                        Txt_FX3UReadD_number.Text = Convert.ToInt16(MyString, 16)

                        ' Column 4 keeps the swapped hex of row i for the 32-bit pairing below;
                        ' column 2 shows the signed decimal.
                        Dgv_FX3UReadD.Item(4, i).Value = MyString
                        Dgv_FX3UReadD.Item(2, i).Value = Txt_FX3UReadD_number.Text
                    Next
                    ' Only rows filled by this read, up to row 30, are paired. Rows beyond qty keep the
                    ' hex values from an earlier read.
                    For i = 1 To Min(qty, 30) - 1 Step 2
                        ' Joins two consecutive words with the later one as the high half: rows 1
                        ' and 2 holding "0001" and "0002" give "00020001" in column 5. With an odd
                        ' qty the last row has no partner and is left alone; qty 3 pairs only rows
                        ' 1 and 2.
                        Dgv_FX3UReadD.Item(5, i).Value = Dgv_FX3UReadD.Item(4, i + 1).Value & Dgv_FX3UReadD.Item(4, i).Value
                        ' Convert.ToInt32 with base 16 reads the eight characters as a signed
                        ' 32-bit value on the first row of each pair: "00020001" is 131073 and
                        ' "FFFFFFFF" is -1.
                        Dgv_FX3UReadD.Item(3, i).Value = Convert.ToInt32(Dgv_FX3UReadD.Item(5, i).Value, 16)

                    Next i
                    Show_DD_DateTime()
                    ReadDDWord_time += 1
                    Dgv_FX3UReadD.Rows(0).HeaderCell.Value = Convert.ToString(ReadDDWord_time)
                    If CheckBox_FX3UReadD_Active.Checked = False Then Timer_all_Receive.Enabled = False

                ' Word values are written at rows offset by the start address rather than from row
                ' 1.
                Case "TEV"
                    qty = NmrUD_FX3UReadTEV_qty.Value
                    Expect_Length = NmrUD_FX3UReadTEV_qty.Value * 4 + 4
                    ' Start address. Word i goes to row addr+i, so addr 10 with qty 3 writes rows
                    ' 11, 12 and 13.
                    addr = NmrUD_FX3UReadTEV_Address.Value
                    If Len(TxtReceive_2.Text) < Expect_Length Then
                        Exit Sub
                    End If
                    Txt_FX3UReadTEV_Receive.Text = TxtReceive_2.Text
                    TxtReceiveHex.Text = ""
                    TxtReceive.Text = ""
                    TxtReceive_2.Text = ""
                    mReceiveByte = 0
                    For i = 1 To qty
                        MyString = Mid(Txt_FX3UReadTEV_Receive.Text, i * 4, 2) & Mid(Txt_FX3UReadTEV_Receive.Text, i * 4 - 2, 2)
                        ' Same byte swap and signed 16-bit reading as DWord. Only decimal column 2
                        ' is written, with no hex column and no pairing.
                        Txt_FX3UReadTEV_number.Text = Convert.ToInt16(MyString, 16)

                        ' A row beyond the grid's last row raises an exception, which the Catch
                        ' turns into stopped timers and a message.
                        Dgv_FX3UReadTEV.Item(2, addr + i).Value = Txt_FX3UReadTEV_number.Text
                    Next
                    Show_TEV_DateTime()
                    ReadTEV_time += 1
                    Dgv_FX3UReadTEV.Rows(0).HeaderCell.Value = Convert.ToString(ReadTEV_time)
                    If CheckBox_FX3UReadTEV_Active.Checked = False Then Timer_all_Receive.Enabled = False

                ' Same decode as TEV, with the CEV address control choosing the rows.
                Case "CEV"
                    qty = NmrUD_FX3UReadCEV_qty.Value
                    Expect_Length = NmrUD_FX3UReadCEV_qty.Value * 4 + 4
                    addr = NmrUD_FX_Address_CEV.Value
                    If Len(TxtReceive_2.Text) < Expect_Length Then
                        Exit Sub
                    End If
                    Txt_FX3UReadCEV_Receive.Text = TxtReceive_2.Text
                    TxtReceiveHex.Text = ""
                    TxtReceive.Text = ""
                    TxtReceive_2.Text = ""
                    mReceiveByte = 0
                    For i = 1 To qty
                        MyString = Mid(Txt_FX3UReadCEV_Receive.Text, i * 4, 2) & Mid(Txt_FX3UReadCEV_Receive.Text, i * 4 - 2, 2)
                        Txt_FX3UReadCEV_number.Text = Convert.ToInt16(MyString, 16)

                        ' Row addr+i as in TEV; an out-of-range row ends in the Catch.
                        Dgv_FX3UReadCEV.Item(2, addr + i).Value = Txt_FX3UReadCEV_number.Text
                    Next
                    Show_CEV_DateTime()
                    ReadCEV_time += 1
                    Dgv_FX3UReadCEV.Rows(0).HeaderCell.Value = Convert.ToString(ReadCEV_time)
                    If CheckBox_FX3UReadCEV_Active.Checked = False Then Timer_all_Receive.Enabled = False

                Case "CCEV"

                    qty = NmrUD_FX3UReadCCEV_qty.Value
                    ' Each value is four bytes, or eight hex characters, so the data spans
                    ' characters 2 through qty*8+1; qty 2 waits for 20 characters.
                    Expect_Length = NmrUD_FX3UReadCCEV_qty.Value * 4 * 2 + 4
                    ' Subtracting 200 makes address 200 land in row 1, address 201 in row 2, and
                    ' so on.
                    addr = NmrUD_FX3UReadCCEV_Address.Value - 200
                    If Len(TxtReceive_2.Text) < Expect_Length Then
                        Exit Sub
                    End If
                    Txt_FX3UReadCCEV_Receive.Text = TxtReceive_2.Text
                    TxtReceiveHex.Text = ""
                    TxtReceive.Text = ""
                    TxtReceive_2.Text = ""
                    mReceiveByte = 0
                    For i = 1 To qty
                        ' Reverses all four bytes of value i. For i=1 it takes characters 8-9,
                        ' 6-7, 4-5 and 2-3, so characters 2-9 "78563412" become "12345678".
                        MyString = Mid(Txt_FX3UReadCCEV_Receive.Text, i * 8, 2) & Mid(Txt_FX3UReadCCEV_Receive.Text, i * 8 - 2, 2) & Mid(Txt_FX3UReadCCEV_Receive.Text, i * 8 - 4, 2) & Mid(Txt_FX3UReadCCEV_Receive.Text, i * 8 - 6, 2)
                        ' Read as a signed 32-bit value: "12345678" is 305419896 and "FFFFFFFF" is
                        ' -1.
                        Txt_FX3UReadCCEV_number.Text = Convert.ToInt32(MyString, 16)

                        Dgv_FX3UReadCCEV.Item(2, addr + i).Value = Txt_FX3UReadCCEV_number.Text
                    Next
                    Show_CCEV_DateTime()
                    ReadCCEV_time += 1
                    Dgv_FX3UReadCCEV.Rows(0).HeaderCell.Value = Convert.ToString(ReadCCEV_time)
                    If CheckBox_FX3UReadCCEV_Active.Checked = False Then Timer_all_Receive.Enabled = False

                ' 16-bit values decoded with the same byte swap as DWord, written at rows offset
                ' by the address.
                Case "SpecialD"

                    qty = NmrUD_FX3UReadSD_qty.Value
                    Expect_Length = NmrUD_FX3UReadSD_qty.Value * 4 + 4
                    ' Subtracting 8000 puts address 8000 in row 1 and address 8005 in row 6.
                    addr = NmrUD_FX3UReadSD_Address.Value - 8000
                    If Len(TxtReceive_2.Text) < Expect_Length Then
                        Exit Sub
                    End If
                    Txt_FX3UReadSD_Receive.Text = TxtReceive_2.Text
                    TxtReceiveHex.Text = ""
                    TxtReceive.Text = ""
                    TxtReceive_2.Text = ""
                    mReceiveByte = 0
                    For i = 1 To qty
                        MyString = Mid(Txt_FX3UReadSD_Receive.Text, i * 4, 2) & Mid(Txt_FX3UReadSD_Receive.Text, i * 4 - 2, 2)
                        Txt_FX3UReadSD_number.Text = Convert.ToInt16(MyString, 16)

                        Dgv_FX3UReadSD.Item(2, addr + i).Value = Txt_FX3UReadSD_number.Text
                    Next
                    Show_SpecialD_DateTime()
                    ReadSpecialD_time += 1
                    Dgv_FX3UReadSD.Rows(0).HeaderCell.Value = Convert.ToString(ReadSpecialD_time)
                    If CheckBox_FX3UReadSD_Active.Checked = False Then Timer_all_Receive.Enabled = False

                ' Decoded like DWord: per-row hex in column 4 and signed 16-bit decimal in column
                ' 2, then consecutive rows paired into 32-bit values.
                Case "RWord"
                    qty = NmrUD_FX3U_qty_RWord.Value
                    Expect_Length = NmrUD_FX3U_qty_RWord.Value * 4 + 4
                    addr = NmrUD_FX3U_Address_RWord.Value
                    If Len(TxtReceive_2.Text) < Expect_Length Then
                        Exit Sub
                    End If

                    Txt_Receive_RWord.Text = TxtReceive_2.Text
                    TxtReceiveHex.Text = ""
                    TxtReceive.Text = ""
                    TxtReceive_2.Text = ""
                    mReceiveByte = 0
                    For i = 1 To qty
                        MyString = Mid(Txt_Receive_RWord.Text, i * 4, 2) & Mid(Txt_Receive_RWord.Text, i * 4 - 2, 2)
                        Txt_RWordnumber.Text = Convert.ToInt16(MyString, 16)
                        ' Column 4 holds the swapped hex that the pairing loop below joins.
                        Dgv_FX3UReadRWord.Item(4, i).Value = MyString
                        Dgv_FX3UReadRWord.Item(2, i).Value = Txt_RWordnumber.Text

                    Next
                    ' Same pairing of rows filled by this read, up to row 30, as DWord.
                    For i = 1 To Min(qty, 30) - 1 Step 2
                        Dgv_FX3UReadRWord.Item(5, i).Value = Dgv_FX3UReadRWord.Item(4, i + 1).Value & Dgv_FX3UReadRWord.Item(4, i).Value
                        Dgv_FX3UReadRWord.Item(3, i).Value = Convert.ToInt32(Dgv_FX3UReadRWord.Item(5, i).Value, 16)

                    Next
                    Show_RWord_DateTime()
                    ReadRWord_time += 1
                    Dgv_FX3UReadRWord.Rows(0).HeaderCell.Value = Convert.ToString(ReadRWord_time)
                    If CheckBox_FX3UReadRWord_Active.Checked = False Then Timer_all_Receive.Enabled = False

            End Select

        Catch ex As Exception
            ' Any failure while decoding, such as a row index past the grid's end or hex text that
            ' a Convert call rejects, stops the receive timer here.
            Timer_all_Receive.Enabled = False
            ' The send timer is stopped too, so neither timer fires again until something
            ' re-enables it.
            Timer_all_send.Enabled = False
            ' Shows the exception text in a message box owned by this form.
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub


End Class
