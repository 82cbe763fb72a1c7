Imports System.IO
Imports System.IO.Ports
Imports System.ComponentModel
Imports System.Threading

Partial Public Class Form_04_ModbusAscii01
    Inherits System.Windows.Forms.Form


    Private Sub Btn_MdAsciiFc03Read_Click(sender As Object, e As EventArgs) Handles Btn_MdAsciiFc03Read.Click

        ' These conversions run before the Try. The box contents must fit Byte and UShort.
        Dim station As Byte = CByte(NmrUD_MdAsciiFC03Station.Text)
        Dim functionCode As Byte = 3
        Dim Address As UShort = CUShort(NmrUD_MdAsciiFC03Address.Text)
        Dim numberOfPoints As UShort = CUShort(NmrUD_MdAsciiFC03Qty.Text)
        Try
            Dim message As String = AsciiReadHoldingRegister(station, functionCode, Address, numberOfPoints)
            ' This uppercases the lowercase hex digits from the frame builder, so the whole frame
            ' goes out in uppercase hex.
            message = message.ToUpper
            Txt_MdAsciiFc03SendMsg.Text = message
            AsciiSerialPort.Write(message)
            ' A fixed 150 ms wait on the UI thread gives the device time to answer, and a slower
            ' reply is missed on this call. DoEvents processes pending window messages before the
            ' port is checked.
            Thread.Sleep(150)
            Application.DoEvents()

            ' receive response----------------------------------------------------------------------------------------

            If AsciiSerialPort.BytesToRead >= 7 Then
                ' Reached only when at least 7 bytes are waiting. Otherwise no row is written and
                ' the counter is not advanced, so a timed poll retries on the next tick.
                Dim responseData As String
                ' ReadLine returns the text up to the port's NewLine and leaves the NewLine out,
                ' so with a CR LF trailer the string still ends in CR. It blocks until NewLine
                ' arrives or the read timeout throws, which the Catch reports.
                responseData = AsciiSerialPort.ReadLine    ' 讀到了 所有資料
                Txt_MdAsciiFc03ReceiveMsg.Text = responseData
                ' remove start / end 收到的資料, 去除前端 ":" & 後端的 0D, 0A 資料  Hex  
                Dim modbusFrameHex As String = responseData.Substring(1, responseData.Length - 2)
                ' Cutting the ':' and the final character leaves the LRC pair in place. Example:
                ' ":0103040001FFFFF9" plus CR gives "0103040001FFFFF9".
                Txt_MdAsciiFc03ReceiveMsg2.Text = modbusFrameHex
                ' convert hex to ascii 16 進位 轉成 Bytes 資料
                Dim receivedData() As Byte = ConvertHexToBytes(modbusFrameHex)
                CheckReply(receivedData, station, functionCode)
                ' Remove Modbus Layer
                Dim Data(receivedData(2) - 1) As Byte ' Modbus Aascii 這個格式判斷正確資料長度後少了一個( Checksum資料), 所以-1
                ' receivedData(2) is the byte count from the reply. VB array bounds are upper
                ' bounds, so Data(n - 1) holds exactly n bytes. Copying from index 3 skips
                ' station, function code and byte count and leaves out the LRC. Example: a
                ' 2-register reply has a count of 4, and Data gets bytes 3 to 6.
                Array.Copy(receivedData, 3, Data, 0, Data.Length)
                ' clear incoming data buffer
                AsciiSerialPort.DiscardInBuffer()
                '-----------16 bits Data Type-----------------------------------------------------------------               
                Dim data16bits() As UShort = DataType.Word.ToArray(Data)  ' 資料型態  Word(2Bytes)
                '------------------------------------------------------------------------------------------------------

                ' update the GUI
                Txt_MdAsciiFc03ResultMsg.Text = String.Empty                                       ' clear result message
                ' Only a parsed reply is counted. The tick handler compares this with the target
                ' to decide whether to keep polling.
                ModbusAscii_FC03_Record_times_Currently += 1
                Lbl_MdAsciiFc03RecordTimesCurrently.Text = "目前次數:　" & ModbusAscii_FC03_Record_times_Currently       ' 目前累積資料量 /筆數

                '-----------  dgv_ModbusAscii_FC03 & save csv (START)------------------------------------------------------------------------------------------------
                ' insert 到第一行
                Dgv_MdAsciiFc03.Visible = False                                                      ' Disable Dgv
                ' row_now is the reading number, and row is the grid row written. Row 0 is the
                ' address row, so data starts at row 1.
                Dim row_now As Integer = ModbusAscii_FC03_Record_times_Currently        ' 目前現在的資料量
                Dim row As Integer = 1                                                               ' 先將預設最低版(第1行) row = 1
                ' With Log off (Active mode) no row is added, and row 1 is overwritten on every
                ' reading.
                If CkBox_MdAsciiFc03Log.Checked = True Then
                    If RdBtn_MdAsciiFc03Up.Checked = True Then
                        row = 1                                                               '  Radio Button 勾選向上累加
                        ' In Up mode a new row goes in at index 1, just under the address row, so
                        ' the newest reading is on top.
                        Dgv_MdAsciiFc03.Rows.Insert(1, 1)                                           ' 向上增加 insert 到第一欄
                    End If
                    If RdBtn_MdAsciiFc03Down.Checked = True Then
                        ' In Down mode, reading n is written to grid row n because row 0 is the
                        ' address row. Add appends one more row at the end so the grid grows as
                        ' readings accumulate.
                        row = row_now                                                        ' Radio Button_Down 勾選 往下累加
                        Dgv_MdAsciiFc03.Rows.Add()                                                  ' 往下增加 Add  Row --- (已有DataGirdView 行數依序 add 上去)
                    End If
                End If
                ' Setting CurrentCell scrolls the grid to the row just written.
                Dgv_MdAsciiFc03.CurrentCell = Dgv_MdAsciiFc03(1, row)                                ' 鎖定到目前視窗上最後一row
                Dgv_MdAsciiFc03.Rows(row).HeaderCell.Value = Convert.ToString(row_now)              ' 把資料量筆數顯示在 row header
                '----------要做 依時間順序排列的 Date and Time 處理 ，純作為資料排列用 (Start
                Dgv_MdAsciiFc03(0, row).Value = Format(Now, "d") & "  "                                          ' Cell(0,n) 增加兩個空白用來判斷 日期 排序正確
                ' The milliseconds of the same moment follow the seconds, so 14:05:32 and 456 ms
                ' gives "14:05:32.456".
                Dim timeNow As DateTime = Now
                Dim milliseconds As String = timeNow.ToString("fff")                          ' 要再加上毫秒 3 位in Dgv_ AsciiFc03(1, row).Value ，排序才是正確的
                ' Format "T" is the culture's long time pattern. The leading apostrophe is part of
                ' the cell text and goes into the CSV as is.
                Dgv_MdAsciiFc03(1, row).Value = "'" & Format(timeNow, "T") & "." & milliseconds                ' Cell(1,n) 時間
                '----------要做 依時間順序排列的 Date and Time 處理 ，純作為資料排列用 (End
                Dim j As Integer = 0
                For Each value In data16bits '                                                        ' data16bits() 數列裡面的資料依序 一個一個存入到  Dgv_MdAsciiFc03.Rows
                    If j < numberOfPoints Then                                                          ' 不可以超過設定的讀資料數量
                        ' Register j goes to grid column j + 2, because columns 0 and 1 hold date
                        ' and time. Its address Address + j goes into the same column of row 0.
                        ' UShort plus Integer widens to Integer, so the address does not wrap past
                        ' 65535.
                        Txt_MdAsciiFc03ResultMsg.Text &= String.Format("{0}/ ", value)              ' put result values in message
                        ' The register is shown as signed 16-bit: 65534 becomes -2, and 32767
                        ' stays 32767.
                        If value > 32767 Then
                            Dgv_MdAsciiFc03(j + 2, row).Value = value - 65536                       ' convert to signed value
                        Else
                            Dgv_MdAsciiFc03(j + 2, row).Value = value
                        End If
                        ' 第一行 表示資料 Address (寫入所在地址 Table)
                        Dgv_MdAsciiFc03(j + 2, 0).Value = Address + j
                        j += 1                                                                  ' 一行一行寫入 (N++)
                    End If
                Next
                ' 空白的欄位補空白
                For i As Integer = numberOfPoints + 2 To 18
                    ' This blanks columns left over from an earlier reading with more registers.
                    ' The fixed bound 18 assumes the grid has at least 19 columns. With 17 or more
                    ' points the loop does not run.
                    Dgv_MdAsciiFc03(i, row).Value = ""
                Next
                '-----------  dgv_ModbusAscii_FC03  & save csv (END) ----------------------------------
            End If
            ' This runs whether or not a reply arrived, so the grid is always shown again.
            Dgv_MdAsciiFc03.Visible = True      ' Enable Dgv
            ' Save Dgv to csv File   
            If CkBox_MdAsciiFc03Log.Checked = True Then
                ' This is reached only in Log mode. With AutoSave on, the grid is saved before it
                ' is cleared. The counter reset lets the tick handler keep polling into a new
                ' file. With AutoSave off the counter stays at the target, and the next tick stops
                ' the timer.
                If (ModbusAscii_FC03_Record_times_Currently >= ModbusAscii_FC03_Record_times) Then
                    If CkBox_MdAsciiFc03AutoSaveCsv.Checked = True Then
                        ' Save Dgv to csv 檔案
                        Btn_MdAsciiFc03SaveCsv_Click(sender, e)
                        ' 將累積的數量歸零
                        ModbusAscii_FC03_Record_times_Currently = 0
                        ' 清除 數據記錄中心
                        Btn_MdAsciiFc03ClearDgv_Click(sender, e)
                    End If
                End If
            End If


        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' This rebuilds the grid layout. Row 0 holds addresses, columns 0 and 1 hold date and time,
    ''' and each later column is one register.
    ''' </summary>
    Private Sub Btn_MdAsciiFc03ClearDgv_Click(sender As Object, e As EventArgs) Handles Btn_MdAsciiFc03ClearDgv.Click

        Try

            ' Modify Ascii Dgv03
            ' 1. Disable Dgv
            Dgv_MdAsciiFc03.Visible = False
            ' 2. Clear Dgv03
            Dgv_MdAsciiFc03.Rows.Clear()
            Dgv_MdAsciiFc03.Enabled = True                       ' 可以更改(check)表單的數值 
            Dgv_MdAsciiFc03.ReadOnly = True                      ' 不可以 Add , Delete row
            Dgv_MdAsciiFc03.ClipboardCopyMode = DataGridViewClipboardCopyMode.Disable
            Dgv_MdAsciiFc03.RowCount = DataGridRow_show

            Dgv_MdAsciiFc03.ColumnCount = DataGridColumn_show
            Dgv_MdAsciiFc03.RowHeadersWidth = 140

            Dgv_MdAsciiFc03.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            Dgv_MdAsciiFc03.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells

            ' Assign TopLeftHeaderCell
            Dgv_MdAsciiFc03.TopLeftHeaderCell.Value = " Modbus Ascii"
            Dgv_MdAsciiFc03.Rows(0).HeaderCell.Value = "FunCtion 03"
            Dgv_MdAsciiFc03.Rows(0).HeaderCell.Style.BackColor = Color.Aqua
            ' Freezing column 1 also freezes column 0, so date and time stay visible. Freezing row
            ' 0 keeps the address row visible while scrolling.
            Dgv_MdAsciiFc03.Columns(1).Frozen = True
            Dgv_MdAsciiFc03.Rows(0).Frozen = True
            ' Assign grid column headers
            For i As Integer = 0 To DataGridColumn_show - 3
                ' Column i shows address start + (i - 2), matching the read loop's Address + j at
                ' column j + 2. Example: start 100 puts 100 in column 2 and 101 in column 3.
                If i >= 2 Then
                    ' assign Column header 修改第2行以後
                    Dgv_MdAsciiFc03.Columns(i).HeaderText = " Holding "
                    ' assign Row address  起始住址
                    Dgv_MdAsciiFc03(i, 0).Value = NmrUD_MdAsciiFC03Address.Value - 2 + i
                End If
                Dgv_MdAsciiFc03.Columns(i).SortMode = DataGridViewColumnSortMode.NotSortable           ' 不可以排列     
                ' top row color
                Dgv_MdAsciiFc03(i, 0).Style.BackColor = Color.Aqua
            Next
            ' Date and Time 
            Dgv_MdAsciiFc03(0, 0).Value = " Date  "
            Dgv_MdAsciiFc03(1, 0).Value = " Time  "
            ' 3. Enable Dgv
            Dgv_MdAsciiFc03.Visible = True
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
#Region "--ModbusAscii_FC05_06_15_16 Function Code & Data (START)"

    Private Sub Btn_AsciiFc06Write_Click(sender As Object, e As EventArgs) Handles Btn_MdAsciiFc06Write.Click

        Dim station As Byte = CByte(NmrUD_MdAsciiFc06Station.Text)
        Dim functionCode As Byte = 6
        Dim Address As UShort = CUShort(NmrUD_MdAsciiFc06Address.Text)
        Dim registerValue As UInt16
        Dim signedValue As Integer = CInt(NmrUD_MdAsciiFc06Value.Text)
        ' Negative entries are sent as 16-bit two's complement, so -1 becomes 65535 and is sent as
        ' FFFF.
        If signedValue < 0 Then signedValue += 65536 ' convert to unsigned value
        registerValue = CUShort(signedValue)

        Try
            Dim message As String = AsciiWriteSingleRegister(station, functionCode, Address, registerValue)

            message = message.ToUpper
            Txt_MdAsciiFc06SendMsg.Text = message
            AsciiSerialPort.Write(message)
            Thread.Sleep(150)
            Application.DoEvents()

            ' receive response----------------------------------------------------------------------------------------

            If AsciiSerialPort.BytesToRead >= 7 Then
                Dim responseData As String
                responseData = AsciiSerialPort.ReadLine    ' 讀到了 所有資料
                Txt_MdAsciiFc06ReceiveMsg.Text = responseData
                ' update the GUI
                Txt_MdAsciiFc06ResultMsg.Text = String.Empty                                       ' clear result message
            End If

        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
