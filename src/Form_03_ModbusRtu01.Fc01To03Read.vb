' Reads coils (function 1), discrete inputs (function 2) and holding registers (function 3) from a
' Modbus RTU slave over RtuSerialPort, and shows each reply as a row in that function's grid. Each
' Read handler builds an eight-byte request with RtuReadInputStatus or RtuReadHoldingRegister and
' writes it. It then blocks the UI thread for about 150 ms while pumping messages, and parses
' whatever bytes have arrived. The grids, the per-function record counters and the record limits
' are shared form state: the ClearDgv handlers rebuild a grid and zero its counter, and the Read
' handlers increment it. When logging with auto-save reaches the limit, a Read saves the grid to
' CSV and then calls the matching ClearDgv handler.
Imports System.Threading
Imports System.IO.Ports
Partial Public Class Form_03_ModbusRtu01
    Inherits System.Windows.Forms.Form

#Region "Controls"
#End Region

#Region "Global Constant Variables"
#End Region
#Region "Form Variables"
#End Region

#Region "Function code 01 "
    ''' <summary>
    ''' Rebuilds the FC01 grid from scratch. Row 0 becomes a frozen aqua header row holding Date,
    ''' Time and one coil address per data column, and the record counter is zeroed so the next
    ''' reading is counted from 1 again. The FC01 Read handler also calls this after an auto-save.
    ''' </summary>
    Private Sub Btn_MDRtuFc01ClearDgv_Click(sender As Object, e As EventArgs) Handles Btn_MdRtuFc01ClearDgv.Click
        Try
            Dgv_MdRtuFc01.Visible = False
            ' Clearing first means RowCount then creates fresh empty rows, which drops every
            ' logged reading.
            Dgv_MdRtuFc01.Rows.Clear()
            Dgv_MdRtuFc01.ClipboardCopyMode = DataGridViewClipboardCopyMode.Disable
            Dgv_MdRtuFc01.RowCount = DataGridRow_show
            Dgv_MdRtuFc01.ColumnCount = DataGridColumn_show
            Dgv_MdRtuFc01.RowHeadersWidth = 140
            Dgv_MdRtuFc01.Enabled = True
            Dgv_MdRtuFc01.ReadOnly = True
            Dgv_MdRtuFc01.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells        'Ｄatagridview size
            Dgv_MdRtuFc01.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells    'Ｄatagridview size
            Dgv_MdRtuFc01.TopLeftHeaderCell.Value = " Modbus RTU"
            Dgv_MdRtuFc01.Rows(0).HeaderCell.Value = "FunCtion 01"
            Dgv_MdRtuFc01.Rows(0).HeaderCell.Style.BackColor = Color.Aqua

            ' Freezing column 1 also freezes column 0, so the date, the time and the address
            ' header row stay in view while scrolling.
            Dgv_MdRtuFc01.Columns(1).Frozen = True
            Dgv_MdRtuFc01.Rows(0).Frozen = True
            ModbusRtu_FC01_Record_times_Currently = 0
            Lbl_MdRtuFc01RecordTimesCurrently.Text = "目前次數:　"

            ' Column i gets the address NmrUD value - 2 + i, so column 2 holds the start address;
            ' e.g. start 100 gives 100, 101, 102 in columns 2, 3, 4. The loop stops at
            ' DataGridColumn_show - 3, so the last two columns get no header, address or sort
            ' setting.
            For i As Integer = 0 To DataGridColumn_show - 3 Step 1
                If i >= 2 Then
                    Dgv_MdRtuFc01.Columns(i).HeaderText = " Coil "
                    Dgv_MdRtuFc01(i, 0).Value = (NmrUD_MdRtuFc01Address.Value - 2) + i
                End If
                Dgv_MdRtuFc01.Columns(i).SortMode = DataGridViewColumnSortMode.NotSortable
                Dgv_MdRtuFc01(i, 0).Style.BackColor = Color.Aqua
            Next i
            Dgv_MdRtuFc01(0, 0).Value = "     Date     "
            Dgv_MdRtuFc01(1, 0).Value = "     Time     "
            Dgv_MdRtuFc01.Visible = True
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>FC01 Read Coil Status: the FC02 read below with function code 1 and the FC01 controls.</summary>
    Private Sub Btn_MdRtuFc01Read_Click(sender As Object, e As EventArgs) Handles Btn_MdRtuFc01Read.Click
        Try
            ' The control text is converted directly, so text that does not fit Byte or UShort
            ' throws and is reported by the Catch below.
            Dim station As Byte = CByte(NmrUD_MdRtuFc01Station.Text)
            Dim Address As UInt16 = CUShort(NmrUD_MdRtuFc01Address.Text)
            Dim numberOfPoints As UInt16 = CUShort(NmrUD_MdRtuFc01Qty.Text)
            Dim sendCmd = RtuReadInputStatus(station, 1, Address, numberOfPoints)
            Txt_RtuFc01SendMsg.Text = DisplayValue(sendCmd)
            ' Stale bytes are discarded first so that BytesToRead afterwards counts only the reply
            ' to this request. The reply must arrive within the 150 ms sleep. The DoEvents calls
            ' let the form repaint around the sleep, but the UI thread is otherwise blocked.
            RtuSerialPort.DiscardInBuffer()
            RtuSerialPort.Write(sendCmd, 0, sendCmd.Length)
            Application.DoEvents()
            Thread.Sleep(150)
            Application.DoEvents()
            ' Six bytes is the smallest reply that gets parsed. With fewer, nothing is shown or
            ' counted, but the grid is still made visible and the auto-save check below still
            ' runs.
            If RtuSerialPort.BytesToRead >= 6 Then
                ' VB array bounds are inclusive, so this buffer is one element longer than
                ' BytesToRead.
                Dim readValueBytes(RtuSerialPort.BytesToRead) As Byte
                RtuSerialPort.Read(readValueBytes, 0, readValueBytes.Length)
                Txt_RtuFc01ReceiMsg.Text = DisplayReceiveValue(readValueBytes)
                ' Skips the three-byte header (station, function code, byte count) and leaves out
                ' the last three elements: the two CRC bytes plus the extra buffer element.
                ' Example: 10 coils give a 7-byte reply, an 8-element buffer and a 2-element data
                ' array holding bytes 3 and 4.
                Dim realValueArray(readValueBytes.Length - 7) As Byte
                Array.Copy(readValueBytes, 3, realValueArray, 0, realValueArray.Length)
                Dim bitValues() As Boolean = RTUConvertByteArrayToBooleanArray(realValueArray)
                Txt_MdRtuFc01Result1.Text = String.Empty
                ModbusRtu_FC01_Record_times_Currently += 1
                Lbl_MdRtuFc01RecordTimesCurrently.Text = "目前次數:　" & ModbusRtu_FC01_Record_times_Currently
                Dim RecordTimes As Integer = ModbusRtu_FC01_Record_times_Currently
                ' With logging off, row 1 is the target, so each read overwrites the same row.
                ' With logging on, Up inserts a new row at index 1 so the newest reading sits just
                ' under the header. Down writes the nth reading since the last clear into row n
                ' and appends one row.
                Dim RowsNumber As Integer = 1
                Dgv_MdRtuFc01.Visible = False
                If CkBox_MdRtuFc01Log.Checked = True Then
                    If RdBtn_MdRtuFc01Up.Checked = True Then
                        Dgv_MdRtuFc01.Rows.Insert(1, 1)
                    End If
                    If RdBtn_MdRtuFc01Down.Checked = True Then
                        RowsNumber = RecordTimes
                        Dgv_MdRtuFc01.Rows.Add()
                    End If
                End If
                ' Setting the current cell scrolls the written row into view.
                Dgv_MdRtuFc01.CurrentCell = Dgv_MdRtuFc01(1, RowsNumber)
                Dgv_MdRtuFc01.Rows(RowsNumber).HeaderCell.Value = Convert.ToString(RecordTimes)
                ' The date uses the short date pattern; the time cell holds an apostrophe, the
                ' long time pattern and the milliseconds.
                Dgv_MdRtuFc01(0, RowsNumber).Value = Format(Now(), "d") & "  "
                Dim rowTime As DateTime = Now()
                Dim vMil As String = rowTime.ToString("fff")
                Dgv_MdRtuFc01(1, RowsNumber).Value = "'" & Format(rowTime, "T") & "." & vMil
                ' Indexes bitValues directly, so if it holds fewer entries than numberOfPoints, or
                ' the columns run out, the indexing throws and the Catch reports it. Each point
                ' also rewrites its address in header row 0, replacing the addresses set when the
                ' grid was cleared.
                For datatimes As Integer = 0 To numberOfPoints - 1
                    Txt_MdRtuFc01Result1.Text += String.Format("{0}/ ", bitValues(datatimes))
                    Dgv_MdRtuFc01(datatimes + 2, RowsNumber).Value = If(bitValues(datatimes), "ON", "OFF")
                    Dgv_MdRtuFc01(datatimes + 2, RowsNumber).Style.BackColor = If(bitValues(datatimes), Color.Yellow, Color.Silver)
                    Dgv_MdRtuFc01(datatimes + 2, 0).Value = (Address + datatimes)
                Next
                ' Blanks the columns after the last point up to the fixed column 18, so a shorter
                ' read leaves no stale values in a reused row; e.g. 5 points clear columns 7 to
                ' 18. With 17 or more points the loop does not run.
                For datatimes As Integer = numberOfPoints + 2 To 18 Step 1
                    Dgv_MdRtuFc01(datatimes, RowsNumber).Value = ""
                    Dgv_MdRtuFc01(datatimes, RowsNumber).Style.BackColor = Color.Empty
                Next datatimes
            End If
            Dgv_MdRtuFc01.Visible = True

            ' Auto-save happens only in logging mode, once the counter reaches
            ' ModbusRtu_FC01_Record_times. The CSV is written before the grid is cleared, so it
            ' still holds every logged row. Without auto-save, the counter and the rows keep
            ' growing past the limit.
            If CkBox_MdRtuFc01Log.Checked = True Then
                If ModbusRtu_FC01_Record_times_Currently >= ModbusRtu_FC01_Record_times Then
                    If CkBox_MdRtuFc01AutoSaveCsv.Checked = True Then
                        Call btn_MdRtuFc01SaveCsv_Click(sender, e)
                        ModbusRtu_FC01_Record_times_Currently = 0
                        Call Btn_MDRtuFc01ClearDgv_Click(sender, e)
                    End If
                End If
            End If
        Catch ex As Exception
            ' Every exception in the handler goes through ConnectError before it is shown, whether
            ' it comes from the input conversion, the serial port or the grid indexing.
            ConnectError()
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' MouseDown is raised before Click, so the old request, reply and result text are emptied
    ''' before the new read starts. Activating the button from the keyboard raises Click without
    ''' MouseDown, which leaves the old text in place.
    ''' </summary>
    Private Sub Btn_MdRtuFc01Read_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_MdRtuFc01Read.MouseDown
        Txt_RtuFc01SendMsg.Text = ""
        Txt_RtuFc01ReceiMsg.Text = ""
        Txt_MdRtuFc01Result1.Text = ""
    End Sub

