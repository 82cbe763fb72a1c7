' Lets the user browse an acupoint table in a grid. Selecting a row shows that row's details and
' its meridian and acupoint pictures. The form also supports search, CSV export, owner-drawn tabs
' and a relayout on resize. A one-shot timer tick hides the grid, fills it and the parallel
' per-row arrays from a CSV, then shows it again. Play_pic then reads those arrays by the grid's
' current row index, so grid row i and array slot i must stay in step.
Imports Microsoft.VisualBasic.FileIO
Imports System.Data.SqlClient
Imports System.IO
Imports System.Text
Imports System.Threading
Imports System.Management
Imports System.Runtime.InteropServices.Marshal
Imports System
Imports System.Drawing.Drawing2D
Imports System.Windows

Partial Public Class Form_68_Acupoint
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Any mouse release in the grid refreshes the details and pictures for the current row, even
    ''' when the click did not change the row.
    ''' </summary>
    Private Sub DGV_Acupoint_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles DGV_Acupoint.MouseUp
        Play_pic()
    End Sub

    Private Sub DGV_Acupoint_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles DGV_Acupoint.KeyUp
        ' Only arrow Up and Down refresh the display here; other keys leave it as it is.
        If e.KeyCode = System.Windows.Forms.Keys.Up Or e.KeyCode = System.Windows.Forms.Keys.Down Then
            Play_pic()
        End If
        ' Shows the numeric key code of every released key, converted to text.
        Label3.Text = e.KeyCode
    End Sub

    Private Sub Play_pic()
        Dim indx As Integer
        Try
            ' The row index passes through Label1 and Val into indx. If this block throws before
            ' indx is set, indx stays 0 and the pictures below are looked up for array slot 0.
            Label1.Text = DGV_Acupoint.CurrentCellAddress.Y
            indx = Val(Label1.Text)
            Lbl_Index.Text = DGV_Acupoint.CurrentCellAddress.Y
            Lbl_show_meridians.Text = "經絡:  " & Meridian(indx)
            Lbl_show_Acupoint.Text = "穴名:  " & Acupoint(indx)
            Lbl_show_Funtion.Text = "功效:  " & Funtion(indx)
            Lbl_show_Alias.Text = "別名:  " & Alias__(indx)
        Catch ex As Exception
            Label4.Text = ex.Message
        End Try

        Try
            PictureBox_meridians.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
            ' Disposing the previous image releases the file that Image.FromFile keeps open. If
            ' the new load then fails, the catch clears the reference so the disposed image is
            ' never painted.
            If PictureBox_meridians.Image IsNot Nothing Then PictureBox_meridians.Image.Dispose()
            ' The path is relative to the current working directory, so the file name is the
            ' meridian text plus .png.
            Dim path1 As String = "appendix\Acupoint_pic\" & Meridian(indx) & ".png"
            PictureBox_meridians.Image = System.Drawing.Image.FromFile(path1)
        Catch ex As Exception
            Label4.Text = ex.Message
            PictureBox_meridians.Image = Nothing
        End Try

        Try
            If PictureBox_Acupoint.Image IsNot Nothing Then PictureBox_Acupoint.Image.Dispose()
            ' Pumps pending messages twice and waits 50 ms, so the emptied box can repaint before
            ' the next file is read.
            PictureBox_Acupoint.Image = Nothing : System.Windows.Forms.Application.DoEvents() : System.Windows.Forms.Application.DoEvents() : Thread.Sleep(50)
            PictureBox_Acupoint.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
            Dim path1 As String = "appendix\Acupoint_pic\" & Acupoint(indx) & ".png"
            PictureBox_Acupoint.Image = System.Drawing.Image.FromFile(path1)
        Catch ex As Exception
            Label4.Text = ex.Message
            PictureBox_Acupoint.Image = Nothing
        End Try
    End Sub

    Private Sub Timer_showAcupoint_Tick(sender As Object, e As EventArgs) Handles Timer_showAcupoint.Tick
        ' Disabling first makes the tick run once, so the CSV is loaded a single time; the grid
        ' stays hidden while it fills.
        Timer_showAcupoint.Enabled = False
        DGV_Acupoint.Visible = False
        Show_Acupoint()
    End Sub

    ''' <summary>
    ''' Loads the acupoint list from appendix\Acupoint.csv, in the layout Btn_AcupointSaveCsv_Click
    ''' writes: a header line, the empty grid row 0, then ",Index,meridian,acupoint,alias,function,classical,
    ''' modern,Wu Changxin," for grid rows 1 onward. The arrays and the grid keep the same row order for Play_pic.
    ''' </summary>
    Private Sub Show_Acupoint()
        Try
            DGV_Acupoint.Columns(3).HeaderCell.Value = "Alias"
            DGV_Acupoint.Columns(4).HeaderCell.Value = "Function"
            DGV_Acupoint.Columns(5).HeaderCell.Value = "Classical"
            DGV_Acupoint.Columns(6).HeaderCell.Value = "Modern"
            DGV_Acupoint.Columns(7).HeaderCell.Value = "Wu Changxin"
            Dim lines() As String = IO.File.ReadAllLines("appendix\Acupoint.csv")
            For i = 1 To Math.Min(lines.Length - 2, total_acupoints)
                Dim f() As String = lines(i + 1).Split(","c)
                ' A line with fewer than 9 fields ends loading, and the rows after it keep
                ' whatever they already held.
                If f.Length < 9 Then Exit For
                Index__(i) = f(1) : Meridian(i) = f(2) : Acupoint(i) = f(3) : Alias__(i) = f(4)
                Funtion(i) = f(5) : classical(i) = f(6) : modern(i) = f(7) : Wu_Changxin(i) = f(8)
                ' Field 0, the row header text that export writes, is skipped; fields 1 to 8 fill
                ' grid columns 0 to 7.
                For j = 0 To 7 : DGV_Acupoint.Item(j, i).Value = f(j + 1) : Next
            Next
            DGV_Acupoint.Visible = True
        Catch ex As Exception
            ' The grid is shown again on failure too, because the timer tick hid it.
            DGV_Acupoint.Visible = True
            System.Windows.Forms.MessageBox.Show(Me, ex.Message, "Error", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        Try
            ' An empty box matches every non-empty cell, because Contains with an empty string is
            ' true.
            Dim searchText As String = TxtSearch.Text.Trim()
            ' Scans row by row and left to right, starting from the top on each press. Every match
            ' moves the current cell, refreshes the display and waits for a Yes/No answer.
            For Each row As System.Windows.Forms.DataGridViewRow In DGV_Acupoint.Rows

                For Each cell As System.Windows.Forms.DataGridViewCell In row.Cells
                    If cell.Value IsNot Nothing AndAlso cell.Value.ToString().Contains(searchText) Then
                        DGV_Acupoint.CurrentCell = cell
                        Lbl_Index.Text = DGV_Acupoint.CurrentCellAddress.Y
                        Call Play_pic()
                        ' Yes goes on to the next cell; No leaves without showing the final
                        ' message.
                        Select Case MsgBox(" 是否繼續搜尋 " & vbLf & " ? ", vbYesNo, "搜尋")
                            Case vbOK, vbYes
                            Case Else
                                Exit Sub
                        End Select
                    End If
                Next
            Next
            ' Reached once every cell has been checked, whether or not anything matched.
            System.Windows.Forms.MessageBox.Show("No matching text found" & vbLf & "or" & vbLf & "Search completed。")
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(Me, ex.Message, "Error", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub Btn_AcupointSaveCsv_Click(sender As Object, e As EventArgs)
        Try
            Dim path As String : path = "Acupoint.csv"
            path = "save\" & path
            ' Upper bound total_acupoints + 2 gives a header line, total_acupoints + 1 data lines
            ' and a last entry left Nothing, which is written as an empty line. For example, 360
            ' gives 363 lines: header, 361 rows, blank.
            Dim File_txt(total_acupoints + 2) As String
            ' The header line holds the top-left header value, then each column header, with each
            ' one followed by a comma.
            File_txt(0) = DGV_Acupoint.TopLeftHeaderCell.Value & ","
            For i = 0 To DGV_Acupoint.Columns.Count - 1
                File_txt(0) = File_txt(0) & DGV_Acupoint.Columns(i).HeaderText & ","
            Next

            Dim j As Integer
            ' Needs at least total_acupoints + 1 grid rows, or the indexer throws and the message
            ' box shows it.
            For j = 1 To total_acupoints + 1
                File_txt(j) = ""
                ' Each data line starts with the row header value, which is the extra leading
                ' field that Show_Acupoint skips as f(0). A Nothing cell concatenates as an empty
                ' field.
                File_txt(j) = DGV_Acupoint.Rows(j - 1).HeaderCell.Value & ","
                For i = 0 To DGV_Acupoint.Columns.Count - 1 : File_txt(j) = File_txt(j) & DGV_Acupoint.Item(i, j - 1).Value & "," : Next
            Next
            Dim txt_all As String : txt_all = ""
            ' Every entry, including the trailing Nothing one, ends with CRLF.
            For Each lne As String In File_txt : txt_all = txt_all & lne & vbCrLf : Next
            ' The save folder must already exist, or the FileStream throws and the message box
            ' reports it.
            SaveUtf8WithBom(path, txt_all) ' UTF-8 帶有 BOM
            Lbl_show_Funtion.Text = path & "     save finish"
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(Me, ex.Message, "Error", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
        End Try

    End Sub
    Private Sub SaveUtf8WithBom(savename As String, data As String)
        ' GetBytes does not emit the preamble, so the BOM is written separately before the data.
        Dim strUtf8 As New System.Text.UTF8Encoding(True)
        Dim bEncoded As Byte() = strUtf8.GetBytes(data)

        ' FileMode.Create replaces any existing file of that name.
        Dim fs As New IO.FileStream(savename, IO.FileMode.Create)
        Dim bPreamble As Byte() = strUtf8.GetPreamble()

        ' 寫入 BOM
        fs.Write(bPreamble, 0, bPreamble.Length)

        ' 寫入資料
        fs.Write(bEncoded, 0, bEncoded.Length)

        ' 釋放資料流
        fs.Close()
    End Sub

    Private Sub Btn_Export_Click(sender As Object, e As EventArgs) Handles Btn_Export.Click
        ' Export reuses the save handler, passing the same sender and arguments.
        Btn_AcupointSaveCsv_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Owner-draws each tab with a light gray background and centred text. The selected tab is
    ''' yellow and enlarged by 2 pixels on each side.
    ''' </summary>
    Private Sub TabControl1_DrawItem(sender As Object, e As System.Windows.Forms.DrawItemEventArgs) Handles TabControl1.DrawItem

        Dim tp As System.Windows.Forms.TabPage
        Dim br As SolidBrush
        Dim sb As SolidBrush
        Dim sf As StringFormat
        Dim r As Rectangle
        tp = TabControl1.TabPages(e.Index) 'Draw a item

        r = TabControl1.GetTabRect(e.Index)
        br = New SolidBrush(Color.LightGray)

        sb = New SolidBrush(Color.Black)

        sf = New StringFormat

        sf.Alignment = StringAlignment.Center
        sf.LineAlignment = StringAlignment.Center

        If ((e.State And System.Windows.Forms.DrawItemState.Selected) = System.Windows.Forms.DrawItemState.Selected) Then
            br.Color = Color.Yellow
            sb.Color = Color.Black
            r.Inflate(2, 2)
        End If

        'TabAlignment 包含 Bottom Left Right Top
        If TabControl1.Alignment = System.Windows.Forms.TabAlignment.Left Or TabControl1.Alignment = System.Windows.Forms.TabAlignment.Right Then
            ' For side tabs, the drawing is rotated about the tab centre so the text runs along
            ' the tab: 90 degrees for Right and 270 for Left.
            Dim a As Single

            a = 90

            If TabControl1.Alignment = System.Windows.Forms.TabAlignment.Left Then
                a = 270
            End If

            Dim pt As PointF

            pt = New Point(r.Left + r.Width \ 2, r.Top + r.Height \ 2)

            e.Graphics.TranslateTransform(pt.X, pt.Y)

            e.Graphics.RotateTransform(a)

            ' Width and height swap, and the rectangle is centred on the rotated origin. For
            ' example, a 30 by 100 tab at (0,0) becomes (-50,-15,100,30).
            r = New Rectangle(-r.Height \ 2, -r.Width \ 2, r.Height, r.Width)

        End If

        e.Graphics.FillRectangle(br, r)

        e.Graphics.DrawString(tp.Text, e.Font, sb, r, sf)

        ' Clears the rotation so the next tab drawn starts from an unrotated Graphics.
        e.Graphics.ResetTransform()

        br.Dispose()

        sb.Dispose()

        sf.Dispose()
    End Sub

    Private Sub Form_68_Acupoint_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        ' The right half of the form holds the acupoint picture and labels. For example, width
        ' 1000 and height 800 give x 500, an acupoint picture 470 wide, a meridian picture 480
        ' wide, and 370 tall for both. The Double quotients are rounded to Integer on assignment.
        Dim w As Integer : w = Me.Size.Width / 2
        PictureBox_Acupoint.Location = New Point(w, PictureBox_Acupoint.Location.Y)
        PictureBox_Acupoint.Width = Me.Size.Width / 2 - 30
        Dim h As Integer : h = Me.Size.Height - 430
        PictureBox_Acupoint.Height = h
        PictureBox_meridians.Width = Me.Size.Width / 2 - 20
        PictureBox_meridians.Height = h
        Lbl_show_Acupoint.Location = New Point(w, Lbl_show_Acupoint.Location.Y)
        Lbl_show_Alias.Location = New Point(w, Lbl_show_Alias.Location.Y)
        Lbl_show_Funtion.Location = New Point(w, Lbl_show_Funtion.Location.Y)
    End Sub

End Class