#End Region
#Region "ModbusAscii Function code & others ------"
    ''' <summary>
    ''' This builds the request for both FC03 and FC04, since both carry station, function code,
    ''' start address and register count. Value is the number of registers to read.
    ''' </summary>
    Private Function AsciiReadHoldingRegister(ByVal station As Byte, ByVal functionCode As Byte, ByVal Address As UShort, ByVal Value As UShort) As String
        '   Function code=FC 03/04, read multiple registers，組合 Ascii 資料
        Dim modbusFrame As String        ' 一組指令

        modbusFrame = String.Format("{0:X2}", station)            '-----------------------------  station  2 Bytes String 16 進位
        modbusFrame &= String.Format("{0:x2}", functionCode)      '-----------------------------  FC01-FC06   2 Bytes String 16 進位
        modbusFrame &= String.Format("{0:x4}", Address)       ' FC01- FC06   Mode_bus 起始住址 ；Starting Address =設定地址
        modbusFrame &= String.Format("{0:x4}", Value)             ' 4 Bytes String 16 進位     
        '------------------------------------------------------------------------------------------------------
        ' Calculate and append CheckSum (LRC) value
        ' 用Modbus Message 組好的Frame, ( Add LRC )
        Dim messageBytes() As Byte = ConvertHexToBytes(modbusFrame)
        Dim lrcValue As Byte = LRC(messageBytes)

        ' For station 1, FC 3, address 0 and quantity 10 this returns ":01030000000aF2" plus
        ' Trailer. The lowercase digits come from the x formats.
        Dim wrapperFrame As String = ":" & modbusFrame & lrcValue.ToString("X2") & Trailer   '  3A : ... LRC(2 chars)  + Trailer
        Return wrapperFrame
    End Function
    Private Function AsciiWriteSingleRegister(ByVal station As Byte, ByVal functionCode As Byte, ByVal Address As UShort, ByVal registerValue As UShort) As String
        '   Function code=FC 06, write single register，組合 Ascii 資料
        Dim modbusFrame As String        ' 一組指令

        modbusFrame = String.Format("{0:X2}", station)            '-----------------------------  station  2 Bytes String 16 進位
        modbusFrame &= String.Format("{0:x2}", functionCode)      '-----------------------------  FC01-FC06   2 Bytes String 16 進位
        modbusFrame &= String.Format("{0:x4}", Address)       ' FC01- FC06   Mode_bus 起始住址 ；Starting Address =設定地址
        modbusFrame &= String.Format("{0:x4}", registerValue)     ' 4 Bytes String 16 進位     
        '------------------------------------------------------------------------------------------------------

        Dim messageBytes() As Byte = ConvertHexToBytes(modbusFrame)
        Dim lrcValue As Byte = LRC(messageBytes)
        ' The layout is the same as the read request, but the last field is the register value.
        ' Example: station 1, address 1, value 3 gives ":010600010003F5".
        Return ":" & modbusFrame & lrcValue.ToString("X2") & Trailer   '  3A : ... LRC(2 chars)  + Trailer
    End Function
    'Additional function for Ascii 
    Private Function AsciiWriteSingleCoilON(ByVal station As Byte, ByVal functionCode As Byte, ByVal Address As UShort, ByVal NumberOfPoint As UShort) As String
        '   Function code=FC 05, write single coil ON，組合 Ascii 資料
        Dim modbusFrame As String        ' 一組指令

        modbusFrame = String.Format("{0:X2}", station)            '-----------------------------  station  2 Bytes String 16 進位
        modbusFrame &= String.Format("{0:x2}", functionCode)      '-----------------------------  FC01-FC06   2 Bytes String 16 進位
        modbusFrame &= String.Format("{0:x4}", Address)       ' FC01- FC06   Mode_bus 起始住址 ；Starting Address =設定地址
        ' A format item applied to a String is ignored, so the literal "FF00" is appended as the
        ' value field.
        modbusFrame &= String.Format("{0:x4}", "FF00")            ' 4 Bytes String 16 進位     
        '------------------------------------------------------------------------------------------------------

        Dim messageBytes() As Byte = ConvertHexToBytes(modbusFrame)
        Dim lrcValue As Byte = LRC(messageBytes)
        Return ":" & modbusFrame & lrcValue.ToString("X2") & Trailer   '  3A : ... LRC(2 chars)  + Trailer
    End Function
    Private Function AsciiWriteSingleCoilOFF(ByVal station As Byte, ByVal functionCode As Byte, ByVal Address As UShort, ByVal NumberOfPoint As UShort) As String
        '   Function code=FC 05, write single coil OFF，組合 Ascii 資料
        Dim modbusFrame As String        ' 一組指令

        modbusFrame = String.Format("{0:X2}", station)            '-----------------------------  station  2 Bytes String 16 進位
        modbusFrame &= String.Format("{0:x2}", functionCode)      '-----------------------------  FC01-FC06   2 Bytes String 16 進位
        modbusFrame &= String.Format("{0:x4}", Address)       ' FC01- FC06   Mode_bus 起始住址 ；Starting Address =設定地址
        ' As with ON, the literal "0000" is appended as is.
        modbusFrame &= String.Format("{0:x4}", "0000")            ' 4 Bytes String 16 進位     
        '------------------------------------------------------------------------------------------------------

        Dim messageBytes() As Byte = ConvertHexToBytes(modbusFrame)
        Dim lrcValue As Byte = LRC(messageBytes)
        Return ":" & modbusFrame & lrcValue.ToString("X2") & Trailer   '  3A : ... LRC(2 chars)  + Trailer
    End Function
    Private Function ConvertHexToBytes(ByVal hex As String) As Byte()
        ' The bound is Length \ 2 - 1, so an odd-length string drops its last character. "0103"
        ' gives {1, 3}, and an empty string gives an empty array. A non-hex pair makes
        ' Convert.ToByte throw FormatException.
        Dim bytes(hex.Length \ 2 - 1) As Byte
        If hex Is Nothing Then Throw New ArgumentNullException("Hex character count not even")
        For i As Integer = 0 To bytes.Length - 1
            bytes(i) = Convert.ToByte(hex.Substring(i * 2, 2), 16)
        Next
        Return bytes
    End Function


