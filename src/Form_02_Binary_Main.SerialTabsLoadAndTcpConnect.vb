' Runs a serial and Modbus test form over two separate ports. RS232 is rebuilt from the AllMode
' combo boxes on each successful open and read by a BackgroundWorker that restarts itself after
' every pass, while the reused SerialPort1 is read in its DataReceived event; both copy data off
' the UI thread and hand it over with Invoke, where shared counters decide when receive boxes
' clear. Timers resend chosen frames once per set period, the function 03 path sends a CRC frame
' and moves each complete reply into a grid, and further timers parse the SerialPort1 stream for
' the HD-200M and ZhenZhan pages.
Imports System.Data.SqlClient
Imports System.IO
Imports System.IO.Ports
Imports System.Net
Imports System.Net.Sockets
Imports System.Runtime.InteropServices
Imports System.Timers
Imports System.Windows
Imports System.ComponentModel
Partial Public Class Form_02_Binary_Main
    Inherits Form


    ''' <summary>
    ''' Runs a two-phase cycle at half the period set in NumericUpDown_continue_time_allmode, so
    ''' each chosen frame goes out once per full period. With 1000 the interval is 500 ms: one tick
    ''' sends and paints the boxes yellow, the next only clears the colour. CInt rounds halves to
    ''' even, so 1001 also gives 500. The interval is reread on every tick, so a changed value takes
    ''' effect from the next tick.
    ''' </summary>
    Private Sub Timer_continue_send_allmode_Tick(sender As Object, e As EventArgs) Handles Timer_continue_send_allmode.Tick
        Timer_continue_send_allmode.Interval = CInt(NumericUpDown_continue_time_allmode.Value / 2)
        ' Any value other than 1 goes to the reset phase, which sets it to 1, so the flag only
        ' alternates between 1 and 2.
        If continus_flag_allmode = 1 Then
            continus_flag_allmode = 2
            ' Each box is tested on its own, so several frame kinds can go out in the same tick,
            ' in the order text, hex, RTU, ASCII.
            If (CheckBox_continue_SendText_allmode.Checked = True) Then
                Call BtnSend_Text_Click(sender, e)
                CheckBox_continue_SendText_allmode.BackColor = Drawing.Color.Yellow
            End If
            If (CheckBox_continue_SendHEX_allmode.Checked = True) Then
                Call BtnSend_Hex_Click(sender, e)
                CheckBox_continue_SendHEX_allmode.BackColor = Drawing.Color.Yellow
            End If
            If (CheckBox_continue_SendRTU_allmode.Checked = True) Then
                ' The RTU and ASCII senders get this timer as sender, so their calculation helpers
                ' show no message of their own on a bad frame; the error is reported by the
                ' sender's Catch, once per sending tick.
                Call Button_SendModbusRTU_allmode_Click(sender, e)
                CheckBox_continue_SendRTU_allmode.BackColor = Drawing.Color.Yellow
            End If
            If (CheckBox_continue_SendAscii_allmode.Checked = True) Then
                ' The ASCII sender unticks all four boxes when its text length is odd, so later
                ' ticks send nothing until a box is ticked again.
                Call Button_SendModbusAscii_allmode_Click(sender, e)
                CheckBox_continue_SendAscii_allmode.BackColor = Drawing.Color.Yellow
            End If
        Else
            continus_flag_allmode = 1
            CheckBox_continue_SendText_allmode.BackColor = Drawing.Color.Empty
            CheckBox_continue_SendHEX_allmode.BackColor = Drawing.Color.Empty
            CheckBox_continue_SendRTU_allmode.BackColor = Drawing.Color.Empty
            CheckBox_continue_SendAscii_allmode.BackColor = Drawing.Color.Empty
        End If
    End Sub

    ''' <summary>
    ''' Applies the same half-period rule as the tick at once, without waiting for the timer to
    ''' reread it.
    ''' </summary>
    Private Sub HScrollBar_continue_time_allmode_Scroll(sender As Object, e As ScrollEventArgs)
        Timer_continue_send_allmode.Interval = CInt(NumericUpDown_continue_time_allmode.Value / 2)
    End Sub

    '--收發控制--
    Private Sub BtnDTR_Click(sender As Object, e As EventArgs) Handles BtnDTR.Click
        ' Toggles the output line on RS232 and mirrors the new level in the lamp; this is the only
        ' place the lamp changes, since the poll timer reads just CD, CTS and DSR.
        RS232.DtrEnable = Not RS232.DtrEnable
        If RS232.DtrEnable = True Then
            PicDTR.Image = PicONN.Image
        Else
            PicDTR.Image = PicOFFF.Image
        End If
    End Sub
    Private Sub BtnRTS_Click(sender As Object, e As EventArgs) Handles BtnRTS.Click
        RS232.RtsEnable = Not RS232.RtsEnable
        If RS232.RtsEnable = True Then
            PicRTS.Image = PicONN.Image
        Else
            PicRTS.Image = PicOFFF.Image
        End If
    End Sub
    ''' <summary>
    ''' SerialPort raises PinChanged on a thread other than the UI thread, so the lamp update goes
    ''' through DisplayPinState, which marshals itself.
    ''' </summary>
    Private Sub RS232_PinChanged(sender As Object, e As SerialPinChangedEventArgs) Handles RS232.PinChanged
        'pin狀態改變事件，詳見VB說明文件
        Dim PinState As SerialPinChange = e.EventType
        DisplayPinState(PinState)
    End Sub
    ''' <summary>
    ''' Serves both the PinChanged event and the poll timer. Off the UI thread it re-invokes itself
    ''' with the same state through Invoke; on the UI thread InvokeRequired is false, so that second
    ''' call reads the current holding level and sets the lamp.
    ''' </summary>
    Private Sub DisplayPinState(ByVal pinState As SerialPinChange)
        '改變pin狀態顯示
        Select Case pinState
            Case SerialPinChange.CDChanged
                If PicDCD.InvokeRequired Then
                    Dim d As New PinStateCallback(AddressOf DisplayPinState)
                    Me.Invoke(d, New Object() {pinState})
                Else
                    If RS232.CDHolding = True Then
                        PicDCD.Image = PicONN.Image
                    Else
                        PicDCD.Image = PicOFFF.Image
                    End If
                End If
            Case SerialPinChange.CtsChanged
                If PicCTS.InvokeRequired Then
                    Dim d As New PinStateCallback(AddressOf DisplayPinState)
                    Me.Invoke(d, New Object() {pinState})
                Else
                    If RS232.CtsHolding = True Then
                        PicCTS.Image = PicONN.Image
                    Else
                        PicCTS.Image = PicOFFF.Image
                    End If
                End If
            Case SerialPinChange.DsrChanged
                If PicDSR.InvokeRequired Then
                    Dim d As New PinStateCallback(AddressOf DisplayPinState)
                    Me.Invoke(d, New Object() {pinState})
                Else
                    If RS232.DsrHolding = True Then
                        PicDSR.Image = PicONN.Image
                    Else
                        PicDSR.Image = PicOFFF.Image
                    End If
                End If
            ' Ring has no holding property, so the lamp just flips on each ring event, with Tag
            ' keeping the last state; a Tag still Nothing compares equal to 0 under late binding,
            ' so the first ring turns the lamp on.
            Case SerialPinChange.Ring
                If PicRI.InvokeRequired Then
                    Dim d As New PinStateCallback(AddressOf DisplayPinState)
                    Me.Invoke(d, New Object() {pinState})
                Else
                    If PicRI.Tag = 0 Then
                        PicRI.Image = PicONN.Image
                        PicRI.Tag = 1
                    Else
                        PicRI.Image = PicOFFF.Image
                        PicRI.Tag = 0
                    End If
                End If
        End Select
    End Sub
    ''' <summary>
    ''' Restarts the worker after each pass, which forms the read loop; it ends once CancelAsync has
    ''' set CancellationPending or the port is closed. Because DoWork returns at once when nothing
    ''' is waiting, the loop keeps polling while the port is idle.
    ''' </summary>
    Private Sub BkWorker_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles BkWorker.RunWorkerCompleted
        If BkWorker.CancellationPending = False And RS232.IsOpen Then
            BkWorker.RunWorkerAsync()
        End If
    End Sub
    Private Sub BkWorker_DoWork(sender As Object, e As DoWorkEventArgs) Handles BkWorker.DoWork
        ' The branch follows the encoding option: ASCII reads raw bytes and shows them as hex and
        ' text through UpdateDisplay2, any other encoding reads decoded text through ReadExisting
        ' and shows it without hex.
        If rbn_ASCII.Checked = False Then
            Dim comData As String = ""
            If RS232.IsOpen Then
                Try
                    RS232.ReadTimeout = 1000
                    comData = RS232.ReadExisting
                    ' ReadExisting returns only what is already buffered, so an empty string means
                    ' no data yet and the pass ends, to be restarted by RunWorkerCompleted.
                    If comData.Length = 0 Then Return
                    DisplayText(comData)
                    ' The count here is characters of the decoded string, not bytes, so with
                    ' multi-byte encodings it differs from the bytes received.
                    mReceiveByte += comData.Length
                    DisplayText_2()
                Catch ex As Exception
                    ' The message box is raised from the worker thread, and the pass then
                    ' continues to the cancel check.
                    MsgBox("讀取錯誤: " & ex.ToString, MsgBoxStyle.OkOnly + MsgBoxStyle.DefaultButton1, " 錯誤通知 ")
                End Try
                ' e.Cancel marks the pass as cancelled, and the CancellationPending check in
                ' RunWorkerCompleted then stops the restart.
                If BkWorker.CancellationPending Then
                    e.Cancel = True
                    Return
                End If
            End If
        Else
            UpdateFormDelegate2_allmode = New UpdateFormDelegate(AddressOf UpdateDisplay2)
            Dim i As Integer
            ' With nothing waiting, i is 0, the ReDim makes an empty array and UpdateDisplay2 adds
            ' nothing.
            i = RS232.BytesToRead
            ReDim comBuffer2(0 To i - 1)
            RS232.Read(comBuffer2, 0, i)

            comBuffer2Count = i
            ' Invoke blocks until UpdateDisplay2 has finished, so the next worker pass cannot
            ' replace comBuffer2 and comBuffer2Count while the UI thread is still reading them.
            Me.Invoke(UpdateFormDelegate2_allmode)
        End If
    End Sub
    ''' <summary>
    ''' Runs on the UI thread and appends each byte to both receive boxes, using mReceiveByte as a
    ''' running count shared with DisplayText. When the count passes the clear length it wipes both
    ''' boxes and restarts at 1, so the byte that overflowed opens the new screen: with a length of
    ''' 100, byte 101 clears and is counted as byte 1.
    ''' </summary>
    Private Sub UpdateDisplay2()
        Dim ii As Integer
        For ii = 0 To comBuffer2Count - 1
            mReceiveByte += 1
            If (mReceiveByte > NumericUpDown_allmode_ClearReceive_Length.Value) Then
                TxtReceiveHex.Text = "" '由於顯示太多會閃爍,因此定時的清除顯示和計數重新計算
                TxtReceive.Text = "" '由於顯示太多會閃爍,因此定時的清除顯示和計數重新計算

                mReceiveByte = 1
            End If

            ' Hex gives one digit for values below 16, so a 0 is prefixed: 10 shows as 0A.
            If (Len(Hex(comBuffer2(ii))) <= 1) Then
                TxtReceiveHex.Text &= "0" & Hex(comBuffer2(ii)) & " "
            Else
                TxtReceiveHex.Text &= Hex(comBuffer2(ii)) & " "
            End If
            If rbn_ASCII.Checked Then
                ' Control codes and bytes from 128 up appear as a dot, so the text box keeps one
                ' character per byte, in step with the hex box.
                If (comBuffer2(ii) <= 31 Or comBuffer2(ii) >= 128) Then  '--大於0x80的字元不顯示 .
                    TxtReceive.Text &= "."
                Else
                    TxtReceive.Text &= Chr(comBuffer2(ii))
                End If
            End If

            ' Line breaks follow the running count, not the buffer index, so both boxes wrap every
            ' 10 bytes across separate reads.
            If (mReceiveByte Mod 10) = 0 Then
                TxtReceiveHex.Text &= vbNewLine
                TxtReceive.Text &= vbNewLine
            End If
        Next

        Lbl_ReceiveByte.Text = mReceiveByte
    End Sub
    ''' <summary>
    ''' Called from the worker thread, it re-invokes itself on the UI thread with the same text.
    ''' Unlike UpdateDisplay2 it checks the limit before appending and resets to 0, so a whole chunk
    ''' is appended even when it runs past the limit; the hex box is cleared too although this path
    ''' writes no hex.
    ''' </summary>
    Private Sub DisplayText(ByVal comData As String)
        '--顯示接收數據--
        If TxtReceive.InvokeRequired Then
            Dim x As New SetTextCallback(AddressOf DisplayText)
            Me.Invoke(x, New Object() {(comData)})
        Else
            If (mReceiveByte >= (NumericUpDown_allmode_ClearReceive_Length.Value)) Then
                TxtReceive.Text = "" '由 於顯示太多會閃爍,因此 定時的清除顯示和計數重新計算.
                mReceiveByte = 0
                TxtReceiveHex.Text = ""
            End If
            TxtReceive.Text &= comData
        End If
    End Sub
    ''' <summary>
    ''' Takes no argument and reads mReceiveByte when it runs on the UI thread, so the label shows
    ''' the count current at that moment.
    ''' </summary>
    Private Sub DisplayText_2()
        '--顯示接收字節數--
        If Lbl_ReceiveByte.InvokeRequired Then
            Me.Invoke(New UpdateFormDelegate(AddressOf DisplayText_2))
        Else
            Lbl_ReceiveByte.Text = mReceiveByte
        End If
    End Sub
    ''' <summary>
    ''' Resets the shared count as well, so the next automatic clear comes a full clear length
    ''' later.
    ''' </summary>
    Private Sub BtnClearReceive_Click(sender As Object, e As EventArgs) Handles BtnClearReceive.Click
        TxtReceive.Text = ""
        TxtReceiveHex.Text = ""
        mReceiveByte = 0
        Lbl_ReceiveByte.Text = mReceiveByte
    End Sub

    '------------------------------------
    Private Sub CheckBox_HD_200M_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_HD_200M.CheckedChanged
        ' Starting a capture empties both hex buffers, the byte count and the decimal result
        ' labels, then enables the timer that looks for a complete frame; unticking only stops the
        ' timer and keeps what was shown.
        If CheckBox_HD_200M.Checked Then
            TextBox_HD_200M_TotalText.Text = ""
            TextBox_HD_200M_TotalText_test01.Text = ""
            SerialPort1_mReceiveByte_HD_200M = 0
            Label_ReceiveByte_HD_200M_ING.Text = ""
            logTextBox_Hex_Horizontal.Text = ""

            Label_MAP_10.Text = ""
            Label_SYS_10.Text = ""
            Label_DIA_10.Text = ""
            Label_PLS_10.Text = ""
            Label_Date_10.Text = ""
            Label_Time_10.Text = ""
            Timer_HD_200M.Enabled = True
        Else
            Timer_HD_200M.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Scans TextBox_HD_200M_TotalText_test01, which UpdateDisplay fills with three-character cells
    ''' (two hex digits and a space) while the box is ticked. Once at least 100 characters are
    ''' buffered it checks whether the last 30 characters, the last 10 bytes, equal the fixed
    ''' pattern; on a match it decodes the 10 bytes that start 30 bytes before the end.
    ''' </summary>
    Private Sub Timer_HD_200M_Tick(sender As Object, e As EventArgs) Handles Timer_HD_200M.Tick
        Dim StrIN As String
        Dim Strout As String
        StrIN = ""
        Strout = ""
        ' Below 100 characters, about 33 bytes, the tick does nothing and waits for more data.
        If Len(TextBox_HD_200M_TotalText_test01.Text) >= 100 Then
            StrIN = TextBox_HD_200M_TotalText_test01.Text
            Label_ReceiveByte_HD_200M_ING.Text = "接收中   " & Len(TextBox_HD_200M_TotalText_test01.Text)

            If Len(StrIN) >= 30 Then
                Strout = Mid(StrIN, Len(StrIN) - 30 + 1, 30)
                Label_29.Text = Strout
            End If

            ' The pattern holds no wildcard characters, so Like acts as an exact comparison of the
            ' 30 characters.
            If Strout Like "68 86 68 86 68 86 68 86 68 86 " Then
                Label_ReceiveByte_HD_200M_ING.Text = " 完成 "
                ' Starting 90 characters from the end selects the first 10 of the last 30 bytes;
                ' the buffer is then cut to those last 30 bytes for display.
                Label_90.Text = Mid(StrIN, Len(StrIN) - 90 + 1, 30)

                TextBox_HD_200M_TotalText_test01.Text = Mid(StrIN, Len(StrIN) - 90 + 1, 90)

                ' Byte k sits at characters 3k-2 (high digit) and 3k-1 (low digit), so these picks
                ' pair digits from different bytes: DIA takes character 7 (high digit of byte 3)
                ' and character 5 (low digit of byte 2). If Label_90 starts "A1 B2 C3", DIA shows
                ' "C2", which the decimal line turns into 194.
                Label_MAP.Text = Mid(Label_90.Text, 1, 2)
                Label_SYS.Text = Mid(Label_90.Text, 4, 1) & Mid(Label_90.Text, 26, 1)
                Label_DIA.Text = Mid(Label_90.Text, 7, 1) & Mid(Label_90.Text, 5, 1)
                Label_PLS.Text = Mid(Label_90.Text, 10, 1) & Mid(Label_90.Text, 8, 1)

                Label_Date.Text = Mid(Label_90.Text, 13, 1) & Mid(Label_90.Text, 11, 1) & "    " &
                                  Mid(Label_90.Text, 16, 1) & Mid(Label_90.Text, 14, 1)

                Label_Time.Text = Mid(Label_90.Text, 22, 1) & Mid(Label_90.Text, 17, 1) & "    " & Mid(Label_90.Text, 25, 1) & Mid(Label_90.Text, 23, 1)

                ' The same digit pairs are parsed as base 16; none of the chosen positions falls
                ' on a space, so each pair gives a value from 0 to 255.
                Label_MAP_10.Text = Convert.ToInt32(Mid(Label_90.Text, 1, 2), 16)
                Label_SYS_10.Text = Convert.ToInt32(Mid(Label_90.Text, 4, 1) & Mid(Label_90.Text, 26, 1), 16)
                Label_DIA_10.Text = Convert.ToInt32(Mid(Label_90.Text, 7, 1) & Mid(Label_90.Text, 5, 1), 16)
                Label_PLS_10.Text = Convert.ToInt32(Mid(Label_90.Text, 10, 1) & Mid(Label_90.Text, 8, 1), 16)

                Label_Date_10.Text = Convert.ToInt32(Mid(Label_90.Text, 13, 1) & Mid(Label_90.Text, 11, 1), 16) & "  /  " &
                                     Convert.ToInt32(Mid(Label_90.Text, 16, 1) & Mid(Label_90.Text, 14, 1), 16)

                Label_Time_10.Text = Convert.ToInt32(Mid(Label_90.Text, 22, 1) & Mid(Label_90.Text, 17, 1), 16) & "  :  " &
                                     Convert.ToInt32(Mid(Label_90.Text, 25, 1) & Mid(Label_90.Text, 23, 1), 16)

                TextBox_HD_200M_TotalText.Text = ""
                TextBox_HD_200M_TotalText_test01.Text = ""
                SerialPort1_mReceiveByte_HD_200M = 0
                logTextBox_Hex_Horizontal.Text = ""

                Exit Sub
            Else
                ' No match: the oldest 50 characters are dropped so the buffer stays bounded. The
                ' match test and the field positions count from the end, which each new cell keeps
                ' aligned, so the cut point does not affect them.
                TextBox_HD_200M_TotalText_test01.Text = Mid(TextBox_HD_200M_TotalText_test01.Text, 51, Len(TextBox_HD_200M_TotalText_test01.Text) - 50)
            End If

        End If

    End Sub
    ''' <summary>
    ''' Clears only the two hex buffers and the byte count; the decoded labels keep the last result.
    ''' </summary>
    Private Sub Button_Clear_HD_200M_TextBox_Click(sender As Object, e As EventArgs) Handles Button_Clear_HD_200M_TextBox.Click
        TextBox_HD_200M_TotalText.Text = ""
        TextBox_HD_200M_TotalText_test01.Text = ""
        SerialPort1_mReceiveByte_HD_200M = 0

    End Sub

    '------------FC03----------------
    Private Sub Timer_ModbusRTU_Log_Tick(sender As Object, e As EventArgs) Handles Timer_ModbusRTU_log.Tick
        ' Each tick only refreshes the request text and expected reply length; the sending is done
        ' by Timer_continue_send_Binary through CheckBox_continue_SendRTU, which the log checkbox
        ' ticks.
        Text_send_modbusRTU.Text = Txt_RtuFc033Station.Text & Txt_RtuFc033Function.Text & Txt_RtuFc033Address.Text & Txt_RtuFc033Qty.Text
        Receive_Word_ModbusRTU = Convert.ToInt32(Txt_RtuFc033Qty.Text, 16)
        Label_Receive_Byte_Modbus_01.Text = Receive_Word_ModbusRTU
        ' A function 03 reply holds station, function and byte count, two bytes per word, then two
        ' CRC bytes, hence words * 2 + 5: Qty "000A" gives 10 words and a 25-byte reply. Writing
        ' it to NumericUpDown_Receive_Length makes UpdateDisplay clear after each reply, and
        ' ModbusRTU_flag lets it hand the reply to the grid.
        Receive_Byte_ModbusRTU = Val(Label_Receive_Byte_Modbus_01.Text) * 2 + 5
        Label_Receive_Byte_Modbus_02.Text = Receive_Byte_ModbusRTU
        NumericUpDown_Receive_Length.Value = Receive_Byte_ModbusRTU
        ModbusRTU_flag = True
        ' The record count rises in Show_ModbusRtu_to_Grid; once it reaches the target the log
        ' stops itself and unticks the send box, so no further requests go out.
        If ModbusRTU_Record_times_Currently >= ModbusRTU_Record_times Then
            CheckBox_ModbusRTU_Log.BackColor = Drawing.Color.Silver
            Timer_ModbusRTU_log.Enabled = False
            CheckBox_ModbusRTU_Log.Checked = False
            CheckBox_continue_SendRTU.Checked = False
            ModbusRTU_flag = False
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' The text boxes, receive count and record counters reset on both ticking and unticking.
    ''' Ticking first unticks the Active box, whose handler unticks CheckBox_continue_SendRTU; this
    ''' handler ticks it again afterwards, so that order matters.
    ''' </summary>
    Private Sub CheckBox_ModbusRTU_Log_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_ModbusRTU_Log.CheckedChanged
        Text_send_modbusRTU.Text = Txt_RtuFc033Station.Text & Txt_RtuFc033Function.Text & Txt_RtuFc033Address.Text & Txt_RtuFc033Qty.Text

        logTextBox_Hex.Text = ""
        TextBox_ReceiveText.Text = ""
        logTextBox_Hex_Horizontal.Text = ""
        SerialPort1_mReceiveByte = 0

        ' The record target comes from the text box by implicit conversion, so it must hold a
        ' number.
        ModbusRTU_Record_times = TextBox_ModbusToExcel_Record_times.Text
        ModbusRTU_Record_times_Currently = 0
        Lbl_RtuFc033ReceiveByte.Text = ""

        If CheckBox_ModbusRTU_Log.Checked Then
            CheckBox_ModbusRTU_Log.BackColor = Drawing.Color.Yellow
            CheckBox_ModbusRTU_Active.BackColor = Drawing.Color.Silver
            CheckBox_ModbusRTU_Active.Checked = False
            Call Button_Clear_DataGridView_Modbus_Click(sender, e)
            ' With SerialPort1 closed the box stays ticked and yellow, but no timer runs until it
            ' is ticked again.
            If SerialPort1.IsOpen = True Then
                Timer_ModbusRTU_log.Enabled = True
                CheckBox_continue_SendRTU.Checked = True
                Exit Sub
            Else
                Exit Sub
            End If
        Else
            Timer_ModbusRTU_log.Enabled = False
            CheckBox_ModbusRTU_Log.BackColor = Drawing.Color.Silver
            CheckBox_continue_SendRTU.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Active mode and log mode exclude each other: ticking one unticks the other, which runs the
    ''' other's reset branch. Active mode polls with its own timer and always writes into grid row
    ''' 1.
    ''' </summary>
    Private Sub CheckBox_ModbusRTU_Active_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_ModbusRTU_Active.CheckedChanged

        If CheckBox_ModbusRTU_Active.Checked = True Then
            CheckBox_ModbusRTU_Active.BackColor = Drawing.Color.Yellow
            CheckBox_ModbusRTU_Log.BackColor = Drawing.Color.Silver
            CheckBox_ModbusRTU_Log.Checked = False
            Call Button_Clear_DataGridView_Modbus_Click(sender, e)
            Timer_ModbusRTU_Active.Enabled = True
        Else
            Timer_ModbusRTU_Active.Enabled = False
            CheckBox_ModbusRTU_Active.BackColor = Drawing.Color.Silver
            CheckBox_continue_SendRTU.Checked = False
        End If
    End Sub
    Private Sub Timer_ModbusRTU_Active_Tick(sender As Object, e As EventArgs) Handles Timer_ModbusRTU_Active.Tick

        ' Each tick sends one request through the same path as the Read button.
        Call Button_ModbusRTU_Read_Click(sender, e)
        Exit Sub

    End Sub
    ''' <summary>
    ''' Prepares one read: recomputes the expected reply length, empties the receive boxes and count
    ''' so the reply starts at byte 1, sets ModbusRTU_flag for UpdateDisplay, then sends the frame
    ''' with its CRC. The timer or button passed as sender is not the CRC button, so a bad frame is
    ''' reported by the send method's Catch.
    ''' </summary>
    Private Sub Button_ModbusRTU_Read_Click(sender As Object, e As EventArgs) Handles Btn_RtuFc033Read.Click
        Text_send_modbusRTU.Text = Txt_RtuFc033Station.Text & Txt_RtuFc033Function.Text & Txt_RtuFc033Address.Text & Txt_RtuFc033Qty.Text
        Receive_Word_ModbusRTU = Convert.ToInt32(Txt_RtuFc033Qty.Text, 16)
        Label_Receive_Byte_Modbus_01.Text = Receive_Word_ModbusRTU
        Receive_Byte_ModbusRTU = Val(Label_Receive_Byte_Modbus_01.Text) * 2 + 5
        Label_Receive_Byte_Modbus_02.Text = Receive_Byte_ModbusRTU
        NumericUpDown_Receive_Length.Value = Receive_Byte_ModbusRTU


        logTextBox_Hex.Text = ""
        TextBox_ReceiveText.Text = ""
        logTextBox_Hex_Horizontal.Text = ""
        SerialPort1_mReceiveByte = 0

        ModbusRTU_Record_times = TextBox_ModbusToExcel_Record_times.Text
        Lbl_RtuFc033ReceiveByte.Text = ""
        ModbusRTU_flag = True
        Call Button_SendModbusRTU_Click(sender, e)
        Exit Sub
    End Sub
    ''' <summary>
    ''' Rebuilds the grid with row 0 as a title row and data rows from 1. The loops name rows 1 to
    ''' 34 and columns 1 to 25, so DataGridRow_show must be at least 35 and DataGridColumn_show at
    ''' least 25. Columns 0 and 1 hold date and time and columns 2 to 24 the words, titled for 23
    ''' words per reply.
    ''' </summary>
    Private Sub Button_Clear_DataGridView_Modbus_Click(sender As Object, e As EventArgs) Handles Btn_RtuFc033ClearDgv.Click

        Dgv_RtuFc033.Rows.Clear()
        Dgv_RtuFc033.ColumnCount = DataGridColumn_show
        Dgv_RtuFc033.RowCount = DataGridRow_show
        Dgv_RtuFc033.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
        Dgv_RtuFc033.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
        Dgv_RtuFc033.RowHeadersWidth = 100
        Dgv_RtuFc033.TopLeftHeaderCell.Value = " Modbus "
        Dgv_RtuFc033.Rows(0).HeaderCell.Value = "標題"

        For i As Integer = 1 To 34  ' 列
            Dgv_RtuFc033.Rows(i).HeaderCell.Value = Str(i)
        Next
        For j As Integer = 1 To 25  '行
            Dgv_RtuFc033.Columns(j - 1).HeaderText = "     " & Str(j)
            Dgv_RtuFc033.Columns(j - 1).SortMode = DataGridViewColumnSortMode.NotSortable
        Next
        Dgv_RtuFc033.Item(0, 0).Value = " 日期  "
        Dgv_RtuFc033.Item(1, 0).Value = " 時間  "
        For m As Integer = 1 To 23 '標題行
            Dgv_RtuFc033.Item(m + 1, 0).Value = " word _ " & m
        Next
    End Sub
    ''' <summary>
    ''' Called from UpdateDisplay once a full reply has arrived. Log mode writes each reply to the
    ''' row matching its record number, while other modes always overwrite row 1.
    ''' </summary>
    Private Sub Show_ModbusRtu_to_Grid()
        Dim total_Record As Integer
        Dim string_show As String
        ModbusRTU_Record_times_Currently += 1
        Label_ModbusToExcel_Record_times_Currently.Text = "目前次數:　" & ModbusRTU_Record_times_Currently
        total_Record = ModbusRTU_Record_times_Currently
        If CheckBox_ModbusRTU_Log.Checked = False Then
            total_Record = 1
        End If
        ' Lbl_RtuFc033ReceiveByte holds the reply as unbroken "XX " cells, byte k at character
        ' 3k-2. Word i uses bytes 2i+2 and 2i+3, at characters 6i+4 and 6i+7. For "01 03 04 00 0A
        ' FF FE" word 1 is "000A" = 10 and word 2 is "FFFE", which Convert.ToInt16 reads as
        ' signed, giving -2.
        For i As Integer = 1 To Receive_Word_ModbusRTU
            '--高低--
            string_show = ""
            string_show = Mid(Lbl_RtuFc033ReceiveByte.Text, (i * 6 + 4), 2) & Mid(Lbl_RtuFc033ReceiveByte.Text, (i * 6 + 7), 2)
            Dgv_RtuFc033.Item(0, total_Record).Value = Format(Now, "d")
            Dgv_RtuFc033.Item(1, total_Record).Value = Format(Now, "T")

            Dgv_RtuFc033.Item(i + 1, total_Record).Value = Convert.ToInt16(string_show, 16)
        Next

        ' Emptying the boxes and zeroing the count makes the next reply start at byte 1, so the
        ' hand-off in UpdateDisplay fires once per reply; ModbusRTU_flag stays set.
        logTextBox_Hex.Text = ""
        TextBox_ReceiveText.Text = ""
        logTextBox_Hex_Horizontal.Text = ""
        SerialPort1_mReceiveByte = 0
        Label_Binary_ReceiveByte.Text = SerialPort1_mReceiveByte

    End Sub

    ''' <summary>
    ''' Shuts down SerialPort1 and the TCP link, then cancels the close and hides the form, showing
    ''' Form_00_index. Because the close is cancelled the instance survives hidden; Load runs only
    ''' on its first showing, so its combo boxes are not filled twice if it is shown again.
    ''' </summary>
    Private Sub Form_02_Binary_Main_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Try
            Call Button_CloseComPort_Click(sender, e)
            If (Not (SerialPort1 Is Nothing)) AndAlso SerialPort1.IsOpen = True Then
                SerialPort1.Close()
            End If
            If (ModbusTCP_Connect_flag) Then
                DisConnect() '斷開線連接
            End If
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error ", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        e.Cancel = True ' 終止關閉
        Me.Hide()
        Form_00_index.Show()
    End Sub

    '-------------TCP Connect
    Private Sub BtnConnectTCPSlave_Click(sender As Object, e As EventArgs) Handles Btn_ConnectMdTcpSlave.Click
        ' On success the function tabs appear and all four grids are rebuilt before
        ' ModbusTCP_Connect_flag is set. Any failure, such as an address IPAddress.Parse rejects
        ' or a refused connection, hides the tabs and unticks every Log and Active box for
        ' functions 01 to 04.
        Try

            Connect() '连接
            MsgBox(Txt_MdTcpIP.Text & "     Connect ok",,)
            Btn_MdTcpFc04Read.Visible = True
            TabControl_ModbusTCP.Visible = True

            Call Btn_MdTcpFc01ClearDgv_Click(sender, e)
            Call Btn_MdTcpFc02ClearDgv_Click(sender, e)
            Call Btn_MdTcpFc03ClearDgv_Click(sender, e)
            Call Btn_ClearDGVTcpFc04_Click(sender, e)
            ModbusTCP_Connect_flag = True

        Catch ex As Exception

            MessageBox.Show(Me, ex.Message, "Connect Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

            ModbusTCP_Connect_flag = False
            TabControl_ModbusTCP.Visible = False
            CkBox_MdTcpFc01Log.Checked = False
            CkBox_MdTcpFc01Active.Checked = False
            CkBox_MdTcpFc02Log.Checked = False
            CkBox_MdTcpFc02Active.Checked = False

            CkBox_MdTcpFc03Log.Checked = False
            CkBox_MdTcpFc03Active.Checked = False
            CkBox_MdTcpFc04Log.Checked = False
            CkBox_MdTcpFc04Active.Checked = False

        End Try
    End Sub
    ''' <summary>
    ''' Connects synchronously, so the UI waits until the remote end accepts or the attempt fails.
    ''' The socket is created for IPv4, IPAddress.Parse accepts only a literal address, not a host
    ''' name, and the port text is converted implicitly.
    ''' </summary>
    Private Sub Connect()
        IP = Txt_MdTcpIP.Text
        Port = Txt_MdTcpSlavePort.Text

        mSocket = New Socket(AddressFamily.InterNetwork, SocketType.Stream, ProtocolType.Tcp)
        mSocket.ReceiveBufferSize = READ_BUFFER_SIZE
        mSocket.SendBufferSize = WRITE_BUFFER_SIZE
        Dim remoteEP As New IPEndPoint(IPAddress.Parse(IP), Port)
        mSocket.Connect(remoteEP)
    End Sub
    ''' <summary>
    ''' Unticks every Active and Log box for functions 01 to 04, the same reset as the
    ''' failed-connect path in BtnConnectTCPSlave_Click.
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

    '------------- Load, port lists
    Private Sub Form_02_Binary_Main_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The three tabs share FillComboBoxes for their settings lists. ComboBox_com is refilled
        ' right after by the refresh handler, which clears it first, so its ports are not listed
        ' twice.
        FillComboBoxes(ComboBox_com, ComboBox_Baud, ComboBox_databit, ComboBox_Parity, ComboBox_StopBit)
        FillComboBoxes(CmbCOM, CmbBaud, CmbDataBit, CmbParity, CmbStopBit)
        FillComboBoxes(ComboBox_RTUcom, ComboBox_RTUbaud, ComboBox_RTUdatabit, ComboBox_RTUParity, ComboBox_RTUstopbit)
        Button_ReFreshComPort_Click(sender, e)
        Button_Clear_DataGridView_Modbus_Click(sender, e)
        Button_clearDataGrid_Click(sender, e)
        ' BtnCloseComport_Click calls CancelAsync, which throws InvalidOperationException unless
        ' cancellation support is on.
        BkWorker.WorkerSupportsCancellation = True
    End Sub
    ''' <summary>
    ''' The parity and stop bit items keep the index order the open code maps: Even, Mark, None,
    ''' Odd, Space and None, One, OnePointFive, Two.
    ''' </summary>
    Private Sub FillComboBoxes(com As ComboBox, baud As ComboBox, dataBit As ComboBox, parity As ComboBox, stopBit As ComboBox)
        ' With no ports present the port box has no selection, so the open buttons fail on
        ' SelectedItem.ToString and show the error from their Catch.
        com.Items.AddRange(SerialPort.GetPortNames())
        If com.Items.Count > 0 Then com.SelectedIndex = 0
        baud.Items.AddRange({"1200", "2400", "4800", "9600", "19200", "38400", "57600", "115200"})
        baud.SelectedItem = "9600"
        dataBit.Items.AddRange({"7", "8"})
        dataBit.SelectedItem = "8"
        parity.Items.AddRange({"Even", "Mark", "None", "Odd", "Space"})
        ' Index 2 is None and index 1 is One, so the defaults are 9600 baud, 8 data bits, no
        ' parity, one stop bit.
        parity.SelectedIndex = 2
        stopBit.Items.AddRange({"None", "One", "OnePointFive", "Two"})
        stopBit.SelectedIndex = 1
    End Sub
    ''' <summary>
    ''' Lists the current ports in the text box and reloads only the Binary tab's port box; the
    ''' AllMode and RTU port boxes keep the list from Load.
    ''' </summary>
    Private Sub Button_ReFreshComPort_Click(sender As Object, e As EventArgs) Handles Button_ReFreshComPort.Click
        Txt_PcHaveComPort.Text = "Current ComPort" & vbCrLf
        ComboBox_com.Items.Clear()
        For Each p As String In SerialPort.GetPortNames()
            Txt_PcHaveComPort.Text &= p & vbCrLf
            ComboBox_com.Items.Add(p)
        Next
        If ComboBox_com.Items.Count > 0 Then ComboBox_com.SelectedIndex = 0
    End Sub
    ''' <summary>
    ''' MouseDown comes before Click, so the text box is empty during the press and refilled when
    ''' the click completes.
    ''' </summary>
    Private Sub Button_ReFreshComPort_MouseDown(sender As Object, e As MouseEventArgs) Handles Button_ReFreshComPort.MouseDown
        Txt_PcHaveComPort.Clear()
    End Sub

    ''' <summary>Hex pairs, spaces allowed, e.g. "41 42" gives {&amp;H41, &amp;H42}.</summary>
    Private Function HexToBytes(hexText As String) As Byte()
        ' Only spaces are removed, so tabs or line breaks make Convert.ToByte throw. An odd digit
        ' count drops the last digit through the integer division: "41 4" gives just {&H41}. Empty
        ' text gives an empty array, since the upper bound is -1.
        Dim s As String = hexText.Replace(" ", "")
        Dim b(s.Length \ 2 - 1) As Byte
        For i As Integer = 0 To b.Length - 1
            b(i) = Convert.ToByte(s.Substring(2 * i, 2), 16)
        Next
        Return b
    End Function
    ''' <summary>
    ''' Frame + CRC through CRC(): L/H hold the low and high byte, the "contrary" labels show them
    ''' in sending order, the byte label the frame length and ok the whole frame as hex.
    ''' </summary>
    Private Sub ShowCrc(hexText As String, lblL As Label, lblH As Label, lblHc As Label, lblLc As Label, lblByte As Label, lblOk As Label)
        ' Shared by the AllMode and Binary tabs; the ok label it fills is what the send buttons
        ' parse back into bytes.
        Dim frame As Byte() = HexToBytes(hexText)
        ' ReDim Preserve to Length + 1 adds two zero bytes after the message; CRC() receives the
        ' padded array, and the byte label shows the padded length: "01 03 00 00 00 0A" gives 6
        ' bytes and shows 8.
        ReDim Preserve frame(frame.Length + 1)
        Dim c As Byte() = CRC(frame)
        lblL.Text = c(0).ToString("X2") : lblH.Text = c(1).ToString("X2")
        lblHc.Text = lblL.Text : lblLc.Text = lblH.Text
        lblByte.Text = frame.Length
        ' The frame text keeps the user's digits with spaces dropped, followed by the two CRC
        ' bytes low first, so HexToBytes in the send methods turns it back into the bytes to
        ' write.
        lblOk.Text = hexText.Replace(" ", "") & lblL.Text & lblH.Text
    End Sub

    '------------- AllMode (RS232)
    Private Sub BtnOpenComport_Click(sender As Object, e As EventArgs) Handles BtnOpenComport.Click
        ' A closed or missing RS232 is replaced, so each successful open uses the current AllMode
        ' settings; if it is already open, Open throws and the Catch reports it.
        Try
            If RS232 Is Nothing OrElse RS232.IsOpen = False Then Call RS232_Setup()
            mReceiveByte = 0
            RS232.Open()
            ' The encoding is set after Open and decides how text is sent and how ReadExisting
            ' decodes; if more than one button were checked, the last matching line would win.
            If rbn_ASCII.Checked = True Then RS232.Encoding = New System.Text.ASCIIEncoding
            If rbn_UTF7.Checked = True Then RS232.Encoding = New System.Text.UTF7Encoding
            If rbn_UTF8.Checked = True Then RS232.Encoding = New System.Text.UTF8Encoding
            If rbn_UTF32.Checked = True Then RS232.Encoding = New System.Text.UTF32Encoding
            If rbn_Unicode.Checked = True Then RS232.Encoding = New System.Text.UnicodeEncoding
            If rbn_BigEndianUnicode.Checked = True Then RS232.Encoding = System.Text.Encoding.BigEndianUnicode
            If rbn_Default.Checked = True Then RS232.Encoding = System.Text.Encoding.Default
            ' Starts the read loop that RunWorkerCompleted keeps restarting, then the pin poll and
            ' continuous-send timers.
            BkWorker.RunWorkerAsync()
            Timer_PinDetectComportAllmode.Enabled = True
            Timer_continue_send_allmode.Enabled = True
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' The parity and stop-bit arrays follow the item order FillComboBoxes adds, so the selected
    ''' index maps straight to the enum; baud and data bits pass as strings and are converted
    ''' implicitly.
    ''' </summary>
    Private Sub RS232_Setup()
        Dim mParity As Parity() = {Parity.Even, Parity.Mark, Parity.None, Parity.Odd, Parity.Space}
        Dim mStopBits As StopBits() = {StopBits.None, StopBits.One, StopBits.OnePointFive, StopBits.Two}
        RS232 = New SerialPort(CmbCOM.SelectedItem.ToString, CmbBaud.SelectedItem.ToString, mParity(CmbParity.SelectedIndex), CmbDataBit.SelectedItem.ToString, mStopBits(CmbStopBit.SelectedIndex))
    End Sub
    ''' <summary>
    ''' CancelAsync only raises CancellationPending; the worker stops at its next check, in DoWork
    ''' or in RunWorkerCompleted, which also sees the port closed.
    ''' </summary>
    Private Sub BtnCloseComport_Click(sender As Object, e As EventArgs) Handles BtnCloseComport.Click
        BkWorker.CancelAsync()
        Timer_PinDetectComportAllmode.Enabled = False
        Timer_continue_send_allmode.Enabled = False
        If RS232 IsNot Nothing Then RS232.Close()
    End Sub
    ''' <summary>
    ''' Polls the three input lines on the UI thread, so their lamps are refreshed even without
    ''' PinChanged events; ring stays event driven.
    ''' </summary>
    Private Sub Timer_PinDetectComportAllmode_Tick(sender As Object, e As EventArgs) Handles Timer_PinDetectComportAllmode.Tick
        If Not RS232.IsOpen Then Exit Sub
        DisplayPinState(SerialPinChange.CDChanged)
        DisplayPinState(SerialPinChange.CtsChanged)
        DisplayPinState(SerialPinChange.DsrChanged)
    End Sub
    Private Sub BtnSend_Text_Click(sender As Object, e As EventArgs) Handles BtnSend_Text.Click
        Try
            ' Builds head bytes, the text in the port's current encoding, then tail bytes: head
            ' "02", text "AB" and tail "03" with ASCII give 02 41 42 03. Empty head and tail add
            ' nothing.
            Dim frame As Byte() = HexToBytes(TxtSend_Text_head.Text).Concat(RS232.Encoding.GetBytes(TxtSend_Text.Text)).Concat(HexToBytes(TxtSend_Text_tail.Text)).ToArray()
            RS232.Write(frame, 0, frame.Length)
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub BtnSend_Hex_Click(sender As Object, e As EventArgs) Handles BtnSend_Hex.Click
        Try
            ' The frame is written exactly as parsed, with no checksum added.
            Dim frame As Byte() = HexToBytes(TxtSend_HEX.Text)
            RS232.Write(frame, 0, frame.Length)
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub Button_CRC_cal_allmode_Click(sender As Object, e As EventArgs) Handles Button_CRC_cal_allmode.Click
        Try
            ShowCrc(Text_send_modbusRTU_allmode.Text, Label_CRC_16_L_allmode, Label_CRC_16_H_allmode, Label_CRC_16_H_contrary_allmode, Label_CRC_16_L_contrary_allmode, label_crc_16_byte_allmode, Label_crc_ok_allmode)
            ' The send button calls this too; the error then goes to its Catch, and nothing is sent.
        Catch ex As Exception When sender Is Button_CRC_cal_allmode
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub Button_SendModbusRTU_allmode_Click(sender As Object, e As EventArgs) Handles Button_SendModbusRTU_allmode.Click
        Try
            ' This fills Label_crc_ok_allmode, which is then parsed back into the bytes written,
            ' so the frame sent is whatever that label holds after the calculation.
            Button_CRC_cal_allmode_Click(sender, e)
            Dim frame As Byte() = HexToBytes(Label_crc_ok_allmode.Text)
            RS232.Write(frame, 0, frame.Length)
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub Button_LRC_cal_allmode_Click(sender As Object, e As EventArgs) Handles Button_LRC_cal_allmode.Click
        Try
            ' Calclrc16Sum comes from another form; its result is appended as text to the frame in
            ' Label_LRC_ok_allmode, which the send method writes.
            Label_num3_allmode.Text = Form_21_PanasonicPlc.Calclrc16Sum(TextBox_send_ModbusAscii_allmode.Text)
            Label_LRC_ok_allmode.Text = TextBox_send_ModbusAscii_allmode.Text & Label_num3_allmode.Text
            ' The send button calls this too; the error then goes to its Catch, and nothing is sent.
        Catch ex As Exception When sender Is Button_LRC_cal_allmode
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub Button_SendModbusAscii_allmode_Click(sender As Object, e As EventArgs) Handles Button_SendModbusAscii_allmode.Click
        ' The first character is skipped as the frame start character, and the rest must be whole
        ' hex pairs.
        If Len(Mid(TextBox_send_ModbusAscii_allmode.Text, 2, Len(TextBox_send_ModbusAscii_allmode.Text) - 1)) Mod 2 = 1 Then
            ' Unticking all four continuous boxes keeps the timer from resending the bad frame
            ' each period, so the warning appears once. ":0103" leaves "0103" and is accepted;
            ' ":010" leaves "010" and is rejected.
            CheckBox_continue_SendText_allmode.Checked = False
            CheckBox_continue_SendHEX_allmode.Checked = False
            CheckBox_continue_SendRTU_allmode.Checked = False
            CheckBox_continue_SendAscii_allmode.Checked = False
            MsgBox(" 輸入字串長度不正確, 請修改 ")
            Exit Sub
        End If
        Try
            Button_LRC_cal_allmode_Click(sender, e)
            ' Write(String) encodes with the port's encoding, and CRLF closes the frame.
            RS232.Write(Label_LRC_ok_allmode.Text & vbCrLf)
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    '------------- Binary tab (SerialPort1)
    Private Sub Button_OpenComPort_Click(sender As Object, e As EventArgs) Handles Button_OpenComPort.Click
        Try
            ' SerialPort1 is one reused component, so its settings are reassigned on each open;
            ' disabling the open button keeps them from being changed while open, where setting
            ' PortName would throw.
            SerialPort1.PortName = ComboBox_com.SelectedItem.ToString
            SerialPort1.BaudRate = ComboBox_Baud.SelectedItem.ToString
            SerialPort1.DataBits = ComboBox_databit.SelectedItem.ToString
            SerialPort1.Parity = {Parity.Even, Parity.Mark, Parity.None, Parity.Odd, Parity.Space}(ComboBox_Parity.SelectedIndex)
            SerialPort1.StopBits = {StopBits.None, StopBits.One, StopBits.OnePointFive, StopBits.Two}(ComboBox_StopBit.SelectedIndex)
            SerialPort1.Open()
            SerialPort1_mReceiveByte = 0
            Button_OpenComPort.Enabled = False
            Timer_SerialPort_Binary_pin_Detect.Enabled = True
            Timer_continue_send_Binary.Enabled = True
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub Button_CloseComPort_Click(sender As Object, e As EventArgs) Handles Button_CloseComPort.Click
        ' Stops every timer that writes to SerialPort1, including both Modbus RTU ones, and
        ' unticks the continuous boxes before closing, then turns all six lamps off.
        Timer_continue_send_Binary.Enabled = False
        Timer_SerialPort_Binary_pin_Detect.Enabled = False
        Timer_ModbusRTU_log.Enabled = False
        Timer_ModbusRTU_Active.Enabled = False
        CheckBox_continue_SendText.Checked = False
        CheckBox_continue_SendHEX.Checked = False
        CheckBox_continue_SendRTU.Checked = False
        CheckBox_continue_SendAscii.Checked = False
        SerialPort1.Close()
        Button_OpenComPort.Enabled = True
        For Each lamp As PictureBox In {Picture_CD, Picture_CTS, Picture_DSR, Picture_RI, Picture_DTR, Picture_RTS}
            lamp.Image = PicOFFF.Image
        Next
    End Sub
    Private Sub SerialPort1_DataReceived(sender As Object, e As SerialDataReceivedEventArgs) Handles SerialPort1.DataReceived
        ' Runs on the port's event thread. With BytesToRead 0 the ReDim gives an empty array and
        ' UpdateDisplay adds nothing.
        UpdateFormDelegate1 = New UpdateFormDelegate(AddressOf UpdateDisplay)
        comBufferCount = SerialPort1.BytesToRead
        ReDim comBuffer(0 To comBufferCount - 1)
        SerialPort1.Read(comBuffer, 0, comBufferCount)
        ' Invoke waits until UpdateDisplay is done, so comBuffer and comBufferCount are not replaced meanwhile.
        Me.Invoke(UpdateFormDelegate1)
    End Sub
    ''' <summary>
    ''' Shows the bytes as hex (wrapped every NumericUpDown_wordwrap bytes, and in one line) and as
    ''' text, clears past NumericUpDown_Receive_Length, and feeds the HD-200M, ZhenZhan and RTU 03
    ''' log pages.
    ''' </summary>
    Private Sub UpdateDisplay()
        For ii As Integer = 0 To comBufferCount - 1
            SerialPort1_mReceiveByte += 1
            ' Clearing at the byte past the limit and restarting at 1 makes that byte open the new
            ' screen; with the Modbus length of 25, bytes 1 to 25 of a reply stay together.
            If SerialPort1_mReceiveByte > NumericUpDown_Receive_Length.Value Then
                logTextBox_Hex.Text = ""
                logTextBox_Hex_Horizontal.Text = ""
                TextBox_ReceiveText.Text = ""
                SerialPort1_mReceiveByte = 1
            End If
            Dim hexText As String = comBuffer(ii).ToString("X2") & " "
            ' Control codes and bytes from 128 up become a dot, so CR and LF reach the ZhenZhan
            ' text as dots.
            Dim ch As String = If(comBuffer(ii) <= 31 Or comBuffer(ii) >= 128, ".", Chr(comBuffer(ii)))
            logTextBox_Hex.Text &= hexText
            ' The horizontal box gets no line breaks, which keeps the fixed character positions
            ' that Show_ModbusRtu_to_Grid reads.
            logTextBox_Hex_Horizontal.Text &= hexText
            TextBox_ReceiveText.Text &= ch
            ' The wrap count follows the running total, so wrapping stays regular across separate
            ' reads.
            If SerialPort1_mReceiveByte Mod NumericUpDown_wordwrap.Value = 0 Then logTextBox_Hex.Text &= vbNewLine
            If CheckBox_HD_200M.Checked Then
                TextBox_HD_200M_TotalText.Text &= hexText
                TextBox_HD_200M_TotalText_test01.Text &= hexText
                SerialPort1_mReceiveByte_HD_200M += 1
                Label_ReceiveByte_HD_200M.Text = SerialPort1_mReceiveByte_HD_200M
            End If
            If CheckBox_zhenzhan_start_Read.Checked Then TextBox_LLLLL.Text &= ch
        Next
        Label_Binary_ReceiveByte.Text = SerialPort1_mReceiveByte
        ' The hand-off happens once the count reaches the expected reply length; a reply split
        ' across reads triggers on the read that completes it, and Show_ModbusRtu_to_Grid resets
        ' the count for the next one.
        If ModbusRTU_flag AndAlso SerialPort1_mReceiveByte >= Receive_Byte_ModbusRTU Then
            Lbl_RtuFc033ReceiveByte.Text = logTextBox_Hex_Horizontal.Text
            Show_ModbusRtu_to_Grid()
        End If
    End Sub
    Private Sub Btn_ClearReceive_Click(sender As Object, e As EventArgs) Handles Btn_ClearReceive.Click
        logTextBox_Hex.Text = ""
        logTextBox_Hex_Horizontal.Text = ""
        TextBox_ReceiveText.Text = ""
        SerialPort1_mReceiveByte = 0
        Label_Binary_ReceiveByte.Text = SerialPort1_mReceiveByte
    End Sub
    Private Sub Btn_Send_Text_Click(sender As Object, e As EventArgs) Handles Btn_Send_Text.Click
        Try
            ' Same layout as the AllMode text send, with the text encoded in SerialPort1's current
            ' encoding.
            Dim frame As Byte() = HexToBytes(TextBox_Headcode.Text).Concat(SerialPort1.Encoding.GetBytes(TextBox_SendText.Text)).Concat(HexToBytes(TextBox_Endcode.Text)).ToArray()
            SerialPort1.Write(frame, 0, frame.Length)
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub Btn_Send_Hex_Click(sender As Object, e As EventArgs) Handles Btn_Send_Hex.Click
        Try
            Dim frame As Byte() = HexToBytes(TextBox_SendHex.Text)
            SerialPort1.Write(frame, 0, frame.Length)
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub Button_CRC_cal_Click(sender As Object, e As EventArgs) Handles Button_CRC_cal.Click
        Try
            ShowCrc(Text_send_modbusRTU.Text, Label_CRC_16_L, Label_CRC_16_H, Label_CRC_16_H_contrary, Label_CRC_16_L_contrary, label_crc_16_byte, Label_crc_ok)
            ' The send button calls this too; the error then goes to its Catch, and nothing is sent.
        Catch ex As Exception When sender Is Button_CRC_cal
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' MouseDown runs before Click, so the labels are empty during the calculation and stay empty
    ''' if it fails, instead of showing the previous frame.
    ''' </summary>
    Private Sub Button_CRC_cal_MouseDown(sender As Object, e As MouseEventArgs) Handles Button_CRC_cal.MouseDown
        For Each lbl As Label In {Label_CRC_16_L, Label_CRC_16_H, Label_CRC_16_H_contrary, Label_CRC_16_L_contrary, label_crc_16_byte, Label_crc_ok}
            lbl.Text = ""
        Next
    End Sub
    Private Sub Button_SendModbusRTU_Click(sender As Object, e As EventArgs) Handles Btn_SendModbusRTU.Click
        Try
            ' The frame written is parsed from Label_crc_ok after this fills it. The Modbus read
            ' path calls this method with a timer or button as sender, so CRC errors land in the
            ' Catch below.
            Button_CRC_cal_Click(sender, e)
            Dim frame As Byte() = HexToBytes(Label_crc_ok.Text)
            SerialPort1.Write(frame, 0, frame.Length)
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub Button_LRC_cal_Click(sender As Object, e As EventArgs) Handles Button_LRC_cal.Click
        Try
            Label_num3_show_LRC.Text = Form_21_PanasonicPlc.Calclrc16Sum(TextBox_send_ModbusAscii.Text)
            Label_LRC_ok.Text = TextBox_send_ModbusAscii.Text & Label_num3_show_LRC.Text
            ' The send button calls this too; the error then goes to its Catch, and nothing is sent.
        Catch ex As Exception When sender Is Button_LRC_cal
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub Button_LRC_cal_MouseDown(sender As Object, e As MouseEventArgs) Handles Button_LRC_cal.MouseDown
        Label_num3_show_LRC.Text = ""
        Label_LRC_ok.Text = ""
    End Sub
    Private Sub Btn_SendModbusAscii_Click(sender As Object, e As EventArgs) Handles Btn_SendModbusAscii.Click
        Try
            Button_LRC_cal_Click(sender, e)
            ' The frame goes out as text with CRLF after the LRC, in SerialPort1's encoding.
            SerialPort1.Write(Label_LRC_ok.Text & vbCrLf)
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub Timer_continue_send_Binary_Tick(sender As Object, e As EventArgs) Handles Timer_continue_send_Binary.Tick
        ' Same half-period send / reset cycle as Timer_continue_send_allmode_Tick.
        Timer_continue_send_Binary.Interval = CInt(NumericUpDown_continue_time.Value / 2)
        If continus_flag = 1 Then
            continus_flag = 2
            ' In a single-line If, every statement after Then up to the line end, colons included,
            ' belongs to the If, so the colour changes only when that box is checked.
            If CheckBox_continue_SendText.Checked Then Btn_Send_Text_Click(sender, e) : CheckBox_continue_SendText.BackColor = Drawing.Color.Yellow
            If CheckBox_continue_SendHEX.Checked Then Btn_Send_Hex_Click(sender, e) : CheckBox_continue_SendHEX.BackColor = Drawing.Color.Yellow
            If CheckBox_continue_SendRTU.Checked Then Button_SendModbusRTU_Click(sender, e) : CheckBox_continue_SendRTU.BackColor = Drawing.Color.Yellow
            If CheckBox_continue_SendAscii.Checked Then Btn_SendModbusAscii_Click(sender, e) : CheckBox_continue_SendAscii.BackColor = Drawing.Color.Yellow
        Else
            continus_flag = 1
            CheckBox_continue_SendText.BackColor = Drawing.Color.Empty
            CheckBox_continue_SendHEX.BackColor = Drawing.Color.Empty
            CheckBox_continue_SendRTU.BackColor = Drawing.Color.Empty
            CheckBox_continue_SendAscii.BackColor = Drawing.Color.Empty
        End If
    End Sub
    ''' <summary>
    ''' Polls all five lines, the three inputs and the two outputs this tab toggles; RI has no
    ''' holding property and its lamp is left as is.
    ''' </summary>
    Private Sub Timer_SerialPort_Binary_pin_Detect_Tick(sender As Object, e As EventArgs) Handles Timer_SerialPort_Binary_pin_Detect.Tick
        If Not SerialPort1.IsOpen Then Exit Sub
        Picture_CD.Image = If(SerialPort1.CDHolding, PicONN.Image, PicOFFF.Image)
        Picture_CTS.Image = If(SerialPort1.CtsHolding, PicONN.Image, PicOFFF.Image)
        Picture_DSR.Image = If(SerialPort1.DsrHolding, PicONN.Image, PicOFFF.Image)
        Picture_DTR.Image = If(SerialPort1.DtrEnable, PicONN.Image, PicOFFF.Image)
        Picture_RTS.Image = If(SerialPort1.RtsEnable, PicONN.Image, PicOFFF.Image)
    End Sub
    Private Sub Button_DTR_Click(sender As Object, e As EventArgs) Handles Button_DTR.Click
        SerialPort1.DtrEnable = Not SerialPort1.DtrEnable
        ' Updates the lamp at once instead of waiting for the next poll.
        Picture_DTR.Image = If(SerialPort1.DtrEnable, PicONN.Image, PicOFFF.Image)
    End Sub
    Private Sub Button_RTS_Click(sender As Object, e As EventArgs) Handles Button_RTS.Click
        SerialPort1.RtsEnable = Not SerialPort1.RtsEnable
        Picture_RTS.Image = If(SerialPort1.RtsEnable, PicONN.Image, PicOFFF.Image)
    End Sub
    ''' <summary>
    ''' One handler serves both buttons and picks the text by sender. The control and text arrays
    ''' are parallel by index, so a control added to ctls needs an entry at the same position in
    ''' both zh and en.
    ''' </summary>
    Private Sub Btn_Chinese_Click(sender As Object, e As EventArgs) Handles Btn_Chinese.Click, Btn_English.Click
        Dim ctls As Control() = {Lbl_ComSelect, Lbl_Baud, Lbl_DataBit, Lbl_ParityBit, Lbl_StopBit, Lbl_ContinuosInterval, Lbl_wordwrap, Lbl_CurrentlyReceiving, Lbl_ReceiveClear, Lbl_AdjustReceive, GroupBox_Binary_Receive, GroupBox_Binary_9_pin, Button_OpenComPort, Button_CloseComPort, Button_ReFreshComPort}
        Dim zh As String() = {"選擇通訊埠", "選擇鮑率", "資料位元", "同位 檢查", "停止 位元", "連續傳送" & vbCrLf & "間隔時間", "換行", "目前" & vbCrLf & "接收", "接收區自動清除", "接收數量調整", "接收區", " 9 Pin  訊號 偵測", "開啟", "關閉", "更新通訊埠"}
        Dim en As String() = {"Com Port", "Baud", "Data Bit", "Parity Bit", "Stop Bit", "Continuous " & vbCrLf & "Interval" & vbCrLf, "WordWrap", "Currently " & vbCrLf & "Receiving", "Receiving area, Auto clear", "Adjust received bytes", "Receiving area", "9 Pin Signal Detection", "Open", "Close", "Refresh Com Port"}
        For i As Integer = 0 To ctls.Length - 1
            ctls(i).Text = If(sender Is Btn_Chinese, zh(i), en(i))
        Next
    End Sub

    '------------- ZhenZhan tab: records of 10 signed fields ("0069996, ... -000020, ") from SerialPort1
    Private Sub CheckBox_zhenzhan_start_Read_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_zhenzhan_start_Read.CheckedChanged
        ' Starting resets the record count and the collecting text box, which UpdateDisplay then
        ' fills with characters while the box stays ticked.
        If CheckBox_zhenzhan_start_Read.Checked Then
            zhenzhantime = 0
            Label_ZhenZhan_Receive.Text = ""
            TextBox_LLLLL.Text = ""
            CheckBox_zhenzhan_start_Read.BackColor = Drawing.Color.Yellow
            Timer_zhenzhan.Enabled = True
        Else
            Timer_zhenzhan.Enabled = False
            CheckBox_zhenzhan_start_Read.BackColor = Drawing.Color.Silver
        End If
    End Sub
    ''' <summary>
    ''' Takes one record of TextBox_input_size_length_ZhenZhan characters (the 90 of the fields and
    ''' the line end, shown as ".") from the received text into a grid row: date, time, 10 values.
    ''' </summary>
    Private Sub Timer_zhenzhan_Tick(sender As Object, e As EventArgs) Handles Timer_zhenzhan.Tick
        Try
            ' A size that is not a number throws here and ends in the Catch, which unticks the
            ' box.
            Dim size As Integer = TextBox_input_size_length_ZhenZhan.Text
            ' Leading dots, which are line-end bytes as UpdateDisplay shows them, and spaces are
            ' trimmed so a record starts at its first digit or minus sign.
            TextBox_LLLLL.Text = TextBox_LLLLL.Text.TrimStart("."c, " "c)
            ' Until a full record is buffered the tick waits; anything after the record stays for
            ' a later tick, so at most one record is taken per tick.
            If Len(TextBox_LLLLL.Text) < size Then Exit Sub
            Label_ZhenZhan_Receive.Text = Mid(TextBox_LLLLL.Text, 1, size)
            TextBox_LLLLL.Text = Mid(TextBox_LLLLL.Text, size + 1)
            Dim row As New List(Of Object) From {Format(Now, "d"), Format(Now, "T")}
            ' The record's trailing comma leaves a further piece after the tenth field, which
            ' Take(10) drops. CInt accepts leading spaces, zeros and a sign: " -000020" gives -20
            ' and "0069996" gives 69996.
            For Each field As String In Label_ZhenZhan_Receive.Text.Split(","c).Take(10)
                row.Add(CInt(field))
            Next
            DataGridView_ZhenZhan.Rows.Add(row.ToArray())
            zhenzhantime += 1
            ' Val reads the target count; text that is not a number gives 0, so the first record
            ' already stops the capture.
            If zhenzhantime >= Val(TextBox_input_time_ZhenZhan.Text) Then CheckBox_zhenzhan_start_Read.Checked = False
        Catch ex As Exception
            ' Unticking stops the timer, so a slip in the size box gives one message, not one per tick.
            CheckBox_zhenzhan_start_Read.Checked = False
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub Button_clearDataGrid_Click(sender As Object, e As EventArgs) Handles Button_clearDataGrid.Click
        ' Twelve columns hold the date, the time and the 10 values Timer_zhenzhan_Tick adds; the
        ' record count is reset too, so a running capture starts its count again.
        DataGridView_ZhenZhan.Rows.Clear()
        DataGridView_ZhenZhan.ColumnCount = 12
        DataGridView_ZhenZhan.Columns(0).HeaderText = " Date "
        DataGridView_ZhenZhan.Columns(1).HeaderText = " Time "
        zhenzhantime = 0
    End Sub

End Class
