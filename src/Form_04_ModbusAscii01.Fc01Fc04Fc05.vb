' Drives the Modbus ASCII page for function 01 (read coils), function 04 (input-register grid) and
' function 05 (write one coil) over AsciiSerialPort. A function 01 read writes a request string,
' waits briefly, turns the hex reply into coil bits and writes one timestamped row into
' Dgv_MdAsciiFc01, whose row 0 holds the addresses and whose columns 0 and 1 hold date and time.
' The Active and Log check boxes exclude each other: each sets the timer interval, caps the record
' target, resets the record counter and rebuilds the grid before starting the timer. The
' *_Record_times_Currently counters are shared state: reads raise them and the CSV export uses
' them to size its line array. The grid must be rebuilt before a read, because reads write into
' rows and columns the rebuild creates.
Imports System.IO.Ports

Partial Public Class Form_04_ModbusAscii01
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds a name like save\Ascii_FC04_yyyyMMdd_HHmmss.csv, relative to the working directory,
    ''' and writes one CSV line per grid row. Any exception, such as a missing save folder, is shown
    ''' in a message box.
    ''' </summary>
    Private Sub Btn_MdAsciiFc04SaveCsv_Click(sender As Object, e As EventArgs) Handles Btn_MdAsciiFc04SaveCsv.Click
        Try
            Dim fileName As String = Format(Now, "yyyy") & Format(Now, "MM") & Format(Now, "dd") & "_" & Format(Now, "HH") & Format(Now, "mm") & Format(Now, "ss") & ".csv"
            fileName = "Ascii_FC04_" & fileName
            fileName = "save\" & fileName
            Txt_MdAsciiFc04SaveFileName.Text = fileName
            ' The upper bound Currently + 3 gives Currently + 4 entries; with Currently = 5 that
            ' is 9. Entries never filled stay Nothing, and & treats them as empty, so they become
            ' blank lines.
            Dim lines(ModbusAscii_FC04_Record_times_Currently + 3) As String
            lines(0) = Dgv_MdAsciiFc04.TopLeftHeaderCell.Value & ","
            Dim i, o As Integer
            Dim content As String
            For i = 0 To Dgv_MdAsciiFc04.Columns.Count - 1
                lines(0) = lines(0) & Dgv_MdAsciiFc04.Columns(i).HeaderText & ","
            Next
            For o = 1 To Dgv_MdAsciiFc04.Rows.Count - 1
                lines(o) = ""
                lines(o) = Dgv_MdAsciiFc04.Rows(o - 1).HeaderCell.Value & ","
                For i = 0 To Dgv_MdAsciiFc04.Columns.Count - 1 - 1
                    lines(o) = lines(o) & Dgv_MdAsciiFc04(i, o - 1).Value & ","
                Next
            Next
            content = ""
            ' Every entry, the last included, is followed by CRLF.
            For Each line As String In lines
                content = content & line & vbCrLf
            Next
            SaveUtf8WithBom(fileName, content)
            Txt_MdAsciiFc04SaveFileName.Text = fileName & "  存檔完成"
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Hand)
        End Try
    End Sub

    ''' <summary>
    ''' Hiding the grid while it is rebuilt keeps it from redrawing after each change. The grid is
    ''' emptied and rebuilt with a fixed size: row 0 becomes the address row and columns 0 and 1
    ''' become Date and Time.
    ''' </summary>
    Private Sub Btn_MdAsciiFc04ClearDgv_Click(sender As Object, e As EventArgs) Handles Btn_MdAsciiFc04ClearDgv.Click
        Try
            Dgv_MdAsciiFc04.Visible = False
            Dgv_MdAsciiFc04.Rows.Clear()
            Dgv_MdAsciiFc04.Enabled = True
            Dgv_MdAsciiFc04.ReadOnly = True
            Dgv_MdAsciiFc04.ClipboardCopyMode = DataGridViewClipboardCopyMode.Disable
            ' After Rows.Clear these counts give a blank grid of DataGridRow_show rows by
            ' DataGridColumn_show columns.
            Dgv_MdAsciiFc04.RowCount = DataGridRow_show
            Dgv_MdAsciiFc04.ColumnCount = DataGridColumn_show
            Dgv_MdAsciiFc04.RowHeadersWidth = 140
            Dgv_MdAsciiFc04.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            Dgv_MdAsciiFc04.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
            Dgv_MdAsciiFc04.TopLeftHeaderCell.Value = " Modbus Ascii"
            Dgv_MdAsciiFc04.Rows(0).HeaderCell.Value = "FunCtion 04"
            Dgv_MdAsciiFc04.Rows(0).HeaderCell.Style.BackColor = Color.Aqua
            ' Freezing column 1 keeps both Date and Time in view when scrolling sideways. Freezing
            ' row 0 keeps the address row in view when scrolling down.
            Dgv_MdAsciiFc04.Columns(1).Frozen = True
            Dgv_MdAsciiFc04.Rows(0).Frozen = True
            ' The loop stops two columns before the end, so the last two columns get no header,
            ' address or sort setting. Column a shows the start address - 2 + a, so for a start of
            ' 100, column 2 shows 100 and column 3 shows 101.
            For a As Integer = 0 To DataGridColumn_show - 3
                If a >= 2 Then
                    Dgv_MdAsciiFc04.Columns(a).HeaderText = " input R "
                    Dgv_MdAsciiFc04(a, 0).Value = NmrUD_MdAsciiFc04Address.Value - 2 + a
                End If
                Dgv_MdAsciiFc04.Columns(a).SortMode = DataGridViewColumnSortMode.NotSortable
                Dgv_MdAsciiFc04(a, 0).Style.BackColor = Color.Aqua
            Next
            Dgv_MdAsciiFc04(0, 0).Value = " Date  "
            Dgv_MdAsciiFc04(1, 0).Value = " Time  "
            Dgv_MdAsciiFc04.Visible = True
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Hand)
        End Try
    End Sub

    Private Sub CkBox_MdAsciiFc04AutoSaveCsv_CheckedChanged(sender As Object, e As EventArgs) Handles CkBox_MdAsciiFc04AutoSaveCsv.CheckedChanged
        ' Only the colour changes here; the box's Checked state is what decides whether a full log
        ' is saved.
        If CkBox_MdAsciiFc04AutoSaveCsv.Checked Then
            CkBox_MdAsciiFc04AutoSaveCsv.BackColor = Color.Yellow
            Return
        End If
        CkBox_MdAsciiFc04AutoSaveCsv.BackColor = Color.Silver
    End Sub

    ''' <summary>
    ''' The interval is the sampling seconds times 1000; for example, 0.5 s gives 500 ms.
    ''' </summary>
    Private Sub CkBox_MdAsciiFc04Active_CheckedChanged(sender As Object, e As EventArgs) Handles CkBox_MdAsciiFc04Active.CheckedChanged
        Timer_ModbusAscii_FC04.Interval = CInt(NmrUD_MdAsciiFc04SamplingSec.Value * 1000)
        If CkBox_MdAsciiFc04Active.Checked Then
            CkBox_MdAsciiFc04Active.BackColor = Color.Yellow
            ' Unchecking Log runs its handler, which turns the timer off. That is harmless,
            ' because this handler turns the timer back on at the end.
            CkBox_MdAsciiFc04Log.Checked = False
            CkBox_MdAsciiFc04Log.BackColor = Color.Silver
            ModbusAscii_FC04_Record_times = CInt(NmrUD_MdAsciiFc04RecordTimes.Text)
            ' The target is capped; if Active_time is 100 and 250 was entered, the target becomes
            ' 100 and the box shows 100.
            If ModbusAscii_FC04_Record_times >= Active_time Then
                ModbusAscii_FC04_Record_times = Active_time
                NmrUD_MdAsciiFc04RecordTimes.Text = CStr(Active_time)
            End If
            ModbusAscii_FC04_Record_times_Currently = 0
            ' The counter is reset and the grid rebuilt before the timer starts, so the first
            ' sample lands on a fresh row 1.
            Btn_MdAsciiFc04ClearDgv_Click(sender, e)
            Timer_ModbusAscii_FC04.Enabled = True
            Return
        End If
        Timer_ModbusAscii_FC04.Enabled = False
        CkBox_MdAsciiFc04Active.BackColor = Color.Silver
    End Sub

    ''' <summary>
    ''' Mirrors the Active handler, but caps the record target at Log_time instead.
    ''' </summary>
    Private Sub CkBox_MdAsciiFc04Log_CheckedChanged(sender As Object, e As EventArgs) Handles CkBox_MdAsciiFc04Log.CheckedChanged
        Timer_ModbusAscii_FC04.Interval = CInt(NmrUD_MdAsciiFc04SamplingSec.Value * 1000)
        If CkBox_MdAsciiFc04Log.Checked Then
            CkBox_MdAsciiFc04Log.BackColor = Color.Yellow
            CkBox_MdAsciiFc04Active.Checked = False
            CkBox_MdAsciiFc04Active.BackColor = Color.Silver
            ModbusAscii_FC04_Record_times = CInt(NmrUD_MdAsciiFc04RecordTimes.Text)
            If ModbusAscii_FC04_Record_times >= Log_time Then
                ModbusAscii_FC04_Record_times = Log_time
                NmrUD_MdAsciiFc04RecordTimes.Text = CStr(Log_time)
            End If
            ModbusAscii_FC04_Record_times_Currently = 0
            Btn_MdAsciiFc04ClearDgv_Click(sender, e)
            Timer_ModbusAscii_FC04.Enabled = True
            Return
        End If
        Timer_ModbusAscii_FC04.Enabled = False
        CkBox_MdAsciiFc04Log.BackColor = Color.Silver
    End Sub

    ''' <summary>
    ''' Converts the station, start address and quantity before the Try block. The request is built
    ''' with function code 1, and the reply parsed as station, function, byte count, then data bytes
    ''' from index 3.
    ''' </summary>
    Private Sub Btn_MdAsciiFc01Read_Click(sender As Object, e As EventArgs) Handles Btn_MdAsciiFc01Read.Click
        Dim station As Byte = CByte(NmrUD_MdAsciiFc01Station.Text)
        Dim functionCode As Byte = 1
        Dim address As UShort = CUShort(NmrUD_MdAsciiFc01Address.Text)
        Dim quantity As UShort = CUShort(NmrUD_MdAsciiFc01Qty.Text)
        Try
            Dim sendMsg As String = AsciiReadHoldingRegister(station, functionCode, address, quantity)
            ' The request is upper-cased so its hex digits match Modbus ASCII's upper-case form.
            sendMsg = sendMsg.ToUpper()
            Txt_MdAsciiFc01SendMsg.Text = sendMsg
            AsciiSerialPort.Write(sendMsg)
            ' The fixed 150 ms wait gives the device time to answer. DoEvents then handles pending
            ' UI messages before the buffer is checked.
            Threading.Thread.Sleep(150)
            Application.DoEvents()
            ' With fewer than 6 bytes waiting, the reply is treated as absent: no row is written,
            ' and only the grid visibility and auto-save check below run.
            If AsciiSerialPort.BytesToRead >= 6 Then
                Dim receiveMsg As String = AsciiSerialPort.ReadLine()
                Txt_MdAsciiFc01ReceiveMsg.Text = receiveMsg
                ' Drops the first and last characters of the line, leaving the hex digits between
                ' the frame's start mark and its end.
                Dim hexText As String = receiveMsg.Substring(1, receiveMsg.Length - 2)
                Dim frame As Byte() = ConvertHexToBytes(hexText)
                CheckReply(frame, station, functionCode)
                ' frame(2) is the byte count. Ten coils give a count of 2, so data copies frame(3)
                ' and frame(4).
                Dim data(frame(2) - 1) As Byte
                Array.Copy(frame, 3, data, 0, data.Length)
                ' Anything left in the receive buffer is thrown away, so the next request reads
                ' only its own reply.
                AsciiSerialPort.DiscardInBuffer()
                Dim bits As Boolean() = AsciiConvertByteArrayToBooleanArray(data)
                Txt_MdAsciiFc01ResultMsg.Text = String.Empty
                ModbusAscii_FC01_Record_times_Currently += 1
                Lbl_MdAsciiFc01RecordTimesCurrently.Text = "目前次數:　" & CStr(ModbusAscii_FC01_Record_times_Currently)
                Dim recordCount As Integer = ModbusAscii_FC01_Record_times_Currently
                ' Outside log mode row 1 is overwritten on every poll. In log mode the row depends
                ' on the Up or Down choice.
                Dim rowIndex As Integer = 1
                Dgv_MdAsciiFc01.Visible = False
                If CkBox_MdAsciiFc01Log.Checked Then
                    ' Up inserts a row at index 1, so the newest record sits just under the
                    ' address row.
                    If RdBtn_MdAsciiFc01Up.Checked Then
                        rowIndex = 1
                        Dgv_MdAsciiFc01.Rows.Insert(1, 1)
                    End If
                    ' Down writes record n to row n and adds one row at the end, so the grid grows
                    ' by a row per record.
                    If RdBtn_MdAsciiFc01Down.Checked Then
                        rowIndex = recordCount
                        Dgv_MdAsciiFc01.Rows.Add()
                    End If
                End If
                ' Making a cell in the row current scrolls the grid to the row just written.
                Dgv_MdAsciiFc01.CurrentCell = Dgv_MdAsciiFc01(1, rowIndex)
                Dgv_MdAsciiFc01.Rows(rowIndex).HeaderCell.Value = Convert.ToString(recordCount)
                Dgv_MdAsciiFc01(0, rowIndex).Value = Format(Now, "d") & "  "
                Dim timeNow As DateTime = Now
                Dim milliseconds As String = timeNow.ToString("fff")
                ' The milliseconds of the same moment follow the seconds, always three digits.
                Dgv_MdAsciiFc01(1, rowIndex).Value = "'" & Format(timeNow, "T") & "." & milliseconds
                Dim bitIndex As Integer = 0
                ' Each coil goes to column bitIndex + 2, past Date and Time, and row 0 gets its
                ' address. For address 100, quantity 3 and data 0x05, columns 2 to 4 read ON, OFF,
                ' ON under 100, 101, 102. Bits at or beyond the quantity are skipped.
                For Each bit As Boolean In bits
                    If bitIndex < quantity Then
                        Txt_MdAsciiFc01ResultMsg.Text &= String.Format("{0}/ ", bit)
                        If Not bit Then
                            Dgv_MdAsciiFc01(bitIndex + 2, rowIndex).Value = "OFF"
                            Dgv_MdAsciiFc01(bitIndex + 2, rowIndex).Style.BackColor = Color.Silver
                        Else
                            Dgv_MdAsciiFc01(bitIndex + 2, rowIndex).Value = "ON"
                            Dgv_MdAsciiFc01(bitIndex + 2, rowIndex).Style.BackColor = Color.Yellow
                        End If
                        Dgv_MdAsciiFc01(bitIndex + 2, 0).Value = address + bitIndex
                        bitIndex += 1
                    End If
                Next
                ' Columns after the last coil, up to column 18, are blanked, so a smaller quantity
                ' leaves no stale cells from an earlier poll.
                For column As Integer = quantity + 2 To 18
                    Dgv_MdAsciiFc01(column, rowIndex).Value = ""
                    Dgv_MdAsciiFc01(column, rowIndex).Style.BackColor = Color.Empty
                Next
            End If
            Dgv_MdAsciiFc01.Visible = True
            ' This only happens in log mode with auto-save on, once the target is reached. Saving
            ' must come first, because it reads the grid and sizes its lines from the counter; the
            ' counter is reset and the grid cleared only afterwards.
            If CkBox_MdAsciiFc01Log.Checked AndAlso ModbusAscii_FC01_Record_times_Currently >= ModbusAscii_FC01_Record_times AndAlso CkBox_MdAsciiFc01AutoSaveCsv.Checked Then
                Btn_MdAsciiFc01SaveCsv_Click(sender, e)
                ModbusAscii_FC01_Record_times_Currently = 0
                Btn_MdAsciiFc01ClearDgv_Click(sender, e)
            End If
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Hand)
        End Try
    End Sub

    ''' <summary>
    ''' Same export as the function 04 save, with the prefix Ascii_FC01_ and the coil grid as its
    ''' source.
    ''' </summary>
    Private Sub Btn_MdAsciiFc01SaveCsv_Click(sender As Object, e As EventArgs) Handles Btn_MdAsciiFc01SaveCsv.Click
        Try
            Dim fileName As String = Format(Now, "yyyy") & Format(Now, "MM") & Format(Now, "dd") & "_" & Format(Now, "HH") & Format(Now, "mm") & Format(Now, "ss") & ".csv"
            fileName = "Ascii_FC01_" & fileName
            fileName = "save\" & fileName
            Txt_MdAsciiFc01SaveFileName.Text = fileName
            Dim lines(ModbusAscii_FC01_Record_times_Currently + 3) As String
            lines(0) = Dgv_MdAsciiFc01.TopLeftHeaderCell.Value & ","
            Dim i, o As Integer
            Dim content As String
            For i = 0 To Dgv_MdAsciiFc01.Columns.Count - 1
                lines(0) = lines(0) & Dgv_MdAsciiFc01.Columns(i).HeaderText & ","
            Next
            For o = 1 To Dgv_MdAsciiFc01.Rows.Count - 1
                lines(o) = ""
                lines(o) = Dgv_MdAsciiFc01.Rows(o - 1).HeaderCell.Value & ","
                For i = 0 To Dgv_MdAsciiFc01.Columns.Count - 1 - 1
                    lines(o) = lines(o) & Dgv_MdAsciiFc01(i, o - 1).Value & ","
                Next
            Next
            content = ""
            For Each line As String In lines
                content = content & line & vbCrLf
            Next
            SaveUtf8WithBom(fileName, content)
            Txt_MdAsciiFc01SaveFileName.Text = fileName & "  存檔完成"
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Hand)
        End Try
    End Sub

    ''' <summary>
    ''' Same rebuild as the function 04 grid, but the columns are headed " Coil " and the header row
    ''' is labelled "FunCtion 01".
    ''' </summary>
    Private Sub Btn_MdAsciiFc01ClearDgv_Click(sender As Object, e As EventArgs) Handles Btn_MdAsciiFc01ClearDgv.Click
        Try
            Dgv_MdAsciiFc01.Visible = False
            Dgv_MdAsciiFc01.Rows.Clear()
            Dgv_MdAsciiFc01.Enabled = True
            Dgv_MdAsciiFc01.ReadOnly = True
            Dgv_MdAsciiFc01.ClipboardCopyMode = DataGridViewClipboardCopyMode.Disable
            Dgv_MdAsciiFc01.RowCount = DataGridRow_show
            Dgv_MdAsciiFc01.ColumnCount = DataGridColumn_show
            Dgv_MdAsciiFc01.RowHeadersWidth = 140
            Dgv_MdAsciiFc01.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            Dgv_MdAsciiFc01.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
            Dgv_MdAsciiFc01.TopLeftHeaderCell.Value = " Modbus Ascii"
            Dgv_MdAsciiFc01.Rows(0).HeaderCell.Value = "FunCtion 01"
            Dgv_MdAsciiFc01.Rows(0).HeaderCell.Style.BackColor = Color.Aqua
            Dgv_MdAsciiFc01.Columns(1).Frozen = True
            Dgv_MdAsciiFc01.Rows(0).Frozen = True
            For a As Integer = 0 To DataGridColumn_show - 3
                If a >= 2 Then
                    Dgv_MdAsciiFc01.Columns(a).HeaderText = " Coil "
                    Dgv_MdAsciiFc01(a, 0).Value = NmrUD_MdAsciiFc01Address.Value - 2 + a
                End If
                Dgv_MdAsciiFc01.Columns(a).SortMode = DataGridViewColumnSortMode.NotSortable
                Dgv_MdAsciiFc01(a, 0).Style.BackColor = Color.Aqua
            Next
            Dgv_MdAsciiFc01(0, 0).Value = " Date  "
            Dgv_MdAsciiFc01(1, 0).Value = " Time  "
            Dgv_MdAsciiFc01.Visible = True
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Hand)
        End Try
    End Sub

    ''' <summary>
    ''' BitArray orders bits from the lowest bit of the first byte upward, which matches Modbus coil
    ''' order. 0x05 gives True, False, True, then five False. The array bound is bitArray.Length, so
    ''' the result holds one more entry than there are bits, left False. The read handler stops at
    ''' its quantity.
    ''' </summary>
    Friend Shared Function AsciiConvertByteArrayToBooleanArray(values As Byte()) As Boolean()
        Dim bitArray As New BitArray(values)
        Dim result(bitArray.Length) As Boolean
        bitArray.CopyTo(result, 0)
        Return result
    End Function

    Private Sub CkBox_MdAsciiFc01AutoSaveCsv_CheckedChanged(sender As Object, e As EventArgs) Handles CkBox_MdAsciiFc01AutoSaveCsv.CheckedChanged
        If CkBox_MdAsciiFc01AutoSaveCsv.Checked Then
            CkBox_MdAsciiFc01AutoSaveCsv.BackColor = Color.Yellow
            Return
        End If
        CkBox_MdAsciiFc01AutoSaveCsv.BackColor = Color.Silver
    End Sub

    ''' <summary>
    ''' Sends function 5 for one coil, with the request built by AsciiWriteSingleCoilON. If at least
    ''' 7 bytes are waiting after 150 ms, the reply line is only displayed; it is not parsed or
    ''' checked.
    ''' </summary>
    Private Sub Btn_MdAsciiFc05On_Click(sender As Object, e As EventArgs) Handles Btn_MdAsciiFc05On.Click
        Dim station As Byte = CByte(NmrUD_MdAsciiFc05Station.Text)
        Dim functionCode As Byte = 5
        Dim address As UShort = CUShort(NmrUD_MdAsciiFc05Address.Text)
        Dim coilValue As UShort = 0
        Try
            Dim sendMsg As String = AsciiWriteSingleCoilON(station, functionCode, address, coilValue)
            sendMsg = sendMsg.ToUpper()
            Txt_MdAsciiFc05SendMsg.Text = sendMsg
            AsciiSerialPort.Write(sendMsg)
            Threading.Thread.Sleep(150)
            Application.DoEvents()
            If AsciiSerialPort.BytesToRead >= 7 Then
                Dim receiveMsg As String = AsciiSerialPort.ReadLine()
                Txt_MdAsciiFc05ReceiveMsg.Text = receiveMsg
            End If
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Hand)
        End Try
    End Sub

    ''' <summary>
    ''' Same as the ON button, but the request is built by AsciiWriteSingleCoilOFF.
    ''' </summary>
    Private Sub Btn_MdAsciiFc05Off_Click(sender As Object, e As EventArgs) Handles Btn_MdAsciiFc05Off.Click
        Dim station As Byte = CByte(NmrUD_MdAsciiFc05Station.Text)
        Dim functionCode As Byte = 5
        Dim address As UShort = CUShort(NmrUD_MdAsciiFc05Address.Text)
        Dim coilValue As UShort = 0
        Try
            Dim sendMsg As String = AsciiWriteSingleCoilOFF(station, functionCode, address, coilValue)
            sendMsg = sendMsg.ToUpper()
            Txt_MdAsciiFc05SendMsg.Text = sendMsg
            AsciiSerialPort.Write(sendMsg)
            Threading.Thread.Sleep(150)
            Application.DoEvents()
            If AsciiSerialPort.BytesToRead >= 7 Then
                Dim receiveMsg As String = AsciiSerialPort.ReadLine()
                Txt_MdAsciiFc05ReceiveMsg.Text = receiveMsg
            End If
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Hand)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as the function 04 Active handler, but applied to the function 01 timer, counters
    ''' and grid.
    ''' </summary>
    Private Sub CkBox_MdAsciiFc01Active_CheckedChanged(sender As Object, e As EventArgs) Handles CkBox_MdAsciiFc01Active.CheckedChanged
        Timer_ModbusAscii_FC01.Interval = CInt(NmrUD_MdAsciiFc01SamplingSec.Value * 1000)
        If CkBox_MdAsciiFc01Active.Checked Then
            CkBox_MdAsciiFc01Active.BackColor = Color.Yellow
            CkBox_MdAsciiFc01Log.Checked = False
            CkBox_MdAsciiFc01Log.BackColor = Color.Silver
            ModbusAscii_FC01_Record_times = CInt(NmrUD_MdAsciiFc01RecordTimes.Text)
            If ModbusAscii_FC01_Record_times >= Active_time Then
                ModbusAscii_FC01_Record_times = Active_time
                NmrUD_MdAsciiFc01RecordTimes.Text = CStr(Active_time)
            End If
            ModbusAscii_FC01_Record_times_Currently = 0
            Btn_MdAsciiFc01ClearDgv_Click(sender, e)
            Timer_ModbusAscii_FC01.Enabled = True
            Return
        End If
        Timer_ModbusAscii_FC01.Enabled = False
        CkBox_MdAsciiFc01Active.BackColor = Color.Silver
    End Sub

    ''' <summary>
    ''' Same steps as the function 04 Log handler, capping the function 01 target at Log_time.
    ''' </summary>
    Private Sub CkBox_MdAsciiFc01Log_CheckedChanged(sender As Object, e As EventArgs) Handles CkBox_MdAsciiFc01Log.CheckedChanged
        Timer_ModbusAscii_FC01.Interval = CInt(NmrUD_MdAsciiFc01SamplingSec.Value * 1000)
        If CkBox_MdAsciiFc01Log.Checked Then
            CkBox_MdAsciiFc01Log.BackColor = Color.Yellow
            CkBox_MdAsciiFc01Active.Checked = False
            CkBox_MdAsciiFc01Active.BackColor = Color.Silver
            ModbusAscii_FC01_Record_times = CInt(NmrUD_MdAsciiFc01RecordTimes.Text)
            If ModbusAscii_FC01_Record_times >= Log_time Then
                ModbusAscii_FC01_Record_times = Log_time
                NmrUD_MdAsciiFc01RecordTimes.Text = CStr(Log_time)
            End If
            ModbusAscii_FC01_Record_times_Currently = 0
            Btn_MdAsciiFc01ClearDgv_Click(sender, e)
            Timer_ModbusAscii_FC01.Enabled = True
            Return
        End If
        Timer_ModbusAscii_FC01.Enabled = False
        CkBox_MdAsciiFc01Log.BackColor = Color.Silver
    End Sub
End Class
