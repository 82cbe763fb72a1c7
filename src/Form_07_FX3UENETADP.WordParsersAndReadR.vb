' Parses replies read from a PLC over TCP for several device areas (D, D8000, TN, TS, CN, CN200,
' CS, R) and writes the values into each area's list box and grid, and also sends the read command
' for the R area. Each Display_*_show function checks the two-character completion code at
' characters 3 and 4: "00" parses hex data from character 5 on, "5B" logs the error code, any
' other code logs only itself, and every non-"00" reply leaves the grids untouched. The R click
' handler builds a text command from NumUD_Address_R, writes it to Client, waits up to
' Reply_Timeout and hands the reply to Display_R_show. Read_CN_ok and Read_CN200_ok, set by the
' counter-value parsers, decide whether Display_CS_show also writes contact states into the CN and
' CN200 grids, so those reads must run first for that column to fill.
Imports System.Net.Sockets

Partial Public Class Form_07_FX3UENETADP
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Parses 64 four-hex-digit words and fills LstOutput_D, DGV_D (the first ten words beside a
    ''' timestamp) and DGV_D_straight (all 64 words as raw text, plus paired 32-bit values). No
    ''' return value is assigned, so it returns Nothing; callers use it only for its effect on the
    ''' controls.
    ''' </summary>
    Private Function Display_D_show(ByVal RxResponse As String) As String
        'ต้องการเลือกเฉพาะ Code 00 เท่านั่น
        'อ่านได้ 4 ตัว สำหรับแต่ละ D code
        Try
            Dim Display_Str, PC_Get_str As String
            Dim Code, i As Integer
            ' Upper bound 64 gives 65 slots; only indices 0 to 63 are filled.
            Dim PC_Get_val(64) As Double
            ' Characters 3 and 4 of the reply hold the completion code, and the data starts at
            ' character 5.
            Dim PC_Code As String = Mid(RxResponse, 3, 2)
            Select Case PC_Code
                Case "00" 'ต้องการเลือกเฉพาะ Code 00 เท่านั่น 
                    Display_Str = ""
                    For Code = 0 To 63
                        ' Word Code occupies characters Code*4+5 to Code*4+8, so word 0 is
                        ' characters 5-8 and word 63 is characters 257-260.
                        PC_Get_str = Mid(RxResponse, (Code * 4) + 5, 4)
                        ' Val with the "&H" prefix reads the slice as hex, so "00FF" gives 255. An
                        ' empty slice, as past the end of a short reply, gives 0 rather than an
                        ' exception.
                        PC_Get_val(Code) = Val("&H" & PC_Get_str)
                        ' The custom format "#####" prints zero as an empty string, so zero uses
                        ' "#####0" to show "0" in the list line.
                        If PC_Get_val(Code) = 0 Then
                            Display_Str = Display_Str & Format(PC_Get_val(Code), "#####0") & "   "
                        Else
                            Display_Str = Display_Str & Format(PC_Get_val(Code), "#####") & "   "
                        End If
                    Next
                    ' Inserting at Items.Count appends, so the list keeps one line per read,
                    ' oldest first.
                    LstOutput_D.Items.Insert(LstOutput_D.Items.Count, Display_Str)
                Case "5B"
                    ' For "5B" the two characters after the code (5-6) hold the error code.
                    ' Exiting here leaves the grids showing the previous read.
                    Display_Str = "Terminate Code = " & PC_Code & " Error Code = " & Mid(RxResponse, 5, 2)
                    LstOutput_D.Items.Insert(LstOutput_D.Items.Count, Display_Str)
                    Exit Function
                Case Else
                    Display_Str = "Terminate Code= " & PC_Code
                    LstOutput_D.Items.Insert(LstOutput_D.Items.Count, Display_Str)
                    Exit Function
            End Select

            'ยกเลิกการแสดง DVG_D และเอา data ใหม่มา แสดง
            DGV_D.Visible = False
            ' Row 1, column 0 gets the current time in long time format. Row 0, columns 1 to 10
            ' get the device names and row 1 the first ten values, so address 100 is labelled "
            ' D   100" through "   D   109".
            DGV_D(0, 1).Value = Format(Now, "T")
            For i = 0 To 9
                DGV_D(i + 1, 0).Value = "   D   " & CStr(NumUD_Address_D.Value + i)
                DGV_D(i + 1, 1).Value = PC_Get_val(i)
            Next i
            'เลื่อน Lstoutput_D ให้ แสดง ค่า ล่าสุด
            LstOutput_D.SelectedIndex = LstOutput_D.Items.Count - 1
            'แสดงค่า ใน straight format  
            DGV_D_straight(1, 0).Value = Format(Now, "T")
            For i = 1 To 64
                ' Row i gets the same four characters that word i-1 was parsed from, so row 1
                ' takes characters 5-8.
                DGV_D_straight(4, i).Value = Mid(RxResponse, (i * 4) + 1, 4)
                DGV_D_straight(2, i).Value = PC_Get_val(i - 1)
            Next i
            For i = 1 To 64 Step 2
                ' Only odd rows get a 32-bit value, with the next row's text as the high word and
                ' this row's text as the low word. Row 1 "0001" and row 2 "0002" give "00020001",
                ' which is 131073. Convert.ToInt32 with base 16 reads eight digits as two's
                ' complement, so "80000000" and above show as negative.
                DGV_D_straight(5, i).Value = DGV_D_straight(4, i + 1).Value & DGV_D_straight(4, i).Value 'รวมกันของ 4 digit
                DGV_D_straight(3, i).Value = Convert.ToInt32(DGV_D_straight(5, i).Value, 16)
            Next i
            'แสดง address จริงใน dgv_D_straight
            For i = 0 To 63
                ' Str puts a leading space before a positive number, so address 100 shows as "D
                ' 100" with two spaces.
                DGV_D_straight(1, i + 1).Value = "D " & Str(i + NumUD_Address_D.Value)
            Next i
            DGV_D.Visible = True
        Catch ex As Exception
            ' Restores visibility so that an exception part way through does not leave the grid
            ' hidden; the message box is the only report.
            DGV_D.Visible = True
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Function
        End Try
    End Function

    ''' <summary>
    ''' Parses 64 words the same way as the D parser, but writes them into column 2 of DGV_D8000 at
    ''' rows offset by the chosen address, so reads of different ranges fill one table.
    ''' </summary>
    Private Function Display_D8000_show(ByVal RxResponse As String) As String
        ' แสดง ใน Table และ Listbox D8000 ข้อมูลที่อ่านได้ RxResponse 
        'ข้อมูลที่อ่านได้ แบ่ง ใน Line มี พอดี  64 ค่า ในแต่ละ line  และ แสดงใน Table (1 Line มีได้ 64 ค่า)
        'แต่ละ line อ่านมาไม่พอ 64 ค่า ไม่มีข้อมูลก็อ่านได้ ค่าว่างออกมา
        Try
            Dim Display_Str, PC_Get_str As String
            Dim Code, i, Display_Code As Integer
            Dim PC_Get_val(64) As Double
            Dim PC_Code As String = Mid(RxResponse, 3, 2)
            Select Case PC_Code
                Case "00" 'ต้องการเลือกเฉพาะ Code 00 เท่านั่น 
                    Display_Str = ""
                    For Code = 0 To 63
                        PC_Get_str = Mid(RxResponse, (Code * 4) + 5, 4)
                        PC_Get_val(Code) = Val("&H" & PC_Get_str)
                        If PC_Get_val(Code) = 0 Then
                            Display_Str = Display_Str & Format(PC_Get_val(Code), "#####0") & "   "
                        Else
                            Display_Str = Display_Str & Format(PC_Get_val(Code), "#####") & "   "
                        End If
                    Next
                    LstOutput_D8000.Items.Insert(LstOutput_D8000.Items.Count, Display_Str)
                Case "5B"
                    Display_Str = "Terminate Code = " & PC_Code & " Error Code = " & Mid(RxResponse, 5, 2)
                    LstOutput_D8000.Items.Insert(LstOutput_D8000.Items.Count, Display_Str)
                    Exit Function
                Case Else
                    Display_Str = "Terminate Code= " & PC_Code
                    LstOutput_D8000.Items.Insert(LstOutput_D8000.Items.Count, Display_Str)
                    Exit Function
            End Select
            'ถ้าอ่านค่า ได้แล้ว แสดงใน DGV_D8000  และ LstOutput_D8000
            'ยกเลิกการแสดง DVG_D8000
            DGV_D8000.Visible = False
            ' The row offset is the address minus 8000. Address 8010 gives 10, so word 0 lands in
            ' row 11 and word 63 in row 74. The grid needs rows up to offset + 64. An address
            ' below 8000 gives a negative row, the indexer throws and the catch shows "Error
            ' D8000_001".
            Display_Code = Convert.ToInt32(NumUD_Address_D8000.Value - 8000)
            For Code = 0 To 63 '64 ค่า
                DGV_D8000(2, Code + 1 + Display_Code).Value = PC_Get_val(Code)
            Next Code
            ' Setting CurrentCell scrolls the grid to make that cell visible; the second
            ' assignment leaves the first row just written as the current cell.
            DGV_D8000.CurrentCell = DGV_D8000(0, 1)
            DGV_D8000.CurrentCell = DGV_D8000(0, Display_Code + 1)
            'เลื่อน Lstoutput_D8000 ให้ แสดง ค่า ล่าสุด
            LstOutput_D8000.SelectedIndex = LstOutput_D8000.Items.Count - 1
            DGV_D8000.Visible = True
        Catch ex As Exception
            DGV_D8000.Visible = True
            MessageBox.Show(Me, ex.Message, "Error D8000_001", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Function
        End Try

    End Function

    ''' <summary>
    ''' Parses 64 words into column 2 of DGV_TN rows 1 to 64, with device names in column 1, and
    ''' sets Read_TN_ok on a "00" reply.
    ''' </summary>
    Private Function Display_TN_show(ByVal RxResponse As String) As String
        Try
            Dim Display_Str, PC_Get_str As String
            Dim Code, i, Display_Code As Integer
            Dim PC_Get_val(64) As Double
            Dim PC_Code As String = Mid(RxResponse, 3, 2)
            Select Case PC_Code
                Case "00" 'ต้องการเลือกเฉพาะ Code 00 เท่านั่น 
                    Display_Str = ""
                    For Code = 0 To 63
                        PC_Get_str = Mid(RxResponse, (Code * 4) + 5, 4)
                        PC_Get_val(Code) = Val("&H" & PC_Get_str)
                        If PC_Get_val(Code) = 0 Then
                            Display_Str = Display_Str & Format(PC_Get_val(Code), "#####0") & "   "
                        Else
                            Display_Str = Display_Str & Format(PC_Get_val(Code), "#####") & "   "
                        End If
                    Next
                    ' Set before the list and grid are written, so it stays True even if the grid
                    ' update below throws.
                    Read_TN_ok = True 'ข้อมูล TN ถูกอ่านแล้ว
                    LstOutput_TN.Items.Insert(LstOutput_TN.Items.Count, Display_Str)
                Case "5B"
                    Display_Str = "Terminate Code = " & PC_Code & " Error Code = " & Mid(RxResponse, 5, 2)
                    LstOutput_TN.Items.Insert(LstOutput_TN.Items.Count, Display_Str)
                    Exit Function
                Case Else
                    Display_Str = "Terminate Code= " & PC_Code
                    LstOutput_TN.Items.Insert(LstOutput_TN.Items.Count, Display_Str)
                    Exit Function
            End Select
            'ยกเลิกการแสดง DVG_TN และเอา data ใหม่มา แสดง
            DGV_TN.Visible = False
            Display_Code = Convert.ToInt32(NumUD_Address_TN.Value)
            For Code = 0 To 63
                DGV_TN(2, Code + 1).Value = PC_Get_val(Code)
                ' + binds tighter than &, so the number is added first: Code 3 at address 100
                ' gives "TN 103".
                DGV_TN(1, Code + 1).Value = "TN " & Code + Display_Code
            Next Code
            ' Making row 1 current scrolls the grid back to the first value.
            DGV_TN.CurrentCell = DGV_TN(0, 1)
            'เลื่อน Lstoutput_TN  ให้ แสดง ค่า ล่าสุด
            LstOutput_TN.SelectedIndex = LstOutput_TN.Items.Count - 1
            DGV_TN.Visible = True
        Catch ex As Exception
            DGV_TN.Visible = True
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Function
        End Try

    End Function
    ''' <summary>
    ''' Handles bit devices, where each data character is one device state, 64 of them. The parsed
    ''' values feed only the list line; the grid states come from TxtRxResponse_TS.
    ''' </summary>
    Private Function Display_TS_show(ByVal RxResponse As String) As String
        Try
            Dim Display_Str, PC_Get_str As String
            Dim Code, i, Display_Code As Integer
            Dim PC_Get_val(64) As Double
            Dim PC_Code As String = Mid(RxResponse, 3, 2)
            Select Case PC_Code
                Case "00" 'ต้องการเลือกเฉพาะ Code 00 เท่านั่น 
                    Display_Str = ""
                    For Code = 0 To 63
                        ' One character per device, so device Code is character Code+5. Val("&H1")
                        ' gives 1 and "0" gives 0.
                        PC_Get_str = Mid(RxResponse, Code + 5, 1)  'ส่ง คำสั่ง1 byte จึงอ่านในแต่ละ Byteล่ะตัวเท่านั่น
                        PC_Get_val(Code) = Val("&H" & PC_Get_str)
                        If PC_Get_val(Code) = 0 Then
                            Display_Str = Display_Str & Format(PC_Get_val(Code), "#####0") & "   "
                        Else
                            Display_Str = Display_Str & Format(PC_Get_val(Code), "#####") & "   "
                        End If
                    Next
                    LstOutput_TS.Items.Insert(LstOutput_TS.Items.Count, Display_Str)
                Case "5B"
                    Display_Str = "Terminate Code = " & PC_Code & " Error Code = " & Mid(RxResponse, 5, 2)
                    LstOutput_TS.Items.Insert(LstOutput_TS.Items.Count, Display_Str)
                    Exit Function
                Case Else
                    Display_Str = "Terminate Code= " & PC_Code
                    LstOutput_TS.Items.Insert(LstOutput_TS.Items.Count, Display_Str)
                    Exit Function
            End Select
            Dim loop1, loop2 As Integer
            For loop1 = 1 To 64
                ' Reads the text box, not the RxResponse argument, so that box must already hold
                ' this reply. Row loop1 uses character loop1+4, so row 1 is character 5. Only "1"
                ' counts as ON; any other character, or none, shows OFF.
                If Mid(TxtRxResponse_TS.Text, loop1 + 4, 1) = "1" Then
                    DGV_TS(2, loop1).Value = "ON"
                    DGV_TS(2, loop1).Style.BackColor = Color.Yellow
                    ' The same state also goes to column 3 of DGV_TN rows 1 to 64, whether or not
                    ' a TN read has run.
                    DGV_TN(2 + 1, loop1).Value = "ON"
                    DGV_TN(2 + 1, loop1).Style.BackColor = Color.Yellow
                Else
                    DGV_TS(2, loop1).Value = "OFF"
                    DGV_TS(2, loop1).Style.BackColor = Color.Silver
                    DGV_TN(2 + 1, loop1).Value = "OFF"
                    DGV_TN(2 + 1, loop1).Style.BackColor = Color.Silver
                End If
            Next loop1

            Display_Code = Convert.ToInt32(NumUD_Address_TS.Value)
            For Code = 0 To 63
                DGV_TS(1, Code + 1).Value = "TS " & Code + Display_Code
            Next Code
            ' This function never hides its grid, so the catch has no visibility to restore.
            DGV_TS.CurrentCell = DGV_TS(0, 1)
            'เลื่อน Lstoutput_TS  ให้ แสดง ค่า ล่าสุด
            LstOutput_TS.SelectedIndex = LstOutput_TS.Items.Count - 1

        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Function
        End Try

    End Function
    ''' <summary>
    ''' Parses counter values of four hex digits each into LstOutput_CN and DGV_CN, and sets
    ''' Read_CN_ok so that Display_CS_show can add contact states to this grid.
    ''' </summary>
    Private Function Display_CN_show(ByVal RxResponse As String) As String
        ' แสดง ใน Table และ Listbox CN ข้อมูลที่อ่านได้ RxResponse 
        'ข้อมูลที่อ่านได้ แบ่ง ใน Line มี พอดี  64 หรือ 32 CN ค่า ในแต่ละ line  และ แสดงใน Table (1 Line มีได้ 64 ค่า)
        'ถ้า user อ่าน จาก CN 0-100 แต่ละ line ของ อ่านมาไม่พอ 64 ค่า ไม่มีข้อมูลก็อ่านได้ ค่าว่างออกมา
        Try
            Dim Display_Str, PC_Get_str As String
            Dim Code, i, Display_Code As Integer
            Dim PC_Get_val(64) As Double
            Dim PC_Code As String = Mid(RxResponse, 3, 2)
            Dim Num_Counter As Integer
            ' Num_Counter is 31 with either radio button, so indices 0 to 31, which is 32
            ' counters, are parsed and shown.
            If RdBtn_FX3S.Checked = True Then
                Num_Counter = 31 'FX3S
            Else
                Num_Counter = 31
            End If

            Select Case PC_Code
                Case "00" 'ต้องการเลือกเฉพาะ Code 00 เท่านั่น 
                    Display_Str = ""
                    For Code = 0 To Num_Counter
                        PC_Get_str = Mid(RxResponse, (Code * 4) + 5, 4)
                        PC_Get_val(Code) = Val("&H" & PC_Get_str)
                        If PC_Get_val(Code) = 0 Then
                            Display_Str = Display_Str & Format(PC_Get_val(Code), "#####0") & "   "
                        Else
                            Display_Str = Display_Str & Format(PC_Get_val(Code), "#####") & "   "
                        End If
                    Next
                    LstOutput_CN.Items.Insert(LstOutput_CN.Items.Count, Display_Str)
                    ' Display_CS_show checks this flag before writing column 3 of DGV_CN.
                    Read_CN_ok = True
                Case "5B"
                    Display_Str = "Terminate Code = " & PC_Code & " Error Code = " & Mid(RxResponse, 5, 2)
                    LstOutput_CN.Items.Insert(LstOutput_CN.Items.Count, Display_Str)
                    Exit Function
                Case Else
                    Display_Str = "Terminate Code= " & PC_Code
                    LstOutput_CN.Items.Insert(LstOutput_CN.Items.Count, Display_Str)
                    Exit Function
            End Select
            'ถ้าอ่านค่า ได้แล้ว แสดงใน DGV_CN  และ LstOutput_CN
            'ยกเลิกการแสดง DVG_CN 
            DGV_CN.Visible = False
            Display_Code = Convert.ToInt32(NumUD_Address_CN.Value)
            For Code = 0 To Num_Counter
                DGV_CN(2, Code + 1).Value = PC_Get_val(Code)
                DGV_CN(1, Code + 1).Value = "CN " & Code + Display_Code
            Next Code
            DGV_CN.CurrentCell = DGV_CN(0, 1)
            'เลื่อน Lstoutput_CN ให้ แสดง ค่า ล่าสุด
            LstOutput_CN.SelectedIndex = LstOutput_CN.Items.Count - 1
            DGV_CN.Visible = True
        Catch ex As Exception
            DGV_CN.Visible = True
            MessageBox.Show(Me, ex.Message, "Error    Display_CN_show ", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Function
        End Try

    End Function
    ''' <summary>
    ''' Parses 32 values of eight hex digits each (32-bit counters) into LstOutput_CN200 and
    ''' DGV_CN200, and sets Read_CN200_ok.
    ''' </summary>
    Private Function Display_CN200_show(ByVal RxResponse As String) As String
        ' แสดง ใน Table และ Listbox CN ข้อมูลที่อ่านได้ RxResponse ( CN200-255 FX3S)
        'ข้อมูลที่อ่านได้ แบ่ง ใน Line มี พอดี  32 ค่า ในแต่ละ line ( แต่ละค่า มี 8 ตัว จะแบ่งออก เป็น 2 ชุดๆ ละ 4 ตัว ต้องแยกอ่าน และเอามา รวมกัน 
        Try
            Dim Display_Str, PC_Get_str As String
            Dim Code, i, Display_Code As Integer
            Dim PC_Get_val(64) As Double
            Dim PC_Code As String = Mid(RxResponse, 3, 2)
            Select Case PC_Code
                Case "00" 'ต้องการเลือกเฉพาะ Code 00 เท่านั่น 
                    Display_Str = ""
                    For Code = 0 To 31
                        ' Each value spans characters Code*8+5 to Code*8+12, and the second group
                        ' of four is the high word, so it is placed first. Value 0 with "0005"
                        ' then "0001" reads "00010005", which is 65541.
                        PC_Get_str = Mid(RxResponse, (Code * 8) + 9, 4) & Mid(RxResponse, (Code * 8) + 5, 4)
                        ' Unlike Val, Convert.ToInt32 throws on a slice that is not hex, so a bad
                        ' slice ends in the "Error CN200" box before any list line is added. Eight
                        ' digits from "80000000" up come out negative.
                        PC_Get_val(Code) = Convert.ToInt32(PC_Get_str, 16) 'Convert HEX   to  Double
                        If PC_Get_val(Code) = 0 Then
                            Display_Str = Display_Str & Format(PC_Get_val(Code), "##########0") & "   "
                        Else
                            Display_Str = Display_Str & Format(PC_Get_val(Code), "##########") & "   "
                        End If
                        ' Set on every pass of the loop, so it becomes True once the first value
                        ' converts, even if a later one throws.
                        Read_CN200_ok = True
                    Next Code
                    LstOutput_CN200.Items.Insert(LstOutput_CN200.Items.Count, Display_Str)
                Case "5B"
                    Display_Str = "Terminate Code = " & PC_Code & " Error Code = " & Mid(RxResponse, 5, 2)
                    LstOutput_CN200.Items.Insert(LstOutput_CN200.Items.Count, Display_Str)
                    Exit Function
                Case Else
                    Display_Str = "Terminate Code= " & PC_Code
                    LstOutput_CN200.Items.Insert(LstOutput_CN200.Items.Count, Display_Str)
                    Exit Function
            End Select
            'ถ้าอ่านค่า ได้แล้ว แสดงใน DGV_CN200  และ LstOutput_CN200
            DGV_CN200.Visible = False
            Display_Code = Convert.ToInt32(NumUD_Address_CN200.Value)
            For Code = 0 To 31
                DGV_CN200(2, Code + 1).Value = PC_Get_val(Code)
                DGV_CN200(1, Code + 1).Value = "CN " & Code + Display_Code
            Next Code
            DGV_CN200.CurrentCell = DGV_CN200(0, 1)
            'เลื่อน Lstoutput_CN200 ให้ แสดง ค่า ล่าสุด
            LstOutput_CN200.SelectedIndex = LstOutput_CN200.Items.Count - 1
            DGV_CN200.Visible = True
        Catch ex As Exception
            DGV_CN200.Visible = True
            MessageBox.Show(Me, ex.Message, "Error CN200", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Function
        End Try

    End Function

    ''' <summary>
    ''' Parses 32 bit-device states, one character each, into DGV_CS. It also copies each state into
    ''' column 3 of DGV_CN and DGV_CN200 once those grids have been filled by a successful read.
    ''' </summary>
    Private Function Display_CS_show(ByVal RxResponse As String) As String
        ' แสดง ใน Table และ Listbox CS ข้อมูลที่อ่านได้ RxResponse ( มีแค่ 32 )
        'ข้อมูลที่อ่านได้ แบ่ง ใน Line มี พอดี  32 ค่า ในแต่ละ line และ แสดงใน Table
        Try
            Dim Display_Str, PC_Get_str As String
            Dim Code, Display_Code As Integer
            ' Upper bound 32 gives 33 slots; indices 0 to 31 are used.
            Dim PC_Get_val(32) As Double
            Dim PC_Code As String = Mid(RxResponse, 3, 2)
            Select Case PC_Code
                Case "00" 'ต้องการเลือกเฉพาะ Code 00 เท่านั่น 
                    Display_Str = ""
                    For Code = 0 To 31
                        PC_Get_str = Mid(RxResponse, Code + 5, 1)
                        PC_Get_val(Code) = Val("&H" & PC_Get_str)
                        If PC_Get_val(Code) = 0 Then
                            Display_Str = Display_Str & Format(PC_Get_val(Code), "#####0") & "   "
                        Else
                            Display_Str = Display_Str & Format(PC_Get_val(Code), "#####") & "   "
                        End If
                    Next
                    LstOutput_CS.Items.Insert(LstOutput_CS.Items.Count, Display_Str)
                Case "5B"
                    Display_Str = "Terminate Code = " & PC_Code & " Error Code = " & Mid(RxResponse, 5, 2)
                    LstOutput_CS.Items.Insert(LstOutput_CS.Items.Count, Display_Str)
                    Exit Function
                Case Else
                    Display_Str = "Terminate Code= " & PC_Code
                    LstOutput_CS.Items.Insert(LstOutput_CS.Items.Count, Display_Str)
                    Exit Function
            End Select
            'ถ้าอ่านค่า ได้แล้ว แสดงใน DGV_CS และ LstOutput_CS
            Dim loop1, loop2 As Integer
            For loop1 = 0 To 32 - 1
                ' As in the TS parser, the states come from TxtRxResponse_CS rather than the
                ' argument. Row loop1+1 uses character loop1+5, so row 1 is character 5, and only
                ' "1" counts as ON.
                If Mid(TxtRxResponse_CS.Text, loop1 + 5, 1) = "1" Then
                    DGV_CS(2, loop1 + 1).Value = "ON"
                    DGV_CS(2, loop1 + 1).Style.BackColor = Color.Yellow
                    ' Rows 1 to 32 of each counter grid are written only after Display_CN200_show
                    ' or Display_CN_show has set its flag; neither flag is cleared in this code.
                    If Read_CN200_ok = True Then
                        DGV_CN200(2 + 1, loop1 + 1).Value = "ON"
                        DGV_CN200(2 + 1, loop1 + 1).Style.BackColor = Color.Yellow
                    End If
                    If Read_CN_ok Then
                        DGV_CN(2 + 1, loop1 + 1).Value = "ON"
                        DGV_CN(2 + 1, loop1 + 1).Style.BackColor = Color.Yellow
                    End If
                Else
                    DGV_CS(2, loop1 + 1).Value = "OFF"
                    DGV_CS(2, loop1 + 1).Style.BackColor = Color.Silver
                    If Read_CN200_ok = True Then
                        DGV_CN200(2 + 1, loop1 + 1).Value = "OFF"
                        DGV_CN200(2 + 1, loop1 + 1).Style.BackColor = Color.Silver
                    End If
                    If Read_CN_ok = True Then
                        DGV_CN(2 + 1, loop1 + 1).Value = "OFF" ' ถ้าอ่านได้ ให้ใส่ค่าUpdate CN ในCS
                        DGV_CN(2 + 1, loop1 + 1).Style.BackColor = Color.Silver
                    End If
                End If
            Next loop1

            Display_Code = Convert.ToInt32(NumUD_Address_CS.Value)
            For Code = 0 To 31
                ' Labels use the "CN " prefix with the CS address, so index 0 at address 10 gives
                ' "CN 10".
                DGV_CS(1, Code + 1).Value = "CN " & Code + Display_Code
            Next Code
            LstOutput_CS.SelectedIndex = LstOutput_CS.Items.Count - 1

        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error    Display_CS_show", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Function

        End Try

    End Function

    ''' <summary>
    ''' Sends one read command for R words starting at NumUD_Address_R and shows the reply. The
    ''' connection is closed after every attempt, whether it succeeds or not.
    ''' </summary>
    Private Sub Btn_Read_R_Click(sender As Object, e As EventArgs) Handles Btn_Read_R.Click
        Try
            ' Detect_connect is expected to set FX3UENETADP_Connect; when it is False the handler
            ' returns without sending anything.
            Call Detect_connect()
            If FX3UENETADP_Connect = False Then
                Exit Sub
            End If
            RxResponse = ""
            Dim RxBuffer(512) As Byte '513 (0-512)
            Dim PC_Code_Str As String
            'Address ตัวเเรกของ R ที่เลือกให้ตรงกับ NumUD_Address_R.value
            PC_Code_Str = Hex(NumUD_Address_R.Value)
            PC_Code_Str = PC_Code_Str.PadLeft(8, "0"c) 'address 8 digit ใน hex format
            Lbl_Address_R.Text = PC_Code_Str
            '01FF-000A    'LH
            '52          ' read random data cell
            '20          'Low order address 8 Hex numeric
            '4000         Array data
            TxCommand = "01FF000A5220" & PC_Code_Str & "4000"
            ' The command goes out as text in the system default encoding.
            Buffer = System.Text.Encoding.Default.GetBytes(TxCommand.ToCharArray())
            Client.GetStream().Write(Buffer, 0, Buffer.Length)
            ' Spins until the first bytes arrive, at most Reply_Timeout ms. DoEvents lets the form
            ' handle window messages on each pass.
            Dim Request_Client As TcpClient = Client
            Dim Wait_Time As Stopwatch = Stopwatch.StartNew()
            While Client.GetStream().DataAvailable = False
                ' The timeout is thrown into the catch below, which closes Client and shows the
                ' message.
                If Wait_Time.ElapsedMilliseconds > Reply_Timeout Then Throw New TimeoutException()
                Application.DoEvents()
                Client = Request_Client ' a request clicked meanwhile runs in DoEvents and replaces Client
            End While
            ' After a normal exit from the loop this is always True, because the loop ends only
            ' when data is available or by throwing.
            If Client.GetStream().DataAvailable = True Then
                ' Read_Reply reads until the whole reply has come: 64 words take 4+64*4 = 260
                ' characters, which fits in the buffer.
                Read_Reply(RxBuffer, 4 + 64 * 4)
                ' GetString decodes the whole 513-byte buffer, including bytes the reads left at
                ' zero. RxResponse is therefore always 513 characters, with trailing NUL
                ' characters after the reply.
                RxResponse = System.Text.Encoding.Default.GetString(RxBuffer)
                ' The raw reply, trailing NUL characters included, stays in TxtRxResponse_R.
                TxtRxResponse_R.Text = RxResponse
                Call Display_R_show(RxResponse)
            End If
            ' The stream and client are closed after each read, so every click goes through
            ' Detect_connect again.
            Client.GetStream().Close()
            Client.Close()
        Catch ex As Exception
            ' The Nothing check covers a Client that was never set.
            If Client IsNot Nothing Then Client.Close()
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Same parsing and layout as Display_D_show, but for R devices, writing LstOutput_R, DGV_R and
    ''' DGV_R_straight.
    ''' </summary>
    Private Function Display_R_show(ByVal RxResponse As String) As String
        'ต้องการเลือกเฉพาะ Code 00 เท่านั่น 
        'อ่านได้ 4 ตัว สำหรับแต่ละ R code
        Try
            Dim Display_Str, PC_Get_str As String
            Dim Code, i As Integer
            Dim PC_Get_val(64) As Double
            Dim PC_Code As String = Mid(RxResponse, 3, 2)
            Select Case PC_Code
                Case "00" 'ต้องการเลือกเฉพาะ Code 00 เท่านั่น 
                    Display_Str = ""
                    For Code = 0 To 63
                        PC_Get_str = Mid(RxResponse, (Code * 4) + 5, 4)
                        PC_Get_val(Code) = Val("&H" & PC_Get_str)
                        If PC_Get_val(Code) = 0 Then
                            Display_Str = Display_Str & Format(PC_Get_val(Code), "#####0") & "   "
                        Else
                            Display_Str = Display_Str & Format(PC_Get_val(Code), "#####") & "   "
                        End If
                    Next
                    LstOutput_R.Items.Insert(LstOutput_R.Items.Count, Display_Str)
                Case "5B"
                    Display_Str = "Terminate Code = " & PC_Code & " Error Code = " & Mid(RxResponse, 5, 2)
                    LstOutput_R.Items.Insert(LstOutput_R.Items.Count, Display_Str)
                    Exit Function
                Case Else
                    Display_Str = "Terminate Code= " & PC_Code
                    LstOutput_R.Items.Insert(LstOutput_R.Items.Count, Display_Str)
                    Exit Function
            End Select

            'ยกเลิกการแสดง DVG_R และเอา data ใหม่มา แสดง
            DGV_R.Visible = False
            ' The timestamp goes in row 1, column 0. Row 0, columns 1 to 10 get "   R   " and the
            ' address, and row 1 gets the first ten values.
            DGV_R(0, 1).Value = Format(Now, "T")
            For i = 0 To 9
                DGV_R(i + 1, 0).Value = "   R   " & CStr(NumUD_Address_R.Value + i)
                DGV_R(i + 1, 1).Value = PC_Get_val(i)
            Next i
            'เลื่อน Lstoutput_R ให้ แสดง ค่า ล่าสุด
            LstOutput_R.SelectedIndex = LstOutput_R.Items.Count - 1
            'แสดงค่า ใน straight format
            DGV_R_straight(1, 0).Value = Format(Now, "T")
            For i = 1 To 64
                ' Row i shows characters i*4+1 to i*4+4, the text that word i-1 was parsed from.
                DGV_R_straight(4, i).Value = Mid(RxResponse, (i * 4) + 1, 4)
                DGV_R_straight(2, i).Value = PC_Get_val(i - 1)
            Next i
            For i = 1 To 64 Step 2
                ' Odd rows join the next row's four digits before this row's, giving a 32-bit
                ' value read as two's complement: "FFFF" on both row 1 and row 2 gives "FFFFFFFF",
                ' which is -1.
                DGV_R_straight(5, i).Value = DGV_R_straight(4, i + 1).Value & DGV_R_straight(4, i).Value 'รวมกันของ 4 digit
                DGV_R_straight(3, i).Value = Convert.ToInt32(DGV_R_straight(5, i).Value, 16)
            Next i
            'แสดง address จริงใน dgv_R_straight
            For i = 0 To 63
                ' Str adds a leading space before positive numbers, so labels read like "R  100".
                DGV_R_straight(1, i + 1).Value = "R " & Str(i + NumUD_Address_R.Value)
            Next i
            DGV_R.Visible = False
        Catch ex As Exception
            ' A parse or grid error ends here with only a message, and any list line already added
            ' for this reply stays in the list.
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Function
        End Try
    End Function
End Class
