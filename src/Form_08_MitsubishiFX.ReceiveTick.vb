' Turns a hex-text reply collected in TxtReceive_2 into grid cells, with one branch per area kind
' picked by the shared Receive_kind string. Timer_all_Receive_Tick polls. On each tick it checks
' whether enough characters have arrived for the quantity set in the matching NmrUD_FX_qty
' control. Only then does it copy the text, clear the shared receive buffers, decode bits or words
' into that area's grid, stamp the time and raise a read counter. The matching Active checkbox
' decides whether the receive timer keeps running for repeated reads or stops after one.
' Btn_FX_Read_TEV_Click shows the needed order: set Receive_kind first, then run the send step, so
' that later receive ticks take the TEV branch.
Imports System.IO.Ports
Imports System.Management
Imports System.Speech.Synthesis

Partial Public Class Form_08_MitsubishiFX
    Inherits Form

    ''' <summary>
    ''' Runs on every receive-timer tick. If the reply is still too short, it changes nothing except
    ''' toggling grid visibility, and the next tick tries again. Any exception stops both the
    ''' receive and send timers and reports the message, so one bad reply ends polling until it is
    ''' restarted.
    ''' </summary>
    Private Sub Timer_all_Receive_Tick(sender As Object, e As EventArgs) Handles Timer_all_Receive.Tick
        Try


            ' All eleven grids are hidden while cells are rewritten. They are made visible again
            ' after the Select, or in the Catch if a step throws, so no path leaves them hidden.
            Dgv_FXReadCC.Visible = False
            Dgv_FXReadCCEV.Visible = False
            Dgv_FXReadCEV.Visible = False
            Dgv_FXReadDD.Visible = False
            Dgv_FXReadMM.Visible = False
            Dgv_FXReadSM.Visible = False
            Dgv_FXReadSpecialD.Visible = False
            Dgv_FXReadTEV.Visible = False
            Dgv_FXReadTT.Visible = False
            Dgv_FXReadXX.Visible = False
            Dgv_FXReadYY.Visible = False
            Dim TempNumString, TempReceiveBinary As String
            Dim i, j As Integer
            ' Receive_kind must be set before the timer runs. A value that matches no case falls
            ' to Case Else and nothing is decoded.
            Select Case Receive_kind
                Case "XBit"
                    ' Only Timer_count_2 = 1 triggers decoding. With any other value the tick does
                    ' nothing for this kind.
                    Select Case Timer_count_2
                        Case 1
                            ' Each bit byte takes two hex characters, starting at character 2 of
                            ' the reply. For example, a quantity of 2 waits for at least 8
                            ' characters and then reads characters 2–3 and 4–5.
                            If Len(TxtReceive_2.Text) >= (NmrUD_FX_qty_XX.Value * 2 + 4) Then
                                Dim Tempnum As Integer
                                Dim tempKey As Integer
                                ' The reply is moved into the area's own textbox before the shared
                                ' buffers are cleared. Parsing below reads only from this copy, so
                                ' new incoming text cannot shift the positions mid-loop.
                                Txt_Receive_XX.Text = TxtReceive_2.Text
                                TxtReceiveHex.Text = "" 'HEXの受信
                                TxtReceive.Text = ""
                                TxtReceive_2.Text = ""
                                ' The receive byte count is reset together with the three text
                                ' buffers, so the next reply is counted from zero.
                                mReceiveByte = 0


                                Chk_B(1).Checked = True '日時を表示する



                                ' Row i of the grid holds byte i of the reply.
                                For i = 1 To NmrUD_FX_qty_XX.Value

                                    ' i * 2 skips the first character. For i = 1 it reads
                                    ' characters 2–3, and for i = 2 characters 4–5.
                                    TempNumString = Mid$(Txt_Receive_XX.Text, i * 2, 2)

                                    ' Val with an "&H" prefix parses the pair as hexadecimal. For
                                    ' example, "A5" gives 165.
                                    Tempnum = Val("&H" & TempNumString) '文字列　をHEXに返還するコマンド？一旦10進数にし、Tempnumに代入



                                    '2進数に
                                    TempReceiveBinary = Convert.ToString(Tempnum, 2)
                                    ' Convert.ToString drops leading zeros, so padding to eight
                                    ' characters fixes each bit at a known position. For example,
                                    ' 5 becomes "101" and then "00000101".
                                    Txt_Receive2_XX.Text = TempReceiveBinary.PadLeft(8, "0")
                                    For j = 1 To 8 Step 1
                                        ' Position 9 - j walks the padded string from the right,
                                        ' so j = 1 reads the least significant bit and j = 8 the
                                        ' most significant.
                                        TempNumString = Mid$(Txt_Receive2_XX.Text, 8 - j + 1, 1)
                                        ' This evaluates to 10 - j, so bit 0 goes to column 9 and
                                        ' bit 7 to column 2. For byte "05", columns 9 and 7 show
                                        ' ON and the rest OFF.
                                        tempKey = 11 - (j + 1)

                                        ' Each bit cell gets both a text and a colour: yellow for
                                        ' ON, silver for OFF.
                                        If TempNumString = "1" Then
                                            Dgv_FXReadXX.Item(tempKey, i).Value = "ON"

                                            Dgv_FXReadXX.Item(tempKey, i).Style.BackColor = Color.Yellow

                                        Else
                                            Dgv_FXReadXX.Item(tempKey, i).Value = "OFF"

                                            Dgv_FXReadXX.Item(tempKey, i).Style.BackColor = Color.Silver
                                        End If
                                    Next

                                Next



                                Show_XX_DateTime()


                                ' The counter persists across ticks and is shown in row 1's
                                ' header, so repeated reads can be seen advancing.
                                ReadXBit_time += 1
                                Dgv_FXReadXX.Rows(1).HeaderCell.Value = Convert.ToString(ReadXBit_time)

                                ' When Active is unchecked the read is one-shot. Otherwise the
                                ' timer stays on and the next reply is decoded the same way.
                                If CheckBox_FXReadXX_Active.Checked = False Then Timer_all_Receive.Enabled = False
                                ' BtnClearReceive_Click is called after decoding so the clear
                                ' button's own handling runs once per completed read.
                                Call BtnClearReceive_Click(sender, e)

                            End If
                        ' Ticks with Timer_count_2 other than 1 leave the X grid untouched.
                        Case Else
                    End Select
                ' Same decoding as XBit, using the Y controls, grid and counter.
                Case "YBit"
                    Select Case Timer_count_2

                        Case 1
                            ' Two hex characters per byte, so a quantity of 3 waits for at least
                            ' 10 characters.
                            If Len(TxtReceive_2.Text) >= (NmrUD_FX_qty_YY.Value * 2 + 4) Then
                                Dim Tempnum, tempkey As Integer
                                Txt_Receive_YY.Text = TxtReceive_2.Text
                                TxtReceiveHex.Text = "" 'HEXの受信
                                TxtReceive.Text = ""
                                TxtReceive_2.Text = ""

                                Chk_B(1).Checked = True '日時を表示する

                                mReceiveByte = 0


                                For i = 1 To NmrUD_FX_qty_YY.Value

                                    TempNumString = Mid$(Txt_Receive_YY.Text, i * 2, 2)

                                    Tempnum = Val("&H" & TempNumString) '文字列　をHEXに返還するコマンド？一旦10進数にし、Tempnumに代入

                                    '2進数に
                                    TempReceiveBinary = Convert.ToString(Tempnum, 2)
                                    Txt_Receive2_YY.Text = TempReceiveBinary.PadLeft(8, "0")
                                    For j = 1 To 8 Step 1
                                        TempNumString = Mid$(Txt_Receive2_YY.Text, 8 - j + 1, 1)
                                        tempkey = 11 - (j + 1)
                                        If TempNumString = "1" Then
                                            Dgv_FXReadYY.Item(tempkey, i).Value = "ON"

                                            Dgv_FXReadYY.Item(tempkey, i).Style.BackColor = Color.Yellow

                                        Else
                                            Dgv_FXReadYY.Item(tempkey, i).Value = "OFF"

                                            Dgv_FXReadYY.Item(tempkey, i).Style.BackColor = Color.Silver
                                        End If
                                    Next

                                Next



                                Show_YY_DateTime()

                                ReadYBit_time += 1
                                Dgv_FXReadYY.Rows(1).HeaderCell.Value = Convert.ToString(ReadYBit_time)

                                If CheckBox_FXReadYY_Active.Checked = False Then Timer_all_Receive.Enabled = False
                                Call BtnClearReceive_Click(sender, e)

                            End If


                        Case Else
                    End Select
                ' Same length check and byte parsing as XBit, but the bits are laid out down a
                ' single column instead of across a row.
                Case "TBit"
                    Select Case Timer_count_2

                        Case 1
                            If Len(TxtReceive_2.Text) >= (NmrUD_FX_qty_TT.Value * 2 + 4) Then
                                Dim Tempnum As Integer
                                Dim tempkey As Integer
                                Txt_Receive_TT.Text = TxtReceive_2.Text
                                TxtReceiveHex.Text = "" 'HEXの受信
                                TxtReceive.Text = ""
                                TxtReceive_2.Text = ""
                                mReceiveByte = 0


                                Chk_B(1).Checked = True '日時を表示する

                                ' m numbers the bits across all bytes and starts at 1, so byte i,
                                ' bit j lands in row (i - 1) * 8 + j.
                                Dim m As Integer = 1
                                For i = 1 To NmrUD_FX_qty_TT.Value

                                    TempNumString = Mid$(Txt_Receive_TT.Text, i * 2, 2)

                                    Tempnum = Val("&H" & TempNumString) '文字列　をHEXに返還するコマンド？一旦10進数にし、Tempnumに代入


                                    '2進数に
                                    TempReceiveBinary = Convert.ToString(Tempnum, 2)
                                    Txt_Receive2_TT.Text = TempReceiveBinary.PadLeft(8, "0")
                                    For j = 1 To 8 Step 1
                                        TempNumString = Mid$(Txt_Receive2_TT.Text, 8 - j + 1, 1)
                                        tempkey = 11 - (j + 1)

                                        If TempNumString = "1" Then
                                            ' Every bit writes column 2. For example, bit j = 3 of
                                            ' byte 2 goes to row 11.
                                            Dgv_FXReadTT.Item(2, m).Value = "ON"

                                            Dgv_FXReadTT.Item(2, m).Style.BackColor = Color.Yellow

                                        Else
                                            Dgv_FXReadTT.Item(2, m).Value = "OFF"

                                            Dgv_FXReadTT.Item(2, m).Style.BackColor = Color.Silver
                                        End If
                                        ' m advances once per bit, so each byte fills eight
                                        ' consecutive rows.
                                        m += 1
                                    Next

                                Next


                                Show_TT_DateTime()


                                ReadTBit_time += 1
                                Dgv_FXReadTT.Rows(1).HeaderCell.Value = Convert.ToString(ReadTBit_time)


                                If CheckBox_FXReadTT_Active.Checked = False Then Timer_all_Receive.Enabled = False
                                Call BtnClearReceive_Click(sender, e)

                            End If


                        Case Else
                    End Select

                ' Same row-per-byte layout as XBit, using the M controls, grid and counter.
                Case "MBit"
                    Select Case Timer_count_2

                        Case 1
                            If Len(TxtReceive_2.Text) >= (NmrUD_FX_qty_MM.Value * 2 + 4) Then
                                Dim Tempnum As Integer
                                Dim tempkey As Integer
                                Txt_Receive_MM.Text = TxtReceive_2.Text
                                TxtReceiveHex.Text = "" 'HEXの受信
                                TxtReceive.Text = ""
                                TxtReceive_2.Text = ""

                                mReceiveByte = 0


                                Chk_B(1).Checked = True '日時を表示する

                                For i = 1 To NmrUD_FX_qty_MM.Value

                                    TempNumString = Mid$(Txt_Receive_MM.Text, i * 2, 2)

                                    Tempnum = Val("&H" & TempNumString) '文字列　をHEXに返還するコマンド？一旦10進数にし、Tempnumに代入

                                    '2進数に
                                    TempReceiveBinary = Convert.ToString(Tempnum, 2)
                                    Txt_Receive2_MM.Text = TempReceiveBinary.PadLeft(8, "0")
                                    For j = 1 To 8 Step 1
                                        TempNumString = Mid$(Txt_Receive2_MM.Text, 8 - j + 1, 1)
                                        tempkey = 11 - (j + 1)
                                        If TempNumString = "1" Then
                                            Dgv_FXReadMM.Item(tempkey, i).Value = "ON"

                                            Dgv_FXReadMM.Item(tempkey, i).Style.BackColor = Color.Yellow

                                        Else
                                            Dgv_FXReadMM.Item(tempkey, i).Value = "OFF"

                                            Dgv_FXReadMM.Item(tempkey, i).Style.BackColor = Color.Silver
                                        End If
                                    Next

                                Next


                                Show_MM_DateTime()

                                ReadMBit_time += 1
                                Dgv_FXReadMM.Rows(1).HeaderCell.Value = Convert.ToString(ReadMBit_time)

                                If CheckBox_FXReadMM_Active.Checked = False Then Timer_all_Receive.Enabled = False
                                Call BtnClearReceive_Click(sender, e)

                            End If


                        Case Else
                    End Select
                ' Same row-per-byte layout as XBit, using the C controls, grid and counter.
                Case "CBit"
                    Select Case Timer_count_2

                        Case 1
                            If Len(TxtReceive_2.Text) >= (NmrUD_FX_qty_CC.Value * 2 + 4) Then
                                Dim Tempnum As Integer
                                Dim tempkey As Integer
                                Txt_Receive_CC.Text = TxtReceive_2.Text
                                TxtReceiveHex.Text = "" 'HEXの受信
                                TxtReceive.Text = ""
                                TxtReceive_2.Text = ""
                                mReceiveByte = 0


                                Chk_B(1).Checked = True '日時を表示する

                                For i = 1 To NmrUD_FX_qty_CC.Value

                                    TempNumString = Mid$(Txt_Receive_CC.Text, i * 2, 2)

                                    Tempnum = Val("&H" & TempNumString) '文字列　をHEXに返還するコマンド？一旦10進数にし、Tempnumに代入

                                    '2進数に
                                    TempReceiveBinary = Convert.ToString(Tempnum, 2)
                                    Txt_Receive2_CC.Text = TempReceiveBinary.PadLeft(8, "0")
                                    For j = 1 To 8 Step 1
                                        TempNumString = Mid$(Txt_Receive2_CC.Text, 8 - j + 1, 1)
                                        tempkey = 11 - (j + 1)
                                        If TempNumString = "1" Then
                                            Dgv_FXReadCC.Item(tempkey, i).Value = "ON"

                                            Dgv_FXReadCC.Item(tempkey, i).Style.BackColor = Color.Yellow

                                        Else
                                            Dgv_FXReadCC.Item(tempkey, i).Value = "OFF"

                                            Dgv_FXReadCC.Item(tempkey, i).Style.BackColor = Color.Silver
                                        End If
                                    Next

                                Next

                                Show_CC_DateTime()

                                ReadCBit_time += 1
                                Dgv_FXReadCC.Rows(1).HeaderCell.Value = Convert.ToString(ReadCBit_time)


                                If CheckBox_FXReadCC_Active.Checked = False Then Timer_all_Receive.Enabled = False
                                Call BtnClearReceive_Click(sender, e)

                            End If


                        Case Else
                    End Select

                ' Same row-per-byte layout as XBit, using the SM controls, grid and counter.
                Case "SMBit"
                    Select Case Timer_count_2

                        Case 1
                            If Len(TxtReceive_2.Text) >= (NmrUD_FX_qty_SM.Value * 2 + 4) Then
                                Dim Tempnum As Integer
                                Dim tempkey As Integer
                                Txt_Receive_SM.Text = TxtReceive_2.Text
                                TxtReceiveHex.Text = "" 'HEXの受信
                                TxtReceive.Text = ""
                                TxtReceive_2.Text = ""
                                mReceiveByte = 0


                                Chk_B(1).Checked = True '日時を表示する

                                For i = 1 To NmrUD_FX_qty_SM.Value

                                    TempNumString = Mid$(Txt_Receive_SM.Text, i * 2, 2)

                                    Tempnum = Val("&H" & TempNumString) '文字列　をHEXに返還するコマンド？一旦10進数にし、Tempnumに代入

                                    '2進数に
                                    TempReceiveBinary = Convert.ToString(Tempnum, 2)
                                    Txt_Receive2_SM.Text = TempReceiveBinary.PadLeft(8, "0")
                                    For j = 1 To 8 Step 1
                                        TempNumString = Mid$(Txt_Receive2_SM.Text, 8 - j + 1, 1)
                                        tempkey = 11 - (j + 1)
                                        If TempNumString = "1" Then
                                            Dgv_FXReadSM.Item(tempkey, i).Value = "ON"

                                            Dgv_FXReadSM.Item(tempkey, i).Style.BackColor = Color.Yellow

                                        Else
                                            Dgv_FXReadSM.Item(tempkey, i).Value = "OFF"

                                            Dgv_FXReadSM.Item(tempkey, i).Style.BackColor = Color.Silver
                                        End If
                                    Next

                                Next


                                Show_SM_DateTime()

                                ReadSMBit_time += 1
                                Dgv_FXReadSM.Rows(1).HeaderCell.Value = Convert.ToString(ReadSMBit_time)


                                If CheckBox_FXReadSM_Active.Checked = False Then Timer_all_Receive.Enabled = False
                                Call BtnClearReceive_Click(sender, e)

                            End If


                        Case Else
                    End Select

                ' Decodes 16-bit words into columns. Row 1 holds the hex text and row 2 the signed
                ' decimal. For consecutive pairs, row 3 holds the joined 32-bit hex and row 4 its
                ' signed value.
                Case "DWord"
                    Select Case Timer_count_2

                        Case 1
                            ' Each word takes four hex characters, so a quantity of 2 waits for at
                            ' least 12 characters.
                            If Len(TxtReceive_2.Text) >= (NmrUD_FX_qty_DD.Value * 4 + 4) Then
                                Dim Tempnum As Integer
                                Txt_Receive_DD.Text = TxtReceive_2.Text
                                TxtReceiveHex.Text = "" 'HEXの受信
                                TxtReceive.Text = ""
                                TxtReceive_2.Text = ""

                                Chk_B(1).Checked = True '日時を表示する


                                mReceiveByte = 0

                                For i = 1 To NmrUD_FX_qty_DD.Value
                                    ' The two bytes of each word swap places. For i = 1,
                                    ' characters 4–5 come before 2–3, so "3412" becomes "1234".
                                    TempNumString = Mid$(Txt_Receive_DD.Text, i * 4, 2) & Mid$(Txt_Receive_DD.Text, i * 4 - 2, 2)

                                    ' Parsing with base 16 into Int16 reads the text as two's
                                    ' complement. "1234" gives 4660, while "FFFF" gives -1.
                                    Tempnum = Convert.ToInt16(TempNumString, 16)

                                    Txt_DDnumber.Text = Convert.ToString(Tempnum)
                                    ' Word i goes to column i + 1, so the first word lands in
                                    ' column 2.
                                    Dgv_FXReadDD.Item(i + 1, 1).Value = TempNumString
                                    Dgv_FXReadDD.Item(i + 1, 2).Value = Txt_DDnumber.Text
                                Next

                                ' Pairs are built only when at least two words were read.
                                If NmrUD_FX_qty_DD.Value >= 2 Then
                                    ' Step 2 visits the first word of each pair. With an odd
                                    ' quantity, the last word has no partner and rows 3 and 4 are
                                    ' left unchanged for it.
                                    For i = 1 To NmrUD_FX_qty_DD.Value - 1 Step 2
                                        TempNumString = Mid$(Txt_Receive_DD.Text, i * 4, 2) & Mid$(Txt_Receive_DD.Text, i * 4 - 2, 2)

                                        Tempnum = Convert.ToInt16(TempNumString, 16)

                                        Txt_DDnumber.Text = Convert.ToString(Tempnum)
                                        ' The later word's hex comes first. With words "1234" then
                                        ' "5678", row 3 of column 2 becomes "56781234".
                                        Dgv_FXReadDD.Item(i + 1, 3).Value = Dgv_FXReadDD.Item(i + 2, 1).Value & Dgv_FXReadDD.Item(i + 1, 1).Value
                                        ' The joined text is parsed as a signed 32-bit value.
                                        ' "56781234" gives 1450709556.
                                        Dgv_FXReadDD.Item(i + 1, 4).Value = Convert.ToInt32(CStr(Dgv_FXReadDD.Item(i + 1, 3).Value), 16)
                                    Next
                                End If

                                Show_DD_DateTime()

                                ReadDDWord_time += 1
                                Dgv_FXReadDD.Rows(1).HeaderCell.Value = Convert.ToString(ReadDDWord_time)


                                If CheckBox_FXReadDD_Active.Checked = False Then Timer_all_Receive.Enabled = False
                                Call BtnClearReceive_Click(sender, e)

                            End If
                        Case Else
                    End Select

                ' Decodes 16-bit words as signed decimals into column 2. The row is offset by the
                ' start address, and only the decimal text is kept.
                Case "TEV"
                    Select Case Timer_count_2

                        Case 1
                            Dim Tempnum As Integer
                            ' Four hex characters per word, so a quantity of 5 waits for at least
                            ' 24 characters.
                            If Len(TxtReceive_2.Text) >= (NmrUD_FX_qty_TEV.Value * 4 + 4) Then
                                Txt_Receive_TEV.Text = TxtReceive_2.Text
                                TxtReceiveHex.Text = "" 'HEXの受信
                                TxtReceive.Text = ""
                                TxtReceive_2.Text = ""
                                ' The start address shifts the rows. With address 10, the first
                                ' word goes to row 11.
                                Dim tevaddress As Integer = NmrUD_FX_Address_TEV.Value
                                mReceiveByte = 0


                                For i = 1 To NmrUD_FX_qty_TEV.Value
                                    ' Same byte swap as DWord: characters 4–5 then 2–3 for the
                                    ' first word.
                                    TempNumString = Mid$(Txt_Receive_TEV.Text, i * 4, 2) & Mid$(Txt_Receive_TEV.Text, i * 4 - 2, 2)

                                    Tempnum = Convert.ToInt16(TempNumString, 16)

                                    Txt_TEVnumber.Text = Convert.ToString(Tempnum)
                                    ' The grid must already have rows up to address + quantity, or
                                    ' the indexer throws and the Catch stops both timers.
                                    Dgv_FXReadTEV.Item(2, tevaddress + i).Value = Txt_TEVnumber.Text
                                Next


                                Show_TEV_DateTime()


                                ReadTEV_time += 1
                                Dgv_FXReadTEV.Rows(1).HeaderCell.Value = Convert.ToString(ReadTEV_time)


                                If CheckBox_FXReadTEV_Active.Checked = False Then Timer_all_Receive.Enabled = False
                                Call BtnClearReceive_Click(sender, e)

                            End If

                        Case Else
                    End Select

                ' Same as TEV, using the CEV address, grid and counter.
                Case "CEV"
                    Select Case Timer_count_2

                        Case 1
                            Dim Tempnum As Integer
                            If Len(TxtReceive_2.Text) >= (NmrUD_FX_qty_CEV.Value * 4 + 4) Then
                                Txt_Receive_CEV.Text = TxtReceive_2.Text
                                TxtReceiveHex.Text = "" 'HEXの受信
                                TxtReceive.Text = ""
                                TxtReceive_2.Text = ""
                                ' Address 0 puts the first value in row 1, and each later value
                                ' goes one row down.
                                Dim cevaddress As Integer = NmrUD_FX_Address_CEV.Value
                                mReceiveByte = 0


                                For i = 1 To NmrUD_FX_qty_CEV.Value
                                    TempNumString = Mid$(Txt_Receive_CEV.Text, i * 4, 2) & Mid$(Txt_Receive_CEV.Text, i * 4 - 2, 2)

                                    Tempnum = Convert.ToInt16(TempNumString, 16)


                                    Txt_CEVnumber.Text = Convert.ToString(Tempnum)
                                    Dgv_FXReadCEV.Item(2, cevaddress + i).Value = Txt_CEVnumber.Text
                                Next

                                Show_CEV_DateTime()


                                ReadCEV_time += 1
                                Dgv_FXReadCEV.Rows(1).HeaderCell.Value = Convert.ToString(ReadCEV_time)


                                If CheckBox_FXReadCEV_Active.Checked = False Then Timer_all_Receive.Enabled = False
                                Call BtnClearReceive_Click(sender, e)
                            End If
                        Case Else
                    End Select

                ' Decodes 32-bit values, eight hex characters each, into column 2, with rows
                ' offset from address 200.
                Case "CCEV"
                    Select Case Timer_count_2

                        Case 1
                            Dim Tempnum As Integer
                            ' Eight characters per value, so a quantity of 2 waits for at least 20
                            ' characters and reads characters 2–17.
                            If Len(TxtReceive_2.Text) >= (NmrUD_FX_qty_CCEV.Value * 8 + 4) Then
                                Txt_Receive_CCEV.Text = TxtReceive_2.Text
                                TxtReceiveHex.Text = "" 'HEXの受信
                                TxtReceive.Text = ""
                                TxtReceive_2.Text = ""
                                ' Subtracting 200 makes address 200 map its first value to row 1.
                                Dim ccevaddress As Integer = NmrUD_FX_Address_CCEV.Value - 200
                                mReceiveByte = 0


                                For i = 1 To NmrUD_FX_qty_CCEV.Value
                                    ' The four bytes are taken in reverse order. For i = 1,
                                    ' characters 8–9, 6–7, 4–5 and 2–3 join, so "78563412" becomes
                                    ' "12345678".
                                    TempNumString = Mid$(Txt_Receive_CCEV.Text, i * 8, 2) & Mid$(Txt_Receive_CCEV.Text, i * 8 - 2, 2) & Mid$(Txt_Receive_CCEV.Text, i * 8 - 4, 2) & Mid$(Txt_Receive_CCEV.Text, i * 8 - 6, 2)

                                    ' Parsed as signed 32-bit, "12345678" gives 305419896 and
                                    ' "FFFFFFFF" gives -1.
                                    Tempnum = Convert.ToInt32(TempNumString, 16)

                                    Txt_CCEVnumber.Text = Convert.ToString(Tempnum)
                                    Dgv_FXReadCCEV.Item(2, ccevaddress + i).Value = Txt_CCEVnumber.Text
                                Next


                                Show_CCEV_DateTime()


                                ReadCCEV_time += 1
                                Dgv_FXReadCCEV.Rows(1).HeaderCell.Value = Convert.ToString(ReadCCEV_time)


                                If CheckBox_FXReadCCEV_Active.Checked = False Then Timer_all_Receive.Enabled = False
                                Call BtnClearReceive_Click(sender, e)
                            End If
                        Case Else
                    End Select
                ' Same 16-bit decoding as TEV, with rows offset from address 8000.
                Case "SpecialD"
                    Select Case Timer_count_2

                        Case 1
                            Dim Tempnum As Integer
                            If Len(TxtReceive_2.Text) >= (NmrUD_FX_qty_SpecialD.Value * 4 + 4) Then
                                Txt_Receive_SpecialD.Text = TxtReceive_2.Text
                                TxtReceiveHex.Text = "" 'HEXの受信
                                TxtReceive.Text = ""
                                TxtReceive_2.Text = ""
                                ' Address 8000 maps its first word to row 1, and address 8005 to
                                ' row 6.
                                Dim specialaddress As Integer = NmrUD_FX_Address_SpecialD.Value - 8000
                                mReceiveByte = 0


                                For i = 1 To NmrUD_FX_qty_SpecialD.Value
                                    ' Same byte swap as DWord, four characters per word.
                                    TempNumString = Mid$(Txt_Receive_SpecialD.Text, i * 4, 2) & Mid$(Txt_Receive_SpecialD.Text, i * 4 - 2, 2)

                                    Tempnum = Convert.ToInt16(TempNumString, 16)

                                    Txt_SpecialDnumber.Text = Convert.ToString(Tempnum)
                                    Dgv_FXReadSpecialD.Item(2, specialaddress + i).Value = Txt_SpecialDnumber.Text
                                Next


                                Show_SpecialD_DateTime()


                                ReadSpecialD_time += 1
                                Dgv_FXReadSpecialD.Rows(1).HeaderCell.Value = Convert.ToString(ReadSpecialD_time)


                                If CheckBox_FXReadSpecialD_Active.Checked = False Then Timer_all_Receive.Enabled = False
                                Call BtnClearReceive_Click(sender, e)
                            End If
                        Case Else
                    End Select
                ' An unrecognised Receive_kind decodes nothing. The grids are still made visible
                ' again below.
                Case Else

            End Select
            ' The grids are shown again on the normal path, whether or not a reply was decoded on
            ' this tick.
            Dgv_FXReadCC.Visible = True
            Dgv_FXReadCCEV.Visible = True
            Dgv_FXReadCEV.Visible = True
            Dgv_FXReadDD.Visible = True
            Dgv_FXReadMM.Visible = True
            Dgv_FXReadSM.Visible = True
            Dgv_FXReadSpecialD.Visible = True
            Dgv_FXReadTEV.Visible = True
            Dgv_FXReadTT.Visible = True
            Dgv_FXReadXX.Visible = True
            Dgv_FXReadYY.Visible = True

        Catch ex As Exception
            ' Both the receive and send timers are stopped so a failing reply does not keep
            ' re-raising on every tick.
            Timer_all_Receive.Enabled = False
            Timer_all_send.Enabled = False
            Dgv_FXReadCC.Visible = True
            Dgv_FXReadCCEV.Visible = True
            Dgv_FXReadCEV.Visible = True
            Dgv_FXReadDD.Visible = True
            Dgv_FXReadMM.Visible = True
            Dgv_FXReadSM.Visible = True
            Dgv_FXReadSpecialD.Visible = True
            Dgv_FXReadTEV.Visible = True
            Dgv_FXReadTT.Visible = True
            Dgv_FXReadXX.Visible = True
            Dgv_FXReadYY.Visible = True
            ' The exception text is shown with this form as the owner.
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Starts a TEV read by choosing the branch the receive tick will decode, then calling the send
    ''' tick handler directly instead of waiting for its timer.
    ''' </summary>
    Private Sub Btn_FX_Read_TEV_Click(sender As Object, e As EventArgs) Handles Btn_FX_Read_TEV.Click

        Try

            ' Receive_kind must be set before the send step runs, because later receive ticks
            ' decide which reply layout to parse from this value.
            Receive_kind = "TEV"
            ' The send tick handler is called once, synchronously, with this button's sender and
            ' event arguments.
            Timer_all_send_Tick(sender, e)
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
