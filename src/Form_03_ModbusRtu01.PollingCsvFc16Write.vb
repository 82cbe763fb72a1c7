' Runs timed polling for Modbus RTU function codes 01 to 04, exports the FC01, FC02 and FC04 grids
' to CSV, and sends an FC16 register write. For FC01, FC02 and FC04, Log and Active checkboxes
' exclude each other: turning one on clears the other, caps the form-level target count, zeroes
' that code's current count, clears its grid and starts its timer. FC03 has only a Log handler
' here. Each tick calls the code's Read handler while the current count is below the target, then
' stops the timer and unchecks Log, Active and AutoSave. The FC16 path reads values from grid row
' 1, sends a frame from RtuPresetMultipleRegisters, waits briefly for a reply and stamps the row
' with the time.
Imports System.IO.Ports

Partial Public Class Form_03_ModbusRtu01
    Inherits System.Windows.Forms.Form

    '=== === === FC03 === === ===
    '===　CheckBox　=== ===
    '開始記錄FC03
    Private Sub CkBox_MdRtuFc03Log_CheckedChanged(sender As Object, e As EventArgs) Handles CkBox_MdRtuFc03Log.CheckedChanged

        ' Log mode takes the target from the record-count box, capped at Log_time, and polls at
        ' least every 2 seconds.
        If CkBox_MdRtuFc03Log.Checked = True Then

            CkBox_MdRtuFc03Log.BackColor = Color.Yellow
            CkBox_MdRtuFc03Active.Checked = False
            CkBox_MdRtuFc03Active.BackColor = Color.Silver
            ' The box text is converted implicitly to the field's type. The capped value is
            ' written back so the box shows the count actually used: with a cap of 100, entering
            ' 150 stores and shows 100.
            ModbusRtu_FC03_Record_times = NmrUD_MdRtuFc03RecordTimes.Text
            If ModbusRtu_FC03_Record_times >= Log_time Then
                ModbusRtu_FC03_Record_times = Log_time
                NmrUD_MdRtuFc03RecordTimes.Text = Log_time
            End If

            ' Log mode never samples faster than 2 seconds. The Interval is in milliseconds, so a
            ' value of 2 gives 2000.
            If NmrUD_MdRtuFc03SamplingSec.Value < 2 Then
                NmrUD_MdRtuFc03SamplingSec.Value = 2
            End If
            Timer_ModbusRTU_Fc03.Interval = NmrUD_MdRtuFc03SamplingSec.Value * 1000
            ' Zeroing the counter before the timer starts makes the tick test count up from zero
            ' for this run.
            ModbusRtu_FC03_Record_times_Currently = 0

            ' The grid is emptied before the first tick so the run's rows start on a clean grid.
            ' The clear handler is called directly with this checkbox's sender and e.
            Btn_MdRtuFc03ClearDgv_Click(sender, e)
            Timer_ModbusRTU_Fc03.Enabled = True
        Else
            ' Unchecking only stops the timer. The counter and the grid keep their contents, so
            ' rows collected so far can still be saved.
            Timer_ModbusRTU_Fc03.Enabled = False
            CkBox_MdRtuFc03Log.BackColor = Color.Silver
        End If
        '
    End Sub
    '自動存檔
    Private Sub CkBox_MdRtuFc03AutoSaveCsv_CheckedChanged(sender As Object, e As EventArgs) Handles CkBox_MdRtuFc03AutoSaveCsv.CheckedChanged
        '
        If CkBox_MdRtuFc03AutoSaveCsv.Checked = True Then
            ' Only the colour changes here; the tick handlers reset this checkbox when a run ends.
            CkBox_MdRtuFc03AutoSaveCsv.BackColor = Color.Yellow
        Else
            CkBox_MdRtuFc03AutoSaveCsv.BackColor = Color.Silver
        End If
        '
    End Sub


    '=== === === FC04 === === ===
    '===　Command Button　=== ===
    'save
    Private Sub btn_MdRtuFc04SaveCsv_Click(sender As Object, e As EventArgs) Handles btn_MdRtuFc04SaveCsv.Click
        '
        Try

            '建立檔名
            Dim saveTime As DateTime = Now
            ' The name is built from yyyyMMdd_HHmmss, so two saves in the same second produce the
            ' same name. With the prefix and the relative "save\" folder, the path resolves
            ' against the process's current directory.
            Dim SaveFileName = Format(saveTime, "yyyy") & Format(saveTime, "MM") & Format(saveTime, "dd") & "_" & Format(saveTime, "HH") & Format(saveTime, "mm") & Format(saveTime, "ss") & ".csv"
            SaveFileName = "RTU_FC04_" & SaveFileName
            SaveFileName = "save\" & SaveFileName
            '
            Txt_MdRtuFc04SaveFileName.Text = SaveFileName

            ' A VB array bound is the highest index, so this gives Rows.Count + 1 slots: slot 0 is
            ' the header line and slots 1 to Rows.Count - 1 hold data. Slots never assigned stay
            ' Nothing and become empty lines when joined.
            Dim arrCsvLine(Dgv_MdRtuFc04.Rows.Count) As String
            '
            arrCsvLine(0) = Dgv_MdRtuFc04.TopLeftHeaderCell.Value & ","
            ' The header line is the top-left header cell followed by every column header text,
            ' each ending in a comma, so the line ends with a trailing comma.
            For c = 0 To (Dgv_MdRtuFc04.Columns.Count - 1)
                arrCsvLine(0) = arrCsvLine(0) & Dgv_MdRtuFc04.Columns(c).HeaderText & ","
            Next
            '
            For r = 1 To (Dgv_MdRtuFc04.Rows.Count - 1)
                arrCsvLine(r) = ""
                ' Array slot r holds grid row r - 1, starting with that row's header value. The
                ' loop ends at Rows.Count - 1, so the grid's last row is not read.
                arrCsvLine(r) = Dgv_MdRtuFc04.Rows(r - 1).HeaderCell.Value & ","
                ' The inner loop stops one column short of Columns.Count, so data lines carry one
                ' cell fewer than the header line.
                For c = 0 To (Dgv_MdRtuFc04.Columns.Count - 1 - 1)
                    arrCsvLine(r) = arrCsvLine(r) & Dgv_MdRtuFc04.Item(c, r - 1).Value & ","
                Next
            Next
            '
            Dim CsvContent As String = ""
            ' Every slot, including unassigned ones, is appended with a line break. Nothing
            ' concatenates as an empty string, so those slots give blank lines.
            For Each tmpstr In arrCsvLine
                CsvContent = CsvContent & tmpstr & vbNewLine
            Next
            '
            SaveUtf8WithBom(SaveFileName, CsvContent)
            '
            Txt_MdRtuFc04SaveFileName.Text = SaveFileName & "  存檔完成"
            '
        Catch ex As Exception
            ' Any failure, such as a write error, shows a message box. The status box then keeps
            ' the bare file name without the completion text.
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        '
    End Sub
    '===　CheckBox　=== ===
    '自動存檔
    Private Sub CkBox_MdRtuFc04AutoSaveCsv_CheckedChanged(sender As Object, e As EventArgs) Handles CkBox_MdRtuFc04AutoSaveCsv.CheckedChanged
        '
        If CkBox_MdRtuFc04AutoSaveCsv.Checked = True Then
            CkBox_MdRtuFc04AutoSaveCsv.BackColor = Color.Yellow
        Else
            CkBox_MdRtuFc04AutoSaveCsv.BackColor = Color.Silver
        End If
        '
    End Sub

    '=== === === FC01 === === ===
    '===　Command Button　=== ===
    'save
    Private Sub btn_MdRtuFc01SaveCsv_Click(sender As Object, e As EventArgs) Handles Btn_MdRtuFc01SaveCsv.Click
        '
        Try
            '
            '建立檔名
            Dim saveTime As DateTime = Now
            Dim SaveFileName = Format(saveTime, "yyyy") & Format(saveTime, "MM") & Format(saveTime, "dd") & "_" & Format(saveTime, "HH") & Format(saveTime, "mm") & Format(saveTime, "ss") & ".csv"
            SaveFileName = "RTU_FC01_" & SaveFileName
            SaveFileName = "save\" & SaveFileName
            '
            Txt_MdRtuFc01SaveFileName.Text = SaveFileName
            '
            Dim arrCsvLine(ModbusRtu_FC01_Record_times_Currently + 3) As String
            '
            arrCsvLine(0) = Dgv_MdRtuFc01.TopLeftHeaderCell.Value & ","
            ' This builds the same header line as the FC04 export, read from the FC01 grid.
            For c = 0 To (Dgv_MdRtuFc01.Columns.Count - 1)
                arrCsvLine(0) = arrCsvLine(0) & Dgv_MdRtuFc01.Columns(c).HeaderText & ","
            Next
            '
            For r = 1 To (Dgv_MdRtuFc01.Rows.Count - 1)
                ' Slot r takes grid row r - 1. The array was sized from the FC01 current count
                ' plus four slots, so the grid's row count must stay within that size for every
                ' slot index to exist.
                arrCsvLine(r) = ""
                arrCsvLine(r) = Dgv_MdRtuFc01.Rows(r - 1).HeaderCell.Value & ","
                For c = 0 To (Dgv_MdRtuFc01.Columns.Count - 1 - 1)
                    arrCsvLine(r) = arrCsvLine(r) & Dgv_MdRtuFc01.Item(c, r - 1).Value & ","
                Next
            Next
            '
            Dim CsvContent As String = ""
            For Each tmpstr In arrCsvLine
                CsvContent = CsvContent & tmpstr & vbNewLine
            Next
            '
            SaveUtf8WithBom(SaveFileName, CsvContent)
            '
            Txt_MdRtuFc01SaveFileName.Text = SaveFileName & "  存檔完成"
            '
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        '
    End Sub

    ''' <summary>
    ''' This is the FC02 export: the same file-name pattern with an RTU_FC02_ prefix. The line array
    ''' is sized from ModbusRtu_FC02_Record_times_Currently + 3, with the same header and row layout
    ''' as the FC01 export.
    ''' </summary>
    Private Sub Btn_MdRtuFc02SaveCsv_Click(sender As Object, e As EventArgs) Handles Btn_MdRtuFc02SaveCsv.Click
        '
        Try
            '
            '建立檔名
            Dim saveTime As DateTime = Now
            Dim SaveFileName = Format(saveTime, "yyyy") & Format(saveTime, "MM") & Format(saveTime, "dd") & "_" & Format(saveTime, "HH") & Format(saveTime, "mm") & Format(saveTime, "ss") & ".csv"
            SaveFileName = "RTU_FC02_" & SaveFileName
            SaveFileName = "save\" & SaveFileName
            '
            Txt_MdRtuFc02SaveFileName.Text = SaveFileName
            '
            Dim arrCsvLine(ModbusRtu_FC02_Record_times_Currently + 3) As String
            '
            arrCsvLine(0) = Dgv_MdRtuFc02.TopLeftHeaderCell.Value & ","
            ' The header line is the top-left cell plus each column header, each followed by a
            ' comma.
            For c = 0 To (Dgv_MdRtuFc02.Columns.Count - 1)
                arrCsvLine(0) = arrCsvLine(0) & Dgv_MdRtuFc02.Columns(c).HeaderText & ","
            Next
            '
            For r = 1 To (Dgv_MdRtuFc02.Rows.Count - 1)
                arrCsvLine(r) = ""
                ' Grid rows are offset by one because slot 0 holds the header line.
                arrCsvLine(r) = Dgv_MdRtuFc02.Rows(r - 1).HeaderCell.Value & ","
                For c = 0 To (Dgv_MdRtuFc02.Columns.Count - 1 - 1)
                    arrCsvLine(r) = arrCsvLine(r) & Dgv_MdRtuFc02.Item(c, r - 1).Value & ","
                Next
            Next
            '
            Dim CsvContent As String = ""
            ' Slots left unassigned come out as blank lines in the file.
            For Each tmpstr In arrCsvLine
                CsvContent = CsvContent & tmpstr & vbNewLine
            Next
            '
            SaveUtf8WithBom(SaveFileName, CsvContent)
            '
            Txt_MdRtuFc02SaveFileName.Text = SaveFileName & "  存檔完成"
            '
        Catch ex As Exception
            ' Errors from reading the grid or writing the file are reported here and stop the
            ' save.
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        '
    End Sub

    '=== === === FC02 === === ===
    '===　CheckBox　=== ===
    '自動存檔
    Private Sub CkBox_MdRtuFc02AutoSaveCsv_CheckedChanged(sender As Object, e As EventArgs) Handles CkBox_MdRtuFc02AutoSaveCsv.CheckedChanged
        '
        If CkBox_MdRtuFc02AutoSaveCsv.Checked = True Then
            CkBox_MdRtuFc02AutoSaveCsv.BackColor = Color.Yellow
        Else
            CkBox_MdRtuFc02AutoSaveCsv.BackColor = Color.Silver
        End If
        '
    End Sub

    '=== === === FC01 === === ===
    '===　CheckBox　=== ===
    '自動存檔
    Private Sub CkBox_MdRtuFc01AutoSaveCsv_CheckedChanged(sender As Object, e As EventArgs) Handles CkBox_MdRtuFc01AutoSaveCsv.CheckedChanged
        '
        If CkBox_MdRtuFc01AutoSaveCsv.Checked = True Then
            CkBox_MdRtuFc01AutoSaveCsv.BackColor = Color.Yellow
        Else
            CkBox_MdRtuFc01AutoSaveCsv.BackColor = Color.Silver
        End If
        '
    End Sub

    'Timer ModbusRTU FC04
    '持續監視FC04
    Private Sub CkBox_MdRtuFc04Active_CheckedChanged(sender As Object, e As EventArgs) Handles CkBox_MdRtuFc04Active.CheckedChanged
        ' The interval is set from the sampling box on every change, before the checked state is
        ' tested. This path does not apply the 2-second floor used in Log mode.
        Timer_ModbusRTU_FC04.Interval = NmrUD_MdRtuFc04SamplingSec.Value * 1000
        '
        If CkBox_MdRtuFc04Active.Checked = True Then
            CkBox_MdRtuFc04Active.BackColor = Color.Yellow
            ' Unchecking Log runs the Log handler's Else branch, which disables the timer. The
            ' timer is enabled again at the end of this branch, so that order must be kept.
            CkBox_MdRtuFc04Log.Checked = False
            CkBox_MdRtuFc04Log.BackColor = Color.Silver
            ModbusRtu_FC04_Record_times = NmrUD_MdRtuFc04RecordTimes.Text
            ' Active mode caps the target with Active_time instead of Log_time. For example, with
            ' a cap of 50, an entry of 80 becomes 50 and is shown as 50.
            If ModbusRtu_FC04_Record_times >= Active_time Then
                ModbusRtu_FC04_Record_times = Active_time
                NmrUD_MdRtuFc04RecordTimes.Text = Active_time
            End If

            ModbusRtu_FC04_Record_times_Currently = 0


            ' Clearing before enabling the timer keeps old rows out of the new run.
            Btn_MdRtuFc04ClearDgv_Click(sender, e)
            Timer_ModbusRTU_FC04.Enabled = True
        Else
            Timer_ModbusRTU_FC04.Enabled = False
            CkBox_MdRtuFc04Active.BackColor = Color.Silver
        End If

    End Sub

    'Timer ModbusRTU_FC04
    Private Sub Timer_ModbusRTU_FC04_Tick(sender As Object, e As EventArgs) Handles Timer_ModbusRTU_FC04.Tick
        '
        '1_開始記錄
        If CkBox_MdRtuFc04Log.Checked = True Or CkBox_MdRtuFc04Active.Checked = True Then
            '判斷讀取筆數是否達到
            If ModbusRtu_FC04_Record_times_Currently < ModbusRtu_FC04_Record_times Then
                ' Each tick makes one read by calling the Read button handler. Ticks while neither
                ' Log nor Active is checked do nothing.
                Btn_MdRtuFc04Read_Click(sender, e)
            Else
                ' When the current count reaches the target, for example a count of 10 against a
                ' target of 10, the run ends. Unchecking Log and Active fires their handlers,
                ' which also disable the timer and grey the boxes. AutoSave is cleared too, so the
                ' next run starts with all three boxes off.
                Timer_ModbusRTU_FC04.Enabled = False
                CkBox_MdRtuFc04Log.Checked = False
                CkBox_MdRtuFc04Log.BackColor = Color.Silver
                CkBox_MdRtuFc04Active.Checked = False
                CkBox_MdRtuFc04Active.BackColor = Color.Silver
                CkBox_MdRtuFc04AutoSaveCsv.Checked = False
                CkBox_MdRtuFc04AutoSaveCsv.BackColor = Color.Silver
            End If
        End If
        '
    End Sub

    'Timer ModbusRTU_FC02
    Private Sub Timer_ModbusRTU_Fc02_Tick(sender As Object, e As EventArgs) Handles Timer_ModbusRTU_Fc02.Tick
        ' The FC02 tick acts only while its Log or Active box is checked, the same as FC04.
        If CkBox_MdRtuFc02Log.Checked = True Or CkBox_MdRtuFc02Active.Checked = True Then
            If ModbusRtu_FC02_Record_times_Currently < ModbusRtu_FC02_Record_times Then
                ' While the current count is below the target, one read is issued per tick.
                Btn_MdRtuFc02Read_Click(sender, e)
            Else
                ' Reaching the target stops the timer and clears Log, Active and AutoSave, whose
                ' handlers reset their colours.
                Timer_ModbusRTU_Fc02.Enabled = False
                CkBox_MdRtuFc02Log.Checked = False
                CkBox_MdRtuFc02Log.BackColor = Color.Silver
                CkBox_MdRtuFc02Active.Checked = False
                CkBox_MdRtuFc02Active.BackColor = Color.Silver
                CkBox_MdRtuFc02AutoSaveCsv.Checked = False
                CkBox_MdRtuFc02AutoSaveCsv.BackColor = Color.Silver
            End If

        End If
    End Sub

    'Timer ModbusRTU_FC01
    Private Sub Timer_ModbusRTU_FC01_Tick(sender As Object, e As EventArgs) Handles Timer_ModbusRTU_FC01.Tick
        '1_開始記錄
        If CkBox_MdRtuFc01Log.Checked = True Or CkBox_MdRtuFc01Active.Checked = True Then
            '判斷讀取筆數是否達到
            If ModbusRtu_FC01_Record_times_Currently < ModbusRtu_FC01_Record_times Then
                ' The FC01 tick issues one read per tick until the FC01 current count reaches its
                ' target.
                Btn_MdRtuFc01Read_Click(sender, e)
            Else
                ' The end-of-run reset matches FC02 and FC04. Unchecking Log and Active here runs
                ' their Else branches as well.
                Timer_ModbusRTU_FC01.Enabled = False
                CkBox_MdRtuFc01Log.Checked = False
                CkBox_MdRtuFc01Log.BackColor = Color.Silver
                CkBox_MdRtuFc01Active.Checked = False
                CkBox_MdRtuFc01Active.BackColor = Color.Silver
                CkBox_MdRtuFc01AutoSaveCsv.Checked = False
                CkBox_MdRtuFc01AutoSaveCsv.BackColor = Color.Silver
            End If
        End If
        '
    End Sub

    'FC02
    Private Sub CkBox_MdRtuFc02Active_CheckedChanged(sender As Object, e As EventArgs) Handles CkBox_MdRtuFc02Active.CheckedChanged
        ' The FC02 Active interval is taken straight from the sampling box, with no 2-second
        ' minimum.
        Timer_ModbusRTU_Fc02.Interval = NmrUD_MdRtuFc02SamplingSec.Value * 1000

        If CkBox_MdRtuFc02Active.Checked = True Then
            CkBox_MdRtuFc02Active.BackColor = Color.Yellow
            CkBox_MdRtuFc02Log.Checked = False
            CkBox_MdRtuFc02Log.BackColor = Color.Silver
            ModbusRtu_FC02_Record_times = NmrUD_MdRtuFc02RecordTimes.Text
            ' The FC02 target is capped at Active_time and the capped value is shown in the box.
            If ModbusRtu_FC02_Record_times >= Active_time Then
                ModbusRtu_FC02_Record_times = Active_time
                NmrUD_MdRtuFc02RecordTimes.Text = Active_time
            End If
            ModbusRtu_FC02_Record_times_Currently = 0

            ' The grid is cleared and the counter zeroed before polling starts, so the export
            ' sizing and the tick test both start from zero.
            Btn_MdRtuFc02ClearDgv_Click(sender, e)
            Timer_ModbusRTU_Fc02.Enabled = True
        Else
            Timer_ModbusRTU_Fc02.Enabled = False
            CkBox_MdRtuFc02Active.BackColor = Color.Silver
        End If
    End Sub

    Private Sub CkBox_MdRtuFc01Active_CheckedChanged(sender As Object, e As EventArgs) Handles CkBox_MdRtuFc01Active.CheckedChanged
        ' The FC01 interval is recomputed on every change, whether the box is being checked or
        ' unchecked.
        Timer_ModbusRTU_FC01.Interval = NmrUD_MdRtuFc01SamplingSec.Value * 1000

        If CkBox_MdRtuFc01Active.Checked = True Then
            CkBox_MdRtuFc01Active.BackColor = Color.Yellow
            ' Clearing Log first runs its Else branch, which disables the timer. The timer is
            ' re-enabled at the end of this branch.
            CkBox_MdRtuFc01Log.Checked = False
            CkBox_MdRtuFc01Log.BackColor = Color.Silver
            ModbusRtu_FC01_Record_times = NmrUD_MdRtuFc01RecordTimes.Text
            ' Targets at or above Active_time are clamped to it.
            If ModbusRtu_FC01_Record_times >= Active_time Then
                ModbusRtu_FC01_Record_times = Active_time
                NmrUD_MdRtuFc01RecordTimes.Text = Active_time
            End If

            ModbusRtu_FC01_Record_times_Currently = 0

            ' The clear button's handler is called directly to empty the FC01 grid before the new
            ' run.
            Btn_MDRtuFc01ClearDgv_Click(sender, e)
            Timer_ModbusRTU_FC01.Enabled = True
        Else
            Timer_ModbusRTU_FC01.Enabled = False
            CkBox_MdRtuFc01Active.BackColor = Color.Silver
        End If
    End Sub


    'FC04
    Private Sub CkBox_MdRtuFc04Log_CheckedChanged(sender As Object, e As EventArgs) Handles CkBox_MdRtuFc04Log.CheckedChanged
        ' This mirrors the FC03 Log handler for FC04: the cap is Log_time, sampling is at least 2
        ' seconds, and Active is turned off.
        If CkBox_MdRtuFc04Log.Checked = True Then

            CkBox_MdRtuFc04Log.BackColor = Color.Yellow
            CkBox_MdRtuFc04Active.Checked = False
            CkBox_MdRtuFc04Active.BackColor = Color.Silver
            ModbusRtu_FC04_Record_times = NmrUD_MdRtuFc04RecordTimes.Text
            If ModbusRtu_FC04_Record_times >= Log_time Then
                ModbusRtu_FC04_Record_times = Log_time
                NmrUD_MdRtuFc04RecordTimes.Text = Log_time
            End If

            ' Raising the box value to 2 also updates what the user sees. Then 2 × 1000 gives a
            ' 2000 ms interval.
            If NmrUD_MdRtuFc04SamplingSec.Value < 2 Then
                NmrUD_MdRtuFc04SamplingSec.Value = 2
            End If
            Timer_ModbusRTU_FC04.Interval = NmrUD_MdRtuFc04SamplingSec.Value * 1000
            ModbusRtu_FC04_Record_times_Currently = 0


            ' The grid is cleared only after the counter is zeroed and the interval set, just
            ' before the timer starts.
            Btn_MdRtuFc04ClearDgv_Click(sender, e)
            Timer_ModbusRTU_FC04.Enabled = True
        Else
            Timer_ModbusRTU_FC04.Enabled = False
            CkBox_MdRtuFc04Log.BackColor = Color.Silver
        End If
    End Sub

    'FC02
    Private Sub CkBox_MdRtuFc02Log_CheckedChanged(sender As Object, e As EventArgs) Handles CkBox_MdRtuFc02Log.CheckedChanged
        ' In Log mode, FC02 caps its target at Log_time and enforces a 2-second minimum sampling
        ' period.
        If CkBox_MdRtuFc02Log.Checked = True Then
            CkBox_MdRtuFc02Log.BackColor = Color.Yellow
            ' The Active handler that this triggers disables the timer. That is why enabling the
            ' timer is the last step here.
            CkBox_MdRtuFc02Active.Checked = False
            CkBox_MdRtuFc02Active.BackColor = Color.Silver
            ModbusRtu_FC02_Record_times = NmrUD_MdRtuFc02RecordTimes.Text
            If ModbusRtu_FC02_Record_times >= Log_time Then
                ModbusRtu_FC02_Record_times = Log_time
                NmrUD_MdRtuFc02RecordTimes.Text = Log_time
            End If


            ' Values below 2 seconds are raised to 2 in the box before the interval is computed.
            If NmrUD_MdRtuFc02SamplingSec.Value < 2 Then
                NmrUD_MdRtuFc02SamplingSec.Value = 2
            End If
            Timer_ModbusRTU_Fc02.Interval = NmrUD_MdRtuFc02SamplingSec.Value * 1000
            ModbusRtu_FC02_Record_times_Currently = 0


            Btn_MdRtuFc02ClearDgv_Click(sender, e)
            Timer_ModbusRTU_Fc02.Enabled = True
        Else
            ' Turning Log off stops polling but keeps the collected rows and the counter.
            Timer_ModbusRTU_Fc02.Enabled = False
            CkBox_MdRtuFc02Log.BackColor = Color.Silver
        End If
        '
    End Sub

    'FC01
    Private Sub CkBox_MdRtuFc01Log_CheckedChanged(sender As Object, e As EventArgs) Handles CkBox_MdRtuFc01Log.CheckedChanged
        ' In Log mode, FC01 caps its target at Log_time, enforces at least 2 seconds between
        ' reads, and turns Active off.
        If CkBox_MdRtuFc01Log.Checked = True Then
            CkBox_MdRtuFc01Log.BackColor = Color.Yellow
            CkBox_MdRtuFc01Active.Checked = False
            CkBox_MdRtuFc01Active.BackColor = Color.Silver
            ' The box text is converted implicitly, then clamped to Log_time and written back.
            ModbusRtu_FC01_Record_times = NmrUD_MdRtuFc01RecordTimes.Text
            If ModbusRtu_FC01_Record_times >= Log_time Then
                ModbusRtu_FC01_Record_times = Log_time
                NmrUD_MdRtuFc01RecordTimes.Text = Log_time
            End If


            ' Any sampling value under 2 seconds is replaced by 2, which gives a 2000 ms interval.
            If NmrUD_MdRtuFc01SamplingSec.Value < 2 Then
                NmrUD_MdRtuFc01SamplingSec.Value = 2
            End If
            Timer_ModbusRTU_FC01.Interval = NmrUD_MdRtuFc01SamplingSec.Value * 1000
            ModbusRtu_FC01_Record_times_Currently = 0

            ' The FC01 grid is cleared just before the timer starts so the first tick writes into
            ' an empty grid.
            Btn_MDRtuFc01ClearDgv_Click(sender, e)
            Timer_ModbusRTU_FC01.Enabled = True
        Else
            Timer_ModbusRTU_FC01.Enabled = False
            CkBox_MdRtuFc01Log.BackColor = Color.Silver
        End If
    End Sub

    'Clear Dgv
    Private Sub Btn_MdRtuFc05ClearDgv_Click(sender As Object, e As EventArgs) Handles Btn_MdRtuFc05ClearDgv.Click
    End Sub


    Private Sub Btn_MdRtuFc06ClearDgv_Click(sender As Object, e As EventArgs) Handles Btn_MdRtuFc06ClearDgv.Click
    End Sub

    ''' <summary>
    ''' This writes Qty holding registers starting at Address on the given station with one FC16
    ''' frame. The values come from grid row 1, and the reply is shown if one arrives.
    ''' </summary>
    Private Sub Btn_MdRtuFc16Write_Click(sender As Object, e As EventArgs) Handles Btn_MdRtuFc16Write.Click
        'RTU
        Try

            ' NumericUpDown values are Decimal and are narrowed here. A value that does not fit
            ' Byte or UInt16 throws, and the Catch below reports it.
            Dim Station As Byte = NmrUD_MdRtuFc16Station.Value
            Dim Fc As Byte = 16
            Dim StartAddress As UInt16 = NmrUD_MdRtuFc16Address.Value         '設定資料位址
            ' Length sets both arrays. A quantity of 0 declares bound -1, which gives empty arrays
            ' and a frame with no data bytes.
            Dim Length As Integer = NmrUD_MdRtuFc16Qty.Value             '設定讀取筆數
            Dim Data(Length - 1) As Integer
            '
            Dim WriteData01(Length - 1) As System.UInt16
            '
            For i = 0 To (Length - 1)
                ' The register values sit in row 1 from column 2 onwards, since columns 0 and 1
                ' hold the date and time. A blank cell converts to 0, and non-numeric text throws.
                Data(i) = Dgv_MdRtuFc16(i + 2, 1).Value
                ' Each value is clamped to the signed 16-bit range, and the clamped value is
                ' written back to its cell so the grid matches what is sent.
                If Data(i) < -32768 Then
                    Data(i) = -32768
                    Dgv_MdRtuFc16(i + 2, 1).Value = -32768
                End If
                If Data(i) > 32767 Then
                    Data(i) = 32767
                    Dgv_MdRtuFc16(i + 2, 1).Value = 32767
                End If

                ' Negative values are stored as their unsigned 16-bit two's-complement form. For
                ' example, -1 + 65536 = 65535 and -32768 becomes 32768; values of zero or more
                ' pass through unchanged.
                If Data(i) < 0 Then
                    WriteData01(i) = Data(i) + 65536
                Else
                    WriteData01(i) = Data(i)
                End If

            Next
            ' The words are turned into the byte sequence that is placed in the frame after the
            ' byte-count field.
            Dim WriteDataBytes() As Byte = DataType.Word.ToByteArray(WriteData01)

            ' Station, function code 16, start address and data bytes go to the frame builder,
            ' which adds the counts and the CRC.
            Dim arSend As Byte() = RtuPresetMultipleRegisters(Station, Fc, StartAddress, WriteDataBytes)
            '
            Txt_RtuFc16SendMsg.Text = DisplayValue(arSend)
            '
            RtuSerialPort.Write(arSend, 0, arSend.Length)
            '
            Application.DoEvents()
            '
            Threading.Thread.Sleep(150)
            '
            Application.DoEvents()
            '
            If RtuSerialPort.BytesToRead >= 5 Then
                '
                Dim arReceive(RtuSerialPort.BytesToRead) As Byte

                ' The reply is read only if at least 5 bytes arrived within the 150 ms pause. That
                ' pause, run on the UI thread between DoEvents calls, is the only wait for the
                ' slave. If too few bytes arrived, the receive box keeps its previous text.
                RtuSerialPort.Read(arReceive, 0, arReceive.Length)


                ' This shows the bytes just read from the port.
                Txt_RtuFc16ReceiMsg.Text = DisplayReceiveValue(arReceive)


            End If


            ' The date and the time come from separate Now calls. The date uses the short date
            ' pattern followed by two spaces.
            Dgv_MdRtuFc16(0, 1).Value = Format(Now, "d") & "  "
            Dim rowTime As DateTime = Now
            Dim strMillisecond As String = rowTime.ToString("fff")
            ' The millisecond part is taken from the same moment as the shown time, always as 3
            ' digits.
            Dgv_MdRtuFc16(1, 1).Value = "'" & Format(rowTime, "T") & "." & strMillisecond
            '
            For c = (Length + 2) To 18
                ' Only columns 2 to Length + 1 hold values, so columns from Length + 2 up to 18
                ' are blanked and their colour reset. With Length 3, columns 5 to 18 are cleared.
                ' With Length 17 or more, the loop does nothing.
                Dgv_MdRtuFc16(c, 1).Value = ""
                Dgv_MdRtuFc16(c, 1).Style.BackColor = Color.Empty
            Next
            '
            Dgv_MdRtuFc16.CurrentCell = Dgv_MdRtuFc16(1, 1)

        Catch ex As Exception
            ' A conversion, range or serial-port error aborts the write before the timestamp, and
            ' the message is shown.
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try


    End Sub


    '-------------

    Private Function RtuPresetMultipleRegisters(station As Byte, functionCode As Byte, Address As UInt16, values As Byte()) As Byte()
        '01 10 Starting Address 1F 
        ' Hi          -        Lo	
        '
        'Number of Registers 2F 
        '
        'Hi                      Lo	
        '
        'Byte Count 3F 
        '
        'Value to be written to Starting Address Hi 4F -  
        'Lo 5F 
        '
        'Value to be written to Next Address (Starting Address + 1) Hi 6F -  
        'Lo 7F 
        '
        'CRC Hi 8F  
        'Lo 9F
        Dim dotCount As UInt16 = values.Length / 2
        ' The bound is the highest index, so the frame has 9 + values.Length bytes: 7 header
        ' bytes, the data, then 2 CRC bytes. For 2 registers (4 data bytes), that is 13 bytes:
        ' header at indices 0 to 6, data at 7 to 10, CRC at 11 and 12.
        Dim arWriteCommandString(6 + values.Length + 2) As Byte
        '
        arWriteCommandString(0) = station
        ' The caller always passes 16 here, but the code writes whatever it is given.
        arWriteCommandString(1) = functionCode
        ' The start address is written high byte first. For example, 300 gives 300 \ 256 = 1 and
        ' 300 Mod 256 = 44.
        arWriteCommandString(2) = Address \ 256
        arWriteCommandString(3) = Address Mod 256

        ' The register count is half the data byte count, also written high byte first: 4 bytes
        ' gives 0 and 2.
        arWriteCommandString(4) = dotCount \ 256
        arWriteCommandString(5) = dotCount Mod 256
        ' The byte count field is a single byte, so more than 255 data bytes would overflow this
        ' Byte assignment and throw.
        arWriteCommandString(6) = values.Length

        ' The data bytes start right after the 7 header bytes.
        Array.Copy(values, 0, arWriteCommandString, 7, values.Length)
        '
        Dim crcValue As Byte()
        ' CRC receives the whole array while its last two slots are still zero. The first two
        ' bytes it returns are stored in those slots, in the order returned.
        crcValue = CRC(arWriteCommandString)
        arWriteCommandString(arWriteCommandString.Length - 2) = crcValue(0)
        arWriteCommandString(arWriteCommandString.Length - 1) = crcValue(1)
        '
        Return arWriteCommandString

    End Function


End Class
