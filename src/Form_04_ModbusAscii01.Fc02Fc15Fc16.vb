' Handlers for the Modbus ASCII test form: function 02 reads of input status bits, function 16
' writes of holding registers, and grid setup for function 15 coils. A request is built as a hex
' frame, uppercased, written to AsciiSerialPort, and answered by a line read about 150 ms later.
' The Clear handlers reset each DataGridView: row 0 holds address labels, and data columns start
' at column 2 after the date and time columns. The FC02 Active and Log check boxes exclude each
' other; each sets the timer interval and a record limit. When Log and auto-save are on and the
' limit is reached, the FC02 grid is saved to CSV and rebuilt.
Imports System.IO.Ports

Partial Public Class Form_04_ModbusAscii01
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs one FC02 poll: it sends the request, parses the reply into bits, and writes them as
    ''' ON/OFF cells into one grid row. Any conversion, port or grid error is caught at the end and
    ''' shown in a message box.
    ''' </summary>
    Private Sub Btn_MdAsciiFc02Read_Click(sender As Object, e As EventArgs) Handles Btn_MdAsciiFc02Read.Click
        '宣告 
        Dim Station As Byte = CByte(NmrUD_MdAsciiFc02Station.Text)
        Dim FunctionCode As Byte = 2
        Dim Address As UShort = CUShort(NmrUD_MdAsciiFc02Address.Text)
        ' The inputs are read from the controls' Text, so text that does not fit Byte or UShort
        ' throws before anything is sent.
        Dim NumberOfPoint As UShort = CUShort(NmrUD_MdAsciiFc02Qty.Text)

        Try
            '1.send command to modbus station.
            Dim SendMessage As String = AsciiReadHoldingRegister(
                Station,
                FunctionCode,
                Address,
                NumberOfPoint)
            ' The builder emits some hex fields in lowercase, so the whole frame is uppercased
            ' before it is sent and shown.
            SendMessage = SendMessage.ToUpper()
            Txt_MdAsciiFc02SendMsg.Text = SendMessage
            AsciiSerialPort.Write(SendMessage)

            '2.inter message to modbus station
            Threading.Thread.Sleep(150)
            ' There is no event wait here; the reply must arrive within the 150 ms sleep, or the
            ' reply branch below is skipped.
            Application.DoEvents()

            '3.receive response from modbus station.
            If AsciiSerialPort.BytesToRead >= 6 Then
                Dim ModbusResponse As String
                ' ASCII傳輸方式
                ModbusResponse = AsciiSerialPort.ReadLine
                ' The parse below drops the first character, the leading ':', and the last
                ' character of the line, then turns the remaining hex pairs into bytes. For the
                ' bytes, station, function, byte count, then data, index 2 gives the data length.
                Txt_MdAsciiFc02ReceiveMsg.Text = ModbusResponse

                '5.split 'item' and 'LRC' of data from response .
                '  item :回應內容物 之 隔開 起始碼 與 LRC檢查碼.
                Dim item As String = ModbusResponse.Substring(1, ModbusResponse.Length - 2)

                '6.convert 'item' hex string to byte array.
                Dim dataS() As Byte = ConvertHexToBytes(item)
                CheckReply(dataS, Station, FunctionCode)


                '7.split 'MData' and 'ErrorCheck' of data.
                Dim MData() As Byte
                ' The data array is sized from the byte count in the reply, not from the requested
                ' quantity. A reply with byte count 2 gives two data bytes copied from index 3.
                ReDim MData(dataS(2) - 1)
                Array.Copy(dataS, 3, MData, 0, MData.Length)

                ' Leftover bytes are dropped so that they are not read as the start of the next
                ' poll's reply.
                AsciiSerialPort.DiscardInBuffer()

                '8.convert byte array to boolean array.
                Dim values() As Boolean = AsciiConvertByteArrayToBooleanArray(MData)

                Txt_MdAsciiFc02ResultMsg.Text = String.Empty

                '9.Show messages on Datagridview
                ModbusAscii_FC02_Record_times_Currently += 1
                ' The label shows the count after the increment, so the first successful poll
                ' shows 1.
                Lbl_MdAsciiFc02RecordTimesCurrently.Text =
                    "目前次數:　" & CStr(ModbusAscii_FC02_Record_times_Currently)

                ' The grid is hidden while many cells change, and shown again after the reply
                ' branch.
                Dgv_MdAsciiFc02.Visible = False
                Dim recordCount As Integer = ModbusAscii_FC02_Record_times_Currently
                ' Row 1 is the default target, so with Log off each poll overwrites the same row
                ' under the address labels in row 0.
                Dim rowIndex As Integer = 1

                If CkBox_MdAsciiFc02Log.Checked = True Then
                    ' Up inserts a new row at index 1 so the newest record sits just under the
                    ' labels. Down appends and writes to row recordCount, which works only while
                    ' rows 1..recordCount-1 were filled earlier in this run.
                    If RdBtn_MdAsciiFc02Up.Checked = True Then
                        rowIndex = 1
                        Dgv_MdAsciiFc02.Rows.Insert(1, 1)
                    End If
                    If RdBtn_MdAsciiFc02Down.Checked = True Then
                        rowIndex = recordCount
                        Dgv_MdAsciiFc02.Rows.Add()

                    End If
                End If

                ' The current cell is moved to the written row so the grid scrolls to it.
                Dgv_MdAsciiFc02.CurrentCell = Dgv_MdAsciiFc02.Item(1, rowIndex)

                ' The row header holds the record number, and the CSV export writes it as the
                ' first field of each line.
                Dgv_MdAsciiFc02.Rows(rowIndex).HeaderCell.Value = System.Convert.ToString(recordCount)
                Dgv_MdAsciiFc02.Item(0, rowIndex).Value = Format$(Now, "d") & "  "
                ' The milliseconds of the same moment follow the seconds: 14:05:32 and 678 ms
                ' gives "14:05:32.678".
                Dim timeNow As DateTime = Now
                Dim milliseconds As String = timeNow.ToString("fff")
                ' The time cell begins with an apostrophe, which is stored as part of the text and
                ' is exported with it.
                Dgv_MdAsciiFc02.Item(1, rowIndex).Value = "'" & Format$(timeNow, "T") & "." & milliseconds

                Dim valueCount As Integer = 0

                For Each V As Boolean In values
                    ' The converted array can be longer than the requested count, so only the
                    ' first NumberOfPoint values are shown. Value k goes to column k+2.
                    If valueCount < NumberOfPoint Then
                        Txt_MdAsciiFc02ResultMsg.Text += $"{V}/ "
                        If V = False Then
                            Dgv_MdAsciiFc02.Item(valueCount + 2, rowIndex).Value = "OFF"
                            Dgv_MdAsciiFc02.Item(valueCount + 2, rowIndex).Style.BackColor = Color.Silver
                        Else
                            Dgv_MdAsciiFc02.Item(valueCount + 2, rowIndex).Value = "ON"
                            Dgv_MdAsciiFc02.Item(valueCount + 2, rowIndex).Style.BackColor = Color.Yellow
                        End If
                        ' Row 0 labels are refreshed on each poll: with Address 100, columns 2, 3
                        ' and 4 get 100, 101 and 102.
                        Dgv_MdAsciiFc02.Item(valueCount + 2, 0).Value = Address + valueCount
                        valueCount += 1
                    End If
                Next

                ' Columns after the last value, up to the fixed column 18, are blanked. With 3
                ' points, columns 5 to 18 are emptied, so stale results from a larger earlier
                ' request do not remain.
                For i = NumberOfPoint + 2 To 18
                    Dgv_MdAsciiFc02.Item(i, rowIndex).Value = ""
                    Dgv_MdAsciiFc02.Item(i, rowIndex).Style.BackColor = Color.Empty
                Next

            End If
            Dgv_MdAsciiFc02.Visible = True

            If CkBox_MdAsciiFc02Log.Checked = True Then
                ' The limit is checked only in Log mode and only acts with auto-save on. The order
                ' is to save first, then reset the counter, then rebuild the grid, so the saved
                ' file holds the full run.
                If ModbusAscii_FC02_Record_times_Currently >= ModbusAscii_FC02_Record_times Then
                    If CkBox_MdAsciiFc02AutoSaveCsv.Checked = True Then
                        ' sender and e are passed on unchanged, so the save and clear handlers run
                        ' as though their own buttons had been clicked.
                        Btn_MdAsciiFc02SaveCsv_Click(sender, e)
                        ModbusAscii_FC02_Record_times_Currently = 0
                        Btn_MdAsciiFc02ClearDgv_Click(sender, e)
                    End If
                End If
            End If

        Catch ex As Exception
            ' Port timeouts from ReadLine and parse errors both end here, and the rest of the poll
            ' is skipped.
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Btn_MdAsciiFc02SaveCsv_Click(sender As Object, e As EventArgs) Handles Btn_MdAsciiFc02SaveCsv.Click
        Try
            ' Builds the name from the clock as yyyyMMdd_HHmmss.csv. With the prefixes it becomes
            ' save\Ascii_FC02_20240131_142530.csv for that moment, relative to the working
            ' directory.
            Dim TextFileName As String = Format$(Now, "yyyy") & Format$(Now, "MM") & Format$(Now, "dd") & "_" & Format$(Now, "HH") & Format$(Now, "mm") & Format$(Now, "ss") & ".csv"
            TextFileName = "Ascii_FC02_" & TextFileName
            TextFileName = "save\" & TextFileName
            Txt_MdAsciiFc02SaveFileName.Text = TextFileName
            Dim Values_csv() As String
            ' The array holds count + 4 lines: the header line, then one line per grid row. Slots
            ' that are never filled join as empty lines.
            ReDim Values_csv(ModbusAscii_FC02_Record_times_Currently + 3)
            Values_csv(0) = Dgv_MdAsciiFc02.TopLeftHeaderCell.Value & ","
            For col As Integer = 0 To Dgv_MdAsciiFc02.Columns.Count - 1
                Values_csv(0) = Values_csv(0) + Dgv_MdAsciiFc02.Columns(col).HeaderText + ","
            Next
            For row As Integer = 1 To Dgv_MdAsciiFc02.Rows.Count - 1
                Values_csv(row) = ""
                Values_csv(row) = Dgv_MdAsciiFc02.Rows(row - 1).HeaderCell.Value & ","
                For col As Integer = 0 To Dgv_MdAsciiFc02.Columns.Count - 1 - 1
                    Values_csv(row) = Values_csv(row) & Dgv_MdAsciiFc02.Item(col, row - 1).Value & ","
                Next
            Next

            Dim content As String = ""
            ' Lines are joined with vbNewLine, and every field, the last one too, ends in a comma.
            For Each V As String In Values_csv
                content = content & V & vbNewLine
            Next
            SaveUtf8WithBom(TextFileName, content)
            ' The success text is added only after the write returns, so an exception leaves the
            ' plain file name in the box.
            Txt_MdAsciiFc02SaveFileName.Text = TextFileName & "  存檔完成"

        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub Btn_MdAsciiFc02ClearDgv_Click(sender As Object, e As EventArgs) Handles Btn_MdAsciiFc02ClearDgv.Click
        Try
            Dgv_MdAsciiFc02.Visible = False
            ' Clearing and rebuilding the rows also drops the cell colours and values left by
            ' earlier polls.
            Dgv_MdAsciiFc02.Rows.Clear()

            Dgv_MdAsciiFc02.Enabled = True
            Dgv_MdAsciiFc02.ReadOnly = True
            Dgv_MdAsciiFc02.ClipboardCopyMode = DataGridViewClipboardCopyMode.Disable
            ' Row and column counts come from shared form-level settings, and the polling code
            ' writes up to column 18 and into the rows those counts give.
            Dgv_MdAsciiFc02.RowCount = DataGridRow_show
            Dgv_MdAsciiFc02.ColumnCount = DataGridColumn_show
            Dgv_MdAsciiFc02.RowHeadersWidth = 140
            Dgv_MdAsciiFc02.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            Dgv_MdAsciiFc02.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
            Dgv_MdAsciiFc02.TopLeftHeaderCell.Value = " Modbus Ascii"
            Dgv_MdAsciiFc02.Rows(0).HeaderCell.Value = "FunCtion 02"

            Dgv_MdAsciiFc02.Rows(0).HeaderCell.Style.BackColor = Color.Aqua
            ' Freezing column 1 also keeps column 0 in place, so the date and time columns stay
            ' visible while scrolling.
            Dgv_MdAsciiFc02.Columns(1).Frozen = True
            Dgv_MdAsciiFc02.Rows(0).Frozen = True

            ' Labels stop at column DataGridColumn_show-3, so the last two columns keep no address
            ' label until a poll fills them.
            For index As Integer = 0 To DataGridColumn_show - 3
                If index >= 2 Then
                    Dgv_MdAsciiFc02.Columns(index).HeaderText = " input S "
                    ' Column 2 shows the start address: with address 100, columns 2 and 3 show 100
                    ' and 101.
                    Dgv_MdAsciiFc02.Item(index, 0).Value = NmrUD_MdAsciiFc02Address.Value - 2 + index
                End If
                Dgv_MdAsciiFc02.Columns(index).SortMode = DataGridViewColumnSortMode.NotSortable
                Dgv_MdAsciiFc02.Item(index, 0).Style.BackColor = Color.Aqua
            Next
            Dgv_MdAsciiFc02.Item(0, 0).Value = " Date  "
            Dgv_MdAsciiFc02.Item(1, 0).Value = " Time  "

            Dgv_MdAsciiFc02.Visible = True

        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub CkBox_MdAsciiFc02Active_CheckedChanged(sender As Object, e As EventArgs) _
        Handles CkBox_MdAsciiFc02Active.CheckedChanged
        ' The sampling value is in seconds and the interval is in milliseconds: 0.5 s gives 500.
        Timer_ModbusAscii_Fc02.Interval = CInt(NmrUD_MdAsciiFc02SamplingSec.Value * 1000)

        If CkBox_MdAsciiFc02Active.Checked = True Then
            CkBox_MdAsciiFc02Active.BackColor = Color.Yellow

            ' Unchecking Log runs its handler, which turns the timer off. The timer is therefore
            ' turned on again only as the last step of this branch.
            CkBox_MdAsciiFc02Log.Checked = False
            CkBox_MdAsciiFc02Log.BackColor = Color.Silver

            ' The record limit for Active mode is capped at Active_time. The capped value is
            ' written back to the control so the two agree.
            ModbusAscii_FC02_Record_times = CInt(NmrUD_MdAsciiFc02RecordTimes.Text)
            If ModbusAscii_FC02_Record_times >= Active_time Then
                ModbusAscii_FC02_Record_times = Active_time
                NmrUD_MdAsciiFc02RecordTimes.Text = CStr(Active_time)
            End If

            ModbusAscii_FC02_Record_times_Currently = 0
            Btn_MdAsciiFc02ClearDgv_Click(sender, e)

            ' The counter is reset and the grid rebuilt before the timer starts, so sampling
            ' starts from an empty grid.
            Timer_ModbusAscii_Fc02.Enabled = True
        Else
            Timer_ModbusAscii_Fc02.Enabled = False
            CkBox_MdAsciiFc02Active.BackColor = Color.Silver
        End If
    End Sub

    Private Sub CkBox_MdAsciiFc02Log_CheckedChanged(sender As Object, e As EventArgs) _
        Handles CkBox_MdAsciiFc02Log.CheckedChanged
        ' Mirrors the Active handler, with Log_time as the cap. Unchecking Active here also turns
        ' the timer off, so it is turned on again at the end.
        Timer_ModbusAscii_Fc02.Interval = CInt(NmrUD_MdAsciiFc02SamplingSec.Value * 1000)
        If CkBox_MdAsciiFc02Log.Checked = True Then
            CkBox_MdAsciiFc02Log.BackColor = Color.Yellow

            CkBox_MdAsciiFc02Active.Checked = False
            CkBox_MdAsciiFc02Active.BackColor = Color.Silver

            ModbusAscii_FC02_Record_times = CInt(NmrUD_MdAsciiFc02RecordTimes.Text)
            If ModbusAscii_FC02_Record_times >= Log_time Then
                ModbusAscii_FC02_Record_times = Log_time
                NmrUD_MdAsciiFc02RecordTimes.Text = CStr(Log_time)
            End If

            ModbusAscii_FC02_Record_times_Currently = 0
            Btn_MdAsciiFc02ClearDgv_Click(sender, e)

            Timer_ModbusAscii_Fc02.Enabled = True
        Else
            Timer_ModbusAscii_Fc02.Enabled = False
            CkBox_MdAsciiFc02Log.BackColor = Color.Silver
        End If
    End Sub

    Private Sub CkBox_MdAsciiFc02AutoSaveCsv_CheckedChanged(sender As Object, e As EventArgs) _
        Handles CkBox_MdAsciiFc02AutoSaveCsv.CheckedChanged
        If CkBox_MdAsciiFc02AutoSaveCsv.Checked = True Then
            CkBox_MdAsciiFc02AutoSaveCsv.BackColor = Color.Yellow
        Else
            CkBox_MdAsciiFc02AutoSaveCsv.BackColor = Color.Silver
        End If
    End Sub

    Private Sub Dgv_MdAsciiFc01_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles Dgv_MdAsciiFc01.CellContentClick
        ' Shows the value, row index and column index of the clicked FC01 cell, separated by
        ' commas.
        TextBox1.Text = CType(Dgv_MdAsciiFc01.CurrentCell.Value, String)
        TextBox1.Text += " , " & CStr(Dgv_MdAsciiFc01.CurrentCell.RowIndex)
        TextBox1.Text += " , " & CStr(Dgv_MdAsciiFc01.CurrentCell.ColumnIndex)
    End Sub

#Region "Ascii FC16"
    Private Sub Btn_MdAsciiFc16ClearDgv_Click(sender As Object, e As EventArgs) Handles Btn_MdAsciiFc16ClearDgv.Click
        Try
            Dgv_MdAsciiFc16.Visible = False
            Dgv_MdAsciiFc16.Rows.Clear()

            Dgv_MdAsciiFc16.ClipboardCopyMode = DataGridViewClipboardCopyMode.Disable
            Dgv_MdAsciiFc16.RowCount = DataGridRow_show
            Dgv_MdAsciiFc16.ColumnCount = DataGridColumn_show
            Dgv_MdAsciiFc16.RowHeadersWidth = 140

            Dgv_MdAsciiFc16.Enabled = True
            ' Row 1 stays editable: it holds the register values to write. Rows 0 and 2 are
            ' locked.
            Dgv_MdAsciiFc16.Rows(0).ReadOnly = True
            Dgv_MdAsciiFc16.Rows(2).ReadOnly = True
            Dgv_MdAsciiFc16.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            Dgv_MdAsciiFc16.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
            Dgv_MdAsciiFc16.TopLeftHeaderCell.Value = " Modbus Ascii "
            Dgv_MdAsciiFc16.Rows(0).HeaderCell.Value = "FunCtion 16"
            Dgv_MdAsciiFc16.Rows(1).HeaderCell.Value = " Set Value "

            Dgv_MdAsciiFc16.Rows(0).HeaderCell.Style.BackColor = Color.Aqua
            Dgv_MdAsciiFc16.Columns(1).Frozen = True
            Dgv_MdAsciiFc16.Rows(0).Frozen = True

            ModbusAscii_FC16_Record_times_Currently = 0
            Lbl_MdAsciiFc16RecordTimesCurrently.Text = "目前次數:　"

            ' This loop covers every column, unlike the FC02 setup. Row 1 starts with 0, 1, 2 and
            ' so on as sample values.
            For index As Integer = 0 To DataGridColumn_show - 1
                If index >= 2 Then
                    Dgv_MdAsciiFc16.Columns(index).HeaderText = " Holding "
                    ' Column 2 maps to the start address: with address 40, columns 2, 3 and 4 show
                    ' 40, 41 and 42.
                    Dgv_MdAsciiFc16.Item(index, 0).Value = (index - 2) + NmrUD_MdAsciiFc16Address.Value
                    Dgv_MdAsciiFc16.Item(index, 1).Value = (index - 2)
                End If
                Dgv_MdAsciiFc16.Columns(index).SortMode = DataGridViewColumnSortMode.NotSortable
                Dgv_MdAsciiFc16.Item(index, 0).Style.BackColor = Color.Aqua
            Next

            Dgv_MdAsciiFc16.Item(0, 0).Value = " Date  "
            Dgv_MdAsciiFc16.Item(1, 0).Value = " Time  "
            Dgv_MdAsciiFc16.Visible = True
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Btn_MdAsciiFc16Write_Click(sender As Object, e As EventArgs) Handles Btn_MdAsciiFc16Write.Click
        Try
            '宣告 
            Dim Station As Byte = CByte(NmrUD_MdAsciiFc16Station.Text)
            Dim FunctionCode As Byte = 16
            Dim Address As UShort = CUShort(NmrUD_MdAsciiFc16Address.Text)
            Dim NumberOfPoint As UShort = CUShort(NmrUD_MdAsciiFc16Qty.Text)

            '1.change the data from datagridview to string array.
            Dim values(NumberOfPoint - 1) As String
            values(0) = "0009"
            For index As Integer = 0 To NumberOfPoint - 1 Step 1
                ' Value k is taken from column k+2 of the Set Value row. Empty or non-numeric text
                ' makes CInt throw, which the catch reports.
                Dim num As Integer = CInt(Dgv_MdAsciiFc16.Item(index + 2, 1).Value)

                ' Values are limited to the signed 16-bit range, and the limited value is written
                ' back so the grid shows what was sent.
                If num < -32768 Then
                    num = -32768
                    Dgv_MdAsciiFc16.Item(index + 2, 1).Value = -32768
                End If

                If num > 32767 Then
                    num = 32767
                    Dgv_MdAsciiFc16.Item(index + 2, 1).Value = 32767
                End If

                ' Negatives are turned into their two's-complement register value: -1 becomes
                ' 65535, giving "ffff", and 300 gives "012c".
                If num < 0 Then
                    num = num + 65536
                End If

                values(index) = String.Format("{0:x4}", num)
            Next

            '2.send message to modbus station.
            Dim SendMessage As String = AsciiPresetMultipleRegister(
                Station,
                FunctionCode,
                Address,
                NumberOfPoint,
                values)

            SendMessage = SendMessage.ToUpper()
            Txt_MdAsciiFc16SendMsg.Text = SendMessage
            AsciiSerialPort.Write(SendMessage)

            '2.inter message to modbus station
            Threading.Thread.Sleep(150)
            Application.DoEvents()

            '3.receive response from modbus station.
            If AsciiSerialPort.BytesToRead >= 7 Then
                ' ASCII傳輸方式
                Dim ModbusResponse As String = AsciiSerialPort.ReadLine
                ' The reply is only shown and not checked; a reply shorter than 7 bytes is not
                ' read at all.
                Txt_MdAsciiFc16ReceiveMsg.Text = ModbusResponse

                Txt_MdAsciiFc16ResultMsg.Text = String.Empty

            End If

            ' The date and time are written into row 1 after every attempt, even when no reply was
            ' read.
            Dgv_MdAsciiFc16.Item(0, 1).Value = Format$(Now, "d") & "  "

            Dim timeNow As DateTime = Now
            Dim milliseconds As String = timeNow.ToString("fff")
            Dgv_MdAsciiFc16.Item(1, 1).Value = "'" + Format$(timeNow, "T") + "." + milliseconds

            ' Columns of row 1 after the written count, up to column 18, are blanked, which also
            ' clears set values entered there.
            For i = NumberOfPoint + 2 To 18
                Dgv_MdAsciiFc16.Item(i, 1).Value = ""
                Dgv_MdAsciiFc16.Item(i, 1).Style.BackColor = Color.Empty
            Next
            ' The current cell is set to the time cell so the grid shows the new timestamp.
            Dgv_MdAsciiFc16.CurrentCell = Dgv_MdAsciiFc16.Item(1, 1)
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Function AsciiPresetMultipleRegister(ByVal station As Byte, ByVal functionCode As Byte,
                                                 ByVal Address As UShort, ByVal NumberOfPoint As UShort,
                                                 ByVal values() As String) As String
        ' Each register takes two bytes, so the byte count is twice the register count: 2
        ' registers give 4.
        Dim byteCount As UShort = CUShort(NumberOfPoint * 2)

        ' Station number
        Dim dataSend As String = $"{station:X2}"
        ' function code
        dataSend += $"{functionCode:x2}"
        ' starting address
        dataSend += $"{Address:x4}"
        ' Data Length
        dataSend += $"{NumberOfPoint:x4}"
        ' count of bytes
        dataSend += $"{byteCount:x2}"


        ' Values are expected as ready four-digit hex strings. Station 1, address 100 and values
        ' "0001" and "ffff" give the body 0110006400020400 01ffff, without the space, before the
        ' LRC.
        For Each value As String In values
            ' value of register
            dataSend += value
        Next

        ' Convert the hex string to bytes
        Dim asciiBeforLrc As Byte() = ConvertHexToBytes(dataSend)

        ' perform LRC
        Dim lrcValue As Byte = LRC(asciiBeforLrc)
        ' add ":" at beginning of the dataSend for Ascii transmission mode, and add LRC and Trailer
        Return ":" & dataSend + lrcValue.ToString("X2") + Trailer
    End Function

    ' Force Multiple Coils
    Private Function AsciiForceMultipleCoils(ByVal station As Byte, ByVal functionCode As Byte,
                                             ByVal Address As UShort, ByVal NumberOfPoint As UShort,
                                             ByVal values() As String) As String
        ' The byte count is the number of coils divided by 8, rounded up: 10 coils give 1, and the
        ' remainder adds 1, for 2.
        Dim countBytes As UShort = CUShort(NumberOfPoint \ 8)
        If (NumberOfPoint Mod 8) >= 1 Then
            countBytes += 1
        End If

        ' Station number
        Dim dataSend As String = $"{station:X2}"
        ' function code
        dataSend += $"{functionCode:x2}"
        ' starting address
        dataSend += $"{Address:x4}"
        ' Data Length
        dataSend += $"{NumberOfPoint:x4}"
        ' count of bytes
        dataSend += $"{countBytes:x2}"

        ' Each element is added as hex text unchanged, so each is expected to hold whole bytes as
        ' hex pairs in the order they are to be sent.
        For Each value As String In values
            ' value of coil
            dataSend += value
        Next

        ' Convert the hex string to bytes
        Dim asciiBeforLrc As Byte() = ConvertHexToBytes(dataSend)

        ' perform LRC
        Dim lrcValue As Byte = LRC(asciiBeforLrc)
        ' add ":" at beginning of the dataSend for Ascii transmission mode, and add LRC and Trailer
        Return ":" & dataSend + lrcValue.ToString("X2") + Trailer
    End Function

    ''' <summary>
    ''' MouseDown fires before Click, so the message boxes are empty before the write handler fills
    ''' them.
    ''' </summary>
    Private Sub Btn_MdAsciiFc16Write_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_MdAsciiFc16Write.MouseDown
        Txt_MdAsciiFc16SendMsg.Clear()
        Txt_MdAsciiFc16ReceiveMsg.Clear()
    End Sub

#End Region

#Region "Ascii Fc15"
    Private Sub Btn_MdAsciiFc15ClearDgv_Click(sender As Object, e As EventArgs) Handles Btn_MdAsciiFc15ClearDgv.Click
        Try
            Dgv_MdAsciiFc15.Visible = False
            Dgv_MdAsciiFc15.Rows.Clear()

            Dgv_MdAsciiFc15.ClipboardCopyMode = DataGridViewClipboardCopyMode.Disable
            Dgv_MdAsciiFc15.RowCount = DataGridRow_show
            ' There are 96 coil columns plus the date and time columns.
            Dgv_MdAsciiFc15.ColumnCount = 96 + 2
            Dgv_MdAsciiFc15.RowHeadersWidth = 140

            Dgv_MdAsciiFc15.Enabled = True
            Dgv_MdAsciiFc15.Rows(0).ReadOnly = True
            Dgv_MdAsciiFc15.Rows(2).ReadOnly = True
            Dgv_MdAsciiFc15.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            Dgv_MdAsciiFc15.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
            Dgv_MdAsciiFc15.TopLeftHeaderCell.Value = " Modbus Ascii "
            Dgv_MdAsciiFc15.Rows(0).HeaderCell.Value = "FunCtion 15"
            Dgv_MdAsciiFc15.Rows(1).HeaderCell.Value = " Set Value "

            Dgv_MdAsciiFc15.Rows(0).HeaderCell.Style.BackColor = Color.Aqua
            Dgv_MdAsciiFc15.Columns(1).Frozen = True
            Dgv_MdAsciiFc15.Rows(0).Frozen = True

            ModbusAscii_FC15_Record_times_Currently = 0
            Lbl_MdAsciiFc15RecordTimesCurrently.Text = "目前次數:　"

            ' The bound 97 covers every one of the 98 columns set above.
            For index As Integer = 0 To 97
                If index >= 2 Then
                    Dgv_MdAsciiFc15.Columns(index).HeaderText = " Coil "
                    Dgv_MdAsciiFc15.Item(index, 0).Value = (index - 2) + NmrUD_MdAsciiFc15Address.Value
                    ' Every coil in the Set Value row starts as OFF.
                    Dgv_MdAsciiFc15.Item(index, 1).Value = "OFF"
                End If
                Dgv_MdAsciiFc15.Columns(index).SortMode = DataGridViewColumnSortMode.NotSortable
                Dgv_MdAsciiFc15.Item(index, 0).Style.BackColor = Color.Aqua
            Next

            Dgv_MdAsciiFc15.Item(0, 0).Value = " Date  "
            Dgv_MdAsciiFc15.Item(1, 0).Value = " Time  "
            Dgv_MdAsciiFc15.Visible = True
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#End Region

End Class
