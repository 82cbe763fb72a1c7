' Drives sentence playback, speech, search, CSV export and tab drawing for a form built around
' sentence grids. Two timers advance one shared Current_count row pointer through DGV_2728 and
' DGV_English_Everyday115. Each selects column 1 of that row and calls the matching play routine,
' so whichever timer runs reuses the same counter. One synthesizer serves all speech controls: the
' voice button starts BkWorker, whose DoWork picks a voice and queues the text, while pause,
' resume, stop and the rate spinner act on that same object. Search walks DGV_2728 cell by cell
' and fills the index and text labels that the tab handler shows or hides.
Imports System.IO
Imports System.Speech.Synthesis
Imports System.ComponentModel

Partial Public Class Form_31_English
    Inherits System.Windows.Forms.Form

    Private Sub Timer_autoplay_2728_Tick(sender As Object, e As EventArgs) Handles Timer_autoplay_2728.Tick
        Try
            ' Advances the shared row pointer; once it passes total_sentence it wraps to 1, so
            ' rows 1 through total_sentence are cycled and row 0 is never reached by wrapping.
            Current_count += 1
            If Current_count >= total_sentence + 1 Then
                Current_count = 1
            End If
            ' The interval set here is the wait before the next tick and grows with the row
            ' number: row 900 waits 3500 ms, row 901 waits 4000 ms, and any row past 2500 waits
            ' 7000 ms.
            If Current_count <= 900 Then
                Timer_autoplay_2728.Interval = 3500
            ElseIf Current_count <= 1500 Then
                Timer_autoplay_2728.Interval = 4000
            ElseIf Current_count <= 2000 Then
                Timer_autoplay_2728.Interval = 5000
            ElseIf Current_count <= 2500 Then
                Timer_autoplay_2728.Interval = 6000
            Else
                Timer_autoplay_2728.Interval = 7000
            End If
            DGV_2728.CurrentCell = DGV_2728.Item(1, Current_count)
            Play_voice_English_2728()
        Catch ex As Exception
            ' Turning the timer off keeps one bad row from raising the same error box on every
            ' tick.
            Timer_autoplay_2728.Enabled = False
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Timer_autoplay_115_Tick(sender As Object, e As EventArgs) Handles Timer_autoplay_115.Tick
        Try
            Current_count += 1
            ' Wrapping at 116 makes this timer cycle rows 1 to 115.
            If Current_count >= 116 Then
                Current_count = 1
            End If
            DGV_English_Everyday115.CurrentCell = DGV_English_Everyday115.Item(1, Current_count)
            Play_voice_English_Everyday115()
        Catch ex As Exception
            Timer_autoplay_115.Enabled = False
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' GetBytes does not include the byte order mark, so the preamble is written first by hand;
    ''' FileMode.Create replaces any existing file of that name.
    ''' </summary>
    Private Sub SaveUtf8WithBom(savename As String, data As String)
        Dim Utf8WithBom As New System.Text.UTF8Encoding(True)
        Dim encodedString() As Byte = Utf8WithBom.GetBytes(data)
        Dim fs As New System.IO.FileStream(savename, System.IO.FileMode.Create)
        Dim BomAry() As Byte = Utf8WithBom.GetPreamble()
        fs.Write(BomAry, 0, BomAry.Length)
        fs.Write(encodedString, 0, encodedString.Length)
        fs.Close()
    End Sub

    Private Sub Btn_EnglishSaveCsv_Click(sender As Object, e As EventArgs)
        Try
            Dim SaveCsvfileName As String = "English.csv"
            ' The path is relative to the current working directory, and a missing save folder
            ' raises an exception that ends in the error box below.
            SaveCsvfileName = "save\" & SaveCsvfileName
            ' Slot 0 holds the header line and slots 1 to total_sentence+1 hold grid rows 0 to
            ' total_sentence; the last slot stays Nothing and becomes an empty trailing line.
            Dim arrData(total_sentence + 2) As String

            ' Every field, including the last, is followed by a comma, so each line ends with one;
            ' values are written as they are, without quoting.
            arrData(0) = DGV_2728.TopLeftHeaderCell.Value & ","
            For CodeX = 0 To DGV_2728.Columns.Count - 1 'Array 0,0 StartScan code
                arrData(0) = arrData(0) & DGV_2728.Columns.Item(CodeX).HeaderText & ","
            Next

            For CodeY = 1 To total_sentence + 1
                arrData(CodeY) = ""
                arrData(CodeY) = DGV_2728.Rows(CodeY - 1).HeaderCell.Value & ","
                ' Only the first three columns are exported, although the header line lists every
                ' column.
                For CodeX = 0 To 2
                    arrData(CodeY) = arrData(CodeY) & DGV_2728.Item(CodeX, CodeY - 1).Value & ","

                Next
            Next

            Dim strInsert As String = ""
            For Each strTemp In arrData
                strInsert &= strTemp & vbNewLine
            Next
            SaveUtf8WithBom(SaveCsvfileName, strInsert)
            Lbl_show_English.Text = SaveCsvfileName & "     存檔完成"
        Catch ex As Exception  '例外處理的塈始
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error) '顯示訊息盒 
        End Try '例外處理的結束

    End Sub

    Private Sub Btn_voice_Click(sender As Object, e As EventArgs) Handles Btn_voice.Click
        Try
            ' CancelAsync in DoWork throws unless cancellation is supported, so it is switched on
            ' before each start; RunWorkerAsync throws while the worker is still busy, and that
            ' lands in the catch.
            BkWorker.WorkerSupportsCancellation = True
            BkWorker.RunWorkerAsync()

        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub BkWorker_DoWork(sender As Object, e As DoWorkEventArgs) Handles BkWorker.DoWork
        Try
            BkWorker.CancelAsync()
            BkWorker.WorkerSupportsCancellation = False

            Dim input As String = TextBox1.Text
            ' If no voice button is checked the synthesizer keeps its previous voice; SelectVoice
            ' throws for a voice name that is not installed, which the catch reports.
            If Rbn_Gender_Female.Checked Then
                synthesizer.SelectVoice("Microsoft Zira Desktop")
            ElseIf Rbn_Gender_Male.Checked Then
                synthesizer.SelectVoice("Microsoft David Desktop")
            ElseIf Rbn_Gender_Neutral.Checked Then

                synthesizer.SelectVoice("Microsoft Hanhan Desktop")
            ElseIf Rbn_Gender_Yating.Checked Then
                synthesizer.SelectVoice("Microsoft Yating Desktop")
            ElseIf Rbn_Gender_Hanhan.Checked Then
                synthesizer.SelectVoice("Microsoft Hanhan Desktop")
            ElseIf Rbn_Gender_Zhiwei.Checked Then
                synthesizer.SelectVoice("Microsoft Zhiwei Desktop")
            ElseIf Rbn_Gender_Mark.Checked Then
                synthesizer.SelectVoice("Microsoft Mark Desktop")
            End If

            ' SpeakAsync returns at once, so the worker finishes right away while speech goes on
            ' in the synthesizer.
            synthesizer.SpeakAsync(input)
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Btn_pause_Click(sender As Object, e As EventArgs) Handles Btn_pause.Click
        Try
            ' Pausing disables the voice, pause and stop buttons until Btn_Resume_Click enables
            ' them again, leaving resume as the way out of the paused state.
            Btn_voice.Enabled = False
            Btn_pause.Enabled = False
            Btn_Stop.Enabled = False
            synthesizer.Pause()
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Btn_Resume_Click(sender As Object, e As EventArgs) Handles Btn_Resume.Click
        Try
            synthesizer.Resume()
            Btn_voice.Enabled = True
            Btn_pause.Enabled = True
            Btn_Stop.Enabled = True
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub TabControl1_MouseDown(sender As Object, e As MouseEventArgs) Handles TabControl1.MouseDown
        Lbl_showTabcontrolSelectedIndex.Text = TabControl1.SelectedIndex

        ' Tab 0 hides the index and text labels; every other tab shows them.
        Select Case TabControl1.SelectedIndex
            Case 0
                Lbl_Index.Visible = False
                Lbl_show_English.Visible = False
                Lbl_show_Chinese.Visible = False
            Case 1
                Lbl_Index.Visible = True
                Lbl_show_English.Visible = True
                Lbl_show_Chinese.Visible = True
            Case 2
                Lbl_Index.Visible = True
                Lbl_show_English.Visible = True
                Lbl_show_Chinese.Visible = True
            Case Else
                Lbl_Index.Visible = True
                Lbl_show_English.Visible = True
                Lbl_show_Chinese.Visible = True
        End Select
    End Sub

    Private Sub NumUD_Rate_ValueChanged(sender As Object, e As EventArgs) Handles NumUD_Rate.ValueChanged
        ' SpeechSynthesizer accepts rates from -10 to 10; a value outside that range throws here,
        ' and this handler has no catch.
        synthesizer.Rate = CInt(NumUD_Rate.Value)
    End Sub

    Private Sub Btn_Stop_Click(sender As Object, e As EventArgs) Handles Btn_Stop.Click
        Try
            ' Cancels the sentence being spoken and any still queued by SpeakAsync.
            synthesizer.SpeakAsyncCancelAll()
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        Try
            Dim msgBoxResult As Integer
            ' Contains is case-sensitive, and an empty term matches every cell that has a value,
            ' so a blank search stops at the first such cell.
            Dim searchTerm As String = TextBox2.Text.Trim()
            For Each row As DataGridViewRow In DGV_2728.Rows
                For Each cell As DataGridViewCell In row.Cells
                    ' 检查单元格内容是否包含搜索词
                    If cell.Value IsNot Nothing AndAlso cell.Value.ToString().Contains(searchTerm) Then
                        DGV_2728.CurrentCell = cell ' 将当前单元格设置为焦点单元格
                        ' The match's row goes into Lbl_Index and its column into position_x;
                        ' columns 1 and 2 of that row fill the English and Chinese labels
                        ' whichever column matched.
                        Lbl_Index.Text = DGV_2728.CurrentCellAddress.Y
                        position_x = DGV_2728.CurrentCellAddress.X
                        Dim rowIndex As Integer = Val(Lbl_Index.Text)
                        Lbl_show_English.Text = DGV_2728.Item(1, rowIndex).Value.ToString
                        Lbl_show_Chinese.Text = DGV_2728.Item(2, rowIndex).Value.ToString
                        Play_voice()
                        ' A Yes/No box returns 6 for Yes and 7 for No; Yes reaches Continue For,
                        ' which resumes with the next cell of the same row, and any other result
                        ' falls through to Exit Sub.
                        msgBoxResult = MsgBox(" 是否繼續搜尋 " & vbLf & " ? ", vbYesNo, "搜尋")
                        Select Case msgBoxResult
                            Case 1  ' Ok Button
                                Continue For
                            Case 2  ' Cancel Button
                            Case 3
                            Case 4
                            Case 5
                            Case 6   'Yes Button

                                Continue For

                            Case 7
                        End Select
                        Exit Sub
                    End If
                Next
            Next


            ' Reached only after the whole grid has been scanned, whether or not anything matched.
            MessageBox.Show("No matching text found" & vbLf & "or" & vbLf & "Search completed。")
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim answer As Integer
        answer = MsgBox("大家好" & vbLf & "請多多指教",
               MsgBoxStyle.OkCancel Or MsgBoxStyle.Information Or MsgBoxStyle.DefaultButton1, "示範")
        ' An OK/Cancel box returns 1 for OK and 2 for Cancel, and that number becomes the label
        ' text.
        Lbl_show_Chinese.Text = answer
    End Sub
    ''' <summary>
    ''' Raised once per tab, and only while the tab control is owner-drawn.
    ''' </summary>
    Private Sub TabControl1_DrawItem(sender As Object, e As DrawItemEventArgs) Handles TabControl1.DrawItem
        Dim page As TabPage = TabControl1.TabPages(e.Index)
        Dim rect As Rectangle = TabControl1.GetTabRect(e.Index)

        Dim fillBrush As New SolidBrush(Color.LightGray)
        Dim textBrush As New SolidBrush(Color.Black)
        Dim sf As New StringFormat()
        sf.Alignment = StringAlignment.Center
        sf.LineAlignment = StringAlignment.Center

        Dim strTitle As String = page.Text

        If (e.State And DrawItemState.Selected) <> 0 Then
            ' 被選取時起作用
            fillBrush.Color = Color.Yellow
            textBrush.Color = Color.Black
            ' The selected tab is filled yellow and grown by 2 pixels on every side.
            rect.Inflate(2, 2)
        End If

        If TabControl1.Alignment = TabAlignment.Left Or TabControl1.Alignment = TabAlignment.Right Then
            Dim angle As Single = 90
            If TabControl1.Alignment = TabAlignment.Left Then
                angle = 270
            End If
            ' For side tabs the origin moves to the tab centre and turns 90 degrees for right tabs
            ' or 270 for left, then width and height swap around that origin; a 30 by 100 tab at
            ' (0,0) becomes a 100 by 30 rectangle at (-50,-15), so the title runs along the tab.
            Dim cp As New PointF(rect.Left + (rect.Width \ 2), rect.Top + (rect.Height \ 2))
            e.Graphics.TranslateTransform(cp.X, cp.Y)
            e.Graphics.RotateTransform(angle)
            rect = New Rectangle(-(rect.Height \ 2), -(rect.Width \ 2), rect.Height, rect.Width)
        End If
        e.Graphics.FillRectangle(fillBrush, rect)
        e.Graphics.DrawString(strTitle, e.Font, textBrush, rect, sf)
        ' Resetting the transform keeps the rotation from carrying over to the next tab drawn with
        ' this Graphics.
        e.Graphics.ResetTransform()

        fillBrush.Dispose()
        textBrush.Dispose()
        sf.Dispose()

    End Sub

End Class
