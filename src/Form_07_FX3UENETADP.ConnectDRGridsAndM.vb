' Reads and writes PLC devices over TCP, one connection per request. Each read or write handler
' calls Detect_connect for a fresh Client, sends an ASCII command, polls until the reply starts
' while the form stays responsive, and collects it with Read_Reply. It then shows the raw text and
' closes the connection. Display_Y_show turns a reply of hex words into a list line and an ON/OFF
' grid, and the clear handlers rebuild the grids. The handlers share form state: Client,
' FX3UENETADP_Connect, TxCommand, Buffer, RxResponse and set_m_bit, which the M write buttons set
' just before calling Set_m_bit_function.
Option Explicit On
Imports System.Net.Sockets
Imports System.Text
Imports System.Data.SqlClient

Partial Public Class Form_07_FX3UENETADP
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Takes a reply whose characters 3-4 are the end code and whose words start at character 5,
    ''' four hex characters each. On a bad end code it logs one line to LstOutput_Y and stops.
    ''' Otherwise it adds one line of word values and paints two DGV_Y rows per word.
    ''' </summary>
    Private Function Display_Y_show(ByVal RxResponse As String) As String
        Try
            Dim RxData As String
            Dim ii, Data_model As Integer
            Dim i, j As Integer
            Dim Address() As String
            Dim tempData As String
            Dim BinData() As Double
            Dim row, col As Integer

            ' Indices 0 to 16, enough for the 16 words of the largest model choice.
            ReDim BinData(16)
            ' The checked model sets how many words are shown: 1, 8 or 16. With no button checked
            ' Data_model stays 0, both loops run zero times, and only an empty line is added to
            ' the list.
            If RdBtn_FX3S.Checked = True Then
                Data_model = 1
            ElseIf RdBtn_FX3G.Checked = True Then
                Data_model = 8
            ElseIf RdBtn_FX3U.Checked = True Then
                Data_model = 16
            End If

            ' Mid is 1-based, so this takes the two characters after the 2-character head: a reply
            ' starting "8100" gives "00".
            tempData = Mid(RxResponse, 3, 2)
            '--判斷是否正確-----
            Select Case tempData
                Case "00"
                    RxData = ""
                ' After "5B" the next two characters are the error code, so a reply "815B51" logs
                ' "Terminate Code = 5B Error Code = 51".
                Case "5B"
                    RxData = "Terminate Code = " + tempData + " Error Code = " + Mid(RxResponse, 5, 2)
                    LstOutput_Y.Items.Insert(LstOutput_Y.Items.Count, RxData)
                    ' Leaving here skips both the list line and the grid, so DGV_Y keeps its
                    ' previous states.
                    Exit Try
                Case Else
                    RxData = "Terminate Code= " + tempData
                    LstOutput_Y.Items.Insert(LstOutput_Y.Items.Count, RxData)
                    Exit Try
            End Select

            '----------------
            For i = 0 To Data_model - 1
                ' Word i sits at characters i*4+5 to i*4+8: word 0 at 5-8, word 1 at 9-12.
                tempData = Mid(RxResponse, i * 4 + 5, 4)
                BinData(i) = Val("&H" + tempData)
                ' The format "#####" turns zero into an empty string, so zero takes "#####0" to
                ' still print "0". "000A" gives 10 and adds "10   ".
                If BinData(i) = 0 Then
                    RxData = RxData + Format(BinData(i), "#####0") + "   "
                Else
                    RxData = RxData + Format(BinData(i), "#####") + "   "
                End If
            Next i

            LstOutput_Y.Items.Insert(LstOutput_Y.Items.Count, RxData)

            ' Hidden while its cells are rewritten; it is shown again at the end or in the Catch.
            DGV_Y.Visible = False
            For i = 1 To Data_model
                ' This reads from TxtRxResponse_Y rather than RxResponse, so the same reply must
                ' already be in that box. Counting i from 1 with i*4+1 lands on the same positions
                ' as the loop above: i=1 gives character 5.
                tempData = Mid(TxtRxResponse_Y.Text, i * 4 + 1, 4)
                Dim value1 As Int16 = Val("&H" + tempData)
                ' Binary text of the 16-bit value, padded to 16 digits, so character 1 is bit 15
                ' and character 16 is bit 0.
                Dim value3 As String = Convert.ToString(value1, 2)
                value3 = value3.PadLeft(16, "0")
                ' Each word takes two rows: row i*2-1 holds bits 0-7 and row i*2 holds bits 8-15.
                ' Word 1 fills rows 1 and 2, and word 16 fills rows 31 and 32.
                row = i * 2 - 1
                ' For j=1 to 8 this reads characters 16 down to 9 (bits 0-7), and col = 10-j puts
                ' bit 0 in column 9 and bit 7 in column 2. For "0005", bits 0 and 2 are set, so
                ' row 1 shows columns 9 and 7 yellow ON and the rest silver OFF.
                For j = 1 To 8
                    Dim value4 As String = Mid(value3, 16 - j + 1, 1)
                    col = 11 - (j + 1)
                    If value4 = "1" Then
                        DGV_Y(col, row).Value = "ON"
                        DGV_Y(col, row).Style.BackColor = Color.Yellow
                    Else
                        DGV_Y(col, row).Value = "OFF"
                        DGV_Y(col, row).Style.BackColor = Color.Silver
                    End If
                Next j
                row = i * 2
                For j = 1 To 8
                    ' Characters 8 down to 1 are bits 8-15, laid into the same columns 9 to 2.
                    Dim value4 As String = Mid(value3, 8 - j + 1, 1)
                    col = 11 - (j + 1)
                    If value4 = "1" Then
                        DGV_Y(col, row).Value = "ON"
                        DGV_Y(col, row).Style.BackColor = Color.Yellow
                    Else
                        DGV_Y(col, row).Value = "OFF"
                        DGV_Y(col, row).Style.BackColor = Color.Silver
                    End If
                Next j
            Next i

            ' Selecting the last entry scrolls the newest line into view.
            LstOutput_Y.SelectedIndex = LstOutput_Y.Items.Count - 1
            DGV_Y.Visible = True

        Catch ex As Exception
            ' The grid may have been hidden when the error struck, so visibility is restored
            ' before the message.
            DGV_Y.Visible = True
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)    '顯示錯誤訊息
        End Try

    End Function


    ''' <summary>
    ''' MouseDown is raised before Click, so these handlers empty a tab's response box and output
    ''' list before the button's Click handler sends a request and fills them again.
    ''' </summary>
    Private Sub btn_write_D_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_Write_D.MouseDown
        TxtRxResponse_D.Text = ""
        LstOutput_D.Items.Clear()
    End Sub
    Private Sub btn_Read_D8000_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_Read_D8000.MouseDown
        TxtRxResponse_D8000.Text = ""
        LstOutput_D8000.Items.Clear()
    End Sub
    Private Sub btn_Read_D_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_Read_D.MouseDown
        TxtRxResponse_D.Text = ""
        LstOutput_D.Items.Clear()
    End Sub

    Private Sub Btn_Read_R_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_Read_R.MouseDown
        TxtRxResponse_R.Text = ""
        LstOutput_R.Items.Clear()
    End Sub
    Private Sub Btn_Read_M_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_Read_M.MouseDown
        TxtRxResponse_M.Text = ""
        LstOutput_M.Items.Clear()
    End Sub
    Private Sub Btn_Read_M8000_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_Read_M8000.MouseDown
        TxtRxResponse_M8000.Text = ""
        LstOutput_M8000.Items.Clear()
    End Sub
    Private Sub Btn_Read_Y_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_Read_Y.MouseDown
        TxtRxResponse_Y.Text = ""
        LstOutput_Y.Items.Clear()
    End Sub
    Private Sub Btn_Read_X_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_Read_X.MouseDown
        TxtRxResponse_X.Text = ""
        LstOutput_X.Items.Clear()
    End Sub
    Private Sub Btn_Read_TN_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_Read_TN.MouseDown
        TxtRxResponse_TN.Text = ""
        LstOutput_TN.Items.Clear()
    End Sub
    Private Sub Btn_Read_TS_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_Read_TS.MouseDown
        TxtRxResponse_TS.Text = ""
        LstOutput_TS.Items.Clear()
    End Sub
    Private Sub Btn_Read_CN_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_Read_CN.MouseDown
        TxtRxResponse_CN.Text = ""
        LstOutput_CN.Items.Clear()
    End Sub
    Private Sub Btn_Read_CN200_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_Read_CN200.MouseDown
        TxtRxResponse_CN200.Text = ""
        LstOutput_CN200.Items.Clear()
    End Sub
    Private Sub Btn_Read_CS_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_Read_CS.MouseDown
        TxtRxResponse_CS.Text = ""
        LstOutput_CS.Items.Clear()
    End Sub
    Private Sub Btn_Read_PLCtype_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_Read_PLCtype.MouseDown
        TxtRxResponse_PLCtype.Text = ""
        LstOutput_PLCtype.Items.Clear()
    End Sub
    ''' <summary>
    ''' Run and Stop share one response box, and only that box is cleared.
    ''' </summary>
    Private Sub Btn_Run_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_Run.MouseDown
        TxtRxResponse_RUN_STOP.Text = ""
    End Sub
    Private Sub Btn_Stop_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_Stop.MouseDown
        TxtRxResponse_RUN_STOP.Text = ""
    End Sub
    ''' <summary>
    ''' On success it leaves FX3UENETADP_Connect True and Client holding a newly connected
    ''' TcpClient, which the caller closes after its request. On any failure the flag is False and a
    ''' message has already been shown, so callers only test the flag.
    ''' </summary>
    Private Sub Detect_connect()
        Try
            Dim computerIpAddress As String = Txt_IP.Text
            ' The ping waits up to 2000 ms; a host that doesn't answer never gets a TCP connect
            ' attempt.
            If My.Computer.Network.Ping(computerIpAddress, 2000) Then
                ' The flag is set before connecting; the catch below sets it back to False if the
                ' connect throws.
                FX3UENETADP_Connect = True
                IpAddress = Txt_IP.Text
                PortNum = Val(NumUD_PortNum.Value)
                Client = New TcpClient
                Try
                    Client.Connect(IpAddress, PortNum)
                Catch ex As Exception
                    FX3UENETADP_Connect = False
                    ' The failed client is closed here; Exit Try leaves only this inner Try, and
                    ' the outer code has nothing further to run.
                    Client.Close()
                    MsgBox("連接伺服器失敗,回覆代碼:   " + ex.Message, , "連接錯誤")
                    Exit Try
                End Try
            Else
                FX3UENETADP_Connect = False
                MessageBox.Show(Me, computerIpAddress + "  time out ", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)    '顯示錯誤訊息
            End If

        Catch ex As Exception
            ' Reached on exceptions outside the connect, for example when the ping itself throws
            ' for the text in Txt_IP.
            FX3UENETADP_Connect = False
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)    '顯示錯誤訊息
        End Try
    End Sub
    ''' <summary>
    ''' Reads the reply to the request just sent into Rx_Buffer, however many TCP segments it comes
    ''' in: Reply_Length characters ("8x", the end code, then the data the command asks for), or on
    ''' an end code other than "00" only that code and, after "5B", its 2-character error code.
    ''' </summary>
    Private Sub Read_Reply(Rx_Buffer() As Byte, Reply_Length As Integer)
        ' Count is the number of bytes received so far; each Read appends at offset Count into the
        ' space still free in Rx_Buffer.
        Dim Count As Integer = 0
        ' With a receive timeout, a Read that gets nothing within Reply_Timeout ms throws instead
        ' of blocking. The caller's catch then closes the connection.
        Client.ReceiveTimeout = Reply_Timeout
        Do
            Dim Got As Integer = Client.GetStream().Read(Rx_Buffer, Count, Rx_Buffer.Length - Count)
            ' Read returns 0 only once the other side has closed the connection, so a cut-off
            ' reply raises an exception rather than looping forever.
            If Got = 0 Then Throw New IO.EndOfStreamException("The reply ended after " & Count & " characters.")
            Count += Got
            ' Before 4 characters have arrived the end code is unknown, so it counts as "00" and
            ' the full length stays expected. Once it is known, "5B" shortens the target to 6 and
            ' any other non-"00" code to 4. A first segment "815B" sets 6 and keeps reading until
            ' the error code arrives.
            Select Case If(Count >= 4, System.Text.Encoding.Default.GetString(Rx_Buffer, 2, 2), "00")
                Case "00"
                Case "5B" : Reply_Length = 6
                Case Else : Reply_Length = 4
            End Select
        Loop Until Count >= Reply_Length
    End Sub
    ''' <summary>
    ''' Rebuilds both D grids empty: DGV_D with 3 rows and 66 columns, and DGV_D_straight with 66
    ''' rows, 7 columns, captions and address labels. Each grid has its own Try, so a failure on the
    ''' first still lets the second be rebuilt.
    ''' </summary>
    Private Sub Btn_clear_DGV_D_Click(sender As Object, e As EventArgs) Handles Btn_clear_DGV_D.Click

        Try
            '垂直清除
            DGV_D.Visible = False
            ' Rows are cleared first so that old values and cell styles do not survive the new
            ' RowCount.
            DGV_D.Rows.Clear()
            DGV_D.ClipboardCopyMode = DataGridViewClipboardCopyMode.Disable
            ' 64 value columns plus columns 0 and 1.
            DGV_D.ColumnCount = 64 + 2
            DGV_D.RowCount = 3
            DGV_D.RowHeadersWidth = 30

            DGV_D.Enabled = True
            DGV_D.ReadOnly = True
            DGV_D.Rows(0).ReadOnly = False
            DGV_D.Rows(1).ReadOnly = True
            DGV_D.Rows(2).ReadOnly = True

            DGV_D.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            DGV_D.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
            DGV_D.TopLeftHeaderCell.Value = ""
            DGV_D.Rows(0).HeaderCell.Value = ""

            DGV_D.Rows(0).HeaderCell.Style.BackColor = Color.Aqua
            ' Freezing column 1 and row 0 keeps columns 0-1 and the top row in view while
            ' scrolling.
            DGV_D.Columns(1).Frozen = True
            DGV_D.Rows(0).Frozen = True

            DGV_D.Rows(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            DGV_D.Rows(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            DGV_D.Rows(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

            Dim i As Int32

            ' 0 To 65 reaches each of the 66 columns set above.
            For i = 0 To 65 Step 1
                DGV_D.Columns(i).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                DGV_D.Columns(i).SortMode = DataGridViewColumnSortMode.NotSortable
            Next i

            DGV_D.Visible = True
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error  Btn_clear_DGV_D ", MessageBoxButtons.OK, MessageBoxIcon.Error)    '顯示錯誤訊息
        End Try

        '水平清除
        Try
            DGV_D_straight.Rows.Clear()
            DGV_D_straight.ClipboardCopyMode = DataGridViewClipboardCopyMode.Disable
            ' The transposed layout: 7 columns, and rows for captions, 64 addresses and one more.
            DGV_D_straight.ColumnCount = 6 + 1
            DGV_D_straight.RowCount = 64 + 2
            DGV_D_straight.RowHeadersWidth = 30

            DGV_D_straight.Enabled = True
            DGV_D_straight.ReadOnly = True
            DGV_D_straight.Rows(0).ReadOnly = False
            DGV_D_straight.Rows(1).ReadOnly = True
            DGV_D_straight.Rows(2).ReadOnly = True

            DGV_D_straight.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            DGV_D_straight.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
            DGV_D_straight.TopLeftHeaderCell.Value = ""
            DGV_D_straight.Rows(0).HeaderCell.Value = ""

            DGV_D_straight.Rows(0).HeaderCell.Style.BackColor = Color.Aqua
            DGV_D_straight.Columns(1).Frozen = True
            DGV_D_straight.Rows(0).Frozen = True

            Dim i As Int32

            For i = 0 To 6 Step 1
                DGV_D_straight.Columns(i).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                DGV_D_straight.Columns(i).SortMode = DataGridViewColumnSortMode.NotSortable
            Next i

            ' Row 0 captions over columns 2-5, decimal and hex in one- and two-word form; columns
            ' 0, 1 and 6 get none.
            DGV_D_straight(2, 0).Value = "  Dec 1 word  "
            DGV_D_straight(3, 0).Value = "  Dec 2 word  "
            DGV_D_straight(4, 0).Value = "  Hex 1 word  "
            DGV_D_straight(5, 0).Value = "  Hex 2 word  "

            ' Rows 1 to 64 are labelled with consecutive addresses from NumUD_Address_D. Str puts
            ' a leading space before a non-negative number, so a start of 100 gives "D  100" in
            ' row 1 through "D  163" in row 64.
            For j = 0 To 63 Step 1
                DGV_D_straight(1, j + 1).Value = ("D " & Str(j + NumUD_Address_D.Value))
            Next j

        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error  Btn_clear_DGV_D_straight", MessageBoxButtons.OK, MessageBoxIcon.Error)    '顯示錯誤訊息
        End Try

    End Sub
    ''' <summary>
    ''' The same rebuild for the R grids, labelled "R". Unlike the D handler, DGV_R is not hidden
    ''' while it is rebuilt.
    ''' </summary>
    Private Sub Btn_clear_DGV_R_Click(sender As Object, e As EventArgs) Handles Btn_clear_DGV_R.Click
        '垂直清除
        Try
            DGV_R.Rows.Clear()
            DGV_R.ClipboardCopyMode = DataGridViewClipboardCopyMode.Disable
            DGV_R.ColumnCount = 64 + 2
            DGV_R.RowCount = 3
            DGV_R.RowHeadersWidth = 30

            DGV_R.Enabled = True
            DGV_R.ReadOnly = True
            DGV_R.Rows(0).ReadOnly = False
            DGV_R.Rows(1).ReadOnly = True
            DGV_R.Rows(2).ReadOnly = True

            DGV_R.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            DGV_R.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
            DGV_R.TopLeftHeaderCell.Value = ""
            DGV_R.Rows(0).HeaderCell.Value = ""

            DGV_R.Rows(0).HeaderCell.Style.BackColor = Color.Aqua
            DGV_R.Columns(1).Frozen = True
            DGV_R.Rows(0).Frozen = True

            DGV_R.Rows(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            DGV_R.Rows(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            DGV_R.Rows(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

            Dim i As Int32

            For i = 0 To 65 Step 1
                DGV_R.Columns(i).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                DGV_R.Columns(i).SortMode = DataGridViewColumnSortMode.NotSortable
            Next i
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error    Btn_clear_DGV_R", MessageBoxButtons.OK, MessageBoxIcon.Error)    '顯示錯誤訊息
        End Try

        Try
            DGV_R_straight.Rows.Clear()
            DGV_R_straight.ClipboardCopyMode = DataGridViewClipboardCopyMode.Disable
            DGV_R_straight.ColumnCount = 6 + 1
            DGV_R_straight.RowCount = 64 + 2
            DGV_R_straight.RowHeadersWidth = 30

            DGV_R_straight.Enabled = True
            DGV_R_straight.ReadOnly = True
            DGV_R_straight.Rows(0).ReadOnly = False
            DGV_R_straight.Rows(1).ReadOnly = True
            DGV_R_straight.Rows(2).ReadOnly = True

            DGV_R_straight.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            DGV_R_straight.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
            DGV_R_straight.TopLeftHeaderCell.Value = ""
            DGV_R_straight.Rows(0).HeaderCell.Value = ""

            DGV_R_straight.Rows(0).HeaderCell.Style.BackColor = Color.Aqua
            DGV_R_straight.Columns(1).Frozen = True
            DGV_R_straight.Rows(0).Frozen = True

            DGV_R_straight.Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            DGV_R_straight.Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            DGV_R_straight.Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            DGV_R_straight.Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            DGV_R_straight.Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            DGV_R_straight.Columns(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

            DGV_R_straight(2, 0).Value = "  Dec 1 word  "
            DGV_R_straight(3, 0).Value = "  Dec 2 word  "
            DGV_R_straight(4, 0).Value = "  Hex 1 word  "
            DGV_R_straight(5, 0).Value = "  Hex 2 word  "

            Dim i As Int32

            For i = 0 To 6 Step 1
                DGV_R_straight.Columns(i).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                DGV_R_straight.Columns(i).SortMode = DataGridViewColumnSortMode.NotSortable
            Next i

            For j = 0 To 63 Step 1
                ' Labels rows 1-64 from NumUD_Address_R, with the same Str spacing as the D
                ' labels.
                DGV_R_straight(1, j + 1).Value = ("R " & Str(j + NumUD_Address_R.Value))
            Next j
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error    Btn_clear_DGV_R_straight", MessageBoxButtons.OK, MessageBoxIcon.Error)    '顯示錯誤訊息
        End Try
    End Sub
    ''' <summary>
    ''' Reads a block of M words in one round trip and hands the reply to Display_M_show.
    ''' </summary>
    Private Sub Btn_Read_M_Click(sender As Object, e As EventArgs) Handles Btn_Read_M.Click
        Try
            ' Detect_connect opens a new connection; if it failed, it has already shown the reason
            ' and the handler just stops.
            Detect_connect()
            If FX3UENETADP_Connect = False Then
                Exit Try
            End If
            RxResponse = ""
            Dim m_address As String
            ' 513 bytes (0 to 512), more than the 132 characters the reply is read to.
            Dim Rx_Buffer(512) As Byte

            '----M 機能要在 16的倍數--------
            m_address = Hex((Convert.ToInt64(NumUD_Address_M.Value) \ (16)) * (16))
            m_address = m_address.PadLeft(8, "0")
            Lbl_Address_M.Text = m_address
            '---寫入輸出----
            TxCommand = "01FF000A4D20" & m_address & "2000"

            ' Encoding.Default turns the command into bytes; every character is an ASCII hex digit
            ' or letter, so each takes one byte.
            Buffer = System.Text.Encoding.Default.GetBytes(TxCommand.ToCharArray)
            Client.GetStream().Write(Buffer, 0, Buffer.Length)
            '讀取傳入的資料	

            ' Waits for the reply, at most Reply_Timeout ms.

            Dim Request_Client As TcpClient = Client
            ' Polling with DoEvents keeps the form painting and lets other clicks run while
            ' waiting; the TimeoutException goes to the catch below, which closes the connection.
            Dim Wait_Time As Stopwatch = Stopwatch.StartNew()
            While Not Client.GetStream().DataAvailable
                If Wait_Time.ElapsedMilliseconds > Reply_Timeout Then Throw New TimeoutException()
                Application.DoEvents()
                Client = Request_Client ' a request clicked meanwhile runs in DoEvents and replaces Client
            End While

            If Client.GetStream().DataAvailable Then
                ' Read_Reply reads until the whole reply has come, however many packets it is
                ' split across.
                Read_Reply(Rx_Buffer, 4 + 32 * 4)
                ' GetString decodes the whole buffer, so characters past the reply are NUL; the
                ' positions of the reply text are unchanged.
                RxResponse = System.Text.Encoding.Default.GetString(Rx_Buffer)
                TxtRxResponse_M.Text = RxResponse
                Display_M_show(RxResponse)
            End If
            ' Every request closes its connection here, and the next click reconnects through
            ' Detect_connect.
            Client.GetStream().Close()
            Client.Close()
        Catch ex As Exception
            ' Client is Nothing when no connection has ever been created.
            If Client IsNot Nothing Then Client.Close()
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)    '顯示錯誤訊息
        End Try
    End Sub
    ''' <summary>
    ''' set_m_bit is the input Set_m_bit_function reads, so it must be set before the call.
    ''' </summary>
    Private Sub Btn_Write_M_ON_Click(sender As Object, e As EventArgs) Handles Btn_Write_M_ON.Click
        set_m_bit = True
        Set_m_bit_function()
    End Sub
    Private Sub Btn_Write_M_OFF_Click(sender As Object, e As EventArgs) Handles Btn_Write_M_OFF.Click
        set_m_bit = False
        Set_m_bit_function()
    End Sub
    ''' <summary>
    ''' Handles MouseDown of both write buttons and clears the M output before their Click handlers
    ''' write.
    ''' </summary>
    Private Sub Btn_Write_M_ON_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_Write_M_OFF.MouseDown, Btn_Write_M_ON.MouseDown
        TxtRxResponse_M.Text = ""
        LstOutput_M.Items.Clear()
    End Sub
    Private Sub Btn_Write_M_OFF_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_Write_M_OFF.MouseDown
    End Sub

    ''' <summary>
    ''' Writes one M bit to the state in set_m_bit at the exact address entered, without the
    ''' multiple-of-16 rounding the reads use. It waits for the reply the same way as the reads.
    ''' </summary>
    Private Sub Set_m_bit_function()
        Try
            Detect_connect()
            If FX3UENETADP_Connect = False Then
                Exit Try
            End If
            RxResponse = ""
            Dim m_address As String
            Dim Rx_Buffer(256) As Byte

            m_address = Hex((NumUD_Address_Write_M.Value))
            m_address = m_address.PadLeft(8, "0")
            Lbl_Address_M.Text = m_address
            '---寫入輸出----
            If set_m_bit = True Then
                TxCommand = "02FF000A4D20" & m_address & "010010"
            Else
                TxCommand = "02FF000A4D20" & m_address & "010000"
            End If

            Buffer = System.Text.Encoding.Default.GetBytes(TxCommand.ToCharArray)
            Client.GetStream().Write(Buffer, 0, Buffer.Length)
            '讀取傳入的資料	

            ' Waits for the reply, at most Reply_Timeout ms.

            Dim Request_Client As TcpClient = Client
            Dim Wait_Time As Stopwatch = Stopwatch.StartNew()
            While Not Client.GetStream().DataAvailable
                If Wait_Time.ElapsedMilliseconds > Reply_Timeout Then Throw New TimeoutException()
                Application.DoEvents()
                Client = Request_Client ' a request clicked meanwhile runs in DoEvents and replaces Client
            End While

            If Client.GetStream().DataAvailable Then
                ' A length of 4 because a write reply carries only the head and end code, with no
                ' data.
                Read_Reply(Rx_Buffer, 4)
                RxResponse = System.Text.Encoding.Default.GetString(Rx_Buffer)
                ' Only the raw reply is shown; no list line or grid is updated after a write.
                TxtRxResponse_M.Text = RxResponse
            End If
            Client.GetStream().Close()
            Client.Close()
        Catch ex As Exception
            If Client IsNot Nothing Then Client.Close()
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)    '顯示錯誤訊息
        End Try
    End Sub
    ''' <summary>
    ''' Same round trip as Btn_Read_M_Click but driven by the M8000 controls; it fills
    ''' TxtRxResponse_M8000 and calls Display_M8000_show.
    ''' </summary>
    Private Sub Btn_Read_M8000_Click(sender As Object, e As EventArgs) Handles Btn_Read_M8000.Click
        Try
            Detect_connect()
            If FX3UENETADP_Connect = False Then
                Exit Try
            End If
            RxResponse = ""
            Dim m8000_address As String
            Dim Rx_Buffer(512) As Byte

            '----M 機能要在 16的倍數--------
            m8000_address = Hex((Convert.ToInt64(NumUD_Address_M8000.Value) \ (16)) * (16))
            m8000_address = m8000_address.PadLeft(8, "0")
            Lbl_Address_M8000.Text = m8000_address
            '---寫入輸出----

            TxCommand = "01FF000A4D20" & m8000_address & "2000"

            Buffer = System.Text.Encoding.Default.GetBytes(TxCommand.ToCharArray)
            Client.GetStream().Write(Buffer, 0, Buffer.Length)
            '讀取傳入的資料	

            ' Waits for the reply, at most Reply_Timeout ms.

            Dim Request_Client As TcpClient = Client
            Dim Wait_Time As Stopwatch = Stopwatch.StartNew()
            While Not Client.GetStream().DataAvailable
                If Wait_Time.ElapsedMilliseconds > Reply_Timeout Then Throw New TimeoutException()
                Application.DoEvents()
                Client = Request_Client ' a request clicked meanwhile runs in DoEvents and replaces Client
            End While

            If Client.GetStream().DataAvailable Then
                Read_Reply(Rx_Buffer, 4 + 32 * 4)
                RxResponse = System.Text.Encoding.Default.GetString(Rx_Buffer)
                TxtRxResponse_M8000.Text = RxResponse
                Display_M8000_show(RxResponse)
            End If
            Client.GetStream().Close()
            Client.Close()
        Catch ex As Exception
            If Client IsNot Nothing Then Client.Close()
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)    '顯示錯誤訊息
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds DGV_M with 10 columns and 67 rows and resets every bit cell to the OFF colour.
    ''' </summary>
    Private Sub Btn_clear_DGV_M_Click(sender As Object, e As EventArgs) Handles Btn_clear_DGV_M.Click
        Try
            DGV_M.Rows.Clear()
            DGV_M.ClipboardCopyMode = DataGridViewClipboardCopyMode.Disable
            DGV_M.ColumnCount = 8 + 2
            DGV_M.RowCount = 64 + 3
            DGV_M.RowHeadersWidth = 30
            DGV_M.Enabled = True
            DGV_M.ReadOnly = True
            DGV_M.Rows(0).ReadOnly = False
            DGV_M.Rows(1).ReadOnly = True
            DGV_M.Rows(2).ReadOnly = True
            DGV_M.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            DGV_M.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
            DGV_M.TopLeftHeaderCell.Value = ""
            DGV_M.Rows(0).HeaderCell.Value = ""

            DGV_M.Rows(0).HeaderCell.Style.BackColor = Color.Aqua
            DGV_M.Columns(1).Frozen = True
            DGV_M.Rows(0).Frozen = True

            ' Runs the address control's ValueChanged handler directly, as a change of that
            ' address would, after the new rows exist.
            Call NumUD_Address_M_ValueChanged(sender, e)

            ' Columns 2-9 are the eight bit columns (column 9 bit 0 to column 2 bit 7, as in
            ' Display_Y_show). Rows 1-64 cover 32 words at two rows each, the count a read asks
            ' for. Silver is the colour Display_Y_show gives an OFF bit.
            For j = 2 To 9
                DGV_M.Columns(j).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                DGV_M.Columns(j).SortMode = DataGridViewColumnSortMode.NotSortable
                For i = 1 To 64
                    DGV_M(j, i).Style.BackColor = Color.Silver
                Next i
            Next j
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error   Btn_clear_DGV_M", MessageBoxButtons.OK, MessageBoxIcon.Error)    '顯示錯誤訊息
        End Try
    End Sub
    ''' <summary>
    ''' The same rebuild for DGV_M8000, which has one more column; only columns 2-9 get the OFF
    ''' colour.
    ''' </summary>
    Private Sub Btn_clear_DGV_M8000_Click(sender As Object, e As EventArgs) Handles Btn_clear_DGV_M8000.Click
        Try
            DGV_M8000.Rows.Clear()
            DGV_M8000.ClipboardCopyMode = DataGridViewClipboardCopyMode.Disable
            DGV_M8000.ColumnCount = 8 + 2 + 1
            DGV_M8000.RowCount = 64 + 3
            DGV_M8000.RowHeadersWidth = 30
            DGV_M8000.Enabled = True
            DGV_M8000.ReadOnly = True
            DGV_M8000.Rows(0).ReadOnly = False
            DGV_M8000.Rows(1).ReadOnly = True
            DGV_M8000.Rows(2).ReadOnly = True
            DGV_M8000.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            DGV_M8000.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells

            DGV_M8000.TopLeftHeaderCell.Value = ""
            DGV_M8000.Rows(0).HeaderCell.Value = ""

            DGV_M8000.Rows(0).HeaderCell.Style.BackColor = Color.Aqua
            DGV_M8000.Columns(1).Frozen = True
            DGV_M8000.Rows(0).Frozen = True

            ' Called after the rows exist, as in the M grid handler, so that handler runs against
            ' the rebuilt grid.
            Call NumUD_Address_M8000_ValueChanged(sender, e)
            For j = 2 To 9
                DGV_M8000.Columns(j).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                DGV_M8000.Columns(j).SortMode = DataGridViewColumnSortMode.NotSortable
                For i = 1 To 64
                    DGV_M8000(j, i).Style.BackColor = Color.Silver
                Next i
            Next j
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error    Btn_clear_DGV_M8000", MessageBoxButtons.OK, MessageBoxIcon.Error)    '顯示錯誤訊息
        End Try
    End Sub
End Class
