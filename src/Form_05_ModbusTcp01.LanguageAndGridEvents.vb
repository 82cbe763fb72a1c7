' Keeps each pair of numeric address and value controls in step, switches the function 06 inputs
' between one-word and two-word layouts, and sets every caption to Chinese or English. When a cell
' in a grid finishes editing, row 0, columns 2 to 17, is copied into that grid's title array.
' While connected, lowering a read quantity blanks the unused columns for functions 03 and 04.
' Changing tabs clears the continuous and record check boxes for functions 01 to 04. On each tick,
' a timer opens a new socket to the address and port typed in, and the result is shown by blinking
' a status label.
Imports System.Net.Sockets
Imports System.Net


Partial Public Class Form_05_ModbusTcp01
    Inherits Form

    Private Delegate Sub UpdateFormDelegate()

    ''' <summary>
    ''' Each handler copies its control's value into the partner control. NumericUpDown raises
    ''' ValueChanged only when the value really changes, so the echo back from the partner stops
    ''' after one round. Both controls need the same Minimum and Maximum, because an out-of-range
    ''' value makes the setter throw.
    ''' </summary>
    Private Sub NmrUD_MdTcpFc04Address_ValueChanged(sender As Object, e As EventArgs) Handles NmrUD_MdTcpFc04Address.ValueChanged
        Me.NmrUD_MdTcpFc04AddressHex.Value = Me.NmrUD_MdTcpFc04Address.Value
    End Sub
    Private Sub NmrUD_MdTcpFc04AddressHex_ValueChanged(sender As Object, e As EventArgs) Handles NmrUD_MdTcpFc04AddressHex.ValueChanged
        Me.NmrUD_MdTcpFc04Address.Value = Me.NmrUD_MdTcpFc04AddressHex.Value
    End Sub

    ''' <summary>
    ''' Function 05 address pair, synchronised the same way as function 04.
    ''' </summary>
    Private Sub NmrUD_MdTcpFc05Address_ValueChanged(sender As Object, e As EventArgs) Handles NmrUD_MdTcpFc05Address.ValueChanged
        Me.NmrUD_MdTcpFc05AddressHex.Value = Me.NmrUD_MdTcpFc05Address.Value
    End Sub
    Private Sub NmrUD_MdTcpFc05AddressHex_ValueChanged(sender As Object, e As EventArgs) Handles NmrUD_MdTcpFc05AddressHex.ValueChanged
        Me.NmrUD_MdTcpFc05Address.Value = Me.NmrUD_MdTcpFc05AddressHex.Value
    End Sub

    ''' <summary>
    ''' Function 06 address pair, synchronised the same way.
    ''' </summary>
    Private Sub NmrUD_MdTcpFc06Address_ValueChanged(sender As Object, e As EventArgs) Handles NmrUD_MdTcpFc06Address.ValueChanged
        Me.NmrUD_MdTcpFc06AddressHex.Value = Me.NmrUD_MdTcpFc06Address.Value
    End Sub
    Private Sub NmrUD_MdTcpFc06AddressHex_ValueChanged(sender As Object, e As EventArgs) Handles NmrUD_MdTcpFc06AddressHex.ValueChanged
        Me.NmrUD_MdTcpFc06Address.Value = Me.NmrUD_MdTcpFc06AddressHex.Value
    End Sub

    ''' <summary>
    ''' For functions 15 and 16, these handlers copy a value across only when the Hex control
    ''' changes.
    ''' </summary>
    Private Sub NmrUD_MdTcpFc15AddressHex_ValueChanged(sender As Object, e As EventArgs) Handles NmrUD_MdTcpFc15AddressHex.ValueChanged
        Me.NmrUD_MdTcpFc15Address.Value = Me.NmrUD_MdTcpFc15AddressHex.Value
    End Sub

    Private Sub NmrUD_MdTcpFc16AddressHex_ValueChanged(sender As Object, e As EventArgs) Handles NmrUD_MdTcpFc16AddressHex.ValueChanged
        Me.NmrUD_MdTcpFc16Address.Value = Me.NmrUD_MdTcpFc16AddressHex.Value
    End Sub

    ''' <summary>
    ''' Function 08 address pair, synchronised in both directions like functions 04 to 06.
    ''' </summary>
    Private Sub NmrUD_MdTcpFc08Address_ValueChanged(sender As Object, e As EventArgs) Handles NmrUD_MdTcpFc08Address.ValueChanged
        Me.NmrUD_MdTcpFc08AddressHex.Value = Me.NmrUD_MdTcpFc08Address.Value
    End Sub
    Private Sub NmrUD_MdTcpFc08AddressHex_ValueChanged(sender As Object, e As EventArgs) Handles NmrUD_MdTcpFc08AddressHex.ValueChanged
        Me.NmrUD_MdTcpFc08Address.Value = Me.NmrUD_MdTcpFc08AddressHex.Value
    End Sub

    ''' <summary>
    ''' Acts only on the button becoming checked. The CheckedChanged event from the partner button
    ''' being unchecked does nothing, so exactly one set of value inputs stays visible. One-word
    ''' mode also hides TextBox1.
    ''' </summary>
    Private Sub RdBtn_MdTcpFc06_1wordDec_CheckedChanged(sender As Object, e As EventArgs) Handles RdBtn_MdTcpFc06_1wordDec.CheckedChanged
        If RdBtn_MdTcpFc06_1wordDec.Checked = True Then
            NmrUD_MdTcpFc06SetDecValue1word.Visible = True
            NmrUD_MdTcpFc06SetDecValue2word.Visible = False

            NmrUD_MdTcpFc06SetHexValue1word.Visible = True
            NmrUD_MdTcpFc06SetHexValue2word.Visible = False

            TextBox1.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Two-word mode shows the two-word value inputs and TextBox1, and hides the one-word inputs.
    ''' </summary>
    Private Sub RdBtn_MdTcpFc06_2wordDec_CheckedChanged(sender As Object, e As EventArgs) Handles RdBtn_MdTcpFc06_2wordDec.CheckedChanged
        If RdBtn_MdTcpFc06_2wordDec.Checked = True Then
            NmrUD_MdTcpFc06SetDecValue1word.Visible = False
            NmrUD_MdTcpFc06SetDecValue2word.Visible = True

            NmrUD_MdTcpFc06SetHexValue1word.Visible = False
            NmrUD_MdTcpFc06SetHexValue2word.Visible = True

            TextBox1.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Sets Chinese captions. Functions 05 and 06 get only station, function and address labels,
    ''' plus the write button for 06. "Save to CSV" is the same in both languages.
    ''' </summary>
    Private Sub Btn_Chinese_Click(sender As Object, e As EventArgs) Handles Btn_Chinese.Click
        Lbl_MdTcpSlaveIP.Text = "設定對方 IP:"
        Lbl_MdTcpSlavePort.Text = "設定對方 Port:"

        Lbl_MdTcpFc01Station.Text = "站號"
        Lbl_MdTcpFc01Function.Text = "功能碼"
        Lbl_MdTcpFc01Address.Text = "位址"
        Lbl_MdTcpFc01Qty.Text = "數量"
        Btn_MdTcpFc01Read.Text = "讀取"
        CkBox_MdTcpFc01Active.Text = "連續"
        CkBox_MdTcpFc01Log.Text = "紀錄"
        Lbl_MdTcpFc01RecordTimes.Text = "紀錄次數"
        Lbl_MdTcpFc01SamplingSec.Text = "間隔秒數"
        RdBtn_MdTcpFc01Up.Text = "最新置頂"
        RdBtn_MdTcpFc01Down.Text = "最新置底"
        CkBox_MdTcpFc01AutoSaveCsv.Text = "自動存檔"
        Btn_MdTcpFc01SaveCsv.Text = "Save to CSV"
        Btn_MdTcpFc01ClearDgv.Text = "清除表格"

        Lbl_MdTcpFc02Station.Text = "站號"
        Lbl_MdTcpFc02Function.Text = "功能碼"
        Lbl_MdTcpFc02Address.Text = "位址"
        Lbl_MdTcpFc02Qty.Text = "數量"
        Btn_MdTcpFc02Read.Text = "讀取"
        CkBox_MdTcpFc02Active.Text = "連續"
        CkBox_MdTcpFc02Log.Text = "紀錄"
        Lbl_MdTcpFc02RecordTimes.Text = "紀錄次數"
        Lbl_MdTcpFc02SamplingSec.Text = "間隔秒數"
        RdBtn_MdTcpFc02Up.Text = "最新置頂"
        RdBtn_MdTcpFc02Down.Text = "最新置底"
        CkBox_MdTcpFc02AutoSaveCsv.Text = "自動存檔"
        Btn_MdTcpFc02SaveCsv.Text = "Save to CSV"
        Btn_MdTcpFc02ClearDgv.Text = "清除表格"

        Lbl_MdTcpFc03Station.Text = "站號"
        Lbl_MdTcpFc03Function.Text = "功能碼"
        Lbl_MdTcpFc03Address.Text = "位址"
        Lbl_MdTcpFc03Qty.Text = "數量"
        Btn_MdTcpFc03Read.Text = "讀取"
        CkBox_MdTcpFc03Active.Text = "連續"
        CkBox_MdTcpFc03Log.Text = "紀錄"
        Lbl_MdTcpFc03RecordTimes.Text = "紀錄次數"
        Lbl_MdTcpFc03SamplingSec.Text = "間隔秒數"
        RdBtn_MdTcpFc03Up.Text = "最新置頂"
        RdBtn_MdTcpFc03Down.Text = "最新置底"
        CkBox_MdTcpFc03AutoSaveCsv.Text = "自動存檔"
        Btn_MdTcpFc03SaveCsv.Text = "Save to CSV"
        Btn_MdTcpFc03ClearDgv.Text = "清除表格"

        Lbl_MdTcpFc04Station.Text = "站號"
        Lbl_MdTcpFc04Function.Text = "功能碼"
        Lbl_MdTcpFc04Address.Text = "位址"
        Lbl_MdTcpFc04Qty.Text = "數量"
        Btn_MdTcpFc04Read.Text = "讀取"
        CkBox_MdTcpFc04Active.Text = "連續"
        CkBox_MdTcpFc04Log.Text = "紀錄"
        Lbl_MdTcpFc04RecordTimes.Text = "紀錄次數"
        Lbl_MdTcpFc04SamplingSec.Text = "間隔秒數"
        RdBtn_MdTcpFc04Up.Text = "最新置頂"
        RdBtn_MdTcpFc04Down.Text = "最新置底"
        CkBox_MdTcpFc04AutoSaveCsv.Text = "自動存檔"
        Btn_MdTcpFc04SaveCsv.Text = "Save to CSV"
        Btn_MdTcpFc04ClearDgv.Text = "清除表格"

        Lbl_MdTcpFc05Station.Text = "站號"
        Lbl_MdTcpFc05Function.Text = "功能碼"
        Lbl_MdTcpFc05Address.Text = "位址"

        Lbl_MdTcpFc06Station.Text = "站號"
        Lbl_MdTcpFc06Function.Text = "功能碼"
        Lbl_MdTcpFc06Address.Text = "位址"
        Btn_MdTcpFc06Write.Text = "寫入"

        Lbl_MdTcpFc15Station.Text = "站號"
        Lbl_MdTcpFc15Function.Text = "功能碼"
        Lbl_MdTcpFc15Address.Text = "位址"
        Lbl_MdTcpFc15Qty.Text = "數量"
        Btn_MdTcpFc15Write.Text = "寫入"
        Btn_MdTcpFc15SaveCsv.Text = "Save to CSV"
        Btn_MdTcpFc15ClearDgv.Text = "清除表格"

        Lbl_MdTcpFc16Station.Text = "站號"
        Lbl_MdTcpFc16Function.Text = "功能碼"
        Lbl_MdTcpFc16Address.Text = "位址"
        Lbl_MdTcpFc16Qty.Text = "數量"
        Btn_MdTcpFc16Write.Text = "寫入"
        Btn_MdTcpFc16SaveCsv.Text = "Save to CSV"
        Btn_MdTcpFc16ClearDgv.Text = "清除表格"

    End Sub
    ''' <summary>
    ''' Mirrors the Chinese handler control for control. A caption added to one handler must also be
    ''' added to the other, or it keeps the previous language after a switch.
    ''' </summary>
    Private Sub Btn_English_Click(sender As Object, e As EventArgs) Handles Btn_English.Click
        Lbl_MdTcpSlaveIP.Text = "Set Slave IP:"
        Lbl_MdTcpSlavePort.Text = "Set Slave Port:"

        Lbl_MdTcpFc01Station.Text = "Station"
        Lbl_MdTcpFc01Function.Text = "Code"
        Lbl_MdTcpFc01Address.Text = "Address"
        Lbl_MdTcpFc01Qty.Text = "Qty"
        Btn_MdTcpFc01Read.Text = "Read"
        CkBox_MdTcpFc01Active.Text = "Continuous"
        CkBox_MdTcpFc01Log.Text = "Record"
        Lbl_MdTcpFc01RecordTimes.Text = "Frequency"
        Lbl_MdTcpFc01SamplingSec.Text = "Interval Seconds"
        RdBtn_MdTcpFc01Up.Text = "Latest Top"
        RdBtn_MdTcpFc01Down.Text = "Latest Bottom"
        CkBox_MdTcpFc01AutoSaveCsv.Text = "Auto save file"
        Btn_MdTcpFc01SaveCsv.Text = "Save to CSV"
        Btn_MdTcpFc01ClearDgv.Text = "Clear Record"

        Lbl_MdTcpFc02Station.Text = "Station"
        Lbl_MdTcpFc02Function.Text = "Code"
        Lbl_MdTcpFc02Address.Text = "Address"
        Lbl_MdTcpFc02Qty.Text = "Qty"
        Btn_MdTcpFc02Read.Text = "Read"
        CkBox_MdTcpFc02Active.Text = "Continuous"
        CkBox_MdTcpFc02Log.Text = "Record"
        Lbl_MdTcpFc02RecordTimes.Text = "Frequency"
        Lbl_MdTcpFc02SamplingSec.Text = "Interval Seconds"
        RdBtn_MdTcpFc02Up.Text = "Latest Top"
        RdBtn_MdTcpFc02Down.Text = "Latest Bottom"
        CkBox_MdTcpFc02AutoSaveCsv.Text = "Auto save file"
        Btn_MdTcpFc02SaveCsv.Text = "Save to CSV"
        Btn_MdTcpFc02ClearDgv.Text = "Clear Record"

        Lbl_MdTcpFc03Station.Text = "Station"
        Lbl_MdTcpFc03Function.Text = "Code"
        Lbl_MdTcpFc03Address.Text = "Address"
        Lbl_MdTcpFc03Qty.Text = "Qty"
        Btn_MdTcpFc03Read.Text = "Read"
        CkBox_MdTcpFc03Active.Text = "Continuous"
        CkBox_MdTcpFc03Log.Text = "Record"
        Lbl_MdTcpFc03RecordTimes.Text = "Frequency"
        Lbl_MdTcpFc03SamplingSec.Text = "Interval Seconds"
        RdBtn_MdTcpFc03Up.Text = "Latest Top"
        RdBtn_MdTcpFc03Down.Text = "Latest Bottom"
        CkBox_MdTcpFc03AutoSaveCsv.Text = "Auto save file"
        Btn_MdTcpFc03SaveCsv.Text = "Save to CSV"
        Btn_MdTcpFc03ClearDgv.Text = "Clear Record"

        Lbl_MdTcpFc04Station.Text = "Station"
        Lbl_MdTcpFc04Function.Text = "Code"
        Lbl_MdTcpFc04Address.Text = "Address"
        Lbl_MdTcpFc04Qty.Text = "Qty"
        Btn_MdTcpFc04Read.Text = "Read"
        CkBox_MdTcpFc04Active.Text = "Continuous"
        CkBox_MdTcpFc04Log.Text = "Record"
        Lbl_MdTcpFc04RecordTimes.Text = "Frequency"
        Lbl_MdTcpFc04SamplingSec.Text = "Interval Seconds"
        RdBtn_MdTcpFc04Up.Text = "Latest Top"
        RdBtn_MdTcpFc04Down.Text = "Latest Bottom"
        CkBox_MdTcpFc04AutoSaveCsv.Text = "Auto save file"
        Btn_MdTcpFc04SaveCsv.Text = "Save to CSV"
        Btn_MdTcpFc04ClearDgv.Text = "Clear Record"

        Lbl_MdTcpFc05Station.Text = "Station"
        Lbl_MdTcpFc05Function.Text = "Code"
        Lbl_MdTcpFc05Address.Text = "Address"

        Lbl_MdTcpFc06Station.Text = "Station"
        Lbl_MdTcpFc06Function.Text = "Code"
        Lbl_MdTcpFc06Address.Text = "Address"
        Btn_MdTcpFc06Write.Text = "Write"

        Lbl_MdTcpFc15Station.Text = "Station"
        Lbl_MdTcpFc15Function.Text = "Code"
        Lbl_MdTcpFc15Address.Text = "Address"
        Lbl_MdTcpFc15Qty.Text = "Qty"
        Btn_MdTcpFc15Write.Text = "Write"
        Btn_MdTcpFc15SaveCsv.Text = "Save to CSV"
        Btn_MdTcpFc15ClearDgv.Text = "Clear Record"

        Lbl_MdTcpFc16Station.Text = "Station"
        Lbl_MdTcpFc16Function.Text = "Code"
        Lbl_MdTcpFc16Address.Text = "Address"
        Lbl_MdTcpFc16Qty.Text = "Qty"
        Btn_MdTcpFc16Write.Text = "Write"
        Btn_MdTcpFc16SaveCsv.Text = "Save to CSV"
        Btn_MdTcpFc16ClearDgv.Text = "Clear Record"

    End Sub

    ''' <summary>
    ''' Runs after any cell edit, not only edits in row 0. It reloads all 16 titles: i = 0 reads
    ''' column 2 and i = 15 reads column 17. The grid therefore needs at least 18 columns and one
    ''' row, and input_title_Fc01 needs 16 slots.
    ''' </summary>
    Private Sub Dgv_MdTcpFc01_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles Dgv_MdTcpFc01.CellEndEdit
        For i As Integer = 0 To 15
            input_title_Fc01(i) = CStr(Dgv_MdTcpFc01.Item(i + 2, 0).Value)
        Next
    End Sub
    ''' <summary>
    ''' Same title capture for the function 02 grid.
    ''' </summary>
    Private Sub Dgv_MdTcpFc02_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles Dgv_MdTcpFc02.CellEndEdit
        For i As Integer = 0 To 15
            input_title_Fc02(i) = CStr(Dgv_MdTcpFc02.Item(i + 2, 0).Value)
        Next
    End Sub
    ''' <summary>
    ''' Same title capture for the function 03 grid.
    ''' </summary>
    Private Sub Dgv_MdTcpFc03_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles Dgv_MdTcpFc03.CellEndEdit
        For i As Integer = 0 To 15
            input_title_Fc03(i) = CStr(Dgv_MdTcpFc03.Item(i + 2, 0).Value)
        Next
    End Sub
    ''' <summary>
    ''' Same title capture for the function 04 grid.
    ''' </summary>
    Private Sub Dgv_MdTcpFc04_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles Dgv_MdTcpFc04.CellEndEdit
        For i As Integer = 0 To 15
            input_title_Fc04(i) = CStr(Dgv_MdTcpFc04.Item(i + 2, 0).Value)
        Next
    End Sub

    ''' <summary>
    ''' Same title capture for the function 15 and 16 grids.
    ''' </summary>
    Private Sub Dgv_MdTcpFc15_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles Dgv_MdTcpFc15.CellEndEdit
        For i As Integer = 0 To 15
            input_title_Fc15(i) = CStr(Dgv_MdTcpFc15.Item(i + 2, 0).Value)
        Next
    End Sub
    Private Sub Dgv_MdTcpFc16_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles Dgv_MdTcpFc16.CellEndEdit
        For i As Integer = 0 To 15
            input_title_Fc16(i) = CStr(Dgv_MdTcpFc16.Item(i + 2, 0).Value)
        Next
    End Sub

    Private Sub NmrUD_MdTcpFc03Qty_ValueChanged(sender As Object, e As EventArgs) Handles NmrUD_MdTcpFc03Qty.ValueChanged
        ' Any exception, such as a missing row or column, is shown in a message box whose title
        ' names this handler. When ModbusTCP_Connect_flag is False, the grid is left unchanged.
        Try
            If ModbusTCP_Connect_flag = True Then
                ' Blanks columns Qty+2 through 18 in rows 1 to 6. For example, Qty 10 clears
                ' columns 12 to 18. The count is read from Value, which is already current when
                ' this event fires.
                For i As Short = CShort(Me.NmrUD_MdTcpFc03Qty.Value + 2) To 18
                    Me.Dgv_MdTcpFc03.Item(i, 1).Value = ""
                    Me.Dgv_MdTcpFc03.Item(i, 2).Value = ""
                    Me.Dgv_MdTcpFc03.Item(i, 3).Value = ""
                    Me.Dgv_MdTcpFc03.Item(i, 4).Value = ""
                    Me.Dgv_MdTcpFc03.Item(i, 5).Value = ""
                    Me.Dgv_MdTcpFc03.Item(i, 6).Value = ""
                Next
            End If
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error    NmrUD_MdTcpFc03Qty_ValueChanged", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub NmrUD_MdTcpFc04Qty_ValueChanged(sender As Object, e As EventArgs) Handles NmrUD_MdTcpFc04Qty.ValueChanged
        Try
            ' A quantity of 17 or more gives an empty loop, so nothing is cleared.
            If ModbusTCP_Connect_flag = True Then
                ' Same rule as for function 03: Qty 10 clears columns 12 to 18 in rows 1 to 6.
                For i As Short = CShort(Me.NmrUD_MdTcpFc04Qty.Value + 2) To 18
                    Me.Dgv_MdTcpFc04.Item(i, 1).Value = ""
                    Me.Dgv_MdTcpFc04.Item(i, 2).Value = ""
                    Me.Dgv_MdTcpFc04.Item(i, 3).Value = ""
                    Me.Dgv_MdTcpFc04.Item(i, 4).Value = ""
                    Me.Dgv_MdTcpFc04.Item(i, 5).Value = ""
                    Me.Dgv_MdTcpFc04.Item(i, 6).Value = ""
                Next
            End If
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error    NmrUD_MdTcpFc04Qty_ValueChanged", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Unchecks the continuous and record options for functions 01 to 04 on every tab change,
    ''' whichever tab becomes selected.
    ''' </summary>
    Private Sub TabControl_ModbusTCP_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged
        Me.CkBox_MdTcpFc01Active.Checked = False
        Me.CkBox_MdTcpFc01Log.Checked = False
        Me.CkBox_MdTcpFc02Active.Checked = False
        Me.CkBox_MdTcpFc02Log.Checked = False
        Me.CkBox_MdTcpFc03Active.Checked = False
        Me.CkBox_MdTcpFc03Log.Checked = False
        Me.CkBox_MdTcpFc04Active.Checked = False
        Me.CkBox_MdTcpFc04Log.Checked = False
    End Sub

    ''' <summary>
    ''' Tests reachability on every tick by opening a fresh TCP connection. The result is shown only
    ''' through Lbl_connection_status: lime blinking "connecting" on success, steady yellow "not
    ''' connected" on failure.
    ''' </summary>
    Private Sub Timer_connection_status_Tick(sender As Object, e As EventArgs) Handles Timer_connection_status.Tick
        Try
            ' IP and Port are shared fields that each tick overwrites from the text boxes. CUShort
            ' accepts 0 to 65535, so "70000" throws OverflowException, and a non-numeric port or
            ' an unparsable IP also throws. All of these end in the Catch block.
            IP = Me.Txt_MdTcpIP.Text
            Port = CUShort(Me.Txt_MdTcpSlavePort.Text)
            ' Each tick creates a new socket and assigns it to the shared mSocket field, replacing
            ' the previous reference.
            mSocket = New Socket(AddressFamily.InterNetwork, SocketType.Stream, ProtocolType.Tcp)
            mSocket.ReceiveBufferSize = 256
            mSocket.SendBufferSize = 256
            Dim endPoint As IPEndPoint = New IPEndPoint(IPAddress.Parse(IP), CInt(Port))
            ' Connect blocks until it connects or throws. A refused or unreachable endpoint raises
            ' a SocketException that is handled in the Catch block.
            mSocket.Connect(endPoint)
            If (mSocket.Connected) Then
                ' Toggling between "connecting" and an empty string on successive ticks makes the
                ' label blink: "connecting", "", "connecting" and so on.
                If (Me.Lbl_connection_status.Text = "connecting") Then
                    Me.Lbl_connection_status.Text = ""
                Else
                    Me.Lbl_connection_status.Text = "connecting"
                End If
                Me.Lbl_connection_status.ForeColor = Color.Lime
            Else
                ' Same blinking toggle for the not-connected text.
                If (Me.Lbl_connection_status.Text = "not connected") Then
                    Me.Lbl_connection_status.Text = ""
                Else
                    Me.Lbl_connection_status.Text = "not connected"
                End If
                Me.Lbl_connection_status.ForeColor = Color.Yellow
            End If
        Catch ex As Exception
            ' Failures set the text outright instead of toggling it, so the label stays lit and
            ' yellow while the endpoint stays unreachable.
            Me.Lbl_connection_status.Text = "not connected"
            Me.Lbl_connection_status.ForeColor = Color.Yellow
        End Try
    End Sub

    ''' <summary>
    ''' One-word function 06 value pair, kept equal in both directions. The echo stops because an
    ''' unchanged value raises no event.
    ''' </summary>
    Private Sub NmrUD_MdTcpFc06SetDecValue1word_ValueChanged(sender As Object, e As EventArgs) Handles NmrUD_MdTcpFc06SetDecValue1word.ValueChanged
        Me.NmrUD_MdTcpFc06SetHexValue1word.Value = Me.NmrUD_MdTcpFc06SetDecValue1word.Value
    End Sub
    Private Sub NmrUD_MdTcpFc06SetHexValue1word_ValueChanged(sender As Object, e As EventArgs) Handles NmrUD_MdTcpFc06SetHexValue1word.ValueChanged
        Me.NmrUD_MdTcpFc06SetDecValue1word.Value = Me.NmrUD_MdTcpFc06SetHexValue1word.Value
    End Sub

    ''' <summary>
    ''' Two-word value pair, synchronised the same way. Both controls need matching ranges, or the
    ''' setter throws.
    ''' </summary>
    Private Sub NmrUD_MdTcpFc06SetDecValue2word_ValueChanged(sender As Object, e As EventArgs) Handles NmrUD_MdTcpFc06SetDecValue2word.ValueChanged
        Me.NmrUD_MdTcpFc06SetHexValue2word.Value = Me.NmrUD_MdTcpFc06SetDecValue2word.Value
    End Sub
    Private Sub NmrUD_MdTcpFc06SetHexValue2word_ValueChanged(sender As Object, e As EventArgs) Handles NmrUD_MdTcpFc06SetHexValue2word.ValueChanged
        Me.NmrUD_MdTcpFc06SetDecValue2word.Value = Me.NmrUD_MdTcpFc06SetHexValue2word.Value
    End Sub

End Class
