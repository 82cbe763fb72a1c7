' Drives a Modbus TCP master form: it opens one shared TCP socket (mSocket) to the slave, builds
' 12-byte request frames, sends them, waits a user-set time, then reads and decodes the reply. The
' connect handler must succeed before any read: it sets ModbusTCP_Connect_flag, clears every
' function-code grid and enables the read and write buttons. The FC04 read handler runs the full
' request cycle. It fills Dgv_MdTcpFc04 (one row per read, or a row of values plus format rows)
' and the transposed Dgv_MdTcpFc04_straight. A failed read or disconnect unchecks the Active and
' Log boxes so polling and logging stop.
Imports System.Management
Imports System.Reflection.Emit
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading
Partial Public Class Form_05_ModbusTcp01
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Simple mode keeps the FC01–FC04 auto-save CSV boxes unusable; their visibility is left as it
    ''' is.
    ''' </summary>
    Private Sub Simple_Setup()
        Me.Text = " Moubus TCP .   Simple  "

        CkBox_MdTcpFc01AutoSaveCsv.Enabled = False
        CkBox_MdTcpFc02AutoSaveCsv.Enabled = False
        CkBox_MdTcpFc03AutoSaveCsv.Enabled = False
        CkBox_MdTcpFc04AutoSaveCsv.Enabled = False
    End Sub
    ''' <summary>
    ''' Full mode reveals the raw send/receive hex boxes for every function code and the FC01–FC04
    ''' auto-save CSV boxes.
    ''' </summary>
    Private Sub Full_Setup()
        Me.Text = " Moubus TCP .   Full  "

        Txt_MdTcpFc01SendMSg.Visible = True
        Txt_MdTcpFc01ReceiveMsg.Visible = True

        Txt_MdTcpFc02SendMSg.Visible = True
        Txt_MdTcpFc02ReceiveMsg.Visible = True

        Txt_MdTcpFc03SendMSg.Visible = True
        Txt_MdTcpFc03ReceiveMsg.Visible = True

        Txt_MdTcpFc04SendMSg.Visible = True
        Txt_MdTcpFc04ReceiveMsg.Visible = True

        Txt_MdTcpFc05SendMsg.Visible = True
        Txt_MdTcpFc05ReceiveMsg.Visible = True

        Txt_MdTcpFc06SendMsg.Visible = True
        Txt_MdTcpFc06ReceiveMsg.Visible = True

        Txt_MdTcpFc15SendMsg.Visible = True
        Txt_MdTcpFc15ReceiveMsg.Visible = True

        Txt_MdTcpFc16SendMsg.Visible = True
        Txt_MdTcpFc16ReceiveMsg.Visible = True

        CkBox_MdTcpFc01AutoSaveCsv.Visible = True
        CkBox_MdTcpFc02AutoSaveCsv.Visible = True
        CkBox_MdTcpFc03AutoSaveCsv.Visible = True
        CkBox_MdTcpFc04AutoSaveCsv.Visible = True
    End Sub
    ''' <summary>
    ''' Closing is cancelled and the form is only hidden, so the instance and its controls stay
    ''' alive and can be shown again from the index form. The other FormClosing handler below
    ''' handles the connection.
    ''' </summary>
    Private Sub FormModbusTcp01_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        e.Cancel = True
        Me.Hide()
        Form_00_index.Show()
    End Sub
    ''' <summary>
    ''' Shares the FormClosing event with the handler above; it drops the socket and clears the flag
    ''' only when a connection is marked open, so hiding an unconnected form does nothing here.
    ''' </summary>
    Private Sub FormModbusTcp01_DisconnectOnClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            If ModbusTCP_Connect_flag = True Then
                DisConnect()
                ModbusTCP_Connect_flag = False
            End If
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error ", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Connects to the slave in stages: an optional ping, then a fresh socket, then UI setup. An
    ''' exception from parsing the IP or port, or from the setup steps, lands in the outer catch,
    ''' which returns the form to its disconnected state.
    ''' </summary>
    Private Sub BtnConnectTCPSlave_Click(sender As Object, e As EventArgs) Handles Btn_ConnectMdTcpSlave.Click
        Try
            Try
                Dim strIP As String
                strIP = Txt_MdTcpIP.Text
                ' Loopback skips the ping; any other address must answer within 2000 ms or the
                ' handler stops before touching the socket.
                If strIP = "127.0.0.1" Then
                Else
                    If My.Computer.Network.Ping(strIP, 2000) = True Then
                    Else
                        MessageBox.Show(Me, strIP & " Ping IP  time out ", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Lbl_connection_status.Text = "not connected"
                        Lbl_connection_status.ForeColor = Color.Yellow
                        Exit Sub
                    End If
                End If
            Catch ex As Exception
                ' A ping that throws, rather than times out, only shows the message; execution
                ' falls through and the connect is still attempted.
                MessageBox.Show(Me, ex.Message, " Ping IP    Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

            IP = Txt_MdTcpIP.Text
            Port = Txt_MdTcpSlavePort.Text
            ' Any previous socket is closed before it is replaced, so reconnecting does not leave
            ' the old connection open.
            If mSocket IsNot Nothing Then mSocket.Close()
            mSocket = New Socket(AddressFamily.InterNetwork, SocketType.Stream, ProtocolType.Tcp)
            ' 256-byte buffers match the 256-byte reply arrays used by the Read functions.
            mSocket.ReceiveBufferSize = 256
            mSocket.SendBufferSize = 256
            Dim isa As New IPEndPoint(IPAddress.Parse(IP), Port)
            ' A connect failure is reported here but not rethrown; the Connected check below
            ' decides the outcome instead.
            Try
                mSocket.Connect(isa)
            Catch ex As Exception
                MessageBox.Show(Me, ex.Message, "Connect time out   Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
            If mSocket.Connected = True Then
                Lbl_connection_status.Text = "connecting"
                Lbl_connection_status.ForeColor = Color.Lime

            Else
                Lbl_connection_status.Text = "not connected"
                Lbl_connection_status.ForeColor = Color.Yellow
                mSocket.Close()
                Exit Sub
            End If
            TabControl1.Visible = True
            ' Each grid is rebuilt empty on a new connection, which also resets the FC04 record
            ' counter.
            Call Btn_MdTcpFc01ClearDgv_Click(sender, e)
            Call Btn_MdTcpFc02ClearDgv_Click(sender, e)
            Call Btn_MdTcpFc03ClearDgv_Click(sender, e)
            Call Btn_MdTcpFc04ClearDgv_Click(sender, e)
            Call Btn_MdTcpFc15ClearDgv_Click(sender, e)
            Call Btn_MdTcpFc16ClearDgv_Click(sender, e)


            ' From here the session counts as open: the coil timer starts and all read and write
            ' buttons become clickable.
            ModbusTCP_Connect_flag = True
            Timer_ShowCoil.Enabled = True
            Btn_MdTcpFc01Read.Enabled = True
            Btn_MdTcpFc02Read.Enabled = True
            Btn_MdTcpFc03Read.Enabled = True
            Btn_MdTcpFc04Read.Enabled = True
            Btn_MdTcpFc05Off.Enabled = True
            Btn_MdTcpFc05On.Enabled = True
            Btn_MdTcpFc06Write.Enabled = True
            Btn_MdTcpFc15Write.Enabled = True
            Btn_MdTcpFc16Write.Enabled = True
        Catch EX As Exception
            MessageBox.Show(Me, EX.Message, "Connect Error    test", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ModbusTCP_Connect_flag = False
            TabControl1.Visible = False
            CkBox_MdTcpFc01Log.Checked = False
            CkBox_MdTcpFc01Active.Checked = False
            CkBox_MdTcpFc02Log.Checked = False
            CkBox_MdTcpFc02Active.Checked = False
            CkBox_MdTcpFc03Log.Checked = False
            CkBox_MdTcpFc03Active.Checked = False
            CkBox_MdTcpFc04Log.Checked = False
            CkBox_MdTcpFc04Active.Checked = False
            Timer_ShowCoil.Enabled = False
            If mSocket IsNot Nothing Then mSocket.Close()

        End Try
    End Sub
    ''' <summary>
    ''' Same socket setup as the connect button but without ping, UI changes or error handling; a
    ''' failure propagates to the caller. It does not close an existing socket first.
    ''' </summary>
    Private Sub Connect()
        IP = Txt_MdTcpIP.Text
        Port = Txt_MdTcpSlavePort.Text
        mSocket = New Socket(AddressFamily.InterNetwork, SocketType.Stream, ProtocolType.Tcp)
        mSocket.ReceiveBufferSize = 256
        mSocket.SendBufferSize = 256
        Dim isa As New IPEndPoint(IPAddress.Parse(IP), Port)
        mSocket.Connect(isa)

    End Sub
    ''' <summary>
    ''' Stops FC01–FC04 polling and logging after a communication error by unchecking their Active
    ''' and Log boxes; the socket itself is left as is.
    ''' </summary>
    Private Sub ConnectError()
        CkBox_MdTcpFc01Active.Checked = False
        CkBox_MdTcpFc02Active.Checked = False
        CkBox_MdTcpFc03Active.Checked = False
        CkBox_MdTcpFc04Active.Checked = False
        CkBox_MdTcpFc01Log.Checked = False
        CkBox_MdTcpFc02Log.Checked = False
        CkBox_MdTcpFc03Log.Checked = False
        CkBox_MdTcpFc04Log.Checked = False

    End Sub
    ''' <summary>
    ''' Performs one FC04 (read input registers) cycle: build the frame, send it, sleep
    ''' wait_time_ms, read the reply, validate it, then fill the grids. The button is disabled first
    ''' so a click handled during DoEvents cannot start a second overlapping read.
    ''' </summary>
    Private Sub Btn_MdTcpFc04Read_Click(sender As Object, e As EventArgs) Handles Btn_MdTcpFc04Read.Click
        Try
            Btn_MdTcpFc04Read.Enabled = False
            '=================================================================
            Dim id, Address, numberOfData As UShort
            Dim Station, functionCode As Byte
            ' The transaction id and unit id come from the numeric fields; start address and
            ' quantity are converted from the control text.
            id = NmrUD_MdTcpFc04ID.Value
            Station = NmrUD_MdTcpFc04Station.Value
            functionCode = 4
            Address = NmrUD_MdTcpFc04Address.Text
            numberOfData = NmrUD_MdTcpFc04Qty.Text
            wait_time_ms = NmrUD_MdTcp_WaitTime.Value

            '=================================================================
            Dim frame As Byte() = ReadInputRegisters(id, Station, Address, functionCode, numberOfData)
            ' The sent frame is shown as uppercase hex, e.g. id 1, station 1, address 16, quantity
            ' 2 gives 000100000006010400100002.
            Txt_MdTcpFc04SendMSg.Text = Display_FC04(frame).ToUpper
            '=================================================================
            Write(frame) ' 寄地址 到 slave
            Application.DoEvents()
            ' The reply is read after this wait. DoEvents lets the form repaint around the
            ' blocking sleep.
            Thread.Sleep(wait_time_ms)  '  100 => 500 比較穩定 
            Application.DoEvents()
            '=================================================================
            Txt_MdTcpFc04ReceiveMsg.Text = ""
            ' Byte 8 of the reply is the Modbus byte count; only the 9 header bytes plus that many
            ' data bytes are kept. For 2 registers the count is 4, so BufferFC04 holds 13 bytes.
            Dim buffReceive = Read_FC04()
            Dim si As Integer = buffReceive(8)
            Dim BufferFC04(8 + si) As Byte
            Array.Copy(buffReceive, 0, BufferFC04, 0, BufferFC04.Length)
            Dim length1 As Short = BufferFC04.Length
            ' The expected length is 9 + 2 per register. The reply is accepted only when byte 7
            ' echoes function code 4 and the kept length is at least this, e.g. 13 for 2
            ' registers.
            Dim length2 As Short = 9 + numberOfData * 2
            If (functionCode = buffReceive(7)) And (length1 >= length2) Then
                Lbl_FC04_byte_length.Text = CStr(length2) & " = " & CStr(length1)
                Txt_MdTcpFc04ReceiveMsg.Text = Display_FC04(BufferFC04).ToUpper
                ' The running record count numbers each accepted reply and is shown in the row
                ' header and label.
                ModbusTCP_FC04_Record_times_Currently += 1
                LaLbl_MdTcpFc04RecordTimesCurrently.Text = "目前次數:　" & CStr(ModbusTCP_FC04_Record_times_Currently)
                ' Both grids are hidden while they are filled and shown again near the end of the
                ' handler.
                Dgv_MdTcpFc04.Visible = False
                Dgv_MdTcpFc04_straight.Visible = False
                Dim intRend As Integer = ModbusTCP_FC04_Record_times_Currently
                Dim rows_tim As Integer = 1
                ' In log mode each read gets its own row: Up inserts a new row 1 so the newest
                ' read is on top, Down adds a row and writes at the index equal to the record
                ' count. Outside log mode row 1 is overwritten.
                If CkBox_MdTcpFc04Log.Checked = True Then
                    '=================================================================
                    If RdBtn_MdTcpFc04Up.Checked = True Then
                        rows_tim = 1
                        Dgv_MdTcpFc04.Rows.Insert(1, 1)
                    End If
                    If RdBtn_MdTcpFc04Down.Checked = True Then
                        rows_tim = intRend
                        Dgv_MdTcpFc04.Rows.Add()
                    End If
                    '=========================================
                End If
                Dgv_MdTcpFc04.CurrentCell = Dgv_MdTcpFc04(1, rows_tim)
                Dgv_MdTcpFc04.Rows(rows_tim).HeaderCell.Value = Convert.ToString(intRend)
                Dgv_MdTcpFc04(0, rows_tim).Value = Format(Now, "d") & "  "
                Dim milliseconds As String
                Dim readTime As Date = Now
                ' This takes the milliseconds of the time shown and puts them after the seconds.
                milliseconds = readTime.ToString("fff")

                ' The leading apostrophe keeps the time as text when the grid is exported.
                Dgv_MdTcpFc04(1, rows_tim).Value = "'" & Format(readTime, "T") & "." & milliseconds
                Dgv_MdTcpFc04_straight(1, 0).Value = Format(readTime, "T") & "." & milliseconds
                Txt_MdTcpFc04Result2.Text = ""
                Txt_MdTcpFc04Result3.Text = ""

                Dim i As Integer
                ' Register i sits at 1-based character 19 + (i-1)*4 of the unspaced hex reply,
                ' just after the 9-byte header (18 hex chars). This must run before
                ' Display_FC04_show adds spaces, or the offsets would shift.
                For i = 1 To numberOfData
                    Dim strData As String
                    strData = Mid(Txt_MdTcpFc04ReceiveMsg.Text, (i - 1) * 4 + 19, 4)
                    Txt_MdTcpFc04Result2.Text = Txt_MdTcpFc04Result2.Text & strData & vbNewLine
                    ' Convert.ToInt16 with base 16 gives a signed value, so FFFF shows as -1 and
                    ' 8000 as -32768.
                    Txt_MdTcpFc04Result3.Text = Txt_MdTcpFc04Result3.Text & Convert.ToInt16(strData, 16) & vbNewLine
                    Dim strDa As String
                    strDa = Mid(Txt_MdTcpFc04ReceiveMsg.Text, (i - 1) * 4 + 19, 4)
                    Dgv_MdTcpFc04(i + 1, rows_tim).Value = Convert.ToInt16(strDa, 16)
                    ' Outside log mode row 2 holds each register as 4-digit hex, formatted from
                    ' the value just stored in row 1. The straight grid receives the same values
                    ' transposed: one row per register, formats in columns.
                    If CkBox_MdTcpFc04Log.Checked = False Then
                        Dgv_MdTcpFc04(i + 1, 2).Value = String.Format("{0:X4}", Dgv_MdTcpFc04(i + 1, 1).Value)
                        Dgv_MdTcpFc04_straight(rows_tim, i + 1).Value = Convert.ToInt16(strDa, 16)
                        Dgv_MdTcpFc04_straight(2, i + 1).Value = String.Format("{0:X4}", Dgv_MdTcpFc04_straight(1, i + 1).Value)
                    End If
                Next i
                ' Headers are rewritten for all 16 register columns from the start address,
                ' whatever quantity was read, e.g. address 100 labels columns 2–17 as Input R 100
                ' to 115.
                For i = 1 To 16 '16 接的資料數 
                    Dgv_MdTcpFc04.Columns(i + 1).HeaderText = "Input R  " & CStr(Address + i - 1)
                    '============================================================
                    Dgv_MdTcpFc04_straight.Rows(i + 1).HeaderCell.Value = "H " & CStr(Address + i - 1)
                    '============================================================
                Next
                ' 第 2 3 行 
                If CkBox_MdTcpFc04Log.Checked = False Then
                    ' With an odd quantity, the hex cell after the last register is blanked so the
                    ' final pair below joins with an empty string instead of stale data.
                    If numberOfData Mod 2 = 1 Then
                        Dgv_MdTcpFc04(numberOfData + 2, 2).Value = ""
                        Dgv_MdTcpFc04_straight(2, numberOfData + 2).Value = ""
                    End If
                    ' Registers are taken in pairs to form 32-bit values. Rows 3–4 put the second
                    ' register first, rows 5–6 put the first first. Registers 1234 and 5678 give
                    ' 56781234 = 1450709556 and 12345678 = 305419896.
                    For i = 1 To numberOfData Step 2
                        Dim intj As Integer
                        intj = i - 1
                        Dgv_MdTcpFc04(intj + 2, 3).Value = Dgv_MdTcpFc04(intj + 3, 2).Value & Dgv_MdTcpFc04(intj + 2, 2).Value
                        Dgv_MdTcpFc04(intj + 2, 4).Value = Convert.ToInt32(Dgv_MdTcpFc04(intj + 2, 3).Value, 16)
                        Dgv_MdTcpFc04(intj + 2, 5).Value = Dgv_MdTcpFc04(intj + 2, 2).Value & Dgv_MdTcpFc04(intj + 3, 2).Value
                        Dgv_MdTcpFc04(intj + 2, 6).Value = Convert.ToInt32(Dgv_MdTcpFc04(intj + 2, 5).Value, 16)
                        Dgv_MdTcpFc04_straight(3, intj + 2).Value = Dgv_MdTcpFc04_straight(2, intj + 3).Value & Dgv_MdTcpFc04_straight(2, intj + 2).Value
                        Dgv_MdTcpFc04_straight(4, intj + 2).Value = Convert.ToInt32(Dgv_MdTcpFc04_straight(3, intj + 2).Value, 16)
                        Dgv_MdTcpFc04_straight(5, intj + 2).Value = Dgv_MdTcpFc04_straight(2, intj + 2).Value & Dgv_MdTcpFc04_straight(2, intj + 3).Value
                        Dgv_MdTcpFc04_straight(6, intj + 2).Value = Convert.ToInt32(Dgv_MdTcpFc04_straight(5, intj + 2).Value, 16)
                    Next i
                End If

                ' Clear  其餘剩下 
                For i = numberOfData + 2 To 18 Step 1
                    Dgv_MdTcpFc04(i, rows_tim).Value = ""
                Next i
                ' The four rows below the data row are locked against editing.
                Dgv_MdTcpFc04.Rows(rows_tim + 1).ReadOnly = True
                Dgv_MdTcpFc04.Rows(rows_tim + 2).ReadOnly = True
                Dgv_MdTcpFc04.Rows(rows_tim + 3).ReadOnly = True
                Dgv_MdTcpFc04.Rows(rows_tim + 4).ReadOnly = True

                '=================================================================
                Call Display_FC04_show

            Else
                ' A rejected reply leaves the grids untouched and only shows the expected length
                ' against the received length.
                Lbl_FC04_byte_length.Text = CStr(length2) & " > " & CStr(length1)
            End If

            ' Log mode shows the row-per-read grid; otherwise the transposed grid is shown.
            If CkBox_MdTcpFc04Log.Checked = False Then
                Dgv_MdTcpFc04.Visible = False
                Dgv_MdTcpFc04_straight.Visible = True
            Else
                Dgv_MdTcpFc04.Visible = True
                Dgv_MdTcpFc04_straight.Visible = False
            End If
            If CkBox_MdTcpFc04Log.Checked = True Then
                ' When the record count reaches the configured limit and auto-save is on, the log
                ' is saved to CSV and the grid is cleared. Clearing resets the count again, so
                ' logging starts a fresh batch.
                If ModbusTCP_FC04_Record_times_Currently >= ModbusTCP_FC04_Record_times Then
                    If CkBox_MdTcpFc04AutoSaveCsv.Checked = True Then
                        Btn_MdTcpFc04SaveCsv_Click(sender, e)
                        ModbusTCP_FC04_Record_times_Currently = 0
                        Btn_MdTcpFc04ClearDgv_Click(sender, e)
                    End If
                End If
            End If
            Btn_MdTcpFc04Read.Enabled = True

        Catch ex As Exception
            ' Any exception during the cycle stops polling and logging for FC01–FC04, reports it,
            ' and re-enables the read button so another attempt can be made.
            ConnectError()
            MessageBox.Show(Me, ex.Message, "Error   Btn_MdTcpFc04Read_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Btn_MdTcpFc04Read.Enabled = True
        End Try

    End Sub

    ''' <summary>
    ''' Builds a 12-byte Modbus TCP request: transaction id (2 bytes, high first), protocol id 0,
    ''' length 6 covering the 6 bytes that follow, unit id, function code, start address and
    ''' quantity, both high byte first.
    ''' </summary>
    Private Function ReadInputRegisters(id As UShort, Station As Byte, Address As UShort, functionCode As Byte, numberOfPoints As UShort) As Byte()

        Dim tempTCP As Byte() = {CByte(id \ &H100), CByte(id Mod &H100), &H0, &H0, &H0, &H6, Station, functionCode,
        CByte(Address \ &H100), CByte(Address Mod &H100),
        CByte(numberOfPoints \ &H100), CByte(numberOfPoints Mod &H100)}
        Return tempTCP

    End Function
    ''' <summary>
    ''' Same frame layout as ReadInputRegisters; the function code comes from the caller.
    ''' </summary>
    Private Function ReadHoldingRegisters(id As UShort, Station As Byte, Address As UShort, functionCode As Byte, numberOfPoints As UShort) As Byte() '// read Holding Register 
        Dim tempTCP As Byte() = {CByte(id \ &H100), CByte(id Mod &H100), &H0, &H0, &H0, &H6, Station, functionCode,
        CByte(Address \ &H100), CByte(Address Mod &H100),
        CByte(numberOfPoints \ &H100), CByte(numberOfPoints Mod &H100)}
        Return tempTCP
    End Function

    ''' <summary>
    ''' Marks the session closed, hides the tabs and unchecks FC01–FC04 polling and logging before
    ''' closing the socket.
    ''' </summary>
    Private Sub DisConnect()
        ModbusTCP_Connect_flag = False
        TabControl1.Visible = False
        CkBox_MdTcpFc01Log.Checked = False
        CkBox_MdTcpFc01Active.Checked = False
        CkBox_MdTcpFc02Log.Checked = False
        CkBox_MdTcpFc02Active.Checked = False
        CkBox_MdTcpFc03Log.Checked = False
        CkBox_MdTcpFc03Active.Checked = False
        CkBox_MdTcpFc04Log.Checked = False
        CkBox_MdTcpFc04Active.Checked = False

        '//close the socket
        If Not IsDBNull(mSocket) Then
            mSocket.Close()
        End If
    End Sub

    ''' <summary>
    ''' Fills a 256-byte buffer with a single Socket.Receive call; bytes beyond what arrives stay
    ''' zero.
    ''' </summary>
    Private Function Read() As Byte()
        Dim socketStream As NetworkStream
        Dim replyBuffer(255) As Byte
        socketStream = New NetworkStream(mSocket)
        If socketStream.CanRead Then
            mSocket.Receive(replyBuffer, replyBuffer.Length, SocketFlags.None)
        End If
        Return replyBuffer
    End Function
    ''' <summary>
    ''' Returns a new 256-byte buffer filled by ReceiveModbusReply when the stream reports it can
    ''' read; otherwise the buffer is returned all zero.
    ''' </summary>
    Private Function Read_FC04() As Byte()
        Dim socketStream As NetworkStream
        Dim replyBuffer(255) As Byte
        socketStream = New NetworkStream(mSocket)
        If socketStream.CanRead Then
            ReceiveModbusReply(replyBuffer)
        End If
        Return replyBuffer
    End Function
    ''' <summary>
    ''' Unlike the other readers, this fills and returns the shared field buffReceive___001, so
    ''' every call hands back the same array instance.
    ''' </summary>
    Private Function Read_FC01() As Byte()
        Dim socketStream_FC01 As NetworkStream = New NetworkStream(mSocket)
        If socketStream_FC01.CanRead Then                                       ' verify if something was received

            ReceiveModbusReply(buffReceive___001)                 ' we receive the data in a buffer
        End If
        Return buffReceive___001
    End Function
    Private Function Read_FC03() As Byte()
        Dim socketStream As NetworkStream
        Dim replyBuffer(255) As Byte
        socketStream = New NetworkStream(mSocket)
        If socketStream.CanRead Then
            ReceiveModbusReply(replyBuffer)
        End If
        Return replyBuffer
    End Function
    ''' <summary>
    ''' Returns the byte count Socket.Send reports; the FC01–FC03 variants below do the same on the
    ''' same socket.
    ''' </summary>
    Private Function Write(frame As Byte()) As Integer
        Return mSocket.Send(frame, frame.Length, SocketFlags.None)
    End Function
    Private Function Write_FC01(frame As Byte()) As Integer
        Return mSocket.Send(frame, frame.Length, SocketFlags.None)
    End Function
    Private Function Write_FC02(frame As Byte()) As Integer
        Return mSocket.Send(frame, frame.Length, SocketFlags.None)
    End Function
    Private Function Write_FC03(frame As Byte()) As Integer
        Return mSocket.Send(frame, frame.Length, SocketFlags.None)
    End Function


    ''' <summary>
    ''' Formats each byte as two lowercase hex digits with no separator; callers uppercase the
    ''' result.
    ''' </summary>
    Friend Shared Function Display_FC04(frame As Byte()) As String
        Dim StrNmbr As String = String.Empty
        For Each b As Byte In frame
            StrNmbr += String.Format("{0:x2}", b)
        Next b
        Return StrNmbr
    End Function
    ''' <summary>
    ''' Rewrites the FC04 send and receive boxes as space-separated byte pairs, e.g. 000104 becomes
    ''' "00 01 04 " with a trailing space. An odd final character is dropped by the integer
    ''' division.
    ''' </summary>
    Private Sub Display_FC04_show()
        Dim i As Integer
        '=========================================
        Dim str_i As String = ""
        Dim str_j As String = ""
        For i = 1 To Txt_MdTcpFc04SendMSg.Text.Length \ 2
            str_i += Txt_MdTcpFc04SendMSg.Text.Substring(i * 2 - 2, 2) & " "
        Next
        Txt_MdTcpFc04SendMSg.Text = str_i
        For i = 1 To Txt_MdTcpFc04ReceiveMsg.Text.Length \ 2
            str_j += Txt_MdTcpFc04ReceiveMsg.Text.Substring(i * 2 - 2, 2) & " "
        Next
        Txt_MdTcpFc04ReceiveMsg.Text = str_j
    End Sub
    ''' <summary>
    ''' FC03 counterpart of Display_FC04_show, applied to the FC03 send and receive boxes.
    ''' </summary>
    Private Sub Display_FC03_show()
        Dim i As Integer
        '=========================================
        Dim str_i As String = ""
        Dim str_j As String = ""
        For i = 1 To Txt_MdTcpFc03SendMSg.Text.Length \ 2
            str_i += Txt_MdTcpFc03SendMSg.Text.Substring(i * 2 - 2, 2) & " "
        Next
        Txt_MdTcpFc03SendMSg.Text = str_i
        For i = 1 To Txt_MdTcpFc03ReceiveMsg.Text.Length \ 2
            str_j += Txt_MdTcpFc03ReceiveMsg.Text.Substring(i * 2 - 2, 2) & " "
        Next
        Txt_MdTcpFc03ReceiveMsg.Text = str_j
    End Sub
    ''' <summary>
    ''' Same as Display_FC04 but emits uppercase hex digits directly.
    ''' </summary>
    Friend Shared Function Display_FC03(frame As Byte()) As String
        Dim StrNmbr As String = String.Empty
        For Each b As Byte In frame
            StrNmbr += String.Format("{0:X2}", b)
        Next b
        Return StrNmbr
    End Function

    '//build the message to read a coil state. READ Coil
    Private Function ReadCoilStatus(id As UShort, Station As Byte, Address As UShort, functionCode As Byte, numberOfPoints As UShort) As Byte()

        ' Same 12-byte request layout as the register readers; only the function code supplied by
        ' the caller differs.
        Dim tempTCP As Byte() = {CByte(id \ &H100), CByte(id Mod &H100), &H0, &H0, &H0, &H6, Station, functionCode,
        CByte(Address \ &H100), CByte(Address Mod &H100),
        CByte(numberOfPoints \ &H100), CByte(numberOfPoints Mod &H100)}
        Return tempTCP
    End Function
    ''' <summary>
    ''' Rebuilds the FC04 grid: 7 rows (row 0 titles, row 1 latest values, rows 2–6 derived
    ''' formats), the column count from DataGridColumn_show, and a reset record counter. It then
    ''' resets the transposed grid through Btn_MdTcpFc04straight_ClearDgv.
    ''' </summary>
    Private Sub Btn_MdTcpFc04ClearDgv_Click(sender As Object, e As EventArgs) Handles Btn_MdTcpFc04ClearDgv.Click
        Try
            Dgv_MdTcpFc04.Visible = False
            Dgv_MdTcpFc04.Rows.Clear()
            Dgv_MdTcpFc04.ClipboardCopyMode = DataGridViewClipboardCopyMode.Disable
            Dgv_MdTcpFc04.RowCount = 7
            Dgv_MdTcpFc04.ColumnCount = DataGridColumn_show
            Dgv_MdTcpFc04.RowHeadersWidth = Set_RowHeadersWidth

            Dgv_MdTcpFc04.Enabled = True
            Dgv_MdTcpFc04.Rows(0).ReadOnly = False
            Dgv_MdTcpFc04.Rows(1).ReadOnly = True
            Dgv_MdTcpFc04.Rows(2).ReadOnly = True
            Dgv_MdTcpFc04.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            Dgv_MdTcpFc04.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
            Dgv_MdTcpFc04.TopLeftHeaderCell.Value = "Modbus TCP"
            Dgv_MdTcpFc04.Rows(0).HeaderCell.Value = "FC 04"
            Dgv_MdTcpFc04.Rows(0).HeaderCell.Style.BackColor = Color.Aqua

            ' Freezing the time column and the title row keeps them in view while scrolling
            ' through register columns.
            Dgv_MdTcpFc04.Columns(1).Frozen = True
            Dgv_MdTcpFc04.Rows(0).Frozen = True
            ModbusTCP_FC04_Record_times_Currently = 0
            LaLbl_MdTcpFc04RecordTimesCurrently.Text = "目前次數:　"

            '============================================================================================================
            Dim i As Integer
            ' Column i from 2 onward is labelled with register address value - 2 + i, so column 2
            ' carries the start address itself.
            For i = 0 To DataGridColumn_show - 3
                If i >= 2 Then
                    Dgv_MdTcpFc04.Columns(i).HeaderText = "Input R " & (NmrUD_MdTcpFc04Address.Value - 2 + i)
                End If
                Dgv_MdTcpFc04.Columns(i).SortMode = DataGridViewColumnSortMode.NotSortable
                Dgv_MdTcpFc04(i, 0).Style.BackColor = Color.Aqua
            Next i
            '============================================================================================================
            For i = 0 To 15
                ' Row 0 of columns 2–17 gets the 16 entries of input_title_Fc04.
                Dgv_MdTcpFc04(i + 2, 0).Value = input_title_Fc04(i)
            Next
            '============================================================================================================
            Dgv_MdTcpFc04(0, 0).Value = "      Date       "
            Dgv_MdTcpFc04(1, 0).Value = "       Time       "
            ' Format labels for rows 2–6 are written only outside log mode, matching the rows the
            ' read handler fills in that mode.
            If CkBox_MdTcpFc04Log.Checked = False Then
                Dgv_MdTcpFc04(1, 2).Value = "HEX 4"
                Dgv_MdTcpFc04(1, 3).Value = "HEX 8 H-L"
                Dgv_MdTcpFc04(1, 4).Value = "DEC 2 word"
                Dgv_MdTcpFc04(1, 5).Value = "HEX 8 L-H"
                Dgv_MdTcpFc04(1, 6).Value = "DEC 2 word"
            End If
            Dgv_MdTcpFc04.Visible = True
            Call Btn_MdTcpFc04straight_ClearDgv()
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

End Class
