' Handles the word-area reads (timer and counter elapsed values, special D registers and R words),
' T and C contact bit reads, and D register writes for an FX3U PLC over the RS232 port. Each read
' button or checkbox stores a kind in Receive_kind and then either calls the Timer_all_send tick
' handler once or enables that timer for repeated polling. The clear buttons rebuild each result
' grid with a frozen header row and address labels. The contact timers and the D write build a
' frame by hand: STX bytes, ASCII command characters, ETX bytes and the checksum characters. They
' clear the shared receive boxes and mReceiveByte first and enable Timer_all_Receive only after
' the frame is written.
Imports System.Speech
Imports System.Management
Partial Public Class Form_06_MitsubishiFX3U
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Stores "TEV" in Receive_kind before calling the Timer_all_send tick handler directly, so one
    ''' request is made without enabling the timer; any exception from the send path is shown in a
    ''' message box instead of leaving the click handler.
    ''' </summary>
    Private Sub Btn_FX_Read_TEV_Click(sender As Object, e As EventArgs) Handles Btn_FX3UReadTEV.Click
        Try
            Receive_kind = "TEV"
            Timer_all_send_Tick(sender, e)
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds the grid from scratch. Row 0 becomes a frozen aqua header, rows 1 to 512 are
    ''' labelled T 0 to T 511 in column 1, and column 2 is left empty for values; RowCount 515
    ''' leaves rows 513 and 514 unlabelled. ReadTEV_time is reset before Show_TEV_DateTime runs.
    ''' </summary>
    Private Sub Btn_FXReadTEV_ClearDgv_Click(sender As Object, e As EventArgs) Handles Btn_FX3UReadTEV_ClearDgv.Click
        Try
            Dgv_FX3UReadTEV.Rows.Clear()
            Dgv_FX3UReadTEV.Enabled = True
            Dgv_FX3UReadTEV.ReadOnly = True
            Dgv_FX3UReadTEV.ClipboardCopyMode = DataGridViewClipboardCopyMode.Disable
            Dgv_FX3UReadTEV.RowCount = 515
            Dgv_FX3UReadTEV.ColumnCount = 3
            Dgv_FX3UReadTEV.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            Dgv_FX3UReadTEV.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
            Dgv_FX3UReadTEV.TopLeftHeaderCell.Value = ""
            Dgv_FX3UReadTEV.Rows.Item(0).HeaderCell.Style.BackColor = Color.Aqua
            ' Freezing column 1 also freezes column 0 to its left, so the row label and index
            ' columns stay visible while scrolling sideways.
            Dgv_FX3UReadTEV.Columns(1).Frozen = True
            ' Keeps the header row in view while scrolling down through the 512 data rows.
            Dgv_FX3UReadTEV.Rows(0).Frozen = True
            ReadTEV_time = 0
            For Col As Integer = 0 To 2
                Dgv_FX3UReadTEV.Columns(Col).SortMode = DataGridViewColumnSortMode.NotSortable
                Dgv_FX3UReadTEV.Item(Col, 0).Style.BackColor = Color.Aqua
            Next
            Dgv_FX3UReadTEV.Item(1, 0).Value = "  Timer    "
            Dgv_FX3UReadTEV.Item(2, 0).Value = " Elapsed value "

            For i As Integer = 0 To 511
                ' Str puts a leading space before a non-negative number, so i = 5 gives the label
                ' "T  5" with two spaces.
                Dgv_FX3UReadTEV.Item(1, i + 1).Value = "T " + Str(i)
            Next
            Show_TEV_DateTime()
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Checking selects TEV and starts periodic sends. Unchecking stops Timer_all_send whatever
    ''' kind was last selected, because every read checkbox here drives the same timer.
    ''' </summary>
    Private Sub CheckBox_FXReadTEV_Active_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_FX3UReadTEV_Active.CheckedChanged
        If CheckBox_FX3UReadTEV_Active.Checked = True Then
            Receive_kind = "TEV"
            Timer_all_send.Enabled = True
        Else
            Timer_all_send.Enabled = False
        End If
    End Sub


    ''' <summary>
    ''' Same layout as the timer grid, but with 202 rows: header, C 0 to C 199 in rows 1 to 200, and
    ''' row 201 unlabelled. ReadCEV_time is reset.
    ''' </summary>
    Private Sub Btn_FXReadCEV_ClearDgv_Click(sender As Object, e As EventArgs) Handles Btn_FX3UReadCEV_ClearDgv.Click
        Try
            Dgv_FX3UReadCEV.Rows.Clear()
            Dgv_FX3UReadCEV.Enabled = True
            Dgv_FX3UReadCEV.ReadOnly = True
            Dgv_FX3UReadCEV.ClipboardCopyMode = DataGridViewClipboardCopyMode.Disable
            Dgv_FX3UReadCEV.RowCount = 202
            Dgv_FX3UReadCEV.ColumnCount = 3
            Dgv_FX3UReadCEV.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            Dgv_FX3UReadCEV.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
            Dgv_FX3UReadCEV.TopLeftHeaderCell.Value = ""
            Dgv_FX3UReadCEV.Rows.Item(0).HeaderCell.Style.BackColor = Color.Aqua
            Dgv_FX3UReadCEV.Columns(1).Frozen = True
            Dgv_FX3UReadCEV.Rows(0).Frozen = True
            ReadCEV_time = 0
            For Col As Integer = 0 To 2
                Dgv_FX3UReadCEV.Columns(Col).SortMode = DataGridViewColumnSortMode.NotSortable
                Dgv_FX3UReadCEV.Item(Col, 0).Style.BackColor = Color.Aqua
            Next
            Dgv_FX3UReadCEV.Item(1, 0).Value = " Counter 16 bit "
            Dgv_FX3UReadCEV.Item(2, 0).Value = " Elapsed value "

            For i As Integer = 0 To 199
                Dgv_FX3UReadCEV.Item(1, i + 1).Value = "C " + Str(i)
            Next
            Show_CEV_DateTime()
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Selects the CEV kind for the shared polling timer; unchecking stops that timer for all
    ''' kinds.
    ''' </summary>
    Private Sub CheckBox_FXReadCEV_Active_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_FX3UReadCEV_Active.CheckedChanged
        If CheckBox_FX3UReadCEV_Active.Checked = True Then
            Receive_kind = "CEV"
            Timer_all_send.Enabled = True
        Else
            Timer_all_send.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' One-shot CEV read through the Timer_all_send tick handler, with errors shown in a message
    ''' box.
    ''' </summary>
    Private Sub Btn_FX_Read_CEV_Click(sender As Object, e As EventArgs) Handles Btn_FX3UReadCEV.Click
        Try
            Receive_kind = "CEV"
            Timer_all_send_Tick(sender, e)
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    '-----------Read CCEV---------------
    Private Sub CheckBox_FXReadCCEV_Active_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_FX3UReadCCEV_Active.CheckedChanged
        ' Selects CCEV for polling. Because Receive_kind is a single field, checking this after
        ' another read checkbox switches the polled area instead of adding a second one.
        If CheckBox_FX3UReadCCEV_Active.Checked = True Then
            Receive_kind = "CCEV"
            Timer_all_send.Enabled = True
        Else
            Timer_all_send.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' One-shot CCEV read; Receive_kind must be set before the tick handler is called.
    ''' </summary>
    Private Sub Btn_FX_Read_CCEV_Click(sender As Object, e As EventArgs) Handles Btn_FX3UReadCCEV.Click
        Try
            Receive_kind = "CCEV"
            Timer_all_send_Tick(sender, e)
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    ''' <summary>
    ''' Builds 59 rows: header, 56 labelled rows and two unlabelled rows at the end. ReadCCEV_time
    ''' is reset.
    ''' </summary>
    Private Sub Btn_FXReadCCEV_ClearDgv_Click(sender As Object, e As EventArgs) Handles Btn_FX3UReadCCEV_ClearDgv.Click
        Try
            Dgv_FX3UReadCCEV.Rows.Clear()
            Dgv_FX3UReadCCEV.Enabled = True
            Dgv_FX3UReadCCEV.ReadOnly = True
            Dgv_FX3UReadCCEV.ClipboardCopyMode = DataGridViewClipboardCopyMode.Disable
            Dgv_FX3UReadCCEV.RowCount = 59
            Dgv_FX3UReadCCEV.ColumnCount = 3
            Dgv_FX3UReadCCEV.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            Dgv_FX3UReadCCEV.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
            Dgv_FX3UReadCCEV.TopLeftHeaderCell.Value = ""
            Dgv_FX3UReadCCEV.Rows.Item(0).HeaderCell.Style.BackColor = Color.Aqua
            Dgv_FX3UReadCCEV.Columns(1).Frozen = True
            Dgv_FX3UReadCCEV.Rows(0).Frozen = True
            ReadCCEV_time = 0
            For Col As Integer = 0 To 2
                Dgv_FX3UReadCCEV.Columns(Col).SortMode = DataGridViewColumnSortMode.NotSortable
                Dgv_FX3UReadCCEV.Item(Col, 0).Style.BackColor = Color.Aqua
            Next
            Dgv_FX3UReadCCEV.Item(1, 0).Value = " Counter 32 bit "
            Dgv_FX3UReadCCEV.Item(2, 0).Value = " Elapsed value "

            For i As Integer = 0 To 55
                ' The index is offset by 200, so the rows run from C 200 to C 255; for example i =
                ' 0 gives "C  200".
                Dgv_FX3UReadCCEV.Item(1, i + 1).Value = "C " & Str(i + 200)
            Next
            Show_CCEV_DateTime()
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' One-shot special D register read; Receive_kind "SpecialD" selects that area for the send.
    ''' </summary>
    Private Sub Btn_FX_Read_SpecialD_Click(sender As Object, e As EventArgs) Handles Btn_FX3UReadSD.Click
        Try
            Receive_kind = "SpecialD"
            Timer_all_send_Tick(sender, e)
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Same 515-row layout as the timer grid, but it labels D registers starting at 8000 and its
    ''' value column header reads "Value". ReadSpecialD_time is reset.
    ''' </summary>
    Private Sub Btn_FXReadSpecialD_ClearDgv_Click(sender As Object, e As EventArgs) Handles Btn_FX3UReadSD_ClearDgv.Click
        Try
            Dgv_FX3UReadSD.Rows.Clear()
            Dgv_FX3UReadSD.Enabled = True
            Dgv_FX3UReadSD.ReadOnly = True
            Dgv_FX3UReadSD.ClipboardCopyMode = DataGridViewClipboardCopyMode.Disable
            Dgv_FX3UReadSD.RowCount = 515
            Dgv_FX3UReadSD.ColumnCount = 3
            Dgv_FX3UReadSD.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            Dgv_FX3UReadSD.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
            Dgv_FX3UReadSD.TopLeftHeaderCell.Value = ""
            Dgv_FX3UReadSD.Rows.Item(0).HeaderCell.Style.BackColor = Color.Aqua
            Dgv_FX3UReadSD.Columns(1).Frozen = True
            Dgv_FX3UReadSD.Rows(0).Frozen = True
            ReadSpecialD_time = 0
            For Col As Integer = 0 To 2
                Dgv_FX3UReadSD.Columns(Col).SortMode = DataGridViewColumnSortMode.NotSortable
                Dgv_FX3UReadSD.Item(Col, 0).Style.BackColor = Color.Aqua
            Next
            Dgv_FX3UReadSD.Item(1, 0).Value = " D Register "
            Dgv_FX3UReadSD.Item(2, 0).Value = "   Value   "

            For i As Integer = 0 To 511
                ' Rows 1 to 512 get D 8000 to D 8511; for example i = 0 gives "D  8000".
                Dgv_FX3UReadSD.Item(1, i + 1).Value = "D " & Str(i + 8000)
            Next
            Show_SpecialD_DateTime()
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Selects SpecialD for the shared polling timer; unchecking stops that timer.
    ''' </summary>
    Private Sub CheckBox_FXReadSpecialD_Active_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_FX3UReadSD_Active.CheckedChanged
        If CheckBox_FX3UReadSD_Active.Checked = True Then
            Receive_kind = "SpecialD"
            Timer_all_send.Enabled = True
        Else
            Timer_all_send.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' One-shot R word read through the Timer_all_send tick handler.
    ''' </summary>
    Private Sub Btn_FX_Read_RWord_Click(sender As Object, e As EventArgs) Handles Btn_FX3U_Read_RWord.Click
        Try
            Receive_kind = "RWord"
            Timer_all_send_Tick(sender, e)
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    ''' <summary>
    ''' Selects RWord for the shared polling timer; unchecking stops that timer for every kind.
    ''' </summary>
    Private Sub CheckBox_FXReadRWord_Active_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_FX3UReadRWord_Active.CheckedChanged
        If CheckBox_FX3UReadRWord_Active.Checked = True Then
            Receive_kind = "RWord"
            Timer_all_send.Enabled = True
        Else
            Timer_all_send.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Builds a six-column grid: the R label, then decimal and hex columns for one-word and
    ''' two-word values. There are 33 rows, with R 0 to R 29 in rows 1 to 30 and rows 31 and 32
    ''' unlabelled. ReadRWord_time and the count label are both reset.
    ''' </summary>
    Private Sub Btn_FXReadRWord_ClearDgv_Click(sender As Object, e As EventArgs) Handles Btn_FX3UReadRWord_ClearDgv.Click
        Try
            Dgv_FX3UReadRWord.Rows.Clear()
            Dgv_FX3UReadRWord.Enabled = True
            Dgv_FX3UReadRWord.ReadOnly = True
            Dgv_FX3UReadRWord.ClipboardCopyMode = DataGridViewClipboardCopyMode.Disable
            Dgv_FX3UReadRWord.RowCount = 33
            Dgv_FX3UReadRWord.ColumnCount = 6
            Dgv_FX3UReadRWord.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            Dgv_FX3UReadRWord.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
            Dgv_FX3UReadRWord.TopLeftHeaderCell.Value = ""
            Dgv_FX3UReadRWord.Rows.Item(0).HeaderCell.Style.BackColor = Color.Aqua
            Dgv_FX3UReadRWord.Columns(1).Frozen = True
            Dgv_FX3UReadRWord.Rows(0).Frozen = True
            ReadRWord_time = 0
            Lbl_FX3UReadRWordRecordTimesCurrently.Text = "目前次數:　"
            ' Runs to 5 because ColumnCount is 6 here, unlike the three-column grids above.
            For Col As Integer = 0 To 5
                Dgv_FX3UReadRWord.Columns(Col).SortMode = DataGridViewColumnSortMode.NotSortable
                Dgv_FX3UReadRWord.Item(Col, 0).Style.BackColor = Color.Aqua
            Next
            Dgv_FX3UReadRWord.Item(1, 0).Value = "   R Register   "
            Dgv_FX3UReadRWord.Item(2, 0).Value = "  Dec 1 word  "
            Dgv_FX3UReadRWord.Item(3, 0).Value = "  Dec 2 word  "
            Dgv_FX3UReadRWord.Item(4, 0).Value = "  Hex 1 word  "
            Dgv_FX3UReadRWord.Item(5, 0).Value = "  Hex 2 word  "
            ' Labels always start at R 0 here, even if the address control holds another start;
            ' its ValueChanged handler relabels the rows when the value changes.
            For i As Integer = 0 To 29
                Dgv_FX3UReadRWord.Item(1, i + 1).Value = "R " + Str(i)
            Next
            Show_RWord_DateTime()
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Relabels the 30 data rows from the chosen start address and blanks the four value columns,
    ''' so old values never sit next to new labels. For example, start 100 gives R 100 to R 129. It
    ''' needs the grid already built with at least 31 rows and 6 columns, or Item throws.
    ''' </summary>
    Private Sub NmrUD_FX_Address_RWord_ValueChanged(sender As Object, e As EventArgs) Handles NmrUD_FX3U_Address_RWord.ValueChanged
        ' Convert.ToInt32 on the Decimal rounds to the nearest integer, with halves going to the
        ' even value.
        Dim Start_address As Integer = Convert.ToInt32(NmrUD_FX3U_Address_RWord.Value)
        For i As Integer = 0 To 29
            Dgv_FX3UReadRWord.Item(1, i + 1).Value = "R " + Str(i + Start_address)
            Dgv_FX3UReadRWord.Item(2, i + 1).Value = ""
            Dgv_FX3UReadRWord.Item(3, i + 1).Value = ""
            Dgv_FX3UReadRWord.Item(4, i + 1).Value = ""
            Dgv_FX3UReadRWord.Item(5, i + 1).Value = ""
        Next
    End Sub

    ''' <summary>
    ''' One-shot handler that sends a bit read for T contacts. It disables itself first, so each
    ''' enable produces exactly one frame.
    ''' </summary>
    Private Sub Timer_T_Contact_Tick(sender As Object, e As EventArgs) Handles Timer_T_Contact.Tick
        Timer_T_Contact.Enabled = False
        ' Receive_kind, the cleared receive boxes and mReceiveByte = 0 are set before sending, so
        ' the reply is collected from empty under the right kind.
        Receive_kind = "T Contact"
        TxtReceiveHex.Text = ""
        TxtReceive.Text = ""
        TxtReceive_2.Text = ""
        mReceiveByte = 0

        Dim StartP, Pair_Start, STX_Count, Send_Length, ETX_Count As Integer
        ' The helper arrays are used from index 1. STX_Hex(2) and ETX_Hex(2) therefore hold up to
        ' two bytes each, and Send_Hex(10) holds up to ten command characters; the command is 9
        ' characters while the quantity fits in two hex digits.
        Dim STX_Hex(2) As String
        Dim Send_Hex(10) As String
        Dim ETX_Hex(2) As String
        Dim CheckSum_Hex(2) As String
        Dim StartAddress As Integer
        Dim AddressQty As Integer
        'bit read/write
        StartAddress = Convert.ToInt32(NmrUD_FX3UReadTbit_Address.Value + 35936)
        AddressQty = Convert.ToInt32(NmrUD_FX3UReadTbit_qty.Value)
        ' Command = "E0" + the offset address as five hex digits + the quantity as two hex digits.
        ' For example, address 10 and quantity 16 give 35946 = &H8C6A, so the command is
        ' "E008C6A10".
        Txt_FX3UReadTbit_send.Text = "E0" + String.Format("{0:X5}", StartAddress) + String.Format("{0:X2}", AddressQty)
        ' The STX box is read as hex digit pairs; Len / 2 is a Double rounded to Integer, so an
        ' even number of digits is expected.
        STX_Count = Len(Txt_FX3UReadTbit_STX.Text) / 2
        Send_Length = Len(Txt_FX3UReadTbit_send.Text)
        ETX_Count = Len(Txt_FX3UReadTbit_ETX.Text) / 2
        ' With one STX byte, the 9-character command, one ETX byte and two checksum characters,
        ' the frame is 13 bytes.
        Dim SendArray(STX_Count + Send_Length + ETX_Count - 1 + 2) As Byte
        If STX_Count >= 1 Then
            For StartP = 1 To STX_Count
                Pair_Start = ((StartP * 2) - 1)
                ' Assigning "&H" plus two digits to a Byte makes VB parse it as a hex literal; for
                ' example "&H02" becomes 2.
                STX_Hex(StartP) = "&H" + Mid(Txt_FX3UReadTbit_STX.Text, Pair_Start, 2)
                SendArray(StartP - 1) = STX_Hex(StartP)
            Next
        End If
        For StartP = 1 To Send_Length
            ' Hex(Asc(c)) with the "&H" prefix converts back to the character code, so each
            ' command character is sent as its ASCII byte; for example "E" becomes &H45, which is
            ' 69.
            Send_Hex(StartP) = "&H" + Hex(Asc(Mid(Txt_FX3UReadTbit_send.Text, StartP, 1)))
            SendArray(StartP - 1 + STX_Count) = Send_Hex(StartP)
        Next
        If ETX_Count >= 1 Then
            For StartP = 1 To ETX_Count
                Pair_Start = ((StartP * 2) - 1)
                ETX_Hex(StartP) = "&H" + Mid(Txt_FX3UReadTbit_ETX.Text, Pair_Start, 2)
                SendArray(StartP - 1 + STX_Count + Send_Length) = ETX_Hex(StartP)
            Next
        End If
        ' The checksum is taken over the command text only, not over STX or ETX. Its characters
        ' are placed after the ETX bytes as ASCII, filling the last two slots of the array.
        Txt_FX3UReadTbit_CheckSum.Text = Form_21_PanasonicPlc.Mitsubishi_FX_checkSum(Txt_FX3UReadTbit_send.Text)
        For StartP = 1 To Len(Txt_FX3UReadTbit_CheckSum.Text)
            CheckSum_Hex(StartP) = "&H" + Hex(Asc(Mid(Txt_FX3UReadTbit_CheckSum.Text, StartP, 1)))
            SendArray(StartP - 1 + STX_Count + Send_Length + ETX_Count) = CheckSum_Hex(StartP)
        Next
        ' The whole frame is written before the receive timer starts, so reception begins only
        ' after the request has gone out.
        RS232.Write(SendArray, 0, SendArray.Length)
        Timer_all_Receive.Enabled = True
    End Sub
    ''' <summary>
    ''' Same frame construction as the T contact handler. Only the base offset and the text boxes
    ''' differ, and Receive_kind is "C Contact".
    ''' </summary>
    Private Sub Timer_C_Contact_Tick(sender As Object, e As EventArgs) Handles Timer_C_Contact.Tick
        Timer_C_Contact.Enabled = False
        Receive_kind = "C Contact"
        TxtReceiveHex.Text = ""
        TxtReceive.Text = ""
        TxtReceive_2.Text = ""
        mReceiveByte = 0
        Dim StartP, Pair_Start, STX_Count, Send_Length, ETX_Count As Integer
        Dim STX_Hex(2) As String
        Dim Send_Hex(10) As String
        Dim ETX_Hex(2) As String
        Dim CheckSum_Hex(2) As String
        Dim StartAddress As Integer
        Dim AddressQty As Integer

        'bit read/write
        StartAddress = Convert.ToInt32(NmrUD_FX3UReadCbit_Address.Value + 35904)
        AddressQty = Convert.ToInt32(NmrUD_FX3UReadCbit_qty.Value)
        ' The C base is 35904, which is 32 below the T base. For example, address 5 and quantity 2
        ' give 35909 = &H8C45, so the command is "E008C4502".
        Txt_FX3UReadCbit_send.Text = "E0" + String.Format("{0:X5}", StartAddress) + String.Format("{0:X2}", AddressQty)
        STX_Count = Len(Txt_FX3UReadCbit_STX.Text) / 2
        Send_Length = Len(Txt_FX3UReadCbit_send.Text)
        ETX_Count = Len(Txt_FX3UReadCbit_ETX.Text) / 2
        Dim SendArray(STX_Count + Send_Length + ETX_Count - 1 + 2) As Byte
        If STX_Count >= 1 Then
            For StartP = 1 To STX_Count
                Pair_Start = ((StartP * 2) - 1)
                STX_Hex(StartP) = "&H" + Mid(Txt_FX3UReadCbit_STX.Text, Pair_Start, 2)
                SendArray(StartP - 1) = STX_Hex(StartP)
            Next
        End If
        For StartP = 1 To Send_Length
            Send_Hex(StartP) = "&H" + Hex(Asc(Mid(Txt_FX3UReadCbit_send.Text, StartP, 1)))
            SendArray(StartP - 1 + STX_Count) = Send_Hex(StartP)
        Next
        If ETX_Count >= 1 Then
            For StartP = 1 To ETX_Count
                Pair_Start = ((StartP * 2) - 1)
                ETX_Hex(StartP) = "&H" + Mid(Txt_FX3UReadCbit_ETX.Text, Pair_Start, 2)
                SendArray(StartP - 1 + STX_Count + Send_Length) = ETX_Hex(StartP)
            Next
        End If
        ' The checksum is again computed over the command characters only and appended as two
        ' ASCII bytes after ETX.
        Txt_FX3UReadCbit_CheckSum.Text = Form_21_PanasonicPlc.Mitsubishi_FX_checkSum(Txt_FX3UReadCbit_send.Text)
        For StartP = 1 To Len(Txt_FX3UReadCbit_CheckSum.Text)
            CheckSum_Hex(StartP) = "&H" + Hex(Asc(Mid(Txt_FX3UReadCbit_CheckSum.Text, StartP, 1)))
            SendArray(StartP - 1 + STX_Count + Send_Length + ETX_Count) = CheckSum_Hex(StartP)
        Next
        RS232.Write(SendArray, 0, SendArray.Length)
        Timer_all_Receive.Enabled = True
    End Sub


    ''' <summary>
    ''' Writes one or two words to a D register. Polling is stopped and the D read checkbox is
    ''' cleared first, so no read frame is sent in between and no read reply mixes with the write
    ''' reply.
    ''' </summary>
    Private Sub Btn_FX3U_Set_Dword_Click(sender As Object, e As EventArgs) Handles Btn_FX3USetD.Click
        Timer_all_send.Enabled = False
        CheckBox_FX3UReadD_Active.Checked = False
        TxtReceiveHex.Text = ""
        TxtReceive.Text = ""
        TxtReceive_2.Text = ""
        mReceiveByte = 0
        Dim StartP, Pair_Start, STX_Count, Send_Length, ETX_Count As Integer
        Dim STX_Hex(10) As String
        Dim Send_Hex(20) As String
        Dim ETX_Hex(10) As String
        Dim CheckSum_Hex(10) As String
        Dim StartAddress, len_Byte As Integer
        Dim Value_1 As Short, Value_2 As Integer
        Dim value_str1, value_str2 As String
        If RdBtn_FX3USetD_1wordDec.Checked Then
            ' Byte address = D number × 2 + 16384, because each word takes two bytes; for example
            ' D100 gives 16584 = &H40C8, which is "040C8".
            StartAddress = Convert.ToInt32(NmrUD_FX3USetDAddress.Value * 2 + 16384)
            len_Byte = 2
            ' Convert.ToInt16 rounds the Decimal and throws OverflowException outside -32768 to
            ' 32767.
            Value_1 = Convert.ToInt16(NmrUD_FX3USetDValue1Word.Value)
            ' X4 on a Short gives the two's-complement digits, so -1 becomes "FFFF".
            value_str1 = String.Format("{0:X4}", Value_1)
            ' Swaps the two byte pairs so the low byte is sent first; for example "1234" becomes
            ' "3412", giving the command "E1040C8023412".
            value_str2 = Mid(value_str1, 3, 2) + Mid(value_str1, 1, 2)
            Txt_send_DD.Text = "E1" + String.Format("{0:X5}", StartAddress) + String.Format("{0:X2}", len_Byte) + value_str2
        End If
        If RdBtn_FX3USetD_2wordDec.Checked Then
            ' Caps the start at 7998 so the second word of the pair is at most D7999.
            If NmrUD_FX3USetDAddress.Value >= 7999 Then
                NmrUD_FX3USetDAddress.Value = 7998
            End If
            StartAddress = Convert.ToInt32(NmrUD_FX3USetDAddress.Value * 2 + 16384)
            len_Byte = 4
            Value_2 = Convert.ToInt32(NmrUD_FX3USetDValue2Word.Value)
            value_str1 = String.Format("{0:X8}", Value_2)
            ' Reverses all four byte pairs, low byte first. For example &H12345678 becomes
            ' "78563412", and -2 ("FFFFFFFE") becomes "FEFFFFFF". The command is 17 characters, so
            ' with one STX and one ETX byte the frame is 21 bytes.
            value_str2 = Mid(value_str1, 7, 2) + Mid(value_str1, 5, 2) + Mid(value_str1, 3, 2) + Mid(value_str1, 1, 2)
            Txt_send_DD.Text = "E1" + String.Format("{0:X5}", StartAddress) + String.Format("{0:X2}", len_Byte) + value_str2
        End If
        ' If neither radio button is checked, Txt_send_DD keeps its earlier text, and that text is
        ' framed and sent.
        STX_Count = Len(Txt_FX3UReadD_STX.Text) / 2
        Send_Length = Len(Txt_send_DD.Text)
        ETX_Count = Len(Txt_FX3UReadD_ETX.Text) / 2
        ' The array holds the STX bytes, the command characters, the ETX bytes and exactly two
        ' checksum characters: the bound is the three counts' sum - 1 + 2, which gives sum + 2
        ' elements. With one STX byte, a 13-character command and one ETX byte the frame is 17
        ' bytes.
        Dim SendArray(STX_Count + Send_Length + ETX_Count - 1 + 2) As Byte
        If STX_Count >= 1 Then
            For StartP = 1 To STX_Count
                Pair_Start = ((StartP * 2) - 1)
                STX_Hex(StartP) = "&H" + Mid(Txt_FX3UReadD_STX.Text, Pair_Start, 2)
                SendArray(StartP - 1) = STX_Hex(StartP)
            Next
        End If
        For StartP = 1 To Send_Length
            Send_Hex(StartP) = "&H" + Hex(Asc(Mid(Txt_send_DD.Text, StartP, 1)))
            SendArray(StartP - 1 + STX_Count) = Send_Hex(StartP)
        Next
        If ETX_Count >= 1 Then
            For StartP = 1 To ETX_Count
                Pair_Start = ((StartP * 2) - 1)
                ETX_Hex(StartP) = "&H" + Mid(Txt_FX3UReadD_ETX.Text, Pair_Start, 2)
                SendArray(StartP - 1 + STX_Count + Send_Length) = ETX_Hex(StartP)
            Next
        End If
        Txt_FX3UReadD_CheckSum.Text = Form_21_PanasonicPlc.Mitsubishi_FX_checkSum(Txt_send_DD.Text)
        For StartP = 1 To Len(Txt_FX3UReadD_CheckSum.Text)
            CheckSum_Hex(StartP) = "&H" + Hex(Asc(Mid(Txt_FX3UReadD_CheckSum.Text, StartP, 1)))
            SendArray(StartP - 1 + STX_Count + Send_Length + ETX_Count) = CheckSum_Hex(StartP)
        Next
        RS232.Write(SendArray, 0, SendArray.Length)
        ' Receive_kind is set before Timer_all_Receive is enabled, so the reply is handled as a
        ' write acknowledgement rather than as read data.
        Receive_kind = "DWord_Write"
        Timer_all_Receive.Enabled = True
    End Sub
End Class
