' Partial form class that prepares three read-only, three-column grids when it loads and then
' fills each through its matching Show_ method, using Current_count and total_sentence as shared
' state. Closing the form only hides it and shows Form_00_index, so the instance, grid contents
' and timers survive for the next Show. Volume buttons send WM_APPCOMMAND messages to the form's
' own window, once per click and repeatedly through two timers while a button is held. A CSV file
' read by Reader can replace the contents of the first grid, written cell by cell.
Partial Public Class Form_31_English
    Inherits System.Windows.Forms.Form

    Private Sub Form_31_English_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Reset before any grid is built so the counter starts at zero on every load.
            Current_count = 0 '計錄有幾篇文章
            ' Each Initial_ call sizes and labels its grid before the matching Show_ call writes
            ' into it; an exception escaping any call skips all later calls and is reported once
            ' here.
            Call Initial_Dgv_English_2728()
            Call Show_English_2728()

            Call Initial_Dgv_English_Everyday115() 'initial data grid view and show up today datas
            Call Show_English_Everyday115()

            Call Initial_Dgv_Practise()
            Call Show_English_Practise()
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
    Private Sub Initial_Dgv_English_2728()
        Try
            DGV_2728.Rows.Clear()
            DGV_2728.ClipboardCopyMode = DataGridViewClipboardCopyMode.Disable
            ' Each assignment replaces the previous one, so the grid keeps EnableWithoutHeaderText
            ' and copied cells never include header text.
            DGV_2728.ClipboardCopyMode = DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
            DGV_2728.ClipboardCopyMode = DataGridViewClipboardCopyMode.EnableWithAutoHeaderText
            DGV_2728.ClipboardCopyMode = DataGridViewClipboardCopyMode.EnableWithoutHeaderText

            ' Row 0 holds an in-grid header and the data starts at row 1. Btn_Readcsv_2728_Click
            ' writes rows 1 through 1500, so RowCount must exceed 1500 or that loader stops with
            ' an index error.
            DGV_2728.RowCount = total_sentence + 3
            DGV_2728.ColumnCount = 3
            DGV_2728.RowHeadersWidth = 18

            DGV_2728.Enabled = True
            ' ReadOnly blocks user edits only; code can still assign cell values.
            DGV_2728.ReadOnly = True
            DGV_2728.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            DGV_2728.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.None

            DGV_2728.TopLeftHeaderCell.Value = "" '第一格

            DGV_2728.Rows(0).HeaderCell.Value = ""

            DGV_2728.Rows(0).HeaderCell.Style.BackColor = Color.Aqua

            DGV_2728.Columns(0).Frozen = True
            ' Freezing column 0 and row 0 keeps the index column and the in-grid header row
            ' visible while the rest scrolls.
            DGV_2728.Rows(0).Frozen = True 'freeze即使scroll仍凍結
            DGV_2728.Columns(0).HeaderCell.Value = "serial no"
            DGV_2728.Columns(1).HeaderCell.Value = "English"
            DGV_2728.Columns(2).HeaderCell.Value = "中文"

            DGV_2728.Item(0, 0).Value = "Index"
            DGV_2728.Item(1, 0).Value = "English"
            DGV_2728.Item(2, 0).Value = "中文"

            DGV_2728.Item(0, 0).Style.BackColor = Color.Aqua
            DGV_2728.Item(1, 0).Style.BackColor = Color.Aqua
            DGV_2728.Item(2, 0).Style.BackColor = Color.Aqua
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub Initial_Dgv_English_Everyday115()
        Try
            DGV_English_Everyday115.Rows.Clear()

            DGV_English_Everyday115.ClipboardCopyMode = DataGridViewClipboardCopyMode.Disable
            DGV_English_Everyday115.ClipboardCopyMode = DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
            DGV_English_Everyday115.ClipboardCopyMode = DataGridViewClipboardCopyMode.EnableWithAutoHeaderText
            DGV_English_Everyday115.ClipboardCopyMode = DataGridViewClipboardCopyMode.EnableWithoutHeaderText

            ' Fixed size of 118 rows, independent of total_sentence: header row 0, data rows 1 to
            ' 115, and two spare rows.
            DGV_English_Everyday115.RowCount = 115 + 3
            DGV_English_Everyday115.ColumnCount = 3
            DGV_English_Everyday115.RowHeadersWidth = 18

            DGV_English_Everyday115.Enabled = True
            DGV_English_Everyday115.ReadOnly = True
            DGV_English_Everyday115.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            DGV_English_Everyday115.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.None

            DGV_English_Everyday115.TopLeftHeaderCell.Value = "" '第一格

            DGV_English_Everyday115.Rows(0).HeaderCell.Value = ""

            DGV_English_Everyday115.Rows(0).HeaderCell.Style.BackColor = Color.Aqua

            DGV_English_Everyday115.Columns(0).Frozen = True
            DGV_English_Everyday115.Rows(0).Frozen = True 'freeze即使scroll仍凍結
            DGV_English_Everyday115.Columns(0).HeaderCell.Value = "serial no"
            DGV_English_Everyday115.Columns(1).HeaderCell.Value = "English"
            DGV_English_Everyday115.Columns(2).HeaderCell.Value = "中文"

            DGV_English_Everyday115.Item(0, 0).Value = "Index"
            DGV_English_Everyday115.Item(1, 0).Value = "English"
            DGV_English_Everyday115.Item(2, 0).Value = "中文"

            DGV_English_Everyday115.Item(0, 0).Style.BackColor = Color.Aqua
            DGV_English_Everyday115.Item(1, 0).Style.BackColor = Color.Aqua
            DGV_English_Everyday115.Item(2, 0).Style.BackColor = Color.Aqua
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
    Private Sub Initial_Dgv_Practise()
        Try
            DGV_Practise.Rows.Clear()

            DGV_Practise.ClipboardCopyMode = DataGridViewClipboardCopyMode.Disable
            DGV_Practise.ClipboardCopyMode = DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
            DGV_Practise.ClipboardCopyMode = DataGridViewClipboardCopyMode.EnableWithAutoHeaderText
            DGV_Practise.ClipboardCopyMode = DataGridViewClipboardCopyMode.EnableWithoutHeaderText

            ' Sized exactly like the Everyday115 grid, with the same header row and frozen cells.
            DGV_Practise.RowCount = 115 + 3
            DGV_Practise.ColumnCount = 3
            DGV_Practise.RowHeadersWidth = 18

            DGV_Practise.Enabled = True
            DGV_Practise.ReadOnly = True
            DGV_Practise.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            DGV_Practise.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.None

            DGV_Practise.TopLeftHeaderCell.Value = "" '第一格

            DGV_Practise.Rows(0).HeaderCell.Value = ""

            DGV_Practise.Rows(0).HeaderCell.Style.BackColor = Color.Aqua

            DGV_Practise.Columns(0).Frozen = True
            DGV_Practise.Rows(0).Frozen = True 'freeze即使scroll仍凍結
            DGV_Practise.Columns(0).HeaderCell.Value = "serial no"
            DGV_Practise.Columns(1).HeaderCell.Value = "English"
            DGV_Practise.Columns(2).HeaderCell.Value = "中文"

            DGV_Practise.Item(0, 0).Value = "Index"
            DGV_Practise.Item(1, 0).Value = "English"
            DGV_Practise.Item(2, 0).Value = "中文"

            DGV_Practise.Item(0, 0).Style.BackColor = Color.Aqua
            DGV_Practise.Item(1, 0).Style.BackColor = Color.Aqua
            DGV_Practise.Item(2, 0).Style.BackColor = Color.Aqua

        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub Form_31_English_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Stop both autoplay timers before hiding, so their Tick handlers do not keep running on a
        ' form the user cannot see.
        Timer_autoplay_2728.Enabled = False
        Timer_autoplay_115.Enabled = False
        ' Cancelling the close keeps this instance alive for Form_00_index to show again; without
        ' it, closing the form would dispose it.
        e.Cancel = True
        Me.Hide()
        Form_00_index.Show()

    End Sub

    Private Sub Form_31_English_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Stops the same timers if the close does go ahead.
        Timer_autoplay_2728.Enabled = False
        Timer_autoplay_115.Enabled = False
    End Sub

    Private Sub Volume_up_Click()
        ' The up and down helpers send identical arguments except the last one. The mute helper
        ' also differs in the third argument.
        SendMessage(Me.Handle, WM_APPCOMMAND, 197266, 655360)
    End Sub
    Private Sub Volume_down_Click()
        SendMessage(Me.Handle, WM_APPCOMMAND, 197266, 589824)
    End Sub
    Private Sub Volume_mute_Click()
        SendMessage(Me.Handle, WM_APPCOMMAND, 2100912, 524288)
    End Sub
    Private Sub BtnUp_Click(sender As Object, e As EventArgs) Handles BtnUp.Click
        ' A Click also fires after the MouseUp that ends a hold, so holding the button gives the
        ' timer's steps plus one more.
        Call Volume_up_Click()
    End Sub

    Private Sub BtnMute_Click(sender As Object, e As EventArgs) Handles BtnMute.Click
        Call Volume_mute_Click()
    End Sub

    Private Sub BtnDown_Click(sender As Object, e As EventArgs) Handles BtnDown.Click
        Call Volume_down_Click()
    End Sub

    Private Sub BtnUp_MouseDown(sender As Object, e As MouseEventArgs) Handles BtnUp.MouseDown
        ' While the button is held, Timer_volume_up repeats the step on every Tick; MouseUp
        ' disables it again.
        Timer_volume_up.Enabled = True
    End Sub

    Private Sub BtnUp_MouseUp(sender As Object, e As MouseEventArgs) Handles BtnUp.MouseUp
        Timer_volume_up.Enabled = False
    End Sub

    Private Sub BtnDown_MouseDown(sender As Object, e As MouseEventArgs) Handles BtnDown.MouseDown
        Timer_volume_down.Enabled = True
    End Sub

    Private Sub BtnDown_MouseUp(sender As Object, e As MouseEventArgs) Handles BtnDown.MouseUp
        Timer_volume_down.Enabled = False
    End Sub

    Private Sub Timer_volume_up_Tick(sender As Object, e As EventArgs) Handles Timer_volume_up.Tick
        Call Volume_up_Click()
    End Sub

    Private Sub Timer_volume_down_Tick(sender As Object, e As EventArgs) Handles Timer_volume_down.Tick
        Call Volume_down_Click()
    End Sub

    Private Sub BtnZero_Click(sender As Object, e As EventArgs) Handles BtnZero.Click
        ' Sends 50 single down steps back to back, with no check of the current level.
        For i As Integer = 1 To 50
            Call Volume_down_Click()
        Next i
    End Sub
    Private Sub Btn_Readcsv_2728_Click(sender As Object, e As EventArgs) Handles Btn_Readcsv_2728.Click
        Try

            Dim FileArray() As String
            Dim RowArray() As String
            Dim ColArray() As String
            Dim i, j As Integer
            ' The grid is hidden while it fills so it does not repaint after each cell write. It
            ' is made visible again after the loop finishes or when loading fails.
            DGV_2728.Visible = False

            ' Splitting on carriage return alone leaves a line feed at the start of each later
            ' entry. That lands in field 0, which the loop below never copies.
            FileArray = Reader("save\English.csv").Split(ControlChars.Cr)
            ColArray = FileArray(0).Split(","c)

            ColArray = FileArray(1).Split(","c)
            ColArray = FileArray(2).Split(","c)
            ' File entries 2 to 1501 go into grid rows 1 to 1500, so entries 0 and 1 are not
            ' shown. For example, entry 2 "a,1,apple,蘋果" puts "1", "apple" and "蘋果" in row 1. A
            ' shorter file raises an index error partway through, and the rows written so far stay
            ' in the grid.
            For i = 2 To 1500 + 1
                RowArray = FileArray(i).Split(","c)
                For j = 1 To 3
                    ' Fields 1 to 3 fill grid columns 0 to 2, so every entry needs at least four
                    ' comma-separated fields.
                    DGV_2728.Item(j - 1, i - 1).Value = CStr(RowArray(j))
                Next j
                Lbl_Index.Text = CStr(i - 1)
                ' Lets the label update and other queued events run during the long loop; because
                ' of that, other handlers can run before the loop ends.
                System.Windows.Forms.Application.DoEvents()
            Next i
            DGV_2728.Visible = True
        Catch ex As Exception
            ' Makes the grid visible again after a failure, so a bad file does not leave it
            ' hidden.
            DGV_2728.Visible = True
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    ''' <summary>
    ''' Returns the whole file as one string. A relative path such as "save\English.csv" is resolved
    ''' against the process's current directory.
    ''' </summary>
    Function Reader(ByVal path As String) As String '讀檔案
        Dim sr As New System.IO.StreamReader(path)
        Dim a As String = sr.ReadToEnd
        sr.Close()
        Return a
    End Function

End Class
