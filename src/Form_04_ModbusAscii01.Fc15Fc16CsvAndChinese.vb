Imports System.IO.Ports
Imports System.IO

Partial Public Class Form_04_ModbusAscii01
    Inherits Form

    ''' <summary>
    ''' The grid layout is fixed: column 0 holds the date, column 1 the time, and columns 2 onward
    ''' one coil each. Row 0 holds addresses and row 1 holds ON/OFF values. The MouseDown handler
    ''' runs first and clears the previous messages and timestamps.
    ''' </summary>
    Private Sub Btn_MdAsciiFc15Write_Click(sender As Object, e As EventArgs) Handles Btn_MdAsciiFc15Write.Click

        Try
            ' Out-of-range station, address or quantity values make these conversions throw, and
            ' the Catch below shows the message.
            Dim 站號 As Byte = Convert.ToByte(NmrUD_MdAsciiFc15Station.Value)
            Dim 功能碼 As Byte = &HF
            Dim 起始位置 As UShort = Convert.ToUInt16(NmrUD_MdAsciiFc15Address.Value)
            Dim 數量 As Integer = Convert.ToInt32(NmrUD_MdAsciiFc15Qty.Value)

            Dim buffer As Byte()
            Dim 迴圈一 As Integer = 0
            Dim 迴圈二 As Integer = 0
            ' The upper bound is quantity minus one, so the array holds one flag per requested
            ' coil.
            Dim 數值Bool(Convert.ToInt32(NmrUD_MdAsciiFc15Qty.Value - 1)) As Boolean
            迴圈二 = Convert.ToInt64(NmrUD_MdAsciiFc15Qty.Value) \ 8
            If (NmrUD_MdAsciiFc15Qty.Value Mod 8) >= 1 Then
                迴圈二 += 1
            End If
            迴圈二 -= 1

            For 迴圈一 = 0 To Convert.ToInt32(NmrUD_MdAsciiFc15Qty.Value - 1) Step 1
                ' Only the exact text "ON" counts as set. Any other value, including an empty
                ' cell, is turned into "OFF" and shaded silver.
                If Dgv_MdAsciiFc15.Item(迴圈一 + 2, 1).Value = "ON" Then
                    數值Bool(迴圈一) = True
                    Dgv_MdAsciiFc15.Item(迴圈一 + 2, 1).Style.BackColor = Color.Yellow
                Else
                    數值Bool(迴圈一) = False
                    Dgv_MdAsciiFc15.Item(迴圈一 + 2, 1).Style.BackColor = Color.Silver
                    Dgv_MdAsciiFc15.Item(迴圈一 + 2, 1).Value = "OFF"
                End If
            Next

            ' The new byte array starts at zero, so only the ON bits need to be OR-ed in.
            ReDim buffer(迴圈二)
            Dim 數值Count As Byte = 0
            迴圈一 = 0
            ' Packs least significant bit first, so coil k goes to bit k Mod 8 of byte k \ 8. With
            ' 10 coils where coils 0 and 9 are ON, buffer(0) = &H01 and buffer(1) = &H02.
            For Each 數值Bool_i As Boolean In 數值Bool
                If 數值Bool_i Then
                    buffer(迴圈一) = buffer(迴圈一) Or 1 << 數值Count
                End If
                數值Count += 1
                ' After eight bits the bit counter wraps to 0 and packing moves to the next byte.
                If 數值Count >= 8 Then 數值Count = 0 : 迴圈一 += 1
            Next
            數量 = Convert.ToInt32(NmrUD_MdAsciiFc15Qty.Value)

            '----- Buffer Convert Ascii
            Dim HexStr(迴圈二) As String
            迴圈一 = 0
            For Each bufferint As Byte In buffer
                ' Each byte becomes exactly two lowercase hex digits (10 gives "0a"). The ToUpper
                ' below turns the whole frame into capitals, so "0a" goes out as "0A".
                HexStr(迴圈一) = String.Format("{0:x2}", bufferint)
                迴圈一 += 1
            Next
            Dim str As String = AsciiForceMultipleCoils(站號, 功能碼, 起始位置, 數量, HexStr)
            str = str.ToUpper
            Txt_MdAsciiFc15SendMsg.Text = str
            AsciiSerialPort.Write(str)
            ' Waits a fixed 150 ms for the slave. The reply is read only if at least 7 bytes have
            ' arrived; otherwise the receive box stays empty from the MouseDown clear.
            System.Threading.Thread.Sleep(150)
            Application.DoEvents()
            If AsciiSerialPort.BytesToRead >= 7 Then
                Dim RecieveStr As String = AsciiSerialPort.ReadLine
                Txt_MdAsciiFc15ReceiveMsg.Text = RecieveStr
            End If

            ' The date goes into column 0, with trailing spaces appended to the text.
            Dgv_MdAsciiFc15.Item(0, 1).Value = Format(Now, "d") & "  " '加空白鍵
            Dim 現在時間 As DateTime = Now
            Dim milliseconds As String = 現在時間.ToString("fff")
            ' The milliseconds are always three digits.
            ' The leading apostrophe is part of the cell text and is written into the saved CSV as
            ' well.
            Dgv_MdAsciiFc15.Item(1, 1).Value = "'" & Format(現在時間, "T") & "." & milliseconds '加秒數
            ' Clears every column after the last written coil up through column 97. For 10 coils
            ' that is columns 12 to 97. With 96 or more coils nothing is cleared.
            For 迴圈一 = 數量 + 2 To 97
                Dgv_MdAsciiFc15.Item(迴圈一, 1).Value = ""
                Dgv_MdAsciiFc15.Item(迴圈一, 1).Style.BackColor = Color.Empty
            Next
            ' Moves the current cell to the time column.
            Dgv_MdAsciiFc15.CurrentCell = Dgv_MdAsciiFc15.Item(1, 1)

        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' MouseDown fires before Click, so old messages and timestamps vanish before the new write
    ''' fills them in.
    ''' </summary>
    Private Sub Btn_MdAsciiFc15Write_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_MdAsciiFc15Write.MouseDown
        Txt_MdAsciiFc15SendMsg.Clear()
        Txt_MdAsciiFc15ReceiveMsg.Clear()
        Dgv_MdAsciiFc15.Item(0, 1).Value = " "
        Dgv_MdAsciiFc15.Item(1, 1).Value = ""
    End Sub

    ''' <summary>
    ''' Rewrites all 96 address columns regardless of quantity. Column c shows address + (c - 2), so
    ''' address 100 gives 100 to 195 in columns 2 to 97.
    ''' </summary>
    Private Sub NmrUD_MdAsciiFc15Address_ValueChanged(sender As Object, e As EventArgs) Handles NmrUD_MdAsciiFc15Address.ValueChanged
        Dim 迴圈一 As Integer
        For 迴圈一 = 0 To 95 Step 1
            Dgv_MdAsciiFc15.Item(迴圈一 + 2, 0).Value = NmrUD_MdAsciiFc15Address.Value + 迴圈一
        Next
    End Sub

    ''' <summary>
    ''' Unlike FC15, fills only quantity columns, so address cells beyond the current quantity keep
    ''' their old values.
    ''' </summary>
    Private Sub NmrUD_MdAsciiFc16Address_ValueChanged(sender As Object, e As EventArgs) Handles NmrUD_MdAsciiFc16Address.ValueChanged
        Dim 迴圈一 As Integer

        For 迴圈一 = 0 To Convert.ToInt32(NmrUD_MdAsciiFc16Qty.Value - 1) Step 1
            Dgv_MdAsciiFc16.Item(迴圈一 + 2, 0).Value = NmrUD_MdAsciiFc16Address.Value + 迴圈一
        Next

    End Sub

    Private Sub Btn_MdAsciiFc15SaveCsv_Click(sender As Object, e As EventArgs) Handles Btn_MdAsciiFc15SaveCsv.Click
        Try
            Dim savename As String
            ' Builds a name like yyyyMMdd_HHmmss.csv. It has no directory, so the file lands in
            ' the current working directory.
            savename = Format(Now, "yyyy") & Format(Now, "MM") & Format(Now, "dd") & "_" & Format(Now, "HH") & Format(Now, "mm") & Format(Now, "ss") & ".csv"
            savename = "Ascii_FC15_" & savename
            Txt_MdAsciiFc15SaveFileName.Text = savename

            ' The array has ModbusAscii_FC15_Record_times_Currently + 4 slots. Slots never filled
            ' stay Nothing and are written as empty lines.
            Dim Fc15Str(ModbusAscii_FC15_Record_times_Currently + 3) As String
            Dim i As Integer, j As Integer

            ' Every field, headers included, is followed by a comma, so each line ends in a comma.
            ' The file loader relies on this.
            Fc15Str(0) = Dgv_MdAsciiFc15.TopLeftHeaderCell.Value & ","

            For i = 0 To Dgv_MdAsciiFc15.Columns.Count - 1
                Fc15Str(0) &= Dgv_MdAsciiFc15.Columns(i).HeaderText & ","
            Next
            For j = 1 To Dgv_MdAsciiFc15.Rows.Count - 1
                Fc15Str(j) = ""
                Fc15Str(j) = Dgv_MdAsciiFc15.Rows(j - 1).HeaderCell.Value & ","
                ' Data lines list every column, like the header line.
                For i = 0 To Dgv_MdAsciiFc15.Columns.Count - 1
                    Fc15Str(j) = Fc15Str(j) & Dgv_MdAsciiFc15.Item(i, j - 1).Value & ","
                Next
            Next
            Dim str As String = ""
            For Each Fc15StrBuffer As String In Fc15Str
                str &= Fc15StrBuffer & vbNewLine 'Csv 用vbNewLine
            Next
            ' The BOM marks the file as UTF-8 so the Chinese text stays readable when reopened.
            SaveUtf8WithBom(savename, str)
            ' The suffix is appended only after the write returns. A failed save leaves just the
            ' bare name in the box.
            Txt_MdAsciiFc15SaveFileName.Text = savename & "     存檔完成"
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as the FC15 save, using the FC16 grid and its record counter.
    ''' </summary>
    Private Sub Btn_MdAsciiFc16SaveCsv_Click(sender As Object, e As EventArgs) Handles Btn_MdAsciiFc16SaveCsv.Click
        Try
            Dim savename As String
            savename = Format(Now, "yyyy") & Format(Now, "MM") & Format(Now, "dd") & "_" & Format(Now, "HH") & Format(Now, "mm") & Format(Now, "ss") & ".csv"
            savename = "Ascii_FC16_" & savename
            Txt_MdAsciiFc16SaveFileName.Text = savename

            Dim Fc16Str(ModbusAscii_FC16_Record_times_Currently + 3) As String
            Dim i As Integer, j As Integer

            Fc16Str(0) = Dgv_MdAsciiFc16.TopLeftHeaderCell.Value & ","

            For i = 0 To Dgv_MdAsciiFc16.Columns.Count - 1
                Fc16Str(0) &= Dgv_MdAsciiFc16.Columns(i).HeaderText & ","
            Next
            For j = 1 To Dgv_MdAsciiFc16.Rows.Count - 1
                Fc16Str(j) = ""
                Fc16Str(j) = Dgv_MdAsciiFc16.Rows(j - 1).HeaderCell.Value & ","
                For i = 0 To Dgv_MdAsciiFc16.Columns.Count - 1
                    Fc16Str(j) = Fc16Str(j) & Dgv_MdAsciiFc16.Item(i, j - 1).Value & ","
                Next
            Next
            Dim str As String = ""
            For Each Fc16StrBuffer As String In Fc16Str
                str &= Fc16StrBuffer & vbNewLine 'Csv 用vbNewLine
            Next
            SaveUtf8WithBom(savename, str)
            Txt_MdAsciiFc16SaveFileName.Text = savename & "     存檔完成"
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Btn_MdAsciiFc15ReadFile_Click(sender As Object, e As EventArgs) Handles Btn_MdAsciiFc15ReadFile.Click
        Try
            ' Reads the whole file at the path typed into the text box. Only its first three lines
            ' are used: headers, addresses and values.
            Dim textfromfile As String = Reader(Txt_MdAsciiFc15ReadFile.Text)
            Dim ReadFileStr() As String
            ReadFileStr = textfromfile.Split(vbNewLine)
            Dim HeaderText() As String
            HeaderText = ReadFileStr(0).Split(",")
            Dim StartAddress() As String
            StartAddress = ReadFileStr(1).Split(",")
            Dim ReadValue() As String
            ReadValue = ReadFileStr(2).Split(",")

            Dgv_MdAsciiFc15.DataSource = Nothing
            Dim i As Integer

            ' Each saved line ends with a comma, so the last split field is empty and is skipped
            ' by stopping at Length - 2 or at the last grid column, whichever comes first. The
            ' i + 1 offset skips the row header field in front of each line.
            For i = 0 To Math.Min(ReadValue.Length - 2, Dgv_MdAsciiFc15.Columns.Count - 1) Step 1
                Dgv_MdAsciiFc15.Columns(i).HeaderText = HeaderText(i + 1)
                Dgv_MdAsciiFc15.Item(i, 0).Value = StartAddress(i + 1)
                Dgv_MdAsciiFc15.Item(i, 1).Value = ReadValue(i + 1)

                ' Only "ON" is shaded yellow. Everything else gets the default color, not the
                ' silver used by the write handler.
                If ReadValue(i + 1) = "ON" Then
                    Dgv_MdAsciiFc15.Item(i, 1).Style.BackColor = Color.Yellow
                Else
                    Dgv_MdAsciiFc15.Item(i, 1).Style.BackColor = Color.Empty
                End If
            Next

            ' Field 3 is the first coil address, after the row header, date and time fields.
            ' Setting the control fires its ValueChanged handler, which rewrites all 96 addresses
            ' in row 0. Text that is not a number, or is out of the control's range, throws into
            ' the Catch.
            NmrUD_MdAsciiFc15Address.Value = StartAddress(3)
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Returns the whole file as one string. StreamReader detects a byte order mark, so files
    ''' written by SaveUtf8WithBom read back with their Chinese text intact.
    ''' </summary>
    Public Function Reader(ByVal path As String) As String
        Dim textFile As StreamReader = New StreamReader(path)
        Dim theText As String = textFile.ReadToEnd
        textFile.Close()
        Return theText
    End Function
    ''' <summary>
    ''' Same parsing as the FC15 loader but without coloring. Setting the FC16 address fires its
    ''' handler, which rewrites only quantity columns of row 0.
    ''' </summary>
    Private Sub Btn_MdAsciiFc16ReadFile_Click(sender As Object, e As EventArgs) Handles Btn_MdAsciiFc16ReadFile.Click

        Try
            Dim textfromfile As String = Reader(Txt_MdAsciiFc16ReadFile.Text)
            Dim ReadFileStr() As String
            ReadFileStr = textfromfile.Split(vbNewLine)
            Dim HeaderText() As String
            HeaderText = ReadFileStr(0).Split(",")
            Dim StartAddress() As String
            StartAddress = ReadFileStr(1).Split(",")
            Dim ReadValue() As String
            ReadValue = ReadFileStr(2).Split(",")

            Dim i As Integer

            For i = 0 To Math.Min(ReadValue.Length - 2, Dgv_MdAsciiFc16.Columns.Count - 1) Step 1
                Dgv_MdAsciiFc16.Columns(i).HeaderText = HeaderText(i + 1)
                Dgv_MdAsciiFc16.Item(i, 0).Value = StartAddress(i + 1)
                Dgv_MdAsciiFc16.Item(i, 1).Value = ReadValue(i + 1)
            Next

            NmrUD_MdAsciiFc16Address.Value = StartAddress(3)
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
    ''' <summary>
    ''' GetBytes does not add the preamble, so the BOM bytes from GetPreamble are written first.
    ''' FileMode.Create replaces any existing file with the same name.
    ''' </summary>
    Private Sub SaveUtf8WithBom(ByVal savename As String, ByVal data As String)
        Dim myUtf8Encoding = New System.Text.UTF8Encoding(True)
        Dim byteOutPut() As Byte = myUtf8Encoding.GetBytes(data)
        Dim oStreamWriter = New System.IO.FileStream(savename, FileMode.Create)
        Dim bom() As Byte = myUtf8Encoding.GetPreamble
        oStreamWriter.Write(bom, 0, bom.Length)
        oStreamWriter.Write(byteOutPut, 0, byteOutPut.Length)
        oStreamWriter.Close()
    End Sub
    ''' <summary>
    ''' These MouseDown handlers clear the file name boxes before the matching Click runs, so no
    ''' stale status shows during a new save.
    ''' </summary>
    Private Sub Btn_MdAsciiFc01SaveCsv_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_MdAsciiFc01SaveCsv.MouseDown
        Txt_MdAsciiFc01SaveFileName.Clear()
    End Sub

    Private Sub Btn_MdAsciiFc02SaveCsv_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_MdAsciiFc02SaveCsv.MouseDown
        Txt_MdAsciiFc02SaveFileName.Clear()
    End Sub

    Private Sub Btn_MdAsciiFc03SaveCsv_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_MdAsciiFc03SaveCsv.MouseDown
        Txt_MdAsciiFc03SaveFileName.Clear()
    End Sub

    Private Sub Btn_MdAsciiFc04SaveCsv_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_MdAsciiFc04SaveCsv.MouseDown
        Txt_MdAsciiFc04SaveFileName.Clear()
    End Sub

    Private Sub Btn_MdAsciiFc15SaveCsv_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_MdAsciiFc15SaveCsv.MouseDown
        Txt_MdAsciiFc15SaveFileName.Clear()
    End Sub

    Private Sub Btn_MdAsciiFc16SaveCsv_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_MdAsciiFc16SaveCsv.MouseDown
        Txt_MdAsciiFc16SaveFileName.Clear()
    End Sub
    Private Sub Btn_refresh_comport_Click(sender As Object, e As EventArgs) Handles Btn_refresh_comport.Click
        Try
            Txt_PcHaveComPort.Clear()
            Txt_PcHaveComPort.Text = "Current ComPort" & vbNewLine
            'SerialPort.GetPortNames ，獲取當前計算機上可用的串口號，並儲存在一個數組中
            Dim myport() As String
            ' Lists the port names one per line under the heading. An empty result leaves only the
            ' heading.
            myport = IO.Ports.SerialPort.GetPortNames()
            For Each Port As String In myport
                Txt_PcHaveComPort.Text &= Port & vbNewLine
            Next
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Btn_refresh_comport_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_refresh_comport.MouseDown
        Txt_PcHaveComPort.Clear()
    End Sub

    ''' <summary>
    ''' The handler is wired to TabControl1, and every tab switch calls CloseAllTimer.
    ''' </summary>
    Private Sub TabControl_Ascii_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged

        CloseAllTimer()

    End Sub

    ''' <summary>
    ''' Sets captions to Chinese only; nothing here switches them back. The save buttons keep the
    ''' caption "Save to CSV". The FC05 and FC06 groups have fewer controls, so fewer captions
    ''' change.
    ''' </summary>
    Private Sub Btn_Chinese_Click(sender As Object, e As EventArgs) Handles Btn_Chinese.Click
        Btn_OpenAsciiCom.Text = "開啟"
        Btn_CloseAsciiCom.Text = "關閉"
        GroupBox_AsciicomSetup.Text = "設定"
        Lbl_ComSelect.Text = "通訊埠"
        Lbl_Baud.Text = "鲍率"
        Lbl_DataBit.Text = "資料位元"
        Lbl_ParityBit.Text = "同位位元"
        Lbl_StopBit.Text = "停止位元"
        Btn_refresh_comport.Text = "更新" & vbNewLine & "通訊埠"

        Lbl_MdAsciiFc01Station.Text = "站號"
        Lbl_MdAsciiFc01Function.Text = "功能碼"
        Lbl_MdAsciiFc01Address.Text = "位址"
        Lbl_MdAsciiFc01Qty.Text = "數量"
        Btn_MdAsciiFc01Read.Text = "讀取"
        CkBox_MdAsciiFc01Active.Text = "連續"
        CkBox_MdAsciiFc01Log.Text = "紀錄"
        Lbl_MdAsciiFc01RecordTimes.Text = "紀錄 次數"
        Lbl_MdAsciiFc01SamplingSec.Text = "間隔 秒數"
        RdBtn_MdAsciiFc01Up.Text = "最新置頂"
        RdBtn_MdAsciiFc01Down.Text = "最新置底"
        CkBox_MdAsciiFc01AutoSaveCsv.Text = "自動存檔"
        Btn_MdAsciiFc01SaveCsv.Text = "Save to CSV"
        Btn_MdAsciiFc01ClearDgv.Text = "清除表格"

        Lbl_MdAsciiFc02Station.Text = "站號"
        Lbl_MdAsciiFc02Function.Text = "功能碼"
        Lbl_MdAsciiFc02Address.Text = "位址"
        Lbl_MdAsciiFc02Qty.Text = "數量"
        Btn_MdAsciiFc02Read.Text = "讀取"
        CkBox_MdAsciiFc02Active.Text = "連續"
        CkBox_MdAsciiFc02Log.Text = "紀錄"
        Lbl_MdAsciiFc02RecordTimes.Text = "紀錄 次數"
        Lbl_MdAsciiFc02SamplingSec.Text = "間隔 秒數"
        RdBtn_MdAsciiFc02Up.Text = "最新置頂"
        RdBtn_MdAsciiFc02Down.Text = "最新置底"
        CkBox_MdAsciiFc02AutoSaveCsv.Text = "自動存檔"
        Btn_MdAsciiFc02SaveCsv.Text = "Save to CSV"
        Btn_MdAsciiFc02ClearDgv.Text = "清除表格"

        Lbl_MdAsciiFc03Station.Text = "站號"
        Lbl_MdAsciiFc03Function.Text = "功能碼"
        Lbl_MdAsciiFc03Address.Text = "位址"
        Lbl_MdAsciiFc03Qty.Text = "數量"
        Btn_MdAsciiFc03Read.Text = "讀取"
        CkBox_MdAsciiFc03Active.Text = "連續"
        CkBox_MdAsciiFc03Log.Text = "紀錄"
        Lbl_MdAsciiFc03RecordTimes.Text = "紀錄 次數"
        Lbl_MdAsciiFc03SamplingSec.Text = "間隔 秒數"
        RdBtn_MdAsciiFc03Up.Text = "最新置頂"
        RdBtn_MdAsciiFc03Down.Text = "最新置底"
        CkBox_MdAsciiFc03AutoSaveCsv.Text = "自動存檔"
        Btn_MdAsciiFc03SaveCsv.Text = "Save to CSV"
        Btn_MdAsciiFc03ClearDgv.Text = "清除表格"

        Lbl_MdAsciiFc04Station.Text = "站號"
        Lbl_MdAsciiFc04Function.Text = "功能碼"
        Lbl_MdAsciiFc04Address.Text = "位址"
        Lbl_MdAsciiFc04Qty.Text = "數量"
        Btn_MdAsciiFc04Read.Text = "讀取"
        CkBox_MdAsciiFc04Active.Text = "連續"
        CkBox_MdAsciiFc04Log.Text = "紀錄"
        Lbl_MdAsciiFc04RecordTimes.Text = "紀錄 次數"
        Lbl_MdAsciiFc04SamplingSec.Text = "間隔 秒數"
        RdBtn_MdAsciiFc04Up.Text = "最新置頂"
        RdBtn_MdAsciiFc04Down.Text = "最新置底"
        CkBox_MdAsciiFc04AutoSaveCsv.Text = "自動存檔"
        Btn_MdAsciiFc04SaveCsv.Text = "Save to CSV"
        Btn_MdAsciiFc04ClearDgv.Text = "清除表格"

        Lbl_MdAsciiFc05Station.Text = "站號"
        Lbl_MdAsciiFc05Function.Text = "功能碼"
        Lbl_MdAsciiFc05Address.Text = "位址"
        CkBox_MdAsciiFc05Active.Text = "連續"
        CkBox_MdAsciiFc05Log.Text = "紀錄"
        Lbl_MdAsciiFc05RecordTimes.Text = "紀錄 次數"
        Btn_MdAsciiFc05ClearDgv.Text = "清除表格"

        Lbl_MdAsciiFc06Station.Text = "站號"
        Lbl_MdAsciiFc06Function.Text = "功能碼"
        Lbl_MdAsciiFc06Address.Text = "位址"
        Lbl_MdAsciiFc06Value.Text = "數值"
        Btn_MdAsciiFc06Write.Text = "寫入"

        Lbl_MdAsciiFc15Station.Text = "站號"
        Lbl_MdAsciiFc15Function.Text = "功能碼"
        Lbl_MdAsciiFc15Address.Text = "位址"
        Lbl_MdAsciiFc15Qty.Text = "數量"
        Btn_MdAsciiFc15Write.Text = "寫入"
        Btn_MdAsciiFc15SaveCsv.Text = "Save to CSV"
        Btn_MdAsciiFc15ClearDgv.Text = "清除表格"

        Lbl_MdAsciiFc16Station.Text = "站號"
        Lbl_MdAsciiFc16Function.Text = "功能碼"
        Lbl_MdAsciiFc16Address.Text = "位址"
        Lbl_MdAsciiFc16Qty.Text = "數量"
        Btn_MdAsciiFc16Write.Text = "寫入"
        Btn_MdAsciiFc16SaveCsv.Text = "Save to CSV"
        Btn_MdAsciiFc16ClearDgv.Text = "清除表格"

    End Sub
End Class
