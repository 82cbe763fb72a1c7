Imports System.IO
Imports System.IO.Ports
Imports System.Management
Imports System.Text
Imports System.Runtime.InteropServices
Imports System.Net.Sockets

Imports System.Threading
Imports System.Threading.Thread

Partial Public Class Form_88_PanasonicTwoWay
    Inherits Form

    Private Sub Btn_MdTcpFc15ClearDgv_Click(sender As Object, e As EventArgs) Handles Btn_MdTcpFc15ClearDgv.Click
        Try
            '--------------------------------------------------------------
            Dgv_MdTcpFc15.Rows.Clear()
            Dgv_MdTcpFc15.ClipboardCopyMode = DataGridViewClipboardCopyMode.Disable

            Dgv_MdTcpFc15.RowCount = DataGridRow_show
            Dgv_MdTcpFc15.ColumnCount = 100

            '------------------------------------
            Dgv_MdTcpFc15.RowHeadersWidth = 140
            Dgv_MdTcpFc15.Enabled = True
            Dgv_MdTcpFc15.Rows(0).ReadOnly = True
            ' Row 2 must exist, so DataGridRow_show has to be at least 3. Row 0 holds addresses
            ' and row 1 holds the ON/OFF values.
            Dgv_MdTcpFc15.Rows(2).ReadOnly = True
            Dgv_MdTcpFc15.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            Dgv_MdTcpFc15.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
            Dgv_MdTcpFc15.TopLeftHeaderCell.Value = " Modbus tcp "
            Dgv_MdTcpFc15.Rows(0).HeaderCell.Value = "FunCtion 15"
            Dgv_MdTcpFc15.Rows(1).HeaderCell.Value = " Set Value "
            Dgv_MdTcpFc15.Rows(0).HeaderCell.Style.BackColor = Color.Aqua
            ' Freezing column 1 also freezes column 0, so the date and time stay in view. Freezing
            ' row 0 keeps the address row in view.
            Dgv_MdTcpFc15.Columns(1).Frozen = True
            Dgv_MdTcpFc15.Rows(0).Frozen = True
            ' The save handler uses this counter to size its CSV line array, so it is reset
            ' together with the grid.
            ModbusTCP_FC15_Record_times_Currently = 0
            Lbl_MdTcpFc15RecordTimesCurrently.Text = "目前次數:　"
            Dim i As Integer = 0

            For i = 0 To 2 - 1
                Dgv_MdTcpFc15.Columns(i).SortMode = DataGridViewColumnSortMode.NotSortable
                Dgv_MdTcpFc15(i, 0).Style.BackColor = Color.Aqua
            Next i

            For i = 2 To 97
                Dgv_MdTcpFc15.Columns(i).HeaderText = " Coil "
                ' Row 0 shows consecutive addresses from the start address. For a start of 100,
                ' columns 2 to 97 read 100 to 195.
                Dgv_MdTcpFc15(i, 0).Value = NmrUD_MdTcpFc15Address.Value + (i - 2)
                Dgv_MdTcpFc15(i, 1).Value = "OFF"
                Dgv_MdTcpFc15.Columns(i).SortMode = DataGridViewColumnSortMode.NotSortable
                Dgv_MdTcpFc15(i, 0).Style.BackColor = Color.Aqua

            Next i

            Dgv_MdTcpFc15(0, 0).Value = " Date  "
            Dgv_MdTcpFc15(1, 0).Value = " Time  "

        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub NmrUD_MdTcpFc16Address_ValueChanged(sender As Object, e As EventArgs) Handles NmrUD_MdTcpFc16Address.ValueChanged
        '-------------------------------------------------
        Dim i As Integer
        ' Only the first Qty columns are renumbered, and address cells past them keep their older
        ' numbers. This handler has no Try, so an index error here reaches the caller.
        For i = 0 To (NmrUD_MdTcpFc16Qty.Value - 1)
            Dgv_MdTcpFc16(i + 2, 0).Value = (NmrUD_MdTcpFc16Address.Value + i)
        Next
        '-------------------------------------------------
    End Sub
    Private Sub NmrUD_MdTcpFc15Address_ValueChanged(sender As Object, e As EventArgs) Handles NmrUD_MdTcpFc15Address.ValueChanged
        Try
            '-------------------------------------------------
            Dim i As Integer
            For i = 0 To (NmrUD_MdTcpFc15Qty.Value - 1)
                Dgv_MdTcpFc15(i + 2, 0).Value = (NmrUD_MdTcpFc15Address.Value + i)
            Next
            '-------------------------------------------------

        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub Btn_MdTcpFc15Write_Click(sender As Object, e As EventArgs) Handles Btn_MdTcpFc15Write.Click
        Try
            Dim MdTcp_TIDh = CType(1, UInt16) '宣告ModbusTCP TID
            Dim MdTcp_SID = Convert.ToByte(NmrUD_MdTcpFc15Station.Value) '宣告ID
            Dim MdTcp_FCh = CType(15, Byte) '宣告Function code
            Dim MdTcp_RAH = Convert.ToUInt16(NmrUD_MdTcpFc15Address.Value)   '宣告輸出起始位置 start register 
            Dim MdTcp_Quan = Convert.ToInt32(NmrUD_MdTcpFc15Qty.Value)       '輸出數量
            Dim i As Integer = 0
            Dim iMax As Integer = 0
            '-------------------------------------------------
            Dim NewRltCoil(Convert.ToInt32(NmrUD_MdTcpFc15Qty.Value - 1)) As Boolean   '設定一個RltCoil布林矩陣0~Q-1
            ' The byte count is the coil count rounded up to whole bytes, then lowered by one
            ' because VB array bounds are upper indexes. For 10 coils: 10 \ 8 = 1, the remainder 2
            ' adds one, which gives 2 bytes with bounds 0 to 1.
            iMax = Convert.ToInt64(NmrUD_MdTcpFc15Qty.Value) \ 8                    '算出Byte數(每8個Coil一個Byte)
            If (NmrUD_MdTcpFc15Qty.Value Mod 8) >= 1 Then                           '確認是有餘數
                iMax = iMax + 1
            End If
            iMax = iMax - 1

            ' Coil i is in grid column i + 2, because columns 0 and 1 hold the date and time.
            ' Setup makes coil cells in columns 2 to 97, so up to 96 coils. A quantity above 98
            ' reaches past the last column and throws.
            For i = 0 To (NmrUD_MdTcpFc15Qty.Value - 1)
                ' Anything except the exact text "ON", including an empty cell or "on", is sent as
                ' OFF and rewritten as "OFF".
                If Dgv_MdTcpFc15(i + 2, 1).Value = "ON" Then                      '把Dgv資料狀態寫入布林矩陣和更改背景色
                    NewRltCoil(i) = True
                    Dgv_MdTcpFc15(i + 2, 1).Style.BackColor = Color.Yellow
                Else
                    NewRltCoil(i) = False
                    Dgv_MdTcpFc15(i + 2, 1).Style.BackColor = Color.Silver
                    Dgv_MdTcpFc15(i + 2, 1).Value = "OFF"
                End If
            Next
            '-------------------------------------------------
            '------------------------------------------------
            Dim BoolToByte(iMax) As Byte                                             '設定一個Byte矩陣0~iMax     
            Dim BitPosition As Byte = 0
            i = 0
            '----------------------------------------------        
            For Each value As Boolean In NewRltCoil
                If value Then                                                        '此bit被設定為true就改變byte的值
                    ' Coils fill each byte from bit 0 upward, so coil 0 is bit 0 of byte 0 and
                    ' coil 8 is bit 0 of byte 1. ON, OFF, ON in the first three coils gives byte 0
                    ' = 5.
                    BoolToByte(i) = BoolToByte(i) Or (1 << BitPosition)
                End If
                BitPosition = BitPosition + 1
                If BitPosition >= 8 Then                                             '當移位超過7時
                    BitPosition = 0
                    i = i + 1
                End If
            Next
            '-------------------------------------------------
            '-------------------------------------------------
            MdTcp_Quan = NmrUD_MdTcpFc15Qty.Value                                    '輸出數量
            Dim ManyCoilOnOff(iMax) As Byte                                          '宣告要傳輸的資料 0~iMax
            i = 0
            '-------------------------------------------------
            For Each value As Byte In BoolToByte
                ManyCoilOnOff(i) = value
                i = i + 1
            Next
            '-------------------------------------------------
            Dim frame = MdTcpForceMultipleCoils(MdTcp_TIDh, MdTcp_SID, MdTcp_RAH, MdTcp_FCh, MdTcp_Quan, ManyCoilOnOff)   '呼叫副程式處理資料轉ModbusTCP通訊資料
            Txt_MdTcpFc15SendMsg.Text = Display_FC15_Write(frame)                                                          '顯示寫入值frame值
            Write_FC15(frame)      '硬體通訊Write  
            ' The reply is read once after a fixed 150 ms pause, with no retry.
            Thread.Sleep(150)
            Dim frame1 = Read_FC15()       '硬體通訊Read  
            ' Byte 7 is the function code, after the 7-byte Modbus TCP header. An exception reply
            ' has the code with its high bit set, so it fails this test and the receive box stays
            ' empty.
            If MdTcp_FCh = frame1(7) Then

                Dim frame2(11) As Byte                                               '宣告顯示長度的資料
                Array.Copy(frame1, 0, frame2, 0, frame2.Length)
                Txt_MdTcpFc15ReceiveMsg.Text = Display_FC15_Read(frame2) '顯示讀取值frame2值
                '-------------------------------------------------
            End If
            Dgv_MdTcpFc15(0, 1).Value = Format(Now, "d") + "  "                   '顯示date
            Dim StampTime As DateTime = Now
            Dim Milliseconds = StampTime.Millisecond.ToString("000")                   '顯示時間顯示到小數點3位
            ' These three digits are the milliseconds of the same clock reading, added after the
            ' seconds.
            Dgv_MdTcpFc15(1, 1).Value = "'" + Format(StampTime, "T") + "." + Milliseconds '顯示時間顯示到小數點3位
            '-------------------------------------------------
            For i = (MdTcp_Quan + 2) To 97
                Dgv_MdTcpFc15(i, 1).Value = ""
                Dgv_MdTcpFc15(i, 1).Style.BackColor = Color.Empty
            Next i
            Dgv_MdTcpFc15.CurrentCell = Dgv_MdTcpFc15(1, 1)
            '-------------------------------------------------

        Catch ex As Exception
            ConnectError()
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Function Read_FC15() As Byte()
        Dim ns As New NetworkStream(mSocket)
        Dim Read_data(11) As Byte
        If ns.CanRead Then
            ' One Receive call can return fewer than 12 bytes. Bytes it does not fill stay 0.
            mSocket.Receive(Read_data, Read_data.Length, SocketFlags.None)
        End If
        Return Read_data
    End Function
    Private Function Write_FC15(ByVal frame() As Byte) As Integer
        Return mSocket.Send(frame, frame.Length, SocketFlags.None)
    End Function
    Private Function Display_FC15_Read(frame() As Byte) As String
        Dim ret As String = String.Empty
        For Each element As Byte In frame
            ' Each byte becomes two uppercase hex digits and a space, so 0x0F, 0x01 gives "0F 01
            ' ".
            ret += String.Format("{0:X2} ", element)
        Next
        Return ret
    End Function
    Private Function Display_FC15_Write(frame() As Byte) As String
        Dim ret As String = String.Empty
        For Each element As Byte In frame
            ret += String.Format("{0:X2} ", element)
        Next

        Return ret

    End Function
    ''' <summary>
    ''' MouseDown fires before Click, so the old date, time and messages are cleared before the new
    ''' exchange. Pressing the button from the keyboard skips this clearing.
    ''' </summary>
    Private Sub Btn_MdTcpFc15Write_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_MdTcpFc15Write.MouseDown
        Dgv_MdTcpFc15(0, 1).Value = ""
        Dgv_MdTcpFc15(1, 1).Value = ""
        Txt_MdTcpFc15SendMsg.Clear()
        Txt_MdTcpFc15ReceiveMsg.Clear()
    End Sub
    Private Sub Btn_MdTcpFc15SaveCsv_Click(sender As Object, e As EventArgs) Handles Btn_MdTcpFc15SaveCsv.Click
        Try
            '-------------------------------------------------
            Dim SaveName = Format(Now, "yyyy") + Format(Now, "MM") + Format(Now, "dd") + "_" + Format(Now, "HH") + Format(Now, "mm") + Format(Now, "ss") + ".csv"
            SaveName = "TCP_FC15_" + SaveName
            Txt_MdTcpFc15SaveFileName.Text = SaveName
            '-------------------------------------------------
            Dim data(ModbusTCP_FC15_Record_times_Currently + DataGridRow_show) As String
            data(0) = Dgv_MdTcpFc15.TopLeftHeaderCell.Value & ","
            Dim i As Integer
            For i = 0 To Dgv_MdTcpFc15.Columns.Count - 1
                data(0) += Dgv_MdTcpFc15.Columns(i).HeaderText + ","
            Next

            Dim rowIndex As Integer
            For rowIndex = 1 To Dgv_MdTcpFc15.Rows.Count - 1
                data(rowIndex) = ""
                data(rowIndex) = Dgv_MdTcpFc15.Rows(rowIndex - 1).HeaderCell.Value & ","
                ' Data rows leave out the last grid column, but the header line lists every
                ' column, so each data line has one field fewer than the header.
                For i = 0 To Dgv_MdTcpFc15.Columns.Count - 1 - 1
                    data(rowIndex) += Dgv_MdTcpFc15.Item(i, rowIndex - 1).Value & ","
                Next
            Next

            Dim AllData As String = ""
            For Each cellValue In data
                AllData += cellValue & vbCrLf
            Next
            SaveUtf8WithBom(SaveName, AllData)
            Txt_MdTcpFc15SaveFileName.Text = SaveName + "     存檔完成"
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub Btn_MdTcpFc16SaveCsv_Click(sender As Object, e As EventArgs) Handles Btn_MdTcpFc16SaveCsv.Click
        Try
            '---------------------------------------------
            Dim SaveName = Format(Now, "yyyy") + Format(Now, "MM") + Format(Now, "dd") + "_" + Format(Now, "HH") + Format(Now, "mm") + Format(Now, "ss") + ".csv"
            SaveName = "TCP_FC16_" + SaveName
            Txt_MdTcpFc16SaveFileName.Text = SaveName
            '------------------------------------------------------
            Dim data(ModbusTCP_FC16_Record_times_Currently + DataGridRow_show) As String
            data(0) = Dgv_MdTcpFc16.TopLeftHeaderCell.Value & ","
            Dim i As Integer
            For i = 0 To Dgv_MdTcpFc16.Columns.Count - 1
                data(0) += Dgv_MdTcpFc16.Columns(i).HeaderText + ","
            Next

            Dim rowIndex As Integer
            For rowIndex = 1 To Dgv_MdTcpFc16.Rows.Count - 1
                data(rowIndex) = ""
                data(rowIndex) = Dgv_MdTcpFc16.Rows(rowIndex - 1).HeaderCell.Value & ","
                For i = 0 To Dgv_MdTcpFc16.Columns.Count - 1 - 1
                    data(rowIndex) += Dgv_MdTcpFc16.Item(i, rowIndex - 1).Value & ","
                Next
            Next

            Dim AllData As String = ""
            For Each cellValue In data
                AllData += cellValue & vbCrLf
            Next
            SaveUtf8WithBom(SaveName, AllData)
            Txt_MdTcpFc16SaveFileName.Text = SaveName + "     存檔完成"

        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub Btn_MdTcpFc15ReadFile_Click(sender As Object, e As EventArgs) Handles Btn_MdTcpFc15ReadFile.Click
        Try
            '-------------------------------------------------
            Dim looping As Integer
            '-------------------------------------------------
            Dim headStrings As String() = Reader(Txt_MdTcpFc15ReadFile.Text).Split(vbCrLf)
            Dim topHeadStrings As String() = headStrings(0).Split(",")
            Dim nameHeadStrings As String() = headStrings(1).Split(",")
            Dim valueHeadStrings As String() = headStrings(2).Split(",")
            '-------------------------------------------------
            Dgv_MdTcpFc15.DataSource = Nothing              '清除Dgv_MdTcpFc15
            '-------------------------------------------------
            For looping = 0 To valueHeadStrings.Length - 2
                Dgv_MdTcpFc15.Columns(looping).HeaderText = topHeadStrings(looping + 1)    '更改標題欄位名稱
                Dgv_MdTcpFc15(looping, 0).Value = nameHeadStrings(looping + 1)
                Dgv_MdTcpFc15(looping, 1).Value = valueHeadStrings(looping + 1)
                ' Only the exact text "ON" turns yellow. Every other value gets the default
                ' colour, not the Silver used after a write.
                If valueHeadStrings(looping + 1) = "ON" Then
                    Dgv_MdTcpFc15(looping, 1).Style.BackColor = Color.Yellow                   '寄存器有檔案設定成黃色
                Else
                    '如果不作背景色的設定則設為默認(Empty)
                    Dgv_MdTcpFc15(looping, 1).Style.BackColor = Color.Empty
                End If
            Next looping

            ' Element 3 is grid column 2, the first coil, whose row-0 cell holds the start
            ' address. Setting the control raises its ValueChanged handler, which rewrites row 0
            ' from that address. A value outside the control's Minimum to Maximum throws.
            NmrUD_MdTcpFc15Address.Value = CType(nameHeadStrings(3), Decimal)


        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    '-------------------------------------------------
    Private Sub Btn_MdTcpFc16ReadFile_Click(sender As Object, e As EventArgs) Handles Btn_MdTcpFc16ReadFile.Click
        Try
            '-------------------------------------------------
            Dim looping As Integer
            '-------------------------------------------------
            Dim headStrings As String() = Reader(Txt_MdTcpFc16ReadFile.Text).Split(vbCrLf)
            Dim topHeadStrings As String() = headStrings(0).Split(",")
            Dim nameHeadStrings As String() = headStrings(1).Split(",")
            Dim valueHeadStrings As String() = headStrings(2).Split(",")
            '-------------------------------------------------
            Dgv_MdTcpFc16.DataSource = Nothing              '清除Dgv_MdTcpFc16
            '-------------------------------------------------
            For looping = 0 To valueHeadStrings.Length - 2
                Dgv_MdTcpFc16.Columns(looping).HeaderText = topHeadStrings(looping + 1)    '更改標題欄位名稱
                Dgv_MdTcpFc16(looping, 0).Value = nameHeadStrings(looping + 1)
                Dgv_MdTcpFc16(looping, 1).Value = valueHeadStrings(looping + 1)
                If valueHeadStrings(looping + 1) = "ON" Then
                    Dgv_MdTcpFc16(looping, 1).Style.BackColor = Color.Yellow                   '寄存器有檔案設定成黃色
                Else
                    '如果不作背景色的設定則設為默認(Empty)
                    Dgv_MdTcpFc16(looping, 1).Style.BackColor = Color.Empty
                End If
            Next looping
            NmrUD_MdTcpFc16Address.Value = CType(nameHeadStrings(3), Decimal)

        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    '-------------------------------------------------
    Private Sub Btn_MdTcpFc08Write_Click(sender As Object, e As EventArgs) Handles Btn_MdTcpFc08Write.Click
        Try
            Dim MdTcp_TIDh = CType(1, Byte) '宣告ModbusTCP TID
            Dim MdTcp_FCh = CType(8, Byte) '宣告Function code
            Dim MdTcp_RAH = CType(8, UInt16) '宣告輸出起始位置常數 start register 
            ' The 40001 start value is never used, because the control's value replaces it.
            Dim MdTcp_RealData = CType(40001, UInt16) '顯示起始位置 
            MdTcp_RealData = Convert.ToUInt16(NmrUD_MdTcpFc08Address.Value)

            Dim MdTcp_Data1InputH As Integer '宣告輸出高Byte常數  ModbusTcp 寫入的時候需要
            Dim MdTcp_Data2InputL As UInt16 '宣告輸出低Byte常數
            '-------------------------------------------------
            MdTcp_Data1InputH = Convert.ToInt32(NmrUD_MdTcpFc08SetValue.Value)
            ' A negative set value becomes its 16-bit two's-complement form, so -1 becomes 65535
            ' and -32768 becomes 32768. Values above 65535 fail the UInt16 assignment below and
            ' end in the catch.
            If MdTcp_Data1InputH < 0 Then
                MdTcp_Data1InputH = MdTcp_Data1InputH + 65536
            End If
            MdTcp_Data2InputL = MdTcp_Data1InputH
            '-------------------------------------------------
            Dim frame = Form_05_ModbusTcp01.MdTcpWriteSingleRegister(MdTcp_RAH, MdTcp_TIDh, MdTcp_RealData, MdTcp_FCh, MdTcp_Data2InputL)
            Txt_MdTcpFc08SendMsg.Text = Display_FC15_Write(frame)
            Write_FC15(frame)

            Thread.Sleep(150)
            Dim frame1 = Read_FC15()       '硬體通訊Read                                    '資料長度12 Byte 0~11
            Dim frame2(11) As Byte                                               '宣告顯示長度的資料
            ' frame1 must hold at least 12 bytes, or Array.Copy throws and the catch reports a
            ' connection error.
            Array.Copy(frame1, 0, frame2, 0, frame2.Length)
            Txt_MdTcpFc08ReceiveMsg.Text = Display_FC15_Read(frame2) '顯示讀取frame2值

            '-------------------------------------------------
            If Txt_MdTcpFc08SendMsg.Text = Txt_MdTcpFc08ReceiveMsg.Text Then
                Txt_MdTcpFc08ErrorMsg.Text = " Test ok"
            Else
                Txt_MdTcpFc08ErrorMsg.Text = " Test Error"
            End If

            '-------------------------------------------------    

        Catch ex As Exception
            ConnectError()
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub Btn_MdTcpFc08Write_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_MdTcpFc08Write.MouseDown

        Txt_MdTcpFc08SendMsg.Text = ""
        Txt_MdTcpFc08ReceiveMsg.Text = ""
        Txt_MdTcpFc08ErrorMsg.Text = ""
    End Sub
    Private Sub SaveUtf8WithBom(savename As String, data As String)
        Dim utf8Encoder As UTF8Encoding = New UTF8Encoding(True)
        Dim utf8_data As Byte() = utf8Encoder.GetBytes(data)

        ' A relative name, as both save handlers pass, is resolved against the process's current
        ' directory.
        Dim fs As FileStream = New FileStream(savename, FileMode.Create)
        ' GetBytes never emits the byte-order mark, even with True in the constructor, so the
        ' preamble is written first by hand.
        Dim utf8_preamble As Byte() = utf8Encoder.GetPreamble()
        fs.Write(utf8_preamble, 0, utf8_preamble.Length)
        fs.Write(utf8_data, 0, utf8_data.Length)

        fs.Close()
    End Sub
    Private Sub Btn_MdTcpFc15SaveCsv_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_MdTcpFc15SaveCsv.MouseDown
        Txt_MdTcpFc15SaveFileName.Clear()
    End Sub

    Private Sub Btn_MdTcpFc16SaveCsv_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_MdTcpFc16SaveCsv.MouseDown
        Txt_MdTcpFc16SaveFileName.Clear()
    End Sub
    Private Sub Timer_ShowCoil_Tick(sender As Object, e As EventArgs) Handles Timer_ShowCoil.Tick
        '-------------------------------------------------
        Timer_ShowCoil.Enabled = False
        Dim MdTcpFc02Qty = Convert.ToInt32(NmrUD_MdTcpFc02Qty.Value)
        Dim i As Integer
        ' Coil and Btn are indexed from 1 up to the FC02 quantity, and a quantity of 0 paints
        ' nothing. Pink marks a true coil and MediumSeaGreen a false one.
        For i = 1 To MdTcpFc02Qty
            If Coil(i) = True Then
                Btn(i).BackColor = Color.Pink
            Else
                Btn(i).BackColor = Color.MediumSeaGreen
            End If
        Next i

    End Sub
    Private Sub Btn_MdTcpFc05OnOFF(AddressTest As UInt16, CoilState As Byte) '20220622錯誤修正
        Dim MdTcp_TIDh = CType(1, UInt16) '宣告ModbusTCP TID
        Dim MdTcp_SID = CType(1, Byte) '宣告ID
        Dim MdTcp_FCh = CType(5, Byte) '宣告Function code
        ' Button numbers start at 1 and the sent address starts at 0. An AddressTest of 0 gives
        ' -1, which fails the UInt16 conversion. This line is before the Try, so that exception is
        ' not caught in this method.
        Dim MdTcp_RAH = CType(AddressTest - 1, UInt16) '宣告輸出起始位置常數 start register 


        Dim MdTcp_Data1InputH As Byte '宣告輸出Coil狀態
        MdTcp_Data1InputH = CoilState
        Try
            Dim frame = Form_05_ModbusTcp01.WriteSingleCoil(MdTcp_TIDh, MdTcp_SID, MdTcp_RAH, MdTcp_FCh, MdTcp_Data1InputH)
            Txt_MdTcpFc05SendMsg.Text = Display_FC15_Write(frame)
            Write_FC15(frame)

            ' The reply is read after a fixed 100 ms pause and is shown only when byte 7 holds
            ' function code 5.
            Thread.Sleep(100)
            Dim frame1 = Read() '接收回傳資料
            If MdTcp_FCh = frame1(7) Then  '判斷回傳功能碼是否為5

                Dim frame2(11) As Byte   '定义長度 12 bytes
                '複製遮罩顯示，不然有些空白Byte
                Array.Copy(frame1, 0, frame2, 0, frame2.Length)
                Txt_MdTcpFc05ReceiveMsg.Text = Display_FC15_Read(frame2)
            End If

            '-------------------------------------------------

        Catch ex As Exception
            ConnectError()
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    '----------------------TestAddress-----------------------------------------------------
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.MouseDown
        AddressPublic = 1
        SetCoilOnOff()
    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.MouseDown
        AddressPublic = 2
        SetCoilOnOff()
    End Sub
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.MouseDown
        AddressPublic = 3
        SetCoilOnOff()
    End Sub
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.MouseDown
        AddressPublic = 4
        SetCoilOnOff()
    End Sub
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.MouseDown
        AddressPublic = 5
        SetCoilOnOff()
    End Sub
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.MouseDown
        AddressPublic = 6
        SetCoilOnOff()
    End Sub
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.MouseDown
        AddressPublic = 7
        SetCoilOnOff()
    End Sub
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.MouseDown
        AddressPublic = 8
        SetCoilOnOff()
    End Sub
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.MouseDown
        AddressPublic = 9
        SetCoilOnOff()
    End Sub
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.MouseDown
        AddressPublic = 10
        SetCoilOnOff()
    End Sub
    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.MouseDown
        AddressPublic = 11
        SetCoilOnOff()
    End Sub
    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.MouseDown
        AddressPublic = 12
        SetCoilOnOff()
    End Sub
    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.MouseDown
        AddressPublic = 13
        SetCoilOnOff()
    End Sub
    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.MouseDown
        AddressPublic = 14
        SetCoilOnOff()
    End Sub
    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.MouseDown
        AddressPublic = 15
        SetCoilOnOff()
    End Sub
    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.MouseDown
        AddressPublic = 16
        SetCoilOnOff()
    End Sub
    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.MouseDown
        AddressPublic = 17
        SetCoilOnOff()
    End Sub
    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.MouseDown
        AddressPublic = 18
        SetCoilOnOff()
    End Sub
    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.MouseDown
        AddressPublic = 19
        SetCoilOnOff()
    End Sub
    Private Sub Button20_Click(sender As Object, e As EventArgs) Handles Button20.MouseDown
        AddressPublic = 20
        SetCoilOnOff()
    End Sub
    Private Sub Button21_Click(sender As Object, e As EventArgs) Handles Button21.MouseDown
        AddressPublic = 21
        SetCoilOnOff()
    End Sub
    Private Sub Button22_Click(sender As Object, e As EventArgs) Handles Button22.MouseDown
        AddressPublic = 22
        SetCoilOnOff()
    End Sub
    Private Sub Button23_Click(sender As Object, e As EventArgs) Handles Button23.MouseDown
        AddressPublic = 23
        SetCoilOnOff()
    End Sub
    Private Sub Button24_Click(sender As Object, e As EventArgs) Handles Button24.MouseDown
        AddressPublic = 24
        SetCoilOnOff()
    End Sub
    Private Sub Button25_Click(sender As Object, e As EventArgs) Handles Button25.MouseDown
        AddressPublic = 25
        SetCoilOnOff()
    End Sub
    Private Sub Button26_Click(sender As Object, e As EventArgs) Handles Button26.MouseDown
        AddressPublic = 26
        SetCoilOnOff()
    End Sub
    Private Sub Button27_Click(sender As Object, e As EventArgs) Handles Button27.MouseDown
        AddressPublic = 27
        SetCoilOnOff()
    End Sub
    Private Sub Button28_Click(sender As Object, e As EventArgs) Handles Button28.MouseDown
        AddressPublic = 28
        SetCoilOnOff()
    End Sub
    Private Sub Button29_Click(sender As Object, e As EventArgs) Handles Button29.MouseDown
        AddressPublic = 29
        SetCoilOnOff()
    End Sub
    Private Sub Button30_Click(sender As Object, e As EventArgs) Handles Button30.MouseDown
        AddressPublic = 30
        SetCoilOnOff()
    End Sub
    Private Sub Button31_Click(sender As Object, e As EventArgs) Handles Button31.MouseDown
        AddressPublic = 31
        SetCoilOnOff()
    End Sub
    Private Sub Button32_Click(sender As Object, e As EventArgs) Handles Button32.MouseDown
        AddressPublic = 32
        SetCoilOnOff()
    End Sub
    Private Sub Button33_Click(sender As Object, e As EventArgs) Handles Button33.MouseDown
        AddressPublic = 33
        SetCoilOnOff()
    End Sub
    Private Sub Button34_Click(sender As Object, e As EventArgs) Handles Button34.MouseDown
        AddressPublic = 34
        SetCoilOnOff()
    End Sub
    Private Sub Button35_Click(sender As Object, e As EventArgs) Handles Button35.MouseDown
        AddressPublic = 35
        SetCoilOnOff()
    End Sub
    Private Sub Button36_Click(sender As Object, e As EventArgs) Handles Button36.MouseDown
        AddressPublic = 36
        SetCoilOnOff()
    End Sub
    Private Sub Button37_Click(sender As Object, e As EventArgs) Handles Button37.MouseDown
        AddressPublic = 37
        SetCoilOnOff()
    End Sub
    Private Sub Button38_Click(sender As Object, e As EventArgs) Handles Button38.MouseDown
        AddressPublic = 38
        SetCoilOnOff()
    End Sub
    Private Sub Button39_Click(sender As Object, e As EventArgs) Handles Button39.MouseDown
        AddressPublic = 39
        SetCoilOnOff()
    End Sub
    Private Sub Button40_Click(sender As Object, e As EventArgs) Handles Button40.MouseDown
        AddressPublic = 40
        SetCoilOnOff()
    End Sub
    Private Sub Button41_Click(sender As Object, e As EventArgs) Handles Button41.MouseDown
        AddressPublic = 41
        SetCoilOnOff()
    End Sub
    Private Sub Button42_Click(sender As Object, e As EventArgs) Handles Button42.MouseDown
        AddressPublic = 42
        SetCoilOnOff()
    End Sub
    Private Sub Button43_Click(sender As Object, e As EventArgs) Handles Button43.MouseDown
        AddressPublic = 43
        SetCoilOnOff()
    End Sub
    Private Sub Button44_Click(sender As Object, e As EventArgs) Handles Button44.MouseDown
        AddressPublic = 44
        SetCoilOnOff()
    End Sub

End Class
