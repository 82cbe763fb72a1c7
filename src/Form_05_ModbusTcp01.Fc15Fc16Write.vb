' Handles the write tabs of a Modbus TCP form. FC16 turns signed grid values into register frames,
' and FC15 turns ON/OFF grid cells into packed coil bits. Each click handler hands its data to
' MdTcpPresetMultipleRegister or MdTcpForceMultipleCoils, sends the frame over the shared mSocket,
' waits wait_time_ms, reads the reply through ReceiveModbusReply into a fixed-size buffer, and
' shows both frames in hex. Each grid is laid out by its Clear button: row 0 holds titles, row 1
' holds the values to write plus the date and time of the last write, and column n+2 maps to start
' address + n. It also saves the FC01 grid as a timestamped CSV, colours the auto-save check
' boxes, and handles disconnect.
Imports System.Data.SqlClient
Imports System.IO
Imports System.Threading
Partial Public Class Form_05_ModbusTcp01
    Inherits Form

#Region "  Modbus Tcp   Function code  =01 "

#Region "Function code 01   txt save File name   "
    ''' <summary>
    ''' Writes the FC01 grid to save\&lt;typed name&gt;_yyyyMMdd_HHmmss.csv. For example, the name
    ''' "test" saved at 14:05:09 gives a file name ending in "test_" + date + "_140509.csv".
    ''' </summary>
    Private Sub Btn_MdTcpFc01SaveCsv_Click(sender As Object, e As EventArgs) Handles Btn_MdTcpFc01SaveCsv.Click

        Try
            Dim fname As String
            Dim csvText As String
            ' Now is read once for the whole "_yyyyMMdd_HHmmss.csv" suffix, so all parts come
            ' from the same moment.
            Dim SaveTime As Date = Now
            fname = "_" + Format(SaveTime, "yyyy") +
                    Format(SaveTime, "MM") +
                    Format(SaveTime, "dd") + "_" +
                   Format(SaveTime, "HH") +
                   Format(SaveTime, "mm") +
                   Format(SaveTime, "ss") + ".csv"

            'File name 
            fname = Txt_MdTcpFc01SaveFileNameInput.Text + fname


            ' The path is relative, so it resolves against the process's current directory.
            fname = "save\" + fname
            ' The upper bound DataGridRow_show + record count gives that many lines plus one: a
            ' header line, then one line per grid row. Entries never filled stay Nothing and are
            ' written as empty lines. Rows.Count - 1 must not exceed this bound, or the index
            ' error is shown by the Catch.
            Dim CsvLines(1 + DataGridRow_show + ModbusTCP_FC01_Record_times_Currently - 1) As String   'dgv的列數
            ' Every field, including the last, is followed by a comma, so each line ends with a
            ' trailing comma.
            CsvLines(0) = Dgv_MdTcpFc01.TopLeftHeaderCell.Value & ","

            For J = 0 To Dgv_MdTcpFc01.Columns.Count - 1       'dgv的行數
                CsvLines(0) = CsvLines(0) & Dgv_MdTcpFc01.Columns.Item(J).HeaderText & ","
            Next

            For I = 1 To Dgv_MdTcpFc01.Rows.Count - 1
                CsvLines(I) = ""
                CsvLines(I) = Dgv_MdTcpFc01.Rows(I - 1).HeaderCell.Value & ","
                ' The grid's last column is skipped. Cell values are concatenated as they stand,
                ' and Nothing becomes an empty field.
                For J = 0 To Dgv_MdTcpFc01.Columns.Count - 1 - 1 '忽略Header
                    CsvLines(I) = CsvLines(I) & Dgv_MdTcpFc01(J, I - 1).Value & ","
                Next
            Next

            csvText = ""
            ' Lines are joined with vbNewLine, so the text also ends with a line break.
            For Each row In CsvLines
                csvText = csvText & row & vbNewLine
            Next
            SaveUtf8WithBom(fname, csvText) '以utf-8 的BOM CSV 格式寫入檔案，解決window 10的中文亂碼問題。

            ' Reached only on success. After an exception the box keeps the empty text the
            ' MouseDown handler set.
            Txt_MdTcpFc01SaveFileName.Text = fname + "     存檔完成"
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error",
                                  MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try


    End Sub
    ''' <summary>
    ''' MouseDown fires before Click, so the previous save message is cleared and the box turns grey
    ''' first. One handler serves both the CSV and PDF buttons.
    ''' </summary>
    Private Sub Btn_MdTcpFc03SaveCsv_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_MdTcpFc03SaveCsv.MouseDown, Btn_MdTcpFc03SavePDF.MouseDown
        Txt_MdTcpFc03SaveFileName.Text = ""
        Txt_MdTcpFc03SaveFileName.BackColor = Color.Gray
    End Sub

    ''' <summary>
    ''' Yellow marks auto-save as on and silver as off. The FC01, FC02 and FC04 boxes below follow
    ''' the same rule.
    ''' </summary>
    Private Sub CkBox_MdTcpFc03AutoSaveCsv_CheckedChanged(sender As Object, e As EventArgs) Handles CkBox_MdTcpFc03AutoSaveCsv.CheckedChanged
        If CkBox_MdTcpFc03AutoSaveCsv.Checked = True Then
            CkBox_MdTcpFc03AutoSaveCsv.BackColor = Color.Yellow
        Else
            CkBox_MdTcpFc03AutoSaveCsv.BackColor = Color.Silver
        End If

    End Sub

    Private Sub CkBox_MdTcpFc04AutoSaveCsv_CheckedChanged(sender As Object, e As EventArgs) Handles CkBox_MdTcpFc04AutoSaveCsv.CheckedChanged
        If CkBox_MdTcpFc04AutoSaveCsv.Checked = True Then
            CkBox_MdTcpFc04AutoSaveCsv.BackColor = Color.Yellow
        Else
            CkBox_MdTcpFc04AutoSaveCsv.BackColor = Color.Silver
        End If

    End Sub

    Private Sub CkBox_MdTcpFc02AutoSaveCsv_CheckedChanged(sender As Object, e As EventArgs) Handles CkBox_MdTcpFc02AutoSaveCsv.CheckedChanged
        If CkBox_MdTcpFc02AutoSaveCsv.Checked = True Then
            CkBox_MdTcpFc02AutoSaveCsv.BackColor = Color.Yellow
        Else
            CkBox_MdTcpFc02AutoSaveCsv.BackColor = Color.Silver
        End If

    End Sub

    Private Sub CkBox_MdTcpFc01AutoSaveCsv_CheckedChanged(sender As Object, e As EventArgs) Handles CkBox_MdTcpFc01AutoSaveCsv.CheckedChanged
        If CkBox_MdTcpFc01AutoSaveCsv.Checked = True Then
            CkBox_MdTcpFc01AutoSaveCsv.BackColor = Color.Yellow
        Else
            CkBox_MdTcpFc01AutoSaveCsv.BackColor = Color.Silver
        End If

    End Sub

    ''' <summary>
    ''' Clears the previous save message before the Click handler runs.
    ''' </summary>
    Private Sub Btn_MdTcpFc04SaveCsv_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_MdTcpFc04SaveCsv.MouseDown
        Txt_MdTcpFc04SaveFileName.Text = ""

    End Sub

    Private Sub Btn_MdTcpFc02SaveCsv_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_MdTcpFc02SaveCsv.MouseDown
        Txt_MdTcpFc02SaveFileName.Text = ""

    End Sub

    ''' <summary>
    ''' The FC01 Click handler writes its result into this box only after a successful save, so on
    ''' failure it stays empty.
    ''' </summary>
    Private Sub Btn_MdTcpFc01SaveCsv_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_MdTcpFc01SaveCsv.MouseDown

        Txt_MdTcpFc01SaveFileName.Text = ""

    End Sub
#End Region


#End Region


    ''' <summary>
    ''' Acts only while ModbusTCP_Connect_flag is set, so a second click does nothing. After
    ''' DisConnect the flag is cleared, the tabs are hidden, and Timer_ShowCoil and
    ''' Timer_connection_status are stopped.
    ''' </summary>
    Private Sub Btn_DisConnectMdTcpSlave_Click(sender As Object, e As EventArgs) Handles Btn_DisConnectMdTcpSlave.Click
        Try
            'it clicked disconnect!
            If ModbusTCP_Connect_flag = True Then
                DisConnect()
                ModbusTCP_Connect_flag = False
                TabControl1.Visible = False   '20231005
                Timer_ShowCoil.Enabled = False
                Lbl_connection_status.Text = " Not connected... "
                Lbl_connection_status.ForeColor = Color.Yellow
                Timer_connection_status.Enabled = False
            End If

        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error ",
                                   MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

