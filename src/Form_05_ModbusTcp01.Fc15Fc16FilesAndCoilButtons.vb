' Saves and reloads the FC15 and FC16 grids as CSV files, runs an FC08 echo test, sends single
' FC05 coil writes, repaints coil buttons from a timer, and wires 130 coil buttons to a shared
' address field. The two save handlers flatten a grid into comma-terminated lines and hand the
' text to SaveUtf8WithBom, which writes it under the relative "save" folder. The two load handlers
' read such a file back through Reader and refill the first two grid rows plus the address box.
' The FC08 and FC05 paths build a frame, send it, wait, read the reply and show both as text. The
' numbered button handlers only set AddressPublic and then call ShowCoil. ShowCoil reads that
' field, so the field must be set first.
Imports System.IO
Partial Public Class Form_05_ModbusTcp01
    Inherits Form

    ''' <summary>
    ''' On mouse down, clears the first two cells of grid row 1 and both message boxes. WinForms
    ''' raises MouseDown before Click, so stale results are already gone when a click handler on
    ''' this button runs.
    ''' </summary>
    Private Sub Btn_MdTcpFc15Write_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_MdTcpFc15Write.MouseDown
        Dgv_MdTcpFc15(0, 1).Value = ""
        Dgv_MdTcpFc15(1, 1).Value = ""
        Txt_MdTcpFc15SendMsg.Clear()
        Txt_MdTcpFc15ReceiveMsg.Clear()
    End Sub

    Private Sub Btn_MdTcpFc15SaveCsv_Click(sender As Object, e As EventArgs) Handles Btn_MdTcpFc15SaveCsv.Click
        Try

            Dim SaveName As String
            Dim ab As Integer
            Dim csvText As String
            Dim DataArray As String()
            Dim SaveTime As Date = Now
            ' The name is the user's text, then "_yyyyMMdd_HHmmss.csv" from the current time, then
            ' the "save\" prefix. For example, input "run" becomes save\run_<date>_<time>.csv, so
            ' saves in different seconds never collide.
            SaveName = "_" & Format(SaveTime, "yyyy") & Format(SaveTime, "MM") & Format(SaveTime, "dd") & "_" & Format(SaveTime, "HH") & Format(SaveTime, "mm") & Format(SaveTime, "ss") & ".csv"
            SaveName = Txt_MdTcpFc15SaveFileNameInput.Text & SaveName
            ' The path is relative, so it resolves against the process's current directory.
            ' FileStream throws into the Catch if that folder does not exist.
            SaveName = "save" & "\" & SaveName

            ' The upper bound is the record counter plus DataGridRow_show, so the array holds one
            ' more entry than that sum. Slots the row loop never fills stay Nothing and come out
            ' as empty lines. A grid with more rows than the bound allows throws IndexOutOfRange
            ' into the Catch.
            ReDim DataArray(ModbusTCP_FC15_Record_times_Currently + DataGridRow_show)
            ' Every field, including the last, is followed by a comma. With N columns, the header
            ' line therefore splits back into N+2 fields: the top-left cell, N headings and a
            ' trailing empty field.
            DataArray(0) = Dgv_MdTcpFc15.TopLeftHeaderCell.Value & ","
            For i = 0 To Dgv_MdTcpFc15.Columns.Count - 1
                DataArray(0) = DataArray(0) & Dgv_MdTcpFc15.Columns(i).HeaderText & ","
            Next
            For ab = 1 To Dgv_MdTcpFc15.Rows.Count - 1
                DataArray(ab) = ""
                DataArray(ab) = Dgv_MdTcpFc15.Rows(ab - 1).HeaderCell.Value & ","

                ' The cell loop stops at Columns.Count-2, so a data line carries one cell fewer
                ' than the header has headings. With 10 columns, cells 0 to 8 are written, and the
                ' line splits into 11 fields: the row header, 9 cells and the trailing empty
                ' field.
                For i = 0 To Dgv_MdTcpFc15.Columns.Count - 1 - 1

                    DataArray(ab) = DataArray(ab) & Dgv_MdTcpFc15.Item(i, ab - 1).Value & ","
                Next
            Next

            csvText = ""
            ' Every entry is followed by CRLF, including the last one and any Nothing slots. The
            ' file therefore ends with a line break.
            For Each a As String In DataArray
                csvText = csvText & a & vbCrLf
            Next
            ' Writing through SaveUtf8WithBom puts the byte-order mark first. Readers that look
            ' for it then decode the Chinese status text and headings as UTF-8.
            SaveUtf8WithBom(SaveName, csvText)
            Txt_MdTcpFc15SaveFileName.Text = SaveName & "     存檔完成"

        Catch ex As Exception
            MessageBox.Show(Me, ex.Message,
                     "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Same CSV export as the FC15 save, but it reads the FC16 grid, its record counter and its
    ''' file-name boxes. Any change to the line layout must be made in both handlers and in both
    ''' loaders.
    ''' </summary>
    Private Sub Btn_MdTcpFc16SaveCsv_Click(sender As Object, e As EventArgs) Handles Btn_MdTcpFc16SaveCsv.Click
        Try

            Dim SaveName As String
            Dim ab As Integer
            Dim csvText As String
            Dim DataArray As String()
            Dim SaveTime As Date = Now
            SaveName = "_" & Format(SaveTime, "yyyy") & Format(SaveTime, "MM") & Format(SaveTime, "dd") & "_" & Format(SaveTime, "HH") & Format(SaveTime, "mm") & Format(SaveTime, "ss") & ".csv"
            SaveName = Txt_MdTcpFc16SaveFileNameInput.Text & SaveName
            SaveName = "save" & "\" & SaveName

            ' Sized from the FC16 record counter plus DataGridRow_show. It follows the same rule
            ' as the FC15 export: rows beyond that bound throw into the Catch.
            ReDim DataArray(ModbusTCP_FC16_Record_times_Currently + DataGridRow_show)
            DataArray(0) = Dgv_MdTcpFc16.TopLeftHeaderCell.Value & ","
            For i = 0 To Dgv_MdTcpFc16.Columns.Count - 1
                DataArray(0) = DataArray(0) & Dgv_MdTcpFc16.Columns(i).HeaderText & ","
            Next
            For ab = 1 To Dgv_MdTcpFc16.Rows.Count - 1
                DataArray(ab) = ""
                DataArray(ab) = Dgv_MdTcpFc16.Rows(ab - 1).HeaderCell.Value & ","

                For i = 0 To Dgv_MdTcpFc16.Columns.Count - 1 - 1

                    DataArray(ab) = DataArray(ab) & Dgv_MdTcpFc16.Item(i, ab - 1).Value & ","
                Next
            Next

            csvText = ""
            For Each a As String In DataArray
                csvText = csvText & a & vbCrLf
            Next
            SaveUtf8WithBom(SaveName, csvText)
            Txt_MdTcpFc16SaveFileName.Text = SaveName & "     存檔完成"

        Catch ex As Exception
            MessageBox.Show(Me, ex.Message,
                     "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Btn_MdTcpFc15ReadFile_Click(sender As Object, e As EventArgs) Handles Btn_MdTcpFc15ReadFile.Click
        Try
            Dim fileText As String = Reader(Txt_MdTcpFc15ReadFile.Text)
            ' A file with fewer than three lines makes one of the index lookups below throw, and
            ' the message box reports it.
            Dim DataArray = fileText.Split(vbCrLf)
            Dim header = DataArray(0).Split(",")
            Dim titles = DataArray(1).Split(",")
            Dim Value = DataArray(2).Split(",")

            ' Detaches any bound data source so the cells can be written directly. The loop then
            ' indexes the grid's existing columns, so a file with more fields than columns throws
            ' into the Catch.
            Dgv_MdTcpFc15.DataSource = Nothing
            ' Field 0 of each line is the row header, which is why everything is read at i+1. With
            ' N columns, a saved value line has N+1 fields, so i runs 0 to N-1. The last column
            ' receives the trailing empty field, because the save never wrote that column's cells.
            For i = 0 To Value.Length - 2
                Dgv_MdTcpFc15.Columns(i).HeaderText = header(i + 1)
                Dgv_MdTcpFc15(i, 0).Value = titles(i + 1)
                Dgv_MdTcpFc15(i, 1).Value = Value(i + 1)

                ' A cell holding exactly "ON" is shaded yellow. Any other text resets the colour,
                ' so shading from an earlier load does not linger on cells that are now off.
                If Value(i + 1) = "ON" Then
                    Dgv_MdTcpFc15(i, 1).Style.BackColor = Color.Yellow
                Else
                    Dgv_MdTcpFc15(i, 1).Style.BackColor = Color.Empty
                End If
            Next
            ' The address comes from field 3 of the first line, the heading of the first coil
            ' column ("Coil  40"); row 0 holds the titles. A value outside the control's range
            ' throws into the Catch.
            NmrUD_MdTcpFc15Address.Value = header(3).Split(" "c).Last()
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message,
                     "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Same loader as the FC15 one, pointed at the FC16 grid and boxes. It applies the same "ON"
    ''' shading rule and the same three-line layout.
    ''' </summary>
    Private Sub Btn_MdTcpFc16ReadFile_Click(sender As Object, e As EventArgs) Handles Btn_MdTcpFc16ReadFile.Click
        Try
            Dim fileText As String = Reader(Txt_MdTcpFc16ReadFile.Text)
            Dim DataArray = fileText.Split(vbCrLf)
            Dim header = DataArray(0).Split(",")
            Dim titles = DataArray(1).Split(",")
            Dim Value = DataArray(2).Split(",")

            Dgv_MdTcpFc16.DataSource = Nothing
            ' The bound comes from the value line, so the header and title lines must have at
            ' least as many fields, or the lookups throw.
            For i = 0 To Value.Length - 2
                Dgv_MdTcpFc16.Columns(i).HeaderText = header(i + 1)
                Dgv_MdTcpFc16(i, 0).Value = titles(i + 1)
                Dgv_MdTcpFc16(i, 1).Value = Value(i + 1)

                If Value(i + 1) = "ON" Then
                    Dgv_MdTcpFc16(i, 1).Style.BackColor = Color.Yellow
                Else
                    Dgv_MdTcpFc16(i, 1).Style.BackColor = Color.Empty
                End If
            Next
            ' Takes the address from the heading of the first register column, as the FC15 loader does.
            NmrUD_MdTcpFc16Address.Value = header(3).Split(" "c).Last()
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message,
                     "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Sends one FC08 request and reads the reply back. The test passes when the reply's first 12
    ''' bytes, rendered by Display_FC08, match the rendered request. The button stays disabled
    ''' during the exchange and is re-enabled on both the success and error paths.
    ''' </summary>
    Private Sub Btn_MdTcpFc08Write_Click(sender As Object, e As EventArgs) Handles Btn_MdTcpFc08Write.Click
        Try

            Btn_MdTcpFc08Write.Enabled = False
            ' Convert.ToUInt16 and Convert.ToByte throw OverflowException when a control holds a
            ' value outside 0..65535 or 0..255. That lands in the Catch, which calls ConnectError.
            Dim ID As UInt16 = Convert.ToUInt16(NmrUD_MdTcpFc08ID.Value)
            Dim Station As Byte = Convert.ToByte(NmrUD_MdTcpFc08Station.Value)
            Dim FC As Byte = &H8
            Dim Addr As UInt16 = Convert.ToUInt16(NmrUD_MdTcpFc08Address.Value)
            Dim Value As UInt16
            Dim Temp As Int32 = Convert.ToInt32(NmrUD_MdTcpFc08SetValue.Value)
            ' Convert.ToInt16 limits the wait to 32767 ms. A larger value in the control throws
            ' before anything is sent.
            wait_time_ms = Convert.ToInt16(NmrUD_MdTcp_WaitTime.Value)
            ' Negative inputs are mapped to their 16-bit two's-complement form before going into
            ' the UInt16. For example, -1 becomes 65535 and -32768 becomes 32768.
            If (Temp < 0) Then
                Temp = Temp + 65536
            End If
            Value = Temp
            ' The frame builder for write-single-register is reused, with function code 8 passed
            ' in place of its usual code.
            Dim SendByte = MdTcpWriteSingleRegister(ID, Station, Addr, FC, Value)
            Txt_MdTcpFc08SendMsg.Text = Display_FC08(SendByte)
            Write_FC08(SendByte)
            ' The UI thread is blocked by the sleep. DoEvents before it lets the send text paint,
            ' and DoEvents after it handles input queued during the wait.
            Application.DoEvents()
            Threading.Thread.Sleep(wait_time_ms)
            Application.DoEvents()
            Dim ReceiveByteArray = Read_FC08()
            ' Byte(11) makes a 12-byte buffer. If Read_FC08 returns fewer than 12 bytes,
            ' Array.Copy throws into the Catch.
            Dim ReceiveByte = New [Byte](11) {}
            Array.Copy(ReceiveByteArray, 0, ReceiveByte, 0, ReceiveByte.Length)
            Txt_MdTcpFc08ReceiveMsg.Text = Display_FC08(ReceiveByte)

            ' Plain text comparison of the two displays. Any difference in the echoed bytes, or a
            ' request longer than 12 bytes, shows " Test Error".
            If Txt_MdTcpFc08SendMsg.Text = Txt_MdTcpFc08ReceiveMsg.Text Then
                Txt_MdTcpFc08ErrorMsg.Text = " Test ok"
            Else
                Txt_MdTcpFc08ErrorMsg.Text = " Test Error"
            End If
            Btn_MdTcpFc08Write.Enabled = True
        Catch ex As Exception
            ' ConnectError runs before the message box, and the button is re-enabled last, so the
            ' user can retry once the dialog closes.
            ConnectError()
            MessageBox.Show(Me, ex.Message,
                    "Error   Btn_MdTcpFc08Write_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Btn_MdTcpFc08Write.Enabled = True
        End Try
    End Sub

    ''' <summary>
    ''' Clears the previous send, receive and result text on mouse down, before Click fills them
    ''' again.
    ''' </summary>
    Private Sub Btn_MdTcpFc08Write_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_MdTcpFc08Write.MouseDown
        Txt_MdTcpFc08SendMsg.Text = ""
        Txt_MdTcpFc08ReceiveMsg.Text = ""
        Txt_MdTcpFc08ErrorMsg.Text = ""
    End Sub
    ''' <summary>
    ''' Writes data to savename as UTF-8 preceded by a byte-order mark. FileMode.Create replaces any
    ''' existing file of that name. GetBytes does not emit the mark, so it is written separately
    ''' from GetPreamble.
    ''' </summary>
    Friend Shared Sub SaveUtf8WithBom(ByVal savename As String, ByVal data As String)
        Dim utf8Enc = New System.Text.UTF8Encoding(True)
        '將全部內容轉成byte[]
        Dim bytes As Byte() = utf8Enc.GetBytes(data)
        '建立檔案
        Dim stream As FileStream = New FileStream(savename, FileMode.Create)
        '擷取utf8 BOM並直接寫至stream
        Dim bom As Byte() = utf8Enc.GetPreamble()
        ' The 3-byte preamble goes first, then the encoded text. Swapping the two writes would put
        ' the mark in the middle of the file.
        stream.Write(bom, 0, bom.Length)
        '將全部內容寫至stream
        stream.Write(bytes, 0, bytes.Length)
        stream.Close()
    End Sub
    ''' <summary>
    ''' Clears the status box on mouse down, so the saved path appears only after the new save
    ''' finishes.
    ''' </summary>
    Private Sub Btn_MdTcpFc15SaveCsv_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_MdTcpFc15SaveCsv.MouseDown
        Txt_MdTcpFc15SaveFileName.Clear()
    End Sub
    Private Sub Btn_MdTcpFc16SaveCsv_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_MdTcpFc16SaveCsv.MouseDown
        Txt_MdTcpFc16SaveFileName.Clear()
    End Sub
    ''' <summary>
    ''' One-shot refresh of coil buttons 1 to the FC01 quantity: Lime when Coil(i) is True,
    ''' MediumSeaGreen otherwise. Coil and Btn are indexed from 1 and must have entries up to that
    ''' quantity.
    ''' </summary>
    Private Sub Timer_ShowCoil_Tick(sender As Object, e As EventArgs) Handles Timer_ShowCoil.Tick
        Dim i As Integer
        For i = 1 To Convert.ToInt32(NmrUD_MdTcpFc01Qty.Value)
            If Coil(i) = True Then
                Btn(i).BackColor = Color.Lime
            Else
                Btn(i).BackColor = Color.MediumSeaGreen
            End If
        Next
        ' The timer turns itself off after one pass. Each repaint needs Timer_ShowCoil to be
        ' enabled again by the code that updates Coil.
        Timer_ShowCoil.Enabled = False
    End Sub

    ''' <summary>
    ''' Writes one coil with fixed transaction ID 1 and unit 1, showing the request and the echoed
    ''' reply. AddressTest is 1-based and is converted to the 0-based wire address, so 1 becomes 0.
    ''' The subtraction happens before the Try, so callers must pass at least 1.
    ''' </summary>
    Private Sub Btn_MdTcpFc05OnOFF(AddressTest As UInt16, CoilState As Byte)
        Dim ID As UInt16 = 1
        Dim Station As Byte = 1
        Dim FC05 As Byte = &H5
        Dim Addr As UInt16 = AddressTest - 1
        Dim Value As Byte = CoilState

        Try
            Dim SendByte = WriteSingleCoil(ID, Station, Addr, FC05, Value)
            Txt_MdTcpFc05SendMsg.Text = Display_FC05(SendByte)
            Write_FC05(SendByte)
            ' Fixed 100 ms wait with no DoEvents, unlike the FC08 path, so the form does not
            ' repaint until the reply is read.
            Threading.Thread.Sleep(100)
            Dim ReceiveByteArray = Read_FC05()
            ' In a Modbus TCP frame, byte 7 follows the 7-byte MBAP header and holds the function
            ' code. Only a reply carrying 5 is shown. Any other reply, such as an exception
            ' response with the high bit set, leaves the receive box unchanged.
            If FC05 = ReceiveByteArray(7) Then
                ' 12 bytes is the FC05 echo length: 7 header bytes, 1 function code, 2 address
                ' bytes and 2 value bytes.
                Dim ReceiveByte = New [Byte](11) {}
                Array.Copy(ReceiveByteArray, 0, ReceiveByte, 0, ReceiveByte.Length)
                Txt_MdTcpFc05ReceiveMsg.Text = Display_FC05(ReceiveByte)
            End If
        Catch ex As Exception
            ConnectError()
            MessageBox.Show(Me, ex.Message,
                        "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try


    End Sub

    ''' <summary>
    ''' The numbered handlers are wired to MouseDown despite their _Click names. Each one stores its
    ''' own button number, from 1 to 130, in AddressPublic, then calls ShowCoil.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.MouseDown
        ' ShowCoil takes no argument, so the shared field must be set before the call. Reversing
        ' the two lines would make it act on the previously pressed button.
        AddressPublic = 1
        ShowCoil()
    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.MouseDown
        AddressPublic = 2
        ShowCoil()
    End Sub
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.MouseDown
        AddressPublic = 3
        ShowCoil()
    End Sub
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.MouseDown
        AddressPublic = 4
        ShowCoil()
    End Sub
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.MouseDown
        AddressPublic = 5
        ShowCoil()
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.MouseDown
        AddressPublic = 6
        ShowCoil()
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.MouseDown
        AddressPublic = 7
        ShowCoil()
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.MouseDown
        AddressPublic = 8
        ShowCoil()
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.MouseDown
        AddressPublic = 9
        ShowCoil()
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.MouseDown
        AddressPublic = 10
        ShowCoil()
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.MouseDown
        AddressPublic = 11
        ShowCoil()
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.MouseDown
        AddressPublic = 12
        ShowCoil()
    End Sub

    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.MouseDown
        AddressPublic = 13
        ShowCoil()
    End Sub

    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.MouseDown
        AddressPublic = 14
        ShowCoil()
    End Sub

    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.MouseDown
        AddressPublic = 15
        ShowCoil()
    End Sub

    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.MouseDown
        AddressPublic = 16
        ShowCoil()
    End Sub

    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.MouseDown
        AddressPublic = 17
        ShowCoil()
    End Sub

    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.MouseDown
        AddressPublic = 18
        ShowCoil()
    End Sub

    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.MouseDown
        AddressPublic = 19
        ShowCoil()
    End Sub

    Private Sub Button20_Click(sender As Object, e As EventArgs) Handles Button20.MouseDown
        AddressPublic = 20
        ShowCoil()
    End Sub

    Private Sub Button21_Click(sender As Object, e As EventArgs) Handles Button21.MouseDown
        AddressPublic = 21
        ShowCoil()
    End Sub

    Private Sub Button22_Click(sender As Object, e As EventArgs) Handles Button22.MouseDown
        AddressPublic = 22
        ShowCoil()
    End Sub

    Private Sub Button23_Click(sender As Object, e As EventArgs) Handles Button23.MouseDown
        AddressPublic = 23
        ShowCoil()
    End Sub

    Private Sub Button24_Click(sender As Object, e As EventArgs) Handles Button24.MouseDown
        AddressPublic = 24
        ShowCoil()
    End Sub

    Private Sub Button25_Click(sender As Object, e As EventArgs) Handles Button25.MouseDown
        AddressPublic = 25
        ShowCoil()
    End Sub

    Private Sub Button26_Click(sender As Object, e As EventArgs) Handles Button26.MouseDown
        AddressPublic = 26
        ShowCoil()
    End Sub

    Private Sub Button27_Click(sender As Object, e As EventArgs) Handles Button27.MouseDown
        AddressPublic = 27
        ShowCoil()
    End Sub

    Private Sub Button28_Click(sender As Object, e As EventArgs) Handles Button28.MouseDown
        AddressPublic = 28
        ShowCoil()
    End Sub

    Private Sub Button29_Click(sender As Object, e As EventArgs) Handles Button29.MouseDown
        AddressPublic = 29
        ShowCoil()
    End Sub

    Private Sub Button30_Click(sender As Object, e As EventArgs) Handles Button30.MouseDown
        AddressPublic = 30
        ShowCoil()
    End Sub

    Private Sub Button31_Click(sender As Object, e As EventArgs) Handles Button31.MouseDown
        AddressPublic = 31
        ShowCoil()
    End Sub

    Private Sub Button32_Click(sender As Object, e As EventArgs) Handles Button32.MouseDown
        AddressPublic = 32
        ShowCoil()
    End Sub

    Private Sub Button33_Click(sender As Object, e As EventArgs) Handles Button33.MouseDown
        AddressPublic = 33
        ShowCoil()
    End Sub

    Private Sub Button34_Click(sender As Object, e As EventArgs) Handles Button34.MouseDown
        AddressPublic = 34
        ShowCoil()
    End Sub

    Private Sub Button35_Click(sender As Object, e As EventArgs) Handles Button35.MouseDown
        AddressPublic = 35
        ShowCoil()
    End Sub

    Private Sub Button36_Click(sender As Object, e As EventArgs) Handles Button36.MouseDown
        AddressPublic = 36
        ShowCoil()
    End Sub

    Private Sub Button37_Click(sender As Object, e As EventArgs) Handles Button37.MouseDown
        AddressPublic = 37
        ShowCoil()
    End Sub

    Private Sub Button38_Click(sender As Object, e As EventArgs) Handles Button38.MouseDown
        AddressPublic = 38
        ShowCoil()
    End Sub

    Private Sub Button39_Click(sender As Object, e As EventArgs) Handles Button39.MouseDown
        AddressPublic = 39
        ShowCoil()
    End Sub

    Private Sub Button40_Click(sender As Object, e As EventArgs) Handles Button40.MouseDown
        AddressPublic = 40
        ShowCoil()
    End Sub

    Private Sub Button41_Click(sender As Object, e As EventArgs) Handles Button41.MouseDown
        AddressPublic = 41
        ShowCoil()
    End Sub

    Private Sub Button42_Click(sender As Object, e As EventArgs) Handles Button42.MouseDown
        AddressPublic = 42
        ShowCoil()
    End Sub

    Private Sub Button43_Click(sender As Object, e As EventArgs) Handles Button43.MouseDown
        AddressPublic = 43
        ShowCoil()
    End Sub

    Private Sub Button44_Click(sender As Object, e As EventArgs) Handles Button44.MouseDown
        AddressPublic = 44
        ShowCoil()
    End Sub

    Private Sub Button45_Click(sender As Object, e As EventArgs) Handles Button45.MouseDown
        AddressPublic = 45
        ShowCoil()
    End Sub

    Private Sub Button46_Click(sender As Object, e As EventArgs) Handles Button46.MouseDown
        AddressPublic = 46
        ShowCoil()
    End Sub

    Private Sub Button47_Click(sender As Object, e As EventArgs) Handles Button47.MouseDown
        AddressPublic = 47
        ShowCoil()
    End Sub

    Private Sub Button48_Click(sender As Object, e As EventArgs) Handles Button48.MouseDown
        AddressPublic = 48
        ShowCoil()
    End Sub

    Private Sub Button49_Click(sender As Object, e As EventArgs) Handles Button49.MouseDown
        AddressPublic = 49
        ShowCoil()
    End Sub

    Private Sub Button50_Click(sender As Object, e As EventArgs) Handles Button50.MouseDown
        AddressPublic = 50
        ShowCoil()
    End Sub

    Private Sub Button51_Click(sender As Object, e As EventArgs) Handles Button51.MouseDown
        AddressPublic = 51
        ShowCoil()
    End Sub

    Private Sub Button52_Click(sender As Object, e As EventArgs) Handles Button52.MouseDown
        AddressPublic = 52
        ShowCoil()
    End Sub

    Private Sub Button53_Click(sender As Object, e As EventArgs) Handles Button53.MouseDown
        AddressPublic = 53
        ShowCoil()
    End Sub

    Private Sub Button54_Click(sender As Object, e As EventArgs) Handles Button54.MouseDown
        AddressPublic = 54
        ShowCoil()
    End Sub

    Private Sub Button55_Click(sender As Object, e As EventArgs) Handles Button55.MouseDown
        AddressPublic = 55
        ShowCoil()
    End Sub

    Private Sub Button56_Click(sender As Object, e As EventArgs) Handles Button56.MouseDown
        AddressPublic = 56
        ShowCoil()
    End Sub

    Private Sub Button57_Click(sender As Object, e As EventArgs) Handles Button57.MouseDown
        AddressPublic = 57
        ShowCoil()
    End Sub

    Private Sub Button58_Click(sender As Object, e As EventArgs) Handles Button58.MouseDown
        AddressPublic = 58
        ShowCoil()
    End Sub

    Private Sub Button59_Click(sender As Object, e As EventArgs) Handles Button59.MouseDown
        AddressPublic = 59
        ShowCoil()
    End Sub

    Private Sub Button60_Click(sender As Object, e As EventArgs) Handles Button60.MouseDown
        AddressPublic = 60
        ShowCoil()
    End Sub

    Private Sub Button61_Click(sender As Object, e As EventArgs) Handles Button61.MouseDown
        AddressPublic = 61
        ShowCoil()
    End Sub

    Private Sub Button62_Click(sender As Object, e As EventArgs) Handles Button62.MouseDown
        AddressPublic = 62
        ShowCoil()
    End Sub

    Private Sub Button63_Click(sender As Object, e As EventArgs) Handles Button63.MouseDown
        AddressPublic = 63
        ShowCoil()
    End Sub

    Private Sub Button64_Click(sender As Object, e As EventArgs) Handles Button64.MouseDown
        AddressPublic = 64
        ShowCoil()
    End Sub

    Private Sub Button65_Click(sender As Object, e As EventArgs) Handles Button65.MouseDown
        AddressPublic = 65
        ShowCoil()
    End Sub

    Private Sub Button66_Click(sender As Object, e As EventArgs) Handles Button66.MouseDown
        AddressPublic = 66
        ShowCoil()
    End Sub

    Private Sub Button67_Click(sender As Object, e As EventArgs) Handles Button67.MouseDown
        AddressPublic = 67
        ShowCoil()
    End Sub

    Private Sub Button68_Click(sender As Object, e As EventArgs) Handles Button68.MouseDown
        AddressPublic = 68
        ShowCoil()
    End Sub

    Private Sub Button69_Click(sender As Object, e As EventArgs) Handles Button69.MouseDown
        AddressPublic = 69
        ShowCoil()
    End Sub

    Private Sub Button70_Click(sender As Object, e As EventArgs) Handles Button70.MouseDown
        AddressPublic = 70
        ShowCoil()
    End Sub

    Private Sub Button71_Click(sender As Object, e As EventArgs) Handles Button71.MouseDown
        AddressPublic = 71
        ShowCoil()
    End Sub

    Private Sub Button72_Click(sender As Object, e As EventArgs) Handles Button72.MouseDown
        AddressPublic = 72
        ShowCoil()
    End Sub

    Private Sub Button73_Click(sender As Object, e As EventArgs) Handles Button73.MouseDown
        AddressPublic = 73
        ShowCoil()
    End Sub

    Private Sub Button74_Click(sender As Object, e As EventArgs) Handles Button74.MouseDown
        AddressPublic = 74
        ShowCoil()
    End Sub

    Private Sub Button75_Click(sender As Object, e As EventArgs) Handles Button75.MouseDown
        AddressPublic = 75
        ShowCoil()
    End Sub

    Private Sub Button76_Click(sender As Object, e As EventArgs) Handles Button76.MouseDown
        AddressPublic = 76
        ShowCoil()
    End Sub

    Private Sub Button77_Click(sender As Object, e As EventArgs) Handles Button77.MouseDown
        AddressPublic = 77
        ShowCoil()
    End Sub

    Private Sub Button78_Click(sender As Object, e As EventArgs) Handles Button78.MouseDown
        AddressPublic = 78
        ShowCoil()
    End Sub

    Private Sub Button79_Click(sender As Object, e As EventArgs) Handles Button79.MouseDown
        AddressPublic = 79
        ShowCoil()
    End Sub

    Private Sub Button80_Click(sender As Object, e As EventArgs) Handles Button80.MouseDown
        AddressPublic = 80
        ShowCoil()
    End Sub

    Private Sub Button81_Click(sender As Object, e As EventArgs) Handles Button81.MouseDown
        AddressPublic = 81
        ShowCoil()
    End Sub

    Private Sub Button82_Click(sender As Object, e As EventArgs) Handles Button82.MouseDown
        AddressPublic = 82
        ShowCoil()
    End Sub

    Private Sub Button83_Click(sender As Object, e As EventArgs) Handles Button83.MouseDown
        AddressPublic = 83
        ShowCoil()
    End Sub

    Private Sub Button84_Click(sender As Object, e As EventArgs) Handles Button84.MouseDown
        AddressPublic = 84
        ShowCoil()
    End Sub

    Private Sub Button85_Click(sender As Object, e As EventArgs) Handles Button85.MouseDown
        AddressPublic = 85
        ShowCoil()
    End Sub

    Private Sub Button86_Click(sender As Object, e As EventArgs) Handles Button86.MouseDown
        AddressPublic = 86
        ShowCoil()
    End Sub

    Private Sub Button87_Click(sender As Object, e As EventArgs) Handles Button87.MouseDown
        AddressPublic = 87
        ShowCoil()
    End Sub

    Private Sub Button88_Click(sender As Object, e As EventArgs) Handles Button88.MouseDown
        AddressPublic = 88
        ShowCoil()
    End Sub

    Private Sub Button89_Click(sender As Object, e As EventArgs) Handles Button89.MouseDown
        AddressPublic = 89
        ShowCoil()
    End Sub

    Private Sub Button90_Click(sender As Object, e As EventArgs) Handles Button90.MouseDown
        AddressPublic = 90
        ShowCoil()
    End Sub

    Private Sub Button91_Click(sender As Object, e As EventArgs) Handles Button91.MouseDown
        AddressPublic = 91
        ShowCoil()
    End Sub

    Private Sub Button92_Click(sender As Object, e As EventArgs) Handles Button92.MouseDown
        AddressPublic = 92
        ShowCoil()
    End Sub

    Private Sub Button93_Click(sender As Object, e As EventArgs) Handles Button93.MouseDown
        AddressPublic = 93
        ShowCoil()
    End Sub

    Private Sub Button94_Click(sender As Object, e As EventArgs) Handles Button94.MouseDown
        AddressPublic = 94
        ShowCoil()
    End Sub

    Private Sub Button95_Click(sender As Object, e As EventArgs) Handles Button95.MouseDown
        AddressPublic = 95
        ShowCoil()
    End Sub

    Private Sub Button96_Click(sender As Object, e As EventArgs) Handles Button96.MouseDown
        AddressPublic = 96
        ShowCoil()
    End Sub

    Private Sub Button97_Click(sender As Object, e As EventArgs) Handles Button97.MouseDown
        AddressPublic = 97
        ShowCoil()
    End Sub

    Private Sub Button98_Click(sender As Object, e As EventArgs) Handles Button98.MouseDown
        AddressPublic = 98
        ShowCoil()
    End Sub

    Private Sub Button99_Click(sender As Object, e As EventArgs) Handles Button99.MouseDown
        AddressPublic = 99
        ShowCoil()
    End Sub

    Private Sub Button100_Click(sender As Object, e As EventArgs) Handles Button100.MouseDown
        AddressPublic = 100
        ShowCoil()
    End Sub

    Private Sub Button101_Click(sender As Object, e As EventArgs) Handles Button101.MouseDown
        AddressPublic = 101
        ShowCoil()
    End Sub

    Private Sub Button102_Click(sender As Object, e As EventArgs) Handles Button102.MouseDown
        AddressPublic = 102
        ShowCoil()
    End Sub

    Private Sub Button103_Click(sender As Object, e As EventArgs) Handles Button103.MouseDown
        AddressPublic = 103
        ShowCoil()
    End Sub

    Private Sub Button104_Click(sender As Object, e As EventArgs) Handles Button104.MouseDown
        AddressPublic = 104
        ShowCoil()
    End Sub

    Private Sub Button105_Click(sender As Object, e As EventArgs) Handles Button105.MouseDown
        AddressPublic = 105
        ShowCoil()
    End Sub

    Private Sub Button106_Click(sender As Object, e As EventArgs) Handles Button106.MouseDown
        AddressPublic = 106
        ShowCoil()
    End Sub

    Private Sub Button107_Click(sender As Object, e As EventArgs) Handles Button107.MouseDown
        AddressPublic = 107
        ShowCoil()
    End Sub

    Private Sub Button108_Click(sender As Object, e As EventArgs) Handles Button108.MouseDown
        AddressPublic = 108
        ShowCoil()
    End Sub

    Private Sub Button109_Click(sender As Object, e As EventArgs) Handles Button109.MouseDown
        AddressPublic = 109
        ShowCoil()
    End Sub

    Private Sub Button110_Click(sender As Object, e As EventArgs) Handles Button110.MouseDown
        AddressPublic = 110
        ShowCoil()
    End Sub

    Private Sub Button111_Click(sender As Object, e As EventArgs) Handles Button111.MouseDown
        AddressPublic = 111
        ShowCoil()
    End Sub

    Private Sub Button112_Click(sender As Object, e As EventArgs) Handles Button112.MouseDown
        AddressPublic = 112
        ShowCoil()
    End Sub

    Private Sub Button113_Click(sender As Object, e As EventArgs) Handles Button113.MouseDown
        AddressPublic = 113
        ShowCoil()
    End Sub

    Private Sub Button114_Click(sender As Object, e As EventArgs) Handles Button114.MouseDown
        AddressPublic = 114
        ShowCoil()
    End Sub

    Private Sub Button115_Click(sender As Object, e As EventArgs) Handles Button115.MouseDown
        AddressPublic = 115
        ShowCoil()
    End Sub

    Private Sub Button116_Click(sender As Object, e As EventArgs) Handles Button116.MouseDown
        AddressPublic = 116
        ShowCoil()
    End Sub

    Private Sub Button117_Click(sender As Object, e As EventArgs) Handles Button117.MouseDown
        AddressPublic = 117
        ShowCoil()
    End Sub

    Private Sub Button118_Click(sender As Object, e As EventArgs) Handles Button118.MouseDown
        AddressPublic = 118
        ShowCoil()
    End Sub

    Private Sub Button119_Click(sender As Object, e As EventArgs) Handles Button119.MouseDown
        AddressPublic = 119
        ShowCoil()
    End Sub

    Private Sub Button120_Click(sender As Object, e As EventArgs) Handles Button120.MouseDown
        AddressPublic = 120
        ShowCoil()
    End Sub

    Private Sub Button121_Click(sender As Object, e As EventArgs) Handles Button121.MouseDown
        AddressPublic = 121
        ShowCoil()
    End Sub

    Private Sub Button122_Click(sender As Object, e As EventArgs) Handles Button122.MouseDown
        AddressPublic = 122
        ShowCoil()
    End Sub

    Private Sub Button123_Click(sender As Object, e As EventArgs) Handles Button123.MouseDown
        AddressPublic = 123
        ShowCoil()
    End Sub

    Private Sub Button124_Click(sender As Object, e As EventArgs) Handles Button124.MouseDown
        AddressPublic = 124
        ShowCoil()
    End Sub

    Private Sub Button125_Click(sender As Object, e As EventArgs) Handles Button125.MouseDown
        AddressPublic = 125
        ShowCoil()
    End Sub

    Private Sub Button126_Click(sender As Object, e As EventArgs) Handles Button126.MouseDown
        AddressPublic = 126
        ShowCoil()
    End Sub

    Private Sub Button127_Click(sender As Object, e As EventArgs) Handles Button127.MouseDown
        AddressPublic = 127
        ShowCoil()
    End Sub

    Private Sub Button128_Click(sender As Object, e As EventArgs) Handles Button128.MouseDown
        AddressPublic = 128
        ShowCoil()
    End Sub

    Private Sub Button129_Click(sender As Object, e As EventArgs) Handles Button129.MouseDown
        AddressPublic = 129
        ShowCoil()
    End Sub

    ''' <summary>
    ''' Button130 is the last handler here. Every handler from Button1 up sets the number matching
    ''' its own name suffix.
    ''' </summary>
    Private Sub Button130_Click(sender As Object, e As EventArgs) Handles Button130.MouseDown
        AddressPublic = 130
        ShowCoil()
    End Sub
End Class
