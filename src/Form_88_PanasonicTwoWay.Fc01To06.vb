' Handles the Modbus TCP tab of the form: reads of coils (FC01), discrete inputs (FC02) and
' holding registers (FC03), timed FC04 reads, and single-coil (FC05) and single-register (FC06)
' writes. Each read builds a request frame, shows it as hex, sends it with Write_FC15, waits 150
' ms and then receives a reply. It uses the reply only when byte 7 echoes the function code, and
' then takes byte 8 as the count of data bytes. Results go to text boxes and to a DataGridView
' whose row 0 holds addresses and whose columns 0 and 1 hold date and time. Each function has
' Active and Log check boxes that exclude each other. Ticking either one caps a per-function
' target count, rebuilds the grid and starts a timer; each tick calls the read Click handler until
' the counter reaches the target, and in Log mode with auto-save that point saves a CSV and starts
' over.
Imports System.Net.Sockets
Imports System.Threading

Partial Public Class Form_88_PanasonicTwoWay
    Inherits Form

    ''' <summary>
    ''' Runs one discrete-input read. Every step waits on the one before it, so the call blocks the
    ''' UI thread for the 150 ms pause plus the receive. Both the button and
    ''' Timer_ModbusTcp_Fc02_Tick call this handler, and the timer path skips the MouseDown clearing
    ''' of the text boxes.
    ''' </summary>
    Private Sub Btn_MdTcpFc02Read_Click(sender As Object, e As EventArgs) Handles Btn_MdTcpFc02Read.Click
        Try
            ' Transaction id and unit id are both fixed at 1, and the reply is never compared
            ' against them. Only its function code at byte 7 is checked.
            Dim transactionId As UShort = 1
            Dim slaveID As Byte = 1
            Dim functionCode As Byte = 2
            ' CType on the text throws on an empty or non-numeric entry or on one outside 0 to
            ' 65535. The Catch below handles that with ConnectError followed by the error dialog.
            Dim startAddress As UShort = CType(NmrUD_MdTcpFc02Address.Text, UInt16)
            Dim numOfPoints As UShort = CType(NmrUD_MdTcpFc02Qty.Text, UInt16)
            Dim outMsg As Byte() = ReadInputRegisters(transactionId, slaveID, startAddress, functionCode, numOfPoints)
            Txt_MdTcpFc02SendMSg.Text = 顯示Display_FC02(outMsg)
            Write_FC15(outMsg)
            ' The fixed 150 ms pause sits between sending and receiving. Read_02 then blocks until
            ' data arrive.
            Thread.Sleep(150)
            buffRecei = Read_02()
            ' In a Modbus TCP reply, bytes 0 to 6 are the MBAP header, byte 7 is the function code
            ' and byte 8 is the count of data bytes starting at byte 9. For example, 16 inputs
            ' give a count of 2.
            Dim numOfBytes As Integer = buffRecei(8)
            '顯示 (除headers 76543210(不顯示)以外資訊)
            Txt_MdTcpFc02ReceiveMsg.Text = ""
            ' An exception reply carries the function code with its high bit set, 0x82 here, so it
            ' fails this test. The counter, grid and Coil then stay untouched, while the timer
            ' enable and the auto-save check below still run.
            If functionCode = buffRecei(7) Then
                ' New Byte(8 + n) has an upper bound of 8 + n and so holds 9 + n elements: the
                ' header, function code, count and n data bytes. With n = 2 this copies bytes 0 to
                ' 10.
                Dim newArray = New Byte(8 + numOfBytes) {}
                Array.Copy(buffRecei, 0, newArray, 0, newArray.Length)

                Dim value = 顯示Display_FC02(newArray)
                Txt_MdTcpFc02ReceiveMsg.Text = value

                ' Copies only the data bytes, from index 9 on. A count larger than the buffer
                ' holds past index 9 makes Array.Copy throw, and the Catch handles it.
                Dim newBytes = New Byte(numOfBytes - 1) {}
                Array.Copy(buffRecei, 9, newBytes, 0, newBytes.Length)

                Dim b = Form_05_ModbusTcp01.ConvertByteArrayToBooleanArray(newBytes)
                Txt_MdTcpFc02Result.Text = String.Empty
                txtResult_FC02_CRLF.Text = String.Empty
                ' The counter counts matched replies since the last clear. It numbers the row
                ' header and, in Down mode, picks the row.
                ModbusTCP_FC02_Record_times_Currently += 1
                Lbl_MdTcpFc02RecordTimesCurrently.Text = "目前次數:　" & ModbusTCP_FC02_Record_times_Currently
                Dim DisplayRow As Integer = Convert.ToInt32(ModbusTCP_FC02_Record_times_Currently)
                Dim FcDisplayRow As Integer = 1
                ' Without Log, the newest read overwrites row 1. In Log Up mode a blank row is
                ' inserted at index 1, which pushes older reads down. In Down mode the row index
                ' equals the counter, so read 3 goes to row 3, and one row is appended to the end
                ' of the grid.
                If CkBox_MdTcpFc02Log.Checked Then
                    If RdBtn_MdTcpFc02Up.Checked Then
                        FcDisplayRow = 1
                        Dgv_MdTcpFc02.Rows.Insert(1, 1)
                    End If
                    If RdBtn_MdTcpFc02Down.Checked Then
                        FcDisplayRow = DisplayRow
                        Dgv_MdTcpFc02.Rows.Add()
                    End If
                End If
                ' Setting CurrentCell selects the row just written and scrolls it into view.
                Dgv_MdTcpFc02.CurrentCell = Dgv_MdTcpFc02.Item(1, FcDisplayRow)
                Dgv_MdTcpFc02.Rows(FcDisplayRow).HeaderCell.Value = Convert.ToString(DisplayRow)
                ' The short-date pattern follows the current culture. The time in column 1 is
                ' stored with a leading apostrophe as part of its text.
                Dgv_MdTcpFc02.Item(0, FcDisplayRow).Value = Format(Now, "d") & "  " '日期格式
                ' The three digits are the milliseconds of the same moment as the time shown.
                Dim StampTime As DateTime = Now
                Dim Milliseconds As String = StampTime.ToString("fff")
                Dgv_MdTcpFc02.Item(1, FcDisplayRow).Value = "'" & Format(StampTime, "T") & "." & Milliseconds '時間格式
                ' columnIndex starts at 2 like the grid's first address column, but in this loop
                ' it only indexes Coil. The k-th input, counted from 0, lands in Coil(k + 1), so
                ' the first input goes to Coil(1).
                Dim columnIndex As Integer = 2
                For Each c As Boolean In b
                    ' Each input is appended to the CrLf box as True or False on its own line.
                    txtResult_FC02_CRLF.Text += String.Format("{0}", c) & vbCrLf
                    If c = CType("True", Boolean) Then
                        Coil(columnIndex - 1) = c
                    Else
                        Coil(columnIndex - 1) = c
                    End If
                    columnIndex += 1
                Next c
            End If
            ' Timer_ShowCoil is enabled after every attempt, whether or not the reply matched, and
            ' before the auto-save check.
            Timer_ShowCoil.Enabled = True 'reference by load, modbus active
            If CkBox_MdTcpFc02Log.Checked Then
                ' With auto-save on, reaching the target saves the grid to CSV first, then zeroes
                ' the counter and rebuilds the grid; clearing first would save an empty grid.
                ' Because the counter goes back to 0, Timer_ModbusTcp_Fc02_Tick never finds the
                ' target reached and keeps logging in batches.
                If ModbusTCP_FC02_Record_times_Currently >= ModbusTCP_FC02_Record_times Then
                    If CkBox_MdTcpFc02AutoSaveCsv.Checked Then
                        Btn_MdTcpFc02SaveCsv_Click(sender, e)
                        ModbusTCP_FC02_Record_times_Currently = 0
                        Btn_MdTcpFc02ClearDgv_Click(sender, e)
                    End If
                End If
            End If
        Catch ex As Exception
            ' Any failure in the sequence ends here, from a bad number in an input box to a
            ' receive timeout or a short reply. ConnectError runs before the dialog is shown.
            ConnectError()
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Turns each byte into a space followed by two upper-case hex digits. String.Format("{0:00}")
    ''' first writes the byte in decimal, and Hex parses that decimal text back into a number. So 10
    ''' becomes "10", then "A", padded to " 0A", and 255 gives " FF". An empty array gives an empty
    ''' string.
    ''' </summary>
    Private Function 顯示Display_FC02(data As Byte()) As String
        Dim result = String.Empty
        Dim str As String
        For Each b As Byte In data
            str = Hex(String.Format("{0:00}", b)) '取不同進位顯示字串
            If Len(str) <= 1 Then       '組合8Bytes
                str = " 0" & str
            Else
                str = " " & str
            End If
            result += str
        Next b
        Return result
    End Function

    Private Function Read_02() As Byte()
        ' The stream serves only the CanRead check. The bytes themselves come straight from
        ' mSocket.Receive.
        Dim stream = New NetworkStream(mSocket)
        If stream.CanRead Then
            ' Receive blocks until data arrive, or throws once Connect's receive timeout passes.
            ' Bytes past the received count keep whatever an earlier reply left in the buffer.
            mSocket.Receive(buffRecei, buffRecei.Length, SocketFlags.None)
        End If
        ' Returns the form-level buffRecei array itself, not a copy. A later receive into
        ' buffRecei therefore overwrites what an earlier caller still holds.
        Return buffRecei
    End Function

    ''' <summary>
    ''' Rebuilds the FC02 grid from scratch and zeroes the read counter. The Active and Log handlers
    ''' call it before starting the timer, and the read handler calls it after an auto-save.
    ''' </summary>
    Private Sub Btn_MdTcpFc02ClearDgv_Click(sender As Object, e As EventArgs) Handles Btn_MdTcpFc02ClearDgv.Click
        Dgv_MdTcpFc02.Rows.Clear()
        Dgv_MdTcpFc02.Enabled = True
        Dgv_MdTcpFc02.ReadOnly = True
        Dgv_MdTcpFc02.ClipboardCopyMode = DataGridViewClipboardCopyMode.Disable
        Dgv_MdTcpFc02.RowCount = DataGridRow_show
        ' RowCount, set just above, must be at least 1 for the Rows(0) lines below.
        Dgv_MdTcpFc02.ColumnCount = 400
        Dgv_MdTcpFc02.RowHeadersWidth = 140 '依字串長短調整
        Dgv_MdTcpFc02.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
        Dgv_MdTcpFc02.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
        Dgv_MdTcpFc02.TopLeftHeaderCell.Value = " Modbus TCP"
        Dgv_MdTcpFc02.Rows(0).HeaderCell.Value = "FunCtion 02"
        Dgv_MdTcpFc02.Rows(0).HeaderCell.Style.BackColor = Color.Aqua

        ' Freezing column 1 also freezes column 0, which keeps date and time in view while
        ' scrolling across addresses. Freezing row 0 keeps the address row in view while scrolling
        ' down.
        Dgv_MdTcpFc02.Columns(1).Frozen = True
        Dgv_MdTcpFc02.Rows(0).Frozen = True
        ModbusTCP_FC02_Record_times_Currently = 0
        Lbl_MdTcpFc02RecordTimesCurrently.Text = "目前次數:　"
        ' The loop runs to DataGridColumn_show − 3 whatever ColumnCount is. From column 2 on, row
        ' 0 gets address − 2 + j, so a start address of 100 puts 100 in column 2 and 101 in column
        ' 3.
        For j = 0 To DataGridColumn_show - 3
            If j >= 2 Then
                Dgv_MdTcpFc02.Columns(j).HeaderText = " input S "
                Dgv_MdTcpFc02.Item(j, 0).Value = (NmrUD_MdTcpFc02Address.Value - 2) + j
            End If
            Dgv_MdTcpFc02.Columns(j).SortMode = DataGridViewColumnSortMode.[NotSortable] '關排序
            Dgv_MdTcpFc02.Item(j, 0).Style.BackColor = Color.Aqua
        Next j
        Dgv_MdTcpFc02.Item(0, 0).Value = " Date  "
        Dgv_MdTcpFc02.Item(1, 0).Value = " Time  "
    End Sub

    ''' <summary>
    ''' Builds the same layout as the FC02 grid, but with 7 rows and DataGridColumn_show columns.
    ''' Row 1 takes the latest values, and rows 2 to 6 take the conversions that the FC03 read fills
    ''' in Active mode.
    ''' </summary>
    Private Sub Btn_MdTcpFc03ClearDgv_Click(sender As Object, e As EventArgs) Handles Btn_MdTcpFc03ClearDgv.Click
        Dgv_MdTcpFc03.Rows.Clear()
        Dgv_MdTcpFc03.Enabled = True
        Dgv_MdTcpFc03.ReadOnly = True
        Dgv_MdTcpFc03.ClipboardCopyMode = DataGridViewClipboardCopyMode.Disable
        Dgv_MdTcpFc03.RowCount = 7
        Dgv_MdTcpFc03.ColumnCount = DataGridColumn_show
        Dgv_MdTcpFc03.RowHeadersWidth = 140 '依字串長短調整
        Dgv_MdTcpFc03.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
        Dgv_MdTcpFc03.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
        Dgv_MdTcpFc03.TopLeftHeaderCell.Value = " Modbus TCP"
        Dgv_MdTcpFc03.Rows(0).HeaderCell.Value = "FunCtion 03"
        Dgv_MdTcpFc03.Rows(0).HeaderCell.Style.BackColor = Color.Aqua

        Dgv_MdTcpFc03.Columns(1).Frozen = True
        Dgv_MdTcpFc03.Rows(0).Frozen = True
        ModbusTCP_FC03_Record_times_Currently = 0
        Lbl_MdTcpFc03RecordTimesCurrently.Text = "目前次數:　"
        For j = 0 To DataGridColumn_show - 3
            If j >= 2 Then
                Dgv_MdTcpFc03.Columns(j).HeaderText = " Holding "
                Dgv_MdTcpFc03.Item(j, 0).Value = (NmrUD_MdTcpFc03Address.Value - 2) + j
            End If
            Dgv_MdTcpFc03.Columns(j).SortMode = DataGridViewColumnSortMode.[NotSortable] '關排序
            Dgv_MdTcpFc03.Item(j, 0).Style.BackColor = Color.Aqua
        Next j
        Dgv_MdTcpFc03.Item(0, 0).Value = " Date  "
        Dgv_MdTcpFc03.Item(1, 0).Value = " Time  "
    End Sub

    ''' <summary>
    ''' MouseDown fires before Click, so the boxes are blank while the read runs. Timer ticks call
    ''' the Click handlers directly, and a keyboard press raises Click alone, so neither path clears
    ''' the boxes.
    ''' </summary>
    Private Sub Btn_MdTcpFc01Read_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_MdTcpFc01Read.MouseDown
        ' 清空文字方便顯示
        Txt_MdTcpFc01SendMSg.Text = ""
        Txt_MdTcpFc01ReceiveMsg.Text = ""
    End Sub
    Private Sub Btn_MdTcpFc02Read_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_MdTcpFc02Read.MouseDown
        ' 清空文字方便顯示
        Txt_MdTcpFc02SendMSg.Text = ""
        Txt_MdTcpFc02ReceiveMsg.Text = ""
    End Sub
    Private Sub Btn_MdTcpFc03Read_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_MdTcpFc03Read.MouseDown
        ' 清空文字方便顯示
        Txt_MdTcpFc03SendMSg.Text = ""
        Txt_MdTcpFc03ReceiveMsg.Text = ""
    End Sub
    Private Sub Btn_MdTcpFc04Read_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_MdTcpFc04Read.MouseDown
        ' 清空文字方便顯示
        Txt_MdTcpFc04SendMSg.Text = ""
        Txt_MdTcpFc04ReceiveMsg.Text = ""
    End Sub

    ''' <summary>
    ''' Reads holding registers. Besides filling the text boxes, it writes each register's signed
    ''' value into the grid, and in Active mode it also fills rows 2 to 6 with hex and 32-bit views
    ''' of register pairs.
    ''' </summary>
    Private Sub Btn_MdTcpFc03Read_Click(sender As Object, e As EventArgs) Handles Btn_MdTcpFc03Read.Click
        Try
            Dim transactionId As UShort = 1
            Dim slaveID As Byte = 1
            Dim functionCode As Byte = 3
            Dim startAddress As UShort = CType(NmrUD_MdTcpFc03Address.Text, UInt16)
            Dim numOfPoints As UShort = 16
            numOfPoints = CType(NmrUD_MdTcpFc03Qty.Text, UInt16)
            Dim outMsg As Byte() = ReadHoldingRegisters(transactionId, slaveID, startAddress, functionCode, numOfPoints)
            Txt_MdTcpFc03SendMSg.Text = Form_05_ModbusTcp01.Display_FC03(outMsg)
            Write_FC15(outMsg)
            Thread.Sleep(150)
            ' This local buffRecei shadows the form field for the rest of the method. It holds
            ' whatever Read returns, and the field is left unchanged.
            Dim buffRecei As Byte() = Read()
            Dim numOfBytes As Integer = buffRecei(8)
            Txt_MdTcpFc03ReceiveMsg.Text = ""
            If functionCode = buffRecei(7) Then
                Dim newArray = New Byte(8 + numOfBytes) {}
                Array.Copy(buffRecei, 0, newArray, 0, newArray.Length)

                Dim value = Form_05_ModbusTcp01.Display_FC03(newArray)
                Txt_MdTcpFc03ReceiveMsg.Text = value

                ModbusTCP_FC03_Record_times_Currently += 1
                Lbl_MdTcpFc03RecordTimesCurrently.Text = "目前次數:　" & ModbusTCP_FC03_Record_times_Currently
                Dim DisplayRow As Integer = Convert.ToInt32(ModbusTCP_FC03_Record_times_Currently)
                Dim FcDisplayRow As Integer = 1
                ' Row choice follows the FC02 handler. In Active mode the box handlers untick Log,
                ' so FcDisplayRow is always 1, which is why the Active rows below take their
                ' source from row 1.
                If CkBox_MdTcpFc03Log.Checked Then
                    If RdBtn_MdTcpFc03Up.Checked Then
                        FcDisplayRow = 1
                        Dgv_MdTcpFc03.Rows.Insert(1, 1)
                    End If
                    If RdBtn_MdTcpFc03Down.Checked Then
                        FcDisplayRow = DisplayRow
                        Dgv_MdTcpFc03.Rows.Add()
                    End If
                End If
                Dgv_MdTcpFc03.CurrentCell = Dgv_MdTcpFc03.Item(1, FcDisplayRow)
                Dgv_MdTcpFc03.Rows(FcDisplayRow).HeaderCell.Value = Convert.ToString(DisplayRow)
                Dgv_MdTcpFc03.Item(0, FcDisplayRow).Value = Format(Now, "d") & "  " '日期格式
                Dim StampTime As DateTime = Now
                Dim Milliseconds As String = StampTime.ToString("fff")
                Dgv_MdTcpFc03.Item(1, FcDisplayRow).Value = "'" & Format(StampTime, "T") & "." & Milliseconds '時間格式

                Txt_MdTcpFc03Result2.Text = ""
                Txt_MdTcpFc03Result3.Text = ""
                ' Parses register j as four hex digits starting at character 19 + 4(j − 1) of the
                ' receive text. The first 18 characters are the 9 header, function and count bytes
                ' at two digits each with no separator, so register 1 is characters 19 to 22 and
                ' register 2 starts at 23.
                For j = 1 To numOfPoints
                    Dim tmpValue As String = Mid(Txt_MdTcpFc03ReceiveMsg.Text, ((j - 1) * 4) + 19, 4)
                    Txt_MdTcpFc03Result2.Text += tmpValue & vbCrLf
                    ' Convert.ToInt16 with base 16 reads the digits as a 16-bit two's complement
                    ' value. "0064" gives 100, "FFFE" gives −2, and anything from "8000" up comes
                    ' out negative.
                    Dim tmpTextBox3Value As Integer = Convert.ToInt16(tmpValue, 16)
                    Txt_MdTcpFc03Result3.Text += tmpTextBox3Value & vbCrLf
                    Dim tmp As String = Mid(Txt_MdTcpFc03ReceiveMsg.Text, ((j - 1) * 4) + 19, 4)
                    ' Register j goes to column j + 1, so the first register sits in column 2,
                    ' under the address startAddress + j − 1 that row 0 now shows.
                    Dgv_MdTcpFc03.Item(j + 1, FcDisplayRow).Value = Convert.ToInt16(tmp, 16)
                    Dgv_MdTcpFc03.Item(j + 1, 0).Value = "  " & (startAddress + j - 1)
                    If CkBox_MdTcpFc03Active.Checked Then
                        ' X4 on the Int16 in row 1 yields four upper-case digits. A negative value
                        ' shows its 16-bit pattern, so −2 becomes FFFE.
                        Dgv_MdTcpFc03.Item(j + 1, 2).Value = String.Format("{0:X4}", Dgv_MdTcpFc03.Item(j + 1, 1).Value) '填充格式全部顯示,大寫不足4格前面補0顯示
                    End If
                Next
                Dim K As Integer
                ' Pairs the registers two at a time, with K = 0, 2, 4 and so on, writing into the
                ' column of each pair's first register. Row 3 puts the second register's hex
                ' before the first's, so the pair reads as a 32-bit value with the second register
                ' as the high word. For example, 0064 and 0001 give 00010064.
                For j = 1 To numOfPoints Step 2
                    K = j - 1
                    If CkBox_MdTcpFc03Active.Checked Then
                        Dgv_MdTcpFc03.Item(K + 2, 3).Value = Dgv_MdTcpFc03.Item(K + 3, 2).Value & Dgv_MdTcpFc03.Item(K + 2, 2).Value
                        ' Parses the eight digits as a base-16 Int32, so 00010064 becomes 65636. A
                        ' high word of 8000 or more gives a negative number; FFFF0000 becomes
                        ' −65536.
                        Dgv_MdTcpFc03.Item(K + 2, 4).Value = Convert.ToInt32(CStr(Dgv_MdTcpFc03.Item(K + 2, 3).Value), 16)
                        ' Hex writes the number back without leading zeros, so 65636 shows as
                        ' 10064.
                        Dgv_MdTcpFc03.Item(K + 2, 5).Value = Hex(Dgv_MdTcpFc03.Item(K + 2, 4).Value) '大寫
                        Dgv_MdTcpFc03.Item(K + 2, 6).Value = String.Format("{0:8}", Dgv_MdTcpFc03.Item(K + 2, 5).Value)
                    End If
                Next
                If CkBox_MdTcpFc03Active.Checked Then
                    ' Column 1 of rows 2 to 6 labels each conversion row.
                    Dgv_MdTcpFc03.Item(1, 2).Value = "HEX 4 "
                    Dgv_MdTcpFc03.Item(1, 3).Value = "HEX 8 "
                    Dgv_MdTcpFc03.Item(1, 4).Value = "DEC 2 word "
                    Dgv_MdTcpFc03.Item(1, 5).Value = "HEX 8 "
                    Dgv_MdTcpFc03.Item(1, 6).Value = "HEX 8 "

                    ' Blanks the columns after the last register, up to column 18, so values from
                    ' an earlier, longer read do not linger. With 10 registers that is columns 12
                    ' to 18, and with 17 or more the loop does not run.
                    For K = numOfPoints + 2 To 18
                        Dgv_MdTcpFc03.Item(K, 2).Value = ""
                        Dgv_MdTcpFc03.Item(K, 3).Value = ""
                        Dgv_MdTcpFc03.Item(K, 4).Value = ""
                        Dgv_MdTcpFc03.Item(K, 5).Value = ""
                        Dgv_MdTcpFc03.Item(K, 6).Value = ""
                    Next K
                End If
                ' Applies the same blanking to the data row just written.
                For K = numOfPoints + 2 To 18
                    Dgv_MdTcpFc03.Item(K, FcDisplayRow).Value = ""
                Next K
                ' Spacing the texts has to come after the Mid parsing above, because the inserted
                ' spaces shift every offset.
                Call Display_FC03_show()
            End If
            If CkBox_MdTcpFc03Log.Checked Then
                If ModbusTCP_FC03_Record_times_Currently >= ModbusTCP_FC03_Record_times Then
                    If CkBox_MdTcpFc03AutoSaveCsv.Checked Then
                        Btn_MdTcpFc03SaveCsv_Click(sender, e)
                        ModbusTCP_FC03_Record_times_Currently = 0
                        Btn_MdTcpFc03ClearDgv_Click(sender, e)
                    End If
                End If
            End If
        Catch ex As Exception
            ConnectError()
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Starts or stops timed FC03 reads without logging. Unticking Log raises Log's own handler,
    ''' whose Else branch disables the timer. Enabling the timer as the last step keeps that from
    ''' stopping the run just started.
    ''' </summary>
    Private Sub CkBox_MdTcpFc03Active_CheckedChanged(sender As Object, e As EventArgs) Handles CkBox_MdTcpFc03Active.CheckedChanged
        ' The sampling box is in seconds, so 1.5 gives a 1500 ms tick.
        Timer_ModbusTcp_Fc03.Interval = NmrUD_MdTcpFc03SamplingSec.Value * 1000
        If CkBox_MdTcpFc03Active.Checked Then
            CkBox_MdTcpFc03Active.BackColor = Color.Yellow
            CkBox_MdTcpFc03Log.Checked = False
            CkBox_MdTcpFc03Log.BackColor = Color.Silver
            ' The target count is the typed value capped at Active_time, and the cap is written
            ' back to the box. Typing 500 with a cap of 100 leaves 100.
            ModbusTCP_FC03_Record_times = CType(NmrUD_MdTcpFc03RecordTimes.Text, Integer)
            If ModbusTCP_FC03_Record_times >= Active_time Then
                ModbusTCP_FC03_Record_times = Active_time
                NmrUD_MdTcpFc03RecordTimes.Text = Active_time
            End If
            ModbusTCP_FC03_Record_times_Currently = 0 ' 清除累加次數
            Btn_MdTcpFc03ClearDgv_Click(sender, e)
            Timer_ModbusTcp_Fc03.Enabled = True
        Else
            Timer_ModbusTcp_Fc03.Enabled = False
            CkBox_MdTcpFc03Active.BackColor = Color.Silver
        End If
    End Sub
    ''' <summary>
    ''' Mirrors the Active handler with Log_time as the cap. In this mode the read handler appends
    ''' or inserts grid rows and may auto-save.
    ''' </summary>
    Private Sub CkBox_MdTcpFc03Log_CheckedChanged(sender As Object, e As EventArgs) Handles CkBox_MdTcpFc03Log.CheckedChanged
        Timer_ModbusTcp_Fc03.Interval = NmrUD_MdTcpFc03SamplingSec.Value * 1000
        If CkBox_MdTcpFc03Log.Checked Then
            CkBox_MdTcpFc03Log.BackColor = Color.Yellow
            CkBox_MdTcpFc03Active.Checked = False
            CkBox_MdTcpFc03Active.BackColor = Color.Silver
            ModbusTCP_FC03_Record_times = CType(NmrUD_MdTcpFc03RecordTimes.Text, Integer)
            If ModbusTCP_FC03_Record_times >= Log_time Then
                ModbusTCP_FC03_Record_times = Log_time
                NmrUD_MdTcpFc03RecordTimes.Text = Log_time
            End If
            ModbusTCP_FC03_Record_times_Currently = 0 ' 清除累加次數
            Btn_MdTcpFc03ClearDgv_Click(sender, e)
            Timer_ModbusTcp_Fc03.Enabled = True
        Else
            Timer_ModbusTcp_Fc03.Enabled = False
            CkBox_MdTcpFc03Log.BackColor = Color.Silver
        End If
    End Sub

    ''' <summary>
    ''' Follows the same sequence as the FC03 Active handler, using the discrete-input timer,
    ''' counter and cap.
    ''' </summary>
    Private Sub CkBox_MdTcpFc02Active_CheckedChanged(sender As Object, e As EventArgs) Handles CkBox_MdTcpFc02Active.CheckedChanged
        Timer_ModbusTcp_Fc02.Interval = NmrUD_MdTcpFc02SamplingSec.Value * 1000
        If CkBox_MdTcpFc02Active.Checked Then
            CkBox_MdTcpFc02Active.BackColor = Color.Yellow
            CkBox_MdTcpFc02Log.Checked = False
            CkBox_MdTcpFc02Log.BackColor = Color.Silver

            ModbusTCP_FC02_Record_times = CType(NmrUD_MdTcpFc02RecordTimes.Text, Integer)
            If ModbusTCP_FC02_Record_times >= Active_time Then
                ModbusTCP_FC02_Record_times = Active_time
                NmrUD_MdTcpFc02RecordTimes.Text = Active_time
            End If
            ModbusTCP_FC02_Record_times_Currently = 0 ' 清除累加次數
            Btn_MdTcpFc02ClearDgv_Click(sender, e)
            Timer_ModbusTcp_Fc02.Enabled = True
        Else
            Timer_ModbusTcp_Fc02.Enabled = False
            CkBox_MdTcpFc02Active.BackColor = Color.Silver
        End If
    End Sub

    ''' <summary>
    ''' Follows the same sequence as the FC03 Log handler for discrete inputs. Unticking Active here
    ''' runs Active's Else branch before the timer is enabled again.
    ''' </summary>
    Private Sub CkBox_MdTcpFc02Log_CheckedChanged(sender As Object, e As EventArgs) Handles CkBox_MdTcpFc02Log.CheckedChanged
        Timer_ModbusTcp_Fc02.Interval = NmrUD_MdTcpFc02SamplingSec.Value * 1000
        If CkBox_MdTcpFc02Log.Checked Then
            CkBox_MdTcpFc02Log.BackColor = Color.Yellow
            CkBox_MdTcpFc02Active.Checked = False
            CkBox_MdTcpFc02Active.BackColor = Color.Silver

            ModbusTCP_FC02_Record_times = CType(NmrUD_MdTcpFc02RecordTimes.Text, Integer)
            If ModbusTCP_FC02_Record_times >= Log_time Then
                ModbusTCP_FC02_Record_times = Log_time
                NmrUD_MdTcpFc02RecordTimes.Text = Log_time
            End If
            ModbusTCP_FC02_Record_times_Currently = 0 ' 清除累加次數
            Btn_MdTcpFc02ClearDgv_Click(sender, e)
            Timer_ModbusTcp_Fc02.Enabled = True
        Else
            Timer_ModbusTcp_Fc02.Enabled = False
            CkBox_MdTcpFc02Log.BackColor = Color.Silver
        End If
    End Sub

    ''' <summary>
    ''' Each tick does one read while the counter is below the target. Once the counter reaches it,
    ''' the timer stops and the mode and auto-save boxes are unticked. Unticking the mode boxes also
    ''' runs their CheckedChanged handler, which disables the timer again and grays the box.
    ''' </summary>
    Private Sub Timer_ModbusTCP_FC01_Tick(sender As Object, e As EventArgs) Handles Timer_ModbusTCP_FC01.Tick
        If CkBox_MdTcpFc01Log.Checked = True Or CkBox_MdTcpFc01Active.Checked = True Then
            If ModbusTCP_FC01_Record_times_Currently < ModbusTCP_FC01_Record_times Then
                Btn_MdTcpFc01Read_Click(sender, e)
            Else
                Timer_ModbusTCP_FC01.Enabled = False

                CkBox_MdTcpFc01Log.Checked = False
                CkBox_MdTcpFc01Log.BackColor = Color.Silver
                CkBox_MdTcpFc01Active.Checked = False
                CkBox_MdTcpFc01Active.BackColor = Color.Silver
                CkBox_MdTcpFc01AutoSaveCsv.Checked = False
                CkBox_MdTcpFc01AutoSaveCsv.BackColor = Color.Silver
            End If
        End If
    End Sub

    ''' <summary>
    ''' With Log and auto-save on, the read handler resets the counter at the target. So this stop
    ''' branch is reached only without auto-save, or in Active mode, where the read handler never
    ''' auto-saves.
    ''' </summary>
    Private Sub Timer_ModbusTcp_Fc02_Tick(sender As Object, e As EventArgs) Handles Timer_ModbusTcp_Fc02.Tick
        If CkBox_MdTcpFc02Log.Checked = True Or CkBox_MdTcpFc02Active.Checked = True Then
            If ModbusTCP_FC02_Record_times_Currently < ModbusTCP_FC02_Record_times Then
                Btn_MdTcpFc02Read_Click(sender, e)
            Else
                Timer_ModbusTcp_Fc02.Enabled = False

                CkBox_MdTcpFc02Log.Checked = False
                CkBox_MdTcpFc02Log.BackColor = Color.Silver
                CkBox_MdTcpFc02Active.Checked = False
                CkBox_MdTcpFc02Active.BackColor = Color.Silver
                CkBox_MdTcpFc02AutoSaveCsv.Checked = False
                CkBox_MdTcpFc02AutoSaveCsv.BackColor = Color.Silver
            End If
        End If
    End Sub

    ''' <summary>
    ''' Applies the same gate to holding-register reads. An exception reply does not raise the
    ''' counter, so the timer keeps retrying until enough replies have matched.
    ''' </summary>
    Private Sub Timer_ModbusTcp_Fc03_Tick(sender As Object, e As EventArgs) Handles Timer_ModbusTcp_Fc03.Tick
        If CkBox_MdTcpFc03Log.Checked = True Or CkBox_MdTcpFc03Active.Checked = True Then
            If ModbusTCP_FC03_Record_times_Currently < ModbusTCP_FC03_Record_times Then
                Btn_MdTcpFc03Read_Click(sender, e)
            Else
                Timer_ModbusTcp_Fc03.Enabled = False

                CkBox_MdTcpFc03Log.Checked = False
                CkBox_MdTcpFc03Log.BackColor = Color.Silver
                CkBox_MdTcpFc03Active.Checked = False
                CkBox_MdTcpFc03Active.BackColor = Color.Silver
                CkBox_MdTcpFc03AutoSaveCsv.Checked = False
                CkBox_MdTcpFc03AutoSaveCsv.BackColor = Color.Silver
            End If
        End If
    End Sub

    ''' <summary>
    ''' Applies the same gate to input-register reads through Btn_MdTcpFc04Read_Click.
    ''' </summary>
    Private Sub Timer_ModbusTCP_FC04_Tick(sender As Object, e As EventArgs) Handles Timer_ModbusTCP_FC04.Tick
        If CkBox_MdTcpFc04Log.Checked = True Or CkBox_MdTcpFc04Active.Checked = True Then
            If ModbusTCP_FC04_Record_times_Currently < ModbusTCP_FC04_Record_times Then
                Btn_MdTcpFc04Read_Click(sender, e)
            Else
                Timer_ModbusTCP_FC04.Enabled = False

                CkBox_MdTcpFc04Log.Checked = False
                CkBox_MdTcpFc04Log.BackColor = Color.Silver
                CkBox_MdTcpFc04Active.Checked = False
                CkBox_MdTcpFc04Active.BackColor = Color.Silver
                CkBox_MdTcpFc04AutoSaveCsv.Checked = False
                CkBox_MdTcpFc04AutoSaveCsv.BackColor = Color.Silver
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reads coils. Unlike the FC02 read, it checks both the echoed function code and the byte
    ''' count before using the reply, and it writes ON or OFF into the grid.
    ''' </summary>
    Private Sub Btn_MdTcpFc01Read_Click(sender As Object, e As EventArgs) Handles Btn_MdTcpFc01Read.Click
        Try
            Dim startAddress As UShort = CType(NmrUD_MdTcpFc01Address.Text, UInt16)
            Dim numOfPoints As UShort = CType(NmrUD_MdTcpFc01Qty.Text, UInt16)
            ' Same frame as an FC03 read with function code 1.
            Dim outMsg As Byte() = ReadHoldingRegisters(1, 1, startAddress, 1, numOfPoints)
            Txt_MdTcpFc01SendMSg.Text = 顯示Display_FC02(outMsg)
            Write_FC15(outMsg)
            Thread.Sleep(150)
            buffRecei = Read_FC01()
            Dim numOfBytes As Integer = buffRecei(8)
            Txt_MdTcpFc01ReceiveMsg.Text = ""
            ' Byte 7 echoes FC 1 and byte 8 counts one data byte per 8 coils, rounded up.
            If buffRecei(7) = 1 AndAlso numOfBytes = (numOfPoints + 7) \ 8 Then
                Dim newArray = New Byte(8 + numOfBytes) {}
                Array.Copy(buffRecei, 0, newArray, 0, newArray.Length)
                Txt_MdTcpFc01ReceiveMsg.Text = 顯示Display_FC02(newArray)
                Dim newBytes = New Byte(numOfBytes - 1) {}
                Array.Copy(buffRecei, 9, newBytes, 0, newBytes.Length)
                Txt_MdTcpFc01Result.Text = String.Empty
                Txt_MdTcpFc01ResultCrLf.Text = String.Empty
                ModbusTCP_FC01_Record_times_Currently += 1
                Lbl_MdTcpFc01RecordTimesCurrently.Text = "目前次數:　" & ModbusTCP_FC01_Record_times_Currently
                Dim FcDisplayRow As Integer = 1
                If CkBox_MdTcpFc01Log.Checked Then
                    ' Up mode keeps FcDisplayRow at 1 after inserting a row there. Down mode
                    ' writes to the row equal to the counter, so read 4 goes to row 4.
                    If RdBtn_MdTcpFc01Up.Checked Then Dgv_MdTcpFc01.Rows.Insert(1, 1)
                    If RdBtn_MdTcpFc01Down.Checked Then
                        FcDisplayRow = ModbusTCP_FC01_Record_times_Currently
                        Dgv_MdTcpFc01.Rows.Add()
                    End If
                End If
                Dgv_MdTcpFc01.CurrentCell = Dgv_MdTcpFc01.Item(1, FcDisplayRow)
                Dgv_MdTcpFc01.Rows(FcDisplayRow).HeaderCell.Value = Convert.ToString(ModbusTCP_FC01_Record_times_Currently)
                Dgv_MdTcpFc01.Item(0, FcDisplayRow).Value = Format(Now, "d") & "  "
                Dim StampTime As DateTime = Now
                Dgv_MdTcpFc01.Item(1, FcDisplayRow).Value = "'" & Format(StampTime, "T") & "." & StampTime.ToString("fff")
                ' Coil k after the start address goes to column k + 2, the padding bits of the
                ' last byte included.
                Dim columnIndex As Integer = 2
                ' Row 0 is relabelled here with one address per returned bit, overwriting the
                ' labels the clear handler wrote.
                For Each c As Boolean In Form_05_ModbusTcp01.ConvertByteArrayToBooleanArray(newBytes)
                    Txt_MdTcpFc01Result.Text += String.Format("{0} ", c)
                    Txt_MdTcpFc01ResultCrLf.Text += String.Format("{0}", c) & vbCrLf
                    Dgv_MdTcpFc01.Item(columnIndex, FcDisplayRow).Value = If(c, "ON", "OFF")
                    Dgv_MdTcpFc01.Item(columnIndex, 0).Value = "  " & (startAddress + columnIndex - 2)
                    columnIndex += 1
                Next c
            End If
            ' Uses the same auto-save order as the other reads: save, reset the counter, then
            ' rebuild the grid. With 10 coils, for example, a mismatched byte count of 3 skips the
            ' counter, so the target is reached only by valid replies.
            If CkBox_MdTcpFc01Log.Checked AndAlso ModbusTCP_FC01_Record_times_Currently >= ModbusTCP_FC01_Record_times AndAlso CkBox_MdTcpFc01AutoSaveCsv.Checked Then
                Btn_MdTcpFc01SaveCsv_Click(sender, e)
                ModbusTCP_FC01_Record_times_Currently = 0
                Btn_MdTcpFc01ClearDgv_Click(sender, e)
            End If
        Catch ex As Exception
            ConnectError()
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds a read grid as the FC02 and FC03 clears do: row 0 holds the addresses from column
    ''' 2 on, columns 0 and 1 the date and time.
    ''' </summary>
    Private Sub ClearReadDgv(dgv As DataGridView, rowCount As Integer, columnCount As Integer, fc As String, title As String, address As Decimal)
        dgv.Rows.Clear()
        dgv.Enabled = True
        dgv.ReadOnly = True
        dgv.ClipboardCopyMode = DataGridViewClipboardCopyMode.Disable
        ' rowCount must be at least 1, because row 0 is used just below.
        dgv.RowCount = rowCount
        dgv.ColumnCount = columnCount
        dgv.RowHeadersWidth = 140
        dgv.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
        dgv.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
        dgv.TopLeftHeaderCell.Value = " Modbus TCP"
        dgv.Rows(0).HeaderCell.Value = fc
        dgv.Rows(0).HeaderCell.Style.BackColor = Color.Aqua
        dgv.Columns(1).Frozen = True
        dgv.Rows(0).Frozen = True
        ' The loop bound comes from DataGridColumn_show, not from columnCount. Labels start at
        ' column 2 with address − 2 + j, so a start of 0 puts 0 in column 2.
        For j = 0 To DataGridColumn_show - 3
            If j >= 2 Then
                dgv.Columns(j).HeaderText = title
                dgv.Item(j, 0).Value = (address - 2) + j
            End If
            dgv.Columns(j).SortMode = DataGridViewColumnSortMode.NotSortable
            dgv.Item(j, 0).Style.BackColor = Color.Aqua
        Next j
        dgv.Item(0, 0).Value = " Date  "
        dgv.Item(1, 0).Value = " Time  "
    End Sub
    Private Sub Btn_MdTcpFc01ClearDgv_Click(sender As Object, e As EventArgs) Handles Btn_MdTcpFc01ClearDgv.Click
        ' Builds the FC01 grid with 400 columns and DataGridRow_show rows, then zeroes the counter
        ' after the rebuild.
        ClearReadDgv(Dgv_MdTcpFc01, DataGridRow_show, 400, "FunCtion 01", " Coil ", NmrUD_MdTcpFc01Address.Value)
        ModbusTCP_FC01_Record_times_Currently = 0
        Lbl_MdTcpFc01RecordTimesCurrently.Text = "目前次數:　"
    End Sub
    Private Sub Btn_MdTcpFc04ClearDgv_Click(sender As Object, e As EventArgs) Handles Btn_MdTcpFc04ClearDgv.Click
        ' Builds the FC04 grid with 7 rows, like FC03, and with DataGridColumn_show columns.
        ClearReadDgv(Dgv_MdTcpFc04, 7, DataGridColumn_show, "FunCtion 04", " Input ", NmrUD_MdTcpFc04Address.Value)
        ModbusTCP_FC04_Record_times_Currently = 0
        LaLbl_MdTcpFc04RecordTimesCurrently.Text = "目前次數:　"
    End Sub

    ''' <summary>
    ''' Active and Log of one function share a handler, in the order of the FC03 pair: untick the
    ''' other box, cap the count at Active_time or Log_time, rebuild the grid, start the timer.
    ''' </summary>
    Private Sub CkBox_MdTcpFc01ActiveLog_CheckedChanged(sender As Object, e As EventArgs) Handles CkBox_MdTcpFc01Active.CheckedChanged, CkBox_MdTcpFc01Log.CheckedChanged
        ' Handles lists only the two FC01 boxes, so sender is always one of them.
        Dim box As CheckBox = sender
        Dim other As CheckBox = If(box Is CkBox_MdTcpFc01Log, CkBox_MdTcpFc01Active, CkBox_MdTcpFc01Log)
        Timer_ModbusTCP_FC01.Interval = NmrUD_MdTcpFc01SamplingSec.Value * 1000
        If box.Checked Then
            box.BackColor = Color.Yellow
            ' Unticking the other box re-enters this handler with that box as sender. If it was
            ' ticked, the Else branch stops the timer and grays it, which is why the timer is
            ' started again at the end.
            other.Checked = False
            other.BackColor = Color.Silver
            ' Math.Min caps the typed count at the mode's limit; 500 typed under Log with a
            ' Log_time of 100 gives 100. The result is written back to the box even when no cap
            ' applied.
            ModbusTCP_FC01_Record_times = Math.Min(CType(NmrUD_MdTcpFc01RecordTimes.Text, Integer), If(box Is CkBox_MdTcpFc01Log, Log_time, Active_time))
            NmrUD_MdTcpFc01RecordTimes.Text = ModbusTCP_FC01_Record_times
            ' The clear handler zeroes the counter, so no separate reset is needed here.
            Btn_MdTcpFc01ClearDgv_Click(sender, e)
            Timer_ModbusTCP_FC01.Enabled = True
        Else
            Timer_ModbusTCP_FC01.Enabled = False
            box.BackColor = Color.Silver
        End If
    End Sub
    ''' <summary>
    ''' The FC04 Active and Log boxes share one handler with the same steps, using the FC04 timer,
    ''' counter and record box.
    ''' </summary>
    Private Sub CkBox_MdTcpFc04ActiveLog_CheckedChanged(sender As Object, e As EventArgs) Handles CkBox_MdTcpFc04Active.CheckedChanged, CkBox_MdTcpFc04Log.CheckedChanged
        Dim box As CheckBox = sender
        Dim other As CheckBox = If(box Is CkBox_MdTcpFc04Log, CkBox_MdTcpFc04Active, CkBox_MdTcpFc04Log)
        Timer_ModbusTCP_FC04.Interval = NmrUD_MdTcpFc04SamplingSec.Value * 1000
        If box.Checked Then
            box.BackColor = Color.Yellow
            other.Checked = False
            other.BackColor = Color.Silver
            ModbusTCP_FC04_Record_times = Math.Min(CType(NmrUD_MdTcpFc04RecordTimes.Text, Integer), If(box Is CkBox_MdTcpFc04Log, Log_time, Active_time))
            NmrUD_MdTcpFc04RecordTimes.Text = ModbusTCP_FC04_Record_times
            Btn_MdTcpFc04ClearDgv_Click(sender, e)
            Timer_ModbusTCP_FC04.Enabled = True
        Else
            Timer_ModbusTCP_FC04.Enabled = False
            box.BackColor = Color.Silver
        End If
    End Sub

    ''' <summary>
    ''' On and Off write the coil at the typed address through the panel buttons' FC05 routine,
    ''' which takes the 1-based button number.
    ''' </summary>
    Private Sub Btn_MdTcpFc05OnOff_Click(sender As Object, e As EventArgs) Handles Btn_MdTcpFc05On.Click, Btn_MdTcpFc05Off.Click
        Try
            ' Address 0 becomes button 1, and 255 is passed for On and 0 for Off. A failure here
            ' shows the dialog without calling ConnectError.
            Btn_MdTcpFc05OnOFF(NmrUD_MdTcpFc05Address.Value + 1, If(sender Is Btn_MdTcpFc05On, 255, 0))
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub Btn_MdTcpFc05OnOff_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_MdTcpFc05On.MouseDown, Btn_MdTcpFc05Off.MouseDown
        Txt_MdTcpFc05SendMsg.Text = ""
        Txt_MdTcpFc05ReceiveMsg.Text = ""
    End Sub

    Private Sub Btn_MdTcpFc06Write_Click(sender As Object, e As EventArgs) Handles Btn_MdTcpFc06Write.Click
        Try
            ' Value is Decimal, and the implicit conversion to Integer rounds any fraction.
            Dim value As Integer = NmrUD_MdTcpFc06SetValue.Value
            ' A negative value goes out as its 16-bit two's complement, -1 as FF FF.
            If value < 0 Then value += 65536
            ' Worked through, −300 becomes 65236 (hex FEC4) before the frame is built. Transaction
            ' 1, unit 1, the typed address and code 6 are passed in as given.
            Dim frame = Form_05_ModbusTcp01.MdTcpWriteSingleRegister(1, 1, NmrUD_MdTcpFc06Address.Value, 6, value)
            Txt_MdTcpFc06SendMsg.Text = Display_FC15_Write(frame)
            Write_FC15(frame)
            Thread.Sleep(150)
            ' The reply is read after the 150 ms pause and shown as received. Nothing here
            ' compares it with the frame that was sent.
            Txt_MdTcpFc06ReceiveMsg.Text = Display_FC15_Read(Read_FC15())
        Catch ex As Exception
            ConnectError()
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Also clears the error box, so a message from an earlier write does not stay next to the new
    ''' frames.
    ''' </summary>
    Private Sub Btn_MdTcpFc06Write_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_MdTcpFc06Write.MouseDown
        Txt_MdTcpFc06SendMsg.Text = ""
        Txt_MdTcpFc06ReceiveMsg.Text = ""
        Txt_MdTcpFc06Errors.Text = ""
    End Sub

    ''' <summary>
    ''' Puts a space after each byte (two hex digits) of the send and receive texts.
    ''' </summary>
    Private Sub Display_FC04_show()
        ' The pattern ".." takes characters in pairs from the left, so "0001FF" becomes "00 01 FF
        ' " with a trailing space. An odd last character is left without a space.
        Txt_MdTcpFc04SendMSg.Text = System.Text.RegularExpressions.Regex.Replace(Txt_MdTcpFc04SendMSg.Text, "..", "$0 ")
        Txt_MdTcpFc04ReceiveMsg.Text = System.Text.RegularExpressions.Regex.Replace(Txt_MdTcpFc04ReceiveMsg.Text, "..", "$0 ")
    End Sub
    ''' <summary>
    ''' Applies the same spacing to the FC03 texts. Running it a second time on already spaced text
    ''' would split the pairs differently, so it is called once per read.
    ''' </summary>
    Private Sub Display_FC03_show()
        Txt_MdTcpFc03SendMSg.Text = System.Text.RegularExpressions.Regex.Replace(Txt_MdTcpFc03SendMSg.Text, "..", "$0 ")
        Txt_MdTcpFc03ReceiveMsg.Text = System.Text.RegularExpressions.Regex.Replace(Txt_MdTcpFc03ReceiveMsg.Text, "..", "$0 ")
    End Sub
End Class