#End Region
#Region "Checksum function  & Control Modbus Do_Nothing)"

    ''' <summary>
    ''' Checks a decoded reply against its request: station, function code, the byte count in byte 2
    ''' and the LRC in the last byte. A reply that does not match empties the input buffer and throws.
    ''' </summary>
    Private Sub CheckReply(ByVal frame As Byte(), ByVal station As Byte, ByVal functionCode As Byte)
        If frame.Length < 4 OrElse frame(0) <> station OrElse frame(1) <> functionCode OrElse frame.Length <> frame(2) + 4 Then
            AsciiSerialPort.DiscardInBuffer()
            Throw New InvalidDataException("Modbus ASCII reply frame does not match the request")
        End If
        Dim frameBody(frame.Length - 2) As Byte
        Array.Copy(frame, frameBody, frameBody.Length)
        If LRC(frameBody) <> frame(frame.Length - 1) Then
            AsciiSerialPort.DiscardInBuffer()
            Throw New InvalidDataException("Modbus ASCII reply LRC does not match")
        End If
    End Sub

    ''' <summary>
    ''' Computes the Modbus ASCII LRC over the binary frame bytes (station through data), not over
    ''' the hex text. An empty array gives 0.
    ''' </summary>
    Private Function LRC(ByVal data As Byte()) As Byte
        Dim sum As Integer = 0

        If data Is Nothing Then Throw New ArgumentException("Parameter is null")

        For Each b As Byte In data
            sum = (sum + CInt(b))
        Next

        ' The LRC is the two's complement of the byte sum, kept to 8 bits. Example: bytes 01 03 00
        ' 00 00 0A sum to 14, 14 Xor 255 = 241, plus 1 = 242 (F2). The outer Mod 256 turns a sum
        ' of 0 into 0 rather than 256, which CByte would reject.
        Return CByte((((sum Mod 256) Xor 255) + 1) Mod 256)
    End Function

