' Drives a Modbus test form: two TCP poll timers that stop themselves after a set number of reads,
' and a Modbus RTU serial tab that builds request frames, sends them on the shared RtuSerialPort
' and shows the replies. Each RTU button follows the same path: a frame builder fills station,
' function code, address and quantity or value, CRC appends two check bytes, and the frame is
' written. After a fixed 150 ms wait, whatever is buffered is read, shown as hex, and decoded into
' bits or words in that function's grid. The port must be opened first, since every RTU handler
' writes to RtuSerialPort; opening it also rebuilds the four grids. A WMI button lists the working
' serial ports.
Imports System.IO.Ports
Imports System.Text
Imports System.Threading
Imports System.Management
Imports System.Net.Sockets
Imports System.Net.Mail
Imports System.ComponentModel
Imports Microsoft.Win32
Imports System.Net.NetworkInformation
Partial Public Class Form_02_Binary_Main
    Inherits System.Windows.Forms.Form

    '〔 FC 03 Timer 〕
    Private Sub Timer_ModbusTcp_Fc03_Tick(sender As Object, e As EventArgs) Handles Timer_ModbusTcp_Fc03.Tick
        ' Polling continues while either the Log or the Active box is ticked; with both unticked
        ' the tick does nothing, yet the timer stays enabled.
        If CkBox_MdTcpFc03Log.Checked = True Or CkBox_MdTcpFc03Active.Checked = True Then
            ' The counter is not advanced in this handler, so the run ends only when something
            ' else raises ModbusTCP_FC03_Record_times_Currently to ModbusTCP_FC03_Record_times.
            If ModbusTCP_FC03_Record_times_Currently < ModbusTCP_FC03_Record_times Then
                Btn_MdTcpFc03Read_Click(sender, e)
            Else
                ' Once the limit is reached, the timer is stopped and all three option boxes are
                ' unticked and greyed, so a new run has to be started by hand.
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

    '〔 FC 02 Timer 〕
    Private Sub Timer_ModbusTcp_Fc02_Tick(sender As Object, e As EventArgs) Handles Timer_ModbusTcp_Fc02.Tick
        ' Same stop rule as the FC03 timer, using the FC02 counter, button and check boxes.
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


    '〔 Rtu Function Code 01 : Read Coil Status 〕
    Private Sub Btn_RtuFc01Read_Click(sender As Object, e As EventArgs) Handles Btn_RtuFc01Read.Click
        ' The up-down Text values are converted implicitly, so a value outside the range of Byte
        ' or UShort raises an exception here, before the Try block, and the message box does not
        ' catch it.
        Dim station As Byte = NmrUD_RtuFc01Station.Text
        Dim functionCode As Byte = 1
        Dim Address As UShort = NmrUD_RtuFc01Address.Text
        Dim numberOfPoints As UShort = NmrUD_RtuFc01Qty.Text

        Try

            Dim receivedData As Byte()
            ' The frame is 8 bytes, station, function, address high and low, quantity high and
            ' low, then the CRC low and high bytes; for example, station 1, address 0 and quantity
            ' 8 give 01 01 00 00 00 08 plus the CRC.
            Dim dataMessage As Byte() = RtuReadCoilStatus(station, functionCode, Address, numberOfPoints)
            txtSendMsg_RtuFc01.Text = DisplayValue(dataMessage)
            ' The reply is not awaited by event; the UI thread sleeps 150 ms and then reads only
            ' what has already arrived, so a slower slave shows up as no reply at all.
            RtuSerialPort.Write(dataMessage, 0, dataMessage.Length)
            System.Threading.Thread.Sleep(150)

            ' Replies shorter than 6 bytes are ignored, and the grid keeps its earlier values.
            If RtuSerialPort.BytesToRead >= 6 Then
                '如果有資料傳回來，先全部讀回來，會有 Slave ID & Function Code & Byte Count & Register Value (2 Bytes) & Crc Value (2 Bytes)
                '第一個循環先看全部有幾個 Byte，Byte 0 - Byte Count
                receivedData = New Byte(RtuSerialPort.BytesToRead) {}
                ' VB array bounds are upper indexes, so the buffer is one byte longer than
                ' BytesToRead; the extra byte stays 0 unless more data arrives during the read.
                RtuSerialPort.Read(receivedData, 0, receivedData.Length)
                ' DisplayReceiveValue trims the final "XX " group, which here is the extra
                ' trailing buffer byte, so the text shows the bytes that were waiting.
                txtReceiMsg_RtuFc01.Text = DisplayReceiveValue(receivedData)

                'Extract 每 Byte 的 Bit
                Dim BitContentConvert As Byte() = New Byte(receivedData.Length - 7) {}
                ' The slice length is buffer length minus 6, which drops the header, the CRC and
                ' the extra byte. For example, a 6-byte reply sits in a 7-byte buffer, giving a
                ' 1-byte slice copied from index 3, the first data byte.
                Array.Copy(receivedData, 3, BitContentConvert, 0, BitContentConvert.Length)
                ' Bits come out least significant bit first within each byte, so bit 0 of the
                ' first data byte is the point at the requested start address.
                Dim bits As Boolean() = RTUConvertByteArrayToBooleanArray(BitContentConvert)

                Me.txtResult_RtuFc01.Text = String.Empty

                ' Row 1 holds the latest sample: the date and time go in columns 0 and 1, and the
                ' point states start at column 2.
                Dgv_RtuFc01(0, 1).Value = Format(Now, "d")
                Dgv_RtuFc01(1, 1).Value = "'" & Format(Now, "T")

                Dim IndexLoopCount As Integer = 0
                For Each Bit As Boolean In bits
                    ' The bit array always holds whole bytes, plus one extra entry, so this cap
                    ' hides the padding bits. For example, a request for 5 coils gives 9 entries,
                    ' of which only the first 5 are shown.
                    If IndexLoopCount < numberOfPoints Then
                        Me.txtResult_RtuFc01.Text += String.Format("{0}/ ", Bit)

                        If Bit = "True" Then       '2017/9/11 改寫，資料由 DataGridView1 串接變數取得
                            ' The column offset of 2 skips the Date and Time columns; a quantity
                            ' needing more columns than the grid has raises an exception, which
                            ' the Catch below reports.
                            Dgv_RtuFc01(IndexLoopCount + 2, 1).Value = "ON  "
                            Dgv_RtuFc01(IndexLoopCount + 2, 1).Style.BackColor = Color.Yellow
                        Else
                            Dgv_RtuFc01(IndexLoopCount + 2, 1).Value = "OFF  "
                            Dgv_RtuFc01(IndexLoopCount + 2, 1).Style.BackColor = Color.Silver
                        End If

                        ' The header row gets each point's absolute address, start address plus
                        ' offset. For example, start 100 labels the columns bit 100, bit 101, and
                        ' so on.
                        Dgv_RtuFc01(IndexLoopCount + 2, 0).Value = " bit " & Address + IndexLoopCount
                        IndexLoopCount = IndexLoopCount + 1
                    End If
                Next
            End If

        Catch ex As Exception
            ' Any failure, including a port that was never opened, only produces a message box;
            ' the grid and text boxes keep whatever had been written before the error.
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' The function code is a parameter, so this layout is not tied to FC01; high bytes come from
    ''' integer division or shifting by 8 and low bytes from Mod 256.
    ''' </summary>
    Private Function RtuReadCoilStatus(ByVal station As Byte, ByVal functionCode As Byte, ByVal Address As UShort, ByVal numberOfPoints As UShort) As Byte()
        Dim dataMessage As Byte() = New Byte(7) {}
        dataMessage(0) = station
        dataMessage(1) = functionCode
        ' Big-endian order as Modbus requires; for example, address 300 is sent as 01 2C.
        dataMessage(2) = Address \ 256
        dataMessage(3) = Address Mod 256
        dataMessage(4) = numberOfPoints >> &H8
        dataMessage(5) = numberOfPoints Mod 256

        ' CRC skips the last two bytes, so it must receive the full 8-byte frame with the
        ' check-byte slots still empty.
        Dim crcValue As Byte() = CRC(dataMessage)
        dataMessage(6) = crcValue(0)
        dataMessage(7) = crcValue(1)

        Return dataMessage
    End Function

    ''' <summary>
    ''' Modbus CRC-16: start at FFFF, XOR in each byte, then shift right eight times, XORing A001
    ''' whenever the bit shifted out was 1. For example, 01 03 00 00 00 01 yields the check bytes 84
    ''' 0A. The result is returned low byte first, ready to append.
    ''' </summary>
    Friend Shared Function CRC(data As Byte()) As Byte()
        Dim CrcValue As UShort = &HFFFF
        Dim hi As Byte = &HF
        Dim lo As Byte = &HFF
        Dim crcResult As Byte() = New Byte(1) {}
        ' The last two elements of the input are excluded, because they are the slots the caller
        ' will fill with this result; an input shorter than two bytes makes the loop run zero
        ' times and returns FFFF as FF FF.
        For i As Integer = 0 To data.Length - 3
            CrcValue = CrcValue Xor data(i)
            For j As Integer = 0 To 7
                Dim flag As [Char] = ChrW(CrcValue And &H1)  '2017/12/21 CInt() 已廢棄
                ' flag holds bit 0 captured before the shift, so the polynomial XOR depends on the
                ' bit that was shifted out.
                CrcValue = CrcValue >> 1 And &H7FFF

                If Convert.ToInt32(flag) = 1 Then
                    CrcValue = CrcValue Xor &HA001
                End If
            Next
        Next

        hi = CrcValue >> &H8 And &HFF
        lo = CrcValue And &HFF
        ' Low byte first, matching the Modbus RTU wire order for the CRC.
        Return {lo, hi}
    End Function

    'Routine 2 : 開啟 RTU 設定參數之串列埠
    Private Sub Btn_OpenRtuCom_Click(sender As Object, e As EventArgs) Handles Btn_OpenRtuCom.Click
        ' Builds RtuSerialPort from the five combo boxes and opens it; on success the RTU tabs
        ' appear and the open button is locked until Close is pressed.
        Dim PortName As String
        Dim PortBaudRate As Integer  '2017/12/21
        Dim PortDataBit As Integer
        Dim PortParity As System.IO.Ports.Parity
        Dim PortStopBit As System.IO.Ports.StopBits
        '#1 : 設定串列埠參數
        Try
            ' An empty selection makes SelectedItem Nothing, and the resulting exception is
            ' reported by the Catch below; baud and data bits are converted implicitly from the
            ' item text.
            PortName = ComboBox_RTUcom.SelectedItem.ToString

            PortBaudRate = ComboBox_RTUbaud.SelectedItem.ToString  '2017/12/21
            PortDataBit = ComboBox_RTUdatabit.SelectedItem.ToString

            ' Parity follows the combo box order Even, Mark, None, Odd, Space; an index outside 0
            ' to 4 leaves the default, which is the first enum value, None.
            Select Case ComboBox_RTUParity.SelectedIndex
                Case 0
                    PortParity = System.IO.Ports.Parity.Even
                Case 1
                    PortParity = System.IO.Ports.Parity.Mark
                Case 2
                    PortParity = System.IO.Ports.Parity.None
                Case 3
                    PortParity = System.IO.Ports.Parity.Odd
                Case 4
                    PortParity = System.IO.Ports.Parity.Space
            End Select

            '  1 : 1.5 : 2
            Select Case ComboBox_RTUstopbit.SelectedIndex
                ' The stop bit list maps index 0 to None, 1 to One, 2 to OnePointFive and 3 to
                ' Two, so the combo box items must stay in this order.
                Case 0
                    PortStopBit = System.IO.Ports.StopBits.None
                Case 1
                    PortStopBit = System.IO.Ports.StopBits.One
                Case 2
                    PortStopBit = System.IO.Ports.StopBits.OnePointFive
                Case 3
                    PortStopBit = System.IO.Ports.StopBits.Two
            End Select

            ' A new SerialPort replaces the field on every open, and all RTU read and write
            ' handlers use this one instance.
            RtuSerialPort = New System.IO.Ports.SerialPort(PortName, PortBaudRate, PortParity, PortDataBit, PortStopBit)
            '#2 : 開啟串列埠
            RtuSerialPort.Open()
            ' After opening, all four function grids are rebuilt so the headers match the current
            ' DataGridRow_show and DataGridColumn_show.
            Btn_OpenRtuCom.Enabled = False

            Me.TabControl_Rtu.Visible = True

            '### 2017/9/12 勿將 sender, e 顛倒，否則 sender 跟隨 e
            Btn_RtuFc01ClearDgv_Click(sender, e)
            Btn_RtuFc02ClearDgv_Click(sender, e)
            Btn_RtuFc03ClearDgv_Click(sender, e)
            Btn_RtuFc04ClearDgv_Click(sender, e)

        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            TabControl_Rtu.Visible = False
            ' On failure the tab is hidden and any port left in the field is closed, so a failed
            ' open does not leave the port held.
            If RtuSerialPort IsNot Nothing Then RtuSerialPort.Close()
        End Try

    End Sub


    ''' <summary>
    ''' If no port was ever created, Close throws, and the error goes to the message box instead of
    ''' re-enabling the open button.
    ''' </summary>
    Private Sub Btn_CloseRtuCom_Click(sender As Object, e As EventArgs) Handles Btn_CloseRtuCom.Click
        Try
            RtuSerialPort.Close()
            Me.TabControl_Rtu.Visible = False
            Btn_OpenRtuCom.Enabled = True
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    ' This function Displays the Sent or Received values
    Friend Shared Function DisplayValue(ByVal values As Byte()) As String

        ' Every byte is followed by a space, including the last, so the text ends in a space.
        Dim formattedValue As StringBuilder = New StringBuilder()
        For Each value As Byte In values
            formattedValue.AppendFormat("{0:X2} ", value) 'X2 format specifier ensures, always two characters E.g., when i = 0; Ensures to display it as "00" rather than "0"; A would be displayed as "0A"
        Next

        Return formattedValue.ToString()

    End Function

    ''' This function Displays the Sent or Received values
    Friend Shared Function DisplayReceiveValue(ByVal values As Byte()) As String

        ' Same formatting as DisplayValue, but the last three characters are then removed.
        Dim formattedValue As StringBuilder = New StringBuilder()
        For Each value As Byte In values
            formattedValue.AppendFormat("{0:X2} ", value) '大寫 X2 format specifier ensures, always two characters E.g., when i = 0; Ensures to display it as "00" rather than "0"; A would be displayed as "0A
        Next

        Dim hexText As String = formattedValue.ToString()
        ' Three characters are one "XX " group, so the last byte disappears from the text. An
        ' input shorter than one byte gives Len minus 3 below 1, which Mid rejects with an
        ' exception.
        hexText = Mid(hexText, 1, Len(hexText) - 3)

        Return hexText

    End Function

    'This Function Converts a Byte Array into Boolean Array
    Private Function RTUConvertByteArrayToBooleanArray(ByVal values As Byte()) As Boolean()
        ' BitArray holds 8 bits per byte, least significant bit first.
        Dim b As New BitArray(values)

        ' With the upper bound b.Length, the result holds one more entry than the BitArray, and
        ' that last entry stays False; callers stop at their quantity, so they never reach it.
        Dim chk As Boolean() = New Boolean(b.Length) {}

        b.CopyTo(chk, 0)


        Return chk

    End Function
    ''' <summary>
    ''' MouseDown fires before Click, so the send, receive and result boxes are blank while the
    ''' request is in flight; starting the click from the keyboard skips this clearing.
    ''' </summary>
    Private Sub Btn_RtuFc01Read_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_RtuFc01Read.MouseDown
        txtSendMsg_RtuFc01.Text = ""
        txtReceiMsg_RtuFc01.Text = ""
        txtResult_RtuFc01.Text = ""
    End Sub
    ''' <summary>
    ''' Rebuilds the grid from scratch: row 0 carries the Date and Time labels and, after a read,
    ''' the point addresses; row 1 carries the latest values.
    ''' </summary>
    Private Sub Btn_RtuFc01ClearDgv_Click(sender As Object, e As EventArgs) Handles Btn_RtuFc01ClearDgv.Click
        Dgv_RtuFc01.Rows.Clear()

        Dgv_RtuFc01.Enabled = True
        Dgv_RtuFc01.ReadOnly = True
        Dgv_RtuFc01.ClipboardCopyMode = DataGridViewClipboardCopyMode.Disable

        ' The sizes come from shared form fields, so all four RTU grids share one shape; a read
        ' whose quantity exceeds the column count minus 2 fails at the cell index.
        Dgv_RtuFc01.RowCount = DataGridRow_show  '2017/9/11
        Dgv_RtuFc01.ColumnCount = DataGridColumn_show

        '定義 DataGridView 寬高
        Dgv_RtuFc01.RowHeadersWidth = 140
        Dgv_RtuFc01.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
        Dgv_RtuFc01.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells

        '設定標頭
        Dgv_RtuFc01.TopLeftHeaderCell.Value = " Modbus RTU"
        ' Only row 0 gets a function label; the other rows are numbered with Str, which puts a
        ' leading space before positive numbers.
        Dgv_RtuFc01.Rows(0).HeaderCell.Value = "FunCtion 01"

        For i As Integer = 1 To DataGridRow_show - 1  '2017/9/11
            Dgv_RtuFc01.Rows(i).HeaderCell.Value = Str(i)
        Next

        ' Column i - 1 gets label i.
        For i As Integer = 1 To DataGridColumn_show  '2017/9/11
            Dgv_RtuFc01.Columns(i - 1).HeaderText = "     " & Str(i)
            Dgv_RtuFc01.Columns(i - 1).SortMode = DataGridViewColumnSortMode.NotSortable   'NotSortable:=不能進行排序，Automatic = 可以進行排序
        Next
        ' Columns 0 and 1 are kept for the timestamp, which is why the read handlers write point
        ' values from column 2.
        Dgv_RtuFc01(0, 0).Value = " Date  "
        Dgv_RtuFc01(1, 0).Value = " Time  "

    End Sub
    ''' <summary>
    ''' FC02 follows the same flow as FC01 (build, write, 150 ms wait, slice data bytes, expand
    ''' bits) but writes into the FC02 controls.
    ''' </summary>
    Private Sub Btn_RtuFc02Read_Click(sender As Object, e As EventArgs) Handles Btn_RtuFc02Read.Click
        Dim station As Byte = NmrUD_RtuFc02Station.Text
        Dim functionCode As Byte = 2
        Dim Address As UShort = NmrUD_RtuFc02Address.Text
        Dim numberOfPoints As UShort = NmrUD_RtuFc02Qty.Text

        Try

            Dim receivedData As Byte()
            Dim dataMessage As Byte() = RtuReadInputStatus(station, functionCode, Address, numberOfPoints)

            txtSendMsg_RtuFc02.Text = DisplayValue(dataMessage)

            RtuSerialPort.Write(dataMessage, 0, dataMessage.Length)
            System.Threading.Thread.Sleep(150)  '@@ 如果抓不到值，可能是 Thread.Sleep(100) 時間太短

            ' Six bytes is the smallest full bit reply: station, function, byte count, one data
            ' byte and two CRC bytes; anything shorter, such as a 5-byte exception reply, is left
            ' unread and not shown.
            If RtuSerialPort.BytesToRead >= 6 Then
                '如果有資料傳回來，先全部讀回來，會有 Slave ID & Function Code & Byte Count & Register Value (2 Bytes) & Crc Value (2 Bytes)
                '第一個循環先看全部有幾個 Byte，Byte 0 - Byte Count
                receivedData = New Byte(RtuSerialPort.BytesToRead) {}
                RtuSerialPort.Read(receivedData, 0, receivedData.Length)
                txtReceiMsg_RtuFc02.Text = DisplayReceiveValue(receivedData) '2017/10/21 可再使用一支函式顯示16進制，但有反白，整理

                'Extract 每 Byte 的 Bit
                Dim BitContentConvert As Byte() = New Byte(receivedData.Length - 7) {}
                ' Same slice rule as FC01: buffer length minus 6 leaves exactly the data bytes
                ' that follow the 3-byte header.
                Array.Copy(receivedData, 3, BitContentConvert, 0, BitContentConvert.Length)
                Dim bits As Boolean() = RTUConvertByteArrayToBooleanArray(BitContentConvert)

                Me.txtResult_RtuFc02.Text = String.Empty      '清空 TextBox2 Content

                Dgv_RtuFc02(0, 1).Value = Format(Now, "d")
                Dgv_RtuFc02(1, 1).Value = "'" & Format(Now, "T")

                '###定義開關狀態的顯示效果，顥色、文字顯示
                Dim IndexLoopCount As Integer = 0
                For Each Bit As Boolean In bits
                    If IndexLoopCount < numberOfPoints Then   '2017/9//11 若 TextBox3(Quantity) = 5，於顯示結果的迴圈內應只讀五個數進來顯示

                        Me.txtResult_RtuFc02.Text += String.Format("{0}/ ", Bit)

                        If Bit = "True" Then       '2017/9/11 改寫，資料由 DataGridView1 串接變數取得
                            Dgv_RtuFc02(IndexLoopCount + 2, 1).Value = "ON  "               '2017/9/15 取消注音符號
                            Dgv_RtuFc02(IndexLoopCount + 2, 1).Style.BackColor = Color.Yellow
                        Else
                            Dgv_RtuFc02(IndexLoopCount + 2, 1).Value = "OFF  "              '2017/9/15 取消注音符號
                            Dgv_RtuFc02(IndexLoopCount + 2, 1).Style.BackColor = Color.Silver
                        End If

                        Dgv_RtuFc02(IndexLoopCount + 2, 0).Value = " bit " & Address + IndexLoopCount  '@@ Show bit address
                        IndexLoopCount = IndexLoopCount + 1
                    End If
                Next

            End If

        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    'Function Code 02 & Function Code 04 都是相同的格式
    '2017/10/21 整理，新增一支 DataGridView 來執行相同動作

    Private Function RtuReadInputStatus(ByVal station As Byte, ByVal functionCode As Byte, ByVal Address As UShort, ByVal numberOfPoints As UShort) As Byte()
        ' Same byte layout as RtuReadCoilStatus; only the name and the caller's function code
        ' differ.
        Dim dataMessage As Byte() = New Byte(7) {}
        dataMessage(0) = station
        dataMessage(1) = functionCode
        dataMessage(2) = Address \ 256        '2017/10/19 不知道為甚麼除號的 "/" 改成 "\"  向下整除
        dataMessage(3) = Address Mod 256
        dataMessage(4) = numberOfPoints >> &H8
        dataMessage(5) = numberOfPoints Mod 256

        Dim crcValue As Byte() = CRC(dataMessage)
        dataMessage(6) = crcValue(0)
        dataMessage(7) = crcValue(1)

        Return dataMessage
    End Function

    ''' <summary>
    ''' Same layout as the FC01 grid, labelled Function 02.
    ''' </summary>
    Private Sub Btn_RtuFc02ClearDgv_Click(sender As Object, e As EventArgs) Handles Btn_RtuFc02ClearDgv.Click
        Dgv_RtuFc02.Rows.Clear()

        Dgv_RtuFc02.Enabled = True
        Dgv_RtuFc02.ReadOnly = True
        Dgv_RtuFc02.ClipboardCopyMode = DataGridViewClipboardCopyMode.Disable

        Dgv_RtuFc02.RowCount = DataGridRow_show  '2017/9/11
        Dgv_RtuFc02.ColumnCount = DataGridColumn_show

        '定義 DataGridView 寬高
        Dgv_RtuFc02.RowHeadersWidth = 140
        Dgv_RtuFc02.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
        Dgv_RtuFc02.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells

        '設定標頭
        Dgv_RtuFc02.TopLeftHeaderCell.Value = " Modbus RTU"
        Dgv_RtuFc02.Rows(0).HeaderCell.Value = "FunCtion 02"

        For i As Integer = 1 To DataGridRow_show - 1  '2017/9/11
            Dgv_RtuFc02.Rows(i).HeaderCell.Value = Str(i)
        Next

        For i As Integer = 1 To DataGridColumn_show   '2107/9/11
            Dgv_RtuFc02.Columns(i - 1).HeaderText = "     " & Str(i)
            Dgv_RtuFc02.Columns(i - 1).SortMode = DataGridViewColumnSortMode.NotSortable
        Next
        Dgv_RtuFc02(0, 0).Value = " Date  "
        Dgv_RtuFc02(1, 0).Value = " Time  "

    End Sub
    ''' <summary>
    ''' FC03 follows the same flow as the bit reads, but decodes the data bytes as 16-bit words.
    ''' </summary>
    Private Sub Btn_RtuFc03Read_Click(sender As Object, e As EventArgs) Handles Btn_RtuFc03Read.Click
        Dim station As Byte = NmrUD_RtuFc03Station.Text
        Dim functionCode As Byte = 3
        Dim Address As UShort = NmrUD_RtuFc03Address.Text
        Dim numberOfPoints As UShort = NmrUD_RtuFc03Qty.Text

        Try
            Dim receivedData As Byte()
            Dim dataMessage As Byte() = RtuReadHoldingRegister(station, functionCode, Address, numberOfPoints)

            txtSendMsg_RtuFc03.Text = DisplayValue(dataMessage)
            RtuSerialPort.Write(dataMessage, 0, dataMessage.Length)
            System.Threading.Thread.Sleep(150)  '@@ 如果抓不到值，可能是 Thread.Sleep(100) 時間太短

            ' Seven bytes is the smallest register reply: three header bytes, one 2-byte register
            ' and two CRC bytes.
            If RtuSerialPort.BytesToRead >= 7 Then
                '如果有資料傳回來，先全部讀回來，會有 Slave ID & Function Code & Byte Count & Register Value (2 Bytes) & Crc Value (2 Bytes)
                '第一個循環先看全部有幾個 Byte，Byte 0 - Byte Count
                receivedData = New Byte(RtuSerialPort.BytesToRead) {}
                RtuSerialPort.Read(receivedData, 0, receivedData.Length)
                txtReceiMsg_RtuFc03.Text = DisplayReceiveValue(receivedData) '2017/10/21 可再使用一支函式顯示16進制，但有反白，整理

                'Extract 每 Byte 的 Bit
                Dim WordContentConvert As Byte() = New Byte(receivedData.Length - 7) {}
                ' For example, a 2-register reply is 9 bytes in a 10-byte buffer; the 4-byte slice
                ' from index 3 holds exactly the two registers.
                Array.Copy(receivedData, 3, WordContentConvert, 0, WordContentConvert.Length)
                Dim words As UShort() = DataType.Word.ToArray(WordContentConvert)

                Me.txtResult_RtuFc03.Text = String.Empty      '清空 TextBox2 Content

                Dgv_RtuFc03(0, 1).Value = Format(Now, "d")
                Dgv_RtuFc03(1, 1).Value = "'" & Format(Now, "T")

                '定義開關狀態的顯示效果，顥色、文字顯示

                Dim IndexLoopCount As Integer = 0

                '2017/9/11 新增 DataGridView Word 顯示
                For Each Word As UShort In words
                    If IndexLoopCount < numberOfPoints Then
                        Me.txtResult_RtuFc03.Text += String.Format("{0}/ ", Word)
                        ' Values are shown in the grid as signed 16-bit numbers, so 65535 appears
                        ' as -1 and 32768 as -32768, while the text box keeps the unsigned value.
                        If Word > 32767 Then '大於 16 bit
                            Dgv_RtuFc03(IndexLoopCount + 2, 1).Value = Word - 65536
                        Else
                            Dgv_RtuFc03(IndexLoopCount + 2, 1).Value = Word
                        End If
                        ' Labels each column with the absolute register address, start plus
                        ' offset, prefixed "word".
                        Dgv_RtuFc03(IndexLoopCount + 2, 0).Value = "word" & Address + IndexLoopCount  '@@ Show bit address
                        IndexLoopCount = IndexLoopCount + 1
                    End If
                Next


            End If

        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try


    End Sub
    ''' <summary>
    ''' Shared by FC03, FC04, FC05 and FC06: the fifth and sixth bytes carry a quantity for reads
    ''' and the value to write for writes.
    ''' </summary>
    Private Function RtuReadHoldingRegister(ByVal station As Byte, ByVal functionCode As Byte, ByVal Address As UShort, ByVal numberOfPoints As UShort) As Byte()
        Dim dataMessage As Byte() = New Byte(7) {}
        dataMessage(0) = station
        dataMessage(1) = functionCode
        dataMessage(2) = Address \ 256   '2017/10/19 不知道為甚麼除號的 "/" 改成 "\"  向下整除
        dataMessage(3) = Address Mod 256
        dataMessage(4) = numberOfPoints >> &H8
        dataMessage(5) = numberOfPoints Mod 256

        Dim crcValue As Byte() = CRC(dataMessage)
        dataMessage(6) = crcValue(0)
        dataMessage(7) = crcValue(1)

        Return dataMessage
    End Function
    ''' <summary>
    ''' Same layout as the other grids, labelled Function 03.
    ''' </summary>
    Private Sub Btn_RtuFc03ClearDgv_Click(sender As Object, e As EventArgs) Handles Btn_RtuFc03ClearDgv.Click
        Dgv_RtuFc03.Rows.Clear()

        Dgv_RtuFc03.Enabled = True
        Dgv_RtuFc03.ReadOnly = True
        Dgv_RtuFc03.ClipboardCopyMode = DataGridViewClipboardCopyMode.Disable

        Dgv_RtuFc03.RowCount = DataGridRow_show  '2017/9/11
        Dgv_RtuFc03.ColumnCount = DataGridColumn_show

        '定義 DataGridView 寬高
        Dgv_RtuFc03.RowHeadersWidth = 140
        Dgv_RtuFc03.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
        Dgv_RtuFc03.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells

        '設定標頭
        Dgv_RtuFc03.TopLeftHeaderCell.Value = " Modbus RTU"
        Dgv_RtuFc03.Rows(0).HeaderCell.Value = "FunCtion 03"

        For i As Integer = 1 To DataGridRow_show - 1  '2017/9/11
            Dgv_RtuFc03.Rows(i).HeaderCell.Value = Str(i)
        Next

        For i As Integer = 1 To DataGridColumn_show
            Dgv_RtuFc03.Columns(i - 1).HeaderText = "     " & Str(i)
            Dgv_RtuFc03.Columns(i - 1).SortMode = DataGridViewColumnSortMode.NotSortable
        Next

        Dgv_RtuFc03(0, 0).Value = " Date  "
        Dgv_RtuFc03(1, 0).Value = " Time  "

    End Sub
    ''' <summary>
    ''' FC04 reuses the holding-register frame builder with function code 4, because an
    ''' input-register request has the same layout.
    ''' </summary>
    Private Sub Btn_RtuFc04Read_Click(sender As Object, e As EventArgs) Handles Btn_RtuFc04Read.Click
        Dim station As Byte = NmrUD_RtuFc04Station.Text
        Dim functionCode As Byte = 4
        Dim Address As UShort = NmrUD_RtuFc04Address.Text
        Dim numberOfPoints As UShort = NmrUD_RtuFc04Qty.Text

        Try
            Dim receivedData As Byte()
            Dim dataMessage As Byte() = RtuReadHoldingRegister(station, functionCode, Address, numberOfPoints)
            txtSendMsg_RtuFc04.Text = DisplayValue(dataMessage)
            RtuSerialPort.Write(dataMessage, 0, dataMessage.Length)
            System.Threading.Thread.Sleep(150)  '@@ 如果抓不到值，可能是 Thread.Sleep(100) 時間太短

            ' Same 7-byte minimum as FC03; the decoding and signed display that follow match FC03
            ' step for step.
            If RtuSerialPort.BytesToRead >= 7 Then
                '如果有資料傳回來，先全部讀回來，會有 Slave ID & Function Code & Byte Count & Register Value (2 Bytes) & Crc Value (2 Bytes)
                '第一個循環先看全部有幾個 Byte，Byte 0 - Byte Count
                receivedData = New Byte(RtuSerialPort.BytesToRead) {}
                RtuSerialPort.Read(receivedData, 0, receivedData.Length)
                txtReceiMsg_RtuFc04.Text = DisplayReceiveValue(receivedData) '2017/10/21 可再使用一支函式顯示16進制，但有反白，整理


                'Extract 每 Byte 的 Bit
                Dim WordContentConvert As Byte() = New Byte(receivedData.Length - 7) {}
                Array.Copy(receivedData, 3, WordContentConvert, 0, WordContentConvert.Length)
                Dim words As UShort() = DataType.Word.ToArray(WordContentConvert)

                Me.txtResult_RtuFc04.Text = String.Empty      '清空 TextBox2 Content

                Dgv_RtuFc04(0, 1).Value = Format(Now, "d")
                Dgv_RtuFc04(1, 1).Value = "'" & Format(Now, "T")

                '定義開關狀態的顯示效果，顥色、文字顯示

                Dim IndexLoopCount As Integer = 0

                '2017/9/11 新增 DataGridView Word 顯示
                For Each Word As UShort In words
                    If IndexLoopCount < numberOfPoints Then
                        Me.txtResult_RtuFc04.Text += String.Format("{0}/ ", Word)
                        ' Same signed conversion as FC03, where for example 40000 displays as
                        ' -25536.
                        If Word > 32767 Then '大於 16 bit
                            Dgv_RtuFc04(IndexLoopCount + 2, 1).Value = Word - 65536
                        Else
                            Dgv_RtuFc04(IndexLoopCount + 2, 1).Value = Word
                        End If
                        Dgv_RtuFc04(IndexLoopCount + 2, 0).Value = "word" & Address + IndexLoopCount  '@@ Show bit address
                        IndexLoopCount = IndexLoopCount + 1
                    End If
                Next

            End If

        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
    ''' <summary>
    ''' Same layout as the other grids, labelled Function 04.
    ''' </summary>
    Private Sub Btn_RtuFc04ClearDgv_Click(sender As Object, e As EventArgs) Handles Btn_RtuFc04ClearDgv.Click
        Dgv_RtuFc04.Rows.Clear()

        Dgv_RtuFc04.Enabled = True
        Dgv_RtuFc04.ReadOnly = True
        Dgv_RtuFc04.ClipboardCopyMode = DataGridViewClipboardCopyMode.Disable

        Dgv_RtuFc04.RowCount = DataGridRow_show  '2017/9/11
        Dgv_RtuFc04.ColumnCount = DataGridColumn_show

        '定義 DataGridView 寬高
        Dgv_RtuFc04.RowHeadersWidth = 140
        Dgv_RtuFc04.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
        Dgv_RtuFc04.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells

        '設定標頭
        Dgv_RtuFc04.TopLeftHeaderCell.Value = " Modbus RTU"
        Dgv_RtuFc04.Rows(0).HeaderCell.Value = "FunCtion 04"

        For i As Integer = 1 To DataGridRow_show - 1  '2017/9/11
            Dgv_RtuFc04.Rows(i).HeaderCell.Value = Str(i)
        Next

        For i As Integer = 1 To DataGridColumn_show
            Dgv_RtuFc04.Columns(i - 1).HeaderText = "     " & Str(i)
            Dgv_RtuFc04.Columns(i - 1).SortMode = DataGridViewColumnSortMode.NotSortable
        Next

        Dgv_RtuFc04(0, 0).Value = " Date  "
        Dgv_RtuFc04(1, 0).Value = " Time  "

    End Sub

    '〔 Rtu Function Code 05 / 06 : Write Single Coil / Register 〕
    Private Sub Btn_RtuFc05On_Click(sender As Object, e As EventArgs) Handles Btn_RtuFc05On.Click, Btn_RtuFc05Off.Click
        ' ON is sent as FF 00 and OFF as 00 00.
        Dim value As UShort = If(sender Is Btn_RtuFc05On, &HFF00US, 0US)
        ' One handler serves both buttons; the sender decides the value, and the result box
        ' reports ON or OFF without checking the slave's echo.
        RtuWriteSingle(5, NmrUD_RtuFc05Station.Text, NmrUD_RtuFc05Address.Text, value, txtSendMsg_RtuFc05, txtReceiMsg_RtuFc05)
        txtResult_RtuFc05.Text = If(value = 0, "OFF", "ON")
    End Sub
    Private Sub Btn_RtuFc06Write_Click(sender As Object, e As EventArgs) Handles Btn_RtuFc06Write.Click
        ' Reading Value as Integer allows the negative settings that the conversion below maps to
        ' 16 bits.
        Dim value As Integer = NmrUD_RtuFc06SetValue.Value
        ' Negative values go out in 16-bit two's complement, so -1 is sent as FF FF.
        If value < 0 Then value = value + &H10000
        ' The adjusted Integer is narrowed implicitly to UShort, so after the adjustment it must
        ' lie between 0 and 65535.
        RtuWriteSingle(6, NmrUD_RtuFc06Station.Text, NmrUD_RtuFc06Address.Text, value, txtSendMsg_RtuFc06, txtReceiMsg_RtuFc06)
        ' The result shows the value that was requested, not the one read back from the slave.
        txtResult_RtuFc06.Text = NmrUD_RtuFc06SetValue.Value
    End Sub
    ''' <summary>
    ''' FC05 and FC06 frames have the read frame's layout with the value in place of the quantity;
    ''' the slave echoes the 8 bytes.
    ''' </summary>
    Private Sub RtuWriteSingle(functionCode As Byte, station As Byte, address As UShort, value As UShort, sendBox As TextBox, receiveBox As TextBox)
        Try
            ' The value sits where a read would put its quantity. For example, writing 1000 to
            ' address 5 of station 1 with FC06 sends 01 06 00 05 03 E8 plus the CRC.
            Dim dataMessage As Byte() = RtuReadHoldingRegister(station, functionCode, address, value)
            sendBox.Text = DisplayValue(dataMessage)
            RtuSerialPort.Write(dataMessage, 0, dataMessage.Length)
            System.Threading.Thread.Sleep(150)
            ' A reply of at least 7 bytes is only displayed; it is not checked against the request
            ' or its CRC.
            If RtuSerialPort.BytesToRead >= 7 Then
                Dim receivedData As Byte() = New Byte(RtuSerialPort.BytesToRead) {}
                RtuSerialPort.Read(receivedData, 0, receivedData.Length)
                receiveBox.Text = DisplayReceiveValue(receivedData)
            End If
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Each MouseDown handler blanks its own function's three text boxes before the Click handler
    ''' refills them.
    ''' </summary>
    Private Sub Btn_RtuFc02Read_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_RtuFc02Read.MouseDown
        txtSendMsg_RtuFc02.Text = "" : txtReceiMsg_RtuFc02.Text = "" : txtResult_RtuFc02.Text = ""
    End Sub
    Private Sub Btn_RtuFc03Read_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_RtuFc03Read.MouseDown
        txtSendMsg_RtuFc03.Text = "" : txtReceiMsg_RtuFc03.Text = "" : txtResult_RtuFc03.Text = ""
    End Sub
    Private Sub Btn_RtuFc04Read_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_RtuFc04Read.MouseDown
        txtSendMsg_RtuFc04.Text = "" : txtReceiMsg_RtuFc04.Text = "" : txtResult_RtuFc04.Text = ""
    End Sub
    Private Sub Btn_RtuFc05_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_RtuFc05On.MouseDown, Btn_RtuFc05Off.MouseDown
        txtSendMsg_RtuFc05.Text = "" : txtReceiMsg_RtuFc05.Text = "" : txtResult_RtuFc05.Text = ""
    End Sub
    Private Sub Btn_RtuFc06Write_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_RtuFc06Write.MouseDown
        txtSendMsg_RtuFc06.Text = "" : txtReceiMsg_RtuFc06.Text = "" : txtResult_RtuFc06.Text = ""
    End Sub
    ''' <summary>
    ''' The ASCII send, receive and result boxes are cleared the same way; their Click handlers are
    ''' elsewhere.
    ''' </summary>
    Private Sub Btn_AsciiFc03Read_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_AsciiFc03Read.MouseDown
        txtSendMsg_AsciiFc03.Text = "" : txtReceiveMsg_AsciiFc03.Text = "" : txtResultMsg_AsciiFc03.Text = ""
    End Sub
    Private Sub Btn_AsciiFc06Write_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_AsciiFc06Write.MouseDown
        txtSendMsg_AsciiFc06.Text = "" : txtReceiveMsg_AsciiFc06.Text = "" : txtResultMsg_AsciiFc06.Text = ""
    End Sub

    '〔 ComPort Information (WMI), as Form_09's Btn_Com_info_Click 〕
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Lists the serial ports that Windows reports as working, by querying WMI Win32_PnPEntity
        ' for Ports-class devices with no Config Manager error.
        TextBox2.Clear()
        TextBox2.AppendText("ComPort_Information" + vbCrLf + vbCrLf)
        Dim searcher As New ManagementObjectSearcher("SELECT * FROM Win32_PnPEntity WHERE ConfigManagerErrorCode = 0 AND PNPClass = 'Ports'")
        Try
            For Each obj As ManagementObject In searcher.Get()
                ' Only entries whose caption carries "(COM" are listed, which keeps ports with a
                ' COM name and drops other Ports-class devices.
                Dim caption As String = obj("Caption").ToString()
                If caption.Contains("(COM") Then
                    ' Prints only the port number: the caption "USB Serial Port (COM3)" yields
                    ' "3", since the text after "(COM" is taken and the closing parenthesis is
                    ' trimmed.
                    TextBox2.AppendText("COM Port: " + caption.Substring(caption.IndexOf("(COM") + 4).TrimEnd(")"c) + vbCrLf)
                    TextBox2.AppendText("Caption:       " + caption + vbCrLf)
                    TextBox2.AppendText("Name:          " + obj("Name").ToString() + vbCrLf)
                    TextBox2.AppendText("Manufacturer:  " + obj("Manufacturer").ToString() + vbCrLf)
                    TextBox2.AppendText("PNP Device ID: " + obj("PNPDeviceID").ToString() + vbCrLf)
                    TextBox2.AppendText("-----------------------------------------------" + vbCrLf)
                End If
            Next
        Catch ex As Exception
            ' Any failure, including a device with no Manufacturer value, whose ToString then
            ' fails, ends the listing at that point; entries already written stay in the box.
            TextBox2.AppendText("無法取得 RS-232 COM Port 完整資訊: " + ex.Message + vbCrLf)
        End Try
    End Sub

End Class
