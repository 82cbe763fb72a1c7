' Builds and refreshes the read-out grids for the timer (T), counter (C) and M ranges, and starts
' reads of the SM, T and C tables. Each read button and Active box writes the shared Receive_kind
' field before the send timer runs, so that field decides which table the next send serves. A read
' button calls Timer_all_send_Tick directly for one immediate send and leaves the timer as it is.
' A checked box turns on the periodic timer instead. The Show_*_DateTime helpers write a
' millisecond timestamp into column 0 of each grid, and changing tabs stops every kind of polling.
Partial Public Class Form_08_MitsubishiFX
    Inherits System.Windows.Forms.Form

#Region "讀取Cbit"
    ''' <summary>
    ''' Receive_kind has to be set before the tick handler runs, because the tick reads it to choose
    ''' what to send; this handler never changes Timer_all_send.Enabled. Any exception from the
    ''' send, including one from the tick itself, ends up in the error box.
    ''' </summary>
    Private Sub Btn_FX_Read_SM_Click(sender As Object, e As EventArgs) Handles Btn_FX_Read_SM.Click
        Try
            Receive_kind = "SMBit"
            Timer_all_send_Tick(sender, e)
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub CheckBox_FXReadSM_Active_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_FXReadSM_Active.CheckedChanged
        If CheckBox_FXReadSM_Active.Checked = True Then
            Receive_kind = "SMBit"
            ' All tables share one send timer and one Receive_kind. Checking another box switches
            ' which kind is polled; unchecking a box hands polling to a box still checked.
            Timer_all_send.Enabled = True
        Else
            ' The event fires only on a real change, so unchecking an already unchecked box does
            ' nothing here.
            ResumeRemainingPolling()
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds the T grid from scratch. Row 0 is the frozen aqua header row, column 0 holds the
    ''' timestamp, column 1 the contact name and column 2 its state. The read counter and its label
    ''' are reset as well.
    ''' </summary>
    Private Sub Btn_FXReadTT_ClearDgv_Click(sender As Object, e As EventArgs) Handles Btn_FXReadTT_ClearDgv.Click
        Try
            Dim i As Integer

            Dgv_FXReadTT.Rows.Clear()
            Dgv_FXReadTT.Enabled = True
            Dgv_FXReadTT.ReadOnly = True
            Dgv_FXReadTT.ClipboardCopyMode = DataGridViewClipboardCopyMode.Disable
            ' Row 0 is the header and rows 1 to 512 each hold one of T 0 to T 511, so rows 513 and
            ' 514 stay blank.
            Dgv_FXReadTT.RowCount = 515
            Dgv_FXReadTT.ColumnCount = 3
            Dgv_FXReadTT.RowHeadersWidth = set_RowHeadersWidth
            Dgv_FXReadTT.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            Dgv_FXReadTT.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
            Dgv_FXReadTT.TopLeftHeaderCell.Value = ""
            Dgv_FXReadTT.Rows(0).HeaderCell.Style.BackColor = Color.Aqua
            Dgv_FXReadTT.Columns(1).Frozen = True
            Dgv_FXReadTT.Rows(0).Frozen = True

            ' Zeroing the counter here keeps the count and the label in step with the emptied
            ' grid.
            ReadTBit_time = 0
            Lbl_FXReadTTRecordTimesCurrently.Text = "目前次數:　"

            For i = 0 To 2
                Dgv_FXReadTT.Columns(i).SortMode = DataGridViewColumnSortMode.NotSortable
                Dgv_FXReadTT.Item(i, 0).Style.BackColor = Color.Aqua
            Next
            For i = 0 To 511
                ' Str pads a positive number with a leading space, so the labels read "T  0", "T
                ' 1" and so on. Every contact starts as "OFF" on silver until a read fills it in.
                Dgv_FXReadTT.Item(1, i + 1).Value = "T " & Str(i)
                Dgv_FXReadTT.Item(2, i + 1).Value = "OFF"
                Dgv_FXReadTT.Item(2, i + 1).Style.BackColor = Color.Silver
            Next

            ' This is called last because it writes the header "Time" and the first stamp into
            ' column 0 of rows 0 and 1, which exist only after RowCount is set.
            Call Show_TT_DateTime()

        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds the C grid. Each of rows 1 to 32 stands for one block of eight counters, and
    ''' columns 2 to 9 hold the single contacts of the block picked by the spinner.
    ''' </summary>
    Private Sub Btn_FXReadCC_ClearDgv_Click(sender As Object, e As EventArgs) Handles Btn_FXReadCC_ClearDgv.Click
        Try
            Dim i As Integer
            Dgv_FXReadCC.Rows.Clear()
            Dgv_FXReadCC.Enabled = True
            Dgv_FXReadCC.ReadOnly = True
            Dgv_FXReadCC.ClipboardCopyMode = DataGridViewClipboardCopyMode.Disable
            Dgv_FXReadCC.RowCount = 35
            ' The loop below addresses columns 0 to 9, so DataGridColumn_show must be at least 10
            ' or Columns(i) throws and the error box appears.
            Dgv_FXReadCC.ColumnCount = DataGridColumn_show
            Dgv_FXReadCC.RowHeadersWidth = set_RowHeadersWidth
            Dgv_FXReadCC.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            Dgv_FXReadCC.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
            Dgv_FXReadCC.TopLeftHeaderCell.Value = ""
            Dgv_FXReadCC.Rows(0).HeaderCell.Style.BackColor = Color.Aqua
            Dgv_FXReadCC.Columns(1).Frozen = True
            Dgv_FXReadCC.Rows(0).Frozen = True

            ReadCBit_time = 0
            Lbl_FXReadCCRecordTimesCurrently.Text = "目前次數:　"

            For i = 0 To 9
                If i >= 2 Then
                    Dgv_FXReadCC.Columns(i).HeaderText = Str(i - 1)
                    ' Labels run downward from left to right. The spinner counts bytes of eight
                    ' contacts: with 0, columns 2 to 9 read C 7 down to C 0, and with 1, C 15 down
                    ' to C 8. The spinner value is a Decimal, so the label is built from a Decimal
                    ' result.
                    Dgv_FXReadCC.Item(i, 0).Value = " C  " & (NmrUD_FX_Address_CC.Value * 8 + 7 - (i - 2))
                End If
                Dgv_FXReadCC.Columns(i).SortMode = DataGridViewColumnSortMode.NotSortable
                Dgv_FXReadCC.Item(i, 0).Style.BackColor = Color.Aqua
            Next
            Dim j As Integer
            j = 1
            ' Row i+1 covers counters i*8 to i*8+7, written high to low. For example, i=0 gives "C
            ' 7 ~  0" and i=31 gives "C  255 ~  248", which leaves rows 33 and 34 blank.
            For i = 0 To 31
                Dgv_FXReadCC.Item(1, i + 1).Value = "C " & Str(i * 8 + 7) & " ~ " & Str(i * 8)
                j += 1
            Next

            Call Show_CC_DateTime()

        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' This works the same way as the SM button, but for the T table.
    ''' </summary>
    Private Sub Btn_FX_Read_TT_Click(sender As Object, e As EventArgs) Handles Btn_FX_Read_TT.Click
        Try
            Receive_kind = "TBit"
            Timer_all_send_Tick(sender, e)
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub Btn_FX_Read_CC_Click(sender As Object, e As EventArgs) Handles Btn_FX_Read_CC.Click
        Try
            Receive_kind = "CBit"
            Timer_all_send_Tick(sender, e)
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub CheckBox_FXReadTT_Active_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_FXReadTT_Active.CheckedChanged
        If CheckBox_FXReadTT_Active.Checked = True Then
            Receive_kind = "TBit"
            Timer_all_send.Enabled = True
        Else
            ResumeRemainingPolling()
        End If
    End Sub
    Private Sub CheckBox_FXReadCC_Active_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_FXReadCC_Active.CheckedChanged
        If CheckBox_FXReadCC_Active.Checked = True Then
            Receive_kind = "CBit"
            Timer_all_send.Enabled = True
        Else
            ResumeRemainingPolling()
        End If
    End Sub
#End Region '讀取Cbit

#Region "讀取MM暫存器"
    ''' <summary>
    ''' Relabels the M grid whenever the spinner moves. The spinner value is rounded down to a whole
    ''' block of eight, and the header row and the 64 row labels are built from that block.
    ''' </summary>
    Private Sub NmrUD_FX_Address_MM_ValueChanged(sender As Object, e As EventArgs) Handles NmrUD_FX_Address_MM.ValueChanged
        Dim j As Integer
        Dim k As Integer
        Dim seed1 As Integer
        ' With \ the number is divided and rounded down. For example, a spinner value of 10 gives
        ' k=1, so columns 2 to 9 read M 15 down to M 8.
        k = NmrUD_FX_Address_MM.Value \ 8
        For j = 0 To 9
            If j >= 2 Then
                Dgv_FXReadMM.Columns(j).HeaderText = Str(j - 1)
                Dgv_FXReadMM.Item(j, 0).Value = " M  " & (k * 8 + 7 - j + 2)
            End If
            Dgv_FXReadMM.Columns(j).SortMode = DataGridViewColumnSortMode.NotSortable
            Dgv_FXReadMM.Item(j, 0).Style.BackColor = Color.Aqua
        Next
        k = NmrUD_FX_Address_MM.Value \ 8
        ' Row seed1 starts at block k+seed1-1. With k=1, row 1 has j=16 and reads "M  15 ~  8",
        ' and row 64 reads "M  519 ~  512".
        For seed1 = 1 To 64
            j = (k + seed1) * 8
            Dgv_FXReadMM.Item(1, seed1).Value = "M " & Str(j - 1) & " ~ " & Str(j - 8)
        Next
    End Sub

#End Region '讀取MM暫存器

#Region "顯示日時"
    ''' <summary>
    ''' Each Show_*_DateTime helper calls Now() once and builds both parts from that one value. The
    ''' text starts with an apostrophe, then the culture's long time pattern, a dot and three
    ''' millisecond digits, for example "'9:05:03 AM.042".
    ''' </summary>
    Private Sub Show_YY_DateTime()
        Dim milliseconds As String
        Dgv_FXReadYY.Item(0, 0).Value = " Time  "
        Dim stampTime As DateTime = Now()
        ' The suffix is the milliseconds of the same moment as the seconds shown.
        milliseconds = stampTime.ToString("fff")
        Dgv_FXReadYY.Item(0, 1).Value = "'" & Format(stampTime, "T") & "." & milliseconds
        ' Making the stamp cell the current cell scrolls the grid so that this cell can be seen.
        Dgv_FXReadYY.CurrentCell = Dgv_FXReadYY.Item(0, 1)
    End Sub
    Private Sub Show_MM_DateTime()
        Dim milliseconds As String
        Dgv_FXReadMM.Item(0, 0).Value = " Time  "
        Dim stampTime As DateTime = Now()
        milliseconds = stampTime.ToString("fff")
        Dgv_FXReadMM.Item(0, 1).Value = "'" & Format(stampTime, "T") & "." & milliseconds
        Dgv_FXReadMM.CurrentCell = Dgv_FXReadMM.Item(0, 1)
    End Sub
    ''' <summary>
    ''' Besides the stamp, this rewrites the four format labels in column 1, rows 1 to 4, every time
    ''' it is called.
    ''' </summary>
    Private Sub Show_DD_DateTime()
        Dim milliseconds As String
        Dgv_FXReadDD.Item(1, 1).Value = " HEX 1 word "
        Dgv_FXReadDD.Item(1, 2).Value = " DEC 1 word "
        Dgv_FXReadDD.Item(1, 3).Value = " HEX 2 word "
        Dgv_FXReadDD.Item(1, 4).Value = " DEC 2 word "
        Dgv_FXReadDD.Item(0, 0).Value = " Time  "
        Dim stampTime As DateTime = Now()
        milliseconds = stampTime.ToString("fff")
        Dgv_FXReadDD.Item(0, 1).Value = "'" & Format(stampTime, "T") & "." & milliseconds
        Dgv_FXReadDD.CurrentCell = Dgv_FXReadDD.Item(0, 1)
    End Sub
    ''' <summary>
    ''' The stamp goes on the row for the chosen address, one below the header. For example, spinner
    ''' 5 writes row 6, so the spinner's range must fit inside the grid's rows or Item throws.
    ''' </summary>
    Private Sub Show_TEV_DateTime()
        Dim milliseconds As String
        Dim add3 As Integer
        Dgv_FXReadTEV.Item(0, 0).Value = " Time  "
        Dim stampTime As DateTime = Now()
        milliseconds = stampTime.ToString("fff")
        add3 = CInt(NmrUD_FX_Address_TEV.Value)
        Dgv_FXReadTEV.Item(0, add3 + 1).Value = "'" & Format(stampTime, "T") & "." & milliseconds
        Dgv_FXReadTEV.CurrentCell = Dgv_FXReadTEV.Item(0, add3 + 1)
    End Sub
    Private Sub Show_CEV_DateTime()
        Dim milliseconds As String
        Dim add3 As Integer
        Dgv_FXReadCEV.Item(0, 0).Value = " Time  "
        Dim stampTime As DateTime = Now()
        milliseconds = stampTime.ToString("fff")
        add3 = CInt(NmrUD_FX_Address_CEV.Value)
        Dgv_FXReadCEV.Item(0, add3 + 1).Value = "'" & Format(stampTime, "T") & "." & milliseconds
        Dgv_FXReadCEV.CurrentCell = Dgv_FXReadCEV.Item(0, add3 + 1)
    End Sub
    ''' <summary>
    ''' The addresses here start at 200, so spinner 200 maps to row 1 and spinner 215 to row 16.
    ''' </summary>
    Private Sub Show_CCEV_DateTime()
        Dim milliseconds As String
        Dim add3 As Integer
        Dgv_FXReadCCEV.Item(0, 0).Value = " Time  "
        Dim stampTime As DateTime = Now()
        milliseconds = stampTime.ToString("fff")
        add3 = CInt(NmrUD_FX_Address_CCEV.Value)
        Dgv_FXReadCCEV.Item(0, add3 - 200 + 1).Value = "'" & Format(stampTime, "T") & "." & milliseconds
        Dgv_FXReadCCEV.CurrentCell = Dgv_FXReadCCEV.Item(0, add3 - 200 + 1)
    End Sub
    ''' <summary>
    ''' Special D addresses start at 8000. The offset is taken from the Decimal before CInt, so
    ''' spinner 8003 writes row 4.
    ''' </summary>
    Private Sub Show_SpecialD_DateTime()
        Dim milliseconds As String
        Dim add3 As Integer
        Dgv_FXReadSpecialD.Item(0, 0).Value = " Time  "
        Dim stampTime As DateTime = Now()
        milliseconds = stampTime.ToString("fff")
        add3 = CInt(NmrUD_FX_Address_SpecialD.Value - 8000)
        Dgv_FXReadSpecialD.Item(0, add3 + 1).Value = "'" & Format(stampTime, "T") & "." & milliseconds
        Dgv_FXReadSpecialD.CurrentCell = Dgv_FXReadSpecialD.Item(0, add3 + 1)
    End Sub
    Private Sub Show_SM_DateTime()
        Dim milliseconds As String
        Dgv_FXReadSM.Item(0, 0).Value = " Time  "
        Dim stampTime As DateTime = Now()
        milliseconds = stampTime.ToString("fff")
        Dgv_FXReadSM.Item(0, 1).Value = "'" & Format(stampTime, "T") & "." & milliseconds
        Dgv_FXReadSM.CurrentCell = Dgv_FXReadSM.Item(0, 1)
    End Sub
    Private Sub Show_TT_DateTime()
        Dim milliseconds As String
        Dgv_FXReadTT.Item(0, 0).Value = " Time  "
        Dim stampTime As DateTime = Now()
        milliseconds = stampTime.ToString("fff")
        Dgv_FXReadTT.Item(0, 1).Value = "'" & Format(stampTime, "T") & "." & milliseconds
        Dgv_FXReadTT.CurrentCell = Dgv_FXReadTT.Item(0, 1)
    End Sub
    Private Sub Show_CC_DateTime()
        Dim milliseconds As String
        Dgv_FXReadCC.Item(0, 0).Value = " Time  "
        Dim stampTime As DateTime = Now()
        milliseconds = stampTime.ToString("fff")
        Dgv_FXReadCC.Item(0, 1).Value = "'" & Format(stampTime, "T") & "." & milliseconds
        Dgv_FXReadCC.CurrentCell = Dgv_FXReadCC.Item(0, 1)
    End Sub

#End Region '顯示日時

    ''' <summary>
    ''' Turning a tab stops polling for all nine tables. Each uncheck that really changes a box
    ''' raises its CheckedChanged handler first.
    ''' </summary>
    Private Sub TabControl_FX_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged
        CheckBox_FXReadYY_Active.Checked = False
        CheckBox_FXReadXX_Active.Checked = False
        CheckBox_FXReadTT_Active.Checked = False
        CheckBox_FXReadMM_Active.Checked = False
        CheckBox_FXReadCC_Active.Checked = False
        CheckBox_FXReadSM_Active.Checked = False
        CheckBox_FXReadTEV_Active.Checked = False
        CheckBox_FXReadCEV_Active.Checked = False
        CheckBox_FXReadDD_Active.Checked = False
        ' Both timers are turned off only after all the unchecks, so they end up off no matter
        ' what the unchecked-box handlers turned back on on the way.
        Timer_all_send.Enabled = False
        Timer_all_Receive.Enabled = False
    End Sub

End Class