#Region "  Modbus Tcp   Function code 16     "

#Region "  Modbus Tcp   Function code 16 Write Register Values      "

    ''' <summary>
    ''' Reads register values from row 1, clamps them to a signed 16-bit range, sends an FC16 frame,
    ''' waits, reads the reply, and stamps row 1 with the write time when the reply carries function
    ''' code 16.
    ''' </summary>
    Private Sub Btn_MdTcpFc16Write_Click(sender As Object, e As EventArgs) Handles Btn_MdTcpFc16Write.Click

        Try
            Dim ID As UInt16
            Dim Station As Byte
            Dim FuncCode As UInt16
            Dim Address As UInt16
            Dim Qty As Byte
            Dim i As Integer
            ' 0~2000   Address=1000,Qty=1000  =>  1000~1999     Value 1000~1999 

            Btn_MdTcpFc16Write.Enabled = False  '20230615
            ' The NumericUpDown Decimal values are narrowed implicitly, so a value outside a
            ' variable's type throws into the Catch. Qty is a Byte.
            ID = NmrUD_MdTcpFc16ID.Value
            Station = NmrUD_MdTcpFc16Station.Value
            FuncCode = 16
            Address = NmrUD_MdTcpFc16Address.Value
            Qty = NmrUD_MdTcpFc16Qty.Value

            ' A Qty of 0 gives an empty array and a frame with no register data.
            Dim ArrayData(Qty - 1) As UInt16
            Dim Frame() As Byte
            Dim RecvBuffer() As Byte
            Dim Number As Int16 = 0

            ' wait_time_ms is a shared field that the FC15 handler also sets.
            wait_time_ms = NmrUD_MdTcp_WaitTime.Value


            ' Column Number+2 of row 1 is register Address+Number. A cell that is not numeric
            ' makes the conversion throw into the Catch.
            For Number = 0 To Qty - 1  'the body
                '-32768~32767
                i = Dgv_MdTcpFc16.Item(Number + 2, 1).Value
                ' Out-of-range entries are clamped, and the cell is rewritten so the grid shows
                ' the value actually sent.
                If i < -32768 Then
                    i = -32768
                    Dgv_MdTcpFc16.Item(Number + 2, 1).Value = "-32768"
                End If
                If i > 32767 Then
                    i = 32767
                    Dgv_MdTcpFc16.Item(Number + 2, 1).Value = "32767"
                End If
                ' A negative value becomes its 16-bit two's complement, so the UInt16 conversion
                ' cannot overflow. For example, -1 becomes 65535 and -32768 becomes 32768.
                If i < 0 Then
                    i = i + 65536
                End If
                ArrayData(Number) = CType(i, UInt16)
            Next

            Thread.Sleep(10)

            ' FuncCode is a UInt16 here and is narrowed to the Byte parameter.
            Frame = MdTcpPresetMultipleRegister(ID, Station, Address, FuncCode, Qty, ArrayData)
            Txt_MdTcpFc16SendMsg.Text = Display_FC16_Write(Frame)

            Write_FC16(Frame)

            ' DoEvents before and after the sleep lets the form repaint the sent hex while the
            ' slave is given wait_time_ms to answer.
            Application.DoEvents()
            Thread.Sleep(wait_time_ms)
            Application.DoEvents()
            ' Byte 7 of the reply is its function code. If it is not 16, for example an exception
            ' reply with 144, the reply text and time stamp are left as MouseDown cleared them.
            RecvBuffer = Read_FC16()
            'CHECK Function code 
            If FuncCode = RecvBuffer(7) Then
                'copy array
                Dim RecvBufferS(15 - 1) As Byte
                ' RecvBufferS has the same 15 bytes as RecvBuffer, so the whole buffer is copied.
                System.Array.Copy(RecvBuffer, 0, RecvBufferS, 0, RecvBufferS.Length)
                'Modbus Tcp
                Txt_MdTcpFc16ReceiveMsg.Text = Display_FC16_Read(RecvBufferS)
                ' Column 0 gets the short date and column 1 gets the long time plus ".fff". The
                ' format of both depends on the current culture.
                Dgv_MdTcpFc16.Item(0, 1).Value = Format(Now, "d") + "  "  '20230116
                Dim milliseconds As String
                Dim WriteTime As Date = Now
                ' This keeps the milliseconds of the time shown, e.g. "678".
                milliseconds = WriteTime.ToString("fff")
                Dgv_MdTcpFc16.Item(1, 1).Value = "'" + Format(WriteTime, "T") + "." + milliseconds '20230515
                ' Moves the current cell to the time cell, which also scrolls it into view.
                Dgv_MdTcpFc16.CurrentCell = Dgv_MdTcpFc16.Item(1, 1)


            End If

            Btn_MdTcpFc16Write.Enabled = True  '20230615
        Catch ex As Exception
            ConnectError()
            MessageBox.Show(Me, ex.Message, "Error   Btn_MdTcpFc16Write_Click",
                MessageBoxButtons.OK, MessageBoxIcon.Error)

            Btn_MdTcpFc16Write.Enabled = True  '20230615

        End Try

    End Sub

    ''' <summary>
    ''' Builds an FC16 request in this order: MBAP header (transaction id, protocol 0, length, unit
    ''' id), function code, start address, quantity, byte count, then each register high byte first.
    ''' For Qty 2 there are 4 data bytes, the length field is 11, and the frame has 17 bytes.
    ''' </summary>
    Private Function MdTcpPresetMultipleRegister(ByVal id As UInt16, ByVal Station As Byte, ByVal Address As UInt16, ByVal functionCode As Byte, ByVal QtyFc16 As Byte, ByVal data() As UInt16) As Byte()
        Try

            'One word is 2 bytes, so the data part has (2*QtyFc16) bytes
            Dim Data_Byte_Length As Byte = CType(QtyFc16 * 2, Byte)
            ' The length field counts unit id, function code, address (2), quantity (2) and byte
            ' count, which is 7 bytes, plus the data. A Qty above 124 pushes this past 255, so
            ' CType throws, the Catch shows the message, and the function returns Nothing.
            Dim Data_Byte_length_Frame As Byte = CType(7 + (QtyFc16 * 2), Byte)

            'header(0 to 5) & driver add=6  =7 Byte
            Dim Frame(Data_Byte_length_Frame + 6 - 1) As Byte

            Dim Lowbyte() As Byte

            ' The transaction id is sent high byte first.
            Frame(0) = CType(id \ 256, Byte)
            Frame(1) = CType(id Mod 256, Byte)

            ' Protocol = 0
            Frame(2) = 0
            Frame(3) = 0

            'LENGTH : Byte Lengths begin at next byte to  end of frame 
            Frame(4) = 0
            ' The length never exceeds 255, so the high byte stays 0.
            Frame(5) = Data_Byte_length_Frame

            'BYTE 0 - 1:  transaction ID, 
            'BYTE 2 - 3:  protocol ID, 00 00 for modbus tcp   
            'BYTE 4 - 5:  data length, the length of byte 6 to the end of message 
            'BYTE 6:      unit ID (modbus address)
            'BYTE 7:      Modbus function, 01h, 02h, 03h, 04h, 05h, 06h, 0Fh, 10h
            'BYTE 8 - n:   data bytes

            '   station,    function code, Hi(Address), Lo(Address), Hi(Qty), Lo(Qty), Data byte count  
            'Frame(6),     Frame(7),     Frame(8),  Frame(9),  Frame(10), Frame(11), Frame(12)

            Frame(6) = Station
            Frame(7) = functionCode
            Frame(8) = CType(Address \ 256, Byte)
            Frame(9) = CType(Address Mod 256, Byte)
            ' QtyFc16 is a Byte, so this high byte is always 0.
            Frame(10) = CType(QtyFc16 \ 256, Byte)
            Frame(11) = CType(QtyFc16 Mod 256, Byte)

            Frame(12) = Data_Byte_Length

            'each register is written high byte first, then low byte
            For x As Integer = 0 To QtyFc16 - 1
                ' GetBytes follows the host byte order. On a little-endian host index 1 is the
                ' high byte, so 0x1234 gives {34, 12} and the frame gets 12 34.
                Lowbyte = BitConverter.GetBytes(data(x))
                Frame(x * 2 + 13) = Lowbyte(1)
                Frame(x * 2 + 14) = Lowbyte(0)
            Next

            Return Frame

        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error",
                                   MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Function
    ''' <summary>
    ''' Builds an FC15 request with the same header as FC16. The data bytes are copied as packed by
    ''' the caller. For Qty 10 there are 2 data bytes, the length field is 9, and the frame has 15
    ''' bytes.
    ''' </summary>
    Private Function MdTcpForceMultipleCoils(ByVal id As UInt16, ByVal Station As Byte, ByVal Address As UInt16, ByVal functionCode As Byte, ByVal QtyFc16 As Byte, ByVal data() As Byte) As Byte()
        Try

            ' FC15 : Force Multiple Coil Write

            'One byte is 8 coils
            'So  1 to 8 coils = 1 byte, 9 to 16 coils = 2 bytes, ...

            Dim Data_Byte_Length As Byte = CType((QtyFc16 \ 8), Byte)  'Integer Div, 1.5 is 1
            ' Rounds up: 8 coils need 1 byte, and 9 coils need 1 + 1 = 2.
            If ((QtyFc16 Mod 8) >= 1) Then
                Data_Byte_Length += 1
            End If

            ' A Byte quantity needs at most 32 data bytes, so this sum always fits in a Byte.
            Dim Data_Byte_length_Frame As Byte = CType(7 + Data_Byte_Length, Byte)

            'header(0 to 5) & driver add=6  =7 Byte
            Dim Frame(Data_Byte_length_Frame + 6 - 1) As Byte

            Frame(0) = CType(id \ 256, Byte)
            Frame(1) = CType(id Mod 256, Byte)

            ' Protocol = 0
            Frame(2) = 0
            Frame(3) = 0

            'LENGTH : Byte Lengths begin at next byte to  end of frame 
            Frame(4) = 0
            Frame(5) = Data_Byte_length_Frame

            'BYTE 0 - 1:  transaction ID, 
            'BYTE 2 - 3:  protocol ID, 00 00 for modbus tcp   
            'BYTE 4 - 5:  data length, the length of byte 6 to the end of message 
            'BYTE 6:      unit ID (modbus address)
            'BYTE 7:      Modbus function, 01h, 02h, 03h, 04h, 05h, 06h, 0Fh, 10h
            'BYTE 8 - n:   data bytes

            '  station, function code, Hi(Address), Lo(Address)
            Frame(6) = Station
            Frame(7) = functionCode

            Frame(8) = CType(Address \ 256, Byte)  'High
            Frame(9) = CType(Address Mod 256, Byte)  'Low

            '  Hi(Qty), Lo(Qty),  coil Data byte counts 

            Frame(10) = CType(QtyFc16 \ 256, Byte)  ' Coil numbers High 
            Frame(11) = CType(QtyFc16 Mod 256, Byte)  ' Coil numbers Low
            Frame(12) = Data_Byte_Length

            ' data must hold at least Data_Byte_Length bytes, or the index error falls into the
            ' Catch and Nothing is returned.
            For x As Integer = 0 To (Data_Byte_Length - 1)
                Frame(x + 13) = data(x)
            Next

            Return Frame

        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error",
                                   MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Function
    ''' <summary>
    ''' The NetworkStream is used only to test CanRead. The bytes are read straight from mSocket.
    ''' </summary>
    Private Function Read_FC16() As Byte()

        Dim st As New System.Net.Sockets.NetworkStream(mSocket)  '20230416
        Dim RecvBuffer(15 - 1) As Byte
        'Function code 16   total 15 Bytes

        If (st.CanRead) Then

            ' Receive is repeated until the whole reply given by the header length has arrived;
            ' positions past the reply stay 0.
            ReceiveModbusReply(RecvBuffer)

        End If

        ' An FC16 reply is 12 bytes, so the last 3 bytes of the buffer stay 0. Display_FC16_Read
        ' trims them.
        Return RecvBuffer

    End Function
    ''' <summary>
    ''' Returns the byte count that Socket.Send reports. The caller ignores it.
    ''' </summary>
    Private Function Write_FC16(ByVal frame() As Byte) As Integer

        Return mSocket.Send(frame, frame.Length, Net.Sockets.SocketFlags.None)  '20230414

    End Function

    ''' <summary>
    ''' Each byte becomes two uppercase hex digits followed by a space.
    ''' </summary>
    Private Function Display_FC16_Write(ByVal frame() As Byte) As String

        Dim output As String = String.Empty
        For Each Value In frame
            output += String.Format("{0:X2} ", Value)  'Output Hex 
        Next

        Return output

    End Function

    Private Function Display_FC16_Read(ByVal frame() As Byte) As String
        Dim output As String = String.Empty
        For Each value In frame
            output += String.Format("{0:X2} ", value)
        Next
        ' Drops the last 9 characters, which are three "XX " groups. The 15-byte buffer gives 45
        ' characters, trimmed to 36, which shows just the 12-byte reply.
        output = output.Substring(0, output.Length - 9) 'remove extra number.

        Return output
    End Function
