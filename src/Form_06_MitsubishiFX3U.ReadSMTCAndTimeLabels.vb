' Builds and resets three read-only grids: one for the 512 special M bits from 8000 to 8511, one
' for timers T0 to T511 and one for counters C0 to C255. The buttons and checkboxes here start
' reads by setting the shared Receive_kind and then calling Timer_all_send_Tick once or enabling
' Timer_all_send, so a button press and a periodic tick take the same path. A clear handler must
' build its grid before its Show_*_DateTime helper writes to cell (1, 0). The Show_* helpers stamp
' a grid's header cell with the wall-clock time plus the last three digits of the tick counter.
' Switching tabs stops all polling.
Partial Public Class Form_06_MitsubishiFX3U
    Inherits System.Windows.Forms.Form

    Private Sub Btn_FXReadSM_ClearDgv_Click(sender As Object, e As EventArgs) Handles Btn_FX3UReadSM_ClearDgv.Click
        Try
            ' Rows are cleared before RowCount is set, so old bit values and colours never survive
            ' a reset. That leaves row 0 for headers, rows 1 to 64 for the 64 bytes, and two spare
            ' rows.
            Dgv_FX3UReadSM.Rows.Clear()
            Dgv_FX3UReadSM.Enabled = True
            Dgv_FX3UReadSM.ReadOnly = True
            Dgv_FX3UReadSM.ClipboardCopyMode = DataGridViewClipboardCopyMode.Disable
            Dgv_FX3UReadSM.RowCount = 67
            ' Columns 0 to 9 are indexed below, so DataGridColumn_show must be at least 10. A
            ' smaller value throws, and the Catch reports it, leaving the grid partly built.
            Dgv_FX3UReadSM.ColumnCount = DataGridColumn_show
            Dgv_FX3UReadSM.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            Dgv_FX3UReadSM.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
            Dgv_FX3UReadSM.TopLeftHeaderCell.Value = ""
            Dgv_FX3UReadSM.Rows(0).HeaderCell.Style.BackColor = Color.Aqua
            ' Freezing column 1 also freezes column 0 to its left, so the byte labels stay visible
            ' when scrolling sideways. Freezing row 0 keeps the bit headers visible when scrolling
            ' down.
            Dgv_FX3UReadSM.Columns(1).Frozen = True
            Dgv_FX3UReadSM.Rows(0).Frozen = True
            ReadSMBit_time = 0

            For i As Integer = 0 To 9
                If i >= 2 Then
                    ' Column j (2 to 9) is labelled with bit 8007 - (j - 2). The columns read
                    ' M8007 down to M8000 from left to right, whatever the address.
                    Dgv_FX3UReadSM(i, 0).Value = " M  " & (8007 - (i - 2))
                End If

                ' Sorting is turned off because a sort would move header row 0 away from the top
                ' and split the labels from their bits.
                Dgv_FX3UReadSM.Columns(i).SortMode = DataGridViewColumnSortMode.NotSortable
                Dgv_FX3UReadSM(i, 0).Style.BackColor = Color.Aqua
            Next

            Dgv_FX3UReadSM(1, 0).Value = " M  "
            For i As Integer = 1 To 64
                ' Row i spans bits 8000 + 8i - 1 down to 8000 + 8i - 8, so row 1 is "M 8007 ~
                ' 8000" and row 64 is "M 8511 ~ 8504". These labels ignore the address, like the
                ' column headers above.
                Dgv_FX3UReadSM(1, i).Value = "M " & Str(i * 8 - 1 + 8000) & " ~ " & Str(i * 8 - 8 + 8000)
            Next

            ' Only the 64 × 8 data cells start silver, one cell per bit.
            For j As Integer = 2 To 9
                For i As Integer = 1 To 64
                    Dgv_FX3UReadSM(j, i).Style.BackColor = Color.Silver
                Next
            Next

            ' This overwrites the " M  " label set in cell (1, 0) above with the timestamp, so
            ' that cell ends up showing the time of the reset.
            Show_SM_DateTime()
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Sets Receive_kind before the call so that the tick handler, which is also used for other
    ''' read kinds, handles the SM grid on this single read.
    ''' </summary>
    Private Sub Btn_FX_Read_SM_Click(sender As Object, e As EventArgs) Handles Btn_FX3UReadSM.Click
        Try
            Receive_kind = "SMBit"
            Timer_all_send_Tick(sender, e)
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' All checkboxes share one timer. Checking a box sets Receive_kind, so the box checked last
    ''' decides what is polled. Unchecking any box stops the timer for every read kind.
    ''' </summary>
    Private Sub CheckBox_FXReadSM_Active_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_FX3UReadSM_Active.CheckedChanged
        If CheckBox_FX3UReadSM_Active.Checked = True Then
            Receive_kind = "SMBit"
            Timer_all_send.Enabled = True
        Else
            Timer_all_send.Enabled = False
        End If
    End Sub

    Private Sub Btn_FXReadTT_ClearDgv_Click(sender As Object, e As EventArgs) Handles Btn_FX3UReadTbit_ClearDgv.Click
        Try
            ' The grid is hidden while its 515 rows are filled, so it is not redrawn cell by cell.
            ' It is shown again at the end of the Try.
            Dgv_FX3UReadTbit.Visible = False
            Dgv_FX3UReadTbit.Rows.Clear()
            Dgv_FX3UReadTbit.Enabled = True
            Dgv_FX3UReadTbit.ReadOnly = True
            Dgv_FX3UReadTbit.ClipboardCopyMode = DataGridViewClipboardCopyMode.Disable
            ' Row 0 holds the headers and row i + 1 holds timer i. This covers T0 to T511 in rows
            ' 1 to 512, with two rows spare.
            Dgv_FX3UReadTbit.RowCount = 515
            Dgv_FX3UReadTbit.ColumnCount = 5
            Dgv_FX3UReadTbit.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            Dgv_FX3UReadTbit.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
            Dgv_FX3UReadTbit.TopLeftHeaderCell.Value = ""
            Dgv_FX3UReadTbit.Rows(0).HeaderCell.Style.BackColor = Color.Aqua
            Dgv_FX3UReadTbit.Columns(1).Frozen = True
            Dgv_FX3UReadTbit.Rows(0).Frozen = True
            ReadTBit_time = 0

            For i As Integer = 0 To 3
                Dgv_FX3UReadTbit.Columns(i).SortMode = DataGridViewColumnSortMode.NotSortable
                Dgv_FX3UReadTbit(i, 0).Style.BackColor = Color.Aqua
            Next

            Dgv_FX3UReadTbit(1, 0).Value = "  Timer   "
            Dgv_FX3UReadTbit(2, 0).Value = "  On / Off  "
            Dgv_FX3UReadTbit(3, 0).Value = " Counting "

            For i As Integer = 0 To 511
                ' Str adds a leading space for non-negative numbers, so timer 5 is labelled "T  5"
                ' with two spaces.
                Dgv_FX3UReadTbit(1, i + 1).Value = "T " & Str(i)
                Dgv_FX3UReadTbit(2, i + 1).Value = "OFF"
                Dgv_FX3UReadTbit(2, i + 1).Style.BackColor = Color.Silver
                Dgv_FX3UReadTbit(3, i + 1).Value = "OFF"
                Dgv_FX3UReadTbit(3, i + 1).Style.BackColor = Color.Silver
            Next

            Show_TT_DateTime()
            Dgv_FX3UReadTbit.Visible = True
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Btn_FXReadCC_ClearDgv_Click(sender As Object, e As EventArgs) Handles Btn_FX3UReadCbit_ClearDgv.Click
        Try
            Dgv_FX3UReadCbit.Rows.Clear()
            Dgv_FX3UReadCbit.Enabled = True
            Dgv_FX3UReadCbit.ReadOnly = True
            Dgv_FX3UReadCbit.ClipboardCopyMode = DataGridViewClipboardCopyMode.Disable
            ' Laid out like the timer grid: row 0 holds the headers, rows 1 to 256 hold counters
            ' C0 to C255, and two rows are spare.
            Dgv_FX3UReadCbit.RowCount = 259
            Dgv_FX3UReadCbit.ColumnCount = 5
            Dgv_FX3UReadCbit.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            Dgv_FX3UReadCbit.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
            Dgv_FX3UReadCbit.TopLeftHeaderCell.Value = ""
            Dgv_FX3UReadCbit.Rows(0).HeaderCell.Style.BackColor = Color.Aqua
            Dgv_FX3UReadCbit.Columns(1).Frozen = True
            Dgv_FX3UReadCbit.Rows(0).Frozen = True
            ReadCBit_time = 0

            For i As Integer = 0 To 3
                Dgv_FX3UReadCbit.Columns(i).SortMode = DataGridViewColumnSortMode.NotSortable
                Dgv_FX3UReadCbit(i, 0).Style.BackColor = Color.Aqua
            Next

            Dgv_FX3UReadCbit(1, 0).Value = " Counter  "
            Dgv_FX3UReadCbit(2, 0).Value = " On / Off "
            Dgv_FX3UReadCbit(3, 0).Value = " Counting "

            For i As Integer = 0 To 255
                Dgv_FX3UReadCbit(1, i + 1).Value = "C " & Str(i)
                Dgv_FX3UReadCbit(2, i + 1).Value = "OFF"
                Dgv_FX3UReadCbit(2, i + 1).Style.BackColor = Color.Silver
                Dgv_FX3UReadCbit(3, i + 1).Value = "OFF"
                Dgv_FX3UReadCbit(3, i + 1).Style.BackColor = Color.Silver
            Next

            Show_CC_DateTime()
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Btn_FX_Read_TT_Click(sender As Object, e As EventArgs) Handles Btn_FX3UReadTbit.Click
        Try
            Receive_kind = "T Coil"
            Timer_all_send_Tick(sender, e)
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Btn_FX_Read_CC_Click(sender As Object, e As EventArgs) Handles Btn_FX3UReadCbit.Click
        Try
            Receive_kind = "C Coil"
            Timer_all_send_Tick(sender, e)
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub CheckBox_FXReadTT_Active_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_FX3UReadTbit_Active.CheckedChanged
        If CheckBox_FX3UReadTbit_Active.Checked = True Then
            Receive_kind = "T Coil"
            Timer_all_send.Enabled = True
        Else
            Timer_all_send.Enabled = False
        End If
    End Sub

    Private Sub CheckBox_FXReadCC_Active_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_FX3UReadCbit_Active.CheckedChanged
        If CheckBox_FX3UReadCbit_Active.Checked = True Then
            Receive_kind = "C Coil"
            Timer_all_send.Enabled = True
        Else
            Timer_all_send.Enabled = False
        End If
    End Sub

    Private Sub NmrUD_FX_Address_MM_ValueChanged(sender As Object, e As EventArgs) Handles NmrUD_FX3UReadM_Address.ValueChanged
        Dim ii As Integer
        Dim Start_Byte As Integer
        ' Integer division rounds the address down to the start of its byte. For example, address
        ' 100 gives Start_Byte 12, the byte that holds M96 to M103.
        Start_Byte = CInt(Convert.ToInt64(NmrUD_FX3UReadM_Address.Value) \ 8)

        Dgv_FX3UReadM(1, 0).Value = "    M    "
        For i As Integer = 0 To 9
            If i >= 2 Then
                ' The & operator binds more loosely than + and -, so the number is computed first.
                ' With Start_Byte 12 and i = 2, this gives 96 + 7 - 2 + 2 = 103, so the columns
                ' read M103 down to M96.
                Dgv_FX3UReadM(i, 0).Value = " M  " & (Start_Byte * 8) + 7 - i + 2
            End If
            Dgv_FX3UReadM.Columns(i).SortMode = DataGridViewColumnSortMode.NotSortable
            Dgv_FX3UReadM(i, 0).Style.BackColor = Color.Aqua
        Next

        Start_Byte = CInt(Convert.ToInt64(NmrUD_FX3UReadM_Address.Value) \ 8)
        For i As Integer = 1 To 64
            ' Row i covers byte Start_Byte + i - 1. With Start_Byte 12, row 1 gives ii = 104 and
            ' is labelled "M  103 ~  96", which matches the column headers. The handler has no
            ' Try, so Dgv_FX3UReadM must already have at least 10 columns and 65 rows.
            ii = (Start_Byte + i) * 8
            Dgv_FX3UReadM(1, i).Value = "M " & Str(ii - 1) & " ~ " & Str(ii - 8)
        Next
    End Sub

    Private Sub TabControl_FX_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged
        ' Unchecking each auto-read box runs its CheckedChanged handler. Both timers are then
        ' disabled outright, so no grid keeps polling after the tab changes.
        CheckBox_FX3UReadY_Active.Checked = False
        CheckBox_FX3UReadX_Active.Checked = False
        CheckBox_FX3UReadTbit_Active.Checked = False
        CheckBox_FX3UReadM_Active.Checked = False
        CheckBox_FX3UReadCbit_Active.Checked = False
        CheckBox_FX3UReadSM_Active.Checked = False
        CheckBox_FX3UReadTEV_Active.Checked = False
        CheckBox_FX3UReadCEV_Active.Checked = False
        CheckBox_FX3UReadCCEV_Active.Checked = False
        CheckBox_FX3UReadD_Active.Checked = False
        CheckBox_FX3UReadSD_Active.Checked = False
        CheckBox_FX3UReadRWord_Active.Checked = False

        Timer_all_send.Enabled = False
        Timer_all_Receive.Enabled = False
    End Sub

    Private Sub Show_YY_DateTime()
        Dim tt As String

        ' TickCount is the system's millisecond counter, converted here to text. Its last three
        ' digits act as a millisecond suffix; for example, 123456789 gives ".789". These digits
        ' are not aligned to the second shown by Now. A count of fewer than three digits makes
        ' Substring throw.
        tt = My.Computer.Clock.TickCount
        tt = tt.Substring(Len(tt) - 3, 3)
        ' Format "T" is the culture's long time pattern, so the cell reads, for example,
        ' "'14:05:09.789". The text is prefixed with an apostrophe.
        Dgv_FX3UReadY(1, 0).Value = "'" & Format(Now, "T") & "." & tt
        ' Making the header cell current scrolls the grid back to its top-left corner, so the new
        ' timestamp is visible.
        Dgv_FX3UReadY.CurrentCell = Dgv_FX3UReadY(1, 0)
    End Sub

    Private Sub Show_MM_DateTime()
        Dim tt As String
        tt = My.Computer.Clock.TickCount
        tt = tt.Substring(Len(tt) - 3, 3)
        Dgv_FX3UReadM(1, 0).Value = "'" & Format(Now, "T") & "." & tt
        Dgv_FX3UReadM.CurrentCell = Dgv_FX3UReadM(1, 0)
    End Sub

    Private Sub Show_DD_DateTime()
        Dim tt As String
        tt = My.Computer.Clock.TickCount
        tt = tt.Substring(Len(tt) - 3, 3)
        Dgv_FX3UReadD(1, 0).Value = "'" & Format(Now, "T") & "." & tt
        Dgv_FX3UReadD.CurrentCell = Dgv_FX3UReadD(1, 0)
    End Sub

    Private Sub Show_RWord_DateTime()
        Dim tt As String
        Dim ReadWord As Integer

        tt = My.Computer.Clock.TickCount
        tt = tt.Substring(Len(tt) - 3, 3)
        ReadWord = Convert.ToInt32(NmrUD_FX3U_Address_RWord.Value)
        Dgv_FX3UReadRWord(1, 0).Value = "'" & Format(Now, "T") & "." & tt
        Dgv_FX3UReadRWord.CurrentCell = Dgv_FX3UReadRWord(1, 0)
    End Sub

    Private Sub Show_TEV_DateTime()
        Dim tt As String
        Dim ReadWord As Integer

        tt = My.Computer.Clock.TickCount
        tt = tt.Substring(Len(tt) - 3, 3)
        ReadWord = Convert.ToInt32(NmrUD_FX3UReadTEV_Address.Value)
        Dgv_FX3UReadTEV(1, 0).Value = "'" & Format(Now, "T") & "." & tt
        ' The time is also written in column 0 of the row for the selected address, and that cell
        ' is made current, so the view scrolls to it. For example, address 5 goes to row 6. The
        ' address must have a matching row, or the indexer throws.
        Dgv_FX3UReadTEV(0, ReadWord + 1).Value = "'" & Format(Now, "T") & "." & tt
        Dgv_FX3UReadTEV.CurrentCell = Dgv_FX3UReadTEV(0, ReadWord + 1)
    End Sub

    Private Sub Show_CEV_DateTime()
        Dim tt As String
        Dim ReadWord As Integer

        tt = My.Computer.Clock.TickCount
        tt = tt.Substring(Len(tt) - 3, 3)
        ReadWord = Convert.ToInt32(NmrUD_FX_Address_CEV.Value)
        Dgv_FX3UReadCEV(1, 0).Value = "'" & Format(Now, "T") & "." & tt
        ' Same as the TEV helper: the address row is timestamped and scrolled into view, with
        ' address n going to row n + 1.
        Dgv_FX3UReadCEV(0, ReadWord + 1).Value = "'" & Format(Now, "T") & "." & tt
        Dgv_FX3UReadCEV.CurrentCell = Dgv_FX3UReadCEV(0, ReadWord + 1)
    End Sub

    Private Sub Show_CCEV_DateTime()
        Dim tt As String
        Dim ReadWord As Integer

        tt = My.Computer.Clock.TickCount
        tt = tt.Substring(Len(tt) - 3, 3)
        ReadWord = Convert.ToInt32(NmrUD_FX3UReadCCEV_Address.Value)
        Dgv_FX3UReadCCEV(1, 0).Value = "'" & Format(Now, "T") & "." & tt
        Dgv_FX3UReadCCEV.CurrentCell = Dgv_FX3UReadCCEV(1, 0)
    End Sub

    Private Sub Show_SpecialD_DateTime()
        Dim tt As String
        Dim ReadWord As Integer

        tt = My.Computer.Clock.TickCount
        tt = tt.Substring(Len(tt) - 3, 3)
        ' Special D addresses start at 8000, so subtracting 8000 turns them into row offsets. For
        ' example, D8010 goes to row 11. An address below 8000 gives a negative row and throws,
        ' and this helper has no Try.
        ReadWord = Convert.ToInt32(NmrUD_FX3UReadSD_Address.Value - 8000)
        Dgv_FX3UReadSD(1, 0).Value = "'" & Format(Now, "T") & "." & tt
        Dgv_FX3UReadSD(0, ReadWord + 1).Value = "'" & Format(Now, "T") & "." & tt
        Dgv_FX3UReadSD.CurrentCell = Dgv_FX3UReadSD(0, ReadWord + 1)
    End Sub

    Private Sub Show_SM_DateTime()
        Dim tt As String
        tt = My.Computer.Clock.TickCount
        tt = tt.Substring(Len(tt) - 3, 3)
        ' Called at the end of the SM grid's reset, so the header shows when the grid was rebuilt.
        Dgv_FX3UReadSM(1, 0).Value = "'" & Format(Now, "T") & "." & tt
        Dgv_FX3UReadSM.CurrentCell = Dgv_FX3UReadSM(1, 0)
    End Sub

    Private Sub Show_TT_DateTime()
        Dim tt As String
        tt = My.Computer.Clock.TickCount
        tt = tt.Substring(Len(tt) - 3, 3)
        ' Called just before the timer grid is made visible again, so the timestamp is already in
        ' place when it reappears.
        Dgv_FX3UReadTbit(1, 0).Value = "'" & Format(Now, "T") & "." & tt
        Dgv_FX3UReadTbit.CurrentCell = Dgv_FX3UReadTbit(1, 0)
    End Sub

    Private Sub Show_CC_DateTime()
        Dim tt As String
        tt = My.Computer.Clock.TickCount
        tt = tt.Substring(Len(tt) - 3, 3)
        ' Like the timer version: marks when the counter grid was last rebuilt and scrolls it back
        ' to the top.
        Dgv_FX3UReadCbit(1, 0).Value = "'" & Format(Now, "T") & "." & tt
        Dgv_FX3UReadCbit.CurrentCell = Dgv_FX3UReadCbit(1, 0)
    End Sub

End Class
