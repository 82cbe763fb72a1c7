' Builds Modbus TCP request frames and sends them over the shared socket mSocket: writing one
' holding register (or two through function 16), switching a single coil on or off, and reading
' discrete inputs. It then waits the user-set delay wait_time_ms, reads the reply and shows both
' frames as hex text. Each button handler disables its button, reads the numeric fields and builds
' a frame with a shared builder. It then displays and sends the frame, sleeps, reads and shows the
' reply, and re-enables the button; any exception goes to ConnectError and a message box. The
' discrete-input handler unpacks the reply's data bytes into booleans and writes them as ON/OFF
' cells, either into a log grid with one row per read or into a transposed "straight" grid. A read
' counter, which the clear routine also resets, triggers a CSV save and grid reset once it reaches
' the record limit.
Partial Public Class Form_05_ModbusTcp01
    Inherits System.Windows.Forms.Form


#Region "Modbus TCP FC06 Write Single Reg "

    ''' <summary>
    ''' The radio buttons pick the mode: the one-word mode sends function 6 with a single 16-bit
    ''' value, and the two-word mode splits a 32-bit decimal into two words and sends them with
    ''' function 16.
    ''' </summary>
    Private Sub Btn_MdTcpFc06Write_Click(sender As Object, e As EventArgs) Handles Btn_MdTcpFc06Write.Click
        Try
            ' The button stays disabled until the exchange ends, so clicks handled by DoEvents
            ' during the wait cannot start a second exchange on the same socket.
            Btn_MdTcpFc06Write.Enabled = False
            Dim id As UInt16
            Dim station As Byte
            Dim functionCode As Byte = 6
            Dim Address As UInt16
            Dim data As UInt16
            Dim data2 As UInt16
            Dim data_Int16 As Int16
            Dim data2_Int16 As Int16

            id = Convert.ToUInt16(NmrUD_MdTcpFc06ID.Value)
            station = Convert.ToByte(NmrUD_MdTcpFc06Station.Value)
            Address = Convert.ToUInt16(NmrUD_MdTcpFc06Address.Value)


            Dim value01_int32 As Int32 = Convert.ToInt32(NmrUD_MdTcpFc06SetDecValue1word.Value)
            ' wait_time_ms is a shared field read by every handler in this class; a value above
            ' 32767 makes Convert.ToInt16 throw, which lands in the Catch below.
            wait_time_ms = Convert.ToInt16(NmrUD_MdTcp_WaitTime.Value)

            If RdBtn_MdTcpFc06_1wordDec.Checked = True Then
                ' Negative input is mapped to its 16-bit two's complement form, for example -1
                ' becomes 65535 (FFFF) and -32768 becomes 32768 (8000); values above 65535 make
                ' Convert.ToUInt16 throw.
                If value01_int32 < 0 Then
                    value01_int32 += 65536
                End If
                data = Convert.ToUInt16(value01_int32)

                Dim sd As Byte()
                sd = MdTcpWriteSingleRegister(id, station, Address, functionCode, data)
                Txt_MdTcpFc06SendMsg.Text = Display_FC06(sd)
                Write_FC06(sd)
                ' DoEvents before and after the sleep lets the form repaint the send text; the
                ' sleep itself still blocks the UI thread for the whole wait.
                Application.DoEvents()
                System.Threading.Thread.Sleep(wait_time_ms)
                Application.DoEvents()
                Dim rd As Byte()
                rd = Read_FC06()
                Dim rs As Byte()
                ' ReDim rs(11) gives 12 bytes, the size of a function 6 reply, which echoes the
                ' request: 6 header bytes, unit, function, 2 address bytes and 2 value bytes.
                ReDim rs(11)
                Array.Copy(rd, 0, rs, 0, rs.Length)
                Txt_MdTcpFc06ReceiveMsg.Text = Display_FC06(rs)
            End If

            If RdBtn_MdTcpFc06_2wordDec.Checked = True Then
                ' The 32-bit value is parsed from the control's Text and formatted as exactly
                ' eight hex digits, so the first four are the high word and the last four the low
                ' word. For example, 70000 gives 00011170, so high = 1 and low = 4464, and -2
                ' gives FFFFFFFE, so high = 65535 and low = 65534.
                value01_int32 = CType(NmrUD_MdTcpFc06SetDecValue2word.Text, Integer)
                Txt_Hex_All.Text = Hex(value01_int32)
                Txt_Hex_All_02.Text = String.Format("{0:X8}", value01_int32)
                Txt_hex_low.Text = Mid(Txt_Hex_All_02.Text, 5, 4)
                Txt_hex_high.Text = Mid(Txt_Hex_All_02.Text, 1, 4)
                Txt_Dec_low.Text = Convert.ToInt32(Txt_hex_low.Text, 16)
                Txt_Dec_high.Text = Convert.ToInt32(Txt_hex_high.Text, 16)

                ' The decimal strings are converted implicitly into the UInt16 words that are
                ' actually sent.
                data = Txt_Dec_low.Text
                data2 = Txt_Dec_high.Text
                ' The signed Int16 copies only feed the test text boxes: a word of 32768 or more
                ' is shown minus 65536, for example 65534 shows as -2.
                If CDbl(Txt_Dec_low.Text) >= 32768 Then
                    data_Int16 = CDbl(Txt_Dec_low.Text) - 65536
                    Txt_Dec_low_test.Text = data_Int16
                Else
                    data_Int16 = CType(Txt_Dec_low.Text, Int16)
                    Txt_Dec_low_test.Text = data_Int16
                End If
                If CDbl(Txt_Dec_high.Text) >= 32768 Then
                    data2_Int16 = CDbl(Txt_Dec_high.Text) - 65536
                    Txt_Dec_high_test.Text = data2_Int16
                Else
                    data2_Int16 = CType(Txt_Dec_high.Text, Int16)
                    Txt_Dec_high_test.Text = data2_Int16
                End If

                ' Setting functionCode to 16 here also makes the reply check below compare the
                ' reply's function byte against 16.
                functionCode = 16
                Dim data_length As Byte
                data_length = 2
                ' The low word goes first in the array and the high word second.
                Dim data_array(data_length - 1) As UInt16
                data_array(0) = data
                data_array(1) = data2
                System.Threading.Thread.Sleep(10)

                Dim sd As Byte()
                sd = MdTcpPresetMultipleRegister(id, station, Address, functionCode, data_length, data_array)
                Txt_MdTcpFc06SendMsg.Text = Display_FC16_Write(sd)
                Write_FC16(sd)

                System.Threading.Thread.Sleep(wait_time_ms)

                Dim rd As Byte()
                rd = Read_FC16()
                ' Byte 7 of a reply is its function code; the reply is shown only when it echoes
                ' 16, while a Modbus exception reply carries the code with its high bit set and is
                ' not displayed.
                If functionCode = rd(7) Then
                    Dim rs As Byte()
                    ReDim rs(14)
                    Array.Copy(rd, 0, rs, 0, rs.Length)
                    Txt_MdTcpFc06ReceiveMsg.Text = Display_FC16_Read(rs)
                End If


            End If

            Btn_MdTcpFc06Write.Enabled = True

        Catch ex As Exception
            ' Both the error path and the normal path re-enable the button, so a failed exchange
            ' never leaves it disabled.
            ConnectError()
            MessageBox.Show(Me, ex.Message,
                            "Error   Btn_MdTcpFc06Write_Click",
                        MessageBoxButtons.OK, MessageBoxIcon.Error)
            Btn_MdTcpFc06Write.Enabled = True
        End Try
    End Sub

    ''' <summary>
    ''' Lays out a 12-byte frame with every multi-byte field high byte first. For example, id=1,
    ''' station=1, Address=300 and data=0x1234 give 00 01 00 00 00 06 01 06 01 2C 12 34.
    ''' </summary>
    Friend Shared Function MdTcpWriteSingleRegister(ByVal id As UInt16, ByVal station As Byte,
                                               ByVal Address As UInt16, ByVal functionCode As Byte, ByVal data As UInt16) As Byte()
        Dim frame(11) As Byte
        ' On a little-endian machine BitConverter puts the low byte at tmp(0), which is why tmp(1)
        ' is written first below to keep the value big-endian.
        Dim tmp() As Byte = BitConverter.GetBytes(data)
        '封包標頭  MBAP   Header  

        frame(0) = CType(id \ 256, Byte)          ' ID 高位元
        frame(1) = CType(id Mod 256, Byte)        ' ID 低位元(TCP Port_num 最大值= 65535)
        frame(2) = 0                              ' 通訊協定 0 為 由藉板，最大值= 255
        frame(3) = 0                              ' 通訊協定 0 為 Modbus，最大值= 255
        frame(4) = 0                              ' 1-8bit 到裝置後面的資料長度數字，最大值= 255
        ' The 6 counts the bytes after this header field: unit, function, two address bytes and
        ' two value bytes.
        frame(5) = 6                              ' 9-16bit 到裝置後面的資料長度數字 最大值= 255 
        '封包資料  FC Data
        frame(6) = station           ' 從站號     
        frame(7) = functionCode      ' 傳送功能碼= 6: Write 1 word 
        frame(8) = CType(Address \ 256, Byte)     ' 寄存器起始元件位址 最大值= 65535
        frame(9) = CType(Address Mod 256, Byte)   '
        frame(10) = tmp(1)                 '高8 bit
        frame(11) = tmp(0)                 '低8 bit

        Return frame
    End Function

    ''' <summary>
    ''' The NetworkStream wrapper is used only for its CanRead check; the bytes themselves come
    ''' through ReceiveModbusReply into the fresh 12-byte buffer.
    ''' </summary>
    Private Function Read_FC06() As Byte()
        Dim mStream As New Net.Sockets.NetworkStream(mSocket)
        ' The reply is read up to the length its header gives, and any byte it does not fill stays
        ' zero.
        Dim receiverBuff(11) As Byte  ' 12-1 byte

        If mStream.CanRead Then

            ReceiveModbusReply(receiverBuff)

        End If

        Return receiverBuff
    End Function

    ''' <summary>
    ''' SocketFlags 0 means a plain send of the whole frame; the returned byte count is not checked
    ''' by the handlers in this class.
    ''' </summary>
    Private Function Write_FC06(ByVal frame() As Byte) As Integer

        Dim number As Integer = mSocket.Send(frame, frame.Length, 0)
        Return number
    End Function

    ''' <summary>
    ''' Each byte becomes two uppercase hex digits plus a space, for example bytes 1 and 255 give
    ''' "01 FF ".
    ''' </summary>
    Private Function Display_FC06(ByVal frame() As Byte) As String

        Dim str As String = String.Empty
        For Each x As Byte In frame

            str += String.Format("{0:X2} ", x)
        Next
        Return str

    End Function

    ''' <summary>
    ''' Works like Read_FC06, with a fresh 12-byte buffer for each call.
    ''' </summary>
    Private Function Read_FC08() As Byte()
        Dim mStream As New Net.Sockets.NetworkStream(mSocket)
        Dim receiverBuff(11) As Byte  ' 12-1 byte

        If mStream.CanRead Then

            ReceiveModbusReply(receiverBuff)

        End If

        Return receiverBuff
    End Function

    ''' <summary>
    ''' Sends the frame unchanged on mSocket with no flags and returns the count of bytes sent.
    ''' </summary>
    Private Function Write_FC08(ByVal frame() As Byte) As Integer

        Dim number As Integer = mSocket.Send(frame, frame.Length, 0)
        Return number
    End Function
    ''' <summary>
    ''' Uses the same two-digit hex-plus-space layout as Display_FC06.
    ''' </summary>
    Private Function Display_FC08(ByVal frame() As Byte) As String

        Dim str As String = String.Empty
        For Each x As Byte In frame

            str += String.Format("{0:X2} ", x)
        Next
        Return str

    End Function

    ''' <summary>
    ''' MouseDown is raised before Click, so the send, receive and error boxes are already empty
    ''' when the new exchange starts.
    ''' </summary>
    Private Sub Btn_MdTcpFc06Write_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_MdTcpFc06Write.MouseDown
        Txt_MdTcpFc06SendMsg.Text = ""
        Txt_MdTcpFc06ReceiveMsg.Text = ""
        Txt_MdTcpFc06Errors.Text = ""
    End Sub


