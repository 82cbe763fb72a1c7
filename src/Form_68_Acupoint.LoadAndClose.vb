' Sets up a read-only, unsortable grid when the form loads, then starts a timer; closing only
' hides this form and shows the index form, and the Next button raises the shared acupointId and
' loads the matching detail page in the embedded browser.
Partial Public Class Form_68_Acupoint
    Inherits System.Windows.Forms.Form

    Private Sub Form_68_Acupoint_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            DGV_Acupoint.Rows.Clear()

            DGV_Acupoint.RowCount = 505
            DGV_Acupoint.ColumnCount = 8

            DGV_Acupoint.RowHeadersWidth = 30
            DGV_Acupoint.Enabled = True
            DGV_Acupoint.ReadOnly = True
            DGV_Acupoint.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            DGV_Acupoint.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.None

            DGV_Acupoint.TopLeftHeaderCell.Value = ""
            DGV_Acupoint.Rows(0).HeaderCell.Value = ""
            DGV_Acupoint.Rows(0).HeaderCell.Style.BackColor = Color.Aqua
            ' Freezing column 3 keeps columns 0 to 3 in view during sideways scrolling; freezing
            ' row 0 keeps it at the top.
            DGV_Acupoint.Columns(3).Frozen = True
            DGV_Acupoint.Rows(0).Frozen = True

            DGV_Acupoint.Columns(0).HeaderCell.Value = "Index"
            DGV_Acupoint.Columns(1).HeaderCell.Value = "meridians"
            DGV_Acupoint.Columns(2).HeaderCell.Value = "Acupoint"

            ' The bound 7 matches ColumnCount 8, so changing the column count means changing this
            ' loop too.
            For i = 0 To 7
                DGV_Acupoint.Columns(i).SortMode = DataGridViewColumnSortMode.NotSortable
            Next

            Timer_showAcupoint.Enabled = True

        Catch ex As Exception
            ' A setup failure is shown in a message box, and the form still opens.
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Form_68_Acupoint_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Cancelling the close keeps this form instance alive, so reopening it keeps the grid and
        ' the current acupointId.
        e.Cancel = True
        Me.Hide()
        Form_00_index.Show()
    End Sub

    Private Sub Btn_Next_Click(sender As Object, e As EventArgs) Handles Btn_Next.Click
        ' acupointId starts at 1, so the first click opens entry 2. Nothing limits how high it goes.
        acupointId += 1
        WebBrowser1.Navigate("https://www.kingnet.com.tw/tcm/acupoint_detail?acupointid=" + acupointId.ToString)
    End Sub

End Class
