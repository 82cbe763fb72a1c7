' Serial-terminal and PLC-grid handlers for one form. The terminal side sends Modbus ASCII frames
' with an LRC, repeats the checked send actions from a two-phase timer, toggles DTR and RTS, and
' mirrors modem pin changes. A BackgroundWorker polls the port and restarts itself each time it
' completes. Received data is shown either as text or as hex plus printable ASCII, with a shared
' byte counter that clears the boxes at a set length. The D, M, Y and X regions each rebuild a
' read-only grid, then either run one read by setting Receive_kind and calling Timer_all_send_Tick
' directly, or enable the shared Timer_all_send so that reads repeat, and the last area to set
' Receive_kind decides the value the next tick sees.
Imports System.ComponentModel
Imports System.IO.Ports

Partial Public Class Form_06_MitsubishiFX3U
    Inherits System.Windows.Forms.Form

#Region "form_allmode"

    ''' <summary>
    ''' Builds and writes one Modbus ASCII frame: the typed text, then its checksum, then CR LF. The
    ''' same handler serves the Send button and the repeat timer, so a bad entry also stops the
    ''' repeats.
    ''' </summary>
    Private Sub Button_SendModbusAscii_allmode_Click(sender As Object, e As EventArgs) Handles Button_SendModbusAscii_allmode.Click
        ' The first character is skipped as the frame start character, and the rest must be whole
        ' hex pairs. An odd count, or an empty box, unchecks every repeat box, so later timer ticks
        ' send nothing until one is checked again.
        If Len(Mid(TextBox_send_ModbusAscii_allmode.Text, 2)) Mod 2 = 1 Or TextBox_send_ModbusAscii_allmode.Text = "" Then
            CheckBox_continue_SendText_allmode.Checked = False
            CheckBox_continue_SendHEX_allmode.Checked = False
            CheckBox_continue_SendRTU_allmode.Checked = False
            CheckBox_continue_SendAscii_allmode.Checked = False
            MsgBox(" 輸入字串長度不正確, 請修改 ")
            Exit Sub
        End If

        ' The LRC is computed by a shared method on another form from the full text, start
        ' character included, and comes back as a string. It is shown on its own and appended to
        ' the frame, so the checksum stays visible after sending.
        Dim num1 As String = Form_21_PanasonicPlc.Calclrc16Sum(TextBox_send_ModbusAscii_allmode.Text)
        Label_num3_allmode.Text = num1

        Label_LRC_ok_allmode.Text = TextBox_send_ModbusAscii_allmode.Text & num1

        ' Modbus ASCII frames end with CR LF, so the terminator is added here and not stored in
        ' the label.
        RS232.Write(Label_LRC_ok_allmode.Text & vbCrLf)
    End Sub

    ''' <summary>
    ''' Each tick flips continus_flag_allmode between two phases. One tick fires every checked send
    ''' action and paints its box yellow, and the next tick clears the colours, so each action is
    ''' sent on every second tick.
    ''' </summary>
    Private Sub Timer_continue_send_allmode_Tick(sender As Object, e As EventArgs) Handles Timer_continue_send_allmode.Tick

        ' The interval is half the chosen period because only one tick in two sends. Example: an
        ' up-down value of 1000 gives 500 ms ticks, so a frame goes out every 1000 ms and each
        ' highlight lasts 500 ms.
        Timer_continue_send_allmode.Interval = NumericUpDown_continue_time_allmode.Value / 2

        If continus_flag_allmode = 1 Then
            continus_flag_allmode = 2

            If CheckBox_continue_SendText_allmode.Checked Then
                BtnSend_Text_Click(sender, e)
                CheckBox_continue_SendText_allmode.BackColor = Color.Yellow
            End If

            If CheckBox_continue_SendHEX_allmode.Checked Then
                BtnSend_Hex_Click(sender, e)
                CheckBox_continue_SendHEX_allmode.BackColor = Color.Yellow
            End If

            If CheckBox_continue_SendRTU_allmode.Checked Then
                Button_SendModbusRTU_allmode_Click(sender, e)
                CheckBox_continue_SendRTU_allmode.BackColor = Color.Yellow
            End If

            If CheckBox_continue_SendAscii_allmode.Checked Then
                Button_SendModbusAscii_allmode_Click(sender, e)
                CheckBox_continue_SendAscii_allmode.BackColor = Color.Yellow
            End If


        Else
            ' Any value other than 1 counts as the idle phase, including a flag that has never
            ' been set, so the first tick after start only resets colours and the sending begins
            ' on the next tick.
            continus_flag_allmode = 1

            CheckBox_continue_SendText_allmode.BackColor = Color.Empty
            CheckBox_continue_SendHEX_allmode.BackColor = Color.Empty
            CheckBox_continue_SendRTU_allmode.BackColor = Color.Empty
            CheckBox_continue_SendAscii_allmode.BackColor = Color.Empty

        End If



    End Sub

    ''' <summary>
    ''' Recomputes the interval the same way the tick does, so the period changes immediately and
    ''' not only at the next tick.
    ''' </summary>
    Private Sub HScrollBar_continue_time_allmode_Scroll(sender As Object, e As ScrollEventArgs)
        Timer_continue_send_allmode.Interval = NumericUpDown_continue_time_allmode.Value / 2

    End Sub

    ''' <summary>
    ''' Flips the port's DTR line, then reads the property back to pick the indicator. The on and
    ''' off pictures are copied from the PicONN and PicOFFF boxes, not loaded from files.
    ''' </summary>
    Private Sub BtnDTR_Click(sender As Object, e As EventArgs) Handles BtnDTR.Click
        RS232.DtrEnable = Not (RS232.DtrEnable)
        If RS232.DtrEnable = True Then
            PicDTR.Image = PicONN.Image
        Else
            PicDTR.Image = PicOFFF.Image
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the DTR handler for RTS, using the same image sources.
    ''' </summary>
    Private Sub BtnRTS_Click(sender As Object, e As EventArgs) Handles BtnRTS.Click
        RS232.RtsEnable = Not (RS232.RtsEnable)
        If RS232.RtsEnable = True Then
            PicRTS.Image = PicONN.Image
        Else
            PicRTS.Image = PicOFFF.Image
        End If
    End Sub

    ''' <summary>
    ''' SerialPort raises PinChanged on a secondary thread, so the display routine has to marshal to
    ''' the UI thread itself.
    ''' </summary>
    Private Sub RS232_PinChanged(sender As Object, e As SerialPinChangedEventArgs) Handles RS232.PinChanged
        DisplayPinState(e.EventType)
    End Sub

    ''' <summary>
    ''' For each pin it re-calls itself through Invoke when the indicator belongs to another thread.
    ''' On the UI thread it reads the current holding state from the port, so the picture shows the
    ''' live line level and not just the fact of a change.
    ''' </summary>
    Private Sub DisplayPinState(ByVal pinState As SerialPinChange)
        Select Case pinState
            Case SerialPinChange.CDChanged
                If PicDCD.InvokeRequired Then
                    Dim d As New PinStateCallback(AddressOf DisplayPinState)
                    Invoke(d, New Object() {pinState})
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
                    Invoke(d, New Object() {pinState})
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
                    Invoke(d, New Object() {pinState})
                Else
                    If RS232.DsrHolding = True Then
                        PicDSR.Image = PicONN.Image
                    Else
                        PicDSR.Image = PicOFFF.Image
                    End If
                End If
            ' The port has no holding property for the ring line, so each Ring event toggles the
            ' picture, with Tag kept as 0 or 1 to remember the last state shown.
            Case SerialPinChange.Ring
                If PicRI.InvokeRequired Then
                    Dim d As New PinStateCallback(AddressOf DisplayPinState)
                    Invoke(d, New Object() {pinState})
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
    ''' Starting a new run from the completion handler keeps DoWork running as a polling loop for as
    ''' long as the port is open. A pending cancellation or a closed port ends the loop; a run that
    ''' set e.Cancel leaves CancellationPending set, so it is not restarted.
    ''' </summary>
    Private Sub BkWorker_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles BkWorker.RunWorkerCompleted
        ' RunWorkerAsync 完成時發生，這是因為
        ' 背景工作完成、已取消，或拋出例外狀況。
        If Not BkWorker.CancellationPending And RS232.IsOpen Then
            ' 在此執行循環背景工作
            BkWorker.RunWorkerAsync()
        End If
    End Sub

    ''' <summary>
    ''' The rbn_ASCII choice selects the read path. When it is unchecked, data is read as a string
    ''' and appended to TxtReceive. When it is checked, raw bytes are read and shown as hex together
    ''' with an ASCII rendering.
    ''' </summary>
    Private Sub BkWorker_DoWork(sender As Object, e As DoWorkEventArgs) Handles BkWorker.DoWork
        Try
            ' 顯示 ComPort 接收到的資料
            ' 執行緒使用 invoke 方法使用主執行緒來顯示資料。
            '
            '-----------------------------------------------
            If rbn_ASCII.Checked <> True Then
                Dim comData As String = ""
                If Not RS232.IsOpen Then
                    Exit Sub
                End If

                Try
                    ' 1 秒沒有收到任何資料出現錯誤
                    RS232.ReadTimeout = 1000
                    ' 讀取 ComPort 收到的所有資料
                    ' 簡單顯示字彙
                    ' ReadExisting 讀取所有可用的資料之後傳回字串
                    comData = RS232.ReadExisting()
                    ' 在 ComPort 來文時顯示它
                    If comData.Length = 0 Then
                        ' An idle port ends this run without output, and the completion handler
                        ' immediately starts another one, so an idle port is polled continuously.
                        Exit Sub
                    End If
                    DisplayText(comData)

                    ' The counter is incremented on the UI thread, where UpdateDisplay2 and the
                    ' clear button also change it. DisplayText has already run, so its length
                    ' check saw the count before this chunk. Example: with a limit of 100 and a
                    ' count of 95, a 10-character chunk is appended and the count becomes 105; the
                    ' next chunk then clears the boxes first.
                    Me.Invoke(New MethodInvoker(Sub() mReceiveByte += comData.Length))
                    DisplayText_2()
                Catch ex As Exception
                    MsgBox("讀取錯誤: " & ex.ToString, MsgBoxStyle.OkOnly, " 錯誤通知 ")
                End Try
                ' Setting e.Cancel makes RunWorkerCompleted report a cancelled run, and the
                ' still-pending cancellation stops the restart there.
                If BkWorker.CancellationPending Then
                    ' 取消執行緒 _comThread
                    e.Cancel = True
                End If
            Else

                '接收16進制 hex
                UpdateFormDelegate2_allmode = AddressOf UpdateDisplay2
                ' The array is sized to exactly the bytes buffered at this moment. Bytes that
                ' arrive after this point are left for the next run of the loop.
                Dim tempByte As Integer = RS232.BytesToRead
                ReDim comBuffer2(tempByte - 1)
                'Recieve.Count = tempByte - 1はランダムに1文字目が文字化けした
                comBuffer2Count = RS232.Read(comBuffer2, 0, tempByte) ' ここが長いと0.xxx秒かかる
                ' Invoke is synchronous. The worker waits here until UpdateDisplay2 has finished,
                ' so comBuffer2 and comBuffer2Count are not replaced while being shown.
                Me.Invoke(UpdateFormDelegate2_allmode)

            End If
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(Me, ex.Message, "Error", System.Windows.Forms.MessageBoxButtons.OK,
                                                 System.Windows.Forms.MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Runs on the UI thread and processes each received byte in turn. Bumping mReceiveByte per
    ''' byte lets the wrap and the line breaks follow the total count across chunks, not the
    ''' position inside this buffer.
    ''' </summary>
    Private Sub UpdateDisplay2()
        For i = 0 To comBuffer2Count - 1
            mReceiveByte += 1
            ' This path clears once the count passes the limit and restarts at 1, which counts the
            ' current byte. Example: with a limit of 100 and a count of 100, the next byte makes
            ' 101, so all three boxes are emptied and the byte is shown as the first of a new
            ' page.
            If mReceiveByte > NumericUpDown_allmode_ClearReceive_Length.Value Then
                TxtReceiveHex.Text = ""
                TxtReceive.Text = ""
                TxtReceive_2.Text = ""
                mReceiveByte = 1
            End If

            ' Hex gives no leading zero, so single-digit values are padded to keep every column
            ' two wide. Example: byte 10 gives "A", which is written as "0A ".
            If Len(Hex(comBuffer2(i))) <= 1 Then
                TxtReceiveHex.Text = TxtReceiveHex.Text & "0" & Hex(comBuffer2(i)) & " "
            Else
                TxtReceiveHex.Text = TxtReceiveHex.Text & Hex(comBuffer2(i)) & " "
            End If

            If rbn_ASCII.Checked = True Then
                ' Control codes 0 to 31 and bytes from 128 up are shown as dots, so every byte
                ' still takes exactly one character in both text boxes.
                If comBuffer2(i) <= 31 Or comBuffer2(i) >= 128 Then
                    TxtReceive.Text = TxtReceive.Text & "."
                    TxtReceive_2.Text = TxtReceive_2.Text & "."
                Else
                    TxtReceive.Text = TxtReceive.Text & Chr(comBuffer2(i))
                    TxtReceive_2.Text = TxtReceive_2.Text & Chr(comBuffer2(i))
                End If
            End If

            ' The break comes after every tenth byte of the running count, so rows stay ten bytes
            ' wide even when a chunk ends mid-row. Only the hex box and TxtReceive get the break;
            ' TxtReceive_2 stays one continuous line.
            If mReceiveByte Mod 10 = 0 Then
                '10個で改行処理
                TxtReceiveHex.Text = TxtReceiveHex.Text + ControlChars.CrLf
                TxtReceive.Text = TxtReceive.Text + ControlChars.CrLf

            End If

        Next
        Lbl_ReceiveByte.Text = mReceiveByte

    End Sub

    ''' <summary>
    ''' Marshals itself to the UI thread through SetTextCallback. It clears on reaching the limit,
    ''' where UpdateDisplay2 clears only on passing it, resets the count to 0, and leaves
    ''' TxtReceive_2 untouched.
    ''' </summary>
    Private Sub DisplayText(ByVal comData As String)
        If TxtReceive.InvokeRequired Then
            Dim d As New SetTextCallback(AddressOf DisplayText)
            Invoke(d, New Object() {comData})
        Else
            ' 將目前的值加上輸入變數的值
            If mReceiveByte >= NumericUpDown_allmode_ClearReceive_Length.Value Then
                TxtReceive.Text = ""
                mReceiveByte = 0
                TxtReceiveHex.Text = ""
            End If
            TxtReceive.Text += comData
        End If
    End Sub
    Private Sub DisplayText_2()
        Lbl_ReceiveByte.Text = mReceiveByte
    End Sub

    ''' <summary>
    ''' The counter is reset with the boxes so that the next wrap check and the ten-byte line breaks
    ''' start from a fresh page.
    ''' </summary>
    Private Sub BtnClearReceive_Click(sender As Object, e As EventArgs) Handles BtnClearReceive.Click
        TxtReceive.Text = ""
        TxtReceive_2.Text = ""
        TxtReceiveHex.Text = ""
        mReceiveByte = 0
        Lbl_ReceiveByte.Text = mReceiveByte
    End Sub

    ''' <summary>
    ''' Lists the port names the system reports at this moment, one per line, under a fixed heading.
    ''' </summary>
    Private Sub Btn_refresh_comport_Click(sender As Object, e As EventArgs) Handles Btn_refresh_comport.Click
        Try
            Txt_PcHaveComPort.Clear()
            Txt_PcHaveComPort.Text = "Current ComPort" & vbCrLf
            For Each sp As String In SerialPort.GetPortNames
                Txt_PcHaveComPort.Text = Txt_PcHaveComPort.Text & sp & vbCrLf
            Next
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(Me, ex.Message, "Error", System.Windows.Forms.MessageBoxButtons.OK,
                                             System.Windows.Forms.MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' MouseDown fires before Click, so the box is already empty while the button is held down,
    ''' before Click writes the new list.
    ''' </summary>
    Private Sub Btn_refresh_comport_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_refresh_comport.MouseDown
        Txt_PcHaveComPort.Clear()
    End Sub
#End Region


#Region "FX3U_read_D"
    ''' <summary>
    ''' Runs one D read at once by setting the receive kind and calling the shared tick handler
    ''' directly, without waiting for the timer.
    ''' </summary>
    Private Sub Btn_FX_Read_D_Click(sender As Object, e As EventArgs) Handles Btn_FX3UReadD.Click
        Try
            Receive_kind = "DWord"

            Timer_all_send_Tick(sender, e)
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(Me, ex.Message, "Error", System.Windows.Forms.MessageBoxButtons.OK,
                                             System.Windows.Forms.MessageBoxIcon.Error)
        End Try
    End Sub


    ''' <summary>
    ''' Rebuilds the D grid. Row 0 is the aqua header row, column 0 is left blank, column 1 holds
    ''' the register names, and columns 2 to 5 are the value columns named in the header. Freezing
    ''' column 1 and row 0 keeps the names and headers in view while scrolling, and ReadDDWord_time
    ''' is reset with the grid.
    ''' </summary>
    Private Sub Btn_FXReadDD_ClearDgv_Click(sender As Object, e As EventArgs) Handles Btn_FX3UReadD_ClearDgv.Click
        Try
            Dgv_FX3UReadD.Rows.Clear()
            Dgv_FX3UReadD.Enabled = True
            Dgv_FX3UReadD.ReadOnly = True
            Dgv_FX3UReadD.ClipboardCopyMode = DataGridViewClipboardCopyMode.Disable

            Dgv_FX3UReadD.RowCount = 33
            Dgv_FX3UReadD.ColumnCount = 6
            Dgv_FX3UReadD.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells '自動大小所有帳戶
            Dgv_FX3UReadD.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells

            Dgv_FX3UReadD.TopLeftHeaderCell.Value = ""
            Dgv_FX3UReadD.Rows(0).HeaderCell.Style.BackColor = Color.Aqua
            Dgv_FX3UReadD.Columns(1).Frozen = True
            Dgv_FX3UReadD.Rows(0).Frozen = True

            ReadDDWord_time = 0
            For i = 0 To 5
                Dgv_FX3UReadD.Columns(i).SortMode = DataGridViewColumnSortMode.NotSortable
                Dgv_FX3UReadD.Item(i, 0).Style.BackColor = Color.Aqua
            Next

            Dgv_FX3UReadD.Item(1, 0).Value = "  D Register  "
            Dgv_FX3UReadD.Item(2, 0).Value = "  Dec 1 word  "
            Dgv_FX3UReadD.Item(3, 0).Value = "  Dec 2 word  "
            Dgv_FX3UReadD.Item(4, 0).Value = "  Hex 1 word  "
            Dgv_FX3UReadD.Item(5, 0).Value = "  Hex 2 word  "


            ' Only rows 1 to 30 get names; rows 31 and 32 are left blank here. Str puts a space
            ' before non-negative numbers, so row 6 reads "D  5".
            For j = 0 To 29
                Dgv_FX3UReadD.Item(1, j + 1).Value = "D " + Str(j)
            Next
            Show_DD_DateTime()

        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(Me, ex.Message, "Error", System.Windows.Forms.MessageBoxButtons.OK,
                                             System.Windows.Forms.MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Checking the box hands the shared Timer_all_send to D reads. Unchecking it stops that timer
    ''' even if another area's box is still checked.
    ''' </summary>
    Private Sub CheckBox_FXreadDD_Active_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_FX3UReadD_Active.CheckedChanged
        If CheckBox_FX3UReadD_Active.Checked = True Then
            Receive_kind = "DWord"
            Timer_all_send.Enabled = True
        Else
            Timer_all_send.Enabled = False
        End If
    End Sub

#End Region

#Region "FX3U_read_M"
    ''' <summary>
    ''' Runs one M read at once, like the D button, with the kind set to "MBit".
    ''' </summary>
    Private Sub Btn_FX_Read_MM_Click(sender As Object, e As EventArgs) Handles Btn_FX3UReadM.Click
        Try
            Receive_kind = "MBit"

            Timer_all_send_Tick(sender, e)
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(Me, ex.Message, "Error", System.Windows.Forms.MessageBoxButtons.OK,
                                             System.Windows.Forms.MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the M grid. Rows 1 to 64 with bit columns 2 to 9 give 512 silver cells, eight per
    ''' row, and row 0 is the header. Header and row labels come from
    ''' NmrUD_FX_Address_MM_ValueChanged, so the address control has to be valid before clearing.
    ''' The loops index up to column 9, so DataGridColumn_show must be at least 10.
    ''' </summary>
    Private Sub Btn_FXReadMM_ClearDgv_Click(sender As Object, e As EventArgs) Handles Btn_FX3UReadM_ClearDgv.Click
        Try
            Dgv_FX3UReadM.Rows.Clear()
            Dgv_FX3UReadM.Enabled = True
            Dgv_FX3UReadM.ReadOnly = True
            Dgv_FX3UReadM.ClipboardCopyMode = DataGridViewClipboardCopyMode.Disable

            Dgv_FX3UReadM.RowCount = 67
            Dgv_FX3UReadM.ColumnCount = DataGridColumn_show
            Dgv_FX3UReadM.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells '自動大小所有帳戶
            Dgv_FX3UReadM.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells

            Dgv_FX3UReadM.TopLeftHeaderCell.Value = ""
            Dgv_FX3UReadM.Rows(0).HeaderCell.Style.BackColor = Color.Aqua
            Dgv_FX3UReadM.Columns(1).Frozen = True
            Dgv_FX3UReadM.Rows(0).Frozen = True

            ReadMBit_time = 0

            NmrUD_FX_Address_MM_ValueChanged(sender, e)

            For j = 2 To 9
                For i = 1 To 64
                    Dgv_FX3UReadM.Item(j, i).Style.BackColor = Color.Silver
                Next
            Next

            Show_MM_DateTime()

        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(Me, ex.Message, "Error", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Gives the shared timer to M reads. As with D, unchecking it disables the timer whatever the
    ''' other boxes show.
    ''' </summary>
    Private Sub CheckBox_FXReadMM_Active_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_FX3UReadM_Active.CheckedChanged
        If CheckBox_FX3UReadM_Active.Checked = True Then
            Receive_kind = "MBit"
            Timer_all_send.Enabled = True
        Else
            Timer_all_send.Enabled = False
        End If

    End Sub

#End Region

#Region "FX3U_read_YY"

    ''' <summary>
    ''' Rebuilds the Y grid as 32 rows of eight bits under a header row; rows 33 and 34 exist but
    ''' get no label or colour here. ReadYBit_time is reset with the grid.
    ''' </summary>
    Private Sub Btn_FXReadYY_ClearDgv_Click(sender As Object, e As EventArgs) Handles Btn_FX3UReadY_ClearDgv.Click
        Try
            Dgv_FX3UReadY.Rows.Clear()
            Dgv_FX3UReadY.Enabled = True
            Dgv_FX3UReadY.ReadOnly = True
            Dgv_FX3UReadY.ClipboardCopyMode = DataGridViewClipboardCopyMode.Disable

            Dgv_FX3UReadY.RowCount = 35
            Dgv_FX3UReadY.ColumnCount = DataGridColumn_show
            Dgv_FX3UReadY.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells '自動大小所有帳戶
            Dgv_FX3UReadY.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells

            Dgv_FX3UReadY.TopLeftHeaderCell.Value = ""
            Dgv_FX3UReadY.Rows(0).HeaderCell.Style.BackColor = Color.Aqua
            Dgv_FX3UReadY.Columns(1).Frozen = True
            Dgv_FX3UReadY.Rows(0).Frozen = True

            ReadYBit_time = 0

            For i = 0 To 9
                If i >= 2 Then
                    ' Columns 2 to 9 are labelled 7 down to 0, so the highest bit is leftmost,
                    ' whatever the address, like the row labels below.
                    Dgv_FX3UReadY.Item(i, 0).Value = " Y  " & (7 - (i - 2))

                End If
                Dgv_FX3UReadY.Columns(i).SortMode = DataGridViewColumnSortMode.NotSortable
                Dgv_FX3UReadY.Item(i, 0).Style.BackColor = Color.Aqua
            Next


            Dgv_FX3UReadY.Item(1, 0).Value = "  Y   "


            Dim Row As Integer
            Dim Units As Integer
            Row = 1


            ' FX X and Y addresses are octal, so each row covers eight bits and the digits 8 and 9
            ' are skipped. Tens + Units runs 0 to 7, 10 to 17, 20 to 27 and 30 to 37, which makes
            ' 32 rows. Str adds a leading space, so row 1 reads "Y  07 ~  00" and row 9 reads "Y
            ' 107 ~  100".
            For Tens = 0 To 30 Step 10
                For Units = 0 To 7
                    ' Str(Tens + Units) supplies the leading octal digits, and the literal 7 and 0
                    ' give the last digit of each end. Example: the last row has Tens 30 and Units
                    ' 7, giving "Y  377 ~  370".
                    Dgv_FX3UReadY.Item(1, Row).Value = "Y " & Str(Tens + Units) & "7" & " ~ " & Str(Tens + Units) & "0"
                    Row = Row + 1
                Next
            Next

            For j = 2 To 9
                For i = 1 To 32
                    Dgv_FX3UReadY.Item(j, i).Style.BackColor = Color.Silver
                Next
            Next

            Show_YY_DateTime()


        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(Me, ex.Message, "Error", System.Windows.Forms.MessageBoxButtons.OK,
                                             System.Windows.Forms.MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Runs one Y read at once with the kind set to "YBit".
    ''' </summary>
    Private Sub Btn_FX_Read_YY_Click(sender As Object, e As EventArgs) Handles Btn_FX3UReadY.Click
        Try
            Receive_kind = "YBit"

            Timer_all_send_Tick(sender, e)
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(Me, ex.Message, "Error", System.Windows.Forms.MessageBoxButtons.OK,
                                             System.Windows.Forms.MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Gives the shared timer to Y reads; unchecking stops it for every area.
    ''' </summary>
    Private Sub CheckBox_FXReadYY_Active_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_FX3UReadY_Active.CheckedChanged
        If CheckBox_FX3UReadY_Active.Checked = True Then
            Receive_kind = "YBit"
            Timer_all_send.Enabled = True
        Else
            Timer_all_send.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Changing the quantity rebuilds the Y grid, which clears all shown values and resets
    ''' ReadYBit_time.
    ''' </summary>
    Private Sub NmrUD_FX_qty_YY_ValueChanged(sender As Object, e As EventArgs) Handles NmrUD_FX3UReadY_qty.ValueChanged
        Btn_FXReadYY_ClearDgv_Click(sender, e)
    End Sub

#End Region


#Region "FX3U_read_XX"

    ''' <summary>
    ''' Same layout as the Y grid, with X labels. The grid is hidden while it is rebuilt, so it is
    ''' not redrawn for each cell change. If a step throws, the message is shown and the grid stays
    ''' hidden until a later rebuild succeeds.
    ''' </summary>
    Private Sub Btn_FX3UReadXX_ClearDgv_Click(sender As Object, e As EventArgs) Handles Btn_FX3UReadX_ClearDgv.Click
        Try
            Dgv_FX3UReadX.Visible = False
            Dgv_FX3UReadX.Rows.Clear()
            Dgv_FX3UReadX.Enabled = True
            Dgv_FX3UReadX.ReadOnly = True
            Dgv_FX3UReadX.ClipboardCopyMode = DataGridViewClipboardCopyMode.Disable

            Dgv_FX3UReadX.RowCount = 35
            Dgv_FX3UReadX.ColumnCount = DataGridColumn_show
            Dgv_FX3UReadX.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells '自動大小所有帳戶
            Dgv_FX3UReadX.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells

            Dgv_FX3UReadX.TopLeftHeaderCell.Value = ""
            Dgv_FX3UReadX.Rows(0).HeaderCell.Style.BackColor = Color.Aqua
            Dgv_FX3UReadX.Columns(1).Frozen = True
            Dgv_FX3UReadX.Rows(0).Frozen = True

            ReadXBit_time = 0

            For i = 0 To 9
                If i >= 2 Then
                    Dgv_FX3UReadX.Item(i, 0).Value = " X  " & (7 - (i - 2))
                End If
                Dgv_FX3UReadX.Columns(i).SortMode = DataGridViewColumnSortMode.NotSortable
                Dgv_FX3UReadX.Item(i, 0).Style.BackColor = Color.Aqua
            Next


            ' This label is overwritten straight away by Show_XX_DateTime, which writes the
            ' timestamp into the same cell.
            Dgv_FX3UReadX.Item(1, 0).Value = "  X  "


            Dim Row As Integer
            Dim Units As Integer
            Row = 1

            For Tens = 0 To 30 Step 10
                For Units = 0 To 7
                    Dgv_FX3UReadX.Item(1, Row).Value = "X " & Str(Tens + Units) & "7" & " ~ " & Str(Tens + Units) & "0"
                    Row = Row + 1
                Next
            Next

            For j = 2 To 9
                For i = 1 To 32
                    Dgv_FX3UReadX.Item(j, i).Style.BackColor = Color.Silver
                Next
            Next

            Show_XX_DateTime()
            Dgv_FX3UReadX.Visible = True
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(Me, ex.Message, "Error", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Runs one X read at once with the kind set to "XBit".
    ''' </summary>
    Private Sub Btn_FX_Read_XX_Click(sender As Object, e As EventArgs) Handles Btn_FX3UReadX.Click
        Try
            Receive_kind = "XBit"

            Timer_all_send_Tick(sender, e)
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(Me, ex.Message, "Error", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Stamps the header cell with the long time and the last three digits of the tick count. These
    ''' digits are not the milliseconds of Now. Example: a tick count of 123456789 at 14:05:09 gives
    ''' "'14:05:09.789". The Substring call needs a tick count of at least three digits. Making the
    ''' cell current moves the grid back to its top-left corner.
    ''' </summary>
    Private Sub Show_XX_DateTime()
        Dim tick As String = My.Computer.Clock.TickCount
        tick = tick.Substring(Len(tick) - 3, 3)

        Dgv_FX3UReadX.Item(1, 0).Value = "'" & Format(Now, "T") & "." & tick
        Dgv_FX3UReadX.CurrentCell = Dgv_FX3UReadX(1, 0)
    End Sub
    ''' <summary>
    ''' Gives the shared timer to X reads; unchecking stops it regardless of the other areas.
    ''' </summary>
    Private Sub CheckBox_FXReadXX_Active_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_FX3UReadX_Active.CheckedChanged
        If CheckBox_FX3UReadX_Active.Checked = True Then
            Receive_kind = "XBit"
            Timer_all_send.Enabled = True
        Else
            Timer_all_send.Enabled = False
        End If
    End Sub

#End Region

End Class
