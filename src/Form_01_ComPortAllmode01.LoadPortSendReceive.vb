Imports System.Management
Imports System.Resources
Partial Public Class Form_01_ComPortAllmode01
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents, so each new SerialPort assigned here has its PinChanged event wired to
    ''' RS232_PinChanged, and the previous object is unhooked.
    ''' </summary>
    Private WithEvents RS232 As System.IO.Ports.SerialPort

    ''' <summary>
    ''' Each Try block reports its own error in a message box and lets loading go on, so a failure
    ''' listing ports still lets the port setup and ASCII table load.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The refresh button handler is reused here, so its sender is the form, not the
            ' button.
            Btn_refresh_comport_Click(sender, e)
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        ' Show_Ascii_Table shares this Try, so it is skipped whenever Initial_RS232_Setup throws.
        Try
            Initial_RS232_Setup()
            Show_Ascii_Table()
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        ' Placement runs outside both Try blocks, so it happens even after an earlier error.
        Dim screenWidth As Integer = Screen.PrimaryScreen.Bounds.Width
        ' The form is placed 10 px from the top, with its right edge 10 px plus Form_00_index's
        ' width in from the screen's right edge. For example, a 1920 px screen, a 300 px index
        ' form and a 760 px form give x = 1920 - 10 - 300 - 760 = 860.
        Dim screenHeight As Integer = Screen.PrimaryScreen.Bounds.Height
        ' 假設新表單的大小是 Me.Width 和 Me.Height
        Me.DesktopLocation = New Point(screenWidth - 10 - Form_00_index.Size.Width - Me.Size.Width, 10)
    End Sub

    Private Sub Initial_Setup()
    End Sub

    Private Sub Simple_Setup()
    End Sub

    ''' <summary>
    ''' Rebuilds the list from a heading line plus one line per name from GetPortNames. With no
    ''' ports, only the heading remains. CmbCOM is not touched, so a newly attached port is listed
    ''' here but cannot be chosen until the form loads again.
    ''' </summary>
    Private Sub Btn_refresh_comport_Click(sender As Object, e As EventArgs) Handles Btn_Refresh_Comport.Click
        Txt_PcHaveComPort.Text = "Current ComPort" & vbCrLf
        For Each sp As String In System.IO.Ports.SerialPort.GetPortNames
            Txt_PcHaveComPort.Text = Txt_PcHaveComPort.Text & sp & vbCrLf
        Next
    End Sub

    ''' <summary>
    ''' MouseDown fires before Click, so the box is blank while the button is held and refilled on
    ''' release.
    ''' </summary>
    Private Sub Btn_Refresh_Comport_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_Refresh_Comport.MouseDown
        Txt_PcHaveComPort.Clear()
    End Sub

    ''' <summary>
    ''' Parity and stop bit items are the enum names, which BtnOpenComport_Click parses back.
    ''' </summary>
    Private Sub Initial_RS232_Setup()
        ' AddRange appends, so running this setup a second time would duplicate every item in all
        ' five combo boxes.
        CmbCOM.Items.AddRange(System.IO.Ports.SerialPort.GetPortNames())
        ' With no ports nothing is selected, and the open handler's SelectedItem.ToString then
        ' throws; its Catch reports that.
        If CmbCOM.Items.Count > 0 Then CmbCOM.SelectedIndex = 0
        ' Split with no delimiter splits on spaces. The items stay strings and are converted to
        ' Integer only when passed to the SerialPort constructor.
        CmbBaud.Items.AddRange(Split("1200 2400 4800 9600 19200 38400 57600 115200"))
        CmbDataBit.Items.AddRange(Split("7 8"))
        CmbParity.Items.AddRange(Split("Even Mark None Odd Space"))
        CmbStopBit.Items.AddRange(Split("One OnePointFive Two"))
        ' Selecting by string works because the items are those same strings.
        CmbBaud.SelectedItem = "9600" : CmbDataBit.SelectedItem = "8" : CmbParity.SelectedItem = "None" : CmbStopBit.SelectedItem = "One"
    End Sub

    ''' <summary>
    ''' Codes 0 to 127 with their control names (SP for the space).
    ''' </summary>
    Private Sub Show_Ascii_Table()
        ' Holds 33 names: indexes 0 to 31 are the control codes and index 32 is SP. That is why
        ' the test below is i < names.Length.
        Dim names() As String = Split("NUL SOH STX ETX EOT ENQ ACK BEL BS HT LF VT FF CR SO SI DLE DC1 DC2 DC3 DC4 NAK SYN ETB CAN EM SUB ESC FS GS RS US SP")
        ' Columns are added on each call, so the table would get duplicate columns if it were
        ' built twice.
        Dgv_Ascii_Table.Columns.Add("Dec", "Dec")
        Dgv_Ascii_Table.Columns.Add("Hex", "Hex")
        Dgv_Ascii_Table.Columns.Add("Char", "Char")
        For i As Integer = 0 To 127
            ' 10 gives "0A" and "LF". 65 gives "41" and "A". 127 gets "DEL" because ChrW(127) has
            ' no visible glyph.
            Dgv_Ascii_Table.Rows.Add(i, Hex(i).PadLeft(2, "0"c), If(i < names.Length, names(i), If(i = 127, "DEL", ChrW(i).ToString)))
        Next
    End Sub

    ''' <summary>
    ''' If the port is already open, the existing object is kept, and Open below throws
    ''' InvalidOperationException. The Catch then skips restarting the timers and the worker.
    ''' </summary>
    Private Sub BtnOpenComport_Click(sender As Object, e As EventArgs) Handles BtnOpenComport.Click
        Try
            ' Enum.Parse turns the combo text such as "None" back into Parity.None. Baud and data
            ' bits are converted implicitly from their string items.
            If RS232 Is Nothing OrElse RS232.IsOpen = False Then RS232 = New System.IO.Ports.SerialPort(CmbCOM.SelectedItem.ToString, CmbBaud.SelectedItem, [Enum].Parse(GetType(System.IO.Ports.Parity), CmbParity.SelectedItem), CmbDataBit.SelectedItem, [Enum].Parse(GetType(System.IO.Ports.StopBits), CmbStopBit.SelectedItem))
            ' mReceiveByte is the receive counter shared by DoWork, UpdateDisplay2 and
            ' DisplayText, so a new session starts counting from zero.
            mReceiveByte = 0
            RS232.Open()
            ' The encoding is chosen after Open. It drives ReadExisting in DoWork, GetBytes in the
            ' text send and Write(String) in the ASCII send. If no radio button is checked, the
            ' port keeps its default ASCII encoding.
            If rbn_ASCII.Checked = True Then RS232.Encoding = New System.Text.ASCIIEncoding
            If rbn_UTF8.Checked = True Then RS232.Encoding = New System.Text.UTF8Encoding
            If rbn_UTF32.Checked = True Then RS232.Encoding = New System.Text.UTF32Encoding
            If rbn_Unicode.Checked = True Then RS232.Encoding = New System.Text.UnicodeEncoding
            If rbn_BigEndianUnicode.Checked = True Then RS232.Encoding = System.Text.Encoding.BigEndianUnicode
            If rbn_Default.Checked = True Then RS232.Encoding = System.Text.Encoding.Default
            ' A new SerialPort starts with DTR and RTS off, so these lamps normally show off here.
            PicDTR.Image = If(RS232.DtrEnable, PicONN.Image, PicOFFF.Image)
            PicRTS.Image = If(RS232.RtsEnable, PicONN.Image, PicOFFF.Image)
            Timer_PinDetectComportAllmode.Enabled = True
            Timer_continue_send_allmode.Enabled = True
            BkWorker.WorkerSupportsCancellation = True
            ' DoWork handles one read per pass. BkWorker_RunWorkerCompleted restarts it, which
            ' keeps receiving going until cancel or close.
            BkWorker.RunWorkerAsync()
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub BtnCloseComport_Click(sender As Object, e As EventArgs) Handles BtnCloseComport.Click
        If RS232 Is Nothing Then Exit Sub
        ' Timers stop before Close because the pin poll reads CDHolding and similar properties,
        ' which throw on a closed port, and the send timer would write to it.
        Timer_PinDetectComportAllmode.Enabled = False
        Timer_continue_send_allmode.Enabled = False
        ' CancelAsync only sets CancellationPending. The completed handler checks that flag and
        ' stops restarting the worker.
        BkWorker.CancelAsync()
        RS232.Close()
    End Sub

    ''' <summary>
    ''' Closing is cancelled and the form only hidden, so this same instance, with its settings and
    ''' logs, is shown again later. The port is closed first so it is released while hidden.
    ''' </summary>
    Private Sub Form_01_ComPortAllmode01_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        BtnCloseComport_Click(sender, e)
        e.Cancel = True
        Me.Hide()
        Form_00_index.Show()
    End Sub

    ''' <summary>
    ''' Also called by the continuous-send timer. If the port is Nothing or closed, Write throws and
    ''' the message box appears.
    ''' </summary>
    Private Sub Btn_Send_Hex_Click(sender As Object, e As EventArgs) Handles Btn_Send_Hex.Click
        Try
            Dim data As Byte() = Form_21_PanasonicPlc.HexBytes(TxtSend_HEX.Text)
            RS232.Write(data, 0, data.Length)
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Btn_Send_Text_Click(sender As Object, e As EventArgs) Handles Btn_Send_Text.Click
        Try
            ' The frame is the head hex bytes, then the text encoded with the port's current
            ' Encoding, then the tail hex bytes. For example, text "ABC" under ASCII contributes
            ' 41 42 43 between head and tail.
            Dim data As Byte() = Form_21_PanasonicPlc.HexBytes(TxtSend_Text_head.Text).Concat(RS232.Encoding.GetBytes(TxtSend_Text.Text)).Concat(Form_21_PanasonicPlc.HexBytes(TxtSend_Text_tail.Text)).ToArray()
            RS232.Write(data, 0, data.Length)
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' The CRC goes low byte first: "010300010001" gives D5 CA. The visible (contrary) pair shows
    ''' the bytes in sending order.
    ''' </summary>
    Private Sub Button_CRC_cal_allmode_Click(sender As Object, e As EventArgs) Handles Button_CRC_cal_allmode.Click
        Try
            Label_crc_ok_allmode.Text = Form_21_PanasonicPlc.Calccrc16Sum(Text_send_modbusRTU_allmode.Text)
            ' Label_crc_ok holds the frame followed by its CRC. Mid from Len-3 takes the last four
            ' characters, e.g. "010300010001D5CA" (16 characters) gives "D5CA" from position 13.
            label_crc_16_byte_allmode.Text = Mid(Label_crc_ok_allmode.Text, Len(Label_crc_ok_allmode.Text) - 3)
            ' The first pair (D5 in the example) is the low byte and the second (CA) the high
            ' byte, matching the sending order.
            Label_CRC_16_L_allmode.Text = Mid(label_crc_16_byte_allmode.Text, 1, 2)
            Label_CRC_16_H_allmode.Text = Mid(label_crc_16_byte_allmode.Text, 3, 2)
            Label_CRC_16_H_contrary_allmode.Text = Label_CRC_16_L_allmode.Text
            Label_CRC_16_L_contrary_allmode.Text = Label_CRC_16_H_allmode.Text
            ' The send button calls this too; the error then goes to its Catch, and nothing is sent.
        Catch ex As Exception When sender Is Button_CRC_cal_allmode
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Blanking on MouseDown means a calculation that fails leaves the contrary labels empty rather
    ''' than showing the previous frame's CRC.
    ''' </summary>
    Private Sub Button_CRC_cal_allmode_MouseDown(sender As Object, e As MouseEventArgs) Handles Button_CRC_cal_allmode.MouseDown
        Label_CRC_16_H_contrary_allmode.Text = ""
        Label_CRC_16_L_contrary_allmode.Text = ""
    End Sub

    ''' <summary>
    ''' Sends the frame with its CRC and logs it on the RTU Monitor page, which starts over past
    ''' NumericUpDown_clear_monitor rows.
    ''' </summary>
    Private Sub Btn_SendModbusRTU_allmode_Click(sender As Object, e As EventArgs) Handles Btn_SendModbusRTU_allmode.Click
        Try
            ' The continuous timer also reaches this with itself as sender, so CRC errors land in
            ' this Catch for timer sends too.
            Button_CRC_cal_allmode_Click(sender, e)
            Dim data As Byte() = Form_21_PanasonicPlc.HexBytes(Label_crc_ok_allmode.Text)
            RS232.Write(data, 0, data.Length)
            ' The limit is checked before appending, so the log never exceeds the set row count.
            ' With a limit of 3, the fourth send sees 3, clears the log, logs itself and leaves
            ' the count at 1.
            If Val(Lbl_RTU_rows.Text) >= NumericUpDown_clear_monitor.Value Then Btn_Clear_Monitor_Click(sender, e)
            Txt_sendlog.AppendText(Now.ToString("HH:mm:ss.fff") & "   " & Label_crc_ok_allmode.Text & vbCrLf)
            Lbl_RTU_rows.Text = Val(Lbl_RTU_rows.Text) + 1
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Btn_Clear_Monitor_Click(sender As Object, e As EventArgs) Handles Btn_Clear_Monitor.Click
        Txt_sendlog.Clear()
        Txt_ReceiveLog.Clear()
        ' Resets the row count that the RTU send compares against NumericUpDown_clear_monitor.
        Lbl_RTU_rows.Text = 0
    End Sub

    ''' <summary>
    ''' Label_LRC_ok becomes the typed text with the computed LRC appended, and that is exactly what
    ''' the ASCII send writes.
    ''' </summary>
    Private Sub Button_LRC_cal_allmode_Click(sender As Object, e As EventArgs) Handles Button_LRC_cal_allmode.Click
        Try
            Label_num3_allmode.Text = Form_21_PanasonicPlc.Calclrc16Sum(TextBox_send_ModbusAscii_allmode.Text)
            Label_LRC_ok_allmode.Text = TextBox_send_ModbusAscii_allmode.Text & Label_num3_allmode.Text
            ' The send button calls this too; the error then goes to its Catch, and nothing is sent.
        Catch ex As Exception When sender Is Button_LRC_cal_allmode
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Btn_SendModbusAscii_allmode_Click(sender As Object, e As EventArgs) Handles Btn_SendModbusAscii_allmode.Click
        Try
            ' Mid from position 2 drops the leading character (the ":"), and the rest must be
            ' whole hex pairs. ":010300010001" leaves 12 characters, which passes. One extra digit
            ' makes 13 and stops. An empty box makes the length argument -1, which Mid rejects
            ' with an exception that the Catch reports.
            If Len(Mid(TextBox_send_ModbusAscii_allmode.Text, 2, Len(TextBox_send_ModbusAscii_allmode.Text) - 1)) Mod 2 = 1 Then
                ' All four continuous boxes are cleared, not only the ASCII one, so the timer
                ' stops sending anything until the frame is corrected.
                CheckBox_continue_SendText_allmode.Checked = False
                CheckBox_continue_SendHEX_allmode.Checked = False
                CheckBox_continue_SendRTU_allmode.Checked = False
                CheckBox_continue_SendAscii_allmode.Checked = False
                MsgBox(" 輸入字串長度不正確, 請修改 ")
                Exit Sub
            End If
            Button_LRC_cal_allmode_Click(sender, e)
            ' Write(String) encodes with the port's Encoding and adds CR LF as the frame
            ' terminator.
            RS232.Write(Label_LRC_ok_allmode.Text & vbCrLf)
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Timer_continue_send_allmode_Tick(sender As Object, e As EventArgs) Handles Timer_continue_send_allmode.Tick
        ' Ticks alternate between sending and resetting, so each tick lasts half the chosen
        ' period. A setting of 1000 gives 500 ms ticks and one send per second.
        Timer_continue_send_allmode.Interval = CInt(NumericUpDown_continue_time_allmode.Value / 2)
        ' Any flag value other than 1 takes the reset branch first. A send therefore happens on
        ' every second tick.
        If continus_flag_allmode = 1 Then
            continus_flag_allmode = 2
            ' Each checked mode sends once per cycle in the order Text, HEX, RTU, ASCII. Yellow
            ' marks the ones sent, and Color.Empty on the next tick restores the default back
            ' color, so they blink.
            If (CheckBox_continue_SendText_allmode.Checked = True) Then
                Call Btn_Send_Text_Click(sender, e)
                CheckBox_continue_SendText_allmode.BackColor = Drawing.Color.Yellow
            End If
            If (CheckBox_continue_SendHEX_allmode.Checked = True) Then
                Call Btn_Send_Hex_Click(sender, e)
                CheckBox_continue_SendHEX_allmode.BackColor = Drawing.Color.Yellow
            End If
            If (CheckBox_continue_SendRTU_allmode.Checked = True) Then
                Call Btn_SendModbusRTU_allmode_Click(sender, e)
                CheckBox_continue_SendRTU_allmode.BackColor = Drawing.Color.Yellow
            End If
            If (CheckBox_continue_SendAscii_allmode.Checked = True) Then
                Call Btn_SendModbusAscii_allmode_Click(sender, e)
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
    ''' If the port has never been created, RS232 is Nothing and the NullReferenceException is
    ''' reported by the Catch.
    ''' </summary>
    Private Sub BtnDTR_Click(sender As Object, e As EventArgs) Handles BtnDTR.Click
        Try
            RS232.DtrEnable = Not RS232.DtrEnable
            PicDTR.Image = If(RS232.DtrEnable, PicONN.Image, PicOFFF.Image)
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub BtnRTS_Click(sender As Object, e As EventArgs) Handles BtnRTS.Click
        Try
            RS232.RtsEnable = Not RS232.RtsEnable
            PicRTS.Image = If(RS232.RtsEnable, PicONN.Image, PicOFFF.Image)
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub RS232_PinChanged(sender As Object, e As System.IO.Ports.SerialPinChangedEventArgs) Handles RS232.PinChanged
        ' PinChanged is raised on a secondary thread. Invoke runs DisplayPinState on the UI thread
        ' and waits for it to finish.
        Me.Invoke(New PinStateCallback(AddressOf DisplayPinState), e.EventType)
    End Sub

    ''' <summary>
    ''' Ring has no holding state, so its lamp flips on each ring (Tag keeps the state).
    ''' </summary>
    Private Sub DisplayPinState(ByVal pinState As System.IO.Ports.SerialPinChange)
        Select Case pinState
            Case System.IO.Ports.SerialPinChange.CDChanged : PicDCD.Image = If(RS232.CDHolding, PicONN.Image, PicOFFF.Image)
            Case System.IO.Ports.SerialPinChange.CtsChanged : PicCTS.Image = If(RS232.CtsHolding, PicONN.Image, PicOFFF.Image)
            Case System.IO.Ports.SerialPinChange.DsrChanged : PicDSR.Image = If(RS232.DsrHolding, PicONN.Image, PicOFFF.Image)
            Case System.IO.Ports.SerialPinChange.Ring
                ' Tag starts as Nothing, which does not equal 1, so the first ring turns the lamp
                ' on, the next off, and so on.
                PicRI.Tag = If(PicRI.Tag = 1, 0, 1)
                PicRI.Image = If(PicRI.Tag = 1, PicONN.Image, PicOFFF.Image)
        End Select
    End Sub

    ''' <summary>
    ''' Polls the three holding lines so the lamps also catch changes that raised no event. Ring is
    ''' left out because it has no holding state to read.
    ''' </summary>
    Private Sub Timer_PinDetectComportAllmode_Tick(sender As Object, e As EventArgs) Handles Timer_PinDetectComportAllmode.Tick
        DisplayPinState(System.IO.Ports.SerialPinChange.CDChanged)
        DisplayPinState(System.IO.Ports.SerialPinChange.CtsChanged)
        DisplayPinState(System.IO.Ports.SerialPinChange.DsrChanged)
    End Sub

    Private Sub BkWorker_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BkWorker.RunWorkerCompleted
        ' Restarting from the completed handler turns single DoWork passes into a loop. The loop
        ' ends once CancelAsync has been called or the port is closed.
        If BkWorker.CancellationPending = False And RS232.IsOpen Then
            BkWorker.RunWorkerAsync()
        End If
    End Sub

    ''' <summary>
    ''' With the ASCII radio button unchecked, data is read as decoded text. With it checked, raw
    ''' bytes are read and shown as hex plus a dotted text view.
    ''' </summary>
    Private Sub BkWorker_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BkWorker.DoWork
        If rbn_ASCII.Checked = False Then
            If RS232.IsOpen Then
                Try
                    ' With nothing waiting, this pass ends at once and the completed handler
                    ' starts another.
                    If RS232.BytesToRead = 0 Then Return
                    Dim comData As String = RS232.ReadExisting
                    DisplayText(comData)
                    ' Adds the decoded string's length, so the count is in characters rather than
                    ' bytes for multi-byte encodings.
                    mReceiveByte += comData.Length
                    DisplayText_2()
                Catch ex As Exception
                    MsgBox("讀取錯誤: " & ex.ToString, MsgBoxStyle.OkOnly + MsgBoxStyle.DefaultButton1, " 錯誤通知 ")
                End Try
                If BkWorker.CancellationPending Then
                    e.Cancel = True
                    Return
                End If
            End If
        Else
            UpdateFormDelegate2_allmode = New UpdateFormDelegate(AddressOf UpdateDisplay2)
            ' The buffer is sized to the bytes waiting now. Invoke blocks this worker until
            ' UpdateDisplay2 has finished on the UI thread, so this worker does not refill
            ' comBuffer2 while it is being displayed.
            Dim i As Integer = RS232.BytesToRead
            ReDim comBuffer2(0 To i - 1)
            RS232.Read(comBuffer2, 0, i)
            comBuffer2Count = i
            Me.Invoke(UpdateFormDelegate2_allmode)
        End If
    End Sub

    ''' <summary>
    ''' Per byte: the counter goes up first. Once it passes the clear limit, both boxes are emptied
    ''' and counting restarts at 1. With a limit of 20, the 21st byte clears and becomes byte 1.
    ''' Bytes 0 to 31 and 128 and up show as "."; 0x0D shows "0D " and ".".
    ''' </summary>
    Private Sub UpdateDisplay2()
        For ii As Integer = 0 To comBuffer2Count - 1
            mReceiveByte += 1
            If (mReceiveByte > NumericUpDown_allmode_ClearReceive_Length.Value) Then
                TxtReceiveHex.Text = ""
                TxtReceive.Text = ""
                mReceiveByte = 1
            End If
            TxtReceiveHex.Text &= Hex(comBuffer2(ii)).PadLeft(2, "0"c) & " "
            If (comBuffer2(ii) <= 31 Or comBuffer2(ii) >= 128) Then
                TxtReceive.Text &= "."
            Else
                TxtReceive.Text &= Chr(comBuffer2(ii))
            End If
            ' The break follows the running count across reads, not each batch, so rows stay ten
            ' bytes wide.
            If (mReceiveByte Mod 10) = 0 Then
                TxtReceiveHex.Text &= vbNewLine
                TxtReceive.Text &= vbNewLine
            End If
        Next
        Lbl_ReceiveByte.Text = mReceiveByte
    End Sub

    ''' <summary>
    ''' Here the limit is checked before a whole chunk is appended, and the counter resets to 0. The
    ''' box can therefore pass the limit by one chunk: with a limit of 100, a count of 98 plus 5
    ''' characters gives 103, and the next chunk clears first.
    ''' </summary>
    Private Sub DisplayText(ByVal comData As String)
        ' Called from the worker, so it re-enters itself on the UI thread through Invoke.
        If TxtReceive.InvokeRequired Then
            Me.Invoke(New SetTextCallback(AddressOf DisplayText), comData)
        Else
            If (mReceiveByte >= (NumericUpDown_allmode_ClearReceive_Length.Value)) Then
                TxtReceive.Text = ""
                mReceiveByte = 0
                TxtReceiveHex.Text = ""
            End If
            TxtReceive.Text &= comData
        End If
    End Sub

    Private Sub DisplayText_2()
        If Lbl_ReceiveByte.InvokeRequired Then
            Me.Invoke(New UpdateFormDelegate(AddressOf DisplayText_2))
        Else
            Lbl_ReceiveByte.Text = mReceiveByte
        End If
    End Sub

    Private Sub Btn_ClearReceive_Click(sender As Object, e As EventArgs) Handles Btn_ClearReceive.Click
        TxtReceive.Text = ""
        TxtReceiveHex.Text = ""
        mReceiveByte = 0
        Lbl_ReceiveByte.Text = mReceiveByte
    End Sub

    ''' <summary>
    ''' Queries WMI for Ports-class devices with no configuration error. Only captions containing
    ''' "(COM" are listed, and the port number is the text after it with ")" trimmed, e.g. "USB
    ''' Serial Port (COM3)" gives "3".
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        TextBox2.Clear()
        TextBox2.AppendText("ComPort_Information" + vbCrLf + vbCrLf)
        Dim searcher As New ManagementObjectSearcher("SELECT * FROM Win32_PnPEntity WHERE ConfigManagerErrorCode = 0 AND PNPClass = 'Ports'")
        Try
            ' If a property such as Manufacturer is null, ToString throws. The Catch then appends
            ' the message, and devices already listed stay in the box.
            For Each obj As ManagementObject In searcher.Get()
                Dim caption As String = obj("Caption").ToString()
                If caption.Contains("(COM") Then
                    TextBox2.AppendText("COM Port: " + caption.Substring(caption.IndexOf("(COM") + 4).TrimEnd(")"c) + vbCrLf)
                    TextBox2.AppendText("Caption:       " + caption + vbCrLf)
                    TextBox2.AppendText("Name:          " + obj("Name").ToString() + vbCrLf)
                    TextBox2.AppendText("Manufacturer:  " + obj("Manufacturer").ToString() + vbCrLf)
                    TextBox2.AppendText("PNP Device ID: " + obj("PNPDeviceID").ToString() + vbCrLf)
                    TextBox2.AppendText("-----------------------------------------------" + vbCrLf + vbCrLf)
                End If
            Next
        Catch ex As Exception
            TextBox2.AppendText("無法取得 RS-232 COM Port 完整資訊: " + ex.Message + vbCrLf)
        End Try
    End Sub

    ''' <summary>
    ''' The selected tab is filled yellow and grown by 2 px on each side, and the others light gray.
    ''' The brush and format are made on each paint and disposed at the end.
    ''' </summary>
    Private Sub TabControl1_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles TabControl1.DrawItem
        Dim br As Rectangle = TabControl1.GetTabRect(e.Index)
        Dim sb As New SolidBrush(If((e.State And DrawItemState.Selected) <> 0, Color.Yellow, Color.LightGray))
        Dim drawFont As New StringFormat()
        drawFont.Alignment = StringAlignment.Center
        drawFont.LineAlignment = StringAlignment.Center
        If (e.State And DrawItemState.Selected) <> 0 Then br.Inflate(2, 2)
        e.Graphics.FillRectangle(sb, br)
        e.Graphics.DrawString(TabControl1.TabPages(e.Index).Text, e.Font, Brushes.Black, br, drawFont)
        sb.Dispose()
        drawFont.Dispose()
    End Sub

    ''' <summary>
    ''' Only these captions change. No language setting is stored, so reopening the form keeps
    ''' whatever was last chosen in this instance.
    ''' </summary>
    Private Sub Btn_Chinese_Click(sender As Object, e As EventArgs) Handles Btn_Chinese.Click
        GroupBox_Setup.Text = "設定"
        GroupBox_allmode_Receive.Text = "接收區"
        GroupBox_Encoding.Text = "編碼方式"
        GroupBox_2_sendHEX.Text = "傳送    HEX"
        GroupBox_3_ModbusRTU.Text = "傳送    Modbus RTU"
        GroupBox_send_ModbusAsscii.Text = "傳送    Modbus Ascii"
        GroupBox_send_hex_word_hex.Text = "傳送      HEX + 文字 + HEX"
        GroupBox_RS232_Pin_Detect.Text = " 9 Pin  訊號 偵測"
        BtnOpenComport.Text = "開啟" & vbCrLf & "通訊埠"
        BtnCloseComport.Text = "關閉" & vbCrLf & "通訊埠"
        Btn_Refresh_Comport.Text = "更新" & vbCrLf & "通訊埠"
        Btn_ClearReceive.Text = "清除" & vbCrLf & "接收區"
    End Sub

    Private Sub Btn_English_Click(sender As Object, e As EventArgs) Handles Btn_English.Click
        GroupBox_Setup.Text = ""
        GroupBox_allmode_Receive.Text = "Receiving area"
        GroupBox_Encoding.Text = "Encoder Mode"
        GroupBox_2_sendHEX.Text = "HEX"
        GroupBox_3_ModbusRTU.Text = "Modbus RTU"
        GroupBox_send_ModbusAsscii.Text = "Modbus Ascii"
        GroupBox_send_hex_word_hex.Text = " HEX +          Text +                                         HEX"
        GroupBox_RS232_Pin_Detect.Text = "RS232   9 Pin Signal"
        BtnOpenComport.Text = "Open"
        BtnCloseComport.Text = "Close"
        Btn_Refresh_Comport.Text = "Refresh Com Port"
        Btn_ClearReceive.Text = "Clear " & vbCrLf & "Receiving " & vbCrLf & "area"
    End Sub

End Class
