Imports System.IO
Imports System.IO.Ports 'RS232 communication
Imports System.Threading

Partial Public Class Form_03_ModbusRtu01
    Inherits Form

    Private Sub Btn_MdRtuFc16ClearDgv_Click(sender As Object, e As EventArgs) Handles Btn_MdRtuFc16ClearDgv.Click
        Try
            Dgv_MdRtuFc16.Visible = False
            Dgv_MdRtuFc16.Rows.Clear()

            Dgv_MdRtuFc16.ClipboardCopyMode = DataGridViewClipboardCopyMode.Disable
            Dgv_MdRtuFc16.RowCount = DataGridRow_show
            Dgv_MdRtuFc16.ColumnCount = DataGridColumn_show
            Dgv_MdRtuFc16.RowHeadersWidth = 140
            Dgv_MdRtuFc16.Enabled = True
            Dgv_MdRtuFc16.Rows(0).ReadOnly = True
            ' Row 0 holds addresses and row 2 is display only. Only row 1, the set values, is
            ' editable.
            Dgv_MdRtuFc16.Rows(2).ReadOnly = True
            Dgv_MdRtuFc16.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            Dgv_MdRtuFc16.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
            Dgv_MdRtuFc16.TopLeftHeaderCell.Value = " Modbus RTU "
            Dgv_MdRtuFc16.Rows(0).HeaderCell.Value = "FunCtion 16"
            Dgv_MdRtuFc16.Rows(1).HeaderCell.Value = " Set Value "
            Dgv_MdRtuFc16.Rows(0).HeaderCell.Style.BackColor = Color.Aqua
            Dgv_MdRtuFc16.Columns(1).Frozen = True
            Dgv_MdRtuFc16.Rows(0).Frozen = True

            ModbusRtu_FC16_Record_times_Currently = 0
            Lbl_MdRtuFc16RecordTimesCurrently.Text = "目前次數:　"

            For i As Integer = 0 To DataGridColumn_show - 3
                If i >= 2 Then
                    Dgv_MdRtuFc16.Columns(i).HeaderText = " Holding "
                    Dgv_MdRtuFc16(i, 1).Value = i - 2
                    ' Column 2 shows the start address, and each later column adds one.
                    Dgv_MdRtuFc16(i, 0).Value = NmrUD_MdRtuFc16Address.Value - 2 + i
                End If
                Dgv_MdRtuFc16.Columns(i).SortMode = DataGridViewColumnSortMode.NotSortable
                Dgv_MdRtuFc16(i, 0).Style.BackColor = Color.Aqua
            Next

            Dgv_MdRtuFc16(0, 0).Value = "     Date     "
            Dgv_MdRtuFc16(1, 0).Value = "     Time     "
            Dgv_MdRtuFc16.Visible = True

        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error",
                           MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub NmrUD_MdRtuFc16Address_ValueChanged(sender As Object, e As EventArgs) Handles NmrUD_MdRtuFc16Address.ValueChanged
        For i As Integer = 0 To CInt(NmrUD_MdRtuFc16Qty.Value - 1)
            ' Addresses are written from column 2 onward, so Qty + 2 must not exceed the grid's
            ' column count. This also runs when a loaded file sets the address.
            Dgv_MdRtuFc16(i + 2, 0).Value = (NmrUD_MdRtuFc16Address.Value + i)
        Next

        NmrUD_MdRtuFc16AddressHex.Value = NmrUD_MdRtuFc16Address.Value

    End Sub

    Private Sub Btn_MdRtuFc16Write_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_MdRtuFc16Write.MouseDown
        Txt_RtuFc16SendMsg.Clear()
        Txt_RtuFc16ReceiMsg.Clear()
        Dgv_MdRtuFc16(0, 1).Value = ""
        Dgv_MdRtuFc16(1, 1).Value = ""

    End Sub

    Private Sub Btn_MdRtuFc16ReadFile_Click(sender As Object, e As EventArgs) Handles Btn_MdRtuFc16ReadFile.Click
        Try

            Dim Temp() As String
            Dim Temp00() As String
            Dim Temp01() As String
            Dim Temp02() As String

            ' The file is split on CR only, so each later line keeps its leading LF in field 0.
            ' Field 0 is the row-header column, which the loop skips through the i + 1 offset.
            Temp = Reader(Txt_MdRtuFc16ReadFile.Text).Split(vbCr)
            Temp00 = Temp(0).Split(",")
            Temp01 = Temp(1).Split(",")
            Temp02 = Temp(2).Split(",")

            ' Each saved line ends with a comma, which gives an empty last field, and field 0 is
            ' the row header. This leaves Length - 2 as the last grid column. For example, "Set
            ' Value,a,b," splits into 4 fields and fills columns 0 and 1.
            For i As Integer = 0 To Temp02.Length - 2
                Dgv_MdRtuFc16.Columns(i).HeaderText = Temp00(i + 1)
                Dgv_MdRtuFc16(i, 0).Value = Temp01(i + 1)
                Dgv_MdRtuFc16(i, 1).Value = Temp02(i + 1)
            Next
            ' Field 3 is column 2, the first register address. Setting it raises ValueChanged,
            ' which rewrites the address row from the Qty box, so the file's own address row is
            ' replaced. Non-numeric text throws and is reported.
            NmrUD_MdRtuFc16Address.Value = Temp01(3)


        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error",
                           MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the whole file as one string. A missing path throws, and the caller reports it.
    ''' </summary>
    Function Reader(path As String) As String

        Dim data As System.IO.StreamReader '宣告
        data = New System.IO.StreamReader(path) '讀取整個檔案
        Reader = data.ReadToEnd  '將檔案內容輸出
        data.Close() '關閉資料流
    End Function

    ''' <summary>
    ''' Adds comma-separated integers, so "1,2,3" gives 6. An empty field, including one left by a
    ''' trailing comma, makes Integer.Parse throw, and so does a sum past Integer range.
    ''' </summary>
    Function Calculate(st As String) As Integer

        Dim Array() As String
        Dim sum As Integer

        Array = st.Split(",")
        sum = Integer.Parse(Array(0))

        For i = 1 To Array.Length - 1
            sum += Integer.Parse(Array(i))
        Next

        Return sum
    End Function

    Private Sub Btn_MdRtuFc16SaveCsv_Click(sender As Object, e As EventArgs) Handles Btn_MdRtuFc16SaveCsv.Click
        Try
            ' The name has no folder, so the file lands in the current working directory. Two
            ' saves within the same second overwrite each other, since FileMode.Create replaces
            ' the file.
            Dim saveTime As DateTime = Now()
            Dim Temp As String = Format(saveTime, "yyyy") & Format(saveTime, "MM") & Format(saveTime, "dd") & "_" & Format(saveTime, "HH") & Format(saveTime, "mm") & Format(saveTime, "ss") & ".csv"
            Temp = "RTU_FC16_" & Temp
            Txt_MdRtuFc16SaveFileName.Text = Temp
            Dim ary(ModbusRtu_FC16_Record_times_Currently + 3) As String
            Dim SaveString As String

            ary(0) = Dgv_MdRtuFc16.TopLeftHeaderCell.Value & ","
            For i As Integer = 0 To (Dgv_MdRtuFc16.Columns.Count - 1)
                ary(0) = ary(0) & Dgv_MdRtuFc16.Columns(i).HeaderText & ","
            Next

            For y As Integer = 1 To (Dgv_MdRtuFc16.Rows.Count - 1)
                ary(y) = ""
                ary(y) = Dgv_MdRtuFc16.Rows(y - 1).HeaderCell.Value & ","
                For i As Integer = 0 To (Dgv_MdRtuFc16.Columns.Count - 1 - 1)
                    ary(y) = ary(y) & Dgv_MdRtuFc16(i, y - 1).Value & ","
                Next
            Next
            SaveString = ""
            For Each item In ary
                SaveString = SaveString & (item & vbCrLf)
            Next
            SaveUtf8WithBom(Temp, SaveString)

            Txt_MdRtuFc16SaveFileName.Text = Temp & "     存檔完成"

        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error",
                           MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    '需要同时写入多个线圈,功能码0X0F
    Private Function RtuForceMultiplecoils(ByVal station As Byte, ByVal functionCode As Byte, ByVal Address As UInt16, ByVal Qty As UInt16, ByVal values As Byte()) As Byte()
        Dim length As UInt16 = Qty
        ' The bound is the last index, so the frame holds 9 + n bytes: station, function, address
        ' (2), quantity (2), byte count, n value bytes and CRC (2). For 10 coils, n = 2 and the
        ' frame is 11 bytes.
        Dim msg_ As Byte() = New Byte(5 + 1 + values.Length + 2) {} ''起始位1 + 站号1 + 功能码1 + 地址2+5(起始位+站号+功能码+地址2) //值长度1+value字节数组长度+ 校验码2
        msg_(0) = station '站号
        msg_(1) = functionCode '功能码
        ' Address and quantity are sent high byte first. For example, address 300 goes out as 1
        ' then 44.
        msg_(2) = CByte(Address \ 256) '地址高位
        msg_(3) = CByte(Address Mod 256) '地址低位
        msg_(4) = CByte(length \ 256) '值长度高位
        msg_(5) = CByte(length Mod 256) '值长度低位
        ' CByte throws once more than 255 value bytes are passed, so the count always fits in one
        ' byte.
        msg_(6) = CByte(values.Length) '字节数
        Array.Copy(values, 0, msg_, 7, values.Length) '值长度之后的字节数组填充到帧长度之后
        Dim crc As Byte() = Me.CRC(msg_)
        ' The last two slots were left for the CRC, and crc(0) is sent before crc(1).
        msg_(msg_.Length - 2) = crc(0)
        msg_(msg_.Length - 1) = crc(1)

        Return msg_
    End Function

    Private Sub Btn_MdRtuFc15Write_Click(sender As Object, e As EventArgs) Handles Btn_MdRtuFc15Write.Click

        Try

            ' Convert.ToByte throws for a station above 255, and the error is shown instead of
            ' sending.
            Dim station As Byte = Convert.ToByte(NmrUD_MdRtuFc15Station.Value)
            Dim functionCode As Byte = 15
            Dim Address As UInt16 = Convert.ToUInt16(NmrUD_MdRtuFc15Address.Value)
            Dim Qty As Integer = Convert.ToInt32(NmrUD_MdRtuFc15Qty.Value)
            Dim i, Row_ As Integer
            Dim Coils_Bit_Length As Integer = 0 ''値Byte数
            ' The bound is Qty - 1, so Coils holds exactly Qty entries, and Qty = 0 gives an empty
            ' array.
            Dim Coils As Boolean() = New Boolean(Convert.ToInt32(NmrUD_MdRtuFc15Qty.Value - 1)) {}
            ' Coils are packed eight per byte, so a remainder needs one more byte. The result is
            ' then lowered by one because a VB array bound is the last index. For Qty = 10: 10 \ 8
            ' = 1, plus 1 for the remainder, gives 2 bytes; minus 1 gives New Byte(1).
            Coils_Bit_Length = CInt(NmrUD_MdRtuFc15Qty.Value \ 8)
            If (NmrUD_MdRtuFc15Qty.Value Mod 8 >= 1) Then Coils_Bit_Length += 1 '有餘數
            Coils_Bit_Length = Coils_Bit_Length - 1 '//Byte數量 (0~7=1) (8~15=2) (16~23=3)....

            For i = 0 To Convert.ToInt32(NmrUD_MdRtuFc15Qty.Value - 1)
                ' Only the exact text "ON" counts as set. Empty, lower-case or any other text is
                ' sent as off, and the cell is rewritten to "OFF".
                If (Dgv_MdRtuFc15(i + 2, 1).Value = "ON") Then
                    Coils(i) = True
                    Dgv_MdRtuFc15(i + 2, 1).Style.BackColor = System.Drawing.Color.Yellow
                Else
                    Coils(i) = False
                    Dgv_MdRtuFc15(i + 2, 1).Style.BackColor = System.Drawing.Color.Silver
                    Dgv_MdRtuFc15(i + 2, 1).Value = "OFF"
                End If
            Next
            Dim value As Byte() = New Byte(Coils_Bit_Length) {} ''byte數
            Dim bit As Byte = 0 '需要同时设置线圈起始值(位)
            Row_ = 0

            ''Coils 0=第一个值....
            For Each b As Boolean In Coils
                If (b) Then
                    ' Coil i goes to byte i \ 8, bit i Mod 8, starting at the least significant
                    ' bit. For example, coil 9 sets bit 1 of byte 1.
                    value(Row_) = value(Row_) Or CByte(1 << bit)
                End If
                bit += 1

                If (bit >= 8) Then
                    bit = 0
                    Row_ += 1
                End If
            Next
            Dim msg_ As Byte() = RtuForceMultiplecoils(station, functionCode, Address, CUShort(Qty), value)
            '''多线圈，发送数据需要将线圈值由整园转为byte数组
            Txt_RtuFc15SendMsg.Text = DisplayValue(msg_)
            Me.RtuSerialPort.Write(msg_, 0, msg_.Length) '发送帧
            Application.DoEvents() '继续执行后续代码
            ' Any reply is read only after a fixed 150 ms wait. The DoEvents calls let the sent
            ' frame show before the UI blocks. If fewer than 5 bytes have arrived by then, the
            ' receive box stays empty.
            System.Threading.Thread.Sleep(150)
            Application.DoEvents() '立即执行上部代码后，继续执行后续代码
            If (RtuSerialPort.BytesToRead >= 5) Then '//收到的返回帧为5个字节
                Dim returnmsg_ As Byte() = New Byte(RtuSerialPort.BytesToRead) {}
                RtuSerialPort.Read(returnmsg_, 0, returnmsg_.Length)
                Txt_RtuFc15ReceiMsg.Text = DisplayReceiveValue(returnmsg_)
            End If

            Dgv_MdRtuFc15(0, 1).Value = Format(Now(), "d") & "  "
            Dim rowTime As DateTime = Now()
            Dim strMillisecond As String = rowTime.ToString("fff")

            ' The millisecond part is taken from the same moment as the shown time, always as 3
            ' digits.

            Dgv_MdRtuFc15(1, 1).Value = "'" & Format(rowTime, "T") & "." & strMillisecond

            ' Columns past the written coils, up to 97, are reset so earlier values don't look
            ' current. Column 97 is the last one the clear routine fills.
            For Row_ = Qty + 2 To 97
                Dgv_MdRtuFc15(Row_, 1).Value = ""
                Dgv_MdRtuFc15(Row_, 1).Style.BackColor = Color.Empty
            Next

            Dgv_MdRtuFc15.CurrentCell = Dgv_MdRtuFc15(1, 1)

        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error",
                           MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub


    Private Sub Btn_MdRtuFc15ClearDgv_Click(sender As Object, e As EventArgs) Handles Btn_MdRtuFc15ClearDgv.Click
        Try

            Dgv_MdRtuFc15.Visible = False
            Dgv_MdRtuFc15.Rows.Clear()

            Dgv_MdRtuFc15.ClipboardCopyMode = DataGridViewClipboardCopyMode.Disable
            Dgv_MdRtuFc15.ColumnCount = 100
            Dgv_MdRtuFc15.RowCount = DataGridRow_show
            Dgv_MdRtuFc15.Enabled = True
            Dgv_MdRtuFc15.Rows(0).ReadOnly = True
            Dgv_MdRtuFc15.Rows(2).ReadOnly = True
            Dgv_MdRtuFc15.RowHeadersWidth = 140
            Dgv_MdRtuFc15.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            Dgv_MdRtuFc15.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells

            Dgv_MdRtuFc15.TopLeftHeaderCell.Value = " Modbus RTU "
            Dgv_MdRtuFc15.Rows(0).HeaderCell.Value = "FunCtion 15"
            Dgv_MdRtuFc15.Rows(1).HeaderCell.Value = " Set Value "
            Dgv_MdRtuFc15.Rows(0).HeaderCell.Style.BackColor = Color.Aqua
            Dgv_MdRtuFc15.Columns(1).Frozen = True
            Dgv_MdRtuFc15.Rows(0).Frozen = True


            ModbusRtu_FC15_Record_times_Currently = 0
            Lbl_MdRtuFc15RecordTimesCurrently.Text = "目前次數:　"

            For i As Integer = 0 To 97
                If i >= 2 Then
                    Dgv_MdRtuFc15.Columns(i).HeaderText = " Coil "
                    Dgv_MdRtuFc15(i, 1).Value = "OFF"
                    ' Column 2 shows the start coil address, and each later column adds one.
                    Dgv_MdRtuFc15(i, 0).Value = NmrUD_MdRtuFc15Address.Value - 2 + i
                End If
                Dgv_MdRtuFc15.Columns(i).SortMode = DataGridViewColumnSortMode.NotSortable
                Dgv_MdRtuFc15(i, 0).Style.BackColor = Color.Aqua
            Next

            Dgv_MdRtuFc15(0, 0).Value = "     Date     "
            Dgv_MdRtuFc15(1, 0).Value = "     Time     "
            Dgv_MdRtuFc15.Visible = True


        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error",
                           MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Btn_MdRtuFc15ReadFile_Click(sender As Object, e As EventArgs) Handles Btn_MdRtuFc15ReadFile.Click
        Try

            Dim Temp() As String
            Dim Temp00() As String
            Dim Temp01() As String
            Dim Temp02() As String

            Temp = Reader(Txt_MdRtuFc15ReadFile.Text).Split(vbCr)
            Temp00 = Temp(0).Split(",") ''函数名称
            Temp01 = Temp(1).Split(",") ''db位置
            Temp02 = Temp(2).Split(",") ''值
            Dgv_MdRtuFc15.DataSource = Nothing   ''      執行導入前，先清除Datagridview的欄位

            For i As Integer = 0 To Temp02.Length - 2
                Dgv_MdRtuFc15.Columns(i).HeaderText = Temp00(i + 1)
                Dgv_MdRtuFc15(i, 0).Value = Temp01(i + 1)
                Dgv_MdRtuFc15(i, 1).Value = Temp02(i + 1)

                ' Only "ON" is highlighted; every other value gets the default background.
                If Temp02(i + 1) = "ON" Then
                    Dgv_MdRtuFc15(i, 1).Style.BackColor = Color.Yellow
                Else
                    Dgv_MdRtuFc15(i, 1).Style.BackColor = Color.Empty
                End If

            Next


            ' Field 3 is column 2, the first coil address. Setting it raises ValueChanged, which
            ' rebuilds the address row from the Qty box.
            NmrUD_MdRtuFc15Address.Value = Temp01(3)

        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error",
                           MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Btn_MdRtuFc15SaveCsv_Click(sender As Object, e As EventArgs) Handles Btn_MdRtuFc15SaveCsv.Click
        Try
            Dim saveTime As DateTime = Now()
            Dim Temp As String = Format(saveTime, "yyyy") & Format(saveTime, "MM") & Format(saveTime, "dd") & "_" & Format(saveTime, "HH") & Format(saveTime, "mm") & Format(saveTime, "ss") & ".csv"

            Temp = "RTU_FC15_" & Temp
            Txt_MdRtuFc15SaveFileName.Text = Temp
            Dim ary(ModbusRtu_FC15_Record_times_Currently + 3) As String
            Dim SaveString As String

            ary(0) = Dgv_MdRtuFc15.TopLeftHeaderCell.Value & ","
            For i As Integer = 0 To (Dgv_MdRtuFc15.Columns.Count - 1)
                ary(0) = ary(0) & Dgv_MdRtuFc15.Columns(i).HeaderText & ","
            Next

            For y As Integer = 1 To (Dgv_MdRtuFc15.Rows.Count - 1)
                ary(y) = ""
                ary(y) = Dgv_MdRtuFc15.Rows(y - 1).HeaderCell.Value & ","
                For i As Integer = 0 To (Dgv_MdRtuFc15.Columns.Count - 1 - 1)
                    ary(y) = ary(y) & Dgv_MdRtuFc15(i, y - 1).Value & ","
                Next
            Next

            SaveString = ""
            For Each item In ary
                SaveString = SaveString & (item & vbCrLf)
            Next

            SaveUtf8WithBom(Temp, SaveString)

            Txt_MdRtuFc15SaveFileName.Text = Temp & "     存檔完成"

        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error",
                           MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Btn_MdRtuFc15Write_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_MdRtuFc15Write.MouseDown
        Txt_RtuFc15SendMsg.Clear()
        Txt_RtuFc15ReceiMsg.Clear()
        Dgv_MdRtuFc15(0, 1).Value = ""
        Dgv_MdRtuFc15(1, 1).Value = ""
    End Sub

    Private Sub NmrUD_MdRtuFc15Address_ValueChanged(sender As Object, e As EventArgs) Handles NmrUD_MdRtuFc15Address.ValueChanged
        For i As Integer = 0 To CInt(NmrUD_MdRtuFc15Qty.Value - 1)
            Dgv_MdRtuFc15(i + 2, 0).Value = (NmrUD_MdRtuFc15Address.Value + i)
        Next

        NmrUD_MdRtuFc15AddressHex.Value = NmrUD_MdRtuFc15Address.Value

    End Sub

    Private Sub Btn_MdRtuFc08Write_Click(sender As Object, e As EventArgs) Handles Btn_MdRtuFc08Write.Click
        Try
            Dim station As Byte = CByte(NmrUD_MdRtuFc08Station.Text)
            Dim functionCode As Byte = CByte(8)
            Dim Address As UInt16 = CUShort(NmrUD_MdRtuFc08Address.Text)
            Dim registerValue As Integer = CInt(NmrUD_MdRtuFc08SetValue.Text)

            ' A negative entry becomes its 16-bit two's complement, so -1 becomes 65535 (FFFF).
            ' Anything outside -65536 to 65535 makes the UInt16 conversion throw.
            If (registerValue < 0) Then
                registerValue += &H10000
            End If

            Dim value As UInt16 = CType(registerValue, UInt16)
            Dim msg_ As Byte() = RtuWriteHoldingRegister(station, functionCode, Address, value) '写入一个寄存器，发送的帧
            Txt_RtuFc08SendMsg.Text = DisplayValue(msg_)
            Me.RtuSerialPort.Write(msg_, 0, msg_.Length) '发送帧
            Application.DoEvents() '继续执行后续代码
            System.Threading.Thread.Sleep(150)
            Application.DoEvents() '立即执行上部代码后，继续执行后续代码
            If (Me.RtuSerialPort.BytesToRead >= 5) Then '//收到的返回帧为5个字节
                Dim returnmsg_ As Byte() = New Byte(Me.RtuSerialPort.BytesToRead) {}
                Me.RtuSerialPort.Read(returnmsg_, 0, returnmsg_.Length)
                Txt_RtuFc08ReceiveMsg.Text = DisplayReceiveValue(returnmsg_)
            End If

            ' The loop-back passes only when the received text equals the sent text exactly. With
            ' no reply, the receive box is still blank from MouseDown, so the result is " Test
            ' Error".
            If (Txt_RtuFc08SendMsg.Text = Txt_RtuFc08ReceiveMsg.Text) Then
                Txt_RtuFc08ErrorMsg.Text = " Test ok"
            Else
                Txt_RtuFc08ErrorMsg.Text = " Test Error"
            End If

        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error",
                           MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' MouseDown runs before Click, so a run that gets no reply shows empty boxes instead of the
    ''' previous result.
    ''' </summary>
    Private Sub Btn_MdRtuFc08Write_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_MdRtuFc08Write.MouseDown
        Txt_RtuFc08SendMsg.Clear()
        Txt_RtuFc08ReceiveMsg.Clear()
        Txt_RtuFc08ErrorMsg.Clear()
    End Sub

    ' 存成帶BOM的UTF8檔案
    Private Sub SaveUtf8WithBom(ByVal savename As String, ByVal data As String)
        Dim utf8 = New System.Text.UTF8Encoding(True)
        ' GetBytes never adds the BOM, even with UTF8Encoding(True). It is written separately here
        ' so readers detect UTF-8 for the Chinese text.
        Dim bytes As Byte() = utf8.GetBytes(data)   ' bytes只含正文，無BOM
        Dim stm = New FileStream(savename, FileMode.Create)
        Dim preamble As Byte() = utf8.GetPreamble() ' 取BOM
        stm.Write(preamble, 0, preamble.Length)         ' 先寫BOM
        stm.Write(bytes, 0, bytes.Length)               ' 再寫正文
        stm.Close()
    End Sub

    Private Sub Btn_MdRtuFc01SaveCsv_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_MdRtuFc01SaveCsv.MouseDown
        Txt_MdRtuFc01SaveFileName.Clear()
    End Sub

    Private Sub Btn_MdRtuFc02SaveCsv_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_MdRtuFc02SaveCsv.MouseDown
        Txt_MdRtuFc02SaveFileName.Clear()

    End Sub

    Private Sub Btn_MdRtuFc03SaveCsv_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_MdRtuFc03SaveCsv.MouseDown
        Txt_MdRtuFc03SaveFileName.Clear()

    End Sub

    Private Sub Btn_MdRtuFc04SaveCsv_MouseDown(sender As Object, e As MouseEventArgs) Handles btn_MdRtuFc04SaveCsv.MouseDown
        Txt_MdRtuFc04SaveFileName.Clear()

    End Sub

    Private Sub Btn_MdRtuFc15SaveCsv_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_MdRtuFc15SaveCsv.MouseDown
        Txt_MdRtuFc15SaveFileName.Clear()
    End Sub

    Private Sub Btn_MdRtuFc16SaveCsv_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_MdRtuFc16SaveCsv.MouseDown
        Txt_MdRtuFc16SaveFileName.Clear()

    End Sub

    Private Sub Btn_refresh_comport_Click(sender As Object, e As EventArgs) Handles Btn_refresh_comport.Click
        Try
            Txt_PcHaveComPort.Clear()
            Txt_PcHaveComPort.Text = "Current ComPort" & vbCrLf

            For Each com As String In System.IO.Ports.SerialPort.GetPortNames()

                Txt_PcHaveComPort.Text &= com & vbCrLf
            Next

        Catch ex As Exception

            MessageBox.Show(Me, ex.Message, "Error",
                           MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    Private Sub Btn_refresh_comport_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_refresh_comport.MouseDown
        Txt_PcHaveComPort.Clear()
    End Sub


    ''' <summary>
    ''' Unticks the Active and Log boxes for functions 01 to 04, so polling and logging stop
    ''' whenever the tab changes.
    ''' </summary>
    Private Sub ConnectError()
        CkBox_MdRtuFc01Active.Checked = False
        CkBox_MdRtuFc02Active.Checked = False
        CkBox_MdRtuFc03Active.Checked = False
        CkBox_MdRtuFc04Active.Checked = False

        CkBox_MdRtuFc01Log.Checked = False
        CkBox_MdRtuFc02Log.Checked = False
        CkBox_MdRtuFc03Log.Checked = False
        CkBox_MdRtuFc04Log.Checked = False
    End Sub


    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged
        ConnectError()
    End Sub

    ''' <summary>
    ''' The decimal and hex boxes mirror each other. NumericUpDown raises ValueChanged only when the
    ''' value actually changes, so the two handlers stop after one round.
    ''' </summary>
    Private Sub NmrUD_MdRtuFc01Address_ValueChanged(sender As Object, e As EventArgs) Handles NmrUD_MdRtuFc01Address.ValueChanged
        NmrUD_MdRtuFc01AddressHex.Value = NmrUD_MdRtuFc01Address.Value
    End Sub

    Private Sub NmrUD_MdRtuFc01Address_ValueChangedHex(sender As Object, e As EventArgs) Handles NmrUD_MdRtuFc01AddressHex.ValueChanged
        NmrUD_MdRtuFc01Address.Value = NmrUD_MdRtuFc01AddressHex.Value
    End Sub

    Private Sub NmrUD_MdRtuFc02Address_ValueChanged(sender As Object, e As EventArgs) Handles NmrUD_MdRtuFc02Address.ValueChanged
        NmrUD_MdRtuFc02AddressHex.Value = NmrUD_MdRtuFc02Address.Value

    End Sub

    Private Sub NmrUD_MdRtuFc02Address_ValueChangedHex(sender As Object, e As EventArgs) Handles NmrUD_MdRtuFc02AddressHex.ValueChanged

        NmrUD_MdRtuFc02Address.Value = NmrUD_MdRtuFc02AddressHex.Value

    End Sub

End Class
