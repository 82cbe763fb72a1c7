' Builds the PLC data grids of the Mitsubishi FX form, chooses which device range the shared
' polling timer reads, and drives the serial link and the manual send buttons around them. Each
' clear handler rebuilds its grid with a tinted, frozen header row and a column of device labels,
' then resets that grid's record counter; form load runs all eleven clear handlers after filling
' the port settings. Checkboxes and read buttons write the single Receive_kind that
' Timer_all_send_Tick reads, and ResumeRemainingPolling hands polling to the first box still
' checked in a fixed order. Opening the port builds a SerialPort from the combo selections,
' applies the chosen encoding and starts the background worker and timers; closing stops those
' before closing the port, and closing the form only hides it. The send buttons write text framed
' with the Mitsubishi checksum, raw hex, Modbus RTU with CRC, or Modbus ASCII with LRC.
Imports System.IO.Ports
Imports System.Threading

Partial Public Class Form_08_MitsubishiFX
    Inherits System.Windows.Forms.Form

    Public Delegate Sub SetTextCallback(value As String)
    Public Delegate Sub PinStateCallback(pinState As SerialPinChange)
    Private Delegate Sub UpdateFormDelegate()


    '-------------------------------------------------------------------
    ' FX Read TEV
    Private Sub Btn_FXReadTEV_ClearDgv_Click(sender As Object, e As EventArgs) Handles Btn_FXReadTEV_ClearDgv.Click
        ' Rebuilds the grid from scratch: row 0 serves as a header row, column 1 holds the device
        ' labels and column 2 is titled for the read values, so this must run before any reply is
        ' written into the grid.
        Try
            '刪除資料
            Dgv_FXReadTEV.Rows.Clear()

            'Dgv_FXReadTEV 相關設定
            Dgv_FXReadTEV.Enabled = True
            Dgv_FXReadTEV.ReadOnly = True

            Dgv_FXReadTEV.ClipboardCopyMode = DataGridViewClipboardCopyMode.Disable  ''不可被複製

            ' Row 0 is the header and rows 1 to 512 get labels T 0 to T 511, which leaves rows 513
            ' to 519 blank.
            Dgv_FXReadTEV.RowCount = 520  ''列數
            Dgv_FXReadTEV.ColumnCount = 4  ''欄數  

            Dgv_FXReadTEV.RowHeadersWidth = set_RowHeadersWidth  ''DGV表頭的寬度

            'DataGridView 顯示方式= 自動依儲存格內容及標題調整大小
            Dgv_FXReadTEV.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            Dgv_FXReadTEV.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells

            Dgv_FXReadTEV.TopLeftHeaderCell.Value = ""  ''DataGridView 最左上角的儲存格標題文字
            Dgv_FXReadTEV.Rows(0).HeaderCell.Style.BackColor = Color.Aqua  '設定表頭顏色

            ' Freezing column 1 also keeps column 0 fixed, so both stay visible when the grid
            ' scrolls sideways.
            Dgv_FXReadTEV.Columns(1).Frozen = True  ''固定第2欄
            Dgv_FXReadTEV.Rows(0).Frozen = True  ''固定第1列

            ' The label gets only its prefix and a wide blank instead of a digit, so the user sees
            ' no count after a clear.
            ReadTEV_time = 0 '接收記錄次數歸0
            Lbl_FXReadTEVRecordTimesCurrently.Text = "目前次數:" & ChrW(&H3000) '目前次數歸0

            '設定欄位名稱--不可Sort
            For i As Integer = 0 To 3
                Dgv_FXReadTEV.Columns(i).SortMode = DataGridViewColumnSortMode.NotSortable  ''標題不可按下改變排序 
                ' Paints every cell of row 0 in the same colour as its row header so the whole
                ' first row reads as a header.
                Dgv_FXReadTEV(i, 0).Style.BackColor = Color.Aqua
            Next i

            Dgv_FXReadTEV.Columns(2).HeaderText = " Elapsed value "

            For i As Integer = 0 To 511 '(0~511)
                ' Str puts a leading space before a non-negative number, so i = 5 gives "T  5"
                ' with two spaces in row 6.
                Dgv_FXReadTEV(1, i + 1).Value = "T " & Str(i)
            Next i

            Show_TEV_DateTime()

        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub CheckBox_FXReadTEV_Active_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_FXReadTEV_Active.CheckedChanged
        If CheckBox_FXReadTEV_Active.Checked Then
            Receive_kind = "TEV" '接收種類設成TEV
            ' All the grids share this one timer and the single Receive_kind, so the most
            ' recently checked box decides what every tick reads.
            Timer_all_send.Enabled = True '開啟timer
        Else
            ' Unchecking a box hands polling to another box that is still checked, and stops the
            ' timer only when none is left.
            ResumeRemainingPolling()
        End If
    End Sub

    ''' <summary>
    ''' The checks run in this fixed order, so the first box still checked wins, not the one checked
    ''' most recently; with DD and CEV both checked, Receive_kind becomes DWord.
    ''' </summary>
    Private Sub ResumeRemainingPolling()
        If CheckBox_FXReadDD_Active.Checked Then
            Receive_kind = "DWord"
        ElseIf CheckBox_FXReadMM_Active.Checked Then
            Receive_kind = "MBit"
        ElseIf CheckBox_FXReadYY_Active.Checked Then
            Receive_kind = "YBit"
        ElseIf CheckBox_FXReadXX_Active.Checked Then
            Receive_kind = "XBit"
        ElseIf CheckBox_FXReadSM_Active.Checked Then
            Receive_kind = "SMBit"
        ElseIf CheckBox_FXReadTT_Active.Checked Then
            Receive_kind = "TBit"
        ElseIf CheckBox_FXReadCC_Active.Checked Then
            Receive_kind = "CBit"
        ElseIf CheckBox_FXReadTEV_Active.Checked Then
            Receive_kind = "TEV"
        ElseIf CheckBox_FXReadCEV_Active.Checked Then
            Receive_kind = "CEV"
        ElseIf CheckBox_FXReadCCEV_Active.Checked Then
            Receive_kind = "CCEV"
        ElseIf CheckBox_FXReadSpecialD_Active.Checked Then
            Receive_kind = "SpecialD"
        Else
            ' Reached only when all eleven boxes are unchecked; Receive_kind keeps its last value
            ' while the timer is off.
            Timer_all_send.Enabled = False '關閉timer
        End If
    End Sub

    '-------------------------------------------------------------------
    ' FX Read CEV
    Private Sub Btn_FXReadCEV_ClearDgv_Click(sender As Object, e As EventArgs) Handles Btn_FXReadCEV_ClearDgv.Click
        Try
            '刪除資料
            Dgv_FXReadCEV.Rows.Clear()

            'Dgv_FXReadCEV 相關設定
            Dgv_FXReadCEV.Enabled = True
            Dgv_FXReadCEV.ReadOnly = True

            Dgv_FXReadCEV.ClipboardCopyMode = DataGridViewClipboardCopyMode.Disable  ''不可被複製

            ' Row 0 is the header and rows 1 to 200 hold C 0 to C 199, leaving rows 201 to 204
            ' blank.
            Dgv_FXReadCEV.RowCount = 205  ''列數
            Dgv_FXReadCEV.ColumnCount = 4  ''欄數  

            Dgv_FXReadCEV.RowHeadersWidth = set_RowHeadersWidth  ''DGV表頭的寬度

            'DataGridView 顯示方式= 自動依儲存格內容及標題調整大小
            Dgv_FXReadCEV.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            Dgv_FXReadCEV.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells

            Dgv_FXReadCEV.TopLeftHeaderCell.Value = ""  ''DataGridView 最左上角的儲存格標題文字
            Dgv_FXReadCEV.Rows(0).HeaderCell.Style.BackColor = Color.Aqua  '設定表頭顏色

            Dgv_FXReadCEV.Columns(1).Frozen = True  ''固定第2欄
            Dgv_FXReadCEV.Rows(0).Frozen = True  ''固定第1列

            ReadCEV_time = 0 '接收記錄次數歸0
            Lbl_FXReadCEVRecordTimesCurrently.Text = "目前次數:" & ChrW(&H3000) '目前次數歸0

            '設定欄位名稱--不可Sort
            For i As Integer = 0 To 3
                Dgv_FXReadCEV.Columns(i).SortMode = DataGridViewColumnSortMode.NotSortable  ''標題不可按下改變排序 
                Dgv_FXReadCEV(i, 0).Style.BackColor = Color.Aqua
            Next i

            Dgv_FXReadCEV.Columns(2).HeaderText = " Elapsed value "

            For i As Integer = 0 To 199 '(0~199)
                Dgv_FXReadCEV(1, i + 1).Value = "C " & Str(i)
            Next i

            Show_CEV_DateTime()

        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as the TEV box: checking claims the shared timer for CEV, unchecking hands it
    ''' on.
    ''' </summary>
    Private Sub CheckBox_FXReadCEV_Active_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_FXReadCEV_Active.CheckedChanged
        If CheckBox_FXReadCEV_Active.Checked Then
            Receive_kind = "CEV" '接收種類設成CEV
            Timer_all_send.Enabled = True '開啟timer
        Else
            ResumeRemainingPolling()
        End If
    End Sub

    ''' <summary>
    ''' A one-off read: the tick handler is called directly, without waiting for the timer, after
    ''' Receive_kind is set.
    ''' </summary>
    Private Sub Btn_FX_Read_CEV_Click(sender As Object, e As EventArgs) Handles Btn_FX_Read_CEV.Click
        Try
            ' Receive_kind stays CEV after this call, because nothing here restores the earlier
            ' value.
            Receive_kind = "CEV" '接收種類設成CEV

            Timer_all_send_Tick(sender, e)
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    '-------------------------------------------------------------------
    ' FX Read CCEV
    Private Sub CheckBox_FXReadCCEV_Active_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_FXReadCCEV_Active.CheckedChanged
        ' Same pattern as the TEV box, for the C 200 to C 255 grid.
        If CheckBox_FXReadCCEV_Active.Checked Then
            Receive_kind = "CCEV" '接收種類設成CCEV
            Timer_all_send.Enabled = True '開啟timer
        Else
            ResumeRemainingPolling()
        End If
    End Sub

    ''' <summary>
    ''' A one-off read of the C 200 to C 255 range by calling the tick handler directly.
    ''' </summary>
    Private Sub Btn_FX_Read_CCEV_Click(sender As Object, e As EventArgs) Handles Btn_FX_Read_CCEV.Click
        Try
            Receive_kind = "CCEV" '接收種類設成CCEV

            Timer_all_send_Tick(sender, e)
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Btn_FXReadCCEV_ClearDgv_Click(sender As Object, e As EventArgs) Handles Btn_FXReadCCEV_ClearDgv.Click
        Try
            '刪除資料
            Dgv_FXReadCCEV.Rows.Clear()

            'Dgv_FXReadCCEV 相關設定
            Dgv_FXReadCCEV.Enabled = True
            Dgv_FXReadCCEV.ReadOnly = True

            Dgv_FXReadCCEV.ClipboardCopyMode = DataGridViewClipboardCopyMode.Disable  ''不可被複製

            ' Row 0 is the header and rows 1 to 56 hold C 200 to C 255, leaving rows 57 to 59
            ' blank.
            Dgv_FXReadCCEV.RowCount = 60  ''列數
            Dgv_FXReadCCEV.ColumnCount = 4  ''欄數  

            Dgv_FXReadCCEV.RowHeadersWidth = set_RowHeadersWidth  ''DGV表頭的寬度

            'DataGridView 顯示方式= 自動依儲存格內容及標題調整大小
            Dgv_FXReadCCEV.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            Dgv_FXReadCCEV.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells

            Dgv_FXReadCCEV.TopLeftHeaderCell.Value = ""  ''DataGridView 最左上角的儲存格標題文字
            Dgv_FXReadCCEV.Rows(0).HeaderCell.Style.BackColor = Color.Aqua  '設定表頭顏色

            Dgv_FXReadCCEV.Columns(1).Frozen = True  ''固定第2欄
            Dgv_FXReadCCEV.Rows(0).Frozen = True  ''固定第1列

            ReadCCEV_time = 0 '接收記錄次數歸0
            Lbl_FXReadCCEVRecordTimesCurrently.Text = "目前次數:" & ChrW(&H3000) '目前次數歸0

            '設定欄位名稱--不可Sort
            For i As Integer = 0 To 3
                Dgv_FXReadCCEV.Columns(i).SortMode = DataGridViewColumnSortMode.NotSortable  ''標題不可按下改變排序 
                Dgv_FXReadCCEV(i, 0).Style.BackColor = Color.Aqua
            Next i

            Dgv_FXReadCCEV.Columns(2).HeaderText = " Elapsed value "

            For i As Integer = 0 To 55 '(0~55)
                ' Str(0) is " 0", CDbl turns it back into 0, and adding 200 gives "C 200", so the
                ' label has a single space unlike the Str-only labels.
                Dgv_FXReadCCEV(1, i + 1).Value = "C " & CStr(CDbl(Str(i)) + 200) '加上200
            Next i

            Show_CCEV_DateTime()

        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    '-------------------------------------------------------------------
    ' FX Read SpecialD
    Private Sub Btn_FX_Read_SpecialD_Click(sender As Object, e As EventArgs) Handles Btn_FX_Read_SpecialD.Click
        Try
            ' Sets the shared kind first so that the tick handler called next reads the D 8000
            ' range.
            Receive_kind = "SpecialD" '接收種類設成SpecialD

            Timer_all_send_Tick(sender, e)
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Btn_FXReadSpecialD_ClearDgv_Click(sender As Object, e As EventArgs) Handles Btn_FXReadSpecialD_ClearDgv.Click
        Try
            '刪除資料
            Dgv_FXReadSpecialD.Rows.Clear()

            'Dgv_FXReadSpecialD 相關設定
            Dgv_FXReadSpecialD.Enabled = True
            Dgv_FXReadSpecialD.ReadOnly = True

            Dgv_FXReadSpecialD.ClipboardCopyMode = DataGridViewClipboardCopyMode.Disable  ''不可被複製

            ' Row 0 is the header and rows 1 to 512 hold D 8000 to D 8511, leaving rows 513 to 519
            ' blank.
            Dgv_FXReadSpecialD.RowCount = 520  ''列數
            Dgv_FXReadSpecialD.ColumnCount = 4  ''欄數  

            Dgv_FXReadSpecialD.RowHeadersWidth = set_RowHeadersWidth  ''DGV表頭的寬度

            'DataGridView 顯示方式= 自動依儲存格內容及標題調整大小
            Dgv_FXReadSpecialD.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            Dgv_FXReadSpecialD.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells

            Dgv_FXReadSpecialD.TopLeftHeaderCell.Value = ""  ''DataGridView 最左上角的儲存格標題文字
            Dgv_FXReadSpecialD.Rows(0).HeaderCell.Style.BackColor = Color.Aqua  '設定表頭顏色

            Dgv_FXReadSpecialD.Columns(1).Frozen = True  ''固定第2欄
            Dgv_FXReadSpecialD.Rows(0).Frozen = True  ''固定第1列

            ReadSpecialD_time = 0 '接收記錄次數歸0
            Lbl_FXReadSpecialDRecordTimesCurrently.Text = "目前次數:" & ChrW(&H3000) '目前次數歸0

            '設定欄位名稱--不可Sort
            For i As Integer = 0 To 3
                Dgv_FXReadSpecialD.Columns(i).SortMode = DataGridViewColumnSortMode.NotSortable  ''標題不可按下改變排序 
                Dgv_FXReadSpecialD(i, 0).Style.BackColor = Color.Aqua
            Next i

            ' The header names the whole range 8000 to 8511, matching the 512 labelled rows below
            ' it.
            Dgv_FXReadSpecialD.Columns(2).HeaderText = "  D 8000 ~ 8511   "

            For i As Integer = 0 To 511 '(0~511)
                ' For i = 511 this gives 511 + 8000 = 8511, the last label, in row 512.
                Dgv_FXReadSpecialD(1, i + 1).Value = "D " & CStr(CDbl(Str(i)) + 8000) '加上8000
            Next i

            Show_SpecialD_DateTime()

        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as the TEV box, for the D 8000 range.
    ''' </summary>
    Private Sub CheckBox_FXReadSpecialD_Active_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_FXReadSpecialD_Active.CheckedChanged
        If CheckBox_FXReadSpecialD_Active.Checked Then
            Receive_kind = "SpecialD" '接收種類設成SpecialD
            Timer_all_send.Enabled = True '開啟timer
        Else
            ResumeRemainingPolling()
        End If
    End Sub

    '-------------------------------------------------------------------
    ' Tab setting
    Private Sub TabControl1_DrawItem(sender As Object, e As DrawItemEventArgs) Handles TabControl1.DrawItem
        ' Owner-draws one tab per call; e.Index picks the tab page and its rectangle.
        Dim mytab As TabPage = TabControl1.TabPages(e.Index)
        Dim tabrect As Rectangle = TabControl1.GetTabRect(e.Index)
        Dim backBrush As New SolidBrush(Color.LightGray)
        Dim foreBrush As New SolidBrush(Color.Black)
        Dim stringF As New StringFormat()
        stringF.Alignment = StringAlignment.Center
        stringF.LineAlignment = StringAlignment.Center

        ' The selected tab is drawn yellow and grown by 2 pixels on each side so it stands out
        ' from the gray tabs.
        If (e.State And DrawItemState.Selected) <> 0 Then
            backBrush.Color = Color.Yellow
            foreBrush.Color = Color.Black
            tabrect.Inflate(2, 2)
        End If
        ' For vertical tabs.
        If TabControl1.Alignment = TabAlignment.Left Or TabControl1.Alignment = TabAlignment.Right Then
            Dim angle As Single = 90
            If TabControl1.Alignment = TabAlignment.Left Then angle = 270
            ' Integer division finds the tab centre; for a 20 by 80 tab at (0, 100) the centre is
            ' (10, 140).
            Dim pt As New PointF(tabrect.Left + tabrect.Width \ 2, tabrect.Top + tabrect.Height \ 2)
            e.Graphics.TranslateTransform(pt.X, pt.Y)
            e.Graphics.RotateTransform(angle)
            ' After rotating about the centre, width and height swap and the rectangle is centred
            ' on the origin; the 20 by 80 tab becomes (-40, -10, 80, 20), so text runs along the
            ' tab.
            tabrect = New Rectangle(0 - tabrect.Height \ 2, 0 - tabrect.Width \ 2, tabrect.Height, tabrect.Width)
        End If
        e.Graphics.FillRectangle(backBrush, tabrect)
        e.Graphics.DrawString(mytab.Text, e.Font, foreBrush, tabrect, stringF)
        ' Resetting the transform means the next tab starts unrotated and untranslated, since the
        ' Graphics object is used again for it.
        e.Graphics.ResetTransform()
        backBrush.Dispose()
        foreBrush.Dispose()
        stringF.Dispose()
    End Sub

    ' Timer_all_Receive_Tick decodes a reply only while this is 1.
    Dim Timer_count_2 As Integer = 1
    ' Leftover "show date/time" boxes the decoder ticks; nothing reads them.
    Dim Chk_B() As CheckBox = {New CheckBox, New CheckBox}

    ''' <summary>
    ''' The order matters: the port list and settings are filled first, then every grid is built so
    ''' that replies have labelled rows to land in.
    ''' </summary>
    Private Sub Form_08_MitsubishiFX_Load(sender As Object, e As EventArgs) Handles Me.Load
        Btn_refresh_comport_Click(sender, e)
        Initial_RS232_Setup()
        Btn_FXReadDD_ClearDgv_Click(sender, e)
        Btn_FXReadMM_ClearDgv_Click(sender, e)
        Btn_FXReadYY_ClearDgv_Click(sender, e)
        Btn_FXReadXX_ClearDgv_Click(sender, e)
        Btn_FXReadSM_ClearDgv_Click(sender, e)
        Btn_FXReadTT_ClearDgv_Click(sender, e)
        Btn_FXReadCC_ClearDgv_Click(sender, e)
        Btn_FXReadTEV_ClearDgv_Click(sender, e)
        Btn_FXReadCEV_ClearDgv_Click(sender, e)
        Btn_FXReadCCEV_ClearDgv_Click(sender, e)
        Btn_FXReadSpecialD_ClearDgv_Click(sender, e)
    End Sub

    ' The setting combos are hidden and disabled: the FX programming port runs 9600, 7, Even, One.
    Private Sub Initial_RS232_Setup()
        ' Only when at least one port exists is the first one selected; otherwise CmbCOM has no
        ' selection and opening the port fails into its error message.
        CmbCOM.Items.AddRange(SerialPort.GetPortNames())
        If CmbCOM.Items.Count > 0 Then CmbCOM.SelectedIndex = 0
        CmbBaud.Items.AddRange({"9600", "19200", "38400", "57600", "115200"})
        CmbDataBit.Items.AddRange({"7", "8"})
        CmbParity.Items.AddRange({"Even", "Mark", "None", "Odd", "Space"})
        CmbStopBit.Items.AddRange({"None", "One", "OnePointFive", "Two"})
        ' The item texts match the Parity and StopBits enum names, which lets the open handler
        ' turn them back into enum values with Enum.Parse.
        CmbBaud.SelectedIndex = 0 : CmbDataBit.SelectedIndex = 0 : CmbParity.SelectedIndex = 0 : CmbStopBit.SelectedIndex = 1
    End Sub

    Private Sub BtnOpenComport_Click(sender As Object, e As EventArgs) Handles BtnOpenComport.Click
        Try
            ' A new port is built only when none exists or the old one is closed; the string items
            ' from the combos are converted to the constructor's integer and enum parameters.
            If RS232 Is Nothing OrElse RS232.IsOpen = False Then RS232 = New SerialPort(CmbCOM.SelectedItem.ToString, CmbBaud.SelectedItem, [Enum].Parse(GetType(Parity), CmbParity.SelectedItem), CmbDataBit.SelectedItem, [Enum].Parse(GetType(StopBits), CmbStopBit.SelectedItem))
            mReceiveByte = 0
            ' Opening a port that is already open throws, so the handler jumps to its message box
            ' and the worker and timers are not started again.
            RS232.Open()
            ' The radio buttons allow one choice, so at most one of these lines changes the
            ' encoding; with none checked the port keeps its own default.
            If rbn_ASCII.Checked = True Then RS232.Encoding = New System.Text.ASCIIEncoding
            If rbn_UTF7.Checked = True Then RS232.Encoding = New System.Text.UTF7Encoding
            If rbn_UTF8.Checked = True Then RS232.Encoding = New System.Text.UTF8Encoding
            If rbn_UTF32.Checked = True Then RS232.Encoding = New System.Text.UTF32Encoding
            If rbn_Unicode.Checked = True Then RS232.Encoding = New System.Text.UnicodeEncoding
            If rbn_BigEndianUnicode.Checked = True Then RS232.Encoding = System.Text.Encoding.BigEndianUnicode
            If rbn_Default.Checked = True Then RS232.Encoding = System.Text.Encoding.Default
            ' Cancellation is enabled so the close handler can ask the worker to stop with
            ' CancelAsync.
            BkWorker.WorkerSupportsCancellation = True
            BkWorker.RunWorkerAsync()
            ' The pin timer and the continuous-send timer start only after the port is open and
            ' the worker is running.
            Timer_PinDetectComportAllmode.Enabled = True
            Timer_continue_send_allmode.Enabled = True
            TabControl1.Visible = True
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub BtnCloseComport_Click(sender As Object, e As EventArgs) Handles BtnCloseComport.Click
        ' Timers and the worker are stopped before the port is closed, so no tick runs against a
        ' closed port from here on.
        TabControl_FX_SelectedIndexChanged(sender, e)
        Timer_PinDetectComportAllmode.Enabled = False
        Timer_continue_send_allmode.Enabled = False
        ' CancelAsync only requests a stop; the worker has to notice the request itself, so the
        ' port can be closed while it is still finishing.
        If BkWorker.IsBusy Then BkWorker.CancelAsync()
        If RS232 IsNot Nothing Then RS232.Close()
        TabControl1.Visible = False
    End Sub

    Private Sub Form_08_MitsubishiFX_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' The port is shut first; cancelling the close keeps this form alive so it can be shown
        ' again from the index form.
        Call BtnCloseComport_Click(sender, e)
        e.Cancel = True
        Me.Hide()
        Form_00_index.Show()
    End Sub

    Private Sub BtnSend_Text_Click(sender As Object, e As EventArgs) Handles BtnSend_Text.Click
        Try
            ' The checksum covers only the body text, not the head and tail bytes, and is shown
            ' before sending even if the write then fails.
            Txt_checksum.Text = Form_21_PanasonicPlc.Mitsubishi_FX_checkSum(TxtSend_Text.Text)
            ' The frame is head bytes, then the encoded body, then tail bytes, then the checksum
            ' encoded as text, joined in that order into one buffer.
            Dim SendBuff() As Byte = Form_21_PanasonicPlc.HexBytes(TxtSend_Text_head.Text).Concat(RS232.Encoding.GetBytes(TxtSend_Text.Text)).Concat(Form_21_PanasonicPlc.HexBytes(TxtSend_Text_tail.Text)).Concat(RS232.Encoding.GetBytes(Txt_checksum.Text)).ToArray()
            RS232.Write(SendBuff, 0, SendBuff.Length)
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub BtnSend_Hex_Click(sender As Object, e As EventArgs) Handles BtnSend_Hex.Click
        Try
            ' The hex text is sent exactly as converted, with no framing or checksum added.
            Dim SendBuff() As Byte = Form_21_PanasonicPlc.HexBytes(TxtSend_HEX.Text)
            RS232.Write(SendBuff, 0, SendBuff.Length)
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Button_SendModbusRTU_allmode_Click(sender As Object, e As EventArgs) Handles Button_SendModbusRTU_allmode.Click
        Try
            ' The CRC handler fills Label_crc_ok_allmode first; only that label's text, with the
            ' CRC appended, is sent.
            Button_CRC_cal_allmode_Click(sender, e)
            Dim SendBuff() As Byte = Form_21_PanasonicPlc.HexBytes(Label_crc_ok_allmode.Text)
            RS232.Write(SendBuff, 0, SendBuff.Length)
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Button_SendModbusAscii_allmode_Click(sender As Object, e As EventArgs) Handles Button_SendModbusAscii_allmode.Click
        Try
            ' Counts the characters after the first one, which must come in pairs; ":0103" leaves
            ' "0103", four characters, while ":010" leaves three and is rejected.
            If Len(Mid(TextBox_send_ModbusAscii_allmode.Text, 2, Len(TextBox_send_ModbusAscii_allmode.Text) - 1)) Mod 2 = 1 Then
                ' A bad length stops all four continuous-send modes, so the error is not raised
                ' again on every timer tick.
                CheckBox_continue_SendText_allmode.Checked = False
                CheckBox_continue_SendHEX_allmode.Checked = False
                CheckBox_continue_SendRTU_allmode.Checked = False
                CheckBox_continue_SendAscii_allmode.Checked = False
                MsgBox(" 輸入字串長度不正確, 請修改 ")
                Exit Sub
            End If
            Button_LRC_cal_allmode_Click(sender, e)
            ' The text and its LRC go out as a string through the port encoding, ended by CR and
            ' LF.
            RS232.Write(Label_LRC_ok_allmode.Text & vbCrLf)
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ' Calccrc16Sum returns the input with the CRC appended low byte first.
    Private Sub Button_CRC_cal_allmode_Click(sender As Object, e As EventArgs) Handles Button_CRC_cal_allmode.Click
        Try
            Label_crc_ok_allmode.Text = Form_21_PanasonicPlc.Calccrc16Sum(Text_send_modbusRTU_allmode.Text)
            ' Takes the last four characters; if the result ends in 1A2B, this label shows 1A2B.
            label_crc_16_byte_allmode.Text = Mid(Label_crc_ok_allmode.Text, Len(Label_crc_ok_allmode.Text) - 3)
            ' The first pair is the low byte: 1A as L and 2B as H in that example.
            Label_CRC_16_L_allmode.Text = Mid(label_crc_16_byte_allmode.Text, 1, 2)
            Label_CRC_16_H_allmode.Text = Mid(label_crc_16_byte_allmode.Text, 3, 2)
            ' The swapped labels show the same two bytes in high-then-low order.
            Label_CRC_16_H_contrary_allmode.Text = Label_CRC_16_L_allmode.Text
            Label_CRC_16_L_contrary_allmode.Text = Label_CRC_16_H_allmode.Text
            ' The send button calls this too; the error then goes to its Catch, and nothing is sent.
        Catch ex As Exception When sender Is Button_CRC_cal_allmode
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Button_LRC_cal_allmode_Click(sender As Object, e As EventArgs) Handles Button_LRC_cal_allmode.Click
        Try
            Label_num3_allmode.Text = Form_21_PanasonicPlc.Calclrc16Sum(TextBox_send_ModbusAscii_allmode.Text)
            ' The frame to send is the typed text with the LRC characters appended at its end.
            Label_LRC_ok_allmode.Text = TextBox_send_ModbusAscii_allmode.Text & Label_num3_allmode.Text
            ' The send button calls this too; the error then goes to its Catch, and nothing is sent.
        Catch ex As Exception When sender Is Button_LRC_cal_allmode
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Timer_PinDetectComportAllmode_Tick(sender As Object, e As EventArgs) Handles Timer_PinDetectComportAllmode.Tick
        ' Each tick reports the CTS, DSR and CD lines by passing each change kind to
        ' DisplayPinState in turn.
        DisplayPinState(SerialPinChange.CtsChanged)
        DisplayPinState(SerialPinChange.DsrChanged)
        DisplayPinState(SerialPinChange.CDChanged)
    End Sub

End Class
