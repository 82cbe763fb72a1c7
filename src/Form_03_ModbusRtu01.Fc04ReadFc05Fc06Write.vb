' Handles the Modbus RTU panels of the form: a function 04 read that decodes the reply into a
' DataGridView log, single-coil on and off writes with function 05, and a register write that
' sends one word with function 06 or two words with function 16. Each button handler builds a
' request frame, shows its bytes, writes it to RtuSerialPort, waits 150 ms, then reads whatever
' bytes have arrived and shows them. The function 04 read shares the record counter
' ModbusRtu_FC04_Record_times_Currently with the grid-clearing handler. When logging reaches its
' limit, the read saves the grid to CSV and then clears it. The function 03 timer keeps calling
' the function 03 read while its counter is below the limit set when the Active box was checked,
' and the CSV export writes the function 03 grid to a time-stamped file under save\.
Imports System.IO.Ports
Imports System.Management
Imports System.Drawing.Printing

Partial Public Class Form_03_ModbusRtu01
    Inherits Form

    ''' <summary>
    ''' Reads input registers with function 04 and writes one record into Dgv_MdRtuFc04. With
    ''' logging off, row 1 always holds the newest values, and rows 2 to 6 show hex and paired
    ''' 32-bit views of the same words. With logging on, each read gets its own row and only the
    ''' signed decimal values are written.
    ''' </summary>
    Private Sub Btn_MdRtuFc04Read_Click(sender As Object, e As EventArgs) Handles Btn_MdRtuFc04Read.Click

        Try
            ' Each NumericUpDown Text is converted implicitly to Byte or UShort; text that doesn't
            ' fit throws, and the Catch below reports it.
            Dim rtuStation As Byte = NmrUD_MdRtuFc04Station.Text
            Dim FunctionCode As Byte = 4
            Dim rtuStartAddress As UShort = NmrUD_MdRtuFc04Address.Text
            Dim rtuDataLength As UShort = NmrUD_MdRtuFc04Qty.Text
            Dim valueArray() As Byte
            '=================================================================================================================
            valueArray = RtuReadHoldingRegister(rtuStation, FunctionCode, rtuStartAddress, rtuDataLength)
            Txt_RtuFc04SendMsg.Text = DisplayValue(valueArray)
            ' Bytes left over from an earlier exchange are dropped, so the bytes read after the
            ' wait belong to this request.
            RtuSerialPort.DiscardInBuffer()
            RtuSerialPort.Write(valueArray, 0, valueArray.Length)
            '=================================================================================================================
            Application.DoEvents()
            ' The reply is not awaited by length: whatever has arrived after this fixed pause is
            ' taken as the whole reply. The DoEvents calls let the form process messages around
            ' the pause.
            Threading.Thread.Sleep(150) '注意:小於100會導致讀取不到資料。
            Application.DoEvents()
            '=================================================================================================================
            If RtuSerialPort.BytesToRead >= 7 Then '送出讀取指令,收到最少7個bytes(回應讀取1word = 7bytes)
                '=================================================================================================================
                Dim receiveBuffer(RtuSerialPort.BytesToRead) As Byte
                ' receiveBuffer is declared with upper bound BytesToRead, so it has one element
                ' more than the N bytes waiting. readBuffer then gets N+1-7+1 = N-5 elements: the
                ' data bytes between the 3-byte header (station, function, byte count) and the
                ' 2-byte CRC. For a 2-word read, N = 9 gives 4 data bytes.
                Dim readBuffer(receiveBuffer.Length - 7) As Byte
                '=================================================================================================================
                RtuSerialPort.Read(receiveBuffer, 0, receiveBuffer.Length)

                '=================================================================================================================
                Txt_RtuFc04ReceiMsg.Text = DisplayReceiveValue(receiveBuffer)
                '=================================================================================================================
                '轉換資料為UShort型態
                Array.Copy(receiveBuffer, 3, readBuffer, 0, readBuffer.Length)
                ' DataType.Word.ToArray turns the data bytes into UShort values, two bytes per
                ' word, so 4 bytes give 2 values.
                Dim result As UShort() = DataType.Word.ToArray(readBuffer)
                '=================================================================================================================
                Txt_MdRtuFc04Result1.Text = String.Empty
                '===========================================
                ModbusRtu_FC04_Record_times_Currently += 1
                ' ChrW(&H3000) is the ideographic full-width space, used as padding before the
                ' count.
                Lbl_MdRtuFc04RecordTimesCurrently.Text = "目前次數:" & ChrW(&H3000) & CStr(ModbusRtu_FC04_Record_times_Currently)

                '=================================================================================================================
                Dgv_MdRtuFc04.Visible = False
                ' Row choice: with logging off, DgvRowsNumeric stays 1, so row 1 is overwritten on
                ' every read. With logging and Up, a row is inserted at index 1, so the newest
                ' record sits on top just under the frozen title row. With logging and Down, a row
                ' is appended and the record number itself is used as the row index, e.g. record 3
                ' writes to row 3.
                Dim recordNumber As Integer
                recordNumber = ModbusRtu_FC04_Record_times_Currently
                Dim DgvRowsNumeric As Integer = 1
                If CkBox_MdRtuFc04Log.Checked Then
                    If RdBtn_MdRtuFc04Up.Checked Then
                        DgvRowsNumeric = 1
                        Dgv_MdRtuFc04.Rows.Insert(1, 1)
                    End If
                    If RdBtn_MdRtuFc04Down.Checked Then
                        DgvRowsNumeric = recordNumber
                        Dgv_MdRtuFc04.Rows.Add()
                    End If
                End If
                ' Setting CurrentCell to the written row scrolls the grid so that row is in view.
                Dgv_MdRtuFc04.CurrentCell = Dgv_MdRtuFc04(1, DgvRowsNumeric)
                ' The row header carries the record number, so logged rows can be told apart in
                ' either order.
                Dgv_MdRtuFc04.Rows(DgvRowsNumeric).HeaderCell.Value = Convert.ToString(recordNumber)  '列標題文字設定
                ' Column 0 gets the short date ("d") and column 1 the long time ("T") with the
                ' milliseconds appended.
                Dgv_MdRtuFc04(0, DgvRowsNumeric).Value = Format(Now(), "d") & "  "
                Dim rowTime As DateTime = Now()
                Dim strMillisecond As String = rowTime.ToString("fff")
                ' The millisecond part is taken from the same moment as the shown time, always as
                ' 3 digits.
                Dgv_MdRtuFc04(1, DgvRowsNumeric).Value = " " & Format(rowTime, "T") & "." & strMillisecond
                '-------------------------------------------------------------------------------
                '==========================================================
                '1~34 轉換資料
                Dim WEx As Integer = 0
                ' Data columns start at index 2: word WEx of the reply goes to column WEx + 2, and
                ' row 0 of that column is relabelled "word" plus its address, start address + WEx.
                For Each itemInUshort As UShort In result
                    ' Words beyond the requested quantity are skipped, so no more than
                    ' rtuDataLength columns are written even if the reply holds more words.
                    If WEx < rtuDataLength Then '最後一次迴圈-1(ex 16個值，到 16-1個就執行完畢。27 - 1 = 26 的index會執行。)
                        Txt_MdRtuFc04Result1.Text &= String.Format("{0}/ ", itemInUshort)
                        '==========================================================
                        If itemInUshort > 32767 Then
                            ' Words above 32767 are shown as signed 16-bit values: 65535 becomes
                            ' -1 and 32768 becomes -32768.
                            Dgv_MdRtuFc04((WEx + 2), DgvRowsNumeric).Value = itemInUshort - 65536
                        Else
                            Dgv_MdRtuFc04((WEx + 2), DgvRowsNumeric).Value = itemInUshort
                        End If

                        '==========================================================
                        Dim aw As Short = Dgv_MdRtuFc04((WEx + 2), DgvRowsNumeric).Value
                        '=================================================================================================================
                        Dgv_MdRtuFc04((WEx + 2), 0).Value = "word " & CStr(rtuStartAddress + (WEx))    '標題
                        ' The hex row 2 is filled only when logging is off, because with logging
                        ' the rows below 1 hold earlier records. aw is read back as Short and
                        ' formats in two's complement, so -1 shows as FFFF.
                        If CkBox_MdRtuFc04Log.Checked = False Then
                            Dgv_MdRtuFc04((WEx + 2), 2).Value = String.Format("{0:X4}", aw)
                        End If
                        WEx += 1
                    End If
                Next
                '===================================================
                '========================================================================================
                '35~68 轉換資料
                Dim ay As Int32
                ' bz is the requested word count. The 32-bit views pair words (0,1), (2,3) and so
                ' on.
                Dim bz As Integer = rtuDataLength '資料長度
                ' For an odd count, the hex cell just after the last word is blanked. The last
                ' word's pair then joins its hex with an empty string, so rows 3 to 6 show that
                ' word alone. For example, 3 words pair (0,1) and then word 2 with the blank
                ' column 5.
                If CkBox_MdRtuFc04Log.Checked = False AndAlso bz Mod 2 = 1 Then
                    Dgv_MdRtuFc04((bz + 2), 2).Value = ""
                End If
                ' WEx steps through 1, 3, 5 up to bz, and ay = WEx - 1 selects the first column of
                ' each pair. Only that column gets the row 3 to 6 values.
                WEx = 1
                Do While WEx <= bz
                    ay = WEx - 1 '選行
                    If CkBox_MdRtuFc04Log.Checked = False Then
                        ' Row 3 puts the second word's hex before the first word's: words 0001 and
                        ' 0002 give 00020001, which row 4 shows as 131073.
                        Dgv_MdRtuFc04((ay + 2), 3).Value = Dgv_MdRtuFc04((ay + 3), 2).Value & Dgv_MdRtuFc04((ay + 2), 2).Value
                        ' Convert.ToInt32 with base 16 reads the 8 digits as a signed 32-bit
                        ' value, so FFFFFFFE gives -2.
                        Dgv_MdRtuFc04((ay + 2), 4).Value = Convert.ToInt32(Dgv_MdRtuFc04((ay + 2), 3).Value, 16)
                        ' Row 5 keeps reply order, first word then second: 0001 and 0002 give
                        ' 00010002, which row 6 shows as 65538.
                        Dgv_MdRtuFc04((ay + 2), 5).Value = Dgv_MdRtuFc04((ay + 2), 2).Value & Dgv_MdRtuFc04((ay + 3), 2).Value
                        Dgv_MdRtuFc04((ay + 2), 6).Value = Convert.ToInt32(Dgv_MdRtuFc04((ay + 2), 5).Value, 16)
                    End If
                    WEx += 2
                Loop

                ' Column 1 labels rows 2 to 6. Columns after the data, up to 18, are then blanked,
                ' so a shorter read leaves no values from an earlier, longer one.
                If CkBox_MdRtuFc04Log.Checked = False Then
                    Dgv_MdRtuFc04(1, 2).Value = "HEX 4 " '格式
                    Dgv_MdRtuFc04(1, 3).Value = "HEX 8 H-L" '格式
                    Dgv_MdRtuFc04(1, 4).Value = "DEC 2 word " '格式
                    Dgv_MdRtuFc04(1, 5).Value = "HEX 8 L-H" '格式
                    Dgv_MdRtuFc04(1, 6).Value = "DEC 2 word" '格式
                    For WEx = (rtuDataLength + 2) To 18 '清除行列狀態
                        Dgv_MdRtuFc04(WEx, 2).Value = ""
                        Dgv_MdRtuFc04(WEx, 3).Value = ""
                        Dgv_MdRtuFc04(WEx, 4).Value = ""
                        Dgv_MdRtuFc04(WEx, 5).Value = ""
                        Dgv_MdRtuFc04(WEx, 6).Value = ""
                    Next
                End If
                '===================================================
                '清除行列狀態
                '===================================================
                For WEx = (rtuDataLength + 2) To 18
                    ' The written data row gets the same cleanup past the last data column,
                    ' including its background colour.
                    Dgv_MdRtuFc04(WEx, DgvRowsNumeric).Value = ""
                    Dgv_MdRtuFc04(WEx, DgvRowsNumeric).Style.BackColor = Drawing.Color.Empty
                Next
                '=================================================================================================================

            End If
            ' Also reached when fewer than 7 bytes arrived; in that case nothing is shown and the
            ' record counter stays unchanged.
            Dgv_MdRtuFc04.Visible = True 'DGV解除凍結
            '=================================================================================================================
            If CkBox_MdRtuFc04Log.Checked = True Then
                ' When the counter reaches ModbusRtu_FC04_Record_times with auto-save on,
                ' btn_MdRtuFc04SaveCsv_Click runs before the counter reset and
                ' Btn_MdRtuFc04ClearDgv_Click. This order lets it still see every logged row.
                If ModbusRtu_FC04_Record_times_Currently >= ModbusRtu_FC04_Record_times Then
                    If CkBox_MdRtuFc04AutoSaveCsv.Checked = True Then
                        '-------------------------------------------------------------------------------
                        Call btn_MdRtuFc04SaveCsv_Click(sender, e)
                        ModbusRtu_FC04_Record_times_Currently = 0
                        Call Btn_MdRtuFc04ClearDgv_Click(sender, e)
                        '-------------------------------------------------------------------------------
                    End If
                End If
            End If
            '=================================================================================================================
        Catch ex As Exception
            ' Any failure in the exchange or the grid update, such as a write on a port that isn't
            ' open, runs ConnectError before the message box.
            ConnectError()
            '=================================================================================================================
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    '=================================================================================================================================
    Private Sub Btn_MdRtuFc04ClearDgv_Click(sender As Object, e As EventArgs) Handles Btn_MdRtuFc04ClearDgv.Click
        ' Rebuilds the function 04 grid from scratch with DataGridColumn_show columns, read-only
        ' cells and no clipboard copy. It also resets the record counter and its label. The read
        ' handler calls this after an auto-save.
        Try
            Dgv_MdRtuFc04.Visible = False
            Dgv_MdRtuFc04.Rows.Clear()
            Dgv_MdRtuFc04.ClipboardCopyMode = DataGridViewClipboardCopyMode.Disable
            ' Seven rows are needed: row 0 for titles, row 1 for data, and rows 2 to 6, which the
            ' read handler fills when logging is off.
            Dgv_MdRtuFc04.RowCount = 7
            Dgv_MdRtuFc04.ColumnCount = DataGridColumn_show
            Dgv_MdRtuFc04.RowHeadersWidth = 140
            Dgv_MdRtuFc04.Enabled = True
            Dgv_MdRtuFc04.ReadOnly = True

            Dgv_MdRtuFc04.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells  '自動調整欄寬以符合所有儲存格的內容
            Dgv_MdRtuFc04.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells  '自動調整列高以符合所有儲存格的內容
            Dgv_MdRtuFc04.TopLeftHeaderCell.Value = " Modbus RTU"   '設置窗口左上角單元格顯示值
            Dgv_MdRtuFc04.Rows(0).HeaderCell.Value = "FunCtion 04"
            Dgv_MdRtuFc04.Rows(0).HeaderCell.Style.BackColor = Drawing.Color.Aqua

            ' Freezing column 1 keeps columns 0 and 1 in place, so date and time stay visible
            ' while scrolling through data columns. Freezing row 0 keeps the titles visible.
            Dgv_MdRtuFc04.Columns(1).Frozen = True  '凍結欄位
            Dgv_MdRtuFc04.Rows(0).Frozen = True     '凍結列

            ModbusRtu_FC04_Record_times_Currently = 0
            Lbl_MdRtuFc04RecordTimesCurrently.Text = "目前次數:" & ChrW(&H3000)

            ' The last two columns are outside this loop. Column 2 is titled with the start
            ' address itself (address - 2 + 2), column 3 with the next address, and so on. A
            ' successful read replaces these titles with "word" and the address.
            For columnIndex As Integer = 0 To DataGridColumn_show - 3
                If columnIndex >= 2 Then
                    Dgv_MdRtuFc04.Columns(columnIndex).HeaderText = " input R " '標題label
                    '=================================================================================================================================
                    Dgv_MdRtuFc04(columnIndex, 0).Value = NmrUD_MdRtuFc04Address.Value - 2 + columnIndex '標題欄數字管理
                End If
                Dgv_MdRtuFc04.Columns(columnIndex).SortMode = DataGridViewColumnSortMode.NotSortable  '禁止單元排序
                Dgv_MdRtuFc04(columnIndex, 0).Style.BackColor = Drawing.Color.Aqua  '標題欄顏色更改
            Next

            Dgv_MdRtuFc04(0, 0).Value = "     Date     "
            Dgv_MdRtuFc04(1, 0).Value = "     Time     "


            Dgv_MdRtuFc04.Visible = True

        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    '=================================================================================================================================
    Private Sub Btn_MdRtuFc05On_Click(sender As Object, e As EventArgs) Handles Btn_MdRtuFc05On.Click
        ' Forces one coil on with function 05, shows the request and reply bytes, and lists
        ' Booleans taken from the reply.
        Try
            Dim rtuStation As Byte = NmrUD_MdRtuFc05Station.Text
            Dim FunctionCode As Byte = 5
            Dim rtuStartAddress As UShort = NmrUD_MdRtuFc05Address.Text

            ' Modbus encodes ON as FF 00 in the two value bytes; RtuWriteSingleCoil puts this byte
            ' first and 0 after it.
            Dim value As Byte = &HFF '=255=FF=11111111

            Dim valueArray() As Byte
            '=================================================================================================================
            valueArray = RtuWriteSingleCoil(rtuStation, FunctionCode, rtuStartAddress, value)
            Txt_RtuFc05SendMsg.Text = DisplayValue(valueArray)
            RtuSerialPort.Write(valueArray, 0, valueArray.Length)
            '=================================================================================================================
            Application.DoEvents()
            Threading.Thread.Sleep(150) '注意:小於100會導致讀取不到資料。
            Application.DoEvents()
            '=================================================================================================================
            If RtuSerialPort.BytesToRead >= 5 Then '送出讀取指令,收到至少5個bytes (回應讀取1bit = 5bytes)
                '=================================================================================================================
                Dim receiveBuffer(RtuSerialPort.BytesToRead) As Byte
                ' With N bytes waiting, readBuffer gets N-5 elements copied from offset 3. An
                ' 8-byte echo gives 3 bytes. Exactly 5 waiting bytes give an empty array, and 6
                ' give a single byte.
                Dim readBuffer(receiveBuffer.Length - 7) As Byte
                '=================================================================================================================
                RtuSerialPort.Read(receiveBuffer, 0, receiveBuffer.Length)
                '=================================================================================================================
                Txt_RtuFc05ReceiMsg.Text = DisplayReceiveValue(receiveBuffer)
                '=================================================================================================================
                Array.Copy(receiveBuffer, 3, readBuffer, 0, readBuffer.Length)
                ' Every Boolean returned for those bytes is listed, each followed by "/ ".
                Dim result As Boolean() = RTUConvertByteArrayToBooleanArray(readBuffer)
                '=================================================================================================================
                Txt_MdRtuFc05Result.Text = String.Empty

                For Each itemInBoolean As Boolean In result
                    Txt_MdRtuFc05Result.Text &= String.Format("{0}/ ", itemInBoolean)
                Next
            End If
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    ''' <summary>
    ''' Builds an 8-byte function 05 frame: station, function code, coil address high then low byte,
    ''' the value byte, 0, and two CRC bytes. Address 300 gives 01 2C, because 300 \ 256 = 1 and 300
    ''' Mod 256 = 44.
    ''' </summary>
    Private Function RtuWriteSingleCoil(ByVal station As Byte, ByVal functionCode As Byte, ByVal Address As UShort, ByVal value As Byte) As Byte()
        '"RTU 02,03,FUNCTION"
        '"1 BYTES ,    1 byte   ,     2 bytes       ,      2 bytes");
        '"STATION ,       FUN   , REFERENCE NUMBER ,   BIT NUMBER ")
        '----------------- Function 05 Force Single Coil  --------------------------------------------------------------------------------
        '05 = [逐點式]：個別設定位元開關控制(把線圈設為0或非零)(OFF = 0, ON = 非0，即1 bit，規定01及FF)
        '十六進位 05或十進位 5 為 FC(functionCode)
        '"1 BYTES"  ,      1 byte  ,      2   bytes   ,      2 bytes = 127 BYTES最大
        '"STATION" ,       \x05    , REFERENCE NUMBER ,   BIT NUMBER = 1 bit
        '"站號"    , 功能碼         , 輸出(線圈)位址   , 輸出(線圈)值= 1 bit "01"=On "00"=Off

        Dim adu(7) As Byte


        adu(0) = station '一、站號
        adu(1) = functionCode '二、功能碼

        adu(2) = CByte(Address \ 256) '四、輸出(線圈)位址=高位
        adu(3) = CByte(Address Mod 256) '五、輸出(線圈)位址=低位
        adu(4) = value '六、輸出(線圈)值(1 bit "01"=On "00"=Off)
        adu(5) = 0 '七、輸出(線圈)值

        ' CRC is given the array while positions 6 and 7 still hold 0, and its two result bytes
        ' fill those positions in the order returned.
        Dim checkSum() As Byte = CRC(adu) '八、檢查(CRC)
        adu(6) = checkSum(0) '八、檢查(CRC)
        adu(7) = checkSum(1) '八、檢查(CRC)

        Return adu
    End Function


    ''' <summary>
    ''' Same exchange as the On handler, but value 0 sends 00 00, which turns the coil off.
    ''' </summary>
    Private Sub Btn_MdRtuFc05Off_Click(sender As Object, e As EventArgs) Handles Btn_MdRtuFc05Off.Click
        Try
            Dim rtuStation As Byte = NmrUD_MdRtuFc05Station.Text
            Dim FunctionCode As Byte = 5
            Dim rtuStartAddress As UShort = NmrUD_MdRtuFc05Address.Text

            ' A zero value byte here, with the zero that follows it, is the Modbus OFF pattern.
            Dim value As Byte = 0 '=0

            Dim valueArray() As Byte
            '=================================================================================================================
            valueArray = RtuWriteSingleCoil(rtuStation, FunctionCode, rtuStartAddress, value)
            Txt_RtuFc05SendMsg.Text = DisplayValue(valueArray)
            RtuSerialPort.Write(valueArray, 0, valueArray.Length)
            '=================================================================================================================
            Application.DoEvents()
            Threading.Thread.Sleep(150) '注意:小於100會導致讀取不到資料。
            Application.DoEvents()
            '=================================================================================================================
            If RtuSerialPort.BytesToRead >= 5 Then '送出讀取指令,收到至少5個bytes (回應讀取1bit = 5bytes)
                '=================================================================================================================
                Dim receiveBuffer(RtuSerialPort.BytesToRead) As Byte
                Dim readBuffer(receiveBuffer.Length - 7) As Byte
                '=================================================================================================================
                RtuSerialPort.Read(receiveBuffer, 0, receiveBuffer.Length)
                '=================================================================================================================
                Txt_RtuFc05ReceiMsg.Text = DisplayReceiveValue(receiveBuffer)
                '=================================================================================================================
                Array.Copy(receiveBuffer, 3, readBuffer, 0, readBuffer.Length)
                Dim result As Boolean() = RTUConvertByteArrayToBooleanArray(readBuffer)
                '=================================================================================================================
                Txt_MdRtuFc05Result.Text = String.Empty

                For Each itemInBoolean As Boolean In result
                    Txt_MdRtuFc05Result.Text &= String.Format("{0}/ ", itemInBoolean)
                Next
            End If
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    '=================================================================================================================================
    Private Sub Btn_MdRtuFc02Read_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_MdRtuFc02Read.MouseDown
        ' MouseDown fires before Click, so each panel's boxes are emptied before its read or write
        ' handler fills them again. A keyboard press of the button raises Click without this step.
        Txt_RtuFc02SendMsg.Text = ""
        Txt_RtuFc02ReceiMsg.Text = ""
        Txt_MdRtuFc02Result1.Text = ""
    End Sub
    '=================================================================================================================================
    Private Sub Btn_MdRtuFc03Read_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_MdRtuFc03Read.MouseDown
        Txt_RtuFc03SendMsg.Text = ""
        Txt_RtuFc03ReceiMsg.Text = ""
        Txt_MdRtuFc03Result1.Text = ""
    End Sub
    '=================================================================================================================================
    Private Sub Btn_MdRtuFc04Read_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_MdRtuFc04Read.MouseDown
        Txt_RtuFc04SendMsg.Text = ""
        Txt_RtuFc04ReceiMsg.Text = ""
        Txt_MdRtuFc04Result1.Text = ""
    End Sub
    '=================================================================================================================================
    Private Sub Btn_MdRtuFc05On_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_MdRtuFc05On.MouseDown
        Txt_RtuFc05SendMsg.Text = ""
        Txt_RtuFc05ReceiMsg.Text = ""
        Txt_MdRtuFc05Result.Text = ""
    End Sub
    '=================================================================================================================================
    Private Sub Btn_MdRtuFc05Off_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_MdRtuFc05Off.MouseDown
        Txt_RtuFc05SendMsg.Text = ""
        Txt_RtuFc05ReceiMsg.Text = ""
        Txt_MdRtuFc05Result.Text = ""
    End Sub
    '=================================================================================================================================
    Private Sub Btn_MdRtuFc06Write_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_MdRtuFc06Write.MouseDown
        txt_RtuFc06SendMsg.Text = ""
        Txt_RtuFc06ReceiMsg.Text = ""
        txtResult_RtuFc06.Text = ""
    End Sub

    ''' <summary>
    ''' Builds an 8-byte function 06 frame with address and value both high byte first. Value 1000
    ''' (03E8) gives bytes 03 E8, and 65535 gives FF FF.
    ''' </summary>
    Private Function RtuWriteHoldingRegister(ByVal station As Byte, ByVal functionCode As Byte, ByVal Address As UShort, ByVal value As UShort) As Byte()
        '"RTU 02,03,FUNCTION"
        '"1 BYTES ,    1 byte   ,     2 bytes       ,      2 bytes");
        '"STATION ,       FUN   , REFERENCE NUMBER ,   BIT NUMBER ")
        '----------------- Function 06 Write value to a holding register ------------------------------------------------------------
        '06 = [寫入值到保持暫存器寫]
        '十六進位 06或十進位 6為 FC(functionCode)
        '"1 BYTES"  ,      1 byte  ,      2   bytes   ,      2 bytes = 127 BYTES最大
        '"STATION" ,       \x06    , REFERENCE NUMBER ,   BIT NUMBER = 1 word(1 byte(8 bits)+1 byte(8 bits))
        '"站號"    , 功能碼         , 輸出(線圈)位址   , 輸出(線圈)值= 1 word
        Dim adu(7) As Byte
        adu(0) = station '一、站號
        adu(1) = functionCode '二、功能碼

        adu(2) = CByte(Address \ 256) '四、輸出(線圈)位址=高位
        adu(3) = CByte(Address Mod 256) '五、輸出(線圈)位址=低位
        adu(4) = CByte(value \ 256) '六、輸出值=高位
        adu(5) = CByte(value Mod 256) '七、輸出值=低位

        Dim checkSum() As Byte = CRC(adu) '八、檢查(CRC)
        adu(6) = checkSum(0) '八、檢查(CRC)
        adu(7) = checkSum(1) '八、檢查(CRC)

        Return adu
    End Function


    ''' <summary>
    ''' The 1-word option sends one register with function 06. The 2-word option splits a 32-bit
    ''' value into two registers and sends them with function 16 (&amp;H10), the lower word at the
    ''' start address.
    ''' </summary>
    Private Sub Btn_MdRtuFc06Write_Click(sender As Object, e As EventArgs) Handles Btn_MdRtuFc06Write.Click
        Try
            Dim rtuStation As Byte = NmrUD_MdRtuFc06Station.Text
            Dim FunctionCode As Byte = 6
            Dim rtuStartAddress As UShort = NmrUD_MdRtuFc06Address.Text
            ' Read as Integer so a negative entry can be mapped onto 16 bits below.
            Dim value1 As Integer = NmrUD_MdRtuFc06SetValue.Text
            '=================================================================================================================
            If RdBtn_MdRtuFc06_1wordDec.Checked = True Then '可使用標記到-32768~32767。
                ' -1 becomes 65535 and -32768 becomes 32768, the same bit pattern as the signed
                ' value. CUShort throws for anything still outside 0 to 65535, and the Catch
                ' reports it.
                If value1 < 0 Then
                    value1 = value1 + 65536 '寫入-32768~32767。
                End If
                Dim valueU As UShort = CUShort(value1)
                Dim valueArray() As Byte
                valueArray = RtuWriteHoldingRegister(rtuStation, FunctionCode, rtuStartAddress, valueU)
                txt_RtuFc06SendMsg.Text = DisplayValue(valueArray)
                RtuSerialPort.Write(valueArray, 0, valueArray.Length)
                Application.DoEvents()
                Threading.Thread.Sleep(150) '注意:小於100會導致讀取不到資料。
                Application.DoEvents()
                '=================================================================================================================
                If RtuSerialPort.BytesToRead >= 5 Then '送出讀取指令,收到至少5個bytes (回應讀取1bit = 5bytes)
                    ' Only the raw reply bytes are shown; they are not decoded.
                    Dim receiveBuffer(RtuSerialPort.BytesToRead) As Byte
                    RtuSerialPort.Read(receiveBuffer, 0, receiveBuffer.Length)
                    Txt_RtuFc06ReceiMsg.Text = DisplayReceiveValue(receiveBuffer)
                End If
            End If

            If RdBtn_MdRtuFc06_2wordDec.Checked = True Then '可使用標記到-32768~32767。
                value1 = NmrUD_MdRtuFc06SetValue2word.Text
                Dim Dec_low As UInt16, Dec_high As UInt16
                ' {0:X8} pads to 8 hex digits and shows negative values in two's complement. The
                ' first 4 digits are the high word and the last 4 the low word. 100000 gives
                ' 000186A0, so high = 1 and low = 34464. -2 gives FFFFFFFE, so high = 65535 and
                ' low = 65534.
                Txt_Hex_All.Text = Hex(value1)
                Txt_Hex_All_02.Text = String.Format("{0:X8}", (value1))
                Txt_hex_low.Text = Mid(Txt_Hex_All_02.Text, 5, 4)
                Txt_hex_high.Text = Mid(Txt_Hex_All_02.Text, 1, 4)
                ' Base-16 parsing of a 4-digit part always yields 0 to 65535, which fits the
                ' UInt16 variables Dec_low and Dec_high.
                Txt_Dec_low.Text = Convert.ToInt32(Txt_hex_low.Text, 16)
                Txt_Dec_high.Text = Convert.ToInt32(Txt_hex_high.Text, 16)
                Dec_low = Txt_Dec_low.Text
                Dec_high = Txt_Dec_high.Text

                Dim signedLow As Int16
                ' signedLow and signedHigh feed only the test boxes; the frame is built from Dec_low
                ' and Dec_high. x - 65536 maps 32768 to -32768 and 65535 to -1.
                If Txt_Dec_low.Text >= 32768 Then
                    signedLow = Txt_Dec_low.Text - 65536
                    Txt_Dec_low_test.Text = signedLow
                Else
                    signedLow = Txt_Dec_low.Text
                    Txt_Dec_low_test.Text = signedLow
                End If

                Dim signedHigh As Int16
                If Txt_Dec_high.Text >= 32768 Then
                    signedHigh = Txt_Dec_high.Text - 65536
                    Txt_Dec_high_test.Text = signedHigh
                Else
                    signedHigh = Txt_Dec_high.Text
                    Txt_Dec_high_test.Text = signedHigh
                End If

                '=================================================================================================================


                '---------------------------------------------------------------------------------------------------

                Dim valueArray() As Byte

                ' Station and address are taken from the NumericUpDown Value here, not from Text
                ' as in the other handlers.
                Dim byRtuStation As Byte = Convert.ToByte(Me.NmrUD_MdRtuFc06Station.Value)
                ' &H10 is function 16, preset multiple registers, used because the 32-bit value
                ' spans two registers.
                Dim RtuFunctionCode As Byte = &H10
                Dim multiStartAddress As UShort = Convert.ToUInt16(Me.NmrUD_MdRtuFc06Address.Value) 'writeaddress
                Dim multiAddrQty As Integer = 2 '寄存器數量
                Dim multiAddrBuff16(multiAddrQty - 1) As UShort
                ' Low word first: it goes to the start address and the high word to the next one.
                ' DataType.Word.ToByteArray turns both words into the data bytes passed to
                ' RtuPresetMultipleRegisters.
                multiAddrBuff16(0) = Dec_low '0
                multiAddrBuff16(1) = Dec_high '0
                Dim writeDataArray() As Byte = DataType.Word.ToByteArray(multiAddrBuff16)

                valueArray = RtuPresetMultipleRegisters(byRtuStation, RtuFunctionCode, multiStartAddress, writeDataArray)

                txt_RtuFc06SendMsg.Text = DisplayValue(valueArray)
                RtuSerialPort.Write(valueArray, 0, valueArray.Length)
                ' This branch waits without DoEvents, so the form neither repaints nor responds
                ' during the 150 ms.
                Threading.Thread.Sleep(150) '注意:小於100會導致讀取不到資料。
                '=================================================================================================================
                If RtuSerialPort.BytesToRead >= 5 Then '送出讀取指令,收到至少5個bytes (回應讀取1bit = 5bytes)
                    Dim receiveBuffer(RtuSerialPort.BytesToRead) As Byte
                    RtuSerialPort.Read(receiveBuffer, 0, receiveBuffer.Length)
                    Txt_RtuFc06ReceiMsg.Text = DisplayReceiveValue(receiveBuffer)
                End If
            End If


        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
    '=================================================================================================================================
    Private Sub CkBox_MdRtuFc03Active_CheckedChanged(sender As Object, e As EventArgs) Handles CkBox_MdRtuFc03Active.CheckedChanged
        ' Sampling seconds times 1000 gives the timer interval in milliseconds, e.g. 0.5 s gives
        ' 500. This runs on every change of the box, including unchecking.
        Timer_ModbusRTU_Fc03.Interval = Convert.ToInt32(NmrUD_MdRtuFc03SamplingSec.Value * 1000)  '1000 = 1秒

        If CkBox_MdRtuFc03Active.Checked = True Then
            CkBox_MdRtuFc03Active.BackColor = Color.Yellow
            CkBox_MdRtuFc03Log.Checked = False
            CkBox_MdRtuFc03Log.BackColor = Color.Silver
            ModbusRtu_FC03_Record_times = NmrUD_MdRtuFc03RecordTimes.Text
            ' The requested record count is capped at Active_time, and a larger entry is replaced
            ' in the box as well.
            If ModbusRtu_FC03_Record_times >= Active_time Then
                ModbusRtu_FC03_Record_times = Active_time
                NmrUD_MdRtuFc03RecordTimes.Text = Active_time
            End If
            ModbusRtu_FC03_Record_times_Currently = 0
            ' Counter reset and grid clear happen before the timer starts, so the first tick
            ' begins a fresh run.
            Call Btn_MdRtuFc03ClearDgv_Click(sender, e)
            Timer_ModbusRTU_Fc03.Enabled = True
        Else
            Timer_ModbusRTU_Fc03.Enabled = False  '關閉間隔1秒讀取功能
            CkBox_MdRtuFc03Active.BackColor = Color.Silver
        End If

    End Sub
    '=================================================================================================================================
    Private Sub Timer_ModbusRtu_Fc03_Tick(sender As Object, e As EventArgs) Handles Timer_ModbusRTU_Fc03.Tick
        '-------------------------------------------------------------------------------------------------------------------------------------
        If (CkBox_MdRtuFc03Log.Checked = True) Or (CkBox_MdRtuFc03Active.Checked = True) Then
            ' The timer keeps calling the read while the counter is below the limit. This handler
            ' does not advance ModbusRtu_FC03_Record_times_Currently itself.
            If ModbusRtu_FC03_Record_times_Currently < ModbusRtu_FC03_Record_times Then
                '-------------------------------------------------------------------------------
                Call Btn_MdRtuFc03Read_Click(sender, e)
                '-------------------------------------------------------------------------------
            Else
                ' At the limit, the timer stops and the log, active and auto-save boxes are all
                ' unchecked and greyed.
                Timer_ModbusRTU_Fc03.Enabled = False  '關閉間隔1秒讀取功能
                CkBox_MdRtuFc03Log.Checked = False
                CkBox_MdRtuFc03Log.BackColor = Color.Silver
                ' Unchecking Active raises its CheckedChanged handler, which disables the timer
                ' again and sets the same silver colour.
                CkBox_MdRtuFc03Active.Checked = False
                CkBox_MdRtuFc03Active.BackColor = Color.Silver
                CkBox_MdRtuFc03AutoSaveCsv.Checked = False
                CkBox_MdRtuFc03AutoSaveCsv.BackColor = Color.Silver
            End If
        End If
        '-------------------------------------------------------------------------------------------------------------------------------------
    End Sub

    '=================================================================================================================================
    Private Sub Btn_MdRtuFc03SaveCsv_Click(sender As Object, e As EventArgs) Handles Btn_MdRtuFc03SaveCsv.Click
        Try
            Dim FilePath As String
            Dim saveTime As DateTime = Now()
            ' The name is the current time as yyyyMMdd_HHmmss, prefixed with RTU_FC03_ and placed
            ' in the relative folder save\, which resolves against the process's current
            ' directory.
            FilePath = Format(saveTime, "yyyy") & Format(saveTime, "MM") & Format(saveTime, "dd") & "_" & Format(saveTime, "HH") & Format(saveTime, "mm") & Format(saveTime, "ss") & ".csv"
            FilePath = "RTU_FC03_" & FilePath
            FilePath = "save\" & FilePath
            Txt_MdRtuFc03SaveFileName.Text = FilePath
            '=================================================================================================================

            Dim OutPutText(Dgv_MdRtuFc03.Rows.Count) As String

            ' OutPutText has Rows.Count + 1 entries. Entry 0 is the header line: the top-left
            ' header cell followed by every column's HeaderText.
            OutPutText(0) = (Dgv_MdRtuFc03.TopLeftHeaderCell.Value & ",")
            '-------------------------------------------------------------------------------
            Dim k As Integer
            For k = 0 To Dgv_MdRtuFc03.Columns.Count - 1
                OutPutText(0) = OutPutText(0) & Dgv_MdRtuFc03.Columns(k).HeaderText & ","
            Next
            '------------------------------------------------
            Dim j As Integer
            ' Entry j holds grid row j - 1: its row header and then the cells of columns 0 to
            ' Count - 2. Grid rows 0 to Rows.Count - 2 are written, and the final entry stays
            ' Nothing.
            For j = 1 To (Dgv_MdRtuFc03.Rows.Count - 1)
                OutPutText(j) = ""
                OutPutText(j) = Dgv_MdRtuFc03.Rows(j - 1).HeaderCell.Value & ","

                ' Cell values are written as they are, each followed by a comma.
                For k = 0 To Dgv_MdRtuFc03.Columns.Count - 1 - 1
                    OutPutText(j) = OutPutText(j) & Dgv_MdRtuFc03(k, j - 1).Value & ","
                Next
            Next
            '-------------------------------------------------------------------------------
            '-------------------------------------------------------------------------------------------------------------------
            Dim strlog As String = ""
            ' A Nothing entry concatenates as an empty string, so it adds only a line break.
            For Each csvLine As String In OutPutText
                strlog += csvLine & vbNewLine
            Next
            ' The status box gets 存檔完成 only after SaveUtf8WithBom returns without throwing;
            ' otherwise the Catch shows the error and the box keeps the plain file name.
            SaveUtf8WithBom(FilePath, strlog)

            Txt_MdRtuFc03SaveFileName.Text = FilePath + "  存檔完成"
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    '=================================================================================================================================
End Class
