' This partial form runs a serial-port terminal and the grids that show Mitsubishi FX reads of D
' words, M bits, Y outputs, X inputs and M bits from 8000 up. A timer fires the checked send
' handlers on every other tick and clears their highlight on the ticks between. A BackgroundWorker
' receives data and starts itself again each time it completes, as long as the port is open and no
' cancel is pending. It reads a string or a byte array depending on the ASCII radio button, and it
' moves display updates onto the UI thread through Invoke. The Read buttons and Active check boxes
' all share Receive_kind and the send timer, and each Clear button rebuilds its grid's labels and
' resets its read counter.
Imports System.IO       '--for StreamWriter
Imports System.IO.Ports '--for rs232
Imports System.Management
Imports System.Text.RegularExpressions   '
Imports System.ComponentModel  '--for BackgroundWorker
Imports System.Data.OleDb
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports Microsoft.VisualBasic.Logging
Imports System.Text

Partial Public Class Form_08_MitsubishiFX
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' 用於連續發送消息的時間控制器：
    ''' </summary>
    Private Sub Timer_continue_send_allmode_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer_continue_send_allmode.Tick
        ' The interval is half the chosen value because one full cycle takes two ticks, a send
        ' tick and a reset tick. For example, a value of 1000 gives 500 ms ticks, so the checked
        ' modes send about once per second.
        Timer_continue_send_allmode.Interval = NumericUpDown_continue_time_allmode.Value / 2

        ' continus_flag_allmode alternates between 1 and 2. Any value other than 1 takes the Else
        ' branch, which sets it to 1, so sending happens only on the tick after a reset tick.
        If continus_flag_allmode = 1 Then  '控制連續發送
            continus_flag_allmode = 2
            ' Several modes can be checked at once, and then they all send in the same tick in
            ' this order: text, hex, Modbus RTU, Modbus ASCII. The yellow back color marks the
            ' ones that fired until the next tick clears it.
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
            ' This is the reset tick: it only rearms the flag and removes the yellow highlights,
            ' and nothing is sent.
            continus_flag_allmode = 1
            CheckBox_continue_SendText_allmode.BackColor = Color.Empty
            CheckBox_continue_SendHEX_allmode.BackColor = Color.Empty
            CheckBox_continue_SendRTU_allmode.BackColor = Color.Empty
            CheckBox_continue_SendAscii_allmode.BackColor = Color.Empty
        End If
    End Sub

    ''' <summary>
    ''' The interval is recomputed from the numeric control, not from the scroll bar's own value,
    ''' using the same halving as the timer tick.
    ''' </summary>
    Private Sub HScrollBar_continue_time_allmode_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs)
        Timer_continue_send_allmode.Interval = NumericUpDown_continue_time_allmode.Value / 2
    End Sub


    ''' <summary>
    ''' RS232 DTR 控制訊號
    ''' </summary>
    Private Sub BtnDTR_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnDTR.Click
        ' The line is flipped first, and then the picture is chosen from the new state, so the
        ' indicator always shows the DTR level that is now set.
        RS232.DtrEnable = Not RS232.DtrEnable
        If RS232.DtrEnable Then PicDTR.Image = Me.PicONN.Image Else PicDTR.Image = PicOFFF.Image
    End Sub

    ''' <summary>
    ''' RS232 RTS 控制訊號
    ''' </summary>
    Private Sub BtnRTS_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnRTS.Click
        RS232.RtsEnable = Not RS232.RtsEnable
        If RS232.RtsEnable Then PicRTS.Image = Me.PicONN.Image Else PicRTS.Image = PicOFFF.Image
    End Sub

    ''' <summary>
    ''' 接收控制訊號
    ''' </summary>
    Private Sub RS232_PinChanged(ByVal sender As System.Object, ByVal e As System.IO.Ports.SerialPinChangedEventArgs) Handles RS232.PinChanged
        ' SerialPort raises PinChanged on a secondary thread, so the handler passes only the
        ' change type on, and DisplayPinState does the thread switch.
        DisplayPinState(e.EventType)
    End Sub

    ''' <summary>
    ''' For each pin kind, a call made off the UI thread re-invokes this same method synchronously
    ''' through Me.Invoke with the same argument. On the UI thread, the CD, CTS and DSR branches
    ''' read the line's current holding state and show the on or off picture.
    ''' </summary>
    Private Sub DisplayPinState(ByVal pinState As System.IO.Ports.SerialPinChange)
        Select Case pinState
            Case System.IO.Ports.SerialPinChange.CDChanged
                If PicDCD.InvokeRequired Then
                    Dim d As New PinStateCallback(AddressOf DisplayPinState)
                    Me.Invoke(d, New Object() {pinState})
                Else
                    If RS232.CDHolding Then PicDCD.Image = Me.PicONN.Image Else PicDCD.Image = PicOFFF.Image
                End If
            Case System.IO.Ports.SerialPinChange.CtsChanged
                If PicCTS.InvokeRequired Then
                    Dim d As New PinStateCallback(AddressOf DisplayPinState)
                    Me.Invoke(d, New Object() {pinState})
                Else
                    If RS232.CtsHolding Then PicCTS.Image = Me.PicONN.Image Else PicCTS.Image = PicOFFF.Image
                End If
            Case System.IO.Ports.SerialPinChange.DsrChanged
                If PicDSR.InvokeRequired Then
                    Dim d As New PinStateCallback(AddressOf DisplayPinState)
                    Me.Invoke(d, New Object() {pinState})
                Else
                    If RS232.DsrHolding Then PicDSR.Image = Me.PicONN.Image Else PicDSR.Image = PicOFFF.Image
                End If
            ' Ring has no holding property to read, so this branch only flips the picture on each
            ' event, using the Tag (0 or 1) to remember which picture is showing.
            Case System.IO.Ports.SerialPinChange.Ring
                If PicRI.InvokeRequired Then
                    Dim d As New PinStateCallback(AddressOf DisplayPinState)
                    Me.Invoke(d, New Object() {pinState})
                Else
                    If PicRI.Tag = 0 Then
                        PicRI.Image = Me.PicONN.Image : PicRI.Tag = 1
                    Else
                        PicRI.Image = PicOFFF.Image : PicRI.Tag = 0
                    End If
                End If
        End Select
    End Sub

    ''' <summary>
    ''' 接收資料
    ''' BkWorker每次傳送完畢時會觸發此事件。可藉由檢查e.Cancelled來確認工作是否完成。只要BkWorker繼續執行，便會再次執行此函數，如要停止可按下Cancel按鈕
    ''' </summary>
    Private Sub BkWorker_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BkWorker.RunWorkerCompleted
        ' Each completed run starts the next one, which keeps reading in a loop until CancelAsync
        ' sets CancellationPending or the port is closed.
        If BkWorker.CancellationPending = False And RS232.IsOpen() Then BkWorker.RunWorkerAsync()
    End Sub

    ''' <summary>
    ''' BkWorker_DoWork()是讀取數據副程式
    ''' </summary>
    Private Sub BkWorker_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BkWorker.DoWork
        Try
            ' With the ASCII radio button unchecked, data is taken as a string. With it checked,
            ' the Else branch takes raw bytes and displays them as hex and as printable
            ' characters.
            If rbn_ASCII.Checked = False Then
                Dim readBuffer As String = ""
                If RS232.IsOpen = False Then Exit Sub
                Try
                    RS232.ReadTimeout = 1000
                    ' ReadExisting returns whatever is already buffered. An empty result ends this
                    ' run at once, and the completion handler starts the next one.
                    readBuffer = RS232.ReadExisting() '一次把輸入緩衝區的資料讀完

                    If readBuffer.Length = 0 Then Exit Sub

                    ' DisplayText checks the clear threshold before this chunk is counted. The
                    ' counter here counts the characters in the string.
                    DisplayText(readBuffer)
                    mReceiveByte += readBuffer.Length
                    DisplayText_2()
                Catch ex As Exception
                    ' After an error is reported, execution still reaches the cancellation check,
                    ' and the worker completes normally, so the read loop carries on.
                    MsgBox("讀取錯誤: " & ex.ToString, MsgBoxStyle.OkOnly, " 錯誤通知 ")
                End Try
                If BkWorker.CancellationPending Then e.Cancel = True
            Else
                ' The byte count is copied into iii_2 for UpdateDisplay2. Because Me.Invoke waits
                ' for the display to finish, and the next read starts only after this run
                ' completes, comBuffer2 and iii_2 are not overwritten while they are being shown.
                UpdateFormDelegate2_allmode = New UpdateFormDelegate(AddressOf UpdateDisplay2)
                Dim toRead As Integer = RS232.BytesToRead
                ' ReDim with toRead - 1 makes the array exactly toRead bytes long. When nothing is
                ' waiting, toRead is 0 and the array is empty.
                ReDim comBuffer2(toRead - 1)
                RS232.Read(comBuffer2, 0, toRead)
                iii_2 = toRead
                Me.Invoke(UpdateFormDelegate2_allmode)
            End If
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Each received byte adds 1 to mReceiveByte and is appended to the hex pane as two uppercase
    ''' hex digits and a space, so 0x0A shows as "0A ". In ASCII mode it is also appended to the
    ''' text panes as a character. After every tenth counted byte, a line break is added to the hex
    ''' pane and the main text pane.
    ''' </summary>
    Private Sub UpdateDisplay2()
        Dim ii As Integer
        For ii = 0 To iii_2 - 1
            mReceiveByte += 1 '總接受數計數器（顯示單位為byte）
            ' For example, with a limit of 100, byte 101 empties all three panes and sets the
            ' count to 1, because that byte becomes the first one in the fresh panes.
            If mReceiveByte > NumericUpDown_allmode_ClearReceive_Length.Value Then  '到達指定字節數時清空窗格
                TxtReceiveHex.Text = ""
                TxtReceive.Text = ""
                TxtReceive_2.Text = "" '顯示時間
                mReceiveByte = 1
            End If

            '顯示HEX:
            If Len(Hex(comBuffer2(ii))) <= 1 Then TxtReceiveHex.Text = TxtReceiveHex.Text + "0" & Hex(comBuffer2(ii)) & " " Else TxtReceiveHex.Text = TxtReceiveHex.Text + Hex(comBuffer2(ii)) & " "
            ' The radio button is read again here, on the UI thread, at the moment of display.
            If rbn_ASCII.Checked Then
                ' Control bytes 0x00 to 0x1F and all bytes from 0x80 up are shown as "." in both
                ' text panes. Every other byte is shown as its character.
                If comBuffer2(ii) <= &H1F Or comBuffer2(ii) >= &H80 Then TxtReceive.Text = TxtReceive.Text + "." : TxtReceive_2.Text = TxtReceive_2.Text + "." Else TxtReceive.Text = TxtReceive.Text + Chr(comBuffer2(ii)) : TxtReceive_2.Text = TxtReceive_2.Text + Chr(comBuffer2(ii))
            End If
            '回車顯示
            If (mReceiveByte Mod 10) = 0 Then TxtReceiveHex.Text = TxtReceiveHex.Text + vbCrLf : TxtReceive.Text = TxtReceive.Text + vbCrLf
        Next
        ' The label shows the count since the last clear, not the total since the port was opened.
        Lbl_ReceiveByte.Text = mReceiveByte
    End Sub

    ''' <summary>
    ''' 因爲UI的主線程和RS232是不同線程的，會導致跨線程錯誤。這段程式碼的功用是把主線程的控制代碼給副線程調用。
    ''' </summary>
    Private Sub DisplayText(ByVal comData As String)
        ' Me.Invoke runs the same method on the UI thread and waits for it, so the chunk is
        ' already appended by the time the worker goes on to update the counter.
        If TxtReceive.InvokeRequired Then
            Dim d As New SetTextCallback(AddressOf DisplayText)
            Me.Invoke(d, New Object() {comData})
            ' Me.Invoke -- 強制執行在創件所在線程上的代表(相當于我上面說的主線程)。
        Else
            ' This path clears when the count reaches the limit (>=) and restarts from 0, while
            ' UpdateDisplay2 clears only when the limit is passed. For example, with a limit of
            ' 100, a count of 95 and a 10-character chunk, nothing is cleared and the count
            ' becomes 105; the next chunk then clears the panes first.
            If mReceiveByte >= NumericUpDown_allmode_ClearReceive_Length.Value Then TxtReceive.Text = "" : mReceiveByte = 0 : TxtReceiveHex.Text = ""
            TxtReceive.Text = TxtReceive.Text + comData
        End If
    End Sub

    Private Sub DisplayText_2()
        Lbl_ReceiveByte.Text = mReceiveByte
    End Sub

    '清空窗體區塊
    Private Sub BtnClearReceive_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnClearReceive.Click
        ' The counter is reset together with the panes, so the next clear threshold is measured
        ' from this point.
        TxtReceive.Text = "" : TxtReceiveHex.Text = "" : mReceiveByte = 0 : Lbl_ReceiveByte.Text = mReceiveByte
    End Sub


    ''' <summary>
    ''' Lists every port name the system reports, one per line, below a heading line.
    ''' </summary>
    Private Sub Btn_refresh_comport_Click(sender As Object, e As EventArgs) Handles Btn_refresh_comport.Click
        Try
            Txt_PcHaveComPort.Clear()
            Txt_PcHaveComPort.Text = "Current ComPort" & vbCrLf
            For Each stringComPort As String In SerialPort.GetPortNames()
                Txt_PcHaveComPort.Text = Txt_PcHaveComPort.Text & stringComPort & vbCrLf
            Next
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Pressing the mouse button empties the box before Click refills it, so the list can be seen
    ''' to refresh.
    ''' </summary>
    Private Sub Btn_refresh_comport_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_refresh_comport.MouseDown
        Txt_PcHaveComPort.Clear()
    End Sub

