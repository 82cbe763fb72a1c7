' Reads PLC devices over TCP by sending hex-ASCII command strings and turns the replies into
' list-box lines and ON/OFF grids. Each Read handler runs the same way: check the connection,
' build a command from a fixed prefix, an 8-digit hex address and a 4-character count field, write
' it on Client's stream, and wait for a reply up to Reply_Timeout. It then reads the expected
' number of characters, shows the raw reply in a text box, passes it to a Display routine and
' closes the connection. The Display routines check the terminate code, log the word values, and
' spread each 16-bit word over two grid rows of eight bit cells. The TN, CN and CN200 reads can
' chain into the TS or CS read through the Read_*_ok flags, which they clear afterwards.
Imports System.IO.Ports
Imports System.Management
Imports System.Text
Imports System.Math
Imports System.ComponentModel
Imports System.Windows.Forms.DataVisualization
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Runtime.InteropServices

Partial Public Class Form_07_FX3UENETADP
    Inherits Form

    ''' <summary>
    ''' Rebuilds DGV_Y as an empty bit map. Row 0 is the header row, column 1 holds the address
    ''' range of each row, and columns 2 to 9 hold one bit each. Rows 1 to 32 are the four groups of
    ''' eight rows labelled below, which is why RowCount is 35.
    ''' </summary>
    Private Sub Btn_clear_DGV_Y_Click(sender As Object, e As EventArgs) Handles Btn_clear_DGV_Y.Click
        Try
            DGV_Y.Rows.Clear()
            DGV_Y.ClipboardCopyMode = DataGridViewClipboardCopyMode.Disable
            DGV_Y.ColumnCount = 11
            DGV_Y.RowCount = 35
            DGV_Y.RowHeadersWidth = 30
            DGV_Y.Enabled = True
            DGV_Y.ReadOnly = True  'DGV cannot edited by pressing Delete
            ' Only the header row is made editable again, while the grid as a whole stays
            ' read-only. Rows 1 and 2 keep the grid's read-only setting.
            DGV_Y.Rows(0).ReadOnly = False
            DGV_Y.Rows(1).ReadOnly = True
            DGV_Y.Rows(2).ReadOnly = True
            DGV_Y.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            DGV_Y.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
            DGV_Y.TopLeftHeaderCell.Value = "" 'DGV Top Left
            DGV_Y.Rows(0).HeaderCell.Value = ""
            DGV_Y.Rows(0).HeaderCell.Style.BackColor = Color.Aqua   'DGV Top Left backcolor
            ' Freezing the label column and the header row keeps both in view while the bit cells
            ' scroll.
            DGV_Y.Columns(1).Frozen = True
            DGV_Y.Rows(0).Frozen = True
            For I = 0 To 9
                If I >= 2 Then
                    ' Header labels count down across the columns, whatever the address, like the
                    ' row labels: I = 2 gives 7 and I = 9 gives 0, the same bit order the display
                    ' loops write.
                    DGV_Y(I, 0).Value = " Y  " & CStr(&H7 - (I - &H2))
                End If
                DGV_Y.Columns(I).SortMode = DataGridViewColumnSortMode.NotSortable    '!!!! "X" 0-7, "0" 10-17, "10" 20-27, "20" 30-37
                DGV_Y(I, 0).Style.BackColor = Color.Aqua  'Backcolor Aqua
            Next
            ' II is the grid row being labelled. It starts at 1, below the header, and reaches 32
            ' after four groups of eight rows.
            Dim II As Integer = 1
            For J = 0 To 30 Step 10
                For I = 0 To 7
                    ' Str puts a leading space before a non-negative number, and the digits 7 and
                    ' 0 are appended after it. For example, J = 10 and I = 3 give "Y  137 ~  130",
                    ' the range of the eight bits on that row.
                    DGV_Y(1, II).Value = "Y " & Str(J + I) & "7 ~ " & Str(J + I) & "0"
                    II += 1
                Next
            Next
            ' Only the eight bit columns of the 32 data rows are reset to Silver, the same colour
            ' the display loops use for an OFF bit.
            For I = 2 To 9
                For II = 1 To 32
                    DGV_Y(I, II).Style.BackColor = Color.Silver  'Backcolor Silver
                Next
            Next

        Catch ex As Exception
            ' Any failure while the grid is being rebuilt is shown to the user and not passed on,
            ' so the grid may be left partly set up.
            MessageBox.Show(Me, ex.Message, "Error    Btn_clear_DGV_Y", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Reads a block of Y words and hands the reply to Display_Y_show. Its count field is fixed at
    ''' "1000" whatever model is selected.
    ''' </summary>
    Private Sub Btn_Read_Y_Click(sender As Object, e As EventArgs) Handles Btn_Read_Y.Click
        Try
            Detect_connect()
            If FX3UENETADP_Connect = False Then
                Exit Sub
            End If
            '_________Initialize_________
            RxResponse = ""
            ' buf(256) has 257 bytes, more than the 68 characters this reply is read to.
            Dim buf(256) As Byte

            Dim st_Temp As String
            ' The address is sent as 8 hex digits. For example, a value of 500 gives Hex "1F4",
            ' which is padded to "000001F4".
            st_Temp = Hex(NumUD_Address_Y.Value)
            st_Temp = st_Temp.PadLeft(8, "0")
            Lbl_Address_Y.Text = st_Temp

            If RdBtn_FX3S.Checked Then
            ElseIf RdBtn_FX3G.Checked Then
            ElseIf RdBtn_FX3U.Checked Then
            End If
            ' The first two characters of the count field give the word count in hex. "10" is 16
            ' words, which matches the 4 + 16 * 4 reply length passed to Read_Reply below.
            TxCommand = "01FF000A5920" & st_Temp & "1000"
            ' The command is made only of hex digits and ASCII letters, so the encoding gives one
            ' byte per character.
            Buffer = System.Text.Encoding.Default.GetBytes(TxCommand.ToCharArray())
            Client.GetStream.Write(Buffer, 0, Buffer.Length)
            ' Waits for the first bytes of the reply, at most Reply_Timeout ms. DoEvents keeps the
            ' form responsive, so other buttons can run their handlers while this one waits.
            Dim Request_Client As Net.Sockets.TcpClient = Client
            Dim Wait_Time As Stopwatch = Stopwatch.StartNew()
            Do Until Client.GetStream.DataAvailable
                If Wait_Time.ElapsedMilliseconds > Reply_Timeout Then Throw New TimeoutException()
                Application.DoEvents()
                Client = Request_Client ' a request clicked meanwhile runs in DoEvents and replaces Client
            Loop
            If Client.GetStream.DataAvailable Then
                ' Read_Reply reads until the whole reply has come. GetString decodes the whole
                ' buffer, so unfilled bytes stay as zero characters at the end of the string.
                Read_Reply(buf, 4 + 16 * 4)
                RxResponse = System.Text.Encoding.Default.GetString(buf)
                TxtRxResponse_Y.Text = RxResponse
                ' The raw reply goes to the text box first and is then decoded. The X and M
                ' display routines take their grid bits from their text box, so this order matters
                ' for them.
                Display_Y_show(RxResponse)
            End If
            ' The connection is closed after every read, and every handler calls Detect_connect
            ' before it sends.
            Client.GetStream.Close()
            Client.Close()

        Catch ex As Exception
            ' A timeout from the wait loop, or any stream error, closes the connection before the
            ' message is shown, so the next click starts from Detect_connect again.
            If Client IsNot Nothing Then Client.Close()
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Reads X words. The number of words depends on the selected PLC model, and the same count
    ''' sets both the command and the reply length.
    ''' </summary>
    Private Sub Btn_Read_X_Click(sender As Object, e As EventArgs) Handles Btn_Read_X.Click
        Try
            Detect_connect()
            If FX3UENETADP_Connect = False Then
                Exit Sub
            End If
            '_________Initialize_________
            RxResponse = ""
            Dim buf(256) As Byte
            ' If no model button is checked, st_option stays empty. The command then goes out with
            ' no count field, and the reply length works out to 4.
            Dim st_option As String = ""
            Dim st_Temp As String
            st_Temp = Hex(NumUD_Address_X.Value)
            st_Temp = st_Temp.PadLeft(8, "0")
            Lbl_Address_X.Text = st_Temp

            ' The count field matches the Dot_number values in Display_X_show: "0100" is 1 word,
            ' "0800" is 8 and "1000" is 16.
            If RdBtn_FX3S.Checked Then
                st_option = "0100"
            ElseIf RdBtn_FX3G.Checked Then
                st_option = "0800"
            ElseIf RdBtn_FX3U.Checked Then
                st_option = "1000"
            End If
            TxCommand = "01FF000A5820" & st_Temp & st_option
            Buffer = System.Text.Encoding.Default.GetBytes(TxCommand.ToCharArray())
            Client.GetStream.Write(Buffer, 0, Buffer.Length)
            Dim Request_Client As Net.Sockets.TcpClient = Client
            Dim Wait_Time As Stopwatch = Stopwatch.StartNew()
            Do Until Client.GetStream.DataAvailable
                If Wait_Time.ElapsedMilliseconds > Reply_Timeout Then Throw New TimeoutException()
                Application.DoEvents()
                Client = Request_Client ' a request clicked meanwhile runs in DoEvents and replaces Client
            Loop
            If Client.GetStream.DataAvailable Then
                ' The reply length comes from the count field: 4 header characters plus 4 hex
                ' digits per word. For "0800", Val("&H08") = 8, giving 4 + 32 = 36 characters. For
                ' "1000" it gives 68.
                Read_Reply(buf, 4 + Val("&H" & Mid(st_option, 1, 2)) * 4)
                RxResponse = System.Text.Encoding.Default.GetString(buf)
                TxtRxResponse_X.Text = RxResponse
                Display_X_show(RxResponse)
            End If
            Client.GetStream.Close()
            Client.Close()

        Catch ex As Exception
            If Client IsNot Nothing Then Client.Close()
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Decodes an X reply. It logs the word values to LstOutput_X, then sets two DGV_X rows per
    ''' word, one bit per cell. On an error terminate code it logs the code and leaves the grid as
    ''' it was.
    ''' </summary>
    Private Function Display_X_show(RxResponse As String) As String
        Try
            Dim I, II As Integer
            Dim st_output As String
            Dim st0 As String
            Dim d0(16) As Double
            Dim st_tmp As String
            ' Dot_number is the number of 16-bit words to decode. It must match the count sent by
            ' Btn_Read_X_Click, or the loops read padding characters past the reply.
            Dim Dot_number As Integer = 1
            If RdBtn_FX3S.Checked Then
                Dot_number = 1
            ElseIf RdBtn_FX3G.Checked Then
                Dot_number = 8
            ElseIf RdBtn_FX3U.Checked Then
                Dot_number = 16
            End If
            ' Characters 3 and 4 of the reply hold the terminate code. Only "00" goes on to decode
            ' data.
            st0 = Mid(RxResponse, 3, 2)

            If st0 = "00" Then
                st_output = ""
                For I = 0 To Dot_number - 1
                    st_tmp = Mid(RxResponse, I * 4 + 5, 4)
                    d0(I) = Val("&H" & st_tmp)
                    ' The format "#####" prints nothing for zero, so a zero word uses "#####0" to
                    ' show a visible 0 in the log line.
                    If d0(I) = 0 Then
                        st_output &= Format(d0(I), "#####0") & "   "
                    Else
                        st_output &= Format(d0(I), "#####") & "   "
                    End If
                Next
                LstOutput_X.Items.Insert(LstOutput_X.Items.Count, st_output)
            ElseIf st0 = "5B" Then
                st_output = "Terminate Code = " & st0 & " Error Code = " & Mid(RxResponse, 5, 2)
                LstOutput_X.Items.Insert(LstOutput_X.Items.Count, st_output)
                Exit Function
            Else
                st_output = "Terminate Code= " & st0
                LstOutput_X.Items.Insert(LstOutput_X.Items.Count, st_output)
                Exit Function
            End If


            ' The grid stays hidden while up to 256 cells are rewritten. The Catch below shows it
            ' again, so a failure never leaves it hidden.
            DGV_X.Visible = False
            For I = 1 To Dot_number
                ' The bits are taken from TxtRxResponse_X.Text, not from the parameter, so the
                ' caller must fill the text box first. I = 1 reads characters 5 to 8, the first
                ' word.
                Dim strResultHex As String = Mid(TxtRxResponse_X.Text, I * 4 + 1, 4)
                ' byte (short) conversion
                Dim strResultBin As String = Convert.ToString(CShort(Val("&H" & strResultHex)), 2)
                ' Padding restores the leading zeros that Convert.ToString leaves out. Character 1
                ' is then bit 15 and character 16 is bit 0.
                strResultBin = strResultBin.PadLeft(16, "0")
                ' Writes the bits into the grid cells
                Dim col As Integer
                ' this loop writes only 8 of 16 bits each time. (upper 8 bits)
                II = I * 2 - 1
                For II2 = 1 To 8
                    ' Character 17 - II2 is read, so II2 = 1 takes character 16 (bit 0) and II2 =
                    ' 8 takes character 9 (bit 7). The column is 10 - II2, which puts bit 0 in
                    ' column 9 and bit 7 in column 2, under the header labels 0 and 7.
                    Dim strBit As String = Mid(strResultBin, 16 - II2 + 1, 1)
                    col = 11 - (II2 + 1)
                    If strBit = "1" Then
                        DGV_X(col, II).Value = "ON"
                        DGV_X(col, II).Style.BackColor = Color.Yellow
                    Else
                        DGV_X(col, II).Value = "OFF"
                        DGV_X(col, II).Style.BackColor = Color.Silver
                    End If
                Next
                ' this loop writes only 8 of 16 bits each time.(lower 8 bits)
                II = I * 2
                For II2 = 1 To 8
                    ' Character 9 - II2 is read, so II2 = 1 takes character 8 (bit 8) and II2 = 8
                    ' takes character 1 (bit 15). They land in columns 9 down to 2 of the even
                    ' row.
                    Dim strBit As String = Mid(strResultBin, 8 - II2 + 1, 1)
                    col = 11 - (II2 + 1)
                    If strBit = "1" Then
                        DGV_X(col, II).Value = "ON"
                        DGV_X(col, II).Style.BackColor = Color.Yellow
                    Else
                        DGV_X(col, II).Value = "OFF"
                        DGV_X(col, II).Style.BackColor = Color.Silver
                    End If
                Next
                Next
            ' Selecting the newest log line brings it into view in the list box.
            LstOutput_X.SelectedIndex = LstOutput_X.Items.Count - 1
            DGV_X.Visible = True
        Catch ex As Exception
            ' The grid is made visible again here because the hide at the start is otherwise
            ' undone only at the end of the Try block.
            DGV_X.Visible = True
            MessageBox.Show(Me, ex.Message, "Error    Display_X_show ", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Function
    ''' <summary>
    ''' Decodes an M reply in the same way as Display_X_show, but with fixed sizes. It logs the
    ''' first 10 words and maps 32 words onto grid rows 1 to 64.
    ''' </summary>
    Private Function Display_M_show(RxResponse As String) As String
        Try
            Dim I, J As Integer
            Dim st_output As String
            Dim st0 As String
            Dim d0(10) As Double
            Dim st_tmp As String
            st0 = Mid(RxResponse, 3, 2)
            If st0 = "00" Then
                st_output = ""
                ' Only words 0 to 9 go into the log line, while the grid below decodes all 32.
                For I = 0 To 9
                    st_tmp = Mid(RxResponse, I * 4 + 5, 4)
                    d0(I) = Val("&H" & st_tmp)
                    If d0(I) = 0 Then
                        st_output &= Format(d0(I), "#####0") & "   "
                    Else
                        st_output &= Format(d0(I), "#####") & "   "
                    End If
                Next
                LstOutput_M.Items.Insert(LstOutput_M.Items.Count, st_output)
            ElseIf st0 = "5B" Then
                st_output = "Terminate Code = " & st0 & " Error Code = " & Mid(RxResponse, 5, 2)
                LstOutput_M.Items.Insert(LstOutput_M.Items.Count, st_output)
                Exit Function
            Else
                st_output = "Terminate Code= " & st0
                LstOutput_M.Items.Insert(LstOutput_M.Items.Count, st_output)
                Exit Function
            End If


            DGV_M.Visible = False
            For I = 1 To 32
                ' The bits again come from the text box, TxtRxResponse_M.Text, so it must hold the
                ' same reply as the parameter. I = 32 reads characters 129 to 132.
                Dim strResultHex As String = Mid(TxtRxResponse_M.Text, I * 4 + 1, 4)
                ' byte (short) conversion
                Dim strResultBin As String = Convert.ToString(CShort(Val("&H" & strResultHex)), 2)
                strResultBin = strResultBin.PadLeft(16, "0")
                ' Writes the bits into the grid cells
                Dim col As Integer
                ' this loop writes only 8 of 16 bits each time. (upper 8 bits)
                J = I * 2 - 1
                ' As in the X grid, the odd row gets bits 0 to 7 and the even row bits 8 to 15,
                ' with the lowest bit in column 9.
                For J2 = 1 To 8
                    Dim strBit As String = Mid(strResultBin, 16 - J2 + 1, 1)
                    col = 11 - (J2 + 1)
                    If strBit = "1" Then
                        DGV_M(col, J).Value = "ON"
                        DGV_M(col, J).Style.BackColor = Color.Yellow
                    Else
                        DGV_M(col, J).Value = "OFF"
                        DGV_M(col, J).Style.BackColor = Color.Silver
                    End If
                Next
                ' this loop writes only 8 of 16 bits each time.(lower 8 bits)
                J = I * 2
                For J2 = 1 To 8
                    Dim strBit As String = Mid(strResultBin, 8 - J2 + 1, 1)
                    col = 11 - (J2 + 1)
                    If strBit = "1" Then
                        DGV_M(col, J).Value = "ON"
                        DGV_M(col, J).Style.BackColor = Color.Yellow
                    Else
                        DGV_M(col, J).Value = "OFF"
                        DGV_M(col, J).Style.BackColor = Color.Silver
                    End If
                Next
            Next
            LstOutput_M.SelectedIndex = LstOutput_M.Items.Count - 1
            DGV_M.Visible = True
        Catch ex As Exception
            DGV_M.Visible = True
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Function

    ''' <summary>
    ''' Same decoding as Display_M_show for the M8000 grid and list: 10 words logged and 32 words
    ''' spread over 64 rows.
    ''' </summary>
    Private Function Display_M8000_show(RxResponse As String) As String
        Try
            Dim I, II As Integer
            Dim st_output As String
            Dim st0 As String
            Dim d0(10) As Double
            Dim st_tmp As String
            st0 = Mid(RxResponse, 3, 2)
            If st0 = "00" Then
                st_output = ""
                For I = 0 To 9
                    st_tmp = Mid(RxResponse, I * 4 + 5, 4)
                    d0(I) = Val("&H" & st_tmp)
                    If d0(I) = 0 Then
                        st_output &= Format(d0(I), "#####0") & "   "
                    Else
                        st_output &= Format(d0(I), "#####") & "   "
                    End If
                Next
                LstOutput_M8000.Items.Insert(LstOutput_M8000.Items.Count, st_output)
            ElseIf st0 = "5B" Then
                st_output = "Terminate Code = " & st0 & " Error Code = " & Mid(RxResponse, 5, 2)
                LstOutput_M8000.Items.Insert(LstOutput_M8000.Items.Count, st_output)
                Exit Function
            Else
                st_output = "Terminate Code= " & st0
                LstOutput_M8000.Items.Insert(LstOutput_M8000.Items.Count, st_output)
                Exit Function
            End If


            DGV_M8000.Visible = False
            For I = 1 To 32
                ' Unlike the X and M routines, this one reads the bits from the RxResponse
                ' parameter, so it does not depend on any text box.
                Dim strResultHex As String = Mid(RxResponse, I * 4 + 1, 4)
                ' Converte para byte (short)
                Dim strResultBin As String = Convert.ToString(CShort(Val("&H" & strResultHex)), 2)
                strResultBin = strResultBin.PadLeft(16, "0")
                ' Writes the bits into the grid cells
                Dim col As Integer
                ' this loop writes only 8 of 16 bits each time. (upper 8 bits)
                II = I * 2 - 1
                ' Row 2I - 1 gets bits 0 to 7 of the word, with character 17 - II2 going to column
                ' 10 - II2.
                For II2 = 1 To 8
                    Dim strBit As String = Mid(strResultBin, 16 - II2 + 1, 1)
                    col = 11 - (II2 + 1)
                    If strBit = "1" Then
                        DGV_M8000(col, II).Value = "ON"
                        DGV_M8000(col, II).Style.BackColor = Color.Yellow
                    Else
                        DGV_M8000(col, II).Value = "OFF"
                        DGV_M8000(col, II).Style.BackColor = Color.Silver
                    End If
                Next
                ' this loop writes only 8 of 16 bits each time.(lower 8 bits)
                II = I * 2
                ' Row 2I gets bits 8 to 15, taken from characters 8 down to 1.
                For II2 = 1 To 8
                    Dim strBit As String = Mid(strResultBin, 8 - II2 + 1, 1)
                    col = 11 - (II2 + 1)
                    If strBit = "1" Then
                        DGV_M8000(col, II).Value = "ON"
                        DGV_M8000(col, II).Style.BackColor = Color.Yellow
                    Else
                        DGV_M8000(col, II).Value = "OFF"
                        DGV_M8000(col, II).Style.BackColor = Color.Silver
                    End If
                Next
            Next
            LstOutput_M8000.SelectedIndex = LstOutput_M8000.Items.Count - 1
            DGV_M8000.Visible = True
        Catch ex As Exception
            DGV_M8000.Visible = True
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Function



    ''' <summary>
    ''' Reads 64 data words starting at the D8000 address and passes the reply to
    ''' Display_D8000_show.
    ''' </summary>
    Private Sub Btn_Read_D8000_Click(sender As Object, e As EventArgs) Handles Btn_Read_D8000.Click
        Try
            Detect_connect()
            If FX3UENETADP_Connect = False Then
                Exit Sub
            End If
            '_________Initialize_________
            RxResponse = ""
            ' The 513-byte buffer holds the 260-character reply of 64 words.
            Dim buf(512) As Byte
            Dim st_Temp As String
            st_Temp = Hex(NumUD_Address_D8000.Value)
            st_Temp = st_Temp.PadLeft(8, "0")
            Lbl_Address_D8000.Text = st_Temp

            ' The count field "4000" gives Val("&H40") = 64 words, which matches the 4 + 64 * 4 =
            ' 260 characters read below.
            TxCommand = "01FF000A4420" & st_Temp & "4000"
            Buffer = System.Text.Encoding.Default.GetBytes(TxCommand.ToCharArray())
            Client.GetStream.Write(Buffer, 0, Buffer.Length)
            Dim Request_Client As Net.Sockets.TcpClient = Client
            Dim Wait_Time As Stopwatch = Stopwatch.StartNew()
            Do Until Client.GetStream.DataAvailable
                If Wait_Time.ElapsedMilliseconds > Reply_Timeout Then Throw New TimeoutException()
                Application.DoEvents()
                Client = Request_Client ' a request clicked meanwhile runs in DoEvents and replaces Client
            Loop
            If Client.GetStream.DataAvailable Then
                Read_Reply(buf, 4 + 64 * 4)
                RxResponse = System.Text.Encoding.Default.GetString(buf)
                TxtRxResponse_D8000.Text = RxResponse
                Display_D8000_show(RxResponse)
            End If
            Client.GetStream.Close()
            Client.Close()

        Catch ex As Exception
            If Client IsNot Nothing Then Client.Close()
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Reads 64 words from the TN address. If Display_TN_show sets Read_TN_ok, this handler then
    ''' runs the TS read for the same address.
    ''' </summary>
    Private Sub Btn_Read_TN_Click(sender As Object, e As EventArgs) Handles Btn_Read_TN.Click
        Try
            Detect_connect()
            If FX3UENETADP_Connect = False Then
                Exit Sub
            End If
            '_________Initialize_________
            RxResponse = ""
            Dim buf(512) As Byte
            Dim st_option As String = "4000"
            Dim st_Temp As String
            st_Temp = Hex(NumUD_Address_TN.Value)
            st_Temp = st_Temp.PadLeft(8, "0")
            Lbl_Address_TN.Text = st_Temp

            ' The count field is "4000" (64), and the reply is sized at 4 + 64 * 4 = 260
            ' characters.
            TxCommand = "01FF000A544E" & st_Temp & st_option
            Buffer = System.Text.Encoding.Default.GetBytes(TxCommand.ToCharArray())
            Client.GetStream.Write(Buffer, 0, Buffer.Length)
            Dim Request_Client As Net.Sockets.TcpClient = Client
            Dim Wait_Time As Stopwatch = Stopwatch.StartNew()
            Do Until Client.GetStream.DataAvailable
                If Wait_Time.ElapsedMilliseconds > Reply_Timeout Then Throw New TimeoutException()
                Application.DoEvents()
                Client = Request_Client ' a request clicked meanwhile runs in DoEvents and replaces Client
            Loop
            If Client.GetStream.DataAvailable Then
                Read_Reply(buf, 4 + 64 * 4)
                RxResponse = System.Text.Encoding.Default.GetString(buf)
                TxtRxResponse_TN.Text = RxResponse
                Display_TN_show(RxResponse)
            End If
            Client.GetStream.Close()
            Client.Close()
            ' The chained read happens only after this connection is closed, because
            ' Btn_Read_TS_Click opens its own through Detect_connect. The TS address is copied
            ' from the TN address first, so both reads cover the same range.
            If Read_TN_ok Then
                NumUD_Address_TS.Value = NumUD_Address_TN.Value
                Btn_Read_TS_Click(sender, e)
                ' The flag is cleared after the chained read, so the next TN click must set it
                ' again before TS is read automatically.
                Read_TN_ok = False
            End If
        Catch ex As Exception
            If Client IsNot Nothing Then Client.Close()
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Reads the TS block at NumUD_Address_TS. It runs on a click or when chained from
    ''' Btn_Read_TN_Click.
    ''' </summary>
    Private Sub Btn_Read_TS_Click(sender As Object, e As EventArgs) Handles Btn_Read_TS.Click
        Try
            Detect_connect()
            If FX3UENETADP_Connect = False Then
                Exit Sub
            End If
            '_________Initialize_________
            RxResponse = ""
            Dim buf(512) As Byte
            Dim st_option As String = "4000"
            Dim st_Temp As String
            st_Temp = Hex(NumUD_Address_TS.Value)
            st_Temp = st_Temp.PadLeft(8, "0")
            Lbl_Address_TS.Text = st_Temp

            ' The prefix starts with "00FF" where the word reads above use "01FF", and the count
            ' field is "4000" (64).
            TxCommand = "00FF000A5453" & st_Temp & st_option
            Buffer = System.Text.Encoding.Default.GetBytes(TxCommand.ToCharArray())
            Client.GetStream.Write(Buffer, 0, Buffer.Length)
            Dim Request_Client As Net.Sockets.TcpClient = Client
            Dim Wait_Time As Stopwatch = Stopwatch.StartNew()
            Do Until Client.GetStream.DataAvailable
                If Wait_Time.ElapsedMilliseconds > Reply_Timeout Then Throw New TimeoutException()
                Application.DoEvents()
                Client = Request_Client ' a request clicked meanwhile runs in DoEvents and replaces Client
            Loop
            If Client.GetStream.DataAvailable Then
                ' Here the 64 from the count field is not multiplied by 4, so only 4 + 64 = 68
                ' characters are awaited.
                Read_Reply(buf, 4 + 64)
                RxResponse = System.Text.Encoding.Default.GetString(buf)
                TxtRxResponse_TS.Text = RxResponse
                Display_TS_show(RxResponse)
            End If
            Client.GetStream.Close()
            Client.Close()

        Catch ex As Exception
            If Client IsNot Nothing Then Client.Close()
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Reads 32 words from the CN address. If Display_CN_show sets Read_CN_ok, it then runs the CS
    ''' read for the same address.
    ''' </summary>
    Private Sub Btn_Read_CN_Click(sender As Object, e As EventArgs) Handles Btn_Read_CN.Click
        Try
            Detect_connect()
            If FX3UENETADP_Connect = False Then
                Exit Sub
            End If
            '_________Initialize_________
            RxResponse = ""
            Dim buf(512) As Byte
            Dim st_option As String = "2000"
            Dim st_Temp As String
            st_Temp = Hex(NumUD_Address_CN.Value)
            st_Temp = st_Temp.PadLeft(8, "0")
            Lbl_Address_CN.Text = st_Temp

            ' Every branch sets the same "2000", so the count is 32 whatever model is chosen, and
            ' also when none is.
            If RdBtn_FX3S.Checked Then
                st_option = "2000"
            ElseIf RdBtn_FX3G.Checked Then
                st_option = "2000"
            ElseIf RdBtn_FX3U.Checked Then
                st_option = "2000"
            End If
            TxCommand = "01FF000A434E" & st_Temp & st_option
            Buffer = System.Text.Encoding.Default.GetBytes(TxCommand.ToCharArray())
            Client.GetStream.Write(Buffer, 0, Buffer.Length)
            Dim Request_Client As Net.Sockets.TcpClient = Client
            Dim Wait_Time As Stopwatch = Stopwatch.StartNew()
            Do Until Client.GetStream.DataAvailable
                If Wait_Time.ElapsedMilliseconds > Reply_Timeout Then Throw New TimeoutException()
                Application.DoEvents()
                Client = Request_Client ' a request clicked meanwhile runs in DoEvents and replaces Client
            Loop
            If Client.GetStream.DataAvailable Then
                ' "2000" gives Val("&H20") = 32 words, so 4 + 32 * 4 = 132 characters are read.
                Read_Reply(buf, 4 + 32 * 4)
                RxResponse = System.Text.Encoding.Default.GetString(buf)
                TxtRxResponse_CN.Text = RxResponse
                Display_CN_show(RxResponse)
            End If
            Client.GetStream.Close()
            Client.Close()
            ' The CS address is copied from the CN address before the chained read. The flag is
            ' cleared only after the read returns.
            If Read_CN_ok Then
                NumUD_Address_CS.Value = NumUD_Address_CN.Value
                Btn_Read_CS_Click(sender, e)
                Read_CN_ok = False
            End If

        Catch ex As Exception
            If Client IsNot Nothing Then Client.Close()
            MessageBox.Show(Me, ex.Message, "Error    Btn_Read_CN_Click ", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Reads 64 words from the CN200 address, using count "4000". When Read_CN200_ok is set, it
    ''' chains into the CS read.
    ''' </summary>
    Private Sub Btn_Read_CN200_Click(sender As Object, e As EventArgs) Handles Btn_Read_CN200.Click
        Try
            Detect_connect()
            If FX3UENETADP_Connect = False Then
                Exit Sub
            End If
            '_________Initialize_________
            RxResponse = ""
            Dim buf(512) As Byte
            Dim st_Temp As String
            st_Temp = Hex(NumUD_Address_CN200.Value)
            st_Temp = st_Temp.PadLeft(8, "0")
            Lbl_Address_CN200.Text = st_Temp

            TxCommand = "01FF000A434E" & st_Temp & "4000"
            Buffer = System.Text.Encoding.Default.GetBytes(TxCommand.ToCharArray())
            Client.GetStream.Write(Buffer, 0, Buffer.Length)
            Dim Request_Client As Net.Sockets.TcpClient = Client
            Dim Wait_Time As Stopwatch = Stopwatch.StartNew()
            Do Until Client.GetStream.DataAvailable
                If Wait_Time.ElapsedMilliseconds > Reply_Timeout Then Throw New TimeoutException()
                Application.DoEvents()
                Client = Request_Client ' a request clicked meanwhile runs in DoEvents and replaces Client
            Loop
            If Client.GetStream.DataAvailable Then
                Read_Reply(buf, 4 + 64 * 4)
                RxResponse = System.Text.Encoding.Default.GetString(buf)
                TxtRxResponse_CN200.Text = RxResponse
                Display_CN200_show(RxResponse)
            End If
            Client.GetStream.Close()
            Client.Close()
            ' No address is copied here. While Read_CN200_ok is still True, Btn_Read_CS_Click
            ' takes its address from NumUD_Address_CN200 itself.
            If Read_CN200_ok Then
                Btn_Read_CS_Click(sender, e)
                ' Clearing the flag must come after the call, or the CS read would fall back to
                ' NumUD_Address_CS.
                Read_CN200_ok = False
            End If
        Catch ex As Exception
            If Client IsNot Nothing Then Client.Close()
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Reads the CS block. The address comes from NumUD_Address_CS, or from NumUD_Address_CN200
    ''' while Read_CN200_ok is set during a chained CN200 read.
    ''' </summary>
    Private Sub Btn_Read_CS_Click(sender As Object, e As EventArgs) Handles Btn_Read_CS.Click
        Try
            Detect_connect()
            If FX3UENETADP_Connect = False Then
                Exit Sub
            End If
            '_________Initialize_________
            RxResponse = ""
            Dim buf(512) As Byte
            Dim st_option As String = ""
            Dim st_Temp As String
            st_Temp = Hex(NumUD_Address_CS.Value)
            ' This check depends on Btn_Read_CN200_Click clearing the flag only after this handler
            ' returns. Lbl_Address_CS then shows the address that was actually sent.
            If Read_CN200_ok Then
                st_Temp = Hex(NumUD_Address_CN200.Value)
            End If
            st_Temp = st_Temp.PadLeft(8, "0")
            Lbl_Address_CS.Text = st_Temp

            If RdBtn_FX3S.Checked Then
                st_option = "2000"
            ElseIf RdBtn_FX3G.Checked Then
                st_option = "2000"
            ElseIf RdBtn_FX3U.Checked Then
                st_option = "2000"
            End If
            ' Like the TS read, the prefix starts with "00FF", and the count is "2000" (32) in
            ' every model branch.
            TxCommand = "00FF000A4353" & st_Temp & st_option
            Buffer = System.Text.Encoding.Default.GetBytes(TxCommand.ToCharArray())
            Client.GetStream.Write(Buffer, 0, Buffer.Length)
            Dim Request_Client As Net.Sockets.TcpClient = Client
            Dim Wait_Time As Stopwatch = Stopwatch.StartNew()
            Do Until Client.GetStream.DataAvailable
                If Wait_Time.ElapsedMilliseconds > Reply_Timeout Then Throw New TimeoutException()
                Application.DoEvents()
                Client = Request_Client ' a request clicked meanwhile runs in DoEvents and replaces Client
            Loop
            If Client.GetStream.DataAvailable Then
                ' As with TS, the count is not multiplied by 4, so 4 + 32 = 36 characters are
                ' read.
                Read_Reply(buf, 4 + 32)
                RxResponse = System.Text.Encoding.Default.GetString(buf)
                TxtRxResponse_CS.Text = RxResponse
                Display_CS_show(RxResponse)
            End If
            ' Closing here comes before a chaining handler clears its Read_*_ok flag, so the next
            ' read must open the connection again through Detect_connect.
            Client.GetStream.Close()
            Client.Close()


        Catch ex As Exception
            If Client IsNot Nothing Then Client.Close()
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

End Class
