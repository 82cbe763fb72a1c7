' Handles the Modbus TCP part of the form: saving the FC01 to FC04 result grids as timestamped CSV
' files, colouring the auto-save checkboxes, disconnecting, and writing holding registers with
' function 16. Btn_MdTcpFc16ClearDgv_Click lays out Dgv_MdTcpFc16 with register addresses in row 0
' and editable values in row 1. Btn_MdTcpFc16Write_Click then reads row 1 and clamps each value to
' the signed 16-bit range. It builds a frame with MdTcpPresetMultipleRegister, sends it over the
' shared mSocket through Write_FC16 and reads the reply with Read_FC16. Each MouseDown handler
' clears its output fields first, because WinForms raises MouseDown before Click on the same
' button.
Imports System.ComponentModel
Imports System.Drawing
Imports System.IO
Imports System.Management
Imports System.Math
Imports System.Net.Sockets
Imports System.Threading
Imports System.Text

Partial Public Class Form_88_PanasonicTwoWay
    Inherits System.Windows.Forms.Form

#Region "Modbus TCP"

    ''' <summary>
    ''' Builds the whole CSV text in memory, one array element per output line, then passes it to
    ''' SaveUtf8WithBom. The file name comes from the current time to the second, so two saves
    ''' within the same second produce the same name.
    ''' </summary>
    Private Sub Btn_MdTcpFc03SaveCsv_Click(sender As Object, e As EventArgs) Handles Btn_MdTcpFc03SaveCsv.Click
        Try
            ' The name has the form TCP_FC03_yyyyMMdd_HHmmss.csv.
            Dim timestamp = Format(Now, "yyyy") & Format(Now, "MM") & Format(Now, "dd") & "_" & Format(Now, "HH") & Format(Now, "mm") & Format(Now, "ss") & ".csv"
            timestamp = "TCP_FC03_" & timestamp
            Txt_MdTcpFc03SaveFileName.Text = timestamp

            ' The upper bound is the recorded count plus DataGridRow_show, so the array holds one
            ' element more than that sum. Element 0 is the header line. Slots the loops below
            ' never fill stay Nothing and come out as empty lines.
            Dim Timer_Array(ModbusTCP_FC03_Record_times_Currently + DataGridRow_show) As String

            ' The header line is the top-left header text followed by every column header, each
            ' ending in a comma, so the line ends with a trailing comma.
            Timer_Array(0) = Dgv_MdTcpFc03.TopLeftHeaderCell.Value & ","
            For i = 0 To Dgv_MdTcpFc03.Columns.Count - 1
                Timer_Array(0) = Timer_Array(0) & Dgv_MdTcpFc03.Columns(i).HeaderText & ","
            Next
            ' Array index j holds grid row j - 1, so data lines cover grid rows 0 through
            ' Rows.Count - 3 and cells 0 through Columns.Count - 3. With 10 rows and 8 columns
            ' that is rows 0 to 7 and cells 0 to 5. If Rows.Count - 2 exceeds the array's upper
            ' bound, an IndexOutOfRangeException reaches the Catch.
            For j = 1 To Dgv_MdTcpFc03.Rows.Count - 2
                Timer_Array(j) = ""
                ' The row header comes first on each line. A header or cell value of Nothing
                ' concatenates as empty text, leaving only its comma.
                Timer_Array(j) = Dgv_MdTcpFc03.Rows(j - 1).HeaderCell.Value & ","
                For i = 0 To Dgv_MdTcpFc03.Columns.Count - 3
                    Timer_Array(j) = Timer_Array(j) & Dgv_MdTcpFc03.Item(i, j - 1).Value & ","
                Next
            Next

            Dim SaveTxt As String = ""
            ' Every element adds a CRLF, filled or not, so the text has exactly as many lines as
            ' the array has elements.
            For Each Ele In Timer_Array
                SaveTxt &= Ele & vbCrLf
            Next

            SaveUtf8WithBom(timestamp, SaveTxt)

            ' The completion marker appears only after the save returns. A failure leaves just the
            ' name written at the start of the handler.
            Txt_MdTcpFc03SaveFileName.Text = timestamp & "     存檔完成"

        Catch ex As Exception
            ' Any failure, in building the text or in the save, is shown in a dialog and the
            ' handler ends there.
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Returns the whole text of the file at path. A missing file throws to the caller, since
    ''' nothing here catches.
    ''' </summary>
    Public Function Reader(ByVal path As String) As String
        Dim sr As New System.IO.StreamReader(path)
        Dim content As String
        content = sr.ReadToEnd()
        sr.Close()
        Return content
    End Function
    ''' <summary>
    ''' Sums comma-separated integers, e.g. "3,4,-2" gives 5. Int32.Parse accepts spaces around a
    ''' number. An empty piece, such as one left by a trailing comma, throws FormatException, and a
    ''' total beyond the Integer range throws OverflowException.
    ''' </summary>
    Public Function Calculate(ByVal st As String) As Integer
        Dim output As Integer
        Dim sp As String() = st.Split(",") ' 建立字串矩陣，儲存對應數值
        output = Int32.Parse(sp(0))
        For z = 1 To sp.Length - 1
            output += Int32.Parse(sp(z)) ' 將字串轉為數值型態並進行總和
        Next
        Return output
    End Function

    ''' <summary>
    ''' Uses the same export scheme as the FC03 handler, reading Dgv_MdTcpFc04 and sizing the array
    ''' by ModbusTCP_FC04_Record_times_Currently.
    ''' </summary>
    Private Sub Btn_MdTcpFc04SaveCsv_Click(sender As Object, e As EventArgs) Handles Btn_MdTcpFc04SaveCsv.Click
        Try
            Dim timestamp = Format(Now, "yyyy") & Format(Now, "MM") & Format(Now, "dd") & "_" & Format(Now, "HH") & Format(Now, "mm") & Format(Now, "ss") & ".csv"
            timestamp = "TCP_FC04_" & timestamp
            Txt_MdTcpFc04SaveFileName.Text = timestamp

            Dim Timer_Array(ModbusTCP_FC04_Record_times_Currently + DataGridRow_show) As String

            Timer_Array(0) = Dgv_MdTcpFc04.TopLeftHeaderCell.Value & ","
            For i = 0 To Dgv_MdTcpFc04.Columns.Count - 1
                Timer_Array(0) = Timer_Array(0) & Dgv_MdTcpFc04.Columns(i).HeaderText & ","
            Next
            ' Data lines here reach grid row Rows.Count - 2 and cell Columns.Count - 2, one row
            ' and one column further than the FC03 export. With 10 rows and 8 columns that is rows
            ' 0 to 8 and cells 0 to 6.
            For j = 1 To Dgv_MdTcpFc04.Rows.Count - 1
                Timer_Array(j) = ""
                Timer_Array(j) = Dgv_MdTcpFc04.Rows(j - 1).HeaderCell.Value & ","
                For i = 0 To Dgv_MdTcpFc04.Columns.Count - 1 - 1
                    Timer_Array(j) = Timer_Array(j) & Dgv_MdTcpFc04.Item(i, j - 1).Value & ","
                Next
            Next

            Dim SaveTxt As String = ""
            For Each Ele In Timer_Array
                SaveTxt &= Ele & vbCrLf
            Next

            SaveUtf8WithBom(timestamp, SaveTxt)

            Txt_MdTcpFc04SaveFileName.Text = timestamp & "     存檔完成"

        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same layout and ranges as the FC04 export, reading Dgv_MdTcpFc02 and sizing the
    ''' array by ModbusTCP_FC02_Record_times_Currently.
    ''' </summary>
    Private Sub Btn_MdTcpFc02SaveCsv_Click(sender As Object, e As EventArgs) Handles Btn_MdTcpFc02SaveCsv.Click
        Try
            Dim timestamp = Format(Now, "yyyy") & Format(Now, "MM") & Format(Now, "dd") & "_" & Format(Now, "HH") & Format(Now, "mm") & Format(Now, "ss") & ".csv"
            timestamp = "TCP_FC02_" & timestamp
            Txt_MdTcpFc02SaveFileName.Text = timestamp

            Dim Timer_Array(ModbusTCP_FC02_Record_times_Currently + DataGridRow_show) As String

            Timer_Array(0) = Dgv_MdTcpFc02.TopLeftHeaderCell.Value & ","
            For i = 0 To Dgv_MdTcpFc02.Columns.Count - 1
                Timer_Array(0) = Timer_Array(0) & Dgv_MdTcpFc02.Columns(i).HeaderText & ","
            Next
            For j = 1 To Dgv_MdTcpFc02.Rows.Count - 1
                Timer_Array(j) = ""
                Timer_Array(j) = Dgv_MdTcpFc02.Rows(j - 1).HeaderCell.Value & ","
                For i = 0 To Dgv_MdTcpFc02.Columns.Count - 1 - 1
                    Timer_Array(j) = Timer_Array(j) & Dgv_MdTcpFc02.Item(i, j - 1).Value & ","
                Next
            Next

            Dim SaveTxt As String = ""
            For Each Ele In Timer_Array
                SaveTxt &= Ele & vbCrLf
            Next

            SaveUtf8WithBom(timestamp, SaveTxt)

            Txt_MdTcpFc02SaveFileName.Text = timestamp & "     存檔完成"

        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same layout and ranges as the FC04 export, reading Dgv_MdTcpFc01 and sizing the
    ''' array by ModbusTCP_FC01_Record_times_Currently.
    ''' </summary>
    Private Sub Btn_MdTcpFc01SaveCsv_Click(sender As Object, e As EventArgs) Handles Btn_MdTcpFc01SaveCsv.Click
        Try
            Dim timestamp = Format(Now, "yyyy") & Format(Now, "MM") & Format(Now, "dd") & "_" & Format(Now, "HH") & Format(Now, "mm") & Format(Now, "ss") & ".csv"
            timestamp = "TCP_FC01_" & timestamp
            Txt_MdTcpFc01SaveFileName.Text = timestamp

            Dim Timer_Array(ModbusTCP_FC01_Record_times_Currently + DataGridRow_show) As String

            Timer_Array(0) = Dgv_MdTcpFc01.TopLeftHeaderCell.Value & ","
            For i = 0 To Dgv_MdTcpFc01.Columns.Count - 1
                Timer_Array(0) = Timer_Array(0) & Dgv_MdTcpFc01.Columns(i).HeaderText & ","
            Next
            For j = 1 To Dgv_MdTcpFc01.Rows.Count - 1
                Timer_Array(j) = ""
                Timer_Array(j) = Dgv_MdTcpFc01.Rows(j - 1).HeaderCell.Value & ","
                For i = 0 To Dgv_MdTcpFc01.Columns.Count - 1 - 1
                    Timer_Array(j) = Timer_Array(j) & Dgv_MdTcpFc01.Item(i, j - 1).Value & ","
                Next
            Next

            Dim SaveTxt As String = ""
            For Each Ele In Timer_Array
                SaveTxt &= Ele & vbCrLf
            Next

            SaveUtf8WithBom(timestamp, SaveTxt)

            Txt_MdTcpFc01SaveFileName.Text = timestamp & "     存檔完成"

        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' 滑鼠按下 - Modbus tcp FC03 保存 csv 控件
    ''' </summary>
    ''' <param name="sender">不使用</param>
    ''' <param name="e">不使用</param>
    Private Sub Btn_MdTcpFc03SaveCsv_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_MdTcpFc03SaveCsv.MouseDown
        ' Runs before the Click handler on the same button, so the name box is blank until the
        ' save writes the new name.
        Txt_MdTcpFc03SaveFileName.Text = ""
    End Sub
    ''' <summary>
    ''' ModbusTCP 自動保存 開關控件
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub CkBox_MdTcpFc03AutoSaveCsv_CheckedChanged(sender As Object, e As EventArgs) Handles CkBox_MdTcpFc03AutoSaveCsv.CheckedChanged
        ' Only the background colour reacts here: yellow while checked, silver while cleared.
        If CkBox_MdTcpFc03AutoSaveCsv.Checked Then
            CkBox_MdTcpFc03AutoSaveCsv.BackColor = Color.Yellow
        Else
            CkBox_MdTcpFc03AutoSaveCsv.BackColor = Color.Silver
        End If
    End Sub
    ''' <summary>
    ''' ModbusTCP 自動保存 開關控件
    ''' </summary>
    Private Sub CkBox_MdTcpFc04AutoSaveCsv_CheckedChanged(sender As Object, e As EventArgs) Handles CkBox_MdTcpFc04AutoSaveCsv.CheckedChanged
        If CkBox_MdTcpFc04AutoSaveCsv.Checked Then
            CkBox_MdTcpFc04AutoSaveCsv.BackColor = Color.Yellow
        Else
            CkBox_MdTcpFc04AutoSaveCsv.BackColor = Color.Silver
        End If
    End Sub
    ''' <summary>
    ''' ModbusTCP 自動保存 開關控件
    ''' </summary>
    Private Sub CkBox_MdTcpFc02AutoSaveCsv_CheckedChanged(sender As Object, e As EventArgs) Handles CkBox_MdTcpFc02AutoSaveCsv.CheckedChanged
        If CkBox_MdTcpFc02AutoSaveCsv.Checked Then
            CkBox_MdTcpFc02AutoSaveCsv.BackColor = Color.Yellow
        Else
            CkBox_MdTcpFc02AutoSaveCsv.BackColor = Color.Silver
        End If
    End Sub
    ''' <summary>
    ''' ModbusTCP 自動保存 開關控件
    ''' </summary>
    Private Sub CkBox_MdTcpFc01AutoSaveCsv_CheckedChanged(sender As Object, e As EventArgs) Handles CkBox_MdTcpFc01AutoSaveCsv.CheckedChanged
        If CkBox_MdTcpFc01AutoSaveCsv.Checked Then
            CkBox_MdTcpFc01AutoSaveCsv.BackColor = Color.Yellow
        Else
            CkBox_MdTcpFc01AutoSaveCsv.BackColor = Color.Silver
        End If
    End Sub
    ''' <summary>
    ''' 滑鼠按下 - Modbus tcp FC04 保存 csv 控件
    ''' </summary>
    ''' <param name="sender">不使用</param>
    ''' <param name="e">不使用</param>
    Private Sub Btn_MdTcpFc04SaveCsv_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_MdTcpFc04SaveCsv.MouseDown
        ' Clears the FC04 name box ahead of its Click handler, the same way as the FC03 MouseDown.
        Txt_MdTcpFc04SaveFileName.Text = ""
    End Sub
    ''' <summary>
    ''' 滑鼠按下 - Modbus tcp FC02 保存 csv 控件
    ''' </summary>
    ''' <param name="sender">不使用</param>
    ''' <param name="e">不使用</param>
    Private Sub Btn_MdTcpFc02SaveCsv_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_MdTcpFc02SaveCsv.MouseDown
        ' Clears the FC02 name box ahead of its Click handler.
        Txt_MdTcpFc02SaveFileName.Text = ""
    End Sub

    ''' <summary>
    ''' 滑鼠按下 - Modbus tcp FC01 保存 csv 控件
    ''' </summary>
    ''' <param name="sender">不使用</param>
    ''' <param name="e">不使用</param>
    Private Sub Btn_MdTcpFc01SaveCsv_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_MdTcpFc01SaveCsv.MouseDown
        ' Clears the FC01 name box ahead of its Click handler.
        Txt_MdTcpFc01SaveFileName.Text = ""
    End Sub


    ''' <summary>
    ''' Btn_DisConnectMdTcpSlave
    ''' Modbus TCP Disconnect
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub Btn_DisConnectMdTcpSlave_Click(sender As Object, e As EventArgs) Handles Btn_DisConnectMdTcpSlave.Click

        Try
            ' DisConnect runs only while ModbusTCP_Connect_flag is True, so a click while not
            ' connected does nothing. Errors from DisConnect are shown, not rethrown.
            If ModbusTCP_Connect_flag = True Then
                DisConnect()
            End If
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error ", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub


    ''' <summary>
    ''' Sends one FC16 write of the row-1 values. After a fixed wait it reads the reply and stamps
    ''' the date and time into row 1 when the reply carries function code 16.
    ''' </summary>
    Private Sub Btn_MdTcpFc16Write_Click(sender As Object, e As EventArgs) Handles Btn_MdTcpFc16Write.Click

        Try

            'FC16(0x10) Preset Multiple Register)
            'PLC 到 PC
            '起始資料   資料起始位址   寄存器數量     位元數量      資料        CRC 校驗
            '0x11 0x10  0x00 0x14     0x00 0x02      0x04       0x00 0x0A 0x01 0x02 幀尾校驗
            'Transaction    Protocol ID    Length    Unit ID     Function Code
            '0x0001	        0x0000	        0x0000	    0x01	     0x10	
            'Register Address	No. of Registers	 Byte Count	   Register Value    Register Value
            '2 bytes	        2 bytes	           1 byte	      2 bytes 	         2 bytes
            '0x02	            0x1001	        0x02	       0x00	       0x14	
            Dim transactionId = CType(1, UShort)                                    'Transaction Identifier
            ' The transaction ID and unit ID are fixed at 1, so every request carries the same
            ' identifiers.
            Dim stationId = CType(1, Byte)                                          'Station ID
            Dim functionId = CType(16, UShort)                                      'FUNCTIO ID
            Dim startAddress = CType(NmrUD_MdTcpFc16Address.Value, UShort)          'Address
            ' A quantity above 255 throws OverflowException in the conversion to Byte, and the
            ' Catch routes it to ConnectError.
            Dim e_len = CType(NmrUD_MdTcpFc16Qty.Value, Byte)                       'Length

            Dim OUTPUTbyteSend As Integer
            ' The array holds one UShort per register. With quantity 0 it is empty and the loop is
            ' skipped, but a 13-byte frame with no register values is still built and sent.
            Dim newDataSend(e_len - 1) As UShort
            For i As Short = 0 To e_len - 1
                ' Value i is taken from column i + 2 of row 1, because columns 0 and 1 hold the
                ' date and time. An empty cell converts to 0, while non-numeric text throws
                ' InvalidCastException.
                OUTPUTbyteSend = Dgv_MdTcpFc16.Item(i + 2, 1).Value
                ' Out-of-range input is clamped and written back to the cell, so the grid shows
                ' what is actually sent; for example, 40000 becomes 32767.
                If OUTPUTbyteSend < -32768 Then
                    OUTPUTbyteSend = -32768
                    Dgv_MdTcpFc16.Item(i + 2, 1).Value = "-32768"
                End If
                If OUTPUTbyteSend > 32767 Then
                    OUTPUTbyteSend = 32767
                    Dgv_MdTcpFc16.Item(i + 2, 1).Value = "32767"
                End If
                ' Negative values become their 16-bit two's-complement pattern: -1 becomes 65535
                ' and -32768 becomes 32768.
                If OUTPUTbyteSend < 0 Then
                    OUTPUTbyteSend = OUTPUTbyteSend + 65536
                End If
                newDataSend(i) = OUTPUTbyteSend                                     'Data
            Next

            System.Threading.Thread.Sleep(10)
            ' functionId, a UShort holding 16, is narrowed to the Byte parameter. If the builder
            ' fails, it returns Nothing, and Display_FC16_Write then throws on it, landing in the
            ' Catch.
            Dim Byte16 As Byte() = MdTcpPresetMultipleRegister(transactionId, stationId, startAddress, functionId, e_len, newDataSend)
            Txt_MdTcpFc16SendMsg.Text = Display_FC16_Write(Byte16)
            Write_FC16(Byte16)

            ' The 150 ms wait gives the device time to answer, so the single Receive in Read_FC16
            ' is more likely to get the whole reply at once.
            System.Threading.Thread.Sleep(150)
            Dim ReadByte16 As Byte() = Read_FC16()                                'Modbus回傳PLC實時資料
            ' slaveID：ReadByte(6)
            ' FunctionCode：ReadByte(7)
            If functionId = ReadByte16(7) Then

                ' Only a reply whose byte 7 equals 16 reaches this point. Another code, or a short
                ' reply that leaves byte 7 at 0, leaves the stamp cells empty. REAL16 copies the
                ' full 15-byte buffer.
                Dim REAL16(14) As Byte
                Array.Copy(ReadByte16, 0, REAL16, 0, REAL16.Length)
                Txt_MdTcpFc16ReceiveMsg.Text = Display_FC16_Read(REAL16)

                ' The short date goes to column 0 of row 1. Column 1 gets the long time plus
                ' three-digit milliseconds, stored with a leading apostrophe.
                Dgv_MdTcpFc16.Item(0, 1).Value = Format(Now, "d") & "  "
                ' The milliseconds of the same moment serve as the fraction after the seconds.
                Dim StampTime As DateTime = Now
                Dim Milliseconds As String = StampTime.ToString("fff")
                Dgv_MdTcpFc16.Item(1, 1).Value = "'" & Format(StampTime, "T") & "." & Milliseconds
                ' Making the time cell current scrolls the grid so the new stamp is visible.
                Dgv_MdTcpFc16.CurrentCell = Dgv_MdTcpFc16.Item(1, 1)
            End If

        Catch ex As Exception
            ' Every failure in the write path calls ConnectError before the message is shown,
            ' including bad cell input or a failed frame build.
            ConnectError()
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub


    ''' <summary>
    ''' Builds the frame as a 6-byte header (transaction, protocol, length) followed by unit ID,
    ''' function code, address, quantity, byte count and the register data. For 2 registers,
    ''' byteCount is 4, Length is 11, and the frame is 17 bytes with data in indices 13 to 16.
    ''' </summary>
    Private Function MdTcpPresetMultipleRegister(id As UShort, Station As Byte, Address As UShort,
                                                 functionCode As Byte, QtyFc16 As Byte, data As UShort()) As Byte()
        Try
            Dim byteCount = CType(QtyFc16 * 2, Byte)                            '資料長度
            ' Length counts the 7 bytes from unit ID through byte count plus the data bytes.
            Dim e_len = CType(7 + QtyFc16 * 2, Byte)                           'Frame長度(後面bytes長度)

            Dim send(e_len + 6 - 1) As Byte

            ' Each 16-bit field is split with integer division and Mod, e.g. id 258 gives 1 then
            ' 2.
            send(0) = id \ 256                                                  'Transaction Identifier
            send(1) = id Mod 256                                                'Transaction Identifier
            send(2) = 0                                                         'Protocol ID
            send(3) = 0                                                         'Protocol ID
            ' The high byte of Length stays 0 because e_len is a Byte and so at most 255.
            send(4) = 0                                                         'Length
            send(5) = e_len                                                     'Length
            send(6) = Station                                                   'Unit ID
            send(7) = functionCode                                              'Function Code
            '--------
            send(8) = Address \ 256                                               'Register Address , 計算Address的高位byte
            send(9) = Address Mod 256                                             'Register Address , 計算Address的低位byte
            ' QtyFc16 is a Byte, so the quantity's high byte is always 0.
            send(10) = QtyFc16 \ 256                                              'No. of Registers , 計算Qty的高位byte
            send(11) = QtyFc16 Mod 256                                            'No. of Registers , 計算Qty的低位byte
            send(12) = byteCount                                                'Byte Count
            For i = 0 To QtyFc16 - 1                                            'Register Value,數值
                Dim newData() As Byte
                ' BitConverter returns bytes in the machine's order. On a little-endian machine
                ' index 1 is the high byte, so registers go out high byte first; for example,
                ' 0x1234 is sent as 12 then 34.
                newData = BitConverter.GetBytes(data(i))                    '若data為無符號數據，則使用ushort
                send(i * 2 + 13) = newData(1)                               'Register Value 高位byte
                send(i * 2 + 14) = newData(0)                               'Register Value 低位byte
            Next

            Return send
        Catch ex As Exception
            ' On failure the message is shown and the function returns Nothing. Failures include
            ' QtyFc16 above 124, which pushes e_len past 255, or data holding fewer than QtyFc16
            ' values.
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Function
    ''' <summary>
    ''' Builds the same header as the register builder, but the data is packed coil bytes counted as
    ''' quantity divided by 8, rounded up. For example, 10 coils give 2 data bytes, Length 9 and a
    ''' 15-byte frame. data must hold at least byteCount bytes, which are copied unchanged.
    ''' </summary>
    Private Function MdTcpForceMultipleCoils(id As UShort, Station As Byte, Address As UShort,
                                           functionCode As Byte, QtyFc16 As Byte, data As Byte()) As Byte()
        Try
            Dim byteCount = CType(QtyFc16 \ 8, Byte)                            '資料長度
            If (QtyFc16 Mod 8 >= 1) Then byteCount = byteCount + 1
            Dim e_len = CType(7 + byteCount, Byte)                  'Frame長度(後面bytes長度)

            Dim send(e_len + 6 - 1) As Byte

            send(0) = id \ 256                                                  'Transaction Identifier
            send(1) = id Mod 256                                                'Transaction Identifier
            send(2) = 0                                                         'Protocol ID
            send(3) = 0                                                         'Protocol ID
            send(4) = 0                                                         'Length
            send(5) = e_len                                                     'Length
            send(6) = Station                                                   'Unit ID
            send(7) = functionCode                                              'Function Code
            '--------
            send(8) = Address \ 256                                            'Register Address , 計算Address的高位byte
            send(9) = Address Mod 256                                          'Register Address , 計算Address的低位byte
            send(10) = QtyFc16 \ 256                                             'No. of Registers , 計算Qty的高位byte
            send(11) = QtyFc16 Mod 256                                           'No. of Registers , 計算Qty的低位byte
            send(12) = byteCount                                               'Byte Count
            For i = 0 To byteCount - 1                                          'Register Value,數值
                send(i + 13) = data(i)                                 'Register Value
            Next
            Return send
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Function

    ''' <summary>
    ''' The NetworkStream serves only the CanRead check; the read itself goes straight to mSocket.
    ''' One Receive call takes up to 15 bytes, and any bytes not received stay 0.
    ''' </summary>
    Private Function Read_FC16() As Byte()
        '-----Receive message-----
        Dim ns As New NetworkStream(mSocket)

        Dim Read_bytes As Byte()
        Read_bytes = New Byte(14) {}

        If (ns.CanRead) Then
            mSocket.Receive(Read_bytes, Read_bytes.Length, SocketFlags.None)
        End If
        Return Read_bytes
    End Function

    ''' <summary>
    ''' Returns the byte count reported by a single Send on mSocket.
    ''' </summary>
    Private Function Write_FC16(ByVal frame As Byte()) As Integer
        Return mSocket.Send(frame, frame.Length, SocketFlags.None)
    End Function
    ''' <summary>
    ''' Writes each byte as two uppercase hex digits plus a space, e.g. bytes 0x00, 0x10 give "00 10
    ''' ".
    ''' </summary>
    Private Function Display_FC16_Write(ByVal frame As Byte()) As String
        Dim ModbusCode1 As String = String.Empty

        For Each value As Byte In frame
            ModbusCode1 = ModbusCode1 & String.Format("{0:X2} ", value)
        Next
        Return ModbusCode1
    End Function
    ''' <summary>
    ''' Uses the same formatting, then drops the last 9 characters, which are three bytes. A 15-byte
    ''' buffer therefore shows 12 bytes, the size of a normal FC16 reply. A frame shorter than 3
    ''' bytes throws ArgumentOutOfRangeException.
    ''' </summary>
    Private Function Display_FC16_Read(ByVal frame As Byte()) As String
        Dim ModbusCode1 As String = String.Empty

        For Each value As Byte In frame
            ModbusCode1 = ModbusCode1 & String.Format("{0:X2} ", value)
        Next
        ModbusCode1 = ModbusCode1.Substring(0, ModbusCode1.Length - 9)
        Return ModbusCode1
    End Function


    ''' <summary>
    ''' Rebuilds Dgv_MdTcpFc16 from scratch and resets the FC16 record counter. Rows 0 and 2 are
    ''' read-only and row 1 stays editable for the values the write handler reads. DataGridRow_show
    ''' must be at least 3, or the Rows(2) access throws and the dialog shows the error.
    ''' </summary>
    Private Sub Btn_MdTcpFc16ClearDgv_Click(sender As Object, e As EventArgs) Handles Btn_MdTcpFc16ClearDgv.Click

        Try
            Me.Dgv_MdTcpFc16.Rows.Clear()
            Dgv_MdTcpFc16.ClipboardCopyMode = DataGridViewClipboardCopyMode.Disable
            Me.Dgv_MdTcpFc16.RowCount = DataGridRow_show                                      'DataGridView 的 rowCount 值是 DataGridView 中現有的資料列數目。
            Me.Dgv_MdTcpFc16.ColumnCount = DataGridColumn_show                               'DataGridView 的 columnCount 值是 DataGridView 中現有的資料欄數目。
            Me.Dgv_MdTcpFc16.RowHeadersWidth = 140
            Me.Dgv_MdTcpFc16.Enabled = True
            Me.Dgv_MdTcpFc16.Rows(0).ReadOnly = True
            Me.Dgv_MdTcpFc16.Rows(2).ReadOnly = True


            Me.Dgv_MdTcpFc16.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            Me.Dgv_MdTcpFc16.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
            Me.Dgv_MdTcpFc16.TopLeftHeaderCell.Value = " Modbus tcp "
            Me.Dgv_MdTcpFc16.Rows(0).HeaderCell.Value = "FunCtion 16"
            Me.Dgv_MdTcpFc16.Rows(1).HeaderCell.Value = " Set Value "
            Me.Dgv_MdTcpFc16.Rows(0).HeaderCell.Style.BackColor = Color.Aqua
            ' Freezing column 1 and row 0 keeps the date and time columns and the address row
            ' visible while scrolling.
            Me.Dgv_MdTcpFc16.Columns(1).Frozen = True
            Me.Dgv_MdTcpFc16.Rows(0).Frozen = True
            ModbusTCP_FC16_Record_times_Currently = 0

            Me.Lbl_MdTcpFc16RecordTimesCurrently.Text = "目前次數:　"
            ' The last two columns get no heading or values. From column 2 on, row 0 holds the
            ' register address counted up from NmrUD_MdTcpFc16Address, and row 1 starts at 0, 1, 2
            ' and so on.
            For i = 0 To DataGridColumn_show - 3
                If i >= 2 Then
                    Me.Dgv_MdTcpFc16.Columns(i).HeaderText = " Holding"
                    ' For example, with NmrUD_MdTcpFc16Address at 100, columns 2, 3 and 4 show
                    ' addresses 100, 101, 102 and set values 0, 1, 2.
                    Me.Dgv_MdTcpFc16.Item(i, 0).Value = (i - 2) + NmrUD_MdTcpFc16Address.Value
                    Me.Dgv_MdTcpFc16.Item(i, 1).Value = i - 2
                End If
                Me.Dgv_MdTcpFc16.Columns(i).SortMode = DataGridViewColumnSortMode.NotSortable   'SortMode 標題行
                Me.Dgv_MdTcpFc16.Item(i, 0).Style.BackColor = Color.Aqua
            Next
            Me.Dgv_MdTcpFc16.Item(0, 0).Value = " Date  "
            Me.Dgv_MdTcpFc16.Item(1, 0).Value = " Time  "
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub


    ''' <summary>
    ''' Clears the message boxes and the stamp cells before the Click handler runs. A write that
    ''' fails or gets no matching reply therefore leaves them empty rather than showing the previous
    ''' result.
    ''' </summary>
    Private Sub Btn_MdTcpFc16Write_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_MdTcpFc16Write.MouseDown
        Try

            Txt_MdTcpFc16SendMsg.Clear()
            Txt_MdTcpFc16ReceiveMsg.Clear()

            Me.Dgv_MdTcpFc16.Item(0, 1).Value = ""
            Me.Dgv_MdTcpFc16.Item(1, 1).Value = ""
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
#End Region

End Class