#End Region

    ''' <summary>
    ''' Rebuilds the FC16 grid: titles in row 0, default values in row 1, and the record counter
    ''' reset.
    ''' </summary>
    Private Sub Btn_MdTcpFc16ClearDgv_Click(sender As Object, e As EventArgs) Handles Btn_MdTcpFc16ClearDgv.Click
        Try

            ' Hiding the grid while it is rebuilt avoids repainting after every change.
            Dgv_MdTcpFc16.Visible = False
            Dgv_MdTcpFc16.Rows.Clear()
            Dgv_MdTcpFc16.ClipboardCopyMode = DataGridViewClipboardCopyMode.Disable
            ' Rows(2) needs DataGridRow_show to be at least 3. The 16 titles below need
            ' DataGridColumn_show to be at least 18.
            Dgv_MdTcpFc16.RowCount = DataGridRow_show '20220706 12=》資料⾏數
            Dgv_MdTcpFc16.ColumnCount = DataGridColumn_show
            Dgv_MdTcpFc16.RowHeadersWidth = Set_RowHeadersWidth

            Dgv_MdTcpFc16.Enabled = True

            Dgv_MdTcpFc16.Rows(0).ReadOnly = False
            Dgv_MdTcpFc16.Rows(1).ReadOnly = False
            Dgv_MdTcpFc16.Rows(2).ReadOnly = True

            Dgv_MdTcpFc16.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            Dgv_MdTcpFc16.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells

            Dgv_MdTcpFc16.TopLeftHeaderCell.Value = "Modbus Tcp"
            Dgv_MdTcpFc16.Rows(0).HeaderCell.Value = "FC 16"
            Dgv_MdTcpFc16.Rows(1).HeaderCell.Value = "Set Value"

            Dgv_MdTcpFc16.Rows(0).HeaderCell.Style.BackColor = Color.Aqua '20230511
            Dgv_MdTcpFc16.Columns(1).Frozen = True
            Dgv_MdTcpFc16.Rows(0).Frozen = True

            ModbusTCP_FC16_Record_times_Currently = 0
            Lbl_MdTcpFc16RecordTimesCurrently.Text = "目前次數:　"

            ' The loop stops two columns short of the end, so the last two columns get no header
            ' or defaults. For example, Address 100 labels columns 2, 3, … as "H  100", "H  101",
            ' … and seeds row 1 with 0, 1, ….
            For j As Integer = 0 To (DataGridColumn_show - 3)

                If j >= 2 Then '20220418
                    Dgv_MdTcpFc16.Columns(j).HeaderText = "H" + "  " + CType(j - 2 + NmrUD_MdTcpFc16Address.Value, String)     '20221226
                    'show Modbus Tcp FC16 Address +n 
                    Dgv_MdTcpFc16.Item(j, 1).Value = j - 2
                End If
                Dgv_MdTcpFc16.Columns(j).SortMode = DataGridViewColumnSortMode.NotSortable
                Dgv_MdTcpFc16.Item(j, 0).Style.BackColor = Color.Aqua
            Next

            ' Titles from input_title_Fc16 fill columns 2 to 17.
            For j As Integer = 0 To 16 - 1

                Dgv_MdTcpFc16.Item(j + 2, 0).Value = input_title_Fc16(j) '20230418
            Next

            Dgv_MdTcpFc16.Item(0, 0).Value = "      Date       "
            Dgv_MdTcpFc16.Item(1, 0).Value = "       Time       "

            Dgv_MdTcpFc16.Visible = True

        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Runs before the Click handler, so stale messages and time stamps are cleared before a new
    ''' write.
    ''' </summary>
    Private Sub Btn_MdTcpFc16Write_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_MdTcpFc16Write.MouseDown
        Try
            'Clear Send & Receive messge  //20180409
            Txt_MdTcpFc16SendMsg.Clear()
            Txt_MdTcpFc16ReceiveMsg.Clear()

            '  Data grid view initial 20220113
            Dgv_MdTcpFc16.Item(0, 1).Value = ""
            Dgv_MdTcpFc16.Item(1, 1).Value = ""

        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error",
             MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#End Region
