' Sets per-model address limits on the spin boxes, owner-draws the tab headers, builds and labels
' the result grids, and sends D-register read and write requests over TCP. On Load every clear
' handler runs: each one rebuilds its grid with Build_DGV and then labels the rows, either
' directly or through an address box's ValueChanged handler, so the labels follow the box's
' current value. A D read or write calls Detect_connect and stops if FX3UENETADP_Connect is False.
' Otherwise it writes an ASCII command through the shared Client, polls for a reply under
' Reply_Timeout while pumping events, reads it with Read_Reply and shows it. It then closes
' Client, so every request needs a new connection. The *_maximum fields set in
' Maximum_check_function become the limits of the address boxes.
Partial Public Class Form_07_FX3UENETADP
    Inherits System.Windows.Forms.Form

    'Declaration

    Private Sub Maximum_check_function()

        'Check the RadioButton base on what PLC is selected 
        If RdBtn_FX3S.Checked Then

            D_maximum = 2999
            R_maximum = 32767
            TN_maximum = 137
            TS_maximum = 137
            CN_maximum = 31
            CS_maximum = 31
            X_maximum = 1
            Y_maximum = 1
            M_maximum = 1535

            Write_D_maximum = 2999
            Write_R_maximum = 10
            Write_M_maximum = 1535

        ElseIf RdBtn_FX3G.Checked Then
            D_maximum = 7999
            R_maximum = 23999
            TN_maximum = 319
            TS_maximum = 319
            CN_maximum = 199
            CS_maximum = 199
            X_maximum = 8
            Y_maximum = 8
            M_maximum = 7679

            Write_D_maximum = 7999
            Write_R_maximum = 23999
            Write_M_maximum = 7679

        ElseIf RdBtn_FX3U.Checked Then

            D_maximum = 7999
            R_maximum = 32767
            TN_maximum = 511
            TS_maximum = 511
            CN_maximum = 199
            CS_maximum = 199
            X_maximum = 16
            Y_maximum = 16
            M_maximum = 7679

            Write_D_maximum = 7999
            Write_R_maximum = 32767
            Write_M_maximum = 7679

        End If

        ' Each read box holds the first address of a 64-word block, so its limit is the last
        ' address minus 64 plus 1. For FX3U D that is 7999 - 64 + 1 = 7936, and a read from 7936
        ' covers D7936..D7999.
        NumUD_Address_D.Maximum = D_maximum - 64 + 1
        NumUD_Address_R.Maximum = R_maximum - 64 + 1
        NumUD_Address_TN.Maximum = TN_maximum - 64 + 1
        NumUD_Address_TS.Maximum = TS_maximum - 64 + 1
        ' Counter grids show 32 rows, so their blocks are 32 long: 199 - 32 + 1 = 168 for FX3G and
        ' FX3U.
        NumUD_Address_CN.Maximum = CN_maximum - 32 + 1
        NumUD_Address_CS.Maximum = CS_maximum - 32 + 1

        ' X and Y boxes take the maximum unchanged, with no block subtraction.
        NumUD_Address_X.Maximum = X_maximum
        NumUD_Address_Y.Maximum = Y_maximum
        ' The same subtraction applies to every model, so FX3S gets 1535 - 511 = 1024.
        NumUD_Address_M.Maximum = M_maximum - 511   'because M_maximum = 7679, so actual M_maximum should be (7679 - 511) 

        ' Write boxes address a single word, so their limit is the last address itself.
        NumUD_Address_Write_D.Maximum = Write_D_maximum
        NumUD_Address_Write_R.Maximum = Write_R_maximum
        NumUD_Address_Write_M.Maximum = Write_M_maximum

        'CN and CS counter not available in FX3S
        If RdBtn_FX3S.Checked Then
            ' The FX3S limit above is already 31 - 32 + 1 = 0. Zeroing Minimum and Value as well
            ' pins both boxes at 0, and a changed Value fires the handlers that relabel the CN and
            ' CS grids.
            NumUD_Address_CN.Maximum = 0
            NumUD_Address_CN.Minimum = 0
            NumUD_Address_CN.Value = 0
            NumUD_Address_CS.Maximum = 0
            NumUD_Address_CS.Minimum = 0
            NumUD_Address_CS.Value = 0
        End If


    End Sub


    ''' <summary>
    ''' CheckedChanged fires both for the button losing its check and for the one gaining it. Only
    ''' the checked one acts, showing its own value box and hiding the other, so exactly one R value
    ''' box stays visible.
    ''' </summary>
    Private Sub RdBtn_write_R_2word_CheckedChanged(sender As Object, e As EventArgs) Handles RdBtn_write_R_2word.CheckedChanged
        If RdBtn_write_R_2word.Checked Then
            NumUD_value_R_2word.Visible = True
            NumUD_value_R_1word.Visible = False
        End If
    End Sub

    Private Sub RdBtn_write_R_1word_CheckedChanged(sender As Object, e As EventArgs) Handles RdBtn_write_R_1word.CheckedChanged
        If RdBtn_write_R_1word.Checked Then
            NumUD_value_R_1word.Visible = True
            NumUD_value_R_2word.Visible = False
        End If
    End Sub

    Private Sub RdBtn_write_D_2word_CheckedChanged(sender As Object, e As EventArgs) Handles RdBtn_write_D_2word.CheckedChanged
        If RdBtn_write_D_2word.Checked Then
            NumUD_value_D_2word.Visible = True
            NumUD_value_D_1word.Visible = False
        End If
    End Sub

    Private Sub RdBtn_write_D_1word_CheckedChanged(sender As Object, e As EventArgs) Handles RdBtn_write_D_1word.CheckedChanged
        If RdBtn_write_D_1word.Checked Then
            NumUD_value_D_1word.Visible = True
            NumUD_value_D_2word.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Runs once for each tab header. The selected tab is drawn yellow and enlarged, the others
    ''' light gray.
    ''' </summary>
    Private Sub TabControl1_DrawItem(sender As Object, e As DrawItemEventArgs) Handles TabControl1.DrawItem
        ' Get the Tab object and rectangle.
        Dim tab_pg As TabPage = TabControl1.TabPages(e.Index)
        Dim tab_rect As Rectangle = TabControl1.GetTabRect(e.Index)

        ' Set up the brushes.
        Dim background_brush As New SolidBrush(Color.LightGray)
        Dim text_brush As New SolidBrush(Color.Black)

        ' See if the tab is selected.
        Dim tab_is_selected As Boolean =
            ((e.State And DrawItemState.Selected) <> 0)

        ' Set up the text format.
        Dim string_format As New StringFormat
        string_format.Alignment = StringAlignment.Center
        string_format.LineAlignment = StringAlignment.Center

        ' Modify the rectangle for the selected tab.
        If tab_is_selected Then
            background_brush.Color = Color.Yellow
            text_brush.Color = Color.Black
            ' Grows the selected tab by 2 pixels on every side, so it stands out from its
            ' neighbours.
            tab_rect.Inflate(2, 2)
        End If

        ' Rotate the rectangle for this orientation.
        If TabControl1.Alignment = TabAlignment.Left _
        Or TabControl1.Alignment = TabAlignment.Right Then
            ' Side tabs get rotated text. The origin moves to the tab's centre and is turned 90
            ' degrees for right tabs or 270 for left tabs. The rectangle is then rebuilt around
            ' the origin with width and height swapped, so the text runs along the tab. For
            ' example, a tab 20 wide and 80 tall becomes (-40, -10, 80, 20).
            Dim angle As Single = 90
            If TabControl1.Alignment = TabAlignment.Left Then _
                angle = 270
            Dim pt As New PointF(tab_rect.Left + tab_rect.Width \ 2,
                tab_rect.Top + tab_rect.Height \ 2)
            e.Graphics.TranslateTransform(pt.X, pt.Y)
            e.Graphics.RotateTransform(angle)
            tab_rect = New Rectangle(-tab_rect.Height \ 2,
                -tab_rect.Width \ 2, tab_rect.Height,
                tab_rect.Width)
        End If

        ' Draw the tab.
        e.Graphics.FillRectangle(background_brush, tab_rect)
        e.Graphics.DrawString(tab_pg.Text, e.Font, text_brush,
            tab_rect, string_format)

        ' Reset any Graphics rotation
        e.Graphics.ResetTransform()

        ' Dispose of the brushes.
        background_brush.Dispose()
        text_brush.Dispose()
        string_format.Dispose()
    End Sub

    ' Every grid the replies write into is built here (the clear buttons are hidden).
    Private Sub Form_07_FX3UENETADP_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The TN, TS, CN and CS clears relabel through the address boxes' handlers, so those grids
        ' start labelled from the boxes' current values.
        Btn_clear_DGV_D_Click(sender, e)
        Btn_clear_DGV_D8000_Click(sender, e)
        Btn_clear_DGV_R_Click(sender, e)
        Btn_clear_DGV_TN_Click(sender, e)
        Btn_clear_DGV_TS_Click(sender, e)
        Btn_clear_DGV_CN_Click(sender, e)
        Btn_clear_DGV_CN200_Click(sender, e)
        Btn_clear_DGV_CS_Click(sender, e)
        Btn_clear_DGV_X_Click(sender, e)
        Btn_clear_DGV_Y_Click(sender, e)
        Btn_clear_DGV_M_Click(sender, e)
        Btn_clear_DGV_M8000_Click(sender, e)
    End Sub

    Private Sub Form_07_FX3UENETADP_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Cancelling the close and hiding the form keeps this instance and its fields alive, and
        ' the index form is shown again.
        e.Cancel = True
        Me.Hide()
        Form_00_index.Show()
    End Sub

    Private Sub Btn_Read_D_Click(sender As Object, e As EventArgs) Handles Btn_Read_D.Click
        Try
            Detect_connect()
            If FX3UENETADP_Connect = False Then
                Exit Sub
            End If
            RxResponse = ""
            Dim buf(512) As Byte
            Dim st_Temp As String
            ' The start address goes out as 8 hex digits; for example, 100 becomes "00000064".
            st_Temp = Hex(NumUD_Address_D.Value)
            st_Temp = st_Temp.PadLeft(8, "0")
            Lbl_Address_D.Text = st_Temp

            ' "4000" asks for hex 40 = 64 words, which matches the 64-row block and the reply
            ' length of 4 + 64 * 4 = 260 characters: 4 leading characters plus 4 hex characters
            ' per word.
            TxCommand = "01FF000A4420" & st_Temp & "4000"
            Buffer = System.Text.Encoding.Default.GetBytes(TxCommand.ToCharArray())
            Client.GetStream.Write(Buffer, 0, Buffer.Length)
            ' The loop throws TimeoutException once Reply_Timeout milliseconds pass without data.
            ' The Catch then closes Client and shows the message.
            Dim Request_Client As Net.Sockets.TcpClient = Client
            Dim Wait_Time As Stopwatch = Stopwatch.StartNew()
            Do Until Client.GetStream.DataAvailable
                If Wait_Time.ElapsedMilliseconds > Reply_Timeout Then Throw New TimeoutException()
                Application.DoEvents()
                Client = Request_Client ' a request clicked meanwhile runs in DoEvents and replaces Client
            Loop
            Read_Reply(buf, 4 + 64 * 4)
            RxResponse = System.Text.Encoding.Default.GetString(buf)
            TxtRxResponse_D.Text = RxResponse
            Display_D_show(RxResponse)
            ' Each request closes its connection, so the next one relies on Detect_connect to
            ' connect again.
            Client.GetStream.Close()
            Client.Close()
        Catch ex As Exception
            ' Any failure lands here, including a timeout, a stream error or a parse error in
            ' Display_D_show.
            If Client IsNot Nothing Then Client.Close()
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ' Word batch write "03": one word, or two words with the low word first.
    Private Sub Btn_Write_D_Click(sender As Object, e As EventArgs) Handles Btn_Write_D.Click
        Try
            Detect_connect()
            If FX3UENETADP_Connect = False Then
                Exit Sub
            End If
            Dim buf(256) As Byte
            ' "0"c pads with a Char, which gives the same 8-digit form as the read.
            Dim st_Temp As String = Hex(NumUD_Address_Write_D.Value).PadLeft(8, "0"c)
            If RdBtn_write_D_1word.Checked Then
                ' CShort throws OverflowException outside -32768..32767, which the Catch reports.
                ' And &HFFFF turns a negative value into its 16-bit pattern: -1 gives "FFFF".
                lbl_write_D_value_1word.Text = (CShort(NumUD_value_D_1word.Value) And &HFFFF).ToString("X4")
                TxCommand = "03FF000A4420" & st_Temp & "0100" & lbl_write_D_value_1word.Text
            Else
                ' CInt throws outside the Integer range. A valid value becomes 8 hex digits, for
                ' example 100000 gives "000186A0".
                Dim st_Value As String = CInt(NumUD_value_D_2word.Value).ToString("X8")
                ' Swaps the halves so the low word goes first: "000186A0" is sent as "86A00001",
                ' and -2 ("FFFFFFFE") is sent as "FFFEFFFF".
                lbl_write_D_value_2word.Text = Mid(st_Value, 5, 4) & Mid(st_Value, 1, 4)
                TxCommand = "03FF000A4420" & st_Temp & "0200" & lbl_write_D_value_2word.Text
            End If
            Buffer = System.Text.Encoding.Default.GetBytes(TxCommand.ToCharArray())
            Client.GetStream.Write(Buffer, 0, Buffer.Length)
            Dim Request_Client As Net.Sockets.TcpClient = Client
            Dim Wait_Time As Stopwatch = Stopwatch.StartNew()
            Do Until Client.GetStream.DataAvailable
                If Wait_Time.ElapsedMilliseconds > Reply_Timeout Then Throw New TimeoutException()
                Application.DoEvents()
                Client = Request_Client ' a request clicked meanwhile runs in DoEvents and replaces Client
            Loop
            ' A write reply is read as 4 characters.
            Read_Reply(buf, 4)
            RxResponse = System.Text.Encoding.Default.GetString(buf)
            TxtRxResponse_D.Text = RxResponse
            ' Shows characters 3 and 4 of the reply as the terminate code.
            LstOutput_D.Items.Add("Terminate Code=" & Mid(RxResponse, 3, 2))
            Client.GetStream.Close()
            Client.Close()
        Catch ex As Exception
            If Client IsNot Nothing Then Client.Close()
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ' Row 0 holds the column titles, as in the other clear buttons.
    Private Sub Build_DGV(Dgv As DataGridView, Row_count As Integer, Titles() As String)
        ' Row_count includes title row 0, and the callers add spare blank rows: 66 rows hold 64
        ' labelled ones, 514 hold 512. Titles needs at least two entries, because column 1 is
        ' frozen.
        Dgv.Rows.Clear()
        Dgv.ClipboardCopyMode = DataGridViewClipboardCopyMode.Disable
        Dgv.ColumnCount = Titles.Length
        Dgv.RowCount = Row_count
        Dgv.RowHeadersWidth = 30
        Dgv.ReadOnly = True
        Dgv.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
        Dgv.TopLeftHeaderCell.Value = ""
        ' Freezing column 1 keeps the blank column and the label column in place during horizontal
        ' scrolling. Frozen row 0 keeps the titles visible.
        Dgv.Columns(1).Frozen = True
        Dgv.Rows(0).Frozen = True
        For i = 0 To Titles.Length - 1
            Dgv(i, 0).Value = Titles(i)
            Dgv(i, 0).Style.BackColor = Color.Aqua
            ' Columns can't be sorted, so row 0 stays the title row.
            Dgv.Columns(i).SortMode = DataGridViewColumnSortMode.NotSortable
        Next
    End Sub

    ' Labels rows 1..Count from the start address and blanks their value columns.
    Private Sub Relabel_DGV(Dgv As DataGridView, Head As String, Start As Integer, Count As Integer)
        ' With Head "TN " and Start 100, rows 1..64 read "TN 100".."TN 163". Columns 0 and 1 keep
        ' their colours, while later columns lose the values and colours left by earlier reads.
        For i = 1 To Count
            Dgv(1, i).Value = Head & (Start + i - 1)
            For j = 2 To Dgv.ColumnCount - 1
                Dgv(j, i).Value = ""
                Dgv(j, i).Style.BackColor = Color.Empty
            Next
        Next
    End Sub

    Private Sub Btn_clear_DGV_D8000_Click(sender As Object, e As EventArgs) Handles Btn_clear_DGV_D8000.Click
        Build_DGV(DGV_D8000, 514, {"", " D ", " Value "})
        ' Fixed start, so rows read D 8000 through D 8511.
        Relabel_DGV(DGV_D8000, "D ", 8000, 512)
    End Sub

    Private Sub Btn_clear_DGV_TN_Click(sender As Object, e As EventArgs) Handles Btn_clear_DGV_TN.Click
        Build_DGV(DGV_TN, 66, {"", " TN ", " Value ", " ON / OFF "})
        NumUD_Address_TN_ValueChanged(sender, e)
    End Sub

    Private Sub Btn_clear_DGV_TS_Click(sender As Object, e As EventArgs) Handles Btn_clear_DGV_TS.Click
        Build_DGV(DGV_TS, 66, {"", " TS ", " ON / OFF "})
        NumUD_Address_TS_ValueChanged(sender, e)
    End Sub

    Private Sub Btn_clear_DGV_CN_Click(sender As Object, e As EventArgs) Handles Btn_clear_DGV_CN.Click
        Build_DGV(DGV_CN, 34, {"", " CN ", " Value ", " ON / OFF "})
        NumUD_Address_CN_ValueChanged(sender, e)
    End Sub

    Private Sub Btn_clear_DGV_CN200_Click(sender As Object, e As EventArgs) Handles Btn_clear_DGV_CN200.Click
        Build_DGV(DGV_CN200, 34, {"", " CN ", " Value ", " ON / OFF "})
        ' Unlike the other counter grid, this one is labelled straight from NumUD_Address_CN200
        ' and isn't relabelled here when that box changes.
        Relabel_DGV(DGV_CN200, "CN ", NumUD_Address_CN200.Value, 32)
    End Sub

    Private Sub Btn_clear_DGV_CS_Click(sender As Object, e As EventArgs) Handles Btn_clear_DGV_CS.Click
        Build_DGV(DGV_CS, 34, {"", " CS ", " ON / OFF "})
        NumUD_Address_CS_ValueChanged(sender, e)
    End Sub

    ' X rows are octal groups of eight, as in the Y grid: "X  07 ~  00", "X  17 ~  10", ...
    Private Sub Btn_clear_DGV_X_Click(sender As Object, e As EventArgs) Handles Btn_clear_DGV_X.Click
        Build_DGV(DGV_X, 35, {"", "  X  ", " X  7", " X  6", " X  5", " X  4", " X  3", " X  2", " X  1", " X  0", ""})
        For i = 0 To 31
            ' Str puts a leading space before the number. The group number is i \ 8 * 10 + i Mod
            ' 8, so i = 9 gives 11 and the label "X  117 ~  110", and i = 31 gives 37 and "X  377
            ' ~  370".
            DGV_X(1, i + 1).Value = "X " & Str((i \ 8) * 10 + i Mod 8) & "7 ~ " & Str((i \ 8) * 10 + i Mod 8) & "0"
        Next
    End Sub

    Private Sub NumUD_Address_TN_ValueChanged(sender As Object, e As EventArgs) Handles NumUD_Address_TN.ValueChanged
        Relabel_DGV(DGV_TN, "TN ", NumUD_Address_TN.Value, 64)
    End Sub

    Private Sub NumUD_Address_TS_ValueChanged(sender As Object, e As EventArgs) Handles NumUD_Address_TS.ValueChanged
        Relabel_DGV(DGV_TS, "TS ", NumUD_Address_TS.Value, 64)
    End Sub

    Private Sub NumUD_Address_CN_ValueChanged(sender As Object, e As EventArgs) Handles NumUD_Address_CN.ValueChanged
        Relabel_DGV(DGV_CN, "CN ", NumUD_Address_CN.Value, 32)
    End Sub

    ' Display_CS_show labels the CS rows "CN n" too.
    Private Sub NumUD_Address_CS_ValueChanged(sender As Object, e As EventArgs) Handles NumUD_Address_CS.ValueChanged
        Relabel_DGV(DGV_CS, "CN ", NumUD_Address_CS.Value, 32)
    End Sub

    Private Sub NumUD_Address_M_ValueChanged(sender As Object, e As EventArgs) Handles NumUD_Address_M.ValueChanged
        Label_M_DGV(DGV_M, NumUD_Address_M.Value)
    End Sub

    ' Not joined to the box's ValueChanged: the designer sets its value before the grid exists.
    Private Sub NumUD_Address_M8000_ValueChanged(sender As Object, e As EventArgs)
        Label_M_DGV(DGV_M8000, NumUD_Address_M8000.Value)
    End Sub

    ' The read starts at the address rounded down to 16; row r holds M base+8r-1 ~ base+8r-8.
    Private Sub Label_M_DGV(Dgv As DataGridView, Address As Decimal)
        ' Convert.ToInt32 turns the box's Decimal into an Integer. For example, an address of 100
        ' gives Base 96.
        Dim Base As Integer = (Convert.ToInt32(Address) \ 16) * 16
        Dgv(1, 0).Value = " M  "
        For i = 0 To 9
            ' Columns 2..9 are titled Base+7 down to Base; with Base 96 they read " M  103"
            ' through " M  96". Every title cell, including columns 0 and 1, is coloured aqua.
            If i >= 2 Then Dgv(i, 0).Value = " M  " & (Base + 9 - i)
            Dgv(i, 0).Style.BackColor = Color.Aqua
        Next
        For i = 1 To 64
            ' 64 rows of 8 bits cover 512 M bits. With Base 96, row 1 reads "M  103 ~  96" and row
            ' 64 reads "M  607 ~  600".
            Dgv(1, i).Value = "M " & Str(Base + 8 * i - 1) & " ~ " & Str(Base + 8 * i - 8)
        Next
    End Sub

End Class
