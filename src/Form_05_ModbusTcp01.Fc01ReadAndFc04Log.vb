' Reads coils over Modbus TCP (function code 1) and switches function code 1 and 4 polling between
' an "Active" mode and a "Log" mode. A read builds a request frame and sends it. It then waits a
' fixed time and reads the reply, checks the echoed function code and length, and unpacks the coil
' bytes into booleans. Those booleans fill either a growing log grid or a one-reading "straight"
' grid. The Active and Log checkboxes exclude each other. Each one caps the record limit, resets
' the shared counter, clears the grid and enables its timer; in Log mode, reaching the limit can
' trigger a CSV save and a fresh grid.
Imports System.IO.Ports
Imports Microsoft.VisualBasic.Devices
Imports System.Threading

Partial Public Class Form_05_ModbusTcp01
    Inherits System.Windows.Forms.Form

    '20220613新增 錄製到第幾筆停止
    '目前錄製到第幾筆

    '主動抓取筆數上限
    '記錄檔案抓取筆數上限

    '----------------------------------------------------------------------------------------------------------------
    'Modbus TCP FC 4
    Private Sub CkBox_MdTcpFc04Log_CheckedChanged(sender As Object, e As EventArgs) Handles CkBox_MdTcpFc04Log.CheckedChanged
        ' Unchecking the Active box fires its own handler, which disables the shared timer, so the
        ' timer must be re-enabled at the end of this branch.
        If CkBox_MdTcpFc04Log.Checked = True Then
            CkBox_MdTcpFc04Log.BackColor = Color.Yellow
            CkBox_MdTcpFc04Active.Checked = False
            CkBox_MdTcpFc04Active.BackColor = Color.Silver

            ' The spin box text converts implicitly to the record limit; anything at or above
            ' Log_time is clamped and written back, so with a cap of 500, entering 800 stores and
            ' shows 500.
            ModbusTCP_FC04_Record_times = NmrUD_MdTcpFc04RecordTimes.Text
            If ModbusTCP_FC04_Record_times >= Log_time Then
                ModbusTCP_FC04_Record_times = Log_time
                NmrUD_MdTcpFc04RecordTimes.Text = Log_time
            End If

            ' Log mode enforces at least 2 seconds between samples (2 becomes a 2000 ms interval);
            ' the Active handler has no such floor.
            If NmrUD_MdTcpFc04SamplingSec.Value < 2 Then NmrUD_MdTcpFc04SamplingSec.Value = 2
            Timer_ModbusTCP_FC04.Interval = NmrUD_MdTcpFc04SamplingSec.Value * 1000
            ' Resetting before the grid is cleared makes the next sample count as number 1.
            ModbusTCP_FC04_Record_times_Currently = 0

            ' The grid is cleared before the timer starts so the first sample lands in an empty
            ' table.
            Btn_MdTcpFc04ClearDgv_Click(sender, e)
            Timer_ModbusTCP_FC04.Enabled = True
        Else
            Timer_ModbusTCP_FC04.Enabled = False
            CkBox_MdTcpFc04Log.BackColor = Color.Silver
        End If
    End Sub

    Private Sub CkBox_MdTcpFc04Active_CheckedChanged(sender As Object, e As EventArgs) Handles CkBox_MdTcpFc04Active.CheckedChanged
        ' The interval is set before the branch, so it is refreshed even when the box is being
        ' unchecked.
        Timer_ModbusTCP_FC04.Interval = NmrUD_MdTcpFc04SamplingSec.Value * 1000
        If CkBox_MdTcpFc04Active.Checked = True Then
            CkBox_MdTcpFc04Active.BackColor = Color.Yellow
            ' Unchecking Log runs its handler, which disables the timer; the timer is switched
            ' back on at the end of this branch.
            CkBox_MdTcpFc04Log.Checked = False
            CkBox_MdTcpFc04Log.BackColor = Color.Silver

            ModbusTCP_FC04_Record_times = NmrUD_MdTcpFc04RecordTimes.Text
            If ModbusTCP_FC04_Record_times >= Active_time Then
                ModbusTCP_FC04_Record_times = Active_time
                NmrUD_MdTcpFc04RecordTimes.Text = Active_time
            End If

            ModbusTCP_FC04_Record_times_Currently = 0
            Btn_MdTcpFc04ClearDgv_Click(sender, e)
            Timer_ModbusTCP_FC04.Enabled = True
        Else
            Timer_ModbusTCP_FC04.Enabled = False
            CkBox_MdTcpFc04Active.BackColor = Color.Silver
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the FC 4 single-reading grid as 20 rows by 7 columns. Row 0 is the header band, row
    ''' 1 holds the column captions, and later rows are headed by address (Address - 2) + i, so with
    ''' address 100, row 2 shows 100. DataGridRow_show must not exceed 20 or the header loop throws
    ''' into the catch.
    ''' </summary>
    Private Sub Btn_MdTcpFc04straight_ClearDgv()
        Try
            ' Hidden while being rebuilt and shown again only after every cell is set.
            Dgv_MdTcpFc04_straight.Visible = False
            Dgv_MdTcpFc04_straight.Rows.Clear()
            ' Only the last of these assignments remains in effect: copies always include header
            ' text.
            Dgv_MdTcpFc04_straight.ClipboardCopyMode = DataGridViewClipboardCopyMode.Disable
            Dgv_MdTcpFc04_straight.ClipboardCopyMode = DataGridViewClipboardCopyMode.EnableWithAutoHeaderText
            Dgv_MdTcpFc04_straight.ClipboardCopyMode = DataGridViewClipboardCopyMode.EnableWithoutHeaderText
            Dgv_MdTcpFc04_straight.ClipboardCopyMode = DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
            Dgv_MdTcpFc04_straight.RowCount = 20
            Dgv_MdTcpFc04_straight.ColumnCount = 7
            Dgv_MdTcpFc04_straight.RowHeadersWidth = 135
            Dgv_MdTcpFc04_straight.Enabled = True

            Dgv_MdTcpFc04_straight.Rows(0).ReadOnly = False
            Dgv_MdTcpFc04_straight.Rows(1).ReadOnly = True
            Dgv_MdTcpFc04_straight.Rows(2).ReadOnly = True
            '自動調整欄寬及列高
            Dgv_MdTcpFc04_straight.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            Dgv_MdTcpFc04_straight.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells

            Dgv_MdTcpFc04_straight.TopLeftHeaderCell.Value = "Modbus TCP"
            Dgv_MdTcpFc04_straight.Rows(0).HeaderCell.Value = "FC 04"
            Dgv_MdTcpFc04_straight.Rows(0).HeaderCell.Style.BackColor = Color.Aqua
            Dgv_MdTcpFc04_straight.Columns(1).Frozen = True
            Dgv_MdTcpFc04_straight.Rows(0).Frozen = True
            For i As Integer = 1 To DataGridRow_show - 1
                Dgv_MdTcpFc04_straight.Rows(i).HeaderCell.Value = CStr((NmrUD_MdTcpFc04Address.Value - 2) + i)
            Next

            Dgv_MdTcpFc04_straight.Columns(0).HeaderText = ""
            Dgv_MdTcpFc04_straight.Columns(1).HeaderText = ""
            For i As Integer = 0 To 6
                Dgv_MdTcpFc04_straight.Columns(i).SortMode = DataGridViewColumnSortMode.NotSortable
                Dgv_MdTcpFc04_straight(i, 0).Style.BackColor = Color.Aqua
            Next

            Dgv_MdTcpFc04_straight(0, 0).Value = ""
            Dgv_MdTcpFc04_straight(1, 0).Value = ""
            ' Captions are written only outside Log mode.
            If CkBox_MdTcpFc04Log.Checked = False Then
                Dgv_MdTcpFc04_straight(1, 1).Value = "  Dec 1 word"
                Dgv_MdTcpFc04_straight(2, 1).Value = "  HEX 4     "
                Dgv_MdTcpFc04_straight(3, 1).Value = "  HEX 8 H-L "
                Dgv_MdTcpFc04_straight(4, 1).Value = "  DEC 2 word"
                Dgv_MdTcpFc04_straight(5, 1).Value = "  HEX 8 L-H "
                Dgv_MdTcpFc04_straight(6, 1).Value = "  DEC 2 word"
            End If
            Dgv_MdTcpFc04_straight.Visible = True
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error    Btn_MdTcpFc04_straightClearDgv_Click ", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    '------------------------------------------------------------------------
    '          Modbus TCP FC 1
    '------------------------------------------------------------------------
    Private Sub Btn_MdTcpFc01Read_Click(sender As Object, e As EventArgs) Handles Btn_MdTcpFc01Read.Click

        Try
            ' Disabled for the whole read so a second click cannot overlap; both the normal path
            ' and the catch re-enable it.
            Btn_MdTcpFc01Read.Enabled = False
            Dim slaveID As UInt16 = Convert.ToUInt16(NmrUD_MdTcpFc01ID.Value)   ' 設定 slaveID
            '========================================
            '讀取部分 Coil
            Dim unit_id As Byte = Convert.ToByte(NmrUD_MdTcpFc01Station.Value)
            Dim fun_code As Byte = 1
            Dim start_address As UInt16 = CUShort(NmrUD_MdTcpFc01Address.Text)
            Dim quantity As UInt16 = CUShort(NmrUD_MdTcpFc01Qty.Text)
            wait_time_ms = Convert.ToInt16(NmrUD_MdTcp_WaitTime.Value)
            Dim ReadCmd As Byte() = ReadCoilStatus(slaveID, unit_id, start_address, fun_code, quantity)
            Txt_MdTcpFc01SendMSg.Text = Display_FC01(ReadCmd) ' byte[] 轉換成 string
            '----------
            Write_FC01(ReadCmd)
            ' The fixed sleep is the only wait for the reply; DoEvents on both sides keeps the
            ' form painting. A slow device leaves a short reply, which fails the length check or
            ' throws.
            System.Windows.Forms.Application.DoEvents()
            Thread.Sleep(wait_time_ms) '等待傳輸完成
            System.Windows.Forms.Application.DoEvents()

            Dim result_data As Byte() = Read_FC01()
            '-----------------------------------------------------------------------------------------------
            Txt_MdTcpFc01ReceiveMsg.Text = ""
            ' In a Modbus TCP read-coils reply, byte 7 is the function code, byte 8 the data byte
            ' count and the data starts at byte 9. The array bound 8 + count gives a length of 9 +
            ' count.
            Dim byteReturnStatusLength As Integer = result_data(8)
            Dim result_ary(8 + byteReturnStatusLength) As Byte
            System.Array.Copy(result_data, 0, result_ary, 0, result_ary.Length)

            Dim result_number As Int16 = result_ary.Length

            ' The expected length is 9 header bytes plus ceil(quantity / 8), using integer
            ' division. For quantity 10: 9 + 1 = 10, and remainder 2 adds 1, giving 11.
            Dim compare_number As Int16 = 9 + (quantity \ 8) '<----Int16 型態只要除法，就會產生小數點
            If (quantity Mod 8 >= 1) Then compare_number = compare_number + 1

            ' An exception reply carries a different function code, so it fails here. On failure
            ' the label shows expected > received and no record is counted.
            If (fun_code = result_data(7) And result_number >= compare_number) Then
                Lbl_FC01_byte_length.Text = compare_number & "" & " = " & "" & result_number
                '----------------------------------------------------------
                Txt_MdTcpFc01ReceiveMsg.Text = Display_FC01(result_ary)
                ' Holds exactly the coil data bytes copied from offset 9.
                Dim temp_buffer(byteReturnStatusLength - 1) As Byte
                '存放 Temp_Buffer
                Array.Copy(result_data, 9, temp_buffer, 0, temp_buffer.Length)
                ' BitArray yields 8 booleans per byte, lowest bit first, so the first value is the
                ' coil at the start address. Padding bits past quantity are included, e.g.
                ' quantity 10 gives 16 values.
                Dim boolArray As Boolean() = ConvertByteArrayToBooleanArray(temp_buffer)
                Txt_MdTcpFc01Result.Text = String.Empty
                Txt_MdTcpFc01ResultCrLf.Text = String.Empty
                ModbusTCP_FC01_Record_times_Currently += 1
                '記錄目前錄製到第幾筆
                Lbl_MdTcpFc01RecordTimesCurrently.Text = "目前次數:　" & ModbusTCP_FC01_Record_times_Currently
                Dim Index As Integer = ModbusTCP_FC01_Record_times_Currently
                Dim Row_CurrentCell As Integer = 1
                Dgv_MdTcpFc01.Visible = False
                Dgv_MdTcpFc01_straight.Visible = False

                If CkBox_MdTcpFc01Log.Checked = True Then
                    ' Up inserts a row at 1 and always writes there, so the newest sample sits
                    ' under the header row. Down appends a row and writes at row Index, so sample
                    ' n goes in row n. Outside Log mode row 1 is overwritten each read.
                    If RdBtn_MdTcpFc01Up.Checked = True Then '往上濾波記錄
                        Row_CurrentCell = 1
                        Dgv_MdTcpFc01.Rows.Insert(1, 1)
                    End If
                    If RdBtn_MdTcpFc01Down.Checked = True Then '往下不斷濾波記錄
                        Row_CurrentCell = Index
                        Dgv_MdTcpFc01.Rows.Add()
                    End If
                End If
                ' Setting CurrentCell scrolls the grid to the row being written.
                Dgv_MdTcpFc01.CurrentCell = Dgv_MdTcpFc01(1, Row_CurrentCell)
                '顯示錄製次數
                Dgv_MdTcpFc01.Rows(Row_CurrentCell).HeaderCell.Value = Convert.ToString(Index)
                Dgv_MdTcpFc01(0, Row_CurrentCell).Value = Format(Now(), "d") & "  "

                ' The fraction after the seconds is the milliseconds of the same time.
                Dim readTime As Date = Now()
                Dim milliseconds As String = readTime.ToString("fff")

                ' The apostrophe-prefixed time goes only into the log grid; the straight grid gets
                ' the bare time.
                Dgv_MdTcpFc01(1, Row_CurrentCell).Value = "'" & Format(readTime, "T") & "." & milliseconds
                Dgv_MdTcpFc01_straight(1, 0).Value = Format(readTime, "T") & "." & milliseconds

                ' Columns 0 and 1 hold date and time, so bit k goes to column k + 2 and Coil(k +
                ' 1). With start 100, the third bit lands in column 4 labelled "Coil  102".
                Dim filling_tmp = 2
                For Each _bit As Boolean In boolArray
                    Txt_MdTcpFc01Result.Text += String.Format("{0} ", _bit)
                    Txt_MdTcpFc01ResultCrLf.Text += String.Format("{0}", _bit) & vbCrLf

                    ' CBool("True") is True, so this just tests the bit.
                    If _bit = CBool("True") Then
                        Coil(filling_tmp - 1) = _bit
                        Dgv_MdTcpFc01(filling_tmp, Row_CurrentCell).Value = "ON"
                        Dgv_MdTcpFc01(filling_tmp, Row_CurrentCell).Style.BackColor = Color.Yellow
                    Else
                        Coil(filling_tmp - 1) = _bit
                        Dgv_MdTcpFc01(filling_tmp, Row_CurrentCell).Value = "OFF"
                        Dgv_MdTcpFc01(filling_tmp, Row_CurrentCell).Style.BackColor = Color.Silver
                    End If
                    ' The straight grid is transposed, with one coil per row. The value sits in
                    ' column Row_CurrentCell, which stays 1 outside Log mode.
                    If CkBox_MdTcpFc01Log.Checked = False Then
                        Dgv_MdTcpFc01_straight.Rows(filling_tmp).HeaderCell.Value = "coil  " & (start_address + filling_tmp - 2)
                        If _bit = CBool("True") Then
                            Dgv_MdTcpFc01_straight(Row_CurrentCell, filling_tmp).Value = "ON"
                            Dgv_MdTcpFc01_straight(Row_CurrentCell, filling_tmp).Style.BackColor = Color.Yellow
                        Else
                            Dgv_MdTcpFc01_straight(Row_CurrentCell, filling_tmp).Value = "OFF"
                            Dgv_MdTcpFc01_straight(Row_CurrentCell, filling_tmp).Style.BackColor = Color.Silver
                        End If
                    End If

                    Dgv_MdTcpFc01.Columns(filling_tmp).HeaderText = ("Coil  " & (start_address + filling_tmp - 2))
                    filling_tmp += 1
                Next
                '----------------------------------------------------------
                '輸入區塊
                For i As Integer = (quantity + 2) To 18
                    Dgv_MdTcpFc01(i, Row_CurrentCell).Value = ""
                    Dgv_MdTcpFc01(i, Row_CurrentCell).Style.BackColor = Color.Empty
                    If CkBox_MdTcpFc01Log.Checked = False Then
                        Dgv_MdTcpFc01_straight(Row_CurrentCell, i).Value = ""
                        Dgv_MdTcpFc01_straight(Row_CurrentCell, i).Style.BackColor = Color.Empty
                    End If
                Next
            Else
                Lbl_FC01_byte_length.Text = compare_number & "" & " > " & "" & result_number
            End If
            ' Runs after every read, whether or not the reply passed the checks.
            Timer_ShowCoil.Enabled = True
            If CkBox_MdTcpFc01Log.Checked = False Then
                Dgv_MdTcpFc01.Visible = False
                Dgv_MdTcpFc01_straight.Visible = True
            Else
                Dgv_MdTcpFc01.Visible = True
                Dgv_MdTcpFc01_straight.Visible = False
            End If

            '自動存檔
            If CkBox_MdTcpFc01Log.Checked = True Then
                ' Without auto-save, logging continues past the limit and rows keep accumulating.
                ' With it, the grid is saved, the counter reset and the grid rebuilt.
                If ModbusTCP_FC01_Record_times_Currently >= ModbusTCP_FC01_Record_times Then
                    If CkBox_MdTcpFc01AutoSaveCsv.Checked = True Then
                        Btn_MdTcpFc01SaveCsv_Click(sender, e)
                        ModbusTCP_FC01_Record_times_Currently = 0
                        Btn_MdTcpFc01ClearDgv_Click(sender, e)
                    End If
                End If
            End If
            Btn_MdTcpFc01Read.Enabled = True
        Catch ex As Exception
            ' Any exception, from a short reply, a bad index or a conversion, ends here. The
            ' button is re-enabled so the user can retry.
            ConnectError()
            MessageBox.Show(Me, ex.Message, "Error   Btn_MdTcpFc01Read_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Btn_MdTcpFc01Read.Enabled = True
        End Try

    End Sub
    ''' <summary>
    ''' Unpacks bytes lowest bit first, 8 values per byte; byte 0x05 gives True, False, True, then
    ''' five False.
    ''' </summary>
    Friend Shared Function ConvertByteArrayToBooleanArray(data() As Byte) As Boolean()
        Dim boolList As New List(Of Boolean)
        Dim bits As New BitArray(data)
        For Each _bit As Boolean In bits
            boolList.Add(_bit)
        Next
        Return boolList.ToArray()
    End Function

    ''' <summary>
    ''' Each byte is formatted as decimal text, which Hex converts back to a number and renders in
    ''' hex. One-digit results are zero-padded, so 10 becomes " 0A" and 255 becomes " FF".
    ''' </summary>
    Private Function Display_FC01(data() As Byte) As String
        Dim display_str As String = String.Empty
        Dim pro_Str As String
        For Each bt As Byte In data
            pro_Str = Hex(String.Format("{0:00}", bt))
            If (Len(pro_Str) <= 1) Then
                pro_Str = " 0" & pro_Str
            Else
                pro_Str = " " & pro_Str
            End If
            display_str += pro_Str
        Next
        Return display_str
    End Function

    ''' <summary>
    ''' Rebuilds the FC 1 log grid from DataGridRow_show and DataGridColumn_show. It resets the
    ''' shared counter, labels columns from the start address and puts the 16 input_title_Fc01
    ''' titles in columns 2 to 17, so DataGridColumn_show must be at least 18.
    ''' </summary>
    Private Sub Btn_MdTcpFc01ClearDgv_Click(sender As Object, e As EventArgs) Handles Btn_MdTcpFc01ClearDgv.Click
        Try
            Dgv_MdTcpFc01.Visible = False
            Dgv_MdTcpFc01.Rows.Clear()

            Dgv_MdTcpFc01.ClipboardCopyMode = DataGridViewClipboardCopyMode.Disable
            Dgv_MdTcpFc01.ClipboardCopyMode = DataGridViewClipboardCopyMode.EnableWithAutoHeaderText
            Dgv_MdTcpFc01.ClipboardCopyMode = DataGridViewClipboardCopyMode.EnableWithoutHeaderText
            Dgv_MdTcpFc01.ClipboardCopyMode = DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
            Dgv_MdTcpFc01.RowCount = DataGridRow_show
            Dgv_MdTcpFc01.ColumnCount = DataGridColumn_show
            Dgv_MdTcpFc01.RowHeadersWidth = Set_RowHeadersWidth
            Dgv_MdTcpFc01.Enabled = True

            Dgv_MdTcpFc01.Rows(0).ReadOnly = False
            Dgv_MdTcpFc01.Rows(1).ReadOnly = True
            Dgv_MdTcpFc01.Rows(2).ReadOnly = True
            '自動調整欄寬及列高
            Dgv_MdTcpFc01.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            Dgv_MdTcpFc01.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells

            Dgv_MdTcpFc01.TopLeftHeaderCell.Value = "Modbus TCP"
            Dgv_MdTcpFc01.Rows(0).HeaderCell.Value = "FC 01"

            Dgv_MdTcpFc01.Rows(0).HeaderCell.Style.BackColor = Color.Aqua
            Dgv_MdTcpFc01.Columns(1).Frozen = True
            Dgv_MdTcpFc01.Rows(0).Frozen = True

            ' Any caller that clears the grid, including the auto-save path, also restarts the
            ' sample numbering.
            ModbusTCP_FC01_Record_times_Currently = 0
            Lbl_MdTcpFc01RecordTimesCurrently.Text = "目前次數:　"

            For j As Integer = 0 To (DataGridColumn_show - 3)
                ' Column j is labelled (Address - 2) + j, so column 2 is the start address.
                If j >= 2 Then Dgv_MdTcpFc01.Columns(j).HeaderText = "Coil  " & ((NmrUD_MdTcpFc01Address.Value - 2) + j)
                Dgv_MdTcpFc01.Columns(j).SortMode = DataGridViewColumnSortMode.NotSortable
                Dgv_MdTcpFc01(j, 0).Style.BackColor = Color.Aqua
            Next

            For i As Integer = 0 To 15
                Dgv_MdTcpFc01(i + 2, 0).Value = input_title_Fc01(i) '填入標題
            Next
            Dgv_MdTcpFc01(0, 0).Value = "      Date       "
            Dgv_MdTcpFc01(1, 0).Value = "       Time       "

            Dgv_MdTcpFc01.Visible = True
            ' The straight grid is rebuilt whenever the log grid is.
            Btn_MdTcpFc01straight_ClearDgv()
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the FC 1 single-reading grid as 20 rows by 3 columns. Its address row headers are
    ''' replaced with "coil n" labels on each successful non-log read, and row 2 is the start
    ''' address.
    ''' </summary>
    Private Sub Btn_MdTcpFc01straight_ClearDgv()
        Try
            Dgv_MdTcpFc01_straight.Visible = False
            Dgv_MdTcpFc01_straight.Rows.Clear()
            Dgv_MdTcpFc01_straight.ClipboardCopyMode = DataGridViewClipboardCopyMode.Disable
            Dgv_MdTcpFc01_straight.ClipboardCopyMode = DataGridViewClipboardCopyMode.EnableWithAutoHeaderText
            Dgv_MdTcpFc01_straight.ClipboardCopyMode = DataGridViewClipboardCopyMode.EnableWithoutHeaderText
            Dgv_MdTcpFc01_straight.ClipboardCopyMode = DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
            Dgv_MdTcpFc01_straight.RowCount = 20
            Dgv_MdTcpFc01_straight.ColumnCount = 3
            Dgv_MdTcpFc01_straight.RowHeadersWidth = 135
            Dgv_MdTcpFc01_straight.Enabled = True

            Dgv_MdTcpFc01_straight.Rows(0).ReadOnly = False
            Dgv_MdTcpFc01_straight.Rows(1).ReadOnly = True
            Dgv_MdTcpFc01_straight.Rows(2).ReadOnly = True
            '自動調整欄寬及列高
            Dgv_MdTcpFc01_straight.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            Dgv_MdTcpFc01_straight.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells

            Dgv_MdTcpFc01_straight.TopLeftHeaderCell.Value = "Modbus TCP"
            Dgv_MdTcpFc01_straight.Rows(0).HeaderCell.Value = "FC 01"
            Dgv_MdTcpFc01_straight.Rows(0).HeaderCell.Style.BackColor = Color.Aqua
            Dgv_MdTcpFc01_straight.Columns(1).Frozen = True
            Dgv_MdTcpFc01_straight.Rows(0).Frozen = True
            For i As Integer = 1 To DataGridRow_show - 1
                Dgv_MdTcpFc01_straight.Rows(i).HeaderCell.Value = CStr((NmrUD_MdTcpFc01Address.Value - 2) + i)
            Next

            Dgv_MdTcpFc01_straight.Columns(0).HeaderText = ""
            Dgv_MdTcpFc01_straight.Columns(1).HeaderText = ""
            For i As Integer = 0 To 2
                Dgv_MdTcpFc01_straight.Columns(i).SortMode = DataGridViewColumnSortMode.NotSortable
                Dgv_MdTcpFc01_straight(i, 0).Style.BackColor = Color.Aqua
            Next


            Dgv_MdTcpFc01_straight(0, 0).Value = ""
            Dgv_MdTcpFc01_straight(1, 0).Value = ""
            ' Column 1 is where non-log reads write ON/OFF, so this caption heads the values.
            Dgv_MdTcpFc01_straight(1, 1).Value = "bit"
            Dgv_MdTcpFc01_straight.Visible = True
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error    Btn_MdTcpFc01_straightClearDgv_Click ", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub CkBox_MdTcpFc01Active_CheckedChanged(sender As Object, e As EventArgs) Handles CkBox_MdTcpFc01Active.CheckedChanged
        ' Set before the branch, with no 2-second floor, unlike Log mode.
        Timer_ModbusTCP_FC01.Interval = NmrUD_MdTcpFc01SamplingSec.Value * 1000
        If CkBox_MdTcpFc01Active.Checked = True Then
            CkBox_MdTcpFc01Active.BackColor = Color.Yellow

            ' Unchecking Log fires its handler, which disables this timer; the timer is turned
            ' back on at the end of this branch.
            CkBox_MdTcpFc01Log.Checked = False
            CkBox_MdTcpFc01Log.BackColor = Color.Silver

            ' Clamped to Active_time and written back, the same way Log mode clamps to Log_time.
            ModbusTCP_FC01_Record_times = NmrUD_MdTcpFc01RecordTimes.Text
            If ModbusTCP_FC01_Record_times >= Active_time Then
                ModbusTCP_FC01_Record_times = Active_time
                NmrUD_MdTcpFc01RecordTimes.Text = Active_time
            End If

            ModbusTCP_FC01_Record_times_Currently = 0
            Btn_MdTcpFc01ClearDgv_Click(sender, e)
            Timer_ModbusTCP_FC01.Enabled = True
        Else
            Timer_ModbusTCP_FC01.Enabled = False
            CkBox_MdTcpFc01Active.BackColor = Color.Silver
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the FC 4 Log handler: it turns off Active, caps the limit at Log_time and forces at
    ''' least 2 seconds. It then resets the counter, clears the grids and re-enables the timer last.
    ''' </summary>
    Private Sub CkBox_MdTcpFc01Log_CheckedChanged(sender As Object, e As EventArgs) Handles CkBox_MdTcpFc01Log.CheckedChanged
        If CkBox_MdTcpFc01Log.Checked = True Then
            CkBox_MdTcpFc01Log.BackColor = Color.Yellow

            CkBox_MdTcpFc01Active.Checked = False
            CkBox_MdTcpFc01Active.BackColor = Color.Silver

            ModbusTCP_FC01_Record_times = NmrUD_MdTcpFc01RecordTimes.Text
            If ModbusTCP_FC01_Record_times >= Log_time Then
                ModbusTCP_FC01_Record_times = Log_time
                NmrUD_MdTcpFc01RecordTimes.Text = Log_time
            End If

            If NmrUD_MdTcpFc01SamplingSec.Value < 2 Then NmrUD_MdTcpFc01SamplingSec.Value = 2
            Timer_ModbusTCP_FC01.Interval = NmrUD_MdTcpFc01SamplingSec.Value * 1000
            ModbusTCP_FC01_Record_times_Currently = 0


            Btn_MdTcpFc01ClearDgv_Click(sender, e)
            Timer_ModbusTCP_FC01.Enabled = True
        Else
            Timer_ModbusTCP_FC01.Enabled = False
            CkBox_MdTcpFc01Log.BackColor = Color.Silver
        End If
    End Sub

End Class