#Region "  Modbus Tcp   Function code 15     "

#Region "  Modbus Tcp   Function code 15 Write Register Values      "

    ''' <summary>
    ''' Rebuilds the FC15 grid with a fixed 100 columns. Columns 2 to 97 are 96 coil cells preset to
    ''' "OFF", and columns 98 and 99 get no label.
    ''' </summary>
    Private Sub Btn_MdTcpFc15ClearDgv_Click(sender As Object, e As EventArgs) Handles Btn_MdTcpFc15ClearDgv.Click
        Try

            Dgv_MdTcpFc15.Visible = False
            Dgv_MdTcpFc15.Rows.Clear()
            Dgv_MdTcpFc15.ClipboardCopyMode = DataGridViewClipboardCopyMode.Disable
            Dgv_MdTcpFc15.RowCount = DataGridRow_show '20220706 12=》資料⾏數
            Dgv_MdTcpFc15.ColumnCount = 100
            Dgv_MdTcpFc15.RowHeadersWidth = Set_RowHeadersWidth

            Dgv_MdTcpFc15.Enabled = True

            Dgv_MdTcpFc15.Rows(0).ReadOnly = False
            Dgv_MdTcpFc15.Rows(1).ReadOnly = False
            Dgv_MdTcpFc15.Rows(2).ReadOnly = True

            Dgv_MdTcpFc15.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            Dgv_MdTcpFc15.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells

            Dgv_MdTcpFc15.TopLeftHeaderCell.Value = "Modbus Tcp"
            Dgv_MdTcpFc15.Rows(0).HeaderCell.Value = "FC 15"
            Dgv_MdTcpFc15.Rows(1).HeaderCell.Value = "Set ON/OFF"

            Dgv_MdTcpFc15.Rows(0).HeaderCell.Style.BackColor = Color.Aqua '20230511
            Dgv_MdTcpFc15.Columns(1).Frozen = True
            Dgv_MdTcpFc15.Rows(0).Frozen = True

            ModbusTCP_FC15_Record_times_Currently = 0  '20220112 enable FC15 modify 
            Lbl_MdTcpFc15RecordTimesCurrently.Text = "目前次數:　"   '20220112

            For j As Integer = 0 To 97

                If j >= 2 Then '20220418
                    Dgv_MdTcpFc15.Columns(j).HeaderText = " Coil" + "  " + CType(j - 2 + NmrUD_MdTcpFc15Address.Value, String)    '20221226
                    'show Modbus Tcp FC15 Address +n 
                    Dgv_MdTcpFc15.Item(j, 1).Value = "OFF"
                End If
                Dgv_MdTcpFc15.Columns(j).SortMode = DataGridViewColumnSortMode.NotSortable
                Dgv_MdTcpFc15.Item(j, 0).Style.BackColor = Color.Aqua
            Next

            ' Titles from input_title_Fc15 fill the 96 coil columns.
            For j As Integer = 0 To 95  '20230418
                Dgv_MdTcpFc15.Item(j + 2, 0).Value = input_title_Fc15(j) '20230418
            Next

            Dgv_MdTcpFc15.Item(0, 0).Value = "      Date       "
            Dgv_MdTcpFc15.Item(1, 0).Value = "       Time       "
            Dgv_MdTcpFc15.Visible = True
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Relabels only columns 2 to 17 when the start address changes. Any wider columns keep their
    ''' old labels.
    ''' </summary>
    Private Sub NmrUD_MdTcpFc16Address_ValueChanged(sender As Object, e As EventArgs) Handles NmrUD_MdTcpFc16Address.ValueChanged
        Try

            For j As Integer = 0 To 15
                Dgv_MdTcpFc16.Columns(j + 2).HeaderText = "H" + "  " + CType(NmrUD_MdTcpFc16Address.Value + j, String)
            Next

            ' Mirrors the value into the hex control. Assigning a different value raises that
            ' control's ValueChanged.
            NmrUD_MdTcpFc16AddressHex.Value = NmrUD_MdTcpFc16Address.Value

        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub NmrUD_MdTcpFc15Address_ValueChanged(sender As Object, e As EventArgs) Handles NmrUD_MdTcpFc15Address.ValueChanged
        Try

            ' Covers all 96 coil columns, 2 to 97.
            For j As Integer = 0 To 95  '20230417
                Dgv_MdTcpFc15.Columns(j + 2).HeaderText = "Coil" + "  " + CType(NmrUD_MdTcpFc15Address.Value + j, String)  '20230418
            Next

            NmrUD_MdTcpFc15AddressHex.Value = NmrUD_MdTcpFc15Address.Value

        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Reads ON/OFF cells, packs them into coil bytes, sends an FC15 frame, waits, reads the
    ''' 12-byte reply, and always stamps the write time.
    ''' </summary>
    Private Sub Btn_MdTcpFc15Write_Click(sender As Object, e As EventArgs) Handles Btn_MdTcpFc15Write.Click

        Try

            Dim ID As UInt16
            Dim Station As Byte
            Dim FuncCode As Byte
            Dim Address As UInt16
            Dim Qty As Integer
            Dim I As Integer = 0

            Dim Frame() As Byte
            Dim RecvBuffer() As Byte
            Dim databitfornow As Byte
            Dim MCcount As Integer = 0   '20220720
            Btn_MdTcpFc15Write.Enabled = False  '20230615
            ID = NmrUD_MdTcpFc15ID.Value
            Station = NmrUD_MdTcpFc15Station.Value

            FuncCode = 15
            Address = NmrUD_MdTcpFc15Address.Value
            Qty = NmrUD_MdTcpFc15Qty.Value
            wait_time_ms = NmrUD_MdTcp_WaitTime.Value

            '-----------------------------------------------
            'One byte holds 8 coils
            'Qty = 1 to 8   need 1 Byte
            'Qty = 9 to 16  need 2 Bytes
            'Qty = 17 to 24 need 3 Bytes
            'Bytes = (Qty \ 8), plus 1 if (Qty Mod 8) >= 1

            Dim Byte_Length As Integer '20200103
            Dim ArrayData() As Boolean
            ReDim ArrayData(NmrUD_MdTcpFc15Qty.Value - 1) '20200103

            ' Byte_Length starts as the rounded-up byte count and then becomes the array's upper
            ' bound. For example, Qty 10 gives 2 bytes, so the upper bound is 1.
            Byte_Length = NmrUD_MdTcpFc15Qty.Value \ 8
            If (NmrUD_MdTcpFc15Qty.Value Mod 8) >= 1 Then
                Byte_Length = Byte_Length + 1
            End If
            'upper bound of the coil byte array
            Byte_Length = Byte_Length - 1

            For I = 0 To NmrUD_MdTcpFc15Qty.Value - 1  'the body
                ' Only an exact "ON" sets a coil. Anything else, including an empty cell, is sent
                ' as OFF and rewritten as "OFF".
                If Dgv_MdTcpFc15.Item(I + 2, 1).Value = "ON" Then   '20230410
                    ArrayData(I) = True
                    Dgv_MdTcpFc15.Item(I + 2, 1).Style.BackColor = Color.Yellow
                Else
                    ArrayData(I) = False
                    Dgv_MdTcpFc15.Item(I + 2, 1).Style.BackColor = Color.Silver
                    Dgv_MdTcpFc15.Item(I + 2, 1).Value = "OFF"

                    '---------------------------------FC15 restructure
                End If

            Next

            'pack the coils, 8 per byte, lowest coil in the lowest bit
            Dim ArrayData_byte(Byte_Length) As Byte
            ' Coil k goes to bit k Mod 8 of byte k \ 8. For Qty 10 with coils 0, 2 and 9 ON, the
            ' bytes are 05 02.
            databitfornow = 0
            I = 0
            For Each bit In ArrayData
                If bit Then
                    ArrayData_byte(I) = ArrayData_byte(I) Or (1 << databitfornow)
                End If
                databitfornow = databitfornow + 1
                If databitfornow >= 8 Then
                    databitfornow = 0
                    I = I + 1
                End If
            Next

            ' Qty is an Integer and is narrowed to the Byte parameter, so a value above 255 throws
            ' into the Catch.
            Qty = NmrUD_MdTcpFc15Qty.Value
            ' ArrayData_send is a byte-for-byte copy of ArrayData_byte, with the same upper bound.
            Dim ArrayData_send(Byte_Length) As Byte
            I = 0
            For Each value In ArrayData_byte
                ArrayData_send(I) = value
                I = I + 1
            Next

            Frame = MdTcpForceMultipleCoils(ID, Station, Address, FuncCode, Qty, ArrayData_send)
            Txt_MdTcpFc15SendMsg.Text = Display_FC15_Write(Frame)
            Write_FC15(Frame)

            Application.DoEvents()
            Thread.Sleep(wait_time_ms)
            Application.DoEvents()
            ' Only a reply with function code 15 in byte 7 is shown. An exception reply carries
            ' 143.
            RecvBuffer = Read_FC15()
            'CHECK Function code 
            If FuncCode = RecvBuffer(7) Then
                'copy array
                Dim RecvBufferS(12 - 1) As Byte
                System.Array.Copy(RecvBuffer, 0, RecvBufferS, 0, RecvBufferS.Length)
                'Modbus Tcp
                Txt_MdTcpFc15ReceiveMsg.Text = Display_FC15_Read(RecvBufferS)
            End If

            ' Unlike FC16, the time stamp is written even when the reply did not match.
            Dgv_MdTcpFc15.Item(0, 1).Value = Format(Now, "d") + "  "  '20230116
            Dim milliseconds As String
            Dim WriteTime As Date = Now
            milliseconds = WriteTime.ToString("fff")
            Dgv_MdTcpFc15.Item(1, 1).Value = "'" + Format(WriteTime, "T") + "." + milliseconds '20230515
            '-------------------------------

            For MCcount = Qty + 2 To 97 '20220706
                ' Cells past the written quantity are blanked. For example, Qty 10 clears columns
                ' 12 to 97, and a later write with a larger Qty reads those cells as OFF.
                Dgv_MdTcpFc15.Item(MCcount, 1).Value = ""
                Dgv_MdTcpFc15.Item(MCcount, 1).Style.BackColor = Color.Empty
            Next

            Dgv_MdTcpFc15.CurrentCell = Dgv_MdTcpFc15.Item(1, 1)
            Btn_MdTcpFc15Write.Enabled = True   '20230615

        Catch ex As Exception
            ConnectError()
            MessageBox.Show(Me, ex.Message, "Error   Btn_MdTcpFc15Write_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Btn_MdTcpFc15Write.Enabled = True  '20230615
        End Try

    End Sub


    ''' <summary>
    ''' The buffer is exactly the 12-byte FC15 reply: a 7-byte header, function code, address and
    ''' quantity.
    ''' </summary>
    Private Function Read_FC15() As Byte()

        Dim st As New System.Net.Sockets.NetworkStream(mSocket)  '20230416
        Dim RecvBuffer(12 - 1) As Byte
        'Function code 15   total 12 Bytes

        If (st.CanRead) Then

            ReceiveModbusReply(RecvBuffer)

        End If

        Return RecvBuffer

    End Function

    ''' <summary>
    ''' Fills buffer from mSocket. It first reads the 6-byte header, then reads on until 6 plus the
    ''' header's length field bytes have arrived, but never past the buffer's end.
    ''' </summary>
    Private Sub ReceiveModbusReply(ByVal buffer() As Byte)
        Dim got As Integer = 0
        Dim need As Integer = 6
        Do While got < need
            Dim n As Integer = mSocket.Receive(buffer, got, need - got, Net.Sockets.SocketFlags.None)
            ' Receive returning 0 means the peer closed the connection. The partial data is kept,
            ' and the rest of the buffer stays 0.
            If n = 0 Then Exit Do
            got += n
            If need = 6 AndAlso got >= 6 Then
                ' Bytes 4 and 5 give the length. An FC15 or FC16 reply has a length of 6, so need
                ' becomes 12. Any bytes beyond the buffer stay in the socket for the next read.
                need = Math.Min(buffer.Length, 6 + CInt(buffer(4)) * 256 + CInt(buffer(5)))
            End If
        Loop
    End Sub

    ''' <summary>
    ''' Same as Write_FC16: it reports the byte count from Socket.Send.
    ''' </summary>
    Private Function Write_FC15(ByVal frame() As Byte) As Integer

        Return mSocket.Send(frame, frame.Length, Net.Sockets.SocketFlags.None)  '20230414

    End Function

    ''' <summary>
    ''' No trimming is needed because the FC15 buffer is exactly the reply length.
    ''' </summary>
    Private Function Display_FC15_Read(ByVal frame() As Byte) As String
        Dim output As String = String.Empty
        For Each value In frame
            output += String.Format("{0:X2} ", value)
        Next

        Return output
    End Function
    Private Function Display_FC15_Write(ByVal frame() As Byte) As String

        Dim output As String = String.Empty
        For Each Value In frame
            output += String.Format("{0:X2} ", Value)  'Output Hex 
        Next

        Return output
    End Function
#End Region

#End Region

End Class