#End Region

#Region "Function code 02 "
    ''' <summary>
    ''' Follows the same request, wait and row-placement steps as the FC01 read, with function code
    ''' 2 and the FC02 controls. The bits are walked with For Each and a separate counter instead of
    ''' direct indexing.
    ''' </summary>
    Private Sub Btn_MdRtuFc02Read_Click(sender As Object, e As EventArgs) Handles Btn_MdRtuFc02Read.Click
        Try

            Dim station As Byte = CByte(NmrUD_MdRtuFc02Station.Text)     'UnitID
            Dim functionCode As Byte = 2   '功能碼
            Dim Address As UInt16 = CUShort(NmrUD_MdRtuFc02Address.Text)     '開始位置
            Dim numberOfPoints As UInt16 = CUShort(NmrUD_MdRtuFc02Qty.Text)    '長度

            Dim sendCmd = RtuReadInputStatus(station, functionCode, Address, numberOfPoints)             '執行並接受測試指令
            Txt_RtuFc02SendMsg.Text = DisplayValue(sendCmd)

            RtuSerialPort.DiscardInBuffer()
            RtuSerialPort.Write(sendCmd, 0, sendCmd.Length)        '向串口發送Send指令
            Application.DoEvents()
            Thread.Sleep(150)
            Application.DoEvents()
            If RtuSerialPort.BytesToRead >= 6 Then   '檢測緩衝區大小
                Dim readValueBytes(RtuSerialPort.BytesToRead) As Byte   '建立回應指令緩衝陣列
                RtuSerialPort.Read(readValueBytes, 0, readValueBytes.Length)       '讀取緩衝資料
                Txt_RtuFc02ReceiMsg.Text = DisplayReceiveValue(readValueBytes)    '緩衝資料顯示
                Dim realValueArray(readValueBytes.Length - 7) As Byte  '建立資料緩衝陣列
                Array.Copy(readValueBytes, 3, realValueArray, 0, realValueArray.Length)   '將回應指令中的資料複製到資料緩衝陣列
                Dim bitValues() As Boolean = RTUConvertByteArrayToBooleanArray(realValueArray)  '將資料緩衝陣列轉換布林陣列資料
                Txt_MdRtuFc02Result1.Text = String.Empty
                ModbusRtu_FC02_Record_times_Currently += 1
                Lbl_MdRtuFc02RecordTimesCurrently.Text = "目前次數:　" & ModbusRtu_FC02_Record_times_Currently

                Dim RecordTimes As Integer = ModbusRtu_FC02_Record_times_Currently
                Dim RowsNumber As Integer = 1
                Dgv_MdRtuFc02.Visible = False

                If CkBox_MdRtuFc02Log.Checked = True Then
                    If RdBtn_MdRtuFc02Up.Checked = True Then
                        RowsNumber = 1
                        Dgv_MdRtuFc02.Rows.Insert(1, 1)
                    End If
                    If RdBtn_MdRtuFc02Down.Checked = True Then
                        RowsNumber = RecordTimes
                        Dgv_MdRtuFc02.Rows.Add()
                    End If
                End If
                Dgv_MdRtuFc02.CurrentCell = Dgv_MdRtuFc02(1, RowsNumber)
                Dgv_MdRtuFc02.Rows(RowsNumber).HeaderCell.Value = Convert.ToString(RecordTimes)
                Dgv_MdRtuFc02(0, RowsNumber).Value = Format(Now(), "d") & "  "
                Dim vMil As String
                ' The millisecond part is taken from the same moment as the shown time.
                Dim rowTime As DateTime = Now()
                vMil = rowTime.ToString("fff")
                Dgv_MdRtuFc02(1, RowsNumber).Value = "'" & Format(rowTime, "T") & "." & vMil
                Dim datatimes As Integer = 0
                ' The counter guards the column index, so padding bits beyond numberOfPoints are
                ' skipped. A reply with fewer bits than requested leaves the remaining columns
                ' unchanged instead of throwing.
                For Each bitValue As Boolean In bitValues       '將每個資料顯示
                    If datatimes < numberOfPoints Then
                        Txt_MdRtuFc02Result1.Text += String.Format("{0}/ ", bitValue)
                        ' CBool("True") is True, so set bits get ON on yellow and clear bits get
                        ' OFF on silver.
                        If (bitValue = CBool("True")) Then
                            Dgv_MdRtuFc02(datatimes + 2, RowsNumber).Value = "ON"
                            Dgv_MdRtuFc02(datatimes + 2, RowsNumber).Style.BackColor = Color.Yellow
                        Else
                            Dgv_MdRtuFc02(datatimes + 2, RowsNumber).Value = "OFF"
                            Dgv_MdRtuFc02(datatimes + 2, RowsNumber).Style.BackColor = Color.Silver
                        End If
                        Dgv_MdRtuFc02(datatimes + 2, 0).Value = (Address + datatimes)
                        datatimes += 1
                    End If
                Next bitValue
                ' Reuses the bit counter as the loop variable to blank columns numberOfPoints + 2
                ' through 18 of the written row.
                For datatimes = numberOfPoints + 2 To 18 Step 1
                    Dgv_MdRtuFc02(datatimes, RowsNumber).Value = ""
                    Dgv_MdRtuFc02(datatimes, RowsNumber).Style.BackColor = Color.Empty
                Next datatimes
            End If
            Dgv_MdRtuFc02.Visible = True

            If CkBox_MdRtuFc02Log.Checked = True Then
                If ModbusRtu_FC02_Record_times_Currently >= ModbusRtu_FC02_Record_times Then
                    If CkBox_MdRtuFc02AutoSaveCsv.Checked = True Then
                        Call Btn_MdRtuFc02SaveCsv_Click(sender, e)
                        ModbusRtu_FC02_Record_times_Currently = 0
                        Call Btn_MdRtuFc02ClearDgv_Click(sender, e)
                    End If
                End If
            End If
        Catch ex As Exception
            ConnectError()
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
    ''' <summary>
    ''' Builds the request in this order: station, function code, start address high then low byte,
    ''' quantity high then low byte, then two CRC bytes. Example: address 300 and quantity 10 put 1,
    ''' 44, 0, 10 into bytes 2 to 5. CRC receives the whole array while positions 6 and 7 are still
    ''' zero, and its first two returned bytes fill those positions in order. Both the FC01 and FC02
    ''' reads use it.
    ''' </summary>
    Private Function RtuReadInputStatus(ByVal station As Byte, ByVal functionCode As Byte, ByVal Address As UInt16, ByVal numberOfPoints As UInt16) As Byte()
        Dim tempCmd(7) As Byte   '定義測試陣列
        tempCmd(0) = station         '將傳輸值放入Send陣列
        tempCmd(1) = functionCode
        tempCmd(2) = CType(Address \ 256, Byte)
        tempCmd(3) = CType(Address Mod 256, Byte)
        tempCmd(4) = CType(numberOfPoints >> 8, Byte)
        tempCmd(5) = CType(numberOfPoints Mod 256, Byte)
        Dim tempCrc() As Byte = CRC(tempCmd)
        tempCmd(6) = tempCrc(0)
        tempCmd(7) = tempCrc(1)
        Return tempCmd               '返回測試指令
    End Function

    ''' <summary>
    ''' Performs the same rebuild as the FC01 clear handler for the FC02 grid, counter and start
    ''' address, with " input S " column headers.
    ''' </summary>
    Private Sub Btn_MdRtuFc02ClearDgv_Click(sender As Object, e As EventArgs) Handles Btn_MdRtuFc02ClearDgv.Click
        Try
            Dgv_MdRtuFc02.Visible = False
            Dgv_MdRtuFc02.Rows.Clear()
            Dgv_MdRtuFc02.ClipboardCopyMode = DataGridViewClipboardCopyMode.Disable
            Dgv_MdRtuFc02.RowCount = DataGridRow_show               'Ｄatagridview size
            Dgv_MdRtuFc02.ColumnCount = DataGridColumn_show         'Ｄatagridview size
            Dgv_MdRtuFc02.RowHeadersWidth = 140
            Dgv_MdRtuFc02.Enabled = True
            Dgv_MdRtuFc02.ReadOnly = True
            Dgv_MdRtuFc02.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells        'Ｄatagridview size
            Dgv_MdRtuFc02.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells    'Ｄatagridview size
            Dgv_MdRtuFc02.TopLeftHeaderCell.Value = " Modbus RTU"
            Dgv_MdRtuFc02.Rows(0).HeaderCell.Value = "FunCtion 02"
            Dgv_MdRtuFc02.Rows(0).HeaderCell.Style.BackColor = Color.Aqua

            Dgv_MdRtuFc02.Columns(1).Frozen = True
            Dgv_MdRtuFc02.Rows(0).Frozen = True
            ModbusRtu_FC02_Record_times_Currently = 0
            Lbl_MdRtuFc02RecordTimesCurrently.Text = "目前次數:　"

            For i As Integer = 0 To DataGridColumn_show - 3 Step 1
                If i >= 2 Then
                    Dgv_MdRtuFc02.Columns(i).HeaderText = " input S "
                    Dgv_MdRtuFc02(i, 0).Value = (NmrUD_MdRtuFc02Address.Value - 2) + i
                End If
                Dgv_MdRtuFc02.Columns(i).SortMode = DataGridViewColumnSortMode.NotSortable
                Dgv_MdRtuFc02(i, 0).Style.BackColor = Color.Aqua
            Next i
            Dgv_MdRtuFc02(0, 0).Value = "     Date     "
            Dgv_MdRtuFc02(1, 0).Value = "     Time     "
            Dgv_MdRtuFc02.Visible = True
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
#End Region
#Region "Function code 03 "

    ''' <summary>
    ''' Reads holding registers with function 3 and logs each one as a signed 16-bit value. With
    ''' logging off, it also fills rows 2 to 6 with hex and 32-bit decodes of register pairs, which
    ''' is why its clear handler creates seven rows.
    ''' </summary>
    Private Sub Btn_MdRtuFc03Read_Click(sender As Object, e As EventArgs) Handles Btn_MdRtuFc03Read.Click
        Try
            Dim station As Byte = CByte(NmrUD_MdRtuFc03Station.Text)     'UnitID
            Dim functionCode As Byte = 3   '功能碼
            Dim Address As UInt16 = CUShort(NmrUD_MdRtuFc03Address.Text)    '開始位置
            Dim numberOfPoints As UInt16 = CUShort(NmrUD_MdRtuFc03Qty.Text)   '長度

            Dim sendCmd = RtuReadHoldingRegister(station, functionCode, Address, numberOfPoints)             '執行並接受測試指令
            Txt_RtuFc03SendMsg.Text = DisplayValue(sendCmd)

            RtuSerialPort.DiscardInBuffer()
            RtuSerialPort.Write(sendCmd, 0, sendCmd.Length)        '向串口發送Send指令
            Application.DoEvents()
            Thread.Sleep(150)
            Application.DoEvents()
            ' A register reply needs at least seven bytes before it is parsed. Buffer and
            ' data-array sizing match the FC01 read, so 3 registers (an 11-byte reply) give a
            ' 6-byte data array.
            If RtuSerialPort.BytesToRead >= 7 Then   '檢測緩衝區大小
                Dim readValueBytes(RtuSerialPort.BytesToRead) As Byte   '建立回應指令緩衝陣列
                RtuSerialPort.Read(readValueBytes, 0, readValueBytes.Length)       '讀取緩衝資料
                Txt_RtuFc03ReceiMsg.Text = DisplayReceiveValue(readValueBytes)    '緩衝資料顯示
                Dim realValueArray(readValueBytes.Length - 7) As Byte  '建立資料緩衝陣列
                Array.Copy(readValueBytes, 3, realValueArray, 0, realValueArray.Length)   '將回應指令中的資料複製到資料緩衝陣列
                Dim wordValues() As UShort = DataType.Word.ToArray(realValueArray)  '將資料緩衝陣列轉換Word陣列資料
                Txt_MdRtuFc03Result1.Text = String.Empty
                ModbusRtu_FC03_Record_times_Currently += 1
                Lbl_MdRtuFc03RecordTimesCurrently.Text = "目前次數:　" & ModbusRtu_FC03_Record_times_Currently


                Dim RecordTimes As Integer = ModbusRtu_FC03_Record_times_Currently
                Dim RowsNumber As Integer = 1
                Dgv_MdRtuFc03.Visible = False

                If CkBox_MdRtuFc03Log.Checked = True Then
                    If RdBtn_MdRtuFc03Up.Checked = True Then
                        RowsNumber = 1
                        Dgv_MdRtuFc03.Rows.Insert(1, 1)
                    End If
                    If RdBtn_MdRtuFc03Down.Checked = True Then
                        RowsNumber = RecordTimes
                        Dgv_MdRtuFc03.Rows.Add()
                    End If
                End If
                Dgv_MdRtuFc03.CurrentCell = Dgv_MdRtuFc03(1, RowsNumber)
                Dgv_MdRtuFc03.Rows(RowsNumber).HeaderCell.Value = Convert.ToString(RecordTimes)
                Dgv_MdRtuFc03(0, RowsNumber).Value = Format(Now(), "d") & "  "
                Dim vMil As String
                Dim rowTime As DateTime = Now()
                vMil = rowTime.ToString("fff")
                Dgv_MdRtuFc03(1, RowsNumber).Value = " " & Format(rowTime, "T") & "." & vMil

                Dim datatimes As Integer = 0
                For Each wordValue As UShort In wordValues       '將每個資料顯示
                    If datatimes < numberOfPoints Then

                        Txt_MdRtuFc03Result1.Text += String.Format("{0}/ ", wordValue)
                        ' Values above 32767 are shown as two's-complement negatives, e.g. 65535
                        ' becomes -1 and 32768 becomes -32768.
                        If (wordValue > 32767) Then
                            Dgv_MdRtuFc03(datatimes + 2, RowsNumber).Value = wordValue - 65536
                        Else
                            Dgv_MdRtuFc03(datatimes + 2, RowsNumber).Value = wordValue
                        End If

                        ' The shown value is read back as Int16 so that X4 formatting gives the
                        ' raw 16-bit pattern; e.g. -1 gives FFFF.
                        Dim valueTemp As Int16 = Dgv_MdRtuFc03(datatimes + 2, RowsNumber).Value  'hex for (register)
                        Dgv_MdRtuFc03(datatimes + 2, 0).Value = (Address + datatimes)
                        ' Row 2 gets the hex text only with logging off, because in logging mode
                        ' the rows under the header carry readings.
                        If CkBox_MdRtuFc03Log.Checked = False Then
                            Dgv_MdRtuFc03(datatimes + 2, 2).Value = String.Format("{0:X4}", valueTemp)  'hex for output 4位
                        End If
                        datatimes += 1
                    End If
                Next wordValue
                ' With an odd quantity, the pair loop below reads one column past the last
                ' register. Blanking that column's hex first makes the last pair use only its own
                ' four digits. Example: 3 registers form pairs from columns 2 and 3 and from
                ' columns 4 and 5, and column 5 is empty.
                If CkBox_MdRtuFc03Log.Checked = False AndAlso numberOfPoints Mod 2 = 1 Then
                    Dgv_MdRtuFc03(numberOfPoints + 2, 2).Value = ""
                End If
                ' Each step handles the pair of registers in columns datatimes + 1 and datatimes +
                ' 2. Row 3 puts the higher-address register's hex first and row 5 the lower one.
                ' Rows 4 and 6 parse those eight hex digits as Int32, so a value with the top bit
                ' set comes out negative. Example: 0001 in column 2 and 0002 in column 3 give
                ' 00020001 = 131073 and 00010002 = 65538.
                For datatimes = 1 To numberOfPoints Step 2
                    If CkBox_MdRtuFc03Log.Checked = False Then
                        Dgv_MdRtuFc03(datatimes - 1 + 2, 3).Value = Dgv_MdRtuFc03(datatimes - 1 + 3, 2).Value & Dgv_MdRtuFc03(datatimes - 1 + 2, 2).Value  'hex 8
                        Dgv_MdRtuFc03(datatimes - 1 + 2, 4).Value = Convert.ToInt32(Dgv_MdRtuFc03(datatimes - 1 + 2, 3).Value, 16)  '十六進制轉十進制
                        Dgv_MdRtuFc03(datatimes - 1 + 2, 5).Value = Dgv_MdRtuFc03(datatimes - 1 + 2, 2).Value & Dgv_MdRtuFc03(datatimes - 1 + 3, 2).Value
                        Dgv_MdRtuFc03(datatimes - 1 + 2, 6).Value = Convert.ToInt32(Dgv_MdRtuFc03(datatimes - 1 + 2, 5).Value, 16) '十六進制轉十進制
                    End If
                Next datatimes
                If CkBox_MdRtuFc03Log.Checked = False Then                                                 ' 如果勾選LOG，則不顯示

                    ' Column 1 of rows 2 to 6 labels the rows the pair loop just filled.
                    Dgv_MdRtuFc03(1, 2).Value = "HEX 4 "
                    Dgv_MdRtuFc03(1, 3).Value = "HEX 8 H-L"
                    Dgv_MdRtuFc03(1, 4).Value = "DEC 2 word"
                    Dgv_MdRtuFc03(1, 5).Value = "HEX 8 L-H"
                    Dgv_MdRtuFc03(1, 6).Value = "DEC 2 word"

                    ' Clears the hex and decimal rows past the last register, so values from a
                    ' longer earlier read do not remain.
                    For datatimes = numberOfPoints + 2 To 18 Step 1
                        Dgv_MdRtuFc03(datatimes, 2).Value = ""
                        Dgv_MdRtuFc03(datatimes, 3).Value = ""
                        Dgv_MdRtuFc03(datatimes, 4).Value = ""
                        Dgv_MdRtuFc03(datatimes, 5).Value = ""
                        Dgv_MdRtuFc03(datatimes, 6).Value = ""
                    Next datatimes
                End If
                For datatimes = numberOfPoints + 2 To 18 Step 1
                    Dgv_MdRtuFc03(datatimes, RowsNumber).Value = ""
                    Dgv_MdRtuFc03(datatimes, RowsNumber).Style.BackColor = Color.Empty
                Next datatimes
            End If
            Dgv_MdRtuFc03.Visible = True

            ' Applies the same auto-save rule as the FC01 read, using ModbusRtu_FC03_Record_times
            ' as the limit.
            If CkBox_MdRtuFc03Log.Checked = True Then
                If ModbusRtu_FC03_Record_times_Currently >= ModbusRtu_FC03_Record_times Then
                    If CkBox_MdRtuFc03AutoSaveCsv.Checked = True Then
                        Call Btn_MdRtuFc03SaveCsv_Click(sender, e)
                        ModbusRtu_FC03_Record_times_Currently = 0
                        Call Btn_MdRtuFc03ClearDgv_Click(sender, e)
                    End If
                End If
            End If
        Catch ex As Exception
            ConnectError()
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Uses the same eight-byte layout and CRC placement as RtuReadInputStatus; only the name
    ''' differs.
    ''' </summary>
    Private Function RtuReadHoldingRegister(ByVal station As Byte, ByVal functionCode As Byte, ByVal Address As UInt16, ByVal numberOfPoints As UInt16) As Byte()
        Dim tempCmd(7) As Byte   '定義測試陣列
        tempCmd(0) = station         '將傳輸值放入Send陣列
        tempCmd(1) = functionCode
        tempCmd(2) = CType(Address \ 256, Byte)
        tempCmd(3) = CType(Address Mod 256, Byte)
        tempCmd(4) = CType(numberOfPoints >> 8, Byte)
        tempCmd(5) = CType(numberOfPoints Mod 256, Byte)
        Dim tempCrc() As Byte = CRC(tempCmd)
        tempCmd(6) = tempCrc(0)
        tempCmd(7) = tempCrc(1)
        Return tempCmd               '返回測試指令
    End Function
    ''' <summary>
    ''' Works like the other clear handlers, but is fixed at seven rows so that rows 2 to 6 exist
    ''' for the hex and paired-word rows the FC03 read fills when logging is off. Its columns are
    ''' headed " Holding ".
    ''' </summary>
    Private Sub Btn_MdRtuFc03ClearDgv_Click(sender As Object, e As EventArgs) Handles Btn_MdRtuFc03ClearDgv.Click
        Try
            Dgv_MdRtuFc03.Visible = False
            Dgv_MdRtuFc03.Rows.Clear()
            Dgv_MdRtuFc03.ClipboardCopyMode = DataGridViewClipboardCopyMode.Disable
            Dgv_MdRtuFc03.RowCount = 7               'Ｄatagridview size
            Dgv_MdRtuFc03.ColumnCount = DataGridColumn_show         'Ｄatagridview size
            Dgv_MdRtuFc03.RowHeadersWidth = 140
            Dgv_MdRtuFc03.Enabled = True
            Dgv_MdRtuFc03.ReadOnly = True
            Dgv_MdRtuFc03.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells        'Ｄatagridview size
            Dgv_MdRtuFc03.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells    'Ｄatagridview size
            Dgv_MdRtuFc03.TopLeftHeaderCell.Value = " Modbus RTU"
            Dgv_MdRtuFc03.Rows(0).HeaderCell.Value = "FunCtion 03"
            Dgv_MdRtuFc03.Rows(0).HeaderCell.Style.BackColor = Color.Aqua

            Dgv_MdRtuFc03.Columns(1).Frozen = True
            Dgv_MdRtuFc03.Rows(0).Frozen = True
            ModbusRtu_FC03_Record_times_Currently = 0
            Lbl_MdRtuFc03RecordTimesCurrently.Text = "目前次數:　"

            For i As Integer = 0 To DataGridColumn_show - 3 Step 1
                If i >= 2 Then
                    Dgv_MdRtuFc03.Columns(i).HeaderText = " Holding "
                    Dgv_MdRtuFc03(i, 0).Value = (NmrUD_MdRtuFc03Address.Value - 2) + i
                End If
                Dgv_MdRtuFc03.Columns(i).SortMode = DataGridViewColumnSortMode.NotSortable
                Dgv_MdRtuFc03(i, 0).Style.BackColor = Color.Aqua
            Next i
            Dgv_MdRtuFc03(0, 0).Value = "     Date     "
            Dgv_MdRtuFc03(1, 0).Value = "     Time     "
            Dgv_MdRtuFc03.Visible = True
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
#End Region
End Class