#End Region

#Region "Modbus TCP FC05 Write ON / OFF coil "
    ''' <summary>
    ''' Sends function 5 with the ON value; the Off handler below differs only in the data byte.
    ''' </summary>
    Private Sub Btn_MdTcpFc05On_Click(sender As Object, e As EventArgs) Handles Btn_MdTcpFc05On.Click
        Try
            Btn_MdTcpFc05On.Enabled = False

            Dim id As UInt16
            Dim station As Byte
            Dim functionCode As Byte = 5
            Dim Address As UInt16
            Dim data As Byte

            id = Convert.ToUInt16(NmrUD_MdTcpFc05ID.Value)
            station = Convert.ToByte(NmrUD_MdTcpFc05Station.Value)
            Address = Convert.ToUInt16(NmrUD_MdTcpFc05Address.Value)
            ' Together with the fixed zero in frame byte 11, &HFF makes the coil value FF00, the
            ' Modbus ON value, while &H0 in the Off handler gives 0000.
            data = &HFF
            wait_time_ms = Convert.ToInt16(NmrUD_MdTcp_WaitTime.Value)

            Dim sd As Byte()
            sd = WriteSingleCoil(id, station, Address, functionCode, data)
            Txt_MdTcpFc05SendMsg.Text = Display_FC05(sd)
            Write_FC05(sd)

            Application.DoEvents()
            System.Threading.Thread.Sleep(wait_time_ms)
            Application.DoEvents()

            Dim rd As Byte()
            rd = Read_FC05()
            ' A normal function 5 reply echoes the 12-byte request, so only those 12 bytes are
            ' copied out of the 256-byte receive buffer for display.
            If functionCode = rd(7) Then
                Dim rs As Byte()
                ReDim rs(11)
                Array.Copy(rd, 0, rs, 0, rs.Length)
                Txt_MdTcpFc05ReceiveMsg.Text = Display_FC05(rs)
            End If

            Btn_MdTcpFc05On.Enabled = True

        Catch ex As Exception
            ConnectError()
            MessageBox.Show(Me, ex.Message,
                            "Error   Btn_MdTcpFc05On_Click",
                           MessageBoxButtons.OK, MessageBoxIcon.Error)
            Btn_MdTcpFc05On.Enabled = True
        End Try
    End Sub

    Private Sub Btn_MdTcpFc05Off_Click(sender As Object, e As EventArgs) Handles Btn_MdTcpFc05Off.Click
        Try
            Btn_MdTcpFc05Off.Enabled = False

            Dim id As UInt16
            Dim station As Byte
            Dim functionCode As Byte = 5
            Dim Address As UInt16
            Dim data As Byte

            id = Convert.ToUInt16(NmrUD_MdTcpFc05ID.Value)
            station = Convert.ToByte(NmrUD_MdTcpFc05Station.Value)
            Address = Convert.ToUInt16(NmrUD_MdTcpFc05Address.Value)
            ' &H0 in byte 10 gives coil value 0000, the Modbus OFF value.
            data = &H0

            wait_time_ms = Convert.ToInt16(NmrUD_MdTcp_WaitTime.Value)

            Dim sd As Byte()
            sd = WriteSingleCoil(id, station, Address, functionCode, data)
            Txt_MdTcpFc05SendMsg.Text = Display_FC05(sd)
            Write_FC05(sd)


            Application.DoEvents()
            System.Threading.Thread.Sleep(wait_time_ms)
            Application.DoEvents()

            Dim rd As Byte()
            rd = Read_FC05()
            If functionCode = rd(7) Then
                Dim rs As Byte()
                ReDim rs(11)
                Array.Copy(rd, 0, rs, 0, rs.Length)
                Txt_MdTcpFc05ReceiveMsg.Text = Display_FC05(rs)
            End If

            Btn_MdTcpFc05Off.Enabled = True

        Catch ex As Exception
            ConnectError()
            MessageBox.Show(Me, ex.Message,
                            "Error   Btn_MdTcpFc05Off_Click",
                           MessageBoxButtons.OK, MessageBoxIcon.Error)
            Btn_MdTcpFc05Off.Enabled = True
        End Try
    End Sub

    ''' <summary>
    ''' Has the same header layout as MdTcpWriteSingleRegister, but the value is data followed by a
    ''' zero byte. For example, Address=16 and data=&amp;HFF give the tail 00 10 FF 00.
    ''' </summary>
    Friend Shared Function WriteSingleCoil(ByVal id As UInt16, ByVal Station As Byte, ByVal Address As UInt16, ByVal functionCode As Byte, ByVal data As Byte) As Byte()
        Dim frame(11) As Byte
        '封包標頭  MBAP   Header  

        frame(0) = CType(id \ 256, Byte)          ' ID 高位元
        frame(1) = CType(id Mod 256, Byte)        ' ID 低位元(TCP Port_num 最大值= 65535)
        frame(2) = 0                              ' 通訊協定 0 為 由藉板，最大值= 255
        frame(3) = 0                              ' 通訊協定 0 為 Modbus，最大值= 255
        frame(4) = 0                              ' 1-8bit 到裝置後面的資料長度數字，最大值= 255
        frame(5) = 6                              ' 9-16bit 到裝置後面的資料長度數字 最大值= 255 
        '封包資料  FC Data
        frame(6) = Station           ' 6 從站號
        frame(7) = functionCode      ' 7 傳送功能碼= 05: Write 單一 Coil
        frame(8) = CType(Address \ 256, Byte)     ' 8 寄存器起始元件位址 最大值= 65535
        frame(9) = CType(Address Mod 256, Byte)   ' 9
        frame(10) = data             ' 10 ON/Off data

        ' The low byte is always zero, so the coil value on the wire is data times 256.
        frame(11) = &H0                 ' 11 

        Return frame
    End Function

    ''' <summary>
    ''' Its 256-byte buffer leaves room for any reply the handlers here read, though the coil
    ''' handlers display only its first 12 bytes.
    ''' </summary>
    Private Function Read_FC05() As Byte()
        Dim mStream As New Net.Sockets.NetworkStream(mSocket)
        Dim receiverBuff(255) As Byte  ' 256-1 byte

        If mStream.CanRead Then

            ReceiveModbusReply(receiverBuff)

        End If

        Return receiverBuff
    End Function

    Private Function Write_FC05(ByVal frame() As Byte) As Integer

        Dim number As Integer = mSocket.Send(frame, frame.Length, 0)
        Return number
    End Function

    Private Function Display_FC05(ByVal frame() As Byte) As String

        Dim str As String = String.Empty
        For Each x As Byte In frame

            str += String.Format("{0:X2} ", x)
        Next
        Return str

    End Function

    Private Sub Btn_MdTcpFc05On_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_MdTcpFc05On.MouseDown
        Txt_MdTcpFc05SendMsg.Text = ""
        Txt_MdTcpFc05ReceiveMsg.Text = ""

    End Sub

    Private Sub Btn_MdTcpFc05Off_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_MdTcpFc05Off.MouseDown
        Txt_MdTcpFc05SendMsg.Text = ""
        Txt_MdTcpFc05ReceiveMsg.Text = ""

    End Sub


#End Region

#Region "Modbus TCP FC02 Read Input Registers --  輸入離散值  = Read 輸入位元 = 唯讀"
    ''' <summary>
    ''' Sends a function 2 request for quantity inputs starting at Address, checks the reply's
    ''' function byte and length, and turns each data bit into an ON/OFF cell in the log grid or the
    ''' straight grid.
    ''' </summary>
    Private Sub Btn_MdTcpFc02Read_Click(sender As Object, e As EventArgs) Handles Btn_MdTcpFc02Read.Click
        Try
            Btn_MdTcpFc02Read.Enabled = False

            Dim id As UInt16
            Dim station As Byte
            Dim functionCode As Byte = 2
            Dim Address As UInt16
            Dim quantity As UInt16

            id = Convert.ToUInt16(NmrUD_MdTcpFc02ID.Value)
            station = Convert.ToByte(NmrUD_MdTcpFc02Station.Value)
            ' Address and quantity are parsed from the controls' Text, so text that is not a
            ' number throws and goes to the Catch.
            Address = CType(NmrUD_MdTcpFc02Address.Text, UInt16)
            quantity = CType(NmrUD_MdTcpFc02Qty.Text, UInt16)
            wait_time_ms = Convert.ToInt16(NmrUD_MdTcp_WaitTime.Value)

            Dim sd As Byte()   ' send 
            sd = ReadInputRegisters(id, station, Address, functionCode, quantity)
            Txt_MdTcpFc02SendMSg.Text = Display_FC02(sd)

            Write_FC02(sd)

            Application.DoEvents()
            System.Threading.Thread.Sleep(wait_time_ms)
            Application.DoEvents()

            Txt_MdTcpFc02ReceiveMsg.Text = ""
            Dim rd As Byte()   ' Receive 
            rd = Read_FC02()
            ' rd(8) is the reply's byte count, and rs keeps header plus data: its length is 9 +
            ' byte count, for example 11 bytes when two data bytes follow.
            Dim NumberOfByteRead As Integer = rd(8)
            Dim rs As Byte()
            ReDim rs(7 + NumberOfByteRead + 1)
            Array.Copy(rd, 0, rs, 0, rs.Length)
            Dim bytinboxlength As Int16 = CType(rs.Length, Int16)
            ' The expected length is 9 plus one byte per started group of 8 inputs: \ truncates,
            ' so quantity 10 gives 9 + 1 = 10, and the Mod check adds 1 to make 11.
            Dim mylength As Int16 = CType(9 + quantity \ 8, Int16)

            If (quantity Mod 8 >= 1) Then
                mylength += 1
            End If

            ' 使用型態轉換運算子
            If (functionCode = rd(7) And bytinboxlength >= mylength) Then
                ' This label compares the expected length with the received length.
                Lbl_FC02_byte_length.Text = CType(mylength, String) & " = " & CType(bytinboxlength, String)
                Txt_MdTcpFc02ReceiveMsg.Text = Display_FC02(rs)

                Dim rs01 As Byte()
                ' The data bytes start at index 9, right after the byte count; a byte count of 0
                ' gives an empty array.
                ReDim rs01(NumberOfByteRead - 1)
                Array.Copy(rd, 9, rs01, 0, rs01.Length)


                Dim valuea_bool_array As Boolean() = ConvertByteArrayToBooleanArray(rs01)
                Txt_MdTcpFc02Result.Text = String.Empty
                txtResult_FC02_CRLF.Text = String.Empty
                ' The counter grows once per accepted reply and serves as the row header and, in
                ' Down mode, as the row index.
                ModbusTCP_FC02_Record_times_Currently += 1
                Lbl_MdTcpFc02RecordTimesCurrently.Text = "目前次數:　" & ModbusTCP_FC02_Record_times_Currently

                Dim myline01 As Integer = ModbusTCP_FC02_Record_times_Currently
                Dim myline02 As Integer = 1
                Dim milliseconds As String

                Dgv_MdTcpFc02.Visible = False
                Dgv_MdTcpFc02_straight.Visible = False

                If CkBox_MdTcpFc02Log.Checked = True Then

                    ' With logging on, Up inserts a fresh row at index 1 under the title row, so
                    ' the newest read is on top, while Down appends a row and writes into the row
                    ' whose index equals the read count; with logging off, myline02 stays 1 and
                    ' row 1 is overwritten each time.
                    If RdBtn_MdTcpFc02Up.Checked = True Then
                        myline02 = 1
                        Dgv_MdTcpFc02.Rows.Insert(1, 1)

                    End If

                    If RdBtn_MdTcpFc02Down.Checked = True Then
                        myline02 = myline01
                        Dgv_MdTcpFc02.Rows.Add()

                    End If

                End If

                ' Moving the current cell to the written row scrolls the grid so that row is
                ' visible.
                Dgv_MdTcpFc02.CurrentCell = Dgv_MdTcpFc02(1, myline02)
                Dgv_MdTcpFc02.Rows(myline02).HeaderCell.Value = Convert.ToString(myline01)

                Dim logTime As DateTime = Now
                ' "d" is the short date pattern, and "T" below is the long time pattern, which
                ' gives whole seconds.
                Dgv_MdTcpFc02(0, myline02).Value = Format(logTime, "d") & "  "

                ' .LocalTime 會有跳號問題需另想公式
                milliseconds = logTime.ToString("fff")
                ' The three millisecond digits of the same timestamp serve as the fraction
                ' part, so they line up with its second.

                Dgv_MdTcpFc02(1, myline02).Value = "'" & Format(logTime, "T") & "." & milliseconds

                ' The straight grid keeps only the latest time, in row 0, column 1.
                Dgv_MdTcpFc02_straight(1, 0).Value = Format(logTime, "T") & "." & milliseconds
                '*************************************
                Dim x3 As Integer = 2
                ' Columns 0 and 1 hold date and time, so input k goes to column k+2 with header
                ' "Input " plus (Address+k). The straight grid is transposed, with input k in row
                ' k+2 and column myline02.
                For Each x2 As Boolean In valuea_bool_array
                    Txt_MdTcpFc02Result.Text &= String.Format("{0} ", x2)
                    txtResult_FC02_CRLF.Text &= String.Format("{0}", x2) & vbCrLf
                    If x2 = "True" Then
                        Dgv_MdTcpFc02(x3, myline02).Value = "ON"
                        Dgv_MdTcpFc02(x3, myline02).Style.BackColor = Color.Yellow
                    Else
                        Dgv_MdTcpFc02(x3, myline02).Value = "OFF"
                        Dgv_MdTcpFc02(x3, myline02).Style.BackColor = Color.Silver
                    End If
                    If CkBox_MdTcpFc02Log.Checked = False Then
                        Dgv_MdTcpFc02_straight.Rows(x3).HeaderCell.Value = "Input " & CType((Address + x3 - 2), String)
                        If x2 = "True" Then
                            Dgv_MdTcpFc02_straight(myline02, x3).Value = "ON"
                            Dgv_MdTcpFc02_straight(myline02, x3).Style.BackColor = Color.Yellow
                        Else
                            Dgv_MdTcpFc02_straight(myline02, x3).Value = "OFF"
                            Dgv_MdTcpFc02_straight(myline02, x3).Style.BackColor = Color.Silver
                        End If
                    End If
                    Dgv_MdTcpFc02.Columns(x3).HeaderText = "Input " & CType((Address + x3 - 2), String)
                    x3 += 1
                Next
                '*************************************

                For yy As Integer = quantity + 2 To 18
                    ' Clears the cells from column quantity+2 through 18, so a shorter read leaves
                    ' no stale cells from an earlier longer one; for example, quantity 10 clears
                    ' columns 12 to 18.
                    Dgv_MdTcpFc02(yy, myline02).Value = ""
                    Dgv_MdTcpFc02(yy, myline02).Style.BackColor = Color.Empty
                    If CkBox_MdTcpFc02Log.Checked = False Then
                        Dgv_MdTcpFc02_straight(myline02, yy).Value = ""
                        Dgv_MdTcpFc02_straight(myline02, yy).Style.BackColor = Color.Empty
                    End If
                Next

            Else
                ' On a wrong function code or a short reply, only the expected-versus-received
                ' length is shown and no grid cell changes.
                Lbl_FC02_byte_length.Text = CType(mylength, String) & " > " & CType(bytinboxlength, String)

            End If

            ' The log checkbox decides which grid is shown: the straight grid without logging, the
            ' row-per-read grid with it.
            If CkBox_MdTcpFc02Log.Checked = False Then
                Dgv_MdTcpFc02.Visible = False
                Dgv_MdTcpFc02_straight.Visible = True
            Else
                Dgv_MdTcpFc02.Visible = True
                Dgv_MdTcpFc02_straight.Visible = False
            End If

            ' Only with logging and auto-save both on, once the counter reaches
            ' ModbusTCP_FC02_Record_times, the CSV save handler runs. The counter then resets and
            ' the grid is rebuilt, so logging starts over at row 1.
            If CkBox_MdTcpFc02Log.Checked = True AndAlso ModbusTCP_FC02_Record_times_Currently >= ModbusTCP_FC02_Record_times Then

                If CkBox_MdTcpFc02AutoSaveCsv.Checked = True Then
                    Btn_MdTcpFc02SaveCsv_Click(sender, e)
                    ModbusTCP_FC02_Record_times_Currently = 0
                    Btn_MdTcpFc02ClearDgv_Click(sender, e)
                End If
            End If

            Btn_MdTcpFc02Read.Enabled = True

        Catch ex As Exception
            ConnectError()
            MessageBox.Show(Me, ex.Message,
                            "Error   Btn_MdTcpFc02Read_Click",
                        MessageBoxButtons.OK, MessageBoxIcon.Error)
            Btn_MdTcpFc02Read.Enabled = True
        End Try
    End Sub

    ''' <summary>
    ''' Each byte is first formatted as a decimal string and then passed to Hex, which parses that
    ''' string back to a number, so 255 gives "FF" and 5 gives "5", padded to " 05"; every byte gets
    ''' a leading space.
    ''' </summary>
    Private Function Display_FC02(ByVal data() As Byte) As String
        Dim str As String = String.Empty
        Dim xx As String
        For Each x As Byte In data
            xx = Hex(String.Format("{0:00}", x))
            If Len(xx) <= 1 Then
                xx = " " & "0" & xx
            Else
                xx = " " & xx
            End If
            str += xx
        Next
        Return str
    End Function

    ''' <summary>
    ''' Fills the shared field buffReceive___002 and returns that same array, not a copy, so each
    ''' call overwrites the bytes an earlier caller received.
    ''' </summary>
    Private Function Read_FC02() As Byte()
        Dim mStream As New Net.Sockets.NetworkStream(mSocket)

        If mStream.CanRead Then

            ReceiveModbusReply(buffReceive___002)
        End If

        Return buffReceive___002
    End Function
    ''' <summary>
    ''' Rebuilds the log grid with a title row 0 holding date, time and input titles, resets the
    ''' read counter, and then rebuilds the straight grid too.
    ''' </summary>
    Private Sub Btn_MdTcpFc02ClearDgv_Click(sender As Object, e As EventArgs) Handles Btn_MdTcpFc02ClearDgv.Click

        Try

            '建立Datagridview
            Dgv_MdTcpFc02.Visible = False
            Dgv_MdTcpFc02.Rows.Clear()  ' (Column標題文字 以下同)
            ' Each assignment replaces the one before, so only EnableAlwaysIncludeHeaderText stays
            ' in effect.
            Dgv_MdTcpFc02.ClipboardCopyMode = DataGridViewClipboardCopyMode.Disable
            Dgv_MdTcpFc02.ClipboardCopyMode = DataGridViewClipboardCopyMode.EnableWithAutoHeaderText
            Dgv_MdTcpFc02.ClipboardCopyMode = DataGridViewClipboardCopyMode.EnableWithoutHeaderText
            Dgv_MdTcpFc02.ClipboardCopyMode = DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
            Dgv_MdTcpFc02.RowCount = DataGridRow_show            ' Row 列數
            Dgv_MdTcpFc02.ColumnCount = DataGridColumn_show      '  Col行數
            Dgv_MdTcpFc02.RowHeadersWidth = Set_RowHeadersWidth   ' Row column width
            Dgv_MdTcpFc02.Enabled = True
            Dgv_MdTcpFc02.Rows(0).ReadOnly = False               ' 更名  1st row 可讀
            Dgv_MdTcpFc02.Rows(1).ReadOnly = True
            Dgv_MdTcpFc02.Rows(2).ReadOnly = True
            Dgv_MdTcpFc02.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells ' 自動調置寬度

            Dgv_MdTcpFc02.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells     ' 自動調置長度
            Dgv_MdTcpFc02.TopLeftHeaderCell.Value = "Modbus TCP"                       ' Row Header Title
            Dgv_MdTcpFc02.Rows(0).HeaderCell.Value = "FC 02"                       ' Col Header Title
            Dgv_MdTcpFc02.Rows(0).HeaderCell.Style.BackColor = Color.Aqua

            Dgv_MdTcpFc02.Columns(1).Frozen = True
            Dgv_MdTcpFc02.Rows(0).Frozen = True
            ' Resetting the counter makes the next accepted read number its row 1 again.
            ModbusTCP_FC02_Record_times_Currently = 0
            Lbl_MdTcpFc02RecordTimesCurrently.Text = "目前次數:　"

            ' Column headers start at column 2 with Address itself, because of the -2 offset; for
            ' example, Address 100 gives "Input S 100" in column 2 and "Input S 101" in column 3.
            For i As Integer = 0 To DataGridColumn_show - 3
                If i >= 2 Then
                    Dgv_MdTcpFc02.Columns(i).HeaderText = "Input S " & CStr((NmrUD_MdTcpFc02Address.Value - 2) + i)
                End If

                Dgv_MdTcpFc02.Columns(i).SortMode = DataGridViewColumnSortMode.NotSortable
                Dgv_MdTcpFc02(i, 0).Style.BackColor = Color.Aqua


            Next

            ' Fills title cells in columns 2 to 17 from input_title_Fc02(0) to (15), so the grid
            ' needs at least 18 columns and the title array at least 16 entries.
            For i As Integer = 0 To 15
                Dgv_MdTcpFc02(i + 2, 0).Value = input_title_Fc02(i)
            Next

            Dgv_MdTcpFc02(0, 0).Value = "      Date       "
            Dgv_MdTcpFc02(1, 0).Value = "       Time       "

            Dgv_MdTcpFc02.Visible = True
            Btn_MdTcpFc02straight_ClearDgv()

        Catch ex As Exception
            MessageBox.Show(Me, ex.Message,
                          "Error",
                        MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Builds a fixed grid of 20 rows and 3 columns in which each row stands for one input address.
    ''' </summary>
    Private Sub Btn_MdTcpFc02straight_ClearDgv()
        Try
            Dgv_MdTcpFc02_straight.Visible = False
            Dgv_MdTcpFc02_straight.Rows.Clear()  ' (Column標題文字 以下同)
            Dgv_MdTcpFc02_straight.ClipboardCopyMode = DataGridViewClipboardCopyMode.Disable
            Dgv_MdTcpFc02_straight.ClipboardCopyMode = DataGridViewClipboardCopyMode.EnableWithAutoHeaderText
            Dgv_MdTcpFc02_straight.ClipboardCopyMode = DataGridViewClipboardCopyMode.EnableWithoutHeaderText
            Dgv_MdTcpFc02_straight.ClipboardCopyMode = DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
            Dgv_MdTcpFc02_straight.RowCount = 20            ' Row 列數
            Dgv_MdTcpFc02_straight.ColumnCount = 3      '  Col行數
            Dgv_MdTcpFc02_straight.RowHeadersWidth = 135   ' Row column width
            Dgv_MdTcpFc02_straight.Enabled = True
            Dgv_MdTcpFc02_straight.Rows(0).ReadOnly = False               ' 更名  1st row 可讀
            Dgv_MdTcpFc02_straight.Rows(1).ReadOnly = True
            Dgv_MdTcpFc02_straight.Rows(2).ReadOnly = True
            Dgv_MdTcpFc02_straight.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells ' 自動調置寬度


            Dgv_MdTcpFc02_straight.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells     ' 自動調置長度
            Dgv_MdTcpFc02_straight.TopLeftHeaderCell.Value = "Modbus TCP"                       ' Row Header Title
            Dgv_MdTcpFc02_straight.Rows(0).HeaderCell.Value = "FC 02"                       ' Col Header Title
            Dgv_MdTcpFc02_straight.Rows(0).HeaderCell.Style.BackColor = Color.Aqua

            Dgv_MdTcpFc02_straight.Columns(1).Frozen = True
            Dgv_MdTcpFc02_straight.Rows(0).Frozen = True


            ' Row headers follow Address-2+i, so with Address 100 row 2 shows "100"; a read with
            ' logging off later relabels that row "Input 100".
            For i As Integer = 1 To DataGridRow_show - 1
                Dgv_MdTcpFc02_straight.Rows(i).HeaderCell.Value = CStr((NmrUD_MdTcpFc02Address.Value - 2) + i)
            Next
            Dgv_MdTcpFc02_straight.Columns(0).HeaderText = ""
            Dgv_MdTcpFc02_straight.Columns(1).HeaderText = ""

            For i As Integer = 0 To 2

                Dgv_MdTcpFc02_straight.Columns(i).SortMode = DataGridViewColumnSortMode.NotSortable
                Dgv_MdTcpFc02_straight(i, 0).Style.BackColor = Color.Aqua
            Next

            Dgv_MdTcpFc02_straight(0, 0).Value = ""
            Dgv_MdTcpFc02_straight(1, 0).Value = ""
            ' The " bit " label in row 1 is written only when logging is off, the mode in which
            ' this grid is shown.
            If CkBox_MdTcpFc02Log.Checked = False Then
                Dgv_MdTcpFc02_straight(1, 1).Value = " bit "
            End If


            Dgv_MdTcpFc02_straight.Visible = True

        Catch ex As Exception
            MessageBox.Show(Me, ex.Message,
                            "Error    Btn_MdTcpFc02_straightClearDgv_Click ",
                           MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#End Region

End Class