#End Region

    ''' <summary>
    ''' MouseDown fires before Click, so the boxes are empty while the blocking read runs.
    ''' Timer-driven reads call the Click handler directly and skip this clearing.
    ''' </summary>
    Private Sub Btn_AsciiFc03Read_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_MdAsciiFc03Read.MouseDown
        Txt_MdAsciiFc03SendMsg.Clear()
        Txt_MdAsciiFc03ReceiveMsg.Clear()
        Txt_MdAsciiFc03ResultMsg.Clear()
    End Sub

    Private Sub Btn_AsciiFc06Write_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_MdAsciiFc06Write.MouseDown
        Txt_MdAsciiFc06SendMsg.Clear()
        Txt_MdAsciiFc06ReceiveMsg.Clear()
        Txt_MdAsciiFc06ResultMsg.Clear()
    End Sub
    Private Sub Btn_MdAsciiFc03SaveCsv_Click(sender As Object, e As EventArgs) Handles Btn_MdAsciiFc03SaveCsv.Click
        Try
            ' 處理 存檔名 File Name
            Dim file_Name As String
            ' The name is local time to the second, yyyyMMdd_HHmmss, in a "save" folder relative
            ' to the current directory.
            file_Name = Format(Now, "yyyy") & Format(Now, "MM") & Format(Now, "dd") & "_" & Format(Now, "HH") & Format(Now, "mm") & Format(Now, "ss") & ".csv"
            file_Name = "Ascii_FC03_" & file_Name
            file_Name = "save\" & file_Name
            Txt_MdAsciiFc03SaveFileName.Text = file_Name               ' 顯示存檔名


            ' Create Array to add data 大小= 第一行名稱 Header + 資料總量
            Dim DgvDataNo(ModbusAscii_FC03_Record_times_Currently + 2 + 1) As String
            ' Array(0) 第一行 row 資料(string,用在後面存取 csv file)
            DgvDataNo(0) = Dgv_MdAsciiFc03.TopLeftHeaderCell.Value & ","  '  dgv the top left Header
            ' 以下【資料1】是第一行Column Header 名稱
            For i As Integer = 0 To Dgv_MdAsciiFc03.Columns.Count - 1
                DgvDataNo(0) &= Dgv_MdAsciiFc03.Columns(i).HeaderText & ","
            Next
            ' Array(n) row 資料(string
            For j As Integer = 1 To Dgv_MdAsciiFc03.Rows.Count - 1
                DgvDataNo(j) = ""
                ' Line j holds grid row j - 1, so the address row comes right after the column
                ' headers. Each line starts with the row header, which is the reading number.
                DgvDataNo(j) = Dgv_MdAsciiFc03.Rows(j - 1).HeaderCell.Value & ","                          ' 存入dgv header "1,"
                For i As Integer = 0 To Dgv_MdAsciiFc03.Columns.Count - 1 - 1
                    DgvDataNo(j) &= Dgv_MdAsciiFc03(i, j - 1).Value & ","
                Next
            Next
            ' Convert array to string
            Dim strDgvData As String = ""
            For Each Data As String In DgvDataNo
                ' vbNewLine is CR LF. Array entries never filled are Nothing and come out as empty
                ' lines.
                strDgvData &= Data & vbNewLine
            Next

            SaveUtf8WithBom(file_Name, strDgvData)
            Txt_MdAsciiFc03SaveFileName.Text = file_Name & "  存檔完成"
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub Timer_ModbusAscii_FC01_Tick(sender As Object, e As EventArgs) Handles Timer_ModbusAscii_FC01.Tick
        If CkBox_MdAsciiFc01Log.Checked = True Or CkBox_MdAsciiFc01Active.Checked = True Then
            If (ModbusAscii_FC01_Record_times_Currently < ModbusAscii_FC01_Record_times) Then
                Btn_MdAsciiFc01Read_Click(sender, e)
            Else
                Timer_ModbusAscii_FC01.Enabled = False       ' Disable Timer 

                CkBox_MdAsciiFc01Log.Checked = False
                CkBox_MdAsciiFc01Log.BackColor = Color.Silver                  ' CheckBox 顏色改變  Silver
                CkBox_MdAsciiFc01Active.Checked = False
                CkBox_MdAsciiFc01Active.BackColor = Color.Silver                  ' CheckBox 顏色改變  Silver

                CkBox_MdAsciiFc01AutoSaveCsv.Checked = False
                CkBox_MdAsciiFc01AutoSaveCsv.BackColor = Color.Silver                  ' CheckBox 顏色改變  Silver


            End If
        End If
    End Sub

    Private Sub Timer_ModbusAscii_Fc02_Tick(sender As Object, e As EventArgs) Handles Timer_ModbusAscii_Fc02.Tick
        If CkBox_MdAsciiFc02Log.Checked = True Or CkBox_MdAsciiFc02Active.Checked = True Then
            If (ModbusAscii_FC02_Record_times_Currently < ModbusAscii_FC02_Record_times) Then
                Btn_MdAsciiFc02Read_Click(sender, e)
            Else
                Timer_ModbusAscii_Fc02.Enabled = False       ' Disable Timer 

                CkBox_MdAsciiFc02Log.Checked = False
                CkBox_MdAsciiFc02Log.BackColor = Color.Silver                  ' CheckBox 顏色改變  Silver
                CkBox_MdAsciiFc02Active.Checked = False
                CkBox_MdAsciiFc02Active.BackColor = Color.Silver                  ' CheckBox 顏色改變  Silver


                CkBox_MdAsciiFc02AutoSaveCsv.Checked = False
                CkBox_MdAsciiFc02AutoSaveCsv.BackColor = Color.Silver                  ' CheckBox 顏色改變  Silver

            End If
        End If
    End Sub

    ''' <summary>
    ''' Polling continues while Log or Active is checked and fewer than the target readings are
    ''' counted. At the target the timer stops and the boxes are unchecked.
    ''' </summary>
    Private Sub Timer_ModbusAscii_Fc03_Tick(sender As Object, e As EventArgs) Handles Timer_ModbusAscii_Fc03.Tick
        If CkBox_MdAsciiFc03Log.Checked = True Or CkBox_MdAsciiFc03Active.Checked = True Then
            If (ModbusAscii_FC03_Record_times_Currently < ModbusAscii_FC03_Record_times) Then
                Btn_MdAsciiFc03Read_Click(sender, e)
            Else
                Timer_ModbusAscii_Fc03.Enabled = False       ' Disable Timer 

                ' Unchecking Log and Active also runs their CheckedChanged handlers, which disable
                ' the timer again and set Silver.
                CkBox_MdAsciiFc03Log.Checked = False
                CkBox_MdAsciiFc03Log.BackColor = Color.Silver                  ' CheckBox 顏色改變  Silver
                CkBox_MdAsciiFc03Active.Checked = False
                CkBox_MdAsciiFc03Active.BackColor = Color.Silver                  ' CheckBox 顏色改變  Silver


                CkBox_MdAsciiFc03AutoSaveCsv.Checked = False
                CkBox_MdAsciiFc03AutoSaveCsv.BackColor = Color.Silver                  ' CheckBox 顏色改變  Silver
            End If
        End If
    End Sub

    Private Sub Timer_ModbusAscii_FC04_Tick(sender As Object, e As EventArgs) Handles Timer_ModbusAscii_FC04.Tick
        If CkBox_MdAsciiFc04Log.Checked = True Or CkBox_MdAsciiFc04Active.Checked = True Then
            If (ModbusAscii_FC04_Record_times_Currently < ModbusAscii_FC04_Record_times) Then
                Btn_MdAsciiFc04Read_Click(sender, e)
            Else
                Timer_ModbusAscii_FC04.Enabled = False       ' Disable Timer 

                CkBox_MdAsciiFc04Log.Checked = False
                CkBox_MdAsciiFc04Log.BackColor = Color.Silver                  ' CheckBox 顏色改變  Silver
                CkBox_MdAsciiFc04Active.Checked = False
                CkBox_MdAsciiFc04Active.BackColor = Color.Silver                  ' CheckBox 顏色改變  Silver


                CkBox_MdAsciiFc04AutoSaveCsv.Checked = False
                CkBox_MdAsciiFc04AutoSaveCsv.BackColor = Color.Silver                  ' CheckBox 顏色改變  Silver

            End If
        End If
    End Sub

    Private Sub CkBox_MdAsciiFc03Active_CheckedChanged(sender As Object, e As EventArgs) Handles CkBox_MdAsciiFc03Active.CheckedChanged
        '-----------------------------------------------------------------------------------
        'Enable/Disable 
        '-----------------------------------------------------------------------------------------------------------------------
        Timer_ModbusAscii_Fc03.Interval = Convert.ToInt32(NmrUD_MdAsciiFc03SamplingSec.Value * 1000)
        ' Interval is set from seconds before the state check, so 0.5 gives 500 ms. A sampling
        ' value of 0 gives 0, and Timer rejects an Interval below 1 with an exception.
        If CkBox_MdAsciiFc03Active.Checked = True Then
            CkBox_MdAsciiFc03Active.BackColor = Color.Yellow                ' CheckBox 顏色改變  Yellow
            ' close log
            CkBox_MdAsciiFc03Log.Checked = False
            CkBox_MdAsciiFc03Log.BackColor = Color.Silver
            ' save record times 
            ModbusAscii_FC03_Record_times = NmrUD_MdAsciiFc03RecordTimes.Text          ' 設定的紀錄次數  (次數上限是 Active_time 定值) 
            ' define max record time =Active_time
            If (ModbusAscii_FC03_Record_times >= Active_time) Then
                ' The target is capped at Active_time, and the capped value is written back to the
                ' box.
                ModbusAscii_FC03_Record_times = Active_time
                NmrUD_MdAsciiFc03RecordTimes.Text = Active_time
            End If
            ' Reset and clear come before the timer starts, so the first reading lands in row 1 of
            ' an empty grid.
            ModbusAscii_FC03_Record_times_Currently = 0                  ' Start clock from Zero !
            Btn_MdAsciiFc03ClearDgv_Click(sender, e)                                     ' 清除dgv
            ' This must stay after the Log uncheck above. That uncheck runs the Log handler, whose
            ' Else branch disables the timer.
            Timer_ModbusAscii_Fc03.Enabled = True
        Else
            Timer_ModbusAscii_Fc03.Enabled = False
            CkBox_MdAsciiFc03Active.BackColor = Color.Silver                 ' CheckBox 顏色改變 Silver
        End If
    End Sub

    Private Sub CkBox_MdAsciiFc03Log_CheckedChanged(sender As Object, e As EventArgs) Handles CkBox_MdAsciiFc03Log.CheckedChanged
        '-----------------------------------------------------------------------------------
        'Enable/Disable 
        '-----------------------------------------------------------------------------------------------------------------------
        Timer_ModbusAscii_Fc03.Interval = Convert.ToInt32(NmrUD_MdAsciiFc03SamplingSec.Value * 1000)
        If CkBox_MdAsciiFc03Log.Checked = True Then
            CkBox_MdAsciiFc03Log.BackColor = Color.Yellow                ' CheckBox 顏色改變  Yellow
            ' close active
            CkBox_MdAsciiFc03Active.Checked = False
            CkBox_MdAsciiFc03Active.BackColor = Color.Silver
            ' save record times 
            ModbusAscii_FC03_Record_times = NmrUD_MdAsciiFc03RecordTimes.Text          ' 設定的紀錄次數  (次數上限是 Log_time)
            ' define max record time =Log_time
            If (ModbusAscii_FC03_Record_times >= Log_time) Then
                ' The target is capped at Log_time, and the capped value is written back to the
                ' box.
                ModbusAscii_FC03_Record_times = Log_time
                NmrUD_MdAsciiFc03RecordTimes.Text = Log_time
            End If
            ModbusAscii_FC03_Record_times_Currently = 0                  ' Start clock from Zero !
            Btn_MdAsciiFc03ClearDgv_Click(sender, e)                                     ' 清除dgv
            ' This must stay after the Active uncheck above. That uncheck runs the Active handler,
            ' whose Else branch disables the timer.
            Timer_ModbusAscii_Fc03.Enabled = True

        Else
            Timer_ModbusAscii_Fc03.Enabled = False
            CkBox_MdAsciiFc03Log.BackColor = Color.Silver                 ' CheckBox 顏色改變 Silver

        End If
    End Sub

    Private Sub CkBox_MdAsciiFc03AutoSaveCsv_CheckedChanged(sender As Object, e As EventArgs) Handles CkBox_MdAsciiFc03AutoSaveCsv.CheckedChanged
        If CkBox_MdAsciiFc03AutoSaveCsv.Checked = True Then
            CkBox_MdAsciiFc03AutoSaveCsv.BackColor = Color.Yellow
        Else
            CkBox_MdAsciiFc03AutoSaveCsv.BackColor = Color.Silver
        End If
    End Sub

    ''' <summary>
    ''' The flow is the same as the FC03 read, with function code 4 and the FC04 grid, counter and
    ''' checkboxes.
    ''' </summary>
    Private Sub Btn_MdAsciiFc04Read_Click(sender As Object, e As EventArgs) Handles Btn_MdAsciiFc04Read.Click

        Dim station As Byte = CByte(NmrUD_MdAsciiFc04Station.Text)
        Dim functionCode As Byte = 4
        Dim Address As UShort = CUShort(NmrUD_MdAsciiFc04Address.Text)
        Dim numberOfPoints As UShort = CUShort(NmrUD_MdAsciiFc04Qty.Text)
        Try
            Dim message As String = AsciiReadHoldingRegister(station, functionCode, Address, numberOfPoints)
            message = message.ToUpper
            Txt_MdAsciiFc04SendMSg.Text = message
            AsciiSerialPort.Write(message)
            Thread.Sleep(150)
            Application.DoEvents()

            ' receive response----------------------------------------------------------------------------------------

            If AsciiSerialPort.BytesToRead >= 7 Then
                Dim responseData As String
                responseData = AsciiSerialPort.ReadLine    ' 讀到了 所有資料
                Txt_MdAsciiFc04ReceiveMsg.Text = responseData
                ' remove start / end 收到的資料, 去除前端 ":" & 後端的 0D, 0A 資料  Hex  
                Dim modbusFrameHex As String = responseData.Substring(1, responseData.Length - 2)
                ' convert hex to ascii 16 進位 轉成 Bytes 資料
                Dim receivedData() As Byte = ConvertHexToBytes(modbusFrameHex)
                CheckReply(receivedData, station, functionCode)
                ' Remove Modbus Layer
                Dim Data(receivedData(2) - 1) As Byte ' Modbus Aascii 這個格式判斷正確資料長度後少了一個( Checksum資料), 所以-1
                ' As in FC03, the byte count at index 2 sizes Data, and the copy skips the three
                ' header bytes and the LRC.
                Array.Copy(receivedData, 3, Data, 0, Data.Length)
                ' clear incoming data buffer
                AsciiSerialPort.DiscardInBuffer()
                '-----------16 bits Data Type-----------------------------------------------------------------               
                Dim data16bits() As UShort = DataType.Word.ToArray(Data)  ' 資料型態  Word(2Bytes)
                '------------------------------------------------------------------------------------------------------

                ' update the GUI
                Txt_MdAsciiFc04ResultMsg.Text = String.Empty                                       ' clear result message
                ModbusAscii_FC04_Record_times_Currently += 1
                Lbl_MdAsciiFc04RecordTimesCurrently.Text = "目前次數:　" & ModbusAscii_FC04_Record_times_Currently       ' 目前累積資料量 /筆數

                '-----------  dgv_ModbusAscii_FC04 & save csv (START)------------------------------------------------------------------------------------------------
                ' insert 到第一行
                Dgv_MdAsciiFc04.Visible = False                                                      ' Disable Dgv
                Dim row_now As Integer = ModbusAscii_FC04_Record_times_Currently        ' 目前現在的資料量
                Dim row As Integer = 1                                                               ' 先將預設最低版(第1行) row = 1
                If CkBox_MdAsciiFc04Log.Checked = True Then
                    If RdBtn_MdAsciiFc04Up.Checked = True Then
                        row = 1                                                               '  Radio Button 勾選向上累加
                        Dgv_MdAsciiFc04.Rows.Insert(1, 1)                                           ' 向上增加 insert 到第一欄
                    End If
                    If RdBtn_MdAsciiFc04Down.Checked = True Then
                        row = row_now                                                        ' Radio Button_Down 勾選 往下累加
                        Dgv_MdAsciiFc04.Rows.Add()                                                  ' 往下增加 Add  Row --- (已有DataGirdView 行數依序 add 上去)
                    End If
                End If
                Dgv_MdAsciiFc04.CurrentCell = Dgv_MdAsciiFc04(1, row)                                ' 鎖定到目前視窗上最後一row
                Dgv_MdAsciiFc04.Rows(row).HeaderCell.Value = Convert.ToString(row_now)              ' 把資料量筆數顯示在 row header
                '----------要做 依時間順序排列的 Date and Time 處理 ，純作為資料排列用 (Start
                Dgv_MdAsciiFc04(0, row).Value = Format(Now, "d") & "  "                                          ' Cell(0,n) 增加兩個空白用來判斷 日期 排序正確
                Dim timeNow As DateTime = Now
                Dim milliseconds As String = timeNow.ToString("fff")                          ' 要再加上毫秒 3 位in Dgv_ AsciiFc04(1, row).Value ，排序才是正確的
                Dgv_MdAsciiFc04(1, row).Value = "'" & Format(timeNow, "T") & "." & milliseconds                ' Cell(1,n) 時間
                '----------要做 依時間順序排列的 Date and Time 處理 ，純作為資料排列用 (End
                Dim j As Integer = 0
                For Each value In data16bits '                                                        ' data16bits() 數列裡面的資料依序 一個一個存入到  Dgv_MdAsciiFc04.Rows
                    If j < numberOfPoints Then                                                          ' 不可以超過設定的讀資料數量
                        Txt_MdAsciiFc04ResultMsg.Text &= String.Format("{0}/ ", value)              ' put result values in message
                        If value > 32767 Then
                            Dgv_MdAsciiFc04(j + 2, row).Value = value - 65536                       ' convert to signed value
                        Else
                            Dgv_MdAsciiFc04(j + 2, row).Value = value
                        End If
                        ' 第一行 表示資料 Address (寫入所在地址 Table)
                        Dgv_MdAsciiFc04(j + 2, 0).Value = Address + j

                        j += 1                                                                  ' 一行一行寫入 (N++)
                    End If
                Next
                ' 空白的欄位補空白
                For i As Integer = numberOfPoints + 2 To 18
                    Dgv_MdAsciiFc04(i, row).Value = ""
                Next
                '-----------  dgv_ModbusAscii_FC04  & save csv (END) ----------------------------------
            End If
            Dgv_MdAsciiFc04.Visible = True      ' Enable Dgv
            ' Save Dgv to csv File   
            If CkBox_MdAsciiFc04Log.Checked = True Then
                If (ModbusAscii_FC04_Record_times_Currently >= ModbusAscii_FC04_Record_times) Then
                    If CkBox_MdAsciiFc04AutoSaveCsv.Checked = True Then
                        ' Save Dgv to csv 檔案
                        Btn_MdAsciiFc04SaveCsv_Click(sender, e)
                        ' 將累積的數量歸零
                        ModbusAscii_FC04_Record_times_Currently = 0
                        ' 清除 數據記錄中心
                        Btn_MdAsciiFc04ClearDgv_Click(sender, e)
                    End If
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