#Region "Mitsubishi FX"

    ''' <summary>
    ''' Sets the shared Receive_kind and then calls the send tick handler once directly, for a
    ''' single read of D words. Receive_kind keeps this value after the call.
    ''' </summary>
    Private Sub Btn_FX_Read_D_Click(sender As Object, e As EventArgs) Handles Btn_FX_Read_DD.Click
        Try
            Receive_kind = "DWord"
            Timer_all_send_Tick(sender, e)
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub


    ''' <summary>
    ''' Rebuilds the D grid with 7 rows. Row 0 and the first two columns serve as labels.
    ''' </summary>
    Private Sub Btn_FXReadDD_ClearDgv_Click(sender As Object, e As EventArgs) Handles Btn_FXReadDD_ClearDgv.Click
        Try
            Dgv_FXReadDD.Rows.Clear()
            Dgv_FXReadDD.Enabled = True
            Dgv_FXReadDD.ReadOnly = True
            Dgv_FXReadDD.ClipboardCopyMode = DataGridViewClipboardCopyMode.Disable 'copy group off(可複製分整列複製和分格複製，整列的話就不要用下面這句，不然反白貼上會亂掉，要分格複製)
            ' The row and column counts are set after Rows.Clear, so the cells indexed below
            ' exist.
            Dgv_FXReadDD.RowCount = 7
            Dgv_FXReadDD.ColumnCount = DataGridColumn_show_DD
            Dgv_FXReadDD.RowHeadersWidth = set_RowHeadersWidth
            Dgv_FXReadDD.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            Dgv_FXReadDD.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
            Dgv_FXReadDD.TopLeftHeaderCell.Value = ""
            Dgv_FXReadDD.Rows(0).HeaderCell.Style.BackColor = Color.Aqua

            ' Freezing column 1 also freezes column 0 to its left, and freezing row 0 keeps the
            ' label row in view while scrolling.
            Dgv_FXReadDD.Columns(1).Frozen = True : Dgv_FXReadDD.Rows(0).Frozen = True

            ReadDDWord_time = 0 : Lbl_FXReadDRecordTimesCurrently.Text = "目前次數:　"
            ' The loop stops at DataGridColumn_show_DD - 3, so the last two columns keep their
            ' default header text, color and sort mode.
            For ii As Integer = 0 To DataGridColumn_show_DD - 3
                If ii >= 2 Then
                    ' Str puts a space before a positive number, so column 2 gets the padding
                    ' followed by " 1".
                    Dgv_FXReadDD.Columns(ii).HeaderText = "             " & Str(ii - 1)
                End If
                Dgv_FXReadDD.Columns(ii).SortMode = DataGridViewColumnSortMode.NotSortable 'False dopsort
                Dgv_FXReadDD(ii, 0).Style.BackColor = Color.Aqua
            Next
            Show_DD_DateTime()
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    Private Sub CheckBox_FXreadDD_Active_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_FXReadDD_Active.CheckedChanged
        ' All grids share Timer_all_send and Receive_kind. The last box checked decides what is
        ' read; unchecking a box hands polling to a box still checked, and the timer stops only
        ' when none is left.
        If CheckBox_FXReadDD_Active.Checked = True Then
            Receive_kind = "DWord"
            Timer_all_send.Enabled = True
        Else
            ResumeRemainingPolling()
        End If
    End Sub

    ''' <summary>
    ''' Same one-shot pattern as the D read, using the M bit kind.
    ''' </summary>
    Private Sub Btn_FX_Read_MM_Click(sender As Object, e As EventArgs) Handles Btn_FX_Read_MM.Click
        Try
            Receive_kind = "MBit"
            Timer_all_send_Tick(sender, e)
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Rebuilds the M grid with 70 rows. The address labels come from the address control's
    ''' handler, called after the grid has been sized.
    ''' </summary>
    Private Sub Btn_FXReadMM_ClearDgv_Click(sender As Object, e As EventArgs) Handles Btn_FXReadMM_ClearDgv.Click
        Try
            Dgv_FXReadMM.Rows.Clear()
            Dgv_FXReadMM.Enabled = True
            Dgv_FXReadMM.ReadOnly = True
            Dgv_FXReadMM.ClipboardCopyMode = DataGridViewClipboardCopyMode.Disable 'copy group off(可複製分整列複製和分格複製，整列的話就不要用下面這句，不然反白貼上會亂掉，要分格複製)
            Dgv_FXReadMM.RowCount = 70
            Dgv_FXReadMM.ColumnCount = DataGridColumn_show
            Dgv_FXReadMM.RowHeadersWidth = set_RowHeadersWidth
            Dgv_FXReadMM.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            Dgv_FXReadMM.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
            Dgv_FXReadMM.TopLeftHeaderCell.Value = ""
            Dgv_FXReadMM.Rows(0).HeaderCell.Style.BackColor = Color.Aqua

            Dgv_FXReadMM.Columns(1).Frozen = True : Dgv_FXReadMM.Rows(0).Frozen = True

            ReadMBit_time = 0 : Lbl_FXReadMMRecordTimesCurrently.Text = "目前次數:　"
            ' This must run after RowCount and ColumnCount are set, because it writes into cells
            ' of the new grid.
            NmrUD_FX_Address_MM_ValueChanged(sender, e)
            Show_MM_DateTime()
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same shared timer and Receive_kind as the other Active boxes.
    ''' </summary>
    Private Sub CheckBox_FXReadMM_Active_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_FXReadMM_Active.CheckedChanged
        If CheckBox_FXReadMM_Active.Checked = True Then
            Receive_kind = "MBit"
            Timer_all_send.Enabled = True
        Else
            ResumeRemainingPolling()
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the Y grid with 35 rows: row 0 for column labels, rows 1 to 32 for octal byte
    ''' ranges, and two rows left unlabeled.
    ''' </summary>
    Private Sub Btn_FXReadYY_ClearDgv_Click(sender As Object, e As EventArgs) Handles Btn_FXReadYY_ClearDgv.Click
        Try
            Dgv_FXReadYY.Rows.Clear()
            Dgv_FXReadYY.Enabled = True
            Dgv_FXReadYY.ReadOnly = True
            Dgv_FXReadYY.ClipboardCopyMode = DataGridViewClipboardCopyMode.Disable 'copy group off(可複製分整列複製和分格複製，整列的話就不要用下面這句，不然反白貼上會亂掉，要分格複製)
            Dgv_FXReadYY.RowCount = 35
            Dgv_FXReadYY.ColumnCount = DataGridColumn_show
            Dgv_FXReadYY.RowHeadersWidth = set_RowHeadersWidth
            Dgv_FXReadYY.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            Dgv_FXReadYY.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
            Dgv_FXReadYY.TopLeftHeaderCell.Value = ""
            Dgv_FXReadYY.Rows(0).HeaderCell.Style.BackColor = Color.Aqua

            Dgv_FXReadYY.Columns(1).Frozen = True : Dgv_FXReadYY.Rows(0).Frozen = True

            ReadYBit_time = 0 : Lbl_FXReadDRecordTimesCurrently.Text = "目前次數:　"
            Dim i_2, i3 As Integer
            ' Columns 0 and 1 get no header label, but they are still made unsortable and colored
            ' like the others.
            For ii As Integer = 0 To 9
                If ii >= 2 Then
                    Dgv_FXReadYY.Columns(ii).HeaderText = Str(ii - 1)
                    ' The address counts bytes of eight outputs, numbered in octal like the rows
                    ' below. With address 0, columns 2 to 9 show Y 7 down to Y 0, highest bit
                    ' first; with address 1, Y 17 down to Y 10.
                    Dgv_FXReadYY(ii, 0).Value = " Y  " & Convert.ToString(CInt(NmrUD_FX_Address_YY.Value) * 8 + 7 - (ii - 2), 8)
                End If
                Dgv_FXReadYY.Columns(ii).SortMode = DataGridViewColumnSortMode.NotSortable 'False dopsort
                Dgv_FXReadYY(ii, 0).Style.BackColor = Color.Aqua
            Next
            ' Row labels start at row 1 because row 0 holds the column labels.
            i_2 = 1
            ' The outer step of 10 follows the octal numbering, which skips 8 and 9. Rows
            ' therefore read Y 7~0, 17~10, up to 77~70, then 107~100, up to 377~370. Str adds a
            ' space, so the first row is "Y  07 ~  00".
            For ii As Integer = 0 To 30 Step 10
                For i3 = 0 To 7
                    Dgv_FXReadYY(1, i_2).Value = "Y " & Str(ii + i3) & "7 ~ " & Str(ii + i3) & "0"
                    i_2 = i_2 + 1
                Next
            Next
            Show_YY_DateTime()
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Same one-shot pattern as the D read, using the Y bit kind.
    ''' </summary>
    Private Sub Btn_FX_Read_YY_Click(sender As Object, e As EventArgs) Handles Btn_FX_Read_YY.Click
        Try
            Receive_kind = "YBit"
            Timer_all_send_Tick(sender, e)
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Uses the same shared timer and Receive_kind as the other Active boxes.
    ''' </summary>
    Private Sub CheckBox_FXReadYY_Active_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_FXReadYY_Active.CheckedChanged
        If CheckBox_FXReadYY_Active.Checked = True Then
            Receive_kind = "YBit"
            Timer_all_send.Enabled = True
        Else
            ResumeRemainingPolling()
        End If
    End Sub

    Private Sub NmrUD_FX_qty_YY_ValueChanged(sender As Object, e As EventArgs) Handles NmrUD_FX_qty_YY.ValueChanged
        ' Changing the quantity rebuilds the whole Y grid, which also resets ReadYBit_time.
        Btn_FXReadYY_ClearDgv_Click(sender, e)
    End Sub

    Private Sub Btn_FXReadXX_ClearDgv_Click(sender As Object, e As EventArgs) Handles Btn_FXReadXX_ClearDgv.Click
        Try
            ' The grid stays hidden while it is rebuilt and is shown again at the end. If an
            ' exception occurs before then, it stays hidden.
            Dgv_FXReadXX.Visible = False
            Dgv_FXReadXX.Rows.Clear()
            Dgv_FXReadXX.Enabled = True
            Dgv_FXReadXX.ReadOnly = True
            Dgv_FXReadXX.ClipboardCopyMode = DataGridViewClipboardCopyMode.Disable 'copy group off(可複製分整列複製和分格複製，整列的話就不要用下面這句，不然反白貼上會亂掉，要分格複製)
            Dgv_FXReadXX.RowCount = 35
            Dgv_FXReadXX.ColumnCount = DataGridColumn_show
            Dgv_FXReadXX.RowHeadersWidth = set_RowHeadersWidth
            Dgv_FXReadXX.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            Dgv_FXReadXX.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
            Dgv_FXReadXX.TopLeftHeaderCell.Value = ""
            Dgv_FXReadXX.Rows(0).HeaderCell.Style.BackColor = Color.Aqua

            Dgv_FXReadXX.Columns(1).Frozen = True : Dgv_FXReadXX.Rows(0).Frozen = True

            ReadXBit_time = 0 : Lbl_FXReadXXRecordTimesCurrently.Text = "目前次數:　"
            Dim i_2, i3 As Integer
            For ii As Integer = 0 To 9
                If ii >= 2 Then
                    Dgv_FXReadXX.Columns(ii).HeaderText = Str(ii - 1)
                    ' This uses the same octal scheme as the Y grid. For example, address 2 gives
                    ' 2 * 8 + 7 = 23, which is octal 27, so columns 2 to 9 show X 27 down to X 20.
                    Dgv_FXReadXX(ii, 0).Value = " X  " & Convert.ToString(CInt(NmrUD_FX_Address_XX.Value) * 8 + 7 - (ii - 2), 8)
                End If
                Dgv_FXReadXX.Columns(ii).SortMode = DataGridViewColumnSortMode.NotSortable 'False dopsort
                Dgv_FXReadXX(ii, 0).Style.BackColor = Color.Aqua
            Next
            i_2 = 1
            For ii As Integer = 0 To 30 Step 10
                For i3 = 0 To 7
                    ' The row labels repeat the Y layout: 32 octal byte ranges from X 7~0 to X
                    ' 377~370.
                    Dgv_FXReadXX(1, i_2).Value = "X " & Str(ii + i3) & "7 ~ " & Str(ii + i3) & "0"
                    i_2 = i_2 + 1
                Next
            Next
            Show_XX_DateTime()
            Dgv_FXReadXX.Visible = True
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    ''' <summary>
    ''' Same one-shot pattern as the D read, using the X bit kind.
    ''' </summary>
    Private Sub Btn_FX_Read_XX_Click(sender As Object, e As EventArgs) Handles Btn_FX_Read_XX.Click
        Try
            Receive_kind = "XBit"
            Timer_all_send_Tick(sender, e)
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Row 0 of column 0 is labeled "Time", and row 1 gets the current time in the culture's long
    ''' time format followed by the milliseconds.
    ''' </summary>
    Private Sub Show_XX_DateTime()
        Dgv_FXReadXX(0, 0).Value = " Time  "
        ' The three millisecond digits come from the same moment as the shown second.
        Dim stampTime As DateTime = Now()
        Dim stime As String = stampTime.ToString("fff")
        Dgv_FXReadXX(0, 1).Value = "'" & Format(stampTime, "T") & "." & stime
        ' Making the stamp cell current scrolls the grid back to the top.
        Dgv_FXReadXX.CurrentCell = Dgv_FXReadXX(0, 1) '移動到插入的行 ; 使不用手動捲軸
    End Sub

    ''' <summary>
    ''' Uses the same shared timer and Receive_kind as the other Active boxes.
    ''' </summary>
    Private Sub CheckBox_FXReadXX_Active_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_FXReadXX_Active.CheckedChanged
        If CheckBox_FXReadXX_Active.Checked = True Then
            Receive_kind = "XBit"
            Timer_all_send.Enabled = True
        Else
            ResumeRemainingPolling()
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the grid for M bits from 8000 up with 70 rows: rows 1 to 64 are labeled, and the
    ''' last five are left blank.
    ''' </summary>
    Private Sub Btn_FXReadSM_ClearDgv_Click(sender As Object, e As EventArgs) Handles Btn_FXReadSM_ClearDgv.Click
        Try
            Dgv_FXReadSM.Rows.Clear()
            Dgv_FXReadSM.Enabled = True
            Dgv_FXReadSM.ReadOnly = True
            Dgv_FXReadSM.ClipboardCopyMode = DataGridViewClipboardCopyMode.Disable 'copy group off(可複製分整列複製和分格複製，整列的話就不要用下面這句，不然反白貼上會亂掉，要分格複製)
            Dgv_FXReadSM.RowCount = 70
            Dgv_FXReadSM.ColumnCount = DataGridColumn_show
            Dgv_FXReadSM.RowHeadersWidth = set_RowHeadersWidth
            Dgv_FXReadSM.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            Dgv_FXReadSM.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
            Dgv_FXReadSM.TopLeftHeaderCell.Value = ""
            Dgv_FXReadSM.Rows(0).HeaderCell.Style.BackColor = Color.Aqua

            Dgv_FXReadSM.Columns(1).Frozen = True : Dgv_FXReadSM.Rows(0).Frozen = True

            ReadSMBit_time = 0 : Lbl_FXReadsMRecordTimesCurrently.Text = "目前次數:　"
            ' In the label expression, + binds tighter than &, so the address is computed as a
            ' number before it is joined to " M  ".
            For ii As Integer = 0 To 9
                If ii >= 2 Then
                    Dgv_FXReadSM.Columns(ii).HeaderText = Str(ii - 1)
                    ' The address counts bytes of eight bits. With address 0, columns 2 to 9
                    ' show M 8007 down to M 8000; with address 1, M 8015 down to M 8008.
                    Dgv_FXReadSM(ii, 0).Value = " M  " & 8000 + NmrUD_FX_Address_SM.Value * 8 + 7 - (ii - 2)
                End If
                Dgv_FXReadSM.Columns(ii).SortMode = DataGridViewColumnSortMode.NotSortable 'False dopsort
                Dgv_FXReadSM(ii, 0).Style.BackColor = Color.Aqua
            Next
            For ii As Integer = 1 To 64
                ' Each row covers eight bits, highest first. For example, row 1 gives "M  8007 ~
                ' 8000", and row 64 gives 64 * 8 - 1 + 8000 = 8511, so it reads M 8511 ~ 8504.
                Dgv_FXReadSM(1, ii).Value = "M " & Str(ii * 8 - 1 + 8000) & " ~ " & Str(ii * 8 - 8 + 8000)
            Next
            Show_SM_DateTime()
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

#End Region

End Class
